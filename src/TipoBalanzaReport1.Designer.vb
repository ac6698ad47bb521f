<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class TipoBalanzaReport1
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
        Dim codabarGenerator1 As DevExpress.XtraPrinting.BarCode.CodabarGenerator = New DevExpress.XtraPrinting.BarCode.CodabarGenerator()
        Me.detailBand1 = New DevExpress.XtraReports.UI.DetailBand()
        Me.topMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.bottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.panel1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.label1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.barCode1 = New DevExpress.XtraReports.UI.XRBarCode()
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
        Me.detailBand1.HeightF = 470.0!
        Me.detailBand1.MultiColumn.ColumnSpacing = 20.0!
        Me.detailBand1.MultiColumn.ColumnWidth = 550.0!
        Me.detailBand1.MultiColumn.Layout = DevExpress.XtraPrinting.ColumnLayout.AcrossThenDown
        Me.detailBand1.MultiColumn.Mode = DevExpress.XtraReports.UI.MultiColumnMode.UseColumnWidth
        Me.detailBand1.Name = "detailBand1"
        '
        'topMarginBand1
        '
        Me.topMarginBand1.Dpi = 254.0!
        Me.topMarginBand1.HeightF = 200.0!
        Me.topMarginBand1.Name = "topMarginBand1"
        '
        'bottomMarginBand1
        '
        Me.bottomMarginBand1.Dpi = 254.0!
        Me.bottomMarginBand1.HeightF = 0.0!
        Me.bottomMarginBand1.Name = "bottomMarginBand1"
        '
        'panel1
        '
        Me.panel1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.panel1.CanGrow = False
        Me.panel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.label1, Me.label2, Me.label3, Me.label4, Me.label5, Me.label6, Me.label7, Me.label8, Me.label9, Me.label10, Me.label11, Me.barCode1})
        Me.panel1.Dpi = 254.0!
        Me.panel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.panel1.Name = "panel1"
        Me.panel1.SizeF = New System.Drawing.SizeF(550.0!, 450.0!)
        '
        'label1
        '
        Me.label1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.label1.Dpi = 254.0!
        Me.label1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[descripcion]")})
        Me.label1.Font = New DevExpress.Drawing.DXFont("Arial Narrow", 11.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.label1.LocationFloat = New DevExpress.Utils.PointFloat(14.0!, 12.0!)
        Me.label1.Multiline = True
        Me.label1.Name = "label1"
        Me.label1.SizeF = New System.Drawing.SizeF(528.0!, 60.0!)
        Me.label1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'label2
        '
        Me.label2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.label2.Dpi = 254.0!
        Me.label2.Font = New DevExpress.Drawing.DXFont("Trebuchet MS", 7.0!)
        Me.label2.LocationFloat = New DevExpress.Utils.PointFloat(14.0!, 80.0!)
        Me.label2.Multiline = True
        Me.label2.Name = "label2"
        Me.label2.SizeF = New System.Drawing.SizeF(150.0!, 40.0!)
        Me.label2.Text = "Envasado:"
        Me.label2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'label3
        '
        Me.label3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.label3.Dpi = 254.0!
        Me.label3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[fechaElaboracion]")})
        Me.label3.Font = New DevExpress.Drawing.DXFont("Arial", 8.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.label3.LocationFloat = New DevExpress.Utils.PointFloat(164.0!, 80.0!)
        Me.label3.Multiline = True
        Me.label3.Name = "label3"
        Me.label3.SizeF = New System.Drawing.SizeF(180.0!, 40.0!)
        Me.label3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.label3.TextFormatString = "{0:dd-MM-yyyy}"
        '
        'label4
        '
        Me.label4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.label4.Dpi = 254.0!
        Me.label4.Font = New DevExpress.Drawing.DXFont("Trebuchet MS", 7.0!)
        Me.label4.LocationFloat = New DevExpress.Utils.PointFloat(14.0!, 120.0!)
        Me.label4.Multiline = True
        Me.label4.Name = "label4"
        Me.label4.SizeF = New System.Drawing.SizeF(150.0!, 40.0!)
        Me.label4.Text = "Vence:"
        Me.label4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'label5
        '
        Me.label5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.label5.Dpi = 254.0!
        Me.label5.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[fechaVencimiento]")})
        Me.label5.Font = New DevExpress.Drawing.DXFont("Arial", 8.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.label5.LocationFloat = New DevExpress.Utils.PointFloat(164.0!, 120.0!)
        Me.label5.Multiline = True
        Me.label5.Name = "label5"
        Me.label5.SizeF = New System.Drawing.SizeF(180.0!, 40.0!)
        Me.label5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.label5.TextFormatString = "{0:dd-MM-yyyy}"
        '
        'label6
        '
        Me.label6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.label6.Dpi = 254.0!
        Me.label6.Font = New DevExpress.Drawing.DXFont("Trebuchet MS", 7.0!)
        Me.label6.LocationFloat = New DevExpress.Utils.PointFloat(360.0!, 80.0!)
        Me.label6.Multiline = True
        Me.label6.Name = "label6"
        Me.label6.SizeF = New System.Drawing.SizeF(180.0!, 40.0!)
        Me.label6.Text = "PESO (KG)"
        Me.label6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'label7
        '
        Me.label7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.label7.Dpi = 254.0!
        Me.label7.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[valor]")})
        Me.label7.Font = New DevExpress.Drawing.DXFont("Arial Narrow", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.label7.LocationFloat = New DevExpress.Utils.PointFloat(360.0!, 120.0!)
        Me.label7.Multiline = True
        Me.label7.Name = "label7"
        Me.label7.SizeF = New System.Drawing.SizeF(180.0!, 40.0!)
        Me.label7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'label8
        '
        Me.label8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.label8.Dpi = 254.0!
        Me.label8.Font = New DevExpress.Drawing.DXFont("Trebuchet MS", 7.0!)
        Me.label8.LocationFloat = New DevExpress.Utils.PointFloat(14.0!, 180.0!)
        Me.label8.Multiline = True
        Me.label8.Name = "label8"
        Me.label8.SizeF = New System.Drawing.SizeF(150.0!, 40.0!)
        Me.label8.Text = "Precio x Kg:"
        Me.label8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'label9
        '
        Me.label9.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.label9.Dpi = 254.0!
        Me.label9.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[precioPeso]")})
        Me.label9.Font = New DevExpress.Drawing.DXFont("Arial Narrow", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.label9.LocationFloat = New DevExpress.Utils.PointFloat(164.0!, 180.0!)
        Me.label9.Multiline = True
        Me.label9.Name = "label9"
        Me.label9.SizeF = New System.Drawing.SizeF(110.0!, 40.0!)
        Me.label9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        Me.label9.TextFormatString = "{0:$0.00}"
        '
        'label10
        '
        Me.label10.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.label10.Dpi = 254.0!
        Me.label10.Font = New DevExpress.Drawing.DXFont("Trebuchet MS", 7.0!)
        Me.label10.LocationFloat = New DevExpress.Utils.PointFloat(14.0!, 240.0!)
        Me.label10.Multiline = True
        Me.label10.Name = "label10"
        Me.label10.SizeF = New System.Drawing.SizeF(260.0!, 40.0!)
        Me.label10.Text = "TOTAL"
        Me.label10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'label11
        '
        Me.label11.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.label11.CanGrow = False
        Me.label11.Dpi = 254.0!
        Me.label11.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif (" & Global.Microsoft.VisualBasic.ChrW(10) & "  ?decimal_param == true," & Global.Microsoft.VisualBasic.ChrW(10) & "  FormatString('{0:$#,0.00}', [precio])," & Global.Microsoft.VisualBasic.ChrW(10) & "  FormatString('{0:$#,0}', [precio])" & Global.Microsoft.VisualBasic.ChrW(10) & "  )")})
        Me.label11.Font = New DevExpress.Drawing.DXFont("Arial Narrow", 15.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.label11.LocationFloat = New DevExpress.Utils.PointFloat(14.0!, 280.0!)
        Me.label11.Multiline = True
        Me.label11.Name = "label11"
        Me.label11.SizeF = New System.Drawing.SizeF(260.0!, 80.0!)
        Me.label11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.label11.TextFitMode = DevExpress.XtraReports.UI.TextFitMode.ShrinkOnly
        '
        'barCode1
        '
        codabarGenerator1.WideNarrowRatio = 2.0!
        Me.barCode1.AutoModule = True
        Me.barCode1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.barCode1.Dpi = 254.0!
        Me.barCode1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[cod_barras]")})
        Me.barCode1.LocationFloat = New DevExpress.Utils.PointFloat(280.0!, 180.0!)
        Me.barCode1.Module = 6.0!
        Me.barCode1.Name = "barCode1"
        Me.barCode1.SizeF = New System.Drawing.SizeF(255.0!, 150.0!)
        Me.barCode1.Symbology = codabarGenerator1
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
        'TipoBalanzaReport1
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.detailBand1, Me.topMarginBand1, Me.bottomMarginBand1})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.ProductosDataSet1})
        Me.DataAdapter = Me.ProductoslistaTableAdapter
        Me.DataMember = "productoslista"
        Me.DataSource = Me.ProductosDataSet1
        Me.Dpi = 254.0!
        Me.FilterString = "[IdLista] = ?parameter1"
        Me.Margins = New DevExpress.Drawing.DXMargins(130.0!, 0.0!, 200.0!, 0.0!)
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
    Friend WithEvents label4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents barCode1 As DevExpress.XtraReports.UI.XRBarCode
    Friend WithEvents parameter1 As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents decimal_param As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents ProductosDataSet1 As Mis_Etiquetas.productosDataSet
    Friend WithEvents ProductoslistaTableAdapter As Mis_Etiquetas.productosDataSetTableAdapters.productoslistaTableAdapter
End Class
