Imports Telerik.Reporting.Processing
Imports Telerik.ReportViewer.WinForms
Imports System.Drawing.Printing
Imports clsAllReports
Partial Public Class frmSalesOrder
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Posting runs in three stages: first the order row is edited in memory and COD payment is
    ''' recorded; then SaveAll is called; then one transaction writes the ledger, stock, journal and
    ''' balance changes. Once that commits, the invoice is printed twice, and the form resets and
    ''' closes.
    ''' </summary>
    Private Sub payment_PostInvoice(ByVal BalDue As Decimal) Handles payment.PostInvoice

        Using MyConn As OleDb.OleDbConnection = GetConnection()
            MyConn.Open()
            DS.Tables("SALESORD").Rows(0)("transtype") = "INVOICE"
            ' This local SQ hides the form-level SQ field, so the field is not changed here.
            Dim SQ As String

            'If this is a COD order , record the payment  and make it PAID
            With DS.Tables("SALESORD").Rows(0)
                If cmbSOTerms.Text = "COD" Then
                    ' This COD payment row uses its own connection with no transaction, so a
                    ' rollback in the later block does not remove it; its Catch deletes it.
                    SQ = "INSERT INTO postsales (jornum, transdate, actnum, actval, poststat, compname, transnum, transtype, entitynum) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?)"

                    Using Mycomm As New OleDb.OleDbCommand(SQ, MyConn)
                        Mycomm.Parameters.Add("jornum", OleDb.OleDbType.VarChar).Value = jornum
                        Mycomm.Parameters.Add("transdate", OleDb.OleDbType.Date).Value = If(.Item("transdate") Is DBNull.Value, Date.Now, .Item("transdate"))
                        Mycomm.Parameters.Add("actnum", OleDb.OleDbType.VarChar).Value = "2280"
                        Mycomm.Parameters.Add("actval", OleDb.OleDbType.Decimal).Value = If(.Item("deposit") Is DBNull.Value, 0D, CDec(.Item("deposit")))
                        Mycomm.Parameters.Add("poststat", OleDb.OleDbType.VarChar).Value = "PENDING"
                        Mycomm.Parameters.Add("compname", OleDb.OleDbType.VarChar).Value = CompName
                        Mycomm.Parameters.Add("transnum", OleDb.OleDbType.VarChar).Value = Transnum
                        Mycomm.Parameters.Add("transtype", OleDb.OleDbType.VarChar).Value = "INVOICE"
                        Mycomm.Parameters.Add("entitynum", OleDb.OleDbType.VarChar).Value = CustNum
                        Mycomm.ExecuteNonQuery()
                    End Using
                    ' For example, a totalinv of 150.00 stores a deposit of -150.00, and the
                    ' balance due becomes 0.
                    .Item("deposit") = .Item("totalinv") * -1  'insert negative value of totalinv
                    .Item("baldue") = 0
                    .Item("PaidInFull") = True

                End If
                ' The transaction date is replaced with today only after the COD row was written,
                ' so a COD payment row may carry the earlier date while the ledger rows below use
                ' today.
                .Item("transdate") = FormatDateTime(Now, DateFormat.ShortDate)
                .Item("originaldate") = FormatDateTime(Now, DateFormat.ShortDate)

            End With


        End Using

        ' The in-memory edits above, including the INVOICE transtype and the COD paid fields, are
        ' all made before this call.
        SaveAll()

        Dim MyTrans As OleDb.OleDbTransaction
        Using MyConn As OleDb.OleDbConnection = GetConnection()
            MyConn.Open()
            ' Every statement from here up to the Commit shares this transaction, so a failure at
            ' any step undoes all of them together.
            MyTrans = MyConn.BeginTransaction
            Try
                Dim SQ As String

                'get rid of that nasty blank row from ITEMS table
                SQ = "DELETE FROM SO_ITEMS WHERE PARTNO IS NULL"
                ' This delete affects only the database; the loop below walks the in-memory
                ' so_items table. A blank row still held there is processed with a quantity of 0
                ' and an empty part number.
                Using MyCommand As OleDb.OleDbCommand = New OleDb.OleDbCommand(SQ, MyConn, MyTrans)

                    MyCommand.ExecuteNonQuery()
                End Using


                'Debit Accounts Receivable for Salestax if not null, Account 2240
                'Credit Sales Parts  4000 for parts sold
                'Credit Sales Labor  4010 for labor performed
                'Credit Sales Discount 4040 for item amount less if not null
                'Credit Sales Freigt  4020 for delivery charges

                Dim MyRow As DataRow = DS.Tables("SALESORD").Rows(0)

                'Sales Parts
                SQ = "INSERT INTO postsales (jornum, transdate, actnum, actval, poststat, compname, transnum, transtype, entitynum) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?)"
                Using MyCommand As New OleDb.OleDbCommand(SQ, MyConn, MyTrans)
                    With MyCommand
                        .Parameters.Add("jornum", OleDb.OleDbType.VarChar).Value = jornum
                        .Parameters.Add("transdate", OleDb.OleDbType.Date).Value = If(MyRow("transdate") Is DBNull.Value, Date.Now, MyRow("transdate"))
                        .Parameters.Add("actnum", OleDb.OleDbType.VarChar).Value = "4000"
                        ' Revenue credits are posted as negative values: parts of 120.00 give an
                        ' actval of -120.00, and a null amount gives 0.
                        .Parameters.Add("actval", OleDb.OleDbType.Decimal).Value = If(MyRow("parts") Is DBNull.Value, 0D, -CDec(MyRow("parts")))
                        .Parameters.Add("poststat", OleDb.OleDbType.VarChar).Value = "PENDING"
                        .Parameters.Add("compname", OleDb.OleDbType.VarChar).Value = CompName
                        .Parameters.Add("transnum", OleDb.OleDbType.VarChar).Value = Transnum
                        .Parameters.Add("transtype", OleDb.OleDbType.VarChar).Value = "INVOICE"
                        .Parameters.Add("entitynum", OleDb.OleDbType.VarChar).Value = CustNum
                        .ExecuteNonQuery()
                    End With
                End Using

                'Sales Labor
                SQ = "INSERT INTO postsales (jornum, transdate, actnum, actval, poststat, compname, transnum, transtype, entitynum) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?)"
                Using MyCommand As New OleDb.OleDbCommand(SQ, MyConn, MyTrans)
                    With MyCommand
                        .Parameters.Add("jornum", OleDb.OleDbType.VarChar).Value = jornum
                        .Parameters.Add("transdate", OleDb.OleDbType.Date).Value = If(MyRow("transdate") Is DBNull.Value, Date.Now, MyRow("transdate"))

                        .Parameters.Add("actnum", OleDb.OleDbType.VarChar).Value = "4010"
                        .Parameters.Add("actval", OleDb.OleDbType.Decimal).Value = If(MyRow("labor") Is DBNull.Value, 0D, -CDec(MyRow("labor")))
                        .Parameters.Add("poststat", OleDb.OleDbType.VarChar).Value = "PENDING"
                        .Parameters.Add("compname", OleDb.OleDbType.VarChar).Value = CompName
                        .Parameters.Add("transnum", OleDb.OleDbType.VarChar).Value = Transnum
                        .Parameters.Add("transtype", OleDb.OleDbType.VarChar).Value = "INVOICE"
                        .Parameters.Add("entitynum", OleDb.OleDbType.VarChar).Value = CustNum
                        .ExecuteNonQuery()
                    End With
                End Using

                'Sales discount
                SQ = "INSERT INTO postsales (jornum, transdate, actnum, actval, poststat, compname, transnum, transtype, entitynum) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?)"


                Using MyCommand As New OleDb.OleDbCommand(SQ, MyConn, MyTrans)
                    With MyCommand
                        .Parameters.Add("jornum", OleDb.OleDbType.VarChar).Value = jornum
                        .Parameters.Add("transdate", OleDb.OleDbType.Date).Value = If(MyRow("transdate") Is DBNull.Value, Date.Now, MyRow("transdate"))
                        .Parameters.Add("actnum", OleDb.OleDbType.VarChar).Value = "4040"
                        ' A discount is negated like the other revenue lines, so a positive
                        ' discount of 10.00 posts as -10.00.
                        .Parameters.Add("actval", OleDb.OleDbType.Decimal).Value = If(MyRow("discount") Is DBNull.Value, 0D, -CDec(MyRow("discount")))
                        .Parameters.Add("poststat", OleDb.OleDbType.VarChar).Value = "PENDING"
                        .Parameters.Add("compname", OleDb.OleDbType.VarChar).Value = CompName
                        .Parameters.Add("transnum", OleDb.OleDbType.VarChar).Value = Transnum
                        .Parameters.Add("transtype", OleDb.OleDbType.VarChar).Value = "INVOICE"
                        .Parameters.Add("entitynum", OleDb.OleDbType.VarChar).Value = CustNum

                        .ExecuteNonQuery()

                    End With
                End Using

                'Sales freight
                SQ = "INSERT INTO postsales (jornum, transdate, actnum, actval, poststat, compname, transnum, transtype, entitynum) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?)"
                Using MyCommand As New OleDb.OleDbCommand(SQ, MyConn, MyTrans)
                    With MyCommand
                        .Parameters.Add("jornum", OleDb.OleDbType.VarChar).Value = jornum
                        .Parameters.Add("transdate", OleDb.OleDbType.Date).Value = If(MyRow("transdate") Is DBNull.Value, Date.Now, MyRow("transdate"))
                        .Parameters.Add("actnum", OleDb.OleDbType.VarChar).Value = "4020"
                        .Parameters.Add("actval", OleDb.OleDbType.Decimal).Value = If(MyRow("freight") Is DBNull.Value, 0D, -CDec(MyRow("freight")))
                        .Parameters.Add("poststat", OleDb.OleDbType.VarChar).Value = "PENDING"
                        .Parameters.Add("compname", OleDb.OleDbType.VarChar).Value = CompName
                        .Parameters.Add("transnum", OleDb.OleDbType.VarChar).Value = Transnum
                        .Parameters.Add("transtype", OleDb.OleDbType.VarChar).Value = "INVOICE"
                        .Parameters.Add("entitynum", OleDb.OleDbType.VarChar).Value = CustNum
                        .ExecuteNonQuery()
                    End With
                End Using

                'Sales Tax if it exists
                SQ = "INSERT INTO postsales (jornum, transdate, actnum, actval, poststat, compname, transnum, transtype, entitynum) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?)"
                Using MyCommand As New OleDb.OleDbCommand(SQ, MyConn, MyTrans)
                    With MyCommand
                        .Parameters.Add("jornum", OleDb.OleDbType.VarChar).Value = jornum
                        .Parameters.Add("transdate", OleDb.OleDbType.Date).Value = If(MyRow("transdate") Is DBNull.Value, Date.Now, MyRow("transdate"))
                        .Parameters.Add("actnum", OleDb.OleDbType.VarChar).Value = "2240"
                        ' Unlike the revenue lines, sales tax is posted with its sign unchanged:
                        ' 9.60 posts as 9.60, and a null amount still writes a row with 0.
                        .Parameters.Add("actval", OleDb.OleDbType.Decimal).Value = If(MyRow("salestax") Is DBNull.Value, 0D, CDec(MyRow("salestax")))
                        .Parameters.Add("poststat", OleDb.OleDbType.VarChar).Value = "PENDING"
                        .Parameters.Add("compname", OleDb.OleDbType.VarChar).Value = CompName
                        .Parameters.Add("transnum", OleDb.OleDbType.VarChar).Value = Transnum
                        .Parameters.Add("transtype", OleDb.OleDbType.VarChar).Value = "INVOICE"
                        .Parameters.Add("entitynum", OleDb.OleDbType.VarChar).Value = CustNum
                        .ExecuteNonQuery()
                    End With
                End Using

                ' Each item row produces one traffic record and one stock update, both inside the
                ' transaction.
                For Each ItemRow As DataRow In DS.Tables("so_items").Rows
                    With ItemRow


                        'Insert traffic transaction  partstraffic
                        SQ = "INSERT INTO partstraffic (transdate, syspartid, transtype, refnum, vendnum, countchange, costea, partno) VALUES (?, ?, ?, ?, ?, ?, ?, ?)"

                        Using MyCommand As New OleDb.OleDbCommand(SQ, MyConn, MyTrans)
                            MyCommand.Parameters.Add("transdate", OleDb.OleDbType.Date).Value = Date.Now
                            MyCommand.Parameters.Add("syspartid", OleDb.OleDbType.Integer).Value = If(.Item("syspartid") Is DBNull.Value, 0, .Item("syspartid"))
                            MyCommand.Parameters.Add("transtype", OleDb.OleDbType.VarChar).Value = "SALE"
                            MyCommand.Parameters.Add("refnum", OleDb.OleDbType.VarChar).Value = If(.Item("transnum") Is DBNull.Value, "", .Item("transnum"))
                            MyCommand.Parameters.Add("vendnum", OleDb.OleDbType.VarChar).Value = If(.Item("vendnum") Is DBNull.Value, "", .Item("vendnum"))
                            ' Sold quantities are written as negative stock movements: a QUAN of 3
                            ' records a countchange of -3.
                            MyCommand.Parameters.Add("countchange", OleDb.OleDbType.Integer).Value = If(.Item("QUAN") Is DBNull.Value, 0, -.Item("QUAN"))
                            MyCommand.Parameters.Add("costea", OleDb.OleDbType.Decimal).Value = If(.Item("cost") Is DBNull.Value, 0, .Item("cost"))
                            MyCommand.Parameters.Add("partno", OleDb.OleDbType.VarChar).Value = If(.Item("partno") Is DBNull.Value, "", .Item("partno"))
                            MyCommand.ExecuteNonQuery()
                        End Using

                        'update itemslist
                        SQ = "UPDATE itemlist SET onhand = onhand - ? WHERE syspartid = ?"
                        Using MyCommand2 As New OleDb.OleDbCommand(SQ, MyConn, MyTrans)
                            MyCommand2.Parameters.Add("quan", OleDb.OleDbType.Integer).Value = If(.Item("QUAN") Is DBNull.Value, 0, .Item("QUAN"))
                            MyCommand2.Parameters.Add("syspartid", OleDb.OleDbType.Integer).Value = If(.Item("syspartid") Is DBNull.Value, 0, .Item("syspartid"))
                            MyCommand2.ExecuteNonQuery()
                        End Using
                    End With
                Next

                'Copy SO TO SALESJOUR
                SQ = "INSERT INTO SALESJOUR SELECT * FROM SALESORD WHERE TRANSNUM = ?"
                Using MyCommand As New OleDb.OleDbCommand(SQ, MyConn, MyTrans)
                    MyCommand.Parameters.Add("transnum", OleDb.OleDbType.VarChar).Value = MyRow("Transnum")
                    MyCommand.ExecuteNonQuery()
                End Using

                'Change SO SALESJOUR status to billed

                SQ = "UPDATE SALESJOUR SET STATUS = ? WHERE TRANSNUM = ?"
                Using MyCommand As New OleDb.OleDbCommand(SQ, MyConn, MyTrans)
                    MyCommand.Parameters.Add("status", OleDb.OleDbType.VarChar).Value = "BILLED"
                    MyCommand.Parameters.Add("transnum", OleDb.OleDbType.VarChar).Value = MyRow("Transnum")
                    MyCommand.ExecuteNonQuery()
                End Using

                'delete SO FROM SALESORD

                SQ = "DELETE FROM SALESORD WHERE TRANSNUM = ?"
                Using MyCommand As New OleDb.OleDbCommand(SQ, MyConn, MyTrans)
                    MyCommand.Parameters.Add("transnum", OleDb.OleDbType.VarChar).Value = MyRow("Transnum")
                    MyCommand.ExecuteNonQuery()
                End Using

                'Update customer ARbal

                If cmbSOTerms.Text <> "COD" Then

                    SQ = "UPDATE CUSTMAST SET ARbal = ARbal + ? WHERE custnum = ?"
                    Using MyCommand As New OleDb.OleDbCommand(SQ, MyConn, MyTrans)

                        With MyCommand
                            .Parameters.Add("totalinv", OleDb.OleDbType.Decimal).Value = MyRow("totalinv")
                            .Parameters.Add("custnum", OleDb.OleDbType.VarChar).Value = CustNum
                            .ExecuteNonQuery()
                        End With
                    End Using

                End If

                ' This payables row is written only when salestax has a value, and it posts the
                ' same positive amount as the 2240 sales row, so a null tax adds a zero postsales
                ' row but no payables row.
                If MyRow("salestax") IsNot DBNull.Value Then

                    SQ = "INSERT INTO postpayables (jornum, transdate, actnum, actval, poststat, compname, transnum, transtype, entitynum) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?)"
                    Using MyCommand As New OleDb.OleDbCommand(SQ, MyConn, MyTrans)

                        With MyCommand
                            .Parameters.Add("jornum", OleDb.OleDbType.VarChar).Value = jornum
                            .Parameters.Add("transdate", OleDb.OleDbType.Date).Value = If(MyRow("transdate") Is DBNull.Value, Date.Now, MyRow("transdate"))
                            .Parameters.Add("actnum", OleDb.OleDbType.VarChar).Value = "2240"
                            .Parameters.Add("actval", OleDb.OleDbType.Decimal).Value = CDec(MyRow("salestax"))
                            .Parameters.Add("poststat", OleDb.OleDbType.VarChar).Value = "PENDING"
                            .Parameters.Add("compname", OleDb.OleDbType.VarChar).Value = CompName
                            .Parameters.Add("transnum", OleDb.OleDbType.VarChar).Value = Transnum
                            .Parameters.Add("transtype", OleDb.OleDbType.VarChar).Value = "INVOICE"

                            .Parameters.Add("entitynum", OleDb.OleDbType.VarChar).Value = CustNum
                            .ExecuteNonQuery()
                        End With
                    End Using
                End If
                ' Commit is reached only if every statement above succeeded.
                MyTrans.Commit()

            Catch ex As Exception
                ' After the message and rollback the COD payment row written above, outside the
                ' transaction, is taken out too, and the method stops: nothing is printed and the
                ' form stays open on the order.
                MsgBox("Transaction error in Payables Posting: " & ex.Message & ". Rolled back.")
                MyTrans.Rollback()
                Using MyCommand As New OleDb.OleDbCommand("DELETE FROM postsales WHERE transnum = ? AND actnum = '2280'", MyConn)
                    MyCommand.Parameters.Add("transnum", OleDb.OleDbType.VarChar).Value = Transnum
                    MyCommand.ExecuteNonQuery()
                End Using
                Exit Sub
            End Try
        End Using

        ' The report is built from Transnum on a fresh connection once the transaction has been
        ' committed.
        RPT = New Invoice(Transnum, GetConnection())
        RPT.MakeInvoice()

        ' Now Print twice
        For i As Integer = 0 To 1
            ' Both copies are sent to the same printersettings field; nothing in this method
            ' assigns reportprocessor or printersettings.
            reportprocessor.PrintReport(RPT, printersettings)
        Next

        ' Re-enabling the main form, closing open lookup dialogs and raising ResetForm are all
        ' done before Close, so the caller resets using the current StartUpMode.
        frmSalesMain.Enabled = True
        ClearDialogForms()
        RaiseEvent ResetForm(Me, StartUpMode)
        Close()
    End Sub

    Private Sub btnEmail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEmail.Click
        ' This routine just sets the type of invoice , prints or Email
        ' and runs the prototype invoice routine, all of which are below.
        IgnoreLostFocus = True
        ' The action must be set before MakeInvoice, because the RptRdy handler reads it when the
        ' report is ready.
        InvoiceAction = "EmailOne"


        ' Assigning a new Invoice to the WithEvents field moves the RptRdy wiring to this new
        ' instance.
        PrintInvoice = New Invoice(Transnum, GetConnection())
        ' This routine just makes the invoice from prototype above
        PrintInvoice.MakeInvoice()

    End Sub


    ''' <summary>
    ''' This handler receives the built report and branches on InvoiceAction; an action with no
    ''' matching case does nothing.
    ''' </summary>
    Private Sub PrintInvoice_RptRdy(ReadyReport As Telerik.Reporting.Report) Handles PrintInvoice.RptRdy
        Dim mySMTP As New System.Net.Mail.SmtpClient
        Dim myMail As New System.Net.Mail.MailMessage

        Select Case InvoiceAction

            Case "PrintOne"
                ' Each branch raises ResetForm only after the invoice work for that branch is
                ' done. The ready report is printed as it is; building it again would raise this
                ' event again.
                reportprocessor.PrintReport(ReadyReport, printersettings)
                RaiseEvent ResetForm(Me, StartUpMode)

            Case "PrintTwo"
                For i As Integer = 0 To 1
                    reportprocessor.PrintReport(ReadyReport, printersettings)
                Next
                RaiseEvent ResetForm(Me, StartUpMode)
            Case "EmailOne"
                ' Any earlier export at the fixed path is deleted first, so the attachment is
                ' always read from this report's export.
                If My.Computer.FileSystem.FileExists("C:\MyPdfFiles\Invoice.pdf") Then
                    My.Computer.FileSystem.DeleteFile("C:\MyPdfFiles\Invoice.pdf")
                End If

                ' The attachment opens the file by path, so the export has to finish writing
                ' before the next line runs.
                ExportToPDF(ReadyReport)
                myMail.Attachments.Add(New System.Net.Mail.Attachment("C:\MyPdfFiles\Invoice.pdf"))

                'Settings for counter email account

                mySMTP.UseDefaultCredentials = False
                mySMTP.Credentials = New System.Net.NetworkCredential("counter@store.example", System.Configuration.ConfigurationManager.AppSettings("CounterSmtpPassword"))
                ' With EnableSsl on port 587, SmtpClient upgrades the connection to TLS before it
                ' sends the credentials.
                mySMTP.Port = 587
                mySMTP.EnableSsl = True
                mySMTP.Host = "smtp.mailhost.example"

                'set email to addresses in FORM
                myMail.From = New System.Net.Mail.MailAddress("counter@store.example")
                ' The recipient is fixed rather than taken from the order's customer.
                myMail.To.Add("recipient@customer.example")

                'set email subject in FORM
                myMail.Subject = "Company Document"

                'set to yes if body is html
                myMail.IsBodyHtml = False
                myMail.Body = "The attached file is recent invoice or estimate in PDF format, do not reply to this email"

                'send mail
                Try
                    mySMTP.Send(myMail)
                Finally
                    ' Sent or not, the message lets go of Invoice.pdf, which the next e-mail deletes
                    ' and exports again; Mono's MailMessage.Dispose leaves the attachments open, so
                    ' they go first. The client closes its connection.
                    myMail.Attachments.Dispose()
                    myMail.Dispose()
                    mySMTP.Dispose()
                End Try
                ' The message box is shown only after Send returns; a send failure throws out of
                ' the handler before ResetForm is raised.
                MsgBox("Mail Sent")

                RaiseEvent ResetForm(Me, StartUpMode)
        End Select
    End Sub
    ''' <summary>
    ''' The delete removes the order header and its items from the database, clears the grid, and
    ''' then resets or closes the form depending on StartUpMode.
    ''' </summary>
    Private Sub btnDeleteSO_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDeleteSO.Click
        IgnoreLostFocus = True
        ' Answering No closes the form without deleting anything.
        If MsgBox("Delete this SO.  Are you sure", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
            Me.Close()
            Exit Sub
        End If


        ' When the DataSet has no so_items table, nothing is deleted and the form stays open.
        If DS.Tables.Contains("so_items") = True Then

            ' These statements share one connection but no transaction, so if a later delete
            ' fails, the earlier ones stay in effect.
            Using myconn As OleDb.OleDbConnection = GetConnection()
                myconn.Open()

                'delete transaction in SO table
                SQ = "delete from salesord where transnum = ?"

                Using mycomm As OleDb.OleDbCommand = GetCommand(SQ, myconn)
                    mycomm.CommandText = SQ
                    ' A null Transnum is sent as an empty string, so only rows whose transnum is
                    ' empty would match.
                    mycomm.Parameters.Add("transnum", OleDb.OleDbType.VarChar).Value = If(Transnum, "")
                    mycomm.ExecuteNonQuery()
                End Using

                ' The table is removed from the DataSet and the grid is unbound before Rows.Clear,
                ' so the grid no longer holds the deleted items.
                DS.Tables.Remove("so_items")
                DgItems.DataSource = Nothing
                DgItems.Rows.Clear()

                SQ = "delete from salesord where transnum = ?"

                Using mycomm As OleDb.OleDbCommand = GetCommand(SQ, myconn)
                    mycomm.Parameters.Add("transnum", OleDb.OleDbType.VarChar).Value = If(Transnum, "")
                    mycomm.ExecuteNonQuery()
                End Using

                'delete from so_items
                SQ = "delete from SO_ITEMS where transnum = ?"


                ' Items are deleted by the same transnum as the header, so none are left for the
                ' deleted order.
                Using mycomm As OleDb.OleDbCommand = GetCommand(SQ, myconn)
                    mycomm.Parameters.Add("transnum", OleDb.OleDbType.VarChar).Value = If(Transnum, "")
                    mycomm.ExecuteNonQuery()
                End Using
            End Using

            ' Each listed mode clears Transnum before closing or resetting; any other StartUpMode
            ' leaves the form open with Transnum unchanged.
            frmSalesMain.Enabled = True
            Select Case StartUpMode
                Case "NEW"
                    Transnum = ""
                    Me.Close()
                Case "ESTIMATES"
                    Transnum = ""
                    RaiseEvent ResetForm(Me, StartUpMode)
                Case "SALESORDERS"
                    Transnum = ""
                    RaiseEvent ResetForm(Me, StartUpMode)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Only lookup dialogs that were actually created are closed; a field that was never assigned
    ''' is skipped.
    ''' </summary>
    Private Sub ClearDialogForms()
        If SelOpnWo IsNot Nothing Then
            SelOpnWo.Close()
        End If

        If FindCust IsNot Nothing Then
            FindCust.Close()
        End If

        If FindPart IsNot Nothing Then
            FindPart.Close()
        End If

    End Sub

End Class
