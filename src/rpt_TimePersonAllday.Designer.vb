Partial Class rpt_TimePersonAllday
    Inherits Telerik.Reporting.Report
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents TxtDatePrint As Telerik.Reporting.TextBox
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents groupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection1 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents groupHeaderSection2 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection2 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents txtnameG As Telerik.Reporting.TextBox
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox10 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox11 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox12 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox13 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox14 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox15 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox16 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox18 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_ReportName As Telerik.Reporting.TextBox
    Friend WithEvents Shape3 As Telerik.Reporting.Shape
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Friend WithEvents txtPersonCodeH As Telerik.Reporting.TextBox
    Friend WithEvents txtnameH As Telerik.Reporting.TextBox
    Friend WithEvents txtTotalH As Telerik.Reporting.TextBox
    Friend WithEvents txtT1 As Telerik.Reporting.TextBox
    Friend WithEvents txtT2 As Telerik.Reporting.TextBox
    Friend WithEvents txtT3 As Telerik.Reporting.TextBox
    Friend WithEvents txtT4 As Telerik.Reporting.TextBox
    Friend WithEvents txtT5 As Telerik.Reporting.TextBox
    Friend WithEvents txtT6 As Telerik.Reporting.TextBox
    Friend WithEvents txtT7 As Telerik.Reporting.TextBox
    Friend WithEvents txtT8 As Telerik.Reporting.TextBox
    Friend WithEvents txtT9 As Telerik.Reporting.TextBox
    Friend WithEvents txtT10 As Telerik.Reporting.TextBox

    Private Sub InitializeComponent()
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group2 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim Group3 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.groupFooterSection1 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection1 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox2 = New Telerik.Reporting.TextBox()
        Me.txtnameG = New Telerik.Reporting.TextBox()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.groupFooterSection2 = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection2 = New Telerik.Reporting.GroupHeaderSection()
        Me.TextBox3 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
        Me.TextBox10 = New Telerik.Reporting.TextBox()
        Me.TextBox11 = New Telerik.Reporting.TextBox()
        Me.TextBox12 = New Telerik.Reporting.TextBox()
        Me.TextBox13 = New Telerik.Reporting.TextBox()
        Me.TextBox14 = New Telerik.Reporting.TextBox()
        Me.TextBox15 = New Telerik.Reporting.TextBox()
        Me.TextBox16 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox18 = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.Txt_ReportName = New Telerik.Reporting.TextBox()
        Me.Shape3 = New Telerik.Reporting.Shape()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.txtPersonCodeH = New Telerik.Reporting.TextBox()
        Me.txtnameH = New Telerik.Reporting.TextBox()
        Me.txtTotalH = New Telerik.Reporting.TextBox()
        Me.txtT1 = New Telerik.Reporting.TextBox()
        Me.txtT2 = New Telerik.Reporting.TextBox()
        Me.txtT3 = New Telerik.Reporting.TextBox()
        Me.txtT4 = New Telerik.Reporting.TextBox()
        Me.txtT5 = New Telerik.Reporting.TextBox()
        Me.txtT6 = New Telerik.Reporting.TextBox()
        Me.txtT7 = New Telerik.Reporting.TextBox()
        Me.txtT8 = New Telerik.Reporting.TextBox()
        Me.txtT9 = New Telerik.Reporting.TextBox()
        Me.txtT10 = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TxtDatePrint = New Telerik.Reporting.TextBox()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'groupFooterSection
        '
        Me.groupFooterSection.Height = Telerik.Reporting.Drawing.Unit.Cm(0.01R)
        Me.groupFooterSection.Name = "groupFooterSection"
        Me.groupFooterSection.PageBreak = Telerik.Reporting.PageBreak.None
        Me.groupFooterSection.Style.Visible = False
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Inch(0.236R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.Style.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.024R), Telerik.Reporting.Drawing.Unit.Inch(0.007R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.771R), Telerik.Reporting.Drawing.Unit.Inch(0.195R))
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox1.Value = "= Fields.Cmb1NameT"
        '
        'groupFooterSection1
        '
        Me.groupFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.01R)
        Me.groupFooterSection1.Name = "groupFooterSection1"
        Me.groupFooterSection1.Style.Visible = False
        '
        'groupHeaderSection1
        '
        Me.groupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.292R)
        Me.groupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.txtnameG, Me.Shape1})
        Me.groupHeaderSection1.Name = "groupHeaderSection1"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.005R), Telerik.Reporting.Drawing.Unit.Inch(0.083R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.202R), Telerik.Reporting.Drawing.Unit.Inch(0.174R))
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.TextBox2.Value = "= Fields.PersonCode"
        '
        'txtnameG
        '
        Me.txtnameG.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.211R), Telerik.Reporting.Drawing.Unit.Inch(0.083R))
        Me.txtnameG.Name = "txtnameG"
        Me.txtnameG.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(2.056R), Telerik.Reporting.Drawing.Unit.Inch(0.188R))
        Me.txtnameG.Style.Font.Bold = True
        Me.txtnameG.Style.Font.Name = "BrowalliaUPC"
        Me.txtnameG.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txtnameG.Value = "= Fields.FnameT+'  '+ Fields.LnameT"
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.106R), Telerik.Reporting.Drawing.Unit.Cm(0.053R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.068R), Telerik.Reporting.Drawing.Unit.Cm(0.132R))
        Me.Shape1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape1.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape1.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Dotted
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'groupFooterSection2
        '
        Me.groupFooterSection2.Height = Telerik.Reporting.Drawing.Unit.Inch(0.01R)
        Me.groupFooterSection2.Name = "groupFooterSection2"
        Me.groupFooterSection2.Style.Visible = False
        '
        'groupHeaderSection2
        '
        Me.groupHeaderSection2.Height = Telerik.Reporting.Drawing.Unit.Inch(0.219R)
        Me.groupHeaderSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox3, Me.TextBox8, Me.TextBox9, Me.TextBox10, Me.TextBox11, Me.TextBox12, Me.TextBox13, Me.TextBox14, Me.TextBox15, Me.TextBox16, Me.TextBox17, Me.TextBox18})
        Me.groupHeaderSection2.Name = "groupHeaderSection2"
        '
        'TextBox3
        '
        Me.TextBox3.Format = "{0:dd/MM/yyyy}"
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.125R), Telerik.Reporting.Drawing.Unit.Inch(0.021R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.686R), Telerik.Reporting.Drawing.Unit.Inch(0.165R))
        Me.TextBox3.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox3.Value = "= Fields.TimeInoutT"
        '
        'TextBox8
        '
        Me.TextBox8.Format = "{0:HH:mm}"
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.378R), Telerik.Reporting.Drawing.Unit.Inch(0.021R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5R), Telerik.Reporting.Drawing.Unit.Inch(0.184R))
        Me.TextBox8.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox8.Value = "= Fields.Time1"
        '
        'TextBox9
        '
        Me.TextBox9.Format = "{0:HH:mm}"
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.884R), Telerik.Reporting.Drawing.Unit.Inch(0.021R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5R), Telerik.Reporting.Drawing.Unit.Inch(0.184R))
        Me.TextBox9.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox9.Value = "= Fields.Time2"
        '
        'TextBox10
        '
        Me.TextBox10.Format = "{0:HH:mm}"
        Me.TextBox10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.389R), Telerik.Reporting.Drawing.Unit.Inch(0.021R))
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5R), Telerik.Reporting.Drawing.Unit.Inch(0.184R))
        Me.TextBox10.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox10.Value = "= Fields.Time3"
        '
        'TextBox11
        '
        Me.TextBox11.Format = "{0:HH:mm}"
        Me.TextBox11.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.896R), Telerik.Reporting.Drawing.Unit.Inch(0.021R))
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5R), Telerik.Reporting.Drawing.Unit.Inch(0.184R))
        Me.TextBox11.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox11.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox11.Value = "= Fields.Time4"
        '
        'TextBox12
        '
        Me.TextBox12.Format = "{0:HH:mm}"
        Me.TextBox12.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.399R), Telerik.Reporting.Drawing.Unit.Inch(0.021R))
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5R), Telerik.Reporting.Drawing.Unit.Inch(0.184R))
        Me.TextBox12.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox12.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox12.Value = "= Fields.Time5"
        '
        'TextBox13
        '
        Me.TextBox13.Format = "{0:HH:mm}"
        Me.TextBox13.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.905R), Telerik.Reporting.Drawing.Unit.Inch(0.021R))
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5R), Telerik.Reporting.Drawing.Unit.Inch(0.184R))
        Me.TextBox13.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox13.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox13.Value = "= Fields.Time6"
        '
        'TextBox14
        '
        Me.TextBox14.Format = "{0:HH:mm}"
        Me.TextBox14.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.408R), Telerik.Reporting.Drawing.Unit.Inch(0.021R))
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5R), Telerik.Reporting.Drawing.Unit.Inch(0.184R))
        Me.TextBox14.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox14.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox14.Value = "= Fields.Time7"
        '
        'TextBox15
        '
        Me.TextBox15.Format = "{0:HH:mm}"
        Me.TextBox15.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.918R), Telerik.Reporting.Drawing.Unit.Inch(0.021R))
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5R), Telerik.Reporting.Drawing.Unit.Inch(0.184R))
        Me.TextBox15.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox15.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox15.Value = "= Fields.Time8"
        '
        'TextBox16
        '
        Me.TextBox16.Format = "{0:HH:mm}"
        Me.TextBox16.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.417R), Telerik.Reporting.Drawing.Unit.Inch(0.021R))
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5R), Telerik.Reporting.Drawing.Unit.Inch(0.184R))
        Me.TextBox16.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox16.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox16.Value = "= Fields.Time9"
        '
        'TextBox17
        '
        Me.TextBox17.Format = "{0:HH:mm}"
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.922R), Telerik.Reporting.Drawing.Unit.Inch(0.021R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5R), Telerik.Reporting.Drawing.Unit.Inch(0.184R))
        Me.TextBox17.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox17.Value = "= Fields.Time10"
        '
        'TextBox18
        '
        Me.TextBox18.Format = "{0:#.}"
        Me.TextBox18.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(7.462R), Telerik.Reporting.Drawing.Unit.Inch(0.021R))
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.452R), Telerik.Reporting.Drawing.Unit.Inch(0.184R))
        Me.TextBox18.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox18.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox18.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox18.Value = "= Fields.CountT"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.521R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_ReportName, Me.Shape3, Me.Shape2, Me.txtPersonCodeH, Me.txtnameH, Me.txtTotalH, Me.txtT1, Me.txtT2, Me.txtT3, Me.txtT4, Me.txtT5, Me.txtT6, Me.txtT7, Me.txtT8, Me.txtT9, Me.txtT10})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'Txt_ReportName
        '
        Me.Txt_ReportName.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.001R), Telerik.Reporting.Drawing.Unit.Cm(0.06R))
        Me.Txt_ReportName.Name = "Txt_ReportName"
        Me.Txt_ReportName.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.172R), Telerik.Reporting.Drawing.Unit.Cm(0.656R))
        Me.Txt_ReportName.Style.Font.Bold = False
        Me.Txt_ReportName.Style.Font.Name = "BrowalliaUPC"
        Me.Txt_ReportName.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.Txt_ReportName.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_ReportName.Value = "รายงาน สรุปวันทำงาน ระหว่างวันที่ 1/2/2558 ถึง 31/2/2558"
        '
        'Shape3
        '
        Me.Shape3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.017R), Telerik.Reporting.Drawing.Unit.Cm(0.723R))
        Me.Shape3.Name = "Shape3"
        Me.Shape3.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.127R), Telerik.Reporting.Drawing.Unit.Cm(0.14R))
        Me.Shape3.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape3.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape3.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.017R), Telerik.Reporting.Drawing.Unit.Cm(1.287R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.14R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.Shape2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape2.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'txtPersonCodeH
        '
        Me.txtPersonCodeH.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.012R), Telerik.Reporting.Drawing.Unit.Inch(0.326R))
        Me.txtPersonCodeH.Name = "txtPersonCodeH"
        Me.txtPersonCodeH.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.19R), Telerik.Reporting.Drawing.Unit.Inch(0.201R))
        Me.txtPersonCodeH.Style.Font.Bold = True
        Me.txtPersonCodeH.Style.Font.Name = "BrowalliaUPC"
        Me.txtPersonCodeH.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txtPersonCodeH.Value = "รหัสพนักงาน"
        '
        'txtnameH
        '
        Me.txtnameH.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.218R), Telerik.Reporting.Drawing.Unit.Inch(0.313R))
        Me.txtnameH.Name = "txtnameH"
        Me.txtnameH.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.19R), Telerik.Reporting.Drawing.Unit.Inch(0.201R))
        Me.txtnameH.Style.Font.Bold = True
        Me.txtnameH.Style.Font.Name = "BrowalliaUPC"
        Me.txtnameH.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txtnameH.Value = "ชื่อ - นามสกุล"
        '
        'txtTotalH
        '
        Me.txtTotalH.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(7.469R), Telerik.Reporting.Drawing.Unit.Inch(0.316R))
        Me.txtTotalH.Name = "txtTotalH"
        Me.txtTotalH.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.448R), Telerik.Reporting.Drawing.Unit.Inch(0.201R))
        Me.txtTotalH.Style.Font.Bold = True
        Me.txtTotalH.Style.Font.Name = "BrowalliaUPC"
        Me.txtTotalH.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txtTotalH.Value = "จำนวน"
        '
        'txtT1
        '
        Me.txtT1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.385R), Telerik.Reporting.Drawing.Unit.Inch(0.316R))
        Me.txtT1.Name = "txtT1"
        Me.txtT1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5R), Telerik.Reporting.Drawing.Unit.Inch(0.201R))
        Me.txtT1.Style.Font.Bold = True
        Me.txtT1.Style.Font.Name = "BrowalliaUPC"
        Me.txtT1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txtT1.Value = "ครั้งที่ 1"
        '
        'txtT2
        '
        Me.txtT2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.891R), Telerik.Reporting.Drawing.Unit.Inch(0.316R))
        Me.txtT2.Name = "txtT2"
        Me.txtT2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5R), Telerik.Reporting.Drawing.Unit.Inch(0.201R))
        Me.txtT2.Style.Font.Bold = True
        Me.txtT2.Style.Font.Name = "BrowalliaUPC"
        Me.txtT2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txtT2.Value = "ครั้งที่ 2"
        '
        'txtT3
        '
        Me.txtT3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.396R), Telerik.Reporting.Drawing.Unit.Inch(0.316R))
        Me.txtT3.Name = "txtT3"
        Me.txtT3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5R), Telerik.Reporting.Drawing.Unit.Inch(0.201R))
        Me.txtT3.Style.Font.Bold = True
        Me.txtT3.Style.Font.Name = "BrowalliaUPC"
        Me.txtT3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txtT3.Value = "ครั้งที่ 3"
        '
        'txtT4
        '
        Me.txtT4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.903R), Telerik.Reporting.Drawing.Unit.Inch(0.316R))
        Me.txtT4.Name = "txtT4"
        Me.txtT4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5R), Telerik.Reporting.Drawing.Unit.Inch(0.201R))
        Me.txtT4.Style.Font.Bold = True
        Me.txtT4.Style.Font.Name = "BrowalliaUPC"
        Me.txtT4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txtT4.Value = "ครั้งที่ 4"
        '
        'txtT5
        '
        Me.txtT5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.406R), Telerik.Reporting.Drawing.Unit.Inch(0.316R))
        Me.txtT5.Name = "txtT5"
        Me.txtT5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5R), Telerik.Reporting.Drawing.Unit.Inch(0.201R))
        Me.txtT5.Style.Font.Bold = True
        Me.txtT5.Style.Font.Name = "BrowalliaUPC"
        Me.txtT5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txtT5.Value = "ครั้งที่ 5"
        '
        'txtT6
        '
        Me.txtT6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.912R), Telerik.Reporting.Drawing.Unit.Inch(0.316R))
        Me.txtT6.Name = "txtT6"
        Me.txtT6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5R), Telerik.Reporting.Drawing.Unit.Inch(0.201R))
        Me.txtT6.Style.Font.Bold = True
        Me.txtT6.Style.Font.Name = "BrowalliaUPC"
        Me.txtT6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txtT6.Value = "ครั้งที่ 6"
        '
        'txtT7
        '
        Me.txtT7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.415R), Telerik.Reporting.Drawing.Unit.Inch(0.316R))
        Me.txtT7.Name = "txtT7"
        Me.txtT7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5R), Telerik.Reporting.Drawing.Unit.Inch(0.201R))
        Me.txtT7.Style.Font.Bold = True
        Me.txtT7.Style.Font.Name = "BrowalliaUPC"
        Me.txtT7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txtT7.Value = "ครั้งที่ 7"
        '
        'txtT8
        '
        Me.txtT8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.925R), Telerik.Reporting.Drawing.Unit.Inch(0.316R))
        Me.txtT8.Name = "txtT8"
        Me.txtT8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5R), Telerik.Reporting.Drawing.Unit.Inch(0.201R))
        Me.txtT8.Style.Font.Bold = True
        Me.txtT8.Style.Font.Name = "BrowalliaUPC"
        Me.txtT8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txtT8.Value = "ครั้งที่ 8"
        '
        'txtT9
        '
        Me.txtT9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.424R), Telerik.Reporting.Drawing.Unit.Inch(0.316R))
        Me.txtT9.Name = "txtT9"
        Me.txtT9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5R), Telerik.Reporting.Drawing.Unit.Inch(0.201R))
        Me.txtT9.Style.Font.Bold = True
        Me.txtT9.Style.Font.Name = "BrowalliaUPC"
        Me.txtT9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txtT9.Value = "ครั้งที่ 9"
        '
        'txtT10
        '
        Me.txtT10.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.929R), Telerik.Reporting.Drawing.Unit.Inch(0.316R))
        Me.txtT10.Name = "txtT10"
        Me.txtT10.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.5R), Telerik.Reporting.Drawing.Unit.Inch(0.201R))
        Me.txtT10.Style.Font.Bold = True
        Me.txtT10.Style.Font.Name = "BrowalliaUPC"
        Me.txtT10.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txtT10.Value = "ครั้งที่ 10"
        '
        'detail
        '
        Me.detail.DocumentMapText = ""
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.01R)
        Me.detail.Name = "detail"
        Me.detail.Style.Visible = True
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.228R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox4, Me.TxtDatePrint})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.911R), Telerik.Reporting.Drawing.Unit.Cm(0.039R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.14R), Telerik.Reporting.Drawing.Unit.Cm(0.514R))
        Me.TextBox4.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox4.Value = "= PageNumber + '/' + PageCount"
        '
        'TxtDatePrint
        '
        Me.TxtDatePrint.Format = "{0:dd/MMM/yyyy HH:mm:ss}"
        Me.TxtDatePrint.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.074R), Telerik.Reporting.Drawing.Unit.Cm(0.039R))
        Me.TxtDatePrint.Name = "TxtDatePrint"
        Me.TxtDatePrint.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.712R), Telerik.Reporting.Drawing.Unit.Cm(0.514R))
        Me.TxtDatePrint.Style.Font.Name = "BrowalliaUPC"
        Me.TxtDatePrint.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TxtDatePrint.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TxtDatePrint.Value = "= Now()"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "RalveZa.My.MySettings.iclockjtest1"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.SelectCommand = "  SELECT * from ZFP_TimeFingerTmp2"
        '
        'rpt_TimePersonAllday
        '
        Me.DataSource = Me.SqlDataSource1
        Group1.GroupFooter = Me.groupFooterSection
        Group1.GroupHeader = Me.groupHeaderSection
        Group1.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.Cmb1NameT"))
        Group1.Name = "GroupCM1"
        Group2.GroupFooter = Me.groupFooterSection1
        Group2.GroupHeader = Me.groupHeaderSection1
        Group2.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.PersonCode"))
        Group2.Name = "Emp"
        Group3.GroupFooter = Me.groupFooterSection2
        Group3.GroupHeader = Me.groupHeaderSection2
        Group3.Groupings.Add(New Telerik.Reporting.Grouping("=  Fields.TimeInoutT"))
        Group3.Name = "Wdate"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1, Group2, Group3})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.groupHeaderSection1, Me.groupFooterSection1, Me.groupHeaderSection2, Me.groupFooterSection2, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "rpt_TimePerson"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.25R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.SkipBlankPages = False
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(20.174R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
