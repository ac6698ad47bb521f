''' <summary>
''' Declares an empty public class whose instances hold no state and define no behavior of their
''' own.
''' </summary>
Public Class calrefen

End Class
