Option Strict Off
Option Explicit On

Partial Public Class NewMelsaDexDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class COHjourRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUnappliedNull()
            Me(Me.tableCOHjour.UnappliedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRCLNull() As Boolean
            Return Me.IsNull(Me.tableCOHjour.RCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRCLNull()
            Me(Me.tableCOHjour.RCLColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ColorChartRow
        Inherits Global.System.Data.DataRow
        
        Private tableColorChart As ColorChartDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableColorChart = CType(Me.Table,ColorChartDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ColorID() As Integer
            Get
                Return CType(Me(Me.tableColorChart.ColorIDColumn),Integer)
            End Get
            Set
                Me(Me.tableColorChart.ColorIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vendnum() As String
            Get
                Try 
                    Return CType(Me(Me.tableColorChart.VendnumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vendnum' in table 'ColorChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColorChart.VendnumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ColorName() As String
            Get
                Try 
                    Return CType(Me(Me.tableColorChart.ColorNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ColorName' in table 'ColorChart' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableColorChart.ColorNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVendnumNull() As Boolean
            Return Me.IsNull(Me.tableColorChart.VendnumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVendnumNull()
            Me(Me.tableColorChart.VendnumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColorNameNull() As Boolean
            Return Me.IsNull(Me.tableColorChart.ColorNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColorNameNull()
            Me(Me.tableColorChart.ColorNameColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class COMPUTERNAMESRow
        Inherits Global.System.Data.DataRow
        
        Private tableCOMPUTERNAMES As COMPUTERNAMESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCOMPUTERNAMES = CType(Me.Table,COMPUTERNAMESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ComputerName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCOMPUTERNAMES.ComputerNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ComputerName' in table 'COMPUTERNAMES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOMPUTERNAMES.ComputerNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartMenu() As String
            Get
                Try 
                    Return CType(Me(Me.tableCOMPUTERNAMES.StartMenuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartMenu' in table 'COMPUTERNAMES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOMPUTERNAMES.StartMenuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Reminders() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCOMPUTERNAMES.RemindersColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Reminders' in table 'COMPUTERNAMES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOMPUTERNAMES.RemindersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AutoBak() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCOMPUTERNAMES.AutoBakColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoBak' in table 'COMPUTERNAMES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOMPUTERNAMES.AutoBakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShowAlanTime() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCOMPUTERNAMES.ShowAlanTimeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowAlanTime' in table 'COMPUTERNAMES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOMPUTERNAMES.ShowAlanTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostCards() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCOMPUTERNAMES.PostCardsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostCards' in table 'COMPUTERNAMES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOMPUTERNAMES.PostCardsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Daily() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCOMPUTERNAMES.DailyColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Daily' in table 'COMPUTERNAMES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOMPUTERNAMES.DailyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CanPost() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCOMPUTERNAMES.CanPostColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CanPost' in table 'COMPUTERNAMES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOMPUTERNAMES.CanPostColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ReOrder() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCOMPUTERNAMES.ReOrderColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReOrder' in table 'COMPUTERNAMES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCOMPUTERNAMES.ReOrderColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComputerNameNull() As Boolean
            Return Me.IsNull(Me.tableCOMPUTERNAMES.ComputerNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComputerNameNull()
            Me(Me.tableCOMPUTERNAMES.ComputerNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStartMenuNull() As Boolean
            Return Me.IsNull(Me.tableCOMPUTERNAMES.StartMenuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStartMenuNull()
            Me(Me.tableCOMPUTERNAMES.StartMenuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRemindersNull() As Boolean
            Return Me.IsNull(Me.tableCOMPUTERNAMES.RemindersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRemindersNull()
            Me(Me.tableCOMPUTERNAMES.RemindersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAutoBakNull() As Boolean
            Return Me.IsNull(Me.tableCOMPUTERNAMES.AutoBakColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAutoBakNull()
            Me(Me.tableCOMPUTERNAMES.AutoBakColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShowAlanTimeNull() As Boolean
            Return Me.IsNull(Me.tableCOMPUTERNAMES.ShowAlanTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShowAlanTimeNull()
            Me(Me.tableCOMPUTERNAMES.ShowAlanTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostCardsNull() As Boolean
            Return Me.IsNull(Me.tableCOMPUTERNAMES.PostCardsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostCardsNull()
            Me(Me.tableCOMPUTERNAMES.PostCardsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDailyNull() As Boolean
            Return Me.IsNull(Me.tableCOMPUTERNAMES.DailyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDailyNull()
            Me(Me.tableCOMPUTERNAMES.DailyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCanPostNull() As Boolean
            Return Me.IsNull(Me.tableCOMPUTERNAMES.CanPostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCanPostNull()
            Me(Me.tableCOMPUTERNAMES.CanPostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReOrderNull() As Boolean
            Return Me.IsNull(Me.tableCOMPUTERNAMES.ReOrderColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReOrderNull()
            Me(Me.tableCOMPUTERNAMES.ReOrderColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CUSTMASTRow
        Inherits Global.System.Data.DataRow
        
        Private tableCUSTMAST As CUSTMASTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCUSTMAST = CType(Me.Table,CUSTMASTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tableCUSTMAST.idColumn),Integer)
            End Get
            Set
                Me(Me.tableCUSTMAST.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTMAST.CustNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustNum' in table 'CUSTMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTMAST.CustNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Business() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCUSTMAST.BusinessColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Business' in table 'CUSTMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTMAST.BusinessColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTMAST.BillNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillName' in table 'CUSTMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTMAST.BillNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTMAST.BillAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillAddress' in table 'CUSTMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTMAST.BillAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTMAST.BillCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillCity' in table 'CUSTMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTMAST.BillCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillState() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTMAST.BillStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillState' in table 'CUSTMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTMAST.BillStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BillZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTMAST.BillZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BillZip' in table 'CUSTMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTMAST.BillZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShipName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTMAST.ShipNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipName' in table 'CUSTMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTMAST.ShipNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BusinessName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTMAST.BusinessNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BusinessName' in table 'CUSTMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTMAST.BusinessNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FirstName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTMAST.FirstNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FirstName' in table 'CUSTMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTMAST.FirstNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastName() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTMAST.LastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastName' in table 'CUSTMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTMAST.LastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShipAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTMAST.ShipAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipAddress' in table 'CUSTMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTMAST.ShipAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShipCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTMAST.ShipCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipCity' in table 'CUSTMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTMAST.ShipCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShipState() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTMAST.ShipStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipState' in table 'CUSTMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTMAST.ShipStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShipZip() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTMAST.ShipZipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShipZip' in table 'CUSTMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTMAST.ShipZipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PaymentTerms() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTMAST.PaymentTermsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PaymentTerms' in table 'CUSTMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTMAST.PaymentTermsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contact() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTMAST.ContactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contact' in table 'CUSTMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTMAST.ContactColumn) = value
            End Set
        End Property
        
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
        
    End Class
    
End Class
