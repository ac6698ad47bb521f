' Stand-in for DevExpress.XtraBars, its ribbon and the print-preview bar items (see README.md): the
' ribbon is a ToolStrip that shows its first page's groups as drop-downs of their items, the status
' bar a StatusStrip with its items.
' The items' print, page-setup and export commands are the host's and are not rebuilt, so an item
' shows as the designer left it (disabled until a host enables it).
Namespace DevExpress.XtraBars

    Public Enum BarItemVisibility
        Always
        Never
        OnlyInCustomizing
    End Enum

    Public Enum BarButtonStyle
        [Default]
        Check
        DropDown
    End Enum

    Public Enum BarItemLinkAlignment
        [Default]
        Left
        Right
    End Enum

    Public Enum BarStaticItemSize
        Content
        None
    End Enum

    Public Class BarItem
        Inherits ComponentModel.Component

        Public Property Name As String
        Public Property Id As Integer
        Public Property Caption As String
        Public Property Hint As String
        Public Property Description As String
        Public Property Enabled As Boolean = True
        Public Property Visibility As BarItemVisibility
        Public Property Alignment As BarItemLinkAlignment
        Public Property SuperTip As Utils.SuperToolTip
        Public ReadOnly Property ImageOptions As New Utils.ImageOptions()

        ''' <summary>The ToolStrip item that shows this bar item.</summary>
        Friend Overridable Function CreateStripItem() As ToolStripItem
            Return New ToolStripMenuItem(Caption, ImageOptions.Image) With {
                .Enabled = Enabled,
                .Visible = Visibility = BarItemVisibility.Always,
                .ToolTipText = If(SuperTip IsNot Nothing, SuperTip.Text, Hint)}
        End Function
    End Class

    Public Class BarButtonItem
        Inherits BarItem

        Public Property ButtonStyle As BarButtonStyle
    End Class

    Public Class BarStaticItem
        Inherits BarItem

        Public Property AutoSize As BarStaticItemSize
        Public Property LeftIndent As Integer
        Public Property RightIndent As Integer

        Friend Overrides Function CreateStripItem() As ToolStripItem
            Return New ToolStripStatusLabel(Caption) With {.Visible = Visibility = BarItemVisibility.Always}
        End Function
    End Class

    Public Class BarEditItem
        Inherits BarItem

        Public Property Edit As XtraEditors.Repository.RepositoryItem
        Public Property EditValue As Object
        Public Property EditWidth As Integer
        Public Property EditHeight As Integer

        Friend Overrides Function CreateStripItem() As ToolStripItem
            Return New ToolStripStatusLabel(CStr(EditValue)) With {.Enabled = Enabled, .Visible = Visibility = BarItemVisibility.Always}
        End Function
    End Class

    ''' <summary>Links of a group or status bar: the items it shows, in order.</summary>
    Public Class BarItemLinkCollection
        Inherits List(Of BarItem)

        ''' <summary>
        ''' beginGroup is ignored in this stub. In DevExpress it makes the link start a new group,
        ''' drawn with a separator before it.
        ''' </summary>
        Public Overloads Sub Add(item As BarItem, beginGroup As Boolean)
            Add(item)
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraBars.Ribbon

    ''' <summary>A ToolStrip that shows each group of its first page as a drop-down of its items.</summary>
    Public Class RibbonControl
        Inherits ToolStrip
        Implements ComponentModel.ISupportInitialize

        Public Sub New()
            MyBase.New()
            AutoSize = False
            GripStyle = ToolStripGripStyle.Hidden
        End Sub

        Public Shadows ReadOnly Property Items As New List(Of BarItem)
        Public ReadOnly Property Pages As New List(Of RibbonPage)
        Public ReadOnly Property RepositoryItems As New List(Of XtraEditors.Repository.RepositoryItem)
        Public ReadOnly Property ExpandCollapseItem As New BarButtonItem With {.Visibility = BarItemVisibility.Never}
        Public Property MaxItemId As Integer
        Public Property AutoHideEmptyItems As Boolean
        Public Property StatusBar As RibbonStatusBar
        Public Property TransparentEditorsMode As Utils.DefaultBoolean

        ''' <summary>
        ''' This is empty in this stub. The DevExpress ribbon uses BeginInit and EndInit to hold
        ''' back its layout while the designer sets its properties.
        ''' </summary>
        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            ' Only the first page's groups are shown, each as a drop-down. The DevExpress ribbon
            ' shows every page as a tab with its groups laid out inside it.
            If Pages.Count = 0 Then Return
            For Each group In Pages(0).Groups
                Dim button As New ToolStripDropDownButton(group.Text, group.ImageOptions.Image)
                For Each link In group.ItemLinks
                    button.DropDownItems.Add(link.CreateStripItem())
                Next
                MyBase.Items.Add(button)
            Next
        End Sub
    End Class

    Public Class RibbonPage
        Inherits ComponentModel.Component

        Public Property Name As String
        Public Property Text As String
        Public ReadOnly Property Groups As New List(Of RibbonPageGroup)
    End Class

    Public Class RibbonPageGroup
        Inherits ComponentModel.Component

        Public Property Name As String
        Public Property Text As String
        Public Property AllowTextClipping As Boolean
        Public Property CaptionButtonVisible As Utils.DefaultBoolean
        Public Property SuperTip As Utils.SuperToolTip
        Public ReadOnly Property ImageOptions As New Utils.ImageOptions()
        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
    End Class

    ''' <summary>A StatusStrip that shows its linked items.</summary>
    Public Class RibbonStatusBar
        Inherits StatusStrip

        Public ReadOnly Property ItemLinks As New BarItemLinkCollection
        Public Property Ribbon As RibbonControl

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            For Each link In ItemLinks
                Items.Add(link.CreateStripItem())
            Next
        End Sub
    End Class

