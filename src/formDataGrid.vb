' Shows the rows picked by the criteria query in an editable grid, writes edits back to the
' database, and sends the user on to the criteria, print and single-record forms or to web
' lookups. bindTable drives loading: it builds a column list from InputTable's fields, leaving out
' the user's hidden fields and the fixed hidden ones, and puts that list into the criteria query.
' It then fills dtResults through a new OleDbDataAdapter and binds the table through
' bindingSource1 to both the grid and the navigator. Edits, deletes and bulk fills change
' dtResults through that binding, and SaveToDB pushes them back through the adapter's generated
' commands after each validated cell, on the save button and when the form closes. Several
' handlers check for the Mono runtime so that its grid behaves as it does on Windows.
Imports System.Data.OleDb
Public Class formDataGrid
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These fields are never shown, whatever the user's setting. Each name has a space on both
    ''' sides, so an InStr search for " name " matches whole names only; for example, " Code " is
    ''' not found in " PCode ".
    ''' </summary>
    Public Const gHiddenFields As String = " PCode Latitude Longitude EstSalesEquity "
    Public gIsLoaded As Boolean = False

    Dim boolFirstTime As Boolean = True
    Dim bindingSource1 As New BindingSource()
    Dim dbAdapter As New OleDbDataAdapter
    Dim dtResults As New DataTable
    Dim myConnection As New OleDbConnection(mydb.gMyConnectionString)
    Dim myCB As New OleDbCommandBuilder
    Dim myTableStyle As New DataGridTableStyle

    Public myTableName As String
    Public myQueryStr As String
    ''' <summary>
    ''' These hold the cell value that the last shift-click read in the Interested and MailTo
    ''' columns before it filled the range.
    ''' </summary>
    Dim gLastDataGridCellValue, gLastMailToCellValue As Object
    Dim needsReloadedFlag As Boolean
    Public gAllColumns() As String
    Public gInvisColumns As String    'concatenated list of hidden field names (words set off in begining & end by a space char)
    Private sortBox As New ListBox
    ''' <summary>
    ''' This is set on every CellContentClick, with or without the shift key, so a later shift-click
    ''' fills from the last clicked row.
    ''' </summary>
    Private lastAnchorRow As Long   'last selected row anchor # for rectangular selects

    Public Sub New()
        InitializeComponent()
        MDIForm.MakeFormFit(Me)
        ' The grid stays hidden until the Load handler shows it.
        mydatagrid.Visible = False
        ' Mono's grid removes the selected rows on the Delete key even when the KeyDown handler
        ' has handled it, so there the grid's own removal is off and only the handler deletes.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then mydatagrid.AllowUserToDeleteRows = False
    End Sub

    Public Sub FormDatagrid_FormLoad(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Me.Cursor = Cursors.WaitCursor
        MDIForm.ResetMenus(MenuSet.DataGridView, True)
        gIsLoaded = True
        mydatagrid.Visible = True
    End Sub
    Private Sub FormDatagrid_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        Me.Cursor = Cursors.WaitCursor
        ' Pending edits are saved before the adapter, table and binding are disposed below, since
        ' SaveToDB needs them.
        SaveToDB()
        MDIForm.RemoveForm_FormsLoaded(Me.Name)

        sortBox.Dispose()
        bindingSource1.Dispose()
        myTableStyle.Dispose()
        dbAdapter.Dispose()
        dtResults = Nothing
        myConnection.Dispose()
        myCB.Dispose()

        needsReloadedFlag = True
        gIsLoaded = False

        'If datagrid is closing and switching to MainMenu, then bring up Search Criteria
        If Not MDIForm.flagMainMenuNav AndAlso Not MDIForm.flagClosingForms Then
            MDIForm.OpenNewForm(formCriteria)
            formCriteria.myLoad()
        End If
        Me.Cursor = Cursors.Default
    End Sub

    Public Sub myLoad(Optional ByVal startOnRecNum As String = "", Optional ByVal onCounty As String = "")
        Me.Cursor = Cursors.WaitCursor

        mydb.InitOleDBConnection()
        gAllColumns = HelpDB.getFieldsInTable("InputTable", "FileNumber")
        ' Once bindTable has rebuilt the grid, the binding position found here is used directly as
        ' the grid row index.
        bindTable()

        If startOnRecNum <> "" Then
            Dim bindPos As Integer = bindingSource1.Find("FileNumber", startOnRecNum)
            ' When no row has the given FileNumber, Find returns -1 and the selection is left
            ' unchanged.
            If bindPos > -1 Then
                mydatagrid.ClearSelection()
                bindingSource1.Position = bindPos
                mydatagrid.Rows(bindPos).Selected = True
            End If
        End If

        Me.Cursor = Cursors.Default
    End Sub


    Sub Form2_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Me.ParentForm Is Nothing Then Exit Sub
        If sender.name = "MDIForm" Then
        End If
    End Sub

    Sub ResizeMyForm()
        If Me.WindowState <> FormWindowState.Minimized Then
            Me.WindowState = FormWindowState.Maximized
            Me.Location = New System.Drawing.Point(0, 0)
            Me.Width = MDIForm.SplitContainer1.Panel2.Width
            Me.Height = MDIForm.SplitContainer1.Panel2.Height
        End If
    End Sub

    Private Sub myDataGrid_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles mydatagrid.KeyDown
        ' The prompt appears only when the current row is itself selected, so Delete pressed while
        ' editing a single cell is ignored.
        If e.KeyCode = Keys.Delete AndAlso mydatagrid.CurrentRow IsNot Nothing AndAlso mydatagrid.CurrentRow.Selected Then
            CustomDialogBox.InitMyBox("Prompt", "Are you sure you wish to delete that?", "Cancel", "No", "Yes", 0, 1, False)
            CustomDialogBox.ShowDialog()
            If CustomDialogBox.DialogResult = Windows.Forms.DialogResult.Yes Then
                PerformDelete()
            Else
                e.SuppressKeyPress = True
                e.Handled = True
            End If
        End If
    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        If My.Settings.prefNoConfirmDelRec = False Then
            CustomDialogBox.InitMyBox("Prompt", "Are you sure you wish to delete that?", "Cancel", "No", "Yes", 0, 1, True)
            CustomDialogBox.ShowDialog()
            If CustomDialogBox.DialogResult = Windows.Forms.DialogResult.Yes Then
                ' A ticked "don't ask" box is kept in the settings, and later clicks go straight
                ' to PerformDelete.
                If CustomDialogBox.DontAskChecked Then
                    My.Settings.prefNoConfirmDelRec = True
                    My.Settings.Save()
                End If
                PerformDelete()
            End If
        Else
            PerformDelete()
        End If
    End Sub

    Private Sub PerformDelete()
        ' The removals go through the binding to dtResults, and the next SaveToDB writes them as
        ' deletes.
        If mydatagrid.SelectedRows.Count > 1 Then
            For Each row As DataGridViewRow In mydatagrid.SelectedRows
                ' Mono's grid removes only its own row, where Windows' also removes the row's item
                ' from the data source, so there the item is removed from the binding instead.
                If Type.GetType("Mono.Runtime") IsNot Nothing Then bindingSource1.Remove(row.DataBoundItem) Else mydatagrid.Rows.Remove(row)
            Next
        Else
            ' With one row or none selected, only the binding's current item is removed.
            bindingSource1.RemoveCurrent()
        End If
    End Sub

    Private Sub SelectNone(ByVal sender As System.Object, ByVal e As System.EventArgs)
        For i As Integer = 0 To mydatagrid.RowCount - 1
            mydatagrid.Rows(i).Cells(0).Value = True
        Next
        mydatagrid.Rows(0).Cells(0).Value = True
    End Sub

    Private Sub SelectAll(ByVal sender As System.Object, ByVal e As System.EventArgs)
        For i As Integer = 0 To mydatagrid.RowCount - 1
            mydatagrid.Rows(i).Cells(0).Value = False
        Next
        mydatagrid.Rows(0).Cells(0).Value = False
    End Sub

    Private Sub fillSelected(ByVal loRow As Integer, ByVal hiRow As Integer, ByVal colIndex As Integer, ByVal newValue As Object)
        ' Both ends are inclusive, and loRow must not exceed hiRow or no row changes. For example,
        ' (2, 5) sets rows 2, 3, 4 and 5.
        For i As Long = loRow To hiRow
            mydatagrid.Rows(CInt(i)).Cells(colIndex).Value = newValue
        Next
    End Sub

    Private Sub btnPrev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Cursor = Cursors.WaitCursor
        Me.Close()
        If MDIForm.isFormLoaded("singlerecview") Then
            SingleRecView.Close()
        End If
        MDIForm.OpenNewForm(formCriteria)
        formCriteria.myLoad()
        Me.Cursor = Cursors.Default
    End Sub

    Public Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Cursor = Cursors.WaitCursor
        Me.Close()
        If MDIForm.isFormLoaded("singlerecview") Then
            SingleRecView.Close()
        End If
        MDIForm.OpenNewForm(formPrint)
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub SaveToolStripButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveToolStripButton1.Click
        SaveToDB()
    End Sub

    Public Sub btnSRV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Cursor = Cursors.WaitCursor
        ' The record keys are read before Close, because FormClosed saves and disposes the
        ' binding.
        Dim i As Integer = bindingSource1.Position
        Dim strFileNum As String = ""
        Dim strCounty As String = ""
        If i > -1 Then
            strFileNum = mydatagrid.Rows(i).Cells("FileNumber").Value
            strCounty = UCase(nz(mydatagrid.Rows(i).Cells("County").Value))
        End If
        Me.Close()
        If MDIForm.isFormLoaded("singlerecview") Then
            SingleRecView.Show()
        Else
            MDIForm.OpenNewForm(SingleRecView)
        End If

        SingleRecView.gStartFileNum = strFileNum
        SingleRecView.gStartCounty = strCounty
        SingleRecView.myLoad(True)

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub btnSelectColumn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectColumn.Click
        ChooseColumns.myLoad()
        ChooseColumns.ShowDialog()
        If ChooseColumns.DialogResult = Windows.Forms.DialogResult.OK Then
            bindTable()
        End If
    End Sub

    Private Sub btnSetMailTo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetMailTo.Click
        Dim i As Integer
        Dim res As DialogResult
        With CustomDialogBox
            ' The button labels map to Cancel, No and Yes. "False" returns No and "True" returns
            ' Yes, which the branches below turn into the value that is filled.
            .InitMyBox("Set Mail-To..", "Would you like to set the Mail-To option for these records to be True or False?" & vbNewLine & "(True would be to be mailed to..)", "Cancel", "False", "True", 0, 1, False)
            res = .ShowDialog()
            If res = Windows.Forms.DialogResult.Cancel Then
                Exit Sub
            End If
        End With

        i = getColumnIndex("MAILTO")

        ' If MailTo is not showing, it is removed from the user's hidden list and the grid is
        ' rebound, so the column exists before it is filled. If it is still missing, nothing is
        ' filled.
        If i = -1 Then
            My.Settings.dataGridHiddenFields = Replace(My.Settings.dataGridHiddenFields, " MailTo ", " ")
            My.Settings.Save()
            bindTable()
            i = getColumnIndex("MAILTO")
            If i = -1 Then Exit Sub
        End If

        If res = Windows.Forms.DialogResult.No Then
            ' Every row in the grid is set, not only the selected rows.
            fillSelected(0, mydatagrid.RowCount - 1, i, False)
        ElseIf res = Windows.Forms.DialogResult.Yes Then
            fillSelected(0, mydatagrid.RowCount - 1, i, True)
        End If

    End Sub

    Private Sub btnSetActionDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSetActionDate.Click
        Dim i As Integer
        Dim res As DialogResult = formSetAction.ShowDialog
        If res <> Windows.Forms.DialogResult.OK Then
            Exit Sub
        End If

        i = getColumnIndex("ACTIONDATE")

        ' ActionDate is always unhidden and the grid rebound before every row is filled with
        ' gActionDate.
        My.Settings.dataGridHiddenFields = Replace(My.Settings.dataGridHiddenFields, " ActionDate ", " ")
        My.Settings.Save()
        bindTable()
        i = getColumnIndex("ACTIONDATE")
        If i = -1 Then Exit Sub
        fillSelected(0, mydatagrid.RowCount - 1, i, gActionDate)
    End Sub

    Public Sub SaveToDB()
        ' EndEdit commits the cell being edited into dtResults, so Update sees it.
        bindingSource1.EndEdit()

        ' Tell the DataAdapter to update the database from the DataTable.
        Try
            dbAdapter.Update(dtResults)
            ' A row that fails keeps its RowError (ContinueUpdateOnError), and the user is told of it
            ' as of an exception from Update.
            If dtResults.HasErrors Then MsgBox("Unable to save changes!" & vbCrLf & dtResults.GetErrors()(0).RowError)
        Catch ex As Exception
            MsgBox("Unable to save changes!" & vbCrLf & ex.Message)
        End Try

    End Sub

    Public Sub bindTable()
        ' The order matters. The old source is detached, the table is rebuilt, and then the grid
        ' is bound. Formats come last because the columns exist only after binding.
        dodatagridinit()

        JustBindData()
        BindingNavigator1.BindingSource = bindingSource1
        mydatagrid.DataSource = bindingSource1
        setupTableStyle()
    End Sub

    Public Sub JustBindData()
        'Can reasonably change shown columns with a change in visible columns here...
        gInvisColumns = My.Settings.dataGridHiddenFields
        ' Every "*" in the criteria query is replaced with the bracketed column list, so the query
        ' returns only the visible columns.
        Dim equery As String = Replace(mydb.gQryStrCriteria, "*", getFieldsList_datagrid)
        mydatagrid.DataBindings.Clear()
        mydatagrid.DataSource = Nothing
        mydatagrid.Columns.Clear()
        ' Each call builds a new adapter from the connection string. The command builder then
        ' generates the update, insert and delete commands from this select.
        dbAdapter = New OleDbDataAdapter(equery, mydb.gMyConnectionString)
        dbAdapter.ContinueUpdateOnError = True
        myCB = New OleDbCommandBuilder(dbAdapter)
        ' Square-bracket quoting keeps field names with spaces or reserved words valid in the
        ' generated commands.
        myCB.QuotePrefix = "["
        myCB.QuoteSuffix = "]"
        dtResults = New DataTable
        dtResults.Clear()
        dbAdapter.Fill(dtResults)
        ' Setting the binding's source carries the new table to the grid and navigator already
        ' bound to bindingSource1.
        bindingSource1.DataSource = dtResults

    End Sub

    Private Sub mydatagrid_CellContentClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles mydatagrid.CellContentClick
        Dim curRowIndex, curColIndex, interestedColIndex, mailtoColIndex As Integer
        curRowIndex = e.RowIndex
        curColIndex = e.ColumnIndex

        If curRowIndex < 0 Or curRowIndex > mydatagrid.Rows.Count Then

        Else
            ' A shift-click on an Interested or MailTo checkbox sets every row between the last
            ' clicked row and this one to the opposite of the clicked cell's value. For example,
            ' with the anchor at row 2, a shift-click on row 5 whose cell holds True sets rows 2
            ' to 5 to False.
            If My.Computer.Keyboard.ShiftKeyDown Then
                interestedColIndex = getColumnIndex("INTERESTED")
                mailtoColIndex = getColumnIndex("MAILTO")

                If curColIndex = interestedColIndex Then
                    Dim newValue As Boolean = Not mydatagrid.Rows(curRowIndex).Cells(interestedColIndex).Value
                    If curRowIndex > -1 And curColIndex > -1 Then gLastDataGridCellValue = mydatagrid.Rows(curRowIndex).Cells(curColIndex).Value
                    ' fillSelected needs the lower row first, so the anchor and the clicked row
                    ' are put in order here.
                    If curRowIndex > lastAnchorRow Then
                        fillSelected(CInt(lastAnchorRow), curRowIndex, curColIndex, newValue)
                    Else
                        fillSelected(curRowIndex, CInt(lastAnchorRow), curColIndex, newValue)
                    End If
                ElseIf curColIndex = mailtoColIndex Then
                    Dim newValue As Boolean = Not mydatagrid.Rows(curRowIndex).Cells(mailtoColIndex).Value
                    If curRowIndex > -1 And curColIndex > -1 Then gLastMailToCellValue = mydatagrid.Rows(curRowIndex).Cells(curColIndex).Value
                    If curRowIndex > lastAnchorRow Then
                        fillSelected(CInt(lastAnchorRow), curRowIndex, curColIndex, newValue)
                    Else
                        fillSelected(curRowIndex, CInt(lastAnchorRow), curColIndex, newValue)
                    End If
                End If

            End If
        End If
        ' The anchor moves to every clicked row, including header clicks, where the row index is
        ' -1.
        lastAnchorRow = curRowIndex

    End Sub

    ''' <summary>
    ''' Mono's grid selects a row on a row-header click but, unlike Windows, leaves the current row
    ''' where it was; there the clicked row is made current too, keeping the rows selected.
    ''' </summary>
    Private Sub mydatagrid_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles mydatagrid.MouseClick
        Dim hit As DataGridView.HitTestInfo = mydatagrid.HitTest(e.X, e.Y)
        If hit.Type = DataGridViewHitTestType.RowHeader And Type.GetType("Mono.Runtime") IsNot Nothing Then
            ' picked holds the rows selected before the current cell moves, and the loop below
            ' marks each of them selected again.
            Dim picked As DataGridViewSelectedRowCollection = mydatagrid.SelectedRows
            mydatagrid.CurrentCell = mydatagrid.Rows(hit.RowIndex).Cells(mydatagrid.CurrentCell.ColumnIndex)
            For Each row As DataGridViewRow In picked
                row.Selected = True
            Next
        End If
    End Sub

    ''' <summary>
    ''' Mono's grid raises no cell double-click on a row header, so there the row header's
    ''' double-click is handed to the handler below as Windows raises it.
    ''' </summary>
    Private Sub mydatagrid_MouseDoubleClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles mydatagrid.MouseDoubleClick
        Dim hit As DataGridView.HitTestInfo = mydatagrid.HitTest(e.X, e.Y)
        If hit.Type = DataGridViewHitTestType.RowHeader And Type.GetType("Mono.Runtime") IsNot Nothing Then
            ' A column index of -1 makes the event look like a row-header double-click, so the
            ' handler takes its branch that opens the record view.
            mydatagrid_CellDoubleMouseClick(sender, New DataGridViewCellMouseEventArgs(-1, hit.RowIndex, e.X, e.Y, e))
        End If
    End Sub

    Private Sub mydatagrid_CellDoubleMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles mydatagrid.CellMouseDoubleClick
        Dim cellContents As String, colName As String, recCounty As String, recFileNum As String, recParcel As String
        Dim taxYear As Object, webYear As String

        ' A row-header double-click opens the single-record view on that row's FileNumber and
        ' County. It does so only when both values are filled in.
        If e.ColumnIndex = -1 And e.RowIndex > -1 Then
            recFileNum = mydatagrid.Rows(e.RowIndex).Cells("FileNumber").Value
            recCounty = UCase(nz(mydatagrid.Rows(e.RowIndex).Cells("County").Value))
            If recFileNum <> "" And recCounty <> "" Then
                ' This flag stops FormClosed from opening the criteria form during this switch,
                ' and it is cleared once the record view has loaded.
                MDIForm.flagMainMenuNav = True
                Me.Close()
                MDIForm.OpenNewForm(SingleRecView)
                SingleRecView.flagCameFromDGDblClick = True
                SingleRecView.gStartCounty = recCounty
                SingleRecView.gStartFileNum = recFileNum
                SingleRecView.myLoad(True)
                MDIForm.flagMainMenuNav = False
                Exit Sub
            End If
        End If

        If e.RowIndex < 0 Or e.ColumnIndex < 0 Then
            Exit Sub
        End If
        cellContents = nz(mydatagrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Value)

        colName = mydatagrid.Columns(e.ColumnIndex).Name

        recCounty = UCase(nz(mydatagrid.Rows(e.RowIndex).Cells("County").Value))
        My.Application.DoEvents()

        recFileNum = ""
        recParcel = ""
        ' Only the file-number columns and Parcel give a lookup key. A double-click in any other
        ' column leaves both keys empty and opens nothing.
        Select Case colName
            Case "FileNumber" : recFileNum = nz(mydatagrid.Rows(e.RowIndex).Cells("FileNumber").Value)
            Case "Parcel" : recParcel = nz(mydatagrid.Rows(e.RowIndex).Cells("Parcel").Value)
            Case "MortgageFileNumber" : recFileNum = nz(mydatagrid.Rows(e.RowIndex).Cells("MortgageFileNumber").Value)
            Case "DeedFileNumber" : recFileNum = nz(mydatagrid.Rows(e.RowIndex).Cells("DeedFileNumber").Value)
            Case "CancelFileNumber" : recFileNum = nz(mydatagrid.Rows(e.RowIndex).Cells("CancelFileNumber").Value)
        End Select

        ' Set webYear to the current or next year depending on the month & county to open url with
        webYear = ""
        If recCounty = "PIMA" Then
            taxYear = getDTValue_ByKeys("TaxYear", recParcel, recCounty)
            ' Months 1 to 6 give the current year and months 7 to 12 give the next year. When a
            ' TaxYear value is found, it is passed through nz with this year.
            webYear = IIf(Month(Now) <= 6, Year(Now), Year(Now) + 1)
            webYear = nz(taxYear, webYear)
        End If

        ' The grid is disabled while a web page is being opened, so clicks made in the meantime do
        ' not reach it.
        mydatagrid.Enabled = False
        If recFileNum <> "" And colName <> "Parcel" Then
            ChooseWeb.OpenRecorder(recCounty, recFileNum, webYear)
        ElseIf recParcel <> "" And colName = "Parcel" Then
            ChooseWeb.OpenAssessor(recCounty, recParcel, webYear)
        End If
        mydatagrid.Enabled = True

        Try   'need this in case focus is already away from form and we can't get focus back
            mydatagrid.ClearSelection()
            mydatagrid.Rows(e.RowIndex).Cells(e.ColumnIndex).Selected = True
        Catch ex As Exception
        End Try

    End Sub

    Private Sub CellValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles mydatagrid.CellValidated
        ' Each cell edit is written to the database as soon as the cell passes validation.
        SaveToDB()
    End Sub

    Private Sub mydatagrid_DataError(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewDataErrorEventArgs) Handles mydatagrid.DataError

        Dim iColumn As Integer = e.ColumnIndex
        Dim iRow As Integer = e.RowIndex
        ' The value is read from the record the grid row shows, as sorting the grid reorders its
        ' rows but not dtResults'. Its columns keep dtResults' order.
        Dim oldMyValue As Object = getDTValue(iRow, iColumn)
        ' Reset Cell Value and rebind to data source.
        mydatagrid.Rows(iRow).Cells(iColumn).Value = oldMyValue

        ' Cancel throw exception
        e.ThrowException = False
    End Sub

    Private Function getFieldsList_datagrid() As String
        Dim AllFields As String = ""
        For Each sCol As String In gAllColumns
            ' A field is left out if it appears, padded with spaces, in either the user's hidden
            ' list or gHiddenFields. For example, with the fields FileNumber, County and PCode and
            ' " County " hidden, the result is "[FileNumber]".
            If InStr(gInvisColumns, " " & sCol & " ") = 0 AndAlso InStr(gHiddenFields, " " & sCol & " ") = 0 Then
                sCol = "[" & sCol & "]"
                AllFields = IIf(Len(AllFields) > 0, AllFields & ", " & sCol, sCol)
            End If
        Next
        If AllFields = "" Then 'should not happen, but just in case...
            Return "[FileNumber]"
        End If
        Return AllFields
    End Function

    Private Sub dodatagridinit()
        ' Errors from resetting the grid are ignored, so rebinding goes ahead anyway.
        On Error Resume Next
        Me.mydatagrid.DataSource = Nothing
        Me.mydatagrid.ColumnHeadersVisible = True
        Me.mydatagrid.AllowDrop = False
    End Sub

    Private Sub setupTableStyle()
        With Me.mydatagrid
            ' "C" shows money columns as currency and "t" shows SaleTime as a short time. Each
            ' format is applied only if the column is currently shown.
            If .Columns.Contains("MortgageAmount") Then .Columns("MortgageAmount").DefaultCellStyle.Format = "C"
            If .Columns.Contains("DeedSalePrice") Then .Columns("DeedSalePrice").DefaultCellStyle.Format = "C"
            If .Columns.Contains("AssessorFCV") Then .Columns("AssessorFCV").DefaultCellStyle.Format = "C"
            If .Columns.Contains("CompValue") Then .Columns("CompValue").DefaultCellStyle.Format = "C"
            If .Columns.Contains("EstEquity") Then .Columns("EstEquity").DefaultCellStyle.Format = "C"
            If .Columns.Contains("EstSalesEquity") Then .Columns("EstSalesEquity").DefaultCellStyle.Format = "C"
            If .Columns.Contains("SaleTime") Then .Columns("SaleTime").DefaultCellStyle.Format = "t"
            If .Columns.Contains("Comments") Then .Columns("Comments").DefaultCellStyle.WrapMode = DataGridViewTriState.True
        End With
    End Sub

    Public Function getColumnIndex(ByVal ColName As String) As Integer
        Dim s As String

        ' Header text is compared without regard to case, so "MAILTO" matches a header of
        ' "MailTo". The result is -1 when no column matches.
        ColName = UCase(ColName)
        For i As Integer = 0 To mydatagrid.Columns.Count - 1
            s = UCase(mydatagrid.Columns(i).HeaderText)
            If s = ColName Then
                Return i
            End If
        Next
        Return -1
    End Function

    Private Function getDTValue(ByVal rowI As Integer, ByVal colI As Integer) As Object
        ' DataBoundItem maps a grid row to its DataRowView. colI is then used as a column index in
        ' dtResults.
        Return (CType(mydatagrid.Rows(rowI).DataBoundItem, DataRowView).Row(colI))
    End Function

    Private Function getDTValue_ByKeys(ByVal colName As String, ByVal parcel As String, ByVal county As String) As Object
        ' If any key is empty, no search is made. A double-click outside the Parcel column leaves
        ' parcel empty, so this returns Nothing there.
        If colName = "" Or parcel = "" Or county = "" Then Return Nothing
        Dim results() As DataRow
        Try
            ' Single quotes are doubled so that a value such as O'X stays inside its filter
            ' literal as 'O''X'.
            results = dtResults.Select("[Parcel]='" & Replace(parcel, "'", "''") & "' And [County]='" & Replace(county, "'", "''") & "'")
            ' If nothing matches, results(0) throws, and the Catch turns that, or an unknown
            ' column name, into Nothing.
            getDTValue_ByKeys = results(0)(colName)
        Catch
            getDTValue_ByKeys = Nothing
            Exit Function
        Finally
            results = Nothing
        End Try
    End Function

End Class
