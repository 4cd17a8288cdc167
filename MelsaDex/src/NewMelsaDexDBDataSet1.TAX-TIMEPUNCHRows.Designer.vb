Partial Public Class NewMelsaDexDBDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TAXRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMAX7Null()
            Me(Me.tableTAX.MAX7Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMAX8Null() As Boolean
            Return Me.IsNull(Me.tableTAX.MAX8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMAX8Null()
            Me(Me.tableTAX.MAX8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMAX9Null() As Boolean
            Return Me.IsNull(Me.tableTAX.MAX9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMAX9Null()
            Me(Me.tableTAX.MAX9Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TAXCODESRow
        Inherits Global.System.Data.DataRow
        
        Private tableTAXCODES As TAXCODESDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTAXCODES = CType(Me.Table,TAXCODESDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTAXCODES.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTAXCODES.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESCRIPTION() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAXCODES.DESCRIPTIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DESCRIPTION' in table 'TAXCODES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAXCODES.DESCRIPTIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTAXCODES.CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CODE' in table 'TAXCODES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAXCODES.CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property STATETAX() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTAXCODES.STATETAXColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'STATETAX' in table 'TAXCODES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAXCODES.STATETAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COUNTYTAX() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTAXCODES.COUNTYTAXColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COUNTYTAX' in table 'TAXCODES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAXCODES.COUNTYTAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LOCALTAX() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTAXCODES.LOCALTAXColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LOCALTAX' in table 'TAXCODES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAXCODES.LOCALTAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SPECTAX() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTAXCODES.SPECTAXColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SPECTAX' in table 'TAXCODES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAXCODES.SPECTAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TOTALTAX() As Single
            Get
                Try 
                    Return CType(Me(Me.tableTAXCODES.TOTALTAXColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TOTALTAX' in table 'TAXCODES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTAXCODES.TOTALTAXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDESCRIPTIONNull() As Boolean
            Return Me.IsNull(Me.tableTAXCODES.DESCRIPTIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDESCRIPTIONNull()
            Me(Me.tableTAXCODES.DESCRIPTIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODENull() As Boolean
            Return Me.IsNull(Me.tableTAXCODES.CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODENull()
            Me(Me.tableTAXCODES.CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSTATETAXNull() As Boolean
            Return Me.IsNull(Me.tableTAXCODES.STATETAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSTATETAXNull()
            Me(Me.tableTAXCODES.STATETAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOUNTYTAXNull() As Boolean
            Return Me.IsNull(Me.tableTAXCODES.COUNTYTAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOUNTYTAXNull()
            Me(Me.tableTAXCODES.COUNTYTAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLOCALTAXNull() As Boolean
            Return Me.IsNull(Me.tableTAXCODES.LOCALTAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLOCALTAXNull()
            Me(Me.tableTAXCODES.LOCALTAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSPECTAXNull() As Boolean
            Return Me.IsNull(Me.tableTAXCODES.SPECTAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSPECTAXNull()
            Me(Me.tableTAXCODES.SPECTAXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTOTALTAXNull() As Boolean
            Return Me.IsNull(Me.tableTAXCODES.TOTALTAXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTOTALTAXNull()
            Me(Me.tableTAXCODES.TOTALTAXColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TBLLISTRow
        Inherits Global.System.Data.DataRow
        
        Private tableTBLLIST As TBLLISTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTBLLIST = CType(Me.Table,TBLLISTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TblName() As String
            Get
                Try 
                    Return CType(Me(Me.tableTBLLIST.TblNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TblName' in table 'TBLLIST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLLIST.TblNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RcdCount() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTBLLIST.RcdCountColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RcdCount' in table 'TBLLIST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTBLLIST.RcdCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTblNameNull() As Boolean
            Return Me.IsNull(Me.tableTBLLIST.TblNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTblNameNull()
            Me(Me.tableTBLLIST.TblNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRcdCountNull() As Boolean
            Return Me.IsNull(Me.tableTBLLIST.RcdCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRcdCountNull()
            Me(Me.tableTBLLIST.RcdCountColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TIMECLOCKRow
        Inherits Global.System.Data.DataRow
        
        Private tableTIMECLOCK As TIMECLOCKDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTIMECLOCK = CType(Me.Table,TIMECLOCKDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableTIMECLOCK.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableTIMECLOCK.IDColumn) = value
            End Set
        End Property
        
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
    Partial Public Class TIMEPUNCHRow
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
        
    End Class
    
End Class
