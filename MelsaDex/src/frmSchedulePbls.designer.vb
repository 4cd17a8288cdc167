<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSchedulePbls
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.btnVoucher = New System.Windows.Forms.Button()
        Me.btnSetPCodes = New System.Windows.Forms.Button()
        Me.btnAllToN = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape8 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape7 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape6 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape5 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.mc1 = New System.Windows.Forms.MonthCalendar()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.rbPaid = New System.Windows.Forms.RadioButton()
        Me.rbUnpaid = New System.Windows.Forms.RadioButton()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape4 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape3 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnExitIcon = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.lblWait = New System.Windows.Forms.Label()
        Me.deletevouchers = New System.Windows.Forms.Button()
        Me.dg1 = New MyGridLibrary.MyGridUnMofified()
        Me.txtSumP = New MyCtrlLibrary.NoTabNewTextBox()
        Me.txtTransnumSearch = New MyCtrlLibrary.NoTabNewTextBox()
        Me.txtSearchVendor = New MyCtrlLibrary.NoTabNewTextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LineShape9 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.dg1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(21, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(209, 39)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "For Sepcific Vendor Enter any characters from vendors name:"
        '
        'Panel1
        '
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.btnVoucher)
        Me.Panel1.Controls.Add(Me.btnSetPCodes)
        Me.Panel1.Controls.Add(Me.btnAllToN)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.ShapeContainer2)
        Me.Panel1.Location = New System.Drawing.Point(24, 319)
        Me.Panel1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(390, 306)
        Me.Panel1.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(74, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(251, 34)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "@ If a specific vendor is listed at top, then these buttons will only affect that " & _
            "vendor."
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnVoucher
        '
        Me.btnVoucher.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.btnVoucher.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVoucher.Location = New System.Drawing.Point(76, 222)
        Me.btnVoucher.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnVoucher.Name = "btnVoucher"
        Me.btnVoucher.Size = New System.Drawing.Size(244, 52)
        Me.btnVoucher.TabIndex = 5
        Me.btnVoucher.Text = "Creat Payment Voucher for P Coded Invoices, Selected Vendor"
        Me.btnVoucher.UseVisualStyleBackColor = False
        '
        'btnSetPCodes
        '
        Me.btnSetPCodes.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.btnSetPCodes.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSetPCodes.Location = New System.Drawing.Point(77, 185)
        Me.btnSetPCodes.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnSetPCodes.Name = "btnSetPCodes"
        Me.btnSetPCodes.Size = New System.Drawing.Size(244, 31)
        Me.btnSetPCodes.TabIndex = 3
        Me.btnSetPCodes.Text = "Set ""Pay Through"" Date"
        Me.btnSetPCodes.UseVisualStyleBackColor = False
        '
        'btnAllToN
        '
        Me.btnAllToN.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.btnAllToN.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAllToN.Location = New System.Drawing.Point(77, 148)
        Me.btnAllToN.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btnAllToN.Name = "btnAllToN"
        Me.btnAllToN.Size = New System.Drawing.Size(244, 31)
        Me.btnAllToN.TabIndex = 2
        Me.btnAllToN.Text = "Change All P Coces Back To N"
        Me.btnAllToN.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Button2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(76, 102)
        Me.Button2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(244, 40)
        Me.Button2.TabIndex = 1
        Me.Button2.Text = "           Print Specific Vendor               Full Rdy To Pay Report"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.Button1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(76, 13)
        Me.Button1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(244, 49)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "      Print All Vendor Summary             Rdy To Pay Report"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape9, Me.LineShape8, Me.LineShape7, Me.LineShape6, Me.LineShape5})
        Me.ShapeContainer2.Size = New System.Drawing.Size(388, 304)
        Me.ShapeContainer2.TabIndex = 7
        Me.ShapeContainer2.TabStop = False
        '
        'LineShape8
        '
        Me.LineShape8.Name = "LineShape8"
        Me.LineShape8.X1 = 340
        Me.LineShape8.X2 = 338
        Me.LineShape8.Y1 = 83
        Me.LineShape8.Y2 = 281
        '
        'LineShape7
        '
        Me.LineShape7.Name = "LineShape7"
        Me.LineShape7.X1 = 54
        Me.LineShape7.X2 = 55
        Me.LineShape7.Y1 = 87
        Me.LineShape7.Y2 = 280
        '
        'LineShape6
        '
        Me.LineShape6.Name = "LineShape6"
        Me.LineShape6.X1 = 69
        Me.LineShape6.X2 = 54
        Me.LineShape6.Y1 = 86
        Me.LineShape6.Y2 = 86
        '
        'LineShape5
        '
        Me.LineShape5.Name = "LineShape5"
        Me.LineShape5.X1 = 327
        Me.LineShape5.X2 = 340
        Me.LineShape5.Y1 = 82
        Me.LineShape5.Y2 = 82
        '
        'mc1
        '
        Me.mc1.Location = New System.Drawing.Point(522, 368)
        Me.mc1.Name = "mc1"
        Me.mc1.TabIndex = 91
        Me.mc1.Visible = False
        '
        'Panel2
        '
        Me.Panel2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel2.Controls.Add(Me.Label4)
        Me.Panel2.Controls.Add(Me.Label3)
        Me.Panel2.Controls.Add(Me.rbPaid)
        Me.Panel2.Controls.Add(Me.rbUnpaid)
        Me.Panel2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.Location = New System.Drawing.Point(24, 160)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(390, 109)
        Me.Panel2.TabIndex = 4
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(111, 76)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(159, 23)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "(P = Pay, N = No Pay)"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(59, 5)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(282, 16)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Pay Codes "
        '
        'rbPaid
        '
        Me.rbPaid.AutoSize = True
        Me.rbPaid.Location = New System.Drawing.Point(77, 52)
        Me.rbPaid.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rbPaid.Name = "rbPaid"
        Me.rbPaid.Size = New System.Drawing.Size(124, 20)
        Me.rbPaid.TabIndex = 1
        Me.rbPaid.Text = "Show Paid Items"
        Me.rbPaid.UseVisualStyleBackColor = True
        '
        'rbUnpaid
        '
        Me.rbUnpaid.AutoSize = True
        Me.rbUnpaid.Checked = True
        Me.rbUnpaid.Location = New System.Drawing.Point(77, 25)
        Me.rbUnpaid.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.rbUnpaid.Name = "rbUnpaid"
        Me.rbUnpaid.Size = New System.Drawing.Size(184, 20)
        Me.rbUnpaid.TabIndex = 0
        Me.rbUnpaid.TabStop = True
        Me.rbUnpaid.Text = "Show N and P coded Items"
        Me.rbUnpaid.UseVisualStyleBackColor = True
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape4, Me.LineShape3, Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1298, 648)
        Me.ShapeContainer1.TabIndex = 5
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape4
        '
        Me.LineShape4.BorderColor = System.Drawing.Color.RoyalBlue
        Me.LineShape4.BorderWidth = 3
        Me.LineShape4.Name = "LineShape4"
        Me.LineShape4.X1 = 25
        Me.LineShape4.X2 = 425
        Me.LineShape4.Y1 = 303
        Me.LineShape4.Y2 = 303
        '
        'LineShape3
        '
        Me.LineShape3.Name = "LineShape3"
        Me.LineShape3.X1 = 485
        Me.LineShape3.X2 = 510
        Me.LineShape3.Y1 = 71
        Me.LineShape3.Y2 = 71
        '
        'LineShape2
        '
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 484
        Me.LineShape2.X2 = 484
        Me.LineShape2.Y1 = 70
        Me.LineShape2.Y2 = 86
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.Color.RoyalBlue
        Me.LineShape1.BorderWidth = 3
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 425
        Me.LineShape1.X2 = 426
        Me.LineShape1.Y1 = 55
        Me.LineShape1.Y2 = 624
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(714, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(237, 25)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Click on Column Header to Sort by that column."
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(767, 68)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(352, 23)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "To search for invoice, enter the invoice number and then press Enter --->"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(512, 53)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(237, 38)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "Click on record button to toggle PC fro N to P.  Right Click for Other Options"
        '
        'btnExitIcon
        '
        Me.btnExitIcon.BackColor = System.Drawing.Color.Red
        Me.btnExitIcon.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExitIcon.ForeColor = System.Drawing.Color.White
        Me.btnExitIcon.Location = New System.Drawing.Point(1242, 12)
        Me.btnExitIcon.Name = "btnExitIcon"
        Me.btnExitIcon.Size = New System.Drawing.Size(27, 27)
        Me.btnExitIcon.TabIndex = 90
        Me.btnExitIcon.Text = "X"
        Me.btnExitIcon.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(729, 579)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(254, 46)
        Me.Label8.TabIndex = 92
        Me.Label8.Text = "Running Balance only applicable to Specific Vendor, when sorted by Invoice Date ("& _
            "the default sort)."
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(1031, 588)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(111, 31)
        Me.Label9.TabIndex = 94
        Me.Label9.Text = "Total of P Code items Specific Vendor"
        '
        'lblWait
        '
        Me.lblWait.BackColor = System.Drawing.Color.Red
        Me.lblWait.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblWait.Location = New System.Drawing.Point(465, 588)
        Me.lblWait.Name = "lblWait"
        Me.lblWait.Size = New System.Drawing.Size(243, 36)
        Me.lblWait.TabIndex = 95
        Me.lblWait.Text = "PLEASE WAIT"
        Me.lblWait.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblWait.Visible = False
        '
        'deletevouchers
        '
        Me.deletevouchers.Location = New System.Drawing.Point(313, 61)
        Me.deletevouchers.Name = "deletevouchers"
        Me.deletevouchers.Size = New System.Drawing.Size(99, 68)
        Me.deletevouchers.TabIndex = 96
        Me.deletevouchers.Text = "delete all voucher rows"
        Me.deletevouchers.UseVisualStyleBackColor = True
        '
        'dg1
        '
        Me.dg1.AllowUserToAddRows = False
        Me.dg1.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.White
        Me.dg1.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.dg1.BackgroundColor = System.Drawing.Color.GhostWhite
        Me.dg1.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.None
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dg1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.dg1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dg1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column8, Me.Column16, Me.Column2, Me.Column3, Me.Column5, Me.Column6, Me.Column7})
        Me.dg1.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.dg1.EnableHeadersVisualStyles = False
        Me.dg1.Location = New System.Drawing.Point(455, 97)
        Me.dg1.MultiSelect = False
        Me.dg1.Name = "dg1"
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.RoyalBlue
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dg1.RowHeadersDefaultCellStyle = DataGridViewCellStyle3
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.RoyalBlue
        Me.dg1.RowsDefaultCellStyle = DataGridViewCellStyle4
        Me.dg1.RowTemplate.Height = 18
        Me.dg1.Size = New System.Drawing.Size(807, 478)
        Me.dg1.TabIndex = 12
        '
        'txtSumP
        '
        Me.txtSumP.Location = New System.Drawing.Point(1148, 588)
        Me.txtSumP.Name = "txtSumP"
        Me.txtSumP.Size = New System.Drawing.Size(106, 21)
        Me.txtSumP.TabIndex = 93
        Me.txtSumP.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtTransnumSearch
        '
        Me.txtTransnumSearch.Location = New System.Drawing.Point(1125, 66)
        Me.txtTransnumSearch.Name = "txtTransnumSearch"
        Me.txtTransnumSearch.Size = New System.Drawing.Size(137, 21)
        Me.txtTransnumSearch.TabIndex = 7
        '
        'txtSearchVendor
        '
        Me.txtSearchVendor.Location = New System.Drawing.Point(25, 97)
        Me.txtSearchVendor.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txtSearchVendor.Name = "txtSearchVendor"
        Me.txtSearchVendor.Size = New System.Drawing.Size(229, 21)
        Me.txtSearchVendor.TabIndex = 1
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(20, 12)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(247, 30)
        Me.Label10.TabIndex = 97
        Me.Label10.Text = "SCHEDULE PAYABLES"
        '
        'Column1
        '
        Me.Column1.HeaderText = "Vendor Name"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 200
        '
        'Column8
        '
        Me.Column8.HeaderText = "Column8"
        Me.Column8.Name = "Column8"
        '
        'Column16
        '
        Me.Column16.HeaderText = "PC"
        Me.Column16.Name = "Column16"
        Me.Column16.Width = 30
        '
        'Column2
        '
        Me.Column2.HeaderText = "Terms"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 60
        '
        'Column3
        '
        Me.Column3.HeaderText = "Inv Num"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 80
        '
        'Column5
        '
        Me.Column5.HeaderText = "Due Date"
        Me.Column5.Name = "Column5"
        Me.Column5.Width = 80
        '
        'Column6
        '
        Me.Column6.HeaderText = "Inv Amt"
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 90
        '
        'Column7
        '
        Me.Column7.HeaderText = "Column14"
        Me.Column7.Name = "Column7"
        Me.Column7.Width = 5
        '
        'LineShape9
        '
        Me.LineShape9.Name = "LineShape9"
        Me.LineShape9.X1 = 56
        Me.LineShape9.X2 = 340
        Me.LineShape9.Y1 = 281
        Me.LineShape9.Y2 = 282
        '
        'frmSchedulePbls
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(1298, 648)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.deletevouchers)
        Me.Controls.Add(Me.lblWait)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtSumP)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.mc1)
        Me.Controls.Add(Me.btnExitIcon)
        Me.Controls.Add(Me.dg1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtTransnumSearch)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtSearchVendor)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "frmSchedulePbls"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Panel1.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.dg1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtSearchVendor As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents btnSetPCodes As System.Windows.Forms.Button
    Friend WithEvents btnAllToN As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btnVoucher As System.Windows.Forms.Button
    Friend WithEvents rbPaid As System.Windows.Forms.RadioButton
    Friend WithEvents rbUnpaid As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtTransnumSearch As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents dg1 As MyGridLibrary.MyGridUnMofified
    Friend WithEvents btnExitIcon As System.Windows.Forms.Button
    Friend WithEvents mc1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape8 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape7 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape6 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents pb1 As System.Windows.Forms.ProgressBar
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtSumP As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents lblWait As System.Windows.Forms.Label
    Friend WithEvents deletevouchers As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LineShape9 As Microsoft.VisualBasic.PowerPacks.LineShape
End Class
