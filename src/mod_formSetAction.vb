''' <summary>
''' Module holding one public variable that any code in the project can share.
''' </summary>
Module mod_formSetAction

    ''' <summary>
    ''' With no As clause this is typed Object, so it can hold any value.
    ''' </summary>
    Public gActionDate

End Module
