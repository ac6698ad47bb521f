' Declares the public class stickers3x1_5, which has no members here.
Imports DevExpress.XtraReports.UI
Public Class stickers3x1_5

End Class
