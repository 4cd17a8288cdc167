Option Strict Off
Option Explicit On

Partial Public Class NewMelsaDexDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class NUMTBLRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TranType() As String
            Get
                Try 
                    Return CType(Me(Me.tableNUMTBL.TranTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TranType' in table 'NUMTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNUMTBL.TranTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Prefix() As String
            Get
                Try 
                    Return CType(Me(Me.tableNUMTBL.PrefixColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Prefix' in table 'NUMTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNUMTBL.PrefixColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NextNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableNUMTBL.NextNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NextNum' in table 'NUMTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableNUMTBL.NextNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTranTypeNull() As Boolean
            Return Me.IsNull(Me.tableNUMTBL.TranTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTranTypeNull()
            Me(Me.tableNUMTBL.TranTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPrefixNull() As Boolean
            Return Me.IsNull(Me.tableNUMTBL.PrefixColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPrefixNull()
            Me(Me.tableNUMTBL.PrefixColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNextNumNull() As Boolean
            Return Me.IsNull(Me.tableNUMTBL.NextNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNextNumNull()
            Me(Me.tableNUMTBL.NextNumColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PARTSTRAFFICRow
        Inherits Global.System.Data.DataRow
        
        Private tablePARTSTRAFFIC As PARTSTRAFFICDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePARTSTRAFFIC = CType(Me.Table,PARTSTRAFFICDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePARTSTRAFFIC.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'PARTSTRAFFIC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTSTRAFFIC.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Transdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePARTSTRAFFIC.TransdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Transdate' in table 'PARTSTRAFFIC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTSTRAFFIC.TransdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SysPartID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePARTSTRAFFIC.SysPartIDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SysPartID' in table 'PARTSTRAFFIC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTSTRAFFIC.SysPartIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property transType() As String
            Get
                Try 
                    Return CType(Me(Me.tablePARTSTRAFFIC.transTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'transType' in table 'PARTSTRAFFIC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTSTRAFFIC.transTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VendNum() As String
            Get
                Try 
                    Return CType(Me(Me.tablePARTSTRAFFIC.VendNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendNum' in table 'PARTSTRAFFIC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTSTRAFFIC.VendNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PoNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablePARTSTRAFFIC.PoNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PoNo' in table 'PARTSTRAFFIC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTSTRAFFIC.PoNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefNum() As String
            Get
                Try 
                    Return CType(Me(Me.tablePARTSTRAFFIC.RefNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefNum' in table 'PARTSTRAFFIC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTSTRAFFIC.RefNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CountChange() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePARTSTRAFFIC.CountChangeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CountChange' in table 'PARTSTRAFFIC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTSTRAFFIC.CountChangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CostEa() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePARTSTRAFFIC.CostEaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostEa' in table 'PARTSTRAFFIC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTSTRAFFIC.CostEaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PartNo() As String
            Get
                Try 
                    Return CType(Me(Me.tablePARTSTRAFFIC.PartNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartNo' in table 'PARTSTRAFFIC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTSTRAFFIC.PartNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReceiverID() As String
            Get
                Try 
                    Return CType(Me(Me.tablePARTSTRAFFIC.ReceiverIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReceiverID' in table 'PARTSTRAFFIC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTSTRAFFIC.ReceiverIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Transnum() As String
            Get
                Try 
                    Return CType(Me(Me.tablePARTSTRAFFIC.TransnumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Transnum' in table 'PARTSTRAFFIC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTSTRAFFIC.TransnumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ExtCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePARTSTRAFFIC.ExtCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ExtCost' in table 'PARTSTRAFFIC' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePARTSTRAFFIC.ExtCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tablePARTSTRAFFIC.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tablePARTSTRAFFIC.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransdateNull() As Boolean
            Return Me.IsNull(Me.tablePARTSTRAFFIC.TransdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransdateNull()
            Me(Me.tablePARTSTRAFFIC.TransdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSysPartIDNull() As Boolean
            Return Me.IsNull(Me.tablePARTSTRAFFIC.SysPartIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSysPartIDNull()
            Me(Me.tablePARTSTRAFFIC.SysPartIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstransTypeNull() As Boolean
            Return Me.IsNull(Me.tablePARTSTRAFFIC.transTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettransTypeNull()
            Me(Me.tablePARTSTRAFFIC.transTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendNumNull() As Boolean
            Return Me.IsNull(Me.tablePARTSTRAFFIC.VendNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendNumNull()
            Me(Me.tablePARTSTRAFFIC.VendNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPoNoNull() As Boolean
            Return Me.IsNull(Me.tablePARTSTRAFFIC.PoNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPoNoNull()
            Me(Me.tablePARTSTRAFFIC.PoNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRefNumNull() As Boolean
            Return Me.IsNull(Me.tablePARTSTRAFFIC.RefNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRefNumNull()
            Me(Me.tablePARTSTRAFFIC.RefNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCountChangeNull() As Boolean
            Return Me.IsNull(Me.tablePARTSTRAFFIC.CountChangeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCountChangeNull()
            Me(Me.tablePARTSTRAFFIC.CountChangeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCostEaNull() As Boolean
            Return Me.IsNull(Me.tablePARTSTRAFFIC.CostEaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCostEaNull()
            Me(Me.tablePARTSTRAFFIC.CostEaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPartNoNull() As Boolean
            Return Me.IsNull(Me.tablePARTSTRAFFIC.PartNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPartNoNull()
            Me(Me.tablePARTSTRAFFIC.PartNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReceiverIDNull() As Boolean
            Return Me.IsNull(Me.tablePARTSTRAFFIC.ReceiverIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReceiverIDNull()
            Me(Me.tablePARTSTRAFFIC.ReceiverIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransnumNull() As Boolean
            Return Me.IsNull(Me.tablePARTSTRAFFIC.TransnumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransnumNull()
            Me(Me.tablePARTSTRAFFIC.TransnumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExtCostNull() As Boolean
            Return Me.IsNull(Me.tablePARTSTRAFFIC.ExtCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExtCostNull()
            Me(Me.tablePARTSTRAFFIC.ExtCostColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PAYROLLJOURRow
        Inherits Global.System.Data.DataRow
        
        Private tablePAYROLLJOUR As PAYROLLJOURDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePAYROLLJOUR = CType(Me.Table,PAYROLLJOURDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLJOUR.StartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartDate' in table 'PAYROLLJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLJOUR.StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EndDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLJOUR.EndDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EndDate' in table 'PAYROLLJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLJOUR.EndDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CheckDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLJOUR.CheckDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckDate' in table 'PAYROLLJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLJOUR.CheckDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Empno() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLJOUR.EmpnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Empno' in table 'PAYROLLJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLJOUR.EmpnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmpName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLJOUR.EmpNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmpName' in table 'PAYROLLJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLJOUR.EmpNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OffsetAct() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLJOUR.OffsetActColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OffsetAct' in table 'PAYROLLJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLJOUR.OffsetActColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChkNum() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLJOUR.ChkNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChkNum' in table 'PAYROLLJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLJOUR.ChkNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChkAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLJOUR.ChkAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChkAmt' in table 'PAYROLLJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLJOUR.ChkAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FedWt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLJOUR.FedWtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FedWt' in table 'PAYROLLJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLJOUR.FedWtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StateWt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLJOUR.StateWtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StateWt' in table 'PAYROLLJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLJOUR.StateWtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmpFICA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLJOUR.EmpFICAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmpFICA' in table 'PAYROLLJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLJOUR.EmpFICAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmpDis() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLJOUR.EmpDisColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmpDis' in table 'PAYROLLJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLJOUR.EmpDisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmpMed() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLJOUR.EmpMedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmpMed' in table 'PAYROLLJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLJOUR.EmpMedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Emp401K() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLJOUR.Emp401KColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Emp401K' in table 'PAYROLLJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLJOUR.Emp401KColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HSA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLJOUR.HSAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HSA' in table 'PAYROLLJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLJOUR.HSAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CpnyFICA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLJOUR.CpnyFICAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CpnyFICA' in table 'PAYROLLJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLJOUR.CpnyFICAColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
