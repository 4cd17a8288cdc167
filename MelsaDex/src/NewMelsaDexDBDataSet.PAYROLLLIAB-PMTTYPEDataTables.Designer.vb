Option Strict Off
Option Explicit On

Partial Public Class NewMelsaDexDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PAYROLLLIABDataTable
        Inherits Global.System.Data.TypedTableBase(Of PAYROLLLIABRow)
        
        Public Event PAYROLLLIABRowChanging As PAYROLLLIABRowChangeEventHandler
        
        Public Event PAYROLLLIABRowChanged As PAYROLLLIABRowChangeEventHandler
        
        Public Event PAYROLLLIABRowDeleting As PAYROLLLIABRowChangeEventHandler
        
        Public Event PAYROLLLIABRowDeleted As PAYROLLLIABRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _607Column() As Global.System.Data.DataColumn
            Get
                Return Me.column607
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _685Column() As Global.System.Data.DataColumn
            Get
                Return Me.column685
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property _686Column() As Global.System.Data.DataColumn
            Get
                Return Me.column686
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRCL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RclDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRclDate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PAYROLLLIABRow
            Get
                Return CType(Me.Rows(index),PAYROLLLIABRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPAYROLLLIABRow(ByVal row As PAYROLLLIABRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPAYROLLLIABRow( _
                    ByVal JorNum As String,  _
                    ByVal CtrlNum As Integer,  _
                    ByVal _Class As String,  _
                    ByVal EmpName As String,  _
                    ByVal TransDate As String,  _
                    ByVal TransType As String,  _
                    ByVal TransNum As String,  _
                    ByVal _102 As Decimal,  _
                    ByVal _213 As Decimal,  _
                    ByVal _214 As Decimal,  _
                    ByVal _215 As Decimal,  _
                    ByVal _216 As Decimal,  _
                    ByVal _217 As Decimal,  _
                    ByVal _218 As Decimal,  _
                    ByVal _219 As Decimal,  _
                    ByVal _220 As Decimal,  _
                    ByVal _504A As Decimal,  _
                    ByVal _601 As Decimal,  _
                    ByVal _602 As Decimal,  _
                    ByVal _603 As Decimal,  _
                    ByVal _605 As Decimal,  _
                    ByVal _606 As Decimal,  _
                    ByVal _607 As Decimal,  _
                    ByVal _685 As Decimal,  _
                    ByVal _686 As Decimal,  _
                    ByVal RCL As String,  _
                    ByVal RclDate As Date) As PAYROLLLIABRow
            Dim rowPAYROLLLIABRow As PAYROLLLIABRow = CType(Me.NewRow,PAYROLLLIABRow)
            Dim columnValuesArray() As Object = New Object() {JorNum, CtrlNum, _Class, EmpName, TransDate, TransType, TransNum, _102, _213, _214, _215, _216, _217, _218, _219, _220, _504A, _601, _602, _603, _605, _606, _607, _685, _686, RCL, RclDate}
            rowPAYROLLLIABRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPAYROLLLIABRow)
            Return rowPAYROLLLIABRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PAYROLLLIABDataTable = CType(MyBase.Clone,PAYROLLLIABDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PAYROLLLIABDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnJorNum = MyBase.Columns("JorNum")
            Me.columnCtrlNum = MyBase.Columns("CtrlNum")
            Me.columnClass = MyBase.Columns("Class")
            Me.columnEmpName = MyBase.Columns("EmpName")
            Me.columnTransDate = MyBase.Columns("TransDate")
            Me.columnTransType = MyBase.Columns("TransType")
            Me.columnTransNum = MyBase.Columns("TransNum")
            Me.column102 = MyBase.Columns("102")
            Me.column213 = MyBase.Columns("213")
            Me.column214 = MyBase.Columns("214")
            Me.column215 = MyBase.Columns("215")
            Me.column216 = MyBase.Columns("216")
            Me.column217 = MyBase.Columns("217")
            Me.column218 = MyBase.Columns("218")
            Me.column219 = MyBase.Columns("219")
            Me.column220 = MyBase.Columns("220")
            Me.column504A = MyBase.Columns("504A")
            Me.column601 = MyBase.Columns("601")
            Me.column602 = MyBase.Columns("602")
            Me.column603 = MyBase.Columns("603")
            Me.column605 = MyBase.Columns("605")
            Me.column606 = MyBase.Columns("606")
            Me.column607 = MyBase.Columns("607")
            Me.column685 = MyBase.Columns("685")
            Me.column686 = MyBase.Columns("686")
            Me.columnRCL = MyBase.Columns("RCL")
            Me.columnRclDate = MyBase.Columns("RclDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnJorNum = New Global.System.Data.DataColumn("JorNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJorNum)
            Me.columnCtrlNum = New Global.System.Data.DataColumn("CtrlNum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCtrlNum)
            Me.columnClass = New Global.System.Data.DataColumn("Class", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnClass.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "ClassColumn")
            Me.columnClass.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnClass")
            Me.columnClass.ExtendedProperties.Add("Generator_UserColumnName", "Class")
            MyBase.Columns.Add(Me.columnClass)
            Me.columnEmpName = New Global.System.Data.DataColumn("EmpName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpName)
            Me.columnTransDate = New Global.System.Data.DataColumn("TransDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransDate)
            Me.columnTransType = New Global.System.Data.DataColumn("TransType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransType)
            Me.columnTransNum = New Global.System.Data.DataColumn("TransNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransNum)
            Me.column102 = New Global.System.Data.DataColumn("102", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column102.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column102")
            Me.column102.ExtendedProperties.Add("Generator_UserColumnName", "102")
            MyBase.Columns.Add(Me.column102)
            Me.column213 = New Global.System.Data.DataColumn("213", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column213.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column213")
            Me.column213.ExtendedProperties.Add("Generator_UserColumnName", "213")
            MyBase.Columns.Add(Me.column213)
            Me.column214 = New Global.System.Data.DataColumn("214", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column214.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column214")
            Me.column214.ExtendedProperties.Add("Generator_UserColumnName", "214")
            MyBase.Columns.Add(Me.column214)
            Me.column215 = New Global.System.Data.DataColumn("215", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column215.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column215")
            Me.column215.ExtendedProperties.Add("Generator_UserColumnName", "215")
            MyBase.Columns.Add(Me.column215)
            Me.column216 = New Global.System.Data.DataColumn("216", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column216.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column216")
            Me.column216.ExtendedProperties.Add("Generator_UserColumnName", "216")
            MyBase.Columns.Add(Me.column216)
            Me.column217 = New Global.System.Data.DataColumn("217", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column217.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column217")
            Me.column217.ExtendedProperties.Add("Generator_UserColumnName", "217")
            MyBase.Columns.Add(Me.column217)
            Me.column218 = New Global.System.Data.DataColumn("218", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column218.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column218")
            Me.column218.ExtendedProperties.Add("Generator_UserColumnName", "218")
            MyBase.Columns.Add(Me.column218)
            Me.column219 = New Global.System.Data.DataColumn("219", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column219.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column219")
            Me.column219.ExtendedProperties.Add("Generator_UserColumnName", "219")
            MyBase.Columns.Add(Me.column219)
            Me.column220 = New Global.System.Data.DataColumn("220", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column220.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column220")
            Me.column220.ExtendedProperties.Add("Generator_UserColumnName", "220")
            MyBase.Columns.Add(Me.column220)
            Me.column504A = New Global.System.Data.DataColumn("504A", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column504A.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column504A")
            Me.column504A.ExtendedProperties.Add("Generator_UserColumnName", "504A")
            MyBase.Columns.Add(Me.column504A)
            Me.column601 = New Global.System.Data.DataColumn("601", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column601.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column601")
            Me.column601.ExtendedProperties.Add("Generator_UserColumnName", "601")
            MyBase.Columns.Add(Me.column601)
            Me.column602 = New Global.System.Data.DataColumn("602", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column602.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column602")
            Me.column602.ExtendedProperties.Add("Generator_UserColumnName", "602")
            MyBase.Columns.Add(Me.column602)
            Me.column603 = New Global.System.Data.DataColumn("603", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column603.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column603")
            Me.column603.ExtendedProperties.Add("Generator_UserColumnName", "603")
            MyBase.Columns.Add(Me.column603)
            Me.column605 = New Global.System.Data.DataColumn("605", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column605.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column605")
            Me.column605.ExtendedProperties.Add("Generator_UserColumnName", "605")
            MyBase.Columns.Add(Me.column605)
            Me.column606 = New Global.System.Data.DataColumn("606", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column606.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column606")
            Me.column606.ExtendedProperties.Add("Generator_UserColumnName", "606")
            MyBase.Columns.Add(Me.column606)
            Me.column607 = New Global.System.Data.DataColumn("607", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column607.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column607")
            Me.column607.ExtendedProperties.Add("Generator_UserColumnName", "607")
            MyBase.Columns.Add(Me.column607)
            Me.column685 = New Global.System.Data.DataColumn("685", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column685.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column685")
            Me.column685.ExtendedProperties.Add("Generator_UserColumnName", "685")
            MyBase.Columns.Add(Me.column685)
            Me.column686 = New Global.System.Data.DataColumn("686", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column686.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column686")
            Me.column686.ExtendedProperties.Add("Generator_UserColumnName", "686")
            MyBase.Columns.Add(Me.column686)
            Me.columnRCL = New Global.System.Data.DataColumn("RCL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCL)
            Me.columnRclDate = New Global.System.Data.DataColumn("RclDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRclDate)
            Me.columnJorNum.MaxLength = 50
            Me.columnClass.MaxLength = 50
            Me.columnEmpName.MaxLength = 50
            Me.columnTransDate.MaxLength = 50
            Me.columnTransType.MaxLength = 50
            Me.columnTransNum.MaxLength = 50
            Me.columnRCL.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPAYROLLLIABRow() As PAYROLLLIABRow
            Return CType(Me.NewRow,PAYROLLLIABRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PAYROLLLIABRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PAYROLLLIABRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PAYROLLLIABRowChanged(Me, New PAYROLLLIABRowChangeEvent(CType(e.Row,PAYROLLLIABRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PAYROLLLIABRowChanging(Me, New PAYROLLLIABRowChangeEvent(CType(e.Row,PAYROLLLIABRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PAYROLLLIABRowDeleted(Me, New PAYROLLLIABRowChangeEvent(CType(e.Row,PAYROLLLIABRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PAYROLLLIABRowDeleting(Me, New PAYROLLLIABRowChangeEvent(CType(e.Row,PAYROLLLIABRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePAYROLLLIABRow(ByVal row As PAYROLLLIABRow)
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
            attribute2.FixedValue = "PAYROLLLIABDataTable"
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
    Partial Public Class PMTTYPEDataTable
        Inherits Global.System.Data.TypedTableBase(Of PMTTYPERow)
        
        Private columnPMTTYPE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PMTTYPE"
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
        Public ReadOnly Property PMTTYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPMTTYPE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As PMTTYPERow
            Get
                Return CType(Me.Rows(index),PMTTYPERow)
            End Get
        End Property
        
        Public Event PMTTYPERowChanging As PMTTYPERowChangeEventHandler
        
        Public Event PMTTYPERowChanged As PMTTYPERowChangeEventHandler
        
        Public Event PMTTYPERowDeleting As PMTTYPERowChangeEventHandler
        
        Public Event PMTTYPERowDeleted As PMTTYPERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPMTTYPERow(ByVal row As PMTTYPERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPMTTYPERow(ByVal PMTTYPE As String) As PMTTYPERow
            Dim rowPMTTYPERow As PMTTYPERow = CType(Me.NewRow,PMTTYPERow)
            Dim columnValuesArray() As Object = New Object() {PMTTYPE}
            rowPMTTYPERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPMTTYPERow)
            Return rowPMTTYPERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PMTTYPEDataTable = CType(MyBase.Clone,PMTTYPEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PMTTYPEDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnPMTTYPE = MyBase.Columns("PMTTYPE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnPMTTYPE = New Global.System.Data.DataColumn("PMTTYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPMTTYPE)
            Me.columnPMTTYPE.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPMTTYPERow() As PMTTYPERow
            Return CType(Me.NewRow,PMTTYPERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PMTTYPERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PMTTYPERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PMTTYPERowChanged(Me, New PMTTYPERowChangeEvent(CType(e.Row,PMTTYPERow), e.Action))
        End Sub
        
    End Class
    
End Class
