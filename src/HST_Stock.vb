Imports Microsoft.VisualBasic
Imports System.ComponentModel
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

''' <summary>
''' Layout wrapper for the embedded CSCHSTK5_Report.rpt. Each SectionN property exposes the layout
''' section at index N-1.
''' </summary>
Public Class CSCHSTK5_Report
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            ' This name must match the embedded .rpt resource. The setter ignores writes, so the
            ' name cannot be changed at run time.
            Return "CSCHSTK5_Report.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Sections are indexed by their order in the .rpt layout, so adding or reordering
            ' sections in the designer changes which section each property returns.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    <Browsable(False), DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
End Class
'**************************************************************************************
'  Cached Report
'**************************************************************************************
<ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class CachedCSCHSTK5_Report
    Inherits Component
    Implements ICachedReport

    Public Overridable Function GetCustomizedCacheKey(ByVal request As RequestContext) As String _
        Implements CrystalDecisions.ReportSource.ICachedReport.GetCustomizedCacheKey

        Dim key As String = Nothing

        ' If you want to SavePrompts with a ReportDocument, 
        ' you must override this method and provide a 
        ' customized cache key per request.  This is not
        ' necessary if you don't want to save
        ' prompts.  Note that it is not necessary
        ' to call SetParameter(s), SetLogonInfo, 
        ' etc. on the ReportDocument being cached.

        Return key
    End Function ' GetCustomizedCacheKey

    ' Return a new report document instance
    Public Overridable Function CreateReport() As ReportDocument _
        Implements CrystalDecisions.ReportSource.ICachedReport.CreateReport

        ' A new instance on every call, so cached copies never share parameters or logon state
        ' with each other.
        Dim report As New CSCHSTK5_Report()


        ' Hands on this component's designer site, which is Nothing when the component is not
        ' sited.
        report.Site = Me.Site
        Return report
    End Function ' CreateReport


    ' return the time to cache the report. 
    Public Overridable Property CacheTimeOut() As System.TimeSpan _
        Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut

        Get
            ' The setter ignores writes, so a different timeout needs an override of this
            ' property.
            Return CachedReportConstants.DEFAULT_TIMEOUT
        End Get
        Set(ByVal value As System.TimeSpan)
            ' do nothing
        End Set

    End Property

    ' Return true or false depending on whether you want the 
    ' report to be cached.  Return true to always cache 
    ' the report.
    Public Overridable Property IsCacheable() As Boolean _
        Implements CrystalDecisions.ReportSource.ICachedReport.IsCacheable

        Get
            Return True
        End Get
        Set(ByVal value As Boolean)
            ' Do nothing
        End Set
    End Property

    Public Overridable Property ShareDBLogonInfo() As Boolean _
         Implements CrystalDecisions.ReportSource.ICachedReport.ShareDBLogonInfo

        Get
            ' False keeps database logon info per report rather than shared. The setter ignores
            ' writes.
            Return False
        End Get
        Set(ByVal value As Boolean)
            ' Do nothing
        End Set

    End Property

End Class
