Option Strict Off
Option Explicit On

Partial Public Class NewMelsaDexDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FICRPTDataTable
        Inherits Global.System.Data.TypedTableBase(Of FICRPTRow)
        
        Private columnSortNum As Global.System.Data.DataColumn
        
        Private columnActnum As Global.System.Data.DataColumn
        
        Private columnT1 As Global.System.Data.DataColumn
        
        Private columnC1 As Global.System.Data.DataColumn
        
        Private columnT2 As Global.System.Data.DataColumn
        
        Private columnC2 As Global.System.Data.DataColumn
        
        Private columnT3 As Global.System.Data.DataColumn
        
        Private columnC3 As Global.System.Data.DataColumn
        
        Private columnT4 As Global.System.Data.DataColumn
        
        Private columnC4 As Global.System.Data.DataColumn
        
        Private columnT5 As Global.System.Data.DataColumn
        
        Private columnC5 As Global.System.Data.DataColumn
        
        Private columnT6 As Global.System.Data.DataColumn
        
        Private columnC6 As Global.System.Data.DataColumn
        
        Private columnT7 As Global.System.Data.DataColumn
        
        Private columnC7 As Global.System.Data.DataColumn
        
        Private columnT8 As Global.System.Data.DataColumn
        
        Private columnC8 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnT6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnT7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property T8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnT8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC8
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As FICRPTRow
            Get
                Return CType(Me.Rows(index),FICRPTRow)
            End Get
        End Property
        
        Public Event FICRPTRowChanging As FICRPTRowChangeEventHandler
        
        Public Event FICRPTRowChanged As FICRPTRowChangeEventHandler
        
        Public Event FICRPTRowDeleting As FICRPTRowChangeEventHandler
        
        Public Event FICRPTRowDeleted As FICRPTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddFICRPTRow(ByVal row As FICRPTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddFICRPTRow(ByVal SortNum As Integer, ByVal Actnum As String, ByVal T1 As String, ByVal C1 As Decimal, ByVal T2 As String, ByVal C2 As Decimal, ByVal T3 As String, ByVal C3 As Decimal, ByVal T4 As String, ByVal C4 As Decimal, ByVal T5 As String, ByVal C5 As Decimal, ByVal T6 As String, ByVal C6 As Decimal, ByVal T7 As String, ByVal C7 As Decimal, ByVal T8 As String, ByVal C8 As Decimal) As FICRPTRow
            Dim rowFICRPTRow As FICRPTRow = CType(Me.NewRow,FICRPTRow)
            Dim columnValuesArray() As Object = New Object() {SortNum, Actnum, T1, C1, T2, C2, T3, C3, T4, C4, T5, C5, T6, C6, T7, C7, T8, C8}
            rowFICRPTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFICRPTRow)
            Return rowFICRPTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FICRPTDataTable = CType(MyBase.Clone,FICRPTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FICRPTDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSortNum = MyBase.Columns("SortNum")
            Me.columnActnum = MyBase.Columns("Actnum")
            Me.columnT1 = MyBase.Columns("T1")
            Me.columnC1 = MyBase.Columns("C1")
            Me.columnT2 = MyBase.Columns("T2")
            Me.columnC2 = MyBase.Columns("C2")
            Me.columnT3 = MyBase.Columns("T3")
            Me.columnC3 = MyBase.Columns("C3")
            Me.columnT4 = MyBase.Columns("T4")
            Me.columnC4 = MyBase.Columns("C4")
            Me.columnT5 = MyBase.Columns("T5")
            Me.columnC5 = MyBase.Columns("C5")
            Me.columnT6 = MyBase.Columns("T6")
            Me.columnC6 = MyBase.Columns("C6")
            Me.columnT7 = MyBase.Columns("T7")
            Me.columnC7 = MyBase.Columns("C7")
            Me.columnT8 = MyBase.Columns("T8")
            Me.columnC8 = MyBase.Columns("C8")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSortNum = New Global.System.Data.DataColumn("SortNum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortNum)
            Me.columnActnum = New Global.System.Data.DataColumn("Actnum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActnum)
            Me.columnT1 = New Global.System.Data.DataColumn("T1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT1)
            Me.columnC1 = New Global.System.Data.DataColumn("C1", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC1)
            Me.columnT2 = New Global.System.Data.DataColumn("T2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT2)
            Me.columnC2 = New Global.System.Data.DataColumn("C2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC2)
            Me.columnT3 = New Global.System.Data.DataColumn("T3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT3)
            Me.columnC3 = New Global.System.Data.DataColumn("C3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC3)
            Me.columnT4 = New Global.System.Data.DataColumn("T4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT4)
            Me.columnC4 = New Global.System.Data.DataColumn("C4", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC4)
            Me.columnT5 = New Global.System.Data.DataColumn("T5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT5)
            Me.columnC5 = New Global.System.Data.DataColumn("C5", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC5)
            Me.columnT6 = New Global.System.Data.DataColumn("T6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT6)
            Me.columnC6 = New Global.System.Data.DataColumn("C6", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC6)
            Me.columnT7 = New Global.System.Data.DataColumn("T7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT7)
            Me.columnC7 = New Global.System.Data.DataColumn("C7", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC7)
            Me.columnT8 = New Global.System.Data.DataColumn("T8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnT8)
            Me.columnC8 = New Global.System.Data.DataColumn("C8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC8)
            Me.columnActnum.MaxLength = 50
            Me.columnT1.MaxLength = 50
            Me.columnT2.MaxLength = 50
            Me.columnT3.MaxLength = 50
            Me.columnT4.MaxLength = 50
            Me.columnT5.MaxLength = 50
            Me.columnT6.MaxLength = 50
            Me.columnT7.MaxLength = 50
            Me.columnT8.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewFICRPTRow() As FICRPTRow
            Return CType(Me.NewRow,FICRPTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FICRPTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FICRPTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FICRPTRowChangedEvent) Is Nothing) Then
                RaiseEvent FICRPTRowChanged(Me, New FICRPTRowChangeEvent(CType(e.Row,FICRPTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FICRPTRowChangingEvent) Is Nothing) Then
                RaiseEvent FICRPTRowChanging(Me, New FICRPTRowChangeEvent(CType(e.Row,FICRPTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FICRPTRowDeletedEvent) Is Nothing) Then
                RaiseEvent FICRPTRowDeleted(Me, New FICRPTRowChangeEvent(CType(e.Row,FICRPTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FICRPTRowDeletingEvent) Is Nothing) Then
                RaiseEvent FICRPTRowDeleting(Me, New FICRPTRowChangeEvent(CType(e.Row,FICRPTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveFICRPTRow(ByVal row As FICRPTRow)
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
            attribute2.FixedValue = "FICRPTDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class GENJORDataTable
        Inherits Global.System.Data.TypedTableBase(Of GENJORRow)
        
        Private columnJorNum As Global.System.Data.DataColumn
        
        Private columnTransType As Global.System.Data.DataColumn
        
        Private columnTransDate As Global.System.Data.DataColumn
        
        Private columnActNum As Global.System.Data.DataColumn
        
        Private columnActName As Global.System.Data.DataColumn
        
        Private columnActVal As Global.System.Data.DataColumn
        
        Private columnDebitVal As Global.System.Data.DataColumn
        
        Private columnCreditVal As Global.System.Data.DataColumn
        
        Private columnReference As Global.System.Data.DataColumn
        
        Private columnPostStat As Global.System.Data.DataColumn
        
        Private columnRCL As Global.System.Data.DataColumn
        
        Private columnCompName As Global.System.Data.DataColumn
        
        Private columnTransNum As Global.System.Data.DataColumn
        
        Private columnEntityNum As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GENJOR"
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
        Public ReadOnly Property JorNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJorNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TransTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransType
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
        Public ReadOnly Property DebitValColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDebitVal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CreditValColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCreditVal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ReferenceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReference
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostStatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostStat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRCL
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As GENJORRow
            Get
                Return CType(Me.Rows(index),GENJORRow)
            End Get
        End Property
        
        Public Event GENJORRowChanging As GENJORRowChangeEventHandler
        
        Public Event GENJORRowChanged As GENJORRowChangeEventHandler
        
        Public Event GENJORRowDeleting As GENJORRowChangeEventHandler
        
        Public Event GENJORRowDeleted As GENJORRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGENJORRow(ByVal row As GENJORRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGENJORRow(ByVal JorNum As String, ByVal TransType As String, ByVal TransDate As Date, ByVal ActNum As String, ByVal ActName As String, ByVal ActVal As Decimal, ByVal DebitVal As Decimal, ByVal CreditVal As Decimal, ByVal Reference As String, ByVal PostStat As String, ByVal RCL As String, ByVal CompName As String, ByVal TransNum As String, ByVal EntityNum As String) As GENJORRow
            Dim rowGENJORRow As GENJORRow = CType(Me.NewRow,GENJORRow)
            Dim columnValuesArray() As Object = New Object() {JorNum, TransType, TransDate, ActNum, ActName, ActVal, DebitVal, CreditVal, Reference, PostStat, RCL, CompName, TransNum, EntityNum}
            rowGENJORRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGENJORRow)
            Return rowGENJORRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GENJORDataTable = CType(MyBase.Clone,GENJORDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GENJORDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnJorNum = MyBase.Columns("JorNum")
            Me.columnTransType = MyBase.Columns("TransType")
            Me.columnTransDate = MyBase.Columns("TransDate")
            Me.columnActNum = MyBase.Columns("ActNum")
            Me.columnActName = MyBase.Columns("ActName")
            Me.columnActVal = MyBase.Columns("ActVal")
            Me.columnDebitVal = MyBase.Columns("DebitVal")
            Me.columnCreditVal = MyBase.Columns("CreditVal")
            Me.columnReference = MyBase.Columns("Reference")
            Me.columnPostStat = MyBase.Columns("PostStat")
            Me.columnRCL = MyBase.Columns("RCL")
            Me.columnCompName = MyBase.Columns("CompName")
            Me.columnTransNum = MyBase.Columns("TransNum")
            Me.columnEntityNum = MyBase.Columns("EntityNum")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnJorNum = New Global.System.Data.DataColumn("JorNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJorNum)
            Me.columnTransType = New Global.System.Data.DataColumn("TransType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransType)
            Me.columnTransDate = New Global.System.Data.DataColumn("TransDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransDate)
            Me.columnActNum = New Global.System.Data.DataColumn("ActNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActNum)
            Me.columnActName = New Global.System.Data.DataColumn("ActName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActName)
            Me.columnActVal = New Global.System.Data.DataColumn("ActVal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActVal)
            Me.columnDebitVal = New Global.System.Data.DataColumn("DebitVal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDebitVal)
            Me.columnCreditVal = New Global.System.Data.DataColumn("CreditVal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreditVal)
            Me.columnReference = New Global.System.Data.DataColumn("Reference", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReference)
            Me.columnPostStat = New Global.System.Data.DataColumn("PostStat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostStat)
            Me.columnRCL = New Global.System.Data.DataColumn("RCL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCL)
            Me.columnCompName = New Global.System.Data.DataColumn("CompName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCompName)
            Me.columnTransNum = New Global.System.Data.DataColumn("TransNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransNum)
            Me.columnEntityNum = New Global.System.Data.DataColumn("EntityNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEntityNum)
            Me.columnJorNum.MaxLength = 50
            Me.columnTransType.MaxLength = 50
            Me.columnActNum.MaxLength = 50
            Me.columnActName.MaxLength = 50
            Me.columnReference.MaxLength = 255
            Me.columnPostStat.MaxLength = 50
            Me.columnRCL.MaxLength = 50
            Me.columnCompName.MaxLength = 50
            Me.columnTransNum.MaxLength = 50
            Me.columnEntityNum.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGENJORRow() As GENJORRow
            Return CType(Me.NewRow,GENJORRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GENJORRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GENJORRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GENJORRowChangedEvent) Is Nothing) Then
                RaiseEvent GENJORRowChanged(Me, New GENJORRowChangeEvent(CType(e.Row,GENJORRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
