''' <summary>
''' Declares a public class; this declaration adds no fields, methods or properties.
''' </summary>
Public Class ofertaPalabra1xa4

End Class
