' Helpers for an OLE DB database: reading column names and table existence, running commands and
' scalar queries, emptying tables and building INSERT pieces. Several methods share the
' module-wide myOleDBConnection, some reopening it through InitOleDBConnection when it is missing
' or closed, while doQueryCmdMakeConnection uses a connection of its own for each command. nz and
' addQueryArg are string helpers the geocoding code uses to read rows and join address parts.
Imports System.Data.OleDb
Imports System.IO
Imports System.Reflection
Imports System.Runtime.InteropServices
Module HelpDB


    Function getFieldsInTable(ByVal table As String, ByVal keyField As String) As String()
        Dim sQuery As String, myReader As OleDbDataReader, myCmd As OleDbCommand, fieldName As String
        Dim retval() As String = {""}

        fieldName = ""
        ' Where [key] is Null plus SchemaOnly reads only column metadata; table T and key ID give
        ' Select * From [T] Where [ID] is Null;. The shared connection is used as it stands and
        ' must already be open.
        sQuery = "Select * From [zTable] Where [zKey] is Null;"
        sQuery = Replace(Replace(sQuery, "zTable", table), "zKey", keyField)
        myCmd = New OleDbCommand(sQuery, myOleDBConnection)
        myReader = myCmd.ExecuteReader(CommandBehavior.SchemaOnly)

        With myReader
            ' A table with no columns yields a single empty string, not an empty array.
            If .FieldCount < 1 Then .Close() : Return retval
            ReDim retval(.FieldCount - 1)

            For i As Integer = 0 To .FieldCount - 1
                fieldName = .GetName(i)
                retval(i) = fieldName

            Next
            .Close()
        End With

        Return retval

    End Function

    ''' <summary>
    ''' Returns value as a String, or NullValue (an empty string if omitted) for DBNull, so
    ''' nz(DBNull.Value, 0) gives "0". NullValue is ByRef, so a variable passed in as Nothing
    ''' becomes an empty string.
    ''' </summary>
    Public Function nz(ByVal value As Object, Optional ByRef NullValue As Object = Nothing) As String
        NullValue = IIf(IsNothing(NullValue), "", NullValue)

        If IsDBNull(value) Then
            Return NullValue
        End If

        Return value

    End Function
    ''' <summary>
    ''' ("a", "b", "AND") gives "a AND b"; with flagSpaced False, ("a", "b", ",") gives "a,b". An
    ''' empty addArg returns queryStr unchanged, and an empty queryStr returns addArg alone with no
    ''' separator.
    ''' </summary>
    Public Function addQueryArg(ByVal queryStr As String, ByVal addArg As String, ByVal seperator As String, Optional ByVal flagSpaced As Boolean = True) As String
        Dim space As String = IIf(flagSpaced, " ", "")
        If addArg = "" Then Return queryStr 'there is no argument added.. so return original

        If queryStr = "" Then
            'do nothing
        Else
            queryStr = queryStr & space & seperator & space
        End If

        queryStr = queryStr & addArg
        Return queryStr

    End Function

    Public Function doQueryCmdUsingConnection(ByVal doQuery As String, Optional ByVal flagShowErrors As Boolean = True) As Long
        Dim myNumRowsChanged As Long
        'Returns number of rows affected.

        If myOleDBConnection Is Nothing Then InitOleDBConnection()
        If myOleDBConnection.State = ConnectionState.Closed Then InitOleDBConnection()

        ' With flagShowErrors a failure is shown in a message box and 0 is returned; without it
        ' the exception reaches the caller.
        If flagShowErrors Then
            Try
                myOLEDBCommand = New OleDbCommand(doQuery, myOleDBConnection)
                myNumRowsChanged = myOLEDBCommand.ExecuteNonQuery()

            Catch ex As System.Exception
                MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            End Try
        Else
            myOLEDBCommand = New OleDbCommand(doQuery, myOleDBConnection)
            myNumRowsChanged = myOLEDBCommand.ExecuteNonQuery()

        End If
        Return myNumRowsChanged
    End Function
    ''' <summary>
    ''' Opens and closes its own connection from gMyConnectionString, independent of the shared
    ''' connection's state.
    ''' </summary>
    Public Function doQueryCmdMakeConnection(ByVal doQuery As String) As Integer
        'Returns number of rows affected.

        Dim myConnection As OleDbConnection = New OleDbConnection(gMyConnectionString)
        myConnection.Open()

        Dim myCmd As New OleDbCommand(doQuery, myConnection)
        Dim numrowsAffected As Integer = myCmd.ExecuteNonQuery
        myCmd.Dispose() : myCmd = Nothing

        myConnection.Close() : myConnection = Nothing
        Return numrowsAffected
    End Function

    Public Function GetScalarUsingConnection(ByVal sSql As String) As String

        If myOleDBConnection Is Nothing Then InitOleDBConnection()
        If (Not myOleDBConnection.State = ConnectionState.Open) Then myOleDBConnection.Open()


        ' Retrieves a single value (for example, an aggregate value) from a database
        Dim command As OleDbCommand
        command = myOleDBConnection.CreateCommand

        command.CommandText = sSql
        ' ExecuteScalar gives the first column of the first row, converted to String here; with no
        ' rows it is Nothing.
        Dim retval As String = command.ExecuteScalar() 'return first available result
        command.Dispose() : command = Nothing

        Return retval


    End Function
    ''' <summary>
    ''' Deletes every row, then polls every half second (1 / 2 is 0.5, as / divides as floating
    ''' point) until the count of non-null [ID], or of KeyName when given, is 0. Any exception
    ''' returns False. The shared connection must already be open.
    ''' </summary>
    Public Function ClearTable(ByVal tablename As String, Optional ByVal KeyName As String = "") As Boolean
        Dim cmd As New OleDbCommand("DELETE * FROM [" & tablename & "]", myOleDBConnection)

        Try
            cmd.ExecuteNonQuery()
            Dim cnt As Object
            Dim sQuery As String


            Do
                PauseProgram(1 / 2)

                sQuery = "Select Count([ID]) From [" & tablename & "] Where [ID] is Not Null;"
                If KeyName <> "" Then
                    sQuery = Replace(sQuery, "[ID]", "[" & KeyName & "]")
                End If

                cmd = New OleDbCommand(sQuery, myOleDBConnection)
                cnt = cmd.ExecuteScalar()
                If (cnt > 0) Then

                Else
                    Exit Do
                End If
            Loop
            Return True

        Catch ex As Exception
            Return False
        Finally
            cmd = Nothing
        End Try
    End Function
    Public Function IsDataTableInDataSet(ByVal tableName As String, ByRef aDataSet As DataSet) As Boolean
        Dim curTable As DataTable
        For Each curTable In aDataSet.Tables
            ' Names are compared case-insensitively through UCase.
            If UCase(curTable.TableName) = UCase(tableName) Then
                Return True
            End If
        Next
        Return False
    End Function

    Public Sub showDataSetTables(ByRef aDataSet As DataSet)
        Dim curTable As DataTable
        For Each curTable In aDataSet.Tables

        Next
    End Sub
    Public Function makeListForInsertSQL(ByVal fieldnames As Object, Optional ByVal strLeft As String = "", Optional ByVal strRight As String = "") As String
        Dim fname As String, newf As String
        Dim fieldnamelist As String = ""

        For Each fname In fieldnames
            ' Names are wrapped, with single quotes removed, only when strLeft is given; quoted
            ' 'True' and 'False' are then unquoted, so {"x", "True"} with ' and ' gives ('x',
            ' True).
            newf = IIf(strLeft <> "", strLeft & Replace(fname, "'", "") & strRight, fname)
            fieldnamelist = IIf(fieldnamelist <> "", fieldnamelist & ", " & newf, newf)
        Next

        fieldnamelist = Replace(Replace(fieldnamelist, "'True'", "True"), "'False'", "False")
        Return "(" & fieldnamelist & ")"

    End Function

    Public Function makeValuesForInsertSQL(ByVal fieldValues As Object) As String
        Dim fValue, fieldValuelist As String
        fieldValuelist = ""
        For Each fValue In fieldValues
            ' Single quotes and commas are stripped and the text uppercased; empty values become
            ' NULL, so {"O'Neil", "", "1,000"} gives ('ONEIL', NULL, '1000').
            fValue = UCase(Replace(Replace(fValue, "'", ""), ",", ""))
            fValue = IIf(fValue <> "", "'" & fValue & "'", "NULL")
            fieldValuelist = IIf(fieldValuelist <> "", fieldValuelist & ", " & fValue, fValue)
        Next
        Return "(" & fieldValuelist & ")"
    End Function

    Public Sub debugPrintDataTable(ByVal myDT As DataTable)
        If myDT Is Nothing Then Exit Sub

        'first build the header line
        Dim myStr As String = ""

        For Each col As DataColumn In myDT.Columns
            myStr = myStr & vbTab & col.ColumnName
        Next

        myStr = ""

        For r As Integer = 0 To myDT.Rows.Count - 1
            ' Each row line starts with its index; cells are tab-separated, line breaks become " |
            ' " and DBNull shows as [null].
            myStr = "[" & r & "] "
            For c As Integer = 0 To myDT.Columns.Count - 1
                If Not IsDBNull(myDT.Rows(r)(c)) Then
                    myStr = IIf(myStr <> "", myStr & vbTab, "") & Replace(myDT.Rows(r)(c), vbCrLf, " | ")
                Else
                    myStr = IIf(myStr <> "", myStr & vbTab, "") & "[null]"
                End If
            Next
        Next

    End Sub
    Public Sub debugPrintDataRow(ByVal myRow As DataRow)
        Dim myStr As String = ""
        For icol As Integer = 0 To myRow.ItemArray.GetLength(0) - 1
            myStr = myStr & vbTab & nz(myRow.ItemArray(icol), "NULL")
        Next

    End Sub
    Public Function DoesATableExist(ByVal tableName As String) As Boolean
        'tests whether a table exists.

        'open the current table schema
        Dim wasOpen As Boolean = gIsConnectionOpen
        ' gIsConnectionOpen is captured before InitOleDBConnection so that CloseOleDBConnection
        ' runs afterwards only when it was false.
        InitOleDBConnection()
        Dim schemaTable As DataTable = New DataTable
        ' The restriction array filters only on table type, its fourth entry; table names are then
        ' compared in lower case.
        schemaTable = myOleDBConnection.GetOleDbSchemaTable _
              (OleDbSchemaGuid.Tables, New Object() {Nothing, Nothing, Nothing, "Table"})
        Dim mName As String

        'test for presence of the file target table
        tableName = tableName.ToLower

        For i As Integer = 0 To schemaTable.Rows.Count - 1
            'Return the value in the table name column
            mName = schemaTable.Rows(i).Item("TABLE_NAME")

            If mName.ToLower = tableName Then
                schemaTable.Dispose()
                schemaTable = Nothing
                If Not wasOpen Then
                    CloseOleDBConnection()
                End If

                Return True
            End If
        Next
        schemaTable.Dispose()
        schemaTable = Nothing


        ' With no match the function ends without Return, so it yields False.
        If Not wasOpen Then
            CloseOleDBConnection()
        End If

    End Function

End Module
