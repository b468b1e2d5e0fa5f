''' <summary>
''' Form for cancelling a D/O; its controls are declared in CANCEL_DO.Designer.vb.
''' </summary>
Public Class CANCEL_DO

End Class
