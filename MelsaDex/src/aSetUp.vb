Public Class aSetUp

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

    End Sub

    ''' <summary>
    ''' Runs when focus moves into the chart-of-accounts tab page or any control on it, and shows a
    ''' message box.
    ''' </summary>
    Private Sub Accounts_Enter(sender As Object, e As EventArgs) Handles Accounts.Enter

        MsgBox("ACCOUNT")

    End Sub

    ''' <summary>
    ''' Fires only when the tab page itself takes focus, not its child controls.
    ''' </summary>
    Private Sub Accounts_GotFocus(sender As Object, e As EventArgs) Handles Accounts.GotFocus


        MsgBox("ACCOUNTS GOT FUC")
    End Sub
End Class
