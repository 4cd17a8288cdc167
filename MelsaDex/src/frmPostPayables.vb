''' <summary>
''' Drives the payables posting workflow around one shared DataSet. Showing the form opens a vendor
''' search dialog, and choosing a vendor loads its vendmast row, binds the vendor fields, rebuilds
''' the statement grid and fills the terms list. The user then moves through document date,
''' reference number, terms and amount, and each handler stores its value in a form field and moves
''' focus to the next input. Entering the amount takes a new journal number and seeds the
''' PostPayables distribution table with the liability line and a blank line. Pressing Escape in the
''' grid checks the balance, and posting writes every table in one database transaction. The vendor
''' must be selected before the amount is entered, because the liability account, cut-off and terms
''' are set at selection and DistGridSetup reads them.
''' </summary>
Public Class frmPostPayables

    ''' <summary>
    ''' Shared command that the account-name search in dgPblDist_UserEnter reuses; its CommandText
    ''' and parameters are replaced on every search.
    ''' </summary>
    Private CMD As New OleDb.OleDbCommand
    ''' <summary>
    ''' Adapter that the account search uses to fill the ActList table.
    ''' </summary>
    Private WithEvents DA As New OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Holds the vendmast, VENDSTATEMENT, PostPayables and ActList tables that the handlers below
    ''' pass between each other.
    ''' </summary>
    Private DS As New DataSet
    Private SQ As String
    ''' <summary>
    ''' Set in DistGridSetup and reused by btnPostAr_Click to build the saving adapter, so posting
    ''' only works after the distribution grid has been set up.
    ''' </summary>
    Private SQPBLS As String
    Private SQVEND As String
    Private WithEvents CmdBldr As New OleDb.OleDbCommandBuilder
    ''' <summary>
    ''' Search dialog whose UserSelect and UserEscape events drive vendor selection; a new instance
    ''' replaces it after each post.
    ''' </summary>
    Private WithEvents FindVend As New dlgFindVend("VENDOR")
    Private ReturnFromFindVend As Boolean = False
    Private BSvend As BindingSource
    Private vendnum As String
    Private vendname As String
    Private vendtype As String
    ''' <summary>
    ''' Seeded from vendmast.apbal on vendor selection, then walked backwards row by row in
    ''' GetTransactions to derive each statement row's balance.
    ''' </summary>
    Private runningbal As Decimal
    Private BShist As New BindingSource
    Private WithEvents BSap As BindingSource
    Public ParentName As String
    Private Transdate As Date
    Private Transnum As String
    Private DueDate As Date
    Private Terms As String
    Private TotAmt As Decimal
    ''' <summary>
    ''' NORM lists purchase rows whose PAYCODE is not 'Z' with a running balance; HIST lists all
    ''' purchase rows plus CASHJOUR rows and shows Payref in the last column.
    ''' </summary>
    Private Mode As Modes = Modes.NORM

    Public Enum Modes
        NORM
        HIST
    End Enum

    ''' <summary>
    ''' Chosen from the sign of the entered total: a negative amount that the user confirms becomes
    ''' CREDIT, anything else PURCHASE.
    ''' </summary>
    Public Enum PostTypes
        PURCHASE
        CREDIT
    End Enum

    ''' <summary>
    ''' Fills the terms list from the txtstr column of SETUPTBL rows in the 'Terms' group; the
    ''' Finally block disposes the connection even if the reader throws.
    ''' </summary>
    Sub LoadTermsCombo()
        cmbVendTerms.Items.Clear()
        Dim SQ As String
        Dim CONN As OleDb.OleDbConnection = GetConnection
        Try
            CONN.Open()
            cmbVendTerms.Items.Clear()
            SQ = "SELECT * FROM SETUPTBL WHERE GroupName = 'Terms'"
            Using CMD As OleDb.OleDbCommand = GetCommand(SQ, CONN)
                Using DR As OleDb.OleDbDataReader = CMD.ExecuteReader
                    Do While DR.Read
                        cmbVendTerms.Items.Add(DR("txtstr").ToString)
                    Loop
                End Using
            End Using
        Finally
            If CONN IsNot Nothing Then CONN.Dispose()
        End Try
    End Sub
