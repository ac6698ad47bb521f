''' <summary>
''' Form that either adds a new row to the listas table or edits one existing row, chosen by
''' EsNuevo. Callers set EsNuevo1 and IdLista1 before showing the form, because Load reads them only
''' once. Saving validates the controls, commits the binding source, writes all changes through the
''' TableAdapterManager, then refreshes frmArmarListas.
''' </summary>
Public Class frmCrearLaLista
    Dim IdLista As Integer
    ''' <summary>
    ''' Declared without a type, so it is Object; If converts it, and an unset value (Nothing) reads
    ''' as False, which means edit mode.
    ''' </summary>
    Dim EsNuevo

    Public Property EsNuevo1
        Get
            Return Me.EsNuevo
        End Get
        Set(value)
            Me.EsNuevo = value
        End Set
    End Property

    Public Property IdLista1 As Integer
        Get
            Return Me.IdLista
        End Get
        Set(value As Integer)
            Me.IdLista = value
        End Set
    End Property

    ''' <summary>
    ''' Same save sequence as btnAgregar_Click, but it leaves the form open and does not reselect a
    ''' list.
    ''' </summary>
    Private Sub ListasBindingNavigatorSaveItem_Click(sender As Object, e As EventArgs)
        Me.Validate()
        Me.ListasBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.ProductosDataSet)
        If EsNuevo Then
            MsgBox("Se agregó una nueva lista", MsgBoxStyle.Information, "OK")
        Else
            MsgBox("Se actualizó la lista", MsgBoxStyle.Information, "OK")
        End If
        frmArmarListas.CargarDatos()
    End Sub

    Private Sub frmCrearLaLista_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If EsNuevo Then
            Me.ListasBindingSource.AddNew()
        Else
            ' Loads only the row whose id equals IdLista1, so the binding source shows that single
            ' list.
            Me.ListasTableAdapter.FillByIdLista(Me.ProductosDataSet.listas, IdLista1)
        End If
    End Sub

    Private Sub frmCrearLaLista_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        ' Runs after Load has bound the row; any flag checkbox still in the third state is set to
        ' unchecked.
        If Me.ConTextoCheckBox.CheckState = CheckState.Indeterminate Then
            Me.ConTextoCheckBox.Checked = False
        End If
        If Me.EsOfertaCheckBox.CheckState = CheckState.Indeterminate Then
            Me.EsOfertaCheckBox.Checked = False
        End If
        If Me.ConImagenCheckBox.CheckState = CheckState.Indeterminate Then
            Me.ConImagenCheckBox.CheckState = CheckState.Unchecked
        End If
        If Me.ConPromoCheckBox.CheckState = CheckState.Indeterminate Then
            Me.ConPromoCheckBox.CheckState = CheckState.Unchecked
        End If
    End Sub

    Private Sub btnAgregar_Click(sender As Object, e As EventArgs) Handles btnAgregar.Click
        Me.Validate()
        Me.ListasBindingSource.EndEdit()
        ' UpdateAll must come after EndEdit, or the pending edit is not yet in the dataset and is
        ' not saved.
        Me.TableAdapterManager.UpdateAll(Me.ProductosDataSet)
        If EsNuevo Then
            MsgBox("Se agregó una nueva lista", MsgBoxStyle.Information, "OK")
        Else
            MsgBox("Se actualizó la lista", MsgBoxStyle.Information, "OK")
        End If
        frmArmarListas.CargarDatos()
        ' The reload runs first so that a newly added list exists before the last list is
        ' selected.
        frmArmarListas.seleccionarUltimaLista()
        Me.Close()
    End Sub
End Class
