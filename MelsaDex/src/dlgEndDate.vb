Public Class dlgEndDate
    Public Event RetDate(er As DateTime)
    Public Event Cancel(er As String)
    Private Transdate As DateTime

    ''' <summary>
    ''' SmartDate1 reports every entry, and only a valid date is written back, kept in Transdate and
    ''' sent to the caller through RetDate. An invalid date leaves the dialog open with focus back
    ''' on the entry.
    ''' </summary>
    Private Sub SmartDate1_ReturnDate(DateOut As Date, ValidDate As Boolean, Future As Boolean, BackDate As Boolean) Handles SmartDate1.ReturnDate
        If ValidDate = True Then
            SmartDate1.Text = DateOut
            Transdate = DateOut
            RaiseEvent RetDate(Transdate)
        Else
            MsgBox("Invalid Date")
            SmartDate1.Focus()
        End If
    End Sub

    Private Sub dlgEndDate_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    Private Sub btnCancel_Click(sender As Object, e As EventArgs) Handles btnCancel.Click
        ' Cancel always carries the fixed text "cncl". Nothing here closes the form, so the caller
        ' handling this event decides what happens next.
        RaiseEvent Cancel("cncl")
    End Sub
End Class
