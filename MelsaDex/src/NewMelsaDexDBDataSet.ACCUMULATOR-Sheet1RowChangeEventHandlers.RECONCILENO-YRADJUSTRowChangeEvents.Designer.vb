Option Strict Off
Option Explicit On

Partial Public Class NewMelsaDexDBDataSet
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub ACCUMULATORRowChangeEventHandler(ByVal sender As Object, ByVal e As ACCUMULATORRowChangeEvent)
    
    Public Delegate Sub AGEINGRowChangeEventHandler(ByVal sender As Object, ByVal e As AGEINGRowChangeEvent)
    
    Public Delegate Sub APADJUSTRowChangeEventHandler(ByVal sender As Object, ByVal e As APADJUSTRowChangeEvent)
    
    Public Delegate Sub ARSPLITRowChangeEventHandler(ByVal sender As Object, ByVal e As ARSPLITRowChangeEvent)
    
    Public Delegate Sub AllPayablesRowChangeEventHandler(ByVal sender As Object, ByVal e As AllPayablesRowChangeEvent)
    
    Public Delegate Sub ApAgingRowChangeEventHandler(ByVal sender As Object, ByVal e As ApAgingRowChangeEvent)
    
    Public Delegate Sub ApUpdateRowChangeEventHandler(ByVal sender As Object, ByVal e As ApUpdateRowChangeEvent)
    
    Public Delegate Sub ArUpdateRowChangeEventHandler(ByVal sender As Object, ByVal e As ArUpdateRowChangeEvent)
    
    Public Delegate Sub AssetListRowChangeEventHandler(ByVal sender As Object, ByVal e As AssetListRowChangeEvent)
    
    Public Delegate Sub AvgPblAgingRowChangeEventHandler(ByVal sender As Object, ByVal e As AvgPblAgingRowChangeEvent)
    
    Public Delegate Sub CASHJOURRowChangeEventHandler(ByVal sender As Object, ByVal e As CASHJOURRowChangeEvent)
    
    Public Delegate Sub CHECKSRowChangeEventHandler(ByVal sender As Object, ByVal e As CHECKSRowChangeEvent)
    
    Public Delegate Sub COHjourRowChangeEventHandler(ByVal sender As Object, ByVal e As COHjourRowChangeEvent)
    
    Public Delegate Sub COMPUTERNAMESRowChangeEventHandler(ByVal sender As Object, ByVal e As COMPUTERNAMESRowChangeEvent)
    
    Public Delegate Sub CUSTMASTRowChangeEventHandler(ByVal sender As Object, ByVal e As CUSTMASTRowChangeEvent)
    
    Public Delegate Sub CUSTSTATEMENTRowChangeEventHandler(ByVal sender As Object, ByVal e As CUSTSTATEMENTRowChangeEvent)
    
    Public Delegate Sub ChartOfAcctsRowChangeEventHandler(ByVal sender As Object, ByVal e As ChartOfAcctsRowChangeEvent)
    
    Public Delegate Sub ColorChartRowChangeEventHandler(ByVal sender As Object, ByVal e As ColorChartRowChangeEvent)
    
    Public Delegate Sub DATETABLERowChangeEventHandler(ByVal sender As Object, ByVal e As DATETABLERowChangeEvent)
    
    Public Delegate Sub EMPLMASTRowChangeEventHandler(ByVal sender As Object, ByVal e As EMPLMASTRowChangeEvent)
    
    Public Delegate Sub EOPRowChangeEventHandler(ByVal sender As Object, ByVal e As EOPRowChangeEvent)
    
    Public Delegate Sub FICRPTRowChangeEventHandler(ByVal sender As Object, ByVal e As FICRPTRowChangeEvent)
    
    Public Delegate Sub GENJORRowChangeEventHandler(ByVal sender As Object, ByVal e As GENJORRowChangeEvent)
    
    Public Delegate Sub GENLEDRowChangeEventHandler(ByVal sender As Object, ByVal e As GENLEDRowChangeEvent)
    
    Public Delegate Sub GLACTRPTRowChangeEventHandler(ByVal sender As Object, ByVal e As GLACTRPTRowChangeEvent)
    
    Public Delegate Sub GLDETAILRowChangeEventHandler(ByVal sender As Object, ByVal e As GLDETAILRowChangeEvent)
    
    Public Delegate Sub GLLISTRowChangeEventHandler(ByVal sender As Object, ByVal e As GLLISTRowChangeEvent)
    
    Public Delegate Sub GLTESTRowChangeEventHandler(ByVal sender As Object, ByVal e As GLTESTRowChangeEvent)
    
    Public Delegate Sub ITEMLISTRowChangeEventHandler(ByVal sender As Object, ByVal e As ITEMLISTRowChangeEvent)
    
    Public Delegate Sub MULTIMAILRowChangeEventHandler(ByVal sender As Object, ByVal e As MULTIMAILRowChangeEvent)
    
    Public Delegate Sub MailListRowChangeEventHandler(ByVal sender As Object, ByVal e As MailListRowChangeEvent)
    
    Public Delegate Sub MyErrorLogRowChangeEventHandler(ByVal sender As Object, ByVal e As MyErrorLogRowChangeEvent)
    
    Public Delegate Sub NOTESPBLRowChangeEventHandler(ByVal sender As Object, ByVal e As NOTESPBLRowChangeEvent)
    
    Public Delegate Sub NUMTBLRowChangeEventHandler(ByVal sender As Object, ByVal e As NUMTBLRowChangeEvent)
    
    Public Delegate Sub PARTSTRAFFICRowChangeEventHandler(ByVal sender As Object, ByVal e As PARTSTRAFFICRowChangeEvent)
    
    Public Delegate Sub PAYROLLJOURRowChangeEventHandler(ByVal sender As Object, ByVal e As PAYROLLJOURRowChangeEvent)
    
    Public Delegate Sub PAYROLLLIABRowChangeEventHandler(ByVal sender As Object, ByVal e As PAYROLLLIABRowChangeEvent)
    
    Public Delegate Sub PMTTYPERowChangeEventHandler(ByVal sender As Object, ByVal e As PMTTYPERowChangeEvent)
    
    Public Delegate Sub PURCHASEJOURRowChangeEventHandler(ByVal sender As Object, ByVal e As PURCHASEJOURRowChangeEvent)
    
    Public Delegate Sub PostCHECKRUNRowChangeEventHandler(ByVal sender As Object, ByVal e As PostCHECKRUNRowChangeEvent)
    
    Public Delegate Sub PostDEPOSITRowChangeEventHandler(ByVal sender As Object, ByVal e As PostDEPOSITRowChangeEvent)
    
    Public Delegate Sub PostPAYABLESRowChangeEventHandler(ByVal sender As Object, ByVal e As PostPAYABLESRowChangeEvent)
    
    Public Delegate Sub PostPAYROLLRowChangeEventHandler(ByVal sender As Object, ByVal e As PostPAYROLLRowChangeEvent)
    
    Public Delegate Sub PostROARowChangeEventHandler(ByVal sender As Object, ByVal e As PostROARowChangeEvent)
    
    Public Delegate Sub PostSALESRowChangeEventHandler(ByVal sender As Object, ByVal e As PostSALESRowChangeEvent)
    
    Public Delegate Sub RECONCILENORowChangeEventHandler(ByVal sender As Object, ByVal e As RECONCILENORowChangeEvent)
    
    Public Delegate Sub RECONCILERowChangeEventHandler(ByVal sender As Object, ByVal e As RECONCILERowChangeEvent)
    
    Public Delegate Sub RECVCTRLRowChangeEventHandler(ByVal sender As Object, ByVal e As RECVCTRLRowChangeEvent)
    
    Public Delegate Sub REMINDERRowChangeEventHandler(ByVal sender As Object, ByVal e As REMINDERRowChangeEvent)
    
    Public Delegate Sub SALESJOURRowChangeEventHandler(ByVal sender As Object, ByVal e As SALESJOURRowChangeEvent)
    
    Public Delegate Sub SALESORDRowChangeEventHandler(ByVal sender As Object, ByVal e As SALESORDRowChangeEvent)
    
    Public Delegate Sub SETUPTBL1RowChangeEventHandler(ByVal sender As Object, ByVal e As SETUPTBL1RowChangeEvent)
    
    Public Delegate Sub SETUPTBLRowChangeEventHandler(ByVal sender As Object, ByVal e As SETUPTBLRowChangeEvent)
    
    Public Delegate Sub SO_ITEMS1RowChangeEventHandler(ByVal sender As Object, ByVal e As SO_ITEMS1RowChangeEvent)
    
    Public Delegate Sub SO_ITEMSRowChangeEventHandler(ByVal sender As Object, ByVal e As SO_ITEMSRowChangeEvent)
    
    Public Delegate Sub SUMMARYTBLRowChangeEventHandler(ByVal sender As Object, ByVal e As SUMMARYTBLRowChangeEvent)
    
    Public Delegate Sub SalesHistoryRowChangeEventHandler(ByVal sender As Object, ByVal e As SalesHistoryRowChangeEvent)
    
    Public Delegate Sub Sheet1RowChangeEventHandler(ByVal sender As Object, ByVal e As Sheet1RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class RECVCTRLRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As RECVCTRLRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As RECVCTRLRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As RECVCTRLRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SETUPTBLRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SETUPTBLRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SETUPTBLRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SETUPTBLRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SETUPTBL1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SETUPTBL1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SETUPTBL1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SETUPTBL1Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class YRADJUSTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As YRADJUSTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As YRADJUSTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As YRADJUSTRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Sheet1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As Sheet1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As Sheet1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As Sheet1Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TIMECLOCKRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TIMECLOCKRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TIMECLOCKRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TIMECLOCKRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SO_ITEMSRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SO_ITEMSRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SO_ITEMSRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SO_ITEMSRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SO_ITEMS1RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SO_ITEMS1Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SO_ITEMS1Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SO_ITEMS1Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SALESORDRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SALESORDRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SALESORDRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SALESORDRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class REMINDERRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As REMINDERRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As REMINDERRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As REMINDERRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SUMMARYTBLRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SUMMARYTBLRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SUMMARYTBLRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SUMMARYTBLRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VENDMEMORowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VENDMEMORow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As VENDMEMORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As VENDMEMORow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SalesHistoryRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SalesHistoryRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SalesHistoryRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SalesHistoryRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VENDMASTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VENDMASTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As VENDMASTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As VENDMASTRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    Partial Public Class RECONCILENORowChangeEvent
        Inherits Global.System.EventArgs
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As RECONCILENORow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VoucherMastRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VoucherMastRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As VoucherMastRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As VoucherMastRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VoucherDetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VoucherDetailRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As VoucherDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As VoucherDetailRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SALESJOURRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SALESJOURRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SALESJOURRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SALESJOURRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TBLLISTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TBLLISTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TBLLISTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TBLLISTRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TAXRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TAXRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TAXRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TAXRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TAXCODESRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TAXCODESRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TAXCODESRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TAXCODESRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TIMEPUNCHRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TIMEPUNCHRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TIMEPUNCHRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TIMEPUNCHRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TIMESHEETRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TIMESHEETRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TIMESHEETRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TIMESHEETRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TRIBAL24RowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TRIBAL24Row
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TRIBAL24Row, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TRIBAL24Row
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class UTPMRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As UTPMRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As UTPMRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As UTPMRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VENDSTATEMENTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VENDSTATEMENTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As VENDSTATEMENTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As VENDSTATEMENTRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
