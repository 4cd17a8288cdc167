<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPlaceHolder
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
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.chkPartsOnly = New System.Windows.Forms.CheckBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.cmbVendTerms = New System.Windows.Forms.ComboBox
        Me.chkIsCorp = New System.Windows.Forms.CheckBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtEmail = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtRmtZip = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtRmtState = New MyCtrlLibrary.NoTabNewTextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtFax = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtPrizip = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtPriState = New MyCtrlLibrary.NoTabNewTextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cmbVendType = New System.Windows.Forms.ComboBox
        Me.txtOffSet3 = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtOffSet2 = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtOffSet1 = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtGlAccount = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtDiscount = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtInvCutOff = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtApBal = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtPh1 = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtPhone1 = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtContact1 = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtRmtCity = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtPriCity = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtRmtAddress2 = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtPriAddress2 = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtRmtAddress = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtPriAddress = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtVendname = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtVendNum = New MyCtrlLibrary.NoTabNewTextBox
        Me.SuspendLayout()
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(264, 590)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(74, 13)
        Me.Label35.TabIndex = 143
        Me.Label35.Text = "Minimum Data"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(250, 589)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(15, 18)
        Me.Label34.TabIndex = 142
        Me.Label34.Text = "*"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(465, 442)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(15, 18)
        Me.Label33.TabIndex = 141
        Me.Label33.Text = "*"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(241, 455)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(15, 18)
        Me.Label32.TabIndex = 140
        Me.Label32.Text = "*"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(241, 148)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(15, 18)
        Me.Label31.TabIndex = 139
        Me.Label31.Text = "*"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(241, 128)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(15, 18)
        Me.Label30.TabIndex = 138
        Me.Label30.Text = "*"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'Label29
        '
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.RoyalBlue
        Me.Label29.Location = New System.Drawing.Point(577, 566)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(91, 20)
        Me.Label29.TabIndex = 137
        Me.Label29.Text = "(1099 issues)"
        '
        'Label28
        '
        Me.Label28.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(483, 567)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(158, 20)
        Me.Label28.TabIndex = 136
        Me.Label28.Text = "Parts Only"
        '
        'chkPartsOnly
        '
        Me.chkPartsOnly.AutoSize = True
        Me.chkPartsOnly.Location = New System.Drawing.Point(719, 569)
        Me.chkPartsOnly.Name = "chkPartsOnly"
        Me.chkPartsOnly.Size = New System.Drawing.Size(15, 14)
        Me.chkPartsOnly.TabIndex = 135
        Me.chkPartsOnly.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(603, 393)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(85, 20)
        Me.Label27.TabIndex = 134
        Me.Label27.Text = "Phone"
        '
        'Label16
        '
        Me.Label16.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(490, 393)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(85, 20)
        Me.Label16.TabIndex = 133
        Me.Label16.Text = "GroupName"
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(253, 393)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(85, 20)
        Me.Label15.TabIndex = 132
        Me.Label15.Text = "Contact Name"
        '
        'cmbVendTerms
        '
        Me.cmbVendTerms.FormattingEnabled = True
        Me.cmbVendTerms.Location = New System.Drawing.Point(338, 455)
        Me.cmbVendTerms.Name = "cmbVendTerms"
        Me.cmbVendTerms.Size = New System.Drawing.Size(91, 21)
        Me.cmbVendTerms.TabIndex = 131
        Me.cmbVendTerms.Text = "COD"
        '
        'chkIsCorp
        '
        Me.chkIsCorp.AutoSize = True
        Me.chkIsCorp.Location = New System.Drawing.Point(719, 553)
        Me.chkIsCorp.Name = "chkIsCorp"
        Me.chkIsCorp.Size = New System.Drawing.Size(15, 14)
        Me.chkIsCorp.TabIndex = 130
        Me.chkIsCorp.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(483, 547)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(158, 20)
        Me.Label26.TabIndex = 129
        Me.Label26.Text = "Is Corp"
        '
        'Label25
        '
        Me.Label25.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(253, 484)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(85, 18)
        Me.Label25.TabIndex = 128
        Me.Label25.Text = "Discount % "
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(483, 527)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(158, 20)
        Me.Label24.TabIndex = 127
        Me.Label24.Text = "Default Expense Account 3"
        '
        'Label23
        '
        Me.Label23.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(483, 498)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(151, 20)
        Me.Label23.TabIndex = 126
        Me.Label23.Text = "Default Expense Account 2"
        '
        'Label22
        '
        Me.Label22.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(483, 468)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(158, 20)
        Me.Label22.TabIndex = 125
        Me.Label22.Text = "Default Expense  Account 1"
        '
        'Label21
        '
        Me.Label21.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(483, 590)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(70, 20)
        Me.Label21.TabIndex = 124
        Me.Label21.Text = "AP Balance"
        '
        'Label20
        '
        Me.Label20.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(483, 443)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(135, 20)
        Me.Label20.TabIndex = 123
        Me.Label20.Text = "Default Libility Account"
        '
        'Label19
        '
        Me.Label19.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(253, 502)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(85, 20)
        Me.Label19.TabIndex = 122
        Me.Label19.Text = "(e.g. .02)"
        '
        'Label18
        '
        Me.Label18.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(253, 538)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(85, 20)
        Me.Label18.TabIndex = 121
        Me.Label18.Text = "Cut Off Date"
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(253, 553)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(85, 20)
        Me.Label17.TabIndex = 120
        Me.Label17.Text = "(e.g. 31)"
        '
        'txtEmail
        '
        Me.txtEmail.Location = New System.Drawing.Point(567, 351)
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Size = New System.Drawing.Size(168, 20)
        Me.txtEmail.TabIndex = 119
        '
        'txtRmtZip
        '
        Me.txtRmtZip.Location = New System.Drawing.Point(618, 324)
        Me.txtRmtZip.Name = "txtRmtZip"
        Me.txtRmtZip.Size = New System.Drawing.Size(117, 20)
        Me.txtRmtZip.TabIndex = 118
        '
        'txtRmtState
        '
        Me.txtRmtState.Location = New System.Drawing.Point(646, 299)
        Me.txtRmtState.Name = "txtRmtState"
        Me.txtRmtState.Size = New System.Drawing.Size(89, 20)
        Me.txtRmtState.TabIndex = 117
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(503, 273)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(72, 26)
        Me.Label11.TabIndex = 116
        Me.Label11.Text = "Primary City"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(503, 300)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(85, 26)
        Me.Label12.TabIndex = 115
        Me.Label12.Text = "Primary State"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(503, 326)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(85, 25)
        Me.Label13.TabIndex = 114
        Me.Label13.Text = "Primary Zip"
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(503, 350)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(58, 27)
        Me.Label14.TabIndex = 113
        Me.Label14.Text = "Email"
        '
        'txtFax
        '
        Me.txtFax.Location = New System.Drawing.Point(307, 349)
        Me.txtFax.Name = "txtFax"
        Me.txtFax.Size = New System.Drawing.Size(164, 20)
        Me.txtFax.TabIndex = 112
        '
        'txtPrizip
        '
        Me.txtPrizip.Location = New System.Drawing.Point(356, 322)
        Me.txtPrizip.Name = "txtPrizip"
        Me.txtPrizip.Size = New System.Drawing.Size(117, 20)
        Me.txtPrizip.TabIndex = 111
        '
        'txtPriState
        '
        Me.txtPriState.Location = New System.Drawing.Point(384, 297)
        Me.txtPriState.Name = "txtPriState"
        Me.txtPriState.Size = New System.Drawing.Size(89, 20)
        Me.txtPriState.TabIndex = 110
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Button1.Font = New System.Drawing.Font("arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(451, 79)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(102, 41)
        Me.Button1.TabIndex = 109
        Me.Button1.Text = "Click To Select Different Vendor"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(253, 195)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(118, 20)
        Me.Label10.TabIndex = 108
        Me.Label10.Text = "Primary Address"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(503, 197)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(85, 20)
        Me.Label9.TabIndex = 107
        Me.Label9.Text = "Remit Address"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(253, 79)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 20)
        Me.Label8.TabIndex = 106
        Me.Label8.Text = "Vendor Number"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(253, 126)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(81, 20)
        Me.Label7.TabIndex = 105
        Me.Label7.Text = "Vendor Name"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(253, 271)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(79, 20)
        Me.Label6.TabIndex = 104
        Me.Label6.Text = "Primary City"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(253, 297)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 20)
        Me.Label5.TabIndex = 103
        Me.Label5.Text = "Primary State"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(253, 323)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(85, 20)
        Me.Label4.TabIndex = 102
        Me.Label4.Text = "Primary Zip"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(253, 348)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(85, 20)
        Me.Label3.TabIndex = 101
        Me.Label3.Text = "Fax"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(253, 454)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(85, 20)
        Me.Label2.TabIndex = 100
        Me.Label2.Text = "Normal Terms"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(253, 146)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 20)
        Me.Label1.TabIndex = 99
        Me.Label1.Text = "Vend Type"
        '
        'cmbVendType
        '
        Me.cmbVendType.FormattingEnabled = True
        Me.cmbVendType.Items.AddRange(New Object() {"WD", "JOBBER", "DEALER", "CREDIT CARD", "NOTE HOLDER", "OBSOLETE"})
        Me.cmbVendType.Location = New System.Drawing.Point(451, 152)
        Me.cmbVendType.Name = "cmbVendType"
        Me.cmbVendType.Size = New System.Drawing.Size(102, 21)
        Me.cmbVendType.TabIndex = 98
        '
        'txtOffSet3
        '
        Me.txtOffSet3.Location = New System.Drawing.Point(645, 527)
        Me.txtOffSet3.Name = "txtOffSet3"
        Me.txtOffSet3.Size = New System.Drawing.Size(89, 20)
        Me.txtOffSet3.TabIndex = 97
        '
        'txtOffSet2
        '
        Me.txtOffSet2.Location = New System.Drawing.Point(645, 499)
        Me.txtOffSet2.Name = "txtOffSet2"
        Me.txtOffSet2.Size = New System.Drawing.Size(89, 20)
        Me.txtOffSet2.TabIndex = 96
        '
        'txtOffSet1
        '
        Me.txtOffSet1.Location = New System.Drawing.Point(646, 469)
        Me.txtOffSet1.Name = "txtOffSet1"
        Me.txtOffSet1.Size = New System.Drawing.Size(88, 20)
        Me.txtOffSet1.TabIndex = 95
        '
        'txtGlAccount
        '
        Me.txtGlAccount.Location = New System.Drawing.Point(646, 443)
        Me.txtGlAccount.Name = "txtGlAccount"
        Me.txtGlAccount.Size = New System.Drawing.Size(88, 20)
        Me.txtGlAccount.TabIndex = 94
        Me.txtGlAccount.Text = "201"
        '
        'txtDiscount
        '
        Me.txtDiscount.Location = New System.Drawing.Point(340, 484)
        Me.txtDiscount.Name = "txtDiscount"
        Me.txtDiscount.Size = New System.Drawing.Size(89, 20)
        Me.txtDiscount.TabIndex = 93
        '
        'txtInvCutOff
        '
        Me.txtInvCutOff.Location = New System.Drawing.Point(340, 537)
        Me.txtInvCutOff.Name = "txtInvCutOff"
        Me.txtInvCutOff.Size = New System.Drawing.Size(89, 20)
        Me.txtInvCutOff.TabIndex = 92
        '
        'txtApBal
        '
        Me.txtApBal.Location = New System.Drawing.Point(643, 590)
        Me.txtApBal.Name = "txtApBal"
        Me.txtApBal.Size = New System.Drawing.Size(91, 20)
        Me.txtApBal.TabIndex = 91
        Me.txtApBal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPh1
        '
        Me.txtPh1.Location = New System.Drawing.Point(605, 416)
        Me.txtPh1.Name = "txtPh1"
        Me.txtPh1.Size = New System.Drawing.Size(129, 20)
        Me.txtPh1.TabIndex = 90
        '
        'txtPhone1
        '
        Me.txtPhone1.Location = New System.Drawing.Point(486, 416)
        Me.txtPhone1.Name = "txtPhone1"
        Me.txtPhone1.Size = New System.Drawing.Size(102, 20)
        Me.txtPhone1.TabIndex = 89
        '
        'txtContact1
        '
        Me.txtContact1.Location = New System.Drawing.Point(253, 416)
        Me.txtContact1.Name = "txtContact1"
        Me.txtContact1.Size = New System.Drawing.Size(227, 20)
        Me.txtContact1.TabIndex = 88
        '
        'txtRmtCity
        '
        Me.txtRmtCity.Location = New System.Drawing.Point(581, 272)
        Me.txtRmtCity.Name = "txtRmtCity"
        Me.txtRmtCity.Size = New System.Drawing.Size(154, 20)
        Me.txtRmtCity.TabIndex = 87
        '
        'txtPriCity
        '
        Me.txtPriCity.Location = New System.Drawing.Point(338, 272)
        Me.txtPriCity.Name = "txtPriCity"
        Me.txtPriCity.Size = New System.Drawing.Size(135, 20)
        Me.txtPriCity.TabIndex = 86
        '
        'txtRmtAddress2
        '
        Me.txtRmtAddress2.Location = New System.Drawing.Point(506, 246)
        Me.txtRmtAddress2.Name = "txtRmtAddress2"
        Me.txtRmtAddress2.Size = New System.Drawing.Size(229, 20)
        Me.txtRmtAddress2.TabIndex = 85
        '
        'txtPriAddress2
        '
        Me.txtPriAddress2.Location = New System.Drawing.Point(253, 244)
        Me.txtPriAddress2.Name = "txtPriAddress2"
        Me.txtPriAddress2.Size = New System.Drawing.Size(220, 20)
        Me.txtPriAddress2.TabIndex = 84
        '
        'txtRmtAddress
        '
        Me.txtRmtAddress.Location = New System.Drawing.Point(506, 220)
        Me.txtRmtAddress.Name = "txtRmtAddress"
        Me.txtRmtAddress.Size = New System.Drawing.Size(229, 20)
        Me.txtRmtAddress.TabIndex = 83
        '
        'txtPriAddress
        '
        Me.txtPriAddress.Location = New System.Drawing.Point(253, 218)
        Me.txtPriAddress.Name = "txtPriAddress"
        Me.txtPriAddress.Size = New System.Drawing.Size(220, 20)
        Me.txtPriAddress.TabIndex = 82
        '
        'txtVendname
        '
        Me.txtVendname.Location = New System.Drawing.Point(349, 126)
        Me.txtVendname.Name = "txtVendname"
        Me.txtVendname.Size = New System.Drawing.Size(204, 20)
        Me.txtVendname.TabIndex = 81
        '
        'txtVendNum
        '
        Me.txtVendNum.Location = New System.Drawing.Point(349, 79)
        Me.txtVendNum.Name = "txtVendNum"
        Me.txtVendNum.Size = New System.Drawing.Size(89, 20)
        Me.txtVendNum.TabIndex = 80
        '
        'frmPlaceHolder
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(976, 688)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.chkPartsOnly)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.cmbVendTerms)
        Me.Controls.Add(Me.chkIsCorp)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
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
        Me.Controls.Add(Me.txtPrizip)
        Me.Controls.Add(Me.txtPriState)
        Me.Controls.Add(Me.Button1)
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
        Me.Controls.Add(Me.txtOffSet3)
        Me.Controls.Add(Me.txtOffSet2)
        Me.Controls.Add(Me.txtOffSet1)
        Me.Controls.Add(Me.txtGlAccount)
        Me.Controls.Add(Me.txtDiscount)
        Me.Controls.Add(Me.txtInvCutOff)
        Me.Controls.Add(Me.txtApBal)
        Me.Controls.Add(Me.txtPh1)
        Me.Controls.Add(Me.txtPhone1)
        Me.Controls.Add(Me.txtContact1)
        Me.Controls.Add(Me.txtRmtCity)
        Me.Controls.Add(Me.txtPriCity)
        Me.Controls.Add(Me.txtRmtAddress2)
        Me.Controls.Add(Me.txtPriAddress2)
        Me.Controls.Add(Me.txtRmtAddress)
        Me.Controls.Add(Me.txtPriAddress)
        Me.Controls.Add(Me.txtVendname)
        Me.Controls.Add(Me.txtVendNum)
        Me.Name = "frmPlaceHolder"
        Me.Text = "frmPlaceHolder"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents chkPartsOnly As System.Windows.Forms.CheckBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents cmbVendTerms As System.Windows.Forms.ComboBox
    Friend WithEvents chkIsCorp As System.Windows.Forms.CheckBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents txtEmail As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtRmtZip As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtRmtState As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtFax As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtPrizip As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtPriState As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cmbVendType As System.Windows.Forms.ComboBox
    Friend WithEvents txtOffSet3 As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtOffSet2 As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtOffSet1 As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtGlAccount As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtDiscount As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtInvCutOff As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtApBal As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtPh1 As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtPhone1 As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtContact1 As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtRmtCity As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtPriCity As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtRmtAddress2 As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtPriAddress2 As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtRmtAddress As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtPriAddress As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtVendname As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtVendNum As MyCtrlLibrary.NoTabNewTextBox
End Class
