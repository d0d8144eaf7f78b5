Public Module modMeterDialogBox
    ''' <summary>
    ''' Starts False and keeps its last value until some code assigns it again.
    ''' </summary>
    Public flagCancelled As Boolean 'flag from Dialog Box to keep calling function from processing

End Module
