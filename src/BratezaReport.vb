''' <summary>
''' Wholesale tag: retail price and the price from cant2 units up, four tags across an A4 page;
''' parameter1 selects IdLista.
''' </summary>
Public Class BratezaReport

End Class
