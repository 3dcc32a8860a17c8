' Stand-in for Telerik Reporting's processing items (not Telerik's code): the copies of the
' definition items that the report handlers receive while a report is processed.
Namespace Processing

    Public Class ReportItem
        Public Property Name As String
        Public ReadOnly Property Items As New List(Of ReportItem)
        ' The row that a section is bound to (a group's first row); Nothing on a page section.
        Public Property DataObject As DataRow
    End Class

    Public Class Report
        Inherits ReportItem
    End Class

    Public Class PageSection
        Inherits ReportItem
    End Class

    Public Class GroupSection
        Inherits ReportItem
    End Class

    Public Class DetailSection
        Inherits ReportItem
    End Class

    Public Class TextBox
        Inherits ReportItem
        Public Property Value As Object
    End Class

    Public NotInheritable Class ElementTreeHelper
        Private Sub New()
        End Sub

        ' The first item under parent, at any depth, with the given name; Nothing when none has it.
        Public Shared Function GetChildByName(parent As ReportItem, name As String) As ReportItem
            For Each child In parent.Items
                If child.Name = name Then Return child
                Dim found = GetChildByName(child, name)
                If found IsNot Nothing Then Return found
            Next
            Return Nothing
        End Function
    End Class

    Public Class RenderingResult
        Public ReadOnly Property DocumentBytes As Byte()

        Friend Sub New(documentBytes As Byte())
            Me.DocumentBytes = documentBytes
        End Sub
    End Class

End Namespace
