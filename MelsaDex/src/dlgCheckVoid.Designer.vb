<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgCheckVoid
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnExitIcon = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblVendName = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblCheckAmt = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.dgGENLED = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnContinue = New System.Windows.Forms.Button()
        Me.pnlTypeVendor = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.rbCustomer = New System.Windows.Forms.RadioButton()
        Me.rbNotePayable = New System.Windows.Forms.RadioButton()
        Me.rbVendor = New System.Windows.Forms.RadioButton()
        Me.Label6 = New System.Windows.Forms.Label()
        CType(Me.dgGENLED, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlTypeVendor.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(21, 171)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(599, 182)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Label1"
        Me.Label1.Visible = False
        '
        'btnExitIcon
        '
        Me.btnExitIcon.BackColor = System.Drawing.Color.Red
        Me.btnExitIcon.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExitIcon.ForeColor = System.Drawing.Color.White
        Me.btnExitIcon.Location = New System.Drawing.Point(818, 17)
        Me.btnExitIcon.Name = "btnExitIcon"
        Me.btnExitIcon.Size = New System.Drawing.Size(27, 27)
        Me.btnExitIcon.TabIndex = 93
        Me.btnExitIcon.Text = "X"
        Me.btnExitIcon.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(215, 3)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 22)
        Me.Label2.TabIndex = 94
        Me.Label2.Text = "Vendor"
        '
        'lblVendName
        '
        Me.lblVendName.Location = New System.Drawing.Point(296, 3)
        Me.lblVendName.Name = "lblVendName"
        Me.lblVendName.Size = New System.Drawing.Size(143, 22)
        Me.lblVendName.TabIndex = 95
        Me.lblVendName.Text = "Label3"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(445, 3)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(92, 22)
        Me.Label5.TabIndex = 97
        Me.Label5.Text = "Check Amt."
        '
        'lblCheckAmt
        '
        Me.lblCheckAmt.Location = New System.Drawing.Point(543, 3)
        Me.lblCheckAmt.Name = "lblCheckAmt"
        Me.lblCheckAmt.Size = New System.Drawing.Size(77, 27)
        Me.lblCheckAmt.TabIndex = 98
        Me.lblCheckAmt.Text = "Label6"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(626, 25)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(186, 27)
        Me.Label7.TabIndex = 99
        Me.Label7.Text = "Invoices Paid With This Check"
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 15
        Me.ListBox1.Location = New System.Drawing.Point(626, 50)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(231, 304)
        Me.ListBox1.TabIndex = 100
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(69, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(156, 19)
        Me.Label3.TabIndex = 101
        Me.Label3.Text = "Orig Posting Offsets"
        '
        'dgGENLED
        '
        Me.dgGENLED.BackgroundColor = System.Drawing.Color.White
        Me.dgGENLED.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgGENLED.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3})
        Me.dgGENLED.Location = New System.Drawing.Point(72, 45)
        Me.dgGENLED.Name = "dgGENLED"
        Me.dgGENLED.ReadOnly = True
        Me.dgGENLED.Size = New System.Drawing.Size(494, 112)
        Me.dgGENLED.TabIndex = 102
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "actnum"
        Me.Column1.HeaderText = "Act Num"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        '
        'Column2
        '
        Me.Column2.DataPropertyName = "actname"
        Me.Column2.HeaderText = "Actname"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 225
        '
        'Column3
        '
        Me.Column3.DataPropertyName = "actval"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "C2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column3.HeaderText = "Amount"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'btnContinue
        '
        Me.btnContinue.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnContinue.Location = New System.Drawing.Point(386, 328)
        Me.btnContinue.Name = "btnContinue"
        Me.btnContinue.Size = New System.Drawing.Size(180, 25)
        Me.btnContinue.TabIndex = 103
        Me.btnContinue.Text = "Continue W/ Void"
        Me.btnContinue.UseVisualStyleBackColor = False
        '
        'pnlTypeVendor
        '
        Me.pnlTypeVendor.BackColor = System.Drawing.Color.Pink
        Me.pnlTypeVendor.Controls.Add(Me.Label6)
        Me.pnlTypeVendor.Controls.Add(Me.Label4)
        Me.pnlTypeVendor.Controls.Add(Me.rbCustomer)
        Me.pnlTypeVendor.Controls.Add(Me.rbNotePayable)
        Me.pnlTypeVendor.Controls.Add(Me.rbVendor)
        Me.pnlTypeVendor.Location = New System.Drawing.Point(72, 182)
        Me.pnlTypeVendor.Name = "pnlTypeVendor"
        Me.pnlTypeVendor.Size = New System.Drawing.Size(259, 143)
        Me.pnlTypeVendor.TabIndex = 104
        Me.pnlTypeVendor.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(29, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(155, 15)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Check originally issued to:"
        '
        'rbCustomer
        '
        Me.rbCustomer.AutoSize = True
        Me.rbCustomer.Location = New System.Drawing.Point(14, 86)
        Me.rbCustomer.Name = "rbCustomer"
        Me.rbCustomer.Size = New System.Drawing.Size(145, 19)
        Me.rbCustomer.TabIndex = 2
        Me.rbCustomer.TabStop = True
        Me.rbCustomer.Text = "Customer - as refund"
        Me.rbCustomer.UseVisualStyleBackColor = True
        '
        'rbNotePayable
        '
        Me.rbNotePayable.AutoSize = True
        Me.rbNotePayable.Location = New System.Drawing.Point(14, 61)
        Me.rbNotePayable.Name = "rbNotePayable"
        Me.rbNotePayable.Size = New System.Drawing.Size(225, 19)
        Me.rbNotePayable.TabIndex = 1
        Me.rbNotePayable.TabStop = True
        Me.rbNotePayable.Text = "Note Pbl or Credit Card Pbl Account"
        Me.rbNotePayable.UseVisualStyleBackColor = True
        '
        'rbVendor
        '
        Me.rbVendor.AutoSize = True
        Me.rbVendor.Location = New System.Drawing.Point(14, 36)
        Me.rbVendor.Name = "rbVendor"
        Me.rbVendor.Size = New System.Drawing.Size(65, 19)
        Me.rbVendor.TabIndex = 0
        Me.rbVendor.TabStop = True
        Me.rbVendor.Text = "Vendor"
        Me.rbVendor.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Red
        Me.Label6.Location = New System.Drawing.Point(41, 117)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(162, 17)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "SELECT ONE"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dlgCheckVoid
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(882, 373)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlTypeVendor)
        Me.Controls.Add(Me.btnContinue)
        Me.Controls.Add(Me.dgGENLED)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lblCheckAmt)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblVendName)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnExitIcon)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "dlgCheckVoid"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.dgGENLED, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlTypeVendor.ResumeLayout(False)
        Me.pnlTypeVendor.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnExitIcon As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblVendName As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblCheckAmt As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dgGENLED As System.Windows.Forms.DataGridView
    Friend WithEvents btnContinue As System.Windows.Forms.Button
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents pnlTypeVendor As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents rbCustomer As System.Windows.Forms.RadioButton
    Friend WithEvents rbNotePayable As System.Windows.Forms.RadioButton
    Friend WithEvents rbVendor As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
