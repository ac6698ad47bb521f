''' <summary>
''' Empty public class that declares no fields, methods or other members.
''' </summary>
Public Class calrefen1

End Class
