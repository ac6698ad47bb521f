<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rollo80_continuo_codetext
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Report Designer
    Private components As System.ComponentModel.IContainer

    ' NOTE: The following procedure is required by the Report Designer
    ' It can be modified using the Report Designer.  
    ' Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim selectQuery1 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rollo80_continuo_codetext))
        Me.topMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.detailBand1 = New DevExpress.XtraReports.UI.DetailBand()
        Me.panel1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.pageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.label1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.bottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.sqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.parameter1 = New DevExpress.XtraReports.Parameters.Parameter()
        Me.decimal_param = New DevExpress.XtraReports.Parameters.Parameter()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'topMarginBand1
        '
        Me.topMarginBand1.Dpi = 254.0!
        Me.topMarginBand1.HeightF = 10.0!
        Me.topMarginBand1.Name = "topMarginBand1"
        '
        'detailBand1
        '
        Me.detailBand1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.panel1})
        Me.detailBand1.Dpi = 254.0!
        Me.detailBand1.HeightF = 419.7405!
        Me.detailBand1.MultiColumn.ColumnWidth = 800.0!
        Me.detailBand1.MultiColumn.Layout = DevExpress.XtraPrinting.ColumnLayout.AcrossThenDown
        Me.detailBand1.MultiColumn.Mode = DevExpress.XtraReports.UI.MultiColumnMode.UseColumnWidth
        Me.detailBand1.Name = "detailBand1"
        '
        'panel1
        '
        Me.panel1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.panel1.CanGrow = False
        Me.panel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.pageInfo1, Me.label1, Me.label3, Me.label2})
        Me.panel1.Dpi = 254.0!
        Me.panel1.LocationFloat = New DevExpress.Utils.PointFloat(20.75!, 0.0!)
        Me.panel1.Name = "panel1"
        Me.panel1.SizeF = New System.Drawing.SizeF(718.25!, 394.7406!)
        '
        'pageInfo1
        '
        Me.pageInfo1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.pageInfo1.Dpi = 254.0!
        Me.pageInfo1.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!)
        Me.pageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(531.6874!, 352.1816!)
        Me.pageInfo1.Name = "pageInfo1"
        Me.pageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.pageInfo1.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.pageInfo1.SizeF = New System.Drawing.SizeF(177.5627!, 42.55887!)
        Me.pageInfo1.StylePriority.UseBorders = False
        Me.pageInfo1.StylePriority.UseFont = False
        Me.pageInfo1.StylePriority.UseTextAlignment = False
        Me.pageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        Me.pageInfo1.TextFormatString = "{0:d/M/yyyy}"
        '
        'label1
        '
        Me.label1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.label1.Dpi = 254.0!
        Me.label1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[cod_barras]")})
        Me.label1.Font = New DevExpress.Drawing.DXFont("Times New Roman", 11.0!)
        Me.label1.LocationFloat = New DevExpress.Utils.PointFloat(82.60416!, 276.9247!)
        Me.label1.Multiline = True
        Me.label1.Name = "label1"
        Me.label1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.label1.SizeF = New System.Drawing.SizeF(558.2709!, 58.42001!)
        Me.label1.StylePriority.UseBorders = False
        Me.label1.StylePriority.UseFont = False
        Me.label1.StylePriority.UseTextAlignment = False
        Me.label1.Text = "label1"
        Me.label1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.label1.TextFormatString = "Codigo: {0}"
        '
        'label3
        '
        Me.label3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.label3.Dpi = 254.0!
        Me.label3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif (" & vbLf & "  ?decimal_param == true," & vbLf & "  FormatString('{0:$#," &
                    "0.00}', [precio])," & vbLf & "  FormatString('{0:$#,0}', [precio])" & vbLf & "  )")})
        Me.label3.Font = New DevExpress.Drawing.DXFont("Times New Roman", 28.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.label3.LocationFloat = New DevExpress.Utils.PointFloat(24.99999!, 138.6699!)
        Me.label3.Name = "label3"
        Me.label3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.label3.SizeF = New System.Drawing.SizeF(661.6354!, 127.2117!)
        Me.label3.StylePriority.UseBorders = False
        Me.label3.StylePriority.UseFont = False
        Me.label3.StylePriority.UseTextAlignment = False
        Me.label3.Text = "label3"
        Me.label3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        Me.label3.TextFormatString = "{0:$#,0}"
        '
        'label2
        '
        Me.label2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.label2.Dpi = 254.0!
        Me.label2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[descripcion]")})
        Me.label2.Font = New DevExpress.Drawing.DXFont("Times New Roman", 13.0!)
        Me.label2.LocationFloat = New DevExpress.Utils.PointFloat(31.61458!, 12.96315!)
        Me.label2.Name = "label2"
        Me.label2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.label2.SizeF = New System.Drawing.SizeF(655.0208!, 125.7068!)
        Me.label2.StylePriority.UseBorders = False
        Me.label2.StylePriority.UseFont = False
        Me.label2.StylePriority.UseTextAlignment = False
        Me.label2.Text = "label2"
        Me.label2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'bottomMarginBand1
        '
        Me.bottomMarginBand1.BackColor = System.Drawing.Color.DimGray
        Me.bottomMarginBand1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.DashDot
        Me.bottomMarginBand1.Dpi = 254.0!
        Me.bottomMarginBand1.HeightF = 17.0!
        Me.bottomMarginBand1.Name = "bottomMarginBand1"
        Me.bottomMarginBand1.StylePriority.UseBackColor = False
        Me.bottomMarginBand1.StylePriority.UseBorderDashStyle = False
        '
        'sqlDataSource1
        '
        Me.sqlDataSource1.ConnectionName = "Mis_Etiquetas.My.MySettings.productosConnectionString"
        Me.sqlDataSource1.Name = "sqlDataSource1"
        Column1.ColumnName = "IdItem"
        ColumnExpression1.ColumnName = "IdItem"
        Table1.Name = "productoslista"
        ColumnExpression1.Table = Table1
        Column1.Expression = ColumnExpression1
        Column2.ColumnName = "IdLista"
        ColumnExpression2.ColumnName = "IdLista"
        ColumnExpression2.Table = Table1
        Column2.Expression = ColumnExpression2
        Column3.ColumnName = "cod_barras"
        ColumnExpression3.ColumnName = "cod_barras"
        ColumnExpression3.Table = Table1
        Column3.Expression = ColumnExpression3
        Column4.ColumnName = "descripcion"
        ColumnExpression4.ColumnName = "descripcion"
        ColumnExpression4.Table = Table1
        Column4.Expression = ColumnExpression4
        Column5.ColumnName = "precio"
        ColumnExpression5.ColumnName = "precio"
        ColumnExpression5.Table = Table1
        Column5.Expression = ColumnExpression5
        Column6.ColumnName = "rubro"
        ColumnExpression6.ColumnName = "rubro"
        ColumnExpression6.Table = Table1
        Column6.Expression = ColumnExpression6
        Column7.ColumnName = "subrubro"
        ColumnExpression7.ColumnName = "subrubro"
        ColumnExpression7.Table = Table1
        Column7.Expression = ColumnExpression7
        Column8.ColumnName = "texto_especial"
        ColumnExpression8.ColumnName = "texto_especial"
        ColumnExpression8.Table = Table1
        Column8.Expression = ColumnExpression8
        Column9.ColumnName = "ruta_imagen"
        ColumnExpression9.ColumnName = "ruta_imagen"
        ColumnExpression9.Table = Table1
        Column9.Expression = ColumnExpression9
        Column10.ColumnName = "ruta_cobarras"
        ColumnExpression10.ColumnName = "ruta_cobarras"
        ColumnExpression10.Table = Table1
        Column10.Expression = ColumnExpression10
        Column11.ColumnName = "precioPeso"
        ColumnExpression11.ColumnName = "precioPeso"
        ColumnExpression11.Table = Table1
        Column11.Expression = ColumnExpression11
        Column12.ColumnName = "unidadMedida"
        ColumnExpression12.ColumnName = "unidadMedida"
        ColumnExpression12.Table = Table1
        Column12.Expression = ColumnExpression12
        Column13.ColumnName = "valor"
        ColumnExpression13.ColumnName = "valor"
        ColumnExpression13.Table = Table1
        Column13.Expression = ColumnExpression13
        Column14.ColumnName = "fechaElaboracion"
        ColumnExpression14.ColumnName = "fechaElaboracion"
        ColumnExpression14.Table = Table1
        Column14.Expression = ColumnExpression14
        Column15.ColumnName = "lote1"
        ColumnExpression15.ColumnName = "lote1"
        ColumnExpression15.Table = Table1
        Column15.Expression = ColumnExpression15
        Column16.ColumnName = "fechaVencimiento"
        ColumnExpression16.ColumnName = "fechaVencimiento"
        ColumnExpression16.Table = Table1
        Column16.Expression = ColumnExpression16
        Column17.ColumnName = "nomEmpresa1"
        ColumnExpression17.ColumnName = "nomEmpresa1"
        ColumnExpression17.Table = Table1
        Column17.Expression = ColumnExpression17
        Column18.ColumnName = "direccion1"
        ColumnExpression18.ColumnName = "direccion1"
        ColumnExpression18.Table = Table1
        Column18.Expression = ColumnExpression18
        Column19.ColumnName = "codigo_interno1"
        ColumnExpression19.ColumnName = "codigo_interno1"
        ColumnExpression19.Table = Table1
        Column19.Expression = ColumnExpression19
        Column20.ColumnName = "rne1"
        ColumnExpression20.ColumnName = "rne1"
        ColumnExpression20.Table = Table1
        Column20.Expression = ColumnExpression20
        Column21.ColumnName = "rnpa1"
        ColumnExpression21.ColumnName = "rnpa1"
        ColumnExpression21.Table = Table1
        Column21.Expression = ColumnExpression21
        Column22.ColumnName = "coderopa"
        ColumnExpression22.ColumnName = "coderopa"
        ColumnExpression22.Table = Table1
        Column22.Expression = ColumnExpression22
        Column23.ColumnName = "marcaropa"
        ColumnExpression23.ColumnName = "marcaropa"
        ColumnExpression23.Table = Table1
        Column23.Expression = ColumnExpression23
        Column24.ColumnName = "modeloropa"
        ColumnExpression24.ColumnName = "modeloropa"
        ColumnExpression24.Table = Table1
        Column24.Expression = ColumnExpression24
        Column25.ColumnName = "colorropa"
        ColumnExpression25.ColumnName = "colorropa"
        ColumnExpression25.Table = Table1
        Column25.Expression = ColumnExpression25
        Column26.ColumnName = "sizeropa"
        ColumnExpression26.ColumnName = "sizeropa"
        ColumnExpression26.Table = Table1
        Column26.Expression = ColumnExpression26
        Column27.ColumnName = "idproducto"
        ColumnExpression27.ColumnName = "idproducto"
        ColumnExpression27.Table = Table1
        Column27.Expression = ColumnExpression27
        selectQuery1.Columns.Add(Column1)
        selectQuery1.Columns.Add(Column2)
        selectQuery1.Columns.Add(Column3)
        selectQuery1.Columns.Add(Column4)
        selectQuery1.Columns.Add(Column5)
        selectQuery1.Columns.Add(Column6)
        selectQuery1.Columns.Add(Column7)
        selectQuery1.Columns.Add(Column8)
        selectQuery1.Columns.Add(Column9)
        selectQuery1.Columns.Add(Column10)
        selectQuery1.Columns.Add(Column11)
        selectQuery1.Columns.Add(Column12)
        selectQuery1.Columns.Add(Column13)
        selectQuery1.Columns.Add(Column14)
        selectQuery1.Columns.Add(Column15)
        selectQuery1.Columns.Add(Column16)
        selectQuery1.Columns.Add(Column17)
        selectQuery1.Columns.Add(Column18)
        selectQuery1.Columns.Add(Column19)
        selectQuery1.Columns.Add(Column20)
        selectQuery1.Columns.Add(Column21)
        selectQuery1.Columns.Add(Column22)
        selectQuery1.Columns.Add(Column23)
        selectQuery1.Columns.Add(Column24)
        selectQuery1.Columns.Add(Column25)
        selectQuery1.Columns.Add(Column26)
        selectQuery1.Columns.Add(Column27)
        selectQuery1.FilterString = "StartsWith([productoslista.IdLista], ?parameter1)"
        selectQuery1.GroupFilterString = ""
        selectQuery1.Name = "productoslista"
        QueryParameter1.Name = "parameter1"
        QueryParameter1.Type = GetType(DevExpress.DataAccess.Expression)
        QueryParameter1.Value = New DevExpress.DataAccess.Expression("[Parameters.parameter1]", GetType(Integer))
        selectQuery1.Parameters.Add(QueryParameter1)
        selectQuery1.Tables.Add(Table1)
        Me.sqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {selectQuery1})
        Me.sqlDataSource1.ResultSchemaSerializable = resources.GetString("sqlDataSource1.ResultSchemaSerializable")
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
        'rollo80_continuo_codetext
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.topMarginBand1, Me.detailBand1, Me.bottomMarginBand1})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.sqlDataSource1})
        Me.DataMember = "productoslista"
        Me.DataSource = Me.sqlDataSource1
        Me.Dpi = 254.0!
        Me.FilterString = "[IdLista] = ?parameter1"
        Me.Margins = New DevExpress.Drawing.DXMargins(21.0!, 24.0!, 10.0!, 17.0!)
        Me.PageHeight = 429
        Me.PageWidth = 800
        Me.PaperKind = DevExpress.Drawing.Printing.DXPaperKind.Custom
        Me.ParameterPanelLayoutItems.AddRange(New DevExpress.XtraReports.Parameters.ParameterPanelLayoutItem() {New DevExpress.XtraReports.Parameters.ParameterLayoutItem(Me.parameter1, DevExpress.XtraReports.Parameters.Orientation.Horizontal), New DevExpress.XtraReports.Parameters.ParameterLayoutItem(Me.decimal_param, DevExpress.XtraReports.Parameters.Orientation.Horizontal)})
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.parameter1, Me.decimal_param})
        Me.ReportPrintOptions.DetailCountOnEmptyDataSource = 12
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.RollPaper = True
        Me.SnapGridSize = 25.0!
        Me.Version = "23.1"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents topMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents detailBand1 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents panel1 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents label1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents sqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents parameter1 As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents pageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents decimal_param As DevExpress.XtraReports.Parameters.Parameter
End Class
