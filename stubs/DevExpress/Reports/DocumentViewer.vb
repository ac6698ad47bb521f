' Stand-in for DevExpress.XtraPrinting.Preview.DocumentViewer (see README.md): shows a report's pages
' one under the other at 100 % zoom, painting each placed item; barcodes are drawn from the modules
' ZXing.Net's writers give.
Imports DevExpress.XtraReports.UI

Namespace DevExpress.XtraPrinting.Preview

    Public Class DocumentViewer
        Inherits ScrollableControl

        Private Const Gap = 16
        ''' <summary>Screen pixels per inch at 100 % zoom.</summary>
        Private Const ScreenDpi = 96.0F
        Private source As Object
        Private ReadOnly images As New Dictionary(Of String, Image)

        Public Property IsMetric As Boolean

        Public Sub New()
            DoubleBuffered = True
            ResizeRedraw = True
            AutoScroll = True
            BackColor = Color.Gray
        End Sub

        ''' <summary>The report shown; one with no document yet gets it built.</summary>
        Public Property DocumentSource As Object
            Get
                Return source
            End Get
            Set(value As Object)
                source = value
                Dim report = TryCast(value, XtraReport)
                If report IsNot Nothing AndAlso report.Pages.Count = 0 Then report.CreateDocument()
                Dim width = 0F, height = 0F
                For Each page In Pages()
                    width = Math.Max(width, page.Size.Width * ScreenDpi / page.Dpi)
                    height += page.Size.Height * ScreenDpi / page.Dpi + Gap
                Next
                AutoScrollMinSize = New Size(CInt(width) + 2 * Gap, CInt(height) + Gap)
                Invalidate()
            End Set
        End Property

        Private Function Pages() As List(Of Page)
            Dim report = TryCast(source, XtraReport)
            Return If(report Is Nothing, New List(Of Page), report.Pages)
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim top As Single = Gap + AutoScrollPosition.Y
            For Each page In Pages()
                Dim scale = ScreenDpi / page.Dpi
                Dim width = page.Size.Width * scale, height = page.Size.Height * scale
                Dim left = Math.Max(Gap, (ClientSize.Width - width) / 2) + AutoScrollPosition.X
                If top < ClientSize.Height AndAlso top + height > 0 Then
                    e.Graphics.FillRectangle(Brushes.White, left, top, width, height)
                    For Each item In page.Items
                        Dim b = item.Bounds
                        PaintItem(e.Graphics, item, New RectangleF(left + b.X * scale, top + b.Y * scale, b.Width * scale, b.Height * scale), scale)
                    Next
                End If
                top += height + Gap
            Next
        End Sub

        Private Sub PaintItem(g As Graphics, item As PageItem, r As RectangleF, scale As Single)
            If item.BackColor.A > 0 Then
                Using brush As New SolidBrush(item.BackColor)
                    g.FillRectangle(brush, r)
                End Using
            End If
            Dim p = item.Padding, k = ScreenDpi / p.Dpi
            Dim inner As New RectangleF(r.X + p.Left * k, r.Y + p.Top * k, r.Width - (p.Left + p.Right) * k, r.Height - (p.Top + p.Bottom) * k)
            If item.Line.HasValue Then
                Using pen As New Pen(item.ForeColor, item.LineWidth)
                    If item.Line = LineDirection.BackSlant Then
                        g.DrawLine(pen, r.Left, r.Top, r.Right, r.Bottom)
                    Else
                        g.DrawLine(pen, r.Left, r.Top + r.Height / 2, r.Right, r.Top + r.Height / 2)
                    End If
                End Using
            ElseIf item.BarCode IsNot Nothing Then
                PaintBarCode(g, item, inner, scale)
            ElseIf Not String.IsNullOrEmpty(item.ImagePath) Then
                PaintImage(g, item, inner)
            ElseIf Not String.IsNullOrEmpty(item.Text) Then
                PaintText(g, item.Text, item, inner)
            End If
            If item.Borders <> BorderSide.None Then
                Using pen As New Pen(item.BorderColor, item.BorderWidth) With {.DashStyle = CType(item.BorderDashStyle, Drawing2D.DashStyle)}
                    If item.Borders.HasFlag(BorderSide.Left) Then g.DrawLine(pen, r.Left, r.Top, r.Left, r.Bottom)
                    If item.Borders.HasFlag(BorderSide.Top) Then g.DrawLine(pen, r.Left, r.Top, r.Right, r.Top)
                    If item.Borders.HasFlag(BorderSide.Right) Then g.DrawLine(pen, r.Right, r.Top, r.Right, r.Bottom)
                    If item.Borders.HasFlag(BorderSide.Bottom) Then g.DrawLine(pen, r.Left, r.Bottom, r.Right, r.Bottom)
                End Using
            End If
        End Sub

        Private Shared Function MakeFont(item As PageItem, points As Single) As Font
            Return New Font(item.Font.Name, points * ScreenDpi / 72, CType(item.Font.Style, FontStyle), GraphicsUnit.Pixel)
        End Function

        ''' <summary>Wraps the text in the box; TextFitMode ShrinkOnly makes the font smaller until it fits.</summary>
        Private Shared Sub PaintText(g As Graphics, text As String, item As PageItem, r As RectangleF)
            Dim points = item.Font.Size
            Dim font = MakeFont(item, points)
            Using format As New StringFormat() With {.Alignment = CType(item.Alignment Mod 3, StringAlignment), .LineAlignment = CType(item.Alignment \ 3, StringAlignment)}
                While item.ShrinkText AndAlso points > 4 AndAlso g.MeasureString(text, font, CInt(r.Width), format).Height > r.Height
                    font.Dispose()
                    points *= 0.9F
                    font = MakeFont(item, points)
                End While
                Using brush As New SolidBrush(item.ForeColor)
                    g.DrawString(text, font, brush, r, format)
                End Using
            End Using
            font.Dispose()
        End Sub

        ''' <summary>Bars over the box (a quarter turn left for RotateLeft), the value under them when
        ''' ShowText; a value the symbology cannot hold prints as plain text.</summary>
        Private Shared Sub PaintBarCode(g As Graphics, item As PageItem, r As RectangleF, scale As Single)
            Dim modules As Boolean()
            Try
                modules = item.BarCode.Encode(If(item.Text, ""))
            Catch ex As ArgumentException
                If Not String.IsNullOrEmpty(item.Text) Then PaintText(g, item.Text, item, r)
                Return
            End Try
            Dim state = g.Save()
            If item.RotateLeft Then
                g.TranslateTransform(r.Left, r.Bottom)
                g.RotateTransform(-90)
                r = New RectangleF(0, 0, r.Height, r.Width)
            End If
            Dim textHeight = 0F
            If item.ShowText Then
                Using font = MakeFont(item, item.Font.Size)
                    textHeight = Math.Min(font.GetHeight(g), r.Height / 2)
                End Using
            End If
            Dim moduleWidth = If(item.ModuleWidth > 0, item.ModuleWidth * scale, r.Width / modules.Length)
            Dim x = r.Left + (r.Width - moduleWidth * modules.Length) / 2
            Using brush As New SolidBrush(item.ForeColor)
                For i = 0 To modules.Length - 1
                    If modules(i) Then g.FillRectangle(brush, x + i * moduleWidth, r.Top, moduleWidth, r.Height - textHeight)
                Next
            End Using
            If item.ShowText Then PaintText(g, item.Text, item, New RectangleF(r.Left, r.Bottom - textHeight, r.Width, textHeight))
            g.Restore(state)
        End Sub

        ''' <summary>The picture file the item names, stretched, zoomed to fit or squeezed when larger.</summary>
        Private Sub PaintImage(g As Graphics, item As PageItem, r As RectangleF)
            If Not images.ContainsKey(item.ImagePath) Then
                images(item.ImagePath) = If(IO.File.Exists(item.ImagePath), Image.FromFile(item.ImagePath), Nothing)
            End If
            Dim picture = images(item.ImagePath)
            If picture Is Nothing Then Return
            Dim k = 1.0F
            If item.Sizing = ImageSizeMode.ZoomImage OrElse item.Sizing = ImageSizeMode.Squeeze Then
                k = Math.Min(r.Width / picture.Width, r.Height / picture.Height)
                If item.Sizing = ImageSizeMode.Squeeze Then k = Math.Min(k, 1)
            End If
            If item.Sizing = ImageSizeMode.StretchImage Then
                g.DrawImage(picture, r)
            Else
                Dim w = picture.Width * k, h = picture.Height * k
                Dim state = g.Save()
                g.SetClip(r)
                g.DrawImage(picture, If(item.Sizing = ImageSizeMode.Normal, r.Left, r.Left + (r.Width - w) / 2), If(item.Sizing = ImageSizeMode.Normal, r.Top, r.Top + (r.Height - h) / 2), w, h)
                g.Restore(state)
            End If
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then
                For Each picture In images.Values.Where(Function(i) i IsNot Nothing)
                    picture.Dispose()
                Next
            End If
            MyBase.Dispose(disposing)
        End Sub
    End Class

End Namespace
