Option Strict Off
Option Explicit On

Partial Public Class NewMelsaDexDBDataSet1
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub SALESORDRowChangeEventHandler(ByVal sender As Object, ByVal e As SALESORDRowChangeEvent)
    
    Public Delegate Sub SETUPTBLRowChangeEventHandler(ByVal sender As Object, ByVal e As SETUPTBLRowChangeEvent)
    
    Public Delegate Sub Sheet1RowChangeEventHandler(ByVal sender As Object, ByVal e As Sheet1RowChangeEvent)
    
    Public Delegate Sub SO_ITEMSRowChangeEventHandler(ByVal sender As Object, ByVal e As SO_ITEMSRowChangeEvent)
    
    Public Delegate Sub ACCUMULATORRowChangeEventHandler(ByVal sender As Object, ByVal e As ACCUMULATORRowChangeEvent)
    
    Public Delegate Sub AGEINGRowChangeEventHandler(ByVal sender As Object, ByVal e As AGEINGRowChangeEvent)
    
    Public Delegate Sub AllPayablesRowChangeEventHandler(ByVal sender As Object, ByVal e As AllPayablesRowChangeEvent)
    
    Public Delegate Sub APADJUSTRowChangeEventHandler(ByVal sender As Object, ByVal e As APADJUSTRowChangeEvent)
    
    Public Delegate Sub ApAgingRowChangeEventHandler(ByVal sender As Object, ByVal e As ApAgingRowChangeEvent)
    
    Public Delegate Sub apbalanceRowChangeEventHandler(ByVal sender As Object, ByVal e As apbalanceRowChangeEvent)
    
    Public Delegate Sub ApUpdateRowChangeEventHandler(ByVal sender As Object, ByVal e As ApUpdateRowChangeEvent)
    
    Public Delegate Sub ARSPLITRowChangeEventHandler(ByVal sender As Object, ByVal e As ARSPLITRowChangeEvent)
    
    Public Delegate Sub ArUpdateRowChangeEventHandler(ByVal sender As Object, ByVal e As ArUpdateRowChangeEvent)
    
    Public Delegate Sub AssetListRowChangeEventHandler(ByVal sender As Object, ByVal e As AssetListRowChangeEvent)
    
    Public Delegate Sub AvgPblAgingRowChangeEventHandler(ByVal sender As Object, ByVal e As AvgPblAgingRowChangeEvent)
    
    Public Delegate Sub CASHJOURRowChangeEventHandler(ByVal sender As Object, ByVal e As CASHJOURRowChangeEvent)
    
    Public Delegate Sub ChartOfAcctsRowChangeEventHandler(ByVal sender As Object, ByVal e As ChartOfAcctsRowChangeEvent)
    
    Public Delegate Sub CHECKSRowChangeEventHandler(ByVal sender As Object, ByVal e As CHECKSRowChangeEvent)
    
    Public Delegate Sub COHjourRowChangeEventHandler(ByVal sender As Object, ByVal e As COHjourRowChangeEvent)
    
    Public Delegate Sub ColorChartRowChangeEventHandler(ByVal sender As Object, ByVal e As ColorChartRowChangeEvent)
    
    Public Delegate Sub COMPUTERNAMESRowChangeEventHandler(ByVal sender As Object, ByVal e As COMPUTERNAMESRowChangeEvent)
    
    Public Delegate Sub CUSTMASTRowChangeEventHandler(ByVal sender As Object, ByVal e As CUSTMASTRowChangeEvent)
    
    Public Delegate Sub CUSTSTATEMENTRowChangeEventHandler(ByVal sender As Object, ByVal e As CUSTSTATEMENTRowChangeEvent)
    
    Public Delegate Sub DATETABLERowChangeEventHandler(ByVal sender As Object, ByVal e As DATETABLERowChangeEvent)
    
    Public Delegate Sub EMPLMASTRowChangeEventHandler(ByVal sender As Object, ByVal e As EMPLMASTRowChangeEvent)
    
    Public Delegate Sub EOPRowChangeEventHandler(ByVal sender As Object, ByVal e As EOPRowChangeEvent)
    
    Public Delegate Sub FICRPTRowChangeEventHandler(ByVal sender As Object, ByVal e As FICRPTRowChangeEvent)
    
    Public Delegate Sub GENJORRowChangeEventHandler(ByVal sender As Object, ByVal e As GENJORRowChangeEvent)
    
    Public Delegate Sub GENLEDRowChangeEventHandler(ByVal sender As Object, ByVal e As GENLEDRowChangeEvent)
    
    Public Delegate Sub GLACTRPTRowChangeEventHandler(ByVal sender As Object, ByVal e As GLACTRPTRowChangeEvent)
    
    Public Delegate Sub GLDETAILRowChangeEventHandler(ByVal sender As Object, ByVal e As GLDETAILRowChangeEvent)
    
    Public Delegate Sub ITEMLISTRowChangeEventHandler(ByVal sender As Object, ByVal e As ITEMLISTRowChangeEvent)
    
    Public Delegate Sub GLLISTRowChangeEventHandler(ByVal sender As Object, ByVal e As GLLISTRowChangeEvent)
    
    Public Delegate Sub GLTESTRowChangeEventHandler(ByVal sender As Object, ByVal e As GLTESTRowChangeEvent)
    
    Public Delegate Sub MailListRowChangeEventHandler(ByVal sender As Object, ByVal e As MailListRowChangeEvent)
    
    Public Delegate Sub MULTIMAILRowChangeEventHandler(ByVal sender As Object, ByVal e As MULTIMAILRowChangeEvent)
    
    Public Delegate Sub MyErrorLogRowChangeEventHandler(ByVal sender As Object, ByVal e As MyErrorLogRowChangeEvent)
    
    Public Delegate Sub NOTESPBLRowChangeEventHandler(ByVal sender As Object, ByVal e As NOTESPBLRowChangeEvent)
    
    Public Delegate Sub NUMTBLRowChangeEventHandler(ByVal sender As Object, ByVal e As NUMTBLRowChangeEvent)
    
    Public Delegate Sub PARTSTRAFFICRowChangeEventHandler(ByVal sender As Object, ByVal e As PARTSTRAFFICRowChangeEvent)
    
    Public Delegate Sub PAYROLLJOURRowChangeEventHandler(ByVal sender As Object, ByVal e As PAYROLLJOURRowChangeEvent)
    
    Public Delegate Sub PAYROLLLIABRowChangeEventHandler(ByVal sender As Object, ByVal e As PAYROLLLIABRowChangeEvent)
    
    Public Delegate Sub PMTTYPERowChangeEventHandler(ByVal sender As Object, ByVal e As PMTTYPERowChangeEvent)
    
    Public Delegate Sub PostCHECKRUNRowChangeEventHandler(ByVal sender As Object, ByVal e As PostCHECKRUNRowChangeEvent)
    
    Public Delegate Sub PostDEPOSITRowChangeEventHandler(ByVal sender As Object, ByVal e As PostDEPOSITRowChangeEvent)
    
    Public Delegate Sub postGENJORRowChangeEventHandler(ByVal sender As Object, ByVal e As postGENJORRowChangeEvent)
    
    Public Delegate Sub PostPAYABLESRowChangeEventHandler(ByVal sender As Object, ByVal e As PostPAYABLESRowChangeEvent)
    
    Public Delegate Sub PostPAYROLLRowChangeEventHandler(ByVal sender As Object, ByVal e As PostPAYROLLRowChangeEvent)
    
    Public Delegate Sub PostROARowChangeEventHandler(ByVal sender As Object, ByVal e As PostROARowChangeEvent)
    
    Public Delegate Sub PostSALESRowChangeEventHandler(ByVal sender As Object, ByVal e As PostSALESRowChangeEvent)
    
    Public Delegate Sub PURCHASEJOURRowChangeEventHandler(ByVal sender As Object, ByVal e As PURCHASEJOURRowChangeEvent)
    
    Public Delegate Sub RECONCILERowChangeEventHandler(ByVal sender As Object, ByVal e As RECONCILERowChangeEvent)
    
    Public Delegate Sub RECONCILENORowChangeEventHandler(ByVal sender As Object, ByVal e As RECONCILENORowChangeEvent)
    
    Public Delegate Sub RECVCTRLRowChangeEventHandler(ByVal sender As Object, ByVal e As RECVCTRLRowChangeEvent)
    
    Public Delegate Sub REMINDERRowChangeEventHandler(ByVal sender As Object, ByVal e As REMINDERRowChangeEvent)
    
    Public Delegate Sub SalesHistoryRowChangeEventHandler(ByVal sender As Object, ByVal e As SalesHistoryRowChangeEvent)
    
    Public Delegate Sub SALESJOURRowChangeEventHandler(ByVal sender As Object, ByVal e As SALESJOURRowChangeEvent)
    
    Public Delegate Sub SUMMARYTBLRowChangeEventHandler(ByVal sender As Object, ByVal e As SUMMARYTBLRowChangeEvent)
    
    Public Delegate Sub TAXRowChangeEventHandler(ByVal sender As Object, ByVal e As TAXRowChangeEvent)
    
    Public Delegate Sub TAXCODESRowChangeEventHandler(ByVal sender As Object, ByVal e As TAXCODESRowChangeEvent)
    
    Public Delegate Sub TBLLISTRowChangeEventHandler(ByVal sender As Object, ByVal e As TBLLISTRowChangeEvent)
    
    Public Delegate Sub TIMECLOCKRowChangeEventHandler(ByVal sender As Object, ByVal e As TIMECLOCKRowChangeEvent)
    
    Public Delegate Sub TIMEPUNCHRowChangeEventHandler(ByVal sender As Object, ByVal e As TIMEPUNCHRowChangeEvent)
    
    Public Delegate Sub TIMESHEETRowChangeEventHandler(ByVal sender As Object, ByVal e As TIMESHEETRowChangeEvent)
    
    Public Delegate Sub TRIBAL24RowChangeEventHandler(ByVal sender As Object, ByVal e As TRIBAL24RowChangeEvent)
    
    Public Delegate Sub UTPMRowChangeEventHandler(ByVal sender As Object, ByVal e As UTPMRowChangeEvent)
    
    Public Delegate Sub VENDMASTRowChangeEventHandler(ByVal sender As Object, ByVal e As VENDMASTRowChangeEvent)
    
    Public Delegate Sub VENDMEMORowChangeEventHandler(ByVal sender As Object, ByVal e As VENDMEMORowChangeEvent)
    
    Public Delegate Sub VENDSTATEMENTRowChangeEventHandler(ByVal sender As Object, ByVal e As VENDSTATEMENTRowChangeEvent)
    
    Public Delegate Sub VoucherDetailRowChangeEventHandler(ByVal sender As Object, ByVal e As VoucherDetailRowChangeEvent)
    
    Public Delegate Sub VoucherMastRowChangeEventHandler(ByVal sender As Object, ByVal e As VoucherMastRowChangeEvent)
    
    Public Delegate Sub YRADJUSTRowChangeEventHandler(ByVal sender As Object, ByVal e As YRADJUSTRowChangeEvent)
    
    Partial Public Class CUSTSTATEMENTDataTable
        Inherits Global.System.Data.TypedTableBase(Of CUSTSTATEMENTRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CUSTSTATEMENTRowChanged(Me, New CUSTSTATEMENTRowChangeEvent(CType(e.Row,CUSTSTATEMENTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CUSTSTATEMENTRowChanging(Me, New CUSTSTATEMENTRowChangeEvent(CType(e.Row,CUSTSTATEMENTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CUSTSTATEMENTRowDeleted(Me, New CUSTSTATEMENTRowChangeEvent(CType(e.Row,CUSTSTATEMENTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CUSTSTATEMENTRowDeleting(Me, New CUSTSTATEMENTRowChangeEvent(CType(e.Row,CUSTSTATEMENTRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCUSTSTATEMENTRow(ByVal row As CUSTSTATEMENTRow)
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
            attribute2.FixedValue = "CUSTSTATEMENTDataTable"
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
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class DATETABLEDataTable
        Inherits Global.System.Data.TypedTableBase(Of DATETABLERow)
        
        Private columnStoreDate As Global.System.Data.DataColumn
        
        Private columnTypeDate As Global.System.Data.DataColumn
        
        Private columnSortCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DATETABLE"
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
        Public ReadOnly Property StoreDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStoreDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TypeDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SortCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSortCode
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DATETABLERow
            Get
                Return CType(Me.Rows(index),DATETABLERow)
            End Get
        End Property
        
        Public Event DATETABLERowChanging As DATETABLERowChangeEventHandler
        
        Public Event DATETABLERowChanged As DATETABLERowChangeEventHandler
        
        Public Event DATETABLERowDeleting As DATETABLERowChangeEventHandler
        
        Public Event DATETABLERowDeleted As DATETABLERowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDATETABLERow(ByVal row As DATETABLERow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDATETABLERow(ByVal StoreDate As Date, ByVal TypeDate As String, ByVal SortCode As Integer) As DATETABLERow
            Dim rowDATETABLERow As DATETABLERow = CType(Me.NewRow,DATETABLERow)
            Dim columnValuesArray() As Object = New Object() {StoreDate, TypeDate, SortCode}
            rowDATETABLERow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDATETABLERow)
            Return rowDATETABLERow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DATETABLEDataTable = CType(MyBase.Clone,DATETABLEDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DATETABLEDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnStoreDate = MyBase.Columns("StoreDate")
            Me.columnTypeDate = MyBase.Columns("TypeDate")
            Me.columnSortCode = MyBase.Columns("SortCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnStoreDate = New Global.System.Data.DataColumn("StoreDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStoreDate)
            Me.columnTypeDate = New Global.System.Data.DataColumn("TypeDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeDate)
            Me.columnSortCode = New Global.System.Data.DataColumn("SortCode", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSortCode)
            Me.columnTypeDate.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDATETABLERow() As DATETABLERow
            Return CType(Me.NewRow,DATETABLERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DATETABLERow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DATETABLERow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent DATETABLERowChanged(Me, New DATETABLERowChangeEvent(CType(e.Row,DATETABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent DATETABLERowChanging(Me, New DATETABLERowChangeEvent(CType(e.Row,DATETABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent DATETABLERowDeleted(Me, New DATETABLERowChangeEvent(CType(e.Row,DATETABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent DATETABLERowDeleting(Me, New DATETABLERowChangeEvent(CType(e.Row,DATETABLERow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDATETABLERow(ByVal row As DATETABLERow)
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
            attribute2.FixedValue = "DATETABLEDataTable"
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
    
    Partial Public Class EMPLMASTDataTable
        Inherits Global.System.Data.TypedTableBase(Of EMPLMASTRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "EMPLMAST"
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
        Public ReadOnly Property EMPNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEMPNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmplNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmplName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TimeCardNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeCardName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ZiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SSNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActiveColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActive
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmplDeptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmplDept
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdjStartDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdjStartDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PWColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPW
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OffsetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOffset
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CurStatStringColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCurStatString
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastStatChangeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastStatChange
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HrlyWageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHrlyWage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SalaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSalary
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastDateWorkedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastDateWorked
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastRaiseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastRaise
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdvanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdvance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastAdvanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastAdvance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FullTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFullTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShowOnClockColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShowOnClock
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As EMPLMASTRow
            Get
                Return CType(Me.Rows(index),EMPLMASTRow)
            End Get
        End Property
        
        Public Event EMPLMASTRowChanging As EMPLMASTRowChangeEventHandler
        
        Public Event EMPLMASTRowChanged As EMPLMASTRowChangeEventHandler
        
        Public Event EMPLMASTRowDeleting As EMPLMASTRowChangeEventHandler
        
    End Class
    
    Partial Public Class GENLEDDataTable
        Inherits Global.System.Data.TypedTableBase(Of GENLEDRow)
        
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
            attribute2.FixedValue = "GENLEDDataTable"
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
    
    Partial Public Class GLACTRPTDataTable
        Inherits Global.System.Data.TypedTableBase(Of GLACTRPTRow)
        
        Private columnID As Global.System.Data.DataColumn
        
        Private columnTRANSDATE As Global.System.Data.DataColumn
        
        Private columnNAME As Global.System.Data.DataColumn
        
        Private columnINVNO As Global.System.Data.DataColumn
        
        Private columnCHECK As Global.System.Data.DataColumn
        
        Private columnDEBIT As Global.System.Data.DataColumn
        
        Private columnCREDIT As Global.System.Data.DataColumn
        
        Private columnBALANCE As Global.System.Data.DataColumn
        
        Private columnSRCTBL As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GLACTRPT"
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
        Public ReadOnly Property TRANSDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRANSDATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property INVNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnINVNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CHECKColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCHECK
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DEBITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEBIT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CREDITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREDIT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BALANCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBALANCE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SRCTBLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSRCTBL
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As GLACTRPTRow
            Get
                Return CType(Me.Rows(index),GLACTRPTRow)
            End Get
        End Property
        
        Public Event GLACTRPTRowChanging As GLACTRPTRowChangeEventHandler
        
        Public Event GLACTRPTRowChanged As GLACTRPTRowChangeEventHandler
        
        Public Event GLACTRPTRowDeleting As GLACTRPTRowChangeEventHandler
        
        Public Event GLACTRPTRowDeleted As GLACTRPTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGLACTRPTRow(ByVal row As GLACTRPTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGLACTRPTRow(ByVal ID As String, ByVal TRANSDATE As Date, ByVal NAME As String, ByVal INVNO As String, ByVal CHECK As String, ByVal DEBIT As Double, ByVal CREDIT As Single, ByVal BALANCE As Double, ByVal SRCTBL As String) As GLACTRPTRow
            Dim rowGLACTRPTRow As GLACTRPTRow = CType(Me.NewRow,GLACTRPTRow)
            Dim columnValuesArray() As Object = New Object() {ID, TRANSDATE, NAME, INVNO, CHECK, DEBIT, CREDIT, BALANCE, SRCTBL}
            rowGLACTRPTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGLACTRPTRow)
            Return rowGLACTRPTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GLACTRPTDataTable = CType(MyBase.Clone,GLACTRPTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GLACTRPTDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnID = MyBase.Columns("ID")
            Me.columnTRANSDATE = MyBase.Columns("TRANSDATE")
            Me.columnNAME = MyBase.Columns("NAME")
            Me.columnINVNO = MyBase.Columns("INVNO")
            Me.columnCHECK = MyBase.Columns("CHECK")
            Me.columnDEBIT = MyBase.Columns("DEBIT")
            Me.columnCREDIT = MyBase.Columns("CREDIT")
            Me.columnBALANCE = MyBase.Columns("BALANCE")
            Me.columnSRCTBL = MyBase.Columns("SRCTBL")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnID = New Global.System.Data.DataColumn("ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID)
            Me.columnTRANSDATE = New Global.System.Data.DataColumn("TRANSDATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRANSDATE)
            Me.columnNAME = New Global.System.Data.DataColumn("NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME)
            Me.columnINVNO = New Global.System.Data.DataColumn("INVNO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnINVNO)
            Me.columnCHECK = New Global.System.Data.DataColumn("CHECK", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCHECK)
            Me.columnDEBIT = New Global.System.Data.DataColumn("DEBIT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEBIT)
            Me.columnCREDIT = New Global.System.Data.DataColumn("CREDIT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREDIT)
            Me.columnBALANCE = New Global.System.Data.DataColumn("BALANCE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBALANCE)
            Me.columnSRCTBL = New Global.System.Data.DataColumn("SRCTBL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSRCTBL)
            Me.columnID.MaxLength = 50
            Me.columnNAME.MaxLength = 50
            Me.columnINVNO.MaxLength = 50
            Me.columnCHECK.MaxLength = 50
            Me.columnSRCTBL.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewGLACTRPTRow() As GLACTRPTRow
            Return CType(Me.NewRow,GLACTRPTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New GLACTRPTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(GLACTRPTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.GLACTRPTRowChangedEvent) Is Nothing) Then
                RaiseEvent GLACTRPTRowChanged(Me, New GLACTRPTRowChangeEvent(CType(e.Row,GLACTRPTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.GLACTRPTRowChangingEvent) Is Nothing) Then
                RaiseEvent GLACTRPTRowChanging(Me, New GLACTRPTRowChangeEvent(CType(e.Row,GLACTRPTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.GLACTRPTRowDeletedEvent) Is Nothing) Then
                RaiseEvent GLACTRPTRowDeleted(Me, New GLACTRPTRowChangeEvent(CType(e.Row,GLACTRPTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.GLACTRPTRowDeletingEvent) Is Nothing) Then
                RaiseEvent GLACTRPTRowDeleting(Me, New GLACTRPTRowChangeEvent(CType(e.Row,GLACTRPTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveGLACTRPTRow(ByVal row As GLACTRPTRow)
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
            attribute2.FixedValue = "GLACTRPTDataTable"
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
    
    Partial Public Class GLDETAILDataTable
        Inherits Global.System.Data.TypedTableBase(Of GLDETAILRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "GLDETAIL"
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
        Public ReadOnly Property DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRANSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRANS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property KEYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKEY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ORNOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnORNO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DFIELDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDFIELD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DESCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDESC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CREDITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREDIT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DEBITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEBIT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YTDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYTD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TFROMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTFROM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FROMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFROM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GLACCTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGLACCT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JANUARYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJANUARY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FEBRUARYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFEBRUARY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MARCHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMARCH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property APRILColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPRIL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JUNEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJUNE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JULYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJULY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AUGUSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAUGUST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SEPTEMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEPTEMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OCTOBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOCTOBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOVEMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOVEMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DECEMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDECEMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UNKNOWNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNKNOWN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property STOTALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSTOTAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RECONCILEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRECONCILE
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As GLDETAILRow
            Get
                Return CType(Me.Rows(index),GLDETAILRow)
            End Get
        End Property
        
        Public Event GLDETAILRowChanging As GLDETAILRowChangeEventHandler
        
        Public Event GLDETAILRowChanged As GLDETAILRowChangeEventHandler
        
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class VENDMEMORowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VENDMEMORow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As VENDMEMORow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As VENDMEMORow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    Partial Public Class VENDSTATEMENTDataTable
        Inherits Global.System.Data.TypedTableBase(Of VENDSTATEMENTRow)
        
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
        Public ReadOnly Property VENDNUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVENDNUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VENDNAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVENDNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRANSTYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRANSTYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TRANSDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTRANSDATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DUEDATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDUEDATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property REFNUMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREFNUM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PAYCODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPAYCODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DEBITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEBIT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CREDITColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCREDIT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BALANCEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBALANCE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TBLREFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTBLREF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayRef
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VENDSTATEMENTRow
            Get
                Return CType(Me.Rows(index),VENDSTATEMENTRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddVENDSTATEMENTRow(ByVal row As VENDSTATEMENTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddVENDSTATEMENTRow(ByVal JorNum As String, ByVal VENDNUM As String, ByVal VENDNAME As String, ByVal TRANSTYPE As String, ByVal TRANSDATE As Date, ByVal DUEDATE As String, ByVal REFNUM As String, ByVal PAYCODE As String, ByVal DEBIT As Double, ByVal CREDIT As Double, ByVal BALANCE As Double, ByVal TBLREF As String, ByVal PayRef As String) As VENDSTATEMENTRow
            Dim rowVENDSTATEMENTRow As VENDSTATEMENTRow = CType(Me.NewRow,VENDSTATEMENTRow)
            Dim columnValuesArray() As Object = New Object() {JorNum, VENDNUM, VENDNAME, TRANSTYPE, TRANSDATE, DUEDATE, REFNUM, PAYCODE, DEBIT, CREDIT, BALANCE, TBLREF, PayRef}
            rowVENDSTATEMENTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVENDSTATEMENTRow)
            Return rowVENDSTATEMENTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VENDSTATEMENTDataTable = CType(MyBase.Clone,VENDSTATEMENTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VENDSTATEMENTDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnJorNum = MyBase.Columns("JorNum")
            Me.columnVENDNUM = MyBase.Columns("VENDNUM")
            Me.columnVENDNAME = MyBase.Columns("VENDNAME")
            Me.columnTRANSTYPE = MyBase.Columns("TRANSTYPE")
            Me.columnTRANSDATE = MyBase.Columns("TRANSDATE")
            Me.columnDUEDATE = MyBase.Columns("DUEDATE")
            Me.columnREFNUM = MyBase.Columns("REFNUM")
            Me.columnPAYCODE = MyBase.Columns("PAYCODE")
            Me.columnDEBIT = MyBase.Columns("DEBIT")
            Me.columnCREDIT = MyBase.Columns("CREDIT")
            Me.columnBALANCE = MyBase.Columns("BALANCE")
            Me.columnTBLREF = MyBase.Columns("TBLREF")
            Me.columnPayRef = MyBase.Columns("PayRef")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnJorNum = New Global.System.Data.DataColumn("JorNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJorNum)
            Me.columnVENDNUM = New Global.System.Data.DataColumn("VENDNUM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVENDNUM)
            Me.columnVENDNAME = New Global.System.Data.DataColumn("VENDNAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVENDNAME)
            Me.columnTRANSTYPE = New Global.System.Data.DataColumn("TRANSTYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRANSTYPE)
            Me.columnTRANSDATE = New Global.System.Data.DataColumn("TRANSDATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTRANSDATE)
            Me.columnDUEDATE = New Global.System.Data.DataColumn("DUEDATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDUEDATE)
            Me.columnREFNUM = New Global.System.Data.DataColumn("REFNUM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREFNUM)
            Me.columnPAYCODE = New Global.System.Data.DataColumn("PAYCODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPAYCODE)
            Me.columnDEBIT = New Global.System.Data.DataColumn("DEBIT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEBIT)
            Me.columnCREDIT = New Global.System.Data.DataColumn("CREDIT", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCREDIT)
            Me.columnBALANCE = New Global.System.Data.DataColumn("BALANCE", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBALANCE)
            Me.columnTBLREF = New Global.System.Data.DataColumn("TBLREF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTBLREF)
            Me.columnPayRef = New Global.System.Data.DataColumn("PayRef", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayRef)
            Me.columnJorNum.MaxLength = 50
            Me.columnVENDNUM.MaxLength = 50
            Me.columnVENDNAME.MaxLength = 50
            Me.columnTRANSTYPE.MaxLength = 50
            Me.columnDUEDATE.MaxLength = 50
            Me.columnREFNUM.MaxLength = 50
            Me.columnPAYCODE.MaxLength = 50
            Me.columnTBLREF.MaxLength = 50
            Me.columnPayRef.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewVENDSTATEMENTRow() As VENDSTATEMENTRow
            Return CType(Me.NewRow,VENDSTATEMENTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New VENDSTATEMENTRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(VENDSTATEMENTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.VENDSTATEMENTRowChangedEvent) Is Nothing) Then
                RaiseEvent VENDSTATEMENTRowChanged(Me, New VENDSTATEMENTRowChangeEvent(CType(e.Row,VENDSTATEMENTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.VENDSTATEMENTRowChangingEvent) Is Nothing) Then
                RaiseEvent VENDSTATEMENTRowChanging(Me, New VENDSTATEMENTRowChangeEvent(CType(e.Row,VENDSTATEMENTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.VENDSTATEMENTRowDeletedEvent) Is Nothing) Then
                RaiseEvent VENDSTATEMENTRowDeleted(Me, New VENDSTATEMENTRowChangeEvent(CType(e.Row,VENDSTATEMENTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.VENDSTATEMENTRowDeletingEvent) Is Nothing) Then
                RaiseEvent VENDSTATEMENTRowDeleting(Me, New VENDSTATEMENTRowChangeEvent(CType(e.Row,VENDSTATEMENTRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveVENDSTATEMENTRow(ByVal row As VENDSTATEMENTRow)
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
            attribute2.FixedValue = "VENDSTATEMENTDataTable"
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
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class VENDSTATEMENTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VENDSTATEMENTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As VENDSTATEMENTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As VENDSTATEMENTRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    Partial Public Class VoucherDetailDataTable
        Inherits Global.System.Data.TypedTableBase(Of VoucherDetailRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VoucherDetail"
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
        Public ReadOnly Property VchrNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVchrNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JorNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJorNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayJorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayJor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VendNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VendNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TransDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TransNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PoNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPoNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActValColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActVal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VendTermsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendTerms
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiscTermsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscTerms
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DueDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDueDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiscDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DiscountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDiscount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NetPmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNetPmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayRefColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayRef
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostStatColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostStat
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GLACCTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGLACCT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BalanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBalance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostDate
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VoucherDetailRow
            Get
                Return CType(Me.Rows(index),VoucherDetailRow)
            End Get
        End Property
        
        Public Event VoucherDetailRowChanging As VoucherDetailRowChangeEventHandler
        
        Public Event VoucherDetailRowChanged As VoucherDetailRowChangeEventHandler
        
        Public Event VoucherDetailRowDeleting As VoucherDetailRowChangeEventHandler
        
        Public Event VoucherDetailRowDeleted As VoucherDetailRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddVoucherDetailRow(ByVal row As VoucherDetailRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddVoucherDetailRow(ByVal VchrNum As String, ByVal JorNum As String, ByVal PayJor As String, ByVal VendNum As String, ByVal ID As String, ByVal VendName As String, ByVal TransDate As Date, ByVal TransNum As String, ByVal PoNum As String, ByVal ActVal As Decimal, ByVal VendTerms As String, ByVal DiscTerms As String, ByVal DueDate As Date, ByVal DiscDate As Date, ByVal Discount As Decimal, ByVal NetPmt As Decimal, ByVal PayRef As String, ByVal PostStat As String, ByVal PayCode As String, ByVal GLACCT As String, ByVal Balance As Decimal, ByVal PostDate As Date) As VoucherDetailRow
            Dim rowVoucherDetailRow As VoucherDetailRow = CType(Me.NewRow,VoucherDetailRow)
            Dim columnValuesArray() As Object = New Object() {VchrNum, JorNum, PayJor, VendNum, ID, VendName, TransDate, TransNum, PoNum, ActVal, VendTerms, DiscTerms, DueDate, DiscDate, Discount, NetPmt, PayRef, PostStat, PayCode, GLACCT, Balance, PostDate}
            rowVoucherDetailRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVoucherDetailRow)
            Return rowVoucherDetailRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VoucherDetailDataTable = CType(MyBase.Clone,VoucherDetailDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VoucherDetailDataTable()
        End Function
        
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class VoucherDetailRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VoucherDetailRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As VoucherDetailRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As VoucherDetailRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class VoucherMastRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As VoucherMastRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As VoucherMastRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As VoucherMastRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class YRADJUSTRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As YRADJUSTRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As YRADJUSTRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As YRADJUSTRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
        
    End Class
    
End Class
