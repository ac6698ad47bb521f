' Builds the two label reports for list 1 and reads the texts of their generated pages, with and
' without cents. The constructor stores three list-1 products and one list-12 product through the
' adapter's price insert. Etiquetas and Rollo configure each report, Items renders it, and
' AssertListLabels compares the texts with the expected strings in Products.
Imports System.Globalization
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports Mis_Etiquetas

''' <summary>
''' The label reports against a new productos.mdb in a temporary DataDirectory: list 1 holds three
''' products, list 12 one more, which StartsWith([IdLista], 1) lets through the query but the
''' report's own filter leaves out. Prices print in the shop's culture (es-AR).
''' </summary>
Public Class ReportTests
    Inherits BaseTemporal

    ''' <summary>
    ''' The columns are barcode, description, invariant price, es-AR text with cents, and text
    ''' rounded to whole pesos; for example, 99.9 shows as "$99,90" or "$100".
    ''' </summary>
    Private Shared ReadOnly Products As String(,) = {
        {"7790001000017", "Yerba mate 1 kg", "1234.56", "$1.234,56", "$1.235"},
        {"7790001000024", "Azúcar 1 kg", "99.9", "$99,90", "$100"},
        {"7790001000031", "Aceite de girasol 900 ml", "2500", "$2.500,00", "$2.500"}}

    Public Sub New()
        MyBase.New("es-AR")
        Dim adapter As New Global.Mis_Etiquetas.productosDataSetTableAdapters.productoslistaTableAdapter()
        For i = 0 To Products.GetLength(0) - 1
            ' The price is parsed with the invariant culture because under es-AR the period in
            ' "1234.56" is the group separator.
            adapter.InsertArticuloPrecioModificado("1", Products(i, 0), Products(i, 1), Decimal.Parse(Products(i, 2), CultureInfo.InvariantCulture))
        Next
        adapter.InsertArticuloPrecioModificado("12", "7790001000048", "Producto de otra lista", 10D)
    End Sub

    ''' <summary>The reports for list 1, their parameters set as frmVistaPrevia2 sets them.</summary>
    Private Shared Function Etiquetas(decimals As Boolean) As XtraReport
        Dim report As New Etiquetas2EnA4()
        report.parameter1.Value = 1
        report.parameter1.Visible = False
        report.decimal_param.Value = decimals
        report.decimal_param.Visible = False
        Return report
    End Function

    Private Shared Function Rollo(decimals As Boolean) As XtraReport
        Dim report As New rollo80_corte_barras()
        report.parameter1.Value = 1
        report.parameter1.Visible = False
        report.decimal_param.Value = decimals
        report.decimal_param.Visible = False
        Return report
    End Function

    Private Shared Function Items(report As XtraReport) As IEnumerable(Of PageItem)
        ' Pages is filled only by rendering, so CreateDocument runs before the pages are read.
        report.CreateDocument()
        Return report.Pages.SelectMany(Function(p) p.Items)
    End Function

    Private Shared Sub AssertListLabels(build As Func(Of Boolean, XtraReport))
        Dim withCents = Items(build(True)).Select(Function(i) i.Text).ToList()
        Dim withoutCents = Items(build(False)).Select(Function(i) i.Text).ToList()
        For i = 0 To Products.GetLength(0) - 1
            ' Assert.Contains on a list matches whole items, so each price must be a text of its
            ' own. Without cents, the rounded form must appear and the form with cents must not.
            Assert.Contains(Products(i, 1), withCents)
            Assert.Contains(Products(i, 3), withCents)
            Assert.Contains(Products(i, 4), withoutCents)
            Assert.DoesNotContain(Products(i, 3), withoutCents)
        Next
        Assert.DoesNotContain("Producto de otra lista", withCents)
    End Sub

    <Fact>
    Public Sub ADataSetReportPrintsTheListsProducts()
        AssertListLabels(AddressOf Etiquetas)
    End Sub

    <Fact>
    Public Sub ASqlReportPrintsTheListsProductsWithTheirBarcodes()
        AssertListLabels(AddressOf Rollo)
        ' Only items carrying a barcode are kept; they come in list order, and all of them must be
        ' Code 128.
        Dim barcodes = Items(Rollo(False)).Where(Function(i) i.BarCode IsNot Nothing).ToList()
        Assert.Equal({Products(0, 0), Products(1, 0), Products(2, 0)}, barcodes.Select(Function(b) b.Text))
        Assert.All(barcodes, Sub(b) Assert.IsType(Of DevExpress.XtraPrinting.BarCode.Code128Generator)(b.BarCode))
    End Sub
End Class
