<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBindings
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
        Me.dg1 = New System.Windows.Forms.DataGridView
        Me.btnloadcust = New System.Windows.Forms.Button
        Me.txtCustIndx = New System.Windows.Forms.TextBox
        Me.dg1dwn = New System.Windows.Forms.Button
        Me.dg1up = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtDG1index = New System.Windows.Forms.TextBox
        Me.txtDG1setindex = New System.Windows.Forms.TextBox
        Me.btnSet1 = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.dg2 = New System.Windows.Forms.DataGridView
        Me.Label4 = New System.Windows.Forms.Label
        Me.btnloadvend = New System.Windows.Forms.Button
        Me.btnSet2 = New System.Windows.Forms.Button
        Me.dg2setindex = New System.Windows.Forms.TextBox
        Me.txtdg2index = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.dg2up = New System.Windows.Forms.Button
        Me.dg2dwn = New System.Windows.Forms.Button
        Me.txtVendindex = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.BindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtFirstName = New System.Windows.Forms.TextBox
        Me.txtcustnum = New System.Windows.Forms.TextBox
        Me.txtcustname = New System.Windows.Forms.TextBox
        Me.txtChangeName = New MyCtrlLibrary.MyNewTextBox
        CType(Me.dg1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dg2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'dg1
        '
        Me.dg1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dg1.Location = New System.Drawing.Point(99, 108)
        Me.dg1.Name = "dg1"
        Me.dg1.Size = New System.Drawing.Size(809, 248)
        Me.dg1.TabIndex = 0
        '
        'btnloadcust
        '
        Me.btnloadcust.Location = New System.Drawing.Point(52, 36)
        Me.btnloadcust.Name = "btnloadcust"
        Me.btnloadcust.Size = New System.Drawing.Size(143, 33)
        Me.btnloadcust.TabIndex = 1
        Me.btnloadcust.Text = "load cust"
        Me.btnloadcust.UseVisualStyleBackColor = True
        '
        'txtCustIndx
        '
        Me.txtCustIndx.Location = New System.Drawing.Point(234, 43)
        Me.txtCustIndx.Name = "txtCustIndx"
        Me.txtCustIndx.Size = New System.Drawing.Size(62, 20)
        Me.txtCustIndx.TabIndex = 2
        '
        'dg1dwn
        '
        Me.dg1dwn.Location = New System.Drawing.Point(562, 14)
        Me.dg1dwn.Name = "dg1dwn"
        Me.dg1dwn.Size = New System.Drawing.Size(48, 38)
        Me.dg1dwn.TabIndex = 4
        Me.dg1dwn.Text = "DWN"
        Me.dg1dwn.UseVisualStyleBackColor = True
        '
        'dg1up
        '
        Me.dg1up.Location = New System.Drawing.Point(657, 10)
        Me.dg1up.Name = "dg1up"
        Me.dg1up.Size = New System.Drawing.Size(45, 40)
        Me.dg1up.TabIndex = 5
        Me.dg1up.Text = "UP"
        Me.dg1up.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(231, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(49, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Ds Index"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(338, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 13)
        Me.Label2.TabIndex = 7
        Me.Label2.Text = "DG Index"
        '
        'txtDG1index
        '
        Me.txtDG1index.Location = New System.Drawing.Point(336, 44)
        Me.txtDG1index.Name = "txtDG1index"
        Me.txtDG1index.Size = New System.Drawing.Size(53, 20)
        Me.txtDG1index.TabIndex = 8
        '
        'txtDG1setindex
        '
        Me.txtDG1setindex.Location = New System.Drawing.Point(443, 24)
        Me.txtDG1setindex.Name = "txtDG1setindex"
        Me.txtDG1setindex.Size = New System.Drawing.Size(50, 20)
        Me.txtDG1setindex.TabIndex = 9
        '
        'btnSet1
        '
        Me.btnSet1.Location = New System.Drawing.Point(429, 36)
        Me.btnSet1.Name = "btnSet1"
        Me.btnSet1.Size = New System.Drawing.Size(80, 36)
        Me.btnSet1.TabIndex = 10
        Me.btnSet1.Text = "SET POSITION"
        Me.btnSet1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(17, 207)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "dg1 - custmast"
        '
        'dg2
        '
        Me.dg2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dg2.Location = New System.Drawing.Point(99, 470)
        Me.dg2.Name = "dg2"
        Me.dg2.Size = New System.Drawing.Size(794, 214)
        Me.dg2.TabIndex = 12
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 572)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 13)
        Me.Label4.TabIndex = 13
        Me.Label4.Text = "dg1 - vendmast"
        '
        'btnloadvend
        '
        Me.btnloadvend.Location = New System.Drawing.Point(44, 394)
        Me.btnloadvend.Name = "btnloadvend"
        Me.btnloadvend.Size = New System.Drawing.Size(162, 33)
        Me.btnloadvend.TabIndex = 14
        Me.btnloadvend.Text = "load vend"
        Me.btnloadvend.UseVisualStyleBackColor = True
        '
        'btnSet2
        '
        Me.btnSet2.Location = New System.Drawing.Point(429, 416)
        Me.btnSet2.Name = "btnSet2"
        Me.btnSet2.Size = New System.Drawing.Size(80, 36)
        Me.btnSet2.TabIndex = 22
        Me.btnSet2.Text = "SET POSITION"
        Me.btnSet2.UseVisualStyleBackColor = True
        '
        'dg2setindex
        '
        Me.dg2setindex.Location = New System.Drawing.Point(443, 388)
        Me.dg2setindex.Name = "dg2setindex"
        Me.dg2setindex.Size = New System.Drawing.Size(50, 20)
        Me.dg2setindex.TabIndex = 21
        '
        'txtdg2index
        '
        Me.txtdg2index.Location = New System.Drawing.Point(336, 408)
        Me.txtdg2index.Name = "txtdg2index"
        Me.txtdg2index.Size = New System.Drawing.Size(53, 20)
        Me.txtdg2index.TabIndex = 20
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(338, 382)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 13)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "DG Index"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(231, 382)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 13)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "Ds Index"
        '
        'dg2up
        '
        Me.dg2up.Location = New System.Drawing.Point(683, 404)
        Me.dg2up.Name = "dg2up"
        Me.dg2up.Size = New System.Drawing.Size(45, 40)
        Me.dg2up.TabIndex = 17
        Me.dg2up.Text = "UP"
        Me.dg2up.UseVisualStyleBackColor = True
        '
        'dg2dwn
        '
        Me.dg2dwn.Location = New System.Drawing.Point(616, 406)
        Me.dg2dwn.Name = "dg2dwn"
        Me.dg2dwn.Size = New System.Drawing.Size(48, 38)
        Me.dg2dwn.TabIndex = 16
        Me.dg2dwn.Text = "DWN"
        Me.dg2dwn.UseVisualStyleBackColor = True
        '
        'txtVendindex
        '
        Me.txtVendindex.Location = New System.Drawing.Point(234, 407)
        Me.txtVendindex.Name = "txtVendindex"
        Me.txtVendindex.Size = New System.Drawing.Size(62, 20)
        Me.txtVendindex.TabIndex = 15
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(753, 24)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(77, 13)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "this is BillName"
        '
        'BindingSource1
        '
        Me.BindingSource1.DataMember = "cbCust"
        '
        'txtFirstName
        '
        Me.txtFirstName.Location = New System.Drawing.Point(416, -2)
        Me.txtFirstName.Name = "txtFirstName"
        Me.txtFirstName.Size = New System.Drawing.Size(93, 20)
        Me.txtFirstName.TabIndex = 25
        '
        'txtcustnum
        '
        Me.txtcustnum.Location = New System.Drawing.Point(115, 82)
        Me.txtcustnum.Name = "txtcustnum"
        Me.txtcustnum.Size = New System.Drawing.Size(151, 20)
        Me.txtcustnum.TabIndex = 26
        '
        'txtcustname
        '
        Me.txtcustname.Location = New System.Drawing.Point(286, 80)
        Me.txtcustname.Name = "txtcustname"
        Me.txtcustname.Size = New System.Drawing.Size(157, 20)
        Me.txtcustname.TabIndex = 27
        '
        'txtChangeName
        '
        Me.txtChangeName.Location = New System.Drawing.Point(532, 81)
        Me.txtChangeName.Name = "txtChangeName"
        Me.txtChangeName.Size = New System.Drawing.Size(169, 20)
        Me.txtChangeName.TabIndex = 28
        '
        'frmBindings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(946, 692)
        Me.Controls.Add(Me.txtChangeName)
        Me.Controls.Add(Me.txtcustname)
        Me.Controls.Add(Me.txtcustnum)
        Me.Controls.Add(Me.txtFirstName)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.btnSet2)
        Me.Controls.Add(Me.dg2setindex)
        Me.Controls.Add(Me.txtdg2index)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.dg2up)
        Me.Controls.Add(Me.dg2dwn)
        Me.Controls.Add(Me.txtVendindex)
        Me.Controls.Add(Me.btnloadvend)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.dg2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.btnSet1)
        Me.Controls.Add(Me.txtDG1setindex)
        Me.Controls.Add(Me.txtDG1index)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.dg1up)
        Me.Controls.Add(Me.dg1dwn)
        Me.Controls.Add(Me.txtCustIndx)
        Me.Controls.Add(Me.btnloadcust)
        Me.Controls.Add(Me.dg1)
        Me.Name = "frmBindings"
        Me.Text = "frmBindings"
        CType(Me.dg1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dg2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents dg1 As System.Windows.Forms.DataGridView
    Friend WithEvents btnloadcust As System.Windows.Forms.Button
    Friend WithEvents txtCustIndx As System.Windows.Forms.TextBox
    Friend WithEvents dg1dwn As System.Windows.Forms.Button
    Friend WithEvents dg1up As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtDG1index As System.Windows.Forms.TextBox
    Friend WithEvents txtDG1setindex As System.Windows.Forms.TextBox
    Friend WithEvents btnSet1 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents dg2 As System.Windows.Forms.DataGridView
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnloadvend As System.Windows.Forms.Button
    Friend WithEvents btnSet2 As System.Windows.Forms.Button
    Friend WithEvents dg2setindex As System.Windows.Forms.TextBox
    Friend WithEvents txtdg2index As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents dg2up As System.Windows.Forms.Button
    Friend WithEvents dg2dwn As System.Windows.Forms.Button
    Friend WithEvents txtVendindex As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents BindingSource1 As System.Windows.Forms.BindingSource
    Friend WithEvents txtFirstName As System.Windows.Forms.TextBox
    Friend WithEvents txtcustnum As System.Windows.Forms.TextBox
    Friend WithEvents txtcustname As System.Windows.Forms.TextBox
    Friend WithEvents txtChangeName As MyCtrlLibrary.MyNewTextBox
End Class
