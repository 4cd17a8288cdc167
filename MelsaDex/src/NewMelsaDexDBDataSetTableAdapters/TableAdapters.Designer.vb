' One TableAdapter per table of NewMelsaDexDBDataSet, each the shared TableAdapterBase over its typed DataTable.
' SETUPTBL1 and SO_ITEMS1, the designer's second copies of SETUPTBL and SO_ITEMS, write to those tables.

Namespace NewMelsaDexDBDataSetTableAdapters
    
    Partial Public Class ACCUMULATORTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.ACCUMULATORDataTable) : End Class
    
    Partial Public Class AGEINGTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.AGEINGDataTable) : End Class
    
    Partial Public Class AllPayablesTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.AllPayablesDataTable) : End Class
    
    Partial Public Class APADJUSTTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.APADJUSTDataTable) : End Class
    
    Partial Public Class ApAgingTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.ApAgingDataTable) : End Class
    
    Partial Public Class apbalanceTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.apbalanceDataTable) : End Class
    
    Partial Public Class ApUpdateTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.ApUpdateDataTable) : End Class
    
    Partial Public Class ARSPLITTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.ARSPLITDataTable) : End Class
    
    Partial Public Class ArUpdateTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.ArUpdateDataTable) : End Class
    
    Partial Public Class AssetListTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.AssetListDataTable) : End Class
    
    Partial Public Class AvgPblAgingTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.AvgPblAgingDataTable) : End Class
    
    Partial Public Class CASHJOURTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.CASHJOURDataTable) : End Class
    
    Partial Public Class ChartOfAcctsTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.ChartOfAcctsDataTable) : End Class
    
    Partial Public Class CHECKSTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.CHECKSDataTable) : End Class
    
    Partial Public Class COHjourTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.COHjourDataTable) : End Class
    
    Partial Public Class ColorChartTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.ColorChartDataTable) : End Class
    
    Partial Public Class COMPUTERNAMESTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.COMPUTERNAMESDataTable) : End Class
    
    Partial Public Class CUSTMASTTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.CUSTMASTDataTable) : End Class
    
    Partial Public Class CUSTSTATEMENTTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.CUSTSTATEMENTDataTable) : End Class
    
    Partial Public Class DATETABLETableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.DATETABLEDataTable) : End Class
    
    Partial Public Class EMPLMASTTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.EMPLMASTDataTable) : End Class
    
    Partial Public Class EOPTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.EOPDataTable) : End Class
    
    Partial Public Class FICRPTTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.FICRPTDataTable) : End Class
    
    Partial Public Class GENJORTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.GENJORDataTable) : End Class
    
    Partial Public Class GENLEDTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.GENLEDDataTable) : End Class
    
    Partial Public Class GLACTRPTTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.GLACTRPTDataTable) : End Class
    
    Partial Public Class GLDETAILTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.GLDETAILDataTable) : End Class
    
    Partial Public Class GLLISTTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.GLLISTDataTable) : End Class
    
    Partial Public Class GLTESTTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.GLTESTDataTable) : End Class
    
    Partial Public Class ITEMLISTTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.ITEMLISTDataTable) : End Class
    
    Partial Public Class MailListTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.MailListDataTable) : End Class
    
    Partial Public Class MULTIMAILTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.MULTIMAILDataTable) : End Class
    
    Partial Public Class MyErrorLogTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.MyErrorLogDataTable) : End Class
    
    Partial Public Class NOTESPBLTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.NOTESPBLDataTable) : End Class
    
    Partial Public Class NUMTBLTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.NUMTBLDataTable) : End Class
    
    Partial Public Class PARTSTRAFFICTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.PARTSTRAFFICDataTable) : End Class
    
    Partial Public Class PAYROLLJOURTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.PAYROLLJOURDataTable) : End Class
    
    Partial Public Class PAYROLLLIABTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.PAYROLLLIABDataTable) : End Class
    
    Partial Public Class PMTTYPETableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.PMTTYPEDataTable) : End Class
    
    Partial Public Class PostCHECKRUNTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.PostCHECKRUNDataTable) : End Class
    
    Partial Public Class PostDEPOSITTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.PostDEPOSITDataTable) : End Class
    
    Partial Public Class postGENJORTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.postGENJORDataTable) : End Class
    
    Partial Public Class PostPAYABLESTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.PostPAYABLESDataTable) : End Class
    
    Partial Public Class PostPAYROLLTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.PostPAYROLLDataTable) : End Class
    
    Partial Public Class PostROATableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.PostROADataTable) : End Class
    
    Partial Public Class PostSALESTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.PostSALESDataTable) : End Class
    
    Partial Public Class PURCHASEJOURTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.PURCHASEJOURDataTable) : End Class
    
    Partial Public Class RECONCILETableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.RECONCILEDataTable) : End Class
    
    Partial Public Class RECONCILENOTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.RECONCILENODataTable) : End Class
    
    Partial Public Class RECVCTRLTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.RECVCTRLDataTable) : End Class
    
    Partial Public Class REMINDERTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.REMINDERDataTable) : End Class
    
    Partial Public Class SalesHistoryTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.SalesHistoryDataTable) : End Class
    
    Partial Public Class SALESJOURTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.SALESJOURDataTable) : End Class
    
    Partial Public Class SALESORDTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.SALESORDDataTable) : End Class
    
    Partial Public Class SETUPTBLTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.SETUPTBLDataTable) : End Class
    
    Partial Public Class SETUPTBL1TableAdapter
        Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.SETUPTBL1DataTable)
        
        Public Sub New()
            MyBase.New("SETUPTBL")
        End Sub
    End Class
    
    Partial Public Class Sheet1TableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.Sheet1DataTable) : End Class
    
    Partial Public Class SO_ITEMSTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.SO_ITEMSDataTable) : End Class
    
    Partial Public Class SO_ITEMS1TableAdapter
        Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.SO_ITEMS1DataTable)
        
        Public Sub New()
            MyBase.New("SO_ITEMS")
        End Sub
    End Class
    
    Partial Public Class SUMMARYTBLTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.SUMMARYTBLDataTable) : End Class
    
    Partial Public Class TAXTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.TAXDataTable) : End Class
    
    Partial Public Class TAXCODESTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.TAXCODESDataTable) : End Class
    
    Partial Public Class TBLLISTTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.TBLLISTDataTable) : End Class
    
    Partial Public Class TIMECLOCKTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.TIMECLOCKDataTable) : End Class
    
    Partial Public Class TIMEPUNCHTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.TIMEPUNCHDataTable) : End Class
    
    Partial Public Class TIMESHEETTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.TIMESHEETDataTable) : End Class
    
    Partial Public Class TRIBAL24TableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.TRIBAL24DataTable) : End Class
    
    Partial Public Class UTPMTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.UTPMDataTable) : End Class
    
    Partial Public Class VENDMASTTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.VENDMASTDataTable) : End Class
    
    Partial Public Class VENDMEMOTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.VENDMEMODataTable) : End Class
    
    Partial Public Class VENDSTATEMENTTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.VENDSTATEMENTDataTable) : End Class
    
    Partial Public Class VoucherDetailTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.VoucherDetailDataTable) : End Class
    
    Partial Public Class VoucherMastTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.VoucherMastDataTable) : End Class
    
    Partial Public Class YRADJUSTTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet.YRADJUSTDataTable) : End Class
    
End Namespace
