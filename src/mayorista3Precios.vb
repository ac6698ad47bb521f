''' <summary>
''' Wholesale label: the prices from cant3 and cant2 units up and the list price, four labels down
''' an A4 page.
''' parameter1 selects IdLista.
''' </summary>
Public Class mayorista3Precios

End Class
