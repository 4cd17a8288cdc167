Partial Public Class NewMelsaDexDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CHECKSDataTable
        Inherits Global.System.Data.TypedTableBase(Of CHECKSRow)
        
        Public Event CHECKSRowDeleting As CHECKSRowChangeEventHandler
        
        Public Event CHECKSRowDeleted As CHECKSRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Sub AddCHECKSRow(ByVal row As CHECKSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overloads Function AddCHECKSRow(ByVal JorNum As String, ByVal TransType As String, ByVal TransNum As String, ByVal TransDate As Date, ByVal ActNum As String, ByVal ActVal As Decimal, ByVal DebitVal As Decimal, ByVal CreditVal As Decimal, ByVal VendNum As String, ByVal VendName As String, ByVal Balance As Decimal, ByVal RCL As String, ByVal PostStat As String, ByVal Flag As Boolean, ByVal NumTrans As Integer, ByVal DepTime As String) As CHECKSRow
            Dim rowCHECKSRow As CHECKSRow = CType(Me.NewRow,CHECKSRow)
            Dim columnValuesArray() As Object = New Object() {JorNum, TransType, TransNum, TransDate, ActNum, ActVal, DebitVal, CreditVal, VendNum, VendName, Balance, RCL, PostStat, Flag, NumTrans, DepTime}
            rowCHECKSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCHECKSRow)
            Return rowCHECKSRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CHECKSDataTable = CType(MyBase.Clone,CHECKSDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CHECKSDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub InitVars()
            Me.columnJorNum = MyBase.Columns("JorNum")
            Me.columnTransType = MyBase.Columns("TransType")
            Me.columnTransNum = MyBase.Columns("TransNum")
            Me.columnTransDate = MyBase.Columns("TransDate")
            Me.columnActNum = MyBase.Columns("ActNum")
            Me.columnActVal = MyBase.Columns("ActVal")
            Me.columnDebitVal = MyBase.Columns("DebitVal")
            Me.columnCreditVal = MyBase.Columns("CreditVal")
            Me.columnVendNum = MyBase.Columns("VendNum")
            Me.columnVendName = MyBase.Columns("VendName")
            Me.columnBalance = MyBase.Columns("Balance")
            Me.columnRCL = MyBase.Columns("RCL")
            Me.columnPostStat = MyBase.Columns("PostStat")
            Me.columnFlag = MyBase.Columns("Flag")
            Me.columnNumTrans = MyBase.Columns("NumTrans")
            Me.columnDepTime = MyBase.Columns("DepTime")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            Me.columnVendNum = New Global.System.Data.DataColumn("VendNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendNum)
            Me.columnVendName = New Global.System.Data.DataColumn("VendName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVendName)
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
            Me.columnDepTime = New Global.System.Data.DataColumn("DepTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepTime)
            Me.columnJorNum.MaxLength = 50
            Me.columnTransType.MaxLength = 50
            Me.columnTransNum.MaxLength = 50
            Me.columnActNum.MaxLength = 50
            Me.columnVendNum.MaxLength = 50
            Me.columnVendName.MaxLength = 50
            Me.columnRCL.MaxLength = 10
            Me.columnPostStat.MaxLength = 50
            Me.columnDepTime.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function NewCHECKSRow() As CHECKSRow
            Return CType(Me.NewRow,CHECKSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CHECKSRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CHECKSRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CHECKSRowChangedEvent) Is Nothing) Then
                RaiseEvent CHECKSRowChanged(Me, New CHECKSRowChangeEvent(CType(e.Row,CHECKSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CHECKSRowChangingEvent) Is Nothing) Then
                RaiseEvent CHECKSRowChanging(Me, New CHECKSRowChangeEvent(CType(e.Row,CHECKSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CHECKSRowDeletedEvent) Is Nothing) Then
                RaiseEvent CHECKSRowDeleted(Me, New CHECKSRowChangeEvent(CType(e.Row,CHECKSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CHECKSRowDeletingEvent) Is Nothing) Then
                RaiseEvent CHECKSRowDeleting(Me, New CHECKSRowChangeEvent(CType(e.Row,CHECKSRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub RemoveCHECKSRow(ByVal row As CHECKSRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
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
            attribute2.FixedValue = "CHECKSDataTable"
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
    Partial Public Class COHjourDataTable
        Inherits Global.System.Data.TypedTableBase(Of COHjourRow)
        
        Private columnJorNum As Global.System.Data.DataColumn
        
        Private columnDepstJor As Global.System.Data.DataColumn
        
        Private columnSourceId As Global.System.Data.DataColumn
        
        Private columnSourceName As Global.System.Data.DataColumn
        
        Private columnTransnum As Global.System.Data.DataColumn
        
        Private columnTranstype As Global.System.Data.DataColumn
        
        Private columnDateRecv As Global.System.Data.DataColumn
        
        Private columnRefNum As Global.System.Data.DataColumn
        
        Private columnAmtRecv As Global.System.Data.DataColumn
        
        Private columnPayMeth As Global.System.Data.DataColumn
        
        Private columnDeposited As Global.System.Data.DataColumn
        
        Private columnDepositDate As Global.System.Data.DataColumn
        
        Private columnApplied As Global.System.Data.DataColumn
        
        Private columnAppliedAmt As Global.System.Data.DataColumn
        
        Private columnUnapplied As Global.System.Data.DataColumn
        
        Private columnRCL As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "COHjour"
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
        Public ReadOnly Property JorNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJorNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DepstJorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepstJor
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SourceIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSourceId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SourceNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSourceName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TransnumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTransnum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TranstypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTranstype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateRecvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDateRecv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RefNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRefNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AmtRecvColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmtRecv
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayMethColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayMeth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DepositedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeposited
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DepositDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDepositDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AppliedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApplied
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AppliedAmtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAppliedAmt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UnappliedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUnapplied
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RCLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRCL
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As COHjourRow
            Get
                Return CType(Me.Rows(index),COHjourRow)
            End Get
        End Property
        
        Public Event COHjourRowChanging As COHjourRowChangeEventHandler
        
        Public Event COHjourRowChanged As COHjourRowChangeEventHandler
        
        Public Event COHjourRowDeleting As COHjourRowChangeEventHandler
        
        Public Event COHjourRowDeleted As COHjourRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCOHjourRow(ByVal row As COHjourRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCOHjourRow( _
                    ByVal JorNum As String,  _
                    ByVal DepstJor As String,  _
                    ByVal SourceId As String,  _
                    ByVal SourceName As String,  _
                    ByVal Transnum As String,  _
                    ByVal Transtype As String,  _
                    ByVal DateRecv As Date,  _
                    ByVal RefNum As String,  _
                    ByVal AmtRecv As Decimal,  _
                    ByVal PayMeth As String,  _
                    ByVal Deposited As Boolean,  _
                    ByVal DepositDate As Date,  _
                    ByVal Applied As Boolean,  _
                    ByVal AppliedAmt As Decimal,  _
                    ByVal Unapplied As Decimal,  _
                    ByVal RCL As String) As COHjourRow
            Dim rowCOHjourRow As COHjourRow = CType(Me.NewRow,COHjourRow)
            Dim columnValuesArray() As Object = New Object() {JorNum, DepstJor, SourceId, SourceName, Transnum, Transtype, DateRecv, RefNum, AmtRecv, PayMeth, Deposited, DepositDate, Applied, AppliedAmt, Unapplied, RCL}
            rowCOHjourRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCOHjourRow)
            Return rowCOHjourRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As COHjourDataTable = CType(MyBase.Clone,COHjourDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New COHjourDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnJorNum = MyBase.Columns("JorNum")
            Me.columnDepstJor = MyBase.Columns("DepstJor")
            Me.columnSourceId = MyBase.Columns("SourceId")
            Me.columnSourceName = MyBase.Columns("SourceName")
            Me.columnTransnum = MyBase.Columns("Transnum")
            Me.columnTranstype = MyBase.Columns("Transtype")
            Me.columnDateRecv = MyBase.Columns("DateRecv")
            Me.columnRefNum = MyBase.Columns("RefNum")
            Me.columnAmtRecv = MyBase.Columns("AmtRecv")
            Me.columnPayMeth = MyBase.Columns("PayMeth")
            Me.columnDeposited = MyBase.Columns("Deposited")
            Me.columnDepositDate = MyBase.Columns("DepositDate")
            Me.columnApplied = MyBase.Columns("Applied")
            Me.columnAppliedAmt = MyBase.Columns("AppliedAmt")
            Me.columnUnapplied = MyBase.Columns("Unapplied")
            Me.columnRCL = MyBase.Columns("RCL")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnJorNum = New Global.System.Data.DataColumn("JorNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJorNum)
            Me.columnDepstJor = New Global.System.Data.DataColumn("DepstJor", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepstJor)
            Me.columnSourceId = New Global.System.Data.DataColumn("SourceId", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceId)
            Me.columnSourceName = New Global.System.Data.DataColumn("SourceName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSourceName)
            Me.columnTransnum = New Global.System.Data.DataColumn("Transnum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTransnum)
            Me.columnTranstype = New Global.System.Data.DataColumn("Transtype", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTranstype)
            Me.columnDateRecv = New Global.System.Data.DataColumn("DateRecv", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDateRecv)
            Me.columnRefNum = New Global.System.Data.DataColumn("RefNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRefNum)
            Me.columnAmtRecv = New Global.System.Data.DataColumn("AmtRecv", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmtRecv)
            Me.columnPayMeth = New Global.System.Data.DataColumn("PayMeth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayMeth)
            Me.columnDeposited = New Global.System.Data.DataColumn("Deposited", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeposited)
            Me.columnDepositDate = New Global.System.Data.DataColumn("DepositDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDepositDate)
            Me.columnApplied = New Global.System.Data.DataColumn("Applied", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnApplied)
            Me.columnAppliedAmt = New Global.System.Data.DataColumn("AppliedAmt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAppliedAmt)
            Me.columnUnapplied = New Global.System.Data.DataColumn("Unapplied", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUnapplied)
            Me.columnRCL = New Global.System.Data.DataColumn("RCL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRCL)
            Me.columnJorNum.MaxLength = 50
            Me.columnDepstJor.MaxLength = 50
            Me.columnSourceId.MaxLength = 50
            Me.columnSourceName.MaxLength = 50
            Me.columnTransnum.MaxLength = 50
            Me.columnTranstype.MaxLength = 50
            Me.columnRefNum.MaxLength = 50
            Me.columnPayMeth.MaxLength = 50
            Me.columnRCL.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCOHjourRow() As COHjourRow
            Return CType(Me.NewRow,COHjourRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New COHjourRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(COHjourRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.COHjourRowChangedEvent) Is Nothing) Then
                RaiseEvent COHjourRowChanged(Me, New COHjourRowChangeEvent(CType(e.Row,COHjourRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.COHjourRowChangingEvent) Is Nothing) Then
                RaiseEvent COHjourRowChanging(Me, New COHjourRowChangeEvent(CType(e.Row,COHjourRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.COHjourRowDeletedEvent) Is Nothing) Then
                RaiseEvent COHjourRowDeleted(Me, New COHjourRowChangeEvent(CType(e.Row,COHjourRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.COHjourRowDeletingEvent) Is Nothing) Then
                RaiseEvent COHjourRowDeleting(Me, New COHjourRowChangeEvent(CType(e.Row,COHjourRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
