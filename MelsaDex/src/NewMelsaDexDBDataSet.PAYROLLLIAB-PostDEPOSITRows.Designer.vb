Partial Public Class NewMelsaDexDBDataSet
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class PAYROLLLIABRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _686() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLLIAB._686Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '686' in table 'PAYROLLLIAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLLIAB._686Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RCL() As String
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLLIAB.RCLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RCL' in table 'PAYROLLLIAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLLIAB.RCLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RclDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePAYROLLLIAB.RclDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RclDate' in table 'PAYROLLLIAB' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePAYROLLLIAB.RclDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJorNumNull() As Boolean
            Return Me.IsNull(Me.tablePAYROLLLIAB.JorNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJorNumNull()
            Me(Me.tablePAYROLLLIAB.JorNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCtrlNumNull() As Boolean
            Return Me.IsNull(Me.tablePAYROLLLIAB.CtrlNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCtrlNumNull()
            Me(Me.tablePAYROLLLIAB.CtrlNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_ClassNull() As Boolean
            Return Me.IsNull(Me.tablePAYROLLLIAB.ClassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_ClassNull()
            Me(Me.tablePAYROLLLIAB.ClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmpNameNull() As Boolean
            Return Me.IsNull(Me.tablePAYROLLLIAB.EmpNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmpNameNull()
            Me(Me.tablePAYROLLLIAB.EmpNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransDateNull() As Boolean
            Return Me.IsNull(Me.tablePAYROLLLIAB.TransDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransDateNull()
            Me(Me.tablePAYROLLLIAB.TransDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransTypeNull() As Boolean
            Return Me.IsNull(Me.tablePAYROLLLIAB.TransTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransTypeNull()
            Me(Me.tablePAYROLLLIAB.TransTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransNumNull() As Boolean
            Return Me.IsNull(Me.tablePAYROLLLIAB.TransNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransNumNull()
            Me(Me.tablePAYROLLLIAB.TransNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_102Null() As Boolean
            Return Me.IsNull(Me.tablePAYROLLLIAB._102Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_102Null()
            Me(Me.tablePAYROLLLIAB._102Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_213Null() As Boolean
            Return Me.IsNull(Me.tablePAYROLLLIAB._213Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_213Null()
            Me(Me.tablePAYROLLLIAB._213Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_214Null() As Boolean
            Return Me.IsNull(Me.tablePAYROLLLIAB._214Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_214Null()
            Me(Me.tablePAYROLLLIAB._214Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_215Null() As Boolean
            Return Me.IsNull(Me.tablePAYROLLLIAB._215Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_215Null()
            Me(Me.tablePAYROLLLIAB._215Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_216Null() As Boolean
            Return Me.IsNull(Me.tablePAYROLLLIAB._216Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_216Null()
            Me(Me.tablePAYROLLLIAB._216Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_217Null() As Boolean
            Return Me.IsNull(Me.tablePAYROLLLIAB._217Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_217Null()
            Me(Me.tablePAYROLLLIAB._217Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_218Null() As Boolean
            Return Me.IsNull(Me.tablePAYROLLLIAB._218Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_218Null()
            Me(Me.tablePAYROLLLIAB._218Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_219Null() As Boolean
            Return Me.IsNull(Me.tablePAYROLLLIAB._219Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_219Null()
            Me(Me.tablePAYROLLLIAB._219Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_220Null() As Boolean
            Return Me.IsNull(Me.tablePAYROLLLIAB._220Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_220Null()
            Me(Me.tablePAYROLLLIAB._220Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_504ANull() As Boolean
            Return Me.IsNull(Me.tablePAYROLLLIAB._504AColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_504ANull()
            Me(Me.tablePAYROLLLIAB._504AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_601Null() As Boolean
            Return Me.IsNull(Me.tablePAYROLLLIAB._601Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_601Null()
            Me(Me.tablePAYROLLLIAB._601Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_602Null() As Boolean
            Return Me.IsNull(Me.tablePAYROLLLIAB._602Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_602Null()
            Me(Me.tablePAYROLLLIAB._602Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_603Null() As Boolean
            Return Me.IsNull(Me.tablePAYROLLLIAB._603Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_603Null()
            Me(Me.tablePAYROLLLIAB._603Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_605Null() As Boolean
            Return Me.IsNull(Me.tablePAYROLLLIAB._605Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_605Null()
            Me(Me.tablePAYROLLLIAB._605Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_606Null() As Boolean
            Return Me.IsNull(Me.tablePAYROLLLIAB._606Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_606Null()
            Me(Me.tablePAYROLLLIAB._606Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_607Null() As Boolean
            Return Me.IsNull(Me.tablePAYROLLLIAB._607Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_607Null()
            Me(Me.tablePAYROLLLIAB._607Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_685Null() As Boolean
            Return Me.IsNull(Me.tablePAYROLLLIAB._685Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_685Null()
            Me(Me.tablePAYROLLLIAB._685Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_686Null() As Boolean
            Return Me.IsNull(Me.tablePAYROLLLIAB._686Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_686Null()
            Me(Me.tablePAYROLLLIAB._686Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRCLNull() As Boolean
            Return Me.IsNull(Me.tablePAYROLLLIAB.RCLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRCLNull()
            Me(Me.tablePAYROLLLIAB.RCLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRclDateNull() As Boolean
            Return Me.IsNull(Me.tablePAYROLLLIAB.RclDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRclDateNull()
            Me(Me.tablePAYROLLLIAB.RclDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PMTTYPERow
        Inherits Global.System.Data.DataRow
        
        Private tablePMTTYPE As PMTTYPEDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePMTTYPE = CType(Me.Table,PMTTYPEDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PMTTYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePMTTYPE.PMTTYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PMTTYPE' in table 'PMTTYPE' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePMTTYPE.PMTTYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPMTTYPENull() As Boolean
            Return Me.IsNull(Me.tablePMTTYPE.PMTTYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPMTTYPENull()
            Me(Me.tablePMTTYPE.PMTTYPEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PostCHECKRUNRow
        Inherits Global.System.Data.DataRow
        
        Private tablePostCHECKRUN As PostCHECKRUNDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePostCHECKRUN = CType(Me.Table,PostCHECKRUNDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JorNum() As String
            Get
                Try 
                    Return CType(Me(Me.tablePostCHECKRUN.JorNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JorNum' in table 'PostCHECKRUN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePostCHECKRUN.JorNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePostCHECKRUN.TransDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransDate' in table 'PostCHECKRUN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePostCHECKRUN.TransDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActNum() As String
            Get
                Try 
                    Return CType(Me(Me.tablePostCHECKRUN.ActNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActNum' in table 'PostCHECKRUN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePostCHECKRUN.ActNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActVal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePostCHECKRUN.ActValColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActVal' in table 'PostCHECKRUN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePostCHECKRUN.ActValColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostStat() As String
            Get
                Try 
                    Return CType(Me(Me.tablePostCHECKRUN.PostStatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostStat' in table 'PostCHECKRUN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePostCHECKRUN.PostStatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePostCHECKRUN.CompNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompName' in table 'PostCHECKRUN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePostCHECKRUN.CompNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransNum() As String
            Get
                Try 
                    Return CType(Me(Me.tablePostCHECKRUN.TransNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransNum' in table 'PostCHECKRUN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePostCHECKRUN.TransNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransType() As String
            Get
                Try 
                    Return CType(Me(Me.tablePostCHECKRUN.TransTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransType' in table 'PostCHECKRUN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePostCHECKRUN.TransTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntityNum() As String
            Get
                Try 
                    Return CType(Me(Me.tablePostCHECKRUN.EntityNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityNum' in table 'PostCHECKRUN' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePostCHECKRUN.EntityNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJorNumNull() As Boolean
            Return Me.IsNull(Me.tablePostCHECKRUN.JorNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJorNumNull()
            Me(Me.tablePostCHECKRUN.JorNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransDateNull() As Boolean
            Return Me.IsNull(Me.tablePostCHECKRUN.TransDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransDateNull()
            Me(Me.tablePostCHECKRUN.TransDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActNumNull() As Boolean
            Return Me.IsNull(Me.tablePostCHECKRUN.ActNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActNumNull()
            Me(Me.tablePostCHECKRUN.ActNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActValNull() As Boolean
            Return Me.IsNull(Me.tablePostCHECKRUN.ActValColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActValNull()
            Me(Me.tablePostCHECKRUN.ActValColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostStatNull() As Boolean
            Return Me.IsNull(Me.tablePostCHECKRUN.PostStatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostStatNull()
            Me(Me.tablePostCHECKRUN.PostStatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompNameNull() As Boolean
            Return Me.IsNull(Me.tablePostCHECKRUN.CompNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompNameNull()
            Me(Me.tablePostCHECKRUN.CompNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransNumNull() As Boolean
            Return Me.IsNull(Me.tablePostCHECKRUN.TransNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransNumNull()
            Me(Me.tablePostCHECKRUN.TransNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransTypeNull() As Boolean
            Return Me.IsNull(Me.tablePostCHECKRUN.TransTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransTypeNull()
            Me(Me.tablePostCHECKRUN.TransTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntityNumNull() As Boolean
            Return Me.IsNull(Me.tablePostCHECKRUN.EntityNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntityNumNull()
            Me(Me.tablePostCHECKRUN.EntityNumColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PostDEPOSITRow
        Inherits Global.System.Data.DataRow
        
        Private tablePostDEPOSIT As PostDEPOSITDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePostDEPOSIT = CType(Me.Table,PostDEPOSITDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JorNum() As String
            Get
                Try 
                    Return CType(Me(Me.tablePostDEPOSIT.JorNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JorNum' in table 'PostDEPOSIT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePostDEPOSIT.JorNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePostDEPOSIT.TransDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransDate' in table 'PostDEPOSIT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePostDEPOSIT.TransDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActNum() As String
            Get
                Try 
                    Return CType(Me(Me.tablePostDEPOSIT.ActNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActNum' in table 'PostDEPOSIT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePostDEPOSIT.ActNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActVal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePostDEPOSIT.ActValColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActVal' in table 'PostDEPOSIT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePostDEPOSIT.ActValColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostStat() As String
            Get
                Try 
                    Return CType(Me(Me.tablePostDEPOSIT.PostStatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostStat' in table 'PostDEPOSIT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePostDEPOSIT.PostStatColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePostDEPOSIT.CompNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompName' in table 'PostDEPOSIT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePostDEPOSIT.CompNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransNum() As String
            Get
                Try 
                    Return CType(Me(Me.tablePostDEPOSIT.TransNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransNum' in table 'PostDEPOSIT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePostDEPOSIT.TransNumColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
