<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgPartsTraffic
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
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.dgTraffic = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.txtPartNum = New System.Windows.Forms.TextBox()
        Me.btnAnother = New System.Windows.Forms.Button()
        Me.btnExitIcon = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtCurInv = New System.Windows.Forms.TextBox()
        CType(Me.dgTraffic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgTraffic
        '
        Me.dgTraffic.AllowUserToAddRows = False
        Me.dgTraffic.AllowUserToDeleteRows = False
        Me.dgTraffic.BackgroundColor = System.Drawing.Color.White
        Me.dgTraffic.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgTraffic.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column4, Me.Column2, Me.Column3, Me.Column5, Me.Column6})
        Me.dgTraffic.Location = New System.Drawing.Point(7, 42)
        Me.dgTraffic.Name = "dgTraffic"
        Me.dgTraffic.ReadOnly = True
        Me.dgTraffic.RowHeadersVisible = False
        Me.dgTraffic.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.dgTraffic.Size = New System.Drawing.Size(440, 337)
        Me.dgTraffic.TabIndex = 1
        Me.dgTraffic.Visible = False
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "transdate"
        Me.Column1.HeaderText = "Transdate"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 70
        '
        'Column4
        '
        Me.Column4.DataPropertyName = "vendname"
        Me.Column4.HeaderText = "Vendor"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        '
        'Column2
        '
        Me.Column2.DataPropertyName = "transtype"
        Me.Column2.HeaderText = "Type Trans"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 80
        '
        'Column3
        '
        Me.Column3.DataPropertyName = "RefNum"
        Me.Column3.HeaderText = "Ref Num"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 65
        '
        'Column5
        '
        Me.Column5.DataPropertyName = "countchange"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column5.HeaderText = "Count Change"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 50
        '
        'Column6
        '
        Me.Column6.DataPropertyName = "costea"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle6.Format = "C2"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column6.HeaderText = "Cost Ea."
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 60
        '
        'txtDescription
        '
        Me.txtDescription.Location = New System.Drawing.Point(129, 12)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.ReadOnly = True
        Me.txtDescription.Size = New System.Drawing.Size(215, 20)
        Me.txtDescription.TabIndex = 2
        '
        'txtPartNum
        '
        Me.txtPartNum.Location = New System.Drawing.Point(7, 12)
        Me.txtPartNum.Name = "txtPartNum"
        Me.txtPartNum.ReadOnly = True
        Me.txtPartNum.Size = New System.Drawing.Size(116, 20)
        Me.txtPartNum.TabIndex = 3
        Me.txtPartNum.Visible = False
        '
        'btnAnother
        '
        Me.btnAnother.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnAnother.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAnother.Location = New System.Drawing.Point(350, 10)
        Me.btnAnother.Name = "btnAnother"
        Me.btnAnother.Size = New System.Drawing.Size(60, 25)
        Me.btnAnother.TabIndex = 4
        Me.btnAnother.Text = "Another"
        Me.btnAnother.UseVisualStyleBackColor = False
        Me.btnAnother.Visible = False
        '
        'btnExitIcon
        '
        Me.btnExitIcon.BackColor = System.Drawing.Color.Red
        Me.btnExitIcon.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExitIcon.ForeColor = System.Drawing.Color.White
        Me.btnExitIcon.Location = New System.Drawing.Point(416, 8)
        Me.btnExitIcon.Name = "btnExitIcon"
        Me.btnExitIcon.Size = New System.Drawing.Size(27, 27)
        Me.btnExitIcon.TabIndex = 92
        Me.btnExitIcon.Text = "X"
        Me.btnExitIcon.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(244, 387)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 13)
        Me.Label1.TabIndex = 93
        Me.Label1.Text = "Current Inventory"
        '
        'txtCurInv
        '
        Me.txtCurInv.Location = New System.Drawing.Point(350, 386)
        Me.txtCurInv.Name = "txtCurInv"
        Me.txtCurInv.Size = New System.Drawing.Size(92, 20)
        Me.txtCurInv.TabIndex = 94
        Me.txtCurInv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dlgPartsTraffic
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(455, 410)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtCurInv)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnExitIcon)
        Me.Controls.Add(Me.btnAnother)
        Me.Controls.Add(Me.txtPartNum)
        Me.Controls.Add(Me.txtDescription)
        Me.Controls.Add(Me.dgTraffic)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "dlgPartsTraffic"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.dgTraffic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgTraffic As System.Windows.Forms.DataGridView
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents txtPartNum As System.Windows.Forms.TextBox
    Friend WithEvents btnAnother As System.Windows.Forms.Button
    Friend WithEvents btnExitIcon As System.Windows.Forms.Button
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtCurInv As System.Windows.Forms.TextBox
End Class
