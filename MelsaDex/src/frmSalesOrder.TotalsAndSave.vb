Partial Public Class frmSalesOrder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Totals the order in three groups by part number: parts are every line except SERVICE and
    ''' FREIGHT, labor is SERVICE lines and freight is FREIGHT lines. Each result goes into row 0 of
    ''' salesord and into its text box. Discount, tax, margin, total and balance are then built from
    ''' those boxes.
    ''' </summary>
    Private Sub ReCalc()
        ' IgnoreRecalc lets a caller stop recalculation while it changes rows in bulk.
        If IgnoreRecalc Then Exit Sub
        Dim bal As Decimal
        Dim dpp As Integer
        Dim discamt, CPM As Decimal
        Dim criteria As String = "PARTNO <> 'SERVICE' and PARTNO <> 'FREIGHT'"
        Dim expRice, total, totalinv As Decimal
        Dim mf As Decimal
        ' DataTable.Compute returns DBNull when no row matches the filter, so each Else branch
        ' writes zero instead.
        Dim obj As Object = DS.Tables("SO_ITEMS").Compute("Sum(extPrice)", criteria)

        If Not IsDBNull(obj) Then
            DS.Tables("salesord").Rows(0).Item("parts") = CDec(obj)
            ' total keeps the parts sum for the tax and margin steps below. With no part lines it
            ' stays 0.
            total = CDec(obj)
            Me.txtParts.Text = FormatCurrency(obj)
        Else
            DS.Tables("salesord").Rows(0).Item("parts") = 0
            Me.txtParts.Text = FormatCurrency(0)
        End If

        criteria = "PARTNO = 'SERVICE'"
        obj = DS.Tables("SO_ITEMS").Compute("Sum(extPrice)", criteria)

        If Not IsDBNull(obj) Then
            DS.Tables("salesord").Rows(0).Item("Labor") = CDec(obj)
            Me.txtLabor.Text = FormatCurrency(obj)
        Else
            DS.Tables("salesord").Rows(0).Item("Labor") = 0
            Me.txtLabor.Text = FormatCurrency(0)
        End If

        criteria = "partno = 'FREIGHT'"
        obj = DS.Tables("SO_ITEMS").Compute("Sum(extPrice)", criteria)

        If Not IsDBNull(obj) Then
            DS.Tables("salesord").Rows(0).Item("Freight") = CDec(obj)
            Me.txtFreight.Text = FormatCurrency(obj)
        Else
            DS.Tables("salesord").Rows(0).Item("Freight") = 0
            Me.txtFreight.Text = FormatCurrency(0)
        End If

        ' The discount percent comes from the stored header row, and CInt rounds it to a whole
        ' number before it goes into the spinner. Example: 10 percent on parts of 200.00 gives a
        ' discount of 20.00.
        dpp = CInt(DS.Tables("salesord").Rows(0)("DiscountPerc")) 'sets discount percent to stored value
        Me.NumericUpDown1.Value = dpp
        ' The parts amount is read back from the currency-formatted text box rather than from
        ' total, so txtParts must already hold the value written above.
        discamt = (Me.NumericUpDown1.Value / 100) * CDbl(Me.txtParts.Text)  'sets discount value
        DS.Tables("salesord").Rows(0).Item("DiscountPerc") = Me.NumericUpDown1.Value
        DS.Tables("salesord").Rows(0).Item("discount") = discamt
        Me.txtDiscount.Text = FormatCurrency(discamt)
        'get total parts sold less discount
        criteria = "PARTNO <> 'SERVICE' and PARTNO <> 'FREIGHT'"
        obj = DS.Tables("SO_ITEMS").Compute("Sum(extPrice)", criteria)

        If Not IsDBNull(obj) Then
            total = CDec(obj)
            expRice = total - discamt
            ' Tax is charged on parts less discount only; labor and freight are not taxed here.
            ' Example: (200.00 - 20.00) * 0.06 = 10.80. The product is computed in Single because
            ' TaxRate is a Single.
            mf = CSng(expRice) * TaxRate
            DS.Tables("salesord").Rows(0).Item("salestax") = mf
            Me.txtSalesTax.Text = FormatCurrency(mf)
        Else
            DS.Tables("salesord").Rows(0).Item("salestax") = 0
            Me.txtSalesTax.Text = FormatCurrency(0)
        End If

        'the next portion needs a great deal of explanation to make sense of it.
        'FIRST, it gets the total parts cost (not all parts cost,
        'second, it gets the composite profit margin from
        'this information by calculating (SALES LESS DISCOUNT - PARTS COST) / (SALES LESS DISCOUNT
        'OR WHAT PARTS ARE ACTUALLY SOLD TO CUSTOMER AT LIST * 100 as the composite % (GET THIS RIGHT).

        criteria = "PARTNO <> 'SERVICE' and PARTNO <> 'FREIGHT'"
        ' Composite margin compares net parts sales with the summed partscost of the same lines.
        obj = DS.Tables("SO_ITEMS").Compute("Sum(partscost)", criteria)
        If Not IsDBNull(obj) Then
            Dim PC1 As Decimal = CDec(obj)
            If Not IsDBNull(obj) Then
                PC1 = CDec(obj)
                Dim x As Decimal = ((total - discamt) * 100)
                ' x is zero exactly when parts less discount is zero, so this branch avoids
                ' dividing by zero.
                If x = 0 Then
                    Me.txtCompositePM.Text = 0
                Else
                    ' Example: sales 200.00, discount 20.00, cost 120.00 gives (180 - 120) / 180 *
                    ' 100 = 33.33, which rounds to 33. Math.Round on a Decimal rounds halves to
                    ' the even number.
                    CPM = Math.Round((((total - discamt) - PC1) / CDec(total - discamt)) * 100)
                    Me.txtCompositePM.Text = Int(CPM)
                End If
            Else : Me.txtCompositePM.Text = 0
            End If
        End If

        ' Total invoice is parts - discount + freight + labor + tax, all parsed from the text
        ' boxes. Example: 200.00 - 20.00 + 15.00 + 50.00 + 10.80 = 255.80. FormatCurrency returns
        ' a string, which is converted back to Decimal when it is assigned.
        totalinv = FormatCurrency(CDec(Me.txtParts.Text) - CDec(Me.txtDiscount.Text) + CDec(Me.txtFreight.Text) + CDec(Me.txtLabor.Text) + CDec(Me.txtSalesTax.Text))
        DS.Tables("salesord").Rows(0).Item("totalinv") = totalinv
        Me.txtTotal.Text = FormatCurrency(totalinv)
        ' Balance due is the total plus the amount in txtDeposit. CDec fails on an empty box, so
        ' txtDeposit must hold a number before ReCalc runs, for example after ClearAll empties it.
        bal = FormatCurrency(CDec(Me.txtTotal.Text) + CDec(Me.txtDeposit.Text))
        DS.Tables("salesord").Rows(0).Item("baldue") = bal
        Me.txtBalDue.Text = FormatCurrency(bal)
    End Sub

    ''' <summary>
    ''' Returns True without further checks while the SelOpnWo dialog exists and is visible.
    ''' Otherwise it requires a parseable original date and a non-empty terms choice.
    ''' </summary>
    Private Function CheckRequiredBoxes() As Boolean
        'checks to ensure users have entered required information.
        'NOTE: the check for styled text boxes may be tricky, maybe not, as the
        'style does not check on anything but validation of form
        If Not Me.SelOpnWo Is Nothing Then
            If Me.SelOpnWo.Visible Then Return True
        End If

        ' Or does not short-circuit, but both tests are safe to evaluate on empty text.
        If Not IsDate(Me.txtOrigDate.Text) Or Len(Me.cmbSOTerms.Text) = 0 Then
            MsgBox("Asterick fields in refernece panel are required.")
            Return False
        End If
        Return True
    End Function
    'Just a decorative colorization object for the major areas
    Public Sub ResetColorOnMainButtons()
        ' Works on the default instance of frmSalesMain and sets all four section buttons to the
        ' same neutral color.
        With frmSalesMain
            .btnNewSo.BackColor = SystemColors.GradientInactiveCaption
            .btnEstimates.BackColor = SystemColors.GradientInactiveCaption
            .btnInvoices.BackColor = SystemColors.GradientInactiveCaption
            .btnSalesOrders.BackColor = SystemColors.GradientInactiveCaption
        End With
    End Sub

    Private Sub lblMinimize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.WindowState = FormWindowState.Minimized
    End Sub
    
    ''' <summary>
    ''' Removes every table from DS first, then clears the bindings, so no control is left bound to
    ''' a table that no longer exists.
    ''' </summary>
    Private Sub ClearAll()
        Dim ctrl As Control

        Me.DS.Tables.Clear()
       
        ' Only direct children of the panel whose type is TextBox, or derives from it, are unbound
        ' and emptied. Combo boxes are handled separately below.
        For Each ctrl In Me.pnlCustomer.Controls
            If TypeOf ctrl Is TextBox Then
                ctrl.DataBindings.Clear()
                ctrl.Text = ""
            End If
        Next

        For Each ctrl In Me.pnlReference.Controls
            If TypeOf ctrl Is TextBox Then
                ctrl.DataBindings.Clear()
                ctrl.Text = ""
            End If
        Next
        Me.cmbWritBy.Text = ""
        Me.cmbWritBy.DataBindings.Clear()
        Me.cmbWritBy.Items.Clear()
        Me.cmbSOTerms.DataBindings.Clear()
        Me.cmbSOTerms.Items.Clear()
        ' The grid's DataSource is detached before its rows are cleared. Rows.Clear on a bound
        ' grid would fail.
        Me.DgItems.DataBindings.Clear()
        Me.DgItems.DataSource = Nothing
        Me.DgItems.Rows.Clear()
        Me.DgItems.Rows.Clear()

        ' These summary boxes are left empty, so ReCalc cannot parse them until they are filled
        ' again.
        txtParts.Text = ""
        txtDiscount.Text = ""
        Me.txtFreight.Text = ""
        txtSalesTax.Text = ""
        txtTotal.Text = ""
        txtDeposit.Text = ""
        txtBalDue.Text = ""
    End Sub
    Private Sub btnAddCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddCustomer.Click
        ' The string passed tells frmCustMast which screen opened it. The dialog is centered
        ' horizontally over this form and aligned to its top edge.
        Me.CustMast = New frmCustMast("SalesOrder")
        Me.CustMast.Top = Me.Top
        Me.CustMast.Left = Me.Left + ((Me.Width - (Me.CustMast.Width)) / 2)
        Me.CustMast.ShowDialog()
        ' Runs only after the modal dialog closes. It passes the shared UnivRetVal to the customer
        ' lookup, with True as the second argument.
        FindCust_UserAction(UnivRetVal, True)
    End Sub

    Private Sub SaveAll()
        ' IgnorecellEnter stays set for the whole save and is cleared again at the end.
        IgnorecellEnter = True
        ' Edits the bound boxes and the grid still hold open are ended, so the adapters see them.
        For Each tbl As String In New String() {"salesord", "so_items"}
            For Each R As DataRow In DS.Tables(tbl).Rows
                R.EndEdit()
            Next
        Next

        Using cn As OleDb.OleDbConnection = GetConnection()
            cn.Open()
            Using cmd As OleDb.OleDbCommand = GetCommand(SQWKOR, cn)
                Using da As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(cmd)
                    Dim Cmd1 As OleDb.OleDbCommand
                    Dim cb As OleDb.OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(da)

                    ' The command builder generates insert, update and delete commands from the
                    ' SQWKOR select. The header is written before its items, on a separate
                    ' connection.
                    da.Update(DS.Tables("salesord"))
                    '   REFRESH WORKORDER TRANSACTION FOR CONFIRMATION THAT BALANCE, LAST SALE DATE,
                    'AND LAST PMT DATE IS CORRECT

                    Cmd1 = New OleDb.OleDbCommand("SELECT totalinv FROM salesord WHERE TransNum = ?", cn)
                    Cmd1.Parameters.AddWithValue("totalinv", DS.Tables("salesord").Rows(0).Item("TransNum"))
                End Using
            End Using
        End Using

        'with wkor save operations complete, update items
        Using cn As OleDb.OleDbConnection = GetConnection()
            cn.Open()
            ' The item rows are saved through an adapter built from SQITEMS, with commands again
            ' generated by a command builder.
            Using da As OleDb.OleDbDataAdapter = GetDataAdapter(SQITEMS, cn)
                Dim cb As OleDb.OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(da)
                Try
                    ' A failure here ends the save: the delete step below is skipped and SAVED is
                    ' False, so the order does not count as saved.
                    da.Update(DS.Tables("SO_ITEMS"))
                Catch ex As Exception
                    MsgBox("Failed to update: " & ex.Message)
                    SAVED = False
                    Exit Sub
                End Try
            End Using
            'delete inserted rows that were removed by the user
            SQ = "delete from so_items where partno = 'delete'"
            Using cmdd As OleDb.OleDbCommand = GetCommand(SQ, cn)
                cmdd.CommandText = (SQ)
                cmdd.ExecuteNonQuery()
            End Using
        End Using

        SAVED = True
        IgnorecellEnter = False
    End Sub

    ''' <summary>
    ''' Runs when the user presses Enter in a grid cell. When the cell left is column 6, the price
    ''' that ends a line, columns 1 and 4 become read-only. If the user is on the last grid row,
    ''' dgItems_UserAddDRow is called before the totals are recalculated.
    ''' </summary>
    Private Sub DgItems_UserEnter(ByVal row As Integer, ByVal cell As Integer) Handles DgItems.UserEnter

        If cell = 6 Then
            DgItems.Columns.Item(1).ReadOnly = True
            DgItems.Columns.Item(4).ReadOnly = True
            If row = DgItems.RowCount - 1 Then
                dgItems_UserAddDRow(row)
            End If
            ReCalc()
        End If
    End Sub

    Private Sub DgItems_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DgItems.GotFocus
        IgnoreMe = False

        ' Buttons on TabPage1 turn light gray while the grid has focus. btnDeposit_Click later
        ' tests that color as a state flag.
        For Each ctrl As Control In Me.TabPage1.Controls

            If TypeOf ctrl Is Button Then
                ctrl.BackColor = Color.LightGray
            End If

        Next
        ' Disabling the control panel and showing the item border marks that the user is editing
        ' line items. SAVED is cleared because the lines may now change.
        Me.CtrlPanel.Enabled = False
        Me.ItemBorder.Visible = True
        SAVED = False
    End Sub
    Private Sub dgItems_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs)
        IgnoreMe = True
    End Sub

    Private Sub DgItems_UserUp(ByVal er As String) Handles DgItems.UserUp
        ' er is converted to an Integer here, so text that is not numeric raises an error.
        ' IgnoreMe always ends this handler as False.
        Dim x As Integer = er
        IgnoreMe = True
        IgnoreMe = False
    End Sub

    'The user presses f1 when focsed in the part name portion of the grid.  This event
    'code is activated. It calls on the dlgNewPart which is the form device used here
    'to lookup and select a part to be added to the grid.

    Private Sub FindPart_usrPressedF1onBoxes() Handles FindPart.usrPressedF1onBoxes
        ' Assigning the dialog to the WithEvents field NewPart wires its events to this form.
        ' SrchStr carries whatever the user has typed so far.
        NewPart = New dlgNewPart("frmSalesOrder", "boxo", "donkey", SrchStr)

    End Sub
    '   SrchStr = search string e.g. whatever the user has typed in the box.
    '   
    Private Sub GetLabor_usrSelLabor(ByVal er As String) Handles getlabor.usrSelLabor
        'receives the description of the labor from the dlagLaborDescription form
        'leaves the form as the description of the part which will be used for matching to lookuptable
        'er is the reponse from the getlabor event
        Try
            ' Only column 1 holds the part number or name, so a selection arriving while another
            ' column is current is ignored.
            If Me.DgItems.CurrentCell.ColumnIndex <> 1 Then Exit Sub 'code below not valid if not in part number
            getlabor.Close()
            Me.RemoveOwnedForm(getlabor)
            Me.DgItems.CurrentRow.Cells(1).Value = er  'plugs the partnumber or part name from partslookuptable into grid edit box
            ' A SEARCH line gets the picked part number, the others a description; TypePart is
            ' cleared once the lookup is chosen.
            If TypePart = "SEARCH" Then
                SQ = "Select * from ITEMLIST where PARTNO = ?"
            Else
                SQ = "Select * from ITEMLIST where partname = ?"
            End If
            TypePart = Nothing

            Using cn As OleDb.OleDbConnection = GetConnection()  'gets the contect information from the datagrid row corresponing to
                'the selected part from the lookup datatable

                cn.Open()
                Using da As OleDb.OleDbDataAdapter = GetDataAdapter(SQ, cn)
                    ' An OLE DB parameter is bound by position, not by name. A Nothing description
                    ' is sent as an empty string.
                    da.SelectCommand.Parameters.AddWithValue("?", If(er, ""))
                    ' Fill creates a temporary ITEMLIST table in DS. It is removed again after the
                    ' copy below.
                    da.Fill(Me.DS, "ITEMLIST")
                End Using

            End Using

            Me.DgItems.RefreshEdit()
            ' The so_items row is the one the current grid row shows, as a deleted row stays in
            ' Rows until the save and the grid row index is then no index into Rows.
            so_itemCurrRow = Me.DgItems.CurrentRow.Index
            Dim ItemRow As DataRow = CType(Me.DgItems.CurrentRow.DataBoundItem, DataRowView).Row
            If Me.DS.Tables("ITEMLIST").Rows.Count > 0 Then
                Me.lblRightCorner.Text = "EXACT MATCH, PROCEED WITH VALUES"
                Me.SOGRIDINSTRUCTIONS.Text = "EXACT MATCH, PROCEED WITH VALUES"
                ' Only the first matching item is copied. lastcost becomes the line cost and
                ' listprice becomes the line price.
                ItemRow.SetField("SysPartId", Me.DS.Tables("ITEMLIST").Rows(0).Item("syspartid"))
                ItemRow.SetField("PartNO", Me.DS.Tables("ITEMLIST").Rows(0).Item("PartNo"))
                ItemRow.SetField("PartName", Me.DS.Tables("ITEMLIST").Rows(0).Item("PartName"))
                ItemRow.SetField("unitmeas", Me.DS.Tables("ITEMLIST").Rows(0).Item("unitmeas"))
                ItemRow.SetField("cost", Me.DS.Tables("ITEMLIST").Rows(0).Item("lastcost"))
                ItemRow.SetField("price", Me.DS.Tables("ITEMLIST").Rows(0).Item("listprice"))
                ItemRow.SetField("taxable", Me.DS.Tables("ITEMLIST").Rows(0).Item("taxable"))
                ' The edit box takes the copied part name, so ending the edit does not write the
                ' part number a SEARCH line was picked by over it.
                Me.DgItems.RefreshEdit()
                Me.DgItems.EndEdit()  'enders the edit trait from the datagrid

            End If
            'Below is the 'clear of the datagrid display
            Me.DgItems.Refresh()
            ' Dropping ITEMLIST means the next lookup fills a fresh table. Otherwise rows from
            ' earlier lookups would remain in it and Rows(0) could be an old match.
            Me.DS.Tables.Remove("ITEMLIST")

            Me.DgItems.Focus()
            Me.DgItems.EditMode = DataGridViewEditMode.EditOnEnter
            getlabor.Close()
            RemoveOwnedForm(getlabor)
            Me.DgItems.BeginEdit(True)


            ' Cell-enter handling is resumed once the looked-up values are in place and editing
            ' has restarted.
            IgnorecellEnter = False
        Catch ex As Exception
            ' Any failure, including having no current cell, ends up in this one generic message.
            MsgBox("FAILED USR SEL LABOR")
        End Try

    End Sub

    Private Sub btnDeposit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeposit.Click
        Dim adDet As String
        ' Light gray means the item grid currently has focus (see DgItems_GotFocus).
        If Me.btnDeposit.BackColor = Color.LightGray Then
            If Me.SelOpnWo IsNot Nothing Then Me.SelOpnWo.Focus()
        End If

        Terms = cmbSOTerms.Text

        ' There must be a current cell here. Otherwise this line raises an error before the terms
        ' are checked.
        Me.DgItems.CurrentCell.Selected = False
        ' Only COD terms may take a deposit. Any other terms sends the user back to the control
        ' panel.
        If Terms = "COD" Then
            adDet = "This button serves the purpose of allowing a COD customer to make a depost against a sales order."
            adDet &= " If you wish to continue, the payment dialog box will appear.  On it, you must enter the method "
            adDet &= "and the amount of any NEW the deposit.  Do you wish to continue?"
            If MsgBox(adDet, MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                If Me.SelOpnWo IsNot Nothing Then Me.SelOpnWo.Focus()
                Exit Sub 'make changes to current workorder
            End If

        Else
            MsgBox("Cannot put deposit on open account invoice. Post as ROA.")
            Me.CtrlPanel.Enabled = True
            Me.CtrlPanel.Focus()
            Me.CtrlPanelBorder.Visible = True
            Me.ItemBorder.Visible = False
            Exit Sub 'make changes to current workorder

        End If
        ' The journal number is obtained before the payment dialog opens and is passed into it.
        jornum = NextNum("JOURNAL", True)

        ' The amount is 0 and the flags are True, False for a deposit. The refund call in
        ' btnSaveAsCM_Click passes the order total with False, True.
        Me.payment = New dlgPayment(jornum, Me.Transnum, Me.CustNum, Me.billname, 0, True, False)
        Me.payment.Width = 445
        payment.Height = 231
        payment.TopMost = True
        payment.ShowDialog()
        Me.CtrlPanelBorder.Visible = False
    End Sub

    ''' <summary>
    ''' Turns the order into a credit memo. If the user declines a refund, the total is passed to
    ''' Payment_CreditPosted as a credit (negative, as the payment dialog passes it). If the user
    ''' accepts, the refund warning is shown and then the payment dialog opens.
    ''' </summary>
    Private Sub btnSaveAsCM_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveAsCM.Click
        Dim ws As String
        Me.IgnoreLostFocus = True
        ' A journal number is taken on both paths, including when the refund warning is cancelled.
        jornum = NextNum("JOURNAL", True)
        IsCreditMemo = True
        ws = ("Would you like to issue a refund at this time? (Usually only with COD accounts)")
        If MsgBox(ws, MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Payment_CreditPosted(-CDec(Me.txtTotal.Text))
            Exit Sub
        Else 'refund given
            IsRefund = True
            ws = "Neither the document which is being credited nor any other related entries should contain negative values. "
            ws &= "If you must issue the refund by CHECK, you will need to have the accounting office do so. "
            ws &= "Advise them that they will need to set up this customer as a vendor, post the debit to accounts payable, "
            ws &= "the credit to allowances, and then issue the check.  Smart-Books will take care of all other postings." + vbCrLf
            ws &= "Press Enter to contine."
            ' Cancel leaves IsCreditMemo and IsRefund set to True and the journal number already
            ' taken.
            If MsgBox(ws, MsgBoxStyle.OkCancel) = MsgBoxResult.Cancel Then Exit Sub
            billname = Me.txtCustName.Text
            ' The order total is passed to the dialog as the refund amount, converted from its
            ' currency text.
            payment = New dlgPayment(jornum, Transnum, CustNum, billname, Me.txtTotal.Text, False, True)
            payment.Width = 445
            payment.Height = 231
            payment.TopMost = True
            payment.ShowDialog()
            Me.CtrlPanelBorder.Visible = False 'hide the border for RHS
        End If   'refund gven
    End Sub
End Class
