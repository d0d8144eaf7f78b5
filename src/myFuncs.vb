' Gathers shared helpers: a Win32 window search by title, string, date and number-text utilities,
' form centering, file line counts and extraction of text between two phrases. The window search
' runs EnumWindows with EnumFunc as its callback, and the search text and result pass between them
' through module-level fields instead of parameters. The other helpers stand alone and keep no
' state between calls.
Imports System.Runtime.InteropServices
Imports SHDocVw
Module myFuncs
    Public Delegate Function EnumFuncDeleg(ByVal hwnd As Integer, _
        ByVal lpData As Integer) As Integer
    Public Declare Function FindWindow Lib "user32" _
        Alias "FindWindowA" _
        (ByVal lpClassName As String, _
         ByVal lpWindowName As String) As IntPtr
    ' user32 cannot be loaded under Mono, so the window of the handle is brought to the front here.
    Public Function BringWindowToTop(ByVal hwnd As IntPtr) As Boolean
        ' Control.FromHandle finds only handles owned by a Windows Forms control of this process,
        ' so only such windows are acted on.
        Control.FromHandle(hwnd).BringToFront()
        Return True
    End Function

    Public Declare Function EnumWindows Lib "user32" _
        (ByVal lpEnumFunc As EnumFuncDeleg, _
        ByVal lParam As Integer) As Integer
    Public Declare Function GetClassName Lib "user32" _
        Alias "GetClassNameA" _
        (ByVal hwnd As Integer, _
         ByVal lpClassName As String, _
         ByVal nMaxCount As Integer) As Integer

    Public Declare Function GetWindowText Lib "user32" _
        Alias "GetWindowTextA" _
        (ByVal hwnd As Integer, _
         ByVal lpString As String, _
         ByVal cch As Integer) As Integer

    Public Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hwnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByVal lParam As Integer) As Integer

    Public gFoundWindow As Integer
    Public gSeekName As String

    Public Const MAX_PATH As Int16 = 260
    Public Const WM_CLOSE As Int16 = &H10

    Function EnumFunc(ByVal hwnd As Integer, _
    ByVal lpData As Integer) As Integer
        Dim lth, iRet As Integer
        Dim sTemp As String
        Dim sTempWTh As String
        sTemp = Space(MAX_PATH)
        sTempWTh = Space(MAX_PATH)
        ' GetClassName and GetWindowText fill the preallocated 260-space buffers and return the
        ' number of characters copied, which Left uses to cut off the unused padding.
        lth = GetClassName(hwnd, sTemp, MAX_PATH)
        sTemp = Left(sTemp, lth)
        lth = GetWindowText(hwnd, sTempWTh, MAX_PATH)
        sTempWTh = Left(sTempWTh, lth)
        ' A title containing gSeekName anywhere matches. Returning 1 keeps the enumeration going,
        ' so when several windows match, gFoundWindow holds the last one EnumWindows visits.
        If InStr(sTempWTh, gSeekName) > 0 Then
            gFoundWindow = hwnd
        End If
        Return 1
    End Function

    Function fEnumWindows()
        Dim lProsID As Integer
        EnumWindows(AddressOf EnumFunc, lProsID)
    End Function

    Public Function GetWindowByTitle(ByVal title As String)
        ' The search text and result go through the shared gSeekName and gFoundWindow because
        ' EnumFunc receives nothing else. Resetting to 0 first makes 0 the no-match result, and
        ' the caller reads the handle from gFoundWindow afterwards.
        gFoundWindow = 0
        gSeekName = title
        fEnumWindows()
    End Function

    Public Function CloseWindow(ByVal hwnd As Integer)
        Return SendMessage(hwnd, WM_CLOSE, 0, 0)
    End Function

    Public Sub centerForm(ByRef Form2Center As Object)
        Dim screenSize As Rectangle
        screenSize = My.Computer.Screen.Bounds
        ' Late binding lets any object with Left, Top, Right and Bottom be centered. For a screen
        ' 1920 wide starting at 0 and a form 800 wide, Left becomes (1920 - 800) / 2 = 560.
        Form2Center.Left = (screenSize.Right - (Form2Center.Right - Form2Center.Left)) / 2
        Form2Center.Top = (screenSize.Bottom - (Form2Center.Bottom - Form2Center.Top)) / 2
    End Sub

    Public Sub CenterInForm(ByRef Form2Use As Object, ByVal Obj2Center As Object)
        Dim screenSize As Rectangle = Form2Use.bounds
        ' The container's Bounds right edge serves as the span: for a form at Left 100 and 1000
        ' wide (Right 1100) and an object 200 wide, Left becomes (1100 - 200) / 2 = 450.
        Obj2Center.Left = (screenSize.Right - (Obj2Center.Right - Obj2Center.Left)) / 2
        Obj2Center.Top = (screenSize.Bottom - (Obj2Center.Bottom - Obj2Center.Top)) / 2
    End Sub

    Public Sub debugWrap(ByVal someStr As String)
        If Len(someStr) > 10000 Then someStr = Mid(someStr, 1, 10000)
        Do
            someStr = Mid(someStr, 100)
        Loop While Len(someStr) >= 100
        If Len(someStr) <> 100 Then

        End If
    End Sub

    Public Function formatFileDate(ByVal ddate As Date) As String
        Dim dDay = Microsoft.VisualBasic.DateAndTime.Day(ddate)
        ' Right("00" & n, 2) pads month and day to two digits, so month 3 and day 5 give "03" and
        ' "05". The year.month.day order then sorts correctly as plain text.
        Return Year(ddate) & "." & Right("00" & Month(ddate), 2) & "." & Right("00" & dDay, 2)
    End Function

    Public Function formatDate(ByVal ddate As String) As String
        Return Format(CDate(ddate), "MM/dd/yyyy")
    End Function

    Public Function formatLongDate(ByVal ddate As String) As String
        Return Format(CDate(ddate), "MMM dd, yyyy")
    End Function

    Public Sub PauseProgram(ByVal nSecs As Double)
        Dim Finish As Object

        ' Finish holds a Date inside an Object, so the comparison below is late bound. The loop
        ' spins, pumping messages, until the clock passes Finish; even with nSecs 0 it runs at
        ' least once.
        Finish = Now.AddSeconds(nSecs)    ' Set duration.
        Do
            My.Application.DoEvents()
            My.Application.DoEvents()
        Loop While Now <= Finish
    End Sub

    Public Sub replaceStringArray(ByRef zArray() As String, ByVal sFind As String, ByVal sReplace As String)
        Dim i As Integer
        For i = 0 To UBound(zArray)
            If UCase(zArray(i)) = UCase(sFind) Then zArray(i) = sReplace
        Next i
    End Sub

    Public Function REMSpecial(ByVal sstr As String) As String
        Dim sTemp As String = "", i As Long
        For i = 0 To sstr.Length - 1
            ' Upper-casing each character lets one uppercase list admit both cases, so "ab-12 C!"
            ' gives "ab12C".
            If InStr("ABCDEFGHIJKLMNOPQRSTUVWXYZ0123456789", UCase(sstr(i))) > 0 Then sTemp = sTemp & sstr(i)
        Next i
        Return sTemp
    End Function

    Public Function countLetter(ByVal someStr As String, ByVal someLetter As String) As Integer
        Dim nPos As Integer = InStr(someStr, someLetter)
        Dim nMatches = 0
        Do While nPos > 0
            nMatches = nMatches + 1
            ' Searching again from one past the last hit counts overlapping matches: "aa" in "aaa"
            ' is found at 1 and at 2, giving 2.
            nPos = InStr(nPos + 1, someStr, someLetter)
        Loop
        Return nMatches
    End Function

    Public Function countLinesInCSVFile(ByVal PathName As String) As Long
        Dim zString As String
        Using zFileSR As System.IO.StreamReader = New System.IO.StreamReader(PathName)
            Do
                zString = zFileSR.ReadLine()
                ' Only lines starting with a double quote add to the implicit return value. On an
                ' empty file the first ReadLine gives Nothing, Left returns "", and the result is
                ' 0.
                If Left(zString, 1) = """" Then countLinesInCSVFile = countLinesInCSVFile + 1
            Loop Until zFileSR.EndOfStream = True
        End Using
    End Function

    Public Function countLinesInTextFile(ByVal PathName As String) As Long
        Using sr As New IO.StreamReader(PathName)
            Do
                Call sr.ReadLine()
                ' The count rises before EndOfStream is checked, so an empty file still yields 1.
                countLinesInTextFile = countLinesInTextFile + 1
            Loop Until sr.EndOfStream = True
        End Using
    End Function

    Public Function extractInfo(ByVal htmlSrc As String, ByVal sPhrase As String, ByVal ePhrase As String, _
    Optional ByVal epInstances As Long = 1, Optional ByVal replaceCRLF As Boolean = False) As String
        Dim d_e As String = ""
        Dim s_B As Long, e_B As Long, s_E As Long, i As Long
        Dim htmlSrcL As String = LCase(htmlSrc)
        s_B = InStr(htmlSrcL, LCase(sPhrase))
        If s_B > 0 Then
            For i = 1 To epInstances
                ' The first pass starts at the start phrase because e_B is still 0; each later
                ' pass resumes just past the previous end match, so epInstances picks the Nth end
                ' phrase after sPhrase. A pass that finds none ends the search.
                e_B = InStr(IIf(e_B < s_B, s_B, e_B + Len(ePhrase)), htmlSrcL, LCase(ePhrase))
                If e_B = 0 Then Exit For
            Next

            s_E = Len(sPhrase) + 1
            ' The inner Mid takes from the start phrase up to the end phrase, and the outer Mid
            ' drops the start phrase. For "<b>Name</b>" with "<b>" and "</b>", s_B is 1 and e_B is
            ' 8, giving "<b>Name" and then "Name". The text comes from htmlSrc, so its original
            ' case is kept.
            If e_B > 0 Then d_e = Mid(Mid(htmlSrc, s_B, e_B - s_B), s_E)
            ' With no end phrase, everything after the start phrase is returned; with no start
            ' phrase the result stays empty.
            If e_B = 0 Then d_e = Mid(htmlSrc, s_B + s_E - 1)
        End If
        If replaceCRLF Then
            d_e = Replace(Replace(d_e, vbCr, ""), vbLf, "")
        End If
        Return d_e
    End Function

    ''' <summary>
    ''' This overload returns the span from the start of sPhrase through the end of ePhrase, both
    ''' included. It reports their 1-based positions in SIndex and EIndex. For
    ''' "&lt;b&gt;Name&lt;/b&gt;" it returns all 11 characters, with SIndex 1 and EIndex 8. The
    ''' indexes are left untouched when no end phrase is found, and the text after sPhrase is
    ''' returned, as by the overload above.
    ''' </summary>
    Public Function extractInfo(ByVal htmlSrc As String, ByVal sPhrase As String, ByVal ePhrase As String, _
    ByRef SIndex As Long, ByRef EIndex As Long, Optional ByVal epInstances As Long = 1) As String
        Dim d_e As String = ""
        Dim s_B As Long, e_B As Long, s_E As Long, i As Long, ePLen As Long
        Dim htmlSrcL As String = LCase(htmlSrc)

        s_B = InStr(htmlSrcL, LCase(sPhrase))
        If s_B > 0 Then
            For i = 1 To epInstances
                e_B = InStr(IIf(e_B < s_B, s_B, e_B + Len(ePhrase)), htmlSrcL, LCase(ePhrase))
                If e_B = 0 Then Exit For
            Next

            s_E = Len(sPhrase)
            ePLen = Len(ePhrase)
            If e_B > 0 Then
                d_e = Mid(htmlSrc, s_B, e_B - s_B + ePLen)
                SIndex = s_B
                EIndex = e_B
            ElseIf e_B = 0 Then
                d_e = Mid(htmlSrc, s_B + s_E)
            End If
        End If
        Return d_e
    End Function

    'FirstWord returns the first word in a sentence, or the whole Value if it has no space
    Function FirstWord(ByVal someStr As String) As String
        If someStr Is Nothing Then Return ""
        If someStr.IndexOf(" ") = -1 Then Return someStr
        Return Mid(someStr, 1, someStr.IndexOf(" "))
    End Function

    Public Function LastWord(ByVal somestr As String) As String
        ''Returns the Last word in a sentence

        Dim Position As Integer

        LastWord = Trim(somestr)

        If InStr(LastWord, " ") = 0 Then Exit Function

        Position = InStrRev(LastWord, " ")
        LastWord = Mid(LastWord, Position + 1)
    End Function

    Public Function CutFirstWord(ByRef somestr As String) As String
        Dim tmpword As String
        tmpword = FirstWord(somestr)
        ' The word's length is cut from the trimmed string, so "alpha beta" returns "alpha" and
        ' leaves "beta" in somestr. With a leading space, FirstWord gives "" and the string is
        ' only trimmed.
        somestr = Trim(Mid(Trim(somestr), Len(tmpword) + 1))
        CutFirstWord = tmpword
    End Function

    Public Function CutLastWord(ByRef somestr As String) As String
        Dim tmpword As String
        somestr = Trim(somestr)
        tmpword = LastWord(somestr)
        ' As many characters as the last word has are removed, so "alpha beta gamma" returns
        ' "gamma" and leaves "alpha beta".
        somestr = Trim(Mid(somestr, 1, Len(somestr) - Len(tmpword)))
        CutLastWord = tmpword
    End Function

    Public Function secondWord(ByVal someStr As String) As String
        Dim sAry() As String
        If someStr Is Nothing Then Return ""
        sAry = Split(someStr, " ")
        If UBound(sAry) > 0 Then
            Return sAry(1)
        Else
            Return ""
        End If
    End Function

    Public Function NumbersOnly(ByVal someStr As String, Optional ByVal excludeChars As String = "")
        'NumbersOnly is a function that the user passes a string to and gets only the numbers contained in that string
        Dim numstr As String = "0123456789."
        Dim tmpstr, newStr As String
        Dim i As Long
        If someStr = "" Then Return ""
        newStr = ""

        ' Only digits, periods and the characters of excludeChars are kept, so "$1,234.50" becomes
        ' "1234.50".
        For i = 0 To someStr.Length - 1
            tmpstr = someStr(i)
            ' A minus sign is dropped unless excludeChars holds it, so "-5" gives "5". Every
            ' period is kept, so "1.2.3" stays as it is.
            If numstr.Contains(tmpstr) Or excludeChars.Contains(tmpstr) Then newStr = newStr & tmpstr
        Next i
        Return newStr
    End Function

    Public Function myTrim(ByVal somestr As String, Optional ByVal trimChar As String = " ") As String
        Dim retstr As String
        'MyTrim removes the trimChar parameter from the right and left ends of the somestr string.
        If Len(somestr) < Len(trimChar) Then Return somestr
        retstr = somestr
        ' At most one trimChar is removed from each end, so "xxaxx" with "x" gives "xax".
        If Mid(retstr, 1, Len(trimChar)) = trimChar Then retstr = Mid(retstr, Len(trimChar) + 1)
        If retstr = "" Then Return ""
        If Right(retstr, Len(trimChar)) = trimChar Then retstr = Mid(retstr, 1, Len(retstr) - Len(trimChar))
        Return retstr
    End Function

    Public Sub SepFileNumAndSuffix(ByRef fileNum As String, ByRef Suffix As String)
        'This subroutine seperates the fileNum from the suffix.  If no suffix is found, then the string is returned unchanged.
        Dim tchar As String
        ' Only the last character is tested: "12345A" leaves "12345" in fileNum and "A" in Suffix.
        ' When that character is numeric, Suffix keeps whatever the caller passed in. An empty
        ' fileNum gives Mid a start of 0, which throws.
        tchar = Mid(fileNum, fileNum.Length)
        If Not IsNumeric(tchar) Then
            Suffix = tchar
            fileNum = Mid(fileNum, 1, fileNum.Length - 1)
        End If
    End Sub

    Public Function fShortToLongFee(ByVal recNum As String) As String
        Dim twoDigit, fourDigit As String
        Dim i As Integer
        i = InStr(recNum, "-")
        If (i > 0) Then
            twoDigit = Mid(recNum, 1, i - 1)
            ' Years below 50 get "20" and the rest "19", and the hyphen is dropped, so "98-1234"
            ' becomes "19981234" and "05-1234" becomes "20051234". A non-numeric part before the
            ' hyphen makes CInt throw.
            fourDigit = IIf(CInt(twoDigit) < 50, "20", "19")
            recNum = fourDigit & twoDigit & Mid(recNum, i + 1)
        End If
        fShortToLongFee = recNum
    End Function


    Public Function fixMediumFee(ByVal recNum As String) As String
        'fixMediumFee is a function to insert 19 or 20 infront of all fees that only show 2 digits of the year.
        Dim tstr, tyr As String
        If recNum = "" Then Return ""
        ' A trailing non-digit is left out only for the length test. A 9-character core such as
        ' "981234567" or "981234567A" gets 19 or 20 in front by its first two digits, giving
        ' "19981234567" or "19981234567A".
        tstr = IIf(IsNumeric(Right(recNum, 1)), recNum, Mid(recNum, 1, Len(recNum) - 1))
        If Len(tstr) = 9 Then
            tyr = Mid(recNum, 1, 2)
            tyr = IIf(CInt(tyr) < 50, "20", "19")
            recNum = tyr & recNum
        End If
        Return recNum
    End Function

    Public Function GetHTMLColor_byNETColor(ByVal netColor As System.Drawing.Color) As String
        Return System.Drawing.ColorTranslator.ToHtml(netColor)
    End Function

    Public Function IsOSWindows7() As Boolean
        Return My.Computer.Info.OSFullName.Contains("Windows 7")
    End Function

End Module
