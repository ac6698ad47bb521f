''' <summary>
''' Declares a public class with no members, so it adds no behavior.
''' </summary>
Public Class Etiquetas2EnA4

End Class
