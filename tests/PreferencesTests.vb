''' <summary>
''' Tests of the Preferences form. Each test starts from Prepare, which gives a fresh install
''' holding three records over two report dates and an empty dialog folder. A test opens the form,
''' queues dialog answers with AnswerNextDialog before clicking a button, and then checks settings,
''' files or InputTable. Tests that query the database close the OleDB connection when done.
''' </summary>
Public Class PreferencesTests

    ''' <summary>
    ''' A fresh install holding records of two reports (one of them cancelled on the later date),
    ''' and an empty folder where the dialogs open.
    ''' </summary>
    Private Function Prepare() As String
        FreshInstall()
        ' Records 1 and 2 belong to report 12/01/2026, and record 2 is cancelled on 12/08/2026.
        ' Record 3 belongs to report 12/08/2026.
        For Each statement As String In {"Insert Into InputTable (County, FileNumber, ReportDate) Values ('Maricopa', '1', #12/01/2026#);",
                                         "Insert Into InputTable (County, FileNumber, ReportDate, CancelDate) Values ('Maricopa', '2', #12/01/2026#, #12/08/2026#);",
                                         "Insert Into InputTable (County, FileNumber, ReportDate) Values ('Pima', '3', #12/08/2026#);"}
            HelpDB.doQueryCmdUsingConnection(statement)
        Next
        ' The inserts run before this close. The held-file test reopens the connection itself with
        ' InitOleDBConnection.
        mydb.CloseOleDBConnection()
        Dim folder As String = Path.Combine(Path.GetTempPath(), "prefs-files")
        ' Emptying the folder lets Assert.Single in the export test see only this run's file.
        If Directory.Exists(folder) Then Directory.Delete(folder, True)
        Directory.CreateDirectory(folder)
        Global.ObviZa.My.Settings.LastBackupDBFolder = folder
        Return folder
    End Function

    <Fact>
    Public Sub SettingsAreSavedCancelledAndReset()
        Prepare()
        Global.ObviZa.My.Settings.prefAutoCompact = False
        Global.ObviZa.My.Settings.prefDelRecsNumDays = 14
        Forms.Preferences.Show()
        Forms.Preferences.btnAutoCompact.Checked = True
        ' fldDaysAfterSale is saved as prefDelRecsNumDays, as the Save step below shows.
        Forms.Preferences.fldDaysAfterSale.Value = 30
        ' Cancel must leave both settings at the values set before the form opened.
        Forms.Preferences.btnCancel.PerformClick()
        Assert.False(Global.ObviZa.My.Settings.prefAutoCompact)
        Assert.Equal(14, Global.ObviZa.My.Settings.prefDelRecsNumDays)

        Forms.Preferences.Show()
        Forms.Preferences.btnAutoCompact.Checked = True
        Forms.Preferences.fldDaysAfterSale.Value = 30
        Forms.Preferences.btnMapHybrid.Checked = True
        Forms.Preferences.btnSave.PerformClick()
        Assert.True(Global.ObviZa.My.Settings.prefAutoCompact)
        Assert.Equal(30, Global.ObviZa.My.Settings.prefDelRecsNumDays)
        Assert.Equal("Hybrid", Global.ObviZa.My.Settings.prefMapView)

        Forms.Preferences.Show()
        ' The Ok answer confirms the reset. The defaults are auto compact off, 14 days and the
        ' regular map view.
        AnswerNextDialog("Ok")
        Forms.Preferences.btnUseDefaultSettings.PerformClick()
        Assert.False(Forms.Preferences.btnAutoCompact.Checked)
        Assert.Equal(14D, Forms.Preferences.fldDaysAfterSale.Value)
        Assert.True(Forms.Preferences.btnMapRegular.Checked)
        Forms.Preferences.btnSave.PerformClick()
        Assert.Equal("Regular", Global.ObviZa.My.Settings.prefMapView)
    End Sub

    ''' <summary>Removing a report takes its records and those cancelled on its date; Remove All Data takes the rest.</summary>
    <Fact>
    Public Sub RemoveReportAndRemoveAllData()
        Prepare()
        Forms.Preferences.Show()
        ' Report dates are listed in MM/dd/yyyy, one per distinct ReportDate.
        Assert.Equal({"12/01/2026", "12/08/2026"}, Forms.Preferences.fldReports.Items.Cast(Of String)().ToArray())
        ' Index 1 selects 12/08/2026. Removing it deletes record 3, which has that report date,
        ' and record 2, which was cancelled on it. Only record 1 is left.
        Forms.Preferences.fldReports.SetSelected(1, True)
        Forms.Preferences.btnRemoveReport.PerformClick()
        Assert.Equal({"12/01/2026"}, Forms.Preferences.fldReports.Items.Cast(Of String)().ToArray())
        Assert.Equal("1", GetScalarUsingConnection("Select FileNumber From InputTable;"))

        ' Answers are taken in order: Yes confirms the removal, then OK closes the summary.
        AnswerNextDialog("Yes")
        Dim summary = AnswerNextDialog("OK")
        Forms.Preferences.btnRemoveAllData.PerformClick()
        Assert.NotEmpty(summary)
        Assert.Equal("0", GetScalarUsingConnection("Select Count(*) From InputTable;"))
        Forms.Preferences.Close()
    End Sub

    <Fact>
    Public Sub BackupDBSavesACopyAndRemembersItsFolder()
        Prepare()
        ' With no last backup folder, the save dialog opens in the Personal folder. The test
        ' expects the copy there and the setting to point at it afterwards.
        Global.ObviZa.My.Settings.LastBackupDBFolder = ""
        Global.ObviZa.My.Settings.LastImportFolder = "imports"
        Forms.Preferences.Show()
        AnswerNextDialog("Save")
        Forms.Preferences.btnBackupDB.PerformClick()
        Forms.Preferences.Close()
        Dim home As String = Environment.GetFolderPath(Environment.SpecialFolder.Personal)
        Dim copy As String = Assert.Single(Directory.GetFiles(home, "UI.Foreclosures_*.mdb"))
        Assert.Equal(home, Global.ObviZa.My.Settings.LastBackupDBFolder)
        Assert.Equal("imports", Global.ObviZa.My.Settings.LastImportFolder)
        ' The backup must be byte-for-byte identical to the loaded database.
        Assert.Equal(File.ReadAllBytes(AppDataDir() & "UI.Foreclosures.mdb"), File.ReadAllBytes(copy))
        ' Deleting the copy keeps Assert.Single valid on the next run.
        File.Delete(copy)
    End Sub

    ''' <summary>Load DB puts the chosen database in place (upgrading an older one) and keeps the previous one.</summary>
    <Fact>
    Public Sub LoadDBReplacesTheDatabase()
        Dim folder As String = Prepare()
        ' Removing Pima and dropping CurrentVersion makes a smaller, older database. Loading it
        ' must upgrade it and leave 2 records.
        HelpDB.doQueryCmdUsingConnection("Delete * From InputTable Where [County] = 'Pima';")
        HelpDB.doQueryCmdUsingConnection("Drop Table CurrentVersion;")
        mydb.CloseOleDBConnection()
        File.Copy(AppDataDir() & "UI.Foreclosures.mdb", Path.Combine(folder, "UI.Foreclosures.mdb"))
        ' FreshInstall resets the loaded database, so the copy in the folder is the only one with
        ' 2 records.
        FreshInstall()
        Forms.Preferences.Show()
        AnswerNextDialog("Open")
        Forms.Preferences.btnSwapDB.PerformClick()
        Forms.Preferences.Close()
        Forms.MeterDialogBox.OK_Button.PerformClick()
        Assert.True(File.Exists(AppDataDir() & "Backup.UI.Foreclosures.mdb"))
        Assert.False(UpdateDB.DoesDBNeedUpdate())
        Assert.Equal("2", GetScalarUsingConnection("Select Count(*) From InputTable;"))
        mydb.CloseOleDBConnection()
    End Sub

    ''' <summary>Load DB of a file another program holds leaves the database in place and its connection open.</summary>
    <Fact>
    Public Sub LoadDBOfAHeldFileKeepsTheDatabase()
        Dim folder As String = Prepare()
        File.Copy(AppDataDir() & "UI.Foreclosures.mdb", Path.Combine(folder, "UI.Foreclosures.mdb"))
        mydb.InitOleDBConnection()
        Forms.Preferences.Show()
        ' FileShare.None holds the chosen file for the whole click, so the swap cannot open it.
        Using held As New FileStream(Path.Combine(folder, "UI.Foreclosures.mdb"), FileMode.Open, FileAccess.ReadWrite, FileShare.None)
            AnswerNextDialog("Open")
            ' The second answer closes the alert the failed load raises.
            AnswerNextDialog("OK")
            Forms.Preferences.btnSwapDB.PerformClick()
        End Using
        Forms.Preferences.Close()
        Assert.True(File.Exists(AppDataDir() & "UI.Foreclosures.mdb"))
        Assert.True(mydb.gIsConnectionOpen)
        Assert.Equal("3", GetScalarUsingConnection("Select Count(*) From InputTable;"))
        mydb.CloseOleDBConnection()
    End Sub

    ''' <summary>Load DB of the database already loaded answers with an alert and leaves it as it was.</summary>
    <Fact>
    Public Sub LoadDBOfTheLoadedDatabaseChangesNothing()
        Prepare()
        ' Pointing the dialog at the data folder makes Open pick the database already loaded.
        Global.ObviZa.My.Settings.LastBackupDBFolder = AppDataDir()
        Forms.Preferences.Show()
        AnswerNextDialog("Open")
        AnswerNextDialog("OK")
        Forms.Preferences.btnSwapDB.PerformClick()
        Forms.Preferences.Close()
        ' No backup file means the database was not swapped.
        Assert.False(File.Exists(AppDataDir() & "Backup.UI.Foreclosures.mdb"))
        Assert.Equal("3", GetScalarUsingConnection("Select Count(*) From InputTable;"))
        mydb.CloseOleDBConnection()
    End Sub

    <Fact>
    Public Sub ExportAsIonWritesTheRecordsEncoded()
        Dim folder As String = Prepare()
        Forms.Preferences.Show()
        AnswerNextDialog("Save")
        Forms.Preferences.btnExportCSV.PerformClick()
        Forms.Preferences.Close()
        Assert.StartsWith("Finished Exporting File!", Forms.MeterDialogBox.lblMessage.Text)
        Forms.MeterDialogBox.OK_Button.PerformClick()
        Dim ion As String = Assert.Single(Directory.GetFiles(folder, "UI.Foreclosures_*.ion"))
        Dim csv As String = Path.Combine(folder, "export.csv")
        ' The export decodes with the counterpart of the encoding the import tests use.
        modEncrypt.DeShiftFile(ion, csv, "")
        Dim lines = File.ReadAllLines(csv)
        ' The four lines are the header and one line for each of the three records.
        Assert.Equal(4, lines.Length)
        Assert.StartsWith("""Status"",""ReportDate"",""County""", lines(0))
        Assert.Contains(",""Pima"",", lines(3))
    End Sub

    ''' <summary>Compact Now shows the sizes; the compact on exit closes its meter; the records stay.</summary>
    <Fact>
    Public Sub CompactNowAndCompactOnExit()
        Prepare()
        Forms.Preferences.Show()
        Forms.Preferences.btnCompactNow.PerformClick()
        Forms.Preferences.Close()
        Assert.StartsWith("Finished Compacting DB!", Forms.MeterDialogBox.lblMessage.Text)
        Forms.MeterDialogBox.OK_Button.PerformClick()
        ' This compacts the way exit does. The meter must end hidden, and the temporary
        ' UI.ForCompacting.mdb must be gone.
        CompactAndRepairDB.CompactMyDB(True)
        Assert.False(Forms.MeterDialogBox.Visible)
        Assert.Equal("3", GetScalarUsingConnection("Select Count(*) From InputTable;"))
        Assert.False(File.Exists(AppDataDir() & "UI.ForCompacting.mdb"))
        mydb.CloseOleDBConnection()
    End Sub

End Class
