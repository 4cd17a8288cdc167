<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SQL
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
        Me.dgSQL = New System.Windows.Forms.DataGridView
        Me.txtSql = New System.Windows.Forms.TextBox
        Me.runsql = New System.Windows.Forms.Button
        Me.lblMyExit = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        CType(Me.dgSQL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgSQL
        '
        Me.dgSQL.AllowUserToAddRows = False
        Me.dgSQL.BackgroundColor = System.Drawing.Color.White
        Me.dgSQL.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgSQL.Location = New System.Drawing.Point(30, 146)
        Me.dgSQL.Name = "dgSQL"
        Me.dgSQL.Size = New System.Drawing.Size(1213, 422)
        Me.dgSQL.TabIndex = 0
        '
        'txtSql
        '
        Me.txtSql.Location = New System.Drawing.Point(31, 82)
        Me.txtSql.Name = "txtSql"
        Me.txtSql.Size = New System.Drawing.Size(1212, 20)
        Me.txtSql.TabIndex = 1
        '
        'runsql
        '
        Me.runsql.Location = New System.Drawing.Point(480, 110)
        Me.runsql.Name = "runsql"
        Me.runsql.Size = New System.Drawing.Size(98, 25)
        Me.runsql.TabIndex = 2
        Me.runsql.Text = "Run Sql"
        Me.runsql.UseVisualStyleBackColor = True
        '
        'lblMyExit
        '
        Me.lblMyExit.BackColor = System.Drawing.Color.Red
        Me.lblMyExit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMyExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMyExit.ForeColor = System.Drawing.Color.White
        Me.lblMyExit.Location = New System.Drawing.Point(1209, 28)
        Me.lblMyExit.Name = "lblMyExit"
        Me.lblMyExit.Size = New System.Drawing.Size(22, 23)
        Me.lblMyExit.TabIndex = 34
        Me.lblMyExit.Text = "X"
        Me.lblMyExit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(95, 112)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(219, 13)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "text that you enter is auto copied to clipboard"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(323, 43)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(111, 27)
        Me.Button1.TabIndex = 36
        Me.Button1.Text = "Link DS.TASKS"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(469, 43)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(132, 28)
        Me.Button2.TabIndex = 37
        Me.Button2.Text = "Link DS TASK DETAILS"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(630, 43)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(107, 25)
        Me.Button3.TabIndex = 38
        Me.Button3.Text = "link DS PARTS"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumericUpDown1.Location = New System.Drawing.Point(743, 47)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(49, 20)
        Me.NumericUpDown1.TabIndex = 41
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(833, 111)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(111, 22)
        Me.Button4.TabIndex = 42
        Me.Button4.Text = "SaveChanges"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(605, 114)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(154, 20)
        Me.Button5.TabIndex = 43
        Me.Button5.Text = "Execute Non Query SQL"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'SQL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(1286, 608)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblMyExit)
        Me.Controls.Add(Me.runsql)
        Me.Controls.Add(Me.txtSql)
        Me.Controls.Add(Me.dgSQL)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "SQL"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.dgSQL, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgSQL As System.Windows.Forms.DataGridView
    Friend WithEvents txtSql As System.Windows.Forms.TextBox
    Friend WithEvents runsql As System.Windows.Forms.Button
    Friend WithEvents lblMyExit As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents NumericUpDown1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
End Class
