''' <summary>
''' A dialog for choosing which data grid columns are shown and which are hidden. myLoad fills a
''' checked list with the names in formDataGrid.gAllColumns, sorted through a hidden ListBox, and
''' checks each name not listed in formDataGrid.gInvisColumns. Both buttons close the form, and the
''' FormClosed handler persists only on OK: it rebuilds space-delimited visible and hidden strings
''' from the check states and saves the hidden one to My.Settings.dataGridHiddenFields. FileNumber,
''' County and Parcel never go into the saved hidden list. The Load handler is empty, so myLoad must
''' be called before the form is shown.
''' </summary>
Public Class ChooseColumns
    ''' <summary>
    ''' Space-delimited name lists, rebuilt by fillColumnsVisInfoFromCBOX when the form closes with
    ''' OK.
    ''' </summary>
    Private gColumnsVisible As String
    Private gColumnsInvisible As String
    ''' <summary>
    ''' Never shown; used only for its Sorted ordering of column names.
    ''' </summary>
    Private sortBox As New ListBox

    Private Sub ChooseColumns_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
    End Sub
    Sub myLoad()
        ' CheckOnClick lets a single click toggle an item instead of first selecting it.
        chkLstBoxColumns.ThreeDCheckBoxes = True
        chkLstBoxColumns.CheckOnClick = True
        fillColumns()
    End Sub

    ''' <summary>
    ''' Runs after both OK and Cancel, so DialogResult decides whether anything is saved.
    ''' </summary>
    Private Sub chooseColumns_Unload(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        If (Me.DialogResult = Windows.Forms.DialogResult.OK) Then
            fillColumnsVisInfoFromCBOX()
            My.Settings.dataGridHiddenFields = Me.gColumnsInvisible
            My.Settings.Save()
        End If
    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnSelectAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectAll.Click
        Dim i As Integer
        For i = 0 To chkLstBoxColumns.Items.Count - 1
            chkLstBoxColumns.SetItemChecked(i, True)
        Next
    End Sub

    Private Sub btnSelectNone_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelectNone.Click
        Dim i As Integer
        For i = 0 To chkLstBoxColumns.Items.Count - 1
            ' Padding with spaces makes only whole names match, so County stays checked but a name
            ' like CountyCode would be unchecked.
            If (InStr(" FileNumber County Parcel ", " " & chkLstBoxColumns.Items(i) & " ") = 0) Then
                chkLstBoxColumns.SetItemChecked(i, False)
            Else
                chkLstBoxColumns.SetItemChecked(i, True)
            End If

        Next

    End Sub
    Private Sub chkLstBoxColumns_ItemCheck(ByVal sender As Object, ByVal e As System.Windows.Forms.ItemCheckEventArgs) Handles chkLstBoxColumns.ItemCheck

        Dim tempString As String
        tempString = chkLstBoxColumns.Items(e.Index)

        If (MDIForm.debugFlag) Then

        End If

    End Sub
    Private Sub itemSelectedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkLstBoxColumns.SelectedValueChanged
        If (MDIForm.debugFlag) Then

        End If
    End Sub
    Private Sub fillColumns()
        Dim tempString As String
        Dim boolVal As Boolean

        sortColumns()

        With chkLstBoxColumns
            .Items.Clear()
            For Each tempString In sortBox.Items
                ' The name is padded with spaces so it matches only a whole space-delimited entry,
                ' not part of a longer name.
                boolVal = IIf((InStr(formDataGrid.gInvisColumns, " " & tempString & " ") > 0), False, True)
                .Items.Add(tempString, boolVal)
            Next
        End With
    End Sub
    Private Sub sortColumns()
        Dim unlistedColumns As String = " PCode Latitude Longitude EstSalesEquity "
        Dim tempString As String

        With Me.sortBox
            ' The list is built once per form instance. The four names in unlistedColumns are
            ' left out, so they never appear in the saved hidden list.
            If (sortBox.Items.Count = 0) Then
                .Visible = False
                .Sorted = True
                For Each tempString In formDataGrid.gAllColumns
                    If (InStr(unlistedColumns, " " & tempString & " ") = 0) Then
                        sortBox.Items.Add(tempString)

                    End If
                Next
            End If
        End With
    End Sub

    ''' <summary>
    ''' Each name is added with a leading space and a trailing space closes the list, so checked
    ''' Name and unchecked Phone give " Name " and " Phone ". This matches the " name " lookup in
    ''' fillColumns. With nothing hidden the hidden list becomes a single space.
    ''' </summary>
    Private Sub fillColumnsVisInfoFromCBOX()
        Dim myItem As String = ""

        gColumnsVisible = ""
        gColumnsInvisible = ""

        For Each myItem In chkLstBoxColumns.Items
            If (chkLstBoxColumns.CheckedItems.Contains(myItem)) Then
                gColumnsVisible = IIf(Not gColumnsVisible = "", gColumnsVisible & " " & myItem, " " & myItem)

            ElseIf ((myItem = "FileNumber") Or (myItem = "Parcel") Or (myItem = "County")) Then

                ' An unchecked FileNumber, Parcel or County is still recorded as visible.
                gColumnsVisible = IIf(Not gColumnsVisible = "", gColumnsVisible & " " & myItem, " " & myItem)
            Else
                gColumnsInvisible = IIf(Not gColumnsInvisible = "", gColumnsInvisible & " " & myItem, " " & myItem)

            End If
        Next
        gColumnsVisible = gColumnsVisible & " "
        gColumnsInvisible = gColumnsInvisible & " "

    End Sub

    ''' <summary>
    ''' Finds the grid column by name through formDataGrid.getColumnIndex and sets its Visible flag
    ''' to visibleFlag.
    ''' </summary>
    Private Sub colToggleVisible(ByVal ColName As String, ByVal visibleFlag As Boolean)
        Dim colIndex As Integer
        colIndex = formDataGrid.getColumnIndex(ColName)
        formDataGrid.mydatagrid.Columns(colIndex).Visible = visibleFlag
    End Sub

End Class
