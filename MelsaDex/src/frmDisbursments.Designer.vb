<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDisbursments
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' .NET disposes the owned pay-by dialog with the form; Mono leaves it on screen.
            If disposing Then Array.ForEach(OwnedForms, Sub(owned) owned.Dispose())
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
        Dim DataGridViewCellStyle26 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle27 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle28 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle28 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle29 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle30 = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lblIns = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lblValid = New System.Windows.Forms.Label()
        Me.dgVchrMast = New MyGridLibrary.MyGridUnMofified()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtSigCode = New MyCtrlLibrary.NoTabNewTextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtCheckNum = New MyCtrlLibrary.NoTabNewTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtPayNowVal = New MyCtrlLibrary.NoTabNewTextBox()
        Me.NoTabNewTextBox4 = New MyCtrlLibrary.NoTabNewTextBox()
        Me.SmartDate1 = New MyCtrlLibrary.SmartDate()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnEFT = New System.Windows.Forms.Button()
        Me.btnBackToPbls = New System.Windows.Forms.Button()
        Me.btnPayByCC = New System.Windows.Forms.Button()
        Me.btnExitIcon = New System.Windows.Forms.Button()
        Me.lblOverlay = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnPost = New System.Windows.Forms.Button()
        Me.PB1 = New System.Windows.Forms.ProgressBar()
        CType(Me.dgVchrMast, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblIns
        '
        Me.lblIns.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIns.Location = New System.Drawing.Point(99, 54)
        Me.lblIns.Name = "lblIns"
        Me.lblIns.Size = New System.Drawing.Size(565, 58)
        Me.lblIns.TabIndex = 1
        Me.lblIns.Text = "Click on record button to toggle status between PENDING and PAYNOW. When you clic" & _
            "k Print Checks, all with a status of PAYNOW will be printed."
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(17, 406)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(238, 31)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "For Auto Signiture, enter check sig code:"
        '
        'lblValid
        '
        Me.lblValid.AutoSize = True
        Me.lblValid.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblValid.ForeColor = System.Drawing.Color.Red
        Me.lblValid.Location = New System.Drawing.Point(296, 430)
        Me.lblValid.Name = "lblValid"
        Me.lblValid.Size = New System.Drawing.Size(43, 15)
        Me.lblValid.TabIndex = 4
        Me.lblValid.Text = "Invalid"
        '
        'dgVchrMast
        '
        Me.dgVchrMast.AllowUserToAddRows = False
        Me.dgVchrMast.AllowUserToDeleteRows = False
        DataGridViewCellStyle26.BackColor = System.Drawing.Color.White
        Me.dgVchrMast.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle26
        Me.dgVchrMast.BackgroundColor = System.Drawing.Color.GhostWhite
        Me.dgVchrMast.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle27.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle27.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle27.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle27.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle27.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle27.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgVchrMast.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle27
        Me.dgVchrMast.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgVchrMast.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column7, Me.Column8})
        Me.dgVchrMast.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgVchrMast.EnableHeadersVisualStyles = False
        Me.dgVchrMast.Location = New System.Drawing.Point(102, 128)
        Me.dgVchrMast.MultiSelect = False
        Me.dgVchrMast.Name = "dgVchrMast"
        Me.dgVchrMast.ReadOnly = True
        DataGridViewCellStyle28.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle28.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle28.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle28.SelectionBackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle28.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle28.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgVchrMast.RowHeadersDefaultCellStyle = DataGridViewCellStyle28
        DataGridViewCellStyle29.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle29.SelectionBackColor = System.Drawing.Color.RoyalBlue
        Me.dgVchrMast.RowsDefaultCellStyle = DataGridViewCellStyle29
        Me.dgVchrMast.RowTemplate.Height = 18
        Me.dgVchrMast.Size = New System.Drawing.Size(708, 446)
        Me.dgVchrMast.TabIndex = 5
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "status"
        Me.Column1.HeaderText = "Status"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 80
        '
        'Column2
        '
        Me.Column2.DataPropertyName = "vchrnum"
        Me.Column2.HeaderText = "Voucher"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        Me.Column2.Width = 80
        '
        'Column3
        '
        Me.Column3.DataPropertyName = "vendname"
        Me.Column3.HeaderText = "Vendor Name"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 160
        '
        'Column4
        '
        Me.Column4.DataPropertyName = "totinv"
        DataGridViewCellStyle30.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle30.Format = "C2"
        DataGridViewCellStyle30.NullValue = Nothing
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle30
        Me.Column4.HeaderText = "Tot BF Disc."
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 80
        '
        'Column5
        '
        Me.Column5.DataPropertyName = "totdisc"
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle31.Format = "C2"
        DataGridViewCellStyle31.NullValue = Nothing
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle31
        Me.Column5.HeaderText = "Tot Disc."
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 80
        '
        'Column7
        '
        Me.Column7.DataPropertyName = "netchk"
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle32.Format = "C2"
        DataGridViewCellStyle32.NullValue = Nothing
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle32
        Me.Column7.HeaderText = "Net Check"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Width = 80
        '
        'Column8
        '
        Me.Column8.DataPropertyName = "checknum"
        Me.Column8.HeaderText = "Check Num"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.Width = 80
        '
        'txtSigCode
        '
        Me.txtSigCode.Location = New System.Drawing.Point(271, 406)
        Me.txtSigCode.Name = "txtSigCode"
        Me.txtSigCode.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtSigCode.Size = New System.Drawing.Size(86, 21)
        Me.txtSigCode.TabIndex = 2
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(84, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(106, 19)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "First Check Num:"
        '
        'txtCheckNum
        '
        Me.txtCheckNum.Location = New System.Drawing.Point(202, 7)
        Me.txtCheckNum.Name = "txtCheckNum"
        Me.txtCheckNum.Size = New System.Drawing.Size(108, 21)
        Me.txtCheckNum.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(84, 37)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(106, 21)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Check Date:"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(84, 91)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(106, 27)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Line Item Count"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(84, 64)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(106, 21)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "PayNow Value"
        '
        'txtPayNowVal
        '
        Me.txtPayNowVal.Location = New System.Drawing.Point(202, 61)
        Me.txtPayNowVal.Name = "txtPayNowVal"
        Me.txtPayNowVal.Size = New System.Drawing.Size(108, 21)
        Me.txtPayNowVal.TabIndex = 13
        Me.txtPayNowVal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'NoTabNewTextBox4
        '
        Me.NoTabNewTextBox4.Location = New System.Drawing.Point(202, 88)
        Me.NoTabNewTextBox4.Name = "NoTabNewTextBox4"
        Me.NoTabNewTextBox4.Size = New System.Drawing.Size(108, 21)
        Me.NoTabNewTextBox4.TabIndex = 14
        Me.NoTabNewTextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SmartDate1
        '
        Me.SmartDate1.Location = New System.Drawing.Point(202, 34)
        Me.SmartDate1.Name = "SmartDate1"
        Me.SmartDate1.Size = New System.Drawing.Size(108, 21)
        Me.SmartDate1.TabIndex = 15
        '
        'btnPrint
        '
        Me.btnPrint.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnPrint.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(87, 133)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(243, 31)
        Me.btnPrint.TabIndex = 16
        Me.btnPrint.Text = "Print Checks"
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'btnEFT
        '
        Me.btnEFT.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnEFT.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEFT.Location = New System.Drawing.Point(87, 181)
        Me.btnEFT.Name = "btnEFT"
        Me.btnEFT.Size = New System.Drawing.Size(243, 31)
        Me.btnEFT.TabIndex = 17
        Me.btnEFT.Text = "Pay A Voucher By EFT"
        Me.btnEFT.UseVisualStyleBackColor = False
        '
        'btnBackToPbls
        '
        Me.btnBackToPbls.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnBackToPbls.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBackToPbls.Location = New System.Drawing.Point(87, 265)
        Me.btnBackToPbls.Name = "btnBackToPbls"
        Me.btnBackToPbls.Size = New System.Drawing.Size(243, 46)
        Me.btnBackToPbls.TabIndex = 18
        Me.btnBackToPbls.Text = "Move Selected Voucher Back to Payables"
        Me.btnBackToPbls.UseVisualStyleBackColor = False
        '
        'btnPayByCC
        '
        Me.btnPayByCC.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnPayByCC.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPayByCC.Location = New System.Drawing.Point(87, 218)
        Me.btnPayByCC.Name = "btnPayByCC"
        Me.btnPayByCC.Size = New System.Drawing.Size(243, 41)
        Me.btnPayByCC.TabIndex = 19
        Me.btnPayByCC.Text = "Pay A Voucher by Credit Card."
        Me.btnPayByCC.UseVisualStyleBackColor = False
        '
        'btnExitIcon
        '
        Me.btnExitIcon.BackColor = System.Drawing.Color.Red
        Me.btnExitIcon.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExitIcon.ForeColor = System.Drawing.Color.White
        Me.btnExitIcon.Location = New System.Drawing.Point(1217, 25)
        Me.btnExitIcon.Name = "btnExitIcon"
        Me.btnExitIcon.Size = New System.Drawing.Size(27, 27)
        Me.btnExitIcon.TabIndex = 91
        Me.btnExitIcon.Text = "X"
        Me.btnExitIcon.UseVisualStyleBackColor = False
        '
        'lblOverlay
        '
        Me.lblOverlay.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOverlay.ForeColor = System.Drawing.Color.Red
        Me.lblOverlay.Location = New System.Drawing.Point(99, 54)
        Me.lblOverlay.Name = "lblOverlay"
        Me.lblOverlay.Size = New System.Drawing.Size(575, 60)
        Me.lblOverlay.TabIndex = 92
        Me.lblOverlay.Text = "Click on a record button to return the item to payables (To cancel, click on the " & _
            "Exit Icon). "
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnPost)
        Me.Panel1.Controls.Add(Me.btnPayByCC)
        Me.Panel1.Controls.Add(Me.btnBackToPbls)
        Me.Panel1.Controls.Add(Me.btnEFT)
        Me.Panel1.Controls.Add(Me.btnPrint)
        Me.Panel1.Controls.Add(Me.SmartDate1)
        Me.Panel1.Controls.Add(Me.NoTabNewTextBox4)
        Me.Panel1.Controls.Add(Me.txtPayNowVal)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.txtCheckNum)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.lblValid)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.txtSigCode)
        Me.Panel1.Location = New System.Drawing.Point(840, 129)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(377, 471)
        Me.Panel1.TabIndex = 93
        '
        'btnPost
        '
        Me.btnPost.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnPost.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPost.Location = New System.Drawing.Point(87, 338)
        Me.btnPost.Name = "btnPost"
        Me.btnPost.Size = New System.Drawing.Size(243, 46)
        Me.btnPost.TabIndex = 20
        Me.btnPost.Text = "Post all PAID items"
        Me.btnPost.UseVisualStyleBackColor = False
        '
        'PB1
        '
        Me.PB1.Location = New System.Drawing.Point(105, 579)
        Me.PB1.Name = "PB1"
        Me.PB1.Size = New System.Drawing.Size(704, 20)
        Me.PB1.TabIndex = 94
        '
        'frmDisbursments
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(1298, 648)
        Me.ControlBox = False
        Me.Controls.Add(Me.PB1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnExitIcon)
        Me.Controls.Add(Me.dgVchrMast)
        Me.Controls.Add(Me.lblIns)
        Me.Controls.Add(Me.lblOverlay)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmDisbursments"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.dgVchrMast, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblIns As System.Windows.Forms.Label
    Friend WithEvents txtSigCode As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblValid As System.Windows.Forms.Label
    Friend WithEvents dgVchrMast As MyGridLibrary.MyGridUnMofified
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtCheckNum As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtPayNowVal As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents NoTabNewTextBox4 As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents SmartDate1 As MyCtrlLibrary.SmartDate
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnEFT As System.Windows.Forms.Button
    Friend WithEvents btnBackToPbls As System.Windows.Forms.Button
    Friend WithEvents btnPayByCC As System.Windows.Forms.Button
    Friend WithEvents btnExitIcon As System.Windows.Forms.Button
    Friend WithEvents lblOverlay As System.Windows.Forms.Label
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnPost As System.Windows.Forms.Button
    Friend WithEvents PB1 As System.Windows.Forms.ProgressBar
End Class
