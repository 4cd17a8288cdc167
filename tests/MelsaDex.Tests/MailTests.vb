
''' <summary>
''' E-mail, the UTPM print manager and the WSUTPM config, through the program's own handlers. The
''' sending tests need the SMTP stand-in on 127.0.0.1:587 (started here through stubs/smtp/setup.sh
''' only when nothing listens there) and read the messages from its folder: MELSADEX_MAIL_DIR, else
''' run/mail of the checkout. The attachment paths need MONO_IOMAP=all, as under the start command.
''' </summary>
Public Class MailTests
    Private Shared ReadOnly Root As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "../../../../.."))
    Private Shared ReadOnly MailDir As String = If(Environment.GetEnvironmentVariable("MELSADEX_MAIL_DIR"), IO.Path.Combine(Root, "run/mail"))

    Public Sub New()
        NewRunFolder()
        AnswerBoxes(DialogResult.OK)
        ' Invoice 1042 as "Bill Out SO" leaves it: its header moved to SALESJOUR, its lines in SO_ITEMS.
        Exec("INSERT INTO CUSTMAST (CustNum, BillName, PaymentTerms, taxcode, ArBal) VALUES (?, ?, ?, ?, ?)", "FLT001", "Fleet Account", "NET30", "CA", 0)
        Exec("INSERT INTO SALESJOUR (TransNum, TransType, CustNum, Parts, SalesTax, TotalInv) VALUES (?, ?, ?, ?, ?, ?)", "1042", "INVOICE", "FLT001", 25, 1.81, 26.81)
        Exec("INSERT INTO SO_ITEMS (TransNum, TaskNum, Quan, PartNo, PartName, Price, ExtPrice, UnitMeas) VALUES (?, ?, ?, ?, ?, ?, ?, ?)", "1042", 1, 2, "P100", "WIPER BLADE", 12.5, 25, "EA")
    End Sub

    Private Shared Function Listening() As Boolean
        Try
            Using c As New Net.Sockets.TcpClient("127.0.0.1", 587)
                Return True
            End Using
        Catch ex As Net.Sockets.SocketException
            Return False
        End Try
    End Function

    ''' <summary>Runs send (a button press) and returns the one message the stand-in saved meanwhile.</summary>
    Private Shared Function SentMail(send As Action) As String
        If Not Listening() Then
            Process.Start(New ProcessStartInfo("bash", String.Format("""{0}/stubs/smtp/setup.sh"" ""{0}/run/smtp-cert"" ""{1}""", Root, MailDir)) With {.UseShellExecute = False}).WaitForExit()
        End If
        Dim before = IO.Directory.GetFiles(MailDir, "*.eml")
        send()
        Return IO.File.ReadAllText(Assert.Single(IO.Directory.GetFiles(MailDir, "*.eml").Except(before)), Text.Encoding.GetEncoding(28591))
    End Function

    ''' <summary>The text pdftotext reads from the message's Invoice.pdf attachment.</summary>
    Private Shared Function InvoiceText(eml As String) As String
        Dim part = eml.Substring(eml.IndexOf("filename=Invoice.pdf"))
        part = part.Substring(part.IndexOf(vbCrLf & vbCrLf) + 4)
        Dim pdf = IO.Path.GetFullPath("mailed.pdf")
        IO.File.WriteAllBytes(pdf, Convert.FromBase64String(part.Substring(0, part.IndexOf("--"))))
        Dim p = Process.Start(New ProcessStartInfo("pdftotext", """" & pdf & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim text = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return text
    End Function

    Private Shared Function Header(eml As String, name As String) As String
        Return eml.Split({vbCrLf}, StringSplitOptions.None).First(Function(l) l.StartsWith(name & ": "))
    End Function

    ''' <summary>Email pressed twice on the same screen: the first message lets go of Invoice.pdf, and the second arrives too.</summary>
    <Fact>
    Public Sub SalesOrderEmailSendsTheInvoicePdfToTheFixedRecipient()
        Dim f As New frmSalesOrder With {.StartUpMode = "BILLED"}
        f.Show() : Pump()
        f.txtBillNo.Text = "1042"
        CallPrivate(f, "txtBillNo_KeyUp", f.txtBillNo, New KeyEventArgs(Keys.Enter))
        SentMail(Sub() CallPrivate(f, "btnEmail_Click", f, EventArgs.Empty))
        Dim eml = SentMail(Sub() CallPrivate(f, "btnEmail_Click", f, EventArgs.Empty))
        f.Close()
        Assert.Equal("To: recipient@customer.example", Header(eml, "To"))
        Dim text = InvoiceText(eml)
        Assert.Contains("1042", text)
        Assert.Contains("WIPER BLADE", text)
        Assert.Contains("Fleet Account", text)
    End Sub

    ''' <summary>An e-mail that fails to send (the server's certificate refused) lets go of Invoice.pdf too, so the next one is sent.</summary>
    <Fact>
    Public Sub SalesOrderEmailAfterAFailedSendIsSent()
        Dim f As New frmSalesOrder With {.StartUpMode = "BILLED"}
        f.Show() : Pump()
        f.txtBillNo.Text = "1042"
        CallPrivate(f, "txtBillNo_KeyUp", f.txtBillNo, New KeyEventArgs(Keys.Enter))
        Net.ServicePointManager.ServerCertificateValidationCallback = Function(s, c, ch, e) False
        Try
            Assert.ThrowsAny(Of Exception)(Sub() CallPrivate(f, "btnEmail_Click", f, EventArgs.Empty))
        Finally
            Net.ServicePointManager.ServerCertificateValidationCallback = Nothing
        End Try
        Dim eml = SentMail(Sub() CallPrivate(f, "btnEmail_Click", f, EventArgs.Empty))
        f.Close()
        Assert.Contains("1042", InvoiceText(eml))
    End Sub

    <Fact>
    Public Sub MultiMailKeepsTheAddressListAndSendsToTheHighlightedAddresses()
        Dim f As New MultiMail
        f.Show() : Pump()
        f.txtTransnum.Text = "1042"
        CallPrivate(f, "txtTransnum_UsrEntry", f.txtTransnum, "1042")
        For Each adr In {"buyer@fleet.example", "office@fleet.example", "old@fleet.example"}
            f.txtNewAddress.Text = adr
            CallPrivate(f, "btnAdd_Click", f, EventArgs.Empty)
        Next
        Exec("INSERT INTO MULTIMAIL (CustNum, EmailAdr) VALUES (?, ?)", "OTH001", "old@fleet.example")
        f.ListBox1.SetSelected(2, True)
        CallPrivate(f, "btnDelete_Click", f, EventArgs.Empty)
        Dim kept As New DataTable
        ' Read through the program's own connection: the lookup's reader leaves its SQLite file
        ' open until collected, and TestDb.Rows (which switches the journal mode) waits on it.
        Using cn = Module1.GetConnection()
            cn.Open()
            Module1.GetDataAdapter("select emailadr from multimail where custnum = 'FLT001'", cn).Fill(kept)
        End Using
        Assert.Equal({"buyer@fleet.example", "office@fleet.example"}, kept.Rows.Cast(Of DataRow).Select(Function(r) r(0)))
        Assert.Equal("OTH001", Assert.Single(Rows("select custnum from multimail where emailadr = 'old@fleet.example'"))(0))
        f.ListBox1.SetSelected(0, True)
        f.ListBox1.SetSelected(1, True)
        Dim eml = SentMail(Sub() CallPrivate(f, "btnSendMail_Click", f, EventArgs.Empty))
        f.Close()
        Assert.Equal("To: buyer@fleet.example, office@fleet.example", Header(eml, "To"))
        Assert.Contains("WIPER BLADE", InvoiceText(eml))
    End Sub

    ''' <summary>An address added before any lookup is stored, under an empty customer number.</summary>
    <Fact>
    Public Sub MultiMailAddsAnAddressBeforeAnyLookup()
        Dim f As New MultiMail
        f.Show() : Pump()
        f.txtNewAddress.Text = "buyer@fleet.example"
        CallPrivate(f, "btnAdd_Click", f, EventArgs.Empty)
        f.Close()
        Assert.Equal("", Assert.Single(Rows("select custnum from multimail"))(0))
    End Sub

    <Fact>
    Public Sub RunUtpmPressedTwiceLeavesOneUtpmRunning()
        Dim menu As New frmSalesMain
        menu.Show() : Pump()
        Dim before = Process.GetProcessesByName("UTPM").Select(Function(p) p.Id).ToList()
        CallPrivate(menu, "Button5_Click", menu, EventArgs.Empty)
        Threading.Thread.Sleep(1500)
        CallPrivate(menu, "Button5_Click", menu, EventArgs.Empty)
        Threading.Thread.Sleep(1500)
        Dim running = Process.GetProcessesByName("UTPM")
        Dim started = running.Where(Function(p) Not before.Contains(p.Id)).ToList()
        started.ForEach(Sub(p) p.Kill())
        menu.Close()
        Assert.Single(running)
    End Sub

    <Fact>
    Public Sub MakeConfigWritesTheEmailSettingsIntoTheWsutpmConfig()
        Exec("UPDATE SETUPTBL SET TXTSTR2 = ? WHERE GroupName = 'EMAIL' AND TXTSTR = 'SmtpPort'", "2525")
        Dim f As New frmMakeConfig
        f.Show() : Pump()
        CallPrivate(f, "Button1_Click", f, EventArgs.Empty)
        f.Close()
        Dim doc = XDocument.Load("C:/WSUTPM/WSUTPM/WSUTPM.exe.config")
        Dim values = doc.Descendants("add").ToDictionary(Function(a) a.@key, Function(a) a.@value)
        Assert.Equal("smtp.mailhost.example", values("SmtpServer"))
        Assert.Equal("2525", values("SmtpPort"))
        Assert.Equal("counter@store.example", values("SmtpUser"))
        Assert.Equal("YOUR_SMTP_PASSWORD", values("SmtpPassword"))
        Assert.Equal("counter@store.example", values("FromEmail"))
        Assert.Equal("counter@store.example", values("ToEmail"))
    End Sub
End Class
