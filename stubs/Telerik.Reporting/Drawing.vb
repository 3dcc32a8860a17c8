' Stand-in for Telerik Reporting's Drawing types (not Telerik's code): sizes, places and styles
' that the report designers set. They only store their values.
Namespace Drawing

    ''' <summary>
    ''' In this stub a Unit is turned into points when it is made and keeps no unit type, while
    ''' Telerik's Unit keeps its value together with its unit type. So Unit.Cm(2.54) is 72 points
    ''' here, but 2.54 cm in Telerik.
    ''' </summary>
    Public Structure Unit
        ' Every unit is kept in points, so that places given in cm and in inches compare.
        Friend ReadOnly Points As Double

        Public Sub New(value As Double)
            Points = value
        End Sub

        Public Shared Function Point(value As Double) As Unit
            Return New Unit(value)
        End Function

        Public Shared Function Inch(value As Double) As Unit
            Return New Unit(value * 72)
        End Function

        Public Shared Function Cm(value As Double) As Unit
            Return New Unit(value * 72 / 2.54)
        End Function
    End Structure

    Public Structure PointU
        Public ReadOnly X As Unit
        Public ReadOnly Y As Unit

        Public Sub New(x As Unit, y As Unit)
            Me.X = x
            Me.Y = y
        End Sub
    End Structure

    Public Structure SizeU
        Public ReadOnly Width As Unit
        Public ReadOnly Height As Unit

        Public Sub New(width As Unit, height As Unit)
            Me.Width = width
            Me.Height = height
        End Sub
    End Structure

    Public Structure MarginsU
        Public ReadOnly Left, Right, Top, Bottom As Unit

        Public Sub New(left As Unit, right As Unit, top As Unit, bottom As Unit)
            Me.Left = left
            Me.Right = right
            Me.Top = top
            Me.Bottom = bottom
        End Sub
    End Structure

    Public Enum HorizontalAlign
        Left
        Center
        Right
    End Enum

    Public Enum LineStyle
        Solid
        Dotted
    End Enum

    Public Enum BorderType
        None
        Solid
    End Enum

    Public Class Font
        Public Property Name As String
        Public Property Size As Unit
        Public Property Bold As Boolean
        Public Property Underline As Boolean
    End Class

    Public Class BorderWidth
        Public Property [Default] As Unit
        Public Property Left As Unit
    End Class

    Public Class BorderStyle
        Public Property [Default] As BorderType
    End Class

    Public Class Padding
        Public Property Left As Unit
        Public Property Right As Unit
    End Class

    Public Class Style
        Public ReadOnly Property Font As New Font
        Public ReadOnly Property BorderWidth As New BorderWidth
        Public ReadOnly Property BorderStyle As New BorderStyle
        Public ReadOnly Property Padding As New Padding
        Public Property Color As System.Drawing.Color
        Public Property BackgroundColor As System.Drawing.Color
        Public Property LineStyle As LineStyle
        Public Property LineWidth As Unit
        Public Property TextAlign As HorizontalAlign
        Public Property Visible As Boolean = True
    End Class

    Public Interface ISelector
    End Interface

    Public Class TypeSelector
        Implements ISelector
        Public ReadOnly Property Type As System.Type

        Public Sub New(type As System.Type)
            Me.Type = type
        End Sub
    End Class

    Public Class StyleRule
        Public ReadOnly Property Selectors As New List(Of ISelector)
        Public ReadOnly Property Style As New Style
    End Class

    Namespace Shapes
        Public Enum LineDirection
            EW
        End Enum

        Public Class LineShape
            Public ReadOnly Property Direction As LineDirection

            Public Sub New(direction As LineDirection)
                Me.Direction = direction
            End Sub
        End Class
    End Namespace

End Namespace
