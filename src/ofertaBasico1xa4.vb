''' <summary>
''' OfertaBasico2enA4's offer at one per landscape A4 page; parameter1 selects IdLista.
''' </summary>
Public Class ofertaBasico1xa4

End Class
