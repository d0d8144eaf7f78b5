Module modEncrypt
    Private cPass As String = "CHANGE_ME_CIPHER_KEY"
    Private varKey As Object
    Private keyMax As Integer
    Private keyPos As Integer: 'current index position of the varKey
#Region "ShiftCipher"
    'ShiftCipher
    Public Sub ShiftFile(ByVal inPath As String, ByVal outPath As String, ByVal password As String, Optional ByVal useMeter As Boolean = False)
        Dim aLine As String
        Dim xCount As Double
        Dim shiftString As String

        'get the stream reader and stream writer
        Dim srIn As IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(inPath, System.Text.Encoding.GetEncoding(1252))
        Dim swOut As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(outPath, False, System.Text.Encoding.GetEncoding(1252))

        'calculate the shift amount for each character pos in the password, or in cPass when none is given
        shiftString = getShiftString(IIf(password = "", cPass, password))
        varKey = Split(shiftString, ":")
        keyMax = UBound(varKey)
        keyPos = 0
        xCount = 0

        'loop thru file read in line by line
        aLine = ""
        Do
            xCount += 1
            aLine = srIn.ReadLine
            swOut.WriteLine(ShiftLine(aLine))
            If (useMeter = True) Then  'Update Progress Meter
                If MeterDialogBox.Visible = True Then
                    MeterDialogBox.SetMeter(xCount, "", "")
                Else
                    Exit Do 'Exit Do Loop
                End If
            End If
        Loop Until srIn.EndOfStream = True

        'close the files and set to nothing
        srIn.Close()
        swOut.Close()
        srIn.Dispose()
        swOut.Dispose()
    End Sub
    Public Function ShiftLine(ByVal aLine As String) As String
        Dim aChar As Char
        Dim output As String
        Dim xCount As Double
        output = ""
        For xCount = 1 To Len(aLine)
            aChar = Mid(aLine, xCount, 1)
            output = output & ShiftCharacter(aChar, varKey(keyPos))
            advanceKeyPos()
        Next xCount
        Return (output)
    End Function
    Public Function ShiftCharacter(ByVal aChar As String, ByVal shiftAmt As Integer) As String
        Dim t As Integer
        t = Asc(aChar) + shiftAmt
        If t > 255 Then
            t = t - 255
        End If
        Return Chr(t)
    End Function

    Public Sub DeShiftFile(ByVal inPath As String, ByVal outPath As String, ByVal password As String)
        Dim aLine As String
        Dim shiftString As String

        'get the stream reader and stream writer
        Dim srIn As IO.StreamReader = My.Computer.FileSystem.OpenTextFileReader(inPath, System.Text.Encoding.GetEncoding(1252))
        Dim swOut As IO.StreamWriter = My.Computer.FileSystem.OpenTextFileWriter(outPath, False, System.Text.Encoding.GetEncoding(1252))

        'calculate the shift amount for each character pos in the password, or in cPass when none is given
        shiftString = getShiftString(IIf(password = "", cPass, password))
        varKey = Split(shiftString, ":")
        keyMax = UBound(varKey)
        keyPos = 0

        'loop thru file read in line by line
        Do
            aLine = srIn.ReadLine
            swOut.WriteLine(UnShiftLine(aLine))
        Loop Until srIn.EndOfStream = True

        'clean up and close the srIn from opening the file
        srIn.Close()
        swOut.Close()
        srIn.Dispose()
        swOut.Dispose()
    End Sub
    Public Function UnShiftLine(ByVal aLine As String) As String
        Dim aChar As Char
        Dim output As String
        Dim xCount As Double

        output = ""
        For xCount = 1 To Len(aLine)
            aChar = Mid(aLine, xCount, 1)
            output = output & UnShiftCharacter(aChar, varKey(keyPos))
            advanceKeyPos()
        Next xCount
        Return (output)
    End Function
    Public Function UnShiftCharacter(ByVal aChar As String, ByVal shiftAmt As Integer) As String
        Dim t As Integer

        t = Asc(aChar) - shiftAmt
        ' ShiftCharacter wraps by 255, so 0 and 255 shift alike; text holds no 0, so it is read as 255.
        If t <= 0 Then
            t = t + 255
        End If
        Return Chr(t)
    End Function
    Private Function getShiftString(ByVal shiftPattern As String) As String
        Dim aChar As Char
        Dim aString As String = ""
        Dim xCount As Integer
        For xCount = 1 To Len(shiftPattern)
            aChar = Mid(shiftPattern, xCount, 1)
            aString = aString & Asc(aChar) & ":"
        Next xCount
        Return (Mid(aString, 1, Len(aString) - 1))
    End Function
    Private Sub advanceKeyPos()
        keyPos = keyPos + 1
        If keyPos > keyMax Then
            keyPos = 0
        End If
    End Sub

#End Region
End Module
