Option Strict Off
Option Explicit On

Partial Public Class NewMelsaDexDBDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CUSTMASTRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ArBal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCUSTMAST.ArBalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ArBal' in table 'CUSTMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTMAST.ArBalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FAX() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTMAST.FAXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FAX' in table 'CUSTMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTMAST.FAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TypeCust() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTMAST.TypeCustColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeCust' in table 'CUSTMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTMAST.TypeCustColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTMAST.PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone' in table 'CUSTMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTMAST.PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmailInvoice() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCUSTMAST.EmailInvoiceColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmailInvoice' in table 'CUSTMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTMAST.EmailInvoiceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmailStatement() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCUSTMAST.EmailStatementColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmailStatement' in table 'CUSTMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTMAST.EmailStatementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emailInvoiceadr() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTMAST.emailInvoiceadrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emailInvoiceadr' in table 'CUSTMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTMAST.emailInvoiceadrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emailstatementadr() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTMAST.emailstatementadrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emailstatementadr' in table 'CUSTMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTMAST.emailstatementadrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property emailotheradr() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTMAST.emailotheradrColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'emailotheradr' in table 'CUSTMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTMAST.emailotheradrColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property labordisc() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCUSTMAST.labordiscColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'labordisc' in table 'CUSTMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTMAST.labordiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property partsdisc() As Single
            Get
                Try 
                    Return CType(Me(Me.tableCUSTMAST.partsdiscColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'partsdisc' in table 'CUSTMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTMAST.partsdiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property taxcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTMAST.taxcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'taxcode' in table 'CUSTMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTMAST.taxcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property custmemo() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTMAST.custmemoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'custmemo' in table 'CUSTMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTMAST.custmemoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustNumNull() As Boolean
            Return Me.IsNull(Me.tableCUSTMAST.CustNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustNumNull()
            Me(Me.tableCUSTMAST.CustNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusinessNull() As Boolean
            Return Me.IsNull(Me.tableCUSTMAST.BusinessColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusinessNull()
            Me(Me.tableCUSTMAST.BusinessColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillNameNull() As Boolean
            Return Me.IsNull(Me.tableCUSTMAST.BillNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillNameNull()
            Me(Me.tableCUSTMAST.BillNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillAddressNull() As Boolean
            Return Me.IsNull(Me.tableCUSTMAST.BillAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillAddressNull()
            Me(Me.tableCUSTMAST.BillAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillCityNull() As Boolean
            Return Me.IsNull(Me.tableCUSTMAST.BillCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillCityNull()
            Me(Me.tableCUSTMAST.BillCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillStateNull() As Boolean
            Return Me.IsNull(Me.tableCUSTMAST.BillStateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillStateNull()
            Me(Me.tableCUSTMAST.BillStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBillZipNull() As Boolean
            Return Me.IsNull(Me.tableCUSTMAST.BillZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBillZipNull()
            Me(Me.tableCUSTMAST.BillZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShipNameNull() As Boolean
            Return Me.IsNull(Me.tableCUSTMAST.ShipNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShipNameNull()
            Me(Me.tableCUSTMAST.ShipNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBusinessNameNull() As Boolean
            Return Me.IsNull(Me.tableCUSTMAST.BusinessNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBusinessNameNull()
            Me(Me.tableCUSTMAST.BusinessNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirstNameNull() As Boolean
            Return Me.IsNull(Me.tableCUSTMAST.FirstNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirstNameNull()
            Me(Me.tableCUSTMAST.FirstNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastNameNull() As Boolean
            Return Me.IsNull(Me.tableCUSTMAST.LastNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastNameNull()
            Me(Me.tableCUSTMAST.LastNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShipAddressNull() As Boolean
            Return Me.IsNull(Me.tableCUSTMAST.ShipAddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShipAddressNull()
            Me(Me.tableCUSTMAST.ShipAddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShipCityNull() As Boolean
            Return Me.IsNull(Me.tableCUSTMAST.ShipCityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShipCityNull()
            Me(Me.tableCUSTMAST.ShipCityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShipStateNull() As Boolean
            Return Me.IsNull(Me.tableCUSTMAST.ShipStateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShipStateNull()
            Me(Me.tableCUSTMAST.ShipStateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShipZipNull() As Boolean
            Return Me.IsNull(Me.tableCUSTMAST.ShipZipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShipZipNull()
            Me(Me.tableCUSTMAST.ShipZipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaymentTermsNull() As Boolean
            Return Me.IsNull(Me.tableCUSTMAST.PaymentTermsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaymentTermsNull()
            Me(Me.tableCUSTMAST.PaymentTermsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactNull() As Boolean
            Return Me.IsNull(Me.tableCUSTMAST.ContactColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactNull()
            Me(Me.tableCUSTMAST.ContactColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArBalNull() As Boolean
            Return Me.IsNull(Me.tableCUSTMAST.ArBalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArBalNull()
            Me(Me.tableCUSTMAST.ArBalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFAXNull() As Boolean
            Return Me.IsNull(Me.tableCUSTMAST.FAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFAXNull()
            Me(Me.tableCUSTMAST.FAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeCustNull() As Boolean
            Return Me.IsNull(Me.tableCUSTMAST.TypeCustColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeCustNull()
            Me(Me.tableCUSTMAST.TypeCustColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhoneNull() As Boolean
            Return Me.IsNull(Me.tableCUSTMAST.PhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhoneNull()
            Me(Me.tableCUSTMAST.PhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailInvoiceNull() As Boolean
            Return Me.IsNull(Me.tableCUSTMAST.EmailInvoiceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailInvoiceNull()
            Me(Me.tableCUSTMAST.EmailInvoiceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmailStatementNull() As Boolean
            Return Me.IsNull(Me.tableCUSTMAST.EmailStatementColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmailStatementNull()
            Me(Me.tableCUSTMAST.EmailStatementColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemailInvoiceadrNull() As Boolean
            Return Me.IsNull(Me.tableCUSTMAST.emailInvoiceadrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemailInvoiceadrNull()
            Me(Me.tableCUSTMAST.emailInvoiceadrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemailstatementadrNull() As Boolean
            Return Me.IsNull(Me.tableCUSTMAST.emailstatementadrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemailstatementadrNull()
            Me(Me.tableCUSTMAST.emailstatementadrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsemailotheradrNull() As Boolean
            Return Me.IsNull(Me.tableCUSTMAST.emailotheradrColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetemailotheradrNull()
            Me(Me.tableCUSTMAST.emailotheradrColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslabordiscNull() As Boolean
            Return Me.IsNull(Me.tableCUSTMAST.labordiscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlabordiscNull()
            Me(Me.tableCUSTMAST.labordiscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspartsdiscNull() As Boolean
            Return Me.IsNull(Me.tableCUSTMAST.partsdiscColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpartsdiscNull()
            Me(Me.tableCUSTMAST.partsdiscColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstaxcodeNull() As Boolean
            Return Me.IsNull(Me.tableCUSTMAST.taxcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettaxcodeNull()
            Me(Me.tableCUSTMAST.taxcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscustmemoNull() As Boolean
            Return Me.IsNull(Me.tableCUSTMAST.custmemoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcustmemoNull()
            Me(Me.tableCUSTMAST.custmemoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CUSTSTATEMENTRow
        Inherits Global.System.Data.DataRow
        
        Private tableCUSTSTATEMENT As CUSTSTATEMENTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCUSTSTATEMENT = CType(Me.Table,CUSTSTATEMENTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JorNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTSTATEMENT.JorNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JorNum' in table 'CUSTSTATEMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTSTATEMENT.JorNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTSTATEMENT.CustNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustNum' in table 'CUSTSTATEMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTSTATEMENT.CustNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Transnum() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTSTATEMENT.TransnumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Transnum' in table 'CUSTSTATEMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTSTATEMENT.TransnumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTSTATEMENT.CustNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustName' in table 'CUSTSTATEMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTSTATEMENT.CustNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransType() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTSTATEMENT.TransTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransType' in table 'CUSTSTATEMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTSTATEMENT.TransTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCUSTSTATEMENT.TransDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransDate' in table 'CUSTSTATEMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTSTATEMENT.TransDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActVal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCUSTSTATEMENT.ActValColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActVal' in table 'CUSTSTATEMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTSTATEMENT.ActValColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Debit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCUSTSTATEMENT.DebitColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Debit' in table 'CUSTSTATEMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTSTATEMENT.DebitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Credit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCUSTSTATEMENT.CreditColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Credit' in table 'CUSTSTATEMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTSTATEMENT.CreditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Link() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTSTATEMENT.LinkColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Link' in table 'CUSTSTATEMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTSTATEMENT.LinkColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayMeth() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTSTATEMENT.PayMethColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayMeth' in table 'CUSTSTATEMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTSTATEMENT.PayMethColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaidInFull() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCUSTSTATEMENT.PaidInFullColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaidInFull' in table 'CUSTSTATEMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTSTATEMENT.PaidInFullColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
