Imports System.Data.OleDb
Imports System.Data.SqlClient


''' <summary>
''' Prints one check for each voucher in the caller's vchrmast table whose status is PAYNOW, then
''' marks those vouchers PAID. The caller builds the dialog with the DataSet, the check date and an
''' OleDb connection, then calls LoadIt to list printers and bind the voucher table. The Continue
''' click runs everything: it filters the bound vouchers, calls PrintIt for each one, then calls
''' MarkPaid. PrintIt reads the vendor's remit-to data and the voucher's detail lines through the
''' shared connection, fills the report and both stub subreports, and prints to the printer held in
''' PS. ConvToString supplies the amount in words from the table that FillArray builds, and state
''' such as the binding position, the reused report object and the connection lives in fields shared
''' by these calls.
''' </summary>
Public Class dlgWriteChecks

    ''' <summary>
    ''' The command and adapter load the current voucher's detail lines into the DataSet's
    ''' vchrdetail table in PrintIt.
    ''' </summary>
    Private CMD As New OleDb.OleDbCommand
    Private WithEvents DA As New OleDbDataAdapter
    Private DS As New DataSet
    Private SQ As String
    Private WithEvents CmdBldr As New OleDbCommandBuilder
    Private CONN As OleDbConnection
    Private WithEvents UnivCmd As New OleDbCommand

    ''' <summary>
    ''' Net check amount of the voucher being printed, read from netchk; it is used for the figure,
    ''' the words and both stubs.
    ''' </summary>
    Private ChkAmount As Decimal

    Private sv As String


    Dim EntityNum As String
    Private WithEvents SmartDate As MyCtrlLibrary.SmartDate

    Private EntityName As String
    Private StartCheck As String
    ''' <summary>
    ''' The constructor sets this, but PrintIt replaces it with a fresh number for each check before
    ''' anything is printed.
    ''' </summary>
    Private CheckNum As String
    Private LastCheckNum As String
    Private BnkGlNum As String
    Private BankName As String
    Private WorkTable As DataTable
    Private PrevCheckNum As String
    Public Event CheckWriteAbort() 'Is raised when user wants to view another check from this report
    Private SavedLblInstruct As String = "Load checks to printer, face up with smallest number on top. Press Enter to continue with check printing.  Alternately, change check number or check date."
    Private StubTbl As DataTable
    Private WithEvents CtrlBinding As New System.Windows.Forms.BindingSource
    Private VchrCmd As New SqlClient.SqlCommand
    Private StubCmd As New SqlClient.SqlCommand
    Public DrivingForm As Form
    Public Event CheckWriteDone(ByVal _BnkGlNum As String, ByVal _CheckNum As String)
    Public ExpTblPostingYear As String

    ''' <summary>
    ''' View over the caller's vchrmast table, bound in LoadIt; the Continue click filters it to
    ''' PAYNOW rows, and PrintIt writes the check number, journal and GL account into its Current
    ''' row.
    ''' </summary>
    Private WithEvents BSvchr As New BindingSource
    Private WithEvents StubBinding As New System.Windows.Forms.BindingSource
    Private CheckCounter As Integer
    Private CheckCount As Integer
    Private QuickRead As OleDbDataReader

    ''' <summary>
    ''' PrintIt's parameter of the same name shadows this field, so PrintIt neither reads nor sets
    ''' it.
    ''' </summary>
    Private VchrRow As DataRow    'Had to move p from PrintIt to here
    Private ExpTbl As DataTable
    Private CheckDate As DateTime
    Private VchrNum As String
    Private Reader As OleDbDataReader
    ''' <summary>
    ''' Settings passed to every print job; the printer changes only when the drop-down closes,
    ''' otherwise these keep the default printer, which LoadIt also preselects in the list.
    ''' </summary>
    Dim PS As New Printing.PrinterSettings
    Private ReadCmd As New OleDbCommand
    Private MaxCount As Integer
    ''' <summary>
    ''' One report object is reused for every check; PrintIt overwrites its values before each
    ''' print.
    ''' </summary>
    Private WithEvents PrintCheckRpt As New clsAllReports.CheckRpt
    ''' <summary>
    ''' These lookups run when the form is built, so the report must contain items named SubReport1
    ''' and SubReport2, or indexing the empty Find result throws and the form cannot be created.
    ''' </summary>
    Private Stub1 As Telerik.Reporting.SubReport = TryCast(PrintCheckRpt.Items.Find("SubReport1", True)(0), Telerik.Reporting.SubReport)
    Private Stub2 As Telerik.Reporting.SubReport = TryCast(PrintCheckRpt.Items.Find("SubReport2", True)(0), Telerik.Reporting.SubReport)

    ''' <summary>
    ''' FillArray fills this word table so that index n holds the English words for n, from 1 to 99;
    ''' index 0 stays empty, and ConvToString skips zero groups instead of reading it.
    ''' </summary>
    Private Aray(100) As String

    Private ctrl As Control
    Private strPrinter As String
    Private prtdoc As New Printing.PrintDocument

    Public Delegate Sub PrintAnotherDelegateType()


    ''' <summary>
    ''' Only stores its arguments; the caller must still call LoadIt, because the voucher binding is
    ''' set up there.
    ''' </summary>
    Public Sub New(ByVal _ds As DataSet, ByVal _CheckNum As String, ByVal _ChedkDate As DateTime, ByVal CON As OleDbConnection)

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        DS = _ds
        CheckNum = _CheckNum
        CheckDate = _ChedkDate
        CONN = CON


    End Sub

    ''' <summary>
    ''' Copies the chosen printer name into PS, the settings every print job uses.
    ''' </summary>
    Private Sub cmbSelPrinter_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbSelPrinter.DropDownClosed
        cmbSelPrinter.Text = cmbSelPrinter.SelectedItem
        PS.PrinterName = cmbSelPrinter.Text
    End Sub

    Private Sub cmbSelPrinter_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles cmbSelPrinter.SelectedIndexChanged


    End Sub

    ''' <summary>
    ''' Lists every installed printer and preselects the one a new PrintDocument reports as the
    ''' default, which is also the printer PS starts with. Binding BSvchr to vchrmast here is what
    ''' gives the Continue click rows to work on.
    ''' </summary>
    Public Sub LoadIt(ByVal CallingForm As Form)

        Dim item As Object
        'Load available printers in combobox for selection
        StartCheck = "NEW"
        Dim pdocStrPrinter As String = prtdoc.PrinterSettings.PrinterName

        ' The items are printer name strings, so the comparison with the default name is a plain
        ' string match.
        For Each item In System.Drawing.Printing.PrinterSettings.InstalledPrinters()
            cmbSelPrinter.Items.Add(item)
            If item = pdocStrPrinter Then
                cmbSelPrinter.SelectedIndex = cmbSelPrinter.Items.IndexOf(item)
            End If
        Next

        BSvchr.DataSource = DS.Tables("vchrmast")

    End Sub


    ''' <summary>
    ''' Runs the whole job: one check per PAYNOW voucher in binding order, then MarkPaid, which
    ''' closes the dialog. FillArray runs first because ConvToString looks words up in Aray.
    ''' </summary>
    Private Sub cmdContnueChkPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdContnueChkPrint.Click

        Me.Cursor = Cursors.WaitCursor

        ReadCmd.Connection = CONN
        'Figure number of checks to be printed and fill array

        FillArray()

        ' PrintIt changes only checknum, pmtjor and GLACCOUNT, not status, so the filtered list
        ' and MaxCount stay the same through the loop.
        BSvchr.Filter = "status = 'PAYNOW'"

        MaxCount = BSvchr.Count

        BSvchr.Position = 0

        For i As Decimal = 0 To MaxCount - 1

            ' Setting Position on each pass makes Current the i-th filtered voucher, the same row
            ' that PrintIt receives and writes its numbers into.
            BSvchr.Position = i

            If BSvchr.Current("status") = "PAYNOW" Then
                PrintIt(CType(BSvchr.Current, DataRowView).Row)
                BSvchr.MoveNext()
            End If

        Next

        MarkPaid()


    End Sub

    Private Sub PrintIt(ByVal VchrRow As DataRow)
        Dim Expacct As String
        Dim EntityName As String
        Dim p As DataRow
        Dim PayJor As String

        ' Each call asks Module1.NextNum for a journal number and a check number and stores both
        ' on the voucher row before the check prints.
        PayJor = Module1.NextNum("JOURNAL", True)
        CheckNum = Module1.NextNum("CHECK", True)

        BSvchr.Current("checknum") = CheckNum
        BSvchr.Current("pmtjor") = PayJor

        ChkAmount = VchrRow("netchk")
        VchrNum = VchrRow("VchrNum")

        'We need to pull the record from vendmast for the entity to find liability account and name in REMITTO field
        CONN.Open()
        Try

            ' The connection must be closed when PrintIt starts, because it was opened just above
            ' without a state check. OleDb binds parameters by position, so the ? takes the first
            ' parameter and the @vendnum name is only a label.
            SQ = "select * from vendmast where vendnum = ?"

            ReadCmd.CommandText = SQ
            ReadCmd.Parameters.Clear()
            ReadCmd.Parameters.AddWithValue("@vendnum", CStr(VchrRow("vendnum")))
            QuickRead = ReadCmd.ExecuteReader()
            ' The code assumes vendnum matches a vendmast row and that RmtName and liabacct are not
            ' null; only the four address fields below map DBNull to an empty string.
            QuickRead.Read()

            PrintCheckRpt.CheckAmount = FormatCurrency(ChkAmount)
            PrintCheckRpt.EntityName = QuickRead("RmtName")

            EntityName = QuickRead("RmtName")

            Expacct = QuickRead("liabacct")
            ' The voucher's GL account is set to the vendor's liability account.
            BSvchr.Current("GLACCOUNT") = Expacct

            If IsDBNull(QuickRead("RmtAddress")) Then
                PrintCheckRpt.VendAddress = ""
            Else
                PrintCheckRpt.VendAddress = QuickRead("RmtAddress")
            End If
            If IsDBNull(QuickRead("RmtCity")) Then
                PrintCheckRpt.VendCity = ""
            Else
                PrintCheckRpt.VendCity = QuickRead("RmtCity")
            End If
            If IsDBNull(QuickRead("RmtState")) Then
                PrintCheckRpt.VendState = ""
            Else
                PrintCheckRpt.VendState = QuickRead("RmtState")
            End If
            If IsDBNull(QuickRead("Rmtzip")) Then
                PrintCheckRpt.VendZip = ""
            Else
                PrintCheckRpt.VendZip = QuickRead("Rmtzip")
            End If
            ' The reader must be closed before the adapter below runs a second command on the same
            ' connection, since an OleDb connection serves one open reader at a time.
            QuickRead.Close()

            ' ChkAmount is passed as text, and ConvToString parses it back into a Decimal.
            PrintCheckRpt.AmountString = ConvToString(ChkAmount)

            PrintCheckRpt.CheckDate = FormatDateTime(CheckDate, DateFormat.ShortDate)

            ' Clearing first keeps only this voucher's lines; Fill by itself would append them to the
            ' rows of the previous check.
            If Not DS.Tables("vchrdetail") Is Nothing Then
                DS.Tables("vchrdetail").Rows.Clear()
            End If

            SQ = "select * from voucherdetail where vchrnum = ?"
            CMD.Connection = CONN
            CMD.CommandText = SQ
            CMD.Parameters.Clear()
            CMD.Parameters.AddWithValue("@vchrnum", VchrNum)
            DA.SelectCommand = CMD

            If CONN.State = ConnectionState.Closed Then
                CONN.Open()
            End If

            DA.Fill(DS, "vchrdetail")


            ' Closing here restores the closed state that the next PrintIt call needs before its
            ' unchecked Open.
            CONN.Close()
            'Whether there is a stub portion or not we make a stub table and then check it for rowcount = 0

            'We need to make a stub table to run stub report sub reports with
            StubTbl = New DataTable

            ' Each stub row copies one detail line, renames Transnum to RefNum and adds this check's
            ' journal number.
            StubTbl.Columns.Add("RefNum", GetType(String))
            StubTbl.Columns.Add("Transdate", GetType(Date))
            StubTbl.Columns.Add("ActVal", GetType(Decimal))
            StubTbl.Columns.Add("Discount", GetType(Decimal))
            StubTbl.Columns.Add("NetPmt", GetType(Decimal))
            StubTbl.Columns.Add("PayJor", GetType(String))

            For Each r As DataRow In DS.Tables("vchrdetail").Rows
                p = StubTbl.NewRow
                p("RefNum") = r("Transnum")
                p("Transdate") = r("Transdate")
                p("Actval") = r("ActVal")
                p("Discount") = r("Discount")
                p("NetPmt") = r("NetPmt")
                p("PayJor") = PayJor
                StubTbl.Rows.Add(p)
            Next
            'Here we know whether there is a stub portion or not so we choose which report to use
            'We also set the detail portion table with the stub portion table
            Stub1.ReportSource.DataSource = StubTbl
            ' Both stub subreports get the same table and the same four parameters; indexes 0 to 3
            ' must match the subreport's parameter order: payee, formatted amount, short date and
            ' check number.
            Stub2.ReportSource.DataSource = StubTbl

            Stub1.Parameters(0).Value = EntityName
            Stub1.Parameters(1).Value = FormatCurrency(ChkAmount)
            Stub1.Parameters(2).Value = FormatDateTime(CheckDate, DateFormat.ShortDate)
            Stub1.Parameters(3).Value = CheckNum

            Stub2.Parameters(0).Value = EntityName
            Stub2.Parameters(1).Value = FormatCurrency(ChkAmount)
            Stub2.Parameters(2).Value = FormatDateTime(CheckDate, DateFormat.ShortDate)
            Stub2.Parameters(3).Value = CheckNum

            'REPORTS PRINT TOP DOWN . LOAD PRINTER UP SIDE DOWN WITH SMALL NUM ON TOP
            Dim StdPrtCtrlr As New Printing.StandardPrintController
            Dim rptProcessor As New Telerik.Reporting.Processing.ReportProcessor()

            ' StandardPrintController sends pages straight to the printer without a status dialog.
            rptProcessor.PrintController = StdPrtCtrlr

            ' One print job per voucher, sent to the printer named in PS.
            rptProcessor.PrintReport(PrintCheckRpt, PS)

        Finally
            If QuickRead IsNot Nothing AndAlso Not QuickRead.IsClosed Then
                QuickRead.Close()
            End If
            CONN.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Runs once after every check has been sent to the printer; it changes only the in-memory
    ''' status, and nothing in this class writes the vouchers back to the database.
    ''' </summary>
    Private Sub MarkPaid()

        Dim i As Integer
        'After all checks were printed and reports sent to printer lets mark as Paid each voucher
        BSvchr.MoveFirst()

        ' Count is read once, when the loop starts.
        For i = BSvchr.Count - 1 To 0 Step -1
            BSvchr.Position = i
            If BSvchr.Current("status") = "PAYNOW" Then
                BSvchr.Current("status") = "PAID"
            End If

        Next

        ' Both arguments are empty, so a handler cannot learn the bank account or check number
        ' from this call.
        RaiseEvent CheckWriteDone("", "") 'Need to do this because checks might be in another ledger and need to update 

        ' Closing here ends the dialog; the Continue click has no steps after MarkPaid.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Spells an amount in words, building the text from the right: cents first, then the last two
    ''' dollar digits, then hundreds, thousands and hundred-thousands, which covers amounts below
    ''' one million. For 1234.56 the parts are "1234" and "56", and the result is "One Thousand Two
    ''' Hundred Thirty Four Dollars And Fifty Six Cents " with a trailing space.
    ''' </summary>
    Function ConvToString(ByVal InpStr As String) As String

        Dim Charr As Char
        Dim PrevChar As Char
        Dim CurInt As Integer
        Dim CurTxt As String
        Dim CurPos As Integer
        Dim DecimalPos As Integer
        Dim LastTwin As String

        Dim temp As Decimal
        Dim ThisChar As String
        Dim Cents As String

        temp = CDec(InpStr)
        InpStr = Format(CStr(temp), "fixed")

        ' The point splits the text: the dollar part is on its left, and up to two characters
        ' after it become the cents.
        DecimalPos = InStr(InpStr, ".")
        ThisChar = Strings.Left(InpStr, DecimalPos - 1)
        Cents = Mid(InpStr, DecimalPos + 1, 2)

        Dim LenCents As Integer = Cents.Length
        CurTxt = " Cents "
        Dim GoodVal As Boolean = True
        ' CurInt and CurPos are the start and length passed to Mid: one digit at position 1, or
        ' the last two digits when there are two or more.
        If LenCents > 0 Then
            CurInt = LenCents
            CurPos = 1
        Else
            GoodVal = False
        End If
        If LenCents > 1 Then
            CurInt = LenCents - 1
            CurPos = 2
        End If
        If Not GoodVal Then
            ConvToString = CurTxt
        Else
            If CInt(Mid(Cents, CurInt, CurPos)) > 0 Then
                CurTxt = Aray(CInt(Mid(Cents, CurInt, CurPos))) & CurTxt
            Else
                ' For .00 the cents read " No  Cents ".
                CurTxt = " No " & CurTxt
            End If
            ' LenCents is reused here for the length of the dollar part.
            LenCents = Len(ThisChar)
            CurTxt = " Dollars And " & CurTxt
            GoodVal = True
            If LenCents > 0 Then
                CurInt = LenCents
                CurPos = 1
            Else
                GoodVal = False
            End If
            If LenCents > 1 Then
                CurInt = LenCents - 1
                CurPos = 2
            End If
            If Not GoodVal Then
                ConvToString = CurTxt
            Else
                ' A zero last-two-digit group adds no word, so 1200.00 comes out as One Thousand
                ' Two Hundred Dollars And No Cents, apart from spacing.
                If CInt(Mid(ThisChar, CurInt, CurPos)) > 0 Then
                    CurTxt = Aray(CInt(Mid(ThisChar, CurInt, CurPos))) & CurTxt
                End If
                GoodVal = True
                ' With one or two dollar digits the text ends here; for 0.56 it is " Dollars And
                ' Fifty Six Cents " with no dollar word.
                If LenCents > 2 Then
                    CurInt = LenCents - 2
                    CurPos = 1
                Else
                    GoodVal = False
                End If
                If Not GoodVal Then
                    ConvToString = CurTxt
                Else
                    If CInt(Mid(ThisChar, CurInt, CurPos)) > 0 Then
                        CurTxt = Aray(CInt(Mid(ThisChar, CurInt, CurPos))) & " Hundred " & CurTxt
                    End If
                    GoodVal = True
                    If LenCents > 3 Then
                        CurInt = LenCents - 3
                        CurPos = 1
                    Else
                        GoodVal = False
                    End If
                    ' The thousands group is taken to the left of the last three digits: one digit
                    ' when there are four, two when there are five or more, so 12345 gives Twelve.
                    If LenCents > 4 Then
                        CurInt = LenCents - 4
                        CurPos = 2
                    End If
                    If Not GoodVal Then
                        ConvToString = CurTxt
                    Else
                        ' " Thousand " is added before the group is tested, so 100000 still reads
                        ' One Hundred Thousand even though its thousands group is zero.
                        CurTxt = " Thousand " & CurTxt
                        If CInt(Mid(ThisChar, CurInt, CurPos)) > 0 Then
                            CurTxt = Aray(CInt(Mid(ThisChar, CurInt, CurPos))) & CurTxt
                        End If
                        GoodVal = True
                        If LenCents > 5 Then
                            CurInt = LenCents - 5
                            CurPos = 1
                        Else
                            GoodVal = False
                        End If
                        If Not GoodVal Then
                            ConvToString = CurTxt
                        Else
                            ' Reached only with six or more dollar digits; this is the last step,
                            ' so digits further to the left add no word.
                            CurTxt = Aray(CInt(Mid(ThisChar, CurInt, CurPos))) & " Hundred " & CurTxt
                            ConvToString = CurTxt
                        End If
                    End If
                End If
            End If
        End If
    End Function
    ''' <summary>
    ''' Fills Aray(1) through Aray(99) with their English words; ConvToString needs this done first,
    ''' and repeated calls rewrite the same values.
    ''' </summary>
    Sub FillArray()

        Aray(1) = "One"
        Aray(2) = "Two"
        Aray(3) = "Three"
        Aray(4) = "Four"
        Aray(5) = "Five"
        Aray(6) = "Six"
        Aray(7) = "Seven"
        Aray(8) = "Eight"
        Aray(9) = "Nine"
        Aray(10) = "Ten"
        Aray(11) = "Eleven"
        Aray(12) = "Twelve"
        Aray(13) = "Thirteen"
        Aray(14) = "Fourteen"
        Aray(15) = "Fifteen"
        Aray(16) = "Sixteen"
        Aray(17) = "Seventeen"
        Aray(18) = "Eighteen"
        Aray(19) = "Nineteen"
        Aray(20) = "Twenty"
        Aray(21) = "Twenty One"
        Aray(22) = "Twenty Two"
        Aray(23) = "Twenty Three"
        Aray(24) = "Twenty Four"
        Aray(25) = "Twenty Five"
        Aray(26) = "Twenty Six"
        Aray(27) = "Twenty Seven"
        Aray(28) = "Twenty Eight"
        Aray(29) = "Twenty Nine"
        Aray(30) = "Thirty"
        Aray(31) = "Thirty One"
        Aray(32) = "Thirty Two"
        Aray(33) = "Thirty Three"
        Aray(34) = "Thirty Four"
        Aray(35) = "Thirty Five"
        Aray(36) = "Thirty Six"
        Aray(37) = "Thirty Seven"
        Aray(38) = "Thirty Eight"
        Aray(39) = "Thirty Nine"
        Aray(40) = "Forty"
        Aray(41) = "Forty One"
        Aray(42) = "Forty Two"
        Aray(43) = "Forty Three"
        Aray(44) = "Forty Four"
        Aray(45) = "Forty Five"
        Aray(46) = "Forty Six"
        Aray(47) = "Forty Seven"
        Aray(48) = "Forty Eight"
        Aray(49) = "Forty Nine"
        Aray(50) = "Fifty"
        Aray(51) = "Fifty One"
        Aray(52) = "Fifty Two"
        Aray(53) = "Fifty Three"
        Aray(54) = "Fifty Four"
        Aray(55) = "Fifty Five"
        Aray(56) = "Fifty Six"
        Aray(57) = "Fifty Seven"
        Aray(58) = "Fifty Eight"
        Aray(59) = "Fifty Nine"
        Aray(60) = "Sixty"
        Aray(61) = "Sixty One"
        Aray(62) = "Sixty Two"
        Aray(63) = "Sixty Three"
        Aray(64) = "Sixty Four"
        Aray(65) = "Sixty Five"
        Aray(66) = "Sixty Six"
        Aray(67) = "Sixty Seven"
        Aray(68) = "Sixty Eight"
        Aray(69) = "Sixty Nine"
        Aray(70) = "Seventy"
        Aray(71) = "Seventy One"
        Aray(72) = "Seventy Two"
        Aray(73) = "Seventy Three"
        Aray(74) = "Seventy Four"
        Aray(75) = "Seventy Five"
        Aray(76) = "Seventy Six"
        Aray(77) = "Seventy Seven"
        Aray(78) = "Seventy Eight"
        Aray(79) = "Seventy Nine"
        Aray(80) = "Eighty"
        Aray(81) = "Eighty One"
        Aray(82) = "Eighty Two"
        Aray(83) = "Eighty Three"
        Aray(84) = "Eighty Four"
        Aray(85) = "Eighty Five"
        Aray(86) = "Eighty Six"
        Aray(87) = "Eighty Seven"
        Aray(88) = "Eighty Eight"
        Aray(89) = "Eighty Nine"
        Aray(90) = "Ninety"
        Aray(91) = "Ninety One"
        Aray(92) = "Ninety Two"
        Aray(93) = "Ninety Three"
        Aray(94) = "Ninety Four"
        Aray(95) = "Ninety Five"
        Aray(96) = "Ninety Six"
        Aray(97) = "Ninety Seven"
        Aray(98) = "Ninety Eight"
        Aray(99) = "Ninety Nine"
    End Sub


End Class
