Partial Public Class NewMelsaDexDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SalesHistoryRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMaxNull()
            Me(Me.tableSalesHistory.MaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalesYearNull() As Boolean
            Return Me.IsNull(Me.tableSalesHistory.SalesYearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalesYearNull()
            Me(Me.tableSalesHistory.SalesYearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSales90Null() As Boolean
            Return Me.IsNull(Me.tableSalesHistory.Sales90Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSales90Null()
            Me(Me.tableSalesHistory.Sales90Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOnHandNull() As Boolean
            Return Me.IsNull(Me.tableSalesHistory.OnHandColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOnHandNull()
            Me(Me.tableSalesHistory.OnHandColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SALESJOURRow
        Inherits Global.System.Data.DataRow
        
        Private tableSALESJOUR As SALESJOURDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSALESJOUR = CType(Me.Table,SALESJOURDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Jornum() As String
            Get
                Try 
                    Return CType(Me(Me.tableSALESJOUR.JornumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Jornum' in table 'SALESJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESJOUR.JornumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransNum() As String
            Get
                Return CType(Me(Me.tableSALESJOUR.TransNumColumn),String)
            End Get
            Set
                Me(Me.tableSALESJOUR.TransNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransType() As String
            Get
                Try 
                    Return CType(Me(Me.tableSALESJOUR.TransTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransType' in table 'SALESJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESJOUR.TransTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Status() As String
            Get
                Try 
                    Return CType(Me(Me.tableSALESJOUR.StatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Status' in table 'SALESJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESJOUR.StatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableSALESJOUR.CustNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustNum' in table 'SALESJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESJOUR.CustNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OriginalDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSALESJOUR.OriginalDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OriginalDate' in table 'SALESJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESJOUR.OriginalDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableSALESJOUR.TransDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransDate' in table 'SALESJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESJOUR.TransDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SoTerms() As String
            Get
                Try 
                    Return CType(Me(Me.tableSALESJOUR.SoTermsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SoTerms' in table 'SALESJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESJOUR.SoTermsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WrtBy() As String
            Get
                Try 
                    Return CType(Me(Me.tableSALESJOUR.WrtByColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WrtBy' in table 'SALESJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESJOUR.WrtByColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PO() As String
            Get
                Try 
                    Return CType(Me(Me.tableSALESJOUR.POColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PO' in table 'SALESJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESJOUR.POColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableSALESJOUR.TaxCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxCode' in table 'SALESJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESJOUR.TaxCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxRate() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSALESJOUR.TaxRateColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxRate' in table 'SALESJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESJOUR.TaxRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SalesTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSALESJOUR.SalesTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalesTax' in table 'SALESJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESJOUR.SalesTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Parts() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSALESJOUR.PartsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Parts' in table 'SALESJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESJOUR.PartsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Labor() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSALESJOUR.LaborColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Labor' in table 'SALESJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESJOUR.LaborColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Freight() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSALESJOUR.FreightColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Freight' in table 'SALESJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESJOUR.FreightColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiscountPerc() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSALESJOUR.DiscountPercColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscountPerc' in table 'SALESJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESJOUR.DiscountPercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSALESJOUR.DiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Discount' in table 'SALESJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESJOUR.DiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalInv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSALESJOUR.TotalInvColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalInv' in table 'SALESJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESJOUR.TotalInvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Debit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSALESJOUR.DebitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Debit' in table 'SALESJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESJOUR.DebitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Credit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSALESJOUR.CreditColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Credit' in table 'SALESJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESJOUR.CreditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property unpaid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSALESJOUR.unpaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'unpaid' in table 'SALESJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESJOUR.unpaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AppliedAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSALESJOUR.AppliedAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AppliedAmt' in table 'SALESJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESJOUR.AppliedAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaidInFull() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSALESJOUR.PaidInFullColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaidInFull' in table 'SALESJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESJOUR.PaidInFullColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostStat() As String
            Get
                Try 
                    Return CType(Me(Me.tableSALESJOUR.PostStatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostStat' in table 'SALESJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESJOUR.PostStatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LbrCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSALESJOUR.LbrCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LbrCost' in table 'SALESJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESJOUR.LbrCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PartsCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSALESJOUR.PartsCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartsCost' in table 'SALESJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESJOUR.PartsCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FrtCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSALESJOUR.FrtCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FrtCost' in table 'SALESJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESJOUR.FrtCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Deposit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSALESJOUR.DepositColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Deposit' in table 'SALESJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESJOUR.DepositColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BalDue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSALESJOUR.BalDueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BalDue' in table 'SALESJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSALESJOUR.BalDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJornumNull() As Boolean
            Return Me.IsNull(Me.tableSALESJOUR.JornumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJornumNull()
            Me(Me.tableSALESJOUR.JornumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransTypeNull() As Boolean
            Return Me.IsNull(Me.tableSALESJOUR.TransTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransTypeNull()
            Me(Me.tableSALESJOUR.TransTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableSALESJOUR.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tableSALESJOUR.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustNumNull() As Boolean
            Return Me.IsNull(Me.tableSALESJOUR.CustNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustNumNull()
            Me(Me.tableSALESJOUR.CustNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOriginalDateNull() As Boolean
            Return Me.IsNull(Me.tableSALESJOUR.OriginalDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOriginalDateNull()
            Me(Me.tableSALESJOUR.OriginalDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransDateNull() As Boolean
            Return Me.IsNull(Me.tableSALESJOUR.TransDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransDateNull()
            Me(Me.tableSALESJOUR.TransDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoTermsNull() As Boolean
            Return Me.IsNull(Me.tableSALESJOUR.SoTermsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoTermsNull()
            Me(Me.tableSALESJOUR.SoTermsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWrtByNull() As Boolean
            Return Me.IsNull(Me.tableSALESJOUR.WrtByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWrtByNull()
            Me(Me.tableSALESJOUR.WrtByColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPONull() As Boolean
            Return Me.IsNull(Me.tableSALESJOUR.POColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPONull()
            Me(Me.tableSALESJOUR.POColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxCodeNull() As Boolean
            Return Me.IsNull(Me.tableSALESJOUR.TaxCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxCodeNull()
            Me(Me.tableSALESJOUR.TaxCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxRateNull() As Boolean
            Return Me.IsNull(Me.tableSALESJOUR.TaxRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxRateNull()
            Me(Me.tableSALESJOUR.TaxRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalesTaxNull() As Boolean
            Return Me.IsNull(Me.tableSALESJOUR.SalesTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalesTaxNull()
            Me(Me.tableSALESJOUR.SalesTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPartsNull() As Boolean
            Return Me.IsNull(Me.tableSALESJOUR.PartsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPartsNull()
            Me(Me.tableSALESJOUR.PartsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLaborNull() As Boolean
            Return Me.IsNull(Me.tableSALESJOUR.LaborColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLaborNull()
            Me(Me.tableSALESJOUR.LaborColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFreightNull() As Boolean
            Return Me.IsNull(Me.tableSALESJOUR.FreightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFreightNull()
            Me(Me.tableSALESJOUR.FreightColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiscountPercNull() As Boolean
            Return Me.IsNull(Me.tableSALESJOUR.DiscountPercColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiscountPercNull()
            Me(Me.tableSALESJOUR.DiscountPercColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiscountNull() As Boolean
            Return Me.IsNull(Me.tableSALESJOUR.DiscountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiscountNull()
            Me(Me.tableSALESJOUR.DiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalInvNull() As Boolean
            Return Me.IsNull(Me.tableSALESJOUR.TotalInvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalInvNull()
            Me(Me.tableSALESJOUR.TotalInvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDebitNull() As Boolean
            Return Me.IsNull(Me.tableSALESJOUR.DebitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDebitNull()
            Me(Me.tableSALESJOUR.DebitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCreditNull() As Boolean
            Return Me.IsNull(Me.tableSALESJOUR.CreditColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCreditNull()
            Me(Me.tableSALESJOUR.CreditColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsunpaidNull() As Boolean
            Return Me.IsNull(Me.tableSALESJOUR.unpaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetunpaidNull()
            Me(Me.tableSALESJOUR.unpaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAppliedAmtNull() As Boolean
            Return Me.IsNull(Me.tableSALESJOUR.AppliedAmtColumn)
        End Function
        
    End Class
    
End Class
