Option Strict Off
Option Explicit On

Partial Public Class NewMelsaDexDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VoucherDetailRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VchrNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherDetail.VchrNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VchrNum' in table 'VoucherDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherDetail.VchrNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JorNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherDetail.JorNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JorNum' in table 'VoucherDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherDetail.JorNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayJor() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherDetail.PayJorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayJor' in table 'VoucherDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherDetail.PayJorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VendNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherDetail.VendNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendNum' in table 'VoucherDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherDetail.VendNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherDetail.IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'VoucherDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherDetail.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VendName() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherDetail.VendNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendName' in table 'VoucherDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherDetail.VendNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVoucherDetail.TransDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransDate' in table 'VoucherDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherDetail.TransDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherDetail.TransNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransNum' in table 'VoucherDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherDetail.TransNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PoNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherDetail.PoNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PoNum' in table 'VoucherDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherDetail.PoNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActVal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVoucherDetail.ActValColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActVal' in table 'VoucherDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherDetail.ActValColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VendTerms() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherDetail.VendTermsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendTerms' in table 'VoucherDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherDetail.VendTermsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiscTerms() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherDetail.DiscTermsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscTerms' in table 'VoucherDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherDetail.DiscTermsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DueDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVoucherDetail.DueDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DueDate' in table 'VoucherDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherDetail.DueDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DiscDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVoucherDetail.DiscDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DiscDate' in table 'VoucherDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherDetail.DiscDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVoucherDetail.DiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Discount' in table 'VoucherDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherDetail.DiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NetPmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVoucherDetail.NetPmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetPmt' in table 'VoucherDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherDetail.NetPmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherDetail.PayRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayRef' in table 'VoucherDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherDetail.PayRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostStat() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherDetail.PostStatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostStat' in table 'VoucherDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherDetail.PostStatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherDetail.PayCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayCode' in table 'VoucherDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherDetail.PayCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GLACCT() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherDetail.GLACCTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GLACCT' in table 'VoucherDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherDetail.GLACCTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Balance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVoucherDetail.BalanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Balance' in table 'VoucherDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherDetail.BalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableVoucherDetail.PostDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostDate' in table 'VoucherDetail' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherDetail.PostDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVchrNumNull() As Boolean
            Return Me.IsNull(Me.tableVoucherDetail.VchrNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVchrNumNull()
            Me(Me.tableVoucherDetail.VchrNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJorNumNull() As Boolean
            Return Me.IsNull(Me.tableVoucherDetail.JorNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJorNumNull()
            Me(Me.tableVoucherDetail.JorNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayJorNull() As Boolean
            Return Me.IsNull(Me.tableVoucherDetail.PayJorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayJorNull()
            Me(Me.tableVoucherDetail.PayJorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendNumNull() As Boolean
            Return Me.IsNull(Me.tableVoucherDetail.VendNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendNumNull()
            Me(Me.tableVoucherDetail.VendNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableVoucherDetail.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tableVoucherDetail.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendNameNull() As Boolean
            Return Me.IsNull(Me.tableVoucherDetail.VendNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendNameNull()
            Me(Me.tableVoucherDetail.VendNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransDateNull() As Boolean
            Return Me.IsNull(Me.tableVoucherDetail.TransDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransDateNull()
            Me(Me.tableVoucherDetail.TransDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransNumNull() As Boolean
            Return Me.IsNull(Me.tableVoucherDetail.TransNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransNumNull()
            Me(Me.tableVoucherDetail.TransNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPoNumNull() As Boolean
            Return Me.IsNull(Me.tableVoucherDetail.PoNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPoNumNull()
            Me(Me.tableVoucherDetail.PoNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActValNull() As Boolean
            Return Me.IsNull(Me.tableVoucherDetail.ActValColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActValNull()
            Me(Me.tableVoucherDetail.ActValColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendTermsNull() As Boolean
            Return Me.IsNull(Me.tableVoucherDetail.VendTermsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendTermsNull()
            Me(Me.tableVoucherDetail.VendTermsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiscTermsNull() As Boolean
            Return Me.IsNull(Me.tableVoucherDetail.DiscTermsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiscTermsNull()
            Me(Me.tableVoucherDetail.DiscTermsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDueDateNull() As Boolean
            Return Me.IsNull(Me.tableVoucherDetail.DueDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDueDateNull()
            Me(Me.tableVoucherDetail.DueDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiscDateNull() As Boolean
            Return Me.IsNull(Me.tableVoucherDetail.DiscDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiscDateNull()
            Me(Me.tableVoucherDetail.DiscDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiscountNull() As Boolean
            Return Me.IsNull(Me.tableVoucherDetail.DiscountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiscountNull()
            Me(Me.tableVoucherDetail.DiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNetPmtNull() As Boolean
            Return Me.IsNull(Me.tableVoucherDetail.NetPmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNetPmtNull()
            Me(Me.tableVoucherDetail.NetPmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayRefNull() As Boolean
            Return Me.IsNull(Me.tableVoucherDetail.PayRefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayRefNull()
            Me(Me.tableVoucherDetail.PayRefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostStatNull() As Boolean
            Return Me.IsNull(Me.tableVoucherDetail.PostStatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostStatNull()
            Me(Me.tableVoucherDetail.PostStatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayCodeNull() As Boolean
            Return Me.IsNull(Me.tableVoucherDetail.PayCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayCodeNull()
            Me(Me.tableVoucherDetail.PayCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGLACCTNull() As Boolean
            Return Me.IsNull(Me.tableVoucherDetail.GLACCTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGLACCTNull()
            Me(Me.tableVoucherDetail.GLACCTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalanceNull() As Boolean
            Return Me.IsNull(Me.tableVoucherDetail.BalanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalanceNull()
            Me(Me.tableVoucherDetail.BalanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostDateNull() As Boolean
            Return Me.IsNull(Me.tableVoucherDetail.PostDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostDateNull()
            Me(Me.tableVoucherDetail.PostDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class VoucherMastRow
        Inherits Global.System.Data.DataRow
        
        Private tableVoucherMast As VoucherMastDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableVoucherMast = CType(Me.Table,VoucherMastDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VchrNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherMast.VchrNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VchrNum' in table 'VoucherMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherMast.VchrNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Source() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherMast.SourceColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Source' in table 'VoucherMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherMast.SourceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VendNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherMast.VendNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendNum' in table 'VoucherMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherMast.VendNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VendName() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherMast.VendNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendName' in table 'VoucherMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherMast.VendNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CheckNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherMast.CheckNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CheckNum' in table 'VoucherMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherMast.CheckNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChkDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableVoucherMast.ChkDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChkDate' in table 'VoucherMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherMast.ChkDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotInv() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVoucherMast.TotInvColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotInv' in table 'VoucherMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherMast.TotInvColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotDisc() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVoucherMast.TotDiscColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotDisc' in table 'VoucherMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherMast.TotDiscColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NetChk() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableVoucherMast.NetChkColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NetChk' in table 'VoucherMast' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVoucherMast.NetChkColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
