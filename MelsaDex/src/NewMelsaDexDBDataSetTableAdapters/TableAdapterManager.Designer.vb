Option Strict Off
Option Explicit On

Namespace NewMelsaDexDBDataSetTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _aCCUMULATORTableAdapter As ACCUMULATORTableAdapter
        
        Private _aGEINGTableAdapter As AGEINGTableAdapter
        
        Private _allPayablesTableAdapter As AllPayablesTableAdapter
        
        Private _aPADJUSTTableAdapter As APADJUSTTableAdapter
        
        Private _apAgingTableAdapter As ApAgingTableAdapter
        
        Private _apbalanceTableAdapter As apbalanceTableAdapter
        
        Private _apUpdateTableAdapter As ApUpdateTableAdapter
        
        Private _aRSPLITTableAdapter As ARSPLITTableAdapter
        
        Private _arUpdateTableAdapter As ArUpdateTableAdapter
        
        Private _assetListTableAdapter As AssetListTableAdapter
        
        Private _avgPblAgingTableAdapter As AvgPblAgingTableAdapter
        
        Private _cASHJOURTableAdapter As CASHJOURTableAdapter
        
        Private _chartOfAcctsTableAdapter As ChartOfAcctsTableAdapter
        
        Private _cHECKSTableAdapter As CHECKSTableAdapter
        
        Private _cOHjourTableAdapter As COHjourTableAdapter
        
        Private _colorChartTableAdapter As ColorChartTableAdapter
        
        Private _cOMPUTERNAMESTableAdapter As COMPUTERNAMESTableAdapter
        
        Private _cUSTMASTTableAdapter As CUSTMASTTableAdapter
        
        Private _cUSTSTATEMENTTableAdapter As CUSTSTATEMENTTableAdapter
        
        Private _dATETABLETableAdapter As DATETABLETableAdapter
        
        Private _eMPLMASTTableAdapter As EMPLMASTTableAdapter
        
        Private _eOPTableAdapter As EOPTableAdapter
        
        Private _fICRPTTableAdapter As FICRPTTableAdapter
        
        Private _gENJORTableAdapter As GENJORTableAdapter
        
        Private _gENLEDTableAdapter As GENLEDTableAdapter
        
        Private _gLACTRPTTableAdapter As GLACTRPTTableAdapter
        
        Private _gLDETAILTableAdapter As GLDETAILTableAdapter
        
        Private _gLLISTTableAdapter As GLLISTTableAdapter
        
        Private _gLTESTTableAdapter As GLTESTTableAdapter
        
        Private _iTEMLISTTableAdapter As ITEMLISTTableAdapter
        
        Private _mailListTableAdapter As MailListTableAdapter
        
        Private _mULTIMAILTableAdapter As MULTIMAILTableAdapter
        
        Private _myErrorLogTableAdapter As MyErrorLogTableAdapter
        
        Private _nOTESPBLTableAdapter As NOTESPBLTableAdapter
        
        Private _nUMTBLTableAdapter As NUMTBLTableAdapter
        
        Private _pARTSTRAFFICTableAdapter As PARTSTRAFFICTableAdapter
        
        Private _pAYROLLJOURTableAdapter As PAYROLLJOURTableAdapter
        
        Private _pAYROLLLIABTableAdapter As PAYROLLLIABTableAdapter
        
        Private _pMTTYPETableAdapter As PMTTYPETableAdapter
        
        Private _postCHECKRUNTableAdapter As PostCHECKRUNTableAdapter
        
        Private _postDEPOSITTableAdapter As PostDEPOSITTableAdapter
        
        Private _postGENJORTableAdapter As postGENJORTableAdapter
        
        Private _postPAYABLESTableAdapter As PostPAYABLESTableAdapter
        
        Private _postPAYROLLTableAdapter As PostPAYROLLTableAdapter
        
        Private _postROATableAdapter As PostROATableAdapter
        
        Private _postSALESTableAdapter As PostSALESTableAdapter
        
        Private _pURCHASEJOURTableAdapter As PURCHASEJOURTableAdapter
        
        Private _rECONCILETableAdapter As RECONCILETableAdapter
        
        Private _rECONCILENOTableAdapter As RECONCILENOTableAdapter
        
        Private _rECVCTRLTableAdapter As RECVCTRLTableAdapter
        
        Private _rEMINDERTableAdapter As REMINDERTableAdapter
        
        Private _salesHistoryTableAdapter As SalesHistoryTableAdapter
        
        Private _sALESJOURTableAdapter As SALESJOURTableAdapter
        
        Private _sALESORDTableAdapter As SALESORDTableAdapter
        
        Private _sETUPTBLTableAdapter As SETUPTBLTableAdapter
        
        Private _sETUPTBL1TableAdapter As SETUPTBL1TableAdapter
        
        Private _sheet1TableAdapter As Sheet1TableAdapter
        
        Private _sO_ITEMSTableAdapter As SO_ITEMSTableAdapter
        
        Private _sO_ITEMS1TableAdapter As SO_ITEMS1TableAdapter
        
        Private _sUMMARYTBLTableAdapter As SUMMARYTBLTableAdapter
        
        Private _tAXTableAdapter As TAXTableAdapter
        
        Private _tAXCODESTableAdapter As TAXCODESTableAdapter
        
        Private _tBLLISTTableAdapter As TBLLISTTableAdapter
        
        Private _tIMECLOCKTableAdapter As TIMECLOCKTableAdapter
        
        Private _tIMEPUNCHTableAdapter As TIMEPUNCHTableAdapter
        
        Private _tIMESHEETTableAdapter As TIMESHEETTableAdapter
        
        Private _tRIBAL24TableAdapter As TRIBAL24TableAdapter
        
        Private _uTPMTableAdapter As UTPMTableAdapter
        
        Private _vENDMASTTableAdapter As VENDMASTTableAdapter
        
        Private _vENDMEMOTableAdapter As VENDMEMOTableAdapter
        
        Private _vENDSTATEMENTTableAdapter As VENDSTATEMENTTableAdapter
        
        Private _voucherDetailTableAdapter As VoucherDetailTableAdapter
        
        Private _voucherMastTableAdapter As VoucherMastTableAdapter
        
        Private _yRADJUSTTableAdapter As YRADJUSTTableAdapter
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Dim count As Integer = 0
                If (Not (Me._aCCUMULATORTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._aGEINGTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._allPayablesTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._aPADJUSTTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._apAgingTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._apbalanceTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._apUpdateTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._aRSPLITTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._arUpdateTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._assetListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._avgPblAgingTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cASHJOURTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._chartOfAcctsTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cHECKSTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cOHjourTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._colorChartTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cOMPUTERNAMESTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cUSTMASTTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._cUSTSTATEMENTTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._dATETABLETableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eMPLMASTTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._eOPTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._fICRPTTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._gENJORTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._gENLEDTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._gLACTRPTTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._gLDETAILTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._gLLISTTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._gLTESTTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._iTEMLISTTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._mailListTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._mULTIMAILTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._myErrorLogTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._nOTESPBLTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._nUMTBLTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pARTSTRAFFICTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pAYROLLJOURTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pAYROLLLIABTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pMTTYPETableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._postCHECKRUNTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._postDEPOSITTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._postGENJORTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._postPAYABLESTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._postPAYROLLTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._postROATableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._postSALESTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._pURCHASEJOURTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._rECONCILETableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._rECONCILENOTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._rECVCTRLTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._rEMINDERTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._salesHistoryTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sALESJOURTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sALESORDTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sETUPTBLTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sETUPTBL1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sheet1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sO_ITEMSTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sO_ITEMS1TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._sUMMARYTBLTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tAXTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tAXCODESTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tBLLISTTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tIMECLOCKTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tIMEPUNCHTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tIMESHEETTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._tRIBAL24TableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._uTPMTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._vENDMASTTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._vENDMEMOTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._vENDSTATEMENTTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._voucherDetailTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._voucherMastTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                If (Not (Me._yRADJUSTTableAdapter) Is Nothing) Then
                    count = (count + 1)
                End If
                Return count
            End Get
        End Property
        
    End Class
    
End Namespace
