<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAccountingMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAccountingMain))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SETUPToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewCheckBookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ReconcileCheckBookToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MakeBankDepositsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ACTSPAYABLEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PostOnAccountPaymentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintStatementsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintAgingReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IssueRefundToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NOTESPAYABLEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PostVendorInvoicesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SchedulePayablesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PayablesAgainReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FindAnInvoiceByNumToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NOTESPAYABLEToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PostInterestMakePaymentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintListOfNotesPayableToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DISBURSMENTSToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EMPLsPAYROLLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EmployeeInfoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TimeClockReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PostCompletedPayrollToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowPrintListToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddNewAccountToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RenumberToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UTILITIESToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TESTMODEToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SALESToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.buttonholder = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.shapeMain = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.btnBalCheck = New System.Windows.Forms.Button
        Me.btnVendors = New System.Windows.Forms.Button
        Me.btnCustInfo = New System.Windows.Forms.Button
        Me.btnRESERVED2 = New System.Windows.Forms.Button
        Me.btnReports = New System.Windows.Forms.Button
        Me.btnReminders = New System.Windows.Forms.Button
        Me.btnSales = New System.Windows.Forms.Button
        Me.btnCalandar = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.txtTryDate = New MyCtrlLibrary.NoTabNewTextBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.MenuStrip1.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.SETUPToolStripMenuItem, Me.ToolStripMenuItem4, Me.ToolStripMenuItem6, Me.ACTSPAYABLEToolStripMenuItem, Me.NOTESPAYABLEToolStripMenuItem, Me.NOTESPAYABLEToolStripMenuItem1, Me.DISBURSMENTSToolStripMenuItem, Me.EMPLsPAYROLLToolStripMenuItem, Me.ToolStripMenuItem2, Me.UTILITIESToolStripMenuItem, Me.TESTMODEToolStripMenuItem, Me.SALESToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1334, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.FileToolStripMenuItem.Text = "FILE"
        '
        'SETUPToolStripMenuItem
        '
        Me.SETUPToolStripMenuItem.Name = "SETUPToolStripMenuItem"
        Me.SETUPToolStripMenuItem.Size = New System.Drawing.Size(56, 20)
        Me.SETUPToolStripMenuItem.Text = "SET UP"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(64, 20)
        Me.ToolStripMenuItem4.Text = "BACKUP"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ViewCheckBookToolStripMenuItem, Me.ReconcileCheckBookToolStripMenuItem, Me.MakeBankDepositsToolStripMenuItem})
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(70, 20)
        Me.ToolStripMenuItem6.Text = "BANKING"
        '
        'ViewCheckBookToolStripMenuItem
        '
        Me.ViewCheckBookToolStripMenuItem.Name = "ViewCheckBookToolStripMenuItem"
        Me.ViewCheckBookToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.ViewCheckBookToolStripMenuItem.Text = "View Check Book"
        '
        'ReconcileCheckBookToolStripMenuItem
        '
        Me.ReconcileCheckBookToolStripMenuItem.Name = "ReconcileCheckBookToolStripMenuItem"
        Me.ReconcileCheckBookToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.ReconcileCheckBookToolStripMenuItem.Text = "Reconcile Check Book"
        '
        'MakeBankDepositsToolStripMenuItem
        '
        Me.MakeBankDepositsToolStripMenuItem.Name = "MakeBankDepositsToolStripMenuItem"
        Me.MakeBankDepositsToolStripMenuItem.Size = New System.Drawing.Size(191, 22)
        Me.MakeBankDepositsToolStripMenuItem.Text = "Make Bank Deposits"
        '
        'ACTSPAYABLEToolStripMenuItem
        '
        Me.ACTSPAYABLEToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PostOnAccountPaymentsToolStripMenuItem, Me.PrintStatementsToolStripMenuItem, Me.PrintAgingReportToolStripMenuItem, Me.IssueRefundToolStripMenuItem})
        Me.ACTSPAYABLEToolStripMenuItem.Name = "ACTSPAYABLEToolStripMenuItem"
        Me.ACTSPAYABLEToolStripMenuItem.Size = New System.Drawing.Size(89, 20)
        Me.ACTSPAYABLEToolStripMenuItem.Text = "RECEIVABLES"
        '
        'PostOnAccountPaymentsToolStripMenuItem
        '
        Me.PostOnAccountPaymentsToolStripMenuItem.Name = "PostOnAccountPaymentsToolStripMenuItem"
        Me.PostOnAccountPaymentsToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.PostOnAccountPaymentsToolStripMenuItem.Text = "Post On Account Payments"
        '
        'PrintStatementsToolStripMenuItem
        '
        Me.PrintStatementsToolStripMenuItem.Name = "PrintStatementsToolStripMenuItem"
        Me.PrintStatementsToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.PrintStatementsToolStripMenuItem.Text = "Print Statements"
        '
        'PrintAgingReportToolStripMenuItem
        '
        Me.PrintAgingReportToolStripMenuItem.Name = "PrintAgingReportToolStripMenuItem"
        Me.PrintAgingReportToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.PrintAgingReportToolStripMenuItem.Text = "Print Aging Report"
        '
        'IssueRefundToolStripMenuItem
        '
        Me.IssueRefundToolStripMenuItem.Name = "IssueRefundToolStripMenuItem"
        Me.IssueRefundToolStripMenuItem.Size = New System.Drawing.Size(219, 22)
        Me.IssueRefundToolStripMenuItem.Text = "Issue Refund"
        '
        'NOTESPAYABLEToolStripMenuItem
        '
        Me.NOTESPAYABLEToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PostVendorInvoicesToolStripMenuItem, Me.SchedulePayablesToolStripMenuItem, Me.PayablesAgainReportToolStripMenuItem, Me.FindAnInvoiceByNumToolStripMenuItem})
        Me.NOTESPAYABLEToolStripMenuItem.Name = "NOTESPAYABLEToolStripMenuItem"
        Me.NOTESPAYABLEToolStripMenuItem.Size = New System.Drawing.Size(100, 20)
        Me.NOTESPAYABLEToolStripMenuItem.Text = "ACTS PAYABLE"
        '
        'PostVendorInvoicesToolStripMenuItem
        '
        Me.PostVendorInvoicesToolStripMenuItem.Name = "PostVendorInvoicesToolStripMenuItem"
        Me.PostVendorInvoicesToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.PostVendorInvoicesToolStripMenuItem.Text = "Post Vendor Invoices"
        '
        'SchedulePayablesToolStripMenuItem
        '
        Me.SchedulePayablesToolStripMenuItem.Name = "SchedulePayablesToolStripMenuItem"
        Me.SchedulePayablesToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.SchedulePayablesToolStripMenuItem.Text = "Schedule Payables"
        '
        'PayablesAgainReportToolStripMenuItem
        '
        Me.PayablesAgainReportToolStripMenuItem.Name = "PayablesAgainReportToolStripMenuItem"
        Me.PayablesAgainReportToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.PayablesAgainReportToolStripMenuItem.Text = "Payables Again Report"
        '
        'FindAnInvoiceByNumToolStripMenuItem
        '
        Me.FindAnInvoiceByNumToolStripMenuItem.Name = "FindAnInvoiceByNumToolStripMenuItem"
        Me.FindAnInvoiceByNumToolStripMenuItem.Size = New System.Drawing.Size(202, 22)
        Me.FindAnInvoiceByNumToolStripMenuItem.Text = "Find An Invoice By Num"
        '
        'NOTESPAYABLEToolStripMenuItem1
        '
        Me.NOTESPAYABLEToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PostInterestMakePaymentToolStripMenuItem, Me.PrintListOfNotesPayableToolStripMenuItem})
        Me.NOTESPAYABLEToolStripMenuItem1.Name = "NOTESPAYABLEToolStripMenuItem1"
        Me.NOTESPAYABLEToolStripMenuItem1.Size = New System.Drawing.Size(174, 20)
        Me.NOTESPAYABLEToolStripMenuItem1.Text = "NOTES PBL && CREDIT CARDS"
        '
        'PostInterestMakePaymentToolStripMenuItem
        '
        Me.PostInterestMakePaymentToolStripMenuItem.Name = "PostInterestMakePaymentToolStripMenuItem"
        Me.PostInterestMakePaymentToolStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.PostInterestMakePaymentToolStripMenuItem.Text = "Post Interest, Make Payment"
        '
        'PrintListOfNotesPayableToolStripMenuItem
        '
        Me.PrintListOfNotesPayableToolStripMenuItem.Name = "PrintListOfNotesPayableToolStripMenuItem"
        Me.PrintListOfNotesPayableToolStripMenuItem.Size = New System.Drawing.Size(224, 22)
        Me.PrintListOfNotesPayableToolStripMenuItem.Text = "Print List Of Notes Payable"
        '
        'DISBURSMENTSToolStripMenuItem
        '
        Me.DISBURSMENTSToolStripMenuItem.Name = "DISBURSMENTSToolStripMenuItem"
        Me.DISBURSMENTSToolStripMenuItem.Size = New System.Drawing.Size(109, 20)
        Me.DISBURSMENTSToolStripMenuItem.Text = "DISBURSEMENTS"
        '
        'EMPLsPAYROLLToolStripMenuItem
        '
        Me.EMPLsPAYROLLToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EmployeeInfoToolStripMenuItem, Me.TimeClockReportToolStripMenuItem, Me.PostCompletedPayrollToolStripMenuItem})
        Me.EMPLsPAYROLLToolStripMenuItem.Name = "EMPLsPAYROLLToolStripMenuItem"
        Me.EMPLsPAYROLLToolStripMenuItem.Size = New System.Drawing.Size(109, 20)
        Me.EMPLsPAYROLLToolStripMenuItem.Text = "EMPLs/PAYROLL"
        '
        'EmployeeInfoToolStripMenuItem
        '
        Me.EmployeeInfoToolStripMenuItem.Name = "EmployeeInfoToolStripMenuItem"
        Me.EmployeeInfoToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.EmployeeInfoToolStripMenuItem.Text = "Employee Info"
        '
        'TimeClockReportToolStripMenuItem
        '
        Me.TimeClockReportToolStripMenuItem.Name = "TimeClockReportToolStripMenuItem"
        Me.TimeClockReportToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.TimeClockReportToolStripMenuItem.Text = "Time Clock Report"
        '
        'PostCompletedPayrollToolStripMenuItem
        '
        Me.PostCompletedPayrollToolStripMenuItem.Name = "PostCompletedPayrollToolStripMenuItem"
        Me.PostCompletedPayrollToolStripMenuItem.Size = New System.Drawing.Size(198, 22)
        Me.PostCompletedPayrollToolStripMenuItem.Text = "Post Completed Payroll"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowPrintListToolStripMenuItem, Me.AddNewAccountToolStripMenuItem, Me.RenumberToolStripMenuItem})
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(142, 20)
        Me.ToolStripMenuItem2.Text = "CHART OF ACCOUNTS"
        '
        'ShowPrintListToolStripMenuItem
        '
        Me.ShowPrintListToolStripMenuItem.Name = "ShowPrintListToolStripMenuItem"
        Me.ShowPrintListToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.ShowPrintListToolStripMenuItem.Text = "Show/Print List"
        '
        'AddNewAccountToolStripMenuItem
        '
        Me.AddNewAccountToolStripMenuItem.Name = "AddNewAccountToolStripMenuItem"
        Me.AddNewAccountToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.AddNewAccountToolStripMenuItem.Text = "Add New Account"
        '
        'RenumberToolStripMenuItem
        '
        Me.RenumberToolStripMenuItem.Name = "RenumberToolStripMenuItem"
        Me.RenumberToolStripMenuItem.Size = New System.Drawing.Size(171, 22)
        Me.RenumberToolStripMenuItem.Text = "Renumber"
        '
        'UTILITIESToolStripMenuItem
        '
        Me.UTILITIESToolStripMenuItem.Name = "UTILITIESToolStripMenuItem"
        Me.UTILITIESToolStripMenuItem.Size = New System.Drawing.Size(68, 20)
        Me.UTILITIESToolStripMenuItem.Text = "UTILITIES"
        '
        'TESTMODEToolStripMenuItem
        '
        Me.TESTMODEToolStripMenuItem.Name = "TESTMODEToolStripMenuItem"
        Me.TESTMODEToolStripMenuItem.Size = New System.Drawing.Size(79, 20)
        Me.TESTMODEToolStripMenuItem.Text = "TESTMODE"
        '
        'SALESToolStripMenuItem
        '
        Me.SALESToolStripMenuItem.Name = "SALESToolStripMenuItem"
        Me.SALESToolStripMenuItem.Size = New System.Drawing.Size(51, 20)
        Me.SALESToolStripMenuItem.Text = "SALES"
        '
        'buttonholder
        '
        Me.buttonholder.BackColor = System.Drawing.SystemColors.GradientActiveCaption
        Me.buttonholder.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.buttonholder.BorderColor = System.Drawing.SystemColors.HotTrack
        Me.buttonholder.BorderWidth = 3
        Me.buttonholder.CornerRadius = 10
        Me.buttonholder.FillColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.buttonholder.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.buttonholder.Location = New System.Drawing.Point(629, 26)
        Me.buttonholder.Name = "buttonholder"
        Me.buttonholder.Size = New System.Drawing.Size(689, 102)
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.shapeMain, Me.buttonholder})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1334, 762)
        Me.ShapeContainer1.TabIndex = 1
        Me.ShapeContainer1.TabStop = False
        '
        'shapeMain
        '
        Me.shapeMain.BackColor = System.Drawing.Color.LightCyan
        Me.shapeMain.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.shapeMain.BackStyle = Microsoft.VisualBasic.PowerPacks.BackStyle.Opaque
        Me.shapeMain.BorderColor = System.Drawing.SystemColors.HotTrack
        Me.shapeMain.BorderWidth = 3
        Me.shapeMain.FillColor = System.Drawing.Color.White
        Me.shapeMain.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Transparent
        Me.shapeMain.Location = New System.Drawing.Point(18, 104)
        Me.shapeMain.Name = "shapeMain"
        Me.shapeMain.Size = New System.Drawing.Size(1300, 650)
        '
        'btnBalCheck
        '
        Me.btnBalCheck.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnBalCheck.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnBalCheck.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnBalCheck.Location = New System.Drawing.Point(673, 29)
        Me.btnBalCheck.Name = "btnBalCheck"
        Me.btnBalCheck.Size = New System.Drawing.Size(153, 38)
        Me.btnBalCheck.TabIndex = 24
        Me.btnBalCheck.Text = "Balance Check"
        Me.btnBalCheck.UseVisualStyleBackColor = False
        '
        'btnVendors
        '
        Me.btnVendors.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnVendors.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnVendors.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnVendors.Location = New System.Drawing.Point(673, 64)
        Me.btnVendors.Name = "btnVendors"
        Me.btnVendors.Size = New System.Drawing.Size(153, 38)
        Me.btnVendors.TabIndex = 23
        Me.btnVendors.Text = "View/Edit Vendor Information"
        Me.btnVendors.UseVisualStyleBackColor = False
        '
        'btnCustInfo
        '
        Me.btnCustInfo.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnCustInfo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCustInfo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCustInfo.Location = New System.Drawing.Point(826, 63)
        Me.btnCustInfo.Name = "btnCustInfo"
        Me.btnCustInfo.Size = New System.Drawing.Size(153, 38)
        Me.btnCustInfo.TabIndex = 25
        Me.btnCustInfo.Text = "View/Edit Customer Information"
        Me.btnCustInfo.UseVisualStyleBackColor = False
        '
        'btnRESERVED2
        '
        Me.btnRESERVED2.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnRESERVED2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnRESERVED2.FlatAppearance.BorderSize = 3
        Me.btnRESERVED2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.btnRESERVED2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnRESERVED2.Location = New System.Drawing.Point(826, 29)
        Me.btnRESERVED2.Name = "btnRESERVED2"
        Me.btnRESERVED2.Size = New System.Drawing.Size(153, 38)
        Me.btnRESERVED2.TabIndex = 22
        Me.btnRESERVED2.Text = "RESERVED"
        Me.btnRESERVED2.UseVisualStyleBackColor = False
        '
        'btnReports
        '
        Me.btnReports.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnReports.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnReports.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReports.Location = New System.Drawing.Point(979, 63)
        Me.btnReports.Name = "btnReports"
        Me.btnReports.Size = New System.Drawing.Size(153, 38)
        Me.btnReports.TabIndex = 21
        Me.btnReports.Text = "REPORTS"
        Me.btnReports.UseVisualStyleBackColor = False
        '
        'btnReminders
        '
        Me.btnReminders.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnReminders.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnReminders.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnReminders.Location = New System.Drawing.Point(979, 29)
        Me.btnReminders.Name = "btnReminders"
        Me.btnReminders.Size = New System.Drawing.Size(153, 38)
        Me.btnReminders.TabIndex = 20
        Me.btnReminders.Text = "Reminders"
        Me.btnReminders.UseVisualStyleBackColor = False
        '
        'btnSales
        '
        Me.btnSales.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnSales.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnSales.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSales.Location = New System.Drawing.Point(1132, 63)
        Me.btnSales.Name = "btnSales"
        Me.btnSales.Size = New System.Drawing.Size(153, 38)
        Me.btnSales.TabIndex = 19
        Me.btnSales.Text = "End Of Period"
        Me.btnSales.UseVisualStyleBackColor = False
        '
        'btnCalandar
        '
        Me.btnCalandar.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.btnCalandar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnCalandar.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnCalandar.Location = New System.Drawing.Point(1132, 29)
        Me.btnCalandar.Name = "btnCalandar"
        Me.btnCalandar.Size = New System.Drawing.Size(153, 38)
        Me.btnCalandar.TabIndex = 18
        Me.btnCalandar.Text = "Calandar"
        Me.btnCalandar.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.Label2.Location = New System.Drawing.Point(287, 85)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(147, 16)
        Me.Label2.TabIndex = 27
        Me.Label2.Text = "Accounting Program"
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(12, 20)
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(32, 19)
        '
        'ToolStripMenuItem8
        '
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        Me.ToolStripMenuItem8.Size = New System.Drawing.Size(32, 19)
        '
        'txtTryDate
        '
        Me.txtTryDate.Location = New System.Drawing.Point(39, 39)
        Me.txtTryDate.Name = "txtTryDate"
        Me.txtTryDate.Size = New System.Drawing.Size(107, 20)
        Me.txtTryDate.TabIndex = 29
        Me.txtTryDate.Text = "01/02/2021"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(167, 29)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(396, 56)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 37
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.Window
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(435, 319)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(553, 273)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 36
        Me.PictureBox1.TabStop = False
        '
        'frmAccountingMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        Me.ClientSize = New System.Drawing.Size(1334, 762)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.txtTryDate)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.btnBalCheck)
        Me.Controls.Add(Me.btnVendors)
        Me.Controls.Add(Me.btnCustInfo)
        Me.Controls.Add(Me.btnRESERVED2)
        Me.Controls.Add(Me.btnReports)
        Me.Controls.Add(Me.btnReminders)
        Me.Controls.Add(Me.btnSales)
        Me.Controls.Add(Me.btnCalandar)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmAccountingMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Accounting Main Menu"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents buttonholder As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents btnBalCheck As System.Windows.Forms.Button
    Friend WithEvents btnVendors As System.Windows.Forms.Button
    Friend WithEvents btnCustInfo As System.Windows.Forms.Button
    Friend WithEvents btnRESERVED2 As System.Windows.Forms.Button
    Friend WithEvents btnReports As System.Windows.Forms.Button
    Friend WithEvents btnReminders As System.Windows.Forms.Button
    Friend WithEvents btnSales As System.Windows.Forms.Button
    Friend WithEvents btnCalandar As System.Windows.Forms.Button
    Friend WithEvents shapeMain As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents SETUPToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ACTSPAYABLEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NOTESPAYABLEToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DISBURSMENTSToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EMPLsPAYROLLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UTILITIESToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TESTMODEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PostOnAccountPaymentsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintStatementsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintAgingReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IssueRefundToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtTryDate As MyCtrlLibrary.NoTabNewTextBox
    Friend WithEvents PostInterestMakePaymentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PrintListOfNotesPayableToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViewCheckBookToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReconcileCheckBookToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MakeBankDepositsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EmployeeInfoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TimeClockReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PostCompletedPayrollToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ShowPrintListToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AddNewAccountToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RenumberToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NOTESPAYABLEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PostVendorInvoicesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SchedulePayablesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PayablesAgainReportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FindAnInvoiceByNumToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents SALESToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
