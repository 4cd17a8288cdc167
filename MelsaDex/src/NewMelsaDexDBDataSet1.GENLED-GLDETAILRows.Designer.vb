Partial Public Class NewMelsaDexDBDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GENLEDRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSourceTblNull() As Boolean
            Return Me.IsNull(Me.tableGENLED.SourceTblColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSourceTblNull()
            Me(Me.tableGENLED.SourceTblColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompNameNull() As Boolean
            Return Me.IsNull(Me.tableGENLED.CompNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompNameNull()
            Me(Me.tableGENLED.CompNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransNumNull() As Boolean
            Return Me.IsNull(Me.tableGENLED.TransNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransNumNull()
            Me(Me.tableGENLED.TransNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransTypeNull() As Boolean
            Return Me.IsNull(Me.tableGENLED.TransTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransTypeNull()
            Me(Me.tableGENLED.TransTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntityNumNull() As Boolean
            Return Me.IsNull(Me.tableGENLED.EntityNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntityNumNull()
            Me(Me.tableGENLED.EntityNumColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class GLACTRPTRow
        Inherits Global.System.Data.DataRow
        
        Private tableGLACTRPT As GLACTRPTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGLACTRPT = CType(Me.Table,GLACTRPTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLACTRPT.IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ID' in table 'GLACTRPT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLACTRPT.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRANSDATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGLACTRPT.TRANSDATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TRANSDATE' in table 'GLACTRPT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLACTRPT.TRANSDATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLACTRPT.NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME' in table 'GLACTRPT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLACTRPT.NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property INVNO() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLACTRPT.INVNOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'INVNO' in table 'GLACTRPT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLACTRPT.INVNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CHECK() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLACTRPT.CHECKColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CHECK' in table 'GLACTRPT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLACTRPT.CHECKColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEBIT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGLACTRPT.DEBITColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEBIT' in table 'GLACTRPT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLACTRPT.DEBITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CREDIT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGLACTRPT.CREDITColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT' in table 'GLACTRPT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLACTRPT.CREDITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BALANCE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGLACTRPT.BALANCEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BALANCE' in table 'GLACTRPT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLACTRPT.BALANCEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SRCTBL() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLACTRPT.SRCTBLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SRCTBL' in table 'GLACTRPT' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLACTRPT.SRCTBLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDNull() As Boolean
            Return Me.IsNull(Me.tableGLACTRPT.IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDNull()
            Me(Me.tableGLACTRPT.IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTRANSDATENull() As Boolean
            Return Me.IsNull(Me.tableGLACTRPT.TRANSDATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTRANSDATENull()
            Me(Me.tableGLACTRPT.TRANSDATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAMENull() As Boolean
            Return Me.IsNull(Me.tableGLACTRPT.NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAMENull()
            Me(Me.tableGLACTRPT.NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsINVNONull() As Boolean
            Return Me.IsNull(Me.tableGLACTRPT.INVNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetINVNONull()
            Me(Me.tableGLACTRPT.INVNOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCHECKNull() As Boolean
            Return Me.IsNull(Me.tableGLACTRPT.CHECKColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCHECKNull()
            Me(Me.tableGLACTRPT.CHECKColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEBITNull() As Boolean
            Return Me.IsNull(Me.tableGLACTRPT.DEBITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEBITNull()
            Me(Me.tableGLACTRPT.DEBITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCREDITNull() As Boolean
            Return Me.IsNull(Me.tableGLACTRPT.CREDITColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCREDITNull()
            Me(Me.tableGLACTRPT.CREDITColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBALANCENull() As Boolean
            Return Me.IsNull(Me.tableGLACTRPT.BALANCEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBALANCENull()
            Me(Me.tableGLACTRPT.BALANCEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSRCTBLNull() As Boolean
            Return Me.IsNull(Me.tableGLACTRPT.SRCTBLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSRCTBLNull()
            Me(Me.tableGLACTRPT.SRCTBLColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class GLDETAILRow
        Inherits Global.System.Data.DataRow
        
        Private tableGLDETAIL As GLDETAILDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGLDETAIL = CType(Me.Table,GLDETAILDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableGLDETAIL.DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATE' in table 'GLDETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDETAIL.DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TRANS() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLDETAIL.TRANSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TRANS' in table 'GLDETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDETAIL.TRANSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property KEY() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLDETAIL.KEYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'KEY' in table 'GLDETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDETAIL.KEYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ORNO() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGLDETAIL.ORNOColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ORNO' in table 'GLDETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDETAIL.ORNOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DFIELD() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLDETAIL.DFIELDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DFIELD' in table 'GLDETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDETAIL.DFIELDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLDETAIL.NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NAME' in table 'GLDETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDETAIL.NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DESC() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLDETAIL.DESCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DESC' in table 'GLDETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDETAIL.DESCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CREDIT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGLDETAIL.CREDITColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CREDIT' in table 'GLDETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDETAIL.CREDITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEBIT() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGLDETAIL.DEBITColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEBIT' in table 'GLDETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDETAIL.DEBITColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YTD() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGLDETAIL.YTDColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YTD' in table 'GLDETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDETAIL.YTDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TFROM() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLDETAIL.TFROMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TFROM' in table 'GLDETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDETAIL.TFROMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FROM() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLDETAIL.FROMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FROM' in table 'GLDETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDETAIL.FROMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GLACCT() As String
            Get
                Try 
                    Return CType(Me(Me.tableGLDETAIL.GLACCTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GLACCT' in table 'GLDETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDETAIL.GLACCTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JANUARY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGLDETAIL.JANUARYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JANUARY' in table 'GLDETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDETAIL.JANUARYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FEBRUARY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGLDETAIL.FEBRUARYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FEBRUARY' in table 'GLDETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDETAIL.FEBRUARYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MARCH() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGLDETAIL.MARCHColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MARCH' in table 'GLDETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDETAIL.MARCHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property APRIL() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGLDETAIL.APRILColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'APRIL' in table 'GLDETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDETAIL.APRILColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MAY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGLDETAIL.MAYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAY' in table 'GLDETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDETAIL.MAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JUNE() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGLDETAIL.JUNEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JUNE' in table 'GLDETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDETAIL.JUNEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JULY() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGLDETAIL.JULYColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JULY' in table 'GLDETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDETAIL.JULYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AUGUST() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGLDETAIL.AUGUSTColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AUGUST' in table 'GLDETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDETAIL.AUGUSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEPTEMBER() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGLDETAIL.SEPTEMBERColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEPTEMBER' in table 'GLDETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDETAIL.SEPTEMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OCTOBER() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGLDETAIL.OCTOBERColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OCTOBER' in table 'GLDETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDETAIL.OCTOBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOVEMBER() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGLDETAIL.NOVEMBERColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOVEMBER' in table 'GLDETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDETAIL.NOVEMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DECEMBER() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGLDETAIL.DECEMBERColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DECEMBER' in table 'GLDETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDETAIL.DECEMBERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property UNKNOWN() As Double
            Get
                Try 
                    Return CType(Me(Me.tableGLDETAIL.UNKNOWNColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UNKNOWN' in table 'GLDETAIL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableGLDETAIL.UNKNOWNColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
