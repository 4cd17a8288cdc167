Imports System.Data.OleDb
Imports System.Data
Imports MyGridLibrary.MyGridEdit
Imports System.Windows.Forms
Partial Public Class frmSalesOrder
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs only for edits to column 0 while the grid is enabled. A keyword unlocks column 1 for a
    ''' description search and locks column 4. Any other value is looked up as an exact part number:
    ''' on a hit the item's fields are copied into the so_items row, and on a miss the FindPart
    ''' dialog opens for a choice among similar numbers.
    ''' </summary>
    Private Sub DgItems_CellValueChanged(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DgItems.CellValueChanged
        If DgItems.Enabled = False Then Exit Sub
        If Not e.ColumnIndex = 0 Then Exit Sub
        ' Dropping any leftover ITEMLIST before the Fill below means the table holds only this
        ' lookup's rows, so Rows(0) cannot be a part from an earlier search.
        If DS.Tables.Contains("itemlist") Then DS.Tables.Remove("itemlist")
        If Not e.ColumnIndex = 0 Then Exit Sub
        TypePart = DgItems.CurrentCell.Value
        ' UCase makes the keyword test case-insensitive, so "service" and "Service" both take this
        ' branch.
        If UCase(TypePart) = "SERVICE" Then
            DgItems.Columns.Item(1).ReadOnly = False
            DgItems.Columns.Item(4).ReadOnly = True
            SOGRIDINSTRUCTIONS.Text = "ENTER SEQUENTIAL CHARACTERS YOU WOULD EXP TO FIND IN THE SERVICE DEFINATION. PRESS ENTER FOR ALL"
            Exit Sub
        End If
        If UCase(TypePart) = "FREIGHT" Then
            DgItems.Columns.Item(1).ReadOnly = False
            DgItems.Columns.Item(4).ReadOnly = True
            SOGRIDINSTRUCTIONS.Text = "ENTER SEQUENTIAL CHARACTERS YOU WOULD EXP TO FIND IN THE FREIGHT DEFINATION. PRESS ENTER FOR ALL"
            Exit Sub
        End If
        If UCase(TypePart) = "SEARCH" Then
            DgItems.Columns.Item(1).ReadOnly = False
            DgItems.Columns.Item(4).ReadOnly = True
            SOGRIDINSTRUCTIONS.Text = "ENTER SEQUENTIAL CHARACTERS YOU WOULD EXP TO FIND IN THE ITEM'S DEFINATION."
            Exit Sub
        End If
        ' Column 4 is unlocked here for an ordinary part number. After an exact match it is set
        ' again from COLORCODE.
        DgItems.Columns.Item(4).ReadOnly = False
        Using mycnn = GetConnection()
            mycnn.Open()
            SQ = "Select * from ITEMLIST where partno = ?"
            Using mycommand = GetDataAdapter(SQ, mycnn)
                ' If(TypePart, "") sends an empty string rather than Nothing when no text was
                ' captured, so the OleDb parameter always has a value.
                mycommand.SelectCommand.Parameters.AddWithValue("?", If(TypePart, ""))
                mycommand.Fill(DS, "ITEMLIST")
            End Using
        End Using
        If DS.Tables("ITEMLIST").Rows.Count > 0 Then
            lblRightCorner.Text = "EXACT MATCH, PROCEED WITH VALUES"
            SOGRIDINSTRUCTIONS.Text = "EXACT MATCH, PROCEED WITH VALUES"
            ' The so_items row is the one the grid row shows: a deleted row stays in Rows until the
            ' save, so the grid row index is no index into Rows. A DataRow marked Deleted cannot
            ' have its fields written, so the fill is abandoned with a warning on one.
            Dim ItemRow As DataRow = CType(DgItems.Rows(e.RowIndex).DataBoundItem, DataRowView).Row
            If ItemRow.RowState = DataRowState.Deleted Then
                SV = "This sales order has been contamanated. Suggest it be deleted."
                MsgBox(SV)
                Exit Sub
            End If
            ' The item's lastcost becomes the line's cost and its listprice becomes the line's
            ' price. The other fields are copied under the same names.
            ItemRow.SetField(Of Object)("SysPartId", DS.Tables("ITEMLIST").Rows(0).Item("syspartid"))
            ItemRow.SetField(Of Object)("VendNum", DS.Tables("ITEMLIST").Rows(0).Item("VendNum"))
            ItemRow.SetField(Of Object)("PartNO", DS.Tables("ITEMLIST").Rows(0).Item("PartNo"))
            ItemRow.SetField(Of Object)("PartName", DS.Tables("ITEMLIST").Rows(0).Item("PartName"))
            ItemRow.SetField(Of Object)("unitmeas", DS.Tables("ITEMLIST").Rows(0).Item("unitmeas"))
            ItemRow.SetField(Of Object)("cost", DS.Tables("ITEMLIST").Rows(0).Item("lastcost"))
            ItemRow.SetField(Of Object)("price", DS.Tables("ITEMLIST").Rows(0).Item("listprice"))
            ItemRow.SetField(Of Object)("taxable", DS.Tables("ITEMLIST").Rows(0).Item("taxable"))
            ItemRow.SetField(Of Object)("COLORCODE", DS.Tables("ITEMLIST").Rows(0).Item("COLORCODE"))
            DgItems.Refresh()
            ' A COLORCODE longer than 4 characters unlocks column 4. For example, "BLUE" (4
            ' characters) leaves the column read-only, while "GREEN" (5 characters) makes it
            ' editable.
            If Len(DgItems.Rows.Item(e.RowIndex).Cells("COLORCODE").Value.ToString) > 4 Then
                DgItems.Columns.Item(4).ReadOnly = False
            Else
                DgItems.Columns.Item(4).ReadOnly = True
            End If
            ' The lookup table is dropped straight away so the next CellValueChanged starts from
            ' an empty DataSet entry.
            DS.Tables.Remove("ITEMLIST")
            DgItems.ClearSelection()
            ' BeginEdit(True) puts the current cell back into edit mode with its text selected so
            ' typing can continue.
            DgItems.BeginEdit(True)
        Else
            SOGRIDINSTRUCTIONS.Text = "NO EXACT MATCH, SELECT FROM SIMILAR NUMBERS. PRESS ESC TO TRY ANOTHER"
            lblRightCorner.Text = ""
            ' The dialog is modal and owned by this form, and it is placed 12 and 50 pixels inside
            ' ItemBorder. The flow continues in FindPart_usrSelectedPart when a part is picked, or
            ' in FindPart_usrBuggedOut when the user cancels.
            FindPart = New dlgFindPart("frmSalesOrder", "bozo", "donkey", TypePart)
            FindPart.txtPartNum.Text = (TypePart)
            AddOwnedForm(FindPart)
            FindPart.Left = Me.Left + ItemBorder.Left + 12
            FindPart.Top = Me.Top + ItemBorder.Top + 50
            FindPart.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Leaving the quantity or the price prices the line: extprice is quan times price and
    ''' partscost quan times cost, which ReCalc totals.
    ''' </summary>
    Private Sub DgItems_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DgItems.CellLeave
        If Not (e.ColumnIndex = 2 Or e.ColumnIndex = 6) Then Exit Sub
        ' The line's row is the one the grid row shows, as a deleted row stays in Rows until the save.
        ' Mono leaves the cell of a deleted line before the grid drops it, its data row already
        ' deleted: the grid row then shows the next line's row, or none under the last line.
        Dim ItemView As DataRowView = TryCast(DgItems.Rows(e.RowIndex).DataBoundItem, DataRowView)
        If ItemView Is Nothing Then Exit Sub
        With ItemView.Row
            If Type.GetType("Mono.Runtime") IsNot Nothing AndAlso (.RowState And (DataRowState.Detached Or DataRowState.Deleted)) <> 0 Then Exit Sub
            If IsDBNull(.Item("quan")) Or IsDBNull(.Item("price")) Then Exit Sub
            .Item("extprice") = .Item("quan") * .Item("price")
            If Not IsDBNull(.Item("cost")) Then .Item("partscost") = .Item("quan") * .Item("cost")
        End With
    End Sub

    ''' <summary>
    ''' Builds a new so_items row with zero quantity, price, extended price and margin, tied to
    ''' Transnum. It then moves the cursor to column 0 of RowNum in edit mode. For example, with
    ''' LastTaskNum = 3 the row gets TaskNum 4 and LastTaskNum becomes 4.
    ''' </summary>
    Private Sub dgItems_UserAddDRow(ByVal RowNum As Integer) Handles DgItems.UserAddRow
        Dim newItemRow As DataRow = DS.Tables("so_items").NewRow
        newItemRow("quan") = 0
        newItemRow("transnum") = Transnum
        newItemRow("price") = 0
        newItemRow("extprice") = 0
        newItemRow("margin") = 0
        Tasknum = LastTaskNum + 1
        LastTaskNum = Tasknum
        newItemRow("TaskNum") = Tasknum
        DS.Tables("so_items").Rows.Add(newItemRow)
        DgItems.CurrentCell = DgItems(0, RowNum)
        DgItems.BeginEdit(True)
        ' so_itemCurrRow is set one past the added row here, and FindPart_usrSelectedPart
        ' recomputes it from the grid's current row before using it.
        so_itemCurrRow = RowNum + 1
        NewRow = True
    End Sub

    ''' <summary>
    ''' Deletes so_items row er after confirmation. A blank cell (DBNull) is refused, because blank
    ''' rows are tagged for removal when the grid is escaped.
    ''' </summary>
    Private Sub DgItems_UserDel(ByVal er As Integer) Handles DgItems.UserDel
        If IsDBNull(DgItems.CurrentCell.Value) Then
            MsgBox("Empty rows are deleted automatically when you escape the line item grid.")
            Exit Sub
        End If
        If MsgBox("Delete this row.  Are you sure", MsgBoxStyle.YesNo) = MsgBoxResult.No Then Exit Sub
        ' Delete only marks the row as Deleted. It stays in Rows, which is why the renumbering
        ' loop below has to skip it.
        CType(DgItems.Rows(er).DataBoundItem, DataRowView).Row.Delete()
        Tasknum = 0 '  next block will read current rows (non-deleted) and renumber them
        ' Example: with rows numbered 1, 2 and 3 and row 2 deleted, the remaining rows become 1
        ' and 2.
        For I = 0 To DS.Tables("SO_ITEMS").Rows.Count - 1
            If Not DS.Tables("SO_ITEMS").Rows(I).RowState = DataRowState.Deleted Then
                Tasknum += 1
                DS.Tables("SO_ITEMS").Rows(I).Item("tasknum") = Tasknum
            End If
        Next
        SV = "IMPORTANT! AFTER DELETING ONE OR MORE ITEMS, ESCAPE AND SAVE THE SO BEFORE ADDING ANY NEW ITEMS."
        SOGRIDINSTRUCTIONS.Text = SV
        ' BlinkCycles is zeroed before blinkTimer starts, so every delete begins a fresh blink
        ' count for the warning.
        BlinkCycles = 0
        blinkTimer.Start()
    End Sub

    ''' <summary>
    ''' Leaving the grid with Esc disables it, swaps the border highlight to the control panel, tags
    ''' blank rows, and enables the save and exit buttons according to StartUpMode.
    ''' </summary>
    Private Sub DgItems_UserEscape(ByVal sender) Handles DgItems.UserEscape
        CtrlPanel.Enabled = True
        IgnorecellEnter = True
        lblRightCorner.Text = "          CONTROL PANEL IS NOW ACTIVE"
        ' Without a SO_ITEMS table there is nothing to save, so the order is deleted through
        ' btnDeleteSO_Click and the rest of the method is skipped.
        If Not DS.Tables.Contains("SO_ITEMS") Then
            MsgBox(" THIS ORDER HAS NO LINE ITEMS AND IS BEING DELETED")
            btnDeleteSO_Click(Me, e)
            Exit Sub
        End If
        DgItems.CurrentCell.Selected = False
        ' Set before the grid is disabled so the validation triggered by leaving the cell skips
        ' the quantity warning.
        IgnoreValidate = True
        SOGRIDINSTRUCTIONS.Text = ""
        DgItems.Enabled = False : Me.ItemBorder.Visible = False : Me.CtrlPanelBorder.Visible = True
        For I = 0 To DS.Tables("so_items").Rows.Count - 1
        Next
        Dim er = DS.Tables("so_items").Rows.Count - 1
        Dim dr As DataRow
        ' Reading fields of a Deleted row throws, so those rows are passed over. Live rows with an
        ' empty part number are stamped "delete".
        For Each dr In DS.Tables("so_items").Rows
            If dr.RowState = DataRowState.Deleted Then
            Else
                Dim partno As String = dr.Item("partno").ToString
                If partno = "" Then
                    dr.Item("partno") = "delete"
                End If
            End If
        Next
        ReCalc()
        IgnoreMe = False
        ' In NEW mode both save buttons and btnExit get the normal colour, btnExit1 is shown in
        ' red, and focus goes to btnSaveSo.
        If StartUpMode = "NEW" Then
            For Each ctrl As Control In TabPage1.Controls
                If TypeOf ctrl Is Button Then
                    If ctrl.Name = "btnSaveEST" Or ctrl.Name = "btnSaveSo" Or ctrl.Name = "btnExit" Then
                        ctrl.Enabled = True
                        ctrl.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
                    End If
                    If ctrl.Name = "btnExit1" Then
                        ctrl.Enabled = True
                        ctrl.BackColor = Color.Red
                    End If
                End If
            Next
            CtrlPanel.Enabled = True
            btnSaveSo.Focus()
        End If
        ' In ESTIMATES mode only the focus moves, and button states stay as they were.
        If StartUpMode = "ESTIMATES" Then
            btnSaveEST.Focus()
        End If
        ' In SALESORDERS mode every TabPage1 button except btnSaveEST is enabled. btnSaveEST is
        ' disabled and greyed, and ctrl is late-bound here, so backcolor resolves at run time.
        If StartUpMode = "SALESORDERS" Then
            For Each ctrl In TabPage1.Controls
                If TypeOf ctrl Is Button Then
                    If ctrl.Name = "btnSaveEST" Then
                        ctrl.Enabled = False
                        ctrl.backcolor = Color.LightGray
                    Else
                        ctrl.Enabled = True
                        ctrl.backcolor = System.Drawing.SystemColors.GradientInactiveCaption
                        btnExit1.BackColor = Color.Red
                    End If
                End If
            Next
            CtrlPanel.Enabled = True
            btnSaveSo.Focus()
        End If
        btnDiscount.Enabled = True
    End Sub


    ''' <summary>
    ''' For column 1, and only while the grid edits on enter, the typed text is cleaned and passed
    ''' with TypePart to the description dialog. If ShowDialog throws, the user is told there are no
    ''' matches, the editor text is cleared, and e.Cancel keeps focus in the cell.
    ''' </summary>
    Private Sub DgItems_CellValidating(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellValidatingEventArgs) Handles DgItems.CellValidating
        If e.ColumnIndex = 1 Then
            If DgItems.EditMode = DataGridViewEditMode.EditOnEnter Then
                SrchStr = CleanString(DgItems.EditingControl.Text)
                getlabor = New dlgLaborDescription(SrchStr, TypePart)
                getlabor.Left = Me.Left + ItemBorder.Left + 160
                getlabor.Top = Me.Top + ItemBorder.Top + 80
                SOGRIDINSTRUCTIONS.Text = "SELECT USING UP/DOWN ARROW && ENTER.  OR PRESS ESCAPE"
                If getlabor.Visible = False Then
                    ' While the list is open the grid does not edit on enter, so committing the
                    ' picked description (GetLabor_usrSelLabor) does not open the list again.
                    DgItems.EditMode = DataGridViewEditMode.EditProgrammatically
                    Try
                        getlabor.ShowDialog()
                    Catch ex As Exception
                        MsgBox("No matches to your entry. Try again.")
                        DgItems.EditingControl.ResetText()
                        getlabor.Close()
                        e.Cancel = True
                    End Try
                    DgItems.EditMode = DataGridViewEditMode.EditOnEnter
                End If
            End If
        End If
        ' This skip comes after the column 1 dialog, so only the quantity check is bypassed. The
        ' flag is reset, so later validations check again.
        If IgnoreValidate = True Then
            IgnoreValidate = False
            Exit Sub
        End If
        ' A quantity below 0.1, such as 0 or 0.05, shows a message. e.Cancel is not set, so the
        ' value is still accepted.
        If e.ColumnIndex = 2 Then
            If Val(e.FormattedValue) < 0.1 Then
                MsgBox("Quantity cannot be 0, click on quantity and edit the value")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Pressing F2 in column 0 types SERVICE and Enter through SendKeys, which sends the cell down
    ''' the same CellValueChanged keyword path as typing it by hand. F2 in any other column does
    ''' nothing. The last letter is sent with SendWait, so the letters are typed before the Enter
    ''' is sent (Mono queues a key's character behind every key already sent).
    ''' </summary>
    Private Sub DgItems_UserPressedF2(ByVal er As Integer) Handles DgItems.UserPressedF2
        If er = 0 Then
            SendKeys.Send("S") : SendKeys.Send("E")
            SendKeys.Send("R") : SendKeys.Send("V")
            SendKeys.Send("I") : SendKeys.Send("C")
            SendKeys.SendWait("E") : SendKeys.Send("{ENTER}")
        End If
    End Sub

    ''' <summary>
    ''' F3 does the same with FREIGHT, again only in column 0.
    ''' </summary>
    Private Sub DgItems_UserPressedF3(ByVal er As Integer) Handles DgItems.UserPressedF3
        If er = 0 Then ' f3 response
            SendKeys.Send("F") : SendKeys.Send("R")
            SendKeys.Send("E") : SendKeys.Send("I")
            SendKeys.Send("G") : SendKeys.Send("H")
            SendKeys.SendWait("T") : SendKeys.Send("{ENTER}")
        End If
    End Sub

    ''' <summary>
    ''' F4 types SEARCH, which opens the general item description search.
    ''' </summary>
    Private Sub DgItems_UserPressedF4(ByVal er As Integer) Handles DgItems.UserPressedF4
        If er = 0 Then
            SendKeys.Send("S") : SendKeys.Send("E")
            SendKeys.Send("A") : SendKeys.Send("R")
            SendKeys.Send("C") : SendKeys.SendWait("H")
            SendKeys.Send("{ENTER}")
        End If
    End Sub

    ''' <summary>
    ''' Called when the user picks a part in FindPart. It reloads ITEMLIST for that part number,
    ''' copies the item's fields into the so_items row under the grid's current row, sets the column
    ''' 4 lock from COLORCODE, and resumes editing.
    ''' </summary>
    Private Sub FindPart_usrSelectedPart(ByVal PART_NO As String) Handles FindPart.usrSelectedPart
        FindPart.Close()
        FindPart.Visible = False
        If DS.Tables.Contains("ITEMLIST") Then DS.Tables("ITEMLIST").Rows.Clear()

        so_itemCurrRow = -1
        If DgItems.CurrentRow IsNot Nothing Then so_itemCurrRow = DgItems.CurrentRow.Index

        ' With no current row, or an index past the grid rows, the method returns before touching
        ' any data.
        If (so_itemCurrRow < 0) OrElse (so_itemCurrRow >= DgItems.Rows.Count) Then Exit Sub

        If usrExitedNewPart Then Exit Sub

        usrExitedNewPart = False

        Using MyCnn = GetConnection()
            MyCnn.Open()

            Dim SQ As String = "SELECT * FROM ITEMLIST WHERE PARTNO = ?"
            Using MyCommand = GetCommand(SQ, MyCnn)

                MyCommand.Parameters.AddWithValue("?", PART_NO)
                Using DAITEMS As New OleDbDataAdapter(MyCommand)
                    ' Clearing the existing ITEMLIST rows before the Fill makes Rows(0) the
                    ' selected part rather than an earlier result.
                    If DS.Tables.Contains("ITEMLIST") Then DS.Tables("ITEMLIST").Clear()
                    DAITEMS.Fill(DS, "ITEMLIST")
                End Using
            End Using
        End Using

        ' Both the part and the target row must exist. For example, with 3 so_items rows, index 3
        ' skips the copy.
        If DS.Tables("ITEMLIST").Rows.Count > 0 AndAlso _
           DS.Tables("so_items").Rows.Count > so_itemCurrRow Then

            Dim ROW_ITEMLIST As DataRow = DS.Tables("ITEMLIST").Rows(0)
            Dim ROW_SOITEMSROW As DataRow = CType(DgItems.Rows(so_itemCurrRow).DataBoundItem, DataRowView).Row


            With ROW_SOITEMSROW
                ' Each copy is guarded by Columns.Contains, so a column missing from so_items is
                ' skipped instead of throwing.
                If .Table.Columns.Contains("SysPartId") Then .SetField(Of Object)("SysPartId", ROW_ITEMLIST("syspartid"))
                If .Table.Columns.Contains("Vendnum") Then .SetField(Of Object)("Vendnum", ROW_ITEMLIST("Vendnum"))
                If .Table.Columns.Contains("PartNO") Then .SetField(Of Object)("PartNO", ROW_ITEMLIST("PartNo"))
                If .Table.Columns.Contains("PartName") Then .SetField(Of Object)("PartName", ROW_ITEMLIST("PartName"))
                If .Table.Columns.Contains("unitmeas") Then .SetField(Of Object)("unitmeas", ROW_ITEMLIST("unitmeas"))
                If .Table.Columns.Contains("cost") Then .SetField(Of Object)("cost", ROW_ITEMLIST("lastcost"))
                If .Table.Columns.Contains("price") Then .SetField(Of Object)("price", ROW_ITEMLIST("listprice"))
                If .Table.Columns.Contains("taxable") Then .SetField(Of Object)("taxable", ROW_ITEMLIST("taxable"))
                If .Table.Columns.Contains("COLORCODE") Then .SetField(Of Object)("COLORCODE", ROW_ITEMLIST("COLORCODE"))
            End With
        End If

        DgItems.Refresh()
        FindPart.Close()
        RemoveOwnedForm(FindPart)
        Dim colorCodeValue As String = ""
        ' A missing, Nothing or DBNull COLORCODE leaves colorCodeValue empty. Its length of 0
        ' keeps column 4 read-only.
        If DgItems.Rows.Count > so_itemCurrRow AndAlso so_itemCurrRow >= 0 Then
            Dim COLOR_CELL As DataGridViewCell = DgItems.Rows(so_itemCurrRow).Cells("COLORCODE")
            If COLOR_CELL IsNot Nothing AndAlso COLOR_CELL.Value IsNot Nothing AndAlso Not IsDBNull(COLOR_CELL.Value) Then
                colorCodeValue = COLOR_CELL.Value.ToString
            End If
        End If

        DgItems.Columns(4).ReadOnly = If(colorCodeValue.Length > 4, False, True)
        DgItems.Focus()
        DgItems.BeginEdit(True)
    End Sub

    ''' <summary>
    ''' Backing out of the description dialog closes it and starts a one-shot 100 ms Timer1. The
    ''' tick then replaces the unfinished last line with a fresh blank one after the dialog is gone.
    ''' </summary>
    Private Sub getlabor_usrBuggedOut() Handles getlabor.usrBuggedOut

        getlabor.Close()
        BypassActivation = True
        Timer1.Interval = 100
        Timer1.Start()
    End Sub


    ''' <summary>
    ''' Cancelling FindPart sets BypassSelPart when bypass is True, flags UserExitedFindParts,
    ''' closes the dialog, and starts the same 100 ms Timer1 cleanup as the description dialog.
    ''' </summary>
    Public Sub FindPart_usrBuggedOut(ByVal bypass) Handles FindPart.usrBuggedOut 'bypass is true when on same row and new part selected
        If bypass = True Then bypass = False : BypassSelPart = True
        UserExitedFindParts = True ' set variable to suppress messagebox
        Dim thisrow As Integer = DgItems.CurrentCell.RowIndex
        FindPart.Close()
        BypassActivation = True
        Timer1.Interval = 100
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Stops itself so it fires once, and drops both dialog references. It then removes the last
    ''' so_items row outright and adds a new blank row at the last grid index, which requires at
    ''' least one so_items row. For example, with 5 rows RemoveAt(4) runs, and the new row takes the
    ''' next LastTaskNum.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        Dim MYROW As Integer = DgItems.RowCount
        getlabor = Nothing
        FindPart = Nothing
        Dim pp1 As Integer = DS.Tables("SO_ITEMS").Rows.Count
        ' The grid drops the line's edit and leaves the line before it is removed, so it never
        ' stands on a row that is gone.
        DgItems.CancelEdit()
        DgItems.CurrentCell = Nothing
        DS.Tables("SO_ITEMS").Rows.RemoveAt(pp1 - 1)
        MYROW = DgItems.RowCount
        dgItems_UserAddDRow(MYROW)

    End Sub

    ''' <summary>
    ''' Binds the order header fields to salesord columns. txtTransnum already having a binding
    ''' marks the work as done, because adding a second binding to the same property makes WinForms
    ''' throw.
    ''' </summary>
    Public Sub BindReference()
        If txtTransnum.DataBindings.Count > 0 Then Exit Sub
        txtTransnum.DataBindings.Add(New Binding("Text", DS, "salesord.transnum"))
        cmbWritBy.DataBindings.Add(New Binding("Text", DS, "salesord.wrtby"))
        txtOrigDate.DataBindings.Add(New Binding("Text", DS, "salesord.originaldate"))
        cmbSOTerms.DataBindings.Add(New Binding("Text", DS, "salesord.SOterms"))
        txtPo.DataBindings.Add(New Binding("Text", DS, "salesord.po"))
        txtDeposit.DataBindings.Add(New Binding("Text", DS, "salesord.deposit"))

    End Sub

    ''' <summary>
    ''' Binds the customer fields to custmast, with the same run-once guard, this time on
    ''' txtCustnum.
    ''' </summary>
    Public Sub BindCustmast()
        If txtCustnum.DataBindings.Count > 0 Then Exit Sub
        txtCustnum.DataBindings.Add(New Binding("Text", DS, "custmast.custnum"))
        txtCustName.DataBindings.Add(New Binding("Text", DS, "custmast.billname"))
        txtAddress.DataBindings.Add(New Binding("Text", DS, "custmast.billaddress"))
        txtCity.DataBindings.Add(New Binding("Text", DS, "custmast.billcity"))
        txtState.DataBindings.Add(New Binding("Text", DS, "custmast.billstate"))
        txtZip.DataBindings.Add(New Binding("Text", DS, "custmast.billzip"))
        txtphones.DataBindings.Add(New Binding("Text", DS, "custmast.phone"))
        txtTERMS.DataBindings.Add(New Binding("Text", DS, "custmast.paymentterms"))
    End Sub

    ''' <summary>
    ''' Binds the totals fields to salesord, with the run-once guard on txtParts. The parts text is
    ''' formatted as currency straight after it is bound.
    ''' </summary>
    Public Sub BindTotals()
        If txtParts.DataBindings.Count > 0 Then Exit Sub
        txtParts.DataBindings.Add(New Binding("Text", DS, "salesord.parts"))
        txtParts.Text = FormatCurrency(txtParts.Text)
        txtDiscount.DataBindings.Add(New Binding("Text", DS, "salesord.Discount"))
        NumericUpDown1.DataBindings.Add(New Binding("Text", DS, "salesord.discountperc"))
        txtLabor.DataBindings.Add(New Binding("Text", DS, "salesord.labor"))
        txtFreight.DataBindings.Add(New Binding("Text", DS, "salesord.freight"))

        txtSalesTax.DataBindings.Add(New Binding("Text", DS, "salesord.salestax"))
        txtTotal.DataBindings.Add(New Binding("Text", DS, "salesord.totalinv"))
        txtBalDue.DataBindings.Add(New Binding("Text", DS, "salesord.baldue"))
    End Sub


    ''' <summary>
    ''' Re-enables frmSalesMain and clears the dialog forms before this form closes.
    ''' </summary>
    Private Sub lblMyExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        frmSalesMain.Enabled = True
        ClearDialogForms()
        Me.Close()
    End Sub

End Class
