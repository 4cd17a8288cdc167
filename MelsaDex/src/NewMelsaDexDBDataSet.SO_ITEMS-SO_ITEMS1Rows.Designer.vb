Option Strict Off
Option Explicit On

Partial Public Class NewMelsaDexDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SO_ITEMSRow
        Inherits Global.System.Data.DataRow
        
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
    Partial Public Class SO_ITEMS1Row
        Inherits Global.System.Data.DataRow
        
        Private tableSO_ITEMS1 As SO_ITEMS1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSO_ITEMS1 = CType(Me.Table,SO_ITEMS1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableSO_ITEMS1.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableSO_ITEMS1.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SysPartId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSO_ITEMS1.SysPartIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SysPartId' in table 'SO_ITEMS1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSO_ITEMS1.SysPartIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vendnum() As String
            Get
                Try 
                    Return CType(Me(Me.tableSO_ITEMS1.VendnumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vendnum' in table 'SO_ITEMS1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSO_ITEMS1.VendnumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableSO_ITEMS1.TransNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransNum' in table 'SO_ITEMS1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSO_ITEMS1.TransNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaskNum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSO_ITEMS1.TaskNumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaskNum' in table 'SO_ITEMS1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSO_ITEMS1.TaskNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quan() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSO_ITEMS1.QuanColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quan' in table 'SO_ITEMS1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSO_ITEMS1.QuanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PartNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSO_ITEMS1.PartNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartNo' in table 'SO_ITEMS1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSO_ITEMS1.PartNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PartName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSO_ITEMS1.PartNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartName' in table 'SO_ITEMS1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSO_ITEMS1.PartNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ColorID() As Short
            Get
                Try 
                    Return CType(Me(Me.tableSO_ITEMS1.ColorIDColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ColorID' in table 'SO_ITEMS1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSO_ITEMS1.ColorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cost() As String
            Get
                Try 
                    Return CType(Me(Me.tableSO_ITEMS1.CostColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cost' in table 'SO_ITEMS1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSO_ITEMS1.CostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Price() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSO_ITEMS1.PriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Price' in table 'SO_ITEMS1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSO_ITEMS1.PriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExtPrice() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSO_ITEMS1.ExtPriceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtPrice' in table 'SO_ITEMS1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSO_ITEMS1.ExtPriceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Taxable() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSO_ITEMS1.TaxableColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Taxable' in table 'SO_ITEMS1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSO_ITEMS1.TaxableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PartsCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSO_ITEMS1.PartsCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartsCost' in table 'SO_ITEMS1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSO_ITEMS1.PartsCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitMeas() As String
            Get
                Try 
                    Return CType(Me(Me.tableSO_ITEMS1.UnitMeasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitMeas' in table 'SO_ITEMS1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSO_ITEMS1.UnitMeasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Margin() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSO_ITEMS1.MarginColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Margin' in table 'SO_ITEMS1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSO_ITEMS1.MarginColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ColorCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableSO_ITEMS1.ColorCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ColorCode' in table 'SO_ITEMS1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSO_ITEMS1.ColorCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSysPartIdNull() As Boolean
            Return Me.IsNull(Me.tableSO_ITEMS1.SysPartIdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSysPartIdNull()
            Me(Me.tableSO_ITEMS1.SysPartIdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendnumNull() As Boolean
            Return Me.IsNull(Me.tableSO_ITEMS1.VendnumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendnumNull()
            Me(Me.tableSO_ITEMS1.VendnumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransNumNull() As Boolean
            Return Me.IsNull(Me.tableSO_ITEMS1.TransNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransNumNull()
            Me(Me.tableSO_ITEMS1.TransNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaskNumNull() As Boolean
            Return Me.IsNull(Me.tableSO_ITEMS1.TaskNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaskNumNull()
            Me(Me.tableSO_ITEMS1.TaskNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsQuanNull() As Boolean
            Return Me.IsNull(Me.tableSO_ITEMS1.QuanColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetQuanNull()
            Me(Me.tableSO_ITEMS1.QuanColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPartNoNull() As Boolean
            Return Me.IsNull(Me.tableSO_ITEMS1.PartNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPartNoNull()
            Me(Me.tableSO_ITEMS1.PartNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPartNameNull() As Boolean
            Return Me.IsNull(Me.tableSO_ITEMS1.PartNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPartNameNull()
            Me(Me.tableSO_ITEMS1.PartNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColorIDNull() As Boolean
            Return Me.IsNull(Me.tableSO_ITEMS1.ColorIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColorIDNull()
            Me(Me.tableSO_ITEMS1.ColorIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCostNull() As Boolean
            Return Me.IsNull(Me.tableSO_ITEMS1.CostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCostNull()
            Me(Me.tableSO_ITEMS1.CostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPriceNull() As Boolean
            Return Me.IsNull(Me.tableSO_ITEMS1.PriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPriceNull()
            Me(Me.tableSO_ITEMS1.PriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExtPriceNull() As Boolean
            Return Me.IsNull(Me.tableSO_ITEMS1.ExtPriceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExtPriceNull()
            Me(Me.tableSO_ITEMS1.ExtPriceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxableNull() As Boolean
            Return Me.IsNull(Me.tableSO_ITEMS1.TaxableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxableNull()
            Me(Me.tableSO_ITEMS1.TaxableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPartsCostNull() As Boolean
            Return Me.IsNull(Me.tableSO_ITEMS1.PartsCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPartsCostNull()
            Me(Me.tableSO_ITEMS1.PartsCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUnitMeasNull() As Boolean
            Return Me.IsNull(Me.tableSO_ITEMS1.UnitMeasColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnitMeasNull()
            Me(Me.tableSO_ITEMS1.UnitMeasColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
