<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgEditPart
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.cmbPriceType = New System.Windows.Forms.ComboBox
        Me.chkTaxable = New System.Windows.Forms.CheckBox
        Me.btnExit = New System.Windows.Forms.Button
        Me.btnSave = New System.Windows.Forms.Button
        Me.chkStockItem = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.btnAnother = New System.Windows.Forms.Button
        Me.txtLastPurch = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtOnHand = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtMax = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtMin = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtVendNum = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtMargin = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtLastCost = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtUnitMeas = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtPartName = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtPartNum = New MyCtrlLibrary.NoTabNewTextBox
        Me.txtVendName = New MyCtrlLibrary.NoTabNewTextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.chkMultiColors = New System.Windows.Forms.CheckBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtListPrice = New MyCtrlLibrary.NoTabNewTextBox
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(28, 37)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(69, 26)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "Vendor"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(28, 64)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 26)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Part Number"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(28, 90)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 26)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Description"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(28, 219)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 26)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Margin"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(28, 245)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(88, 26)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "List Price"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(28, 142)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 26)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Unit Of Meas"
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(28, 167)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(88, 26)
        Me.Label8.TabIndex = 12
        Me.Label8.Text = "Cost"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(28, 193)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(88, 26)
        Me.Label9.TabIndex = 14
        Me.Label9.Text = "Price Type"
        '
        'cmbPriceType
        '
        Me.cmbPriceType.FormattingEnabled = True
        Me.cmbPriceType.Items.AddRange(New Object() {"FIXED", "PERCENT"})
        Me.cmbPriceType.Location = New System.Drawing.Point(122, 194)
        Me.cmbPriceType.Name = "cmbPriceType"
        Me.cmbPriceType.Size = New System.Drawing.Size(105, 21)
        Me.cmbPriceType.TabIndex = 18
        '
        'chkTaxable
        '
        Me.chkTaxable.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkTaxable.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTaxable.Location = New System.Drawing.Point(122, 115)
        Me.chkTaxable.Name = "chkTaxable"
        Me.chkTaxable.Size = New System.Drawing.Size(98, 22)
        Me.chkTaxable.TabIndex = 19
        Me.chkTaxable.Text = "Taxable Part"
        Me.chkTaxable.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(257, 344)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(106, 26)
        Me.btnExit.TabIndex = 35
        Me.btnExit.Text = "Exit, No Save"
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnSave.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Location = New System.Drawing.Point(257, 280)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(106, 26)
        Me.btnSave.TabIndex = 36
        Me.btnSave.Text = "Save && Close"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'chkStockItem
        '
        Me.chkStockItem.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkStockItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkStockItem.Location = New System.Drawing.Point(26, 114)
        Me.chkStockItem.Name = "chkStockItem"
        Me.chkStockItem.Size = New System.Drawing.Size(89, 21)
        Me.chkStockItem.TabIndex = 38
        Me.chkStockItem.Text = "Stock Item"
        Me.chkStockItem.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(29, 271)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 26)
        Me.Label4.TabIndex = 42
        Me.Label4.Text = "Min"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(29, 297)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 26)
        Me.Label10.TabIndex = 43
        Me.Label10.Text = "Max"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(29, 323)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(88, 26)
        Me.Label11.TabIndex = 44
        Me.Label11.Text = "On  Hand"
        '
        'Label12
        '
        Me.Label12.Enabled = False
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(29, 349)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(88, 26)
        Me.Label12.TabIndex = 48
        Me.Label12.Text = "last Purch"
        '
        'btnAnother
        '
        Me.btnAnother.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnAnother.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAnother.Location = New System.Drawing.Point(257, 312)
        Me.btnAnother.Name = "btnAnother"
        Me.btnAnother.Size = New System.Drawing.Size(106, 26)
        Me.btnAnother.TabIndex = 49
        Me.btnAnother.Text = "Save && Another"
        Me.btnAnother.UseVisualStyleBackColor = False
        '
        'txtLastPurch
        '
        Me.txtLastPurch.Location = New System.Drawing.Point(123, 351)
        Me.txtLastPurch.Name = "txtLastPurch"
        Me.txtLastPurch.ReadOnly = True
        Me.txtLastPurch.Size = New System.Drawing.Size(105, 20)
        Me.txtLastPurch.TabIndex = 47
        Me.txtLastPurch.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtOnHand
        '
        Me.txtOnHand.Location = New System.Drawing.Point(122, 325)
        Me.txtOnHand.Name = "txtOnHand"
        Me.txtOnHand.ReadOnly = True
        Me.txtOnHand.Size = New System.Drawing.Size(105, 20)
        Me.txtOnHand.TabIndex = 46
        Me.txtOnHand.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMax
        '
        Me.txtMax.Location = New System.Drawing.Point(122, 299)
        Me.txtMax.Name = "txtMax"
        Me.txtMax.Size = New System.Drawing.Size(105, 20)
        Me.txtMax.TabIndex = 45
        Me.txtMax.Tag = "N"
        Me.txtMax.Text = "0"
        Me.txtMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMin
        '
        Me.txtMin.Location = New System.Drawing.Point(123, 273)
        Me.txtMin.Name = "txtMin"
        Me.txtMin.Size = New System.Drawing.Size(105, 20)
        Me.txtMin.TabIndex = 40
        Me.txtMin.Tag = "N"
        Me.txtMin.Text = "0"
        Me.txtMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVendNum
        '
        Me.txtVendNum.Location = New System.Drawing.Point(122, 33)
        Me.txtVendNum.Name = "txtVendNum"
        Me.txtVendNum.ReadOnly = True
        Me.txtVendNum.Size = New System.Drawing.Size(59, 20)
        Me.txtVendNum.TabIndex = 37
        '
        'txtMargin
        '
        Me.txtMargin.Location = New System.Drawing.Point(122, 221)
        Me.txtMargin.Name = "txtMargin"
        Me.txtMargin.Size = New System.Drawing.Size(105, 20)
        Me.txtMargin.TabIndex = 16
        Me.txtMargin.Tag = "N"
        Me.txtMargin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtLastCost
        '
        Me.txtLastCost.Location = New System.Drawing.Point(122, 168)
        Me.txtLastCost.Name = "txtLastCost"
        Me.txtLastCost.Size = New System.Drawing.Size(105, 20)
        Me.txtLastCost.TabIndex = 15
        Me.txtLastCost.Tag = "N"
        Me.txtLastCost.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtUnitMeas
        '
        Me.txtUnitMeas.Location = New System.Drawing.Point(123, 142)
        Me.txtUnitMeas.Name = "txtUnitMeas"
        Me.txtUnitMeas.Size = New System.Drawing.Size(105, 20)
        Me.txtUnitMeas.TabIndex = 4
        '
        'txtPartName
        '
        Me.txtPartName.Location = New System.Drawing.Point(122, 90)
        Me.txtPartName.Name = "txtPartName"
        Me.txtPartName.Size = New System.Drawing.Size(213, 20)
        Me.txtPartName.TabIndex = 2
        '
        'txtPartNum
        '
        Me.txtPartNum.Location = New System.Drawing.Point(122, 64)
        Me.txtPartNum.Name = "txtPartNum"
        Me.txtPartNum.ReadOnly = True
        Me.txtPartNum.Size = New System.Drawing.Size(213, 20)
        Me.txtPartNum.TabIndex = 1
        '
        'txtVendName
        '
        Me.txtVendName.Location = New System.Drawing.Point(187, 33)
        Me.txtVendName.Name = "txtVendName"
        Me.txtVendName.ReadOnly = True
        Me.txtVendName.Size = New System.Drawing.Size(148, 20)
        Me.txtVendName.TabIndex = 0
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(29, 11)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(69, 26)
        Me.Label13.TabIndex = 93
        Me.Label13.Text = "Preferred"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'chkMultiColors
        '
        Me.chkMultiColors.AutoSize = True
        Me.chkMultiColors.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkMultiColors.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMultiColors.Location = New System.Drawing.Point(227, 116)
        Me.chkMultiColors.Name = "chkMultiColors"
        Me.chkMultiColors.Size = New System.Drawing.Size(103, 19)
        Me.chkMultiColors.TabIndex = 94
        Me.chkMultiColors.Text = "Multi Colors"
        Me.chkMultiColors.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(254, 226)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(50, 15)
        Me.Label14.TabIndex = 95
        Me.Label14.Text = "e.g.  .35"
        '
        'txtListPrice
        '
        Me.txtListPrice.Location = New System.Drawing.Point(125, 247)
        Me.txtListPrice.Name = "txtListPrice"
        Me.txtListPrice.Size = New System.Drawing.Size(102, 20)
        Me.txtListPrice.TabIndex = 96
        Me.txtListPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dlgEditPart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(388, 410)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtListPrice)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.chkMultiColors)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.btnAnother)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtLastPurch)
        Me.Controls.Add(Me.txtOnHand)
        Me.Controls.Add(Me.txtMax)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.txtMin)
        Me.Controls.Add(Me.chkStockItem)
        Me.Controls.Add(Me.txtVendNum)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.chkTaxable)
        Me.Controls.Add(Me.cmbPriceType)
        Me.Controls.Add(Me.txtMargin)
        Me.Controls.Add(Me.txtLastCost)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtUnitMeas)
        Me.Controls.Add(Me.txtPartName)
        Me.Controls.Add(Me.txtPartNum)
        Me.Controls.Add(Me.txtVendName)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "dlgEditPart"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtVendName As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtPartNum As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtPartName As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtUnitMeas As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtLastCost As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtMargin As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents cmbPriceType As System.Windows.Forms.ComboBox
    Friend WithEvents chkTaxable As System.Windows.Forms.CheckBox
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents txtVendNum As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents chkStockItem As System.Windows.Forms.CheckBox
    Friend WithEvents txtMin As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtMax As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtOnHand As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtLastPurch As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents btnAnother As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents chkMultiColors As System.Windows.Forms.CheckBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents txtListPrice As MyCtrlLibrary.NoTabNewTextBox
End Class
