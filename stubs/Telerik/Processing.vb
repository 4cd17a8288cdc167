' Stands in for Telerik Reporting (report designer/renderer), which renders reports as text here:
' ReportProcessor prints a report as a text file in the folder "printer" of the working directory
' (one new file per print job, named after the printer and the report) and renders it as a PDF of
' the same text lines. No real printer is touched; PrinterSettings is only read for PrinterName.

Namespace Telerik.Reporting.Processing

    Public Class RenderingResult
        Public ReadOnly Property DocumentBytes As Byte()
        Public ReadOnly Property DocumentName As String
        Public ReadOnly Property Extension As String

        Friend Sub New(documentBytes As Byte(), documentName As String, extension As String)
            Me.DocumentBytes = documentBytes
            Me.DocumentName = documentName
            Me.Extension = extension
        End Sub
    End Class

    Public Class ReportProcessor
        ''' <summary>Kept only; printing goes to a file.</summary>
        Public Property PrintController As System.Drawing.Printing.PrintController

        Private Shared JobCount As Integer

        ''' <summary>
        ''' Writes the report as text to a new file printer/PRINTER_REPORT_TIMESTAMP-N.txt; PRINTER is
        ''' "default" when the settings name no printer.
        ''' </summary>
        Public Sub PrintReport(reportDocument As IReportDocument, printerSettings As System.Drawing.Printing.PrinterSettings)
            Dim report As Report = CType(reportDocument, Report)
            Dim text As String = String.Join(Environment.NewLine, New TextRenderer(report, Nothing).Render()) & Environment.NewLine
            Dim printer As String = printerSettings.PrinterName
            If String.IsNullOrEmpty(printer) Then printer = "default"
            Directory.CreateDirectory("printer")
            Do
                Dim job As Integer = Threading.Interlocked.Increment(JobCount)
                Dim fileName As String = FileNamePart(printer) & "_" & FileNamePart(report.Name) & "_" & Now.ToString("yyyyMMdd-HHmmss-fff") & "-" & job & ".txt"
                Dim filePath As String = Path.Combine("printer", fileName)
                If Not File.Exists(filePath) Then
                    File.WriteAllText(filePath, text)
                    Exit Do
                End If
            Loop
        End Sub

        ''' <summary>Renders the report as a PDF of its text lines (the format asked for is always taken as PDF).</summary>
        Public Function RenderReport(format As String, reportDocument As IReportDocument, deviceInfo As System.Collections.Hashtable) As RenderingResult
            Dim report As Report = CType(reportDocument, Report)
            Return New RenderingResult(PdfWriter.Write(New TextRenderer(report, Nothing).Render()), report.Name, "pdf")
        End Function

        Private Shared Function FileNamePart(name As String) As String
            Return Regex.Replace(If(name, ""), "[^A-Za-z0-9.-]", "_")
        End Function
    End Class

    ''' <summary>
    ''' Lays a report out as lines of text: page header (when printed on the first page), report
    ''' header, the detail section once per data row, report footer and page footer. Within a section
    ''' the items that stand at about the same height share a line, each at its column
    ''' (CharsPerInch), and a sub-report's lines stand where the sub-report stands.
    ''' </summary>
    Friend Class TextRenderer
        Const CharsPerInch As Double = 12
        ''' <summary>Items whose tops are closer than this (inches) share a line.</summary>
        Const LineTolerance As Double = 0.1

        Private Class Fragment
            Public X As Double
            Public Y As Double
            Public Lines As String()
        End Class

        Private ReadOnly Report As Report
        ''' <summary>The rows of the DataSource; Nothing when the report has no data source.</summary>
        Private ReadOnly Rows As List(Of DataRowView)
        Private ReadOnly Params As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Public Sub New(report As Report, parameters As Dictionary(Of String, Object))
            Me.Report = report
            For Each p As ReportParameter In report.ReportParameters
                Params(p.Name) = p.Value
            Next
            If parameters IsNot Nothing Then
                For Each p As KeyValuePair(Of String, Object) In parameters
                    Params(p.Key) = p.Value
                Next
            End If
            Dim view As DataView = TryCast(report.DataSource, DataView)
            If view Is Nothing AndAlso TypeOf report.DataSource Is DataTable Then view = CType(report.DataSource, DataTable).DefaultView
            If view IsNot Nothing Then Rows = view.Cast(Of DataRowView)().ToList()
        End Sub

        Public Function Render() As List(Of String)
            Dim lines As New List(Of String)
            Dim firstRow As DataRowView = If(Rows IsNot Nothing AndAlso Rows.Count > 0, Rows(0), Nothing)
            For Each section As PageHeaderSection In Report.Items.OfType(Of PageHeaderSection)()
                If section.PrintOnFirstPage Then lines.AddRange(RenderItems(section.Items, firstRow))
            Next
            For Each section As ReportHeaderSection In Report.Items.OfType(Of ReportHeaderSection)()
                lines.AddRange(RenderItems(section.Items, firstRow))
            Next
            For Each section As DetailSection In Report.Items.OfType(Of DetailSection)()
                If Rows Is Nothing Then
                    lines.AddRange(RenderItems(section.Items, Nothing))
                Else
                    For Each row As DataRowView In Rows
                        lines.AddRange(RenderItems(section.Items, row))
                    Next
                End If
            Next
            For Each section As ReportFooterSection In Report.Items.OfType(Of ReportFooterSection)()
                lines.AddRange(RenderItems(section.Items, firstRow))
            Next
            For Each section As PageFooterSection In Report.Items.OfType(Of PageFooterSection)()
                If section.PrintOnFirstPage Then lines.AddRange(RenderItems(section.Items, firstRow))
            Next
            Return lines
        End Function

        ''' <summary>The lines of one section (or panel) for one data row.</summary>
        Private Function RenderItems(items As ReportItemCollection, row As DataRowView) As List(Of String)
            Dim fragments As New List(Of Fragment)
            Place(items, 0, 0, row, fragments)
            Dim lines As New List(Of String)
            Dim ordered As List(Of Fragment) = fragments.OrderBy(Function(f) f.Y).ThenBy(Function(f) f.X).ToList()
            Dim i As Integer = 0
            While i < ordered.Count
                Dim group As New List(Of Fragment)
                Dim top As Double = ordered(i).Y
                While i < ordered.Count AndAlso ordered(i).Y - top < LineTolerance
                    group.Add(ordered(i))
                    i += 1
                End While
                group = group.OrderBy(Function(f) f.X).ToList()
                For k As Integer = 0 To group.Max(Function(f) f.Lines.Length) - 1
                    Dim line As New StringBuilder
                    For Each f As Fragment In group
                        If k >= f.Lines.Length OrElse f.Lines(k).Length = 0 Then Continue For
                        Dim column As Integer = CInt(Math.Max(0, f.X) * CharsPerInch)
                        If line.Length < column Then
                            line.Append(" "c, column - line.Length)
                        ElseIf line.Length > 0 Then
                            line.Append(" "c)
                        End If
                        line.Append(f.Lines(k))
                    Next
                    Dim text As String = line.ToString().TrimEnd()
                    If text.Length > 0 Then lines.Add(text)
                Next
            End While
            Return lines
        End Function

        ''' <summary>Adds a fragment for every text item and sub-report in items, panels included.</summary>
        Private Sub Place(items As ReportItemCollection, left As Double, top As Double, row As DataRowView, fragments As List(Of Fragment))
            For Each item As ReportItemBase In items
                Dim placed As ReportItem = TryCast(item, ReportItem)
                If placed Is Nothing Then Continue For
                Dim x As Double = left + placed.Location.X.Inches
                Dim y As Double = top + placed.Location.Y.Inches
                If TypeOf item Is TextItemBase Then
                    Dim text As String = ItemText(CType(item, TextItemBase), row)
                    If text.Length = 0 Then Continue For
                    Dim lines As String() = text.Replace(vbCrLf, vbLf).Split(ChrW(10))
                    Dim slack As Double = placed.Size.Width.Inches - lines.Max(Function(l) l.Length) / CharsPerInch
                    If item.Style.TextAlign = Drawing.HorizontalAlign.Right Then x += Math.Max(0, slack)
                    If item.Style.TextAlign = Drawing.HorizontalAlign.Center Then x += Math.Max(0, slack / 2)
                    fragments.Add(New Fragment With {.X = x, .Y = y, .Lines = lines})
                ElseIf TypeOf item Is Panel Then
                    Place(item.Items, x, y, row, fragments)
                ElseIf TypeOf item Is SubReport Then
                    Dim subReport As SubReport = CType(item, SubReport)
                    If subReport.ReportSource Is Nothing Then Continue For
                    Dim values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                    For Each p As Parameter In subReport.Parameters
                        values(p.Name) = If(TypeOf p.Value Is String, Evaluate(CStr(p.Value), row), p.Value)
                    Next
                    Dim lines As List(Of String) = New TextRenderer(subReport.ReportSource, values).Render()
                    If lines.Count > 0 Then fragments.Add(New Fragment With {.X = x, .Y = y, .Lines = lines.ToArray()})
                End If
            Next
        End Sub

        ''' <summary>The item's value for the row, formatted with its Format; empty for Nothing/DBNull.</summary>
        Private Function ItemText(item As TextItemBase, row As DataRowView) As String
            Dim value As Object = Evaluate(item.Value, row)
            If value Is Nothing OrElse TypeOf value Is DBNull Then Return ""
            Dim textBox As TextBox = TryCast(item, TextBox)
            If textBox IsNot Nothing AndAlso Not String.IsNullOrEmpty(textBox.Format) Then Return String.Format(textBox.Format, value)
            If TypeOf item Is HtmlTextBox Then Return Regex.Replace(value.ToString(), "<[^>]*>", "")
            Return value.ToString()
        End Function

        ''' <summary>
        ''' A literal, or for "=..." the field of the row ("=name", "=Fields.name"), the sum of a
        ''' field over all rows ("=Sum(Fields.name)") or a parameter ("=Parameters.name.Value").
        ''' </summary>
        Private Function Evaluate(value As String, row As DataRowView) As Object
            If value Is Nothing OrElse Not value.StartsWith("=") Then Return value
            Dim expression As String = value.Substring(1).Trim()
            Dim m As Match = Regex.Match(expression, "^sum\(\s*(?:fields\.)?(\w+)\s*\)$", RegexOptions.IgnoreCase)
            If m.Success Then
                Dim total As Decimal = 0
                If Rows IsNot Nothing Then
                    For Each r As DataRowView In Rows
                        Dim v As Object = Field(r, m.Groups(1).Value)
                        If v IsNot Nothing AndAlso Not TypeOf v Is DBNull Then total += Convert.ToDecimal(v)
                    Next
                End If
                Return total
            End If
            m = Regex.Match(expression, "^parameters\.(\w+)(?:\.value)?$", RegexOptions.IgnoreCase)
            If m.Success Then Return If(Params.ContainsKey(m.Groups(1).Value), Params(m.Groups(1).Value), Nothing)
            m = Regex.Match(expression, "^(?:fields\.)?(\w+)$", RegexOptions.IgnoreCase)
            If m.Success Then Return Field(row, m.Groups(1).Value)
            Return value
        End Function

        Private Shared Function Field(row As DataRowView, name As String) As Object
            If row Is Nothing OrElse Not row.Row.Table.Columns.Contains(name) Then Return Nothing
            Return row(name)
        End Function
    End Class

    ''' <summary>
    ''' Writes text lines as a PDF: Letter pages of LinesPerPage lines in 9 pt Courier (monospaced,
    ''' so the columns of the text stay aligned), WinAnsi encoded.
    ''' </summary>
    Friend Module PdfWriter
        Const LinesPerPage As Integer = 64

        Function Write(lines As List(Of String)) As Byte()
            Dim pageCount As Integer = Math.Max(1, CInt(Math.Ceiling(lines.Count / LinesPerPage)))
            Dim pdf As New StringBuilder("%PDF-1.4" & vbLf)
            Dim offsets As New List(Of Integer)
            Dim addObject = Sub(body As String)
                                offsets.Add(pdf.Length)
                                pdf.Append(offsets.Count & " 0 obj" & vbLf & body & vbLf & "endobj" & vbLf)
                            End Sub
            Dim kids As New List(Of String)
            For p As Integer = 0 To pageCount - 1
                kids.Add(4 + 2 * p & " 0 R")
            Next
            addObject("<< /Type /Catalog /Pages 2 0 R >>")
            addObject("<< /Type /Pages /Kids [" & String.Join(" ", kids) & "] /Count " & pageCount & " >>")
            addObject("<< /Type /Font /Subtype /Type1 /BaseFont /Courier /Encoding /WinAnsiEncoding >>")
            For p As Integer = 0 To pageCount - 1
                addObject("<< /Type /Page /Parent 2 0 R /MediaBox [0 0 612 792] /Resources << /Font << /F1 3 0 R >> >> /Contents " & 5 + 2 * p & " 0 R >>")
                Dim content As New StringBuilder("BT /F1 9 Tf 11 TL 30 760 Td")
                For Each line As String In lines.Skip(p * LinesPerPage).Take(LinesPerPage)
                    content.Append(" (" & PdfString(line) & ") Tj T*")
                Next
                content.Append(" ET")
                addObject("<< /Length " & content.Length & " >>" & vbLf & "stream" & vbLf & content.ToString() & vbLf & "endstream")
            Next
            Dim xref As Integer = pdf.Length
            pdf.Append("xref" & vbLf & "0 " & offsets.Count + 1 & vbLf & "0000000000 65535 f " & vbLf)
            For Each offset As Integer In offsets
                pdf.Append(offset.ToString("D10") & " 00000 n " & vbLf)
            Next
            pdf.Append("trailer" & vbLf & "<< /Size " & offsets.Count + 1 & " /Root 1 0 R >>" & vbLf & "startxref" & vbLf & xref & vbLf & "%%EOF" & vbLf)
            Return Encoding.ASCII.GetBytes(pdf.ToString())
        End Function

        ''' <summary>The text as a PDF string body: \ ( ) escaped, Latin-1 letters as octal codes, others "?".</summary>
        Private Function PdfString(text As String) As String
            Dim result As New StringBuilder
            For Each c As Char In text
                Dim code As Integer = AscW(c)
                If c = "\"c OrElse c = "("c OrElse c = ")"c Then
                    result.Append("\" & c)
                ElseIf code >= 32 AndAlso code < 127 Then
                    result.Append(c)
                ElseIf code >= 160 AndAlso code < 256 Then
                    result.Append("\" & Convert.ToString(code, 8))
                ElseIf code = 9 Then
                    result.Append(" "c)
                Else
                    result.Append("?"c)
                End If
            Next
            Return result.ToString()
        End Function
    End Module

End Namespace
