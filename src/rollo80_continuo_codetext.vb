''' <summary>
''' Declares an empty public class that has no members or behavior.
''' </summary>
Public Class rollo80_continuo_codetext

End Class
