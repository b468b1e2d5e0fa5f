Imports Microsoft.VisualBasic
Imports System.ComponentModel
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared

Public Class rpt_chk_less_Qty
    Inherits ReportClass

    Public Overrides Property ResourceName() As String
        Get
            Return "rpt_chk_less_Qty.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> _
  Public ReadOnly Property TSection5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property TSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property TSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property TSection4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property TSection6() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property
    <DesignerSerializationVisibility(System.ComponentModel.DesignerSerializationVisibility.Hidden), Browsable(False)> _
    Public ReadOnly Property TSection3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property
End Class
'**************************************************************************************
'  Cached Report
'**************************************************************************************
<ToolboxBitmap(GetType(ExportOptions), "report.bmp")> _
Public Class Cachedrpt_chk_less_Qty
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

        Dim report As New rpt_chk_less_Qty()


        report.Site = Me.Site
        Return report
    End Function ' CreateReport


    ' return the time to cache the report. 
    Public Overridable Property CacheTimeOut() As System.TimeSpan _
        Implements CrystalDecisions.ReportSource.ICachedReport.CacheTimeOut

        Get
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
            Return False
        End Get
        Set(ByVal value As Boolean)
            ' Do nothing
        End Set

    End Property

End Class
