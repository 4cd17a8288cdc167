<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCheckBook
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
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle15 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle16 = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle17 = New System.Windows.Forms.DataGridViewCellStyle
        Me.dgCash = New MyGridLibrary.MyGridSelect
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.btnPrint = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.btnRegen = New System.Windows.Forms.Button
        Me.SmartDate1 = New MyCtrlLibrary.SmartDate
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.MC1 = New System.Windows.Forms.MonthCalendar
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.txtAR = New MyCtrlLibrary.NoTabNewTextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtAP = New MyCtrlLibrary.NoTabNewTextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtLiqAssets = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtCOH = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtCASH = New MyCtrlLibrary.NoTabNewTextBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.txtCCPayable = New MyCtrlLibrary.NoTabNewTextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtNotesPbl = New MyCtrlLibrary.NoTabNewTextBox
        Me.btnVoid = New System.Windows.Forms.Button
        Me.btnAddToReconcile = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.PB1 = New System.Windows.Forms.ProgressBar
        Me.btnExitIcon = New System.Windows.Forms.Button
        Me.Label13 = New System.Windows.Forms.Label
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.txtStartDate = New MyCtrlLibrary.NoTabNewTextBox
        Me.lblSelItem = New System.Windows.Forms.Label
        CType(Me.dgCash, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'dgCash
        '
        Me.dgCash.AllowUserToAddRows = False
        Me.dgCash.AllowUserToDeleteRows = False
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.White
        Me.dgCash.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.dgCash.BackgroundColor = System.Drawing.Color.GhostWhite
        Me.dgCash.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgCash.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.dgCash.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgCash.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column8, Me.Column7})
        Me.dgCash.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgCash.EnableHeadersVisualStyles = False
        Me.dgCash.Location = New System.Drawing.Point(314, 218)
        Me.dgCash.MultiSelect = False
        Me.dgCash.Name = "dgCash"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle15.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgCash.RowHeadersDefaultCellStyle = DataGridViewCellStyle15
        DataGridViewCellStyle16.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.RoyalBlue
        Me.dgCash.RowsDefaultCellStyle = DataGridViewCellStyle16
        Me.dgCash.RowTemplate.Height = 18
        Me.dgCash.Size = New System.Drawing.Size(884, 344)
        Me.dgCash.TabIndex = 0
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "transdate"
        Me.Column1.HeaderText = "TransDate"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 80
        '
        'Column2
        '
        Me.Column2.DataPropertyName = "transtype"
        Me.Column2.HeaderText = "TransType"
        Me.Column2.Name = "Column2"
        '
        'Column3
        '
        Me.Column3.DataPropertyName = "vendname"
        Me.Column3.HeaderText = "Entity Name"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 180
        '
        'Column4
        '
        Me.Column4.DataPropertyName = "transnum"
        Me.Column4.HeaderText = "Trans Num"
        Me.Column4.Name = "Column4"
        '
        'Column5
        '
        Me.Column5.DataPropertyName = "debitval"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Format = "C2"
        DataGridViewCellStyle17.NullValue = Nothing
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle17
        Me.Column5.HeaderText = "Cash In (Dr)"
        Me.Column5.Name = "Column5"
        '
        'Column6
        '
        Me.Column6.DataPropertyName = "creditval"
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Format = "C2"
        DataGridViewCellStyle18.NullValue = Nothing
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle18
        Me.Column6.HeaderText = "CashOut (CR)"
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 110
        '
        'Column8
        '
        Me.Column8.DataPropertyName = "balance"
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Format = "C2"
        DataGridViewCellStyle19.NullValue = Nothing
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle19
        Me.Column8.HeaderText = "Balance"
        Me.Column8.Name = "Column8"
        '
        'Column7
        '
        Me.Column7.DataPropertyName = "rcl"
        Me.Column7.HeaderText = "RCL"
        Me.Column7.Name = "Column7"
        Me.Column7.Width = 50
        '
        'btnPrint
        '
        Me.btnPrint.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnPrint.Location = New System.Drawing.Point(82, 221)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(162, 36)
        Me.btnPrint.TabIndex = 1
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.btnRegen)
        Me.Panel1.Controls.Add(Me.SmartDate1)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(82, 360)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(159, 227)
        Me.Panel1.TabIndex = 2
        '
        'btnRegen
        '
        Me.btnRegen.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnRegen.Location = New System.Drawing.Point(19, 175)
        Me.btnRegen.Name = "btnRegen"
        Me.btnRegen.Size = New System.Drawing.Size(113, 47)
        Me.btnRegen.TabIndex = 4
        Me.btnRegen.Text = "ReGenerate Full List"
        Me.btnRegen.UseVisualStyleBackColor = False
        '
        'SmartDate1
        '
        Me.SmartDate1.Location = New System.Drawing.Point(21, 33)
        Me.SmartDate1.Name = "SmartDate1"
        Me.SmartDate1.Size = New System.Drawing.Size(111, 21)
        Me.SmartDate1.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(17, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(125, 112)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Enter a date, a dollar amount or partial payee name.  Then press Enter. To search" & _
            " by check number, proceed the number with CK."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(19, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(114, 25)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "SEARCH BOX"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MC1
        '
        Me.MC1.Location = New System.Drawing.Point(315, 11)
        Me.MC1.Name = "MC1"
        Me.MC1.TabIndex = 3
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.txtAR)
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.txtAP)
        Me.Panel2.Controls.Add(Me.Label8)
        Me.Panel2.Controls.Add(Me.Label7)
        Me.Panel2.Controls.Add(Me.Label6)
        Me.Panel2.Controls.Add(Me.Label5)
        Me.Panel2.Controls.Add(Me.txtLiqAssets)
        Me.Panel2.Controls.Add(Me.txtCOH)
        Me.Panel2.Controls.Add(Me.txtCASH)
        Me.Panel2.Location = New System.Drawing.Point(576, 18)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(300, 155)
        Me.Panel2.TabIndex = 4
        '
        'txtAR
        '
        Me.txtAR.Location = New System.Drawing.Point(160, 62)
        Me.txtAR.Name = "txtAR"
        Me.txtAR.Size = New System.Drawing.Size(123, 21)
        Me.txtAR.TabIndex = 11
        Me.txtAR.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(14, 123)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(119, 16)
        Me.Label9.TabIndex = 10
        Me.Label9.Text = "Posted Payables"
        '
        'txtAP
        '
        Me.txtAP.Location = New System.Drawing.Point(160, 123)
        Me.txtAP.Name = "txtAP"
        Me.txtAP.Size = New System.Drawing.Size(123, 21)
        Me.txtAP.TabIndex = 9
        Me.txtAP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(35, 94)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(119, 16)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Total Liquid Assets"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(14, 62)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(140, 18)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Accounts Receivable"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(14, 38)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(119, 16)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Cash On Hand"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(12, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(119, 16)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Curr. Bal. Checking"
        '
        'txtLiqAssets
        '
        Me.txtLiqAssets.Location = New System.Drawing.Point(160, 91)
        Me.txtLiqAssets.Name = "txtLiqAssets"
        Me.txtLiqAssets.Size = New System.Drawing.Size(123, 21)
        Me.txtLiqAssets.TabIndex = 2
        Me.txtLiqAssets.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCOH
        '
        Me.txtCOH.Location = New System.Drawing.Point(160, 35)
        Me.txtCOH.Name = "txtCOH"
        Me.txtCOH.Size = New System.Drawing.Size(123, 21)
        Me.txtCOH.TabIndex = 1
        Me.txtCOH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtCASH
        '
        Me.txtCASH.Location = New System.Drawing.Point(160, 11)
        Me.txtCASH.Name = "txtCASH"
        Me.txtCASH.Size = New System.Drawing.Size(123, 21)
        Me.txtCASH.TabIndex = 0
        Me.txtCASH.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel3
        '
        Me.Panel3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel3.Controls.Add(Me.txtCCPayable)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.txtNotesPbl)
        Me.Panel3.Location = New System.Drawing.Point(905, 18)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(293, 154)
        Me.Panel3.TabIndex = 5
        '
        'txtCCPayable
        '
        Me.txtCCPayable.Location = New System.Drawing.Point(166, 18)
        Me.txtCCPayable.Name = "txtCCPayable"
        Me.txtCCPayable.Size = New System.Drawing.Size(108, 21)
        Me.txtCCPayable.TabIndex = 8
        Me.txtCCPayable.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(18, 22)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(135, 20)
        Me.Label14.TabIndex = 7
        Me.Label14.Text = "Credit Cards Payable"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(18, 60)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(113, 20)
        Me.Label12.TabIndex = 6
        Me.Label12.Text = "Notes Payable"
        '
        'txtNotesPbl
        '
        Me.txtNotesPbl.Location = New System.Drawing.Point(166, 59)
        Me.txtNotesPbl.Name = "txtNotesPbl"
        Me.txtNotesPbl.Size = New System.Drawing.Size(108, 21)
        Me.txtNotesPbl.TabIndex = 1
        Me.txtNotesPbl.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnVoid
        '
        Me.btnVoid.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnVoid.Location = New System.Drawing.Point(82, 263)
        Me.btnVoid.Name = "btnVoid"
        Me.btnVoid.Size = New System.Drawing.Size(162, 36)
        Me.btnVoid.TabIndex = 8
        Me.btnVoid.Text = "Void Check or EFT"
        Me.btnVoid.UseVisualStyleBackColor = False
        '
        'btnAddToReconcile
        '
        Me.btnAddToReconcile.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnAddToReconcile.Location = New System.Drawing.Point(82, 305)
        Me.btnAddToReconcile.Name = "btnAddToReconcile"
        Me.btnAddToReconcile.Size = New System.Drawing.Size(162, 49)
        Me.btnAddToReconcile.TabIndex = 9
        Me.btnAddToReconcile.Text = "Add an Item to the Reconcile in Progress"
        Me.btnAddToReconcile.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(89, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(151, 17)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Starting Date"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(89, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(149, 41)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Select a new start date using calandar to the right."
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(580, 9)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(165, 18)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "Short Term Liquuity Report"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(909, 9)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(165, 25)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "Long Term Liquuity Report"
        '
        'PB1
        '
        Me.PB1.Location = New System.Drawing.Point(317, 570)
        Me.PB1.Name = "PB1"
        Me.PB1.Size = New System.Drawing.Size(881, 17)
        Me.PB1.TabIndex = 15
        '
        'btnExitIcon
        '
        Me.btnExitIcon.BackColor = System.Drawing.Color.Red
        Me.btnExitIcon.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExitIcon.ForeColor = System.Drawing.Color.White
        Me.btnExitIcon.Location = New System.Drawing.Point(1233, 18)
        Me.btnExitIcon.Name = "btnExitIcon"
        Me.btnExitIcon.Size = New System.Drawing.Size(27, 27)
        Me.btnExitIcon.TabIndex = 92
        Me.btnExitIcon.Text = "X"
        Me.btnExitIcon.UseVisualStyleBackColor = False
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label13.Location = New System.Drawing.Point(318, 191)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(879, 18)
        Me.Label13.TabIndex = 93
        Me.Label13.Text = "Double Click a Record Button For Additional Detail about a Deposit"
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 15
        Me.ListBox1.Location = New System.Drawing.Point(538, 238)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(632, 319)
        Me.ListBox1.TabIndex = 94
        Me.ListBox1.Visible = False
        '
        'txtStartDate
        '
        Me.txtStartDate.Location = New System.Drawing.Point(87, 38)
        Me.txtStartDate.Name = "txtStartDate"
        Me.txtStartDate.Size = New System.Drawing.Size(157, 21)
        Me.txtStartDate.TabIndex = 6
        Me.txtStartDate.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lblSelItem
        '
        Me.lblSelItem.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelItem.ForeColor = System.Drawing.Color.DarkRed
        Me.lblSelItem.Location = New System.Drawing.Point(318, 191)
        Me.lblSelItem.Name = "lblSelItem"
        Me.lblSelItem.Size = New System.Drawing.Size(494, 29)
        Me.lblSelItem.TabIndex = 95
        Me.lblSelItem.Text = "SELECT ITEM BY CLICKING ON ITS RECORD BUTTON"
        Me.lblSelItem.Visible = False
        '
        'frmCheckBook
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(1294, 622)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblSelItem)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.btnExitIcon)
        Me.Controls.Add(Me.PB1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnAddToReconcile)
        Me.Controls.Add(Me.btnVoid)
        Me.Controls.Add(Me.txtStartDate)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.MC1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.dgCash)
        Me.Controls.Add(Me.Panel3)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmCheckBook"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.dgCash, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents dgCash As MyGridLibrary.MyGridSelect
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents MC1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents txtStartDate As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents btnVoid As System.Windows.Forms.Button
    Friend WithEvents btnAddToReconcile As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtLiqAssets As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtCOH As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtCASH As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtAP As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtNotesPbl As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents PB1 As System.Windows.Forms.ProgressBar
    Friend WithEvents btnExitIcon As System.Windows.Forms.Button
    Friend WithEvents txtAR As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SmartDate1 As MyCtrlLibrary.SmartDate
    Friend WithEvents btnRegen As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtCCPayable As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents lblSelItem As System.Windows.Forms.Label
End Class
