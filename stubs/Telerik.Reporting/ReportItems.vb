' Stand-in for Telerik Reporting's report definition model (not Telerik's code), written from
' what the report designers and handlers in src/ call. A property only stores its value.

Public Enum PageBreak
    None
    After
End Enum

Public Enum GroupKeepTogether
    None
    FirstDetail
End Enum

Public Class ReportItemBase
    Public Property Name As String
    Public ReadOnly Property Items As New List(Of ReportItemBase)
    Public ReadOnly Property Style As New Style
    Public Property Location As PointU
    Public Property Size As SizeU

    Public Event ItemDataBinding As EventHandler
    Public Event ItemDataBound As EventHandler

    ' The item's Visible and its Style.Visible are one setting: the designers hide with the one
    ' and the reports show again with the other.
    Public Property Visible As Boolean
        Get
            Return Style.Visible
        End Get
        Set(value As Boolean)
            Style.Visible = value
        End Set
    End Property

    ' The processor raises the events with the processing item as sender.
    Friend Sub OnItemDataBinding(processingItem As Object)
        RaiseEvent ItemDataBinding(processingItem, EventArgs.Empty)
    End Sub

    Friend Sub OnItemDataBound(processingItem As Object)
        RaiseEvent ItemDataBound(processingItem, EventArgs.Empty)
    End Sub
End Class

Public Class TextItemBase
    Inherits ReportItemBase
    Public Property Value As String
    Public Property Format As String
End Class

Public Class TextBox
    Inherits TextItemBase
End Class

Public Class HtmlTextBox
    Inherits TextItemBase
End Class

Public Class Shape
    Inherits ReportItemBase
    Public Property ShapeType As Shapes.LineShape
End Class

Public Class ReportSection
    Inherits ReportItemBase
    Public Property Height As Unit
    Public Property PageBreak As PageBreak
End Class

Public Class PageHeaderSection
    Inherits ReportSection
End Class

Public Class PageFooterSection
    Inherits ReportSection
End Class

Public Class DetailSection
    Inherits ReportSection
    Public Property DocumentMapText As String
End Class

Public Class GroupHeaderSection
    Inherits ReportSection
End Class

Public Class GroupFooterSection
    Inherits ReportSection
End Class

Public Class Grouping
    Public Property Expression As String

    Public Sub New(expression As String)
        Me.Expression = expression
    End Sub
End Class

Public Class GroupingCollection
    Inherits List(Of Grouping)

    Public Overloads Sub Add(expression As String)
        Add(New Grouping(expression))
    End Sub
End Class

Public Class Group
    Public Property Name As String
    Public Property GroupHeader As GroupHeaderSection
    Public Property GroupFooter As GroupFooterSection
    Public ReadOnly Property Groupings As New GroupingCollection
    Public Property GroupKeepTogether As GroupKeepTogether
    Public Property DocumentMapText As String
End Class

Public Class CalculatedField
    Public Property Name As String
    Public Property DataType As System.Type
    Public Property Expression As String

    Public Sub New(name As String, dataType As System.Type, expression As String)
        Me.Name = name
        Me.DataType = dataType
        Me.Expression = expression
    End Sub
End Class

Public Class SqlDataSource
    Public Property Name As String
    Public Property ConnectionString As String
    Public Property SelectCommand As String
    ''' <summary>
    ''' The calculated fields are only stored here. ReadRows returns just the query's columns,
    ''' whereas Telerik's data source also offers calculated fields as Fields.
    ''' </summary>
    Public ReadOnly Property CalculatedFields As New List(Of CalculatedField)

    ' Runs SelectCommand on ConnectionString and keeps the rows in the order given.
    Friend Function ReadRows() As List(Of DataRow)
        Dim table As New DataTable
        ' This stub always opens an Npgsql connection and takes ConnectionString as the connection
        ' text itself. Telerik's SqlDataSource picks its provider by ProviderName and also accepts
        ' the name of a connection string from the config file.
        Using connection As New Npgsql.NpgsqlConnection(ConnectionString),
              command As New Npgsql.NpgsqlCommand(SelectCommand, connection)
            connection.Open()
            Using reader = command.ExecuteReader()
                table.Load(reader)
            End Using
        End Using
        Return table.Rows.Cast(Of DataRow).ToList()
    End Function
End Class

Public Class PageSettings
    Public Property Landscape As Boolean
    Public Property Margins As MarginsU
    Public Property PaperKind As System.Drawing.Printing.PaperKind
End Class

Public Class Report
    Inherits ReportItemBase
    Implements System.ComponentModel.ISupportInitialize

    Public ReadOnly Property Groups As New List(Of Group)
    Public Property DataSource As Object
    Public Property Culture As System.Globalization.CultureInfo
    Public ReadOnly Property PageSettings As New PageSettings
    Public ReadOnly Property StyleSheet As New List(Of StyleRule)
    Public Property Width As Unit
    Public Property SkipBlankPages As Boolean

    Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
    End Sub

    Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    End Sub
End Class

Public Class InstanceReportSource
    Public Property ReportDocument As Report
End Class
