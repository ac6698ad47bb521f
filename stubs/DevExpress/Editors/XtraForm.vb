' Stand-in for DevExpress.XtraEditors (see README.md): plain WinForms controls with the members the project's forms use.
Namespace DevExpress.XtraEditors

    Public Class XtraForm
        Inherits Form

        Public Sub New()
            Appearance = New Utils.AppearanceObject(Me)
        End Sub

        Public ReadOnly Property Appearance As Utils.AppearanceObject
    End Class

End Namespace
