' Lets the user pick which InputTable columns go into a report or CSV export, and saves or loads
' named picks in the ReportConfig table. MyLoad opens the shared OLE DB connection before anything
' queries it, then lists the saved configurations and selects one; that selection fires
' fldReportConfigs_SelectedIndexChanged, which rebuilds the field lists. Three list boxes share
' the work: fldAllFields holds available columns, fldCombined holds the gCombFields names, and
' fldSelectedFields holds the chosen fields, with double-clicks moving names between them. On
' close the chosen fields and the sort choice go to My.Settings and the connection is closed.
Imports System.Data.OleDb

Public Class ReportSetup

    ''' <summary>
    ''' These names are not read from the InputTable schema; FillAllFields offers them in
    ''' fldCombined unless they are already selected.
    ''' </summary>
    Public gCombFields() As String = {"CurrentOwner", "FullMailingAddress", "FullPropertyAddress", "FullTrusteeAddress", "MailingAddress2", "PropertyAddress2", "Trustor", "TrusteeAddress2", "FullBeneficiaryAddress", "BeneficiaryAddress2"}
    ''' <summary>
    ''' The leading and trailing pipes let a search for "|Name|" match a whole name only.
    ''' </summary>
    Public gStrFields As String = "|CurrentOwner|FullMailingAddress|FullPropertyAddress|FullTrusteeAddress|MailingAddress2|PropertyAddress2|Trustor|TrusteeAddress2|FullBeneficiaryAddress|BeneficiaryAddress2|"
    ''' <summary>
    ''' Set to the name of the last configuration selected, and public so the caller can read it
    ''' after the dialog closes.
    ''' </summary>
    Public gUserReportTitle As String = ""
    ''' <summary>
    ''' FillPreconfiguredReports selects this entry when it is given no name.
    ''' </summary>
    Public Const cDefaultReport As String = "-- Default Report --"

    Private Sub ReportSetup_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load

    End Sub

    ''' <summary>
    ''' Must run before the form is used, because the queries below need the connection it opens.
    ''' The handler is called directly because assigning Checked its current value raises no
    ''' CheckedChanged, so Sorted and the move buttons would otherwise stay unset.
    ''' </summary>
    Sub MyLoad(reportFlag As Boolean)
        SetLabels(reportFlag)
        mydb.InitOleDBConnection()
        FillPreconfiguredReports()
        ' The setting is stored as text by CStr in FormClosed, so "True" or "False" converts back
        ' here.
        btnAlphabetical.Checked = CBool(My.Settings.ReportSelectedAlphabetical)
        btnAlphabetical_CheckedChanged("myLoad", New System.EventArgs)
    End Sub

    Private Sub SetLabels(reportFlag As Boolean)
        If reportFlag Then
            Me.Text = "Create Report"
            lblInstructions.Text = "Select each of the fields you would like to show in your report by double-clicking them on the list on the left."
            lblFieldsInReport.Text = "Fields In Report"
        Else
            Me.Text = "Create CSV Report"
            ' Replace is case-sensitive, so only the lowercase "report" changes, giving "...show
            ' in your CSV by double-clicking...".
            lblInstructions.Text = "Select each of the fields you would like to show in your report by double-clicking them on the list on the left.".Replace("report", "CSV")
            lblFieldsInReport.Text = "Fields In CSV"
        End If
    End Sub

    Private Sub ReportSetup_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Saved before the connection is closed; the next MyLoad reads ReportSelectedAlphabetical
        ' back.
        My.Settings.ReportSelectedFields = GetFields()
        My.Settings.ReportSelectedAlphabetical = CStr(btnAlphabetical.Checked)
        My.Settings.Save()
        mydb.CloseOleDBConnection()
    End Sub

    Private Sub btnCancel_Click(sender As System.Object, e As System.EventArgs) Handles btnCancel.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub btnOk_Click(sender As System.Object, e As System.EventArgs) Handles btnOk.Click
        Me.DialogResult = Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub btnSelectAll_Click(sender As System.Object, e As System.EventArgs) Handles btnSelectAll.Click
        FillAllFields(True)
    End Sub

    Private Sub btnClearList_Click(sender As System.Object, e As System.EventArgs) Handles btnClearList.Click
        ' FillAllFields clears both lists again and puts County and FileNumber back into the
        ' selection.
        fldSelectedFields.Items.Clear()
        FillAllFields()
    End Sub

    Private Sub btnAddSearch_Click(sender As System.Object, e As System.EventArgs) Handles btnAddSearch.Click
        Dim sFields As String = GetFields()
        Dim sName As Object
        Dim sDefaultText As String = fldReportConfigs.Text
        Dim success As Boolean

        ' A cancelled InputBox returns an empty string, so nothing is saved.
        sName = InputBox("Please enter a name for your Report Configuration:", "Name?", sDefaultText)
        If sName <> "" Then
            ' A String variable is passed ByRef as Object, so the quote-stripped name is copied
            ' back into sName. The call returns False for a default name, which leaves the list
            ' untouched.
            success = AddReportConfiguration(sName, sFields)
            If success Then
                FillPreconfiguredReports(CStr(sName))
            End If
        End If
    End Sub

    Private Sub btnDeleteSearch_Click(sender As System.Object, e As System.EventArgs) Handles btnDeleteSearch.Click
        Dim strSQL As String
        Dim sName As String = fldReportConfigs.Text

        ' Configurations flagged as defaults can't be deleted.
        If IsSearchADefault(sName) Then
            Exit Sub
        End If

        strSQL = "Delete * From [ReportConfig] Where ConfigName = '" & Replace(sName, "'", "''") & "';"
        HelpDB.doQueryCmdUsingConnection(strSQL, True)
        ' With no name given, the refresh selects cDefaultReport if it exists, otherwise no entry.
        FillPreconfiguredReports()
    End Sub

    Private Sub btnAlphabetical_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles btnAlphabetical.CheckedChanged
        ' A sorted list would undo manual reordering, so SetupMoveButtons disables the move
        ' buttons.
        fldSelectedFields.Sorted = btnAlphabetical.Checked
        SetupMoveButtons()
    End Sub

    Private Sub btnMoveUp_Click(sender As System.Object, e As System.EventArgs) Handles btnMoveUp.Click
        With fldSelectedFields
            Dim iLocation As Integer = .SelectedIndex

            ' don't bother trying to move item up if it is already at the top
            If iLocation = -1 Or iLocation = 0 Then Exit Sub

            ' Remove-and-reinsert swaps the item with its neighbour; for example, index 2 goes to
            ' 1. The selection follows it, so repeated clicks keep moving the same item.
            Dim strTempVal As String = CStr(.Items(iLocation))
            .Items.RemoveAt(iLocation)
            .Items.Insert(iLocation - 1, strTempVal)
            .SelectedIndex = iLocation - 1
        End With
    End Sub

    Private Sub btnMoveDown_Click(sender As System.Object, e As System.EventArgs) Handles btnMoveDown.Click
        With fldSelectedFields
            Dim iLocation As Integer = .SelectedIndex

            ' don't bother trying to move item down if it is already at the bottom
            If iLocation = -1 Or iLocation = .Items.Count - 1 Then Exit Sub

            Dim strTempVal As String = CStr(.Items(iLocation))
            Dim iSize As Integer = .Items.Count
            .Items.RemoveAt(iLocation)
            .Items.Insert(iLocation + 1, strTempVal)
            .SelectedIndex = iLocation + 1
        End With
    End Sub

    Private Sub SetupMoveButtons()
        ' Moving needs an unsorted list and a selected item.
        If btnAlphabetical.Checked OrElse fldSelectedFields.SelectedItems.Count <= 0 Then
            btnMoveDown.Enabled = False
            btnMoveUp.Enabled = False
        Else
            btnMoveDown.Enabled = True
            btnMoveUp.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The column goes to the end of the selection; fldCombined is not touched.
    ''' </summary>
    Private Sub fldAllFields_DoubleClick(sender As System.Object, e As System.EventArgs) Handles fldAllFields.DoubleClick
        Dim iSelectedIndex As Integer = fldAllFields.SelectedIndex

        If iSelectedIndex > -1 Then
            Dim sVal As String = CStr(fldAllFields.Items.Item(iSelectedIndex))
            fldSelectedFields.Items.Add(sVal)
            fldAllFields.Items.RemoveAt(iSelectedIndex)
        End If
    End Sub

    Private Sub fldSelectedFields_Click(sender As System.Object, e As System.EventArgs) Handles fldSelectedFields.Click
        SetupMoveButtons()
    End Sub

    Private Sub fldSelectedFields_DoubleClick(sender As System.Object, e As System.EventArgs) Handles fldSelectedFields.DoubleClick
        Dim iSelectedIndex As Integer = fldSelectedFields.SelectedIndex
        Dim sVal As String


        If iSelectedIndex > -1 Then
            sVal = CStr(fldSelectedFields.Items.Item(iSelectedIndex))
            ' County and FileNumber are pinned and can't be removed by double-click.
            If sVal <> "County" And sVal <> "FileNumber" Then
                ' Any removed name goes to fldAllFields, even one that came from fldCombined.
                fldAllFields.Items.Add(sVal)
                fldSelectedFields.Items.RemoveAt(iSelectedIndex)
            End If
        End If
        SetupMoveButtons()
    End Sub

    Private Sub fldCombined_DoubleClick(sender As System.Object, e As System.EventArgs) Handles fldCombined.DoubleClick
        Dim iSelectedIndex As Integer = fldCombined.SelectedIndex
        Dim sVal As String

        If iSelectedIndex > -1 Then
            sVal = CStr(fldCombined.Items.Item(iSelectedIndex))
            fldSelectedFields.Items.Add(sVal)
            fldCombined.Items.RemoveAt(iSelectedIndex)
        End If
    End Sub

    ''' <summary>
    ''' Reads column names only: the SchemaOnly reader returns the InputTable layout without
    ''' fetching rows. By default, columns go to fldAllFields and the pinned ones to
    ''' fldSelectedFields; with True, every column goes straight into fldSelectedFields.
    ''' </summary>
    Private Sub FillAllFields(Optional useSelectedFieldInstead As Boolean = False)
        Dim sFieldName As String
        Dim strSqlQuery As String
        Dim dr As OleDbDataReader
        Dim Command As OleDbCommand
        Dim i As Integer

        fldAllFields.Items.Clear()
        fldSelectedFields.Items.Clear()

        strSqlQuery = "Select * From InputTable Where FileNumber is Null;"
        Command = New OleDbCommand(strSqlQuery, mydb.myOleDBConnection)
        dr = Command.ExecuteReader(CommandBehavior.SchemaOnly)

        ' IIf returns Object, hence the CType back to ListBox.
        Dim targetFieldBox As ListBox = CType(IIf(useSelectedFieldInstead, fldSelectedFields, fldAllFields), ListBox)

        For i = 0 To dr.FieldCount - 1
            sFieldName = dr.GetName(i)
            ' InStr tests for a substring, so any column name found inside "County,FileNumber" is
            ' treated as pinned.
            If InStr("County,FileNumber", sFieldName) > 0 AndAlso Not useSelectedFieldInstead Then
                If Not fldSelectedFields.Items.Contains(sFieldName) Then
                    fldSelectedFields.Items.Add(sFieldName)
                End If
            Else
                ' The Contains check keeps duplicate names out of the target list.
                If Not targetFieldBox.Items.Contains(sFieldName) Then
                    targetFieldBox.Items.Add(sFieldName)
                End If
            End If
        Next
        dr.Close()
        dr = Nothing

        ' Populate combined fields list
        Dim combinedName As String
        ' Rebuilt after the selection is filled, so combined names already chosen are not offered
        ' twice.
        fldCombined.Items.Clear()
        For Each combinedName In gCombFields
            If Not fldSelectedFields.Items.Contains(combinedName) Then
                fldCombined.Items.Add(combinedName)
            End If
        Next
    End Sub

    ''' <summary>
    ''' Keeps list order, joining names through HelpDB.addQueryArg with "|";
    ''' fldReportConfigs_SelectedIndexChanged splits the stored value on the same character.
    ''' </summary>
    Private Function GetFields() As String
        Dim sFields As String = ""
        For i = 0 To fldSelectedFields.Items.Count - 1
            sFields = HelpDB.addQueryArg(sFields, CStr(fldSelectedFields.Items.Item(i)), "|", False)
        Next
        GetFields = sFields
    End Function

    ''' <summary>
    ''' Saving under an existing name overwrites it: the old row is deleted, then a new one is
    ''' inserted. A default name leaves by Exit Function with the Boolean's initial False.
    ''' </summary>
    Private Function AddReportConfiguration(ByRef sName As String, ByVal sFields As String) As Boolean
        Dim strSql As String

        ' Quotes are stripped so the name needs no escaping in the statements below. The saved
        ' name can therefore differ from the one typed; the caller gets it back to select it.
        sName = Replace(Replace(sName, "'", ""), """", "")
        If IsSearchADefault(sName) Then
            Exit Function
        End If

        strSql = "Delete * From [ReportConfig] Where ConfigName = '" & sName & "';"
        HelpDB.doQueryCmdUsingConnection(strSql, True)

        ' The field list keeps its quotes, so single quotes are doubled for the SQL literal.
        strSql = "Insert Into [ReportConfig] (ConfigName, SelectedFields) Values ('" & sName & "', '" & Replace(sFields, "'", "''") & "');"
        HelpDB.doQueryCmdUsingConnection(strSql, True)
        Return True
    End Function

    ''' <summary>
    ''' The name goes into a double-quoted literal, so embedded double quotes are doubled. A missing
    ''' row gives Nothing and returns False.
    ''' </summary>
    Private Function IsSearchADefault(ByVal sName As String) As Boolean
        Dim sTemp As Object
        Dim strSql As String

        strSql = "Select [FlagDefault] From ReportConfig Where [ConfigName] = """ & Replace(sName, """", """""") & """;"
        sTemp = HelpDB.GetScalarUsingConnection(strSql)

        If sTemp Is Nothing Then
            Return False
        End If

        ' A null flag falls back to False, and only a value equal to the text "True" counts as a
        ' default.
        Return CBool(IIf(HelpDB.nz(sTemp, False) = "True", True, False))

    End Function

    ''' <summary>
    ''' Entries are added in ConfigName order, and current_report tracks each one's index so the
    ''' matching name can be selected. If no name matches, SelectedIndex becomes -1 and nothing is
    ''' selected.
    ''' </summary>
    Private Sub FillPreconfiguredReports(Optional ByVal loadRepName As String = "")
        Dim Command As OleDbCommand
        Dim dr As OleDbDataReader
        Dim strSqlQuery As String
        Dim current_report As Integer = 0
        Dim select_report As Integer = -1
        Dim selText As String = CStr(IIf(loadRepName <> "", loadRepName, cDefaultReport))
        Dim ConfigName As String

        strSqlQuery = "Select [ConfigName] From [ReportConfig] " & _
                      "Where [ConfigName] is not null " & _
                      "Order by [ConfigName];"

        Command = New OleDbCommand(strSqlQuery, mydb.myOleDBConnection)
        dr = Command.ExecuteReader()

        fldReportConfigs.Items.Clear()
        current_report = 0
        select_report = -1
        While dr.Read
            ConfigName = HelpDB.nz(dr.Item("ConfigName"), Nothing)
            fldReportConfigs.Items.Add(ConfigName)
            If ConfigName = selText Then select_report = current_report
            current_report = current_report + 1
        End While
        dr.Close()
        ' A changed index raises SelectedIndexChanged, which loads that configuration's fields.
        fldReportConfigs.SelectedIndex = select_report

    End Sub

    Private Sub fldReportConfigs_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles fldReportConfigs.SelectedIndexChanged
        Dim arrPossibleFields() As String
        Dim sSelectedFields As String
        Dim strSql As Object
        Dim sConfigName As String = fldReportConfigs.Text
        Dim sField As String

        ' Covers SelectedIndex -1, which leaves the field lists as they were.
        If sConfigName = "" Then Exit Sub

        gUserReportTitle = sConfigName

        strSql = "Select [SelectedFields] From [ReportConfig] Where [ConfigName] = '" & Replace(sConfigName, "'", "''") & "'"
        sSelectedFields = HelpDB.GetScalarUsingConnection(CStr(strSql))

        fldSelectedFields.Items.Clear()
        ' Starts from fresh lists so the previous configuration's choices don't linger; the pinned
        ' columns come first.
        FillAllFields()

        ' For example, "A|B" yields A and B, each trimmed below.
        arrPossibleFields = Split(sSelectedFields, "|")
        For Each sField In arrPossibleFields
            sField = Trim(sField)
            If fldAllFields.Items.Contains(sField) Then
                fldAllFields.Items.Remove(sField)
            End If
            If fldCombined.Items.Contains(sField) Then
                fldCombined.Items.Remove(sField)
            End If
            ' Saved names are added even when they are not InputTable columns, which lets combined
            ' names come back selected.
            If Not fldSelectedFields.Items.Contains(sField) Then
                fldSelectedFields.Items.Add(sField)
            End If
        Next

    End Sub

End Class
