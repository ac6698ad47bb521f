''' <summary>
''' Empty public class that declares no fields, methods or behaviour of its own.
''' </summary>
Public Class gondola7cmX2cmVer
End Class
