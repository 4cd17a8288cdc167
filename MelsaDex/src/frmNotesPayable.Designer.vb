<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNotesPayable
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' .NET disposes the owned vendor finder with the form; Mono leaves it on screen.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNotesPayable))
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle20 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle22 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle23 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.lblIns2 = New System.Windows.Forms.Label()
        Me.txtApBal = New MyCtrlLibrary.NoTabNewTextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblIns = New System.Windows.Forms.Label()
        Me.pnlCharges = New System.Windows.Forms.Panel()
        Me.btnPostTrans = New System.Windows.Forms.Button()
        Me.btnCancel = New System.Windows.Forms.Button()
        Me.cmbTypeTrans = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.SmartDate1 = New MyCtrlLibrary.SmartDate()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txtTotAmt = New MyCtrlLibrary.NoTabNewTextBox()
        Me.txtTransnum = New MyCtrlLibrary.NoTabNewTextBox()
        Me.btnPayment = New System.Windows.Forms.Button()
        Me.btnPostChgs = New System.Windows.Forms.Button()
        Me.txtPh1 = New MyCtrlLibrary.NoTabNewTextBox()
        Me.txtPrizip = New MyCtrlLibrary.NoTabNewTextBox()
        Me.txtPriState = New MyCtrlLibrary.NoTabNewTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtPriCity = New MyCtrlLibrary.NoTabNewTextBox()
        Me.txtPriAddress2 = New MyCtrlLibrary.NoTabNewTextBox()
        Me.txtPriAddress = New MyCtrlLibrary.NoTabNewTextBox()
        Me.txtVendname = New MyCtrlLibrary.NoTabNewTextBox()
        Me.txtVendNum = New MyCtrlLibrary.NoTabNewTextBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.btnExitIcon = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.rbOpenTrans = New System.Windows.Forms.RadioButton()
        Me.rbMemo = New System.Windows.Forms.RadioButton()
        Me.dgTransactions = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtVendMemo = New MyCtrlLibrary.NoTabNewTextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.txtTotDebits = New MyCtrlLibrary.NoTabNewTextBox()
        Me.txtTotCredits = New MyCtrlLibrary.NoTabNewTextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.dgPblDist = New MyGridLibrary.MyGridEdit()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.txtVendType = New MyCtrlLibrary.NoTabNewTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.btnPostVchr = New System.Windows.Forms.Button()
        Me.pnlPayment = New System.Windows.Forms.Panel()
        Me.txtVchrAmt = New MyCtrlLibrary.NoTabNewTextBox()
        Me.SmartDate2 = New MyCtrlLibrary.SmartDate()
        Me.pnlCharges.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.dgTransactions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgPblDist, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlPayment.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblIns2
        '
        Me.lblIns2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIns2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIns2.Location = New System.Drawing.Point(481, 30)
        Me.lblIns2.Name = "lblIns2"
        Me.lblIns2.Size = New System.Drawing.Size(100, 116)
        Me.lblIns2.TabIndex = 198
        Me.lblIns2.Text = "Press ESC if you have selected wrong vendor (or for early exit)."
        '
        'txtApBal
        '
        Me.txtApBal.Location = New System.Drawing.Point(463, 313)
        Me.txtApBal.Name = "txtApBal"
        Me.txtApBal.ReadOnly = True
        Me.txtApBal.Size = New System.Drawing.Size(93, 21)
        Me.txtApBal.TabIndex = 196
        Me.txtApBal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(325, 314)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(122, 20)
        Me.Label11.TabIndex = 195
        Me.Label11.Text = "AP Banance ------->"
        '
        'lblIns
        '
        Me.lblIns.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIns.Location = New System.Drawing.Point(318, 180)
        Me.lblIns.Name = "lblIns"
        Me.lblIns.Size = New System.Drawing.Size(238, 125)
        Me.lblIns.TabIndex = 194
        Me.lblIns.Text = resources.GetString("lblIns.Text")
        Me.lblIns.Visible = False
        '
        'pnlCharges
        '
        Me.pnlCharges.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCharges.Controls.Add(Me.btnPostTrans)
        Me.pnlCharges.Controls.Add(Me.btnCancel)
        Me.pnlCharges.Controls.Add(Me.cmbTypeTrans)
        Me.pnlCharges.Controls.Add(Me.Label9)
        Me.pnlCharges.Controls.Add(Me.Label19)
        Me.pnlCharges.Controls.Add(Me.SmartDate1)
        Me.pnlCharges.Controls.Add(Me.Label18)
        Me.pnlCharges.Controls.Add(Me.Label15)
        Me.pnlCharges.Controls.Add(Me.txtTotAmt)
        Me.pnlCharges.Controls.Add(Me.txtTransnum)
        Me.pnlCharges.Location = New System.Drawing.Point(75, 403)
        Me.pnlCharges.Name = "pnlCharges"
        Me.pnlCharges.Size = New System.Drawing.Size(260, 191)
        Me.pnlCharges.TabIndex = 193
        Me.pnlCharges.Visible = False
        '
        'btnPostTrans
        '
        Me.btnPostTrans.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnPostTrans.Enabled = False
        Me.btnPostTrans.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPostTrans.Location = New System.Drawing.Point(119, 146)
        Me.btnPostTrans.Name = "btnPostTrans"
        Me.btnPostTrans.Size = New System.Drawing.Size(115, 30)
        Me.btnPostTrans.TabIndex = 178
        Me.btnPostTrans.Text = "Post Transaction"
        Me.btnPostTrans.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnCancel.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCancel.Location = New System.Drawing.Point(22, 146)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(67, 30)
        Me.btnCancel.TabIndex = 177
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'cmbTypeTrans
        '
        Me.cmbTypeTrans.FormattingEnabled = True
        Me.cmbTypeTrans.Items.AddRange(New Object() {"New Charges", "Post Interest", "Post Credit"})
        Me.cmbTypeTrans.Location = New System.Drawing.Point(144, 72)
        Me.cmbTypeTrans.Name = "cmbTypeTrans"
        Me.cmbTypeTrans.Size = New System.Drawing.Size(89, 23)
        Me.cmbTypeTrans.TabIndex = 176
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(14, 71)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(103, 24)
        Me.Label9.TabIndex = 175
        Me.Label9.Text = "Type Transaction"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(12, 10)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(107, 21)
        Me.Label19.TabIndex = 169
        Me.Label19.Text = "Document Date:"
        '
        'SmartDate1
        '
        Me.SmartDate1.Location = New System.Drawing.Point(143, 8)
        Me.SmartDate1.Name = "SmartDate1"
        Me.SmartDate1.Size = New System.Drawing.Size(90, 21)
        Me.SmartDate1.TabIndex = 168
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(12, 109)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(132, 24)
        Me.Label18.TabIndex = 167
        Me.Label18.Text = "Total Amount:"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(12, 37)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(125, 22)
        Me.Label15.TabIndex = 164
        Me.Label15.Text = "Document Ref. #"
        '
        'txtTotAmt
        '
        Me.txtTotAmt.Location = New System.Drawing.Point(144, 107)
        Me.txtTotAmt.Name = "txtTotAmt"
        Me.txtTotAmt.Size = New System.Drawing.Size(90, 21)
        Me.txtTotAmt.TabIndex = 162
        Me.txtTotAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTransnum
        '
        Me.txtTransnum.Location = New System.Drawing.Point(143, 38)
        Me.txtTransnum.Name = "txtTransnum"
        Me.txtTransnum.Size = New System.Drawing.Size(90, 21)
        Me.txtTransnum.TabIndex = 159
        '
        'btnPayment
        '
        Me.btnPayment.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnPayment.Font = New System.Drawing.Font("arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPayment.Location = New System.Drawing.Point(368, 363)
        Me.btnPayment.Name = "btnPayment"
        Me.btnPayment.Size = New System.Drawing.Size(188, 22)
        Me.btnPayment.TabIndex = 172
        Me.btnPayment.Text = "Create a Payment Voucher"
        Me.btnPayment.UseVisualStyleBackColor = False
        '
        'btnPostChgs
        '
        Me.btnPostChgs.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnPostChgs.Font = New System.Drawing.Font("arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPostChgs.Location = New System.Drawing.Point(129, 363)
        Me.btnPostChgs.Name = "btnPostChgs"
        Me.btnPostChgs.Size = New System.Drawing.Size(139, 22)
        Me.btnPostChgs.TabIndex = 171
        Me.btnPostChgs.Text = "Post New Charges"
        Me.btnPostChgs.UseVisualStyleBackColor = False
        '
        'txtPh1
        '
        Me.txtPh1.Location = New System.Drawing.Point(129, 311)
        Me.txtPh1.Name = "txtPh1"
        Me.txtPh1.ReadOnly = True
        Me.txtPh1.Size = New System.Drawing.Size(164, 21)
        Me.txtPh1.TabIndex = 192
        '
        'txtPrizip
        '
        Me.txtPrizip.Location = New System.Drawing.Point(178, 284)
        Me.txtPrizip.Name = "txtPrizip"
        Me.txtPrizip.ReadOnly = True
        Me.txtPrizip.Size = New System.Drawing.Size(117, 21)
        Me.txtPrizip.TabIndex = 191
        '
        'txtPriState
        '
        Me.txtPriState.Location = New System.Drawing.Point(206, 259)
        Me.txtPriState.Name = "txtPriState"
        Me.txtPriState.ReadOnly = True
        Me.txtPriState.Size = New System.Drawing.Size(89, 21)
        Me.txtPriState.TabIndex = 190
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(75, 157)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(118, 20)
        Me.Label10.TabIndex = 189
        Me.Label10.Text = "Primary Address"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(75, 41)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 20)
        Me.Label8.TabIndex = 188
        Me.Label8.Text = "Vendor Number"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(75, 88)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(81, 20)
        Me.Label7.TabIndex = 187
        Me.Label7.Text = "Vendor Name"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(75, 233)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(79, 20)
        Me.Label6.TabIndex = 186
        Me.Label6.Text = "Primary City"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(75, 259)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 20)
        Me.Label5.TabIndex = 185
        Me.Label5.Text = "Primary State"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(75, 285)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 20)
        Me.Label4.TabIndex = 184
        Me.Label4.Text = "Primary Zip"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(75, 310)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 20)
        Me.Label3.TabIndex = 183
        Me.Label3.Text = "Phone"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(75, 115)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 20)
        Me.Label1.TabIndex = 182
        Me.Label1.Text = "Vend Type"
        '
        'txtPriCity
        '
        Me.txtPriCity.Location = New System.Drawing.Point(160, 234)
        Me.txtPriCity.Name = "txtPriCity"
        Me.txtPriCity.ReadOnly = True
        Me.txtPriCity.Size = New System.Drawing.Size(135, 21)
        Me.txtPriCity.TabIndex = 180
        '
        'txtPriAddress2
        '
        Me.txtPriAddress2.Location = New System.Drawing.Point(75, 206)
        Me.txtPriAddress2.Name = "txtPriAddress2"
        Me.txtPriAddress2.ReadOnly = True
        Me.txtPriAddress2.Size = New System.Drawing.Size(220, 21)
        Me.txtPriAddress2.TabIndex = 179
        '
        'txtPriAddress
        '
        Me.txtPriAddress.Location = New System.Drawing.Point(75, 180)
        Me.txtPriAddress.Name = "txtPriAddress"
        Me.txtPriAddress.ReadOnly = True
        Me.txtPriAddress.Size = New System.Drawing.Size(220, 21)
        Me.txtPriAddress.TabIndex = 178
        '
        'txtVendname
        '
        Me.txtVendname.Location = New System.Drawing.Point(171, 88)
        Me.txtVendname.Name = "txtVendname"
        Me.txtVendname.ReadOnly = True
        Me.txtVendname.Size = New System.Drawing.Size(204, 21)
        Me.txtVendname.TabIndex = 177
        '
        'txtVendNum
        '
        Me.txtVendNum.Location = New System.Drawing.Point(171, 41)
        Me.txtVendNum.Name = "txtVendNum"
        Me.txtVendNum.ReadOnly = True
        Me.txtVendNum.Size = New System.Drawing.Size(89, 21)
        Me.txtVendNum.TabIndex = 176
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.SystemColors.Info
        Me.ListBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 15
        Me.ListBox1.Location = New System.Drawing.Point(831, 77)
        Me.ListBox1.MultiColumn = True
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(289, 289)
        Me.ListBox1.TabIndex = 203
        Me.ListBox1.Visible = False
        '
        'btnExitIcon
        '
        Me.btnExitIcon.BackColor = System.Drawing.Color.Red
        Me.btnExitIcon.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExitIcon.ForeColor = System.Drawing.Color.White
        Me.btnExitIcon.Location = New System.Drawing.Point(1240, 15)
        Me.btnExitIcon.Name = "btnExitIcon"
        Me.btnExitIcon.Size = New System.Drawing.Size(27, 27)
        Me.btnExitIcon.TabIndex = 202
        Me.btnExitIcon.Text = "X"
        Me.btnExitIcon.UseVisualStyleBackColor = False
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.rbOpenTrans)
        Me.Panel2.Controls.Add(Me.rbMemo)
        Me.Panel2.Location = New System.Drawing.Point(658, 30)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(563, 30)
        Me.Panel2.TabIndex = 201
        '
        'rbOpenTrans
        '
        Me.rbOpenTrans.AutoSize = True
        Me.rbOpenTrans.Checked = True
        Me.rbOpenTrans.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbOpenTrans.Location = New System.Drawing.Point(121, 6)
        Me.rbOpenTrans.Name = "rbOpenTrans"
        Me.rbOpenTrans.Size = New System.Drawing.Size(140, 19)
        Me.rbOpenTrans.TabIndex = 2
        Me.rbOpenTrans.TabStop = True
        Me.rbOpenTrans.Text = "Dispay Transactions"
        Me.rbOpenTrans.UseVisualStyleBackColor = True
        '
        'rbMemo
        '
        Me.rbMemo.AutoSize = True
        Me.rbMemo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbMemo.Location = New System.Drawing.Point(300, 6)
        Me.rbMemo.Name = "rbMemo"
        Me.rbMemo.Size = New System.Drawing.Size(147, 19)
        Me.rbMemo.TabIndex = 1
        Me.rbMemo.Text = "Display Vendor Memo"
        Me.rbMemo.UseVisualStyleBackColor = True
        '
        'dgTransactions
        '
        Me.dgTransactions.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgTransactions.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.dgTransactions.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgTransactions.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column6, Me.Column5})
        Me.dgTransactions.GridColor = System.Drawing.Color.Gray
        Me.dgTransactions.Location = New System.Drawing.Point(658, 66)
        Me.dgTransactions.Name = "dgTransactions"
        Me.dgTransactions.RowHeadersVisible = False
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgTransactions.RowsDefaultCellStyle = DataGridViewCellStyle17
        Me.dgTransactions.Size = New System.Drawing.Size(564, 300)
        Me.dgTransactions.TabIndex = 199
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "transdate"
        Me.Column1.HeaderText = "Date"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 80
        '
        'Column2
        '
        Me.Column2.DataPropertyName = "transtype"
        Me.Column2.HeaderText = "TransType"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 80
        '
        'Column3
        '
        Me.Column3.DataPropertyName = "refnum"
        Me.Column3.HeaderText = "RefNum"
        Me.Column3.Name = "Column3"
        '
        'Column4
        '
        Me.Column4.DataPropertyName = "debit"
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Format = "C2"
        DataGridViewCellStyle13.NullValue = Nothing
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle13
        Me.Column4.HeaderText = "Debit (charge)"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 80
        '
        'Column6
        '
        Me.Column6.DataPropertyName = "credit"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "C2"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle14
        Me.Column6.HeaderText = "Credit (pmt) "
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 80
        '
        'Column5
        '
        Me.Column5.DataPropertyName = "Balance"
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Format = "C2"
        DataGridViewCellStyle15.NullValue = Nothing
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle15
        Me.Column5.HeaderText = "Balance"
        Me.Column5.Name = "Column5"
        '
        'txtVendMemo
        '
        Me.txtVendMemo.Location = New System.Drawing.Point(658, 66)
        Me.txtVendMemo.Multiline = True
        Me.txtVendMemo.Name = "txtVendMemo"
        Me.txtVendMemo.Size = New System.Drawing.Size(563, 222)
        Me.txtVendMemo.TabIndex = 200
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(665, 573)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(144, 18)
        Me.Label12.TabIndex = 208
        Me.Label12.Text = "Total Distributions:"
        '
        'txtTotDebits
        '
        Me.txtTotDebits.Location = New System.Drawing.Point(986, 573)
        Me.txtTotDebits.Name = "txtTotDebits"
        Me.txtTotDebits.Size = New System.Drawing.Size(77, 21)
        Me.txtTotDebits.TabIndex = 207
        Me.txtTotDebits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTotCredits
        '
        Me.txtTotCredits.Location = New System.Drawing.Point(1069, 573)
        Me.txtTotCredits.Name = "txtTotCredits"
        Me.txtTotCredits.Size = New System.Drawing.Size(77, 21)
        Me.txtTotCredits.TabIndex = 206
        Me.txtTotCredits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(637, 388)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(603, 23)
        Me.Label20.TabIndex = 205
        Me.Label20.Text = "If you don't know act num, enter search text and press  Enter...  Press ESC when " & _
    "finished posting"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'dgPblDist
        '
        Me.dgPblDist.AllowUserToAddRows = False
        Me.dgPblDist.AllowUserToDeleteRows = False
        DataGridViewCellStyle19.BackColor = System.Drawing.Color.White
        Me.dgPblDist.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle19
        Me.dgPblDist.BackgroundColor = System.Drawing.Color.GhostWhite
        Me.dgPblDist.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle20.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle20.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle20.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle20.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle20.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle20.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgPblDist.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle20
        Me.dgPblDist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgPblDist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column7, Me.Column8, Me.Column9, Me.Column10})
        Me.dgPblDist.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgPblDist.EnableHeadersVisualStyles = False
        Me.dgPblDist.Location = New System.Drawing.Point(658, 414)
        Me.dgPblDist.MultiSelect = False
        Me.dgPblDist.Name = "dgPblDist"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgPblDist.RowHeadersDefaultCellStyle = DataGridViewCellStyle8
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle9.Font = New System.Drawing.Font("arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.RoyalBlue
        Me.dgPblDist.RowsDefaultCellStyle = DataGridViewCellStyle9
        Me.dgPblDist.RowTemplate.Height = 18
        Me.dgPblDist.Size = New System.Drawing.Size(563, 153)
        Me.dgPblDist.TabIndex = 204
        '
        'Column7
        '
        Me.Column7.DataPropertyName = "actnum"
        Me.Column7.HeaderText = "ActNum"
        Me.Column7.Name = "Column7"
        Me.Column7.Width = 80
        '
        'Column8
        '
        Me.Column8.DataPropertyName = "actname"
        Me.Column8.HeaderText = "Account Name"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.Width = 200
        '
        'Column9
        '
        Me.Column9.DataPropertyName = "debit"
        DataGridViewCellStyle22.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle22.Format = "C2"
        DataGridViewCellStyle22.NullValue = Nothing
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle22
        Me.Column9.HeaderText = "Debit "
        Me.Column9.Name = "Column9"
        Me.Column9.Width = 80
        '
        'Column10
        '
        Me.Column10.DataPropertyName = "credit"
        DataGridViewCellStyle23.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle23.Format = "C2"
        DataGridViewCellStyle23.NullValue = Nothing
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle23
        Me.Column10.HeaderText = "Credit "
        Me.Column10.Name = "Column10"
        Me.Column10.Width = 80
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1284, 612)
        Me.ShapeContainer1.TabIndex = 209
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape2
        '
        Me.LineShape2.BorderColor = System.Drawing.Color.RoyalBlue
        Me.LineShape2.BorderWidth = 3
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 617
        Me.LineShape2.X2 = 1221
        Me.LineShape2.Y1 = 384
        Me.LineShape2.Y2 = 384
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.Color.RoyalBlue
        Me.LineShape1.BorderWidth = 3
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 615
        Me.LineShape1.X2 = 615
        Me.LineShape1.Y1 = 26
        Me.LineShape1.Y2 = 593
        '
        'txtVendType
        '
        Me.txtVendType.Location = New System.Drawing.Point(247, 115)
        Me.txtVendType.Name = "txtVendType"
        Me.txtVendType.ReadOnly = True
        Me.txtVendType.Size = New System.Drawing.Size(128, 21)
        Me.txtVendType.TabIndex = 210
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(8, 10)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(107, 21)
        Me.Label13.TabIndex = 170
        Me.Label13.Text = "Vchr Issue Date:"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(8, 52)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(107, 21)
        Me.Label14.TabIndex = 171
        Me.Label14.Text = "Total Payment"
        '
        'btnPostVchr
        '
        Me.btnPostVchr.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnPostVchr.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPostVchr.Location = New System.Drawing.Point(22, 103)
        Me.btnPostVchr.Name = "btnPostVchr"
        Me.btnPostVchr.Size = New System.Drawing.Size(119, 29)
        Me.btnPostVchr.TabIndex = 172
        Me.btnPostVchr.Text = "Post It"
        Me.btnPostVchr.UseVisualStyleBackColor = False
        '
        'pnlPayment
        '
        Me.pnlPayment.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPayment.Controls.Add(Me.txtVchrAmt)
        Me.pnlPayment.Controls.Add(Me.SmartDate2)
        Me.pnlPayment.Controls.Add(Me.btnPostVchr)
        Me.pnlPayment.Controls.Add(Me.Label14)
        Me.pnlPayment.Controls.Add(Me.Label13)
        Me.pnlPayment.Location = New System.Drawing.Point(357, 404)
        Me.pnlPayment.Name = "pnlPayment"
        Me.pnlPayment.Size = New System.Drawing.Size(223, 189)
        Me.pnlPayment.TabIndex = 211
        Me.pnlPayment.Visible = False
        '
        'txtVchrAmt
        '
        Me.txtVchrAmt.Location = New System.Drawing.Point(120, 52)
        Me.txtVchrAmt.Name = "txtVchrAmt"
        Me.txtVchrAmt.Size = New System.Drawing.Size(90, 21)
        Me.txtVchrAmt.TabIndex = 174
        Me.txtVchrAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'SmartDate2
        '
        Me.SmartDate2.Location = New System.Drawing.Point(121, 10)
        Me.SmartDate2.Name = "SmartDate2"
        Me.SmartDate2.Size = New System.Drawing.Size(90, 21)
        Me.SmartDate2.TabIndex = 173
        '
        'frmNotesPayable
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(1284, 612)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlPayment)
        Me.Controls.Add(Me.btnPayment)
        Me.Controls.Add(Me.btnPostChgs)
        Me.Controls.Add(Me.txtVendType)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtTotDebits)
        Me.Controls.Add(Me.txtTotCredits)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.dgPblDist)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.btnExitIcon)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.dgTransactions)
        Me.Controls.Add(Me.txtVendMemo)
        Me.Controls.Add(Me.lblIns2)
        Me.Controls.Add(Me.txtApBal)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.lblIns)
        Me.Controls.Add(Me.pnlCharges)
        Me.Controls.Add(Me.txtPh1)
        Me.Controls.Add(Me.txtPrizip)
        Me.Controls.Add(Me.txtPriState)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtPriCity)
        Me.Controls.Add(Me.txtPriAddress2)
        Me.Controls.Add(Me.txtPriAddress)
        Me.Controls.Add(Me.txtVendname)
        Me.Controls.Add(Me.txtVendNum)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmNotesPayable"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.pnlCharges.ResumeLayout(False)
        Me.pnlCharges.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.dgTransactions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgPblDist, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlPayment.ResumeLayout(False)
        Me.pnlPayment.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblIns2 As System.Windows.Forms.Label
    Friend WithEvents txtApBal As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents lblIns As System.Windows.Forms.Label
    Friend WithEvents pnlCharges As System.Windows.Forms.Panel
    Friend WithEvents btnPayment As System.Windows.Forms.Button
    Friend WithEvents btnPostChgs As System.Windows.Forms.Button
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents SmartDate1 As MyCtrlLibrary.SmartDate
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtTotAmt As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtTransnum As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtPh1 As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtPrizip As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtPriState As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPriCity As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtPriAddress2 As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtPriAddress As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtVendname As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtVendNum As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents btnExitIcon As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents rbOpenTrans As System.Windows.Forms.RadioButton
    Friend WithEvents rbMemo As System.Windows.Forms.RadioButton
    Friend WithEvents dgTransactions As System.Windows.Forms.DataGridView
    Friend WithEvents txtVendMemo As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtTotDebits As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtTotCredits As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents dgPblDist As MyGridLibrary.MyGridEdit
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents txtVendType As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmbTypeTrans As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents btnPostVchr As System.Windows.Forms.Button
    Friend WithEvents pnlPayment As System.Windows.Forms.Panel
    Friend WithEvents SmartDate2 As MyCtrlLibrary.SmartDate
    Friend WithEvents txtVchrAmt As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents btnPostTrans As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
