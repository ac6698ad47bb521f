''' <summary>
''' ofertaPalabra1xa4's offer at two per portrait A4 page; parameter1 selects IdLista.
''' </summary>
Public Class OfertaPalabra2enA4

End Class
