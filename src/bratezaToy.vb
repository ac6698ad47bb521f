''' <summary>
''' Toy shop tag: name, price and the code as text, four tags across an A4 page; parameter1
''' selects IdLista.
''' </summary>
Public Class bratezaToy

End Class
