''' <summary>
''' Declares a public class whose body here adds no members or behavior.
''' </summary>
Public Class Etiquetas4EnA4

End Class
