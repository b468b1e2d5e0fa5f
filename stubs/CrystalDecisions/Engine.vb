' Stand-in for Crystal Reports (CrystalDecisions.CrystalReports.Engine): a report keeps its name,
' its parameter values and the log-on of its tables. There is no .rpt behind it, so a report has
' one table named after the report, and sections are made when first asked for.
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.CrystalReports.Engine

    Public Class ReportDocument
        Inherits System.ComponentModel.Component

        Private _database As Database
        Private ReadOnly _definition As New ReportDefinition
        Private ReadOnly _data As New DataDefinition

        ' The name the viewer prints on the page.
        Friend Overridable Function ReportName() As String
            Return Me.GetType().Name
        End Function

        Public ReadOnly Property Database As Database
            Get
                ' The database is created on first read with a single table named by ReportName.
                ' For example, ResourceName rpt_chk_more_Wt.rpt gives the table rpt_chk_more_Wt,
                ' whereas the library lists the tables that the report file uses.
                If _database Is Nothing Then _database = New Database(ReportName())
                Return _database
            End Get
        End Property

        Public ReadOnly Property ReportDefinition As ReportDefinition
            Get
                Return _definition
            End Get
        End Property

        Public ReadOnly Property DataDefinition As DataDefinition
            Get
                Return _data
            End Get
        End Property

        ' Like the real engine, refuses a report whose tables have no server or database to log on to.
        Public Sub VerifyDatabase()
            For Each t As Table In Database.Tables
                Dim ci As ConnectionInfo = t.LogOnInfo.ConnectionInfo
                If String.IsNullOrEmpty(ci.ServerName) OrElse String.IsNullOrEmpty(ci.DatabaseName) Then
                    Throw New InvalidOperationException("Logon failed: table " & t.Name & " has no server or database.")
                End If
            Next
        End Sub

        ' Takes over the values of the given parameters, replacing those of the same name.
        Friend Sub ApplyParameters(ByVal fields As ParameterFields)
            If fields Is Nothing Then Exit Sub
            For Each f As ParameterField In fields
                Dim old As ParameterField = _data.ParameterFields(f.ParameterFieldName)
                If old IsNot Nothing Then _data.ParameterFields.Remove(old)
                _data.ParameterFields.Add(f)
            Next
        End Sub
    End Class

    Public Class ReportClass
        Inherits ReportDocument

        Public Overridable Property ResourceName As String = ""
        Public Overridable Property FullResourceName As String = ""
        Public Overridable Property NewGenerator As Boolean

        Friend Overrides Function ReportName() As String
            Dim n As String = ResourceName
            If String.IsNullOrEmpty(n) Then Return MyBase.ReportName()
            If n.EndsWith(".rpt", StringComparison.OrdinalIgnoreCase) Then n = n.Substring(0, n.Length - 4)
            Return n
        End Function
    End Class

    Public Class Database
        Private ReadOnly _tables As New Tables
        Friend Sub New(ByVal reportName As String)
            _tables.Add(New Table(reportName))
        End Sub
        Public ReadOnly Property Tables As Tables
            Get
                Return _tables
            End Get
        End Property
    End Class

    Public Class Tables
        Inherits System.Collections.ObjectModel.Collection(Of Table)
    End Class

    Public Class Table
        Private _logOn As New TableLogOnInfo
        Friend Sub New(ByVal name As String)
            Me.Name = name
            Me.Location = name
        End Sub
        Public Property Name As String
        Public Property Location As String
        Public ReadOnly Property LogOnInfo As TableLogOnInfo
            Get
                Return _logOn
            End Get
        End Property
        Public Sub ApplyLogOnInfo(ByVal info As TableLogOnInfo)
            _logOn = info
        End Sub
    End Class

    Public Class Section
        Friend Sub New(ByVal name As String)
            Me.Name = name
        End Sub
        Public ReadOnly Property Name As String
    End Class

    Public Class Sections
        Private ReadOnly _list As New List(Of Section)
        Default Public ReadOnly Property Item(ByVal index As Integer) As Section
            Get
                ' Any index returns a section, because missing sections are made on demand and
                ' named Section1, Section2 and so on. Reading Sections(4) therefore also creates
                ' sections 0 to 3. The library's collection holds only the sections the report
                ' file defines.
                While _list.Count <= index
                    _list.Add(New Section("Section" & (_list.Count + 1)))
                End While
                Return _list(index)
            End Get
        End Property
    End Class

    Public Class ReportDefinition
        Public ReadOnly Property Sections As New Sections
    End Class

    Public Class DataDefinition
        Public ReadOnly Property ParameterFields As New ParameterFields
    End Class

End Namespace
