<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgPayByEft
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
        Me.components = New System.ComponentModel.Container
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtVendNum = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtAmount = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtVendName = New MyCtrlLibrary.NoTabNewTextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtPmtDate = New MyCtrlLibrary.NoTabNewTextBox
        Me.MV1 = New System.Windows.Forms.MonthCalendar
        Me.cmbSelCard = New System.Windows.Forms.ComboBox
        Me.lblSelCard = New System.Windows.Forms.Label
        Me.lblPayBy = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.btnCanc = New System.Windows.Forms.Button
        Me.btnContinue = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label1.Location = New System.Drawing.Point(74, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(208, 46)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "   Click On Record Button of Item To Be Paid"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(28, 115)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 15)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "VendNum"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(177, 118)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(51, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Amount"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(28, 150)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(83, 15)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Vendor Name"
        '
        'txtVendNum
        '
        Me.txtVendNum.Location = New System.Drawing.Point(97, 112)
        Me.txtVendNum.Name = "txtVendNum"
        Me.txtVendNum.ReadOnly = True
        Me.txtVendNum.Size = New System.Drawing.Size(58, 21)
        Me.txtVendNum.TabIndex = 4
        '
        'txtAmount
        '
        Me.txtAmount.Location = New System.Drawing.Point(230, 114)
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.ReadOnly = True
        Me.txtAmount.Size = New System.Drawing.Size(87, 21)
        Me.txtAmount.TabIndex = 5
        '
        'txtVendName
        '
        Me.txtVendName.Location = New System.Drawing.Point(117, 147)
        Me.txtVendName.Name = "txtVendName"
        Me.txtVendName.ReadOnly = True
        Me.txtVendName.Size = New System.Drawing.Size(199, 21)
        Me.txtVendName.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(28, 187)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(139, 15)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Selected Payment Date"
        '
        'txtPmtDate
        '
        Me.txtPmtDate.Enabled = False
        Me.txtPmtDate.Location = New System.Drawing.Point(217, 187)
        Me.txtPmtDate.Name = "txtPmtDate"
        Me.txtPmtDate.Size = New System.Drawing.Size(99, 21)
        Me.txtPmtDate.TabIndex = 8
        '
        'MV1
        '
        Me.MV1.Enabled = False
        Me.MV1.Location = New System.Drawing.Point(67, 220)
        Me.MV1.Name = "MV1"
        Me.MV1.TabIndex = 9
        '
        'cmbSelCard
        '
        Me.cmbSelCard.Enabled = False
        Me.cmbSelCard.FormattingEnabled = True
        Me.cmbSelCard.Location = New System.Drawing.Point(171, 394)
        Me.cmbSelCard.Name = "cmbSelCard"
        Me.cmbSelCard.Size = New System.Drawing.Size(145, 23)
        Me.cmbSelCard.TabIndex = 10
        '
        'lblSelCard
        '
        Me.lblSelCard.AutoSize = True
        Me.lblSelCard.Location = New System.Drawing.Point(41, 397)
        Me.lblSelCard.Name = "lblSelCard"
        Me.lblSelCard.Size = New System.Drawing.Size(124, 15)
        Me.lblSelCard.TabIndex = 11
        Me.lblSelCard.Text = "Selected Credit Card"
        '
        'lblPayBy
        '
        Me.lblPayBy.Location = New System.Drawing.Point(41, 9)
        Me.lblPayBy.Name = "lblPayBy"
        Me.lblPayBy.Size = New System.Drawing.Size(114, 18)
        Me.lblPayBy.TabIndex = 15
        Me.lblPayBy.Text = "PAY BY EFT"
        '
        'btnCanc
        '
        Me.btnCanc.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnCanc.Location = New System.Drawing.Point(67, 428)
        Me.btnCanc.Name = "btnCanc"
        Me.btnCanc.Size = New System.Drawing.Size(88, 28)
        Me.btnCanc.TabIndex = 17
        Me.btnCanc.Text = "Cancel"
        Me.btnCanc.UseVisualStyleBackColor = False
        '
        'btnContinue
        '
        Me.btnContinue.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnContinue.Enabled = False
        Me.btnContinue.Location = New System.Drawing.Point(210, 428)
        Me.btnContinue.Name = "btnContinue"
        Me.btnContinue.Size = New System.Drawing.Size(84, 28)
        Me.btnContinue.TabIndex = 18
        Me.btnContinue.Text = "Continue"
        Me.btnContinue.UseVisualStyleBackColor = False
        '
        'dlgPayByEft
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(373, 468)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnContinue)
        Me.Controls.Add(Me.btnCanc)
        Me.Controls.Add(Me.lblPayBy)
        Me.Controls.Add(Me.lblSelCard)
        Me.Controls.Add(Me.cmbSelCard)
        Me.Controls.Add(Me.MV1)
        Me.Controls.Add(Me.txtPmtDate)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.txtVendName)
        Me.Controls.Add(Me.txtAmount)
        Me.Controls.Add(Me.txtVendNum)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "dlgPayByEft"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtVendNum As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtAmount As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtVendName As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtPmtDate As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents MV1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents cmbSelCard As System.Windows.Forms.ComboBox
    Friend WithEvents lblSelCard As System.Windows.Forms.Label
    Friend WithEvents lblPayBy As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents btnCanc As System.Windows.Forms.Button
    Friend WithEvents btnContinue As System.Windows.Forms.Button
End Class
