' Stand-in for Telerik Reporting's drawing types: measures, styles and style rules that the
' report layouts set, kept as plain values. Nothing is drawn.
Imports System.Drawing

Namespace Telerik.Reporting.Drawing
    ''' <summary>
    ''' This stub has only four unit types; Telerik's UnitType also has others, such as Pixel and
    ''' Percentage.
    ''' </summary>
    Public Enum UnitType
        Point
        Inch
        Mm
        Cm
    End Enum

    Public Structure Unit
        Public ReadOnly Property Value As Double
        Public ReadOnly Property Type As UnitType

        Public Sub New(value As Double, type As UnitType)
            Me.Value = value
            Me.Type = type
        End Sub

        Public Shared Function Cm(value As Double) As Unit
            Return New Unit(value, UnitType.Cm)
        End Function

        Public Shared Function Mm(value As Double) As Unit
            Return New Unit(value, UnitType.Mm)
        End Function

        Public Shared Function Point(value As Double) As Unit
            Return New Unit(value, UnitType.Point)
        End Function

        Public Shared Function Inch(value As Double) As Unit
            Return New Unit(value, UnitType.Inch)
        End Function

        ''' <summary>Points in one unit of each type: 72 to the inch, 2.54 cm to the inch.</summary>
        Private Shared Function PointsPer(type As UnitType) As Double
            Select Case type
                Case UnitType.Inch
                    Return 72
                Case UnitType.Cm
                    Return 72 / 2.54
                Case UnitType.Mm
                    Return 72 / 25.4
                Case Else
                    Return 1
            End Select
        End Function

        Public Function ToUnit(type As UnitType) As Unit
            Return New Unit(Value * PointsPer(Me.Type) / PointsPer(type), type)
        End Function

        Public Shared Operator +(a As Unit, b As Unit) As Unit
            Return New Unit(a.Value + b.ToUnit(a.Type).Value, a.Type)
        End Operator

        Public Shared Operator -(a As Unit, b As Unit) As Unit
            Return New Unit(a.Value - b.ToUnit(a.Type).Value, a.Type)
        End Operator
    End Structure

    Public Structure PointU
        Public Property X As Unit
        Public Property Y As Unit
        Public Sub New(x As Unit, y As Unit)
            Me.X = x
            Me.Y = y
        End Sub
    End Structure

    Public Structure SizeU
        Public Property Width As Unit
        Public Property Height As Unit
        Public Sub New(width As Unit, height As Unit)
            Me.Width = width
            Me.Height = height
        End Sub
    End Structure

    Public Class MarginsU
        Public Property Left As Unit
        Public Property Right As Unit
        Public Property Top As Unit
        Public Property Bottom As Unit
        Public Sub New()
        End Sub
        Public Sub New(left As Unit, right As Unit, top As Unit, bottom As Unit)
            Me.Left = left
            Me.Right = right
            Me.Top = top
            Me.Bottom = bottom
        End Sub
    End Class

    ''' <summary>One value for each side of a box, with Default for the sides not set.</summary>
    Public Class Sides(Of T)
        Public Property [Default] As T
        Public Property Left As T
        Public Property Right As T
        Public Property Top As T
        Public Property Bottom As T
    End Class

    Public Class Font
        Public Property Name As String = "Arial"
        Public Property Size As Unit = Unit.Point(10)
        Public Property Bold As Boolean
        Public Property Italic As Boolean
    End Class

    Public Class Style
        Public Property Color As Color
        Public Property BackgroundColor As Color
        Public Property TextAlign As HorizontalAlign
        Public Property VerticalAlign As VerticalAlign
        Public Property Visible As Boolean = True
        Public ReadOnly Property BorderColor As New Sides(Of Color)
        Public ReadOnly Property BorderStyle As New Sides(Of BorderType)
        Public ReadOnly Property BorderWidth As New Sides(Of Unit)
        Public ReadOnly Property Padding As New MarginsU
        Public ReadOnly Property Font As New Font
    End Class

    Public Enum BorderType
        None
        Solid
        Dashed
        Dotted
        [Double]
    End Enum

    Public Enum HorizontalAlign
        Left
        Center
        Right
        Justify
    End Enum

    Public Enum VerticalAlign
        Top
        Middle
        Bottom
    End Enum

    Public Enum ImageSizeMode
        AutoSize
        Center
        Normal
        Stretch
        ScaleProportional
    End Enum

    Public Interface ISelector
    End Interface

    Public Class TypeSelector
        Implements ISelector
        Public Property Type As Type
        Public Sub New(type As Type)
            Me.Type = type
        End Sub
    End Class

    Public Class StyleRule
        Public ReadOnly Property Selectors As New List(Of ISelector)
        Public ReadOnly Property Style As New Style
    End Class

    Public Class FormattingRule
        Public ReadOnly Property Filters As New List(Of Filter)
        Public ReadOnly Property Style As New Style
    End Class
End Namespace

Namespace Telerik.Reporting.Drawing.Shapes
    Public Enum LineDirection
        NS
        EW
        NW
        NE
    End Enum

    Public Class LineShape
        Public Property Direction As LineDirection
        Public Sub New(direction As LineDirection)
            Me.Direction = direction
        End Sub
    End Class
End Namespace
