''' <summary>
''' Declares a public class; this declaration adds no fields, methods or behavior.
''' </summary>
Public Class ReportNombrePrecioCodigo

End Class
