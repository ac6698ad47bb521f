Namespace My.Resources

    '''<summary>
    '''  The print preview ribbon's images, read by frmVistaPrevia2's designer.
    '''</summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module PrintRibbonControllerResources

        Private resourceMan As Global.System.Resources.ResourceManager

        Private resourceCulture As Global.System.Globalization.CultureInfo

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Mis_Etiquetas.PrintRibbonControllerResources", GetType(PrintRibbonControllerResources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_ClosePreview() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_ClosePreview", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_ClosePreviewLarge() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_ClosePreviewLarge", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_ExportCsv() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_ExportCsv", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_ExportCsvLarge() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_ExportCsvLarge", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_ExportGraphic() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_ExportGraphic", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_ExportGraphicLarge() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_ExportGraphicLarge", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_ExportHtm() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_ExportHtm", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_ExportHtmLarge() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_ExportHtmLarge", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_ExportMht() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_ExportMht", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_ExportMhtLarge() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_ExportMhtLarge", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_ExportPdf() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_ExportPdf", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_ExportPdfLarge() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_ExportPdfLarge", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_ExportRtf() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_ExportRtf", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_ExportRtfLarge() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_ExportRtfLarge", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_ExportTxt() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_ExportTxt", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_ExportTxtLarge() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_ExportTxtLarge", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_ExportXls() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_ExportXls", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_ExportXlsLarge() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_ExportXlsLarge", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_ExportXlsx() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_ExportXlsx", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_ExportXlsxLarge() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_ExportXlsxLarge", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_Find() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_Find", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_FindLarge() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_FindLarge", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_PageMargins() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_PageMargins", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_PageMarginsLarge() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_PageMarginsLarge", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_PageOrientation() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_PageOrientation", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_PageOrientationLarge() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_PageOrientationLarge", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_PaperSize() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_PaperSize", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_PaperSizeLarge() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_PaperSizeLarge", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_Print() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_Print", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_PrintDirect() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_PrintDirect", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_PrintLarge() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_PrintLarge", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_Scale() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_Scale", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_ScaleLarge() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_ScaleLarge", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_SendCsv() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_SendCsv", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_SendCsvLarge() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_SendCsvLarge", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_SendGraphic() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_SendGraphic", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_SendGraphicLarge() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_SendGraphicLarge", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_SendMht() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_SendMht", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_SendMhtLarge() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_SendMhtLarge", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_SendPdf() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_SendPdf", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_SendPdfLarge() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_SendPdfLarge", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_SendRtf() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_SendRtf", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_SendRtfLarge() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_SendRtfLarge", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_SendTxt() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_SendTxt", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_SendTxtLarge() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_SendTxtLarge", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_SendXls() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_SendXls", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_SendXlsLarge() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_SendXlsLarge", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_SendXlsx() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_SendXlsx", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_SendXlsxLarge() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_SendXlsxLarge", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_Watermark() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_Watermark", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_WatermarkLarge() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_WatermarkLarge", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_Zoom() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_Zoom", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_ZoomIn() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_ZoomIn", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_ZoomInLarge() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_ZoomInLarge", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_ZoomOut() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_ZoomOut", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property RibbonPrintPreview_ZoomOutLarge() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RibbonPrintPreview_ZoomOutLarge", resourceCulture), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
