Namespace NewMelsaDexDBDataSet1TableAdapters
    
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
        
        Private _sheet1TableAdapter As Sheet1TableAdapter
        
        Private _sO_ITEMSTableAdapter As SO_ITEMSTableAdapter
        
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
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property PostSALESTableAdapter() As PostSALESTableAdapter
            Get
                Return Me._postSALESTableAdapter
            End Get
            Set
                Me._postSALESTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property PURCHASEJOURTableAdapter() As PURCHASEJOURTableAdapter
            Get
                Return Me._pURCHASEJOURTableAdapter
            End Get
            Set
                Me._pURCHASEJOURTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property RECONCILETableAdapter() As RECONCILETableAdapter
            Get
                Return Me._rECONCILETableAdapter
            End Get
            Set
                Me._rECONCILETableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property RECONCILENOTableAdapter() As RECONCILENOTableAdapter
            Get
                Return Me._rECONCILENOTableAdapter
            End Get
            Set
                Me._rECONCILENOTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property RECVCTRLTableAdapter() As RECVCTRLTableAdapter
            Get
                Return Me._rECVCTRLTableAdapter
            End Get
            Set
                Me._rECVCTRLTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property REMINDERTableAdapter() As REMINDERTableAdapter
            Get
                Return Me._rEMINDERTableAdapter
            End Get
            Set
                Me._rEMINDERTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property SalesHistoryTableAdapter() As SalesHistoryTableAdapter
            Get
                Return Me._salesHistoryTableAdapter
            End Get
            Set
                Me._salesHistoryTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property SALESJOURTableAdapter() As SALESJOURTableAdapter
            Get
                Return Me._sALESJOURTableAdapter
            End Get
            Set
                Me._sALESJOURTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property SALESORDTableAdapter() As SALESORDTableAdapter
            Get
                Return Me._sALESORDTableAdapter
            End Get
            Set
                Me._sALESORDTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property SETUPTBLTableAdapter() As SETUPTBLTableAdapter
            Get
                Return Me._sETUPTBLTableAdapter
            End Get
            Set
                Me._sETUPTBLTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property Sheet1TableAdapter() As Sheet1TableAdapter
            Get
                Return Me._sheet1TableAdapter
            End Get
            Set
                Me._sheet1TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property SO_ITEMSTableAdapter() As SO_ITEMSTableAdapter
            Get
                Return Me._sO_ITEMSTableAdapter
            End Get
            Set
                Me._sO_ITEMSTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property SUMMARYTBLTableAdapter() As SUMMARYTBLTableAdapter
            Get
                Return Me._sUMMARYTBLTableAdapter
            End Get
            Set
                Me._sUMMARYTBLTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TAXTableAdapter() As TAXTableAdapter
            Get
                Return Me._tAXTableAdapter
            End Get
            Set
                Me._tAXTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TAXCODESTableAdapter() As TAXCODESTableAdapter
            Get
                Return Me._tAXCODESTableAdapter
            End Get
            Set
                Me._tAXCODESTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TBLLISTTableAdapter() As TBLLISTTableAdapter
            Get
                Return Me._tBLLISTTableAdapter
            End Get
            Set
                Me._tBLLISTTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TIMECLOCKTableAdapter() As TIMECLOCKTableAdapter
            Get
                Return Me._tIMECLOCKTableAdapter
            End Get
            Set
                Me._tIMECLOCKTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TIMEPUNCHTableAdapter() As TIMEPUNCHTableAdapter
            Get
                Return Me._tIMEPUNCHTableAdapter
            End Get
            Set
                Me._tIMEPUNCHTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TIMESHEETTableAdapter() As TIMESHEETTableAdapter
            Get
                Return Me._tIMESHEETTableAdapter
            End Get
            Set
                Me._tIMESHEETTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property TRIBAL24TableAdapter() As TRIBAL24TableAdapter
            Get
                Return Me._tRIBAL24TableAdapter
            End Get
            Set
                Me._tRIBAL24TableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property UTPMTableAdapter() As UTPMTableAdapter
            Get
                Return Me._uTPMTableAdapter
            End Get
            Set
                Me._uTPMTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property VENDMASTTableAdapter() As VENDMASTTableAdapter
            Get
                Return Me._vENDMASTTableAdapter
            End Get
            Set
                Me._vENDMASTTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property VENDMEMOTableAdapter() As VENDMEMOTableAdapter
            Get
                Return Me._vENDMEMOTableAdapter
            End Get
            Set
                Me._vENDMEMOTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property VENDSTATEMENTTableAdapter() As VENDSTATEMENTTableAdapter
            Get
                Return Me._vENDSTATEMENTTableAdapter
            End Get
            Set
                Me._vENDSTATEMENTTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property VoucherDetailTableAdapter() As VoucherDetailTableAdapter
            Get
                Return Me._voucherDetailTableAdapter
            End Get
            Set
                Me._voucherDetailTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property VoucherMastTableAdapter() As VoucherMastTableAdapter
            Get
                Return Me._voucherMastTableAdapter
            End Get
            Set
                Me._voucherMastTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.EditorAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterManagerPropertyEditor, Microso"& _ 
            "ft.VSDesigner, Version=8.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"& _ 
            "", "System.Drawing.Design.UITypeEditor")>  _
        Public Property YRADJUSTTableAdapter() As YRADJUSTTableAdapter
            Get
                Return Me._yRADJUSTTableAdapter
            End Get
            Set
                Me._yRADJUSTTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                If (Not (Me._connection) Is Nothing) Then
                    Return Me._connection
                End If
                If ((Not (Me._aCCUMULATORTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._aCCUMULATORTableAdapter.Connection) Is Nothing)) Then
                    Return Me._aCCUMULATORTableAdapter.Connection
                End If
                If ((Not (Me._aGEINGTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._aGEINGTableAdapter.Connection) Is Nothing)) Then
                    Return Me._aGEINGTableAdapter.Connection
                End If
                If ((Not (Me._allPayablesTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._allPayablesTableAdapter.Connection) Is Nothing)) Then
                    Return Me._allPayablesTableAdapter.Connection
                End If
                If ((Not (Me._aPADJUSTTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._aPADJUSTTableAdapter.Connection) Is Nothing)) Then
                    Return Me._aPADJUSTTableAdapter.Connection
                End If
                If ((Not (Me._apAgingTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._apAgingTableAdapter.Connection) Is Nothing)) Then
                    Return Me._apAgingTableAdapter.Connection
                End If
                If ((Not (Me._apbalanceTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._apbalanceTableAdapter.Connection) Is Nothing)) Then
                    Return Me._apbalanceTableAdapter.Connection
                End If
                If ((Not (Me._apUpdateTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._apUpdateTableAdapter.Connection) Is Nothing)) Then
                    Return Me._apUpdateTableAdapter.Connection
                End If
                If ((Not (Me._aRSPLITTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._aRSPLITTableAdapter.Connection) Is Nothing)) Then
                    Return Me._aRSPLITTableAdapter.Connection
                End If
                If ((Not (Me._arUpdateTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._arUpdateTableAdapter.Connection) Is Nothing)) Then
                    Return Me._arUpdateTableAdapter.Connection
                End If
                If ((Not (Me._assetListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._assetListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._assetListTableAdapter.Connection
                End If
                If ((Not (Me._avgPblAgingTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._avgPblAgingTableAdapter.Connection) Is Nothing)) Then
                    Return Me._avgPblAgingTableAdapter.Connection
                End If
                If ((Not (Me._cASHJOURTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cASHJOURTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cASHJOURTableAdapter.Connection
                End If
                If ((Not (Me._chartOfAcctsTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._chartOfAcctsTableAdapter.Connection) Is Nothing)) Then
                    Return Me._chartOfAcctsTableAdapter.Connection
                End If
                If ((Not (Me._cHECKSTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cHECKSTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cHECKSTableAdapter.Connection
                End If
                If ((Not (Me._cOHjourTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cOHjourTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cOHjourTableAdapter.Connection
                End If
                If ((Not (Me._colorChartTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._colorChartTableAdapter.Connection) Is Nothing)) Then
                    Return Me._colorChartTableAdapter.Connection
                End If
                If ((Not (Me._cOMPUTERNAMESTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cOMPUTERNAMESTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cOMPUTERNAMESTableAdapter.Connection
                End If
                If ((Not (Me._cUSTMASTTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cUSTMASTTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cUSTMASTTableAdapter.Connection
                End If
                If ((Not (Me._cUSTSTATEMENTTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._cUSTSTATEMENTTableAdapter.Connection) Is Nothing)) Then
                    Return Me._cUSTSTATEMENTTableAdapter.Connection
                End If
                If ((Not (Me._dATETABLETableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._dATETABLETableAdapter.Connection) Is Nothing)) Then
                    Return Me._dATETABLETableAdapter.Connection
                End If
                If ((Not (Me._eMPLMASTTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eMPLMASTTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eMPLMASTTableAdapter.Connection
                End If
                If ((Not (Me._eOPTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._eOPTableAdapter.Connection) Is Nothing)) Then
                    Return Me._eOPTableAdapter.Connection
                End If
                If ((Not (Me._fICRPTTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._fICRPTTableAdapter.Connection) Is Nothing)) Then
                    Return Me._fICRPTTableAdapter.Connection
                End If
                If ((Not (Me._gENJORTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._gENJORTableAdapter.Connection) Is Nothing)) Then
                    Return Me._gENJORTableAdapter.Connection
                End If
                If ((Not (Me._gENLEDTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._gENLEDTableAdapter.Connection) Is Nothing)) Then
                    Return Me._gENLEDTableAdapter.Connection
                End If
                If ((Not (Me._gLACTRPTTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._gLACTRPTTableAdapter.Connection) Is Nothing)) Then
                    Return Me._gLACTRPTTableAdapter.Connection
                End If
                If ((Not (Me._gLDETAILTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._gLDETAILTableAdapter.Connection) Is Nothing)) Then
                    Return Me._gLDETAILTableAdapter.Connection
                End If
                If ((Not (Me._gLLISTTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._gLLISTTableAdapter.Connection) Is Nothing)) Then
                    Return Me._gLLISTTableAdapter.Connection
                End If
                If ((Not (Me._gLTESTTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._gLTESTTableAdapter.Connection) Is Nothing)) Then
                    Return Me._gLTESTTableAdapter.Connection
                End If
                If ((Not (Me._iTEMLISTTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._iTEMLISTTableAdapter.Connection) Is Nothing)) Then
                    Return Me._iTEMLISTTableAdapter.Connection
                End If
                If ((Not (Me._mailListTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._mailListTableAdapter.Connection) Is Nothing)) Then
                    Return Me._mailListTableAdapter.Connection
                End If
                If ((Not (Me._mULTIMAILTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._mULTIMAILTableAdapter.Connection) Is Nothing)) Then
                    Return Me._mULTIMAILTableAdapter.Connection
                End If
                If ((Not (Me._myErrorLogTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._myErrorLogTableAdapter.Connection) Is Nothing)) Then
                    Return Me._myErrorLogTableAdapter.Connection
                End If
                If ((Not (Me._nOTESPBLTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._nOTESPBLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._nOTESPBLTableAdapter.Connection
                End If
                If ((Not (Me._nUMTBLTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._nUMTBLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._nUMTBLTableAdapter.Connection
                End If
                If ((Not (Me._pARTSTRAFFICTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pARTSTRAFFICTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pARTSTRAFFICTableAdapter.Connection
                End If
                If ((Not (Me._pAYROLLJOURTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pAYROLLJOURTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pAYROLLJOURTableAdapter.Connection
                End If
                If ((Not (Me._pAYROLLLIABTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pAYROLLLIABTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pAYROLLLIABTableAdapter.Connection
                End If
                If ((Not (Me._pMTTYPETableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pMTTYPETableAdapter.Connection) Is Nothing)) Then
                    Return Me._pMTTYPETableAdapter.Connection
                End If
                If ((Not (Me._postCHECKRUNTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._postCHECKRUNTableAdapter.Connection) Is Nothing)) Then
                    Return Me._postCHECKRUNTableAdapter.Connection
                End If
                If ((Not (Me._postDEPOSITTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._postDEPOSITTableAdapter.Connection) Is Nothing)) Then
                    Return Me._postDEPOSITTableAdapter.Connection
                End If
                If ((Not (Me._postGENJORTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._postGENJORTableAdapter.Connection) Is Nothing)) Then
                    Return Me._postGENJORTableAdapter.Connection
                End If
                If ((Not (Me._postPAYABLESTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._postPAYABLESTableAdapter.Connection) Is Nothing)) Then
                    Return Me._postPAYABLESTableAdapter.Connection
                End If
                If ((Not (Me._postPAYROLLTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._postPAYROLLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._postPAYROLLTableAdapter.Connection
                End If
                If ((Not (Me._postROATableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._postROATableAdapter.Connection) Is Nothing)) Then
                    Return Me._postROATableAdapter.Connection
                End If
                If ((Not (Me._postSALESTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._postSALESTableAdapter.Connection) Is Nothing)) Then
                    Return Me._postSALESTableAdapter.Connection
                End If
                If ((Not (Me._pURCHASEJOURTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._pURCHASEJOURTableAdapter.Connection) Is Nothing)) Then
                    Return Me._pURCHASEJOURTableAdapter.Connection
                End If
                If ((Not (Me._rECONCILETableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._rECONCILETableAdapter.Connection) Is Nothing)) Then
                    Return Me._rECONCILETableAdapter.Connection
                End If
                If ((Not (Me._rECONCILENOTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._rECONCILENOTableAdapter.Connection) Is Nothing)) Then
                    Return Me._rECONCILENOTableAdapter.Connection
                End If
                If ((Not (Me._rECVCTRLTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._rECVCTRLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._rECVCTRLTableAdapter.Connection
                End If
                If ((Not (Me._rEMINDERTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._rEMINDERTableAdapter.Connection) Is Nothing)) Then
                    Return Me._rEMINDERTableAdapter.Connection
                End If
                If ((Not (Me._salesHistoryTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._salesHistoryTableAdapter.Connection) Is Nothing)) Then
                    Return Me._salesHistoryTableAdapter.Connection
                End If
                If ((Not (Me._sALESJOURTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sALESJOURTableAdapter.Connection) Is Nothing)) Then
                    Return Me._sALESJOURTableAdapter.Connection
                End If
                If ((Not (Me._sALESORDTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sALESORDTableAdapter.Connection) Is Nothing)) Then
                    Return Me._sALESORDTableAdapter.Connection
                End If
                If ((Not (Me._sETUPTBLTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sETUPTBLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._sETUPTBLTableAdapter.Connection
                End If
                If ((Not (Me._sheet1TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sheet1TableAdapter.Connection) Is Nothing)) Then
                    Return Me._sheet1TableAdapter.Connection
                End If
                If ((Not (Me._sO_ITEMSTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sO_ITEMSTableAdapter.Connection) Is Nothing)) Then
                    Return Me._sO_ITEMSTableAdapter.Connection
                End If
                If ((Not (Me._sUMMARYTBLTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._sUMMARYTBLTableAdapter.Connection) Is Nothing)) Then
                    Return Me._sUMMARYTBLTableAdapter.Connection
                End If
                If ((Not (Me._tAXTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tAXTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tAXTableAdapter.Connection
                End If
                If ((Not (Me._tAXCODESTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tAXCODESTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tAXCODESTableAdapter.Connection
                End If
                If ((Not (Me._tBLLISTTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tBLLISTTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tBLLISTTableAdapter.Connection
                End If
                If ((Not (Me._tIMECLOCKTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tIMECLOCKTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tIMECLOCKTableAdapter.Connection
                End If
                If ((Not (Me._tIMEPUNCHTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tIMEPUNCHTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tIMEPUNCHTableAdapter.Connection
                End If
                If ((Not (Me._tIMESHEETTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tIMESHEETTableAdapter.Connection) Is Nothing)) Then
                    Return Me._tIMESHEETTableAdapter.Connection
                End If
                If ((Not (Me._tRIBAL24TableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._tRIBAL24TableAdapter.Connection) Is Nothing)) Then
                    Return Me._tRIBAL24TableAdapter.Connection
                End If
                If ((Not (Me._uTPMTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._uTPMTableAdapter.Connection) Is Nothing)) Then
                    Return Me._uTPMTableAdapter.Connection
                End If
                If ((Not (Me._vENDMASTTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._vENDMASTTableAdapter.Connection) Is Nothing)) Then
                    Return Me._vENDMASTTableAdapter.Connection
                End If
                If ((Not (Me._vENDMEMOTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._vENDMEMOTableAdapter.Connection) Is Nothing)) Then
                    Return Me._vENDMEMOTableAdapter.Connection
                End If
                If ((Not (Me._vENDSTATEMENTTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._vENDSTATEMENTTableAdapter.Connection) Is Nothing)) Then
                    Return Me._vENDSTATEMENTTableAdapter.Connection
                End If
                If ((Not (Me._voucherDetailTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._voucherDetailTableAdapter.Connection) Is Nothing)) Then
                    Return Me._voucherDetailTableAdapter.Connection
                End If
                If ((Not (Me._voucherMastTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._voucherMastTableAdapter.Connection) Is Nothing)) Then
                    Return Me._voucherMastTableAdapter.Connection
                End If
                If ((Not (Me._yRADJUSTTableAdapter) Is Nothing)  _
                            AndAlso (Not (Me._yRADJUSTTableAdapter.Connection) Is Nothing)) Then
                    Return Me._yRADJUSTTableAdapter.Connection
                End If
                Return Nothing
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
    End Class
    
End Namespace
