' Builds the application object, runs its protected OnCreateMainForm through reflection, and reads
' the non-public MainForm property, which must be the default frmArmarListas instance the program
' starts with.
Imports Mis_Etiquetas

Public Class StartTests

    <Fact>
    Public Sub TheProgramOpensTheListsWindow()
        Dim app As New Global.Mis_Etiquetas.My.MyApplication()
        Dim create = app.GetType().GetMethod("OnCreateMainForm", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        create.Invoke(app, Nothing)
        Dim mainForm = GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase).GetProperty("MainForm", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(app)
        Assert.Same(Global.Mis_Etiquetas.My.MyProject.Forms.frmArmarListas, mainForm)
    End Sub
End Class
