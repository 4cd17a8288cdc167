Imports System.Data.OleDb
Imports System.IO

Public Class dlgSelOpnWo
    Private CMD As New OleDbCommand
    Private WithEvents DA As New OleDbDataAdapter

    ''' <summary>
    ''' Holds the single table "Composit", filled once when the dialog is shown; the row handlers
    ''' below read the row bound to the grid row, which stays right when the grid is sorted.
    ''' </summary>
    Private DS As New DataSet
    Private SQ As String
    Private CUSTNUM As String
    ''' <summary>
    ''' Expected to be "ESTIMATES", "SALESORDERS" or "BILLED"; any other value runs the base
    ''' sales-order query with no where or order by clause.
    ''' </summary>
    Private StartUpMode As String
    ''' <summary>
    ''' The er argument carries the row's transnum; selected is False when the user only moves to a
    ''' row and True when the row is chosen.
    ''' </summary>
    Public Event UserAction(ByVal er As String, ByVal selected As Boolean)
    Public Event UserChangedRows(ByVal er As Integer)
    Public Event NoTransactions()
    Public Event UsrClickedGrid()
    Public Event UserEscape()
    Public Event SelOpnWoLostFocus()
    Public Event UserSelect(ByVal er As Integer)
    ''' <summary>
    ''' CUST_NUM is used only in BILLED mode, as the query's customer filter.
    ''' </summary>
    Public Sub New(ByVal STARTUP_MODE As String, Optional ByVal CUST_NUM As String = "")

        'Display open orders
        ' This call is required by the designer.
        InitializeComponent()
        CUSTNUM = CUST_NUM
        StartUpMode = STARTUP_MODE

    End Sub

    ''' <summary>
    ''' Mono's Close leaves this picker open while another form is modal (the payment dialog of a
    ''' credit memo with refund); .NET closes it, and so does this.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As Message)
        MyBase.WndProc(m)
        If m.Msg = &H10 AndAlso Not IsDisposed AndAlso Not Modal AndAlso Type.GetType("Mono.Runtime") IsNot Nothing Then Dispose()
    End Sub
    ''' <summary>
    ''' The query is built on Shown rather than in the constructor, so the labels and date binding
    ''' change before any rows load.
    ''' </summary>
    Private Sub dlgSelOpnWo_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        SQ = "select salesord.transnum,salesord.custnum,custmast.billname,originaldate,"
        SQ = SQ & "totalinv,salesord.Status from salesord "
        SQ = SQ & "INNER JOIN CUSTMAST on CUSTMAST.custnum = salesord.custnum "
        If StartUpMode = "ESTIMATES" Then
            Label1.Text = "SELECT FROM ESTIMATES"
            SQ = SQ & "where salesord.status = 'ESTIMATE' order by originaldate"
            ' Column 3 is the date column; these queries return originaldate rather than
            ' transdate, so its binding is switched to match.
            MyGridSelect2.Columns(3).DataPropertyName = "originaldate"
        End If
        If StartUpMode = "SALESORDERS" Then
            Label1.Text = "SELECT FROM SALES ORDERS"
            SQ = SQ & "where salesord.status = 'SALESORDER'"
            SQ = SQ & " order by originaldate"
            MyGridSelect2.Columns(3).DataPropertyName = "originaldate"
        End If
        If StartUpMode = "BILLED" Then
            Label1.Text = "SELECT FM BILLED INVOICES"
            Label3.Text = "Use only up/down arrow to select invoice. Then use control panel."
            ' BILLED replaces the whole query with one on salesjour, newest transaction number
            ' first.
            SQ = ""
            SQ = "select salesjour.transnum,salesjour.custnum,custmast.billname,"
            SQ = SQ & "totalinv,transdate,salesjour.Status from salesjour "
            SQ = SQ & "INNER JOIN CUSTMAST on CUSTMAST.custnum = salesjour.custnum "
            ' OLE DB binds ? by position, so the parameter added below fills it regardless of its
            ' "@CustNum" name.
            SQ = SQ & "where salesjour.status = 'BILLED' AND salesjour.custnum = ?"
            SQ = SQ & " order by salesjour.transnum DESC"
            MyGridSelect2.Columns(3).DataPropertyName = "transdate"
        End If
        Try
            Using SC As OleDbConnection = GetConnection()
                SC.Open()
                Using DA = GetDataAdapter(SQ, SC)
                    If StartUpMode = "BILLED" Then
                        ' A Nothing customer number is sent as an empty string instead.
                        DA.SelectCommand.Parameters.Add("@CustNum", OleDbType.VarChar).Value = If(CUSTNUM, "")
                    End If
                    DA.Fill(DS, "Composit")
                End Using
            End Using
        Catch ex As OleDbException
            Dim messg As String
            messg = "OLEDB Error: " & ex.Message & vbCrLf & "Code: " & ex.ErrorCode & vbCrLf _
                    & "Source: " & ex.Source
            MessageBox.Show(messg)
            ' WriteAllText replaces the log each time, so it only ever holds the latest error.
            File.WriteAllText("db_error.log", messg)
        Catch ex As Exception
            ' Generic error handling
            Dim messgall As String
            messgall = "General Error: " & ex.Message & vbCrLf & "Stack: " & ex.StackTrace
            MessageBox.Show(messgall)
            File.WriteAllText("db_error.log", messgall)
        End Try

        If DS.Tables("Composit") Is Nothing Then
            RaiseEvent NoTransactions()
            Me.Close()
            Exit Sub
        End If
        MyGridSelect2.DataSource = DS.Tables("composit")
        ' With an empty list the owner is told through NoTransactions and the dialog closes before
        ' the user can act.
        If DS.Tables("Composit").Rows.Count = 0 Then
            MsgBox("NO " & StartUpMode)
            RaiseEvent NoTransactions()
            Me.Close()
            Exit Sub
        End If
    End Sub

    Private Sub MyGridSelect2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyGridSelect2.Click

        RaiseEvent UsrClickedGrid()
    End Sub

    Private Sub MyGridSelect2_UserChangedRows(ByVal er As Integer) Handles MyGridSelect2.UserChangedRows
        ' The moved-to row's transnum becomes the string argument of UserAction.
        RaiseEvent UserAction(CType(MyGridSelect2.Rows(er).DataBoundItem, DataRowView)("transnum"), False)
    End Sub
    Private Sub MyGridSelect2_UserSelect(ByVal er As Integer) Handles MyGridSelect2.UserSelect
        RaiseEvent UserAction(CType(MyGridSelect2.Rows(er).DataBoundItem, DataRowView)("transnum"), True)
    End Sub

    Private Sub MyGridSelect2_UserEscape() Handles MyGridSelect2.UserEscape
        ' The main sales form is shown before the owner gets UserEscape.
        frmSalesMain.Show()
        RaiseEvent UserEscape()
    End Sub
    Private Sub MyGridSelect2_ItLostFocus() Handles MyGridSelect2.ItLostFocus
        RaiseEvent SelOpnWoLostFocus()
    End Sub
End Class
