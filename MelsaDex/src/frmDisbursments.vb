''' <summary>
''' Lets staff work through vouchers that are loaded from vouchermast into the DataSet table
''' "vchrmast" and bound through BSvchrs to the grid. Mode decides what a row-header click does:
''' NORM toggles PENDING and PAYNOW and retotals, RETTOPBLS unwinds the voucher back to
''' purchasejour, and EFT or CC hands the current row to the PayBy dialog. The check-writing and
''' other-payment dialogs report back through events, and each handler then writes the changed rows
''' to vouchermast through DA with commands built by CmdBldr. Posting walks the PAID rows twice
''' inside one transaction on CONN, then deletes the posted vouchers and reloads. CMD is shared by
''' nearly every method, so each one sets the CommandText, Connection and Parameters it needs before
''' use.
''' </summary>
Public Class frmDisbursments
    ''' <summary>
    ''' Starts as NORM and is switched by the buttons; nothing in this class sets it back to NORM.
    ''' </summary>
    Public Enum Modes
        NORM
        EFT
        CC
        RETTOPBLS
    End Enum
    ''' <summary>
    ''' Shared by GetPw, RefreshDg, both save handlers, RunCmd and posting, so the Connection,
    ''' Parameters and Transaction left on it by one caller are still there for the next.
    ''' </summary>
    Private CMD As New OleDb.OleDbCommand

    ''' <summary>
    ''' RefreshDg and the save handlers use this adapter; the Shown handler declares a local adapter
    ''' of the same name that hides this field.
    ''' </summary>
    Private WithEvents DA As New OleDb.OleDbDataAdapter
    Public DS As New DataSet
    Private SQ As String
    ''' <summary>
    ''' Also used as the select command before DA.Update, so CmdBldr derives its insert, update and
    ''' delete commands from this query.
    ''' </summary>
    Private SQvchrmast As String
    Private SQvechdtl As String

    Private WithEvents BSvchrs As New BindingSource
    ''' <summary>
    ''' RefreshSchema is called before every Update so the generated commands follow the current
    ''' SelectCommand.
    ''' </summary>
    Private WithEvents CmdBldr As New OleDb.OleDbCommandBuilder

    ''' <summary>
    ''' Holds the last accepted first check number. The value "NOGOOD" marks a rejected entry, so
    ''' the next UsrEntry event is ignored.
    ''' </summary>
    Private CheckNum As String
    Private WithEvents WriteChecks As dlgWriteChecks

    Private TransDate As Date
    ''' <summary>
    ''' Only ChangeCheckNum uses this command, and it detaches the connection after each numtbl
    ''' update.
    ''' </summary>
    Private WithEvents UnivCmd As New OleDb.OleDbCommand

    ''' <summary>
    ''' A new dialog is created on each EFT or CC click, and its PaidByOther event marks the current
    ''' row as paid.
    ''' </summary>
    Private WithEvents PayBy As dlgPayByEft
    Public Mode As Modes = Modes.NORM

    Private Sub frmDisbursments_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Each time the form regains focus the selection is cleared, so no row looks picked until
        ' the user clicks a row header.
        dgVchrMast.ClearSelection()
    End Sub

    Private Sub frmDisbursments_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Uses its own connection for the load. Fill appends to an existing table, which is why
        ' RefreshDg and btnPost_Click clear the vchrmast rows before reloading.
        Using cn As OleDb.OleDbConnection = GetConnection()
            cn.Open()
            SQvchrmast = "select * from vouchermast"
            Using DA As OleDb.OleDbDataAdapter = GetDataAdapter(SQvchrmast, cn)
                DA.Fill(ds, "vchrmast")
            End Using
        End Using
        BSvchrs.DataSource = ds.Tables("vchrmast")
        dgVchrMast.DataSource = BSvchrs
        dgVchrMast.ClearSelection()
        CMD.Connection = CONN

        ' Kept in CheckNum as well as shown in the box, so txtCheckNum_UsrEntry can tell whether
        ' the user changed it.
        CheckNum = NextNum("CHECK", False)
        txtCheckNum.Text = CheckNum
        SmartDate1.Text = FormatDateTime(Now, DateFormat.ShortDate)

    End Sub

    Private Sub txtSigCode_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtSigCode.KeyUp
        ' The code is checked only when Enter is pressed. The result is shown only in lblValid,
        ' and no other method here reads it.
        If e.KeyData = Keys.Enter Then
            Dim pw As String = txtSigCode.Text

            If pw = GetPw() Then
                lblValid.Text = "VALID"
            Else
                lblValid.Text = "INVALID"
            End If
        End If
    End Sub
    ''' <summary>
    ''' Opens the shared CONN, reads detail1 of the CHECKSIG setup row and closes the connection
    ''' again. CONN must be closed on entry, because Open throws on a connection that is already
    ''' open.
    ''' </summary>
    Function GetPw() As String
        CONN.Open()
        CMD.Connection = CONN
        CMD.CommandText = "select detail1 from setup where GroupName = 'CHECKSIG'"
        Dim pw As String = CMD.ExecuteScalar
        CONN.Close()
        Return pw
    End Function

    Private Sub dgVchrMast_RowHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgVchrMast.RowHeaderMouseClick
        ' Stays V000 unless RETTOPBLS mode replaces it with the Voucher column of the selected
        ' row.
        Dim Vchrnum As String = "V000"
        If Mode = Modes.NORM Then

            ' Cells(0) is the Status column. PAID rows cannot be toggled, so the click only beeps.
            If dgVchrMast.Rows(e.RowIndex).Cells(0).Value = "PAID" Then
                Beep()
                Exit Sub
            End If
            If dgVchrMast.Rows(e.RowIndex).Cells(0).Value = "PENDING" Then
                ' Writes to the DataTable row bound to the clicked grid row. The change stays in
                ' the DataSet until a later DA.Update.
                CType(dgVchrMast.Rows(e.RowIndex).DataBoundItem, DataRowView).Row.Item("status") = "PAYNOW"
                dgVchrMast.EndEdit()
            ElseIf dgVchrMast.Rows(e.RowIndex).Cells(0).Value = "PAYNOW" Then
                CType(dgVchrMast.Rows(e.RowIndex).DataBoundItem, DataRowView).Row.Item("status") = "PENDING"
                dgVchrMast.EndEdit()
            End If
            ' Recomputes the PayNow total after every toggle.
            GetTotal()

        End If
        If Mode = Modes.RETTOPBLS Then
            ' MultiSelect is off, so at most one row is selected. If none is selected, the
            ' commands below run with V000.
            For Each row As DataGridViewRow In dgVchrMast.SelectedRows
                Vchrnum = row.Cells(1).Value
            Next
            Using cn As OleDb.OleDbConnection = GetConnection()
                cn.Open()
                ' The order matters. The paycode update and the two deletes find their rows by
                ' vchrnum, so the purchasejour link is cleared last.
                SQ = "update purchasejour set paycode = 'P' where vchrnum = ?"
                Using RetCmd As OleDb.OleDbCommand = GetCommand(SQ, cn)
                    RetCmd.CommandText = SQ
                    RetCmd.Parameters.AddWithValue("@vchrnum", Vchrnum)
                    RetCmd.ExecuteNonQuery()
                End Using
                SQ = "delete from voucherdetail where vchrnum = ?"
                Using RetCmd As OleDb.OleDbCommand = GetCommand(SQ, cn)
                    RetCmd.CommandText = SQ
                    RetCmd.Parameters.AddWithValue("@vchrnum", Vchrnum)
                    RetCmd.ExecuteNonQuery()
                End Using
                SQ = "delete from vouchermast where vchrnum = ?"
                Using RetCmd As OleDb.OleDbCommand = GetCommand(SQ, cn)
                    RetCmd.CommandText = SQ
                    RetCmd.Parameters.AddWithValue("@vchrnum", Vchrnum)
                    RetCmd.ExecuteNonQuery()
                End Using
                SQ = "update purchasejour set vchrnum = Null where vchrnum = ?"
                Using RetCmd As OleDb.OleDbCommand = GetCommand(SQ, cn)
                    RetCmd.CommandText = SQ
                    RetCmd.Parameters.AddWithValue("@vchrnum", Vchrnum)
                    RetCmd.ExecuteNonQuery()
                End Using
            End Using
            MsgBox("Done")
            ' Reloads the grid so the deleted voucher disappears.
            RefreshDg()
        End If

        If Mode = Modes.EFT Or Mode = Modes.CC Then
            ' Only PENDING rows can be paid this way. Clicking the row header makes that row
            ' BSvchrs.Current, and that row view is passed to the dialog.
            If dgVchrMast.Rows(e.RowIndex).Cells(0).Value <> "PENDING" Then
                MsgBox("Status must be PENDING")
                Exit Sub
            Else
                PayBy.AllowPost(BSvchrs.Current)
            End If

        End If

    End Sub

    Private Sub btnExitIcon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExitIcon.Click
        Me.Close()
    End Sub

    Private Sub SmartDate1_ReturnDate(ByVal DateOut As Date, ByVal ValidDate As Boolean, ByVal Future As Boolean, ByVal BackDate As Boolean) Handles SmartDate1.ReturnDate

        ' A valid date is echoed back and stored. An invalid one clears the box and keeps focus
        ' there.
        If ValidDate Then
            SmartDate1.Text = DateOut
            Me.TransDate = DateOut
            btnPrint.Focus()
        Else
            MsgBox("Invalid Date")
            SmartDate1.Text = ""
            SmartDate1.Focus()
        End If
    End Sub

    Private Sub GetTotal()
        ' Sums netchk over PAYNOW rows. For example, rows of 100.00 and 25.50 give 125.50, shown
        ' in the current culture's currency format. With no PAYNOW rows Sum returns DBNull, and
        ' the box shows 0.
        Dim tot As Object = ds.Tables("vchrmast").Compute("Sum(netchk)", "status = 'PAYNOW'")
        If Not IsDBNull(tot) Then
            txtPayNowVal.Text = Format(CType(tot, Decimal), "c2")
        Else
            txtPayNowVal.Text = 0
        End If

    End Sub

    Private Sub btnBackToPbls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBackToPbls.Click
        ' lblOverlay sits at the same spot as lblIns, so bringing it to the front swaps the
        ' instructions. Refresh repaints before the user's next click.
        btnBackToPbls.BackColor = Color.Red
        lblOverlay.BringToFront()
        Mode = Modes.RETTOPBLS
        Refresh()
    End Sub

    Private Sub RefreshDg()
        ' The grid and the binding source are detached before the rows are cleared, then reloaded
        ' through the field DA on the shared CMD. CONN must be closed on entry.
        dgVchrMast.DataSource = Nothing
        BSvchrs.DataSource = Nothing
        dgVchrMast.Rows.Clear()
        ds.Tables("VchrMast").Rows.Clear()
        SQvchrmast = "select * from vouchermast"
        CMD.CommandText = SQvchrmast
        CMD.Connection = CONN
        DA.SelectCommand = CMD
        CONN.Open()
        DA.Fill(ds, "vchrmast")
        CONN.Close()
        BSvchrs.DataSource = ds.Tables("vchrmast")
        dgVchrMast.DataSource = BSvchrs
        SmartDate1.Text = FormatDateTime(Now, DateFormat.ShortDate)
    End Sub

    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click

        ' The dialog receives the whole DataSet, the check number and date text as typed, and the
        ' shared CONN. As an owned form it stays above this one, and it is centred over it.
        WriteChecks = New dlgWriteChecks(ds, txtCheckNum.Text, SmartDate1.Text, CONN)
        AddOwnedForm(WriteChecks)
        WriteChecks.DrivingForm = Me
        WriteChecks.Left = Me.Left + ((Me.Width - WriteChecks.Width) / 2)
        WriteChecks.Top = Me.Top + ((Me.Height - WriteChecks.Height) / 2)
        WriteChecks.BringToFront()
        WriteChecks.Visible = True
        WriteChecks.LoadIt(Me)
    End Sub

    Private Sub WriteChecks_CheckWriteDone(ByVal _BnkGlNum As String, ByVal _CheckNum As String) Handles WriteChecks.CheckWriteDone

        ' Pending grid and binding edits are committed and any filter is dropped, so every changed
        ' vchrmast row is included in the update.
        dgVchrMast.EndEdit()

        BSvchrs.Filter = ""
        BSvchrs.EndEdit()
        dgVchrMast.Parent.Refresh()
        CMD.CommandText = SQvchrmast
        DA.SelectCommand = CMD
        CmdBldr.DataAdapter = DA
        CmdBldr.RefreshSchema()
        ' If Update throws, AcceptChanges is skipped and the error is shown, so the rows
        ' stay marked as changed in the DataSet.
        Try
            DA.Update(ds.Tables("vchrmast"))
            ds.Tables("vchrmast").AcceptChanges()
        Catch ex As Exception
            MsgBox("Voucher changes were not saved. " & ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Ctrl is the raising control, and er carries the entered text.
    ''' </summary>
    Private Sub txtCheckNum_UsrEntry(ByVal Ctrl As Object, ByVal er As String) Handles txtCheckNum.UsrEntry
        Dim Cknum As String
        Dim Name As String = CType(Ctrl, TextBox).Name

        Select Case Name
            Case "txtCheckNum"
                ' The first event after a rejection only resets CheckNum to an empty string.
                ' Because of that, the next entry always differs from CheckNum and is checked
                ' again.
                If CheckNum = "NOGOOD" Then
                    CheckNum = ""
                    Exit Sub
                End If
                ' An unchanged entry skips validation and just moves on to the date.
                If er <> CheckNum Then
                    Cknum = ChangeCheckNum(er)
                    If Cknum = "Invalid" Then
                        txtCheckNum.Text = CheckNum
                        txtCheckNum.SelectionStart = 0
                        txtCheckNum.SelectionLength = 15
                        CheckNum = "NOGOOD"
                        txtCheckNum.Focus()
                        Exit Sub
                    End If
                    CheckNum = Cknum
                End If
                txtCheckNum.Text = CheckNum
                SmartDate1.Focus()

        End Select


    End Sub
    ''' <summary>
    ''' Only a "CK" or "ck" prefix is stripped. For example, "CK1045" becomes "1045"; once the user
    ''' confirms, numtbl nextnum for CHECK becomes 1045 and the function returns "CK1045". An input
    ''' of "ck12a" leaves "12a", which is not numeric, so it returns "Invalid" and nothing is
    ''' written.
    ''' </summary>
    Function ChangeCheckNum(ByVal NewChkNum As String) As String
        Dim i As Integer
        ' check to see if the users inputs have CK as the first 2 char.  if so, remove them
        If Mid(NewChkNum, 1, 2) = "CK" Or Mid(NewChkNum, 1, 2) = "ck" Then
            NewChkNum = Mid(NewChkNum, 3, NewChkNum.Length - 2)
        End If

        ' check to see if what's left is numeric.  if so, continue
        If IsNumeric(NewChkNum) Then
            If MsgBox("Change the check number to CK" & NewChkNum, MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                ' Declining the prompt returns "Invalid" without touching numtbl.
                Return "Invalid"
            End If
            ' A numeric value too large for Integer throws an OverflowException here.
            i = CType(NewChkNum, Integer)
            CONN.Open()
            SQ = "update numtbl set nextnum = " & i & " where trantype = 'CHECK'"
            UnivCmd.CommandText = SQ
            UnivCmd.Connection = CONN
            UnivCmd.ExecuteNonQuery()
            UnivCmd.Connection = Nothing
            CONN.Close()
            NewChkNum = "CK" & NewChkNum

            ' if the first 2 char, plus the remaining is NOT numeric, check number is bad
        Else
            MsgBox("Invalid entry for check number.")
            Return "Invalid"
        End If

        ' By this point NewChkNum is CK followed by numeric text, so the Else branch runs and
        ' writes the same nextnum a second time.
        If Mid(NewChkNum, 1, 2) <> "CK" Then
            MsgBox("Invalid entry for check number.")
        ElseIf Not IsNumeric(Mid(NewChkNum, 3)) Then
            MsgBox("Invalid entry for check number.")
        Else
            i = CType(Mid(NewChkNum, 3), Integer)
            CONN.Open()
            SQ = "update numtbl set nextnum = " & i & " where trantype = 'CHECK'"
            UnivCmd.CommandText = SQ
            UnivCmd.Connection = CONN
            UnivCmd.ExecuteNonQuery()
            UnivCmd.Connection = Nothing
            CONN.Close()
        End If
        Return NewChkNum
    End Function

    Private Sub btnEFT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEFT.Click
        Mode = Modes.EFT
        PayBy = New dlgPayByEft("EFT")
        AddOwnedForm(PayBy)
        ' The fixed offset of 840,130 lines the dialog up over Panel1. It is shown modeless so the
        ' user can still click grid rows.
        PayBy.Left = Me.Left + 840
        PayBy.Top = Me.Top + 130
        PayBy.Show()
    End Sub

    Private Sub btnPayByCC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPayByCC.Click

        Mode = Modes.CC
        PayBy = New dlgPayByEft("CC")
        AddOwnedForm(PayBy)
        PayBy.Left = Me.Left + 840
        PayBy.Top = Me.Top + 130
        PayBy.Show()

    End Sub

    Private Sub PayBy_PaidByOther(ByVal type As String, ByVal Actnum As String) Handles PayBy.PaidByOther
        ' A card payment stores Actnum in checknum, and posting later uses it as the vendor number
        ' of the card. An EFT payment stores the literal EFT, which posting recognises.
        Select Case type
            Case "CC"
                BSvchrs.Current("checknum") = Actnum
                BSvchrs.Current("status") = "PAID"
            Case "EFT"
                BSvchrs.Current("checknum") = "EFT"
                BSvchrs.Current("status") = "PAID"
        End Select
        dgVchrMast.EndEdit()
        dgVchrMast.Refresh()

        ' Saves through DA in the same way as WriteChecks_CheckWriteDone, including reporting any
        ' Update failure.
        BSvchrs.EndEdit()
        CMD.CommandText = SQvchrmast
        DA.SelectCommand = CMD
        CmdBldr.DataAdapter = DA
        CmdBldr.RefreshSchema()
        Try
            DA.Update(ds.Tables("vchrmast"))
            ds.Tables("vchrmast").AcceptChanges()
        Catch ex As Exception
            MsgBox("Voucher changes were not saved. " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Posts every PAID voucher in two passes inside one transaction on CONN. The first pass writes
    ''' PostCHECKRUN lines, and the second updates the cash, purchase, vendor, notes and customer
    ''' tables and marks each voucher POSTED. CONN must be closed on entry.
    ''' </summary>
    Private Sub btnPost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPost.Click
        CONN.Open()
        Dim ChkDat As String = SmartDate1.Text
        Dim i As Int32
        Dim JorNum As String
        Dim rdr As OleDb.OleDbDataReader
        Dim dtlCmd As OleDb.OleDbCommand
        Dim ed As Integer
        Dim rp As OleDb.OleDbDataReader
        Dim rpcmd As OleDb.OleDbCommand
        Dim t1 As String
        Dim prtl As OleDb.OleDbDataReader
        Dim SQ2 As String 'used to check the vendmast to get the name of a vendor associated with a cc payment
        Dim er As Exception
        btnPost.Enabled = False

        BSvchrs.DataSource = ds.Tables("vchrmast")
        ' The loops read BSvchrs.Current and advance with MoveNext, so they walk only this
        ' filtered view. The counter serves only to count.
        BSvchrs.Filter = "Status = 'PAID'"
        BSvchrs.MoveFirst()

        ' Begun before the Try so the Catch can roll it back.
        Dim trans As OleDb.OleDbTransaction = CONN.BeginTransaction()

        '-------------try block-----------(try block)
        Try
            If BSvchrs.Count > 0 Then
                PB1.Maximum = BSvchrs.Count
            Else
                MsgBox("No paid items to post.")
                BSvchrs.Filter = ""
                btnPost.Enabled = True
                CONN.Close()
                Exit Sub
            End If
            PB1.Value = 0
            For i = 0 To BSvchrs.Count - 1
                ' Classifies the payment from checknum. For example, CK1045 gives "1045", which is
                ' numeric, so CHECK; EFT gives "T", so EFT; any other value is treated as a card
                ' payment.
                If Mid(BSvchrs.Current("checknum"), 1, 2) = "CK" AndAlso IsNumeric((Mid(BSvchrs.Current("checknum"), 3))) Then
                    JorNum = "CHECK"
                Else
                    If BSvchrs.Current("checknum") = "EFT" Then
                        JorNum = "EFT"
                    Else
                        JorNum = "PAID BY CC"
                    End If
                End If

                ' generate the cash journal entry
                ' generate a voucher detail records for the voucher starting with the PJ lables
                SQ = "insert into PostCHECKRUN (JorNum,EntityNum,TransType,Transnum,TransDate,ActNum,ActVal,PostStat) values"
                ' Account 102 is credited with the negated NetChk, and 502 with the negated
                ' TotDisc when a discount exists. For example, NetChk 950 and TotDisc 50 give -950
                ' and -50.
                SQ = SQ & "(?,?,?,?,?,'102',?,'PENDING')"
                ' Set once and never reset, so every later RunCmd in this method runs inside
                ' trans, as OLE DB requires on a connection with a pending transaction.
                CMD.Transaction = trans
                RunCmd(SQ, BSvchrs.Current("PmtJor"), BSvchrs.Current("VENDNUM"), JorNum,
                    BSvchrs.Current("CHECKNUM"), ChkDat & " ", (BSvchrs.Current("NetChk") * -1))
                If BSvchrs.Current("totdisc") > 0 Then
                    SQ = "insert into PostCHECKRUN (JorNum,EntityNum,TransType,Transnum,TransDate,ActNum,ActVal,PostStat) values"
                    SQ = SQ & "(?,?,?,?,?,'502',?,'PENDING')"
                    CMD.Transaction = trans
                    RunCmd(SQ, BSvchrs.Current("PmtJor"), BSvchrs.Current("VENDNUM"), JorNum,
                                    BSvchrs.Current("CHECKNUM"), ChkDat & " ", (BSvchrs.Current("TotDisc") * -1))

                End If

                ' These three sources get one line at the voucher's GLACCOUNT for TotInv. Any
                ' other source gets one line per voucherdetail row, each at the row's own GLACCT
                ' for its ActVal, so the lines total TotInv and balance the 102 and 502 lines.
                Select Case BSvchrs.Current("Source")
                    Case "PURCHASEJOUR", "NOTEPMT", "REFUND"


                        SQ = "insert into PostCHECKRUN (JorNum,EntityNum,TransType,Transnum,TransDate,ActNum,ActVal,PostStat) values"
                        SQ = SQ & "(?,?,?,?,?,?,?,'PENDING')"
                        RunCmd(SQ, BSvchrs.Current("PmtJor"), BSvchrs.Current("VENDNUM"), JorNum,
                            BSvchrs.Current("CHECKNUM"), ChkDat & " ", BSvchrs.Current("GLACCOUNT"), BSvchrs.Current("TotInv"))
                    Case Else
                        SQ = "select * from voucherdetail where vchrnum = ?"
                        dtlCmd = New OleDb.OleDbCommand
                        If CONN.State <> ConnectionState.Open Then CONN.Open()
                        dtlCmd.Connection = CONN
                        dtlCmd.Transaction = trans
                        dtlCmd.CommandText = SQ
                        dtlCmd.Parameters.AddWithValue("@vchrnum", BSvchrs.Current("VchrNum"))
                        ' The reader runs on CONN inside trans and is closed before the next
                        ' voucher.
                        rdr = dtlCmd.ExecuteReader
                        While rdr.Read
                            SQ = "insert into PostCHECKRUN (JorNum,EntityNum,TransType,Transnum,TransDate,ActNum,ActVal,PostStat) values"
                            SQ = SQ & "(?,?,?,?,?,?,?,'PENDING')"
                            RunCmd(SQ, BSvchrs.Current("PmtJor"), BSvchrs.Current("VENDNUM"), JorNum,
                                BSvchrs.Current("CHECKNUM"), ChkDat & " ", rdr("GLACCT"), rdr("ActVal"))
                        End While
                        rdr.Close()
                End Select

                BSvchrs.MoveNext()
                ' Moves the progress bar one step per voucher.
                PB1.Value = CInt(PB1.Value + 1)
            Next

            ' update accounts and mark the voucher journal entries as posted

            BSvchrs.MoveFirst()
            ' The view was rewound so the second pass walks the same PAID rows from the start.
            PB1.Value = 0
            PB1.Maximum = BSvchrs.Count
            For ed = 0 To BSvchrs.Count - 1

                If Mid(BSvchrs.Current("checknum"), 1, 2) = "CK" AndAlso IsNumeric((Mid(BSvchrs.Current("checknum"), 3))) Then
                    JorNum = "CHECK"
                Else
                    If BSvchrs.Current("checknum") = "EFT" Then
                        JorNum = "EFT"
                    Else
                        JorNum = "PAID BY CC"
                    End If
                End If

                ' Only CHECK and EFT payments reach CASHJOUR. Card payments are booked to notespbl
                ' below instead.
                If JorNum = "CHECK" Or JorNum = "EFT" Then
                    SQ = "insert into CASHJOUR (JorNum,TransType,TransNum,Transdate,ActNum,ActVal,VendNum,VendName,RCL,flag) values"
                    SQ = SQ & "(?,?,?,?,'102',?,?,?,'NO',0)"
                    RunCmd(SQ, BSvchrs.Current("PmtJor"), JorNum, BSvchrs.Current("CheckNum"), ChkDat,
                        BSvchrs.Current("NetChk") * -1, BSvchrs.Current("VendNum"), BSvchrs.Current("vendname"))
                End If

                Select Case BSvchrs.Current("Source")
                    Case "PURCHASEJOUR"
                        ' Reads through RdrConn, not CONN, and is not enlisted in trans. Each
                        ' detail row marks its purchasejour line paid with PayCode Z and the check
                        ' number as PayRef.
                        SQ = "select * from VoucherDetail where VendNum = ? "
                        SQ = SQ & "and VchrNum = ?"
                        rpcmd = New OleDb.OleDbCommand
                        rpcmd.Connection = RdrConn
                        rpcmd.CommandText = SQ
                        rpcmd.Parameters.AddWithValue("@vendnum", BSvchrs.Current("VendNum"))
                        rpcmd.Parameters.AddWithValue("@vchrnum", BSvchrs.Current("VchrNum"))
                        If RdrConn.State = ConnectionState.Closed Then RdrConn.Open()
                        rp = rpcmd.ExecuteReader
                        While rp.Read
                            SQ = "update PURCHASEJOUR set "
                            SQ = SQ & "PayJor = ?"
                            SQ = SQ & ",Discount = ?"
                            SQ = SQ & ",NetPmt = ?"
                            SQ = SQ & ",PayRef = ?,"
                            SQ = SQ & "PayCode = 'Z' "
                            SQ = SQ & "where JorNum = ?"
                            RunCmd(SQ, BSvchrs.Current("PMTJOR"), rp("discount"), rp("netpmt"),
                                BSvchrs.Current("CheckNum"), rp("Jornum"))
                        End While
                        rp.Close()
                        RdrConn.Close()
                        ' After the detail rows, the vendor's ApBal is lowered by TotInv. NOTEPMT
                        ' vouchers get only this balance change.
                        SQ = "update vendmast set ApBal = (ApBal - ?) where " &
                            "vendnum = ?"
                        RunCmd(SQ, BSvchrs.Current("TotInv"), BSvchrs.Current("VendNum"))
                    Case "NOTEPMT"
                        SQ = "update vendmast set ApBal = (ApBal - ?) where " &
                           "vendnum = ?"
                        RunCmd(SQ, BSvchrs.Current("TotInv"), BSvchrs.Current("VendNum"))
                End Select

                If JorNum = "PAID BY CC" Then ' check the PAID BY CC to vendmast table to get the name of the payee.
                    ' checknum holds the card vendor number set in PayBy_PaidByOther. Its vendmast
                    ' name is looked up, and "na" is kept when no row matches.
                    t1 = "na"
                    SQ2 = "SELECT * from vendmast where vendnum = ?"
                    CMD.Connection = CONN
                    CMD.CommandText = SQ2
                    ' CMD is shared with RunCmd, so its parameters are cleared both before and
                    ' after the lookup.
                    CMD.Parameters.Clear()
                    Try
                        CMD.Parameters.AddWithValue("@vendnum", BSvchrs.Current("checknum"))
                        prtl = CMD.ExecuteReader
                        If prtl.Read Then
                            t1 = prtl("vendname")
                        End If
                        prtl.Close()
                    Finally
                        CMD.Parameters.Clear()
                    End Try
                    SQ2 = "insert into notespbl (jornum,vendnum,vendname,transdate,transnum,transtype,actval) values "
                    SQ2 = SQ2 & "(?,?,?,?,?,'VENDPMT',?)"
                    ' The card vendor goes in vendnum, the original vendor number in transnum, and
                    ' the card vendor's ApBal is raised by TotInv.
                    RunCmd(SQ2, BSvchrs.Current("pmtjor"), BSvchrs.Current("checknum"), t1, ChkDat,
                        BSvchrs.Current("vendnum"), BSvchrs.Current("NETCHK"))
                    SQ2 = "update vendmast set ApBal = (ApBal + ?) where " &
                        "vendnum = ?"
                    RunCmd(SQ2, BSvchrs.Current("TotInv"), BSvchrs.Current("checknum"))

                End If

                'Take care of refund here

                If BSvchrs.Current("Source") = "REFUND" Then
                    ' For refunds VendNum is used as a customer number: a RfndCheck sale is booked
                    ' and the customer's ArBal is raised by TotInv.
                    SQ = "insert into salesjour(Jornum,CustNum,TransDate,TotalInv,Transtype,Transnum,Terms,Status) values"
                    SQ = SQ & "(?,?,?,?,'RfndCheck',?,'CHARGE','BILLED')"
                    RunCmd(SQ, BSvchrs.Current("PmtJor"), BSvchrs.Current("VendNum"), ChkDat,
                        BSvchrs.Current("NetChk"), BSvchrs.Current("CheckNum"))
                    SQ = "update custmast set ArBal = (ArBal + ?) where " &
                            "custnum = ?"
                    RunCmd(SQ, BSvchrs.Current("TotInv"), BSvchrs.Current("VendNum"))

                End If

                'Clear the VoucherDetail now that we're done with the record.  Mark the VoucherMast as Posted
                SQ = "delete from voucherdetail where vchrnum = ?"
                ' Each voucher loses its detail rows and is marked POSTED. The master rows are
                ' deleted once, after both passes.
                RunCmd(SQ, BSvchrs.Current("VchrNum"))
                SQ = "update vouchermast set poststat = 'POSTED' WHERE VCHRNUM = ?"
                RunCmd(SQ, BSvchrs.Current("VchrNum"))
                BSvchrs.MoveNext()
                PB1.Value = CInt(PB1.Value + 1)
            Next

            PB1.Value = 0

            ' The grid is detached before the delete so it does not show rows that no longer
            ' exist.
            dgVchrMast.DataSource = Nothing
            SQ = "delete from vouchermast where poststat = 'POSTED'"
            CMD.CommandText = SQ
            CMD.ExecuteNonQuery()
            ' Nothing from either pass is committed until this point.
            trans.Commit()
            CONN.Close()
        Catch er
            MsgBox("Advise Fensabex a transaction error occured btnPost of frmDisbursment. the transaction has been rolled back.  Try again.  The error is " &
                   er.Message)
            ' Undoes every insert, update and delete of both passes.
            trans.Rollback()
            CONN.Close()
        End Try

        'Normalize the variables to their beginning value

        BSvchrs.Filter = ""
        ' Runs after both the commit and the rollback paths. The table is emptied and then
        ' reloaded by the Shown handler, which also resets the check number and the date.
        BSvchrs.DataSource = Nothing
        BSvchrs.Clear()
        ds.Tables("VCHRMAST").Rows.Clear()
        dgVchrMast.DataSource = Nothing
        dgVchrMast.Rows.Clear()
        MsgBox("POSTING COMPLETE")
        frmDisbursments_Shown(Nothing, Nothing)
        btnPost.Enabled = True

    End Sub

    ''' <summary>
    ''' Runs sql on the shared CMD using whatever Connection and Transaction it already carries.
    ''' Parameters bind by position, so values must follow the order of the question marks, and
    ''' Nothing is sent as DBNull.
    ''' </summary>
    Private Sub RunCmd(ByVal sql As String, ByVal ParamArray values() As Object)
        CMD.CommandText = sql
        CMD.Parameters.Clear()
        Try
            For Each v As Object In values
                CMD.Parameters.AddWithValue("?", If(v Is Nothing, DBNull.Value, v))
            Next
            CMD.ExecuteNonQuery()
        Finally
            ' Cleared even when execution throws, so a failed statement does not leave parameters
            ' behind for the next user of CMD.
            CMD.Parameters.Clear()
        End Try
    End Sub

End Class
