' Stand-in for the DevExpress.XtraReports.UI bands and controls (see README.md): each control takes
' its ExpressionBindings' values for a row and places itself on a page as a PageItem.
Imports DevExpress.Drawing
Imports DevExpress.Utils
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.BarCode

Namespace DevExpress.XtraReports.UI

    Public Enum MultiColumnMode
        None
        UseColumnCount
        UseColumnWidth
    End Enum

    Public Enum TextFitMode
        None
        ShrinkOnly
    End Enum

    Public Enum LineDirection
        Horizontal
        BackSlant
    End Enum

    Public Enum HorizontalAnchorStyles
        None
        Left
    End Enum

    Public Class ExpressionBinding
        Public ReadOnly Property EventName As String
        Public ReadOnly Property PropertyName As String
        Public ReadOnly Property Expression As String

        Public Sub New(eventName As String, propertyName As String, expression As String)
            Me.EventName = eventName
            Me.PropertyName = propertyName
            Me.Expression = expression
        End Sub
    End Class

    ''' <summary>Designer flags telling a style sheet not to override the control's own values;
    ''' no report uses style sheets, so the control's own values always win.</summary>
    Public Class StylePriority
        Public Property UseBackColor As Boolean = True
        Public Property UseBorderColor As Boolean = True
        Public Property UseBorderDashStyle As Boolean = True
        Public Property UseBorders As Boolean = True
        Public Property UseBorderWidth As Boolean = True
        Public Property UseFont As Boolean = True
        Public Property UseForeColor As Boolean = True
        Public Property UsePadding As Boolean = True
        Public Property UseTextAlignment As Boolean = True
    End Class

    ''' <summary>A report element. Style values not set on it come from its parent, up to the report.</summary>
    Public Class XRControl
        Inherits System.ComponentModel.Component

        Private ReadOnly own As New Dictionary(Of String, Object)
        Friend Parent As XRControl

        Public Property Name As String
        Public Property Dpi As Single = 254
        Public Property LocationFloat As PointFloat
        Public Property SizeF As SizeF
        Public Property Text As String = ""
        Public Property CanGrow As Boolean = True
        Public ReadOnly Property Controls As New List(Of XRControl)
        Public ReadOnly Property ExpressionBindings As New List(Of ExpressionBinding)
        Public ReadOnly Property StylePriority As New StylePriority()

        Private Function Style(key As String, fallback As Object) As Object
            Dim c = Me
            While c IsNot Nothing
                If c.own.ContainsKey(key) Then Return c.own(key)
                c = c.Parent
            End While
            Return fallback
        End Function

        Public Property Font As DXFont
            Get
                Return Style("Font", New DXFont("Arial", 9.75))
            End Get
            Set(value As DXFont)
                own("Font") = value
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return Style("ForeColor", Color.Black)
            End Get
            Set(value As Color)
                own("ForeColor") = value
            End Set
        End Property

        Public Property BackColor As Color
            Get
                Return Style("BackColor", Color.Transparent)
            End Get
            Set(value As Color)
                own("BackColor") = value
            End Set
        End Property

        Public Property BorderColor As Color
            Get
                Return Style("BorderColor", Color.Black)
            End Get
            Set(value As Color)
                own("BorderColor") = value
            End Set
        End Property

        Public Property BorderWidth As Single
            Get
                Return Style("BorderWidth", 1.0F)
            End Get
            Set(value As Single)
                own("BorderWidth") = value
            End Set
        End Property

        Public Property Borders As BorderSide
            Get
                Return Style("Borders", BorderSide.None)
            End Get
            Set(value As BorderSide)
                own("Borders") = value
            End Set
        End Property

        Public Property BorderDashStyle As BorderDashStyle
            Get
                Return Style("BorderDashStyle", BorderDashStyle.Solid)
            End Get
            Set(value As BorderDashStyle)
                own("BorderDashStyle") = value
            End Set
        End Property

        Public Property TextAlignment As TextAlignment
            Get
                Return Style("TextAlignment", TextAlignment.TopLeft)
            End Get
            Set(value As TextAlignment)
                own("TextAlignment") = value
            End Set
        End Property

        Public Property Padding As PaddingInfo
            Get
                Return Style("Padding", New PaddingInfo(0, 0, 0, 0, 254))
            End Get
            Set(value As PaddingInfo)
                own("Padding") = value
            End Set
        End Property

        ''' <summary>Links the children to their parents, so styles can be inherited.</summary>
        Friend Sub Adopt()
            For Each child In Controls
                child.Parent = Me
                child.Adopt()
            Next
        End Sub

        ''' <summary>Gives each bound property its expression's value for the current row, then places
        ''' this control and its children with their top-left corner offset by (x, y).</summary>
        Friend Sub Render(page As Page, x As Single, y As Single, lookup As Func(Of String, Object))
            ' Every binding is evaluated once, when the control is rendered for a row, whatever
            ' its EventName says; XtraReports runs each binding at the event that name gives, such
            ' as BeforePrint or PrintOnPage.
            For Each binding In ExpressionBindings
                Dim value = Criteria.Evaluate(binding.Expression, lookup)
                ' The value reaches the property as the string FormatValue makes, so a label's
                ' TextFormatString shapes every bound property and not only Text; XtraReports
                ' assigns an expression's value in its own type and applies TextFormatString to
                ' Text alone.
                CallByName(Me, binding.PropertyName, CallType.Let, FormatValue(value))
            Next
            Dim bounds As New RectangleF(x + LocationFloat.X, y + LocationFloat.Y, SizeF.Width, SizeF.Height)
            page.Items.Add(MakeItem(bounds))
            For Each child In Controls
                child.Render(page, bounds.X, bounds.Y, lookup)
            Next
        End Sub

        Friend Overridable Function FormatValue(value As Object) As String
            Return Convert.ToString(value, Globalization.CultureInfo.CurrentCulture)
        End Function

        Friend Overridable Function MakeItem(bounds As RectangleF) As PageItem
            Return New PageItem With {.Bounds = bounds, .Font = Font, .ForeColor = ForeColor, .BackColor = BackColor,
                .Alignment = TextAlignment, .Padding = Padding, .Borders = Borders, .BorderColor = BorderColor,
                .BorderWidth = BorderWidth, .BorderDashStyle = BorderDashStyle}
        End Function
    End Class

    Public Class XRPanel
        Inherits XRControl
    End Class

    Public Class XRLabel
        Inherits XRControl

        Public Property AutoWidth As Boolean
        Public Property CanShrink As Boolean
        Public Property Multiline As Boolean
        Public Property TextFitMode As TextFitMode
        ''' <summary>Composite format for the bound value, such as "{0:$#,00}".</summary>
        Public Property TextFormatString As String

        Friend Overrides Function FormatValue(value As Object) As String
            If String.IsNullOrEmpty(TextFormatString) Then Return MyBase.FormatValue(value)
            Return String.Format(Globalization.CultureInfo.CurrentCulture, TextFormatString, value)
        End Function

        ''' <summary>
        ''' The item keeps the designed bounds: CanGrow, CanShrink and AutoWidth do not fit it to
        ''' the text here, as they do in XtraReports.
        ''' </summary>
        Friend Overrides Function MakeItem(bounds As RectangleF) As PageItem
            Dim item = MyBase.MakeItem(bounds)
            item.Text = Text
            item.ShrinkText = TextFitMode = TextFitMode.ShrinkOnly
            Return item
        End Function
    End Class

    ''' <summary>Prints the date the document is built, through TextFormatString.</summary>
    Public Class XRPageInfo
        Inherits XRLabel

        Public Property PageInfo As PageInfo

        Friend Overrides Function MakeItem(bounds As RectangleF) As PageItem
            ' Only PageInfo.DateTime gives text here, read when the item is made; any other kind,
            ' page numbers among them, prints the label's own Text, where XtraReports prints that
            ' kind of page information.
            If PageInfo = PageInfo.DateTime Then Text = FormatValue(Date.Now)
            Return MyBase.MakeItem(bounds)
        End Function
    End Class

    Public Class XRBarCode
        Inherits XRControl

        Public Property Alignment As TextAlignment
        Public Property AnchorHorizontal As HorizontalAnchorStyles
        ''' <summary>True: the bars fill the width; False: each module is Module wide.</summary>
        Public Property AutoModule As Boolean
        Public Property [Module] As Single = 2
        Public Property BarCodeOrientation As BarCodeOrientation
        Public Property ShowText As Boolean = True
        Public Property Symbology As BarCodeGeneratorBase = New Code128Generator()

        ''' <summary>
        ''' Alignment is not passed to the item, so it does not place the bars within the control as
        ''' it does in XtraReports.
        ''' </summary>
        Friend Overrides Function MakeItem(bounds As RectangleF) As PageItem
            Dim item = MyBase.MakeItem(bounds)
            item.Text = Text
            item.BarCode = Symbology
            item.ShowText = ShowText
            item.RotateLeft = BarCodeOrientation = BarCodeOrientation.RotateLeft
            item.ModuleWidth = If(AutoModule, 0, [Module])
            Return item
        End Function
    End Class

    ''' <summary>Shows the picture file its ImageUrl names; ImageSource pictures stay undecoded.</summary>
    Public Class XRPictureBox
        Inherits XRControl

        Public Property ImageSource As DevExpress.XtraPrinting.Drawing.ImageSource
        Public Property ImageUrl As String
        Public Property Sizing As ImageSizeMode

        Friend Overrides Function MakeItem(bounds As RectangleF) As PageItem
            Dim item = MyBase.MakeItem(bounds)
            item.ImagePath = ImageUrl
            item.Sizing = Sizing
            Return item
        End Function
    End Class

    Public Class XRLine
        Inherits XRControl

        Public Property LineDirection As LineDirection
        Public Property LineWidth As Single = 1

        Friend Overrides Function MakeItem(bounds As RectangleF) As PageItem
            Dim item = MyBase.MakeItem(bounds)
            item.Line = LineDirection
            item.LineWidth = LineWidth
            Return item
        End Function
    End Class

    Public Class Band
        Inherits XRControl

        Public Property HeightF As Single
        ''' <summary>Width of the band's strip on the page, set by the report as it lays it out.</summary>
        Friend Width As Single

        Friend Overrides Function MakeItem(bounds As RectangleF) As PageItem
            Return MyBase.MakeItem(New RectangleF(bounds.X, bounds.Y, Width, HeightF))
        End Function
    End Class

    Public Class TopMarginBand
        Inherits Band
    End Class

    Public Class BottomMarginBand
        Inherits Band
    End Class

    Public Class MultiColumn
        Public Property ColumnSpacing As Single
        Public Property ColumnWidth As Single
        Public Property Layout As ColumnLayout
        Public Property Mode As MultiColumnMode
    End Class

    Public Class HierarchyPrintOptions
        Public Property Indent As Single
    End Class

    Public Class DetailBand
        Inherits Band

        Public ReadOnly Property MultiColumn As New MultiColumn()
        Public ReadOnly Property HierarchyPrintOptions As New HierarchyPrintOptions()
        Public Property SnapLinePadding As PaddingInfo
    End Class

    Public Class CalculatedField
        Inherits System.ComponentModel.Component

        Public Property DataMember As String
        Public Property Name As String
    End Class

End Namespace
