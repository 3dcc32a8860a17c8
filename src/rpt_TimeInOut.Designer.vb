Partial Class rpt_TimeInOut
    'NOTE: The following procedure is required by the telerik Reporting Designer
    'It can be modified using the telerik Reporting Designer.  
    'Do not modify it using the code editor.
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_TimeInOut))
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
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.SqlDataSource1 = New Telerik.Reporting.SqlDataSource()
        Me.pageFooterSection1 = New Telerik.Reporting.PageFooterSection()
        Me.TextBox4 = New Telerik.Reporting.TextBox()
        Me.TxtDatePrint = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.Txt_ReportName = New Telerik.Reporting.TextBox()
        Me.Shape3 = New Telerik.Reporting.Shape()
        Me.Shape2 = New Telerik.Reporting.Shape()
        Me.txtPersonCodeH = New Telerik.Reporting.TextBox()
        Me.txtnameH = New Telerik.Reporting.TextBox()
        Me.txtT1H = New Telerik.Reporting.TextBox()
        Me.txtT2H = New Telerik.Reporting.TextBox()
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
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Inch(0.2R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox1})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        Me.groupHeaderSection.Style.Visible = False
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.076R), Telerik.Reporting.Drawing.Unit.Inch(0.0R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(2.924R), Telerik.Reporting.Drawing.Unit.Inch(0.179R))
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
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
        Me.groupHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.245R)
        Me.groupHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox2, Me.txtnameG, Me.Shape1})
        Me.groupHeaderSection1.Name = "groupHeaderSection1"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.007R), Telerik.Reporting.Drawing.Unit.Inch(0.057R))
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.199R), Telerik.Reporting.Drawing.Unit.Inch(0.174R))
        Me.TextBox2.Style.Font.Bold = True
        Me.TextBox2.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox2.Value = "= Fields.PersonCode"
        '
        'txtnameG
        '
        Me.txtnameG.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.193R), Telerik.Reporting.Drawing.Unit.Inch(0.057R))
        Me.txtnameG.Name = "txtnameG"
        Me.txtnameG.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(3.082R), Telerik.Reporting.Drawing.Unit.Inch(0.188R))
        Me.txtnameG.Style.Font.Bold = True
        Me.txtnameG.Style.Font.Name = "BrowalliaUPC"
        Me.txtnameG.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txtnameG.Value = "= Fields.FnameT+'  '+ Fields.LnameT"
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.106R), Telerik.Reporting.Drawing.Unit.Cm(0.053R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.015R), Telerik.Reporting.Drawing.Unit.Cm(0.132R))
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
        '
        'groupHeaderSection2
        '
        Me.groupHeaderSection2.Height = Telerik.Reporting.Drawing.Unit.Inch(0.227R)
        Me.groupHeaderSection2.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox3, Me.TextBox8, Me.TextBox9})
        Me.groupHeaderSection2.Name = "groupHeaderSection2"
        '
        'TextBox3
        '
        Me.TextBox3.Format = "{0:dd/MM/yyyy}"
        Me.TextBox3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.125R), Telerik.Reporting.Drawing.Unit.Inch(0.021R))
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.181R), Telerik.Reporting.Drawing.Unit.Inch(0.181R))
        Me.TextBox3.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox3.Value = "= Fields.TimeInout"
        '
        'TextBox8
        '
        Me.TextBox8.Format = "{0:HH:mm}"
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.052R), Telerik.Reporting.Drawing.Unit.Inch(0.021R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.759R), Telerik.Reporting.Drawing.Unit.Inch(0.181R))
        Me.TextBox8.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox8.Value = "=  Min(Fields.TimeInout)"
        '
        'TextBox9
        '
        Me.TextBox9.Format = "{0:HH:mm}"
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.745R), Telerik.Reporting.Drawing.Unit.Inch(0.021R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.759R), Telerik.Reporting.Drawing.Unit.Inch(0.181R))
        Me.TextBox9.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox9.Value = "= IIf(Max(Fields.TimeInout) = Min(Fields.TimeInout),'',Max(Fields.TimeInout)) "
        '
        'detail
        '
        Me.detail.DocumentMapText = ""
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.01R)
        Me.detail.Name = "detail"
        Me.detail.Style.Visible = True
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.ConnectionString = "RalveZa.My.MySettings.iclockbio"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Inch(0.275R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox4, Me.TxtDatePrint})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.871R), Telerik.Reporting.Drawing.Unit.Cm(0.077R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.14R), Telerik.Reporting.Drawing.Unit.Cm(0.538R))
        Me.TextBox4.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox4.Value = "= PageNumber + '/' + PageCount"
        '
        'TxtDatePrint
        '
        Me.TxtDatePrint.Format = "{0:dd/MMM/yyyy HH:mm:ss}"
        Me.TxtDatePrint.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.021R), Telerik.Reporting.Drawing.Unit.Cm(0.077R))
        Me.TxtDatePrint.Name = "TxtDatePrint"
        Me.TxtDatePrint.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.712R), Telerik.Reporting.Drawing.Unit.Cm(0.538R))
        Me.TxtDatePrint.Style.Font.Name = "BrowalliaUPC"
        Me.TxtDatePrint.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TxtDatePrint.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TxtDatePrint.Value = "= Now()"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.429R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.Txt_ReportName, Me.Shape3, Me.Shape2, Me.txtPersonCodeH, Me.txtnameH, Me.txtT1H, Me.txtT2H})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'Txt_ReportName
        '
        Me.Txt_ReportName.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.016R), Telerik.Reporting.Drawing.Unit.Cm(0.007R))
        Me.Txt_ReportName.Name = "Txt_ReportName"
        Me.Txt_ReportName.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.101R), Telerik.Reporting.Drawing.Unit.Cm(0.709R))
        Me.Txt_ReportName.Style.Font.Bold = False
        Me.Txt_ReportName.Style.Font.Name = "BrowalliaUPC"
        Me.Txt_ReportName.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.Txt_ReportName.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_ReportName.Value = "รายงาน สรุปวันทำงาน ระหว่างวันที่ 1/2/2558 ถึง 31/2/2558"
        '
        'Shape3
        '
        Me.Shape3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.007R), Telerik.Reporting.Drawing.Unit.Cm(0.697R))
        Me.Shape3.Name = "Shape3"
        Me.Shape3.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.146R), Telerik.Reporting.Drawing.Unit.Cm(0.14R))
        Me.Shape3.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape3.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape3.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Shape2
        '
        Me.Shape2.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.007R), Telerik.Reporting.Drawing.Unit.Cm(1.129R))
        Me.Shape2.Name = "Shape2"
        Me.Shape2.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape2.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.12R), Telerik.Reporting.Drawing.Unit.Cm(0.2R))
        Me.Shape2.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape2.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape2.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape2.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'txtPersonCodeH
        '
        Me.txtPersonCodeH.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.01R), Telerik.Reporting.Drawing.Unit.Inch(0.302R))
        Me.txtPersonCodeH.Name = "txtPersonCodeH"
        Me.txtPersonCodeH.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.192R), Telerik.Reporting.Drawing.Unit.Inch(0.164R))
        Me.txtPersonCodeH.Style.Font.Bold = True
        Me.txtPersonCodeH.Style.Font.Name = "BrowalliaUPC"
        Me.txtPersonCodeH.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txtPersonCodeH.Value = "รหัสพนักงาน"
        '
        'txtnameH
        '
        Me.txtnameH.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.196R), Telerik.Reporting.Drawing.Unit.Inch(0.302R))
        Me.txtnameH.Name = "txtnameH"
        Me.txtnameH.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.118R), Telerik.Reporting.Drawing.Unit.Inch(0.164R))
        Me.txtnameH.Style.Font.Bold = True
        Me.txtnameH.Style.Font.Name = "BrowalliaUPC"
        Me.txtnameH.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txtnameH.Value = "ชื่อ - นามสกุล"
        '
        'txtT1H
        '
        Me.txtT1H.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.005R), Telerik.Reporting.Drawing.Unit.Inch(0.302R))
        Me.txtT1H.Name = "txtT1H"
        Me.txtT1H.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.635R), Telerik.Reporting.Drawing.Unit.Inch(0.164R))
        Me.txtT1H.Style.Font.Bold = True
        Me.txtT1H.Style.Font.Name = "BrowalliaUPC"
        Me.txtT1H.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txtT1H.Value = "เวลาแรก"
        '
        'txtT2H
        '
        Me.txtT2H.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.68R), Telerik.Reporting.Drawing.Unit.Inch(0.302R))
        Me.txtT2H.Name = "txtT2H"
        Me.txtT2H.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.63R), Telerik.Reporting.Drawing.Unit.Inch(0.164R))
        Me.txtT2H.Style.Font.Bold = True
        Me.txtT2H.Style.Font.Name = "BrowalliaUPC"
        Me.txtT2H.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txtT2H.Value = "เวลาสุดท้าย"
        '
        'rpt_TimeInOut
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
        Group3.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.TimeInoutT"))
        Group3.GroupKeepTogether = Telerik.Reporting.GroupKeepTogether.FirstDetail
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
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(20.16R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents groupHeaderSection1 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection1 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents groupHeaderSection2 As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection2 As Telerik.Reporting.GroupFooterSection
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox2 As Telerik.Reporting.TextBox
    Friend WithEvents txtnameG As Telerik.Reporting.TextBox
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents TextBox3 As Telerik.Reporting.TextBox
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TxtDatePrint As Telerik.Reporting.TextBox
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_ReportName As Telerik.Reporting.TextBox
    Friend WithEvents Shape3 As Telerik.Reporting.Shape
    Friend WithEvents Shape2 As Telerik.Reporting.Shape
    Friend WithEvents txtPersonCodeH As Telerik.Reporting.TextBox
    Friend WithEvents txtnameH As Telerik.Reporting.TextBox
    Friend WithEvents txtT1H As Telerik.Reporting.TextBox
    Friend WithEvents txtT2H As Telerik.Reporting.TextBox
End Class
