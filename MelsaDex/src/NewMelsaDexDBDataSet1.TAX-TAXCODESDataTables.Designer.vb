Option Strict Off
Option Explicit On

Partial Public Class NewMelsaDexDBDataSet1
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TAXDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAXRow)
        
        Private columnTAXAREA As Global.System.Data.DataColumn
        
        Private columnEFFECTIVE As Global.System.Data.DataColumn
        
        Private columnOMIT As Global.System.Data.DataColumn
        
        Private columnC1 As Global.System.Data.DataColumn
        
        Private columnC2 As Global.System.Data.DataColumn
        
        Private columnC3 As Global.System.Data.DataColumn
        
        Private columnC4 As Global.System.Data.DataColumn
        
        Private columnC5 As Global.System.Data.DataColumn
        
        Private columnC6 As Global.System.Data.DataColumn
        
        Private columnC7 As Global.System.Data.DataColumn
        
        Private columnC8 As Global.System.Data.DataColumn
        
        Private columnC9 As Global.System.Data.DataColumn
        
        Private columnC10 As Global.System.Data.DataColumn
        
        Private columnTOTAL As Global.System.Data.DataColumn
        
        Private columnN1 As Global.System.Data.DataColumn
        
        Private columnN2 As Global.System.Data.DataColumn
        
        Private columnN3 As Global.System.Data.DataColumn
        
        Private columnN4 As Global.System.Data.DataColumn
        
        Private columnN5 As Global.System.Data.DataColumn
        
        Private columnN6 As Global.System.Data.DataColumn
        
        Private columnN7 As Global.System.Data.DataColumn
        
        Private columnN8 As Global.System.Data.DataColumn
        
        Private columnN9 As Global.System.Data.DataColumn
        
        Private columnN10 As Global.System.Data.DataColumn
        
        Private columnTAXLABOR As Global.System.Data.DataColumn
        
        Private columnFRTCHG As Global.System.Data.DataColumn
        
        Private columnMAX1 As Global.System.Data.DataColumn
        
        Private columnMAX2 As Global.System.Data.DataColumn
        
        Private columnMAX3 As Global.System.Data.DataColumn
        
        Private columnMAX4 As Global.System.Data.DataColumn
        
        Private columnMAX5 As Global.System.Data.DataColumn
        
        Private columnMAX6 As Global.System.Data.DataColumn
        
        Private columnMAX7 As Global.System.Data.DataColumn
        
        Private columnMAX8 As Global.System.Data.DataColumn
        
        Private columnMAX9 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TAX"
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
        Public ReadOnly Property TAXAREAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAXAREA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EFFECTIVEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEFFECTIVE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OMITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOMIT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property C10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnC10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TOTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnN1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnN2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnN3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnN4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnN5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnN6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnN7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnN8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnN9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property N10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnN10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TAXLABORColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTAXLABOR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FRTCHGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFRTCHG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MAX1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAX1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MAX2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAX2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MAX3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAX3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MAX4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAX4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MAX5Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAX5
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MAX6Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAX6
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MAX7Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAX7
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MAX8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAX8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MAX9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAX9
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TAXRow
            Get
                Return CType(Me.Rows(index),TAXRow)
            End Get
        End Property
        
        Public Event TAXRowChanging As TAXRowChangeEventHandler
        
        Public Event TAXRowChanged As TAXRowChangeEventHandler
        
        Public Event TAXRowDeleting As TAXRowChangeEventHandler
        
        Public Event TAXRowDeleted As TAXRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTAXRow(ByVal row As TAXRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTAXRow( _
                    ByVal TAXAREA As String,  _
                    ByVal EFFECTIVE As Date,  _
                    ByVal OMIT As Date,  _
                    ByVal C1 As Double,  _
                    ByVal C2 As Double,  _
                    ByVal C3 As Double,  _
                    ByVal C4 As Double,  _
                    ByVal C5 As Double,  _
                    ByVal C6 As Double,  _
                    ByVal C7 As Double,  _
                    ByVal C8 As Double,  _
                    ByVal C9 As Double,  _
                    ByVal C10 As Double,  _
                    ByVal TOTAL As Double,  _
                    ByVal N1 As String,  _
                    ByVal N2 As String,  _
                    ByVal N3 As String,  _
                    ByVal N4 As String,  _
                    ByVal N5 As String,  _
                    ByVal N6 As String,  _
                    ByVal N7 As String,  _
                    ByVal N8 As String,  _
                    ByVal N9 As String,  _
                    ByVal N10 As String,  _
                    ByVal TAXLABOR As String,  _
                    ByVal FRTCHG As String,  _
                    ByVal MAX1 As Double,  _
                    ByVal MAX2 As Double,  _
                    ByVal MAX3 As Double,  _
                    ByVal MAX4 As Double,  _
                    ByVal MAX5 As Double,  _
                    ByVal MAX6 As Double,  _
                    ByVal MAX7 As Double,  _
                    ByVal MAX8 As Double,  _
                    ByVal MAX9 As Double) As TAXRow
            Dim rowTAXRow As TAXRow = CType(Me.NewRow,TAXRow)
            Dim columnValuesArray() As Object = New Object() {TAXAREA, EFFECTIVE, OMIT, C1, C2, C3, C4, C5, C6, C7, C8, C9, C10, TOTAL, N1, N2, N3, N4, N5, N6, N7, N8, N9, N10, TAXLABOR, FRTCHG, MAX1, MAX2, MAX3, MAX4, MAX5, MAX6, MAX7, MAX8, MAX9}
            rowTAXRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTAXRow)
            Return rowTAXRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TAXDataTable = CType(MyBase.Clone,TAXDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TAXDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnTAXAREA = MyBase.Columns("TAXAREA")
            Me.columnEFFECTIVE = MyBase.Columns("EFFECTIVE")
            Me.columnOMIT = MyBase.Columns("OMIT")
            Me.columnC1 = MyBase.Columns("C1")
            Me.columnC2 = MyBase.Columns("C2")
            Me.columnC3 = MyBase.Columns("C3")
            Me.columnC4 = MyBase.Columns("C4")
            Me.columnC5 = MyBase.Columns("C5")
            Me.columnC6 = MyBase.Columns("C6")
            Me.columnC7 = MyBase.Columns("C7")
            Me.columnC8 = MyBase.Columns("C8")
            Me.columnC9 = MyBase.Columns("C9")
            Me.columnC10 = MyBase.Columns("C10")
            Me.columnTOTAL = MyBase.Columns("TOTAL")
            Me.columnN1 = MyBase.Columns("N1")
            Me.columnN2 = MyBase.Columns("N2")
            Me.columnN3 = MyBase.Columns("N3")
            Me.columnN4 = MyBase.Columns("N4")
            Me.columnN5 = MyBase.Columns("N5")
            Me.columnN6 = MyBase.Columns("N6")
            Me.columnN7 = MyBase.Columns("N7")
            Me.columnN8 = MyBase.Columns("N8")
            Me.columnN9 = MyBase.Columns("N9")
            Me.columnN10 = MyBase.Columns("N10")
            Me.columnTAXLABOR = MyBase.Columns("TAXLABOR")
            Me.columnFRTCHG = MyBase.Columns("FRTCHG")
            Me.columnMAX1 = MyBase.Columns("MAX1")
            Me.columnMAX2 = MyBase.Columns("MAX2")
            Me.columnMAX3 = MyBase.Columns("MAX3")
            Me.columnMAX4 = MyBase.Columns("MAX4")
            Me.columnMAX5 = MyBase.Columns("MAX5")
            Me.columnMAX6 = MyBase.Columns("MAX6")
            Me.columnMAX7 = MyBase.Columns("MAX7")
            Me.columnMAX8 = MyBase.Columns("MAX8")
            Me.columnMAX9 = MyBase.Columns("MAX9")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnTAXAREA = New Global.System.Data.DataColumn("TAXAREA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAXAREA)
            Me.columnEFFECTIVE = New Global.System.Data.DataColumn("EFFECTIVE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEFFECTIVE)
            Me.columnOMIT = New Global.System.Data.DataColumn("OMIT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOMIT)
            Me.columnC1 = New Global.System.Data.DataColumn("C1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC1)
            Me.columnC2 = New Global.System.Data.DataColumn("C2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC2)
            Me.columnC3 = New Global.System.Data.DataColumn("C3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC3)
            Me.columnC4 = New Global.System.Data.DataColumn("C4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC4)
            Me.columnC5 = New Global.System.Data.DataColumn("C5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC5)
            Me.columnC6 = New Global.System.Data.DataColumn("C6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC6)
            Me.columnC7 = New Global.System.Data.DataColumn("C7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC7)
            Me.columnC8 = New Global.System.Data.DataColumn("C8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC8)
            Me.columnC9 = New Global.System.Data.DataColumn("C9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC9)
            Me.columnC10 = New Global.System.Data.DataColumn("C10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnC10)
            Me.columnTOTAL = New Global.System.Data.DataColumn("TOTAL", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL)
            Me.columnN1 = New Global.System.Data.DataColumn("N1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN1)
            Me.columnN2 = New Global.System.Data.DataColumn("N2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN2)
            Me.columnN3 = New Global.System.Data.DataColumn("N3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN3)
            Me.columnN4 = New Global.System.Data.DataColumn("N4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN4)
            Me.columnN5 = New Global.System.Data.DataColumn("N5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN5)
            Me.columnN6 = New Global.System.Data.DataColumn("N6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN6)
            Me.columnN7 = New Global.System.Data.DataColumn("N7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN7)
            Me.columnN8 = New Global.System.Data.DataColumn("N8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN8)
            Me.columnN9 = New Global.System.Data.DataColumn("N9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN9)
            Me.columnN10 = New Global.System.Data.DataColumn("N10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN10)
            Me.columnTAXLABOR = New Global.System.Data.DataColumn("TAXLABOR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTAXLABOR)
            Me.columnFRTCHG = New Global.System.Data.DataColumn("FRTCHG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFRTCHG)
            Me.columnMAX1 = New Global.System.Data.DataColumn("MAX1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAX1)
            Me.columnMAX2 = New Global.System.Data.DataColumn("MAX2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAX2)
            Me.columnMAX3 = New Global.System.Data.DataColumn("MAX3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAX3)
            Me.columnMAX4 = New Global.System.Data.DataColumn("MAX4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAX4)
            Me.columnMAX5 = New Global.System.Data.DataColumn("MAX5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAX5)
            Me.columnMAX6 = New Global.System.Data.DataColumn("MAX6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAX6)
            Me.columnMAX7 = New Global.System.Data.DataColumn("MAX7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAX7)
            Me.columnMAX8 = New Global.System.Data.DataColumn("MAX8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAX8)
            Me.columnMAX9 = New Global.System.Data.DataColumn("MAX9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAX9)
            Me.columnTAXAREA.MaxLength = 6
            Me.columnN1.MaxLength = 8
            Me.columnN2.MaxLength = 8
            Me.columnN3.MaxLength = 8
            Me.columnN4.MaxLength = 8
            Me.columnN5.MaxLength = 8
            Me.columnN6.MaxLength = 8
            Me.columnN7.MaxLength = 8
            Me.columnN8.MaxLength = 8
            Me.columnN9.MaxLength = 8
            Me.columnN10.MaxLength = 8
            Me.columnTAXLABOR.MaxLength = 1
            Me.columnFRTCHG.MaxLength = 1
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTAXRow() As TAXRow
            Return CType(Me.NewRow,TAXRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TAXRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TAXRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TAXRowChangedEvent) Is Nothing) Then
                RaiseEvent TAXRowChanged(Me, New TAXRowChangeEvent(CType(e.Row,TAXRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TAXRowChangingEvent) Is Nothing) Then
                RaiseEvent TAXRowChanging(Me, New TAXRowChangeEvent(CType(e.Row,TAXRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TAXRowDeletedEvent) Is Nothing) Then
                RaiseEvent TAXRowDeleted(Me, New TAXRowChangeEvent(CType(e.Row,TAXRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TAXRowDeletingEvent) Is Nothing) Then
                RaiseEvent TAXRowDeleting(Me, New TAXRowChangeEvent(CType(e.Row,TAXRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTAXRow(ByVal row As TAXRow)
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
            attribute2.FixedValue = "TAXDataTable"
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
    Partial Public Class TAXCODESDataTable
        Inherits Global.System.Data.TypedTableBase(Of TAXCODESRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnDESCRIPTION As Global.System.Data.DataColumn
        
        Private columnCODE As Global.System.Data.DataColumn
        
        Private columnSTATETAX As Global.System.Data.DataColumn
        
        Private columnCOUNTYTAX As Global.System.Data.DataColumn
        
        Private columnLOCALTAX As Global.System.Data.DataColumn
        
        Private columnSPECTAX As Global.System.Data.DataColumn
        
        Private columnTOTALTAX As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TAXCODES"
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
        
        Public Event TAXCODESRowChanging As TAXCODESRowChangeEventHandler
        
        Public Event TAXCODESRowChanged As TAXCODESRowChangeEventHandler
        
        Public Event TAXCODESRowDeleting As TAXCODESRowChangeEventHandler
        
        Public Event TAXCODESRowDeleted As TAXCODESRowChangeEventHandler
        
    End Class
    
End Class
