' Manages a Jet database file in the application data folder: it builds the connection string,
' opens and closes one shared connection, imports ".ion" data files row by row into the input
' table, exports tables to CSV, fills grid and criteria tables, and builds three-across mailing
' label rows. An import runs in a fixed order. importAllCSVs copies each file and calls importCSV.
' importCSV reads the header through IndexFieldsToAlter, which fills the column positions in
' myImportFields. Each later row is normalized in place by AlterFieldsToAlter and then passed to
' writeEntireRecSet or writeCancellation. Those two write methods update the module-level record
' counters that importAllCSVs reports at the end.
Imports System.Data.OleDb
Imports System.Text
Imports System.Reflection
Imports System.IO

Module mydb
    Const cMailingTableName As String = "MailingLabels"
    Public Const cDBName As String = "UI.Foreclosures.mdb"
    Public Const cBackupDBName As String = "Backup.UI.Foreclosures.mdb"
    ''' <summary>
    ''' Prefixes the main file name, giving "[S].UI.Foreclosures.mdb".
    ''' </summary>
    Public Const cRenameDBName As String = "[S]." & cDBName

    'Field Datatypes
    Private Const dtBool As String = "System.Boolean"
    Private Const dtText As String = "System.String"
    Private Const dtDate As String = "System.DateTime"
    Private Const dtLong As String = "System.Int64"

    'Data Tables for Main Datagrid.

    Public tableName As String = "inputTable"

    ''' <summary>
    ''' Replaced on every call to fillReportsTable.
    ''' </summary>
    Public dtReports As DataTable
    ''' <summary>
    ''' Filled by fillCriteriaTable and read by fillMailingTableFromRS when the MailTo option is
    ''' off.
    ''' </summary>
    Public dtCriteria As DataTable

    'Queries
    Public gQryStrCriteria As String

    ''' <summary>
    ''' The one shared connection: the write methods, CreateSubdivisionsTable and
    ''' isSavedSearchADefault run commands on it, and the fill methods read its ConnectionString.
    ''' </summary>
    Public myOLEDBAdapter As New OleDbDataAdapter
    Public myOleDBConnection As OleDbConnection
    Public myOLEDBCommand As OleDbCommand
    Public gMyConnectionString As String
    ''' <summary>
    ''' Set by InitOleDBConnection and cleared by CloseOleDBConnection; CreateSubdivisionsTable
    ''' reads it to decide whether to close afterwards.
    ''' </summary>
    Public gIsConnectionOpen As Boolean

    ''' <summary>
    ''' These four counters are reset at the start of importAllCSVs, raised by the write methods,
    ''' and formatted into the final import summary.
    ''' </summary>
    Private gRecordsAdded As Long
    Private gRecordsMissed As Long
    Private gRecordsCancelled As Long
    Private gRecordsDups As Long

    ''' <summary>
    ''' Replaces the "[Where]\" token, backslash included, with the application data folder, so that
    ''' folder path must end in a separator: a folder of "C:\Data\" gives a data source of
    ''' "C:\Data\UI.Foreclosures.mdb". This must run before InitOleDBConnection, which opens with
    ''' gMyConnectionString.
    ''' </summary>
    Sub initMyDatabase()

        Dim myConnString As String
        Dim aString As String
        myConnString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=""[Where]\UI.Foreclosures.mdb"";Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        aString = myFiles.GetAppDataDir()
        myConnString = Replace(myConnString, "[Where]\", aString)

        gMyConnectionString = myConnString
    End Sub
    ''' <summary>
    ''' Builds the same string for a different file name and returns it without storing it, so the
    ''' shared connection and gMyConnectionString are unaffected.
    ''' </summary>
    Function GetUpgradingConnectionString()
        Dim myConnString As String
        Dim aString As String
        myConnString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=""[Where]\UI.NewForeclosures.mdb"";Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        aString = myFiles.GetAppDataDir()
        myConnString = Replace(myConnString, "[Where]\", aString)
        Return myConnString
    End Function
    Public Sub closeMyDatabase()
        ' Lets each Dispose below run even when an earlier field is Nothing or has already been
        ' disposed.
        On Error Resume Next
        dtReports.Dispose()
        dtCriteria.Dispose()
        myOLEDBAdapter.Dispose()
        myOLEDBCommand.Dispose()
        If myOleDBConnection IsNot Nothing Then
            If myOleDBConnection.State <> ConnectionState.Open Then myOleDBConnection.Close()
            myOleDBConnection.Dispose()
        End If
    End Sub

    ''' <summary>
    ''' Reuses a connection that is already open. When there is none, or the existing one is not
    ''' open, a new connection is built from gMyConnectionString and opened.
    ''' </summary>
    Public Sub InitOleDBConnection()
        If myOleDBConnection Is Nothing Then
            'Continue
        ElseIf myOleDBConnection.State = ConnectionState.Open Then
            Return
        End If
        gIsConnectionOpen = True
        myOleDBConnection = New OleDbConnection(gMyConnectionString)
        myOleDBConnection.Open()
    End Sub

    ''' <summary>
    ''' Does nothing if there is no connection or it is already closed. Otherwise it closes,
    ''' disposes and clears the field, so the next InitOleDBConnection builds a fresh object.
    ''' Methods that read myOleDBConnection.ConnectionString need InitOleDBConnection to have run
    ''' again after this.
    ''' </summary>
    Public Sub CloseOleDBConnection()
        If myOleDBConnection Is Nothing Then Return
        If myOleDBConnection.State = ConnectionState.Closed Then Return
        gIsConnectionOpen = False
        myOleDBConnection.Close()
        myOleDBConnection.Dispose()
        myOleDBConnection = Nothing
    End Sub


    ''' <summary>
    ''' Imports the chosen files one at a time. Each file is copied into the application data
    ''' folder, imported from that copy, and the copy is then deleted. After the loop it writes a
    ''' summary, removes outdated records, refreshes property type codes and closes the connection.
    ''' The IsImporting registry key is held True for the whole run.
    ''' </summary>
    Public Sub importAllCSVs(ByVal fileNames() As String)
        MDIForm.Cursor = Cursors.WaitCursor
        regKeys.SetKey_IsImporting(True)
        gRecordsAdded = 0
        gRecordsMissed = 0
        gRecordsCancelled = 0
        gRecordsDups = 0
        Dim lastResultString As String = ""
        ' The progress line shown in the meter. For three files it reads "Importing 3 files.."
        ' first, then "Importing 3 Files - 2 Remaining." and then "1 Remaining." as the files
        ' finish.
        Dim aString As String = "Importing " & fileNames.Length & " files.."
        Dim aText As String
        Dim I As Integer
        Dim sFileName As String = ""
        For I = 0 To fileNames.Length - 1
            sFileName = fileNames(I)
            ' The check is a case-insensitive ".ion" anywhere in the name. The first failing name
            ' stops the rest of the batch as a cancel does, so the cleanup below still runs; files
            ' imported before it stay in the table.
            If InStr(sFileName.ToLower, ".ion") = 0 Then
                aText = "Invalid File!" & vbCrLf & "Ion Foreclosures Update can only import in Ion Data Files (Those whose names end in .ION)" & vbCrLf & "Please select an Ion Data file and try again."
                CustomDialogBox.InitMyBox("Invalid File Format!", aText, "", "", "Ok", 0, 3, False)
                CustomDialogBox.ShowDialog()
                GoTo ImportCancelled
            End If
            Dim aName As String
            aName = My.Computer.FileSystem.GetName(sFileName)
            Dim zPath = myFiles.GetAppDataDir() + aName
            ' The import reads the working copy written to zPath, not the file the user selected.
            DeShiftFile(sFileName, zPath, "")
            ' Reuses the open connection after the first file.
            InitOleDBConnection()
            importCSV(zPath, aString, I)
            myFiles.wait_FileDeleted(zPath)
            ' flagCancelled is set outside this module. Checking it after each file skips the
            ' summary, leaves lastResultString empty and jumps straight to the cleanup.
            If flagCancelled = True Then GoTo ImportCancelled
            aString = "Importing " & fileNames.Length & " Files - " & fileNames.Length - 1 - I & " Remaining."
        Next


        MeterDialogBox.SetMeter(0, "", "Imported " & fileNames.Length & " Files!")

        If gRecordsAdded > -1 Then
            ' With 10 added, 2 missed and 3 cancelled, the text becomes "File Successfully
            ' Imported! 10 Records Added. 3 Records were Cancellations. 2 Records could not be
            ' Added."
            lastResultString = "File Successfully Imported! %sub1 Records Added. %sub2 Records could not be Added."
            If gRecordsCancelled > 0 Then lastResultString = "File Successfully Imported! %sub1 Records Added. %sub3 Records were Cancellations. %sub2 Records could not be Added."
            lastResultString = Replace(Replace(Replace(lastResultString, "%sub1", gRecordsAdded), "%sub2", gRecordsMissed), "%sub3", gRecordsCancelled)
        Else
            lastResultString = "File failed to import:" & vbCrLf & sFileName
        End If
        If gRecordsDups > 0 Then
            lastResultString = lastResultString & " " & gRecordsDups & " Records were Duplicates."
        End If
' Reached by the normal path and by both jumps, so the settings save, old-record removal, code
' update and connection close happen in every case.
ImportCancelled:
        My.Settings.subdivDirtyFlag = True
        My.Settings.Save()
        Action_RemoveOldRecs()
        MeterDialogBox.SetMeter(0, "Updating Prop Type Codes..", "")
        ' Sets PCode on every row whose PropertyUseCode has a match in PropTypes, not only on rows
        ' from this import.
        Dim aSql As String = "UPDATE InputTable INNER JOIN PropTypes ON InputTable.PropertyUseCode = PropTypes.PropUseCode SET InputTable.PCode = PropTypes.Code;"
        doQueryCmdUsingConnection(aSql, True)
        CloseOleDBConnection()
        MDIForm.Cursor = Cursors.Default
        regKeys.SetKey_IsImporting(False)
        MeterDialogBox.CallMeterFinished(lastResultString)
    End Sub

    ''' <summary>
    ''' Holds zero-based column positions taken from the header row, plus two per-row results that
    ''' AlterFieldsToAlter sets: flagCancellation and EquityPercent. The write methods then read
    ''' those two.
    ''' </summary>
    Structure reservedImportFields
        Dim actionDate As Integer
        Dim deedDate As Integer
        Dim mortgageDate As Integer
        Dim salePlace As Integer
        Dim saleDate As Integer
        Dim CancelDate As Integer
        Dim reportDate As Integer
        Dim fileDate As Integer
        Dim Fhava As Integer
        Dim propType As Integer
        Dim deedFileNum As Integer
        Dim mortgageFileNumber As Integer
        Dim flagCancellation As Boolean
        Dim CancelFileNumber As Integer
        Dim FileNumber As Integer
        Dim County As Integer
        Dim status As Integer
        Dim MortgageAmt As Integer
        Dim AssessedAmt As Integer
        Dim deedSalePrice As Integer
        Dim compValue As Integer
        Dim EstEquity As Integer
        Dim pos_EquityPercent As Integer
        Dim EquityPercent As String
    End Structure

    ''' <summary>
    ''' Shared by every import method and reset per file by IndexFieldsToAlter. Any known column
    ''' missing from a header keeps position 0, so reads of that field fall on the first column.
    ''' </summary>
    Private myImportFields As reservedImportFields

    ''' <summary>
    ''' The meter is sized by the line count of the file. The first parsed row is taken as the
    ''' header. Each later row is normalized and then written only if its property type passes the
    ''' import preferences.
    ''' </summary>
    Public Sub importCSV(ByVal pathName As String, ByVal fileNumMessage As String, ByVal importIndex As Integer)
        MeterDialogBox.InitMyBox("Importing File..", fileNumMessage, "Importing " & pathName, myFuncs.countLinesInCSVFile(pathName))
        ' Only the first file shows the meter dialog; later files reload the dialog that is
        ' already open.
        If importIndex = 0 Then
            MeterDialogBox.Show() 'Meter Dialog box doesn't show this message so I can force re-display here.
            MeterDialogBox.MyLoad(True)
        Else
            MeterDialogBox.MyLoad(True)
        End If

        Dim fieldsToAlter() As String

        Dim flagActionDate As Boolean = My.Settings.prefAutoActionDate
        Dim flagAllRes As Boolean = My.Settings.prefImportAllResidential
        Dim flagAllComm As Boolean = My.Settings.prefImportAllCommercial
        Dim importDays As Integer = My.Settings.prefDaysBeforeSale

        Dim delimit As String = ","

        Using textFeed As New FileIO.TextFieldParser(pathName)
            With textFeed
                .SetDelimiters(delimit)
                Dim currentRow As String()
                Dim dotCount As Double
                ' Quoted fields may contain commas without being split.
                .HasFieldsEnclosedInQuotes = True
                .TextFieldType = FileIO.FieldType.Delimited
                ' The header names become the INSERT column names in writeEntireRecSet, so they
                ' must match the table's columns.
                fieldsToAlter = .ReadFields()
                IndexFieldsToAlter(fieldsToAlter)
                While Not .EndOfData
                    Try
                        currentRow = .ReadFields()
                    Catch ex As Exception
                        ' A line the parser cannot split is counted as missed and skipped; the parser
                        ' has already moved past it.
                        gRecordsMissed += 1
                        Continue While
                    End Try
                    ' The array is a reference, so the changes made here are the values that get
                    ' written. This call also sets flagCancellation and EquityPercent for the row.
                    AlterFieldsToAlter(currentRow, flagActionDate, importDays)
                    If UBound(fieldsToAlter) <> UBound(currentRow) Then
                    End If
                    ' And binds tighter than Or, so this reads (commercial preference and
                    ' COMMERCIAL) or (residential preference and RESIDENTIAL). A row failing both
                    ' is skipped without being counted in any counter.
                    If (flagAllComm = True) And (currentRow(myImportFields.propType) = "COMMERCIAL") Or (flagAllRes = True) And (currentRow(myImportFields.propType) = "RESIDENTIAL") Then
                        'write it all
                        If myImportFields.flagCancellation = False Then
                            writeEntireRecSet(fieldsToAlter, currentRow, False)
                        Else
                            writeCancellation(fieldsToAlter, currentRow)
                        End If
                    End If
                    ' The loop also stops when the meter dialog has been closed. dotCount is the
                    ' number of rows processed, and it drives the meter.
                    If flagCancelled = True Then Exit While
                    dotCount += 1
                    If MeterDialogBox.Visible = False Then Exit While
                    MeterDialogBox.SetMeter(dotCount, "", "")

                End While
            End With
        End Using
    End Sub
    ''' <summary>
    ''' Marks an existing record as cancelled. The row is matched on FileNumber and County, and
    ''' CancelFileNumber, CancelDate and Status are updated. If no row matches, the full row is
    ''' inserted and counted as a cancellation. OleDb binds "?" placeholders by position, so the
    ''' parameters must be added in the order they appear in the SQL.
    ''' </summary>
    Function writeCancellation(ByRef fieldnames As Object, ByRef fieldValues As Object) As Boolean
        Dim cancelDate As Date
        Dim cancelFileNumber As String
        Dim fileNumber As String
        Dim County As String
        Dim status As String

        fileNumber = fieldValues(myImportFields.FileNumber)
        status = fieldValues(myImportFields.status)
        ' An empty cancel date leaves cancelDate at Nothing, which is written as Null.
        If fieldValues(myImportFields.CancelDate) <> "" Then cancelDate = fieldValues(myImportFields.CancelDate)
        cancelFileNumber = fieldValues(myImportFields.CancelFileNumber)
        County = fieldValues(myImportFields.County)



        Dim aSQL As String = "Update [" & tableName & "] Set " & "[CancelFileNumber] = ?" & ", [CancelDate] = ?" & ", [Status] = ? Where [FileNumber] = ? AND [County] = ?"
        Try
            Dim myDBCommand2 As New OleDbCommand(aSQL, myOleDBConnection)
            myDBCommand2.Parameters.AddWithValue("@CancelFileNumber", If(cancelFileNumber, ""))
            ' An unset Date equals Nothing, so the comparison is True and the parameter becomes
            ' DBNull.
            myDBCommand2.Parameters.Add("@CancelDate", OleDbType.Date).Value = IIf(cancelDate = Nothing, DBNull.Value, cancelDate)
            myDBCommand2.Parameters.AddWithValue("@Status", If(status, ""))
            myDBCommand2.Parameters.AddWithValue("@FileNumber", If(fileNumber, ""))
            myDBCommand2.Parameters.AddWithValue("@County", If(County, ""))
            Dim numRowsChanged As Integer
            numRowsChanged = myDBCommand2.ExecuteNonQuery()

            ' Passing True makes writeEntireRecSet count the insert in gRecordsCancelled rather
            ' than gRecordsAdded.
            If numRowsChanged = 0 Then
                writeCancellation = writeEntireRecSet(fieldnames, fieldValues, True)
                Exit Function
            Else
                gRecordsCancelled += 1
                Return (numRowsChanged > 0)
            End If
        Catch myDuplicate As OleDbException
            ' Jet gives this error code for many failures, so only its duplicate-values message is
            ' counted as a duplicate; the function then returns False without counting a miss.
            If myDuplicate.ErrorCode = -2147467259 And InStr(myDuplicate.Message, "duplicate values") > 0 Then
                'the record already exists
                gRecordsDups += 1
                Exit Function
            End If
            MsgBox(myDuplicate.ErrorCode & vbCrLf & myDuplicate.Message)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Reached only after an error that was not a duplicate and has already been shown to the
        ' user; the function then returns False.
        gRecordsMissed += 1
    End Function


    ''' <summary>
    ''' Builds one INSERT with a bracketed column per header name and a "?" per value. EquityPercent
    ''' is appended when the header lacks it. For header {FileNumber, County} the SQL is "INSERT
    ''' INTO inputTable ([FileNumber], [County], [EquityPercent]) VALUES (?, ?, ?);" with three
    ''' parameters. Returns True and counts an added or cancelled record on success. A duplicate
    ''' returns False and counts a duplicate. Every other failure counts a miss.
    ''' </summary>
    Function writeEntireRecSet(ByRef fieldNames As Object, ByRef fieldValues As Object, ByVal flagIncrementCancel As Boolean) As Boolean
        Dim columnList As New StringBuilder()
        Dim valueList As New StringBuilder()
        Dim paramValues As New List(Of Object)
        Dim hasEquityPercent As Boolean = False
        Dim I As Integer
        For I = 0 To UBound(fieldNames)
            Dim aName As String = CStr(fieldNames(I))
            ' A "]" inside a name would close the bracket early, so any such header rejects the
            ' row as missed.
            If InStr(aName, "]") > 0 Then
                gRecordsMissed += 1
                Return False
            End If
            ' This is a substring test, so any header containing "EquityPercent" suppresses the
            ' extra column.
            If InStr(aName, "EquityPercent") > 0 Then hasEquityPercent = True
            If I > 0 Then columnList.Append(", ")
            columnList.Append("[" & aName & "]")
        Next
        ' The placeholders follow the row's value count, not the header's. A row with a different
        ' number of fields gives unequal column and value lists, the command then fails, and the
        ' row is counted as missed.
        For I = 0 To UBound(fieldValues)
            If I > 0 Then valueList.Append(", ")
            valueList.Append("?")
            paramValues.Add(fieldValues(I))
        Next
        If hasEquityPercent = False Then
            columnList.Append(", [EquityPercent]")
            valueList.Append(", ?")
            ' Uses the percent computed by the last AlterFieldsToAlter call. When that is "",
            ' AddInsertParameter stores Null.
            paramValues.Add(myImportFields.EquityPercent)
        End If
        Dim aSQL As String = "INSERT INTO " & tableName & " (" & columnList.ToString() & ") VALUES (" & valueList.ToString() & ");"

        Try
            Dim myDBCommand2 As New OleDbCommand(aSQL, myOleDBConnection)
            For I = 0 To paramValues.Count - 1
                AddInsertParameter(myDBCommand2, "@p" & I, paramValues(I))
            Next
            Dim numRowsChanged As Integer
            numRowsChanged = myDBCommand2.ExecuteNonQuery()
            ' If the command affects no rows without raising an error, control falls through to
            ' the missed count.
            If numRowsChanged > 0 Then
                If flagIncrementCancel = False Then
                    gRecordsAdded += 1
                Else
                    gRecordsCancelled += 1
                End If

                Return True
            End If
        Catch myDuplicate As OleDbException
            If myDuplicate.ErrorCode = -2147467259 And InStr(myDuplicate.Message, "duplicate values") > 0 Then
                'the record already exists
                gRecordsDups += 1
                Exit Function
            End If
            MsgBox(myDuplicate.ErrorCode & vbCrLf & myDuplicate.Message)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        gRecordsMissed += 1
    End Function
    ''' <summary>
    ''' Nothing and "" become DBNull, so empty CSV cells are stored as Null. A Date, such as the
    ''' action date built in AlterFieldsToAlter, is bound as OleDbType.Date. Every other value has
    ''' its type inferred by AddWithValue.
    ''' </summary>
    Private Sub AddInsertParameter(ByVal aCommand As OleDbCommand, ByVal aName As String, ByVal aValue As Object)
        If aValue Is Nothing OrElse (TypeOf aValue Is String AndAlso CStr(aValue) = "") Then
            aCommand.Parameters.AddWithValue(aName, DBNull.Value)
        ElseIf TypeOf aValue Is Date Then
            aCommand.Parameters.Add(aName, OleDbType.Date).Value = aValue
        Else
            aCommand.Parameters.AddWithValue(aName, aValue)
        End If
    End Sub
    ''' <summary>
    ''' Clears every position, then records where each known header name sits. For
    ''' "FileNumber,County,Status" the positions are FileNumber 0, County 1 and status 2. Unknown
    ''' names still advance the index but are not stored. Names must match these spellings exactly.
    ''' </summary>
    Public Sub IndexFieldsToAlter(ByVal fieldNames As Object)
        Dim myIndex As Integer
        myImportFields = Nothing
        For Each aFieldName As String In fieldNames
            Select Case aFieldName
                Case "ActionDate"
                    myImportFields.actionDate = myIndex
                Case "SaleDate"
                    myImportFields.saleDate = myIndex
                Case "CancelDate"
                    myImportFields.CancelDate = myIndex
                Case "DeedDate"
                    myImportFields.deedDate = myIndex
                Case "MortgageDate"
                    myImportFields.mortgageDate = myIndex
                Case "ReportDate"
                    myImportFields.reportDate = myIndex
                Case "FileDate"
                    myImportFields.fileDate = myIndex
                Case "FhaVa"
                    myImportFields.Fhava = myIndex
                Case "PType"
                    myImportFields.propType = myIndex
                Case "SalePlace"
                    myImportFields.salePlace = myIndex
                Case "DeedFileNumber"
                    myImportFields.deedFileNum = myIndex
                Case "MortgageFileNumber"
                    myImportFields.mortgageFileNumber = myIndex
                Case "CancelFileNumber"
                    myImportFields.CancelFileNumber = myIndex
                Case "FileNumber"
                    myImportFields.FileNumber = myIndex
                Case "County"
                    myImportFields.County = myIndex
                Case "Status"
                    myImportFields.status = myIndex
                Case "MortgageAmount"
                    myImportFields.MortgageAmt = myIndex
                Case "AssessorFCV"
                    myImportFields.AssessedAmt = myIndex
                Case "DeedSalePrice"
                    myImportFields.deedSalePrice = myIndex
                Case "CompValue"
                    myImportFields.compValue = myIndex
                Case "EquityPercent"
                    myImportFields.pos_EquityPercent = myIndex
                Case "EstEquity"
                    myImportFields.EstEquity = myIndex
            End Select
            myIndex += 1
        Next
    End Sub

    ''' <summary>
    ''' Does nothing unless the preference is on. With prefDelRecsNumDays at 30, it deletes every
    ''' record whose SaleDate is earlier than 30 days before today. Rows with no SaleDate fail the
    ''' comparison and are kept.
    ''' </summary>
    Private Sub Action_RemoveOldRecs()
        If My.Settings.prefAutoRemoveRecs = False Then Exit Sub
        Dim daysBack As Double = My.Settings.prefDelRecsNumDays
        ' Jet reads #...# date literals as month/day/year, hence the fixed MM/dd/yyyy pattern; its
        ' slashes are escaped so that no culture's date separator takes their place.
        Dim cutoffDate As String = Format(DateAdd(DateInterval.Day, -1 * daysBack, Date.Today), "MM\/dd\/yyyy")
        MeterDialogBox.SetMeter(0, "Removing Outdated Records.." & vbCrLf & "(You Can Change this in Prefs)", "")
        Dim sqlDeleteOutdatedRecs As String = "Delete * From InputTable Where [SaleDate] < #" & cutoffDate & "#;"
        doQueryCmdUsingConnection(sqlDeleteOutdatedRecs, True)

    End Sub

    ''' <summary>
    ''' Rewrites the raw field strings in place into their stored forms. It covers reformatted
    ''' dates, fee numbers, spelled-out property type, sale place and loan type, an optional action
    ''' date, zeroed amounts and computed equity. It also sets flagCancellation for the row. It
    ''' relies on the positions set by IndexFieldsToAlter for the current file.
    ''' </summary>
    Public Sub AlterFieldsToAlter(ByVal fieldValues As Object, ByVal flagSetActionDate As Boolean, ByVal daysBack As Integer)
        Dim theDate As String
        Dim fileNumber As String
        Dim deedFileNumber As String
        Dim mortgageFileNumber As String
        Dim propType As String
        Dim salePlace As String
        Dim MortgageAmt As String
        Dim AssessedAmt As String
        Dim CompValue As String
        Dim DeedSalePrice As String
        Dim MortgageAmtNum As Double
        Dim AssessedAmtNum As Double
        Dim CompValueNum As Double
        Dim DeedSalePriceNum As Double

        theDate = fieldValues(myImportFields.deedDate)
        ' Empty dates stay "" and are later stored as Null.
        If theDate <> "" Then theDate = formatDate(theDate)
        fieldValues(myImportFields.deedDate) = theDate

        theDate = fieldValues(myImportFields.mortgageDate)
        If theDate <> "" Then theDate = formatDate(theDate)
        fieldValues(myImportFields.mortgageDate) = theDate

        theDate = fieldValues(myImportFields.CancelDate)
        If theDate <> "" Then theDate = formatDate(theDate)
        fieldValues(myImportFields.CancelDate) = theDate

        theDate = fieldValues(myImportFields.reportDate)
        If theDate <> "" Then theDate = formatDate(theDate)
        fieldValues(myImportFields.reportDate) = theDate

        theDate = fieldValues(myImportFields.fileDate)
        If theDate <> "" Then theDate = formatDate(theDate)
        fieldValues(myImportFields.fileDate) = theDate

        fileNumber = fieldValues(myImportFields.FileNumber)
        fieldValues(myImportFields.FileNumber) = fShortToLongFee(fileNumber)

        mortgageFileNumber = fieldValues(myImportFields.mortgageFileNumber)
        If InStr(mortgageFileNumber, "-") > 0 Then
            fieldValues(myImportFields.mortgageFileNumber) = fShortToLongFee(mortgageFileNumber)
        Else
            fieldValues(myImportFields.mortgageFileNumber) = fixMediumFee(mortgageFileNumber)
        End If

        deedFileNumber = fieldValues(myImportFields.deedFileNum)
        If InStr(deedFileNumber, "-") > 0 Then
            fieldValues(myImportFields.deedFileNum) = fShortToLongFee(deedFileNumber)
        Else
            fieldValues(myImportFields.deedFileNum) = fixMediumFee(deedFileNumber)
        End If


        propType = fieldValues(myImportFields.propType)
        ' Any value other than "R", including an empty one, becomes COMMERCIAL, so every row
        ' passes at least one side of the import filter.
        propType = IIf(propType = "R", "RESIDENTIAL", "COMMERCIAL")
        fieldValues(myImportFields.propType) = propType

        ' Upper-casing lets lower-case codes match. Values other than the three codes are kept,
        ' upper-cased.
        salePlace = fieldValues(myImportFields.salePlace).ToString().ToUpper
        If salePlace = "TO" Then salePlace = "TRUSTEES OFFICE"
        If salePlace = "PA" Then salePlace = "PROPERTY ADDRESS"
        If salePlace = "CH" Then salePlace = "COURTHOUSE"

        fieldValues(myImportFields.salePlace) = salePlace

        Dim myFha As String = fieldValues(myImportFields.Fhava)
        ' "3" becomes FHA and "2" becomes VA; any other value is written back unchanged.
        If myFha = "3" Or myFha = "2" Then
            myFha = IIf(myFha = 3, "FHA", "VA")
        End If
        fieldValues(myImportFields.Fhava) = myFha

        ' Only with the preference on is the sale date reformatted and an action date set,
        ' daysBack days before the sale date. A sale date with 10 days back gives an action date
        ' 10 days earlier, stored as a Date value.
        If flagSetActionDate = True Then
            theDate = fieldValues(myImportFields.saleDate)
            If theDate <> "" Then theDate = formatDate(theDate)
            fieldValues(myImportFields.saleDate) = theDate
            If theDate <> "" Then
                Dim myActionDate As Date
                myActionDate = fieldValues(myImportFields.saleDate)
                myActionDate = DateAdd(DateInterval.Day, -daysBack, myActionDate)
                fieldValues(myImportFields.actionDate) = CDate(formatDate(CStr(myActionDate)))
            End If
        End If
        ' Each amount that is non-numeric or zero is replaced by the number 0. A non-zero numeric
        ' amount keeps its original text.
        MortgageAmtNum = CDbl(0)
        AssessedAmtNum = CDbl(0)
        CompValueNum = CDbl(0)
        DeedSalePriceNum = CDbl(0)

        MortgageAmt = fieldValues(myImportFields.MortgageAmt)
        If IsNumeric(MortgageAmt) = True Then MortgageAmtNum = CDbl(MortgageAmt)
        If MortgageAmtNum = 0 Then fieldValues(myImportFields.MortgageAmt) = 0
        AssessedAmt = fieldValues(myImportFields.AssessedAmt)
        If IsNumeric(AssessedAmt) = True Then AssessedAmtNum = CDbl(AssessedAmt)
        If AssessedAmtNum = 0 Then fieldValues(myImportFields.AssessedAmt) = 0
        CompValue = fieldValues(myImportFields.compValue)
        If IsNumeric(CompValue) = True Then CompValueNum = CDbl(CompValue)
        If CompValueNum = 0 Then fieldValues(myImportFields.compValue) = 0
        DeedSalePrice = fieldValues(myImportFields.deedSalePrice)
        If IsNumeric(DeedSalePrice) = True Then DeedSalePriceNum = CDbl(DeedSalePrice)
        If DeedSalePriceNum = 0 Then fieldValues(myImportFields.deedSalePrice) = 0

        ' Equity is assessed minus mortgage, and the percent is measured against the mortgage.
        ' Assessed 150000 and mortgage 100000 give equity 50000 and a percent of 0.5, stored as
        ' "50". Math.Round rounds halves to even, so 12.5 gives 12.
        If AssessedAmtNum <> 0 And MortgageAmtNum <> 0 Then
            Dim myEquity As Double
            Dim myEquityPercent As Double
            myEquity = AssessedAmtNum - MortgageAmtNum
            myEquityPercent = (myEquity / MortgageAmtNum)
            myImportFields.EquityPercent = Math.Round(myEquityPercent * 100)
            fieldValues(myImportFields.EstEquity) = myEquity
        Else
            myImportFields.EquityPercent = ""
            fieldValues(myImportFields.EstEquity) = 0
        End If

        ' Only an exact "CANCELLED" routes the row to writeCancellation.
        myImportFields.flagCancellation = (fieldValues(myImportFields.status) = "CANCELLED")

    End Sub
    ''' <summary>
    ''' Writes a header of quoted column names, then one line per row. DBNull values leave an empty
    ''' cell between the commas. Any existing file at zPath is overwritten. Unless dialogs are
    ''' suppressed, a No result from the dialog opens the file.
    ''' </summary>
    Public Sub MakeCSVFromDatatable(ByVal dt As DataTable, ByVal zPath As String, Optional ByVal noUserDialogs As Boolean = False)

        Dim sb As New System.Text.StringBuilder()

        For j As Integer = 0 To dt.Columns.Count - 1
            sb.Append("""" & dt.Columns(j).ColumnName & """")
            If j < dt.Columns.Count - 1 Then sb.Append(",")
        Next
        sb.Append(vbCrLf)
        Dim serType As String = ""
        Dim item As String = ""
        Dim theVal As Object
        For i As Integer = 0 To dt.Rows.Count - 1
            For j As Integer = 0 To dt.Columns.Count - 1
                theVal = dt.Rows(i)(j)
                If Not IsDBNull(theVal) Then

                    ' The runtime type name of the value chooses its text form in getProperFormat.
                    serType = dt.Rows(i)(j).GetType().Name
                    item = getProperFormat(serType, theVal)
                    sb.Append(item)
                End If
                If j < dt.Columns.Count - 1 Then sb.Append(",")
            Next
            sb.Append(vbCrLf)
        Next

        Try

            My.Computer.FileSystem.WriteAllText(zPath, sb.ToString(), False)
            If noUserDialogs = False Then
                CustomDialogBox.InitMyBox("File Created", "Finished Creating CSV:" & vbCrLf & zPath, "", "Open File", "Ok", 0, 3, False)
                Dim myResult = CustomDialogBox.ShowDialog
                If myResult = Windows.Forms.DialogResult.No Then
                    myFiles.OpenDocument(zPath)
                End If
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Strings are wrapped in quotes. Dates use the pattern below. The listed numeric types use
    ''' ToString. Booleans become 0 or 1. Any other type, such as Int64 or Single, gives an empty
    ''' cell, and breaks into an attached debugger first.
    ''' </summary>
    Private Function getProperFormat(ByVal fieldType As String, ByVal fieldVal As Object) As String
        Dim retVal As String = ""
        Select Case fieldType
            Case "String"
                retVal = """" & fieldVal.ToString & """"
            Case "DateTime"
                ' Written in 24-hour time with no AM / PM marker, so 2:30 PM is written ending
                ' "14:30:00" and midnight ending "0:00:00".
                retVal = Format(fieldVal, "M/d/yyyy H:mm:ss")
            Case "Int16", "Decimal", "Double", "Int32"
                retVal = fieldVal.ToString
            Case "Boolean"
                ' IIf returns the Integer 0 or 1, which is stored in retVal as "0" or "1".
                retVal = IIf(fieldVal.ToString = "False", 0, 1)
            Case Else
                If Debugger.IsAttached Then Debugger.Break()
        End Select
        Return retVal
    End Function


    ''' <summary>
    ''' The local adapter shadows the module-level one and opens its own connection from the
    ''' connection string. The shared connection object must still exist, since its ConnectionString
    ''' is read here.
    ''' </summary>
    Public Sub fillReportsTable(ByVal queryStr As String)
        Dim myOLEDBAdapter As New OleDbDataAdapter(queryStr, myOLEDBConnection.ConnectionString)

        'This Table is going to be the main datagrid.
        dtReports = New DataTable(tableName, myOLEDBConnection.ConnectionString)

        dtReports.Clear()
        myOLEDBAdapter.Fill(dtReports)
        myOLEDBAdapter.Dispose()
    End Sub

    ''' <summary>
    ''' Adds the criteria text from formReport, with "[RS]" replaced by tableName. "SELECT * FROM
    ''' inputTable" with criteria "x=1" becomes "SELECT * FROM inputTable WHERE (x=1)". A query
    ''' already containing "WHERE" anywhere gets " AND (x=1)" appended instead. The result goes to
    ''' gQryStrCriteria.
    ''' </summary>
    Public Sub makeCriteriaQuery(ByVal queryStr As String)
        Dim myQueryPart As String = Replace(formReport.myQueryPart, "[RS]", tableName)
        If myQueryPart <> "" Then
            If InStr(queryStr, "WHERE") > 0 Then
                queryStr = queryStr & " AND (" & myQueryPart & ")"
            Else
                queryStr = queryStr & " WHERE (" & myQueryPart & ")"
            End If
            myFuncs.debugWrap(queryStr)
        End If
        gQryStrCriteria = queryStr
    End Sub
    ''' <summary>
    ''' Returns True only when the criteria query returns at least one row. An OleDbException is
    ''' shown and returns False. The connection is opened first so its ConnectionString can be read,
    ''' and it is closed on both paths.
    ''' </summary>
    Public Function fillCriteriaTable(ByVal queryStr As String) As Boolean

        makeCriteriaQuery(queryStr)
        queryStr = gQryStrCriteria

        InitOleDBConnection()
        Dim myOLEDBAdapter As New OleDbDataAdapter(queryStr, myOLEDBConnection.ConnectionString)
        dtCriteria = New DataTable(tableName, myOLEDBConnection.ConnectionString)
        dtCriteria.Clear()
        Try
            myOLEDBAdapter.Fill(dtCriteria)

        Catch ex As OleDbException
            ' Err reflects the exception just caught, so this shows its number and description.
            MsgBox("[" & Err.Number & "]  " & Err.Description)
            myOLEDBAdapter.Dispose() : CloseOleDBConnection()
            Return False
        End Try
        myOLEDBAdapter.Dispose()
        CloseOleDBConnection()
        If dtCriteria.Rows.Count < 1 Then Return False
        Return True
    End Function
    ''' <summary>
    ''' Same fill as fillReportsTable, but the new table is returned rather than stored, and it
    ''' needs the shared connection object to exist.
    ''' </summary>
    Public Function makeDataTable(ByVal queryStr As Object) As DataTable
        Dim myOLEDBAdapter As New OleDbDataAdapter(queryStr, myOLEDBConnection.ConnectionString)
        Dim zTable As DataTable
        zTable = New DataTable(tableName, myOLEDBConnection.ConnectionString)
        zTable.Clear()
        myOLEDBAdapter.Fill(zTable)
        myOLEDBAdapter.Dispose()
        Return zTable
    End Function

    ''' <summary>
    ''' Rebuilds the MailingLabels table. It takes the records from dtCriteria, or from every ACTIVE
    ''' record marked MailTo, and packs them three labels per row through the typed adapter. It
    ''' returns True only when there were records. When there are none it shows a message and writes
    ''' nothing.
    ''' </summary>
    Function fillMailingTableFromRS() As Boolean
        Dim labelPosition As Short
        Dim addressString As String
        Dim address1String As String
        Dim cityStateZip As String
        Dim zipCode As String
        Dim plus4 As String
        Dim isFilled As Boolean
        InitOleDBConnection()
        HelpDB.ClearTable(cMailingTableName, "")

        Dim valsToAdd As Object
        Dim ownersSelectedString As String
        Dim mailingLabelsTable As UIForeclosuresDataSet.MailingLabelsDataTable
        Dim postNetString As String
        Dim myMailingAdapter As UIForeclosuresDataSetTableAdapters.MailingLabelsTableAdapter
        Dim doUseOriginalTrustor As Boolean = formPrint.btnUseOriginalTrustor.Checked
        Dim doUseMailingAddr As Boolean = formPrint.btnUseMailingAddress.Checked
        Dim doOnlyMailTo As Boolean = formPrint.btnMailTo.Checked
        Dim myDataTable As DataTable

        Dim myCounter As Integer
        Dim numMailRows As Integer

        labelPosition = 1
        addressString = " "
        ' Twelve slots: four lines for each of three labels. The slots start as single spaces so
        ' unused labels in the last row hold a space rather than Null.
        valsToAdd = {" ", " ", " ", " ", " ", " ", " ", " ", " ", " ", " ", " "}

        mailingLabelsTable = New UIForeclosuresDataSet.MailingLabelsDataTable
        mailingLabelsTable.TableName = cMailingTableName
        mailingLabelsTable.Clear()
        myMailingAdapter = New UIForeclosuresDataSetTableAdapters.MailingLabelsTableAdapter
        ' Points the generated adapter at the same database file as the rest of the module.
        myMailingAdapter.Connection.ConnectionString = gMyConnectionString
        myMailingAdapter.ClearBeforeFill = True


        If doOnlyMailTo = False Then
            ' dtCriteria must already hold the search results; this same object is disposed at the
            ' end of the method.
            myDataTable = dtCriteria
        Else
            Dim myStr As String

            myStr = "Select * From " & tableName & " Where " & "[MailTo] = True and [Status] = 'ACTIVE';"
            myDataTable = makeDataTable(myStr)
        End If
        If myDataTable.Rows.Count = 0 Then
            Dim myText As String = "Your search returned no results! " & vbCrLf & "Click 'Criteria' on the main menu and change your criteria."
            If doOnlyMailTo = True Then
                myText = "Your search returned no results! " & vbCrLf & _
                "Try unchecking 'Use Records marked 'MailTo' on the print menu, " & vbCrLf & _
                ".. OR .." & vbCrLf & _
                "Mark the records (change the field 'MailTo') on the datagrid or singlerecview that you wish to print."
            End If

            CustomDialogBox.InitMyBox("No Results!", myText, "", "", "Ok", 180, 3, False)
            CustomDialogBox.ShowDialog()
        Else
            numMailRows = myDataTable.Rows.Count - 1
            For myCounter = 0 To numMailRows
                Dim crntRow As DataRow = myDataTable.Rows(myCounter)

                If doUseOriginalTrustor = True Then
                    ownersSelectedString = Trim(nz(crntRow("TrustorFirst")) & " " & nz(crntRow("TrustorLast")))
                Else
                    ownersSelectedString = Trim(nz(crntRow("CurrentOwnerFirst")) & " " & nz(crntRow("CurrentOwnerLast")))
                End If
                ' When both name parts are empty the name line is blank, with no "OR CURRENT
                ' RESIDENT" line.
                ownersSelectedString = IIf(ownersSelectedString <> "", ownersSelectedString & vbCrLf & "OR CURRENT RESIDENT", "")


                If doUseMailingAddr = True Then
                    addressString = nz(crntRow("MailingAddress")) & " "
                    zipCode = nz(crntRow("MailingZip"))
                    plus4 = nz(crntRow("MailingPlus4"))

                    cityStateZip = nz(crntRow("MailingCity")) & ", " & nz(crntRow("MailingState"))
                Else
                    addressString = nz(crntRow("PropertyAddress")) & " "
                    zipCode = nz(crntRow("PropertyZip"))
                    plus4 = nz(crntRow("PropertyPlus4"))

                    cityStateZip = nz(crntRow("PropertyCity")) & ", " & nz(crntRow("PropertyState"))
                End If


                ' Zip "12345" and plus4 "6789" give "123456789" for the barcode and a city-state
                ' line ending "12345-6789". Without plus4, the line ends "12345".
                address1String = zipCode & plus4
                cityStateZip = cityStateZip & " " & zipCode & IIf(plus4 <> "", "-" & plus4, "")

                ' A barcode failure leaves that label's barcode empty instead of stopping the run.
                Try
                    postNetString = PostNetCode.MD_PostNetCode(address1String, addressString)
                Catch ex As Exception
                    postNetString = ""
                End Try

                ' labelPosition cycles 1, 2, 3 to pick the left, middle or right label.
                Select Case labelPosition
                    Case 1
                        valsToAdd(0) = postNetString
                        valsToAdd(1) = ownersSelectedString
                        valsToAdd(2) = addressString
                        valsToAdd(3) = cityStateZip
                    Case 2
                        valsToAdd(4) = postNetString
                        valsToAdd(5) = ownersSelectedString
                        valsToAdd(6) = addressString
                        valsToAdd(7) = cityStateZip
                    Case 3
                        valsToAdd(8) = postNetString
                        valsToAdd(9) = ownersSelectedString
                        valsToAdd(10) = addressString
                        valsToAdd(11) = cityStateZip
                End Select


                ' After the third label the row is added and a fresh array started. Seven records
                ' give two full rows and a last row holding one label.
                If labelPosition >= 3 Then
                    mailingLabelsWriteRecord(mailingLabelsTable, valsToAdd)
                    valsToAdd = New Object() {" ", " ", " ", " ", " ", " ", " ", " ", " ", " ", " ", " "}
                    labelPosition = 1
                Else
                    labelPosition += 1
                End If
                crntRow = Nothing
            Next


            ' This writes the last, partly filled row, if there is one; nothing reaches the
            ' database until the Update call.
            If labelPosition > 1 Then mailingLabelsWriteRecord(mailingLabelsTable, valsToAdd)
            ' Sends the added rows to the database in one call.
            myMailingAdapter.Update(mailingLabelsTable)
            isFilled = True
        End If


        mailingLabelsTable.Dispose()
        myDataTable.Dispose()
        myMailingAdapter.Dispose()
        CloseOleDBConnection()
        Return isFilled
    End Function
    ''' <summary>
    ''' Copies the twelve slots into the three label column groups and adds the row. The error
    ''' handler is set only after the assignments, so errors there reach the caller. On a uniqueness
    ''' violation, Resume Next continues at Exit Sub and the row is dropped. Other errors are shown.
    ''' </summary>
    Public Sub mailingLabelsWriteRecord(ByRef aDataTable As DataTable, ByVal rowValues As Object)
        Dim aRow As DataRow
        aRow = aDataTable.NewRow
        aRow.Item("1stBarCoded") = rowValues(0)
        aRow.Item("1stName") = rowValues(1)
        aRow.Item("1stAddress") = rowValues(2)
        aRow.Item("1stCSZip") = rowValues(3)

        aRow.Item("2ndBarCoded") = rowValues(4)
        aRow.Item("2ndName") = rowValues(5)
        aRow.Item("2ndAddress") = rowValues(6)
        aRow.Item("2ndCSZip") = rowValues(7)

        aRow.Item("3rdBarCoded") = rowValues(8)
        aRow.Item("3rdName") = rowValues(9)
        aRow.Item("3rdAddress") = rowValues(10)
        aRow.Item("3rdCSZip") = rowValues(11)
        On Error GoTo anErr

        aDataTable.Rows.Add(aRow)
        Exit Sub
anErr:
        If InStr(Err.Description, "is constrained to be unique") > 0 Then Resume Next
        MsgBox(Err.Number & vbCrLf & Err.Description)
    End Sub

    ''' <summary>
    ''' Creates the Subdivisions table, with its text key, only when it does not exist, and flags
    ''' the subdivision list as dirty. The connection is closed afterwards only if gIsConnectionOpen
    ''' was False on entry, so a caller's open connection stays open.
    ''' </summary>
    Public Sub CreateSubdivisionsTable()
        Dim isConnected As Boolean = gIsConnectionOpen
        InitOleDBConnection()
        If HelpDB.DoesATableExist("Subdivisions") = False Then
            Dim sqlCreateSubdivTable As String
            sqlCreateSubdivTable = "CREATE TABLE Subdivisions ([Subdivision] Text(100), Primary Key ([Subdivision]))"
            Dim aCommand As OleDbCommand = myOleDBConnection.CreateCommand
            aCommand.CommandText = sqlCreateSubdivTable
            aCommand.ExecuteNonQuery()
            aCommand.Dispose()
            aCommand = Nothing
            My.Settings.subdivDirtyFlag = True
            My.Settings.Save()
        End If
        If isConnected = False Then CloseOleDBConnection()
    End Sub

    ''' <summary>
    ''' Returns 1 when the named search is marked default and 0 when it is not. It returns -1 when
    ''' no such search exists, because the empty scalar converts to "". With duplicate names, only
    ''' the first row is read. The connection is left open.
    ''' </summary>
    Public Function isSavedSearchADefault(ByVal sName As String) As Integer
        InitOleDBConnection()
        Dim sqlChkDefault As String = "SELECT [DefaultSearch] From SavedSearches Where [NameOfSearch] = ?;"
        Dim myCommand As OleDbCommand = myOleDBConnection.CreateCommand
        myCommand.CommandText = sqlChkDefault
        myCommand.Parameters.AddWithValue("@NameOfSearch", If(sName, ""))
        Dim sql_Value = myCommand.ExecuteScalar
        If CStr(sql_Value) = "True" Then Return 1
        If CStr(sql_Value) = "False" Then Return 0
        Return -1
    End Function

End Module
