Imports System.Data.OleDb

''' <summary>
''' Dialog that voids a check. The caller must set CheckJornal, VendNum, Vendname, CheckAmt and
''' CheckDate before showing it, because the Shown handler and the posting code read them directly.
''' </summary>
Public Class dlgCheckVoid
    Dim CMD As New OleDbCommand
    Private WithEvents DA As New OleDbDataAdapter
    Dim DS As New DataSet
    Dim SQ As String
    Private WithEvents CmdBldr As New OleDbCommandBuilder
    ''' <summary>
    ''' Holds the check's original GENLED rows. The grid displays them, and btnContinue_Click walks
    ''' them to write one reversing row per posting.
    ''' </summary>
    Dim BSGENLED As New BindingSource
    Dim SV As String
    Enum TypeVendors
        VENDOR
        NOTEPBL
        CUSTOMER
    End Enum
    ''' <summary>
    ''' Until a radio button is clicked this keeps the enum's default value, VENDOR, so posting
    ''' without a choice adjusts the vendor balance.
    ''' </summary>
    Dim TypeVendor As TypeVendors
    ''' <summary>
    ''' CheckAmt is kept as text and converted with CDec when posting, so it must hold a value that
    ''' parses as a decimal.
    ''' </summary>
    Public CheckJornal, VendNum, Vendname, CheckAmt As String
    Public CheckDate As Date

    Private Sub dlgCheckVoid_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        dgGENLED.AutoGenerateColumns = False
        lblVendName.Text = Vendname
        lblCheckAmt.Text = CheckAmt
        ' Builds the explanation shown in Label1. The label stays hidden until the user picks who
        ' the check was issued to.
        SV = "Most VOIDS will result in the check being reversed along with an offsetting reversal to the" & vbCrLf
        SV = SV & "liability account used for this Vendor with an adjustment to the Vendor's subsidy account. " & vbCrLf
        SV = SV & "All invoices will be reversed and marked as UNPAID." & vbCrLf & vbCrLf
        SV = SV & "If the check had been issued to a customer (a refund) then there will be an offsetting "
        SV = SV & "reversal to Accounts Receivable with an adjustment to the Customer's subsidy account. " & vbCrLf & vbCrLf
        SV = SV & "Some transactions, including Note payments and Tax payments, may not be related to" & vbCrLf
        SV = SV & "specific invoices.  In this case, a void will result in the check being reversed, along with an" & vbCrLf
        SV = SV & "offsetting reversal to the liability account used for this Vendor with an adjustment to the" & vbCrLf
        SV = SV & "Vendors subsidy account. " & vbCrLf
        Label1.Text = SV
        ' The table name in CurrentTriBal is concatenated into the SQL, and only the journal
        ' number is passed as a parameter. The join supplies the account name for each posting.
        SQ = "select GENLED.ActVal,GENLED.ActNum," & CurrentTriBal & ".ActName from GENLED "
        SQ = SQ & "INNER JOIN " & CurrentTriBal & " on " & CurrentTriBal & ".Actnum = GENLED.ActNum where "
        SQ = SQ & "GENLED.JorNum = ?"

        CMD.Connection = CONN
        CMD.CommandText = SQ
        CMD.Parameters.Clear()
        ' OLE DB binds "?" placeholders by position, so parameters must be added in the order the
        ' placeholders appear.
        CMD.Parameters.AddWithValue("?", CheckJornal)
        DA.SelectCommand = CMD
        If CONN.State = ConnectionState.Closed Then CONN.Open()
        DA.Fill(DS, "GENLED")
        CONN.Close()
        BSGENLED.DataSource = DS.Tables("GENLED")
        dgGENLED.DataSource = BSGENLED
        dgGENLED.ClearSelection()
        Dim ODR As OleDbDataReader
        Dim odrCMD As New OleDbCommand
        CONN.Open()
        odrCMD.Connection = CONN
        ' Lists each invoice whose PayJor matches this check's journal, showing its number, date
        ' and amount formatted as currency.
        SQ = "select * from PURCHASEJOUR where PayJor = ?"
        odrCMD.CommandText = SQ
        odrCMD.Parameters.AddWithValue("?", CheckJornal)
        ODR = odrCMD.ExecuteReader
        If ODR.Read Then
            Do
                With ODR
                    ListBox1.Items.Add(ODR.Item("transnum") & "  " & ODR.Item("Transdate") & "  " & Format(ODR.Item("ActVal"), "c2"))
                End With
            Loop While ODR.Read
            ODR.Close()
        End If
        ODR.Close()
        CONN.Close()
        ' The type panel is revealed only after both loads finish, so the choice is made with the
        ' postings and invoices on screen.
        pnlTypeVendor.Visible = True
    End Sub


    Private Sub btnExitIcon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExitIcon.Click
        Me.Close()
    End Sub

    Private Sub btnContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContinue.Click
        Dim i As Integer
        Dim NewJournalNumber As String
        ' The new journal number is obtained before the connection is opened for the transaction.
        NewJournalNumber = NextNum("JOURNAL", True)
        CONN.Open()
        ' Every write below shares this transaction, so either the whole void is stored or none of
        ' it is.
        Dim TRANS As OleDbTransaction = CONN.BeginTransaction
        Try
            CMD.Transaction = TRANS
            For i = 0 To BSGENLED.Count - 1
                Dim DRC = BSGENLED(i)
                SQ = "insert into Postpayables (jornum,transdate,actnum,actval,poststat) values"
                SQ = SQ & "(?,"
                SQ = SQ & "?,"
                SQ = SQ & "?,"
                SQ = SQ & "?,"
                SQ = SQ & "'PENDING')"
                CMD.CommandText = SQ
                CMD.Parameters.Clear()
                CMD.Parameters.AddWithValue("?", NewJournalNumber)
                CMD.Parameters.AddWithValue("?", CStr(CheckDate))
                CMD.Parameters.AddWithValue("?", CStr(DRC("Actnum")))
                ' Each posting is negated under the new journal. For example, an original row of
                ' 250.00 becomes -250.00 with status PENDING.
                CMD.Parameters.AddWithValue("?", DRC("ActVal") * -1)
                ' The same CMD object is reused for every later statement, so it keeps this
                ' transaction for all of them.
                CMD.Transaction = TRANS
                CMD.ExecuteNonQuery()
            Next
            ' Vendor and note-payable checks raise apbal by the check amount; for example, 300
            ' with a 150.00 check becomes 450. Customer refunds lower arbal instead, using VendNum
            ' as the customer number.
            Select Case TypeVendor
                Case TypeVendors.VENDOR, TypeVendors.NOTEPBL
                    SQ = "update vendmast set apbal = apbal + ? where vendnum = ?"
                    CMD.CommandText = SQ
                    CMD.Parameters.Clear()
                    CMD.Parameters.AddWithValue("?", CDec(CheckAmt))
                    CMD.Parameters.AddWithValue("?", VendNum)
                    CMD.ExecuteNonQuery()
                Case TypeVendors.CUSTOMER
                    SQ = "update custmast set arbal = arbal - ? where custnum = ?"
                    CMD.CommandText = SQ
                    CMD.Parameters.Clear()
                    CMD.Parameters.AddWithValue("?", CDec(CheckAmt))
                    CMD.Parameters.AddWithValue("?", VendNum)
                    CMD.ExecuteNonQuery()
            End Select
            ' Clears the payment link and resets the paid invoices to unpaid, so they can be paid
            ' again.
            SQ = "update purchasejour set paycode = 'N', poststat = ' ',payjor = ' ' where PayJor = ?"
            CMD.CommandText = SQ
            CMD.Parameters.Clear()
            CMD.Parameters.AddWithValue("?", CheckJornal)
            CMD.ExecuteNonQuery()
            ' The cash journal row is kept but zeroed and relabelled VOIDED rather than deleted.
            SQ = "update CASHJOUR set actval = 0,debitval = 0,creditval = 0,transtype = 'VOIDED' where jornum = ?"
            CMD.CommandText = SQ
            CMD.Parameters.Clear()
            CMD.Parameters.AddWithValue("?", CheckJornal)
            CMD.ExecuteNonQuery()
            SQ = "delete from reconcile where jornum = ?"
            CMD.CommandText = SQ
            CMD.Parameters.Clear()
            CMD.Parameters.AddWithValue("?", CheckJornal)
            CMD.ExecuteNonQuery()
            TRANS.Commit()
            CONN.Close()
            MsgBox("Item Has Been Voided")
        Catch ex As Exception
            MsgBox("Advise Fensabex a transaction error occured in check void during post. The transaction has been rolled back.  Try again.  The error is " & ex.Message)
            TRANS.Rollback()
            CONN.Close()
        End Try
        ' The dialog closes whether the void succeeded or was rolled back.
        Me.Close()
    End Sub

    Private Sub rbNotePayable_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbNotePayable.CheckedChanged

    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.Click

    End Sub

    Private Sub rbVendor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbVendor.CheckedChanged

    End Sub

    ''' <summary>
    ''' One handler serves all three radio buttons and tells them apart by control Name. It then
    ''' hides the choice panel and shows the explanation.
    ''' </summary>
    Private Sub rbVendor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbVendor.Click, rbCustomer.Click, rbNotePayable.Click
        Select Case sender.name
            Case "rbVendor"
                TypeVendor = TypeVendors.VENDOR
            Case "rbNotePayable"
                TypeVendor = TypeVendors.NOTEPBL
            Case "rbCustomer"
                TypeVendor = TypeVendors.CUSTOMER
        End Select
        pnlTypeVendor.Visible = False
        Label1.Visible = True
    End Sub

End Class
