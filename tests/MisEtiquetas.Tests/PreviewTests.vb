Imports DevExpress.XtraReports.UI
Imports Mis_Etiquetas

''' <summary>
''' "Vista Previa" (frmVistaPrevia2) on a new productos.mdb in a temporary DataDirectory: the list
''' "Almacén" (list 1) holds three products, and list 12 one. Prices print in the
''' shop's culture (es-AR).
''' </summary>
Public Class PreviewTests
    Inherits BaseTemporal

    Private ReadOnly form As frmVistaPrevia2
    Private Shared ReadOnly Almacen As String() = {"Yerba mate 1 kg", "Azúcar 1 kg", "Aceite de girasol 900 ml"}

    Public Sub New()
        MyBase.New("es-AR")
        Dim listas As New productosDataSetTableAdapters.listasTableAdapter()
        Dim items As New productosDataSetTableAdapters.productoslistaTableAdapter()
        For Each nombre In {"Almacén", "Verdulería", "Fiambrería"}
            listas.InsertarLista(nombre)
        Next
        For i = 0 To Almacen.Length - 1
            items.InsertArticulo("1", "779000100001" & i, Almacen(i), 1234.56D * (i + 1), 1000.5D, 900.25D, "", "", "", "",
                                 "Kg", "", Date.Today, "", Date.Today, "", "", "", "", "", "779000100001" & i, "", "", "", "")
        Next
        ' List 12 begins with list 1's id: only the rows of list 1 itself may print.
        items.InsertArticulo("12", "7790001000099", "Lechuga de otra lista", 10D, "", "", "", "", "", "", "Kg", "", Date.Today, "",
                             Date.Today, "", "", "", "", "", "7790001000099", "", "", "", "")
        form = New frmVistaPrevia2()
        form.Show()
        Application.DoEvents()
    End Sub

    ''' <summary>Presses "Vista Previa", answering yes to the question it asks first, and returns the texts of the document shown.</summary>
    Private Function Preview(decimals As Boolean) As List(Of String)
        form.checkDecimal.Checked = decimals
        Dim before = form.DocumentViewer1.DocumentSource
        Using New Usuario(Usuario.Si)
            form.SimpleButton2.PerformClick()
        End Using
        Dim report As XtraReport = form.DocumentViewer1.DocumentSource
        Assert.NotSame(before, report)
        Return report.Pages.SelectMany(Function(p) p.Items).Select(Function(i) i.Text).Where(Function(t) t IsNot Nothing).ToList()
    End Function

    <Fact>
    Public Sub EveryTemplateShowsTheChosenListWithAndWithoutCents()
        Assert.Equal(53, form.comboPlantilla.Items.Count)
        ' Answering no to the question builds nothing.
        Using New Usuario(Usuario.No)
            form.SimpleButton2.PerformClick()
        End Using
        Assert.Null(form.DocumentViewer1.DocumentSource)
        For i = 0 To form.comboPlantilla.Items.Count - 1
            ' The first press takes the list and template the window shows, as a user's would.
            If i > 0 Then form.comboPlantilla.SelectedIndex = i
            Dim plantilla As String = form.comboPlantilla.SelectedValue
            For Each decimals In {False, True}
                Dim texts = Preview(decimals)
                For p = 0 To Almacen.Length - 1
                    Dim descripcion = Almacen(p), codigo = "779000100001" & p
                    Assert.True(texts.Any(Function(t) t.Contains(descripcion) OrElse t.Contains(codigo)), plantilla & " sin " & descripcion)
                Next
                Assert.False(texts.Any(Function(t) t.Contains("Lechuga") OrElse t.Contains("7790001000099")), plantilla & " muestra otra lista")
                Assert.DoesNotContain(If(decimals, "$1.235", "$1.234,56"), texts)
            Next
        Next
    End Sub

    <Fact>
    Public Sub TheListSearchFiltersFromThreeLettersAndAnEmptyBoxRestoresTheLists()
        Dim shown = Function() form.ProductosDataSet.listas.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("NombreLista"))).ToList()
        form.txtBusquedaLista.Text = "rí"
        Assert.Equal(3, shown().Count)
        form.txtBusquedaLista.Text = "ría"
        Assert.Equal({"Verdulería", "Fiambrería"}, shown())
        form.txtBusquedaLista.Text = "Ve"
        Assert.Equal({"Verdulería", "Fiambrería"}, shown())
        form.txtBusquedaLista.Text = ""
        Assert.Equal({"Almacén", "Verdulería", "Fiambrería"}, shown())
    End Sub
End Class
