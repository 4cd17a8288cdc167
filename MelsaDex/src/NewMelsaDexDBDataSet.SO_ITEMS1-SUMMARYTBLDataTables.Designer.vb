Option Strict Off
Option Explicit On

Partial Public Class NewMelsaDexDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SO_ITEMS1DataTable
        Inherits Global.System.Data.TypedTableBase(Of SO_ITEMS1Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnitMeasColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnitMeas
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MarginColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMargin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ColorCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColorCode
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SO_ITEMS1Row
            Get
                Return CType(Me.Rows(index),SO_ITEMS1Row)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSO_ITEMS1Row(ByVal row As SO_ITEMS1Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSO_ITEMS1Row( _
                    ByVal SysPartId As Integer,  _
                    ByVal Vendnum As String,  _
                    ByVal TransNum As String,  _
                    ByVal TaskNum As Integer,  _
                    ByVal Quan As Double,  _
                    ByVal PartNo As String,  _
                    ByVal PartName As String,  _
                    ByVal ColorID As Short,  _
                    ByVal Cost As String,  _
                    ByVal Price As Decimal,  _
                    ByVal ExtPrice As Decimal,  _
                    ByVal Taxable As Boolean,  _
                    ByVal PartsCost As Decimal,  _
                    ByVal UnitMeas As String,  _
                    ByVal Margin As Integer,  _
                    ByVal ColorCode As String) As SO_ITEMS1Row
            Dim rowSO_ITEMS1Row As SO_ITEMS1Row = CType(Me.NewRow,SO_ITEMS1Row)
            Dim columnValuesArray() As Object = New Object() {Nothing, SysPartId, Vendnum, TransNum, TaskNum, Quan, PartNo, PartName, ColorID, Cost, Price, ExtPrice, Taxable, PartsCost, UnitMeas, Margin, ColorCode}
            rowSO_ITEMS1Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowSO_ITEMS1Row)
            Return rowSO_ITEMS1Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByID(ByVal ID As Integer) As SO_ITEMS1Row
            Return CType(Me.Rows.Find(New Object() {ID}),SO_ITEMS1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SO_ITEMS1DataTable = CType(MyBase.Clone,SO_ITEMS1DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SO_ITEMS1DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnSysPartId = MyBase.Columns("SysPartId")
            Me.columnVendnum = MyBase.Columns("Vendnum")
            Me.columnTransNum = MyBase.Columns("TransNum")
            Me.columnTaskNum = MyBase.Columns("TaskNum")
            Me.columnQuan = MyBase.Columns("Quan")
            Me.columnPartNo = MyBase.Columns("PartNo")
            Me.columnPartName = MyBase.Columns("PartName")
            Me.columnColorID = MyBase.Columns("ColorID")
            Me.columnCost = MyBase.Columns("Cost")
            Me.columnPrice = MyBase.Columns("Price")
            Me.columnExtPrice = MyBase.Columns("ExtPrice")
            Me.columnTaxable = MyBase.Columns("Taxable")
            Me.columnPartsCost = MyBase.Columns("PartsCost")
            Me.columnUnitMeas = MyBase.Columns("UnitMeas")
            Me.columnMargin = MyBase.Columns("Margin")
            Me.columnColorCode = MyBase.Columns("ColorCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnSysPartId = New Global.System.Data.DataColumn("SysPartId", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysPartId)
            Me.columnVendnum = New Global.System.Data.DataColumn("Vendnum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendnum)
            Me.columnTransNum = New Global.System.Data.DataColumn("TransNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransNum)
            Me.columnTaskNum = New Global.System.Data.DataColumn("TaskNum", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaskNum)
            Me.columnQuan = New Global.System.Data.DataColumn("Quan", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQuan)
            Me.columnPartNo = New Global.System.Data.DataColumn("PartNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartNo)
            Me.columnPartName = New Global.System.Data.DataColumn("PartName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartName)
            Me.columnColorID = New Global.System.Data.DataColumn("ColorID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorID)
            Me.columnCost = New Global.System.Data.DataColumn("Cost", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCost)
            Me.columnPrice = New Global.System.Data.DataColumn("Price", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrice)
            Me.columnExtPrice = New Global.System.Data.DataColumn("ExtPrice", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExtPrice)
            Me.columnTaxable = New Global.System.Data.DataColumn("Taxable", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxable)
            Me.columnPartsCost = New Global.System.Data.DataColumn("PartsCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPartsCost)
            Me.columnUnitMeas = New Global.System.Data.DataColumn("UnitMeas", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnitMeas)
            Me.columnMargin = New Global.System.Data.DataColumn("Margin", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMargin)
            Me.columnColorCode = New Global.System.Data.DataColumn("ColorCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColorCode)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnID}, true))
            Me.columnID.AutoIncrement = true
            Me.columnID.AutoIncrementSeed = -1
            Me.columnID.AutoIncrementStep = -1
            Me.columnID.AllowDBNull = false
            Me.columnID.Unique = true
            Me.columnVendnum.MaxLength = 50
            Me.columnTransNum.MaxLength = 50
            Me.columnPartNo.MaxLength = 50
            Me.columnPartName.MaxLength = 50
            Me.columnCost.MaxLength = 255
            Me.columnUnitMeas.MaxLength = 50
            Me.columnColorCode.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSO_ITEMS1Row() As SO_ITEMS1Row
            Return CType(Me.NewRow,SO_ITEMS1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SO_ITEMS1Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SO_ITEMS1Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SO_ITEMS1RowChanged(Me, New SO_ITEMS1RowChangeEvent(CType(e.Row,SO_ITEMS1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent SO_ITEMS1RowChanging(Me, New SO_ITEMS1RowChangeEvent(CType(e.Row,SO_ITEMS1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent SO_ITEMS1RowDeleted(Me, New SO_ITEMS1RowChangeEvent(CType(e.Row,SO_ITEMS1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent SO_ITEMS1RowDeleting(Me, New SO_ITEMS1RowChangeEvent(CType(e.Row,SO_ITEMS1Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveSO_ITEMS1Row(ByVal row As SO_ITEMS1Row)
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
            attribute2.FixedValue = "SO_ITEMS1DataTable"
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
    Partial Public Class SUMMARYTBLDataTable
        Inherits Global.System.Data.TypedTableBase(Of SUMMARYTBLRow)
        
        Private columnEmpno As Global.System.Data.DataColumn
        
        Private columnClkWarrHrs As Global.System.Data.DataColumn
        
        Private columnClkTskHrs As Global.System.Data.DataColumn
        
        Private columnChgedTskHrs As Global.System.Data.DataColumn
        
        Private columnEffeciency As Global.System.Data.DataColumn
        
        Private columnTotClocked As Global.System.Data.DataColumn
        
        Private columnProductivity As Global.System.Data.DataColumn
        
        Private columnPrdCost As Global.System.Data.DataColumn
        
        Private columnPrdRevenue As Global.System.Data.DataColumn
        
        Private columnRevOvrCost As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SUMMARYTBL"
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
        Public ReadOnly Property ClkWarrHrsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClkWarrHrs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClkTskHrsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClkTskHrs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ChgedTskHrsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnChgedTskHrs
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EffeciencyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEffeciency
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TotClockedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotClocked
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProductivityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProductivity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrdCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrdCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PrdRevenueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrdRevenue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RevOvrCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRevOvrCost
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As SUMMARYTBLRow
            Get
                Return CType(Me.Rows(index),SUMMARYTBLRow)
            End Get
        End Property
        
        Public Event SUMMARYTBLRowChanging As SUMMARYTBLRowChangeEventHandler
        
        Public Event SUMMARYTBLRowChanged As SUMMARYTBLRowChangeEventHandler
        
        Public Event SUMMARYTBLRowDeleting As SUMMARYTBLRowChangeEventHandler
        
        Public Event SUMMARYTBLRowDeleted As SUMMARYTBLRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddSUMMARYTBLRow(ByVal row As SUMMARYTBLRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddSUMMARYTBLRow( _
                    ByVal Empno As String,  _
                    ByVal ClkWarrHrs As Single,  _
                    ByVal ClkTskHrs As Single,  _
                    ByVal ChgedTskHrs As Single,  _
                    ByVal Effeciency As Single,  _
                    ByVal TotClocked As Single,  _
                    ByVal Productivity As Single,  _
                    ByVal PrdCost As Decimal,  _
                    ByVal PrdRevenue As Decimal,  _
                    ByVal RevOvrCost As Single) As SUMMARYTBLRow
            Dim rowSUMMARYTBLRow As SUMMARYTBLRow = CType(Me.NewRow,SUMMARYTBLRow)
            Dim columnValuesArray() As Object = New Object() {Empno, ClkWarrHrs, ClkTskHrs, ChgedTskHrs, Effeciency, TotClocked, Productivity, PrdCost, PrdRevenue, RevOvrCost}
            rowSUMMARYTBLRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowSUMMARYTBLRow)
            Return rowSUMMARYTBLRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As SUMMARYTBLDataTable = CType(MyBase.Clone,SUMMARYTBLDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New SUMMARYTBLDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnEmpno = MyBase.Columns("Empno")
            Me.columnClkWarrHrs = MyBase.Columns("ClkWarrHrs")
            Me.columnClkTskHrs = MyBase.Columns("ClkTskHrs")
            Me.columnChgedTskHrs = MyBase.Columns("ChgedTskHrs")
            Me.columnEffeciency = MyBase.Columns("Effeciency")
            Me.columnTotClocked = MyBase.Columns("TotClocked")
            Me.columnProductivity = MyBase.Columns("Productivity")
            Me.columnPrdCost = MyBase.Columns("PrdCost")
            Me.columnPrdRevenue = MyBase.Columns("PrdRevenue")
            Me.columnRevOvrCost = MyBase.Columns("RevOvrCost")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnEmpno = New Global.System.Data.DataColumn("Empno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEmpno)
            Me.columnClkWarrHrs = New Global.System.Data.DataColumn("ClkWarrHrs", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClkWarrHrs)
            Me.columnClkTskHrs = New Global.System.Data.DataColumn("ClkTskHrs", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClkTskHrs)
            Me.columnChgedTskHrs = New Global.System.Data.DataColumn("ChgedTskHrs", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnChgedTskHrs)
            Me.columnEffeciency = New Global.System.Data.DataColumn("Effeciency", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEffeciency)
            Me.columnTotClocked = New Global.System.Data.DataColumn("TotClocked", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotClocked)
            Me.columnProductivity = New Global.System.Data.DataColumn("Productivity", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProductivity)
            Me.columnPrdCost = New Global.System.Data.DataColumn("PrdCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrdCost)
            Me.columnPrdRevenue = New Global.System.Data.DataColumn("PrdRevenue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrdRevenue)
            Me.columnRevOvrCost = New Global.System.Data.DataColumn("RevOvrCost", GetType(Single), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRevOvrCost)
            Me.columnEmpno.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewSUMMARYTBLRow() As SUMMARYTBLRow
            Return CType(Me.NewRow,SUMMARYTBLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New SUMMARYTBLRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(SUMMARYTBLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent SUMMARYTBLRowChanged(Me, New SUMMARYTBLRowChangeEvent(CType(e.Row,SUMMARYTBLRow), e.Action))
        End Sub
        
    End Class
    
End Class
