<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAcctsReceivable
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' .NET disposes the owned customer finder with the form; Mono leaves it on screen.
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
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.pnlCust = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtArBal = New MyCtrlLibrary.NoTabNewTextBox()
        Me.txPhone = New MyCtrlLibrary.MyNewTextBox()
        Me.chkMailInvoice = New System.Windows.Forms.CheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txCustMemo = New MyCtrlLibrary.MyNewTextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.txFax = New MyCtrlLibrary.MyNewTextBox()
        Me.txState = New MyCtrlLibrary.MyNewTextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.txBillState = New MyCtrlLibrary.MyNewTextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.chkEmailInvoice = New System.Windows.Forms.CheckBox()
        Me.chkFaxInvoice = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.txEmail = New MyCtrlLibrary.MyNewTextBox()
        Me.txContact = New MyCtrlLibrary.MyNewTextBox()
        Me.txBillZip = New MyCtrlLibrary.MyNewTextBox()
        Me.txZip = New MyCtrlLibrary.MyNewTextBox()
        Me.txBillCity = New MyCtrlLibrary.MyNewTextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.txCity = New MyCtrlLibrary.MyNewTextBox()
        Me.txBillName = New MyCtrlLibrary.MyNewTextBox()
        Me.txAddress = New MyCtrlLibrary.MyNewTextBox()
        Me.txBillAddress = New MyCtrlLibrary.MyNewTextBox()
        Me.txCustNum = New MyCtrlLibrary.MyNewTextBox()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.txCustname = New MyCtrlLibrary.MyNewTextBox()
        Me.lblWait = New System.Windows.Forms.Label()
        Me.pnlMain = New System.Windows.Forms.Panel()
        Me.txtAllowance = New MyCtrlLibrary.NoTabNewTextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.btnDelRec = New System.Windows.Forms.Button()
        Me.lblRemainder = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.btnPrint = New System.Windows.Forms.Button()
        Me.btnPost = New System.Windows.Forms.Button()
        Me.btnManual = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.rbHist = New System.Windows.Forms.RadioButton()
        Me.rbPost = New System.Windows.Forms.RadioButton()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbPmtType = New System.Windows.Forms.ComboBox()
        Me.SmartDate1 = New MyCtrlLibrary.SmartDate()
        Me.txtFundsRecv = New MyCtrlLibrary.NoTabNewTextBox()
        Me.txtChkNum = New MyCtrlLibrary.NoTabNewTextBox()
        Me.lblMyExit = New System.Windows.Forms.Label()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.lblUnable = New System.Windows.Forms.Label()
        Me.dgAR = New MyGridLibrary.ReceiversGrid()
        Me.DateRecv = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.transtype = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RefNum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.debit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.credit = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.balance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UnPaid = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Applied = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtTypeCust = New System.Windows.Forms.TextBox()
        Me.txtPmtTerms = New System.Windows.Forms.TextBox()
        Me.txtTaxCode = New System.Windows.Forms.TextBox()
        Me.txtCustName = New System.Windows.Forms.TextBox()
        Me.pnlCust.SuspendLayout()
        Me.pnlMain.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.dgAR, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Location = New System.Drawing.Point(547, 1)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(221, 216)
        '
        'pnlCust
        '
        Me.pnlCust.Controls.Add(Me.txtCustName)
        Me.pnlCust.Controls.Add(Me.txtTaxCode)
        Me.pnlCust.Controls.Add(Me.txtPmtTerms)
        Me.pnlCust.Controls.Add(Me.txtTypeCust)
        Me.pnlCust.Controls.Add(Me.Label1)
        Me.pnlCust.Controls.Add(Me.txtArBal)
        Me.pnlCust.Controls.Add(Me.txPhone)
        Me.pnlCust.Controls.Add(Me.chkMailInvoice)
        Me.pnlCust.Controls.Add(Me.Label18)
        Me.pnlCust.Controls.Add(Me.txCustMemo)
        Me.pnlCust.Controls.Add(Me.Label22)
        Me.pnlCust.Controls.Add(Me.txFax)
        Me.pnlCust.Controls.Add(Me.txState)
        Me.pnlCust.Controls.Add(Me.Label21)
        Me.pnlCust.Controls.Add(Me.txBillState)
        Me.pnlCust.Controls.Add(Me.Label19)
        Me.pnlCust.Controls.Add(Me.chkEmailInvoice)
        Me.pnlCust.Controls.Add(Me.chkFaxInvoice)
        Me.pnlCust.Controls.Add(Me.Label17)
        Me.pnlCust.Controls.Add(Me.Label15)
        Me.pnlCust.Controls.Add(Me.txEmail)
        Me.pnlCust.Controls.Add(Me.txContact)
        Me.pnlCust.Controls.Add(Me.txBillZip)
        Me.pnlCust.Controls.Add(Me.txZip)
        Me.pnlCust.Controls.Add(Me.txBillCity)
        Me.pnlCust.Controls.Add(Me.Label14)
        Me.pnlCust.Controls.Add(Me.Label7)
        Me.pnlCust.Controls.Add(Me.Label13)
        Me.pnlCust.Controls.Add(Me.Label12)
        Me.pnlCust.Controls.Add(Me.Label11)
        Me.pnlCust.Controls.Add(Me.Label10)
        Me.pnlCust.Controls.Add(Me.Label9)
        Me.pnlCust.Controls.Add(Me.Label8)
        Me.pnlCust.Controls.Add(Me.Label6)
        Me.pnlCust.Controls.Add(Me.Label5)
        Me.pnlCust.Controls.Add(Me.Label3)
        Me.pnlCust.Controls.Add(Me.Label16)
        Me.pnlCust.Controls.Add(Me.Label20)
        Me.pnlCust.Controls.Add(Me.txCity)
        Me.pnlCust.Controls.Add(Me.txBillName)
        Me.pnlCust.Controls.Add(Me.txAddress)
        Me.pnlCust.Controls.Add(Me.txBillAddress)
        Me.pnlCust.Controls.Add(Me.txCustNum)
        Me.pnlCust.Controls.Add(Me.ShapeContainer2)
        Me.pnlCust.Enabled = False
        Me.pnlCust.Location = New System.Drawing.Point(45, 61)
        Me.pnlCust.Name = "pnlCust"
        Me.pnlCust.Size = New System.Drawing.Size(419, 540)
        Me.pnlCust.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(185, 509)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(50, 15)
        Me.Label1.TabIndex = 102
        Me.Label1.Text = "AR Bal"
        '
        'txtArBal
        '
        Me.txtArBal.Location = New System.Drawing.Point(275, 508)
        Me.txtArBal.Name = "txtArBal"
        Me.txtArBal.ReadOnly = True
        Me.txtArBal.Size = New System.Drawing.Size(126, 20)
        Me.txtArBal.TabIndex = 101
        Me.txtArBal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txPhone
        '
        Me.txPhone.Location = New System.Drawing.Point(274, 258)
        Me.txPhone.Name = "txPhone"
        Me.txPhone.ReadOnly = True
        Me.txPhone.Size = New System.Drawing.Size(135, 20)
        Me.txPhone.TabIndex = 6
        '
        'chkMailInvoice
        '
        Me.chkMailInvoice.BackColor = System.Drawing.Color.Transparent
        Me.chkMailInvoice.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkMailInvoice.Location = New System.Drawing.Point(221, 314)
        Me.chkMailInvoice.Name = "chkMailInvoice"
        Me.chkMailInvoice.Size = New System.Drawing.Size(180, 19)
        Me.chkMailInvoice.TabIndex = 10
        Me.chkMailInvoice.Text = "Mail Invoice"
        Me.chkMailInvoice.UseVisualStyleBackColor = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(17, 355)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(112, 15)
        Me.Label18.TabIndex = 99
        Me.Label18.Text = "Customer Memo"
        '
        'txCustMemo
        '
        Me.txCustMemo.Location = New System.Drawing.Point(14, 373)
        Me.txCustMemo.Multiline = True
        Me.txCustMemo.Name = "txCustMemo"
        Me.txCustMemo.ReadOnly = True
        Me.txCustMemo.Size = New System.Drawing.Size(390, 129)
        Me.txCustMemo.TabIndex = 93
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(16, 141)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(40, 15)
        Me.Label22.TabIndex = 98
        Me.Label22.Text = "State"
        '
        'txFax
        '
        Me.txFax.Location = New System.Drawing.Point(63, 198)
        Me.txFax.Name = "txFax"
        Me.txFax.ReadOnly = True
        Me.txFax.Size = New System.Drawing.Size(142, 20)
        Me.txFax.TabIndex = 0
        '
        'txState
        '
        Me.txState.Location = New System.Drawing.Point(62, 140)
        Me.txState.Name = "txState"
        Me.txState.ReadOnly = True
        Me.txState.Size = New System.Drawing.Size(142, 20)
        Me.txState.TabIndex = 0
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(216, 170)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(65, 15)
        Me.Label21.TabIndex = 97
        Me.Label21.Text = "Bill State"
        '
        'txBillState
        '
        Me.txBillState.Location = New System.Drawing.Point(283, 168)
        Me.txBillState.Name = "txBillState"
        Me.txBillState.ReadOnly = True
        Me.txBillState.Size = New System.Drawing.Size(127, 20)
        Me.txBillState.TabIndex = 85
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(213, 290)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(67, 15)
        Me.Label19.TabIndex = 96
        Me.Label19.Text = "Tax Code"
        '
        'chkEmailInvoice
        '
        Me.chkEmailInvoice.BackColor = System.Drawing.Color.Transparent
        Me.chkEmailInvoice.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkEmailInvoice.Location = New System.Drawing.Point(221, 331)
        Me.chkEmailInvoice.Name = "chkEmailInvoice"
        Me.chkEmailInvoice.Size = New System.Drawing.Size(180, 19)
        Me.chkEmailInvoice.TabIndex = 11
        Me.chkEmailInvoice.Text = "Email Invoice"
        Me.chkEmailInvoice.UseVisualStyleBackColor = False
        '
        'chkFaxInvoice
        '
        Me.chkFaxInvoice.BackColor = System.Drawing.Color.Transparent
        Me.chkFaxInvoice.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkFaxInvoice.Location = New System.Drawing.Point(221, 347)
        Me.chkFaxInvoice.Name = "chkFaxInvoice"
        Me.chkFaxInvoice.Size = New System.Drawing.Size(180, 19)
        Me.chkFaxInvoice.TabIndex = 12
        Me.chkFaxInvoice.Text = "Fax Invoice"
        Me.chkFaxInvoice.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(16, 290)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(76, 15)
        Me.Label17.TabIndex = 95
        Me.Label17.Text = "Pmt Terms"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(16, 256)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(69, 15)
        Me.Label15.TabIndex = 94
        Me.Label15.Text = "Type Cust"
        '
        'txEmail
        '
        Me.txEmail.Location = New System.Drawing.Point(266, 196)
        Me.txEmail.Name = "txEmail"
        Me.txEmail.ReadOnly = True
        Me.txEmail.Size = New System.Drawing.Size(144, 20)
        Me.txEmail.TabIndex = 0
        '
        'txContact
        '
        Me.txContact.Location = New System.Drawing.Point(93, 224)
        Me.txContact.Name = "txContact"
        Me.txContact.ReadOnly = True
        Me.txContact.Size = New System.Drawing.Size(316, 20)
        Me.txContact.TabIndex = 1
        '
        'txBillZip
        '
        Me.txBillZip.Location = New System.Drawing.Point(279, 140)
        Me.txBillZip.Name = "txBillZip"
        Me.txBillZip.ReadOnly = True
        Me.txBillZip.Size = New System.Drawing.Size(131, 20)
        Me.txBillZip.TabIndex = 83
        '
        'txZip
        '
        Me.txZip.Location = New System.Drawing.Point(63, 167)
        Me.txZip.Name = "txZip"
        Me.txZip.ReadOnly = True
        Me.txZip.Size = New System.Drawing.Size(142, 20)
        Me.txZip.TabIndex = 0
        '
        'txBillCity
        '
        Me.txBillCity.Location = New System.Drawing.Point(274, 112)
        Me.txBillCity.Name = "txBillCity"
        Me.txBillCity.ReadOnly = True
        Me.txBillCity.Size = New System.Drawing.Size(136, 20)
        Me.txBillCity.TabIndex = 82
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(220, 25)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(70, 15)
        Me.Label14.TabIndex = 90
        Me.Label14.Text = "Bill Name"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(216, 145)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(52, 15)
        Me.Label7.TabIndex = 88
        Me.Label7.Text = "Bill Zip"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(16, 198)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(32, 15)
        Me.Label13.TabIndex = 86
        Me.Label13.Text = "FAX"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(16, 25)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(110, 15)
        Me.Label12.TabIndex = 84
        Me.Label12.Text = "Customer Name"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(16, 4)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(90, 15)
        Me.Label11.TabIndex = 81
        Me.Label11.Text = "Customer No"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(213, 115)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(55, 15)
        Me.Label10.TabIndex = 79
        Me.Label10.Text = "Bill City"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(221, 66)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(83, 15)
        Me.Label9.TabIndex = 77
        Me.Label9.Text = "Bill Address"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(13, 64)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(111, 15)
        Me.Label8.TabIndex = 76
        Me.Label8.Text = "Primary Address"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 228)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 15)
        Me.Label6.TabIndex = 73
        Me.Label6.Text = "Contact"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(213, 255)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 15)
        Me.Label5.TabIndex = 72
        Me.Label5.Text = "Phones"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(216, 201)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 15)
        Me.Label3.TabIndex = 69
        Me.Label3.Text = "Email"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(17, 167)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(27, 15)
        Me.Label16.TabIndex = 66
        Me.Label16.Text = "Zip"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(16, 108)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(30, 15)
        Me.Label20.TabIndex = 64
        Me.Label20.Text = "City"
        '
        'txCity
        '
        Me.txCity.Location = New System.Drawing.Point(49, 111)
        Me.txCity.Name = "txCity"
        Me.txCity.ReadOnly = True
        Me.txCity.Size = New System.Drawing.Size(156, 20)
        Me.txCity.TabIndex = 0
        '
        'txBillName
        '
        Me.txBillName.Location = New System.Drawing.Point(219, 43)
        Me.txBillName.Name = "txBillName"
        Me.txBillName.ReadOnly = True
        Me.txBillName.Size = New System.Drawing.Size(190, 20)
        Me.txBillName.TabIndex = 78
        '
        'txAddress
        '
        Me.txAddress.Location = New System.Drawing.Point(16, 82)
        Me.txAddress.Name = "txAddress"
        Me.txAddress.ReadOnly = True
        Me.txAddress.Size = New System.Drawing.Size(189, 20)
        Me.txAddress.TabIndex = 0
        '
        'txBillAddress
        '
        Me.txBillAddress.Location = New System.Drawing.Point(221, 84)
        Me.txBillAddress.Name = "txBillAddress"
        Me.txBillAddress.ReadOnly = True
        Me.txBillAddress.Size = New System.Drawing.Size(189, 20)
        Me.txBillAddress.TabIndex = 80
        '
        'txCustNum
        '
        Me.txCustNum.Location = New System.Drawing.Point(117, 5)
        Me.txCustNum.Name = "txCustNum"
        Me.txCustNum.ReadOnly = True
        Me.txCustNum.Size = New System.Drawing.Size(96, 20)
        Me.txCustNum.TabIndex = 58
        Me.txCustNum.TabStop = False
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape1})
        Me.ShapeContainer2.Size = New System.Drawing.Size(419, 540)
        Me.ShapeContainer2.TabIndex = 100
        Me.ShapeContainer2.TabStop = False
        '
        'txCustname
        '
        Me.txCustname.Location = New System.Drawing.Point(15, 41)
        Me.txCustname.Name = "txCustname"
        Me.txCustname.ReadOnly = True
        Me.txCustname.Size = New System.Drawing.Size(189, 20)
        Me.txCustname.TabIndex = 0
        '
        'lblWait
        '
        Me.lblWait.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWait.Location = New System.Drawing.Point(807, 382)
        Me.lblWait.Name = "lblWait"
        Me.lblWait.Size = New System.Drawing.Size(106, 62)
        Me.lblWait.TabIndex = 6
        Me.lblWait.Text = "Please Wait"
        Me.lblWait.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblWait.Visible = False
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.txtAllowance)
        Me.pnlMain.Controls.Add(Me.Label27)
        Me.pnlMain.Controls.Add(Me.btnDelRec)
        Me.pnlMain.Controls.Add(Me.lblRemainder)
        Me.pnlMain.Controls.Add(Me.Label26)
        Me.pnlMain.Controls.Add(Me.btnPrint)
        Me.pnlMain.Controls.Add(Me.btnPost)
        Me.pnlMain.Controls.Add(Me.btnManual)
        Me.pnlMain.Controls.Add(Me.Panel1)
        Me.pnlMain.Controls.Add(Me.Label25)
        Me.pnlMain.Controls.Add(Me.Label24)
        Me.pnlMain.Controls.Add(Me.Label23)
        Me.pnlMain.Controls.Add(Me.Label2)
        Me.pnlMain.Controls.Add(Me.cmbPmtType)
        Me.pnlMain.Controls.Add(Me.SmartDate1)
        Me.pnlMain.Controls.Add(Me.txtFundsRecv)
        Me.pnlMain.Controls.Add(Me.txtChkNum)
        Me.pnlMain.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlMain.Location = New System.Drawing.Point(493, 58)
        Me.pnlMain.Name = "pnlMain"
        Me.pnlMain.Size = New System.Drawing.Size(751, 191)
        Me.pnlMain.TabIndex = 96
        Me.pnlMain.Visible = False
        '
        'txtAllowance
        '
        Me.txtAllowance.Location = New System.Drawing.Point(157, 101)
        Me.txtAllowance.Name = "txtAllowance"
        Me.txtAllowance.Size = New System.Drawing.Size(112, 21)
        Me.txtAllowance.TabIndex = 118
        Me.txtAllowance.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(24, 105)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(123, 16)
        Me.Label27.TabIndex = 117
        Me.Label27.Text = "3rd Party Discount"
        '
        'btnDelRec
        '
        Me.btnDelRec.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnDelRec.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDelRec.Location = New System.Drawing.Point(541, 105)
        Me.btnDelRec.Name = "btnDelRec"
        Me.btnDelRec.Size = New System.Drawing.Size(130, 28)
        Me.btnDelRec.TabIndex = 115
        Me.btnDelRec.Text = "Delete Receipt No Post"
        Me.btnDelRec.UseVisualStyleBackColor = False
        '
        'lblRemainder
        '
        Me.lblRemainder.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemainder.ForeColor = System.Drawing.Color.Red
        Me.lblRemainder.Location = New System.Drawing.Point(163, 155)
        Me.lblRemainder.Name = "lblRemainder"
        Me.lblRemainder.Size = New System.Drawing.Size(106, 23)
        Me.lblRemainder.TabIndex = 111
        Me.lblRemainder.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(24, 161)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(133, 16)
        Me.Label26.TabIndex = 110
        Me.Label26.Text = "Unapplied Balance:"
        '
        'btnPrint
        '
        Me.btnPrint.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnPrint.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrint.Location = New System.Drawing.Point(541, 73)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(130, 28)
        Me.btnPrint.TabIndex = 108
        Me.btnPrint.Text = "Print Statement"
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'btnPost
        '
        Me.btnPost.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnPost.Enabled = False
        Me.btnPost.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPost.Location = New System.Drawing.Point(541, 43)
        Me.btnPost.Name = "btnPost"
        Me.btnPost.Size = New System.Drawing.Size(130, 28)
        Me.btnPost.TabIndex = 106
        Me.btnPost.Text = "Post"
        Me.btnPost.UseVisualStyleBackColor = False
        '
        'btnManual
        '
        Me.btnManual.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnManual.Enabled = False
        Me.btnManual.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider1.SetHelpKeyword(Me.btnManual, "ar")
        Me.btnManual.Location = New System.Drawing.Point(541, 12)
        Me.btnManual.Name = "btnManual"
        Me.HelpProvider1.SetShowHelp(Me.btnManual, True)
        Me.btnManual.Size = New System.Drawing.Size(130, 28)
        Me.btnManual.TabIndex = 105
        Me.btnManual.Text = "Apply Manually"
        Me.btnManual.UseVisualStyleBackColor = False
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.rbHist)
        Me.Panel1.Controls.Add(Me.rbPost)
        Me.Panel1.Location = New System.Drawing.Point(302, 16)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(195, 54)
        Me.Panel1.TabIndex = 104
        '
        'rbHist
        '
        Me.rbHist.AutoSize = True
        Me.rbHist.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbHist.Location = New System.Drawing.Point(15, 28)
        Me.rbHist.Name = "rbHist"
        Me.rbHist.Size = New System.Drawing.Size(98, 18)
        Me.rbHist.TabIndex = 1
        Me.rbHist.Text = "History Mode"
        Me.rbHist.UseVisualStyleBackColor = True
        '
        'rbPost
        '
        Me.rbPost.AutoSize = True
        Me.rbPost.Checked = True
        Me.rbPost.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbPost.Location = New System.Drawing.Point(15, 2)
        Me.rbPost.Name = "rbPost"
        Me.rbPost.Size = New System.Drawing.Size(113, 18)
        Me.rbPost.TabIndex = 0
        Me.rbPost.TabStop = True
        Me.rbPost.Text = "Auto Post Mode"
        Me.rbPost.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(24, 133)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(121, 16)
        Me.Label25.TabIndex = 103
        Me.Label25.Text = "Enter Funds Recv."
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(24, 77)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(101, 16)
        Me.Label24.TabIndex = 102
        Me.Label24.Text = "Check Number"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(24, 49)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(111, 16)
        Me.Label23.TabIndex = 101
        Me.Label23.Text = "Select Pmt Type"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(121, 16)
        Me.Label2.TabIndex = 100
        Me.Label2.Text = "Enter Date Posted"
        '
        'cmbPmtType
        '
        Me.cmbPmtType.FormattingEnabled = True
        Me.cmbPmtType.Items.AddRange(New Object() {"CHECK", "CASH", "VISA", "MASTERCARD", "AMEX", "DISCOVE", "ApplyPrior", "EFT"})
        Me.cmbPmtType.Location = New System.Drawing.Point(156, 43)
        Me.cmbPmtType.Name = "cmbPmtType"
        Me.cmbPmtType.Size = New System.Drawing.Size(112, 23)
        Me.cmbPmtType.TabIndex = 99
        '
        'SmartDate1
        '
        Me.SmartDate1.Location = New System.Drawing.Point(156, 16)
        Me.SmartDate1.Name = "SmartDate1"
        Me.SmartDate1.Size = New System.Drawing.Size(112, 21)
        Me.SmartDate1.TabIndex = 98
        '
        'txtFundsRecv
        '
        Me.txtFundsRecv.Location = New System.Drawing.Point(157, 132)
        Me.txtFundsRecv.Name = "txtFundsRecv"
        Me.txtFundsRecv.Size = New System.Drawing.Size(112, 21)
        Me.txtFundsRecv.TabIndex = 97
        Me.txtFundsRecv.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtChkNum
        '
        Me.txtChkNum.Location = New System.Drawing.Point(156, 72)
        Me.txtChkNum.Name = "txtChkNum"
        Me.txtChkNum.Size = New System.Drawing.Size(112, 21)
        Me.txtChkNum.TabIndex = 96
        Me.txtChkNum.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'lblMyExit
        '
        Me.lblMyExit.BackColor = System.Drawing.Color.Red
        Me.lblMyExit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMyExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMyExit.ForeColor = System.Drawing.Color.White
        Me.lblMyExit.Location = New System.Drawing.Point(1222, 9)
        Me.lblMyExit.Name = "lblMyExit"
        Me.lblMyExit.Size = New System.Drawing.Size(22, 23)
        Me.lblMyExit.TabIndex = 97
        Me.lblMyExit.Text = "X"
        Me.lblMyExit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'HelpProvider1
        '
        Me.HelpProvider1.HelpNamespace = "C:\TURBOWRITER_FLDR\TURBO WRITER\you are doing it wrong.htm"
        '
        'lblUnable
        '
        Me.lblUnable.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.lblUnable.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnable.ForeColor = System.Drawing.Color.Red
        Me.lblUnable.Location = New System.Drawing.Point(530, 256)
        Me.lblUnable.Name = "lblUnable"
        Me.lblUnable.Size = New System.Drawing.Size(660, 20)
        Me.lblUnable.TabIndex = 101
        Me.lblUnable.Text = "Unable to Auto Post, Click on Apply Manually"
        Me.lblUnable.Visible = False
        '
        'dgAR
        '
        Me.dgAR.AllowUserToAddRows = False
        Me.dgAR.AllowUserToDeleteRows = False
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        Me.dgAR.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle6
        Me.dgAR.BackgroundColor = System.Drawing.Color.GhostWhite
        Me.dgAR.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgAR.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.dgAR.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgAR.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DateRecv, Me.transtype, Me.RefNum, Me.debit, Me.credit, Me.balance, Me.UnPaid, Me.Applied})
        Me.dgAR.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dgAR.Enabled = False
        Me.dgAR.EnableHeadersVisualStyles = False
        Me.dgAR.Location = New System.Drawing.Point(533, 279)
        Me.dgAR.MultiSelect = False
        Me.dgAR.Name = "dgAR"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgAR.RowHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.dgAR.RowHeadersVisible = False
        Me.dgAR.RowHeadersWidth = 30
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.RoyalBlue
        Me.dgAR.RowsDefaultCellStyle = DataGridViewCellStyle2
        Me.dgAR.RowTemplate.Height = 18
        Me.dgAR.Size = New System.Drawing.Size(657, 322)
        Me.dgAR.TabIndex = 100
        Me.dgAR.Visible = False
        '
        'DateRecv
        '
        Me.DateRecv.DataPropertyName = "Transdate"
        Me.DateRecv.HeaderText = "Date"
        Me.DateRecv.Name = "DateRecv"
        Me.DateRecv.Width = 75
        '
        'transtype
        '
        Me.transtype.DataPropertyName = "transtype"
        Me.transtype.HeaderText = "TransType"
        Me.transtype.Name = "transtype"
        Me.transtype.Width = 75
        '
        'RefNum
        '
        Me.RefNum.DataPropertyName = "Transnum"
        Me.RefNum.HeaderText = "RefNum"
        Me.RefNum.Name = "RefNum"
        '
        'debit
        '
        Me.debit.DataPropertyName = "debit"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Format = "C2"
        Me.debit.DefaultCellStyle = DataGridViewCellStyle3
        Me.debit.HeaderText = "Debit (Purch)"
        Me.debit.Name = "debit"
        Me.debit.Width = 75
        '
        'credit
        '
        Me.credit.DataPropertyName = "credit"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle4.Format = "C2"
        Me.credit.DefaultCellStyle = DataGridViewCellStyle4
        Me.credit.HeaderText = "Credit (Pmt)"
        Me.credit.Name = "credit"
        Me.credit.Width = 75
        '
        'balance
        '
        Me.balance.DataPropertyName = "balance"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle5.Format = "C2"
        DataGridViewCellStyle5.NullValue = Nothing
        Me.balance.DefaultCellStyle = DataGridViewCellStyle5
        Me.balance.HeaderText = "Running  Balance"
        Me.balance.Name = "balance"
        Me.balance.Width = 75
        '
        'UnPaid
        '
        Me.UnPaid.DataPropertyName = "unpaid"
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle8.Format = "C2"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.UnPaid.DefaultCellStyle = DataGridViewCellStyle8
        Me.UnPaid.HeaderText = "UnPaid Amt"
        Me.UnPaid.Name = "UnPaid"
        Me.UnPaid.Width = 75
        '
        'Applied
        '
        Me.Applied.DataPropertyName = "appliedamt"
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle9.Format = "C2"
        DataGridViewCellStyle9.NullValue = Nothing
        Me.Applied.DefaultCellStyle = DataGridViewCellStyle9
        Me.Applied.HeaderText = "Applied Amt"
        Me.Applied.Name = "Applied"
        Me.Applied.Width = 75
        '
        'txtTypeCust
        '
        Me.txtTypeCust.Location = New System.Drawing.Point(93, 258)
        Me.txtTypeCust.Name = "txtTypeCust"
        Me.txtTypeCust.Size = New System.Drawing.Size(111, 20)
        Me.txtTypeCust.TabIndex = 103
        '
        'txtPmtTerms
        '
        Me.txtPmtTerms.Location = New System.Drawing.Point(97, 292)
        Me.txtPmtTerms.Name = "txtPmtTerms"
        Me.txtPmtTerms.Size = New System.Drawing.Size(106, 20)
        Me.txtPmtTerms.TabIndex = 104
        '
        'txtTaxCode
        '
        Me.txtTaxCode.Location = New System.Drawing.Point(287, 287)
        Me.txtTaxCode.Name = "txtTaxCode"
        Me.txtTaxCode.Size = New System.Drawing.Size(122, 20)
        Me.txtTaxCode.TabIndex = 105
        '
        'txtCustName
        '
        Me.txtCustName.Location = New System.Drawing.Point(16, 44)
        Me.txtCustName.Name = "txtCustName"
        Me.txtCustName.Size = New System.Drawing.Size(186, 20)
        Me.txtCustName.TabIndex = 106
        '
        'frmAcctsReceivable
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(1284, 634)
        Me.ControlBox = False
        Me.Controls.Add(Me.lblUnable)
        Me.Controls.Add(Me.dgAR)
        Me.Controls.Add(Me.lblMyExit)
        Me.Controls.Add(Me.pnlMain)
        Me.Controls.Add(Me.lblWait)
        Me.Controls.Add(Me.pnlCust)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.HelpProvider1.SetHelpNavigator(Me, System.Windows.Forms.HelpNavigator.Find)
        Me.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Name = "frmAcctsReceivable"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.pnlCust.ResumeLayout(False)
        Me.pnlCust.PerformLayout()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.dgAR, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents pnlCust As System.Windows.Forms.Panel
    Friend WithEvents txPhone As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents chkMailInvoice As System.Windows.Forms.CheckBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txCustMemo As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txFax As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents txState As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txBillState As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents chkEmailInvoice As System.Windows.Forms.CheckBox
    Friend WithEvents chkFaxInvoice As System.Windows.Forms.CheckBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txEmail As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents txContact As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents txBillZip As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents txZip As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents txBillCity As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txCity As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents txBillName As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents txAddress As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents txBillAddress As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents txCustname As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents txCustNum As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtArBal As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents lblWait As System.Windows.Forms.Label
    Friend WithEvents pnlMain As System.Windows.Forms.Panel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnPost As System.Windows.Forms.Button
    Friend WithEvents btnManual As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents rbHist As System.Windows.Forms.RadioButton
    Friend WithEvents rbPost As System.Windows.Forms.RadioButton
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents cmbPmtType As System.Windows.Forms.ComboBox
    Friend WithEvents SmartDate1 As MyCtrlLibrary.SmartDate
    Friend WithEvents txtFundsRecv As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtChkNum As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents lblMyExit As System.Windows.Forms.Label
    Friend WithEvents lblRemainder As System.Windows.Forms.Label
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents dgAR As MyGridLibrary.ReceiversGrid
    Friend WithEvents lblUnable As System.Windows.Forms.Label
    Friend WithEvents btnDelRec As System.Windows.Forms.Button
    Friend WithEvents txtAllowance As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents DateRecv As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents transtype As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RefNum As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents debit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents credit As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents balance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents UnPaid As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Applied As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents txtTypeCust As System.Windows.Forms.TextBox
    Friend WithEvents txtTaxCode As System.Windows.Forms.TextBox
    Friend WithEvents txtPmtTerms As System.Windows.Forms.TextBox
    Friend WithEvents txtCustName As System.Windows.Forms.TextBox
End Class
