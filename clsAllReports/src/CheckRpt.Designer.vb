Partial Class CheckRpt
    Inherits Telerik.Reporting.Report
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents txtAmountString As Telerik.Reporting.TextBox
    Friend WithEvents txtVendName As Telerik.Reporting.TextBox
    Friend WithEvents txtVendAddress As Telerik.Reporting.TextBox
    Friend WithEvents txtVendCity As Telerik.Reporting.TextBox
    Friend WithEvents txtVendState As Telerik.Reporting.TextBox
    Friend WithEvents txtVendZip As Telerik.Reporting.TextBox
    Friend WithEvents txtCheckDate As Telerik.Reporting.TextBox
    Friend WithEvents txtAmount As Telerik.Reporting.TextBox
    Friend WithEvents SubReport1 As Telerik.Reporting.SubReport
    Friend WithEvents CheckStub1 As clsAllReports.CheckStub
    Friend WithEvents SubReport2 As Telerik.Reporting.SubReport
    Friend WithEvents CheckStub2 As clsAllReports.CheckStub
    Friend WithEvents Signiture As Telerik.Reporting.PictureBox
    Friend WithEvents TxtVendNameTwo As Telerik.Reporting.TextBox
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(CheckRpt))
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txtAmountString = New Telerik.Reporting.TextBox()
        Me.txtVendName = New Telerik.Reporting.TextBox()
        Me.txtVendAddress = New Telerik.Reporting.TextBox()
        Me.txtVendCity = New Telerik.Reporting.TextBox()
        Me.txtVendState = New Telerik.Reporting.TextBox()
        Me.txtVendZip = New Telerik.Reporting.TextBox()
        Me.txtCheckDate = New Telerik.Reporting.TextBox()
        Me.txtAmount = New Telerik.Reporting.TextBox()
        Me.Signiture = New Telerik.Reporting.PictureBox()
        Me.TxtVendNameTwo = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.SubReport1 = New Telerik.Reporting.SubReport()
        Me.CheckStub1 = New clsAllReports.CheckStub()
        Me.SubReport2 = New Telerik.Reporting.SubReport()
        Me.CheckStub2 = New clsAllReports.CheckStub()
        CType(Me.CheckStub1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckStub2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = New Telerik.Reporting.Drawing.Unit(3.4000003337860107, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtAmountString, Me.txtVendName, Me.txtVendAddress, Me.txtVendCity, Me.txtVendState, Me.txtVendZip, Me.txtCheckDate, Me.txtAmount, Me.Signiture, Me.TxtVendNameTwo})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.pageHeaderSection1.PrintOnLastPage = False
        '
        'txtAmountString
        '
        Me.txtAmountString.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.5, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(1.7000001668930054, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtAmountString.Name = "txtAmountString"
        Me.txtAmountString.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(6.400000095367432, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.19999997317790985, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtAmountString.Value = "txtAmountString"
        '
        'txtVendName
        '
        Me.txtVendName.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.8999999165534973, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(2.199920892715454, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtVendName.Name = "txtVendName"
        Me.txtVendName.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.1000001430511475, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.19999997317790985, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtVendName.Value = "txtVendName"
        '
        'txtVendAddress
        '
        Me.txtVendAddress.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.8999999165534973, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(2.3999998569488525, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtVendAddress.Name = "txtVendAddress"
        Me.txtVendAddress.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.1000001430511475, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.19999997317790985, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtVendAddress.Value = "txtVendAddress"
        '
        'txtVendCity
        '
        Me.txtVendCity.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.8999999165534973, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(2.600078582763672, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtVendCity.Name = "txtVendCity"
        Me.txtVendCity.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.7000001668930054, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.19999997317790985, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtVendCity.Value = "txtVendCity"
        '
        'txtVendState
        '
        Me.txtVendState.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.700000047683716, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(2.600078582763672, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtVendState.Name = "txtVendState"
        Me.txtVendState.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.40000009536743164, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.19999997317790985, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtVendState.Value = "txtVendState"
        '
        'txtVendZip
        '
        Me.txtVendZip.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(3.200000047683716, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(2.600078582763672, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtVendZip.Name = "txtVendZip"
        Me.txtVendZip.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.7999998927116394, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.19999997317790985, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtVendZip.Value = "txtVendZip"
        '
        'txtCheckDate
        '
        Me.txtCheckDate.Format = "{0:d}"
        Me.txtCheckDate.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(7.000000476837158, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.7999999523162842, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtCheckDate.Name = "txtCheckDate"
        Me.txtCheckDate.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.0, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.2000001221895218, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtCheckDate.Value = "txtCheckDate"
        '
        'txtAmount
        '
        Me.txtAmount.Format = "{0:C2}"
        Me.txtAmount.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(7.000000476837158, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(1.4000000953674316, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtAmount.Name = "txtAmount"
        Me.txtAmount.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.0, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.2000001221895218, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtAmount.Value = "txtAmount"
        '
        'Signiture
        '
        Me.Signiture.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.100000381469727, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(2.299999475479126, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.Signiture.MimeType = "image/jpeg"
        Me.Signiture.Name = "Signiture"
        Me.Signiture.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.700000047683716, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.5000791549682617, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.Signiture.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.ScaleProportional
        Me.Signiture.Value = resources.GetObject("Signiture.Value")
        '
        'TxtVendNameTwo
        '
        Me.TxtVendNameTwo.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.2000001668930054, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(1.3000000715255737, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TxtVendNameTwo.Name = "TxtVendNameTwo"
        Me.TxtVendNameTwo.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(4.299999713897705, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.19999997317790985, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TxtVendNameTwo.Value = "TxtVendnameTwo"
        '
        'detail
        '
        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(7.5, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.SubReport1, Me.SubReport2})
        Me.detail.Name = "detail"
        '
        'SubReport1
        '
        Me.SubReport1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(3.9378803194267675E-05, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.299999862909317, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.SubReport1.Name = "SubReport1"
        Me.SubReport1.Parameters.Add(New Telerik.Reporting.Parameter("VendName", Nothing))
        Me.SubReport1.Parameters.Add(New Telerik.Reporting.Parameter("Amount", Nothing))
        Me.SubReport1.Parameters.Add(New Telerik.Reporting.Parameter("TransDate", Nothing))
        Me.SubReport1.Parameters.Add(New Telerik.Reporting.Parameter("CheckNum", Nothing))
        Me.SubReport1.ReportSource = Me.CheckStub1
        Me.SubReport1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(7.699961185455322, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(3.3000004291534424, Telerik.Reporting.Drawing.UnitType.Inch))
        '
        'CheckStub1
        '
        Me.CheckStub1.Name = "CheckStub1"
        '
        'SubReport2
        '
        Me.SubReport2.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.0, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(3.9000003337860107, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.SubReport2.Name = "SubReport2"
        Me.SubReport2.Parameters.Add(New Telerik.Reporting.Parameter("VendName", Nothing))
        Me.SubReport2.Parameters.Add(New Telerik.Reporting.Parameter("Amount", Nothing))
        Me.SubReport2.Parameters.Add(New Telerik.Reporting.Parameter("TransDate", Nothing))
        Me.SubReport2.Parameters.Add(New Telerik.Reporting.Parameter("CheckNum", Nothing))
        Me.SubReport2.ReportSource = Me.CheckStub2
        Me.SubReport2.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(7.700000762939453, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(3.1000003814697266, Telerik.Reporting.Drawing.UnitType.Inch))
        '
        'CheckStub2
        '
        Me.CheckStub2.Name = "CheckStub2"
        '
        'CheckRpt
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail})
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins.Bottom = New Telerik.Reporting.Drawing.Unit(0.0, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.PageSettings.Margins.Left = New Telerik.Reporting.Drawing.Unit(0.0, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.PageSettings.Margins.Right = New Telerik.Reporting.Drawing.Unit(0.0, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.PageSettings.Margins.Top = New Telerik.Reporting.Drawing.Unit(0.0, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Letter
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Width = New Telerik.Reporting.Drawing.Unit(8.500039100646973, Telerik.Reporting.Drawing.UnitType.Inch)
        CType(Me.CheckStub1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckStub2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
End Class
