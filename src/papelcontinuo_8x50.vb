Partial Public Class papelcontinuo_8x50

End Class
