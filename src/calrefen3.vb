''' <summary>
''' Defines a public class with no members; instances carry only behavior inherited from Object.
''' </summary>
Public Class calrefen3

End Class
