Option Strict Off
Option Explicit On

Partial Public Class NewMelsaDexDBDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VENDSTATEMENTRow
        Inherits Global.System.Data.DataRow
        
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
        
    End Class
    
End Class
