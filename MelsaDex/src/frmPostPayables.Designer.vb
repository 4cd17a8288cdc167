<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPostPayables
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
    'You can modify it using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.txtPh1 = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtPrizip = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtPriState = New MyCtrlLibrary.NoTabNewTextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtPriCity = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtPriAddress2 = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtPriAddress = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtVendname = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtVendNum = New MyCtrlLibrary.NoTabNewTextBox
        Me.dgTransactions = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.txtVendMemo = New MyCtrlLibrary.NoTabNewTextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.txtDocDate = New MyCtrlLibrary.SmartDate
        Me.cmbVendTerms = New System.Windows.Forms.ComboBox
        Me.SmartDate2 = New MyCtrlLibrary.SmartDate
        Me.Label9 = New System.Windows.Forms.Label
        Me.btnPostAr = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtTotAmt = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtTransnum = New MyCtrlLibrary.NoTabNewTextBox
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.btnExitIcon = New System.Windows.Forms.Button
        Me.dgPblDist = New MyGridLibrary.MyGridEdit
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtTotCredits = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtTotDebits = New MyCtrlLibrary.NoTabNewTextBox
        Me.lblIns = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtApBal = New MyCtrlLibrary.NoTabNewTextBox
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.lblIns2 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.rbOpenTrans = New System.Windows.Forms.RadioButton
        Me.rbMemo = New System.Windows.Forms.RadioButton
        Me.rbClosedTrans = New System.Windows.Forms.RadioButton
        Me.txtVendType = New MyCtrlLibrary.NoTabNewTextBox
        Me.Label13 = New System.Windows.Forms.Label
        CType(Me.dgTransactions, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.dgPblDist, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtPh1
        '
        Me.txtPh1.Location = New System.Drawing.Point(153, 308)
        Me.txtPh1.Name = "txtPh1"
        Me.txtPh1.ReadOnly = True
        Me.txtPh1.Size = New System.Drawing.Size(164, 21)
        Me.txtPh1.TabIndex = 119
        '
        'txtPrizip
        '
        Me.txtPrizip.Location = New System.Drawing.Point(202, 281)
        Me.txtPrizip.Name = "txtPrizip"
        Me.txtPrizip.ReadOnly = True
        Me.txtPrizip.Size = New System.Drawing.Size(117, 21)
        Me.txtPrizip.TabIndex = 118
        '
        'txtPriState
        '
        Me.txtPriState.Location = New System.Drawing.Point(230, 256)
        Me.txtPriState.Name = "txtPriState"
        Me.txtPriState.ReadOnly = True
        Me.txtPriState.Size = New System.Drawing.Size(89, 21)
        Me.txtPriState.TabIndex = 117
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(99, 154)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(118, 20)
        Me.Label10.TabIndex = 115
        Me.Label10.Text = "Primary Address"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(99, 38)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 20)
        Me.Label8.TabIndex = 113
        Me.Label8.Text = "Vendor Number"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(99, 85)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(81, 20)
        Me.Label7.TabIndex = 112
        Me.Label7.Text = "Vendor Name"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(99, 230)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(79, 20)
        Me.Label6.TabIndex = 111
        Me.Label6.Text = "Primary City"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(99, 256)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 20)
        Me.Label5.TabIndex = 110
        Me.Label5.Text = "Primary State"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(99, 282)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 20)
        Me.Label4.TabIndex = 109
        Me.Label4.Text = "Primary Zip"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(99, 307)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 20)
        Me.Label3.TabIndex = 108
        Me.Label3.Text = "Phone"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(99, 105)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 20)
        Me.Label1.TabIndex = 106
        Me.Label1.Text = "Vend Type"
        '
        'txtPriCity
        '
        Me.txtPriCity.Location = New System.Drawing.Point(184, 231)
        Me.txtPriCity.Name = "txtPriCity"
        Me.txtPriCity.ReadOnly = True
        Me.txtPriCity.Size = New System.Drawing.Size(135, 21)
        Me.txtPriCity.TabIndex = 95
        '
        'txtPriAddress2
        '
        Me.txtPriAddress2.Location = New System.Drawing.Point(99, 203)
        Me.txtPriAddress2.Name = "txtPriAddress2"
        Me.txtPriAddress2.ReadOnly = True
        Me.txtPriAddress2.Size = New System.Drawing.Size(220, 21)
        Me.txtPriAddress2.TabIndex = 93
        '
        'txtPriAddress
        '
        Me.txtPriAddress.Location = New System.Drawing.Point(99, 177)
        Me.txtPriAddress.Name = "txtPriAddress"
        Me.txtPriAddress.ReadOnly = True
        Me.txtPriAddress.Size = New System.Drawing.Size(220, 21)
        Me.txtPriAddress.TabIndex = 91
        '
        'txtVendname
        '
        Me.txtVendname.Location = New System.Drawing.Point(195, 85)
        Me.txtVendname.Name = "txtVendname"
        Me.txtVendname.ReadOnly = True
        Me.txtVendname.Size = New System.Drawing.Size(204, 21)
        Me.txtVendname.TabIndex = 90
        '
        'txtVendNum
        '
        Me.txtVendNum.Location = New System.Drawing.Point(195, 38)
        Me.txtVendNum.Name = "txtVendNum"
        Me.txtVendNum.ReadOnly = True
        Me.txtVendNum.Size = New System.Drawing.Size(89, 21)
        Me.txtVendNum.TabIndex = 89
        '
        'dgTransactions
        '
        Me.dgTransactions.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgTransactions.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgTransactions.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgTransactions.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column6, Me.Column5})
        Me.dgTransactions.GridColor = System.Drawing.Color.Gray
        Me.dgTransactions.Location = New System.Drawing.Point(675, 63)
        Me.dgTransactions.Name = "dgTransactions"
        Me.dgTransactions.RowHeadersVisible = False
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgTransactions.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.dgTransactions.Size = New System.Drawing.Size(564, 300)
        Me.dgTransactions.TabIndex = 153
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
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "C2"
        DataGridViewCellStyle3.NullValue = Nothing
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column4.HeaderText = "Debit (purch)"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 80
        '
        'Column6
        '
        Me.Column6.DataPropertyName = "credit"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "C2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column6.HeaderText = "Credit (pmt) "
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 80
        '
        'Column5
        '
        Me.Column5.DataPropertyName = "Balance"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "C2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle5
        Me.Column5.HeaderText = "Balance"
        Me.Column5.Name = "Column5"
        '
        'txtVendMemo
        '
        Me.txtVendMemo.Location = New System.Drawing.Point(675, 63)
        Me.txtVendMemo.Multiline = True
        Me.txtVendMemo.Name = "txtVendMemo"
        Me.txtVendMemo.Size = New System.Drawing.Size(563, 222)
        Me.txtVendMemo.TabIndex = 154
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.txtDocDate)
        Me.Panel1.Controls.Add(Me.cmbVendTerms)
        Me.Panel1.Controls.Add(Me.SmartDate2)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.btnPostAr)
        Me.Panel1.Controls.Add(Me.btnCancel)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.txtTotAmt)
        Me.Panel1.Controls.Add(Me.txtTransnum)
        Me.Panel1.Location = New System.Drawing.Point(102, 342)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(483, 248)
        Me.Panel1.TabIndex = 159
        '
        'txtDocDate
        '
        Me.txtDocDate.Location = New System.Drawing.Point(269, 53)
        Me.txtDocDate.Name = "txtDocDate"
        Me.txtDocDate.Size = New System.Drawing.Size(92, 21)
        Me.txtDocDate.TabIndex = 176
        '
        'cmbVendTerms
        '
        Me.cmbVendTerms.FormattingEnabled = True
        Me.cmbVendTerms.Location = New System.Drawing.Point(271, 102)
        Me.cmbVendTerms.Name = "cmbVendTerms"
        Me.cmbVendTerms.Size = New System.Drawing.Size(90, 23)
        Me.cmbVendTerms.TabIndex = 175
        '
        'SmartDate2
        '
        Me.SmartDate2.Location = New System.Drawing.Point(271, 128)
        Me.SmartDate2.Name = "SmartDate2"
        Me.SmartDate2.Size = New System.Drawing.Size(90, 21)
        Me.SmartDate2.TabIndex = 174
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(370, 132)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 15)
        Me.Label9.TabIndex = 173
        Me.Label9.Text = "Optional"
        '
        'btnPostAr
        '
        Me.btnPostAr.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.btnPostAr.Enabled = False
        Me.btnPostAr.Location = New System.Drawing.Point(225, 187)
        Me.btnPostAr.Name = "btnPostAr"
        Me.btnPostAr.Size = New System.Drawing.Size(189, 45)
        Me.btnPostAr.TabIndex = 172
        Me.btnPostAr.Text = "Post Transaction To AR"
        Me.btnPostAr.UseVisualStyleBackColor = False
        '
        'btnCancel
        '
        Me.btnCancel.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.btnCancel.Location = New System.Drawing.Point(66, 187)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(139, 45)
        Me.btnCancel.TabIndex = 171
        Me.btnCancel.Text = "Cancel Transaction"
        Me.btnCancel.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(128, 57)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(132, 21)
        Me.Label19.TabIndex = 169
        Me.Label19.Text = "Document Date:"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(128, 158)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(132, 24)
        Me.Label18.TabIndex = 167
        Me.Label18.Text = "Total Amount:"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(128, 135)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(144, 18)
        Me.Label17.TabIndex = 166
        Me.Label17.Text = "Fixed Payment Date:"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(128, 110)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(107, 20)
        Me.Label16.TabIndex = 165
        Me.Label16.Text = "Document Terms:"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(128, 83)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(144, 22)
        Me.Label15.TabIndex = 164
        Me.Label15.Text = "Document Ref. Number:"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(14, 14)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(442, 23)
        Me.Label2.TabIndex = 163
        Me.Label2.Text = "Invoice Posting Ctrl Panel  -  If Credit Memo, Post Negative Total Amount."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTotAmt
        '
        Me.txtTotAmt.Location = New System.Drawing.Point(271, 152)
        Me.txtTotAmt.Name = "txtTotAmt"
        Me.txtTotAmt.Size = New System.Drawing.Size(90, 21)
        Me.txtTotAmt.TabIndex = 162
        Me.txtTotAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTransnum
        '
        Me.txtTransnum.Location = New System.Drawing.Point(271, 78)
        Me.txtTransnum.Name = "txtTransnum"
        Me.txtTransnum.Size = New System.Drawing.Size(90, 21)
        Me.txtTransnum.TabIndex = 159
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1294, 622)
        Me.ShapeContainer1.TabIndex = 160
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape2
        '
        Me.LineShape2.BorderColor = System.Drawing.Color.RoyalBlue
        Me.LineShape2.BorderWidth = 3
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 631
        Me.LineShape2.X2 = 1237
        Me.LineShape2.Y1 = 378
        Me.LineShape2.Y2 = 378
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.Color.RoyalBlue
        Me.LineShape1.BorderWidth = 3
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 630
        Me.LineShape1.X2 = 630
        Me.LineShape1.Y1 = 27
        Me.LineShape1.Y2 = 590
        '
        'btnExitIcon
        '
        Me.btnExitIcon.BackColor = System.Drawing.Color.Red
        Me.btnExitIcon.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExitIcon.ForeColor = System.Drawing.Color.White
        Me.btnExitIcon.Location = New System.Drawing.Point(1255, 12)
        Me.btnExitIcon.Name = "btnExitIcon"
        Me.btnExitIcon.Size = New System.Drawing.Size(27, 27)
        Me.btnExitIcon.TabIndex = 162
        Me.btnExitIcon.Text = "X"
        Me.btnExitIcon.UseVisualStyleBackColor = False
        '
        'dgPblDist
        '
        Me.dgPblDist.AllowUserToAddRows = False
        Me.dgPblDist.AllowUserToDeleteRows = False
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        Me.dgPblDist.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        Me.dgPblDist.BackgroundColor = System.Drawing.Color.GhostWhite
        Me.dgPblDist.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgPblDist.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.dgPblDist.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgPblDist.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column7, Me.Column8, Me.Column9, Me.Column10})
        Me.dgPblDist.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgPblDist.EnableHeadersVisualStyles = False
        Me.dgPblDist.Location = New System.Drawing.Point(673, 410)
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
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle9.SelectionBackColor = System.Drawing.Color.RoyalBlue
        Me.dgPblDist.RowsDefaultCellStyle = DataGridViewCellStyle9
        Me.dgPblDist.RowTemplate.Height = 18
        Me.dgPblDist.Size = New System.Drawing.Size(563, 153)
        Me.dgPblDist.TabIndex = 163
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
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "C2"
        DataGridViewCellStyle10.NullValue = Nothing
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle10
        Me.Column9.HeaderText = "Debit "
        Me.Column9.Name = "Column9"
        Me.Column9.Width = 80
        '
        'Column10
        '
        Me.Column10.DataPropertyName = "credit"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "C2"
        DataGridViewCellStyle11.NullValue = Nothing
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle11
        Me.Column10.HeaderText = "Credit "
        Me.Column10.Name = "Column10"
        Me.Column10.Width = 80
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(652, 384)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(603, 23)
        Me.Label20.TabIndex = 164
        Me.Label20.Text = "If you don't know act num, enter search text and press  Enter...  Press ESC when " & _
            "finished posting"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'txtTotCredits
        '
        Me.txtTotCredits.Location = New System.Drawing.Point(1084, 569)
        Me.txtTotCredits.Name = "txtTotCredits"
        Me.txtTotCredits.Size = New System.Drawing.Size(77, 21)
        Me.txtTotCredits.TabIndex = 165
        Me.txtTotCredits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTotDebits
        '
        Me.txtTotDebits.Location = New System.Drawing.Point(1001, 569)
        Me.txtTotDebits.Name = "txtTotDebits"
        Me.txtTotDebits.Size = New System.Drawing.Size(77, 21)
        Me.txtTotDebits.TabIndex = 166
        Me.txtTotDebits.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblIns
        '
        Me.lblIns.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIns.Location = New System.Drawing.Point(348, 177)
        Me.lblIns.Name = "lblIns"
        Me.lblIns.Size = New System.Drawing.Size(232, 108)
        Me.lblIns.TabIndex = 167
        Me.lblIns.Text = "Window not designed for Posting NEW vendors or for editing Vendor information.  D" & _
            "o not use for posting inventoried parts.  You may change the Vendor Terms for ju" & _
            "st this invoice. "
        Me.lblIns.Visible = False
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(349, 311)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(122, 20)
        Me.Label11.TabIndex = 170
        Me.Label11.Text = "AP Balance ----->"
        '
        'txtApBal
        '
        Me.txtApBal.Location = New System.Drawing.Point(487, 310)
        Me.txtApBal.Name = "txtApBal"
        Me.txtApBal.ReadOnly = True
        Me.txtApBal.Size = New System.Drawing.Size(93, 21)
        Me.txtApBal.TabIndex = 171
        Me.txtApBal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.SystemColors.Info
        Me.ListBox1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 15
        Me.ListBox1.Location = New System.Drawing.Point(812, 74)
        Me.ListBox1.MultiColumn = True
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(289, 289)
        Me.ListBox1.TabIndex = 173
        Me.ListBox1.Visible = False
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(680, 569)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(144, 18)
        Me.Label12.TabIndex = 174
        Me.Label12.Text = "Total Distributions:"
        '
        'lblIns2
        '
        Me.lblIns2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblIns2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIns2.Location = New System.Drawing.Point(505, 27)
        Me.lblIns2.Name = "lblIns2"
        Me.lblIns2.Size = New System.Drawing.Size(100, 116)
        Me.lblIns2.TabIndex = 175
        Me.lblIns2.Text = "Press ESC if you have selected wrong vendor (or for early exit)."
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.rbOpenTrans)
        Me.Panel2.Controls.Add(Me.rbMemo)
        Me.Panel2.Controls.Add(Me.rbClosedTrans)
        Me.Panel2.Location = New System.Drawing.Point(675, 27)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(563, 30)
        Me.Panel2.TabIndex = 202
        '
        'rbOpenTrans
        '
        Me.rbOpenTrans.AutoSize = True
        Me.rbOpenTrans.Checked = True
        Me.rbOpenTrans.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbOpenTrans.Location = New System.Drawing.Point(3, 6)
        Me.rbOpenTrans.Name = "rbOpenTrans"
        Me.rbOpenTrans.Size = New System.Drawing.Size(173, 19)
        Me.rbOpenTrans.TabIndex = 2
        Me.rbOpenTrans.TabStop = True
        Me.rbOpenTrans.Text = "Dispay Open Transactions"
        Me.rbOpenTrans.UseVisualStyleBackColor = True
        '
        'rbMemo
        '
        Me.rbMemo.AutoSize = True
        Me.rbMemo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbMemo.Location = New System.Drawing.Point(410, 6)
        Me.rbMemo.Name = "rbMemo"
        Me.rbMemo.Size = New System.Drawing.Size(147, 19)
        Me.rbMemo.TabIndex = 1
        Me.rbMemo.Text = "Display Vendor Memo"
        Me.rbMemo.UseVisualStyleBackColor = True
        '
        'rbClosedTrans
        '
        Me.rbClosedTrans.AutoSize = True
        Me.rbClosedTrans.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbClosedTrans.Location = New System.Drawing.Point(197, 6)
        Me.rbClosedTrans.Name = "rbClosedTrans"
        Me.rbClosedTrans.Size = New System.Drawing.Size(182, 19)
        Me.rbClosedTrans.TabIndex = 0
        Me.rbClosedTrans.Text = "Dispay Closed Transactions"
        Me.rbClosedTrans.UseVisualStyleBackColor = True
        '
        'txtVendType
        '
        Me.txtVendType.Location = New System.Drawing.Point(280, 114)
        Me.txtVendType.Name = "txtVendType"
        Me.txtVendType.ReadOnly = True
        Me.txtVendType.Size = New System.Drawing.Size(118, 21)
        Me.txtVendType.TabIndex = 203
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.DarkRed
        Me.Label13.Location = New System.Drawing.Point(833, 126)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(245, 48)
        Me.Label13.TabIndex = 205
        Me.Label13.Text = "PLEASE WAIT"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmPostPayables
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(1294, 622)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtVendType)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.lblIns2)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.txtApBal)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.lblIns)
        Me.Controls.Add(Me.txtTotDebits)
        Me.Controls.Add(Me.txtTotCredits)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.dgPblDist)
        Me.Controls.Add(Me.btnExitIcon)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.dgTransactions)
        Me.Controls.Add(Me.txtVendMemo)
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
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmPostPayables"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.dgTransactions, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.dgPblDist, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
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
    Friend WithEvents dgTransactions As System.Windows.Forms.DataGridView
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtVendMemo As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txtTotAmt As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtTransnum As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents btnPostAr As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents btnExitIcon As System.Windows.Forms.Button
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents dgPblDist As MyGridLibrary.MyGridEdit
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtTotCredits As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtTotDebits As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents lblIns As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtApBal As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents SmartDate2 As MyCtrlLibrary.SmartDate
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents cmbVendTerms As System.Windows.Forms.ComboBox
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblIns2 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents rbOpenTrans As System.Windows.Forms.RadioButton
    Friend WithEvents rbMemo As System.Windows.Forms.RadioButton
    Friend WithEvents rbClosedTrans As System.Windows.Forms.RadioButton
    Friend WithEvents txtVendType As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents txtDocDate As MyCtrlLibrary.SmartDate
End Class
