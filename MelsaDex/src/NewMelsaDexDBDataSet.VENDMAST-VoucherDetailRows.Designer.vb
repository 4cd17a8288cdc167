Partial Public Class NewMelsaDexDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VENDMASTRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VendMemo() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDMAST.VendMemoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendMemo' in table 'VENDMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDMAST.VendMemoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendNameNull() As Boolean
            Return Me.IsNull(Me.tableVENDMAST.VendNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendNameNull()
            Me(Me.tableVENDMAST.VendNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendTypeNull() As  Boolean
            Return Me.IsNull(Me.tableVENDMAST.VendTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendTypeNull()
            Me(Me.tableVENDMAST.VendTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPriAddressNull() As Boolean
            Return Me.IsNull(Me.tableVENDMAST.PriAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPriAddressNull()
            Me(Me.tableVENDMAST.PriAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPriAddress2Null() As Boolean
            Return Me.IsNull(Me.tableVENDMAST.PriAddress2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPriAddress2Null()
            Me(Me.tableVENDMAST.PriAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPriCityNull() As Boolean
            Return Me.IsNull(Me.tableVENDMAST.PriCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPriCityNull()
            Me(Me.tableVENDMAST.PriCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPriStateNull() As Boolean
            Return Me.IsNull(Me.tableVENDMAST.PriStateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPriStateNull()
            Me(Me.tableVENDMAST.PriStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPriZipNull() As Boolean
            Return Me.IsNull(Me.tableVENDMAST.PriZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPriZipNull()
            Me(Me.tableVENDMAST.PriZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRmtNameNull() As Boolean
            Return Me.IsNull(Me.tableVENDMAST.RmtNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRmtNameNull()
            Me(Me.tableVENDMAST.RmtNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRmtAddressNull() As Boolean
            Return Me.IsNull(Me.tableVENDMAST.RmtAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRmtAddressNull()
            Me(Me.tableVENDMAST.RmtAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRmtAddress2Null() As Boolean
            Return Me.IsNull(Me.tableVENDMAST.RmtAddress2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRmtAddress2Null()
            Me(Me.tableVENDMAST.RmtAddress2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRmtCityNull() As Boolean
            Return Me.IsNull(Me.tableVENDMAST.RmtCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRmtCityNull()
            Me(Me.tableVENDMAST.RmtCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRmtStateNull() As Boolean
            Return Me.IsNull(Me.tableVENDMAST.RmtStateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRmtStateNull()
            Me(Me.tableVENDMAST.RmtStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRmtZipNull() As Boolean
            Return Me.IsNull(Me.tableVENDMAST.RmtZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRmtZipNull()
            Me(Me.tableVENDMAST.RmtZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFaxNumNull() As Boolean
            Return Me.IsNull(Me.tableVENDMAST.FaxNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFaxNumNull()
            Me(Me.tableVENDMAST.FaxNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailAdrNull() As Boolean
            Return Me.IsNull(Me.tableVENDMAST.EmailAdrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailAdrNull()
            Me(Me.tableVENDMAST.EmailAdrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContact1Null() As Boolean
            Return Me.IsNull(Me.tableVENDMAST.Contact1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContact1Null()
            Me(Me.tableVENDMAST.Contact1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTitle1Null() As Boolean
            Return Me.IsNull(Me.tableVENDMAST.Title1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTitle1Null()
            Me(Me.tableVENDMAST.Title1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPh1Null() As Boolean
            Return Me.IsNull(Me.tableVENDMAST.Ph1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPh1Null()
            Me(Me.tableVENDMAST.Ph1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendTermsNull() As Boolean
            Return Me.IsNull(Me.tableVENDMAST.VendTermsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendTermsNull()
            Me(Me.tableVENDMAST.VendTermsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsApBalNull() As Boolean
            Return Me.IsNull(Me.tableVENDMAST.ApBalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetApBalNull()
            Me(Me.tableVENDMAST.ApBalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIsCorpNull() As Boolean
            Return Me.IsNull(Me.tableVENDMAST.IsCorpColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIsCorpNull()
            Me(Me.tableVENDMAST.IsCorpColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMultipleColorNull() As Boolean
            Return Me.IsNull(Me.tableVENDMAST.MultipleColorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMultipleColorNull()
            Me(Me.tableVENDMAST.MultipleColorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPartsOnlyNull() As Boolean
            Return Me.IsNull(Me.tableVENDMAST.PartsOnlyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPartsOnlyNull()
            Me(Me.tableVENDMAST.PartsOnlyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLegalMedicalRentsNull() As Boolean
            Return Me.IsNull(Me.tableVENDMAST.LegalMedicalRentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLegalMedicalRentsNull()
            Me(Me.tableVENDMAST.LegalMedicalRentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvCutOffNull() As Boolean
            Return Me.IsNull(Me.tableVENDMAST.InvCutOffColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvCutOffNull()
            Me(Me.tableVENDMAST.InvCutOffColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLiabAcctNull() As Boolean
            Return Me.IsNull(Me.tableVENDMAST.LiabAcctColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLiabAcctNull()
            Me(Me.tableVENDMAST.LiabAcctColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDefltExpActNull() As Boolean
            Return Me.IsNull(Me.tableVENDMAST.DefltExpActColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDefltExpActNull()
            Me(Me.tableVENDMAST.DefltExpActColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendMemoNull() As Boolean
            Return Me.IsNull(Me.tableVENDMAST.VendMemoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendMemoNull()
            Me(Me.tableVENDMAST.VendMemoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VENDMEMORow
        Inherits Global.System.Data.DataRow
        
        Private tableVENDMEMO As VENDMEMODataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVENDMEMO = CType(Me.Table,VENDMEMODataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VendNum() As String
            Get
                Return CType(Me(Me.tableVENDMEMO.VendNumColumn),String)
            End Get
            Set
                Me(Me.tableVENDMEMO.VendNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VendMemo() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDMEMO.VendMemoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendMemo' in table 'VENDMEMO' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDMEMO.VendMemoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendMemoNull() As Boolean
            Return Me.IsNull(Me.tableVENDMEMO.VendMemoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendMemoNull()
            Me(Me.tableVENDMEMO.VendMemoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class VENDSTATEMENTRow
        Inherits Global.System.Data.DataRow
        
        Private tableVENDSTATEMENT As VENDSTATEMENTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVENDSTATEMENT = CType(Me.Table,VENDSTATEMENTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JorNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDSTATEMENT.JorNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JorNum' in table 'VENDSTATEMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDSTATEMENT.JorNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VENDNUM() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDSTATEMENT.VENDNUMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VENDNUM' in table 'VENDSTATEMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDSTATEMENT.VENDNUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VENDNAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDSTATEMENT.VENDNAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VENDNAME' in table 'VENDSTATEMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDSTATEMENT.VENDNAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRANSTYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDSTATEMENT.TRANSTYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TRANSTYPE' in table 'VENDSTATEMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDSTATEMENT.TRANSTYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRANSDATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVENDSTATEMENT.TRANSDATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TRANSDATE' in table 'VENDSTATEMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDSTATEMENT.TRANSDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DUEDATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDSTATEMENT.DUEDATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DUEDATE' in table 'VENDSTATEMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDSTATEMENT.DUEDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REFNUM() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDSTATEMENT.REFNUMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REFNUM' in table 'VENDSTATEMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDSTATEMENT.REFNUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PAYCODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDSTATEMENT.PAYCODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PAYCODE' in table 'VENDSTATEMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDSTATEMENT.PAYCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEBIT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVENDSTATEMENT.DEBITColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEBIT' in table 'VENDSTATEMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDSTATEMENT.DEBITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CREDIT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVENDSTATEMENT.CREDITColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT' in table 'VENDSTATEMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDSTATEMENT.CREDITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BALANCE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableVENDSTATEMENT.BALANCEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BALANCE' in table 'VENDSTATEMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDSTATEMENT.BALANCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TBLREF() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDSTATEMENT.TBLREFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TBLREF' in table 'VENDSTATEMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDSTATEMENT.TBLREFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDSTATEMENT.PayRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayRef' in table 'VENDSTATEMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDSTATEMENT.PayRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJorNumNull() As Boolean
            Return Me.IsNull(Me.tableVENDSTATEMENT.JorNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJorNumNull()
            Me(Me.tableVENDSTATEMENT.JorNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVENDNUMNull() As Boolean
            Return Me.IsNull(Me.tableVENDSTATEMENT.VENDNUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVENDNUMNull()
            Me(Me.tableVENDSTATEMENT.VENDNUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVENDNAMENull() As Boolean
            Return Me.IsNull(Me.tableVENDSTATEMENT.VENDNAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVENDNAMENull()
            Me(Me.tableVENDSTATEMENT.VENDNAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTRANSTYPENull() As Boolean
            Return Me.IsNull(Me.tableVENDSTATEMENT.TRANSTYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTRANSTYPENull()
            Me(Me.tableVENDSTATEMENT.TRANSTYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTRANSDATENull() As Boolean
            Return Me.IsNull(Me.tableVENDSTATEMENT.TRANSDATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTRANSDATENull()
            Me(Me.tableVENDSTATEMENT.TRANSDATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDUEDATENull() As Boolean
            Return Me.IsNull(Me.tableVENDSTATEMENT.DUEDATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDUEDATENull()
            Me(Me.tableVENDSTATEMENT.DUEDATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREFNUMNull() As Boolean
            Return Me.IsNull(Me.tableVENDSTATEMENT.REFNUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREFNUMNull()
            Me(Me.tableVENDSTATEMENT.REFNUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPAYCODENull() As Boolean
            Return Me.IsNull(Me.tableVENDSTATEMENT.PAYCODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPAYCODENull()
            Me(Me.tableVENDSTATEMENT.PAYCODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEBITNull() As Boolean
            Return Me.IsNull(Me.tableVENDSTATEMENT.DEBITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEBITNull()
            Me(Me.tableVENDSTATEMENT.DEBITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCREDITNull() As Boolean
            Return Me.IsNull(Me.tableVENDSTATEMENT.CREDITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCREDITNull()
            Me(Me.tableVENDSTATEMENT.CREDITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBALANCENull() As Boolean
            Return Me.IsNull(Me.tableVENDSTATEMENT.BALANCEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBALANCENull()
            Me(Me.tableVENDSTATEMENT.BALANCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTBLREFNull() As Boolean
            Return Me.IsNull(Me.tableVENDSTATEMENT.TBLREFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTBLREFNull()
            Me(Me.tableVENDSTATEMENT.TBLREFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayRefNull() As Boolean
            Return Me.IsNull(Me.tableVENDSTATEMENT.PayRefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayRefNull()
            Me(Me.tableVENDSTATEMENT.PayRefColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class VoucherDetailRow
        Inherits Global.System.Data.DataRow
        
        Private tableVoucherDetail As VoucherDetailDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVoucherDetail = CType(Me.Table,VoucherDetailDataTable)
        End Sub
        
    End Class
    
End Class
