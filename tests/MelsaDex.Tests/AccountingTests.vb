''' <summary>
''' The accounting jobs (payables, notes, disbursements, check book, employees, set-up), each driven
''' through the screen's own handlers as a user works it, on vendors entered in the fresh database.
''' </summary>
Public Class AccountingTests

    ''' <summary>
    ''' Inserts a vendor whose remit name is its own name and whose AP balance starts at 0, so each
    ''' balance the tests assert is exactly what the screen under test posted; for example, one
    ''' invoice of 250 leaves apbal at 250.
    ''' </summary>
    Private Shared Sub AddVendor(num As String, name As String, type As String, liab As String, terms As String)
        ' Seven columns take six placeholders plus the literal 0 for apbal; the arguments bind by
        ' position, so name is passed twice, once for vendname and once for rmtname.
        Exec("insert into vendmast (vendnum,vendname,vendtype,rmtname,liabacct,vendterms,apbal) values (?,?,?,?,?,?,0)",
             num, name, type, name, liab, terms)
    End Sub

    ''' <summary>Types text into a grid cell, leaving it in edit.</summary>
    Private Shared Sub TypeInto(grid As MyGridLibrary.MyGridEdit, row As Integer, col As Integer, text As String)
        ' The current cell must be set before BeginEdit so that edit mode opens on this cell; the
        ' grid indexer takes the column first, then the row.
        grid.CurrentCell = grid(col, row)
        ' EditingControl exists only while a cell is in edit mode, so the next line depends on
        ' this call; the text stays uncommitted until the caller ends the edit or saves.
        grid.BeginEdit(True)
        grid.EditingControl.Text = text
    End Sub

    ''' <summary>
    ''' Writes the value straight into the cell with no edit mode and no keystrokes, so the screen's
    ''' own entry handler has to be called afterwards, as the tests do with dgPblDist_UserEnter.
    ''' </summary>
    Private Shared Sub Key(grid As DataGridView, row As Integer, col As Integer, value As Object)
        grid.Rows(row).Cells(col).Value = value
    End Sub

    ''' <summary>Post Vendor Invoices, shown with vendor ACM001 picked in its finder.</summary>
    Private Shared Function ShownWithVendor(terms As String) As MelsaDex.frmPostPayables
        ' The vendor row has to exist before the form opens and before the finder's pick is
        ' simulated, because the pick loads that vendor's data, such as terms and liability
        ' account.
        AddVendor("ACM001", "Acme Parts", "JOBBER", "201 Accounts Payable", terms)
        Dim f As New MelsaDex.frmPostPayables
        ' Pump after Show lets the form's load and shown handling finish before any private
        ' handler is called on it.
        f.Show() : Pump()
        ' Stands in for the user's choice in the vendor finder by calling its selection handler
        ' with the number, name and type the finder would report.
        CallPrivate(f, "FindVend_UserSelect", "ACM001", "Acme Parts", "JOBBER")
        Return f
    End Function

    ''' <summary>Post Vendor Invoices for a NET30 vendor with invoice INV77 of 250 dated 3/2/2026 entered, its distribution open.</summary>
    Private Shared Function WithInvoiceEntered() As MelsaDex.frmPostPayables
        ' Enters the date, the transaction number and then the total, in that order, and leaves
        ' the terms unconfirmed; the distribution grid is left open for the caller to inspect.
        Dim f = ShownWithVendor("NET30")
        CallPrivate(f, "txtDocDate_ReturnDate", #3/2/2026#, True, False, False)
        CallPrivate(f, "txtTransnum_UsrEntry", f.txtTransnum, "INV77")
        CallPrivate(f, "txtTransnum_UsrEntry", f.txtTotAmt, "250")
        Return f
    End Function

    ''' <summary>Posts invoice INV77 of 250 dated 3/2/2026 to account 500, answering every box with answer.</summary>
    Friend Shared Sub PostInvoice(terms As String, answer As DialogResult)
        ' Each step matches the order a user works the screen in: vendor, date, invoice number,
        ' terms, total, distribution, post.
        Dim f = ShownWithVendor(terms)
        CallPrivate(f, "txtDocDate_ReturnDate", #3/2/2026#, True, False, False)
        CallPrivate(f, "txtTransnum_UsrEntry", f.txtTransnum, "INV77")
        ' Enter on the terms box confirms the vendor's terms before the amount is keyed, so the
        ' due date is worked out from those terms.
        CallPrivate(f, "cmbVendTerms_KeyDown", f.cmbVendTerms, New KeyEventArgs(Keys.Enter))
        CallPrivate(f, "txtTransnum_UsrEntry", f.txtTotAmt, "250")
        ' Row 1 is the expense line and row 0 is the liability line the screen fills in; account
        ' 500 is keyed into column 0 of row 1.
        Key(f.dgPblDist, 1, 0, "500")
        CallPrivate(f, "dgPblDist_UserEnter", 1, 0)
        ' Column 2 of the expense row takes 250, which matches the liability of 250, so the
        ' distribution balances.
        Key(f.dgPblDist, 1, 2, 250D)
        ' Escape leaves the grid and ends the distribution entry before the post button is
        ' pressed.
        CallPrivate(f, "dgPblDist_UserEscape", f.dgPblDist)
        ' The answer is set before posting so that every confirmation the post raises is answered
        ' without a user.
        AnswerBoxes(answer)
        CallPrivate(f, "btnPostAr_Click", Nothing, Nothing)
        f.Close()
    End Sub

    <Fact>
    Public Sub PostVendorInvoiceWritesJournalDistributionAndBalance()
        NewRunFolder()
        ' NET30 terms, with every box answered No.
        PostInvoice("NET30", DialogResult.No)
        Dim pj = Rows("select * from purchasejour")
        Assert.Equal("INV77", pj(0)("transnum"))
        Assert.Equal(250D, CDec(pj(0)("actval")))
        ' N is the payment code of an invoice not yet scheduled for payment; the schedule screen
        ' later moves it to P and the voucher step to V.
        Assert.Equal("N", pj(0)("paycode"))
        ' NET30 from 3/2/2026: March has 31 days, so 30 days later is 4/1/2026.
        Assert.Equal(#4/1/2026#, pj(0)("duedate"))
        ' Two non-zero rows, the liability line and the expense line of 250.
        Assert.Equal(2, Rows("select * from postpayables where actval <> 0").Count)
        ' The vendor balance rises from its starting 0 by the full invoice amount.
        Assert.Equal(250D, CDec(Rows("select apbal from vendmast")(0)(0)))
    End Sub

    ''' <summary>Terms left with Tab, not picked from the drop-down, are the terms posted.</summary>
    <Fact>
    Public Sub TermsLeftWithTabArePosted()
        NewRunFolder()
        Dim f = ShownWithVendor("NET30")
        CallPrivate(f, "txtDocDate_ReturnDate", #3/2/2026#, True, False, False)
        CallPrivate(f, "txtTransnum_UsrEntry", f.txtTransnum, "INV77")
        ' Moving focus to the amount box takes the cursor off the terms box the way Tab does, with
        ' no Enter KeyDown, so nothing explicitly confirms the terms.
        f.txtTotAmt.Focus()
        CallPrivate(f, "txtTransnum_UsrEntry", f.txtTotAmt, "250")
        Key(f.dgPblDist, 1, 0, "500")
        CallPrivate(f, "dgPblDist_UserEnter", 1, 0)
        Key(f.dgPblDist, 1, 2, 250D)
        CallPrivate(f, "dgPblDist_UserEscape", f.dgPblDist)
        AnswerBoxes(DialogResult.No)
        CallPrivate(f, "btnPostAr_Click", Nothing, Nothing)
        f.Close()
        Dim pj = Rows("select * from purchasejour")(0)
        ' The vendor's NET30 is still what gets posted, and the due date is 30 days after
        ' 3/2/2026.
        Assert.Equal("NET30", pj("vendterms"))
        Assert.Equal(#4/1/2026#, pj("duedate"))
    End Sub

    ''' <summary>While the distribution is entered, the grid paints its lines' values (the liability line's $250.00).</summary>
    <Fact>
    Public Sub DistributionGridShowsItsValues()
        NewRunFolder()
        Dim f = WithInvoiceEntered()
        ' Column 3 of row 0 is the liability line's value cell; the whole grid is drawn to a
        ' bitmap of the grid's own size, so the cell's rectangle addresses pixels in it directly.
        Dim g = f.dgPblDist, cell = g.GetCellDisplayRectangle(3, 0, False), shot As New Bitmap(g.Width, g.Height)
        g.DrawToBitmap(shot, New Rectangle(Point.Empty, g.Size))
        ' Each index i maps to pixel (X + i Mod Width, Y + i \ Width), which covers every pixel of
        ' the cell row by row; the test passes if any pixel is darker than half brightness,
        ' meaning text was painted, and it fails on a cell with no area.
        Assert.Contains(Enumerable.Range(0, cell.Width * cell.Height), Function(i) shot.GetPixel(cell.X + i Mod cell.Width, cell.Y + i \ cell.Width).GetBrightness() < 0.5)
        f.Close()
    End Sub

    ''' <summary>With an untouched amount open in the grid, the screen takes the cursor back to the account cell, as after an account search.</summary>
    <Fact>
    Public Sub AccountCellTakesTheCursorFromAnUntouchedAmount()
        NewRunFolder()
        Dim f = WithInvoiceEntered()
        Dim g = f.dgPblDist
        ' Opens the amount cell (column 2, row 1) for editing without typing anything, which
        ' leaves the amount untouched.
        g.CurrentCell = g(2, 1) : g.BeginEdit(True)
        ' Moving to the account cell has to stick, so the assertion that follows checks that the
        ' current column is still 0.
        g.CurrentCell = g(0, 1)
        Assert.Equal(0, g.CurrentCell.ColumnIndex)
        f.Close()
    End Sub

    ''' <summary>NET 10TH with the vendor's cut-off on the 25th: an invoice dated 3/28/2026 counts as April's and is due 5/10/2026.</summary>
    <Fact>
    Public Sub Net10thInvoiceAfterTheCutOffIsDueTheMonthAfterNext()
        NewRunFolder()
        AddVendor("ACM001", "Acme Parts", "JOBBER", "201 Accounts Payable", "NET 10TH")
        ' A cut-off of '25': invoices dated after the 25th count toward the following month.
        Exec("update vendmast set invcutoff = '25'")
        Dim f As New MelsaDex.frmPostPayables
        f.Show() : Pump()
        CallPrivate(f, "FindVend_UserSelect", "ACM001", "Acme Parts", "JOBBER")
        ' 3/28/2026 is after the 25th, so the invoice counts as April's; NET 10TH then falls on
        ' the 10th of the month after April, which is 5/10/2026.
        CallPrivate(f, "txtDocDate_ReturnDate", #3/28/2026#, True, False, False)
        CallPrivate(f, "txtTransnum_UsrEntry", f.txtTransnum, "INV78")
        CallPrivate(f, "cmbVendTerms_KeyDown", f.cmbVendTerms, New KeyEventArgs(Keys.Enter))
        CallPrivate(f, "txtTransnum_UsrEntry", f.txtTotAmt, "250")
        Key(f.dgPblDist, 1, 0, "500")
        CallPrivate(f, "dgPblDist_UserEnter", 1, 0)
        Key(f.dgPblDist, 1, 2, 250D)
        CallPrivate(f, "dgPblDist_UserEscape", f.dgPblDist)
        AnswerBoxes(DialogResult.No)
        CallPrivate(f, "btnPostAr_Click", Nothing, Nothing)
        f.Close()
        Assert.Equal(#5/10/2026#, Rows("select duedate from purchasejour")(0)(0))
    End Sub

    <Fact>
    Public Sub CodInvoiceGetsAVoucherHoldingIt()
        NewRunFolder()
        ' COD terms answered Yes; the test expects this answer to create a voucher for the invoice
        ' when it is posted.
        PostInvoice("COD", DialogResult.Yes)
        Dim vchr = Rows("select vchrnum from vouchermast")(0)(0)
        ' The voucher number ties the three tables together: the voucher master, its detail line
        ' for INV77 and the invoice, which is now coded V.
        Assert.Equal(vchr, Rows("select vchrnum from voucherdetail where transnum = 'INV77'")(0)(0))
        Assert.Equal(vchr, Rows("select vchrnum from purchasejour where paycode = 'V'")(0)(0))
    End Sub

    ''' <summary>Post Vendor Invoices with a vendor shown ($0.00 AP balance): X and Yes close it.</summary>
    <Fact>
    Public Sub PostVendorInvoicesClosesOnItsX()
        NewRunFolder()
        Dim f = ShownWithVendor("NET30")
        ' Yes answers the exit confirmation; the form is expected to be disposed once it closes.
        AnswerBoxes(DialogResult.Yes)
        CallPrivate(f, "btnExitIcon_Click", f.btnExitIcon, EventArgs.Empty)
        Assert.True(f.IsDisposed)
    End Sub

    ''' <summary>
    ''' Always for vendor ACM001 on NET30 with no discount; the transaction and discount dates are
    ''' 30 days before due, so a due date of 3/1/2026 gives 1/30/2026, because February 2026 has 28
    ''' days.
    ''' </summary>
    Private Shared Sub AddInvoice(jor As String, num As String, amt As Decimal, due As Date, paycode As String)
        Exec("insert into purchasejour (jornum,vendnum,vendname,transdate,transnum,actval,vendterms,duedate,discdate,discount,paycode) values (?,'ACM001','Acme Parts',?,?,?,'NET30',?,?,0,?)",
             jor, due.AddDays(-30), num, amt, due, due.AddDays(-30), paycode)
    End Sub

    Private Shared Function Printed(report As String) As String
        ' Joins the text of every file in the printer folder whose name contains the report name;
        ' it returns an empty string when none matches, and Directory.GetFiles throws if the
        ' folder does not exist.
        Return String.Join("", IO.Directory.GetFiles("printer", "*" & report & "*").Select(Function(p) IO.File.ReadAllText(p)))
    End Function

    <Fact>
    Public Sub PayThroughDateCodesDueInvoicesP()
        NewRunFolder()
        AddVendor("ACM001", "Acme Parts", "JOBBER", "201 Accounts Payable", "NET30")
        AddInvoice("J1", "INV1", 100D, #3/1/2026#, "N")
        AddInvoice("J2", "INV2", 200D, #5/1/2026#, "N")
        Dim f As New MelsaDex.frmSchedulePbls
        f.Show() : Pump()
        AnswerBoxes(DialogResult.OK)
        ' Picking 3/15/2026 in the calendar acts as the pay-through date: INV1, due 3/1, is on or
        ' before it and becomes P, while INV2, due 5/1, stays N.
        CallPrivate(f, "mc1_DateSelected", f.mc1, New DateRangeEventArgs(#3/15/2026#, #3/15/2026#))
        Assert.Equal("P", Rows("select paycode from purchasejour where transnum = 'INV1'")(0)(0))
        Assert.Equal("N", Rows("select paycode from purchasejour where transnum = 'INV2'")(0)(0))
        f.Close()
    End Sub

    <Fact>
    Public Sub PaymentVoucherCollectsPCodedInvoices()
        NewRunFolder()
        AddVendor("ACM001", "Acme Parts", "JOBBER", "201 Accounts Payable", "NET30")
        ' Only INV1 is coded P, so the voucher is expected to collect INV1 alone and leave INV2 as
        ' it is.
        AddInvoice("J1", "INV1", 100D, #3/1/2026#, "P")
        AddInvoice("J2", "INV2", 200D, #5/1/2026#, "N")
        Dim f As New MelsaDex.frmSchedulePbls
        f.Show() : Pump()
        AnswerBoxes(DialogResult.Yes)
        CallPrivate(f, "btnVoucher_Click", Nothing, Nothing)
        Dim vm = Rows("select * from vouchermast")
        Assert.Equal(1, vm.Count)
        ' The net check equals INV1's 100 because the discount is 0.
        Assert.Equal(100D, vm(0)("netchk"))
        Assert.Equal("PENDING", vm(0)("status"))
        Assert.Equal(vm(0)("vchrnum"), Rows("select vchrnum from voucherdetail where transnum = 'INV1'")(0)(0))
        ' A collected invoice moves from P to V, which marks it as held on a voucher.
        Assert.Equal("V", Rows("select paycode from purchasejour where transnum = 'INV1'")(0)(0))
        f.Close()
    End Sub

    <Fact>
    Public Sub ReadyToPayReportsPrint()
        NewRunFolder()
        AddVendor("ACM001", "Acme Parts", "JOBBER", "201 Accounts Payable", "NET30")
        AddInvoice("J1", "INV1", 100D, #3/1/2026#, "N")
        Dim f As New MelsaDex.frmSchedulePbls
        f.Show() : Pump()
        AnswerBoxes(DialogResult.OK)
        ' The date pick codes INV1 as P first; both ready-to-pay reports then print from that
        ' state.
        CallPrivate(f, "mc1_DateSelected", f.mc1, New DateRangeEventArgs(#3/15/2026#, #3/15/2026#))
        ' The two buttons print the detail and summary reports that the asserts below read from
        ' the printer folder.
        CallPrivate(f, "Button2_Click", Nothing, Nothing)
        CallPrivate(f, "Button1_Click", Nothing, Nothing)
        Assert.Contains("INV1", Printed("RdyToPayDetail"))
        Assert.Contains("Acme Parts", Printed("RdyToPaySumry"))
        Assert.False(f.lblWait.Visible)
        f.Close()
    End Sub
    <Fact>
    Public Sub NoteInterestPostsJournalNoteAndBalance()
        NewRunFolder()
        ' Two vendors: the note holder posted to first, and a credit card used afterwards to check
        ' that the Post Another pick loads a different vendor.
        AddVendor("BNK001", "First Bank", "NOTE HOLDER", "265 Notes Payable", "NET30")
        AddVendor("VIS001", "Visa Card", "CREDIT CARD", "264 Credit Cards Payable", "COD")
        Dim f As New MelsaDex.frmNotesPayable
        f.Show() : Pump()
        CallPrivate(f, "FindVend_UserSelect", "BNK001", "First Bank", "NOTE HOLDER")
        ' Opens the charge entry; the date, number, type and amount follow in screen order.
        CallPrivate(f, "btnPostChgs_Click", Nothing, Nothing)
        CallPrivate(f, "SmartDate1_ReturnDate", #3/20/2026#, True, False, False)
        CallPrivate(f, "txtTransnum_UsrEntry", f.txtTransnum, "MAR-INT")
        ' The item is selected in code, and the drop-down-closed handler is then called as if the
        ' user had closed the list.
        f.cmbTypeTrans.SelectedItem = "Post Interest"
        CallPrivate(f, "cmbTypeTrans_DropDownClosed", Nothing, Nothing)
        CallPrivate(f, "txtTransnum_UsrEntry", f.txtTotAmt, "45.10")
        Key(f.dgPblDist, 1, 0, "500")
        CallPrivate(f, "dgPblDist_UserEnter", 1, 0)
        ' Interest goes in column 2, the same column as an invoice's expense; the credit test uses
        ' column 3.
        Key(f.dgPblDist, 1, 2, 45.1D)
        CallPrivate(f, "dgPblDist_UserEscape", f.dgPblDist)
        AnswerBoxes(DialogResult.Yes)
        CallPrivate(f, "btnPostTrans_Click", Nothing, Nothing)
        Dim np = Rows("select * from notespbl")
        Assert.Equal("INTEREST", np(0)("transtype"))
        Assert.Equal(45.1D, np(0)("actval"))
        Assert.Equal(2, Rows("select * from postpayables where actval <> 0").Count)
        ' From 0, the note holder's balance rises by the interest of 45.10.
        Assert.Equal(45.1D, Rows("select apbal from vendmast where vendnum = 'BNK001'")(0)(0))
        ' "Post Another" offers the note holders and cards again and loads the one picked.
        Assert.Equal(MelsaDex.dlgFindVend.TypeVends.NOTEHOLDER, CType(GetPrivate(f, "FindVend"), MelsaDex.dlgFindVend).TypeVend)
        ' Picking the card vendor should load that vendor's liability account in place of the note
        ' holder's 265.
        CallPrivate(f, "FindVend_UserSelect", "VIS001", "Visa Card", "CREDIT CARD")
        Assert.Equal("264 Credit Cards Payable", GetPrivate(f, "LiabActnum"))
        f.Close()
    End Sub

    <Fact>
    Public Sub NotePaymentVoucherIsCreated()
        NewRunFolder()
        AddVendor("BNK001", "First Bank", "NOTE HOLDER", "265 Notes Payable", "NET30")
        Dim f As New MelsaDex.frmNotesPayable
        f.Show() : Pump()
        CallPrivate(f, "FindVend_UserSelect", "BNK001", "First Bank", "NOTE HOLDER")
        CallPrivate(f, "btnPayment_Click", Nothing, Nothing)
        ' The payment date entered here is expected to become the voucher detail's transaction
        ' date.
        CallPrivate(f, "SmartDate2_ReturnDate", #3/25/2026#, True, False, False)
        ' The text is set and the entry handler is called too, so both the box and the handler
        ' hold the amount a user would type.
        f.txtVchrAmt.Text = "500"
        CallPrivate(f, "txtVchrAmt_UsrEntry", f.txtVchrAmt, "500")
        AnswerBoxes(DialogResult.OK)
        CallPrivate(f, "btnPostVchr_Click", Nothing, Nothing)
        Dim vm = Rows("select * from vouchermast")
        ' NOTEPMT marks a voucher that came from a note payment, as opposed to PURCHASEJOUR or
        ' MANUAL.
        Assert.Equal("NOTEPMT", vm(0)("source"))
        Assert.Equal(500D, vm(0)("netchk"))
        Assert.Equal("PENDING", vm(0)("status"))
        Assert.Equal(#3/25/2026#, Rows("select transdate from voucherdetail where vchrnum = ?", vm(0)("vchrnum"))(0)(0))
    End Sub
    ''' <summary>A credit of 30 posted to a note holder owing 100 lowers what is owed and is kept as a credit (negative) in its history.</summary>
    <Fact>
    Public Sub NoteCreditLowersTheBalance()
        NewRunFolder()
        AddVendor("BNK001", "First Bank", "NOTE HOLDER", "265 Notes Payable", "NET30")
        ' The note holder owes 100 before the credit.
        Exec("update vendmast set apbal = 100")
        Dim f As New MelsaDex.frmNotesPayable
        f.Show() : Pump()
        CallPrivate(f, "FindVend_UserSelect", "BNK001", "First Bank", "NOTE HOLDER")
        CallPrivate(f, "btnPostChgs_Click", Nothing, Nothing)
        CallPrivate(f, "SmartDate1_ReturnDate", #3/20/2026#, True, False, False)
        CallPrivate(f, "txtTransnum_UsrEntry", f.txtTransnum, "MAR-CR")
        f.cmbTypeTrans.SelectedItem = "Post Credit"
        CallPrivate(f, "cmbTypeTrans_DropDownClosed", Nothing, Nothing)
        CallPrivate(f, "txtTransnum_UsrEntry", f.txtTotAmt, "30")
        Key(f.dgPblDist, 1, 0, "500")
        CallPrivate(f, "dgPblDist_UserEnter", 1, 0)
        ' A credit is keyed into column 3, where the interest test used column 2.
        Key(f.dgPblDist, 1, 3, 30D)
        CallPrivate(f, "dgPblDist_UserEscape", f.dgPblDist)
        AnswerBoxes(DialogResult.No)
        CallPrivate(f, "btnPostTrans_Click", Nothing, Nothing)
        ' 100 owed less the credit of 30 leaves 70.
        Assert.Equal(70D, Rows("select apbal from vendmast")(0)(0))
        ' The credit is stored as a negative amount in the note history.
        Assert.Equal(-30D, Rows("select actval from notespbl")(0)(0))
    End Sub
    ''' <summary>An amount entered before a type is chosen asks for the type and builds no journal; the type then chosen with the keyboard is posted.</summary>
    <Fact>
    Public Sub NoteAmountWaitsForItsType()
        NewRunFolder()
        AddVendor("BNK001", "First Bank", "NOTE HOLDER", "265 Notes Payable", "NET30")
        Dim f As New MelsaDex.frmNotesPayable
        f.Show() : Pump()
        CallPrivate(f, "FindVend_UserSelect", "BNK001", "First Bank", "NOTE HOLDER")
        CallPrivate(f, "btnPostChgs_Click", Nothing, Nothing)
        CallPrivate(f, "SmartDate1_ReturnDate", #3/20/2026#, True, False, False)
        CallPrivate(f, "txtTransnum_UsrEntry", f.txtTransnum, "MAR-INT")
        ' OK answers the box that asks for a transaction type when the amount is entered first.
        AnswerBoxes(DialogResult.OK)
        CallPrivate(f, "txtTransnum_UsrEntry", f.txtTotAmt, "45.10")
        ' With no type chosen, the data set has no POSTPBLS table, which shows that no journal was
        ' built.
        Assert.Null(CType(GetPrivate(f, "DS"), DataSet).Tables("POSTPBLS"))
        ' The type is set without calling DropDownClosed, the way a keyboard choice would be, and
        ' the amount is entered again.
        f.cmbTypeTrans.SelectedItem = "Post Interest"
        CallPrivate(f, "txtTransnum_UsrEntry", f.txtTotAmt, "45.10")
        Key(f.dgPblDist, 1, 0, "500")
        CallPrivate(f, "dgPblDist_UserEnter", 1, 0)
        Key(f.dgPblDist, 1, 2, 45.1D)
        CallPrivate(f, "dgPblDist_UserEscape", f.dgPblDist)
        Assert.True(f.btnPostTrans.Enabled)
        ' TransType takes the chosen item, and the post button is expected to be enabled.
        Assert.Equal("INTEREST", GetPrivate(f, "TransType"))
        f.Close()
    End Sub
    ''' <summary>Two charges on one day show the balance after each, the earlier journal first.</summary>
    <Fact>
    Public Sub NoteHistoryBalancesSameDayRowsInJournalOrder()
        NewRunFolder()
        AddVendor("BNK001", "First Bank", "NOTE HOLDER", "265 Notes Payable", "NET30")
        ' 150 is the sum of the two charges of 100 and 50 inserted below, both dated 3/2/2026.
        Exec("update vendmast set apbal = 150")
        Exec("insert into notespbl (jornum,vendnum,transdate,transnum,actval,transtype) values ('J1001','BNK001',?,'N1',100,'CHARGE')", #3/2/2026#)
        Exec("insert into notespbl (jornum,vendnum,transdate,transnum,actval,transtype) values ('J1002','BNK001',?,'N2',50,'CHARGE')", #3/2/2026#)
        Dim f As New MelsaDex.frmNotesPayable
        f.Show() : Pump()
        CallPrivate(f, "FindVend_UserSelect", "BNK001", "First Bank", "NOTE HOLDER")
        Dim st = CType(GetPrivate(f, "DS"), DataSet).Tables("VENDSTATEMENT")
        ' The running balance is 100 after J1001 and then 150 after J1002, so rows on the same
        ' date are ordered by journal number.
        Assert.Equal({"J1001 100", "J1002 150"}, st.Rows.Cast(Of DataRow).Select(Function(r) r("jornum") & " " & r("balance")))
        f.Close()
    End Sub
    ''' <summary>An invoice of 100 on voucher V1001 (journal J1), as the schedule screen leaves it.</summary>
    Private Shared Sub AddVoucher(status As String, checknum As String)
        AddVendor("ACM001", "Acme Parts", "JOBBER", "201 Accounts Payable", "NET30")
        ' The balance of 100 matches the one invoice the voucher holds; the remit address and city
        ' are filled in on this vendor.
        Exec("update vendmast set apbal = 100, rmtaddress = '1 Oak St', rmtcity = 'Anytown' where vendnum = 'ACM001'")
        AddInvoice("J1", "INV1", 100D, #3/1/2026#, "V")
        ' There is only one invoice row, so this update sets V1001 on that row alone.
        Exec("update purchasejour set vchrnum = 'V1001'")
        ' The invoice row is copied into the voucher detail as it stands.
        Exec("insert into voucherdetail select * from purchasejour")
        ' Totals 100, discount 0, net check 100 and payment journal J9; the caller supplies the
        ' check number and status, with " " standing for no check yet.
        Exec("insert into vouchermast (vchrnum,source,vendnum,vendname,totinv,totdisc,netchk,checknum,pmtjor,status) values ('V1001','PURCHASEJOUR','ACM001','Acme Parts',100,0,100,?,'J9',?)",
             checknum, status)
    End Sub

    Private Shared Sub ClickRowHeader(f As Object, grid As DataGridView, row As Integer)
        ' Selecting the row first keeps the grid's current row and selection in line with the row
        ' the header event names.
        grid.CurrentCell = grid(0, row)
        grid.Rows(row).Selected = True
        ' Column index -1 is the row header; it is a single left click at the origin.
        CallPrivate(f, "dgVchrMast_RowHeaderMouseClick", grid, New DataGridViewCellMouseEventArgs(-1, row, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)))
    End Sub

    <Fact>
    Public Sub CheckRunPrintsApprovedVouchersAndMarksThemPaid()
        NewRunFolder()
        AddVoucher("PENDING", " ")
        Dim f As New MelsaDex.frmDisbursments
        f.Show() : Pump()
        ' The row-header click marks the voucher to pay now, as the sorted-grid test shows with
        ' PAYNOW.
        ClickRowHeader(f, f.dgVchrMast, 0)
        AnswerBoxes(DialogResult.Yes)
        CallPrivate(f, "txtCheckNum_UsrEntry", f.txtCheckNum, "CK2001")
        CallPrivate(f, "btnPrint_Click", Nothing, Nothing)
        ' WriteChecks is the dialog opened by the print button; its continue handler finishes the
        ' check run.
        CallPrivate(GetPrivate(f, "WriteChecks"), "cmdContnueChkPrint_Click", Nothing, Nothing)
        ' The check for 100 prints the amount in words.
        Assert.Contains("One Hundred", Printed("CheckRpt"))
        Dim vm = Rows("select * from vouchermast")(0)
        Assert.Equal("PAID", vm("status"))
        Assert.Equal("CK2001", vm("checknum"))
        f.Close()
    End Sub

    ''' <summary>With the grid sorted by voucher number, newest first (as a click on its Voucher header sorts it), a click on the first row approves that voucher.</summary>
    <Fact>
    Public Sub SortedGridApprovesTheClickedVoucher()
        NewRunFolder()
        AddVoucher("PENDING", " ")
        Exec("insert into vouchermast (vchrnum,source,vendnum,vendname,totinv,totdisc,netchk,checknum,pmtjor,status) values ('V1002','PURCHASEJOUR','ACM001','Acme Parts',40,0,40,' ','J8','PENDING')")
        Dim f As New MelsaDex.frmDisbursments
        f.Show() : Pump()
        ' Sorting newest first puts V1002 on row 0, so the click has to resolve the voucher
        ' through the binding rather than through table order.
        CType(GetPrivate(f, "BSvchrs"), BindingSource).Sort = "VchrNum DESC"
        ClickRowHeader(f, f.dgVchrMast, 0)
        Assert.Equal("PAYNOW", f.DS.Tables("vchrmast").Select("vchrnum = 'V1002'")(0)("status"))
        Assert.Equal("PENDING", f.DS.Tables("vchrmast").Select("vchrnum = 'V1001'")(0)("status"))
        f.Close()
    End Sub

    <Fact>
    Public Sub EftPaymentMarksVoucherPaid()
        NewRunFolder()
        AddVoucher("PENDING", " ")
        Dim f As New MelsaDex.frmDisbursments
        f.Show() : Pump()
        ' The EFT button is pressed before the row is clicked, so the click takes the voucher
        ' through the PayBy dialog instead of the check printer.
        CallPrivate(f, "btnEFT_Click", Nothing, Nothing)
        ClickRowHeader(f, f.dgVchrMast, 0)
        Dim pay = GetPrivate(f, "PayBy")
        ' The payment date is picked in PayBy's calendar before continuing.
        CallPrivate(pay, "MV1_DateSelected", Nothing, New DateRangeEventArgs(#3/20/2026#, #3/20/2026#))
        CallPrivate(pay, "btnContinue_Click", Nothing, Nothing)
        Dim vm = Rows("select * from vouchermast")(0)
        Assert.Equal("PAID", vm("status"))
        ' An EFT payment stores EFT where a check number would go.
        Assert.Equal("EFT", vm("checknum"))
        f.Close()
    End Sub

    <Fact>
    Public Sub VoucherGoesBackToPayables()
        NewRunFolder()
        AddVoucher("PENDING", " ")
        Dim f As New MelsaDex.frmDisbursments
        f.Show() : Pump()
        AnswerBoxes(DialogResult.OK)
        ' In back-to-payables mode, the row click that follows returns that voucher's invoices to
        ' payables.
        CallPrivate(f, "btnBackToPbls_Click", Nothing, Nothing)
        ClickRowHeader(f, f.dgVchrMast, 0)
        Assert.Equal(0, Rows("select * from vouchermast").Count)
        Assert.Equal(0, Rows("select * from voucherdetail").Count)
        Dim pj = Rows("select * from purchasejour")(0)
        ' The invoice goes back to P, ready to pay, and loses its voucher number.
        Assert.Equal("P", pj("paycode"))
        Assert.True(IsDBNull(pj("vchrnum")))
        f.Close()
    End Sub

    <Fact>
    Public Sub PostingPaidVouchersPaysInvoicesAndBooksCash()
        NewRunFolder()
        AddVoucher("PAID", "CK1001")
        ' A second vendor, the note holder that is paid by the NOTEPMT voucher inserted below.
        AddVendor("BNK001", "First Bank", "NOTE HOLDER", "265 Notes Payable", "COD")
        Exec("insert into vouchermast (vchrnum,source,vendnum,vendname,totinv,totdisc,netchk,checknum,pmtjor,status,glaccount) values ('V1002','NOTEPMT','BNK001','First Bank',40,0,40,'EFT','J8','PAID','265')")
        Dim f As New MelsaDex.frmDisbursments
        f.Show() : Pump()
        ' Row 1 is clicked before posting.
        ClickRowHeader(f, f.dgVchrMast, 1)
        AnswerBoxes(DialogResult.OK)
        CallPrivate(f, "btnPost_Click", Nothing, Nothing)
        ' The note payment's journal J8 posts two lines.
        Assert.Equal(2, Rows("select * from postcheckrun where jornum = 'J8'").Count)
        ' Ordered by journal number, descending, J9 comes first, which is the check run of
        ' AddVoucher's CK1001.
        Dim cash = Rows("select * from cashjour order by jornum desc")
        Assert.Equal(-100D, cash(0)("actval"))
        Assert.Equal("CK1001", cash(0)("transnum"))
        Dim pj = Rows("select * from purchasejour")(0)
        ' Z codes an invoice as paid, and payref carries the check number that paid it.
        Assert.Equal("Z", pj("paycode"))
        Assert.Equal("CK1001", pj("payref"))
        ' Paying the invoice of 100 brings the vendor balance back from 100 to 0.
        Assert.Equal(0D, Rows("select apbal from vendmast where vendnum = 'ACM001'")(0)(0))
        Assert.Equal(0, Rows("select * from vouchermast").Count)
        ' Four check run lines in total: two for each of the two vouchers posted.
        Assert.Equal(4, Rows("select * from postcheckrun").Count)
        f.Close()
    End Sub

    ''' <summary>A voucher paid by the card of vendor BP 001 (a number that reads as numeric after its first two letters) is booked to the card, not to cash.</summary>
    <Fact>
    Public Sub PostingACardPaidVoucherBooksItToTheCard()
        NewRunFolder()
        ' The check number field holds the card vendor's number, which marks the voucher as paid
        ' by that card.
        AddVoucher("PAID", "BP 001")
        AddVendor("BP 001", "BP Fuel Card", "CREDIT CARD", "264 Credit Cards Payable", "COD")
        Dim f As New MelsaDex.frmDisbursments
        f.Show() : Pump()
        AnswerBoxes(DialogResult.OK)
        CallPrivate(f, "btnPost_Click", Nothing, Nothing)
        ' No cash journal row is expected, because the payment is booked to the card instead.
        Assert.Equal(0, Rows("select * from cashjour").Count)
        Dim np = Rows("select * from notespbl")(0)
        Assert.Equal("BP 001", np("vendnum"))
        Assert.Equal(100D, np("actval"))
        ' The card vendor's balance rises from 0 by the 100 charged to it.
        Assert.Equal(100D, Rows("select apbal from vendmast where vendnum = 'BP 001'")(0)(0))
        f.Close()
    End Sub
    ''' <summary>A paid voucher of another source, with lines of 60 (less a 2 discount) on 500 and 40 on 510, posts each line's own account and amount, so the check run balances.</summary>
    <Fact>
    Public Sub PostingAVoucherOfAnotherSourcePostsEachDetailLine()
        NewRunFolder()
        AddVendor("ACM001", "Acme Parts", "JOBBER", "201 Accounts Payable", "NET30")
        ' Line one: 60 on account 500, less a discount of 2, which leaves a net payment of 58.
        Exec("insert into voucherdetail (vchrnum,jornum,vendnum,transnum,actval,discount,netpmt,glacct) values ('V1003','J1','ACM001','INV1',60,2,58,'500')")
        Exec("insert into voucherdetail (vchrnum,jornum,vendnum,transnum,actval,discount,netpmt,glacct) values ('V1003','J2','ACM001','INV2',40,0,40,'510')")
        ' The master totals match the two lines: 100 invoiced, 2 discount and 98 net.
        Exec("insert into vouchermast (vchrnum,source,vendnum,vendname,totinv,totdisc,netchk,checknum,pmtjor,status,glaccount) values ('V1003','MANUAL','ACM001','Acme Parts',100,2,98,'CK1001','J9','PAID','201')")
        Dim f As New MelsaDex.frmDisbursments
        f.Show() : Pump()
        AnswerBoxes(DialogResult.OK)
        CallPrivate(f, "btnPost_Click", Nothing, Nothing)
        ' The check run's lines sum to zero, so it balances.
        Assert.Equal(0D, Rows("select sum(actval) from postcheckrun")(0)(0))
        ' Account 500 gets the line's full 60 and not the net 58, and account 510 gets 40.
        Assert.Equal(60D, Rows("select actval from postcheckrun where actnum = '500'")(0)(0))
        Assert.Equal(40D, Rows("select actval from postcheckrun where actnum = '510'")(0)(0))
        f.Close()
    End Sub

    <Fact>
    Public Sub EmployeeListShowsActiveEmployeesAndTheirNames()
        NewRunFolder()
        Exec("insert into emplmast (emplname,timecardname,active) values ('Ann Smith','ANN',1)")
        ' Bob is inactive, so only Ann and Cy should be listed.
        Exec("insert into emplmast (emplname,timecardname,active) values ('Bob Gone','BOB',0)")
        Exec("insert into emplmast (emplname,timecardname,active) values ('Cy Jones','CY',1)")
        Dim f As New MelsaDex.frmEmplMast
        f.Show() : Pump()
        ' The Activated handler is called directly so that the list loads.
        CallPrivate(f, "frmEmplMast_Activated", f, EventArgs.Empty)
        Assert.Equal(2, f.dgEmployees.Rows.Count)
        CallPrivate(f, "dgEmployees_RowHeaderMouseClick", f.dgEmployees, New DataGridViewCellMouseEventArgs(-1, 0, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)))
        Assert.Equal("Ann Smith", f.txtEmplName.Text)
        CallPrivate(f, "dgEmployees_RowHeaderMouseClick", f.dgEmployees, New DataGridViewCellMouseEventArgs(-1, 1, 0, 0, New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)))
        ' Row 1 is Cy, not the inactive Bob, which shows the skipped row leaves no gap.
        Assert.Equal("Cy Jones", f.txtEmplName.Text)
        f.Close()
    End Sub

    <Fact>
    Public Sub SetUpSavesCompanyAndEmailSettings()
        NewRunFolder()
        Dim f As New MelsaDex.frmSetUp
        f.Show() : Pump()
        AnswerBoxes(DialogResult.OK)
        ' Opens the company data settings; row 0, column 1 is the cell whose value is saved.
        CallPrivate(f, "btnCompanyData_Click", Nothing, Nothing)
        TypeInto(f.dgSetup, 0, 1, "Main St Motors")
        ' Enter commits the typed company name to the grid before saving.
        f.dgSetup.UsrPressEnter()
        CallPrivate(f, "btnSave_Click", Nothing, Nothing)
        CallPrivate(f, "btnEMAIL_Click", Nothing, Nothing)
        ' No Enter here: the save has to pick up the value that is still in edit.
        TypeInto(f.dgSetup, 0, 1, "smtp.shop.example")
        CallPrivate(f, "btnSave_Click", Nothing, Nothing)
        Assert.Equal("Main St Motors", Rows("select txtstr2 from setuptbl where txtstr = 'CO_NAME'")(0)(0))
        Assert.Equal("smtp.shop.example", Rows("select txtstr2 from setuptbl where txtstr = 'SmtpServer'")(0)(0))
        f.Close()
    End Sub

    ''' <summary>Check CK1001 of 100 to Acme, paying INV1, as posting the check run leaves it.</summary>
    Private Shared Sub AddPaidCheck()
        AddVendor("ACM001", "Acme Parts", "JOBBER", "201 Accounts Payable", "NET30")
        ' Coded Z with payment journal J9 and reference CK1001, as a posted check run leaves an
        ' invoice.
        AddInvoice("J1", "INV1", 100D, #3/1/2026#, "Z")
        Exec("update purchasejour set payjor = 'J9', payref = 'CK1001'")
        ' The check is dated three days ago, which falls inside the seven-day range the register
        ' test picks.
        Exec("insert into cashjour (jornum,transtype,transnum,transdate,actnum,actval,vendnum,vendname,rcl) values ('J9','CHECK','CK1001',?,'102',-100,'ACM001','Acme Parts','NO')", Today.AddDays(-3))
        ' The two general ledger lines balance: cash account 102 down 100 and payables account 201
        ' up 100.
        Exec("insert into genled (jornum,actnum,actval) values ('J9','102',-100)")
        Exec("insert into genled (jornum,actnum,actval) values ('J9','201',100)")
    End Sub

    <Fact>
    Public Sub CheckBookVoidsACheck()
        NewRunFolder()
        AddPaidCheck()
        ' The check book is opened through the main form's menu, so the form is the default
        ' instance in My.Forms.
        MelsaDex.My.Forms.frmAccountingMain.Show() : Pump()
        MelsaDex.My.Forms.frmAccountingMain.ViewCheckBookToolStripMenuItem.PerformClick() : Pump()
        Dim f = MelsaDex.My.Forms.frmCheckBook
        Assert.Equal(1, f.dgCash.Rows.Count)
        ' The check's actval of -100 is shown as a credit of 100.
        Assert.Equal(100D, CType(f.dgCash.Rows(0).DataBoundItem, DataRowView)("creditval"))
        ' Void mode first; selecting row 0 then brings up the void dialog.
        CallPrivate(f, "btnVoid_Click", Nothing, Nothing)
        CallPrivate(f, "dgCash_UserSelect", 0)
        Pump()
        Dim v = MelsaDex.My.Forms.dlgCheckVoid
        ' The vendor option is chosen in the void dialog before continuing.
        v.rbVendor.PerformClick()
        AnswerBoxes(DialogResult.OK)
        CallPrivate(v, "btnContinue_Click", Nothing, Nothing)
        Dim cash = Rows("select * from cashjour")(0)
        Assert.Equal("VOIDED", cash("transtype"))
        ' A voided check is kept as VOIDED with a value of 0.
        Assert.Equal(0D, cash("actval"))
        Assert.Equal("N", Rows("select paycode from purchasejour")(0)(0))
        ' The invoice is reopened as N, and the vendor balance goes from 0 back up to 100.
        Assert.Equal(100D, Rows("select apbal from vendmast")(0)(0))
        ' The two payables rows cancel each other, so their sum is 0.
        Assert.Equal(0D, Rows("select sum(actval) from postpayables")(0)(0))
        Assert.Equal(2, Rows("select * from postpayables").Count)
        MelsaDex.My.Forms.frmAccountingMain.Close()
    End Sub

    <Fact>
    Public Sub CheckRegisterPrintsTheChosenDates()
        NewRunFolder()
        AddPaidCheck()
        Dim f As New MelsaDex.frmCheckBook
        f.Show() : Pump()
        CallPrivate(f, "btnPrint_Click", Nothing, Nothing)
        Dim range = GetPrivate(f, "DateRange")
        ' The first pick, seven days ago, starts the range, and the second pick, today, ends it,
        ' so the check dated three days ago falls inside it.
        CallPrivate(range, "MC1_DateSelected", Nothing, New DateRangeEventArgs(Today.AddDays(-7), Today.AddDays(-7)))
        CallPrivate(range, "MC1_DateSelected", Nothing, New DateRangeEventArgs(Today, Today))
        CallPrivate(range, "btnAccept_Click", Nothing, Nothing)
        Assert.Contains("CK1001", Printed("CheckRegister"))
        f.Close()
    End Sub
End Class
