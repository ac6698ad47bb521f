''' <summary>
''' Wholesale label: the prices from cant3 and cant2 units up and the list price, four labels down
''' an A4 page; the prices stand out in white on a black band.
''' parameter1 selects IdLista.
''' </summary>
Public Class mayorista3PreciosResaltados

End Class
