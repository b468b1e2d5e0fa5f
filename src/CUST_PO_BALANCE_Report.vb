''' <summary>
''' Exposes an embedded Crystal Reports definition as a typed ReportClass, with six section
''' accessors and three parameter accessors. ResourceName is the only resource override here, and
''' its setter ignores assignments. Each accessor indexes ReportDefinition.Sections or
''' DataDefinition.ParameterFields at a fixed position, which ties the numbers to the order saved in
''' the .rpt. The attributes keep these accessors out of the property grid and out of
''' designer-generated code.
''' </summary>
Public Class CUST_PO_BALANCE_Report
    Inherits CrystalDecisions.CrystalReports.Engine.ReportClass

    Public Overrides Property ResourceName() As String
        Get
            ' The empty setter leaves this literal as the only name the base class receives, so
            ' renaming the embedded .rpt means editing this string.
            Return "CUST_PO_BALANCE_Report.rpt"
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
            ' TSection3 is at index 0 and TSection2 is at index 5, so the name order runs against
            ' the position order. Only the index decides which section comes back.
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
            ' The detail section is the middle entry at index 3. It sits between the two page
            ' header sections at 1 and 2 and the report footer at 4.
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
    Public ReadOnly Property Parameter_DateFrom() As CrystalDecisions.Shared.IParameterField
        Get
            ' Parameters are read by position: DateFrom at 0, DateTo at 1 and CloseFlag at 2.
            ' Reordering them in the .rpt would make these properties return the wrong fields
            ' without any error here.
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
    Public ReadOnly Property Parameter_CloseFlag() As CrystalDecisions.Shared.IParameterField
        Get
            ' CloseFlag is the last parameter, at index 2. This class only hands back the field,
            ' so any check on the values assigned to it has to live elsewhere.
            Return Me.DataDefinition.ParameterFields(2)
        End Get
    End Property


#End Region

End Class
