' Stand-in for System.Data.OleDb with the Jet 4.0 engine (Microsoft.Jet.OLEDB.4.0), which Mono does
' not implement and this machine does not have. It is a stand-in, compiled into the program only when
' it is not built on Windows: it hands the work on to SQLite through Mono.Data.Sqlite. The quoted
' Data Source of the connection string is the database file; the other keys are ignored. The Jet SQL
' the program sends is translated where SQLite differs, and values are stored and read back the way
' the program's Jet database holds them.
Imports System.Data.Common
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Enum OleDbType
        SmallInt = 2
        [Integer] = 3
        [Double] = 5
        Currency = 6
        [Date] = 7
        [Boolean] = 11
        VarWChar = 202
        LongVarWChar = 203
    End Enum

    Public NotInheritable Class OleDbSchemaGuid
        Public Shared ReadOnly Tables As Guid = New Guid("c8b52229-5cf3-11ce-ade5-00aa0044773d")
    End Class

    Public NotInheritable Class OleDbException
        Inherits DbException
        Friend Sub New(message As String, errorCode As Integer)
            MyBase.New(message, errorCode)
        End Sub
    End Class

    Public NotInheritable Class OleDbConnection
        Inherits DbConnection

        Private mConnectionString As String = ""
        Private mInner As SqliteConnection
        ' Declared type of every column in the database by column name, read once per open.
        Private mColumnTypes As Dictionary(Of String, String)

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            mConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return mConnectionString
            End Get
            Set(value As String)
                mConnectionString = If(value, "")
            End Set
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return FilePath()
            End Get
        End Property

        ''' <summary>
        ''' ServerVersion gives the SQLite library's version even while the connection is closed.
        ''' The real OleDbConnection reports the provider's version and throws
        ''' InvalidOperationException when the connection is closed.
        ''' </summary>
        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return SqliteConnection.SQLiteVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(mInner Is Nothing, ConnectionState.Closed, mInner.State)
            End Get
        End Property

        Friend ReadOnly Property Inner As SqliteConnection
            Get
                Return mInner
            End Get
        End Property

        ' The Data Source of the connection string; SQLite's own open wants "/" where the code joins
        ' paths with "\".
        Friend Function FilePath() As String
            Dim builder As New DbConnectionStringBuilder()
            builder.ConnectionString = mConnectionString
            Dim path As String = ""
            If builder.ContainsKey("Data Source") Then path = CStr(builder("Data Source"))
            If IO.Path.DirectorySeparatorChar <> "\"c Then path = path.Replace("\", "/")
            Return path
        End Function

        ''' <summary>
        ''' Calling Open on a connection that is already open builds a fresh SQLite connection here,
        ''' while the real OleDbConnection throws InvalidOperationException.
        ''' </summary>
        Public Overrides Sub Open()
            Dim path As String = FilePath()
            ' Jet refuses a file that is not there, where SQLite would make an empty one.
            If Not IO.File.Exists(path) Then Throw New OleDbException("Could not find file '" & path & "'.", -2147467259)
            mInner = New SqliteConnection("Data Source=""" & path & """")
            mInner.Open()
            mColumnTypes = Nothing
        End Sub

        Public Overrides Sub Close()
            If mInner Is Nothing Then Return
            mInner.Close()
            mInner.Dispose()
            mInner = Nothing
        End Sub

        Public Shadows Function CreateCommand() As OleDbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return CreateCommand()
        End Function

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        ''' <summary>
        ''' Every BeginTransaction call ends in NotSupportedException here, while the real
        ''' OleDbConnection starts a transaction on a Jet database.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Throw New NotSupportedException()
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        ' The tables of the database as Jet's schema rowset lists them (TABLE_NAME, TABLE_TYPE).
        Public Function GetOleDbSchemaTable(schema As Guid, restrictions As Object()) As DataTable
            ' The schema Guid and the restrictions are ignored, so every call returns the same
            ' two-column table list. The real method answers the rowset the Guid names, filters it
            ' by the restrictions and adds further columns such as TABLE_CATALOG, TABLE_SCHEMA and
            ' DESCRIPTION. It also needs an open connection, because it reads through mInner.
            Dim table As New DataTable("Tables")
            table.Columns.Add("TABLE_NAME", GetType(String))
            table.Columns.Add("TABLE_TYPE", GetType(String))
            Using cmd As New SqliteCommand("SELECT name FROM sqlite_master WHERE type = 'table' AND name NOT LIKE 'sqlite%' ORDER BY name;", mInner)
                Using reader = cmd.ExecuteReader()
                    While reader.Read()
                        table.Rows.Add(reader.GetString(0), "TABLE")
                    End While
                End Using
            End Using
            Return table
        End Function

        ' Declared SQLite type of a column (upper case), or "" when no table has that column.
        Friend Function ColumnType(columnName As String) As String
            If mColumnTypes Is Nothing Then
                mColumnTypes = New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                For Each tableName As String In GetOleDbSchemaTable(OleDbSchemaGuid.Tables, Nothing).Rows.Cast(Of DataRow).Select(Function(r) CStr(r("TABLE_NAME")))
                    Using cmd As New SqliteCommand("PRAGMA table_info([" & tableName & "]);", mInner)
                        Using reader = cmd.ExecuteReader()
                            While reader.Read()
                                mColumnTypes(reader.GetString(1)) = UCase(reader.GetString(2))
                            End While
                        End Using
                    End Using
                Next
            End If
            Dim found As String = ""
            If columnName IsNot Nothing AndAlso mColumnTypes.TryGetValue(columnName, found) Then Return found
            Return ""
        End Function

        Friend Sub ForgetColumnTypes()
            mColumnTypes = Nothing
        End Sub
    End Class

    Public NotInheritable Class OleDbCommand
        Inherits DbCommand

        Private mConnection As OleDbConnection
        Private mCommandText As String = ""
        Private ReadOnly mParameters As New OleDbParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection)
            mCommandText = cmdText
            mConnection = connection
        End Sub

        Public Overrides Property CommandText As String
            Get
                Return mCommandText
            End Get
            Set(value As String)
                mCommandText = If(value, "")
            End Set
        End Property

        ''' <summary>
        ''' CommandTimeout and CommandType are kept but never passed on to SQLite. Every command
        ''' runs as plain text, while the real OleDbCommand also accepts StoredProcedure and
        ''' TableDirect.
        ''' </summary>
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.None

        Public Shadows Property Connection As OleDbConnection
            Get
                Return mConnection
            End Get
            Set(value As OleDbConnection)
                mConnection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return mConnection
            End Get
            Set(value As DbConnection)
                mConnection = CType(value, OleDbConnection)
            End Set
        End Property

        ''' <summary>
        ''' A transaction assigned here is discarded and the getter always gives Nothing. The real
        ''' OleDbCommand keeps the transaction it is given and runs inside it.
        ''' </summary>
        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return Nothing
            End Get
            Set(value As DbTransaction)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return mParameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return mParameters
            End Get
        End Property

        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using cmd = MakeSqliteCommand()
                Try
                    Return cmd.ExecuteNonQuery()
                Catch ex As SqliteException
                    Throw JetSql.JetError(ex)
                Finally
                    If Regex.IsMatch(mCommandText, "^\s*(CREATE|ALTER|DROP)\b", RegexOptions.IgnoreCase) Then mConnection.ForgetColumnTypes()
                End Try
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using reader = ExecuteReader()
                If reader.Read() AndAlso reader.FieldCount > 0 Then Return reader.GetValue(0)
                Return Nothing
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function

        Public Shadows Function ExecuteReader(behavior As CommandBehavior) As OleDbDataReader
            Dim cmd = MakeSqliteCommand()
            Try
                Return New OleDbDataReader(cmd.ExecuteReader(behavior), cmd)
            Catch ex As SqliteException
                cmd.Dispose()
                Throw JetError(ex)
            End Try
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return ExecuteReader(behavior)
        End Function

        ' The translated statement with each ? bound by position, converted to the type of the column
        ' it is compared with or assigned to.
        Private Function MakeSqliteCommand() As SqliteCommand
            If mConnection Is Nothing OrElse mConnection.State <> ConnectionState.Open Then Throw New InvalidOperationException("ExecuteReader requires an open and available Connection.")
            Dim columns As New List(Of String)
            Dim cmd As New SqliteCommand(JetSql.Translate(mCommandText, columns), mConnection.Inner)
            For i As Integer = 0 To Math.Min(columns.Count, mParameters.Count) - 1
                Dim value As Object
                Try
                    value = JetSql.ToStored(mParameters(i).Value, mConnection.ColumnType(columns(i)))
                Catch ex As Exception When TypeOf ex Is InvalidCastException OrElse TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException
                    cmd.Dispose()
                    Throw New OleDbException("Data type mismatch in criteria expression.", -2147217913)
                End Try
                cmd.Parameters.Add(New SqliteParameter("@p" & i, value))
            Next
            Return cmd
        End Function
    End Class

    Public NotInheritable Class OleDbParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        Public Sub New(name As String, value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        Public Sub New(name As String, dataType As OleDbType)
            ParameterName = name
            OleDbType = dataType
        End Sub

        ''' <summary>
        ''' Precision and scale are accepted and then dropped, because this class has no Precision
        ''' or Scale properties. The real constructor stores both values.
        ''' </summary>
        Public Sub New(parameterName As String, dbType As OleDbType, size As Integer, direction As ParameterDirection, precision As Byte, scale As Byte, sourceColumn As String, sourceVersion As DataRowVersion, sourceColumnNullMapping As Boolean, value As Object)
            Me.New(parameterName, dbType)
            Me.Size = size
            Me.Direction = direction
            Me.SourceColumn = sourceColumn
            Me.SourceVersion = sourceVersion
            Me.SourceColumnNullMapping = sourceColumnNullMapping
            Me.Value = value
        End Sub

        ''' <summary>
        ''' OleDbType and DbType are only recorded and take no part in binding. MakeSqliteCommand
        ''' converts each value by the declared type of the column its ? meets, through ToStored.
        ''' The real OleDbParameter converts the value to its OleDbType, and setting either
        ''' OleDbType or DbType there updates the other.
        ''' </summary>
        Public Property OleDbType As OleDbType = OleDbType.VarWChar
        Public Overrides Property DbType As DbType = DbType.Object
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String = ""
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String = ""
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property SourceVersion As DataRowVersion = DataRowVersion.Current
        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
            DbType = DbType.Object
        End Sub
    End Class

    Public NotInheritable Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly mItems As New List(Of OleDbParameter)

        Public Overloads Function Add(value As OleDbParameter) As OleDbParameter
            mItems.Add(value)
            Return value
        End Function

        Public Overloads Function Add(parameterName As String, oleDbType As OleDbType) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, oleDbType))
        End Function

        Public Function AddWithValue(parameterName As String, value As Object) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, value))
        End Function

        Default Public Shadows Property Item(index As Integer) As OleDbParameter
            Get
                Return mItems(index)
            End Get
            Set(value As OleDbParameter)
                mItems(index) = value
            End Set
        End Property

        Public Overloads Overrides Function Add(value As Object) As Integer
            mItems.Add(CType(value, OleDbParameter))
            Return mItems.Count - 1
        End Function

        Public Overrides Sub AddRange(values As Array)
            For Each value As Object In values
                Add(value)
            Next
        End Sub

        Public Overrides Sub Clear()
            mItems.Clear()
        End Sub

        Public Overrides Function Contains(value As Object) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            CType(mItems, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return mItems.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return CType(mItems, ICollection).SyncRoot
            End Get
        End Property

        Public Overrides Function GetEnumerator() As IEnumerator
            Return mItems.GetEnumerator()
        End Function

        Protected Overrides Function GetParameter(index As Integer) As DbParameter
            Return mItems(index)
        End Function

        Protected Overrides Function GetParameter(parameterName As String) As DbParameter
            Return mItems(IndexOf(parameterName))
        End Function

        Public Overrides Function IndexOf(value As Object) As Integer
            Return mItems.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(parameterName As String) As Integer
            Return mItems.FindIndex(Function(p) p.ParameterName = parameterName)
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            mItems.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(value As Object)
            mItems.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(index As Integer)
            mItems.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(parameterName As String)
            mItems.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(index As Integer, value As DbParameter)
            mItems(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(parameterName As String, value As DbParameter)
            mItems(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub
    End Class

    ' Wraps SQLite's reader; Jet has no 64-bit integers, so SQLite's Int64 (autonumber, Count) reads
    ' back as Int32.
    Public NotInheritable Class OleDbDataReader
        Inherits DbDataReader

        Private ReadOnly mInner As SqliteDataReader
        Private ReadOnly mCommand As SqliteCommand

        Friend Sub New(inner As SqliteDataReader, command As SqliteCommand)
            mInner = inner
            mCommand = command
        End Sub

        Private Shared Function JetType(t As Type) As Type
            Return If(t Is GetType(Long), GetType(Integer), t)
        End Function

        Private Shared Function JetValue(value As Object) As Object
            Return If(TypeOf value Is Long, CInt(value), value)
        End Function

        Public Overrides Sub Close()
            mInner.Close()
            mCommand.Dispose()
        End Sub

        Public Overrides Function GetSchemaTable() As DataTable
            Dim schema As DataTable = mInner.GetSchemaTable()
            For Each row As DataRow In schema.Rows
                If row("DataType") Is GetType(Long) Then row("DataType") = GetType(Integer)
            Next
            Return schema
        End Function

        Public Overrides Function GetValue(ordinal As Integer) As Object
            Return JetValue(mInner.GetValue(ordinal))
        End Function

        Public Overrides Function GetValues(values As Object()) As Integer
            Dim n As Integer = Math.Min(values.Length, FieldCount)
            For i As Integer = 0 To n - 1
                values(i) = GetValue(i)
            Next
            Return n
        End Function

        Public Overrides Function GetFieldType(ordinal As Integer) As Type
            Return JetType(mInner.GetFieldType(ordinal))
        End Function

        Default Public Overrides ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property

        Public Overrides Function GetInt32(ordinal As Integer) As Integer
            Return CInt(GetValue(ordinal))
        End Function

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return mInner.Depth
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return mInner.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return mInner.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return mInner.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return mInner.RecordsAffected
            End Get
        End Property

        Public Overrides Function Read() As Boolean
            Return mInner.Read()
        End Function

        Public Overrides Function NextResult() As Boolean
            Return mInner.NextResult()
        End Function

        Public Overrides Function GetName(ordinal As Integer) As String
            Return mInner.GetName(ordinal)
        End Function

        Public Overrides Function GetOrdinal(name As String) As Integer
            Return mInner.GetOrdinal(name)
        End Function

        Public Overrides Function GetDataTypeName(ordinal As Integer) As String
            Return mInner.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function IsDBNull(ordinal As Integer) As Boolean
            Return mInner.IsDBNull(ordinal)
        End Function

        Public Overrides Function GetBoolean(ordinal As Integer) As Boolean
            Return mInner.GetBoolean(ordinal)
        End Function

        Public Overrides Function GetByte(ordinal As Integer) As Byte
            Return mInner.GetByte(ordinal)
        End Function

        Public Overrides Function GetBytes(ordinal As Integer, dataOffset As Long, buffer As Byte(), bufferOffset As Integer, length As Integer) As Long
            Return mInner.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChar(ordinal As Integer) As Char
            Return mInner.GetChar(ordinal)
        End Function

        Public Overrides Function GetChars(ordinal As Integer, dataOffset As Long, buffer As Char(), bufferOffset As Integer, length As Integer) As Long
            Return mInner.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetDateTime(ordinal As Integer) As Date
            Return mInner.GetDateTime(ordinal)
        End Function

        Public Overrides Function GetDecimal(ordinal As Integer) As Decimal
            Return mInner.GetDecimal(ordinal)
        End Function

        Public Overrides Function GetDouble(ordinal As Integer) As Double
            Return mInner.GetDouble(ordinal)
        End Function

        Public Overrides Function GetFloat(ordinal As Integer) As Single
            Return mInner.GetFloat(ordinal)
        End Function

        Public Overrides Function GetGuid(ordinal As Integer) As Guid
            Return mInner.GetGuid(ordinal)
        End Function

        Public Overrides Function GetInt16(ordinal As Integer) As Short
            Return mInner.GetInt16(ordinal)
        End Function

        Public Overrides Function GetInt64(ordinal As Integer) As Long
            Return mInner.GetInt64(ordinal)
        End Function

        Public Overrides Function GetString(ordinal As Integer) As String
            Return mInner.GetString(ordinal)
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function
    End Class

    Public NotInheritable Class OleDbDataAdapter
        Inherits DbDataAdapter

        ' The command builder fills in the statements it generates through this event.
        Public Event RowUpdating As EventHandler(Of RowUpdatingEventArgs)

        Public Sub New()
        End Sub

        Public Sub New(selectCommandText As String, selectConnectionString As String)
            SelectCommand = New OleDbCommand(selectCommandText, New OleDbConnection(selectConnectionString))
        End Sub

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return CType(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand As OleDbCommand
            Get
                Return CType(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As OleDbCommand
            Get
                Return CType(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Protected Overrides Sub OnRowUpdating(value As RowUpdatingEventArgs)
            RaiseEvent RowUpdating(Me, value)
        End Sub
    End Class

    ' Generates Jet's optimistic UPDATE / DELETE and the INSERT from the select's base table, with
    ' [ ] quoting and ? marks.
    Public NotInheritable Class OleDbCommandBuilder
        Inherits DbCommandBuilder

        Public Sub New()
            QuotePrefix = "["
            QuoteSuffix = "]"
        End Sub

        Public Sub New(adapter As OleDbDataAdapter)
            Me.New()
            DataAdapter = adapter
        End Sub

        ''' <summary>
        ''' The empty body leaves every generated parameter at the default VarWChar type with size
        ''' 0. The real builder sets each parameter's type, size, precision and scale from the
        ''' schema row. Values still reach the database converted to the column's type by
        ''' MakeSqliteCommand.
        ''' </summary>
        Protected Overrides Sub ApplyParameterInfo(parameter As DbParameter, datarow As DataRow, statementType As StatementType, whereClause As Boolean)
        End Sub

        Protected Overrides Function GetParameterName(parameterOrdinal As Integer) As String
            Return "p" & parameterOrdinal
        End Function

        Protected Overrides Function GetParameterName(parameterName As String) As String
            Return "@" & parameterName
        End Function

        Protected Overrides Function GetParameterPlaceholder(parameterOrdinal As Integer) As String
            Return "?"
        End Function

        Protected Overrides Sub SetRowUpdatingHandler(adapter As DbDataAdapter)
            If adapter Is DataAdapter Then
                RemoveHandler CType(adapter, OleDbDataAdapter).RowUpdating, AddressOf OnRowUpdating
            Else
                AddHandler CType(adapter, OleDbDataAdapter).RowUpdating, AddressOf OnRowUpdating
            End If
        End Sub

        Private Sub OnRowUpdating(sender As Object, e As RowUpdatingEventArgs)
            RowUpdatingHandler(e)
        End Sub
    End Class

    ' Jet SQL to SQLite, and values to the form the database stores.
    Friend Module JetSql
        ' The one stored form of a date, so dates compare and sort as dates.
        Friend Const StoredDateFormat As String = "yyyy-MM-dd HH:mm:ss"
        Private ReadOnly USCulture As CultureInfo = CultureInfo.GetCultureInfo("en-US")

        ' A key clash is Jet's E_FAIL with its "duplicate values" message; other failures keep
        ' SQLite's message.
        Friend Function JetError(ex As SqliteException) As OleDbException
            If ex.Message.Contains("UNIQUE constraint failed") Then
                Return New OleDbException("The changes you requested to the table were not successful because they would create duplicate values in the index, primary key, or relationship.", -2147467259)
            End If
            If CInt(ex.ErrorCode) = 19 Then Return New OleDbException(ex.Message, -2147467259)
            Return New OleDbException(ex.Message, -2147217900)
        End Function

        ' A parameter's value as the column it meets stores it: the text the import binds becomes a
        ' date, number or yes/no as Jet converts it (by the current culture).
        Friend Function ToStored(value As Object, columnType As String) As Object
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return DBNull.Value
            Select Case columnType
                Case "DATETIME"
                    Return CDate(value).ToString(StoredDateFormat, CultureInfo.InvariantCulture)
                Case "BIT"
                    Return If(CBool(value), 1, 0)
                Case "INT", "SMALLINT", "INTEGER"
                    Return CLng(value)
                Case "CURRENCY", "DOUBLE"
                    Return CDbl(value)
                Case "TEXT", "MEMO"
                    Return CStr(value)
            End Select
            If TypeOf value Is Date Then Return CDate(value).ToString(StoredDateFormat, CultureInfo.InvariantCulture)
            If TypeOf value Is Boolean Then Return If(CBool(value), 1, 0)
            If TypeOf value Is Decimal Then Return CDbl(value)
            Return value
        End Function

        ' SQLite's form of a Jet statement. Each ? becomes @p0, @p1, ...; columns receives, for each
        ' in turn, the column it is compared with or assigned to (Nothing when none).
        Friend Function Translate(jetSql As String, columns As List(Of String)) As String
            Dim sql As String = Regex.Replace(jetSql, "^\s*DELETE\s+\*\s+FROM\b", "DELETE FROM", RegexOptions.IgnoreCase)
            ' UPDATE a INNER JOIN b ON cond SET a.x = b.y  ->  UPDATE a SET x = b.y FROM b WHERE cond
            Dim m As Match = Regex.Match(sql, "^\s*UPDATE\s+(\S+)\s+INNER\s+JOIN\s+(\S+)\s+ON\s+(.+?)\s+SET\s+(.+?)\s*;?\s*$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If m.Success Then
                sql = "UPDATE " & m.Groups(1).Value & " SET " & Regex.Replace(m.Groups(4).Value, "(^|,)\s*[^\s,=]+\.", "$1 ") &
                      " FROM " & m.Groups(2).Value & " WHERE " & m.Groups(3).Value & ";"
            End If

            ' Tokens, with a kind each: w word, i [name], s string, n number, space, ? ( ) . , & and o.
            Dim toks As New List(Of String)
            Dim kinds As New List(Of String)
            Dim i As Integer = 0
            Dim marks As Integer = 0
            While i < sql.Length
                Dim c As Char = sql(i)
                Dim j As Integer = i + 1
                Dim kind As String
                Dim text As String
                If c = "'"c OrElse c = """"c Then
                    ' A quoted literal; Jet takes "..." as a string too.
                    Dim body As New Text.StringBuilder()
                    Do While j < sql.Length
                        If sql(j) = c Then
                            If j + 1 < sql.Length AndAlso sql(j + 1) = c Then
                                body.Append(c)
                                j += 2
                                Continue Do
                            End If
                            Exit Do
                        End If
                        body.Append(sql(j))
                        j += 1
                    Loop
                    j += 1
                    kind = "s"
                    text = "'" & body.ToString().Replace("'", "''") & "'"
                ElseIf c = "["c Then
                    j = sql.IndexOf("]"c, i) + 1
                    kind = "i"
                    text = sql.Substring(i, j - i)
                ElseIf c = "#"c Then
                    ' #MM/dd/yyyy# (also # d#) as the stored date text.
                    j = sql.IndexOf("#"c, i + 1) + 1
                    kind = "s"
                    text = "'" & Date.Parse(sql.Substring(i + 1, j - i - 2).Trim(), USCulture).ToString(StoredDateFormat, CultureInfo.InvariantCulture) & "'"
                ElseIf Char.IsLetter(c) OrElse c = "_"c Then
                    Do While j < sql.Length AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c)
                        j += 1
                    Loop
                    kind = "w"
                    text = sql.Substring(i, j - i)
                ElseIf Char.IsDigit(c) Then
                    Do While j < sql.Length AndAlso (Char.IsDigit(sql(j)) OrElse sql(j) = "."c)
                        j += 1
                    Loop
                    kind = "n"
                    text = sql.Substring(i, j - i)
                ElseIf Char.IsWhiteSpace(c) Then
                    Do While j < sql.Length AndAlso Char.IsWhiteSpace(sql(j))
                        j += 1
                    Loop
                    kind = " "
                    text = sql.Substring(i, j - i)
                ElseIf c = "?"c Then
                    kind = "?"
                    text = "@p" & marks
                    marks += 1
                ElseIf "().,&".IndexOf(c) >= 0 Then
                    kind = c
                    text = c
                Else
                    kind = "o"
                    text = c
                End If
                toks.Add(text)
                kinds.Add(kind)
                i = j
            End While

            ' Positions of the tokens that are not white space.
            Dim sig As List(Of Integer) = Enumerable.Range(0, toks.Count).Where(Function(t) kinds(t) <> " ").ToList()
            Dim k As Func(Of Integer, String) = Function(p) If(p >= 0 AndAlso p < sig.Count, kinds(sig(p)), "")
            Dim w As Func(Of Integer, String) = Function(p) If(k(p) = "w", UCase(toks(sig(p))), "")

            ' Jet functions SQLite names otherwise.
            For p As Integer = 0 To sig.Count - 2
                If k(p + 1) = "(" AndAlso w(p) = "MID" Then toks(sig(p)) = "substr"
                If k(p + 1) = "(" AndAlso w(p) = "CHR" Then toks(sig(p)) = "char"
            Next

            ' a & b  ->  ifnull(a,'') || ifnull(b,''), as Jet's & takes Null as empty.
            For p As Integer = 0 To sig.Count - 1
                If k(p) <> "&" Then Continue For
                Dim first As Integer = p - 1
                If k(first) = ")" Then
                    first = Matching(k, first, -1)
                    If k(first - 1) = "w" Then first -= 1
                Else
                    Do While k(first - 1) = "."
                        first -= 2
                    Loop
                End If
                Dim last As Integer = p + 1
                If k(last) = "(" OrElse (k(last) = "w" AndAlso k(last + 1) = "(") Then
                    If k(last) = "w" Then last += 1
                    last = Matching(k, last, 1)
                Else
                    Do While k(last + 1) = "."
                        last += 2
                    Loop
                End If
                toks(sig(first)) = "ifnull(" & toks(sig(first))
                toks(sig(p - 1)) &= ",'')"
                toks(sig(p)) = "||"
                toks(sig(p + 1)) = "ifnull(" & toks(sig(p + 1))
                toks(sig(last)) &= ",'')"
            Next

            ' The column each ? meets: by position in INSERT's lists, else the name before the operator.
            Dim insertColumns As New List(Of String)
            Dim insertValues As New Dictionary(Of Integer, Integer)
            If w(0) = "INSERT" Then
                Dim p As Integer = 0
                Do While p < sig.Count AndAlso k(p) <> "("
                    p += 1
                Loop
                p += 1
                Do While p < sig.Count AndAlso k(p) <> ")"
                    If k(p) = "i" OrElse k(p) = "w" Then insertColumns.Add(toks(sig(p)).Trim("["c, "]"c))
                    p += 1
                Loop
                Do While p < sig.Count AndAlso k(p) <> "("
                    p += 1
                Loop
                Dim item As Integer = 0
                Dim depth As Integer = 0
                For q As Integer = p + 1 To sig.Count - 1
                    If k(q) = "(" Then depth += 1
                    If k(q) = ")" Then depth -= 1
                    If depth < 0 Then Exit For
                    If depth = 0 AndAlso k(q) = "," Then item += 1
                    If k(q) = "?" AndAlso (k(q - 1) = "(" OrElse k(q - 1) = ",") AndAlso (k(q + 1) = ")" OrElse k(q + 1) = ",") Then insertValues(q) = item
                Next
            End If
            For p As Integer = 0 To sig.Count - 1
                If k(p) <> "?" Then Continue For
                Dim column As String = Nothing
                If insertValues.ContainsKey(p) Then
                    If insertValues(p) < insertColumns.Count Then column = insertColumns(insertValues(p))
                Else
                    Dim q As Integer = p - 1
                    If w(q) = "LIKE" Then
                        q -= 1
                    Else
                        Do While k(q) = "o"
                            q -= 1
                        Loop
                    End If
                    If q < p - 1 AndAlso (k(q) = "i" OrElse k(q) = "w") Then column = toks(sig(q)).Trim("["c, "]"c)
                End If
                columns.Add(column)
            Next

            Return String.Concat(toks)
        End Function

        ' Position of the bracket matching the one at p, searching in direction dir (1 or -1).
        Private Function Matching(k As Func(Of Integer, String), p As Integer, dir As Integer) As Integer
            Dim depth As Integer = 0
            Do While k(p) <> ""
                If k(p) = "(" Then depth += dir
                If k(p) = ")" Then depth -= dir
                If depth = 0 Then Return p
                p += dir
            Loop
            Return p - dir
        End Function
    End Module

End Namespace
