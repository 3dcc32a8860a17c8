' Builds a report of time and temperature records whose grouping, detail visibility and header
' language are set through public fields before rendering. When the report binds its data, it
' takes the connection string from ConfigReport and then calls ShowGroupReport, so the fields must
' be set before that moment. Page-header and detail binding handlers switch the header captions
' and per-row names to English whenever ConfigReport.ShowLang is not "T". Option Compare Text
' makes these string comparisons case-insensitive, so "t" counts as "T".
Option Compare Text

Partial Public Class rpt_DataTemperature
    Inherits Telerik.Reporting.Report
    Const CodeReport As String = "R005"
    Public ShowDetail As Boolean = True
    Public ShowGroupCm1 As Boolean = True
    Public ShowTxtReport As String = ""
    Public ConfigReport As New VELSANIA_Function
    ''' <summary>
    ''' Grouping expression and group caption, applied together by ShowGroupReport.
    ''' </summary>
    Public GroupNameTree As String = " "
    Public GroupCm1_NewPageAfter As Boolean = False
    Public ckCase As Integer = 0
    ''' <summary>
    ''' When True, the time column is formatted with seconds.
    ''' </summary>
    Public UseSecound As Boolean = False

    Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Each hidden section is also given zero height so it takes no space on the page.
    ''' </summary>
    Public Sub ShowGroupReport()
        Me.Culture = New System.Globalization.CultureInfo("en-US")
        If ShowGroupCm1 = False Then
            Me.groupHeaderSection.Visible = False
            Me.groupHeaderSection.Height = New Telerik.Reporting.Drawing.Unit(0)
            Me.groupFooterSection.Height = New Telerik.Reporting.Drawing.Unit(0)
        Else
            Me.groupHeaderSection.Visible = True
        End If
        ' The footer page break is only ever turned on here, never reset.
        If GroupCm1_NewPageAfter = True Then
            Me.groupFooterSection.PageBreak = Telerik.Reporting.PageBreak.After
        End If
        ' Replaces the designer's first grouping with GroupNameTree. This needs group 0 to hold at
        ' least one grouping, and any further groupings stay ahead of the new one.
        Me.Groups(0).Groupings.RemoveAt(0)
        Me.Groups(0).Groupings.Add(GroupNameTree)

        Me.Groups(0).DocumentMapText = GroupNameTree

        Me.txtGroup.Value = GroupNameTree
        If UseSecound = True Then
            ' For example, 8:05:09 shows as 08:05:09 instead of the designer's format.
            Me.TextBox7.Format = "{0:HH:mm:ss}"
        End If
        If ShowDetail = False Then
            Me.detail.Visible = False
            Me.detail.Height = New Telerik.Reporting.Drawing.Unit(0)
        Else
            Me.detail.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Runs just before the report fetches data, so the connection and layout settings are taken
    ''' from the fields as they are at that point.
    ''' </summary>
    Private Sub rpt_DataTime_ItemDataBinding(sender As Object, e As System.EventArgs) Handles Me.ItemDataBinding
        Me.DataSource.ConnectionString = ConfigReport.SQL_Connection

        Me.ShowGroupReport()
    End Sub

    ''' <summary>
    ''' Changes the report definition rather than processed items, so it must run before rendering
    ''' to take effect.
    ''' </summary>
    Public Sub Lang()
        If ConfigReport.ShowLang <> "T" Then
            txtPersonCodeH.Value = "PersonCode"
            txtPersonCardIDH.Value = "PersonCard"
            txtnameH.Value = "Name"
            txtTimeH.Value = "Time"
            txtMachCodeH.Value = "MachCode"
            Txt_ReportName.Value = "Report DataTime " & ShowTxtReport
            ' An expression that joins the English first and last names with two spaces.
            txtnname.Value = "=Fields.FnameE+'  '+ Fields.LnameE"
            txtTempH.Value = "Temperature"
        End If

    End Sub
    ''' <summary>
    ''' Looks only at the direct children of x. Textboxes whose name starts with "lbl" in any case
    ''' get their text from ConfigReport.Label_Text, and any exception leaves the existing text
    ''' unchanged.
    ''' </summary>
    Private Sub SetLabel(x As Telerik.Reporting.ReportItemBase)
        For Each i As Telerik.Reporting.ReportItemBase In x.Items

            If TypeOf i Is Telerik.Reporting.TextBox Then
                If DirectCast(i, Telerik.Reporting.TextBox).Name.ToLower.StartsWith("lbl") Then
                    Try
                        DirectCast(i, Telerik.Reporting.TextBox).Value = ConfigReport.Label_Text(DirectCast(i, Telerik.Reporting.TextBox))
                    Catch ex As Exception

                    End Try
                End If
            End If
        Next
    End Sub


    ''' <summary>
    ''' Runs for each rendered page header and edits the processing items, so the title is set again
    ''' on every page.
    ''' </summary>
    Private Sub pageHeaderSection1_ItemDataBinding(sender As System.Object, e As System.EventArgs) Handles pageHeaderSection1.ItemDataBinding
        Dim CurrentPageSection As Telerik.Reporting.Processing.PageSection = TryCast(sender, Telerik.Reporting.Processing.PageSection)
        Dim Txt_ReportName As Telerik.Reporting.Processing.TextBox = CType(Telerik.Reporting.Processing.ElementTreeHelper.GetChildByName(CurrentPageSection, "Txt_ReportName"), Telerik.Reporting.Processing.TextBox)
        ' The Thai title is set first and then overwritten below when English is selected.
        Txt_ReportName.Value = "รายงานข้อมูลดิบ " & ShowTxtReport
        If ConfigReport.ShowLang <> "T" Then
            Txt_ReportName.Value = "Report DataTime " & ShowTxtReport
            Dim txtPersonCodeH As Telerik.Reporting.Processing.TextBox = CType(Telerik.Reporting.Processing.ElementTreeHelper.GetChildByName(CurrentPageSection, "txtPersonCodeH"), Telerik.Reporting.Processing.TextBox)
            Dim txtPersonCardIDH As Telerik.Reporting.Processing.TextBox = CType(Telerik.Reporting.Processing.ElementTreeHelper.GetChildByName(CurrentPageSection, "txtPersonCardIDH"), Telerik.Reporting.Processing.TextBox)
            Dim txtnameH As Telerik.Reporting.Processing.TextBox = CType(Telerik.Reporting.Processing.ElementTreeHelper.GetChildByName(CurrentPageSection, "txtnameH"), Telerik.Reporting.Processing.TextBox)
            Dim txtTimeH As Telerik.Reporting.Processing.TextBox = CType(Telerik.Reporting.Processing.ElementTreeHelper.GetChildByName(CurrentPageSection, "txtTimeH"), Telerik.Reporting.Processing.TextBox)
            Dim txtTempH As Telerik.Reporting.Processing.TextBox = CType(Telerik.Reporting.Processing.ElementTreeHelper.GetChildByName(CurrentPageSection, "txtTempH"), Telerik.Reporting.Processing.TextBox)
            Dim txtMachCodeH As Telerik.Reporting.Processing.TextBox = CType(Telerik.Reporting.Processing.ElementTreeHelper.GetChildByName(CurrentPageSection, "txtMachCodeH"), Telerik.Reporting.Processing.TextBox)

            txtPersonCodeH.Value = "Personnel ID"
            txtPersonCardIDH.Value = "Personnel Card"
            txtnameH.Value = "Personnel Name"
            txtTimeH.Value = "Time"
            txtTempH.Value = "Temperature"
            txtMachCodeH.Value = "Device name"
        End If


    End Sub

    ''' <summary>
    ''' Runs once per detail row. It replaces the name with the row's FnameE and LnameE, so the
    ''' values X and Y give "X  Y".
    ''' </summary>
    Private Sub detail_ItemDataBinding(sender As System.Object, e As System.EventArgs) Handles detail.ItemDataBinding
        If ConfigReport.ShowLang <> "T" Then
            Dim detail As Telerik.Reporting.Processing.DetailSection = TryCast(sender, Telerik.Reporting.Processing.DetailSection)
            Dim txtnname As Telerik.Reporting.Processing.TextBox = CType(Telerik.Reporting.Processing.ElementTreeHelper.GetChildByName(detail, "txtnname"), Telerik.Reporting.Processing.TextBox)
            txtnname.Value = detail.DataObject("FnameE") & "  " & detail.DataObject("LnameE")
        End If

    End Sub

    ''' <summary>
    ''' The print date shown comes entirely from ConfigReport.GET_DatePrint.
    ''' </summary>
    Private Sub TxtDatePrint_ItemDataBinding(sender As System.Object, e As System.EventArgs) Handles TxtDatePrint.ItemDataBinding
        Dim textBox As Telerik.Reporting.Processing.TextBox = DirectCast(sender, Telerik.Reporting.Processing.TextBox)
        textBox.Value = ConfigReport.GET_DatePrint
    End Sub


End Class
