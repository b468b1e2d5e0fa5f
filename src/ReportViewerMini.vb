' Shows a Crystal report in the form's viewer, connected to SQL Server through logon details built
' in code. A caller passes a report to InitReport, adds parameter values one at a time with
' AddParameterWithValue, then calls ViewReport. ViewReport applies the logon to every table and
' binds the report and the gathered parameters to CrystalReportViewer1. The parameter collection
' keeps growing across views until ClearReport or the clear button replaces it.
Imports CrystalDecisions
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Drawing.Printing
Imports System.Data.SqlClient


Public Class ReportViewerMini

#Region "Declarations"

    Dim ActiveReport As ReportDocument
    ''' <summary>
    ''' Holds the parameter values for the next view; each AddParameterWithValue call appends, so
    ''' adding the same name twice gives two fields.
    ''' </summary>
    Dim pfs As ParameterFields = New ParameterFields()

#End Region

#Region "Methods"
    ''' <summary>
    ''' Takes over the given report and disposes any report held before, so the earlier one is
    ''' released when a new one arrives.
    ''' </summary>
    Public Sub InitReport(ByVal Report As ReportDocument)
        If ActiveReport IsNot Nothing Then
            ActiveReport.Dispose()
        End If
        ActiveReport = Report
    End Sub

    Public Sub AddParameterWithValue(ByVal ParamName As String, ByVal Value As Object)
        Dim ptempfield As ParameterField = New ParameterField
        Dim pt As ParameterDiscreteValue = New ParameterDiscreteValue()

        ptempfield.ParameterFieldName = ParamName
        pt.Value = Value

        ptempfield.CurrentValues.Add(pt)
        pfs.Add(ptempfield)
    End Sub

    Public Sub ViewReport()

        ' The logon is applied before VerifyDatabase so the check runs against the connection
        ' built here.
        SetDBLogonForReport(PrepareReportConnection(), ActiveReport)
        ActiveReport.VerifyDatabase()
        Me.CrystalReportViewer1.ParameterFieldInfo = pfs
        Me.CrystalReportViewer1.ReportSource = ActiveReport

    End Sub

    Public Sub ClearReport()
        pfs = New ParameterFields()
    End Sub

    ''' <summary>
    ''' Gives every table of the report the same connection; tables whose name contains "proc" also
    ''' get a location qualified with the database name.
    ''' </summary>
    Private Overloads Sub SetDBLogonForReport(ByVal myConnectionInfo As ConnectionInfo, ByVal myReportDocument As ReportDocument)

        Dim myTables As CrystalDecisions.CrystalReports.Engine.Tables = myReportDocument.Database.Tables
        For Each myTable As CrystalDecisions.CrystalReports.Engine.Table In myTables

            Dim myTableLogonInfo As TableLogOnInfo = myTable.LogOnInfo

            myTableLogonInfo.ConnectionInfo = myConnectionInfo
            myTable.ApplyLogOnInfo(myTableLogonInfo)
            'added script -----------------------------------------------------------------------------------------
            If myTable.Name.IndexOf("proc", StringComparison.OrdinalIgnoreCase) > -1 AndAlso
                Not myTable.Location.StartsWith(myConnectionInfo.DatabaseName & ".dbo.", StringComparison.OrdinalIgnoreCase) Then
                ' Adds the database prefix once, e.g. database "CF" and location
                ' "procSales" become "CF.dbo.procSales"; a second ViewReport on the same report
                ' leaves it as it is.
                myTable.Location = myConnectionInfo.DatabaseName & ".dbo." & myTable.Location
            End If


            myTable.LogOnInfo.ConnectionInfo.ServerName = myConnectionInfo.ServerName
            myTable.LogOnInfo.ConnectionInfo.DatabaseName = myConnectionInfo.DatabaseName
            'end script -------------------------------------------------------------------------------------------
        Next


    End Sub


    ''' <summary>
    ''' Builds a SQL connection from the CFDataSource, CFDatabase and CFUser values, choosing the
    ''' password by comparing the data source with one specific host name.
    ''' </summary>
    Private Function PrepareReportConnection() As ConnectionInfo
        Dim myConnectionInfo As ConnectionInfo = New ConnectionInfo
        myConnectionInfo.AllowCustomConnection = True
        myConnectionInfo.ServerName = CFDataSource
        myConnectionInfo.DatabaseName = CFDatabase
        myConnectionInfo.UserID = CFUser
        If CFDataSource = "reports-host.example" Then
            myConnectionInfo.Password = "<remote-db-password>"
        Else
            myConnectionInfo.Password = "<db-password>"
        End If

        myConnectionInfo.Type = CrystalDecisions.Shared.ConnectionInfoType.SQL

        Return myConnectionInfo
    End Function


#End Region

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        sqlconn.ConnectionString = CStr(GetSqlConnString())
    End Sub

    ''' <summary>
    ''' Binds the report and parameters like ViewReport but skips VerifyDatabase, and shows a wait
    ''' cursor while the logon is applied.
    ''' </summary>
    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim strFormula As String
        strFormula = ""

        Cursor = Cursors.WaitCursor
        SetDBLogonForReport(PrepareReportConnection(), ActiveReport)
        Me.CrystalReportViewer1.ParameterFieldInfo = pfs
        Me.CrystalReportViewer1.ReportSource = ActiveReport

        Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Resets the parameters the same way ClearReport does, by replacing them with a fresh, empty
    ''' collection.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        pfs = New ParameterFields()
    End Sub
End Class
