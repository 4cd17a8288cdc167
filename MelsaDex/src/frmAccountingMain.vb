Imports System.Data
Imports System.Data.OleDb
Imports clsAllReports

Public Class frmAccountingMain

    ''' <summary>
    ''' CMD, DA and DS are shared by every statement run, so a later run reuses the same adapter and
    ''' dataset filled by an earlier one.
    ''' </summary>
    Dim CMD As New OleDbCommand
    Private WithEvents DA As New OleDbDataAdapter
    Dim DS As New DataSet
    Dim SQ As String
    Private WithEvents CmdBldr As New OleDbCommandBuilder
    Dim PrintStatement As CustStatement
    Private WithEvents EndDate As dlgEndDate
    Dim ThreeQtrSecFrmBounds As Rectangle
    Dim HalfSecFrmBounds As Rectangle

    Public Sub New()
        InitializeComponent()
        ' These two events are wired here with AddHandler because their handlers carry no Handles
        ' clause.
        AddHandler Me.Activated, AddressOf frmAccountingMain_Activated
        AddHandler Me.Move, AddressOf frmAccountingMain_Move
    End Sub

    ''' <summary>
    ''' Coming back to the menu after a screen closes enables it again, puts its colours back and
    ''' measures the screens' bounds anew. A screen opened with ShowDialog calls it when it returns:
    ''' Mono raises no Activated for this form, disabled under a modal screen, once that closes.
    ''' </summary>
    Private Sub frmAccountingMain_Activated(ByVal sender As Object, ByVal e As System.EventArgs)
        EnableAllButtons()
        ResetColorOnMainButtons()
        frmAccountingMain_Move(sender, e)
    End Sub

    ''' <summary>
    ''' The screens open over the menu's white main area (shapeMain).
    ''' </summary>
    Private Sub frmAccountingMain_Move(ByVal sender As Object, ByVal e As System.EventArgs)
        SecFrmBounds = RectangleToScreen(New Rectangle(shapeMain.Location, shapeMain.Size))
    End Sub

    Private Sub SALESToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SALESToolStripMenuItem.Click
        ' The menu closes itself before showing the default instance of the sales form.
        Me.Close()
        frmSalesMain.Show()
    End Sub
    Private Sub PostOnAccountPaymentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PostOnAccountPaymentsToolStripMenuItem.Click
        ' The clicked item is marked red; ResetColorOnMainButtons restores only top-level menu
        ' items, so a drop-down item such as this one keeps the red color.
        CType(sender, ToolStripMenuItem).BackColor = Color.Red
        ' As an owned form, receivables stays in front of this menu and is minimized and closed
        ' with it.
        Me.AddOwnedForm(frmAcctsReceivable)

        frmAcctsReceivable.DesktopBounds = SecFrmBounds
        frmAcctsReceivable.Show()
    End Sub

    Private Sub PrintStatementsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintStatementsToolStripMenuItem.Click
        CType(sender, ToolStripMenuItem).BackColor = Color.Red
        If MsgBox("Print statements for all customers with AP balance", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            ' The test is nonzero rather than positive, so a customer with a credit balance of
            ' -25.00 is included along with one owing 25.00.
            SQ = "SELECT * FROM custmast where arbal <> 0 "
            'Open connection
            CMD.Connection = Module1.CONN
            CMD.CommandText = SQ
            DA.SelectCommand = CMD
            ' The shared connection is opened only if closed, and it is closed again right after
            ' the fill.
            If Module1.CONN.State = ConnectionState.Closed Then Module1.CONN.Open()
            ' Fill appends to an existing table, so without this clear a second run would add the
            ' same customers again and print their statements twice.
            If DS.Tables.Contains("custmast") Then DS.Tables("custmast").Clear()
            DA.Fill(DS, "custmast")
            Module1.CONN.Close()
            ' The statement builder gets the filled table plus both connections, and it is called
            ' only after the main connection has been closed.
            PrintStatement = New CustStatement(DS.Tables("custmast"), "AutoPost", Module1.CONN, Module1.RdrConn)
            PrintStatement.MakeStatement()

        End If
    End Sub

    Private Sub ACTSPAYABLEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ACTSPAYABLEToolStripMenuItem.Click
        ' Clicking a top-level menu only marks it red; its drop-down items do the work.
        CType(sender, ToolStripMenuItem).BackColor = Color.Red
    End Sub

    Private Sub NOTESPAYABLEToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NOTESPAYABLEToolStripMenuItem1.Click
        CType(sender, ToolStripMenuItem).BackColor = Color.Red
    End Sub

    ''' <summary>
    ''' Resets seven of the eight buttons and every top-level menu item to the form's default color;
    ''' btnBalCheck is not among them.
    ''' </summary>
    Sub ResetColorOnMainButtons()
        Dim CurMenuItem As ToolStripItem
        btnVendors.BackColor = SystemColors.GradientInactiveCaption
        btnRESERVED2.BackColor = SystemColors.GradientInactiveCaption
        btnReminders.BackColor = SystemColors.GradientInactiveCaption
        btnReports.BackColor = SystemColors.GradientInactiveCaption
        btnSales.BackColor = SystemColors.GradientInactiveCaption
        btnCustInfo.BackColor = SystemColors.GradientInactiveCaption
        btnCalandar.BackColor = SystemColors.GradientInactiveCaption
        For Each CurMenuItem In Me.MenuStrip1.Items
            CurMenuItem.BackColor = SystemColors.GradientInactiveCaption
        Next
    End Sub

    Private Sub PostVendorInvoicesToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PostVendorInvoicesToolStripMenuItem.Click
        CType(sender, ToolStripMenuItem).BackColor = Color.Red
        ' Each payables, notes and disbursements screen is opened the same way: owned by this
        ' form, placed at SecFrmBounds and shown modeless, so several can be open at once.
        Me.AddOwnedForm(frmPostPayables)
        frmPostPayables.DesktopBounds = SecFrmBounds
        frmPostPayables.Show()
    End Sub

    Private Sub PostInterestMakePaymentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PostInterestMakePaymentToolStripMenuItem.Click
        CType(sender, ToolStripMenuItem).BackColor = Color.Red
        Me.AddOwnedForm(frmNotesPayable)
        frmNotesPayable.DesktopBounds = SecFrmBounds
        frmNotesPayable.Show()
    End Sub

    Private Sub ViewCheckBookToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViewCheckBookToolStripMenuItem.Click
        CType(sender, ToolStripMenuItem).BackColor = Color.Red
        Me.AddOwnedForm(frmCheckBook)
        frmCheckBook.DesktopBounds = SecFrmBounds
        frmCheckBook.Show()
    End Sub

    Private Sub ScheduleForPaymentToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub DISBURSMENTSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DISBURSMENTSToolStripMenuItem.Click
        CType(sender, ToolStripMenuItem).BackColor = Color.Red
        Me.AddOwnedForm(frmDisbursments)
        frmDisbursments.DesktopBounds = SecFrmBounds
        frmDisbursments.Show()
    End Sub

    Private WithEvents vendmast As frmVendorMast

    Private Sub btnVendors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVendors.Click
        btnVendors.BackColor = Color.Red
        ' A fresh vendor form is made on each click, and the caller's name is passed as a string.
        vendmast = New frmVendorMast("frmAccountingMain")
        DisableBlueButton()
        vendmast.DesktopBounds = SecFrmBounds
        ' ShowDialog blocks here until the vendor form closes.
        vendmast.ShowDialog()
        frmAccountingMain_Activated(Me, e)
    End Sub

    Private Sub btnCustInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCustInfo.Click
    End Sub

    Private Sub btnRESERVED2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRESERVED2.Click
    End Sub

    Private Sub btnReports_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReports.Click

    End Sub

    Private Sub SchedulePayablesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchedulePayablesToolStripMenuItem.Click
        CType(sender, ToolStripMenuItem).BackColor = Color.Red
        Me.AddOwnedForm(frmSchedulePbls)
        frmSchedulePbls.DesktopBounds = SecFrmBounds
        frmSchedulePbls.Show()
    End Sub
    Private Sub DisableBlueButton()
        Dim ctl As Object

        For Each ctl In Me.Controls
            ' The test reads the form's own BackColor rather than the control's, and because And
            ' does not short-circuit, both sides are evaluated for every control; when the
            ' condition holds, the whole form is disabled, not just the one button.
            If TypeOf ctl Is Button And Me.BackColor <> Color.Red Then
                Me.Enabled = False
            End If
        Next
    End Sub
    Private Sub EnableAllButtons()
        Dim ctl As Object

        For Each ctl In Me.Controls
            ' Enabled is set through late binding on an Object variable, so this loop relies on
            ' Option Strict being off.
            ctl.Enabled = True
        Next
        Me.Enabled = True
    End Sub

    Private Sub shapeMain_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles shapeMain.Click

    End Sub

    Private Sub EmployeeInfoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmployeeInfoToolStripMenuItem.Click
        ' Unlike the other screens, the employee and set-up forms are shown without an owner,
        ' without SecFrmBounds and without the red marking.
        frmEmplMast.Show()
    End Sub

    Private Sub SETUPToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SETUPToolStripMenuItem.Click
        frmSetUp.Show()
    End Sub

End Class
