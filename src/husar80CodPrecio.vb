' Declares husar80CodPrecio with no members, importing DevExpress XtraReports UI types.
Imports DevExpress.XtraReports.UI

Public Class husar80CodPrecio

End Class
