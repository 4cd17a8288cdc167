Option Strict Off
Option Explicit On

Partial Public Class NewMelsaDexDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PostPAYROLLRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' EmpName text for the entry. The getter has only two outcomes: the stored string, or a
        ''' StrongTypingException when the cell holds DBNull. Call IsEmpNameNull first wherever an
        ''' absent name is acceptable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EmpName() As String
            Get
                Try 
                    ' Me(column) yields an Object. CType to String returns stored text, but DBNull
                    ' cannot convert to String and raises InvalidCastException, which the Catch
                    ' turns into the typed error.
                    Return CType(Me(Me.tablePostPAYROLL.EmpNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The cast failure is rewrapped so callers get a dataset-level error naming
                    ' both column and table. The original exception is kept as InnerException for
                    ' diagnosis.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EmpName' in table 'PostPAYROLL' is DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the row indexer stores into the row's current version and moves
                ' an Unchanged row to Modified. Inside BeginEdit the write stays pending until
                ' EndEdit or CancelEdit.
                Me(Me.tablePostPAYROLL.EmpNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ChkNum keeps the same read contract as EmpName. An empty string and DBNull are distinct
        ''' states, and only IsChkNumNull tells them apart; the getter throws on the second.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ChkNum() As String
            Get
                Try 
                    Return CType(Me(Me.tablePostPAYROLL.ChkNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ChkNum' in table 'PostPAYROLL' is DBNull.", e)
                End Try
            End Get
            Set
                ' Each assignment raises the table's ColumnChanging and ColumnChanged events
                ' around the store, so any handler attached to PostPAYROLL sees every write made
                ' through this setter.
                Me(Me.tablePostPAYROLL.ChkNumColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Integer column. DBNull cannot convert to Integer, so the getter never reports an absent
        ''' index as 0. Code that wants a default must test IstxtArrayEEindexNull and choose one
        ''' itself.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txtArrayEEindex() As Integer
            Get
                Try 
                    ' CType on an Object goes through the Visual Basic runtime conversion rather
                    ' than a bare unbox. A stored Integer comes back unchanged, and DBNull throws.
                    Return CType(Me(Me.tablePostPAYROLL.txtArrayEEindexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txtArrayEEindex' in table 'PostPAYROLL' is DBNull.", e)
                End Try
            End Get
            Set
                ' value is typed Integer, so assigning Nothing here stores 0 rather than clearing
                ' the cell. Only SettxtArrayEEindexNull puts DBNull back.
                Me(Me.tablePostPAYROLL.txtArrayEEindexColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same Integer contract as txtArrayEEindex. For example, a cell holding 3 reads back as 3,
        ''' while a cleared cell throws a StrongTypingException whose message names
        ''' 'txtArrayERindex' in 'PostPAYROLL'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txtArrayERindex() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePostPAYROLL.txtArrayERindexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txtArrayERindex' in table 'PostPAYROLL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePostPAYROLL.txtArrayERindexColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Third Integer index on the row. It is independent of the other two: clearing or setting
        ''' one leaves the others untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property txtArraySpDedindex() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePostPAYROLL.txtArraySpDedindexColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'txtArraySpDedindex' in table 'PostPAYROLL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePostPAYROLL.txtArraySpDedindexColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Boolean flag with three states: True, False and DBNull. The getter throws on DBNull
        ''' rather than reporting False, so test IsProcessingChgsNull before using the flag in a
        ''' condition.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ProcessingChgs() As Boolean
            Get
                Try 
                    ' A stored True or False is returned as is. A DBNull cell fails the conversion
                    ' and reaches the Catch, never a default value.
                    Return CType(Me(Me.tablePostPAYROLL.ProcessingChgsColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProcessingChgs' in table 'PostPAYROLL' is DBNull.", e)
                End Try
            End Get
            Set
                ' value is typed Boolean, so assigning Nothing through this setter stores False,
                ' not DBNull.
                Me(Me.tablePostPAYROLL.ProcessingChgsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Spelled Jornum here, while the PostROA and PostSALES rows spell it JorNum. Visual Basic
        ''' matches member names without regard to case, so callers may write either spelling on any
        ''' of the three row types.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Jornum() As String
            Get
                Try 
                    Return CType(Me(Me.tablePostPAYROLL.JornumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Jornum' in table 'PostPAYROLL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePostPAYROLL.JornumColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date column. DBNull has no Date form, so there is no fallback such as Date.MinValue. The
        ''' getter throws, and IsTransdateNull is the probe that does not.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Transdate() As Date
            Get
                Try 
                    ' A stored date-time comes back with its time of day intact; nothing here
                    ' truncates it to the calendar day.
                    Return CType(Me(Me.tablePostPAYROLL.TransdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Transdate' in table 'PostPAYROLL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePostPAYROLL.TransdateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Account number held as text, so leading zeros and non-digit characters survive;
        ''' comparisons on it are string comparisons, not numeric ones.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActNum() As String
            Get
                Try 
                    Return CType(Me(Me.tablePostPAYROLL.ActNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActNum' in table 'PostPAYROLL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePostPAYROLL.ActNumColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal amount. A stored 125.50 reads back exactly as 125.50 with no binary
        ''' floating-point rounding, which matters when amounts are summed against each other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Actval() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePostPAYROLL.ActvalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Actval' in table 'PostPAYROLL' is DBNull.", e)
                End Try
            End Get
            Set
                ' value is typed Decimal, so assigning Nothing stores 0D. A zero amount and an
                ' empty amount must be set through different members.
                Me(Me.tablePostPAYROLL.ActvalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' PostStat is returned as raw text and is not interpreted or validated here; only DBNull
        ''' makes the getter fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostStat() As String
            Get
                Try 
                    Return CType(Me(Me.tablePostPAYROLL.PostStatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostStat' in table 'PostPAYROLL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePostPAYROLL.PostStatColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CompName uses the same String contract: text, or a StrongTypingException naming
        ''' 'CompName' when the cell is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePostPAYROLL.CompNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompName' in table 'PostPAYROLL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePostPAYROLL.CompNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TransNum is text, not a number, so "0012" and "12" are different values to anything that
        ''' compares them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransNum() As String
            Get
                Try 
                    Return CType(Me(Me.tablePostPAYROLL.TransNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransNum' in table 'PostPAYROLL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePostPAYROLL.TransNumColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TransType is read and written verbatim. Any checking of which type codes are allowed
        ''' happens outside this row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransType() As String
            Get
                Try 
                    Return CType(Me(Me.tablePostPAYROLL.TransTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransType' in table 'PostPAYROLL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePostPAYROLL.TransTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EntityNum follows the same String pattern; guard reads with IsEntityNumNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntityNum() As String
            Get
                Try 
                    Return CType(Me(Me.tablePostPAYROLL.EntityNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityNum' in table 'PostPAYROLL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePostPAYROLL.EntityNumColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNull returns True when the cell holds DBNull and never throws, which makes these
        ''' Is...Null functions the guards to call before the matching getters.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmpnoNull() As Boolean
            ' Tests EmpnoColumn by object, so the result reflects the row's current version of the
            ' cell.
            Return Me.IsNull(Me.tablePostPAYROLL.EmpnoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmpnoNull()
            ' Convert.DBNull is the same object as DBNull.Value. Writing it clears the cell and,
            ' like any write, marks the row Modified and raises the column-change events. If the
            ' column disallows nulls, the write fails with NoNullAllowedException.
            Me(Me.tablePostPAYROLL.EmpnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmpNameNull() As Boolean
            ' True only for DBNull; an empty string counts as a value and returns False.
            Return Me.IsNull(Me.tablePostPAYROLL.EmpNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmpNameNull()
            ' After this call EmpName throws on read until a new string is assigned.
            Me(Me.tablePostPAYROLL.EmpNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsChkNumNull() As Boolean
            ' Guard for ChkNum. Calling it costs one cell lookup and avoids relying on the
            ' exception path for a normal empty check.
            Return Me.IsNull(Me.tablePostPAYROLL.ChkNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetChkNumNull()
            Me(Me.tablePostPAYROLL.ChkNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' For the Integer index columns this is the only way to tell a cleared index from index 0,
        ''' because the getter cannot return anything for DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstxtArrayEEindexNull() As Boolean
            Return Me.IsNull(Me.tablePostPAYROLL.txtArrayEEindexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettxtArrayEEindexNull()
            ' Clearing an index this way is the counterpart to the setter, which can only ever
            ' store a whole number.
            Me(Me.tablePostPAYROLL.txtArrayEEindexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstxtArrayERindexNull() As Boolean
            Return Me.IsNull(Me.tablePostPAYROLL.txtArrayERindexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettxtArrayERindexNull()
            ' Clears txtArrayERindex alone; the other two index columns keep their values.
            Me(Me.tablePostPAYROLL.txtArrayERindexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstxtArraySpDedindexNull() As Boolean
            Return Me.IsNull(Me.tablePostPAYROLL.txtArraySpDedindexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettxtArraySpDedindexNull()
            Me(Me.tablePostPAYROLL.txtArraySpDedindexColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True here means the flag holds neither True nor False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsProcessingChgsNull() As Boolean
            Return Me.IsNull(Me.tablePostPAYROLL.ProcessingChgsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetProcessingChgsNull()
            ' Returns the flag to its third state. A later read of ProcessingChgs throws rather
            ' than reporting False.
            Me(Me.tablePostPAYROLL.ProcessingChgsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJornumNull() As Boolean
            ' Spelling again follows Jornum; IsJorNumNull resolves to the same member because
            ' names are case-insensitive.
            Return Me.IsNull(Me.tablePostPAYROLL.JornumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJornumNull()
            Me(Me.tablePostPAYROLL.JornumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransdateNull() As Boolean
            ' Probe before reading Transdate, because the Date getter has no way to signal
            ' emptiness except by throwing.
            Return Me.IsNull(Me.tablePostPAYROLL.TransdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransdateNull()
            Me(Me.tablePostPAYROLL.TransdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActNumNull() As Boolean
            Return Me.IsNull(Me.tablePostPAYROLL.ActNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActNumNull()
            Me(Me.tablePostPAYROLL.ActNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' IsActvalNull returns False for a stored 0D. Zero and absent are separate states, and
        ''' totals that skip null rows still include zero rows.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActvalNull() As Boolean
            Return Me.IsNull(Me.tablePostPAYROLL.ActvalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActvalNull()
            ' Clears the amount entirely, unlike assigning 0 through the setter.
            Me(Me.tablePostPAYROLL.ActvalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostStatNull() As Boolean
            ' Only DBNull counts as null; a blank PostStat string returns False.
            Return Me.IsNull(Me.tablePostPAYROLL.PostStatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostStatNull()
            Me(Me.tablePostPAYROLL.PostStatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompNameNull() As Boolean
            Return Me.IsNull(Me.tablePostPAYROLL.CompNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompNameNull()
            Me(Me.tablePostPAYROLL.CompNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransNumNull() As Boolean
            ' Guard for TransNum; an empty string is reported as present.
            Return Me.IsNull(Me.tablePostPAYROLL.TransNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransNumNull()
            Me(Me.tablePostPAYROLL.TransNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransTypeNull() As Boolean
            Return Me.IsNull(Me.tablePostPAYROLL.TransTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransTypeNull()
            Me(Me.tablePostPAYROLL.TransTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntityNumNull() As Boolean
            ' Guard for EntityNum before reading the text value.
            Return Me.IsNull(Me.tablePostPAYROLL.EntityNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntityNumNull()
            Me(Me.tablePostPAYROLL.EntityNumColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PostROARow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed reference to the owning PostROA table, filled in by the constructor and read by
        ''' every accessor in this row.
        ''' </summary>
        Private tablePostROA As PostROADataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor attaches the row to its table first, so Me.Table is available
            ' on the next line.
            MyBase.New(rb)
            ' Cast once here so each accessor avoids recasting Me.Table. The cast fails with
            ' InvalidCastException if the row belongs to a table that is not a PostROADataTable.
            Me.tablePostROA = CType(Me.Table,PostROADataTable)
        End Sub
        
        ''' <summary>
        ''' Journal number text for the receipt entry. It throws a StrongTypingException naming
        ''' 'JorNum' in 'PostROA' when the cell is DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JorNum() As String
            Get
                Try 
                    Return CType(Me(Me.tablePostROA.JorNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The table name in the message separates this failure from the identically
                    ' named column on PostSALES when reading logs.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JorNum' in table 'PostROA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePostROA.JorNumColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date column. No default date is returned for an empty cell, so guard with
        ''' IsTransDateNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePostROA.TransDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransDate' in table 'PostROA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePostROA.TransDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Account number kept as text, so comparisons are by string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActNum() As String
            Get
                Try 
                    Return CType(Me(Me.tablePostROA.ActNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActNum' in table 'PostROA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePostROA.ActNumColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal amount. For example, a stored 40.25 reads back as exactly 40.25; DBNull throws
        ''' instead of reading as 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActVal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePostROA.ActValColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActVal' in table 'PostROA' is DBNull.", e)
                End Try
            End Get
            Set
                ' value is Decimal, so Nothing assigned here stores 0D rather than clearing the
                ' cell.
                Me(Me.tablePostROA.ActValColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Posting status text returned verbatim; only DBNull is treated as an error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PostStat() As String
            Get
                Try 
                    Return CType(Me(Me.tablePostROA.PostStatColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PostStat' in table 'PostROA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePostROA.PostStatColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' CompName follows the same String contract as the payroll row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CompName() As String
            Get
                Try 
                    Return CType(Me(Me.tablePostROA.CompNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CompName' in table 'PostROA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePostROA.CompNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TransNum is text; leading zeros are preserved and significant.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransNum() As String
            Get
                Try 
                    Return CType(Me(Me.tablePostROA.TransNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransNum' in table 'PostROA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePostROA.TransNumColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TransType is stored as given, with no checking against any set of allowed codes.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransType() As String
            Get
                Try 
                    Return CType(Me(Me.tablePostROA.TransTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransType' in table 'PostROA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePostROA.TransTypeColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' EntityNum, same String pattern; pair reads with IsEntityNumNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EntityNum() As String
            Get
                Try 
                    Return CType(Me(Me.tablePostROA.EntityNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EntityNum' in table 'PostROA' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePostROA.EntityNumColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Non-throwing probe for JorNum; True only when the cell holds DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJorNumNull() As Boolean
            Return Me.IsNull(Me.tablePostROA.JorNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJorNumNull()
            ' Clears JorNum; the next JorNum read throws until a new value is written.
            Me(Me.tablePostROA.JorNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransDateNull() As Boolean
            ' Guard for TransDate, the one safe way to detect a missing date.
            Return Me.IsNull(Me.tablePostROA.TransDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransDateNull()
            Me(Me.tablePostROA.TransDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActNumNull() As Boolean
            Return Me.IsNull(Me.tablePostROA.ActNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActNumNull()
            Me(Me.tablePostROA.ActNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActValNull() As Boolean
            ' Returns False for a stored 0D, so a zero receipt is distinguished from an empty one.
            Return Me.IsNull(Me.tablePostROA.ActValColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActValNull()
            ' Writes DBNull, which fails if the column disallows nulls, and otherwise marks the
            ' row Modified.
            Me(Me.tablePostROA.ActValColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostStatNull() As Boolean
            ' A blank PostStat string is not null here.
            Return Me.IsNull(Me.tablePostROA.PostStatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostStatNull()
            Me(Me.tablePostROA.PostStatColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCompNameNull() As Boolean
            Return Me.IsNull(Me.tablePostROA.CompNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCompNameNull()
            Me(Me.tablePostROA.CompNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransNumNull() As Boolean
            Return Me.IsNull(Me.tablePostROA.TransNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransNumNull()
            Me(Me.tablePostROA.TransNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransTypeNull() As Boolean
            Return Me.IsNull(Me.tablePostROA.TransTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransTypeNull()
            Me(Me.tablePostROA.TransTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEntityNumNull() As Boolean
            ' Guard for EntityNum before reading it.
            Return Me.IsNull(Me.tablePostROA.EntityNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEntityNumNull()
            Me(Me.tablePostROA.EntityNumColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PostSALESRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast ties this row to PostSALESDataTable. A row whose table is of another type
            ' fails here, not later in an accessor.
            Me.tablePostSALES = CType(Me.Table,PostSALESDataTable)
        End Sub
        
        ''' <summary>
        ''' Journal number text for the sales entry. DBNull reads raise a StrongTypingException
        ''' naming 'JorNum' in 'PostSALES'.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JorNum() As String
            Get
                Try 
                    Return CType(Me(Me.tablePostSALES.JorNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'JorNum' in table 'PostSALES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePostSALES.JorNumColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Date value, returned with its time of day intact. There is no empty-date fallback;
        ''' DBNull throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePostSALES.TransDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransDate' in table 'PostSALES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePostSALES.TransDateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Account number text for the sales line, compared as a string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActNum() As String
            Get
                Try 
                    Return CType(Me(Me.tablePostSALES.ActNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActNum' in table 'PostSALES' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablePostSALES.ActNumColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Decimal amount with exact scale. For example, 19.99 stored reads back as 19.99.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ActVal() As Decimal
            Get
                Try 
                    ' DBNull cannot convert to Decimal, so an empty amount surfaces as the
                    ' exception below, never as 0.
                    Return CType(Me(Me.tablePostSALES.ActValColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ActVal' in table 'PostSALES' is DBNull.", e)
                End Try
            End Get
            Set
                ' value is Decimal, so Nothing assigned here stores 0D rather than DBNull.
                Me(Me.tablePostSALES.ActValColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
