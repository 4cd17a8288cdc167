Partial Public Class NewMelsaDexDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TIMECLOCKRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LINENUM() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIMECLOCK.LINENUMColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LINENUM' in table 'TIMECLOCK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIMECLOCK.LINENUMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MECH() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIMECLOCK.MECHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MECH' in table 'TIMECLOCK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIMECLOCK.MECHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMPNO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIMECLOCK.EMPNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMPNO' in table 'TIMECLOCK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIMECLOCK.EMPNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIMECLOCK.NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME' in table 'TIMECLOCK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIMECLOCK.NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PUNCHDATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTIMECLOCK.PUNCHDATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PUNCHDATE' in table 'TIMECLOCK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIMECLOCK.PUNCHDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DAY() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIMECLOCK.DAYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DAY' in table 'TIMECLOCK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIMECLOCK.DAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIME1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTIMECLOCK.TIME1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIME1' in table 'TIMECLOCK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIMECLOCK.TIME1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TIME2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableTIMECLOCK.TIME2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TIME2' in table 'TIMECLOCK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIMECLOCK.TIME2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ELAPSED() As Double
            Get
                Try 
                    Return CType(Me(Me.tableTIMECLOCK.ELAPSEDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ELAPSED' in table 'TIMECLOCK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIMECLOCK.ELAPSEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property REG() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIMECLOCK.REGColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'REG' in table 'TIMECLOCK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIMECLOCK.REGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OT() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTIMECLOCK.OTColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OT' in table 'TIMECLOCK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIMECLOCK.OTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PUNCHSET() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIMECLOCK.PUNCHSETColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PUNCHSET' in table 'TIMECLOCK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIMECLOCK.PUNCHSETColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MISSPUNCH() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTIMECLOCK.MISSPUNCHColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MISSPUNCH' in table 'TIMECLOCK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIMECLOCK.MISSPUNCHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DURATIONCODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIMECLOCK.DURATIONCODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DURATIONCODE' in table 'TIMECLOCK' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIMECLOCK.DURATIONCODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLINENUMNull() As Boolean
            Return Me.IsNull(Me.tableTIMECLOCK.LINENUMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLINENUMNull()
            Me(Me.tableTIMECLOCK.LINENUMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMECHNull() As Boolean
            Return Me.IsNull(Me.tableTIMECLOCK.MECHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMECHNull()
            Me(Me.tableTIMECLOCK.MECHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEMPNONull() As Boolean
            Return Me.IsNull(Me.tableTIMECLOCK.EMPNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEMPNONull()
            Me(Me.tableTIMECLOCK.EMPNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAMENull() As Boolean
            Return Me.IsNull(Me.tableTIMECLOCK.NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAMENull()
            Me(Me.tableTIMECLOCK.NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPUNCHDATENull() As Boolean
            Return Me.IsNull(Me.tableTIMECLOCK.PUNCHDATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPUNCHDATENull()
            Me(Me.tableTIMECLOCK.PUNCHDATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDAYNull() As Boolean
            Return Me.IsNull(Me.tableTIMECLOCK.DAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDAYNull()
            Me(Me.tableTIMECLOCK.DAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIME1Null() As Boolean
            Return Me.IsNull(Me.tableTIMECLOCK.TIME1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIME1Null()
            Me(Me.tableTIMECLOCK.TIME1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTIME2Null() As Boolean
            Return Me.IsNull(Me.tableTIMECLOCK.TIME2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTIME2Null()
            Me(Me.tableTIMECLOCK.TIME2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsELAPSEDNull() As Boolean
            Return Me.IsNull(Me.tableTIMECLOCK.ELAPSEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetELAPSEDNull()
            Me(Me.tableTIMECLOCK.ELAPSEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsREGNull() As Boolean
            Return Me.IsNull(Me.tableTIMECLOCK.REGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetREGNull()
            Me(Me.tableTIMECLOCK.REGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOTNull() As Boolean
            Return Me.IsNull(Me.tableTIMECLOCK.OTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOTNull()
            Me(Me.tableTIMECLOCK.OTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPUNCHSETNull() As Boolean
            Return Me.IsNull(Me.tableTIMECLOCK.PUNCHSETColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPUNCHSETNull()
            Me(Me.tableTIMECLOCK.PUNCHSETColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMISSPUNCHNull() As Boolean
            Return Me.IsNull(Me.tableTIMECLOCK.MISSPUNCHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMISSPUNCHNull()
            Me(Me.tableTIMECLOCK.MISSPUNCHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDURATIONCODENull() As Boolean
            Return Me.IsNull(Me.tableTIMECLOCK.DURATIONCODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDURATIONCODENull()
            Me(Me.tableTIMECLOCK.DURATIONCODEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TIMEPUNCHRow
        Inherits Global.System.Data.DataRow
        
        Private tableTIMEPUNCH As TIMEPUNCHDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTIMEPUNCH = CType(Me.Table,TIMEPUNCHDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTIMEPUNCH.IDColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'TIMEPUNCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIMEPUNCH.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EMPNO() As String
            Get
                Try 
                    Return CType(Me(Me.tableTIMEPUNCH.EMPNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EMPNO' in table 'TIMEPUNCH' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTIMEPUNCH.EMPNOColumn) = value
            End Set
        End Property
        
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
    Partial Public Class TIMESHEETRow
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
        
    End Class
    
End Class
