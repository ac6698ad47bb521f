' Stand-in for DevExpress.XtraPrinting.Preview.DocumentViewer (see README.md): shows a report's pages.
Namespace DevExpress.XtraPrinting.Preview

    Public Class DocumentViewer
        Inherits Control

        Public Property DocumentSource As Object
        Public Property IsMetric As Boolean
    End Class

End Namespace
