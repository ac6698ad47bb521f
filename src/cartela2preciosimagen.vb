''' <summary>
''' Public class whose declaration here adds no members, fields or behavior.
''' </summary>
Public Class cartela2preciosimagen

End Class
