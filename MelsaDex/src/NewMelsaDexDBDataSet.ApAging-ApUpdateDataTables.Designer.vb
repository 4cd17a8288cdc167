Option Strict Off
Option Explicit On

Partial Public Class NewMelsaDexDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ApAgingDataTable
        Inherits Global.System.Data.TypedTableBase(Of ApAgingRow)
        
        Public Event ApAgingRowChanged As ApAgingRowChangeEventHandler
        
        Public Event ApAgingRowDeleting As ApAgingRowChangeEventHandler
        
        Public Event ApAgingRowDeleted As ApAgingRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddApAgingRow(ByVal row As ApAgingRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddApAgingRow(ByVal VendNum As String, ByVal VendName As String, ByVal TotAp As Decimal, ByVal Current As Decimal, ByVal LessThan30 As Decimal, ByVal _30to60 As Decimal, ByVal _60to90 As Decimal, ByVal Ovr90 As Decimal) As ApAgingRow
            Dim rowApAgingRow As ApAgingRow = CType(Me.NewRow,ApAgingRow)
            Dim columnValuesArray() As Object = New Object() {VendNum, VendName, TotAp, Current, LessThan30, _30to60, _60to90, Ovr90}
            rowApAgingRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowApAgingRow)
            Return rowApAgingRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ApAgingDataTable = CType(MyBase.Clone,ApAgingDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ApAgingDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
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
            Me.columnVendNum = New Global.System.Data.DataColumn("VendNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendNum)
            Me.columnVendName = New Global.System.Data.DataColumn("VendName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendName)
            Me.columnTotAp = New Global.System.Data.DataColumn("TotAp", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotAp)
            Me.columnCurrent = New Global.System.Data.DataColumn("Current", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCurrent)
            Me.columnLessThan30 = New Global.System.Data.DataColumn("LessThan30", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLessThan30)
            Me.column30to60 = New Global.System.Data.DataColumn("30to60", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column30to60.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column30to60")
            Me.column30to60.ExtendedProperties.Add("Generator_UserColumnName", "30to60")
            MyBase.Columns.Add(Me.column30to60)
            Me.column60to90 = New Global.System.Data.DataColumn("60to90", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.column60to90.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "column60to90")
            Me.column60to90.ExtendedProperties.Add("Generator_UserColumnName", "60to90")
            MyBase.Columns.Add(Me.column60to90)
            Me.columnOvr90 = New Global.System.Data.DataColumn("Ovr90", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvr90)
            Me.columnVendNum.MaxLength = 50
            Me.columnVendName.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewApAgingRow() As ApAgingRow
            Return CType(Me.NewRow,ApAgingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ApAgingRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ApAgingRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ApAgingRowChangedEvent) Is Nothing) Then
                RaiseEvent ApAgingRowChanged(Me, New ApAgingRowChangeEvent(CType(e.Row,ApAgingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ApAgingRowChangingEvent) Is Nothing) Then
                RaiseEvent ApAgingRowChanging(Me, New ApAgingRowChangeEvent(CType(e.Row,ApAgingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ApAgingRowDeletedEvent) Is Nothing) Then
                RaiseEvent ApAgingRowDeleted(Me, New ApAgingRowChangeEvent(CType(e.Row,ApAgingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ApAgingRowDeletingEvent) Is Nothing) Then
                RaiseEvent ApAgingRowDeleting(Me, New ApAgingRowChangeEvent(CType(e.Row,ApAgingRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveApAgingRow(ByVal row As ApAgingRow)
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
            attribute2.FixedValue = "ApAgingDataTable"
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
    Partial Public Class apbalanceDataTable
        Inherits Global.System.Data.TypedTableBase(Of apbalanceRow)
        
        Private columnVendNum As Global.System.Data.DataColumn
        
        Private columnVendName As Global.System.Data.DataColumn
        
        Private columnApVal As Global.System.Data.DataColumn
        
        Private columnSumPbls As Global.System.Data.DataColumn
        
        Private columnVariance As Global.System.Data.DataColumn
        
        Private columnHinvoiceNum As Global.System.Data.DataColumn
        
        Private columnHinvoiceVal As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "apbalance"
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(False)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As apbalanceRow
            Get
                Return CType(Me.Rows(index),apbalanceRow)
            End Get
        End Property
        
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
            Dim columnValuesArray() As Object = New Object() {VendNum, VendName, ApVal, SumPbls, Variance, HinvoiceNum, HinvoiceVal}
            rowapbalanceRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowapbalanceRow)
            Return rowapbalanceRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As apbalanceDataTable = CType(MyBase.Clone,apbalanceDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New apbalanceDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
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
            Me.columnHinvoiceNum.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewapbalanceRow() As apbalanceRow
            Return CType(Me.NewRow,apbalanceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New apbalanceRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(apbalanceRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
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
            MyBase.OnRowDeleting(e)
            If (Not (Me.apbalanceRowDeletingEvent) Is Nothing) Then
                RaiseEvent apbalanceRowDeleting(Me, New apbalanceRowChangeEvent(CType(e.Row,apbalanceRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveapbalanceRow(ByVal row As apbalanceRow)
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
    Partial Public Class ApUpdateDataTable
        Inherits Global.System.Data.TypedTableBase(Of ApUpdateRow)
        
        Private columnVENDNUM As Global.System.Data.DataColumn
        
        Private columnVENDNAME As Global.System.Data.DataColumn
        
        Private columnACTVAL As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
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
        
    End Class
    
End Class
