Partial Public Class NewMelsaDexDBDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class YRADJUSTDataTable
        Inherits Global.System.Data.TypedTableBase(Of YRADJUSTRow)
        
        Private columnIdNum As Global.System.Data.DataColumn
        
        Private columnActnum As Global.System.Data.DataColumn
        
        Private columnCommonNum As Global.System.Data.DataColumn
        
        Private columnDebit As Global.System.Data.DataColumn
        
        Private columnCredit As Global.System.Data.DataColumn
        
        Private columnActval As Global.System.Data.DataColumn
        
        Private columnDetail As Global.System.Data.DataColumn
        
        Private columnPeriodEnd As Global.System.Data.DataColumn
        
        Private columnFlag As Global.System.Data.DataColumn
        
        Private columnADJYEAR As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "YRADJUST"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IdNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIdNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActnumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActnum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CommonNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCommonNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DebitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDebit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CreditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCredit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActvalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DetailColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDetail
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PeriodEndColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPeriodEnd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FlagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFlag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADJYEARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADJYEAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As YRADJUSTRow
            Get
                Return CType(Me.Rows(index),YRADJUSTRow)
            End Get
        End Property
        
        Public Event YRADJUSTRowChanging As YRADJUSTRowChangeEventHandler
        
        Public Event YRADJUSTRowChanged As YRADJUSTRowChangeEventHandler
        
        Public Event YRADJUSTRowDeleting As YRADJUSTRowChangeEventHandler
        
        Public Event YRADJUSTRowDeleted As YRADJUSTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddYRADJUSTRow(ByVal row As YRADJUSTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddYRADJUSTRow(ByVal Actnum As String, ByVal CommonNum As String, ByVal Debit As Decimal, ByVal Credit As Decimal, ByVal Actval As Decimal, ByVal Detail As String, ByVal PeriodEnd As Boolean, ByVal Flag As Boolean, ByVal ADJYEAR As String) As YRADJUSTRow
            Dim rowYRADJUSTRow As YRADJUSTRow = CType(Me.NewRow,YRADJUSTRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Actnum, CommonNum, Debit, Credit, Actval, Detail, PeriodEnd, Flag, ADJYEAR}
            rowYRADJUSTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowYRADJUSTRow)
            Return rowYRADJUSTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByIdNum(ByVal IdNum As Integer) As YRADJUSTRow
            Return CType(Me.Rows.Find(New Object() {IdNum}),YRADJUSTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As YRADJUSTDataTable = CType(MyBase.Clone,YRADJUSTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New YRADJUSTDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnIdNum = MyBase.Columns("IdNum")
            Me.columnActnum = MyBase.Columns("Actnum")
            Me.columnCommonNum = MyBase.Columns("CommonNum")
            Me.columnDebit = MyBase.Columns("Debit")
            Me.columnCredit = MyBase.Columns("Credit")
            Me.columnActval = MyBase.Columns("Actval")
            Me.columnDetail = MyBase.Columns("Detail")
            Me.columnPeriodEnd = MyBase.Columns("PeriodEnd")
            Me.columnFlag = MyBase.Columns("Flag")
            Me.columnADJYEAR = MyBase.Columns("ADJYEAR")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnIdNum = New Global.System.Data.DataColumn("IdNum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIdNum)
            Me.columnActnum = New Global.System.Data.DataColumn("Actnum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActnum)
            Me.columnCommonNum = New Global.System.Data.DataColumn("CommonNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCommonNum)
            Me.columnDebit = New Global.System.Data.DataColumn("Debit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDebit)
            Me.columnCredit = New Global.System.Data.DataColumn("Credit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCredit)
            Me.columnActval = New Global.System.Data.DataColumn("Actval", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActval)
            Me.columnDetail = New Global.System.Data.DataColumn("Detail", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDetail)
            Me.columnPeriodEnd = New Global.System.Data.DataColumn("PeriodEnd", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPeriodEnd)
            Me.columnFlag = New Global.System.Data.DataColumn("Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag)
            Me.columnADJYEAR = New Global.System.Data.DataColumn("ADJYEAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADJYEAR)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnIdNum}, true))
            Me.columnIdNum.AutoIncrement = true
            Me.columnIdNum.AutoIncrementSeed = -1
            Me.columnIdNum.AutoIncrementStep = -1
            Me.columnIdNum.AllowDBNull = false
            Me.columnIdNum.Unique = true
            Me.columnActnum.MaxLength = 255
            Me.columnCommonNum.MaxLength = 50
            Me.columnDetail.MaxLength = 255
            Me.columnADJYEAR.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewYRADJUSTRow() As YRADJUSTRow
            Return CType(Me.NewRow,YRADJUSTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New YRADJUSTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(YRADJUSTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.YRADJUSTRowChangedEvent) Is Nothing) Then
                RaiseEvent YRADJUSTRowChanged(Me, New YRADJUSTRowChangeEvent(CType(e.Row,YRADJUSTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.YRADJUSTRowChangingEvent) Is Nothing) Then
                RaiseEvent YRADJUSTRowChanging(Me, New YRADJUSTRowChangeEvent(CType(e.Row,YRADJUSTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.YRADJUSTRowDeletedEvent) Is Nothing) Then
                RaiseEvent YRADJUSTRowDeleted(Me, New YRADJUSTRowChangeEvent(CType(e.Row,YRADJUSTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.YRADJUSTRowDeletingEvent) Is Nothing) Then
                RaiseEvent YRADJUSTRowDeleting(Me, New YRADJUSTRowChangeEvent(CType(e.Row,YRADJUSTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveYRADJUSTRow(ByVal row As YRADJUSTRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As NewMelsaDexDBDataSet = New NewMelsaDexDBDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "YRADJUSTDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ACCUMULATORRow
        Inherits Global.System.Data.DataRow
        
        Private tableACCUMULATOR As ACCUMULATORDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableACCUMULATOR = CType(Me.Table,ACCUMULATORDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableACCUMULATOR.CustNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustNum' in table 'ACCUMULATOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACCUMULATOR.CustNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TtlPurch() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableACCUMULATOR.TtlPurchColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TtlPurch' in table 'ACCUMULATOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACCUMULATOR.TtlPurchColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CarCount() As Single
            Get
                Try 
                    Return CType(Me(Me.tableACCUMULATOR.CarCountColumn),Single)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CarCount' in table 'ACCUMULATOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACCUMULATOR.CarCountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fleet() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tableACCUMULATOR.FleetColumn),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fleet' in table 'ACCUMULATOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACCUMULATOR.FleetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PerCenSales() As Double
            Get
                Try 
                    Return CType(Me(Me.tableACCUMULATOR.PerCenSalesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PerCenSales' in table 'ACCUMULATOR' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableACCUMULATOR.PerCenSalesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustNumNull() As Boolean
            Return Me.IsNull(Me.tableACCUMULATOR.CustNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustNumNull()
            Me(Me.tableACCUMULATOR.CustNumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTtlPurchNull() As Boolean
            Return Me.IsNull(Me.tableACCUMULATOR.TtlPurchColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTtlPurchNull()
            Me(Me.tableACCUMULATOR.TtlPurchColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCarCountNull() As Boolean
            Return Me.IsNull(Me.tableACCUMULATOR.CarCountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCarCountNull()
            Me(Me.tableACCUMULATOR.CarCountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFleetNull() As Boolean
            Return Me.IsNull(Me.tableACCUMULATOR.FleetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFleetNull()
            Me(Me.tableACCUMULATOR.FleetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPerCenSalesNull() As Boolean
            Return Me.IsNull(Me.tableACCUMULATOR.PerCenSalesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPerCenSalesNull()
            Me(Me.tableACCUMULATOR.PerCenSalesColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AGEINGRow
        Inherits Global.System.Data.DataRow
        
        Private tableAGEING As AGEINGDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAGEING = CType(Me.Table,AGEINGDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustNum() As String
            Get
                Try 
                    Return CType(Me(Me.tableAGEING.CustNumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustNum' in table 'AGEING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGEING.CustNumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CustName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAGEING.CustNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CustName' in table 'AGEING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGEING.CustNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TotalAr() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAGEING.TotalArColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TotalAr' in table 'AGEING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGEING.TotalArColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Current() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAGEING.CurrentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Current' in table 'AGEING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGEING.CurrentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _1to30() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAGEING._1to30Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '1to30' in table 'AGEING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGEING._1to30Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _30to60() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAGEING._30to60Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '30to60' in table 'AGEING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGEING._30to60Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _60to90() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAGEING._60to90Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column '60to90' in table 'AGEING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGEING._60to90Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Past90() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAGEING.Past90Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Past90' in table 'AGEING' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAGEING.Past90Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCustNumNull() As Boolean
            Return Me.IsNull(Me.tableAGEING.CustNumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCustNumNull()
            Me(Me.tableAGEING.CustNumColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
