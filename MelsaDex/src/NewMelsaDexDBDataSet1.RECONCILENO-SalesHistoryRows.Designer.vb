Option Strict Off
Option Explicit On

Partial Public Class NewMelsaDexDBDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RECONCILENORow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalanceNull()
            Me(Me.tableRECONCILENO.BalanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRCLNull() As Boolean
            Return Me.IsNull(Me.tableRECONCILENO.RCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRCLNull()
            Me(Me.tableRECONCILENO.RCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostStatNull() As Boolean
            Return Me.IsNull(Me.tableRECONCILENO.PostStatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostStatNull()
            Me(Me.tableRECONCILENO.PostStatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFlagNull() As Boolean
            Return Me.IsNull(Me.tableRECONCILENO.FlagColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFlagNull()
            Me(Me.tableRECONCILENO.FlagColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNumTransNull() As Boolean
            Return Me.IsNull(Me.tableRECONCILENO.NumTransColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNumTransNull()
            Me(Me.tableRECONCILENO.NumTransColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSkipTimeNull() As Boolean
            Return Me.IsNull(Me.tableRECONCILENO.SkipTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSkipTimeNull()
            Me(Me.tableRECONCILENO.SkipTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSourceTblNull() As Boolean
            Return Me.IsNull(Me.tableRECONCILENO.SourceTblColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSourceTblNull()
            Me(Me.tableRECONCILENO.SourceTblColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSourceIDNull() As Boolean
            Return Me.IsNull(Me.tableRECONCILENO.SourceIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSourceIDNull()
            Me(Me.tableRECONCILENO.SourceIDColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class RECVCTRLRow
        Inherits Global.System.Data.DataRow
        
        Private tableRECVCTRL As RECVCTRLDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRECVCTRL = CType(Me.Table,RECVCTRLDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReceiverID() As String
            Get
                Try 
                    Return CType(Me(Me.tableRECVCTRL.ReceiverIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReceiverID' in table 'RECVCTRL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRECVCTRL.ReceiverIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VendNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableRECVCTRL.VendNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendNum' in table 'RECVCTRL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRECVCTRL.VendNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VendName() As String
            Get
                Try 
                    Return CType(Me(Me.tableRECVCTRL.VendNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendName' in table 'RECVCTRL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRECVCTRL.VendNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VendrInvoice() As String
            Get
                Try 
                    Return CType(Me(Me.tableRECVCTRL.VendrInvoiceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendrInvoice' in table 'RECVCTRL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRECVCTRL.VendrInvoiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DateRecv() As Date
            Get
                Try 
                    Return CType(Me(Me.tableRECVCTRL.DateRecvColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateRecv' in table 'RECVCTRL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRECVCTRL.DateRecvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FreightCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRECVCTRL.FreightCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FreightCost' in table 'RECVCTRL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRECVCTRL.FreightCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaxCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRECVCTRL.TaxCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaxCost' in table 'RECVCTRL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRECVCTRL.TaxCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRECVCTRL.InvTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvTotal' in table 'RECVCTRL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRECVCTRL.InvTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SentToPbls() As String
            Get
                Try 
                    Return CType(Me(Me.tableRECVCTRL.SentToPblsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SentToPbls' in table 'RECVCTRL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRECVCTRL.SentToPblsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SubLetLbr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableRECVCTRL.SubLetLbrColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SubLetLbr' in table 'RECVCTRL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRECVCTRL.SubLetLbrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property POnum() As String
            Get
                Try 
                    Return CType(Me(Me.tableRECVCTRL.POnumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'POnum' in table 'RECVCTRL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableRECVCTRL.POnumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReceiverIDNull() As Boolean
            Return Me.IsNull(Me.tableRECVCTRL.ReceiverIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReceiverIDNull()
            Me(Me.tableRECVCTRL.ReceiverIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendNumNull() As Boolean
            Return Me.IsNull(Me.tableRECVCTRL.VendNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendNumNull()
            Me(Me.tableRECVCTRL.VendNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendNameNull() As Boolean
            Return Me.IsNull(Me.tableRECVCTRL.VendNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendNameNull()
            Me(Me.tableRECVCTRL.VendNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendrInvoiceNull() As Boolean
            Return Me.IsNull(Me.tableRECVCTRL.VendrInvoiceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendrInvoiceNull()
            Me(Me.tableRECVCTRL.VendrInvoiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDateRecvNull() As Boolean
            Return Me.IsNull(Me.tableRECVCTRL.DateRecvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDateRecvNull()
            Me(Me.tableRECVCTRL.DateRecvColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFreightCostNull() As Boolean
            Return Me.IsNull(Me.tableRECVCTRL.FreightCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFreightCostNull()
            Me(Me.tableRECVCTRL.FreightCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxCostNull() As Boolean
            Return Me.IsNull(Me.tableRECVCTRL.TaxCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxCostNull()
            Me(Me.tableRECVCTRL.TaxCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvTotalNull() As Boolean
            Return Me.IsNull(Me.tableRECVCTRL.InvTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvTotalNull()
            Me(Me.tableRECVCTRL.InvTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSentToPblsNull() As Boolean
            Return Me.IsNull(Me.tableRECVCTRL.SentToPblsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSentToPblsNull()
            Me(Me.tableRECVCTRL.SentToPblsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubLetLbrNull() As Boolean
            Return Me.IsNull(Me.tableRECVCTRL.SubLetLbrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubLetLbrNull()
            Me(Me.tableRECVCTRL.SubLetLbrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPOnumNull() As Boolean
            Return Me.IsNull(Me.tableRECVCTRL.POnumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPOnumNull()
            Me(Me.tableRECVCTRL.POnumColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class REMINDERRow
        Inherits Global.System.Data.DataRow
        
        Private tableREMINDER As REMINDERDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableREMINDER = CType(Me.Table,REMINDERDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ComputerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableREMINDER.ComputerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ComputerName' in table 'REMINDER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREMINDER.ComputerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RemDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableREMINDER.RemDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RemDate' in table 'REMINDER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREMINDER.RemDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RemType() As String
            Get
                Try 
                    Return CType(Me(Me.tableREMINDER.RemTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RemType' in table 'REMINDER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREMINDER.RemTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RemMemo() As String
            Get
                Try 
                    Return CType(Me(Me.tableREMINDER.RemMemoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RemMemo' in table 'REMINDER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREMINDER.RemMemoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OnExit() As String
            Get
                Try 
                    Return CType(Me(Me.tableREMINDER.OnExitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OnExit' in table 'REMINDER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREMINDER.OnExitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InclOnPblRpt() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableREMINDER.InclOnPblRptColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InclOnPblRpt' in table 'REMINDER' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableREMINDER.InclOnPblRptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComputerNameNull() As Boolean
            Return Me.IsNull(Me.tableREMINDER.ComputerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComputerNameNull()
            Me(Me.tableREMINDER.ComputerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRemDateNull() As Boolean
            Return Me.IsNull(Me.tableREMINDER.RemDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRemDateNull()
            Me(Me.tableREMINDER.RemDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRemTypeNull() As Boolean
            Return Me.IsNull(Me.tableREMINDER.RemTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRemTypeNull()
            Me(Me.tableREMINDER.RemTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRemMemoNull() As Boolean
            Return Me.IsNull(Me.tableREMINDER.RemMemoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRemMemoNull()
            Me(Me.tableREMINDER.RemMemoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOnExitNull() As Boolean
            Return Me.IsNull(Me.tableREMINDER.OnExitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOnExitNull()
            Me(Me.tableREMINDER.OnExitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInclOnPblRptNull() As Boolean
            Return Me.IsNull(Me.tableREMINDER.InclOnPblRptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInclOnPblRptNull()
            Me(Me.tableREMINDER.InclOnPblRptColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SalesHistoryRow
        Inherits Global.System.Data.DataRow
        
        Private tableSalesHistory As SalesHistoryDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSalesHistory = CType(Me.Table,SalesHistoryDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SysPartID() As Integer
            Get
                Return CType(Me(Me.tableSalesHistory.SysPartIDColumn),Integer)
            End Get
            Set
                Me(Me.tableSalesHistory.SysPartIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Class() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalesHistory.ClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Class' in table 'SalesHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesHistory.ClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PartNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalesHistory.PartNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartNo' in table 'SalesHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesHistory.PartNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PartName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalesHistory.PartNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartName' in table 'SalesHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesHistory.PartNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VendName() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalesHistory.VendNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendName' in table 'SalesHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesHistory.VendNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastCost() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSalesHistory.LastCostColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastCost' in table 'SalesHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesHistory.LastCostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UnitMeas() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalesHistory.UnitMeasColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnitMeas' in table 'SalesHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesHistory.UnitMeasColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StdPak() As String
            Get
                Try 
                    Return CType(Me(Me.tableSalesHistory.StdPakColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StdPak' in table 'SalesHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesHistory.StdPakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Min() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSalesHistory.MinColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Min' in table 'SalesHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesHistory.MinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Max() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSalesHistory.MaxColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Max' in table 'SalesHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesHistory.MaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SalesYear() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSalesHistory.SalesYearColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SalesYear' in table 'SalesHistory' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSalesHistory.SalesYearColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
