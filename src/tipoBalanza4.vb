''' <summary>
''' Scale label with the packer's name and address under the Codabar code; the report filter
''' keeps the rows whose IdLista is parameter1.
''' </summary>
Public Class tipoBalanza4

End Class
