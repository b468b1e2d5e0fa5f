''' <summary>
''' A report window opened from the menus: the title in the header, and the ReportViewer control
''' (parameter grid of CSRM23 plus the Crystal viewer) for the report, its parameters keyed by
''' ReportID in ReportParameterList, and the caller's values keyed by Param_id.
''' </summary>
Public Class ReportViewerForm
    Public Sub New(ByVal ReportID As String, ByVal Report As CrystalDecisions.CrystalReports.Engine.ReportDocument, ByVal DefaultValue_List As Hashtable, ByVal Title As String)
        InitializeComponent()
        Me.Text = Title
        LabelControl1.Text = Title
        ReportViewer1.InitReport(ReportViewer1.InitParameterTable(ReportID), Report, ReportID, DefaultValue_List)
    End Sub
End Class
