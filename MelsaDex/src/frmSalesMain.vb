Option Explicit On
Imports Microsoft.VisualBasic
Imports System.Data.OleDb

Public Class frmSalesMain

    ''' <summary>
    ''' Sizes applied to child forms when they open: half-size for the customer screen,
    ''' three-quarter for sales order screens; public so other code can set them before the buttons
    ''' are used.
    ''' </summary>
    Public HalfSecFrmBounds As Rectangle
    Public ThreeQtrSecFrmBounds As Rectangle

    Public StartUpMode As String
    Public ShowWinAgain As Boolean = False
    ''' <summary>
    ''' WithEvents lets SalesOrder_ResetForm and SalesOrder_UserEscape catch this form's events;
    ''' because the buttons assign a fresh frmSalesOrder to this field, the Handles hookups move to
    ''' each new instance and stop listening to the old one.
    ''' </summary>
    Private WithEvents SalesOrder As New frmSalesOrder
    Private WithEvents CustMast As frmCustMast
    Private WithEvents VendMast As frmVendorMast
    Private sv As String
    Private SQ As String
    ''' <summary>
    ''' One command object shared by the whole form; each use must set its Connection and
    ''' CommandText again, since a Using block leaves it pointing at a closed connection.
    ''' </summary>
    Private CMD As New OleDbCommand
    Private FSO As Microsoft.VisualBasic.FileIO.FileSystem

    Public Sub New()
        InitializeComponent()
        ' InitializeComponent must run first so every control exists before the form's Activated
        ' and Move events are wired by hand here rather than through Handles clauses.
        AddHandler Me.Activated, AddressOf frmSalesMain_Activated
        AddHandler Me.Move, AddressOf frmSalesMain_Move
    End Sub

    ''' <summary>
    ''' Coming back to the menu after a screen closes enables it again, puts its colours back and
    ''' measures the screens' bounds anew. A screen opened with ShowDialog calls it when it returns:
    ''' Mono raises no Activated for this form, disabled under a modal screen, once that closes.
    ''' </summary>
    Private Sub frmSalesMain_Activated(ByVal sender As Object, ByVal e As System.EventArgs)
        EnableAllButtons()
        ResetColorOnMainButtons()
        frmSalesMain_Move(sender, e)
    End Sub

    ''' <summary>
    ''' The full-size screens open over the menu's white main area (shapeMain); the three-quarter
    ''' sales order screen and the half-size customer screen keep their own size, centred over the menu.
    ''' </summary>
    Private Sub frmSalesMain_Move(ByVal sender As Object, ByVal e As System.EventArgs)
        SecFrmBounds = RectangleToScreen(New Rectangle(shapeMain.Location, shapeMain.Size))
        ThreeQtrSecFrmBounds = PlaceWindow(Me, SalesOrder)
        If CustMast Is Nothing Then CustMast = New frmCustMast("frmSalesMain")
        HalfSecFrmBounds = PlaceWindow(Me, CustMast)
    End Sub

    Private Sub frmSalesMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The database setup runs before anything else on the form, and test mode starts off on
        ' every load.
        Call DBSetUp()
        TestMode = False
        ' Builds the clear-out button's caption from the same list of tables that Button2_Click_1
        ' empties, plus the balance reset, so a table added to or dropped from that handler must
        ' be changed here too.
        sv = "Clean Out:" & vbCrLf
        sv = sv & "SalesJour" & vbCrLf
        sv = sv & "SalesOrd" & vbCrLf
        sv = sv & "COHJour" & vbCrLf
        sv = sv & "postsales" & vbCrLf
        sv = sv & "postdeposit" & vbCrLf
        sv = sv & "postroa" & vbCrLf
        sv = sv & "Set all AR Bal to 0" & vbCrLf
        Button2.Text = sv
        Dim ApToCheck As String = "UTPM"
        If IsProcessRunning(ApToCheck) = True Then
        End If

    End Sub

    ''' <summary>
    ''' GetProcessesByName matches the bare process name without ".exe" and returns an empty array
    ''' when nothing matches, so zero processes gives False and one or more gives True.
    ''' </summary>
    Public Function IsProcessRunning(ByVal processName As String) As Boolean
        Dim processes() As Process = Process.GetProcessesByName(processName)
        If processes.Length > 0 Then 'Is running
            Return True
        Else 'Is not running
            Return False
        End If
    End Function

    ''' <summary>
    ''' Empties the six sales and posting tables and sets every customer's arbal to 0, using
    ''' Access-style "delete * from" SQL over OleDb. The statements run one after another with no
    ''' transaction, so an error partway leaves the tables already cleared empty and the rest
    ''' untouched, and the exception is not caught here.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The Using block closes and disposes the connection on leaving, even when a statement
        ' throws.
        Using CN As OleDbConnection = GetConnection()
            CN.Open()
            CMD.Connection = CN
            SQ = "delete * from salesjour"
            CMD.CommandText = SQ
            CMD.ExecuteNonQuery()
            CMD.ExecuteNonQuery()
            SQ = "delete * from salesord"
            CMD.CommandText = SQ
            CMD.ExecuteNonQuery()
            CMD.ExecuteNonQuery()
            SQ = "delete * from cohjour"
            CMD.CommandText = SQ
            CMD.ExecuteNonQuery()
            CMD.ExecuteNonQuery()
            SQ = "delete * from postsales"
            CMD.CommandText = SQ
            CMD.ExecuteNonQuery()
            CMD.ExecuteNonQuery()
            SQ = "delete * from postdeposit"
            CMD.CommandText = SQ
            CMD.ExecuteNonQuery()
            CMD.ExecuteNonQuery()
            SQ = "delete * from postroa"
            CMD.CommandText = SQ
            CMD.ExecuteNonQuery()
            CMD.ExecuteNonQuery()
            SQ = "update custmast set arbal = 0"
            CMD.CommandText = SQ
            CMD.ExecuteNonQuery()
            CMD.ExecuteNonQuery()
        End Using
        MsgBox("Done")
    End Sub


    Private Sub btnInvoices_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnInvoices.Click
        ' Red marks a screen as opened from this menu; ResetColorOnMainButtons puts the colour
        ' back.
        btnInvoices.BackColor = Color.Red
        DisableBlueButton()
        SalesOrder = New frmSalesOrder
        SalesOrder.DesktopBounds = ThreeQtrSecFrmBounds
        SalesOrder.StartUpMode = "BILLED"
        SalesOrder.Show(Me)
    End Sub

    Private Sub btnPartsReceipts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPartsReceipts.Click
        btnPartsReceipts.BackColor = Color.Red
        frmPartReceipts.DesktopBounds = SecFrmBounds
        frmPartReceipts.Show()
    End Sub

    ''' <summary>
    ''' Opens a brand-new order form modally, so this handler does not return until that form
    ''' closes, and then runs the menu's Activated steps.
    ''' </summary>
    Private Sub btnNewSo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewSo.Click
        btnNewSo.BackColor = Color.Red
        SalesOrder = New frmSalesOrder
        SalesOrder.DesktopBounds = ThreeQtrSecFrmBounds
        DisableBlueButton()
        SalesOrder.StartUpMode = "NEW"
        SalesOrder.ShowDialog()
        frmSalesMain_Activated(Me, e)

    End Sub

    ''' <summary>
    ''' A fresh frmSalesOrder is made each time, and Show(Me) makes this menu its owner so it stays
    ''' in front of the menu and minimises with it; the menu is disabled until the screen closes.
    ''' </summary>
    Public Sub btnEstimates_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEstimates.Click
        btnEstimates.BackColor = Color.Red
        SalesOrder = New frmSalesOrder
        SalesOrder.DesktopBounds = ThreeQtrSecFrmBounds
        DisableBlueButton()
        SalesOrder.StartUpMode = "ESTIMATES"
        SalesOrder.Show(Me)
    End Sub

    Private Sub btnSalesOrders_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSalesOrders.Click
        btnSalesOrders.BackColor = Color.Red
        SalesOrder = New frmSalesOrder
        SalesOrder.DesktopBounds = ThreeQtrSecFrmBounds
        SalesOrder.StartUpMode = "SALESORDERS"
        SalesOrder.Show(Me)
    End Sub

    ''' <summary>
    ''' The caller's form name is passed into the customer screen's constructor, and ShowDialog
    ''' blocks here until that screen closes.
    ''' </summary>
    Private Sub btnCustInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCustInfo.Click
        btnCustInfo.BackColor = Color.Red
        DisableBlueButton()
        CustMast = New frmCustMast("frmSalesMain")
        CustMast.DesktopBounds = HalfSecFrmBounds
        CustMast.ShowDialog()
        frmSalesMain_Activated(Me, e)
    End Sub

    Private Sub btnVendors_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVendors.Click
        btnVendors.BackColor = Color.Red
        VendMast = New frmVendorMast("frmSalesMain")
        DisableBlueButton()
        VendMast.DesktopBounds = SecFrmBounds
        VendMast.ShowDialog()
        frmSalesMain_Activated(Me, e)
    End Sub


    ''' <summary>
    ''' frmItemsMenu is the project's default instance, so repeated clicks reuse the same form
    ''' object rather than creating one each time.
    ''' </summary>
    Private Sub btnItemsMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnItemsMenu.Click
        btnItemsMenu.BackColor = Color.Red
        Me.AddOwnedForm(frmItemsMenu)
        frmItemsMenu.DesktopBounds = GlobVariables.SecFrmBounds
        DisableBlueButton()
        frmItemsMenu.ShowDialog()
        frmSalesMain_Activated(Me, e)

    End Sub


    Private Sub SQLWINDOWToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SQLWINDOWToolStripMenuItem.Click
        ' The clicked menu item is turned red through the sender, so this handler relies on being
        ' raised only by a ToolStripMenuItem.
        CType(sender, ToolStripMenuItem).BackColor = Color.Red
        SQL.DesktopBounds = SecFrmBounds
        SQL.Show()
    End Sub

    Private Sub ToolStripMenuItem1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem1.Click
        CType(sender, ToolStripMenuItem).BackColor = Color.Red
        frmPartReturns.DesktopBounds = SecFrmBounds
        frmPartReturns.Show()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CType(sender, ToolStripMenuItem).BackColor = Color.Red
        aSetUp.DesktopBounds = SecFrmBounds
        aSetUp.Show()
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ' Unlike the other menu handlers, this one leaves the ACCOUNTING item's colour unchanged.
        frmAccountingMain.Show()
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        CType(sender, ToolStripMenuItem).BackColor = Color.Red
        TimeClock.DesktopBounds = SecFrmBounds
        TimeClock.Show()
    End Sub

    Private Sub MULTIMAILToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MULTIMAILToolStripMenuItem.Click
        CType(sender, ToolStripMenuItem).BackColor = Color.Red
        Me.AddOwnedForm(MultiMail)
        MultiMail.DesktopBounds = SecFrmBounds
        MultiMail.Show()
    End Sub

    Private Sub ACCTSRECEIVABLE_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ACCTSRECEIVABLE.Click
        CType(sender, ToolStripMenuItem).BackColor = Color.Red
        Me.AddOwnedForm(frmAcctsReceivable)
        frmAcctsReceivable.DesktopBounds = SecFrmBounds
        frmAcctsReceivable.Show()
    End Sub


    ''' <summary>
    ''' Restores the designer back colour on the eight main buttons and on every top-level menu
    ''' item; the loop walks MenuStrip1.Items only, so drop-down entries such as SQL WINDOW keep
    ''' whatever colour their click set.
    ''' </summary>
    Public Sub ResetColorOnMainButtons()
        btnNewSo.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        btnEstimates.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        btnInvoices.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        btnSalesOrders.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        btnVendors.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        btnCustInfo.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        btnItemsMenu.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        btnPartsReceipts.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        For Each mnuItem As ToolStripItem In MenuStrip1.Items
            mnuItem.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Next
    End Sub

    Private Sub DisableBlueButton()
        For Each lCtrl As Object In Me.Controls
            If (TypeOf lCtrl Is Button) And (Me.BackColor <> Color.Red) Then
                Me.Enabled = False
            End If
        Next
    End Sub

    Private Sub EnableAllButtons()
        For Each lCtrl As Object In Me.Controls
            lCtrl.Enabled = True
        Next
        Me.Enabled = True
    End Sub

    Private Sub TEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TEToolStripMenuItem.Click


    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmBindings.Show()
    End Sub

    Private Sub frmSalesMain_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Dim Pause As Integer = 10
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Form3.Show()
    End Sub

    ''' <summary>
    ''' Raised by the sales order form to restart itself. All owned forms are released and the form
    ''' that raised it, frm, closes; then the mode picks the next step: "ESTIMATES" and
    ''' "SALESORDERS" rerun their button handlers to open a fresh order form, and any other mode,
    ''' such as "NEW" or "BILLED", leaves the user on this menu.
    ''' </summary>
    Public Sub SalesOrder_ResetForm(ByVal frm As System.Windows.Forms.Form, ByVal Start_UpMode As String) Handles SalesOrder.ResetForm


        Dim ctrl As Form
        For Each ctrl In OwnedForms
            RemoveOwnedForm(ctrl)
        Next
        ' Mono ignores Close on a form that a modal dialog has disabled (the payment dialog is still
        ' open while a COD Bill Out posts); .NET closes it.
        frm.Enabled = True
        frm.Close()

        Select Case Start_UpMode
            Case "ESTIMATES"
                btnEstimates_Click(Me, Nothing)
            Case "SALESORDERS"
                btnSalesOrders_Click(Me, Nothing)
        End Select

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        frmBindings.Show()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Call StartUTPM()

    End Sub

    Private Sub VENDORSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Walks a one-row table through DataRowState. Rows.Add leaves the row Added, and writing the
    ''' same value again keeps it Added, so the checks give Deleted none, Added 1, Modified none.
    ''' AcceptChanges makes the row Unchanged, and the new value then makes it Modified, giving a
    ''' count of 1.
    ''' </summary>
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            Dim AddCount As Integer
            Dim DeleteCount As Integer
            Dim ModifyCount As Integer
            Dim ds As New DataSet
            Dim dt As New DataTable
            dt.Columns.Add("C1")
            ds.Tables.Add(dt)
            Dim dr As DataRow = ds.Tables(0).NewRow()
            dr.Item(0) = "Something"
            ds.Tables(0).Rows.Add(dr)
            ds.Tables(0).Rows(0).Item(0) = "Something"

            ' HasChanges is checked first because GetChanges returns Nothing when no row is in
            ' that state, and reading Rows on Nothing would throw.
            If ds.HasChanges(DataRowState.Deleted) = True Then
                If ds.Tables(0).GetChanges(DataRowState.Deleted).Rows.Count > 0 Then
                    DeleteCount = ds.Tables(0).GetChanges(DataRowState.Deleted).Rows.Count
                Else
                    DeleteCount = 0
                End If
            End If
            If ds.HasChanges(DataRowState.Added) = True Then
                If ds.Tables(0).GetChanges(DataRowState.Added).Rows.Count > 0 Then
                    AddCount = ds.Tables(0).GetChanges(DataRowState.Added).Rows.Count
                Else
                    AddCount = 0
                End If
            End If
            If ds.HasChanges(DataRowState.Modified) = True Then
                If ds.Tables(0).GetChanges(DataRowState.Modified).Rows.Count > 0 Then
                    ModifyCount = ds.Tables(0).GetChanges(DataRowState.Modified).Rows.Count
                Else
                    ModifyCount = 0
                End If
            End If

            dt.AcceptChanges()
            ds.Tables(0).Rows(0).Item(0) = "SomethingElse"

            If ds.HasChanges(DataRowState.Modified) = True Then
                If ds.Tables(0).GetChanges(DataRowState.Modified).Rows.Count > 0 Then
                    ModifyCount = ds.Tables(0).GetChanges(DataRowState.Modified).Rows.Count
                Else
                    ModifyCount = 0
                End If
            End If


        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' The menu is disabled while its order screen is open, and not every way out of the screen
    ''' enables it again before closing (NO ESTIMATES, Escape, a ResetForm that opens no screen), so
    ''' no Activated follows; the Activated steps run when the screen closes.
    ''' </summary>
    Private Sub SalesOrder_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles SalesOrder.FormClosed
        frmSalesMain_Activated(Me, e)
    End Sub

    ''' <summary>
    ''' When the user backs out of a sales order form, every owned form is released so none stays
    ''' tied to this menu; nothing is reopened, unlike ResetForm.
    ''' </summary>
    Private Sub SalesOrder_UserEscape() Handles SalesOrder.UserEscape
        Dim ctrl As Form
        For Each ctrl In OwnedForms
            RemoveOwnedForm(ctrl)
        Next
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        frmMakeConfig.Show()
    End Sub

    Private Sub btnUnivTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUnivTest.Click

        ' Asks NextNum for the next "JOURNAL" number and shows the returned string as it stands.
        Dim w As String = NextNum("JOURNAL", True)
        MsgBox(w)
    End Sub
End Class
