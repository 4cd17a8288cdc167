Public Class MsgForm
    Public Event UsrEntry()
    Public Event UsrEscape()

    ''' <summary>
    ''' There is no Handles clause, so this runs only when attached with AddHandler.
    ''' </summary>
    Private Sub lblMyExit_Click(sender As Object, e As EventArgs)
        RaiseEvent UsrEscape()
    End Sub
End Class
