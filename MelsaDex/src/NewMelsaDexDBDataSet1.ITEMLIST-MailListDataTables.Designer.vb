Option Strict Off
Option Explicit On

Partial Public Class NewMelsaDexDBDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ITEMLISTDataTable
        Inherits Global.System.Data.TypedTableBase(Of ITEMLISTRow)
        
        ''' <summary>
        ''' Raised from OnRowDeleting before a row is marked deleted, so handlers still see its
        ''' current values.
        ''' </summary>
        Public Event ITEMLISTRowDeleting As ITEMLISTRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the row's state has become Deleted.
        ''' </summary>
        Public Event ITEMLISTRowDeleted As ITEMLISTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddITEMLISTRow(ByVal row As ITEMLISTRow)
            ' Rows.Add rejects a row that already belongs to a table. It also throws if the row
            ' breaks the SysPartId constraint or a MaxLength limit.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddITEMLISTRow(ByVal PartNo As String, ByVal PartName As String, ByVal OnHand As Integer, ByVal LastCost As Decimal, ByVal ListPrice As Decimal, ByVal VendNum As String, ByVal VendName As String, ByVal LastPurDate As Date, ByVal Taxable As Boolean, ByVal PriceType As String, ByVal Margin As Double, ByVal UnitMeas As String, ByVal StockItem As Boolean, ByVal Minimum As Integer, ByVal Maximum As Integer, ByVal Flag As Integer, ByVal _12MoSales As Integer, ByVal Obsolete As Boolean, ByVal StdPak As String, ByVal MultiColor As Boolean, ByVal ColorCode As String) As ITEMLISTRow
            ' NewRow goes through NewRowFromBuilder, so the cast to ITEMLISTRow always succeeds
            ' for rows made by this table.
            Dim rowITEMLISTRow As ITEMLISTRow = CType(Me.NewRow,ITEMLISTRow)
            ' The array order must match the order in which InitClass adds the columns. Nothing in
            ' the first slot leaves SysPartId to its auto-increment. For example, the first row
            ' added gets -1 and the second gets -2.
            Dim columnValuesArray() As Object = New Object() {Nothing, PartNo, PartName, OnHand, LastCost, ListPrice, VendNum, VendName, LastPurDate, Taxable, PriceType, Margin, UnitMeas, StockItem, Minimum, Maximum, Flag, _12MoSales, Obsolete, StdPak, MultiColor, ColorCode}
            ' Assigning ItemArray converts and checks every value against its column. For
            ' instance, a 51-character PartNo throws here, before the row is added.
            rowITEMLISTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowITEMLISTRow)
            Return rowITEMLISTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySysPartId(ByVal SysPartId As Integer) As ITEMLISTRow
            ' Rows.Find needs a primary key, which the UniqueConstraint in InitClass sets to
            ' SysPartId. The method returns Nothing when no row has that id.
            Return CType(Me.Rows.Find(New Object() {SysPartId}),ITEMLISTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone copies the schema into a new instance from CreateInstance, but leaves
            ' the column fields of that copy unset.
            Dim cln As ITEMLISTDataTable = CType(MyBase.Clone,ITEMLISTDataTable)
            ' Without this rebinding, every column field of the clone would stay Nothing. Anything
            ' that reads them through the table would then fail.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this when it needs an empty table of the same type, for example
            ' during Clone.
            Return New ITEMLISTDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Looks each column up by name. A name that is not in Columns yields Nothing, so the
            ' names here must match those in InitClass exactly.
            Me.columnSysPartId = MyBase.Columns("SysPartId")
            Me.columnPartNo = MyBase.Columns("PartNo")
            Me.columnPartName = MyBase.Columns("PartName")
            Me.columnOnHand = MyBase.Columns("OnHand")
            Me.columnLastCost = MyBase.Columns("LastCost")
            Me.columnListPrice = MyBase.Columns("ListPrice")
            Me.columnVendNum = MyBase.Columns("VendNum")
            Me.columnVendName = MyBase.Columns("VendName")
            Me.columnLastPurDate = MyBase.Columns("LastPurDate")
            Me.columnTaxable = MyBase.Columns("Taxable")
            Me.columnPriceType = MyBase.Columns("PriceType")
            Me.columnMargin = MyBase.Columns("Margin")
            Me.columnUnitMeas = MyBase.Columns("UnitMeas")
            Me.columnStockItem = MyBase.Columns("StockItem")
            Me.columnMinimum = MyBase.Columns("Minimum")
            Me.columnMaximum = MyBase.Columns("Maximum")
            Me.columnFlag = MyBase.Columns("Flag")
            Me.column12MoSales = MyBase.Columns("12MoSales")
            Me.columnObsolete = MyBase.Columns("Obsolete")
            Me.columnStdPak = MyBase.Columns("StdPak")
            Me.columnMultiColor = MyBase.Columns("MultiColor")
            Me.columnColorCode = MyBase.Columns("ColorCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' The order of the Columns.Add calls fixes the ItemArray order used by AddITEMLISTRow,
            ' with SysPartId first.
            Me.columnSysPartId = New Global.System.Data.DataColumn("SysPartId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysPartId)
            Me.columnPartNo = New Global.System.Data.DataColumn("PartNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartNo)
            Me.columnPartName = New Global.System.Data.DataColumn("PartName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartName)
            Me.columnOnHand = New Global.System.Data.DataColumn("OnHand", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOnHand)
            Me.columnLastCost = New Global.System.Data.DataColumn("LastCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastCost)
            Me.columnListPrice = New Global.System.Data.DataColumn("ListPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnListPrice)
            Me.columnVendNum = New Global.System.Data.DataColumn("VendNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendNum)
            Me.columnVendName = New Global.System.Data.DataColumn("VendName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendName)
            Me.columnLastPurDate = New Global.System.Data.DataColumn("LastPurDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastPurDate)
            Me.columnTaxable = New Global.System.Data.DataColumn("Taxable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxable)
            Me.columnPriceType = New Global.System.Data.DataColumn("PriceType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPriceType)
            Me.columnMargin = New Global.System.Data.DataColumn("Margin", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMargin)
            Me.columnUnitMeas = New Global.System.Data.DataColumn("UnitMeas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitMeas)
            Me.columnStockItem = New Global.System.Data.DataColumn("StockItem", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStockItem)
            Me.columnMinimum = New Global.System.Data.DataColumn("Minimum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMinimum)
            Me.columnMaximum = New Global.System.Data.DataColumn("Maximum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaximum)
            Me.columnFlag = New Global.System.Data.DataColumn("Flag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag)
            Me.column12MoSales = New Global.System.Data.DataColumn("12MoSales", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            ' These extended properties keep the member name apart from the column name, since
            ' "12MoSales" cannot serve as an identifier.
            Me.column12MoSales.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column12MoSales")
            Me.column12MoSales.ExtendedProperties.Add("Generator_UserColumnName", "12MoSales")
            MyBase.Columns.Add(Me.column12MoSales)
            Me.columnObsolete = New Global.System.Data.DataColumn("Obsolete", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObsolete)
            Me.columnStdPak = New Global.System.Data.DataColumn("StdPak", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStdPak)
            Me.columnMultiColor = New Global.System.Data.DataColumn("MultiColor", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMultiColor)
            Me.columnColorCode = New Global.System.Data.DataColumn("ColorCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorCode)
            ' The final True makes this constraint the table's primary key on SysPartId.
            ' FindBySysPartId depends on that key, and adding a duplicate SysPartId throws.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSysPartId}, true))
            Me.columnSysPartId.AutoIncrement = true
            ' With seed -1 and step -1, rows created in this table receive -1, -2, -3 and so on.
            ' Ids made here are therefore always negative.
            Me.columnSysPartId.AutoIncrementSeed = -1
            Me.columnSysPartId.AutoIncrementStep = -1
            ' A row whose SysPartId is DBNull is rejected when it is added.
            Me.columnSysPartId.AllowDBNull = false
            Me.columnSysPartId.Unique = true
            ' Setting a string longer than 50 characters in any of these columns throws
            ' ArgumentException. The numeric, date and Boolean columns get no length limit.
            Me.columnPartNo.MaxLength = 50
            Me.columnPartName.MaxLength = 50
            Me.columnVendNum.MaxLength = 50
            Me.columnVendName.MaxLength = 50
            Me.columnPriceType.MaxLength = 50
            Me.columnUnitMeas.MaxLength = 50
            Me.columnStdPak.MaxLength = 50
            Me.columnColorCode.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewITEMLISTRow() As ITEMLISTRow
            ' Returns a detached row that already has this table's schema. It does not appear in
            ' Rows until it is passed to AddITEMLISTRow.
            Return CType(Me.NewRow,ITEMLISTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' DataTable calls this for every new row. That is why the casts to ITEMLISTRow
            ' elsewhere in the class hold.
            Return New ITEMLISTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class which row type to use when it builds typed row arrays.
            Return GetType(ITEMLISTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so plain RowChanged subscribers are notified before the
            ' typed ITEMLISTRowChanged event.
            MyBase.OnRowChanged(e)
            ' The typed event args are built only when someone is listening, which avoids an
            ' allocation on every change.
            If (Not (Me.ITEMLISTRowChangedEvent) Is Nothing) Then
                RaiseEvent ITEMLISTRowChanged(Me, New ITEMLISTRowChangeEvent(CType(e.Row,ITEMLISTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' This runs before the change is applied. The base handler goes first, then the typed
            ' event, and any exception thrown by a handler stops the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.ITEMLISTRowChangingEvent) Is Nothing) Then
                RaiseEvent ITEMLISTRowChanging(Me, New ITEMLISTRowChangeEvent(CType(e.Row,ITEMLISTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' At this point the row is already in the Deleted state, so handlers should read its
            ' values with DataRowVersion.Original.
            MyBase.OnRowDeleted(e)
            If (Not (Me.ITEMLISTRowDeletedEvent) Is Nothing) Then
                RaiseEvent ITEMLISTRowDeleted(Me, New ITEMLISTRowChangeEvent(CType(e.Row,ITEMLISTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base RowDeleting event fires first. If a handler throws, the row is not deleted.
            MyBase.OnRowDeleting(e)
            If (Not (Me.ITEMLISTRowDeletingEvent) Is Nothing) Then
                RaiseEvent ITEMLISTRowDeleting(Me, New ITEMLISTRowChangeEvent(CType(e.Row,ITEMLISTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveITEMLISTRow(ByVal row As ITEMLISTRow)
            ' Rows.Remove deletes the row and accepts the change at once. The row leaves the
            ' collection and is no longer tracked as a pending deletion.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            ' Describes this table to XML serialization as a complex type. It holds any XML Schema
            ' content, followed by a diffgram element, and is tagged with the data set's namespace
            ' and this table's type name.
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A new data set instance is built only so that its Namespace and its serializable
            ' schema can be read.
            Dim ds As NewMelsaDexDBDataSet1 = New NewMelsaDexDBDataSet1()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Allows zero or more elements from the XML Schema namespace. Lax processing validates
            ' them only when a matching schema is known.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            ' Exactly one element from the DataSet diffgram namespace is required, since MinOccurs
            ' is 1 and MaxOccurs keeps its default.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' FixedValue ties the emitted namespace attribute to the data set's namespace, so
            ' readers can match the table to its data set.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ITEMLISTDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' This check stops the same data set schema from being added to the schema set twice,
            ' for example when both tables of the data set are described.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' The data set's schema is written to s1 only once. Each candidate schema is
                    ' then compared against these bytes.
                    dsSchema.Write(s1)
                    ' Only the schemas that share the data set's target namespace are candidates
                    ' for being identical.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' Clearing s2 means each candidate is written to an empty stream, with no
                        ' leftover bytes from the previous one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different lengths cannot hold the same schema, so the byte
                        ' comparison is skipped for them.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' Both streams advance one byte per step while the bytes agree. For
                            ' example, a mismatch at the 40th of 1,200 bytes stops with Position
                            ' at 40, not 1,200, and the next schema is tried.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            ' Reaching the end of s1 means every byte was read equal. The schema
                            ' set already holds this schema, so it is returned without adding it
                            ' again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every exit, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when the namespace is absent or no identical schema was found. The schema is
            ' added here so that the type returned below can be resolved.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MailListDataTable
        Inherits Global.System.Data.TypedTableBase(Of MailListRow)
        
        ''' <summary>
        ''' Holds the CustNum column. InitClass creates it and InitVars rebinds it, as with the
        ''' other MailList column fields.
        ''' </summary>
        Private columnCustNum As Global.System.Data.DataColumn
        
        Private columnSirName As Global.System.Data.DataColumn
        
        Private columnFirstName As Global.System.Data.DataColumn
        
        Private columnLastName As Global.System.Data.DataColumn
        
        Private columnCustName As Global.System.Data.DataColumn
        
        Private columnAddress As Global.System.Data.DataColumn
        
        Private columnCity As Global.System.Data.DataColumn
        
        Private columnState As Global.System.Data.DataColumn
        
        Private columnZip As Global.System.Data.DataColumn
        
        Private columnPurchases As Global.System.Data.DataColumn
        
        Private columnLastPurch As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' The table name is set before InitClass. BeginInit and EndInit group the column setup
            ' into one initialization.
            Me.TableName = "MailList"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            ' Copies the settings of an existing table. Case sensitivity, locale and namespace are
            ' copied only when they differ from the data set's, so matching values stay inherited.
            ' table.DataSet must not be Nothing, or these comparisons throw.
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by their string names rather than by reference.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            ' Unlike the other constructors, this one adds no columns. The column fields stay
            ' Nothing unless InitVars later finds the columns by name.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from the serialized stream. InitVars then
            ' binds the fields to those restored columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustNumColumn() As Global.System.Data.DataColumn
            Get
                ' Returns the cached field. It is Nothing if the table was built by a path that
                ' never ran InitClass or InitVars, and the same holds for the column properties
                ' below.
                Return Me.columnCustNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SirNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSirName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PurchasesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPurchases
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastPurchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastPurch
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(False) hides Count from designer property grids. The value always equals
        ''' Rows.Count.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MailListRow
            Get
                ' An index outside 0 to Count - 1 throws from Rows. Every row is a MailListRow
                ' because of NewRowFromBuilder.
                Return CType(Me.Rows(index),MailListRow)
            End Get
        End Property
        
        ''' <summary>
        ''' Raised from OnRowChanging before a change is applied, so handlers see the row as it was.
        ''' </summary>
        Public Event MailListRowChanging As MailListRowChangeEventHandler
        
        Public Event MailListRowChanged As MailListRowChangeEventHandler
        
        ''' <summary>
        ''' Raised from OnRowDeleted after the row has been marked deleted.
        ''' </summary>
        Public Event MailListRowDeleted As MailListRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMailListRow(ByVal row As MailListRow)
            ' No unique constraint is declared on this table, so rows with the same CustNum are
            ' all accepted.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMailListRow(ByVal CustNum As String, ByVal SirName As String, ByVal FirstName As String, ByVal LastName As String, ByVal CustName As String, ByVal Address As String, ByVal City As String, ByVal State As String, ByVal Zip As String, ByVal Purchases As Decimal, ByVal LastPurch As Date) As MailListRow
            Dim rowMailListRow As MailListRow = CType(Me.NewRow,MailListRow)
            ' The array order must match the column order in InitClass, with CustNum first and
            ' LastPurch last. Every column gets a value, because none is auto-incremented.
            Dim columnValuesArray() As Object = New Object() {CustNum, SirName, FirstName, LastName, CustName, Address, City, State, Zip, Purchases, LastPurch}
            ' Each value is converted to its column type and checked against the 255-character
            ' limits before the row is added.
            rowMailListRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMailListRow)
            Return rowMailListRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MailListDataTable = CType(MyBase.Clone,MailListDataTable)
            ' Rebinds the column fields of the copy, which MyBase.Clone leaves unset.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Used by the base Clone to get an empty MailList table of the right type.
            Return New MailListDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' The names must match those given in InitClass. A missing name leaves its field
            ' Nothing.
            Me.columnCustNum = MyBase.Columns("CustNum")
            Me.columnSirName = MyBase.Columns("SirName")
            Me.columnFirstName = MyBase.Columns("FirstName")
            Me.columnLastName = MyBase.Columns("LastName")
            Me.columnCustName = MyBase.Columns("CustName")
            Me.columnAddress = MyBase.Columns("Address")
            Me.columnCity = MyBase.Columns("City")
            Me.columnState = MyBase.Columns("State")
            Me.columnZip = MyBase.Columns("Zip")
            Me.columnPurchases = MyBase.Columns("Purchases")
            Me.columnLastPurch = MyBase.Columns("LastPurch")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' The Columns.Add order here sets the ItemArray order that AddMailListRow relies on.
            Me.columnCustNum = New Global.System.Data.DataColumn("CustNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustNum)
            Me.columnSirName = New Global.System.Data.DataColumn("SirName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSirName)
            Me.columnFirstName = New Global.System.Data.DataColumn("FirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFirstName)
            Me.columnLastName = New Global.System.Data.DataColumn("LastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastName)
            Me.columnCustName = New Global.System.Data.DataColumn("CustName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCustName)
            Me.columnAddress = New Global.System.Data.DataColumn("Address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddress)
            Me.columnCity = New Global.System.Data.DataColumn("City", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCity)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnZip = New Global.System.Data.DataColumn("Zip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZip)
            Me.columnPurchases = New Global.System.Data.DataColumn("Purchases", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPurchases)
            Me.columnLastPurch = New Global.System.Data.DataColumn("LastPurch", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastPurch)
            ' A string longer than 255 characters in any text column throws ArgumentException when
            ' assigned. Purchases and LastPurch have no length limit.
            Me.columnCustNum.MaxLength = 255
            Me.columnSirName.MaxLength = 255
            Me.columnFirstName.MaxLength = 255
            Me.columnLastName.MaxLength = 255
            Me.columnCustName.MaxLength = 255
            Me.columnAddress.MaxLength = 255
            Me.columnCity.MaxLength = 255
            Me.columnState.MaxLength = 255
            Me.columnZip.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMailListRow() As MailListRow
            ' Returns a detached row with this table's columns. It becomes part of Rows only
            ' through AddMailListRow.
            Return CType(Me.NewRow,MailListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates is a MailListRow, which the casts in Item and the event
            ' handlers depend on.
            Return New MailListRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' Tells the base class to use MailListRow when it builds typed row arrays.
            Return GetType(MailListRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base RowChanged event fires before the typed MailListRowChanged event.
            MyBase.OnRowChanged(e)
            ' The typed event args are built only when handlers are attached.
            If (Not (Me.MailListRowChangedEvent) Is Nothing) Then
                RaiseEvent MailListRowChanged(Me, New MailListRowChangeEvent(CType(e.Row,MailListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' A handler that throws here cancels the pending change to the row.
            MyBase.OnRowChanging(e)
            If (Not (Me.MailListRowChangingEvent) Is Nothing) Then
                RaiseEvent MailListRowChanging(Me, New MailListRowChangeEvent(CType(e.Row,MailListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The deleted row's current values can no longer be read here, so handlers should use
            ' DataRowVersion.Original.
            MyBase.OnRowDeleted(e)
            If (Not (Me.MailListRowDeletedEvent) Is Nothing) Then
                ' The cast holds for every row in this table, since NewRowFromBuilder creates only
                ' MailListRow objects.
                RaiseEvent MailListRowDeleted(Me, New MailListRowChangeEvent(CType(e.Row,MailListRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
