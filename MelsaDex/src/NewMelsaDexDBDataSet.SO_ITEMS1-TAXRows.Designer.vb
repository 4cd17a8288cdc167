Partial Public Class NewMelsaDexDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SO_ITEMS1Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMarginNull() As Boolean
            Return Me.IsNull(Me.tableSO_ITEMS1.MarginColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMarginNull()
            Me(Me.tableSO_ITEMS1.MarginColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColorCodeNull() As Boolean
            Return Me.IsNull(Me.tableSO_ITEMS1.ColorCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColorCodeNull()
            Me(Me.tableSO_ITEMS1.ColorCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SUMMARYTBLRow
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C4() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAX.C4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C4' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.C4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C5() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAX.C5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C5' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.C5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C6() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAX.C6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C6' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.C6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C7() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAX.C7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C7' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.C7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C8() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAX.C8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C8' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.C8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C9() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAX.C9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C9' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.C9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C10() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAX.C10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C10' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.C10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTAL() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAX.TOTALColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTAL' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.TOTALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAX.N1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N1' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.N1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAX.N2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N2' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.N2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N3() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAX.N3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N3' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.N3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N4() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAX.N4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N4' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.N4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N5() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAX.N5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N5' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.N5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N6() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAX.N6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N6' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.N6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N7() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAX.N7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N7' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.N7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N8() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAX.N8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N8' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.N8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N9() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAX.N9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N9' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.N9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property N10() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAX.N10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'N10' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.N10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TAXLABOR() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAX.TAXLABORColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TAXLABOR' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.TAXLABORColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FRTCHG() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAX.FRTCHGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FRTCHG' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.FRTCHGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MAX1() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTAX.MAX1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAX1' in table 'TAX' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAX.MAX1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
