''' <summary>
''' Criteria search (job 2), saved searches (job 3), clear flags (job 4) and show the query (job 5),
''' reached as a user does: menu Criteria, then formCriteria's buttons.
''' </summary>
Public Class CriteriaTests

    ''' <summary>Main window, menu Criteria.</summary>
    Friend Shared Sub OpenCriteria()
        ' The main window is shown first so that its Criteria menu item can be clicked.
        ShowMainWindow()
        Forms.MDIForm.mnuChooseCriteria.PerformClick()
    End Sub

    Private Shared Sub OpenWithTwoRecords()
        FreshInstall()
        ' As at a new start: the first visit starts from the top of the saved list.
        Forms.MDIForm.fCriteria_TimesLoaded = 0
        ' Only 14-1002 carries a zip, a county and type codes, while 14-1001 has just its city,
        ' MESA. This lets each criterion in CriteriaNarrowTheRows split the two records.
        ImportRecords({"FileNumber=14-1001", "PropertyCity=MESA"}, {"FileNumber=14-1002", "PropertyCity=TEMPE", "PropertyZip=85281", "County=PINAL", "PType=C", "PCode=E"})
        OpenCriteria()
    End Sub

    Private Shared Sub PickCity(ByVal city As String)
        ' IndexOf gives -1 for a city that is not listed, and SetSelected throws on that index, so
        ' a missing city fails the test at once.
        Forms.formCriteria.fldCities.SetSelected(Forms.formCriteria.fldCities.Items.IndexOf(city), True)
    End Sub

    ''' <summary>Types text into the box and leaves it, as a user who then clicks elsewhere.</summary>
    Private Shared Sub TypeAndLeave(ByVal box As TextBox, ByVal text As String)
        box.Text = text
        ' OnLeave is protected, so reflection runs the box's Leave handlers.
        ' AnAmountBoundKeepsItsCents shows these handlers reformatting the text.
        box.GetType().GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {EventArgs.Empty})
    End Sub

    Friend Shared Function FoundFileNumbers() As String
        ' Gives every found FileNumber, sorted and comma-joined, for example "20141001,20141002".
        ' No rows give "".
        Return String.Join(",", mydb.dtCriteria.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("FileNumber"))).OrderBy(Function(n) n))
    End Function

    Private Shared Function SearchFinds() As String
        ' A False result from fillCriteriaTable also gives "", so callers see a failed run and an
        ' empty result alike.
        Return If(mydb.fillCriteriaTable(modCriteria.queryBuild()), FoundFileNumbers(), "")
    End Function

    ''' <summary>Types answer into the next question box ("Save As?") and clicks Save.</summary>
    Private Shared Sub TypeNextAnswer(ByVal answer As String)
        ' A WinForms Timer ticks on the UI thread, so the answer can be typed while the click that
        ' opened the dialog has not yet returned. Polling every 50 ms waits until the box is
        ' showing.
        Dim typer As New Timer With {.Interval = 50}
        AddHandler typer.Tick,
            Sub()
                ' The same box asks "Overwrite?" first; only the question box shows txtAnswer.
                If Not (Forms.CustomDialogBox.Visible AndAlso Forms.CustomDialogBox.txtAnswer.Visible) Then Return
                ' Stopping before typing keeps a later tick from answering the next dialog.
                typer.Stop()
                Forms.CustomDialogBox.txtAnswer.Text = answer
                Forms.CustomDialogBox.Button1.PerformClick()
            End Sub
        typer.Start()
    End Sub

    Private Shared Sub SaveTempeSearch()
        PickCity("TEMPE")
        ' The timer is started before the click, so it is already running when the name box opens.
        TypeNextAnswer("Tempe only")
        Forms.formCriteria.btnAddSearch.PerformClick()
    End Sub

    Private Shared Function SavedSearch(ByVal column As String, ByVal name As String) As String
        ' The column may be an expression such as Count(*); the tests compare its result as the
        ' text "1" or "0".
        Return GetScalarUsingConnection("Select " & column & " From SavedSearches Where NameOfSearch = '" & name & "';")
    End Function

    <Fact>
    Public Sub SearchOpensTheGridThenTheRecordViewWithTheMatchingRows()
        OpenWithTwoRecords()
        PickCity("TEMPE")
        Forms.formCriteria.btnDatagrid.PerformClick()
        Assert.Equal("formdatagrid", Forms.MDIForm.formLoadedInForm)
        Assert.Equal("20141002", FoundFileNumbers())

        ' A second search in a row, from the criteria kept on close.
        OpenCriteria()
        ' No city is picked here: TEMPE is still selected from the first search, so the record
        ' view finds the same record.
        Forms.formCriteria.btnSingleRecView.PerformClick()
        Assert.Equal("singlerecview", Forms.MDIForm.formLoadedInForm)
        Assert.Equal("20141002", FoundFileNumbers())
        Forms.MDIForm.mnuBtnMain.PerformClick()
    End Sub

    <Fact>
    Public Sub NoMatchingRowsShowsTheAlertAndKeepsTheCriteria()
        OpenWithTwoRecords()
        ' Neither imported record has a pool, so ticking Pool leaves no rows.
        Forms.formCriteria.btnPool.Checked = True
        Dim seen = AnswerNextDialog("OK")
        Forms.formCriteria.btnDatagrid.PerformClick()
        Assert.Contains(seen, Function(t) t.Contains("did not return any records"))
        ' After the alert the criteria form stays loaded, not the grid.
        Assert.Equal("formcriteria", Forms.MDIForm.formLoadedInForm)
    End Sub

    <Fact>
    Public Sub CriteriaNarrowTheRows()
        OpenWithTwoRecords()
        Dim c = Forms.formCriteria
        ' With nothing picked, both records come back.
        Assert.Equal("20141001,20141002", SearchFinds())
        ' A selected zip or a selected city.
        c.fldZipCodes.SetSelected(c.fldZipCodes.Items.IndexOf("85201"), True)
        PickCity("TEMPE")
        Assert.Equal("20141001,20141002", SearchFinds())
        ' PINAL is only on 14-1002 and narrows the zip-or-city result down to that record.
        c.fldCounties.Text = "PINAL"
        Assert.Equal("20141002", SearchFinds())
        c.fldCounties.Text = ""
        ' Sub types chosen one by one under unticked groups.
        c.btnResidential.Checked = False
        c.btnCommercial.Checked = False
        c.btnSFR.Checked = True
        Assert.Equal("20141001", SearchFinds())
        ' An unticked Active box looks for cancelled records.
        c.btnResidential.Checked = True
        c.btnActive.Checked = False
        ' Neither record is cancelled, so nothing is found and SearchFinds gives "".
        Assert.Equal("", SearchFinds())
    End Sub

    <Fact>
    Public Sub ACityInsideALongerCityNameIsListedAndFindsItsRecord()
        FreshInstall()
        Forms.MDIForm.fCriteria_TimesLoaded = 0
        ' SUN CITY is a part of SUN CITY WEST. The city must be matched whole, so only 14-1004
        ' (stored as 20141004) comes back.
        ImportRecords({"FileNumber=14-1003", "PropertyCity=SUN CITY WEST"}, {"FileNumber=14-1004", "PropertyCity=SUN CITY"})
        OpenCriteria()
        PickCity("SUN CITY")
        Assert.Equal("20141004", SearchFinds())
    End Sub

    <Fact>
    Public Sub AnAmountBoundKeepsItsCents()
        OpenWithTwoRecords()
        ' 150000.5 clears the minimum 150000.25 only by its cents. A bound rounded up to 150001
        ' would drop the record.
        HelpDB.doQueryCmdMakeConnection("Update InputTable Set MortgageAmount = 150000.5 Where FileNumber = '20141002';")
        Forms.formCriteria.fldValueMin.Text = "150000.25"
        Assert.Equal("20141002", SearchFinds())
        TypeAndLeave(Forms.formCriteria.fldValueMin, "150000.25")
        ' Leaving the box shows whole dollars, $150,000. The search above ran before this
        ' formatting.
        Assert.Equal("$150,000", Forms.formCriteria.fldValueMin.Text)
    End Sub

    <Fact>
    Public Sub MistypedNumberBoxesSetNoFilter()
        OpenWithTwoRecords()
        Dim c = Forms.formCriteria
        ' A shifted digit key gets past the boxes' key filter: "15)" instead of "150".
        For Each box In {c.fldMinBldg, c.fldMinLot, c.fldValueMin, c.fldValueMax}
            TypeAndLeave(box, "15)")
            Assert.Equal("15)", box.Text)
        Next
        Assert.Equal("20141001,20141002", SearchFinds())
    End Sub

    <Fact>
    Public Sub SearchSavedUnderATypedNameIsLoadedBack()
        OpenWithTwoRecords()
        SaveTempeSearch()
        ' The saved-search list now shows the typed name, and its row stores TEMPE in Cities.
        Assert.Equal("Tempe only", Forms.formCriteria.fldSavedSearches.Text)
        Assert.Equal("TEMPE", SavedSearch("Cities", "Tempe only"))

        ' Clear Form drops the city pick, and choosing the saved name in the list selects TEMPE
        ' again.
        Forms.formCriteria.btnClearForm.PerformClick()
        Assert.Equal(0, Forms.formCriteria.fldCities.SelectedItems.Count)
        Forms.formCriteria.fldSavedSearches.SelectedItem = "Tempe only"
        Assert.Equal({"TEMPE"}, Forms.formCriteria.fldCities.SelectedItems.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub SavingAgainOverwritesOrAsksForANewName()
        OpenWithTwoRecords()
        SaveTempeSearch()
        Forms.formCriteria.btnPool.Checked = True
        ' Saving under an existing name asks first. Overwrite replaces the row in place, so
        ' Selections holds AH after Pool was ticked and the row count stays 1.
        AnswerNextDialog("Overwrite")
        Forms.formCriteria.btnAddSearch.PerformClick()
        Assert.Equal("AH", SavedSearch("Selections", "Tempe only"))
        Assert.Equal("1", SavedSearch("Count(*)", "Tempe only"))

        ' Two dialogs follow: the overwrite question, answered New Search, and then the name box,
        ' which TypeNextAnswer waits for through txtAnswer.
        AnswerNextDialog("New Search")
        TypeNextAnswer("Second")
        Forms.formCriteria.btnAddSearch.PerformClick()
        ' The default entry stays first, and the saved names follow in alphabetical order even
        ' though Second was added last.
        Assert.Equal({" --- None Selected ---", "Second", "Tempe only"}, Forms.formCriteria.fldSavedSearches.Items.Cast(Of String)())
        Assert.Equal("Second", Forms.formCriteria.fldSavedSearches.Text)
    End Sub

    <Fact>
    Public Sub DeleteRemovesAPickedSearchButNotTheDefault()
        OpenWithTwoRecords()
        SaveTempeSearch()
        ' Picking loads the search, which closes the connection before the delete.
        Forms.formCriteria.fldSavedSearches.SelectedItem = "Tempe only"
        AnswerNextDialog("Yes")
        Forms.formCriteria.btnDeleteSearch.PerformClick()
        Assert.Equal({" --- None Selected ---"}, Forms.formCriteria.fldSavedSearches.Items.Cast(Of String)())
        Assert.Equal("0", SavedSearch("Count(*)", "Tempe only"))

        ' With only the default entry left, a second Yes still leaves its row in SavedSearches.
        AnswerNextDialog("Yes")
        Forms.formCriteria.btnDeleteSearch.PerformClick()
        Assert.Equal("1", SavedSearch("Count(*)", " --- None Selected ---"))
    End Sub

    <Fact>
    Public Sub ClosingTheFormKeepsItsStateForTheNextVisit()
        OpenWithTwoRecords()
        SaveTempeSearch()
        Dim c = Forms.formCriteria
        ' Every control changed from here to the blanks below is checked again after reopening.
        c.fldCounties.Text = "PINAL"
        c.fldReports.SelectedIndex = 1
        Dim reportDate As String = c.fldReports.Text
        c.btnUseActionDate.Checked = True
        c.dtActionFrom.Value = Date.Today.AddDays(1)
        c.dtSaleTo.Value = Date.Today.AddDays(60)
        c.btnResidential.Checked = False
        c.btnSFR.Checked = True
        ' The blanked boxes check that an empty value comes back empty and is not refilled.
        c.fldValueMax.Text = ""
        c.fldMinBldg.Text = ""
        c.fldEquityPercent.Text = ""
        ' Closes the alert that a failed save of the form state would show.
        Dim alert As New Timer With {.Interval = 50}
        AddHandler alert.Tick, Sub() If Forms.CustomDialogBox.Visible Then Forms.CustomDialogBox.Close()
        alert.Start()
        c.Close()
        ' Stopped right after Close, so the timer cannot close a dialog raised by the steps that
        ' follow.
        alert.Stop()

        OpenCriteria()
        c = Forms.formCriteria
        Assert.Equal("", c.fldValueMax.Text)
        Assert.Equal("", c.fldMinBldg.Text)
        Assert.Equal("Tempe only", c.fldSavedSearches.Text)
        Assert.Equal("PINAL", c.fldCounties.Text)
        Assert.Equal(reportDate, c.fldReports.Text)
        Assert.True(c.btnUseActionDate.Checked)
        ' The From date picker comes back enabled together with the ticked Use Action Date box.
        Assert.True(c.dtActionFrom.Enabled)
        Assert.Equal(Date.Today.AddDays(1), c.dtActionFrom.Value.Date)
        Assert.Equal(Date.Today.AddDays(60), c.dtSaleTo.Value.Date)
        Assert.True(c.btnSFR.Checked)
        Assert.False(c.btnCondo.Checked)
    End Sub

    <Fact>
    Public Sub ClearButtonsUnsetEveryFlagAndShowTheCount()
        OpenWithTwoRecords()
        ' Both records are marked Interested but only 14-1002 is marked MailTo, which gives the
        ' counts 2 and 1 in the messages below.
        HelpDB.doQueryCmdMakeConnection("Update InputTable Set Interested = True;")
        HelpDB.doQueryCmdMakeConnection("Update InputTable Set MailTo = True Where FileNumber = '20141002';")

        Dim seen = AnswerNextDialog("Ok")
        Forms.formCriteria.btnClearInterested.PerformClick()
        Assert.Contains("Cleared 2 number of records marked as interested.", seen)
        Assert.Equal("0", GetScalarUsingConnection("Select Count(*) From InputTable Where Interested = True;"))
        ' Clearing Interested leaves the MailTo flags as they were.
        Assert.Equal("1", GetScalarUsingConnection("Select Count(*) From InputTable Where MailTo = True;"))

        seen = AnswerNextDialog("Ok")
        Forms.formCriteria.btnClearAllMailTo.PerformClick()
        Assert.Contains("Cleared 1 number of records marked to be mailed to.", seen)
        Assert.Equal("0", GetScalarUsingConnection("Select Count(*) From InputTable Where MailTo = True;"))
    End Sub

    <Fact>
    Public Sub ShowQueryShowsCopiesAndRefreshesTheCriteriaSql()
        ' btnShowQuery is expected to be visible with debugging mode on. Finally turns the setting
        ' off again even when an assert fails, because My.Settings outlives this test.
        Global.ObviZa.My.Settings.prefDebuggingMode = True
        Try
            OpenWithTwoRecords()
            Assert.True(Forms.formCriteria.btnShowQuery.Visible)
            PickCity("TEMPE")
            Forms.formCriteria.btnShowQuery.PerformClick()
            Dim shown As String = Forms.formShowQuery.fldText.Text
            Assert.Contains("(inputTable.PropertyCity = 'TEMPE')", shown)
            Forms.formShowQuery.btnCopyToClipboard.PerformClick()
            ' The clipboard must hold exactly the text the window shows.
            Assert.Equal(shown, Clipboard.GetText())

            PickCity("MESA")
            ' Refresh rebuilds the SQL from the criteria form's current picks, so MESA, picked
            ' after the window opened, now appears.
            Forms.formShowQuery.btnRefresh.PerformClick()
            Assert.Contains("(inputTable.PropertyCity = 'MESA')", Forms.formShowQuery.fldText.Text)
            Forms.formShowQuery.btnClose.PerformClick()
        Finally
            Global.ObviZa.My.Settings.prefDebuggingMode = False
        End Try
    End Sub

End Class
