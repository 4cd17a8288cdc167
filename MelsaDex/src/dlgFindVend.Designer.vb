<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgFindVend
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Label1 = New System.Windows.Forms.Label
        Me.MyGridSelect1 = New MyGridLibrary.MyGridSelect
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.txtVendSearch = New MyCtrlLibrary.MyNewTextBox
        Me.btnNewVend = New System.Windows.Forms.Button
        CType(Me.MyGridSelect1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label1.Location = New System.Drawing.Point(12, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(349, 18)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Enter any characters from vendor's name below:"
        '
        'MyGridSelect1
        '
        Me.MyGridSelect1.AllowUserToAddRows = False
        Me.MyGridSelect1.AllowUserToDeleteRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        Me.MyGridSelect1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.MyGridSelect1.BackgroundColor = System.Drawing.Color.GhostWhite
        Me.MyGridSelect1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MyGridSelect1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.MyGridSelect1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MyGridSelect1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3})
        Me.MyGridSelect1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.MyGridSelect1.EnableHeadersVisualStyles = False
        Me.MyGridSelect1.Location = New System.Drawing.Point(12, 49)
        Me.MyGridSelect1.MultiSelect = False
        Me.MyGridSelect1.Name = "MyGridSelect1"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MyGridSelect1.RowHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.MyGridSelect1.RowHeadersWidth = 30
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.RoyalBlue
        Me.MyGridSelect1.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.MyGridSelect1.RowTemplate.Height = 18
        Me.MyGridSelect1.Size = New System.Drawing.Size(364, 127)
        Me.MyGridSelect1.TabIndex = 5
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "vendnum"
        Me.Column1.HeaderText = "ID"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 50
        '
        'Column2
        '
        Me.Column2.DataPropertyName = "vendname"
        Me.Column2.HeaderText = "Vendor Name"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 160
        '
        'Column3
        '
        Me.Column3.HeaderText = "City"
        Me.Column3.Name = "Column3"
        '
        'txtVendSearch
        '
        Me.txtVendSearch.Location = New System.Drawing.Point(12, 23)
        Me.txtVendSearch.Name = "txtVendSearch"
        Me.txtVendSearch.Size = New System.Drawing.Size(232, 20)
        Me.txtVendSearch.TabIndex = 4
        '
        'btnNewVend
        '
        Me.btnNewVend.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.btnNewVend.Location = New System.Drawing.Point(262, 23)
        Me.btnNewVend.Name = "btnNewVend"
        Me.btnNewVend.Size = New System.Drawing.Size(114, 22)
        Me.btnNewVend.TabIndex = 6
        Me.btnNewVend.Text = "New Vendor"
        Me.btnNewVend.UseVisualStyleBackColor = False
        '
        'dlgFindVend
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(388, 188)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnNewVend)
        Me.Controls.Add(Me.MyGridSelect1)
        Me.Controls.Add(Me.txtVendSearch)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "dlgFindVend"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.MyGridSelect1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtVendSearch As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents MyGridSelect1 As MyGridLibrary.MyGridSelect
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnNewVend As System.Windows.Forms.Button
End Class
