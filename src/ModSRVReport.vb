' Builds one HTML report page for each selected database record from a template file and sends
' each page to the printer through PrintDialog's browser. CreateSRVReport picks the rows, using
' either the stored query criteria or a single FileNumber, and for each row runs InitReport,
' geocoding, MakeReport and CloseReport in that order. The steps share the module fields sw,
' templateCopyPath and reportPath. MakeReport fills every <%Name%> placeholder in the template
' copy through GetValueForField. Only after CloseReport has closed the writer is the finished file
' loaded into the browser and printed.
Imports System.IO

Module ModSRVReport

    Const MapWidth As Integer = 670
    Const MapHeight As Integer = 300

    ''' <summary>
    ''' Writer for the report file. InitReport opens it, MakeReport writes to it and CloseReport
    ''' releases it, so only one report is open at a time and the three calls must keep that order
    ''' for each record.
    ''' </summary>
    Private sw As StreamWriter
    Private templateCopyPath As String = "" ' path for copy of original file
    Private reportPath As String = "" ' path for copy with replacement values

    ''' <summary>
    ''' Prints one report for every row the query returns. When certainRecNum is given, it prints
    ''' only the rows whose FileNumber equals it; an empty string means the stored criteria query is
    ''' used instead.
    ''' </summary>
    Public Sub CreateSRVReport(Optional ByVal certainRecNum As String = "")
        ' The Finally block below closes this connection once the loop finishes or fails.
        mydb.InitOleDBConnection()

        'Print StopReport(s) for all list or one record
        Dim r As Integer
        Dim recN As Integer
        Dim longitude As Double
        Dim latitude As Double
        Dim mapName As String
        Dim fileName As String
        Dim sQry As String
        Dim tblInput As DataTable
        Dim bFirst As Boolean = True
        Dim bUseCert As Boolean

        sQry = mydb.gQryStrCriteria

        bUseCert = (certainRecNum <> "")
        If bUseCert Then
            ' Single quotes are doubled so the value stays inside the SQL literal, e.g. O'Neil
            ' becomes 'O''Neil'.
            sQry = "Select * From [InputTable] Where [FileNumber] = '" & Replace(certainRecNum, "'", "''") & "'"
        End If

        ' Set path to temporary folder on user's computer
        mapName = myFiles.getTempFolderPath() & "Maps"
        fileName = ""
        ' The folder is deleted with its contents and then recreated, so it exists and is empty
        ' before any record is processed.
        DeleteOldMaps(mapName)

        'Gets the records to use in the SRV report
        tblInput = mydb.makeDataTable(sQry)

        Dim mOutput As String
        mOutput = ""

        'Loop through each record, create the map and print the SRV report
        recN = 1
        Dim cnt As Object = tblInput.Rows.Count
        Try
            PrintDialog.Show()
            PrintDialog.PrintMsg("Printing Reports ..")

            ' When the query returns no rows, the loop body never runs and the dialog is simply
            ' shown and then closed.
            For r = 0 To tblInput.Rows.Count - 1
                mapName = "GoogleMap" & r & ".png"
                ' Cancel is checked before a record is started and again after its file is closed,
                ' so leaving the loop at either point never leaves sw open.
                If PrintDialog.gFlagUserCancelled Then Exit For
                InitReport()
                ' Fills longitude and latitude by reference.
                Call HandleHTTPRequest.GetGeocodingInfo(tblInput.Rows(r), longitude, latitude)
                MakeReport(tblInput, r, mapName, longitude, latitude)
                ' Same path InitReport uses for reportPath, so the browser shows the file just written.
                fileName = myFiles.getTempFolderPath() & "SRVReport.htm"

                ' The writer must be closed before the browser loads the file, or lines still
                ' buffered in the StreamWriter would be missing from the page.
                CloseReport()
                If PrintDialog.gFlagUserCancelled Then Exit For
                PrintDialog.NavigateMe(fileName)
                PrintDialog.WaitForMe()
                If myFiles.IsDebugging Then
                    PrintDialog.PauseWebPage()
                End If

                ' recN counts from 1, so with three rows the messages read "Printing Report 1 ..
                ' of 3" through "Printing Report 3 .. of 3".
                PrintDialog.PrintMsg("Printing Report " & recN & " .. of " & cnt)
                ' bFirst is True only for the first printed record and False for every later one.
                PrintDialog.PrintMe_AxWebBrowserMethod(bFirst)
                bFirst = False
                recN = recN + 1
            Next

            PrintDialog.Close()
            ' CloseReport returns at once when sw is Nothing, so calling it here and again in
            ' Finally has no further effect.
            CloseReport()

        Catch ex As Exception
            ' Any exception ends the loop, so the remaining records are not printed, and the
            ' Finally block still runs.
            MessageBox.Show("Could not print! " & vbCrLf & _
                            "Calling func: CreateSRVReport()" & vbCrLf & ex.Message)
        Finally
            ' A report left open by an error is closed, so the next run can write the file again.
            CloseReport()
            tblInput.Dispose()
            tblInput = Nothing
            mydb.CloseOleDBConnection()
        End Try

    End Sub

    ''' <summary>
    ''' Leaves mPath as an existing, empty directory whether or not it existed before the call.
    ''' </summary>
    Private Sub DeleteOldMaps(mPath As String)
        If My.Computer.FileSystem.DirectoryExists(mPath) Then
            My.Computer.FileSystem.DeleteDirectory(mPath, FileIO.DeleteDirectoryOption.DeleteAllContents)
        End If
        My.Computer.FileSystem.CreateDirectory(mPath)
    End Sub

    ''' <summary>
    ''' Copies the template again for every record, overwriting the earlier copy because the third
    ''' argument is True, and opens a new writer that replaces reportPath's contents. Each record
    ''' therefore starts from the unchanged template.
    ''' </summary>
    Private Sub InitReport()
        templateCopyPath = myFiles.getTempFolderPath() & "SRVReportOutline.htm"
        reportPath = myFiles.getTempFolderPath() & "SRVReport.htm"
        My.Computer.FileSystem.CopyFile(myFiles.getHTMLPath("SRVReport.htm"), templateCopyPath, True)
        sw = New StreamWriter(reportPath)
    End Sub

    Private Sub CloseReport()
        ' This guard lets CloseReport be called any number of times, including before InitReport
        ' has run.
        If sw Is Nothing Then Exit Sub
        sw.Close()
        sw.Dispose()
        sw = Nothing
    End Sub

    ''' <summary>
    ''' Fills each &lt;%Name%&gt; placeholder in the template with values from row currRow and
    ''' writes the result to reportPath. InitReport must run first.
    ''' </summary>
    Private Sub MakeReport(ByRef myTable As DataTable, ByVal currRow As Integer, ByVal mapName As String, ByVal longitude As Double, ByVal latitude As Double)

        Dim f2 As Integer
        Dim f1 As Integer
        Dim i As Integer
        Dim fieldName As String
        Dim newValue As String
        Dim lineVal As String

        ' Reads the template copy made by InitReport, not reportPath, which is the file being written.
        Using sr As New StreamReader(templateCopyPath)
            ' Every template line is written out, whether changed or not, so the report keeps the
            ' template's layout line for line.
            Do While Not sr.EndOfStream
                lineVal = sr.ReadLine()
                i = 1
                Do
                    ' f1 and f2 are the 1-based positions of the next "<%" and "%>" at or after i.
                    ' InStr returns 0 when a marker is not found.
                    f1 = InStr(i, lineVal, "<%", CompareMethod.Binary)
                    f2 = InStr(i, lineVal, "%>", CompareMethod.Binary)
                    ' Scanning stops when either marker is missing or when a "%>" comes before the
                    ' next "<%". The rest of the line is then written unchanged.
                    If Not (f1 > 0 And f2 > 0 And f2 > f1) Then Exit Do

                    ' For "<td><%Lot%></td>", f1 is 5 and f2 is 10. Mid takes 5 characters,
                    ' "<%Lot", and appending "%>" rebuilds the full key "<%Lot%>".
                    fieldName = Mid(lineVal, f1, f2 - f1) + "%>"
                    newValue = GetValueForField(fieldName, myTable, currRow, longitude, latitude)

                    ' Replaces every copy of this placeholder on the line at once. An unknown key
                    ' still becomes "&nbsp;", so it is removed and the loop moves on.
                    lineVal = Replace(lineVal, fieldName, newValue, 1, -1, CompareMethod.Binary)
                    ' The search restarts from i because the replaced text now begins there. For
                    ' "<%Lot%> <%Pool%>", once "<%Lot%>" is replaced by "7" the line is "7
                    ' <%Pool%>", and i moves to 3.
                    If InStr(i, lineVal, "<%", CompareMethod.Binary) > 0 Then
                        i = InStr(i, lineVal, "<%", CompareMethod.Binary)
                    Else
                        Exit Do
                    End If
                Loop

                sw.WriteLine(lineVal)
            Loop
        End Using

    End Sub

    ''' <summary>
    ''' Returns the HTML text for one placeholder of row currRow. fName must be the whole
    ''' placeholder including "&lt;%" and "%&gt;", because the cases are matched against that full
    ''' text.
    ''' </summary>
    Private Function GetValueForField(ByVal fName As String, _
                                      ByRef myTable As DataTable, _
                                      ByVal currRow As Integer, _
                                      ByVal longitude As Double, _
                                      ByVal latitude As Double) As String
        Dim rtn As String
        Dim mailCity As String
        Dim mailZip As String
        Dim mailState As String
        Dim rData As DataRow
        rtn = ""
        rData = myTable.Rows(currRow)
        Select Case fName
            'Begin User generated control references
            Case "<%AddressHeader%>"
                ' The parts are joined as Address, City, State Zip, with a comma after the address
                ' and the city and a single space before the ZIP.
                rtn = _
                nz(rData("PropertyAddress")) + ", " +
                nz(rData("PropertyCity")) + ", " +
                nz(rData("PropertyState")) + " " +
                nz(rData("PropertyZip"))

            Case "<%GeoPoints%>"
                rtn = HandleWebPages.getMapLocationText(longitude, latitude)

            Case "<%MapView%>"
                rtn = HandleWebPages.GetMapViewConstant()

            Case "<%Owner%>"
                rtn = _
                    nz(rData("CurrentOwnerLast")) + ", " +
                    nz(rData("CurrentOwnerFirst"))

            Case "<%Trustor%>"
                rtn = _
                    nz(rData("TrustorLast")) + ", " +
                    nz(rData("TrustorFirst"))

            Case "<%MailAddress1%>"
                ' "&nbsp;" keeps empty table cells from collapsing in the HTML.
                rtn = nz(rData("MailingAddress"), "&nbsp;")

            Case "<%MailAddress2%>"
                ' mailZip holds the four-digit ZIP suffix here. A hyphen and the suffix are added
                ' only when it is non-empty, giving City, State Zip-Plus4, or City, State Zip with
                ' no trailing hyphen.
                mailZip = nz(rData("MailingPlus4"), "")
                rtn = ( _
                        nz(rData("MailingCity")) + ", " +
                        nz(rData("MailingState")) + " " +
                        nz(rData("MailingZip")) & _
                        IIf(mailZip <> "", "-" & mailZip, "") _
                      )

            Case "<%PropAddress1%>"
                rtn = nz(rData("PropertyAddress"), "&nbsp;")

            Case "<%PropAddress2%>"
                ' Uses the same City, State Zip and optional -Plus4 layout as MailAddress2, built
                ' from the property columns.
                mailZip = nz(rData("PropertyPlus4"))
                rtn = ( _
                        nz(rData("PropertyCity")) + ", " +
                        nz(rData("PropertyState")) + " " +
                        nz(rData("PropertyZip")) & _
                        IIf(mailZip <> "", "-" & mailZip, "") _
                      )

            Case "<%Subdivision%>"
                rtn = nz(rData("Subdivision"), "&nbsp;")

            Case "<%Lot%>"
                rtn = nz(rData("Lot"), "&nbsp;")

            Case "<%MCRNum%>"
                rtn = nz(rData("MCRNum"), "&nbsp;")

            Case "<%County%>"
                rtn = nz(rData("County"), "&nbsp;")

            Case "<%LotAcres%>"
                rtn = nz(rData("LotAcres"), "&nbsp;")

            Case "<%Parcel%>"
                rtn = nz(rData("Parcel"), "&nbsp;")

            Case "<%BldgSqFt%>"
                rtn = nz(rData("BldgSquareFeet"), "&nbsp;")

            Case "<%PType%>"
                rtn = nz(rData("PType"), "&nbsp;")

            Case "<%LotSqFt%>"
                rtn = nz(rData("LotSquareFeet"), "&nbsp;")

            Case "<%YearBuilt%>"
                rtn = nz(rData("YearBuilt"), "&nbsp;")

            Case "<%Pool%>"
                rtn = nz(rData("Pool"), "&nbsp;")

            Case "<%UseCode%>"
                rtn = nz(rData("PropertyUseCode"), "&nbsp;")

            Case "<%UseDesc%>"
                rtn = nz(rData("PropertyType"), "&nbsp;")

            Case "<%FileDate%>"
                rtn = nz(rData("FileDate"), "&nbsp;")

            Case "<%FileNum%>"
                rtn = nz(rData("FileNumber"), "&nbsp;")

            Case "<%SaleDate%>"
                rtn = nz(rData("SaleDate"), "&nbsp;")

            Case "<%SaleTime%>"
                rtn = nz(rData("SaleTime"), "&nbsp;")

            Case "<%ActionDate%>"
                rtn = nz(rData("ActionDate"), "&nbsp;")

            Case "<%SalePlace%>"
                rtn = nz(rData("SalePlace"), "&nbsp;")

            Case "<%MailTo%>"
                ' The column value is stored in a String and then converted back to Boolean by
                ' IIf, so the column must hold something that converts to True or False.
                mailZip = rData("MailTo")
                rtn = CStr(IIf(mailZip, "YES", "NO"))

            Case "<%Interested%>"
                ' The final value comes from the IIf below, which gives "YES" or "NO" in the same
                ' way as MailTo.
                rtn = rData("Interested")
                mailZip = rData("Interested")
                rtn = IIf(mailZip, "YES", "NO")

            Case "<%Status%>"
                rtn = nz(rData("Status"), "&nbsp;")

            Case "<%Comments%>"
                ' Each CRLF pair becomes <BR> so that line breaks show in the HTML; a lone LF is
                ' not matched.
                rtn = Replace(nz(rData("Comments"), "&nbsp;"), vbCrLf, "<BR>", 1, -1, CompareMethod.Binary)

            Case "<%Trustee%>"
                rtn = nz(rData("Trustee"), "&nbsp;")

            Case "<%TrusteePhone%>"
                rtn = nz(rData("TrusteePhone"), "&nbsp;")

            Case "<%TrusteeAddress1%>"
                rtn = nz(rData("TrusteeAddress"), "&nbsp;")

            Case "<%TrusteeAddress2%>"
                mailZip = nz(rData("TrusteePlus4"), "")
                rtn = ( _
                        nz(rData("TrusteeCity")) + ", " +
                        nz(rData("TrusteeState")) + " " +
                        nz(rData("TrusteeZip")) & _
                        IIf(mailZip <> "", "-" & mailZip, "") _
                      )

            Case "<%TrusteeSaleNum%>"
                rtn = nz(rData("TrusteeSaleNumber"), "&nbsp;")

            Case "<%Beneficiary%>"
                rtn = nz(rData("Beneficiary"), "&nbsp;")

            Case "<%BeneAddress1%>"
                rtn = nz(rData("BeneficiaryAddress"), "&nbsp;")

            Case "<%BeneAddress2%>"
                ' Unlike the other address lines, this one has no ZIP suffix part.
                rtn = ( _
                        nz(rData("BeneficiaryCity")) + ", " +
                        nz(rData("BeneficiaryState")) + " " +
                        nz(rData("BeneficiaryZip")) _
                      )

            Case "<%MtgDate%>"
                rtn = nz(rData("MortgageDate"), "&nbsp;")

            Case "<%DeedDate%>"
                rtn = nz(rData("DeedDate"), "&nbsp;")

            Case "<%MtgAmount%>"
                rtn = nz(rData("MortgageAmount"), "&nbsp;")

            Case "<%DeedPrice%>"
                rtn = nz(rData("DeedSalePrice"), "&nbsp;")

            Case "<%MtgFileNum%>"
                rtn = nz(rData("MortgageFileNumber"), "&nbsp;")

            Case "<%DeedFileNum%>"
                rtn = nz(rData("DeedFileNumber"), "&nbsp;")

            Case "<%Assessed%>"
                rtn = nz(rData("AssessorFCV"), "&nbsp;")

            Case "<%AssessedYear%>"
                rtn = nz(rData("TaxYear"), "&nbsp;")

            Case "<%CompValue%>"
                rtn = nz(rData("CompValue"), "&nbsp;")

            Case "<%Fhava%>"
                rtn = nz(rData("Fhava"), "&nbsp;")

            Case "<%CancelDate%>"
                rtn = nz(rData("CancelDate"), "&nbsp;")

            Case "<%AssessMtg%>"
                rtn = nz(rData("EstEquity"), "&nbsp;")

            Case "<%CancelFileNum%>"
                rtn = nz(rData("CancelFileNumber"), "&nbsp;")

            Case "<%EquityPercent%>"
                rtn = nz(rData("EquityPercent"), "&nbsp;")

            Case "<%ParcelCount%>"
                rtn = nz(rData("ParcelCount"), "&nbsp;")
                'End User generated control references

            Case Else
                rtn = "&nbsp;"
        End Select

        rData = Nothing
        Return rtn

    End Function

End Module
