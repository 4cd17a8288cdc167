' One TableAdapter per table of NewMelsaDexDBDataSet1, each the shared TableAdapterBase over its typed DataTable.
' SETUPTBL1 and SO_ITEMS1, the designer's second copies of SETUPTBL and SO_ITEMS, write to those tables.

Namespace NewMelsaDexDBDataSet1TableAdapters
    
    Partial Public Class ACCUMULATORTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.ACCUMULATORDataTable) : End Class
    
    Partial Public Class AGEINGTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.AGEINGDataTable) : End Class
    
    Partial Public Class AllPayablesTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.AllPayablesDataTable) : End Class
    
    Partial Public Class APADJUSTTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.APADJUSTDataTable) : End Class
    
    Partial Public Class ApAgingTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.ApAgingDataTable) : End Class
    
    Partial Public Class apbalanceTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.apbalanceDataTable) : End Class
    
    Partial Public Class ApUpdateTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.ApUpdateDataTable) : End Class
    
    Partial Public Class ARSPLITTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.ARSPLITDataTable) : End Class
    
    Partial Public Class ArUpdateTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.ArUpdateDataTable) : End Class
    
    Partial Public Class AssetListTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.AssetListDataTable) : End Class
    
    Partial Public Class AvgPblAgingTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.AvgPblAgingDataTable) : End Class
    
    Partial Public Class CASHJOURTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.CASHJOURDataTable) : End Class
    
    Partial Public Class ChartOfAcctsTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.ChartOfAcctsDataTable) : End Class
    
    Partial Public Class CHECKSTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.CHECKSDataTable) : End Class
    
    Partial Public Class COHjourTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.COHjourDataTable) : End Class
    
    Partial Public Class ColorChartTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.ColorChartDataTable) : End Class
    
    Partial Public Class COMPUTERNAMESTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.COMPUTERNAMESDataTable) : End Class
    
    Partial Public Class CUSTMASTTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.CUSTMASTDataTable) : End Class
    
    Partial Public Class CUSTSTATEMENTTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.CUSTSTATEMENTDataTable) : End Class
    
    Partial Public Class DATETABLETableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.DATETABLEDataTable) : End Class
    
    Partial Public Class EMPLMASTTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.EMPLMASTDataTable) : End Class
    
    Partial Public Class EOPTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.EOPDataTable) : End Class
    
    Partial Public Class FICRPTTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.FICRPTDataTable) : End Class
    
    Partial Public Class GENJORTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.GENJORDataTable) : End Class
    
    Partial Public Class GENLEDTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.GENLEDDataTable) : End Class
    
    Partial Public Class GLACTRPTTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.GLACTRPTDataTable) : End Class
    
    Partial Public Class GLDETAILTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.GLDETAILDataTable) : End Class
    
    Partial Public Class GLLISTTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.GLLISTDataTable) : End Class
    
    Partial Public Class GLTESTTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.GLTESTDataTable) : End Class
    
    Partial Public Class ITEMLISTTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.ITEMLISTDataTable) : End Class
    
    Partial Public Class MailListTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.MailListDataTable) : End Class
    
    Partial Public Class MULTIMAILTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.MULTIMAILDataTable) : End Class
    
    Partial Public Class MyErrorLogTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.MyErrorLogDataTable) : End Class
    
    Partial Public Class NOTESPBLTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.NOTESPBLDataTable) : End Class
    
    Partial Public Class NUMTBLTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.NUMTBLDataTable) : End Class
    
    Partial Public Class PARTSTRAFFICTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.PARTSTRAFFICDataTable) : End Class
    
    Partial Public Class PAYROLLJOURTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.PAYROLLJOURDataTable) : End Class
    
    Partial Public Class PAYROLLLIABTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.PAYROLLLIABDataTable) : End Class
    
    Partial Public Class PMTTYPETableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.PMTTYPEDataTable) : End Class
    
    Partial Public Class PostCHECKRUNTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.PostCHECKRUNDataTable) : End Class
    
    Partial Public Class PostDEPOSITTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.PostDEPOSITDataTable) : End Class
    
    Partial Public Class postGENJORTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.postGENJORDataTable) : End Class
    
    Partial Public Class PostPAYABLESTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.PostPAYABLESDataTable) : End Class
    
    Partial Public Class PostPAYROLLTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.PostPAYROLLDataTable) : End Class
    
    Partial Public Class PostROATableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.PostROADataTable) : End Class
    
    Partial Public Class PostSALESTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.PostSALESDataTable) : End Class
    
    Partial Public Class PURCHASEJOURTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.PURCHASEJOURDataTable) : End Class
    
    Partial Public Class RECONCILETableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.RECONCILEDataTable) : End Class
    
    Partial Public Class RECONCILENOTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.RECONCILENODataTable) : End Class
    
    Partial Public Class RECVCTRLTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.RECVCTRLDataTable) : End Class
    
    Partial Public Class REMINDERTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.REMINDERDataTable) : End Class
    
    Partial Public Class SalesHistoryTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.SalesHistoryDataTable) : End Class
    
    Partial Public Class SALESJOURTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.SALESJOURDataTable) : End Class
    
    Partial Public Class SALESORDTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.SALESORDDataTable) : End Class
    
    Partial Public Class SETUPTBLTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.SETUPTBLDataTable) : End Class
    
    Partial Public Class Sheet1TableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.Sheet1DataTable) : End Class
    
    Partial Public Class SO_ITEMSTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.SO_ITEMSDataTable) : End Class
    
    Partial Public Class SUMMARYTBLTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.SUMMARYTBLDataTable) : End Class
    
    Partial Public Class TAXTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.TAXDataTable) : End Class
    
    Partial Public Class TAXCODESTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.TAXCODESDataTable) : End Class
    
    Partial Public Class TBLLISTTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.TBLLISTDataTable) : End Class
    
    Partial Public Class TIMECLOCKTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.TIMECLOCKDataTable) : End Class
    
    Partial Public Class TIMEPUNCHTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.TIMEPUNCHDataTable) : End Class
    
    Partial Public Class TIMESHEETTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.TIMESHEETDataTable) : End Class
    
    Partial Public Class TRIBAL24TableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.TRIBAL24DataTable) : End Class
    
    Partial Public Class UTPMTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.UTPMDataTable) : End Class
    
    Partial Public Class VENDMASTTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.VENDMASTDataTable) : End Class
    
    Partial Public Class VENDMEMOTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.VENDMEMODataTable) : End Class
    
    Partial Public Class VENDSTATEMENTTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.VENDSTATEMENTDataTable) : End Class
    
    Partial Public Class VoucherDetailTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.VoucherDetailDataTable) : End Class
    
    Partial Public Class VoucherMastTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.VoucherMastDataTable) : End Class
    
    Partial Public Class YRADJUSTTableAdapter : Inherits TableAdapterBase(Of NewMelsaDexDBDataSet1.YRADJUSTDataTable) : End Class
    
End Namespace
