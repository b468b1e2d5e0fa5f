''' <summary>
''' Controls, layout and Dispose come from the designer partial class.
''' </summary>
Public Class CSP14

End Class
