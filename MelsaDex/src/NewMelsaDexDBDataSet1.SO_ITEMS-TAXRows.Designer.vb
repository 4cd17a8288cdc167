Option Strict Off
Option Explicit On

Partial Public Class NewMelsaDexDBDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SO_ITEMSRow
        Inherits Global.System.Data.DataRow
        
        Private tableSO_ITEMS As SO_ITEMSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PartNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSO_ITEMS.PartNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartNo' in table 'SO_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSO_ITEMS.PartNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PartName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSO_ITEMS.PartNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartName' in table 'SO_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSO_ITEMS.PartNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ColorID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSO_ITEMS.ColorIDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ColorID' in table 'SO_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSO_ITEMS.ColorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cost() As String
            Get
                Try 
                    Return CType(Me(Me.tableSO_ITEMS.CostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cost' in table 'SO_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSO_ITEMS.CostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSO_ITEMS.PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price' in table 'SO_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSO_ITEMS.PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExtPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSO_ITEMS.ExtPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtPrice' in table 'SO_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSO_ITEMS.ExtPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taxable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSO_ITEMS.TaxableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Taxable' in table 'SO_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSO_ITEMS.TaxableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PartsCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSO_ITEMS.PartsCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartsCost' in table 'SO_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSO_ITEMS.PartsCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitMeas() As String
            Get
                Try 
                    Return CType(Me(Me.tableSO_ITEMS.UnitMeasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitMeas' in table 'SO_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSO_ITEMS.UnitMeasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Margin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSO_ITEMS.MarginColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Margin' in table 'SO_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSO_ITEMS.MarginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ColorCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableSO_ITEMS.ColorCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ColorCode' in table 'SO_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSO_ITEMS.ColorCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSysPartIdNull() As Boolean
            Return Me.IsNull(Me.tableSO_ITEMS.SysPartIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSysPartIdNull()
            Me(Me.tableSO_ITEMS.SysPartIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendnumNull() As Boolean
            Return Me.IsNull(Me.tableSO_ITEMS.VendnumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendnumNull()
            Me(Me.tableSO_ITEMS.VendnumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransNumNull() As Boolean
            Return Me.IsNull(Me.tableSO_ITEMS.TransNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransNumNull()
            Me(Me.tableSO_ITEMS.TransNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaskNumNull() As Boolean
            Return Me.IsNull(Me.tableSO_ITEMS.TaskNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaskNumNull()
            Me(Me.tableSO_ITEMS.TaskNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuanNull() As Boolean
            Return Me.IsNull(Me.tableSO_ITEMS.QuanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuanNull()
            Me(Me.tableSO_ITEMS.QuanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPartNoNull() As Boolean
            Return Me.IsNull(Me.tableSO_ITEMS.PartNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPartNoNull()
            Me(Me.tableSO_ITEMS.PartNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPartNameNull() As Boolean
            Return Me.IsNull(Me.tableSO_ITEMS.PartNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPartNameNull()
            Me(Me.tableSO_ITEMS.PartNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColorIDNull() As Boolean
            Return Me.IsNull(Me.tableSO_ITEMS.ColorIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColorIDNull()
            Me(Me.tableSO_ITEMS.ColorIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCostNull() As Boolean
            Return Me.IsNull(Me.tableSO_ITEMS.CostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCostNull()
            Me(Me.tableSO_ITEMS.CostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPriceNull() As Boolean
            Return Me.IsNull(Me.tableSO_ITEMS.PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPriceNull()
            Me(Me.tableSO_ITEMS.PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExtPriceNull() As Boolean
            Return Me.IsNull(Me.tableSO_ITEMS.ExtPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExtPriceNull()
            Me(Me.tableSO_ITEMS.ExtPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxableNull() As Boolean
            Return Me.IsNull(Me.tableSO_ITEMS.TaxableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxableNull()
            Me(Me.tableSO_ITEMS.TaxableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPartsCostNull() As Boolean
            Return Me.IsNull(Me.tableSO_ITEMS.PartsCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPartsCostNull()
            Me(Me.tableSO_ITEMS.PartsCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitMeasNull() As Boolean
            Return Me.IsNull(Me.tableSO_ITEMS.UnitMeasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitMeasNull()
            Me(Me.tableSO_ITEMS.UnitMeasColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMarginNull() As Boolean
            Return Me.IsNull(Me.tableSO_ITEMS.MarginColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMarginNull()
            Me(Me.tableSO_ITEMS.MarginColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColorCodeNull() As Boolean
            Return Me.IsNull(Me.tableSO_ITEMS.ColorCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColorCodeNull()
            Me(Me.tableSO_ITEMS.ColorCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SUMMARYTBLRow
        Inherits Global.System.Data.DataRow
        
        Private tableSUMMARYTBL As SUMMARYTBLDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSUMMARYTBL = CType(Me.Table,SUMMARYTBLDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Empno() As String
            Get
                Try 
                    Return CType(Me(Me.tableSUMMARYTBL.EmpnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empno' in table 'SUMMARYTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUMMARYTBL.EmpnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClkWarrHrs() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSUMMARYTBL.ClkWarrHrsColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClkWarrHrs' in table 'SUMMARYTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUMMARYTBL.ClkWarrHrsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ClkTskHrs() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSUMMARYTBL.ClkTskHrsColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClkTskHrs' in table 'SUMMARYTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUMMARYTBL.ClkTskHrsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChgedTskHrs() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSUMMARYTBL.ChgedTskHrsColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChgedTskHrs' in table 'SUMMARYTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUMMARYTBL.ChgedTskHrsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Effeciency() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSUMMARYTBL.EffeciencyColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Effeciency' in table 'SUMMARYTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUMMARYTBL.EffeciencyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotClocked() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSUMMARYTBL.TotClockedColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotClocked' in table 'SUMMARYTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUMMARYTBL.TotClockedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Productivity() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSUMMARYTBL.ProductivityColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Productivity' in table 'SUMMARYTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUMMARYTBL.ProductivityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrdCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSUMMARYTBL.PrdCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrdCost' in table 'SUMMARYTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUMMARYTBL.PrdCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PrdRevenue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSUMMARYTBL.PrdRevenueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PrdRevenue' in table 'SUMMARYTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUMMARYTBL.PrdRevenueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RevOvrCost() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSUMMARYTBL.RevOvrCostColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RevOvrCost' in table 'SUMMARYTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSUMMARYTBL.RevOvrCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmpnoNull() As Boolean
            Return Me.IsNull(Me.tableSUMMARYTBL.EmpnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmpnoNull()
            Me(Me.tableSUMMARYTBL.EmpnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClkWarrHrsNull() As Boolean
            Return Me.IsNull(Me.tableSUMMARYTBL.ClkWarrHrsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClkWarrHrsNull()
            Me(Me.tableSUMMARYTBL.ClkWarrHrsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClkTskHrsNull() As Boolean
            Return Me.IsNull(Me.tableSUMMARYTBL.ClkTskHrsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClkTskHrsNull()
            Me(Me.tableSUMMARYTBL.ClkTskHrsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChgedTskHrsNull() As Boolean
            Return Me.IsNull(Me.tableSUMMARYTBL.ChgedTskHrsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChgedTskHrsNull()
            Me(Me.tableSUMMARYTBL.ChgedTskHrsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEffeciencyNull() As Boolean
            Return Me.IsNull(Me.tableSUMMARYTBL.EffeciencyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEffeciencyNull()
            Me(Me.tableSUMMARYTBL.EffeciencyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotClockedNull() As Boolean
            Return Me.IsNull(Me.tableSUMMARYTBL.TotClockedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotClockedNull()
            Me(Me.tableSUMMARYTBL.TotClockedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProductivityNull() As Boolean
            Return Me.IsNull(Me.tableSUMMARYTBL.ProductivityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProductivityNull()
            Me(Me.tableSUMMARYTBL.ProductivityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrdCostNull() As Boolean
            Return Me.IsNull(Me.tableSUMMARYTBL.PrdCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrdCostNull()
            Me(Me.tableSUMMARYTBL.PrdCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrdRevenueNull() As Boolean
            Return Me.IsNull(Me.tableSUMMARYTBL.PrdRevenueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrdRevenueNull()
            Me(Me.tableSUMMARYTBL.PrdRevenueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRevOvrCostNull() As Boolean
            Return Me.IsNull(Me.tableSUMMARYTBL.RevOvrCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRevOvrCostNull()
            Me(Me.tableSUMMARYTBL.RevOvrCostColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TAXRow
        Inherits Global.System.Data.DataRow
        
        Private tableTAX As TAXDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTAX = CType(Me.Table,TAXDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAXAREA() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAX.TAXAREAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAXAREA' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.TAXAREAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EFFECTIVE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAX.EFFECTIVEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EFFECTIVE' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.EFFECTIVEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OMIT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTAX.OMITColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OMIT' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.OMITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAX.C1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C1' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.C1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAX.C2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C2' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.C2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C3() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAX.C3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C3' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.C3Column) = value
            End Set
        End Property
        
    End Class
    
End Class
