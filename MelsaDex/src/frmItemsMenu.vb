Public Class frmItemsMenu
    Private WithEvents NewPart As dlgNewPart
    Private EditParts As dlgEditPart
    Private WithEvents EditPart As dlgEditPart
    Private PartsTraffic As dlgPartsTraffic
    Private UpdateInventory As dlgUpdateInv
    Private FreightItems As dlgFreightItems
    Private ServItems As dlgServItems

    ''' <summary>
    ''' Runs each time the menu regains focus, such as after a window opened from it closes. This
    ''' clears the red highlight and, through RecolorButtons, turns exit back on.
    ''' </summary>
    Private Sub frmItemsMenu_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        btnExitIcon.Visible = True
        RecolorButtons()
    End Sub

    ''' <summary>
    ''' Each menu button follows the same steps: reset the highlights, mark the chosen button red,
    ''' disable exit, then place the window over the screen position of pnlLocator (form Left plus
    ''' panel Left, so a form at Left 100 puts it at 100 + 540 = 640). Every window opens modally
    ''' (Mono gives no keys to a modeless form opened from this modal menu); exit stays disabled
    ''' until the window closes, when the Activated steps run (Mono raises no Activated then).
    ''' </summary>
    Private Sub btnEditParts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEditParts.Click
        RecolorButtons()
        btnEditParts.BackColor = Color.Red
        btnExitIcon.Enabled = False
        EditPart = New dlgEditPart
        EditPart.Left = Me.Left + pnlLocator.Left
        EditPart.Top = Me.Top + pnlLocator.Top
        EditPart.ShowDialog()
        frmItemsMenu_Activated(Me, e)

    End Sub

    Private Sub btnUpdateInventory_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdateInventory.Click
        RecolorButtons()
        btnUpdateInventory.BackColor = Color.Red
        btnExitIcon.Enabled = False
        EditPart = New dlgEditPart
        EditPart.Left = Me.Left + pnlLocator.Left
        EditPart.Top = Me.Top + pnlLocator.Top
        ' This is the same window as View / Edit Parts. TypeUse is set to "EditOnhand" before Show
        ' so the dialog already has it when it opens.
        EditPart.TypeUse = "EditOnhand"
        EditPart.ShowDialog()
        frmItemsMenu_Activated(Me, e)

    End Sub

    Private Sub btnPartsTraffic_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPartsTraffic.Click
        RecolorButtons()
        btnPartsTraffic.BackColor = Color.Red
        btnExitIcon.Enabled = False
        PartsTraffic = New dlgPartsTraffic
        PartsTraffic.Left = Me.Left + pnlLocator.Left
        PartsTraffic.Top = Me.Top + pnlLocator.Top
        PartsTraffic.ShowDialog()
        frmItemsMenu_Activated(Me, e)

    End Sub

    Private Sub btnAddParts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAddParts.Click
        RecolorButtons()
        btnAddParts.BackColor = Color.Red
        btnExitIcon.Enabled = False
        ' The dialog gets this form's name and three empty strings. Because NewPart is declared
        ' WithEvents, its UserEnterdNewPart event reaches the handler at the end of this class.
        NewPart = New dlgNewPart("frmItemsMenu", "", "", "")

        ' The owned dialog opens with ShowDialog, which blocks this handler until the dialog
        ' closes.
        AddOwnedForm(NewPart)
        NewPart.Left = Me.Left + pnlLocator.Left
        NewPart.Top = Me.Top + pnlLocator.Top

        NewPart.ShowDialog()
        NewPart.Dispose()
        frmItemsMenu_Activated(Me, e)

    End Sub

    Private Sub btnServices_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnServices.Click
        RecolorButtons()
        btnServices.BackColor = Color.Red
        btnExitIcon.Enabled = True
        ServItems = New dlgServItems

        AddOwnedForm(ServItems)
        ServItems.Left = Me.Left + pnlLocator.Left
        ServItems.Top = Me.Top + pnlLocator.Top

        ServItems.ShowDialog()
        ServItems.Dispose()
        frmItemsMenu_Activated(Me, e)
    End Sub

    Private Sub btnFreight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFreight.Click
        RecolorButtons()
        btnFreight.BackColor = Color.Red
        btnExitIcon.Enabled = True
        FreightItems = New dlgFreightItems

        AddOwnedForm(FreightItems)
        FreightItems.Left = Me.Left + pnlLocator.Left
        FreightItems.Top = Me.Top + pnlLocator.Top

        FreightItems.ShowDialog()
        FreightItems.Dispose()
        frmItemsMenu_Activated(Me, e)
    End Sub

    Private Sub btnExitIcon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExitIcon.Click
        ' Shows the frmSalesMain default instance before this menu closes.
        frmSalesMain.Show()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only highlights the button and disables exit; the next Activated or RecolorButtons call
    ''' turns exit back on.
    ''' </summary>
    Private Sub btnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPrint.Click
        RecolorButtons()
        btnPrint.BackColor = Color.Red
        btnExitIcon.Enabled = False
    End Sub

    ''' <summary>
    ''' Loops over top-level controls only. Every button except the exit button goes back to the
    ''' form's back colour. Exit is re-enabled at the end, so callers must disable it after this
    ''' call.
    ''' </summary>
    Private Sub RecolorButtons()
        Dim t As Control
        For Each t In Me.Controls

            If TypeOf t Is Button And t.Name <> "btnExitIcon" Then
                t.BackColor = SystemColors.GradientInactiveCaption
            End If

        Next
        btnExitIcon.Enabled = True
    End Sub

    Private Sub newpart_UserEnterdNewPart(ByVal er As String) Handles NewPart.UserEnterdNewPart

    End Sub

End Class
