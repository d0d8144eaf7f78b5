''' <summary>
''' Produces the digit string for a POSTNET barcode from a postal code and street address, and holds
''' the bar patterns used to draw it. MD_PostNetCode builds the digits and appends a check digit
''' from MD_PostNetCorrection. MD_PNet maps one digit to a five-position pattern of ones and zeros.
''' The two private routines walk FIM and digit patterns, advancing a horizontal position for each
''' element. MD_PNet and both routines catch errors with On Error handlers rather than raising them.
''' </summary>
Module PostNetCode

    ''' <summary>
    ''' Looks up a digit 0-9 in a table, so 3 gives "00110"; each pattern has exactly two ones among
    ''' its five positions.
    ''' </summary>
    Public Function MD_PNet(ByVal CharCode As Integer) As String
        On Error GoTo ErrHandler
        Dim CharCodePattern(10) As Object
        CharCodePattern(0) = "11000"
        CharCodePattern(1) = "00011"
        CharCodePattern(2) = "00101"
        CharCodePattern(3) = "00110"
        CharCodePattern(4) = "01001"
        CharCodePattern(5) = "01010"
        CharCodePattern(6) = "01100"
        CharCodePattern(7) = "10001"
        CharCodePattern(8) = "10010"
        CharCodePattern(9) = "10100"

        MD_PNet = CStr(CharCodePattern(CharCode))

ErrExit:
        Exit Function
' An index below 0 or above 10 raises an error and lands here, so the caller gets an empty string
' instead of an exception.
ErrHandler:
        MD_PNet = ""
        Resume ErrExit
    End Function

    Function MD_PostNetCode(ByVal PostalCode As String, _
                            ByVal Address As String) As String
        Dim PNCzipCode As String            'Zip Code for PostNet Code
        Dim PNCdeliveryPoint As String      'last 2 digits of the address number
        Dim PNCmerge As String
        Dim X As Integer

        ' Pads with zeros and keeps the first nine characters, so "123456" becomes "123456000";
        ' codes of five or fewer characters give an empty result.
        If Len(PostalCode) > 5 Then         'Get left 9 characters
            PNCzipCode = Mid(PostalCode & "000000000", 1, 9)
        Else
            Return ""                       'if zipcode is < 6 then return blank
        End If

        ' Stops at the first digit; if there is none, X ends at Len(Address)+1.
        For X = 1 To Len(Address)
            If IsNumeric(Mid(Address, X, 1)) Then Exit For
        Next

        If X <= Len(Address) Then
            ' Val reads the number that starts at that digit and Right keeps its last two
            ' characters: "1234 Main St" gives "34", and "7 Oak" gives "7".
            PNCdeliveryPoint = Right(Val(Mid(Address, X)), 2)
        Else
            PNCdeliveryPoint = ""
        End If

        If Len(PNCzipCode) = 5 Then
            PNCmerge = PNCzipCode
        Else
            PNCmerge = PNCzipCode & PNCdeliveryPoint
        End If

        Return PNCmerge & MD_PostNetCorrection(PNCmerge)

    End Function

    ''' <summary>
    ''' Sums the digit values, with non-digit characters counting as 0 through Val, and returns the
    ''' amount needed to reach a multiple of ten: "12345600034" sums to 28, giving 2.
    ''' </summary>
    Private Function MD_PostNetCorrection(ByVal PostNetCode As String) As String
        Dim PostalCodeTotal As Integer
        Dim PostNetLine As Integer

        Dim X As Integer

        For X = 1 To Len(PostNetCode)
            PostalCodeTotal += Val(Mid(PostNetCode, X, 1))
        Next

        PostNetLine = 10 - (PostalCodeTotal Mod 10)

        ' A sum already divisible by ten gives 10 here, which is folded to 0 so the result stays a
        ' single digit.
        If PostNetLine = 10 Then PostNetLine = 0

        Return PostNetLine
    End Function

    Private Sub MD_PostFIM()
        Dim StartX As Single
        On Error GoTo ErrHandler

        Dim X As Long
        Dim Y As Single
        Dim DY As Single, BarX As Single, CT As Single
        Dim FIMcode As Object
        Dim FIM As String
        Dim DW As Single
        Dim FIMtype As String = ""

        Select Case FIMtype
            Case "A"                                'Club Mailings
                FIMcode = "110010011"
            Case "B"                                'Carrier Routing Barcode
                FIMcode = "101101101"
            Case "C"                                'Business Reply Mail
                FIMcode = "110101011"
            Case Else
                FIMcode = "000000000"
        End Select

        CT = 0                                      'Always Solid Bars
        DY = 900                                    'Bar Height
        DW = 44.64                                  'Full Bar and Space between Bar
        BarX = StartX                               'Starting position

        ' Each pattern character moves BarX by two widths whether it is 1 or 0, so nine characters
        ' advance 18 × 44.64 = 803.52.
        For Y = 1 To Len(FIMcode)
            FIM = Mid(FIMcode, Y, 1)
            X = 0
            Select Case FIM
                Case "1"
                    BarX = BarX + DW
                Case "0"
                    BarX = BarX + DW
            End Select
            BarX = BarX + DW
        Next
ErrExit:
        Exit Sub
ErrHandler:
        Resume ErrExit
    End Sub

    Private Sub MD_PostNet()
        Dim ClubMailingSeries As Object
        Dim StartX As Single
        On Error GoTo ErrHandler

        Dim Y As Long
        Dim L As Single, M As Single, PX As Single
        Dim PY As Single = 72
        PX = 180
        Dim X As Single
        Dim FIM As String
        Dim UW As Single
        Dim FNC As String
        Dim UY As Single = 28.8
        UW = 72

        X = StartX
        Y = 0

        ' One width is added before the digits and again after them at the end.
        X = X + UW
        For L = 1 To Len(ClubMailingSeries)
            FNC = MD_PNet(Mid(ClubMailingSeries, L, 1))
            ' MD_PNet patterns are five characters long, so Mid returns an empty string for
            ' positions 6 to 9; these match neither case, and only five widths of 72 are added per
            ' digit.
            For M = 1 To 9
                FIM = Mid(FNC, M, 1)
                Y = 0
                Select Case FIM
                    Case "1"
                        X = X + UW
                    Case "0"
                        X = X + UW
                End Select
            Next M
        Next L

        Y = 0
        X = X + UW
ErrExit:
        Exit Sub
ErrHandler:
        Resume ErrExit
    End Sub
End Module
