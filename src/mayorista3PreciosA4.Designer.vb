<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class mayorista3PreciosA4
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the ReportDesigner
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the ReportDesigner
    'It can be modified using the ReportDesigner.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim selectQuery1 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim column1 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression1 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim table1 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim column2 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression2 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column3 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression3 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column4 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression4 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column5 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression5 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column6 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression6 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column7 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression7 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column8 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression8 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column9 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression9 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column10 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression10 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column11 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression11 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column12 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression12 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column13 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression13 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column14 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression14 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column15 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression15 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column16 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression16 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column17 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression17 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column18 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression18 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column19 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression19 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column20 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression20 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column21 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression21 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column22 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression22 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column23 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression23 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column24 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression24 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column25 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression25 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column26 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression26 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column27 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression27 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim column28 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim columnExpression28 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim queryParameter1 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(mayorista3PreciosA4))
        Me.label3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.line1 = New DevExpress.XtraReports.UI.XRLine()
        Me.label6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.topMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.label7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.parameter1 = New DevExpress.XtraReports.Parameters.Parameter()
        Me.label1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.bottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.panel1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.line2 = New DevExpress.XtraReports.UI.XRLine()
        Me.label4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.sqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.detailBand1 = New DevExpress.XtraReports.UI.DetailBand()
        Me.ProductosDataSet1 = New Mis_Etiquetas.productosDataSet()
        Me.ProductoslistaTableAdapter = New Mis_Etiquetas.productosDataSetTableAdapters.productoslistaTableAdapter()
        CType(Me.ProductosDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'label3
        '
        Me.label3.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.label3.Dpi = 254.0!
        Me.label3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[precio]")})
        Me.label3.Font = New DevExpress.Drawing.DXFont("Times New Roman", 75.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.label3.LocationFloat = New DevExpress.Utils.PointFloat(314.8542!, 306.2823!)
        Me.label3.Name = "label3"
        Me.label3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.label3.SizeF = New System.Drawing.SizeF(1336.146!, 330.9406!)
        Me.label3.StylePriority.UseBorders = False
        Me.label3.StylePriority.UseFont = False
        Me.label3.StylePriority.UseTextAlignment = False
        Me.label3.Text = "label3"
        Me.label3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.label3.TextFormatString = "{0:$0.00}"
        '
        'line1
        '
        Me.line1.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.line1.Dpi = 254.0!
        Me.line1.LineDirection = DevExpress.XtraReports.UI.LineDirection.BackSlant
        Me.line1.LineWidth = 2.0!
        Me.line1.LocationFloat = New DevExpress.Utils.PointFloat(944.5625!, 804.3333!)
        Me.line1.Name = "line1"
        Me.line1.SizeF = New System.Drawing.SizeF(113.7708!, 558.4824!)
        Me.line1.StylePriority.UseBorders = False
        '
        'label6
        '
        Me.label6.Dpi = 254.0!
        Me.label6.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[lote1]")})
        Me.label6.Font = New DevExpress.Drawing.DXFont("Times New Roman", 22.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.label6.LocationFloat = New DevExpress.Utils.PointFloat(1026.583!, 1254.125!)
        Me.label6.Name = "label6"
        Me.label6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.label6.SizeF = New System.Drawing.SizeF(848.4165!, 108.6906!)
        Me.label6.StylePriority.UseFont = False
        Me.label6.StylePriority.UseForeColor = False
        Me.label6.StylePriority.UseTextAlignment = False
        Me.label6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.label6.TextFormatString = "Precio Total x {0} Unid"
        '
        'topMarginBand1
        '
        Me.topMarginBand1.Dpi = 254.0!
        Me.topMarginBand1.HeightF = 104.0!
        Me.topMarginBand1.Name = "topMarginBand1"
        '
        'label7
        '
        Me.label7.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.label7.Dpi = 254.0!
        Me.label7.Font = New DevExpress.Drawing.DXFont("Times New Roman", 25.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.label7.ForeColor = System.Drawing.Color.Gray
        Me.label7.LocationFloat = New DevExpress.Utils.PointFloat(1170.125!, 637.2228!)
        Me.label7.Name = "label7"
        Me.label7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.label7.SizeF = New System.Drawing.SizeF(480.8748!, 135.149!)
        Me.label7.StylePriority.UseBorders = False
        Me.label7.StylePriority.UseFont = False
        Me.label7.StylePriority.UseForeColor = False
        Me.label7.StylePriority.UseTextAlignment = False
        Me.label7.Text = "x 1Unid."
        Me.label7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'label5
        '
        Me.label5.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.label5.Dpi = 254.0!
        Me.label5.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[precio3]")})
        Me.label5.Font = New DevExpress.Drawing.DXFont("Times New Roman", 45.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.label5.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.label5.LocationFloat = New DevExpress.Utils.PointFloat(1116.542!, 935.1962!)
        Me.label5.Name = "label5"
        Me.label5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.label5.SizeF = New System.Drawing.SizeF(690.5625!, 190.7118!)
        Me.label5.StylePriority.UseBorders = False
        Me.label5.StylePriority.UseFont = False
        Me.label5.StylePriority.UseForeColor = False
        Me.label5.StylePriority.UseTextAlignment = False
        Me.label5.Text = "label5"
        Me.label5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.label5.TextFormatString = "{0:$0.00}"
        '
        'parameter1
        '
        Me.parameter1.Description = "Parameter1"
        Me.parameter1.Name = "parameter1"
        Me.parameter1.Type = GetType(Integer)
        Me.parameter1.ValueInfo = "0"
        '
        'label1
        '
        Me.label1.Dpi = 254.0!
        Me.label1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[lote1]")})
        Me.label1.Font = New DevExpress.Drawing.DXFont("Times New Roman", 22.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.label1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.label1.LocationFloat = New DevExpress.Utils.PointFloat(37.04167!, 1254.125!)
        Me.label1.Name = "label1"
        Me.label1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.label1.SizeF = New System.Drawing.SizeF(936.625!, 108.6907!)
        Me.label1.StylePriority.UseFont = False
        Me.label1.StylePriority.UseForeColor = False
        Me.label1.StylePriority.UseTextAlignment = False
        Me.label1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.label1.TextFormatString = "Llevando {0} Unid"
        '
        'bottomMarginBand1
        '
        Me.bottomMarginBand1.Dpi = 254.0!
        Me.bottomMarginBand1.HeightF = 19.0!
        Me.bottomMarginBand1.Name = "bottomMarginBand1"
        '
        'panel1
        '
        Me.panel1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.panel1.CanGrow = False
        Me.panel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1, Me.label7, Me.line2, Me.line1, Me.label6, Me.label1, Me.label5, Me.label4, Me.label3, Me.label2})
        Me.panel1.Dpi = 254.0!
        Me.panel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.panel1.Name = "panel1"
        Me.panel1.SizeF = New System.Drawing.SizeF(1900.0!, 1375.0!)
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Font = New DevExpress.Drawing.DXFont("Times New Roman", 30.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(349.25!, 1111.356!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(254.0!, 116.6284!)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "c/u"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'line2
        '
        Me.line2.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.line2.Dpi = 254.0!
        Me.line2.LineWidth = 2.0!
        Me.line2.LocationFloat = New DevExpress.Utils.PointFloat(25.00001!, 772.3718!)
        Me.line2.Name = "line2"
        Me.line2.SizeF = New System.Drawing.SizeF(1856.479!, 58.41992!)
        Me.line2.StylePriority.UseBorders = False
        '
        'label4
        '
        Me.label4.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.label4.Dpi = 254.0!
        Me.label4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[precioPeso]")})
        Me.label4.Font = New DevExpress.Drawing.DXFont("Times New Roman", 60.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.label4.LocationFloat = New DevExpress.Utils.PointFloat(37.04167!, 851.8525!)
        Me.label4.Name = "label4"
        Me.label4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.label4.SizeF = New System.Drawing.SizeF(878.4166!, 259.5034!)
        Me.label4.StylePriority.UseBackColor = False
        Me.label4.StylePriority.UseBorders = False
        Me.label4.StylePriority.UseFont = False
        Me.label4.StylePriority.UseForeColor = False
        Me.label4.StylePriority.UseTextAlignment = False
        Me.label4.Text = "label4"
        Me.label4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.label4.TextFormatString = "{0:$0.00}"
        '
        'label2
        '
        Me.label2.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.label2.CanGrow = False
        Me.label2.Dpi = 254.0!
        Me.label2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[descripcion]")})
        Me.label2.Font = New DevExpress.Drawing.DXFont("Times New Roman", 35.0!)
        Me.label2.LocationFloat = New DevExpress.Utils.PointFloat(14.41663!, 13.12331!)
        Me.label2.Name = "label2"
        Me.label2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.label2.SizeF = New System.Drawing.SizeF(1860.583!, 285.9616!)
        Me.label2.StylePriority.UseBorders = False
        Me.label2.StylePriority.UseFont = False
        Me.label2.StylePriority.UseTextAlignment = False
        Me.label2.Text = "label2"
        Me.label2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'sqlDataSource1
        '
        Me.sqlDataSource1.ConnectionName = "Mis_Etiquetas.My.MySettings.productosConnectionString"
        Me.sqlDataSource1.Name = "sqlDataSource1"
        column1.Expression = columnExpression1
        table1.Name = "productoslista"
        columnExpression1.Table = table1
        columnExpression1.ColumnName = "IdItem"
        columnExpression2.ColumnName = "IdLista"
        columnExpression2.Table = table1
        column2.Expression = columnExpression2
        columnExpression3.ColumnName = "cod_barras"
        columnExpression3.Table = table1
        column3.Expression = columnExpression3
        columnExpression4.ColumnName = "descripcion"
        columnExpression4.Table = table1
        column4.Expression = columnExpression4
        columnExpression5.ColumnName = "precio"
        columnExpression5.Table = table1
        column5.Expression = columnExpression5
        columnExpression6.ColumnName = "rubro"
        columnExpression6.Table = table1
        column6.Expression = columnExpression6
        columnExpression7.ColumnName = "subrubro"
        columnExpression7.Table = table1
        column7.Expression = columnExpression7
        columnExpression8.ColumnName = "texto_especial"
        columnExpression8.Table = table1
        column8.Expression = columnExpression8
        columnExpression9.ColumnName = "ruta_imagen"
        columnExpression9.Table = table1
        column9.Expression = columnExpression9
        columnExpression10.ColumnName = "ruta_cobarras"
        columnExpression10.Table = table1
        column10.Expression = columnExpression10
        columnExpression11.ColumnName = "precioPeso"
        columnExpression11.Table = table1
        column11.Expression = columnExpression11
        columnExpression12.ColumnName = "unidadMedida"
        columnExpression12.Table = table1
        column12.Expression = columnExpression12
        columnExpression13.ColumnName = "valor"
        columnExpression13.Table = table1
        column13.Expression = columnExpression13
        columnExpression14.ColumnName = "fechaElaboracion"
        columnExpression14.Table = table1
        column14.Expression = columnExpression14
        columnExpression15.ColumnName = "lote1"
        columnExpression15.Table = table1
        column15.Expression = columnExpression15
        columnExpression16.ColumnName = "fechaVencimiento"
        columnExpression16.Table = table1
        column16.Expression = columnExpression16
        columnExpression17.ColumnName = "nomEmpresa1"
        columnExpression17.Table = table1
        column17.Expression = columnExpression17
        columnExpression18.ColumnName = "direccion1"
        columnExpression18.Table = table1
        column18.Expression = columnExpression18
        columnExpression19.ColumnName = "codigo_interno1"
        columnExpression19.Table = table1
        column19.Expression = columnExpression19
        columnExpression20.ColumnName = "rne1"
        columnExpression20.Table = table1
        column20.Expression = columnExpression20
        columnExpression21.ColumnName = "rnpa1"
        columnExpression21.Table = table1
        column21.Expression = columnExpression21
        columnExpression22.ColumnName = "coderopa"
        columnExpression22.Table = table1
        column22.Expression = columnExpression22
        columnExpression23.ColumnName = "marcaropa"
        columnExpression23.Table = table1
        column23.Expression = columnExpression23
        columnExpression24.ColumnName = "modeloropa"
        columnExpression24.Table = table1
        column24.Expression = columnExpression24
        columnExpression25.ColumnName = "colorropa"
        columnExpression25.Table = table1
        column25.Expression = columnExpression25
        columnExpression26.ColumnName = "sizeropa"
        columnExpression26.Table = table1
        column26.Expression = columnExpression26
        columnExpression27.ColumnName = "idproducto"
        columnExpression27.Table = table1
        column27.Expression = columnExpression27
        columnExpression28.ColumnName = "precio3"
        columnExpression28.Table = table1
        column28.Expression = columnExpression28
        selectQuery1.Columns.Add(column1)
        selectQuery1.Columns.Add(column2)
        selectQuery1.Columns.Add(column3)
        selectQuery1.Columns.Add(column4)
        selectQuery1.Columns.Add(column5)
        selectQuery1.Columns.Add(column6)
        selectQuery1.Columns.Add(column7)
        selectQuery1.Columns.Add(column8)
        selectQuery1.Columns.Add(column9)
        selectQuery1.Columns.Add(column10)
        selectQuery1.Columns.Add(column11)
        selectQuery1.Columns.Add(column12)
        selectQuery1.Columns.Add(column13)
        selectQuery1.Columns.Add(column14)
        selectQuery1.Columns.Add(column15)
        selectQuery1.Columns.Add(column16)
        selectQuery1.Columns.Add(column17)
        selectQuery1.Columns.Add(column18)
        selectQuery1.Columns.Add(column19)
        selectQuery1.Columns.Add(column20)
        selectQuery1.Columns.Add(column21)
        selectQuery1.Columns.Add(column22)
        selectQuery1.Columns.Add(column23)
        selectQuery1.Columns.Add(column24)
        selectQuery1.Columns.Add(column25)
        selectQuery1.Columns.Add(column26)
        selectQuery1.Columns.Add(column27)
        selectQuery1.Columns.Add(column28)
        selectQuery1.FilterString = "StartsWith([productoslista.IdLista], ?parameter1)"
        selectQuery1.GroupFilterString = ""
        selectQuery1.Name = "productoslista"
        queryParameter1.Name = "parameter1"
        queryParameter1.Type = GetType(DevExpress.DataAccess.Expression)
        queryParameter1.Value = New DevExpress.DataAccess.Expression("[Parameters.parameter1]", GetType(Integer))
        selectQuery1.Parameters.AddRange(New DevExpress.DataAccess.Sql.QueryParameter() {queryParameter1})
        selectQuery1.Tables.Add(table1)
        Me.sqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {selectQuery1})
        Me.sqlDataSource1.ResultSchemaSerializable = resources.GetString("sqlDataSource1.ResultSchemaSerializable")
        '
        'detailBand1
        '
        Me.detailBand1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.panel1})
        Me.detailBand1.Dpi = 254.0!
        Me.detailBand1.HeightF = 1400.0!
        Me.detailBand1.Name = "detailBand1"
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
        'mayorista3PreciosA4
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.topMarginBand1, Me.detailBand1, Me.bottomMarginBand1})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.sqlDataSource1, Me.ProductosDataSet1})
        Me.DataAdapter = Me.ProductoslistaTableAdapter
        Me.DataMember = "productoslista"
        Me.DataSource = Me.ProductosDataSet1
        Me.Dpi = 254.0!
        Me.FilterString = "[IdLista] = ?parameter1"
        Me.Margins = New DevExpress.Drawing.DXMargins(130.0!, 0.0!, 104.0!, 19.0!)
        Me.PageHeight = 2970
        Me.PageWidth = 2100
        Me.PaperKind = DevExpress.Drawing.Printing.DXPaperKind.A4
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.parameter1})
        Me.ReportPrintOptions.DetailCountOnEmptyDataSource = 2
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.SnapGridSize = 25.0!
        Me.Version = "23.1"
        CType(Me.ProductosDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents label3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents line1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents label6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents topMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents label7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents parameter1 As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents label1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents panel1 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents line2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents label4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents sqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents detailBand1 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents ProductosDataSet1 As productosDataSet
    Friend WithEvents ProductoslistaTableAdapter As productosDataSetTableAdapters.productoslistaTableAdapter
End Class
