''' <summary>
''' Lets the user view and change the stored application settings and manage the local Access
''' database behind them. On load, LoadPrefs copies My.Settings into the controls and FillReports
''' lists the uncancelled report dates from InputTable. SavePrefs writes the controls back and
''' saves. Use Default writes defaults into My.Settings in memory and reruns the load, which a later
''' Save keeps or Cancel discards. The other buttons delete records, back up, replace, export or
''' compact the database through the shared myOleDBConnection. FillReports, the swap and the export
''' each note whether that connection was open first, so they can leave it as they found it.
''' </summary>
Public Class Preferences

    Private Sub Preferences_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The reset handler also calls this load, so the controls and the report list are
        ' refreshed from My.Settings and the database each time it runs.
        Call LoadPrefs()
        Call FillReports()
    End Sub

    ''' <summary>
    ''' Copies each stored preference into its control. The map view goes through SetMapView because
    ''' it is kept as a string that must be matched to one of three radio buttons.
    ''' </summary>
    Private Sub LoadPrefs()
        btnAutoActionDate.Checked = My.Settings.prefAutoActionDate
        btnAutoCompact.Checked = My.Settings.prefAutoCompact
        fldDaysAfterSale.Value = My.Settings.prefDelRecsNumDays
        fldDaysBeforeSale.Value = My.Settings.prefDaysBeforeSale
        btnDebugging.Checked = My.Settings.prefDebuggingMode
        ' Unlike Click, CheckedChanged fires when these two boxes are set from code, so the
        ' at-least-one rule in their handlers can also adjust the other box during loading.
        btnImportCommercial.Checked = My.Settings.prefImportAllCommercial
        btnImportResidential.Checked = My.Settings.prefImportAllResidential
        btnRemoveOldRecs.Checked = My.Settings.prefAutoRemoveRecs
        fldDaysAfterSale.Enabled = btnRemoveOldRecs.Checked
        btnShowPrintDialog.Checked = My.Settings.prefShowPrintDialog
        Call SetMapView()
    End Sub

    ''' <summary>
    ''' Writes the controls back to My.Settings and persists them with Save. The map view is read
    ''' back through GetMapView, which falls back to Regular.
    ''' </summary>
    Private Sub SavePrefs()
        My.Settings.prefAutoActionDate = btnAutoActionDate.Checked
        My.Settings.prefAutoCompact = btnAutoCompact.Checked
        My.Settings.prefAutoRemoveRecs = btnRemoveOldRecs.Checked
        My.Settings.prefDaysBeforeSale = fldDaysBeforeSale.Value
        My.Settings.prefDebuggingMode = btnDebugging.Checked
        My.Settings.prefDelRecsNumDays = fldDaysAfterSale.Value
        My.Settings.prefImportAllCommercial = btnImportCommercial.Checked
        My.Settings.prefImportAllResidential = btnImportResidential.Checked
        My.Settings.prefMapView = GetMapView()
        My.Settings.prefShowPrintDialog = btnShowPrintDialog.Checked
        My.Settings.Save()

        ' formsLoaded is searched as text, so the criteria form is touched only when its name
        ' appears in that string. The debugging preference then shows or hides its Show Query
        ' button at once, without waiting for that form to load again.
        If InStr(MDIForm.formsLoaded, "formcriteria") > 0 Then
            formCriteria.btnShowQuery.Visible = My.Settings.prefDebuggingMode
        End If
    End Sub

    Private Sub btnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSave.Click
        ' Saving comes first, so the settings and the debugging flag pushed to the criteria form
        ' are in place before the window goes away.
        Call SavePrefs()
        Me.Close()
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Defaults set by the reset below are dropped for the saved settings.
        My.Settings.Reload()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only a Yes result resets anything. The defaults are set in memory and are not saved here, so
    ''' they persist only if Save is clicked afterwards; Cancel reloads the saved settings.
    ''' </summary>
    Private Sub btnUseDefaultSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUseDefaultSettings.Click
        CustomDialogBox.InitMyBox("Confirm?", "Reset settings to default settings?", "", "Cancel", "Ok", 0, 2, False)
        Dim myResult As DialogResult = CustomDialogBox.ShowDialog
        If myResult <> Windows.Forms.DialogResult.Yes Then
            Exit Sub
        End If

        ' dataGridHiddenFields and prefNoConfirmDelRec have no control on this form. They are
        ' reset here, but LoadPrefs and SavePrefs leave them alone. The hidden-field value keeps
        ' its leading and trailing spaces as written.
        With My.Settings
            .prefAutoActionDate = True
            .prefAutoCompact = False
            .prefAutoRemoveRecs = False
            .prefDaysBeforeSale = 2
            .dataGridHiddenFields = " EstSalesEquity "
            .prefDebuggingMode = False
            .prefImportAllCommercial = True
            .prefImportAllResidential = True
            .prefDelRecsNumDays = 14
            .prefNoConfirmDelRec = False
            .prefMapView = "Regular"
            .prefShowPrintDialog = True
        End With

        ' Rerunning the load pushes the new in-memory defaults into the controls and rebuilds the
        ' report list.
        Call Preferences_Load(sender, e)
    End Sub

    ''' <summary>
    ''' This handles Click, so only user clicks change Enabled here. Setting Checked from code, as
    ''' LoadPrefs does, does not raise Click, so LoadPrefs sets Enabled itself.
    ''' </summary>
    Private Sub btnRemoveOldRecs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveOldRecs.Click
        fldDaysAfterSale.Enabled = btnRemoveOldRecs.Checked
    End Sub

    Private Sub btnAutoActionDate_Click(sender As Object, e As EventArgs) Handles btnAutoActionDate.Click
        ' The warning appears only when the box has just been cleared. A No result puts the check
        ' back, and any other result leaves it off. Setting Checked from code raises no Click, so
        ' this does not loop.
        If btnAutoActionDate.Checked = False Then
            CustomDialogBox.InitMyBox("Warning", "Search performed with Action Date included in the criteria will not now show any new records unless you manually set the action date yourself.", "", "Cancel", "Ok", 0, 2, False)
            Dim myResult As DialogResult = CustomDialogBox.ShowDialog
            If myResult = Windows.Forms.DialogResult.No Then
                Me.btnAutoActionDate.Checked = True
            End If
        End If
    End Sub

    Private Sub btnImportCommercial_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportCommercial.CheckedChanged
        ' At least one import type stays selected. Clearing the last one checks the other, which
        ' raises that box's CheckedChanged, but that handler then finds one box checked and does
        ' nothing.
        If Not (btnImportCommercial.Checked) And Not (btnImportResidential.Checked) Then
            btnImportResidential.Checked = True
        End If
    End Sub

    Private Sub btnImportResidential_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnImportResidential.CheckedChanged
        ' For example, unchecking Residential while Commercial is already off turns Commercial
        ' back on.
        If Not (btnImportCommercial.Checked) And Not (btnImportResidential.Checked) Then
            btnImportCommercial.Checked = True
        End If
    End Sub

    Private Sub SetMapView()
        Dim strMapView As String = My.Settings.prefMapView
        ' A stored value other than these three names matches no case, so the radio buttons keep
        ' whatever state they already had.
        Select Case strMapView
            Case "Regular"
                btnMapRegular.Checked = True
            Case "Hybrid"
                btnMapHybrid.Checked = True
            Case "Satellite"
                btnMapSatellite.Checked = True
        End Select
    End Sub

    Private Function GetMapView() As String

        If btnMapRegular.Checked Then
            Return "Regular"
        ElseIf btnMapHybrid.Checked Then
            Return "Hybrid"
        ElseIf btnMapSatellite.Checked Then
            Return "Satellite"
        End If

        ' Reached only when none of the three is checked, which gives the same value the reset
        ' uses.
        Return "Regular"

    End Function

    ''' <summary>
    ''' For each selected date, deletes the uncancelled rows reported on that date plus every row
    ''' cancelled on that date. The dirty flag is then saved, and the list is rebuilt.
    ''' </summary>
    Private Sub btnRemoveReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveReport.Click
        Dim dirty As Boolean
        Dim strSQL As String = ""
        Dim strItem As String

        For Each strItem In fldReports.SelectedItems

            ' Blank list entries are skipped, so they never produce a delete.
            If Trim(strItem) <> "" Then

                ' The item text sits between # marks as an Access date literal, so it must be text
                ' that Access reads as a date.
                strSQL = "Delete * From [InputTable] Where (((InputTable.ReportDate)=#" & strItem & _
                         "#) AND ((InputTable.CancelDate) Is Null)) OR (((InputTable.CancelDate)=#" & strItem & _
                         "#));"

                Call doQueryCmdUsingConnection(strSQL, True)

                dirty = True

            End If

        Next strItem

        ' subdivDirtyFlag is set and saved only when at least one delete ran. The list is rebuilt
        ' afterwards either way.
        If dirty Then
            My.Settings.subdivDirtyFlag = True
            My.Settings.Save()
        End If

        Call FillReports()

    End Sub

    Private Sub btnRemoveAllData_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRemoveAllData.Click
        Dim intResult As DialogResult
        Dim strMsg As String = "Do you really wish to completely remove all data from your database? " & "Your searches will still be saved."
        ' No and Cancel both stop here, so only an explicit Yes leads to the delete.
        intResult = MsgBox(strMsg, MsgBoxStyle.YesNoCancel, "Comfirm Delete?")

        'Exit if they hit "Cancel"
        If intResult <> DialogResult.Yes Then
            Exit Sub
        End If

        Me.Cursor = Cursors.WaitCursor

        Dim strSQL As String = "Delete * From InputTable;"
        ' The count later shown to the user is whatever doQueryCmdUsingConnection returns for this
        ' delete.
        Dim intRecs As Long = doQueryCmdUsingConnection(strSQL, True)
        My.Settings.subdivDirtyFlag = True
        My.Settings.Save()

        Call FillReports()

        MsgBox("There were " & intRecs & " records removed.", vbOKOnly, "VelriTix's Foreclosure Update Pro")

        Me.Cursor = Cursors.Default

    End Sub

    ''' <summary>
    ''' Builds the report-date list from distinct ReportDate/CancelDate pairs. A date is kept only
    ''' when it parses as a date and its row has no cancel date. The dates are joined with ";" and
    ''' then split again into list items.
    ''' </summary>
    Private Sub FillReports()
        Dim strReportDates, strReportDate As String
        Dim bClosedConnection As Boolean = False

        ' bClosedConnection records whether the connection was closed or absent before
        ' InitOleDBConnection. The connection is closed afterwards only in that case, so a
        ' caller's open connection stays open.
        If myOleDBConnection IsNot Nothing Then
            bClosedConnection = myOleDBConnection.State = ConnectionState.Closed
        Else
            bClosedConnection = True
        End If

        Call InitOleDBConnection()
        ' Rows come back sorted by ReportDate, so the list appears in date order.
        Dim myOleDBCommand1 As New OleDb.OleDbCommand("Select Distinct [ReportDate],[CancelDate] From InputTable Order By [ReportDate];", myOleDBConnection)
        Dim myOleDBDataReader As OleDb.OleDbDataReader
        myOleDBDataReader = myOleDBCommand1.ExecuteReader
        strReportDates = ""
        strReportDate = ""
        Dim strCancelDate As String = ""
        While myOleDBDataReader.Read
            strReportDate = nz(myOleDBDataReader("ReportDate"), Nothing)
            strCancelDate = nz(myOleDBDataReader("CancelDate"), Nothing)
            ' With Nothing as the nz fallback, a null cancel date compares equal to "" here,
            ' because VB treats a Nothing string and "" as equal.
            If IsDate(strReportDate) And strCancelDate = "" Then
                strReportDate = formatDate(strReportDate)
                ' Example: dates A then B build "A", then "A;B". The separator is added only once
                ' the string is no longer empty.
                strReportDates = strReportDates & IIf(Len(strReportDates) > 0, ";", "") & strReportDate
            End If
        End While

        myOleDBDataReader.Close()
        myOleDBCommand1.Dispose()
        If bClosedConnection Then Call CloseOleDBConnection()

        fldReports.Items.Clear()

        ' With no dates, Split of the empty string yields one empty element, so the list then
        ' holds a single blank item.
        Dim strReports() As String = Split(strReportDates, ";")
        For Each strReportDate In strReports
            fldReports.Items.Add(strReportDate)
        Next strReportDate

    End Sub

    ''' <summary>
    ''' Copies the live database from the app-data folder to a file the user chooses. The suggested
    ''' file name carries the current date, and the chosen folder is remembered for later backup,
    ''' swap and export dialogs.
    ''' </summary>
    Private Sub btnBackupDB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackupDB.Click

        Dim strCurDir As String = myFiles.GetAppDataDir()
        Dim strSourceFile As String = strCurDir & "UI.Foreclosures.mdb"

        Dim strSaveTo As String = ""
        With SaveFileDialog1
            .InitialDirectory = IIf(My.Settings.LastBackupDBFolder <> "", My.Settings.LastBackupDBFolder, getMyDocumentsDir())
            ' Each "/" in the formatted date becomes "." so that the date can sit inside a file
            ' name.
            .FileName = Replace("UI.Foreclosures.mdb", ".mdb", "_" & Replace(formatDate(Now), "/", ".") & ".mdb")
            .Filter = "Access DB files (*.mdb)|*.mdb"
            .FilterIndex = 1
            .Title = "Please Select a Location to Save Your Backup of Your DB:"

            If (.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
                strSaveTo = .FileName
            End If
        End With

        ' An empty path means the dialog was not confirmed, and nothing is copied.
        If strSaveTo <> "" Then

            If Not My.Computer.FileSystem.FileExists(strSourceFile) Then
                CustomDialogBox.InitMyBox("Alert!", "No DB exists for which to backup!" & vbCrLf & _
                                          "Looking for: " & vbTab & "UI.Foreclosures.mdb", "", "", "OK", 0, 3, False)
                CustomDialogBox.ShowDialog()
            Else
                ' The handler covers the copy and the settings save. Passing True lets CopyFile
                ' overwrite an existing file at the chosen path.
                On Error GoTo errHandler
                My.Computer.FileSystem.CopyFile(strSourceFile, strSaveTo, True)
                My.Settings.LastBackupDBFolder = My.Computer.FileSystem.GetParentPath(strSaveTo)
                My.Settings.Save()
            End If

        End If

        ' Exit Sub keeps the normal path from falling into errHandler.
        Exit Sub

errHandler:
        MsgBox("Unable to create backup database!" & vbCrLf & _
            "[" & Err.Number & "]  " & Err.Description)

    End Sub

    ''' <summary>
    ''' Replaces the live database with a chosen file. The current file is renamed to the Backup
    ''' name, and the chosen file is copied in under the live name. The report list is then
    ''' refreshed, UpdateDB.UpdateDBOnInstall is called, and the connection is reopened if it was
    ''' open before.
    ''' </summary>
    Private Sub btnSwapDB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSwapDB.Click
        Dim strCurDir As String = myFiles.GetAppDataDir()
        Dim strLiveDB As String = strCurDir & "UI.Foreclosures.mdb"
        Dim strBackupDB As String = strCurDir & "Backup.UI.Foreclosures.mdb"

        Dim strOpenFrom As String = ""
        With OpenFileDialog1
            .InitialDirectory = IIf(My.Settings.LastBackupDBFolder <> "", My.Settings.LastBackupDBFolder, getMyDocumentsDir())
            .FileName = "UI.Foreclosures.mdb"
            .Filter = "Access DB files (*.mdb)|*.mdb"
            .FilterIndex = 1
            .CheckFileExists = True
            .Title = "Please Select a Location for your DB:"

            If (.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
                strOpenFrom = .FileName
            End If
        End With

        ' Recorded before anything is closed, so that both the normal path and errHandler can
        ' restore the starting state.
        Dim bOpenConnection As Boolean = False
        If myOleDBConnection IsNot Nothing Then
            bOpenConnection = Not myOleDBConnection.State = ConnectionState.Closed
        End If

        ' Choosing the live database file itself would rename it out from under the copy. Mono's
        ' file dialog gives the path with "/" where GetAppDataDir joins it with "\", so there the
        ' path is also compared with "/".
        If strOpenFrom = strLiveDB Or (Type.GetType("Mono.Runtime") IsNot Nothing And strOpenFrom = strLiveDB.Replace("\", "/")) Then
            MsgBox("DB Already Loaded!")
            Exit Sub
        End If

        ' An empty path means the dialog was cancelled, so nothing is renamed or copied.
        If strOpenFrom <> "" Then

            'If we've pressed ok, load the DB
            With My.Computer.FileSystem

                ' Any earlier backup file is deleted first so the rename below has a free name.
                If .FileExists(strBackupDB) Then
                    .DeleteFile(strBackupDB)
                End If

                On Error GoTo errHandler

                ' The connection is closed first because the file it uses is about to be renamed.
                Call CloseOleDBConnection()

                'Rename the current DB to a temp file
                .RenameFile(strLiveDB, .GetName(strBackupDB))

                ' No overwrite flag is needed, because the rename has just freed the live file
                ' name.
                .CopyFile(strOpenFrom, strLiveDB)

                Call FillReports()

            End With

            Call UpdateDB.UpdateDBOnInstall()

            If bOpenConnection Then Call InitOleDBConnection()

        End If

        Exit Sub

errHandler:
        MsgBox("Unable to load database!" & vbCrLf & _
                    "[" & Err.Number & "]  " & Err.Description)

        ' A load that fails once the live database is renamed away puts it back, and the
        ' connection is opened again as it was.
        If My.Computer.FileSystem.FileExists(strBackupDB) Then
            Call CloseOleDBConnection()
            If My.Computer.FileSystem.FileExists(strLiveDB) Then My.Computer.FileSystem.DeleteFile(strLiveDB)
            My.Computer.FileSystem.RenameFile(strBackupDB, My.Computer.FileSystem.GetName(strLiveDB))
        End If
        If bOpenConnection Then Call InitOleDBConnection()

    End Sub

    ''' <summary>
    ''' Exports all InputTable rows. A DataTable is written as CSV to a temp file, and ShiftFile
    ''' then takes it to the chosen .ion path while the meter dialog is shown. The meter is set up
    ''' with the temp file's line count.
    ''' </summary>
    Private Sub btnExportCSV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExportCSV.Click
        Dim strSaveTo As String = ""
        With SaveFileDialog1
            .InitialDirectory = IIf(My.Settings.LastBackupDBFolder <> "", My.Settings.LastBackupDBFolder, getMyDocumentsDir())
            .FileName = Replace("UI.Foreclosures.mdb", ".mdb", "_" & Replace(formatDate(Now), "/", ".") & ".ion")
            .Filter = "VelriTix files (*.ion)|*.ion"
            .FilterIndex = 1
            .Title = "Please Select a Location to Export Your Data to:"

            If (.ShowDialog() = System.Windows.Forms.DialogResult.OK) Then
                strSaveTo = .FileName
            End If
        End With

        'Exit if they hit "Cancel"
        If strSaveTo = "" Then
            Exit Sub
        End If


        Dim bOpenConnection As Boolean = False
        If myOleDBConnection IsNot Nothing Then
            bOpenConnection = Not myOleDBConnection.State = ConnectionState.Closed
        End If

        ' Opened here for makeDataTable. It is closed after the export and reopened only if
        ' bOpenConnection shows it was open before.
        Call InitOleDBConnection()

        Dim strTempFilePath As String = myFiles.GetTempFilePath(False)

        'Create a new datatable
        Dim dtblDataTable As DataTable = makeDataTable("Select * From [InputTable];")

        'Write it to a file
        Call MakeCSVFromDatatable(dtblDataTable, strTempFilePath, True)

        'Show the file and set the meter to dismiss on it's own
        MeterDialogBox.InitMyBox("Exporting File..", "", "Exporting " & strSaveTo, CInt(countLinesInTextFile(strTempFilePath)))
        MeterDialogBox.Show()
        MeterDialogBox.MyLoad(False)
        BringWindowToTop(MeterDialogBox.Handle)

        Call ShiftFile(strTempFilePath, strSaveTo, "", True)

        If Not MeterDialogBox.Visible Then
            'if the meter is no longer visible, then the export process must have been 
            'cancelled, so delete the blank file and get outta here
            My.Computer.FileSystem.DeleteFile(strSaveTo)
        End If

        ' From here on, errors are ignored, so a failed temp-file delete or close does not stop
        ' the reconnect or the finish message.
        On Error Resume Next

        My.Computer.FileSystem.DeleteFile(strTempFilePath)

        Call CloseOleDBConnection()

        If bOpenConnection Then
            Call InitOleDBConnection()
        End If

        ' The finish message is shown only when the meter is still up, that is, when the export
        ' was not cancelled.
        If MeterDialogBox.Visible Then
            MeterDialogBox.CallMeterFinished("Finished Exporting File!" & vbCrLf & strSaveTo)
        End If

    End Sub

    Private Sub btnCompactNow_Click(sender As Object, e As EventArgs) Handles btnCompactNow.Click
        ' This button compacts directly and does not read prefAutoCompact.
        Call CompactAndRepairDB.CompactMyDB(False)
    End Sub
End Class
