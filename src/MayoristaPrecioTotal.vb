''' <summary>
''' Wholesale total: the price of lote1 units (precio3) and the unit price, two labels down an A4
''' page; the report filter keeps the rows whose IdLista is parameter1.
''' </summary>
Public Class MayoristaPrecioTotal

End Class
