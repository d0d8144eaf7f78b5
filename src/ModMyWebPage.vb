' Turns the rows of a database query into an HTML report. Each record is written to a stream as a
' four-column table, and a print page break is inserted when the estimated height of the tables on
' a page would pass a fixed pixel limit. InitGraphics must run first to set the measuring font.
' OpenMyData then opens the reader, and MakeDataTables consumes and closes it. MakeTable,
' FillTable and CreateHTMLTable pass each record through the shared myTable grid, while
' calcExactLinesInTable and calculateHeight estimate how tall each table will render.
Imports System.IO
Imports System.Drawing
Module ModMyWebPage
    Private myTable(,) As String '2 dimensional array that will be used to make table
    ''' <summary>
    ''' Running row count: MakeDataTables seeds it, CreateHTMLTable adds one for each table row it
    ''' emits, and a page break resets it.
    ''' </summary>
    Private LineKnt As Integer
    ''' <summary>
    ''' Closes the current printDiv and opens a new one that forces a page break before it when
    ''' printed.
    ''' </summary>
    Private Const DivPageSep As String = "</div><div class=""printDiv"" style=""page-break-before:always;"">"
    Private gReader As OleDb.OleDbDataReader
    Public gTotalRecs As Double
    Private g As Graphics
    Private mTxtAlign As HorizontalAlignment
    ''' <summary>
    ''' Font used for measuring text height in calculateHeight; it stays Nothing until InitGraphics
    ''' runs.
    ''' </summary>
    Private mDrawTxt As New StringFormat
    Private mFont As Font
    Public Sub InitGraphics()
        mTxtAlign = HorizontalAlignment.Left
        mDrawTxt.Alignment = StringAlignment.Near
        mFont = New Font("Helvetica", 8, FontStyle.Regular)
    End Sub

    Public Sub OpenMyData()
        InitOleDBConnection()
        ' Replace swaps every asterisk in the query, so a "SELECT * ..." becomes a count over the
        ' same criteria; the same command is then reused with the original text to open the
        ' reader.
        Dim cmd As New OleDb.OleDbCommand(Replace(gQryStrCriteria, "*", "Count([FileNumber])"), myOleDBConnection)
        gTotalRecs = CInt(nz(cmd.ExecuteScalar()))
        cmd.CommandText = gQryStrCriteria
        gReader = cmd.ExecuteReader()
    End Sub

    Public Sub MakeDataTables(ByRef zFields() As String, ByRef SW As System.IO.StreamWriter)
        Dim strPage, strData As String
        Dim rowKnt As Integer
        Dim colKnt, tblKnt As Integer
        Dim numRows, counter As Integer
        Dim exLinesSinglTbl, exLinesAllTbls As Double
        Dim numLinesPerPage As Integer
        rowKnt = 0
        ' Four values go in each table row, so this is the row count of one record's table.
        numRows = CalcNumRows(zFields.Length)
        LineKnt = 12 + numRows
        colKnt = 1
        tblKnt = 0
        counter = 1
        exLinesSinglTbl = 0.0
        exLinesAllTbls = 0.0
        numLinesPerPage = CalcNumRows(zFields.Length)
        ' The first page starts with the height of 12 lines plus one table's rows already used;
        ' with 6 fields, numRows is 2 and the offset is 14 × 17.125 = 239.75 px.
        exLinesAllTbls = RowsToPixels(LineKnt)
        While gReader.Read

            Dim currRowData(zFields.Length - 1) As String
            rowKnt = 0
            tblKnt += 1
            For Each fld As String In zFields
                ' Names listed between pipe characters in gStrFields are built from several
                ' columns instead of being read directly.
                If ReportSetup.gStrFields.Contains("|" & fld & "|") Then
                    strData = getCombinedField(fld)
                Else
                    strData = ModifySpecificFields(fld, nz(gReader(fld), "&nbsp")) 'value may already be modified so we drop the new value in strData
                End If
                currRowData(rowKnt) = strData
                rowKnt += 1
            Next
            strPage = MakeTable(currRowData, False)
            exLinesSinglTbl = calcExactLinesInTable(currRowData, False)
            ' The page total now includes this table; if it exceeds 1040 minus this table's
            ' height, another table of the same size would not fit, so a separator follows this
            ' table and the total restarts from zero.
            exLinesAllTbls = exLinesAllTbls + exLinesSinglTbl
            colKnt += 1
            If exLinesAllTbls > 1040 - (exLinesSinglTbl) Then 'IE9 cuts off at 1050 sq
                strPage += DivPageSep & vbCrLf
                colKnt = 0
                LineKnt = numLinesPerPage
                counter = counter + 1
                exLinesAllTbls = 0.0
            End If
            ' Each table is followed by a line break, counted as one more 17.125 px line.
            exLinesAllTbls = exLinesAllTbls + 17.125
            SW.Write(strPage + "<br />")
        End While
        SW.WriteLine()
        ' The reader and connection are released here, so OpenMyData has to run again before
        ' another call.
        gReader.Close()
        gReader = Nothing
        CloseOleDBConnection()
    End Sub

    ''' <summary>
    ''' Only MultiParcels is rewritten, turning colon-separated values into comma-separated ones,
    ''' e.g. "12:34" becomes "12, 34"; every other value passes through unchanged.
    ''' </summary>
    Private Function ModifySpecificFields(ByVal fieldName As String, ByVal fieldValue As Object) As Object
        Select Case fieldName
            Case "MultiParcels"
                Return CStr(fieldValue).Replace(":", ", ")
            Case Else
                Return fieldValue
        End Select
    End Function

    ''' <summary>
    ''' Builds one display value from several columns of the current reader row. The full address
    ''' forms put the street and the city line on separate lines with &lt;br/&gt;. A Plus4 part
    ''' follows the zip after a hyphen only when it is present, e.g. 90210 and 1234 give
    ''' "90210-1234"; the Beneficiary forms have no Plus4 part.
    ''' </summary>
    Private Function getCombinedField(ByVal combName As String) As String
        Dim strZip4, strCombined As String
        Dim mailStr1, mailStr2, mailStr3 As Object
        Dim stubArr() As String
        strCombined = "&nbsp;"
        Select Case combName
            Case "FullMailingAddress"
                strZip4 = nz(gReader("MailingPlus4"))
                If strZip4 <> "" Then strZip4 = "-" & strZip4
                stubArr = {nz(gReader("MailingAddress")), "<br/>", nz(gReader("MailingCity")), ", ", nz(gReader("MailingState")), " ", nz(gReader("MailingZip")), strZip4}
                strCombined = String.Concat(stubArr)
            Case "FullPropertyAddress"
                strZip4 = nz(gReader("PropertyPlus4"))
                If strZip4 <> "" Then strZip4 = "-" & strZip4
                stubArr = {nz(gReader("PropertyAddress")), "<br/>", nz(gReader("PropertyCity")), ", ", nz(gReader("PropertyState")), " ", nz(gReader("PropertyZip")), strZip4}
                strCombined = String.Concat(stubArr)
            Case "FullTrusteeAddress"
                strZip4 = nz(gReader("TrusteePlus4"))
                If strZip4 <> "" Then strZip4 = "-" & strZip4

                stubArr = {nz(gReader("TrusteeAddress")), "<br/>", nz(gReader("TrusteeCity")), ", ", nz(gReader("TrusteeState")), " ", nz(gReader("TrusteeZip")), strZip4}
                strCombined = String.Concat(stubArr)
            Case "FullBeneficiaryAddress"
                stubArr = {nz(gReader("BeneficiaryAddress")), "<br/>", nz(gReader("BeneficiaryCity")), ", ", nz(gReader("BeneficiaryState")), " ", nz(gReader("BeneficiaryZip"))}
                strCombined = String.Concat(stubArr)
            Case "BeneficiaryAddress2"
                stubArr = {nz(gReader("BeneficiaryCity")), ", ", nz(gReader("BeneficiaryState")), " ", nz(gReader("BeneficiaryZip"))}
                strCombined = String.Concat(stubArr)
            Case "MailingAddress2"
                strZip4 = nz(gReader("MailingPlus4"))
                If strZip4 <> "" Then strZip4 = "-" & strZip4
                stubArr = {nz(gReader("MailingCity")), ", ", nz(gReader("MailingState")), " ", nz(gReader("MailingZip")), strZip4}
                strCombined = String.Concat(stubArr)
            Case "PropertyAddress2"
                strZip4 = nz(gReader("PropertyPlus4"))
                If strZip4 <> "" Then strZip4 = "-" & strZip4
                stubArr = {nz(gReader("PropertyCity")), ", ", nz(gReader("PropertyState")), " ", nz(gReader("PropertyZip")), strZip4}
                strCombined = String.Concat(stubArr)
            Case "TrusteeAddress2"
                strZip4 = nz(gReader("TrusteePlus4"))
                If strZip4 <> "" Then strZip4 = "-" & strZip4
                stubArr = {nz(gReader("TrusteeCity")), ", ", nz(gReader("TrusteeState")), " ", nz(gReader("TrusteeZip")), strZip4}
                strCombined = String.Concat(stubArr)
            Case "CurrentOwner"
                mailStr1 = nz(gReader("CurrentOwnerFirst"))
                mailStr2 = " "
                mailStr3 = nz(gReader("CurrentOwnerLast"))
                ' Trim drops the joining space when one name part is empty.
                strCombined = Trim(mailStr1 & mailStr2 & mailStr3)
            Case "Trustor"
                mailStr1 = nz(gReader("TrustorFirst"))
                mailStr2 = " "
                mailStr3 = nz(gReader("TrustorLast"))
                strCombined = Trim(mailStr1 & mailStr2 & mailStr3)
            Case Else
        End Select
        ' When every part was empty only separators remain; the cell then gets "&nbsp;" like an
        ' unknown name does.
        If strCombined.Replace("<br/>", "").Replace(",", "").Replace("&nbsp;", "").Trim = "" Then
            strCombined = "&nbsp;"
        End If
        Return strCombined
    End Function

    ''' <summary>
    ''' Overwrites the module-level myTable, so each call replaces the previous record's grid.
    ''' </summary>
    Public Function MakeTable(ByRef zFields() As String, ByVal flagHeader As Boolean) As String
        Dim numRows As Integer
        numRows = CalcNumRows(zFields.Length)
        FillTable(numRows, zFields)
        Return CreateHTMLTable(flagHeader)
    End Function

    ''' <summary>
    ''' Returns an estimated height in pixels, not lines. Each value is measured at 180 px wide, the
    ''' tallest value in each group of four (one table row) is kept, and those maxima are summed,
    ''' including a final partial row.
    ''' </summary>
    Public Function calcExactLinesInTable(ByRef myElems() As String, Optional showDebug As Boolean = False) As Double
        Dim tempLongest, currWidInLines, longestInYTotalInPx As Double
        Dim bigFlag As Boolean
        Dim totalLines, numLines, tempLongestInLines As Integer
        Dim fullRowCount As Integer = 0
        numLines = 0
        tempLongestInLines = 1
        tempLongest = 0.0
        longestInYTotalInPx = 0.0
        For i As Integer = 0 To myElems.Length - 1

            Dim t1 As String = myElems(i)
            ' A trailing "M" gives every value, even an empty one, at least one character to
            ' measure.
            t1 = t1 & "M"
            currWidInLines = calculateHeight(t1, 180)
            If currWidInLines > tempLongest Then
                tempLongest = currWidInLines
                tempLongestInLines += 1
                bigFlag = True
            End If
            numLines += 1
            ' After four values a table row is complete, so its tallest height is added and the
            ' maximum restarts for the next row.
            If numLines > 3 Then
                longestInYTotalInPx = longestInYTotalInPx + tempLongest
                tempLongest = 0.0
                tempLongestInLines += 1
                fullRowCount += 1
                numLines = 0
                bigFlag = False
            End If
        Next
        If numLines > 0 Then
            longestInYTotalInPx = longestInYTotalInPx + tempLongest
        End If

        totalLines = longestInYTotalInPx / 17.125
        Return longestInYTotalInPx
    End Function
    ''' <summary>
    ''' Rounds the quarter away from zero and adds one when a single value is left over, which gives
    ''' the ceiling of numElems / 4: 5 gives 1 + 1 = 2, 6 gives Round(1.5) = 2, and 9 gives 2 + 1 =
    ''' 3.
    ''' </summary>
    Public Function CalcNumRows(ByVal numElems As Integer) As Integer
        Dim moddedTotal, numRows As Integer
        moddedTotal = numElems Mod 4
        numRows = Math.Round(numElems / 4, MidpointRounding.AwayFromZero)
        If moddedTotal = 1 Then numRows += 1
        Return numRows
    End Function

    Private Sub FillTable(ByVal numRows As Integer, ByRef myElems() As String)
        ReDim myTable(numRows - 1, 3) 'resets dimensions (4 columns)
        Dim rowCounter, colCounter As Integer
        rowCounter = 0
        colCounter = 0
        For i As Integer = 0 To myElems.Length - 1
            myTable(rowCounter, colCounter) = myElems(i)
            colCounter += 1
            If colCounter > 3 Then
                rowCounter += 1
                colCounter = 0
            End If
        Next
        ' When the last row holds one or two values, its remaining cells are padded with "&nbsp;".
        If colCounter < 3 And colCounter > 0 Then
            For xx As Integer = colCounter To 3
                myTable(rowCounter, xx) = "&nbsp;"
            Next
        End If
    End Sub
    Private Function CreateHTMLTable(ByVal flagHeader As Boolean) As String
        Dim strTableOut, strTableHead As Object

        ' The header form is bold on a light blue background; both forms span the full width.
        strTableHead = IIf(flagHeader, "<table cellspacing=0 cellpadding=1 style=""font-size:8pt; font-weight:bold; font:Helvetica; background-color:LightBlue;"" width=""100%"";>", "<table cellspacing=0 cellpadding=1 style=""font-size: 8pt;"" width=""100%"">")
        strTableOut = strTableHead & vbCrLf
        For x As Integer = 0 To UBound(myTable, 1)
            strTableOut += "  <tr>" & vbCrLf
            For y As Integer = 0 To UBound(myTable, 2)
                strTableOut += "    <td style=""width: 25%"">" & myTable(x, y) & "</td>" & vbCrLf
            Next
            strTableOut += "  </tr>" & vbCrLf
            LineKnt += 1
        Next
        strTableOut += "</table>"
        Return strTableOut
    End Function

    Public Function calcNumPixels(ByVal numRows As Integer) As Integer
        ' Allows 18 px per row plus 134 px, e.g. 3 rows give 188 px.
        Return (numRows * 18) + 134
    End Function

    Public Function RowsToPixels(ByVal numRows As Integer) As Double
        ' 17.125 px is the line height used throughout the pagination estimates, e.g. 4 rows give
        ' 68.5 px.
        Return (numRows * 17.125)
    End Function

    Public Function calculateHeight(ByVal Str2Measure As String, ByVal pxWidth As Integer) As Double
        Dim Height, emLength As Double
        Dim extraHeight As Integer
        ' The Graphics object is created once from myWebBrowser and kept for later calls.
        If g Is Nothing Then
            g = myWebBrowser.CreateGraphics()
        End If
        Height = Math.Round(g.MeasureString(Str2Measure, mFont, pxWidth, StringFormat.GenericDefault).Height, 2) + 3.875
        ' Counts the lines beyond the first and adds 1.265 px for each. A measured 26.5 px becomes
        ' 30.375 px; (30.375 − 17.125) / 17.125 ≈ 0.77 rounds to 1, giving 31.64 px.
        extraHeight = CInt((Height - 17.125) / 17.125)
        emLength = 1.265
        Height = Height + (extraHeight * emLength)

        Return Height
    End Function

End Module
