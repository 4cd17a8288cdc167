Partial Public Class NewMelsaDexDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class RECONCILENODataTable
        Inherits Global.System.Data.TypedTableBase(Of RECONCILENORow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SourceIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSourceID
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As RECONCILENORow
            Get
                Return CType(Me.Rows(index),RECONCILENORow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddRECONCILENORow(ByVal row As RECONCILENORow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddRECONCILENORow( _
                    ByVal JorNum As String,  _
                    ByVal TransType As String,  _
                    ByVal TransNum As String,  _
                    ByVal TransDate As Date,  _
                    ByVal ActNum As String,  _
                    ByVal ActVal As Decimal,  _
                    ByVal DebitVal As Decimal,  _
                    ByVal CreditVal As Decimal,  _
                    ByVal Payee As String,  _
                    ByVal Balance As Decimal,  _
                    ByVal RCL As String,  _
                    ByVal PostStat As String,  _
                    ByVal Flag As Boolean,  _
                    ByVal NumTrans As Integer,  _
                    ByVal SkipTime As String,  _
                    ByVal SourceTbl As String,  _
                    ByVal SourceID As Short) As RECONCILENORow
            Dim rowRECONCILENORow As RECONCILENORow = CType(Me.NewRow,RECONCILENORow)
            Dim columnValuesArray() As Object = New Object() {JorNum, TransType, TransNum, TransDate, ActNum, ActVal, DebitVal, CreditVal, Payee, Balance, RCL, PostStat, Flag, NumTrans, SkipTime, SourceTbl, SourceID}
            rowRECONCILENORow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRECONCILENORow)
            Return rowRECONCILENORow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RECONCILENODataTable = CType(MyBase.Clone,RECONCILENODataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RECONCILENODataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnJorNum = MyBase.Columns("JorNum")
            Me.columnTransType = MyBase.Columns("TransType")
            Me.columnTransNum = MyBase.Columns("TransNum")
            Me.columnTransDate = MyBase.Columns("TransDate")
            Me.columnActNum = MyBase.Columns("ActNum")
            Me.columnActVal = MyBase.Columns("ActVal")
            Me.columnDebitVal = MyBase.Columns("DebitVal")
            Me.columnCreditVal = MyBase.Columns("CreditVal")
            Me.columnPayee = MyBase.Columns("Payee")
            Me.columnBalance = MyBase.Columns("Balance")
            Me.columnRCL = MyBase.Columns("RCL")
            Me.columnPostStat = MyBase.Columns("PostStat")
            Me.columnFlag = MyBase.Columns("Flag")
            Me.columnNumTrans = MyBase.Columns("NumTrans")
            Me.columnSkipTime = MyBase.Columns("SkipTime")
            Me.columnSourceTbl = MyBase.Columns("SourceTbl")
            Me.columnSourceID = MyBase.Columns("SourceID")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnJorNum = New Global.System.Data.DataColumn("JorNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJorNum)
            Me.columnTransType = New Global.System.Data.DataColumn("TransType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransType)
            Me.columnTransNum = New Global.System.Data.DataColumn("TransNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransNum)
            Me.columnTransDate = New Global.System.Data.DataColumn("TransDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransDate)
            Me.columnActNum = New Global.System.Data.DataColumn("ActNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActNum)
            Me.columnActVal = New Global.System.Data.DataColumn("ActVal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActVal)
            Me.columnDebitVal = New Global.System.Data.DataColumn("DebitVal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDebitVal)
            Me.columnCreditVal = New Global.System.Data.DataColumn("CreditVal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCreditVal)
            Me.columnPayee = New Global.System.Data.DataColumn("Payee", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayee)
            Me.columnBalance = New Global.System.Data.DataColumn("Balance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalance)
            Me.columnRCL = New Global.System.Data.DataColumn("RCL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCL)
            Me.columnPostStat = New Global.System.Data.DataColumn("PostStat", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostStat)
            Me.columnFlag = New Global.System.Data.DataColumn("Flag", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFlag)
            Me.columnNumTrans = New Global.System.Data.DataColumn("NumTrans", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumTrans)
            Me.columnSkipTime = New Global.System.Data.DataColumn("SkipTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSkipTime)
            Me.columnSourceTbl = New Global.System.Data.DataColumn("SourceTbl", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceTbl)
            Me.columnSourceID = New Global.System.Data.DataColumn("SourceID", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceID)
            Me.columnJorNum.MaxLength = 50
            Me.columnTransType.MaxLength = 50
            Me.columnTransNum.MaxLength = 50
            Me.columnActNum.MaxLength = 50
            Me.columnPayee.MaxLength = 50
            Me.columnRCL.MaxLength = 10
            Me.columnPostStat.MaxLength = 50
            Me.columnSkipTime.MaxLength = 50
            Me.columnSourceTbl.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewRECONCILENORow() As RECONCILENORow
            Return CType(Me.NewRow,RECONCILENORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RECONCILENORow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RECONCILENORow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RECONCILENORowChanged(Me, New RECONCILENORowChangeEvent(CType(e.Row,RECONCILENORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RECONCILENORowChanging(Me, New RECONCILENORowChangeEvent(CType(e.Row,RECONCILENORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RECONCILENORowDeleted(Me, New RECONCILENORowChangeEvent(CType(e.Row,RECONCILENORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent RECONCILENORowDeleting(Me, New RECONCILENORowChangeEvent(CType(e.Row,RECONCILENORow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveRECONCILENORow(ByVal row As RECONCILENORow)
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
            attribute2.FixedValue = "RECONCILENODataTable"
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
    Partial Public Class RECVCTRLDataTable
        Inherits Global.System.Data.TypedTableBase(Of RECVCTRLRow)
        
        Private columnReceiverID As Global.System.Data.DataColumn
        
        Private columnVendNum As Global.System.Data.DataColumn
        
        Private columnVendName As Global.System.Data.DataColumn
        
        Private columnVendrInvoice As Global.System.Data.DataColumn
        
        Private columnDateRecv As Global.System.Data.DataColumn
        
        Private columnFreightCost As Global.System.Data.DataColumn
        
        Private columnTaxCost As Global.System.Data.DataColumn
        
        Private columnInvTotal As Global.System.Data.DataColumn
        
        Private columnSentToPbls As Global.System.Data.DataColumn
        
        Private columnSubLetLbr As Global.System.Data.DataColumn
        
        Private columnPOnum As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "RECVCTRL"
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
        Public ReadOnly Property ReceiverIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReceiverID
            End Get
        End Property
        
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
        Public ReadOnly Property VendrInvoiceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVendrInvoice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateRecvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateRecv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FreightCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFreightCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxCostColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTaxCost
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InvTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInvTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SentToPblsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSentToPbls
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SubLetLbrColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSubLetLbr
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property POnumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPOnum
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As RECVCTRLRow
            Get
                Return CType(Me.Rows(index),RECVCTRLRow)
            End Get
        End Property
        
        Public Event RECVCTRLRowChanging As RECVCTRLRowChangeEventHandler
        
        Public Event RECVCTRLRowChanged As RECVCTRLRowChangeEventHandler
        
        Public Event RECVCTRLRowDeleting As RECVCTRLRowChangeEventHandler
        
        Public Event RECVCTRLRowDeleted As RECVCTRLRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddRECVCTRLRow(ByVal row As RECVCTRLRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddRECVCTRLRow( _
                    ByVal ReceiverID As String,  _
                    ByVal VendNum As String,  _
                    ByVal VendName As String,  _
                    ByVal VendrInvoice As String,  _
                    ByVal DateRecv As Date,  _
                    ByVal FreightCost As Decimal,  _
                    ByVal TaxCost As Decimal,  _
                    ByVal InvTotal As Decimal,  _
                    ByVal SentToPbls As String,  _
                    ByVal SubLetLbr As Decimal,  _
                    ByVal POnum As String) As RECVCTRLRow
            Dim rowRECVCTRLRow As RECVCTRLRow = CType(Me.NewRow,RECVCTRLRow)
            Dim columnValuesArray() As Object = New Object() {ReceiverID, VendNum, VendName, VendrInvoice, DateRecv, FreightCost, TaxCost, InvTotal, SentToPbls, SubLetLbr, POnum}
            rowRECVCTRLRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowRECVCTRLRow)
            Return rowRECVCTRLRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As RECVCTRLDataTable = CType(MyBase.Clone,RECVCTRLDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New RECVCTRLDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnReceiverID = MyBase.Columns("ReceiverID")
            Me.columnVendNum = MyBase.Columns("VendNum")
            Me.columnVendName = MyBase.Columns("VendName")
            Me.columnVendrInvoice = MyBase.Columns("VendrInvoice")
            Me.columnDateRecv = MyBase.Columns("DateRecv")
            Me.columnFreightCost = MyBase.Columns("FreightCost")
            Me.columnTaxCost = MyBase.Columns("TaxCost")
            Me.columnInvTotal = MyBase.Columns("InvTotal")
            Me.columnSentToPbls = MyBase.Columns("SentToPbls")
            Me.columnSubLetLbr = MyBase.Columns("SubLetLbr")
            Me.columnPOnum = MyBase.Columns("POnum")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnReceiverID = New Global.System.Data.DataColumn("ReceiverID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReceiverID)
            Me.columnVendNum = New Global.System.Data.DataColumn("VendNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendNum)
            Me.columnVendName = New Global.System.Data.DataColumn("VendName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendName)
            Me.columnVendrInvoice = New Global.System.Data.DataColumn("VendrInvoice", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendrInvoice)
            Me.columnDateRecv = New Global.System.Data.DataColumn("DateRecv", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateRecv)
            Me.columnFreightCost = New Global.System.Data.DataColumn("FreightCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFreightCost)
            Me.columnTaxCost = New Global.System.Data.DataColumn("TaxCost", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTaxCost)
            Me.columnInvTotal = New Global.System.Data.DataColumn("InvTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInvTotal)
            Me.columnSentToPbls = New Global.System.Data.DataColumn("SentToPbls", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSentToPbls)
            Me.columnSubLetLbr = New Global.System.Data.DataColumn("SubLetLbr", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSubLetLbr)
            Me.columnPOnum = New Global.System.Data.DataColumn("POnum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPOnum)
            Me.columnReceiverID.MaxLength = 50
            Me.columnVendNum.MaxLength = 50
            Me.columnVendName.MaxLength = 50
            Me.columnVendrInvoice.MaxLength = 50
            Me.columnSentToPbls.MaxLength = 50
            Me.columnPOnum.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewRECVCTRLRow() As RECVCTRLRow
            Return CType(Me.NewRow,RECVCTRLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New RECVCTRLRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(RECVCTRLRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent RECVCTRLRowChanged(Me, New RECVCTRLRowChangeEvent(CType(e.Row,RECVCTRLRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent RECVCTRLRowChanging(Me, New RECVCTRLRowChangeEvent(CType(e.Row,RECVCTRLRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent RECVCTRLRowDeleted(Me, New RECVCTRLRowChangeEvent(CType(e.Row,RECVCTRLRow), e.Action))
        End Sub
        
    End Class
    
End Class
