Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("NewMelsaDexDBDataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class NewMelsaDexDBDataSet1
    Inherits Global.System.Data.DataSet
    
    Private tableACCUMULATOR As ACCUMULATORDataTable
    
    Private tableAGEING As AGEINGDataTable

    Private tableAllPayables As AllPayablesDataTable

    Private tableAPADJUST As APADJUSTDataTable

    Private tableApAging As ApAgingDataTable

    Private tableapbalance As apbalanceDataTable

    Private tableApUpdate As ApUpdateDataTable

    Private tableARSPLIT As ARSPLITDataTable

    Private tableArUpdate As ArUpdateDataTable

    Private tableAssetList As AssetListDataTable

    Private tableAvgPblAging As AvgPblAgingDataTable

    Private tableCASHJOUR As CASHJOURDataTable

    Private tableChartOfAccts As ChartOfAcctsDataTable

    Private tableCHECKS As CHECKSDataTable

    Private tableCOHjour As COHjourDataTable

    Private tableColorChart As ColorChartDataTable

    Private tableCOMPUTERNAMES As COMPUTERNAMESDataTable

    Private tableCUSTMAST As CUSTMASTDataTable

    Private tableCUSTSTATEMENT As CUSTSTATEMENTDataTable

    Private tableDATETABLE As DATETABLEDataTable

    Private tableEMPLMAST As EMPLMASTDataTable

    Private tableEOP As EOPDataTable

    Private tableFICRPT As FICRPTDataTable

    Private tableGENJOR As GENJORDataTable

    Private tableGENLED As GENLEDDataTable

    Private tableGLACTRPT As GLACTRPTDataTable

    Private tableGLDETAIL As GLDETAILDataTable

    Private tableGLLIST As GLLISTDataTable

    Private tableGLTEST As GLTESTDataTable

    Private tableITEMLIST As ITEMLISTDataTable

    Private tableMailList As MailListDataTable

    Private tableMULTIMAIL As MULTIMAILDataTable

    Private tableMyErrorLog As MyErrorLogDataTable

    Private tableNOTESPBL As NOTESPBLDataTable

    Private tableNUMTBL As NUMTBLDataTable

    Private tablePARTSTRAFFIC As PARTSTRAFFICDataTable

    Private tablePAYROLLJOUR As PAYROLLJOURDataTable

    Private tablePAYROLLLIAB As PAYROLLLIABDataTable

    Private tablePMTTYPE As PMTTYPEDataTable

    Private tablePostCHECKRUN As PostCHECKRUNDataTable

    Private tablePostDEPOSIT As PostDEPOSITDataTable

    Private tablepostGENJOR As postGENJORDataTable

    Private tablePostPAYABLES As PostPAYABLESDataTable

    Private tablePostPAYROLL As PostPAYROLLDataTable

    Private tablePostROA As PostROADataTable

    Private tablePostSALES As PostSALESDataTable

    Private tablePURCHASEJOUR As PURCHASEJOURDataTable

    Private tableRECONCILE As RECONCILEDataTable

    Private tableRECONCILENO As RECONCILENODataTable

    Private tableRECVCTRL As RECVCTRLDataTable

    Private tableREMINDER As REMINDERDataTable

    Private tableSalesHistory As SalesHistoryDataTable

    Private tableSALESJOUR As SALESJOURDataTable

    Private tableSALESORD As SALESORDDataTable

    Private tableSETUPTBL As SETUPTBLDataTable

    Private tableSheet1 As Sheet1DataTable

    Private tableSO_ITEMS As SO_ITEMSDataTable

    Private tableSUMMARYTBL As SUMMARYTBLDataTable

    Private tableTAX As TAXDataTable

    Private tableTAXCODES As TAXCODESDataTable

    Private tableTBLLIST As TBLLISTDataTable

    Private tableTIMECLOCK As TIMECLOCKDataTable

    Private tableTIMEPUNCH As TIMEPUNCHDataTable

    Private tableTIMESHEET As TIMESHEETDataTable

    Private tableTRIBAL24 As TRIBAL24DataTable

    Private tableUTPM As UTPMDataTable

    Private tableVENDMAST As VENDMASTDataTable

    Private tableVENDMEMO As VENDMEMODataTable

    Private tableVENDSTATEMENT As VENDSTATEMENTDataTable

    Private tableVoucherDetail As VoucherDetailDataTable

    Private tableVoucherMast As VoucherMastDataTable

    Private tableYRADJUST As YRADJUSTDataTable

    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Public Sub New()
        MyBase.New()
        Me.BeginInit()
        Me.InitClass()
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit()
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, False)
        If (Me.IsBinarySerialized(info, context) = True) Then
            Me.InitVars(False)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)), String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("ACCUMULATOR")) Is Nothing) Then
                MyBase.Tables.Add(New ACCUMULATORDataTable(ds.Tables("ACCUMULATOR")))
            End If
            If (Not (ds.Tables("AGEING")) Is Nothing) Then
                MyBase.Tables.Add(New AGEINGDataTable(ds.Tables("AGEING")))
            End If
            If (Not (ds.Tables("AllPayables")) Is Nothing) Then
                MyBase.Tables.Add(New AllPayablesDataTable(ds.Tables("AllPayables")))
            End If
            If (Not (ds.Tables("APADJUST")) Is Nothing) Then
                MyBase.Tables.Add(New APADJUSTDataTable(ds.Tables("APADJUST")))
            End If
            If (Not (ds.Tables("ApAging")) Is Nothing) Then
                MyBase.Tables.Add(New ApAgingDataTable(ds.Tables("ApAging")))
            End If
            If (Not (ds.Tables("apbalance")) Is Nothing) Then
                MyBase.Tables.Add(New apbalanceDataTable(ds.Tables("apbalance")))
            End If
            If (Not (ds.Tables("ApUpdate")) Is Nothing) Then
                MyBase.Tables.Add(New ApUpdateDataTable(ds.Tables("ApUpdate")))
            End If
            If (Not (ds.Tables("ARSPLIT")) Is Nothing) Then
                MyBase.Tables.Add(New ARSPLITDataTable(ds.Tables("ARSPLIT")))
            End If
            If (Not (ds.Tables("ArUpdate")) Is Nothing) Then
                MyBase.Tables.Add(New ArUpdateDataTable(ds.Tables("ArUpdate")))
            End If
            If (Not (ds.Tables("AssetList")) Is Nothing) Then
                MyBase.Tables.Add(New AssetListDataTable(ds.Tables("AssetList")))
            End If
            If (Not (ds.Tables("AvgPblAging")) Is Nothing) Then
                MyBase.Tables.Add(New AvgPblAgingDataTable(ds.Tables("AvgPblAging")))
            End If
            If (Not (ds.Tables("CASHJOUR")) Is Nothing) Then
                MyBase.Tables.Add(New CASHJOURDataTable(ds.Tables("CASHJOUR")))
            End If
            If (Not (ds.Tables("ChartOfAccts")) Is Nothing) Then
                MyBase.Tables.Add(New ChartOfAcctsDataTable(ds.Tables("ChartOfAccts")))
            End If
            If (Not (ds.Tables("CHECKS")) Is Nothing) Then
                MyBase.Tables.Add(New CHECKSDataTable(ds.Tables("CHECKS")))
            End If
            If (Not (ds.Tables("COHjour")) Is Nothing) Then
                MyBase.Tables.Add(New COHjourDataTable(ds.Tables("COHjour")))
            End If
            If (Not (ds.Tables("ColorChart")) Is Nothing) Then
                MyBase.Tables.Add(New ColorChartDataTable(ds.Tables("ColorChart")))
            End If
            If (Not (ds.Tables("COMPUTERNAMES")) Is Nothing) Then
                MyBase.Tables.Add(New COMPUTERNAMESDataTable(ds.Tables("COMPUTERNAMES")))
            End If
            If (Not (ds.Tables("CUSTMAST")) Is Nothing) Then
                MyBase.Tables.Add(New CUSTMASTDataTable(ds.Tables("CUSTMAST")))
            End If
            If (Not (ds.Tables("CUSTSTATEMENT")) Is Nothing) Then
                MyBase.Tables.Add(New CUSTSTATEMENTDataTable(ds.Tables("CUSTSTATEMENT")))
            End If
            If (Not (ds.Tables("DATETABLE")) Is Nothing) Then
                MyBase.Tables.Add(New DATETABLEDataTable(ds.Tables("DATETABLE")))
            End If
            If (Not (ds.Tables("EMPLMAST")) Is Nothing) Then
                MyBase.Tables.Add(New EMPLMASTDataTable(ds.Tables("EMPLMAST")))
            End If
            If (Not (ds.Tables("EOP")) Is Nothing) Then
                MyBase.Tables.Add(New EOPDataTable(ds.Tables("EOP")))
            End If
            If (Not (ds.Tables("FICRPT")) Is Nothing) Then
                MyBase.Tables.Add(New FICRPTDataTable(ds.Tables("FICRPT")))
            End If
            If (Not (ds.Tables("GENJOR")) Is Nothing) Then
                MyBase.Tables.Add(New GENJORDataTable(ds.Tables("GENJOR")))
            End If
            If (Not (ds.Tables("GENLED")) Is Nothing) Then
                MyBase.Tables.Add(New GENLEDDataTable(ds.Tables("GENLED")))
            End If
            If (Not (ds.Tables("GLACTRPT")) Is Nothing) Then
                MyBase.Tables.Add(New GLACTRPTDataTable(ds.Tables("GLACTRPT")))
            End If
            If (Not (ds.Tables("GLDETAIL")) Is Nothing) Then
                MyBase.Tables.Add(New GLDETAILDataTable(ds.Tables("GLDETAIL")))
            End If
            If (Not (ds.Tables("GLLIST")) Is Nothing) Then
                MyBase.Tables.Add(New GLLISTDataTable(ds.Tables("GLLIST")))
            End If
            If (Not (ds.Tables("GLTEST")) Is Nothing) Then
                MyBase.Tables.Add(New GLTESTDataTable(ds.Tables("GLTEST")))
            End If
            If (Not (ds.Tables("ITEMLIST")) Is Nothing) Then
                MyBase.Tables.Add(New ITEMLISTDataTable(ds.Tables("ITEMLIST")))
            End If
            If (Not (ds.Tables("MailList")) Is Nothing) Then
                MyBase.Tables.Add(New MailListDataTable(ds.Tables("MailList")))
            End If
            If (Not (ds.Tables("MULTIMAIL")) Is Nothing) Then
                MyBase.Tables.Add(New MULTIMAILDataTable(ds.Tables("MULTIMAIL")))
            End If
            If (Not (ds.Tables("MyErrorLog")) Is Nothing) Then
                MyBase.Tables.Add(New MyErrorLogDataTable(ds.Tables("MyErrorLog")))
            End If
            If (Not (ds.Tables("NOTESPBL")) Is Nothing) Then
                MyBase.Tables.Add(New NOTESPBLDataTable(ds.Tables("NOTESPBL")))
            End If
            If (Not (ds.Tables("NUMTBL")) Is Nothing) Then
                MyBase.Tables.Add(New NUMTBLDataTable(ds.Tables("NUMTBL")))
            End If
            If (Not (ds.Tables("PARTSTRAFFIC")) Is Nothing) Then
                MyBase.Tables.Add(New PARTSTRAFFICDataTable(ds.Tables("PARTSTRAFFIC")))
            End If
            If (Not (ds.Tables("PAYROLLJOUR")) Is Nothing) Then
                MyBase.Tables.Add(New PAYROLLJOURDataTable(ds.Tables("PAYROLLJOUR")))
            End If
            If (Not (ds.Tables("PAYROLLLIAB")) Is Nothing) Then
                MyBase.Tables.Add(New PAYROLLLIABDataTable(ds.Tables("PAYROLLLIAB")))
            End If
            If (Not (ds.Tables("PMTTYPE")) Is Nothing) Then
                MyBase.Tables.Add(New PMTTYPEDataTable(ds.Tables("PMTTYPE")))
            End If
            If (Not (ds.Tables("PostCHECKRUN")) Is Nothing) Then
                MyBase.Tables.Add(New PostCHECKRUNDataTable(ds.Tables("PostCHECKRUN")))
            End If
            If (Not (ds.Tables("PostDEPOSIT")) Is Nothing) Then
                MyBase.Tables.Add(New PostDEPOSITDataTable(ds.Tables("PostDEPOSIT")))
            End If
            If (Not (ds.Tables("postGENJOR")) Is Nothing) Then
                MyBase.Tables.Add(New postGENJORDataTable(ds.Tables("postGENJOR")))
            End If
            If (Not (ds.Tables("PostPAYABLES")) Is Nothing) Then
                MyBase.Tables.Add(New PostPAYABLESDataTable(ds.Tables("PostPAYABLES")))
            End If
            If (Not (ds.Tables("PostPAYROLL")) Is Nothing) Then
                MyBase.Tables.Add(New PostPAYROLLDataTable(ds.Tables("PostPAYROLL")))
            End If
            If (Not (ds.Tables("PostROA")) Is Nothing) Then
                MyBase.Tables.Add(New PostROADataTable(ds.Tables("PostROA")))
            End If
            If (Not (ds.Tables("PostSALES")) Is Nothing) Then
                MyBase.Tables.Add(New PostSALESDataTable(ds.Tables("PostSALES")))
            End If
            If (Not (ds.Tables("PURCHASEJOUR")) Is Nothing) Then
                MyBase.Tables.Add(New PURCHASEJOURDataTable(ds.Tables("PURCHASEJOUR")))
            End If
            If (Not (ds.Tables("RECONCILE")) Is Nothing) Then
                MyBase.Tables.Add(New RECONCILEDataTable(ds.Tables("RECONCILE")))
            End If
            If (Not (ds.Tables("RECONCILENO")) Is Nothing) Then
                MyBase.Tables.Add(New RECONCILENODataTable(ds.Tables("RECONCILENO")))
            End If
            If (Not (ds.Tables("RECVCTRL")) Is Nothing) Then
                MyBase.Tables.Add(New RECVCTRLDataTable(ds.Tables("RECVCTRL")))
            End If
            If (Not (ds.Tables("REMINDER")) Is Nothing) Then
                MyBase.Tables.Add(New REMINDERDataTable(ds.Tables("REMINDER")))
            End If
            If (Not (ds.Tables("SalesHistory")) Is Nothing) Then
                MyBase.Tables.Add(New SalesHistoryDataTable(ds.Tables("SalesHistory")))
            End If
            If (Not (ds.Tables("SALESJOUR")) Is Nothing) Then
                MyBase.Tables.Add(New SALESJOURDataTable(ds.Tables("SALESJOUR")))
            End If
            If (Not (ds.Tables("SALESORD")) Is Nothing) Then
                MyBase.Tables.Add(New SALESORDDataTable(ds.Tables("SALESORD")))
            End If
            If (Not (ds.Tables("SETUPTBL")) Is Nothing) Then
                MyBase.Tables.Add(New SETUPTBLDataTable(ds.Tables("SETUPTBL")))
            End If
            If (Not (ds.Tables("Sheet1")) Is Nothing) Then
                MyBase.Tables.Add(New Sheet1DataTable(ds.Tables("Sheet1")))
            End If
            If (Not (ds.Tables("SO_ITEMS")) Is Nothing) Then
                MyBase.Tables.Add(New SO_ITEMSDataTable(ds.Tables("SO_ITEMS")))
            End If
            If (Not (ds.Tables("SUMMARYTBL")) Is Nothing) Then
                MyBase.Tables.Add(New SUMMARYTBLDataTable(ds.Tables("SUMMARYTBL")))
            End If
            If (Not (ds.Tables("TAX")) Is Nothing) Then
                MyBase.Tables.Add(New TAXDataTable(ds.Tables("TAX")))
            End If
            If (Not (ds.Tables("TAXCODES")) Is Nothing) Then
                MyBase.Tables.Add(New TAXCODESDataTable(ds.Tables("TAXCODES")))
            End If
            If (Not (ds.Tables("TBLLIST")) Is Nothing) Then
                MyBase.Tables.Add(New TBLLISTDataTable(ds.Tables("TBLLIST")))
            End If
            If (Not (ds.Tables("TIMECLOCK")) Is Nothing) Then
                MyBase.Tables.Add(New TIMECLOCKDataTable(ds.Tables("TIMECLOCK")))
            End If
            If (Not (ds.Tables("TIMEPUNCH")) Is Nothing) Then
                MyBase.Tables.Add(New TIMEPUNCHDataTable(ds.Tables("TIMEPUNCH")))
            End If
            If (Not (ds.Tables("TIMESHEET")) Is Nothing) Then
                MyBase.Tables.Add(New TIMESHEETDataTable(ds.Tables("TIMESHEET")))
            End If
            If (Not (ds.Tables("TRIBAL24")) Is Nothing) Then
                MyBase.Tables.Add(New TRIBAL24DataTable(ds.Tables("TRIBAL24")))
            End If
            If (Not (ds.Tables("UTPM")) Is Nothing) Then
                MyBase.Tables.Add(New UTPMDataTable(ds.Tables("UTPM")))
            End If
            If (Not (ds.Tables("VENDMAST")) Is Nothing) Then
                MyBase.Tables.Add(New VENDMASTDataTable(ds.Tables("VENDMAST")))
            End If
            If (Not (ds.Tables("VENDMEMO")) Is Nothing) Then
                MyBase.Tables.Add(New VENDMEMODataTable(ds.Tables("VENDMEMO")))
            End If
            If (Not (ds.Tables("VENDSTATEMENT")) Is Nothing) Then
                MyBase.Tables.Add(New VENDSTATEMENTDataTable(ds.Tables("VENDSTATEMENT")))
            End If
            If (Not (ds.Tables("VoucherDetail")) Is Nothing) Then
                MyBase.Tables.Add(New VoucherDetailDataTable(ds.Tables("VoucherDetail")))
            End If
            If (Not (ds.Tables("VoucherMast")) Is Nothing) Then
                MyBase.Tables.Add(New VoucherMastDataTable(ds.Tables("VoucherMast")))
            End If
            If (Not (ds.Tables("YRADJUST")) Is Nothing) Then
                MyBase.Tables.Add(New YRADJUSTDataTable(ds.Tables("YRADJUST")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, False, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars()
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ACCUMULATOR() As ACCUMULATORDataTable
        Get
            Return Me.tableACCUMULATOR
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property AGEING() As AGEINGDataTable
        Get
            Return Me.tableAGEING
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property AllPayables() As AllPayablesDataTable
        Get
            Return Me.tableAllPayables
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
      Global.System.ComponentModel.Browsable(False), _
      Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property APADJUST() As APADJUSTDataTable
        Get
            Return Me.tableAPADJUST
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ApAging() As ApAgingDataTable
        Get
            Return Me.tableApAging
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property apbalance() As apbalanceDataTable
        Get
            Return Me.tableapbalance
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ApUpdate() As ApUpdateDataTable
        Get
            Return Me.tableApUpdate
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ARSPLIT() As ARSPLITDataTable
        Get
            Return Me.tableARSPLIT
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ArUpdate() As ArUpdateDataTable
        Get
            Return Me.tableArUpdate
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property AssetList() As AssetListDataTable
        Get
            Return Me.tableAssetList
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property AvgPblAging() As AvgPblAgingDataTable
        Get
            Return Me.tableAvgPblAging
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property CASHJOUR() As CASHJOURDataTable
        Get
            Return Me.tableCASHJOUR
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ChartOfAccts() As ChartOfAcctsDataTable
        Get
            Return Me.tableChartOfAccts
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property CHECKS() As CHECKSDataTable
        Get
            Return Me.tableCHECKS
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property COHjour() As COHjourDataTable
        Get
            Return Me.tableCOHjour
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.ComponentModel.Browsable(False), _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)> _
    Public ReadOnly Property ColorChart() As ColorChartDataTable
        Get
            Return Me.tableColorChart
        End Get
    End Property

End Class
