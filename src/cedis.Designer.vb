<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cedis
    Inherits DevExpress.XtraReports.UI.XtraReport

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wymagane przez Projektanta raportów
    'Może być modyfikowane przy użyciu Projektanta raportów. 
    'Nie należy modyfikować przy użyciu edytora kodu.
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(cedis))
        Dim CustomSqlQuery1 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Column1 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression1 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table1 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
        Dim Column2 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression2 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column3 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression3 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column4 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression4 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column5 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression5 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column6 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression6 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column7 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression7 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column8 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression8 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column9 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression9 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column10 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression10 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column11 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression11 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column12 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression12 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column13 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression13 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column14 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression14 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column15 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression15 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column16 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression16 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column17 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression17 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column18 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression18 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column19 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression19 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column20 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression20 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column21 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression21 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column22 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression22 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column23 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression23 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column24 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression24 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column25 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression25 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column26 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression26 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column27 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression27 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim QueryParameter1 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Me.panel2 = New DevExpress.XtraReports.UI.XRPanel()
        Me.label5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.panel3 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.detailBand1 = New DevExpress.XtraReports.UI.DetailBand()
        Me.panel1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.sqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.bottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.topMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.parameter1 = New DevExpress.XtraReports.Parameters.Parameter()
        Me.ProductosDataSet1 = New Mis_Etiquetas.productosDataSet()
        Me.ProductoslistaTableAdapter = New Mis_Etiquetas.productosDataSetTableAdapters.productoslistaTableAdapter()
        Me.decimal_param = New DevExpress.XtraReports.Parameters.Parameter()
        CType(Me.ProductosDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'panel2
        '
        Me.panel2.BorderWidth = 1.0!
        Me.panel2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.label5, Me.label3})
        Me.panel2.Dpi = 254.0!
        Me.panel2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 301.6249!)
        Me.panel2.Name = "panel2"
        Me.panel2.SizeF = New System.Drawing.SizeF(500.0!, 398.3752!)
        Me.panel2.StylePriority.UseBorderWidth = False
        '
        'label5
        '
        Me.label5.Dpi = 254.0!
        Me.label5.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.label5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.label5.Name = "label5"
        Me.label5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.label5.SizeF = New System.Drawing.SizeF(500.0!, 106.045!)
        Me.label5.StylePriority.UseFont = False
        Me.label5.StylePriority.UseTextAlignment = False
        Me.label5.Text = " PRECIO UNITARIO"
        Me.label5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'label3
        '
        Me.label3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.label3.Dpi = 254.0!
        Me.label3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif (" & Global.Microsoft.VisualBasic.ChrW(10) & "  ?decimal_param == true," & Global.Microsoft.VisualBasic.ChrW(10) & "  FormatString(" & Global.Microsoft.VisualBasic.ChrW(39) & "{0:$#,0.00}" & Global.Microsoft.VisualBasic.ChrW(39) & ", [precio])," & Global.Microsoft.VisualBasic.ChrW(10) & "  FormatString(" & Global.Microsoft.VisualBasic.ChrW(39) & "{0:$#,0}" & Global.Microsoft.VisualBasic.ChrW(39) & ", [precio])" & Global.Microsoft.VisualBasic.ChrW(10) & "  )")})
        Me.label3.Font = New DevExpress.Drawing.DXFont("Times New Roman", 25.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.label3.LocationFloat = New DevExpress.Utils.PointFloat(12.21165!, 167.5993!)
        Me.label3.Name = "label3"
        Me.label3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.label3.SizeF = New System.Drawing.SizeF(474.1277!, 158.7581!)
        Me.label3.StylePriority.UseBorders = False
        Me.label3.StylePriority.UseFont = False
        Me.label3.StylePriority.UseTextAlignment = False
        Me.label3.Text = "label3"
        Me.label3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.label3.TextFormatString = "{0:$#,0}"
        '
        'panel3
        '
        Me.panel3.BorderWidth = 1.0!
        Me.panel3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel1, Me.label4, Me.label7, Me.label6})
        Me.panel3.Dpi = 254.0!
        Me.panel3.LocationFloat = New DevExpress.Utils.PointFloat(500.0!, 301.6249!)
        Me.panel3.Name = "panel3"
        Me.panel3.SizeF = New System.Drawing.SizeF(490.3788!, 398.3752!)
        Me.panel3.StylePriority.UseBorderWidth = False
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[unidad_medida]")})
        Me.XrLabel1.Font = New DevExpress.Drawing.DXFont("Times New Roman", 11.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(250.23!, 47.62503!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(240.1488!, 58.42001!)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.Text = "label7"
        '
        'label4
        '
        Me.label4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.label4.Dpi = 254.0!
        Me.label4.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif (" & Global.Microsoft.VisualBasic.ChrW(10) & "  ?decimal_param == true," & Global.Microsoft.VisualBasic.ChrW(10) & "  FormatString(" & Global.Microsoft.VisualBasic.ChrW(39) & "{0:$#,0.00}" & Global.Microsoft.VisualBasic.ChrW(39) & ", [precio2])," & Global.Microsoft.VisualBasic.ChrW(10) & "  FormatString(" & Global.Microsoft.VisualBasic.ChrW(39) & "{0:$#,0}" & Global.Microsoft.VisualBasic.ChrW(39) & ", [precio2])" & Global.Microsoft.VisualBasic.ChrW(10) & "  )")})
        Me.label4.Font = New DevExpress.Drawing.DXFont("Times New Roman", 25.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.label4.LocationFloat = New DevExpress.Utils.PointFloat(12.17798!, 167.5993!)
        Me.label4.Name = "label4"
        Me.label4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.label4.SizeF = New System.Drawing.SizeF(462.822!, 152.6522!)
        Me.label4.StylePriority.UseBorders = False
        Me.label4.StylePriority.UseFont = False
        Me.label4.StylePriority.UseTextAlignment = False
        Me.label4.Text = "label4"
        Me.label4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.label4.TextFormatString = "{0:$#,0}"
        '
        'label7
        '
        Me.label7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.label7.Dpi = 254.0!
        Me.label7.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[cant2]")})
        Me.label7.Font = New DevExpress.Drawing.DXFont("Times New Roman", 11.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.label7.LocationFloat = New DevExpress.Utils.PointFloat(250.2299!, 0.0!)
        Me.label7.Name = "label7"
        Me.label7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.label7.SizeF = New System.Drawing.SizeF(138.9167!, 58.42004!)
        Me.label7.StylePriority.UseBorders = False
        Me.label7.StylePriority.UseFont = False
        Me.label7.Text = "label7"
        '
        'label6
        '
        Me.label6.Dpi = 254.0!
        Me.label6.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.75!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.label6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.label6.Name = "label6"
        Me.label6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.label6.SizeF = New System.Drawing.SizeF(490.3787!, 106.045!)
        Me.label6.StylePriority.UseFont = False
        Me.label6.Text = " PRECIO POR:"
        '
        'label2
        '
        Me.label2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.label2.Dpi = 254.0!
        Me.label2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[descripcion]")})
        Me.label2.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.label2.LocationFloat = New DevExpress.Utils.PointFloat(12.21163!, 25.00001!)
        Me.label2.Name = "label2"
        Me.label2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.label2.SizeF = New System.Drawing.SizeF(962.7884!, 256.8575!)
        Me.label2.StylePriority.UseBorders = False
        Me.label2.StylePriority.UseFont = False
        Me.label2.StylePriority.UseTextAlignment = False
        Me.label2.Text = "label2"
        Me.label2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'detailBand1
        '
        Me.detailBand1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.panel1})
        Me.detailBand1.Dpi = 254.0!
        Me.detailBand1.HeightF = 700.0!
        Me.detailBand1.MultiColumn.ColumnWidth = 999.0!
        Me.detailBand1.MultiColumn.Layout = DevExpress.XtraPrinting.ColumnLayout.AcrossThenDown
        Me.detailBand1.MultiColumn.Mode = DevExpress.XtraReports.UI.MultiColumnMode.UseColumnWidth
        Me.detailBand1.Name = "detailBand1"
        '
        'panel1
        '
        Me.panel1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.panel1.BorderWidth = 2.0!
        Me.panel1.CanGrow = False
        Me.panel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.panel3, Me.panel2, Me.label2})
        Me.panel1.Dpi = 254.0!
        Me.panel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.panel1.Name = "panel1"
        Me.panel1.SizeF = New System.Drawing.SizeF(990.3788!, 700.0!)
        Me.panel1.StylePriority.UseBorderWidth = False
        '
        'sqlDataSource1
        '
        Me.sqlDataSource1.ConnectionName = "Mis_Etiquetas.My.MySettings.productosConnectionString"
        Me.sqlDataSource1.Name = "sqlDataSource1"
        Table1.Name = "productoslista"
        ColumnExpression1.Table = Table1
        ColumnExpression1.ColumnName = "IdItem"
        Column1.Expression = ColumnExpression1
        ColumnExpression2.Table = Table1
        ColumnExpression2.ColumnName = "IdLista"
        Column2.Expression = ColumnExpression2
        ColumnExpression3.Table = Table1
        ColumnExpression3.ColumnName = "cod_barras"
        Column3.Expression = ColumnExpression3
        ColumnExpression4.Table = Table1
        ColumnExpression4.ColumnName = "descripcion"
        Column4.Expression = ColumnExpression4
        ColumnExpression5.Table = Table1
        ColumnExpression5.ColumnName = "precio"
        Column5.Expression = ColumnExpression5
        ColumnExpression6.Table = Table1
        ColumnExpression6.ColumnName = "rubro"
        Column6.Expression = ColumnExpression6
        ColumnExpression7.Table = Table1
        ColumnExpression7.ColumnName = "subrubro"
        Column7.Expression = ColumnExpression7
        ColumnExpression8.Table = Table1
        ColumnExpression8.ColumnName = "texto_especial"
        Column8.Expression = ColumnExpression8
        ColumnExpression9.Table = Table1
        ColumnExpression9.ColumnName = "ruta_imagen"
        Column9.Expression = ColumnExpression9
        ColumnExpression10.Table = Table1
        ColumnExpression10.ColumnName = "ruta_cobarras"
        Column10.Expression = ColumnExpression10
        ColumnExpression11.Table = Table1
        ColumnExpression11.ColumnName = "precioPeso"
        Column11.Expression = ColumnExpression11
        ColumnExpression12.Table = Table1
        ColumnExpression12.ColumnName = "unidadMedida"
        Column12.Expression = ColumnExpression12
        ColumnExpression13.Table = Table1
        ColumnExpression13.ColumnName = "valor"
        Column13.Expression = ColumnExpression13
        ColumnExpression14.Table = Table1
        ColumnExpression14.ColumnName = "fechaElaboracion"
        Column14.Expression = ColumnExpression14
        ColumnExpression15.Table = Table1
        ColumnExpression15.ColumnName = "lote1"
        Column15.Expression = ColumnExpression15
        ColumnExpression16.Table = Table1
        ColumnExpression16.ColumnName = "fechaVencimiento"
        Column16.Expression = ColumnExpression16
        ColumnExpression17.Table = Table1
        ColumnExpression17.ColumnName = "nomEmpresa1"
        Column17.Expression = ColumnExpression17
        ColumnExpression18.Table = Table1
        ColumnExpression18.ColumnName = "direccion1"
        Column18.Expression = ColumnExpression18
        ColumnExpression19.Table = Table1
        ColumnExpression19.ColumnName = "codigo_interno1"
        Column19.Expression = ColumnExpression19
        ColumnExpression20.Table = Table1
        ColumnExpression20.ColumnName = "rne1"
        Column20.Expression = ColumnExpression20
        ColumnExpression21.Table = Table1
        ColumnExpression21.ColumnName = "rnpa1"
        Column21.Expression = ColumnExpression21
        ColumnExpression22.Table = Table1
        ColumnExpression22.ColumnName = "coderopa"
        Column22.Expression = ColumnExpression22
        ColumnExpression23.Table = Table1
        ColumnExpression23.ColumnName = "marcaropa"
        Column23.Expression = ColumnExpression23
        ColumnExpression24.Table = Table1
        ColumnExpression24.ColumnName = "modeloropa"
        Column24.Expression = ColumnExpression24
        ColumnExpression25.Table = Table1
        ColumnExpression25.ColumnName = "colorropa"
        Column25.Expression = ColumnExpression25
        ColumnExpression26.Table = Table1
        ColumnExpression26.ColumnName = "sizeropa"
        Column26.Expression = ColumnExpression26
        ColumnExpression27.Table = Table1
        ColumnExpression27.ColumnName = "idproducto"
        Column27.Expression = ColumnExpression27
        CustomSqlQuery1.Columns.Add(Column1)
        CustomSqlQuery1.Columns.Add(Column2)
        CustomSqlQuery1.Columns.Add(Column3)
        CustomSqlQuery1.Columns.Add(Column4)
        CustomSqlQuery1.Columns.Add(Column5)
        CustomSqlQuery1.Columns.Add(Column6)
        CustomSqlQuery1.Columns.Add(Column7)
        CustomSqlQuery1.Columns.Add(Column8)
        CustomSqlQuery1.Columns.Add(Column9)
        CustomSqlQuery1.Columns.Add(Column10)
        CustomSqlQuery1.Columns.Add(Column11)
        CustomSqlQuery1.Columns.Add(Column12)
        CustomSqlQuery1.Columns.Add(Column13)
        CustomSqlQuery1.Columns.Add(Column14)
        CustomSqlQuery1.Columns.Add(Column15)
        CustomSqlQuery1.Columns.Add(Column16)
        CustomSqlQuery1.Columns.Add(Column17)
        CustomSqlQuery1.Columns.Add(Column18)
        CustomSqlQuery1.Columns.Add(Column19)
        CustomSqlQuery1.Columns.Add(Column20)
        CustomSqlQuery1.Columns.Add(Column21)
        CustomSqlQuery1.Columns.Add(Column22)
        CustomSqlQuery1.Columns.Add(Column23)
        CustomSqlQuery1.Columns.Add(Column24)
        CustomSqlQuery1.Columns.Add(Column25)
        CustomSqlQuery1.Columns.Add(Column26)
        CustomSqlQuery1.Columns.Add(Column27)
        CustomSqlQuery1.FilterString = "StartsWith([productoslista.IdLista], ?parameter1)"
        CustomSqlQuery1.GroupFilterString = ""
        CustomSqlQuery1.Name = "productoslista"
        QueryParameter1.Name = "parameter1"
        QueryParameter1.Type = GetType(DevExpress.DataAccess.Expression)
        QueryParameter1.Value = New DevExpress.DataAccess.Expression("[Parameters.parameter1]", GetType(Integer))
        CustomSqlQuery1.Parameters.AddRange(New DevExpress.DataAccess.Sql.QueryParameter() {QueryParameter1})
        CustomSqlQuery1.Tables.Add(Table1)
        Me.sqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {CustomSqlQuery1})
        Me.sqlDataSource1.ResultSchemaSerializable = resources.GetString("sqlDataSource1.ResultSchemaSerializable")
        '
        'bottomMarginBand1
        '
        Me.bottomMarginBand1.Dpi = 254.0!
        Me.bottomMarginBand1.HeightF = 0.0!
        Me.bottomMarginBand1.Name = "bottomMarginBand1"
        '
        'topMarginBand1
        '
        Me.topMarginBand1.Dpi = 254.0!
        Me.topMarginBand1.HeightF = 25.0!
        Me.topMarginBand1.Name = "topMarginBand1"
        '
        'parameter1
        '
        Me.parameter1.Description = "Parameter1"
        Me.parameter1.Name = "parameter1"
        Me.parameter1.Type = GetType(Integer)
        Me.parameter1.ValueInfo = "0"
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
        'decimal_param
        '
        Me.decimal_param.Description = "Parameter2"
        Me.decimal_param.Name = "decimal_param"
        Me.decimal_param.Type = GetType(Integer)
        Me.decimal_param.ValueInfo = "0"
        '
        'cedis
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.topMarginBand1, Me.detailBand1, Me.bottomMarginBand1})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.sqlDataSource1, Me.ProductosDataSet1})
        Me.DataAdapter = Me.ProductoslistaTableAdapter
        Me.DataMember = "productoslista"
        Me.DataSource = Me.ProductosDataSet1
        Me.Dpi = 254.0!
        Me.FilterString = "[IdLista] = ?parameter1"
        Me.Margins = New DevExpress.Drawing.DXMargins(61.0!, 0.0!, 25.0!, 0.0!)
        Me.PageHeight = 2970
        Me.PageWidth = 2100
        Me.PaperKind = DevExpress.Drawing.Printing.DXPaperKind.A4
        Me.ParameterPanelLayoutItems.AddRange(New DevExpress.XtraReports.Parameters.ParameterPanelLayoutItem() {New DevExpress.XtraReports.Parameters.ParameterLayoutItem(Me.parameter1, DevExpress.XtraReports.Parameters.Orientation.Horizontal), New DevExpress.XtraReports.Parameters.ParameterLayoutItem(Me.decimal_param, DevExpress.XtraReports.Parameters.Orientation.Horizontal)})
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.parameter1, Me.decimal_param})
        Me.ReportPrintOptions.DetailCountOnEmptyDataSource = 3
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.SnapGridSize = 25.0!
        Me.Version = "23.1"
        CType(Me.ProductosDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents panel2 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents label5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents panel3 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents label4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents detailBand1 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents panel1 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents sqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents bottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents topMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents parameter1 As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents ProductosDataSet1 As productosDataSet
    Friend WithEvents ProductoslistaTableAdapter As productosDataSetTableAdapters.productoslistaTableAdapter
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents decimal_param As DevExpress.XtraReports.Parameters.Parameter
End Class
