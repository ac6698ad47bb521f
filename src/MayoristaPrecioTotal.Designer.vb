<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class MayoristaPrecioTotal
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Report Designer
    'It can be modified using the Report Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.detailBand1 = New DevExpress.XtraReports.UI.DetailBand()
        Me.topMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.bottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.panel1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.label1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.line1 = New DevExpress.XtraReports.UI.XRLine()
        Me.label4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.parameter1 = New DevExpress.XtraReports.Parameters.Parameter()
        Me.decimal_param = New DevExpress.XtraReports.Parameters.Parameter()
        Me.ProductosDataSet1 = New Mis_Etiquetas.productosDataSet()
        Me.ProductoslistaTableAdapter = New Mis_Etiquetas.productosDataSetTableAdapters.productoslistaTableAdapter()
        CType(Me.ProductosDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detailBand1
        '
        Me.detailBand1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.panel1})
        Me.detailBand1.Dpi = 254.0!
        Me.detailBand1.HeightF = 1400.0!
        Me.detailBand1.Name = "detailBand1"
        '
        'topMarginBand1
        '
        Me.topMarginBand1.Dpi = 254.0!
        Me.topMarginBand1.HeightF = 104.0!
        Me.topMarginBand1.Name = "topMarginBand1"
        '
        'bottomMarginBand1
        '
        Me.bottomMarginBand1.Dpi = 254.0!
        Me.bottomMarginBand1.HeightF = 19.0!
        Me.bottomMarginBand1.Name = "bottomMarginBand1"
        '
        'panel1
        '
        Me.panel1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.panel1.CanGrow = False
        Me.panel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.label1, Me.label2, Me.label3, Me.line1, Me.label4, Me.label5})
        Me.panel1.Dpi = 254.0!
        Me.panel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.panel1.Name = "panel1"
        Me.panel1.SizeF = New System.Drawing.SizeF(1900.0!, 1375.0!)
        '
        'label1
        '
        Me.label1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.label1.CanGrow = False
        Me.label1.Dpi = 254.0!
        Me.label1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[descripcion]")})
        Me.label1.Font = New DevExpress.Drawing.DXFont("Times New Roman", 35.0!)
        Me.label1.LocationFloat = New DevExpress.Utils.PointFloat(14.0!, 13.0!)
        Me.label1.Multiline = True
        Me.label1.Name = "label1"
        Me.label1.SizeF = New System.Drawing.SizeF(1860.0!, 286.0!)
        Me.label1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.label1.TextFitMode = DevExpress.XtraReports.UI.TextFitMode.ShrinkOnly
        '
        'label2
        '
        Me.label2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.label2.Dpi = 254.0!
        Me.label2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[lote1]")})
        Me.label2.Font = New DevExpress.Drawing.DXFont("Times New Roman", 22.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.label2.LocationFloat = New DevExpress.Utils.PointFloat(37.0!, 320.0!)
        Me.label2.Multiline = True
        Me.label2.Name = "label2"
        Me.label2.SizeF = New System.Drawing.SizeF(1826.0!, 110.0!)
        Me.label2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.label2.TextFormatString = "Precio Total x {0} Unid"
        '
        'label3
        '
        Me.label3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.label3.CanGrow = False
        Me.label3.Dpi = 254.0!
        Me.label3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif (" & Global.Microsoft.VisualBasic.ChrW(10) & "  ?decimal_param == true," & Global.Microsoft.VisualBasic.ChrW(10) & "  FormatString('{0:$#,0.00}', [precio3])," & Global.Microsoft.VisualBasic.ChrW(10) & "  FormatString('{0:$#,0}', [precio3])" & Global.Microsoft.VisualBasic.ChrW(10) & "  )")})
        Me.label3.Font = New DevExpress.Drawing.DXFont("Times New Roman", 75.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.label3.LocationFloat = New DevExpress.Utils.PointFloat(37.0!, 430.0!)
        Me.label3.Multiline = True
        Me.label3.Name = "label3"
        Me.label3.SizeF = New System.Drawing.SizeF(1826.0!, 400.0!)
        Me.label3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.label3.TextFitMode = DevExpress.XtraReports.UI.TextFitMode.ShrinkOnly
        '
        'line1
        '
        Me.line1.Dpi = 254.0!
        Me.line1.LineWidth = 2
        Me.line1.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 860.0!)
        Me.line1.Name = "line1"
        Me.line1.SizeF = New System.Drawing.SizeF(1856.0!, 20.0!)
        '
        'label4
        '
        Me.label4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.label4.Dpi = 254.0!
        Me.label4.Font = New DevExpress.Drawing.DXFont("Times New Roman", 25.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.label4.LocationFloat = New DevExpress.Utils.PointFloat(37.0!, 950.0!)
        Me.label4.Multiline = True
        Me.label4.Name = "label4"
        Me.label4.SizeF = New System.Drawing.SizeF(900.0!, 150.0!)
        Me.label4.Text = "x 1 Unid."
        Me.label4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'label5
        '
        Me.label5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.label5.CanGrow = False
        Me.label5.Dpi = 254.0!
        Me.label5.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif (" & Global.Microsoft.VisualBasic.ChrW(10) & "  ?decimal_param == true," & Global.Microsoft.VisualBasic.ChrW(10) & "  FormatString('{0:$#,0.00}', [precio])," & Global.Microsoft.VisualBasic.ChrW(10) & "  FormatString('{0:$#,0}', [precio])" & Global.Microsoft.VisualBasic.ChrW(10) & "  )")})
        Me.label5.Font = New DevExpress.Drawing.DXFont("Times New Roman", 45.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.label5.LocationFloat = New DevExpress.Utils.PointFloat(937.0!, 900.0!)
        Me.label5.Multiline = True
        Me.label5.Name = "label5"
        Me.label5.SizeF = New System.Drawing.SizeF(900.0!, 260.0!)
        Me.label5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.label5.TextFitMode = DevExpress.XtraReports.UI.TextFitMode.ShrinkOnly
        '
        'parameter1
        '
        Me.parameter1.Description = "Parameter1"
        Me.parameter1.Name = "parameter1"
        Me.parameter1.Type = GetType(Integer)
        Me.parameter1.ValueInfo = "0"
        '
        'decimal_param
        '
        Me.decimal_param.Description = "Parameter2"
        Me.decimal_param.Name = "decimal_param"
        Me.decimal_param.Type = GetType(Boolean)
        Me.decimal_param.ValueInfo = "False"
        '
        'ProductosDataSet1
        '
        Me.ProductosDataSet1.DataSetName = "productosDataSet"
        Me.ProductosDataSet1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ProductoslistaTableAdapter
        '
        Me.ProductoslistaTableAdapter.ClearBeforeFill = True
        '
        'MayoristaPrecioTotal
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.detailBand1, Me.topMarginBand1, Me.bottomMarginBand1})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.ProductosDataSet1})
        Me.DataAdapter = Me.ProductoslistaTableAdapter
        Me.DataMember = "productoslista"
        Me.DataSource = Me.ProductosDataSet1
        Me.Dpi = 254.0!
        Me.FilterString = "[IdLista] = ?parameter1"
        Me.Margins = New DevExpress.Drawing.DXMargins(130.0!, 0.0!, 104.0!, 19.0!)
        Me.PageHeight = 2970
        Me.PageWidth = 2100
        Me.PaperKind = DevExpress.Drawing.Printing.DXPaperKind.A4
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.parameter1, Me.decimal_param})
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        CType(Me.ProductosDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents detailBand1 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents topMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents bottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents panel1 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents label1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents line1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents label4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents parameter1 As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents decimal_param As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents ProductosDataSet1 As Mis_Etiquetas.productosDataSet
    Friend WithEvents ProductoslistaTableAdapter As Mis_Etiquetas.productosDataSetTableAdapters.productoslistaTableAdapter
End Class
