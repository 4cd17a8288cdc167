Option Strict Off
Option Explicit On

Namespace NewMelsaDexDBDataSet1TableAdapters
#Region "TableAdapterManager"
    Partial Public Class TableAdapterManager
        Inherits System.ComponentModel.Component

#Region "TableAdapterInstanceCount"
        <System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         System.ComponentModel.Browsable(False)> _
        Public ReadOnly Property TableAdapterInstanceCount() As Integer
            Get
                Dim count As Integer = 0
                If (Not (Me._aCCUMULATORTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._aGEINGTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._allPayablesTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._aPADJUSTTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._apAgingTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._apbalanceTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._apUpdateTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._aRSPLITTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._arUpdateTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._assetListTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._avgPblAgingTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._cASHJOURTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._chartOfAcctsTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._cHECKSTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._cOHjourTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._colorChartTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._cOMPUTERNAMESTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._cUSTMASTTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._cUSTSTATEMENTTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._dATETABLETableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._eMPLMASTTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._eOPTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._fICRPTTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._gENJORTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._gENLEDTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._gLACTRPTTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._gLDETAILTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._gLLISTTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._gLTESTTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._iTEMLISTTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._mailListTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._mULTIMAILTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._myErrorLogTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._nOTESPBLTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._nUMTBLTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._pARTSTRAFFICTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._pAYROLLJOURTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._pAYROLLLIABTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._pMTTYPETableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._postCHECKRUNTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._postDEPOSITTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._postGENJORTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._postPAYABLESTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._postPAYROLLTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._postROATableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._postSALESTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._pURCHASEJOURTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._rECONCILETableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._rECONCILENOTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._rECVCTRLTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._rEMINDERTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._salesHistoryTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._sALESJOURTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._sALESORDTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._sETUPTBLTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._sheet1TableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._sO_ITEMSTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._sUMMARYTBLTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._tAXTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._tAXCODESTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._tBLLISTTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._tIMECLOCKTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._tIMEPUNCHTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._tIMESHEETTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._tRIBAL24TableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._uTPMTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._vENDMASTTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._vENDMEMOTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._vENDSTATEMENTTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._voucherDetailTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._voucherMastTableAdapter) Is Nothing) Then
                    count += 1
                End If
                If (Not (Me._yRADJUSTTableAdapter) Is Nothing) Then
                    count += 1
                End If
                Return count
            End Get
        End Property

#End Region

    End Class
#End Region
End Namespace
