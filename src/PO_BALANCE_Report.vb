''' <summary>
''' Wraps an embedded Crystal Reports definition in a typed ReportClass, giving six section
''' accessors and three parameter accessors. ResourceName is fixed because its setter discards
''' assignments. Each accessor returns the item at a set position in ReportDefinition.Sections or
''' DataDefinition.ParameterFields, so the positions must keep matching the layout stored in the
''' .rpt. The attributes keep the accessors out of the property grid and out of designer-generated
''' code.
''' </summary>
Public Class PO_BALANCE_Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            ' Assigning this property has no effect, so the base class always gets this name. A
            ' renamed embedded report needs this string updated to match.
            Return "PO_BALANCE_Report.rpt"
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
            ' The six sections occupy indexes 0 to 5. TSection3 is first and TSection2 is last, so
            ' a name alone says nothing about position.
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
            ' The report footer at index 4 sits after the detail section at 3 and before TSection2
            ' at 5.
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
    Public ReadOnly Property Parameter_DateFrom() As CrystalDecisions.Shared.IParameterField
        Get
            ' Parameters are read by position: DateFrom at 0, DateTo at 1, PoNo at 2. If the .rpt
            ' swaps the two dates, these two properties swap their results with no error here.
            Return Me.DataDefinition.ParameterFields(0)
        End Get
    End Property

    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Parameter_DateTo() As CrystalDecisions.Shared.IParameterField
        Get
            Return Me.DataDefinition.ParameterFields(1)
        End Get
    End Property

    <System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden), _
     System.ComponentModel.Browsable(False)> _
    Public ReadOnly Property Parameter_PoNo() As CrystalDecisions.Shared.IParameterField
        Get
            ' PoNo is the third and last parameter, at index 2. Adding a parameter ahead of it in
            ' the .rpt would shift this property onto a different field.
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property


#End Region

End Class
