Option Strict Off
Option Explicit On

Partial Public Class NewMelsaDexDBDataSet
    Inherits Global.System.Data.DataSet
    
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
        
        Public Event GLACTRPTRowChanging As GLACTRPTRowChangeEventHandler
        
        Public Event GLACTRPTRowChanged As GLACTRPTRowChangeEventHandler
        
        Public Event GLACTRPTRowDeleting As GLACTRPTRowChangeEventHandler
        
        Public Event GLACTRPTRowDeleted As GLACTRPTRowChangeEventHandler
        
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class GLDETAILDataTable
        Inherits Global.System.Data.TypedTableBase(Of GLDETAILRow)
        
        Private columnDATE As Global.System.Data.DataColumn
        
        Private columnTRANS As Global.System.Data.DataColumn
        
        Private columnKEY As Global.System.Data.DataColumn
        
        Private columnORNO As Global.System.Data.DataColumn
        
        Private columnDFIELD As Global.System.Data.DataColumn
        
        Private columnNAME As Global.System.Data.DataColumn
        
        Private columnDESC As Global.System.Data.DataColumn
        
        Private columnCREDIT As Global.System.Data.DataColumn
        
        Private columnDEBIT As Global.System.Data.DataColumn
        
        Private columnYTD As Global.System.Data.DataColumn
        
        Private columnTFROM As Global.System.Data.DataColumn
        
        Private columnFROM As Global.System.Data.DataColumn
        
        Private columnGLACCT As Global.System.Data.DataColumn
        
        Private columnJANUARY As Global.System.Data.DataColumn
        
        Private columnFEBRUARY As Global.System.Data.DataColumn
        
        Private columnMARCH As Global.System.Data.DataColumn
        
        Private columnAPRIL As Global.System.Data.DataColumn
        
        Private columnMAY As Global.System.Data.DataColumn
        
        Private columnJUNE As Global.System.Data.DataColumn
        
        Private columnJULY As Global.System.Data.DataColumn
        
        Private columnAUGUST As Global.System.Data.DataColumn
        
        Private columnSEPTEMBER As Global.System.Data.DataColumn
        
        Private columnOCTOBER As Global.System.Data.DataColumn
        
        Private columnNOVEMBER As Global.System.Data.DataColumn
        
        Private columnDECEMBER As Global.System.Data.DataColumn
        
        Private columnUNKNOWN As Global.System.Data.DataColumn
        
        Private columnSTOTAL As Global.System.Data.DataColumn
        
        Private columnRECONCILE As Global.System.Data.DataColumn
        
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
        
        Public Event GLDETAILRowDeleting As GLDETAILRowChangeEventHandler
        
        Public Event GLDETAILRowDeleted As GLDETAILRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddGLDETAILRow(ByVal row As GLDETAILRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddGLDETAILRow(ByVal _DATE As Date, ByVal TRANS As String, ByVal KEY As String, ByVal ORNO As Double, ByVal DFIELD As String, ByVal NAME As String, ByVal DESC As String, ByVal CREDIT As Double, ByVal DEBIT As Double, ByVal YTD As Double, ByVal TFROM As String, ByVal FROM As String, ByVal GLACCT As String, ByVal JANUARY As Double, ByVal FEBRUARY As Double, ByVal MARCH As Double, ByVal APRIL As Double, ByVal MAY As Double, ByVal JUNE As Double, ByVal JULY As Double, ByVal AUGUST As Double, ByVal SEPTEMBER As Double, ByVal OCTOBER As Double, ByVal NOVEMBER As Double, ByVal DECEMBER As Double, ByVal UNKNOWN As Double, ByVal STOTAL As Double, ByVal RECONCILE As String) As GLDETAILRow
            Dim rowGLDETAILRow As GLDETAILRow = CType(Me.NewRow,GLDETAILRow)
            Dim columnValuesArray() As Object = New Object() {_DATE, TRANS, KEY, ORNO, DFIELD, NAME, DESC, CREDIT, DEBIT, YTD, TFROM, FROM, GLACCT, JANUARY, FEBRUARY, MARCH, APRIL, MAY, JUNE, JULY, AUGUST, SEPTEMBER, OCTOBER, NOVEMBER, DECEMBER, UNKNOWN, STOTAL, RECONCILE}
            rowGLDETAILRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowGLDETAILRow)
            Return rowGLDETAILRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As GLDETAILDataTable = CType(MyBase.Clone,GLDETAILDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New GLDETAILDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDATE = MyBase.Columns("DATE")
            Me.columnTRANS = MyBase.Columns("TRANS")
            Me.columnKEY = MyBase.Columns("KEY")
            Me.columnORNO = MyBase.Columns("ORNO")
            Me.columnDFIELD = MyBase.Columns("DFIELD")
            Me.columnNAME = MyBase.Columns("NAME")
            Me.columnDESC = MyBase.Columns("DESC")
            Me.columnCREDIT = MyBase.Columns("CREDIT")
            Me.columnDEBIT = MyBase.Columns("DEBIT")
            Me.columnYTD = MyBase.Columns("YTD")
            Me.columnTFROM = MyBase.Columns("TFROM")
            Me.columnFROM = MyBase.Columns("FROM")
            Me.columnGLACCT = MyBase.Columns("GLACCT")
            Me.columnJANUARY = MyBase.Columns("JANUARY")
            Me.columnFEBRUARY = MyBase.Columns("FEBRUARY")
            Me.columnMARCH = MyBase.Columns("MARCH")
            Me.columnAPRIL = MyBase.Columns("APRIL")
            Me.columnMAY = MyBase.Columns("MAY")
            Me.columnJUNE = MyBase.Columns("JUNE")
            Me.columnJULY = MyBase.Columns("JULY")
            Me.columnAUGUST = MyBase.Columns("AUGUST")
            Me.columnSEPTEMBER = MyBase.Columns("SEPTEMBER")
            Me.columnOCTOBER = MyBase.Columns("OCTOBER")
            Me.columnNOVEMBER = MyBase.Columns("NOVEMBER")
            Me.columnDECEMBER = MyBase.Columns("DECEMBER")
            Me.columnUNKNOWN = MyBase.Columns("UNKNOWN")
            Me.columnSTOTAL = MyBase.Columns("STOTAL")
            Me.columnRECONCILE = MyBase.Columns("RECONCILE")
        End Sub
        
    End Class
    
End Class
