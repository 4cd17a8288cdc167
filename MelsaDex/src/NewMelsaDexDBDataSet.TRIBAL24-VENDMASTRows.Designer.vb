Option Strict Off
Option Explicit On

Partial Public Class NewMelsaDexDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TRIBAL24Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalSheetNull()
            Me(Me.tableTRIBAL24.BalSheetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObsoleteNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.ObsoleteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObsoleteNull()
            Me(Me.tableTRIBAL24.ObsoleteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostTypeNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.PostTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostTypeNull()
            Me(Me.tableTRIBAL24.PostTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActCat1Null() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.ActCat1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActCat1Null()
            Me(Me.tableTRIBAL24.ActCat1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActCat2Null() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.ActCat2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActCat2Null()
            Me(Me.tableTRIBAL24.ActCat2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalFwdNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.BalFwdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalFwdNull()
            Me(Me.tableTRIBAL24.BalFwdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJANNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.JANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJANNull()
            Me(Me.tableTRIBAL24.JANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFEBNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.FEBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFEBNull()
            Me(Me.tableTRIBAL24.FEBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMARNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.MARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMARNull()
            Me(Me.tableTRIBAL24.MARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAPRNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.APRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAPRNull()
            Me(Me.tableTRIBAL24.APRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMAYNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.MAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMAYNull()
            Me(Me.tableTRIBAL24.MAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJUNNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.JUNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJUNNull()
            Me(Me.tableTRIBAL24.JUNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJULNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.JULColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJULNull()
            Me(Me.tableTRIBAL24.JULColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAUGNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.AUGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAUGNull()
            Me(Me.tableTRIBAL24.AUGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEPNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.SEPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEPNull()
            Me(Me.tableTRIBAL24.SEPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOCTNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.OCTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOCTNull()
            Me(Me.tableTRIBAL24.OCTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOVNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.NOVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOVNull()
            Me(Me.tableTRIBAL24.NOVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDECNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.DECColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDECNull()
            Me(Me.tableTRIBAL24.DECColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCcOffSetsNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.CcOffSetsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCcOffSetsNull()
            Me(Me.tableTRIBAL24.CcOffSetsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdjNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.AdjColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdjNull()
            Me(Me.tableTRIBAL24.AdjColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClsNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.ClsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClsNull()
            Me(Me.tableTRIBAL24.ClsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYTDNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.YTDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYTDNull()
            Me(Me.tableTRIBAL24.YTDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRPTNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.RPTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRPTNull()
            Me(Me.tableTRIBAL24.RPTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class UTPMRow
        Inherits Global.System.Data.DataRow
        
        Private tableUTPM As UTPMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableUTPM = CType(Me.Table,UTPMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastTry() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUTPM.LastTryColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastTry' in table 'UTPM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUTPM.LastTryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Trys() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUTPM.TrysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Trys' in table 'UTPM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUTPM.TrysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastTryNull() As Boolean
            Return Me.IsNull(Me.tableUTPM.LastTryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastTryNull()
            Me(Me.tableUTPM.LastTryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTrysNull() As Boolean
            Return Me.IsNull(Me.tableUTPM.TrysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTrysNull()
            Me(Me.tableUTPM.TrysColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class VENDMASTRow
        Inherits Global.System.Data.DataRow
        
        Private tableVENDMAST As VENDMASTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVENDMAST = CType(Me.Table,VENDMASTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VendNum() As String
            Get
                Return CType(Me(Me.tableVENDMAST.VendNumColumn),String)
            End Get
            Set
                Me(Me.tableVENDMAST.VendNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VendName() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDMAST.VendNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendName' in table 'VENDMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDMAST.VendNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VendType() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDMAST.VendTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendType' in table 'VENDMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDMAST.VendTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PriAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDMAST.PriAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriAddress' in table 'VENDMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDMAST.PriAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PriAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDMAST.PriAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriAddress2' in table 'VENDMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDMAST.PriAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PriCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDMAST.PriCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriCity' in table 'VENDMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDMAST.PriCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PriState() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDMAST.PriStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriState' in table 'VENDMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDMAST.PriStateColumn) = value
            End Set
        End Property
        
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
        
    End Class
    
End Class
