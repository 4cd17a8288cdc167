Partial Public Class NewMelsaDexDBDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CUSTSTATEMENTRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Balance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCUSTSTATEMENT.BalanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Balance' in table 'CUSTSTATEMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTSTATEMENT.BalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Property Paid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCUSTSTATEMENT.PaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid' in table 'CUSTSTATEMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTSTATEMENT.PaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Property UnPaid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCUSTSTATEMENT.UnPaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UnPaid' in table 'CUSTSTATEMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTSTATEMENT.UnPaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Property AppliedAmt() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCUSTSTATEMENT.AppliedAmtColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AppliedAmt' in table 'CUSTSTATEMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTSTATEMENT.AppliedAmtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Property TblRef() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTSTATEMENT.TblRefColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TblRef' in table 'CUSTSTATEMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTSTATEMENT.TblRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Property PO() As String
            Get
                Try 
                    Return CType(Me(Me.tableCUSTSTATEMENT.POColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PO' in table 'CUSTSTATEMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTSTATEMENT.POColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Property Applied() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableCUSTSTATEMENT.AppliedColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Applied' in table 'CUSTSTATEMENT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableCUSTSTATEMENT.AppliedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Function IsJorNumNull() As Boolean
            Return Me.IsNull(Me.tableCUSTSTATEMENT.JorNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Sub SetJorNumNull()
            Me(Me.tableCUSTSTATEMENT.JorNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Function IsCustNumNull() As Boolean
            Return Me.IsNull(Me.tableCUSTSTATEMENT.CustNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Sub SetCustNumNull()
            Me(Me.tableCUSTSTATEMENT.CustNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Function IsTransnumNull() As Boolean
            Return Me.IsNull(Me.tableCUSTSTATEMENT.TransnumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Sub SetTransnumNull()
            Me(Me.tableCUSTSTATEMENT.TransnumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Function IsCustNameNull() As Boolean
            Return Me.IsNull(Me.tableCUSTSTATEMENT.CustNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Sub SetCustNameNull()
            Me(Me.tableCUSTSTATEMENT.CustNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Function IsTransTypeNull() As Boolean
            Return Me.IsNull(Me.tableCUSTSTATEMENT.TransTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Sub SetTransTypeNull()
            Me(Me.tableCUSTSTATEMENT.TransTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Function IsTransDateNull() As Boolean
            Return Me.IsNull(Me.tableCUSTSTATEMENT.TransDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Sub SetTransDateNull()
            Me(Me.tableCUSTSTATEMENT.TransDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Function IsActValNull() As Boolean
            Return Me.IsNull(Me.tableCUSTSTATEMENT.ActValColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Sub SetActValNull()
            Me(Me.tableCUSTSTATEMENT.ActValColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Function IsDebitNull() As Boolean
            Return Me.IsNull(Me.tableCUSTSTATEMENT.DebitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Sub SetDebitNull()
            Me(Me.tableCUSTSTATEMENT.DebitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Function IsCreditNull() As Boolean
            Return Me.IsNull(Me.tableCUSTSTATEMENT.CreditColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Sub SetCreditNull()
            Me(Me.tableCUSTSTATEMENT.CreditColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Function IsLinkNull() As Boolean
            Return Me.IsNull(Me.tableCUSTSTATEMENT.LinkColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Sub SetLinkNull()
            Me(Me.tableCUSTSTATEMENT.LinkColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Function IsPayMethNull() As Boolean
            Return Me.IsNull(Me.tableCUSTSTATEMENT.PayMethColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Sub SetPayMethNull()
            Me(Me.tableCUSTSTATEMENT.PayMethColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Function IsPaidInFullNull() As Boolean
            Return Me.IsNull(Me.tableCUSTSTATEMENT.PaidInFullColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Sub SetPaidInFullNull()
            Me(Me.tableCUSTSTATEMENT.PaidInFullColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Function IsBalanceNull() As Boolean
            Return Me.IsNull(Me.tableCUSTSTATEMENT.BalanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Sub SetBalanceNull()
            Me(Me.tableCUSTSTATEMENT.BalanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Function IsPaidNull() As Boolean
            Return Me.IsNull(Me.tableCUSTSTATEMENT.PaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Sub SetPaidNull()
            Me(Me.tableCUSTSTATEMENT.PaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Function IsUnPaidNull() As Boolean
            Return Me.IsNull(Me.tableCUSTSTATEMENT.UnPaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Sub SetUnPaidNull()
            Me(Me.tableCUSTSTATEMENT.UnPaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Function IsAppliedAmtNull() As Boolean
            Return Me.IsNull(Me.tableCUSTSTATEMENT.AppliedAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Sub SetAppliedAmtNull()
            Me(Me.tableCUSTSTATEMENT.AppliedAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Function IsTblRefNull() As Boolean
            Return Me.IsNull(Me.tableCUSTSTATEMENT.TblRefColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Sub SetTblRefNull()
            Me(Me.tableCUSTSTATEMENT.TblRefColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Function IsPONull() As Boolean
            Return Me.IsNull(Me.tableCUSTSTATEMENT.POColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Sub SetPONull()
            Me(Me.tableCUSTSTATEMENT.POColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Function IsAppliedNull() As Boolean
            Return Me.IsNull(Me.tableCUSTSTATEMENT.AppliedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Sub SetAppliedNull()
            Me(Me.tableCUSTSTATEMENT.AppliedColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class DATETABLERow
        Inherits Global.System.Data.DataRow
        
        Private tableDATETABLE As DATETABLEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableDATETABLE = CType(Me.Table,DATETABLEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StoreDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDATETABLE.StoreDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StoreDate' in table 'DATETABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDATETABLE.StoreDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TypeDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableDATETABLE.TypeDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeDate' in table 'DATETABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDATETABLE.TypeDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SortCode() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableDATETABLE.SortCodeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SortCode' in table 'DATETABLE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDATETABLE.SortCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStoreDateNull() As Boolean
            Return Me.IsNull(Me.tableDATETABLE.StoreDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStoreDateNull()
            Me(Me.tableDATETABLE.StoreDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeDateNull() As Boolean
            Return Me.IsNull(Me.tableDATETABLE.TypeDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeDateNull()
            Me(Me.tableDATETABLE.TypeDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSortCodeNull() As Boolean
            Return Me.IsNull(Me.tableDATETABLE.SortCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSortCodeNull()
            Me(Me.tableDATETABLE.SortCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class EMPLMASTRow
        Inherits Global.System.Data.DataRow
        
        Private tableEMPLMAST As EMPLMASTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEMPLMAST = CType(Me.Table,EMPLMASTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMPNO() As Integer
            Get
                Return CType(Me(Me.tableEMPLMAST.EMPNOColumn),Integer)
            End Get
            Set
                Me(Me.tableEMPLMAST.EMPNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmplName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLMAST.EmplNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmplName' in table 'EMPLMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLMAST.EmplNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TimeCardName() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLMAST.TimeCardNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeCardName' in table 'EMPLMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLMAST.TimeCardNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLMAST.AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address' in table 'EMPLMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLMAST.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLMAST.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'EMPLMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLMAST.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLMAST.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'EMPLMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLMAST.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Zi() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLMAST.ZiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Zi' in table 'EMPLMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLMAST.ZiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Phone() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLMAST.PhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Phone' in table 'EMPLMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLMAST.PhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SSN() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLMAST.SSNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SSN' in table 'EMPLMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLMAST.SSNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Active() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEMPLMAST.ActiveColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Active' in table 'EMPLMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLMAST.ActiveColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmplDept() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLMAST.EmplDeptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmplDept' in table 'EMPLMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLMAST.EmplDeptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEMPLMAST.StartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StartDate' in table 'EMPLMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLMAST.StartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdjStartDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEMPLMAST.AdjStartDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdjStartDate' in table 'EMPLMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLMAST.AdjStartDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PW() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLMAST.PWColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PW' in table 'EMPLMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLMAST.PWColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Offset() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLMAST.OffsetColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Offset' in table 'EMPLMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLMAST.OffsetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CurStatString() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLMAST.CurStatStringColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CurStatString' in table 'EMPLMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLMAST.CurStatStringColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastStatChange() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEMPLMAST.LastStatChangeColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastStatChange' in table 'EMPLMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLMAST.LastStatChangeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Property HrlyWage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEMPLMAST.HrlyWageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HrlyWage' in table 'EMPLMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLMAST.HrlyWageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
         Public Property Salary() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEMPLMAST.SalaryColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Salary' in table 'EMPLMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLMAST.SalaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastDateWorked() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEMPLMAST.LastDateWorkedColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastDateWorked' in table 'EMPLMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLMAST.LastDateWorkedColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
