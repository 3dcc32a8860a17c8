' Builds a Telerik report of time records whose layout the caller sets through public fields
' before rendering. When the report binds, ItemDataBinding sets the connection string from
' ConfigReport and then calls ShowGroupReport, which applies those fields to sections, grouping
' and formats. Binding handlers for the page header, detail rows and print date then set runtime
' text, and they switch to English captions whenever ConfigReport.ShowLang differs from "T". With
' Option Compare Text, that test is case-insensitive, so "t" also keeps the default captions.
Option Compare Text
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Public Class rpt_DataTime
    Inherits Telerik.Reporting.Report
    Private Const CodeReport As String = "R001"
    ''' <summary>
    ''' ShowGroupReport reads these flags each time the report binds, so set them before rendering.
    ''' </summary>
    Public ShowDetail As Boolean = True
    Public ShowGroupCm1 As Boolean = True
    Public ShowTxtReport As String = ""
    Public ConfigReport As New RalveZa.VELSANIA_Function
    ''' <summary>
    ''' Used as the grouping expression, the document map text and the group caption.
    ''' </summary>
    Public GroupNameTree As String = " "
    Public GroupCm1_NewPageAfter As Boolean = False
    Public ckCase As Integer = 0
    Public UseTemp As Boolean = False
    Public UseSecound As Boolean = False
    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub ShowGroupReport()
        ' Fixes en-US formatting for dates and numbers no matter what the host culture is.
        Me.Culture = New System.Globalization.CultureInfo("en-US")
        If ShowGroupCm1 = False Then
            Me.groupHeaderSection.Visible = False
            ' Zero heights remove the space the hidden group bands would take. The footer is
            ' shrunk but stays visible.
            Me.groupHeaderSection.Height = New Telerik.Reporting.Drawing.Unit(0.0)
            Me.groupFooterSection.Height = New Telerik.Reporting.Drawing.Unit(0.0)
        Else
            Me.groupHeaderSection.Visible = True
        End If
        If GroupCm1_NewPageAfter = True Then
            ' The page break is only ever set to After here and is never reset, so turning the
            ' flag back off on the same instance keeps the break.
            Me.groupFooterSection.PageBreak = PageBreak.After
        End If
        ' Replaces the first grouping rather than adding one, so the grouping count stays the same
        ' across repeated bindings. Groups(0) must already hold at least one grouping, or RemoveAt
        ' throws.
        Me.Groups(0).Groupings.RemoveAt(0)
        Me.Groups(0).Groupings.Add(GroupNameTree)
        Me.Groups(0).DocumentMapText = GroupNameTree
        txtGroup.Value = GroupNameTree
        If UseSecound = True Then
            ' Adds seconds in 24-hour form, so 2:05:09 PM shows as 14:05:09.
            TextBox7.Format = "{0:HH:mm:ss}"
        End If

        If ShowDetail = False Then
            Me.detail.Visible = False
            Me.detail.Height = New Telerik.Reporting.Drawing.Unit(0.0)
        Else
            Me.detail.Visible = True
        End If
    End Sub
    Private Sub rpt_DataTime_ItemDataBinding(sender As Object, e As System.EventArgs) Handles Me.ItemDataBinding
        ' DataSource is late-bound, so it must be an object that has a ConnectionString property.
        ' The connection string is set before the layout is applied.
        Me.DataSource.ConnectionString = ConfigReport.SQL_Connection
        Call ShowGroupReport()
    End Sub
    Sub Lang()
        ' Changes the definition items, not the processed ones, so it must run before rendering to
        ' take effect. A value starting with "=" is an expression: for FnameE "Ann" and LnameE
        ' "Lee", it gives "Ann  Lee".
        If ConfigReport.ShowLang <> "T" Then
            Me.txtPersonCodeH.Value = "PersonCode"
            Me.txtPersonCardIDH.Value = "PersonCard"
            Me.txtnameH.Value = "Name"
            Me.txtTimeH.Value = "Time"
            Me.txtVerifyH.Value = "VerifyMode"
            Me.txtMachCodeH.Value = "Machine"
            Me.txtInoutH.Value = "InoutMode"
            Txt_ReportName.Value = "Report DataTime " + ShowTxtReport
            Me.txtnname.Value = "=Fields.FnameE+'  '+ Fields.LnameE"
        End If
    End Sub

    ''' <summary>
    ''' Checks only the direct children of x and does not go into nested containers. A name such as
    ''' "LblTitle" matches because the test is done on the lowered name.
    ''' </summary>
    Private Sub SetLabel(ByVal x As Telerik.Reporting.ReportItemBase)
        For Each item As Telerik.Reporting.ReportItemBase In x.Items
            If TypeOf item Is Telerik.Reporting.TextBox Then
                If CType(item, Telerik.Reporting.TextBox).Name.ToLower.StartsWith("lbl") = True Then
                    Try
                        CType(item, Telerik.Reporting.TextBox).Value = ConfigReport.Label_Text(CType(item, Telerik.Reporting.TextBox))
                    Catch ex As Exception
                    End Try

                End If

            End If

        Next
    End Sub
    Private Sub rpt_DataTime_ItemDataBound(sender As Object, e As System.EventArgs) Handles Me.ItemDataBound

    End Sub


    Private Sub pageHeaderSection1_ItemDataBinding(sender As Object, e As EventArgs) Handles pageHeaderSection1.ItemDataBinding
        ' Works on the processed copy of the header for each rendered page, so these values
        ' replace the designer captions and any captions set by Lang.
        Dim pageSection As Telerik.Reporting.Processing.PageSection = TryCast(sender, Telerik.Reporting.Processing.PageSection)
        ' If no child has this name, the cast gives Nothing, and setting Value then throws.
        Dim Txt_ReportName As Telerik.Reporting.Processing.TextBox = DirectCast(Telerik.Reporting.Processing.ElementTreeHelper.GetChildByName(pageSection, "Txt_ReportName"), Telerik.Reporting.Processing.TextBox)
        Txt_ReportName.Value = "รายงานข้อมูลดิบ " + ShowTxtReport
        If ConfigReport.ShowLang <> "T" Then
            Txt_ReportName.Value = "Report DataTime " + ShowTxtReport
            Dim TxtPersonCodeH As Telerik.Reporting.Processing.TextBox = DirectCast(Telerik.Reporting.Processing.ElementTreeHelper.GetChildByName(pageSection, "txtPersonCodeH"), Telerik.Reporting.Processing.TextBox)
            Dim txtPersonCardIDH As Telerik.Reporting.Processing.TextBox = DirectCast(Telerik.Reporting.Processing.ElementTreeHelper.GetChildByName(pageSection, "txtPersonCardIDH"), Telerik.Reporting.Processing.TextBox)
            Dim txtnameH As Telerik.Reporting.Processing.TextBox = DirectCast(Telerik.Reporting.Processing.ElementTreeHelper.GetChildByName(pageSection, "txtnameH"), Telerik.Reporting.Processing.TextBox)
            Dim txtTimeH As Telerik.Reporting.Processing.TextBox = DirectCast(Telerik.Reporting.Processing.ElementTreeHelper.GetChildByName(pageSection, "txtTimeH"), Telerik.Reporting.Processing.TextBox)
            Dim txtInoutH As Telerik.Reporting.Processing.TextBox = DirectCast(Telerik.Reporting.Processing.ElementTreeHelper.GetChildByName(pageSection, "txtInoutH"), Telerik.Reporting.Processing.TextBox)
            Dim txtMachCodeH As Telerik.Reporting.Processing.TextBox = DirectCast(Telerik.Reporting.Processing.ElementTreeHelper.GetChildByName(pageSection, "txtMachCodeH"), Telerik.Reporting.Processing.TextBox)
            Dim txtVerifyH As Telerik.Reporting.Processing.TextBox = DirectCast(Telerik.Reporting.Processing.ElementTreeHelper.GetChildByName(pageSection, "txtVerifyH"), Telerik.Reporting.Processing.TextBox)

            TxtPersonCodeH.Value = "Personnel ID"
            txtPersonCardIDH.Value = "Personnel Card"
            txtnameH.Value = "Personnel Name"
            txtTimeH.Value = "Time"
            txtInoutH.Value = "Status"
            txtVerifyH.Value = "Verification"
            txtMachCodeH.Value = "Device name"
        End If
    End Sub
    Private Sub detail_ItemDataBinding(sender As Object, e As EventArgs) Handles detail.ItemDataBinding
        If ConfigReport.ShowLang <> "T" Then
            Dim detailSection As Telerik.Reporting.Processing.DetailSection = TryCast(sender, Telerik.Reporting.Processing.DetailSection)
            Dim txtnname As Telerik.Reporting.Processing.TextBox = DirectCast(Telerik.Reporting.Processing.ElementTreeHelper.GetChildByName(detailSection, "txtnname"), Telerik.Reporting.Processing.TextBox)
            ' Runs once per detail row and builds the name from the row's current data object.
            txtnname.Value = detailSection.DataObject("FnameE") & "  " & detailSection.DataObject("LnameE")
        End If
    End Sub


    Private Sub TxtDatePrint_ItemDataBinding(sender As Object, e As EventArgs) Handles TxtDatePrint.ItemDataBinding
        Dim textBox_TxtDatePrint As Telerik.Reporting.Processing.TextBox = DirectCast(sender, Telerik.Reporting.Processing.TextBox)
        ' Sets the value when the text box binds, so the printed date comes from ConfigReport at
        ' render time.
        textBox_TxtDatePrint.Value = ConfigReport.GET_DatePrint()
    End Sub
End Class
