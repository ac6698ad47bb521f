' Checks that the forms open against the database each test starts with, and that their editors
' and grid show and store its values. AgregarProductos seeds rows through the table adapter. Each
' test then shows a form and pumps pending messages with Application.DoEvents, so the form's
' handlers run before its controls are read.
Imports Mis_Etiquetas

''' <summary>The forms open on a fresh database, and their editors and grid show and take its values.</summary>
Public Class FormsTests
    Inherits BaseTemporal

    ''' <summary>Adds the given products (barcode, description, price) to the test's database one after another.</summary>
    Friend Shared Sub AgregarProductos(ParamArray productos As Object()())
        ' Rows are saved one by one in argument order, so their ids follow that order. On a fresh
        ' database the first product is IdProducto 1, and the grid, which lists newest first,
        ' shows the last one on top.
        Dim ds As New productosDataSet()
        For Each p In productos
            Dim row = ds.productos.NewRow()
            ' Entries are positional, and DBNull.Value leaves a column null, as the raised-prices
            ' case does for a description.
            row("codigo_de_barras") = p(0)
            row("descripcion") = p(1)
            row("precio") = p(2)
            ds.productos.Rows.Add(row)
            Call New productosDataSetTableAdapters.productosTableAdapter().Update({row})
        Next
    End Sub

    <Theory>
    <InlineData(GetType(frmGestionarArticulos))>
    <InlineData(GetType(frmArticulo))>
    <InlineData(GetType(frmCrearLaLista))>
    <InlineData(GetType(frmAgregarInList))>
    <InlineData(GetType(frmAgregarItemList))>
    <InlineData(GetType(frmPreciosAumentado))>
    <InlineData(GetType(frmVistaPrevia2))>
    Public Sub EachFormOpens(formType As Type)
        ' The instance comes back as Object and is converted to Form implicitly; Using disposes it
        ' after the check.
        Using f As Form = Activator.CreateInstance(formType)
            f.Show()
            Application.DoEvents()
            Assert.True(f.Visible)
        End Using
    End Sub

    <Fact>
    Public Sub TheProductsGridListsTheNewestFirst()
        AgregarProductos({"111", "Arroz", 10D}, {"222", "Fideos", 20D}, {"333", "Yerba", 30D})
        Using f As New frmGestionarArticulos()
            f.Show()
            Application.DoEvents()
            Assert.Equal({"Yerba", "Fideos", "Arroz"}, Enumerable.Range(0, 3).Select(Function(i) CStr(f.GridView1.GetRowCellValue(i, "descripcion"))))
            Assert.True(f.GridView1.GetRowCellValue(0, "IdProducto") > f.GridView1.GetRowCellValue(1, "IdProducto"))
        End Using
    End Sub

    <Fact>
    Public Sub TheArticleFormShowsAndTakesTheProductsValues()
        AgregarProductos({"111", "Arroz", 10.5D})
        Dim productos As New productosDataSet.productosDataTable()
        Call New productosDataSetTableAdapters.productosTableAdapter().Fill(productos)
        Using f As New frmArticulo()
            f.EsNuevo1 = False
            ' The id is read back because the database assigns it; with EsNuevo1 False, the form
            ' shows that saved product.
            f.IdArticulo1 = productos.Select("codigo_de_barras = '111'")(0)("IdProducto")
            f.Show()
            Application.DoEvents()
            Assert.Equal("Arroz", f.DescripcionTextEdit.Text)
            Assert.Equal(10.5D, f.PrecioSpinEdit.Value)
            ' Each Focus leaves the previous editor, which pushes its value into the bound row.
            ' The last Focus commits the price, so the row itself is what gets checked.
            f.DescripcionTextEdit.Focus()
            f.DescripcionTextEdit.Text = "Arroz largo"
            f.PrecioSpinEdit.Focus()
            f.PrecioSpinEdit.EditValue = 12D
            f.Codigo_de_barrasTextEdit.Focus()
            Dim row As DataRowView = f.ProductosBindingSource.Current
            Assert.Equal("Arroz largo", row("descripcion"))
            Assert.Equal(12D, row("precio"))
        End Using
    End Sub

    <Fact>
    Public Sub LeavingTheBarcodeFillsTheProductAndItsPrice()
        AgregarProductos({"111", "Arroz", 10.5D})
        Using f As New frmAgregarInList()
            f.Show()
            Application.DoEvents()
            f.Codigo_de_barrasTextEdit.Focus()
            f.Codigo_de_barrasTextEdit.Text = "111"
            ' Leaving the barcode box runs the lookup, and the price lands in both PrecioSpinEdit
            ' and its mirror editor.
            f.DescripcionTextEdit.Focus()
            Application.DoEvents()
            Assert.Equal("Arroz", f.DescripcionTextEdit.Text)
            Assert.Equal(10.5D, f.PrecioSpinEdit.Value)
            Assert.Equal(10.5D, f.precioEspejoSpinEdit.Value)
        End Using
    End Sub
End Class
