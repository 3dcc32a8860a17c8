Partial Class rpt_DataTemperature
    Inherits Telerik.Reporting.Report
    Friend WithEvents pageHeaderSection1 As Telerik.Reporting.PageHeaderSection
    Friend WithEvents detail As Telerik.Reporting.DetailSection
    Friend WithEvents pageFooterSection1 As Telerik.Reporting.PageFooterSection
    Friend WithEvents SqlDataSource1 As Telerik.Reporting.SqlDataSource
    Friend WithEvents TextBox4 As Telerik.Reporting.TextBox
    Friend WithEvents TxtDatePrint As Telerik.Reporting.TextBox
    Friend WithEvents txtGroup As Telerik.Reporting.TextBox
    Friend WithEvents groupHeaderSection As Telerik.Reporting.GroupHeaderSection
    Friend WithEvents groupFooterSection As Telerik.Reporting.GroupFooterSection
    Friend WithEvents txtnname As Telerik.Reporting.TextBox
    Friend WithEvents TextBox5 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox6 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox7 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox17 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox8 As Telerik.Reporting.TextBox
    Friend WithEvents TextBox9 As Telerik.Reporting.TextBox
    Friend WithEvents txtnameH As Telerik.Reporting.TextBox
    Friend WithEvents txtPersonCodeH As Telerik.Reporting.TextBox
    Friend WithEvents Shape3 As Telerik.Reporting.Shape
    Friend WithEvents Shape1 As Telerik.Reporting.Shape
    Friend WithEvents txtPersonCardIDH As Telerik.Reporting.TextBox
    Friend WithEvents txtTimeH As Telerik.Reporting.TextBox
    Friend WithEvents txtMachCodeH As Telerik.Reporting.TextBox
    Friend WithEvents txtTempH As Telerik.Reporting.TextBox
    Friend WithEvents TextBox1 As Telerik.Reporting.TextBox
    Friend WithEvents Txt_ReportName As Telerik.Reporting.TextBox

    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rpt_DataTemperature))
        Dim Group1 As Telerik.Reporting.Group = New Telerik.Reporting.Group()
        Dim StyleRule1 As Telerik.Reporting.Drawing.StyleRule = New Telerik.Reporting.Drawing.StyleRule()
        Me.groupFooterSection = New Telerik.Reporting.GroupFooterSection()
        Me.groupHeaderSection = New Telerik.Reporting.GroupHeaderSection()
        Me.txtGroup = New Telerik.Reporting.TextBox()
        Me.pageHeaderSection1 = New Telerik.Reporting.PageHeaderSection()
        Me.txtnameH = New Telerik.Reporting.TextBox()
        Me.txtPersonCodeH = New Telerik.Reporting.TextBox()
        Me.Shape3 = New Telerik.Reporting.Shape()
        Me.Shape1 = New Telerik.Reporting.Shape()
        Me.txtPersonCardIDH = New Telerik.Reporting.TextBox()
        Me.txtTimeH = New Telerik.Reporting.TextBox()
        Me.txtMachCodeH = New Telerik.Reporting.TextBox()
        Me.txtTempH = New Telerik.Reporting.TextBox()
        Me.TextBox1 = New Telerik.Reporting.TextBox()
        Me.Txt_ReportName = New Telerik.Reporting.TextBox()
        Me.detail = New Telerik.Reporting.DetailSection()
        Me.TextBox6 = New Telerik.Reporting.TextBox()
        Me.TextBox5 = New Telerik.Reporting.TextBox()
        Me.txtnname = New Telerik.Reporting.TextBox()
        Me.TextBox7 = New Telerik.Reporting.TextBox()
        Me.TextBox17 = New Telerik.Reporting.TextBox()
        Me.TextBox8 = New Telerik.Reporting.TextBox()
        Me.TextBox9 = New Telerik.Reporting.TextBox()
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
        '
        'groupHeaderSection
        '
        Me.groupHeaderSection.Height = Telerik.Reporting.Drawing.Unit.Inch(0.219R)
        Me.groupHeaderSection.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtGroup})
        Me.groupHeaderSection.Name = "groupHeaderSection"
        '
        'txtGroup
        '
        Me.txtGroup.Format = "{0:dd/MM/yyyy}"
        Me.txtGroup.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0R), Telerik.Reporting.Drawing.Unit.Inch(0R))
        Me.txtGroup.Name = "txtGroup"
        Me.txtGroup.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(2.528R), Telerik.Reporting.Drawing.Unit.Inch(0.203R))
        Me.txtGroup.Style.Font.Bold = True
        Me.txtGroup.Style.Font.Name = "BrowalliaUPC"
        Me.txtGroup.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(12.0R)
        Me.txtGroup.Value = "= Fields.TimeInoutT"
        '
        'pageHeaderSection1
        '
        Me.pageHeaderSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(1.601R)
        Me.pageHeaderSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.txtnameH, Me.txtPersonCodeH, Me.Shape3, Me.Shape1, Me.txtPersonCardIDH, Me.txtTimeH, Me.txtMachCodeH, Me.txtTempH, Me.TextBox1, Me.Txt_ReportName})
        Me.pageHeaderSection1.Name = "pageHeaderSection1"
        '
        'txtnameH
        '
        Me.txtnameH.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(5.545R), Telerik.Reporting.Drawing.Unit.Cm(0.828R))
        Me.txtnameH.Name = "txtnameH"
        Me.txtnameH.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.629R), Telerik.Reporting.Drawing.Unit.Inch(0.188R))
        Me.txtnameH.Style.Font.Bold = True
        Me.txtnameH.Style.Font.Name = "BrowalliaUPC"
        Me.txtnameH.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txtnameH.Style.Font.Underline = False
        Me.txtnameH.Value = "ชื่อ-นามสกุล"
        '
        'txtPersonCodeH
        '
        Me.txtPersonCodeH.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.026R), Telerik.Reporting.Drawing.Unit.Cm(0.828R))
        Me.txtPersonCodeH.Name = "txtPersonCodeH"
        Me.txtPersonCodeH.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.064R), Telerik.Reporting.Drawing.Unit.Inch(0.188R))
        Me.txtPersonCodeH.Style.Font.Bold = True
        Me.txtPersonCodeH.Style.Font.Name = "BrowalliaUPC"
        Me.txtPersonCodeH.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txtPersonCodeH.Style.Font.Underline = False
        Me.txtPersonCodeH.Value = "รหัสพนักงาน"
        '
        'Shape3
        '
        Me.Shape3.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.009R), Telerik.Reporting.Drawing.Unit.Cm(0.738R))
        Me.Shape3.Name = "Shape3"
        Me.Shape3.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape3.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.138R), Telerik.Reporting.Drawing.Unit.Cm(0.14R))
        Me.Shape3.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape3.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape3.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape3.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'Shape1
        '
        Me.Shape1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.009R), Telerik.Reporting.Drawing.Unit.Cm(1.36R))
        Me.Shape1.Name = "Shape1"
        Me.Shape1.ShapeType = New Telerik.Reporting.Drawing.Shapes.LineShape(Telerik.Reporting.Drawing.Shapes.LineDirection.EW)
        Me.Shape1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.138R), Telerik.Reporting.Drawing.Unit.Cm(0.14R))
        Me.Shape1.Style.BorderWidth.Default = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape1.Style.BorderWidth.Left = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        Me.Shape1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(10.0R)
        Me.Shape1.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(0.5R)
        '
        'txtPersonCardIDH
        '
        Me.txtPersonCardIDH.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(2.725R), Telerik.Reporting.Drawing.Unit.Cm(0.828R))
        Me.txtPersonCardIDH.Name = "txtPersonCardIDH"
        Me.txtPersonCardIDH.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.106R), Telerik.Reporting.Drawing.Unit.Inch(0.188R))
        Me.txtPersonCardIDH.Style.Font.Bold = True
        Me.txtPersonCardIDH.Style.Font.Name = "BrowalliaUPC"
        Me.txtPersonCardIDH.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txtPersonCardIDH.Style.Font.Underline = False
        Me.txtPersonCardIDH.Value = "รหัสบัตรรูด"
        '
        'txtTimeH
        '
        Me.txtTimeH.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(9.823R), Telerik.Reporting.Drawing.Unit.Cm(0.828R))
        Me.txtTimeH.Name = "txtTimeH"
        Me.txtTimeH.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.501R), Telerik.Reporting.Drawing.Unit.Inch(0.188R))
        Me.txtTimeH.Style.Font.Bold = True
        Me.txtTimeH.Style.Font.Name = "BrowalliaUPC"
        Me.txtTimeH.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txtTimeH.Style.Font.Underline = False
        Me.txtTimeH.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.txtTimeH.Value = "เวลา"
        '
        'txtMachCodeH
        '
        Me.txtMachCodeH.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(15.684R), Telerik.Reporting.Drawing.Unit.Cm(0.828R))
        Me.txtMachCodeH.Name = "txtMachCodeH"
        Me.txtMachCodeH.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.078R), Telerik.Reporting.Drawing.Unit.Inch(0.188R))
        Me.txtMachCodeH.Style.Font.Bold = True
        Me.txtMachCodeH.Style.Font.Name = "BrowalliaUPC"
        Me.txtMachCodeH.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txtMachCodeH.Style.Font.Underline = False
        Me.txtMachCodeH.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.txtMachCodeH.Value = "รหัสเครื่อง"
        '
        'txtTempH
        '
        Me.txtTempH.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(11.457R), Telerik.Reporting.Drawing.Unit.Cm(0.828R))
        Me.txtTempH.Name = "txtTempH"
        Me.txtTempH.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.764R), Telerik.Reporting.Drawing.Unit.Inch(0.188R))
        Me.txtTempH.Style.Font.Bold = True
        Me.txtTempH.Style.Font.Name = "BrowalliaUPC"
        Me.txtTempH.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txtTempH.Style.Font.Underline = False
        Me.txtTempH.Value = "อุณหภูมิ"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(13.422R), Telerik.Reporting.Drawing.Unit.Cm(0.828R))
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.501R), Telerik.Reporting.Drawing.Unit.Inch(0.188R))
        Me.TextBox1.Style.Font.Bold = True
        Me.TextBox1.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox1.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox1.Style.Font.Underline = False
        Me.TextBox1.Value = "Mask"
        '
        'Txt_ReportName
        '
        Me.Txt_ReportName.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(0.012R), Telerik.Reporting.Drawing.Unit.Cm(0.026R))
        Me.Txt_ReportName.Name = "Txt_ReportName"
        Me.Txt_ReportName.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(20.132R), Telerik.Reporting.Drawing.Unit.Cm(0.827R))
        Me.Txt_ReportName.Style.Font.Bold = False
        Me.Txt_ReportName.Style.Font.Name = "BrowalliaUPC"
        Me.Txt_ReportName.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(16.0R)
        Me.Txt_ReportName.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.Txt_ReportName.Value = "รายงาน สรุปวันทำงาน ระหว่างวันที่ 1/2/2558 ถึง 31/2/2558"
        '
        'detail
        '
        Me.detail.DocumentMapText = ""
        Me.detail.Height = Telerik.Reporting.Drawing.Unit.Inch(0.214R)
        Me.detail.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox6, Me.TextBox5, Me.txtnname, Me.TextBox7, Me.TextBox17, Me.TextBox8, Me.TextBox9})
        Me.detail.Name = "detail"
        Me.detail.Style.BorderStyle.Default = Telerik.Reporting.Drawing.BorderType.Solid
        Me.detail.Style.Color = System.Drawing.Color.Black
        Me.detail.Style.LineStyle = Telerik.Reporting.Drawing.LineStyle.Solid
        Me.detail.Style.LineWidth = Telerik.Reporting.Drawing.Unit.Point(1.0R)
        Me.detail.Style.Visible = False
        '
        'TextBox6
        '
        Me.TextBox6.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(1.076R), Telerik.Reporting.Drawing.Unit.Inch(0.018R))
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.1R), Telerik.Reporting.Drawing.Unit.Inch(0.196R))
        Me.TextBox6.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox6.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox6.Value = "= Fields.PersonCardID"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(0.014R), Telerik.Reporting.Drawing.Unit.Inch(0.018R))
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.057R), Telerik.Reporting.Drawing.Unit.Inch(0.196R))
        Me.TextBox5.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox5.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox5.Value = "= Fields.PersonCode"
        '
        'txtnname
        '
        Me.txtnname.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(2.221R), Telerik.Reporting.Drawing.Unit.Inch(0.018R))
        Me.txtnname.Name = "txtnname"
        Me.txtnname.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.678R), Telerik.Reporting.Drawing.Unit.Inch(0.196R))
        Me.txtnname.Style.Font.Name = "BrowalliaUPC"
        Me.txtnname.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.txtnname.Value = "= Fields.FnameT+'  '+ Fields.LnameT"
        '
        'TextBox7
        '
        Me.TextBox7.Format = "{0:HH:mm}"
        Me.TextBox7.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(3.905R), Telerik.Reporting.Drawing.Unit.Inch(0.018R))
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.507R), Telerik.Reporting.Drawing.Unit.Inch(0.196R))
        Me.TextBox7.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox7.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox7.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Center
        Me.TextBox7.Value = "= Fields.TimeInout"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(6.175R), Telerik.Reporting.Drawing.Unit.Inch(0.018R))
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(1.743R), Telerik.Reporting.Drawing.Unit.Inch(0.196R))
        Me.TextBox17.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox17.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox17.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox17.Value = "= Fields.MachCode+' - '+ Fields.MachName"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(4.53R), Telerik.Reporting.Drawing.Unit.Inch(0.018R))
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.674R), Telerik.Reporting.Drawing.Unit.Inch(0.196R))
        Me.TextBox8.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox8.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox8.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox8.Value = "= Fields.Temperature"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Inch(5.284R), Telerik.Reporting.Drawing.Unit.Inch(0.018R))
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Inch(0.882R), Telerik.Reporting.Drawing.Unit.Inch(0.196R))
        Me.TextBox9.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox9.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox9.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Left
        Me.TextBox9.Value = "= Fields.Mask"
        '
        'pageFooterSection1
        '
        Me.pageFooterSection1.Height = Telerik.Reporting.Drawing.Unit.Cm(0.521R)
        Me.pageFooterSection1.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.TextBox4, Me.TxtDatePrint})
        Me.pageFooterSection1.Name = "pageFooterSection1"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(18.983R), Telerik.Reporting.Drawing.Unit.Cm(0.026R))
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(1.142R), Telerik.Reporting.Drawing.Unit.Cm(0.468R))
        Me.TextBox4.Style.Font.Name = "BrowalliaUPC"
        Me.TextBox4.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TextBox4.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TextBox4.Value = "= PageNumber + '/' + PageCount"
        '
        'TxtDatePrint
        '
        Me.TxtDatePrint.Format = "{0:dd/MMM/yyyy HH:mm:ss}"
        Me.TxtDatePrint.Location = New Telerik.Reporting.Drawing.PointU(Telerik.Reporting.Drawing.Unit.Cm(14.219R), Telerik.Reporting.Drawing.Unit.Cm(0.026R))
        Me.TxtDatePrint.Name = "TxtDatePrint"
        Me.TxtDatePrint.Size = New Telerik.Reporting.Drawing.SizeU(Telerik.Reporting.Drawing.Unit.Cm(4.712R), Telerik.Reporting.Drawing.Unit.Cm(0.468R))
        Me.TxtDatePrint.Style.Font.Name = "BrowalliaUPC"
        Me.TxtDatePrint.Style.Font.Size = Telerik.Reporting.Drawing.Unit.Point(11.0R)
        Me.TxtDatePrint.Style.TextAlign = Telerik.Reporting.Drawing.HorizontalAlign.Right
        Me.TxtDatePrint.Value = "= Now()"
        '
        'SqlDataSource1
        '
        Me.SqlDataSource1.CalculatedFields.Add(New Telerik.Reporting.CalculatedField("DateG", GetType(String), "="""""))
        Me.SqlDataSource1.ConnectionString = "RalveZa.My.MySettings.Hik671"
        Me.SqlDataSource1.Name = "SqlDataSource1"
        Me.SqlDataSource1.SelectCommand = resources.GetString("SqlDataSource1.SelectCommand")
        '
        'rpt_DataTemperature
        '
        Me.DataSource = Me.SqlDataSource1
        Group1.GroupFooter = Me.groupFooterSection
        Group1.GroupHeader = Me.groupHeaderSection
        Group1.Groupings.Add(New Telerik.Reporting.Grouping("= Fields.TimeInoutT"))
        Group1.Name = "groupTimeInout"
        Me.Groups.AddRange(New Telerik.Reporting.Group() {Group1})
        Me.Items.AddRange(New Telerik.Reporting.ReportItemBase() {Me.groupHeaderSection, Me.groupFooterSection, Me.pageHeaderSection1, Me.detail, Me.pageFooterSection1})
        Me.Name = "rpt_DataTime"
        Me.PageSettings.Landscape = False
        Me.PageSettings.Margins = New Telerik.Reporting.Drawing.MarginsU(Telerik.Reporting.Drawing.Unit.Cm(0.3R), Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.5R), Telerik.Reporting.Drawing.Unit.Cm(0.25R))
        Me.PageSettings.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.SkipBlankPages = False
        StyleRule1.Selectors.AddRange(New Telerik.Reporting.Drawing.ISelector() {New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.TextItemBase)), New Telerik.Reporting.Drawing.TypeSelector(GetType(Telerik.Reporting.HtmlTextBox))})
        StyleRule1.Style.Padding.Left = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        StyleRule1.Style.Padding.Right = Telerik.Reporting.Drawing.Unit.Point(2.0R)
        Me.StyleSheet.AddRange(New Telerik.Reporting.Drawing.StyleRule() {StyleRule1})
        Me.Width = Telerik.Reporting.Drawing.Unit.Cm(20.156R)
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub
End Class
