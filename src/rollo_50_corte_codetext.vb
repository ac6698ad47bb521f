' A DevExpress XtraReport whose constructor runs InitializeComponent to build the report before
' use.
Partial Public Class rollo_50_corte_codetext
    Inherits DevExpress.XtraReports.UI.XtraReport

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
