''' <summary>
''' Wait form that frmPreciosAumentado's SplashScreenManager names: a title, a description and a
''' moving bar while a long task runs.
''' </summary>
Public Class WaitForm1

End Class
