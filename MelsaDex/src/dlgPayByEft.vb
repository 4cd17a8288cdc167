Imports System.Data
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports Telerik.Reporting
Imports Telerik.ReportViewer.WinForms

''' <summary>
''' Callers construct it with a payment type, then call AllowPost with the chosen row; after a date
''' is picked, Continue raises PaidByOther and closes the form.
''' </summary>
Public Class dlgPayByEft


    Private BlinkLbl As Label
    ''' <summary>
    ''' The caller's row, kept so AllowPost can write PMTJOR into it.
    ''' </summary>
    Private BSrow As DataRowView
    Private TypeTrans As String
    ''' <summary>
    ''' Stays Nothing for EFT, or for CC until a card is chosen in cmbSelCard.
    ''' </summary>
    Private CCActNum As String

    Public Event PaidByOther(ByVal type As String, ByVal Actnum As String)
    Public Sub New(ByVal _TYPETRANS As String)
        InitializeComponent()
        TypeTrans = _TYPETRANS
        ' Only "CC" loads credit-card vendors into the card list; any other type hides the card
        ' picker.
        If TypeTrans = "CC" Then
            Dim Adp As New OleDbDataAdapter
            Dim Cmd As New OleDbCommand
            Dim Ds As New DataSet
            Cmd.Connection = CONN
            Dim Str As String = "select * from vendmast where vendtype = 'CREDIT CARD'"
            Cmd.CommandText = Str
            Adp.SelectCommand = Cmd
            CONN.Open()
            Adp.Fill(Ds, "creditcards")
            CONN.Close()
            ' ValueMember and DisplayMember are set before DataSource, so SelectedValue returns
            ' vendnum.
            cmbSelCard.ValueMember = "vendnum"
            cmbSelCard.DisplayMember = "vendname"
            cmbSelCard.DataSource = Ds.Tables("creditcards")
            CONN.Close()
        Else
            lblSelCard.Visible = False
            cmbSelCard.Visible = False
        End If
    End Sub

    Private Sub dlgPayByEft_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        lblPayBy.Focus()
        ' Label1 blinks every 500 ms until AllowPost stops the timer.
        BlinkLbl = Label1
        Timer1.Interval = 500
        Timer1.Enabled = True
    End Sub

    Public Sub AllowPost(ByVal _BsRow As DataRowView)
        BSrow = _BsRow
        ' The caller's row gets the NextNum journal number now, and Cancel does not undo it.
        BSrow("PMTJOR") = NextNum("JOURNAL", True)
        txtVendNum.Text = BSrow("vendnum")
        txtVendName.Text = BSrow("vendname")
        txtAmount.Text = BSrow("netchk")
        Timer1.Enabled = False
        Label1.Visible = False
        txtPmtDate.Enabled = True
        MV1.Enabled = True
        txtPmtDate.Text = "Select A Date"
        txtPmtDate.Focus()
    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        BlinkLbl.Visible = Not BlinkLbl.Visible
    End Sub

    Private Sub MV1_DateSelected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MV1.DateSelected
        txtPmtDate.Text = e.Start
        ' Continue is enabled for both types once a date is picked, so a CC payment can continue
        ' before any card is chosen.
        If TypeTrans = "EFT" Then btnContinue.Focus()
        If TypeTrans = "CC" Then
            cmbSelCard.Enabled = True
            cmbSelCard.Focus()
        End If

        btnContinue.Enabled = True
    End Sub

    Private Sub btnContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinue.Click
        ' For EFT, or when no card was chosen, Actnum is Nothing.
        RaiseEvent PaidByOther(TypeTrans, CCActNum)
        Me.Close()
    End Sub

    Private Sub btnCanc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCanc.Click
        ' Cancel raises no event; it only sets the disbursements form back to NORM mode.
        My.Forms.frmDisbursments.Mode = frmDisbursments.Modes.NORM
        Me.Close()
    End Sub

    Private Sub cmbSelCard_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSelCard.DropDownClosed
        CCActNum = cmbSelCard.SelectedValue
    End Sub

    Private Sub cmbSelCard_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbSelCard.KeyDown
        ' Enter moves focus to Continue, which fires LostFocus and captures the card.
        If e.KeyData = Keys.Enter Then btnContinue.Focus()
    End Sub

    Private Sub cmbSelCard_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbSelCard.LostFocus
        CCActNum = cmbSelCard.SelectedValue
    End Sub
End Class
