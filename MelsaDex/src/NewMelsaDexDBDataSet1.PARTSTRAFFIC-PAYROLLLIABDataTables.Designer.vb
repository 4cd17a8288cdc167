Partial Public Class NewMelsaDexDBDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PARTSTRAFFICDataTable
        Inherits Global.System.Data.TypedTableBase(Of PARTSTRAFFICRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As NewMelsaDexDBDataSet1 = New NewMelsaDexDBDataSet1
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PARTSTRAFFICDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Public Class PAYROLLJOURDataTable
        Inherits Global.System.Data.TypedTableBase(Of PAYROLLJOURRow)
        
        Private columnStartDate As Global.System.Data.DataColumn
        
        Private columnEndDate As Global.System.Data.DataColumn
        
        Private columnCheckDate As Global.System.Data.DataColumn
        
        Private columnEmpno As Global.System.Data.DataColumn
        
        Private columnEmpName As Global.System.Data.DataColumn
        
        Private columnOffsetAct As Global.System.Data.DataColumn
        
        Private columnChkNum As Global.System.Data.DataColumn
        
        Private columnChkAmt As Global.System.Data.DataColumn
        
        Private columnFedWt As Global.System.Data.DataColumn
        
        Private columnStateWt As Global.System.Data.DataColumn
        
        Private columnEmpFICA As Global.System.Data.DataColumn
        
        Private columnEmpDis As Global.System.Data.DataColumn
        
        Private columnEmpMed As Global.System.Data.DataColumn
        
        Private columnEmp401K As Global.System.Data.DataColumn
        
        Private columnHSA As Global.System.Data.DataColumn
        
        Private columnCpnyFICA As Global.System.Data.DataColumn
        
        Private columnCpnyUI As Global.System.Data.DataColumn
        
        Private columnCpnyFUTA As Global.System.Data.DataColumn
        
        Private columnCpnyETT As Global.System.Data.DataColumn
        
        Private columnCpnyServChg As Global.System.Data.DataColumn
        
        Private columnPostStat As Global.System.Data.DataColumn
        
        Private columnGarnish As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PAYROLLJOUR"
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
        Public ReadOnly Property StartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EndDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CheckDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCheckDate
            End Get
        End Property
        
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
        Public ReadOnly Property OffsetActColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOffsetAct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChkNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChkNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChkAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChkAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FedWtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFedWt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StateWtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStateWt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmpFICAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpFICA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmpDisColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpDis
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmpMedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmpMed
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Emp401KColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmp401K
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HSAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHSA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CpnyFICAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCpnyFICA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CpnyUIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCpnyUI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CpnyFUTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCpnyFUTA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CpnyETTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCpnyETT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CpnyServChgColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCpnyServChg
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostStatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostStat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GarnishColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGarnish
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As PAYROLLJOURRow
            Get
                Return CType(Me.Rows(index),PAYROLLJOURRow)
            End Get
        End Property
        
        Public Event PAYROLLJOURRowChanging As PAYROLLJOURRowChangeEventHandler
        
        Public Event PAYROLLJOURRowChanged As PAYROLLJOURRowChangeEventHandler
        
        Public Event PAYROLLJOURRowDeleting As PAYROLLJOURRowChangeEventHandler
        
        Public Event PAYROLLJOURRowDeleted As PAYROLLJOURRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPAYROLLJOURRow(ByVal row As PAYROLLJOURRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPAYROLLJOURRow( _
                    ByVal StartDate As Date,  _
                    ByVal EndDate As Date,  _
                    ByVal CheckDate As Date,  _
                    ByVal Empno As String,  _
                    ByVal EmpName As String,  _
                    ByVal OffsetAct As String,  _
                    ByVal ChkNum As String,  _
                    ByVal ChkAmt As Decimal,  _
                    ByVal FedWt As Decimal,  _
                    ByVal StateWt As Decimal,  _
                    ByVal EmpFICA As Decimal,  _
                    ByVal EmpDis As Decimal,  _
                    ByVal EmpMed As Decimal,  _
                    ByVal Emp401K As Decimal,  _
                    ByVal HSA As Decimal,  _
                    ByVal CpnyFICA As Decimal,  _
                    ByVal CpnyUI As Decimal,  _
                    ByVal CpnyFUTA As Decimal,  _
                    ByVal CpnyETT As Decimal,  _
                    ByVal CpnyServChg As Decimal,  _
                    ByVal PostStat As String,  _
                    ByVal Garnish As Decimal) As PAYROLLJOURRow
            Dim rowPAYROLLJOURRow As PAYROLLJOURRow = CType(Me.NewRow,PAYROLLJOURRow)
            Dim columnValuesArray() As Object = New Object() {StartDate, EndDate, CheckDate, Empno, EmpName, OffsetAct, ChkNum, ChkAmt, FedWt, StateWt, EmpFICA, EmpDis, EmpMed, Emp401K, HSA, CpnyFICA, CpnyUI, CpnyFUTA, CpnyETT, CpnyServChg, PostStat, Garnish}
            rowPAYROLLJOURRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPAYROLLJOURRow)
            Return rowPAYROLLJOURRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PAYROLLJOURDataTable = CType(MyBase.Clone,PAYROLLJOURDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PAYROLLJOURDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnStartDate = MyBase.Columns("StartDate")
            Me.columnEndDate = MyBase.Columns("EndDate")
            Me.columnCheckDate = MyBase.Columns("CheckDate")
            Me.columnEmpno = MyBase.Columns("Empno")
            Me.columnEmpName = MyBase.Columns("EmpName")
            Me.columnOffsetAct = MyBase.Columns("OffsetAct")
            Me.columnChkNum = MyBase.Columns("ChkNum")
            Me.columnChkAmt = MyBase.Columns("ChkAmt")
            Me.columnFedWt = MyBase.Columns("FedWt")
            Me.columnStateWt = MyBase.Columns("StateWt")
            Me.columnEmpFICA = MyBase.Columns("EmpFICA")
            Me.columnEmpDis = MyBase.Columns("EmpDis")
            Me.columnEmpMed = MyBase.Columns("EmpMed")
            Me.columnEmp401K = MyBase.Columns("Emp401K")
            Me.columnHSA = MyBase.Columns("HSA")
            Me.columnCpnyFICA = MyBase.Columns("CpnyFICA")
            Me.columnCpnyUI = MyBase.Columns("CpnyUI")
            Me.columnCpnyFUTA = MyBase.Columns("CpnyFUTA")
            Me.columnCpnyETT = MyBase.Columns("CpnyETT")
            Me.columnCpnyServChg = MyBase.Columns("CpnyServChg")
            Me.columnPostStat = MyBase.Columns("PostStat")
            Me.columnGarnish = MyBase.Columns("Garnish")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnStartDate = New Global.System.Data.DataColumn("StartDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartDate)
            Me.columnEndDate = New Global.System.Data.DataColumn("EndDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndDate)
            Me.columnCheckDate = New Global.System.Data.DataColumn("CheckDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCheckDate)
            Me.columnEmpno = New Global.System.Data.DataColumn("Empno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpno)
            Me.columnEmpName = New Global.System.Data.DataColumn("EmpName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpName)
            Me.columnOffsetAct = New Global.System.Data.DataColumn("OffsetAct", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOffsetAct)
            Me.columnChkNum = New Global.System.Data.DataColumn("ChkNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChkNum)
            Me.columnChkAmt = New Global.System.Data.DataColumn("ChkAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChkAmt)
            Me.columnFedWt = New Global.System.Data.DataColumn("FedWt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFedWt)
            Me.columnStateWt = New Global.System.Data.DataColumn("StateWt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStateWt)
            Me.columnEmpFICA = New Global.System.Data.DataColumn("EmpFICA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpFICA)
            Me.columnEmpDis = New Global.System.Data.DataColumn("EmpDis", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpDis)
            Me.columnEmpMed = New Global.System.Data.DataColumn("EmpMed", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpMed)
            Me.columnEmp401K = New Global.System.Data.DataColumn("Emp401K", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmp401K)
            Me.columnHSA = New Global.System.Data.DataColumn("HSA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHSA)
            Me.columnCpnyFICA = New Global.System.Data.DataColumn("CpnyFICA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCpnyFICA)
            Me.columnCpnyUI = New Global.System.Data.DataColumn("CpnyUI", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCpnyUI)
            Me.columnCpnyFUTA = New Global.System.Data.DataColumn("CpnyFUTA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCpnyFUTA)
            Me.columnCpnyETT = New Global.System.Data.DataColumn("CpnyETT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCpnyETT)
            Me.columnCpnyServChg = New Global.System.Data.DataColumn("CpnyServChg", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCpnyServChg)
            Me.columnPostStat = New Global.System.Data.DataColumn("PostStat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostStat)
            Me.columnGarnish = New Global.System.Data.DataColumn("Garnish", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGarnish)
            Me.columnEmpno.MaxLength = 50
            Me.columnEmpName.MaxLength = 50
            Me.columnOffsetAct.MaxLength = 50
            Me.columnChkNum.MaxLength = 50
            Me.columnPostStat.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPAYROLLJOURRow() As PAYROLLJOURRow
            Return CType(Me.NewRow,PAYROLLJOURRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PAYROLLJOURRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PAYROLLJOURRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PAYROLLJOURRowChangedEvent) Is Nothing) Then
                RaiseEvent PAYROLLJOURRowChanged(Me, New PAYROLLJOURRowChangeEvent(CType(e.Row,PAYROLLJOURRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PAYROLLJOURRowChangingEvent) Is Nothing) Then
                RaiseEvent PAYROLLJOURRowChanging(Me, New PAYROLLJOURRowChangeEvent(CType(e.Row,PAYROLLJOURRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PAYROLLJOURRowDeletedEvent) Is Nothing) Then
                RaiseEvent PAYROLLJOURRowDeleted(Me, New PAYROLLJOURRowChangeEvent(CType(e.Row,PAYROLLJOURRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PAYROLLJOURRowDeletingEvent) Is Nothing) Then
                RaiseEvent PAYROLLJOURRowDeleting(Me, New PAYROLLJOURRowChangeEvent(CType(e.Row,PAYROLLJOURRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePAYROLLJOURRow(ByVal row As PAYROLLJOURRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As NewMelsaDexDBDataSet1 = New NewMelsaDexDBDataSet1
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "PAYROLLJOURDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
    Partial Public Class PAYROLLLIABDataTable
        Inherits Global.System.Data.TypedTableBase(Of PAYROLLLIABRow)
        
        Private columnJorNum As Global.System.Data.DataColumn
        
        Private columnCtrlNum As Global.System.Data.DataColumn
        
        Private columnClass As Global.System.Data.DataColumn
        
        Private columnEmpName As Global.System.Data.DataColumn
        
        Private columnTransDate As Global.System.Data.DataColumn
        
        Private columnTransType As Global.System.Data.DataColumn
        
        Private columnTransNum As Global.System.Data.DataColumn
        
        Private column102 As Global.System.Data.DataColumn
        
        Private column213 As Global.System.Data.DataColumn
        
        Private column214 As Global.System.Data.DataColumn
        
        Private column215 As Global.System.Data.DataColumn
        
        Private column216 As Global.System.Data.DataColumn
        
        Private column217 As Global.System.Data.DataColumn
        
        Private column218 As Global.System.Data.DataColumn
        
        Private column219 As Global.System.Data.DataColumn
        
        Private column220 As Global.System.Data.DataColumn
        
        Private column504A As Global.System.Data.DataColumn
        
        Private column601 As Global.System.Data.DataColumn
        
        Private column602 As Global.System.Data.DataColumn
        
        Private column603 As Global.System.Data.DataColumn
        
        Private column605 As Global.System.Data.DataColumn
        
        Private column606 As Global.System.Data.DataColumn
        
        Private column607 As Global.System.Data.DataColumn
        
        Private column685 As Global.System.Data.DataColumn
        
        Private column686 As Global.System.Data.DataColumn
        
        Private columnRCL As Global.System.Data.DataColumn
        
        Private columnRclDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PAYROLLLIAB"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        Public Event PAYROLLLIABRowChanging As PAYROLLLIABRowChangeEventHandler
        
        Public Event PAYROLLLIABRowChanged As PAYROLLLIABRowChangeEventHandler
        
        Public Event PAYROLLLIABRowDeleting As PAYROLLLIABRowChangeEventHandler
        
        Public Event PAYROLLLIABRowDeleted As PAYROLLLIABRowChangeEventHandler
        
    End Class
    
End Class
