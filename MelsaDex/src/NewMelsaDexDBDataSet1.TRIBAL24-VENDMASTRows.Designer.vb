Partial Public Class NewMelsaDexDBDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TRIBAL24Row
        Inherits Global.System.Data.DataRow
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalSheetNull()
            Me(Me.tableTRIBAL24.BalSheetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObsoleteNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.ObsoleteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObsoleteNull()
            Me(Me.tableTRIBAL24.ObsoleteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostTypeNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.PostTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostTypeNull()
            Me(Me.tableTRIBAL24.PostTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActCat1Null() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.ActCat1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActCat1Null()
            Me(Me.tableTRIBAL24.ActCat1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActCat2Null() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.ActCat2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActCat2Null()
            Me(Me.tableTRIBAL24.ActCat2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalFwdNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.BalFwdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalFwdNull()
            Me(Me.tableTRIBAL24.BalFwdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJANNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.JANColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJANNull()
            Me(Me.tableTRIBAL24.JANColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFEBNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.FEBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFEBNull()
            Me(Me.tableTRIBAL24.FEBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMARNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.MARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMARNull()
            Me(Me.tableTRIBAL24.MARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAPRNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.APRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAPRNull()
            Me(Me.tableTRIBAL24.APRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMAYNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.MAYColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMAYNull()
            Me(Me.tableTRIBAL24.MAYColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJUNNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.JUNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJUNNull()
            Me(Me.tableTRIBAL24.JUNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJULNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.JULColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJULNull()
            Me(Me.tableTRIBAL24.JULColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAUGNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.AUGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAUGNull()
            Me(Me.tableTRIBAL24.AUGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEPNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.SEPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEPNull()
            Me(Me.tableTRIBAL24.SEPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOCTNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.OCTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOCTNull()
            Me(Me.tableTRIBAL24.OCTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOVNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.NOVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOVNull()
            Me(Me.tableTRIBAL24.NOVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDECNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.DECColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDECNull()
            Me(Me.tableTRIBAL24.DECColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCcOffSetsNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.CcOffSetsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCcOffSetsNull()
            Me(Me.tableTRIBAL24.CcOffSetsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdjNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.AdjColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdjNull()
            Me(Me.tableTRIBAL24.AdjColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsClsNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.ClsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetClsNull()
            Me(Me.tableTRIBAL24.ClsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYTDNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.YTDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYTDNull()
            Me(Me.tableTRIBAL24.YTDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRPTNull() As Boolean
            Return Me.IsNull(Me.tableTRIBAL24.RPTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRPTNull()
            Me(Me.tableTRIBAL24.RPTColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class UTPMRow
        Inherits Global.System.Data.DataRow
        
        Private tableUTPM As UTPMDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                    MyBase.New(rb)
            Me.tableUTPM = CType(Me.Table,UTPMDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastTry() As Date
            Get
                Try 
                    Return CType(Me(Me.tableUTPM.LastTryColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LastTry' in table 'UTPM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUTPM.LastTryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Trys() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableUTPM.TrysColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Trys' in table 'UTPM' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableUTPM.TrysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastTryNull() As Boolean
            Return Me.IsNull(Me.tableUTPM.LastTryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastTryNull()
            Me(Me.tableUTPM.LastTryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTrysNull() As Boolean
            Return Me.IsNull(Me.tableUTPM.TrysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTrysNull()
            Me(Me.tableUTPM.TrysColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class VENDMASTRow
        Inherits Global.System.Data.DataRow
        
        Private tableVENDMAST As VENDMASTDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
                    MyBase.New(rb)
            Me.tableVENDMAST = CType(Me.Table,VENDMASTDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VendNum() As String
            Get
                Return CType(Me(Me.tableVENDMAST.VendNumColumn),String)
            End Get
            Set
                Me(Me.tableVENDMAST.VendNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VendName() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDMAST.VendNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendName' in table 'VENDMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDMAST.VendNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VendType() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDMAST.VendTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VendType' in table 'VENDMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDMAST.VendTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PriAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDMAST.PriAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriAddress' in table 'VENDMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDMAST.PriAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PriAddress2() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDMAST.PriAddress2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriAddress2' in table 'VENDMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDMAST.PriAddress2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PriCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDMAST.PriCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriCity' in table 'VENDMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDMAST.PriCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PriState() As String
            Get
                Try 
                    Return CType(Me(Me.tableVENDMAST.PriStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PriState' in table 'VENDMAST' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableVENDMAST.PriStateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
