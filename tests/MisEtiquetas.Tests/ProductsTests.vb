' Runs the products jobs through the default frmGestionarArticulos: a test clicks its buttons or
' edits its grid, while Usuario steps fill in each frmArticulo, file dialog or message box that
' opens, in opening order. Results are checked both in the grid, through Mostrados, and in the
' database, through Guardados and Guardado. Those two refill a separate table, so they see only
' what was saved. Ids follow insertion order from 1, so Guardado(n) is the nth product seeded or
' created.
Imports Mis_Etiquetas

''' <summary>
''' The products jobs as the program runs them: the products window by its default instance (as frmArmarListas shows
''' it), its buttons clicked, and each window it opens modally answered by a step of Usuario.
''' </summary>
Public Class ProductsTests
    Inherits BaseTemporal

    Private Shared Function Articulos() As frmGestionarArticulos
        Dim f = Global.Mis_Etiquetas.My.MyProject.Forms.frmGestionarArticulos
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>The descriptions the products grid shows, top to bottom.</summary>
    Private Shared Function Mostrados(f As frmGestionarArticulos) As String()
        ' The placeholder new row holds no product, so it is skipped.
        Return f.ProductosGridControl.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) CStr(r.Cells("descripcion").Value)).ToArray()
    End Function

    Private Shared Function Guardados() As productosDataSet.productosDataTable
        Dim tabla As New productosDataSet.productosDataTable()
        Call New productosDataSetTableAdapters.productosTableAdapter().Fill(tabla)
        Return tabla
    End Function

    Private Shared Function Guardado(id As Integer) As DataRow
        ' Indexing the first match throws when no row has that id.
        Return Guardados().Select("IdProducto = " & id)(0)
    End Function

    ''' <summary>Types into frmArticulo's general fields as a user does, field by field, and clicks "Guardar".</summary>
    Private Shared Function Cargar(codigo As String, descripcion As String, precio As Decimal) As Action(Of Form)
        Return Sub(f As frmArticulo)
                   ' Focusing each editor before typing, and the button before clicking, makes
                   ' each value commit before the save runs.
                   f.Codigo_de_barrasTextEdit.Focus()
                   f.Codigo_de_barrasTextEdit.Text = codigo
                   f.DescripcionTextEdit.Focus()
                   f.DescripcionTextEdit.Text = descripcion
                   f.PrecioSpinEdit.Focus()
                   f.PrecioSpinEdit.Value = precio
                   f.SimpleButton1.Focus()
                   f.SimpleButton1.PerformClick()
               End Sub
    End Function

    ''' <summary>With a product already saved, enters two new ones in a row in one frmArticulo, the first with an image,
    ''' then the first one's barcode again.</summary>
    <Fact>
    Public Sub CreatesProductsInARowAndRefusesABarcodeTwice()
        FormsTests.AgregarProductos({"999", "Yerba Mate 1kg", 5D})
        Dim imagen = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName() & ".png")
        ' Only the path matters here, since it is stored as the product's imagen.
        IO.File.WriteAllBytes(imagen, {0})
        Dim f = Articulos()
        ' The same frmArticulo gets several steps, because whenever a message box or the file
        ' dialog closes, it is the top modal window again. The first step picks the image type and
        ' opens the file dialog that Elegir answers. The last step closes the form so the click
        ' returns.
        Using u As New Usuario(Sub(a As frmArticulo)
                                   a.comboTipoArticulo.SelectedItem = "Productos con imágenes"
                                   a.SimpleButton3.PerformClick()
                               End Sub,
                               Usuario.Elegir(imagen),
                               Cargar("111", "Arroz", 10.5D), Usuario.Aceptar,
                               Cargar("222", "Sal fina 500g", 3D), Usuario.Aceptar,
                               Cargar("111", "Otro arroz", 9D), Usuario.Aceptar,
                               Sub(a) a.Close())
            f.SimpleButton3.PerformClick()
            ' The third save reuses barcode 111, so it is refused.
            Assert.Equal({"Se agregó el artículo a la lista", "Se agregó el artículo a la lista", "El Código ya existe!"}, u.Mensajes)
        End Using
        ' Newest first: Sal fina (id 3), Arroz (id 2), then the seeded Yerba (id 1). The database
        ' keeps id order, and invariant formatting prints 10.5D as "10.5" and 5D as "5".
        Assert.Equal({"Sal fina 500g", "Arroz", "Yerba Mate 1kg"}, Mostrados(f))
        Assert.Equal({"999 Yerba Mate 1kg 5", "111 Arroz 10.5", "222 Sal fina 500g 3"}, Guardados().Rows.Cast(Of DataRow)().Select(Function(r) String.Join(" ", r("codigo_de_barras"), r("descripcion"), CDec(r("precio")).ToString(Globalization.CultureInfo.InvariantCulture))))
        Assert.Equal(imagen, Guardado(2)("imagen"))
    End Sub

    <Fact>
    Public Sub SearchShowsTheProductOrOffersToCreateIt()
        FormsTests.AgregarProductos({"111", "Arroz", 10D}, {"222", "Fideos", 20D})
        Dim f = Articulos()
        f.codbarrasfind.Text = "222"
        ' A known barcode narrows the grid to its product.
        f.SimpleButton1.PerformClick()
        Assert.Equal({"Fideos"}, Mostrados(f))
        f.codbarrasfind.Text = "999"
        Dim nuevo As Boolean
        ' Si answers the question asked for the unknown barcode 999; EsNuevo1 then records whether
        ' the opened form starts a new product.
        Using u As New Usuario(Usuario.Si, Sub(a As frmArticulo)
                                                nuevo = a.EsNuevo1
                                                a.Close()
                                            End Sub)
            f.SimpleButton1.PerformClick()
            Assert.Equal({"El artículo buscado no existe, ¿desea crearlo?"}, u.Mensajes)
        End Using
        Assert.True(nuevo)
    End Sub

    <Fact>
    Public Sub DoubleClickingAProductEditsIt()
        FormsTests.AgregarProductos({"111", "Arroz", 10D}, {"222", "Fideos", 20D})
        Dim f = Articulos()
        ' With newest first, row 1 is Arroz, id 1, which the double-click opens and Guardado(1)
        ' reads back.
        f.ProductosGridControl.CurrentCell = f.ProductosGridControl.Rows(1).Cells("descripcion")
        Using u As New Usuario(Cargar("111", "Arroz largo", 12D), Usuario.Aceptar)
            ' OnDoubleClick is protected, so reflection calls it to raise the grid's DoubleClick
            ' as a user would.
            GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(f.ProductosGridControl, {EventArgs.Empty})
            Assert.Equal({"Se actualizó el artículo!"}, u.Mensajes)
        End Using
        Assert.Equal({"Fideos", "Arroz largo"}, Mostrados(f))
        Assert.Equal(12D, Guardado(1)("precio"))
    End Sub

    <Fact>
    Public Sub DeletesOneProductThenAll()
        FormsTests.AgregarProductos({"111", "Arroz", 10D}, {"222", "Fideos", 20D}, {"333", "Yerba", 30D})
        Dim f = Articulos()
        ' Row 1 is Fideos, the middle product; its deletion is confirmed with Si and its report
        ' closed with Aceptar.
        f.ProductosGridControl.CurrentCell = f.ProductosGridControl.Rows(1).Cells("descripcion")
        Using New Usuario(Usuario.Si, Usuario.Aceptar)
            f.ToolStripMenuItem3.PerformClick()
        End Using
        Assert.Equal({"Yerba", "Arroz"}, Mostrados(f))
        Using New Usuario(Usuario.Si, Usuario.Aceptar)
            ' Deleting all empties both the grid and the saved table.
            f.SimpleButton5.PerformClick()
        End Using
        Assert.Empty(Mostrados(f))
        Assert.Equal(0, Guardados().Rows.Count)
    End Sub

    <Fact>
    Public Sub ImportsTheProductsOfACsvFile()
        Dim csv = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName() & ".csv")
        ' The file has a header, a quoted description holding a comma, an empty last price and LF
        ' line ends. All three rows import, and the price for 333 is stored as null.
        IO.File.WriteAllText(csv, "codigo_de_barras,descripcion,precio" & vbLf & "111,Arroz,10" & vbLf & "222,""Fideos, 500 g"",20" & vbLf & "333,Yerba," & vbLf)
        Dim f = Articulos()
        ' The import window's button opens the file dialog, Elegir picks the file, and Aceptar
        ' closes the count message.
        Using u As New Usuario(Sub(i As frmImportarDatos) i.btnImportar.PerformClick(), Usuario.Elegir(csv), Usuario.Aceptar)
            f.SimpleButton4.PerformClick()
            Assert.Equal({"Se importaron 3 artículos"}, u.Mensajes)
        End Using
        Assert.Equal({"Yerba", "Fideos, 500 g", "Arroz"}, Mostrados(f))
        Assert.True(Guardados().Select("codigo_de_barras = '333'")(0).IsNull("precio"))
    End Sub

    ''' <summary>Two prices and a description changed in the grid: "Guardar Cambios" saves the three and takes the two
    ''' raised products to frmPreciosAumentado, whose "Guardar e Imprimir" puts them in a new list once the one without a
    ''' description has one.</summary>
    <Fact>
    Public Sub RaisedPricesSavedInTheGridMakeANewList()
        FormsTests.AgregarProductos({"111", "Arroz", 10D}, {"222", "Fideos", 20D}, {"333", DBNull.Value, 30D})
        Call New productosDataSetTableAdapters.listasTableAdapter().InsertarLista("Lácteos")
        Dim f = Articulos()
        Dim grilla = f.ProductosGridControl
        ' Newest first, row 0 is 333 (no description, price 30), row 1 is Fideos and row 2 is
        ' Arroz. So 333 and Arroz rise to 99.5 and Fideos is renamed, which is read back below by
        ' ids 2, 3 and 1.
        For Each celda In {grilla.Rows(0).Cells("precio"), grilla.Rows(1).Cells("descripcion"), grilla.Rows(2).Cells("precio")}
            grilla.Focus()
            grilla.CurrentCell = celda
            grilla.BeginEdit(True)
            ' Each edit is left open: the next CurrentCell change commits it, and focusing the
            ' save button commits the last one.
            grilla.EditingControl.Text = If(celda.OwningColumn.Name = "precio", "99.5", "Fideos largos")
        Next
        Using New Usuario(Usuario.Aceptar)
            f.cmdGuardarCambio.Focus()
            f.cmdGuardarCambio.PerformClick()
        End Using
        Assert.Equal({"Fideos largos", 99.5D, 99.5D}, {Guardado(2)("descripcion"), Guardado(3)("precio"), Guardado(1)("precio")})

        ' The click returned with this window still visible, so it is shown modelessly and driven
        ' through its default instance.
        Dim aumentado = Global.Mis_Etiquetas.My.MyProject.Forms.frmPreciosAumentado
        Assert.True(aumentado.Visible)
        ' Yerba has no description: the list is refused until one is typed in.
        Using u As New Usuario(Usuario.Aceptar)
            aumentado.cmdGuardarActualizado.PerformClick()
            ' Rows count from one here: "fila 2" is index 1, the 333 product whose description is
            ' typed below.
            Assert.Equal({"Hay celdas vacías en la fila 2"}, u.Mensajes)
        End Using
        Dim listas As New productosDataSet.listasDataTable()
        Call New productosDataSetTableAdapters.listasTableAdapter().Fill(listas)
        ' Only "Lácteos" exists, so the list made below is IdLista 2.
        Assert.Equal(1, listas.Rows.Count)
        Dim precios = aumentado.dtgvPreciosAumentado
        precios.Focus()
        precios.CurrentCell = precios.Rows(1).Cells("descripcion")
        precios.BeginEdit(True)
        precios.EditingControl.Text = "Yerba"
        ' EndEdit commits the typed description before the save reads the grid.
        precios.EndEdit()
        Using New Usuario(Usuario.Aceptar, Usuario.Aceptar)
            aumentado.cmdGuardarActualizado.PerformClick()
        End Using
        Dim lista As New productosDataSet.productoslistaDataTable()
        Call New productosDataSetTableAdapters.productoslistaTableAdapter().Fill(lista)
        ' The two raised products go into list 2 at their new price, in the order of the
        ' raised-prices grid; Fideos, which was only renamed, is left out.
        Assert.Equal({"2 111 Arroz 99.5", "2 333 Yerba 99.5"}, lista.Rows.Cast(Of DataRow)().Select(Function(r) String.Join(" ", r("IdLista"), r("cod_barras"), r("descripcion"), CDec(r("precio")).ToString(Globalization.CultureInfo.InvariantCulture))))
    End Sub
End Class
