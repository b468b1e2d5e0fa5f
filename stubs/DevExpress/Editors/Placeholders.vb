' Stand-in for DevExpress namespaces that the program imports but takes no type from. One public marker type each,
' so that those Imports lines compile without warning BC40056. Nothing uses these types.
Namespace DevExpress.XtraEditors.Filtering
    Public NotInheritable Class FilteringNamespaceMarker
    End Class
End Namespace
Namespace DevExpress.XtraEditors.Filtering.Templates
    Public NotInheritable Class TemplatesNamespaceMarker
    End Class
End Namespace
Namespace DevExpress.XtraEditors.Styles
    Public NotInheritable Class StylesNamespaceMarker
    End Class
End Namespace
Namespace DevExpress.XtraEditors.ViewInfo
    Public NotInheritable Class ViewInfoNamespaceMarker
    End Class
End Namespace
Namespace DevExpress.XtraExport
    Public NotInheritable Class XtraExportNamespaceMarker
    End Class
End Namespace
Namespace DevExpress.Export
    Public NotInheritable Class ExportNamespaceMarker
    End Class
End Namespace
