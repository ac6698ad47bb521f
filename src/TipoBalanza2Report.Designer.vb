<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class TipoBalanza2Report
	Inherits DevExpress.XtraReports.UI.XtraReport

	'XtraReport remplaza al método Dispose() para limpiar la lista de componentes.
	<System.Diagnostics.DebuggerNonUserCode()>
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Requerido por el Diseñador de informes
	Private components As System.ComponentModel.IContainer

	'NOTA: el Diseñador de informes necesita el siguiente procedimiento
	'Se puede modificar usando el Diseñador de informes.  
	'No lo modifique con el editor de código.
	<System.Diagnostics.DebuggerStepThrough()>
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim access97ConnectionParameters1 As DevExpress.DataAccess.ConnectionParameters.Access97ConnectionParameters = New DevExpress.DataAccess.ConnectionParameters.Access97ConnectionParameters()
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
		Dim queryParameter1 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(TipoBalanza2Report))
		Dim codabarGenerator1 As DevExpress.XtraPrinting.BarCode.CodabarGenerator = New DevExpress.XtraPrinting.BarCode.CodabarGenerator()
		Me.bottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
		Me.label9 = New DevExpress.XtraReports.UI.XRLabel()
		Me.sqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
		Me.label1 = New DevExpress.XtraReports.UI.XRLabel()
		Me.label14 = New DevExpress.XtraReports.UI.XRLabel()
		Me.label7 = New DevExpress.XtraReports.UI.XRLabel()
		Me.label4 = New DevExpress.XtraReports.UI.XRLabel()
		Me.label3 = New DevExpress.XtraReports.UI.XRLabel()
		Me.label15 = New DevExpress.XtraReports.UI.XRLabel()
		Me.label12 = New DevExpress.XtraReports.UI.XRLabel()
		Me.topMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
		Me.label8 = New DevExpress.XtraReports.UI.XRLabel()
		Me.label11 = New DevExpress.XtraReports.UI.XRLabel()
		Me.detailBand1 = New DevExpress.XtraReports.UI.DetailBand()
		Me.panel1 = New DevExpress.XtraReports.UI.XRPanel()
		Me.label6 = New DevExpress.XtraReports.UI.XRLabel()
		Me.label5 = New DevExpress.XtraReports.UI.XRLabel()
		Me.label13 = New DevExpress.XtraReports.UI.XRLabel()
		Me.label10 = New DevExpress.XtraReports.UI.XRLabel()
		Me.barCode1 = New DevExpress.XtraReports.UI.XRBarCode()
		Me.label2 = New DevExpress.XtraReports.UI.XRLabel()
		Me.parameter1 = New DevExpress.XtraReports.Parameters.Parameter()
		Me.ProductosDataSet1 = New Mis_Etiquetas.productosDataSet()
		Me.ProductoslistaTableAdapter = New Mis_Etiquetas.productosDataSetTableAdapters.productoslistaTableAdapter()
		Me.decimal_param = New DevExpress.XtraReports.Parameters.Parameter()
		CType(Me.ProductosDataSet1, System.ComponentModel.ISupportInitialize).BeginInit()
		CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
		'
		'bottomMarginBand1
		'
		Me.bottomMarginBand1.Dpi = 254.0!
		Me.bottomMarginBand1.HeightF = 0.0!
		Me.bottomMarginBand1.Name = "bottomMarginBand1"
		'
		'label9
		'
		Me.label9.Borders = DevExpress.XtraPrinting.BorderSide.None
		Me.label9.Dpi = 254.0!
		Me.label9.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif (" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  ?decimal_param == true," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  FormatString('{0:$#,0.00}', [precio])," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  FormatString('{0:$#,0}', [precio])" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "  )")})
		Me.label9.Font = New DevExpress.Drawing.DXFont("Arial Narrow", 15.0!, DevExpress.Drawing.DXFontStyle.Bold)
		Me.label9.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 262.1103!)
		Me.label9.Name = "label9"
		Me.label9.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
		Me.label9.SizeF = New System.Drawing.SizeF(243.2869!, 78.57874!)
		Me.label9.StylePriority.UseBorders = False
		Me.label9.StylePriority.UseFont = False
		Me.label9.StylePriority.UseTextAlignment = False
		Me.label9.Text = "label9"
		Me.label9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
		Me.label9.TextFormatString = "{0:$#,0}"
		'
		'sqlDataSource1
		'
		Me.sqlDataSource1.ConnectionName = "|DataDirectory|\productos.mdb"
		access97ConnectionParameters1.FileName = "|DataDirectory|\productos.mdb"
		Me.sqlDataSource1.ConnectionParameters = access97ConnectionParameters1
		Me.sqlDataSource1.Name = "sqlDataSource1"
		columnExpression1.ColumnName = "IdItem"
		table1.Name = "productoslista"
		columnExpression1.Table = table1
		column1.Expression = columnExpression1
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
		'label1
		'
		Me.label1.Borders = DevExpress.XtraPrinting.BorderSide.None
		Me.label1.Dpi = 254.0!
		Me.label1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[descripcion]")})
		Me.label1.Font = New DevExpress.Drawing.DXFont("Arial Narrow", 10.0!, DevExpress.Drawing.DXFontStyle.Bold)
		Me.label1.LocationFloat = New DevExpress.Utils.PointFloat(13.85911!, 11.77082!)
		Me.label1.Name = "label1"
		Me.label1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
		Me.label1.SizeF = New System.Drawing.SizeF(528.6317!, 49.21711!)
		Me.label1.StylePriority.UseBorders = False
		Me.label1.StylePriority.UseFont = False
		Me.label1.StylePriority.UseTextAlignment = False
		Me.label1.Text = "label1"
		Me.label1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
		'
		'label14
		'
		Me.label14.Borders = DevExpress.XtraPrinting.BorderSide.None
		Me.label14.Dpi = 254.0!
		Me.label14.Font = New DevExpress.Drawing.DXFont("Trebuchet MS", 7.0!)
		Me.label14.LocationFloat = New DevExpress.Utils.PointFloat(177.4023!, 60.12346!)
		Me.label14.Name = "label14"
		Me.label14.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
		Me.label14.SizeF = New System.Drawing.SizeF(74.08333!, 31.77793!)
		Me.label14.StylePriority.UseBorders = False
		Me.label14.StylePriority.UseFont = False
		Me.label14.Text = "RNE:"
		'
		'label7
		'
		Me.label7.Borders = DevExpress.XtraPrinting.BorderSide.None
		Me.label7.Dpi = 254.0!
		Me.label7.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[rne1]")})
		Me.label7.Font = New DevExpress.Drawing.DXFont("Times New Roman", 7.0!, DevExpress.Drawing.DXFontStyle.Bold)
		Me.label7.LocationFloat = New DevExpress.Utils.PointFloat(243.2869!, 60.12346!)
		Me.label7.Name = "label7"
		Me.label7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
		Me.label7.SizeF = New System.Drawing.SizeF(152.8723!, 32.64238!)
		Me.label7.StylePriority.UseBorders = False
		Me.label7.StylePriority.UseFont = False
		Me.label7.StylePriority.UseTextAlignment = False
		Me.label7.Text = "label7"
		Me.label7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'label4
		'
		Me.label4.Borders = DevExpress.XtraPrinting.BorderSide.None
		Me.label4.Dpi = 254.0!
		Me.label4.Font = New DevExpress.Drawing.DXFont("Trebuchet MS", 8.0!, DevExpress.Drawing.DXFontStyle.Bold)
		Me.label4.LocationFloat = New DevExpress.Utils.PointFloat(24.99998!, 222.1994!)
		Me.label4.Name = "label4"
		Me.label4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
		Me.label4.SizeF = New System.Drawing.SizeF(145.3173!, 58.42003!)
		Me.label4.StylePriority.UseBorders = False
		Me.label4.StylePriority.UseFont = False
		Me.label4.Text = "PESO (KG)"
		'
		'label3
		'
		Me.label3.Borders = DevExpress.XtraPrinting.BorderSide.None
		Me.label3.Dpi = 254.0!
		Me.label3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[fechaElaboracion]")})
		Me.label3.Font = New DevExpress.Drawing.DXFont("Arial", 8.0!, DevExpress.Drawing.DXFontStyle.Bold)
		Me.label3.LocationFloat = New DevExpress.Utils.PointFloat(74.97222!, 148.8607!)
		Me.label3.Name = "label3"
		Me.label3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
		Me.label3.SizeF = New System.Drawing.SizeF(183.7591!, 36.96728!)
		Me.label3.StylePriority.UseBorders = False
		Me.label3.StylePriority.UseFont = False
		Me.label3.Text = "label3"
		Me.label3.TextFormatString = "{0:dd-MM-yyyy}"
		'
		'label15
		'
		Me.label15.Borders = DevExpress.XtraPrinting.BorderSide.None
		Me.label15.Dpi = 254.0!
		Me.label15.Font = New DevExpress.Drawing.DXFont("Trebuchet MS", 7.0!)
		Me.label15.LocationFloat = New DevExpress.Utils.PointFloat(177.4023!, 91.90138!)
		Me.label15.Name = "label15"
		Me.label15.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
		Me.label15.SizeF = New System.Drawing.SizeF(80.89879!, 32.64239!)
		Me.label15.StylePriority.UseBorders = False
		Me.label15.StylePriority.UseFont = False
		Me.label15.Text = "RNPA:"
		'
		'label12
		'
		Me.label12.Borders = DevExpress.XtraPrinting.BorderSide.None
		Me.label12.Dpi = 254.0!
		Me.label12.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[codigo_interno1]")})
		Me.label12.Font = New DevExpress.Drawing.DXFont("Times New Roman", 7.0!)
		Me.label12.LocationFloat = New DevExpress.Utils.PointFloat(400.3374!, 185.828!)
		Me.label12.Name = "label12"
		Me.label12.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
		Me.label12.SizeF = New System.Drawing.SizeF(144.8914!, 34.86917!)
		Me.label12.StylePriority.UseBorders = False
		Me.label12.StylePriority.UseFont = False
		Me.label12.Text = "label12"
		'
		'topMarginBand1
		'
		Me.topMarginBand1.Dpi = 254.0!
		Me.topMarginBand1.HeightF = 200.0!
		Me.topMarginBand1.Name = "topMarginBand1"
		'
		'label8
		'
		Me.label8.Borders = DevExpress.XtraPrinting.BorderSide.None
		Me.label8.Dpi = 254.0!
		Me.label8.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[rnpa1]")})
		Me.label8.Font = New DevExpress.Drawing.DXFont("Times New Roman", 7.0!, DevExpress.Drawing.DXFontStyle.Bold)
		Me.label8.LocationFloat = New DevExpress.Utils.PointFloat(243.2869!, 92.76584!)
		Me.label8.Name = "label8"
		Me.label8.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
		Me.label8.SizeF = New System.Drawing.SizeF(152.8723!, 32.64238!)
		Me.label8.StylePriority.UseBorders = False
		Me.label8.StylePriority.UseFont = False
		Me.label8.StylePriority.UseTextAlignment = False
		Me.label8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
		'
		'label11
		'
		Me.label11.Borders = DevExpress.XtraPrinting.BorderSide.None
		Me.label11.Dpi = 254.0!
		Me.label11.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[direccion1]")})
		Me.label11.Font = New DevExpress.Drawing.DXFont("Trebuchet MS", 8.0!)
		Me.label11.LocationFloat = New DevExpress.Utils.PointFloat(162.3881!, 409.5949!)
		Me.label11.Name = "label11"
		Me.label11.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
		Me.label11.SizeF = New System.Drawing.SizeF(254.0!, 35.40509!)
		Me.label11.StylePriority.UseBorders = False
		Me.label11.StylePriority.UseFont = False
		Me.label11.StylePriority.UseTextAlignment = False
		Me.label11.Text = "label11"
		Me.label11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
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
		'panel1
		'
		Me.panel1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
		Me.panel1.CanGrow = False
		Me.panel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.label8, Me.label7, Me.label15, Me.label14, Me.label9, Me.label6, Me.label5, Me.label12, Me.label13, Me.label11, Me.label10, Me.barCode1, Me.label4, Me.label3, Me.label2, Me.label1})
		Me.panel1.Dpi = 254.0!
		Me.panel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
		Me.panel1.Name = "panel1"
		Me.panel1.SizeF = New System.Drawing.SizeF(550.0!, 450.0!)
		'
		'label6
		'
		Me.label6.Borders = DevExpress.XtraPrinting.BorderSide.None
		Me.label6.Dpi = 254.0!
		Me.label6.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[fechaVencimiento]")})
		Me.label6.Font = New DevExpress.Drawing.DXFont("Arial", 8.0!, DevExpress.Drawing.DXFontStyle.Bold)
		Me.label6.LocationFloat = New DevExpress.Utils.PointFloat(383.5596!, 148.8607!)
		Me.label6.Name = "label6"
		Me.label6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
		Me.label6.SizeF = New System.Drawing.SizeF(158.501!, 36.96729!)
		Me.label6.StylePriority.UseBorders = False
		Me.label6.StylePriority.UseFont = False
		Me.label6.TextFormatString = "{0:dd-MM-yyyy}"
		'
		'label5
		'
		Me.label5.Borders = DevExpress.XtraPrinting.BorderSide.None
		Me.label5.Dpi = 254.0!
		Me.label5.Font = New DevExpress.Drawing.DXFont("Trebuchet MS", 7.0!)
		Me.label5.LocationFloat = New DevExpress.Utils.PointFloat(322.0758!, 137.7613!)
		Me.label5.Name = "label5"
		Me.label5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
		Me.label5.SizeF = New System.Drawing.SizeF(74.08337!, 36.56315!)
		Me.label5.StylePriority.UseBorders = False
		Me.label5.StylePriority.UseFont = False
		Me.label5.Text = "Venc:"
		'
		'label13
		'
		Me.label13.Borders = DevExpress.XtraPrinting.BorderSide.None
		Me.label13.Dpi = 254.0!
		Me.label13.Font = New DevExpress.Drawing.DXFont("Trebuchet MS", 7.0!)
		Me.label13.LocationFloat = New DevExpress.Utils.PointFloat(345.199!, 185.828!)
		Me.label13.Name = "label13"
		Me.label13.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
		Me.label13.SizeF = New System.Drawing.SizeF(71.18915!, 34.86917!)
		Me.label13.StylePriority.UseBorders = False
		Me.label13.StylePriority.UseFont = False
		Me.label13.Text = "PLU:"
		'
		'label10
		'
		Me.label10.Borders = DevExpress.XtraPrinting.BorderSide.None
		Me.label10.Dpi = 254.0!
		Me.label10.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[nomEmpresa1]")})
		Me.label10.Font = New DevExpress.Drawing.DXFont("Trebuchet MS", 8.0!)
		Me.label10.LocationFloat = New DevExpress.Utils.PointFloat(184.9965!, 367.5539!)
		Me.label10.Name = "label10"
		Me.label10.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
		Me.label10.SizeF = New System.Drawing.SizeF(211.1627!, 42.04105!)
		Me.label10.StylePriority.UseBorders = False
		Me.label10.StylePriority.UseFont = False
		Me.label10.StylePriority.UseTextAlignment = False
		Me.label10.Text = "label10"
		Me.label10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopCenter
		'
		'barCode1
		'
		Me.barCode1.AutoModule = True
		Me.barCode1.Borders = DevExpress.XtraPrinting.BorderSide.None
		Me.barCode1.Dpi = 254.0!
		Me.barCode1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[cod_barras]")})
		Me.barCode1.Font = New DevExpress.Drawing.DXFont("Times New Roman", 9.0!, DevExpress.Drawing.DXFontStyle.Bold)
		Me.barCode1.LocationFloat = New DevExpress.Utils.PointFloat(243.2869!, 222.1994!)
		Me.barCode1.Module = 6.0!
		Me.barCode1.Name = "barCode1"
		Me.barCode1.Padding = New DevExpress.XtraPrinting.PaddingInfo(25, 25, 0, 0, 254.0!)
		Me.barCode1.SizeF = New System.Drawing.SizeF(298.7736!, 145.3545!)
		Me.barCode1.StylePriority.UseBorders = False
		Me.barCode1.StylePriority.UseFont = False
		codabarGenerator1.WideNarrowRatio = 2.0!
		Me.barCode1.Symbology = codabarGenerator1
		'
		'label2
		'
		Me.label2.Borders = DevExpress.XtraPrinting.BorderSide.None
		Me.label2.Dpi = 254.0!
		Me.label2.Font = New DevExpress.Drawing.DXFont("Trebuchet MS", 7.0!)
		Me.label2.LocationFloat = New DevExpress.Utils.PointFloat(14.28938!, 137.7613!)
		Me.label2.Name = "label2"
		Me.label2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
		Me.label2.SizeF = New System.Drawing.SizeF(74.08333!, 36.56316!)
		Me.label2.StylePriority.UseBorders = False
		Me.label2.StylePriority.UseFont = False
		Me.label2.Text = "Env:"
		'
		'parameter1
		'
		Me.parameter1.Description = ""&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)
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
		'TipoBalanza2Report
		'
		Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.topMarginBand1, Me.detailBand1, Me.bottomMarginBand1})
		Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.sqlDataSource1, Me.ProductosDataSet1})
		Me.DataAdapter = Me.ProductoslistaTableAdapter
		Me.DataMember = "productoslista"
		Me.DataSource = Me.ProductosDataSet1
		Me.Dpi = 254.0!
		Me.FilterString = "[IdLista] = ?parameter1"
		Me.Margins = New DevExpress.Drawing.DXMargins(130.0!, 0.0!, 200.0!, 0.0!)
		Me.PageHeight = 2970
		Me.PageWidth = 2100
		Me.PaperKind = DevExpress.Drawing.Printing.DXPaperKind.A4
		Me.ParameterPanelLayoutItems.AddRange(New DevExpress.XtraReports.Parameters.ParameterPanelLayoutItem() {New DevExpress.XtraReports.Parameters.ParameterLayoutItem(Me.parameter1, DevExpress.XtraReports.Parameters.Orientation.Horizontal), New DevExpress.XtraReports.Parameters.ParameterLayoutItem(Me.decimal_param, DevExpress.XtraReports.Parameters.Orientation.Horizontal)})
		Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.parameter1, Me.decimal_param})
		Me.ReportPrintOptions.DetailCountOnEmptyDataSource = 15
		Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
		Me.SnapGridSize = 25.0!
		Me.Version = "23.1"
		CType(Me.ProductosDataSet1, System.ComponentModel.ISupportInitialize).EndInit()
		CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

	End Sub

	Friend WithEvents bottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
	Friend WithEvents label9 As DevExpress.XtraReports.UI.XRLabel
	Friend WithEvents sqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
	Friend WithEvents label1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label14 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label15 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label12 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents topMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents label8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label11 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents detailBand1 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents panel1 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents label6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label13 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents barCode1 As DevExpress.XtraReports.UI.XRBarCode
    Friend WithEvents label2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents parameter1 As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents ProductosDataSet1 As Mis_Etiquetas.productosDataSet
    Friend WithEvents ProductoslistaTableAdapter As Mis_Etiquetas.productosDataSetTableAdapters.productoslistaTableAdapter
    Friend WithEvents decimal_param As DevExpress.XtraReports.Parameters.Parameter
End Class
