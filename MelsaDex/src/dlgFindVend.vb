Public Class dlgFindVend
    ''' <summary>
    ''' The constructor maps its string argument onto these values; any string it does not match
    ''' leaves TypeVend at its default, ALL.
    ''' </summary>
    Enum TypeVends
        ALL
        VENDOR
        NOTEHOLDER
        CREDITCARD
    End Enum
    Public Event UserEscape()
    Public Event UserSelect(ByVal vendnum As Object, ByVal vendname As Object, ByVal vendtype As Object)
    Public Event UserWantsNewVend(ByVal e As EventArgs)
    Public SrchString As String
    Dim SQ As String
    Dim CMD As New OleDb.OleDbCommand
    Private WithEvents DA As New OleDb.OleDbDataAdapter
    ''' <summary>
    ''' Holds the "vendmast" table that the search fills, the grid shows, Escape empties and the
    ''' selection handler reads by row index.
    ''' </summary>
    Dim DS As New DataSet
    Public TypeVend As TypeVends

    Private Sub dlgFindVend_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        txtVendSearch.Focus()
    End Sub

    ''' <summary>
    ''' Accepted strings are "ALL", "VENDOR" and "NOTEHOLDER".
    ''' </summary>
    Public Sub New(ByVal _TypeVend As String)

        ' This call is required by the Windows Form Designer.
        InitializeComponent()
        ' Add any initialization after the InitializeComponent() call.
        Select Case _TypeVend
            Case "ALL"
                TypeVend = TypeVends.ALL
            Case "VENDOR"
                TypeVend = TypeVends.VENDOR
            Case "NOTEHOLDER"
                TypeVend = TypeVends.NOTEHOLDER
        End Select
        txtVendSearch.Focus()
    End Sub
    ''' <summary>
    ''' Builds the query for TypeVend, then matches the typed text anywhere in the name: "ac"
    ''' becomes "%ac%".
    ''' </summary>
    Private Sub txtVendSearch_UsrEntry(ByVal Ctrl As Object, ByVal er As String) Handles txtVendSearch.UsrEntry
        Select Case TypeVend
            Case TypeVends.ALL
                SQ = "select * from vendmast where vendname like ?"
            Case TypeVends.VENDOR
                SQ = "select * from vendmast where vendname like ? and vendtype <> 'CREDIT CARD' AND vendtype <> 'NOTE HOLDER'"
            Case TypeVends.NOTEHOLDER
                ' The NOTEHOLDER filter returns credit cards as well as note holders.
                SQ = "select * from vendmast where vendname like ? and (vendtype = 'NOTE HOLDER' or vendtype = 'CREDIT CARD')"
            Case TypeVends.CREDITCARD
                SQ = "select * from vendmast where vendname like ? and vendtype = 'CREDIT CARD'"
        End Select
        Using cn As OleDb.OleDbConnection = GetConnection()
            cn.Open()
            Using adp As OleDb.OleDbDataAdapter = GetDataAdapter(SQ, cn)
                ' OleDb binds "?" placeholders by position, so the parameter name is not used for
                ' matching.
                adp.SelectCommand.Parameters.AddWithValue("@vendname", "%" & txtVendSearch.Text & "%")
                If DS.Tables.Contains("vendmast") Then DS.Tables("vendmast").Rows.Clear()
                adp.Fill(DS, "vendmast")
            End Using
        End Using
        ' With no rows, the search box is cleared and refocused, and the grid shows no rows.
        If DS.Tables("vendmast").Rows.Count = 0 Then
            MsgBox("No Match. Try Again OR Click NEW Vendor.")
            txtVendSearch.Text = ""
            txtVendSearch.Focus()
            Exit Sub
        Else
            ' Highlights the first match and moves focus into the grid so the user can choose with
            ' the keyboard.
            MyGridSelect1.DataSource = DS.Tables("vendmast")
            MyGridSelect1.Rows(0).Selected = True
            MyGridSelect1.Focus()
            MyGridSelect1.CurrentCell = MyGridSelect1.Rows(0).Cells(0)

            SendKeys.Send("{LEFT}")
        End If
    End Sub
    ''' <summary>
    ''' DataSource is set to Nothing before Rows.Clear because a bound DataGridView does not allow
    ''' its rows to be cleared directly.
    ''' </summary>
    Private Sub MyGridSelect1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyGridSelect1.KeyUp
        If e.KeyData = Keys.Escape Then
            If DS.Tables.Contains("vendmast") Then DS.Tables("vendmast").Rows.Clear()
            MyGridSelect1.DataSource = Nothing
            MyGridSelect1.Rows.Clear()
            txtVendSearch.Text = ""
            txtVendSearch.Focus()
        End If
    End Sub
    ''' <summary>
    ''' er is a grid row index, so the vendor is read from the table's default view, which the grid
    ''' is bound to and which a click on a column header sorts.
    ''' </summary>
    Private Sub MyGridSelect1_UserSelect(ByVal er As Integer) Handles MyGridSelect1.UserSelect
        Dim vendnum As String
        Dim vendname As String
        Dim vendtype As String
        vendnum = DS.Tables("vendmast").DefaultView(er)("vendnum")
        vendname = DS.Tables("vendmast").DefaultView(er)("vendname")
        vendtype = DS.Tables("vendmast").DefaultView(er)("vendtype")


        RaiseEvent UserSelect(vendnum, vendname, vendtype)
    End Sub
    Private Sub txtVendSearch_UsrEscape(ByVal Ctrl As Object) Handles txtVendSearch.UsrEscape
        RaiseEvent UserEscape()
    End Sub
    ''' <summary>
    ''' The event is raised before Close, so handlers run while the dialog is still open.
    ''' </summary>
    Private Sub btnNewVend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNewVend.Click
        RaiseEvent UserWantsNewVend(e)
        Me.Close()
    End Sub
End Class
