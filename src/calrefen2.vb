''' <summary>
''' calrefen1's label (name, price) with the code printed as text instead of bars, two across an A4
''' page; parameter1 selects IdLista.
''' </summary>
Public Class calrefen2

End Class
