' Stand-in for the Telerik Reporting engine, which can't be had here: only the types and members
' that the reports call, holding what the layout code puts in them. It evaluates no expression
' and renders nothing.
Imports System.ComponentModel
Imports System.Drawing.Printing
Imports Telerik.Reporting.Drawing

Namespace Telerik.Reporting
    Public Class ReportItemBase
        Public Property Name As String
        Public ReadOnly Property Items As New List(Of ReportItemBase)
        Public ReadOnly Property Style As New Style
        Public Property StyleName As String
        Public Property Visible As Boolean = True
        Public ReadOnly Property Bindings As New List(Of Binding)
        Public ReadOnly Property ConditionalFormatting As New List(Of FormattingRule)
        ''' <summary>
        ''' This stub declares ItemDataBound but never raises it, so a handler a report attaches
        ''' never runs here, whereas Telerik raises it as each item is bound during processing.
        ''' </summary>
        Public Event ItemDataBound(sender As Object, e As EventArgs)
    End Class

    Public Class ReportItem
        Inherits ReportItemBase
        Public Property Location As PointU
        Public Property Size As SizeU
        Public Property Anchoring As AnchoringStyles
        Public Property Docking As DockingStyle
        Public Property Width As Unit
            Get
                Return Size.Width
            End Get
            Set(value As Unit)
                Size = New SizeU(value, Size.Height)
            End Set
        End Property
    End Class

    Public Class TextItemBase
        Inherits ReportItem
        Public Property Value As String
    End Class

    Public Class TextBox
        Inherits TextItemBase
        Public Property TextWrap As Boolean = True
    End Class

    Public Class HtmlTextBox
        Inherits TextItemBase
    End Class

    Public Class PictureBox
        Inherits ReportItem
        Public Property Value As Object
        Public Property Sizing As ImageSizeMode
    End Class

    Public Class Panel
        Inherits ReportItem
    End Class

    Public Class Shape
        Inherits ReportItem
        Public Property ShapeType As Object
    End Class

    Public Class Table
        Inherits ReportItem
        Public ReadOnly Property Body As New TableBody
        Public ReadOnly Property ColumnGroups As New List(Of TableGroup)
        Public ReadOnly Property RowGroups As New List(Of TableGroup)
        Public Property ColumnHeadersPrintOnEveryPage As Boolean
        Public Property KeepTogether As Boolean = True
    End Class

    Public Class TableBody
        Public ReadOnly Property Columns As New List(Of TableBodyColumn)
        Public ReadOnly Property Rows As New List(Of TableBodyRow)
        Public ReadOnly Property Cells As New Dictionary(Of Tuple(Of Integer, Integer), ReportItem)

        Public Sub SetCellContent(rowIndex As Integer, columnIndex As Integer, item As ReportItem)
            Cells(Tuple.Create(rowIndex, columnIndex)) = item
        End Sub
    End Class

    Public Class TableBodyColumn
        Public Property Width As Unit
        Public Sub New(width As Unit)
            Me.Width = width
        End Sub
    End Class

    Public Class TableBodyRow
        Public Property Height As Unit
        Public Sub New(height As Unit)
            Me.Height = height
        End Sub
    End Class

    Public Class TableGroup
        Public Property Name As String
        Public Property ReportItem As ReportItemBase
        Public Property Visible As Boolean = True
        Public ReadOnly Property ChildGroups As New List(Of TableGroup)
        Public ReadOnly Property Groupings As New List(Of Grouping)
    End Class

    Public Class Group
        Public Property Name As String
        Public Property GroupHeader As GroupHeaderSection
        Public Property GroupFooter As GroupFooterSection
        Public ReadOnly Property Groupings As New List(Of Grouping)
    End Class

    Public Class Grouping
        Public Property Expression As String
        Public Sub New(expression As String)
            Me.Expression = expression
        End Sub
    End Class

    Public Class Binding
        Public Property PropertyPath As String
        Public Property Expression As String
        Public Sub New(propertyPath As String, expression As String)
            Me.PropertyPath = propertyPath
            Me.Expression = expression
        End Sub
    End Class

    Public Class Filter
        Public Property Expression As String
        Public Property [Operator] As FilterOperator
        Public Property Value As String
        Public Sub New(expression As String, [operator] As FilterOperator, value As String)
            Me.Expression = expression
            Me.Operator = [operator]
            Me.Value = value
        End Sub
    End Class

    Public Enum FilterOperator
        Equal
        NotEqual
    End Enum

    <Flags>
    Public Enum AnchoringStyles
        None = 0
        Top = 1
        Bottom = 2
        Left = 4
        Right = 8
    End Enum

    Public Enum DockingStyle
        None
        Top
        Bottom
        Left
        Right
        Fill
    End Enum

    Public Enum PageBreak
        None
        Before
        After
        BeforeAndAfter
    End Enum

    Public Class ReportSectionBase
        Inherits ReportItemBase
        Public Property Height As Unit
        Public Property KeepTogether As Boolean
        Public Property PageBreak As PageBreak
        Public Property PrintOnEveryPage As Boolean
    End Class

    Public Class DetailSection
        Inherits ReportSectionBase
    End Class

    Public Class PageHeaderSection
        Inherits ReportSectionBase
    End Class

    Public Class PageFooterSection
        Inherits ReportSectionBase
    End Class

    Public Class ReportHeaderSection
        Inherits ReportSectionBase
    End Class

    Public Class ReportFooterSection
        Inherits ReportSectionBase
    End Class

    Public Class GroupHeaderSection
        Inherits ReportSectionBase
    End Class

    Public Class GroupFooterSection
        Inherits ReportSectionBase
    End Class

    Public Class ObjectDataSource
        Public Property Name As String
        Public Property DataSource As Object
    End Class

    Public Class PageSettings
        Public Property Landscape As Boolean
        Public Property Margins As MarginsU
        Public Property PaperKind As PaperKind
    End Class

    Public Class Report
        Inherits ReportItemBase
        Implements ISupportInitialize
        Public Property DataSource As Object
        Public Property Width As Unit
        Public ReadOnly Property Groups As New List(Of Group)
        Public ReadOnly Property StyleSheet As New List(Of StyleRule)
        Public ReadOnly Property PageSettings As New PageSettings

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace

Namespace Telerik.Reporting.Processing
    Public Class TextBox
        Public Property Name As String
        Public Property Value As Object
        Public ReadOnly Property Style As New Style
    End Class
End Namespace
