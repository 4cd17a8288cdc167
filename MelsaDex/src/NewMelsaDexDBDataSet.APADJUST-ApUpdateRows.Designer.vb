Option Strict Off
Option Explicit On

Partial Public Class NewMelsaDexDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class APADJUSTRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VendNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPADJUST.VendNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendNum' in table 'APADJUST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPADJUST.VendNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VendName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPADJUST.VendNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendName' in table 'APADJUST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPADJUST.VendNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Balance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAPADJUST.BalanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Balance' in table 'APADJUST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPADJUST.BalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RCL() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPADJUST.RCLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RCL' in table 'APADJUST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPADJUST.RCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostStat() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPADJUST.PostStatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostStat' in table 'APADJUST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPADJUST.PostStatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Flag() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableAPADJUST.FlagColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Flag' in table 'APADJUST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPADJUST.FlagColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NumTrans() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAPADJUST.NumTransColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NumTrans' in table 'APADJUST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPADJUST.NumTransColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DepTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableAPADJUST.DepTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DepTime' in table 'APADJUST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAPADJUST.DepTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJorNumNull() As Boolean
            Return Me.IsNull(Me.tableAPADJUST.JorNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJorNumNull()
            Me(Me.tableAPADJUST.JorNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransTypeNull() As Boolean
            Return Me.IsNull(Me.tableAPADJUST.TransTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransTypeNull()
            Me(Me.tableAPADJUST.TransTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransNumNull() As Boolean
            Return Me.IsNull(Me.tableAPADJUST.TransNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransNumNull()
            Me(Me.tableAPADJUST.TransNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransDateNull() As Boolean
            Return Me.IsNull(Me.tableAPADJUST.TransDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransDateNull()
            Me(Me.tableAPADJUST.TransDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActNumNull() As Boolean
            Return Me.IsNull(Me.tableAPADJUST.ActNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActNumNull()
            Me(Me.tableAPADJUST.ActNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActValNull() As Boolean
            Return Me.IsNull(Me.tableAPADJUST.ActValColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActValNull()
            Me(Me.tableAPADJUST.ActValColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDebitValNull() As Boolean
            Return Me.IsNull(Me.tableAPADJUST.DebitValColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDebitValNull()
            Me(Me.tableAPADJUST.DebitValColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCreditValNull() As Boolean
            Return Me.IsNull(Me.tableAPADJUST.CreditValColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCreditValNull()
            Me(Me.tableAPADJUST.CreditValColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendNumNull() As Boolean
            Return Me.IsNull(Me.tableAPADJUST.VendNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendNumNull()
            Me(Me.tableAPADJUST.VendNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendNameNull() As Boolean
            Return Me.IsNull(Me.tableAPADJUST.VendNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendNameNull()
            Me(Me.tableAPADJUST.VendNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalanceNull() As Boolean
            Return Me.IsNull(Me.tableAPADJUST.BalanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalanceNull()
            Me(Me.tableAPADJUST.BalanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRCLNull() As Boolean
            Return Me.IsNull(Me.tableAPADJUST.RCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRCLNull()
            Me(Me.tableAPADJUST.RCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostStatNull() As Boolean
            Return Me.IsNull(Me.tableAPADJUST.PostStatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostStatNull()
            Me(Me.tableAPADJUST.PostStatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlagNull() As Boolean
            Return Me.IsNull(Me.tableAPADJUST.FlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlagNull()
            Me(Me.tableAPADJUST.FlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumTransNull() As Boolean
            Return Me.IsNull(Me.tableAPADJUST.NumTransColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumTransNull()
            Me(Me.tableAPADJUST.NumTransColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDepTimeNull() As Boolean
            Return Me.IsNull(Me.tableAPADJUST.DepTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDepTimeNull()
            Me(Me.tableAPADJUST.DepTimeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ApAgingRow
        Inherits Global.System.Data.DataRow
        
        Private tableApAging As ApAgingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableApAging = CType(Me.Table,ApAgingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VendNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableApAging.VendNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendNum' in table 'ApAging' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApAging.VendNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VendName() As String
            Get
                Try 
                    Return CType(Me(Me.tableApAging.VendNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendName' in table 'ApAging' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApAging.VendNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotAp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableApAging.TotApColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotAp' in table 'ApAging' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApAging.TotApColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Current() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableApAging.CurrentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Current' in table 'ApAging' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApAging.CurrentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LessThan30() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableApAging.LessThan30Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LessThan30' in table 'ApAging' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApAging.LessThan30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _30to60() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableApAging._30to60Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '30to60' in table 'ApAging' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApAging._30to60Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _60to90() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableApAging._60to90Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '60to90' in table 'ApAging' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApAging._60to90Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ovr90() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableApAging.Ovr90Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ovr90' in table 'ApAging' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApAging.Ovr90Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendNumNull() As Boolean
            Return Me.IsNull(Me.tableApAging.VendNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendNumNull()
            Me(Me.tableApAging.VendNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendNameNull() As Boolean
            Return Me.IsNull(Me.tableApAging.VendNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendNameNull()
            Me(Me.tableApAging.VendNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotApNull() As Boolean
            Return Me.IsNull(Me.tableApAging.TotApColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotApNull()
            Me(Me.tableApAging.TotApColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurrentNull() As Boolean
            Return Me.IsNull(Me.tableApAging.CurrentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurrentNull()
            Me(Me.tableApAging.CurrentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLessThan30Null() As Boolean
            Return Me.IsNull(Me.tableApAging.LessThan30Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLessThan30Null()
            Me(Me.tableApAging.LessThan30Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_30to60Null() As Boolean
            Return Me.IsNull(Me.tableApAging._30to60Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_30to60Null()
            Me(Me.tableApAging._30to60Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_60to90Null() As Boolean
            Return Me.IsNull(Me.tableApAging._60to90Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_60to90Null()
            Me(Me.tableApAging._60to90Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOvr90Null() As Boolean
            Return Me.IsNull(Me.tableApAging.Ovr90Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOvr90Null()
            Me(Me.tableApAging.Ovr90Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class apbalanceRow
        Inherits Global.System.Data.DataRow
        
        Private tableapbalance As apbalanceDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableapbalance = CType(Me.Table,apbalanceDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VendNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableapbalance.VendNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendNum' in table 'apbalance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapbalance.VendNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VendName() As String
            Get
                Try 
                    Return CType(Me(Me.tableapbalance.VendNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendName' in table 'apbalance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapbalance.VendNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ApVal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableapbalance.ApValColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApVal' in table 'apbalance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapbalance.ApValColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SumPbls() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableapbalance.SumPblsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SumPbls' in table 'apbalance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapbalance.SumPblsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Variance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableapbalance.VarianceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Variance' in table 'apbalance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapbalance.VarianceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HinvoiceNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableapbalance.HinvoiceNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HinvoiceNum' in table 'apbalance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapbalance.HinvoiceNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HinvoiceVal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableapbalance.HinvoiceValColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HinvoiceVal' in table 'apbalance' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableapbalance.HinvoiceValColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendNumNull() As Boolean
            Return Me.IsNull(Me.tableapbalance.VendNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendNumNull()
            Me(Me.tableapbalance.VendNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendNameNull() As Boolean
            Return Me.IsNull(Me.tableapbalance.VendNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendNameNull()
            Me(Me.tableapbalance.VendNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsApValNull() As Boolean
            Return Me.IsNull(Me.tableapbalance.ApValColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetApValNull()
            Me(Me.tableapbalance.ApValColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSumPblsNull() As Boolean
            Return Me.IsNull(Me.tableapbalance.SumPblsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSumPblsNull()
            Me(Me.tableapbalance.SumPblsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVarianceNull() As Boolean
            Return Me.IsNull(Me.tableapbalance.VarianceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVarianceNull()
            Me(Me.tableapbalance.VarianceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHinvoiceNumNull() As Boolean
            Return Me.IsNull(Me.tableapbalance.HinvoiceNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHinvoiceNumNull()
            Me(Me.tableapbalance.HinvoiceNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHinvoiceValNull() As Boolean
            Return Me.IsNull(Me.tableapbalance.HinvoiceValColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHinvoiceValNull()
            Me(Me.tableapbalance.HinvoiceValColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ApUpdateRow
        Inherits Global.System.Data.DataRow
        
        Private tableApUpdate As ApUpdateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableApUpdate = CType(Me.Table,ApUpdateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VENDNUM() As String
            Get
                Try 
                    Return CType(Me(Me.tableApUpdate.VENDNUMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VENDNUM' in table 'ApUpdate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApUpdate.VENDNUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VENDNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableApUpdate.VENDNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VENDNAME' in table 'ApUpdate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApUpdate.VENDNAMEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
