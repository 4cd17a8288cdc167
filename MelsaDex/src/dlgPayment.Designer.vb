<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class dlgPayment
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
        Me.txtPmtRef1 = New System.Windows.Forms.TextBox
        Me.txtPmtRef2 = New System.Windows.Forms.TextBox
        Me.txtPmtref3 = New System.Windows.Forms.TextBox
        Me.txtPmtAmt3 = New System.Windows.Forms.TextBox
        Me.txtPmtAmt2 = New System.Windows.Forms.TextBox
        Me.txtPmtAmt1 = New System.Windows.Forms.TextBox
        Me.cmbPmtMeth1 = New System.Windows.Forms.ComboBox
        Me.cmbPmtMeth2 = New System.Windows.Forms.ComboBox
        Me.cmbPmtMeth3 = New System.Windows.Forms.ComboBox
        Me.lblMyExit = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.PaymentBorder = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.SuspendLayout()
        '
        'txtPmtRef1
        '
        Me.txtPmtRef1.Location = New System.Drawing.Point(160, 34)
        Me.txtPmtRef1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtPmtRef1.Name = "txtPmtRef1"
        Me.txtPmtRef1.Size = New System.Drawing.Size(106, 21)
        Me.txtPmtRef1.TabIndex = 1
        '
        'txtPmtRef2
        '
        Me.txtPmtRef2.Location = New System.Drawing.Point(160, 64)
        Me.txtPmtRef2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtPmtRef2.Name = "txtPmtRef2"
        Me.txtPmtRef2.Size = New System.Drawing.Size(106, 21)
        Me.txtPmtRef2.TabIndex = 4
        '
        'txtPmtref3
        '
        Me.txtPmtref3.Location = New System.Drawing.Point(160, 94)
        Me.txtPmtref3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtPmtref3.Name = "txtPmtref3"
        Me.txtPmtref3.Size = New System.Drawing.Size(106, 21)
        Me.txtPmtref3.TabIndex = 7
        '
        'txtPmtAmt3
        '
        Me.txtPmtAmt3.Location = New System.Drawing.Point(298, 94)
        Me.txtPmtAmt3.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtPmtAmt3.Name = "txtPmtAmt3"
        Me.txtPmtAmt3.Size = New System.Drawing.Size(106, 21)
        Me.txtPmtAmt3.TabIndex = 8
        Me.txtPmtAmt3.Text = "0"
        Me.txtPmtAmt3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPmtAmt2
        '
        Me.txtPmtAmt2.Location = New System.Drawing.Point(298, 64)
        Me.txtPmtAmt2.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtPmtAmt2.Name = "txtPmtAmt2"
        Me.txtPmtAmt2.Size = New System.Drawing.Size(106, 21)
        Me.txtPmtAmt2.TabIndex = 5
        Me.txtPmtAmt2.Text = "0"
        Me.txtPmtAmt2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPmtAmt1
        '
        Me.txtPmtAmt1.Location = New System.Drawing.Point(298, 34)
        Me.txtPmtAmt1.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.txtPmtAmt1.Name = "txtPmtAmt1"
        Me.txtPmtAmt1.Size = New System.Drawing.Size(106, 21)
        Me.txtPmtAmt1.TabIndex = 2
        Me.txtPmtAmt1.Text = "0"
        Me.txtPmtAmt1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cmbPmtMeth1
        '
        Me.cmbPmtMeth1.FormattingEnabled = True
        Me.cmbPmtMeth1.Items.AddRange(New Object() {"CANCEL NOW", "CHECK", "CASH", "VISA", "MASTERCARD", "AMEX", "DISCOVER", "ATM", "EFT"})
        Me.cmbPmtMeth1.Location = New System.Drawing.Point(21, 34)
        Me.cmbPmtMeth1.Name = "cmbPmtMeth1"
        Me.cmbPmtMeth1.Size = New System.Drawing.Size(107, 23)
        Me.cmbPmtMeth1.TabIndex = 0
        '
        'cmbPmtMeth2
        '
        Me.cmbPmtMeth2.FormattingEnabled = True
        Me.cmbPmtMeth2.Items.AddRange(New Object() {"CANCEL NOW", "CHECK", "CASH", "VISA", "MASTERCARD", "AMEX", "DISCOVER", "ATM", "EFT"})
        Me.cmbPmtMeth2.Location = New System.Drawing.Point(21, 64)
        Me.cmbPmtMeth2.Name = "cmbPmtMeth2"
        Me.cmbPmtMeth2.Size = New System.Drawing.Size(107, 23)
        Me.cmbPmtMeth2.TabIndex = 3
        '
        'cmbPmtMeth3
        '
        Me.cmbPmtMeth3.FormattingEnabled = True
        Me.cmbPmtMeth3.Items.AddRange(New Object() {"CANCEL NOW", "CHECK", "CASH", "VISA", "MASTERCARD", "AMEX", "DISCOVER", "ATM", "EFT"})
        Me.cmbPmtMeth3.Location = New System.Drawing.Point(21, 94)
        Me.cmbPmtMeth3.Name = "cmbPmtMeth3"
        Me.cmbPmtMeth3.Size = New System.Drawing.Size(107, 23)
        Me.cmbPmtMeth3.TabIndex = 6
        '
        'lblMyExit
        '
        Me.lblMyExit.BackColor = System.Drawing.Color.Red
        Me.lblMyExit.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblMyExit.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMyExit.ForeColor = System.Drawing.Color.White
        Me.lblMyExit.Location = New System.Drawing.Point(401, 167)
        Me.lblMyExit.Name = "lblMyExit"
        Me.lblMyExit.Size = New System.Drawing.Size(22, 23)
        Me.lblMyExit.TabIndex = 34
        Me.lblMyExit.Text = "X"
        Me.lblMyExit.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(18, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 18)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "Method"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(157, 6)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(109, 18)
        Me.Label2.TabIndex = 36
        Me.Label2.Text = "Reference"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(295, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(109, 18)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "Amount"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(28, 140)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(375, 50)
        Me.Label4.TabIndex = 38
        Me.Label4.Text = "Normal payments will auto-post when they match the work order.  If this is a depos" & _
            "it on a COD sales order, then you must enter the method AND the amount of this de" & _
            "posit"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.PaymentBorder})
        Me.ShapeContainer1.Size = New System.Drawing.Size(435, 199)
        Me.ShapeContainer1.TabIndex = 39
        Me.ShapeContainer1.TabStop = False
        '
        'PaymentBorder
        '
        Me.PaymentBorder.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PaymentBorder.BorderWidth = 2
        Me.PaymentBorder.Location = New System.Drawing.Point(1, 3)
        Me.PaymentBorder.Name = "PaymentBorder"
        Me.PaymentBorder.Size = New System.Drawing.Size(433, 195)
        '
        'dlgPayment
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(435, 199)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblMyExit)
        Me.Controls.Add(Me.cmbPmtMeth3)
        Me.Controls.Add(Me.cmbPmtMeth2)
        Me.Controls.Add(Me.cmbPmtMeth1)
        Me.Controls.Add(Me.txtPmtAmt3)
        Me.Controls.Add(Me.txtPmtAmt2)
        Me.Controls.Add(Me.txtPmtAmt1)
        Me.Controls.Add(Me.txtPmtref3)
        Me.Controls.Add(Me.txtPmtRef2)
        Me.Controls.Add(Me.txtPmtRef1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Margin = New System.Windows.Forms.Padding(4, 3, 4, 3)
        Me.Name = "dlgPayment"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Payment Window"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtPmtRef1 As System.Windows.Forms.TextBox
    Friend WithEvents txtPmtRef2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPmtref3 As System.Windows.Forms.TextBox
    Friend WithEvents txtPmtAmt3 As System.Windows.Forms.TextBox
    Friend WithEvents txtPmtAmt2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPmtAmt1 As System.Windows.Forms.TextBox
    Friend WithEvents cmbPmtMeth1 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPmtMeth2 As System.Windows.Forms.ComboBox
    Friend WithEvents cmbPmtMeth3 As System.Windows.Forms.ComboBox
    Friend WithEvents lblMyExit As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents PaymentBorder As Microsoft.VisualBasic.PowerPacks.RectangleShape
End Class
