''' <summary>
''' Declares the public class; this declaration adds no members, fields or behavior.
''' </summary>
Public Class rollo_50_corte_barras

End Class
