' Stand-in for Telerik Reporting's report processor (not Telerik's engine). It raises the
' reports' handlers, reads the data source, groups the rows and lays out the values of the text
' boxes as plain text: one line for each section instance, one page for each page break.
Namespace Processing

    Public Class ReportProcessor

        Public Function RenderReport(format As String, reportSource As InstanceReportSource, deviceInfo As Hashtable) As RenderingResult
            If format <> "TXT" Then Throw New NotSupportedException("Rendering format not supported: " & format)
            Dim text = New ReportRun(reportSource.ReportDocument).Render()
            Return New RenderingResult(System.Text.Encoding.UTF8.GetBytes(text))
        End Function

    End Class

    ' One processing of a report definition.
    Friend Class ReportRun
        Private ReadOnly definition As Telerik.Reporting.Report
        Private ReadOnly pages As New List(Of List(Of String)) From {New List(Of String)}

        Public Sub New(definition As Telerik.Reporting.Report)
            Me.definition = definition
        End Sub

        Public Function Render() As String
            Dim processed As New Report With {.Name = definition.Name}
            ' The report's handler sets the connection and the layout options before any data is read.
            definition.OnItemDataBinding(processed)
            AddGroups(0, CType(definition.DataSource, SqlDataSource).ReadRows())
            ' A page break after the last section opens no empty page.
            If pages.Count > 1 AndAlso pages.Last().Count = 0 Then pages.RemoveAt(pages.Count - 1)

            Dim header = definition.Items.OfType(Of PageHeaderSection).FirstOrDefault()
            Dim footer = definition.Items.OfType(Of PageFooterSection).FirstOrDefault()
            Dim text As New System.Text.StringBuilder
            For number = 1 To pages.Count
                Dim scope As New ExpressionScope(New List(Of DataRow), number, pages.Count)
                Dim lines As New List(Of String)
                AddLine(lines, header, New PageSection, scope)
                lines.AddRange(pages(number - 1))
                AddLine(lines, footer, New PageSection, scope)
                If number > 1 Then text.Append(vbFormFeed)
                For Each line In lines
                    text.Append(line).Append(vbLf)
                Next
            Next
            definition.OnItemDataBound(processed)
            Return text.ToString()
        End Function

        ' Groups the rows by the report's groups, outer first; the detail comes once for each row of
        ' the innermost group. Groups come in the order of their first row.
        Private Sub AddGroups(level As Integer, rows As List(Of DataRow))
            If level = definition.Groups.Count Then
                Dim detail = definition.Items.OfType(Of Telerik.Reporting.DetailSection).FirstOrDefault()
                For Each row In rows
                    AddBodySection(detail, New DetailSection, New List(Of DataRow) From {row})
                Next
                Return
            End If
            Dim group = definition.Groups(level)
            For Each part In rows.GroupBy(Function(row) GroupKey(group, row))
                Dim groupRows = part.ToList()
                AddBodySection(group.GroupHeader, New GroupSection, groupRows)
                AddGroups(level + 1, groupRows)
                AddBodySection(group.GroupFooter, New GroupSection, groupRows)
            Next
        End Sub

        Private Shared Function GroupKey(group As Group, row As DataRow) As String
            Dim scope As New ExpressionScope(New List(Of DataRow) From {row}, 0, 0)
            Return String.Join(vbNullChar, group.Groupings.Select(Function(grouping) Convert.ToString(scope.Evaluate(grouping.Expression))))
        End Function

        ' A hidden section prints nothing, but its page break still applies.
        Private Sub AddBodySection(section As ReportSection, processed As ReportItem, rows As List(Of DataRow))
            If section Is Nothing Then Return
            AddLine(pages.Last(), section, processed, New ExpressionScope(rows, 0, 0))
            If section.PageBreak = PageBreak.After Then pages.Add(New List(Of String))
        End Sub

        ' Evaluates the text boxes of a visible section and raises the handlers of the section and of
        ' its boxes; a value that a handler sets is shown as it is. Then adds the values of the
        ' visible text boxes, top first and then left, as one line. Tops are compared to the nearest
        ' point, so that boxes set a hair apart on one row keep their order from the left.
        Private Sub AddLine(lines As List(Of String), section As ReportSection, processed As ReportItem, scope As ExpressionScope)
            If section Is Nothing OrElse Not section.Visible Then Return
            processed.Name = section.Name
            processed.DataObject = scope.Rows.FirstOrDefault()
            Dim boxes = section.Items.OfType(Of Telerik.Reporting.TextBox).ToList()
            For Each box In boxes
                processed.Items.Add(New TextBox With {.Name = box.Name, .Value = scope.Evaluate(box.Value)})
            Next
            section.OnItemDataBinding(processed)
            For i = 0 To boxes.Count - 1
                boxes(i).OnItemDataBinding(processed.Items(i))
            Next

            Dim shown = boxes.Select(Function(box, i) New With {box, .Value = CType(processed.Items(i), TextBox).Value}).
                Where(Function(item) item.box.Visible).
                OrderBy(Function(item) Math.Round(item.box.Location.Y.Points)).ThenBy(Function(item) item.box.Location.X.Points).ToList()
            If shown.Count = 0 Then Return
            lines.Add(String.Join(" | ", shown.Select(Function(item) FormatValue(item.Value, item.box.Format))))
        End Sub

        Private Function FormatValue(value As Object, format As String) As String
            If value Is Nothing OrElse IsDBNull(value) Then Return ""
            Dim culture = If(definition.Culture, System.Globalization.CultureInfo.CurrentCulture)
            If String.IsNullOrEmpty(format) Then Return Convert.ToString(value, culture)
            Return String.Format(culture, format, value)
        End Function
    End Class

End Namespace
