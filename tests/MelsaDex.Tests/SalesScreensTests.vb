
''' <summary>
''' The sales-side screens, each job driven through the program's own forms on data entered through
''' them: customers, vendors, the items menu, parts receipts and vendor returns, and "Clean Out".
''' </summary>
Public Class SalesScreensTests

    ''' <summary>
    ''' xUnit builds a new instance for each Fact, so this constructor runs before every test: each
    ''' one starts in its own run folder, with message boxes answered OK and the recorded steps
    ''' cleared, so no test sees another's data or leftover steps.
    ''' </summary>
    Public Sub New()
        NewRunFolder()
        AnswerBoxes(DialogResult.OK)
        Steps.Clear()
    End Sub

    ''' <summary>Types text into the box (focused first, as the user's typing is) and presses Enter.</summary>
    Private Shared Sub Enter(form As Object, handler As String, box As Control, text As String)
        ' The focus moves first, as it would when the user types, so any box the user would be
        ' leaving is validated before the new text arrives.
        box.Focus()
        box.Text = text
        ' The handler gets the box as its sender and the typed text as its argument. Several boxes
        ' below go through one shared handler name, such as txtPriAddress_UsrEntry for both name
        ' and address, so the sender is the only thing that tells the handler which field was
        ' entered.
        CallPrivate(form, handler, box, text)
    End Sub

    ''' <summary>Clicks the button: it takes the focus (so the box left behind is validated), then its handler runs.</summary>
    Private Shared Sub Click(form As Object, button As Control, handler As String)
        ' Taking the focus before the handler runs keeps the real order of a click: the box left
        ' behind is validated first, so its value is saved before the handler reads it.
        button.Focus()
        CallPrivate(form, handler, button, EventArgs.Empty)
    End Sub

    Private Shared Sub PickVendor(d As dlgFindVend, name As String)
        ' The name is typed as a search first, then grid row 0 is selected. The pick is therefore
        ' always the first match of this search, not of any earlier one.
        Enter(d, "txtVendSearch_UsrEntry", d.txtVendSearch, name)
        CallPrivate(d, "MyGridSelect1_UserSelect", 0)
    End Sub

    ''' <summary>Types the date into a SmartDate box and presses Enter.</summary>
    Private Shared Sub EnterDate(box As MyCtrlLibrary.SmartDate, text As String)
        ' Unlike Enter, no focus is taken here. The Enter key goes straight to the SmartDate's
        ' ProcessCmdKey with an empty Message, so the date is accepted as if typed and confirmed.
        box.Text = text
        CallPrivate(box, "ProcessCmdKey", New Message(), Keys.Enter)
    End Sub

    ''' <summary>Vendor screen from the sales menu: NEW in the finder, the name, a liability account, save.</summary>
    Private Shared Sub AddVendor(name As String)
        ' The caller name passed in picks which menu the vendor screen opens from. Tests below
        ' pass "frmAccountingMain" instead to get the transactions grid.
        Dim f As New frmVendorMast("frmSalesMain")
        ' The finder's action is registered before Show, so it is waiting when the finder appears.
        ' Clicking NEW there leaves the screen on a blank vendor.
        OnTop(Of dlgFindVend)(Sub(d) d.btnNewVend.PerformClick())
        f.Show() : Pump()
        ' Only the name and primary address are typed. The remit address, the number and the terms
        ' are left to the screen, and AddVendorAssignsNumber checks what it fills in.
        Enter(f, "txtPriAddress_UsrEntry", f.txtVendname, name)
        Enter(f, "txtPriAddress_UsrEntry", f.txtPriAddress, "12 Mill Rd")
        f.cmbLiabAct.Focus()
        ' Index 0 gives a non-empty liability account, which AddVendorAssignsNumber asserts.
        f.cmbLiabAct.SelectedIndex = 0
        Click(f, f.btnSave, "btnSave_Click") : Pump()
    End Sub

    ''' <summary>Items menu "Add New Part Item": the vendor, then the part's fields, save and exit.</summary>
    Private Shared Sub AddPart(vendor As String, partno As String, cost As String, margin As String)
        Dim menu As New frmItemsMenu
        menu.Show() : Pump()
        ' Both dialog actions are registered before the menu button is clicked. The vendor is
        ' picked first, then the part dialog gets its fields, a save and an exit.
        OnTop(Of dlgFindVend)(Sub(d) PickVendor(d, vendor))
        OnTop(Of dlgNewPart)(
            Sub(d)
                Enter(d, "txtPartNum_UsrEntry", d.txtPartNum, partno)
                Enter(d, "txtPartNum_UsrEntry", d.txtPartName, "Hinge " & partno)
                Enter(d, "txtPartNum_UsrEntry", d.txtUnitMeas, "EACH")
                Enter(d, "txtPartNum_UsrEntry", d.txtLastCost, cost)
                ' The price type is set through Text rather than typed and entered, so no entry
                ' handler runs for it. The margin that follows is read as a percent. With cost
                ' 6.50 and margin .35, AddNewPart expects a list price of 10, which equals 6.50 /
                ' (1 − .35) = 6.50 / 0.65.
                d.cmbPriceType.Text = "PERCENT"
                Enter(d, "txtPartNum_UsrEntry", d.txtMargin, margin)
                d.chkStockItem.Checked = True
                Click(d, d.btnSave, "btnSave_Click")
                Click(d, d.btnExit, "btnExit_Click")
            End Sub)
        ' The click runs the queued finder and part-dialog actions. When it returns, the part is
        ' saved and the dialog is closed, so the menu can be closed.
        Click(menu, menu.btnAddParts, "btnAddParts_Click")
        menu.Close()
    End Sub

    ''' <summary>"Receive Items": vendor, invoice, date, PO, one part line, totals (adjustment box emptied if adj is ""), POST &amp; CLOSE.</summary>
    Private Shared Function Receive(vendor As String, partno As String, cost As String, qty As String, total As String, Optional edit As Action(Of frmPartReceipts) = Nothing, Optional adj As String = "0") As frmPartReceipts
        Dim f As New frmPartReceipts
        f.Show() : Pump()
        ' The receipt screen brings up a vendor finder while it is shown. The newest open
        ' dlgFindVend is the one the screen is waiting on, so it is driven directly here instead
        ' of through OnTop.
        PickVendor(Application.OpenForms.OfType(Of dlgFindVend)().Last(), vendor)
        ' The invoice number INV-77, the date 3/15/2024 and PO-5 are fixed.
        ' VendorTransactionsForAccounting and ReceivePartsPostsInvoice assert on INV-77 and this
        ' date.
        Enter(f, "txtTransNum_UsrEntry", f.txtTransNum, "INV-77")
        EnterDate(f.SmartDate1, "3/15/2024")
        Enter(f, "txtTransNum_UsrEntry", f.txtPOnum, "PO-5")
        Enter(f, "txtPartNum_UsrEntry", f.txtPartNum, partno)
        Enter(f, "txtPartNum_UsrEntry", f.txtUnitCost, cost)
        Enter(f, "txtPartNum_UsrEntry", f.txtQuantity, qty)
        ' Escape in the part-number box ends line entry after the single line, moving on to the
        ' totals.
        CallPrivate(f, "txtPartNum_UsrEscape", f.txtPartNum)
        ' A caller's edit runs here, after the line is in and before the totals, so it can change
        ' the line before the adjustment, sublet and total are entered.
        If edit IsNot Nothing Then edit(f)
        ' An empty adj sets the Text directly without calling the entry handler, which stands for
        ' a user deleting the 0 and never pressing Enter in that box. Any other value is entered
        ' normally.
        If adj = "" Then f.txtFrt_adj.Text = adj Else Enter(f, "txtFrt_adj_UsrEntry", f.txtFrt_adj, adj)
        Enter(f, "txtFrt_adj_UsrEntry", f.txtSublet, "0")
        ' The total must match the lines for the post to go through. Here that is cost × quantity,
        ' for example 6.50 × 10 = 65, with adjustment and sublet at 0.
        Enter(f, "txtFrt_adj_UsrEntry", f.txtTotalInvoice, total)
        Click(f, f.btnPostClose, "btnPostClose_Click") : Pump()
        ' The form is returned so callers can check that POST & CLOSE hid it.
        Return f
    End Function

    ''' <summary>Vendor Returns to vendor "acme": credit memo number memo, dated 3/20/2024, one part line, adjustment (box emptied if ""), total, POST &amp; CLOSE.</summary>
    Private Shared Sub ReturnItems(memo As String, partno As String, cost As String, qty As String, total As String, Optional adj As String = "0")
        Dim f As New frmPartReturns
        f.Show() : Pump()
        ' The vendor is always acme, so every return is a credit against the vendor made by
        ' AddVendor("Acme Supply").
        PickVendor(Application.OpenForms.OfType(Of dlgFindVend)().Last(), "acme")
        Enter(f, "txtTransNum_UsrEntry", f.txtTransNum, memo)
        EnterDate(f.SmartDate1, "3/20/2024")
        Enter(f, "txtPartNum_UsrEntry", f.txtPartNum, partno)
        Enter(f, "txtPartNum_UsrEntry", f.txtUnitCost, cost)
        Enter(f, "txtPartNum_UsrEntry", f.txtQuantity, qty)
        CallPrivate(f, "txtPartNum_UsrEscape", f.txtPartNum)
        ' The empty-adjustment path is the same as in Receive. Unlike Receive, no sublet is
        ' entered here and no Pump follows the post.
        If adj = "" Then f.txtFrt_adj.Text = adj Else Enter(f, "txtFrt_adj_UsrEntry", f.txtFrt_adj, adj)
        Enter(f, "txtFrt_adj_UsrEntry", f.txtTotalInvoice, total)
        Click(f, f.btnPostClose, "btnPostClose_Click")
    End Sub

    <Fact>
    Public Sub AddCustomer()
        Dim f As New frmCustMast("frmSalesMain")
        ' Escape in the customer finder's search box leaves the finder without picking anyone, so
        ' the screen opens with no customer loaded.
        OnTop(Of dlgFindCust)(Sub(d) CallPrivate(d, "txtCustSearch_KeyUp", d.txtCustSearch, New KeyEventArgs(Keys.Escape)))
        f.Show() : Pump()
        ' Add Customer starts a new record. The bill name entered next is what the customer number
        ' is built from.
        Click(f, f.btnAddCust, "btnAddCust_Click")
        Enter(f, "txBillName_UsrEntry", f.txBillName, "Smith Hardware")
        ' Address and city go through the txtShipName handler with the bill boxes as senders. The
        ' expected row has shipaddress equal to the bill address, so the bill address is also
        ' written to the ship side.
        Enter(f, "txtShipName_UsrEntry", f.txBillAddress, "4 Elm St")
        Enter(f, "txtShipName_UsrEntry", f.txBillCity, "Dayton")
        Click(f, f.btnSave, "btnSave_Click")
        Dim r = Rows("select * from custmast")(0)
        ' SMI001 shares its letters with "Smith". COD is expected even though no terms were typed,
        ' so it is the value a new customer gets.
        Assert.Equal({"SMI001", "Smith Hardware", "4 Elm St", "4 Elm St", "Dayton", "COD"},
                     {r("custnum"), r("billname"), r("billaddress"), r("shipaddress"), r("billcity"), r("paymentterms")})
    End Sub

    ''' <summary>The bill name entered again on the new customer's screen: still one customer.</summary>
    <Fact>
    Public Sub CustomerNameEnteredAgainKeepsOneCustomer()
        Dim f As New frmCustMast("frmSalesMain")
        OnTop(Of dlgFindCust)(Sub(d) CallPrivate(d, "txtCustSearch_KeyUp", d.txtCustSearch, New KeyEventArgs(Keys.Escape)))
        f.Show() : Pump()
        Click(f, f.btnAddCust, "btnAddCust_Click")
        Enter(f, "txBillName_UsrEntry", f.txBillName, "Smith Hardware")
        Enter(f, "txtShipName_UsrEntry", f.txBillAddress, "4 Elm St")
        ' Entering the bill name a second time on the same new customer must rename that one row,
        ' not insert a second. The single expected row carries the latest name, with the number
        ' from the first entry.
        Enter(f, "txBillName_UsrEntry", f.txBillName, "Smith Hardware Co")
        Click(f, f.btnSave, "btnSave_Click")
        Assert.Equal({"SMI001 Smith Hardware Co 4 Elm St"}, Rows("select * from custmast").Cast(Of DataRow)().Select(Function(r) r("custnum") & " " & r("billname") & " " & r("billaddress")))
    End Sub

    <Fact>
    Public Sub FindAndEditCustomer()
        ' Another Fact is called as a setup step, so this test starts with the customer SMI001
        ' saved.
        AddCustomer()
        Dim f As New frmCustMast("frmSalesMain")
        OnTop(Of dlgFindCust)(
            Sub(d)
                Enter(d, "txtCustSearch_UsrEntry", d.txtCustSearch, "smith")
                ' Row 0 of the grid after searching "smith" is the only customer, SMI001.
                CallPrivate(d, "MyGridSelect5_UserSelect", 0)
            End Sub)
        f.Show() : Pump()
        Assert.Equal("4 Elm St", f.txBillAddress.Text)
        Enter(f, "txtShipName_UsrEntry", f.txBillZip, "45402")
        Enter(f, "txtShipName_UsrEntry", f.txPhones, "937-555-0100")
        f.cmbTaxCode.Focus()
        f.cmbTaxCode.SelectedIndex = 0
        ' Setting SelectedIndex alone does not fire DropDownClosed, so it is called by hand to run
        ' the code that takes the chosen tax code. Index 0 is expected to store "CA".
        CallPrivate(f, "cmbTaxCode_DropDownClosed", f.cmbTaxCode, EventArgs.Empty)
        Click(f, f.btnSave, "btnSave_Click")
        Dim r = Rows("select * from custmast")(0)
        Assert.Equal({"45402", "937-555-0100", "CA"}, {r("billzip"), r("phone"), r("taxcode")})
    End Sub

    ''' <summary>"Add New Customer" (22 high in 9.75pt bold, less than a whole line under Mono) shows its text.</summary>
    <Fact>
    Public Sub CustomerScreenButtonShowsItsText()
        Dim f As New frmCustMast("frmSalesMain")
        OnTop(Of dlgFindCust)(Sub(d) CallPrivate(d, "txtCustSearch_KeyUp", d.txtCustSearch, New KeyEventArgs(Keys.Escape)))
        ' The button paints again through the message loop, where the start's filters see it.
        AfterStart(Sub()
                       f.Show() : Pump()
                       f.btnAddCust.Invalidate() : Pump()
                   End Sub)
        ' The bitmap is the button's own size, and DrawToBitmap paints the whole button into it.
        Dim b = f.btnAddCust, shot As New Bitmap(b.Width, b.Height)
        b.DrawToBitmap(shot, New Rectangle(Point.Empty, b.Size))
        ' Only the inner area, 4 pixels in from each edge, is scanned, so the border does not
        ' count. Index i maps to x = 4 + i Mod (width − 8) and y = 4 + i \ (width − 8). For a 100
        ' × 22 button that is 92 × 14 = 1288 pixels, and i = 93 gives (5, 5). One pixel with
        ' brightness below 0.5 counts as text being drawn.
        Assert.Contains(Enumerable.Range(0, (b.Width - 8) * (b.Height - 8)), Function(i) shot.GetPixel(4 + i Mod (b.Width - 8), 4 + i \ (b.Width - 8)).GetBrightness() < 0.5)
        f.Close()
    End Sub

    <Fact>
    Public Sub AddVendorAssignsNumber()
        AddVendor("Acme Supply")
        Dim r = Rows("select * from vendmast")(0)
        ' The remit address was never typed, yet it is expected to equal the primary one, so a new
        ' vendor's remit address is copied from the primary address. ACM001 follows the name's
        ' first letters, and COD is the default terms.
        Assert.Equal({"ACM001", "Acme Supply", "12 Mill Rd", "12 Mill Rd", "COD"},
                     {r("vendnum"), r("vendname"), r("priaddress"), r("rmtaddress"), r("vendterms")})
        Assert.NotEqual("", r("liabacct").ToString())
    End Sub

    ''' <summary>The name entered again on the new vendor's screen: still one vendor.</summary>
    <Fact>
    Public Sub VendorNameEnteredAgainKeepsOneVendor()
        Dim f As New frmVendorMast("frmSalesMain")
        OnTop(Of dlgFindVend)(Sub(d) d.btnNewVend.PerformClick())
        f.Show() : Pump()
        Enter(f, "txtPriAddress_UsrEntry", f.txtVendname, "Acme Supply")
        ' Entering the name a second time must not insert again. The single row keeps the first
        ' name entered, and the screen still shows number ACM001.
        Enter(f, "txtPriAddress_UsrEntry", f.txtVendname, "Acme Supply Co")
        Assert.Equal({"ACM001 Acme Supply", "ACM001"}, {String.Join(",", Rows("select * from vendmast").Cast(Of DataRow)().Select(Function(r) r("vendnum") & " " & r("vendname"))), f.txtVendNum.Text})
        f.Close()
    End Sub

    ''' <summary>The vendor picked is one the last search found, not one an earlier search found.</summary>
    <Fact>
    Public Sub FindAndEditVendor()
        AddVendor("Acme Supply")
        AddVendor("Best Tools")
        Dim f As New frmVendorMast("frmSalesMain")
        OnTop(Of dlgFindVend)(
            Sub(d)
                ' "best" is searched first, but PickVendor searches again for "acme" before
                ' picking row 0. A pick that still used the earlier search's grid would land on
                ' Best Tools.
                Enter(d, "txtVendSearch_UsrEntry", d.txtVendSearch, "best")
                PickVendor(d, "acme")
            End Sub)
        f.Show() : Pump()
        Enter(f, "txtPriAddress_UsrEntry", f.txtContact1, "Pat")
        Enter(f, "txtPriAddress_UsrEntry", f.txtPh1, "937-555-0123")
        Click(f, f.btnSave, "btnSave_Click")
        Dim r = Rows("select contact1, ph1 from vendmast where vendname = 'Acme Supply'")(0)
        Assert.Equal({"Pat", "937-555-0123"}, {r(0), r(1)})
        ' The database refuses the next save: New Vendor and Save both stay on the edited vendor.
        Exec("CREATE TRIGGER refuse BEFORE UPDATE ON vendmast BEGIN SELECT RAISE(ABORT, 'refused'); END")
        f = New frmVendorMast("frmSalesMain")
        OnTop(Of dlgFindVend)(Sub(d) PickVendor(d, "acme"))
        f.Show() : Pump()
        Enter(f, "txtPriAddress_UsrEntry", f.txtPh1, "937-555-0199")
        ' New Vendor with unsaved changes must keep the edited phone on the screen rather than
        ' clear it.
        Click(f, f.btnNewVend, "btnNewVend_Click")
        Assert.Equal("937-555-0199", f.txtPh1.Text)
        Click(f, f.btnSave, "btnSave_Click")
        ' The failed save leaves the screen open instead of closing as a successful save would.
        Assert.True(f.Visible)
        f.Close()
    End Sub

    ''' <summary>A new vendor added, then "Different Vendor" picks an existing one: its primary address does not overwrite its remit address.</summary>
    <Fact>
    Public Sub DifferentVendorAfterNewKeepsRemitAddress()
        AddVendor("Acme Supply")
        Dim f As New frmVendorMast("frmSalesMain")
        ' The screen starts on a new vendor, and Best Tools is typed but never saved before
        ' Different Vendor is pressed.
        OnTop(Of dlgFindVend)(Sub(d) d.btnNewVend.PerformClick())
        f.Show() : Pump()
        Enter(f, "txtPriAddress_UsrEntry", f.txtVendname, "Best Tools")
        ' The finder action is queued before the click, so btnDifVendor_Click gets acme from it.
        OnTop(Of dlgFindVend)(Sub(d) PickVendor(d, "acme"))
        Click(f, f.btnDifVendor, "btnDifVendor_Click")
        Enter(f, "txtPriAddress_UsrEntry", f.txtPriAddress, "99 Oak Ave")
        Click(f, f.btnSave, "btnSave_Click")
        Dim r = Rows("select priaddress, rmtaddress from vendmast where vendnum = 'ACM001'")(0)
        ' Only the primary address changes. The remit address stays 12 Mill Rd instead of
        ' following the primary address, as it did when the vendor was new.
        Assert.Equal({"99 Oak Ave", "12 Mill Rd"}, {r(0), r(1)})
    End Sub

    ''' <summary>"Show Colors": BLUE's cell clicked, Shift+Delete, Escape: only BLUE is deleted.</summary>
    <Fact>
    Public Sub DeleteOneColor()
        AddVendor("Acme Supply")
        ' The inserted order fixes the grid rows: RED 0, BLUE 1, GREEN 2, GOLD 3.
        Exec("insert into colorchart (vendnum, colorname) values ('ACM001', 'RED'), ('ACM001', 'BLUE'), ('ACM001', 'GREEN'), ('ACM001', 'GOLD')")
        Dim f As New frmVendorMast("frmSalesMain")
        OnTop(Of dlgFindVend)(Sub(d) PickVendor(d, "acme"))
        f.Show() : Pump()
        ' Each Visit opens the colors grid, deletes the listed row numbers one at a time with
        ' Shift+Delete, may add one color, then closes with Escape. Row numbers are read after
        ' each delete, so they shift as rows go.
        Dim Visit = Sub(rowNums As Integer(), added As String)
                        Click(f, f.btnShowColors, "btnShowColors_Click") : Pump()
                        For Each rowNum In rowNums
                            f.dgColors.CurrentCell = f.dgColors(0, rowNum)
                            CallPrivate(f.dgColors, "ProcessCmdKey", New Message(), Keys.Shift Or Keys.Delete)
                        Next
                        ' Down on the last row adds one, in which the color is typed.
                        If added IsNot Nothing Then
                            ' The current cell is put on the last row first, so that the Down key
                            ' adds a row rather than just moving.
                            f.dgColors.CurrentCell = f.dgColors(0, f.dgColors.RowCount - 1)
                            CallPrivate(f.dgColors, "ProcessCmdKey", New Message(), Keys.Down)
                            f.dgColors.BeginEdit(True) : f.dgColors.EditingControl.Text = added
                            ' Up leaves the new row, which is what commits the typed color before
                            ' Escape.
                            CallPrivate(f.dgColors, "ProcessCmdKey", New Message(), Keys.Up)
                        End If
                        CallPrivate(f.dgColors, "ProcessCmdKey", New Message(), Keys.Escape)
                    End Sub
        ' Deleting row 1 removes BLUE. GOLD then moves from row 3 to row 2, so the second delete
        ' takes GOLD, leaving RED and GREEN.
        Visit({1, 2}, Nothing) ' BLUE, then GOLD: the grid's row 2 once BLUE is gone
        Assert.Equal({"RED", "GREEN"}, Rows("select colorname from colorchart order by colorid").Cast(Of DataRow)().Select(Function(r) CStr(r(0))))
        ' Row 0 is now RED, which leaves GREEN. PINK is added after it, so GREEN and PINK are
        ' expected in colorid order.
        Visit({0}, "PINK") ' the first color, then a new one
        Assert.Equal({"GREEN", "PINK"}, Rows("select colorname from colorchart where vendnum = 'ACM001' order by colorid").Cast(Of DataRow)().Select(Function(r) CStr(r(0))))
        ' Two deletes at row 0 take GREEN and then PINK. The next Visit deletes row 0 again, and
        ' the table must then hold nothing at all.
        Visit({0, 0}, Nothing) ' every color, then the blank row an empty chart is given
        Visit({0}, Nothing)
        Assert.Empty(Rows("select colorname from colorchart"))
        f.Close()
    End Sub

    <Fact>
    Public Sub VendorTransactionsForAccounting()
        AddVendor("Acme Supply")
        AddPart("acme", "AB-100", "6.50", ".35")
        Receive("acme", "AB-100", "6.50", "10", "65")
        ' Opened from the accounting menu, the vendor screen shows a transactions grid. Its first
        ' row is expected to be the INV-77 receipt posted above.
        Dim f As New frmVendorMast("frmAccountingMain")
        OnTop(Of dlgFindVend)(Sub(d) PickVendor(d, "acme"))
        f.Show() : Pump()
        Assert.True(f.dgTransactions.Visible)
        Assert.Equal("INV-77", CType(f.dgTransactions.Rows(0).DataBoundItem, DataRowView)("refnum"))
        ' One receipt gives exactly one vendstatement row.
        Assert.Equal(1, Rows("select * from vendstatement").Count)
    End Sub

    <Fact>
    Public Sub AddNewPart()
        AddVendor("Acme Supply")
        AddPart("acme", "AB-100", "6.50", ".35")
        Dim r = Rows("select * from itemlist where vendnum = 'ACM001'")
        Assert.Equal(1, r.Count)
        Assert.Equal({"AB-100", "Acme Supply", "EACH", "PERCENT"}, {r(0)("partno"), r(0)("vendname"), r(0)("unitmeas"), r(0)("pricetype")})
        ' See AddPart: 6.50 with a .35 margin gives 6.50 / 0.65 = 10.
        Assert.Equal(10D, CDec(r(0)("listprice")))
    End Sub

    ''' <summary>Items menu "View / Edit Parts" (TypeUse Edit) or "Update Inventory Counts" (EditOnhand).</summary>
    Private Shared Sub EditPart(button As String, partno As String, act As Action(Of dlgEditPart), Optional another As Boolean = False)
        Dim menu As New frmItemsMenu
        menu.Show() : Pump()
        ' The part number is entered in the finder, which is expected to go straight to the edit
        ' dialog for that part, where act runs.
        OnTop(Of dlgFindPart3)(Sub(d) Enter(d, "txtPartNum_UsrEntry", d.txtPartNum, partno))
        OnTop(Of dlgEditPart)(act)
        ' Stays Nothing unless the finder comes back and a visible edit dialog is still open after
        ' Escape. Any value here fails the Assert.Null below.
        Dim stayed As dlgEditPart = Nothing
        ' Escape in the finder that comes back for another part closes the dialog (one left open is exited).
        If another Then OnTop(Of dlgFindPart3)(Sub(d)
                                                  CallPrivate(d, "txtPartNum_UsrEscape", d.txtPartNum)
                                                  stayed = Application.OpenForms.OfType(Of dlgEditPart)().FirstOrDefault(Function(f) f.Visible)
                                                  ' A dialog still open is exited so the menu's click
                                                  ' can return and the assertion can report it,
                                                  ' instead of the run hanging on it.
                                                  If stayed IsNot Nothing Then Click(stayed, stayed.btnExit, "btnExit_Click")
                                              End Sub)
        ' The menu handler is called by name, so both View/Edit and Update Inventory share this
        ' path.
        CallPrivate(menu, button, menu, EventArgs.Empty)
        Assert.Null(stayed)
        ' After the dialogs are gone, the menu's exit icon must be usable again, both visible and
        ' enabled.
        Assert.True(menu.btnExitIcon.Visible And menu.btnExitIcon.Enabled)
        menu.Close()
    End Sub

    <Fact>
    Public Sub EditExistingPart()
        AddVendor("Acme Supply")
        AddPart("acme", "AB-100", "6.50", ".35")
        EditPart("btnEditParts_Click", "AB-100",
                 Sub(d)
                     d.txtPartName.Text = "Brass hinge"
                     ' The name is set without Enter, so only its Text is changed. The minimum
                     ' goes through the shared part-number entry handler before Save.
                     Enter(d, "txtPartNum_UsrEntry", d.txtMin, "2")
                     Click(d, d.btnSave, "btnSave_Click")
                 End Sub)
        Dim r = Rows("select * from itemlist where partno = 'AB-100'")(0)
        Assert.Equal({"Brass hinge", "2"}, {r("partname"), r("minimum").ToString()})
    End Sub

    <Fact>
    Public Sub UpdateOnHandCount()
        AddVendor("Acme Supply")
        AddPart("acme", "AB-100", "6.50", ".35")
        Dim typable As Boolean
        EditPart("btnUpdateInventory_Click", "AB-100",
                 Sub(d)
                     ' Read inside the dialog action, because the dialog is closed by the time
                     ' EditPart returns.
                     typable = Not d.txtOnHand.ReadOnly
                     ' Entering a count saves it. 12 is expected in onhand without pressing Save,
                     ' and the finder comes back because another is True.
                     Enter(d, "txtOnHand_UsrEntry", d.txtOnHand, "12")
                 End Sub, True)
        Assert.True(typable)
        Assert.Equal(12, CInt(Rows("select onhand from itemlist where partno = 'AB-100'")(0)(0)))
    End Sub

    <Fact>
    Public Sub PartsTraffic()
        AddVendor("Acme Supply")
        AddPart("acme", "AB-100", "6.50", ".35")
        Receive("acme", "AB-100", "6.50", "10", "65")
        Dim menu As New frmItemsMenu
        menu.Show() : Pump()
        Dim shown As String = ""
        OnTop(Of dlgFindPart3)(Sub(d) Enter(d, "txtPartNum_UsrEntry", d.txtPartNum, "AB-100"))
        OnTop(Of dlgPartsTraffic)(
            Sub(d)
                ' The grid and on-hand box are read while the dialog is open. "1 PURCHASE 10"
                ' means one traffic row of type PURCHASE, with 10 on hand after receiving 10.
                shown = d.dgTraffic.Rows.Count & " " & d.dgTraffic.Rows(0).Cells(2).Value & " " & d.txtCurInv.Text
                Click(d, d.btnExitIcon, "btnExitIcon_Click_1")
            End Sub)
        Click(menu, menu.btnPartsTraffic, "btnPartsTraffic_Click")
        Assert.Equal("1 PURCHASE 10", shown)
    End Sub

    <Fact>
    Public Sub ServiceItems()
        Dim menu As New frmItemsMenu
        menu.Show() : Pump()
        OnTop(Of dlgServItems)(
            Sub(d)
                ' New mode, then the first item. Another saves it and starts a second, and Save
                ' stores the second.
                d.rdoNew.Checked = True
                d.txtPartName.Text = "Mow lawn"
                d.txtListPrice.Text = "45"
                Click(d, d.btnAnother, "btnAnother_Click")
                d.txtPartName.Text = "Trim hedge"
                d.txtListPrice.Text = "30"
                Click(d, d.btnSave, "btnSave_Click")
            End Sub)
        Click(menu, menu.btnServices, "btnServices_Click")
        ' Ordered by name, "Mow lawn" comes before "Trim hedge", which fixes the order of the six
        ' expected values.
        Dim r = Rows("select partno, unitmeas, listprice from itemlist where partname in ('Mow lawn', 'Trim hedge') order by partname")
        Assert.Equal({"SERVICE", "HOURS", "45", "SERVICE", "HOURS", "30"},
                     {r(0)(0), r(0)(1), r(0)(2).ToString(), r(1)(0), r(1)(1), r(1)(2).ToString()})
    End Sub

    ''' <summary>
    ''' Items menu "Service and Labor Items" or "Freight &amp; Delivery Items": edit the item found by
    ''' text, once the items found by the earlier texts were picked (New, then Edit, shows the grid again).
    ''' </summary>
    Private Shared Sub EditItem(Of T As Form)(button As String, find As String, change As Action(Of T), ParamArray earlier() As String)
        Dim menu As New frmItemsMenu
        menu.Show() : Pump()
        OnTop(Of T)(
            Sub(d)
                ' Each earlier text is searched and picked first, then find last. The final pick
                ' is the item change edits.
                For Each search In earlier.Concat({find})
                    ' Going to New and then back to Edit makes the items grid show again between
                    ' picks.
                    CType(GetPrivate(d, "rdoNew"), RadioButton).Checked = True
                    CType(GetPrivate(d, "rdoEdit"), RadioButton).Checked = True
                    ' T is only known as Form, so its controls are reached by name through
                    ' GetPrivate.
                    Dim box = CType(GetPrivate(d, "txtSrchBox"), TextBox)
                    box.Text = search
                    CallPrivate(d, "txtSrchBox_KeyUp", box, New KeyEventArgs(Keys.Enter))
                    ' Row 0 of the search result is picked, so each text must find its item first.
                    CallPrivate(d, "dgItems_UserSelect", 0)
                Next
                change(d)
                Click(d, CType(GetPrivate(d, "btnSave"), Button), "btnSave_Click")
            End Sub)
        CallPrivate(menu, button, menu, EventArgs.Empty)
    End Sub

    <Fact>
    Public Sub EditServiceItem()
        EditItem(Of dlgServItems)("btnServices_Click", "labor", Sub(d) d.txtListPrice.Text = "120")
        ' No row is inserted here, so an item named SHOP LABOR must already be present in the
        ' run's data, found by searching "labor".
        Assert.Equal("120", Rows("select listprice from itemlist where partname = 'SHOP LABOR'")(0)(0).ToString())
    End Sub

    ''' <summary>Of two items picked in turn, the second is the one saved; the first stays as it was.</summary>
    <Fact>
    Public Sub EditServiceItemPickedSecond()
        ' A second SERVICE item, FIELD LABOR, is added so that two different items can be picked
        ' in turn.
        Exec("insert into itemlist (partno, partname, lastcost, listprice, unitmeas, taxable) values ('SERVICE', 'FIELD LABOR', 0, 90, 'HOURS', 0)")
        EditItem(Of dlgServItems)("btnServices_Click", "field", Sub(d) d.txtPartName.Text = "FIELD WORK", "shop")
        ' In syspartid order, the first-picked SHOP LABOR is unchanged, and only the second pick
        ' was renamed to FIELD WORK.
        Assert.Equal({"SHOP LABOR", "FIELD WORK"}, Rows("select partname from itemlist where partno = 'SERVICE' order by syspartid").Cast(Of DataRow)().Select(Function(r) CStr(r(0))))
    End Sub

    <Fact>
    Public Sub EditFreightItem()
        EditItem(Of dlgFreightItems)("btnFreight_Click", "deliv", Sub(d) d.txtPartName.Text = "LOCAL DELIVERY")
        Assert.Equal("FREIGHT", Rows("select partno from itemlist where partname = 'LOCAL DELIVERY'")(0)(0))
    End Sub

    <Fact>
    Public Sub FreightItems()
        Dim menu As New frmItemsMenu
        menu.Show() : Pump()
        OnTop(Of dlgFreightItems)(
            Sub(d)
                d.rdoNew.Checked = True
                d.txtPartName.Text = "Local delivery"
                d.chkTaxable.Checked = True
                Click(d, d.btnSave, "btnSave_Click")
            End Sub)
        Click(menu, menu.btnFreight, "btnFreight_Click")
        Dim r = Rows("select partno, unitmeas, taxable from itemlist where partname = 'Local delivery'")(0)
        ' Freight items get partno FREIGHT and unit UNITS without those being typed. The taxable
        ' check box is stored as a Boolean, which prints as "True".
        Assert.Equal({"FREIGHT", "UNITS", "True"}, {r(0), r(1), r(2).ToString()})
    End Sub

    <Fact>
    Public Sub ReceivePartsPostsInvoice()
        AddVendor("Acme Supply")
        AddPart("acme", "AB-100", "6.50", ".35")
        Dim f = Receive("acme", "AB-100", "6.50", "10", "65")
        Assert.False(f.Visible)
        Dim p = Rows("select onhand, lastcost, lastpurdate from itemlist where partno = 'AB-100'")(0)
        ' Receiving 10 at 6.50 sets onhand to 10, lastcost to 6.5 and the last purchase date to
        ' the invoice date.
        Assert.Equal({"10", "6.5", #3/15/2024#.ToString()}, {p(0).ToString(), p(1).ToString(), p(2).ToString()})
        Dim t = Rows("select transtype, countchange, transdate, syspartid from partstraffic")
        Assert.Equal({"PURCHASE", "10", #3/15/2024#.ToString()}, {t(0)(0), t(0)(1).ToString(), t(0)(2).ToString()})
        Dim pp = Rows("select actnum, actval from postpayables order by actnum")
        ' The two posting lines balance: account 201 gets −65 and account 500 gets +65, that is 10
        ' × 6.50.
        Assert.Equal({"201", "-65", "500", "65"}, {pp(0)(0), pp(0)(1).ToString(), pp(1)(0), pp(1)(1).ToString()})
        Dim j = Rows("select actval, transnum, duedate, paycode from purchasejour")(0)
        ' The journal row carries the invoice total and number. Its due date equals the invoice
        ' date, matching the COD terms AddVendor leaves, and its paycode is "N".
        Assert.Equal({"65", "INV-77", #3/15/2024#.ToString(), "N"}, {j(0).ToString(), j(1), j(2).ToString(), j(3)})
        Assert.Equal("65", Rows("select apbal from vendmast")(0)(0).ToString())
    End Sub

    ''' <summary>The adjustment box emptied (its 0 deleted) and not entered: the invoice still posts.</summary>
    <Fact>
    Public Sub ReceiptWithEmptyAdjustmentPosts()
        AddVendor("Acme Supply")
        AddPart("acme", "AB-100", "6.50", ".35")
        Receive("acme", "AB-100", "6.50", "10", "65", adj:="")
        Assert.Equal({"10", "65", "65"}, {Rows("select onhand from itemlist where partno = 'AB-100'")(0)(0).ToString(),
                     Rows("select actval from purchasejour")(0)(0).ToString(), Rows("select apbal from vendmast")(0)(0).ToString()})
    End Sub

    ''' <summary>EDIT LIST: a cost typed over on the last line and left with Enter is multiplied out and posted.</summary>
    <Fact>
    Public Sub ReceiptEditedCostOnLastLine()
        AddVendor("Acme Supply")
        AddPart("acme", "AB-100", "25", ".35")
        ' The part costs 25 and one is received, but the invoice total given is 28. The post only
        ' matches once the line's cost has been edited to 28.
        Receive("acme", "AB-100", "25", "1", "28",
                Sub(f)
                    Click(f, f.btnEdit, "btnEdit_Click")
                    ' Column 2 holds the unit cost. Column 3, checked next, holds the extended
                    ' cost.
                    f.dgTraffic.CurrentCell = f.dgTraffic(2, 0)
                    f.dgTraffic.BeginEdit(True)
                    f.dgTraffic.EditingControl.Text = "28"
                    CallPrivate(f.dgTraffic, "ProcessCmdKey", New Message(), Keys.Enter)
                    ' Enter on the last line must multiply out straight away: 28 × 1 = 28 in the
                    ' line and in the extended-cost label.
                    Assert.Equal({28D, 28D}, {CDec(f.dgTraffic(3, 0).Value), CDec(f.lblExtCost.Text)})
                End Sub)
        Dim t = Rows("select countchange, costea, extcost from partstraffic")(0)
        Assert.Equal({1D, 28D, 28D, 28D}, {CDec(t(0)), CDec(t(1)), CDec(t(2)), CDec(Rows("select actval from purchasejour")(0)(0))})
    End Sub

    <Fact>
    Public Sub ReceiptNewPartByF1()
        AddVendor("Acme Supply")
        Dim f As New frmPartReceipts
        f.Show() : Pump()
        PickVendor(Application.OpenForms.OfType(Of dlgFindVend)().Last(), "acme")
        ' F1 in the receipt's part finder opens the new-part dialog, which the next queued action
        ' fills.
        OnTop(Of dlgFindPart2)(Sub(d) CallPrivate(d, "MyFindPartsGrid1_UserPressedF1"))
        OnTop(Of dlgNewPart)(
            Sub(d)
                Enter(d, "txtPartNum_UsrEntry", d.txtPartName, "Door closer")
                Enter(d, "txtPartNum_UsrEntry", d.txtUnitMeas, "EACH")
                Enter(d, "txtPartNum_UsrEntry", d.txtLastCost, "12")
                Click(d, d.btnSave, "btnSave_Click")
                Click(d, d.btnExit, "btnExit_Click")
            End Sub)
        ' After the part is saved, Escape leaves the finder, and the part number is then typed on
        ' the receipt screen itself.
        OnTop(Of dlgFindPart2)(Sub(d) CallPrivate(d, "MyFindPartsGrid1_UserEscape"))
        Enter(f, "txtPartNum_UsrEntry", f.txtPartNum, "CD-300")
        Dim r = Rows("select vendnum, partname, lastcost from itemlist where partno = 'CD-300'")
        Assert.Equal({"ACM001", "Door closer", "12"}, {r(0)(0), r(0)(1), r(0)(2).ToString()})
        f.Close()
    End Sub

    ''' <summary>Add New Part from the part finder, which passes the part number, starts on the description; from the items menu, on the part number.</summary>
    <Fact>
    Public Sub NewPartStartBoxFollowsCaller()
        ' Constructed but never shown, so ActiveControl is whatever the constructor chose. The ?.
        ' keeps a Nothing as a failed comparison instead of an exception.
        Dim d As New dlgNewPart("FindPart", "", "", "CD-300")
        Dim m As New dlgNewPart("frmItemsMenu", "", "", "")
        Assert.Equal({"txtPartName", "txtPartNum"}, {d.ActiveControl?.Name, m.ActiveControl?.Name})
    End Sub

    <Fact>
    Public Sub ReturnPartsPostsCredit()
        AddVendor("Acme Supply")
        AddPart("acme", "AB-100", "6.50", ".35")
        Receive("acme", "AB-100", "6.50", "10", "65")
        ' Returning 2 at 6.50 gives a credit of 13. Onhand goes 10 − 2 = 8, the journal gets −13,
        ' and the vendor balance goes 65 − 13 = 52.
        ReturnItems("CM-3", "AB-100", "6.50", "2", "13")
        Assert.Equal("8", Rows("select onhand from itemlist where partno = 'AB-100'")(0)(0).ToString())
        Dim t = Rows("select countchange, transdate from partstraffic where transtype = 'RETURN'")(0)
        Assert.Equal({"-2", #3/20/2024#.ToString()}, {t(0).ToString(), t(1).ToString()})
        Assert.Equal("-13", Rows("select actval from purchasejour where transnum = 'CM-3'")(0)(0).ToString())
        Assert.Equal("52", Rows("select apbal from vendmast")(0)(0).ToString())
    End Sub

    ''' <summary>The adjustment box emptied (its 0 deleted) and not entered: the credit still posts.</summary>
    <Fact>
    Public Sub ReturnWithEmptyAdjustmentPosts()
        AddVendor("Acme Supply")
        AddPart("acme", "AB-100", "6.50", ".35")
        Receive("acme", "AB-100", "6.50", "10", "65")
        ReturnItems("CM-3", "AB-100", "6.50", "2", "13", "")
        Assert.Equal({"8", "-13", "52"}, {Rows("select onhand from itemlist where partno = 'AB-100'")(0)(0).ToString(),
                     Rows("select actval from purchasejour where transnum = 'CM-3'")(0)(0).ToString(), Rows("select apbal from vendmast")(0)(0).ToString()})
    End Sub

    ''' <summary>A part picked in the receipt's finder is logged under its own syspartid.</summary>
    <Fact>
    Public Sub ReceivePartPickedFromFinder()
        AddVendor("Acme Supply")
        AddPart("acme", "CD-200", "4", ".50")
        ' Queued before Receive, whose partial number "CD" brings up the finder. The action picks
        ' CD-200 there.
        OnTop(Of dlgFindPart2)(Sub(d) CallPrivate(d, "MyFindPartsGrid1_UserSelect", "CD-200"))
        Receive("acme", "CD", "4", "5", "20")
        ' The traffic row must carry CD-200's own syspartid, not one looked up from the partial
        ' text "CD".
        Assert.Equal(Rows("select syspartid from itemlist where partno = 'CD-200'")(0)(0).ToString(),
                     Rows("select syspartid from partstraffic")(0)(0).ToString())
    End Sub

    ''' <summary>A part picked in the return's finder is the one whose count goes down.</summary>
    <Fact>
    Public Sub ReturnPartPickedFromFinder()
        AddVendor("Acme Supply")
        AddPart("acme", "CD-200", "4", ".50")
        Receive("acme", "CD-200", "4", "5", "20")
        ' Same finder pick for the return. Onhand then goes 5 − 1 = 4 for CD-200.
        OnTop(Of dlgFindPart2)(Sub(d) CallPrivate(d, "MyFindPartsGrid1_UserSelect", "CD-200"))
        ReturnItems("CM-4", "CD", "4", "1", "4")
        Assert.Equal("4", Rows("select onhand from itemlist where partno = 'CD-200'")(0)(0).ToString())
    End Sub

    ''' <summary>Bindings screen (sales menu Button1): each up or down button steps from the row the grid is on, also after loading and past the end; SET POSITION with its box empty or not a number leaves the row.</summary>
    <Fact>
    Public Sub BindingsButtonsStepFromCurrentRow()
        For Each n In {"A", "B", "C", "D", "E"}
            ' Five customers, A01 to E01, give positions 0 to 4 in the customer binding.
            Exec("insert into custmast (custnum, billname) values (?, ?)", n & "01", n)
        Next
        Exec("insert into vendmast (vendnum, vendname) values ('ACM001', 'Acme'), ('BES001', 'Best')")
        Dim f As New frmBindings
        f.Show() : Pump()
        Click(f, f.btnloadcust, "btnloadcust_Click")
        Click(f, f.dg1dwn, "dg1dwn_Click")
        Click(f, f.btnloadvend, "btnloadvend_Click")
        Click(f, f.dg2dwn, "dg2dwn_Click")
        ' Two vendors give positions 0 and 1. Down, down (the second past the end stays at 1) and
        ' then up ends on 0.
        Click(f, f.dg2dwn, "dg2dwn_Click")
        Click(f, f.dg2up, "dg2up_Click")
        ' "x" is not a number, so Set 2 must leave the vendor row at 0. Set 1 runs with its own
        ' box untouched.
        f.dg2setindex.Text = "x"
        Click(f, f.btnSet1, "btnSet1_Click")
        Click(f, f.btnSet2, "btnSet2_Click")
        ' The expected customer position 4 is the last of the five rows.
        Assert.Equal({4, 0}, {CType(GetPrivate(f, "CBCust"), BindingSource).Position, CType(GetPrivate(f, "CBVend"), BindingSource).Position})
        f.Close()
    End Sub

    ''' <summary>Bindings screen: each load button pressed twice still shows each row once.</summary>
    <Fact>
    Public Sub BindingsLoadTwiceShowsRowsOnce()
        Exec("insert into custmast (custnum, billname) values ('A01', 'A'), ('B01', 'B')")
        Exec("insert into vendmast (vendnum, vendname) values ('ACM001', 'Acme')")
        Dim f As New frmBindings
        f.Show() : Pump()
        For i = 1 To 2
            Click(f, f.btnloadcust, "btnloadcust_Click")
            Click(f, f.btnloadvend, "btnloadvend_Click")
        Next
        ' Loading twice must not append a second copy: 2 customers and 1 vendor, not 4 and 2.
        Assert.Equal({2, 1}, {CType(GetPrivate(f, "CBCust"), BindingSource).Count, CType(GetPrivate(f, "CBVend"), BindingSource).Count})
        f.Close()
    End Sub

    <Fact>
    Public Sub CleanOutEmptiesSalesTables()
        AddCustomer()
        ' The rows go in through the program's own connection and commands, and the connection is
        ' disposed before the screen runs.
        Using cn = Module1.GetConnection()
            cn.Open()
            For Each sql In {"insert into salesord (transnum, custnum) values ('S1', 'SMI001')", "insert into salesjour (transnum, custnum) values ('S0', 'SMI001')",
                             "insert into cohjour (jornum, amtrecv) values ('J1', 5)", "insert into postsales (jornum, actval) values ('J1', 5)",
                             "insert into postdeposit (jornum, actval) values ('J1', 5)", "insert into postroa (jornum, actval) values ('J1', 5)",
                             "update custmast set arbal = 40"}
                Module1.GetCommand(sql, cn).ExecuteNonQuery()
            Next
        End Using
        ' The sales main form is never shown; its Clean Out handler is called directly.
        Dim main As New frmSalesMain
        Click(main, main.Button2, "Button2_Click_1")
        For Each t In {"salesord", "salesjour", "cohjour", "postsales", "postdeposit", "postroa"}
            Assert.Equal(0, Rows("select * from " & t).Count)
        Next
        ' Clean Out also zeroes the customer's receivable balance, which was set to 40 above,
        ' while the customer row itself stays.
        Assert.Equal("0", Rows("select arbal from custmast")(0)(0).ToString())
    End Sub
End Class
