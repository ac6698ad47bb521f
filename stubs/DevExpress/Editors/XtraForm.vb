' Stand-in for DevExpress.XtraEditors (see README.md): plain WinForms controls with the members the project's forms use.
Namespace DevExpress.XtraEditors

    Public Class XtraForm
        Inherits Form
    End Class

End Namespace
