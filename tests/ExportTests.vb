''' <summary>
''' CSV export (job 11).
''' </summary>
Public Class ExportTests

    ''' <summary>Exports through the print menu into a fresh folder, opens the file, and returns its lines.</summary>
    Private Function ExportCSV() As String()
        ' Ticks gives each run its own folder, so Single below finds only the file this export
        ' wrote. It throws if there are none or several.
        Dim folder As String = Path.Combine(Path.GetTempPath(), "export" & Now.Ticks)
        Directory.CreateDirectory(folder)
        Global.ObviZa.My.Settings.LastExportFolder = folder
        ' The value from FakeOpener is later passed to WaitForLines. The test expects that to
        ' yield exactly the written path, which shows the file was opened.
        Dim notes As String = ReportTests.FakeOpener()
        ' The two answers are used in order: Save first, then Open File on the finished message.
        AnswerNextDialog("Save")
        Dim seen = AnswerNextDialog("Open File")
        Forms.formPrint.btnExportCSV.PerformClick()
        Dim written As String = Directory.GetFiles(folder).Single()
        Assert.Contains("Finished Creating CSV:", String.Join(" ", seen))
        Assert.Equal({written}, ReportTests.WaitForLines(notes))
        Return File.ReadAllLines(written)
    End Function

    <Fact>
    Public Sub ExportWritesTheSelectedRecordsAndOpensTheFile()
        PrintTests.OpenPrintMenu("", {"FileNumber=14-4001", "CurrentOwnerLast=ALPHA"}, {"FileNumber=14-4002", "CurrentOwnerLast=BETA"})
        Dim lines = ExportCSV()
        ' One header line plus one line for each of the two records.
        Assert.Equal(3, lines.Length)
        Assert.Contains("""FileNumber""", lines(0))
        Assert.Contains("""20144002""", String.Join(vbLf, lines))
    End Sub

    <Fact>
    Public Sub ExportWithMailingOptionsWritesNameAndAddressOnly()
        PrintTests.OpenPrintMenu("Update InputTable Set PropertyPlus4 = '1234', PropertyState = 'AZ';", {"FileNumber=14-4101", "CurrentOwnerLast=ALPHA", "PropertyAddress=1 A ST"})
        Forms.formPrint.btnUseMailingOptions.PerformClick()
        Forms.formPrint.btnUsePropertyAddress.PerformClick()
        Dim lines = ExportCSV()
        ' With no first name, the line starts with an empty field. PropertyPlus4 1234 is joined to
        ' the zip as 85201-1234.
        Assert.Equal({"""FirstName"",""LastName"",""Address"",""City"",""State"",""Zip""", ",""ALPHA"",""1 A ST"",""MESA"",""AZ"",""85201-1234"""}, lines)
    End Sub

    <Fact>
    Public Sub ChosenFieldsBecomeTheQueryColumns()
        Global.ObviZa.My.Settings.ReportSelectedFields = "County|CurrentOwner|FullMailingAddress"
        Dim query As String = BuildCustomCSV.MakeCustomQuery("Select * From [InputTable] Where [County] = 'PINAL'")
        ' Each chosen field becomes a column: County as itself, CurrentOwner as the trimmed first
        ' and last name, and FullMailingAddress as parts joined with Chr(13).
        Assert.Matches("^Select \[County\] ?, Trim\(\[CurrentOwnerFirst\] & "" "" & \[CurrentOwnerLast\]\) as CurrentOwner ?, \[MailingAddress\] & Chr\(13\)", query)
        ' The FROM and WHERE parts of the given query follow the new column list unchanged.
        Assert.EndsWith("as FullMailingAddress From [InputTable] Where [County] = 'PINAL'", query)
    End Sub

End Class
