Partial Public Class NewMelsaDexDBDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class EMPLMASTRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastRaise() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEMPLMAST.LastRaiseColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastRaise' in table 'EMPLMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLMAST.LastRaiseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayType() As String
            Get
                Try 
                    Return CType(Me(Me.tableEMPLMAST.PayTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PayType' in table 'EMPLMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLMAST.PayTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Advance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEMPLMAST.AdvanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Advance' in table 'EMPLMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLMAST.AdvanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastAdvance() As Date
            Get
                Try 
                    Return CType(Me(Me.tableEMPLMAST.LastAdvanceColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastAdvance' in table 'EMPLMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLMAST.LastAdvanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FullTime() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEMPLMAST.FullTimeColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FullTime' in table 'EMPLMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLMAST.FullTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ShowOnClock() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableEMPLMAST.ShowOnClockColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ShowOnClock' in table 'EMPLMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEMPLMAST.ShowOnClockColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmplNameNull() As Boolean
            Return Me.IsNull(Me.tableEMPLMAST.EmplNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmplNameNull()
            Me(Me.tableEMPLMAST.EmplNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTimeCardNameNull() As Boolean
            Return Me.IsNull(Me.tableEMPLMAST.TimeCardNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTimeCardNameNull()
            Me(Me.tableEMPLMAST.TimeCardNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddressNull() As Boolean
            Return Me.IsNull(Me.tableEMPLMAST.AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddressNull()
            Me(Me.tableEMPLMAST.AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCityNull() As Boolean
            Return Me.IsNull(Me.tableEMPLMAST.CityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCityNull()
            Me(Me.tableEMPLMAST.CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStateNull() As Boolean
            Return Me.IsNull(Me.tableEMPLMAST.StateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStateNull()
            Me(Me.tableEMPLMAST.StateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsZiNull() As Boolean
            Return Me.IsNull(Me.tableEMPLMAST.ZiColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetZiNull()
            Me(Me.tableEMPLMAST.ZiColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhoneNull() As Boolean
            Return Me.IsNull(Me.tableEMPLMAST.PhoneColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhoneNull()
            Me(Me.tableEMPLMAST.PhoneColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSNNull() As Boolean
            Return Me.IsNull(Me.tableEMPLMAST.SSNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSNNull()
            Me(Me.tableEMPLMAST.SSNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActiveNull() As Boolean
            Return Me.IsNull(Me.tableEMPLMAST.ActiveColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActiveNull()
            Me(Me.tableEMPLMAST.ActiveColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmplDeptNull() As Boolean
            Return Me.IsNull(Me.tableEMPLMAST.EmplDeptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmplDeptNull()
            Me(Me.tableEMPLMAST.EmplDeptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStartDateNull() As Boolean
            Return Me.IsNull(Me.tableEMPLMAST.StartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStartDateNull()
            Me(Me.tableEMPLMAST.StartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdjStartDateNull() As Boolean
            Return Me.IsNull(Me.tableEMPLMAST.AdjStartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdjStartDateNull()
            Me(Me.tableEMPLMAST.AdjStartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPWNull() As Boolean
            Return Me.IsNull(Me.tableEMPLMAST.PWColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPWNull()
            Me(Me.tableEMPLMAST.PWColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOffsetNull() As Boolean
            Return Me.IsNull(Me.tableEMPLMAST.OffsetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOffsetNull()
            Me(Me.tableEMPLMAST.OffsetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCurStatStringNull() As Boolean
            Return Me.IsNull(Me.tableEMPLMAST.CurStatStringColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCurStatStringNull()
            Me(Me.tableEMPLMAST.CurStatStringColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastStatChangeNull() As Boolean
            Return Me.IsNull(Me.tableEMPLMAST.LastStatChangeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastStatChangeNull()
            Me(Me.tableEMPLMAST.LastStatChangeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHrlyWageNull() As Boolean
            Return Me.IsNull(Me.tableEMPLMAST.HrlyWageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHrlyWageNull()
            Me(Me.tableEMPLMAST.HrlyWageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalaryNull() As Boolean
            Return Me.IsNull(Me.tableEMPLMAST.SalaryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalaryNull()
            Me(Me.tableEMPLMAST.SalaryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastDateWorkedNull() As Boolean
            Return Me.IsNull(Me.tableEMPLMAST.LastDateWorkedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastDateWorkedNull()
            Me(Me.tableEMPLMAST.LastDateWorkedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastRaiseNull() As Boolean
            Return Me.IsNull(Me.tableEMPLMAST.LastRaiseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastRaiseNull()
            Me(Me.tableEMPLMAST.LastRaiseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayTypeNull() As Boolean
            Return Me.IsNull(Me.tableEMPLMAST.PayTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayTypeNull()
            Me(Me.tableEMPLMAST.PayTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdvanceNull() As Boolean
            Return Me.IsNull(Me.tableEMPLMAST.AdvanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdvanceNull()
            Me(Me.tableEMPLMAST.AdvanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastAdvanceNull() As Boolean
            Return Me.IsNull(Me.tableEMPLMAST.LastAdvanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastAdvanceNull()
            Me(Me.tableEMPLMAST.LastAdvanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFullTimeNull() As Boolean
            Return Me.IsNull(Me.tableEMPLMAST.FullTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFullTimeNull()
            Me(Me.tableEMPLMAST.FullTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsShowOnClockNull() As Boolean
            Return Me.IsNull(Me.tableEMPLMAST.ShowOnClockColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetShowOnClockNull()
            Me(Me.tableEMPLMAST.ShowOnClockColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class EOPRow
        Inherits Global.System.Data.DataRow
        
        Private tableEOP As EOPDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableEOP = CType(Me.Table,EOPDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GRP() As String
            Get
                Try 
                    Return CType(Me(Me.tableEOP.GRPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GRP' in table 'EOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEOP.GRPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableEOP.NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME' in table 'EOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEOP.NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ACTVAL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableEOP.ACTVALColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ACTVAL' in table 'EOP' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableEOP.ACTVALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGRPNull() As Boolean
            Return Me.IsNull(Me.tableEOP.GRPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGRPNull()
            Me(Me.tableEOP.GRPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAMENull() As Boolean
            Return Me.IsNull(Me.tableEOP.NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAMENull()
            Me(Me.tableEOP.NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsACTVALNull() As Boolean
            Return Me.IsNull(Me.tableEOP.ACTVALColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetACTVALNull()
            Me(Me.tableEOP.ACTVALColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class FICRPTRow
        Inherits Global.System.Data.DataRow
        
        Private tableFICRPT As FICRPTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFICRPT = CType(Me.Table,FICRPTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SortNum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableFICRPT.SortNumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SortNum' in table 'FICRPT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFICRPT.SortNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Actnum() As String
            Get
                Try 
                    Return CType(Me(Me.tableFICRPT.ActnumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Actnum' in table 'FICRPT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFICRPT.ActnumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T1() As String
            Get
                Try 
                    Return CType(Me(Me.tableFICRPT.T1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T1' in table 'FICRPT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFICRPT.T1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFICRPT.C1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C1' in table 'FICRPT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFICRPT.C1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T2() As String
            Get
                Try 
                    Return CType(Me(Me.tableFICRPT.T2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T2' in table 'FICRPT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFICRPT.T2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFICRPT.C2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C2' in table 'FICRPT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFICRPT.C2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T3() As String
            Get
                Try 
                    Return CType(Me(Me.tableFICRPT.T3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T3' in table 'FICRPT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFICRPT.T3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFICRPT.C3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C3' in table 'FICRPT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFICRPT.C3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T4() As String
            Get
                Try 
                    Return CType(Me(Me.tableFICRPT.T4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T4' in table 'FICRPT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFICRPT.T4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C4() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFICRPT.C4Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C4' in table 'FICRPT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFICRPT.C4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T5() As String
            Get
                Try 
                    Return CType(Me(Me.tableFICRPT.T5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T5' in table 'FICRPT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFICRPT.T5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFICRPT.C5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C5' in table 'FICRPT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFICRPT.C5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T6() As String
            Get
                Try 
                    Return CType(Me(Me.tableFICRPT.T6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T6' in table 'FICRPT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFICRPT.T6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C6() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFICRPT.C6Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C6' in table 'FICRPT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFICRPT.C6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T7() As String
            Get
                Try 
                    Return CType(Me(Me.tableFICRPT.T7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T7' in table 'FICRPT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFICRPT.T7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C7() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFICRPT.C7Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C7' in table 'FICRPT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFICRPT.C7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property T8() As String
            Get
                Try 
                    Return CType(Me(Me.tableFICRPT.T8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'T8' in table 'FICRPT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFICRPT.T8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property C8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFICRPT.C8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'C8' in table 'FICRPT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFICRPT.C8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSortNumNull() As Boolean
            Return Me.IsNull(Me.tableFICRPT.SortNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSortNumNull()
            Me(Me.tableFICRPT.SortNumColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
