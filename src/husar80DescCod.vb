''' <summary>
''' Declares a public class whose body here holds no members, state or behavior.
''' </summary>
Public Class husar80DescCod
End Class
