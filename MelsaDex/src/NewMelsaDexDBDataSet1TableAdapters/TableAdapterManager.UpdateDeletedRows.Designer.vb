Option Strict Off
Option Explicit On

Namespace NewMelsaDexDBDataSet1TableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Function UpdateDeletedRows(ByVal dataSet As NewMelsaDexDBDataSet1, ByVal allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)) As Integer
            Dim result As Integer = 0
            If (Not (Me._gENLEDTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.GENLED.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._gENLEDTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._gENJORTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.GENJOR.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._gENJORTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._gLDETAILTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.GLDETAIL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._gLDETAILTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._gLACTRPTTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.GLACTRPT.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._gLACTRPTTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._fICRPTTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.FICRPT.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._fICRPTTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._dATETABLETableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.DATETABLE.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._dATETABLETableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._cUSTSTATEMENTTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.CUSTSTATEMENT.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._cUSTSTATEMENTTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._eOPTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.EOP.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._eOPTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._eMPLMASTTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.EMPLMAST.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._eMPLMASTTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._nOTESPBLTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.NOTESPBL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._nOTESPBLTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._myErrorLogTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.MyErrorLog.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._myErrorLogTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._pARTSTRAFFICTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.PARTSTRAFFIC.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._pARTSTRAFFICTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._nUMTBLTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.NUMTBL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._nUMTBLTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._mULTIMAILTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.MULTIMAIL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._mULTIMAILTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._gLTESTTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.GLTEST.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._gLTESTTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._gLLISTTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.GLLIST.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._gLLISTTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._mailListTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.MailList.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._mailListTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._iTEMLISTTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.ITEMLIST.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._iTEMLISTTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._apUpdateTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.ApUpdate.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._apUpdateTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._apbalanceTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.apbalance.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._apbalanceTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._arUpdateTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.ArUpdate.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._arUpdateTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._aRSPLITTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.ARSPLIT.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._aRSPLITTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._apAgingTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.ApAging.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._apAgingTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._aGEINGTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.AGEING.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._aGEINGTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._aCCUMULATORTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.ACCUMULATOR.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._aCCUMULATORTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._aPADJUSTTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.APADJUST.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._aPADJUSTTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._allPayablesTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.AllPayables.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._allPayablesTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._colorChartTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.ColorChart.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._colorChartTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._cOHjourTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.COHjour.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._cOHjourTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._cUSTMASTTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.CUSTMAST.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._cUSTMASTTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._cOMPUTERNAMESTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.COMPUTERNAMES.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._cOMPUTERNAMESTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._cHECKSTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.CHECKS.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._cHECKSTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._avgPblAgingTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.AvgPblAging.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._avgPblAgingTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._assetListTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.AssetList.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._assetListTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._chartOfAcctsTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.ChartOfAccts.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._chartOfAcctsTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._cASHJOURTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.CASHJOUR.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._cASHJOURTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._tBLLISTTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.TBLLIST.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._tBLLISTTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._tAXCODESTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.TAXCODES.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._tAXCODESTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._tIMEPUNCHTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.TIMEPUNCH.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._tIMEPUNCHTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._tIMECLOCKTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.TIMECLOCK.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._tIMECLOCKTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._tAXTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.TAX.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._tAXTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._sheet1TableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.Sheet1.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._sheet1TableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._sETUPTBLTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.SETUPTBL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._sETUPTBLTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._sUMMARYTBLTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.SUMMARYTBL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._sUMMARYTBLTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._sO_ITEMSTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.SO_ITEMS.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._sO_ITEMSTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._voucherDetailTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.VoucherDetail.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._voucherDetailTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._vENDSTATEMENTTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.VENDSTATEMENT.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._vENDSTATEMENTTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._yRADJUSTTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.YRADJUST.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._yRADJUSTTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._voucherMastTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.VoucherMast.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._voucherMastTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._vENDMEMOTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.VENDMEMO.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._vENDMEMOTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._tRIBAL24TableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.TRIBAL24.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._tRIBAL24TableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._tIMESHEETTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.TIMESHEET.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._tIMESHEETTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._vENDMASTTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.VENDMAST.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._vENDMASTTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._uTPMTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.UTPM.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._uTPMTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._postPAYABLESTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.PostPAYABLES.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._postPAYABLESTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._postGENJORTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.postGENJOR.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._postGENJORTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._postROATableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.PostROA.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._postROATableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._postPAYROLLTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.PostPAYROLL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._postPAYROLLTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._postDEPOSITTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.PostDEPOSIT.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._postDEPOSITTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._pAYROLLLIABTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.PAYROLLLIAB.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._pAYROLLLIABTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._pAYROLLJOURTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.PAYROLLJOUR.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._pAYROLLJOURTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._postCHECKRUNTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.PostCHECKRUN.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._postCHECKRUNTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._pMTTYPETableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.PMTTYPE.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._pMTTYPETableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._salesHistoryTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.SalesHistory.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._salesHistoryTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._rEMINDERTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.REMINDER.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._rEMINDERTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._sALESORDTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.SALESORD.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._sALESORDTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._sALESJOURTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.SALESJOUR.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._sALESJOURTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._rECVCTRLTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.RECVCTRL.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._rECVCTRLTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._pURCHASEJOURTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.PURCHASEJOUR.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._pURCHASEJOURTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._postSALESTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.PostSALES.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._postSALESTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._rECONCILENOTableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.RECONCILENO.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._rECONCILENOTableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            If (Not (Me._rECONCILETableAdapter) Is Nothing) Then
                Dim changedRows() As Global.System.Data.DataRow = dataSet.RECONCILE.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (changedRows) Is Nothing)  _
                            AndAlso (0 < changedRows.Length)) Then
                    result = (result + Me._rECONCILETableAdapter.Update(changedRows))
                    allChangedRows.AddRange(changedRows)
                End If
            End If
            Return result
        End Function
        
    End Class
    
End Namespace
