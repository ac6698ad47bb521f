''' <summary>
''' Imports products from a file into productos; frmGestionarArticulos opens it with IdLista1 and
''' NombreFormulario1. Its import job comes with the products issue; until then it only opens.
''' </summary>
Public Class frmImportarDatos

    Public Property IdLista1 As Integer

    Public Property NombreFormulario1 As String
End Class
