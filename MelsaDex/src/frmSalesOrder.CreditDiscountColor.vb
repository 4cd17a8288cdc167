Imports MyGridLibrary
Imports ConData
Imports MelsaDex.My.Resources

Partial Public Class frmSalesOrder
    Inherits System.Windows.Forms.Form

#Region "PAYMENT HANDLERS"

    ''' <summary>
    ''' Callers must have a billed invoice loaded in DS, which txtBillNo_KeyUp does. The steps run
    ''' in a fixed order: negate the item and header amounts in memory, save them with SaveAll,
    ''' write five postsales lines from the saved header, copy the row into SALESJOUR and delete it
    ''' from SALESORD, adjust the AR balance, then close CONN before printing. CrAmt comes from the
    ''' payment form and is used only in the ARbal update.
    ''' </summary>
    Private Sub Payment_CreditPosted(ByVal CrAmt As Decimal) Handles payment.CreditPosted

        ' INVOKED FROM THE PAYMENT FORM.  PAYMENT_CREDITPOSTED BASICALLY TRANSFORMS A SALES INVOICE INTO A CREDIT MEMO BY CHANGING THE SIGN
        ' OF THE NUMERICAL VALUES. IT THEN WRITES THEM TO POSTSALES AND MOVES THE TRANSACTION INTO SALESJOUR

        Dim R1 As DataRow

        'CHANGE THE SIGN ON SALES ITEMS AND DETERMINE THEIR EXTENDED PRICE. SIGN MUST BE ALTERED BECAUSE ON RE-SUBMISSION, THE SUBMISSION ROUTINE
        'EXPECTS POSITIVE NUMBERS AND ADDS/ SUBTRACTS FROM BALANCE DEPENDING ON TRANSTYPE

        For Each R1 In DS.Tables("so_items").Rows
            ' ExtPrice is recomputed from the quantity just negated, so it takes the same sign;
            ' price itself stays positive. For example quan 3 at price 10 becomes quan -3 and
            ' ExtPrice -30. Column lookups by name in a DataTable ignore case, so "quan" and
            ' "Quan" refer to the same column.
            With R1
                .Item("quan") = .Item("quan") * -1
                .Item("ExtPrice") = .Item("Quan") * .Item("price")
            End With
        Next

        'MODIFY THE VALUES IN THE SALESORD ROWS TO REFLECT THE NEW TRANSACTION TYPE AND THE SIGN CHANGES

        With DS.Tables("salesord").Rows(0)
            ' transdate is later bound as a parameter of every postsales insert, so today's date,
            ' without a time, is what those rows carry.
            .Item("transdate") = FormatDateTime(Now, DateFormat.ShortDate)
            .Item("originaldate") = FormatDateTime(Now, DateFormat.ShortDate)
            .Item("transtype") = "CREDIT MEMO"
            .Item("parts") *= -1
            .Item("labor") *= -1
            .Item("discount") *= -1
            ' deposit and amtpaid must read totalinv before the next line negates it. With
            ' totalinv 150 the result is deposit 150, amtpaid -150 and totalinv -150.
            .Item("deposit") = .Item("totalinv")
            .Item("amtpaid") = .Item("totalinv") * -1
            .Item("totalinv") = .Item("totalinv") * -1
            .Item("salestax") *= -1
            .Item("freight") *= -1
            ' amtpaid now equals totalinv, which is why the balance is set to zero rather than
            ' computed.
            .Item("baldue") = 0
            .Item("POSTSTAT") = "PENDING"
        End With

        'SAVE THE REVISIONS TO SALESORD

        SaveAll()

        'OPEN CONNECTION TO WRITE TO POSTSALES

        If CONN.State = ConnectionState.Closed Then CONN.Open()
        CMD.Connection = CONN

        'WRITE TO POSTSALES

        With DS.Tables("SALESORD").Rows(0)

            'THE SAME TEXT VALUES ARE PASSED AS PARAMETERS TO EACH POSTSALES ROW
            CMD.Parameters.Clear()
            ' These six positional values bind in order to the six ? marks in each postsales
            ' insert (jornum, transdate, actval, compname, transnum, entitynum). They are added
            ' once and reused by all five inserts; between them only CommandText and the amount,
            ' the third value, change. If(x, "") sends an empty string when a field is Nothing.
            CMD.Parameters.AddWithValue("?", If(jornum, ""))
            CMD.Parameters.AddWithValue("?", .Item("transdate"))
            CMD.Parameters.AddWithValue("?", 0D)
            CMD.Parameters.AddWithValue("?", If(CompName, ""))
            CMD.Parameters.AddWithValue("?", If(Transnum, ""))
            CMD.Parameters.AddWithValue("?", If(CustNum, ""))

            'PART SALES

            SQ = "insert into postsales (jornum,transdate,actnum,actval,poststat,compname,transnum,transtype,entitynum) values"
            ' Each insert posts one account line. Its amount comes from the header field already
            ' negated above, and the transtype column gets the literal 'INVOICE'. A DBNull amount
            ' makes CDec throw, which stops the posting at this line.
            SQ = SQ & "(?,?,'400',?,'PENDING',?,?,'INVOICE',?)"
            CMD.Parameters(2).Value = CDec(.Item("parts"))
            CMD.CommandText = SQ
            CMD.ExecuteNonQuery()

            'LABOR SALES

            SQ = "insert into postsales (jornum,transdate,actnum,actval,poststat,compname,transnum,transtype,entitynum) values"
            ' This line and the ones below copy the parts insert and change only the account
            ' literal and the header field. Their amounts keep the signs set earlier in this
            ' method.
            SQ = SQ & "(?,?,'401A',?,'PENDING',?,?,'INVOICE',?)"
            CMD.Parameters(2).Value = CDec(.Item("labor"))
            CMD.CommandText = SQ
            CMD.ExecuteNonQuery()

            'DISCOUNT
            SQ = "insert into postsales (jornum,transdate,actnum,actval,poststat,compname,transnum,transtype,entitynum) values"
            SQ = SQ & "(?,?,'410',?,'PENDING',?,?,'INVOICE',?)"
            CMD.Parameters(2).Value = CDec(.Item("discount"))
            CMD.CommandText = SQ
            CMD.ExecuteNonQuery()

            'FREIGHT

            SQ = "insert into postsales (jornum,transdate,actnum,actval,poststat,compname,transnum,transtype,entitynum) values"
            SQ = SQ & "(?,?,'409',?,'PENDING',?,?,'INVOICE',?)"
            CMD.Parameters(2).Value = CDec(.Item("freight"))
            CMD.CommandText = SQ
            CMD.ExecuteNonQuery()

            'SALESTAX

            SQ = "insert into postsales (jornum,transdate,actnum,actval,poststat,compname,transnum,transtype,entitynum) values"
            ' The sales tax line is the last postsales write. All five lines share the same
            ' transdate and the same five other bound values.
            SQ = SQ & "(?,?,'205',?,'PENDING',?,?,'INVOICE',?)"
            CMD.Parameters(2).Value = CDec(.Item("salestax"))
            CMD.CommandText = SQ
            CMD.ExecuteNonQuery()

        End With

        'MOVE FROM SALESORD TO SALESJOUR

        CMD.Parameters.Clear()
        ' Each of the next three statements has exactly one ? placeholder, so this single
        ' parameter serves all of them.
        CMD.Parameters.AddWithValue("?", If(Transnum, ""))

        ' INSERT … SELECT * only works if SALESJOUR has the same columns in the same order as
        ' SALESORD. It copies the row SaveAll just stored, so the journal receives the negated
        ' credit memo values.
        SQ = "INSERT INTO SALESJOUR SELECT * FROM SALESORD WHERE TRANSNUM = ?"
        CMD.CommandText = SQ
        CMD.ExecuteNonQuery()


        ' txtBillNo_KeyUp later finds this journal row by transnum alone.
        SQ = "UPDATE SALESJOUR SET STATUS = 'BILLED' WHERE TRANSNUM = ?"
        CMD.CommandText = SQ
        CMD.ExecuteNonQuery()

        ' The delete runs only after the copy and status update have both succeeded. If either of
        ' them throws, the row stays in SALESORD.
        SQ = "DELETE FROM SALESORD WHERE TRANSNUM = ?"
        CMD.CommandText = SQ
        CMD.ExecuteNonQuery()

        ' Cleared so the AR statement below binds only its own two values.
        CMD.Parameters.Clear()

        'IF CREDIT THEN UPDATE ARBAL FIELD OF CUSTMAST TO REFLECT NEW STATUS

        If cmbSOTerms.Text <> "COD" Then
            ' CrAmt is added to this customer's ARbal. This step is skipped when the terms combo
            ' text is exactly "COD".
            SQ = "UPDATE CUSTMAST SET ARbal = ARbal + ? WHERE custnum = ?"
            CMD.CommandText = SQ
            CMD.Parameters.AddWithValue("?", CrAmt)
            CMD.Parameters.AddWithValue("?", If(CustNum, ""))
            CMD.ExecuteNonQuery()
        End If


        'CLOSE THE CONNECTION SO THAT THE REPORT MECHANISM CAN RETRIEVE DATA
        CONN.Close()

        'PRINT THE NEW CREDIT MEMO
        RPT = New clsAllReports.Invoice(Transnum, GetConnection)
        ' The report is built from the shared Transnum using a new connection from GetConnection,
        ' because CONN was closed just above.
        RPT.MakeInvoice()

        Dim x As Integer

        ' The loop runs for x = 0 and x = 1, so two copies of the credit memo are printed.
        For x = 0 To 1
            reportprocessor.PrintReport(RPT, printersettings)
        Next

        ' The main sales form is re-enabled before ResetForm is raised. ResetForm is raised before
        ' Close, so its handlers run while this form is still open.
        frmSalesMain.Enabled = True

        ClearDialogForms()

        RaiseEvent ResetForm(Me, StartUpMode)

        Me.Close()


    End Sub

#End Region


    ''' <summary>
    ''' Closes the form without saving anything.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, _
                          ByVal e As System.EventArgs)

        Me.Close()

    End Sub

    ''' <summary>
    ''' On Enter, loads a billed invoice into three DS tables in order: the header from salesjour,
    ''' then the customer, then the items. It binds each table and then switches the screen to its
    ''' read-only billed layout. The tables are cleared first, as DataAdapter.Fill merges into tables
    ''' that already exist, and the rest of the form reads only Rows(0) of salesord.
    ''' </summary>
    Private Sub txtBillNo_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtBillNo.KeyUp

        If e.KeyCode = Keys.Enter Then
            ' Transnum is form-level state. Payment_CreditPosted later uses it for the postsales,
            ' SALESJOUR, delete and report steps.
            Transnum = txtBillNo.Text
            ' The grid lets go of the last invoice's items before they are cleared for this one.
            DgItems.DataSource = Nothing
            For Each tbl As String In New String() {"salesord", "custmast", "so_items"}
                If DS.Tables.Contains(tbl) Then DS.Tables(tbl).Clear()
            Next
            ' SaveAll's command builder writes the header through this select.
            SQWKOR = "SELECT * FROM SALESORD"

            Using CONN As OleDb.OleDbConnection = GetConnection()
                CONN.Open()
                SQ = "Select * from salesjour where transnum = ?"
                Using DA As OleDb.OleDbDataAdapter = GetDataAdapter(SQ, CONN)
                    DA.SelectCommand.Parameters.AddWithValue("?", Transnum)
                    ' Journal rows are filled into a table named "salesord" so the existing
                    ' bindings and Payment_CreditPosted can work on them unchanged. They come in
                    ' as new rows, so SaveAll stores a credit memo made of one as a new SALESORD
                    ' row, which Payment_CreditPosted then moves to SALESJOUR.
                    DA.AcceptChangesDuringFill = False
                    DA.Fill(DS, "salesord")
                End Using
            End Using

            ' When nothing matches, the method shows a message and exits before FindCust is closed
            ' or anything is bound. Transnum still holds the typed text.
            If DS.Tables("salesord").Rows.Count = 0 Then
                MsgBox("No billed invoices can be found to match that match this number. Try searching by customer name.")
                Exit Sub
            End If

            FindCust.Close()
            Me.BindReference()

            ' CustNum keys the custmast lookup below and is also bound as entitynum in the
            ' postsales inserts.
            CustNum = DS.Tables("salesord").Rows(0).Item("custnum")

            Using CONN As OleDb.OleDbConnection = GetConnection()
                CONN.Open()
                SQ = "Select * from custmast where custnum = ?"
                Using DA As OleDb.OleDbDataAdapter = GetDataAdapter(SQ, CONN)
                    DA.SelectCommand.Parameters.AddWithValue("?", CustNum)
                    DA.Fill(DS, "custmast")
                End Using
            End Using
            Me.BindCustmast()

            Using CONN As OleDb.OleDbConnection = GetConnection()
                CONN.Open()
                ' Sorting by tasknum sets the order of the rows in the grid.
                SQ = "select * from so_items where transnum = ? order by tasknum"
                Using DA As OleDb.OleDbDataAdapter = GetDataAdapter(SQ, CONN)
                    DA.SelectCommand.Parameters.AddWithValue("?", Transnum)
                    DA.Fill(DS, "so_items")
                End Using
            End Using

            ' A new BindingSource is created on each lookup, so the grid always points at the
            ' current so_items table.
            BSItems = New BindingSource
            BSItems.DataSource = DS.Tables("so_items")
            DgItems.DataSource = BSItems

            ' CtrlPanelBorder is hidden here and shown again a few lines down, so it ends up
            ' visible. Only the control panel is left enabled, on TabPage2.
            CustomerBorder.Visible = False
            CtrlPanelBorder.Visible = False
            lblRightCorner.Text = "You cannot alter a billed out invoice.  You can print, email, or use it as the basis of a credit memo. Use the control panel."
            CtrlPanel.Enabled = True
            SelOpnWoBorder.Visible = False
            CtrlPanelBorder.Visible = True
            CtrlPanel.SelectTab(TabPage2)

            ' Totals are bound last, after all three tables are filled.
            Me.BindTotals()


        End If

    End Sub

    ''' <summary>
    ''' In BILLED startup mode this forces TabPage2 and the billed message. In every mode it starts
    ''' Timer3, which after 250 ms moves focus to SelOpnWo.
    ''' </summary>
    Private Sub CtrlPanel_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles CtrlPanel.GotFocus
        If StartUpMode = "BILLED" Then
            lblRightCorner.Text = "You cannot alter a billed out invoice.  You can print, email, or use it as the basis of a credit memo. User the control panel."
            CtrlPanel.SelectTab(TabPage2)
        End If

        Timer3.Enabled = True
        Timer3.Interval = 250
        Timer3.Start()
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, _
                        ByVal e As System.EventArgs) Handles Timer3.Tick

        ' Stopping first makes Timer3 fire only once per start. Focus moves only when SelOpnWo
        ' exists.
        Timer3.Stop()

        If SelOpnWo Is Nothing = False Then
            SelOpnWo.Focus()
        End If

    End Sub

    ''' <summary>
    ''' In BILLED mode, moving the mouse over the panel puts it back on TabPage2.
    ''' </summary>
    Private Sub CtrlPanel_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles CtrlPanel.MouseEnter
        If StartUpMode = "BILLED" Then
            CtrlPanel.SelectTab(TabPage2)
        End If

    End Sub

    ''' <summary>
    ''' Reads the first SETUPTBL row whose TXTSTR equals TaxCode and returns NUMVALUE, narrowed by
    ''' CSng and then widened to Double. If no row matches, a message is shown and the function
    ''' returns the default Double value, 0.
    ''' </summary>
    Private Function GetTaxRate(ByVal TaxCode) As Double

        Using CONN As OleDb.OleDbConnection = GetConnection()

            CONN.Open()
            SQ = "select NUMVALUE from SETUPTBL where TXTSTR = ?"

            Using OCmd As OleDb.OleDbCommand = GetCommand(SQ, CONN)
                OCmd.Parameters.AddWithValue("?", Convert.ToString(TaxCode))
                Using DR As OleDb.OleDbDataReader = OCmd.ExecuteReader

                    If DR.Read = True Then
                        Return CSng(DR.Item("NUMVALUE"))
                    Else
                        MsgBox("unable to obtain sales tax")
                    End If

                End Using
            End Using
        End Using


    End Function


    ''' <summary>
    ''' The button hides itself and hands focus to NumericUpDown1, its value selected so that what is
    ''' typed replaces it (as a first focus does on .NET). NumericUpDown1_KeyDown shows it
    ''' again on Enter or Escape.
    ''' </summary>
    Private Sub btnDiscount_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDiscount.Click
        IgnoreLostFocus = True 'this prevents the calling of validate totals
        If btnDiscount.Visible = True Then
            btnDiscount.Visible = False
            NumericUpDown1.Focus()
            NumericUpDown1.Select(0, NumericUpDown1.Text.Length)
        End If

    End Sub

    Private Sub NumericUpDown1_KeyDown(ByVal sender As System.Object, _
                                   ByVal e As System.Windows.Forms.KeyEventArgs) Handles NumericUpDown1.KeyDown

        ' Escape commits the value just as Enter does, and the totals are worked out again with
        ' it. Focus goes to btnSaveSo and then to SelOpnWo, where there is one (not in mode NEW).
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Escape Then

            btnDiscount.Visible = True
            DS.Tables("salesord").Rows(0).Item("discountperc") = NumericUpDown1.Value
            ReCalc()
            btnSaveSo.Focus()
            If SelOpnWo IsNot Nothing Then SelOpnWo.Focus()

        End If

    End Sub

    ''' <summary>
    ''' The percentage is applied to the parts total. For example, a value of 10 with txtParts "200"
    ''' gives DiscountPercentage 0.1 and Discount 20. The whole percentage (10) goes to discountperc
    ''' and the amount to discount. Empty txtParts text cannot be converted to a number and throws.
    ''' </summary>
    Private Sub NumericUpDown1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged

        DiscountPercentage = NumericUpDown1.Value / 100
        Discount = NumericUpDown1.Value / 100 * txtParts.Text
        txtDiscount.Text = FormatCurrency(Discount)
        DS.Tables("salesord").Rows(0).Item("discountperc") = NumericUpDown1.Value
        DS.Tables("salesord").Rows(0).Item("discount") = Discount

    End Sub

    ''' <summary>
    ''' Appends a read-only "PM %" text column to DgItems and sets nUpDown to whole numbers from 1
    ''' to 100. With ReadOnly set, nUpDown cannot be typed into, so only its arrows change the
    ''' value.
    ''' </summary>
    Private Sub LoadUpDownCol()

        Dim TxtC As New DataGridViewTextBoxColumn

        With DgItems.Columns
            .AddRange(TxtC)
        End With

        With TxtC
            .Width = 50
            .HeaderText = "PM %"
            .ReadOnly = True
        End With

        With nUpDown
            .DecimalPlaces = 0
            .Increment = 1
            .Maximum = 100
            .Minimum = 1
            .ReadOnly = True
            .Visible = True
        End With
    End Sub

    ''' <summary>
    ''' For column index 10, the shared nUpDown control is laid over the clicked cell and seeded
    ''' from that cell's value, if it has one. RowNum is stored so nUpDown_ValueChanged knows which
    ''' row to reprice.
    ''' A cell value outside 1 to 100 makes setting nUpDown.Value throw.
    ''' </summary>
    Private Sub DgItems_CellClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DgItems.CellClick

        Dim CellRect As Rectangle
        Dim colIndex As Integer

        RowNum = e.RowIndex
        colIndex = e.ColumnIndex

        If colIndex = 10 Then

            'add it to the controls collection of the DataGridView
            DgItems.Controls.Add(nUpDown)

            'get the size of the current cell
            CellRect = DgItems.GetCellDisplayRectangle(e.ColumnIndex, e.RowIndex, True)

            'set the size and location of the upDown control
            nUpDown.Size = New Size(CellRect.Width, CellRect.Height)
            ' nUpDown was added to the grid's Controls, so this position is relative to the grid.
            nUpDown.Location = New Point(CellRect.X, CellRect.Y)

            'set the value; an empty cell leaves the control's value as it is
            If DgItems.CurrentCell.Value IsNot Nothing AndAlso Not IsDBNull(DgItems.CurrentCell.Value) Then nUpDown.Value = DgItems.CurrentCell.Value

            'set visible
            nUpDown.Visible = True

            'wire the valueChanged event for the upDown control, so the value is updated in the dataGridView, as soon as the value changes in the upDown control
            AddHandler nUpDown.ValueChanged, AddressOf nUpDown_ValueChanged

        End If

    End Sub

    ''' <summary>
    ''' Sets the percentage cell, then derives price from cost as cost divided by (1 minus
    ''' percent/100). For example, cost 60 at 40 gives 60 / 0.6 = 100, and quan 2 then gives
    ''' extprice 200. It works on the row in RowNum, not necessarily the current row.
    ''' </summary>
    Private Sub nUpDown_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        'update the value in the dataGridView
        DgItems.CurrentCell.Value = Val(nUpDown.Value)

        'update the price, extprice collumn
        DgItems.Rows(RowNum).Cells("price").Value = DgItems.Rows(RowNum).Cells("COST").Value / (1 - (Val(nUpDown.Value) / 100))
        DgItems.Rows(RowNum).Cells("price").Value = DgItems.Rows(RowNum).Cells("COST").Value / (1 - (Val(nUpDown.Value) / 100))
        DgItems.Rows(RowNum).Cells("extprice").Value = DgItems.Rows(RowNum).Cells("quan").Value * DgItems.Rows(RowNum).Cells("price").Value

    End Sub

    ''' <summary>
    ''' After editing column index 10, values above 100 or at or below 0 revert to LastValue. Other
    ''' values are cut back to their leading number by Val. For example, "150" and "0" revert, while
    ''' "25abc" becomes 25.
    ''' </summary>
    Private Sub DgItems_CellEndEdit(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DgItems.CellEndEdit

        Dim colIndex As Integer = e.ColumnIndex

        If colIndex = 10 Then

            If Val(DgItems.CurrentCell.Value.ToString) > 100 Then
                DgItems.CurrentCell.Value = LastValue
            ElseIf Val(DgItems.CurrentCell.Value.ToString) <= 0 Then
                DgItems.CurrentCell.Value = LastValue
            Else
                DgItems.CurrentCell.Value = Val(DgItems.CurrentCell.Value)
            End If

        End If
 
    End Sub

    ''' <summary>
    ''' mouse_event is called with zero deltas and no move flag, so the synthetic clicks land
    ''' wherever the cursor already is. The string must match "RClick", "LClick" or "DClick"
    ''' exactly; any other value does nothing.
    ''' </summary>
    Private Sub PerformMouseClick(ByVal LClick_RClick_DClick As String)

        If LClick_RClick_DClick = "RClick" Then
            mouse_event(MouseEventFlag.RightDown, 0, 0, 0, Nothing)
            mouse_event(MouseEventFlag.RightUp, 0, 0, 0, Nothing)

        ElseIf LClick_RClick_DClick = "LClick" Then
            mouse_event(MouseEventFlag.LeftDown, 0, 0, 0, Nothing)
            mouse_event(MouseEventFlag.LeftUp, 0, 0, 0, Nothing)

        ElseIf LClick_RClick_DClick = "DClick" Then
            mouse_event(MouseEventFlag.LeftDown, 0, 0, 0, Nothing)
            mouse_event(MouseEventFlag.LeftUp, 0, 0, 0, Nothing)
            mouse_event(MouseEventFlag.LeftDown, 0, 0, 0, Nothing)
            mouse_event(MouseEventFlag.LeftUp, 0, 0, 0, Nothing)
        End If

    End Sub
    ''' <summary>
    ''' Entering a column below 10 hides nUpDown, and columns above 10 leave it as it is. Entering
    ''' column 10 runs the CellClick handler directly and then sends a synthetic double click.
    ''' </summary>
    Private Sub DgItems_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DgItems.CellEnter

        'When a percentage is being entered this option allows the entered changes in the dataGridView are submitted to the dataGridView
        'this prevents the possibility of the user having entered a figure into the NUD whiel the cell editing has passed onto the next cell

        If e.ColumnIndex < 10 Then
            nUpDown.Visible = False
        End If

        If e.ColumnIndex = 10 Then
            DgItems_CellClick(Me, e)
            PerformMouseClick("DClick")
        End If

    End Sub
    ''' <summary>
    ''' GlobalRow is form-level state that the combo handlers read later. The method stops early
    ''' when cell 0 is Nothing or DBNull.
    ''' </summary>
    Private Sub DgItems_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DgItems.RowEnter

        'WHEN CATEGORY 4 IS INPUT SERVICE ITEMS CANNOT HAVE PERCENT MARKUPS, PRICE DISPLAY COLUMN MUST BE SET TO READONLY

        GlobalRow = e.RowIndex 'NEEDED IN DATAGRIDVIEW EVENTS

        Dim v As Object = DgItems.Rows(e.RowIndex).Cells(0).Value

        If v Is Nothing Then
            Exit Sub
        End If

        If IsDBNull(v) Then
            Exit Sub
        End If

        ' This code sets the readonly property of the price cell based on the value of the item cell

        Select Case v.ToString
            ' Both branches set column 4 to read-only, and the assignment at the end of this
            ' method replaces that setting in every case.
            Case "SERVICE", "FREIGHT"
                DgItems.Columns(4).ReadOnly = True
            Case Else
                DgItems.Columns(4).ReadOnly = True
        End Select

        ' Use a local variable to prevent issues from out of bound errors

        Dim cellValue As String = ""
        Dim cell As DataGridViewCell = Nothing

        ' The bounds check lets a row index outside the grid leave cellValue empty instead of
        ' throwing.
        If e.RowIndex >= 0 AndAlso e.RowIndex < DgItems.Rows.Count Then
            cell = DgItems.Rows(e.RowIndex).Cells(9)

            If cell IsNot Nothing AndAlso cell.Value IsNot Nothing AndAlso Not IsDBNull(cell.Value) Then

                'TAKE THE VALUE OF THE CELL
                cellValue = cell.Value.ToString()

            End If
        End If

        ' Use the local variable to set the read-only property which aids in the process of displaying the combobox in the current (4) cell 
        DgItems.Columns(4).ReadOnly = Not cellValue.Length > 4


    End Sub

    ''' <summary>
    ''' The grid reuses its editing controls, so each handler is removed before it is added. This
    ''' keeps every combo with exactly one subscription. When AutoDrop is on and column 4 of
    ''' GlobalRow is DBNull, a delayed timer opens the list.
    ''' </summary>
    Private Sub DgItems_EditingControlShowing(ByVal sender As Object, _
                                    ByVal e As DataGridViewEditingControlShowingEventArgs) Handles DgItems.EditingControlShowing

        'ADDS COMBOBOX OFF CURRENT CELL STARTS A TIMER FOR DROP DOWN POPULATION AND ADDS MANUAL USER INSTRUCTIONS

        Dim combo As ComboBox

        If TypeOf e.Control Is ComboBox Then

            combo = e.Control

            'Add handler
            RemoveHandler combo.SelectionChangeCommitted, _
                AddressOf ComboBox_SelectionChangeCommitted
            AddHandler combo.SelectionChangeCommitted, _
                AddressOf ComboBox_SelectionChangeCommitted

            RemoveHandler combo.PreviewKeyDown, AddressOf ComboBox_PreviewKeyDown
            AddHandler combo.PreviewKeyDown, AddressOf ComboBox_PreviewKeyDown

            RemoveHandler combo.SelectedIndexChanged, AddressOf ComboBox_SelectedIndexChanged
            AddHandler combo.SelectedIndexChanged, AddressOf ComboBox_SelectedIndexChanged

            If AutoDrop Then
                If IsDBNull(DgItems(4, GlobalRow).Value) Then
                    ' A 100 ms delay lets the combo finish appearing before Timer_Tick opens its
                    ' list. The Tag carries the combo to the tick handler, which stops and
                    ' disposes this timer.
                    Dim tmr As New Timer
                    tmr.Interval = 100
                    AddHandler tmr.Tick, AddressOf Timer_Tick
                    tmr.Tag = combo
                    tmr.Start()
                End If
            End If

            'Populate combo with items
            If combo IsNot Nothing Then

                ' The data source is cleared first because a bound combo's Items collection cannot
                ' be modified.
                combo.DataSource = Nothing
                combo.Items.Clear()

                'Call routine to set datasource if required
                Dim r As Integer = DgItems.CurrentCell.RowIndex
                Dim dv As DataView = GetDataSourceForThisRow(r)

                ' The combo is always bound to ColorTable, showing ColorName and storing ColorID,
                ' and then preselects the cell's current value.
                combo.DataSource = ColorTable
                combo.DisplayMember = "ColorName"
                combo.ValueMember = "ColorID"

                If DgItems.CurrentCell.Value IsNot Nothing Then
                    combo.SelectedValue = DgItems.CurrentCell.Value
                End If

            End If

        End If
    End Sub


    ''' <summary>
    ''' Fires only once per timer: it opens the list, then stops and disposes its timer.
    ''' </summary>
    Private Sub Timer_Tick(ByVal sender As System.Object, _
                           ByVal e As System.EventArgs)

        'STARTED BY DG-EDITCONTROLSHOWING EVENT :THIS LETS THE USER SELECT A COLOR BY ACTIVATES THE DROP DOWM AND INVOKES THE BLINK PROCEDURE WITH A BEEP

        Dim c As ComboBox
        Dim t As Timer

        t = CType(sender, Timer)
        c = t.Tag
        c.DroppedDown = True
        t.Stop()
        t.Dispose()
        SOGRIDINSTRUCTIONS.Text = "SELECT COLOR ONLY WITH MOUSE CLICK. PRESS ENTER TO MOVE ON WITHOUT MAKING A SELECTION"
        ' The count is reset so every run blinks the full number of times.
        BlinkCycles = 0
        blinkTimer.Start()
        Beep()
    End Sub

    ''' <summary>
    ''' Runs on Load, so the 500 ms interval is set before blinkTimer can be started.
    ''' </summary>
    Private Sub Blinker(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'DEFINES THE RATE DEFINED RATE OF THE INSTRUCTIONS BLINK BETWEEN TIMER FIRINGS
        blinkTimer.Interval = 500
    End Sub

    Private Sub blinkTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles blinkTimer.Tick

        ' GIVES INSTRUCTIONS A DARK RED COLOR AND BLINKS THE VISIBLILITY 3 TIMES.
        ' THE VISIBLITY REVERSAL IS INVOKED BY THE STATEMENT "...SOGRIDINSTRUCTIONS.Visible = NOT SOGRIDINSTRUCTIONS.Visible. IN CONJUNCTION WITH 
        ' TIMER FIRING FREQUENCY (blinkTimer.Interval) 

        SOGRIDINSTRUCTIONS.ForeColor = Color.DarkRed

        BlinkCycles += 1

        SOGRIDINSTRUCTIONS.Visible = Not SOGRIDINSTRUCTIONS.Visible

        ' Six ticks at 500 ms give three hide-and-show pairs in about 3 seconds. Forcing Visible
        ' afterward leaves the text showing even if a run started while it was hidden.
        If BlinkCycles >= 6 Then
            blinkTimer.Stop()
            SOGRIDINSTRUCTIONS.Visible = True
        End If

    End Sub

    Private Sub ComboBox_PreviewKeyDown(ByVal sender As Object, ByVal e As PreviewKeyDownEventArgs)

        'WHEN CURSORS IS ON COLOR COMBOBOX AND USER PRESSES ENTER KEY THEN TAB CHARACTER SENDS CURESOR TO QUANTITY COLLUMN (2)

        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Tab Then

            ' Marking the key as an input key sends Enter or Tab to the combo instead of to the
            ' form's dialog handling.
            e.IsInputKey = True

            ' Cells 0 and 2 are captured before CurrentCell moves, so they can be written back
            ' unchanged.
            Dim p As String = DgItems.Rows(GlobalRow).Cells(0).Value
            Dim Q As Single = DgItems.Rows(GlobalRow).Cells(2).Value

            If Not IsDBNull(DgItems(4, GlobalRow).Value) Then

                ' When column 4 already holds a value, focus jumps straight to cell 6 and nothing
                ' is rewritten.
                DgItems.CurrentCell = DgItems.Rows(GlobalRow).Cells(6)

            Else

                DgItems.CurrentCell = DgItems.Rows(GlobalRow).Cells(0)
                DgItems.Rows(GlobalRow).Cells(0).Value = (p)
                SendKeys.Send("{ENTER}")

                ' Cell 4 of this row is locked before focus moves to cell 2 and that value is
                ' committed with a second Enter.
                DgItems.Rows(GlobalRow).Cells(4).ReadOnly = True
                DgItems.CurrentCell = DgItems.Rows(GlobalRow).Cells(2)
                DgItems.Rows(GlobalRow).Cells(2).Value = (Q)
                SendKeys.Send("{ENTER}")

            End If

        End If

    End Sub


    ''' <summary>
    ''' Attached in DgItems_EditingControlShowing. Its body is empty, so changes to the selected
    ''' index have no effect here.
    ''' </summary>
    Private Sub ComboBox_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub


End Class
