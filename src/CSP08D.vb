''' <summary>
''' Controls and layout are declared in the CSP08D.Designer.vb partial.
''' </summary>
Public Class CSP08D

End Class
