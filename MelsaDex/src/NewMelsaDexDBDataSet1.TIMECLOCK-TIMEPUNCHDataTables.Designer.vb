Option Strict Off
Option Explicit On

Partial Public Class NewMelsaDexDBDataSet1
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TIMECLOCKDataTable
        Inherits Global.System.Data.TypedTableBase(Of TIMECLOCKRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnLINENUM As Global.System.Data.DataColumn
        
        Private columnMECH As Global.System.Data.DataColumn
        
        Private columnEMPNO As Global.System.Data.DataColumn
        
        Private columnNAME As Global.System.Data.DataColumn
        
        Private columnPUNCHDATE As Global.System.Data.DataColumn
        
        Private columnDAY As Global.System.Data.DataColumn
        
        Private columnTIME1 As Global.System.Data.DataColumn
        
        Private columnTIME2 As Global.System.Data.DataColumn
        
        Private columnELAPSED As Global.System.Data.DataColumn
        
        Private columnREG As Global.System.Data.DataColumn
        
        Private columnOT As Global.System.Data.DataColumn
        
        Private columnPUNCHSET As Global.System.Data.DataColumn
        
        Private columnMISSPUNCH As Global.System.Data.DataColumn
        
        Private columnDURATIONCODE As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TIMECLOCK"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LINENUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLINENUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MECHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMECH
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
        Public ReadOnly Property DAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDAY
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
        Public ReadOnly Property REGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PUNCHSETColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPUNCHSET
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MISSPUNCHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMISSPUNCH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DURATIONCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDURATIONCODE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TIMECLOCKRow
            Get
                Return CType(Me.Rows(index),TIMECLOCKRow)
            End Get
        End Property
        
        Public Event TIMECLOCKRowChanging As TIMECLOCKRowChangeEventHandler
        
        Public Event TIMECLOCKRowChanged As TIMECLOCKRowChangeEventHandler
        
        Public Event TIMECLOCKRowDeleting As TIMECLOCKRowChangeEventHandler
        
        Public Event TIMECLOCKRowDeleted As TIMECLOCKRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTIMECLOCKRow(ByVal row As TIMECLOCKRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTIMECLOCKRow( _
                    ByVal LINENUM As Integer,  _
                    ByVal MECH As String,  _
                    ByVal EMPNO As String,  _
                    ByVal NAME As String,  _
                    ByVal PUNCHDATE As Date,  _
                    ByVal DAY As String,  _
                    ByVal TIME1 As Date,  _
                    ByVal TIME2 As Date,  _
                    ByVal ELAPSED As Double,  _
                    ByVal REG As Single,  _
                    ByVal OT As Single,  _
                    ByVal PUNCHSET As Integer,  _
                    ByVal MISSPUNCH As Boolean,  _
                    ByVal DURATIONCODE As String) As TIMECLOCKRow
            Dim rowTIMECLOCKRow As TIMECLOCKRow = CType(Me.NewRow,TIMECLOCKRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, LINENUM, MECH, EMPNO, NAME, PUNCHDATE, DAY, TIME1, TIME2, ELAPSED, REG, OT, PUNCHSET, MISSPUNCH, DURATIONCODE}
            rowTIMECLOCKRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTIMECLOCKRow)
            Return rowTIMECLOCKRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As TIMECLOCKRow
            Return CType(Me.Rows.Find(New Object() {ID}),TIMECLOCKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TIMECLOCKDataTable = CType(MyBase.Clone,TIMECLOCKDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TIMECLOCKDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnLINENUM = MyBase.Columns("LINENUM")
            Me.columnMECH = MyBase.Columns("MECH")
            Me.columnEMPNO = MyBase.Columns("EMPNO")
            Me.columnNAME = MyBase.Columns("NAME")
            Me.columnPUNCHDATE = MyBase.Columns("PUNCHDATE")
            Me.columnDAY = MyBase.Columns("DAY")
            Me.columnTIME1 = MyBase.Columns("TIME1")
            Me.columnTIME2 = MyBase.Columns("TIME2")
            Me.columnELAPSED = MyBase.Columns("ELAPSED")
            Me.columnREG = MyBase.Columns("REG")
            Me.columnOT = MyBase.Columns("OT")
            Me.columnPUNCHSET = MyBase.Columns("PUNCHSET")
            Me.columnMISSPUNCH = MyBase.Columns("MISSPUNCH")
            Me.columnDURATIONCODE = MyBase.Columns("DURATIONCODE")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnLINENUM = New Global.System.Data.DataColumn("LINENUM", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLINENUM)
            Me.columnMECH = New Global.System.Data.DataColumn("MECH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMECH)
            Me.columnEMPNO = New Global.System.Data.DataColumn("EMPNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEMPNO)
            Me.columnNAME = New Global.System.Data.DataColumn("NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME)
            Me.columnPUNCHDATE = New Global.System.Data.DataColumn("PUNCHDATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPUNCHDATE)
            Me.columnDAY = New Global.System.Data.DataColumn("DAY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDAY)
            Me.columnTIME1 = New Global.System.Data.DataColumn("TIME1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIME1)
            Me.columnTIME2 = New Global.System.Data.DataColumn("TIME2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIME2)
            Me.columnELAPSED = New Global.System.Data.DataColumn("ELAPSED", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnELAPSED)
            Me.columnREG = New Global.System.Data.DataColumn("REG", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREG)
            Me.columnOT = New Global.System.Data.DataColumn("OT", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOT)
            Me.columnPUNCHSET = New Global.System.Data.DataColumn("PUNCHSET", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPUNCHSET)
            Me.columnMISSPUNCH = New Global.System.Data.DataColumn("MISSPUNCH", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMISSPUNCH)
            Me.columnDURATIONCODE = New Global.System.Data.DataColumn("DURATIONCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDURATIONCODE)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnMECH.MaxLength = 50
            Me.columnEMPNO.MaxLength = 50
            Me.columnNAME.MaxLength = 50
            Me.columnDAY.MaxLength = 50
            Me.columnDURATIONCODE.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTIMECLOCKRow() As TIMECLOCKRow
            Return CType(Me.NewRow,TIMECLOCKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TIMECLOCKRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TIMECLOCKRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent TIMECLOCKRowChanged(Me, New TIMECLOCKRowChangeEvent(CType(e.Row,TIMECLOCKRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent TIMECLOCKRowChanging(Me, New TIMECLOCKRowChangeEvent(CType(e.Row,TIMECLOCKRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent TIMECLOCKRowDeleted(Me, New TIMECLOCKRowChangeEvent(CType(e.Row,TIMECLOCKRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent TIMECLOCKRowDeleting(Me, New TIMECLOCKRowChangeEvent(CType(e.Row,TIMECLOCKRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTIMECLOCKRow(ByVal row As TIMECLOCKRow)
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
            attribute2.FixedValue = "TIMECLOCKDataTable"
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
    Partial Public Class TIMEPUNCHDataTable
        Inherits Global.System.Data.TypedTableBase(Of TIMEPUNCHRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnEMPNO As Global.System.Data.DataColumn
        
        Private columnPUNCHDATE As Global.System.Data.DataColumn
        
        Private columnPUNCHDAY As Global.System.Data.DataColumn
        
        Private columnTIMEIN As Global.System.Data.DataColumn
        
        Private columnTIMEOUT As Global.System.Data.DataColumn
        
        Private columnCLOCKTIME As Global.System.Data.DataColumn
        
        Private columnLastPunchString As Global.System.Data.DataColumn
        
        Private columnLastPunchType As Global.System.Data.DataColumn
        
        Private columnAutoPunch As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TIMEPUNCH"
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
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EMPNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PUNCHDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPUNCHDATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PUNCHDAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPUNCHDAY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TIMEINColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIMEIN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TIMEOUTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIMEOUT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CLOCKTIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCLOCKTIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastPunchStringColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastPunchString
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastPunchTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastPunchType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AutoPunchColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoPunch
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TIMEPUNCHRow
            Get
                Return CType(Me.Rows(index),TIMEPUNCHRow)
            End Get
        End Property
        
        Public Event TIMEPUNCHRowChanging As TIMEPUNCHRowChangeEventHandler
        
        Public Event TIMEPUNCHRowChanged As TIMEPUNCHRowChangeEventHandler
        
        Public Event TIMEPUNCHRowDeleting As TIMEPUNCHRowChangeEventHandler
        
        Public Event TIMEPUNCHRowDeleted As TIMEPUNCHRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTIMEPUNCHRow(ByVal row As TIMEPUNCHRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTIMEPUNCHRow( _
                    ByVal EMPNO As String,  _
                    ByVal PUNCHDATE As Date,  _
                    ByVal PUNCHDAY As String,  _
                    ByVal TIMEIN As Date,  _
                    ByVal TIMEOUT As Date,  _
                    ByVal CLOCKTIME As Single,  _
                    ByVal LastPunchString As String,  _
                    ByVal LastPunchType As String,  _
                    ByVal AutoPunch As Boolean) As TIMEPUNCHRow
            Dim rowTIMEPUNCHRow As TIMEPUNCHRow = CType(Me.NewRow,TIMEPUNCHRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, EMPNO, PUNCHDATE, PUNCHDAY, TIMEIN, TIMEOUT, CLOCKTIME, LastPunchString, LastPunchType, AutoPunch}
            rowTIMEPUNCHRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTIMEPUNCHRow)
            Return rowTIMEPUNCHRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TIMEPUNCHDataTable = CType(MyBase.Clone,TIMEPUNCHDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TIMEPUNCHDataTable
        End Function
        
    End Class
    
End Class
