Partial Public Class frmSalesOrder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Marks the header row as an estimate, then calls SaveAll, and stops there when SaveAll fails.
    ''' IgnoreMe is set before the required-box check and SAVED after it, so a save that check
    ''' stops leaves SAVED as it was.
    ''' </summary>
    Private Sub btnSaveEST_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveEST.Click
        IgnoreLostFocus = True
        Dim e2 As New System.EventArgs


        ' Orders opened in sales-order mode are never saved as estimates; the form is reset
        ' instead.
        If StartUpMode = "SALESORDERS" Then
            MsgBox("Cannot save sales order as an estimate.")
            RaiseEvent ResetForm(Me, StartUpMode)
            Exit Sub
        End If


        IgnoreMe = True
        If Not CheckRequiredBoxes() Then Exit Sub
        SAVED = True
        DS.Tables("SALESORD").Rows(0).Item("STATUS") = "ESTIMATE"
        DS.Tables("SALESORD").Rows(0).Item("transtype") = "ESTIMATE"

        SaveAll()
        If Not SAVED Then Exit Sub

        Select Case StartUpMode

            Case "NEW"
                MsgBox("Estimate Number '" & Transnum & "' has been saved")
                Transnum = ""
                Me.Close()

            Case "ESTIMATES"
                MsgBox("Estimate Number '" & Transnum & "' has been saved")
                Transnum = ""
                RaiseEvent ResetForm(Me, StartUpMode)

            Case "SALESORDERS"
                MsgBox("Sales Order Number '" & Transnum & "' has been saved")
                Transnum = ""
                RaiseEvent ResetForm(Me, StartUpMode)
        End Select


        btnBillOut.Enabled = True
        btnExit.Enabled = True
    End Sub


    ''' <summary>
    ''' Works like the estimate save, stopping too when SaveAll fails, but writes SALESORDER into
    ''' both status fields and has no mode guard or required-box check.
    ''' </summary>
    Private Sub btnSaveSo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaveSo.Click
        IgnoreLostFocus = True
        Dim e2 As New System.EventArgs

        SAVED = True

        DS.Tables("SALESORD").Rows(0).Item("STATUS") = "SALESORDER"
        DS.Tables("SALESORD").Rows(0).Item("transtype") = "SALESORDER"

        SaveAll()
        If Not SAVED Then Exit Sub

        Select Case StartUpMode
            Case "NEW"
                MsgBox("Sales Order Number '" & Transnum & "' has been saved")
                Transnum = ""
                Me.Close()

            Case "ESTIMATES"
                MsgBox("Sales Order Number '" & Transnum & "' has been saved")
                Transnum = ""
                RaiseEvent ResetForm(Me, StartUpMode)

            Case "SALESORDERS"
                MsgBox("Sales Order Number '" & Transnum & "' has been saved")
                Transnum = ""
                RaiseEvent ResetForm(Me, StartUpMode)
        End Select


        btnBillOut.Enabled = True
        btnExit.Enabled = True
    End Sub

    ''' <summary>
    ''' Both paths use the journal number drawn above. Under COD terms the modal payment dialog
    ''' opens with the balance due, and any deposit comes back through DepositPosted. Under other
    ''' terms the invoice is posted at once for the full total.
    ''' </summary>
    Private Sub btnBillOut_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBillOut.Click
        IgnoreLostFocus = True
        jornum = NextNum("JOURNAL", True)
        If cmbSOTerms.Text = "COD" Then
            payment = New dlgPayment(jornum, Transnum, CustNum, billname, CDec(txtBalDue.Text), False, False)
            payment.Width = 445
            payment.Height = 231
            payment.TopMost = True
            payment.ShowDialog()
            CtrlPanelBorder.Visible = False
        Else
            payment_PostInvoice(CDec(txtTotal.Text))
        End If
    End Sub


    ''' <summary>
    ''' Builds the invoice report for Transnum from a new connection and sends it to the form's
    ''' printer settings.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        RPT = New clsAllReports.Invoice(Transnum, GetConnection())
        RPT.MakeInvoice()
        Me.reportprocessor.PrintReport(RPT, Me.printersettings)
    End Sub

    ''' <summary>
    ''' The stored deposit is reduced by the posted amount, so adding it to totalinv lowers the
    ''' balance. For example, a total of 100 with a posting of 30 leaves the deposit at -30 and the
    ''' balance due at 70.
    ''' </summary>
    Private Sub Payment_DepositPosted(ByVal Deposit As Decimal) Handles payment.DepositPosted
        With DS.Tables("salesord").Rows(0)
            .Item("deposit") -= Deposit
            .Item("baldue") = .Item("totalinv") + .Item("deposit")
            txtDeposit.Text = FormatCurrency(.Item("deposit"))
            txtBalDue.Text = FormatCurrency(.Item("totalinv") + txtDeposit.Text)
        End With

        ' Bill Out and Exit stay disabled until the next save enables them again.
        btnBillOut.Enabled = False
        btnExit.Enabled = False
        Me.ItemBorder.Visible = False
        Timer2.Interval = 250
        Timer2.Start()
    End Sub


    ''' <summary>
    ''' Stopping first makes the timer fire once, so 250 ms after a deposit posts the control panel
    ''' is enabled, focused and given its border.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Timer2.Stop()
        Me.CtrlPanel.Enabled = True
        Me.CtrlPanel.Focus()
        CtrlPanelBorder.Visible = True
    End Sub

End Class
