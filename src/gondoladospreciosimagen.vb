''' <summary>
''' Gondola2Precios with the product image (ruta_imagen) beside the prices; parameter1 selects
''' IdLista.
''' </summary>
Public Class gondoladospreciosimagen

End Class
