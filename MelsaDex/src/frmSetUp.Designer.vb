<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSetUp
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.btnCompanyData = New System.Windows.Forms.Button()
        Me.dgSetup = New MyGridLibrary.MyGridEdit()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.btnEMAIL = New System.Windows.Forms.Button()
        CType(Me.dgSetup, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCompanyData
        '
        Me.btnCompanyData.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.btnCompanyData.Location = New System.Drawing.Point(26, 50)
        Me.btnCompanyData.Name = "btnCompanyData"
        Me.btnCompanyData.Size = New System.Drawing.Size(207, 54)
        Me.btnCompanyData.TabIndex = 0
        Me.btnCompanyData.Text = "INFORMATION ABOUT YOUR COMPANY"
        Me.btnCompanyData.UseVisualStyleBackColor = False
        '
        'dgSetup
        '
        Me.dgSetup.AllowUserToAddRows = False
        Me.dgSetup.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        Me.dgSetup.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgSetup.BackgroundColor = System.Drawing.Color.GhostWhite
        Me.dgSetup.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.dgSetup.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgSetup.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        Me.dgSetup.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgSetup.EnableHeadersVisualStyles = False
        Me.dgSetup.Location = New System.Drawing.Point(427, 60)
        Me.dgSetup.MultiSelect = False
        Me.dgSetup.Name = "dgSetup"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgSetup.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgSetup.RowHeadersVisible = False
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.White
        Me.dgSetup.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.dgSetup.RowTemplate.Height = 18
        Me.dgSetup.Size = New System.Drawing.Size(284, 404)
        Me.dgSetup.TabIndex = 1
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "TXTSTR"
        Me.Column1.HeaderText = "ELEMENT"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column2
        '
        Me.Column2.DataPropertyName = "TXTSTR2"
        Me.Column2.HeaderText = "DATA"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 150
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.btnSave.Location = New System.Drawing.Point(427, 482)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(278, 28)
        Me.btnSave.TabIndex = 2
        Me.btnSave.Text = "SAVE CANGES"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'btnEMAIL
        '
        Me.btnEMAIL.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.btnEMAIL.Location = New System.Drawing.Point(26, 119)
        Me.btnEMAIL.Name = "btnEMAIL"
        Me.btnEMAIL.Size = New System.Drawing.Size(207, 54)
        Me.btnEMAIL.TabIndex = 3
        Me.btnEMAIL.Text = "INFORMATION ABOUT YOUR EMAIL (SMTP)"
        Me.btnEMAIL.UseVisualStyleBackColor = False
        '
        'frmSetUp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(825, 604)
        Me.Controls.Add(Me.btnEMAIL)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.dgSetup)
        Me.Controls.Add(Me.btnCompanyData)
        Me.Name = "frmSetUp"
        Me.Text = "frmSetUp"
        CType(Me.dgSetup, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnCompanyData As System.Windows.Forms.Button
    Friend WithEvents dgSetup As MyGridLibrary.MyGridEdit
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents btnEMAIL As System.Windows.Forms.Button
End Class
