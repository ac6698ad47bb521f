' Stand-in for DevExpress.XtraSplashScreen and DevExpress.Xpo (see README.md): the wait-form manager
' and the server-mode view that the forms' designers create.
Namespace DevExpress.XtraSplashScreen

    ''' <summary>Knows the wait form type of a parent form; CloseWaitForm closes such a form if one is open.</summary>
    Public Class SplashScreenManager
        Inherits ComponentModel.Component

        Private ReadOnly waitFormType As Type

        Public Sub New(parentForm As Form, waitFormType As Type, useFadeIn As Boolean, useFadeOut As Boolean)
            Me.waitFormType = waitFormType
        End Sub

        Public Property ClosingDelay As Integer

        Public Sub CloseWaitForm()
            For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) waitFormType.IsInstanceOfType(x)).ToList()
                f.Close()
            Next
        End Sub
    End Class

End Namespace

Namespace DevExpress.Xpo

    ''' <summary>A data view the designer places on the form; nothing binds to it.</summary>
    Public Class XPServerModeView
        Inherits ComponentModel.Component
        Implements ComponentModel.ISupportInitialize

        Public Sub New(container As ComponentModel.IContainer)
            container.Add(Me)
        End Sub

        Public Sub BeginInit() Implements ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

End Namespace
