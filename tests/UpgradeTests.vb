''' <summary>
''' Checks the upgrade that runs at start on an older database. MakeOlderDatabase builds that
''' database from a fresh install with SQL: it drops CurrentVersion, Latitude and Longitude and adds
''' one record, one saved search and one report configuration. Each test then runs
''' UpdateOnInstall.EnsureUserInstalled and reads the summary MeterDialogBox shows. It then queries
''' the database to see what was carried across. The shared OleDb connection is closed before each
''' upgrade and at the end of each test, so the upgrade and the next test open the database file
''' afresh.
''' </summary>
Public Class UpgradeTests

    ''' <summary>
    ''' Turns the installed database into an older one: no CurrentVersion table, no Latitude and
    ''' Longitude yet, holding a record, a user's saved search and a user's report configuration.
    ''' </summary>
    Private Sub MakeOlderDatabase()
        FreshInstall()
        ' Dropping CurrentVersion and the two columns is what makes DoesDBNeedUpdate report true
        ' afterwards.
        For Each statement As String In {"Drop Table CurrentVersion;",
                         "Alter Table InputTable Drop Column Latitude;", "Alter Table InputTable Drop Column Longitude;",
                         "Insert Into InputTable (County, FileNumber, TrusteePlus4, SaleDate, Interested) Values ('Maricopa', '20260001111', '1234', #12/30/2026#, True);",
                         "Insert Into SavedSearches (NameOfSearch, DefaultSearch, SavedSearch, Counties, ActionSelected) Values ('My Search', False, 'Select * From InputTable', 'Maricopa', True);",
                         "Insert Into ReportConfig (ConfigName, SelectedFields, FlagDefault) Values ('My Report', 'County|MailingCityStateZip', False);"}
            HelpDB.doQueryCmdUsingConnection(statement)
        Next
        ' Closed so that EnsureUserInstalled works on the file without this connection still
        ' holding it.
        mydb.CloseOleDBConnection()
    End Sub

    ''' <summary>The start's setup upgrades an older database and keeps the user's data.</summary>
    <Fact>
    Public Sub StartUpgradesAnOlderDatabaseKeepingTheUsersData()
        MakeOlderDatabase()
        Assert.True(UpdateDB.DoesDBNeedUpdate())
        UpdateOnInstall.EnsureUserInstalled()
        ' One record added is the single InputTable row inserted above; the fresh install holds
        ' none.
        Assert.Equal("Finished upgrading DB to new version! 1 Records Added. 0 Records could not be Added.", Forms.MeterDialogBox.lblMessage.Text)
        Forms.MeterDialogBox.OK_Button.PerformClick()
        Assert.False(UpdateDB.DoesDBNeedUpdate())
        ' TrusteePlus4 and the True value of Interested both survive the move to the new database.
        Assert.Equal("1234|True", GetScalarUsingConnection("Select TrusteePlus4 From InputTable Where FileNumber = '20260001111';") & "|" & CBool(GetScalarUsingConnection("Select Interested From InputTable;")))
        Assert.Equal("Select * From InputTable|Maricopa|True", GetScalarUsingConnection("Select SavedSearch & '|' & Counties From SavedSearches Where NameOfSearch = 'My Search';") & "|" & CBool(GetScalarUsingConnection("Select ActionSelected From SavedSearches Where NameOfSearch = 'My Search';")))
        ' The stored field name MailingCityStateZip comes back as MailingAddress2, so saved field
        ' lists are rewritten during the upgrade.
        Assert.Equal("County|MailingAddress2", GetScalarUsingConnection("Select SelectedFields From ReportConfig Where ConfigName = 'My Report';"))
        ' Two in each table is the user's row plus the one row each table holds after a fresh
        ' install, the same one row the next test counts alone.
        Assert.Equal("2|2", GetScalarUsingConnection("Select Count(*) From SavedSearches;") & "|" & GetScalarUsingConnection("Select Count(*) From ReportConfig;"))
        ' Exactly one copy of the old database is kept beside the new one.
        Assert.Single(Directory.GetFiles(AppDataDir(), "*UI.OutDated.mdb"))
        mydb.CloseOleDBConnection()
    End Sub

    ''' <summary>An older database without SavedSearches and ReportConfig tables is upgraded all the same.</summary>
    <Fact>
    Public Sub StartUpgradesAnOlderDatabaseLackingSavedSearchesAndReportConfig()
        MakeOlderDatabase()
        HelpDB.doQueryCmdUsingConnection("Drop Table SavedSearches;")
        HelpDB.doQueryCmdUsingConnection("Drop Table ReportConfig;")
        mydb.CloseOleDBConnection()
        ' Two answers are armed, and each timer stops after the one modal dialog it clicks.
        AnswerNextDialog("OK")
        AnswerNextDialog("OK")
        UpdateOnInstall.EnsureUserInstalled()
        Assert.Equal("Finished upgrading DB to new version! 1 Records Added. 0 Records could not be Added.", Forms.MeterDialogBox.lblMessage.Text)
        Forms.MeterDialogBox.OK_Button.PerformClick()
        Assert.False(UpdateDB.DoesDBNeedUpdate())
        ' Without the old tables only the new database's single row in each remains.
        Assert.Equal("1|1", GetScalarUsingConnection("Select Count(*) From SavedSearches;") & "|" & GetScalarUsingConnection("Select Count(*) From ReportConfig;"))
        mydb.CloseOleDBConnection()
    End Sub

    ''' <summary>When the records cannot all be moved, those not written are counted as not added.</summary>
    <Fact>
    Public Sub StartUpgradeCountsTheRecordsItCouldNotMove()
        MakeOlderDatabase()
        ' Remaking BldgSquareFeet as a Text column lets the value with a comma be stored in the
        ' old database.
        For Each statement As String In {"Alter Table InputTable Drop Column BldgSquareFeet;", "Alter Table InputTable Add Column BldgSquareFeet Text;",
                                         "Insert Into InputTable (County, FileNumber, BldgSquareFeet) Values ('Maricopa', '20260002222', '1,850');"}
            HelpDB.doQueryCmdUsingConnection(statement)
        Next
        mydb.CloseOleDBConnection()
        AnswerNextDialog("OK")
        UpdateOnInstall.EnsureUserInstalled()
        ' Two not added counts both old rows, the one from MakeOlderDatabase and the one with the
        ' comma, and none is reported as added.
        Assert.Equal("Finished upgrading DB to new version! 0 Records Added. 2 Records could not be Added.", Forms.MeterDialogBox.lblMessage.Text)
        Forms.MeterDialogBox.OK_Button.PerformClick()
        mydb.CloseOleDBConnection()
    End Sub

End Class
