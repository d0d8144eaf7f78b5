''' <summary>
''' The records the grid, record-view and look-up tests work on, imported the user's way, and the
''' path a user takes to the grid and the record view.
''' </summary>
Module GridRecords

    ''' <summary>
    ''' A fresh install holding one record per county: Maricopa "14-0123456" (stored as
    ''' 20140123456) with a sale time, Pinal 2014012345 with no deed date, Pima 20150040001 with two
    ''' parcels.
    ''' </summary>
    Sub InstallWithRecords()
        FreshInstall()
        ImportRecords({"FileNumber=14-0123456", "SaleTime=9:00 AM", "Parcel=123-45-678A", "MortgageFileNumber=061234567", "DeedFileNumber=20051234567", "DeedDate=05/06/2005", "TrustorLast=SMITH"},
                      {"County=PINAL", "FileNumber=2014012345", "Parcel=123456789", "MortgageFileNumber=2007054321", "TrustorLast=JONES"},
                      {"County=PIMA", "FileNumber=20150040001", "Parcel=987654321", "DeedFileNumber=20040123456", "DeedDate=07/08/2004", "TrustorLast=BROWN"})
        ' These Pima columns are set by SQL after import: the tax year, two parcels joined by a
        ' colon, and coordinates.
        HelpDB.doQueryCmdUsingConnection("Update InputTable Set [TaxYear] = '2015', [MultiParcels] = '987654321:98765432A', [Latitude] = 32.2226, [Longitude] = -110.9747 Where [County] = 'PIMA'")
    End Sub

    ''' <summary>Menu Criteria, then the criteria form's Show In Datagrid (or the given) button.</summary>
    Sub OpenFromCriteria(Optional ByVal singleRecord As Boolean = False)
        CriteriaTests.OpenCriteria()
        ' Clear Form drops any criteria left from an earlier visit, so all three records are
        ' found.
        Forms.formCriteria.btnClearForm.PerformClick()
        If singleRecord Then Forms.formCriteria.btnSingleRecView.PerformClick() Else Forms.formCriteria.btnDatagrid.PerformClick()
    End Sub

    ''' <summary>Criteria, Single Record View, then Next until the record shows.</summary>
    Sub OpenRecord(ByVal fileNumber As String)
        OpenFromCriteria(True)
        ' fileNumber must be among the records found, since the loop only ends when that record
        ' shows.
        Do While Forms.SingleRecView.fldFileNumber.Text <> fileNumber
            Forms.SingleRecView.BindingNavigatorMoveNextItem1.PerformClick()
        Loop
    End Sub

    ''' <summary>Raises a double-click on a grid cell; no column name is the row header.</summary>
    Sub DoubleClickCell(ByVal rowIndex As Integer, Optional ByVal columnName As String = "")
        Dim grid = Forms.formDataGrid.mydatagrid
        ' Column index -1 is the row-header column in DataGridView cell events.
        Dim col As Integer = If(columnName = "", -1, grid.Columns(columnName).Index)
        ' The click count of 2 in the inner MouseEventArgs marks the event as a double click.
        Dim args As New DataGridViewCellMouseEventArgs(col, rowIndex, 1, 1, New MouseEventArgs(MouseButtons.Left, 2, 1, 1, 0))
        grid.GetType().GetMethod("OnCellMouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(grid, {args})
    End Sub

    Function GridRowOf(ByVal column As String, ByVal value As String) As Integer
        ' First throws when no row holds the value. Cells are compared as text through CStr.
        Return Forms.formDataGrid.mydatagrid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells(column).Value) = value).Index
    End Function

    ''' <summary>Menu Home: closes (and so saves) the open views, as a user leaves them.</summary>
    Sub GoHome()
        Forms.MDIForm.mnuBtnMain.PerformClick()
        ' Disposed here: under Mono a navigator's text box left to the finalizer fails at unload,
        ' and the next test starts from a new criteria form.
        Forms.SingleRecView = Nothing
        Forms.formDataGrid = Nothing
        Forms.formCriteria = Nothing
    End Sub

    Function Stored(ByVal column As String, ByVal fileNumber As String) As Object
        mydb.InitOleDBConnection()
        ' A missing row gives Nothing, which the delete tests check with Assert.Null.
        Return HelpDB.GetScalarUsingConnection("Select [" & column & "] From InputTable Where [FileNumber] = '" & fileNumber & "'")
    End Function

End Module

Public Class GridTests

    ''' <summary>
    ''' Read anew on each use, since GoHome sets formDataGrid to Nothing and a later use gets a new
    ''' form.
    ''' </summary>
    Private ReadOnly Property Grid As DataGridView
        Get
            Return Forms.formDataGrid.mydatagrid
        End Get
    End Property

    <Fact>
    Public Sub SaveButtonStoresAnEditedCell()
        InstallWithRecords()
        OpenFromCriteria()
        ' All three imported records are listed.
        Assert.Equal(3, Grid.RowCount)
        Grid.CurrentCell = Grid.Rows(GridRowOf("FileNumber", "2014012345")).Cells("TrustorLast")
        Grid.CurrentCell.Value = "EDITED"
        Forms.formDataGrid.SaveToolStripButton1.PerformClick()
        Assert.Equal("EDITED", Stored("TrustorLast", "2014012345"))
        GoHome()
    End Sub

    <Fact>
    Public Sub ASaveTheDatabaseRefusesIsReported()
        InstallWithRecords()
        ' A second Pinal record, 2014012346, is put straight into the table so that a key clash
        ' can be made.
        HelpDB.doQueryCmdUsingConnection("Insert Into InputTable (County, FileNumber) Values ('PINAL', '2014012346')")
        OpenFromCriteria()
        ' The file number of another Pinal record: the key clashes.
        Grid.CurrentCell = Grid.Rows(GridRowOf("FileNumber", "2014012345")).Cells("FileNumber")
        Grid.CurrentCell.Value = "2014012346"
        Dim told = AnswerNextDialog("OK")
        Forms.formDataGrid.SaveToolStripButton1.PerformClick()
        ' A non-empty list shows that an error dialog appeared.
        Assert.NotEmpty(told)
        ' The original number is put back and saved, so the later menu Home does not meet the
        ' clashing edit.
        Grid.CurrentCell.Value = "2014012345"
        Forms.formDataGrid.SaveToolStripButton1.PerformClick()
        GoHome()
    End Sub

    <Fact>
    Public Sub AnUnreadableEntryInASortedGridKeepsItsRecordsValue()
        InstallWithRecords()
        OpenFromCriteria()
        ' Sorting descending moves the rows away from the table's order, so the save has to find
        ' the right record rather than rely on row position.
        Grid.Sort(Grid.Columns("FileNumber"), System.ComponentModel.ListSortDirection.Descending)
        Grid.CurrentCell = Grid.Rows(GridRowOf("FileNumber", "20140123456")).Cells("DeedDate")
        Grid.BeginEdit(True)
        Grid.EditingControl.Text = "not a date"
        Grid.EndEdit()
        Forms.formDataGrid.SaveToolStripButton1.PerformClick()
        ' The stored DeedDate must still be 05/06/2005 after "not a date" was typed and saved.
        Assert.Equal("1", GetScalarUsingConnection("Select Count(*) From InputTable Where [FileNumber] = '20140123456' And [DeedDate] = #05/06/2005#"))
        GoHome()
    End Sub

    <Fact>
    Public Sub RowHeaderDoubleClickOpensThatRecordAndClosingReturnsToTheGrid()
        InstallWithRecords()
        OpenFromCriteria()
        Dim header = Grid.GetRowDisplayRectangle(GridRowOf("FileNumber", "2014012345"), False)
        ' The point 5 pixels inside the row's left edge falls on the row header.
        Grid.GetType().GetMethod("OnMouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Grid, {New MouseEventArgs(MouseButtons.Left, 2, header.Left + 5, header.Top + 5, 0)})
        Assert.Equal("singlerecview", Forms.MDIForm.formLoadedInForm)
        Assert.Equal("2014012345", Forms.SingleRecView.fldFileNumber.Text)
        ' Closing the record view brings the grid back as the loaded form.
        Forms.SingleRecView.Close()
        Assert.Equal("formdatagrid", Forms.MDIForm.formLoadedInForm)
        GoHome()
    End Sub

    <Fact>
    Public Sub DeleteAsksFirstAndDeletesOnlyOnYes()
        InstallWithRecords()
        ' Confirmation is switched on, so each delete asks before it runs.
        Global.ObviZa.My.Settings.prefNoConfirmDelRec = False
        OpenFromCriteria()
        Grid.CurrentCell = Grid.Rows(GridRowOf("FileNumber", "2014012345")).Cells("FileNumber")
        Dim asked = AnswerNextDialog("No")
        Forms.formDataGrid.btnDelete.PerformClick()
        Assert.Contains("Are you sure you wish to delete that?", asked)
        ' Answering No keeps all three rows.
        Assert.Equal(3, Grid.RowCount)
        AnswerNextDialog("Yes")
        Forms.formDataGrid.btnDelete.PerformClick()
        ' The delete reaches InputTable once Save is clicked.
        Forms.formDataGrid.SaveToolStripButton1.PerformClick()
        Assert.Equal(2, Grid.RowCount)
        Assert.Null(Stored("FileNumber", "2014012345"))
        ' The Maricopa record is still stored after the Pinal one is deleted.
        Assert.Equal("SMITH", Stored("TrustorLast", "20140123456"))
        GoHome()
    End Sub

    <Fact>
    Public Sub RowPickedByItsHeaderIsTheOneTheKeyAndTheButtonDelete()
        InstallWithRecords()
        Global.ObviZa.My.Settings.prefNoConfirmDelRec = False
        OpenFromCriteria()
        ' The header click selects the Pima row, the one the Delete key is then sent to.
        ClickRowHeader("20150040001")
        Dim asked = AnswerNextDialog("No")
        Raise("OnKeyDown", New KeyEventArgs(Keys.Delete))
        Assert.Contains("Are you sure you wish to delete that?", asked)
        Assert.Equal(3, Grid.RowCount)
        AnswerNextDialog("Yes")
        ' Yes deletes Pima with the key, and the button then deletes Pinal, leaving only the
        ' Maricopa record.
        Raise("OnKeyDown", New KeyEventArgs(Keys.Delete))
        ClickRowHeader("2014012345")
        AnswerNextDialog("Yes")
        Forms.formDataGrid.btnDelete.PerformClick()
        Forms.formDataGrid.SaveToolStripButton1.PerformClick()
        Assert.Equal("SMITH", Stored("TrustorLast", "20140123456"))
        Assert.Equal("1", GetScalarUsingConnection("Select Count(*) From InputTable"))
        GoHome()
    End Sub

    <Fact>
    Public Sub SeveralRowsDeletedAtOnceLeaveTheDatabaseOnSave()
        InstallWithRecords()
        Global.ObviZa.My.Settings.prefNoConfirmDelRec = False
        OpenFromCriteria()
        ClickRowHeader("2014012345")
        ' A second row is selected next to the header-picked one, so a single Yes deletes both.
        Grid.Rows(GridRowOf("FileNumber", "20150040001")).Selected = True
        AnswerNextDialog("Yes")
        Raise("OnKeyDown", New KeyEventArgs(Keys.Delete))
        Forms.formDataGrid.SaveToolStripButton1.PerformClick()
        Assert.Equal(1, Grid.RowCount)
        Assert.Equal("1", GetScalarUsingConnection("Select Count(*) From InputTable"))
        Assert.Equal("SMITH", Stored("TrustorLast", "20140123456"))
        GoHome()
    End Sub

    ''' <summary>Down, up and click on the record's row header, as the mouse raises them.</summary>
    Private Sub ClickRowHeader(ByVal fileNumber As String)
        Dim header = Grid.GetRowDisplayRectangle(GridRowOf("FileNumber", fileNumber), False)
        ' Down, up and then click is the order a real mouse raises them, so handlers that track
        ' the pressed state see a normal click.
        For Each mouseEvent In {"OnMouseDown", "OnMouseUp", "OnMouseClick"}
            Raise(mouseEvent, New MouseEventArgs(MouseButtons.Left, 1, header.Left + 5, header.Top + 5, 0))
        Next
    End Sub

    Private Sub Raise(ByVal method As String, ByVal args As EventArgs)
        ' The On methods are protected, so they are raised through reflection.
        Grid.GetType().GetMethod(method, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Grid, {args})
    End Sub

    <Fact>
    Public Sub SetMailToShowsTheHiddenColumnAndFillsEveryRowWithTheAnswer()
        InstallWithRecords()
        ' Hidden fields are names separated by spaces, with a space at each end.
        Global.ObviZa.My.Settings.dataGridHiddenFields = " MailTo EstSalesEquity "
        OpenFromCriteria()
        ' getColumnIndex gives -1 for a column that is not shown.
        Assert.Equal(-1, Forms.formDataGrid.getColumnIndex("MailTo"))
        AnswerNextDialog("Cancel")
        Forms.formDataGrid.btnSetMailTo.PerformClick()
        ' Cancel leaves MailTo hidden.
        Assert.Equal(-1, Forms.formDataGrid.getColumnIndex("MailTo"))
        AnswerNextDialog("True")
        Forms.formDataGrid.btnSetMailTo.PerformClick()
        ' Answering True takes MailTo out of the hidden list, leaving " EstSalesEquity ".
        Assert.Equal(" EstSalesEquity ", Global.ObviZa.My.Settings.dataGridHiddenFields)
        GoHome()
        ' GoHome saves the grid, after which all three records have MailTo set.
        Assert.Equal("3", GetScalarUsingConnection("Select Count(*) From InputTable Where [MailTo] = True"))
    End Sub

    <Fact>
    Public Sub SetActionWritesTheChosenDateToEveryRow()
        InstallWithRecords()
        OpenFromCriteria()
        ' OK accepts the offered date, which the count below expects to be today.
        AnswerNextDialog("OK")
        Forms.formDataGrid.btnSetActionDate.PerformClick()
        GoHome()
        ' The date is written as an Access literal, #MM/dd/yyyy#.
        Assert.Equal("3", GetScalarUsingConnection("Select Count(*) From InputTable Where [ActionDate] = #" & Format(Date.Today, "MM/dd/yyyy") & "#"))
    End Sub

    <Fact>
    Public Sub HideColumnsStoresTheUncheckedOnesAndShowsTheRest()
        InstallWithRecords()
        Global.ObviZa.My.Settings.dataGridHiddenFields = " EstSalesEquity "
        OpenFromCriteria()
        ' The timer waits for the column chooser to show, unticks TrustorLast and clicks OK.
        Dim chooser As New Timer With {.Interval = 50}
        AddHandler chooser.Tick,
            Sub()
                If Not Forms.ChooseColumns.Visible Then Return
                chooser.Stop()
                Dim box = Forms.ChooseColumns.chkLstBoxColumns
                box.SetItemChecked(box.Items.IndexOf("TrustorLast"), False)
                Forms.ChooseColumns.btnOK.PerformClick()
            End Sub
        chooser.Start()
        Forms.formDataGrid.btnSelectColumn.PerformClick()
        Assert.Contains(" TrustorLast ", Global.ObviZa.My.Settings.dataGridHiddenFields)
        Assert.False(Grid.Columns.Contains("TrustorLast"))
        ' Columns left ticked, such as Parcel, stay in the grid.
        Assert.True(Grid.Columns.Contains("Parcel"))
        GoHome()
    End Sub

    <Fact>
    Public Sub HiddenColumnsStayHiddenWhenTheSettingsAreReadBack()
        InstallWithRecords()
        Global.ObviZa.My.Settings.dataGridHiddenFields = " Beneficiary Trustee "
        ' Save and then Reload make the form read the hidden list back from stored settings.
        Global.ObviZa.My.Settings.Save()
        Global.ObviZa.My.Settings.Reload()
        OpenFromCriteria()
        Assert.False(Grid.Columns.Contains("Beneficiary") OrElse Grid.Columns.Contains("Trustee"))
        ' myLoad fills the checklist without showing the dialog. Columns that are hidden come out
        ' unticked.
        Forms.ChooseColumns.myLoad()
        Dim box = Forms.ChooseColumns.chkLstBoxColumns
        Assert.False(box.GetItemChecked(box.Items.IndexOf("Beneficiary")) OrElse box.GetItemChecked(box.Items.IndexOf("Trustee")))
        GoHome()
    End Sub

End Class
