Imports MyCtrlLibrary
Imports MyGridLibrary
Imports System.Data.OleDb
Imports System.Configuration.ConfigurationManager
Imports System.Configuration.ConfigurationSettings
Imports System.ComponentModel

Public Class frmPartReceipts
    ''' <summary>
    ''' Holds the instruction text built at load and shown beside the parts entry panel.
    ''' </summary>
    Dim SV As String
    Dim ReturningFromWorkOrder As Boolean = False
    Dim ReturningFromNewPart As Boolean = False
    Public WithEvents NewPart As dlgNewPart
    ''' <summary>
    ''' One adapter, dataset and command are shared by every query on the form, so each query clears
    ''' the command's parameters and resets its text before it runs.
    ''' </summary>
    Private WithEvents DA As New OleDbDataAdapter
    Dim DS As New DataSet
    Dim SQpart As String
    Private WithEvents CmdBldr As New OleDbCommandBuilder
    Dim CMD As New OleDbCommand
    Private WithEvents FindVend As New dlgFindVend("VENDORS")
    ''' <summary>
    ''' Set only by the part searches, this is the value PutInDataGrid writes into the syspartid
    ''' column of each new line; PostIt inserts each line's own value.
    ''' </summary>
    Dim Reader As OleDbDataReader
    Public syspartid As Long
    Private WithEvents FindPart As dlgFindPart2
    Dim VendNum As String
    Dim VendName As String
    Dim VendType As String
    Dim VendTerms As String
    Dim Discount As Single
    Dim Pono As String
    Dim Frt_adj As Decimal
    Dim Sublet As Decimal
    Dim TotalInvoice As Decimal
    Dim TransDate As Date
    Dim WoNum As String
    Dim Quantity As Integer
    Dim CountChange As Integer
    Dim Costea As Decimal
    Dim PriceType As String
    ''' <summary>
    ''' Receiver number taken when the vendor is chosen; every partstraffic row inserted by PostIt
    ''' carries it.
    ''' </summary>
    Dim ReceiverId As String
    Dim SQ As String
    Dim SQtraf As String
    Public PartNo As String
    Dim PartName As String
    Dim DueDate As Date
    Dim DiscDate As Date
    Dim Refnum As String
    Dim SrchStr As String
    ''' <summary>
    ''' Set by PostIt; btnPostClose_Click closes the form only when it is zero.
    ''' </summary>
    Dim Variance As Decimal

    Private Sub frmPartReceipts_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SV = "If you expect to find the part in the system, you may enter any number "
        SV += "of sequential characters into the part number (or description) "
        SV += "field, in attempt to locate the part.  A drop-down will give you "
        SV += "the option of selecting from a list of items that match your entry.  "
        SV += "If no matches are found, you will have the opportunity to post the "
        SV += "item as a new part number." & vbCrLf & vbCrLf
        SV += "If you expect that the part will not be located, then you should "
        SV += "enter the entire part number, as this will eliminate the need to "
        SV += "enter the number again when the ADD NEW PARTS window is displayed." & vbCrLf & vbCrLf
        SV += "PRESS ESCAPE WHEN YOU HAVE FINISHED ENTERING ALL THE PARTS."
        Me.lblInstructions.Text = SV
    End Sub

    ''' <summary>
    ''' The vendor search dialog opens as soon as the form appears, because every later step needs
    ''' VendNum and VendName.
    ''' </summary>
    Private Sub frmPartReceipts_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        FindVend = New dlgFindVend("VENDOR")
        FindVend.Left = Me.Left + 50
        FindVend.Top = Me.Top + 33
        FindVend.Visible = True
    End Sub

    ''' <summary>
    ''' Vendor selection starts the receipt: the vendor's terms are read, a receiver number is
    ''' drawn, and the partstraffic table that the grid binds to is loaded for it.
    ''' </summary>
    Private Sub FindVend_UserSelect(ByVal vendno As Object, ByVal _vendname As Object, ByVal vendtyp As Object) Handles FindVend.UserSelect
        Me.txtVendNum.Text = vendno
        VendNum = vendno
        Me.txtVendName.Text = _vendname
        VendName = _vendname
        SQ = "select vendterms from vendmast where vendnum = ?"
        CMD.CommandText = SQ
        CMD.Parameters.Clear()
        AddParam(VendNum)
        CMD.Connection = CONN
        CONN.Open()
        Dim rs As OleDbDataReader = CMD.ExecuteReader
        ' If the vendor has no vendmast row, VendTerms keeps its earlier value, which is Nothing
        ' on first use.
        If rs.Read Then
            VendTerms = rs.Item("vendterms")
        End If
        rs.Close()
        FindVend.Close()
        Me.RemoveOwnedForm(FindVend)
        ' The receiver number is drawn before the partstraffic fill, because the fill selects rows
        ' for that number.
        ReceiverId = NextNum("RECEIVER", True)
        SQtraf = "select * from partstraffic where receiverid = ?"
        CMD.CommandText = SQtraf
        CMD.Parameters.Clear()
        AddParam(ReceiverId)
        CMD.Connection = CONN
        DA.SelectCommand = CMD
        ' The fill gives the grid the partstraffic columns; PutInDataGrid adds new rows to this
        ' same in-memory table.
        DA.Fill(DS, "partstraffic")
        CONN.Close()
        dgTraffic.DataSource = DS.Tables("partstraffic")
        CONN.Close()
    End Sub

    ''' <summary>
    ''' Header entry follows a fixed order: the invoice number moves focus to the date, and the PO
    ''' number reveals the parts panel, so parts can't be entered before a PO number is given.
    ''' </summary>
    Private Sub txtTransNum_UsrEntry(ByVal Ctrl As Object, ByVal er As String) Handles txtTransNum.UsrEntry, txtPOnum.UsrEntry
        Select Case CType(Ctrl, TextBox).Name
            Case "txtTransNum"
                Refnum = er
                Me.txtTransNum.Text = er
                SmartDate1.Focus()
            Case "txtPOnum"
                Me.Pono = er
                Me.txtPOnum.Text = er
                pnlParts.Visible = True
                Me.txtPartNum.Focus()
        End Select
    End Sub

    ''' <summary>
    ''' The invoice date becomes the receipt's date, and its due date follows from the vendor's
    ''' terms (cut-off day 31, as payables uses when a vendor has none); focus then moves to the PO.
    ''' </summary>
    Private Sub SmartDate1_ReturnDate(ByVal DateOut As Date, ByVal ValidDate As Boolean, ByVal Future As Boolean, ByVal BackDate As Boolean) Handles SmartDate1.ReturnDate
        If ValidDate Then
            SmartDate1.Text = DateOut
            TransDate = DateOut
            DueDate = GetDueDate(VendTerms, TransDate, 31)
            txtPOnum.Focus()
        Else
            MsgBox("Invalid Date") : SmartDate1.Text = "" : SmartDate1.Focus()
        End If
    End Sub

    Private Sub txtPartNum_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPartNum.GotFocus
        Me.txtQuantity.Text = ""
    End Sub

    ''' <summary>
    ''' One handler covers the whole part line: the part number loads or searches for the part, the
    ''' unit cost moves focus to quantity, and the quantity adds the line to the grid.
    ''' </summary>
    Private Sub txtPartNum_UsrEntry(ByVal Ctrl As Object, ByVal er As String) Handles txtPartNum.UsrEntry, txtQuantity.UsrEntry, txtUnitCost.UsrEntry, txtUnitMeas.UsrEntry, txtPartName.UsrEntry
        Select Case CType(Ctrl, TextBox).Name
            Case "txtPartNum"
                ' First, attempt to find a match for the the part no. entered by the user.
                If CONN.State = ConnectionState.Closed Then
                    CONN.Open()
                End If
                ' The earlier lookup's table is removed so that Fill builds a fresh ITEMLIST
                ' holding only this match.
                If DS.Tables.Contains("ITEMLIST") Then
                    DS.Tables.Remove("ITEMLIST")
                End If
                SrchStr = txtPartNum.Text
                SQ = "Select * from ITEMLIST where partno = ?"
                CMD.Connection = CONN
                CMD.CommandText = SQ
                CMD.Parameters.Clear()
                AddParam(SrchStr)
                DA.SelectCommand = CMD
                If CONN.State = ConnectionState.Closed Then
                    CONN.Open()
                End If
                DA.Fill(DS, "ITEMLIST")
                CONN.Close()
                ' An exact match fills the part fields and skips the search dialog; with no match,
                ' the dialog is shown modally with the vendor and the typed text.
                If DS.Tables("ITEMLIST").Rows.Count > 0 Then
                    ' CInt fails here if syspartid is empty, and Long values outside the Integer
                    ' range overflow.
                    syspartid = CInt(DS.Tables("ITEMLIST").Rows(0)("syspartid").ToString)
                    PartNo = DS.Tables("ITEMLIST").Rows(0)("partno").ToString
                    txtPartName.Text = DS.Tables("ITEMLIST").Rows(0)("partname").ToString
                    txtUnitMeas.Text = DS.Tables("ITEMLIST").Rows(0)("unitmeas").ToString
                    chkStockItem.Checked = DS.Tables("ITEMLIST").Rows(0)("stockitem").ToString
                    txtUnitCost.Text = DS.Tables("ITEMLIST").Rows(0)("lastcost").ToString
                    txtUnitCost.Focus()
                Else
                    FindPart = New dlgFindPart2(VendNum, VendName, txtPartNum.Text)
                    Me.AddOwnedForm(FindPart)
                    FindPart.Left = Me.Left + 660
                    FindPart.Top = Me.Top + 15
                    FindPart.ShowDialog()
                    SV = "Select from list or press F1 to post as new part, or try different part no."
                End If
            Case "txtUnitCost"
                ' Costea takes the currency-formatted text, so a typed 12.5 is stored as 12.50.
                Me.txtUnitCost.Text = Format(txtUnitCost.Text, "currency")
                Costea = Format(txtUnitCost.Text, "currency")
                txtQuantity.Focus()
            Case "txtQuantity"
                ' An empty quantity leaves CountChange at its last value, so the new line reuses
                ' the previous count.
                If txtQuantity.Text <> "" Then
                    CountChange = txtQuantity.Text
                End If
                Call PutInDataGrid()
        End Select
    End Sub

    ''' <summary>
    ''' Assigning Text inside TextChanged raises the event again; the loop ends once formatting
    ''' leaves the text unchanged.
    ''' </summary>
    Private Sub txtUnitCost_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtUnitCost.TextChanged
        If Not Me.txtUnitCost.Focused Then Me.txtUnitCost.Text = Format(Me.txtUnitCost.Text, "currency")
    End Sub

    ''' <summary>
    ''' A part chosen in the search dialog is reloaded from ITEMLIST by exact part number, and its
    ''' fields are filled the same way as an exact match typed by the user.
    ''' </summary>
    Private Sub FindPart_usrSelectedPart(ByVal er As String) Handles FindPart.usrSelectedPart
        FindPart.Close()
        Me.PartNo = er
        If DS.Tables("ITEMLIST") IsNot Nothing Then
            DS.Tables("ITEMLIST").Rows.Clear()
        End If
        SQpart = "select * from ITEMLIST where partno = ?"
        CMD.CommandText = SQpart
        CMD.Parameters.Clear()
        AddParam(er)
        DA.SelectCommand = CMD
        If CONN.State = ConnectionState.Closed Then
            CONN.Open()
        End If
        DA.Fill(DS, "ITEMLIST")
        ' Rows(0) assumes the chosen part number exists in ITEMLIST; an empty result throws here.
        syspartid = DS.Tables("ITEMLIST").Rows(0).Item("syspartid")
        PartNo = DS.Tables("ITEMLIST").Rows(0).Item("partno")
        Me.txtPartNum.Text = DS.Tables("ITEMLIST").Rows(0).Item("partno")
        Me.txtPartName.Text = DS.Tables("ITEMLIST").Rows(0).Item("partname")
        Me.txtUnitMeas.Text = DS.Tables("ITEMLIST").Rows(0).Item("UnitMeas")
        Me.txtUnitCost.Text = Format(DS.Tables("ITEMLIST").Rows(0).Item("lastcost"), "currency")
        Me.chkStockItem.Checked = DS.Tables("ITEMLIST").Rows(0).Item("stockitem")
        CONN.Close()
        ' Focus moves to the unit cost 240 ms later, from Timer1_Tick, instead of right away in
        ' this handler.
        Timer1.Interval = 240
        Timer1.Start()
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        txtUnitCost.Focus()
    End Sub

    ''' <summary>
    ''' Escaping the search grid throws away the typed part number so the user can try another.
    ''' </summary>
    Private Sub FindPart_usrEscapedGrid() Handles FindPart.usrEscapedGrid
        FindPart.Close()
        Me.txtPartNum.Text = ""
        Me.txtPartNum.Focus()
    End Sub

    ''' <summary>
    ''' Escape on the part number ends part entry; the freight, sublet and total fields open only
    ''' when at least one line exists, otherwise the form closes.
    ''' </summary>
    Private Sub txtPartNum_UsrEscape(ByVal Ctrl As Object) Handles txtPartNum.UsrEscape
        If Me.dgTraffic.RowCount > 0 Then
            txtFrt_adj.Enabled = True
            txtSublet.Enabled = True
            txtTotalInvoice.Enabled = True
            txtFrt_adj.Focus()
        Else
            MsgBox("No items received.")
            Me.Close()
        End If

    End Sub

    ''' <summary>
    ''' Adds the pending line to the in-memory partstraffic table only; nothing reaches the database
    ''' until PostIt runs.
    ''' </summary>
    Sub PutInDataGrid()
        Dim DR As DataRow
        ' add a new row to the partstraffic table
        DR = DS.Tables("partstraffic").NewRow()
        ' assign values to the newrow
        DR.Item("transdate") = TransDate
        DR.Item("partNo") = PartNo
        DR.Item("syspartid") = syspartid
        DR.Item("transtype") = "PURCHASE"
        DR.Item("vendnum") = VendNum
        DR.Item("pono") = Pono
        DR.Item("refnum") = Refnum
        DR.Item("countchange") = CountChange

        DR.Item("costea") = Costea
        ' Extended cost is unit cost times count, e.g. 4 at 2.50 gives 10.00; SumGrid then adds
        ' this column into lblExtCost.
        DR.Item("ExtCost") = Costea * CountChange
        DS.Tables("partstraffic").Rows.Add(DR)
        Me.dgTraffic.DataSource = DS.Tables("partstraffic")
        Call SumGrid()
        Me.txtPartNum.Text = ""
        Me.txtPartName.Text = ""
        Me.txtUnitCost.Text = ""
        Me.txtUnitMeas.Text = ""
        ' This clears the current part number before the next
        ' part is entered.
        PartNo = ""
        ' PartNo is reset and focus returns to the part number, so the next line starts clean.
        txtPartNum.Focus()
        ' No cell of the grid is left highlighted (Mono sets no current cell for added rows).
        dgTraffic.ClearSelection()
    End Sub

    Private Sub lblMyExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblMyExit.Click
        If FindVend IsNot Nothing Then
            FindVend.Close()
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Freight, sublet and total are entered in that order; each value goes into its Decimal field,
    ''' and the focus chain ends on the post button.
    ''' </summary>
    Private Sub txtFrt_adj_UsrEntry(ByVal Ctrl As Object, ByVal er As String) Handles txtFrt_adj.UsrEntry, txtSublet.UsrEntry, txtTotalInvoice.UsrEntry
        Select Case CType(Ctrl, TextBox).Name
            Case "txtFrt_adj"
                Frt_adj = er
                Me.txtFrt_adj.Text = Frt_adj
                Me.txtSublet.Focus()
            Case "txtSublet"
                Sublet = er
                Me.txtSublet.Text = Sublet
                Me.txtTotalInvoice.Focus()
            Case "txtTotalInvoice"
                TotalInvoice = er
                Me.txtTotalInvoice.Text = TotalInvoice
                Me.btnPostClose.Focus()
        End Select
    End Sub

    ''' <summary>
    ''' The invoice number is checked before posting; the form closes only when PostIt reset
    ''' Variance to zero, so a mismatch leaves it open for correction.
    ''' </summary>
    Private Sub btnPostClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPostClose.Click
        If txtTransNum.Text = "" Then
            MsgBox("Invoice Number Is Required")
            Me.txtTransNum.Focus()
            Exit Sub
        End If
        PostIt()
        If Variance = 0 Then
            Me.Close()
        End If

    End Sub
    Private Sub btnPostNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PostIt()
    End Sub
    ''' <summary>
    ''' Writes the whole receipt on the shared connection: stock updates, traffic rows, payables
    ''' entries, purchase journal and vendor balance, in that order and with no transaction.
    ''' </summary>
    Private Sub PostIt()
        ' Variance is invoice total plus freight minus sublet minus line items; e.g. a total of
        ' 110, freight 10 and sublet 5 need line items of 115 for a zero variance.
        Variance = TotalInvoice + Frt_adj - Sublet - CDec(lblExtCost.Text)
        If Variance <> 0 Then
            MsgBox("Total invoice must match the invoice and equal sum of line items. Off by " & Variance.ToString("c"))
            ' On a mismatch the total is cleared and nothing has been written yet, so the user can
            ' re-enter the total and post again.
            txtTotalInvoice.Text = ""
            txtTotalInvoice.Focus()
            Exit Sub
        End If
        Refnum = txtTransNum.Text
        ' These locals hide the form fields of the same names for the rest of the method.
        Dim PartNo As String
        Dim Quantity As Integer
        Dim CostEach As Decimal
        Dim ExtCost As Decimal
        Dim RowNum As Integer
        If CONN.State = ConnectionState.Closed Then
            CONN.Open()
        End If


        ' Each line updates its ITEMLIST part by part number: last purchase date, on-hand count
        ' raised by the quantity received, and last cost.
        For Each Row As DataRow In DS.Tables("partstraffic").Rows

            ' Update the lastpurdate in ITEMLIST

            SQ = "update ITEMLIST set lastpurdate = ?" &
                " where partno = ?"
            CMD.CommandText = SQ
            CMD.Parameters.Clear()
            AddParam(CStr(TransDate))
            AddParam(Row.Item("partno"))
            CMD.ExecuteNonQuery()

            ' Update the onhand count on ITEMLIST

            SQ = "update ITEMLIST set onhand = onhand + ?" &
            " where partno = ?"
            CMD.CommandText = SQ
            CMD.Parameters.Clear()
            AddParam(Row.Item("countchange"))
            AddParam(Row.Item("partno"))
            CMD.ExecuteNonQuery()


            ' Update the lastcost on ITEMLIST

            SQ = "update ITEMLIST set lastcost = ?" &
            " where partno = ?"
            CMD.CommandText = SQ
            CMD.Parameters.Clear()
            AddParam(Row.Item("costea"))
            AddParam(Row.Item("partno"))
            CMD.ExecuteNonQuery()

        Next
        ' Traffic rows are read from the grid cells, which show the bound partstraffic rows, so
        ' edits made through btnEdit are included.
        For RowNum = 0 To Me.dgTraffic.Rows.Count - 1
            PartNo = dgTraffic.Rows(RowNum).Cells("column1").Value
            Quantity = dgTraffic.Rows(RowNum).Cells("column2").Value
            CostEach = dgTraffic.Rows(RowNum).Cells("column4").Value
            ExtCost = dgTraffic.Rows(RowNum).Cells("column7").Value
            SQ = "insert into partstraffic(transdate,syspartid,transtype,vendnum,pono,partno,countchange,costea,extcost, refnum, receiverid) VALUES"
            SQ += "(?,?,'PURCHASE',?,?,?," _
            & "?,?,?,?,?)"
            CMD.CommandText = SQ
            CMD.Parameters.Clear()
            AddParam(CStr(TransDate))
            AddParam(CType(dgTraffic.Rows(RowNum).DataBoundItem, DataRowView).Item("syspartid"))
            AddParam(VendNum)
            AddParam(Pono)
            AddParam(PartNo)
            AddParam(Quantity)
            AddParam(CostEach)
            AddParam(ExtCost)
            ' A space is appended to the reference number on every partstraffic insert.
            AddParam(Refnum & " ")
            AddParam(ReceiverId)
            CMD.ExecuteNonQuery()

        Next RowNum
        Dim Jornum As String
        ' One journal number is shared by all PostPayables entries and the PURCHASEJOUR row of
        ' this receipt.
        Jornum = NextNum("JOURNAL", True)
        Dim acval As Decimal
        If CONN.State = ConnectionState.Closed Then
            CONN.Open()
        End If
        ' First add a credit for the sum of the lineitems
        acval = TotalInvoice - Sublet + Frt_adj
        SQ = "insert into PostPayables(jornum, EntityNum,TransType,Transnum,Transdate,Actnum,Actname,Actval,Poststat,compname) values"
        SQ += "(?,"
        SQ += "?,'Purchase',"
        SQ += "?,"
        SQ += "?,'500','Merchandise Purchased',"
        SQ += "?,'PENDING',?)"
        CMD.CommandText = SQ
        CMD.Parameters.Clear()
        AddParam(Jornum)
        AddParam(VendNum)
        AddParam(Refnum)
        AddParam(CStr(TransDate))
        AddParam(acval)
        AddParam(My.Computer.Name)
        CMD.ExecuteNonQuery()
        ' Now, add a debit to ap
        SQ = "insert into PostPayables(jornum, EntityNum,TransType,Transnum,Transdate,Actnum,Actname,Actval,Poststat,compname) values"
        SQ += "(?,"
        SQ += "?,'Purchase',"
        SQ += "?,"
        SQ += "?,'201','Accounts Payable',"
        SQ += "?,'PENDING',?)"
        CMD.CommandText = SQ
        CMD.Parameters.Clear()
        AddParam(Jornum)
        AddParam(VendNum)
        AddParam(Refnum)
        AddParam(CStr(TransDate))
        ' The payables entry is the negated invoice total, the opposite sign of the merchandise
        ' entry.
        AddParam(TotalInvoice * -1)
        AddParam(My.Computer.Name)
        CMD.ExecuteNonQuery()
        ' If necessary, add an additional credit for frt/adj
        If Frt_adj > 0 Then
            acval = Frt_adj
            SQ = "insert into PostPayables(jornum, EntityNum,TransType,Transnum,Transdate,Actnum,Actname,Actval,Poststat,compname) values"
            SQ += "(?,"
            SQ += "?,'Purchase',"
            SQ += "?,"
            SQ += "?,'509','Incomming Frt & Adj Costs',"
            SQ += "?,'PENDING',?)"
            CMD.CommandText = SQ
            CMD.Parameters.Clear()
            AddParam(Jornum)
            AddParam(VendNum)
            AddParam(Refnum)
            AddParam(CStr(TransDate))
            AddParam(acval)
            AddParam(My.Computer.Name)
            CMD.ExecuteNonQuery()
        End If
        ' If necessary, add an additional credit for sublet

        If Sublet > 0 Then
            acval = Sublet
            SQ = "insert into PostPayables(jornum, EntityNum,TransType,Transnum,Transdate,Actnum,Actname,Actval,Poststat,compname) values"
            SQ += "(?,"
            SQ += "?,'Purchase',"
            SQ += "?,"
            SQ += "?,'505A','SubLet Labor Cost',"
            SQ += "?,'PENDING',?)"
            CMD.CommandText = SQ
            CMD.Parameters.Clear()
            AddParam(Jornum)
            AddParam(VendNum)
            AddParam(Refnum)
            AddParam(CStr(TransDate))
            AddParam(acval)
            AddParam(My.Computer.Name)
            CMD.ExecuteNonQuery()
        End If
        ' Lastly, post the information to the PURCHASEJOUR table
        SQ = "insert into PURCHASEJOUR(JorNum,VendNum,Vendname,TransDate,TransNum,ponum,"
        SQ += "ActVal,VendTerms,Duedate,DiscDate,Discount,PostStat,PayCode,PostDate) values"
        SQ += "(?,"
        SQ += "?,"
        SQ += "?,"
        SQ += "?,"
        SQ += "?,"
        SQ += "?,"
        SQ += "?,"
        SQ += "?,"
        SQ += "?,"
        SQ += "?,"
        SQ += "?,"
        SQ += "'PENDING',"
        SQ += "'N',"
        SQ += "?)"
        CMD.CommandText = SQ
        CMD.Parameters.Clear()
        AddParam(Jornum)
        AddParam(VendNum)
        AddParam(VendName)
        AddParam(CStr(TransDate))
        AddParam(Refnum)
        AddParam(Pono)
        AddParam(TotalInvoice)
        AddParam(VendTerms)
        AddParam(CStr(DueDate))
        AddParam(CStr(DiscDate))
        AddParam(Discount)
        ' PostDate is the moment of posting, while TransDate is the receipt's transaction date.
        AddParam(CStr(Now()))
        CMD.ExecuteNonQuery()
        ' Increment the balance in the vendmast table
        SQ = "update vendmast set apbal = apbal + ? where vendnum = ?"
        CMD.CommandText = SQ
        CMD.Parameters.Clear()
        AddParam(TotalInvoice)
        AddParam(VendNum)
        CMD.ExecuteNonQuery()
        CONN.Close()
    End Sub

    ''' <summary>
    ''' Edit mode turns on the grid and starts in the quantity cell of the first row; with no rows
    ''' there is nothing to edit.
    ''' </summary>
    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        If dgTraffic.RowCount > 0 Then
            dgTraffic.Enabled = True
            dgTraffic.CurrentCell = dgTraffic.Item(1, 0)
            dgTraffic.Focus()
            dgTraffic.CurrentCell.Selected = True
        Else
            MsgBox("There are no rows to edit. Exit window and start over.")
        End If
    End Sub

    ''' <summary>
    ''' Edits count only while the grid is enabled; leaving the quantity or cost cell recomputes
    ''' extended cost, e.g. 3 × 4.00 = 12.00, then refreshes the total.
    ''' </summary>
    Private Sub dgTraffic_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgTraffic.CellLeave
        Dim RowNum As Integer
        If dgTraffic.Enabled = True Then
            RowNum = e.RowIndex
            Select Case e.ColumnIndex
                Case 1, 2
                    Me.dgTraffic.Rows(RowNum).Cells(3).Value = Me.dgTraffic.Rows(RowNum).Cells(1).Value * Me.dgTraffic.Rows(RowNum).Cells(2).Value
            End Select
            Call SumGrid()
        End If
    End Sub

    ''' <summary>
    ''' Sums the extended-cost column into lblExtCost, the line-item total that PostIt checks the
    ''' invoice against.
    ''' </summary>
    Sub SumGrid()
        Dim tot As Decimal
        For Each row As System.Windows.Forms.DataGridViewRow In dgTraffic.Rows
            tot += row.Cells(3).Value
        Next
        lblExtCost.Text = tot
    End Sub

    ''' <summary>
    ''' The invoice total is cleared and focused, so it must be entered again.
    ''' </summary>
    Private Sub dgTraffic_UserAddRow(ByVal RowNum As Integer) Handles dgTraffic.UserAddRow
        Me.dgTraffic.ClearSelection()
        txtTotalInvoice.Text = ""
        txtTotalInvoice.Focus()
    End Sub

    ''' <summary>
    ''' Escape locks the grid again, so CellLeave stops recalculating, and moves on to posting.
    ''' </summary>
    Private Sub dgTraffic_UserEscape(ByVal sender As Object) Handles dgTraffic.UserEscape
        dgTraffic.Enabled = False
        btnPostClose.Focus()
    End Sub
    
    ''' <summary>
    ''' Mono validates every box when a form closes (Windows only the one being left), so the
    ''' quantity box, empty between lines, would otherwise keep the form from ever closing.
    ''' </summary>
    Private Sub frmPartReceipts_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = False
    End Sub

    ''' <summary>
    ''' An empty quantity cancels validation, which keeps focus in the field until a count is typed.
    ''' </summary>
    Private Sub txtQuantity_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtQuantity.Validating
        If txtQuantity.Text = vbNullString Then
            e.Cancel = True
        End If
    End Sub

    Private Sub AddParam(ByVal Value As Object)
        ' Nothing and DBNull are sent as empty strings rather than database nulls.
        If Value Is Nothing OrElse IsDBNull(Value) Then
            Value = ""
        End If
        CMD.Parameters.AddWithValue("@p" & CMD.Parameters.Count, Value)
    End Sub
End Class
