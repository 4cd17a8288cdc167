Partial Public Class NewMelsaDexDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PostPAYABLESDataTable
        Inherits Global.System.Data.TypedTableBase(Of PostPAYABLESRow)
        
        Public Event PostPAYABLESRowChanging As PostPAYABLESRowChangeEventHandler
        
        Public Event PostPAYABLESRowChanged As PostPAYABLESRowChangeEventHandler
        
        Public Event PostPAYABLESRowDeleting As PostPAYABLESRowChangeEventHandler
        
        Public Event PostPAYABLESRowDeleted As PostPAYABLESRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JorNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJorNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TransDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActValColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActVal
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
        Public ReadOnly Property PostStatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostStat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TransNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TransTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EntityNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityNum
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PostPAYABLESRow
            Get
                Return CType(Me.Rows(index),PostPAYABLESRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPostPAYABLESRow(ByVal row As PostPAYABLESRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPostPAYABLESRow(ByVal JorNum As String, ByVal TransDate As Date, ByVal ActNum As String, ByVal ActName As String, ByVal ActVal As Decimal, ByVal Debit As Decimal, ByVal Credit As Decimal, ByVal PostStat As String, ByVal CompName As String, ByVal TransNum As String, ByVal TransType As String, ByVal EntityNum As String) As PostPAYABLESRow
            Dim rowPostPAYABLESRow As PostPAYABLESRow = CType(Me.NewRow,PostPAYABLESRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, JorNum, TransDate, ActNum, ActName, ActVal, Debit, Credit, PostStat, CompName, TransNum, TransType, EntityNum}
            rowPostPAYABLESRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPostPAYABLESRow)
            Return rowPostPAYABLESRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As PostPAYABLESRow
            Return CType(Me.Rows.Find(New Object() {ID}),PostPAYABLESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PostPAYABLESDataTable = CType(MyBase.Clone,PostPAYABLESDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PostPAYABLESDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnJorNum = MyBase.Columns("JorNum")
            Me.columnTransDate = MyBase.Columns("TransDate")
            Me.columnActNum = MyBase.Columns("ActNum")
            Me.columnActName = MyBase.Columns("ActName")
            Me.columnActVal = MyBase.Columns("ActVal")
            Me.columnDebit = MyBase.Columns("Debit")
            Me.columnCredit = MyBase.Columns("Credit")
            Me.columnPostStat = MyBase.Columns("PostStat")
            Me.columnCompName = MyBase.Columns("CompName")
            Me.columnTransNum = MyBase.Columns("TransNum")
            Me.columnTransType = MyBase.Columns("TransType")
            Me.columnEntityNum = MyBase.Columns("EntityNum")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnJorNum = New Global.System.Data.DataColumn("JorNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJorNum)
            Me.columnTransDate = New Global.System.Data.DataColumn("TransDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransDate)
            Me.columnActNum = New Global.System.Data.DataColumn("ActNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActNum)
            Me.columnActName = New Global.System.Data.DataColumn("ActName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActName)
            Me.columnActVal = New Global.System.Data.DataColumn("ActVal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActVal)
            Me.columnDebit = New Global.System.Data.DataColumn("Debit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDebit)
            Me.columnCredit = New Global.System.Data.DataColumn("Credit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCredit)
            Me.columnPostStat = New Global.System.Data.DataColumn("PostStat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostStat)
            Me.columnCompName = New Global.System.Data.DataColumn("CompName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompName)
            Me.columnTransNum = New Global.System.Data.DataColumn("TransNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransNum)
            Me.columnTransType = New Global.System.Data.DataColumn("TransType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransType)
            Me.columnEntityNum = New Global.System.Data.DataColumn("EntityNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityNum)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnJorNum.MaxLength = 50
            Me.columnActNum.MaxLength = 50
            Me.columnActName.MaxLength = 50
            Me.columnPostStat.MaxLength = 50
            Me.columnCompName.MaxLength = 50
            Me.columnTransNum.MaxLength = 50
            Me.columnTransType.MaxLength = 50
            Me.columnEntityNum.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPostPAYABLESRow() As PostPAYABLESRow
            Return CType(Me.NewRow,PostPAYABLESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PostPAYABLESRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PostPAYABLESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PostPAYABLESRowChangedEvent) Is Nothing) Then
                RaiseEvent PostPAYABLESRowChanged(Me, New PostPAYABLESRowChangeEvent(CType(e.Row,PostPAYABLESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PostPAYABLESRowChangingEvent) Is Nothing) Then
                RaiseEvent PostPAYABLESRowChanging(Me, New PostPAYABLESRowChangeEvent(CType(e.Row,PostPAYABLESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PostPAYABLESRowDeletedEvent) Is Nothing) Then
                RaiseEvent PostPAYABLESRowDeleted(Me, New PostPAYABLESRowChangeEvent(CType(e.Row,PostPAYABLESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PostPAYABLESRowDeletingEvent) Is Nothing) Then
                RaiseEvent PostPAYABLESRowDeleting(Me, New PostPAYABLESRowChangeEvent(CType(e.Row,PostPAYABLESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePostPAYABLESRow(ByVal row As PostPAYABLESRow)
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
            attribute2.FixedValue = "PostPAYABLESDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PostPAYROLLDataTable
        Inherits Global.System.Data.TypedTableBase(Of PostPAYROLLRow)
        
        Private columnEmpno As Global.System.Data.DataColumn
        
        Private columnEmpName As Global.System.Data.DataColumn
        
        Private columnChkNum As Global.System.Data.DataColumn
        
        Private columntxtArrayEEindex As Global.System.Data.DataColumn
        
        Private columntxtArrayERindex As Global.System.Data.DataColumn
        
        Private columntxtArraySpDedindex As Global.System.Data.DataColumn
        
        Private columnProcessingChgs As Global.System.Data.DataColumn
        
        Private columnJornum As Global.System.Data.DataColumn
        
        Private columnTransdate As Global.System.Data.DataColumn
        
        Private columnActNum As Global.System.Data.DataColumn
        
        Private columnActval As Global.System.Data.DataColumn
        
        Private columnPostStat As Global.System.Data.DataColumn
        
        Private columnCompName As Global.System.Data.DataColumn
        
        Private columnTransNum As Global.System.Data.DataColumn
        
        Private columnTransType As Global.System.Data.DataColumn
        
        Private columnEntityNum As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PostPAYROLL"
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
        Public ReadOnly Property EmpnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmpNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChkNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChkNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txtArrayEEindexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntxtArrayEEindex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txtArrayERindexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntxtArrayERindex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txtArraySpDedindexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntxtArraySpDedindex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProcessingChgsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcessingChgs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JornumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJornum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TransdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActvalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostStatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostStat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CompNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCompName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TransNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TransTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EntityNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEntityNum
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PostPAYROLLRow
            Get
                Return CType(Me.Rows(index),PostPAYROLLRow)
            End Get
        End Property
        
        Public Event PostPAYROLLRowChanging As PostPAYROLLRowChangeEventHandler
        
        Public Event PostPAYROLLRowChanged As PostPAYROLLRowChangeEventHandler
        
        Public Event PostPAYROLLRowDeleting As PostPAYROLLRowChangeEventHandler
        
        Public Event PostPAYROLLRowDeleted As PostPAYROLLRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPostPAYROLLRow(ByVal row As PostPAYROLLRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPostPAYROLLRow(ByVal Empno As String, ByVal EmpName As String, ByVal ChkNum As String, ByVal txtArrayEEindex As Integer, ByVal txtArrayERindex As Integer, ByVal txtArraySpDedindex As Integer, ByVal ProcessingChgs As Boolean, ByVal Jornum As String, ByVal Transdate As Date, ByVal ActNum As String, ByVal Actval As Decimal, ByVal PostStat As String, ByVal CompName As String, ByVal TransNum As String, ByVal TransType As String, ByVal EntityNum As String) As PostPAYROLLRow
            Dim rowPostPAYROLLRow As PostPAYROLLRow = CType(Me.NewRow,PostPAYROLLRow)
            Dim columnValuesArray() As Object = New Object() {Empno, EmpName, ChkNum, txtArrayEEindex, txtArrayERindex, txtArraySpDedindex, ProcessingChgs, Jornum, Transdate, ActNum, Actval, PostStat, CompName, TransNum, TransType, EntityNum}
            rowPostPAYROLLRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPostPAYROLLRow)
            Return rowPostPAYROLLRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PostPAYROLLDataTable = CType(MyBase.Clone,PostPAYROLLDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PostPAYROLLDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnEmpno = MyBase.Columns("Empno")
            Me.columnEmpName = MyBase.Columns("EmpName")
            Me.columnChkNum = MyBase.Columns("ChkNum")
            Me.columntxtArrayEEindex = MyBase.Columns("txtArrayEEindex")
            Me.columntxtArrayERindex = MyBase.Columns("txtArrayERindex")
            Me.columntxtArraySpDedindex = MyBase.Columns("txtArraySpDedindex")
            Me.columnProcessingChgs = MyBase.Columns("ProcessingChgs")
            Me.columnJornum = MyBase.Columns("Jornum")
            Me.columnTransdate = MyBase.Columns("Transdate")
            Me.columnActNum = MyBase.Columns("ActNum")
            Me.columnActval = MyBase.Columns("Actval")
            Me.columnPostStat = MyBase.Columns("PostStat")
            Me.columnCompName = MyBase.Columns("CompName")
            Me.columnTransNum = MyBase.Columns("TransNum")
            Me.columnTransType = MyBase.Columns("TransType")
            Me.columnEntityNum = MyBase.Columns("EntityNum")
        End Sub
        
    End Class
    
End Class
