Imports System.Data.OleDb
Public Class frmBindings

    ''' <summary>
    ''' One command, adapter and DataSet serve both loads; each load points the command at its own
    ''' query before filling.
    ''' </summary>
    Private CMD As New OleDbCommand
    Private WithEvents DA As New OleDbDataAdapter
    Private DS As New DataSet
    ''' <summary>
    ''' Hooks the adapter so it can generate insert, update and delete commands from whichever
    ''' select command it currently holds.
    ''' </summary>
    Private CmdBldr As OleDbCommandBuilder = New OleDbCommandBuilder(DA)
    Private WithEvents CBCust As BindingSource
    Private WithEvents CBVend As BindingSource
    Private SQ As String
    Private Index1 As Integer = 0
    Private index2 As Integer = 0
    Private CustNum As String

    ''' <summary>
    ''' Must run before any dg1 button is used, because CBCust stays Nothing until this handler
    ''' creates it.
    ''' </summary>
    Private Sub btnloadcust_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnloadcust.Click
        dg1.AutoGenerateColumns = True
        SQ = "select * from custmast"
        CMD.Connection = CONN
        CMD.CommandText = SQ
        DA.SelectCommand = CMD
        If DS.Tables.Contains("CustMast") Then DS.Tables.Remove("CustMast")
        CONN.Open()
        ' The table is stored as "CustMast"; the lookup below with "custmast" still finds it
        ' because DataTable name lookup ignores case when only one name matches.
        DA.Fill(DS, "CustMast")
        CONN.Close()
        CBCust = New BindingSource()
        CBCust.DataSource = DS.Tables("custmast")
        dg1.DataSource = CBCust

        ' Position is clamped to the row range, so with three rows this lands on row 2.
        CBCust.Position = 3
        BindCust()
    End Sub
    Sub BindCust()

    End Sub
    ''' <summary>
    ''' Must run before any dg2 button is used, because CBVend stays Nothing until this handler
    ''' creates it.
    ''' </summary>
    Private Sub btnloadvend_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnloadvend.Click
        dg2.AutoGenerateColumns = True
        SQ = "select * from vendmast"
        CMD.Connection = CONN
        CMD.CommandText = SQ
        DA.SelectCommand = CMD
        If DS.Tables.Contains("vendmast") Then DS.Tables.Remove("vendmast")
        CONN.Open()
        DA.Fill(DS, "vendmast")
        CONN.Close()
        CBVend = New BindingSource()
        CBVend.DataSource = DS.Tables("vendmast")
        dg2.DataSource = CBVend
        CBVend.Position = 3
    End Sub

    Private Sub dg1dwn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dg1dwn.Click
        ' The new position is clamped, so stepping below 0 or past the last row leaves the grid at
        ' the first or last row.
        Index1 = CBCust.Position + 1
        CBCust.Position = Index1
        BindCust()
    End Sub

    Private Sub dg2dwn_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dg2dwn.Click
        index2 = CBVend.Position + 1
        CBVend.Position = index2
        BindCust()
    End Sub

    Private Sub dg1up_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dg1up.Click
        Index1 = CBCust.Position - 1
        CBCust.Position = Index1
    End Sub

    Private Sub dg2up_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles dg2up.Click
        index2 = CBVend.Position - 1
        CBVend.Position = index2
    End Sub

    Private Sub dg1_CellClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg1.CellClick
        ' Clicking a column header reports row -1, which has no data cells.
        If e.RowIndex < 0 Then Exit Sub
        Dim ROW As DataGridViewRow = dg1.Rows(e.RowIndex)
        ' Takes the second column of the clicked row.
        CustNum = ROW.Cells(1).Value
    End Sub

    Private Sub dg1_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg1.RowEnter
        txtCustIndx.Text = CBCust.Position
        txtDG1index.Text = e.RowIndex
    End Sub

    Private Sub dg2_RowEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg2.RowEnter
        txtVendindex.Text = CBVend.Position
        txtdg2index.Text = e.RowIndex
    End Sub

    Private Sub btnSet1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSet1.Click
        ' Text that is not a whole number, as the box's empty start, leaves the position as it is.
        If Integer.TryParse(txtDG1setindex.Text, Index1) Then CBCust.Position = Index1
    End Sub

    Private Sub btnSet2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSet2.Click
        If Integer.TryParse(dg2setindex.Text, index2) Then CBVend.Position = index2
    End Sub

    Private Sub CBCust_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CBCust.PositionChanged

    End Sub
End Class
