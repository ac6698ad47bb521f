''' <summary>
''' PrecioSinBarrasReport with the product image (ruta_imagen) beside the price; parameter1
''' selects IdLista.
''' </summary>
Public Class SinBarrasConImagen

End Class
