Partial Public Class NewMelsaDexDBDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class apbalanceRow
        Inherits Global.System.Data.DataRow
        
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
    Public Class ApUpdateRow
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACTVAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableApUpdate.ACTVALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACTVAL' in table 'ApUpdate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApUpdate.ACTVALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVENDNUMNull() As Boolean
            Return Me.IsNull(Me.tableApUpdate.VENDNUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVENDNUMNull()
            Me(Me.tableApUpdate.VENDNUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVENDNAMENull() As Boolean
            Return Me.IsNull(Me.tableApUpdate.VENDNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVENDNAMENull()
            Me(Me.tableApUpdate.VENDNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACTVALNull() As Boolean
            Return Me.IsNull(Me.tableApUpdate.ACTVALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACTVALNull()
            Me(Me.tableApUpdate.ACTVALColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ARSPLITRow
        Inherits Global.System.Data.DataRow
        
        Private tableARSPLIT As ARSPLITDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableARSPLIT = CType(Me.Table,ARSPLITDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SALESJOUR() As String
            Get
                Try 
                    Return CType(Me(Me.tableARSPLIT.SALESJOURColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SALESJOUR' in table 'ARSPLIT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARSPLIT.SALESJOURColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Applied() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableARSPLIT.AppliedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Applied' in table 'ARSPLIT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARSPLIT.AppliedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CASHONHAND() As String
            Get
                Try 
                    Return CType(Me(Me.tableARSPLIT.CASHONHANDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CASHONHAND' in table 'ARSPLIT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARSPLIT.CASHONHANDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CrMemo() As String
            Get
                Try 
                    Return CType(Me(Me.tableARSPLIT.CrMemoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CrMemo' in table 'ARSPLIT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableARSPLIT.CrMemoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSALESJOURNull() As Boolean
            Return Me.IsNull(Me.tableARSPLIT.SALESJOURColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSALESJOURNull()
            Me(Me.tableARSPLIT.SALESJOURColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAppliedNull() As Boolean
            Return Me.IsNull(Me.tableARSPLIT.AppliedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAppliedNull()
            Me(Me.tableARSPLIT.AppliedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCASHONHANDNull() As Boolean
            Return Me.IsNull(Me.tableARSPLIT.CASHONHANDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCASHONHANDNull()
            Me(Me.tableARSPLIT.CASHONHANDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCrMemoNull() As Boolean
            Return Me.IsNull(Me.tableARSPLIT.CrMemoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCrMemoNull()
            Me(Me.tableARSPLIT.CrMemoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ArUpdateRow
        Inherits Global.System.Data.DataRow
        
        Private tableArUpdate As ArUpdateDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableArUpdate = CType(Me.Table,ArUpdateDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Custnum() As String
            Get
                Try 
                    Return CType(Me(Me.tableArUpdate.CustnumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Custnum' in table 'ArUpdate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArUpdate.CustnumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Actval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableArUpdate.ActvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Actval' in table 'ArUpdate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableArUpdate.ActvalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustnumNull() As Boolean
            Return Me.IsNull(Me.tableArUpdate.CustnumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustnumNull()
            Me(Me.tableArUpdate.CustnumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActvalNull() As Boolean
            Return Me.IsNull(Me.tableArUpdate.ActvalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActvalNull()
            Me(Me.tableArUpdate.ActvalColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AssetListRow
        Inherits Global.System.Data.DataRow
        
        Private tableAssetList As AssetListDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAssetList = CType(Me.Table,AssetListDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TypeAsset() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssetList.TypeAssetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeAsset' in table 'AssetList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssetList.TypeAssetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AssetNum() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAssetList.AssetNumColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AssetNum' in table 'AssetList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssetList.AssetNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Description() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssetList.DescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Description' in table 'AssetList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssetList.DescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PurchDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAssetList.PurchDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PurchDate' in table 'AssetList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssetList.PurchDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Method() As String
            Get
                Try 
                    Return CType(Me(Me.tableAssetList.MethodColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Method' in table 'AssetList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssetList.MethodColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Life() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAssetList.LifeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Life' in table 'AssetList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssetList.LifeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cost() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAssetList.CostColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cost' in table 'AssetList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssetList.CostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AcumDep() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAssetList.AcumDepColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcumDep' in table 'AssetList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssetList.AcumDepColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CurrDep08() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAssetList.CurrDep08Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurrDep08' in table 'AssetList' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAssetList.CurrDep08Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeAssetNull() As Boolean
            Return Me.IsNull(Me.tableAssetList.TypeAssetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeAssetNull()
            Me(Me.tableAssetList.TypeAssetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAssetNumNull() As Boolean
            Return Me.IsNull(Me.tableAssetList.AssetNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAssetNumNull()
            Me(Me.tableAssetList.AssetNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDescriptionNull() As Boolean
            Return Me.IsNull(Me.tableAssetList.DescriptionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDescriptionNull()
            Me(Me.tableAssetList.DescriptionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPurchDateNull() As Boolean
            Return Me.IsNull(Me.tableAssetList.PurchDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPurchDateNull()
            Me(Me.tableAssetList.PurchDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMethodNull() As Boolean
            Return Me.IsNull(Me.tableAssetList.MethodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMethodNull()
            Me(Me.tableAssetList.MethodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLifeNull() As Boolean
            Return Me.IsNull(Me.tableAssetList.LifeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLifeNull()
            Me(Me.tableAssetList.LifeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCostNull() As Boolean
            Return Me.IsNull(Me.tableAssetList.CostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCostNull()
            Me(Me.tableAssetList.CostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcumDepNull() As Boolean
            Return Me.IsNull(Me.tableAssetList.AcumDepColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcumDepNull()
            Me(Me.tableAssetList.AcumDepColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurrDep08Null() As Boolean
            Return Me.IsNull(Me.tableAssetList.CurrDep08Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurrDep08Null()
            Me(Me.tableAssetList.CurrDep08Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class AvgPblAgingRow
        Inherits Global.System.Data.DataRow
        
        Private tableAvgPblAging As AvgPblAgingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAvgPblAging = CType(Me.Table,AvgPblAgingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Jornum() As String
            Get
                Try 
                    Return CType(Me(Me.tableAvgPblAging.JornumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Jornum' in table 'AvgPblAging' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAvgPblAging.JornumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vendnum() As String
            Get
                Try 
                    Return CType(Me(Me.tableAvgPblAging.VendnumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vendnum' in table 'AvgPblAging' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAvgPblAging.VendnumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PblAmount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAvgPblAging.PblAmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PblAmount' in table 'AvgPblAging' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAvgPblAging.PblAmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DueDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableAvgPblAging.DueDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DueDate' in table 'AvgPblAging' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAvgPblAging.DueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DaysPastDue() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableAvgPblAging.DaysPastDueColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DaysPastDue' in table 'AvgPblAging' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAvgPblAging.DaysPastDueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Composite() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAvgPblAging.CompositeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Composite' in table 'AvgPblAging' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAvgPblAging.CompositeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJornumNull() As Boolean
            Return Me.IsNull(Me.tableAvgPblAging.JornumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJornumNull()
            Me(Me.tableAvgPblAging.JornumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendnumNull() As Boolean
            Return Me.IsNull(Me.tableAvgPblAging.VendnumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendnumNull()
            Me(Me.tableAvgPblAging.VendnumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPblAmountNull() As Boolean
            Return Me.IsNull(Me.tableAvgPblAging.PblAmountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPblAmountNull()
            Me(Me.tableAvgPblAging.PblAmountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDueDateNull() As Boolean
            Return Me.IsNull(Me.tableAvgPblAging.DueDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDueDateNull()
            Me(Me.tableAvgPblAging.DueDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDaysPastDueNull() As Boolean
            Return Me.IsNull(Me.tableAvgPblAging.DaysPastDueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDaysPastDueNull()
            Me(Me.tableAvgPblAging.DaysPastDueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompositeNull() As Boolean
            Return Me.IsNull(Me.tableAvgPblAging.CompositeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompositeNull()
            Me(Me.tableAvgPblAging.CompositeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CASHJOURRow
        Inherits Global.System.Data.DataRow
        
        Private tableCASHJOUR As CASHJOURDataTable
        
    End Class
    
End Class
