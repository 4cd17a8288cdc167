<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCustMast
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
        Me.btnAddCust = New System.Windows.Forms.Button
        Me.btnFindAnother = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.txtEmailOtherAdr = New MyCtrlLibrary.MyNewTextBox
        Me.txtPartsDisc = New MyCtrlLibrary.MyNewTextBox
        Me.txtLaborDisc = New MyCtrlLibrary.MyNewTextBox
        Me.txtEmailStatementAdr = New MyCtrlLibrary.MyNewTextBox
        Me.txtEmailInvoiceAdr = New MyCtrlLibrary.MyNewTextBox
        Me.txCustMemo = New MyCtrlLibrary.MyNewTextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.txPhones = New MyCtrlLibrary.MyNewTextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.txFax = New MyCtrlLibrary.MyNewTextBox
        Me.txtShipState = New MyCtrlLibrary.MyNewTextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.txBillState = New MyCtrlLibrary.MyNewTextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.chkEmailInvoice = New System.Windows.Forms.CheckBox
        Me.chkEmailStatements = New System.Windows.Forms.CheckBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.cmbPaymentTerms = New System.Windows.Forms.ComboBox
        Me.cmbTaxCode = New System.Windows.Forms.ComboBox
        Me.cmbTypeCust = New System.Windows.Forms.ComboBox
        Me.txContact = New MyCtrlLibrary.MyNewTextBox
        Me.txBillZip = New MyCtrlLibrary.MyNewTextBox
        Me.txtShipZip = New MyCtrlLibrary.MyNewTextBox
        Me.txBillCity = New MyCtrlLibrary.MyNewTextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtShipCity = New MyCtrlLibrary.MyNewTextBox
        Me.txBillName = New MyCtrlLibrary.MyNewTextBox
        Me.txtShipAddress = New MyCtrlLibrary.MyNewTextBox
        Me.txBillAddress = New MyCtrlLibrary.MyNewTextBox
        Me.txtShipName = New MyCtrlLibrary.MyNewTextBox
        Me.txCustNum = New MyCtrlLibrary.MyNewTextBox
        Me.lblCustInfo = New System.Windows.Forms.Label
        Me.lblIns1 = New System.Windows.Forms.Label
        Me.lblIns2 = New System.Windows.Forms.Label
        Me.btnExitIcon = New System.Windows.Forms.Button
        Me.btnExitOnly = New System.Windows.Forms.Button
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnAddCust
        '
        Me.btnAddCust.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnAddCust.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAddCust.Location = New System.Drawing.Point(27, 37)
        Me.btnAddCust.Name = "btnAddCust"
        Me.btnAddCust.Size = New System.Drawing.Size(190, 22)
        Me.btnAddCust.TabIndex = 43
        Me.btnAddCust.TabStop = False
        Me.btnAddCust.Text = "Add New Customer"
        Me.btnAddCust.UseVisualStyleBackColor = False
        '
        'btnFindAnother
        '
        Me.btnFindAnother.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnFindAnother.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFindAnother.Location = New System.Drawing.Point(231, 37)
        Me.btnFindAnother.Name = "btnFindAnother"
        Me.btnFindAnother.Size = New System.Drawing.Size(183, 21)
        Me.btnFindAnother.TabIndex = 44
        Me.btnFindAnother.TabStop = False
        Me.btnFindAnother.Text = "Find Another Customer"
        Me.btnFindAnother.UseVisualStyleBackColor = False
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.Color.Red
        Me.btnSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Location = New System.Drawing.Point(174, 592)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(325, 26)
        Me.btnSave.TabIndex = 17
        Me.btnSave.TabStop = False
        Me.btnSave.Text = "EXIT && SAVE CHANGES"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label26)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.Label24)
        Me.Panel1.Controls.Add(Me.Label23)
        Me.Panel1.Controls.Add(Me.txtEmailOtherAdr)
        Me.Panel1.Controls.Add(Me.txtPartsDisc)
        Me.Panel1.Controls.Add(Me.txtLaborDisc)
        Me.Panel1.Controls.Add(Me.txtEmailStatementAdr)
        Me.Panel1.Controls.Add(Me.txtEmailInvoiceAdr)
        Me.Panel1.Controls.Add(Me.txCustMemo)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label20)
        Me.Panel1.Controls.Add(Me.Label16)
        Me.Panel1.Controls.Add(Me.txPhones)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label22)
        Me.Panel1.Controls.Add(Me.txFax)
        Me.Panel1.Controls.Add(Me.txtShipState)
        Me.Panel1.Controls.Add(Me.Label21)
        Me.Panel1.Controls.Add(Me.txBillState)
        Me.Panel1.Controls.Add(Me.Label19)
        Me.Panel1.Controls.Add(Me.chkEmailInvoice)
        Me.Panel1.Controls.Add(Me.chkEmailStatements)
        Me.Panel1.Controls.Add(Me.Label17)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.cmbPaymentTerms)
        Me.Panel1.Controls.Add(Me.cmbTaxCode)
        Me.Panel1.Controls.Add(Me.cmbTypeCust)
        Me.Panel1.Controls.Add(Me.txContact)
        Me.Panel1.Controls.Add(Me.txBillZip)
        Me.Panel1.Controls.Add(Me.txtShipZip)
        Me.Panel1.Controls.Add(Me.txBillCity)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label13)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Controls.Add(Me.txtShipCity)
        Me.Panel1.Controls.Add(Me.txBillName)
        Me.Panel1.Controls.Add(Me.txtShipAddress)
        Me.Panel1.Controls.Add(Me.txBillAddress)
        Me.Panel1.Controls.Add(Me.txtShipName)
        Me.Panel1.Controls.Add(Me.txCustNum)
        Me.Panel1.Location = New System.Drawing.Point(12, 67)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(822, 519)
        Me.Panel1.TabIndex = 0
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(309, 274)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(15, 18)
        Me.Label26.TabIndex = 112
        Me.Label26.Text = "*"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(394, 467)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(75, 13)
        Me.Label25.TabIndex = 111
        Me.Label25.Text = "Required Field"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(373, 467)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(15, 18)
        Me.Label24.TabIndex = 110
        Me.Label24.Text = "*"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(529, 249)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(15, 18)
        Me.Label23.TabIndex = 109
        Me.Label23.Text = "*"
        '
        'txtEmailOtherAdr
        '
        Me.txtEmailOtherAdr.Location = New System.Drawing.Point(618, 177)
        Me.txtEmailOtherAdr.Name = "txtEmailOtherAdr"
        Me.txtEmailOtherAdr.Size = New System.Drawing.Size(176, 20)
        Me.txtEmailOtherAdr.TabIndex = 12
        '
        'txtPartsDisc
        '
        Me.txtPartsDisc.Location = New System.Drawing.Point(738, 214)
        Me.txtPartsDisc.Name = "txtPartsDisc"
        Me.txtPartsDisc.Size = New System.Drawing.Size(56, 20)
        Me.txtPartsDisc.TabIndex = 14
        Me.txtPartsDisc.TabStop = False
        '
        'txtLaborDisc
        '
        Me.txtLaborDisc.Location = New System.Drawing.Point(550, 211)
        Me.txtLaborDisc.Name = "txtLaborDisc"
        Me.txtLaborDisc.Size = New System.Drawing.Size(52, 20)
        Me.txtLaborDisc.TabIndex = 13
        Me.txtLaborDisc.TabStop = False
        '
        'txtEmailStatementAdr
        '
        Me.txtEmailStatementAdr.Location = New System.Drawing.Point(618, 146)
        Me.txtEmailStatementAdr.Name = "txtEmailStatementAdr"
        Me.txtEmailStatementAdr.Size = New System.Drawing.Size(177, 20)
        Me.txtEmailStatementAdr.TabIndex = 11
        Me.txtEmailStatementAdr.TabStop = False
        '
        'txtEmailInvoiceAdr
        '
        Me.txtEmailInvoiceAdr.Location = New System.Drawing.Point(618, 104)
        Me.txtEmailInvoiceAdr.Name = "txtEmailInvoiceAdr"
        Me.txtEmailInvoiceAdr.Size = New System.Drawing.Size(179, 20)
        Me.txtEmailInvoiceAdr.TabIndex = 10
        Me.txtEmailInvoiceAdr.TabStop = False
        '
        'txCustMemo
        '
        Me.txCustMemo.Location = New System.Drawing.Point(161, 354)
        Me.txCustMemo.MaxLength = 255
        Me.txCustMemo.Multiline = True
        Me.txCustMemo.Name = "txCustMemo"
        Me.txCustMemo.Size = New System.Drawing.Size(496, 99)
        Me.txCustMemo.TabIndex = 16
        Me.txCustMemo.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(608, 214)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(50, 13)
        Me.Label4.TabIndex = 108
        Me.Label4.Text = "(e.g. .05}"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(659, 213)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(82, 17)
        Me.Label20.TabIndex = 104
        Me.Label20.Text = "Parts Disc."
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(462, 212)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(82, 17)
        Me.Label16.TabIndex = 103
        Me.Label16.Text = "Labor Disc."
        '
        'txPhones
        '
        Me.txPhones.Location = New System.Drawing.Point(523, 63)
        Me.txPhones.Name = "txPhones"
        Me.txPhones.Size = New System.Drawing.Size(276, 20)
        Me.txPhones.TabIndex = 9
        Me.txPhones.TabStop = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(16, 320)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(112, 15)
        Me.Label18.TabIndex = 99
        Me.Label18.Text = "Customer Memo"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(234, 169)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(73, 15)
        Me.Label22.TabIndex = 98
        Me.Label22.Text = "Ship State"
        '
        'txFax
        '
        Me.txFax.Location = New System.Drawing.Point(62, 225)
        Me.txFax.Name = "txFax"
        Me.txFax.Size = New System.Drawing.Size(142, 20)
        Me.txFax.TabIndex = 5
        Me.txFax.TabStop = False
        '
        'txtShipState
        '
        Me.txtShipState.Location = New System.Drawing.Point(312, 168)
        Me.txtShipState.Name = "txtShipState"
        Me.txtShipState.Size = New System.Drawing.Size(126, 20)
        Me.txtShipState.TabIndex = 3
        Me.txtShipState.TabStop = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(16, 169)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(65, 15)
        Me.Label21.TabIndex = 97
        Me.Label21.Text = "Bill State"
        '
        'txBillState
        '
        Me.txBillState.Location = New System.Drawing.Point(87, 168)
        Me.txBillState.Name = "txBillState"
        Me.txBillState.Size = New System.Drawing.Size(118, 20)
        Me.txBillState.TabIndex = 85
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(462, 252)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(67, 15)
        Me.Label19.TabIndex = 96
        Me.Label19.Text = "Tax Code"
        '
        'chkEmailInvoice
        '
        Me.chkEmailInvoice.BackColor = System.Drawing.Color.Transparent
        Me.chkEmailInvoice.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEmailInvoice.Location = New System.Drawing.Point(462, 96)
        Me.chkEmailInvoice.Name = "chkEmailInvoice"
        Me.chkEmailInvoice.Size = New System.Drawing.Size(131, 34)
        Me.chkEmailInvoice.TabIndex = 11
        Me.chkEmailInvoice.Text = "Email Invoice"
        Me.chkEmailInvoice.UseVisualStyleBackColor = False
        '
        'chkEmailStatements
        '
        Me.chkEmailStatements.BackColor = System.Drawing.Color.Transparent
        Me.chkEmailStatements.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkEmailStatements.Location = New System.Drawing.Point(462, 147)
        Me.chkEmailStatements.Name = "chkEmailStatements"
        Me.chkEmailStatements.Size = New System.Drawing.Size(148, 19)
        Me.chkEmailStatements.TabIndex = 12
        Me.chkEmailStatements.Text = "Email Statements"
        Me.chkEmailStatements.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(238, 282)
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
        Me.Label15.Location = New System.Drawing.Point(15, 283)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(69, 15)
        Me.Label15.TabIndex = 94
        Me.Label15.Text = "Type Cust"
        '
        'cmbPaymentTerms
        '
        Me.cmbPaymentTerms.FormattingEnabled = True
        Me.cmbPaymentTerms.Location = New System.Drawing.Point(336, 281)
        Me.cmbPaymentTerms.Name = "cmbPaymentTerms"
        Me.cmbPaymentTerms.Size = New System.Drawing.Size(102, 21)
        Me.cmbPaymentTerms.TabIndex = 8
        Me.cmbPaymentTerms.TabStop = False
        '
        'cmbTaxCode
        '
        Me.cmbTaxCode.FormattingEnabled = True
        Me.cmbTaxCode.Location = New System.Drawing.Point(550, 251)
        Me.cmbTaxCode.Name = "cmbTaxCode"
        Me.cmbTaxCode.Size = New System.Drawing.Size(245, 21)
        Me.cmbTaxCode.TabIndex = 16
        Me.cmbTaxCode.TabStop = False
        '
        'cmbTypeCust
        '
        Me.cmbTypeCust.FormattingEnabled = True
        Me.cmbTypeCust.Location = New System.Drawing.Point(103, 277)
        Me.cmbTypeCust.Name = "cmbTypeCust"
        Me.cmbTypeCust.Size = New System.Drawing.Size(102, 21)
        Me.cmbTypeCust.TabIndex = 7
        Me.cmbTypeCust.TabStop = False
        '
        'txContact
        '
        Me.txContact.Location = New System.Drawing.Point(103, 251)
        Me.txContact.Name = "txContact"
        Me.txContact.Size = New System.Drawing.Size(335, 20)
        Me.txContact.TabIndex = 6
        Me.txContact.TabStop = False
        '
        'txBillZip
        '
        Me.txBillZip.Location = New System.Drawing.Point(87, 199)
        Me.txBillZip.Name = "txBillZip"
        Me.txBillZip.Size = New System.Drawing.Size(118, 20)
        Me.txBillZip.TabIndex = 83
        '
        'txtShipZip
        '
        Me.txtShipZip.Location = New System.Drawing.Point(296, 198)
        Me.txtShipZip.Name = "txtShipZip"
        Me.txtShipZip.Size = New System.Drawing.Size(142, 20)
        Me.txtShipZip.TabIndex = 4
        Me.txtShipZip.TabStop = False
        '
        'txBillCity
        '
        Me.txBillCity.Location = New System.Drawing.Point(74, 131)
        Me.txBillCity.Name = "txBillCity"
        Me.txBillCity.Size = New System.Drawing.Size(131, 20)
        Me.txBillCity.TabIndex = 82
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(15, 44)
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
        Me.Label7.Location = New System.Drawing.Point(16, 199)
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
        Me.Label13.Location = New System.Drawing.Point(15, 225)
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
        Me.Label12.Location = New System.Drawing.Point(233, 47)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(78, 15)
        Me.Label12.TabIndex = 84
        Me.Label12.Text = "Ship Name"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(12, 17)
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
        Me.Label10.Location = New System.Drawing.Point(16, 133)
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
        Me.Label9.Location = New System.Drawing.Point(16, 85)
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
        Me.Label8.Location = New System.Drawing.Point(230, 86)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(91, 15)
        Me.Label8.TabIndex = 76
        Me.Label8.Text = "Ship Address"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 256)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(62, 15)
        Me.Label6.TabIndex = 73
        Me.Label6.Text = "Contacts"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(462, 68)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(55, 15)
        Me.Label5.TabIndex = 72
        Me.Label5.Text = "Phones"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(462, 177)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(131, 22)
        Me.Label3.TabIndex = 69
        Me.Label3.Text = "Email Other"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(234, 199)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 15)
        Me.Label2.TabIndex = 66
        Me.Label2.Text = "Shp Zip"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(233, 136)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(63, 15)
        Me.Label1.TabIndex = 64
        Me.Label1.Text = "Ship City"
        '
        'txtShipCity
        '
        Me.txtShipCity.Location = New System.Drawing.Point(300, 133)
        Me.txtShipCity.Name = "txtShipCity"
        Me.txtShipCity.Size = New System.Drawing.Size(138, 20)
        Me.txtShipCity.TabIndex = 2
        Me.txtShipCity.TabStop = False
        '
        'txBillName
        '
        Me.txBillName.Location = New System.Drawing.Point(14, 62)
        Me.txBillName.Name = "txBillName"
        Me.txBillName.Size = New System.Drawing.Size(190, 20)
        Me.txBillName.TabIndex = 78
        '
        'txtShipAddress
        '
        Me.txtShipAddress.Location = New System.Drawing.Point(233, 104)
        Me.txtShipAddress.Name = "txtShipAddress"
        Me.txtShipAddress.Size = New System.Drawing.Size(205, 20)
        Me.txtShipAddress.TabIndex = 1
        Me.txtShipAddress.TabStop = False
        '
        'txBillAddress
        '
        Me.txBillAddress.Location = New System.Drawing.Point(14, 101)
        Me.txBillAddress.Name = "txBillAddress"
        Me.txBillAddress.Size = New System.Drawing.Size(189, 20)
        Me.txBillAddress.TabIndex = 80
        '
        'txtShipName
        '
        Me.txtShipName.Location = New System.Drawing.Point(232, 63)
        Me.txtShipName.Name = "txtShipName"
        Me.txtShipName.Size = New System.Drawing.Size(206, 20)
        Me.txtShipName.TabIndex = 0
        Me.txtShipName.TabStop = False
        '
        'txCustNum
        '
        Me.txCustNum.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txCustNum.Location = New System.Drawing.Point(115, 17)
        Me.txCustNum.Name = "txCustNum"
        Me.txCustNum.ReadOnly = True
        Me.txCustNum.Size = New System.Drawing.Size(89, 20)
        Me.txCustNum.TabIndex = 58
        Me.txCustNum.TabStop = False
        '
        'lblCustInfo
        '
        Me.lblCustInfo.AutoSize = True
        Me.lblCustInfo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblCustInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCustInfo.Location = New System.Drawing.Point(28, 9)
        Me.lblCustInfo.Name = "lblCustInfo"
        Me.lblCustInfo.Size = New System.Drawing.Size(130, 22)
        Me.lblCustInfo.TabIndex = 96
        Me.lblCustInfo.Tag = "lbl"
        Me.lblCustInfo.Text = "Customer Info."
        '
        'lblIns1
        '
        Me.lblIns1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIns1.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblIns1.Location = New System.Drawing.Point(163, 19)
        Me.lblIns1.Name = "lblIns1"
        Me.lblIns1.Size = New System.Drawing.Size(268, 19)
        Me.lblIns1.TabIndex = 99
        Me.lblIns1.Tag = "inst"
        '
        'lblIns2
        '
        Me.lblIns2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIns2.ForeColor = System.Drawing.Color.RoyalBlue
        Me.lblIns2.Location = New System.Drawing.Point(591, 17)
        Me.lblIns2.Name = "lblIns2"
        Me.lblIns2.Size = New System.Drawing.Size(362, 19)
        Me.lblIns2.TabIndex = 100
        Me.lblIns2.Tag = "inst"
        '
        'btnExitIcon
        '
        Me.btnExitIcon.BackColor = System.Drawing.Color.Red
        Me.btnExitIcon.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExitIcon.ForeColor = System.Drawing.Color.White
        Me.btnExitIcon.Location = New System.Drawing.Point(1254, 9)
        Me.btnExitIcon.Name = "btnExitIcon"
        Me.btnExitIcon.Size = New System.Drawing.Size(27, 27)
        Me.btnExitIcon.TabIndex = 103
        Me.btnExitIcon.Text = "X"
        Me.btnExitIcon.UseVisualStyleBackColor = False
        '
        'btnExitOnly
        '
        Me.btnExitOnly.BackColor = System.Drawing.Color.Red
        Me.btnExitOnly.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExitOnly.Location = New System.Drawing.Point(525, 592)
        Me.btnExitOnly.Name = "btnExitOnly"
        Me.btnExitOnly.Size = New System.Drawing.Size(146, 26)
        Me.btnExitOnly.TabIndex = 104
        Me.btnExitOnly.TabStop = False
        Me.btnExitOnly.Text = "EXIT NO SAVE"
        Me.btnExitOnly.UseVisualStyleBackColor = False
        '
        'frmCustMast
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(848, 620)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnExitOnly)
        Me.Controls.Add(Me.btnExitIcon)
        Me.Controls.Add(Me.lblIns2)
        Me.Controls.Add(Me.lblIns1)
        Me.Controls.Add(Me.lblCustInfo)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnFindAnother)
        Me.Controls.Add(Me.btnAddCust)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmCustMast"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnAddCust As System.Windows.Forms.Button
    Friend WithEvents btnFindAnother As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txPhones As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txFax As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents txtShipState As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents txBillState As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents chkEmailInvoice As System.Windows.Forms.CheckBox
    Friend WithEvents chkEmailStatements As System.Windows.Forms.CheckBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cmbPaymentTerms As System.Windows.Forms.ComboBox
    Friend WithEvents cmbTaxCode As System.Windows.Forms.ComboBox
    Friend WithEvents cmbTypeCust As System.Windows.Forms.ComboBox
    Friend WithEvents txContact As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents txBillZip As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents txtShipZip As MyCtrlLibrary.MyNewTextBox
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
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtShipCity As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents txBillName As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents txtShipAddress As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents txBillAddress As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents txtShipName As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents txCustNum As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents lblCustInfo As System.Windows.Forms.Label
    Friend WithEvents lblIns1 As System.Windows.Forms.Label
    Friend WithEvents lblIns2 As System.Windows.Forms.Label
    Friend WithEvents btnExitIcon As System.Windows.Forms.Button
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txCustMemo As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents txtEmailInvoiceAdr As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents txtLaborDisc As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents txtEmailStatementAdr As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents txtPartsDisc As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents txtEmailOtherAdr As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents btnExitOnly As System.Windows.Forms.Button
End Class
