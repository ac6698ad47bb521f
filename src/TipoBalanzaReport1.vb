''' <summary>
''' Scale label: weight, price per kilo, total and the Codabar code, with packing and expiry dates;
''' the report filter keeps the rows whose IdLista is parameter1.
''' </summary>
Public Class TipoBalanzaReport1

End Class
