Imports System.Data.OleDb
Public Class frmCheckBook
    ''' <summary>
    ''' Register window for the full-list query in cmdGenerate_Click. Load sets it from eight months
    ''' back to two days ahead, and a calendar pick moves only Startdate.
    ''' </summary>
    Dim Startdate, Enddate As DateTime

    Dim InPrint As Boolean
    Dim InVoid As Boolean = False
    Dim StartRow, EndRow As Object
    Dim InAddToRcl As Boolean
    Dim SQ As String
    Dim CMD As New OleDbCommand
    ''' <summary>
    ''' One adapter and one DataSet table named "cash" serve the full list and every search. Each
    ''' query clears that table's rows before filling, so Fill never appends to the previous result.
    ''' </summary>
    Private WithEvents DA As New OleDbDataAdapter
    Dim DS As New DataSet

    Private WithEvents CmdBldr As New OleDbCommandBuilder
    Private WithEvents BScash As BindingSource

    ''' <summary>
    ''' Running balance, walked backward from CashBal through the loaded rows, newest first.
    ''' </summary>
    Dim RunningBal As Decimal
    Dim NewStartDate As Boolean = False
    Dim Reader As OleDbDataReader
    ''' <summary>
    ''' YTD of the ActNum '102' row, read in Shown. cmdGenerate_Click assigns it to the newest row
    ''' in the window.
    ''' </summary>
    Dim CashBal As Decimal
    Dim searchstring As String
    Dim Vendname As String
    Dim ActVal As Decimal
    Dim WithEvents DateRange As dlgDateRange
    Dim WithEvents cr As clsAllReports.CheckRegister

    ''' <summary>
    ''' Set when voiding is armed. The next Activated clears it and reruns Shown, so the totals and
    ''' the register are reloaded after the void dialog has been used.
    ''' </summary>
    Dim ReturnFromVoid As Boolean = False

    Private Sub frmCheckBook_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated
        ' Restores the void button colour and hides the prompt that btnVoid_Click showed.
        Me.btnVoid.BackColor = SystemColors.GradientInactiveCaption
        Me.lblSelItem.Visible = False
        If ReturnFromVoid = True Then
            ReturnFromVoid = False
            frmCheckBook_Shown(Nothing, Nothing)
        End If
        Me.dgCash.ClearSelection()

    End Sub

   
    Private Sub frmCheckBook_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Example: if Now is 15 Nov, Startdate is 15 Mar and Enddate is 17 Nov (times of day
        ' kept).
        Startdate = DateAdd(DateInterval.Month, -8, Now)
        txtStartDate.Text = FormatDateTime(Startdate, DateFormat.ShortDate)
        Enddate = DateAdd(DateInterval.Day, 2, Now)
        InPrint = False
        InVoid = False
        InAddToRcl = False
    End Sub

    Private Sub frmCheckBook_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown

        ' The YTD column is recomputed first, so every read below sees the current sum of the
        ' monthly columns.
        CMD.Connection = CONN

        If CONN.State = ConnectionState.Closed Then CONN.Open()
        SQ = "update [" & GlobVariables.CurrentTriBal & "] set ytd = balfwd+JAN+FEB+MAR+APR+MAY+JUN+JUL+AUG+SEP+OCT+NOV+DEC+ADJ+CLS"
        CMD.CommandText = SQ
        CMD.ExecuteNonQuery()
        SQ = "select YTD from [" & GlobVariables.CurrentTriBal & "] where ActNum = '102'"
        CMD.CommandText = SQ
        Reader = CMD.ExecuteReader
        If Reader.Read Then
            ' Kept as a Decimal as well as shown, because cmdGenerate_Click seeds the running
            ' balance from it.
            CashBal = Reader("ytd")
            txtCASH.Text = Format(CDec(Reader("YTD")), "C2")
        End If
        Reader.Close()

        SQ = "select YTD from [" & GlobVariables.CurrentTriBal & "] where ActNum = '101'"
        CMD.CommandText = SQ
        Reader = CMD.ExecuteReader
        If Reader.Read Then
             txtCOH.Text = Format(CDec(Reader("YTD")), "C2")
        End If
        Reader.Close()

        SQ = "select YTD from [" & GlobVariables.CurrentTriBal & "] where ActNum = '120'"
        CMD.CommandText = SQ
        Reader = CMD.ExecuteReader
        If Reader.Read Then
            txtAR.Text = Format(CDec(Reader("YTD")), "C2")
        End If
        Reader.Close()

        ' Parses the three boxes back from their "C2" text, so each must already hold a currency
        ' value when this runs.
        txtLiqAssets.Text = Format(CDec(txtCASH.Text) + CDec(txtAR.Text) + CDec(txtCOH.Text), "C2")

        SQ = "select YTD from [" & GlobVariables.CurrentTriBal & "] where ActNum = '201'"
        CMD.CommandText = SQ
        Reader = CMD.ExecuteReader
        If Reader.Read Then
            ' The YTD is negated before display, so a negative stored balance shows as a positive
            ' payable. The same applies to the two boxes below.
            txtAP.Text = Format(CDec(Reader("YTD") * -1), "C2")
        End If
        Reader.Close()

        SQ = "select YTD from [" & GlobVariables.CurrentTriBal & "] where ActNum = '264'"
        CMD.CommandText = SQ
        Reader = CMD.ExecuteReader
        If Reader.Read Then
            txtCCPayable.Text = Format(CDec(Reader("YTD") * -1), "C2")
        End If
        Reader.Close()

        SQ = "select YTD from [" & GlobVariables.CurrentTriBal & "] where ActNum = '265'"
        CMD.CommandText = SQ
        Reader = CMD.ExecuteReader
        If Reader.Read Then
            txtNotesPbl.Text = Format(CDec(Reader("YTD") * -1), "C2")
            End If
        Reader.Close()

    CONN.Close()
        ' The register loads only after the totals, because it needs CashBal.
        cmdGenerate_Click()

    End Sub
  
    ''' <summary>
    ''' Fills the window of CASHJOUR rows ordered by date and journal number. It then walks from the
    ''' last row to the first, undoing each actval to get the balance of the row before. Example:
    ''' CashBal 1000, last actval -50: the last row shows 1000 and its creditval 50, and the row
    ''' before it shows 1050. A negative actval fills creditval and a positive one fills debitval,
    ''' the other being set to null.
    ''' </summary>
    Private Sub cmdGenerate_Click()

        If CONN.State = ConnectionState.Closed Then CONN.Open()
        RunningBal = CashBal

        CMD.Connection = CONN
        SQ = "select * from CASHJOUR where TransDate >= #" & CStr(Startdate) & "# and TransDate <= #" & _
            CStr(Enddate) & "# order by transdate,jornum"
        CMD.CommandText = SQ
        DA.SelectCommand = CMD
        ' Clearing rather than recreating the table keeps the grid bound to the same table.
        If Not DS.Tables("cash") Is Nothing Then DS.Tables("cash").Rows.Clear()
        DA.Fill(DS, "cash")
        CONN.Close()

        ' With no rows the method stops before any balance is touched.
        If DS.Tables("cash").Rows.Count = 0 Then
            MsgBox("No records for dates selected.")
            Exit Sub
        End If
        BScash = New BindingSource
        BScash.DataSource = DS.Tables("cash")
        BScash.MoveLast()

        BScash.Current("balance") = RunningBal

        Do
            RunningBal = RunningBal - BScash.Current("Actval")
            If CDec(BScash.Current("actval")) < 0 Then
                BScash.Current("creditval") = CDec(BScash.Current("actval") * (-1))
                BScash.Current("Debitval") = DBNull.Value
            Else
                BScash.Current("debitval") = BScash.Current("actval")
                BScash.Current("creditval") = DBNull.Value
            End If
            If BScash.Position = 0 Then Exit Do
            BScash.MovePrevious()
            BScash.Current("balance") = RunningBal
        Loop
        ' After a calendar pick the cursor goes to the first row of the new window; otherwise it
        ' goes to the newest row.
        If NewStartDate Then
            BScash.MoveFirst()
            NewStartDate = False
        Else
            BScash.MoveLast()
        End If

        Me.dgCash.DataSource = BScash

        CONN.Close()
        Me.dgCash.ClearSelection()

    End Sub
 
    Private Sub btnExitIcon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles btnExitIcon.Click
        Me.Close()
    End Sub

    Private Sub MC1_DateSelected(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MC1.DateSelected

        ' Flags cmdGenerate_Click to position at the first row instead of the last.
        NewStartDate = True
        txtStartDate.Text = e.Start
        Startdate = e.Start
        cmdGenerate_Click()

    End Sub

    
    ''' <summary>
    ''' A deposit row lists the COHJOUR receipts whose DepstJor equals the row's Jornum, one line
    ''' each: "SourceID,   SourceName,  : $amount   Type Recv X". Any other row type only gets a
    ''' message.
    ''' </summary>
    Private Sub dgCash_RowHeaderMouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgCash.RowHeaderMouseDoubleClick
        Dim Reader2 As OleDbDataReader
        ' Moving the current cell also moves BScash, so BScash.Current is the double-clicked row.
        dgCash.CurrentCell = dgCash(0, e.RowIndex)
        If BScash.Current("TransType") = "Deposit" Then
            ListBox1.Items.Clear()
            ListBox1.Visible = True
            SQ = "select sourceid,sourcename,AmtRecv,TypeRecv from COHJOUR "

            SQ = SQ & "where DepstJor = '" & BScash.Current("Jornum") & "'"
            CMD.CommandText = SQ

            Dim CMD12 As New OleDbCommand
            If CONN.State = ConnectionState.Closed Then CONN.Open()
            CMD12.Connection = CONN
            SQ = "select sourceid,sourcename,AmtRecv,TypeRecv from COHJOUR "
            SQ = SQ & "where DepstJor = ?"
            CMD12.CommandText = SQ
            CMD12.Parameters.AddWithValue("@DepstJor", CStr(BScash.Current("Jornum")))
            Reader2 = CMD12.ExecuteReader

            Do While Reader2.Read
                With Reader2
                    ListBox1.Items.Add(.Item("SourceID") & ",   " & .Item("SourceName") & ",  : " & Format(.Item("amtrecv"), "c2") & "   Type Recv " & .Item("TypeRecv"))
                End With
            Loop
            ListBox1.Items.Add("  ")
            ' Any click in the list hides it (see ListBox1_Click), not only a click on this line.
            ListBox1.Items.Add("CLICK ON THIS LINE TO HIDE WINDOW")
        Else
            MsgBox("To view individual invoices for a check, go to Account Payable for this vendor, and select Paid Invoices.")
        End If
    End Sub

    Private Sub ListBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListBox1.Click
        ListBox1.Visible = False
        dgCash.Refresh()
        dgCash.Focus()
        dgCash.ClearSelection()
    End Sub

   ''' <summary>
   ''' A valid date runs an exact TransDate search. Any other text goes to TryDollar, which decides
   ''' among amount, check number and payee.
   ''' </summary>
   Private Sub SmartDate1_ReturnDate(ByVal DateOut As Date, ByVal ValidDate As Boolean, ByVal Future As Boolean, ByVal BackDate As Boolean) Handles SmartDate1.ReturnDate
        If ValidDate Then
            DS.Tables("cash").Rows.Clear()
            searchstring = DateOut
            ' Removes any "#" from the date text before it is placed inside the quoted SQL
            ' literal.
            Dim Temp As String = Replace(searchstring, "#", "")
            searchstring = Temp
            SmartDate1.Text = searchstring
            SQ = "select * from CASHJOUR where TransDate = '" & searchstring & "' order by TRANSDATE, JorNum"
            CMD.CommandText = SQ
            DA.SelectCommand = CMD
            DA.Fill(DS, "cash")
            CONN.Close()
            BScash = New BindingSource
            BScash.DataSource = DS.Tables("cash")
            If BScash.Count = 0 Then
                MsgBox("No Match")
                ' On no match the full list is rebuilt, so the grid never stays empty.
                cmdGenerate_Click()
                Exit Sub
            End If
            BScash.MoveFirst()
            dgCash.DataSource = BScash
        Else
            searchstring = SmartDate1.Text
            TryDollar()
        End If
    End Sub

    ''' <summary>
    ''' Chooses a search by the shape of searchstring. Numeric text matches either sign of actval,
    ''' so "125.50" finds both 125.5 and -125.5. "CK" followed by a digit matches transnum exactly
    ''' on the upper-cased text, so "ck1042" looks for "CK1042". Anything else is a case-insensitive
    ''' substring match on vendname. The balance column is not recomputed for search results, hence
    ''' the "Ignore balance" message.
    ''' </summary>
    Sub TryDollar()
        Dim TempVal As Decimal
        Dim TempString As String
        If IsNumeric(searchstring) Then

            If Not DS.Tables("cash") Is Nothing Then DS.Tables("cash").Rows.Clear()
            TempVal = searchstring
            SQ = "select * from CASHJOUR where actval = " & CStr(TempVal) & " or actval = " & CStr(TempVal * -1) & " order by TRANSDATE, JorNum"
            CMD.CommandText = SQ
            DA.SelectCommand = CMD
            DA.Fill(DS, "cash")
            CONN.Close()
            BScash = New BindingSource
            BScash.DataSource = DS.Tables("cash")
            If BScash.Count = 0 Then
                MsgBox("No Match")
                cmdGenerate_Click()
                Exit Sub
            End If
            BScash.MoveFirst()
            dgCash.DataSource = BScash
            MsgBox("Ignore balance")
        Else
            TempString = UCase(searchstring)
            If Mid(TempString, 1, 2) = "CK" And IsNumeric(Mid(TempString, 3, 1)) Then
                If Not DS.Tables("cash") Is Nothing Then DS.Tables("cash").Rows.Clear()
                SQ = "select * from CASHJOUR CASHJOUR where transnum = ? order by TRANSDATE, JorNum"
                CMD.CommandText = SQ
                ' CMD is shared by all queries, so parameters are cleared before and after use. A
                ' leftover parameter would otherwise bind to the next query.
                CMD.Parameters.Clear()
                CMD.Parameters.AddWithValue("@transnum", TempString)
                DA.SelectCommand = CMD
                DA.Fill(DS, "cash")
                CMD.Parameters.Clear()
                CONN.Close()
                BScash = New BindingSource
                BScash.DataSource = DS.Tables("cash")
                If BScash.Count = 0 Then
                    MsgBox("No Match")
                    cmdGenerate_Click()
                    Exit Sub
                End If
                BScash.MoveLast()
                dgCash.DataSource = BScash
                MsgBox("Ignore Balance")
            Else
                If Not DS.Tables("cash") Is Nothing Then DS.Tables("cash").Rows.Clear()
                SQ = "select * from CASHJOUR where upper(vendname) like ? order by TRANSDATE, JorNum"
                CMD.CommandText = SQ
                CMD.Parameters.Clear()
                ' The wildcards go into the parameter value, so the text is matched anywhere in
                ' the upper-cased name.
                CMD.Parameters.AddWithValue("@vendname", "%" & TempString & "%")
                DA.SelectCommand = CMD
                DA.Fill(DS, "cash")
                CMD.Parameters.Clear()
                CONN.Close()
                BScash = New BindingSource
                BScash.DataSource = DS.Tables("cash")
                If BScash.Count = 0 Then
                    MsgBox("No Match")
                    cmdGenerate_Click()
                    Exit Sub
                End If
                BScash.MoveLast()
                dgCash.DataSource = BScash
                MsgBox("Ignore Balance")
            End If

        End If
    End Sub
   
  
    Private Sub btnRegen_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnRegen.Click
        cmdGenerate_Click()
    End Sub

    ''' <summary>
    ''' Acts only while voiding is armed. The flag is reset first, so each void click allows one
    ''' selection, even if that row is rejected. Reconciled rows (RCL = "YES") and deposits are
    ''' refused.
    ''' </summary>
    Private Sub dgCash_UserSelect(ByVal er As Integer) Handles dgCash.UserSelect
        If InVoid Then
            InVoid = False

            BScash.Position = er
            If BScash.Current("RCL") = "YES" Then
                MsgBox("Cannot void a reconciled item.")
                Exit Sub
            End If
            If BScash.Current("transtype") = "Deposit" Then
                MsgBox("Cannot void a deposit.")
                Exit Sub
            End If
            Me.AddOwnedForm(dlgCheckVoid)
            dlgCheckVoid.Left = Me.Left + 315
            dlgCheckVoid.Top = Me.Top + 190
            dlgCheckVoid.CheckJornal = BScash.Current("Jornum")
            dlgCheckVoid.VendNum = BScash.Current("vendnum")
            dlgCheckVoid.Vendname = BScash.Current("vendname")
            ' actval is negated so that an outgoing amount, which has a negative actval, reaches
            ' the dialog as a positive currency string.
            dlgCheckVoid.CheckAmt = Format(BScash.Current("actval") * -1, "c2")
            dlgCheckVoid.CheckDate = BScash.Current("transdate")
            dlgCheckVoid.Show()
        End If

    End Sub
   
   
    ''' <summary>
    ''' Arms the next grid selection for voiding. The red button and the prompt show the armed state
    ''' until Activated resets them.
    ''' </summary>
    Private Sub btnVoid_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVoid.Click

        InVoid = True
        Me.btnVoid.BackColor = Color.Red
        ReturnFromVoid = True
        lblSelItem.Visible = True
        
    End Sub

    Private Sub btnPrint_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        btnPrint.BackColor = Color.Red
        DateRange = New dlgDateRange
        ' Centres the dialog on this form.
        DateRange.Left = Me.Left + Me.Width / 2 - dlgDateRange.Width / 2
        DateRange.Top = Me.Top + Me.Height / 2 - dlgDateRange.Height / 2
        DateRange.Show()
    End Sub
    Private Sub DateRange_UserSelect(ByVal fromDate As Object, ByVal toDate As Object) Handles DateRange.UserSelect

        ' The report is built from the chosen range and the shared CONN, and the print button
        ' returns to its normal colour.
        cr = New clsAllReports.CheckRegister(fromDate, toDate, CONN)
        btnPrint.BackColor = SystemColors.GradientInactiveCaption

    End Sub
End Class
