Public Class ButtonEx
    Inherits Button
    ''' <summary>
    ''' When True, OnClick swallows exactly one click and clears the flag again.
    ''' </summary>
    Private IgnoreClick As Boolean = False
    Private IgnoreEnableChange As Boolean = False
    Public Event UsrSelected(ByVal er As Object)
    Public Event UserEsc(ByVal er As Object)
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Private IgnoreOnEvents As Boolean = False

    ''' <summary>
    ''' Returns the button to a disabled starting state. IgnoreEnableChange is held True around the
    ''' Enabled change so OnEnabledChanged skips its refresh. The empty Tag means a later lost focus
    ''' does not disable it again.
    ''' </summary>
    Protected Friend Sub PreSet()

        IgnoreEnableChange = True
        Me.Enabled = False
        Me.BackgroundImageLayout = ImageLayout.Stretch
        Me.Tag = ""
        IgnoreEnableChange = False
        IgnoreOnEvents = False
    End Sub
    ''' <summary>
    ''' Raises UsrSelected with the button itself and never calls the base OnClick, so ordinary
    ''' Click handlers are not raised.
    ''' </summary>
    Protected Overrides Sub OnClick(e As EventArgs)
        If IgnoreClick = True Then
            IgnoreClick = False
            Return
        End If
        RaiseEvent UsrSelected(Me)

    End Sub
    Protected Overrides Sub OnEnabledChanged(ByVal e As System.EventArgs)
        MyBase.OnEnabledChanged(e)

        If IgnoreOnEvents = True Then
            Return
        End If

        If IgnoreEnableChange = True Then Return
        Me.BackgroundImageLayout = ImageLayout.Stretch
        Refresh()
    End Sub
    Protected Overrides Sub OnGotFocus(e As EventArgs)
        MyBase.OnGotFocus(e)
        If IgnoreOnEvents = True Then
            Return
        End If
    End Sub
    Protected Overrides Sub OnLostFocus(e As EventArgs)
        MyBase.OnLostFocus(e)

        If IgnoreOnEvents = True Then
            Return
        End If

        ' A button tagged "Active" disables itself as soon as it loses focus, without repainting.
        If CStr(Me.Tag) = "Active" Then
            Me.Enabled = False
            Return
        End If
        Refresh()
    End Sub
    ''' <summary>
    ''' Enter and Escape are marked handled only after the base handler has run, and only Escape
    ''' raises UserEsc.
    ''' </summary>
    Protected Overrides Sub OnKeyUp(kevent As KeyEventArgs)
        MyBase.OnKeyUp(kevent)
        If kevent.KeyCode = Keys.Enter Then
            kevent.Handled = True
            kevent.SuppressKeyPress = True
        End If
        If kevent.KeyCode = Keys.Escape Then
            kevent.Handled = True
            kevent.SuppressKeyPress = True
            RaiseEvent UserEsc(Me)
        End If
    End Sub

    Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(0, 0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        Me.ResumeLayout(False)

    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

    End Sub
End Class
