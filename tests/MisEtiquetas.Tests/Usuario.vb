''' <summary>
''' Answers, one step each, the windows the program opens modally (message boxes, dialogs) as a user would: a step gets
''' the newest modal window once it is on top. Keeps the text of each message box it answers.
''' </summary>
Friend Class Usuario
    Implements IDisposable

    Private WithEvents reloj As New Timer() With {.Interval = 20}
    Private ReadOnly pasos As Queue(Of Action(Of Form))
    Private atendida As Form
    Public ReadOnly Mensajes As New List(Of String)

    Public Shared ReadOnly Si As Action(Of Form) = Sub(f) f.DialogResult = DialogResult.Yes
    Public Shared ReadOnly No As Action(Of Form) = Sub(f) f.DialogResult = DialogResult.No
    Public Shared ReadOnly Aceptar As Action(Of Form) = Sub(f) f.DialogResult = DialogResult.OK

    ''' <summary>Types a path into Mono's file dialog and opens it.</summary>
    Public Shared Function Elegir(ruta As String) As Action(Of Form)
        Return Sub(f)
                   f.Controls.OfType(Of ComboBox)().First(Function(c) c.DropDownStyle = ComboBoxStyle.DropDown).Text = ruta
                   CType(f.AcceptButton, Button).PerformClick()
               End Sub
    End Function

    Public Sub New(ParamArray pasos As Action(Of Form)())
        Me.pasos = New Queue(Of Action(Of Form))(pasos)
        reloj.Start()
    End Sub

    Private Sub reloj_Tick(sender As Object, e As EventArgs) Handles reloj.Tick
        Dim abiertas = Application.OpenForms.Cast(Of Form)()
        Dim arriba = abiertas.LastOrDefault(Function(f) f.Modal AndAlso f.Visible)
        If arriba Is Nothing OrElse arriba Is atendida Then Return
        ' A window answered and closed stays Modal until its ShowDialog returns: the code after that call comes first.
        If atendida IsNot Nothing AndAlso atendida.Modal AndAlso Not (atendida.Visible AndAlso abiertas.Contains(atendida)) Then Return
        atendida = arriba
        Dim texto = arriba.GetType().GetField("msgbox_text", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        If texto IsNot Nothing Then Mensajes.Add(texto.GetValue(arriba))
        ' With no step left the window is closed, so that the test goes on to fail on what it checks.
        arriba.BeginInvoke(If(pasos.Count > 0, pasos.Dequeue(), Sub(f As Form) f.Close()), arriba)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        reloj.Dispose()
    End Sub
End Class
