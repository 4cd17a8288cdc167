<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgUpdateInv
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtOldInv = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtUnitMeas = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtNewInventory = New MyCtrlLibrary.MyNewTextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtPartNum = New MyCtrlLibrary.NoTabNewTextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 282)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Current Inventory"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 310)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(87, 15)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "New Inventory"
        '
        'txtOldInv
        '
        Me.txtOldInv.Location = New System.Drawing.Point(134, 276)
        Me.txtOldInv.Name = "txtOldInv"
        Me.txtOldInv.Size = New System.Drawing.Size(77, 21)
        Me.txtOldInv.TabIndex = 4
        '
        'txtUnitMeas
        '
        Me.txtUnitMeas.Location = New System.Drawing.Point(235, 276)
        Me.txtUnitMeas.Name = "txtUnitMeas"
        Me.txtUnitMeas.Size = New System.Drawing.Size(131, 21)
        Me.txtUnitMeas.TabIndex = 5
        '
        'txtNewInventory
        '
        Me.txtNewInventory.Location = New System.Drawing.Point(133, 310)
        Me.txtNewInventory.Name = "txtNewInventory"
        Me.txtNewInventory.Size = New System.Drawing.Size(77, 21)
        Me.txtNewInventory.TabIndex = 6
        Me.txtNewInventory.Tag = "N"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(12, 248)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(79, 15)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Part Number"
        '
        'txtPartNum
        '
        Me.txtPartNum.Location = New System.Drawing.Point(133, 242)
        Me.txtPartNum.Name = "txtPartNum"
        Me.txtPartNum.Size = New System.Drawing.Size(147, 21)
        Me.txtPartNum.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.ForeColor = System.Drawing.Color.Red
        Me.Label4.Location = New System.Drawing.Point(4, 356)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(372, 23)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "When finished, press Escape while cursor in Part Number Field."
        '
        'dlgUpdateInv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(388, 410)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtPartNum)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtNewInventory)
        Me.Controls.Add(Me.txtUnitMeas)
        Me.Controls.Add(Me.txtOldInv)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "dlgUpdateInv"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtOldInv As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtUnitMeas As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtNewInventory As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtPartNum As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
