''' <summary>
''' Single-record reports (job 9) and mailing labels (job 12), from the print menu.
''' </summary>
Public Class PrintTests

    ''' <summary>
    ''' Imports the records, runs afterImport (SQL, or ""), makes every record the search result as
    ''' the criteria search does, and opens the print menu.
    ''' </summary>
    Friend Shared Sub OpenPrintMenu(ByVal afterImport As String, ByVal ParamArray records As String()())
        FreshInstall()
        ImportRecords(records)
        If afterImport <> "" Then HelpDB.doQueryCmdMakeConnection(afterImport)
        mydb.fillCriteriaTable("Select * From [InputTable] Order By [FileNumber]")
        ShowMainWindow()
        ' A print menu left open by an earlier test keeps its choices, so a new one is opened.
        Forms.formPrint.Close()
        Forms.MDIForm.OpenNewForm(Forms.formPrint)
    End Sub

    ''' <summary>Runs the action and returns the "Printed page" lines it wrote to standard output.</summary>
    Private Function PrintedPages(ByVal action As Action) As String()
        Dim out As New StringWriter, stdout As TextWriter = Console.Out
        Console.SetOut(out)
        Try
            action()
        Finally
            Console.SetOut(stdout)
        End Try
        Return out.ToString().Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Where(Function(l) l.StartsWith("Printed page")).ToArray()
    End Function

    Private Function LastReport() As String
        Return File.ReadAllText(myFiles.getTempFolderPath().Replace("\", "/") & "SRVReport.htm")
    End Function

    <Fact>
    Public Sub MakeReportPrintsOneFilledPagePerRecord()
        OpenPrintMenu("", {"FileNumber=14-2001", "CurrentOwnerLast=ALPHA"}, {"FileNumber=14-2002", "CurrentOwnerLast=BETA", "PropertyAddress=12 OAK ST"})
        Dim pages = PrintedPages(Sub() Forms.formPrint.btnPrintReport.PerformClick())
        Assert.Equal(2, pages.Length)
        Dim report As String = LastReport()
        Assert.Contains("<td>BETA, </td>", report)
        Assert.Contains("<h2>12 OAK ST, MESA,  85201</h2>", report)
        Assert.DoesNotContain("<%", report)
    End Sub

    <Fact>
    Public Sub RecordViewPrintButtonPrintsItsOwnRecord()
        OpenPrintMenu("", {"FileNumber=14-2101", "CurrentOwnerLast=ALPHA"}, {"FileNumber=14-2102", "CurrentOwnerLast=BETA"})
        Forms.formPrint.ShowSRV_Click(Nothing, EventArgs.Empty)
        Dim fileNumber As String = Forms.SingleRecView.fldFileNumber.Text
        Dim pages = PrintedPages(Sub() Forms.SingleRecView.btnPrintForm.PerformClick())
        Assert.Single(pages)
        Assert.Contains("<td>" & fileNumber & "</td>", LastReport())
        Forms.SingleRecView.Close()
    End Sub

    ''' <summary>
    ''' The option pairs are radio buttons that do not check themselves: a click moves the check to
    ''' the clicked one and a second click moves it back.
    ''' </summary>
    <Fact>
    Public Sub OptionPairsFlipOnEachClick()
        OpenPrintMenu("", {"FileNumber=14-2201"})
        With Forms.formPrint
            For Each pair In {({ .btnUseCustomReport, .btnUseSRVReport}), ({ .btnUseMailingOptions, .btnAllSelectedData}),
                              ({ .btnUseOriginalTrustor, .btnUseCurrentOwner}), ({ .btnUsePropertyAddress, .btnUseMailingAddress})}
                pair(0).PerformClick()
                Assert.True(pair(0).Checked AndAlso Not pair(1).Checked, pair(0).Name)
                pair(0).PerformClick()
                Assert.True(pair(1).Checked AndAlso Not pair(0).Checked, pair(0).Name)
            Next
            ' Mailing options turn the choose-fields box off.
            .btnUseMailingOptions.PerformClick()
            Assert.False(.btnCSVChooseFields.Enabled)
        End With
    End Sub

    Private Function LabelsShown() As String
        Return Forms.formReportViewer.myReportViewer.Controls(0).Text
    End Function

    <Fact>
    Public Sub PrintMailingShowsOneLabelPerRecordThreeToARow()
        OpenPrintMenu("Update InputTable Set MailingAddress = '1234 MAIN ST', MailingCity = 'MESA', MailingState = 'AZ', MailingZip = '85001', MailingPlus4 = '1234' Where CurrentOwnerLast = 'ONE';",
                      {"FileNumber=14-2301", "CurrentOwnerLast=ONE"},
                      {"FileNumber=14-2302", "CurrentOwnerLast=TWO"}, {"FileNumber=14-2303", "CurrentOwnerLast=THREE"})
        Forms.formPrint.btnPrintMailing.PerformClick()
        Dim text As String = LabelsShown()
        ' 85001 1234, the last two digits of 1234 MAIN ST and the check digit 9.
        Assert.Contains("850011234349", text)
        Assert.Matches("ONE\s+TWO\s+THREE", text)
        Assert.Contains("MESA, AZ 85001-1234", text)
        ' Three records fill one row and no empty row follows.
        Assert.Equal(1, CInt(HelpDB.GetScalarUsingConnection("Select Count(*) From MailingLabels;")))
        Forms.formReportViewer.Close()
        Assert.True(Forms.formPrint.Visible)
    End Sub

    <Fact>
    Public Sub PrintMailingInMailToModeTakesOnlyMarkedActiveRecords()
        OpenPrintMenu("Update InputTable Set MailTo = True Where CurrentOwnerLast = 'MARKED';", {"FileNumber=14-2401", "CurrentOwnerLast=MARKED"}, {"FileNumber=14-2402", "CurrentOwnerLast=PLAIN"})
        Forms.formPrint.btnMailTo.Checked = True
        Forms.formPrint.btnPrintMailing.PerformClick()
        Dim text As String = LabelsShown()
        Assert.Contains("MARKED", text)
        Assert.DoesNotContain("PLAIN", text)
        Forms.formReportViewer.Close()
        ' With nothing marked the user is told so and the print menu stays.
        HelpDB.doQueryCmdMakeConnection("Update InputTable Set MailTo = False;")
        Forms.formPrint.btnMailTo.Checked = True
        Dim seen = AnswerNextDialog("Ok")
        Forms.formPrint.btnPrintMailing.PerformClick()
        Assert.Contains("No Results!", seen)
        Assert.True(Forms.formPrint.Visible)
        Forms.formPrint.btnMailTo.Checked = False
    End Sub

End Class