#Region " Post Transactions of various types "

    ''' <summary>
    ''' Opens the search dialog as an owned, non-modal window placed over this form; everything
    ''' after this happens in its event handlers.
    ''' </summary>
    Private Sub frmPostPayables_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ReturnFromFindVend = True
        AddOwnedForm(FindVend)
        FindVend.Left = Me.Left + 100
        FindVend.Top = Me.Top + 30
        FindVend.Width = 400
        FindVend.Height = 200
        FindVend.Show()
    End Sub

    ''' <summary>
    ''' Escape in the search dialog closes both the dialog and this form.
    ''' </summary>
    Private Sub FindVend_UserEscape() Handles FindVend.UserEscape
        'Escape exit if no vendor selected.
        If FindVend IsNot Nothing Then
            FindVend.Close()
            RemoveOwnedForm(FindVend)
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Parameters are untyped, so they arrive as Object and are converted when stored in the String
    ''' fields.
    ''' </summary>
    Private Sub FindVend_UserSelect(ByVal _vendnum, ByVal _vendname, ByVal _vendtype) Handles FindVend.UserSelect
        vendnum = _vendnum
        vendname = _vendname
        vendtype = _vendtype
        ' A note holder is rejected before the dialog closes, so the user can pick another vendor
        ' or escape.
        If vendtype = "NOTE HOLDER" Then
            MsgBox("Selected Vendor is a NoteHolder. Press Enter and then Escape")
            Exit Sub
        End If
        RemoveOwnedForm(FindVend)
        txtPriAddress.Focus()
        If FindVend IsNot Nothing Then
            FindVend.Close()
            RemoveOwnedForm(FindVend)
        End If
        lblIns2.Visible = False
        lblIns.Visible = True
        Using CONN As OleDb.OleDbConnection = GetConnection
            CONN.Open()
            SQVEND = "Select * FROM vendmast where vendnum = ?"
            Using DA As OleDb.OleDbDataAdapter = GetDataAdapter(SQVEND, CONN)
                DA.SelectCommand.Parameters.AddWithValue("vendnum", If(vendnum, ""))
                ' Clears the old vendor row first, so Rows(0) below is always the newly selected
                ' vendor; if no row matches, Rows(0) throws.
                If DS.Tables("vendmast") IsNot Nothing Then DS.Tables("vendmast").Clear()
                DA.Fill(DS, "vendmast")
            End Using
        End Using
        runningbal = DS.Tables("vendmast").Rows(0).Item("apbal")
        ' Keeps only the first four characters of liabacct; a null value or one shorter than four
        ' characters throws here.
        LiabActnum = DS.Tables("vendmast").Rows(0).Item("liabacct").Substring(0, 4)
        ' A null InvCutOff falls back to 31 as the cut-off passed to GetDueDate.
        If Not IsDBNull(DS.Tables("vendmast").Rows(0).Item("InvCutOff")) Then
            CutOff = DS.Tables("vendmast").Rows(0).Item("InvCutOff")
        Else : CutOff = 31
        End If
        ' The vendor's default terms, used for the provisional due date when the document date is
        ' entered.
        Terms = DS.Tables("vendmast").Rows(0).Item("vendterms")
        CONN.Close()
        ' Binding and the statement build must come after the fill and after runningbal is set,
        ' because both read them.
        BindVendMast()
        GetTransactions()
        LoadTermsCombo()
        txtDocDate.Focus()
    End Sub

    ''' <summary>
    ''' Adds the bindings only once; later vendor selections refill the same vendmast table, and the
    ''' existing bindings show the new row.
    ''' </summary>
    Sub BindVendMast()
        If txtVendNum.DataBindings.Count > 0 Then Exit Sub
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
        ' Reformats the bound apbal text as currency, for example 1234.5 shows as $1,234.50 under
        ' a US culture.
        txtApBal.Text = Format(CDec(txtApBal.Text), "C2")
        txtVendMemo.DataBindings.Add(New Binding("Text", DS, "vendmast.vendmemo"))
        cmbVendTerms.DataBindings.Add(New Binding("Text", DS, "vendmast.VendTerms"))
    End Sub

    ''' <summary>
    ''' Rebuilds the vendor statement through the VENDSTATEMENT table in the database. It empties
    ''' the whole table, copies this vendor's journal rows into it with the amount split into debit
    ''' or credit, then reads it back sorted and binds it to the grid.
    ''' </summary>
    Private Sub GetTransactions()
        dgTransactions.AutoGenerateColumns = False
        CMD.Connection = CONN
        dgTransactions.Visible = False
        Me.Refresh()
        ' Drops the in-memory copy so the later Fill starts from a fresh table instead of
        ' appending to the old rows.
        If DS.Tables.Contains("VENDSTATEMENT") Then
            DS.Tables.Remove("VENDSTATEMENT")
        End If
        Dim Credit, Debit As Double
        Dim HasTrans As Boolean
        Dim RefNum, InsSQ, TblRef, TransType As String
        Using cn As OleDb.OleDbConnection = GetConnection
            cn.Open()
            ' The DELETE has no WHERE clause, so it empties the table for every vendor, not just
            ' this one.
            SQ = "DELETE FROM VENDSTATEMENT"
            Using delCmd As OleDb.OleDbCommand = GetCommand(SQ, cn)
                delCmd.CommandText = SQ
                delCmd.ExecuteNonQuery()
            End Using
        End Using
        If BSap IsNot Nothing Then BSap.DataSource = Nothing
        dgTransactions.DataSource = Nothing
        If Mode = Modes.NORM Then
            SQ = "select * from purchasejour where [vendnum] = ? and PAYCODE <> 'Z'"
        End If
        If Mode = Modes.HIST Then
            SQ = "select * from purchaseJOUR where [vendnum] = ?"
        End If
        Using cn As OleDb.OleDbConnection = GetConnection
            cn.Open()
            Using selCmd As OleDb.OleDbCommand = GetCommand(SQ, cn)
                selCmd.Parameters.AddWithValue("vendnum", If(vendnum, ""))
                Using rdr As OleDb.OleDbDataReader = selCmd.ExecuteReader
                    Do While rdr.Read
                        With rdr
                            ' Positive actval becomes a Purchase debit; zero or negative becomes a
                            ' Credit with the sign flipped, so actval -40 gives Credit 40 and
                            ' Debit 0.
                            If .Item("ACTVAL") > 0 Then
                                Debit = .Item("actval") : Credit = 0 : TransType = "Purchase"
                            Else
                                Credit = .Item("actval") * -1 : Debit = 0 : TransType = "Credit"
                            End If
                            InsSQ = "insert into VENDSTATEMENT (JorNum,vendnum,transtype,TRANSDATE,"
                            InsSQ &= "REFNUM,DEBIT,CREDIT) values"
                            InsSQ &= " (?,?,?,?,?,?,?)"
                            Using insCmd As OleDb.OleDbCommand = GetCommand(InsSQ, cn)
                                insCmd.Parameters.AddWithValue("JorNum", .Item("Jornum"))
                                insCmd.Parameters.AddWithValue("vendnum", .Item("vendnum"))
                                insCmd.Parameters.AddWithValue("transtype", TransType)
                                insCmd.Parameters.AddWithValue("TRANSDATE", .Item("Transdate"))
                                insCmd.Parameters.AddWithValue("REFNUM", .Item("Transnum"))
                                insCmd.Parameters.AddWithValue("DEBIT", Debit)
                                insCmd.Parameters.AddWithValue("CREDIT", Credit)
                                insCmd.ExecuteNonQuery()
                            End Using
                        End With
                    Loop
                End Using
            End Using
        End Using
        If Mode = Modes.HIST Then
            Using cn As OleDb.OleDbConnection = GetConnection
                cn.Open()
                ' Closed mode adds cash journal rows tagged with TBLREF 'CASHJOUR', keeping their
                ' own transtype.
                SQ = "select * from CASHJOUR where vendnum = ?"
                Using cashCmd As OleDb.OleDbCommand = GetCommand(SQ, cn)
                    cashCmd.Parameters.AddWithValue("vendnum", If(vendnum, ""))
                    Using rdr As OleDb.OleDbDataReader = cashCmd.ExecuteReader
                        Do While rdr.Read
                            With rdr
                                TblRef = "CASHJOUR"
                                TransType = .Item("transtype")
                                RefNum = .Item("transnum")
                                If .Item("actval") > 0 Then
                                    Debit = .Item("actval") : Credit = 0
                                Else
                                    Credit = .Item("actval") * -1 : Debit = 0
                                End If
                                InsSQ = "insert into VENDSTATEMENT (JorNum,vendNum,TRANSTYPE,TRANSDATE,"
                                InsSQ &= "REFNUM,DEBIT,CREDIT,TBLREF) values"
                                InsSQ &= " (?,?,?,?,?,?,?,?)"
                                Using insCmd As OleDb.OleDbCommand = GetCommand(InsSQ, cn)
                                    insCmd.Parameters.AddWithValue("JorNum", .Item("Jornum"))
                                    insCmd.Parameters.AddWithValue("vendNum", .Item("vendnum"))
                                    insCmd.Parameters.AddWithValue("TRANSTYPE", TransType)
                                    insCmd.Parameters.AddWithValue("TRANSDATE", .Item("transdate"))
                                    insCmd.Parameters.AddWithValue("REFNUM", RefNum)
                                    insCmd.Parameters.AddWithValue("DEBIT", Debit)
                                    insCmd.Parameters.AddWithValue("CREDIT", Credit)
                                    insCmd.Parameters.AddWithValue("TBLREF", TblRef)
                                    insCmd.ExecuteNonQuery()
                                End Using
                            End With
                        Loop
                    End Using
                End Using
            End Using
        End If
        Using cn As OleDb.OleDbConnection = GetConnection
            cn.Open()
            ' This sort order decides the order of the backward balance walk below.
            SQ = "select * from VENDSTATEMENT order by TRANSDATE, TblRef DESC,JorNum"
            Using stmtDA As OleDb.OleDbDataAdapter = GetDataAdapter(SQ, cn)
                stmtDA.Fill(DS, "VENDSTATEMENT")
            End Using
        End Using
        ' With no rows the grid is left unbound and shown empty.
        If DS.Tables("VENDSTATEMENT").Rows.Count = 0 Then
            HasTrans = False
            dgTransactions.Visible = True
            Me.Refresh()
            Exit Sub
        End If
        HasTrans = True
        BSap = New BindingSource
        BSap.DataSource = DS.Tables("VENDSTATEMENT")
        ' Starts at the newest row, which takes the vendor's current AP balance.
        BSap.MoveLast()
        If Mode = Modes.HIST Then
            With dgTransactions.Columns(5)
                .HeaderText = "Pmt Ref"
                .DataPropertyName = "Payref"
            End With
        End If
        If Mode = Modes.NORM Then
            With dgTransactions.Columns(5)
                .HeaderText = "Balance"
                .DataPropertyName = "Balance"
            End With
            ' Walks from newest to oldest. Example with apbal 500 and rows purchase 200, credit
            ' 50, purchase 300: the last row shows 500, the credit row 200, and the first purchase
            ' 250, each being the balance after that row.
            runningbal = DS.Tables("vendmast").Rows(0).Item("apbal")
            BSap.Current("balance") = runningbal
            Do While BSap.Position >= 0
                runningbal = runningbal - BSap.Current("Debit") + BSap.Current("Credit")
                ' Zeros are blanked only after the row's arithmetic is done, so the grid shows
                ' empty cells while the subtraction still works on numbers.
                If BSap.Current("Credit") = 0 Then BSap.Current("Credit") = DBNull.Value
                If BSap.Current("Debit") = 0 Then BSap.Current("Debit") = DBNull.Value
                ' Stops at the first row, because MovePrevious cannot move below position 0.
                If BSap.Position = 0 Then Exit Do
                BSap.MovePrevious()
                BSap.Current("balance") = runningbal
            Loop
        End If
        BSap.MoveLast()
        dgTransactions.AutoGenerateColumns = False
        dgTransactions.DataSource = BSap
        dgTransactions.ClearSelection()
        dgTransactions.Visible = True
    End Sub

    ''' <summary>
    ''' Day-of-month cut-off passed to GetDueDate; set on each vendor selection.
    ''' </summary>
    Dim CutOff As Integer
    Private Sub SmartDate1_ReturnDate(ByVal DateOut As Date, ByVal ValidDate As Boolean, ByVal Future As Boolean, _
                   ByVal BackDate As Boolean)
        If ValidDate Then
            Me.txtDocDate.Text = DateOut
            Transdate = DateOut
            txtTransnum.Focus()
        Else
            MsgBox("Invalid Date") : txtDocDate.Text = "" : txtDocDate.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Handles the optional fixed payment date used when terms are FIXED; btnPostAr_Click keeps this
    ''' DueDate instead of recomputing it.
    ''' </summary>
    Private Sub SmartDate2_ReturnDate(ByVal DateOut As Date, ByVal ValidDate As Boolean, ByVal Future As Boolean, _
ByVal BackDate As Boolean) Handles SmartDate2.ReturnDate
        If ValidDate Then
            Me.SmartDate2.Text = DateOut : DueDate = DateOut
            txtTotAmt.Focus()
        Else
            MsgBox("Invalid Date") : SmartDate2.Text = "" : SmartDate2.Focus()
        End If
    End Sub

    Private PostType As PostTypes
    ''' <summary>
    ''' Shared by the reference-number and amount boxes; the control's Name picks the branch.
    ''' </summary>
    Private Sub txtTransnum_UsrEntry(ByVal Ctrl As Object, ByVal er As String) Handles txtTransnum.UsrEntry, txtTotAmt.UsrEntry
        Select Case DirectCast(Ctrl, TextBox).Name
            Case "txtTransnum" : txtTransnum.Text = er : Me.Transnum = er
                cmbVendTerms.Focus() : Exit Sub
            ' CDec throws on text that is not numeric.
            Case "txtTotAmt"
                If Not IsNumeric(er) Then MsgBox("Invalid Amount") : txtTotAmt.Text = "" : txtTotAmt.Focus() : Exit Sub
                txtTotAmt.Text = Format(CDec(er), "C2") : TotAmt = CDec(er)
                PostType = PostTypes.PURCHASE
                If TotAmt < 0 Then 'Check for negative number (credit memo)
                    If MsgBox("Are you posting a credit?", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                        ' Declining the credit prompt clears the amount and returns focus, so no
                        ' distribution grid is built.
                        txtTotAmt.Text = "" : txtTotAmt.Focus() : Exit Sub
                    End If

                    PostType = PostTypes.CREDIT
                End If
                ' Looks up the liability account's name for the seeded first grid row.
                ActName = GetAcctName(LiabActnum)
                DistGridSetup()
        End Select
    End Sub

    ''' <summary>
    ''' Writes the chosen term into the in-memory vendmast row only; this form saves apbal to
    ''' vendmast by SQL and never saves this column.
    ''' </summary>
    Private Sub cmbVendTerms_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbVendTerms.DropDownClosed
        DS.Tables("vendmast").Rows(0)("Vendterms") = cmbVendTerms.SelectedItem

        VendTerms = DS.Tables("vendmast").Rows(0)("Vendterms")
        ' FIXED terms send the user to the fixed payment date; all other terms go straight to the
        ' amount.
        If VendTerms = "FIXED" Then
            SmartDate2.Focus() : Exit Sub
        Else
            txtTotAmt.Focus() : Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Any key moves focus to the amount; Enter or Tab also copies the row's current terms into
    ''' VendTerms, which is also assigned in DropDownClosed and when the box loses focus.
    ''' </summary>
    Private Sub cmbVendTerms_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cmbVendTerms.KeyDown
        If e.KeyData = Keys.Enter Or e.KeyData = Keys.Tab Then
            VendTerms = DS.Tables("vendmast").Rows(0)("Vendterms")
        End If
        txtTotAmt.Focus()
    End Sub

    Private Sub cmbVendTerms_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbVendTerms.Leave
        VendTerms = cmbVendTerms.Text
    End Sub
#End Region

#Region " Setup Distribution Grid "

    Dim JorNum As String
    Dim LiabActnum As String
    Dim ActName As String
    Dim DistActNum As String
    Dim VendTerms As String
    ''' <summary>
    ''' Takes a new journal number and fills PostPayables for it, which gives the table its schema
    ''' plus any rows already stored under that number. It then adds the liability line for the
    ''' whole amount and a blank line for the first distribution.
    ''' </summary>
    Sub DistGridSetup()
        Dim DR As DataRow
        JorNum = NextNum("JOURNAL", True)
        Using CONN As OleDb.OleDbConnection = GetConnection
            CONN.Open()
            SQPBLS = "SELECT ID, jornum,entitynum,transtype,transnum,transdate,actnum,actname,actval,debit,credit,poststat" _
                & " FROM POSTPAYABLES WHERE jornum = ?"
            Using pblDA As OleDb.OleDbDataAdapter = GetDataAdapter(SQPBLS, CONN)
                pblDA.SelectCommand.Parameters.AddWithValue("jornum", If(JorNum, ""))
                pblDA.Fill(DS, "PostPayables")
            End Using
        End Using

        DR = DS.Tables("PostPayables").NewRow
        DR("jornum") = JorNum
        DR("entitynum") = vendnum
        DR("transtype") = "PURCH/CRMEM"
        DR("transnum") = Transnum
        DR("TRANSDATE") = Transdate
        DR("actnum") = LiabActnum.Substring(0, 4)
        DR("actname") = ActName
        DR("actval") = TotAmt
        ' A purchase of 250 gives debit 0 and credit 250; a credit memo of -80 gives debit 80 and
        ' credit 0.
        If PostType = PostTypes.PURCHASE Then
            DR("debit") = 0 : DR("credit") = TotAmt
        Else
            DR("debit") = TotAmt * -1 : DR("credit") = 0
        End If
        DR("poststat") = "PENDING"
        DS.Tables("PostPayables").Rows.Add(DR)

        ' Adds the blank distribution row and puts the cursor in its ActNum cell.
        dgPblDist_UserAddRow(1)
        dgPblDist.DataSource = DS.Tables("PostPayables")
        dgPblDist.Focus()
    End Sub

    ''' <summary>
    ''' Each new row copies the document header from the form fields; debit and credit start at 0 so
    ''' the Escape totals never add DBNull, and actval stays empty until Escape computes it.
    ''' </summary>
    Private Sub dgPblDist_UserAddRow(ByVal RowNum As Integer) Handles dgPblDist.UserAddRow
        Dim DR As DataRow = DS.Tables("PostPayables").NewRow
        DR("jornum") = JorNum
        DR("entitynum") = vendnum
        DR("transtype") = "PURCH/CRMEM"
        DR("transnum") = Transnum
        DR("TRANSDATE") = Transdate
        DR("debit") = 0 : DR("CREDIT") = 0
        DR("poststat") = "PENDING"
        DS.Tables("PostPayables").Rows.Add(DR)

        dgPblDist.DataSource = DS.Tables("PostPayables")
        ' Moves the cursor to column 0 of the requested row.
        dgPblDist.CurrentCell = dgPblDist(0, RowNum)
    End Sub

    ''' <summary>
    ''' Handles only the ActNum column. If the first three characters are digits, the entry is
    ''' looked up as an account number; otherwise it is used as search text for account names.
    ''' </summary>
    Private Sub dgPblDist_UserEnter(ByVal row As Integer, ByVal cell As Integer) Handles dgPblDist.UserEnter
        ListBox1.Visible = False
        If cell <> 0 Then Exit Sub
        Dim ActEntry As String = dgPblDist.Rows(row).Cells(cell).Value
        If cell = 0 Then 'Actnum col
            If IsNumeric(Mid(ActEntry, 1, 3)) Then
                ActName = GetAcctName(ActEntry)
                ' GetAcctName gives Nothing when no account matches, so the cell is cleared for
                ' another try.
                If ActName = Nothing Then
                    MsgBox("Unable to match your entry. Try some search text.")
                    dgPblDist.Rows(row).Cells(0).Value = ""
                    dgPblDist.CurrentCell = dgPblDist(0, row)
                    Exit Sub
                End If

                dgPblDist.Rows(row).Cells(1).Value = ActName
                Exit Sub
            Else
                ' Clears earlier search results, because Fill appends to an existing table.
                If DS.Tables("Actlist") IsNot Nothing Then
                    DS.Tables("ActList").Rows.Clear()
                End If
                ListBox1.Items.Clear()
                SQ = "select actnum,actname from CHARTOFACCTS where actname like ?"
                CMD.CommandText = SQ
                CMD.Parameters.Clear()
                ' Wraps the entry for a substring match, so "rent" matches any account name
                ' containing rent.
                CMD.Parameters.AddWithValue("actname", "%" & ActEntry & "%")
                DA.SelectCommand = CMD
                DA.Fill(DS, "ActList")
                CONN.Close()
                ListBox1.Items.Clear()
                ListBox1.Visible = True
                For Each DR As DataRow In DS.Tables("Actlist").Rows
                    ListBox1.Items.Add(DR("actnum") & "  " & DR("actname"))
                Next
                ListBox1.Items.Add("")
                ListBox1.Items.Add("Enter approprate ActNum in")
                ListBox1.Items.Add(" fleld below, or try again.")
                ' Clears the typed search text from the row so it can never be saved as an account
                ' number.
                DS.Tables("PostPayables").Rows(row)("actnum") = ""
                dgPblDist.CurrentCell = dgPblDist(cell, row)
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' Totals the distribution and checks that debits equal credits; only a balanced grid enables
    ''' the Post button. Before totalling it appends one more blank row, and the zero-value cleanup
    ''' below removes it again.
    ''' </summary>
    Private Sub dgPblDist_UserEscape(ByVal sender As Object) Handles dgPblDist.UserEscape
        Dim Dr As DataRow, RowCount As Integer, Debits As Decimal, Credits As Decimal
        dgPblDist_UserAddRow(0)
        For Each Dr In DS.Tables("PostPayables").Rows
            Debits += Dr("debit")
            Credits += Dr("credit")
            ' Sets actval to debit minus credit, so the liability line of a 250 purchase becomes
            ' -250 and a 200 expense line becomes 200.
            Dr("actval") = Dr("debit") - Dr("credit")
        Next
        txtTotDebits.Text = Format(Debits, "C2")
        txtTotCredits.Text = Format(Credits, "C2")
        ' Example: liability credit 250 against debits of 200 and 50 balances; any difference
        ' leaves the grid open for editing.
        If Debits - Credits <> 0 Then
            MsgBox("Distributions out of balance.") : Exit Sub
        End If

        ' Runs backwards so deleting a row does not shift the rows still to be checked; this drops
        ' blank and zero lines.
        For RowCount = DS.Tables("PostPayables").Rows.Count - 1 To 0 Step -1
            If DS.Tables("PostPayables").Rows(RowCount)("actval") = 0 Then
                DS.Tables("PostPayables").Rows(RowCount).Delete()
            End If
        Next
        btnPostAr.BackColor = Color.Pink
        btnPostAr.Enabled = True
        btnPostAr.Focus()
        dgPblDist.ClearSelection()
    End Sub

    Private Sub btnPostAr_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles btnPostAr.KeyDown
        ' Enter on the focused button runs the same posting as a click; the click handler ignores
        ' its arguments.
        If e.KeyData = Keys.Enter Then btnPostAr_Click(Nothing, Nothing)
    End Sub

    Private AutoVoucher As Boolean = False
    ''' <summary>
    ''' Saves the pending posting in one OLE DB transaction: the distribution rows, the vendor's AP
    ''' balance, the purchase journal row and, for COD terms when the user agrees, a payment
    ''' voucher. If any step fails, everything is rolled back.
    ''' </summary>
    Private Sub btnPostAr_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPostAr.Click
        Dim PayCode As String = "N"
        Dim vchrnum As String = ""
        AutoVoucher = False
        ' PayCode stays "N" unless a voucher is made, in which case it becomes "V" and a voucher
        ' number is taken.
        If VendTerms = "COD" Then
            If MsgBox("Vendor terms are COD. Create payment voucher?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                AutoVoucher = True
                vchrnum = NextNum("VOUCHER", True)
                PayCode = "V" : MsgBox("Voucher in DISBURSEMENTS.")
            End If
        End If
        ' Recomputes the due date from the terms chosen for this document; FIXED keeps the date
        ' typed in SmartDate2.
        If Not VendTerms = "FIXED" Then DueDate = GetDueDate(VendTerms, Transdate, CutOff)
        Using CONN As OleDb.OleDbConnection = GetConnection
            CONN.Open()
            Dim Trans As OleDb.OleDbTransaction = CONN.BeginTransaction
            Try
                Using selCmd As New OleDb.OleDbCommand(SQPBLS, CONN, Trans)
                    selCmd.Parameters.AddWithValue("jornum", If(JorNum, ""))
                    Using pblDA As New OleDb.OleDbDataAdapter(selCmd)
                        ' The builder derives insert, update and delete commands from the stored
                        ' select, so PostPayables rows still in Added state are inserted by
                        ' Update.
                        Dim cb As New OleDb.OleDbCommandBuilder(pblDA)
                        pblDA.AcceptChangesDuringUpdate = False
                        pblDA.Update(DS.Tables("PostPayables"))
                    End Using
                End Using

                ' Adds the signed total, so a credit memo of -80 lowers apbal by 80.
                Using accumFinCmd As New OleDb.OleDbCommand("UPDATE vendmast SET apbal = apbal + ? WHERE vendnum = ?", CONN, Trans)
                    accumFinCmd.Parameters.Add("apbal", OleDb.OleDbType.Decimal).Value = Me.TotAmt
                    accumFinCmd.Parameters.Add("vendnum", OleDb.OleDbType.VarChar, 50).Value = Me.vendnum
                    accumFinCmd.ExecuteNonQuery()
                End Using

                Using insertPurCmd As New OleDb.OleDbCommand("INSERT INTO purchasejour (jornum, vendnum, vendname, transdate, transnum, actval, vendterms, duedate, paycode, vchrnum) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", CONN, Trans)
                    ' Text values are cut to their column sizes, so a 12-character journal number
                    ' keeps its first 10 characters; empty or Nothing becomes "".
                    insertPurCmd.Parameters.Add("jornum", OleDb.OleDbType.VarChar, 10).Value = If(String.IsNullOrEmpty(Me.JorNum), "", Me.JorNum.Substring(0, Math.Min(10, Me.JorNum.Length)))
                    insertPurCmd.Parameters.Add("vendnum", OleDb.OleDbType.VarChar, 10).Value = If(String.IsNullOrEmpty(Me.vendnum), "", Me.vendnum.Substring(0, Math.Min(10, Me.vendnum.Length)))
                    insertPurCmd.Parameters.Add("vendname", OleDb.OleDbType.VarChar, 15).Value = If(String.IsNullOrEmpty(Me.vendname), "", Me.vendname.Substring(0, Math.Min(15, Me.vendname.Length)))
                    insertPurCmd.Parameters.Add("transdate", OleDb.OleDbType.Date).Value = Me.Transdate
                    insertPurCmd.Parameters.Add("transnum", OleDb.OleDbType.VarChar, 10).Value = If(String.IsNullOrEmpty(Me.Transnum), "", Me.Transnum.Substring(0, Math.Min(10, Me.Transnum.Length)))
                    insertPurCmd.Parameters.Add("actval", OleDb.OleDbType.Decimal).Value = Me.TotAmt
                    insertPurCmd.Parameters.Add("vendterms", OleDb.OleDbType.VarChar, 15).Value = If(String.IsNullOrEmpty(Me.VendTerms), "", Me.VendTerms.Substring(0, Math.Min(15, Me.VendTerms.Length)))
                    insertPurCmd.Parameters.Add("duedate", OleDb.OleDbType.Date).Value = Me.DueDate
                    insertPurCmd.Parameters.Add("paycode", OleDb.OleDbType.VarChar, 1).Value = PayCode
                    insertPurCmd.Parameters.Add("vchrnum", OleDb.OleDbType.VarChar, 50).Value = If(AutoVoucher, CObj(vchrnum), DBNull.Value)

                    insertPurCmd.ExecuteNonQuery()
                End Using

                If AutoVoucher = True Then
                    ' Copies the journal row just inserted, which only works inside this same
                    ' transaction and needs voucherdetail's columns to line up with
                    ' purchasejour's.
                    Using insert2Cmd As New OleDb.OleDbCommand("INSERT INTO voucherdetail SELECT * FROM purchasejour WHERE jornum = ?", CONN, Trans)
                        insert2Cmd.Parameters.Add("jornum", OleDb.OleDbType.VarChar, 50).Value = Me.JorNum
                        insert2Cmd.ExecuteNonQuery()
                    End Using

                    Using insertMastCmd As New OleDb.OleDbCommand("INSERT INTO vouchermast (VchrNum, Source, VendNum, VendName, TotInv, TotDisc, NetChk, CheckNum, SuplRpt, Status) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", CONN, Trans)
                        insertMastCmd.Parameters.Add("VchrNum", OleDb.OleDbType.VarChar, 50).Value = vchrnum
                        insertMastCmd.Parameters.Add("Source", OleDb.OleDbType.VarChar, 50).Value = "PURCHASEJOUR"
                        insertMastCmd.Parameters.Add("VendNum", OleDb.OleDbType.VarChar, 50).Value = Me.vendnum
                        insertMastCmd.Parameters.Add("VendName", OleDb.OleDbType.VarChar, 255).Value = Me.vendname
                        insertMastCmd.Parameters.Add("TotInv", OleDb.OleDbType.Decimal).Value = Me.TotAmt
                        insertMastCmd.Parameters.Add("TotDisc", OleDb.OleDbType.Decimal).Value = 0
                        insertMastCmd.Parameters.Add("NetChk", OleDb.OleDbType.Decimal).Value = Me.TotAmt
                        insertMastCmd.Parameters.Add("CheckNum", OleDb.OleDbType.VarChar, 50).Value = ""
                        insertMastCmd.Parameters.Add("SuplRpt", OleDb.OleDbType.Integer).Value = 0
                        insertMastCmd.Parameters.Add("Status", OleDb.OleDbType.VarChar, 50).Value = "PENDING"

                        insertMastCmd.ExecuteNonQuery()
                    End Using
                End If

                ' Commits only after every insert and update has succeeded.
                Trans.Commit()
            Catch ex As Exception
                MsgBox("Transaction error in Sales Posting: " & ex.Message & ". Rolled back.")
                ' After a rollback the form is left as it is, so the posting can be tried again.
                Trans.Rollback()
                Exit Sub
            End Try
        End Using
        btnPostAr.BackColor = SystemColors.GradientInactiveCaption
        If MsgBox("Post Another", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Me.Close()
            Exit Sub
        End If
        lblIns2.Visible = True
        lblIns.Visible = False
        ' Clears the form before a new search dialog opens for the next vendor.
        DeleteAll()
        ' The previous dialog was closed on selection, so a new one is made; assigning the
        ' WithEvents field hooks its events to the handlers above.
        FindVend = New dlgFindVend("VENDOR")
        ReturnFromFindVend = True
        AddOwnedForm(FindVend)
        FindVend.Left = Me.Left + 80
        FindVend.Top = Me.Top + 30
        FindVend.Width = 400
        FindVend.Height = 200
        FindVend.Show()
    End Sub

    ''' <summary>
    ''' Blanks the text boxes and combo boxes in the panel and on the form, then empties the
    ''' statement and distribution tables and unbinds both grids.
    ''' </summary>
    Sub DeleteAll()
        Dim Con As Control
        For Each Con In Panel1.Controls
            If TypeOf Con Is TextBox Then Con.Text = ""
            If TypeOf Con Is ComboBox Then Con.Text = ""
        Next
        For Each Con In Me.Controls
            If TypeOf Con Is TextBox Then Con.Text = ""
            If TypeOf Con Is ComboBox Then Con.Text = ""
            If DS.Tables("vendstatement") IsNot Nothing Then
                DS.Tables("vendstatement").Rows.Clear()
            End If
            dgTransactions.DataSource = Nothing
            dgTransactions.Rows.Clear()
            If DS.Tables("PostPayables") IsNot Nothing Then DS.Tables("PostPayables").Clear()
            dgPblDist.DataSource = Nothing
        Next
    End Sub

    ''' <summary>
    ''' ExecuteScalar returns the first matching actname, or Nothing when no account has that
    ''' number.
    ''' </summary>
    Function GetAcctName(ByVal Actnum As String) As String
        Using CONN As OleDb.OleDbConnection = GetConnection
            CONN.Open()
            SQ = "select actname from CHARTOFACCTS where actnum = ?"
            Using acctCmd As OleDb.OleDbCommand = GetCommand(SQ, CONN)
                acctCmd.Parameters.AddWithValue("actnum", If(Actnum, ""))
                GetAcctName = acctCmd.ExecuteScalar
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Mono's Close validates every child, and the AP balance box shows currency text ("$0.00")
    ''' that its binding cannot read back, so the screen never closed; .NET's Close validates only
    ''' the active control, and so does this.
    ''' </summary>
    Public Overrides Function ValidateChildren() As Boolean
        Return Validate()
    End Function

    ''' <summary>
    ''' Shared by the X and Cancel buttons; nothing is written until posting, so closing drops the
    ''' pending rows held in memory.
    ''' </summary>
    Private Sub btnExitIcon_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnExitIcon.Click, btnCancel.Click

        If MsgBox("This will cancel the PENDING transaction.  Are you sure?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Me.Close()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Memo view only swaps visibility; the open and closed views change Mode and rebuild the
    ''' statement from the database.
    ''' </summary>
    Private Sub rbClosedTrans_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbMemo.Click, rbOpenTrans.Click, rbClosedTrans.Click
        Select Case DirectCast(sender, RadioButton).Name
            Case "rbMemo" : dgTransactions.Visible = False : txtVendMemo.Visible = True
            Case "rbOpenTrans"
                dgTransactions.Visible = True : txtVendMemo.Visible = False
                Mode = Modes.NORM
                GetTransactions()
            Case "rbClosedTrans"
                dgTransactions.Visible = True : txtVendMemo.Visible = False
                Mode = Modes.HIST
                GetTransactions()
        End Select
    End Sub

    Private Sub txtDocDate_ReturnDate(ByVal DateOut As Date, ByVal ValidDate As Boolean, ByVal Future As Boolean, _
            ByVal BackDate As Boolean) Handles txtDocDate.ReturnDate
        If ValidDate Then
            ' Turns the date into short-date text and converts it back, so Transdate drops any
            ' time-of-day part.
            Transdate = Format(DateOut.ToShortDateString, "")
            txtDocDate.Text = Format(DateOut.ToShortDateString, "")
            ' Provisional due date from the vendor's default terms; btnPostAr_Click recomputes it
            ' from the terms chosen for the document.
            DueDate = GetDueDate(Terms, Transdate, CutOff)
            txtTransnum.Focus()
        Else : MsgBox("Invalid Date") : txtDocDate.Focus()

        End If

    End Sub

    Private Sub txtDocDate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDocDate.TextChanged

    End Sub
#End Region

End Class
