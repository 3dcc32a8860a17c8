' Configures and fills a Telerik report that lists people with ten time columns and a total. The
' caller sets the public fields before the report binds. When the report starts binding,
' ShowGroupReport reads those fields to take the database connection, regroup the first group,
' adjust section visibility and choose the time format. Separate binding handlers on the page
' header, the group header and the print-date box fill in rendered values. Because of Option
' Compare Text, string comparisons here ignore case, so a ShowLang of "t" counts the same as "T".
Option Compare Text
Imports Telerik.Reporting
Imports Telerik.Reporting.Drawing
Partial Public Class rpt_TimePerson
    Inherits Telerik.Reporting.Report
    Const CodeReport = "R002"
    Public ShowDetail As Boolean = True
    Public ShowGroupCm1 As Boolean = True
    Public ShowTxtReport As String = ""
    Public ConfigReport As New VELSANIA_Function
    ''' <summary>
    ''' Grouping expression that replaces the first group's designed grouping. It is also used as
    ''' that group's document map text and as the value of TextBox1.
    ''' </summary>
    Public GroupNameTree As String = " "
    Public GroupCm1_NewPageAfter As Boolean = False
    Public ds As DataSet = New DataSet()
    Public ckCase As Int32 = 0

    ''' <summary>
    ''' When True, ShowGroupReport switches the ten time boxes to a format that includes seconds.
    ''' </summary>
    Public UseSecound As Boolean = False
    Public Sub New()
        InitializeComponent()
    End Sub
    ''' <summary>
    ''' Runs from the report's ItemDataBinding, so every public field it reads must be set before
    ''' rendering. Hidden sections also get zero height so they leave no blank space.
    ''' </summary>
    Sub ShowGroupReport()
        ' Fixing the culture to en-US makes date and number formatting independent of the server's
        ' culture.
        Me.Culture = New System.Globalization.CultureInfo("en-US")
        If ShowGroupCm1 = False Then
            groupHeaderSection.Visible = False
            groupHeaderSection.Height = New Unit(0)
            groupFooterSection.Height = New Unit(0)
        Else
            groupHeaderSection.Visible = True
        End If

        ' Only ever sets the page break, so False keeps whatever the designer set.
        If GroupCm1_NewPageAfter = True Then
            groupFooterSection.PageBreak = Telerik.Reporting.PageBreak.After
        End If

        '////////////////////ชื่อGroup
        Me.Groups(0).Groupings.RemoveAt(0)
        ' The RemoveAt above drops the first designed grouping so that this expression takes its
        ' place. RemoveAt throws if Groups(0) has no groupings.
        Me.Groups(0).Groupings.Add(GroupNameTree)
        Me.Groups(0).DocumentMapText = GroupNameTree
        TextBox1.Value = GroupNameTree


        ' "HH" is the 24-hour clock, so a value at 1:05:09 PM shows as 13:05:09.
        If UseSecound = True Then
            Me.TextBox8.Format = "{0:HH:mm:ss}"
            Me.TextBox9.Format = "{0:HH:mm:ss}"
            Me.TextBox10.Format = "{0:HH:mm:ss}"
            Me.TextBox11.Format = "{0:HH:mm:ss}"
            Me.TextBox12.Format = "{0:HH:mm:ss}"
            Me.TextBox13.Format = "{0:HH:mm:ss}"
            Me.TextBox14.Format = "{0:HH:mm:ss}"
            Me.TextBox15.Format = "{0:HH:mm:ss}"
            Me.TextBox16.Format = "{0:HH:mm:ss}"
            Me.TextBox17.Format = "{0:HH:mm:ss}"
        End If


        If ShowDetail = False Then
            detail.Visible = False
            detail.Height = New Unit(0)
        Else
            detail.Visible = True
        End If
    End Sub
    Private Sub rpt_Person_ItemDataBinding(sender As Object, e As System.EventArgs) Handles Me.ItemDataBinding
        ' The connection comes from ConfigReport on every bind, before the sections are reshaped.
        Me.DataSource.ConnectionString = ConfigReport.SQL_Connection

        ShowGroupReport()

    End Sub
    ''' <summary>
    ''' Swaps definition-level header text to English, and turns txtnameG into an expression that
    ''' joins the English first and last names.
    ''' </summary>
    Sub Lang()
        If ConfigReport.ShowLang <> "T" Then
            txtnameG.Value = "=Fields.FnameE+'  '+ Fields.LnameE"
            txtPersonCodeH.Value = "PersonCode"
            txtnameH.Value = "Name"
            txtTotalH.Value = "Amount"
            Txt_ReportName.Value = "Report DataTime " & ShowTxtReport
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
    ''' Visits only the direct children of x, not deeper levels. Text boxes whose names start with
    ''' "lbl" get their text from ConfigReport.Label_Text. If that call throws, the box keeps its
    ''' current value.
    ''' </summary>
    Private Sub SetLabel(ByVal x As ReportItemBase)
        For Each r As Telerik.Reporting.ReportItemBase In x.Items
            If TypeOf r Is TextBox AndAlso _
               CType(r, TextBox).Name.ToLower.StartsWith("lbl") Then
                Try
                    CType(r, TextBox).Value = ConfigReport.Label_Text(CType(r, TextBox))
                Catch ex As System.Exception

                End Try
            End If
        Next
    End Sub

    ''' <summary>
    ''' Changes the processed page header on each page rather than the report definition. The Thai
    ''' title is always set first and is then replaced when ShowLang is not "T".
    ''' </summary>
    Private Sub pageHeaderSection1_ItemDataBinding(sender As Object, e As System.EventArgs) Handles pageHeaderSection1.ItemDataBinding
        Dim pageSection As Telerik.Reporting.Processing.PageSection = TryCast(sender, Telerik.Reporting.Processing.PageSection)

        Dim Txt_ReportName As Telerik.Reporting.Processing.TextBox = Telerik.Reporting.Processing.ElementTreeHelper.GetChildByName(pageSection, "Txt_ReportName")
        Txt_ReportName.Value = "รายงานข้อมูลดิบ " & ShowTxtReport

        If ConfigReport.ShowLang <> "T" Then
            Txt_ReportName.Value = "Report DataTime " & ShowTxtReport

            Dim txtPersonCodeH As Telerik.Reporting.Processing.TextBox = Telerik.Reporting.Processing.ElementTreeHelper.GetChildByName(pageSection, "txtPersonCodeH")
            Dim txtnameH As Telerik.Reporting.Processing.TextBox = Telerik.Reporting.Processing.ElementTreeHelper.GetChildByName(pageSection, "txtnameH")
            Dim txtT1 As Telerik.Reporting.Processing.TextBox = Telerik.Reporting.Processing.ElementTreeHelper.GetChildByName(pageSection, "txtT1")
            Dim txtT2 As Telerik.Reporting.Processing.TextBox = Telerik.Reporting.Processing.ElementTreeHelper.GetChildByName(pageSection, "txtT2")
            Dim txtT3 As Telerik.Reporting.Processing.TextBox = Telerik.Reporting.Processing.ElementTreeHelper.GetChildByName(pageSection, "txtT3")
            Dim txtT4 As Telerik.Reporting.Processing.TextBox = Telerik.Reporting.Processing.ElementTreeHelper.GetChildByName(pageSection, "txtT4")
            Dim txtT5 As Telerik.Reporting.Processing.TextBox = Telerik.Reporting.Processing.ElementTreeHelper.GetChildByName(pageSection, "txtT5")
            Dim txtT6 As Telerik.Reporting.Processing.TextBox = Telerik.Reporting.Processing.ElementTreeHelper.GetChildByName(pageSection, "txtT6")
            Dim txtT7 As Telerik.Reporting.Processing.TextBox = Telerik.Reporting.Processing.ElementTreeHelper.GetChildByName(pageSection, "txtT7")
            Dim txtT8 As Telerik.Reporting.Processing.TextBox = Telerik.Reporting.Processing.ElementTreeHelper.GetChildByName(pageSection, "txtT8")
            Dim txtT9 As Telerik.Reporting.Processing.TextBox = Telerik.Reporting.Processing.ElementTreeHelper.GetChildByName(pageSection, "txtT9")
            Dim txtT10 As Telerik.Reporting.Processing.TextBox = Telerik.Reporting.Processing.ElementTreeHelper.GetChildByName(pageSection, "txtT10")
            Dim txtTotalH As Telerik.Reporting.Processing.TextBox = Telerik.Reporting.Processing.ElementTreeHelper.GetChildByName(pageSection, "txtTotalH")

            ' These English captions differ from the ones in Lang, for example "Personnel ID"
            ' instead of "PersonCode".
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

    Private Sub TxtDatePrint_ItemDataBinding(sender As Object, e As System.EventArgs) Handles TxtDatePrint.ItemDataBinding
        Dim datePrintBox As Telerik.Reporting.Processing.TextBox = DirectCast(sender, Telerik.Reporting.Processing.TextBox)
        ' The print date text comes from ConfigReport.GET_DatePrint each time the box binds.
        datePrintBox.Value = ConfigReport.GET_DatePrint()

    End Sub

    Private Sub groupHeaderSection1_ItemDataBinding(sender As Object, e As System.EventArgs) Handles groupHeaderSection1.ItemDataBinding

        If ConfigReport.ShowLang <> "T" Then

            Dim groupsect1 As Telerik.Reporting.Processing.GroupSection = TryCast(sender, Telerik.Reporting.Processing.GroupSection)

            Dim txtnameG As Telerik.Reporting.Processing.TextBox = Telerik.Reporting.Processing.ElementTreeHelper.GetChildByName(groupsect1, "txtnameG")
            ' Uses the current group's data row and joins the names with two spaces. For example,
            ' FnameE "Ann" and LnameE "Lee" give "Ann  Lee".
            txtnameG.Value = groupsect1.DataObject("FnameE") & "  " & groupsect1.DataObject("LnameE")

        End If

    End Sub

End Class
