Option Strict Off
Option Explicit On

''' <summary>
''' What the TableAdapterManagers of NewMelsaDexDBDataSet and NewMelsaDexDBDataSet1 use on each of
''' their TableAdapters: Connection, Transaction, Adapter and Update(rows). Each TableAdapter class is
''' this class over its typed DataTable. The adapter's SELECT, INSERT, UPDATE and DELETE cover the
''' table's columns: INSERT leaves out AutoIncrement columns (the database numbers them), UPDATE and
''' DELETE find the row by its primary key, or, where the table has none, by all its original values
''' (memo columns, which Access cannot compare, left out).
''' </summary>
Public Class TableAdapterBase(Of TTable As {Global.System.Data.DataTable, New})
    Inherits Global.System.ComponentModel.Component

    Private _adapter As Global.System.Data.OleDb.OleDbDataAdapter

    Private _connection As Global.System.Data.OleDb.OleDbConnection

    Private _transaction As Global.System.Data.OleDb.OleDbTransaction

    Private ReadOnly _sourceTable As String

    ''' <summary>The database table has the typed DataTable's TableName.</summary>
    Public Sub New()
        MyBase.New()
        Me._sourceTable = New TTable().TableName
    End Sub

    ''' <summary>For a typed DataTable that is the designer's second copy of a database table (SETUPTBL1).</summary>
    Protected Sub New(ByVal sourceTable As String)
        MyBase.New()
        Me._sourceTable = sourceTable
    End Sub

    Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
        Get
            If (Me._adapter Is Nothing) Then
                Me.InitAdapter()
            End If
            Return Me._adapter
        End Get
    End Property

    ''' <summary>The program's database (Module1.GetConnection) until another connection is set.</summary>
    Friend Property Connection() As Global.System.Data.OleDb.OleDbConnection
        Get
            If (Me._connection Is Nothing) Then
                Me._connection = Module1.GetConnection()
            End If
            Return Me._connection
        End Get
        Set(ByVal value As Global.System.Data.OleDb.OleDbConnection)
            Me._connection = value
            For Each command As Global.System.Data.OleDb.OleDbCommand In Me.Commands()
                command.Connection = value
            Next
        End Set
    End Property

    Friend Property Transaction() As Global.System.Data.OleDb.OleDbTransaction
        Get
            Return Me._transaction
        End Get
        Set(ByVal value As Global.System.Data.OleDb.OleDbTransaction)
            Me._transaction = value
            For Each command As Global.System.Data.OleDb.OleDbCommand In Me.Commands()
                command.Transaction = value
            Next
        End Set
    End Property

    Public Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
        Return Me.Adapter.Update(dataRows)
    End Function

    Private Function Commands() As Global.System.Data.OleDb.OleDbCommand()
        Return New Global.System.Data.OleDb.OleDbCommand() {Me.Adapter.SelectCommand, Me.Adapter.InsertCommand, Me.Adapter.UpdateCommand, Me.Adapter.DeleteCommand}
    End Function

    Private Sub InitAdapter()
        Dim table As New TTable()
        Dim columns As New Global.System.Collections.Generic.List(Of Global.System.Data.DataColumn)
        Dim tableMapping As New Global.System.Data.Common.DataTableMapping("Table", table.TableName)
        For Each column As Global.System.Data.DataColumn In table.Columns
            columns.Add(column)
            tableMapping.ColumnMappings.Add(column.ColumnName, column.ColumnName)
        Next
        Dim written = columns.FindAll(Function(c) Not c.AutoIncrement)
        Dim keys As New Global.System.Collections.Generic.List(Of Global.System.Data.DataColumn)(table.PrimaryKey)
        If (keys.Count = 0) Then
            keys = columns.FindAll(Function(c) c.MaxLength <= 255)
        End If
        Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
        Me._adapter.TableMappings.Add(tableMapping)
        Me._adapter.SelectCommand = Me.NewCommand("SELECT " & Names(columns, ", ") & " FROM [" & Me._sourceTable & "]")
        Me._adapter.InsertCommand = Me.NewCommand("INSERT INTO [" & Me._sourceTable & "] (" & Names(written, ", ") & ") VALUES (" & String.Join(", ", written.ConvertAll(Function(c) "?")) & ")")
        AddParameters(Me._adapter.InsertCommand, written)
        Me._adapter.UpdateCommand = Me.NewCommand("UPDATE [" & Me._sourceTable & "] SET " & String.Join(", ", written.ConvertAll(Function(c) "[" & c.ColumnName & "] = ?")) & Where(keys, table))
        AddParameters(Me._adapter.UpdateCommand, written)
        AddKeyParameters(Me._adapter.UpdateCommand, keys, table)
        Me._adapter.DeleteCommand = Me.NewCommand("DELETE FROM [" & Me._sourceTable & "]" & Where(keys, table))
        AddKeyParameters(Me._adapter.DeleteCommand, keys, table)
    End Sub

    Private Function NewCommand(ByVal commandText As String) As Global.System.Data.OleDb.OleDbCommand
        Dim command As New Global.System.Data.OleDb.OleDbCommand(commandText, Me.Connection)
        command.Transaction = Me._transaction
        Return command
    End Function

    Private Shared Function Names(ByVal columns As Global.System.Collections.Generic.List(Of Global.System.Data.DataColumn), ByVal separator As String) As String
        Return String.Join(separator, columns.ConvertAll(Function(c) "[" & c.ColumnName & "]"))
    End Function

    ''' <summary>
    ''' " WHERE ([k] = ?)" for a primary key; without one every column, a null original matched by
    ''' "(? = 1 AND [c] IS NULL)" whose parameter the adapter sets to 1 when the original value is null.
    ''' </summary>
    Private Shared Function Where(ByVal keys As Global.System.Collections.Generic.List(Of Global.System.Data.DataColumn), ByVal table As Global.System.Data.DataTable) As String
        If (table.PrimaryKey.Length > 0) Then
            Return " WHERE (" & String.Join(" AND ", keys.ConvertAll(Function(c) "([" & c.ColumnName & "] = ?)")) & ")"
        End If
        Return " WHERE (" & String.Join(" AND ", keys.ConvertAll(Function(c) "((? = 1 AND [" & c.ColumnName & "] IS NULL) OR ([" & c.ColumnName & "] = ?))")) & ")"
    End Function

    Private Shared Sub AddKeyParameters(ByVal command As Global.System.Data.OleDb.OleDbCommand, ByVal keys As Global.System.Collections.Generic.List(Of Global.System.Data.DataColumn), ByVal table As Global.System.Data.DataTable)
        For Each column As Global.System.Data.DataColumn In keys
            If (table.PrimaryKey.Length = 0) Then
                command.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "IsNull_" & column.ColumnName, .DbType = Global.System.Data.DbType.Int32, .SourceColumn = column.ColumnName, .SourceVersion = Global.System.Data.DataRowVersion.Original, .SourceColumnNullMapping = True})
            End If
            command.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "Original_" & column.ColumnName, .SourceColumn = column.ColumnName, .SourceVersion = Global.System.Data.DataRowVersion.Original})
        Next
    End Sub

    Private Shared Sub AddParameters(ByVal command As Global.System.Data.OleDb.OleDbCommand, ByVal columns As Global.System.Collections.Generic.List(Of Global.System.Data.DataColumn))
        For Each column As Global.System.Data.DataColumn In columns
            command.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = column.ColumnName, .SourceColumn = column.ColumnName})
        Next
    End Sub

End Class
