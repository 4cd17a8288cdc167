Option Strict Off
Option Explicit On

Partial Public Class NewMelsaDexDBDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableACCUMULATOR = CType(MyBase.Tables("ACCUMULATOR"),ACCUMULATORDataTable)
        If (initTable = true) Then
            If (Not (Me.tableACCUMULATOR) Is Nothing) Then
                Me.tableACCUMULATOR.InitVars
            End If
        End If
        Me.tableAGEING = CType(MyBase.Tables("AGEING"),AGEINGDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAGEING) Is Nothing) Then
                Me.tableAGEING.InitVars
            End If
        End If
        Me.tableAllPayables = CType(MyBase.Tables("AllPayables"),AllPayablesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAllPayables) Is Nothing) Then
                Me.tableAllPayables.InitVars
            End If
        End If
        Me.tableAPADJUST = CType(MyBase.Tables("APADJUST"),APADJUSTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAPADJUST) Is Nothing) Then
                Me.tableAPADJUST.InitVars
            End If
        End If
        Me.tableApAging = CType(MyBase.Tables("ApAging"),ApAgingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableApAging) Is Nothing) Then
                Me.tableApAging.InitVars
            End If
        End If
        Me.tableapbalance = CType(MyBase.Tables("apbalance"),apbalanceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableapbalance) Is Nothing) Then
                Me.tableapbalance.InitVars
            End If
        End If
        Me.tableApUpdate = CType(MyBase.Tables("ApUpdate"),ApUpdateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableApUpdate) Is Nothing) Then
                Me.tableApUpdate.InitVars
            End If
        End If
        Me.tableARSPLIT = CType(MyBase.Tables("ARSPLIT"),ARSPLITDataTable)
        If (initTable = true) Then
            If (Not (Me.tableARSPLIT) Is Nothing) Then
                Me.tableARSPLIT.InitVars
            End If
        End If
        Me.tableArUpdate = CType(MyBase.Tables("ArUpdate"),ArUpdateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableArUpdate) Is Nothing) Then
                Me.tableArUpdate.InitVars
            End If
        End If
        Me.tableAssetList = CType(MyBase.Tables("AssetList"),AssetListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAssetList) Is Nothing) Then
                Me.tableAssetList.InitVars
            End If
        End If
        Me.tableAvgPblAging = CType(MyBase.Tables("AvgPblAging"),AvgPblAgingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAvgPblAging) Is Nothing) Then
                Me.tableAvgPblAging.InitVars
            End If
        End If
        Me.tableCASHJOUR = CType(MyBase.Tables("CASHJOUR"),CASHJOURDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCASHJOUR) Is Nothing) Then
                Me.tableCASHJOUR.InitVars
            End If
        End If
        Me.tableChartOfAccts = CType(MyBase.Tables("ChartOfAccts"),ChartOfAcctsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableChartOfAccts) Is Nothing) Then
                Me.tableChartOfAccts.InitVars
            End If
        End If
        Me.tableCHECKS = CType(MyBase.Tables("CHECKS"),CHECKSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCHECKS) Is Nothing) Then
                Me.tableCHECKS.InitVars
            End If
        End If
        Me.tableCOHjour = CType(MyBase.Tables("COHjour"),COHjourDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCOHjour) Is Nothing) Then
                Me.tableCOHjour.InitVars
            End If
        End If
        Me.tableColorChart = CType(MyBase.Tables("ColorChart"),ColorChartDataTable)
        If (initTable = true) Then
            If (Not (Me.tableColorChart) Is Nothing) Then
                Me.tableColorChart.InitVars
            End If
        End If
        Me.tableCOMPUTERNAMES = CType(MyBase.Tables("COMPUTERNAMES"),COMPUTERNAMESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCOMPUTERNAMES) Is Nothing) Then
                Me.tableCOMPUTERNAMES.InitVars
            End If
        End If
        Me.tableCUSTMAST = CType(MyBase.Tables("CUSTMAST"),CUSTMASTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCUSTMAST) Is Nothing) Then
                Me.tableCUSTMAST.InitVars
            End If
        End If
        Me.tableCUSTSTATEMENT = CType(MyBase.Tables("CUSTSTATEMENT"),CUSTSTATEMENTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCUSTSTATEMENT) Is Nothing) Then
                Me.tableCUSTSTATEMENT.InitVars
            End If
        End If
        Me.tableDATETABLE = CType(MyBase.Tables("DATETABLE"),DATETABLEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDATETABLE) Is Nothing) Then
                Me.tableDATETABLE.InitVars
            End If
        End If
        Me.tableEMPLMAST = CType(MyBase.Tables("EMPLMAST"),EMPLMASTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEMPLMAST) Is Nothing) Then
                Me.tableEMPLMAST.InitVars
            End If
        End If
        Me.tableEOP = CType(MyBase.Tables("EOP"),EOPDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEOP) Is Nothing) Then
                Me.tableEOP.InitVars
            End If
        End If
        Me.tableFICRPT = CType(MyBase.Tables("FICRPT"),FICRPTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFICRPT) Is Nothing) Then
                Me.tableFICRPT.InitVars
            End If
        End If
        Me.tableGENJOR = CType(MyBase.Tables("GENJOR"),GENJORDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGENJOR) Is Nothing) Then
                Me.tableGENJOR.InitVars
            End If
        End If
        Me.tableGENLED = CType(MyBase.Tables("GENLED"),GENLEDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGENLED) Is Nothing) Then
                Me.tableGENLED.InitVars
            End If
        End If
        Me.tableGLACTRPT = CType(MyBase.Tables("GLACTRPT"),GLACTRPTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGLACTRPT) Is Nothing) Then
                Me.tableGLACTRPT.InitVars
            End If
        End If
        Me.tableGLDETAIL = CType(MyBase.Tables("GLDETAIL"),GLDETAILDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGLDETAIL) Is Nothing) Then
                Me.tableGLDETAIL.InitVars
            End If
        End If
        Me.tableGLLIST = CType(MyBase.Tables("GLLIST"),GLLISTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGLLIST) Is Nothing) Then
                Me.tableGLLIST.InitVars
            End If
        End If
        Me.tableGLTEST = CType(MyBase.Tables("GLTEST"),GLTESTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGLTEST) Is Nothing) Then
                Me.tableGLTEST.InitVars
            End If
        End If
        Me.tableITEMLIST = CType(MyBase.Tables("ITEMLIST"),ITEMLISTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableITEMLIST) Is Nothing) Then
                Me.tableITEMLIST.InitVars
            End If
        End If
        Me.tableMailList = CType(MyBase.Tables("MailList"),MailListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMailList) Is Nothing) Then
                Me.tableMailList.InitVars
            End If
        End If
        Me.tableMULTIMAIL = CType(MyBase.Tables("MULTIMAIL"),MULTIMAILDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMULTIMAIL) Is Nothing) Then
                Me.tableMULTIMAIL.InitVars
            End If
        End If
        Me.tableMyErrorLog = CType(MyBase.Tables("MyErrorLog"),MyErrorLogDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMyErrorLog) Is Nothing) Then
                Me.tableMyErrorLog.InitVars
            End If
        End If
        Me.tableNOTESPBL = CType(MyBase.Tables("NOTESPBL"),NOTESPBLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNOTESPBL) Is Nothing) Then
                Me.tableNOTESPBL.InitVars
            End If
        End If
        Me.tableNUMTBL = CType(MyBase.Tables("NUMTBL"),NUMTBLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableNUMTBL) Is Nothing) Then
                Me.tableNUMTBL.InitVars
            End If
        End If
        Me.tablePARTSTRAFFIC = CType(MyBase.Tables("PARTSTRAFFIC"),PARTSTRAFFICDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePARTSTRAFFIC) Is Nothing) Then
                Me.tablePARTSTRAFFIC.InitVars
            End If
        End If
        Me.tablePAYROLLJOUR = CType(MyBase.Tables("PAYROLLJOUR"),PAYROLLJOURDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePAYROLLJOUR) Is Nothing) Then
                Me.tablePAYROLLJOUR.InitVars
            End If
        End If
        Me.tablePAYROLLLIAB = CType(MyBase.Tables("PAYROLLLIAB"),PAYROLLLIABDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePAYROLLLIAB) Is Nothing) Then
                Me.tablePAYROLLLIAB.InitVars
            End If
        End If
        Me.tablePMTTYPE = CType(MyBase.Tables("PMTTYPE"),PMTTYPEDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePMTTYPE) Is Nothing) Then
                Me.tablePMTTYPE.InitVars
            End If
        End If
        Me.tablePostCHECKRUN = CType(MyBase.Tables("PostCHECKRUN"),PostCHECKRUNDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePostCHECKRUN) Is Nothing) Then
                Me.tablePostCHECKRUN.InitVars
            End If
        End If
        Me.tablePostDEPOSIT = CType(MyBase.Tables("PostDEPOSIT"),PostDEPOSITDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePostDEPOSIT) Is Nothing) Then
                Me.tablePostDEPOSIT.InitVars
            End If
        End If
        Me.tablepostGENJOR = CType(MyBase.Tables("postGENJOR"),postGENJORDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepostGENJOR) Is Nothing) Then
                Me.tablepostGENJOR.InitVars
            End If
        End If
        Me.tablePostPAYABLES = CType(MyBase.Tables("PostPAYABLES"),PostPAYABLESDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePostPAYABLES) Is Nothing) Then
                Me.tablePostPAYABLES.InitVars
            End If
        End If
        Me.tablePostPAYROLL = CType(MyBase.Tables("PostPAYROLL"),PostPAYROLLDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePostPAYROLL) Is Nothing) Then
                Me.tablePostPAYROLL.InitVars
            End If
        End If
        Me.tablePostROA = CType(MyBase.Tables("PostROA"),PostROADataTable)
        If (initTable = true) Then
            If (Not (Me.tablePostROA) Is Nothing) Then
                Me.tablePostROA.InitVars
            End If
        End If
        Me.tablePostSALES = CType(MyBase.Tables("PostSALES"),PostSALESDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePostSALES) Is Nothing) Then
                Me.tablePostSALES.InitVars
            End If
        End If
        Me.tablePURCHASEJOUR = CType(MyBase.Tables("PURCHASEJOUR"),PURCHASEJOURDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePURCHASEJOUR) Is Nothing) Then
                Me.tablePURCHASEJOUR.InitVars
            End If
        End If
        Me.tableRECONCILE = CType(MyBase.Tables("RECONCILE"),RECONCILEDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRECONCILE) Is Nothing) Then
                Me.tableRECONCILE.InitVars
            End If
        End If
        Me.tableRECONCILENO = CType(MyBase.Tables("RECONCILENO"),RECONCILENODataTable)
        If (initTable = true) Then
            If (Not (Me.tableRECONCILENO) Is Nothing) Then
                Me.tableRECONCILENO.InitVars
            End If
        End If
        Me.tableRECVCTRL = CType(MyBase.Tables("RECVCTRL"),RECVCTRLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRECVCTRL) Is Nothing) Then
                Me.tableRECVCTRL.InitVars
            End If
        End If
        Me.tableREMINDER = CType(MyBase.Tables("REMINDER"),REMINDERDataTable)
        If (initTable = true) Then
            If (Not (Me.tableREMINDER) Is Nothing) Then
                Me.tableREMINDER.InitVars
            End If
        End If
        Me.tableSalesHistory = CType(MyBase.Tables("SalesHistory"),SalesHistoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSalesHistory) Is Nothing) Then
                Me.tableSalesHistory.InitVars
            End If
        End If
        Me.tableSALESJOUR = CType(MyBase.Tables("SALESJOUR"),SALESJOURDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSALESJOUR) Is Nothing) Then
                Me.tableSALESJOUR.InitVars
            End If
        End If
        Me.tableSALESORD = CType(MyBase.Tables("SALESORD"),SALESORDDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSALESORD) Is Nothing) Then
                Me.tableSALESORD.InitVars
            End If
        End If
        Me.tableSETUPTBL = CType(MyBase.Tables("SETUPTBL"),SETUPTBLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSETUPTBL) Is Nothing) Then
                Me.tableSETUPTBL.InitVars
            End If
        End If
        Me.tableSETUPTBL1 = CType(MyBase.Tables("SETUPTBL1"),SETUPTBL1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableSETUPTBL1) Is Nothing) Then
                Me.tableSETUPTBL1.InitVars
            End If
        End If
        Me.tableSheet1 = CType(MyBase.Tables("Sheet1"),Sheet1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableSheet1) Is Nothing) Then
                Me.tableSheet1.InitVars
            End If
        End If
        Me.tableSO_ITEMS = CType(MyBase.Tables("SO_ITEMS"),SO_ITEMSDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSO_ITEMS) Is Nothing) Then
                Me.tableSO_ITEMS.InitVars
            End If
        End If
        Me.tableSO_ITEMS1 = CType(MyBase.Tables("SO_ITEMS1"),SO_ITEMS1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableSO_ITEMS1) Is Nothing) Then
                Me.tableSO_ITEMS1.InitVars
            End If
        End If
        Me.tableSUMMARYTBL = CType(MyBase.Tables("SUMMARYTBL"),SUMMARYTBLDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSUMMARYTBL) Is Nothing) Then
                Me.tableSUMMARYTBL.InitVars
            End If
        End If
        Me.tableTAX = CType(MyBase.Tables("TAX"),TAXDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTAX) Is Nothing) Then
                Me.tableTAX.InitVars
            End If
        End If
        Me.tableTAXCODES = CType(MyBase.Tables("TAXCODES"),TAXCODESDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTAXCODES) Is Nothing) Then
                Me.tableTAXCODES.InitVars
            End If
        End If
        Me.tableTBLLIST = CType(MyBase.Tables("TBLLIST"),TBLLISTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTBLLIST) Is Nothing) Then
                Me.tableTBLLIST.InitVars
            End If
        End If
        Me.tableTIMECLOCK = CType(MyBase.Tables("TIMECLOCK"),TIMECLOCKDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTIMECLOCK) Is Nothing) Then
                Me.tableTIMECLOCK.InitVars
            End If
        End If
        Me.tableTIMEPUNCH = CType(MyBase.Tables("TIMEPUNCH"),TIMEPUNCHDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTIMEPUNCH) Is Nothing) Then
                Me.tableTIMEPUNCH.InitVars
            End If
        End If
        Me.tableTIMESHEET = CType(MyBase.Tables("TIMESHEET"),TIMESHEETDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTIMESHEET) Is Nothing) Then
                Me.tableTIMESHEET.InitVars
            End If
        End If
        Me.tableTRIBAL24 = CType(MyBase.Tables("TRIBAL24"),TRIBAL24DataTable)
        If (initTable = true) Then
            If (Not (Me.tableTRIBAL24) Is Nothing) Then
                Me.tableTRIBAL24.InitVars
            End If
        End If
        Me.tableUTPM = CType(MyBase.Tables("UTPM"),UTPMDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUTPM) Is Nothing) Then
                Me.tableUTPM.InitVars
            End If
        End If
        Me.tableVENDMAST = CType(MyBase.Tables("VENDMAST"),VENDMASTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVENDMAST) Is Nothing) Then
                Me.tableVENDMAST.InitVars
            End If
        End If
        Me.tableVENDMEMO = CType(MyBase.Tables("VENDMEMO"),VENDMEMODataTable)
        If (initTable = true) Then
            If (Not (Me.tableVENDMEMO) Is Nothing) Then
                Me.tableVENDMEMO.InitVars
            End If
        End If
        Me.tableVENDSTATEMENT = CType(MyBase.Tables("VENDSTATEMENT"),VENDSTATEMENTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVENDSTATEMENT) Is Nothing) Then
                Me.tableVENDSTATEMENT.InitVars
            End If
        End If
        Me.tableVoucherDetail = CType(MyBase.Tables("VoucherDetail"),VoucherDetailDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVoucherDetail) Is Nothing) Then
                Me.tableVoucherDetail.InitVars
            End If
        End If
        Me.tableVoucherMast = CType(MyBase.Tables("VoucherMast"),VoucherMastDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVoucherMast) Is Nothing) Then
                Me.tableVoucherMast.InitVars
            End If
        End If
        Me.tableYRADJUST = CType(MyBase.Tables("YRADJUST"),YRADJUSTDataTable)
        If (initTable = true) Then
            If (Not (Me.tableYRADJUST) Is Nothing) Then
                Me.tableYRADJUST.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "NewMelsaDexDBDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/NewMelsaDexDBDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableACCUMULATOR = New ACCUMULATORDataTable()
        MyBase.Tables.Add(Me.tableACCUMULATOR)
        Me.tableAGEING = New AGEINGDataTable()
        MyBase.Tables.Add(Me.tableAGEING)
        Me.tableAllPayables = New AllPayablesDataTable()
        MyBase.Tables.Add(Me.tableAllPayables)
        Me.tableAPADJUST = New APADJUSTDataTable()
        MyBase.Tables.Add(Me.tableAPADJUST)
        Me.tableApAging = New ApAgingDataTable()
        MyBase.Tables.Add(Me.tableApAging)
        Me.tableapbalance = New apbalanceDataTable()
        MyBase.Tables.Add(Me.tableapbalance)
        Me.tableApUpdate = New ApUpdateDataTable()
        MyBase.Tables.Add(Me.tableApUpdate)
        Me.tableARSPLIT = New ARSPLITDataTable()
        MyBase.Tables.Add(Me.tableARSPLIT)
        Me.tableArUpdate = New ArUpdateDataTable()
        MyBase.Tables.Add(Me.tableArUpdate)
        Me.tableAssetList = New AssetListDataTable()
        MyBase.Tables.Add(Me.tableAssetList)
        Me.tableAvgPblAging = New AvgPblAgingDataTable()
        MyBase.Tables.Add(Me.tableAvgPblAging)
        Me.tableCASHJOUR = New CASHJOURDataTable()
        MyBase.Tables.Add(Me.tableCASHJOUR)
        Me.tableChartOfAccts = New ChartOfAcctsDataTable()
        MyBase.Tables.Add(Me.tableChartOfAccts)
        Me.tableCHECKS = New CHECKSDataTable()
        MyBase.Tables.Add(Me.tableCHECKS)
        Me.tableCOHjour = New COHjourDataTable()
        MyBase.Tables.Add(Me.tableCOHjour)
        Me.tableColorChart = New ColorChartDataTable()
        MyBase.Tables.Add(Me.tableColorChart)
        Me.tableCOMPUTERNAMES = New COMPUTERNAMESDataTable()
        MyBase.Tables.Add(Me.tableCOMPUTERNAMES)
        Me.tableCUSTMAST = New CUSTMASTDataTable()
        MyBase.Tables.Add(Me.tableCUSTMAST)
        Me.tableCUSTSTATEMENT = New CUSTSTATEMENTDataTable()
        MyBase.Tables.Add(Me.tableCUSTSTATEMENT)
        Me.tableDATETABLE = New DATETABLEDataTable()
        MyBase.Tables.Add(Me.tableDATETABLE)
        Me.tableEMPLMAST = New EMPLMASTDataTable()
        MyBase.Tables.Add(Me.tableEMPLMAST)
        Me.tableEOP = New EOPDataTable()
        MyBase.Tables.Add(Me.tableEOP)
        Me.tableFICRPT = New FICRPTDataTable()
        MyBase.Tables.Add(Me.tableFICRPT)
        Me.tableGENJOR = New GENJORDataTable()
        MyBase.Tables.Add(Me.tableGENJOR)
        Me.tableGENLED = New GENLEDDataTable()
        MyBase.Tables.Add(Me.tableGENLED)
        Me.tableGLACTRPT = New GLACTRPTDataTable()
        MyBase.Tables.Add(Me.tableGLACTRPT)
        Me.tableGLDETAIL = New GLDETAILDataTable()
        MyBase.Tables.Add(Me.tableGLDETAIL)
        Me.tableGLLIST = New GLLISTDataTable()
        MyBase.Tables.Add(Me.tableGLLIST)
        Me.tableGLTEST = New GLTESTDataTable()
        MyBase.Tables.Add(Me.tableGLTEST)
        Me.tableITEMLIST = New ITEMLISTDataTable()
        MyBase.Tables.Add(Me.tableITEMLIST)
        Me.tableMailList = New MailListDataTable()
        MyBase.Tables.Add(Me.tableMailList)
        Me.tableMULTIMAIL = New MULTIMAILDataTable()
        MyBase.Tables.Add(Me.tableMULTIMAIL)
        Me.tableMyErrorLog = New MyErrorLogDataTable()
        MyBase.Tables.Add(Me.tableMyErrorLog)
        Me.tableNOTESPBL = New NOTESPBLDataTable()
        MyBase.Tables.Add(Me.tableNOTESPBL)
        Me.tableNUMTBL = New NUMTBLDataTable()
        MyBase.Tables.Add(Me.tableNUMTBL)
        Me.tablePARTSTRAFFIC = New PARTSTRAFFICDataTable()
        MyBase.Tables.Add(Me.tablePARTSTRAFFIC)
        Me.tablePAYROLLJOUR = New PAYROLLJOURDataTable()
        MyBase.Tables.Add(Me.tablePAYROLLJOUR)
        Me.tablePAYROLLLIAB = New PAYROLLLIABDataTable()
        MyBase.Tables.Add(Me.tablePAYROLLLIAB)
        Me.tablePMTTYPE = New PMTTYPEDataTable()
        MyBase.Tables.Add(Me.tablePMTTYPE)
        Me.tablePostCHECKRUN = New PostCHECKRUNDataTable()
        MyBase.Tables.Add(Me.tablePostCHECKRUN)
        Me.tablePostDEPOSIT = New PostDEPOSITDataTable()
        MyBase.Tables.Add(Me.tablePostDEPOSIT)
        Me.tablepostGENJOR = New postGENJORDataTable()
        MyBase.Tables.Add(Me.tablepostGENJOR)
        Me.tablePostPAYABLES = New PostPAYABLESDataTable()
        MyBase.Tables.Add(Me.tablePostPAYABLES)
        Me.tablePostPAYROLL = New PostPAYROLLDataTable()
        MyBase.Tables.Add(Me.tablePostPAYROLL)
        Me.tablePostROA = New PostROADataTable()
        MyBase.Tables.Add(Me.tablePostROA)
        Me.tablePostSALES = New PostSALESDataTable()
        MyBase.Tables.Add(Me.tablePostSALES)
        Me.tablePURCHASEJOUR = New PURCHASEJOURDataTable()
        MyBase.Tables.Add(Me.tablePURCHASEJOUR)
        Me.tableRECONCILE = New RECONCILEDataTable()
        MyBase.Tables.Add(Me.tableRECONCILE)
        Me.tableRECONCILENO = New RECONCILENODataTable()
        MyBase.Tables.Add(Me.tableRECONCILENO)
        Me.tableRECVCTRL = New RECVCTRLDataTable()
        MyBase.Tables.Add(Me.tableRECVCTRL)
        Me.tableREMINDER = New REMINDERDataTable()
        MyBase.Tables.Add(Me.tableREMINDER)
        Me.tableSalesHistory = New SalesHistoryDataTable()
        MyBase.Tables.Add(Me.tableSalesHistory)
        Me.tableSALESJOUR = New SALESJOURDataTable()
        MyBase.Tables.Add(Me.tableSALESJOUR)
        Me.tableSALESORD = New SALESORDDataTable()
        MyBase.Tables.Add(Me.tableSALESORD)
        Me.tableSETUPTBL = New SETUPTBLDataTable()
        MyBase.Tables.Add(Me.tableSETUPTBL)
        Me.tableSETUPTBL1 = New SETUPTBL1DataTable()
        MyBase.Tables.Add(Me.tableSETUPTBL1)
        Me.tableSheet1 = New Sheet1DataTable()
        MyBase.Tables.Add(Me.tableSheet1)
        Me.tableSO_ITEMS = New SO_ITEMSDataTable()
        MyBase.Tables.Add(Me.tableSO_ITEMS)
        Me.tableSO_ITEMS1 = New SO_ITEMS1DataTable()
        MyBase.Tables.Add(Me.tableSO_ITEMS1)
        Me.tableSUMMARYTBL = New SUMMARYTBLDataTable()
        MyBase.Tables.Add(Me.tableSUMMARYTBL)
        Me.tableTAX = New TAXDataTable()
        MyBase.Tables.Add(Me.tableTAX)
        Me.tableTAXCODES = New TAXCODESDataTable()
        MyBase.Tables.Add(Me.tableTAXCODES)
        Me.tableTBLLIST = New TBLLISTDataTable()
        MyBase.Tables.Add(Me.tableTBLLIST)
        Me.tableTIMECLOCK = New TIMECLOCKDataTable()
        MyBase.Tables.Add(Me.tableTIMECLOCK)
        Me.tableTIMEPUNCH = New TIMEPUNCHDataTable()
        MyBase.Tables.Add(Me.tableTIMEPUNCH)
        Me.tableTIMESHEET = New TIMESHEETDataTable()
        MyBase.Tables.Add(Me.tableTIMESHEET)
        Me.tableTRIBAL24 = New TRIBAL24DataTable()
        MyBase.Tables.Add(Me.tableTRIBAL24)
        Me.tableUTPM = New UTPMDataTable()
        MyBase.Tables.Add(Me.tableUTPM)
        Me.tableVENDMAST = New VENDMASTDataTable()
        MyBase.Tables.Add(Me.tableVENDMAST)
        Me.tableVENDMEMO = New VENDMEMODataTable()
        MyBase.Tables.Add(Me.tableVENDMEMO)
        Me.tableVENDSTATEMENT = New VENDSTATEMENTDataTable()
        MyBase.Tables.Add(Me.tableVENDSTATEMENT)
        Me.tableVoucherDetail = New VoucherDetailDataTable()
        MyBase.Tables.Add(Me.tableVoucherDetail)
        Me.tableVoucherMast = New VoucherMastDataTable()
        MyBase.Tables.Add(Me.tableVoucherMast)
        Me.tableYRADJUST = New YRADJUSTDataTable()
        MyBase.Tables.Add(Me.tableYRADJUST)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeACCUMULATOR() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAGEING() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAllPayables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAPADJUST() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeApAging() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeapbalance() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeApUpdate() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeARSPLIT() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeArUpdate() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAssetList() As Boolean
        Return false
    End Function
    
End Class
