Partial Public Class NewMelsaDexDBDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MailListDataTable
        Inherits Global.System.Data.TypedTableBase(Of MailListRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event MailListRowDeleting As MailListRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MailListRowDeletingEvent) Is Nothing) Then
                RaiseEvent MailListRowDeleting(Me, New MailListRowChangeEvent(CType(e.Row,MailListRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMailListRow(ByVal row As MailListRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim any3 as Global.System.Xml.Schema.XmlSchemaAny, any2 as Global.System.Xml.Schema.XmlSchemaAny
            dim attribute1 as Global.System.Xml.Schema.XmlSchemaAttribute
            dim attribute2 as Global.System.Xml.Schema.XmlSchemaAttribute
            dim ds as new NewMelsaDexDBDataSet1()
            dim schema as Global.System.Xml.Schema.XmlSchema
            dim elementte as Global.System.Xml.Schema.XmlSchemaComplexType = new Global.System.Xml.Schema.XmlSchemaComplexType()
            dim sequence as Global.System.Xml.Schema.XmlSchemaSequence  = new Global.System.Xml.Schema.XmlSchemaSequence()
            
            any3 = new Global.System.Xml.Schema.XmlSchemaAny()
            any3.Namespace = "http://www.w3.org/2001/XMLSchema"
            any3.MinOccurs = New Decimal(0)
            any3.MaxOccurs = Decimal.MaxValue
            any3.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any3)
            
            any2 = new Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            
            attribute1 = new Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            elementte.Attributes.Add(attribute1)
            
            attribute2 = new Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MailListDataTable"
            elementte.Attributes.Add(attribute2)
            
            elementte.Particle = sequence
            schema = ds.GetSchemaSerializable
            if xs.Contains(schema.TargetNamespace) then
                dim s1 as Global.System.IO.MemoryStream = new Global.System.IO.MemoryStream()
                dim s2 as Global.System.IO.MemoryStream = new Global.System.IO.MemoryStream()
                try 
                    dim schema1 as Global.System.Xml.Schema.XmlSchema = nothing
                    schema.Write(s1)
                    dim schemas as Global.System.Collections.IEnumerator = xs.Schemas(schema.TargetNamespace).GetEnumerator
                    do while schemas.MoveNext
                        schema1 = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema1.Write(s2)
                        if (s1.Length = s2.Length) then
                            s1.Position = 0
                            s2.Position = 0
                            
                            do while ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            loop
                            if (s1.Position = s1.Length) then
                                return elementte
                            end if
                        end if
                        
                    loop
                finally
                    if (Not (s1) is Nothing) then
                        s1.Close
                    end if
                    if (Not (s2) is Nothing) then
                        s2.Close
                    end if
                end try
            end if
            xs.Add(schema)
            return elementte
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MULTIMAILDataTable
        Inherits Global.System.Data.TypedTableBase(Of MULTIMAILRow)
        
        Private columnCUSTNUM As Global.System.Data.DataColumn
        
        Private columnEMAILADR As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MULTIMAIL"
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
        Public ReadOnly Property CUSTNUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCUSTNUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMAILADRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMAILADR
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MULTIMAILRow
            Get
                Return CType(Me.Rows(index),MULTIMAILRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event MULTIMAILRowChanging As MULTIMAILRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event MULTIMAILRowChanged As MULTIMAILRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event MULTIMAILRowDeleting As MULTIMAILRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event MULTIMAILRowDeleted As MULTIMAILRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMULTIMAILRow(ByVal row As MULTIMAILRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMULTIMAILRow(ByVal CUSTNUM As String, ByVal EMAILADR As String) As MULTIMAILRow
            Dim rowMULTIMAILRow As MULTIMAILRow = CType(Me.NewRow,MULTIMAILRow)
            Dim columnValuesArray() As Object = New Object() {CUSTNUM, EMAILADR}
            rowMULTIMAILRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMULTIMAILRow)
            Return rowMULTIMAILRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MULTIMAILDataTable = CType(MyBase.Clone,MULTIMAILDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MULTIMAILDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnCUSTNUM = MyBase.Columns("CUSTNUM")
            Me.columnEMAILADR = MyBase.Columns("EMAILADR")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnCUSTNUM = New Global.System.Data.DataColumn("CUSTNUM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCUSTNUM)
            Me.columnEMAILADR = New Global.System.Data.DataColumn("EMAILADR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMAILADR)
            Me.columnCUSTNUM.MaxLength = 50
            Me.columnEMAILADR.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMULTIMAILRow() As MULTIMAILRow
            Return CType(Me.NewRow,MULTIMAILRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MULTIMAILRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MULTIMAILRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MULTIMAILRowChangedEvent) Is Nothing) Then
                RaiseEvent MULTIMAILRowChanged(Me, New MULTIMAILRowChangeEvent(CType(e.Row,MULTIMAILRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MULTIMAILRowChangingEvent) Is Nothing) Then
                RaiseEvent MULTIMAILRowChanging(Me, New MULTIMAILRowChangeEvent(CType(e.Row,MULTIMAILRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MULTIMAILRowDeletedEvent) Is Nothing) Then
                RaiseEvent MULTIMAILRowDeleted(Me, New MULTIMAILRowChangeEvent(CType(e.Row,MULTIMAILRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MULTIMAILRowDeletingEvent) Is Nothing) Then
                RaiseEvent MULTIMAILRowDeleting(Me, New MULTIMAILRowChangeEvent(CType(e.Row,MULTIMAILRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMULTIMAILRow(ByVal row As MULTIMAILRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim any3 as Global.System.Xml.Schema.XmlSchemaAny, any2 as Global.System.Xml.Schema.XmlSchemaAny
            dim attribute1 as Global.System.Xml.Schema.XmlSchemaAttribute
            dim attribute2 as Global.System.Xml.Schema.XmlSchemaAttribute
            dim ds as new NewMelsaDexDBDataSet1()
            dim schema as Global.System.Xml.Schema.XmlSchema
            dim elementte as Global.System.Xml.Schema.XmlSchemaComplexType = new Global.System.Xml.Schema.XmlSchemaComplexType()
            dim sequence as Global.System.Xml.Schema.XmlSchemaSequence  = new Global.System.Xml.Schema.XmlSchemaSequence()
            
            any3 = new Global.System.Xml.Schema.XmlSchemaAny()
            any3.Namespace = "http://www.w3.org/2001/XMLSchema"
            any3.MinOccurs = New Decimal(0)
            any3.MaxOccurs = Decimal.MaxValue
            any3.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any3)
            
            any2 = new Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            
            attribute1 = new Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            elementte.Attributes.Add(attribute1)
            
            attribute2 = new Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MULTIMAILDataTable"
            elementte.Attributes.Add(attribute2)
            
            elementte.Particle = sequence
            schema = ds.GetSchemaSerializable
            if xs.Contains(schema.TargetNamespace) then
                dim s1 as Global.System.IO.MemoryStream = new Global.System.IO.MemoryStream()
                dim s2 as Global.System.IO.MemoryStream = new Global.System.IO.MemoryStream()
                try 
                    dim schema1 as Global.System.Xml.Schema.XmlSchema = nothing
                    schema.Write(s1)
                    dim schemas as Global.System.Collections.IEnumerator = xs.Schemas(schema.TargetNamespace).GetEnumerator
                    do while schemas.MoveNext
                        schema1 = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema1.Write(s2)
                        if (s1.Length = s2.Length) then
                            s1.Position = 0
                            s2.Position = 0
                            
                            do while ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            loop
                            if (s1.Position = s1.Length) then
                                return elementte
                            end if
                        end if
                        
                    loop
                finally
                    if (Not (s1) is Nothing) then
                        s1.Close
                    end if
                    if (Not (s2) is Nothing) then
                        s2.Close
                    end if
                end try
            end if
            xs.Add(schema)
            return elementte
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MyErrorLogDataTable
        Inherits Global.System.Data.TypedTableBase(Of MyErrorLogRow)
        
        Private columnRecordId As Global.System.Data.DataColumn
        
        Private columnFormName As Global.System.Data.DataColumn
        
        Private columnTheProcedure As Global.System.Data.DataColumn
        
        Private columnErrorNum As Global.System.Data.DataColumn
        
        Private columnErrorName As Global.System.Data.DataColumn
        
        Private columnLineNo As Global.System.Data.DataColumn
        
        Private columnTransnum As Global.System.Data.DataColumn
        
        Private columnTransDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MyErrorLog"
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
        Public ReadOnly Property RecordIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecordId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FormNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFormName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TheProcedureColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTheProcedure
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ErrorNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErrorNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ErrorNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnErrorName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LineNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLineNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TransnumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransnum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TransDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransDate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MyErrorLogRow
            Get
                Return CType(Me.Rows(index),MyErrorLogRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event MyErrorLogRowChanging As MyErrorLogRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event MyErrorLogRowChanged As MyErrorLogRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event MyErrorLogRowDeleting As MyErrorLogRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event MyErrorLogRowDeleted As MyErrorLogRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMyErrorLogRow(ByVal row As MyErrorLogRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMyErrorLogRow(ByVal FormName As String, ByVal TheProcedure As String, ByVal ErrorNum As Integer, ByVal ErrorName As String, ByVal LineNo As Integer, ByVal Transnum As String, ByVal TransDate As Date) As MyErrorLogRow
            Dim rowMyErrorLogRow As MyErrorLogRow = CType(Me.NewRow,MyErrorLogRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, FormName, TheProcedure, ErrorNum, ErrorName, LineNo, Transnum, TransDate}
            rowMyErrorLogRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMyErrorLogRow)
            Return rowMyErrorLogRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByRecordId(ByVal RecordId As Integer) As MyErrorLogRow
            Return CType(Me.Rows.Find(New Object() {RecordId}),MyErrorLogRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MyErrorLogDataTable = CType(MyBase.Clone,MyErrorLogDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MyErrorLogDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRecordId = MyBase.Columns("RecordId")
            Me.columnFormName = MyBase.Columns("FormName")
            Me.columnTheProcedure = MyBase.Columns("TheProcedure")
            Me.columnErrorNum = MyBase.Columns("ErrorNum")
            Me.columnErrorName = MyBase.Columns("ErrorName")
            Me.columnLineNo = MyBase.Columns("LineNo")
            Me.columnTransnum = MyBase.Columns("Transnum")
            Me.columnTransDate = MyBase.Columns("TransDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRecordId = New Global.System.Data.DataColumn("RecordId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecordId)
            Me.columnFormName = New Global.System.Data.DataColumn("FormName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFormName)
            Me.columnTheProcedure = New Global.System.Data.DataColumn("TheProcedure", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTheProcedure)
            Me.columnErrorNum = New Global.System.Data.DataColumn("ErrorNum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrorNum)
            Me.columnErrorName = New Global.System.Data.DataColumn("ErrorName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnErrorName)
            Me.columnLineNo = New Global.System.Data.DataColumn("LineNo", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLineNo)
            Me.columnTransnum = New Global.System.Data.DataColumn("Transnum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransnum)
            Me.columnTransDate = New Global.System.Data.DataColumn("TransDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnRecordId}, true))
            Me.columnRecordId.AutoIncrement = true
            Me.columnRecordId.AutoIncrementSeed = -1
            Me.columnRecordId.AutoIncrementStep = -1
            Me.columnRecordId.AllowDBNull = false
            Me.columnRecordId.Unique = true
            Me.columnFormName.MaxLength = 50
            Me.columnTheProcedure.MaxLength = 50
            Me.columnErrorName.MaxLength = 255
            Me.columnTransnum.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMyErrorLogRow() As MyErrorLogRow
            Return CType(Me.NewRow,MyErrorLogRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MyErrorLogRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MyErrorLogRow)
        End Function
        
    End Class
    
End Class
