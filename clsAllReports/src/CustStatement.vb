Imports System.ComponentModel
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports System.Data.OleDb
Imports Telerik.Reporting.Processing
Partial Public Class CustStatement
    Inherits Telerik.Reporting.Report

    ''' <summary>
    ''' Write connection. It runs the delete and the inserts against CUSTSTATEMENT and fills the
    ''' DataSet from it.
    ''' </summary>
    Dim Conn As OleDbConnection
    ''' <summary>
    ''' A second connection to the same database file. It only holds the open data readers, so
    ''' inserts on Conn can run while a reader is still being read.
    ''' </summary>
    Dim RdrConn As OleDbConnection
    Dim CMD As OleDbCommand = New OleDbCommand
    Dim DS As DataSet = New DataSet
    Dim DA As OleDbDataAdapter = New OleDbDataAdapter
    Dim SQ As String
    Dim CustNum As String
    Dim billname As String
    ''' <summary>
    ''' Chooses the journal filters in GetHistory. "AutoPost" keeps only unpaid invoices and
    ''' unapplied receipts; any other value takes the customer's full history.
    ''' </summary>
    Dim Mode As String = "AutoPost"
    Public WithEvents BSar As BindingSource
    Dim Transdate As Date
    Dim CustMast As DataTable
    Dim reportprocessor As New Processing.ReportProcessor
    Dim printersettings As New System.Drawing.Printing.PrinterSettings
    ''' <summary>
    ''' Each customer starts at their ArBal. The balance walk in GetHistory then works back from the
    ''' newest line to give every earlier line its balance.
    ''' </summary>
    Dim RunningBal As Decimal
    ''' <summary>
    ''' Each row of DT must carry billname, billaddress, billcity, billstate, billzip, custnum and
    ''' ArBal, which MakeStatement reads.
    ''' </summary>
    Sub New(DT As DataTable, _Mode As String, con As IDbConnection, rcon As IDbConnection)
        CustMast = DT
        Mode = _Mode

        Conn = New OleDbConnection(con.ConnectionString)
        RdrConn = New OleDbConnection(rcon.ConnectionString)
        ' This call is required by the designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Prints one statement per customer row, in row order. Each pass rebuilds the shared DS table,
    ''' so no lines from the previous customer remain.
    ''' </summary>
    Sub MakeStatement()
        For Each rw As DataRow In CustMast.Rows
            txtBillName.Value = rw("billname")
            txtBillAddress.Value = rw("billaddress")
            txtBillCity.Value = rw("billcity")
            txtBillState.Value = rw("billstate")
            txtBillZip.Value = rw("billzip")
            txtEndDate.Value = FormatDateTime(Now, DateFormat.ShortDate)
            CustNum = rw("custnum")
            txtCustNum.Value = rw("CustNum")

            ' This is set before GetHistory because GetHistory uses it as the balance of the last
            ' statement line.
            RunningBal = rw("ArBal")

            GetHistory(CustNum)

            Me.DataSource = Nothing
            ' GetHistory replaces the DataTable object each time, so the report must be pointed at
            ' the new one before printing. The print below runs even when GetHistory found no
            ' lines.
            Me.DataSource = DS.Tables("custstatement")

            reportprocessor.PrintReport(Me, printersettings)

        Next
    End Sub

    ''' <summary>
    ''' Rebuilds the scratch CUSTSTATEMENT table for one customer from SALESJOUR and COHJOUR. It
    ''' then loads that table into DS and fills the balance column backwards from RunningBal.
    ''' </summary>
    Sub GetHistory(custnum)

        ' Dropping the old table makes Fill create a fresh one instead of appending this
        ' customer's rows to the last customer's.
        If DS.Tables.Contains("CUSTSTATEMENT") = True Then
            DS.Tables.Remove("CUSTSTATEMENT")
        End If

        If DS.Tables("CUSTSTATEMENT") IsNot Nothing Then
            DS.Tables.Remove("CUSTSTATEMENT")
        End If
        ' The final select reads all of CUSTSTATEMENT with no customer filter, so emptying it here
        ' is what keeps each statement to one customer.
        SQ = "delete from CUSTSTATEMENT"
        If Conn.State = ConnectionState.Closed Then
            Conn.Open()
        End If

        CMD.Connection = Conn
        CMD.CommandText = SQ
        CMD.Parameters.Clear()
        CMD.ExecuteNonQuery()
        Conn.Close()

        If BSar IsNot Nothing Then
            BSar.DataSource = Nothing
        End If
        If Mode = "AutoPost" Then
            SQ = "select * from SALESJOUR where [CustNum] = ? and PaidInFull = 0"
        Else
            SQ = "select * from SALESJOUR where [CustNum] = ?"
        End If


        Dim Debit As Double
        Dim Credit As Double
        Dim Amt As Double
        Dim Rdr As OleDbDataReader
        Dim CMND As OleDbCommand = New OleDbCommand
        Conn.Open()
        RdrConn.Open()
        CMND.Connection = RdrConn
        CMND.CommandText = SQ
        CMND.Parameters.Clear()
        ' OLE DB parameters bind by position, not by name, so every AddWithValue sequence in this
        ' method must follow the order of the question marks.
        CMND.Parameters.AddWithValue("@CustNum", If(custnum, ""))
        Rdr = CMND.ExecuteReader
        Dim SQ2 As String
        Dim refnum As String
        Dim Unpaid As Decimal

        While Rdr.Read
            With Rdr
                ' The sign of totalinv picks the column once the values are crossed below.
                ' totalinv 150 gives DEBIT 150 and CREDIT 0; totalinv -20 gives DEBIT 0 and CREDIT
                ' 20.
                If .Item("totalinv") > 0 Then
                    Credit = .Item("totalinv")
                    Debit = 0
                Else
                    Debit = .Item("totalinv") * -1
                    Credit = 0
                End If


                SQ2 = "insert into CUSTSTATEMENT (JorNum,CustNum,TRANSTYPE,LINK,TRANSDATE,"
                SQ2 = SQ2 & "REFNUM,ACTVAL,DEBIT,CREDIT, unpaid, PayMeth,TblRef,paidinfull) values"
                SQ2 = SQ2 & " (?,?,?,?,?,?,?,?,?,?,?,'SALESJOUR',0)"

                CMD.Connection = Conn
                CMD.CommandText = SQ2
                CMD.Parameters.Clear()
                CMD.Parameters.AddWithValue("@JorNum", .Item("Jornum").ToString())
                CMD.Parameters.AddWithValue("@CustNum", .Item("Custnum").ToString())
                CMD.Parameters.AddWithValue("@TransType", .Item("TransType").ToString())
                CMD.Parameters.AddWithValue("@Link", .Item("LINK").ToString())
                ' The date is passed as text in the current culture's short-date form, not as a
                ' Date value.
                CMD.Parameters.AddWithValue("@TransDate", Format(.Item("Transdate"), "Short Date"))
                CMD.Parameters.AddWithValue("@RefNum", .Item("Transnum").ToString())
                CMD.Parameters.AddWithValue("@ActVal", .Item("totalinv"))
                ' The locals are crossed here: Credit fills DEBIT and Debit fills CREDIT, which is
                ' what produces the example above. Changing only one side would turn charges into
                ' credits.
                CMD.Parameters.AddWithValue("@Debit", Credit)
                CMD.Parameters.AddWithValue("@Credit", Debit)
                ' Open amount per invoice. For example, totalinv 150 with amtpaid 100 stores 50.
                CMD.Parameters.AddWithValue("@Unpaid", Math.Round(.Item("totalinv") - .Item("amtpaid"), 2))
                CMD.Parameters.AddWithValue("@PayMeth", .Item("paymeth").ToString())
                CMD.ExecuteNonQuery()

            End With

        End While
        Rdr.Close()
        Conn.Close()
        RdrConn.Close()

        If Mode = "AutoPost" Then
            SQ = "select * from COHJOUR where [SourceID] = ? and applied = 0"
        Else
            SQ = "select * from COHJOUR where [SourceID] = ?"
        End If
        Conn.Open()
        RdrConn.Open()
        CMND.Connection = RdrConn
        CMND.CommandText = SQ
        CMND.Parameters.Clear()
        CMND.Parameters.AddWithValue("@SourceID", If(custnum, ""))
        Rdr = CMND.ExecuteReader
        While Rdr.Read
            With Rdr

                ' Tags receipt lines in TblRef. Sorting TblRef descending puts SALESJOUR invoices
                ' before these receipts on the same date.
                Dim billname As String = "CSHONHND"
                Dim _transtype As String = .Item("TypeRecv").ToString()
                refnum = .Item("RefNum").ToString()

                ' After the same crossing, receipts land opposite to invoices. amtrecv 100 gives
                ' CREDIT 100 and ACTVAL -100; amtrecv -30 gives DEBIT 30.
                If .Item("amtrecv") > 0 Then
                    Debit = .Item("amtrecv")
                    Credit = 0
                    Amt = .Item("amtrecv") * -1
                Else
                    Credit = .Item("amtrecv") * -1
                    Amt = .Item("amtrecv") * -1
                    Debit = 0
                End If
                SQ2 = "insert into CUSTSTATEMENT (JorNum,CustNum,TRANSTYPE,LINK,TRANSDATE,"
                SQ2 = SQ2 & "REFNUM,ACTVAL,DEBIT,CREDIT,TBLREF,UNPAID,paidinfull) values"
                SQ2 = SQ2 & " (?,?,?,?,?,?,?,?,?,?,?,0)"

                CMD.Connection = Conn
                CMD.CommandText = SQ2
                CMD.Parameters.Clear()
                CMD.Parameters.AddWithValue("@JorNum", .Item("Jornum").ToString())
                CMD.Parameters.AddWithValue("@CustNum", .Item("SourceID").ToString())
                CMD.Parameters.AddWithValue("@TransType", _transtype)
                CMD.Parameters.AddWithValue("@Link", .Item("LINK").ToString())
                CMD.Parameters.AddWithValue("@TransDate", Format(.Item("DateRecv"), "Short Date"))
                CMD.Parameters.AddWithValue("@RefNum", refnum)
                CMD.Parameters.AddWithValue("@ActVal", .Item("amtrecv") * -1)
                CMD.Parameters.AddWithValue("@Debit", Credit)
                CMD.Parameters.AddWithValue("@Credit", Debit)
                CMD.Parameters.AddWithValue("@TblRef", billname)
                ' Unpaid is never assigned in this method, so receipt lines store 0.
                CMD.Parameters.AddWithValue("@Unpaid", Unpaid)
                CMD.ExecuteNonQuery()

            End With


        End While
        Rdr.Close()
        Conn.Close()
        RdrConn.Close()


        ' This query runs in every mode. Each receipt with an unapplied remainder adds a line
        ' whose CREDIT is that remainder; for example, Unapplied 40 gives CREDIT 40.
        SQ = "select * from COHJOUR where [SourceID] = ? and unapplied > 0"
        Conn.Open()
        RdrConn.Open()
        CMND.Connection = RdrConn
        CMND.CommandText = SQ
        CMND.Parameters.Clear()
        CMND.Parameters.AddWithValue("@SourceID", If(custnum, ""))
        Rdr = CMND.ExecuteReader
        While Rdr.Read
            With Rdr

                Dim billname As String = "CSHONHND"
                Dim _transtype As String = "Unappl Recpt"
                refnum = .Item("RefNum").ToString()
                Debit = .Item("Unapplied")
                Credit = 0
                Amt = .Item("amtrecv") * -1
                SQ2 = "insert into CUSTSTATEMENT (JorNum,CustNum,TRANSTYPE,LINK,TRANSDATE,"
                SQ2 = SQ2 & "REFNUM,ACTVAL,DEBIT,CREDIT,TBLREF,UNPAID,paidinfull) values"
                SQ2 = SQ2 & " (?,?,?,?,?,?,?,?,?,?,?,0)"

                CMD.Connection = Conn
                CMD.CommandText = SQ2
                CMD.Parameters.Clear()
                CMD.Parameters.AddWithValue("@JorNum", .Item("Jornum").ToString())
                CMD.Parameters.AddWithValue("@CustNum", .Item("SourceID").ToString())
                CMD.Parameters.AddWithValue("@TransType", _transtype)
                CMD.Parameters.AddWithValue("@Link", .Item("LINK").ToString())
                CMD.Parameters.AddWithValue("@TransDate", Format(.Item("DateRecv"), "Short Date"))
                CMD.Parameters.AddWithValue("@RefNum", refnum)
                CMD.Parameters.AddWithValue("@ActVal", .Item("amtrecv") * -1)
                CMD.Parameters.AddWithValue("@Debit", Credit)
                CMD.Parameters.AddWithValue("@Credit", Debit)
                CMD.Parameters.AddWithValue("@TblRef", billname)
                CMD.Parameters.AddWithValue("@Unpaid", Unpaid)
                CMD.ExecuteNonQuery()

            End With

        End While
        Rdr.Close()
        Conn.Close()
        RdrConn.Close()

        ' This order sets the line sequence the balance walk depends on: by date, then invoices
        ' before receipts, then by journal number.
        SQ = "select * from CUSTSTATEMENT order by TRANSDATE, TblRef DESC,JorNum"
        CMD.Connection = Conn
        CMD.CommandText = SQ
        CMD.Parameters.Clear()
        DA.SelectCommand = CMD
        Conn.Open()
        DA.Fill(DS, "custstatement")
        ' With no lines the balance walk is skipped, because it needs a last row to hold the
        ' closing balance.
        If DS.Tables("custstatement").Rows.Count = 0 Then
            Dim nocharges As Boolean = False
            Exit Sub
        Else
            Dim nocharges As Boolean = True
        End If

        BSar = New BindingSource
        BSar.DataSource = DS.Tables("custstatement")
        BSar.MoveLast()
        BSar.Current("balance") = RunningBal
        While BSar.Position >= 0
            RunningBal = RunningBal - BSar.Current("Debit") + BSar.Current("Credit")
            ' Blanking zero amounts must come after the subtraction above, which reads them. It
            ' leaves those report cells empty.
            If BSar.Current("Credit") = 0 Then BSar.Current("Credit") = DBNull.Value
            If BSar.Current("Debit") = 0 Then BSar.Current("Debit") = DBNull.Value
            ' The first row has no earlier line to receive a balance, so the walk ends here.
            If BSar.Position = 0 Then Exit While
            BSar.MovePrevious()
            BSar.Current("balance") = RunningBal
        End While
        BSar.MoveLast()

    End Sub

End Class
