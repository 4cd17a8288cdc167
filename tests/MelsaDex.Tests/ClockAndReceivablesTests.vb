''' <summary>
''' The time clock and its work-order tasks, receivables (on-account payment, one statement, all
''' statements) and the SQL window, each driven through the screen's own handlers as a user works it.
''' Employees and work orders are rows no screen of the program writes, and billed invoices come
''' from the sales order screen, so they are entered here with parameterized SQL.
''' </summary>
Public Class ClockAndReceivablesTests

    Public Sub New()
        NewRunFolder()
        AnswerBoxes(DialogResult.Yes)
    End Sub

    ''' <summary>An hourly employee shown on the clock; returns the new empno.</summary>
    Private Shared Function AddEmployee(shortName As String, isMech As Boolean) As String
        Exec("insert into emplmast (emplname,shortname,active,paytype,showonclock,ismech) values (?,?,1,'HOURLY',1,?)", shortName & " Smith", shortName, isMech)
        Return CStr(Rows("select max(empno) from emplmast")(0)(0))
    End Function

    Private Shared Sub AddCustomer(num As String, name As String, arbal As Decimal)
        Exec("insert into custmast (custnum,billname,billaddress,billcity,billstate,billzip,shipname,arbal) values (?,?,'5 Elm St','Fresno','CA','93701',?,?)", num, name, name, arbal)
    End Sub

    Private Shared Sub AddInvoice(custnum As String, transnum As String, billed As Date, total As Decimal)
        Exec("insert into salesjour (jornum,transnum,transtype,status,custnum,originaldate,transdate,totalinv,baldue,unpaid,paidinfull) values (?,?,'INVOICE','BILLED',?,?,?,?,?,?,0)",
             "J" & transnum, transnum, custnum, billed, billed, total, total, total)
    End Sub

    Private Shared Function Clock() As MelsaDex.TimeClock
        Dim f = MelsaDex.My.MyProject.Forms.TimeClock
        f.Show() : Pump()
        Activated(f)
        Return f
    End Function

    ''' <summary>The clock is activated, as the window manager does on Show and when the dialog closes.</summary>
    Private Shared Sub Activated(f As MelsaDex.TimeClock)
        CallPrivate(f, "TimeClock_Activated", f, EventArgs.Empty)
    End Sub

    Private Shared Function PunchDialog(f As MelsaDex.TimeClock) As MelsaDex.dlgTimeClockTree
        f.Button0.PerformClick() : Pump()
        Return CType(GetPrivate(f, "TimeClockTree"), MelsaDex.dlgTimeClockTree)
    End Function

    <Fact>
    Public Sub TimeClockPunchesMorningThenLunch()
        Dim empno = AddEmployee("Bob", False)
        Dim f = Clock()
        Assert.Equal("Bob", f.Button0.Text)
        PunchDialog(f)
        Assert.True(f.Enabled)
        PunchDialog(f).btn2.PerformClick() : Pump()
        Dim ts = Rows("select * from timesheet order by [lineno]")
        Assert.Equal(2, ts.Count)
        Assert.Equal("MR", ts(0)("durationcode"))
        Assert.False(IsDBNull(ts(0)("time2")))
        Assert.Equal("OL", ts(1)("durationcode"))
        Assert.Equal(empno, ts(1)("empno"))
        f.Close()
    End Sub
    ''' <summary>Fourteen employees on the clock, more than its rows, the last one punched in: the clock opens.</summary>
    <Fact>
    Public Sub TimeClockOpensWithMoreEmployeesThanRows()
        Dim empno As String = Nothing
        For n = 1 To 14
            empno = AddEmployee("E" & n.ToString("00"), False)
        Next
        Exec("insert into timesheet (empno,punchdate,time1,durationcode) values (?,?,?,'MR')", empno, Today, Now)
        Clock().Close()
    End Sub
    <Fact>
    Public Sub TimeClockLogsOnToScheduledTask()
        Dim empno = AddEmployee("Al", True)
        AddCustomer("C100", "Acme Motors", 0)
        Exec("insert into vehicles (custnum,make,model,unit) values ('C100','Ford','F150','7')")
        Exec("insert into salesord (transnum,transtype,status,custnum,sysvehid,schtime) values ('10234','SO','ACTIVE','C100',1,?)", Now)
        Exec("insert into schedule (technum,refnum,startdate) values (?,'10234',?)", empno, Today)
        Exec("insert into wo_labor (transnum,tasknum,linecode,status,txtfld,flag) values ('10234',3,'TN','PND','Brakes',0)")
        Exec("insert into wo_labor (transnum,tasknum,linecode,status,txtfld,flag) values ('10234',5,'TN','PND','Rotate tires',0)")
        Exec("insert into salesord (transnum,transtype,status,custnum,sysvehid,schtime) values ('J10001','SO','ACTIVE','C100',1,?)", Now.AddHours(1))
        Exec("insert into schedule (technum,refnum,startdate) values (?,'J10001',?)", empno, Today)
        Exec("insert into wo_labor (transnum,tasknum,linecode,status,txtfld,flag) values ('J10001',12,'TN','PND','Alignment',0)")
        Dim f = Clock()
        PunchDialog(f)
        Dim d = PunchDialog(f)
        d.btn5.PerformClick() : Pump()
        Assert.Equal("WO10234 Ford F150 : Acme Motors", d.TV1.Nodes(0).Text)
        Dim task = d.TV1.Nodes(0).Nodes(0)
        Assert.Equal("10234-3 Brakes", task.Text)
        ' No to the log-on drops the choice: the task chosen again logs on alone.
        LogOn(d, task, DialogResult.No)
        LogOn(d, task, DialogResult.Yes)
        Assert.Equal({"ACT", "PND"}, Rows("select status from wo_labor where transnum = '10234' order by tasknum").Cast(Of DataRow).Select(Function(r) CStr(r(0))))
        Dim last = Rows("select * from timesheet order by [lineno] desc")(0)
        Assert.Equal("TK", last("durationcode"))
        Assert.Equal("10234", last("workorder"))
        Assert.Equal("03", last("taskstring"))
        ' The tree built again logs on to another order, with a longer number and a two-digit task.
        d.btn5.PerformClick() : Pump()
        LogOn(d, d.TV1.Nodes(1).Nodes(0), DialogResult.Yes)
        Assert.Equal("ACT", Rows("select status from wo_labor where transnum = 'J10001'")(0)(0))
        last = Rows("select * from timesheet order by [lineno] desc")(0)
        Assert.Equal({"TK", "J10001", "12"}, {last("durationcode"), last("workorder"), last("taskstring")})
        ' That punch closed the first task's row: MR, then both task rows, only the last one open.
        Assert.Equal({"MR", "TK", "TK"}, Rows("select durationcode from timesheet order by [lineno]").Cast(Of DataRow).Select(Function(r) CStr(r(0))))
        Assert.Equal(1, Rows("select * from timesheet where time2 is null").Count)
        d.btn9.PerformClick() : Pump()
        f.Close()
    End Sub
    ''' <summary>Checks a task of the log-on tree and presses the log-on button, answering its box with answer.</summary>
    Private Shared Sub LogOn(d As MelsaDex.dlgTimeClockTree, task As TreeNode, answer As DialogResult)
        task.Checked = True
        CallPrivate(d, "TV1_NodeMouseClick", d.TV1, New TreeNodeMouseClickEventArgs(task, MouseButtons.Left, 1, 0, 0))
        AnswerBoxes(answer)
        d.cmdLogSelected.PerformClick() : Pump()
    End Sub
    ''' <summary>A short last day whose warning is cancelled closes the dialog and the connection, with no punch.</summary>
    <Fact>
    Public Sub TimeClockCancelOnShortDayClosesTheDialog()
        Dim empno = AddEmployee("Di", False)
        Dim y = Today.AddDays(-1)
        Exec("insert into timesheet (empno,punchdate,time1,time2,durationcode) values (?,?,?,?,'MR')", empno, y, y.AddHours(8), y.AddHours(12))
        Exec("insert into timesheet (empno,punchdate,time1,durationcode) values (?,?,?,'ED')", empno, y, y.AddHours(12))
        Dim f = Clock()
        AnswerBoxes(DialogResult.Cancel)
        Dim d = PunchDialog(f)
        Assert.False(d.Visible)
        Assert.Equal(ConnectionState.Closed, MelsaDex.Module1.CONN.State)
        Assert.True(f.Enabled)
        Assert.Equal(2, Rows("select * from timesheet").Count)
        f.Close()
    End Sub

    ''' <summary>Opens receivables and picks the customer in its finder, as the user types the name.</summary>
    Private Shared Function Receivables(name As String) As MelsaDex.frmAcctsReceivable
        Dim f As New MelsaDex.frmAcctsReceivable
        f.Show() : Pump()
        Dim fc = CType(GetPrivate(f, "FindCust"), MelsaDex.dlgFindCust)
        fc.txtCustSearch.Text = name
        CallPrivate(fc, "txtCustSearch_UsrEntry", fc.txtCustSearch, name)
        CallPrivate(fc, "MyGridSelect5_UserSelect", 0)
        Pump()
        Return f
    End Function

    ''' <summary>Enters cash of amount received on day, with no allowance.</summary>
    ''' <summary>Each journal row's unpaid, credit and paid-in-full, by transnum, as "unpaid credit paid".</summary>
    Private Shared Function Invoices() As IEnumerable(Of String)
        Return Rows("select unpaid, credit, paidinfull from salesjour order by transnum").Cast(Of DataRow).Select(Function(r) CDec(r(0)).ToString("0") & " " & CDec(r(1)).ToString("0") & " " & CBool(r(2)))
    End Function

    Private Shared Sub CashIn(f As MelsaDex.frmAcctsReceivable, day As String, amount As String)
        f.SmartDate1.Text = day
        CallPrivate(f.SmartDate1, "ProcessCmdKey", New Message(), Keys.Enter)
        f.cmbPmtType.SelectedItem = "CASH"
        CallPrivate(f, "cmbPmtType_DropDownClosed", f.cmbPmtType, EventArgs.Empty)
        CallPrivate(f, "txtAllowance_UsrEntry", f.txtAllowance, "")
        f.txtFundsRecv.Text = amount
        CallPrivate(f, "txtFundsRecv_UsrEntry", f.txtFundsRecv, amount)
    End Sub

    <Fact>
    Public Sub ReceivablesPostsCheckAgainstInvoice()
        AddCustomer("C200", "Baker Farms", 230D)
        AddInvoice("C200", "20001", #3/2/2026#, 150D)
        AddInvoice("C200", "20002", #3/5/2026#, 80D)
        Dim f = Receivables("Baker")
        Assert.Equal(2, f.dgAR.Rows.Count)
        f.SmartDate1.Text = "3/10/2026"
        CallPrivate(f.SmartDate1, "ProcessCmdKey", New Message(), Keys.Enter)
        f.cmbPmtType.SelectedItem = "CHECK"
        CallPrivate(f, "cmbPmtType_DropDownClosed", f.cmbPmtType, EventArgs.Empty)
        f.txtChkNum.Text = "4455"
        CallPrivate(f, "txtChkNum_UsrEntry", f.txtChkNum, "4455")
        CallPrivate(f, "txtAllowance_UsrEntry", f.txtAllowance, "")
        f.txtFundsRecv.Text = "150"
        CallPrivate(f, "txtFundsRecv_UsrEntry", f.txtFundsRecv, "150")
        f.btnPost.PerformClick() : Pump()
        Dim coh = Rows("select * from cohjour")(0)
        Assert.Equal(150D, CDec(coh("amtrecv")))
        Assert.Equal("CHECK", coh("paymeth"))
        Assert.Equal(#3/10/2026#, CDate(coh("daterecv")))
        Dim inv = Rows("select transnum, paidinfull, unpaid from salesjour order by transnum")
        Assert.Equal({True, False}, inv.Cast(Of DataRow).Select(Function(r) CBool(r("paidinfull"))))
        Assert.Equal(80D, CDec(Rows("select arbal from custmast")(0)(0)))
        Assert.Equal({"101 150", "120 -150"}, Rows("select actnum, actval from postdeposit order by actnum").Cast(Of DataRow).Select(Function(r) r(0) & " " & CDec(r(1))))
    End Sub

    ''' <summary>A valid date, then seven digits: the seven digits are refused, not taken as the date before.</summary>
    <Fact>
    Public Sub ReceivablesRefusesSevenDigitDateAfterValidOne()
        AddCustomer("C210", "Cape Farms", 0D)
        Dim f = Receivables("Cape")
        For Each day In {"1225", "1234567"}
            f.SmartDate1.Text = day
            CallPrivate(f.SmartDate1, "ProcessCmdKey", New Message(), Keys.Enter)
        Next
        Assert.Equal("1234567", f.SmartDate1.Text)
        f.Close()
    End Sub

    ''' <summary>Cash of 60 on an invoice of 100, applied by clicking its row header in manual mode.</summary>
    <Fact>
    Public Sub ReceivablesPartialPaymentLeavesTheRestUnpaid()
        AddCustomer("C250", "Gray Farms", 100D)
        AddInvoice("C250", "25001", #3/2/2026#, 100D)
        Dim f = Receivables("Gray")
        CashIn(f, "3/10/2026", "60")
        f.btnManual.PerformClick()
        CallPrivate(f, "dgAR_RowHeaderMouseClick", f.dgAR, New DataGridViewCellMouseEventArgs(-1, 0, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)))
        f.btnPost.PerformClick() : Pump()
        Dim inv = Rows("select unpaid, credit, paidinfull from salesjour")(0)
        Assert.Equal({40D, 60D, 0D}, {CDec(inv(0)), CDec(inv(1)), CDec(inv(2))})
        f.Close()
    End Sub

    ''' <summary>A mouse press and release on the row header of row in the receivables grid.</summary>
    Private Shared Sub ClickRowHeader(f As MelsaDex.frmAcctsReceivable, row As Integer)
        Dim r As Rectangle = f.dgAR.GetRowDisplayRectangle(row, False)
        Dim at As New IntPtr((r.Y + r.Height \ 2) << 16 Or f.dgAR.RowHeadersWidth \ 2)
        CallPrivate(f.dgAR, "WndProc", Message.Create(f.dgAR.Handle, &H201, New IntPtr(1), at))
        CallPrivate(f.dgAR, "WndProc", Message.Create(f.dgAR.Handle, &H202, IntPtr.Zero, at))
    End Sub

    ''' <summary>Cash of 300 on invoices of 250 and 110, applied by a mouse press and release on each row header.</summary>
    <Fact>
    Public Sub ReceivablesManualPaymentPostsEveryClickedInvoice()
        AddCustomer("C255", "Reed Farms", 360D)
        AddInvoice("C255", "25501", #3/2/2026#, 250D)
        AddInvoice("C255", "25502", #3/5/2026#, 110D)
        Dim f = Receivables("Reed")
        CashIn(f, "3/10/2026", "300")
        f.btnManual.PerformClick()
        For Each row In {0, 1}
            ClickRowHeader(f, row)
        Next
        f.btnPost.PerformClick() : Pump()
        Assert.Equal({0D, 60D}, Rows("select unpaid from salesjour order by transnum").Cast(Of DataRow).Select(Function(r) CDec(r(0))))
        Assert.Equal(60D, CDec(Rows("select arbal from custmast")(0)(0)))
        f.Close()
    End Sub

    ''' <summary>A click on the text of the payment type list that the date's Enter opened, then CASH chosen.</summary>
    <Fact>
    Public Sub ReceivablesClickOnOpenPaymentTypeKeepsTheList()
        AddCustomer("C256", "Hale Farms", 100D)
        AddInvoice("C256", "25601", #3/2/2026#, 100D)
        Dim f = Receivables("Hale")
        f.SmartDate1.Text = "3/10/2026"
        CallPrivate(f.SmartDate1, "ProcessCmdKey", New Message(), Keys.Enter)
        Dim box As Control = GetPrivate(f.cmbPmtType, "textbox_ctrl"), at As New IntPtr(8 << 16 Or 20)
        CallPrivate(box, "WndProc", Message.Create(box.Handle, &H201, New IntPtr(1), at))
        CallPrivate(f.cmbPmtType, "WndProc", Message.Create(f.cmbPmtType.Handle, &H202, IntPtr.Zero, at))
        f.cmbPmtType.SelectedItem = "CASH"
        f.cmbPmtType.DroppedDown = False
        Assert.Same(f.txtAllowance, f.ActiveControl)
        f.Close()
    End Sub

    ''' <summary>An invoice of 100 paid 40 before: the screen shows 60 unpaid, and 60 in cash settles it.</summary>
    <Fact>
    Public Sub ReceivablesSecondPaymentSettlesPartlyPaidInvoice()
        AddCustomer("C260", "Lane Farms", 60D)
        AddInvoice("C260", "26001", #3/2/2026#, 100D)
        Exec("update salesjour set credit = 40, unpaid = 60")
        Dim f = Receivables("Lane")
        Assert.Equal(60D, CDec(f.dgAR.Rows(0).Cells("unpaid").Value))
        CashIn(f, "3/12/2026", "60")
        f.btnPost.PerformClick() : Pump()
        Dim inv = Rows("select unpaid, credit, paidinfull from salesjour")(0)
        Assert.Equal({0D, 100D}, {CDec(inv(0)), CDec(inv(1))})
        Assert.True(CBool(inv(2)))
    End Sub

    ''' <summary>A credit of 20 left by an overpayment, after an invoice of 100: its row shows no debit.</summary>
    <Fact>
    Public Sub ReceivablesCreditRowShowsNoDebit()
        AddCustomer("C270", "Reed Farms", 80D)
        AddInvoice("C270", "27001", #3/2/2026#, 100D)
        Exec("insert into salesjour (jornum,transtype,transnum,custnum,paidinfull,credit,unpaid,originaldate,transdate) values ('J9','CREDIT','J9',?,0,20,-20,?,?)", "C270", #3/3/2026#, #3/3/2026#)
        Dim f = Receivables("Reed")
        Assert.Equal({0D, -20D}, {CDec(f.dgAR.Rows(1).Cells("debit").Value), CDec(f.dgAR.Rows(1).Cells("unpaid").Value)})
    End Sub

    ''' <summary>Cash of 50 fits neither invoice of 100 nor 70; in manual mode it is clicked onto the 100.</summary>
    <Fact>
    Public Sub ReceivablesFailedApplyKeepsEachUnpaid()
        AddCustomer("C274", "Pike Farms", 170D)
        AddInvoice("C274", "27401", #3/2/2026#, 100D)
        AddInvoice("C274", "27402", #3/5/2026#, 70D)
        Dim f = Receivables("Pike")
        CashIn(f, "3/10/2026", "50")
        f.btnManual.PerformClick()
        CallPrivate(f, "dgAR_RowHeaderMouseClick", f.dgAR, New DataGridViewCellMouseEventArgs(-1, 0, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)))
        f.btnPost.PerformClick() : Pump()
        Assert.Equal({"50 50 False", "70 0 False"}, Invoices())
    End Sub

    ''' <summary>Cash of 50 fits neither invoice of 100 nor 70; then 70 is entered instead and pays the 70 alone.</summary>
    <Fact>
    Public Sub ReceivablesExactFundsAfterFailedApplyPayThatInvoice()
        AddCustomer("C271", "Mott Farms", 170D)
        AddInvoice("C271", "27101", #3/2/2026#, 100D)
        AddInvoice("C271", "27102", #3/5/2026#, 70D)
        Dim f = Receivables("Mott")
        CashIn(f, "3/10/2026", "50")
        CashIn(f, "3/10/2026", "70")
        f.btnPost.PerformClick() : Pump()
        Assert.Equal({"100 0 False", "0 70 True"}, Invoices())
    End Sub

    ''' <summary>Cash of 70 pays the invoice of 70; then 170 is entered instead and pays both invoices.</summary>
    <Fact>
    Public Sub ReceivablesChangedFundsAfterAppliedPaymentPayAnew()
        AddCustomer("C272", "Nash Farms", 170D)
        AddInvoice("C272", "27201", #3/2/2026#, 100D)
        AddInvoice("C272", "27202", #3/5/2026#, 70D)
        Dim f = Receivables("Nash")
        CashIn(f, "3/10/2026", "70")
        CashIn(f, "3/10/2026", "170")
        f.btnPost.PerformClick() : Pump()
        Assert.Equal({"0 100 True", "0 70 True"}, Invoices())
        Assert.Equal(0D, CDec(Rows("select arbal from custmast")(0)(0)))
    End Sub

    ''' <summary>Cash of 70 in manual mode: 70 on an invoice of 100, then the credit of 20 clicked, then that 20 on an invoice of 50.</summary>
    <Fact>
    Public Sub ReceivablesManualCreditUsedIsPosted()
        AddCustomer("C273", "Owen Farms", 130D)
        AddInvoice("C273", "27301", #3/2/2026#, 100D)
        Exec("insert into salesjour (jornum,transtype,transnum,custnum,paidinfull,credit,unpaid,originaldate,transdate) values ('J9','CREDIT','J9',?,0,20,-20,?,?)", "C273", #3/3/2026#, #3/3/2026#)
        AddInvoice("C273", "27302", #3/4/2026#, 50D)
        Dim f = Receivables("Owen")
        CashIn(f, "3/10/2026", "70")
        f.btnManual.PerformClick()
        For Each row In {0, 1, 2}
            CallPrivate(f, "dgAR_RowHeaderMouseClick", f.dgAR, New DataGridViewCellMouseEventArgs(-1, row, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)))
        Next
        f.btnPost.PerformClick() : Pump()
        Assert.Equal({"30 70 False", "30 20 False", "0 0 True"}, Invoices())
        Assert.Equal(60D, CDec(Rows("select arbal from custmast")(0)(0)))
    End Sub

    ''' <summary>Cash of 200 in manual mode on invoices of 100 and 50: the 50 clicked, then the credit of 150 it leaves, then the 100.</summary>
    <Fact>
    Public Sub ReceivablesManualCreditTakesTheRest()
        AddCustomer("C275", "Ames Farms", 150D)
        AddInvoice("C275", "27501", #3/2/2026#, 100D)
        AddInvoice("C275", "27502", #3/4/2026#, 50D)
        Dim f = Receivables("Ames")
        CashIn(f, "3/10/2026", "200")
        f.btnManual.PerformClick()
        For Each row In {1, 2, 0}
            ClickRowHeader(f, row)
        Next
        f.btnPost.PerformClick() : Pump()
        Assert.Equal({"100 0 False", "0 50 True", "-150 150 False"}, Invoices())
        Assert.Equal(-50D, CDec(Rows("select arbal from custmast")(0)(0)))
    End Sub

    ''' <summary>A customer with no unpaid items pays cash of 50.</summary>
    <Fact>
    Public Sub ReceivablesFundsWithNoUnpaidItems()
        AddCustomer("C276", "Best Farms", 0D)
        Dim f = Receivables("Best")
        CashIn(f, "3/10/2026", "50")
        Assert.False(f.btnPost.Enabled)
        f.Close()
    End Sub

    ''' <summary>History mode, then post mode again before any funds, then cash of 100 pays the invoice of 100.</summary>
    <Fact>
    Public Sub ReceivablesBackToPostModeBeforeFunds()
        AddCustomer("C277", "Cobb Farms", 100D)
        AddInvoice("C277", "27701", #3/2/2026#, 100D)
        Dim f = Receivables("Cobb")
        f.rbHist.Checked = True
        f.rbPost.Checked = True
        CashIn(f, "3/10/2026", "100")
        f.btnPost.PerformClick() : Pump()
        Assert.Equal({"0 100 True"}, Invoices())
    End Sub

    ''' <summary>A COD balance of 100 paid by check 1234 in the payment window Bill Out opens.</summary>
    <Fact>
    Public Sub CodPaymentJournalsItsOrderAndCheckNumber()
        AddCustomer("C280", "Pine Farms", 0D)
        Dim d As New MelsaDex.dlgPayment("J28", "28001", "C280", "Pine Farms", 100D, False, False)
        OnTop(Of MelsaDex.dlgPayment)(Sub(p)
                                          p.cmbPmtMeth1.Text = "CHECK"
                                          p.txtPmtRef1.Text = "1234"
                                          p.txtPmtAmt1.Text = "100"
                                          p.ActiveControl = p.txtPmtAmt1
                                          CallPrivate(p, "txtPmtAmt1_KeyUp", p.txtPmtAmt1, New KeyEventArgs(Keys.Enter))
                                      End Sub)
        d.ShowDialog()
        Dim coh = Rows("select transnum, refnum, amtrecv from cohjour")(0)
        Assert.Equal({"28001", "1234", "100"}, {coh(0).ToString(), coh(1).ToString(), CDec(coh(2)).ToString("0")})
    End Sub

    ''' <summary>An order started on the sales order screen for a NET30 customer and billed out at once.</summary>
    <Fact>
    Public Sub ReceivablesPrintsStatementOfInvoiceBilledOnCreditTerms()
        AddCustomer("C350", "Hill Ranch", 0D)
        Exec("update custmast set paymentterms = 'NET30', taxcode = 'CA' where custnum = ?", "C350")
        Dim so As New MelsaDex.frmSalesOrder With {.StartUpMode = "NEW"}
        so.Show() : Pump()
        so.FindCust_UserAction("C350", True)
        CallPrivate(so, "btnBillOut_Click", so, EventArgs.Empty) : Pump()
        IO.Directory.Delete("printer", True)
        Dim f = Receivables("Hill")
        f.btnPrint.PerformClick() : Pump()
        Dim text = IO.File.ReadAllText(IO.Directory.GetFiles("printer").Single())
        Assert.Contains("Hill Ranch", text)
        Assert.Contains(so.Transnum, text)
        f.Close()
    End Sub

    <Fact>
    Public Sub ReceivablesPrintsStatement()
        AddCustomer("C300", "Cole Ranch", 95D)
        AddInvoice("C300", "30001", #3/2/2026#, 95D)
        AddInvoice("C300", "30002", #3/4/2026#, 20D)
        ' A check posted on account, as the Post button writes it (no refnum, no typerecv).
        Exec("insert into cohjour (jornum,sourceid,sourcename,daterecv,paymeth,amtrecv,transnum,applied,appliedamt) values ('J9','C300','Cole Ranch',?,'CHECK',20,'812',1,20)", #3/6/2026#)
        Exec("update salesjour set paidinfull = 1, credit = 20, unpaid = 0 where transnum = '30002'")
        Dim f = Receivables("Cole")
        f.rbHist.Checked = True : Pump()
        f.btnPrint.PerformClick() : Pump()
        Dim printed = IO.Directory.GetFiles("printer")
        Assert.Single(printed)
        Dim text = IO.File.ReadAllText(printed(0))
        Assert.Contains("Cole Ranch", text)
        Assert.Contains("30001", text)
        Assert.Contains("30002", text)
        Assert.Contains("3/6/2026", text)
        f.Close()
    End Sub

    <Fact>
    Public Sub AccountingPrintsAllStatementsWithBalance()
        AddCustomer("C400", "Dale Farms", 40D)
        AddInvoice("C400", "40001", #3/2/2026#, 40D)
        AddCustomer("C500", "Eden Farms", 60D)
        AddInvoice("C500", "50001", #3/3/2026#, 60D)
        AddCustomer("C600", "Ford Farms", 0D)
        Dim m As New MelsaDex.frmAccountingMain
        m.Show() : Pump()
        m.PrintStatementsToolStripMenuItem.PerformClick() : Pump()
        Dim printed = IO.Directory.GetFiles("printer").Select(Function(p) IO.File.ReadAllText(p)).ToList()
        Assert.Equal(2, printed.Count)
        Assert.Contains(printed, Function(t) t.Contains("Dale Farms") AndAlso t.Contains("40001"))
        Assert.Contains(printed, Function(t) t.Contains("Eden Farms") AndAlso t.Contains("50001"))
        m.Close()
    End Sub

    <Fact>
    Public Sub SqlWindowExecutesAndRunsQuery()
        Dim f As New MelsaDex.SQL
        f.Show() : Pump()
        f.txtSql.Text = "insert into setuptbl (groupname, txtstr) values ('NOTE', 'hello')"
        f.Button5.PerformClick()
        f.txtSql.Text = "select txtstr from setuptbl where groupname = 'NOTE'"
        f.runsql.PerformClick() : Pump()
        Assert.Equal("hello", f.dgSQL.Rows(0).Cells(0).Value)
        f.txtSql.Text = "select trantype, nextnum from numtbl order by trantype"
        f.runsql.PerformClick() : Pump()
        Assert.Equal("CHECK", f.dgSQL.Rows(0).Cells(0).Value)
        f.Close()
    End Sub

    ''' <summary>A cell of the queried rows is changed in the grid and SaveChanges writes it; a save it cannot make shows a box.</summary>
    <Fact>
    Public Sub SqlWindowSavesChangedCell()
        AddCustomer("C700", "Gale Farms", 0D)
        Dim f As New MelsaDex.SQL
        f.Show() : Pump()
        f.txtSql.Text = "select id, custnum, contact from custmast"
        f.runsql.PerformClick() : Pump()
        f.dgSQL.Rows(0).Cells(2).Value = "Dana"
        f.BindingContext(f.dgSQL.DataSource).EndCurrentEdit()
        f.Button4.PerformClick()
        Assert.Equal("Dana", Rows("select contact from custmast")(0)(0))
        ' Without the key no update can be made: the save says so instead of passing for done.
        f.txtSql.Text = "select contact from custmast"
        f.runsql.PerformClick() : Pump()
        f.dgSQL.Rows(0).Cells(0).Value = "Lee"
        f.BindingContext(f.dgSQL.DataSource).EndCurrentEdit()
        Dim boxes = BoxTexts.Count
        f.Button4.PerformClick()
        Assert.Equal(boxes + 1, BoxTexts.Count)
        f.Close()
    End Sub

    <Fact>
    Public Sub TimeClockMorningPunchTotalsLastDay()
        Dim empno = AddEmployee("Cy", False)
        Dim y = Today.AddDays(-1)
        For Each p In {Tuple.Create("MR", 8, 12), Tuple.Create("OL", 12, 13), Tuple.Create("BL", 13, 17)}
            Exec("insert into timesheet (empno,punchdate,time1,time2,durationcode) values (?,?,?,?,?)", empno, y, y.AddHours(p.Item2), y.AddHours(p.Item3), p.Item1)
        Next
        Exec("insert into timesheet (empno,punchdate,time1,durationcode) values (?,?,?,'ED')", empno, y, y.AddHours(17))
        Dim f = Clock()
        Dim d = PunchDialog(f)
        Assert.False(d.btn4.Enabled)
        d.btn1.PerformClick() : Pump()
        Assert.Equal({4.0, 1.0, 4.0}, Rows("select elapsed from timesheet where durationcode <> 'ED' and elapsed is not null order by [lineno]").Cast(Of DataRow).Select(Function(r) CDbl(r(0))))
        Dim last = Rows("select * from timesheet order by [lineno] desc")(0)
        Assert.Equal("MR", last("durationcode"))
        Assert.Equal(Today, CDate(last("punchdate")))
        Assert.True(f.Enabled)
        f.Close()
    End Sub

    ''' <summary>A timesheet that refuses writes: a lunch punch and then a first-ever punch each say the punch was not recorded.</summary>
    <Fact>
    Public Sub TimeClockRefusedPunchSaysNotRecorded()
        Dim empno = AddEmployee("Ed", False)
        Exec("insert into timesheet (empno,punchdate,time1,durationcode) values (?,?,?,'MR')", empno, Today, Today.AddHours(8))
        For Each w In {"insert", "update"}
            Exec("create trigger no" & w & " before " & w & " on timesheet begin select raise(abort, 'timesheet is locked'); end")
        Next
        Dim f = Clock()
        Dim boxes = BoxTexts.Count
        PunchDialog(f).btn2.PerformClick() : Pump()
        Assert.Equal(boxes + 1, BoxTexts.Count)
        Assert.True(IsDBNull(Rows("select time2 from timesheet")(0)(0)))
        Exec("delete from timesheet")
        ' The first-punch question, then the box that the punch was not recorded.
        PunchDialog(f)
        Assert.Equal(boxes + 3, BoxTexts.Count)
        Assert.Equal(0, Rows("select * from timesheet").Count)
        Assert.Equal(ConnectionState.Closed, MelsaDex.Module1.CONN.State)
        Assert.True(f.Enabled)
        f.Close()
    End Sub
End Class
