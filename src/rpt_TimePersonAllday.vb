' Renders a Telerik report of per-person time entries (ten time columns plus a total), grouped by
' an expression the caller supplies. The caller sets the public fields before rendering; when the
' report binds its data, it takes its connection string from ConfigReport and calls
' ShowGroupReport to apply grouping, visibility and page breaks. Binding handlers on the page
' header and group header relabel the processed text boxes in English unless ConfigReport.ShowLang
' is "T". Option Compare Text makes that comparison case-insensitive, so "t" also keeps the
' default labels.
Option Compare Text
Imports System.Windows.Forms
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Imports Telerik.Reporting.Processing
Partial Public Class rpt_TimePersonAllday
    Inherits Telerik.Reporting.Report

    Private Const CodeReport As String = "R003"

    ''' <summary>
    ''' When False, the detail section is hidden and collapsed to zero height, leaving only group
    ''' headers and footers.
    ''' </summary>
    Public ShowDetail As Boolean = True
    Public ShowGroupCm1 As Boolean = True
    Public ShowTxtReport As String = ""
    Public ConfigReport As New VELSANIA_Function
    ''' <summary>
    ''' Grouping expression, also used as the document map text and as TextBox1's value.
    ''' </summary>
    Public GroupNameTree As String = " "
    ''' <summary>
    ''' Only ever adds a page break after the group footer; False leaves the designer's setting
    ''' unchanged.
    ''' </summary>
    Public GroupCm1_NewPageAfter As Boolean = False
    Public ds As New DataSet
    Public ckCase As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Runs on every report binding, so it must give the same result when repeated.
    ''' </summary>
    Public Sub ShowGroupReport()
        Me.Culture = New System.Globalization.CultureInfo("en-US")
        If Not ShowGroupCm1 Then
            Me.groupHeaderSection.Visible = False
            ' Zero height as well as hidden, so the hidden header leaves no blank space; the
            ' footer is shrunk but its visibility is not changed.
            Me.groupHeaderSection.Height = New Telerik.Reporting.Drawing.Unit(0)
            Me.groupFooterSection.Height = New Telerik.Reporting.Drawing.Unit(0)
        Else
            Me.groupHeaderSection.Visible = True
        End If
        If GroupCm1_NewPageAfter Then
            Me.groupFooterSection.PageBreak = Telerik.Reporting.PageBreak.After
        End If

        ' Assumes the designer left at least one grouping in Groups(0); it is replaced by
        ' GroupNameTree, so repeated calls still leave exactly one grouping.
        Me.Groups(0).Groupings.RemoveAt(0)
        Me.Groups(0).Groupings.Add(GroupNameTree)
        Me.Groups(0).DocumentMapText = GroupNameTree
        Me.TextBox1.Value = GroupNameTree
        If Not ShowDetail Then
            Me.detail.Visible = False
            Me.detail.Height = New Telerik.Reporting.Drawing.Unit(0)
        Else
            Me.detail.Visible = True
        End If
    End Sub

    Private Sub rpt_Person_ItemDataBinding(sender As Object, e As EventArgs) Handles Me.ItemDataBinding
        ' The connection must be set here, before the data source runs its query, so ConfigReport
        ' has to be ready before rendering starts.
        Me.DataSource.ConnectionString = ConfigReport.SQL_Connection
        ShowGroupReport()
    End Sub
    ''' <summary>
    ''' Changes the report definition rather than processed items, so it only takes effect if called
    ''' before processing; txtnameG becomes an expression that joins the English first and last
    ''' names.
    ''' </summary>
    Public Sub Lang()
        If Not ConfigReport.ShowLang = "T" Then
            txtnameG.Value = "=Fields.FnameE+'  '+ Fields.LnameE"
            txtPersonCodeH.Value = "PersonCode"
            txtnameH.Value = "Name"
            txtTotalH.Value = "Amount"
            Txt_ReportName.Value = "Report DataTime " + ShowTxtReport

            txtT1.Value = "Time1"
            txtT2.Value = "Time2"
            txtT3.Value = "Time3"
            txtT4.Value = "Time4"
            txtT5.Value = "Time5"
            txtT6.Value = "Time6"
            txtT7.Value = "Time7"
            txtT8.Value = "Time8"
            txtT9.Value = "Time9"
            txtT10.Value = "Time10"

        End If
    End Sub

    ''' <summary>
    ''' Scans only the direct children of x, without recursing, and picks text boxes whose names
    ''' start with "lbl" in any case. A failing Label_Text call is swallowed, so that box keeps its
    ''' design-time text.
    ''' </summary>
    Private Sub SetLabel(ByVal x As Telerik.Reporting.ReportItemBase)
        For Each c As Telerik.Reporting.ReportItemBase In x.Items
            If TypeOf c Is Telerik.Reporting.TextBox Then
                If DirectCast(c, Telerik.Reporting.TextBox).Name.ToLower.StartsWith("lbl") Then
                    Try
                        DirectCast(c, Telerik.Reporting.TextBox).Value = ConfigReport.Label_Text(DirectCast(c, Telerik.Reporting.TextBox))
                    Catch ex As Exception
                    End Try

                End If
            End If
        Next
    End Sub


    Private Sub pageHeaderSection1_ItemDataBinding(sender As Object, e As EventArgs) Handles pageHeaderSection1.ItemDataBinding
        Dim pageSection = TryCast(sender, Processing.PageSection)
        Dim Txt_ReportName = DirectCast(ElementTreeHelper.GetChildByName(pageSection, "Txt_ReportName"), Processing.TextBox)
        ' The default title is set first and is overwritten below when English is chosen.
        Txt_ReportName.Value = "รายงานข้อมูลดิบ " + ShowTxtReport
        If Not ConfigReport.ShowLang = "T" Then
            Txt_ReportName.Value = "Report DataTime " + ShowTxtReport
            ' The page header is processed per page, so its captions must be changed on these
            ' processed instances; changing the definition here would not reach the rendered
            ' output.
            Dim txtPersonCodeH = DirectCast(ElementTreeHelper.GetChildByName(pageSection, "txtPersonCodeH"), Processing.TextBox)
            Dim txtnameH = DirectCast(ElementTreeHelper.GetChildByName(pageSection, "txtnameH"), Processing.TextBox)
            Dim txtT1 = DirectCast(ElementTreeHelper.GetChildByName(pageSection, "txtT1"), Processing.TextBox)
            Dim txtT2 = DirectCast(ElementTreeHelper.GetChildByName(pageSection, "txtT2"), Processing.TextBox)
            Dim txtT3 = DirectCast(ElementTreeHelper.GetChildByName(pageSection, "txtT3"), Processing.TextBox)
            Dim txtT4 = DirectCast(ElementTreeHelper.GetChildByName(pageSection, "txtT4"), Processing.TextBox)
            Dim txtT5 = DirectCast(ElementTreeHelper.GetChildByName(pageSection, "txtT5"), Processing.TextBox)
            Dim txtT6 = DirectCast(ElementTreeHelper.GetChildByName(pageSection, "txtT6"), Processing.TextBox)
            Dim txtT7 = DirectCast(ElementTreeHelper.GetChildByName(pageSection, "txtT7"), Processing.TextBox)
            Dim txtT8 = DirectCast(ElementTreeHelper.GetChildByName(pageSection, "txtT8"), Processing.TextBox)
            Dim txtT9 = DirectCast(ElementTreeHelper.GetChildByName(pageSection, "txtT9"), Processing.TextBox)
            Dim txtT10 = DirectCast(ElementTreeHelper.GetChildByName(pageSection, "txtT10"), Processing.TextBox)
            Dim txtTotalH = DirectCast(ElementTreeHelper.GetChildByName(pageSection, "txtTotalH"), Processing.TextBox)

            txtPersonCodeH.Value = "Personnel ID"
            txtnameH.Value = "Personnel Name"
            txtT1.Value = "Time1"
            txtT2.Value = "Time2"
            txtT3.Value = "Time3"
            txtT4.Value = "Time4"
            txtT5.Value = "Time5"
            txtT6.Value = "Time6"
            txtT7.Value = "Time7"
            txtT8.Value = "Time8"
            txtT9.Value = "Time9"
            txtT10.Value = "Time10"
            txtTotalH.Value = "Total"

        End If


    End Sub

    Private Sub TxtDatePrint_ItemDataBinding(sender As Object, e As EventArgs) Handles TxtDatePrint.ItemDataBinding
        Dim textBox = DirectCast(sender, Processing.TextBox)
        ' Filled in each time the text box binds, so every page shows the value returned by
        ' GET_DatePrint.
        textBox.Value = ConfigReport.GET_DatePrint()

    End Sub

    Private Sub groupHeaderSection1_ItemDataBinding(sender As Object, e As EventArgs) Handles groupHeaderSection1.ItemDataBinding
        If Not ConfigReport.ShowLang = "T" Then
            Dim groupSection = TryCast(sender, Processing.GroupSection)

            Dim txtnameG = DirectCast(ElementTreeHelper.GetChildByName(groupSection, "txtnameG"), Processing.TextBox)
            ' Reads FnameE and LnameE from the group's current data row and joins them with two
            ' spaces; in Thai mode the design-time expression stays in place.
            txtnameG.Value = groupSection.DataObject("FnameE") & "  " & groupSection.DataObject("LnameE")
        End If

    End Sub
End Class
