''' <summary>
''' Renders the reports as the host program does (create, set options, Lang, render) against
''' the rows of AttendanceData, and reads the plain-text layout line by line.
''' </summary>
Public Class ReportTests
    Implements IClassFixture(Of AttendanceData)

    ''' <summary>
    ''' The report is late-bound, so Lang is found at run time on any report class. Lang is called
    ''' before rendering, in the same order Program.Main uses, so the captions and options are in
    ''' place first.
    ''' </summary>
    Private Shared Function Render(report As Object) As String
        report.Lang()
        Dim source As New InstanceReportSource With {.ReportDocument = report}
        Return Text.Encoding.UTF8.GetString(New Processing.ReportProcessor().RenderReport("TXT", source, Nothing).DocumentBytes)
    End Function

    ''' <summary>
    ''' The processor ends every line with a line feed. Trimming it first keeps an empty last entry
    ''' out of the array. A form feed between pages stays at the start of the next page's first
    ''' line.
    ''' </summary>
    Private Shared Function Lines(text As String) As String()
        Return text.TrimEnd(ControlChars.Lf).Split(ControlChars.Lf)
    End Function

    ''' <summary>
    ''' The class is looked up by name in the report assembly, as Program.Main does. An unknown name
    ''' gives Nothing, and the first late-bound call on it then fails.
    ''' </summary>
    Private Shared Function NewReport(name As String) As Object
        Return Activator.CreateInstance(GetType(RalveZa.VELSANIA_Function).Assembly.GetType("RalveZa." & name))
    End Function

    ''' <summary>
    ''' The footer holds the print date and time, which change on every run, and then page
    ''' number/page count. 1/1 therefore means the report fitted on one page.
    ''' </summary>
    Private Const PrintedFooter As String = "^\d\d/[A-Z][a-z]{2}/\d{4} \d\d:\d\d:\d\d \| 1/1$"

    <Fact>
    Public Sub DataTime_ListsEveryPunchGroupedByDate()
        Dim report As New RalveZa.rpt_DataTime With {.GroupNameTree = "= Fields.TimeInoutT", .ShowTxtReport = "12/2026"}
        Dim result = Lines(Render(report))

        ' The rows are inserted out of time order, and the processor keeps the query's order. So
        ' 07:55 coming before 08:00 across two people shows that the report's own query sorts by
        ' time.
        Assert.Equal({
            "รายงานข้อมูลดิบ 12/2026 | รหัสพนักงาน | รหัสบัตรรูด | ชื่อ-นามสกุล | เวลา | สถานะ | รูปแบบสแกน | รหัสเครื่อง",
            "01/12/2026",
            "P002 | C002 | สมหญิง  รักงาน | 07:55 | In | Card | M01 - Front door",
            "P001 | C001 | สมชาย  ใจดี | 08:00 | In | Finger | M01 - Front door",
            "P002 | C002 | สมหญิง  รักงาน | 12:00 | Out | Finger | M02 - ",
            "P002 | C002 | สมหญิง  รักงาน | 17:00 | Out | Finger | M01 - Front door",
            "P001 | C001 | สมชาย  ใจดี | 17:05 | Out | Face | M01 - Front door",
            "02/12/2026",
            "P001 | C001 | สมชาย  ใจดี | 08:10 | In | Finger | M01 - Front door"}, result.Take(result.Length - 1))
        ' The last line is the page footer, checked by pattern because it holds the print time.
        Assert.Matches(PrintedFooter, result.Last())
    End Sub

    <Fact>
    Public Sub TimePerson_GroupsDaysUnderPersonUnderUnit()
        Dim report As New RalveZa.rpt_TimePerson With {.GroupNameTree = "= Fields.Cmb1NameT"}
        Dim result = Lines(Render(report))

        Assert.StartsWith("รายงานข้อมูลดิบ  | รหัสพนักงาน | ชื่อ - นามสกุล | ครั้งที่ 1 | ครั้งที่ 2 |", result(0))
        ' Factory comes before Office because groups follow the order of their first row. Day
        ' lines are cut to their first value, since the rest of those lines are times.
        Assert.Equal({"Factory", "P002 | สมหญิง  รักงาน", "01/12/2026", "Office", "P001 | สมชาย  ใจดี", "01/12/2026", "02/12/2026"},
                     result.Skip(1).Take(result.Length - 2).Select(Function(line) If(line.StartsWith("P"), line, line.Split(" | ")(0))))
        Assert.Matches(PrintedFooter, result.Last())
    End Sub

    <Fact>
    Public Sub TimePerson_PutsTheDaysPunchesInOrderWithTheirCount()
        Dim result = Lines(Render(New RalveZa.rpt_TimePerson))

        ' C002's 17:00 punch was inserted first but is listed third. The count, 3, covers all of
        ' that day's punches, including the M02 one.
        Assert.Contains("01/12/2026 | 07:55 | 12:00 | 17:00 |  |  |  |  |  |  |  | 3", result)
        Assert.Contains("02/12/2026 | 08:10 |  |  |  |  |  |  |  |  |  | 1", result)
    End Sub

    <Fact>
    Public Sub TimePersonAllday_ReadsThePreparedTable()
        ' Only Office appears, because the prepared table holds rows for P001 alone.
        Dim result = Lines(Render(New RalveZa.rpt_TimePersonAllday With {.GroupNameTree = "= Fields.Cmb1NameT"}))

        Assert.Equal({"Office", "P001 | สมชาย  ใจดี",
                      "01/12/2026 | 08:00 | 17:05 |  |  |  |  |  |  |  |  | 2",
                      "02/12/2026 | 08:10 | 12:00 | 17:00 |  |  |  |  |  |  |  | 3"}, result.Skip(1).Take(4))
        ' The six lines are the heading line, the unit, the person, the two days and the footer.
        Assert.Equal(6, result.Length)
    End Sub

    <Fact>
    Public Sub TimeInOut_ShowsFirstAndLastPunchOfEachDay()
        Dim result = Lines(Render(New RalveZa.rpt_TimeInOut))

        Assert.Equal("รายงานข้อมูลดิบ  | รหัสพนักงาน | ชื่อ - นามสกุล | เวลาแรก | เวลาสุดท้าย", result(0))
        ' For C002 on 01/12 the last punch is 17:00, not the 12:00 punch between them.
        Assert.Contains("01/12/2026 | 07:55 | 17:00", result)
        Assert.Contains("01/12/2026 | 08:00 | 17:05", result)
    End Sub

    <Fact>
    Public Sub TimeInOut_LeavesTheLastTimeBlankOnADayWithOnePunch()
        Dim result = Lines(Render(New RalveZa.rpt_TimeInOut))

        ' The single punch leaves the last value empty, so the joined line ends with the
        ' separator.
        Assert.Contains("02/12/2026 | 08:10 | ", result)
    End Sub

    <Fact>
    Public Sub DataTemperature_ListsTemperatureAndMask()
        Dim report As New RalveZa.rpt_DataTemperature With {.GroupNameTree = "= Fields.TimeInoutT"}
        Dim result = Lines(Render(report))

        Assert.Equal("รายงานข้อมูลดิบ  | รหัสพนักงาน | รหัสบัตรรูด | ชื่อ-นามสกุล | เวลา | อุณหภูมิ | Mask | รหัสเครื่อง", result(0))
        Assert.Equal("01/12/2026", result(1))
        Assert.Equal("P002 | C002 | สมหญิง  รักงาน | 07:55 | 36.6 | No | M01 - Front door", result(2))
        ' The ten lines are the heading, 01/12 with its five punches, 02/12 with its one punch,
        ' and the footer.
        Assert.Equal(10, result.Length)
    End Sub

    ' Every report's handlers switch the headings and the names to English; no Thai text and no
    ' expression text is left.
    <Theory>
    <InlineData("rpt_DataTime", "Report DataTime Dec | Personnel ID | Personnel Card | Personnel Name | Time | Status | Verification | Device name")>
    <InlineData("rpt_TimePerson", "Report DataTime Dec | Personnel ID | Personnel Name | Time1 | Time2 | Time3 | Time4 | Time5 | Time6 | Time7 | Time8 | Time9 | Time10 | Total")>
    <InlineData("rpt_TimePersonAllday", "Report DataTime Dec | Personnel ID | Personnel Name | Time1 | Time2 | Time3 | Time4 | Time5 | Time6 | Time7 | Time8 | Time9 | Time10 | Total")>
    <InlineData("rpt_TimeInOut", "Report DataTime Dec | Personnel ID | Personnel Name | First In | Last Out")>
    <InlineData("rpt_DataTemperature", "Report DataTime Dec | Personnel ID | Personnel Card | Personnel Name | Time | Temperature | Mask | Device name")>
    Public Sub AnyLanguageButThai_GivesEnglishHeadingsAndNames(name As String, headings As String)
        Dim report = NewReport(name)
        ' ShowLang is set before Render because Lang reads it there. The range U+0E00 to U+0E7F
        ' checked below is the Thai Unicode block.
        report.ConfigReport.ShowLang = "E"
        report.ShowTxtReport = "Dec"
        Dim text = Render(report)

        Assert.Equal(headings, Lines(text)(0))
        ' The first name and last name are joined with two spaces.
        Assert.Contains("Somchai  Jaidee", text)
        Assert.DoesNotContain("Fields.", text)
        Assert.DoesNotMatch("[\u0E00-\u0E7F]", text)
    End Sub

    <Fact>
    Public Sub ShowDetailFalse_PrintsOnlyTheGroupHeaders()
        Dim report As New RalveZa.rpt_DataTime With {.GroupNameTree = "= Fields.TimeInoutT", .ShowDetail = False}
        Dim result = Lines(Render(report))

        ' With the detail hidden, only the date headers remain between the heading line and the
        ' footer.
        Assert.Equal({"01/12/2026", "02/12/2026"}, result.Skip(1).Take(result.Length - 2))
    End Sub

    ' The outer group header is hidden in the designer and shown again only with ShowGroupCm1.
    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub ShowGroupCm1_ShowsOrHidesTheUnitHeader(show As Boolean)
        Dim report As New RalveZa.rpt_TimeInOut With {.GroupNameTree = "= Fields.Cmb1NameT", .ShowGroupCm1 = show}
        Dim result = Lines(Render(report))

        ' Contains on the array compares whole lines, so "Office" matches only the unit header
        ' line itself.
        Assert.Equal(show, result.Contains("Office"))
        Assert.Equal(show, result.Contains("Factory"))
        Assert.Contains("P001 | สมชาย  ใจดี", result)
    End Sub

    ' rpt_TimePerson hides the group footer that breaks the page, and the break still applies.
    <Theory>
    <InlineData("rpt_DataTime")>
    <InlineData("rpt_TimePerson")>
    Public Sub GroupCm1_NewPageAfter_GivesOnePagePerOuterGroup(name As String)
        Dim report = NewReport(name)
        report.GroupNameTree = "= Fields.Cmb1NameT"
        report.GroupCm1_NewPageAfter = True
        ' The text is split into pages at form feeds first, and then each page is split into
        ' lines.
        Dim pages = Render(report).Split(ControlChars.FormFeed).Select(AddressOf Lines).ToList()

        Assert.Equal(2, pages.Count)
        Assert.Equal("Factory", pages(0)(1))
        ' The footer's page count is the total number of pages, so the two pages end in 1/2 and
        ' 2/2.
        Assert.EndsWith("| 1/2", pages(0).Last())
        Assert.Equal("Office", pages(1)(1))
        Assert.EndsWith("| 2/2", pages(1).Last())
        Assert.DoesNotContain("Office", pages(0))
    End Sub

    <Theory>
    <InlineData("rpt_DataTime")>
    <InlineData("rpt_TimePerson")>
    <InlineData("rpt_TimeInOut")>
    <InlineData("rpt_DataTemperature")>
    Public Sub UseSecound_PrintsTimesWithSeconds(name As String)
        Dim report = NewReport(name)
        report.UseSecound = True
        Dim text = Render(report)

        ' 08:00:15 and 17:05:30 are C001's punches that carry seconds.
        Assert.Contains("08:00:15", text)
        Assert.Contains("17:05:30", text)
        ' A time printed as hh:mm after a separator, followed by a space or the line end, would
        ' mean some time lost its seconds. The footer's time does not follow a separator, so it is
        ' not matched.
        Assert.DoesNotMatch("\| \d\d:\d\d( |$)", text)
    End Sub

    <Fact>
    Public Sub Label_Text_ReadsTheCaptionForTheLanguageOrRaises()
        Dim config As New RalveZa.VELSANIA_Function With {.ShowLang = "E"}

        ' This expects the test config's appSettings to hold key lblTitle.E with the text
        ' Attendance and to have no lblTitle.T key.
        Assert.Equal("Attendance", config.Label_Text(New TextBox With {.Name = "lblTitle"}))
        config.ShowLang = "T"
        Assert.Throws(Of KeyNotFoundException)(Sub() config.Label_Text(New TextBox With {.Name = "lblTitle"}))
    End Sub
End Class
