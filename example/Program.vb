''' <summary>
''' Does the host program's part: creates the named report, sets its options from the arguments,
''' renders it and writes the text to standard output.
''' Usage: RalveZa.Example rpt_X [Field=Value ...]; ShowLang goes to the report's ConfigReport.
''' </summary>
Module Program
    Function Main(args As String()) As Integer
        If args.Length = 0 Then
            Console.Error.WriteLine("Usage: RalveZa.Example <report class> [Field=Value ...]")
            Return 2
        End If
        Dim reportType = GetType(RalveZa.VELSANIA_Function).Assembly.GetType("RalveZa." & args(0))
        If reportType Is Nothing OrElse Not reportType.IsSubclassOf(GetType(Telerik.Reporting.Report)) Then
            Console.Error.WriteLine("Unknown report: " & args(0))
            Return 1
        End If
        Dim report As Object = Activator.CreateInstance(reportType)
        For Each argument In args.Skip(1)
            Dim parts = argument.Split("="c, 2)
            Dim field = reportType.GetField(parts(0))
            If parts(0) = "ShowLang" AndAlso parts.Length = 2 Then
                report.ConfigReport.ShowLang = parts(1)
            ElseIf field Is Nothing OrElse parts.Length < 2 Then
                Console.Error.WriteLine("Unknown field of " & args(0) & ": " & argument)
                Return 1
            Else
                field.SetValue(report, Convert.ChangeType(parts(1), field.FieldType, Globalization.CultureInfo.InvariantCulture))
            End If
        Next
        report.Lang()
        Dim source As New Telerik.Reporting.InstanceReportSource With {.ReportDocument = report}
        Dim result = New Telerik.Reporting.Processing.ReportProcessor().RenderReport("TXT", source, Nothing)
        Console.Out.Write(Text.Encoding.UTF8.GetString(result.DocumentBytes))
        Return 0
    End Function
End Module
