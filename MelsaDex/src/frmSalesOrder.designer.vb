Partial Class frmSalesOrder
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle1 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle3 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle4 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle5 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle6 = New System.Windows.Forms.DataGridViewCellStyle()
        DataGridViewCellStyle7 = New System.Windows.Forms.DataGridViewCellStyle()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.CtrlPanelBorder = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.SelOpnWoBorder = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ReferenceBorder = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.CustomerBorder = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ItemBorder = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.pnlCustomer = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.txtTERMS = New System.Windows.Forms.TextBox()
        Me.txtphones = New MyCtrlLibrary.MyNewTextBox()
        Me.txtContact = New MyCtrlLibrary.MyNewTextBox()
        Me.txtZip = New MyCtrlLibrary.MyNewTextBox()
        Me.txtState = New MyCtrlLibrary.MyNewTextBox()
        Me.txtCity = New MyCtrlLibrary.MyNewTextBox()
        Me.txtAddress = New MyCtrlLibrary.MyNewTextBox()
        Me.txtCustName = New MyCtrlLibrary.MyNewTextBox()
        Me.btnAddCustomer = New System.Windows.Forms.Button()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.lblCustomer = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtCustnum = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtDiscount = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtSalesTax = New System.Windows.Forms.TextBox()
        Me.txtTotal = New System.Windows.Forms.TextBox()
        Me.txtDeposit = New System.Windows.Forms.TextBox()
        Me.txtParts = New System.Windows.Forms.TextBox()
        Me.txtBalDue = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.pnlReference = New System.Windows.Forms.Panel()
        Me.lblReference = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.GoToItemList = New System.Windows.Forms.Button()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.txtOrigDate = New MyCtrlLibrary.SmartDate()
        Me.txtPo = New MyCtrlLibrary.MyNewTextBox()
        Me.txtTransnum = New MyCtrlLibrary.MyNewTextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.cmbSOTerms = New System.Windows.Forms.ComboBox()
        Me.cmbWritBy = New System.Windows.Forms.ComboBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ButExit2 = New System.Windows.Forms.Button()
        Me.btnDeleteSO = New System.Windows.Forms.Button()
        Me.btnEmail = New System.Windows.Forms.Button()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnSaveAsCM = New System.Windows.Forms.Button()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.btnExit1 = New System.Windows.Forms.Button()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnSaveSo = New System.Windows.Forms.Button()
        Me.btnBillOut = New System.Windows.Forms.Button()
        Me.btnSaveEST = New System.Windows.Forms.Button()
        Me.CtrlPanel = New System.Windows.Forms.TabControl()
        Me.txtFreight = New System.Windows.Forms.TextBox()
        Me.lblRightCorner = New System.Windows.Forms.Label()
        Me.txtLabor = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.btnDeposit = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.SOGRIDINSTRUCTIONS = New System.Windows.Forms.Label()
        Me.txtBillNo = New System.Windows.Forms.TextBox()
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnDiscount = New System.Windows.Forms.Button()
        Me.NumericUpDown1 = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.txtCompositePM = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.btnExit2 = New System.Windows.Forms.Button()
        Me.DgItems = New MyGridLibrary.MyGridEdit()
        Me.PartNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QUAN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UNITMEAS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColorID = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.COST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRICE = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.extPrice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TAX = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.colorcode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.pnlCustomer.SuspendLayout()
        Me.pnlReference.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.CtrlPanel.SuspendLayout()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DgItems, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.CtrlPanelBorder, Me.SelOpnWoBorder, Me.ReferenceBorder, Me.CustomerBorder, Me.ItemBorder, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1130, 560)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'CtrlPanelBorder
        '
        Me.CtrlPanelBorder.BackColor = System.Drawing.Color.White
        Me.CtrlPanelBorder.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CtrlPanelBorder.BorderWidth = 2
        Me.CtrlPanelBorder.Location = New System.Drawing.Point(924, 272)
        Me.CtrlPanelBorder.Name = "CtrlPanelBorder"
        Me.CtrlPanelBorder.Size = New System.Drawing.Size(226, 151)
        Me.CtrlPanelBorder.Visible = False
        '
        'SelOpnWoBorder
        '
        Me.SelOpnWoBorder.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.SelOpnWoBorder.BorderWidth = 2
        Me.SelOpnWoBorder.Location = New System.Drawing.Point(664, 8)
        Me.SelOpnWoBorder.Name = "SelOpnWoBorder"
        Me.SelOpnWoBorder.Size = New System.Drawing.Size(488, 236)
        Me.SelOpnWoBorder.Visible = False
        '
        'ReferenceBorder
        '
        Me.ReferenceBorder.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ReferenceBorder.BorderWidth = 2
        Me.ReferenceBorder.Location = New System.Drawing.Point(405, 8)
        Me.ReferenceBorder.Name = "ReferenceBorder"
        Me.ReferenceBorder.Size = New System.Drawing.Size(244, 239)
        Me.ReferenceBorder.Visible = False
        '
        'CustomerBorder
        '
        Me.CustomerBorder.BackColor = System.Drawing.Color.White
        Me.CustomerBorder.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CustomerBorder.BorderWidth = 2
        Me.CustomerBorder.Location = New System.Drawing.Point(11, 3)
        Me.CustomerBorder.Name = "CustomerBorder"
        Me.CustomerBorder.Size = New System.Drawing.Size(383, 244)
        Me.CustomerBorder.Visible = False
        '
        'ItemBorder
        '
        Me.ItemBorder.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ItemBorder.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ItemBorder.BorderWidth = 2
        Me.ItemBorder.Location = New System.Drawing.Point(11, 271)
        Me.ItemBorder.Name = "ItemBorder"
        Me.ItemBorder.Size = New System.Drawing.Size(901, 322)
        Me.ItemBorder.Visible = False
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.SystemColors.HotTrack
        Me.LineShape1.BorderWidth = 3
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 25
        Me.LineShape1.X2 = 1134
        Me.LineShape1.Y1 = 258
        Me.LineShape1.Y2 = 259
        '
        'pnlCustomer
        '
        Me.pnlCustomer.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.pnlCustomer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlCustomer.Controls.Add(Me.Label16)
        Me.pnlCustomer.Controls.Add(Me.txtTERMS)
        Me.pnlCustomer.Controls.Add(Me.txtphones)
        Me.pnlCustomer.Controls.Add(Me.txtContact)
        Me.pnlCustomer.Controls.Add(Me.txtZip)
        Me.pnlCustomer.Controls.Add(Me.txtState)
        Me.pnlCustomer.Controls.Add(Me.txtCity)
        Me.pnlCustomer.Controls.Add(Me.txtAddress)
        Me.pnlCustomer.Controls.Add(Me.txtCustName)
        Me.pnlCustomer.Controls.Add(Me.btnAddCustomer)
        Me.pnlCustomer.Controls.Add(Me.Label31)
        Me.pnlCustomer.Controls.Add(Me.Label30)
        Me.pnlCustomer.Controls.Add(Me.Label29)
        Me.pnlCustomer.Controls.Add(Me.lblCustomer)
        Me.pnlCustomer.Controls.Add(Me.Label7)
        Me.pnlCustomer.Controls.Add(Me.Label6)
        Me.pnlCustomer.Controls.Add(Me.Label5)
        Me.pnlCustomer.Controls.Add(Me.Label4)
        Me.pnlCustomer.Controls.Add(Me.Label3)
        Me.pnlCustomer.Controls.Add(Me.Label2)
        Me.pnlCustomer.Controls.Add(Me.Label1)
        Me.pnlCustomer.Controls.Add(Me.txtCustnum)
        Me.pnlCustomer.Location = New System.Drawing.Point(20, 12)
        Me.pnlCustomer.Name = "pnlCustomer"
        Me.pnlCustomer.Size = New System.Drawing.Size(365, 227)
        Me.pnlCustomer.TabIndex = 0
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(103, 174)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(227, 13)
        Me.Label16.TabIndex = 40
        Me.Label16.Text = "(See View / Edit Customer Information)"
        '
        'txtTERMS
        '
        Me.txtTERMS.Location = New System.Drawing.Point(272, 194)
        Me.txtTERMS.Name = "txtTERMS"
        Me.txtTERMS.Size = New System.Drawing.Size(77, 20)
        Me.txtTERMS.TabIndex = 39
        '
        'txtphones
        '
        Me.txtphones.Location = New System.Drawing.Point(91, 191)
        Me.txtphones.Name = "txtphones"
        Me.txtphones.Size = New System.Drawing.Size(128, 20)
        Me.txtphones.TabIndex = 8
        '
        'txtContact
        '
        Me.txtContact.Location = New System.Drawing.Point(90, 152)
        Me.txtContact.Name = "txtContact"
        Me.txtContact.Size = New System.Drawing.Size(262, 20)
        Me.txtContact.TabIndex = 6
        '
        'txtZip
        '
        Me.txtZip.Location = New System.Drawing.Point(272, 132)
        Me.txtZip.Name = "txtZip"
        Me.txtZip.Size = New System.Drawing.Size(80, 20)
        Me.txtZip.TabIndex = 5
        '
        'txtState
        '
        Me.txtState.Location = New System.Drawing.Point(90, 123)
        Me.txtState.Name = "txtState"
        Me.txtState.Size = New System.Drawing.Size(147, 20)
        Me.txtState.TabIndex = 4
        '
        'txtCity
        '
        Me.txtCity.Location = New System.Drawing.Point(90, 99)
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(262, 20)
        Me.txtCity.TabIndex = 3
        '
        'txtAddress
        '
        Me.txtAddress.Location = New System.Drawing.Point(91, 77)
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(262, 20)
        Me.txtAddress.TabIndex = 2
        '
        'txtCustName
        '
        Me.txtCustName.Location = New System.Drawing.Point(133, 52)
        Me.txtCustName.Name = "txtCustName"
        Me.txtCustName.Size = New System.Drawing.Size(217, 20)
        Me.txtCustName.TabIndex = 1
        '
        'btnAddCustomer
        '
        Me.btnAddCustomer.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnAddCustomer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddCustomer.Location = New System.Drawing.Point(210, 18)
        Me.btnAddCustomer.Name = "btnAddCustomer"
        Me.btnAddCustomer.Size = New System.Drawing.Size(139, 25)
        Me.btnAddCustomer.TabIndex = 36
        Me.btnAddCustomer.Text = "NEW CUSTOMER"
        Me.btnAddCustomer.UseVisualStyleBackColor = False
        '
        'Label31
        '
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(19, 22)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(111, 18)
        Me.Label31.TabIndex = 35
        Me.Label31.Text = "Customer Num"
        '
        'Label30
        '
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(223, 192)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(50, 26)
        Me.Label30.TabIndex = 34
        Me.Label30.Text = "Terms"
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(239, 127)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(34, 26)
        Me.Label29.TabIndex = 6
        Me.Label29.Text = "Zip"
        '
        'lblCustomer
        '
        Me.lblCustomer.AutoSize = True
        Me.lblCustomer.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCustomer.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustomer.Location = New System.Drawing.Point(9, 2)
        Me.lblCustomer.Name = "lblCustomer"
        Me.lblCustomer.Size = New System.Drawing.Size(95, 18)
        Me.lblCustomer.TabIndex = 29
        Me.lblCustomer.Tag = "lbl"
        Me.lblCustomer.Text = "CUSTOMER"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(20, 190)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(76, 26)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Phone"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(20, 167)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(70, 26)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "E Mail "
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(18, 147)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 26)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Contact"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(19, 122)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(76, 26)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "State"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(20, 99)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 18)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "City"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(19, 77)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(76, 18)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "Address"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(19, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(111, 18)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "Customer Name"
        '
        'txtCustnum
        '
        Me.txtCustnum.Location = New System.Drawing.Point(133, 20)
        Me.txtCustnum.Name = "txtCustnum"
        Me.txtCustnum.ReadOnly = True
        Me.txtCustnum.Size = New System.Drawing.Size(71, 20)
        Me.txtCustnum.TabIndex = 0
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Location = New System.Drawing.Point(175, 65)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(137, 50)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Post and/or View Deposits  ------->" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'txtDiscount
        '
        Me.txtDiscount.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtDiscount.Enabled = False
        Me.txtDiscount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDiscount.Location = New System.Drawing.Point(1037, 449)
        Me.txtDiscount.Name = "txtDiscount"
        Me.txtDiscount.ReadOnly = True
        Me.txtDiscount.Size = New System.Drawing.Size(98, 20)
        Me.txtDiscount.TabIndex = 2
        Me.txtDiscount.TabStop = False
        Me.txtDiscount.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.Enabled = False
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(932, 432)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(81, 17)
        Me.Label8.TabIndex = 9
        Me.Label8.Text = "Items"
        '
        'txtSalesTax
        '
        Me.txtSalesTax.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtSalesTax.Enabled = False
        Me.txtSalesTax.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSalesTax.Location = New System.Drawing.Point(1037, 529)
        Me.txtSalesTax.Name = "txtSalesTax"
        Me.txtSalesTax.ReadOnly = True
        Me.txtSalesTax.Size = New System.Drawing.Size(98, 20)
        Me.txtSalesTax.TabIndex = 4
        Me.txtSalesTax.TabStop = False
        Me.txtSalesTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTotal
        '
        Me.txtTotal.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtTotal.Enabled = False
        Me.txtTotal.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTotal.Location = New System.Drawing.Point(1037, 549)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.ReadOnly = True
        Me.txtTotal.Size = New System.Drawing.Size(98, 20)
        Me.txtTotal.TabIndex = 5
        Me.txtTotal.TabStop = False
        Me.txtTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDeposit
        '
        Me.txtDeposit.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtDeposit.Enabled = False
        Me.txtDeposit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtDeposit.Location = New System.Drawing.Point(1037, 569)
        Me.txtDeposit.Name = "txtDeposit"
        Me.txtDeposit.ReadOnly = True
        Me.txtDeposit.Size = New System.Drawing.Size(98, 20)
        Me.txtDeposit.TabIndex = 6
        Me.txtDeposit.TabStop = False
        Me.txtDeposit.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtParts
        '
        Me.txtParts.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtParts.Enabled = False
        Me.txtParts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtParts.Location = New System.Drawing.Point(1037, 429)
        Me.txtParts.Name = "txtParts"
        Me.txtParts.ReadOnly = True
        Me.txtParts.Size = New System.Drawing.Size(98, 20)
        Me.txtParts.TabIndex = 1
        Me.txtParts.TabStop = False
        Me.txtParts.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtBalDue
        '
        Me.txtBalDue.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtBalDue.Enabled = False
        Me.txtBalDue.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBalDue.Location = New System.Drawing.Point(1037, 589)
        Me.txtBalDue.Name = "txtBalDue"
        Me.txtBalDue.ReadOnly = True
        Me.txtBalDue.Size = New System.Drawing.Size(98, 20)
        Me.txtBalDue.TabIndex = 7
        Me.txtBalDue.TabStop = False
        Me.txtBalDue.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.Enabled = False
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(933, 490)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(81, 17)
        Me.Label10.TabIndex = 16
        Me.Label10.Text = "Labor"
        '
        'Label12
        '
        Me.Label12.Enabled = False
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(933, 528)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(81, 17)
        Me.Label12.TabIndex = 18
        Me.Label12.Text = "Sales Tax"
        '
        'Label13
        '
        Me.Label13.Enabled = False
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(932, 545)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(81, 17)
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "Total"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(933, 585)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(96, 19)
        Me.Label15.TabIndex = 21
        Me.Label15.Text = "Balance Due"
        '
        'pnlReference
        '
        Me.pnlReference.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlReference.Controls.Add(Me.lblReference)
        Me.pnlReference.Controls.Add(Me.Label11)
        Me.pnlReference.Controls.Add(Me.TextBox2)
        Me.pnlReference.Controls.Add(Me.TextBox1)
        Me.pnlReference.Controls.Add(Me.GoToItemList)
        Me.pnlReference.Controls.Add(Me.lblStatus)
        Me.pnlReference.Controls.Add(Me.txtOrigDate)
        Me.pnlReference.Controls.Add(Me.txtPo)
        Me.pnlReference.Controls.Add(Me.txtTransnum)
        Me.pnlReference.Controls.Add(Me.Label39)
        Me.pnlReference.Controls.Add(Me.Label41)
        Me.pnlReference.Controls.Add(Me.Label40)
        Me.pnlReference.Controls.Add(Me.Label38)
        Me.pnlReference.Controls.Add(Me.Label36)
        Me.pnlReference.Controls.Add(Me.Label35)
        Me.pnlReference.Controls.Add(Me.cmbSOTerms)
        Me.pnlReference.Controls.Add(Me.cmbWritBy)
        Me.pnlReference.Location = New System.Drawing.Point(411, 12)
        Me.pnlReference.Name = "pnlReference"
        Me.pnlReference.Size = New System.Drawing.Size(227, 227)
        Me.pnlReference.TabIndex = 28
        '
        'lblReference
        '
        Me.lblReference.AutoSize = True
        Me.lblReference.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblReference.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReference.Location = New System.Drawing.Point(8, 2)
        Me.lblReference.Name = "lblReference"
        Me.lblReference.Size = New System.Drawing.Size(102, 18)
        Me.lblReference.TabIndex = 31
        Me.lblReference.Tag = "lbl"
        Me.lblReference.Text = "REFERENCE"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(58, 152)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(50, 13)
        Me.Label11.TabIndex = 91
        Me.Label11.Text = "(optional)"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.Red
        Me.TextBox2.Location = New System.Drawing.Point(95, 122)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(15, 24)
        Me.TextBox2.TabIndex = 90
        Me.TextBox2.Text = "*"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.Red
        Me.TextBox1.Location = New System.Drawing.Point(95, 45)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(15, 24)
        Me.TextBox1.TabIndex = 89
        Me.TextBox1.Text = "*"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GoToItemList
        '
        Me.GoToItemList.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GoToItemList.Location = New System.Drawing.Point(15, 188)
        Me.GoToItemList.Name = "GoToItemList"
        Me.GoToItemList.Size = New System.Drawing.Size(204, 31)
        Me.GoToItemList.TabIndex = 88
        Me.GoToItemList.Text = "Proceed to Item List"
        Me.GoToItemList.UseVisualStyleBackColor = False
        '
        'lblStatus
        '
        Me.lblStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(116, 20)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(105, 17)
        Me.lblStatus.TabIndex = 53
        Me.lblStatus.Text = "NEW "
        '
        'txtOrigDate
        '
        Me.txtOrigDate.Location = New System.Drawing.Point(116, 43)
        Me.txtOrigDate.Name = "txtOrigDate"
        Me.txtOrigDate.Size = New System.Drawing.Size(103, 20)
        Me.txtOrigDate.TabIndex = 3
        Me.txtOrigDate.TabStop = False
        '
        'txtPo
        '
        Me.txtPo.Location = New System.Drawing.Point(116, 149)
        Me.txtPo.Name = "txtPo"
        Me.txtPo.Size = New System.Drawing.Size(104, 20)
        Me.txtPo.TabIndex = 8
        Me.txtPo.TabStop = False
        '
        'txtTransnum
        '
        Me.txtTransnum.Location = New System.Drawing.Point(116, 69)
        Me.txtTransnum.Name = "txtTransnum"
        Me.txtTransnum.ReadOnly = True
        Me.txtTransnum.Size = New System.Drawing.Size(104, 20)
        Me.txtTransnum.TabIndex = 4
        Me.txtTransnum.TabStop = False
        Me.txtTransnum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label39
        '
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(12, 47)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(43, 20)
        Me.Label39.TabIndex = 50
        Me.Label39.Text = "Date"
        '
        'Label41
        '
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(12, 149)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(40, 20)
        Me.Label41.TabIndex = 47
        Me.Label41.Text = "PO# :"
        '
        'Label40
        '
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(12, 23)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(49, 20)
        Me.Label40.TabIndex = 46
        Me.Label40.Text = "Status"
        '
        'Label38
        '
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(12, 124)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(74, 20)
        Me.Label38.TabIndex = 44
        Me.Label38.Text = "SO Terms"
        '
        'Label36
        '
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(12, 97)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(83, 20)
        Me.Label36.TabIndex = 42
        Me.Label36.Text = "Written By"
        '
        'Label35
        '
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(12, 72)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(98, 20)
        Me.Label35.TabIndex = 41
        Me.Label35.Text = "Sales Order #"
        '
        'cmbSOTerms
        '
        Me.cmbSOTerms.AllowDrop = True
        Me.cmbSOTerms.FormattingEnabled = True
        Me.cmbSOTerms.Location = New System.Drawing.Point(116, 120)
        Me.cmbSOTerms.Name = "cmbSOTerms"
        Me.cmbSOTerms.Size = New System.Drawing.Size(105, 21)
        Me.cmbSOTerms.TabIndex = 87
        Me.cmbSOTerms.TabStop = False
        '
        'cmbWritBy
        '
        Me.cmbWritBy.FormattingEnabled = True
        Me.cmbWritBy.Location = New System.Drawing.Point(116, 92)
        Me.cmbWritBy.Name = "cmbWritBy"
        Me.cmbWritBy.Size = New System.Drawing.Size(105, 21)
        Me.cmbWritBy.TabIndex = 5
        Me.cmbWritBy.TabStop = False
        '
        'Timer1
        '
        '
        'Timer2
        '
        '
        'Timer3
        '
        '
        'Column1
        '
        Me.Column1.DataPropertyName = "partno"
        Me.Column1.HeaderText = "Column1"
        Me.Column1.Name = "Column1"
        '
        'Column2
        '
        Me.Column2.DataPropertyName = "partname"
        Me.Column2.HeaderText = "Column2"
        Me.Column2.Name = "Column2"
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "partno"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "partname"
        Me.DataGridViewTextBoxColumn2.HeaderText = "Column2"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "partno"
        Me.DataGridViewTextBoxColumn3.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.DataPropertyName = "partname"
        Me.DataGridViewTextBoxColumn4.HeaderText = "Column2"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "partno"
        Me.DataGridViewTextBoxColumn5.HeaderText = "Column1"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "partname"
        Me.DataGridViewTextBoxColumn6.HeaderText = "Column2"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ButExit2)
        Me.TabPage2.Controls.Add(Me.btnDeleteSO)
        Me.TabPage2.Controls.Add(Me.btnEmail)
        Me.TabPage2.Controls.Add(Me.btnPrint)
        Me.TabPage2.Controls.Add(Me.btnSaveAsCM)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(207, 113)
        Me.TabPage2.TabIndex = 2
        Me.TabPage2.Text = "OTHER OPTIONS"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ButExit2
        '
        Me.ButExit2.BackColor = System.Drawing.Color.Red
        Me.ButExit2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButExit2.ForeColor = System.Drawing.Color.White
        Me.ButExit2.Location = New System.Drawing.Point(156, 74)
        Me.ButExit2.Name = "ButExit2"
        Me.ButExit2.Size = New System.Drawing.Size(22, 25)
        Me.ButExit2.TabIndex = 56
        Me.ButExit2.Text = "X"
        Me.ButExit2.UseVisualStyleBackColor = False
        '
        'btnDeleteSO
        '
        Me.btnDeleteSO.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnDeleteSO.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteSO.Location = New System.Drawing.Point(26, 73)
        Me.btnDeleteSO.Name = "btnDeleteSO"
        Me.btnDeleteSO.Size = New System.Drawing.Size(124, 26)
        Me.btnDeleteSO.TabIndex = 13
        Me.btnDeleteSO.Text = "Delete SO"
        Me.btnDeleteSO.UseVisualStyleBackColor = False
        '
        'btnEmail
        '
        Me.btnEmail.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnEmail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEmail.Location = New System.Drawing.Point(26, 29)
        Me.btnEmail.Name = "btnEmail"
        Me.btnEmail.Size = New System.Drawing.Size(152, 26)
        Me.btnEmail.TabIndex = 12
        Me.btnEmail.Text = "Email"
        Me.btnEmail.UseVisualStyleBackColor = False
        '
        'btnPrint
        '
        Me.btnPrint.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnPrint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(26, 6)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(152, 26)
        Me.btnPrint.TabIndex = 11
        Me.btnPrint.Text = "Print"
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'btnSaveAsCM
        '
        Me.btnSaveAsCM.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnSaveAsCM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveAsCM.Location = New System.Drawing.Point(26, 51)
        Me.btnSaveAsCM.Name = "btnSaveAsCM"
        Me.btnSaveAsCM.Size = New System.Drawing.Size(152, 26)
        Me.btnSaveAsCM.TabIndex = 7
        Me.btnSaveAsCM.Text = "Save As Credit Memo"
        Me.btnSaveAsCM.UseVisualStyleBackColor = False
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TabPage1.Controls.Add(Me.btnExit1)
        Me.TabPage1.Controls.Add(Me.btnExit)
        Me.TabPage1.Controls.Add(Me.btnSaveSo)
        Me.TabPage1.Controls.Add(Me.btnBillOut)
        Me.TabPage1.Controls.Add(Me.btnSaveEST)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(207, 113)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "CONTROL PANEL"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'btnExit1
        '
        Me.btnExit1.BackColor = System.Drawing.Color.Red
        Me.btnExit1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit1.ForeColor = System.Drawing.Color.White
        Me.btnExit1.Location = New System.Drawing.Point(31, 84)
        Me.btnExit1.Name = "btnExit1"
        Me.btnExit1.Size = New System.Drawing.Size(22, 25)
        Me.btnExit1.TabIndex = 55
        Me.btnExit1.Text = "X"
        Me.btnExit1.UseVisualStyleBackColor = False
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(31, 84)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(145, 26)
        Me.btnExit.TabIndex = 12
        Me.btnExit.Text = " EXIT"
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'btnSaveSo
        '
        Me.btnSaveSo.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnSaveSo.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveSo.Location = New System.Drawing.Point(31, 32)
        Me.btnSaveSo.Name = "btnSaveSo"
        Me.btnSaveSo.Size = New System.Drawing.Size(145, 26)
        Me.btnSaveSo.TabIndex = 8
        Me.btnSaveSo.Text = "Save As Sales Order"
        Me.btnSaveSo.UseVisualStyleBackColor = False
        '
        'btnBillOut
        '
        Me.btnBillOut.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnBillOut.FlatAppearance.BorderSize = 0
        Me.btnBillOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBillOut.Location = New System.Drawing.Point(31, 58)
        Me.btnBillOut.Name = "btnBillOut"
        Me.btnBillOut.Size = New System.Drawing.Size(145, 26)
        Me.btnBillOut.TabIndex = 7
        Me.btnBillOut.Text = "Bill Out SO"
        Me.btnBillOut.UseVisualStyleBackColor = False
        '
        'btnSaveEST
        '
        Me.btnSaveEST.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnSaveEST.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSaveEST.Location = New System.Drawing.Point(31, 6)
        Me.btnSaveEST.Name = "btnSaveEST"
        Me.btnSaveEST.Size = New System.Drawing.Size(145, 26)
        Me.btnSaveEST.TabIndex = 6
        Me.btnSaveEST.Text = "Save As Estimate"
        Me.btnSaveEST.UseVisualStyleBackColor = False
        '
        'CtrlPanel
        '
        Me.CtrlPanel.Controls.Add(Me.TabPage1)
        Me.CtrlPanel.Controls.Add(Me.TabPage2)
        Me.CtrlPanel.Location = New System.Drawing.Point(930, 279)
        Me.CtrlPanel.Name = "CtrlPanel"
        Me.CtrlPanel.SelectedIndex = 0
        Me.CtrlPanel.Size = New System.Drawing.Size(215, 139)
        Me.CtrlPanel.TabIndex = 42
        '
        'txtFreight
        '
        Me.txtFreight.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtFreight.Enabled = False
        Me.txtFreight.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFreight.Location = New System.Drawing.Point(1037, 509)
        Me.txtFreight.Name = "txtFreight"
        Me.txtFreight.ReadOnly = True
        Me.txtFreight.Size = New System.Drawing.Size(98, 20)
        Me.txtFreight.TabIndex = 46
        Me.txtFreight.TabStop = False
        Me.txtFreight.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblRightCorner
        '
        Me.lblRightCorner.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRightCorner.ForeColor = System.Drawing.Color.DarkBlue
        Me.lblRightCorner.Location = New System.Drawing.Point(688, 46)
        Me.lblRightCorner.Name = "lblRightCorner"
        Me.lblRightCorner.Size = New System.Drawing.Size(457, 185)
        Me.lblRightCorner.TabIndex = 44
        Me.lblRightCorner.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'txtLabor
        '
        Me.txtLabor.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtLabor.Enabled = False
        Me.txtLabor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLabor.Location = New System.Drawing.Point(1037, 489)
        Me.txtLabor.Name = "txtLabor"
        Me.txtLabor.ReadOnly = True
        Me.txtLabor.Size = New System.Drawing.Size(98, 20)
        Me.txtLabor.TabIndex = 48
        Me.txtLabor.TabStop = False
        Me.txtLabor.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label18
        '
        Me.Label18.Enabled = False
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(933, 511)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(81, 17)
        Me.Label18.TabIndex = 49
        Me.Label18.Text = "Freight"
        '
        'btnDeposit
        '
        Me.btnDeposit.BackColor = System.Drawing.Color.LightSteelBlue
        Me.btnDeposit.Enabled = False
        Me.btnDeposit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeposit.Location = New System.Drawing.Point(930, 562)
        Me.btnDeposit.Name = "btnDeposit"
        Me.btnDeposit.Size = New System.Drawing.Size(99, 23)
        Me.btnDeposit.TabIndex = 50
        Me.btnDeposit.Text = "Deposit "
        Me.btnDeposit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDeposit.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(27, 283)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(95, 23)
        Me.Label14.TabIndex = 51
        Me.Label14.Text = "ITEMS LIST"
        '
        'SOGRIDINSTRUCTIONS
        '
        Me.SOGRIDINSTRUCTIONS.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SOGRIDINSTRUCTIONS.ForeColor = System.Drawing.Color.DarkBlue
        Me.SOGRIDINSTRUCTIONS.Location = New System.Drawing.Point(112, 282)
        Me.SOGRIDINSTRUCTIONS.Name = "SOGRIDINSTRUCTIONS"
        Me.SOGRIDINSTRUCTIONS.Size = New System.Drawing.Size(794, 24)
        Me.SOGRIDINSTRUCTIONS.TabIndex = 52
        '
        'txtBillNo
        '
        Me.txtBillNo.Location = New System.Drawing.Point(844, 30)
        Me.txtBillNo.Name = "txtBillNo"
        Me.txtBillNo.Size = New System.Drawing.Size(129, 20)
        Me.txtBillNo.TabIndex = 54
        Me.txtBillNo.Visible = False
        '
        'btnDiscount
        '
        Me.btnDiscount.BackColor = System.Drawing.Color.LightSteelBlue
        Me.btnDiscount.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDiscount.Location = New System.Drawing.Point(934, 449)
        Me.btnDiscount.Name = "btnDiscount"
        Me.btnDiscount.Size = New System.Drawing.Size(99, 23)
        Me.btnDiscount.TabIndex = 55
        Me.btnDiscount.Text = "Items Discount"
        Me.btnDiscount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnDiscount.UseVisualStyleBackColor = False
        '
        'NumericUpDown1
        '
        Me.NumericUpDown1.Location = New System.Drawing.Point(935, 452)
        Me.NumericUpDown1.Name = "NumericUpDown1"
        Me.NumericUpDown1.Size = New System.Drawing.Size(57, 20)
        Me.NumericUpDown1.TabIndex = 56
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(996, 456)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(16, 13)
        Me.Label17.TabIndex = 57
        Me.Label17.Text = "%"
        '
        'txtCompositePM
        '
        Me.txtCompositePM.BackColor = System.Drawing.SystemColors.HighlightText
        Me.txtCompositePM.Enabled = False
        Me.txtCompositePM.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtCompositePM.Location = New System.Drawing.Point(1037, 469)
        Me.txtCompositePM.Name = "txtCompositePM"
        Me.txtCompositePM.ReadOnly = True
        Me.txtCompositePM.Size = New System.Drawing.Size(98, 20)
        Me.txtCompositePM.TabIndex = 58
        Me.txtCompositePM.TabStop = False
        Me.txtCompositePM.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label19
        '
        Me.Label19.Enabled = False
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(932, 472)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(107, 22)
        Me.Label19.TabIndex = 59
        Me.Label19.Text = "Composite PM"
        '
        'btnExit2
        '
        Me.btnExit2.BackColor = System.Drawing.Color.Red
        Me.btnExit2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit2.ForeColor = System.Drawing.Color.White
        Me.btnExit2.Location = New System.Drawing.Point(1104, 18)
        Me.btnExit2.Name = "btnExit2"
        Me.btnExit2.Size = New System.Drawing.Size(22, 25)
        Me.btnExit2.TabIndex = 60
        Me.btnExit2.Text = "X"
        Me.btnExit2.UseVisualStyleBackColor = False
        '
        'DgItems
        '
        Me.DgItems.AllowUserToAddRows = False
        Me.DgItems.AllowUserToDeleteRows = False
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.White
        Me.DgItems.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.DgItems.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DgItems.BackgroundColor = System.Drawing.Color.GhostWhite
        Me.DgItems.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgItems.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DgItems.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DgItems.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PartNo, Me.Column4, Me.QUAN, Me.UNITMEAS, Me.ColorID, Me.COST, Me.PRICE, Me.extPrice, Me.TAX, Me.colorcode})
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgItems.DefaultCellStyle = DataGridViewCellStyle2
        Me.DgItems.EditMode = System.Windows.Forms.DataGridViewEditMode.EditOnEnter
        Me.DgItems.Enabled = False
        Me.DgItems.EnableHeadersVisualStyles = False
        Me.DgItems.Location = New System.Drawing.Point(21, 309)
        Me.DgItems.MultiSelect = False
        Me.DgItems.Name = "DgItems"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DgItems.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DgItems.RowHeadersWidth = 25
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.White
        Me.DgItems.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.DgItems.RowTemplate.Height = 18
        Me.DgItems.Size = New System.Drawing.Size(885, 267)
        Me.DgItems.TabIndex = 39
        '
        'PartNo
        '
        Me.PartNo.DataPropertyName = "PartNo"
        Me.PartNo.HeaderText = "Item No"
        Me.PartNo.Name = "PartNo"
        Me.PartNo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PartNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PartNo.Width = 150
        '
        'Column4
        '
        Me.Column4.DataPropertyName = "PartName"
        Me.Column4.HeaderText = "Description"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 290
        '
        'QUAN
        '
        Me.QUAN.DataPropertyName = "QUAN"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "N1"
        DataGridViewCellStyle5.NullValue = "0"
        Me.QUAN.DefaultCellStyle = DataGridViewCellStyle5
        Me.QUAN.HeaderText = "Quan"
        Me.QUAN.Name = "QUAN"
        Me.QUAN.Width = 40
        '
        'UNITMEAS
        '
        Me.UNITMEAS.DataPropertyName = "unitmeas"
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.UNITMEAS.DefaultCellStyle = DataGridViewCellStyle6
        Me.UNITMEAS.HeaderText = "Unit Meas."
        Me.UNITMEAS.Name = "UNITMEAS"
        Me.UNITMEAS.ReadOnly = True
        Me.UNITMEAS.Width = 60
        '
        'ColorID
        '
        Me.ColorID.DataPropertyName = "ColorID"
        Me.ColorID.DisplayStyle = System.Windows.Forms.DataGridViewComboBoxDisplayStyle.ComboBox
        Me.ColorID.HeaderText = "Color"
        Me.ColorID.Name = "ColorID"
        Me.ColorID.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColorID.Width = 60
        '
        'COST
        '
        Me.COST.DataPropertyName = "Cost"
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle7.Format = "C2"
        DataGridViewCellStyle7.NullValue = "0"
        Me.COST.DefaultCellStyle = DataGridViewCellStyle7
        Me.COST.HeaderText = "Cost/Unit"
        Me.COST.Name = "COST"
        Me.COST.ReadOnly = True
        Me.COST.Width = 60
        '
        'PRICE
        '
        Me.PRICE.DataPropertyName = "Price"
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Format = "C2"
        DataGridViewCellStyle10.NullValue = "0"
        Me.PRICE.DefaultCellStyle = DataGridViewCellStyle10
        Me.PRICE.HeaderText = "Price/Unit"
        Me.PRICE.Name = "PRICE"
        Me.PRICE.Width = 60
        '
        'extPrice
        '
        Me.extPrice.DataPropertyName = "extprice"
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Format = "C2"
        DataGridViewCellStyle11.NullValue = "0"
        Me.extPrice.DefaultCellStyle = DataGridViewCellStyle11
        Me.extPrice.HeaderText = "Line Total"
        Me.extPrice.Name = "extPrice"
        Me.extPrice.ReadOnly = True
        Me.extPrice.Width = 70
        '
        'TAX
        '
        Me.TAX.DataPropertyName = "taxable"
        Me.TAX.HeaderText = "Tax"
        Me.TAX.Name = "TAX"
        Me.TAX.ReadOnly = True
        Me.TAX.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TAX.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.TAX.Width = 30
        '
        'colorcode
        '
        Me.colorcode.DataPropertyName = "colorcode"
        Me.colorcode.HeaderText = "colorcode"
        Me.colorcode.Name = "colorcode"
        Me.colorcode.ReadOnly = True
        Me.colorcode.Visible = False
        Me.colorcode.Width = 50
        '
        'Timer4
        '
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(986, 428)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(27, 20)
        Me.Button1.TabIndex = 61
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'frmSalesOrder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(1130, 615)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnExit2)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.txtCompositePM)
        Me.Controls.Add(Me.btnDiscount)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.NumericUpDown1)
        Me.Controls.Add(Me.txtBillNo)
        Me.Controls.Add(Me.SOGRIDINSTRUCTIONS)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.DgItems)
        Me.Controls.Add(Me.btnDeposit)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.txtLabor)
        Me.Controls.Add(Me.txtFreight)
        Me.Controls.Add(Me.lblRightCorner)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.txtBalDue)
        Me.Controls.Add(Me.txtParts)
        Me.Controls.Add(Me.txtDeposit)
        Me.Controls.Add(Me.txtTotal)
        Me.Controls.Add(Me.txtSalesTax)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtDiscount)
        Me.Controls.Add(Me.pnlCustomer)
        Me.Controls.Add(Me.CtrlPanel)
        Me.Controls.Add(Me.pnlReference)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmSalesOrder"
        Me.ShowIcon = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TransparencyKey = System.Drawing.Color.Khaki
        Me.pnlCustomer.ResumeLayout(False)
        Me.pnlCustomer.PerformLayout()
        Me.pnlReference.ResumeLayout(False)
        Me.pnlReference.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.CtrlPanel.ResumeLayout(False)
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumericUpDown1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DgItems, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
