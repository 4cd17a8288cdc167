' Stands in for Telerik Reporting (report designer/renderer), which renders reports as text here:
' the report, its sections and items (TextBox, HtmlTextBox, Panel, PictureBox, Shape, Barcode,
' SubReport) and the parameters, with the members the report designers and their callers use.
' Telerik.Reporting.Processing turns a report into text.

Namespace Telerik.Reporting

    ''' <summary>What ReportProcessor prints or renders; every Report is one.</summary>
    Public Interface IReportDocument
    End Interface

    ''' <summary>The items of a report, section or panel.</summary>
    Public Class ReportItemCollection
        Inherits Collection(Of ReportItemBase)

        Public Sub AddRange(items As ReportItemBase())
            For Each item As ReportItemBase In items
                Add(item)
            Next
        End Sub

        ''' <summary>The items named name (case-insensitive), searched through child items too when recursive.</summary>
        Public Function Find(name As String, recursive As Boolean) As ReportItemBase()
            Dim found As New List(Of ReportItemBase)
            For Each item As ReportItemBase In Me
                If String.Equals(item.Name, name, StringComparison.OrdinalIgnoreCase) Then found.Add(item)
                If recursive Then found.AddRange(item.Items.Find(name, True))
            Next
            Return found.ToArray()
        End Function
    End Class

    Public MustInherit Class ReportItemBase
        Public Property Name As String
        Public ReadOnly Property Items As New ReportItemCollection
        Public ReadOnly Property Style As New Drawing.Style
    End Class

    ''' <summary>An item placed at Location with Size inside its section or panel.</summary>
    Public MustInherit Class ReportItem
        Inherits ReportItemBase
        Public Property Location As Drawing.PointU
        Public Property Size As Drawing.SizeU
    End Class

    ''' <summary>
    ''' Text item. Value is a literal, or an expression starting with "=": a field of the current
    ''' data row ("=name", "=Fields.name"), a sum over all rows ("=Sum(Fields.name)") or a report
    ''' parameter ("=Parameters.name.Value").
    ''' </summary>
    Public MustInherit Class TextItemBase
        Inherits ReportItem
        Public Property Value As String = ""
    End Class

    Public Class TextBox
        Inherits TextItemBase
        ''' <summary>Composite format applied to the value, e.g. "{0:C2}" or "{0:d}".</summary>
        Public Property Format As String = ""
    End Class

    ''' <summary>Text with HTML markup; the markup is dropped when rendered as text.</summary>
    Public Class HtmlTextBox
        Inherits TextItemBase
    End Class

    Public Class Panel
        Inherits ReportItem
    End Class

    Public Class PictureBox
        Inherits ReportItem
        Public Property MimeType As String
        Public Property Sizing As Drawing.ImageSizeMode
        Public Property Value As Object
    End Class

    Public Class Shape
        Inherits ReportItem
        Public Property ShapeType As Drawing.Shapes.LineShape
    End Class

    Public Class Barcode
        Inherits ReportItem
    End Class

    ''' <summary>A value handed to a sub-report's report parameter of the same name.</summary>
    Public Class Parameter
        Public Property Name As String
        ''' <summary>A value, or an expression string starting with "=" evaluated on the parent report's row.</summary>
        Public Property Value As Object

        Public Sub New(name As String, value As Object)
            Me.Name = name
            Me.Value = value
        End Sub
    End Class

    Public Class ParameterCollection
        Inherits Collection(Of Parameter)
    End Class

    ''' <summary>Another report rendered where this item stands, with Parameters as its report parameters.</summary>
    Public Class SubReport
        Inherits ReportItem
        Public Property ReportSource As Report
        Public ReadOnly Property Parameters As New ParameterCollection
    End Class

    ''' <summary>A parameter a report declares; expressions read it as "=Parameters.Name.Value".</summary>
    Public Class ReportParameter
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class ReportParameterCollection
        Inherits Collection(Of ReportParameter)
    End Class

    Public MustInherit Class ReportSectionBase
        Inherits ReportItemBase
        Public Property Height As Drawing.Unit
    End Class

    ''' <summary>Page header or footer. The text output is one page, which counts as the first page.</summary>
    Public MustInherit Class PageSection
        Inherits ReportSectionBase
        Public Property PrintOnFirstPage As Boolean = True
        Public Property PrintOnLastPage As Boolean = True
    End Class

    Public Class PageHeaderSection
        Inherits PageSection
    End Class

    Public Class PageFooterSection
        Inherits PageSection
    End Class

    Public Class ReportHeaderSection
        Inherits ReportSectionBase
    End Class

    ''' <summary>Printed once per row of the report's DataSource, or once when it has none.</summary>
    Public Class DetailSection
        Inherits ReportSectionBase
    End Class

    Public Class ReportFooterSection
        Inherits ReportSectionBase
    End Class

    Public Class MarginsU
        Public Property Top As Drawing.Unit
        Public Property Bottom As Drawing.Unit
        Public Property Left As Drawing.Unit
        Public Property Right As Drawing.Unit
    End Class

    Public Class PageSettings
        Public Property Landscape As Boolean
        Public Property PaperKind As System.Drawing.Printing.PaperKind = System.Drawing.Printing.PaperKind.Letter
        Public ReadOnly Property Margins As New MarginsU
    End Class

    ''' <summary>
    ''' A report: its sections are its Items. DataSource is a DataTable or a DataView whose rows
    ''' feed the detail section.
    ''' </summary>
    Public Class Report
        Inherits ReportItemBase
        Implements System.ComponentModel.ISupportInitialize, IReportDocument

        Public Property DataSource As Object
        Public ReadOnly Property PageSettings As New PageSettings
        Public ReadOnly Property ReportParameters As New ReportParameterCollection
        Public Property Width As Drawing.Unit

        Public Sub New()
            Name = [GetType]().Name
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
