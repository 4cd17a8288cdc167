<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgTimeClockTree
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
        Me.pnlTreeView = New System.Windows.Forms.Panel
        Me.TV1 = New System.Windows.Forms.TreeView
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.btn4 = New System.Windows.Forms.Button
        Me.btn5 = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.btn9 = New System.Windows.Forms.Button
        Me.btn8 = New System.Windows.Forms.Button
        Me.btn7 = New System.Windows.Forms.Button
        Me.btn6 = New System.Windows.Forms.Button
        Me.btn3 = New System.Windows.Forms.Button
        Me.btn1 = New System.Windows.Forms.Button
        Me.btn2 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnViewAllOpen = New System.Windows.Forms.Button
        Me.cmdLogSelected = New System.Windows.Forms.Button
        Me.pnlTreeView.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlTreeView
        '
        Me.pnlTreeView.Controls.Add(Me.TV1)
        Me.pnlTreeView.Location = New System.Drawing.Point(223, 74)
        Me.pnlTreeView.Name = "pnlTreeView"
        Me.pnlTreeView.Size = New System.Drawing.Size(532, 455)
        Me.pnlTreeView.TabIndex = 38
        '
        'TV1
        '
        Me.TV1.CheckBoxes = True
        Me.TV1.Location = New System.Drawing.Point(10, 14)
        Me.TV1.Name = "TV1"
        Me.TV1.Size = New System.Drawing.Size(509, 441)
        Me.TV1.TabIndex = 0
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.White
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.btn4)
        Me.Panel2.Controls.Add(Me.btn5)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.btn9)
        Me.Panel2.Controls.Add(Me.btn8)
        Me.Panel2.Controls.Add(Me.btn7)
        Me.Panel2.Controls.Add(Me.btn6)
        Me.Panel2.Controls.Add(Me.btn3)
        Me.Panel2.Controls.Add(Me.btn1)
        Me.Panel2.Controls.Add(Me.btn2)
        Me.Panel2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.Location = New System.Drawing.Point(9, 12)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(173, 517)
        Me.Panel2.TabIndex = 36
        '
        'btn4
        '
        Me.btn4.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btn4.Location = New System.Drawing.Point(2, 187)
        Me.btn4.Name = "btn4"
        Me.btn4.Size = New System.Drawing.Size(164, 50)
        Me.btn4.TabIndex = 9
        Me.btn4.Tag = "4"
        Me.btn4.Text = "END OF DAY"
        Me.btn4.UseVisualStyleBackColor = False
        '
        'btn5
        '
        Me.btn5.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btn5.Location = New System.Drawing.Point(2, 240)
        Me.btn5.Name = "btn5"
        Me.btn5.Size = New System.Drawing.Size(164, 50)
        Me.btn5.TabIndex = 8
        Me.btn5.Tag = "5"
        Me.btn5.Text = "LOG ON TO WORK ORDER"
        Me.btn5.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(25, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(119, 13)
        Me.Label8.TabIndex = 7
        Me.Label8.Text = "STATUS BUTTONS"
        '
        'btn9
        '
        Me.btn9.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btn9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn9.ForeColor = System.Drawing.Color.Black
        Me.btn9.Location = New System.Drawing.Point(2, 452)
        Me.btn9.Name = "btn9"
        Me.btn9.Size = New System.Drawing.Size(164, 56)
        Me.btn9.TabIndex = 6
        Me.btn9.Tag = "9"
        Me.btn9.Text = "NO CHANGES EXIT LOGIN WINDOW"
        Me.btn9.UseVisualStyleBackColor = False
        '
        'btn8
        '
        Me.btn8.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btn8.Location = New System.Drawing.Point(2, 399)
        Me.btn8.Name = "btn8"
        Me.btn8.Size = New System.Drawing.Size(164, 50)
        Me.btn8.TabIndex = 5
        Me.btn8.Tag = "8"
        Me.btn8.Text = "ADMIN. SERVICES"
        Me.btn8.UseVisualStyleBackColor = False
        '
        'btn7
        '
        Me.btn7.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btn7.Location = New System.Drawing.Point(2, 346)
        Me.btn7.Name = "btn7"
        Me.btn7.Size = New System.Drawing.Size(164, 50)
        Me.btn7.TabIndex = 4
        Me.btn7.Tag = "7"
        Me.btn7.Text = "   VEH. DELIVERY    MOVING CARS"
        Me.btn7.UseVisualStyleBackColor = False
        '
        'btn6
        '
        Me.btn6.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btn6.Location = New System.Drawing.Point(2, 293)
        Me.btn6.Name = "btn6"
        Me.btn6.Size = New System.Drawing.Size(164, 50)
        Me.btn6.TabIndex = 3
        Me.btn6.Tag = "6"
        Me.btn6.Text = "   CLEAN SHOP      BLDG. MAINT."
        Me.btn6.UseVisualStyleBackColor = False
        '
        'btn3
        '
        Me.btn3.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btn3.Location = New System.Drawing.Point(2, 134)
        Me.btn3.Name = "btn3"
        Me.btn3.Size = New System.Drawing.Size(164, 50)
        Me.btn3.TabIndex = 2
        Me.btn3.Tag = "3"
        Me.btn3.Text = "BACK FROM LUNCH"
        Me.btn3.UseVisualStyleBackColor = False
        '
        'btn1
        '
        Me.btn1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btn1.Location = New System.Drawing.Point(2, 28)
        Me.btn1.Name = "btn1"
        Me.btn1.Size = New System.Drawing.Size(164, 50)
        Me.btn1.TabIndex = 1
        Me.btn1.Tag = "1"
        Me.btn1.Text = "MORNING PUNCH"
        Me.btn1.UseVisualStyleBackColor = False
        '
        'btn2
        '
        Me.btn2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btn2.Location = New System.Drawing.Point(2, 81)
        Me.btn2.Name = "btn2"
        Me.btn2.Size = New System.Drawing.Size(164, 50)
        Me.btn2.TabIndex = 0
        Me.btn2.Tag = "2"
        Me.btn2.Text = "OUT FOR LUNCH"
        Me.btn2.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(297, 14)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(353, 57)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "CHANGE STATUS BY CLICKING ON A STATUS BUTTON OR BY EXPANDING A JOB TO REVEAL TAS" & _
            "KS AND THEN CLICKING ON ONE OR MORE TASKS."
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnViewAllOpen
        '
        Me.btnViewAllOpen.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnViewAllOpen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnViewAllOpen.Location = New System.Drawing.Point(233, 546)
        Me.btnViewAllOpen.Name = "btnViewAllOpen"
        Me.btnViewAllOpen.Size = New System.Drawing.Size(215, 30)
        Me.btnViewAllOpen.TabIndex = 40
        Me.btnViewAllOpen.Text = "View All Open Work Orders"
        Me.btnViewAllOpen.UseVisualStyleBackColor = False
        '
        'cmdLogSelected
        '
        Me.cmdLogSelected.BackColor = System.Drawing.Color.Red
        Me.cmdLogSelected.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdLogSelected.Location = New System.Drawing.Point(521, 546)
        Me.cmdLogSelected.Name = "cmdLogSelected"
        Me.cmdLogSelected.Size = New System.Drawing.Size(221, 30)
        Me.cmdLogSelected.TabIndex = 41
        Me.cmdLogSelected.Text = "LOG ON TO SELECTED TASKS"
        Me.cmdLogSelected.UseVisualStyleBackColor = False
        Me.cmdLogSelected.Visible = False
        '
        'dlgTimeClockTree
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(763, 606)
        Me.Controls.Add(Me.cmdLogSelected)
        Me.Controls.Add(Me.btnViewAllOpen)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.pnlTreeView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "dlgTimeClockTree"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "TimeClockAdder"
        Me.pnlTreeView.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlTreeView As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents btn9 As System.Windows.Forms.Button
    Friend WithEvents btn8 As System.Windows.Forms.Button
    Friend WithEvents btn7 As System.Windows.Forms.Button
    Friend WithEvents btn6 As System.Windows.Forms.Button
    Friend WithEvents btn3 As System.Windows.Forms.Button
    Friend WithEvents btn1 As System.Windows.Forms.Button
    Friend WithEvents btn2 As System.Windows.Forms.Button
    Friend WithEvents TV1 As System.Windows.Forms.TreeView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btn5 As System.Windows.Forms.Button
    Friend WithEvents btnViewAllOpen As System.Windows.Forms.Button
    Friend WithEvents cmdLogSelected As System.Windows.Forms.Button
    Friend WithEvents btn4 As System.Windows.Forms.Button
End Class
