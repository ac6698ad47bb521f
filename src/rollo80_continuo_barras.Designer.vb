<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class rollo80_continuo_barras
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the DevExpress Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the DevExpress Report Designer
    'It can be modified using the DevExpress Report Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim Code128Generator3 As DevExpress.XtraPrinting.BarCode.Code128Generator = New DevExpress.XtraPrinting.BarCode.Code128Generator()
        Dim SelectQuery4 As DevExpress.DataAccess.Sql.SelectQuery = New DevExpress.DataAccess.Sql.SelectQuery()
        Dim Column15 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression15 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Table8 As DevExpress.DataAccess.Sql.Table = New DevExpress.DataAccess.Sql.Table()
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
        Dim Column28 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression28 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column29 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression29 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column30 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression30 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column31 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression31 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column32 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression32 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column33 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression33 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column34 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression34 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column35 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression35 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column36 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression36 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column37 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression37 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column38 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression38 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column39 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression39 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column40 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression40 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim Column41 As DevExpress.DataAccess.Sql.Column = New DevExpress.DataAccess.Sql.Column()
        Dim ColumnExpression41 As DevExpress.DataAccess.Sql.ColumnExpression = New DevExpress.DataAccess.Sql.ColumnExpression()
        Dim QueryParameter2 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(rollo80_continuo_barras))
        Me.topMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.detailBand1 = New DevExpress.XtraReports.UI.DetailBand()
        Me.panel1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.pageInfo1 = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.barCode1 = New DevExpress.XtraReports.UI.XRBarCode()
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
        Me.detailBand1.MultiColumn.Mode = DevExpress.XtraReports.UI.MultiColumnMode.UseColumnCount
        Me.detailBand1.Name = "detailBand1"
        '
        'panel1
        '
        Me.panel1.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right), DevExpress.XtraPrinting.BorderSide)
        Me.panel1.CanGrow = False
        Me.panel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.pageInfo1, Me.barCode1, Me.label3, Me.label2})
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
        Me.pageInfo1.LocationFloat = New DevExpress.Utils.PointFloat(540.6873!, 352.1817!)
        Me.pageInfo1.Name = "pageInfo1"
        Me.pageInfo1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.pageInfo1.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.pageInfo1.SizeF = New System.Drawing.SizeF(177.5627!, 42.55887!)
        Me.pageInfo1.StylePriority.UseBorders = False
        Me.pageInfo1.StylePriority.UseFont = False
        Me.pageInfo1.StylePriority.UseTextAlignment = False
        Me.pageInfo1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.pageInfo1.TextFormatString = "{0:d/M/yyyy}"
        '
        'barCode1
        '
        Me.barCode1.AutoModule = True
        Me.barCode1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.barCode1.Dpi = 254.0!
        Me.barCode1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[cod_barras]")})
        Me.barCode1.LocationFloat = New DevExpress.Utils.PointFloat(72.93743!, 253.8446!)
        Me.barCode1.Module = 5.08!
        Me.barCode1.Name = "barCode1"
        Me.barCode1.Padding = New DevExpress.XtraPrinting.PaddingInfo(26, 26, 0, 0, 254.0!)
        Me.barCode1.SizeF = New System.Drawing.SizeF(561.7918!, 98.3371!)
        Me.barCode1.StylePriority.UseBorders = False
        Me.barCode1.StylePriority.UseTextAlignment = False
        Me.barCode1.Symbology = Code128Generator3
        Me.barCode1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
        '
        'label3
        '
        Me.label3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.label3.Dpi = 254.0!
        Me.label3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif (" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  ?decimal_param == true," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  FormatString('{0:$#,0.00}', [precio])," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  FormatString('{0:$#,0}', [precio])" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  )")})
        Me.label3.Font = New DevExpress.Drawing.DXFont("Times New Roman", 28.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.label3.LocationFloat = New DevExpress.Utils.PointFloat(4.250008!, 125.4407!)
        Me.label3.Name = "label3"
        Me.label3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.label3.SizeF = New System.Drawing.SizeF(689.0!, 119.2742!)
        Me.label3.StylePriority.UseBorders = False
        Me.label3.StylePriority.UseFont = False
        Me.label3.StylePriority.UseTextAlignment = False
        Me.label3.Text = "label3"
        Me.label3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.label3.TextFormatString = "{0:$#,0}"
        '
        'label2
        '
        Me.label2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.label2.Dpi = 254.0!
        Me.label2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[descripcion]")})
        Me.label2.Font = New DevExpress.Drawing.DXFont("Times New Roman", 13.0!)
        Me.label2.LocationFloat = New DevExpress.Utils.PointFloat(4.250008!, 12.96315!)
        Me.label2.Name = "label2"
        Me.label2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.label2.SizeF = New System.Drawing.SizeF(705.0!, 112.4776!)
        Me.label2.StylePriority.UseBorders = False
        Me.label2.StylePriority.UseFont = False
        Me.label2.StylePriority.UseTextAlignment = False
        Me.label2.Text = "label2"
        Me.label2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'bottomMarginBand1
        '
        Me.bottomMarginBand1.BackColor = System.Drawing.Color.DimGray
        Me.bottomMarginBand1.BorderDashStyle = DevExpress.XtraPrinting.BorderDashStyle.Dot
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
        ColumnExpression15.ColumnName = "IdItem"
        Table8.Name = "productoslista"
        ColumnExpression15.Table = Table8
        Column15.Expression = ColumnExpression15
        ColumnExpression16.ColumnName = "IdLista"
        ColumnExpression16.Table = Table8
        Column16.Expression = ColumnExpression16
        ColumnExpression17.ColumnName = "cod_barras"
        ColumnExpression17.Table = Table8
        Column17.Expression = ColumnExpression17
        ColumnExpression18.ColumnName = "descripcion"
        ColumnExpression18.Table = Table8
        Column18.Expression = ColumnExpression18
        ColumnExpression19.ColumnName = "precio"
        ColumnExpression19.Table = Table8
        Column19.Expression = ColumnExpression19
        ColumnExpression20.ColumnName = "rubro"
        ColumnExpression20.Table = Table8
        Column20.Expression = ColumnExpression20
        ColumnExpression21.ColumnName = "subrubro"
        ColumnExpression21.Table = Table8
        Column21.Expression = ColumnExpression21
        ColumnExpression22.ColumnName = "texto_especial"
        ColumnExpression22.Table = Table8
        Column22.Expression = ColumnExpression22
        ColumnExpression23.ColumnName = "ruta_imagen"
        ColumnExpression23.Table = Table8
        Column23.Expression = ColumnExpression23
        ColumnExpression24.ColumnName = "ruta_cobarras"
        ColumnExpression24.Table = Table8
        Column24.Expression = ColumnExpression24
        ColumnExpression25.ColumnName = "precioPeso"
        ColumnExpression25.Table = Table8
        Column25.Expression = ColumnExpression25
        ColumnExpression26.ColumnName = "unidadMedida"
        ColumnExpression26.Table = Table8
        Column26.Expression = ColumnExpression26
        ColumnExpression27.ColumnName = "valor"
        ColumnExpression27.Table = Table8
        Column27.Expression = ColumnExpression27
        ColumnExpression28.ColumnName = "fechaElaboracion"
        ColumnExpression28.Table = Table8
        Column28.Expression = ColumnExpression28
        ColumnExpression29.ColumnName = "lote1"
        ColumnExpression29.Table = Table8
        Column29.Expression = ColumnExpression29
        ColumnExpression30.ColumnName = "fechaVencimiento"
        ColumnExpression30.Table = Table8
        Column30.Expression = ColumnExpression30
        ColumnExpression31.ColumnName = "nomEmpresa1"
        ColumnExpression31.Table = Table8
        Column31.Expression = ColumnExpression31
        ColumnExpression32.ColumnName = "direccion1"
        ColumnExpression32.Table = Table8
        Column32.Expression = ColumnExpression32
        ColumnExpression33.ColumnName = "codigo_interno1"
        ColumnExpression33.Table = Table8
        Column33.Expression = ColumnExpression33
        ColumnExpression34.ColumnName = "rne1"
        ColumnExpression34.Table = Table8
        Column34.Expression = ColumnExpression34
        ColumnExpression35.ColumnName = "rnpa1"
        ColumnExpression35.Table = Table8
        Column35.Expression = ColumnExpression35
        ColumnExpression36.ColumnName = "coderopa"
        ColumnExpression36.Table = Table8
        Column36.Expression = ColumnExpression36
        ColumnExpression37.ColumnName = "marcaropa"
        ColumnExpression37.Table = Table8
        Column37.Expression = ColumnExpression37
        ColumnExpression38.ColumnName = "modeloropa"
        ColumnExpression38.Table = Table8
        Column38.Expression = ColumnExpression38
        ColumnExpression39.ColumnName = "colorropa"
        ColumnExpression39.Table = Table8
        Column39.Expression = ColumnExpression39
        ColumnExpression40.ColumnName = "sizeropa"
        ColumnExpression40.Table = Table8
        Column40.Expression = ColumnExpression40
        ColumnExpression41.ColumnName = "idproducto"
        ColumnExpression41.Table = Table8
        Column41.Expression = ColumnExpression41
        SelectQuery4.Columns.Add(Column15)
        SelectQuery4.Columns.Add(Column16)
        SelectQuery4.Columns.Add(Column17)
        SelectQuery4.Columns.Add(Column18)
        SelectQuery4.Columns.Add(Column19)
        SelectQuery4.Columns.Add(Column20)
        SelectQuery4.Columns.Add(Column21)
        SelectQuery4.Columns.Add(Column22)
        SelectQuery4.Columns.Add(Column23)
        SelectQuery4.Columns.Add(Column24)
        SelectQuery4.Columns.Add(Column25)
        SelectQuery4.Columns.Add(Column26)
        SelectQuery4.Columns.Add(Column27)
        SelectQuery4.Columns.Add(Column28)
        SelectQuery4.Columns.Add(Column29)
        SelectQuery4.Columns.Add(Column30)
        SelectQuery4.Columns.Add(Column31)
        SelectQuery4.Columns.Add(Column32)
        SelectQuery4.Columns.Add(Column33)
        SelectQuery4.Columns.Add(Column34)
        SelectQuery4.Columns.Add(Column35)
        SelectQuery4.Columns.Add(Column36)
        SelectQuery4.Columns.Add(Column37)
        SelectQuery4.Columns.Add(Column38)
        SelectQuery4.Columns.Add(Column39)
        SelectQuery4.Columns.Add(Column40)
        SelectQuery4.Columns.Add(Column41)
        SelectQuery4.FilterString = "StartsWith([productoslista.IdLista], ?parameter1)"
        SelectQuery4.GroupFilterString = ""
        SelectQuery4.Name = "productoslista"
        QueryParameter2.Name = "parameter1"
        QueryParameter2.Type = GetType(DevExpress.DataAccess.Expression)
        QueryParameter2.Value = New DevExpress.DataAccess.Expression("[Parameters.parameter1]", GetType(Integer))
        SelectQuery4.Parameters.AddRange(New DevExpress.DataAccess.Sql.QueryParameter() {QueryParameter2})
        SelectQuery4.Tables.Add(Table8)
        Me.sqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {SelectQuery4})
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
        'rollo80_continuo_barras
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
    Friend WithEvents barCode1 As DevExpress.XtraReports.UI.XRBarCode
    Friend WithEvents label3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents bottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents sqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents parameter1 As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents pageInfo1 As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents decimal_param As DevExpress.XtraReports.Parameters.Parameter
End Class
