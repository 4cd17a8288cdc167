Option Strict Off
Option Explicit On

Partial Public Class NewMelsaDexDBDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VENDMASTRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PriZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDMAST.PriZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriZip' in table 'VENDMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDMAST.PriZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RmtName() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDMAST.RmtNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RmtName' in table 'VENDMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDMAST.RmtNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RmtAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDMAST.RmtAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RmtAddress' in table 'VENDMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDMAST.RmtAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RmtAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDMAST.RmtAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RmtAddress2' in table 'VENDMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDMAST.RmtAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RmtCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDMAST.RmtCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RmtCity' in table 'VENDMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDMAST.RmtCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RmtState() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDMAST.RmtStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RmtState' in table 'VENDMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDMAST.RmtStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RmtZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDMAST.RmtZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RmtZip' in table 'VENDMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDMAST.RmtZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FaxNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDMAST.FaxNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FaxNum' in table 'VENDMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDMAST.FaxNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmailAdr() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDMAST.EmailAdrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmailAdr' in table 'VENDMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDMAST.EmailAdrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contact1() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDMAST.Contact1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contact1' in table 'VENDMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDMAST.Contact1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Title1() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDMAST.Title1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Title1' in table 'VENDMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDMAST.Title1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ph1() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDMAST.Ph1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Ph1' in table 'VENDMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDMAST.Ph1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VendTerms() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDMAST.VendTermsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendTerms' in table 'VENDMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDMAST.VendTermsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ApBal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVENDMAST.ApBalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ApBal' in table 'VENDMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDMAST.ApBalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IsCorp() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVENDMAST.IsCorpColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IsCorp' in table 'VENDMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDMAST.IsCorpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MultipleColor() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVENDMAST.MultipleColorColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MultipleColor' in table 'VENDMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDMAST.MultipleColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PartsOnly() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVENDMAST.PartsOnlyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PartsOnly' in table 'VENDMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDMAST.PartsOnlyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LegalMedicalRents() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableVENDMAST.LegalMedicalRentsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LegalMedicalRents' in table 'VENDMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDMAST.LegalMedicalRentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvCutOff() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDMAST.InvCutOffColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvCutOff' in table 'VENDMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDMAST.InvCutOffColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LiabAcct() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDMAST.LiabAcctColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LiabAcct' in table 'VENDMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDMAST.LiabAcctColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DefltExpAct() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDMAST.DefltExpActColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DefltExpAct' in table 'VENDMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDMAST.DefltExpActColumn) = value
            End Set
        End Property
        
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
        Public Function IsVendTypeNull() As Boolean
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
    Partial Public Class VENDSTATEMENTRow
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
        
    End Class
    
End Class
