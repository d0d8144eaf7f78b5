''' <summary>
''' The custom report (job 10) and its field chooser, ReportSetup (job 13).
''' </summary>
Public Class ReportTests

    ''' <summary>
    ''' Puts a stand-in xdg-open first on PATH; it notes each file it is asked to open. Returns the
    ''' file of those notes.
    ''' </summary>
    Friend Shared Function FakeOpener() As String
        Dim dir As String = Path.Combine(Path.GetTempPath(), "opener" & Now.Ticks)
        Directory.CreateDirectory(dir)
        Dim notes As String = Path.Combine(dir, "opened.txt")
        File.WriteAllText(Path.Combine(dir, "xdg-open"), "#!/bin/sh" & vbLf & "echo ""$1"" >> '" & notes & "'" & vbLf)
        Process.Start("chmod", "+x """ & Path.Combine(dir, "xdg-open") & """").WaitForExit()
        Environment.SetEnvironmentVariable("PATH", dir & ":" & Environment.GetEnvironmentVariable("PATH"))
        Return notes
    End Function

    Friend Shared Function WaitForLines(ByVal notes As String) As String()
        Dim deadline As Date = Now.AddSeconds(10)
        Do Until File.Exists(notes) OrElse Now > deadline
            Threading.Thread.Sleep(100)
        Loop
        Return If(File.Exists(notes), File.ReadAllLines(notes), {})
    End Function

    <Fact>
    Public Sub CustomReportWritesTheRecordsTableAndOpensIt()
        PrintTests.OpenPrintMenu("", {"FileNumber=14-3001", "CurrentOwnerLast=ALPHA"}, {"FileNumber=14-3002", "CurrentOwnerLast=BETA"})
        Dim notes As String = FakeOpener()
        Forms.formPrint.btnUseCustomReport.PerformClick()
        AnswerNextDialog("Ok")
        Forms.formPrint.btnPrintReport.PerformClick()
        Dim folder As String = myFiles.getTempFolderPath().Replace("\", "/")
        Assert.Equal({folder & "index.htm"}, WaitForLines(notes))
        Dim page As String = File.ReadAllText(folder & "index.htm")
        Assert.Contains("20143001", page)
        Assert.Contains("BETA", page)
        Assert.Contains("Records: " & vbLf & "2", page.Replace(vbCr, ""))
        ' The default configuration's name is no title.
        Assert.DoesNotContain("Default Report", page)
        Assert.DoesNotContain("<%", page)
        Assert.True(File.Exists(folder & "reportLogo.gif"))
    End Sub

    <Fact>
    Public Sub ReportSetupSavesSelectionAndConfigurations()
        FreshInstall()
        Dim setup = Forms.ReportSetup
        ' Shown as a plain window: its buttons only click while it is on screen.
        setup.Show()
        setup.MyLoad(True)
        Assert.Equal("-- Default Report --", setup.fldReportConfigs.Text)
        ' Clear List keeps only the two fields every report has.
        setup.btnClearList.PerformClick()
        Assert.Equal({"County", "FileNumber"}, setup.fldSelectedFields.Items.Cast(Of String)())
        setup.fldCombined.SelectedItem = "Trustor"
        GetType(ReportSetup).GetMethod("fldCombined_DoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(setup, {Nothing, EventArgs.Empty})
        ' A new configuration is saved under the name typed and selected.
        setup.fldReportConfigs.Text = "Mine"
        AnswerNextDialog("OK")
        setup.btnAddSearch.PerformClick()
        Assert.Equal("County|FileNumber|Trustor", HelpDB.GetScalarUsingConnection("Select SelectedFields From ReportConfig Where ConfigName = 'Mine';"))
        Assert.Equal("Mine", setup.fldReportConfigs.Text)
        ' The default configuration is never deleted; another one is.
        setup.fldReportConfigs.SelectedItem = "-- Default Report --"
        setup.btnDeleteSearch.PerformClick()
        setup.fldReportConfigs.SelectedItem = "Mine"
        setup.btnDeleteSearch.PerformClick()
        Assert.Equal({"-- Default Report --"}, setup.fldReportConfigs.Items.Cast(Of String)())
        ' Closing keeps the shown selection in the settings.
        setup.btnOk.PerformClick()
        Assert.Equal("County|FileNumber|SaleDate|Status|CurrentOwner|FullPropertyAddress|MortgageAmount|AssessorFCV|EstEquity|EquityPercent".Split("|"c).OrderBy(Function(f) f), Global.ObviZa.My.Settings.ReportSelectedFields.Split("|"c).OrderBy(Function(f) f))
    End Sub

End Class
