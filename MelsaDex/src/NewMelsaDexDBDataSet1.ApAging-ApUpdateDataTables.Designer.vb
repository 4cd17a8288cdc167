Imports System.Xml.Schema

Partial Public Class NewMelsaDexDBDataSet1
    Inherits DataSet

    Partial Public Class ApAgingDataTable
        Inherits TypedTableBase(Of ApAgingRow)

        ''' <summary>
        ''' Deleting and Deleted are raised from OnRowDeleting and OnRowDeleted below, around a
        ''' row's deletion, with the affected row cast to ApAgingRow.
        ''' </summary>
        Public Event ApAgingRowDeleting As ApAgingRowChangeEventHandler

        Public Event ApAgingRowDeleted As ApAgingRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddApAgingRow(ByVal row As ApAgingRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddApAgingRow(ByVal VendNum As String, ByVal VendName As String, ByVal TotAp As Decimal, ByVal Current As Decimal, ByVal LessThan30 As Decimal, ByVal _30to60 As Decimal, ByVal _60to90 As Decimal, ByVal Ovr90 As Decimal) As ApAgingRow
            ' NewRow goes through NewRowFromBuilder below, which is why the cast to ApAgingRow
            ' succeeds.
            Dim rowApAgingRow As ApAgingRow = CType(Me.NewRow, ApAgingRow)
            ' Array positions follow the column order set in InitClass: VendNum, VendName, TotAp,
            ' Current, LessThan30, 30to60, 60to90, Ovr90. Reordering either side puts amounts in
            ' the wrong age bucket. Nothing checks that TotAp equals the bucket sum, so TotAp 100
            ' with buckets 40, 30, 20 and 5 is stored as given.
            Dim columnValuesArray() As Object = New Object() {VendNum, VendName, TotAp, Current, LessThan30, _30to60, _60to90, Ovr90}
            rowApAgingRow.ItemArray = columnValuesArray
            ' Rows.Add raises the changing and changed events, so subscribers first see the row
            ' with all eight values already in place.
            Me.Rows.Add(rowApAgingRow)
            Return rowApAgingRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As DataTable
            ' The base Clone copies the schema into a table made by CreateInstance; no rows are
            ' copied.
            Dim cln As ApAgingDataTable = CType(MyBase.Clone, ApAgingDataTable)
            ' Rebinds the cached column fields to the clone's own columns by name. Without it, the
            ' clone's typed accessors could refer to columns of a different table.
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As DataTable
            ' The base class calls this when it needs an empty table of the same type, as in
            ' Clone, so the copy stays an ApAgingDataTable.
            Return New ApAgingDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Lookup is by column name. A name not in the collection leaves the field Nothing
            ' rather than throwing, so a renamed column shows up later as a null reference.
            Me.columnVendNum = MyBase.Columns("VendNum")
            Me.columnVendName = MyBase.Columns("VendName")
            Me.columnTotAp = MyBase.Columns("TotAp")
            Me.columnCurrent = MyBase.Columns("Current")
            Me.columnLessThan30 = MyBase.Columns("LessThan30")
            Me.column30to60 = MyBase.Columns("30to60")
            Me.column60to90 = MyBase.Columns("60to90")
            Me.columnOvr90 = MyBase.Columns("Ovr90")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' Columns are added in the order that AddApAgingRow's value array relies on. Each is
            ' element-mapped with no expression, so every value is stored, never computed.
            Me.columnVendNum = New DataColumn("VendNum", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendNum)
            Me.columnVendName = New DataColumn("VendName", GetType(System.String), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendName)
            Me.columnTotAp = New DataColumn("TotAp", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotAp)
            Me.columnCurrent = New DataColumn("Current", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrent)
            Me.columnLessThan30 = New DataColumn("LessThan30", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLessThan30)
            Me.column30to60 = New DataColumn("30to60", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            ' These extended properties record the field name and the column name for the columns
            ' whose names begin with a digit. They travel with the column and do not affect stored
            ' values.
            Me.column30to60.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column30to60")
            Me.column30to60.ExtendedProperties.Add("Generator_UserColumnName", "30to60")
            MyBase.Columns.Add(Me.column30to60)
            Me.column60to90 = New DataColumn("60to90", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            Me.column60to90.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column60to90")
            Me.column60to90.ExtendedProperties.Add("Generator_UserColumnName", "60to90")
            MyBase.Columns.Add(Me.column60to90)
            Me.columnOvr90 = New DataColumn("Ovr90", GetType(System.Decimal), Nothing, System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvr90)
            ' MaxLength applies only to the two string columns. A vendor number or name longer
            ' than 50 characters is rejected with an exception by the time the row is added. The
            ' decimal amount columns have no length limit.
            Me.columnVendNum.MaxLength = 50
            Me.columnVendName.MaxLength = 50
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewApAgingRow() As ApAgingRow
            ' The row is detached: it has the table's columns, with values starting as DBNull, but
            ' is not in Rows until passed to AddApAgingRow.
            Return CType(Me.NewRow, ApAgingRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As DataRowBuilder) As DataRow
            ' Overriding this makes every row the table creates an ApAgingRow, which every CType
            ' to ApAgingRow in this class depends on.
            Return New ApAgingRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As System.Type
            ' Tells the base class which element type to use for the row arrays it builds.
            Return GetType(ApAgingRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As DataRowChangeEventArgs)
            ' The base call fires the untyped RowChanged event first. The typed event follows only
            ' when a handler is attached, so untyped handlers always see a change before typed
            ' ones.
            MyBase.OnRowChanged(e)
            If (Not (Me.ApAgingRowChangedEvent) Is Nothing) Then
                RaiseEvent ApAgingRowChanged(Me, New ApAgingRowChangeEvent(CType(e.Row, ApAgingRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As DataRowChangeEventArgs)
            ' Runs before the change is committed; an exception thrown by a handler of either
            ' event stops the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.ApAgingRowChangingEvent) Is Nothing) Then
                RaiseEvent ApAgingRowChanging(Me, New ApAgingRowChangeEvent(CType(e.Row, ApAgingRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As DataRowChangeEventArgs)
            ' e.Row has already been deleted, so reading its current values here throws; only its
            ' original values remain.
            MyBase.OnRowDeleted(e)
            If (Not (Me.ApAgingRowDeletedEvent) Is Nothing) Then
                RaiseEvent ApAgingRowDeleted(Me, New ApAgingRowChangeEvent(CType(e.Row, ApAgingRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As DataRowChangeEventArgs)
            ' Raised before the row's state changes, so handlers can still read its values here.
            MyBase.OnRowDeleting(e)
            If (Not (Me.ApAgingRowDeletingEvent) Is Nothing) Then
                RaiseEvent ApAgingRowDeleting(Me, New ApAgingRowChangeEvent(CType(e.Row, ApAgingRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveApAgingRow(ByVal row As ApAgingRow)
            ' Rows.Remove takes the row out at once instead of marking it Deleted, so no deletion
            ' is left for a later adapter update.
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As XmlSchemaSet) As XmlSchemaComplexType
            Dim type As XmlSchemaComplexType = New XmlSchemaComplexType
            Dim sequence As XmlSchemaSequence = New XmlSchemaSequence
            Dim ds As NewMelsaDexDBDataSet1 = New NewMelsaDexDBDataSet1
            ' The first wildcard admits zero or more elements from the XML Schema namespace;
            ' MaxOccurs of Decimal.MaxValue means unbounded. Lax processing means content with no
            ' known declaration is not rejected.
            Dim any1 As XmlSchemaAny = New XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            ' The second wildcard requires exactly one element from the diffgram namespace, the
            ' format DataSet uses for row data and change state.
            Dim any2 As XmlSchemaAny = New XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            ' The two fixed attributes carry the dataset's namespace and this table's type name
            ' alongside the wildcards.
            Dim attribute1 As XmlSchemaAttribute = New XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As XmlSchemaAttribute = New XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ApAgingDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            ' Each call builds a new dataset only to obtain its serializable schema and namespace.
            Dim dsSchema As XmlSchema = ds.GetSchemaSerializable
            ' A schema for this namespace may already be in the set from an earlier call or
            ' another table. The comparison below avoids adding it twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As System.IO.MemoryStream = New System.IO.MemoryStream
                Dim s2 As System.IO.MemoryStream = New System.IO.MemoryStream
                Try
                    Dim schema As XmlSchema = Nothing
                    ' Schemas are compared as written bytes rather than as objects, since
                    ' identical content can sit in distinct XmlSchema instances.
                    dsSchema.Write(s1)
                    Dim schemas As IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current, XmlSchema)
                        ' Truncating s2 ensures it holds only the current candidate, not bytes
                        ' left from the previous one.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length cannot match, so the byte loop runs only
                        ' when the lengths are equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            ' Each ReadByte advances both streams together. The loop stops at the
                            ' first differing byte, leaving s1 short of its end, or after the last
                            ' byte.
                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            ' Reaching the end of s1 means every byte matched, for example two
                            ' 4,000-byte writes with no difference. The type is then returned
                            ' without adding the schema again.
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    ' Both streams are closed on every path, including the early return from
                    ' inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            ' Reached when the namespace was absent or no stored schema matched byte for byte. The
            ' dataset schema is then added so the set contains what the returned type refers to.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class apbalanceDataTable
        Inherits Global.System.Data.TypedTableBase(Of apbalanceRow)

        ''' <summary>
        ''' Fields for the balance check: vendor number and name, ApVal, SumPbls, Variance, and the
        ''' HinvoiceNum and HinvoiceVal pair. InitClass sets them and InitVars rebinds them.
        ''' </summary>
        Private columnVendNum As Global.System.Data.DataColumn

        Private columnVendName As Global.System.Data.DataColumn

        Private columnApVal As Global.System.Data.DataColumn

        Private columnSumPbls As Global.System.Data.DataColumn

        ''' <summary>
        ''' Variance is a plain stored column with no expression. It holds whatever the caller
        ''' passes and is not derived from ApVal and SumPbls here.
        ''' </summary>
        Private columnVariance As Global.System.Data.DataColumn

        Private columnHinvoiceNum As Global.System.Data.DataColumn

        Private columnHinvoiceVal As Global.System.Data.DataColumn

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "apbalance"
            ' BeginInit and EndInit bracket InitClass, so the columns are added while the table is
            ' in initialization mode.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source overrides its
            ' dataset's value, so a value it merely inherits stays inherited here too.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name through ToString.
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

        ''' <summary>
        ''' The column properties return the cached fields, which are Nothing if InitVars could not
        ''' find the named column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VendNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendNum
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VendNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendName
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ApValColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApVal
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SumPblsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSumPbls
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VarianceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVariance
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HinvoiceNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHinvoiceNum
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HinvoiceValColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHinvoiceVal
            End Get
        End Property

        ''' <summary>
        ''' Count is Rows.Count, which includes rows marked Deleted until their changes are
        ''' accepted. Browsable(false) keeps it out of property grids.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property

        ''' <summary>
        ''' index is a zero-based position in Rows; outside 0 to Count - 1, the Rows indexer throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As apbalanceRow
            Get
                Return CType(Me.Rows(index),apbalanceRow)
            End Get
        End Property

        ''' <summary>
        ''' These typed events are raised from the OnRow overrides below. Each carries the row as
        ''' apbalanceRow together with its DataRowAction.
        ''' </summary>
        Public Event apbalanceRowChanging As apbalanceRowChangeEventHandler

        Public Event apbalanceRowChanged As apbalanceRowChangeEventHandler

        Public Event apbalanceRowDeleting As apbalanceRowChangeEventHandler

        Public Event apbalanceRowDeleted As apbalanceRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddapbalanceRow(ByVal row As apbalanceRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddapbalanceRow(ByVal VendNum As String, ByVal VendName As String, ByVal ApVal As Decimal, ByVal SumPbls As Decimal, ByVal Variance As Decimal, ByVal HinvoiceNum As String, ByVal HinvoiceVal As Decimal) As apbalanceRow
            Dim rowapbalanceRow As apbalanceRow = CType(Me.NewRow,apbalanceRow)
            ' The order must match InitClass: VendNum, VendName, ApVal, SumPbls, Variance,
            ' HinvoiceNum, HinvoiceVal. HinvoiceNum is a string between decimals, so a non-numeric
            ' invoice number placed in a decimal slot fails conversion.
            Dim columnValuesArray() As Object = New Object() {VendNum, VendName, ApVal, SumPbls, Variance, HinvoiceNum, HinvoiceVal}
            rowapbalanceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowapbalanceRow)
            Return rowapbalanceRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As apbalanceDataTable = CType(MyBase.Clone,apbalanceDataTable)
            ' Without this rebinding, the clone's column properties would not point at the clone's
            ' own columns.
            cln.InitVars
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Makes base copies such as Clone produce an apbalanceDataTable, whose constructor
            ' already builds the seven columns.
            Return New apbalanceDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Uses the same names InitClass gives the columns. Renaming a column in one place but
            ' not the other leaves the matching field Nothing.
            Me.columnVendNum = MyBase.Columns("VendNum")
            Me.columnVendName = MyBase.Columns("VendName")
            Me.columnApVal = MyBase.Columns("ApVal")
            Me.columnSumPbls = MyBase.Columns("SumPbls")
            Me.columnVariance = MyBase.Columns("Variance")
            Me.columnHinvoiceNum = MyBase.Columns("HinvoiceNum")
            Me.columnHinvoiceVal = MyBase.Columns("HinvoiceVal")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' Three string columns and four decimal columns, none computed, in the order
            ' AddapbalanceRow fills them.
            Me.columnVendNum = New Global.System.Data.DataColumn("VendNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendNum)
            Me.columnVendName = New Global.System.Data.DataColumn("VendName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendName)
            Me.columnApVal = New Global.System.Data.DataColumn("ApVal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApVal)
            Me.columnSumPbls = New Global.System.Data.DataColumn("SumPbls", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSumPbls)
            Me.columnVariance = New Global.System.Data.DataColumn("Variance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVariance)
            Me.columnHinvoiceNum = New Global.System.Data.DataColumn("HinvoiceNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHinvoiceNum)
            Me.columnHinvoiceVal = New Global.System.Data.DataColumn("HinvoiceVal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHinvoiceVal)
            Me.columnVendNum.MaxLength = 50
            Me.columnVendName.MaxLength = 50
            ' The invoice number shares the 50-character limit with the vendor fields.
            Me.columnHinvoiceNum.MaxLength = 50
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewapbalanceRow() As apbalanceRow
            ' The row is detached until passed to AddapbalanceRow, and its values start as DBNull.
            Return CType(Me.NewRow,apbalanceRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Required for every cast to apbalanceRow in this class.
            Return New apbalanceRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(apbalanceRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Untyped RowChanged handlers run first, then the typed event when a handler is
            ' attached.
            MyBase.OnRowChanged(e)
            If (Not (Me.apbalanceRowChangedEvent) Is Nothing) Then
                RaiseEvent apbalanceRowChanged(Me, New apbalanceRowChangeEvent(CType(e.Row,apbalanceRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.apbalanceRowChangingEvent) Is Nothing) Then
                RaiseEvent apbalanceRowChanging(Me, New apbalanceRowChangeEvent(CType(e.Row,apbalanceRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.apbalanceRowDeletedEvent) Is Nothing) Then
                RaiseEvent apbalanceRowDeleted(Me, New apbalanceRowChangeEvent(CType(e.Row,apbalanceRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Handlers here can still read the row's values; after deletion, only the original
            ' version remains.
            MyBase.OnRowDeleting(e)
            If (Not (Me.apbalanceRowDeletingEvent) Is Nothing) Then
                RaiseEvent apbalanceRowDeleting(Me, New apbalanceRowChangeEvent(CType(e.Row,apbalanceRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveapbalanceRow(ByVal row As apbalanceRow)
            ' Removes the row outright, unlike the row's Delete, which leaves a deletion for an
            ' adapter to send.
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As NewMelsaDexDBDataSet1 = New NewMelsaDexDBDataSet1()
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
            ' The fixed name equals this class name, telling the two tables' schema types apart.
            attribute2.FixedValue = "apbalanceDataTable"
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
                            
                            ' For example, a mismatch at the tenth byte of 2,000 ends the loop
                            ' with s1.Position at 10, not 2,000, so that schema is passed over.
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
            ' After the first add, later calls find the byte-identical copy and return early, so
            ' the set keeps one copy per distinct schema.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ApUpdateDataTable
        Inherits Global.System.Data.TypedTableBase(Of ApUpdateRow)

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' BeginInit and EndInit bracket the column setup done by InitClass, after the name
            ' "ApUpdate" is set.
            Me.TableName = "ApUpdate"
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

        ''' <summary>
        ''' Returns Nothing until InitClass or InitVars has set the field.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VENDNUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVENDNUM
            End Get
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VENDNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVENDNAME
            End Get
        End Property

    End Class

End Class
