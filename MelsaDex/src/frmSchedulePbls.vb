Imports System.Data.OleDb
Imports clsAllReports
''' <summary>
''' The screen runs in two modes held in Vend: every open payable, or one vendor chosen through
''' dlgFindVend. The purchases table in DS backs the grid through BSpurch, and SQHIST always holds
''' the select that last filled it. That same select is reused to build the update commands when pay
''' codes change, and to reload the grid after vouchers are made.
''' </summary>
Public Class frmSchedulePbls
    Private WithEvents PrintRpt As RdyToPaySumry
    Private WithEvents Findvend As dlgFindVend
    ''' <summary>
    ''' Set when the vendor lookup opens and not read anywhere else in this class.
    ''' </summary>
    Dim ReturnFromFindVend As Boolean = False
    ''' <summary>
    ''' Last select used to fill purchases. Every DA.Update and the reload after vouchering reuse
    ''' it, so it must match the rows now in DS.
    ''' </summary>
    Dim SQHIST As String
    ''' <summary>
    ''' Starts at the vendor's apbal and is stepped back invoice by invoice in ComputeBalance.
    ''' </summary>
    Dim runningbal As Decimal

    Private CMD As OleDbCommand = New OleDbCommand
    Private WithEvents DA As OleDbDataAdapter = New OleDbDataAdapter
    Private DS As DataSet = New DataSet
    Private SQ As String

    ''' <summary>
    ''' Has no adapter until an update is about to run. It is then pointed at DA and its schema
    ''' refreshed so its insert, update and delete commands follow the current SQHIST.
    ''' </summary>
    Private WithEvents CmdBldr As OleDbCommandBuilder = New OleDbCommandBuilder
    Private WithEvents BSpurch As BindingSource = New BindingSource

    Dim VendNum As String
    Dim VendName As String
    ''' <summary>
    ''' Set just before the code itself reverts the radio buttons, so the CheckedChanged that
    ''' follows is skipped once instead of reloading data.
    ''' </summary>
    Dim IgnoreRBClick As Boolean = False

    Private WithEvents RTPD As RdyToPayDetail
    Private WithEvents RTPS As RdyToPaySumry
    Private SetDate As Date
    ''' <summary>
    ''' Both print buttons refuse to run until a date has been picked on mc1, which sets SetDate and
    ''' this flag together.
    ''' </summary>
    Private IsDateSet As Boolean = False

    ''' <summary>
    ''' MULTIPLE means all vendors are loaded and vouchers cover every P-coded invoice. ONEVEND
    ''' limits vouchers and the paid view to VendNum.
    ''' </summary>
    Enum Vends
        MULTIPLE
        ONEVEND
    End Enum
    Dim Vend As Vends

    Private Sub frmSchedulePbls_Activated(sender As Object, e As System.EventArgs) Handles MyBase.Activated
        ' Clears the wait banner shown during the all-vendor report once focus comes back to this
        ' form.
        lblWait.Visible = False
    End Sub

    Private Sub frmSchedulePbls_Shown(sender As Object, e As System.EventArgs) Handles MyBase.Shown
        txtSearchVendor.Focus()

        ' Columns are mapped before binding because AutoGenerateColumns is off, and only the
        ' designer's eight columns appear.
        SetDgForAll()
        SQHIST = "select * from purchasejour where paycode = 'N' or paycode = 'P' or paycode = 'V' order  by vendnum,transnum"
        CMD.Connection = CONN
        CMD.CommandText = SQHIST
        DA.SelectCommand = CMD
        If CONN.State = ConnectionState.Closed Then CONN.Open()
        ' N, P and V rows are loaded, so invoices already vouchered still show, sorted by vendor
        ' and invoice number.
        DA.Fill(DS, "purchases")
        CONN.Close()
        BSpurch.DataSource = DS.Tables("purchases")
        dg1.DataSource = BSpurch
        Vend = Vends.MULTIPLE
    End Sub

    Private Sub txtSearchVendor_UsrEntry(ByVal Ctrl As Object, ByVal er As String) Handles txtSearchVendor.UsrEntry
        Findvend = New dlgFindVend("ALL")
        ReturnFromFindVend = True
        Findvend.Left = Me.Left + 25
        Findvend.Top = Me.Top + 55
        Findvend.Height = 225
        Findvend.txtVendSearch.Text = txtSearchVendor.Text
        Findvend.Show()
        ' The keystroke goes to the active window, which after Show is the lookup dialog. It acts
        ' as though Enter were pressed there on the prefilled search text.
        SendKeys.Send("{ENTER}")
    End Sub

    Private Sub Findvend_UserSelect(ByVal _vendnum As Object, ByVal _vendname As Object, ByVal _vendtype As Object) Handles Findvend.UserSelect
        VendNum = CStr(_vendnum)
        VendName = CStr(_vendname)

        Me.RemoveOwnedForm(Findvend)
        If Not Findvend Is Nothing Then
            Findvend.Close()
            Me.RemoveOwnedForm(Findvend)
        End If

        ' Fill appends to an existing table, so the old vendor row is cleared first. Rows(0) below
        ' must then be the chosen vendor, and it throws if none was found.
        If DS.Tables.Contains("VENDMAST") Then DS.Tables("VENDMAST").Rows.Clear()
        SQ = "Select * FROM vendmast where vendnum = '" & Replace(VendNum, "'", "''") & "'"
        CMD.Connection = CONN
        CMD.CommandText = SQ
        DA.SelectCommand = CMD
        CONN.Open()
        DA.Fill(DS, "vendmast")
        runningbal = DS.Tables("vendmast").Rows(0)("apbal")

        CONN.Close()

        dg1.DataSource = Nothing
        BSpurch.DataSource = Nothing
        For Each row As DataGridViewRow In dg1.Rows
            dg1.Rows.Remove(row)
        Next
        ' Purchases is emptied for the same reason, before the single-vendor rows are filled in.
        DS.Tables("purchases").Rows.Clear()
        dg1.Rows.Clear()
        dg1.Rows.Clear()
        ' Rows are ordered by date and journal number, which is the order ComputeBalance walks
        ' backwards to derive running balances.
        SQHIST = "select * from purchasejour where vendnum = '" & Replace(VendNum, "'", "''") & "' and (paycode = 'N' or paycode = 'P' or paycode = 'V') order  by transdate,jornum"
        CMD.Connection = CONN
        CMD.CommandText = SQHIST
        DA.SelectCommand = CMD
        CONN.Open()
        DA.Fill(DS, "purchases")

        ' With no open invoices, the form falls back to the all-vendor view and clears the search
        ' box, as it does when first shown. Purchases is empty at this point, so the fill below
        ' does not duplicate rows.
        If DS.Tables("purchases").Rows.Count = 0 Then
            MsgBox("No open invoices for this vendor.")
            SetDgForAll()
            SQHIST = "select * from purchasejour where paycode = 'N' or paycode = 'P' or paycode = 'V' order  by vendnum,transnum"
            CMD.Connection = CONN
            CMD.CommandText = SQHIST
            DA.SelectCommand = CMD
            If CONN.State = ConnectionState.Closed Then CONN.Open()
            DA.Fill(DS, "purchases")
            CONN.Close()
            BSpurch.DataSource = DS.Tables("purchases")
            dg1.DataSource = BSpurch
            Vend = Vends.MULTIPLE
            txtSearchVendor.Text = ""
            txtSearchVendor.Focus()
            Exit Sub
        End If

        CONN.Close()

        BSpurch.DataSource = DS.Tables("purchases")
        ' The balance is computed before the grid is rebound, so the Balance column shows filled
        ' values once dg1 binds.
        SetDgForSingle()
        Vend = Vends.ONEVEND
        ComputeBalance()
        dg1.DataSource = BSpurch
        SumP()

    End Sub

    ''' <summary>
    ''' Columns 0 to 6 are rebound by index to purchasejour fields. Column 7 is not touched, so it
    ''' keeps whatever mapping an earlier single-vendor view gave it.
    ''' </summary>
    Sub SetDgForAll()
        dg1.AutoGenerateColumns = False
        dg1.ColumnHeadersDefaultCellStyle.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        With dg1.Columns(0)
            .Width = 200
            .HeaderText = "Vendor Name"
            .DataPropertyName = "VendName"
        End With
        With dg1.Columns(1)
            .Width = 30
            .HeaderText = "PC"
            .DataPropertyName = "PayCode"
        End With
        With dg1.Columns(2)
            .Width = 80
            .HeaderText = "Terms"
            .DataPropertyName = "VendTerms"
        End With
        With dg1.Columns(3)
            .Width = 80
            .HeaderText = "Inv Num"
            .DataPropertyName = "TransNum"
        End With
        With dg1.Columns(4)
            .Width = 80
            .HeaderText = "Inv Date"
            .DataPropertyName = "TransDate"
        End With
        With dg1.Columns(5)
            .Width = 80
            .HeaderText = "Due Date"
            .DataPropertyName = "DueDate"
        End With

        With dg1.Columns(6)
            .Width = 100
            .HeaderText = "Inv Amt"
            .DataPropertyName = "ActVal"
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .DefaultCellStyle.Format = "C2"
        End With

    End Sub

    ''' <summary>
    ''' Same layout as SetDgForAll but narrower, with column 7 bound to Balance, which
    ''' ComputeBalance fills.
    ''' </summary>
    Sub SetDgForSingle()
        dg1.AutoGenerateColumns = False
        With dg1.Columns(0)
            .Width = 165
            .HeaderText = "Vendor Name"
            .DataPropertyName = "VendName"
        End With
        With dg1.Columns(1)
            .Width = 30
            .HeaderText = "PC"
            .DataPropertyName = "PayCode"
        End With
        With dg1.Columns(2)
            .Width = 80
            .HeaderText = "Terms"
            .DataPropertyName = "VendTerms"
        End With
        With dg1.Columns(3)
            .Width = 80
            .HeaderText = "Inv Num"
            .DataPropertyName = "TransNum"
        End With
        With dg1.Columns(4)
            .Width = 70
            .HeaderText = "Inv Date"
            .DataPropertyName = "TransDate"
        End With
        With dg1.Columns(5)
            .Width = 70
            .HeaderText = "Due Date"
            .DataPropertyName = "DueDate"
        End With

        With dg1.Columns(6)
            .Width = 90
            .HeaderText = "Inv Amt"
            .DataPropertyName = "ActVal"
        End With
        With dg1.Columns(7)
            .Width = 100
            .HeaderText = "Balance"
            .DataPropertyName = "Balance"
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
            .DefaultCellStyle.Format = "C2"
        End With

    End Sub

    Sub SetDgForHistory()
        dg1.AutoGenerateColumns = False
        With dg1.Columns(0)
            .Width = 200
            .HeaderText = "Vendor Name"
            .DataPropertyName = "VendName"
        End With
        With dg1.Columns(1)
            .Width = 30
            .HeaderText = "PC"
            .DataPropertyName = "PayCode"
        End With
        With dg1.Columns(2)
            .Width = 60
            .HeaderText = "Terms"
            .DataPropertyName = "VendTerms"
        End With
        With dg1.Columns(3)
            .Width = 80
            .HeaderText = "Inv Num"
            .DataPropertyName = "TransNum"
        End With
        With dg1.Columns(4)
            .Width = 80
            .HeaderText = "Inv Date"
            .DataPropertyName = "TransDate"
        End With
        With dg1.Columns(5)
            .Width = 80
            .HeaderText = "Date Paid"
            ' An empty DataPropertyName leaves the Date Paid column unbound, so it shows no data.
            .DataPropertyName = ""
        End With
        With dg1.Columns(6)
            .Width = 90
            .HeaderText = "Inv Amt"
            .DataPropertyName = "ActVal"
        End With
        With dg1.Columns(7)
            .Width = 100
            .HeaderText = "Check No."
            .DataPropertyName = "PayRef"
            .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
            .DefaultCellStyle.Format = Me.Text
        End With
        ' The rows are ordered by date, so the last position is the newest item.
        BSpurch.MoveLast()

    End Sub

    ''' <summary>
    ''' Each row's balance is apbal minus the amounts of all later rows, which is the balance right
    ''' after that invoice. For example, with apbal 500 and rows of 100, 150 and 250, the balances
    ''' are 100, 250 and 500. It needs at least one loaded row, a Balance column in the purchases
    ''' table, and the vendor in Rows(0) of vendmast.
    ''' </summary>
    Private Sub ComputeBalance()
        runningbal = DS.Tables("vendmast").Rows(0)("apbal")
        BSpurch.MoveLast()
        BSpurch.Current("balance") = runningbal
        Do While BSpurch.Position >= 0
            runningbal -= BSpurch.Current("Actval")
            ' Stops at the first row without moving, so the amount taken off here never lands in a
            ' row.
            If BSpurch.Position = 0 Then Exit Do
            BSpurch.MovePrevious()
            BSpurch.Current("balance") = runningbal
        Loop
        ' Leaves the grid positioned on the newest invoice.
        BSpurch.MoveLast()
    End Sub

    ''' <summary>
    ''' One handler serves both radio buttons, since checking rbUnpaid unchecks rbPaid and raises
    ''' this event.
    ''' </summary>
    Private Sub rbPaid_CheckedChanged(sender As Object, e As System.EventArgs) Handles rbPaid.CheckedChanged
        'Set for display of paid items
        If IgnoreRBClick Then
            IgnoreRBClick = False
            Exit Sub
        End If

        If rbPaid.Checked Then
            If Vend = Vends.MULTIPLE Then
                MsgBox("Unable to display paid items except for specific vendor.")
                IgnoreRBClick = True
                ' Reverting the selection raises this event again, which IgnoreRBClick swallows.
                rbUnpaid.Checked = True
                Exit Sub
            End If

            dg1.DataSource = Nothing
            BSpurch.DataSource = Nothing
            DS.Tables("purchases").Rows.Clear()
            dg1.Rows.Clear()
            ' Paid items are those coded Z. Their view uses the single-vendor layout, and no
            ' running balance is computed for it.
            SQHIST = "select * from purchasejour where vendnum = '" & Replace(VendNum, "'", "''") & "' and (paycode = 'Z') order  by transdate,jornum"
            CMD.Connection = CONN
            CMD.CommandText = SQHIST
            DA.SelectCommand = CMD
            CONN.Open()
            DA.Fill(DS, "purchases")
            If DS.Tables("purchases").Rows.Count = 0 Then
                MsgBox("No record of paid items.")
                CONN.Close()
                Exit Sub
            Else
                CONN.Close()
                BSpurch.DataSource = DS.Tables("purchases")
                SetDgForSingle()
                dg1.DataSource = BSpurch
            End If
        Else
            dg1.DataSource = Nothing
            BSpurch.DataSource = Nothing
            DS.Tables("purchases").Rows.Clear()
            dg1.Rows.Clear()
            ' Back to unpaid reloads the vendor's N, P and V rows and recomputes balances, as on
            ' vendor selection.
            SQHIST = "select * from purchasejour where vendnum = '" & Replace(VendNum, "'", "''") & "' and (paycode = 'N' or paycode = 'P' or paycode = 'V') order  by transdate,jornum"
            CMD.Connection = CONN
            CMD.CommandText = SQHIST
            DA.SelectCommand = CMD
            CONN.Open()
            DA.Fill(DS, "purchases")
            CONN.Close()
            BSpurch.DataSource = DS.Tables("purchases")
            SetDgForSingle()
            Vend = Vends.ONEVEND

            ComputeBalance()
            dg1.DataSource = BSpurch
        End If
    End Sub

    Private Sub txtTransnumSearch_UsrEntry(ByVal Ctrl As Object, ByVal er As String) Handles txtTransnumSearch.UsrEntry
        'Find and position bind source on Transnum
        Dim Looksee As Integer

        ' Find does an exact match on the transnum column of the bound table and returns the row
        ' index, or -1 if none. Setting Position moves the grid's current row there.
        Looksee = BSpurch.Find("transnum", txtTransnumSearch.Text)
        If Looksee < 0 Then
            MsgBox("Item Not Found")
        Else
            BSpurch.Position = Looksee
        End If

    End Sub

    Private Sub dg1_RowHeaderMouseClick(sender As System.Object, _
e As System.Windows.Forms.DataGridViewCellMouseEventArgs) _
Handles dg1.RowHeaderMouseClick
        ' if left button clicked
        If e.Button = Windows.Forms.MouseButtons.Left Then

            'Select P or N code
            If dg1.Rows(e.RowIndex).Cells(1).Value = "N" Then
                ' The value is written to the underlying DataRow, so the change reaches DS whether
                ' or not the grid cell is editable. Any code other than N, V included, becomes N.
                CType(dg1.Rows(e.RowIndex).DataBoundItem, DataRowView).Row("PayCode") = "P"
            Else
                CType(dg1.Rows(e.RowIndex).DataBoundItem, DataRowView).Row("PayCode") = "N"
            End If

            'Update DS
            BSpurch.EndEdit()
            'Update DB
            CMD.CommandText = SQHIST
            ' The command builder derives its update commands from this select, so the rows being
            ' saved must have been loaded by SQHIST.
            DA.SelectCommand = CMD
            CmdBldr.DataAdapter = DA
            CmdBldr.RefreshSchema()

            Try
                DA.Update(DS.Tables("purchases"))
                DS.Tables("purchases").AcceptChanges()
            Catch ex As Exception
            End Try
            dg1.Refresh()
            ' The P total is recomputed after each toggle so txtSumP follows the grid.
            SumP()
        Else
            'Open other options menu here
            MsgBox("OTHERE OPTIONS")
        End If
    End Sub

    ''' <summary>
    ''' Every loaded row becomes N, whatever its current code, V included. In all-vendor mode this
    ''' covers every vendor's open items.
    ''' </summary>
    Private Sub btnAllToN_Click(sender As System.Object, e As System.EventArgs) Handles btnAllToN.Click
        'Toggle all to N
        For Each row As DataRow In DS.Tables("purchases").Rows
            row("PayCode") = "N"
        Next row

        'Update DB
        CMD.CommandText = SQHIST
        DA.SelectCommand = CMD
        CmdBldr.DataAdapter = DA
        CmdBldr.RefreshSchema()
        Try
            DA.Update(DS.Tables("purchases"))
            DS.Tables("purchases").AcceptChanges()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnExitIcon_Click(sender As System.Object, e As System.EventArgs) Handles btnExitIcon.Click
        Me.Close()
    End Sub

    Private Sub btnSetPCodes_Click(sender As System.Object, e As System.EventArgs) Handles btnSetPCodes.Click
        mc1.Visible = True
    End Sub

    Private Sub mc1_DateSelected(sender As Object, e As System.Windows.Forms.DateRangeEventArgs) Handles mc1.DateSelected
        ' The date is kept for the reports, and only loaded rows are recoded here.
        IsDateSet = True            'Used to determine if date has been selected before running report
        SetDate = e.Start

        'Change paycode to 'P' for all items with due date less than or equal to selected date
        For Each row As DataRow In DS.Tables("purchases").Rows
            ' Rows due on or before the date become P. For example, picking the 15th marks an
            ' invoice due the 10th as P, while one due the 20th keeps its code; nothing is set
            ' back to N.
            If row("DueDate") <= e.Start Then row("PayCode") = "P"
        Next row

        mc1.Visible = False

        'Update DS to datatable
        BSpurch.EndEdit()
        'Update DB with datatable updated above
        CMD.CommandText = SQHIST
        DA.SelectCommand = CMD
        CmdBldr.DataAdapter = DA
        CmdBldr.RefreshSchema()
        Try
            DA.Update(DS.Tables("purchases"))
            DS.Tables("purchases").AcceptChanges()
        Catch ex As Exception
        End Try
        MsgBox("All Are Set")
        mc1.Visible = False
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        'Print selected vendors Rdy To Pay Detail Report

        If Not IsDateSet Then
            MsgBox("The 'Pay Through' date has yet to be selected. ")
            Exit Sub
        End If

        ' The detail report receives the purchases table exactly as loaded, together with the
        ' chosen vendor name and pay-through date.
        RTPD = New RdyToPayDetail(DS.Tables("purchases"), VendName, SetDate)
        RTPD.PrintIt()
    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        'Print all vendors Rdy To Pay Report
        If Not IsDateSet Then
            MsgBox("The 'Pay Through' date has yet to be selected. ")
            Exit Sub
        End If

        lblWait.Visible = True
        ' Refresh paints the banner at once, since the work that follows runs on the UI thread
        ' before the form repaints.
        lblWait.Refresh()

        ' After this, vendmast holds every vendor rather than only the one selected.
        If DS.Tables("vendmast") IsNot Nothing Then DS.Tables("vendmast").Rows.Clear()
        SQ = "select * from vendmast"
        CMD.Connection = CONN
        CMD.CommandText = SQ
        'Get vendmast data into DataSet/DataTable
        DA.SelectCommand = CMD
        CONN.Open()
        DA.Fill(DS, "vendmast")

        CONN.Close()

        RTPS = New RdyToPaySumry(DS.Tables("vendmast"), VendName, SetDate, CONN)
        RTPS.PrintIt()
    End Sub

    Private Sub SumP()
        'Gets check total for all invocies paycode = P for selected vendor
        Dim dtSum As New DataTable
        Dim rowsum As New Object

        dtSum = DS.Tables("purchases")
        ' Compute returns DBNull when no loaded row is coded P. For example, P rows of 100 and
        ' 250.50 show as 350.50 in currency format.
        rowsum = dtSum.Compute("Sum(ActVal)", "paycode = 'P'")
        If Not IsDBNull(rowsum) Then
            txtSumP.Text = Format(CType(rowsum, Decimal), "c2")
        Else
            txtSumP.Text = 0
        End If
    End Sub

    Private Sub RTPS_RptFinished() Handles RTPS.RptFinished
        lblWait.Visible = False
    End Sub

    ''' <summary>
    ''' Vouchering copies P-coded journal rows into VoucherDetail and sets their discounts and net
    ''' payments. It then writes one VoucherMast row per vendor and recodes the vendor's detail and
    ''' journal rows from P to V with the new voucher number.
    ''' </summary>
    Private Sub btnVoucher_Click(sender As System.Object, e As System.EventArgs) Handles btnVoucher.Click
        'This procedure creates vouchers for selected vendor or all and labels them as 'V'
        'Build Command for detail insert
        Dim RdrCmd As New OleDbCommand
        Dim RDR As OleDbDataReader
        Dim lVchrnum As String
        Dim LVendName As String
        Dim lVendNum As String
        Dim row As DataRow
        Dim RowsAffected As Integer
        If Vend = Vends.MULTIPLE Then
            SQ = "You are in CREATE VOUCHERS FOR ALL VENDORS mode.  Continue?"
            If MsgBox(SQ, MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                MsgBox("Operation Canceled.")
                Exit Sub
            Else
                ' Every vendor's P rows are copied, not just those loaded in the grid.
                SQ = "insert into VoucherDetail select * from purchasejour where PayCode = 'P'"
            End If
        Else
            SQ = "insert into VoucherDetail select * from purchasejour where PayCode = 'P' and VendNum = '" & Replace(VendNum, "'", "''") & "'"
        End If

        If CONN.State = ConnectionState.Closed Then CONN.Open()
        CMD.CommandText = SQ
        RowsAffected = CMD.ExecuteNonQuery()

        'Assign discounts  for voucherdetail that are discountable
        SQ = "update voucherdetail set [discount] = (discount * actval) where discdate >= '" & Now & "' and VchrNum is null"
        CMD.CommandText = SQ
        RowsAffected = CMD.ExecuteNonQuery()

        'Null out discounts  for voucherdetail that are NOT discountable
        SQ = "update voucherdetail set [discount] = 0 where discdate < '" & Now & "' and VchrNum is null"
        CMD.CommandText = SQ
        CMD.ExecuteNonQuery()

        'Assign NetPmt = ActVal - Discount'
        SQ = "update voucherdetail set netpmt = actval - discount"
        CMD.CommandText = SQ
        CMD.ExecuteNonQuery()

        'Get distinct VendNum for tagged invoices
        If Vend = Vends.MULTIPLE Then
            ' Only rows without a voucher number count, so detail rows already vouchered are
            ' skipped.
            SQ = "select DISTINCT vendnum from VoucherDetail where PayCode = 'P' and VchrNum is null"
        Else
            SQ = "select DISTINCT vendnum from VoucherDetail where PayCode = 'P' and VendNum = '" & Replace(VendNum, "'", "''") & "' and VchrNum is null"
        End If

        ' Fill appends, so earlier vendor lists are cleared first.
        If DS.Tables("VendList") IsNot Nothing Then DS.Tables("VendList").Rows.Clear()
        If CONN.State = ConnectionState.Closed Then CONN.Open()
        CMD.CommandText = SQ
        Me.DA.SelectCommand = CMD
        If CONN.State = ConnectionState.Closed Then CONN.Open()
        DA.Fill(DS, "VendList")

        If DS.Tables("VendList").Rows.Count = 0 Then
            MsgBox("No payables have been tagged for payment!")
            Exit Sub
        End If

        'For each VendNum write an invoice detail line for each invoice in VoucherDetail with 
        '     paycode = 'P'.  Use totals to set VoucherMast entry.
        For Each row In DS.Tables("VendList").Rows
            lVendNum = Replace(row("VendNum").ToString(), "'", "''")
            SQ = "select Vendname from vendmast where vendnum = '" & lVendNum & "'"
            If CONN.State = ConnectionState.Closed Then CONN.Open()
            CMD.CommandText = SQ
            LVendName = CMD.ExecuteScalar()
            ' Each vendor gets its own voucher number from NextNum.
            lVchrnum = NextNum("VOUCHER", True)
            SQ = "select sum(ActVal) as TotInv, sum(discount) as TotDisc, sum(NetPmt) as NetChk from VoucherDetail "
            SQ = SQ & "where vendnum = '" & lVendNum & "' and PayCode = 'P' and VchrNum IS NULL"
            ' The totals are read on RdrConn, so CONN stays free to run the insert and updates
            ' while the reader is still open.
            If RdrConn.State = ConnectionState.Closed Then RdrConn.Open()
            RdrCmd.Connection = RdrConn
            RdrCmd.CommandText = SQ
            If CONN.State = ConnectionState.Closed Then CONN.Open()
            CMD.Connection = CONN
            RDR = RdrCmd.ExecuteReader()
            If RDR.Read Then
                SQ = "insert into VoucherMast (VchrNum,Source,VendNum,VendName,TotInv,TotDisc,NetChk,CheckNum,SuplRpt,Status) values"
                ' TotInv, TotDisc and NetChk come from the sums above and are written as SQL
                ' numbers. CheckNum is left blank and Status is set to PENDING.
                SQ = SQ & "('" & lVchrnum & "','PURCHASEJOUR','" & lVendNum & "','" & Replace(LVendName, "'", "''") & "'," & RDR!TotInv & ","
                SQ = SQ & RDR!TotDisc & "," & RDR!NetChk & ",' ',0,'PENDING')"
                CMD.CommandText = SQ
                CMD.ExecuteNonQuery()

                'Change vounerdetail's corresponding paycodes from 'P' to 'V' and add VchrNum
                SQ = "update VoucherDetail set Paycode = 'V',VchrNum = '" & lVchrnum & "' where Paycode = 'P' and vendnum = '" & lVendNum & "'"
                CMD.CommandText = SQ
                CMD.ExecuteNonQuery()

                'Change purcahsejournal's corresponding paycodes from 'P' to 'V'
                SQ = "update PURCHASEjour set Paycode = 'V', vchrnum = '" & lVchrnum & "' where Paycode = 'P' and vendnum = '" & lVendNum & "'"
                CMD.CommandText = SQ
                CMD.ExecuteNonQuery()
                CONN.Close()
            End If
            RDR.Close()
        Next

        dg1.DataSource = Nothing
        BSpurch.DataSource = Nothing
        DS.Tables("purchases").Rows.Clear()
        dg1.Rows.Clear()

        CMD.Connection = CONN
        ' The grid is reloaded with the last select, so it shows V codes in place of P.
        CMD.CommandText = SQHIST
        DA.SelectCommand = CMD
        DA.Fill(DS, "purchases")
        CONN.Close()
        BSpurch.DataSource = DS.Tables("purchases")
        SetDgForSingle()
        Vend = Vends.ONEVEND
        dg1.DataSource = BSpurch
        RdrConn.Close()
        CONN.Close()
        MsgBox("Voucher Has Been Created")
    End Sub

    ''' <summary>
    ''' Empties both voucher tables. It leaves purchasejour alone, so invoices already coded V keep
    ''' that code and their voucher number.
    ''' </summary>
    Private Sub deletevouchers_Click(sender As System.Object, e As System.EventArgs) Handles deletevouchers.Click
        'Temp tool to delete all voucherdetail and vouchermast data
        CONN.Open()
        SQ = "delete from vouchermast"
        CMD.CommandText = SQ
        CMD.ExecuteNonQuery()
        SQ = "delete from voucherdetail"
        CMD.CommandText = SQ
        CMD.ExecuteNonQuery()
        CONN.Close()
    End Sub

    ''' <summary>
    ''' These handlers are wired but empty, so the events change nothing.
    ''' </summary>
    Private Sub DA_RowUpdated(sender As System.Object, e As System.Data.OleDb.OleDbRowUpdatedEventArgs) Handles DA.RowUpdated

    End Sub

    Private Sub BSpurch_CurrentItemChanged(sender As System.Object, e As System.EventArgs) Handles BSpurch.CurrentItemChanged

    End Sub

    Private Sub dg1_CellContentClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg1.CellContentClick

    End Sub

    Private Sub mc1_DateChanged(sender As Object, e As System.Windows.Forms.DateRangeEventArgs) Handles mc1.DateChanged

    End Sub

    Private Sub Panel1_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub txtSearchVendor_TextChanged(sender As System.Object, e As System.EventArgs) Handles txtSearchVendor.TextChanged

    End Sub
End Class
