''' <summary>Advanced search (job 6): formCriteria's Other Searches button opens AdvancedSearch.</summary>
Public Class AdvancedSearchTests

    ''' <summary>
    ''' Shared setup for the tests below. The two records differ in parcel, subdivision, trustor,
    ''' owner, address and beneficiary, so each filter tells them apart. The advanced form is then
    ''' reached the user's way, through the criteria form's Other Searches button.
    ''' </summary>
    Private Shared Sub OpenAdvancedSearch()
        FreshInstall()
        ImportRecords({"FileNumber=14-3001", "Parcel=12345678", "Subdivision=DESERT HILLS", "TrustorLast=SMITH", "CurrentOwnerLast=JONES", "PropertyAddress=12 OAK ST", "Beneficiary=BIG BANK"},
                      {"FileNumber=14-3002", "Parcel=99900011", "Subdivision=OTHER", "TrustorLast=BROWN", "CurrentOwnerLast=WHITE", "PropertyAddress=9 ELM ST", "Beneficiary=SMALL BANK"})
        CriteriaTests.OpenCriteria()
        Forms.formCriteria.btnOtherSearches.PerformClick()
    End Sub

    <Fact>
    Public Sub OtherSearchesShowsTheMatchingRowsInGridAndRecordView()
        OpenAdvancedSearch()
        Assert.Equal("advancedsearch", Forms.MDIForm.formLoadedInForm)
        ' JON matches JONES and not WHITE, so only 14-3001 should come back. The assert reads that
        ' record in its stored form, 20143001.
        Forms.AdvancedSearch.fldOwnerLast.Text = "JON"
        Forms.AdvancedSearch.btnDatagrid.PerformClick()
        Assert.Equal("formdatagrid", Forms.MDIForm.formLoadedInForm)
        Assert.Equal("20143001", CriteriaTests.FoundFileNumbers())

        ' The grid is now the loaded form, so the advanced form is reached again through the
        ' criteria form before the second search.
        CriteriaTests.OpenCriteria()
        Forms.formCriteria.btnOtherSearches.PerformClick()
        Forms.AdvancedSearch.fldFileNum.Text = "20143002"
        Forms.AdvancedSearch.btnSingleRecView.PerformClick()
        Assert.Equal("singlerecview", Forms.MDIForm.formLoadedInForm)
        Assert.Equal("20143002", CriteriaTests.FoundFileNumbers())
        ' Menu Home closes the record view before the next test starts.
        Forms.MDIForm.mnuBtnMain.PerformClick()
    End Sub

    <Fact>
    Public Sub EachFieldFindsItsRecord()
        OpenAdvancedSearch()
        Dim a = Forms.AdvancedSearch
        Dim fields As New Dictionary(Of TextBox, String) From {
            {a.fldFileNum, "20143001"}, {a.fldSubdivisions, "DESERT"}, {a.fldTrustorLast, "SMI"},
            {a.fldOwnerLast, "JON"}, {a.fldPropAddress, "12 OAK"}, {a.fldBeneficiary, "BIG"}, {a.fldBook, "123"}}
        ' Each pass blanks every box, including fldMap, which is not a key of the dictionary. That
        ' leaves only the one field under test setting a filter.
        For Each field In fields
            For Each box In fields.Keys.Concat({a.fldMap})
                box.Text = ""
            Next
            field.Key.Text = field.Value
            ' Book 123 goes with map 45 to match parcel 12345678. The last test in this class
            ' shows that book 123 alone sets no parcel filter.
            If field.Key Is a.fldBook Then a.fldMap.Text = "45"
            ' The query is built and run directly rather than through a button. The box's name in
            ' the assert message shows which field failed.
            Assert.True(mydb.fillCriteriaTable(modAdvancedCriteria.queryBuild()), field.Key.Name)
            Assert.Equal("20143001", CriteriaTests.FoundFileNumbers())
        Next
    End Sub

    <Fact>
    Public Sub TypingASubdivisionEmptiesTheOtherBoxes()
        OpenAdvancedSearch()
        Forms.AdvancedSearch.fldOwnerLast.Text = "JON"
        Dim box = Forms.AdvancedSearch.fldSubdivisions
        ' OnKeyPress is protected, so reflection raises it as a typed D would. This runs the box's
        ' KeyPress handlers, which the test expects to blank fldOwnerLast.
        box.GetType().GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, {New KeyPressEventArgs("D"c)})
        Assert.Equal("", Forms.AdvancedSearch.fldOwnerLast.Text)
    End Sub

    <Fact>
    Public Sub EmptyOrHalfFilledFormRunsNoSearch()
        OpenAdvancedSearch()
        ' With every box empty, queryBuild returns the word CANCEL instead of a query.
        Assert.Equal("CANCEL", modAdvancedCriteria.queryBuild())
        ' A book without its map drops the parcel filter.
        Forms.AdvancedSearch.fldBook.Text = "123"
        Assert.Equal("CANCEL", modAdvancedCriteria.queryBuild())

        Forms.AdvancedSearch.fldBook.Text = ""
        Forms.AdvancedSearch.fldOwnerLast.Text = "NOBODY"
        ' The returned collection holds the texts of the dialogs answered with OK, and it is
        ' checked after the click.
        Dim seen = AnswerNextDialog("OK")
        Forms.AdvancedSearch.btnDatagrid.PerformClick()
        Assert.Contains(seen, Function(t) t.Contains("did not return any records"))
        ' A search that finds nothing keeps the advanced form loaded rather than opening the grid.
        Assert.Equal("advancedsearch", Forms.MDIForm.formLoadedInForm)

        ' A click on the emptied form runs nothing and leaves it as it was: closing it shows the
        ' splash screen again.
        Forms.AdvancedSearch.fldOwnerLast.Text = ""
        Forms.AdvancedSearch.btnDatagrid.PerformClick()
        ' A Default cursor after each click is the test's sign that neither button left a search
        ' running.
        Assert.Equal(Cursors.Default, Forms.AdvancedSearch.Cursor)
        Forms.AdvancedSearch.btnSingleRecView.PerformClick()
        Assert.Equal(Cursors.Default, Forms.AdvancedSearch.Cursor)
        Forms.AdvancedSearch.Close()
        Assert.Equal("splashscreen", Forms.MDIForm.formLoadedInForm)
    End Sub

End Class
