Imports System.Data.OleDb
Partial Public Class RdyToPaySumry : Inherits Telerik.Reporting.Report

    Dim CustMast As DataTable
    Dim reportprocessor As New Telerik.Reporting.Processing.ReportProcessor
    Dim printersettings As New System.Drawing.Printing.PrinterSettings
    Dim VendName As String
    Dim TotDue As Decimal
    Dim SetDate As Date

    Dim SQ As String
    Dim CMD As New OleDbCommand
    Dim ReadCMD As New OleDbCommand
    Dim QuickRead As OleDbDataReader
    Dim sqlconn As New OleDb.OleDbConnection

    Private WithEvents DA As New OleDb.OleDbDataAdapter
    Private DS As New DataSet
    Private WithEvents CmdBldr As New OleDbCommandBuilder

    Public Event RptFinished()

    ''' <summary>
    ''' PrintIt opens and closes its own connection on the database of the connection passed in.
    ''' </summary>
    Public Sub New(ByVal tbl As DataTable, ByVal _Vendor As String, ByVal _SetDate As Date, ByVal con As IDbConnection)

        CustMast = tbl
        SetDate = _SetDate

        InitializeComponent()
        sqlconn = New OleDb.OleDbConnection(con.ConnectionString)
    End Sub

    Public Sub PrintIt()
        txtPrintDate.Value = FormatDateTime(Now, DateFormat.ShortDate)
        txtDueDate.Value = FormatDateTime(SetDate, DateFormat.ShortDate)


        ' The vendstatement table is emptied first, so the report shows only the rows written
        ' during this run.
        sqlconn.Open()
        Try
            sq = "delete from vendstatement"
            cmd.Connection = sqlconn
            cmd.CommandText = sq
            cmd.ExecuteNonQuery()
            Readcmd.Connection = sqlconn


            For Each dr As DataRow In CustMast.Rows
                Dim rNum As String = dr.Item("vendnum")
                Dim TotDue As Decimal


                VendName = dr.Item("vendname")

                ' The two ? placeholders in this query and the insert are bound by position, not by
                ' name. SUM over no matching rows still returns one row holding NULL, which is then
                ' counted as 0.
                sq = "select sum(ActVal)as TotDue from purchasejour where vendnum = ? and paycode = 'P'"
                Readcmd.CommandText = sq
                ReadCMD.Parameters.Clear()
                ReadCMD.Parameters.AddWithValue("@vendnum", rNum)
                QuickRead = Readcmd.ExecuteReader
                If QuickRead.Read Then
                    If IsDBNull(QuickRead("TotDue")) Then
                        TotDue = 0
                    Else
                        TotDue = quickread("totdue")
                    End If
                Else
                    TotDue = 0
                End If
                ' The reader must be closed here, before the insert reuses the same connection.
                QuickRead.Close()
                'we only want to put it in the table if there was a balance due
                'otherwise leave it out
                If TotDue <> 0 Then
                    ' Only non-zero totals are written. For example, amounts of 120.50 and -120.50 sum
                    ' to 0, so that vendor is left out, while a total of -40 is kept.
                    sq = "insert into vendstatement (vendname,balance) values "
                    sq = sq & " (?, ?)"
                    cmd.CommandText = sq
                    CMD.Parameters.Clear()
                    CMD.Parameters.AddWithValue("@vendname", VendName)
                    CMD.Parameters.AddWithValue("@balance", TotDue)
                    cmd.ExecuteNonQuery()
                    CMD.Parameters.Clear()
                End If
            Next
        Finally
            If QuickRead IsNot Nothing AndAlso Not QuickRead.IsClosed Then QuickRead.Close()
            sqlconn.Close()
        End Try
        ' The stored totals are read back sorted by vendor name, and these rows feed the =vendname
        ' and =balance fields in the detail section.
        sq = "select * from vendstatement order by vendname"
        Cmd.Connection = sqlconn
        Cmd.commandtext = sq
        Da.selectCommand = cmd
        sqlconn.Open()
        If DS.Tables.Contains("vendstatement") Then DS.Tables("vendstatement").Clear()
        DA.Fill(DS, "vendstatement")
        sqlconn.Close()


        Me.DataSource = DS.Tables("vendstatement")
        ' The default PrinterSettings send the report to the default printer, and RptFinished is
        ' raised only after this call returns.
        reportprocessor.PrintReport(Me, printersettings)
        RaiseEvent RptFinished()

    End Sub

End Class
