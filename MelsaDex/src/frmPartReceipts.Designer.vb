<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPartReceipts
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.txtInvTot = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.pnlParts = New System.Windows.Forms.Panel
        Me.lblInstructions2 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.lblExtCost = New System.Windows.Forms.Label
        Me.lblInstructions = New System.Windows.Forms.Label
        Me.lblcost = New System.Windows.Forms.Label
        Me.txtQuan = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.chkStockItem = New System.Windows.Forms.CheckBox
        Me.txtUnitCost = New MyCtrlLibrary.MyNewTextBox
        Me.txtQuantity = New MyCtrlLibrary.MyNewTextBox
        Me.txtUnitMeas = New MyCtrlLibrary.MyNewTextBox
        Me.txtPartName = New MyCtrlLibrary.MyNewTextBox
        Me.txtPartNum = New MyCtrlLibrary.MyNewTextBox
        Me.dgTraffic = New MyGridLibrary.MyGridEdit
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.lblMyExit = New System.Windows.Forms.Label
        Me.SmartDate1 = New MyCtrlLibrary.SmartDate
        Me.txtVendName = New MyCtrlLibrary.MyNewTextBox
        Me.txtVendNum = New MyCtrlLibrary.MyNewTextBox
        Me.txtTotalInvoice = New MyCtrlLibrary.MyNewTextBox
        Me.txtSublet = New MyCtrlLibrary.MyNewTextBox
        Me.txtFrt_adj = New MyCtrlLibrary.MyNewTextBox
        Me.txtPOnum = New MyCtrlLibrary.MyNewTextBox
        Me.txtTransNum = New MyCtrlLibrary.MyNewTextBox
        Me.btnPostClose = New System.Windows.Forms.Button
        Me.btnEdit = New System.Windows.Forms.Button
        Me.Label17 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.pnlParts.SuspendLayout()
        CType(Me.dgTraffic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtInvTot
        '
        Me.txtInvTot.AutoSize = True
        Me.txtInvTot.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtInvTot.Location = New System.Drawing.Point(47, 436)
        Me.txtInvTot.Name = "txtInvTot"
        Me.txtInvTot.Size = New System.Drawing.Size(89, 16)
        Me.txtInvTot.TabIndex = 40
        Me.txtInvTot.Text = "Invoice Total"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(47, 394)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(94, 16)
        Me.Label7.TabIndex = 39
        Me.Label7.Text = "SubLet Labor"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(47, 350)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(130, 16)
        Me.Label6.TabIndex = 38
        Me.Label6.Text = "Tax, Freight or Adj."
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(47, 276)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(112, 16)
        Me.Label5.TabIndex = 37
        Me.Label5.Text = "PO / SO Number"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(47, 234)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(87, 16)
        Me.Label4.TabIndex = 36
        Me.Label4.Text = "Invoice Date"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(47, 192)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(103, 16)
        Me.Label3.TabIndex = 35
        Me.Label3.Text = "Vendor Invoice"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(47, 82)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 16)
        Me.Label1.TabIndex = 42
        Me.Label1.Text = "Vendor ID"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(47, 116)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(94, 16)
        Me.Label2.TabIndex = 44
        Me.Label2.Text = "Vendor Name"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(170, 352)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(14, 18)
        Me.Label8.TabIndex = 47
        Me.Label8.Text = "*"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Red
        Me.Label10.Location = New System.Drawing.Point(146, 396)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(14, 18)
        Me.Label10.TabIndex = 48
        Me.Label10.Text = "*"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Red
        Me.Label11.Location = New System.Drawing.Point(149, 442)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(14, 18)
        Me.Label11.TabIndex = 49
        Me.Label11.Text = "*"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Red
        Me.Label12.Location = New System.Drawing.Point(47, 320)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(238, 16)
        Me.Label12.TabIndex = 50
        Me.Label12.Text = "* Enter below after all parts entered."
        '
        'pnlParts
        '
        Me.pnlParts.Controls.Add(Me.lblInstructions2)
        Me.pnlParts.Controls.Add(Me.Label9)
        Me.pnlParts.Controls.Add(Me.Label16)
        Me.pnlParts.Controls.Add(Me.lblExtCost)
        Me.pnlParts.Controls.Add(Me.lblInstructions)
        Me.pnlParts.Controls.Add(Me.lblcost)
        Me.pnlParts.Controls.Add(Me.txtQuan)
        Me.pnlParts.Controls.Add(Me.Label13)
        Me.pnlParts.Controls.Add(Me.Label14)
        Me.pnlParts.Controls.Add(Me.Label15)
        Me.pnlParts.Controls.Add(Me.chkStockItem)
        Me.pnlParts.Controls.Add(Me.txtUnitCost)
        Me.pnlParts.Controls.Add(Me.txtQuantity)
        Me.pnlParts.Controls.Add(Me.txtUnitMeas)
        Me.pnlParts.Controls.Add(Me.txtPartName)
        Me.pnlParts.Controls.Add(Me.txtPartNum)
        Me.pnlParts.Controls.Add(Me.dgTraffic)
        Me.pnlParts.Location = New System.Drawing.Point(353, 25)
        Me.pnlParts.Name = "pnlParts"
        Me.pnlParts.Size = New System.Drawing.Size(891, 574)
        Me.pnlParts.TabIndex = 51
        Me.pnlParts.Visible = False
        '
        'lblInstructions2
        '
        Me.lblInstructions2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInstructions2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblInstructions2.Location = New System.Drawing.Point(633, -1)
        Me.lblInstructions2.Name = "lblInstructions2"
        Me.lblInstructions2.Size = New System.Drawing.Size(247, 68)
        Me.lblInstructions2.TabIndex = 87
        Me.lblInstructions2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(303, 231)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(103, 16)
        Me.Label9.TabIndex = 86
        Me.Label9.Text = "Parts Received"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(520, 530)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(107, 15)
        Me.Label16.TabIndex = 85
        Me.Label16.Text = "Line Item Total:"
        '
        'lblExtCost
        '
        Me.lblExtCost.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExtCost.Location = New System.Drawing.Point(639, 530)
        Me.lblExtCost.Name = "lblExtCost"
        Me.lblExtCost.Size = New System.Drawing.Size(93, 16)
        Me.lblExtCost.TabIndex = 84
        Me.lblExtCost.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblInstructions
        '
        Me.lblInstructions.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblInstructions.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInstructions.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblInstructions.Location = New System.Drawing.Point(0, 57)
        Me.lblInstructions.Name = "lblInstructions"
        Me.lblInstructions.Size = New System.Drawing.Size(239, 419)
        Me.lblInstructions.TabIndex = 82
        Me.lblInstructions.Text = "Label16"
        '
        'lblcost
        '
        Me.lblcost.AutoSize = True
        Me.lblcost.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblcost.Location = New System.Drawing.Point(316, 149)
        Me.lblcost.Name = "lblcost"
        Me.lblcost.Size = New System.Drawing.Size(75, 18)
        Me.lblcost.TabIndex = 77
        Me.lblcost.Text = "Item Cost"
        '
        'txtQuan
        '
        Me.txtQuan.AutoSize = True
        Me.txtQuan.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuan.Location = New System.Drawing.Point(316, 191)
        Me.txtQuan.Name = "txtQuan"
        Me.txtQuan.Size = New System.Drawing.Size(94, 18)
        Me.txtQuan.TabIndex = 76
        Me.txtQuan.Text = "Quan. Recv."
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(316, 108)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(83, 18)
        Me.Label13.TabIndex = 75
        Me.Label13.Text = "Unit Meas."
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(316, 70)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(90, 18)
        Me.Label14.TabIndex = 74
        Me.Label14.Text = "Description"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(316, 32)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(97, 18)
        Me.Label15.TabIndex = 73
        Me.Label15.Text = "Part Number"
        '
        'chkStockItem
        '
        Me.chkStockItem.AutoSize = True
        Me.chkStockItem.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkStockItem.Location = New System.Drawing.Point(625, 103)
        Me.chkStockItem.Name = "chkStockItem"
        Me.chkStockItem.Size = New System.Drawing.Size(101, 22)
        Me.chkStockItem.TabIndex = 72
        Me.chkStockItem.Text = "Stock Item"
        Me.chkStockItem.UseVisualStyleBackColor = True
        '
        'txtUnitCost
        '
        Me.txtUnitCost.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUnitCost.Location = New System.Drawing.Point(419, 147)
        Me.txtUnitCost.Name = "txtUnitCost"
        Me.txtUnitCost.Size = New System.Drawing.Size(161, 21)
        Me.txtUnitCost.TabIndex = 71
        Me.txtUnitCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtQuantity
        '
        Me.txtQuantity.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtQuantity.Location = New System.Drawing.Point(419, 188)
        Me.txtQuantity.Name = "txtQuantity"
        Me.txtQuantity.Size = New System.Drawing.Size(161, 21)
        Me.txtQuantity.TabIndex = 70
        Me.txtQuantity.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtUnitMeas
        '
        Me.txtUnitMeas.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtUnitMeas.Location = New System.Drawing.Point(419, 108)
        Me.txtUnitMeas.Name = "txtUnitMeas"
        Me.txtUnitMeas.Size = New System.Drawing.Size(161, 21)
        Me.txtUnitMeas.TabIndex = 69
        '
        'txtPartName
        '
        Me.txtPartName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPartName.Location = New System.Drawing.Point(419, 70)
        Me.txtPartName.Name = "txtPartName"
        Me.txtPartName.Size = New System.Drawing.Size(301, 21)
        Me.txtPartName.TabIndex = 68
        '
        'txtPartNum
        '
        Me.txtPartNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPartNum.Location = New System.Drawing.Point(419, 32)
        Me.txtPartNum.Name = "txtPartNum"
        Me.txtPartNum.Size = New System.Drawing.Size(208, 21)
        Me.txtPartNum.TabIndex = 67
        '
        'dgTraffic
        '
        Me.dgTraffic.AllowUserToAddRows = False
        Me.dgTraffic.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.LightGray
        Me.dgTraffic.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dgTraffic.BackgroundColor = System.Drawing.Color.GhostWhite
        Me.dgTraffic.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgTraffic.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dgTraffic.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgTraffic.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column4, Me.Column7})
        Me.dgTraffic.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.dgTraffic.Enabled = False
        Me.dgTraffic.EnableHeadersVisualStyles = False
        Me.dgTraffic.Location = New System.Drawing.Point(310, 250)
        Me.dgTraffic.MultiSelect = False
        Me.dgTraffic.Name = "dgTraffic"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgTraffic.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.dgTraffic.RowHeadersWidth = 20
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.RoyalBlue
        Me.dgTraffic.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.dgTraffic.RowTemplate.Height = 18
        Me.dgTraffic.Size = New System.Drawing.Size(553, 261)
        Me.dgTraffic.TabIndex = 83
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "PartNo"
        Me.Column1.HeaderText = "Part Number"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 150
        '
        'Column2
        '
        Me.Column2.DataPropertyName = "countchange"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column2.HeaderText = "Quan"
        Me.Column2.Name = "Column2"
        '
        'Column4
        '
        Me.Column4.DataPropertyName = "costea"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "C2"
        DataGridViewCellStyle4.NullValue = Nothing
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle4
        Me.Column4.HeaderText = "Item Cost"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 80
        '
        'Column7
        '
        Me.Column7.DataPropertyName = "extcost"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "C2"
        DataGridViewCellStyle7.NullValue = Nothing
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column7.HeaderText = "Ext Cost"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.Width = 80
        '
        'lblMyExit
        '
        Me.lblMyExit.BackColor = System.Drawing.Color.Red
        Me.lblMyExit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMyExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMyExit.ForeColor = System.Drawing.Color.White
        Me.lblMyExit.Location = New System.Drawing.Point(1250, 25)
        Me.lblMyExit.Name = "lblMyExit"
        Me.lblMyExit.Size = New System.Drawing.Size(22, 23)
        Me.lblMyExit.TabIndex = 53
        Me.lblMyExit.Text = "X"
        Me.lblMyExit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SmartDate1
        '
        Me.SmartDate1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SmartDate1.Location = New System.Drawing.Point(197, 234)
        Me.SmartDate1.Name = "SmartDate1"
        Me.SmartDate1.Size = New System.Drawing.Size(94, 21)
        Me.SmartDate1.TabIndex = 52
        '
        'txtVendName
        '
        Me.txtVendName.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVendName.Location = New System.Drawing.Point(147, 116)
        Me.txtVendName.Name = "txtVendName"
        Me.txtVendName.Size = New System.Drawing.Size(144, 21)
        Me.txtVendName.TabIndex = 43
        '
        'txtVendNum
        '
        Me.txtVendNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtVendNum.Location = New System.Drawing.Point(200, 82)
        Me.txtVendNum.Name = "txtVendNum"
        Me.txtVendNum.Size = New System.Drawing.Size(91, 21)
        Me.txtVendNum.TabIndex = 41
        '
        'txtTotalInvoice
        '
        Me.txtTotalInvoice.Enabled = False
        Me.txtTotalInvoice.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotalInvoice.Location = New System.Drawing.Point(200, 435)
        Me.txtTotalInvoice.Name = "txtTotalInvoice"
        Me.txtTotalInvoice.Size = New System.Drawing.Size(91, 21)
        Me.txtTotalInvoice.TabIndex = 34
        Me.txtTotalInvoice.Text = "0"
        Me.txtTotalInvoice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtSublet
        '
        Me.txtSublet.Enabled = False
        Me.txtSublet.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSublet.Location = New System.Drawing.Point(200, 394)
        Me.txtSublet.Name = "txtSublet"
        Me.txtSublet.Size = New System.Drawing.Size(91, 21)
        Me.txtSublet.TabIndex = 33
        Me.txtSublet.Text = "0"
        Me.txtSublet.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtFrt_adj
        '
        Me.txtFrt_adj.Enabled = False
        Me.txtFrt_adj.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFrt_adj.Location = New System.Drawing.Point(200, 345)
        Me.txtFrt_adj.Name = "txtFrt_adj"
        Me.txtFrt_adj.Size = New System.Drawing.Size(91, 21)
        Me.txtFrt_adj.TabIndex = 32
        Me.txtFrt_adj.Text = "0"
        Me.txtFrt_adj.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPOnum
        '
        Me.txtPOnum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPOnum.Location = New System.Drawing.Point(200, 275)
        Me.txtPOnum.Name = "txtPOnum"
        Me.txtPOnum.Size = New System.Drawing.Size(91, 21)
        Me.txtPOnum.TabIndex = 31
        '
        'txtTransNum
        '
        Me.txtTransNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTransNum.Location = New System.Drawing.Point(200, 192)
        Me.txtTransNum.Name = "txtTransNum"
        Me.txtTransNum.Size = New System.Drawing.Size(91, 21)
        Me.txtTransNum.TabIndex = 29
        '
        'btnPostClose
        '
        Me.btnPostClose.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnPostClose.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPostClose.Location = New System.Drawing.Point(129, 486)
        Me.btnPostClose.Name = "btnPostClose"
        Me.btnPostClose.Size = New System.Drawing.Size(162, 25)
        Me.btnPostClose.TabIndex = 54
        Me.btnPostClose.Text = "POST && CLOSE"
        Me.btnPostClose.UseVisualStyleBackColor = False
        '
        'btnEdit
        '
        Me.btnEdit.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnEdit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEdit.Location = New System.Drawing.Point(130, 529)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(161, 24)
        Me.btnEdit.TabIndex = 55
        Me.btnEdit.Text = "EDIT LIST"
        Me.btnEdit.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(49, 14)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(260, 24)
        Me.Label17.TabIndex = 56
        Me.Label17.Text = "POST PARTS RECEIVED"
        '
        'Timer1
        '
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(50, 370)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(151, 13)
        Me.Label18.TabIndex = 58
        Me.Label18.Text = "(This number can be negative)"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(68, 208)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(66, 15)
        Me.Label19.TabIndex = 59
        Me.Label19.Text = "(Required)"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(68, 250)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(66, 15)
        Me.Label20.TabIndex = 60
        Me.Label20.Text = "(Required)"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(68, 292)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(53, 15)
        Me.Label21.TabIndex = 61
        Me.Label21.Text = "Optional"
        '
        'frmPartReceipts
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(1284, 612)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.btnEdit)
        Me.Controls.Add(Me.btnPostClose)
        Me.Controls.Add(Me.lblMyExit)
        Me.Controls.Add(Me.SmartDate1)
        Me.Controls.Add(Me.pnlParts)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtVendName)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtVendNum)
        Me.Controls.Add(Me.txtInvTot)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.txtTotalInvoice)
        Me.Controls.Add(Me.txtSublet)
        Me.Controls.Add(Me.txtFrt_adj)
        Me.Controls.Add(Me.txtPOnum)
        Me.Controls.Add(Me.txtTransNum)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmPartReceipts"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.pnlParts.ResumeLayout(False)
        Me.pnlParts.PerformLayout()
        CType(Me.dgTraffic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtInvTot As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtTotalInvoice As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents txtSublet As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents txtFrt_adj As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents txtPOnum As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents txtTransNum As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtVendNum As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtVendName As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents pnlParts As System.Windows.Forms.Panel
    Friend WithEvents lblInstructions As System.Windows.Forms.Label
    Friend WithEvents lblcost As System.Windows.Forms.Label
    Friend WithEvents txtQuan As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents chkStockItem As System.Windows.Forms.CheckBox
    Friend WithEvents txtUnitCost As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents txtQuantity As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents txtUnitMeas As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents txtPartName As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents txtPartNum As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents SmartDate1 As MyCtrlLibrary.SmartDate
    Friend WithEvents lblMyExit As System.Windows.Forms.Label
    Friend WithEvents dgTraffic As MyGridLibrary.MyGridEdit
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents lblExtCost As System.Windows.Forms.Label
    Friend WithEvents btnPostClose As System.Windows.Forms.Button
    Friend WithEvents btnEdit As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblInstructions2 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
End Class
