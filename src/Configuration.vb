Imports System.IO

''' <summary>
''' Session, server and connection state shared by every screen. ConfigLoader fills the server
''' fields from the ini file (or SelectServerForm does, for the chosen entry), and LoginForm fills
''' the login fields. Every member has a harmless value before that, so nothing here throws
''' before login.
''' </summary>
Public Module Configuration

    Public LoginUser As String = ""
    Public LoginName As String = ""
    Public LoginLevel As String = ""
    ' CS_USER_GROUP.[GROUP] of the user; the menus read it with CInt.
    Public Group As String = "0"
    Public AuthenStatus As Boolean = False

    Public CFDataSource As String = ""
    Public CFDatabase As String = ""
    Public CFUser As String = ""
    Public CFDescription As String = ""
    Public CF_ACC_BRANCH_CODE As String = ""
    Friend CFPassword As String = ""

    ''' <summary>
    ''' Connection string of the chosen server and database.
    ''' </summary>
    Public Function GetSqlConnString() As String
        Return "Data Source=" & CFDataSource & ";Initial Catalog=" & CFDatabase & _
               ";User ID=" & CFUser & ";Password=" & CFPassword
    End Function

    ''' <summary>
    ''' Reads the server list from the ini file: one [section] per server with the keys
    ''' DESCRIPTION, DATASOURCE, DATABASE, USER, PASSWORD and BRANCH. Sections without DATASOURCE
    ''' or DATABASE are left out. A missing file gives an empty list. With exactly one entry the
    ''' server fields are set from it here.
    ''' </summary>
    Public Function ConfigLoader(ByVal iniPath As String) As ArrayList
        Dim list As New ArrayList
        If iniPath = "" OrElse Not File.Exists(iniPath) Then Return list

        Dim entry As ServerEntry = Nothing
        For Each rawLine As String In File.ReadAllLines(iniPath)
            Dim line As String = rawLine.Trim
            If line = "" OrElse line.StartsWith(";") OrElse line.StartsWith("#") Then Continue For
            If line.StartsWith("[") AndAlso line.EndsWith("]") Then
                entry = New ServerEntry
                entry.Name = line.Substring(1, line.Length - 2).Trim
                entry.Description = entry.Name
                list.Add(entry)
                Continue For
            End If
            Dim eq As Integer = line.IndexOf("="c)
            If entry Is Nothing OrElse eq < 0 Then Continue For
            Dim value As String = line.Substring(eq + 1).Trim
            Select Case line.Substring(0, eq).Trim.ToUpper
                Case "DESCRIPTION" : entry.Description = value
                Case "DATASOURCE" : entry.DataSource = value
                Case "DATABASE" : entry.Database = value
                Case "USER" : entry.User = value
                Case "PASSWORD" : entry.Password = value
                Case "BRANCH" : entry.BranchCode = value
            End Select
        Next

        Dim filtered As New ArrayList
        For Each s As ServerEntry In list
            If s.DataSource <> "" AndAlso s.Database <> "" Then filtered.Add(s)
        Next
        If filtered.Count = 1 Then UseServer(CType(filtered(0), ServerEntry))
        Return filtered
    End Function

    ''' <summary>
    ''' Makes the entry the current server.
    ''' </summary>
    Public Sub UseServer(ByVal s As ServerEntry)
        CFDescription = s.Description
        CFDataSource = s.DataSource
        CFDatabase = s.Database
        CFUser = s.User
        CFPassword = s.Password
        CF_ACC_BRANCH_CODE = s.BranchCode
    End Sub

End Module

''' <summary>
''' One server entry of the ini file.
''' </summary>
Public Class ServerEntry
    Public Name As String = ""
    Public Description As String = ""
    Public DataSource As String = ""
    Public Database As String = ""
    Public User As String = ""
    Public Password As String = ""
    Public BranchCode As String = ""

    Public Overrides Function ToString() As String
        Return Description & "  (" & DataSource & " / " & Database & ")"
    End Function
End Class
