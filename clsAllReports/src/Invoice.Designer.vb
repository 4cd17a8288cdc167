Partial Class Invoice
    Inherits Telerik.Reporting.Report

    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Invoice))
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.Panel3 = New Telerik.Reporting.Panel()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TextBox54 = New Telerik.Reporting.TextBox()
        Me.TextBox55 = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.ReportHeaderSection1 = New Telerik.Reporting.ReportHeaderSection()
        Me.txtCompanyAddress = New Telerik.Reporting.TextBox()
        Me.txtCompanyCity = New Telerik.Reporting.TextBox()
        Me.txtCompanyPhone = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.txtTransType = New Telerik.Reporting.TextBox()
        Me.txtTransnum = New Telerik.Reporting.TextBox()
        Me.txtTheDate = New Telerik.Reporting.TextBox()
        Me.Panel1 = New Telerik.Reporting.Panel()
        Me.TextBox40 = New Telerik.Reporting.TextBox()
        Me.txtPoNo = New Telerik.Reporting.TextBox()
        Me.Panel2 = New Telerik.Reporting.Panel()
        Me.txtCustNum = New Telerik.Reporting.TextBox()
        Me.txtBillName = New Telerik.Reporting.TextBox()
        Me.txtBillAddress = New Telerik.Reporting.TextBox()
        Me.txtBillCity = New Telerik.Reporting.TextBox()
        Me.txtBillState = New Telerik.Reporting.TextBox()
        Me.txtBillZip = New Telerik.Reporting.TextBox()
        Me.TextBox33 = New Telerik.Reporting.TextBox()
        Me.Panel5 = New Telerik.Reporting.Panel()
        Me.TextBox44 = New Telerik.Reporting.TextBox()
        Me.TextBox45 = New Telerik.Reporting.TextBox()
        Me.TextBox46 = New Telerik.Reporting.TextBox()
        Me.TextBox47 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.Logo = New Telerik.Reporting.PictureBox()
        Me.Panel4 = New Telerik.Reporting.Panel()
        Me.txtShipAddress = New Telerik.Reporting.TextBox()
        Me.txtShipCity = New Telerik.Reporting.TextBox()
        Me.txtShipState = New Telerik.Reporting.TextBox()
        Me.txtShipZip = New Telerik.Reporting.TextBox()
        Me.TextBox34 = New Telerik.Reporting.TextBox()
        Me.txtShipName = New Telerik.Reporting.TextBox()
        Me.txtCompanyName = New Telerik.Reporting.TextBox()
        Me.TextBox23 = New Telerik.Reporting.TextBox()
        Me.TextBox24 = New Telerik.Reporting.TextBox()
        Me.txtCompanyEmail = New Telerik.Reporting.TextBox()
        Me.txtCompanyState = New Telerik.Reporting.TextBox()
        Me.txtCompanyZip = New Telerik.Reporting.TextBox()
        Me.ReportFooterSection1 = New Telerik.Reporting.ReportFooterSection()
        Me.txtBalDue = New Telerik.Reporting.TextBox()
        Me.TxtDeposit = New Telerik.Reporting.TextBox()
        Me.txtTotal = New Telerik.Reporting.TextBox()
        Me.txtSalesTax = New Telerik.Reporting.TextBox()
        Me.txtFreight = New Telerik.Reporting.TextBox()
        Me.txtDiscount = New Telerik.Reporting.TextBox()
        Me.txtLabor = New Telerik.Reporting.TextBox()
        Me.txtParts = New Telerik.Reporting.TextBox()
        Me.TextBox25 = New Telerik.Reporting.TextBox()
        Me.TextBox26 = New Telerik.Reporting.TextBox()
        Me.TextBox27 = New Telerik.Reporting.TextBox()
        Me.TextBox28 = New Telerik.Reporting.TextBox()
        Me.TextBox29 = New Telerik.Reporting.TextBox()
        Me.txtDiscountWord = New Telerik.Reporting.TextBox()
        Me.TextBox31 = New Telerik.Reporting.TextBox()
        Me.TextBox32 = New Telerik.Reporting.TextBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Panel3})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        Me.pageHeaderSection1.PrintOnFirstPage = False
        '
        'Panel3
        '
        Me.Panel3.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18})
        Me.Panel3.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.09375R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.0520833320915699R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(7.3999218940734863R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.40011820197105408R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.Panel3.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel3.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        '
        'TextBox13
        '
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(4.5999999046325684R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.19996039569377899R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox13.Name = "TextBox44"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.59999990463256836R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000012218952179R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox13.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox13.Style.Font.Bold = True
        Me.TextBox13.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox13.Value = "Quan"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.099960409104824066R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20011806488037109R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox14.Name = "TextBox45"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.2000397443771362R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000012218952179R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox14.Style.Font.Bold = True
        Me.TextBox14.Value = "Part No."
        '
        'TextBox15
        '
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.3999999761581421R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20011806488037109R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox15.Name = "TextBox46"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.1000001430511475R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000012218952179R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox15.Style.Font.Bold = True
        Me.TextBox15.Value = "Description"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.0R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20011806488037109R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox16.Name = "TextBox47"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.60000038146972656R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000012218952179R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox16.Style.Font.Bold = True
        Me.TextBox16.Value = "Price Ea"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.3000001907348633R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.19996039569377899R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox17.Name = "TextBox44"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.59999990463256836R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000012218952179R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox17.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox17.Style.Font.Bold = True
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox17.Value = "Units"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.7000794410705566R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.19996039569377899R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox18.Name = "TextBox47"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.59992027282714844R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000012218952179R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox18.Style.Font.Bold = True
        Me.TextBox18.Value = "Total"
        '
        'detail
        '
        Me.detail.Height = New Telerik.Reporting.Drawing.Unit(0.29996046423912048R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.TextBox4, Me.TextBox54, Me.TextBox55, Me.TextBox1, Me.TextBox5})
        Me.detail.Name = "detail"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(4.5000004768371582R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.074853263795375824R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.59359234571456909R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.19980303943157196R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox2.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox2.Value = "=quan"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.4937499761581421R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.074853263795375824R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.8998432159423828R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.19980303943157196R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox4.Value = "=partname"
        '
        'TextBox54
        '
        Me.TextBox54.Format = "{0:C2}"
        Me.TextBox54.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.1000008583068848R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.074774421751499176R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.59374934434890747R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.19988186657428741R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox54.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox54.Value = "=Price"
        '
        'TextBox55
        '
        Me.TextBox55.Format = "{0:C2}"
        Me.TextBox55.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.7938294410705566R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.074932098388671875R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox55.Name = "TextBox54"
        Me.TextBox55.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.59351283311843872R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.19988186657428741R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox55.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox55.Value = "=extPrice"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.2000002861022949R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.074853263795375824R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox1.Name = "TextBox2"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.79375010728836069R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.19980303943157196R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox1.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox1.Value = "=fields.unitmeas"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = New Telerik.Reporting.Drawing.Unit(0.0520833320915699R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'ReportHeaderSection1
        '
        Me.ReportHeaderSection1.Height = New Telerik.Reporting.Drawing.Unit(2.4998819828033447R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.ReportHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtCompanyAddress, Me.txtCompanyCity, Me.txtCompanyPhone, Me.TextBox10, Me.txtTransType, Me.txtTransnum, Me.txtTheDate, Me.Panel1, Me.Panel2, Me.Logo, Me.Panel4, Me.txtCompanyName, Me.TextBox23, Me.TextBox24, Me.txtCompanyEmail, Me.txtCompanyState, Me.txtCompanyZip, Me.Panel5})
        Me.ReportHeaderSection1.Name = "ReportHeaderSection1"
        '
        'txtCompanyAddress
        '
        Me.txtCompanyAddress.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.3999999761581421R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.28734207153320312R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtCompanyAddress.Name = "txtCompanyAddress"
        Me.txtCompanyAddress.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.1000001430511475R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000004768371582R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtCompanyAddress.Style.Font.Bold = True
        Me.txtCompanyAddress.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtCompanyAddress.Value = "txtCompanyAddress"
        '
        'txtCompanyCity
        '
        Me.txtCompanyCity.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.3999999761581421R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.48742103576660156R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtCompanyCity.Name = "txtCompanyCity"
        Me.txtCompanyCity.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.1000000238418579R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000012218952179R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtCompanyCity.Style.Font.Bold = True
        Me.txtCompanyCity.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtCompanyCity.Value = "txtCompanyCity"
        '
        'txtCompanyPhone
        '
        Me.txtCompanyPhone.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(4.3124613761901855R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.087420620024204254R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtCompanyPhone.Name = "txtCompanyPhone"
        Me.txtCompanyPhone.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.3042453527450562R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.19999997317790985R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtCompanyPhone.Style.Font.Bold = True
        Me.txtCompanyPhone.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtCompanyPhone.Value = "555-555-0100  "
        '
        'TextBox10
        '
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.7000002861022949R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.087224163115024567R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.90000027418136597R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000004768371582R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox10.Style.Font.Bold = True
        Me.TextBox10.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox10.Value = "Date"
        '
        'txtTransType
        '
        Me.txtTransType.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.7000002861022949R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.29991546273231506R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtTransType.Name = "txtTransType"
        Me.txtTransType.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.90000027418136597R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.19999997317790985R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtTransType.Style.Font.Bold = True
        Me.txtTransType.Value = "Estimate"
        '
        'txtTransnum
        '
        Me.txtTransnum.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.6937484741210938R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.28734207153320312R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtTransnum.Name = "txtTransnum"
        Me.txtTransnum.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.79992359876632977R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000004768371582R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtTransnum.Style.Font.Bold = True
        Me.txtTransnum.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTransnum.Value = "txtTransnum"
        '
        'txtTheDate
        '
        Me.txtTheDate.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.6937484741210938R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.074689947068691254R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtTheDate.Name = "txtTheDate"
        Me.txtTheDate.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.79992359876632977R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.19999997317790985R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtTheDate.Style.Font.Bold = True
        Me.txtTheDate.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtTheDate.Value = "txtTheDate"
        '
        'Panel1
        '
        Me.Panel1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox40, Me.txtPoNo})
        Me.Panel1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.293632507324219R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.78128939867019653R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.2000395059585571R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(1.2062107324600219R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.Panel1.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        '
        'TextBox40
        '
        Me.TextBox40.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.10004106909036636R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.089662075042724609R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.20632679760456085R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.19783782958984375R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox40.Style.Font.Bold = True
        Me.TextBox40.Value = "PO"
        '
        'txtPoNo
        '
        Me.txtPoNo.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.4000396728515625R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.087499938905239105R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtPoNo.Name = "txtPoNo"
        Me.txtPoNo.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.70007771253585815R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.19999997317790985R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtPoNo.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtPoNo.Value = ""
        '
        'Panel2
        '
        Me.Panel2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtCustNum, Me.txtBillName, Me.txtBillAddress, Me.txtBillCity, Me.txtBillState, Me.txtBillZip, Me.TextBox33})
        Me.Panel2.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.10015710443258286R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.78125R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.0R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(1.2062501907348633R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.Panel2.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        Me.Panel2.Style.Font.Bold = True
        Me.Panel2.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        '
        'txtCustNum
        '
        Me.txtCustNum.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.099960565567016602R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.29583325982093811R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtCustNum.Name = "txtCustNum"
        Me.txtCustNum.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.80000019073486328R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.1999211311340332R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtCustNum.Style.Font.Bold = True
        Me.txtCustNum.Value = "txtCustNum"
        '
        'txtBillName
        '
        Me.txtBillName.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.099960647523403168R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.50208312273025513R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtBillName.Name = "txtBillName"
        Me.txtBillName.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.5042850971221924R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000012218952179R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtBillName.Style.Font.Bold = True
        Me.txtBillName.Value = "txtBillName"
        '
        'txtBillAddress
        '
        Me.txtBillAddress.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.099960647523403168R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.7020832896232605R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtBillAddress.Name = "txtBillAddress"
        Me.txtBillAddress.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.5042850971221924R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.19999997317790985R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtBillAddress.Style.Font.Bold = True
        Me.txtBillAddress.Value = "txtBillAddress"
        '
        'txtBillCity
        '
        Me.txtBillCity.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.099960483610630035R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.90833312273025513R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtBillCity.Name = "txtBillCity"
        Me.txtBillCity.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.2998824119567871R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000012218952179R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtBillCity.Style.Font.Bold = True
        Me.txtBillCity.Value = "txtBillCity"
        '
        'txtBillState
        '
        Me.txtBillState.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.4998430013656616R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.89999991655349731R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtBillState.Name = "txtBillState"
        Me.txtBillState.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.3000788688659668R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000012218952179R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtBillState.Style.Font.Bold = True
        Me.txtBillState.Value = "txtBillState"
        '
        'txtBillZip
        '
        Me.txtBillZip.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.9001184701919556R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.8957598805427551R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtBillZip.Name = "txtBillZip"
        Me.txtBillZip.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.70412749052047729R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000012218952179R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtBillZip.Style.Font.Bold = True
        Me.txtBillZip.Value = "txtBillZip"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.099960647523403168R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(3.9418537198738726E-05R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox33.Name = "TextBox10"
        Me.TextBox33.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.8062499165534973R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000004768371582R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox33.Style.Font.Bold = True
        Me.TextBox33.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox33.Value = "Bill To:"
        '
        'Panel5
        '
        Me.Panel5.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox44, Me.TextBox45, Me.TextBox46, Me.TextBox47, Me.TextBox11, Me.TextBox12})
        Me.Panel5.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.10640748590230942R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(2.0997245311737061R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(7.3999218940734863R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.40011820197105408R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.Panel5.Style.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Panel5.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        '
        'TextBox44
        '
        Me.TextBox44.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(4.4998431205749512R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.11226335912942886R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.59999990463256836R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000012218952179R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox44.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox44.Style.Font.Bold = True
        Me.TextBox44.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox44.Value = "Quan"
        '
        'TextBox45
        '
        Me.TextBox45.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.099960409104824066R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.11242103576660156R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.2000397443771362R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000012218952179R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox45.Style.Font.Bold = True
        Me.TextBox45.Value = "Part No."
        '
        'TextBox46
        '
        Me.TextBox46.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.3999999761581421R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.11242103576660156R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.9998433589935303R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000012218952179R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox46.Style.Font.Bold = True
        Me.TextBox46.Value = "Description"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.0R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.11242103576660156R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.60000038146972656R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000012218952179R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox47.Style.Font.Bold = True
        Me.TextBox47.Value = "Price Ea"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.3000001907348633R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.11226335912942886R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox11.Name = "TextBox44"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.59359312057495117R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000012218952179R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox11.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.TextBox11.Style.Font.Bold = True
        Me.TextBox11.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox11.Value = "Units"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.7000794410705566R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.11226335912942886R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox12.Name = "TextBox47"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.59992027282714844R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000012218952179R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox12.Style.Font.Bold = True
        Me.TextBox12.Value = "Total"
        '
        'Logo
        '
        Me.Logo.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.10015710443258286R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.Logo.MimeType = "image/png"
        Me.Logo.Name = "Logo"
        Me.Logo.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.1999601125717163R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.68742114305496216R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.Logo.Sizing = Telerik.Reporting.Drawing.ImageSizeMode.Stretch
        Me.Logo.Value = CType(resources.GetObject("Logo.Value"), Object)
        '
        'Panel4
        '
        Me.Panel4.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtShipAddress, Me.txtShipCity, Me.txtShipState, Me.txtShipZip, Me.TextBox34, Me.txtShipName})
        Me.Panel4.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(3.2000000476837158R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.78125R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(3.0R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(1.2062501907348633R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.Panel4.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.None
        '
        'txtShipAddress
        '
        Me.txtShipAddress.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.099960647523403168R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.69568109512329102R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtShipAddress.Name = "txtShipAddress"
        Me.txtShipAddress.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.6999999284744263R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.19999997317790985R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtShipAddress.Style.Font.Bold = True
        Me.txtShipAddress.Value = "txtShipAddress"
        '
        'txtShipCity
        '
        Me.txtShipCity.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.099960483610630035R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.8957598805427551R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtShipCity.Name = "txtShipCity"
        Me.txtShipCity.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.3000001907348633R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000012218952179R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtShipCity.Style.Font.Bold = True
        Me.txtShipCity.Value = "txtBillCity"
        '
        'txtShipState
        '
        Me.txtShipState.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.4998817443847656R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.8957598805427551R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtShipState.Name = "txtShipState"
        Me.txtShipState.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.5001184344291687R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000012218952179R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtShipState.Style.Font.Bold = True
        Me.txtShipState.Value = "txtShipState"
        '
        'txtShipZip
        '
        Me.txtShipZip.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.0896224975585938R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.8957598805427551R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtShipZip.Name = "txtShipZip"
        Me.txtShipZip.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.70412749052047729R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000012218952179R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtShipZip.Style.Font.Bold = True
        Me.txtShipZip.Value = "txtShipZip"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.099960647523403168R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(3.9418537198738726E-05R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox34.Name = "TextBox10"
        Me.TextBox34.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.8062499165534973R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000004768371582R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox34.Style.Font.Bold = True
        Me.TextBox34.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox34.Value = "Ship To:"
        '
        'txtShipName
        '
        Me.txtShipName.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.099960647523403168R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.49560227990150452R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtShipName.Name = "txtShipName"
        Me.txtShipName.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.4873424768447876R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.19999997317790985R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtShipName.Style.Font.Bold = True
        Me.txtShipName.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtShipName.Value = "txtShipName"
        '
        'txtCompanyName
        '
        Me.txtCompanyName.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(1.3999999761581421R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.087420940399169922R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(2.1000001430511475R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000004768371582R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtCompanyName.Style.Font.Bold = True
        Me.txtCompanyName.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.txtCompanyName.Value = "txtCoName"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(3.7000000476837158R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.074689947068691254R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox23.Name = "TextBox10"
        Me.TextBox23.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.51246041059494019R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000004768371582R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox23.Style.Font.Bold = True
        Me.TextBox23.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox23.Value = "Phone:"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(3.7000000476837158R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.27480801939964294R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox24.Name = "TextBox10"
        Me.TextBox24.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.51246041059494019R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000004768371582R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox24.Style.Font.Bold = True
        Me.TextBox24.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(9.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.TextBox24.Value = "Email:"
        '
        'txtCompanyEmail
        '
        Me.txtCompanyEmail.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(4.3124608993530273R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.30007275938987732R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtCompanyEmail.Name = "txtCompanyEmail"
        Me.txtCompanyEmail.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.3042454719543457R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000012218952179R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtCompanyEmail.Style.Font.Bold = True
        Me.txtCompanyEmail.Value = "txtBillName"
        '
        'txtCompanyState
        '
        Me.txtCompanyState.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.5000789165496826R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.48742103576660156R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtCompanyState.Name = "txtCompanyState"
        Me.txtCompanyState.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.30007791519165039R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000012218952179R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtCompanyState.Style.Font.Bold = True
        Me.txtCompanyState.Value = "txtBillName"
        '
        'txtCompanyZip
        '
        Me.txtCompanyZip.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(2.8999998569488525R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.48742103576660156R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtCompanyZip.Name = "txtCompanyZip"
        Me.txtCompanyZip.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.60000020265579224R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000012218952179R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtCompanyZip.Style.Font.Bold = True
        Me.txtCompanyZip.Value = "txtCompanyZip"
        '
        'ReportFooterSection1
        '
        Me.ReportFooterSection1.Height = New Telerik.Reporting.Drawing.Unit(1.9001184701919556R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.ReportFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtBalDue, Me.TxtDeposit, Me.txtTotal, Me.txtSalesTax, Me.txtFreight, Me.txtDiscount, Me.txtLabor, Me.txtParts, Me.TextBox25, Me.TextBox26, Me.TextBox27, Me.TextBox28, Me.TextBox29, Me.txtDiscountWord, Me.TextBox31, Me.TextBox32, Me.Shape2, Me.Shape1})
        Me.ReportFooterSection1.Name = "ReportFooterSection1"
        '
        'txtBalDue
        '
        Me.txtBalDue.Format = "{0:C2}"
        Me.txtBalDue.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.6937484741210938R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(1.5961090326309204R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtBalDue.Name = "txtBalDue"
        Me.txtBalDue.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.70000076293945313R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000012218952179R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtBalDue.Style.Font.Bold = False
        Me.txtBalDue.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtBalDue.Value = "TextBox12"
        '
        'TxtDeposit
        '
        Me.TxtDeposit.Format = "{0:C2}"
        Me.TxtDeposit.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.6937484741210938R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(1.3981924057006836R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TxtDeposit.Name = "TxtDeposit"
        Me.TxtDeposit.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.70000076293945313R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000012218952179R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TxtDeposit.Style.Font.Bold = False
        Me.TxtDeposit.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TxtDeposit.Value = "TextBox12"
        '
        'txtTotal
        '
        Me.txtTotal.Format = "{0:C2}"
        Me.txtTotal.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.6937484741210938R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(1.2002757787704468R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.70000010728836059R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000012218952179R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtTotal.Style.Font.Bold = False
        Me.txtTotal.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTotal.Value = "TextBox12"
        '
        'txtSalesTax
        '
        Me.txtSalesTax.Format = "{0:C2}"
        Me.txtSalesTax.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.6937484741210938R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.99194240570068359R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtSalesTax.Name = "txtSalesTax"
        Me.txtSalesTax.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.70000010728836059R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000012218952179R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtSalesTax.Style.Font.Bold = False
        Me.txtSalesTax.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtSalesTax.Value = "TextBox12"
        '
        'txtFreight
        '
        Me.txtFreight.Format = "{0:C2}"
        Me.txtFreight.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.6937484741210938R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.794025719165802R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtFreight.Name = "txtFreight"
        Me.txtFreight.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.70000076293945313R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000012218952179R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtFreight.Style.Font.Bold = False
        Me.txtFreight.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtFreight.Value = "TextBox12"
        '
        'txtDiscount
        '
        Me.txtDiscount.Format = "{0:C2}"
        Me.txtDiscount.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.6937484741210938R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.59610909223556519R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtDiscount.Name = "txtDiscount"
        Me.txtDiscount.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.70000076293945313R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000012218952179R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtDiscount.Style.Font.Bold = False
        Me.txtDiscount.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtDiscount.Value = "TextBox12"
        '
        'txtLabor
        '
        Me.txtLabor.Format = "{0:C2}"
        Me.txtLabor.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.6937484741210938R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.39603009819984436R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtLabor.Name = "txtLabor"
        Me.txtLabor.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.70000076293945313R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000012218952179R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtLabor.Style.Font.Bold = False
        Me.txtLabor.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtLabor.Value = "TextBox12"
        '
        'txtParts
        '
        Me.txtParts.Format = "{0:C2}"
        Me.txtParts.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(6.6937484741210938R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.19811344146728516R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtParts.Name = "txtParts"
        Me.txtParts.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.70000076293945313R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.20000012218952179R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtParts.Style.Font.Bold = False
        Me.txtParts.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtParts.Value = "TextBox12"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.797914981842041R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(1.5961090326309204R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox25.Name = "TextBox14"
        Me.TextBox25.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.70000046491622925R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.1999211311340332R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox25.Style.Font.Bold = False
        Me.TextBox25.Value = "Bal Due"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.797914981842041R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(1.3981924057006836R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox26.Name = "TextBox14"
        Me.TextBox26.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.70000046491622925R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.1999211311340332R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox26.Style.Font.Bold = False
        Me.TextBox26.Value = "Paid"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.797914981842041R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(1.2002757787704468R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox27.Name = "TextBox14"
        Me.TextBox27.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.70000046491622925R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.1999211311340332R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox27.Style.Font.Bold = False
        Me.TextBox27.Value = "Total"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.797914981842041R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(1.0023590326309204R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox28.Name = "TextBox69"
        Me.TextBox28.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.70000046491622925R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.1999211311340332R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox28.Style.Font.Bold = False
        Me.TextBox28.Value = "Sales Tax"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.797914981842041R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.794025719165802R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.70000046491622925R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.1999211311340332R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox29.Style.Font.Bold = False
        Me.TextBox29.Value = "Freight"
        '
        'txtDiscountWord
        '
        Me.txtDiscountWord.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.797914981842041R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.59610909223556519R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtDiscountWord.Name = "txtDiscountWord"
        Me.txtDiscountWord.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.70000046491622925R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.1999211311340332R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.txtDiscountWord.Style.Font.Bold = False
        Me.txtDiscountWord.Value = ""
        '
        'TextBox31
        '
        Me.TextBox31.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.797914981842041R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.39603009819984436R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox31.Name = "TextBox14"
        Me.TextBox31.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.70000046491622925R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.1999211311340332R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox31.Style.Font.Bold = False
        Me.TextBox31.Value = "Labor"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.797914981842041R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.19811344146728516R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox32.Name = "TextBox14"
        Me.TextBox32.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.70000046491622925R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.1999211311340332R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox32.Style.Font.Bold = False
        Me.TextBox32.Value = "Parts"
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.10640748590230942R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(7.2937502861022949R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.09996064752340317R, Telerik.Reporting.Drawing.UnitType.Inch))
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(5.5043244361877441R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.0390625R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.NS)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(0.10000006109476089R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(1.8589719533920288R, Telerik.Reporting.Drawing.UnitType.Inch))
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(New Telerik.Reporting.Drawing.Unit(0.10640748590230942R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.074853263795375824R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox5.Name = "TextBox3"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(New Telerik.Reporting.Drawing.Unit(1.0999997854232788R, Telerik.Reporting.Drawing.UnitType.Inch), New Telerik.Reporting.Drawing.Unit(0.19980303943157196R, Telerik.Reporting.Drawing.UnitType.Inch))
        Me.TextBox5.Value = "=partno"
        '
        'Invoice
        '
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1, Me.ReportHeaderSection1, Me.ReportFooterSection1})
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins.Bottom = New Telerik.Reporting.Drawing.Unit(0.25R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.PageSettings.Margins.Left = New Telerik.Reporting.Drawing.Unit(0.5R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.PageSettings.Margins.Right = New Telerik.Reporting.Drawing.Unit(0R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.PageSettings.Margins.Top = New Telerik.Reporting.Drawing.Unit(0.25R, Telerik.Reporting.Drawing.UnitType.Inch)
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.Letter
        Me.Style.BackgroundColor = System.Drawing.Color.White
        Me.Style.Font.Size = New Telerik.Reporting.Drawing.Unit(8.0R, Telerik.Reporting.Drawing.UnitType.Point)
        Me.Width = New Telerik.Reporting.Drawing.Unit(7.6000008583068848R, Telerik.Reporting.Drawing.UnitType.Inch)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents ReportHeaderSection1 As Telerik.Reporting.ReportHeaderSection
    Friend WithEvents ReportFooterSection1 As Telerik.Reporting.ReportFooterSection
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents txtCompanyAddress As Telerik.Reporting.TextBox
    Friend WithEvents txtCompanyCity As Telerik.Reporting.TextBox
    Friend WithEvents txtCompanyPhone As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents txtTransType As Telerik.Reporting.TextBox
    Friend WithEvents txtTransnum As Telerik.Reporting.TextBox
    Friend WithEvents txtTheDate As Telerik.Reporting.TextBox
    Friend WithEvents Panel1 As Telerik.Reporting.Panel
    Friend WithEvents Panel2 As Telerik.Reporting.Panel
    Friend WithEvents txtCustNum As Telerik.Reporting.TextBox
    Friend WithEvents txtBillName As Telerik.Reporting.TextBox
    Friend WithEvents txtBillAddress As Telerik.Reporting.TextBox
    Friend WithEvents txtBillCity As Telerik.Reporting.TextBox
    Friend WithEvents txtBillState As Telerik.Reporting.TextBox
    Friend WithEvents txtBillZip As Telerik.Reporting.TextBox
    Friend WithEvents TextBox40 As Telerik.Reporting.TextBox
    Friend WithEvents Panel5 As Telerik.Reporting.Panel
    Friend WithEvents TextBox44 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox45 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox46 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox47 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox54 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox55 As Telerik.Reporting.TextBox
    Friend WithEvents txtPoNo As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents Panel3 As Telerik.Reporting.Panel
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents txtBalDue As Telerik.Reporting.TextBox
    Friend WithEvents TxtDeposit As Telerik.Reporting.TextBox
    Friend WithEvents txtTotal As Telerik.Reporting.TextBox
    Friend WithEvents txtSalesTax As Telerik.Reporting.TextBox
    Friend WithEvents txtFreight As Telerik.Reporting.TextBox
    Friend WithEvents txtDiscount As Telerik.Reporting.TextBox
    Friend WithEvents txtLabor As Telerik.Reporting.TextBox
    Friend WithEvents txtParts As Telerik.Reporting.TextBox
    Friend WithEvents TextBox25 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox26 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox27 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox28 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox29 As Telerik.Reporting.TextBox
    Friend WithEvents txtDiscountWord As Telerik.Reporting.TextBox
    Friend WithEvents TextBox31 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox32 As Telerik.Reporting.TextBox
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Friend WithEvents Logo As Telerik.Reporting.PictureBox
    Friend WithEvents Panel4 As Telerik.Reporting.Panel
    Friend WithEvents txtCompanyEmail As Telerik.Reporting.TextBox
    Friend WithEvents txtShipAddress As Telerik.Reporting.TextBox
    Friend WithEvents txtShipCity As Telerik.Reporting.TextBox
    Friend WithEvents txtShipState As Telerik.Reporting.TextBox
    Friend WithEvents txtShipZip As Telerik.Reporting.TextBox
    Friend WithEvents txtCompanyName As Telerik.Reporting.TextBox
    Friend WithEvents TextBox23 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox24 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox33 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox34 As Telerik.Reporting.TextBox
    Friend WithEvents txtShipName As Telerik.Reporting.TextBox
    Friend WithEvents txtCompanyState As Telerik.Reporting.TextBox
    Friend WithEvents txtCompanyZip As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
End Class
