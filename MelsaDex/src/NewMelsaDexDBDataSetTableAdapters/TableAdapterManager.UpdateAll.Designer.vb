Namespace NewMelsaDexDBDataSetTableAdapters
    
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overridable Function UpdateAll(ByVal dataSet As NewMelsaDexDBDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            If ((Not (Me._aCCUMULATORTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._aCCUMULATORTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._aGEINGTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._aGEINGTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._allPayablesTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._allPayablesTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._aPADJUSTTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._aPADJUSTTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._apAgingTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._apAgingTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._apbalanceTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._apbalanceTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._apUpdateTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._apUpdateTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._aRSPLITTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._aRSPLITTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._arUpdateTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._arUpdateTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._assetListTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._assetListTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._avgPblAgingTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._avgPblAgingTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._cASHJOURTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cASHJOURTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._chartOfAcctsTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._chartOfAcctsTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._cHECKSTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cHECKSTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._cOHjourTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cOHjourTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._colorChartTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._colorChartTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._cOMPUTERNAMESTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cOMPUTERNAMESTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._cUSTMASTTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cUSTMASTTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._cUSTSTATEMENTTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._cUSTSTATEMENTTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._dATETABLETableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._dATETABLETableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._eMPLMASTTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eMPLMASTTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._eOPTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._eOPTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._fICRPTTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._fICRPTTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._gENJORTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._gENJORTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._gENLEDTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._gENLEDTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._gLACTRPTTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._gLACTRPTTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._gLDETAILTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._gLDETAILTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._gLLISTTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._gLLISTTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._gLTESTTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._gLTESTTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._iTEMLISTTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._iTEMLISTTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._mailListTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._mailListTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._mULTIMAILTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._mULTIMAILTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._myErrorLogTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._myErrorLogTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._nOTESPBLTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._nOTESPBLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._nUMTBLTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._nUMTBLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._pARTSTRAFFICTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._pARTSTRAFFICTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._pAYROLLJOURTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._pAYROLLJOURTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._pAYROLLLIABTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._pAYROLLLIABTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._pMTTYPETableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._pMTTYPETableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._postCHECKRUNTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._postCHECKRUNTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._postDEPOSITTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._postDEPOSITTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._postGENJORTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._postGENJORTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._postPAYABLESTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._postPAYABLESTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._postPAYROLLTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._postPAYROLLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._postROATableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._postROATableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._postSALESTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._postSALESTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._pURCHASEJOURTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._pURCHASEJOURTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._rECONCILETableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._rECONCILETableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._rECONCILENOTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._rECONCILENOTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._rECVCTRLTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._rECVCTRLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._rEMINDERTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._rEMINDERTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._salesHistoryTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._salesHistoryTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._sALESJOURTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._sALESJOURTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._sALESORDTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._sALESORDTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._sETUPTBLTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._sETUPTBLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._sETUPTBL1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._sETUPTBL1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._sheet1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._sheet1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._sO_ITEMSTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._sO_ITEMSTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._sO_ITEMS1TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._sO_ITEMS1TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._sUMMARYTBLTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._sUMMARYTBLTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tAXTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tAXTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tAXCODESTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tAXCODESTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tBLLISTTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tBLLISTTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tIMECLOCKTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tIMECLOCKTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tIMEPUNCHTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tIMEPUNCHTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tIMESHEETTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tIMESHEETTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._tRIBAL24TableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._tRIBAL24TableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._uTPMTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._uTPMTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._vENDMASTTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._vENDMASTTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._vENDMEMOTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._vENDMEMOTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._vENDSTATEMENTTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._vENDSTATEMENTTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._voucherDetailTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._voucherDetailTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._voucherMastTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._voucherMastTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            If ((Not (Me._yRADJUSTTableAdapter) Is Nothing)  _
                        AndAlso (Me.MatchTableAdapterConnection(Me._yRADJUSTTableAdapter.Connection) = false)) Then
                Throw New Global.System.ArgumentException("All TableAdapters managed by a TableAdapterManager must use the same connection s"& _ 
                        "tring.")
            End If
            Dim workConnection As Global.System.Data.IDbConnection = Me.Connection
            If (workConnection Is Nothing) Then
                Throw New Global.System.ApplicationException("TableAdapterManager contains no connection information. Set each TableAdapterManag"& _ 
                        "er TableAdapter property to a valid TableAdapter instance.")
            End If
            Dim workConnOpened As Boolean = false
            If ((workConnection.State And Global.System.Data.ConnectionState.Broken)  _
                        = Global.System.Data.ConnectionState.Broken) Then
                workConnection.Close
            End If
            If (workConnection.State = Global.System.Data.ConnectionState.Closed) Then
                workConnection.Open
                workConnOpened = true
            End If
            Dim workTransaction As Global.System.Data.IDbTransaction = workConnection.BeginTransaction
            If (workTransaction Is Nothing) Then
                Throw New Global.System.ApplicationException("The transaction cannot begin. The current data connection does not support transact"& _ 
                        "ions or the current state is not allowing the transaction to begin.")
            End If
            Dim allChangedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
            Dim allAddedRows As Global.System.Collections.Generic.List(Of Global.System.Data.DataRow) = New Global.System.Collections.Generic.List(Of Global.System.Data.DataRow)
            Dim adaptersWithAcceptChangesDuringUpdate As Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter) = New Global.System.Collections.Generic.List(Of Global.System.Data.Common.DataAdapter)
            Dim revertConnections As Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection) = New Global.System.Collections.Generic.Dictionary(Of Object, Global.System.Data.IDbConnection)
            Dim result As Integer = 0
            Dim backupDataSet As Global.System.Data.DataSet = Nothing
            If Me.BackupDataSetBeforeUpdate Then
                backupDataSet = New Global.System.Data.DataSet
                backupDataSet.Merge(dataSet)
            End If
            Try 
                '---- Prepare for update -----------
                '
                If (Not (Me._aCCUMULATORTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._aCCUMULATORTableAdapter, Me._aCCUMULATORTableAdapter.Connection)
                    Me._aCCUMULATORTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._aCCUMULATORTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._aCCUMULATORTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._aCCUMULATORTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._aCCUMULATORTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._aGEINGTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._aGEINGTableAdapter, Me._aGEINGTableAdapter.Connection)
                    Me._aGEINGTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._aGEINGTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._aGEINGTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._aGEINGTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._aGEINGTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._allPayablesTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._allPayablesTableAdapter, Me._allPayablesTableAdapter.Connection)
                    Me._allPayablesTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._allPayablesTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._allPayablesTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._allPayablesTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._allPayablesTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._aPADJUSTTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._aPADJUSTTableAdapter, Me._aPADJUSTTableAdapter.Connection)
                    Me._aPADJUSTTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._aPADJUSTTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._aPADJUSTTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._aPADJUSTTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._aPADJUSTTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._apAgingTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._apAgingTableAdapter, Me._apAgingTableAdapter.Connection)
                    Me._apAgingTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._apAgingTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._apAgingTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._apAgingTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._apAgingTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._apbalanceTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._apbalanceTableAdapter, Me._apbalanceTableAdapter.Connection)
                    Me._apbalanceTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._apbalanceTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._apbalanceTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._apbalanceTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._apbalanceTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._apUpdateTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._apUpdateTableAdapter, Me._apUpdateTableAdapter.Connection)
                    Me._apUpdateTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._apUpdateTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._apUpdateTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._apUpdateTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._apUpdateTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._aRSPLITTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._aRSPLITTableAdapter, Me._aRSPLITTableAdapter.Connection)
                    Me._aRSPLITTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._aRSPLITTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._aRSPLITTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._aRSPLITTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._aRSPLITTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._arUpdateTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._arUpdateTableAdapter, Me._arUpdateTableAdapter.Connection)
                    Me._arUpdateTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._arUpdateTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._arUpdateTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._arUpdateTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._arUpdateTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._assetListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._assetListTableAdapter, Me._assetListTableAdapter.Connection)
                    Me._assetListTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._assetListTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._assetListTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._assetListTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._assetListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._avgPblAgingTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._avgPblAgingTableAdapter, Me._avgPblAgingTableAdapter.Connection)
                    Me._avgPblAgingTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._avgPblAgingTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._avgPblAgingTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._avgPblAgingTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._avgPblAgingTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._cASHJOURTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cASHJOURTableAdapter, Me._cASHJOURTableAdapter.Connection)
                    Me._cASHJOURTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._cASHJOURTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._cASHJOURTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cASHJOURTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cASHJOURTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._chartOfAcctsTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._chartOfAcctsTableAdapter, Me._chartOfAcctsTableAdapter.Connection)
                    Me._chartOfAcctsTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._chartOfAcctsTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._chartOfAcctsTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._chartOfAcctsTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._chartOfAcctsTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._cHECKSTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cHECKSTableAdapter, Me._cHECKSTableAdapter.Connection)
                    Me._cHECKSTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._cHECKSTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._cHECKSTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cHECKSTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cHECKSTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._cOHjourTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cOHjourTableAdapter, Me._cOHjourTableAdapter.Connection)
                    Me._cOHjourTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._cOHjourTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._cOHjourTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cOHjourTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cOHjourTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._colorChartTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._colorChartTableAdapter, Me._colorChartTableAdapter.Connection)
                    Me._colorChartTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._colorChartTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._colorChartTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._colorChartTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._colorChartTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._cOMPUTERNAMESTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cOMPUTERNAMESTableAdapter, Me._cOMPUTERNAMESTableAdapter.Connection)
                    Me._cOMPUTERNAMESTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._cOMPUTERNAMESTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._cOMPUTERNAMESTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cOMPUTERNAMESTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cOMPUTERNAMESTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._cUSTMASTTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cUSTMASTTableAdapter, Me._cUSTMASTTableAdapter.Connection)
                    Me._cUSTMASTTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._cUSTMASTTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._cUSTMASTTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cUSTMASTTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cUSTMASTTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._cUSTSTATEMENTTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._cUSTSTATEMENTTableAdapter, Me._cUSTSTATEMENTTableAdapter.Connection)
                    Me._cUSTSTATEMENTTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._cUSTSTATEMENTTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._cUSTSTATEMENTTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._cUSTSTATEMENTTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._cUSTSTATEMENTTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._dATETABLETableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._dATETABLETableAdapter, Me._dATETABLETableAdapter.Connection)
                    Me._dATETABLETableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._dATETABLETableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._dATETABLETableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._dATETABLETableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._dATETABLETableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eMPLMASTTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eMPLMASTTableAdapter, Me._eMPLMASTTableAdapter.Connection)
                    Me._eMPLMASTTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._eMPLMASTTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._eMPLMASTTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eMPLMASTTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eMPLMASTTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._eOPTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._eOPTableAdapter, Me._eOPTableAdapter.Connection)
                    Me._eOPTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._eOPTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._eOPTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._eOPTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._eOPTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._fICRPTTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._fICRPTTableAdapter, Me._fICRPTTableAdapter.Connection)
                    Me._fICRPTTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._fICRPTTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._fICRPTTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._fICRPTTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._fICRPTTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._gENJORTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._gENJORTableAdapter, Me._gENJORTableAdapter.Connection)
                    Me._gENJORTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._gENJORTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._gENJORTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._gENJORTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._gENJORTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._gENLEDTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._gENLEDTableAdapter, Me._gENLEDTableAdapter.Connection)
                    Me._gENLEDTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._gENLEDTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._gENLEDTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._gENLEDTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._gENLEDTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._gLACTRPTTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._gLACTRPTTableAdapter, Me._gLACTRPTTableAdapter.Connection)
                    Me._gLACTRPTTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._gLACTRPTTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._gLACTRPTTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._gLACTRPTTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._gLACTRPTTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._gLDETAILTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._gLDETAILTableAdapter, Me._gLDETAILTableAdapter.Connection)
                    Me._gLDETAILTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._gLDETAILTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._gLDETAILTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._gLDETAILTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._gLDETAILTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._gLLISTTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._gLLISTTableAdapter, Me._gLLISTTableAdapter.Connection)
                    Me._gLLISTTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._gLLISTTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._gLLISTTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._gLLISTTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._gLLISTTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._gLTESTTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._gLTESTTableAdapter, Me._gLTESTTableAdapter.Connection)
                    Me._gLTESTTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._gLTESTTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._gLTESTTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._gLTESTTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._gLTESTTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._iTEMLISTTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._iTEMLISTTableAdapter, Me._iTEMLISTTableAdapter.Connection)
                    Me._iTEMLISTTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._iTEMLISTTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._iTEMLISTTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._iTEMLISTTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._iTEMLISTTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._mailListTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._mailListTableAdapter, Me._mailListTableAdapter.Connection)
                    Me._mailListTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._mailListTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._mailListTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._mailListTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._mailListTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._mULTIMAILTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._mULTIMAILTableAdapter, Me._mULTIMAILTableAdapter.Connection)
                    Me._mULTIMAILTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._mULTIMAILTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._mULTIMAILTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._mULTIMAILTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._mULTIMAILTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._myErrorLogTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._myErrorLogTableAdapter, Me._myErrorLogTableAdapter.Connection)
                    Me._myErrorLogTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._myErrorLogTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._myErrorLogTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._myErrorLogTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._myErrorLogTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._nOTESPBLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._nOTESPBLTableAdapter, Me._nOTESPBLTableAdapter.Connection)
                    Me._nOTESPBLTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._nOTESPBLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._nOTESPBLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._nOTESPBLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._nOTESPBLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._nUMTBLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._nUMTBLTableAdapter, Me._nUMTBLTableAdapter.Connection)
                    Me._nUMTBLTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._nUMTBLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._nUMTBLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._nUMTBLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._nUMTBLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pARTSTRAFFICTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pARTSTRAFFICTableAdapter, Me._pARTSTRAFFICTableAdapter.Connection)
                    Me._pARTSTRAFFICTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._pARTSTRAFFICTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._pARTSTRAFFICTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pARTSTRAFFICTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pARTSTRAFFICTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pAYROLLJOURTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pAYROLLJOURTableAdapter, Me._pAYROLLJOURTableAdapter.Connection)
                    Me._pAYROLLJOURTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._pAYROLLJOURTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._pAYROLLJOURTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pAYROLLJOURTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pAYROLLJOURTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pAYROLLLIABTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pAYROLLLIABTableAdapter, Me._pAYROLLLIABTableAdapter.Connection)
                    Me._pAYROLLLIABTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._pAYROLLLIABTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._pAYROLLLIABTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pAYROLLLIABTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pAYROLLLIABTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pMTTYPETableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pMTTYPETableAdapter, Me._pMTTYPETableAdapter.Connection)
                    Me._pMTTYPETableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._pMTTYPETableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._pMTTYPETableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pMTTYPETableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pMTTYPETableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._postCHECKRUNTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._postCHECKRUNTableAdapter, Me._postCHECKRUNTableAdapter.Connection)
                    Me._postCHECKRUNTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._postCHECKRUNTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._postCHECKRUNTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._postCHECKRUNTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._postCHECKRUNTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._postDEPOSITTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._postDEPOSITTableAdapter, Me._postDEPOSITTableAdapter.Connection)
                    Me._postDEPOSITTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._postDEPOSITTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._postDEPOSITTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._postDEPOSITTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._postDEPOSITTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._postGENJORTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._postGENJORTableAdapter, Me._postGENJORTableAdapter.Connection)
                    Me._postGENJORTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._postGENJORTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._postGENJORTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._postGENJORTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._postGENJORTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._postPAYABLESTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._postPAYABLESTableAdapter, Me._postPAYABLESTableAdapter.Connection)
                    Me._postPAYABLESTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._postPAYABLESTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._postPAYABLESTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._postPAYABLESTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._postPAYABLESTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._postPAYROLLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._postPAYROLLTableAdapter, Me._postPAYROLLTableAdapter.Connection)
                    Me._postPAYROLLTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._postPAYROLLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._postPAYROLLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._postPAYROLLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._postPAYROLLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._postROATableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._postROATableAdapter, Me._postROATableAdapter.Connection)
                    Me._postROATableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._postROATableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._postROATableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._postROATableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._postROATableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._postSALESTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._postSALESTableAdapter, Me._postSALESTableAdapter.Connection)
                    Me._postSALESTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._postSALESTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._postSALESTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._postSALESTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._postSALESTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._pURCHASEJOURTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._pURCHASEJOURTableAdapter, Me._pURCHASEJOURTableAdapter.Connection)
                    Me._pURCHASEJOURTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._pURCHASEJOURTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._pURCHASEJOURTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._pURCHASEJOURTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._pURCHASEJOURTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._rECONCILETableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._rECONCILETableAdapter, Me._rECONCILETableAdapter.Connection)
                    Me._rECONCILETableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._rECONCILETableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._rECONCILETableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._rECONCILETableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._rECONCILETableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._rECONCILENOTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._rECONCILENOTableAdapter, Me._rECONCILENOTableAdapter.Connection)
                    Me._rECONCILENOTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._rECONCILENOTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._rECONCILENOTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._rECONCILENOTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._rECONCILENOTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._rECVCTRLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._rECVCTRLTableAdapter, Me._rECVCTRLTableAdapter.Connection)
                    Me._rECVCTRLTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._rECVCTRLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._rECVCTRLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._rECVCTRLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._rECVCTRLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._rEMINDERTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._rEMINDERTableAdapter, Me._rEMINDERTableAdapter.Connection)
                    Me._rEMINDERTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._rEMINDERTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._rEMINDERTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._rEMINDERTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._rEMINDERTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._salesHistoryTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._salesHistoryTableAdapter, Me._salesHistoryTableAdapter.Connection)
                    Me._salesHistoryTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._salesHistoryTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._salesHistoryTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._salesHistoryTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._salesHistoryTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._sALESJOURTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sALESJOURTableAdapter, Me._sALESJOURTableAdapter.Connection)
                    Me._sALESJOURTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._sALESJOURTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._sALESJOURTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._sALESJOURTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._sALESJOURTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._sALESORDTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sALESORDTableAdapter, Me._sALESORDTableAdapter.Connection)
                    Me._sALESORDTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._sALESORDTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._sALESORDTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._sALESORDTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._sALESORDTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._sETUPTBLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sETUPTBLTableAdapter, Me._sETUPTBLTableAdapter.Connection)
                    Me._sETUPTBLTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._sETUPTBLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._sETUPTBLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._sETUPTBLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._sETUPTBLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._sETUPTBL1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sETUPTBL1TableAdapter, Me._sETUPTBL1TableAdapter.Connection)
                    Me._sETUPTBL1TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._sETUPTBL1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._sETUPTBL1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._sETUPTBL1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._sETUPTBL1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._sheet1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sheet1TableAdapter, Me._sheet1TableAdapter.Connection)
                    Me._sheet1TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._sheet1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._sheet1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._sheet1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._sheet1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._sO_ITEMSTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sO_ITEMSTableAdapter, Me._sO_ITEMSTableAdapter.Connection)
                    Me._sO_ITEMSTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._sO_ITEMSTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._sO_ITEMSTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._sO_ITEMSTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._sO_ITEMSTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._sO_ITEMS1TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sO_ITEMS1TableAdapter, Me._sO_ITEMS1TableAdapter.Connection)
                    Me._sO_ITEMS1TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._sO_ITEMS1TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._sO_ITEMS1TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._sO_ITEMS1TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._sO_ITEMS1TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._sUMMARYTBLTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._sUMMARYTBLTableAdapter, Me._sUMMARYTBLTableAdapter.Connection)
                    Me._sUMMARYTBLTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._sUMMARYTBLTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._sUMMARYTBLTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._sUMMARYTBLTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._sUMMARYTBLTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tAXTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tAXTableAdapter, Me._tAXTableAdapter.Connection)
                    Me._tAXTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tAXTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tAXTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tAXTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tAXTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tAXCODESTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tAXCODESTableAdapter, Me._tAXCODESTableAdapter.Connection)
                    Me._tAXCODESTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tAXCODESTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tAXCODESTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tAXCODESTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tAXCODESTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tBLLISTTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tBLLISTTableAdapter, Me._tBLLISTTableAdapter.Connection)
                    Me._tBLLISTTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tBLLISTTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tBLLISTTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tBLLISTTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tBLLISTTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tIMECLOCKTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tIMECLOCKTableAdapter, Me._tIMECLOCKTableAdapter.Connection)
                    Me._tIMECLOCKTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tIMECLOCKTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tIMECLOCKTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tIMECLOCKTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tIMECLOCKTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tIMEPUNCHTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tIMEPUNCHTableAdapter, Me._tIMEPUNCHTableAdapter.Connection)
                    Me._tIMEPUNCHTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tIMEPUNCHTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tIMEPUNCHTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tIMEPUNCHTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tIMEPUNCHTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tIMESHEETTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tIMESHEETTableAdapter, Me._tIMESHEETTableAdapter.Connection)
                    Me._tIMESHEETTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tIMESHEETTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tIMESHEETTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tIMESHEETTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tIMESHEETTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._tRIBAL24TableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._tRIBAL24TableAdapter, Me._tRIBAL24TableAdapter.Connection)
                    Me._tRIBAL24TableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._tRIBAL24TableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._tRIBAL24TableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._tRIBAL24TableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._tRIBAL24TableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._uTPMTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._uTPMTableAdapter, Me._uTPMTableAdapter.Connection)
                    Me._uTPMTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._uTPMTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._uTPMTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._uTPMTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._uTPMTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._vENDMASTTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._vENDMASTTableAdapter, Me._vENDMASTTableAdapter.Connection)
                    Me._vENDMASTTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._vENDMASTTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._vENDMASTTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._vENDMASTTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._vENDMASTTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._vENDMEMOTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._vENDMEMOTableAdapter, Me._vENDMEMOTableAdapter.Connection)
                    Me._vENDMEMOTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._vENDMEMOTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._vENDMEMOTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._vENDMEMOTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._vENDMEMOTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._vENDSTATEMENTTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._vENDSTATEMENTTableAdapter, Me._vENDSTATEMENTTableAdapter.Connection)
                    Me._vENDSTATEMENTTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._vENDSTATEMENTTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._vENDSTATEMENTTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._vENDSTATEMENTTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._vENDSTATEMENTTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._voucherDetailTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._voucherDetailTableAdapter, Me._voucherDetailTableAdapter.Connection)
                    Me._voucherDetailTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._voucherDetailTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._voucherDetailTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._voucherDetailTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._voucherDetailTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._voucherMastTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._voucherMastTableAdapter, Me._voucherMastTableAdapter.Connection)
                    Me._voucherMastTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._voucherMastTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._voucherMastTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._voucherMastTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._voucherMastTableAdapter.Adapter)
                    End If
                End If
                If (Not (Me._yRADJUSTTableAdapter) Is Nothing) Then
                    revertConnections.Add(Me._yRADJUSTTableAdapter, Me._yRADJUSTTableAdapter.Connection)
                    Me._yRADJUSTTableAdapter.Connection = CType(workConnection,Global.System.Data.OleDb.OleDbConnection)
                    Me._yRADJUSTTableAdapter.Transaction = CType(workTransaction,Global.System.Data.OleDb.OleDbTransaction)
                    If Me._yRADJUSTTableAdapter.Adapter.AcceptChangesDuringUpdate Then
                        Me._yRADJUSTTableAdapter.Adapter.AcceptChangesDuringUpdate = false
                        adaptersWithAcceptChangesDuringUpdate.Add(Me._yRADJUSTTableAdapter.Adapter)
                    End If
                End If
                '
                '---- Perform updates -----------
                '
                If (Me.UpdateOrder = UpdateOrderOption.UpdateInsertDelete) Then
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                Else
                    result = (result + Me.UpdateInsertedRows(dataSet, allAddedRows))
                    result = (result + Me.UpdateUpdatedRows(dataSet, allChangedRows, allAddedRows))
                End If
                result = (result + Me.UpdateDeletedRows(dataSet, allChangedRows))
                '
                '---- Commit updates -----------
                '
                workTransaction.Commit
                If (0 < allAddedRows.Count) Then
                    Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                    allAddedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
                If (0 < allChangedRows.Count) Then
                    Dim rows((allChangedRows.Count) - 1) As Global.System.Data.DataRow
                    allChangedRows.CopyTo(rows)
                    Dim i As Integer = 0
                    Do While (i < rows.Length)
                        Dim row As Global.System.Data.DataRow = rows(i)
                        row.AcceptChanges
                        i = (i + 1)
                    Loop
                End If
            Catch ex As Global.System.Exception
                workTransaction.Rollback
                '---- Restore the dataset -----------
                If Me.BackupDataSetBeforeUpdate Then
                    dataSet.Clear
                    dataSet.Merge(backupDataSet)
                Else
                    If (0 < allAddedRows.Count) Then
                        Dim rows((allAddedRows.Count) - 1) As Global.System.Data.DataRow
                        allAddedRows.CopyTo(rows)
                        Dim i As Integer = 0
                        Do While (i < rows.Length)
                            Dim row As Global.System.Data.DataRow = rows(i)
                            row.AcceptChanges
                            row.SetAdded
                            i = (i + 1)
                        Loop
                    End If
                End If
                Throw ex
            Finally
                If workConnOpened Then
                    workConnection.Close
                End If
                If (Not (Me._aCCUMULATORTableAdapter) Is Nothing) Then
                    Me._aCCUMULATORTableAdapter.Connection = CType(revertConnections(Me._aCCUMULATORTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._aCCUMULATORTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._aGEINGTableAdapter) Is Nothing) Then
                    Me._aGEINGTableAdapter.Connection = CType(revertConnections(Me._aGEINGTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._aGEINGTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._allPayablesTableAdapter) Is Nothing) Then
                    Me._allPayablesTableAdapter.Connection = CType(revertConnections(Me._allPayablesTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._allPayablesTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._aPADJUSTTableAdapter) Is Nothing) Then
                    Me._aPADJUSTTableAdapter.Connection = CType(revertConnections(Me._aPADJUSTTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._aPADJUSTTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._apAgingTableAdapter) Is Nothing) Then
                    Me._apAgingTableAdapter.Connection = CType(revertConnections(Me._apAgingTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._apAgingTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._apbalanceTableAdapter) Is Nothing) Then
                    Me._apbalanceTableAdapter.Connection = CType(revertConnections(Me._apbalanceTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._apbalanceTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._apUpdateTableAdapter) Is Nothing) Then
                    Me._apUpdateTableAdapter.Connection = CType(revertConnections(Me._apUpdateTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._apUpdateTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._aRSPLITTableAdapter) Is Nothing) Then
                    Me._aRSPLITTableAdapter.Connection = CType(revertConnections(Me._aRSPLITTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._aRSPLITTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._arUpdateTableAdapter) Is Nothing) Then
                    Me._arUpdateTableAdapter.Connection = CType(revertConnections(Me._arUpdateTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._arUpdateTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._assetListTableAdapter) Is Nothing) Then
                    Me._assetListTableAdapter.Connection = CType(revertConnections(Me._assetListTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._assetListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._avgPblAgingTableAdapter) Is Nothing) Then
                    Me._avgPblAgingTableAdapter.Connection = CType(revertConnections(Me._avgPblAgingTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._avgPblAgingTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cASHJOURTableAdapter) Is Nothing) Then
                    Me._cASHJOURTableAdapter.Connection = CType(revertConnections(Me._cASHJOURTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._cASHJOURTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._chartOfAcctsTableAdapter) Is Nothing) Then
                    Me._chartOfAcctsTableAdapter.Connection = CType(revertConnections(Me._chartOfAcctsTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._chartOfAcctsTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cHECKSTableAdapter) Is Nothing) Then
                    Me._cHECKSTableAdapter.Connection = CType(revertConnections(Me._cHECKSTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._cHECKSTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cOHjourTableAdapter) Is Nothing) Then
                    Me._cOHjourTableAdapter.Connection = CType(revertConnections(Me._cOHjourTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._cOHjourTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._colorChartTableAdapter) Is Nothing) Then
                    Me._colorChartTableAdapter.Connection = CType(revertConnections(Me._colorChartTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._colorChartTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cOMPUTERNAMESTableAdapter) Is Nothing) Then
                    Me._cOMPUTERNAMESTableAdapter.Connection = CType(revertConnections(Me._cOMPUTERNAMESTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._cOMPUTERNAMESTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cUSTMASTTableAdapter) Is Nothing) Then
                    Me._cUSTMASTTableAdapter.Connection = CType(revertConnections(Me._cUSTMASTTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._cUSTMASTTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._cUSTSTATEMENTTableAdapter) Is Nothing) Then
                    Me._cUSTSTATEMENTTableAdapter.Connection = CType(revertConnections(Me._cUSTSTATEMENTTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._cUSTSTATEMENTTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._dATETABLETableAdapter) Is Nothing) Then
                    Me._dATETABLETableAdapter.Connection = CType(revertConnections(Me._dATETABLETableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._dATETABLETableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eMPLMASTTableAdapter) Is Nothing) Then
                    Me._eMPLMASTTableAdapter.Connection = CType(revertConnections(Me._eMPLMASTTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._eMPLMASTTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._eOPTableAdapter) Is Nothing) Then
                    Me._eOPTableAdapter.Connection = CType(revertConnections(Me._eOPTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._eOPTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._fICRPTTableAdapter) Is Nothing) Then
                    Me._fICRPTTableAdapter.Connection = CType(revertConnections(Me._fICRPTTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._fICRPTTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._gENJORTableAdapter) Is Nothing) Then
                    Me._gENJORTableAdapter.Connection = CType(revertConnections(Me._gENJORTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._gENJORTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._gENLEDTableAdapter) Is Nothing) Then
                    Me._gENLEDTableAdapter.Connection = CType(revertConnections(Me._gENLEDTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._gENLEDTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._gLACTRPTTableAdapter) Is Nothing) Then
                    Me._gLACTRPTTableAdapter.Connection = CType(revertConnections(Me._gLACTRPTTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._gLACTRPTTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._gLDETAILTableAdapter) Is Nothing) Then
                    Me._gLDETAILTableAdapter.Connection = CType(revertConnections(Me._gLDETAILTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._gLDETAILTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._gLLISTTableAdapter) Is Nothing) Then
                    Me._gLLISTTableAdapter.Connection = CType(revertConnections(Me._gLLISTTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._gLLISTTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._gLTESTTableAdapter) Is Nothing) Then
                    Me._gLTESTTableAdapter.Connection = CType(revertConnections(Me._gLTESTTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._gLTESTTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._iTEMLISTTableAdapter) Is Nothing) Then
                    Me._iTEMLISTTableAdapter.Connection = CType(revertConnections(Me._iTEMLISTTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._iTEMLISTTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._mailListTableAdapter) Is Nothing) Then
                    Me._mailListTableAdapter.Connection = CType(revertConnections(Me._mailListTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._mailListTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._mULTIMAILTableAdapter) Is Nothing) Then
                    Me._mULTIMAILTableAdapter.Connection = CType(revertConnections(Me._mULTIMAILTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._mULTIMAILTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._myErrorLogTableAdapter) Is Nothing) Then
                    Me._myErrorLogTableAdapter.Connection = CType(revertConnections(Me._myErrorLogTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._myErrorLogTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._nOTESPBLTableAdapter) Is Nothing) Then
                    Me._nOTESPBLTableAdapter.Connection = CType(revertConnections(Me._nOTESPBLTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._nOTESPBLTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._nUMTBLTableAdapter) Is Nothing) Then
                    Me._nUMTBLTableAdapter.Connection = CType(revertConnections(Me._nUMTBLTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._nUMTBLTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pARTSTRAFFICTableAdapter) Is Nothing) Then
                    Me._pARTSTRAFFICTableAdapter.Connection = CType(revertConnections(Me._pARTSTRAFFICTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._pARTSTRAFFICTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pAYROLLJOURTableAdapter) Is Nothing) Then
                    Me._pAYROLLJOURTableAdapter.Connection = CType(revertConnections(Me._pAYROLLJOURTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._pAYROLLJOURTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pAYROLLLIABTableAdapter) Is Nothing) Then
                    Me._pAYROLLLIABTableAdapter.Connection = CType(revertConnections(Me._pAYROLLLIABTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._pAYROLLLIABTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pMTTYPETableAdapter) Is Nothing) Then
                    Me._pMTTYPETableAdapter.Connection = CType(revertConnections(Me._pMTTYPETableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._pMTTYPETableAdapter.Transaction = Nothing
                End If
                If (Not (Me._postCHECKRUNTableAdapter) Is Nothing) Then
                    Me._postCHECKRUNTableAdapter.Connection = CType(revertConnections(Me._postCHECKRUNTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._postCHECKRUNTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._postDEPOSITTableAdapter) Is Nothing) Then
                    Me._postDEPOSITTableAdapter.Connection = CType(revertConnections(Me._postDEPOSITTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._postDEPOSITTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._postGENJORTableAdapter) Is Nothing) Then
                    Me._postGENJORTableAdapter.Connection = CType(revertConnections(Me._postGENJORTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._postGENJORTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._postPAYABLESTableAdapter) Is Nothing) Then
                    Me._postPAYABLESTableAdapter.Connection = CType(revertConnections(Me._postPAYABLESTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._postPAYABLESTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._postPAYROLLTableAdapter) Is Nothing) Then
                    Me._postPAYROLLTableAdapter.Connection = CType(revertConnections(Me._postPAYROLLTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._postPAYROLLTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._postROATableAdapter) Is Nothing) Then
                    Me._postROATableAdapter.Connection = CType(revertConnections(Me._postROATableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._postROATableAdapter.Transaction = Nothing
                End If
                If (Not (Me._postSALESTableAdapter) Is Nothing) Then
                    Me._postSALESTableAdapter.Connection = CType(revertConnections(Me._postSALESTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._postSALESTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._pURCHASEJOURTableAdapter) Is Nothing) Then
                    Me._pURCHASEJOURTableAdapter.Connection = CType(revertConnections(Me._pURCHASEJOURTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._pURCHASEJOURTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._rECONCILETableAdapter) Is Nothing) Then
                    Me._rECONCILETableAdapter.Connection = CType(revertConnections(Me._rECONCILETableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._rECONCILETableAdapter.Transaction = Nothing
                End If
                If (Not (Me._rECONCILENOTableAdapter) Is Nothing) Then
                    Me._rECONCILENOTableAdapter.Connection = CType(revertConnections(Me._rECONCILENOTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._rECONCILENOTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._rECVCTRLTableAdapter) Is Nothing) Then
                    Me._rECVCTRLTableAdapter.Connection = CType(revertConnections(Me._rECVCTRLTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._rECVCTRLTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._rEMINDERTableAdapter) Is Nothing) Then
                    Me._rEMINDERTableAdapter.Connection = CType(revertConnections(Me._rEMINDERTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._rEMINDERTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._salesHistoryTableAdapter) Is Nothing) Then
                    Me._salesHistoryTableAdapter.Connection = CType(revertConnections(Me._salesHistoryTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._salesHistoryTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._sALESJOURTableAdapter) Is Nothing) Then
                    Me._sALESJOURTableAdapter.Connection = CType(revertConnections(Me._sALESJOURTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._sALESJOURTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._sALESORDTableAdapter) Is Nothing) Then
                    Me._sALESORDTableAdapter.Connection = CType(revertConnections(Me._sALESORDTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._sALESORDTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._sETUPTBLTableAdapter) Is Nothing) Then
                    Me._sETUPTBLTableAdapter.Connection = CType(revertConnections(Me._sETUPTBLTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._sETUPTBLTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._sETUPTBL1TableAdapter) Is Nothing) Then
                    Me._sETUPTBL1TableAdapter.Connection = CType(revertConnections(Me._sETUPTBL1TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._sETUPTBL1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._sheet1TableAdapter) Is Nothing) Then
                    Me._sheet1TableAdapter.Connection = CType(revertConnections(Me._sheet1TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._sheet1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._sO_ITEMSTableAdapter) Is Nothing) Then
                    Me._sO_ITEMSTableAdapter.Connection = CType(revertConnections(Me._sO_ITEMSTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._sO_ITEMSTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._sO_ITEMS1TableAdapter) Is Nothing) Then
                    Me._sO_ITEMS1TableAdapter.Connection = CType(revertConnections(Me._sO_ITEMS1TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._sO_ITEMS1TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._sUMMARYTBLTableAdapter) Is Nothing) Then
                    Me._sUMMARYTBLTableAdapter.Connection = CType(revertConnections(Me._sUMMARYTBLTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._sUMMARYTBLTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tAXTableAdapter) Is Nothing) Then
                    Me._tAXTableAdapter.Connection = CType(revertConnections(Me._tAXTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tAXTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tAXCODESTableAdapter) Is Nothing) Then
                    Me._tAXCODESTableAdapter.Connection = CType(revertConnections(Me._tAXCODESTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tAXCODESTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tBLLISTTableAdapter) Is Nothing) Then
                    Me._tBLLISTTableAdapter.Connection = CType(revertConnections(Me._tBLLISTTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tBLLISTTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tIMECLOCKTableAdapter) Is Nothing) Then
                    Me._tIMECLOCKTableAdapter.Connection = CType(revertConnections(Me._tIMECLOCKTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tIMECLOCKTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tIMEPUNCHTableAdapter) Is Nothing) Then
                    Me._tIMEPUNCHTableAdapter.Connection = CType(revertConnections(Me._tIMEPUNCHTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tIMEPUNCHTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tIMESHEETTableAdapter) Is Nothing) Then
                    Me._tIMESHEETTableAdapter.Connection = CType(revertConnections(Me._tIMESHEETTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tIMESHEETTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._tRIBAL24TableAdapter) Is Nothing) Then
                    Me._tRIBAL24TableAdapter.Connection = CType(revertConnections(Me._tRIBAL24TableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._tRIBAL24TableAdapter.Transaction = Nothing
                End If
                If (Not (Me._uTPMTableAdapter) Is Nothing) Then
                    Me._uTPMTableAdapter.Connection = CType(revertConnections(Me._uTPMTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._uTPMTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._vENDMASTTableAdapter) Is Nothing) Then
                    Me._vENDMASTTableAdapter.Connection = CType(revertConnections(Me._vENDMASTTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._vENDMASTTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._vENDMEMOTableAdapter) Is Nothing) Then
                    Me._vENDMEMOTableAdapter.Connection = CType(revertConnections(Me._vENDMEMOTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._vENDMEMOTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._vENDSTATEMENTTableAdapter) Is Nothing) Then
                    Me._vENDSTATEMENTTableAdapter.Connection = CType(revertConnections(Me._vENDSTATEMENTTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._vENDSTATEMENTTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._voucherDetailTableAdapter) Is Nothing) Then
                    Me._voucherDetailTableAdapter.Connection = CType(revertConnections(Me._voucherDetailTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._voucherDetailTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._voucherMastTableAdapter) Is Nothing) Then
                    Me._voucherMastTableAdapter.Connection = CType(revertConnections(Me._voucherMastTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._voucherMastTableAdapter.Transaction = Nothing
                End If
                If (Not (Me._yRADJUSTTableAdapter) Is Nothing) Then
                    Me._yRADJUSTTableAdapter.Connection = CType(revertConnections(Me._yRADJUSTTableAdapter),Global.System.Data.OleDb.OleDbConnection)
                    Me._yRADJUSTTableAdapter.Transaction = Nothing
                End If
                If (0 < adaptersWithAcceptChangesDuringUpdate.Count) Then
                    Dim adapters((adaptersWithAcceptChangesDuringUpdate.Count) - 1) As Global.System.Data.Common.DataAdapter
                    adaptersWithAcceptChangesDuringUpdate.CopyTo(adapters)
                    Dim i As Integer = 0
                    Do While (i < adapters.Length)
                        Dim adapter As Global.System.Data.Common.DataAdapter = adapters(i)
                        adapter.AcceptChangesDuringUpdate = true
                        i = (i + 1)
                    Loop
                End If
            End Try
            Return result
        End Function
    End Class
End Namespace
