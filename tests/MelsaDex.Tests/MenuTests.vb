Public Class MenuTests
    <Fact>
    Public Sub MenuOpensScreensCentredOverItsMainAreaAndComesBackEnabled()
        Dim menu As New MelsaDex.frmSalesMain
        menu.Show()
        menu.Location = New Point(40, 30)
        ' A screen opened from the menu marks its button red and disables the menu; coming back
        ' to the menu undoes both and measures the screens' bounds where the menu now stands.
        menu.btnCustInfo.BackColor = Color.Red
        menu.Enabled = False
        CallPrivate(menu, "sServiceMain_Activated", menu, EventArgs.Empty)
        Assert.True(menu.Enabled)
        Assert.Equal(SystemColors.GradientInactiveCaption, menu.btnCustInfo.BackColor)

        Dim area As Rectangle = menu.RectangleToScreen(New Rectangle(menu.shapeMain.Location, menu.shapeMain.Size))
        Assert.Equal(area, MelsaDex.GlobVariables.SecFrmBounds)
        For Each b In {menu.HalfSecFrmBounds, menu.ThreeQtrSecFrmBounds}
            Assert.InRange(b.Left + b.Width \ 2 - (area.Left + area.Width \ 2), -1, 1)
            Assert.InRange(b.Top + b.Height \ 2 - (area.Top + area.Height \ 2), -1, 1)
        Next
        Assert.Equal(area.Width \ 2, menu.HalfSecFrmBounds.Width)
        Assert.Equal(CInt(area.Height * 0.75), menu.ThreeQtrSecFrmBounds.Height)
        menu.Close()
    End Sub
End Class
