' Drives the lists window, the program's default frmArmarListas, through creating, renaming and
' filling a list. Usuario hands its steps to the modal windows in the order they come up, so the
' arguments follow what each button opens: a naming window, then one OK, for each of the first two
' buttons; then each add form, followed by three OKs. Values seen inside a step go into locals
' that are checked after the click returns.
Imports Mis_Etiquetas

''' <summary>The list jobs from the program's first window, each window it opens modally answered by a step of Usuario.</summary>
Public Class ListasTests
    Inherits BaseTemporal

    ''' <summary>Types into a box as a user does and leaves it.</summary>
    Private Shared Sub Escribir(control As Control, texto As String)
        control.Focus()
        control.Text = texto
        ' Tabbing on, wrapping if needed, runs the box's leave and validation handlers as a user's
        ' Tab would.
        control.FindForm().SelectNextControl(control, True, True, True, True)
    End Sub

    Private Shared Function Nombrar(nombre As String) As Action(Of Form)
        ' The lambda's frmCrearLaLista parameter is converted from Form when the step runs.
        Return Sub(f As frmCrearLaLista)
                   Escribir(f.NombreListaTextEdit, nombre)
                   f.btnAgregar.PerformClick()
               End Sub
    End Function

    ''' <summary>The rows the lists window shows for the selected list, as "descripcion precio".</summary>
    Private Shared Function Filas(lista As frmArmarListas) As String()
        ' An empty filter sorted by IdItem keeps insertion order, and prices get two invariant
        ' decimals, so 10.5 reads "10.50".
        Return lista.ProductosDataSet.productoslista.Select("", "IdItem").Select(Function(r) CStr(r("descripcion")) & " " & CDec(r("precio")).ToString("0.00", Globalization.CultureInfo.InvariantCulture)).ToArray()
    End Function

    <Fact>
    Public Sub AListIsCreatedRenamedAndFilledThroughBothAddForms()
        FormsTests.AgregarProductos({"111", "Arroz", 10.5D}, {"222", "Fideos", 20D})
        Dim lista = Global.Mis_Etiquetas.My.MyProject.Forms.frmArmarListas
        lista.Show()
        Dim trasAgregar As String() = Nothing, codigoHallado As String = Nothing
        Using u As New Usuario(Nombrar("Lista 1"), Usuario.Aceptar, Nombrar("Lista Uno"), Usuario.Aceptar,
                               Sub(f As frmAgregarInList)
                                   Escribir(f.Codigo_de_barrasTextEdit, "111")
                                   f.EtiquetaSpinEdit.Focus()
                                   ' A count of 2 in the spin editor's text box makes this add
                                   ' produce two Arroz rows. The second add makes one more, giving
                                   ' the three rows kept in trasAgregar.
                                   f.EtiquetaSpinEdit.Controls.OfType(Of TextBox)().Single().Text = "2"
                                   f.btnAgregar1.Focus()
                                   f.btnAgregar1.PerformClick()
                                   ' The same product again, its price as the box still shows it.
                                   f.Codigo_de_barrasTextEdit.Focus()
                                   f.Codigo_de_barrasTextEdit.Text = "111"
                                   f.btnAgregar1.Focus()
                                   f.btnAgregar1.PerformClick()
                                   trasAgregar = Filas(lista)
                                   ' Priced by weight, 100 per unit times 1.5 gives the "Queso
                                   ' 150.00" row.
                                   f.comboTipoArticulo.SelectedItem = "Fraccionados"
                                   Escribir(f.DescripcionTextEdit, "Queso")
                                   f.Precio_x_unidadSpinEdit.Value = 100
                                   f.pesoSpinEdit.Value = 1.5D
                                   f.SpinEdit3.Value = 1
                                   f.btnAgregar3.PerformClick()
                                   f.Close()
                               End Sub, Usuario.Aceptar, Usuario.Aceptar, Usuario.Aceptar,
                               Sub(f As frmAgregarItemList)
                                   Escribir(f.txtDescripcion, "Fideos")
                                   ' Leaving the description box looks Fideos up and fills in its
                                   ' barcode, "222", before the click adds it at 20.00.
                                   codigoHallado = f.Cod_barrasTextEdit.Text
                                   f.SimpleButton1.PerformClick()
                                   ' Found by its barcode, a product is added straight away.
                                   f.Cod_barrasTextEdit.Focus()
                                   f.Cod_barrasTextEdit.Text = "111"
                                   f.SimpleButton1.Focus()
                                   f.SimpleButton1.PerformClick()
                                   ' A zero price is refused with "Ingrese Precio", so the Arroz
                                   ' just added stays the last row.
                                   f.PrecioSpinEdit.Value = 0
                                   f.SimpleButton1.PerformClick()
                                   f.Close()
                               End Sub, Usuario.Aceptar, Usuario.Aceptar, Usuario.Aceptar)
            ' Each click returns only once every modal window it opened has been answered.
            lista.btnNuevaLista.PerformClick()
            Assert.Equal("Lista 1", lista.ListasBindingSource.Current("NombreLista"))
            lista.btnEditarLista.PerformClick()
            ' A single row, "Lista Uno", shows that editing renamed the list instead of adding
            ' one.
            Assert.Equal({"Lista Uno"}, lista.ProductosDataSet.listas.Rows.Cast(Of DataRow).Select(Function(r) r("NombreLista")))
            lista.btnAgregarProductos.PerformClick()
            Assert.Equal({"Arroz 10.50", "Arroz 10.50", "Arroz 10.50"}, trasAgregar)
            Assert.Equal({"Arroz 10.50", "Arroz 10.50", "Arroz 10.50", "Queso 150.00"}, Filas(lista))
            lista.btnAgregarItem.PerformClick()
            Assert.Equal("222", codigoHallado)
            Assert.Equal({"Arroz 10.50", "Arroz 10.50", "Arroz 10.50", "Queso 150.00", "Fideos 20.00", "Arroz 10.50"}, Filas(lista))
            Assert.Equal("Ingrese Precio", u.Mensajes.Last())
        End Using
    End Sub
End Class
