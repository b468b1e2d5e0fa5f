' Stand-in for Crystal Reports (CrystalDecisions.Shared): log-on data and parameter values,
' written from the program's calls; these classes only hold what the program puts in them.
Namespace CrystalDecisions.Shared

    Public Enum ConnectionInfoType
        Unknown = 0
        SQL = 1
    End Enum

    Public Class ConnectionInfo
        Public Property AllowCustomConnection As Boolean
        Public Property ServerName As String = ""
        Public Property DatabaseName As String = ""
        Public Property UserID As String = ""
        Public Property Password As String = ""
        Public Property Type As ConnectionInfoType
    End Class

    Public Class TableLogOnInfo
        Public Property ConnectionInfo As New ConnectionInfo
    End Class

    Public Interface IParameterField
        Property ParameterFieldName As String
        ReadOnly Property CurrentValues As ParameterValues
    End Interface

    Public Class ParameterValue
    End Class

    Public Class ParameterDiscreteValue
        Inherits ParameterValue
        Public Property Value As Object
    End Class

    Public Class ParameterValues
        Inherits System.Collections.ObjectModel.Collection(Of ParameterValue)
    End Class

    Public Class ParameterField
        Implements IParameterField
        Private ReadOnly _values As New ParameterValues
        Public Property ParameterFieldName As String = "" Implements IParameterField.ParameterFieldName
        Public ReadOnly Property CurrentValues As ParameterValues Implements IParameterField.CurrentValues
            Get
                Return _values
            End Get
        End Property
    End Class

    ' Parameters in the order they were added; found by position or by name.
    Public Class ParameterFields
        Implements IEnumerable
        Private ReadOnly _list As New List(Of ParameterField)

        Public Sub Add(ByVal field As ParameterField)
            _list.Add(field)
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _list.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal index As Integer) As ParameterField
            Get
                Return _list(index)
            End Get
        End Property

        Default Public ReadOnly Property Item(ByVal name As String) As ParameterField
            Get
                Return _list.Find(Function(p) String.Equals(p.ParameterFieldName, name, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property

        Friend Sub Remove(ByVal field As ParameterField)
            _list.Remove(field)
        End Sub

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _list.GetEnumerator()
        End Function
    End Class

    Public Class RequestContext
    End Class

    ' Only named in the ToolboxBitmap attribute of the Cached* report classes.
    Public Class ExportOptions
    End Class

End Namespace
