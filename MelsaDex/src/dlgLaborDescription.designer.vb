<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgLaborDescription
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
        Me.MyGridSelect2 = New MyGridLibrary.MyGridSelect
        CType(Me.MyGridSelect2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MyGridSelect2
        '
        Me.MyGridSelect2.AllowUserToAddRows = False
        Me.MyGridSelect2.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        Me.MyGridSelect2.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.MyGridSelect2.BackgroundColor = System.Drawing.Color.GhostWhite
        Me.MyGridSelect2.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.MyGridSelect2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MyGridSelect2.ColumnHeadersVisible = False
        Me.MyGridSelect2.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.MyGridSelect2.EnableHeadersVisualStyles = False
        Me.MyGridSelect2.Location = New System.Drawing.Point(2, 12)
        Me.MyGridSelect2.MultiSelect = False
        Me.MyGridSelect2.Name = "MyGridSelect2"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.MyGridSelect2.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.MyGridSelect2.RowHeadersWidth = 20
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.RoyalBlue
        Me.MyGridSelect2.RowsDefaultCellStyle = DataGridViewCellStyle3
        Me.MyGridSelect2.RowTemplate.Height = 18
        Me.MyGridSelect2.Size = New System.Drawing.Size(350, 194)
        Me.MyGridSelect2.TabIndex = 2
        '
        'dlgLaborDescription
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(355, 218)
        Me.ControlBox = False
        Me.Controls.Add(Me.MyGridSelect2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "dlgLaborDescription"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.MyGridSelect2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents MyGridSelect2 As MyGridLibrary.MyGridSelect
End Class
