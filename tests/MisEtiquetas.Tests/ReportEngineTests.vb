Imports DevExpress.Drawing
Imports DevExpress.Utils
Imports DevExpress.XtraReports.Parameters
Imports DevExpress.XtraReports.UI

''' <summary>
''' The rules the label reports rest on, on a report over a plain DataSet table t (name, precio,
''' IdLista) whose rows alternate between lists "1" and "2": expressions and filters, and how details
''' fill a page.
''' </summary>
Public Class ReportEngineTests

    Private Shared Function NewReport(rows As Integer, ParamArray expressions As String()) As XtraReport
        Dim data As New DataSet()
        Dim table = data.Tables.Add("t")
        table.Columns.Add("name")
        table.Columns.Add("precio", GetType(Decimal))
        table.Columns.Add("IdLista")
        For i = 1 To rows
            table.Rows.Add("Ab" & i, 10 * i, If(i Mod 2 = 0, "2", "1"))
        Next
        Dim detail As New DetailBand() With {.HeightF = 300}
        For i = 0 To expressions.Length - 1
            Dim label As New XRLabel() With {.LocationFloat = New PointFloat(0, i * 10), .SizeF = New Drawing.SizeF(100, 10)}
            label.ExpressionBindings.Add(New ExpressionBinding("BeforePrint", "Text", expressions(i)))
            detail.Controls.Add(label)
        Next
        Dim report As New XtraReport() With {.DataSource = data, .DataMember = "t", .PageWidth = 1000, .PageHeight = 1000,
            .Margins = New DXMargins(100, 100, 100, 100)}
        report.Bands.AddRange(New Band() {New TopMarginBand(), detail, New BottomMarginBand()})
        report.Parameters.Add(New Parameter() With {.Name = "flag", .Type = GetType(Boolean), .ValueInfo = "True"})
        report.Parameters.Add(New Parameter() With {.Name = "lista", .Value = 1})
        Return report
    End Function

    Private Shared Function Labels(report As XtraReport) As List(Of DevExpress.XtraPrinting.PageItem)
        report.CreateDocument()
        Return report.Pages.SelectMany(Function(p) p.Items).Where(Function(i) i.Text IsNot Nothing).ToList()
    End Function

    <Fact>
    Public Sub ExpressionsReadFieldsParametersAndFunctionsOfTheFilteredRows()
        Dim report = NewReport(3, "Iif(?flag == true, 'con', 'sin')", "Iif([Parameters.flag] = false, 'con', 'sin')",
                               "FormatString('{0} a {1:0}', [t.name], [precio])", "StartsWith([name], 'A')",
                               "[IdLista] = ?lista", "'it''s'")
        report.FilterString = "[IdLista] = ?lista"
        Assert.Equal({"con", "sin", "Ab1 a 10", "True", "True", "it's", "con", "sin", "Ab3 a 30", "True", "True", "it's"},
                     Labels(report).Select(Function(i) i.Text))
    End Sub

    <Fact>
    Public Sub AnUnknownNameOrABrokenExpressionStopsTheDocument()
        Assert.Throws(Of ArgumentException)(Sub() NewReport(1, "[nada]").CreateDocument())
        Assert.Throws(Of ArgumentException)(Sub() NewReport(1, "?nada").CreateDocument())
        Assert.Throws(Of FormatException)(Sub() NewReport(1, "Iif(?flag, 'a', 'b'").CreateDocument())
        Assert.Throws(Of NotSupportedException)(Sub() NewReport(1, "Upper([name])").CreateDocument())
    End Sub

    <Fact>
    Public Sub DetailsFillColumnsAcrossThenDownAndANewPageWhenOneIsFull()
        ' 800 wide: two 380 columns with 40 between; 800 high: two 300 lines, so four labels a page.
        Dim report = NewReport(5, "[name]")
        Dim detail = report.Bands.OfType(Of DetailBand)().Single()
        detail.MultiColumn.Mode = MultiColumnMode.UseColumnWidth
        detail.MultiColumn.ColumnWidth = 380
        detail.MultiColumn.ColumnSpacing = 40
        Dim placed = Labels(report).Select(Function(i) i.Bounds.Location).ToList()
        Assert.Equal({New Drawing.PointF(100, 100), New Drawing.PointF(520, 100), New Drawing.PointF(100, 400), New Drawing.PointF(520, 400), New Drawing.PointF(100, 100)}, placed)
        Assert.Equal({4, 1}, report.Pages.Select(Function(p) p.Items.Where(Function(i) i.Text IsNot Nothing).Count()))

        ' A roll has no page breaks: its one page grows to hold every line.
        report.RollPaper = True
        placed = Labels(report).Select(Function(i) i.Bounds.Location).ToList()
        Assert.Equal(New Drawing.PointF(100, 700), placed(4))
        Assert.Equal(New Drawing.SizeF(1000, 1100), report.Pages.Single().Size)
    End Sub
End Class
