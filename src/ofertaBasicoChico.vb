' Declares ofertaBasicoChico with no members here, importing the DevExpress XtraReports UI
' namespace.
Imports DevExpress.XtraReports.UI

Public Class ofertaBasicoChico

End Class
