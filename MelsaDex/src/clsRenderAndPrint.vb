Imports System.Drawing.Printing
Imports Telerik.Reporting.Processing
Imports Telerik.Reporting
Public Class clsRenderAndPrint

    ''' <summary>
    ''' Kept across calls, so each print changes only PrinterName and keeps any other settings.
    ''' </summary>
    Private printerSettings As New System.Drawing.Printing.PrinterSettings()
    Private reportToPrint As IReportDocument
    Public Event Finishedprint(ByVal Done As Boolean)
    Public Sub PrintReport(ByVal reportToPrint As IReportDocument, ByVal PrinterName As String)
        ' StandardPrintController prints without showing a status dialog.
        Dim pc As New StandardPrintController
        Dim Processor As New ReportProcessor
        Processor.PrintController = pc
        printerSettings.PrinterName = PrinterName
        Processor.PrintReport(reportToPrint, printerSettings)
        ' Raised with True only after printing returns, so an exception skips the event.
        RaiseEvent Finishedprint(True)
    End Sub
End Class
