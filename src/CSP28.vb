''' <summary>
''' Holds the form's own code; its controls and layout are declared in CSP28.Designer.vb.
''' </summary>
Public Class CSP28

End Class
