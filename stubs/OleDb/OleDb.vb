' Stands in for the Microsoft Access database engine (ACE OLEDB 12.0) behind System.Data.OleDb, over
' SQLite through Mono.Data.Sqlite: the Data Source of the connection string names a SQLite file, and
' the Access SQL the program sends is translated only where SQLite differs. This file holds the
' connection, transaction, command, parameters, reader, exception and OleDbType; OleDbAdapter.vb
' holds the data adapter and the command builder. Only the members the callers use are here.
' It is compiled as source into each project that uses OleDb, so it wins over System.Data.dll.

Namespace Global.System.Data.OleDb

    ''' <summary>The parameter types the callers pass to Parameters.Add. SQLite takes the value as it is.</summary>
    Public Enum OleDbType
        [Integer] = 3
        [Decimal] = 14
        [Date] = 7
        VarChar = 200
    End Enum

    ''' <summary>An error reported by the database engine: SQLite's message; ErrorCode is E_FAIL, as Access mostly gives.</summary>
    Public Class OleDbException
        Inherits Common.DbException

        Friend Sub New(ex As Exception)
            MyBase.New(ex.Message, ex)
            Source = ex.Source
        End Sub
    End Class

    ''' <summary>
    ''' A connection to the database file named by the Data Source of the connection string. A
    ''' Windows path (C:\MelsaDexDB\x.accdb) is taken relative to the working directory
    ''' (./C:/MelsaDexDB/x.accdb), where MONO_IOMAP lets the program's own file calls see it too.
    ''' </summary>
    Public Class OleDbConnection
        Inherits Common.DbConnection

        Friend Db As Mono.Data.Sqlite.SqliteConnection
        ''' <summary>The connection's open transaction; every command on the connection joins it.</summary>
        Friend Tx As OleDbTransaction
        Private Cs As String = ""

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            Cs = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return Cs
            End Get
            Set(value As String)
                Cs = value
            End Set
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Dim b As New Common.DbConnectionStringBuilder With {.ConnectionString = Cs}
                Dim path = CStr(b("Data Source")).Trim().Replace("\"c, "/"c)
                If path Like "[A-Za-z]:/*" Then path = "./" & path
                Return path
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return Mono.Data.Sqlite.SqliteConnection.SQLiteVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return If(Db Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        ''' <summary>
        ''' Opens the file (it must exist). WAL journaling lets one connection read while another
        ''' writes, and the busy timeout makes a writer wait for another one instead of failing.
        ''' </summary>
        Public Overrides Sub Open()
            If Db IsNot Nothing Then Throw New InvalidOperationException("The connection was not closed. The connection's current state is open.")
            ' Mono.Data.Sqlite sets the journal mode named here on every open (Delete if none is named).
            Dim c As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & DataSource & ";FailIfMissing=True;Journal Mode=WAL")
            Try
                c.Open()
                Using cmd = c.CreateCommand()
                    cmd.CommandText = "PRAGMA busy_timeout=30000"
                    cmd.ExecuteNonQuery()
                End Using
            Catch ex As Mono.Data.Sqlite.SqliteException
                c.Dispose()
                Throw New OleDbException(ex)
            End Try
            Db = c
        End Sub

        ''' <summary>Closes the file; an open transaction is rolled back, as Access does.</summary>
        Public Overrides Sub Close()
            If Db Is Nothing Then Return
            Db.Dispose()
            Db = Nothing
            Tx = Nothing
        End Sub

        Public Shadows Function BeginTransaction() As OleDbTransaction
            Return CType(BeginDbTransaction(IsolationLevel.Unspecified), OleDbTransaction)
        End Function

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As Common.DbTransaction
            If Db Is Nothing Then Throw New InvalidOperationException("BeginTransaction requires an open and available Connection.")
            Tx = New OleDbTransaction(Me, Db.BeginTransaction())
            Return Tx
        End Function

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function CreateDbCommand() As Common.DbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>A transaction on one connection. SQLite transactions belong to the connection.</summary>
    Public Class OleDbTransaction
        Inherits Common.DbTransaction

        Private ReadOnly Conn As OleDbConnection
        Friend ReadOnly SqliteTx As Mono.Data.Sqlite.SqliteTransaction

        Friend Sub New(conn As OleDbConnection, tx As Mono.Data.Sqlite.SqliteTransaction)
            Me.Conn = conn
            SqliteTx = tx
        End Sub

        Protected Overrides ReadOnly Property DbConnection As Common.DbConnection
            Get
                Return Conn
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return IsolationLevel.ReadCommitted
            End Get
        End Property

        Public Overrides Sub Commit()
            SqliteTx.Commit()
            Conn.Tx = Nothing
        End Sub

        Public Overrides Sub Rollback()
            SqliteTx.Rollback()
            Conn.Tx = Nothing
        End Sub
    End Class

    ''' <summary>
    ''' An SQL command. Each execution translates the Access SQL and builds a fresh SQLite command,
    ''' so a command can be re-run while a reader from an earlier run is still open.
    ''' </summary>
    Public Class OleDbCommand
        Inherits Common.DbCommand

        Private ReadOnly Params As New OleDbParameterCollection
        Private Conn As OleDbConnection
        Private Tran As OleDbTransaction

        Public Sub New()
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection)
            CommandText = cmdText
            Conn = connection
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection, transaction As OleDbTransaction)
            Me.New(cmdText, connection)
            Tran = transaction
        End Sub

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource

        Public Shadows Property Connection As OleDbConnection
            Get
                Return Conn
            End Get
            Set(value As OleDbConnection)
                Conn = value
            End Set
        End Property

        Protected Overrides Property DbConnection As Common.DbConnection
            Get
                Return Conn
            End Get
            Set(value As Common.DbConnection)
                Conn = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows Property Transaction As OleDbTransaction
            Get
                Return Tran
            End Get
            Set(value As OleDbTransaction)
                Tran = value
            End Set
        End Property

        Protected Overrides Property DbTransaction As Common.DbTransaction
            Get
                Return Tran
            End Get
            Set(value As Common.DbTransaction)
                Tran = CType(value, OleDbTransaction)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return Params
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As Common.DbParameterCollection
            Get
                Return Params
            End Get
        End Property

        Public Overrides Function ExecuteNonQuery() As Integer
            Using c = MakeCommand()
                Try
                    Return c.ExecuteNonQuery()
                Catch ex As Mono.Data.Sqlite.SqliteException
                    Throw New OleDbException(ex)
                End Try
            End Using
        End Function

        ''' <summary>The first column of the first row, typed as the reader gives it (a count is an Integer).</summary>
        Public Overrides Function ExecuteScalar() As Object
            Using r = ExecuteReader()
                Return If(r.Read(), r.GetValue(0), Nothing)
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return CType(ExecuteDbDataReader(CommandBehavior.Default), OleDbDataReader)
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As Common.DbDataReader
            Dim c = MakeCommand()
            Try
                Return New OleDbDataReader(c.ExecuteReader(behavior), c)
            Catch ex As Mono.Data.Sqlite.SqliteException
                Throw New OleDbException(ex)
            End Try
        End Function

        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As Common.DbParameter
            Return New OleDbParameter
        End Function

        ''' <summary>
        ''' Builds the SQLite command: translated text, the placeholders bound by position to this
        ''' command's parameters, and the connection's open transaction.
        ''' </summary>
        Private Function MakeCommand() As Mono.Data.Sqlite.SqliteCommand
            If Conn Is Nothing OrElse Conn.Db Is Nothing Then Throw New InvalidOperationException("The command requires an open and available Connection.")
            Dim c = Conn.Db.CreateCommand()
            Dim n As Integer
            c.CommandText = Translate(CommandText, n)
            If Conn.Tx IsNot Nothing Then c.Transaction = Conn.Tx.SqliteTx
            For i = 0 To n - 1
                c.Parameters.AddWithValue("@p" & i, If(i < Params.Count, ToDb(Params.L(i).Value), DBNull.Value))
            Next
            Return c
        End Function

        Private Shared ReadOnly Inv As Globalization.CultureInfo = Globalization.CultureInfo.InvariantCulture
        Private Shared ReadOnly UsFormats As String() = {"M/d/yyyy", "M/d/yyyy h:mm tt", "M/d/yyyy h:mm:ss tt", "M/d/yyyy H:mm", "M/d/yyyy H:mm:ss"}

        ''' <summary>Reads 'M/d/yyyy[ h:mm[:ss][ AM/PM]]', the shape of a date typed or formatted in the US.</summary>
        Private Shared Function UsDate(s As String, ByRef d As Date) As Boolean
            Return Date.TryParseExact(s.Trim(), UsFormats, Inv, Globalization.DateTimeStyles.None, d)
        End Function

        ''' <summary>Dates are stored as 'yyyy-MM-dd HH:mm:ss' text, which sorts and compares as dates.</summary>
        Private Shared Function Iso(d As Date) As String
            Return d.ToString("yyyy-MM-dd HH:mm:ss", Inv)
        End Function

        ''' <summary>
        ''' A parameter value as stored: dates (and strings shaped like US dates) as ISO text,
        ''' Boolean as 1/0, Single as the Double of its decimal digits, Nothing as NULL.
        ''' </summary>
        Private Shared Function ToDb(v As Object) As Object
            Dim d As Date
            If v Is Nothing Then Return DBNull.Value
            If TypeOf v Is Date Then Return Iso(CDate(v))
            If TypeOf v Is Boolean Then Return If(CBool(v), 1, 0)
            If TypeOf v Is Single Then Return CDbl(CDec(v))
            If TypeOf v Is String AndAlso UsDate(CStr(v), d) Then Return Iso(d)
            Return v
        End Function

        ''' <summary>
        ''' Translates the Access SQL where SQLite differs: "?" and @name placeholders become @p0..n
        ''' by position (n returns their count); @@IDENTITY is the last autonumber inserted on this
        ''' connection; #date# literals and quoted US dates become ISO text; "delete * from"; TOP n
        ''' becomes LIMIT n; the T-SQL CONVERT(decimal, DateDiff(mi, a, b)) of the time clock; and
        ''' INSERT INTO t SELECT * FROM s takes the columns the two tables share by name, as Access does.
        ''' </summary>
        Private Function Translate(sql As String, ByRef n As Integer) As String
            Dim k = 0
            Dim opt = Text.RegularExpressions.RegexOptions.IgnoreCase Or Text.RegularExpressions.RegexOptions.Singleline
            sql = Text.RegularExpressions.Regex.Replace(sql, "'(?:[^']|'')*'|\[[^\]]*\]|#([^#']*)#|@@identity\b|\?|@\w+",
                Function(m)
                    Dim d As Date
                    Select Case m.Value(0)
                        Case "'"c
                            If UsDate(m.Value.Substring(1, m.Length - 2), d) Then Return "'" & Iso(d) & "'"
                        Case "#"c
                            If Date.TryParse(m.Groups(1).Value, Inv, Globalization.DateTimeStyles.None, d) Then Return "'" & Iso(d) & "'"
                        Case "["c
                        Case Else
                            If m.Value.StartsWith("@@") Then Return "last_insert_rowid()"
                            k += 1
                            Return "@p" & (k - 1)
                    End Select
                    Return m.Value
                End Function, opt)
            n = k
            sql = Text.RegularExpressions.Regex.Replace(sql, "\bdelete\s*\*\s*from\b", "delete from", opt)
            sql = Text.RegularExpressions.Regex.Replace(sql, "^(\s*select\s+(?:distinct\s+)?)top\s+(\d+)\s+(.*)$", "$1$3 LIMIT $2", opt)
            sql = Text.RegularExpressions.Regex.Replace(sql, "convert\s*\(\s*decimal\s*\(\s*\d+\s*,\s*(\d+)\s*\)\s*,\s*datediff\s*\(\s*mi\s*,\s*([^,]+?)\s*,\s*([^)]+?)\s*\)\s*\)",
                                                        "round((julianday($3)-julianday($2))*1440,$1)", opt)
            Dim ins = Text.RegularExpressions.Regex.Match(sql, "^\s*insert\s+into\s+(\[?\w+\]?)\s+select\s+\*\s+from\s+(\[?\w+\]?)(.*)$", opt)
            If ins.Success Then
                Dim from = Columns(ins.Groups(2).Value)
                Dim cols = String.Join(",", Columns(ins.Groups(1).Value).Where(Function(c) from.Contains(c, StringComparer.OrdinalIgnoreCase)).Select(Function(c) "[" & c & "]"))
                sql = "INSERT INTO " & ins.Groups(1).Value & " (" & cols & ") SELECT " & cols & " FROM " & ins.Groups(2).Value & ins.Groups(3).Value
            End If
            Return sql
        End Function

        Private Function Columns(table As String) As List(Of String)
            Dim cols As New List(Of String)
            Using c = Conn.Db.CreateCommand()
                c.CommandText = "PRAGMA table_info(""" & table.Trim("["c, "]"c) & """)"
                Using r = c.ExecuteReader()
                    While r.Read()
                        cols.Add(CStr(r("name")))
                    End While
                End Using
            End Using
            Return cols
        End Function
    End Class

    ''' <summary>A command parameter. Only its position matters; the name is kept for the command builder.</summary>
    Public Class OleDbParameter
        Inherits Common.DbParameter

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

    ''' <summary>The parameters of a command, bound to its placeholders in the order they were added.</summary>
    Public Class OleDbParameterCollection
        Inherits Common.DbParameterCollection

        Friend ReadOnly L As New List(Of OleDbParameter)

        Public Function AddWithValue(parameterName As String, value As Object) As OleDbParameter
            L.Add(New OleDbParameter With {.ParameterName = parameterName, .Value = value})
            Return L(L.Count - 1)
        End Function

        Public Overloads Function Add(parameterName As String, oleDbType As OleDbType, Optional size As Integer = 0) As OleDbParameter
            L.Add(New OleDbParameter With {.ParameterName = parameterName, .Size = size})
            Return L(L.Count - 1)
        End Function

        Public Overloads Overrides Function Add(value As Object) As Integer
            L.Add(CType(value, OleDbParameter))
            Return L.Count - 1
        End Function

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return L.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return L
            End Get
        End Property

        Public Overrides Sub AddRange(values As Array)
            For Each v In values
                Add(v)
            Next
        End Sub

        Public Overrides Sub Clear()
            L.Clear()
        End Sub

        Public Overloads Overrides Function Contains(value As Object) As Boolean
            Return L.Contains(TryCast(value, OleDbParameter))
        End Function

        Public Overloads Overrides Function Contains(value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(array As Array, index As Integer)
            CType(L, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return L.GetEnumerator()
        End Function

        Public Overloads Overrides Function IndexOf(value As Object) As Integer
            Return L.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overloads Overrides Function IndexOf(parameterName As String) As Integer
            Return L.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(index As Integer, value As Object)
            L.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(value As Object)
            L.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overloads Overrides Sub RemoveAt(index As Integer)
            L.RemoveAt(index)
        End Sub

        Public Overloads Overrides Sub RemoveAt(parameterName As String)
            L.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overloads Overrides Function GetParameter(index As Integer) As Common.DbParameter
            Return L(index)
        End Function

        Protected Overloads Overrides Function GetParameter(parameterName As String) As Common.DbParameter
            Return L(IndexOf(parameterName))
        End Function

        Protected Overloads Overrides Sub SetParameter(index As Integer, value As Common.DbParameter)
            L(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overloads Overrides Sub SetParameter(parameterName As String, value As Common.DbParameter)
            L(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub
    End Class

    ''' <summary>
    ''' Reads rows as the declared column types (Decimal, DateTime, Boolean, String, Double). SQLite's
    ''' 64-bit integers come back as Int32, Access's Long; a date cell that cannot be read is DBNull.
    ''' </summary>
    Public Class OleDbDataReader
        Inherits Common.DbDataReader

        Private ReadOnly R As Mono.Data.Sqlite.SqliteDataReader
        ''' <summary>The SQLite command behind the reader, let go with it so that the file is not kept open.</summary>
        Private ReadOnly Cmd As Mono.Data.Sqlite.SqliteCommand

        Friend Sub New(reader As Mono.Data.Sqlite.SqliteDataReader, command As Mono.Data.Sqlite.SqliteCommand)
            R = reader
            Cmd = command
        End Sub

        Default Public Overloads Overrides ReadOnly Property Item(name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property

        Default Public Overloads Overrides ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Public Overrides Function GetValue(ordinal As Integer) As Object
            Dim v As Object
            Try
                v = R.GetValue(ordinal)
            Catch ex As FormatException
                Return DBNull.Value
            End Try
            Return If(TypeOf v Is Long, CInt(v), v)
        End Function

        Public Overrides Function GetFieldType(ordinal As Integer) As Type
            Dim t = R.GetFieldType(ordinal)
            Return If(t Is GetType(Long), GetType(Integer), t)
        End Function

        ''' <summary>The key and column information that FillSchema and the command builder read.</summary>
        Public Overrides Function GetSchemaTable() As DataTable
            Dim t = R.GetSchemaTable()
            For Each row As DataRow In t.Rows
                If row("DataType") Is GetType(Long) Then row("DataType") = GetType(Integer)
            Next
            Return t
        End Function

        Public Overrides Function Read() As Boolean
            Try
                Return R.Read()
            Catch ex As Mono.Data.Sqlite.SqliteException
                Throw New OleDbException(ex)
            End Try
        End Function

        Public Overrides Sub Close()
            R.Close()
            Cmd.Dispose()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        Public Overrides Function GetValues(values() As Object) As Integer
            Dim n = Math.Min(values.Length, FieldCount)
            For i = 0 To n - 1
                values(i) = GetValue(i)
            Next
            Return n
        End Function

        Public Overrides Function IsDBNull(ordinal As Integer) As Boolean
            Return TypeOf GetValue(ordinal) Is DBNull
        End Function

        Public Overrides Function GetOrdinal(name As String) As Integer
            Return R.GetOrdinal(name)
        End Function

        Public Overrides Function GetName(ordinal As Integer) As String
            Return R.GetName(ordinal)
        End Function

        Public Overrides Function GetDataTypeName(ordinal As Integer) As String
            Return R.GetDataTypeName(ordinal)
        End Function

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return R.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return R.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return R.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return R.RecordsAffected
            End Get
        End Property

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return 0
            End Get
        End Property

        Public Overrides Function NextResult() As Boolean
            Return R.NextResult()
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New Common.DbEnumerator(Me)
        End Function

        Public Overrides Function GetBoolean(ordinal As Integer) As Boolean
            Return CBool(GetValue(ordinal))
        End Function

        Public Overrides Function GetByte(ordinal As Integer) As Byte
            Return CByte(GetValue(ordinal))
        End Function

        Public Overrides Function GetBytes(ordinal As Integer, dataOffset As Long, buffer() As Byte, bufferOffset As Integer, length As Integer) As Long
            Return R.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChar(ordinal As Integer) As Char
            Return CChar(GetValue(ordinal))
        End Function

        Public Overrides Function GetChars(ordinal As Integer, dataOffset As Long, buffer() As Char, bufferOffset As Integer, length As Integer) As Long
            Return R.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetDateTime(ordinal As Integer) As Date
            Return CDate(GetValue(ordinal))
        End Function

        Public Overrides Function GetDecimal(ordinal As Integer) As Decimal
            Return CDec(GetValue(ordinal))
        End Function

        Public Overrides Function GetDouble(ordinal As Integer) As Double
            Return CDbl(GetValue(ordinal))
        End Function

        Public Overrides Function GetFloat(ordinal As Integer) As Single
            Return CSng(GetValue(ordinal))
        End Function

        Public Overrides Function GetGuid(ordinal As Integer) As Guid
            Return R.GetGuid(ordinal)
        End Function

        Public Overrides Function GetInt16(ordinal As Integer) As Short
            Return CShort(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt32(ordinal As Integer) As Integer
            Return CInt(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt64(ordinal As Integer) As Long
            Return CLng(GetValue(ordinal))
        End Function

        Public Overrides Function GetString(ordinal As Integer) As String
            Return CStr(GetValue(ordinal))
        End Function
    End Class

End Namespace
