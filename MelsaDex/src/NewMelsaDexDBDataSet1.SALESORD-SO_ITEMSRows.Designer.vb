Option Strict Off
Option Explicit On

Partial Public Class NewMelsaDexDBDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SALESORDRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Storing Convert.DBNull, not Nothing or an empty value, is what makes IsNull report the
        ''' field as empty. If the column disallows nulls, the DataRow assignment throws
        ''' NoNullAllowedException. On an unchanged row the assignment moves RowState to Modified,
        ''' so a later adapter update sends a database NULL for this column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJornumNull()
            ' Indexing by the column object rather than by the column name skips a name lookup on
            ' every call. The row and column must belong to the same table, which the cached table
            ' field guarantees.
            Me(Me.tableSALESORD.JornumColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DataRow.IsNull checks the current value of the field for DBNull only. A row that has
        ''' been deleted has no current value, so this call throws DeletedRowInaccessibleException
        ''' instead of returning True or False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransNumNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.TransNumColumn)
        End Function
        
        ''' <summary>
        ''' Pairs with IsTransNumNull. After this call, IsTransNumNull returns True until a non-null
        ''' value is assigned to the same column again.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransNumNull()
            Me(Me.tableSALESORD.TransNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when the field holds DBNull. A TransType stored as an empty string or as zero
        ''' is a real value here and yields False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransTypeNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.TransTypeColumn)
        End Function
        
        ''' <summary>
        ''' Clears only the TransType field. Other fields of the order row keep their values, and
        ''' nothing here validates or recalculates them.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransTypeNull()
            Me(Me.tableSALESORD.TransTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' An empty-string Status is not null. Storing "" gives False, and only a field cleared
        ''' with SetStatusNull or loaded as DBNull gives True. Code that branches on status can
        ''' therefore tell "never set" apart from "set to blank".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStatusNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.StatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStatusNull()
            Me(Me.tableSALESORD.StatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Lets callers test whether the order has a customer reference before reading it, since
        ''' reading a DBNull field through a cast would fail.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustNumNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.CustNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustNumNull()
            Me(Me.tableSALESORD.CustNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A stored DateTime.MinValue is a value, not a null, so this returns False for it. Only
        ''' DBNull counts as "no original date". This is the way to distinguish an unset date from a
        ''' sentinel date.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOriginalDateNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.OriginalDateColumn)
        End Function
        
        ''' <summary>
        ''' OriginalDate and TransDate are separate columns. Clearing one with its Set…Null method
        ''' leaves the other untouched.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOriginalDateNull()
            Me(Me.tableSALESORD.OriginalDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTransDateNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.TransDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTransDateNull()
            Me(Me.tableSALESORD.TransDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether the terms field is DBNull. Any stored string, including whitespace,
        ''' makes it return False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSoTermsNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.SoTermsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSoTermsNull()
            Me(Me.tableSALESORD.SoTermsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWrtByNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.WrtByColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWrtByNull()
            Me(Me.tableSALESORD.WrtByColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Tests only the PO column of this row. A purchase-order value of "0" or "" is not null
        ''' and returns False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPONull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.POColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPONull()
            Me(Me.tableSALESORD.POColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Separates "no tax code" (DBNull, True) from any stored code (False), so callers can
        ''' decide whether a tax rule applies before reading a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxCodeNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.TaxCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxCodeNull()
            Me(Me.tableSALESORD.TaxCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' A tax rate of 0 is a stored value and returns False here, while a cleared rate returns
        ''' True. A row can therefore mean "0% tax" and "rate not set" differently, and only this
        ''' check tells them apart.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxRateNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.TaxRateColumn)
        End Function
        
        ''' <summary>
        ''' Clears only the rate. The SalesTax field is a separate column and keeps whatever amount
        ''' it held, since nothing in this method recomputes it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxRateNull()
            Me(Me.tableSALESORD.TaxRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSalesTaxNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.SalesTaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSalesTaxNull()
            Me(Me.tableSALESORD.SalesTaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Parts, Labor and Freight are independent columns, each with its own null test. A True
        ''' here says nothing about the other two.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPartsNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.PartsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPartsNull()
            Me(Me.tableSALESORD.PartsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLaborNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.LaborColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLaborNull()
            Me(Me.tableSALESORD.LaborColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFreightNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.FreightColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFreightNull()
            Me(Me.tableSALESORD.FreightColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' DiscountPerc and Discount are stored separately. Example: after SetDiscountPercNull,
        ''' IsDiscountPercNull is True, but IsDiscountNull still returns False if an amount of 15
        ''' was stored, because neither method touches the other column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiscountPercNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.DiscountPercColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiscountPercNull()
            Me(Me.tableSALESORD.DiscountPercColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDiscountNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.DiscountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDiscountNull()
            Me(Me.tableSALESORD.DiscountColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True only when the total field holds DBNull. A total of 0 is a stored value and returns
        ''' False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTotalInvNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.TotalInvColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTotalInvNull()
            Me(Me.tableSALESORD.TotalInvColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Debit and Credit each have their own null state. A row can have one, both or neither
        ''' set, and this check covers the Debit column alone.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDebitNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.DebitColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDebitNull()
            Me(Me.tableSALESORD.DebitColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCreditNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.CreditColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCreditNull()
            Me(Me.tableSALESORD.CreditColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Uses the unpaid column exactly as the table names it, in lower case. The test is on
        ''' DBNull like the others.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsunpaidNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.unpaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetunpaidNull()
            Me(Me.tableSALESORD.unpaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAppliedAmtNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.AppliedAmtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAppliedAmtNull()
            Me(Me.tableSALESORD.AppliedAmtColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The paid-in-full field has three states under these methods: True, False, or DBNull.
        ''' This returns True only for the third, so an empty field must not be read as False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPaidInFullNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.PaidInFullColumn)
        End Function
        
        ''' <summary>
        ''' After this call the field is DBNull, so IsPaidInFullNull returns True rather than
        ''' reporting the order as unpaid.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPaidInFullNull()
            Me(Me.tableSALESORD.PaidInFullColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Reports whether the posting status field holds DBNull. Any stored value, including 0 or
        ''' an empty string, makes it return False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPostStatNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.PostStatColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPostStatNull()
            Me(Me.tableSALESORD.PostStatColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' The three cost fields (LbrCost, PartsCost, FrtCost) are tested and cleared one column at
        ''' a time. Clearing a cost does not clear the matching charge field such as Labor.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLbrCostNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.LbrCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLbrCostNull()
            Me(Me.tableSALESORD.LbrCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPartsCostNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.PartsCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPartsCostNull()
            Me(Me.tableSALESORD.PartsCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFrtCostNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.FrtCostColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFrtCostNull()
            Me(Me.tableSALESORD.FrtCostColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Deposit and BalDue are separate columns. Nothing in these methods derives one from the
        ''' other, so clearing the deposit leaves the balance due as it was.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDepositNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.DepositColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDepositNull()
            Me(Me.tableSALESORD.DepositColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBalDueNull() As Boolean
            Return Me.IsNull(Me.tableSALESORD.BalDueColumn)
        End Function
        
        ''' <summary>
        ''' Clears only BalDue. Any value computed from other amounts must be written back by the
        ''' caller, because this row does no arithmetic.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBalDueNull()
            Me(Me.tableSALESORD.BalDueColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SETUPTBLRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Set once in the constructor so that every property and null test can use the typed
        ''' column objects without recasting Me.Table on each access.
        ''' </summary>
        Private tableSETUPTBL As SETUPTBLDataTable
        
        ''' <summary>
        ''' A DataRowBuilder is supplied by DataTable when it creates a row, so instances come from
        ''' the table's NewRow or from loading data, not from outside code. Friend keeps this
        ''' constructor visible only within the assembly.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' The cast raises InvalidCastException if the row was built for a table of another
            ' type. Doing it here, once, is what lets all accessors below use typed columns
            ' safely.
            Me.tableSETUPTBL = CType(Me.Table,SETUPTBLDataTable)
        End Sub
        
        ''' <summary>
        ''' This getter has no Try. If the field holds DBNull, the cast raises a plain
        ''' InvalidCastException rather than the StrongTypingException the other properties use.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableSETUPTBL.IDColumn),Integer)
            End Get
            Set
                ' With Option Strict Off, value is handed to the DataRow indexer as an Object. The
                ' row converts it to the column's DataType or throws ArgumentException when it
                ' cannot be stored.
                Me(Me.tableSETUPTBL.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GroupName() As String
            Get
                ' Under Visual Basic conversion rules, casting DBNull to String raises
                ' InvalidCastException. The Catch below relies on that to turn an empty field into
                ' a typed error.
                Try 
                    Return CType(Me(Me.tableSETUPTBL.GroupNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The original cast exception is kept as the inner exception, so the actual
                    ' conversion failure stays visible when this is logged. Call IsGroupNameNull
                    ' first to avoid the throw.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GroupName' in table 'SETUPTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSETUPTBL.GroupNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TXTSTR and TXTSTR2 are independent text fields. Either may be DBNull while the other
        ''' holds text, and each getter throws only for its own column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TXTSTR() As String
            Get
                Try 
                    Return CType(Me(Me.tableSETUPTBL.TXTSTRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TXTSTR' in table 'SETUPTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSETUPTBL.TXTSTRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TXTSTR2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSETUPTBL.TXTSTR2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TXTSTR2' in table 'SETUPTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSETUPTBL.TXTSTR2Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Whatever numeric type is stored, the getter narrows it to Single, which keeps about
        ''' seven significant digits. Example: a stored Double 1234567.89 comes back as 1234568.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NUMVALUE() As Single
            Get
                Try 
                    Return CType(Me(Me.tableSETUPTBL.NUMVALUEColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'NUMVALUE' in table 'SETUPTBL' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSETUPTBL.NUMVALUEColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' An empty field is not read as False. The getter throws StrongTypingException instead, so
        ''' callers that need a default must test IsYESNONull first and choose one.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property YESNO() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableSETUPTBL.YESNOColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'YESNO' in table 'SETUPTBL' is DBNull.", e)
                End Try
            End Get
            Set
                ' Assigning True or False stores a value and makes IsYESNONull return False. Only
                ' SetYESNONull returns the field to its third, empty state.
                Me(Me.tableSETUPTBL.YESNOColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guard for the GroupName getter. When this returns True, reading GroupName throws, so
        ''' test it before reading.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroupNameNull() As Boolean
            Return Me.IsNull(Me.tableSETUPTBL.GroupNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroupNameNull()
            Me(Me.tableSETUPTBL.GroupNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTXTSTRNull() As Boolean
            Return Me.IsNull(Me.tableSETUPTBL.TXTSTRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTXTSTRNull()
            Me(Me.tableSETUPTBL.TXTSTRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTXTSTR2Null() As Boolean
            Return Me.IsNull(Me.tableSETUPTBL.TXTSTR2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTXTSTR2Null()
            Me(Me.tableSETUPTBL.TXTSTR2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNUMVALUENull() As Boolean
            Return Me.IsNull(Me.tableSETUPTBL.NUMVALUEColumn)
        End Function
        
        ''' <summary>
        ''' Setting NUMVALUE to DBNull differs from storing 0. Afterwards IsNUMVALUENull is True and
        ''' the NUMVALUE getter throws, while a stored 0 reads back as 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNUMVALUENull()
            Me(Me.tableSETUPTBL.NUMVALUEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsYESNONull() As Boolean
            Return Me.IsNull(Me.tableSETUPTBL.YESNOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetYESNONull()
            Me(Me.tableSETUPTBL.YESNOColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class Sheet1Row
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Cached typed table for Sheet1 rows. The F1 to F7 accessors all index through it.
        ''' </summary>
        Private tableSheet1 As Sheet1DataTable
        
        ''' <summary>
        ''' Built only through the table's row machinery. The cast on the next lines ties this row
        ''' to Sheet1DataTable for the lifetime of the instance.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSheet1 = CType(Me.Table,Sheet1DataTable)
        End Sub
        
        ''' <summary>
        ''' All seven Sheet1 fields are read as String. An empty string is returned as it is, and
        ''' only DBNull makes the getter throw StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F1() As String
            Get
                Try 
                    Return CType(Me(Me.tableSheet1.F1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F1' in table 'Sheet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSheet1.F1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F2() As String
            Get
                Try 
                    Return CType(Me(Me.tableSheet1.F2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F2' in table 'Sheet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSheet1.F2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F3() As String
            Get
                Try 
                    Return CType(Me(Me.tableSheet1.F3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F3' in table 'Sheet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSheet1.F3Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The message names F4 and Sheet1 explicitly, so a failure while reading many fields shows
        ''' which column was empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F4() As String
            Get
                Try 
                    Return CType(Me(Me.tableSheet1.F4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F4' in table 'Sheet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSheet1.F4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F5() As String
            Get
                Try 
                    Return CType(Me(Me.tableSheet1.F5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F5' in table 'Sheet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSheet1.F5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F6() As String
            Get
                Try 
                    Return CType(Me(Me.tableSheet1.F6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F6' in table 'Sheet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSheet1.F6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property F7() As String
            Get
                Try 
                    Return CType(Me(Me.tableSheet1.F7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'F7' in table 'Sheet1' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSheet1.F7Column) = value
            End Set
        End Property
        
        ''' <summary>
        ''' When reading F1 through F7 of each row, test the matching Is…Null method first. One
        ''' DBNull field would otherwise abort the read with StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF1Null() As Boolean
            Return Me.IsNull(Me.tableSheet1.F1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF1Null()
            Me(Me.tableSheet1.F1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF2Null() As Boolean
            Return Me.IsNull(Me.tableSheet1.F2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF2Null()
            Me(Me.tableSheet1.F2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF3Null() As Boolean
            Return Me.IsNull(Me.tableSheet1.F3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF3Null()
            Me(Me.tableSheet1.F3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF4Null() As Boolean
            Return Me.IsNull(Me.tableSheet1.F4Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF4Null()
            Me(Me.tableSheet1.F4Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF5Null() As Boolean
            Return Me.IsNull(Me.tableSheet1.F5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF5Null()
            Me(Me.tableSheet1.F5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF6Null() As Boolean
            Return Me.IsNull(Me.tableSheet1.F6Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF6Null()
            Me(Me.tableSheet1.F6Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsF7Null() As Boolean
            Return Me.IsNull(Me.tableSheet1.F7Column)
        End Function
        
        ''' <summary>
        ''' Clears F7 only. The other six fields of the same row keep their values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetF7Null()
            Me(Me.tableSheet1.F7Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SO_ITEMSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableSO_ITEMS = CType(Me.Table,SO_ITEMSDataTable)
        End Sub
        
        ''' <summary>
        ''' Like ID on the settings row, this has no DBNull guard. An empty ID surfaces as
        ''' InvalidCastException rather than StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableSO_ITEMS.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableSO_ITEMS.IDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The cast to Integer follows Visual Basic conversion. If the stored value were a Double
        ''' such as 2.5 it would round to the even value 2, and 3.5 would become 4.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SysPartId() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSO_ITEMS.SysPartIdColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SysPartId' in table 'SO_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSO_ITEMS.SysPartIdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returned as stored, with no trimming or padding. A DBNull field throws
        ''' StrongTypingException wrapping the cast error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Vendnum() As String
            Get
                Try 
                    Return CType(Me(Me.tableSO_ITEMS.VendnumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Vendnum' in table 'SO_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSO_ITEMS.VendnumColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' A line's TransNum is a String here, so any matching against another row's transaction
        ''' number is an exact string comparison done by the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TransNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableSO_ITEMS.TransNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TransNum' in table 'SO_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSO_ITEMS.TransNumColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read as Integer through CType. A DBNull task number throws StrongTypingException, so an
        ''' unset task cannot be mistaken for task 0.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TaskNum() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableSO_ITEMS.TaskNumColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TaskNum' in table 'SO_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableSO_ITEMS.TaskNumColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Quantity is read as Double, so fractional amounts survive. A stored 2.5 returns 2.5,
        ''' unlike the Integer properties, which would round it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Quan() As Double
            Get
                Try 
                    Return CType(Me(Me.tableSO_ITEMS.QuanColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Quan' in table 'SO_ITEMS' is DBNull.", e)
                End Try
            End Get
            Set
                ' The assignment goes through DataRow conversion to the column's type. A value the
                ' column cannot hold raises ArgumentException, and the row keeps its old quantity.
                Me(Me.tableSO_ITEMS.QuanColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
