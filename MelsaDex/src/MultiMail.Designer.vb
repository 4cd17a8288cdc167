<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MultiMail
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
        Me.txtMessage = New System.Windows.Forms.TextBox()
        Me.btnSendMail = New System.Windows.Forms.Button()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.txtTransnum = New MyCtrlLibrary.NoTabNewTextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtNewAddress = New MyCtrlLibrary.NoTabNewTextBox()
        Me.btnAdd = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.btnDelete = New System.Windows.Forms.Button()
        Me.lblMyExit = New System.Windows.Forms.Label()
        Me.NoTabNewTextBox1 = New MyCtrlLibrary.NoTabNewTextBox()
        Me.btnDisplayDialog = New System.Windows.Forms.Button()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.LineShape2 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.pnlPleaseWait = New System.Windows.Forms.Panel()
        Me.lblPleaseWsit = New System.Windows.Forms.Label()
        Me.pnlPleaseWait.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtMessage
        '
        Me.txtMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMessage.Location = New System.Drawing.Point(814, 176)
        Me.txtMessage.Multiline = True
        Me.txtMessage.Name = "txtMessage"
        Me.txtMessage.Size = New System.Drawing.Size(399, 291)
        Me.txtMessage.TabIndex = 5
        Me.txtMessage.Text = "One or more documents will be attached to this email.  Do not reply directly to th" & _
            "is email."
        '
        'btnSendMail
        '
        Me.btnSendMail.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnSendMail.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSendMail.Location = New System.Drawing.Point(936, 517)
        Me.btnSendMail.Name = "btnSendMail"
        Me.btnSendMail.Size = New System.Drawing.Size(191, 42)
        Me.btnSendMail.TabIndex = 6
        Me.btnSendMail.Text = "SEND"
        Me.btnSendMail.UseVisualStyleBackColor = False
        '
        'ListBox1
        '
        Me.ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 16
        Me.ListBox1.Location = New System.Drawing.Point(70, 191)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.ListBox1.Size = New System.Drawing.Size(249, 196)
        Me.ListBox1.TabIndex = 7
        '
        'txtTransnum
        '
        Me.txtTransnum.Location = New System.Drawing.Point(177, 82)
        Me.txtTransnum.Name = "txtTransnum"
        Me.txtTransnum.Size = New System.Drawing.Size(96, 20)
        Me.txtTransnum.TabIndex = 9
        Me.txtTransnum.Text = "32794"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(71, 121)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(248, 67)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "To select emails to send, highlight desired items by clicking on them.  Remove it" & _
            "ems by clicking again."
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(71, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(222, 67)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Enter the transaction number of the document you wish to send. and Press Enter."
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(66, 406)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(253, 67)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "To permanently add an email address to this list, type in the new address below a" & _
            "nd click ADD."
        '
        'txtNewAddress
        '
        Me.txtNewAddress.Location = New System.Drawing.Point(70, 476)
        Me.txtNewAddress.Name = "txtNewAddress"
        Me.txtNewAddress.Size = New System.Drawing.Size(249, 20)
        Me.txtNewAddress.TabIndex = 14
        '
        'btnAdd
        '
        Me.btnAdd.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnAdd.Location = New System.Drawing.Point(233, 450)
        Me.btnAdd.Name = "btnAdd"
        Me.btnAdd.Size = New System.Drawing.Size(68, 20)
        Me.btnAdd.TabIndex = 15
        Me.btnAdd.Text = "ADD"
        Me.btnAdd.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(66, 508)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(253, 82)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "To permanently delete an item from this list, select (highlight) only the item yo" & _
            "u wish to delete, and then click on the DELETE button."
        '
        'btnDelete
        '
        Me.btnDelete.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnDelete.Location = New System.Drawing.Point(233, 570)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(68, 20)
        Me.btnDelete.TabIndex = 17
        Me.btnDelete.Text = "DELETE"
        Me.btnDelete.UseVisualStyleBackColor = False
        '
        'lblMyExit
        '
        Me.lblMyExit.BackColor = System.Drawing.Color.Red
        Me.lblMyExit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMyExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMyExit.ForeColor = System.Drawing.Color.White
        Me.lblMyExit.Location = New System.Drawing.Point(1226, 19)
        Me.lblMyExit.Name = "lblMyExit"
        Me.lblMyExit.Size = New System.Drawing.Size(22, 23)
        Me.lblMyExit.TabIndex = 34
        Me.lblMyExit.Text = "X"
        Me.lblMyExit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'NoTabNewTextBox1
        '
        Me.NoTabNewTextBox1.Location = New System.Drawing.Point(814, 89)
        Me.NoTabNewTextBox1.Name = "NoTabNewTextBox1"
        Me.NoTabNewTextBox1.Size = New System.Drawing.Size(407, 20)
        Me.NoTabNewTextBox1.TabIndex = 35
        Me.NoTabNewTextBox1.Text = "DOCUMENTS FROM RIDGELINE PARTS"
        '
        'btnDisplayDialog
        '
        Me.btnDisplayDialog.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnDisplayDialog.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDisplayDialog.Location = New System.Drawing.Point(432, 142)
        Me.btnDisplayDialog.Name = "btnDisplayDialog"
        Me.btnDisplayDialog.Size = New System.Drawing.Size(284, 25)
        Me.btnDisplayDialog.TabIndex = 36
        Me.btnDisplayDialog.Text = "Display File Selection Dialog"
        Me.btnDisplayDialog.UseVisualStyleBackColor = False
        '
        'ListBox2
        '
        Me.ListBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 16
        Me.ListBox2.Location = New System.Drawing.Point(432, 188)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(284, 196)
        Me.ListBox2.TabIndex = 37
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(437, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(279, 67)
        Me.Label1.TabIndex = 38
        Me.Label1.Text = "Click button below to select other files to attach to this Email.  The invoice yo" & _
            "u already specified is attached by default. "
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1, Me.LineShape2})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1284, 612)
        Me.ShapeContainer1.TabIndex = 39
        Me.ShapeContainer1.TabStop = False
        '
        'LineShape1
        '
        Me.LineShape1.BorderColor = System.Drawing.Color.RoyalBlue
        Me.LineShape1.BorderWidth = 3
        Me.LineShape1.Name = "LineShape1"
        Me.LineShape1.X1 = 375
        Me.LineShape1.X2 = 375
        Me.LineShape1.Y1 = 43
        Me.LineShape1.Y2 = 586
        '
        'LineShape2
        '
        Me.LineShape2.BorderColor = System.Drawing.Color.RoyalBlue
        Me.LineShape2.BorderWidth = 3
        Me.LineShape2.Name = "LineShape2"
        Me.LineShape2.X1 = 764
        Me.LineShape2.X2 = 764
        Me.LineShape2.Y1 = 44
        Me.LineShape2.Y2 = 587
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(810, 54)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(279, 32)
        Me.Label2.TabIndex = 40
        Me.Label2.Text = "DEFAULT HEADER (OK to change) "
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(810, 128)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(279, 32)
        Me.Label8.TabIndex = 41
        Me.Label8.Text = "DEFAULT MESSAGE (OK to change) "
        '
        'pnlPleaseWait
        '
        Me.pnlPleaseWait.BackColor = System.Drawing.Color.Red
        Me.pnlPleaseWait.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlPleaseWait.Controls.Add(Me.lblPleaseWsit)
        Me.pnlPleaseWait.Location = New System.Drawing.Point(432, 427)
        Me.pnlPleaseWait.Name = "pnlPleaseWait"
        Me.pnlPleaseWait.Size = New System.Drawing.Size(283, 143)
        Me.pnlPleaseWait.TabIndex = 42
        Me.pnlPleaseWait.Visible = False
        '
        'lblPleaseWsit
        '
        Me.lblPleaseWsit.Font = New System.Drawing.Font("arial", 27.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPleaseWsit.Location = New System.Drawing.Point(20, 20)
        Me.lblPleaseWsit.Name = "lblPleaseWsit"
        Me.lblPleaseWsit.Size = New System.Drawing.Size(243, 112)
        Me.lblPleaseWsit.TabIndex = 0
        Me.lblPleaseWsit.Text = "Please Wait"
        Me.lblPleaseWsit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'MultiMail
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(1284, 612)
        Me.ControlBox = False
        Me.Controls.Add(Me.pnlPleaseWait)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.btnDisplayDialog)
        Me.Controls.Add(Me.NoTabNewTextBox1)
        Me.Controls.Add(Me.lblMyExit)
        Me.Controls.Add(Me.txtTransnum)
        Me.Controls.Add(Me.btnDelete)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.btnAdd)
        Me.Controls.Add(Me.txtNewAddress)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.btnSendMail)
        Me.Controls.Add(Me.txtMessage)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "MultiMail"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.pnlPleaseWait.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout

End Sub
    Friend WithEvents txtMessage As System.Windows.Forms.TextBox
    Friend WithEvents btnSendMail As System.Windows.Forms.Button
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents txtTransnum As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtNewAddress As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents btnAdd As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnDelete As System.Windows.Forms.Button
    Friend WithEvents lblMyExit As System.Windows.Forms.Label
    Friend WithEvents NoTabNewTextBox1 As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents btnDisplayDialog As System.Windows.Forms.Button
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents pnlPleaseWait As System.Windows.Forms.Panel
    Friend WithEvents lblPleaseWsit As System.Windows.Forms.Label
End Class
