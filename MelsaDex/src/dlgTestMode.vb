Public Class dlgTestMode

    ''' <summary>
    ''' Runs on every showing of the dialog; when TestMode is already False, nothing changes.
    ''' </summary>
    Private Sub dlgTestMode_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown

        If TestMode Then
            TestMode = False
            ' The colour reset sits inside the same branch, so it happens only when TestMode was
            ' True.
            frmSalesMain.buttonholder.BackColor = SystemColors.GradientInactiveCaption
        End If

    End Sub
End Class
