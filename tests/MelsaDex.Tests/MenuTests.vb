Public Class MenuTests
    <Fact>
    Public Sub MenuOpensScreensCentredOverItAndComesBackEnabled()
        Dim menu As New MelsaDex.frmSalesMain
        menu.Show()
        menu.Location = New Point(40, 30)
        ' A screen opened from the menu marks its button red and disables the menu; coming back
        ' to the menu undoes both and measures the screens' bounds where the menu now stands.
        OnTop(Of MelsaDex.frmItemsMenu)(Sub(m) m.Close())
        CallPrivate(menu, "btnItemsMenu_Click", menu, EventArgs.Empty)
        Assert.True(menu.Enabled)
        Assert.Equal(SystemColors.GradientInactiveCaption, menu.btnItemsMenu.BackColor)

        Assert.Equal(menu.RectangleToScreen(New Rectangle(menu.shapeMain.Location, menu.shapeMain.Size)), MelsaDex.GlobVariables.SecFrmBounds)
        For Each pair In {({menu.ThreeQtrSecFrmBounds, New MelsaDex.frmSalesOrder().Bounds}), ({menu.HalfSecFrmBounds, New MelsaDex.frmCustMast("frmSalesMain").Bounds})}
            Assert.Equal(pair(1).Size, pair(0).Size)
            Assert.InRange(pair(0).Left + pair(0).Width \ 2 - (menu.Left + menu.Width \ 2), -1, 1)
            Assert.InRange(pair(0).Top + pair(0).Height \ 2 - (menu.Top + menu.Height \ 2), -1, 1)
        Next
        menu.Close()
    End Sub

    ''' <summary>"View, Edit or Activate Estimates" with none saved: NO ESTIMATES, and the menu is back.</summary>
    <Fact>
    Public Sub MenuComesBackWhenThereIsNoEstimate()
        NewRunFolder()
        AnswerBoxes(DialogResult.OK)
        Dim menu As New MelsaDex.frmSalesMain
        menu.Show() : Pump()
        CallPrivate(menu, "btnEstimates_Click", menu, EventArgs.Empty)
        Pump()
        Assert.True(menu.Enabled)
        Assert.Equal(SystemColors.GradientInactiveCaption, menu.btnEstimates.BackColor)
        menu.Close()
    End Sub

    <Fact>
    Public Sub ExceptionFromAKeyInAModalScreenShowsTheDialogAndTheScreenGoesOn()
        NewRunFolder()
        ' Enter in the finder's empty list throws in its UserSelect, which the grid raises from ProcessCmdKey.
        ' The key goes to the grid through the message queue, as from the display (SendKeys needs a window manager).
        Dim post = GetType(Control).Assembly.GetType("System.Windows.Forms.XplatUI").GetMethods(BindingFlags.Static Or BindingFlags.NonPublic).First(Function(m) m.Name = "PostMessage" AndAlso m.GetParameters().Length = 4)
        OnTop(Of dlgFindVend)(Sub(d) post.Invoke(Nothing, {d.MyGridSelect1.Handle, [Enum].ToObject(post.GetParameters()(1).ParameterType, &H100), New IntPtr(Keys.Enter), IntPtr.Zero}))
        Dim shown As String = Nothing
        OnTop(Of ThreadExceptionDialog)(
            Sub(t)
                shown = String.Join(" ", t.Controls.Cast(Of Control)().Select(Function(c) c.Text))
                t.DialogResult = DialogResult.Ignore
            End Sub)
        OnTop(Of dlgFindVend)(Sub(d) d.Close())
        Dim result As DialogResult
        AfterStart(Sub() result = New dlgFindVend("ALL").ShowDialog())
        Assert.Equal(DialogResult.Cancel, result)
        Assert.Contains("Object reference not set", shown)
    End Sub
End Class
