<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSalesMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSalesMain))
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.shapeMain = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.RectangleShape1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.buttonholder = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.FILEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ACCTSRECEIVABLE = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MULTIMAILToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UtilitiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SQLWINDOWToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnNewSo = New System.Windows.Forms.Button()
        Me.btnVendors = New System.Windows.Forms.Button()
        Me.btnCustInfo = New System.Windows.Forms.Button()
        Me.btnEstimates = New System.Windows.Forms.Button()
        Me.btnItemsMenu = New System.Windows.Forms.Button()
        Me.btnSalesOrders = New System.Windows.Forms.Button()
        Me.btnPartsReceipts = New System.Windows.Forms.Button()
        Me.btnInvoices = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.txtPath = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.btnUnivTest = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shapeMain, Me.RectangleShape1, Me.buttonholder})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1334, 762)
        Me.ShapeContainer1.TabIndex = 0
        Me.ShapeContainer1.TabStop = False
        '
        'shapeMain
        '
        Me.shapeMain.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.shapeMain.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.shapeMain.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.shapeMain.BorderColor = System.Drawing.SystemColors.HotTrack
        Me.shapeMain.BorderWidth = 3
        Me.shapeMain.FillColor = System.Drawing.Color.White
        Me.shapeMain.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.shapeMain.Location = New System.Drawing.Point(18, 116)
        Me.shapeMain.Name = "shapeMain"
        Me.shapeMain.Size = New System.Drawing.Size(1300, 636)
        '
        'RectangleShape1
        '
        Me.RectangleShape1.Location = New System.Drawing.Point(32, 124)
        Me.RectangleShape1.Name = "RectangleShape1"
        Me.RectangleShape1.Size = New System.Drawing.Size(1282, 495)
        '
        'buttonholder
        '
        Me.buttonholder.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.buttonholder.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.buttonholder.BorderColor = System.Drawing.SystemColors.HotTrack
        Me.buttonholder.BorderWidth = 3
        Me.buttonholder.CornerRadius = 10
        Me.buttonholder.FillColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.buttonholder.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.DiagonalCross
        Me.buttonholder.Location = New System.Drawing.Point(628, 26)
        Me.buttonholder.Name = "buttonholder"
        Me.buttonholder.Size = New System.Drawing.Size(689, 102)
        '
        'FILEToolStripMenuItem
        '
        Me.FILEToolStripMenuItem.Name = "FILEToolStripMenuItem"
        Me.FILEToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.FILEToolStripMenuItem.Text = "FILE"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FILEToolStripMenuItem, Me.ToolStripMenuItem3, Me.ACCTSRECEIVABLE, Me.ToolStripMenuItem1, Me.MULTIMAILToolStripMenuItem, Me.UtilitiesToolStripMenuItem, Me.TEToolStripMenuItem, Me.ToolStripMenuItem2})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1334, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(87, 20)
        Me.ToolStripMenuItem3.Text = "TIME CLOCK"
        '
        'ACCTSRECEIVABLE
        '
        Me.ACCTSRECEIVABLE.Name = "ACCTSRECEIVABLE"
        Me.ACCTSRECEIVABLE.Size = New System.Drawing.Size(123, 20)
        Me.ACCTSRECEIVABLE.Text = "ACCTS RECEIVABLE"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(118, 20)
        Me.ToolStripMenuItem1.Text = "VENDOR RETURNS"
        '
        'MULTIMAILToolStripMenuItem
        '
        Me.MULTIMAILToolStripMenuItem.Name = "MULTIMAILToolStripMenuItem"
        Me.MULTIMAILToolStripMenuItem.Size = New System.Drawing.Size(82, 20)
        Me.MULTIMAILToolStripMenuItem.Text = "MULTIMAIL"
        '
        'UtilitiesToolStripMenuItem
        '
        Me.UtilitiesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SQLWINDOWToolStripMenuItem})
        Me.UtilitiesToolStripMenuItem.Name = "UtilitiesToolStripMenuItem"
        Me.UtilitiesToolStripMenuItem.Size = New System.Drawing.Size(68, 20)
        Me.UtilitiesToolStripMenuItem.Text = "UTILITIES"
        '
        'SQLWINDOWToolStripMenuItem
        '
        Me.SQLWINDOWToolStripMenuItem.Name = "SQLWINDOWToolStripMenuItem"
        Me.SQLWINDOWToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.SQLWINDOWToolStripMenuItem.Text = "SQL WINDOW"
        '
        'TEToolStripMenuItem
        '
        Me.TEToolStripMenuItem.Name = "TEToolStripMenuItem"
        Me.TEToolStripMenuItem.Size = New System.Drawing.Size(82, 20)
        Me.TEToolStripMenuItem.Text = "TEST MODE"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(96, 20)
        Me.ToolStripMenuItem2.Text = "ACCOUNTING"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label2.Location = New System.Drawing.Point(281, 84)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(99, 16)
        Me.Label2.TabIndex = 12
        Me.Label2.Text = "Sales Orders"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Black
        Me.Panel1.Location = New System.Drawing.Point(666, 32)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(616, 78)
        Me.Panel1.TabIndex = 13
        '
        'btnNewSo
        '
        Me.btnNewSo.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnNewSo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnNewSo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNewSo.Location = New System.Drawing.Point(668, 34)
        Me.btnNewSo.Name = "btnNewSo"
        Me.btnNewSo.Size = New System.Drawing.Size(153, 38)
        Me.btnNewSo.TabIndex = 16
        Me.btnNewSo.Text = "Create New Estimate / Sales Order"
        Me.btnNewSo.UseVisualStyleBackColor = False
        '
        'btnVendors
        '
        Me.btnVendors.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnVendors.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnVendors.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVendors.Location = New System.Drawing.Point(668, 70)
        Me.btnVendors.Name = "btnVendors"
        Me.btnVendors.Size = New System.Drawing.Size(153, 38)
        Me.btnVendors.TabIndex = 15
        Me.btnVendors.Text = "View/Edit Vendor Information "
        Me.btnVendors.UseVisualStyleBackColor = False
        '
        'btnCustInfo
        '
        Me.btnCustInfo.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnCustInfo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCustInfo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCustInfo.Location = New System.Drawing.Point(821, 70)
        Me.btnCustInfo.Name = "btnCustInfo"
        Me.btnCustInfo.Size = New System.Drawing.Size(153, 38)
        Me.btnCustInfo.TabIndex = 17
        Me.btnCustInfo.Text = "View/Edit Customer Information"
        Me.btnCustInfo.UseVisualStyleBackColor = False
        '
        'btnEstimates
        '
        Me.btnEstimates.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnEstimates.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnEstimates.FlatAppearance.BorderSize = 3
        Me.btnEstimates.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnEstimates.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnEstimates.Location = New System.Drawing.Point(821, 34)
        Me.btnEstimates.Name = "btnEstimates"
        Me.btnEstimates.Size = New System.Drawing.Size(153, 38)
        Me.btnEstimates.TabIndex = 14
        Me.btnEstimates.Text = "View, Edit or Activate Estimates"
        Me.btnEstimates.UseVisualStyleBackColor = False
        '
        'btnItemsMenu
        '
        Me.btnItemsMenu.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnItemsMenu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnItemsMenu.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnItemsMenu.Location = New System.Drawing.Point(974, 70)
        Me.btnItemsMenu.Name = "btnItemsMenu"
        Me.btnItemsMenu.Size = New System.Drawing.Size(153, 38)
        Me.btnItemsMenu.TabIndex = 13
        Me.btnItemsMenu.Text = "Items Menu"
        Me.btnItemsMenu.UseVisualStyleBackColor = False
        '
        'btnSalesOrders
        '
        Me.btnSalesOrders.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnSalesOrders.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSalesOrders.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSalesOrders.Location = New System.Drawing.Point(974, 34)
        Me.btnSalesOrders.Name = "btnSalesOrders"
        Me.btnSalesOrders.Size = New System.Drawing.Size(153, 38)
        Me.btnSalesOrders.TabIndex = 12
        Me.btnSalesOrders.Text = "      View, Edit or Invoice        Sales Orders"
        Me.btnSalesOrders.UseVisualStyleBackColor = False
        '
        'btnPartsReceipts
        '
        Me.btnPartsReceipts.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnPartsReceipts.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnPartsReceipts.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPartsReceipts.Location = New System.Drawing.Point(1127, 70)
        Me.btnPartsReceipts.Name = "btnPartsReceipts"
        Me.btnPartsReceipts.Size = New System.Drawing.Size(153, 38)
        Me.btnPartsReceipts.TabIndex = 11
        Me.btnPartsReceipts.Text = "Receive Items (Componenets && Parts)"
        Me.btnPartsReceipts.UseVisualStyleBackColor = False
        '
        'btnInvoices
        '
        Me.btnInvoices.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnInvoices.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnInvoices.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnInvoices.Location = New System.Drawing.Point(1127, 34)
        Me.btnInvoices.Name = "btnInvoices"
        Me.btnInvoices.Size = New System.Drawing.Size(153, 38)
        Me.btnInvoices.TabIndex = 10
        Me.btnInvoices.Text = "View Invoiced Sales Orders"
        Me.btnInvoices.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(154, 147)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 23)
        Me.Button1.TabIndex = 40
        Me.Button1.Text = "BINDINGS DEMO"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(154, 176)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(104, 23)
        Me.Button5.TabIndex = 42
        Me.Button5.Text = "RUN UTPM"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(154, 205)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(104, 71)
        Me.Button6.TabIndex = 43
        Me.Button6.Text = "PRINTING DEMO && TRANSACTIONS DEMO"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(160, 305)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(179, 208)
        Me.Button2.TabIndex = 44
        Me.Button2.Text = "Button2, START TO SEE INSTRCUIONS"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(284, 134)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(140, 129)
        Me.Button3.TabIndex = 45
        Me.Button3.Text = "BTN 3 GETS DATAROWSTATE"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'txtPath
        '
        Me.txtPath.Location = New System.Drawing.Point(18, 84)
        Me.txtPath.Name = "txtPath"
        Me.txtPath.Size = New System.Drawing.Size(164, 20)
        Me.txtPath.TabIndex = 46
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(288, 274)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(135, 21)
        Me.Button4.TabIndex = 47
        Me.Button4.Text = "Call form make config"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(172, 34)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(334, 50)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 39
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.White
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(459, 245)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(515, 243)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 38
        Me.PictureBox1.TabStop = False
        '
        'btnUnivTest
        '
        Me.btnUnivTest.Location = New System.Drawing.Point(175, 554)
        Me.btnUnivTest.Name = "btnUnivTest"
        Me.btnUnivTest.Size = New System.Drawing.Size(226, 65)
        Me.btnUnivTest.TabIndex = 48
        Me.btnUnivTest.Text = "Universal Test"
        Me.btnUnivTest.UseVisualStyleBackColor = True
        '
        'frmSalesMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(1334, 762)
        Me.Controls.Add(Me.btnUnivTest)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.txtPath)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.btnNewSo)
        Me.Controls.Add(Me.btnVendors)
        Me.Controls.Add(Me.btnInvoices)
        Me.Controls.Add(Me.btnCustInfo)
        Me.Controls.Add(Me.btnPartsReceipts)
        Me.Controls.Add(Me.btnEstimates)
        Me.Controls.Add(Me.btnSalesOrders)
        Me.Controls.Add(Me.btnItemsMenu)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmSalesMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SERVICE MAIN"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents buttonholder As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents FILEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MULTIMAILToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnCustInfo As System.Windows.Forms.Button
    Friend WithEvents btnNewSo As System.Windows.Forms.Button
    Friend WithEvents btnVendors As System.Windows.Forms.Button
    Friend WithEvents btnEstimates As System.Windows.Forms.Button
    Friend WithEvents btnItemsMenu As System.Windows.Forms.Button
    Friend WithEvents btnSalesOrders As System.Windows.Forms.Button
    Friend WithEvents btnPartsReceipts As System.Windows.Forms.Button
    Friend WithEvents btnInvoices As System.Windows.Forms.Button
    Friend WithEvents shapeMain As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents RectangleShape1 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents UtilitiesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SQLWINDOWToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ACCTSRECEIVABLE As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents txtPath As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents btnUnivTest As System.Windows.Forms.Button

End Class
