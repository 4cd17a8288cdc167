Imports System.Data.OleDb
Partial Public Class frmNotesPayable
    Inherits Form
    ''' <summary>
    ''' Shared command used by almost every method here. Each use resets CommandText and Parameters,
    ''' while the Connection set earlier stays in place. OLE DB parameters are positional, so the
    ''' order of the AddWithValue calls must match the order of the ? placeholders; the names passed
    ''' are ignored.
    ''' </summary>
    Dim CMD As New OleDbCommand
    ''' <summary>
    ''' Shared adapter whose SelectCommand is repointed to CMD for each query. btnPostTrans_Click
    ''' depends on it holding the postpayables select, because the command builder derives its
    ''' insert, update and delete commands from that select.
    ''' </summary>
    Private WithEvents DA As New OleDbDataAdapter
    ''' <summary>
    ''' Holds every table this form loads: vendmast, VENDSTATEMENT, POSTPBLS and ActList.
    ''' </summary>
    Dim DS As New DataSet
    Dim SQ As String
    ''' <summary>
    ''' Kept in a field so btnPostTrans_Click can reissue the exact select that DistGridSetup used
    ''' to fill POSTPBLS.
    ''' </summary>
    Dim SQPBLS As String
    Dim SQVEND As String
    Private WithEvents CmdBldr As New OleDbCommandBuilder
    ''' <summary>
    ''' The selection dialog drives the form through its UserEscape and UserSelect events; nothing
    ''' is loaded until UserSelect fires.
    ''' </summary>
    Private WithEvents FindVend As dlgFindVend
    Dim ReturnFromFindVend As Boolean = False
    Dim BSvend As BindingSource
    Dim vendnum As String
    Dim vendname As String
    Dim vendtype As String
    ''' <summary>
    ''' Seeded from the vendor's apbal. GetTransactions then walks it backwards through the history,
    ''' so after that method it holds the balance before the earliest row, not the current one.
    ''' </summary>
    Dim runningbal As Decimal
    Dim BShist As New BindingSource
    Private WithEvents BSap As BindingSource
    Public ParentName As String
    ''' <summary>
    ''' Transdate, Transnum, TotAmt and TypeTrans are filled by the entry handlers on pnlCharges.
    ''' They must all be set before DistGridSetup builds the distribution rows and before
    ''' btnPostTrans_Click writes them.
    ''' </summary>
    Dim Transdate As Date
    Dim Transnum As String
    Dim DueDate As Date
    Dim DiscDate As Date
    Dim Discount As Decimal
    Dim TotAmt As Decimal
    Dim JorNum As String
    Dim LiabActnum As String
    Dim ActName As String
    Dim AcctNum As String
    Dim VendTerms As String
    Dim CutOff As Integer
    Dim TypeTrans As String
    Dim TransType As String
    Dim BSpostpbls As New BindingSource

    ''' <summary>
    ''' Opens the note-holder picker as a modeless owned form, offset from this form's corner. Show
    ''' returns at once, and the real loading happens later in FindVend_UserSelect.
    ''' </summary>
    Private Sub frmNotesPayable_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ReturnFromFindVend = True
        FindVend = New dlgFindVend("NOTEHOLDER")
        Me.AddOwnedForm(FindVend)
        FindVend.Left = Me.Left + 75
        FindVend.Top = Me.Top + 30
        FindVend.Width = 400
        FindVend.Height = 200
        FindVend.Show()

    End Sub
    ''' <summary>
    ''' Escape in the picker closes both the picker and this form.
    ''' </summary>
    Private Sub FindVend_UserEscape() Handles FindVend.UserEscape
        If FindVend IsNot Nothing Then
            FindVend.Close()
            Me.RemoveOwnedForm(FindVend)
        End If
        Me.Close()

    End Sub
    ''' <summary>
    ''' Loads the chosen vendor's master row, reads its balance, liability account and cutoff, then
    ''' binds the detail boxes and rebuilds the history grid. Rows(0) assumes the select returned
    ''' the vendor's row.
    ''' </summary>
    Private Sub FindVend_UserSelect(ByVal _vendnum As Object, ByVal _vendname As Object, ByVal _vendtype As Object) Handles FindVend.UserSelect
        vendnum = _vendnum
        vendname = _vendname
        vendtype = _vendtype


        Me.RemoveOwnedForm(FindVend)
        txtPriAddress.Focus()
        If FindVend IsNot Nothing Then
            FindVend.Close()
            Me.RemoveOwnedForm(FindVend)
        End If
        lblIns2.Visible = False
        lblIns.Visible = True
        SQVEND = "Select * FROM vendmast where vendnum = ?"
        CMD.Connection = CONN
        CMD.CommandText = SQVEND
        CMD.Parameters.Clear()
        CMD.Parameters.AddWithValue("vendnum", vendnum)
        DA.SelectCommand = CMD
        CONN.Open()
        If DS.Tables("vendmast") IsNot Nothing Then DS.Tables("vendmast").Clear()
        DA.Fill(DS, "vendmast")
        ' apbal is the current balance that GetTransactions uses as the newest row's balance.
        ' liabacct becomes the account for the head distribution row and for the voucher's GL
        ' account.
        runningbal = DS.Tables("vendmast").Rows(0).Item("apbal")
        LiabActnum = DS.Tables("vendmast").Rows(0).Item("liabacct")
        ' A missing InvCutOff falls back to 31.
        If IsDBNull(DS.Tables("vendmast").Rows(0).Item("InvCutOff")) = False Then
            CutOff = DS.Tables("vendmast").Rows(0).Item("InvCutOff")
        Else
            CutOff = 31
        End If
        CONN.Close()

        BindVendMast()
        GetTransactions()
        btnPostChgs.Focus()

    End Sub
    ''' <summary>
    ''' Binds the detail boxes to the vendmast table only once. A second run would add a duplicate
    ''' Text binding to the same control, which WinForms rejects, so the Count check makes later
    ''' calls a no-op.
    ''' </summary>
    Sub BindVendMast()
        If txtVendNum.DataBindings.Count > 0 Then
            Exit Sub
        End If
        txtVendNum.DataBindings.Add(New Binding("Text", DS, "vendmast.vendnum"))
        txtVendname.DataBindings.Add(New Binding("Text", DS, "vendmast.vendname"))
        txtPriAddress.DataBindings.Add(New Binding("Text", DS, "vendmast.priaddress"))
        txtPriAddress2.DataBindings.Add(New Binding("Text", DS, "vendmast.priaddress2"))
        txtPriCity.DataBindings.Add(New Binding("Text", DS, "vendmast.pricity"))
        txtPriState.DataBindings.Add(New Binding("Text", DS, "vendmast.pristate"))
        txtPrizip.DataBindings.Add(New Binding("Text", DS, "vendmast.prizip"))
        txtPh1.DataBindings.Add(New Binding("Text", DS, "vendmast.ph1"))
        txtVendType.DataBindings.Add(New Binding("Text", DS, "vendmast.vendtype"))
        txtApBal.DataBindings.Add(New Binding("Text", DS, "vendmast.apbal"))
        ' Reformats the bound balance as currency; for example, 1234.5 shows as $1,234.50 under a
        ' US culture.
        txtApBal.Text = Format(CDec(txtApBal.Text), "C2")
        txtVendMemo.DataBindings.Add(New Binding("Text", DS, "vendmast.vendmemo"))
    End Sub
    
    ''' <summary>
    ''' Rebuilds the vendor statement through the VENDSTATEMENT database table. It empties the
    ''' table, copies this vendor's notespbl and CASHJOUR rows into it, reads it back sorted by
    ''' date, then computes a running balance backwards from apbal.
    ''' </summary>
    Private Sub GetTransactions()

        Dim debit As Double
        Dim credit As Double
        Dim notempty As Boolean

        Dim CMDRDR As New OleDbCommand
        Dim RDR As OleDbDataReader
        Dim SQINS As String
        Dim RefNum As String
        Dim TblRef As String
        Dim TransType As String
        dgTransactions.AutoGenerateColumns = False
        CMD.Connection = CONN
        dgTransactions.Visible = False
        Me.Refresh()
        ' Drops the local copy so the later Fill builds a fresh table instead of appending to the
        ' previous vendor's rows.
        If DS.Tables.Contains("VENDSTATEMENT") Then
            DS.Tables.Remove("VENDSTATEMENT")
        End If

        If DS.Tables("VENDSTATEMENT") IsNot Nothing Then
            DS.Tables.Remove("VENDSTATEMENT")
        End If
        ' Empties the whole VENDSTATEMENT table, not just this vendor's rows, so the table only
        ' ever holds the statement currently being built.
        SQ = "delete from VENDSTATEMENT"
        If CONN.State = ConnectionState.Closed Then
            CONN.Open()
        End If
        CMD.CommandText = SQ
        CMD.Parameters.Clear()
        CMD.ExecuteNonQuery()
        CONN.Close()
        If BSap IsNot Nothing Then
            BSap.DataSource = Nothing
        End If
        dgTransactions.DataSource = Nothing
        SQ = "select * from notespbl where [vendnum] = ?"
        CONN.Open()
        ' The reader runs on RdrConn while the inserts go through CONN, so the open reader and the
        ' insert commands use separate connections.
        If RdrConn.State = ConnectionState.Closed Then
            RdrConn.Open()
        End If
        CMDRDR.Connection = RdrConn
        CMDRDR.CommandText = SQ
        CMDRDR.Parameters.Clear()
        CMDRDR.Parameters.AddWithValue("vendnum", vendnum)
        RDR = CMDRDR.ExecuteReader
        While RDR.Read
            With RDR
                ' Splits the signed actval into two positive amounts. For example, 250 gives
                ' credit 250 and debit 0, while -100 gives debit 100 and credit 0.
                If .Item("ACTVAL") > 0 Then
                    credit = .Item("actval")
                    debit = 0
                Else
                    debit = .Item("actval") * -1
                    credit = 0
                End If
                SQINS = "insert into VENDSTATEMENT (JorNum,vendnum,transtype,TRANSDATE,"
                SQINS += "REFNUM,DEBIT,CREDIT, PayRef) values"
                SQINS = SQINS & " (?,?,?,?,?,?,?,?)"
                CMD.Connection = CONN
                CMD.CommandText = SQINS
                CMD.Parameters.Clear()
                CMD.Parameters.AddWithValue("JorNum", .Item("Jornum") & "")
                CMD.Parameters.AddWithValue("vendnum", .Item("vendnum") & "")
                CMD.Parameters.AddWithValue("transtype", .Item("TransType") & "")
                CMD.Parameters.AddWithValue("TRANSDATE", Format(.Item("Transdate"), "Short Date"))
                CMD.Parameters.AddWithValue("REFNUM", .Item("Transnum") & "")
                ' The two variables go into the opposite columns, so a positive actval lands in
                ' DEBIT, shown as "Debit (charge)". Charges posted by btnPostTrans_Click store a
                ' positive actval in notespbl and therefore appear here as debits.
                CMD.Parameters.AddWithValue("DEBIT", credit)
                CMD.Parameters.AddWithValue("CREDIT", debit)
                CMD.Parameters.AddWithValue("PayRef", .Item("Payref") & "")
                CMD.ExecuteNonQuery()
            End With
        End While
        RDR.Close()
        CONN.Close()
        RdrConn.Close()

        'select and write all cashjour trans that involve this vendor to temp file
        
        SQ = "select * from CASHJOUR where vendnum = ?"
        ' CASHJOUR rows follow the same sign rule and are marked with TBLREF CASHJOUR; notespbl
        ' rows carry PayRef instead.
        CONN.Open()
        RdrConn.Open()
        CMDRDR.Connection = RdrConn
        CMDRDR.CommandText = SQ
        CMDRDR.Parameters.Clear()
        CMDRDR.Parameters.AddWithValue("vendnum", vendnum)
        RDR = CMDRDR.ExecuteReader
        While RDR.Read
            With RDR
                TblRef = "CASHJOUR"
                TransType = .Item("transtype")
                RefNum = .Item("transnum")
                If .Item("actval") > 0 Then
                    credit = .Item("actval")
                    debit = 0
                Else
                    debit = .Item("actval") * -1
                    credit = 0
                End If
                SQINS = "insert into VENDSTATEMENT (JorNum,vendNum,TRANSTYPE,TRANSDATE,"
                SQINS += "REFNUM,DEBIT,CREDIT,TBLREF) values"
                SQINS = SQINS & " (?,?,?,?,?,?,?,?)"
                CMD.Connection = CONN
                CMD.CommandText = SQINS
                CMD.Parameters.Clear()
                CMD.Parameters.AddWithValue("JorNum", .Item("Jornum") & "")
                CMD.Parameters.AddWithValue("vendNum", .Item("vendnum") & "")
                CMD.Parameters.AddWithValue("TRANSTYPE", .Item("TransType") & "")
                CMD.Parameters.AddWithValue("TRANSDATE", Format(.Item("transdate"), "Short Date"))
                CMD.Parameters.AddWithValue("REFNUM", RefNum)
                CMD.Parameters.AddWithValue("DEBIT", credit)
                CMD.Parameters.AddWithValue("CREDIT", debit)
                CMD.Parameters.AddWithValue("TBLREF", TblRef)
                CMD.ExecuteNonQuery()
            End With
        End While
        RDR.Close()
        CONN.Close()
        RdrConn.Close()


        ' The balance loop below walks from the last row to the first, so it depends on this
        ' oldest-to-newest order, with jornum breaking ties on the same date.
        SQ = "select * from VENDSTATEMENT order by TRANSDATE, jornum"
        CMD.Connection = CONN
        CMD.CommandText = SQ
        CMD.Parameters.Clear()
        DA.SelectCommand = CMD

        CONN.Open()
        DA.Fill(DS, "VENDSTATEMENT")
        CONN.Close()


        ' With no history, the grid is shown empty, because its DataSource was already cleared
        ' above.
        If DS.Tables("VENDSTATEMENT").Rows.Count = 0 Then
            notempty = False
            dgTransactions.Visible = True
            Me.Refresh()
            Exit Sub
        Else
            notempty = True
        End If
        BSap = New BindingSource
        BSap.DataSource = DS.Tables("VENDSTATEMENT")


        BSap.MoveLast()
        ' Index 5 is Column5 because the columns were added in the order 1, 2, 3, 4, 6, 5.
        With dgTransactions.Columns(5)
            .HeaderText = "Balance"
            .DataPropertyName = "Balance"
        End With
        ' The newest row's balance is the current apbal. Each step back subtracts that row's Debit
        ' and adds its Credit to get the balance before it. Example: apbal 500, rows oldest to
        ' newest are debit 400, debit 200, credit 100. The last row gets 500, the middle row gets
        ' 500 + 100 = 600, and the first row gets 600 - 200 = 400.
        BSap.Current("balance") = runningbal

        Do Until BSap.Position < 0
            runningbal = runningbal - BSap.Current("Debit") + BSap.Current("Credit")
            ' Zeros become DBNull only after the row's amounts have been used in the arithmetic,
            ' so the grid shows a blank cell instead of $0.00.
            If BSap.Current("Credit") = 0 Then BSap.Current("Credit") = DBNull.Value
            If BSap.Current("Debit") = 0 Then BSap.Current("Debit") = DBNull.Value
            ' Stops at the first row before MovePrevious, which could not move further.
            If BSap.Position = 0 Then Exit Do
            BSap.MovePrevious()
            BSap.Current("balance") = runningbal
        Loop
        ' Leaves the newest row current when the grid is bound.
        BSap.MoveLast()
        dgTransactions.AutoGenerateColumns = False
        dgTransactions.DataSource = BSap
        dgTransactions.ClearSelection()
        dgTransactions.Visible = True


    End Sub
    ''' <summary>
    ''' A valid date is stored in Transdate and focus moves to the reference number; the Future and
    ''' BackDate flags are ignored.
    ''' </summary>
    Private Sub SmartDate1_ReturnDate(ByVal DateOut As Date, ByVal ValidDate As Boolean, ByVal Future As Boolean, ByVal BackDate As Boolean) Handles SmartDate1.ReturnDate
        If ValidDate Then
            SmartDate1.Text = DateOut
            Transdate = DateOut
            txtTransnum.Focus()
        Else
            MsgBox("Invalid Date")
            SmartDate1.Text = ""
            SmartDate1.Focus()
        End If

    End Sub
    ''' <summary>
    ''' Stores the voucher date in DueDate, although btnPostVchr_Click reads SmartDate2.Text
    ''' directly.
    ''' </summary>
    Private Sub SmartDate2_ReturnDate(ByVal DateOut As Date, ByVal ValidDate As Boolean, ByVal Future As Boolean, ByVal BackDate As Boolean) Handles SmartDate2.ReturnDate
        If ValidDate Then
            SmartDate2.Text = DateOut
            DueDate = DateOut
            txtVchrAmt.Focus()
        Else
            MsgBox("Invalid Date")
            SmartDate2.Text = ""
            SmartDate2.Focus()
        End If

    End Sub
    Private Sub txtVchrAmt_UsrEntry(ByVal Ctrl As Object, ByVal er As String) Handles txtVchrAmt.UsrEntry

        btnPostVchr.Focus()
    End Sub
    ''' <summary>
    ''' One handler serves two boxes and tells them apart by control name. For the amount box, CDec
    ''' throws on text that is not numeric.
    ''' </summary>
    Private Sub txtTransnum_UsrEntry(ByVal Ctrl As Object, ByVal er As String) Handles txtTransnum.UsrEntry, txtTotAmt.UsrEntry
        Select Case CType(Ctrl, TextBox).Name
            Case "txtTransnum"
                txtTransnum.Text = er
                Transnum = er
                cmbTypeTrans.Focus()
            Case "txtTotAmt"
                TypeTrans = cmbTypeTrans.SelectedItem
                If TypeTrans = "" Then MsgBox("Select a Type Transaction first.") : cmbTypeTrans.Focus() : Exit Sub
                If Not IsNumeric(er) Then MsgBox("Invalid Amount") : txtTotAmt.Text = "" : txtTotAmt.Focus() : Exit Sub
                txtTotAmt.Text = Format(CDec(er), "C2")
                TotAmt = CDec(er)
                ' Compares the formatted text with 1. Amounts under 1, such as zero, negatives or
                ' 0.50, stop here before any distribution rows exist, but TotAmt has already been
                ' assigned.
                If txtTotAmt.Text < 1 Then
                    MsgBox("Do not use negative entrees with NOTES PAYABLE. Select a Type Transacton of CREDIT instead.")
                    Exit Sub
                End If
                ' Looks up the liability account's name for the head distribution row. It must run
                ' before DistGridSetup because it overwrites CMD's text and parameters.
                ActName = GetAcctName(LiabActnum)
                DistGridSetup()

        End Select

    End Sub

    Private Sub cmbTypeTrans_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbTypeTrans.DropDownClosed
        ' The amount entry reads the chosen item again, so one chosen with the keyboard counts too.
        TypeTrans = cmbTypeTrans.SelectedItem
        txtTotAmt.Focus()

    End Sub
   
    Sub DistGridSetup()


        'turn NEXT JOURNAL number into current
        JorNum = NextNum("JOURNAL", True)

        ' Builds the in-memory POSTPBLS journal: a head row on the liability account plus one
        ' blank distribution row, all under the journal number produced just above.
        SQPBLS = "select * from postpayables where jornum = ?"
        CMD.Connection = CONN
        CMD.CommandText = SQPBLS
        CMD.Parameters.Clear()
        CMD.Parameters.AddWithValue("jornum", JorNum)
        DA.SelectCommand = CMD
        CONN.Open()
        DA.Fill(DS, "POSTPBLS")
        ' FillSchema adds the source key and constraints to POSTPBLS; the command builder needs
        ' the key to generate update and delete commands at posting time.
        DA.FillSchema(DS, SchemaType.Source, "POSTPBLS")
        CONN.Close()
        BSpostpbls.DataSource = DS.Tables("POSTPBLS")
        dgPblDist.DataSource = BSpostpbls
        Dim DRhead As DataRow = DS.Tables("POSTPBLS").NewRow
        DRhead("jornum") = JorNum
        DRhead("entitynum") = vendnum
        Select Case TypeTrans
            Case "New Charges"
                TransType = "CHARGE"
                DRhead("transtype") = "CHARGE"
            Case "Post Interest"
                TransType = "INTEREST"
                DRhead("transtype") = "INTEREST"
            Case "Post Credit"
                TransType = "CREDIT"

                DRhead("transtype") = "CREDIT"

        End Select

        DRhead("transnum") = Transnum
        DRhead("TRANSDATE") = Transdate

        DRhead("actnum") = LiabActnum
        DRhead("actname") = ActName

        ' Charges and interest credit the liability, while a credit debits it. For example, TotAmt
        ' 1000 as New Charges gives actval -1000, debit 0 and credit 1000, so the distribution
        ' rows must total a debit of 1000 to balance.
        DRhead("actval") = TotAmt
        Select Case TypeTrans
            Case "New Charges"
                DRhead("actval") = TotAmt * -1
                DRhead("debit") = 0
                DRhead("credit") = TotAmt
            Case "Post Interest"
                DRhead("actval") = TotAmt * -1
                DRhead("debit") = 0
                DRhead("credit") = TotAmt
            Case "Post Credit"
                DRhead("actval") = TotAmt
                DRhead("debit") = TotAmt
                DRhead("credit") = 0
        End Select

        DRhead("poststat") = "PENDING"
        DS.Tables("POSTPBLS").Rows.Add(DRhead)
        ' Adds the first distribution row at index 1, just after the head row at index 0, and puts
        ' the cursor in its ActNum cell.
        dgPblDist_UserAddRow(1)
        dgPblDist.DataSource = DS.Tables("POSTPBLS")


        dgPblDist.Focus()

    End Sub
    ''' <summary>
    ''' Appends a blank PENDING row with zero debit and credit, then focuses the ActNum cell of row
    ''' RowNum. The zeros keep the totals loop in dgPblDist_UserEscape working, and rows that stay
    ''' at zero are later deleted as empty.
    ''' </summary>
    Private Sub dgPblDist_UserAddRow(ByVal RowNum As Integer) Handles dgPblDist.UserAddRow

        Dim DRnew As DataRow = DS.Tables("POSTPBLS").NewRow
        DRnew("jornum") = JorNum
        DRnew("entitynum") = vendnum
        DRnew("transtype") = "PURCH/CRMEM"
        DRnew("transnum") = Transnum
        DRnew("TRANSDATE") = Transdate

        DRnew("debit") = 0
        DRnew("CREDIT") = 0
        DRnew("poststat") = "PENDING"
        DS.Tables("POSTPBLS").Rows.Add(DRnew)
        dgPblDist.DataSource = DS.Tables("POSTPBLS")
        dgPblDist.CurrentCell = dgPblDist.Item(0, RowNum)
    End Sub

    ''' <summary>
    ''' Handles entry in the ActNum column. If the first three characters are digits, the entry is
    ''' treated as an account number and looked up. Otherwise it is used as search text: for
    ''' example, "cash" lists every account whose name matches %cash% in ListBox1, and the cell is
    ''' cleared so the user types the chosen number.
    ''' </summary>
    Private Sub dgPblDist_UserEnter(ByVal row As Integer, ByVal cell As Integer) Handles dgPblDist.UserEnter
        ListBox1.Visible = False

        Dim entry As String
        Dim DR As DataRow
        If cell = 0 Then 'Actnum
            entry = dgPblDist.Rows(row).Cells(cell).Value
            If cell = 0 Then
                If IsNumeric(Mid(entry, 1, 3)) Then
                    ActName = GetAcctName(entry)
                    ' GetAcctName yields Nothing when no account matches, because ExecuteScalar
                    ' returns nothing for an empty result.
                    If ActName = Nothing Then
                        MsgBox("Unable to match your entry. Try some search text.")
                        dgPblDist.Rows(row).Cells(0).Value = ""
                        dgPblDist.CurrentCell = dgPblDist.Item(0, row)
                    Else
                        dgPblDist.Rows(row).Cells(1).Value = ActName
                    End If
                Else
                    If DS.Tables("Actlist") IsNot Nothing Then
                        DS.Tables("ActList").Rows.Clear()
                    End If
                    ListBox1.Items.Clear()
                    ' The trial-balance table name is joined into the SQL; only the search text is
                    ' a parameter.
                    SQ = "select actnum,actname from [" & GlobVariables.CurrentTriBal & "] where actname like ?"
                    CMD.CommandText = SQ
                    CMD.Parameters.Clear()
                    CMD.Parameters.AddWithValue("actname", "%" & entry & "%")
                    DA.SelectCommand = CMD
                    DA.Fill(DS, "ActList")
                    CONN.Close()
                    ListBox1.Items.Clear()
                    ListBox1.Visible = True
                    For Each DR In DS.Tables("Actlist").Rows
                        ListBox1.Items.Add(DR("actnum") & "  " & DR("actname"))
                    Next
                    ListBox1.Items.Add("") : ListBox1.Items.Add("Enter approprate ActNum in")
                    ListBox1.Items.Add(" fleld below, or try again.")
                    ' Clears the underlying row's actnum so the search text is not kept as an
                    ' account number.
                    DS.Tables("POSTPBLS").Rows(row)("actnum") = ""
                    dgPblDist.CurrentCell = dgPblDist.Item(cell, row)
                    Exit Sub
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Finishing entry adds one more blank row, totals debits and credits, and sets each row's
    ''' actval to debit minus credit. Posting is enabled only when the totals match. Example: head
    ''' credit 1000 and a distribution debit 1000 total equally, the head actval becomes -1000, and
    ''' the blank rows end at actval 0.
    ''' </summary>
    Private Sub dgPblDist_UserEscape(ByVal sender As Object) Handles dgPblDist.UserEscape

        Dim DR As DataRow
        Dim Debits As Decimal = 0
        Dim Credits As Decimal = 0
        Dim difference As Decimal = 0

        dgPblDist_UserAddRow(0)
        For Each DR In DS.Tables("POSTPBLS").Rows
            Debits += DR("debit")
            Credits = Credits + DR("credit")
            DR("actval") = DR("debit") - DR("credit")
        Next
        txtTotDebits.Text = Format(Debits, "C2")
        txtTotCredits.Text = Format(Credits, "C2")

        ' When out of balance, btnPostTrans stays disabled and the user can keep editing.
        If Debits - Credits <> 0 Then
            MsgBox("Distributions out of balance.")
            Exit Sub
        End If
        ' Runs backwards because deleting a newly added row removes it from the collection
        ' outright, which would shift later indexes. This sweep removes the blank rows.
        For X = DS.Tables("POSTPBLS").Rows.Count - 1 To 0 Step -1
            If DS.Tables("POSTPBLS").Rows(X)("actval") = 0 Then _
               DS.Tables("POSTPBLS").Rows(X).Delete()
        Next

        
        btnPostTrans.Enabled = True
        btnPostTrans.Focus()
        btnPostTrans.BackColor = Color.Pink
        dgPblDist.ClearSelection()

    End Sub
    ''' <summary>
    ''' Creates a pending payment voucher: a VoucherMast header and one VoucherDetail line, both for
    ''' the entered amount with zero discount and charged to the liability account. The two inserts
    ''' run as separate commands, each opening and closing CONN, and the form then closes.
    ''' </summary>
    Private Sub btnPostVchr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPostVchr.Click
        If IsDate(SmartDate2.Text) = False Then
            MsgBox("Invalid Voucher Date")
            Exit Sub
        End If
        If IsNumeric(txtVchrAmt.Text) = False Then
            MsgBox("Invalid Voucher Amount")
            Exit Sub
        End If

        Dim VchrNum As String
        VchrNum = NextNum("VOUCHER", True)

        Dim source As String
        Dim VchrJorNum As String

        source = "NOTEPMT"
        'create NEW voucher
        SQ = "insert into VoucherMast(Source,VchrNum,VendNum,Vendname,"
        ' The eighth column value is written as a literal 'PENDING', so GLACCOUNT is the ninth and
        ' last parameter.
        SQ += "TotInv,TotDisc,NetChk,SuplRpt,Status,GLACCOUNT) values"
        SQ = SQ & "(?,?,?,?,?,?,?,?,"
        SQ += "'PENDING',"
        SQ = SQ & "?)"


        CONN.Open()
        CMD.CommandText = SQ
        CMD.Parameters.Clear()
        CMD.Parameters.AddWithValue("Source", source)
        CMD.Parameters.AddWithValue("VchrNum", VchrNum & "")
        CMD.Parameters.AddWithValue("VendNum", vendnum & "")
        CMD.Parameters.AddWithValue("Vendname", vendname & "")
        CMD.Parameters.AddWithValue("TotInv", CDec(txtVchrAmt.Text))
        CMD.Parameters.AddWithValue("TotDisc", 0)
        CMD.Parameters.AddWithValue("NetChk", CDec(txtVchrAmt.Text))
        CMD.Parameters.AddWithValue("SuplRpt", 0)
        CMD.Parameters.AddWithValue("GLACCOUNT", LiabActnum & "")
        CMD.ExecuteNonQuery()
        CONN.Close()

        ' The detail line gets its own journal number, separate from the voucher number.
        VchrJorNum = NextNum("JOURNAL", True)
        SQ = "insert into VoucherDetail(jornum,VchrNum,VendNum,Vendname,TransDate,TransNum,"
        SQ += "ActVal,Discount,NetPmt,PostStat,GLACCT) values"
        SQ = SQ & "(?,?,?,?,?,?,"
        SQ = SQ & "?,?,?," 'NetPmt
        SQ = SQ & "'PENDING',"
        SQ = SQ & "?)"

        CONN.Open()
        CMD.CommandText = SQ
        CMD.Parameters.Clear()
        CMD.Parameters.AddWithValue("jornum", VchrJorNum & "")
        CMD.Parameters.AddWithValue("VchrNum", VchrNum & "")
        CMD.Parameters.AddWithValue("VendNum", vendnum & "")
        CMD.Parameters.AddWithValue("Vendname", vendname & "")
        CMD.Parameters.AddWithValue("TransDate", SmartDate2.Text)
        ' The TransNum column receives the source tag NOTEPMT, not a document number.
        CMD.Parameters.AddWithValue("TransNum", source)
        CMD.Parameters.AddWithValue("ActVal", CDec(txtVchrAmt.Text))
        CMD.Parameters.AddWithValue("Discount", 0)
        CMD.Parameters.AddWithValue("NetPmt", CDec(txtVchrAmt.Text))
        CMD.Parameters.AddWithValue("GLACCT", LiabActnum & "")
        CMD.ExecuteNonQuery()
        CONN.Close()
        MsgBox("Voucher Created")
        Me.Close()
    End Sub
    Private Sub btnPostChgs_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPostChgs.Click
        
        ' The charge and payment panels are shown one at a time.
        pnlCharges.Visible = True
        pnlPayment.Visible = False
        SmartDate1.Focus()

    End Sub
    Private Sub btnPayment_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPayment.Click
        
        pnlPayment.Visible = True
        pnlCharges.Visible = False
        SmartDate2.Focus()

    End Sub

    ''' <summary>
    ''' Mono's Close validates every child, and the AP balance box shows currency text ("$0.00")
    ''' that its binding cannot read back, so the screen never closed; .NET's Close validates only
    ''' the active control, and so does this.
    ''' </summary>
    Public Overrides Function ValidateChildren() As Boolean
        Return Validate()
    End Function
    Private Sub btnExitIcon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExitIcon.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Returns the account name for Actnum, or Nothing if none matches. It reuses CMD, overwriting
    ''' its text and parameters, and always leaves CONN closed, even when the caller had opened it.
    ''' </summary>
    Function GetAcctName(ByVal Actnum As String) As String
        If CONN.State = ConnectionState.Closed Then
            CONN.Open()
        End If
        CMD.CommandText = "select actname from [" & GlobVariables.CurrentTriBal & "] where actnum = ?"
        CMD.Parameters.Clear()
        CMD.Parameters.AddWithValue("actnum", Actnum & "")
        GetAcctName = CMD.ExecuteScalar
        CONN.Close()
    End Function

    Private Sub rbOpenTrans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbMemo.Click, rbOpenTrans.Click

        ' The memo box and the grid share the same location, so only one is visible at a time.
        Select Case CType(sender, RadioButton).Name
            Case "rbMemo"
                dgTransactions.Visible = False
                txtVendMemo.Visible = True
            Case "rbOpenTrans"
                dgTransactions.Visible = True
                txtVendMemo.Visible = False
        End Select
    End Sub

    Private Sub cmbTypeTrans_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbTypeTrans.SelectedIndexChanged

    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        ' Cancel closes the whole form, not only the charges panel.
        Me.Close()


    End Sub

    ''' <summary>
    ''' Posts the balanced journal in one OLE DB transaction: it writes the POSTPBLS rows, adds
    ''' TotAmt (less it for a credit) to the vendor's apbal, and inserts the notespbl history row.
    ''' On any error, all three are rolled back together.
    ''' </summary>
    Private Sub btnPostTrans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPostTrans.Click

        Dim Reply As Boolean = False
        CONN.Open()
        Dim TRAN As OleDbTransaction
        TRAN = CONN.BeginTransaction
        CMD.CommandText = SQPBLS
        CMD.Parameters.Clear()
        CMD.Parameters.AddWithValue("jornum", JorNum)
        DA.SelectCommand = CMD
        ' Every command on a connection with an open local transaction must carry that
        ' transaction. That is why CMD and each builder-generated command are given TRAN here.
        CMD.Transaction = TRAN
        CmdBldr.DataAdapter = DA
        ' RefreshSchema makes the builder regenerate its commands from the current SelectCommand
        ' instead of reusing ones cached from an earlier post.
        CmdBldr.RefreshSchema()
        CmdBldr.GetInsertCommand.Transaction = TRAN
        CmdBldr.GetDeleteCommand.Transaction = TRAN
        CmdBldr.GetUpdateCommand.Transaction = TRAN


        Try
            ' Sends the Added rows as inserts and leaves them Added, so a retry after a rollback
            ' inserts them again.
            DA.AcceptChangesDuringUpdate = False
            DA.Update(DS.Tables("POSTPBLS"))

            ' TotAmt is the positive amount as entered. Charges and interest add it, while a
            ' credit subtracts it.
            SQ = "update vendmast set apbal = apbal + ? where vendnum = ?"
            CMD.CommandText = SQ
            CMD.Parameters.Clear()
            CMD.Parameters.AddWithValue("apbal", If(TransType = "CREDIT", -TotAmt, TotAmt))
            CMD.Parameters.AddWithValue("vendnum", vendnum & "")
            CMD.ExecuteNonQuery()

            ' Stores the same signed amount as actval, so GetTransactions later shows a charge in
            ' the statement's DEBIT column and a credit in its CREDIT column.
            SQ = "insert into notespbl (jornum,vendnum,vendname,transdate,transnum,actval,transtype) values "
            SQ = SQ & "(?,?,?,?,?,"
            SQ = SQ & "?,?)"

            CMD.CommandText = SQ
            CMD.Parameters.Clear()
            CMD.Parameters.AddWithValue("jornum", JorNum & "")
            CMD.Parameters.AddWithValue("vendnum", vendnum & "")
            CMD.Parameters.AddWithValue("vendname", vendname & "")
            CMD.Parameters.AddWithValue("transdate", CStr(Transdate))
            CMD.Parameters.AddWithValue("transnum", Transnum & "")
            CMD.Parameters.AddWithValue("actval", If(TransType = "CREDIT", -TotAmt, TotAmt))
            CMD.Parameters.AddWithValue("transtype", TransType & "")
            CMD.ExecuteNonQuery()

            TRAN.Commit()
            CONN.Close()
        Catch myerror As Exception
            ' After a rollback the form is left as it is, so the posting can be tried again.
            MsgBox("Advise Fensabex a transaction error occured btnPostTrans of frmNotesPayable. the transaction has been rolled back.  Try again.  The error is " & myerror.Message)
            TRAN.Rollback()
            CONN.Close()
            Exit Sub
        End Try
        btnPostTrans.BackColor = SystemColors.GradientInactiveCaption
        ' No closes the form. Yes clears the screen and reopens the note-holder picker.
        If MsgBox("Post Another", vbYesNo) = vbNo Then
            Me.Close()
            Exit Sub
        Else
            lblIns2.Visible = True
            lblIns.Visible = False
            DeleteAll()

        End If
        FindVend = New dlgFindVend("NOTEHOLDER")
        ReturnFromFindVend = True
        Me.AddOwnedForm(FindVend)
        FindVend.Left = Me.Left + 80
        FindVend.Top = Me.Top + 30
        FindVend.Width = 400
        FindVend.Height = 200
        FindVend.Show()


    End Sub
    ''' <summary>
    ''' Blanks every TextBox and ComboBox in the charges panel and on the form, and empties the
    ''' statement and POSTPBLS tables so the next selection starts with empty grids. The table
    ''' resets sit inside the control loop and repeat for each control with the same result.
    ''' </summary>
    Sub DeleteAll()
        Dim Ctrls As Control
        For Each Ctrls In Me.pnlCharges.Controls
            If TypeOf Ctrls Is TextBox Then
                Ctrls.Text = ""
            End If
            If TypeOf Ctrls Is ComboBox Then
                Ctrls.Text = ""
            End If
        Next
        For Each Ctrls In Me.Controls
            If TypeOf Ctrls Is TextBox Then
                Ctrls.Text = ""
            End If
            If TypeOf Ctrls Is ComboBox Then
                Ctrls.Text = ""
            End If
            If DS.Tables("vendstatement") IsNot Nothing Then
                DS.Tables("vendstatement").Rows.Clear()
            End If
            dgTransactions.DataSource = Nothing
            dgTransactions.Rows.Clear()
            dgPblDist.DataSource = Nothing
            DS.Tables("POSTPBLS").Clear()
        Next

    End Sub

End Class
