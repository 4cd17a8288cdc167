Option Strict Off
Option Explicit On

Partial Public Class NewMelsaDexDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SALESJOURRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAppliedAmtNull()
            Me(Me.tableSALESJOUR.AppliedAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaidInFullNull() As Boolean
            Return Me.IsNull(Me.tableSALESJOUR.PaidInFullColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaidInFullNull()
            Me(Me.tableSALESJOUR.PaidInFullColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostStatNull() As Boolean
            Return Me.IsNull(Me.tableSALESJOUR.PostStatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostStatNull()
            Me(Me.tableSALESJOUR.PostStatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLbrCostNull() As Boolean
            Return Me.IsNull(Me.tableSALESJOUR.LbrCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLbrCostNull()
            Me(Me.tableSALESJOUR.LbrCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPartsCostNull() As Boolean
            Return Me.IsNull(Me.tableSALESJOUR.PartsCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPartsCostNull()
            Me(Me.tableSALESJOUR.PartsCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFrtCostNull() As Boolean
            Return Me.IsNull(Me.tableSALESJOUR.FrtCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFrtCostNull()
            Me(Me.tableSALESJOUR.FrtCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDepositNull() As Boolean
            Return Me.IsNull(Me.tableSALESJOUR.DepositColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDepositNull()
            Me(Me.tableSALESJOUR.DepositColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalDueNull() As Boolean
            Return Me.IsNull(Me.tableSALESJOUR.BalDueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalDueNull()
            Me(Me.tableSALESJOUR.BalDueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SALESORDRow
        Inherits Global.System.Data.DataRow
        
        Private tableSALESORD As SALESORDDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSALESORD = CType(Me.Table,SALESORDDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Jornum() As String
            Get
                Try 
                    Return CType(Me(Me.tableSALESORD.JornumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Jornum' in table 'SALESORD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESORD.JornumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransNum() As String
            Get
                Return CType(Me(Me.tableSALESORD.TransNumColumn),String)
            End Get
            Set
                Me(Me.tableSALESORD.TransNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransType() As String
            Get
                Try 
                    Return CType(Me(Me.tableSALESORD.TransTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransType' in table 'SALESORD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESORD.TransTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableSALESORD.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'SALESORD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESORD.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableSALESORD.CustNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustNum' in table 'SALESORD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESORD.CustNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OriginalDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSALESORD.OriginalDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OriginalDate' in table 'SALESORD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESORD.OriginalDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableSALESORD.TransDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransDate' in table 'SALESORD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESORD.TransDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoTerms() As String
            Get
                Try 
                    Return CType(Me(Me.tableSALESORD.SoTermsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SoTerms' in table 'SALESORD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESORD.SoTermsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WrtBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableSALESORD.WrtByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WrtBy' in table 'SALESORD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESORD.WrtByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSALESORD.POColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PO' in table 'SALESORD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESORD.POColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableSALESORD.TaxCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxCode' in table 'SALESORD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESORD.TaxCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxRate() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSALESORD.TaxRateColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxRate' in table 'SALESORD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESORD.TaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SalesTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSALESORD.SalesTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalesTax' in table 'SALESORD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESORD.SalesTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Parts() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSALESORD.PartsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Parts' in table 'SALESORD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESORD.PartsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Labor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSALESORD.LaborColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Labor' in table 'SALESORD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESORD.LaborColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Freight() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSALESORD.FreightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Freight' in table 'SALESORD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESORD.FreightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiscountPerc() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSALESORD.DiscountPercColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountPerc' in table 'SALESORD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESORD.DiscountPercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSALESORD.DiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Discount' in table 'SALESORD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESORD.DiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalInv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSALESORD.TotalInvColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalInv' in table 'SALESORD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESORD.TotalInvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Debit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSALESORD.DebitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Debit' in table 'SALESORD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESORD.DebitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Credit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSALESORD.CreditColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Credit' in table 'SALESORD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESORD.CreditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property unpaid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSALESORD.unpaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unpaid' in table 'SALESORD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESORD.unpaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AppliedAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSALESORD.AppliedAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AppliedAmt' in table 'SALESORD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESORD.AppliedAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaidInFull() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSALESORD.PaidInFullColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaidInFull' in table 'SALESORD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESORD.PaidInFullColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostStat() As String
            Get
                Try 
                    Return CType(Me(Me.tableSALESORD.PostStatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostStat' in table 'SALESORD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESORD.PostStatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LbrCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSALESORD.LbrCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LbrCost' in table 'SALESORD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESORD.LbrCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PartsCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSALESORD.PartsCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartsCost' in table 'SALESORD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESORD.PartsCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FrtCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSALESORD.FrtCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FrtCost' in table 'SALESORD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESORD.FrtCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Deposit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSALESORD.DepositColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Deposit' in table 'SALESORD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESORD.DepositColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BalDue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSALESORD.BalDueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BalDue' in table 'SALESORD' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESORD.BalDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJornumNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.JornumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJornumNull()
            Me(Me.tableSALESORD.JornumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransTypeNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.TransTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransTypeNull()
            Me(Me.tableSALESORD.TransTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tableSALESORD.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustNumNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.CustNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustNumNull()
            Me(Me.tableSALESORD.CustNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOriginalDateNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.OriginalDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOriginalDateNull()
            Me(Me.tableSALESORD.OriginalDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransDateNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.TransDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransDateNull()
            Me(Me.tableSALESORD.TransDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoTermsNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.SoTermsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoTermsNull()
            Me(Me.tableSALESORD.SoTermsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWrtByNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.WrtByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWrtByNull()
            Me(Me.tableSALESORD.WrtByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPONull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.POColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPONull()
            Me(Me.tableSALESORD.POColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxCodeNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.TaxCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxCodeNull()
            Me(Me.tableSALESORD.TaxCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxRateNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.TaxRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxRateNull()
            Me(Me.tableSALESORD.TaxRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalesTaxNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.SalesTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalesTaxNull()
            Me(Me.tableSALESORD.SalesTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPartsNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.PartsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPartsNull()
            Me(Me.tableSALESORD.PartsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLaborNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.LaborColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLaborNull()
            Me(Me.tableSALESORD.LaborColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFreightNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.FreightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFreightNull()
            Me(Me.tableSALESORD.FreightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiscountPercNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.DiscountPercColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiscountPercNull()
            Me(Me.tableSALESORD.DiscountPercColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiscountNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.DiscountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiscountNull()
            Me(Me.tableSALESORD.DiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalInvNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.TotalInvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalInvNull()
            Me(Me.tableSALESORD.TotalInvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDebitNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.DebitColumn)
        End Function
        
    End Class
    
End Class
