<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgWriteChecks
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
        Me.cmbSelPrinter = New System.Windows.Forms.ComboBox()
        Me.cmdContnueChkPrint = New System.Windows.Forms.Button()
        Me.cmdCancelChkPrint = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'cmbSelPrinter
        '
        Me.cmbSelPrinter.FormattingEnabled = True
        Me.cmbSelPrinter.Location = New System.Drawing.Point(35, 41)
        Me.cmbSelPrinter.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmbSelPrinter.Name = "cmbSelPrinter"
        Me.cmbSelPrinter.Size = New System.Drawing.Size(245, 24)
        Me.cmbSelPrinter.TabIndex = 0
        '
        'cmdContnueChkPrint
        '
        Me.cmdContnueChkPrint.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.cmdContnueChkPrint.Location = New System.Drawing.Point(35, 86)
        Me.cmdContnueChkPrint.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdContnueChkPrint.Name = "cmdContnueChkPrint"
        Me.cmdContnueChkPrint.Size = New System.Drawing.Size(245, 37)
        Me.cmdContnueChkPrint.TabIndex = 5
        Me.cmdContnueChkPrint.Text = "Continue With Check Print"
        Me.cmdContnueChkPrint.UseVisualStyleBackColor = False
        '
        'cmdCancelChkPrint
        '
        Me.cmdCancelChkPrint.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.cmdCancelChkPrint.Location = New System.Drawing.Point(35, 144)
        Me.cmdCancelChkPrint.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.cmdCancelChkPrint.Name = "cmdCancelChkPrint"
        Me.cmdCancelChkPrint.Size = New System.Drawing.Size(245, 38)
        Me.cmdCancelChkPrint.TabIndex = 6
        Me.cmdCancelChkPrint.Text = "Cancel Check Print"
        Me.cmdCancelChkPrint.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(39, 21)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(102, 16)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Select Check Printer"
        '
        'dlgWriteChecks
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 16.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(308, 197)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdCancelChkPrint)
        Me.Controls.Add(Me.cmdContnueChkPrint)
        Me.Controls.Add(Me.cmbSelPrinter)
        Me.Font = New System.Drawing.Font("arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "dlgWriteChecks"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmbSelPrinter As System.Windows.Forms.ComboBox
    Friend WithEvents cmdContnueChkPrint As System.Windows.Forms.Button
    Friend WithEvents cmdCancelChkPrint As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
