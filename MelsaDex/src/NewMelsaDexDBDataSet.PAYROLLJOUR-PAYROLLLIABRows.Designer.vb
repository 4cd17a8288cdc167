Partial Public Class NewMelsaDexDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PAYROLLJOURRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CpnyUI() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLJOUR.CpnyUIColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CpnyUI' in table 'PAYROLLJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLJOUR.CpnyUIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CpnyFUTA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLJOUR.CpnyFUTAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CpnyFUTA' in table 'PAYROLLJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLJOUR.CpnyFUTAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CpnyETT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLJOUR.CpnyETTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CpnyETT' in table 'PAYROLLJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLJOUR.CpnyETTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CpnyServChg() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLJOUR.CpnyServChgColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CpnyServChg' in table 'PAYROLLJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLJOUR.CpnyServChgColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostStat() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLJOUR.PostStatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostStat' in table 'PAYROLLJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLJOUR.PostStatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Garnish() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLJOUR.GarnishColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Garnish' in table 'PAYROLLJOUR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLJOUR.GarnishColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStartDateNull() As Boolean
            Return Me.IsNull(Me.tablePAYROLLJOUR.StartDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStartDateNull()
            Me(Me.tablePAYROLLJOUR.StartDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEndDateNull() As Boolean
            Return Me.IsNull(Me.tablePAYROLLJOUR.EndDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEndDateNull()
            Me(Me.tablePAYROLLJOUR.EndDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCheckDateNull() As Boolean
            Return Me.IsNull(Me.tablePAYROLLJOUR.CheckDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCheckDateNull()
            Me(Me.tablePAYROLLJOUR.CheckDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmpnoNull() As Boolean
            Return Me.IsNull(Me.tablePAYROLLJOUR.EmpnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmpnoNull()
            Me(Me.tablePAYROLLJOUR.EmpnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmpNameNull() As Boolean
            Return Me.IsNull(Me.tablePAYROLLJOUR.EmpNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmpNameNull()
            Me(Me.tablePAYROLLJOUR.EmpNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOffsetActNull() As Boolean
            Return Me.IsNull(Me.tablePAYROLLJOUR.OffsetActColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOffsetActNull()
            Me(Me.tablePAYROLLJOUR.OffsetActColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChkNumNull() As Boolean
            Return Me.IsNull(Me.tablePAYROLLJOUR.ChkNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChkNumNull()
            Me(Me.tablePAYROLLJOUR.ChkNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChkAmtNull() As Boolean
            Return Me.IsNull(Me.tablePAYROLLJOUR.ChkAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChkAmtNull()
            Me(Me.tablePAYROLLJOUR.ChkAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFedWtNull() As Boolean
            Return Me.IsNull(Me.tablePAYROLLJOUR.FedWtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFedWtNull()
            Me(Me.tablePAYROLLJOUR.FedWtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStateWtNull() As Boolean
            Return Me.IsNull(Me.tablePAYROLLJOUR.StateWtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStateWtNull()
            Me(Me.tablePAYROLLJOUR.StateWtColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmpFICANull() As Boolean
            Return Me.IsNull(Me.tablePAYROLLJOUR.EmpFICAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmpFICANull()
            Me(Me.tablePAYROLLJOUR.EmpFICAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmpDisNull() As Boolean
            Return Me.IsNull(Me.tablePAYROLLJOUR.EmpDisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmpDisNull()
            Me(Me.tablePAYROLLJOUR.EmpDisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmpMedNull() As Boolean
            Return Me.IsNull(Me.tablePAYROLLJOUR.EmpMedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmpMedNull()
            Me(Me.tablePAYROLLJOUR.EmpMedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmp401KNull() As Boolean
            Return Me.IsNull(Me.tablePAYROLLJOUR.Emp401KColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmp401KNull()
            Me(Me.tablePAYROLLJOUR.Emp401KColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHSANull() As Boolean
            Return Me.IsNull(Me.tablePAYROLLJOUR.HSAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHSANull()
            Me(Me.tablePAYROLLJOUR.HSAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCpnyFICANull() As Boolean
            Return Me.IsNull(Me.tablePAYROLLJOUR.CpnyFICAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCpnyFICANull()
            Me(Me.tablePAYROLLJOUR.CpnyFICAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCpnyUINull() As Boolean
            Return Me.IsNull(Me.tablePAYROLLJOUR.CpnyUIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCpnyUINull()
            Me(Me.tablePAYROLLJOUR.CpnyUIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCpnyFUTANull() As Boolean
            Return Me.IsNull(Me.tablePAYROLLJOUR.CpnyFUTAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCpnyFUTANull()
            Me(Me.tablePAYROLLJOUR.CpnyFUTAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCpnyETTNull() As Boolean
            Return Me.IsNull(Me.tablePAYROLLJOUR.CpnyETTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCpnyETTNull()
            Me(Me.tablePAYROLLJOUR.CpnyETTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCpnyServChgNull() As Boolean
            Return Me.IsNull(Me.tablePAYROLLJOUR.CpnyServChgColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCpnyServChgNull()
            Me(Me.tablePAYROLLJOUR.CpnyServChgColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostStatNull() As Boolean
            Return Me.IsNull(Me.tablePAYROLLJOUR.PostStatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostStatNull()
            Me(Me.tablePAYROLLJOUR.PostStatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGarnishNull() As Boolean
            Return Me.IsNull(Me.tablePAYROLLJOUR.GarnishColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGarnishNull()
            Me(Me.tablePAYROLLJOUR.GarnishColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PAYROLLLIABRow
        Inherits Global.System.Data.DataRow
        
        Private tablePAYROLLLIAB As PAYROLLLIABDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePAYROLLLIAB = CType(Me.Table,PAYROLLLIABDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JorNum() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLLIAB.JorNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JorNum' in table 'PAYROLLLIAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLLIAB.JorNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CtrlNum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLLIAB.CtrlNumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CtrlNum' in table 'PAYROLLLIAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLLIAB.CtrlNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Class() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLLIAB.ClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Class' in table 'PAYROLLLIAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLLIAB.ClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmpName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLLIAB.EmpNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmpName' in table 'PAYROLLLIAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLLIAB.EmpNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLLIAB.TransDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransDate' in table 'PAYROLLLIAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLLIAB.TransDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransType() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLLIAB.TransTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransType' in table 'PAYROLLLIAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLLIAB.TransTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransNum() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLLIAB.TransNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransNum' in table 'PAYROLLLIAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLLIAB.TransNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _102() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLLIAB._102Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '102' in table 'PAYROLLLIAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLLIAB._102Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _213() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLLIAB._213Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '213' in table 'PAYROLLLIAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLLIAB._213Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _214() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLLIAB._214Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '214' in table 'PAYROLLLIAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLLIAB._214Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _215() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLLIAB._215Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '215' in table 'PAYROLLLIAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLLIAB._215Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _216() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLLIAB._216Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '216' in table 'PAYROLLLIAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLLIAB._216Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _217() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLLIAB._217Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '217' in table 'PAYROLLLIAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLLIAB._217Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _218() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLLIAB._218Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '218' in table 'PAYROLLLIAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLLIAB._218Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _219() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLLIAB._219Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '219' in table 'PAYROLLLIAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLLIAB._219Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _220() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLLIAB._220Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '220' in table 'PAYROLLLIAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLLIAB._220Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _504A() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLLIAB._504AColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '504A' in table 'PAYROLLLIAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLLIAB._504AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _601() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLLIAB._601Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '601' in table 'PAYROLLLIAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLLIAB._601Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _602() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLLIAB._602Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '602' in table 'PAYROLLLIAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLLIAB._602Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _603() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLLIAB._603Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '603' in table 'PAYROLLLIAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLLIAB._603Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _605() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLLIAB._605Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '605' in table 'PAYROLLLIAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLLIAB._605Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _606() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLLIAB._606Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '606' in table 'PAYROLLLIAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLLIAB._606Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _607() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLLIAB._607Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '607' in table 'PAYROLLLIAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLLIAB._607Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _685() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLLIAB._685Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '685' in table 'PAYROLLLIAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLLIAB._685Column) = value
            End Set
        End Property
        
    End Class
    
End Class
