' Stand-in placeholders: one small type for each DevExpress grid/printing namespace the program imports but does not use,
' so those Imports compile without warning BC40056.
Namespace DevExpress.Data.Filtering
    Public Class CriteriaOperator
    End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid.ViewInfo
    Public Class GridHitInfo
        Public Property RowHandle As Integer = DevExpress.XtraGrid.GridControl.InvalidRowHandle
    End Class
End Namespace

Namespace DevExpress.XtraPrinting.Control
    Public Class PrintControl
        Inherits System.Windows.Forms.Control
    End Class
End Namespace

Namespace DevExpress.XtraPrintingLinks
    Public Class CompositeLink
        Inherits DevExpress.XtraPrinting.LinkBase
    End Class
End Namespace
