''' <summary>
''' The program's first window: the print lists, and the products of the selected list. The other
''' forms refresh it through its default instance.
''' </summary>
Public Class frmArmarListas

    ''' <summary>
    ''' The lists and the rows of the selected list are loaded on every opening of the form, through
    ''' the same path that the other forms use to refresh it.
    ''' </summary>
    Private Sub frmArmarListas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CargarDatos()
    End Sub

    ''' <summary>
    ''' Reloads the lists; the rows shown follow the selected list.
    ''' </summary>
    Public Sub CargarDatos()
        ' ClearBeforeFill is True by default, so the lists are replaced, not appended.
        ' CargarDatos2 runs afterwards so the rows follow whichever list ends up current.
        Me.ListasTableAdapter.Fill(Me.ProductosDataSet.listas)
        CargarDatos2()
    End Sub

    ''' <summary>
    ''' Selects the newest list, the one with the highest IdLista.
    ''' </summary>
    Public Sub seleccionarUltimaLista()
        ' Max over an empty table gives DBNull, which CInt in loaddate could not convert, so an
        ' empty listas table is skipped.
        If Me.ProductosDataSet.listas.Rows.Count > 0 Then
            loaddate(Me.ProductosDataSet.listas.Compute("Max(IdLista)", ""))
        End If
    End Sub

    Public Sub CargarDatosListas(IdLista As Object)
        ' FillByIdLista takes the id as a String. With no selection, IdListaSeleccionada gives 0,
        ' so the fill looks for IdLista "0" and clears the rows shown.
        Me.ProductoslistaTableAdapter.FillByIdLista(Me.ProductosDataSet.productoslista, CStr(IdLista))
    End Sub

    ''' <summary>
    ''' Reloads the rows of the selected list.
    ''' </summary>
    Public Sub CargarDatos2()
        CargarDatosListas(IdListaSeleccionada())
    End Sub

    ''' <summary>
    ''' Selects the list IdLista and shows its rows.
    ''' </summary>
    Public Sub loaddate(IdLista As Object)
        ' Find gives the index of the row with that IdLista. Moving Position raises
        ' PositionChanged, which already reloads the rows of the new current list. The next line
        ' then fills by the IdLista that was passed in.
        Me.ListasBindingSource.Position = Me.ListasBindingSource.Find("IdLista", CInt(IdLista))
        CargarDatosListas(IdLista)
    End Sub

    Private Function IdListaSeleccionada() As Integer
        ' Position is -1 when listas has no rows. The 0 returned here is what the button handlers
        ' test to do nothing.
        If Me.ListasBindingSource.Position < 0 Then
            Return 0
        End If
        ' Current is a DataRowView; its Object value is converted to Integer implicitly.
        Return Me.ListasBindingSource.Current("IdLista")
    End Function

    Private Function NombreListaSeleccionada() As String
        ' This has no guard of its own. Each handler that calls it checks IdListaSeleccionada for
        ' 0 first.
        Return Me.ListasBindingSource.Current("NombreLista").ToString
    End Function

    Private Sub ListasBindingSource_PositionChanged(sender As Object, e As EventArgs) Handles ListasBindingSource.PositionChanged
        CargarDatos2()
    End Sub

    Private Sub btnNuevaLista_Click(sender As Object, e As EventArgs) Handles btnNuevaLista.Click
        Using f As New frmCrearLaLista
            f.EsNuevo1 = True
            f.ShowDialog()
        End Using
    End Sub

    Private Sub btnEditarLista_Click(sender As Object, e As EventArgs) Handles btnEditarLista.Click
        If IdListaSeleccionada() = 0 Then
            Exit Sub
        End If
        Using f As New frmCrearLaLista
            f.EsNuevo1 = False
            f.IdLista1 = IdListaSeleccionada()
            f.ShowDialog()
        End Using
    End Sub

    Private Sub btnAgregarProductos_Click(sender As Object, e As EventArgs) Handles btnAgregarProductos.Click
        If IdListaSeleccionada() = 0 Then
            Exit Sub
        End If
        Using f As New frmAgregarInList
            ' frmAgregarInList takes the id as a String, while the other dialogs take an Integer.
            f.IdLista1 = CStr(IdListaSeleccionada())
            f.NombreLista1 = NombreListaSeleccionada()
            f.Esnuevo1 = False
            f.ShowDialog()
        End Using
    End Sub

    Private Sub btnAgregarItem_Click(sender As Object, e As EventArgs) Handles btnAgregarItem.Click
        If IdListaSeleccionada() = 0 Then
            Exit Sub
        End If
        Using f As New frmAgregarItemList
            f.IdLista1 = IdListaSeleccionada()
            f.NombreLista1 = NombreListaSeleccionada()
            f.EsNuevo1 = False
            f.ShowDialog()
        End Using
    End Sub

    Private Sub btnArticulos_Click(sender As Object, e As EventArgs) Handles btnArticulos.Click
        ' Show and Activate on the default instance reuse one window and bring it to the front if
        ' it is already open.
        frmGestionarArticulos.Show()
        frmGestionarArticulos.Activate()
    End Sub

    Private Sub btnVistaPrevia_Click(sender As Object, e As EventArgs) Handles btnVistaPrevia.Click
        frmVistaPrevia2.Show()
        frmVistaPrevia2.Activate()
    End Sub
End Class
