Partial Public Class NewMelsaDexDBDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            If (Not (ds.Tables("SETUPTBL1")) Is Nothing) Then
                MyBase.Tables.Add(New SETUPTBL1DataTable(ds.Tables("SETUPTBL1")))
            End If
            If (Not (ds.Tables("Sheet1")) Is Nothing) Then
                MyBase.Tables.Add(New Sheet1DataTable(ds.Tables("Sheet1")))
            End If
            If (Not (ds.Tables("SO_ITEMS")) Is Nothing) Then
                MyBase.Tables.Add(New SO_ITEMSDataTable(ds.Tables("SO_ITEMS")))
            End If
            If (Not (ds.Tables("SO_ITEMS1")) Is Nothing) Then
                MyBase.Tables.Add(New SO_ITEMS1DataTable(ds.Tables("SO_ITEMS1")))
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
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
