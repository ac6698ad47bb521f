''' <summary>
''' Name, price and the code as text (no bars), two labels across an A4 page; parameter1 selects
''' IdLista.
''' </summary>
Public Class PrecioSinBarrasReport

End Class
