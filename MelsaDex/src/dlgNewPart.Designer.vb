<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgNewPart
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
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.chkTaxable = New System.Windows.Forms.CheckBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.cmbPriceType = New System.Windows.Forms.ComboBox()
        Me.btnExit = New System.Windows.Forms.Button()
        Me.btnSave = New System.Windows.Forms.Button()
        Me.chkStockItem = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtMax = New MyCtrlLibrary.NoTabNewTextBox()
        Me.txtMin = New MyCtrlLibrary.NoTabNewTextBox()
        Me.txtVendNum = New MyCtrlLibrary.NoTabNewTextBox()
        Me.txtListPrice = New MyCtrlLibrary.NoTabNewTextBox()
        Me.txtUnitMeas = New MyCtrlLibrary.NoTabNewTextBox()
        Me.txtPartName = New MyCtrlLibrary.NoTabNewTextBox()
        Me.txtPartNum = New MyCtrlLibrary.NoTabNewTextBox()
        Me.txtVendName = New MyCtrlLibrary.NoTabNewTextBox()
        Me.txtLastCost = New MyCtrlLibrary.NoTabNewTextBox()
        Me.txtMargin = New MyCtrlLibrary.NoTabNewTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtStdPak = New MyCtrlLibrary.NoTabNewTextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.chkMultipleColors = New System.Windows.Forms.CheckBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.btnAnotherPart = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(28, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 26)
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
        'chkTaxable
        '
        Me.chkTaxable.AutoSize = True
        Me.chkTaxable.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkTaxable.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkTaxable.Location = New System.Drawing.Point(134, 116)
        Me.chkTaxable.Name = "chkTaxable"
        Me.chkTaxable.Size = New System.Drawing.Size(78, 20)
        Me.chkTaxable.TabIndex = 13
        Me.chkTaxable.Text = "Taxable"
        Me.chkTaxable.UseVisualStyleBackColor = True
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
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.btnExit.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExit.Location = New System.Drawing.Point(269, 356)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(100, 39)
        Me.btnExit.TabIndex = 35
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'btnSave
        '
        Me.btnSave.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.btnSave.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSave.Location = New System.Drawing.Point(31, 356)
        Me.btnSave.Name = "btnSave"
        Me.btnSave.Size = New System.Drawing.Size(106, 39)
        Me.btnSave.TabIndex = 36
        Me.btnSave.Text = "Save && Return"
        Me.btnSave.UseVisualStyleBackColor = False
        '
        'chkStockItem
        '
        Me.chkStockItem.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkStockItem.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkStockItem.Location = New System.Drawing.Point(24, 116)
        Me.chkStockItem.Name = "chkStockItem"
        Me.chkStockItem.Size = New System.Drawing.Size(97, 21)
        Me.chkStockItem.TabIndex = 38
        Me.chkStockItem.Text = "Stock Item"
        Me.chkStockItem.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(28, 298)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(88, 26)
        Me.Label10.TabIndex = 49
        Me.Label10.Text = "Max"
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(28, 272)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(88, 26)
        Me.Label12.TabIndex = 48
        Me.Label12.Text = "Min"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(247, 224)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(50, 15)
        Me.Label11.TabIndex = 52
        Me.Label11.Text = "e.g.  .35"
        '
        'txtMax
        '
        Me.txtMax.Location = New System.Drawing.Point(121, 300)
        Me.txtMax.Name = "txtMax"
        Me.txtMax.Size = New System.Drawing.Size(105, 20)
        Me.txtMax.TabIndex = 51
        Me.txtMax.Tag = "N"
        Me.txtMax.Text = "0"
        Me.txtMax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtMin
        '
        Me.txtMin.Location = New System.Drawing.Point(122, 274)
        Me.txtMin.Name = "txtMin"
        Me.txtMin.Size = New System.Drawing.Size(105, 20)
        Me.txtMin.TabIndex = 47
        Me.txtMin.Tag = "N"
        Me.txtMin.Text = "0"
        Me.txtMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtVendNum
        '
        Me.txtVendNum.Location = New System.Drawing.Point(118, 32)
        Me.txtVendNum.Name = "txtVendNum"
        Me.txtVendNum.ReadOnly = True
        Me.txtVendNum.Size = New System.Drawing.Size(59, 20)
        Me.txtVendNum.TabIndex = 37
        '
        'txtListPrice
        '
        Me.txtListPrice.Location = New System.Drawing.Point(122, 247)
        Me.txtListPrice.Name = "txtListPrice"
        Me.txtListPrice.Size = New System.Drawing.Size(105, 20)
        Me.txtListPrice.TabIndex = 17
        Me.txtListPrice.Tag = "NN"
        Me.txtListPrice.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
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
        Me.txtPartName.Size = New System.Drawing.Size(205, 20)
        Me.txtPartName.TabIndex = 2
        '
        'txtPartNum
        '
        Me.txtPartNum.Location = New System.Drawing.Point(122, 64)
        Me.txtPartNum.Name = "txtPartNum"
        Me.txtPartNum.Size = New System.Drawing.Size(205, 20)
        Me.txtPartNum.TabIndex = 1
        '
        'txtVendName
        '
        Me.txtVendName.Location = New System.Drawing.Point(184, 32)
        Me.txtVendName.Name = "txtVendName"
        Me.txtVendName.ReadOnly = True
        Me.txtVendName.Size = New System.Drawing.Size(143, 20)
        Me.txtVendName.TabIndex = 0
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
        'txtMargin
        '
        Me.txtMargin.Location = New System.Drawing.Point(123, 221)
        Me.txtMargin.Name = "txtMargin"
        Me.txtMargin.Size = New System.Drawing.Size(105, 20)
        Me.txtMargin.TabIndex = 16
        Me.txtMargin.Tag = "N"
        Me.txtMargin.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(28, 324)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(77, 26)
        Me.Label4.TabIndex = 93
        Me.Label4.Text = "Std Pak"
        '
        'txtStdPak
        '
        Me.txtStdPak.Location = New System.Drawing.Point(121, 324)
        Me.txtStdPak.Name = "txtStdPak"
        Me.txtStdPak.Size = New System.Drawing.Size(105, 20)
        Me.txtStdPak.TabIndex = 96
        Me.txtStdPak.Tag = "N"
        Me.txtStdPak.Text = "0"
        Me.txtStdPak.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(28, 12)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(77, 27)
        Me.Label13.TabIndex = 97
        Me.Label13.Text = "Preferred"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.BottomLeft
        '
        'chkMultipleColors
        '
        Me.chkMultipleColors.AutoSize = True
        Me.chkMultipleColors.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.chkMultipleColors.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkMultipleColors.Location = New System.Drawing.Point(228, 119)
        Me.chkMultipleColors.Name = "chkMultipleColors"
        Me.chkMultipleColors.Size = New System.Drawing.Size(109, 17)
        Me.chkMultipleColors.TabIndex = 98
        Me.chkMultipleColors.Text = "Multiple Colors"
        Me.chkMultipleColors.UseVisualStyleBackColor = True
        '
        'btnAnotherPart
        '
        Me.btnAnotherPart.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.btnAnotherPart.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAnotherPart.Location = New System.Drawing.Point(143, 356)
        Me.btnAnotherPart.Name = "btnAnotherPart"
        Me.btnAnotherPart.Size = New System.Drawing.Size(120, 39)
        Me.btnAnotherPart.TabIndex = 100
        Me.btnAnotherPart.Text = "Another Part Same Vendor"
        Me.btnAnotherPart.UseVisualStyleBackColor = False
        Me.btnAnotherPart.Visible = False
        '
        'dlgNewPart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(388, 410)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnAnotherPart)
        Me.Controls.Add(Me.chkMultipleColors)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtStdPak)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtMax)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtMin)
        Me.Controls.Add(Me.chkStockItem)
        Me.Controls.Add(Me.txtVendNum)
        Me.Controls.Add(Me.btnSave)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.cmbPriceType)
        Me.Controls.Add(Me.txtListPrice)
        Me.Controls.Add(Me.txtMargin)
        Me.Controls.Add(Me.txtLastCost)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.chkTaxable)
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
        Me.Name = "dlgNewPart"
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
    Friend WithEvents chkTaxable As System.Windows.Forms.CheckBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtListPrice As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents cmbPriceType As System.Windows.Forms.ComboBox
    Friend WithEvents btnExit As System.Windows.Forms.Button
    Friend WithEvents btnSave As System.Windows.Forms.Button
    Friend WithEvents txtVendNum As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents chkStockItem As System.Windows.Forms.CheckBox
    Friend WithEvents txtMax As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtMin As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtLastCost As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents txtMargin As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtStdPak As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents chkMultipleColors As System.Windows.Forms.CheckBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents btnAnotherPart As System.Windows.Forms.Button
End Class
