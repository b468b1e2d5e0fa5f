''' <summary>
''' Wraps an embedded Crystal Reports definition as a typed ReportClass with eleven section
''' accessors and four parameter accessors. ResourceName, NewGenerator and FullResourceName are
''' fixed overrides whose setters ignore assignments, so the base class always reads the same values
''' from them. Every section and parameter property indexes the loaded definition by position, which
''' ties these numbers to the order of sections and parameters saved in the .rpt rather than to the
''' property names. Nothing is cached, so each read goes back to ReportDefinition or DataDefinition.
''' </summary>
Public Class CSRM61_Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            ' Short form of the embedded report name. FullResourceName below carries the same file
            ' name with its namespace prefix, and the two must change together if the .rpt is
            ' renamed.
            Return "CSRM61_Report.rpt"
        End Get
        Set(ByVal value As String)
            ' Do nothing
        End Set
    End Property

    Public Overrides Property NewGenerator() As Boolean
        Get
            ' Returns True whatever is assigned, since the empty setter stores nothing and a
            ' caller cannot switch this flag off for this report.
            Return True
        End Get
        Set(ByVal value As Boolean)
            ' Do nothing
        End Set
    End Property

    Public Overrides Property FullResourceName() As String
        Get
            ' This is ResourceName with the "FenvoRix." prefix. The prefix has to match the
            ' root namespace the .rpt is embedded under.
            Return "FenvoRix.CSRM61_Report.rpt"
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
            ' Positions run from 0 to 10 across this region, following the order in which the .rpt
            ' stores its sections rather than the order the names suggest.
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
            ' The group headers sit at indexes 3, 4 and 5 in the order GroupHeaderSection1,
            ' GroupHeaderSection3, GroupHeaderSection2, so the trailing digit in each name does
            ' not give its position.
            Return Me.ReportDefinition.Sections(3)
        End Get
    End Property

    '<summary>
    'Returns GroupHeaderSection3
    '</summary>
    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupHeaderSection3() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(4)
        End Get
    End Property

    '<summary>
    'Returns GroupHeaderSection2
    '</summary>
    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupHeaderSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(5)
        End Get
    End Property

    '<summary>
    'Returns DetailSection2
    '</summary>
    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property DetailSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' The detail section lies between the group headers and the group footers, at index 6.
            Return Me.ReportDefinition.Sections(6)
        End Get
    End Property

    '<summary>
    'Returns GroupFooterSection2
    '</summary>
    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupFooterSection2() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' GroupFooterSection2 at index 7 comes before GroupFooterSection1 at index 8, so, as
            ' with the headers, only the index decides which section is returned.
            Return Me.ReportDefinition.Sections(7)
        End Get
    End Property

    '<summary>
    'Returns GroupFooterSection1
    '</summary>
    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property GroupFooterSection1() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            Return Me.ReportDefinition.Sections(8)
        End Get
    End Property

    '<summary>
    'Returns Section4
    '</summary>
    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Section4() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Section4 maps to index 9, not 4. The number in a section name has no bearing on its
            ' slot in the collection.
            Return Me.ReportDefinition.Sections(9)
        End Get
    End Property

    '<summary>
    'Returns PageFooterSection7
    '</summary>
    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property PageFooterSection7() As CrystalDecisions.CrystalReports.Engine.Section
        Get
            ' Index 10 is the highest position used here, so the layout must hold at least eleven
            ' sections for every accessor in this region to find a section.
            Return Me.ReportDefinition.Sections(10)
        End Get
    End Property


#End Region

#Region " Parameters "
    ''' <summary>
    ''' The four parameters are read by position 0 to 3 in the order BDATE, EDATE, MACHINE, SHIFT.
    ''' Code that fills report input through these properties relies on that order matching the
    ''' .rpt.
    ''' </summary>
    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_BDATE() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_EDATE() As CrystalDecisions.Shared.IParameterField
        Get
            ' Position 1 follows BDATE at 0. Swapping the two date parameters in the .rpt would
            ' swap what these two properties return, and nothing here would notice.
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_MACHINE() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property

    <System.ComponentModel.Browsable(False), _
     System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public ReadOnly Property Parameter_SHIFT() As CrystalDecisions.Shared.IParameterField
        Get
            ' SHIFT is the fourth and last parameter, at index 3.
            Return Me.DataDefinition.ParameterFields(3)
        End Get
    End Property


#End Region

End Class
