Partial Public Class NewMelsaDexDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MyErrorLogRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FormName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMyErrorLog.FormNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FormName' in table 'MyErrorLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMyErrorLog.FormNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TheProcedure() As String
            Get
                Try 
                    Return CType(Me(Me.tableMyErrorLog.TheProcedureColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TheProcedure' in table 'MyErrorLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMyErrorLog.TheProcedureColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ErrorNum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMyErrorLog.ErrorNumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ErrorNum' in table 'MyErrorLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMyErrorLog.ErrorNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ErrorName() As String
            Get
                Try 
                    Return CType(Me(Me.tableMyErrorLog.ErrorNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ErrorName' in table 'MyErrorLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMyErrorLog.ErrorNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LineNo() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMyErrorLog.LineNoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LineNo' in table 'MyErrorLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMyErrorLog.LineNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Transnum() As String
            Get
                Try 
                    Return CType(Me(Me.tableMyErrorLog.TransnumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Transnum' in table 'MyErrorLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMyErrorLog.TransnumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMyErrorLog.TransDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransDate' in table 'MyErrorLog' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableMyErrorLog.TransDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFormNameNull() As Boolean
            Return Me.IsNull(Me.tableMyErrorLog.FormNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFormNameNull()
            Me(Me.tableMyErrorLog.FormNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTheProcedureNull() As Boolean
            Return Me.IsNull(Me.tableMyErrorLog.TheProcedureColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTheProcedureNull()
            Me(Me.tableMyErrorLog.TheProcedureColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsErrorNumNull() As Boolean
            Return Me.IsNull(Me.tableMyErrorLog.ErrorNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetErrorNumNull()
            Me(Me.tableMyErrorLog.ErrorNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsErrorNameNull() As Boolean
            Return Me.IsNull(Me.tableMyErrorLog.ErrorNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetErrorNameNull()
            Me(Me.tableMyErrorLog.ErrorNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLineNoNull() As Boolean
            Return Me.IsNull(Me.tableMyErrorLog.LineNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLineNoNull()
            Me(Me.tableMyErrorLog.LineNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransnumNull() As Boolean
            Return Me.IsNull(Me.tableMyErrorLog.TransnumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransnumNull()
            Me(Me.tableMyErrorLog.TransnumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransDateNull() As Boolean
            Return Me.IsNull(Me.tableMyErrorLog.TransDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransDateNull()
            Me(Me.tableMyErrorLog.TransDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class NOTESPBLRow
        Inherits Global.System.Data.DataRow
        
        Private tableNOTESPBL As NOTESPBLDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNOTESPBL = CType(Me.Table,NOTESPBLDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JorNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableNOTESPBL.JorNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JorNum' in table 'NOTESPBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNOTESPBL.JorNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayJor() As String
            Get
                Try 
                    Return CType(Me(Me.tableNOTESPBL.PayJorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayJor' in table 'NOTESPBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNOTESPBL.PayJorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VendNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableNOTESPBL.VendNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendNum' in table 'NOTESPBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNOTESPBL.VendNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableNOTESPBL.IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'NOTESPBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNOTESPBL.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VendName() As String
            Get
                Try 
                    Return CType(Me(Me.tableNOTESPBL.VendNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendName' in table 'NOTESPBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNOTESPBL.VendNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableNOTESPBL.TransDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransDate' in table 'NOTESPBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNOTESPBL.TransDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableNOTESPBL.TransNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransNum' in table 'NOTESPBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNOTESPBL.TransNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PoNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableNOTESPBL.PoNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PoNum' in table 'NOTESPBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNOTESPBL.PoNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActVal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNOTESPBL.ActValColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActVal' in table 'NOTESPBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNOTESPBL.ActValColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VendTerms() As String
            Get
                Try 
                    Return CType(Me(Me.tableNOTESPBL.VendTermsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendTerms' in table 'NOTESPBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNOTESPBL.VendTermsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiscTerms() As String
            Get
                Try 
                    Return CType(Me(Me.tableNOTESPBL.DiscTermsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscTerms' in table 'NOTESPBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNOTESPBL.DiscTermsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DueDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableNOTESPBL.DueDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DueDate' in table 'NOTESPBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNOTESPBL.DueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiscDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableNOTESPBL.DiscDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscDate' in table 'NOTESPBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNOTESPBL.DiscDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Discount() As String
            Get
                Try 
                    Return CType(Me(Me.tableNOTESPBL.DiscountColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Discount' in table 'NOTESPBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNOTESPBL.DiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NetPmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNOTESPBL.NetPmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetPmt' in table 'NOTESPBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNOTESPBL.NetPmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableNOTESPBL.PayRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayRef' in table 'NOTESPBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNOTESPBL.PayRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostStat() As String
            Get
                Try 
                    Return CType(Me(Me.tableNOTESPBL.PostStatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostStat' in table 'NOTESPBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNOTESPBL.PostStatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableNOTESPBL.PayCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayCode' in table 'NOTESPBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNOTESPBL.PayCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Balance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableNOTESPBL.BalanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Balance' in table 'NOTESPBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNOTESPBL.BalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableNOTESPBL.PostDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostDate' in table 'NOTESPBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNOTESPBL.PostDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJorNumNull() As Boolean
            Return Me.IsNull(Me.tableNOTESPBL.JorNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJorNumNull()
            Me(Me.tableNOTESPBL.JorNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayJorNull() As Boolean
            Return Me.IsNull(Me.tableNOTESPBL.PayJorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayJorNull()
            Me(Me.tableNOTESPBL.PayJorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendNumNull() As Boolean
            Return Me.IsNull(Me.tableNOTESPBL.VendNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendNumNull()
            Me(Me.tableNOTESPBL.VendNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableNOTESPBL.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tableNOTESPBL.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendNameNull() As Boolean
            Return Me.IsNull(Me.tableNOTESPBL.VendNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendNameNull()
            Me(Me.tableNOTESPBL.VendNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransDateNull() As Boolean
            Return Me.IsNull(Me.tableNOTESPBL.TransDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransDateNull()
            Me(Me.tableNOTESPBL.TransDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransNumNull() As Boolean
            Return Me.IsNull(Me.tableNOTESPBL.TransNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransNumNull()
            Me(Me.tableNOTESPBL.TransNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPoNumNull() As Boolean
            Return Me.IsNull(Me.tableNOTESPBL.PoNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPoNumNull()
            Me(Me.tableNOTESPBL.PoNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActValNull() As Boolean
            Return Me.IsNull(Me.tableNOTESPBL.ActValColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActValNull()
            Me(Me.tableNOTESPBL.ActValColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendTermsNull() As Boolean
            Return Me.IsNull(Me.tableNOTESPBL.VendTermsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendTermsNull()
            Me(Me.tableNOTESPBL.VendTermsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiscTermsNull() As Boolean
            Return Me.IsNull(Me.tableNOTESPBL.DiscTermsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiscTermsNull()
            Me(Me.tableNOTESPBL.DiscTermsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDueDateNull() As Boolean
            Return Me.IsNull(Me.tableNOTESPBL.DueDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDueDateNull()
            Me(Me.tableNOTESPBL.DueDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiscDateNull() As Boolean
            Return Me.IsNull(Me.tableNOTESPBL.DiscDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiscDateNull()
            Me(Me.tableNOTESPBL.DiscDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiscountNull() As Boolean
            Return Me.IsNull(Me.tableNOTESPBL.DiscountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiscountNull()
            Me(Me.tableNOTESPBL.DiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNetPmtNull() As Boolean
            Return Me.IsNull(Me.tableNOTESPBL.NetPmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNetPmtNull()
            Me(Me.tableNOTESPBL.NetPmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayRefNull() As Boolean
            Return Me.IsNull(Me.tableNOTESPBL.PayRefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayRefNull()
            Me(Me.tableNOTESPBL.PayRefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostStatNull() As Boolean
            Return Me.IsNull(Me.tableNOTESPBL.PostStatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostStatNull()
            Me(Me.tableNOTESPBL.PostStatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayCodeNull() As Boolean
            Return Me.IsNull(Me.tableNOTESPBL.PayCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayCodeNull()
            Me(Me.tableNOTESPBL.PayCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalanceNull() As Boolean
            Return Me.IsNull(Me.tableNOTESPBL.BalanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalanceNull()
            Me(Me.tableNOTESPBL.BalanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostDateNull() As Boolean
            Return Me.IsNull(Me.tableNOTESPBL.PostDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostDateNull()
            Me(Me.tableNOTESPBL.PostDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class NUMTBLRow
        Inherits Global.System.Data.DataRow
        
        Private tableNUMTBL As NUMTBLDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableNUMTBL = CType(Me.Table,NUMTBLDataTable)
        End Sub
        
    End Class
    
End Class
