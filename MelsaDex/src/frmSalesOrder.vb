Imports System.Data.OleDb
Imports MelsaDex.Utilities
Imports clsAllReports
Imports System.Drawing.Printing
Imports System.Threading
Imports Telerik.Reporting.Processing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmSalesOrder
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Win32 call that synthesizes mouse movement and button or wheel actions: dwFlags picks the
    ''' action, dx and dy are motion, the fourth argument goes where Win32 expects wheel or X-button
    ''' data, and dwExtraInfo is passed through as extra message information.
    ''' </summary>
    Private Declare Sub mouse_event Lib "user32.dll" Alias "mouse_event" (ByVal dwFlags As Int32, ByVal dx As Int32, ByVal dy As Int32, ByVal cButtons As Int32, ByVal dwExtraInfo As IntPtr)
    ''' <summary>
    ''' The dwFlags values of mouse_event for the button presses and releases PerformMouseClick sends.
    ''' </summary>
    Private Enum MouseEventFlag As Int32
        LeftDown = &H2
        LeftUp = &H4
        RightDown = &H8
        RightUp = &H10
    End Enum

    ''' <summary>
    ''' Not WithEvents, so events of the customer form can only be handled here through AddHandler.
    ''' </summary>
    Dim CustMast As frmCustMast
    Dim reportprocessor As Telerik.Reporting.Processing.ReportProcessor
    Dim printersettings As PrinterSettings
    ''' <summary>
    ''' One As clause types every name in the list, so all six are Strings and start as Nothing.
    ''' </summary>
    Dim SQ, SV, SQCUST, SQWKOR, SQITEMS, SQCOLOR As String
    Public StartUpMode As String
    ''' <summary>
    ''' With no As clause and no initializer, this field is typed Object.
    ''' </summary>
    Public BypassActivation
    Public PartNum As String


    Dim CMD As OleDbCommand
    Dim CMDR As OleDbCommand
    ''' <summary>
    ''' DS and DC are both DataSets and stay Nothing until assigned.
    ''' </summary>
    Dim DS, DC As DataSet

    Public Event RAISE As RAISEEventHandler
    Dim SrchStr As String
    Dim so_itemCurrRow As Integer
    Dim Status As String
    Dim ignore As Boolean      'flag indicating to ignore 
    Dim CustNum As String
    Dim billname As String      'full name for billing
    ''' <summary>
    ''' Single keeps only about seven significant digits, so percentages held here can pick up small
    ''' binary rounding errors when multiplied against money amounts.
    ''' </summary>
    Dim CustPartsDisc As Single    'percentage discount
    Dim CustLaborDisc As Single
    Dim TaxCode As String
    Dim TaxRate As Single

    ''' <summary>
    ''' Until assigned, a Date field holds Date.MinValue, not Nothing.
    ''' </summary>
    Dim OrigDate As Date

    Public Transnum As String
    Dim TypeTran As String
    Dim SV_INS As String
    Dim Tasknum As Integer
    ''' <summary>
    ''' LastTaskNum and NextTaskNum are Integers; LaborRate is a Long, so a fractional rate
    ''' converted into it rounds half to even, for example 46.5 becomes 46 and 47.5 becomes 48.
    ''' </summary>
    Dim LastTaskNum, NextTaskNum As Integer, LaborRate As Long     '   local variable for record number 

    ''' <summary>
    ''' Decimal holds cents exactly, unlike the Single percentage fields.
    ''' </summary>
    Dim ArBal As Decimal
    Dim Terms As String
    Dim PartsRowID As Integer
    Dim datagridRowID As Integer

    ''' <summary>
    ''' The amount is Decimal while its percentage companion is Single, so the two must be converted
    ''' explicitly when one is derived from the other.
    ''' </summary>
    Dim Discount As Decimal
    Dim DiscountPercentage As Single

    Dim datasetRowID As Integer
    ''' <summary>
    ''' Inside any handler whose parameter is named e, that parameter hides this field.
    ''' </summary>
    Dim e As System.EventArgs
    Dim Str As String
    ''' <summary>
    ''' Boolean fields such as this start False and stay so until code sets them.
    ''' </summary>
    Dim IgnoreRecalc As Boolean
    Dim BackFromActivate As Boolean
    Dim ByPassRowEnter As Boolean
    Dim StdTaskID As Integer
    Dim CustomerSelected As Boolean

    Dim ReturnFromVisualSchedule As Boolean
    Dim ReturnFromNewCust As Boolean
    Dim ReturnFromNewVeh As Boolean
    Dim ReturningFromVehHistory As Boolean
    Dim InvoiceAction As String
    Dim EmailAdr As String
    Dim xFerNum As String
    Dim UserExitedFindParts As Boolean

    ''' <summary>
    ''' While a data reader is open it keeps its connection busy, so it must be closed before that
    ''' connection runs another command.
    ''' </summary>
    Dim Reader As OleDbDataReader
    Dim NewRow As Boolean
    Dim IgnoreMe As Boolean
    Dim ReturningFromNewPart As Boolean
    ''' <summary>
    ''' Declared without New, so the dictionary is Nothing until an instance is assigned.
    ''' </summary>
    Dim selectedRowsDict As Dictionary(Of Int32, String)
    Dim SysPartId As Int64

    Dim IgnoreValidate As Boolean
    Public BypassSelPart As Boolean
    Public usrExitedNewPart As Boolean
    Dim LbrSrch As String   '  is the String to search the labor database...
    Public Event ResetForm As ResetFormEventHandler
    Dim IgnorecellEnter As Boolean

    ' private member for the class
    Dim SaveRow As Integer
    Dim jornum As String
    Dim RV4 As Form4
    ''' <summary>
    ''' Same type as PrintInvoice, but not WithEvents, so its events cannot be handled through
    ''' Handles clauses.
    ''' </summary>
    Dim RPT As clsAllReports.Invoice
    Dim IsRefund As Boolean
    Dim IsCreditMemo As Boolean
    Dim TypePart As String
    Dim Calledby As String
    ''' <summary>
    ''' A second NumericUpDown reference, separate from NumericUpDown1, and without WithEvents.
    ''' </summary>
    Dim nUpDown As NumericUpDown
    Dim LastValue As Integer
    Dim RowNum As Integer
    ''' <summary>
    ''' Nothing until a DataTable is assigned, so anything reading it first has to check for
    ''' Nothing.
    ''' </summary>
    Dim ColorTable As DataTable
    Dim SAVED As Boolean
    Dim GlobalRow As Integer
    Dim AutoDrop As Boolean

    ' Define module-level variables.
    Dim BlinkCycles As Integer
    Dim IgnoreLostFocus As Boolean

    Dim ID As Integer

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes sure the base Form disposal still runs even if disposing the component
        ' container throws.
        Try
            ' .NET disposes the owned dialogs (picker, finder) with the form; Mono only lets them
            ' go and leaves them on screen, so they are disposed here.
            If disposing Then Array.ForEach(OwnedForms, Sub(owned) owned.Dispose())
            ' Components are touched only on an explicit Dispose, not when called from a
            ' finalizer, and the container is Nothing if the designer never created one.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Base disposal comes last so the form's window handle and child controls are released
            ' after the components.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
