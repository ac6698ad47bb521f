''' <summary>
''' The TableAdapters of productosDataSet against a new productos.mdb, made from productos.sql in a
''' temporary DataDirectory for each test. The forms' own OleDb code (frmArticulo.guardarDatos with
''' its @names, frmGestionarArticulos' command builder) gets its tests with the forms' tests.
''' </summary>
Public Class DataLayerTests
    Inherits BaseTemporal

    ''' <summary>
    ''' xUnit makes a new instance for each test, so each test gets a fresh DataSet as well as the
    ''' new temporary folder from BaseTemporal.
    ''' </summary>
    Private ReadOnly data As New Global.Mis_Etiquetas.productosDataSet()

    <Fact>
    Public Sub ANewDatabaseHasATemplateRowPerKey()
        Dim adapter As New Global.Mis_Etiquetas.productosDataSetTableAdapters.plantillasTableAdapter()
        ' The first Fill opens the connection; with the temporary folder empty, the database file
        ' checked on the next line is created at that moment.
        Dim count = adapter.Fill(data.plantillas)
        Assert.True(IO.File.Exists(IO.Path.Combine(folder, "productos.mdb")))
        Assert.Equal(data.plantillas.Rows.Count, count)
        ' The database is created from productos.sql, so 53 is the count of template rows that
        ' script seeds; editing its plantillas rows changes this number.
        Assert.Equal(53, count)
        Assert.Equal("Productos por lista", data.plantillas.Select("observaciones1 = 'ProductosxListaReport'")(0)("nombrep"))
    End Sub

    <Fact>
    Public Sub AProductIsSavedFoundChangedAndDeleted()
        Dim adapter As New Global.Mis_Etiquetas.productosDataSetTableAdapters.productosTableAdapter()
        Dim manager As New Global.Mis_Etiquetas.productosDataSetTableAdapters.TableAdapterManager() With {.productosTableAdapter = adapter}
        Dim row = data.productos.NewRow()
        row("codigo_de_barras") = "7790001"
        row("descripcion") = "Yerba 1 kg"
        row("precio") = 1234.5D
        data.productos.Rows.Add(row)
        ' UpdateAll returns how many rows it saved, here the one added row, inserted.
        Assert.Equal(1, manager.UpdateAll(data))

        Assert.Equal(1, adapter.FillByCod_Barras(data.productos, "7790001"))
        ' IdProducto was not set on the new row; the database assigned it, and it is read back
        ' from the row the search returned.
        Dim id As Integer = data.productos.Rows(0)("IdProducto")
        data.productos.Rows(0)("precio") = 1300D
        manager.UpdateAll(data)
        Assert.Equal(1, adapter.FillByIdContacto(data.productos, id))
        Assert.Equal(1300D, data.productos.Rows(0)("precio"))
        Assert.Equal("Yerba 1 kg", data.productos.Rows(0)("descripcion"))

        ' DeleteProducto runs straight against the database, not the DataTable, so the following
        ' Fill must find nothing and leave the table empty.
        adapter.DeleteProducto(id)
        Assert.Equal(0, adapter.FillByCod_Barras(data.productos, "7790001"))
        Assert.Equal(0, data.productos.Rows.Count)
    End Sub

    <Fact>
    Public Sub DeleteTodosProductosEmptiesTheProducts()
        Dim adapter As New Global.Mis_Etiquetas.productosDataSetTableAdapters.productosTableAdapter()
        data.productos.Rows.Add(data.productos.NewRow())
        data.productos.Rows.Add(data.productos.NewRow())
        ' Two rows with no values set still insert, and Update returns 2; DeleteTodosProductos
        ' then reports both as affected.
        Assert.Equal(2, adapter.Update(data.productos))
        Assert.Equal(2, adapter.DeleteTodosProductos())
        Assert.Equal(0, adapter.Fill(data.productos))
    End Sub

    ''' <summary>The 25 values go by position, as frmAgregarInList passes them (strings, "" for precio2 and precio3).</summary>
    <Fact>
    Public Sub InsertArticuloPutsEachValueInItsColumn()
        Dim adapter As New Global.Mis_Etiquetas.productosDataSetTableAdapters.productoslistaTableAdapter()
        ' VB turns a Decimal into a String in the thread's current culture, so precio reaches the
        ' adapter as the text of 99.9 in that culture and is expected back as the Decimal 99.9.
        Dim precio As String = 99.9D
        ' The empty strings for precio2 and precio3 are expected back as DBNull, while the empty
        ' ruta_cobarras stays an empty string.
        adapter.InsertArticulo("7", "779", "Queso", precio, "", "", "texto", "img.png", "", "12,5", "kg", "0,5",
                               #3/1/2024#, "L1", #4/1/2024#, "Empresa", "Calle 1", "INT9", "RNE", "RNPA",
                               "C1", "Marca", "Modelo", "Rojo", "XL")
        Assert.Equal(1, adapter.Fill(data.productoslista))
        Dim row = data.productoslista.Rows(0)
        Dim expected As New Dictionary(Of String, Object) From {
            {"IdLista", "7"}, {"cod_barras", "779"}, {"descripcion", "Queso"}, {"precio", 99.9D},
            {"precio2", DBNull.Value}, {"precio3", DBNull.Value}, {"texto_especial", "texto"},
            {"ruta_imagen", "img.png"}, {"ruta_cobarras", ""}, {"precioPeso", "12,5"}, {"unidadMedida", "kg"},
            {"valor", "0,5"}, {"fechaElaboracion", #3/1/2024#}, {"lote1", "L1"}, {"fechaVencimiento", #4/1/2024#},
            {"nomEmpresa1", "Empresa"}, {"direccion1", "Calle 1"}, {"codigo_interno1", "INT9"}, {"rne1", "RNE"},
            {"rnpa1", "RNPA"}, {"coderopa", "C1"}, {"marcaropa", "Marca"}, {"modeloropa", "Modelo"},
            {"colorropa", "Rojo"}, {"sizeropa", "XL"}}
        For Each pair In expected
            ' Joining the column name to each value makes a failed assertion show which column
            ' differs; both sides compare by their ToString text.
            Assert.Equal(pair.Key & "=" & pair.Value.ToString(), pair.Key & "=" & row(pair.Key).ToString())
        Next
    End Sub

    <Fact>
    Public Sub AChangedPriceGoesIntoTheNewList()
        Dim adapter As New Global.Mis_Etiquetas.productosDataSetTableAdapters.productoslistaTableAdapter()
        adapter.InsertArticuloPrecioModificado("3", "779", "Queso", 150.25D)
        adapter.Fill(data.productoslista)
        ' The price is formatted in the invariant culture, so 150.25 reads the same whatever
        ' culture the test runs in.
        Assert.Equal("3|779|Queso|150.25", String.Join("|", data.productoslista.Rows(0)("IdLista"), data.productoslista.Rows(0)("cod_barras"),
                                                    data.productoslista.Rows(0)("descripcion"), CDec(data.productoslista.Rows(0)("precio")).ToString(Globalization.CultureInfo.InvariantCulture)))
    End Sub

    <Fact>
    Public Sub AListIsCreatedAndFoundByPartOfItsName()
        Dim adapter As New Global.Mis_Etiquetas.productosDataSetTableAdapters.listasTableAdapter()
        adapter.InsertarLista("Ofertas de julio")
        adapter.InsertarLista("Lácteos")
        ' Only "Ofertas de julio" contains "de jul", so the search by part of the name finds
        ' exactly one list.
        Assert.Equal(1, adapter.FillByNombreLista(data.listas, "de jul"))
        Dim id As Integer = data.listas.Rows(0)("IdLista")
        ' A list made with InsertarLista is not an offer: EsOferta comes back False.
        Assert.Equal(False, data.listas.Rows(0)("EsOferta"))
        ' This relies on the second insert getting the id right after the first, which makes id +
        ' 1 the list "Lácteos".
        Assert.Equal(1, adapter.FillByIdLista(data.listas, id + 1))
        Assert.Equal("Lácteos", data.listas.Rows(0)("NombreLista"))
    End Sub
End Class
