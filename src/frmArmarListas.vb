''' <summary>
''' The program's first window: the print lists and the products of the selected list.
''' </summary>
Public Class frmArmarListas

    Public Sub CargarDatos()
    End Sub

    Public Sub seleccionarUltimaLista()
    End Sub

    Public Sub CargarDatosListas(IdLista As Object)
    End Sub

    Public Sub CargarDatos2()
    End Sub

    Public Sub loaddate(IdLista As Object)
    End Sub
End Class
