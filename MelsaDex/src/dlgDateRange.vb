''' <summary>
''' Fills the start and end boxes from alternating calendar clicks, marks in yellow the box the next
''' click fills, and on Accept hands both box texts to UserSelect handlers, then closes.
''' </summary>
Public Class dlgDateRange

    Public Event UserSelect(ByVal startdate, ByVal enddate)

    ''' <summary>
    ''' Any value other than "start" takes the end branch.
    ''' </summary>
    Private Mode As String = "start"

    Private Sub dlgDateRange_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        txtStart.BackColor = Color.Yellow
    End Sub

    Private Sub MC1_DateSelected(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles MC1.DateSelected
        If Mode = "start" Then
            ' Only the first day of the selection, e.Start, is used, converted to text.
            txtStart.Text = e.Start
            txtStart.BackColor = Color.White
            txtEnd.BackColor = Color.Yellow
            Mode = "end"
        Else
            txtEnd.Text = e.Start
            txtStart.BackColor = Color.Yellow
            txtEnd.BackColor = Color.White
            Mode = "start"
        End If

    End Sub

    Private Sub btnAccept_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAccept.Click
        ' Handlers run before Close, so they see both texts.
        RaiseEvent UserSelect(txtStart.Text, txtEnd.Text)
        Me.Close()
    End Sub
End Class
