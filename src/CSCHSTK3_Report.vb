''' <summary>
''' Exposes an embedded Crystal Reports definition as a typed ReportClass, with named read-only
''' access to its six sections and its one parameter field. The base class locates the report
''' through ResourceName. Every accessor below reads the loaded definition by position rather than
''' by name, so each index must keep matching the layout saved in the .rpt. The browsable and
''' serialization attributes keep these accessors out of the property grid and out of
''' designer-generated code.
''' </summary>
Public Class CSCHSTK3_Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            ' The setter discards any value, so callers cannot point this class at a different
            ' report file. Changing the report means editing this literal and the embedded
            ' resource name together.
            Return "CSCHSTK3_Report.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property


#Region " SECTIONS: Defined and hidden by default "

    '<summary>
    'Returns Section1
    '</summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 0 is the first section in the saved layout, and each accessor in this region
            ' adds one, ending at Sections(5) for Section5. The property name has no effect on
            ' which section comes back, so reordering sections in the .rpt silently changes what
            ' each name returns.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    '<summary>
    'Returns ReportHeaderSection2
    '</summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property ReportHeaderSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    '<summary>
    'Returns Section2
    '</summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    '<summary>
    'Returns Section3
    '</summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Section3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    '<summary>
    'Returns Section4
    '</summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    '<summary>
    'Returns Section5
    '</summary>
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Section5() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property


#End Region

#Region " Parameters "
    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Parameter_InNo() As CrystalDecisions.Shared.IParameterField
        Get
            ' A caller setting the report's input through this property gets whichever parameter
            ' sits first in the .rpt, so adding or reordering parameters there shifts what this
            ' returns without any error here.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property


#End Region

End Class
