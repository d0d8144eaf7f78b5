' Upgrades the user's Access database when the installed copy is missing or older than the version
' in My.Settings. UpdateDBOnInstall asks DoesDBNeedUpdate and, only on True, runs
' Actually_UpdateDB. That routine copies a template database, clears its user tables and refills
' InputTable, SavedSearches and ReportConfig through three Update routines, each pairing a row
' builder with a typed table adapter. Rows are read from the old file through mydb's open
' connection and written through adapters set to mydb's upgrading connection string, so that old
' connection must stay open until all three tables are done. Finally the old file is renamed to a
' backup and the copy takes the live name.
Imports System.Data.OleDb
Imports ObviZa.UIForeclosuresDataSetTableAdapters


Module UpdateDB


    Public Sub UpdateDBOnInstall()
        '-------------------------------
        '   Called from the MainMenu's FormLoad() event.
        '   If the installed database is missing or older than the current version,
        '   the upgrading database "UI.ForUpgrading.mdb" is copied to
        '   "UI.NewForeclosures.mdb", the user's records are moved into it,
        '   the old database is renamed as a backup and the new one
        '   becomes "UI.Foreclosures.mdb".
        '------------------------------------

        LogNewEntry("UpdateDBOnInstall", False)

        Dim bDBNeedsUpdate As Boolean
        ' DoesDBNeedUpdate returns True for a missing file, a missing CurrentVersion table or a
        ' lower stored version, and False otherwise, including when reading the database throws.
        bDBNeedsUpdate = DoesDBNeedUpdate()
        LogIt("Line 132", "DoesDBNeedUpdate() => " & bDBNeedsUpdate.ToString, "")
        If bDBNeedsUpdate = False Then
            Exit Sub
        End If


        Actually_UpdateDB()

    End Sub

    ''' <summary>
    ''' The order is: copy the template, read the old records, write the three tables, close both
    ''' connections, rename the old file to a backup, then rename the new file into place (at once
    ''' when there is no old file). No version check is made here, so a direct call always runs the
    ''' migration.
    ''' </summary>
    Public Sub Actually_UpdateDB()
        ' All three paths share the app-data folder; the RenameFile calls below pass only a new
        ' name, so the files stay in that folder.
        Dim myDBPath As String = GetAppDataDir() & "UI.Foreclosures.mdb"
        Dim upgradePath_start As String = GetAppDataDir() & "UI.ForUpgrading.mdb"
        Dim upgradePath As String = GetAppDataDir() & "UI.NewForeclosures.mdb"


        LogNewEntry("Actually_UpdateDB", False)

        LogIt("Line 146", "myDBPath=" & myDBPath, "")
        LogIt("", "upgradePath_start=" & upgradePath_start, "")
        LogIt("", "upgradePath=" & upgradePath, "")

        ' Without the template nothing is touched and the installed database stays in use
        ' unchanged.
        If My.Computer.FileSystem.FileExists(upgradePath_start) = False Then
            MsgBox("No upgrading db is present. Unable to upgrade your db.", , "Error Upgrading DB")
            Exit Sub
        End If

        ' CopyFile without an overwrite flag throws when the target exists, so a copy left by an
        ' earlier run is deleted first.
        If My.Computer.FileSystem.FileExists(upgradePath) = True Then
            My.Computer.FileSystem.DeleteFile(upgradePath)
        End If
        LogIt("Line 162", "Copying `UI.ForUpgrading.mdb' to: " & upgradePath, "")
        ' CopyFile leaves UI.ForUpgrading.mdb in place, so the template is there again for the
        ' next upgrade.
        My.Computer.FileSystem.CopyFile(upgradePath_start, upgradePath)
        ' With no installed database (a first install) there is nothing to move, so the new one
        ' takes its name.
        If My.Computer.FileSystem.FileExists(myDBPath) = False Then
            My.Computer.FileSystem.RenameFile(upgradePath, "UI.Foreclosures.mdb")
            Exit Sub
        End If


        '
        '   Step 2.
        '   Grab all records into a datatable.  Doing this once protects 
        '   against having to reaccess the outdated database.
        ' 
        Dim myDT As System.Data.DataTable
        ' mydb's connection is the source side here; it stays open through UpdateSavedSearches and
        ' UpdateReportConfig, which read through it as well, and is closed only after them.
        mydb.InitOleDBConnection()
        myDT = mydb.makeDataTable("Select * From InputTable;")
        Dim iCount As Long = myDT.Rows.Count
        ' The progress dialog appears only when there are rows to move, with iCount as its
        ' maximum; Cancel is disabled so the move cannot be stopped halfway.
        Dim showMeter As Boolean = iCount > 0
        If showMeter = True Then
            MeterDialogBox.InitMyBox("Foreclosure Update Pro- Upgrading DB..", "", "Moving your old data into a newer DB!", iCount)
            MeterDialogBox.Show()
            MeterDialogBox.MyLoad(True)
            MeterDialogBox.Cancel_Button.Enabled = False
        End If
        ' The Update routines give their table adapters this same upgrading connection string, so
        ' this connection and the adapters write to the same file.
        Dim outConnectionString As String = mydb.GetUpgradingConnectionString()
        Dim outConnection As New OleDbConnection(outConnectionString)
        outConnection.Open()

        Dim outCommand As OleDbCommand = outConnection.CreateCommand()
        ' The template's own InputTable rows are removed before the user's rows go in; this runs
        ' even when iCount is 0, which leaves the new InputTable empty.
        outCommand.CommandText = "Delete * From InputTable;"
        outCommand.ExecuteNonQuery()
        outCommand.Dispose()
        outCommand = Nothing

        Dim recordsAdded As Long
        Dim recordsMissed As Long
        If iCount > 0 Then
            ' Both counters are passed ByRef and start at 0, so with no rows the finish message
            ' reports 0 and 0.
            UpdateInputTable(outConnection, myDT, recordsAdded, recordsMissed)
        End If


        ' Both routines query the old database through mydb, so they must run before
        ' mydb.CloseOleDBConnection below. Their errors are shown in a message box and not
        ' rethrown, so the file swap still happens after a failure.
        UpdateSavedSearches(outConnection)
        UpdateReportConfig(outConnection)

        ' Both connections are closed, and DoEvents processes pending window messages, before the
        ' renames that act on the files these connections had open.
        mydb.CloseOleDBConnection()
        outConnection.Close()
        outConnection.Dispose()
        outConnection = Nothing
        My.Application.DoEvents()
        ' getBackupName returns a name not yet used in the folder, such as the dated
        ' "UI.OutDated.mdb" name or, if that is taken, a numbered variant of it.
        Dim backupFilename As String = getBackupName(FormatFileDate(Now) & " UI.OutDated.mdb")
        ' The old file has to be renamed away first, because RenameFile throws when a file with
        ' the new name exists, and the next rename takes the name UI.Foreclosures.mdb.
        My.Computer.FileSystem.RenameFile(myDBPath, backupFilename)
        LogIt("Line 162", "Renaming """ & myDBPath & """ to: " & backupFilename, "")
        My.Computer.FileSystem.RenameFile(upgradePath, "UI.Foreclosures.mdb")
        LogIt("Line 211", "Renaming """ & upgradePath & """ to: UI.Foreclosures.mdb", "")

        


        Dim strFinishMessage As String = "Finished upgrading DB to new version! %sub1 Records Added. %sub2 Records could not be Added."
        ' Replace turns the Long counts into text; with 120 added and 3 missed the message reads
        ' "... 120 Records Added. 3 Records could not be Added."
        strFinishMessage = strFinishMessage.Replace("%sub1", recordsAdded).Replace("%sub2", recordsMissed)
        ' With an empty InputTable the dialog was never shown, so no finish message appears.
        If showMeter = True Then
            MeterDialogBox.CallMeterFinished(strFinishMessage)
        End If

    End Sub
#Region "UpdateInputTable"
    ''' <summary>
    ''' Rows are first added to a typed DataTable and then written in one Update call. A
    ''' ConstraintException, such as a duplicate key, drops the row without counting it. Any other
    ''' exception counts the row as missed. recordsAdded counts rows the DataTable accepted, before
    ''' Update runs; when the move fails, it counts only the rows Update wrote.
    ''' </summary>
    Private Sub UpdateInputTable(ByRef outConnection As OleDbConnection, ByRef mydt As System.Data.DataTable, ByRef recordsAdded As Long, ByRef recordsMissed As Long)

        ' The adapter has its own connection set to the upgrading database; Update opens and
        ' closes it as needed.
        Dim outAdapter As New UIForeclosuresDataSetTableAdapters.InputTableTableAdapter
        outAdapter.Connection.ConnectionString = mydb.GetUpgradingConnectionString
        outAdapter.ClearBeforeFill = True

        ' The typed table carries the new InputTable schema and constraints, so a row that breaks
        ' one fails at Rows.Add rather than at the database.
        Dim outDT As New UIForeclosuresDataSet.InputTableDataTable
        Try

            outDT.TableName = "InputTable"
            outDT.Clear()

            Dim iCount As Long

            Dim outRow As DataRow
            For Each inRow As DataRow In mydt.Rows
                ' MakeNewRow runs outside the inner Try, so an exception while filling a column
                ' ends the loop and goes to the outer Catch before Update is reached.
                outRow = MakeNewRow(inRow, outDT)
                ' iCount counts every input row, dropped ones included, so the meter reaches the
                ' maximum set in Actually_UpdateDB.
                iCount += 1
                Try
                    outDT.Rows.Add(outRow)
                    recordsAdded += 1
                Catch ex2 As System.Data.ConstraintException

                Catch ex As Exception

                    recordsMissed += 1
                End Try

                MeterDialogBox.SetMeter(iCount, "", "")
            Next
            ' Every accepted row is in the Added state, so this one call inserts them all; rows it
            ' writes become Unchanged, which the Catch below counts.
            outAdapter.Update(outDT)
            '

            outRow = Nothing
        Catch ex As Exception
            MsgBox("Crashed in InputTable.." & vbNewLine & ex.StackTrace)
            ' Only the rows that Update wrote count as added; every other row is missed.
            recordsAdded = outDT.Select("", "", DataViewRowState.Unchanged).Length
            recordsMissed = mydt.Rows.Count - recordsAdded
        Finally

            ' mydt is ByRef, so this also disposes and clears the caller's myDT; Actually_UpdateDB
            ' does not use it after this call.
            mydt.Dispose()
            mydt = Nothing
            outDT.Dispose()
            outDT = Nothing
            outAdapter.Dispose()
            outAdapter = Nothing
        End Try
    End Sub
    ''' <summary>
    ''' Builds a detached row with outTable's schema; the caller adds it so it can catch constraint
    ''' errors. A listed column is copied when the old table has it; when the old table lacks it, a
    ''' default fits the column kind: text gets "", dates DBNull, numbers 0 and flags False. Old
    ''' columns not listed are not carried over, and new columns not listed keep the values NewRow
    ''' gave them.
    ''' </summary>
    Private Function MakeNewRow(ByVal inRow As DataRow, ByRef outTable As DataTable) As DataRow
        Dim OutRow As System.Data.DataRow = outTable.NewRow()

        OutRow("Status") = getValue(inRow, "Status")
        OutRow("ReportDate") = getValue(inRow, "ReportDate", DBNull.Value)
        OutRow("County") = getValue(inRow, "County")
        OutRow("FileDate") = getValue(inRow, "FileDate", DBNull.Value)
        OutRow("FileNumber") = getValue(inRow, "FileNumber")
        OutRow("Parcel") = getValue(inRow, "Parcel")
        OutRow("ParcelCount") = getValue(inRow, "ParcelCount", 0)
        OutRow("MultiParcels") = getValue(inRow, "MultiParcels")
        OutRow("PropertyType") = getValue(inRow, "PropertyType")
        OutRow("MortgageDate") = getValue(inRow, "MortgageDate", DBNull.Value)
        OutRow("MortgageFileNumber") = getValue(inRow, "MortgageFileNumber")
        OutRow("MortgageAmount") = getValue(inRow, "MortgageAmount", 0)
        OutRow("FhaVa") = getValue(inRow, "FhaVa")
        OutRow("TrustorLast") = getValue(inRow, "TrustorLast")
        OutRow("TrustorFirst") = getValue(inRow, "TrustorFirst")
        OutRow("CurrentOwnerLast") = getValue(inRow, "CurrentOwnerLast")
        OutRow("CurrentOwnerFirst") = getValue(inRow, "CurrentOwnerFirst")
        OutRow("PropertyAddress") = getValue(inRow, "PropertyAddress")
        OutRow("PropertyCity") = getValue(inRow, "PropertyCity")
        OutRow("PropertyState") = getValue(inRow, "PropertyState")
        OutRow("PropertyZip") = getValue(inRow, "PropertyZip")
        OutRow("PropertyPlus4") = getValue(inRow, "PropertyPlus4")
        OutRow("MailingAddress") = getValue(inRow, "MailingAddress")
        OutRow("MailingCity") = getValue(inRow, "MailingCity")
        OutRow("MailingState") = getValue(inRow, "MailingState")
        OutRow("MailingZip") = getValue(inRow, "MailingZip")
        OutRow("MailingPlus4") = getValue(inRow, "MailingPlus4")
        OutRow("Beneficiary") = getValue(inRow, "Beneficiary")
        OutRow("BeneficiaryAddress") = getValue(inRow, "BeneficiaryAddress")
        OutRow("BeneficiaryCity") = getValue(inRow, "BeneficiaryCity")
        OutRow("BeneficiaryState") = getValue(inRow, "BeneficiaryState")
        OutRow("BeneficiaryZip") = getValue(inRow, "BeneficiaryZip")
        OutRow("TrusteeSaleNumber") = getValue(inRow, "TrusteeSaleNumber")
        OutRow("Trustee") = getValue(inRow, "Trustee")
        OutRow("TrusteePhone") = getValue(inRow, "TrusteePhone")
        OutRow("TrusteeAddress") = getValue(inRow, "TrusteeAddress")
        OutRow("TrusteeCity") = getValue(inRow, "TrusteeCity")
        OutRow("TrusteeState") = getValue(inRow, "TrusteeState")
        OutRow("TrusteeZip") = getValue(inRow, "TrusteeZip")
        OutRow("TrusteePlus4") = getValue(inRow, "TrusteePlus4")
        OutRow("Subdivision") = getValue(inRow, "Subdivision")
        OutRow("Lot") = getValue(inRow, "Lot")
        OutRow("MCRNum") = getValue(inRow, "MCRNum")
        OutRow("SaleDate") = getValue(inRow, "SaleDate", DBNull.Value)
        OutRow("SaleTime") = getValue(inRow, "SaleTime", DBNull.Value)
        OutRow("SalePlace") = getValue(inRow, "SalePlace")
        OutRow("PropertyUseCode") = getValue(inRow, "PropertyUseCode")
        OutRow("DeedDate") = getValue(inRow, "DeedDate", DBNull.Value)
        OutRow("DeedFileNumber") = getValue(inRow, "DeedFileNumber")
        OutRow("DeedSalePrice") = getValue(inRow, "DeedSalePrice", 0)
        OutRow("AssessorFCV") = getValue(inRow, "AssessorFCV", 0)
        OutRow("BldgSquareFeet") = getValue(inRow, "BldgSquareFeet", 0)
        OutRow("Pool") = getValue(inRow, "Pool", 0)
        OutRow("YearBuilt") = getValue(inRow, "YearBuilt")
        OutRow("TaxYear") = getValue(inRow, "TaxYear")
        OutRow("LotSquareFeet") = getValue(inRow, "LotSquareFeet", 0)
        OutRow("LotAcres") = getValue(inRow, "LotAcres", 0)
        OutRow("CompValue") = getValue(inRow, "CompValue", 0)
        OutRow("EstEquity") = getValue(inRow, "EstEquity", 0)
        OutRow("EquityPercent") = getValue(inRow, "EquityPercent", 0)
        OutRow("ActionDate") = getValue(inRow, "ActionDate", DBNull.Value)
        OutRow("Interested") = getValue(inRow, "Interested", False)
        OutRow("MailTo") = getValue(inRow, "MailTo", False)
        OutRow("Comments") = getValue(inRow, "Comments")
        OutRow("PType") = getValue(inRow, "PType")
        OutRow("PCode") = getValue(inRow, "PCode")
        OutRow("CancelDate") = getValue(inRow, "CancelDate", DBNull.Value)
        OutRow("CancelFileNumber") = getValue(inRow, "CancelFileNumber")
        OutRow("Latitude") = getValue(inRow, "Latitude", 0)
        OutRow("Longitude") = getValue(inRow, "Longitude", 0)


        Return OutRow
    End Function
#End Region
#Region "UpdateSavedSearches"
    ''' <summary>
    ''' Carries the user's saved searches into the new database while the template's rows marked
    ''' DefaultSearch stay as they are. Row counting and error handling follow UpdateInputTable, but
    ''' the counts are not passed back to the caller.
    ''' </summary>
    Private Sub UpdateSavedSearches(ByRef outConnection As OleDbConnection)

        Dim outAdapter As New UIForeclosuresDataSetTableAdapters.SavedSearchesTableAdapter
        outAdapter.Connection.ConnectionString = mydb.GetUpgradingConnectionString()
        outAdapter.ClearBeforeFill = False

        Dim savedSearchesDT As DataTable = Nothing
        Dim outDT As New UIForeclosuresDataSet.SavedSearchesDataTable
        Try
            Dim outCommand As OleDbCommand = outConnection.CreateCommand()

            ' Only non-default rows are removed from the new file, so afterwards the user's
            ' searches from the old file sit beside the template's defaults.
            outCommand.CommandText = "Delete * From SavedSearches Where [DefaultSearch] = false;"
            outCommand.ExecuteNonQuery()
            outCommand.Dispose()
            outCommand = Nothing
            ' The same filter on the old file keeps its default searches from being copied over
            ' the template's.
            savedSearchesDT = mydb.makeDataTable("Select * From SavedSearches Where [DefaultSearch] = false;")
            Dim iCount As Long = savedSearchesDT.Rows.Count
            '
            '   Now, setup the newest database, to add the rows to the SavedSearches Table
            ' Do this for each UserSavedSearches.  The default ones were set by the
            ' latest database version. (which I've assumed gets installed first.)
            '
            outDT.TableName = "SavedSearches"
            outDT.Clear()
            Dim lSavedSearchesCount As Long
            Dim intTotalSavedSearches As Integer
            Dim intTotalMissed As Integer
            If iCount > 0 Then
                ' The shared dialog is reset to 0 with this table's row count as its new maximum,
                ' so each phase shows its own progress.
                MeterDialogBox.SetMeter(0, "Updating Saved Searches..", "")
                MeterDialogBox.SetMeterMax(iCount)
                My.Application.DoEvents()


                Dim outRow As DataRow
                For Each inRow As DataRow In savedSearchesDT.Rows

                    lSavedSearchesCount += 1
                    outRow = MakeNewRow_SavedSearches(inRow, outDT)
                    Try

                        outDT.Rows.Add(outRow)
                        intTotalSavedSearches += 1
                    Catch ex2 As System.Data.ConstraintException

                    Catch ex As Exception
                        intTotalMissed += 1
                    End Try

                    MeterDialogBox.SetMeter(lSavedSearchesCount, "", "")
                Next
                ' Update runs only when there were rows; an error anywhere in this routine is
                ' shown by the Catch and the caller carries on.
                outAdapter.Update(outDT)
                '

                outRow = Nothing
            End If
        Catch ex As Exception
            MsgBox("Crashed in UpdateSavedSearches.." & vbNewLine & ex.StackTrace)
        Finally
            If savedSearchesDT IsNot Nothing Then savedSearchesDT.Dispose()
            savedSearchesDT = Nothing
            outDT.Dispose()
            outDT = Nothing
            outAdapter.Dispose()
            outAdapter = Nothing
        End Try
    End Sub
    Private Function MakeNewRow_SavedSearches(ByVal inRow As DataRow, ByRef outTable As DataTable) As DataRow
        Dim OutRow As System.Data.DataRow = outTable.NewRow()
        ' Defaults apply only when the old table lacks a column; a present column is copied as is,
        ' DBNull included.
        OutRow("NameOfSearch") = getValue(inRow, "NameOfSearch", "")
        OutRow("SavedSearch") = getValue(inRow, "SavedSearch", "")
        OutRow("Counties") = getValue(inRow, "Counties", "")
        OutRow("Selections") = getValue(inRow, "Selections", "")
        OutRow("PropType") = getValue(inRow, "PropType", "")
        OutRow("PropCodes") = getValue(inRow, "PropCodes", "")
        ' datevar is never assigned, so it holds the Date default, midnight on 1/1/0001, which
        ' fills any date column the old table lacks.
        Dim datevar As Date
        OutRow("SaleFrom") = getValue(inRow, "SaleFrom", datevar)
        OutRow("SaleTo") = getValue(inRow, "SaleTo", datevar)
        OutRow("ActionSelected") = getValue(inRow, "ActionSelected", False)
        OutRow("ActionFrom") = getValue(inRow, "ActionFrom", datevar)
        OutRow("ActionTo") = getValue(inRow, "ActionTo", datevar)
        OutRow("ValueFrom") = getValue(inRow, "ValueFrom", 0)
        OutRow("ValueTo") = getValue(inRow, "ValueTo", 0)
        OutRow("Zips") = getValue(inRow, "Zips", "")
        OutRow("Cities") = getValue(inRow, "Cities", "")
        OutRow("EquityPercent") = getValue(inRow, "EquityPercent", 0)
        OutRow("Trustee") = getValue(inRow, "Trustee", "")
        OutRow("BldgMinSqFeet") = getValue(inRow, "BldgMinSqFeet", 0)
        OutRow("LotMinSqFeet") = getValue(inRow, "LotMinSqFeet", 0)
        OutRow("ReportDate") = getValue(inRow, "ReportDate", datevar)

        Return OutRow
    End Function
#End Region

#Region "Report Configurations"
    ''' <summary>
    ''' Follows the same pattern as UpdateSavedSearches, with FlagDefault marking the template's
    ''' rows that are kept and not copied.
    ''' </summary>
    Private Sub UpdateReportConfig(ByRef outConnection As OleDbConnection)

        Dim outAdapter As New UIForeclosuresDataSetTableAdapters.ReportConfigTableAdapter
        outAdapter.Connection.ConnectionString = mydb.GetUpgradingConnectionString
        outAdapter.ClearBeforeFill = False

        Dim inDT As DataTable = Nothing
        Dim outDT As New UIForeclosuresDataSet.ReportConfigDataTable
        Try
            Dim outCommand As OleDbCommand = outConnection.CreateCommand()

            outCommand.CommandText = "Delete * From ReportConfig Where [FlagDefault] = false;"
            outCommand.ExecuteNonQuery()
            outCommand.Dispose()
            outCommand = Nothing
            inDT = mydb.makeDataTable("Select * From ReportConfig Where [FlagDefault] = false;")
            Dim iCount As Long = inDT.Rows.Count
            outDT.TableName = "ReportConfig"
            outDT.Clear()
            Dim lReportConfigCount As Long
            Dim intTotalReportConfigs As Integer
            Dim intTotalMissed As Integer
            If iCount > 0 Then
                MeterDialogBox.SetMeter(0, "Updating Saved Report Configurations..", "")
                ' The meter maximum becomes this table's row count, replacing the one set for
                ' saved searches.
                MeterDialogBox.SetMeterMax(iCount)
                My.Application.DoEvents()


                Dim outRow As DataRow
                For Each inRow As DataRow In inDT.Rows

                    lReportConfigCount += 1
                    outRow = MakeNewRow_ReportConfig(inRow, outDT)
                    Try

                        outDT.Rows.Add(outRow)
                        intTotalReportConfigs += 1
                    Catch ex2 As System.Data.ConstraintException

                    Catch ex As Exception
                        intTotalMissed += 1
                    End Try

                    MeterDialogBox.SetMeter(lReportConfigCount, "", "")
                Next
                outAdapter.Update(outDT)
                '

                outRow = Nothing
            End If
        Catch ex As Exception
            MsgBox("Crashed in UpdateReportConfig.." & vbNewLine & ex.StackTrace)
        Finally
            If inDT IsNot Nothing Then inDT.Dispose()
            inDT = Nothing
            outDT.Dispose()
            outDT = Nothing
            outAdapter.Dispose()
            outAdapter = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Only ConfigName and SelectedFields are copied; every other column of the new row keeps the
    ''' value NewRow gave it.
    ''' </summary>
    Private Function MakeNewRow_ReportConfig(ByVal inRow As DataRow, ByRef outTable As DataTable) As DataRow
        Dim OutRow As System.Data.DataRow = outTable.NewRow()
        OutRow("ConfigName") = getValue(inRow, "ConfigName", "")
        Dim sf As String = getValue(inRow, "SelectedFields", "")
        '*** Adjust for the MailingAddress] vs [MailingCityStateZip]=> use [MailingOnly] & [MailingCitySateZip]
        '*** PropertyAddress] vs [PropertyCityStateZip] ~ = 
        OutRow("SelectedFields") = Adjust_SelectedFields(sf)

        Return OutRow
    End Function


    Private Function Adjust_SelectedFields(sfFields As String) As String
        '---------------
        '   This is specifically for when I changed the Field Names for Criteria.[FieldName] & .[FieldValue]
        ' to |MailingAddress"|MailingCityStateZip".  Before, it was "" and "MailingOnly" & "MailingCityStateZip"..
        sfFields += "|" 'make it better formatted
        ' The appended "|" lets a name at the end of the list match too; for example
        ' "Name|MailingCityStateZip" becomes "Name|MailingCityStateZip|", then
        ' "Name|MailingAddress2|".
        sfFields = sfFields.Replace("MailingCityStateZip|", "MailingAddress2|")
        sfFields = sfFields.Replace("PropertyCityStateZip|", "PropertyAddress2|")
        ' Removes the "|" added above, giving "Name|MailingAddress2"; an empty input becomes "|"
        ' and then "" again.
        sfFields = Mid(sfFields, 1, Len(sfFields) - 1)

        Return sfFields
    End Function

#End Region

    ''' <summary>
    ''' Returns the column's value when the column exists, even if that value is DBNull; nzVal, ""
    ''' unless the caller passes another, is used only when the column is absent.
    ''' </summary>
    Private Function getValue(ByRef inRow As DataRow, columnName As String, Optional nzVal As Object = "") As Object
        If inRow.Table.Columns.Contains(columnName) = True Then
            Return inRow.Item(columnName)
        Else
            Return nzVal
        End If
    End Function

    ''' <summary>
    ''' Any exception is swallowed, and control then reaches the final Return False, so a database
    ''' that cannot be read is treated as current.
    ''' </summary>
    Public Function DoesDBNeedUpdate() As Boolean
        Dim dbPath As String = GetAppDataDir() & "UI.Foreclosures.mdb"
        If My.Computer.FileSystem.FileExists(dbPath) = False Then
            Return True
        Else
            Try
                ' The Finally below runs on each Return inside this Try, so the connection opened
                ' here is always closed before the function exits.
                mydb.InitOleDBConnection()
                If DoesATableExist("CurrentVersion") = True Then
                    Dim currDBVersion As String = GetScalarUsingConnection("Select [CurrentVersion] From [CurrentVersion];")
                    If currDBVersion < My.Settings.CurrentVersion Then
                        Return True '   definitely new version of db
                    End If
                Else
                    ' A database without a CurrentVersion table is treated as needing the upgrade.
                    Return True '   new db too new
                End If
            Catch ex As Exception
                '
                '   Err..Something wrong with this,best update db
            Finally
                mydb.CloseOleDBConnection()
            End Try
        End If
        Return False    '       older version of db
    End Function


    ''' <summary>
    ''' Tries sFile first, then prefix_1, prefix_2 and so on, where the prefix comes from FirstWord;
    ''' if "X UI.OutDated.mdb" and "X_1 UI.OutDated.mdb" both exist, it returns "X_2
    ''' UI.OutDated.mdb".
    ''' </summary>
    Private Function getBackupName(ByVal sFile As String) As String
        Dim sFilePrefix As String = FirstWord(sFile)
        Dim iCount As Integer = 1
        Dim folder As String = GetAppDataDir()
        Do While My.Computer.FileSystem.FileExists(folder & "\" & sFile) = True
            sFile = sFilePrefix & "_" & iCount & " UI.OutDated.mdb"
            iCount += 1
        Loop
        Return sFile
    End Function
End Module
