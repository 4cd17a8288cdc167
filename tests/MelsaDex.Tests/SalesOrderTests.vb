
''' <summary>
''' The sales order screen's jobs, driven through frmSalesOrder's own handlers as a user would, on a
''' COD customer, two NET30 customers and a stock part that the setup writes into the database.
''' </summary>
Public Class SalesOrderTests

    Public Sub New()
        NewRunFolder()
        AnswerBoxes(DialogResult.Yes)
        Steps.Clear()
        Exec("INSERT INTO CUSTMAST (CustNum, BillName, PaymentTerms, taxcode, ArBal) VALUES (?, ?, ?, ?, ?)", "COD001", "Cash Buyer", "COD", "CA", 0)
        Exec("INSERT INTO CUSTMAST (CustNum, BillName, PaymentTerms, taxcode, ArBal) VALUES (?, ?, ?, ?, ?)", "NET001", "Fleet Account", "NET30", "CA", 100)
        Exec("INSERT INTO CUSTMAST (CustNum, BillName, PaymentTerms, taxcode, ArBal) VALUES (?, ?, ?, ?, ?)", "NET002", "Other Account", "NET30", "CA", 40)
        Exec("INSERT INTO ITEMLIST (PartNo, PartName, OnHand, LastCost, ListPrice, UnitMeas, Taxable, VendNum) VALUES (?, ?, ?, ?, ?, ?, ?, ?)", "P100", "WIPER BLADE", 10, 5, 12.5, "EA", True, "V1")
    End Sub

    Private Shared Function Val(sql As String) As Decimal
        Return CDec(Rows(sql)(0)(0))
    End Function

    Private Shared Function Printed() As Integer
        Return If(IO.Directory.Exists("printer"), IO.Directory.GetFiles("printer").Length, 0)
    End Function

    Private Shared Sub Click(form As Object, handler As String)
        CallPrivate(form, handler, form, EventArgs.Empty)
        Pump(100)
    End Sub

    ''' <summary>Types into the line's cell and commits it, as Enter does in the grid.</summary>
    Private Shared Sub TypeIn(f As frmSalesOrder, col As Integer, row As Integer, text As String)
        f.DgItems.CurrentCell = f.DgItems(col, row)
        f.DgItems.BeginEdit(True)
        f.DgItems.EditingControl.Text = text
        f.DgItems.EndEdit()
        Pump(100)
    End Sub

    ''' <summary>Types a quantity or price and leaves the cell.</summary>
    Private Shared Sub Cell(f As frmSalesOrder, col As Integer, row As Integer, text As String)
        TypeIn(f, col, row, text)
        f.DgItems.CurrentCell = f.DgItems(col + 1, row)
    End Sub

    ''' <summary>Shift+Delete on the line, answered as the boxes are answered.</summary>
    Private Shared Sub DeleteLine(f As frmSalesOrder, row As Integer)
        f.DgItems.CurrentCell = f.DgItems(0, row)
        CallPrivate(f.DgItems, "ProcessCmdKey", New Message(), Keys.Shift Or Keys.Delete)
        Pump(100)
    End Sub

    ''' <summary>A SERVICE or FREIGHT line: the keyword, then a description picked from the list.</summary>
    Private Shared Sub DescribedLine(f As frmSalesOrder, row As Integer, keyword As String, search As String)
        CallPrivate(f, "dgItems_UserAddDRow", row)
        TypeIn(f, 0, row, keyword)
        OnTop(Of dlgLaborDescription)(Sub(d) CallPrivate(d, "MyGridSelect2_UserSelect", 0))
        TypeIn(f, 1, row, search)
    End Sub

    ''' <summary>
    ''' "Create New Estimate / Sales Order": the customer, the date, then a line of 2 wiper blades,
    ''' 1.5 hours of SERVICE and a FREIGHT line priced at 15, Esc out of the grid and save.
    ''' </summary>
    Private Shared Function NewOrder(cust As String, Optional save As String = "btnSaveSo_Click") As String
        Dim f = AtItemList(cust)
        TypeIn(f, 0, 0, "P100")
        Cell(f, 2, 0, "2")
        DescribedLine(f, 1, "SERVICE", "LABOR")
        Cell(f, 2, 1, "1.5")
        DescribedLine(f, 2, "FREIGHT", "DELIV")
        Cell(f, 2, 2, "1")
        Cell(f, 6, 2, "15")
        CallPrivate(f, "DgItems_UserEscape", f.DgItems)
        Dim trans = f.Transnum
        Click(f, save)
        Return trans
    End Function

    ''' <summary>The new order's customer and date are in, and the first line is open in the grid.</summary>
    Private Shared Function AtItemList(cust As String) As frmSalesOrder
        Dim f As New frmSalesOrder With {.StartUpMode = "NEW"}
        f.Show() : Pump()
        f.FindCust_UserAction(cust, True)
        f.txtOrigDate.Text = Today.ToString("M/d/yyyy")
        CallPrivate(f.txtOrigDate, "ProcessCmdKey", New Message(), Keys.Enter)
        Click(f, "GoToItemList_Click")
        Return f
    End Function

    ''' <summary>Opens the screen in a mode that starts with the picker and chooses the first entry.</summary>
    Private Shared Function Reopen(mode As String) As frmSalesOrder
        Dim f As New frmSalesOrder With {.StartUpMode = mode}
        f.Show() : Pump()
        CallPrivate(GetPrivate(f, "SelOpnWo"), "MyGridSelect2_UserSelect", 0)
        Pump()
        Return f
    End Function

    ''' <summary>Reopens the customer's saved order and bills it out on its own terms.</summary>
    Private Shared Function BillOut(cust As String) As String
        Dim trans = NewOrder(cust)
        Dim f = Reopen("SALESORDERS")
        CallPrivate(f, "DgItems_UserEscape", f.DgItems)
        OnTop(Of dlgPayment)(Sub(d) Pay(d, d.txtPmtAmt1.Text))
        Click(f, "btnBillOut_Click")
        Return trans
    End Function

    ''' <summary>Pays by cash in the payment dialog: method, amount, Enter.</summary>
    Private Shared Sub Pay(d As dlgPayment, amount As String)
        d.cmbPmtMeth1.Text = "CASH"
        d.txtPmtRef1.Text = "CASH"
        d.txtPmtAmt1.Text = amount
        d.ActiveControl = d.txtPmtAmt1
        CallPrivate(d, "txtPmtAmt1_KeyUp", d.txtPmtAmt1, New KeyEventArgs(Keys.Enter))
    End Sub

    <Fact>
    Public Sub CreateAndSaveSalesOrder()
        Dim trans = NewOrder("COD001")
        Dim h = Rows("select * from salesord")(0)
        Assert.Equal({trans, "COD001", "SALESORDER", "COD"}, {h("transnum"), h("custnum"), h("status"), h("soterms")})
        ' 2 x 12.50 parts, 7.25 % tax on them, 1.5 x 110 labor, 15 freight.
        Assert.Equal({25D, 165D, 15D, 1.81D, 206.81D}, {h("parts"), h("labor"), h("freight"), Math.Round(CDec(h("salestax")), 2), h("totalinv")})
        Dim items = Rows("select partno, extprice from so_items where transnum = ? order by tasknum", trans)
        Assert.Equal({"P100", "SERVICE", "FREIGHT"}, items.Cast(Of DataRow).Select(Function(r) r("partno")))
        ' The typed search for a SERVICE or FREIGHT line gives way to the description picked for it.
        Assert.Equal({"WIPER BLADE", "SHOP LABOR", "DELIVERY"}, Rows("select partname from so_items order by tasknum").Cast(Of DataRow).Select(Function(r) r("partname")))
        Assert.Equal({25D, 165D, 15D}, items.Cast(Of DataRow).Select(Function(r) CDec(r("extprice"))))
    End Sub

    <Fact>
    Public Sub NewCustomerIsEnteredAndTheOrderGoesOnForIt()
        Dim f As New frmSalesOrder With {.StartUpMode = "NEW"}
        f.Show() : Pump()
        OnTop(Of frmCustMast)(Sub(c)
                                  CallPrivate(c, "txBillName_UsrEntry", c.txBillName, "Smith Hardware")
                                  c.cmbTaxCode.SelectedItem = "CA"
                                  CallPrivate(c, "cmbTaxCode_DropDownClosed", c.cmbTaxCode, EventArgs.Empty)
                                  CallPrivate(c, "btnSave_Click", c, EventArgs.Empty)
                              End Sub)
        Click(f, "btnAddCustomer_Click")
        Dim c0 = Rows("select billname, paymentterms, taxcode from custmast where custnum = 'SMI001'")(0)
        Assert.Equal({"Smith Hardware", "COD", "CA"}, {c0(0), c0(1), c0(2)})
        Assert.Equal({"SMI001", "Smith Hardware"}, {f.txtCustnum.Text, f.txtCustName.Text})
        Assert.Equal("SMI001", Rows("select custnum from salesord where transnum = ?", f.Transnum)(0)(0))
    End Sub

    ''' <summary>
    ''' Typed as a user keys a line: the part, Enter, the quantity, Enter, and Enter on the price as
    ''' it stands, which opens the next line; Escape leaves that blank line out of the saved order.
    ''' </summary>
    <Fact>
    Public Sub EnterKeysALineAndOpensTheNextOne()
        Dim f = AtItemList("COD001")
        For Each typed In {"P100", "2", Nothing}
            If typed IsNot Nothing Then f.DgItems.EditingControl.Text = typed
            CallPrivate(f.DgItems, "ProcessCmdKey", New Message(), Keys.Enter)
            Pump(100)
        Next
        Assert.Equal(New Point(0, 1), f.DgItems.CurrentCellAddress)
        Assert.Equal({2D, 12.5D, 25D}, {CDec(f.DgItems(2, 0).Value), CDec(f.DgItems(6, 0).Value), CDec(f.DgItems(7, 0).Value)})
        CallPrivate(f.DgItems, "ProcessCmdKey", New Message(), Keys.Escape)
        Click(f, "btnSaveSo_Click")
        Assert.Equal("P100", Rows("select partno from so_items").Cast(Of DataRow).Single()(0))
    End Sub

    ''' <summary>
    ''' Four part lines keyed; 7 typed into the second one's quantity (no Enter), Shift+Del: No to
    ''' the question keeps the 7 in the edit, Yes deletes the line; the last one's part cell clicked,
    ''' Shift+Del, Yes; Escape out of the grid and save: only the first and third lines are saved as
    ''' keyed, no blank line with them. Reopened, 7 typed into the first saved line, deleted: the
    ''' third alone stays.
    ''' </summary>
    <Fact>
    Public Sub DeletedLineIsNotSavedAsABlankLine()
        Dim f = AtItemList("COD001")
        For Each typed In {"P100", "1", Nothing, "P100", "2", Nothing, "P100", "3", Nothing, "P100", "4", Nothing}
            If typed IsNot Nothing Then f.DgItems.EditingControl.Text = typed
            CallPrivate(f.DgItems, "ProcessCmdKey", New Message(), Keys.Enter)
            Pump(100)
        Next
        f.DgItems.CurrentCell = f.DgItems(2, 1)
        f.DgItems.EditingControl.Text = "7"
        AnswerBoxes(DialogResult.No)
        CallPrivate(f.DgItems, "ProcessCmdKey", New Message(), Keys.Shift Or Keys.Delete)
        Assert.Equal("7", f.DgItems.EditingControl.Text)
        AnswerBoxes(DialogResult.Yes)
        CallPrivate(f.DgItems, "ProcessCmdKey", New Message(), Keys.Shift Or Keys.Delete)
        f.DgItems.CurrentCell = f.DgItems(0, 2)
        For Each key In {Keys.Shift Or Keys.Delete, Keys.Escape}
            CallPrivate(f.DgItems, "ProcessCmdKey", New Message(), key)
            Pump(100)
        Next
        Click(f, "btnSaveSo_Click")
        Assert.Equal({"P100 1", "P100 3"}, Rows("select partno, quan from so_items order by tasknum").Cast(Of DataRow).Select(Function(r) r(0) & " " & CDec(r(1))))
        f = Reopen("SALESORDERS")
        f.DgItems.CurrentCell = f.DgItems(2, 0)
        f.DgItems.EditingControl.Text = "7"
        For Each key In {Keys.Shift Or Keys.Delete, Keys.Escape}
            CallPrivate(f.DgItems, "ProcessCmdKey", New Message(), key)
            Pump(100)
        Next
        Click(f, "btnSaveSo_Click")
        Assert.Equal({"P100 3"}, Rows("select partno, quan from so_items").Cast(Of DataRow).Select(Function(r) r(0) & " " & CDec(r(1))))
    End Sub

    ''' <summary>
    ''' A saved order reopened, its first line deleted (it stays in the table until the save): a
    ''' part keyed, one picked from the similar numbers and one found by its description on new
    ''' lines go on those lines, priced by their quantities, and the other lines keep theirs.
    ''' </summary>
    <Fact>
    Public Sub LinesKeyedAfterADeletedLineFillTheLinesShown()
        NewOrder("COD001")
        Dim f = Reopen("SALESORDERS")
        DeleteLine(f, 0)
        CallPrivate(f, "dgItems_UserAddDRow", 2)
        TypeIn(f, 0, 2, "P100")
        Cell(f, 2, 2, "2")
        CallPrivate(f, "dgItems_UserAddDRow", 3)
        OnTop(Of dlgFindPart)(Sub(d) CallPrivate(d, "MyFindPartsGrid1_UserSelect", "P100"))
        TypeIn(f, 0, 3, "P10")
        Cell(f, 2, 3, "3")
        DescribedLine(f, 4, "SEARCH", "WIP")
        Cell(f, 2, 4, "4")
        CallPrivate(f, "DgItems_UserEscape", f.DgItems)
        Click(f, "btnSaveSo_Click")
        Assert.Equal({"SERVICE SHOP LABOR 165", "FREIGHT DELIVERY 15", "P100 WIPER BLADE 25", "P100 WIPER BLADE 37.5", "P100 WIPER BLADE 50"},
                     Rows("select partno, partname, extprice from so_items order by tasknum").Cast(Of DataRow).Select(Function(r) r(0) & " " & r(1) & " " & CDec(r(2))))
    End Sub

    ''' <summary>In a reopened order, the first line deleted and then the last one: the middle one stays.</summary>
    <Fact>
    Public Sub SecondLineDeletedIsTheOneShown()
        NewOrder("COD001")
        Dim f = Reopen("SALESORDERS")
        DeleteLine(f, 0)
        DeleteLine(f, 1)
        CallPrivate(f, "DgItems_UserEscape", f.DgItems)
        Click(f, "btnSaveSo_Click")
        Assert.Equal("SERVICE", Rows("select partno from so_items").Cast(Of DataRow).Single()(0))
    End Sub

    ''' <summary>In a reopened order with its first line deleted, a double click on a line adds the empty line below that one.</summary>
    <Fact>
    Public Sub LineAddedBelowAfterADeletedLineGoesBelowTheClickedLine()
        NewOrder("COD001")
        Dim f = Reopen("SALESORDERS")
        DeleteLine(f, 0)
        CallPrivate(f, "DgItems_CellMouseDoubleClick", f.DgItems, New DataGridViewCellMouseEventArgs(0, 0, 0, 0, New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)))
        TypeIn(f, 0, 1, "P100")
        Cell(f, 2, 1, "3")
        CallPrivate(f, "DgItems_UserEscape", f.DgItems)
        Click(f, "btnSaveSo_Click")
        Assert.Equal({"SERVICE", "P100", "FREIGHT"}, Rows("select partno from so_items order by tasknum").Cast(Of DataRow).Select(Function(r) CStr(r(0))))
    End Sub

    ''' <summary>The database refusing the changed line: the order is not taken as saved.</summary>
    <Fact>
    Public Sub RefusedLineLeavesTheOrderUnsaved()
        NewOrder("COD001")
        Dim f = Reopen("SALESORDERS")
        Cell(f, 2, 0, "3")
        Exec("CREATE TRIGGER refuse BEFORE UPDATE ON so_items BEGIN SELECT RAISE(ABORT, 'refused'); END")
        CallPrivate(f, "DgItems_UserEscape", f.DgItems)
        Dim boxes = BoxTexts.Count
        Click(f, "btnSaveSo_Click")
        Assert.Equal(2D, Val("select quan from so_items where partno = 'P100'"))
        Assert.False(CBool(GetPrivate(f, "SAVED")))
        ' The failure's box alone: no box says the order has been saved.
        Assert.Equal(boxes + 1, BoxTexts.Count)
    End Sub

    ''' <summary>F2 in the part cell types SERVICE before the Enter it sends: the line is a SERVICE line.</summary>
    <Fact>
    Public Sub F2TypesServiceIntoThePartCell()
        Dim f = AtItemList("COD001")
        WithFocus(f, Sub() CallPrivate(f.DgItems, "ProcessCmdKey", New Message(), Keys.F2))
        ' The Enter that F2 sends comes next; Pump does not take keys through ProcessCmdKey.
        CallPrivate(f.DgItems, "ProcessCmdKey", New Message(), Keys.Enter)
        Pump()
        Assert.Equal("SERVICE", CStr(f.DgItems(0, 0).Value))
    End Sub

    ''' <summary>Enter on a SERVICE line's empty description lists all the labor items to pick from.</summary>
    <Fact>
    Public Sub EmptyDescriptionListsTheServiceItems()
        Dim f = AtItemList("COD001")
        TypeIn(f, 0, 0, "SERVICE")
        f.DgItems.CurrentCell = f.DgItems(1, 0)
        OnTop(Of dlgLaborDescription)(Sub(d) CallPrivate(d, "MyGridSelect2_UserSelect", 0))
        CallPrivate(f.DgItems, "ProcessCmdKey", New Message(), Keys.Enter)
        Pump()
        Assert.Equal("SHOP LABOR", CStr(f.DgItems(1, 0).Value))
    End Sub

    ''' <summary>A SEARCH line: the part picked by its description gives the line its part number and price.</summary>
    <Fact>
    Public Sub SearchLineTakesThePickedPart()
        Dim f = AtItemList("COD001")
        DescribedLine(f, 0, "SEARCH", "WIP")
        Assert.Equal({"P100", "WIPER BLADE", "12.5"}, {CStr(f.DgItems(0, 0).Value), CStr(f.DgItems(1, 0).Value), CStr(CDec(f.DgItems(6, 0).Value))})
    End Sub

    ''' <summary>After a SERVICE line, Enter on the next line's part number goes on to its quantity.</summary>
    <Fact>
    Public Sub PartLineAfterAServiceLineGoesOnToTheQuantity()
        Dim f = AtItemList("COD001")
        TypeIn(f, 0, 0, "SERVICE")
        OnTop(Of dlgLaborDescription)(Sub(d) CallPrivate(d, "MyGridSelect2_UserSelect", 0))
        TypeIn(f, 1, 0, "LABOR")
        f.DgItems.CurrentCell = f.DgItems(6, 0)
        For Each typed In {Nothing, "P100"}
            If typed IsNot Nothing Then f.DgItems.EditingControl.Text = typed
            CallPrivate(f.DgItems, "ProcessCmdKey", New Message(), Keys.Enter)
            Pump(100)
        Next
        Assert.Equal(New Point(2, 1), f.DgItems.CurrentCellAddress)
    End Sub

    <Fact>
    Public Sub ReopenSalesOrderChangeQuantityAndSave()
        NewOrder("COD001")
        Dim f = Reopen("SALESORDERS")
        Cell(f, 2, 0, "3")
        CallPrivate(f, "DgItems_UserEscape", f.DgItems)
        Click(f, "btnSaveSo_Click")
        Assert.Equal(3D, Val("select quan from so_items where partno = 'P100'"))
        Assert.Equal({37.5D, 220.22D}, {Val("select parts from salesord"), Val("select totalinv from salesord")})
        Assert.Equal(3, Rows("select * from so_items").Count)
    End Sub

    ''' <summary>A quantity typed over, the grid left by a click and Esc back in it: the line and the totals agree.</summary>
    <Fact>
    Public Sub QuantityLeftByAClickIsTotalledOnEscape()
        NewOrder("COD001")
        Dim f = Reopen("SALESORDERS")
        f.DgItems.Focus()
        f.DgItems.CurrentCell = f.DgItems(2, 0)
        f.DgItems.BeginEdit(True)
        f.DgItems.EditingControl.Text = "4"
        f.NumericUpDown1.Focus() : Pump(100)
        f.DgItems.Focus() : f.DgItems.BeginEdit(True) : Pump(100)
        CallPrivate(f.DgItems, "ProcessCmdKey", New Message(), Keys.Escape)
        Click(f, "btnSaveSo_Click")
        Assert.Equal({50D, 50D}, {Val("select extprice from so_items where partno = 'P100'"), Val("select parts from salesord")})
    End Sub

    ''' <summary>The screen closes on EXIT while the picker shows an order, its totals as currency.</summary>
    <Fact>
    Public Sub ExitClosesTheScreenOverAShownOrder()
        NewOrder("COD001")
        Dim f As New frmSalesOrder With {.StartUpMode = "SALESORDERS"}
        f.Show() : Pump()
        Click(f, "btnExit_Click")
        Assert.True(f.IsDisposed)
    End Sub

    <Fact>
    Public Sub EstimateIsSavedReopenedAndChanged()
        NewOrder("COD001", "btnSaveEST_Click")
        Assert.Equal("ESTIMATE", Rows("select status from salesord")(0)(0))
        Dim f = Reopen("ESTIMATES")
        Cell(f, 2, 1, "2")
        CallPrivate(f, "DgItems_UserEscape", f.DgItems)
        Click(f, "btnSaveEST_Click")
        Assert.Equal({"ESTIMATE", "220"}, {Rows("select status from salesord")(0)(0), Val("select labor from salesord").ToString()})
    End Sub

    ''' <summary>
    ''' Lines keyed, then the date emptied: Save Estimate stops at the required boxes, and EXIT still
    ''' asks before the unsaved lines are left (No keeps the screen open).
    ''' </summary>
    <Fact>
    Public Sub StoppedEstimateSaveStillAsksOnExit()
        Dim f = AtItemList("COD001")
        TypeIn(f, 0, 0, "P100")
        Cell(f, 2, 0, "2")
        CallPrivate(f, "DgItems_UserEscape", f.DgItems)
        f.txtOrigDate.Text = ""
        Click(f, "btnSaveEST_Click")
        AnswerBoxes(DialogResult.No)
        Click(f, "btnExit_Click")
        Assert.False(f.IsDisposed)
    End Sub

    ''' <summary>The payment window holds its Amount column whole, so the amount reads in full.</summary>
    <Fact>
    Public Sub DepositIsTakenOnCodOrder()
        NewOrder("COD001")
        Dim f = Reopen("SALESORDERS")
        CallPrivate(f, "DgItems_UserEscape", f.DgItems)
        Dim inside As Boolean
        OnTop(Of dlgPayment)(Sub(d)
                                 inside = d.ClientRectangle.Contains(d.txtPmtAmt1.Bounds)
                                 Pay(d, "50")
                             End Sub)
        Click(f, "btnDeposit_Click")
        Assert.True(inside)
        Click(f, "btnSaveSo_Click")
        Assert.Equal({-50D, 156.81D}, {Val("select deposit from salesord"), Val("select baldue from salesord")})
        Assert.Equal({50D, -50D}, Rows("select actval from postroa order by actnum").Cast(Of DataRow).Select(Function(r) CDec(r(0))))
        Assert.Equal(50D, Val("select amtrecv from cohjour"))
    End Sub

    <Fact>
    Public Sub CodOrderIsBilledOut()
        Dim trans = BillOut("COD001")
        Dim j = Rows("select transtype, status, totalinv from salesjour where transnum = ?", trans)(0)
        Assert.Equal({"INVOICE", "BILLED", "206.81"}, {j(0), j(1), CDec(j(2)).ToString()})
        Assert.Equal(0, Rows("select * from salesord").Count)
        Assert.Equal(8D, Val("select onhand from itemlist where partno = 'P100'"))
        Assert.Equal({"2240", "2280", "4000", "4010", "4020", "4040"}, Rows("select actnum from postsales order by actnum").Cast(Of DataRow).Select(Function(r) r(0)))
        Assert.Equal(-2D, Val("select countchange from partstraffic where partno = 'P100' and transtype = 'SALE'"))
        Assert.Equal(0D, Val("select arbal from custmast where custnum = 'COD001'"))
        Assert.Equal(206.81D, Val("select actval from postroa where actnum = '101'"))
        Assert.Equal(2, Printed())
    End Sub

    <Fact>
    Public Sub CreditTermsBillOutChangesOnlyThatCustomersBalance()
        BillOut("NET001")
        Assert.Equal({306.81D, 40D}, {Val("select arbal from custmast where custnum = 'NET001'"), Val("select arbal from custmast where custnum = 'NET002'")})
    End Sub

    <Fact>
    Public Sub InvoiceIsViewedAndPrintedAgainFromInvoicedSalesOrders()
        Dim trans = BillOut("NET001")
        Dim menu As New frmSalesMain
        menu.Show() : Pump()
        Click(menu, "btnInvoices_Click")
        Dim f = CType(GetPrivate(menu, "SalesOrder"), frmSalesOrder)
        Assert.True(f.Visible)
        f.FindCust_UserAction("NET001", True)
        Pump()
        Assert.Equal({trans, "Fleet Account"}, {f.txtTransnum.Text, f.txtCustName.Text})
        Click(f, "btnPrint_Click")
        Assert.Equal(3, Printed())
    End Sub

    <Fact>
    Public Sub TotalsColumnIsInsideTheOrderScreen()
        Dim menu As New frmSalesMain
        menu.Show() : Pump()
        Click(menu, "btnSalesOrders_Click")
        Dim f = CType(GetPrivate(menu, "SalesOrder"), frmSalesOrder)
        Assert.True(f.ClientRectangle.Contains(f.txtBalDue.Bounds))
    End Sub

    <Fact>
    Public Sub CreditMemoIsMadeOfBilledInvoice()
        Dim trans = BillOut("NET001")
        Dim f As New frmSalesOrder With {.StartUpMode = "BILLED"}
        f.Show() : Pump()
        f.FindCust_UserAction("NET001", True)
        Pump()
        AnswerBoxes(DialogResult.No)
        Click(f, "btnSaveAsCM_Click")
        Dim cm = Rows("select totalinv, parts from salesjour where transtype = 'CREDIT MEMO' and transnum = ?", trans)(0)
        Assert.Equal({-206.81D, -25D}, {CDec(cm(0)), CDec(cm(1))})
        Assert.Equal(-25D, Val("select actval from postsales where actnum = '400'"))
        Assert.Equal({100D, 40D}, {Val("select arbal from custmast where custnum = 'NET001'"), Val("select arbal from custmast where custnum = 'NET002'")})
        Assert.Equal(4, Printed())
    End Sub

    ''' <summary>Payments that do not add up: the message that says so is not kept behind the payment window.</summary>
    <Fact>
    Public Sub PaymentsOffMessageIsInFrontOfThePaymentWindow()
        NewOrder("COD001")
        Dim f = Reopen("SALESORDERS")
        CallPrivate(f, "DgItems_UserEscape", f.DgItems)
        Dim pmt As dlgPayment = Nothing
        OnTop(Of dlgPayment)(Sub(d)
                                 pmt = d
                                 d.txtPmtAmt3.Text = "30"
                                 d.ActiveControl = d.txtPmtAmt3
                                 CallPrivate(d, "txtPmtAmt1_KeyUp", d.txtPmtAmt3, New KeyEventArgs(Keys.Enter))
                             End Sub)
        Dim boxes = BoxTexts.Count
        Click(f, "btnBillOut_Click")
        Assert.Equal(boxes + 1, BoxTexts.Count)
        Assert.False(pmt.TopMost)
    End Sub

    ''' <summary>
    ''' One billed invoice's number typed into the invoice box with Enter, then another's: the screen
    ''' shows the second invoice alone, with its customer and its own lines.
    ''' </summary>
    <Fact>
    Public Sub SecondInvoiceNumberShowsThatInvoiceAlone()
        Dim first = BillOut("COD001")
        Dim second = BillOut("NET001")
        Dim f As New frmSalesOrder With {.StartUpMode = "BILLED"}
        f.Show() : Pump()
        For Each trans In {first, second}
            f.txtBillNo.Text = trans
            CallPrivate(f, "txtBillNo_KeyUp", f.txtBillNo, New KeyEventArgs(Keys.Enter))
            Pump()
        Next
        Assert.Equal({second, "Fleet Account", "3"}, {f.txtTransnum.Text, f.txtCustName.Text, CStr(CType(f.DgItems.DataSource, BindingSource).Count)})
    End Sub

    ''' <summary>A credit memo with a cash refund closes the screen and its invoice picker.</summary>
    <Fact>
    Public Sub CreditMemoWithRefundLeavesNoPicker()
        BillOut("COD001")
        Dim f As New frmSalesOrder With {.StartUpMode = "BILLED"}
        f.Show() : Pump()
        f.FindCust_UserAction("COD001", True)
        Pump()
        Dim picker = CType(GetPrivate(f, "SelOpnWo"), Form)
        OnTop(Of dlgPayment)(Sub(d) Pay(d, d.txtPmtAmt1.Text))
        Click(f, "btnSaveAsCM_Click")
        Assert.Equal(-206.81D, Val("select amtrecv from cohjour where typerecv = 'COD BAL DUE'"))
        Assert.False(picker.Visible)
    End Sub

    <Fact>
    Public Sub OpenOrderIsDeleted()
        NewOrder("COD001")
        Dim f = Reopen("SALESORDERS")
        Click(f, "btnDeleteSO_Click")
        Assert.Equal({0, 0}, {Rows("select * from salesord").Count, Rows("select * from so_items").Count})
    End Sub

    <Fact>
    Public Sub ItemsDiscountIsAppliedToTheOrder()
        NewOrder("COD001")
        Dim f = Reopen("SALESORDERS")
        CallPrivate(f, "DgItems_UserEscape", f.DgItems)
        WithFocus(f, Sub()
                         Click(f, "btnDiscount_Click")
                         SendKeys.SendWait("10")
                     End Sub)
        CallPrivate(f, "NumericUpDown1_KeyDown", f.NumericUpDown1, New KeyEventArgs(Keys.Enter))
        Click(f, "btnSaveSo_Click")
        ' 10 % of 25 parts off; tax on the 22.50 left.
        Assert.Equal({10D, 2.5D, 204.13D}, {Val("select discountperc from salesord"), Val("select discount from salesord"), Val("select totalinv from salesord")})
    End Sub

    ''' <summary>On an order made with "Create New Estimate / Sales Order", which has no picker.</summary>
    <Fact>
    Public Sub ItemsDiscountAndDepositQuestionFinishOnANewOrder()
        Dim f = AtItemList("COD001")
        TypeIn(f, 0, 0, "P100")
        Cell(f, 2, 0, "2")
        CallPrivate(f, "DgItems_UserEscape", f.DgItems)
        Click(f, "btnDiscount_Click")
        f.NumericUpDown1.Value = 10
        CallPrivate(f, "NumericUpDown1_KeyDown", f.NumericUpDown1, New KeyEventArgs(Keys.Enter))
        AnswerBoxes(DialogResult.No)
        Click(f, "btnDeposit_Click")
        Click(f, "btnSaveSo_Click")
        Assert.Equal({10D, 2.5D, 0D}, {Val("select discountperc from salesord"), Val("select discount from salesord"), Val("select deposit from salesord")})
    End Sub

    ''' <summary>
    ''' Bill Out from "View, Edit or Invoice Sales Orders": the billed screen and its picker close,
    ''' and the menu, still open, opens a fresh screen on the order left.
    ''' </summary>
    <Fact>
    Public Sub BilledScreenClosesAndTheMenuOpensAFreshOne()
        NewOrder("COD001")
        Dim left = NewOrder("NET001")
        Dim menu As New frmSalesMain
        menu.Show() : Pump()
        Click(menu, "btnSalesOrders_Click")
        Dim f = CType(GetPrivate(menu, "SalesOrder"), frmSalesOrder)
        Dim picker = CType(GetPrivate(f, "SelOpnWo"), Form)
        CallPrivate(picker, "MyGridSelect2_UserSelect", 0)
        CallPrivate(f, "DgItems_UserEscape", f.DgItems)
        OnTop(Of dlgPayment)(Sub(d) Pay(d, d.txtPmtAmt1.Text))
        Click(f, "btnBillOut_Click")
        Pump()
        Dim fresh = CType(GetPrivate(menu, "SalesOrder"), frmSalesOrder)
        Assert.Equal({True, True, False, True}, {f.IsDisposed, picker.IsDisposed, menu.IsDisposed, fresh.Visible})
        CallPrivate(GetPrivate(fresh, "SelOpnWo"), "MyGridSelect2_UserSelect", 0)
        Assert.Equal(left, fresh.Transnum)
        menu.Close()
    End Sub

    ''' <summary>
    ''' A COD Bill Out whose posting fails (its stock table is gone): nothing is printed, the screen
    ''' stays on the order, and no payment line is left in postsales.
    ''' </summary>
    <Fact>
    Public Sub FailedBillOutPrintsNothingAndLeavesNoPostsalesLine()
        NewOrder("COD001")
        Dim f = Reopen("SALESORDERS")
        CallPrivate(f, "DgItems_UserEscape", f.DgItems)
        Exec("DROP TABLE partstraffic")
        OnTop(Of dlgPayment)(Sub(d) Pay(d, d.txtPmtAmt1.Text))
        Click(f, "btnBillOut_Click")
        Assert.Equal({0, 0}, {Printed(), Rows("select * from postsales").Count})
        Assert.False(f.IsDisposed)
    End Sub

    ''' <summary>With the invoice action "PrintTwo", the ready invoice is printed twice.</summary>
    <Fact>
    Public Sub ReadyInvoiceIsPrintedTwiceForPrintTwo()
        Dim trans = BillOut("NET001")
        Dim f As New frmSalesOrder With {.StartUpMode = "BILLED", .Transnum = trans}
        f.Show() : Pump()
        GetType(frmSalesOrder).GetField("InvoiceAction", BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(f, "PrintTwo")
        Dim rpt As New clsAllReports.Invoice(trans, Module1.GetConnection())
        rpt.MakeInvoice()
        CallPrivate(f, "PrintInvoice_RptRdy", rpt)
        Assert.Equal(4, Printed())
    End Sub

    ''' <summary>A credit memo made under German settings (day-first dates, decimal comma) posts today's date and its amounts.</summary>
    <Fact>
    Public Sub CreditMemoPostsUnderGermanSettings()
        Dim trans = BillOut("NET001")
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
        Dim f As New frmSalesOrder With {.StartUpMode = "BILLED"}
        f.Show() : Pump()
        f.txtBillNo.Text = trans
        CallPrivate(f, "txtBillNo_KeyUp", f.txtBillNo, New KeyEventArgs(Keys.Enter))
        CallPrivate(f, "Payment_CreditPosted", -206.81D)
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-US")
        Dim p = Rows("select transdate, actval from postsales where actnum = '205'")(0)
        Assert.Equal({Today, Val("select salestax from salesjour where transtype = 'CREDIT MEMO'")}, {CDate(p(0)), CDec(p(1))})
        Assert.Equal(-25D, Val("select actval from postsales where actnum = '400'"))
    End Sub

    ''' <summary>
    ''' The markup column entered on a line whose percentage is still empty. Entering it ends with a
    ''' synthetic double click through libuser32, which the test host does not find beside the
    ''' shadow copy of the program it runs.
    ''' </summary>
    <Fact>
    Public Sub MarkupColumnIsEnteredOnALineWithNoPercentage()
        NewOrder("COD001")
        Dim f = Reopen("SALESORDERS")
        Try
            f.DgItems.CurrentCell = f.DgItems(10, 0)
        Catch ex As DllNotFoundException
        End Try
        Assert.True(CType(GetPrivate(f, "nUpDown"), NumericUpDown).Visible)
    End Sub
End Class
