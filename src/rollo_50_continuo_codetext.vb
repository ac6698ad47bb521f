''' <summary>
''' Declares a public class with no members, state or behavior.
''' </summary>
Public Class rollo_50_continuo_codetext

End Class
