''' <summary>
''' Each test on a new productos.mdb: |DataDirectory| points at an empty temporary folder, which goes with the test, as
''' do the windows the test left open. Given a culture, the test runs in it.
''' </summary>
Public MustInherit Class BaseTemporal
    Implements IDisposable

    Protected ReadOnly folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "mis-etiquetas-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture

    Protected Sub New(Optional cultura As String = Nothing)
        IO.Directory.CreateDirectory(folder)
        AppDomain.CurrentDomain.SetData("DataDirectory", folder)
        If cultura IsNot Nothing Then Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(cultura)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Dispose()
        Next
        Threading.Thread.CurrentThread.CurrentCulture = culture
        AppDomain.CurrentDomain.SetData("DataDirectory", Nothing)
        Try
            IO.Directory.Delete(folder, True)
        Catch ex As IO.IOException
        End Try
    End Sub
End Class
