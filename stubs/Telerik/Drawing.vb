' Stands in for Telerik Reporting (report designer/renderer), which renders reports as text here:
' the measures and styles the report designers set (Unit, PointU, SizeU, Style, Font, BorderStyle,
' the alignment/border/image enums and the line shapes). Only positions and alignment are used
' when rendering; pictures, shapes and fonts are kept but not drawn.

Namespace Telerik.Reporting.Drawing

    Public Enum UnitType
        Point
        Inch
    End Enum

    ''' <summary>A length in inches or points.</summary>
    Public Structure Unit
        Public ReadOnly Property Value As Double
        Public ReadOnly Property Type As UnitType

        Public Sub New(value As Double, type As UnitType)
            Me.Value = value
            Me.Type = type
        End Sub

        ''' <summary>The length in inches (72 points to the inch).</summary>
        Friend ReadOnly Property Inches As Double
            Get
                Return If(Type = UnitType.Point, Value / 72, Value)
            End Get
        End Property
    End Structure

    Public Structure PointU
        Public ReadOnly Property X As Unit
        Public ReadOnly Property Y As Unit

        Public Sub New(x As Unit, y As Unit)
            Me.X = x
            Me.Y = y
        End Sub
    End Structure

    Public Structure SizeU
        Public ReadOnly Property Width As Unit
        Public ReadOnly Property Height As Unit

        Public Sub New(width As Unit, height As Unit)
            Me.Width = width
            Me.Height = height
        End Sub
    End Structure

    Public Enum HorizontalAlign
        Left
        Center
        Right
    End Enum

    Public Enum BorderType
        None
        Solid
    End Enum

    Public Enum ImageSizeMode
        Stretch
        ScaleProportional
    End Enum

    Public Class Font
        Public Property Name As String = "Arial"
        Public Property Size As New Unit(10, UnitType.Point)
        Public Property Bold As Boolean
        Public Property Italic As Boolean
    End Class

    Public Class BorderStyle
        ''' <summary>The border of all four sides.</summary>
        Public Property [Default] As BorderType = BorderType.None
    End Class

    Public Class Style
        Public ReadOnly Property Font As New Font
        Public ReadOnly Property BorderStyle As New BorderStyle
        Public Property TextAlign As HorizontalAlign = HorizontalAlign.Left
        Public Property BackgroundColor As System.Drawing.Color = System.Drawing.Color.Transparent
    End Class

End Namespace

Namespace Telerik.Reporting.Drawing.Shapes

    Public Enum LineDirection
        NS
        EW
    End Enum

    ''' <summary>A straight line across the shape item, vertical (NS) or horizontal (EW).</summary>
    Public Class LineShape
        Public ReadOnly Property Direction As LineDirection

        Public Sub New(direction As LineDirection)
            Me.Direction = direction
        End Sub
    End Class

End Namespace
