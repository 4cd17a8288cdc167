<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgDateRange
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.MC1 = New System.Windows.Forms.MonthCalendar()
        Me.txtStart = New MyCtrlLibrary.NoTabNewTextBox()
        Me.txtEnd = New MyCtrlLibrary.NoTabNewTextBox()
        Me.btnAccept = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(16, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 21)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Start"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(16, 71)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(47, 21)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "End"
        '
        'MC1
        '
        Me.MC1.Location = New System.Drawing.Point(161, 8)
        Me.MC1.Name = "MC1"
        Me.MC1.TabIndex = 2
        '
        'txtStart
        '
        Me.txtStart.Location = New System.Drawing.Point(19, 33)
        Me.txtStart.Name = "txtStart"
        Me.txtStart.Size = New System.Drawing.Size(114, 21)
        Me.txtStart.TabIndex = 3
        Me.txtStart.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtEnd
        '
        Me.txtEnd.Location = New System.Drawing.Point(19, 85)
        Me.txtEnd.Name = "txtEnd"
        Me.txtEnd.Size = New System.Drawing.Size(113, 21)
        Me.txtEnd.TabIndex = 4
        Me.txtEnd.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnAccept
        '
        Me.btnAccept.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnAccept.Location = New System.Drawing.Point(19, 139)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(111, 21)
        Me.btnAccept.TabIndex = 5
        Me.btnAccept.Text = "Accept"
        Me.btnAccept.UseVisualStyleBackColor = False
        '
        'dlgDateRange
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(409, 186)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.txtEnd)
        Me.Controls.Add(Me.txtStart)
        Me.Controls.Add(Me.MC1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "dlgDateRange"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MC1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents txtStart As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtEnd As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents btnAccept As System.Windows.Forms.Button
End Class
