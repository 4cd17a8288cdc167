''' <summary>
''' The program's data layer and reports on a database built from the shipped script: numbering,
''' a screen's Fill/Update round trip and a rolled-back posting (the OleDb
''' stand-in and the schema), the six reports as the callers fill them (the Telerik stand-in and
''' clsAllReports) and the typed DataSet's TableAdapterManager.
''' </summary>
Public Class DataAndReportTests

    ''' <summary>
    ''' xUnit creates a new instance of the class for every Fact, so NewRunFolder runs once before
    ''' each test method.
    ''' </summary>
    Public Sub New()
        NewRunFolder()
    End Sub

    ''' <summary>
    ''' Fills a disconnected DataTable through the program's own adapter. The connection is disposed
    ''' once Fill returns, and the table stays usable afterwards. The report tests use it to pass
    ''' reports the tables their callers would pass.
    ''' </summary>
    Private Shared Function Table(sql As String) As DataTable
        Dim dt As New DataTable
        Using cn = MelsaDex.Module1.GetConnection()
            MelsaDex.Module1.GetDataAdapter(sql, cn).Fill(dt)
        End Using
        Return dt
    End Function

    ''' <summary>Everything the printer stand-in received, in print order.</summary>
    Private Shared Function Printed() As String
        ' Joins every file in the relative "printer" folder, oldest write first, so output from
        ' several print calls reads in order. OrderBy is stable, so files with equal write times
        ' keep the order GetFiles returned. If the folder does not exist, GetFiles throws.
        Return String.Join(vbLf, IO.Directory.GetFiles("printer").OrderBy(Function(f) IO.File.GetLastWriteTime(f)).Select(AddressOf IO.File.ReadAllText))
    End Function

    Private Shared Function Count(text As String, pattern As String) As Integer
        ' Counts non-overlapping regex matches. Because the pattern is a regex, callers escape "$"
        ' and "." in amounts.
        Return System.Text.RegularExpressions.Regex.Matches(text, pattern).Count
    End Function

    Private Shared Sub Press(grid As DataGridView, key As Keys)
        ' Sends the key through the grid's protected ProcessCmdKey with an empty Message, so the
        ' grid handles it as a command key without a real keyboard event.
        CallPrivate(grid, "ProcessCmdKey", New Message(), key)
    End Sub

    Private Shared Sub AddVendor(num As String, name As String, terms As String)
        ' OleDb placeholders are positional, so the arguments run num, name, name, terms. The
        ' vendor name fills both vendname and rmtname. Type, address and liability account are
        ' fixed, and the balance starts at zero.
        Exec("insert into vendmast (vendnum,vendname,vendtype,rmtname,rmtaddress,rmtcity,rmtstate,rmtzip,liabacct,vendterms,apbal,multiplecolor) values (?,?,'JOBBER',?,'12 Mill Rd','Springfield','IL','62701','201 Accounts Payable',?,0,1)",
             num, name, name, terms)
    End Sub

    <Fact>
    Public Sub NextNumReadsAndAdvancesNumtbl()
        ' Passing False reads the next JOURNAL number without advancing it, so the following
        ' advancing call still returns J1001.
        Assert.Equal("J1001", MelsaDex.Module1.NextNum("JOURNAL", False))
        Assert.Equal("J1001", MelsaDex.Module1.NextNum("JOURNAL"))
        Assert.Equal("J1002", MelsaDex.Module1.NextNum("JOURNAL"))
        ' Two advancing calls move the stored counter from 1001 to 1003. The counter is kept as
        ' text without its "J" prefix.
        Assert.Equal("1003", Rows("select nextnum from numtbl where trantype = 'JOURNAL'")(0)(0))
    End Sub

    ''' <summary>The vendor's colour chart: RED renamed, Enter on the last colour adds WHITE, BLUE deleted (Shift+Del), Escape saves.</summary>
    <Fact>
    Public Sub ColorChartSavesAddedChangedAndDeletedRows()
        AddVendor("ACM001", "Acme Parts", "NET30")
        Exec("insert into colorchart (vendnum, colorname) values ('ACM001', 'RED'), ('ACM001', 'BLUE')")
        Dim f As New MelsaDex.frmVendorMast("frmSalesMain")
        ' The tick stops the timer before selecting, so the vendor is chosen only once. The choice
        ' goes through the same private handler a vendor lookup raises, and it arrives while Pump
        ' processes messages after Show.
        Dim picker As New Timer With {.Interval = 100}
        AddHandler picker.Tick, Sub()
                                    picker.Stop()
                                    CallPrivate(f, "FindVend_UserSelect", "ACM001", "Acme Parts", "JOBBER")
                                End Sub
        picker.Start()
        f.Show() : Pump()
        CallPrivate(f, "btnShowColors_Click", f, EventArgs.Empty) : Pump()
        Dim grid = f.dgColors
        ' Edits row 0 in place, so GREEN keeps the colorid that RED had.
        grid.Rows(0).Cells(0).Value = "GREEN"
        Press(grid, Keys.Enter)
        grid.EditingControl.Text = "WHITE"
        ' Index 1 is the BLUE row.
        CallPrivate(f, "dgColors_UserDel", 1)
        Press(grid, Keys.Escape)
        ' Ordering by colorid puts the renamed row first and the newly added WHITE after it. BLUE
        ' must be gone. Assert.Equal compares the array and the projected rows as sequences.
        Assert.Equal({"GREEN", "WHITE"}, Rows("select colorname from colorchart where vendnum = 'ACM001' order by colorid").Cast(Of DataRow)().Select(Function(r) CStr(r(0))))
        f.Close()
    End Sub

    ''' <summary>
    ''' A COD vendor invoice posted with a payment voucher whose number is already taken: the
    ''' voucher insert fails last, and the distribution, balance, journal and voucher lines written
    ''' before it in the same transaction are rolled back.
    ''' </summary>
    <Fact>
    Public Sub FailedPayablesPostingLeavesNoRows()
        ' Occupies V1001, the first number the VOUCHER counter hands out, so the posting's voucher
        ' insert collides.
        Exec("insert into vouchermast (vchrnum, vendnum, status) values ('V1001', 'OLD001', 'PAID')")
        AccountingTests.PostInvoice("COD", DialogResult.Yes)
        ' The counter still moves from 1001 to 1002 although the posting fails. The number is
        ' therefore drawn outside the rolled-back work.
        Assert.Equal("1002", Rows("select nextnum from numtbl where trantype = 'VOUCHER'")(0)(0))
        ' The three counts are summed, so a single leftover row in any table fails the assertion.
        Assert.Equal(0, Rows("select * from postpayables").Count + Rows("select * from purchasejour").Count + Rows("select * from voucherdetail").Count)
        Assert.Equal(0D, CDec(Rows("select apbal from vendmast")(0)(0)))
        ' ToList copies the collection first, because closing a form removes it from OpenForms
        ' during the loop.
        For Each form In Application.OpenForms.Cast(Of Form)().ToList()
            form.Close()
        Next
    End Sub

    ''' <summary>A billed order of two parts for a customer, as the sales order screen leaves it.</summary>
    Private Shared Function BilledInvoice() As clsAllReports.Invoice
        ' The totals are consistent: parts 45 = 2 × 7.50 + 30, tax 3.60, and total 48.60 = 45 +
        ' 3.60.
        Exec("insert into custmast (custnum,billname,billaddress,billcity,billstate,billzip,shipname,paymentterms,arbal) values ('C100','Jane Roe','5 Elm St','Anytown','CA','90001','Jane Roe','NET30',0)")
        Exec("insert into salesjour (jornum,transnum,transtype,status,custnum,transdate,po,parts,labor,freight,salestax,discount,totalinv,deposit) values ('J1','I5001','INVOICE','BILLED','C100',?,'PO-9',45,0,0,3.6,0,48.6,0)", #3/2/2026#)
        Exec("insert into so_items (transnum,quan,partno,partname,unitmeas,price,extprice) values ('I5001',2,'WB-18','Wiper Blade','EACH',7.5,15), ('I5001',1,'OF-3','Oil Filter','EACH',30,30)")
        ' The report gets its own connection, and MakeInvoice reads the invoice into it before
        ' printing.
        Dim rpt As New clsAllReports.Invoice("I5001", MelsaDex.Module1.GetConnection())
        rpt.MakeInvoice()
        Return rpt
    End Function

    <Fact>
    Public Sub InvoicePrintsCompanyCustomerItemsAndTotals()
        Dim rpt = BilledInvoice()
        Call New Telerik.Reporting.Processing.ReportProcessor().PrintReport(rpt, New Drawing.Printing.PrinterSettings)
        Dim text = Printed()
        Assert.Contains("Example Motor Shop", text)
        Assert.Contains("Jane Roe", text)
        ' " +" allows any run of spaces between columns, so column widths do not matter.
        Assert.Matches("WB-18 +Wiper Blade +2 +EACH +\$7\.50 +\$15\.00", text)
        Assert.Matches("OF-3 +Oil Filter +1 +EACH +\$30\.00 +\$30\.00", text)
        Assert.Contains("$3.60", text)
        Assert.Contains("$48.60", text)
    End Sub

    ''' <summary>The same invoice with no discount and no deposit recorded: it prints, its balance due the total.</summary>
    <Fact>
    Public Sub InvoiceWithoutDiscountOrDepositPrintsTheBalanceDue()
        BilledInvoice()
        ' A fresh report is built after the update, because the first one already read the old
        ' row.
        Exec("update salesjour set discount = null, deposit = null")
        Dim rpt As New clsAllReports.Invoice("I5001", MelsaDex.Module1.GetConnection())
        rpt.MakeInvoice()
        Call New Telerik.Reporting.Processing.ReportProcessor().PrintReport(rpt, New Drawing.Printing.PrinterSettings)
        Dim text = Printed()
        Assert.DoesNotContain("Discount", text)
        ' 48.60 must appear exactly twice: once as the invoice total and once as the balance due,
        ' which equals it when nothing is subtracted.
        Assert.Equal(2, Count(text, "\$48\.60"))
    End Sub

    ''' <summary>dlgWriteChecks' Continue on one PAYNOW voucher of two invoices, as the disbursements screen opens it.</summary>
    <Fact>
    Public Sub WriteChecksPrintsCheckAndBothStubs()
        AddVendor("ACM001", "Acme Parts", "NET30")
        Exec("insert into vouchermast (vchrnum,vendnum,vendname,totinv,totdisc,netchk,status) values ('V9','ACM001','Acme Parts',1234.56,0,1234.56,'PAYNOW')")
        ' The details add up to the voucher: 1000 + 234.56 = 1234.56.
        Exec("insert into voucherdetail (vchrnum,transnum,transdate,actval,discount,netpmt) values ('V9','INV1',?,1000,0,1000), ('V9','INV2',?,234.56,0,234.56)", #3/2/2026#, #3/3/2026#)
        Dim ds As New DataSet, vchr = Table("select * from vouchermast")
        ' The dialog receives the vouchers as the "vchrmast" table of the set, and it updates that
        ' same table's status (checked at the end).
        vchr.TableName = "vchrmast"
        ds.Tables.Add(vchr)
        Dim d As New MelsaDex.dlgWriteChecks(ds, "", #3/10/2026#, MelsaDex.Module1.CONN)
        d.LoadIt(Nothing)
        CallPrivate(d, "cmdContnueChkPrint_Click", d, EventArgs.Empty)
        Dim text = Printed()
        Assert.Contains("One Thousand Two Hundred Thirty Four Dollars And Fifty Six Cents", text)
        Assert.Matches("Acme Parts\s+\$1,234\.56", text)
        ' The check heading appears once on each of the two stubs, so it is counted twice.
        Assert.Equal(2, Count(text, "Acme Parts +Check No\. +CK1001 +Date 3/10/2026\s+Amount +\$1,234\.56"))
        ' Each stub also lists the INV2 line with journal number J1001, the first JOURNAL number.
        Assert.Equal(2, Count(text, "INV2 +3/3/2026 +\$234\.56 +\$0\.00 +\$234\.56 +J1001"))
        Assert.Equal(2, Count(text, "Total Paid +\$1,234\.56"))
        ' The voucher's in-memory status changes from PAYNOW to PAID.
        Assert.Equal("PAID", ds.Tables("vchrmast").Rows(0)("status"))
    End Sub

    ''' <summary>An open invoice and an unapplied receipt: the receivables statement walks the balance back from ArBal.</summary>
    <Fact>
    Public Sub CustStatementPrintsLinesAndBalances()
        ' The balances trace back from the receivable: ArBal 100, plus the 50 receipt, gives 150
        ' before the receipt. That is the running balance after the 150 invoice, and it ends at
        ' 100 after the check line.
        Exec("insert into custmast (custnum,billname,billaddress,billcity,billstate,billzip,arbal) values ('C100','Jane Roe','5 Elm St','Anytown','CA','90001',100)")
        Exec("insert into salesjour (jornum,transnum,transtype,custnum,transdate,totalinv,amtpaid,paidinfull) values ('J1','I5001','INVOICE','C100',?,150,0,0)", #3/1/2026#)
        Exec("insert into cohjour (jornum,sourceid,daterecv,refnum,amtrecv,applied,unapplied,typerecv) values ('J2','C100',?,'CHK1234',50,0,0,'CHECK')", #3/5/2026#)
        Call New clsAllReports.CustStatement(Table("select * from custmast"), "AutoPost", MelsaDex.Module1.CONN, MelsaDex.Module1.RdrConn).MakeStatement()
        Dim text = Printed()
        Assert.Contains("Jane Roe", text)
        Assert.Matches("INVOICE +I5001 +3/1/2026 +\$150\.00 +\$150\.00", text)
        Assert.Matches("CHECK +CHK1234 +3/5/2026 +\$50\.00 +\$100\.00", text)
    End Sub

    <Fact>
    Public Sub CheckRegisterPrintsCashJournalOfTheRange()
        ' The third row is dated in April, outside the March range, so "Late Co" must not print.
        Exec("insert into cashjour (transdate,transtype,vendname,transnum,debitval,creditval,balance,rcl) values (?,'CHECK','Acme Parts','CK1001',0,250,750,'N'), (?,'DEPOSIT','Bank','D7',500,0,1250,'N'), (?,'CHECK','Late Co','CK1002',0,9,1241,'N')", #3/2/2026#, #3/3/2026#, #4/2/2026#)
        ' Constructing the register is enough to print it. No separate print call is made.
        Dim register As New clsAllReports.CheckRegister(#3/1/2026#, #3/31/2026#, MelsaDex.Module1.CONN)
        Dim text = Printed()
        Assert.Matches("3/2/2026 +CHECK +Acme Parts +CK1001 +\$0\.00 +\$250\.00 +\$750\.00 +N", text)
        Assert.Matches("3/3/2026 +DEPOSIT +Bank +D7 +\$500\.00 +\$0\.00 +\$1,250\.00", text)
        Assert.DoesNotContain("Late Co", text)
    End Sub

    ''' <summary>Ready-to-pay: one vendor's P-coded purchases with their total, then every vendor's P total.</summary>
    <Fact>
    Public Sub ReadyToPayReportsPrintPayablesAndTotals()
        AddVendor("ACM001", "Acme Parts", "NET30")
        AddVendor("BOL002", "Bolt Co", "NET30")
        ' INV3 has paycode N, so only INV1 and INV2 count for Acme: 100 + 50 = 150. Bolt Co's only
        ' P purchase gives 20.
        Exec("insert into purchasejour (vendnum,transnum,transdate,duedate,actval,paycode) values ('ACM001','INV1',?,?,100,'P'), ('ACM001','INV2',?,?,50,'P'), ('ACM001','INV3',?,?,70,'N'), ('BOL002','B1',?,?,20,'P')",
             #3/1/2026#, #3/31/2026#, #3/2/2026#, #4/1/2026#, #3/3/2026#, #4/2/2026#, #3/4/2026#, #4/3/2026#)
        Call New clsAllReports.RdyToPayDetail(Table("select * from purchasejour where vendnum = 'ACM001'"), "Acme Parts", #4/15/2026#).PrintIt()
        Dim detail = Printed()
        Assert.Matches("INV1 +3/1/2026 +3/31/2026 +\$100\.00", detail)
        Assert.Matches("INV2 +3/2/2026 +4/1/2026 +\$50\.00", detail)
        Assert.DoesNotContain("INV3", detail)
        ' The vendor total prints as a bare 150 on its own line. (?m) lets ^ and $ match at each
        ' line.
        Assert.Matches("(?m)^ +150$", detail)
        ' Clears the printer output so that the next Printed call sees only the summary.
        IO.Directory.Delete("printer", True)
        Call New clsAllReports.RdyToPaySumry(Table("select * from vendmast"), "", #4/15/2026#, MelsaDex.Module1.CONN).PrintIt()
        Dim summary = Printed()
        Assert.Matches("Acme Parts +\$150\.00", summary)
        Assert.Matches("Bolt Co +\$20\.00", summary)
    End Sub

    ''' <summary>NUMTBL and SETUPTBL as the database holds them, each with an added, a changed and a deleted row.</summary>
    Private Shared Function ChangedDataSet(m As MelsaDex.NewMelsaDexDBDataSetTableAdapters.TableAdapterManager) As MelsaDex.NewMelsaDexDBDataSet
        ' Fills through each adapter's Adapter property, so the rows carry the database's original
        ' values that updates and deletes are matched against.
        Dim ds As New MelsaDex.NewMelsaDexDBDataSet
        Dim num = ds.Tables("NUMTBL"), setup = ds.Tables("SETUPTBL")
        m.NUMTBLTableAdapter.Adapter.Fill(num)
        m.SETUPTBLTableAdapter.Adapter.Fill(setup)
        ' Makes three changes per table, six in all: one add, one change and one delete on each of
        ' the two tables.
        num.Rows.Add("PAYROLL", "P", "5001")
        num.Select("TranType = 'CHECK'")(0)("NextNum") = "2001"
        num.Select("TranType = 'RECEIVER'")(0).Delete()
        ' The first column is Nothing, so the id is not supplied here. Setup rows are later
        ' ordered by id.
        setup.Rows.Add(Nothing, "VENDTYPE", "DEALER")
        setup.Select("TXTSTR = 'CO_PHONE'")(0)("TXTSTR2") = "555-010-0199"
        setup.Select("TXTSTR = 'CO_EMAIL'")(0).Delete()
        Return ds
    End Function

    Private Shared Function Manager() As MelsaDex.NewMelsaDexDBDataSetTableAdapters.TableAdapterManager
        ' Only these two adapters are set on the manager, matching the two tables ChangedDataSet
        ' edits.
        Return New MelsaDex.NewMelsaDexDBDataSetTableAdapters.TableAdapterManager With {
            .NUMTBLTableAdapter = New MelsaDex.NewMelsaDexDBDataSetTableAdapters.NUMTBLTableAdapter,
            .SETUPTBLTableAdapter = New MelsaDex.NewMelsaDexDBDataSetTableAdapters.SETUPTBLTableAdapter}
    End Function

    Private Shared Function Dump() As String
        ' Snapshots numtbl sorted by trantype and setuptbl sorted by id, with "|" between the two
        ' tables, so callers can compare either half or both.
        Return String.Join(";", Rows("select trantype, prefix, nextnum from numtbl order by trantype").Cast(Of DataRow)().Select(Function(r) String.Join(",", r.ItemArray))) & "|" &
               String.Join(";", Rows("select groupname, txtstr, txtstr2 from setuptbl order by id").Cast(Of DataRow)().Select(Function(r) String.Join(",", r.ItemArray)))
    End Function

    <Fact>
    Public Sub UpdateAllWritesAddedChangedAndDeletedRowsOfBothTables()
        Dim setupCount = Rows("select * from setuptbl").Count
        Dim m = Manager()
        ' UpdateAll returns the six rows written.
        Assert.Equal(6, m.UpdateAll(ChangedDataSet(m)))
        ' RECEIVER is gone, PAYROLL is added and CHECK is now 2001. JOURNAL and VOUCHER stay at
        ' 1001.
        Assert.Equal("CHECK,CK,2001;JOURNAL,J,1001;PAYROLL,P,5001;VOUCHER,V,1001", Dump().Split("|"c)(0))
        ' One row was added and one deleted, so the setuptbl row count is unchanged.
        Assert.Equal(setupCount, Rows("select * from setuptbl").Count)
        Assert.Equal("555-010-0199", Rows("select txtstr2 from setuptbl where txtstr = 'CO_PHONE'")(0)(0))
        Assert.Equal(0, Rows("select * from setuptbl where txtstr = 'CO_EMAIL'").Count)
        Assert.Equal("VENDTYPE", Rows("select groupname from setuptbl where txtstr = 'DEALER'")(0)(0))
    End Sub

    ''' <summary>
    ''' A receiver number is taken after the data set was read, so deleting that NUMTBL row fails
    ''' after the inserts and updates were sent: none of them stays.
    ''' </summary>
    <Fact>
    Public Sub UpdateAllRollsBackWhenOneUpdateFails()
        Dim m = Manager(), sent = 0
        Dim ds = ChangedDataSet(m)
        ' Counts the SETUPTBL row updates that were sent before the failure.
        AddHandler m.SETUPTBLTableAdapter.Adapter.RowUpdated, Sub() sent += 1
        ' Advances the RECEIVER row in the database after the data set read it, so its delete no
        ' longer matches and raises DBConcurrencyException.
        MelsaDex.Module1.NextNum("RECEIVER")
        ' Taken after NextNum, so the snapshot includes the advanced receiver number.
        Dim before = Dump()
        Assert.ThrowsAny(Of DBConcurrencyException)(Function() m.UpdateAll(ds))
        ' At least two setup changes were sent before the failure. The unchanged snapshot then
        ' shows they were rolled back.
        Assert.True(sent >= 2)
        Assert.Equal(before, Dump())
    End Sub
End Class
