Option Strict Off
Option Explicit On

Partial Public Class NewMelsaDexDBDataSet
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class UTPMDataTable
        Inherits Global.System.Data.TypedTableBase(Of UTPMRow)
        
        Private columnLastTry As Global.System.Data.DataColumn
        
        Private columnTrys As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "UTPM"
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
        Public ReadOnly Property LastTryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastTry
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TrysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrys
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As UTPMRow
            Get
                Return CType(Me.Rows(index),UTPMRow)
            End Get
        End Property
        
        Public Event UTPMRowChanging As UTPMRowChangeEventHandler
        
        Public Event UTPMRowChanged As UTPMRowChangeEventHandler
        
        Public Event UTPMRowDeleting As UTPMRowChangeEventHandler
        
        Public Event UTPMRowDeleted As UTPMRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddUTPMRow(ByVal row As UTPMRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddUTPMRow(ByVal LastTry As Date, ByVal Trys As Integer) As UTPMRow
            Dim rowUTPMRow As UTPMRow = CType(Me.NewRow,UTPMRow)
            Dim columnValuesArray() As Object = New Object() {LastTry, Trys}
            rowUTPMRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowUTPMRow)
            Return rowUTPMRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As UTPMDataTable = CType(MyBase.Clone,UTPMDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New UTPMDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnLastTry = MyBase.Columns("LastTry")
            Me.columnTrys = MyBase.Columns("Trys")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnLastTry = New Global.System.Data.DataColumn("LastTry", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastTry)
            Me.columnTrys = New Global.System.Data.DataColumn("Trys", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrys)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewUTPMRow() As UTPMRow
            Return CType(Me.NewRow,UTPMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New UTPMRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(UTPMRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.UTPMRowChangedEvent) Is Nothing) Then
                RaiseEvent UTPMRowChanged(Me, New UTPMRowChangeEvent(CType(e.Row,UTPMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.UTPMRowChangingEvent) Is Nothing) Then
                RaiseEvent UTPMRowChanging(Me, New UTPMRowChangeEvent(CType(e.Row,UTPMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.UTPMRowDeletedEvent) Is Nothing) Then
                RaiseEvent UTPMRowDeleted(Me, New UTPMRowChangeEvent(CType(e.Row,UTPMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.UTPMRowDeletingEvent) Is Nothing) Then
                RaiseEvent UTPMRowDeleting(Me, New UTPMRowChangeEvent(CType(e.Row,UTPMRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveUTPMRow(ByVal row As UTPMRow)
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
            attribute2.FixedValue = "UTPMDataTable"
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
    Partial Public Class VENDMASTDataTable
        Inherits Global.System.Data.TypedTableBase(Of VENDMASTRow)
        
        Private columnVendNum As Global.System.Data.DataColumn
        
        Private columnVendName As Global.System.Data.DataColumn
        
        Private columnVendType As Global.System.Data.DataColumn
        
        Private columnPriAddress As Global.System.Data.DataColumn
        
        Private columnPriAddress2 As Global.System.Data.DataColumn
        
        Private columnPriCity As Global.System.Data.DataColumn
        
        Private columnPriState As Global.System.Data.DataColumn
        
        Private columnPriZip As Global.System.Data.DataColumn
        
        Private columnRmtName As Global.System.Data.DataColumn
        
        Private columnRmtAddress As Global.System.Data.DataColumn
        
        Private columnRmtAddress2 As Global.System.Data.DataColumn
        
        Private columnRmtCity As Global.System.Data.DataColumn
        
        Private columnRmtState As Global.System.Data.DataColumn
        
        Private columnRmtZip As Global.System.Data.DataColumn
        
        Private columnFaxNum As Global.System.Data.DataColumn
        
        Private columnEmailAdr As Global.System.Data.DataColumn
        
        Private columnContact1 As Global.System.Data.DataColumn
        
        Private columnTitle1 As Global.System.Data.DataColumn
        
        Private columnPh1 As Global.System.Data.DataColumn
        
        Private columnVendTerms As Global.System.Data.DataColumn
        
        Private columnApBal As Global.System.Data.DataColumn
        
        Private columnIsCorp As Global.System.Data.DataColumn
        
        Private columnMultipleColor As Global.System.Data.DataColumn
        
        Private columnPartsOnly As Global.System.Data.DataColumn
        
        Private columnLegalMedicalRents As Global.System.Data.DataColumn
        
        Private columnInvCutOff As Global.System.Data.DataColumn
        
        Private columnLiabAcct As Global.System.Data.DataColumn
        
        Private columnDefltExpAct As Global.System.Data.DataColumn
        
        Private columnVendMemo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "VENDMAST"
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
        Public ReadOnly Property VendTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PriAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PriAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PriCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PriStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PriZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPriZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RmtNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRmtName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RmtAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRmtAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RmtAddress2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRmtAddress2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RmtCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRmtCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RmtStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRmtState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RmtZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRmtZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FaxNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFaxNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailAdrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmailAdr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Contact1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnContact1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Title1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTitle1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Ph1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPh1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VendTermsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendTerms
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ApBalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApBal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property IsCorpColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIsCorp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MultipleColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMultipleColor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PartsOnlyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPartsOnly
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LegalMedicalRentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLegalMedicalRents
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvCutOffColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvCutOff
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LiabAcctColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLiabAcct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DefltExpActColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDefltExpAct
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property VendMemoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendMemo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As VENDMASTRow
            Get
                Return CType(Me.Rows(index),VENDMASTRow)
            End Get
        End Property
        
        Public Event VENDMASTRowChanging As VENDMASTRowChangeEventHandler
        
        Public Event VENDMASTRowChanged As VENDMASTRowChangeEventHandler
        
        Public Event VENDMASTRowDeleting As VENDMASTRowChangeEventHandler
        
        Public Event VENDMASTRowDeleted As VENDMASTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddVENDMASTRow(ByVal row As VENDMASTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddVENDMASTRow(ByVal VendNum As String, ByVal VendName As String, ByVal VendType As String, ByVal PriAddress As String, ByVal PriAddress2 As String, ByVal PriCity As String, ByVal PriState As String, ByVal PriZip As String, ByVal RmtName As String, ByVal RmtAddress As String, ByVal RmtAddress2 As String, ByVal RmtCity As String, ByVal RmtState As String, ByVal RmtZip As String, ByVal FaxNum As String, ByVal EmailAdr As String, ByVal Contact1 As String, ByVal Title1 As String, ByVal Ph1 As String, ByVal VendTerms As String, ByVal ApBal As Decimal, ByVal IsCorp As Boolean, ByVal MultipleColor As Boolean, ByVal PartsOnly As Boolean, ByVal LegalMedicalRents As Boolean, ByVal InvCutOff As String, ByVal LiabAcct As String, ByVal DefltExpAct As String, ByVal VendMemo As String) As VENDMASTRow
            Dim rowVENDMASTRow As VENDMASTRow = CType(Me.NewRow,VENDMASTRow)
            Dim columnValuesArray() As Object = New Object() {VendNum, VendName, VendType, PriAddress, PriAddress2, PriCity, PriState, PriZip, RmtName, RmtAddress, RmtAddress2, RmtCity, RmtState, RmtZip, FaxNum, EmailAdr, Contact1, Title1, Ph1, VendTerms, ApBal, IsCorp, MultipleColor, PartsOnly, LegalMedicalRents, InvCutOff, LiabAcct, DefltExpAct, VendMemo}
            rowVENDMASTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowVENDMASTRow)
            Return rowVENDMASTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByVendNum(ByVal VendNum As String) As VENDMASTRow
            Return CType(Me.Rows.Find(New Object() {VendNum}),VENDMASTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As VENDMASTDataTable = CType(MyBase.Clone,VENDMASTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New VENDMASTDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnVendNum = MyBase.Columns("VendNum")
            Me.columnVendName = MyBase.Columns("VendName")
            Me.columnVendType = MyBase.Columns("VendType")
            Me.columnPriAddress = MyBase.Columns("PriAddress")
            Me.columnPriAddress2 = MyBase.Columns("PriAddress2")
            Me.columnPriCity = MyBase.Columns("PriCity")
            Me.columnPriState = MyBase.Columns("PriState")
            Me.columnPriZip = MyBase.Columns("PriZip")
            Me.columnRmtName = MyBase.Columns("RmtName")
            Me.columnRmtAddress = MyBase.Columns("RmtAddress")
            Me.columnRmtAddress2 = MyBase.Columns("RmtAddress2")
            Me.columnRmtCity = MyBase.Columns("RmtCity")
            Me.columnRmtState = MyBase.Columns("RmtState")
            Me.columnRmtZip = MyBase.Columns("RmtZip")
            Me.columnFaxNum = MyBase.Columns("FaxNum")
            Me.columnEmailAdr = MyBase.Columns("EmailAdr")
            Me.columnContact1 = MyBase.Columns("Contact1")
            Me.columnTitle1 = MyBase.Columns("Title1")
            Me.columnPh1 = MyBase.Columns("Ph1")
            Me.columnVendTerms = MyBase.Columns("VendTerms")
            Me.columnApBal = MyBase.Columns("ApBal")
            Me.columnIsCorp = MyBase.Columns("IsCorp")
            Me.columnMultipleColor = MyBase.Columns("MultipleColor")
            Me.columnPartsOnly = MyBase.Columns("PartsOnly")
            Me.columnLegalMedicalRents = MyBase.Columns("LegalMedicalRents")
            Me.columnInvCutOff = MyBase.Columns("InvCutOff")
            Me.columnLiabAcct = MyBase.Columns("LiabAcct")
            Me.columnDefltExpAct = MyBase.Columns("DefltExpAct")
            Me.columnVendMemo = MyBase.Columns("VendMemo")
        End Sub
        
    End Class
    
End Class
