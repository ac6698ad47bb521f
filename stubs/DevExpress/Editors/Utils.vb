' Stand-in for DevExpress.Utils and DevExpress.Data (see README.md): appearance, images, tool tips and
' the enumerations that the forms' designers set.
Namespace DevExpress.Utils

    Public Enum DefaultBoolean
        [Default]
        [True]
        [False]
    End Enum

    Public Enum VertAlignment
        [Default]
        Center
    End Enum

    Public Enum FormatType
        None
        Numeric
    End Enum

    Public Class FormatInfo
        Public Property FormatType As FormatType
    End Class

    ''' <summary>Font of a control; applied to its owner when Options.UseFont is on.</summary>
    Public Class AppearanceObject
        Private ReadOnly owner As Control
        Private fontValue As Font

        Public Sub New(owner As Control)
            Me.owner = owner
            Options = New AppearanceOptions(Me)
        End Sub

        Public ReadOnly Property Options As AppearanceOptions

        Public Property Font As Font
            Get
                Return fontValue
            End Get
            Set(value As Font)
                ' Setting Font here does not turn UseFont on, so the owner's font changes only
                ' once UseFont is also true, in either order; DevExpress turns UseFont on by
                ' itself when an appearance's Font is assigned.
                fontValue = value
                Apply()
            End Set
        End Property

        Friend Sub Apply()
            If owner IsNot Nothing AndAlso Options.UseFont AndAlso fontValue IsNot Nothing Then owner.Font = fontValue
        End Sub
    End Class

    Public Class AppearanceOptions
        Private ReadOnly appearance As AppearanceObject
        Private useFontValue As Boolean

        Friend Sub New(appearance As AppearanceObject)
            Me.appearance = appearance
        End Sub

        Public Property UseFont As Boolean
            Get
                Return useFontValue
            End Get
            Set(value As Boolean)
                useFontValue = value
                appearance.Apply()
            End Set
        End Property
    End Class

    ''' <summary>Images of a button, bar item or group; a button shows Image.</summary>
    Public Class ImageOptions
        Private ReadOnly owner As ButtonBase
        Private imageValue As Image

        Public Sub New(Optional owner As ButtonBase = Nothing)
            Me.owner = owner
        End Sub

        Public Property Image As Image
            Get
                Return imageValue
            End Get
            Set(value As Image)
                imageValue = value
                If owner IsNot Nothing Then owner.Image = value
            End Set
        End Property

        Public Property LargeImage As Image
    End Class

    ''' <summary>A tool tip of a title and text items; its Text joins them.</summary>
    Public Class SuperToolTip
        Public ReadOnly Property Items As New List(Of ToolTipItem)
        Public Property FixedTooltipWidth As Boolean
        Public Property MaxWidth As Integer

        Public ReadOnly Property Text As String
            Get
                Return String.Join(vbCrLf, Items.Select(Function(i) i.Text))
            End Get
        End Property
    End Class

    Public Class ToolTipItem
        Public Property Text As String
        Public Property LeftIndent As Integer
    End Class

    Public Class ToolTipTitleItem
        Inherits ToolTipItem
    End Class

End Namespace

Namespace DevExpress.Data

    Public Enum ColumnSortOrder
        None
        Ascending
        Descending
    End Enum

End Namespace
