Imports System.Windows
Imports System.Data.OleDb
imports System.Windows.forms

''' <summary>
''' Collects up to three payment rows for one transaction and, once the entered amounts use up the
''' balance due, writes them to the database and raises an event for the caller. The constructor
''' fixes the journal, transaction, customer, balance and mode. Load prefills the first amount with
''' the balance and, in deposit mode, hides rows two and three. Choosing a method fills the
''' reference and tabs on, and pressing Enter in an amount box subtracts it from BalDue, carries the
''' remainder to the next row, and hands off to DepositComplete, PmtComplete or PmtError. Each of
''' those closes the form, and the two completion routines also raise DepositPosted, PostInvoice or
''' CreditPosted.
''' </summary>
Public Class dlgPayment
    ''' <summary>
    ''' Remaining amount owed. It starts at the constructor value and each amount entered in
    ''' txtPmtAmt1_KeyUp is subtracted from it, so it is also the running difference that PmtError
    ''' reports.
    ''' </summary>
    Public BalDue As Decimal
    ''' <summary>
    ''' When true, only the first row is shown, and Enter in its amount posts a deposit instead of a
    ''' payment.
    ''' </summary>
    Public IsDeposit As Boolean
    Public Transnum As String
    Public Custnum As String
    Public billname As String
    ''' <summary>
    ''' Set from the first amount box just before DepositComplete runs, which writes it to both
    ''' ledger rows and the journal and passes it to DepositPosted.
    ''' </summary>
    Dim depositAmt As Decimal
    ''' <summary>
    ''' Shared SQL text buffer; each insert below overwrites it before building its command.
    ''' </summary>
    Dim SQ As String
    Dim CMD As New OleDbCommand
    ''' <summary>
    ''' Raised by DepositComplete with the deposited amount after the rows are written.
    ''' </summary>
    Event DepositPosted(ByVal Deposit As Decimal)
    ''' <summary>
    ''' Raised by PmtComplete for ordinary payments, carrying the same value it posted to the ledger
    ''' row.
    ''' </summary>
    Event PostInvoice(ByVal BalDue As Decimal)
    ''' <summary>
    ''' Raised by PmtComplete in credit mode with the negated total of the three amounts.
    ''' </summary>
    Event CreditPosted(ByVal CrAmt As Decimal)

    Public jornum As String
    ''' <summary>
    ''' Selects the credit branch of PmtComplete, which stores the entered amounts as negative
    ''' receipts.
    ''' </summary>
    Public IsCM As Boolean

    ''' <summary>
    ''' The form has no control box, so this label serves as the close button; closing here writes
    ''' nothing and raises no event.
    ''' </summary>
    Private Sub lblMyExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblMyExit.Click
        Close()

    End Sub

    ''' <summary>
    ''' Only stores the arguments. The defaults give an ordinary payment (not a deposit, not a
    ''' credit) with a zero balance, which Load then shows as the first amount.
    ''' </summary>
    Sub New(ByVal jor_num As String, ByVal Trans_num As String, ByVal Cust_Num As String, ByVal Cust_Name As String, Optional ByVal Bal_due As Decimal = 0, Optional ByVal Is_Deposit As Boolean = False, Optional ByVal Is_CM As Boolean = False)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        BalDue = Bal_due
        Transnum = Trans_num
        IsDeposit = Is_Deposit
        Custnum = Cust_Num
        billname = Cust_Name
        jornum = jor_num
        IsCM = Is_CM
    End Sub

    Private Sub dlgPayment_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Prefills row one with the whole balance, so a single-method payment needs only Enter.
        ' The currency-formatted text is what the KeyUp handler later converts back to a number.
        txtPmtAmt1.Text = FormatCurrency(BalDue)
        cmbPmtMeth1.Focus()
        ' Mono lays the form out wider than the width its callers give it; the window is made to hold its border.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then ClientSize = New Size(PaymentBorder.Left * 2 + PaymentBorder.Size.Width, ClientSize.Height)

        ' Deposits take one method and amount, so rows two and three are hidden, and their amount
        ' boxes keep the designer's "0".
        If IsDeposit Then
            cmbPmtMeth2.Visible = False
            cmbPmtMeth3.Visible = False
            txtPmtRef2.Visible = False
            txtPmtref3.Visible = False
            txtPmtAmt2.Visible = False
            txtPmtAmt3.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' One handler serves all three method boxes. It dispatches on the focused control's name
    ''' rather than on sender, so a change made while another control has focus matches no case and
    ''' does nothing.
    ''' </summary>
    Private Sub cmbPmtMeth1_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbPmtMeth1.SelectedValueChanged, cmbPmtMeth2.SelectedValueChanged, _
         cmbPmtMeth3.SelectedValueChanged

        Select Case Me.ActiveControl.Name
            Case "cmbPmtMeth1"
                Select Case cmbPmtMeth1.Text
                    ' Choosing CANCEL NOW closes the form without writing anything.
                    Case "CANCEL NOW"
                        Me.Close()
                    ' Card methods put CC in the reference and send two tabs, which skip the
                    ' reference box and land on the amount. Each row's tab order is method,
                    ' reference, amount (0-1-2, 3-4-5, 6-7-8).
                    Case "VISA", "MASTERCARD", "AMEX", "DISCOVER"
                        txtPmtRef1.Text = "CC"
                        SendKeys.Send("{TAB}")
                        SendKeys.Send("{TAB}")
                    Case "ATM"
                        txtPmtRef1.Text = "ATM"
                        SendKeys.Send("{TAB}")
                        SendKeys.Send("{TAB}")
                    Case "CASH"
                        txtPmtRef1.Text = "CASH"
                        SendKeys.Send("{TAB}")
                        SendKeys.Send("{TAB}")
                    ' A check needs a number, so only one tab is sent and the cursor stops in the
                    ' reference box. EFT or typed text sends no tabs and leaves the reference
                    ' unchanged.
                    Case "CHECK"
                        SendKeys.Send("{TAB}")
                End Select
            ' Row two follows the same rules as row one, writing into its own reference box.
            Case "cmbPmtMeth2"
                Select Case cmbPmtMeth2.Text
                    Case "CANCEL NOW"
                        Me.Close()
                    Case "VISA", "MASTERCARD", "AMEX", "DISCOVER"
                        txtPmtRef2.Text = "CC"
                        SendKeys.Send("{TAB}")
                        SendKeys.Send("{TAB}")
                    Case "ATM"
                        txtPmtRef2.Text = "ATM"
                        SendKeys.Send("{TAB}")
                        SendKeys.Send("{TAB}")
                    Case "CASH"
                        txtPmtRef2.Text = "CASH"
                        SendKeys.Send("{TAB}")
                        SendKeys.Send("{TAB}")
                    Case "CHECK"
                        SendKeys.Send("{TAB}")
                End Select
            Case "cmbPmtMeth3"
                Select Case cmbPmtMeth3.Text
                    Case "CANCEL NOW"
                        Me.Close()
                    Case "VISA", "MASTERCARD", "AMEX", "DISCOVER"
                        txtPmtref3.Text = "CC"
                        SendKeys.Send("{TAB}")
                        SendKeys.Send("{TAB}")
                    Case "ATM"
                        txtPmtref3.Text = "ATM"
                        SendKeys.Send("{TAB}")
                        SendKeys.Send("{TAB}")
                    Case "CASH"
                        txtPmtref3.Text = "CASH"
                        SendKeys.Send("{TAB}")
                        SendKeys.Send("{TAB}")
                    Case "CHECK"
                        SendKeys.Send("{TAB}")
                End Select

        End Select
    End Sub

    ''' <summary>
    ''' Enter in any reference box acts like Tab and moves to that row's amount.
    ''' </summary>
    Private Sub txtPmtRef1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPmtRef1.KeyUp, txtPmtRef2.KeyUp, txtPmtref3.KeyUp
        If e.KeyCode = Keys.Enter Then
            SendKeys.Send("{TAB}")
        End If
    End Sub

    ''' <summary>
    ''' Enter in an amount box first reformats the text as currency, then subtracts it from BalDue
    ''' through implicit string-to-number conversion of that formatted text.
    ''' </summary>
    Private Sub txtPmtAmt1_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtPmtAmt1.KeyUp, txtPmtAmt2.KeyUp, txtPmtAmt3.KeyUp
        If e.KeyCode = Keys.Enter Then
            Me.ActiveControl.Text = FormatCurrency(Me.ActiveControl.Text)

            Select Case Me.ActiveControl.Name
                Case "txtPmtAmt1"
                    ' Example: with a balance of 100, entering 60 in row one leaves BalDue at 40,
                    ' which is written into row two before focus tabs there. Entering 100 leaves 0
                    ' and posts at once.
                    If IsDeposit = False Then
                        BalDue = BalDue - Me.ActiveControl.Text
                        ' Unlike the later rows, any nonzero remainder is carried into row two,
                        ' including a negative one after an overpayment.
                        If BalDue <> 0 Then
                            txtPmtAmt2.Text = FormatCurrency(BalDue)
                            SendKeys.Send("{TAB}")
                        Else
                            PmtComplete()
                        End If
                    Else
                        ' In deposit mode the balance is left untouched, and the typed amount
                        ' alone becomes the deposit.
                        depositAmt = FormatCurrency(txtPmtAmt1.Text)
                        DepositComplete()
                    End If
                Case "txtPmtAmt2"
                    BalDue = BalDue - Me.ActiveControl.Text
                    ' A zero or negative remainder after row two posts immediately. PmtComplete
                    ' writes rows two and three only when their amount text is above zero.
                    If BalDue > 0 Then
                        txtPmtAmt3.Text = FormatCurrency(BalDue)
                        SendKeys.Send("{TAB}")
                    Else
                        PmtComplete()
                    End If
                Case "txtPmtAmt3"
                    BalDue = BalDue - Me.ActiveControl.Text
                    ' Row three is the last chance: the remainder must format to zero as currency,
                    ' or the entry is abandoned. Example: a balance of 100 with 50, 30 and 15
                    ' leaves 5, so PmtError reports $5.00 and closes.
                    If FormatCurrency(BalDue) = 0 Then
                        PmtComplete()
                    Else
                        PmtError()
                    End If
            End Select

        End If

    End Sub
    ''' <summary>
    ''' Shows the leftover BalDue and closes without writing any rows or raising an event, so the
    ''' caller receives no payment notification.
    ''' </summary>
    Public Sub PmtError()
        ' Mono may show the message box behind this always-on-top window, so the window stops being on top (it closes next).
        If Type.GetType("Mono.Runtime") IsNot Nothing Then TopMost = False
        MsgBox("The total of payments is off by " & FormatCurrency(BalDue) & ".  Will close out and suggest you start over.")
        Me.Close()
    End Sub

    ''' <summary>
    ''' Appends one positional parameter, and OLE DB matches ? markers by order, so callers must add
    ''' values in the exact column order of the SQL. Nothing becomes an empty string, and dates get
    ''' an explicit Date type instead of the one AddWithValue would infer.
    ''' </summary>
    Private Sub AddParam(ByVal command As OleDbCommand, ByVal value As Object)
        If value Is Nothing Then value = ""
        If TypeOf value Is Date Then
            command.Parameters.Add("?", OleDbType.Date).Value = value
        Else
            command.Parameters.AddWithValue("?", value)
        End If
    End Sub

    ''' <summary>
    ''' Records a deposit as two pending POSTROA rows plus one cash-journal row. They are written as
    ''' three separate inserts on one connection with no transaction opened here, so an exception
    ''' partway leaves the earlier inserts in place.
    ''' </summary>
    Public Sub DepositComplete()
        ' Hiding the form keeps it off screen while the inserts run; it is closed afterwards.
        Me.Visible = False
        Using DBConn As OleDbConnection = GetConnection()
            DBConn.Open()
            SQ = "insert into POSTROA (jornum, transdate,actnum,actval,poststat,compname,transnum,transtype,entitynum) values"
            ' The first row uses account 101 with the positive amount and the second uses account
            ' 245 with the negated amount, so the pair sums to zero. For example, a 50.00 deposit
            ' writes 50 and -50.
            SQ = SQ & "(?,?,'101',?,'PENDING',?,?,'CUSTDEPST',?)"

            Using pmtCmd As OleDbCommand = GetCommand(SQ, DBConn)
                With pmtCmd
                    .CommandText = SQ
                    AddParam(pmtCmd, jornum)
                    ' Now includes the time of day; the journal row below uses Now.Date instead.
                    AddParam(pmtCmd, Now)
                    AddParam(pmtCmd, depositAmt)
                    AddParam(pmtCmd, CompName)
                    AddParam(pmtCmd, Transnum)
                    AddParam(pmtCmd, Custnum)
                    .ExecuteNonQuery()
                End With
            End Using

            SQ = "insert into POSTROA (jornum, transdate,actnum,actval,poststat,compname,transnum,transtype,entitynum) values"
            SQ = SQ & "(?,?,'245',?,'PENDING',?,?,'CUSTDEPST',?)"

            Using pmtCmd As OleDbCommand = GetCommand(SQ, DBConn)
                With pmtCmd
                    .CommandText = SQ
                    AddParam(pmtCmd, jornum)
                    AddParam(pmtCmd, Now)
                    AddParam(pmtCmd, -depositAmt)
                    AddParam(pmtCmd, CompName)
                    AddParam(pmtCmd, Transnum)
                    AddParam(pmtCmd, Custnum)
                    .ExecuteNonQuery()
                End With
            End Using

            SQ = "insert into COHJOUR (jornum,sourceId,sourcename,transnum,daterecv,amtrecv,paymeth,refnum, rcl,transtype)values"
            SQ = SQ & "(?,?,?,?,?,?,?,?,'NO','CustDeposit')"
            Using pmtCmd As OleDbCommand = GetCommand(SQ, DBConn)
                With pmtCmd
                    .CommandText = SQ
                    AddParam(pmtCmd, jornum)
                    AddParam(pmtCmd, Custnum)
                    AddParam(pmtCmd, billname)
                    AddParam(pmtCmd, Transnum)
                    AddParam(pmtCmd, Now.Date)
                    AddParam(pmtCmd, depositAmt)
                    ' Method and reference come from row one only, because deposit mode hides the
                    ' other rows.
                    AddParam(pmtCmd, cmbPmtMeth1.Text)
                    AddParam(pmtCmd, txtPmtRef1.Text)
                    .ExecuteNonQuery()

                End With
            End Using
        End Using

        ' The form closes before the event is raised, so handlers run after the dialog is gone.
        Close()
        RaiseEvent DepositPosted(depositAmt)


    End Sub
    ''' <summary>
    ''' Writes one cash-journal row for each row whose amount qualifies, then one pending POSTROA
    ''' row for account 101, and finally raises PostInvoice or CreditPosted. IsCM chooses between
    ''' positive receipts and negated credit receipts.
    ''' </summary>
    Public Sub PmtComplete()

        Me.Visible = False
        Dim CrAmt As Decimal
        Dim invBal As Decimal


        Using DBConn As OleDbConnection = GetConnection()
            DBConn.Open()

            ' In the payment branch, row one is always written, while rows two and three are
            ' written only when their amounts are positive.
            If IsCM = False Then
                ' The amount paid is the three amounts summed; it goes to the ledger row and to
                ' PostInvoice. For example, 40, 10 and 0 give 50.
                invBal = CDec(txtPmtAmt1.Text) + CDec(txtPmtAmt2.Text) + CDec(txtPmtAmt3.Text)

                SQ = "insert into COHJOUR (jornum,sourceId,sourcename,transnum,daterecv,amtrecv,paymeth,refnum, rcl)values"
                SQ = SQ & "(?,?,?,?,?,?,?,?,false)"
                Using pmtCmd As OleDbCommand = GetCommand(SQ, DBConn)
                    With pmtCmd
                        .CommandText = SQ
                        AddParam(pmtCmd, jornum)
                        AddParam(pmtCmd, Custnum)
                        AddParam(pmtCmd, billname)
                        AddParam(pmtCmd, Transnum)
                        AddParam(pmtCmd, Now)
                        AddParam(pmtCmd, CDec(txtPmtAmt1.Text))
                        AddParam(pmtCmd, cmbPmtMeth1.Text)
                        AddParam(pmtCmd, txtPmtRef1.Text)
                        .ExecuteNonQuery()
                    End With
                End Using

                ' The amount text is compared to 0 by implicit conversion, so a row left at "0" or
                ' holding a non-positive value is not written.
                If txtPmtAmt2.Text > 0 Then
                    SQ = "insert into COHJOUR (jornum,sourceId,sourcename,transnum,daterecv,amtrecv,paymeth,refnum, rcl)values"
                    SQ = SQ & "(?,?,?,?,?,?,?,?,false)"
                    Using pmtCmd As OleDbCommand = GetCommand(SQ, DBConn)
                        With pmtCmd
                            .CommandText = SQ
                            AddParam(pmtCmd, jornum)
                            AddParam(pmtCmd, Custnum)
                            AddParam(pmtCmd, billname)
                            AddParam(pmtCmd, Transnum)
                            AddParam(pmtCmd, Now)
                            AddParam(pmtCmd, CDec(txtPmtAmt2.Text))
                            AddParam(pmtCmd, cmbPmtMeth2.Text)
                            AddParam(pmtCmd, txtPmtRef2.Text)
                            .ExecuteNonQuery()
                        End With
                    End Using
                End If

                If txtPmtAmt3.Text > 0 Then
                    SQ = "insert into COHJOUR (jornum,sourceId,sourcename,transnum,daterecv,amtrecv,paymeth,refnum, rcl)values"
                    SQ = SQ & "(?,?,?,?,?,?,?,?,false)"
                    Using pmtCmd As OleDbCommand = GetCommand(SQ, DBConn)
                        With pmtCmd
                            .CommandText = SQ
                            AddParam(pmtCmd, jornum)
                            AddParam(pmtCmd, Custnum)
                            AddParam(pmtCmd, billname)
                            AddParam(pmtCmd, Transnum)
                            AddParam(pmtCmd, Now)
                            AddParam(pmtCmd, CDec(txtPmtAmt3.Text))
                            AddParam(pmtCmd, cmbPmtMeth3.Text)
                            AddParam(pmtCmd, txtPmtref3.Text)
                            .ExecuteNonQuery()
                        End With
                    End Using
                End If
                'post aropen
                SQ = "insert into POSTROA (jornum, transdate,actnum,actval,poststat,compname,transnum,transtype,entitynum) values"
                SQ = SQ & "(?,?,'101',?,'PENDING',?,?,'COD BAL DUE',?)"
                Using pmtCmd As OleDbCommand = GetCommand(SQ, DBConn)
                    With pmtCmd
                        .CommandText = SQ
                        AddParam(pmtCmd, jornum)
                        AddParam(pmtCmd, Now)
                        AddParam(pmtCmd, invBal)
                        AddParam(pmtCmd, CompName)
                        AddParam(pmtCmd, Transnum)
                        AddParam(pmtCmd, Custnum)
                        .ExecuteNonQuery()

                    End With
                End Using

            Else
                ' The credit total is the three amounts summed and negated. For example, 40, 10
                ' and 0 give -50, which goes to the ledger row and to CreditPosted.
                CrAmt = (CDec(txtPmtAmt1.Text) + CDec(txtPmtAmt2.Text) + CDec(txtPmtAmt3.Text)) * (-1)
                ' In credit mode even row one is skipped unless positive, and each written amount
                ' is negated, so 40 is stored as -40.
                If txtPmtAmt1.Text > 0 Then
                    SQ = "insert into COHJOUR (jornum,sourceId,sourcename,daterecv,amtrecv,paymeth,refnum, rcl,typerecv)values"
                    SQ = SQ & "(?,?,?,?,?,?,?,'NO','COD BAL DUE')"
                    Using pmtCmd As OleDbCommand = GetCommand(SQ, DBConn)
                        With pmtCmd
                            .CommandText = SQ
                            AddParam(pmtCmd, jornum)
                            AddParam(pmtCmd, Custnum)
                            AddParam(pmtCmd, billname)
                            AddParam(pmtCmd, Now)
                            AddParam(pmtCmd, CDec(txtPmtAmt1.Text) * (-1))
                            AddParam(pmtCmd, cmbPmtMeth1.Text)
                            AddParam(pmtCmd, txtPmtRef1.Text)
                            .ExecuteNonQuery()

                        End With
                    End Using
                End If
                If txtPmtAmt2.Text > 0 Then
                    SQ = "insert into COHJOUR (jornum,sourceId,sourcename,daterecv,amtrecv,paymeth,refnum, rcl,typerecv)values"
                    SQ = SQ & "(?,?,?,?,?,?,?,'NO','COD BAL DUE')"
                    Using pmtCmd As OleDbCommand = GetCommand(SQ, DBConn)
                        With pmtCmd
                            .CommandText = SQ
                            AddParam(pmtCmd, jornum)
                            AddParam(pmtCmd, Custnum)
                            AddParam(pmtCmd, billname)
                            AddParam(pmtCmd, Now)
                            AddParam(pmtCmd, CDec(txtPmtAmt2.Text) * (-1))
                            AddParam(pmtCmd, cmbPmtMeth2.Text)
                            AddParam(pmtCmd, txtPmtRef2.Text)
                            .ExecuteNonQuery()

                        End With
                    End Using
                End If
                If txtPmtAmt3.Text > 0 Then
                    SQ = "insert into COHJOUR (jornum,sourceId,sourcename,daterecv,amtrecv,paymeth,refnum, rcl,typerecv)values"
                    SQ = SQ & "(?,?,?,?,?,?,?,'NO','COD BAL DUE')"
                    Using pmtCmd As OleDbCommand = GetCommand(SQ, DBConn)
                        With pmtCmd
                            .CommandText = SQ
                            AddParam(pmtCmd, jornum)
                            AddParam(pmtCmd, Custnum)
                            AddParam(pmtCmd, billname)
                            AddParam(pmtCmd, Now)
                            AddParam(pmtCmd, CDec(txtPmtAmt3.Text) * (-1))
                            AddParam(pmtCmd, cmbPmtMeth3.Text)
                            AddParam(pmtCmd, txtPmtref3.Text)
                            .ExecuteNonQuery()

                        End With
                    End Using
                End If
                SQ = "insert into POSTROA (jornum, transdate,actnum,actval,poststat,compname,transnum,transtype,entitynum) values"
                SQ = SQ & "(?,?,'101',?,'PENDING',?,?,'COD BAL DUE',?)"
                Using pmtCmd As OleDbCommand = GetCommand(SQ, DBConn)
                    With pmtCmd
                        .CommandText = SQ
                        AddParam(pmtCmd, jornum)
                        AddParam(pmtCmd, Now)
                        AddParam(pmtCmd, CrAmt)
                        AddParam(pmtCmd, CompName)
                        AddParam(pmtCmd, Transnum)
                        AddParam(pmtCmd, Custnum)
                        .ExecuteNonQuery()

                    End With
                End Using
            End If
        End Using
        ' Both events are raised before Close here, the reverse of the order in DepositComplete.
        If IsCM Then
            RaiseEvent CreditPosted(CrAmt)

            Close()
        Else
            RaiseEvent PostInvoice(invBal)
            Close()
        End If
    End Sub
End Class
