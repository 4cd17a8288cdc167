Option Strict Off
Option Explicit On

Partial Public Class NewMelsaDexDBDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TIMEPUNCHRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PUNCHDATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTIMEPUNCH.PUNCHDATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PUNCHDATE' in table 'TIMEPUNCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIMEPUNCH.PUNCHDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PUNCHDAY() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIMEPUNCH.PUNCHDAYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PUNCHDAY' in table 'TIMEPUNCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIMEPUNCH.PUNCHDAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIMEIN() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTIMEPUNCH.TIMEINColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIMEIN' in table 'TIMEPUNCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIMEPUNCH.TIMEINColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIMEOUT() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTIMEPUNCH.TIMEOUTColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIMEOUT' in table 'TIMEPUNCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIMEPUNCH.TIMEOUTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CLOCKTIME() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIMEPUNCH.CLOCKTIMEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CLOCKTIME' in table 'TIMEPUNCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIMEPUNCH.CLOCKTIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastPunchString() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIMEPUNCH.LastPunchStringColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastPunchString' in table 'TIMEPUNCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIMEPUNCH.LastPunchStringColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastPunchType() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIMEPUNCH.LastPunchTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastPunchType' in table 'TIMEPUNCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIMEPUNCH.LastPunchTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AutoPunch() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTIMEPUNCH.AutoPunchColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AutoPunch' in table 'TIMEPUNCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIMEPUNCH.AutoPunchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableTIMEPUNCH.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tableTIMEPUNCH.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMPNONull() As Boolean
            Return Me.IsNull(Me.tableTIMEPUNCH.EMPNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMPNONull()
            Me(Me.tableTIMEPUNCH.EMPNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPUNCHDATENull() As Boolean
            Return Me.IsNull(Me.tableTIMEPUNCH.PUNCHDATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPUNCHDATENull()
            Me(Me.tableTIMEPUNCH.PUNCHDATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPUNCHDAYNull() As Boolean
            Return Me.IsNull(Me.tableTIMEPUNCH.PUNCHDAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPUNCHDAYNull()
            Me(Me.tableTIMEPUNCH.PUNCHDAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIMEINNull() As Boolean
            Return Me.IsNull(Me.tableTIMEPUNCH.TIMEINColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIMEINNull()
            Me(Me.tableTIMEPUNCH.TIMEINColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIMEOUTNull() As Boolean
            Return Me.IsNull(Me.tableTIMEPUNCH.TIMEOUTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIMEOUTNull()
            Me(Me.tableTIMEPUNCH.TIMEOUTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCLOCKTIMENull() As Boolean
            Return Me.IsNull(Me.tableTIMEPUNCH.CLOCKTIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCLOCKTIMENull()
            Me(Me.tableTIMEPUNCH.CLOCKTIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastPunchStringNull() As Boolean
            Return Me.IsNull(Me.tableTIMEPUNCH.LastPunchStringColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastPunchStringNull()
            Me(Me.tableTIMEPUNCH.LastPunchStringColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastPunchTypeNull() As Boolean
            Return Me.IsNull(Me.tableTIMEPUNCH.LastPunchTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastPunchTypeNull()
            Me(Me.tableTIMEPUNCH.LastPunchTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAutoPunchNull() As Boolean
            Return Me.IsNull(Me.tableTIMEPUNCH.AutoPunchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAutoPunchNull()
            Me(Me.tableTIMEPUNCH.AutoPunchColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TIMESHEETRow
        Inherits Global.System.Data.DataRow
        
        Private tableTIMESHEET As TIMESHEETDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTIMESHEET = CType(Me.Table,TIMESHEETDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LINENO() As Integer
            Get
                Return CType(Me(Me.tableTIMESHEET.LINENOColumn),Integer)
            End Get
            Set
                Me(Me.tableTIMESHEET.LINENOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMPNO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIMESHEET.EMPNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMPNO' in table 'TIMESHEET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIMESHEET.EMPNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIMESHEET.NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME' in table 'TIMESHEET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIMESHEET.NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PUNCHDATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTIMESHEET.PUNCHDATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PUNCHDATE' in table 'TIMESHEET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIMESHEET.PUNCHDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIME1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTIMESHEET.TIME1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIME1' in table 'TIMESHEET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIMESHEET.TIME1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIME2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTIMESHEET.TIME2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIME2' in table 'TIMESHEET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIMESHEET.TIME2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ELAPSED() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTIMESHEET.ELAPSEDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ELAPSED' in table 'TIMESHEET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIMESHEET.ELAPSEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WORKORDER() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIMESHEET.WORKORDERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WORKORDER' in table 'TIMESHEET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIMESHEET.WORKORDERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASKNUM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIMESHEET.TASKNUMColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASKNUM' in table 'TIMESHEET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIMESHEET.TASKNUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TASKSTRING() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIMESHEET.TASKSTRINGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TASKSTRING' in table 'TIMESHEET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIMESHEET.TASKSTRINGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DURATIONCODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIMESHEET.DURATIONCODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DURATIONCODE' in table 'TIMESHEET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIMESHEET.DURATIONCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MissPunch() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTIMESHEET.MissPunchColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MissPunch' in table 'TIMESHEET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIMESHEET.MissPunchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INQUEUE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIMESHEET.INQUEUEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INQUEUE' in table 'TIMESHEET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIMESHEET.INQUEUEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvoiceDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTIMESHEET.InvoiceDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvoiceDate' in table 'TIMESHEET' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIMESHEET.InvoiceDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMPNONull() As Boolean
            Return Me.IsNull(Me.tableTIMESHEET.EMPNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMPNONull()
            Me(Me.tableTIMESHEET.EMPNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAMENull() As Boolean
            Return Me.IsNull(Me.tableTIMESHEET.NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAMENull()
            Me(Me.tableTIMESHEET.NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPUNCHDATENull() As Boolean
            Return Me.IsNull(Me.tableTIMESHEET.PUNCHDATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPUNCHDATENull()
            Me(Me.tableTIMESHEET.PUNCHDATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIME1Null() As Boolean
            Return Me.IsNull(Me.tableTIMESHEET.TIME1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIME1Null()
            Me(Me.tableTIMESHEET.TIME1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIME2Null() As Boolean
            Return Me.IsNull(Me.tableTIMESHEET.TIME2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIME2Null()
            Me(Me.tableTIMESHEET.TIME2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsELAPSEDNull() As Boolean
            Return Me.IsNull(Me.tableTIMESHEET.ELAPSEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetELAPSEDNull()
            Me(Me.tableTIMESHEET.ELAPSEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWORKORDERNull() As Boolean
            Return Me.IsNull(Me.tableTIMESHEET.WORKORDERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWORKORDERNull()
            Me(Me.tableTIMESHEET.WORKORDERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASKNUMNull() As Boolean
            Return Me.IsNull(Me.tableTIMESHEET.TASKNUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASKNUMNull()
            Me(Me.tableTIMESHEET.TASKNUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTASKSTRINGNull() As Boolean
            Return Me.IsNull(Me.tableTIMESHEET.TASKSTRINGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTASKSTRINGNull()
            Me(Me.tableTIMESHEET.TASKSTRINGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDURATIONCODENull() As Boolean
            Return Me.IsNull(Me.tableTIMESHEET.DURATIONCODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDURATIONCODENull()
            Me(Me.tableTIMESHEET.DURATIONCODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMissPunchNull() As Boolean
            Return Me.IsNull(Me.tableTIMESHEET.MissPunchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMissPunchNull()
            Me(Me.tableTIMESHEET.MissPunchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINQUEUENull() As Boolean
            Return Me.IsNull(Me.tableTIMESHEET.INQUEUEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINQUEUENull()
            Me(Me.tableTIMESHEET.INQUEUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInvoiceDateNull() As Boolean
            Return Me.IsNull(Me.tableTIMESHEET.InvoiceDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInvoiceDateNull()
            Me(Me.tableTIMESHEET.InvoiceDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TRIBAL24Row
        Inherits Global.System.Data.DataRow
        
        Private tableTRIBAL24 As TRIBAL24DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTRIBAL24 = CType(Me.Table,TRIBAL24DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRIBAL24.ActNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActNum' in table 'TRIBAL24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRIBAL24.ActNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRIBAL24.ActNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActName' in table 'TRIBAL24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRIBAL24.ActNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BalSheet() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTRIBAL24.BalSheetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BalSheet' in table 'TRIBAL24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRIBAL24.BalSheetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Obsolete() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTRIBAL24.ObsoleteColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Obsolete' in table 'TRIBAL24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRIBAL24.ObsoleteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostType() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRIBAL24.PostTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostType' in table 'TRIBAL24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRIBAL24.PostTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActCat1() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRIBAL24.ActCat1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActCat1' in table 'TRIBAL24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRIBAL24.ActCat1Column) = value
            End Set
        End Property
        
    End Class
    
End Class
