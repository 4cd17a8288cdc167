Option Strict Off
Option Explicit On

Partial Public Class NewMelsaDexDBDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TIMESHEETDataTable
        Inherits Global.System.Data.TypedTableBase(Of TIMESHEETRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TIMESHEETRowChangingEvent) Is Nothing) Then
                RaiseEvent TIMESHEETRowChanging(Me, New TIMESHEETRowChangeEvent(CType(e.Row,TIMESHEETRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TIMESHEETRowDeletedEvent) Is Nothing) Then
                RaiseEvent TIMESHEETRowDeleted(Me, New TIMESHEETRowChangeEvent(CType(e.Row,TIMESHEETRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TIMESHEETRowDeletingEvent) Is Nothing) Then
                RaiseEvent TIMESHEETRowDeleting(Me, New TIMESHEETRowChangeEvent(CType(e.Row,TIMESHEETRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTIMESHEETRow(ByVal row As TIMESHEETRow)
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
            attribute2.FixedValue = "TIMESHEETDataTable"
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
    Partial Public Class TRIBAL24DataTable
        Inherits Global.System.Data.TypedTableBase(Of TRIBAL24Row)
        
        Private columnActNum As Global.System.Data.DataColumn
        
        Private columnActName As Global.System.Data.DataColumn
        
        Private columnBalSheet As Global.System.Data.DataColumn
        
        Private columnObsolete As Global.System.Data.DataColumn
        
        Private columnPostType As Global.System.Data.DataColumn
        
        Private columnActCat1 As Global.System.Data.DataColumn
        
        Private columnActCat2 As Global.System.Data.DataColumn
        
        Private columnBalFwd As Global.System.Data.DataColumn
        
        Private columnJAN As Global.System.Data.DataColumn
        
        Private columnFEB As Global.System.Data.DataColumn
        
        Private columnMAR As Global.System.Data.DataColumn
        
        Private columnAPR As Global.System.Data.DataColumn
        
        Private columnMAY As Global.System.Data.DataColumn
        
        Private columnJUN As Global.System.Data.DataColumn
        
        Private columnJUL As Global.System.Data.DataColumn
        
        Private columnAUG As Global.System.Data.DataColumn
        
        Private columnSEP As Global.System.Data.DataColumn
        
        Private columnOCT As Global.System.Data.DataColumn
        
        Private columnNOV As Global.System.Data.DataColumn
        
        Private columnDEC As Global.System.Data.DataColumn
        
        Private columnCcOffSets As Global.System.Data.DataColumn
        
        Private columnAdj As Global.System.Data.DataColumn
        
        Private columnCls As Global.System.Data.DataColumn
        
        Private columnYTD As Global.System.Data.DataColumn
        
        Private columnRPT As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TRIBAL24"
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
        Public ReadOnly Property ActNumColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActNum
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BalSheetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBalSheet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObsoleteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObsolete
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PostTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPostType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActCat1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActCat1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActCat2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnActCat2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BalFwdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBalFwd
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JANColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJAN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FEBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFEB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property APRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAPR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMAY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JUNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJUN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JULColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJUL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AUGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAUG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SEPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OCTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOCT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DECColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CcOffSetsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCcOffSets
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdjColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdj
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ClsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCls
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property YTDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnYTD
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RPTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRPT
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As TRIBAL24Row
            Get
                Return CType(Me.Rows(index),TRIBAL24Row)
            End Get
        End Property
        
        Public Event TRIBAL24RowChanging As TRIBAL24RowChangeEventHandler
        
        Public Event TRIBAL24RowChanged As TRIBAL24RowChangeEventHandler
        
        Public Event TRIBAL24RowDeleting As TRIBAL24RowChangeEventHandler
        
        Public Event TRIBAL24RowDeleted As TRIBAL24RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddTRIBAL24Row(ByVal row As TRIBAL24Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddTRIBAL24Row( _
                    ByVal ActNum As String,  _
                    ByVal ActName As String,  _
                    ByVal BalSheet As Boolean,  _
                    ByVal Obsolete As Boolean,  _
                    ByVal PostType As String,  _
                    ByVal ActCat1 As String,  _
                    ByVal ActCat2 As String,  _
                    ByVal BalFwd As Decimal,  _
                    ByVal JAN As Decimal,  _
                    ByVal FEB As Decimal,  _
                    ByVal MAR As Decimal,  _
                    ByVal APR As Decimal,  _
                    ByVal MAY As Decimal,  _
                    ByVal JUN As Decimal,  _
                    ByVal JUL As Decimal,  _
                    ByVal AUG As Decimal,  _
                    ByVal SEP As Decimal,  _
                    ByVal OCT As Decimal,  _
                    ByVal NOV As Decimal,  _
                    ByVal DEC As Decimal,  _
                    ByVal CcOffSets As Boolean,  _
                    ByVal Adj As Decimal,  _
                    ByVal Cls As Decimal,  _
                    ByVal YTD As Decimal,  _
                    ByVal RPT As Decimal) As TRIBAL24Row
            Dim rowTRIBAL24Row As TRIBAL24Row = CType(Me.NewRow,TRIBAL24Row)
            Dim columnValuesArray() As Object = New Object() {ActNum, ActName, BalSheet, Obsolete, PostType, ActCat1, ActCat2, BalFwd, JAN, FEB, MAR, APR, MAY, JUN, JUL, AUG, SEP, OCT, NOV, DEC, CcOffSets, Adj, Cls, YTD, RPT}
            rowTRIBAL24Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowTRIBAL24Row)
            Return rowTRIBAL24Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TRIBAL24DataTable = CType(MyBase.Clone,TRIBAL24DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TRIBAL24DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnActNum = MyBase.Columns("ActNum")
            Me.columnActName = MyBase.Columns("ActName")
            Me.columnBalSheet = MyBase.Columns("BalSheet")
            Me.columnObsolete = MyBase.Columns("Obsolete")
            Me.columnPostType = MyBase.Columns("PostType")
            Me.columnActCat1 = MyBase.Columns("ActCat1")
            Me.columnActCat2 = MyBase.Columns("ActCat2")
            Me.columnBalFwd = MyBase.Columns("BalFwd")
            Me.columnJAN = MyBase.Columns("JAN")
            Me.columnFEB = MyBase.Columns("FEB")
            Me.columnMAR = MyBase.Columns("MAR")
            Me.columnAPR = MyBase.Columns("APR")
            Me.columnMAY = MyBase.Columns("MAY")
            Me.columnJUN = MyBase.Columns("JUN")
            Me.columnJUL = MyBase.Columns("JUL")
            Me.columnAUG = MyBase.Columns("AUG")
            Me.columnSEP = MyBase.Columns("SEP")
            Me.columnOCT = MyBase.Columns("OCT")
            Me.columnNOV = MyBase.Columns("NOV")
            Me.columnDEC = MyBase.Columns("DEC")
            Me.columnCcOffSets = MyBase.Columns("CcOffSets")
            Me.columnAdj = MyBase.Columns("Adj")
            Me.columnCls = MyBase.Columns("Cls")
            Me.columnYTD = MyBase.Columns("YTD")
            Me.columnRPT = MyBase.Columns("RPT")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnActNum = New Global.System.Data.DataColumn("ActNum", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActNum)
            Me.columnActName = New Global.System.Data.DataColumn("ActName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActName)
            Me.columnBalSheet = New Global.System.Data.DataColumn("BalSheet", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalSheet)
            Me.columnObsolete = New Global.System.Data.DataColumn("Obsolete", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObsolete)
            Me.columnPostType = New Global.System.Data.DataColumn("PostType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPostType)
            Me.columnActCat1 = New Global.System.Data.DataColumn("ActCat1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActCat1)
            Me.columnActCat2 = New Global.System.Data.DataColumn("ActCat2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnActCat2)
            Me.columnBalFwd = New Global.System.Data.DataColumn("BalFwd", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBalFwd)
            Me.columnJAN = New Global.System.Data.DataColumn("JAN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJAN)
            Me.columnFEB = New Global.System.Data.DataColumn("FEB", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFEB)
            Me.columnMAR = New Global.System.Data.DataColumn("MAR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAR)
            Me.columnAPR = New Global.System.Data.DataColumn("APR", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAPR)
            Me.columnMAY = New Global.System.Data.DataColumn("MAY", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMAY)
            Me.columnJUN = New Global.System.Data.DataColumn("JUN", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJUN)
            Me.columnJUL = New Global.System.Data.DataColumn("JUL", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJUL)
            Me.columnAUG = New Global.System.Data.DataColumn("AUG", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAUG)
            Me.columnSEP = New Global.System.Data.DataColumn("SEP", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEP)
            Me.columnOCT = New Global.System.Data.DataColumn("OCT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOCT)
            Me.columnNOV = New Global.System.Data.DataColumn("NOV", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOV)
            Me.columnDEC = New Global.System.Data.DataColumn("DEC", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEC)
            Me.columnCcOffSets = New Global.System.Data.DataColumn("CcOffSets", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCcOffSets)
            Me.columnAdj = New Global.System.Data.DataColumn("Adj", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdj)
            Me.columnCls = New Global.System.Data.DataColumn("Cls", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCls)
            Me.columnYTD = New Global.System.Data.DataColumn("YTD", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnYTD)
            Me.columnRPT = New Global.System.Data.DataColumn("RPT", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRPT)
            Me.columnActNum.MaxLength = 40
            Me.columnActName.MaxLength = 255
            Me.columnPostType.MaxLength = 50
            Me.columnActCat1.MaxLength = 10
            Me.columnActCat2.MaxLength = 50
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewTRIBAL24Row() As TRIBAL24Row
            Return CType(Me.NewRow,TRIBAL24Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TRIBAL24Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TRIBAL24Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TRIBAL24RowChangedEvent) Is Nothing) Then
                RaiseEvent TRIBAL24RowChanged(Me, New TRIBAL24RowChangeEvent(CType(e.Row,TRIBAL24Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TRIBAL24RowChangingEvent) Is Nothing) Then
                RaiseEvent TRIBAL24RowChanging(Me, New TRIBAL24RowChangeEvent(CType(e.Row,TRIBAL24Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TRIBAL24RowDeletedEvent) Is Nothing) Then
                RaiseEvent TRIBAL24RowDeleted(Me, New TRIBAL24RowChangeEvent(CType(e.Row,TRIBAL24Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TRIBAL24RowDeletingEvent) Is Nothing) Then
                RaiseEvent TRIBAL24RowDeleting(Me, New TRIBAL24RowChangeEvent(CType(e.Row,TRIBAL24Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveTRIBAL24Row(ByVal row As TRIBAL24Row)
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
            attribute2.FixedValue = "TRIBAL24DataTable"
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
    
End Class
