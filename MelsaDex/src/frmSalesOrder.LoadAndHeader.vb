#Region "Imports"

Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports Telerik.Reporting
Imports Telerik.Reporting.Processing

#End Region

Partial Public Class frmSalesOrder
    Inherits System.Windows.Forms.Form

    Private WithEvents getlabor As dlgLaborDescription
    Private WithEvents SelOpnWo As dlgSelOpnWo
    Private WithEvents FindCust As dlgFindCust
    Private WithEvents payment As dlgPayment
    Private WithEvents FindPart As dlgFindPart
    Private WithEvents Msgform1 As MsgForm = New MsgForm
    Private WithEvents PrintInvoice As clsAllReports.Invoice
    Private WithEvents NewPart As dlgNewPart
    Private WithEvents LaborOptions As dlgLaborDescription
    Private WithEvents DA As OleDbDataAdapter = New OleDbDataAdapter
    Private WithEvents CMDBldr As OleDbCommandBuilder = New OleDbCommandBuilder
    Public WithEvents BSItems As BindingSource
    ''' <summary>
    ''' The blink timer works with BlinkCycles, which the constructor starts at zero.
    ''' </summary>
    Private WithEvents blinkTimer As New System.Windows.Forms.Timer

    ''' <summary>
    ''' Every state flag is set before InitializeComponent runs, so any event that fires while the
    ''' designer builds the controls sees known values. SAVED starts True, so a form with no edits
    ''' closes without a prompt.
    ''' </summary>
    Public Sub New()
        reportprocessor = New ReportProcessor
        printersettings = New PrinterSettings
        BypassActivation = False
        CMD = New OleDbCommand
        CMDR = New OleDbCommand
        DS = New DataSet
        DC = New DataSet
        Status = "NEW"
        ignore = False
        IgnoreRecalc = False
        BackFromActivate = False
        ByPassRowEnter = False
        CustomerSelected = False
        ReturnFromVisualSchedule = False
        ReturnFromNewCust = False
        ReturnFromNewVeh = False
        ReturningFromVehHistory = False
        UserExitedFindParts = False
        IgnoreMe = True
        ReturningFromNewPart = False
        selectedRowsDict = New Dictionary(Of Integer, String)
        IgnoreValidate = False
        BypassSelPart = False
        usrExitedNewPart = False
        IgnorecellEnter = False
        IsRefund = False
        IsCreditMemo = False
        nUpDown = New NumericUpDown
        SAVED = True
        BlinkCycles = 0
        IgnoreLostFocus = False
        InitializeComponent()
        ' This handler is attached by hand because the designer does not wire it.
        AddHandler DgItems.DataError, AddressOf dgitems_DataError
    End Sub

    ''' <summary>
    ''' Suppresses every DgItems data error, so a cell value the grid cannot format or parse does
    ''' not throw. For example, a color ID missing from ColorTable does not raise an exception.
    ''' </summary>
    Private Sub dgitems_DataError(ByVal sender As Object, ByVal e As DataGridViewDataErrorEventArgs)
        e.ThrowException = False
    End Sub

    Private Sub frmSalesOrder_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        ' The totals column reaches past the client area (by a digit in Mono's wider layout); under Mono
        ' the window is made as wide as the control panel above the column.
        If Type.GetType("Mono.Runtime") IsNot Nothing Then ClientSize = New Size(CtrlPanel.Right, ClientSize.Height)
        ' The items query is built once, from the Transnum in effect at load, and changing
        ' Transnum later does not change SQITEMS. Single quotes are doubled so that a transnum
        ' containing an apostrophe stays inside the SQL literal.
        SQITEMS = "SELECT * FROM SO_ITEMS where transnum = '" & Replace(Transnum, "'", "''") & "' order by tasknum"
        NewRow = False
        ' SV_INS holds the help text listing what the part-number cell accepts and the F2, F3 and
        ' F4 and ESC shortcuts.
        SV_INS = "You may type into this field any of the following:" & vbCrLf
        SV_INS &= "   An existing part number" & vbCrLf
        SV_INS &= "   A partial part number (to search by part #)" & vbCrLf
        SV_INS &= "   The word SERVICE or (F2) for a service/labor item" & vbCrLf
        SV_INS &= "   The word FREIGHT or (F3) for freight charges" & vbCrLf
        SV_INS &= "   The word SEARCH or (F4) to srch items by description" & vbCrLf
        SV_INS &= "   The ESC key, when finished entering line items"
        LoadUpDownCol()
        ColorTable = CreateColorChart()
        ' Grid column 4 is the color combo: it shows ColorName and stores ColorID in the row.
        Dim colorCol As DataGridViewComboBoxColumn = CType(DgItems.Columns(4), DataGridViewComboBoxColumn)
        If colorCol IsNot Nothing Then
            colorCol.DataSource = ColorTable
            colorCol.DisplayMember = "ColorName"
            colorCol.ValueMember = "ColorID"
        End If

        Dim sqlText As String
        Using conn As OleDbConnection = Module1.GetConnection()
            conn.Open()
            ' This first pass removes line items whose transnum has no SALESORD header and no billed
            ' SALESJOUR invoice (whose lines the invoice views and reprints read). The query
            ' is not DISTINCT, so a transnum with three item rows is checked three times; after
            ' the first delete the later checks find no header again and delete nothing more.
            sqlText = "SELECT transnum FROM SO_ITEMS"
            Using selCmd As OleDbCommand = Module1.GetCommand(sqlText, conn)
                Using adapter As OleDbDataAdapter = Module1.GetDataAdapter(sqlText, conn)
                    adapter.SelectCommand = selCmd
                    Dim dsCheck As New DataSet
                    adapter.Fill(dsCheck, "CrossCheck")
                    For Each row As DataRow In dsCheck.Tables("CrossCheck").Rows
                        Dim itemTransnum As String = row("transnum").ToString()
                        ' A single row read from the header table is enough to prove the header
                        ' exists; the row contents are never used.
                        Using billCmd As OleDbCommand = Module1.GetCommand("SELECT count(*) FROM SALESJOUR WHERE transnum = ?", conn)
                            billCmd.Parameters.AddWithValue("?", itemTransnum)
                            If billCmd.ExecuteScalar() > 0 Then Continue For
                        End Using
                        sqlText = "SELECT * FROM SALESORD WHERE transnum = ?"
                        Using chkCmd As OleDbCommand = Module1.GetCommand(sqlText, conn)
                            chkCmd.Parameters.AddWithValue("?", itemTransnum)
                            Using rdr As OleDbDataReader = chkCmd.ExecuteReader()
                                If Not rdr.Read() Then
                                    sqlText = "DELETE FROM SO_ITEMS WHERE transnum = ?"
                                    Using delCmd As OleDbCommand = Module1.GetCommand(sqlText, conn)
                                        delCmd.Parameters.AddWithValue("?", itemTransnum)
                                        delCmd.ExecuteNonQuery()
                                    End Using
                                End If
                            End Using
                        End Using
                    Next
                    ' Dropping the table lets the second pass fill a fresh CrossCheck table
                    ' without mixing in rows from this pass.
                    dsCheck.Tables.Remove("CrossCheck")
                End Using
            End Using
        End Using

        ' This second pass removes SALESORD headers that have no line items, which includes any
        ' order saved with an empty item list. For example, if items exist for A and B but headers
        ' exist for A and C, the first pass deletes B's items and this pass deletes header C.
        Using conn As OleDbConnection = Module1.GetConnection()
            conn.Open()
            sqlText = "SELECT transnum FROM SALESORD"
            Using selCmd As OleDbCommand = Module1.GetCommand(sqlText, conn)
                Using adapter As OleDbDataAdapter = Module1.GetDataAdapter(sqlText, conn)
                    adapter.SelectCommand = selCmd
                    Dim dsCheck As New DataSet
                    adapter.Fill(dsCheck, "CrossCheck")
                    For Each row As DataRow In dsCheck.Tables("CrossCheck").Rows
                        Dim orderTransnum As String = row("transnum").ToString()
                        sqlText = "SELECT * FROM SO_ITEMS WHERE transnum = ?"
                        Using chkCmd As OleDbCommand = Module1.GetCommand(sqlText, conn)
                            chkCmd.Parameters.AddWithValue("?", orderTransnum)
                            Using rdr As OleDbDataReader = chkCmd.ExecuteReader()
                                If Not rdr.Read() Then
                                    sqlText = "DELETE FROM SALESORD WHERE transnum = ?"
                                    Using delCmd As OleDbCommand = Module1.GetCommand(sqlText, conn)
                                        delCmd.Parameters.AddWithValue("?", orderTransnum)
                                        delCmd.ExecuteNonQuery()
                                    End Using
                                End If
                            End Using
                        End Using
                    Next
                    dsCheck.Tables.Remove("CrossCheck")
                End Using
            End Using
        End Using
    End Sub

    Private Sub frmSalesOrder_Activated(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated
        If BypassActivation = True Then
            BypassActivation = False
            Return
        End If
        ' When the form was opened from the customer master, CustNum is shown in a message box on
        ' each activation.
        If Calledby = "CustMast" Then
            MsgBox(CustNum, MsgBoxStyle.OkOnly)
        End If
    End Sub

    ''' <summary>
    ''' Mono hands the activation that .NET gives the open customer finder (on its Show, after its
    ''' "No Match" message, on a click into it) back to this modal screen, where it raises no
    ''' Activated after a message; so on each activation the finder's active control gets the keys.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As Message)
        MyBase.WndProc(m)
        If m.Msg = &H6 AndAlso m.WParam <> IntPtr.Zero AndAlso Modal AndAlso FindCust IsNot Nothing AndAlso FindCust.Created AndAlso Type.GetType("Mono.Runtime") IsNot Nothing Then FindCust.ActiveControl.Focus()
    End Sub

    Private Sub frmSalesOrder_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
        Using conn As OleDbConnection = Module1.GetConnection()
            conn.Open()
            ' Item rows without a part number are purged every time the form is shown, before any
            ' mode-specific setup runs.
            SQ = "DELETE FROM SO_ITEMS WHERE PARTNO IS NULL"
            Using delCmd As OleDbCommand = Module1.GetCommand(SQ, conn)
                delCmd.CommandText = SQ
                delCmd.ExecuteNonQuery()
            End Using
        End Using
        lblStatus.Text = Status
        lblRightCorner.Enabled = True
        ' The terms and writer lists are rebuilt from the database each time the form is shown, in
        ' every mode, before the mode's picker can load an order: Mono raises the picker's Shown
        ' inside its Show, where .NET raises it once this handler is done.
        FillCombos()
        ' An unrecognised StartUpMode skips all panel and dialog setup.
        Select Case StartUpMode
            ' In new-order mode the customer panel is the only active area, and CtrlPanel stays
            ' disabled until a customer is picked. The finder is placed inside CustomerBorder with
            ' fixed offsets from the form's position.
            Case "NEW"
                btnBillOut.Enabled = False
                btnBillOut.BackColor = Color.LightGray
                lblRightCorner.Text = "Enter some characters from customer name, press enter, and then use down arrow key to highlight customer.  Then press Enter."
                FindCust = New dlgFindCust
                AddOwnedForm(FindCust)
                FindCust.Left = Me.Left + CustomerBorder.Left + 20
                FindCust.Top = Me.Top + CustomerBorder.Top + 55
                FindCust.Width = 348
                FindCust.Height = 180
                FindCust.Show()
                pnlCustomer.Enabled = True
                CustomerBorder.Visible = True
                CtrlPanel.Enabled = False
                pnlReference.Enabled = False
            ' The estimate and sales order modes open the same picker with an empty customer
            ' filter. Line items are blocked through IgnorecellEnter and the instruction text
            ' until a specific record is selected.
            Case "ESTIMATES"
                btnBillOut.Enabled = False
                btnBillOut.BackColor = Color.LightGray
                SelOpnWo = New dlgSelOpnWo(StartUpMode, "")
                SelOpnWo.Show()
                IgnorecellEnter = True
                pnlCustomer.Enabled = False
                pnlReference.Enabled = False
                CtrlPanel.Enabled = True
                SOGRIDINSTRUCTIONS.Text = "CANNOT ENTER OR EDIT LINE ITEMS UNTILL YOU SELECT A SPECIFIC ESTIMATE."
                AddOwnedForm(SelOpnWo)
                SelOpnWoBorder.Visible = True
                CtrlPanelBorder.Visible = True
                SelOpnWo.Left = Me.Left + 670
                SelOpnWo.Top = Me.Top + pnlCustomer.Top + 5
                SelOpnWo.Width = 475
                SelOpnWo.Height = pnlCustomer.Height
            Case "SALESORDERS"
                btnSaveEST.Enabled = False
                btnSaveEST.BackColor = Color.LightGray
                SelOpnWo = New dlgSelOpnWo(StartUpMode, "")
                SelOpnWo.Show()
                IgnorecellEnter = True
                pnlCustomer.Enabled = False
                pnlReference.Enabled = False
                CtrlPanel.Enabled = True
                SOGRIDINSTRUCTIONS.Text = "CANNOT ENTER OR EDIT LINE ITEMS UNTILL YOU SELECT A SPECIFIC SALES ORDER."
                AddOwnedForm(SelOpnWo)
                SelOpnWoBorder.Visible = True
                CtrlPanelBorder.Visible = True
                SelOpnWo.Left = Me.Left + 670
                SelOpnWo.Top = Me.Top + pnlCustomer.Top + 5
                SelOpnWo.Width = 475
                SelOpnWo.Height = pnlCustomer.Height
            ' In billed mode the save, bill-out and delete buttons are only greyed and relabelled
            ' "Inactive" here; their Enabled state is left unchanged. The customer finder is shown
            ' even though pnlCustomer is disabled, since an invoice can be reached either by its
            ' number in txtBillNo or by choosing a customer.
            Case "BILLED"
                btnAddCustomer.Visible = False
                btnSaveEST.ForeColor = Color.Gray
                btnSaveEST.Text = "Inactive"
                btnBillOut.ForeColor = Color.Gray
                btnBillOut.Text = "Inactive"
                btnSaveSo.ForeColor = Color.Gray
                btnSaveSo.Text = "Inactive"
                btnDeleteSO.ForeColor = Color.Gray
                lblRightCorner.Text = "Enter the invoice number above, or use the left panel select a customer."
                txtBillNo.Visible = True
                FindCust = New dlgFindCust
                AddOwnedForm(FindCust)
                FindCust.Left = Me.Left + CustomerBorder.Left + 20
                FindCust.Top = Me.Top + CustomerBorder.Top + 55
                FindCust.Width = 348
                FindCust.Height = 180
                FindCust.Show()
                pnlCustomer.Enabled = False
                CustomerBorder.Visible = True
                CtrlPanel.Enabled = False
                SelOpnWoBorder.Visible = True
                pnlReference.Enabled = False
        End Select
    End Sub

    ''' <summary>
    ''' Mono's Close validates every child, and the totals boxes show currency text ("$25.00") that
    ''' their bindings cannot read back, so the screen never closed; .NET's Close validates only the
    ''' active control, and so does this.
    ''' </summary>
    Public Overrides Function ValidateChildren() As Boolean
        Return Validate()
    End Function

    ''' <summary>
    ''' This exit always asks for confirmation, whatever the SAVED flag says, and answering No
    ''' leaves the form open.
    ''' </summary>
    Private Sub btnExit1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExit1.Click
        SV = "If you select to exit, any changes in items or discount will be lost. The alternative is first click SAVE. Do you wish to continue?"
        If MsgBox(SV, MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Return
        End If
        lblMyExit_Click(Me, Nothing)
        ClearDialogForms()
        Close()
    End Sub

    ''' <summary>
    ''' This exit asks only when SAVED is False. The warning names the transnum because the header
    ''' row stays in the database even when the user leaves without saving.
    ''' </summary>
    Private Sub btnExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExit.Click
        ' The flag is set before the prompt, so it is already True even if the user then answers
        ' No.
        IgnoreLostFocus = True
        If Not SAVED Then
            SV = "If you exit prior to saving, any changes to the item list will be lost. However, THE SALES ORDER '" & Transnum & "' WILL CONTINUE TO EXIST; Delete as necessary.  Do you wish to continue?"
            If MsgBox(SV, MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                Return
            End If
        End If
        lblMyExit_Click(Me, Nothing)
        ClearDialogForms()
        Close()
    End Sub

    Private Sub FillCombos()
        Using conn As OleDbConnection = Module1.GetConnection()
            conn.Open()
            cmbSOTerms.Items.Clear()
            ' Terms come from every SETUPTBL row in the TERMS group, in whatever order the
            ' database returns them.
            Dim sqlText As String = "SELECT txtstr FROM SETUPTBL WHERE GroupName = 'TERMS'"
            Using termsCmd As OleDbCommand = Module1.GetCommand(sqlText, conn)
                Using rdr As OleDbDataReader = termsCmd.ExecuteReader()
                    While rdr.Read()
                        cmbSOTerms.Items.Add(rdr("txtstr").ToString())
                    End While
                End Using
            End Using
            sqlText = "SELECT YESNO FROM SETUPTBL WHERE GroupName = 'AUTODROP'"
            Using dropCmd As OleDbCommand = Module1.GetCommand(sqlText, conn)
                Using rdr As OleDbDataReader = dropCmd.ExecuteReader()
                    ' Only the first AUTODROP row is read; if there is none, AutoDrop keeps
                    ' whatever value it already had.
                    If rdr.Read() Then
                        AutoDrop = Convert.ToBoolean(rdr("YESNO"))
                    End If
                End Using
            End Using
            cmbWritBy.Items.Clear()
            ' Clearing the text as well as the items means no writer from an earlier load stays
            ' selected.
            cmbWritBy.Text = ""
            ' Only employees in the 'Srv Writ' department are offered as writers, listed by their
            ' time-card name.
            sqlText = "SELECT TimeCardName FROM EMPLMAST WHERE EmplDept = 'Srv Writ'"
            Using writCmd As OleDbCommand = Module1.GetCommand(sqlText, conn)
                Using rdr As OleDbDataReader = writCmd.ExecuteReader()
                    While rdr.Read()
                        cmbWritBy.Items.Add(rdr("TimeCardName").ToString())
                    End While
                End Using
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' The open finder is closed first in every case. An empty er means no customer was chosen, so
    ''' a new finder is opened in the same place and the method returns.
    ''' </summary>
    Public Sub FindCust_UserAction(ByVal er As String, ByVal selected As Boolean) Handles FindCust.UserAction
        If FindCust IsNot Nothing Then
            FindCust.Close()
        End If
        If er = "" Then
            FindCust = New dlgFindCust
            AddOwnedForm(FindCust)
            FindCust.Left = Me.Left + CustomerBorder.Left + 20
            FindCust.Top = Me.Top + CustomerBorder.Top + 55
            FindCust.Width = 348
            FindCust.Height = 180
            FindCust.Show()
            Return
        End If
        CustNum = er
        Using conn As OleDbConnection = Module1.GetConnection()
            conn.Open()
            ' The customer number is embedded with its quotes doubled. Fill adds rows to DS's
            ' CUSTMAST table, and the lines below read row 0 of that table, which DataSet looks up
            ' by name without regard to case.
            SQCUST = "Select * FROM custmast where custnum = '" & Replace(er, "'", "''") & "'"
            Using custAdapter As OleDbDataAdapter = Module1.GetDataAdapter(SQCUST, conn)
                custAdapter.Fill(DS, "CUSTMAST")
            End Using
        End Using
        CustNum = CStr(DS.Tables("custmast").Rows(0)("custnum"))
        billname = CStr(DS.Tables("custmast").Rows(0)("billname"))
        CustLaborDisc = CSng(DS.Tables("custmast").Rows(0)("labordisc"))
        CustPartsDisc = CSng(DS.Tables("custmast").Rows(0)("partsdisc"))
        TaxCode = CStr(DS.Tables("custmast").Rows(0)("taxcode"))
        ' TaxRate is resolved from the customer's tax code at the moment of selection, so later
        ' edits to the customer record do not affect it.
        TaxRate = CSng(GetTaxRate(TaxCode))
        ArBal = CDec(DS.Tables("custmast").Rows(0)("ArBal"))
        Terms = CStr(DS.Tables("custmast").Rows(0)("paymentterms"))
        ' The customer's payment terms are pushed into the terms combo, even when that text is not
        ' one of the listed items.
        cmbSOTerms.Text = Terms
        BindCustmast()
        RemoveOwnedForm(FindCust)
        pnlCustomer.Enabled = False
        CustomerBorder.Visible = False
        btnAddCustomer.Visible = False
        ' In billed mode, picking a customer leads to an invoice picker filtered by CustNum, and
        ' control then passes to that dialog. Every other mode continues straight into
        ' CompleteNewSetup.
        If StartUpMode = "BILLED" Then
            SelOpnWo = New dlgSelOpnWo(StartUpMode, CustNum)
            SelOpnWo.Left = Me.Left + 670
            SelOpnWo.Top = Me.Top + pnlCustomer.Top + 5
            SelOpnWo.Width = 475
            SelOpnWo.Height = pnlCustomer.Height
            SelOpnWo.Show()
            CtrlPanel.Enabled = True
            CtrlPanelBorder.Visible = True
        Else
            CompleteNewSetup()
        End If
    End Sub

    ''' <summary>
    ''' Starts the order for the picked customer: draws its transaction number, writes its salesord
    ''' header (customer, terms, tax, zero amounts, status NEW), so the order exists from here on,
    ''' readies its empty so_items table, binds header, totals and grid, and opens the reference
    ''' panel, with its border, at the date.
    ''' </summary>
    Private Sub CompleteNewSetup()
        Transnum = NextNum("JOURNAL", True)
        ' Nothing matches the new number yet; the fill brings the tables' columns.
        FillOrder()
        Dim header As DataRow = DS.Tables("salesord").NewRow
        With header
            .Item("transnum") = Transnum
            .Item("custnum") = CustNum
            .Item("transtype") = Status
            .Item("status") = Status
            .Item("SOterms") = Terms
            .Item("taxcode") = TaxCode
            .Item("taxrate") = TaxRate
            .Item("deposit") = 0
            .Item("parts") = 0
            .Item("labor") = 0
            .Item("freight") = 0
            .Item("discount") = 0
            .Item("discountperc") = 0
            .Item("salestax") = 0
            .Item("totalinv") = 0
            .Item("baldue") = 0
            .Item("amtpaid") = 0
            .Item("credit") = 0
            .Item("unpaid") = 0
        End With
        DS.Tables("salesord").Rows.Add(header)
        LastTaskNum = 0
        BindReference()
        BindTotals()
        BSItems = New BindingSource
        BSItems.DataSource = DS.Tables("so_items")
        DgItems.DataSource = BSItems
        SaveAll()
        lblStatus.Text = Status
        pnlReference.Enabled = True
        CtrlPanel.Enabled = True
        btnDeposit.Enabled = True
        ReferenceBorder.Visible = True
        lblRightCorner.Text = "Enter the date, who wrote it, the terms and any PO, then proceed to the item list."
        txtOrigDate.Focus()
    End Sub

    ''' <summary>
    ''' Fills the order Transnum's salesord header and its so_items into DS. SaveAll's command
    ''' builder writes the header back through SQWKOR.
    ''' </summary>
    Private Sub FillOrder()
        SQWKOR = "SELECT * FROM SALESORD"
        Using conn As OleDbConnection = Module1.GetConnection()
            conn.Open()
            SQ = "SELECT * FROM SALESORD WHERE transnum = ?"
            Using adapter As OleDbDataAdapter = Module1.GetDataAdapter(SQ, conn)
                adapter.SelectCommand.Parameters.AddWithValue("?", Transnum)
                adapter.Fill(DS, "salesord")
            End Using
            SQ = "SELECT * FROM SO_ITEMS WHERE transnum = ? order by tasknum"
            Using adapter As OleDbDataAdapter = Module1.GetDataAdapter(SQ, conn)
                adapter.SelectCommand.Parameters.AddWithValue("?", Transnum)
                adapter.Fill(DS, "so_items")
            End Using
        End Using
    End Sub

    ''' <summary>
    ''' The reference entries run date, writer, terms, PO, then "Proceed to Item List". Each one
    ''' stores its value in the order's salesord row and moves the entry on; a list opens on focus
    ''' while empty, and the panel's border shows while its fields are being entered.
    ''' </summary>
    Private Sub txtOrigDate_ReturnDate(ByVal DateOut As Date, ByVal ValidDate As Boolean, ByVal Future As Boolean, ByVal BackDate As Boolean) Handles txtOrigDate.ReturnDate
        If ValidDate Then
            txtOrigDate.Text = DateOut
            DS.Tables("salesord").Rows(0).Item("originaldate") = DateOut
            cmbWritBy.Focus()
            Exit Sub
        End If
        MsgBox("Invalid Date")
        txtOrigDate.Focus()
    End Sub

    Private Sub txtOrigDate_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtOrigDate.LostFocus
        If IsDate(txtOrigDate.Text) Then DS.Tables("salesord").Rows(0).Item("originaldate") = CDate(txtOrigDate.Text)
    End Sub

    Private Sub cmbWritBy_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles cmbWritBy.GotFocus
        ReferenceBorder.Visible = True
        If cmbWritBy.Text = "" Then cmbWritBy.DroppedDown = True
    End Sub

    Private Sub cmbWritBy_DropDownClosed(ByVal sender As Object, ByVal e As EventArgs) Handles cmbWritBy.DropDownClosed
        cmbWritBy.Text = cmbWritBy.SelectedItem
        DS.Tables("salesord").Rows(0).Item("wrtby") = cmbWritBy.Text
        cmbSOTerms.Focus()
    End Sub

    ''' <summary>
    ''' Enter only moves focus; LostFocus then stores the typed text.
    ''' </summary>
    Private Sub cmbWritBy_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles cmbWritBy.KeyDown
        If e.KeyData = Keys.Enter Then cmbSOTerms.Focus()
    End Sub

    Private Sub cmbWritBy_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles cmbWritBy.LostFocus
        DS.Tables("salesord").Rows(0).Item("wrtby") = cmbWritBy.Text
    End Sub

    Private Sub cmbSOTerms_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles cmbSOTerms.GotFocus
        ReferenceBorder.Visible = True
        If cmbSOTerms.Text = "" Then cmbSOTerms.DroppedDown = True
    End Sub

    Private Sub cmbSOTerms_DropDownClosed(ByVal sender As Object, ByVal e As EventArgs) Handles cmbSOTerms.DropDownClosed
        cmbSOTerms.Text = cmbSOTerms.SelectedItem
        DS.Tables("salesord").Rows(0).Item("SOterms") = cmbSOTerms.Text
        txtPo.Focus()
    End Sub

    Private Sub cmbSOTerms_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles cmbSOTerms.KeyDown
        If e.KeyData = Keys.Enter Then txtPo.Focus()
    End Sub

    Private Sub cmbSOTerms_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles cmbSOTerms.LostFocus
        DS.Tables("salesord").Rows(0).Item("SOterms") = cmbSOTerms.Text
    End Sub

    Private Sub txtPo_UsrEntry(ByVal Ctrl As Object, ByVal er As String) Handles txtPo.UsrEntry
        DS.Tables("salesord").Rows(0).Item("po") = er
        GoToItemList.Focus()
    End Sub

    Private Sub txtPo_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles txtPo.LostFocus
        DS.Tables("salesord").Rows(0).Item("po") = txtPo.Text
    End Sub

    ''' <summary>
    ''' Once the required reference fields are in, the border moves to the item grid, which opens
    ''' with the entry help, on a first blank line when the order has none.
    ''' </summary>
    Private Sub GoToItemList_Click(ByVal sender As Object, ByVal e As EventArgs) Handles GoToItemList.Click
        If Not CheckRequiredBoxes() Then Exit Sub
        IgnoreLostFocus = True
        ReferenceBorder.Visible = False
        ItemBorder.Visible = True
        SOGRIDINSTRUCTIONS.Text = SV_INS
        DgItems.Enabled = True
        DgItems.Focus()
        If DS.Tables("so_items").Rows.Count = 0 Then
            dgItems_UserAddDRow(0)
        Else
            DgItems.CurrentCell = DgItems(0, 0)
        End If
    End Sub

End Class
