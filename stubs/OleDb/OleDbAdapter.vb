' Stands in for the Microsoft Access database engine (ACE OLEDB 12.0) behind System.Data.OleDb, over
' SQLite (see OleDb.vb): the data adapter, which fills DataSets and saves DataTable changes, and the
' command builder, which writes the INSERT, UPDATE and DELETE statements for the adapter's Update.

Namespace Global.System.Data.OleDb

    ''' <summary>Passed to RowUpdated after each row an Update sends.</summary>
    Public Class OleDbRowUpdatedEventArgs
        Inherits Common.RowUpdatedEventArgs

        Public Sub New(dataRow As DataRow, command As IDbCommand, statementType As StatementType, tableMapping As Common.DataTableMapping)
            MyBase.New(dataRow, command, statementType, tableMapping)
        End Sub
    End Class

    ''' <summary>
    ''' Fill, FillSchema and Update come from DbDataAdapter, running the OleDb commands; Update takes
    ''' its statements from an OleDbCommandBuilder attached to the adapter.
    ''' </summary>
    Public Class OleDbDataAdapter
        Inherits Common.DbDataAdapter

        Public Event RowUpdated(sender As Object, e As OleDbRowUpdatedEventArgs)
        ''' <summary>Raised before each row is sent; the command builder supplies the statement here.</summary>
        Friend Event RowUpdating(e As Common.RowUpdatingEventArgs)

        Public Sub New()
        End Sub

        Public Sub New(selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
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

        Public Shadows Property DeleteCommand As OleDbCommand
            Get
                Return CType(MyBase.DeleteCommand, OleDbCommand)
            End Get
            Set(value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property

        Protected Overrides Function CreateRowUpdatedEvent(dataRow As DataRow, command As IDbCommand, statementType As StatementType, tableMapping As Common.DataTableMapping) As Common.RowUpdatedEventArgs
            Return New OleDbRowUpdatedEventArgs(dataRow, command, statementType, tableMapping)
        End Function

        Protected Overrides Sub OnRowUpdating(value As Common.RowUpdatingEventArgs)
            RaiseEvent RowUpdating(value)
        End Sub

        Protected Overrides Sub OnRowUpdated(value As Common.RowUpdatedEventArgs)
            RaiseEvent RowUpdated(Me, CType(value, OleDbRowUpdatedEventArgs))
        End Sub
    End Class

    ''' <summary>
    ''' Writes INSERT, UPDATE and DELETE for the adapter's select from the key and column information
    ''' of its result (DbCommandBuilder), with [ ] around names and "?" placeholders. UPDATE and DELETE
    ''' find the row by its key only: SQLite keeps Currency as a floating-point number, so after
    ''' "apbal = apbal + ?" the stored value no longer equals the Decimal read back, and the
    ''' all-values comparison Access can afford would report a concurrency violation.
    ''' </summary>
    Public Class OleDbCommandBuilder
        Inherits Common.DbCommandBuilder

        Public Sub New()
            QuotePrefix = "["
            QuoteSuffix = "]"
            ConflictOption = ConflictOption.OverwriteChanges
        End Sub

        Public Sub New(adapter As OleDbDataAdapter)
            Me.New()
            DataAdapter = adapter
        End Sub

        Public Shadows Property DataAdapter As OleDbDataAdapter
            Get
                Return CType(MyBase.DataAdapter, OleDbDataAdapter)
            End Get
            Set(value As OleDbDataAdapter)
                MyBase.DataAdapter = value
            End Set
        End Property

        Public Shadows Function GetInsertCommand() As OleDbCommand
            Return CType(MyBase.GetInsertCommand(), OleDbCommand)
        End Function

        Public Shadows Function GetUpdateCommand() As OleDbCommand
            Return CType(MyBase.GetUpdateCommand(), OleDbCommand)
        End Function

        Public Shadows Function GetDeleteCommand() As OleDbCommand
            Return CType(MyBase.GetDeleteCommand(), OleDbCommand)
        End Function

        Protected Overrides Sub ApplyParameterInfo(parameter As Common.DbParameter, row As DataRow, statementType As StatementType, whereClause As Boolean)
        End Sub

        Protected Overloads Overrides Function GetParameterName(parameterOrdinal As Integer) As String
            Return "p" & parameterOrdinal
        End Function

        Protected Overloads Overrides Function GetParameterName(parameterName As String) As String
            Return parameterName
        End Function

        Protected Overrides Function GetParameterPlaceholder(parameterOrdinal As Integer) As String
            Return "?"
        End Function

        ''' <summary>Called with the old adapter (to detach) and the new one (to attach).</summary>
        Protected Overrides Sub SetRowUpdatingHandler(adapter As Common.DbDataAdapter)
            If adapter Is MyBase.DataAdapter Then
                RemoveHandler CType(adapter, OleDbDataAdapter).RowUpdating, AddressOf RowUpdatingHandler
            Else
                AddHandler CType(adapter, OleDbDataAdapter).RowUpdating, AddressOf RowUpdatingHandler
            End If
        End Sub
    End Class

End Namespace
