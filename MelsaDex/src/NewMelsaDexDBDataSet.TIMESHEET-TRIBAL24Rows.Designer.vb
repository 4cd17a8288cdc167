Option Strict Off
Option Explicit On

Partial Public Class NewMelsaDexDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TIMESHEETRow
        Inherits Global.System.Data.DataRow
        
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
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActCat2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTRIBAL24.ActCat2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActCat2' in table 'TRIBAL24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRIBAL24.ActCat2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BalFwd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRIBAL24.BalFwdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BalFwd' in table 'TRIBAL24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRIBAL24.BalFwdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JAN() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRIBAL24.JANColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JAN' in table 'TRIBAL24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRIBAL24.JANColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FEB() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRIBAL24.FEBColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FEB' in table 'TRIBAL24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRIBAL24.FEBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MAR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRIBAL24.MARColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAR' in table 'TRIBAL24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRIBAL24.MARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property APR() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRIBAL24.APRColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'APR' in table 'TRIBAL24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRIBAL24.APRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MAY() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRIBAL24.MAYColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MAY' in table 'TRIBAL24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRIBAL24.MAYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JUN() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRIBAL24.JUNColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JUN' in table 'TRIBAL24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRIBAL24.JUNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JUL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRIBAL24.JULColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JUL' in table 'TRIBAL24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRIBAL24.JULColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AUG() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRIBAL24.AUGColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AUG' in table 'TRIBAL24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRIBAL24.AUGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRIBAL24.SEPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEP' in table 'TRIBAL24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRIBAL24.SEPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OCT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRIBAL24.OCTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OCT' in table 'TRIBAL24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRIBAL24.OCTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOV() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRIBAL24.NOVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NOV' in table 'TRIBAL24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRIBAL24.NOVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEC() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRIBAL24.DECColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DEC' in table 'TRIBAL24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRIBAL24.DECColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CcOffSets() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableTRIBAL24.CcOffSetsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CcOffSets' in table 'TRIBAL24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRIBAL24.CcOffSetsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Adj() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRIBAL24.AdjColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Adj' in table 'TRIBAL24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRIBAL24.AdjColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cls() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRIBAL24.ClsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Cls' in table 'TRIBAL24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRIBAL24.ClsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YTD() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRIBAL24.YTDColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YTD' in table 'TRIBAL24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRIBAL24.YTDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RPT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTRIBAL24.RPTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RPT' in table 'TRIBAL24' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTRIBAL24.RPTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActNumNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.ActNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActNumNull()
            Me(Me.tableTRIBAL24.ActNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActNameNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.ActNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActNameNull()
            Me(Me.tableTRIBAL24.ActNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalSheetNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.BalSheetColumn)
        End Function
        
    End Class
    
End Class
