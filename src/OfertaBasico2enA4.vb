' Declares OfertaBasico2enA4, with the DevExpress SQL data-access and printing namespaces
' imported.
Imports DevExpress.DataAccess.Sql
Imports DevExpress.XtraPrinting
Public Class OfertaBasico2enA4


End Class
