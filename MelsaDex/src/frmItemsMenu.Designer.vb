<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmItemsMenu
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
        Me.btnAddParts = New System.Windows.Forms.Button
        Me.btnEditParts = New System.Windows.Forms.Button
        Me.btnPartsTraffic = New System.Windows.Forms.Button
        Me.pnlLocator = New System.Windows.Forms.Panel
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape
        Me.btnPrint = New System.Windows.Forms.Button
        Me.btnExitIcon = New System.Windows.Forms.Button
        Me.btnUpdateInventory = New System.Windows.Forms.Button
        Me.btnFreight = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnServices = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'btnAddParts
        '
        Me.btnAddParts.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnAddParts.Location = New System.Drawing.Point(304, 184)
        Me.btnAddParts.Name = "btnAddParts"
        Me.btnAddParts.Size = New System.Drawing.Size(173, 46)
        Me.btnAddParts.TabIndex = 0
        Me.btnAddParts.Text = "Add New Part Item"
        Me.btnAddParts.UseVisualStyleBackColor = False
        '
        'btnEditParts
        '
        Me.btnEditParts.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnEditParts.Location = New System.Drawing.Point(304, 124)
        Me.btnEditParts.Name = "btnEditParts"
        Me.btnEditParts.Size = New System.Drawing.Size(173, 46)
        Me.btnEditParts.TabIndex = 1
        Me.btnEditParts.Text = "View / Edit Parts"
        Me.btnEditParts.UseVisualStyleBackColor = False
        '
        'btnPartsTraffic
        '
        Me.btnPartsTraffic.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnPartsTraffic.Location = New System.Drawing.Point(304, 364)
        Me.btnPartsTraffic.Name = "btnPartsTraffic"
        Me.btnPartsTraffic.Size = New System.Drawing.Size(173, 46)
        Me.btnPartsTraffic.TabIndex = 2
        Me.btnPartsTraffic.Text = "Parts Traffic"
        Me.btnPartsTraffic.UseVisualStyleBackColor = False
        '
        'pnlLocator
        '
        Me.pnlLocator.Location = New System.Drawing.Point(540, 107)
        Me.pnlLocator.Name = "pnlLocator"
        Me.pnlLocator.Size = New System.Drawing.Size(445, 428)
        Me.pnlLocator.TabIndex = 3
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape2, Me.LineShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1294, 622)
        Me.ShapeContainer1.TabIndex = 4
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape2
        '
        Me.LineShape2.BorderColor = System.Drawing.Color.RoyalBlue
        Me.LineShape2.BorderWidth = 2
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 1023
        Me.LineShape2.X2 = 1022
        Me.LineShape2.Y1 = 35
        Me.LineShape2.Y2 = 580
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.Color.RoyalBlue
        Me.LineShape1.BorderWidth = 2
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 223
        Me.LineShape1.X2 = 223
        Me.LineShape1.Y1 = 35
        Me.LineShape1.Y2 = 580
        '
        'btnPrint
        '
        Me.btnPrint.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnPrint.Location = New System.Drawing.Point(304, 424)
        Me.btnPrint.Name = "btnPrint"
        Me.btnPrint.Size = New System.Drawing.Size(173, 46)
        Me.btnPrint.TabIndex = 5
        Me.btnPrint.Text = "Print List of Stock Parts"
        Me.btnPrint.UseVisualStyleBackColor = False
        '
        'btnExitIcon
        '
        Me.btnExitIcon.BackColor = System.Drawing.Color.Red
        Me.btnExitIcon.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnExitIcon.ForeColor = System.Drawing.Color.White
        Me.btnExitIcon.Location = New System.Drawing.Point(1246, 24)
        Me.btnExitIcon.Name = "btnExitIcon"
        Me.btnExitIcon.Size = New System.Drawing.Size(27, 27)
        Me.btnExitIcon.TabIndex = 91
        Me.btnExitIcon.Text = "X"
        Me.btnExitIcon.UseVisualStyleBackColor = False
        '
        'btnUpdateInventory
        '
        Me.btnUpdateInventory.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnUpdateInventory.Location = New System.Drawing.Point(304, 484)
        Me.btnUpdateInventory.Name = "btnUpdateInventory"
        Me.btnUpdateInventory.Size = New System.Drawing.Size(173, 46)
        Me.btnUpdateInventory.TabIndex = 92
        Me.btnUpdateInventory.Text = "Update Inventory Counts"
        Me.btnUpdateInventory.UseVisualStyleBackColor = False
        '
        'btnFreight
        '
        Me.btnFreight.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnFreight.Location = New System.Drawing.Point(304, 304)
        Me.btnFreight.Name = "btnFreight"
        Me.btnFreight.Size = New System.Drawing.Size(173, 46)
        Me.btnFreight.TabIndex = 93
        Me.btnFreight.Text = "Freight && Delivery Items"
        Me.btnFreight.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(329, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 19)
        Me.Label1.TabIndex = 94
        Me.Label1.Text = "ITEMS MENU"
        '
        'btnServices
        '
        Me.btnServices.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnServices.Location = New System.Drawing.Point(304, 244)
        Me.btnServices.Name = "btnServices"
        Me.btnServices.Size = New System.Drawing.Size(173, 46)
        Me.btnServices.TabIndex = 95
        Me.btnServices.Text = "Service and Labor Items"
        Me.btnServices.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 206)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(195, 181)
        Me.Label2.TabIndex = 96
        Me.Label2.Text = "To receive items, use the option on the Sales Dash Panel." & "                        " & _
            "                     To return items, use the option on the upper menu bar."
        '
        'frmItemsMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(1294, 622)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnServices)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnFreight)
        Me.Controls.Add(Me.btnUpdateInventory)
        Me.Controls.Add(Me.btnExitIcon)
        Me.Controls.Add(Me.btnPrint)
        Me.Controls.Add(Me.pnlLocator)
        Me.Controls.Add(Me.btnPartsTraffic)
        Me.Controls.Add(Me.btnEditParts)
        Me.Controls.Add(Me.btnAddParts)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmItemsMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnAddParts As System.Windows.Forms.Button
    Friend WithEvents btnEditParts As System.Windows.Forms.Button
    Friend WithEvents btnPartsTraffic As System.Windows.Forms.Button
    Friend WithEvents pnlLocator As System.Windows.Forms.Panel
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents btnPrint As System.Windows.Forms.Button
    Friend WithEvents btnExitIcon As System.Windows.Forms.Button
    Friend WithEvents btnUpdateInventory As System.Windows.Forms.Button
    Friend WithEvents btnFreight As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnServices As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
