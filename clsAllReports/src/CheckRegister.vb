Imports System.Data.OleDb

Partial Public Class CheckRegister

    Private CONN As New OleDb.OleDbConnection
    Dim reportprocessor As New Telerik.Reporting.Processing.ReportProcessor
    Dim printersettings As New System.Drawing.Printing.PrinterSettings
  
    Dim CMD As New OleDb.OleDbCommand
    Dim DS As New DataSet
    Dim SQ As String
    Private WithEvents DA As New OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Constructing the report also prints it: the rows are loaded and bound, then sent at once to
    ''' the printer from a default PrinterSettings.
    ''' </summary>
    Public Sub New(ByVal startdate As DateTime, ByVal enddate As DateTime, ByVal con As IDbConnection)
        ' This call is required by the designer.
        InitializeComponent()
        
        CONN = New OleDb.OleDbConnection(con.ConnectionString)
     
        txtStartDate.Value = startdate
        txtEndDate.Value = enddate

        ' OLE DB binds "?" placeholders by position, not by name, so the start date must be added
        ' before the end date. Both bounds are inclusive.
        SQ = "select * from CASHJOUR where transdate >= ? and transdate <= ?"
        CMD.Connection = CONN
        CMD.CommandText = SQ
        CMD.Parameters.AddWithValue("@startdate", startdate)
        CMD.Parameters.AddWithValue("@enddate", enddate)

        DA.SelectCommand = CMD
        CONN.Open()
        Try
            DA.Fill(DS, "checkregister")
        Finally
            CONN.Close()
        End Try

        ' The detail text boxes read the columns transdate, transtype, vendname, transnum,
        ' debitval, creditval, balance and RCL by name, so CASHJOUR must provide them.
        DataSource = DS.Tables("checkregister")

        ' Add any initialization after the InitializeComponent() call.
        reportprocessor.PrintReport(Me, printersettings)
    End Sub

End Class
