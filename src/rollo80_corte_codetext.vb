' Declares an empty public class with no members; it imports the DevExpress XtraReports UI
' namespace.
Imports DevExpress.XtraReports.UI

Public Class rollo80_corte_codetext

End Class
