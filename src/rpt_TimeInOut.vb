' Renders a Telerik report of personnel first and last times, driven by public fields that callers
' set before the report binds. On each report ItemDataBinding, the connection string is taken from
' ConfigReport and ShowGroupReport applies the grouping, section visibility and time format from
' those fields. Separate binding handlers for the page header and group header switch titles,
' column captions and names to English whenever ShowLang is not "T", and fill in the print date.
Option Compare Text
Partial Public Class rpt_TimeInOut
    Inherits Telerik.Reporting.Report
    Private Const CodeReport As String = "R004"
    Public ShowDetail As Boolean = True
    Public ShowGroupCm1 As Boolean = True
    Public ShowTxtReport As String = ""
    Public ConfigReport As New VELSANIA_Function
    ''' <summary>
    ''' Serves three roles in ShowGroupReport: the grouping expression, the document map text and
    ''' the TextBox1 value.
    ''' </summary>
    Public GroupNameTree As String = " "
    Public GroupCm1_NewPageAfter As Boolean = False
    Public ds As New DataSet
    Public ckCase As Integer = 0
    ''' <summary>
    ''' When True, TextBox8 and TextBox9 show seconds; otherwise they keep whatever format the
    ''' designer gave them.
    ''' </summary>
    Public UseSecound As Boolean = False
    Public Sub New()
        InitializeComponent()
    End Sub
    Public Sub ShowGroupReport()
        '---------- Group 1 ----------------------------------
        Me.Culture = New System.Globalization.CultureInfo("en-US")
        ' Hiding the header and zeroing both heights keeps an empty band from taking space. The
        ' footer is only shrunk, not hidden.
        If ShowGroupCm1 = False Then
            groupHeaderSection.Visible = False
            groupHeaderSection.Height = New Telerik.Reporting.Drawing.Unit(0.0R)
            groupFooterSection.Height = New Telerik.Reporting.Drawing.Unit(0.0R)
        Else
            groupHeaderSection.Visible = True
        End If
        If GroupCm1_NewPageAfter = True Then
            Me.groupFooterSection.PageBreak = Telerik.Reporting.PageBreak.After
        End If
        '-----------------------------------------
        Me.Groups.Item(0).Groupings.RemoveAt(0)
        ' The grouping removed just above is replaced with GroupNameTree. RemoveAt(0) needs at
        ' least one grouping to already exist in the first group.
        Me.Groups.Item(0).Groupings.Add(GroupNameTree)
        Me.Groups.Item(0).DocumentMapText = GroupNameTree

        Me.TextBox1.Value = GroupNameTree
        If UseSecound = True Then
            ' Example: a time of 8:05:30 prints as 08:05:30.
            Me.TextBox8.Format = "{0:HH:mm:ss}"
            Me.TextBox9.Format = "{0:HH:mm:ss}"
        End If
        If ShowDetail = False Then
            Me.detail.Visible = False
            Me.detail.Height = New Telerik.Reporting.Drawing.Unit(0.0R)
        Else
            Me.detail.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' The connection string must be set before the report fetches data, so it is assigned here
    ''' before the grouping is applied.
    ''' </summary>
    Private Sub rpt_Person_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        Me.DataSource.ConnectionString = ConfigReport.SQL_Connection
        ShowGroupReport()

    End Sub

    ''' <summary>
    ''' Changes definition-level values: English captions, and a name expression that joins FnameE
    ''' and LnameE with two spaces.
    ''' </summary>
    Public Sub Lang()
        If ConfigReport.ShowLang <> "T" Then
            txtnameG.Value = "=Fields.FnameE+'  '+ Fields.LnameE"

            txtPersonCodeH.Value = "PersonCode"
            txtnameH.Value = "Name"

            Me.Txt_ReportName.Value = "Report DataTime " & ShowTxtReport

            txtT1H.Value = "First Time"
            txtT2H.Value = "Last Time"
        End If
    End Sub
    ''' <summary>
    ''' Checks only the direct children of x. Text boxes whose names start with "lbl"
    ''' (case-insensitive) get their text from Label_Text. Any exception is swallowed, so that label
    ''' keeps its existing text.
    ''' </summary>
    Private Sub SetLabel(x As Telerik.Reporting.ReportItemBase)
        For Each s In x.Items
            If TypeOf (s) Is Telerik.Reporting.TextBox Then
                If s.Name.ToLower.StartsWith("lbl") Then
                    Try
                        CType(s, Telerik.Reporting.TextBox).Value = ConfigReport.Label_Text(CType(s, Telerik.Reporting.TextBox))
                    Catch ex As Exception
                    End Try
                End If
            End If
        Next
    End Sub

    Private Sub pageHeaderSection1_ItemDataBinding(sender As Object, e As EventArgs) Handles pageHeaderSection1.ItemDataBinding
        Dim pageSection As Telerik.Reporting.Processing.PageSection = TryCast(sender, Telerik.Reporting.Processing.PageSection)
        ' Looks up the processed text boxes by name inside this page section instance, so the
        ' changes affect the rendered output.
        Dim Txt_ReportName As Telerik.Reporting.Processing.TextBox = Telerik.Reporting.Processing.ElementTreeHelper.GetChildByName(pageSection, "Txt_ReportName")
        Txt_ReportName.Value = "รายงานข้อมูลดิบ " & ShowTxtReport
        ' Any language code other than "T" replaces the default title and all four column captions
        ' with English text.
        If ConfigReport.ShowLang <> "T" Then
            Txt_ReportName.Value = "Report DataTime " & ShowTxtReport

            Dim txtPersonCodeH As Telerik.Reporting.Processing.TextBox = Telerik.Reporting.Processing.ElementTreeHelper.GetChildByName(pageSection, "txtPersonCodeH")
            Dim txtnameH As Telerik.Reporting.Processing.TextBox = Telerik.Reporting.Processing.ElementTreeHelper.GetChildByName(pageSection, "txtnameH")
            Dim txtT1H As Telerik.Reporting.Processing.TextBox = Telerik.Reporting.Processing.ElementTreeHelper.GetChildByName(pageSection, "txtT1H")
            Dim txtT2H As Telerik.Reporting.Processing.TextBox = Telerik.Reporting.Processing.ElementTreeHelper.GetChildByName(pageSection, "txtT2H")

            txtPersonCodeH.Value = "Personnel ID"
            txtnameH.Value = "Personnel Name"
            txtT1H.Value = "First In"
            txtT2H.Value = "Last Out"
        End If

    End Sub

    Private Sub TxtDatePrint_ItemDataBinding(sender As Object, e As EventArgs) Handles TxtDatePrint.ItemDataBinding
        Dim PrintDate As Telerik.Reporting.Processing.TextBox = CType(sender, Telerik.Reporting.Processing.TextBox)
        ' GET_DatePrint supplies the printed date at bind time.
        PrintDate.Value = ConfigReport.GET_DatePrint()
    End Sub

    Private Sub groupHeaderSection1_ItemDataBinding(sender As Object, e As EventArgs) Handles groupHeaderSection1.ItemDataBinding
        If ConfigReport.ShowLang <> "T" Then
            Dim groupSection As Telerik.Reporting.Processing.GroupSection = TryCast(sender, Telerik.Reporting.Processing.GroupSection)
            Dim txtnameG As Telerik.Reporting.Processing.TextBox = Telerik.Reporting.Processing.ElementTreeHelper.GetChildByName(groupSection, "txtnameG")
            ' Reads the English name fields from the group's current data object, joined by two
            ' spaces to match the name expression in Lang.
            txtnameG.Value = groupSection.DataObject("FnameE") & "  " & groupSection.DataObject("LnameE")
        End If
    End Sub
End Class
