Imports System.Data.OleDb

Public Class dlgFindCust
    Public Event UserAction(er As String, selected As Boolean)
    Public Event UsrEscCustSearch()
    Public SrchString As String
    Private CMD As New OleDbCommand
    Private WithEvents DA As New OleDbDataAdapter
    Private SQ As String
    Private DS As New DataSet

    Private Sub dlgFindCust_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        txtCustSearch.Focus()
    End Sub

    ''' <summary>
    ''' Mono's Close leaves this finder open while its owner is a modal screen that has the
    ''' activation (under Mono the new order screen keeps it); .NET closes it, and so does this.
    ''' </summary>
    Protected Overrides Sub WndProc(ByRef m As Message)
        MyBase.WndProc(m)
        If m.Msg = &H10 AndAlso Not IsDisposed AndAlso Not Modal AndAlso Type.GetType("Mono.Runtime") IsNot Nothing Then Dispose()
    End Sub


    ''' <summary>
    ''' Escape closes the form before UsrEscCustSearch is raised, so handlers run after the close.
    ''' </summary>
    Private Sub txtCustSearch_KeyUp(sender As Object, e As KeyEventArgs) Handles txtCustSearch.KeyUp
        If e.KeyCode = Keys.Escape Then
            Me.Close()
            RaiseEvent UsrEscCustSearch()
        End If
    End Sub

    ''' <summary>
    ''' Each entry runs a new search. Rows are cleared first because Fill appends to an existing
    ''' CustMast table, and old results would otherwise pile up.
    ''' </summary>
    Private Sub txtCustSearch_UsrEntry(Ctrl As Object, er As String) Handles txtCustSearch.UsrEntry
        '.....fill grid
        If DS.Tables.Contains("CustMast") Then
            DS.Tables("CustMast").Rows.Clear()
        End If
        Using cnAR As OleDbConnection = GetConnection()
            cnAR.Open()
            SQ = "select * from custmast where billname like ?"

            Using DA As OleDbDataAdapter = GetDataAdapter(SQ, cnAR)
                ' Wrapping the text in % lets LIKE match it anywhere in billname. For example,
                ' "smi" matches "Goldsmith".
                DA.SelectCommand.Parameters.AddWithValue("?", "%" & txtCustSearch.Text & "%")
                DA.Fill(DS, "CustMast")
            End Using
        End Using
        ' "custmast" still finds the "CustMast" table because DataSet table lookup falls back to a
        ' case-insensitive match.
        If DS.Tables("custmast").Rows.Count = 0 Then
            MsgBox("No Match. Try Again OR Click NEW customer.")
            txtCustSearch.Text = ""
            txtCustSearch.Focus()
        Else
            MyGridSelect5.DataSource = DS.Tables("CustMast")
            MyGridSelect5.Rows(0).Selected = True
            MyGridSelect5.Focus()
            MyGridSelect5.CurrentCell = MyGridSelect5.Rows(0).Cells(0)
            SendKeys.Send("{LEFT}")
        End If


    End Sub

    ''' <summary>
    ''' er is a grid row index, so the customer is read from the row bound to it, which stays right
    ''' when the grid is sorted.
    ''' </summary>
    Private Sub MyGridSelect5_UserSelect(er As Integer) Handles MyGridSelect5.UserSelect
        RaiseEvent UserAction(CType(MyGridSelect5.Rows(er).DataBoundItem, DataRowView).Row.Item("custnum"), True)
    End Sub

    Private Sub MyGridSelect5_KeyUp(sender As Object, e As KeyEventArgs) Handles MyGridSelect5.KeyUp
        ' Escape in the grid empties the results and unbinds the grid, then returns focus to the
        ' search box for a new search.
        If e.KeyData = Keys.Escape Then
            DS.Tables("CUSTMAST").Rows.Clear()
            MyGridSelect5.DataSource = Nothing
            MyGridSelect5.Rows.Clear()
            txtCustSearch.Focus()
        End If
    End Sub
End Class