End Namespace

Namespace DevExpress.XtraPrinting

    Public Enum PrintingSystemCommand
        None
        Print
        StopPageBuilding
        PageSetup
        Scale
        ZoomOut
        ZoomIn
        Watermark
        SendFile
        SendMail
        ClosePreview
        PageOrientation
        PaperSize
        PageMargins
        SendPdf
        SendTxt
        SendCsv
        SendMht
        SendXls
        SendXlsx
        SendRtf
        SendGraphic
        ExportPdf
        ExportHtm
        ExportTxt
        ExportCsv
        ExportMht
        ExportXls
        ExportXlsx
        ExportRtf
        ExportGraphic
        Find
    End Enum

End Namespace

Namespace DevExpress.XtraPrinting.Preview

    Public Enum PrintPreviewRibbonPageGroupKind
        Print
        PageSetup
        Zoom
    End Enum

    Public Class PrintPreviewBarItem
        Inherits XtraBars.BarButtonItem

        Public Property Command As PrintingSystemCommand
        Public Property ContextSpecifier As Object
    End Class

    Public Class PrintPreviewStaticItem
        Inherits XtraBars.BarStaticItem

        Public Property Type As String
    End Class

    Public Class ProgressBarEditItem
        Inherits XtraBars.BarEditItem

        Public Property ContextSpecifier As Object
    End Class

    Public Class ZoomTrackBarEditItem
        Inherits XtraBars.BarEditItem

        Public Property ContextSpecifier As Object
        Public Property Range As Integer()
    End Class

    Public Class PrintPreviewRibbonPage
        Inherits XtraBars.Ribbon.RibbonPage

        Public Property ContextSpecifier As Object
    End Class

    Public Class PrintPreviewRibbonPageGroup
        Inherits XtraBars.Ribbon.RibbonPageGroup

        Public Property Kind As PrintPreviewRibbonPageGroupKind
        Public Property ContextSpecifier As Object
    End Class

    ''' <summary>Ties a ribbon and status bar to the viewer whose document their commands act on.</summary>
    Public Class DocumentViewerRibbonController
        Inherits ComponentModel.Component
        Implements ComponentModel.ISupportInitialize

        Public Sub New(container As ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Property DocumentViewer As DocumentViewer
        Public Property RibbonControl As XtraBars.Ribbon.RibbonControl
        Public Property RibbonStatusBar As XtraBars.Ribbon.RibbonStatusBar

        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
