''' <summary>
''' Module holding one public string that any code in the project can read or write.
''' </summary>
Module formReport
    Public myQueryPart As String
End Module
