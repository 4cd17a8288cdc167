<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEmplMast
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEmplMast))
        Me.dgEmployees1 = New MyGridLibrary.MyGridSelect
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rdoAll = New System.Windows.Forms.RadioButton
        Me.rdoActive = New System.Windows.Forms.RadioButton
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnExitIcon = New System.Windows.Forms.Button
        Me.txtEmplName = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtTimeCardName = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtAddress = New MyCtrlLibrary.NoTabNewTextBox
        Me.dgEmployees = New System.Windows.Forms.DataGridView
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        CType(Me.dgEmployees1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgEmployees, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dgEmployees1
        '
        Me.dgEmployees1.AllowUserToAddRows = False
        Me.dgEmployees1.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightCyan
        Me.dgEmployees1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgEmployees1.BackgroundColor = System.Drawing.Color.GhostWhite
        Me.dgEmployees1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.dgEmployees1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgEmployees1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column4})
        Me.dgEmployees1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgEmployees1.EnableHeadersVisualStyles = False
        Me.dgEmployees1.Location = New System.Drawing.Point(22, 60)
        Me.dgEmployees1.MultiSelect = False
        Me.dgEmployees1.Name = "dgEmployees1"
        Me.dgEmployees1.ReadOnly = True
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgEmployees1.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgEmployees1.RowHeadersWidth = 20
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.RoyalBlue
        Me.dgEmployees1.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.dgEmployees1.RowTemplate.Height = 18
        Me.dgEmployees1.Size = New System.Drawing.Size(327, 498)
        Me.dgEmployees1.TabIndex = 0
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "EMPNO"
        Me.Column1.HeaderText = "Emp No"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 35
        '
        'Column2
        '
        Me.Column2.DataPropertyName = "EmplName"
        Me.Column2.HeaderText = "Name"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 175
        '
        'Column4
        '
        Me.Column4.DataPropertyName = "TIMECARDNAME"
        Me.Column4.HeaderText = "Short Name"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 75
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rdoAll)
        Me.GroupBox1.Controls.Add(Me.rdoActive)
        Me.GroupBox1.Location = New System.Drawing.Point(102, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(246, 42)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        '
        'rdoAll
        '
        Me.rdoAll.AutoSize = True
        Me.rdoAll.Location = New System.Drawing.Point(130, 18)
        Me.rdoAll.Name = "rdoAll"
        Me.rdoAll.Size = New System.Drawing.Size(90, 17)
        Me.rdoAll.TabIndex = 1
        Me.rdoAll.Text = "All Employees"
        Me.rdoAll.UseVisualStyleBackColor = True
        '
        'rdoActive
        '
        Me.rdoActive.AutoSize = True
        Me.rdoActive.Location = New System.Drawing.Point(6, 18)
        Me.rdoActive.Name = "rdoActive"
        Me.rdoActive.Size = New System.Drawing.Size(109, 17)
        Me.rdoActive.TabIndex = 0
        Me.rdoActive.Text = "Active Employees"
        Me.rdoActive.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(18, 35)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(33, 23)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 3
        Me.PictureBox2.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(53, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(43, 13)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Select"
        '
        'btnExitIcon
        '
        Me.btnExitIcon.BackColor = System.Drawing.Color.Red
        Me.btnExitIcon.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExitIcon.ForeColor = System.Drawing.Color.White
        Me.btnExitIcon.Location = New System.Drawing.Point(755, 24)
        Me.btnExitIcon.Name = "btnExitIcon"
        Me.btnExitIcon.Size = New System.Drawing.Size(27, 27)
        Me.btnExitIcon.TabIndex = 92
        Me.btnExitIcon.Text = "X"
        Me.btnExitIcon.UseVisualStyleBackColor = False
        '
        'txtEmplName
        '
        Me.txtEmplName.Location = New System.Drawing.Point(381, 67)
        Me.txtEmplName.Name = "txtEmplName"
        Me.txtEmplName.ReadOnly = True
        Me.txtEmplName.Size = New System.Drawing.Size(206, 20)
        Me.txtEmplName.TabIndex = 93
        '
        'txtTimeCardName
        '
        Me.txtTimeCardName.Location = New System.Drawing.Point(382, 102)
        Me.txtTimeCardName.Name = "txtTimeCardName"
        Me.txtTimeCardName.Size = New System.Drawing.Size(204, 20)
        Me.txtTimeCardName.TabIndex = 94
        '
        'txtAddress
        '
        Me.txtAddress.Location = New System.Drawing.Point(383, 134)
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(202, 20)
        Me.txtAddress.TabIndex = 95
        '
        'dgEmployees
        '
        Me.dgEmployees.AllowUserToAddRows = False
        Me.dgEmployees.AllowUserToDeleteRows = False
        Me.dgEmployees.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgEmployees.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column3})
        Me.dgEmployees.Location = New System.Drawing.Point(412, 206)
        Me.dgEmployees.Name = "dgEmployees"
        Me.dgEmployees.ReadOnly = True
        Me.dgEmployees.Size = New System.Drawing.Size(326, 310)
        Me.dgEmployees.TabIndex = 96
        '
        'Column3
        '
        Me.Column3.DataPropertyName = "empno"
        Me.Column3.HeaderText = "Empl No"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'frmEmplMast
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(804, 584)
        Me.ControlBox = False
        Me.Controls.Add(Me.dgEmployees)
        Me.Controls.Add(Me.txtAddress)
        Me.Controls.Add(Me.txtTimeCardName)
        Me.Controls.Add(Me.txtEmplName)
        Me.Controls.Add(Me.btnExitIcon)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.dgEmployees1)
        Me.Name = "frmEmplMast"
        Me.Text = "EMPLOYEE MASTER FORM"
        CType(Me.dgEmployees1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgEmployees, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dgEmployees1 As MyGridLibrary.MyGridSelect
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rdoAll As System.Windows.Forms.RadioButton
    Friend WithEvents rdoActive As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnExitIcon As System.Windows.Forms.Button
    Friend WithEvents txtEmplName As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtTimeCardName As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtAddress As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgEmployees As System.Windows.Forms.DataGridView
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
