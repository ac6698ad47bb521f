<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class SinBarrasConImagen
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
        Dim queryParameter1 As DevExpress.DataAccess.Sql.QueryParameter = New DevExpress.DataAccess.Sql.QueryParameter()
        Me.detailBand1 = New DevExpress.XtraReports.UI.DetailBand()
        Me.topMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.bottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.panel1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.label1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.label3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.pictureBox1 = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.sqlDataSource1 = New DevExpress.DataAccess.Sql.SqlDataSource(Me.components)
        Me.parameter1 = New DevExpress.XtraReports.Parameters.Parameter()
        Me.decimal_param = New DevExpress.XtraReports.Parameters.Parameter()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'detailBand1
        '
        Me.detailBand1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.panel1})
        Me.detailBand1.Dpi = 254.0!
        Me.detailBand1.HeightF = 423.0!
        Me.detailBand1.MultiColumn.ColumnSpacing = 25.0!
        Me.detailBand1.MultiColumn.ColumnWidth = 902.0!
        Me.detailBand1.MultiColumn.Layout = DevExpress.XtraPrinting.ColumnLayout.AcrossThenDown
        Me.detailBand1.MultiColumn.Mode = DevExpress.XtraReports.UI.MultiColumnMode.UseColumnWidth
        Me.detailBand1.Name = "detailBand1"
        '
        'topMarginBand1
        '
        Me.topMarginBand1.Dpi = 254.0!
        Me.topMarginBand1.HeightF = 84.0!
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
        Me.panel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.label1, Me.label2, Me.label3, Me.pictureBox1})
        Me.panel1.Dpi = 254.0!
        Me.panel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.panel1.Name = "panel1"
        Me.panel1.SizeF = New System.Drawing.SizeF(902.0!, 423.0!)
        '
        'label1
        '
        Me.label1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.label1.Dpi = 254.0!
        Me.label1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[cod_barras]")})
        Me.label1.Font = New DevExpress.Drawing.DXFont("Times New Roman", 12.0!)
        Me.label1.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 320.0!)
        Me.label1.Multiline = True
        Me.label1.Name = "label1"
        Me.label1.SizeF = New System.Drawing.SizeF(580.0!, 80.0!)
        Me.label1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.label1.TextFormatString = "Código: {0}"
        '
        'label2
        '
        Me.label2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.label2.Dpi = 254.0!
        Me.label2.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "[descripcion]")})
        Me.label2.Font = New DevExpress.Drawing.DXFont("Times New Roman", 14.25!)
        Me.label2.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 25.0!)
        Me.label2.Multiline = True
        Me.label2.Name = "label2"
        Me.label2.SizeF = New System.Drawing.SizeF(852.0!, 105.0!)
        Me.label2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'label3
        '
        Me.label3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.label3.Dpi = 254.0!
        Me.label3.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "Text", "Iif (" & Global.Microsoft.VisualBasic.ChrW(10) & "  ?decimal_param == true," & Global.Microsoft.VisualBasic.ChrW(10) & "  FormatString('{0:$#,0.00}', [precio])," & Global.Microsoft.VisualBasic.ChrW(10) & "  FormatString('{0:$#,0}', [precio])" & Global.Microsoft.VisualBasic.ChrW(10) & "  )")})
        Me.label3.Font = New DevExpress.Drawing.DXFont("Times New Roman", 32.0!, DevExpress.Drawing.DXFontStyle.Bold)
        Me.label3.LocationFloat = New DevExpress.Utils.PointFloat(25.0!, 140.0!)
        Me.label3.Multiline = True
        Me.label3.Name = "label3"
        Me.label3.SizeF = New System.Drawing.SizeF(580.0!, 170.0!)
        Me.label3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.label3.TextFitMode = DevExpress.XtraReports.UI.TextFitMode.ShrinkOnly
        '
        'pictureBox1
        '
        Me.pictureBox1.Dpi = 254.0!
        Me.pictureBox1.ExpressionBindings.AddRange(New DevExpress.XtraReports.UI.ExpressionBinding() {New DevExpress.XtraReports.UI.ExpressionBinding("BeforePrint", "ImageUrl", "[ruta_imagen]")})
        Me.pictureBox1.LocationFloat = New DevExpress.Utils.PointFloat(624.0!, 140.0!)
        Me.pictureBox1.Name = "pictureBox1"
        Me.pictureBox1.SizeF = New System.Drawing.SizeF(253.0!, 258.0!)
        Me.pictureBox1.Sizing = DevExpress.XtraPrinting.ImageSizeMode.Squeeze
        '
        'sqlDataSource1
        '
        Me.sqlDataSource1.ConnectionName = "Mis_Etiquetas.My.MySettings.productosConnectionString"
        Me.sqlDataSource1.Name = "sqlDataSource1"
        columnExpression1.ColumnName = "IdLista"
        table1.Name = "productoslista"
        columnExpression1.Table = table1
        column1.Expression = columnExpression1
        columnExpression2.ColumnName = "cod_barras"
        columnExpression2.Table = table1
        column2.Expression = columnExpression2
        columnExpression3.ColumnName = "descripcion"
        columnExpression3.Table = table1
        column3.Expression = columnExpression3
        columnExpression4.ColumnName = "precio"
        columnExpression4.Table = table1
        column4.Expression = columnExpression4
        columnExpression5.ColumnName = "ruta_imagen"
        columnExpression5.Table = table1
        column5.Expression = columnExpression5
        selectQuery1.Columns.Add(column1)
        selectQuery1.Columns.Add(column2)
        selectQuery1.Columns.Add(column3)
        selectQuery1.Columns.Add(column4)
        selectQuery1.Columns.Add(column5)
        selectQuery1.FilterString = "[productoslista.IdLista] = ?parameter1"
        selectQuery1.Name = "productoslista"
        queryParameter1.Name = "parameter1"
        queryParameter1.Type = GetType(DevExpress.DataAccess.Expression)
        queryParameter1.Value = New DevExpress.DataAccess.Expression("?parameter1", GetType(Integer))
        selectQuery1.Parameters.Add(queryParameter1)
        selectQuery1.Tables.Add(table1)
        Me.sqlDataSource1.Queries.AddRange(New DevExpress.DataAccess.Sql.SqlQuery() {selectQuery1})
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
        'SinBarrasConImagen
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.detailBand1, Me.topMarginBand1, Me.bottomMarginBand1})
        Me.ComponentStorage.AddRange(New System.ComponentModel.IComponent() {Me.sqlDataSource1})
        Me.DataMember = "productoslista"
        Me.DataSource = Me.sqlDataSource1
        Me.Dpi = 254.0!
        Me.Margins = New DevExpress.Drawing.DXMargins(130.0!, 0.0!, 84.0!, 0.0!)
        Me.PageHeight = 2970
        Me.PageWidth = 2100
        Me.PaperKind = DevExpress.Drawing.Printing.DXPaperKind.A4
        Me.Parameters.AddRange(New DevExpress.XtraReports.Parameters.Parameter() {Me.parameter1, Me.decimal_param})
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

    Friend WithEvents detailBand1 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents topMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents bottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents panel1 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents label1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents label3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents pictureBox1 As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents sqlDataSource1 As DevExpress.DataAccess.Sql.SqlDataSource
    Friend WithEvents parameter1 As DevExpress.XtraReports.Parameters.Parameter
    Friend WithEvents decimal_param As DevExpress.XtraReports.Parameters.Parameter
End Class
