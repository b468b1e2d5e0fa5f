''' <summary>
''' Wraps an embedded Crystal Reports definition as a typed ReportClass with eight section accessors
''' and a single parameter accessor. The resource-name and generator overrides return constants and
''' drop any assigned value. Each accessor returns the section or parameter at a fixed position in
''' the loaded definition, so those positions must keep matching the order saved in the .rpt.
''' </summary>
Public Class CSRM62_Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            ' The setter below discards assignments, so this name and the prefixed one in
            ' FullResourceName are the only names the base class gets. Both must refer to the same
            ' embedded file.
            Return "CSRM62_Report.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            ' The getter returns True whatever was assigned, because the setter keeps nothing.
            Return True
        End Get
        Set(ByVal value As Boolean)
            ' Do nothing
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            ' This is ResourceName prefixed with the root namespace "FenvoRix.".
            Return "FenvoRix.CSRM62_Report.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

#Region " SECTIONS: Defined and hidden by default "

    '<summary>
    'Returns Section1
    '</summary>
    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Indexes 0 to 7 cover this region. Only one group header and one group footer are
            ' exposed, and GroupHeaderSection1 at 3 and GroupFooterSection1 at 5 bracket the
            ' detail section at 4.
            Return Me.ReportDefinition.Sections(0)
        End Get
    End Property

    '<summary>
    'Returns Section2
    '</summary>
    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(1)
        End Get
    End Property

    '<summary>
    'Returns PageHeaderSection4
    '</summary>
    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property PageHeaderSection4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(2)
        End Get
    End Property

    '<summary>
    'Returns GroupHeaderSection1
    '</summary>
    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupHeaderSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    '<summary>
    'Returns DetailSection2
    '</summary>
    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property DetailSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    '<summary>
    'Returns GroupFooterSection1
    '</summary>
    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

    '<summary>
    'Returns Section4
    '</summary>
    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section4 returns index 6, so the digit in the name does not match its position in
            ' the collection.
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

    '<summary>
    'Returns PageFooterSection7
    '</summary>
    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property PageFooterSection7() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 7 is the highest used here, so the .rpt must hold at least eight sections for
            ' every accessor in this region to resolve.
            Return Me.ReportDefinition.Sections(7)
        End Get
    End Property


#End Region

#Region " Parameters "
    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_PO_NO() As CrystalDecisions.Shared.IParameterField
        Get
            ' The only parameter, at index 0. Adding a parameter ahead of it in the .rpt would
            ' make this property return the new one instead, with no error raised by this class.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property


#End Region

End Class
