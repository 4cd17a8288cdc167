Option Strict Off
Option Explicit On

Partial Public Class NewMelsaDexDBDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TIMEPUNCHDataTable
        Inherits Global.System.Data.TypedTableBase(Of TIMEPUNCHRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnEMPNO = MyBase.Columns("EMPNO")
            Me.columnPUNCHDATE = MyBase.Columns("PUNCHDATE")
            Me.columnPUNCHDAY = MyBase.Columns("PUNCHDAY")
            Me.columnTIMEIN = MyBase.Columns("TIMEIN")
            Me.columnTIMEOUT = MyBase.Columns("TIMEOUT")
            Me.columnCLOCKTIME = MyBase.Columns("CLOCKTIME")
            Me.columnLastPunchString = MyBase.Columns("LastPunchString")
            Me.columnLastPunchType = MyBase.Columns("LastPunchType")
            Me.columnAutoPunch = MyBase.Columns("AutoPunch")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnEMPNO = New Global.System.Data.DataColumn("EMPNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPNO)
            Me.columnPUNCHDATE = New Global.System.Data.DataColumn("PUNCHDATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPUNCHDATE)
            Me.columnPUNCHDAY = New Global.System.Data.DataColumn("PUNCHDAY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPUNCHDAY)
            Me.columnTIMEIN = New Global.System.Data.DataColumn("TIMEIN", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIMEIN)
            Me.columnTIMEOUT = New Global.System.Data.DataColumn("TIMEOUT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIMEOUT)
            Me.columnCLOCKTIME = New Global.System.Data.DataColumn("CLOCKTIME", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCLOCKTIME)
            Me.columnLastPunchString = New Global.System.Data.DataColumn("LastPunchString", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastPunchString)
            Me.columnLastPunchType = New Global.System.Data.DataColumn("LastPunchType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastPunchType)
            Me.columnAutoPunch = New Global.System.Data.DataColumn("AutoPunch", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoPunch)
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnEMPNO.MaxLength = 50
            Me.columnPUNCHDAY.MaxLength = 50
            Me.columnLastPunchString.MaxLength = 50
            Me.columnLastPunchType.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTIMEPUNCHRow() As TIMEPUNCHRow
            Return CType(Me.NewRow,TIMEPUNCHRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TIMEPUNCHRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TIMEPUNCHRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TIMEPUNCHRowChanged(Me, New TIMEPUNCHRowChangeEvent(CType(e.Row,TIMEPUNCHRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TIMEPUNCHRowChanging(Me, New TIMEPUNCHRowChangeEvent(CType(e.Row,TIMEPUNCHRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TIMEPUNCHRowDeleted(Me, New TIMEPUNCHRowChangeEvent(CType(e.Row,TIMEPUNCHRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TIMEPUNCHRowDeleting(Me, New TIMEPUNCHRowChangeEvent(CType(e.Row,TIMEPUNCHRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTIMEPUNCHRow(ByVal row As TIMEPUNCHRow)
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
            attribute2.FixedValue = "TIMEPUNCHDataTable"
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TIMESHEETDataTable
        Inherits Global.System.Data.TypedTableBase(Of TIMESHEETRow)
        
        Private columnLINENO As Global.System.Data.DataColumn
        
        Private columnEMPNO As Global.System.Data.DataColumn
        
        Private columnNAME As Global.System.Data.DataColumn
        
        Private columnPUNCHDATE As Global.System.Data.DataColumn
        
        Private columnTIME1 As Global.System.Data.DataColumn
        
        Private columnTIME2 As Global.System.Data.DataColumn
        
        Private columnELAPSED As Global.System.Data.DataColumn
        
        Private columnWORKORDER As Global.System.Data.DataColumn
        
        Private columnTASKNUM As Global.System.Data.DataColumn
        
        Private columnTASKSTRING As Global.System.Data.DataColumn
        
        Private columnDURATIONCODE As Global.System.Data.DataColumn
        
        Private columnMissPunch As Global.System.Data.DataColumn
        
        Private columnINQUEUE As Global.System.Data.DataColumn
        
        Private columnInvoiceDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TIMESHEET"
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
        Public ReadOnly Property LINENOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLINENO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMPNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PUNCHDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPUNCHDATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TIME1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIME1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TIME2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIME2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ELAPSEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnELAPSED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WORKORDERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWORKORDER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASKNUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASKNUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TASKSTRINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTASKSTRING
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DURATIONCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDURATIONCODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MissPunchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMissPunch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INQUEUEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINQUEUE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvoiceDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvoiceDate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TIMESHEETRow
            Get
                Return CType(Me.Rows(index),TIMESHEETRow)
            End Get
        End Property
        
        Public Event TIMESHEETRowChanging As TIMESHEETRowChangeEventHandler
        
        Public Event TIMESHEETRowChanged As TIMESHEETRowChangeEventHandler
        
        Public Event TIMESHEETRowDeleting As TIMESHEETRowChangeEventHandler
        
        Public Event TIMESHEETRowDeleted As TIMESHEETRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTIMESHEETRow(ByVal row As TIMESHEETRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTIMESHEETRow( _
                    ByVal EMPNO As String,  _
                    ByVal NAME As String,  _
                    ByVal PUNCHDATE As Date,  _
                    ByVal TIME1 As Date,  _
                    ByVal TIME2 As Date,  _
                    ByVal ELAPSED As Double,  _
                    ByVal WORKORDER As String,  _
                    ByVal TASKNUM As Integer,  _
                    ByVal TASKSTRING As String,  _
                    ByVal DURATIONCODE As String,  _
                    ByVal MissPunch As Boolean,  _
                    ByVal INQUEUE As String,  _
                    ByVal InvoiceDate As Date) As TIMESHEETRow
            Dim rowTIMESHEETRow As TIMESHEETRow = CType(Me.NewRow,TIMESHEETRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, EMPNO, NAME, PUNCHDATE, TIME1, TIME2, ELAPSED, WORKORDER, TASKNUM, TASKSTRING, DURATIONCODE, MissPunch, INQUEUE, InvoiceDate}
            rowTIMESHEETRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTIMESHEETRow)
            Return rowTIMESHEETRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByLINENO(ByVal LINENO As Integer) As TIMESHEETRow
            Return CType(Me.Rows.Find(New Object() {LINENO}),TIMESHEETRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TIMESHEETDataTable = CType(MyBase.Clone,TIMESHEETDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TIMESHEETDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnLINENO = MyBase.Columns("LINENO")
            Me.columnEMPNO = MyBase.Columns("EMPNO")
            Me.columnNAME = MyBase.Columns("NAME")
            Me.columnPUNCHDATE = MyBase.Columns("PUNCHDATE")
            Me.columnTIME1 = MyBase.Columns("TIME1")
            Me.columnTIME2 = MyBase.Columns("TIME2")
            Me.columnELAPSED = MyBase.Columns("ELAPSED")
            Me.columnWORKORDER = MyBase.Columns("WORKORDER")
            Me.columnTASKNUM = MyBase.Columns("TASKNUM")
            Me.columnTASKSTRING = MyBase.Columns("TASKSTRING")
            Me.columnDURATIONCODE = MyBase.Columns("DURATIONCODE")
            Me.columnMissPunch = MyBase.Columns("MissPunch")
            Me.columnINQUEUE = MyBase.Columns("INQUEUE")
            Me.columnInvoiceDate = MyBase.Columns("InvoiceDate")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnLINENO = New Global.System.Data.DataColumn("LINENO", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLINENO)
            Me.columnEMPNO = New Global.System.Data.DataColumn("EMPNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPNO)
            Me.columnNAME = New Global.System.Data.DataColumn("NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME)
            Me.columnPUNCHDATE = New Global.System.Data.DataColumn("PUNCHDATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPUNCHDATE)
            Me.columnTIME1 = New Global.System.Data.DataColumn("TIME1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIME1)
            Me.columnTIME2 = New Global.System.Data.DataColumn("TIME2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIME2)
            Me.columnELAPSED = New Global.System.Data.DataColumn("ELAPSED", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnELAPSED)
            Me.columnWORKORDER = New Global.System.Data.DataColumn("WORKORDER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWORKORDER)
            Me.columnTASKNUM = New Global.System.Data.DataColumn("TASKNUM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASKNUM)
            Me.columnTASKSTRING = New Global.System.Data.DataColumn("TASKSTRING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTASKSTRING)
            Me.columnDURATIONCODE = New Global.System.Data.DataColumn("DURATIONCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDURATIONCODE)
            Me.columnMissPunch = New Global.System.Data.DataColumn("MissPunch", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMissPunch)
            Me.columnINQUEUE = New Global.System.Data.DataColumn("INQUEUE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINQUEUE)
            Me.columnInvoiceDate = New Global.System.Data.DataColumn("InvoiceDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvoiceDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnLINENO}, true))
            Me.columnLINENO.AutoIncrement = true
            Me.columnLINENO.AutoIncrementSeed = -1
            Me.columnLINENO.AutoIncrementStep = -1
            Me.columnLINENO.AllowDBNull = false
            Me.columnLINENO.Unique = true
            Me.columnEMPNO.MaxLength = 50
            Me.columnNAME.MaxLength = 50
            Me.columnWORKORDER.MaxLength = 50
            Me.columnTASKSTRING.MaxLength = 50
            Me.columnDURATIONCODE.MaxLength = 50
            Me.columnINQUEUE.MaxLength = 255
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTIMESHEETRow() As TIMESHEETRow
            Return CType(Me.NewRow,TIMESHEETRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TIMESHEETRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TIMESHEETRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TIMESHEETRowChanged(Me, New TIMESHEETRowChangeEvent(CType(e.Row,TIMESHEETRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TIMESHEETRowChanging(Me, New TIMESHEETRowChangeEvent(CType(e.Row,TIMESHEETRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TIMESHEETRowDeleted(Me, New TIMESHEETRowChangeEvent(CType(e.Row,TIMESHEETRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TIMESHEETRowDeleting(Me, New TIMESHEETRowChangeEvent(CType(e.Row,TIMESHEETRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTIMESHEETRow(ByVal row As TIMESHEETRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
