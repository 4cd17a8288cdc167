Option Strict Off
Option Explicit On

Partial Public Class NewMelsaDexDBDataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class COMPUTERNAMESDataTable
        Inherits Global.System.Data.TypedTableBase(Of COMPUTERNAMESRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnComputerName = New Global.System.Data.DataColumn("ComputerName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComputerName)
            Me.columnStartMenu = New Global.System.Data.DataColumn("StartMenu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartMenu)
            Me.columnReminders = New Global.System.Data.DataColumn("Reminders", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReminders)
            Me.columnAutoBak = New Global.System.Data.DataColumn("AutoBak", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoBak)
            Me.columnShowAlanTime = New Global.System.Data.DataColumn("ShowAlanTime", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnShowAlanTime)
            Me.columnPostCards = New Global.System.Data.DataColumn("PostCards", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostCards)
            Me.columnDaily = New Global.System.Data.DataColumn("Daily", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDaily)
            Me.columnCanPost = New Global.System.Data.DataColumn("CanPost", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCanPost)
            Me.columnReOrder = New Global.System.Data.DataColumn("ReOrder", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReOrder)
            Me.columnComputerName.MaxLength = 50
            Me.columnStartMenu.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCOMPUTERNAMESRow() As COMPUTERNAMESRow
            Return CType(Me.NewRow,COMPUTERNAMESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New COMPUTERNAMESRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(COMPUTERNAMESRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.COMPUTERNAMESRowChangedEvent) Is Nothing) Then
                RaiseEvent COMPUTERNAMESRowChanged(Me, New COMPUTERNAMESRowChangeEvent(CType(e.Row,COMPUTERNAMESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.COMPUTERNAMESRowChangingEvent) Is Nothing) Then
                RaiseEvent COMPUTERNAMESRowChanging(Me, New COMPUTERNAMESRowChangeEvent(CType(e.Row,COMPUTERNAMESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.COMPUTERNAMESRowDeletedEvent) Is Nothing) Then
                RaiseEvent COMPUTERNAMESRowDeleted(Me, New COMPUTERNAMESRowChangeEvent(CType(e.Row,COMPUTERNAMESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.COMPUTERNAMESRowDeletingEvent) Is Nothing) Then
                RaiseEvent COMPUTERNAMESRowDeleting(Me, New COMPUTERNAMESRowChangeEvent(CType(e.Row,COMPUTERNAMESRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCOMPUTERNAMESRow(ByVal row As COMPUTERNAMESRow)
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
            attribute2.FixedValue = "COMPUTERNAMESDataTable"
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
    Partial Public Class CUSTMASTDataTable
        Inherits Global.System.Data.TypedTableBase(Of CUSTMASTRow)
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnCustNum As Global.System.Data.DataColumn
        
        Private columnBusiness As Global.System.Data.DataColumn
        
        Private columnBillName As Global.System.Data.DataColumn
        
        Private columnBillAddress As Global.System.Data.DataColumn
        
        Private columnBillCity As Global.System.Data.DataColumn
        
        Private columnBillState As Global.System.Data.DataColumn
        
        Private columnBillZip As Global.System.Data.DataColumn
        
        Private columnShipName As Global.System.Data.DataColumn
        
        Private columnBusinessName As Global.System.Data.DataColumn
        
        Private columnFirstName As Global.System.Data.DataColumn
        
        Private columnLastName As Global.System.Data.DataColumn
        
        Private columnShipAddress As Global.System.Data.DataColumn
        
        Private columnShipCity As Global.System.Data.DataColumn
        
        Private columnShipState As Global.System.Data.DataColumn
        
        Private columnShipZip As Global.System.Data.DataColumn
        
        Private columnPaymentTerms As Global.System.Data.DataColumn
        
        Private columnContact As Global.System.Data.DataColumn
        
        Private columnArBal As Global.System.Data.DataColumn
        
        Private columnFAX As Global.System.Data.DataColumn
        
        Private columnTypeCust As Global.System.Data.DataColumn
        
        Private columnPhone As Global.System.Data.DataColumn
        
        Private columnEmailInvoice As Global.System.Data.DataColumn
        
        Private columnEmailStatement As Global.System.Data.DataColumn
        
        Private columnemailInvoiceadr As Global.System.Data.DataColumn
        
        Private columnemailstatementadr As Global.System.Data.DataColumn
        
        Private columnemailotheradr As Global.System.Data.DataColumn
        
        Private columnlabordisc As Global.System.Data.DataColumn
        
        Private columnpartsdisc As Global.System.Data.DataColumn
        
        Private columntaxcode As Global.System.Data.DataColumn
        
        Private columncustmemo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CUSTMAST"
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
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CustNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCustNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BusinessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBusiness
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BillZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBillZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShipNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BusinessNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBusinessName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFirstName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShipAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShipCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShipStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ShipZipColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnShipZip
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PaymentTermsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPaymentTerms
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ContactColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContact
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ArBalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArBal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FAXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFAX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TypeCustColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeCust
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailInvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmailInvoice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EmailStatementColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEmailStatement
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emailInvoiceadrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemailInvoiceadr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emailstatementadrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemailstatementadr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property emailotheradrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnemailotheradr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property labordiscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlabordisc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property partsdiscColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpartsdisc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxcode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property custmemoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncustmemo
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CUSTMASTRow
            Get
                Return CType(Me.Rows(index),CUSTMASTRow)
            End Get
        End Property
        
        Public Event CUSTMASTRowChanging As CUSTMASTRowChangeEventHandler
        
        Public Event CUSTMASTRowChanged As CUSTMASTRowChangeEventHandler
        
        Public Event CUSTMASTRowDeleting As CUSTMASTRowChangeEventHandler
        
        Public Event CUSTMASTRowDeleted As CUSTMASTRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCUSTMASTRow(ByVal row As CUSTMASTRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCUSTMASTRow( _
                    ByVal CustNum As String,  _
                    ByVal Business As Boolean,  _
                    ByVal BillName As String,  _
                    ByVal BillAddress As String,  _
                    ByVal BillCity As String,  _
                    ByVal BillState As String,  _
                    ByVal BillZip As String,  _
                    ByVal ShipName As String,  _
                    ByVal BusinessName As String,  _
                    ByVal FirstName As String,  _
                    ByVal LastName As String,  _
                    ByVal ShipAddress As String,  _
                    ByVal ShipCity As String,  _
                    ByVal ShipState As String,  _
                    ByVal ShipZip As String,  _
                    ByVal PaymentTerms As String,  _
                    ByVal Contact As String,  _
                    ByVal ArBal As Decimal,  _
                    ByVal FAX As String,  _
                    ByVal TypeCust As String,  _
                    ByVal Phone As String,  _
                    ByVal EmailInvoice As Boolean,  _
                    ByVal EmailStatement As Boolean,  _
                    ByVal emailInvoiceadr As String,  _
                    ByVal emailstatementadr As String,  _
                    ByVal emailotheradr As String,  _
                    ByVal labordisc As Single,  _
                    ByVal partsdisc As Single,  _
                    ByVal taxcode As String,  _
                    ByVal custmemo As String) As CUSTMASTRow
            Dim rowCUSTMASTRow As CUSTMASTRow = CType(Me.NewRow,CUSTMASTRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, CustNum, Business, BillName, BillAddress, BillCity, BillState, BillZip, ShipName, BusinessName, FirstName, LastName, ShipAddress, ShipCity, ShipState, ShipZip, PaymentTerms, Contact, ArBal, FAX, TypeCust, Phone, EmailInvoice, EmailStatement, emailInvoiceadr, emailstatementadr, emailotheradr, labordisc, partsdisc, taxcode, custmemo}
            rowCUSTMASTRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCUSTMASTRow)
            Return rowCUSTMASTRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindByid(ByVal id As Integer) As CUSTMASTRow
            Return CType(Me.Rows.Find(New Object() {id}),CUSTMASTRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CUSTMASTDataTable = CType(MyBase.Clone,CUSTMASTDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CUSTMASTDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnCustNum = MyBase.Columns("CustNum")
            Me.columnBusiness = MyBase.Columns("Business")
            Me.columnBillName = MyBase.Columns("BillName")
            Me.columnBillAddress = MyBase.Columns("BillAddress")
            Me.columnBillCity = MyBase.Columns("BillCity")
            Me.columnBillState = MyBase.Columns("BillState")
            Me.columnBillZip = MyBase.Columns("BillZip")
            Me.columnShipName = MyBase.Columns("ShipName")
            Me.columnBusinessName = MyBase.Columns("BusinessName")
            Me.columnFirstName = MyBase.Columns("FirstName")
            Me.columnLastName = MyBase.Columns("LastName")
            Me.columnShipAddress = MyBase.Columns("ShipAddress")
            Me.columnShipCity = MyBase.Columns("ShipCity")
            Me.columnShipState = MyBase.Columns("ShipState")
            Me.columnShipZip = MyBase.Columns("ShipZip")
            Me.columnPaymentTerms = MyBase.Columns("PaymentTerms")
            Me.columnContact = MyBase.Columns("Contact")
            Me.columnArBal = MyBase.Columns("ArBal")
            Me.columnFAX = MyBase.Columns("FAX")
            Me.columnTypeCust = MyBase.Columns("TypeCust")
            Me.columnPhone = MyBase.Columns("Phone")
            Me.columnEmailInvoice = MyBase.Columns("EmailInvoice")
            Me.columnEmailStatement = MyBase.Columns("EmailStatement")
            Me.columnemailInvoiceadr = MyBase.Columns("emailInvoiceadr")
            Me.columnemailstatementadr = MyBase.Columns("emailstatementadr")
            Me.columnemailotheradr = MyBase.Columns("emailotheradr")
            Me.columnlabordisc = MyBase.Columns("labordisc")
            Me.columnpartsdisc = MyBase.Columns("partsdisc")
            Me.columntaxcode = MyBase.Columns("taxcode")
            Me.columncustmemo = MyBase.Columns("custmemo")
        End Sub
        
    End Class
    
End Class
