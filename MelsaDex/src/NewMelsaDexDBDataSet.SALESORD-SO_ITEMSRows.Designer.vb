Partial Public Class NewMelsaDexDBDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class SALESORDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDebitNull()
            Me(Me.tableSALESORD.DebitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCreditNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.CreditColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCreditNull()
            Me(Me.tableSALESORD.CreditColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsunpaidNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.unpaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetunpaidNull()
            Me(Me.tableSALESORD.unpaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAppliedAmtNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.AppliedAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAppliedAmtNull()
            Me(Me.tableSALESORD.AppliedAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaidInFullNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.PaidInFullColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaidInFullNull()
            Me(Me.tableSALESORD.PaidInFullColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostStatNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.PostStatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostStatNull()
            Me(Me.tableSALESORD.PostStatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLbrCostNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.LbrCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLbrCostNull()
            Me(Me.tableSALESORD.LbrCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPartsCostNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.PartsCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPartsCostNull()
            Me(Me.tableSALESORD.PartsCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFrtCostNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.FrtCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFrtCostNull()
            Me(Me.tableSALESORD.FrtCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDepositNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.DepositColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDepositNull()
            Me(Me.tableSALESORD.DepositColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalDueNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.BalDueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalDueNull()
            Me(Me.tableSALESORD.BalDueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SETUPTBLRow
        Inherits Global.System.Data.DataRow
        
        Private tableSETUPTBL As SETUPTBLDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSETUPTBL = CType(Me.Table,SETUPTBLDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableSETUPTBL.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableSETUPTBL.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GroupName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSETUPTBL.GroupNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GroupName' in table 'SETUPTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSETUPTBL.GroupNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TXTSTR() As String
            Get
                Try 
                    Return CType(Me(Me.tableSETUPTBL.TXTSTRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TXTSTR' in table 'SETUPTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSETUPTBL.TXTSTRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TXTSTR2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSETUPTBL.TXTSTR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TXTSTR2' in table 'SETUPTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSETUPTBL.TXTSTR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMVALUE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSETUPTBL.NUMVALUEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NUMVALUE' in table 'SETUPTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSETUPTBL.NUMVALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YESNO() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSETUPTBL.YESNOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YESNO' in table 'SETUPTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSETUPTBL.YESNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroupNameNull() As Boolean
            Return Me.IsNull(Me.tableSETUPTBL.GroupNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroupNameNull()
            Me(Me.tableSETUPTBL.GroupNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTXTSTRNull() As Boolean
            Return Me.IsNull(Me.tableSETUPTBL.TXTSTRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTXTSTRNull()
            Me(Me.tableSETUPTBL.TXTSTRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTXTSTR2Null() As Boolean
            Return Me.IsNull(Me.tableSETUPTBL.TXTSTR2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTXTSTR2Null()
            Me(Me.tableSETUPTBL.TXTSTR2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNUMVALUENull() As Boolean
            Return Me.IsNull(Me.tableSETUPTBL.NUMVALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNUMVALUENull()
            Me(Me.tableSETUPTBL.NUMVALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYESNONull() As Boolean
            Return Me.IsNull(Me.tableSETUPTBL.YESNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYESNONull()
            Me(Me.tableSETUPTBL.YESNOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SETUPTBL1Row
        Inherits Global.System.Data.DataRow
        
        Private tableSETUPTBL1 As SETUPTBL1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSETUPTBL1 = CType(Me.Table,SETUPTBL1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableSETUPTBL1.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableSETUPTBL1.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GroupName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSETUPTBL1.GroupNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GroupName' in table 'SETUPTBL1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSETUPTBL1.GroupNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TXTSTR() As String
            Get
                Try 
                    Return CType(Me(Me.tableSETUPTBL1.TXTSTRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TXTSTR' in table 'SETUPTBL1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSETUPTBL1.TXTSTRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TXTSTR2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSETUPTBL1.TXTSTR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TXTSTR2' in table 'SETUPTBL1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSETUPTBL1.TXTSTR2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMVALUE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSETUPTBL1.NUMVALUEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NUMVALUE' in table 'SETUPTBL1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSETUPTBL1.NUMVALUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YESNO() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSETUPTBL1.YESNOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YESNO' in table 'SETUPTBL1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSETUPTBL1.YESNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroupNameNull() As Boolean
            Return Me.IsNull(Me.tableSETUPTBL1.GroupNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroupNameNull()
            Me(Me.tableSETUPTBL1.GroupNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTXTSTRNull() As Boolean
            Return Me.IsNull(Me.tableSETUPTBL1.TXTSTRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTXTSTRNull()
            Me(Me.tableSETUPTBL1.TXTSTRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTXTSTR2Null() As Boolean
            Return Me.IsNull(Me.tableSETUPTBL1.TXTSTR2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTXTSTR2Null()
            Me(Me.tableSETUPTBL1.TXTSTR2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNUMVALUENull() As Boolean
            Return Me.IsNull(Me.tableSETUPTBL1.NUMVALUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNUMVALUENull()
            Me(Me.tableSETUPTBL1.NUMVALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYESNONull() As Boolean
            Return Me.IsNull(Me.tableSETUPTBL1.YESNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYESNONull()
            Me(Me.tableSETUPTBL1.YESNOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Sheet1Row
        Inherits Global.System.Data.DataRow
        
        Private tableSheet1 As Sheet1DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSheet1 = CType(Me.Table,Sheet1DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSheet1.F1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F1' in table 'Sheet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSheet1.F1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSheet1.F2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F2' in table 'Sheet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSheet1.F2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F3() As String
            Get
                Try 
                    Return CType(Me(Me.tableSheet1.F3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F3' in table 'Sheet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSheet1.F3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F4() As String
            Get
                Try 
                    Return CType(Me(Me.tableSheet1.F4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4' in table 'Sheet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSheet1.F4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F5() As String
            Get
                Try 
                    Return CType(Me(Me.tableSheet1.F5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F5' in table 'Sheet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSheet1.F5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F6() As String
            Get
                Try 
                    Return CType(Me(Me.tableSheet1.F6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F6' in table 'Sheet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSheet1.F6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F7() As String
            Get
                Try 
                    Return CType(Me(Me.tableSheet1.F7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F7' in table 'Sheet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSheet1.F7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF1Null() As Boolean
            Return Me.IsNull(Me.tableSheet1.F1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF1Null()
            Me(Me.tableSheet1.F1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF2Null() As Boolean
            Return Me.IsNull(Me.tableSheet1.F2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF2Null()
            Me(Me.tableSheet1.F2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF3Null() As Boolean
            Return Me.IsNull(Me.tableSheet1.F3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF3Null()
            Me(Me.tableSheet1.F3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF4Null() As Boolean
            Return Me.IsNull(Me.tableSheet1.F4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF4Null()
            Me(Me.tableSheet1.F4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF5Null() As Boolean
            Return Me.IsNull(Me.tableSheet1.F5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF5Null()
            Me(Me.tableSheet1.F5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF6Null() As Boolean
            Return Me.IsNull(Me.tableSheet1.F6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF6Null()
            Me(Me.tableSheet1.F6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF7Null() As Boolean
            Return Me.IsNull(Me.tableSheet1.F7Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF7Null()
            Me(Me.tableSheet1.F7Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SO_ITEMSRow
        Inherits Global.System.Data.DataRow
        
        Private tableSO_ITEMS As SO_ITEMSDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSO_ITEMS = CType(Me.Table,SO_ITEMSDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableSO_ITEMS.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableSO_ITEMS.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SysPartId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSO_ITEMS.SysPartIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SysPartId' in table 'SO_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSO_ITEMS.SysPartIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vendnum() As String
            Get
                Try 
                    Return CType(Me(Me.tableSO_ITEMS.VendnumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vendnum' in table 'SO_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSO_ITEMS.VendnumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableSO_ITEMS.TransNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransNum' in table 'SO_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSO_ITEMS.TransNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaskNum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSO_ITEMS.TaskNumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaskNum' in table 'SO_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSO_ITEMS.TaskNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quan() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSO_ITEMS.QuanColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quan' in table 'SO_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSO_ITEMS.QuanColumn) = value
            End Set
        End Property
        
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
        
    End Class
    
End Class
