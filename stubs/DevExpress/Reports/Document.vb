' Stand-in for the document an XtraReport builds (see README.md): pages of placed items, in the
' report's unit, that DocumentViewer paints.
Imports DevExpress.Drawing
Imports DevExpress.XtraPrinting.BarCode

Namespace DevExpress.XtraPrinting

    Public Class Page
        ''' <summary>Width and height in the report's unit; a roll page's height fits its labels.</summary>
        Public Property Size As SizeF
        ''' <summary>Report units per inch.</summary>
        Public ReadOnly Property Dpi As Single
        Public ReadOnly Property Items As New List(Of PageItem)

        Public Sub New(size As SizeF, dpi As Single)
            Me.Size = size
            Me.Dpi = dpi
        End Sub
    End Class

    ''' <summary>One control as printed for one row: where, what and how.</summary>
    Public Class PageItem
        Public Bounds As RectangleF
        Public Text As String
        Public Font As DXFont
        Public ForeColor As Color
        Public BackColor As Color
        Public Alignment As TextAlignment
        Public Padding As PaddingInfo
        Public ShrinkText As Boolean
        Public Borders As BorderSide
        Public BorderColor As Color
        Public BorderWidth As Single
        Public BorderDashStyle As BorderDashStyle
        Public ImagePath As String
        Public Sizing As ImageSizeMode
        ''' <summary>Set for a barcode: Text is its value.</summary>
        Public BarCode As BarCodeGeneratorBase
        Public ShowText As Boolean
        Public RotateLeft As Boolean
        ''' <summary>Width of one bar module in the report's unit; 0 stretches the bars over the width.</summary>
        Public ModuleWidth As Single
        ''' <summary>Set for a line: its direction and width in pixels.</summary>
        Public Line As DevExpress.XtraReports.UI.LineDirection?
        Public LineWidth As Single
    End Class

End Namespace
