''' <summary>
''' Declares a public class; this declaration adds no members or behaviour.
''' </summary>
Public Class logo_tortalin2

End Class
