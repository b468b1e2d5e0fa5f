''' <summary>
''' Gives typed access to an embedded Crystal Reports definition through ReportClass: six section
''' accessors and three parameter accessors. The report is found through the fixed ResourceName,
''' whose setter drops any assignment. Every accessor reads the loaded definition at a hard-coded
''' position, so the numbers must stay in step with the section and parameter order saved in the
''' .rpt. The paired attributes hide the accessors from the property grid and from designer
''' serialization.
''' </summary>
Public Class JOB_PLANNING_report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            ' Because the setter ignores assignments, this literal is the only report name the
            ' base class sees. It has to match the embedded resource exactly, including its
            ' casing.
            Return "JOB_PLANNING_report.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property


#Region " SECTIONS: Defined and hidden by default "

    '<summary>
    'Returns TSection3
    '</summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property TSection3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Positions run 0 to 5 across this region. TSection3 comes first and TSection2 last,
            ' so the digits in the names are not their order in the collection.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    '<summary>
    'Returns PageHeaderSection1
    '</summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property PageHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    '<summary>
    'Returns PageHeaderSection3
    '</summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property PageHeaderSection3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    '<summary>
    'Returns DetailSection1
    '</summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property DetailSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' The detail section at index 3 follows the page headers at 1 and 2 and precedes the
            ' report footer at 4.
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    '<summary>
    'Returns ReportFooterSection1
    '</summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property ReportFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    '<summary>
    'Returns TSection2
    '</summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property TSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property


#End Region

#Region " Parameters "
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Parameter_MC_CODE() As CrystalDecisions.Shared.IParameterField
        Get
            ' The three parameters are read by position: MC_CODE at 0, PLAN_DATE at 1, SHIFT at 2.
            ' A caller filling them through these properties depends on that order matching the
            ' .rpt.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Parameter_PLAN_DATE() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property

    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Parameter_SHIFT() As CrystalDecisions.Shared.IParameterField
        Get
            ' SHIFT is the last parameter at index 2. Inserting a parameter before it in the .rpt
            ' would make this property return the new field instead.
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property


#End Region

End Class
