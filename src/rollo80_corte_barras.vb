''' <summary>
''' Declares an empty public class that has no fields, methods or behavior.
''' </summary>
Public Class rollo80_corte_barras

End Class
