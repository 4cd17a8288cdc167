Imports System.Data
Imports System.Data.OleDb
Imports MelsaDex.Module1
Imports MyGridLibrary
Imports System.Data.SqlClient
Imports clsAllReports
''' <summary>
''' Lets the user pick a customer, review that customer's sales journal items, apply a payment plus
''' a third-party discount to them, and then post the receipt or print a statement. The find
''' dialog's UserAction loads the custmast row into the shared DataSet DS and binds it to the
''' customer fields. GetHistory then rebuilds the CUSTSTATEMENT scratch table from SALESJOUR and
''' shows it in dgAR through BSar. Entering funds runs AutoApply, or the user switches to manual
''' mode and applies the money by clicking row headers. btnPost_Click writes every selected row back
''' to the database. Remainder, SalesAllowance, Mode and CustNum are shared across these handlers,
''' and grid row i is always treated as DataTable row i, so the grid must never be sorted or
''' filtered.
''' </summary>
Public Class frmAcctsReceivable
    Inherits System.Windows.Forms.Form
    Dim CMD As New OleDbCommand
    Dim RDRCMD As New SqlClient.SqlCommand
    ''' <summary>
    ''' The methods that fill data declare their own local DA, which hides this field inside those
    ''' methods.
    ''' </summary>
    Private WithEvents DA As New OleDbDataAdapter
    ''' <summary>
    ''' Holds the "custmast" table, whose first row is the selected customer, and the
    ''' "custstatement" table that the grid shows and that posting reads.
    ''' </summary>
    Dim DS As New DataSet
    Dim SQ As String
    Private WithEvents CmdBldr As New OleDbCommandBuilder
    Dim CustNum As String
    Dim billname As String
    ''' <summary>
    ''' Takes the values "AutoPost", "Hist" or "Manual". GetHistory uses it to choose its SALESJOUR
    ''' query, and btnPrint_Click refuses to print in "Manual".
    ''' </summary>
    Dim Mode As String = "AutoPost"
    Private WithEvents FindCust As New dlgFindCust
    ''' <summary>
    ''' Created again on every GetHistory run over the custstatement table, so its positions line up
    ''' with the grid rows and the table rows.
    ''' </summary>
    Public WithEvents BSar As BindingSource
    Dim Transdate As DateTime
    ''' <summary>
    ''' The amount still to be applied. AutoApply and btnManual_Click set it, and each row-header
    ''' click in manual mode uses up part of it.
    ''' </summary>
    Dim Remainder As Decimal
    ''' <summary>
    ''' Set only when the allowance field is entered, so it stays 0 if that field is skipped. It is
    ''' added to the funds in AutoApply, in manual mode and at posting.
    ''' </summary>
    Dim SalesAllowance As Decimal = 0
    Dim FundsRecv As Decimal
    Dim PostAmt As Decimal
    Dim ApplyAmt As Decimal
    Dim Adjustment As Decimal
    Dim HasCredit As Boolean = False
    Private WithEvents PrintStatement As clsAllReports.CustStatement

    ''' <summary>
    ''' Opens the customer finder as a modeless owned form placed over the customer panel. The
    ''' finder's UserAction event drives the rest of the workflow.
    ''' </summary>
    Private Sub frmAcctsReceivable_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        FindCust = New dlgFindCust
        Me.AddOwnedForm(FindCust)
        FindCust.Left = Me.Left + pnlCust.Left + 15
        FindCust.Top = Me.Top + 81
        FindCust.Width = 500
        FindCust.Height = 230

        FindCust.Show()
        FindCust.txtCustSearch.Focus()
    End Sub
    ''' <summary>
    ''' er carries the chosen customer number. The selected flag is not read here.
    ''' </summary>
    Private Sub FindCust_UserAction(ByVal er As String, ByVal selected As Boolean) Handles FindCust.UserAction

        If Not FindCust Is Nothing Then
            FindCust.Close()
            Me.RemoveOwnedForm(FindCust)

        End If
        CustNum = er
        Using CN As OleDbConnection = GetConnection()
            CN.Open()
            ' A parameterised lookup. The OLE DB "?" placeholders are bound in the order they are
            ' added.
            SQ = "Select * FROM custmast where custnum = ?"
            Using DA As OleDbDataAdapter = GetDataAdapter(SQ, CN)
                DA.SelectCommand.Parameters.AddWithValue("?", CustNum)
                DA.Fill(DS, "custmast")
            End Using
        End Using
        ' Reads Rows(0) without checking that a row came back, so an unknown number throws here.
        ' billname is stored for the sourcename column that btnPost_Click writes.
        billname = DS.Tables("custmast").Rows(0)("billname")
        BindCustmast()
        Me.RemoveOwnedForm(FindCust)
        lblWait.Visible = True
        pnlMain.Visible = True
        Me.SmartDate1.Focus()
        ' Runs last, after the bindings are in place and the entry panel is visible.
        GetHistory()

    End Sub
    ''' <summary>
    ''' Copies the customer's SALESJOUR rows into the CUSTSTATEMENT database table, loads that table
    ''' back into DS, and works out a running balance for each row from the stored AR balance.
    ''' </summary>
    Sub GetHistory()
        ' Gets past amounts billed to customer based upon AR mode selection
        dgAR.Visible = False
        Me.Refresh()
        Dim CustomerName As String
        Dim ApplyInfull As Boolean
        Dim Bal As Decimal
        Dim Credit As Decimal
        Dim Debit As Decimal

        ' Drops the table left by an earlier call, so the Fill below creates a new one instead of
        ' adding to old rows.
        If DS.Tables.Contains("CUSTSTATEMENT") Then
            DS.Tables.Remove("CUSTSTATEMENT")
        End If

        If DS.Tables("CUSTSTATEMENT") IsNot Nothing Then
            DS.Tables.Remove("CUSTSTATEMENT")
        End If
        Using CNDEL As OleDbConnection = GetConnection()
            CNDEL.Open()
            ' Deletes every row in CUSTSTATEMENT, not only this customer's rows. The table acts as
            ' a scratch copy that is rebuilt on each call.
            SQ = "delete from CUSTSTATEMENT"
            Using CMD As OleDbCommand = GetCommand(SQ, CNDEL)
                CMD.CommandText = SQ
                CMD.ExecuteNonQuery()
            End Using
        End Using
        If BSar IsNot Nothing Then
            BSar.DataSource = Nothing
        End If
        dgAR.DataSource = Nothing
        For Each row As DataGridViewRow In dgAR.Rows
            dgAR.Rows.Remove(row)
        Next row
        ' The stored custmast.arbal becomes the balance of the newest row. The loop further down
        ' walks backwards from it.
        Bal = (DS.Tables("custmast").Rows(0)("arbal"))
        CustomerName = (DS.Tables("custmast").Rows(0)("billname"))
        CustNum = DS.Tables("custmast").Rows(0)("custnum")

        ' A zero balance only shows a message. Loading continues, so history can still appear.
        If Bal = 0 Then
            pnlMain.Visible = True
            lblUnable.Text = "No unpaid items."
            lblUnable.Visible = True
        End If
        dgAR.DataSource = Nothing
        ' AutoPost loads only items with paidinfull false. "Hist" and "Manual" load every row for
        ' the customer.
        If Mode = "AutoPost" Then
            SQ = "select * from SALESJOUR where [CustNum] = ? and paidinfull = false"
        Else
            SQ = "select * from SALESJOUR where [CustNum] = ?"
        End If


        Using CN01 As OleDbConnection = GetConnection
            CN01.Open()
            Using Cmd As OleDb.OleDbCommand = GetCommand(SQ, CN01)
                Cmd.Parameters.AddWithValue("?", CustNum)
                ' Each journal row is copied with unpaid written as Debit - Credit, the credit being
                ' what payments have applied to it, so a 150.00 invoice paid 60.00 shows 90.00 unpaid.
                Using Rdr As OleDb.OleDbDataReader = Cmd.ExecuteReader
                    While Rdr.Read
                        With Rdr
                            If !totalinv > 0 Then
                                Debit = !totalinv
                            Else : Debit = 0
                            End If
                            Credit = !credit
                            Dim SQ2 As String = "insert into CUSTSTATEMENT (transtype,transnum,CustNum,TRANSDATE,DEBIT,CREDIT,unpaid,paidinfull) values (?,?,?,?,?,?,?,?)"
                            Using CMD2 As New OleDb.OleDbCommand(SQ2, CN01)
                                CMD2.Parameters.AddWithValue("?", !transtype)
                                CMD2.Parameters.AddWithValue("?", !transnum)
                                CMD2.Parameters.AddWithValue("?", !custnum)
                                CMD2.Parameters.AddWithValue("?", !transdate)
                                CMD2.Parameters.AddWithValue("?", Debit)
                                CMD2.Parameters.AddWithValue("?", Credit)
                                CMD2.Parameters.AddWithValue("?", Debit - Credit)
                                CMD2.Parameters.AddWithValue("?", !paidinfull)
                                CMD2.ExecuteNonQuery()
                            End Using
                        End With
                    End While
                End Using
            End Using
        End Using
        Using CN As OleDbConnection = GetConnection()
            CN.Open()
            ' This order sets the grid row order, which the greedy pass in AutoApply follows, so
            ' earlier-dated items are paid first.
            SQ = "select * from CUSTSTATEMENT order by TRANSDATE, TblRef DESC,JorNum"
            Using DA As OleDbDataAdapter = GetDataAdapter(SQ, CN)
                DA.Fill(DS, "custstatement")
            End Using
        End Using
        ' With no rows the method shows the empty grid and leaves before the balance walk. BSar is
        ' rebuilt first, over the empty table, so AutoApply then finds no row to pay.
        BSar = New BindingSource
        BSar.DataSource = DS.Tables("custstatement")
        If DS.Tables("custstatement").Rows.Count = 0 Then
            ApplyInfull = False
            dgAR.Visible = True
            Me.Refresh()
            Exit Sub

        Else
            ApplyInfull = True
        End If

        ' Works backwards from the newest row. Each earlier row gets the balance minus the debit
        ' plus the credit of the row after it. Example: arbal 300 and a last row with debit 100
        ' give that last row 300 and the row before it 200.
        BSar.MoveLast()

        Dim bb As Object
        bb = BSar.Current
        bb("balance") = Bal
        While BSar.Position >= 0
            Bal = Bal - BSar.Current("Debit") + BSar.Current("Credit")
            If BSar.Position = 0 Then
                Exit While
            End If

            BSar.MovePrevious()
            BSar.Current("balance") = Bal

        End While
        ' Leaves the newest row current after the backward walk.
        BSar.MoveLast()

        ' Turning off automatic columns makes only the designer columns appear, each matched to a
        ' table column through DataPropertyName.
        dgAR.AutoGenerateColumns = False
        dgAR.DataSource = BSar
        dgAR.ClearSelection()
        dgAR.Visible = True
        pnlMain.Visible = True
        btnPost.Enabled = False
        Me.SmartDate1.Focus()
    End Sub

    ''' <summary>
    ''' Part of the keyboard chain: date, then payment type, then the check number (for CHECK only),
    ''' then the allowance, then the funds, which runs AutoApply. An invalid date keeps the focus on
    ''' the date control.
    ''' </summary>
    Private Sub SmartDate1_ReturnDate(ByVal DateOut As Date, ByVal ValidDate As Boolean, ByVal Future As Boolean, ByVal BackDate As Boolean) Handles SmartDate1.ReturnDate
        If ValidDate Then
            SmartDate1.Text = DateOut
            Transdate = DateOut
            cmbPmtType.Focus()

            Exit Sub
        End If
        MsgBox("Invalid Date")
        SmartDate1.Focus()
    End Sub
    ''' <summary>
    ''' Opening the list as soon as it gets focus lets the keyboard flow go straight into choosing a
    ''' type.
    ''' </summary>
    Private Sub cmbPmtType_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPmtType.GotFocus
        '-- Mono: a click on the open list's text focuses its text box, which closes the list, and the focus comes back here before Mono has put that list away
        If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso GetType(ComboBox).GetField("listbox_ctrl", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(cmbPmtType) IsNot Nothing Then Exit Sub
        cmbPmtType.DroppedDown = True
    End Sub

    ''' <summary>
    ''' Only "CHECK" sends focus to the check number. Every other type goes straight to the
    ''' allowance.
    ''' </summary>
    Private Sub cmbPmtType_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPmtType.DropDownClosed
        cmbPmtType.Text = cmbPmtType.SelectedItem
        If cmbPmtType.Text = "CHECK" Then
            txtChkNum.Focus()
        Else : txtAllowance.Focus()
        End If
    End Sub

    ''' <summary>
    ''' A blank entry counts as 0, and any non-numeric text makes CDec throw. The field is then
    ''' shown again as currency text, for example 12.5 shows as 12.50 in the current culture's
    ''' currency format.
    ''' </summary>
    Private Sub txtAllowance_UsrEntry(ByVal Ctrl As Object, ByVal er As String) Handles txtAllowance.UsrEntry
        If txtAllowance.Text = "" Then
            txtAllowance.Text = 0
        End If
        SalesAllowance = CDec(txtAllowance.Text)
        txtAllowance.Text = FormatCurrency(SalesAllowance)
        txtFundsRecv.Focus()
    End Sub

    Private Sub txtChkNum_UsrEntry(ByVal Ctrl As Object, ByVal er As String) Handles txtChkNum.UsrEntry
        txtChkNum.Text = er
        txtAllowance.Focus()
    End Sub

    ''' <summary>
    ''' Entering the funds is the step that starts automatic application.
    ''' </summary>
    Private Sub txtFundsRecv_UsrEntry(ByVal Ctrl As Object, ByVal er As String) Handles txtFundsRecv.UsrEntry
        AutoApply()
    End Sub


    ''' <summary>
    ''' Handles only rbHist. Both radio buttons sit in Panel1, so checking either one raises this
    ''' event and the mode switch works both ways. AutoPost reloads the unpaid rows and then
    ''' reapplies the funds. History mode only reloads.
    ''' </summary>
    Private Sub rbHist_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbHist.CheckedChanged
        lblUnable.Visible = False
        For Each row As DataGridViewRow In dgAR.SelectedRows
            row.Selected = False
            row.Cells("applied").Value = DBNull.Value

        Next


        If rbPost.Checked = True Then
            Mode = "AutoPost"
            GetHistory()
            AutoApply()
        End If
        If rbHist.Checked = True Then
            Mode = "Hist"
            GetHistory()
        End If

        btnManual.BackColor = SystemColors.GradientInactiveCaption
    End Sub

    ''' <summary>
    ''' The statement report gets the loaded custmast table and the current Mode.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        If Mode = "Manual" Then
            MsgBox("Cannot print while in Apply Manually mode.")
            Exit Sub
        End If
        PrintStatement = New clsAllReports.CustStatement(DS.Tables("custmast"), Mode, CONN, RdrConn)
        PrintStatement.MakeStatement()
    End Sub

    ''' <summary>
    ''' Nothing is written to the journals before btnPost_Click, so closing here drops the
    ''' applications made in memory.
    ''' </summary>
    Private Sub btnDelRec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelRec.Click
        Me.Close()

    End Sub
    ''' <summary>
    ''' First looks for one item whose unpaid amount equals the funds plus the allowance. Then it
    ''' pays rows greedily in table order, each fully or not at all. Example: 100 received with
    ''' unpaid rows 40, 70 and 60. The 40 is paid, leaving 60; the 70 does not fit; the 60 fits,
    ''' leaving 0, so Post is enabled and rows 1 and 3 are selected.
    ''' </summary>
    Private Sub AutoApply()
        ' Blank funds, as when post mode is chosen again before any are entered, leave nothing to
        ' apply; CDec throws on non-numeric funds. A total of zero means there is nothing to apply.
        If txtFundsRecv.Text = "" Then Exit Sub
        ApplyAmt = CDec(txtFundsRecv.Text) + SalesAllowance
        If ApplyAmt = 0 Then Exit Sub


        Dim DRI As Integer
        Dim row As DataGridViewRow
        ' Clears every applied amount and selection so that an earlier run leaves no trace. A row
        ' that run paid in full gets its applied amount back in unpaid and is no longer paid in
        ' full, and Remainder starts again at 0.
        For Each row In dgAR.Rows
            With DS.Tables("custstatement").Rows(row.Index)
                If row.Selected AndAlso .Item("paidinfull") = True Then
                    .Item("unpaid") = .Item("unpaid") + .Item("appliedamt")
                    .Item("paidinfull") = False
                End If
            End With
            row.Selected = False
            row.Cells("APPLIED").Value = 0
        Next
        Remainder = 0
        dgAR.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        dgAR.MultiSelect = False
        BSar.MoveFirst()
        ' Find returns the position of the first row whose unpaid equals the amount, or -1 if none
        ' does. That position is then used as both a grid row index and a table row index.
        DRI = BSar.Find("unpaid", ApplyAmt)
        If DRI > -1 Then
            dgAR.Rows(DRI).Selected = True
            With DS.Tables("custstatement").Rows(DRI)
                .Item("appliedamt") = .Item("unpaid")
                .Item("unpaid") = 0
                .Item("paidinfull") = True
            End With

            ' Remainder was cleared above, so an exact match exits here without the greedy pass
            ' below.
            If Remainder = 0 Then
                lblUnable.Text = "YOU MAY NOW POST THE TRANSACTION"
                lblUnable.Visible = True
                lblRemainder.Text = Format(Remainder, "c2")
                btnPost.Enabled = True
                btnManual.Enabled = False
                Exit Sub
            Else
                btnPost.Enabled = False
            End If
        End If
        dgAR.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        dgAR.MultiSelect = True

        ' Recomputed from the text box. String plus Decimal is converted implicitly, so the text
        ' must be numeric.
        ApplyAmt = txtFundsRecv.Text + SalesAllowance
        Dim DT As DataTable = DS.Tables("custstatement")
        Dim D, DROW As DataRow
        Dim i As Integer
        For i = 0 To DT.Rows.Count - 1
            D = DT.Rows(i)
            ' A row that does not fit is skipped, and later smaller rows can still be paid.
            ' Selecting a row is what marks it for btnPost_Click.
            If D("unpaid") <= ApplyAmt Then
                dgAR.Rows(i).Selected = True
                D("appliedamt") = D("unpaid")
                D("unpaid") = 0
                D("paidinfull") = True
                ApplyAmt = ApplyAmt - D("appliedamt")

            End If
        Next
        Remainder = ApplyAmt
        If Remainder = 0 Then
            btnPost.Enabled = True
            lblRemainder.Visible = True
            lblRemainder.Text = Format(0, "currency")
            lblUnable.Text = "YOU MAY NOW POST THE TRANSACTION"
            lblUnable.Visible = True
        Else
            lblUnable.Text = "UNABLE TO AUTO POST, CLICK ON APPLY MANUALLY"
            btnManual.Enabled = True
            ' When application fails, the shown remainder is the funds entered without the
            ' allowance. Example: 50 received against rows 40 and 70 leaves 10, then every
            ' application is undone and 50 is shown.
            Remainder = txtFundsRecv.Text
            lblRemainder.Text = Format(Remainder, "c2")
            lblUnable.Visible = True
            ' Undoes the greedy pass. Each applied amount is added back into unpaid through the
            ' grid cells, so the first row, which BSar.MoveFirst selected without paying it, keeps
            ' its unpaid. paidinfull is then cleared on every row, not only the selected ones.
            For Each row In dgAR.SelectedRows
                ' REVERSE  
                row.Selected = False
                row.Cells("UNPAID").Value = row.Cells("UNPAID").Value + row.Cells("Applied").Value
                row.Cells("APPLIED").Value = 0
            Next
            For Each DROW In DS.Tables("custstatement").Rows
                DROW("paidinfull") = False
            Next
        End If


        lblRemainder.Text = Format(Remainder, "c2")


        If Remainder = 0 Then
            btnPost.Enabled = True
            btnPost.BackColor = Color.Red
            btnManual.Enabled = False
            btnManual.BackColor = SystemColors.GradientInactiveCaption
        Else : btnPost.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Switches to manual mode. Row headers appear, the grid is enabled, and Remainder is set to
    ''' the whole amount to apply. Each header click in dgAR_RowHeaderMouseClick then uses up part
    ''' of it.
    ''' </summary>
    Private Sub btnManual_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnManual.Click
        dgAR.RowHeadersVisible = True
        lblUnable.Visible = False
        Remainder = FundsRecv + SalesAllowance
        For Each row As DataGridViewRow In dgAR.SelectedRows
            row.Selected = False
            row.Cells("applied").Value = DBNull.Value

        Next

        dgAR.Enabled = True
        Mode = "Manual"
        btnManual.BackColor = Color.Red

        lblUnable.Text = "Click on RECORD BUTTONS to apply payment to invoice(s), RUNNING BAL MAY BE INCORRECT."
        lblUnable.Visible = True
        ' This value, taken from the text box plus the allowance, is the one the row clicks use.
        ' It replaces the assignment made a few lines above.
        Remainder = txtFundsRecv.Text + SalesAllowance
        Dim r As Integer
        ' Looks up the table row by grid index, which relies on the two staying aligned.
        For Each row As DataGridViewRow In dgAR.Rows
            r = row.Index
            With DS.Tables("custstatement").Rows(r)
                If .Item("transtype") = "CREDIT" Then
                    HasCredit = True
                End If
            End With
        Next
        If HasCredit = True Then
            MsgBox("Contains credits.  You do not have to use them, but if you do click on them first!")
        End If

    End Sub

    ''' <summary>
    ''' Applies Remainder to the clicked row. A CREDIT row clicked while money remains takes all of
    ''' it as a new credit. A CREDIT row clicked with nothing left adds its credit to Remainder. An
    ''' invoice is paid exactly, paid in full with the rest carried on, or paid in part to use up
    ''' Remainder. Example: Remainder 100 and unpaid 40 give applied 40, credit increased by 40, and
    ''' 60 left.
    ''' </summary>
    Private Sub dgAR_RowHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgAR.RowHeaderMouseClick
        Dim RI As Integer = e.RowIndex

        If dgAR.Rows(RI).Cells("transtype").Value = "CREDIT" And Remainder <> 0 Then
            ' The whole remainder becomes this row's credit, with paidinfull False, so posting
            ' inserts it as a new SALESJOUR credit, and Remainder is 0, so a later click applies
            ' none of that money again.
            DS.Tables("custstatement").Rows(RI).Item("appliedamt") = Remainder
            DS.Tables("custstatement").Rows(RI).Item("paidinfull") = False
            DS.Tables("custstatement").Rows(RI).Item("credit") = Remainder
            DS.Tables("custstatement").Rows(RI).Item("applied") = False
            dgAR.Refresh()
            lblUnable.Text = "YOU MAY NOW POST THE TRANSACTION  -  RUNNING BALANCE WILL BE WRONG UNTILL POSTING"
            lblUnable.Visible = True
            btnManual.Enabled = False
            btnManual.BackColor = SystemColors.GradientInactiveCaption
            btnPost.Enabled = True
            btnPost.BackColor = Color.Red
            Remainder = 0
            lblRemainder.Text = Format(0, "c2")
            Exit Sub
        Else : With DS.Tables("custstatement").Rows(RI)
                If .Item("transtype") = "CREDIT" Then
                    ' Applied is the credit negated, as the greedy pass in AutoApply applies a
                    ' credit's negative unpaid, so posting leaves the used credit at 0. The row is
                    ' selected so that posting marks it used.
                    Remainder = Remainder + .Item("credit")
                    .Item("Appliedamt") = -.Item("credit")
                    .Item("unpaid") = .Item("credit") + .Item("appliedamt")
                    .Item("paidinfull") = True
                    lblRemainder.Text = Format(Remainder, "c2")
                    dgAR.Rows(RI).Selected = True
                    Exit Sub
                End If
            End With
            With DS.Tables("custstatement").Rows(RI)
                'If the total unpaid amount = remainder then all is paid at once.
                If dgAR.Rows(RI).Cells("unpaid").Value = Remainder Then
                    .Item("unpaid") = 0
                    .Item("paidinfull") = True
                    .Item("appliedamt") = Remainder
                    Remainder = 0
                    lblRemainder.Text = Remainder
                    btnManual.BackColor = SystemColors.GradientInactiveCaption
                    btnManual.Enabled = False
                    btnPost.BackColor = Color.Red
                    btnPost.Enabled = True
                    lblUnable.Text = "YOU MAY NOW POST THE TRANSACTION  -  RUNING BALANCE WILL BE WRONG UNTILL POSTING"

                Else

                    ' Paying this row in full leaves money over, so manual mode stays open for
                    ' more clicks.
                    If .Item("unpaid") < Remainder Then
                        .Item("appliedamt") = .Item("unpaid")
                        Remainder = Remainder - .Item("appliedamt")
                        .Item("unpaid") = 0
                        .Item("paidinfull") = True
                        .Item("CREDIT") = .Item("CREDIT") + .Item("APPLIEDamt")
                        lblRemainder.Text = Remainder

                    Else
                        .Item("Appliedamt") = Remainder
                        .Item("UnPaid") = .Item("UnPaid") - Remainder
                        Remainder = 0
                        .Item("CREDIT") = .Item("CREDIT") + .Item("APPLIEDamt")
                        lblRemainder.Text = Remainder

                        btnManual.BackColor = SystemColors.GradientInactiveCaption
                        btnManual.Enabled = False
                        btnPost.BackColor = Color.Red
                        btnPost.Enabled = True
                        lblUnable.Text = "YOU MAY NOW POST THE TRANSACTION  -  RUNING BALANCE WILL BE WRONG UNTILL POSTING"
                    End If

                End If

            End With

        End If

        ' The selection is what btnPost_Click iterates, so only rows that were clicked get posted.
        dgAR.Rows(RI).Selected = True
        dgAR.Refresh()

        ' Money left after clicking the last row adds a CREDIT row for the leftover. The new row
        ' is not selected, so it is posted only if its header is clicked too, which goes through
        ' the CREDIT branch above.
        If RI = dgAR.RowCount - 1 And Remainder > 0 Then
            Dim dr As DataRow = DS.Tables("custstatement").NewRow

            dr("custnum") = CustNum
            dr("transtype") = "CREDIT"
            dr("debit") = 0
            dr("credit") = Remainder
            dr("transdate") = FormatDateTime(Now, DateFormat.ShortDate)
            dr("transnum") = "CREDIT"
            dr("unpaid") = 0
            dr("appliedamt") = 0
            DS.Tables("custstatement").Rows.Add(dr)
            dgAR.Refresh()
        End If

    End Sub

    ''' <summary>
    ''' Writes a COHJOUR receipt, then a SALESJOUR insert or update for each selected row, then
    ''' reduces custmast.arbal, then adds PostDEPOSIT lines marked PENDING. The statements run one
    ''' at a time on one connection without a transaction, so an exception part-way through leaves
    ''' the earlier writes in place.
    ''' </summary>
    Private Sub btnPost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPost.Click
        Dim RI As Integer
        Dim Transnum As String = NextNum("JOURNAL", True)
        Dim ParentTrans As String
        Dim AR As Decimal = 0
        PostAmt = txtFundsRecv.Text + SalesAllowance
        If cmbPmtType.Text = "CHECK" Then
            ParentTrans = "CK" & txtChkNum.Text
        Else : ParentTrans = cmbPmtType.Text
        End If
        ' A CHECK with no number gives "CK", which is only 2 characters long and is rejected.
        ' "CASH" passes.
        If Len(ParentTrans) < 3 Then
            MsgBox("Missing payment method/")
            Exit Sub
        End If
        Using CN As OleDbConnection = GetConnection
            CN.Open()
            SQ = "insert into COHJOUR (jornum,sourceid,sourcename,daterecv,deposited,paymeth,amtrecv,transnum,Applied,AppliedAmt,unapplied) values "
            ' The True value is written into the SQL text rather than passed as a parameter. The
            ' unapplied column is parsed back from the remainder label's text.
            SQ = SQ & "(?,?,?,?,FALSE,?,?,?," & True & ",?,?)"
            Using CMD As OleDbCommand = GetCommand(SQ, CN)
                CMD.CommandText = SQ
                CMD.Parameters.AddWithValue("?", Transnum)
                CMD.Parameters.AddWithValue("?", CustNum)
                CMD.Parameters.AddWithValue("?", billname)
                CMD.Parameters.AddWithValue("?", SmartDate1.Text)
                CMD.Parameters.AddWithValue("?", cmbPmtType.Text)
                CMD.Parameters.AddWithValue("?", CDec(txtFundsRecv.Text))
                CMD.Parameters.AddWithValue("?", txtChkNum.Text)
                CMD.Parameters.AddWithValue("?", CDec(txtFundsRecv.Text))
                CMD.Parameters.AddWithValue("?", CDec(lblRemainder.Text))
                CMD.ExecuteNonQuery()
            End Using

            For Each row As DataGridViewRow In dgAR.SelectedRows


                RI = row.Index
                With DS.Tables("custstatement").Rows(RI)
                    ' A CREDIT row still marked not paid in full is inserted as a new SALESJOUR
                    ' credit dated today, with a negative unpaid amount. Every other selected row
                    ' is updated by transnum, adding its applied amount to credit.
                    If .Item("transtype") = "CREDIT" And .Item("paidinfull") = False Then
                        SQ = "insert into salesjour (jornum,transtype,transnum,custnum,paidinfull,credit,unpaid,originaldate,transdate) values"
                        SQ = SQ & " (?,'CREDIT',?,?," & False & ",?,?,?,?)"
                        Using CMD As OleDbCommand = GetCommand(SQ, CN)
                            CMD.CommandText = SQ
                            CMD.Parameters.AddWithValue("?", Transnum)
                            CMD.Parameters.AddWithValue("?", Transnum)
                            CMD.Parameters.AddWithValue("?", CustNum)
                            CMD.Parameters.AddWithValue("?", .Item("credit"))
                            CMD.Parameters.AddWithValue("?", -.Item("credit"))
                            CMD.Parameters.AddWithValue("?", FormatDateTime(Now, DateFormat.ShortDate))
                            CMD.Parameters.AddWithValue("?", FormatDateTime(Now, DateFormat.ShortDate))
                            CMD.ExecuteNonQuery()
                        End Using
                    Else

                        SQ = "update salesjour set paidinfull = ?,credit = credit + ?,"
                        SQ = SQ & " unpaid = ? where transnum = ?"
                        Using CMD As OleDbCommand = GetCommand(SQ, CN)
                            CMD.CommandText = SQ
                            CMD.Parameters.AddWithValue("?", .Item("paidinfull"))
                            CMD.Parameters.AddWithValue("?", .Item("AppliedAmt"))
                            CMD.Parameters.AddWithValue("?", .Item("unpaid"))
                            CMD.Parameters.AddWithValue("?", .Item("transnum"))
                            CMD.ExecuteNonQuery()
                        End Using
                    End If
                End With
            Next
            ' Reduces the AR balance by the funds plus the allowance, so 90 received with a 10
            ' discount lowers arbal by 100.
            SQ = "update custmast set arbal = arbal - ? where custnum = ?"
            Using CMD As OleDbCommand = GetCommand(SQ, CN)
                CMD.CommandText = SQ
                CMD.Parameters.AddWithValue("?", PostAmt)
                CMD.Parameters.AddWithValue("?", CustNum)
                CMD.ExecuteNonQuery()
            End Using
            AR = Format(PostAmt, "C2") * -1

            ' The first deposit line takes PostAmt out of AR: account '120' gets it negated. Its
            ' Transnum column holds ParentTrans followed by a trailing space.
            SQ = "insert into PostDEPOSIT(JorNum,EntityNum,TransDate,TransType,Transnum,Actnum,ActVal,PostStat) values"
            SQ = SQ & "(?,?,?,'ROA',?,'120',"
            SQ = SQ & "?,'" & "PENDING" & "')"
            Using CMD As OleDbCommand = GetCommand(SQ, CN)
                CMD.CommandText = SQ
                CMD.Parameters.AddWithValue("?", Transnum)
                CMD.Parameters.AddWithValue("?", CustNum)
                CMD.Parameters.AddWithValue("?", SmartDate1.Text)
                CMD.Parameters.AddWithValue("?", ParentTrans & " ")
                CMD.Parameters.AddWithValue("?", AR)
                CMD.ExecuteNonQuery()
            End Using

            ' Passing the value through currency formatting and back rounds the funds to two
            ' decimals, for example 12.346 becomes 12.35.
            AR = CDec(Format(CDec(txtFundsRecv.Text), "C2"))
            SQ = "insert into PostDEPOSIT(JorNum,EntityNum,TransDate,TransType,Transnum,Actnum,ActVal,PostStat) values"
            SQ = SQ & "(?,?,?,'ROA',?,'101',"
            SQ = SQ & "?,'" & "PENDING" & "')"
            Using CMD As OleDbCommand = GetCommand(SQ, CN)
                CMD.CommandText = SQ
                CMD.Parameters.AddWithValue("?", Transnum)
                CMD.Parameters.AddWithValue("?", CustNum)
                CMD.Parameters.AddWithValue("?", SmartDate1.Text)
                CMD.Parameters.AddWithValue("?", ParentTrans & " ")
                CMD.Parameters.AddWithValue("?", AR)
                CMD.ExecuteNonQuery()
            End Using

            ' Adds the allowance line only when the discount is positive. Example: 90 received
            ' with a 10 discount gives -100 on '120', 90 on '101' and 10 on '410'.
            If SalesAllowance > 0 Then
                AR = CDec(Format(SalesAllowance, "C2"))
                SQ = "insert into PostDEPOSIT(JorNum,EntityNum,TransDate,TransType,Transnum,Actnum,ActVal,PostStat) values"
                SQ = SQ & "(?,?,?,'ALLOWANCE',?,'410',"
                SQ = SQ & "?,'" & "PENDING" & "')"
                Using CMD As OleDbCommand = GetCommand(SQ, CN)
                    CMD.CommandText = SQ
                    CMD.Parameters.AddWithValue("?", Transnum)
                    CMD.Parameters.AddWithValue("?", CustNum)
                    CMD.Parameters.AddWithValue("?", SmartDate1.Text)
                    CMD.Parameters.AddWithValue("?", ParentTrans & " ")
                    CMD.Parameters.AddWithValue("?", AR)
                    CMD.ExecuteNonQuery()
                End Using
            End If
        End Using
        Me.Close()
    End Sub

    ''' <summary>
    ''' Binds the customer fields by "custmast.column" paths into DS, so they follow that table's
    ''' current row. The guard makes repeat calls do nothing, because the bindings already exist.
    ''' The name box shows shipname, while the bill name goes in txBillName.
    ''' </summary>
    Public Sub BindCustmast()
        If txCustNum.DataBindings.Count > 0 Then Exit Sub

        txCustNum.DataBindings.Add(New Binding("Text", DS, "custmast.custnum"))
        txtCustName.DataBindings.Add(New Binding("Text", DS, "custmast.shipname"))
        txAddress.DataBindings.Add(New Binding("Text", DS, "custmast.shipaddress"))
        txCity.DataBindings.Add(New Binding("Text", DS, "custmast.shipcity"))

        txState.DataBindings.Add(New Binding("Text", DS, "custmast.shipstate"))
        txZip.DataBindings.Add(New Binding("Text", DS, "custmast.shipzip"))
        txPhone.DataBindings.Add(New Binding("Text", DS, "custmast.phone"))
        txContact.DataBindings.Add(New Binding("Text", DS, "custmast.contact"))

        txBillName.DataBindings.Add(New Binding("Text", DS, "custmast.billname"))
        txBillAddress.DataBindings.Add(New Binding("Text", DS, "custmast.billaddress"))
        txBillCity.DataBindings.Add(New Binding("Text", DS, "custmast.billcity"))
        txBillState.DataBindings.Add(New Binding("Text", DS, "custmast.billstate"))
        txBillZip.DataBindings.Add(New Binding("Text", DS, "custmast.billzip"))
        txFax.DataBindings.Add(New Binding("Text", DS, "custmast.fax"))
        chkEmailInvoice.DataBindings.Add(New Binding("Checked", DS, "custmast.emailinvoice"))
        txCustMemo.DataBindings.Add(New Binding("text", DS, "custmast.custmemo"))
        txtTypeCust.DataBindings.Add(New Binding("text", DS, "custmast.typecust"))
        txtPmtTerms.DataBindings.Add(New Binding("text", DS, "custmast.PaymentTerms"))
        txtTaxCode.DataBindings.Add(New Binding("text", DS, "custmast.taxcode"))
        txtArBal.DataBindings.Add(New Binding("Text", DS, "custmast.arbal"))

    End Sub

    ''' <summary>
    ''' ControlBox is False on this form, so this label is how the user closes it.
    ''' </summary>
    Private Sub lblMyExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblMyExit.Click
        Me.Close()
    End Sub
End Class
