<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class aSetUp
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(aSetUp))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.CompanyInfo = New System.Windows.Forms.TabPage()
        Me.MyNewTextBox1 = New MyCtrlLibrary.MyNewTextBox()
        Me.BankAccounts = New System.Windows.Forms.TabPage()
        Me.Computers = New System.Windows.Forms.TabPage()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Accounts = New System.Windows.Forms.TabPage()
        Me.MiscOptions = New System.Windows.Forms.TabPage()
        Me.SalesTax = New System.Windows.Forms.TabPage()
        Me.TermsList = New System.Windows.Forms.TabPage()
        Me.TabControl1.SuspendLayout()
        Me.CompanyInfo.SuspendLayout()
        Me.Computers.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.CompanyInfo)
        Me.TabControl1.Controls.Add(Me.Accounts)
        Me.TabControl1.Controls.Add(Me.BankAccounts)
        Me.TabControl1.Controls.Add(Me.Computers)
        Me.TabControl1.Controls.Add(Me.MiscOptions)
        Me.TabControl1.Controls.Add(Me.SalesTax)
        Me.TabControl1.Controls.Add(Me.TermsList)
        Me.TabControl1.Location = New System.Drawing.Point(26, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1246, 578)
        Me.TabControl1.TabIndex = 2
        '
        'CompanyInfo
        '
        Me.CompanyInfo.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.CompanyInfo.BackgroundImage = CType(resources.GetObject("CompanyInfo.BackgroundImage"), System.Drawing.Image)
        Me.CompanyInfo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CompanyInfo.Controls.Add(Me.MyNewTextBox1)
        Me.CompanyInfo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanyInfo.Location = New System.Drawing.Point(4, 22)
        Me.CompanyInfo.Name = "CompanyInfo"
        Me.CompanyInfo.Padding = New System.Windows.Forms.Padding(3)
        Me.CompanyInfo.Size = New System.Drawing.Size(1238, 552)
        Me.CompanyInfo.TabIndex = 0
        Me.CompanyInfo.Text = "COMPANY INFORMATION"
        Me.CompanyInfo.UseVisualStyleBackColor = True
        '
        'MyNewTextBox1
        '
        Me.MyNewTextBox1.Location = New System.Drawing.Point(163, 46)
        Me.MyNewTextBox1.Name = "MyNewTextBox1"
        Me.MyNewTextBox1.Size = New System.Drawing.Size(277, 21)
        Me.MyNewTextBox1.TabIndex = 0
        '
        'BankAccounts
        '
        Me.BankAccounts.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.BankAccounts.Location = New System.Drawing.Point(4, 22)
        Me.BankAccounts.Name = "BankAccounts"
        Me.BankAccounts.Padding = New System.Windows.Forms.Padding(3)
        Me.BankAccounts.Size = New System.Drawing.Size(1238, 552)
        Me.BankAccounts.TabIndex = 1
        Me.BankAccounts.Text = "BANK ACCOUNTS"
        Me.BankAccounts.UseVisualStyleBackColor = True
        '
        'Computers
        '
        Me.Computers.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Computers.Controls.Add(Me.Button1)
        Me.Computers.Controls.Add(Me.DataGridView1)
        Me.Computers.Location = New System.Drawing.Point(4, 22)
        Me.Computers.Name = "Computers"
        Me.Computers.Padding = New System.Windows.Forms.Padding(3)
        Me.Computers.Size = New System.Drawing.Size(1238, 552)
        Me.Computers.TabIndex = 2
        Me.Computers.Text = "COMPUTERS vs WINDOWS"
        Me.Computers.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(124, 167)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(163, 49)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Button1"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(470, 87)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(277, 279)
        Me.DataGridView1.TabIndex = 0
        '
        'Accounts
        '
        Me.Accounts.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.Accounts.Location = New System.Drawing.Point(4, 22)
        Me.Accounts.Name = "Accounts"
        Me.Accounts.Padding = New System.Windows.Forms.Padding(3)
        Me.Accounts.Size = New System.Drawing.Size(1238, 552)
        Me.Accounts.TabIndex = 3
        Me.Accounts.Text = "CHART of ACCOUNTS"
        Me.Accounts.UseVisualStyleBackColor = True
        '
        'MiscOptions
        '
        Me.MiscOptions.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.MiscOptions.Location = New System.Drawing.Point(4, 22)
        Me.MiscOptions.Name = "MiscOptions"
        Me.MiscOptions.Padding = New System.Windows.Forms.Padding(3)
        Me.MiscOptions.Size = New System.Drawing.Size(1238, 552)
        Me.MiscOptions.TabIndex = 4
        Me.MiscOptions.Text = "MISC OPTIONS"
        Me.MiscOptions.UseVisualStyleBackColor = True
        '
        'SalesTax
        '
        Me.SalesTax.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.SalesTax.Location = New System.Drawing.Point(4, 22)
        Me.SalesTax.Name = "SalesTax"
        Me.SalesTax.Size = New System.Drawing.Size(1238, 552)
        Me.SalesTax.TabIndex = 5
        Me.SalesTax.Text = "SALES TAX"
        Me.SalesTax.UseVisualStyleBackColor = True
        '
        'TermsList
        '
        Me.TermsList.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.TermsList.Location = New System.Drawing.Point(4, 22)
        Me.TermsList.Name = "TermsList"
        Me.TermsList.Size = New System.Drawing.Size(1238, 552)
        Me.TermsList.TabIndex = 6
        Me.TermsList.Text = "TERMS LIST"
        Me.TermsList.UseVisualStyleBackColor = True
        '
        'aSetUp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(1296, 622)
        Me.ControlBox = False
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "aSetUp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TabControl1.ResumeLayout(False)
        Me.CompanyInfo.ResumeLayout(False)
        Me.CompanyInfo.PerformLayout()
        Me.Computers.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents CompanyInfo As System.Windows.Forms.TabPage
    Friend WithEvents BankAccounts As System.Windows.Forms.TabPage
    Friend WithEvents Computers As System.Windows.Forms.TabPage
    Friend WithEvents Accounts As System.Windows.Forms.TabPage
    Friend WithEvents MiscOptions As System.Windows.Forms.TabPage
    Friend WithEvents MyNewTextBox1 As MyCtrlLibrary.MyNewTextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents SalesTax As System.Windows.Forms.TabPage
    Friend WithEvents TermsList As System.Windows.Forms.TabPage
End Class
