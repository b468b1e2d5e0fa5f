Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
''' <summary>
''' The parameter grid and Crystal viewer of form CSRM23 as a user control (RFR001 to RFR003, and
''' ReportViewerForm). The parameter rows come from My.Resources.ReportParameterList, keyed by
''' report id; the user types each value in the grid, dates as DDMMYYYY.
''' </summary>
Public Class ReportViewer
    ''' <summary>
    ''' Set only by InitReport; while it is Nothing, BtnViewReport_Click returns at once.
    ''' </summary>
    Dim ActiveReport As ReportDocument
    ''' <summary>
    ''' Bound to GridParameter; user edits land in its Default column, which PrepareParameter reads
    ''' row by row.
    ''' </summary>
    Dim TableParameterList As New DataTable
    ''' <summary>
    ''' Kept so BtnClear_Click can reload the same report's rows.
    ''' </summary>
    Dim SelectedReport As String = ""
    ''' <summary>
    ''' Caller's values keyed by Param_id, reapplied after each load and each clear.
    ''' </summary>
    Dim DefaultValueList As New Hashtable

    Private Sub SetDBLogonForReport(ByVal myConnectionInfo As ConnectionInfo, ByVal myReportDocument As ReportDocument)
        Dim myTables As CrystalDecisions.CrystalReports.Engine.Tables = myReportDocument.Database.Tables
        ' Every table gets the same connection; for a table whose name contains "proc" in any
        ' case, the location is prefixed with the database and dbo unless already present, e.g.
        ' database DB and location p_x becomes DB.dbo.p_x.
        For Each myTable As CrystalDecisions.CrystalReports.Engine.Table In myTables
            Dim myTableLogonInfo As TableLogOnInfo = myTable.LogOnInfo
            myTableLogonInfo.ConnectionInfo = myConnectionInfo
            myTable.ApplyLogOnInfo(myTableLogonInfo)
            If myTable.Name.IndexOf("proc", StringComparison.OrdinalIgnoreCase) > -1 AndAlso Not myTable.Location.StartsWith(myConnectionInfo.DatabaseName & ".dbo.", StringComparison.OrdinalIgnoreCase) Then
                myTable.Location = myConnectionInfo.DatabaseName & ".dbo." & myTable.Location
            End If
            myTable.LogOnInfo.ConnectionInfo.ServerName = myConnectionInfo.ServerName
            myTable.LogOnInfo.ConnectionInfo.DatabaseName = myConnectionInfo.DatabaseName
        Next
    End Sub

    Private Function PrepareReportConnection() As ConnectionInfo
        ' Built anew on each view from CFDataSource, CFDatabase and CFUser, typed as SQL.
        Dim myConnectionInfo As New ConnectionInfo
        myConnectionInfo.AllowCustomConnection = True
        myConnectionInfo.ServerName = CFDataSource
        myConnectionInfo.DatabaseName = CFDatabase
        myConnectionInfo.UserID = CFUser
        myConnectionInfo.Password = "YOUR_DB_PASSWORD"
        myConnectionInfo.Type = ConnectionInfoType.SQL
        Return myConnectionInfo
    End Function

    ''' <summary>The rows of ReportParameterList for this report id, ordered by param_no.</summary>
    Public Function InitParameterTable(ByVal ReportID As String) As DataTable
        Dim ParameterList As New DataSet
        ' The resource XML is parsed on every call. Clone copies columns only, so an id with no
        ' rows still gives the grid an empty table with the full schema.
        ParameterList.ReadXml(New Xml.XmlTextReader(New IO.StringReader(My.Resources.ReportParameterList)))
        Dim ResultParam As DataTable = ParameterList.Tables(0).Clone
        ' Sorting by param_no fixes both the grid order and the order in which parameters are
        ' built.
        For Each Param As DataRow In ParameterList.Tables(0).Select("report_id = '" & ReportID & "'", "param_no")
            ResultParam.ImportRow(Param)
        Next
        Return ResultParam
    End Function

    ' Puts the caller's values, keyed by Param_id, into the Value column.
    Private Sub LoadDefaultValue()
        ' Rows.Find needs this primary key, and setting it fails if two rows share a Param_id.
        ' Keys with no matching row are skipped; values go into the Default column.
        TableParameterList.PrimaryKey = New DataColumn() {TableParameterList.Columns("Param_id")}
        For Each entry As DictionaryEntry In DefaultValueList
            Dim fnd As DataRow = TableParameterList.Rows.Find(entry.Key)
            If fnd IsNot Nothing Then fnd("Default") = entry.Value
        Next
    End Sub

    Public Sub InitReport(ByVal ParameterTable As DataTable, ByVal Report As ReportDocument, ByVal ReportName As String, ByVal DefaultValue_List As Hashtable)
        TableParameterList = ParameterTable
        ' The grid is bound before defaults load, so it shows the values LoadDefaultValue writes
        ' into the same table.
        GridParameter.DataSource = TableParameterList
        ActiveReport = Report
        SelectedReport = ReportName
        DefaultValueList = DefaultValue_List
        LoadDefaultValue()
    End Sub

    ''' <summary>
    ''' Turns the grid rows into report parameters by their Cal_Pattern: Date, BDate and EDate
    ''' change DDMMYYYY into YYYY-MM-DD, Wild sends an empty value as "0", AddDate, Integer and
    ''' Process pass the value as typed, anything else is checked against Range_Valid_From/To.
    ''' A required (Require_Valid = 1) empty value stops with a message.
    ''' </summary>
    Private Function PrepareParameter(ByRef ReturnMsg As String) As ParameterFields
        Dim myParameters As New ParameterFields
        ' Each row yields one ParameterField named by Param_id holding a single discrete text
        ' value.
        For x As Integer = 0 To TableParameterList.Rows.Count - 1
            Dim row As DataRow = TableParameterList.Rows(x)
            Dim ParamValue As String = row("Default").ToString
            Dim ParamCalPattern As String = row("Cal_Pattern").ToString
            Dim ReturnValue As String = ParamValue

            ' Checked before any pattern handling, so a required blank (spaces count, via Trim)
            ' stops the run with that row's Param_Name.
            If row("Require_Valid").ToString = "1" And ParamValue.Trim = "" Then
                ReturnMsg = " Require Field : " & row("Param_Name").ToString
                Return Nothing
            End If

            If ParamCalPattern = "Date" Or ParamCalPattern = "BDate" Or ParamCalPattern = "EDate" Then
                If ParamValue.Length = 0 Then
                    ReturnValue = ""
                ElseIf ParamValue.Length <> 8 OrElse Not (IsNumeric(ParamValue.Substring(0, 2)) And IsNumeric(ParamValue.Substring(2, 2)) And IsNumeric(ParamValue.Substring(4, 4))) Then
                    ReturnMsg = "กรุณากรอกข้อมูลในรูปแบบวันที่"
                    Return Nothing
                Else
                    ReturnValue = ParamValue.Substring(4, 4) & "-" & ParamValue.Substring(2, 2) & "-" & ParamValue.Substring(0, 2)
                End If
            ElseIf ParamCalPattern = "AddDate" Or ParamCalPattern = "Integer" Or ParamCalPattern = "Process" Then
                'Do Nothing
            ElseIf ParamCalPattern = "Wild" Then
                If ParamValue = "" Then ReturnValue = "0"
            ElseIf Not IsDBNull(row("Range_Valid_From")) And Not IsDBNull(row("Range_Valid_To")) Then
                If Val(ParamValue) < Val(row("Range_Valid_From")) Or Val(ParamValue) > Val(row("Range_Valid_To")) Then
                    ReturnMsg = "กรุณากรอกข้อมูล OPTION ให้อยู่ในช่วงที่กำหนด"
                End If
            End If

            Dim myParameter As New ParameterField
            myParameter.ParameterFieldName = row("Param_id").ToString
            Dim myValue As New ParameterDiscreteValue
            myValue.Value = ReturnValue
            myParameter.CurrentValues.Add(myValue)
            myParameters.Add(myParameter)
        Next
        Return myParameters
    End Function

    Private Sub BtnViewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewReport.Click
        If ActiveReport Is Nothing Then
            Exit Sub
        End If
        Dim ReturnMsg As String = ""
        Try
            Cursor = Cursors.WaitCursor
            ' Logon comes before VerifyDatabase and before parameters are built, so a connection
            ' error reaches the Catch before any input check.
            SetDBLogonForReport(PrepareReportConnection(), ActiveReport)
            ActiveReport.VerifyDatabase()
            Dim rptPrm As ParameterFields = PrepareParameter(ReturnMsg)
            If ReturnMsg <> "" Then
                Cursor = Cursors.Default
                MsgBox(ReturnMsg)
                Exit Sub
            End If
            ' Parameters are assigned before ReportSource, so the report is loaded with the grid's
            ' values already in place.
            CrystalReportViewer1.ParameterFieldInfo = rptPrm
            CrystalReportViewer1.ReportSource = ActiveReport
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Finally restores the cursor on every exit, including the early Exit Sub after a
            ' message.
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ' Fresh rows from the resource discard grid edits; the caller's values are reapplied
        ' before rebinding.
        TableParameterList = InitParameterTable(SelectedReport)
        LoadDefaultValue()
        GridParameter.DataSource = TableParameterList
    End Sub
End Class
