Imports System.Data.OleDb
''' <summary>
''' Entry state lives in class-level fields. The "partstraffic" DataTable in DS is the working list
''' of return lines that the grid shows and PostIt reads back. CMD, DA and the shared connection
''' CONN are reused by every query, so each step resets CMD's text and clears its parameters before
''' adding its own.
''' </summary>
Public Class frmPartReturns
    ''' <summary>
    ''' SV holds the instruction text built on load and is later reused as a scratch message.
    ''' </summary>
    Dim SV As String
    Dim ReturningFromWorkOrder As Boolean = False
    Dim ReturningFromNewPart As Boolean = False
    ''' <summary>
    ''' DA fills both the "partstraffic" and "ITEMLIST" tables of DS, and its SelectCommand is
    ''' pointed at CMD before each Fill.
    ''' </summary>
    Private WithEvents DA As New OleDbDataAdapter       'table data adapter
    Dim DS As New DataSet
    Dim SQpart As String

    Private WithEvents CmdBldr As New OleDbCommandBuilder       'table command builder
    Dim CMD As New OleDbCommand
    ''' <summary>
    ''' The vendor dialog is created again in the Shown handler, and its UserSelect event starts the
    ''' entry flow.
    ''' </summary>
    Private WithEvents FindVend As New dlgFindVend("VENDORS")
    Dim Reader As OleDbDataReader
    ''' <summary>
    ''' syspartid and PartNo hold the part last looked up; PutInDataGrid copies them into each new
    ''' line.
    ''' </summary>
    Public syspartid As Long
    Private WithEvents FindPart As dlgFindPart2
    Dim VendNum, VendName, VendType, VendTerms As String
    Dim Discount As Single
    Dim Pono As String
    ''' <summary>
    ''' Frt_adj and TotalInvoice are set only through txtFrt_adj_UsrEntry, and PostIt checks them
    ''' against the grid total.
    ''' </summary>
    Dim Frt_adj, Sublet, TotalInvoice As Decimal
    Dim TransDate As Date
    Dim WoNum As String
    Dim Quantity, CountChange As Integer
    Dim Costea As Decimal
    Dim PriceType As String
    Dim ReceiverId, SQ, SQtraf As String
    Public PartNo As String
    Dim PartName As String
    Dim DueDate, DiscDate As Date
    Dim Refnum As String
    Dim SrchStr As String
    ''' <summary>
    ''' PostIt leaves Variance behind, and btnPostClose closes the window only when it is zero.
    ''' </summary>
    Dim Variance As Decimal
    ''' <summary>
    ''' Load only fills the instruction panel and starts SrchStr empty.
    ''' </summary>
    Private Sub frmPartReturns_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        SV = "If you expect to find the part in the system, you may enter any number "
        SV &= "of sequential characters into the part number (or description) "
        SV &= "field, in attempt to locate the part.  A drop-down will give you "
        SV &= "the option of selecting from a list of items that match your entry.  "
        SV &= "If no matches are found, you will have the opportunity to post the "
        SV &= "item as a new part number." & vbCrLf & vbCrLf
        SV &= "DO NOT ENTER NEGATIVE VALUES" & vbCrLf & vbCrLf
        SV &= "PRESS ESCAPE WHEN YOU HAVE FINISHED ENTERING ALL THE PARTS."
        lblInstructions.Text = SV
        SrchStr = ""
    End Sub
    ''' <summary>
    ''' The vendor dialog is opened once the form is visible and is placed relative to the form's
    ''' own position, so it sits over the vendor fields.
    ''' </summary>
    Private Sub frmPartReturns_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        FindVend = New dlgFindVend("VENDOR")
        FindVend.Left = 50 + Me.Left
        FindVend.Top = 33 + Me.Top
        FindVend.Visible = True
    End Sub

    ''' <summary>
    ''' Fills the vendor fields and reads the vendor's terms. It then opens a receiver batch:
    ''' NextNum("RECEIVER", True) supplies an id, and loading the partstraffic rows carrying that id
    ''' gives a table with partstraffic's columns. The grid binds to that table and PutInDataGrid
    ''' appends lines to it.
    ''' </summary>
    Private Sub FindVend_UserSelect(ByVal vendno As Object, ByVal _vendname As Object, ByVal vendtyp As Object) Handles FindVend.UserSelect
        txtVendNum.Text = vendno
        VendNum = vendno
        txtVendName.Text = _vendname
        VendName = _vendname
        SQ = "select vendterms from vendmast where vendnum = ?"
        CMD.CommandText = SQ
        CMD.Connection = CONN
        CMD.Parameters.Clear()
        ' If(CStr(vendno), "") sends an empty string rather than Nothing as the parameter value.
        CMD.Parameters.AddWithValue("@vendnum", If(CStr(vendno), ""))
        CONN.Open()
        Dim Reader As OleDbDataReader = CMD.ExecuteReader
        ' If the vendor has no vendmast row, VendTerms keeps whatever value it already held.
        If Reader.Read Then
            VendTerms = Reader.Item("vendterms")
        End If
        Reader.Close()
        ' The dialog is closed and detached before the receiver number is taken.
        FindVend.Close()
        RemoveOwnedForm(FindVend)
        ReceiverId = NextNum("RECEIVER", True)
        SQtraf = "select * from partstraffic where receiverid = ?"
        CMD.CommandText = SQtraf
        CMD.Connection = CONN
        CMD.Parameters.Clear()
        CMD.Parameters.AddWithValue("@receiverid", If(ReceiverId, ""))
        DA.SelectCommand = CMD
        ' Fill creates the "partstraffic" table on first use. The connection opened for the terms
        ' query is still open here and is closed after the fill.
        DA.Fill(DS, "partstraffic")
        CONN.Close()
        dgTraffic.DataSource = DS.Tables("partstraffic")
        CONN.Close()

    End Sub

    Private Sub txtTransNum_UsrEntry(ByVal Ctrl As Object, ByVal er As String) Handles txtTransNum.UsrEntry
        Dim TBnam As String
        ' The handler routes on the control's Name. DirectCast succeeds only if the sending
        ' control is a TextBox or derives from one.
        TBnam = DirectCast(Ctrl, TextBox).Name()
        Select Case TBnam
            Case Is = "txtTransNum"
                ' The memo number is kept in Refnum, and focus moves on to the date box.
                Refnum = er
                txtTransNum.Text = er
                SmartDate1.Focus()
        End Select
    End Sub

    ''' <summary>
    ''' The credit memo date becomes the return's date, with its due date from the vendor's terms as
    ''' on a receipt, and the parts panel opens for the lines.
    ''' </summary>
    Private Sub SmartDate1_ReturnDate(ByVal DateOut As Date, ByVal ValidDate As Boolean, ByVal Future As Boolean, ByVal BackDate As Boolean) Handles SmartDate1.ReturnDate
        If ValidDate Then
            SmartDate1.Text = DateOut
            TransDate = DateOut
            DueDate = GetDueDate(VendTerms, TransDate, 31)
            pnlParts.Visible = True
            txtPartNum.Focus()
        Else
            MsgBox("Invalid Date") : SmartDate1.Text = "" : SmartDate1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Each new part line starts with a blank quantity, so the previous line's count is not carried
    ''' over on screen.
    ''' </summary>
    Private Sub txtPartNum_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtPartNum.GotFocus
        txtQuantity.Text = ""
    End Sub

    ''' <summary>
    ''' One handler serves all the part-entry boxes. Entries made in txtUnitMeas and txtPartName
    ''' match no case and are ignored.
    ''' </summary>
    Private Sub txtPartNum_UsrEntry(ByVal Ctrl As Object, ByVal er As String) Handles txtPartNum.UsrEntry, txtUnitMeas.UsrEntry, txtUnitCost.UsrEntry, txtQuantity.UsrEntry, txtPartName.UsrEntry
        Dim TBnam As String
        TBnam = DirectCast(Ctrl, TextBox).Name()
        Select Case TBnam
            Case Is = "txtPartNum"
                If CONN.State = ConnectionState.Closed Then CONN.Open()
                ' The old ITEMLIST table is dropped so that this Fill builds a table holding only
                ' rows for this number. Without this, earlier lookups would pile up and Rows(0)
                ' would be a stale part.
                If Not (DS.Tables("ITEMLIST") Is Nothing) Then
                    DS.Tables.Remove("ITEMLIST")
                End If

                SrchStr = txtPartNum.Text
                SQ = "Select * from ITEMLIST where partno = ?"
                CMD.Connection = CONN
                CMD.CommandText = SQ
                CMD.Parameters.Clear()
                CMD.Parameters.AddWithValue("@partno", SrchStr)
                DA.SelectCommand = CMD
                If CONN.State = ConnectionState.Closed Then CONN.Open()
                DA.Fill(DS, "ITEMLIST")
                CONN.Close()

                ' An exact part-number match fills the part fields and jumps to the cost box.
                ' Otherwise dlgFindPart2 opens modally, seeded with the vendor and the typed text,
                ' and its events carry the flow from there.
                If DS.Tables("ITEMLIST").Rows.Count > 0 Then
                    syspartid = CInt(DS.Tables("ITEMLIST").Rows(0).Item("syspartid").ToString)
                    PartNo = DS.Tables("ITEMLIST").Rows(0).Item("partno").ToString
                    txtPartName.Text = DS.Tables("ITEMLIST").Rows(0).Item("partname").ToString
                    txtUnitMeas.Text = DS.Tables("ITEMLIST").Rows(0).Item("unitmeas").ToString
                    txtUnitCost.Text = DS.Tables("ITEMLIST").Rows(0).Item("lastcost").ToString
                    txtUnitCost.Focus()
                Else
                    FindPart = New dlgFindPart2(VendNum, VendName, txtPartNum.Text)
                    AddOwnedForm(FindPart)
                    FindPart.Left = 660 + Me.Left
                    FindPart.Top = 15 + Me.Top
                    FindPart.ShowDialog()
                    SV = "Select from list or try different part no."
                End If


            Case Is = "txtUnitCost"
                txtUnitCost.Text = Format(txtUnitCost.Text, "currency")
                ' Costea is parsed from the same formatted text the box shows, so the grid line
                ' gets the displayed cost.
                Costea = CDec(Format(txtUnitCost.Text, "currency"))
                txtQuantity.Focus()
            Case Is = "txtQuantity"
                ' An empty box leaves CountChange at its previous value; the Validating handler
                ' normally keeps focus in an empty box. The line is then added to the grid.
                If txtQuantity.Text <> "" Then CountChange = txtQuantity.Text
                PutInDataGrid()


        End Select
    End Sub
    ''' <summary>
    ''' Changes to the cost text made while the box does not have focus, such as the values set by
    ''' the part lookups, are pushed through the currency format.
    ''' </summary>
    Private Sub txtUnitCost_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtUnitCost.TextChanged
        If Not txtUnitCost.Focused Then txtUnitCost.Text = Format(txtUnitCost.Text, "currency")

    End Sub

    ''' <summary>
    ''' Runs when the dialog returns a chosen part number. ITEMLIST rows are cleared rather than the
    ''' table removed, and then refilled, so Rows(0) is the chosen part.
    ''' </summary>
    Private Sub FindPart_usrSelectedPart(ByVal er As String) Handles FindPart.usrSelectedPart
        FindPart.Close()
        PartNo = er
        If Not (DS.Tables("ITEMLIST") Is Nothing) Then
            DS.Tables("ITEMLIST").Rows.Clear()
        End If
        SQpart = "select * from ITEMLIST where partno = ?"
        CMD.CommandText = SQpart
        CMD.Parameters.Clear()
        CMD.Parameters.AddWithValue("@partno", If(er, ""))
        DA.SelectCommand = CMD
        If CONN.State = ConnectionState.Closed Then CONN.Open()
        DA.Fill(DS, "ITEMLIST")
        syspartid = DS.Tables("ITEMLIST").Rows(0).Item("syspartid")
        PartNo = DS.Tables("ITEMLIST").Rows(0).Item("partno")
        txtPartNum.Text = DS.Tables("ITEMLIST").Rows(0).Item("partno")
        txtPartName.Text = DS.Tables("ITEMLIST").Rows(0).Item("partname")
        txtUnitMeas.Text = DS.Tables("ITEMLIST").Rows(0).Item("UnitMeas")
        txtUnitCost.Text = Format(DS.Tables("ITEMLIST").Rows(0).Item("lastcost"), "currency")
        CONN.Close()
        ' Focus moves to the cost box after a short one-shot delay rather than at once, so the
        ' move happens after the dialog's close has been processed.
        Timer1.Interval = 240
        Timer1.Start()

    End Sub
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Stopping first makes each Start produce exactly one tick.
        Timer1.Stop()
        txtUnitCost.Focus()
    End Sub

    ''' <summary>
    ''' Escaping the dialog's text boxes ends part entry. If lines exist, the adjustment and total
    ''' boxes unlock; if there are none, the form closes without posting.
    ''' </summary>
    Private Sub FindPart_usrEscapedTxtBoxes() Handles FindPart.usrEscapedTxtBoxes
        If dgTraffic.RowCount > 0 Then
            txtFrt_adj.Enabled = True
            txtTotalInvoice.Enabled = True
            txtFrt_adj.Focus()
        Else
            MsgBox("No items received.")
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Escaping the dialog's list returns to a blank part number for another try.
    ''' </summary>
    Private Sub FindPart_usrEscapedGrid() Handles FindPart.usrEscapedGrid
        FindPart.Close()
        txtPartNum.Text = ""
        txtPartNum.Focus()
    End Sub

    ''' <summary>
    ''' Same ending rule as the dialog's escape, triggered by Escape in the part number box itself.
    ''' </summary>
    Private Sub txtPartNum_UsrEscape(ByVal Ctrl As Object) Handles txtPartNum.UsrEscape
        If dgTraffic.RowCount > 0 Then
            txtFrt_adj.Enabled = True
            txtTotalInvoice.Enabled = True
            txtFrt_adj.Focus()
        Else
            MsgBox("No items returned.")
            Me.Close()
        End If
    End Sub
    ''' <summary>
    ''' Builds a partstraffic row from the fields set by the lookups and entries, with ExtCost =
    ''' Costea × CountChange. For example, 3 returned at 12.50 gives 37.50. SumGrid then refreshes
    ''' the line total, and the part fields reset for the next line.
    ''' </summary>
    Public Sub PutInDataGrid()
        Dim r As DataRow
        r = DS.Tables("partstraffic").NewRow()
        r.Item("transdate") = TransDate
        r.Item("partNo") = PartNo
        r.Item("syspartid") = syspartid
        ' This transtype lives only in the in-memory row. PostIt writes 'RETURN' from its own
        ' insert statement and never saves these rows through DA.
        r.Item("transtype") = "PURCHASE"
        r.Item("vendnum") = VendNum
        r.Item("pono") = Pono
        r.Item("refnum") = Refnum
        r.Item("countchange") = CountChange
        r.Item("costea") = Costea
        r.Item("ExtCost") = Costea * CountChange
        DS.Tables("partstraffic").Rows.Add(r)
        dgTraffic.DataSource = DS.Tables("partstraffic")
        SumGrid()
        txtPartNum.Text = ""
        txtPartName.Text = ""
        txtUnitCost.Text = ""
        txtUnitMeas.Text = ""
        PartNo = ""
        txtPartNum.Focus()
        ' No cell of the grid is left highlighted (Mono sets no current cell for added rows).
        dgTraffic.ClearSelection()
    End Sub


    Private Sub lblMyExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblMyExit.Click
        ' The vendor dialog is closed too if it is still open.
        If Not (FindVend Is Nothing) Then FindVend.Close()
        Me.Close()
    End Sub

    Private Sub txtFrt_adj_UsrEntry(ByVal Ctrl As Object, ByVal er As String) Handles txtFrt_adj.UsrEntry, txtTotalInvoice.UsrEntry
        Dim TBnam As String
        TBnam = DirectCast(Ctrl, TextBox).Name()
        Select Case TBnam
            Case Is = "txtFrt_adj"
                ' The entry string is converted implicitly to Decimal, and text that is not a
                ' number raises an InvalidCastException. The box is then reset to the converted
                ' value.
                Frt_adj = er
                txtFrt_adj.Text = Frt_adj
                txtTotalInvoice.Focus()
            Case Is = "txtTotalInvoice"
                TotalInvoice = er
                txtTotalInvoice.Text = TotalInvoice
                btnPostClose.Focus()
        End Select

    End Sub


    Private Sub btnPostClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPostClose.Click
        ' A credit memo number is required. The form closes only when PostIt left Variance at
        ' zero; otherwise it stays open for a corrected total.
        If txtTransNum.Text = "" Then
            MsgBox("Credit Memo Number Is Required")
            txtTransNum.Focus()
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
    ''' Reconciles first: Variance = TotalInvoice + Frt_adj − line total. With lines of 100.00, an
    ''' adjustment of 5.00 and a total of 95.00, 95 + 5 − 100 = 0, so posting goes ahead. A total of
    ''' 100.00 gives 5.00, shows the message, and clears the total box. Posting then lowers stock,
    ''' logs the returns, writes the payables lines and the purchase journal row, and lowers the
    ''' vendor balance, all on CONN.
    ''' </summary>
    Private Sub PostIt()
        ' lblExtCost holds the total that SumGrid last wrote.
        Variance = TotalInvoice + Frt_adj - CDec(lblExtCost.Text)
        If Variance <> 0 Then
            MsgBox("Total credit must match the credit memo and equal sum of line items. Off by " & Variance.ToString("c"))
            txtTotalInvoice.Text = ""
            txtTotalInvoice.Focus()
            Exit Sub
        End If
        Refnum = txtTransNum.Text
        If CONN.State = ConnectionState.Closed Then CONN.Open()
        'post to ITEMLIST
        Dim ExtCost As Decimal
        ' These locals hide the class fields of the same names, so the loops below leave the entry
        ' state untouched.
        Dim Quantity As Integer
        Dim Costea As Decimal
        Dim PartNo As String
        Dim r As DataRow

        ' Each line's countchange is subtracted from onhand for the part with the matching
        ' syspartid.
        For Each r In DS.Tables("partstraffic").Rows
            SQ = "update ITEMLIST set onhand = onhand - ?" _
            & " where syspartid = ?"
            CMD.CommandText = SQ
            CMD.Parameters.Clear()
            CMD.Parameters.AddWithValue("@countchange", r.Item("countchange"))
            CMD.Parameters.AddWithValue("@syspartid", r.Item("syspartid"))
            CMD.ExecuteNonQuery()
        Next

        'post to partstraffic
        For rownum = 0 To dgTraffic.Rows.Count - 1
            ' Values are read from the grid cells by column name. syspartid comes from the bound
            ' DataRowView because the grid shows no column for it.
            PartNo = dgTraffic.Rows(rownum).Cells("column1").Value
            Quantity = dgTraffic.Rows(rownum).Cells("column2").Value
            Costea = dgTraffic.Rows(rownum).Cells("column4").Value
            ExtCost = dgTraffic.Rows(rownum).Cells("column7").Value
            SQ = "insert into partstraffic(transdate,syspartid,transtype,vendnum,partno,countchange,costea,extcost, refnum) VALUES"
            SQ = SQ _
            & "(?,?,'RETURN',?,?,?,?,?,?)"
            CMD.CommandText = SQ
            CMD.Parameters.Clear()
            CMD.Parameters.AddWithValue("@transdate", CStr(TransDate))
            CMD.Parameters.AddWithValue("@syspartid", CType(dgTraffic.Rows(rownum).DataBoundItem, DataRowView).Item("syspartid"))
            CMD.Parameters.AddWithValue("@vendnum", If(VendNum, ""))
            CMD.Parameters.AddWithValue("@partno", If(PartNo, ""))
            ' The count is negated so the log records a return as a negative change; 3 returned is
            ' logged as −3.
            CMD.Parameters.AddWithValue("@countchange", Quantity * -1)
            CMD.Parameters.AddWithValue("@costea", Costea)
            CMD.Parameters.AddWithValue("@extcost", ExtCost)
            CMD.Parameters.AddWithValue("@refnum", If(Refnum, ""))
            CMD.ExecuteNonQuery()

        Next


        'post to journal
        Dim jornum As String
        Dim Amount As Decimal
        ' One journal number is shared by all the payables lines and the purchase journal row,
        ' which ties them together.
        jornum = NextNum("JOURNAL", True)
        If CONN.State = ConnectionState.Closed Then CONN.Open()
        '''POST PAYABLES: RETURN of Merchandise & Skip End-to-End processing
        'Debit 500 Merchandise Purchases
        ' or Credit if negative invoice
        Amount = (TotalInvoice - Frt_adj) * -1
        ' Account 500 gets −(total − adjustment) with TransType 'Purchase'. For a total of 95 and
        ' an adjustment of 5, that posts −90.
        SQ = "insert into PostPayables(jornum, EntityNum,TransType,Transnum,Transdate,Actnum,Actname,Actval,Poststat,compname) values"
        SQ = SQ & "(?,"
        SQ = SQ & "?,'Purchase',"
        SQ = SQ & "?,"
        SQ = SQ & "?" _
        & ",'500','Merchandise Purchased'," _
        & "?" _
            & ",'PENDING',?" _
            & ")"
        CMD.CommandText = SQ
        CMD.Parameters.Clear()
        CMD.Parameters.AddWithValue("@jornum", If(jornum, ""))
        CMD.Parameters.AddWithValue("@entitynum", If(VendNum, ""))
        CMD.Parameters.AddWithValue("@transnum", If(Refnum, ""))
        CMD.Parameters.AddWithValue("@transdate", CStr(TransDate))
        CMD.Parameters.AddWithValue("@actval", Amount)
        CMD.Parameters.AddWithValue("@compname", My.Computer.Name)
        CMD.ExecuteNonQuery()
        'Credit 201 Accts Pay
        SQ = "insert into PostPayables(jornum, EntityNum,TransType,Transnum,Transdate,Actnum,Actname,Actval,Poststat,compname) values"
        SQ = SQ & "(?,"
        SQ = SQ & "?,'Return',"
        SQ = SQ & "?,"
        SQ = SQ & "?" _
        & ",'201','Accounts Payable'," _
        & "?" _
            & ",'PENDING',?" _
            & ")"
        CMD.CommandText = SQ
        CMD.Parameters.Clear()
        CMD.Parameters.AddWithValue("@jornum", If(jornum, ""))
        CMD.Parameters.AddWithValue("@entitynum", If(VendNum, ""))
        CMD.Parameters.AddWithValue("@transnum", If(Refnum, ""))
        CMD.Parameters.AddWithValue("@transdate", CStr(TransDate))
        CMD.Parameters.AddWithValue("@actval", TotalInvoice)
        CMD.Parameters.AddWithValue("@compname", My.Computer.Name)
        CMD.ExecuteNonQuery()
        'POST TO PAYABLES : CORRECT FREIGHT
        If Frt_adj <> 0 Then
            Amount = Frt_adj
            ' Written only when the adjustment box is non-zero, and it posts the adjustment
            ' itself, 5 in the example, to account 509.
            SQ = "insert into PostPayables(jornum, EntityNum,TransType,Transnum,Transdate,Actnum,Actname,Actval,Poststat,compname) values"
            SQ = SQ & "(?,"
            SQ = SQ & "?,'Purchase',"
            SQ = SQ & "?,"
            SQ = SQ & "?" _
                & ",'509','Incomming Frt & Adj Costs'," _
                & "?" _
                & ",'PENDING',?" _
                & ")"
            CMD.CommandText = SQ
            CMD.Parameters.Clear()
            CMD.Parameters.AddWithValue("@jornum", If(jornum, ""))
            CMD.Parameters.AddWithValue("@entitynum", If(VendNum, ""))
            CMD.Parameters.AddWithValue("@transnum", If(Refnum, ""))
            CMD.Parameters.AddWithValue("@transdate", CStr(TransDate))
            CMD.Parameters.AddWithValue("@actval", Amount)
            CMD.Parameters.AddWithValue("@compname", My.Computer.Name)
            CMD.ExecuteNonQuery()
        End If

        'post to purch journal
        SQ = "insert into PURCHASEJOUR(JorNum,VendNum,Vendname,TransDate,TransNum,"
        ' Discount is a literal 0, PostStat is 'PENDING' and PayCode is 'N'; the other columns
        ' take markers. ActVal is the negated total, so the row records the memo as a negative
        ' purchase.
        SQ &= "ActVal,VendTerms,Duedate,DiscDate,Discount,PostStat,PayCode,PostDate) values"
        SQ = SQ & "(?,"
        SQ = SQ & "?,"
        SQ = SQ & "?,"
        SQ = SQ & "?,"
        SQ = SQ & "?,"
        SQ = SQ & "?,"
        SQ = SQ & "?,"
        SQ = SQ & "?,"
        SQ = SQ & "?,"
        SQ = SQ & 0 & ","
        SQ &= "'PENDING',"
        SQ &= "'N',"
        SQ = SQ & "?)"
        CMD.CommandText = SQ
        ' OleDb binds ? markers by position and ignores parameter names, so the nine values must
        ' be added in column order with postdate last.
        CMD.Parameters.Clear()
        CMD.Parameters.AddWithValue("@jornum", If(jornum, ""))
        CMD.Parameters.AddWithValue("@vendnum", If(VendNum, ""))
        CMD.Parameters.AddWithValue("@vendname", If(VendName, ""))
        CMD.Parameters.AddWithValue("@transdate", CStr(TransDate))
        CMD.Parameters.AddWithValue("@transnum", If(Refnum, ""))
        CMD.Parameters.AddWithValue("@actval", TotalInvoice * -1)
        CMD.Parameters.AddWithValue("@vendterms", If(VendTerms, ""))
        CMD.Parameters.AddWithValue("@duedate", CStr(DueDate))
        CMD.Parameters.AddWithValue("@discdate", CStr(DiscDate))
        CMD.Parameters.AddWithValue("@postdate", CStr(Now))
        CMD.ExecuteNonQuery()

        'update vendmast
        SQ = "update vendmast set apbal = apbal + ?" _
        & " where vendnum = ?"

        ' The vendor's payable balance rises by the negated total, so a 95.00 credit lowers apbal
        ' by 95.00.
        CMD.CommandText = SQ
        CMD.Parameters.Clear()
        CMD.Parameters.AddWithValue("@apbal", TotalInvoice * -1)
        CMD.Parameters.AddWithValue("@vendnum", If(VendNum, ""))
        CMD.ExecuteNonQuery()

        ' Closes the connection opened before the stock updates.
        CONN.Close()

    End Sub

    Private Sub btnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEdit.Click
        ' Edit mode enables the grid and starts on the first row's quantity cell, at column index
        ' 1.
        If dgTraffic.RowCount > 0 Then
            dgTraffic.Enabled = True
            dgTraffic.CurrentCell = dgTraffic(1, 0)
            dgTraffic.Focus()
            dgTraffic.CurrentCell.Selected = True


        Else
            MsgBox("There are no rows to edit. Exit window and start over.")
        End If
    End Sub
    Private Sub dgTraffic_CellLeave(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgTraffic.CellLeave
        ' Recalculation runs only in edit mode, while the grid is enabled.
        If Not (dgTraffic.Enabled) Then Exit Sub
        Dim rn As Integer = e.RowIndex
        Select Case e.ColumnIndex
            ' Leaving the quantity or cost cell recomputes that row's extended cost. For example,
            ' 4 × 12.50 writes 50 into column 3, and the total is then refreshed.
            Case 1, 2
                dgTraffic.Rows(rn).Cells(3).Value = dgTraffic.Rows(rn).Cells(1).Value * dgTraffic.Rows(rn).Cells(2).Value
        End Select
        SumGrid()
    End Sub
    ''' <summary>
    ''' Sums column 3 (Ext Cost) of every grid row into lblExtCost, which PostIt parses. An empty
    ''' grid gives 0.
    ''' </summary>
    Sub SumGrid()
        Dim total As Decimal
        For Each dr As DataGridViewRow In dgTraffic.Rows
            total += dr.Cells(3).Value
        Next
        lblExtCost.Text = total
    End Sub

    Private Sub dgTraffic_UserAddRow(ByVal RowNum As Integer) Handles dgTraffic.UserAddRow
        ' Changing the lines clears the credit total box, so the user re-enters the total against
        ' the new lines.
        dgTraffic.ClearSelection()
        txtTotalInvoice.Text = ""
        txtTotalInvoice.Focus()
    End Sub

    Private Sub dgTraffic_UserEscape(ByVal sender As Object) Handles dgTraffic.UserEscape
        ' Escape leaves edit mode. Disabling the grid also stops CellLeave from recalculating and
        ' returns focus to posting.
        dgTraffic.Enabled = False
        btnPostClose.Focus()

    End Sub

    ''' <summary>
    ''' Mono validates every box when a form closes (Windows only the one being left), so the
    ''' quantity box, empty between lines, would otherwise keep the form from ever closing.
    ''' </summary>
    Private Sub frmPartReturns_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = False
    End Sub

    Private Sub txtQuantity_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles txtQuantity.Validating
        ' A blank quantity cancels validation, which holds focus in the box until a number is
        ' typed.
        If txtQuantity.Text = Nothing Then e.Cancel = True

    End Sub

    Private Sub txtPartNum_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPartNum.TextChanged

    End Sub

    Private Sub txtTransNum_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtTransNum.TextChanged

    End Sub
End Class
