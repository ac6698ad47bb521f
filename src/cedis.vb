''' <summary>
''' Declares cedis as a public class, accessible from any referencing assembly.
''' </summary>
Public Class cedis

End Class
