<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVendorMast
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
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle30 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle29 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle25 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.cmbVendType = New System.Windows.Forms.ComboBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.btnDifVendor = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.cmbVendTerms = New System.Windows.Forms.ComboBox
        Me.dgTransactions = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.chkPartsOnly = New System.Windows.Forms.CheckBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.btnSave = New System.Windows.Forms.Button
        Me.btnNewVend = New System.Windows.Forms.Button
        Me.Label24 = New System.Windows.Forms.Label
        Me.chkRents = New System.Windows.Forms.CheckBox
        Me.chkIsCorp = New System.Windows.Forms.CheckBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.btnExitIcon = New System.Windows.Forms.Button
        Me.cmbLiabAct = New System.Windows.Forms.ComboBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.chkMultipleColors = New System.Windows.Forms.CheckBox
        Me.btnShowColors = New System.Windows.Forms.Button
        Me.dgColors = New MyGridLibrary.MyGridEdit
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lblColors = New System.Windows.Forms.Label
        Me.txtVendMemo = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtEmail = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtRmtZip = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtRmtState = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtFax = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtPriZip = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtPriState = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtOffSet1 = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtInvCutOff = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtApBal = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtPh1 = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtTitle = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtContact1 = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtRmtCity = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtPriCity = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtRmtAddress2 = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtPriAddress2 = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtRmtAddress = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtPriAddress = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtVendname = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtVendNum = New MyCtrlLibrary.NoTabNewTextBox
        Me.lblTransactionsNote = New System.Windows.Forms.Label
        CType(Me.dgTransactions, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgColors, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cmbVendType
        '
        Me.cmbVendType.DisplayMember = "vendtype"
        Me.cmbVendType.FormattingEnabled = True
        Me.cmbVendType.Location = New System.Drawing.Point(278, 104)
        Me.cmbVendType.Name = "cmbVendType"
        Me.cmbVendType.Size = New System.Drawing.Size(102, 21)
        Me.cmbVendType.TabIndex = 20
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(80, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 20)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "Vend Type"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(80, 406)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 20)
        Me.Label2.TabIndex = 22
        Me.Label2.Text = "Normal Terms"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(80, 300)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 20)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "Fax"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(80, 275)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 20)
        Me.Label4.TabIndex = 24
        Me.Label4.Text = "Primary Zip"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(80, 249)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(106, 20)
        Me.Label5.TabIndex = 25
        Me.Label5.Text = "Primary State"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(80, 223)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 20)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "Primary City"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(80, 78)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(81, 20)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "Vendor Name"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(80, 31)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 20)
        Me.Label8.TabIndex = 28
        Me.Label8.Text = "Vendor Number"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(330, 149)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 20)
        Me.Label9.TabIndex = 29
        Me.Label9.Text = "Remit Address"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(80, 147)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(118, 20)
        Me.Label10.TabIndex = 30
        Me.Label10.Text = "Primary Address"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1286, 612)
        Me.ShapeContainer1.TabIndex = 31
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape2
        '
        Me.LineShape2.BorderColor = System.Drawing.Color.RoyalBlue
        Me.LineShape2.BorderWidth = 3
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 609
        Me.LineShape2.X2 = 1207
        Me.LineShape2.Y1 = 444
        Me.LineShape2.Y2 = 444
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.Color.RoyalBlue
        Me.LineShape1.BorderWidth = 3
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 608
        Me.LineShape1.X2 = 608
        Me.LineShape1.Y1 = 16
        Me.LineShape1.Y2 = 579
        '
        'btnDifVendor
        '
        Me.btnDifVendor.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.btnDifVendor.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDifVendor.ForeColor = System.Drawing.Color.Black
        Me.btnDifVendor.Location = New System.Drawing.Point(485, 88)
        Me.btnDifVendor.Name = "btnDifVendor"
        Me.btnDifVendor.Size = New System.Drawing.Size(76, 78)
        Me.btnDifVendor.TabIndex = 33
        Me.btnDifVendor.Text = "Click To Select Different Vendor"
        Me.btnDifVendor.UseVisualStyleBackColor = False
        Me.btnDifVendor.Visible = False
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(330, 225)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(85, 26)
        Me.Label11.TabIndex = 40
        Me.Label11.Text = "Remit City"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(330, 252)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(85, 26)
        Me.Label12.TabIndex = 39
        Me.Label12.Text = "Remit State"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(330, 278)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(85, 25)
        Me.Label13.TabIndex = 38
        Me.Label13.Text = "Remit Zip"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(330, 302)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(58, 27)
        Me.Label14.TabIndex = 37
        Me.Label14.Text = "Email"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(80, 464)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(85, 20)
        Me.Label17.TabIndex = 49
        Me.Label17.Text = "(e.g. 31)"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(80, 444)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(85, 20)
        Me.Label18.TabIndex = 50
        Me.Label18.Text = "Cut Off Date"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(311, 408)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(91, 20)
        Me.Label20.TabIndex = 52
        Me.Label20.Text = "Deflt Liab Act #"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(80, 499)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(70, 20)
        Me.Label21.TabIndex = 53
        Me.Label21.Text = "AP Balance"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(311, 433)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(168, 20)
        Me.Label22.TabIndex = 54
        Me.Label22.Text = "Deflt Expense Account (Optnl)"
        '
        'cmbVendTerms
        '
        Me.cmbVendTerms.FormattingEnabled = True
        Me.cmbVendTerms.Location = New System.Drawing.Point(174, 406)
        Me.cmbVendTerms.Name = "cmbVendTerms"
        Me.cmbVendTerms.Size = New System.Drawing.Size(91, 21)
        Me.cmbVendTerms.TabIndex = 61
        Me.cmbVendTerms.Text = "COD"
        '
        'dgTransactions
        '
        Me.dgTransactions.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle32.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle32.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle32.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle32.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle32.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgTransactions.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle32
        Me.dgTransactions.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgTransactions.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column6, Me.Column5})
        Me.dgTransactions.GridColor = System.Drawing.Color.Gray
        Me.dgTransactions.Location = New System.Drawing.Point(654, 62)
        Me.dgTransactions.Name = "dgTransactions"
        Me.dgTransactions.RowHeadersVisible = False
        DataGridViewCellStyle30.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.dgTransactions.RowsDefaultCellStyle = DataGridViewCellStyle30
        Me.dgTransactions.Size = New System.Drawing.Size(564, 347)
        Me.dgTransactions.TabIndex = 62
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
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle31.Format = "C2"
        DataGridViewCellStyle31.NullValue = Nothing
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle31
        Me.Column4.HeaderText = "Debit (purch)"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 80
        '
        'Column6
        '
        Me.Column6.DataPropertyName = "credit"
        DataGridViewCellStyle29.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle29.Format = "C2"
        DataGridViewCellStyle29.NullValue = Nothing
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle29
        Me.Column6.HeaderText = "Credit (pmt) "
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 80
        '
        'Column5
        '
        Me.Column5.DataPropertyName = "Balance"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Format = "C2"
        DataGridViewCellStyle14.NullValue = Nothing
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle14
        Me.Column5.HeaderText = "Balance"
        Me.Column5.Name = "Column5"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(80, 345)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(85, 20)
        Me.Label15.TabIndex = 64
        Me.Label15.Text = "Contact Name"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(317, 345)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(85, 20)
        Me.Label16.TabIndex = 65
        Me.Label16.Text = "GroupName"
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(430, 345)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(85, 20)
        Me.Label27.TabIndex = 66
        Me.Label27.Text = "Phone"
        '
        'chkPartsOnly
        '
        Me.chkPartsOnly.AutoSize = True
        Me.chkPartsOnly.Location = New System.Drawing.Point(546, 502)
        Me.chkPartsOnly.Name = "chkPartsOnly"
        Me.chkPartsOnly.Size = New System.Drawing.Size(15, 14)
        Me.chkPartsOnly.TabIndex = 69
        Me.chkPartsOnly.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(310, 500)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(158, 20)
        Me.Label28.TabIndex = 70
        Me.Label28.Text = "Parts Only"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label29.Location = New System.Drawing.Point(405, 499)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(91, 20)
        Me.Label29.TabIndex = 71
        Me.Label29.Text = "(1099 issues)"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(68, 407)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(15, 18)
        Me.Label32.TabIndex = 76
        Me.Label32.Text = "*"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(293, 407)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(15, 18)
        Me.Label33.TabIndex = 77
        Me.Label33.Text = "*"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(77, 528)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(15, 18)
        Me.Label34.TabIndex = 78
        Me.Label34.Text = "*"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(91, 526)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(74, 13)
        Me.Label35.TabIndex = 79
        Me.Label35.Text = "Minimum Data"
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.btnSave.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Location = New System.Drawing.Point(125, 556)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(415, 24)
        Me.btnSave.TabIndex = 83
        Me.btnSave.Text = "Any Changes are saved on Exit or by clicking here"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'btnNewVend
        '
        Me.btnNewVend.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.btnNewVend.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewVend.ForeColor = System.Drawing.Color.Black
        Me.btnNewVend.Location = New System.Drawing.Point(485, 21)
        Me.btnNewVend.Name = "btnNewVend"
        Me.btnNewVend.Size = New System.Drawing.Size(77, 61)
        Me.btnNewVend.TabIndex = 84
        Me.btnNewVend.Text = "Click To Add New Vendor"
        Me.btnNewVend.UseVisualStyleBackColor = False
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(311, 520)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(158, 20)
        Me.Label24.TabIndex = 85
        Me.Label24.Text = "Legal, Medical or Rent"
        '
        'chkRents
        '
        Me.chkRents.AutoSize = True
        Me.chkRents.Location = New System.Drawing.Point(546, 523)
        Me.chkRents.Name = "chkRents"
        Me.chkRents.Size = New System.Drawing.Size(15, 14)
        Me.chkRents.TabIndex = 86
        Me.chkRents.UseVisualStyleBackColor = True
        '
        'chkIsCorp
        '
        Me.chkIsCorp.AutoSize = True
        Me.chkIsCorp.Location = New System.Drawing.Point(546, 481)
        Me.chkIsCorp.Name = "chkIsCorp"
        Me.chkIsCorp.Size = New System.Drawing.Size(15, 14)
        Me.chkIsCorp.TabIndex = 87
        Me.chkIsCorp.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(311, 477)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(158, 20)
        Me.Label26.TabIndex = 88
        Me.Label26.Text = "Is Corp"
        '
        'btnExitIcon
        '
        Me.btnExitIcon.BackColor = System.Drawing.Color.Red
        Me.btnExitIcon.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExitIcon.ForeColor = System.Drawing.Color.White
        Me.btnExitIcon.Location = New System.Drawing.Point(1212, 13)
        Me.btnExitIcon.Name = "btnExitIcon"
        Me.btnExitIcon.Size = New System.Drawing.Size(27, 27)
        Me.btnExitIcon.TabIndex = 89
        Me.btnExitIcon.Text = "X"
        Me.btnExitIcon.UseVisualStyleBackColor = False
        '
        'cmbLiabAct
        '
        Me.cmbLiabAct.FormattingEnabled = True
        Me.cmbLiabAct.Location = New System.Drawing.Point(408, 406)
        Me.cmbLiabAct.Name = "cmbLiabAct"
        Me.cmbLiabAct.Size = New System.Drawing.Size(153, 21)
        Me.cmbLiabAct.TabIndex = 90
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(651, 454)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(106, 20)
        Me.Label19.TabIndex = 91
        Me.Label19.Text = "Memo Field"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(311, 457)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(158, 20)
        Me.Label25.TabIndex = 92
        Me.Label25.Text = "Has Multiple Colors"
        '
        'chkMultipleColors
        '
        Me.chkMultipleColors.AutoSize = True
        Me.chkMultipleColors.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkMultipleColors.Location = New System.Drawing.Point(546, 460)
        Me.chkMultipleColors.Name = "chkMultipleColors"
        Me.chkMultipleColors.Size = New System.Drawing.Size(15, 14)
        Me.chkMultipleColors.TabIndex = 93
        Me.chkMultipleColors.UseVisualStyleBackColor = True
        '
        'btnShowColors
        '
        Me.btnShowColors.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.btnShowColors.Location = New System.Drawing.Point(445, 457)
        Me.btnShowColors.Name = "btnShowColors"
        Me.btnShowColors.Size = New System.Drawing.Size(94, 22)
        Me.btnShowColors.TabIndex = 94
        Me.btnShowColors.Text = "Show Colors "
        Me.btnShowColors.UseVisualStyleBackColor = False
        Me.btnShowColors.Visible = False
        '
        'dgColors
        '
        Me.dgColors.AllowUserToAddRows = False
        Me.dgColors.AllowUserToDeleteRows = False
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        Me.dgColors.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        Me.dgColors.BackgroundColor = System.Drawing.Color.GhostWhite
        Me.dgColors.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        Me.dgColors.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgColors.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column7})
        Me.dgColors.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgColors.EnableHeadersVisualStyles = False
        Me.dgColors.Location = New System.Drawing.Point(654, 62)
        Me.dgColors.MultiSelect = False
        Me.dgColors.Name = "dgColors"
        DataGridViewCellStyle25.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle25.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle25.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle25.SelectionBackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle25.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle25.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgColors.RowHeadersDefaultCellStyle = DataGridViewCellStyle25
        Me.dgColors.RowHeadersWidth = 25
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.White
        Me.dgColors.RowsDefaultCellStyle = DataGridViewCellStyle12
        Me.dgColors.RowTemplate.Height = 18
        Me.dgColors.Size = New System.Drawing.Size(115, 347)
        Me.dgColors.TabIndex = 95
        '
        'Column7
        '
        Me.Column7.DataPropertyName = "ColorName"
        Me.Column7.HeaderText = "COLORS"
        Me.Column7.Name = "Column7"
        Me.Column7.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        '
        'lblColors
        '
        Me.lblColors.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblColors.Location = New System.Drawing.Point(784, 196)
        Me.lblColors.Name = "lblColors"
        Me.lblColors.Size = New System.Drawing.Size(490, 75)
        Me.lblColors.TabIndex = 96
        Me.lblColors.Visible = False
        '
        'txtVendMemo
        '
        Me.txtVendMemo.Location = New System.Drawing.Point(654, 480)
        Me.txtVendMemo.MaxLength = 255
        Me.txtVendMemo.Multiline = True
        Me.txtVendMemo.Name = "txtVendMemo"
        Me.txtVendMemo.Size = New System.Drawing.Size(563, 100)
        Me.txtVendMemo.TabIndex = 80
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(394, 303)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(168, 20)
        Me.txtEmail.TabIndex = 43
        '
        'txtRmtZip
        '
        Me.txtRmtZip.Location = New System.Drawing.Point(445, 276)
        Me.txtRmtZip.Name = "txtRmtZip"
        Me.txtRmtZip.Size = New System.Drawing.Size(117, 20)
        Me.txtRmtZip.TabIndex = 42
        '
        'txtRmtState
        '
        Me.txtRmtState.Location = New System.Drawing.Point(473, 251)
        Me.txtRmtState.Name = "txtRmtState"
        Me.txtRmtState.Size = New System.Drawing.Size(89, 20)
        Me.txtRmtState.TabIndex = 41
        '
        'txtFax
        '
        Me.txtFax.Location = New System.Drawing.Point(134, 301)
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Size = New System.Drawing.Size(164, 20)
        Me.txtFax.TabIndex = 36
        '
        'txtPriZip
        '
        Me.txtPriZip.Location = New System.Drawing.Point(183, 274)
        Me.txtPriZip.Name = "txtPriZip"
        Me.txtPriZip.Size = New System.Drawing.Size(117, 20)
        Me.txtPriZip.TabIndex = 35
        '
        'txtPriState
        '
        Me.txtPriState.Location = New System.Drawing.Point(211, 249)
        Me.txtPriState.Name = "txtPriState"
        Me.txtPriState.Size = New System.Drawing.Size(89, 20)
        Me.txtPriState.TabIndex = 34
        '
        'txtOffSet1
        '
        Me.txtOffSet1.Location = New System.Drawing.Point(485, 434)
        Me.txtOffSet1.Name = "txtOffSet1"
        Me.txtOffSet1.Size = New System.Drawing.Size(76, 20)
        Me.txtOffSet1.TabIndex = 17
        '
        'txtInvCutOff
        '
        Me.txtInvCutOff.Location = New System.Drawing.Point(174, 444)
        Me.txtInvCutOff.Name = "txtInvCutOff"
        Me.txtInvCutOff.Size = New System.Drawing.Size(89, 20)
        Me.txtInvCutOff.TabIndex = 12
        '
        'txtApBal
        '
        Me.txtApBal.Location = New System.Drawing.Point(174, 498)
        Me.txtApBal.Name = "txtApBal"
        Me.txtApBal.ReadOnly = True
        Me.txtApBal.Size = New System.Drawing.Size(89, 20)
        Me.txtApBal.TabIndex = 11
        Me.txtApBal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPh1
        '
        Me.txtPh1.Location = New System.Drawing.Point(432, 368)
        Me.txtPh1.Name = "txtPh1"
        Me.txtPh1.Size = New System.Drawing.Size(129, 20)
        Me.txtPh1.TabIndex = 10
        '
        'txtTitle
        '
        Me.txtTitle.Location = New System.Drawing.Point(313, 368)
        Me.txtTitle.Name = "txtTitle"
        Me.txtTitle.Size = New System.Drawing.Size(113, 20)
        Me.txtTitle.TabIndex = 9
        '
        'txtContact1
        '
        Me.txtContact1.Location = New System.Drawing.Point(80, 368)
        Me.txtContact1.Name = "txtContact1"
        Me.txtContact1.Size = New System.Drawing.Size(227, 20)
        Me.txtContact1.TabIndex = 8
        '
        'txtRmtCity
        '
        Me.txtRmtCity.Location = New System.Drawing.Point(408, 224)
        Me.txtRmtCity.Name = "txtRmtCity"
        Me.txtRmtCity.Size = New System.Drawing.Size(154, 20)
        Me.txtRmtCity.TabIndex = 7
        '
        'txtPriCity
        '
        Me.txtPriCity.Location = New System.Drawing.Point(165, 224)
        Me.txtPriCity.Name = "txtPriCity"
        Me.txtPriCity.Size = New System.Drawing.Size(135, 20)
        Me.txtPriCity.TabIndex = 6
        '
        'txtRmtAddress2
        '
        Me.txtRmtAddress2.Location = New System.Drawing.Point(333, 198)
        Me.txtRmtAddress2.Name = "txtRmtAddress2"
        Me.txtRmtAddress2.Size = New System.Drawing.Size(229, 20)
        Me.txtRmtAddress2.TabIndex = 5
        '
        'txtPriAddress2
        '
        Me.txtPriAddress2.Location = New System.Drawing.Point(80, 196)
        Me.txtPriAddress2.Name = "txtPriAddress2"
        Me.txtPriAddress2.Size = New System.Drawing.Size(220, 20)
        Me.txtPriAddress2.TabIndex = 4
        '
        'txtRmtAddress
        '
        Me.txtRmtAddress.Location = New System.Drawing.Point(333, 172)
        Me.txtRmtAddress.Name = "txtRmtAddress"
        Me.txtRmtAddress.Size = New System.Drawing.Size(229, 20)
        Me.txtRmtAddress.TabIndex = 3
        '
        'txtPriAddress
        '
        Me.txtPriAddress.Location = New System.Drawing.Point(80, 170)
        Me.txtPriAddress.Name = "txtPriAddress"
        Me.txtPriAddress.Size = New System.Drawing.Size(220, 20)
        Me.txtPriAddress.TabIndex = 2
        '
        'txtVendname
        '
        Me.txtVendname.Location = New System.Drawing.Point(176, 78)
        Me.txtVendname.Name = "txtVendname"
        Me.txtVendname.Size = New System.Drawing.Size(204, 20)
        Me.txtVendname.TabIndex = 1
        '
        'txtVendNum
        '
        Me.txtVendNum.Location = New System.Drawing.Point(176, 31)
        Me.txtVendNum.Name = "txtVendNum"
        Me.txtVendNum.ReadOnly = True
        Me.txtVendNum.Size = New System.Drawing.Size(89, 20)
        Me.txtVendNum.TabIndex = 0
        Me.txtVendNum.TabStop = False
        '
        'lblTransactionsNote
        '
        Me.lblTransactionsNote.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTransactionsNote.Location = New System.Drawing.Point(803, 136)
        Me.lblTransactionsNote.Name = "lblTransactionsNote"
        Me.lblTransactionsNote.Size = New System.Drawing.Size(228, 42)
        Me.lblTransactionsNote.TabIndex = 97
        Me.lblTransactionsNote.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmVendorMast
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(1286, 612)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnShowColors)
        Me.Controls.Add(Me.chkMultipleColors)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.cmbLiabAct)
        Me.Controls.Add(Me.btnExitIcon)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.chkIsCorp)
        Me.Controls.Add(Me.chkRents)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.btnNewVend)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.dgTransactions)
        Me.Controls.Add(Me.txtVendMemo)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.chkPartsOnly)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.cmbVendTerms)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.txtEmail)
        Me.Controls.Add(Me.txtRmtZip)
        Me.Controls.Add(Me.txtRmtState)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.txtFax)
        Me.Controls.Add(Me.txtPriZip)
        Me.Controls.Add(Me.txtPriState)
        Me.Controls.Add(Me.btnDifVendor)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmbVendType)
        Me.Controls.Add(Me.txtOffSet1)
        Me.Controls.Add(Me.txtInvCutOff)
        Me.Controls.Add(Me.txtApBal)
        Me.Controls.Add(Me.txtPh1)
        Me.Controls.Add(Me.txtTitle)
        Me.Controls.Add(Me.txtContact1)
        Me.Controls.Add(Me.txtRmtCity)
        Me.Controls.Add(Me.txtPriCity)
        Me.Controls.Add(Me.txtRmtAddress2)
        Me.Controls.Add(Me.txtPriAddress2)
        Me.Controls.Add(Me.txtRmtAddress)
        Me.Controls.Add(Me.txtPriAddress)
        Me.Controls.Add(Me.txtVendname)
        Me.Controls.Add(Me.txtVendNum)
        Me.Controls.Add(Me.dgColors)
        Me.Controls.Add(Me.lblColors)
        Me.Controls.Add(Me.lblTransactionsNote)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmVendorMast"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.dgTransactions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgColors, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtVendNum As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtVendname As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtPriAddress As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtRmtAddress As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtPriAddress2 As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtRmtAddress2 As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtPriCity As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtRmtCity As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtContact1 As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtTitle As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtPh1 As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtApBal As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtInvCutOff As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtOffSet1 As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents cmbVendType As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents btnDifVendor As System.Windows.Forms.Button
    Friend WithEvents txtPriState As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtPriZip As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtFax As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtRmtState As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtRmtZip As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtEmail As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents cmbVendTerms As System.Windows.Forms.ComboBox
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents dgTransactions As System.Windows.Forms.DataGridView
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents chkPartsOnly As System.Windows.Forms.CheckBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents txtVendMemo As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnNewVend As System.Windows.Forms.Button
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents chkRents As System.Windows.Forms.CheckBox
    Friend WithEvents chkIsCorp As System.Windows.Forms.CheckBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents btnExitIcon As System.Windows.Forms.Button
    Friend WithEvents cmbLiabAct As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents chkMultipleColors As System.Windows.Forms.CheckBox
    Friend WithEvents btnShowColors As System.Windows.Forms.Button
    Friend WithEvents dgColors As MyGridLibrary.MyGridEdit
    Friend WithEvents lblColors As System.Windows.Forms.Label
    Friend WithEvents lblTransactionsNote As System.Windows.Forms.Label
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
