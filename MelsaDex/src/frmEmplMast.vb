Imports System.Data.OleDb
Public Class frmEmplMast
    ''' <summary>
    ''' Shared by the list query and the single-employee query. Each use resets its text and
    ''' connection, and the lookup clears its parameters before and after.
    ''' </summary>
    Private CMD As New System.Data.OleDb.OleDbCommand
    Private WithEvents DA As New OleDbDataAdapter
    Private DS As New DataSet
    Private CmdBldr As New OleDbCommandBuilder(DA)
    Private WithEvents FindCust As dlgFindCust

    Dim SQ As String
    Dim CustNum As String
    Dim CalledBy As String
    Dim EmpName As String
    Dim Reader As OleDbDataReader
    Dim Mode As String
    Dim SQEMPL As String
    Dim WithEvents EmpBind As BindingSource

    Dim PositionNum As Integer
    Dim EmplBind As BindingSource
    Dim EmplNo As String


    Sub New()

        ' This call is required by the designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    ''' <summary>
    ''' Runs on every activation. Setting Checked to True when it is already True raises no
    ''' CheckedChanged, so the list reloads only on first activation or after All was chosen.
    ''' </summary>
    Private Sub frmEmplMast_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        rdoActive.Checked = True


    End Sub

    Private Sub rdoActive_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rdoActive.CheckedChanged
        If rdoActive.Checked Then
            SQ = "select * from emplmast where active = true order by empno"
            ' Opened only when closed, then closed again after the fill and schema read.
            If CONN.State = ConnectionState.Closed Then
                CONN.Open()
            End If
            CMD.Connection = CONN
            CMD.CommandText = SQ
            DA.SelectCommand = CMD
            DA.Fill(DS, "emplmast")
            DA.FillSchema(DS, SchemaType.Source, "emplmast")
            CONN.Close()


            ' A new BindingSource is made on each reload, so the grid is always bound to the
            ' current emplmast table.
            EmplBind = New BindingSource
            EmplBind.DataSource = DS.Tables("emplmast")
            dgEmployees.DataSource = EmplBind


            BindEmplMast()
        End If
    End Sub

    Public Sub BindEmplMast()
    End Sub

    Private Sub dgEmployees_RowHeaderMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles dgEmployees.RowHeaderMouseClick
        txtEmplName.Text = ""
        Dim Row As DataGridViewRow

        ' Cell 0 is the empno column, the grid's only column.
        Row = dgEmployees.Rows(e.RowIndex)

        EmplNo = CStr(Row.Cells(0).Value)

        ' The old EmplData table is dropped first, so Fill builds a fresh table with only the
        ' clicked employee's rows instead of adding to the last ones.
        If DS.Tables.Contains("EmplData") Then
            DS.Tables.Remove("EmplData")
        End If

        SQEMPL = "select * from emplmast where empno = ?"
        If CONN.State = ConnectionState.Closed Then
            CONN.Open()
        End If
        CMD.Connection = CONN
        CMD.CommandText = SQEMPL
        CMD.Parameters.Clear()
        ' OleDb fills "?" markers by position, so this single value feeds the one placeholder.
        CMD.Parameters.AddWithValue("empno", Row.Cells(0).Value)
        DA.SelectCommand = CMD
        DA.Fill(DS, "EmplData")
        CMD.Parameters.Clear()


        CONN.Close()

        ' The name box is rebound on each click, so it follows the new EmplData table.
        txtEmplName.DataBindings.Clear()

        txtEmplName.DataBindings.Add(New Binding("Text", DS.Tables("EmplData"), "emplname"))
    End Sub

    ''' <summary>
    ''' Under Mono a row-header click reaches the handler above only through MonoRowHeader.
    ''' </summary>
    Private Sub dgEmployees_MouseClick(ByVal sender As Object, ByVal e As MouseEventArgs) Handles dgEmployees.MouseClick
        MyGridLibrary.MonoRowHeader.Click(dgEmployees, e, Sub(a) dgEmployees_RowHeaderMouseClick(dgEmployees, a))
    End Sub

    Private Sub btnExitIcon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExitIcon.Click
        Me.Close()
    End Sub
End Class
