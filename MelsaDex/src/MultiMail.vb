Imports System
Imports System.IO
Imports System.Data
Imports System.Data.OleDb
Imports System.Net
Imports System.Net.Mail
Imports System.Windows.Forms
''' <summary>
''' Finds a sales document's customer, lets the user choose, add or delete that customer's stored
''' email addresses and pick extra files, then mails everything with the invoice as a PDF. Entering
''' a transaction number calls txtTransnum_UsrEntry, which reads the customer number from salesjour
''' or salesord and fills ListBox1 from multimail. btnAdd_Click and btnDelete_Click change multimail
''' through the shared CMD and CONN, and btnAdd_Click files each new address under the custnum from
''' the last lookup. Sending happens in two steps: btnSendMail_Click starts the invoice build, and
''' PrintInvoice_RptRdy exports the report, adds attachments and recipients, and sends.
''' </summary>
Public Class MultiMail
    Dim SQ As String
    Dim CMD As New OleDbCommand
    Private WithEvents DA As New OleDbDataAdapter
    ''' <summary>
    ''' Holds the "salesjour" and "emailaddr" tables filled by the lookup.
    ''' </summary>
    Dim DS As New DataSet
    Dim Smtp_Server As New SmtpClient
    ''' <summary>
    ''' Replaced with a new message on every send.
    ''' </summary>
    Dim e_mail As New MailMessage
    ''' <summary>
    ''' Declared WithEvents so its RptRdy event reaches PrintInvoice_RptRdy.
    ''' </summary>
    Private WithEvents PrintInvoice As clsAllReports.Invoice
    Dim custnum As String

    Private Sub MultiMail_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        pnlPleaseWait.Visible = False
        txtTransnum.Focus()
    End Sub

    Private Sub txtTransnum_UsrEntry(Ctrl As Object, er As String) Handles txtTransnum.UsrEntry
        ' Clearing the rows first keeps a previous lookup's customer or addresses from piling up
        ' in the tables.
        DS.Clear()
        ListBox1.Items.Clear()
        SQ = "select custnum from salesjour where transnum = ?"
        CMD.Connection = CONN
        CMD.CommandText = SQ
        CMD.Parameters.Clear()
        CMD.Parameters.AddWithValue("@transnum", txtTransnum.Text)
        DA.SelectCommand = CMD
        custnum = Nothing
        CONN.Open()
        Try
            DA.Fill(DS, "salesjour")
            ' The salesord query reuses the transnum parameter added above and fills the same
            ' "salesjour" table, so the later code reads both sources the same way.
            If DS.Tables("salesjour").Rows.Count = 0 Then
                SQ = "select custnum from salesord where transnum = ?"
                CMD.CommandText = SQ
                DA.SelectCommand = CMD
                DA.Fill(DS, "salesjour")
            End If
            If DS.Tables("salesjour").Rows.Count = 0 Then
                ' The connection is closed before the message because the method exits here, and
                ' custnum stays cleared.
                CONN.Close()
                MsgBox("Invalid Transnum")
                Exit Sub
            End If
            ' If several rows match, the first row's customer is used.
            custnum = DS.Tables("salesjour").Rows(0).Item("custnum")
            SQ = "select * from multimail where custnum = ?"
            CMD.CommandText = SQ
            CMD.Parameters.Clear()
            CMD.Parameters.AddWithValue("@custnum", custnum)
            DA.SelectCommand = CMD
            DA.Fill(DS, "emailaddr")
        Finally
            CONN.Close()
        End Try
        For Each row As DataRow In DS.Tables("emailaddr").Rows
            ListBox1.Items.Add(row("emailadr"))
        Next
    End Sub

    Private Sub btnDisplayDialog_Click(sender As Object, e As System.EventArgs) Handles btnDisplayDialog.Click
        Dim openFile As New OpenFileDialog()
        openFile.InitialDirectory = "C:/"
        openFile.Filter = "All files|*.*|Text files|*.txt"
        openFile.Title = "Select file"
        ' Any result other than Cancel adds the chosen path, and the same file can be listed
        ' twice.
        If openFile.ShowDialog() <> DialogResult.Cancel Then
            ListBox2.Items.Add(openFile.FileName)
        End If
    End Sub


    Private Sub btnSendMail_Click(sender As System.Object, e As System.EventArgs) Handles btnSendMail.Click
        pnlPleaseWait.Visible = True
        lblPleaseWsit.BringToFront()
        lblPleaseWsit.Refresh()
        ' Nothing is mailed here, because MakeInvoice raises RptRdy and the send happens in that
        ' handler.
        PrintInvoice = New clsAllReports.Invoice(txtTransnum.Text, GetConnection())
        PrintInvoice.MakeInvoice()
    End Sub

    Private Sub PrintInvoice_RptRdy(Rpt As Telerik.Reporting.Report) Handles PrintInvoice.RptRdy
        ' Disposing the last message releases its attachments, including Invoice.pdf, before the
        ' file is deleted and rewritten.
        e_mail.Dispose()
        e_mail = New MailMessage
        If File.Exists("C:\MyPdfFiles\Invoice.pdf") Then
            My.Computer.FileSystem.DeleteFile("C:\MyPdfFiles\Invoice.pdf")
        End If
        ExportToPDF(Rpt)
        Try
            e_mail.Attachments.Add(New Attachment("C:\MyPdfFiles\Invoice.pdf"))
            For Each o As Object In ListBox2.Items
                e_mail.Attachments.Add(New Attachment(o.ToString))
            Next
            ' Only the highlighted addresses become recipients, and any error from Send is shown in a
            ' message box.
            For Each itm As Object In ListBox1.SelectedItems
                e_mail.To.Add(itm.ToString)
            Next
            Smtp_Server.UseDefaultCredentials = False
            Smtp_Server.Credentials = New System.Net.NetworkCredential("sender@mail.example", System.Configuration.ConfigurationManager.AppSettings("SmtpPassword"))
            Smtp_Server.Port = 587
            Smtp_Server.EnableSsl = True
            Smtp_Server.Host = "smtp.gmail.com"
            e_mail.From = New MailAddress("sender@mail.example")
            e_mail.Subject = "Documents From Ridgeline Parts"
            e_mail.IsBodyHtml = False
            e_mail.Body = txtMessage.Text
            Smtp_Server.Send(e_mail)
            pnlPleaseWait.Visible = False
            MsgBox("Mail Sent", MsgBoxStyle.OkOnly)
        Catch ex As Exception
            pnlPleaseWait.Visible = False
            MsgBox(ex.ToString)
        End Try


    End Sub

    Private Sub btnAdd_Click(sender As System.Object, e As System.EventArgs) Handles btnAdd.Click
        ' The only check is for an "@" character.
        If InStr(txtNewAddress.Text, "@") = 0 Then
            MsgBox("Invalid new address")
            txtNewAddress.Focus()
            Exit Sub
        End If
        SQ = "insert into multimail (custnum,emailadr) values (?,?)"
        CMD.Connection = CONN
        CONN.Open()
        CMD.CommandText = SQ
        CMD.Parameters.Clear()
        ' If no lookup has run yet, custnum is Nothing and is stored as an empty string.
        CMD.Parameters.AddWithValue("@custnum", If(custnum, ""))
        CMD.Parameters.AddWithValue("@emailadr", txtNewAddress.Text)
        CMD.ExecuteNonQuery()
        CONN.Close()
        ListBox1.Items.Add(txtNewAddress.Text)
        txtNewAddress.Text = ""
    End Sub

    Private Sub btnDelete_Click(sender As System.Object, e As System.EventArgs) Handles btnDelete.Click
        ' Exactly one selection is required because the removal below uses SelectedIndex, which
        ' points to a single item.
        If ListBox1.SelectedItems.Count <> 1 Then
            MsgBox("Invalid number of selections")
            Exit Sub
        End If
        SQ = "delete from multimail where custnum = ? and emailadr = ?"
        CMD.Connection = CONN
        CONN.Open()
        CMD.CommandText = SQ
        CMD.Parameters.Clear()
        CMD.Parameters.AddWithValue("@custnum", If(custnum, ""))
        CMD.Parameters.AddWithValue("@emailadr", ListBox1.SelectedItems(0).ToString)
        CMD.ExecuteNonQuery()
        CONN.Close()
        ListBox1.Items.RemoveAt(ListBox1.SelectedIndex)
    End Sub

    Private Sub lblMyExit_Click(sender As Object, e As System.EventArgs) Handles lblMyExit.Click
        Me.Close()
    End Sub
End Class
