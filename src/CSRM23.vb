' Lets the user fill in report parameters in a grid and shows a Crystal report, or exports a
' purchase query's results to an Excel file. Parameter definitions for a report ID come from an
' embedded XML resource, default values from a hashtable are written into the table's Default
' column, and the grid edits that same table. When the report is viewed, each table in the report
' gets the runtime database logon, and the grid rows are checked and turned into Crystal parameter
' fields. The form fields hold the shared state, so InitReport must run before the view, clear or
' export buttons are used.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports Microsoft.VisualBasic.FileIO.FileSystem
Public Class CSRM23
    Dim ActiveReport As ReportDocument
    Dim TableParameterList As New DataTable
    Dim SelectedReport As String = ""
    Dim DefaultValueList As New Hashtable
    Dim HiddenValueList As New ArrayList
    Public ReportTip As New DevExpress.Utils.SuperToolTip

    Private Sub CSR023_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Re-enables the menu entry for this screen once the form closes.
        MainMenu1.NavCSRM23.Enabled = True
    End Sub
    Private Sub SetDBLogonForReport(ByVal myConnectionInfo As ConnectionInfo, _
            ByVal myReportDocument As ReportDocument)


        ' Every table in the report gets the same connection info, so a report with tables from
        ' several databases would point them all at the one runtime database.
        Dim myTables As CrystalDecisions.CrystalReports.Engine.Tables = myReportDocument.Database.Tables
        For Each myTable As CrystalDecisions.CrystalReports.Engine.Table In myTables

            Dim myTableLogonInfo As TableLogOnInfo = myTable.LogOnInfo

            myTableLogonInfo.ConnectionInfo = myConnectionInfo

            myTable.ApplyLogOnInfo(myTableLogonInfo)

            'If Stored Procedure must replace Location

            If myTable.Name.IndexOf("proc", StringComparison.OrdinalIgnoreCase) > -1 AndAlso Not myTable.Location.StartsWith(myConnectionInfo.DatabaseName & ".dbo.", StringComparison.OrdinalIgnoreCase) Then
                ' Stored procedure tables need their location qualified with the runtime database
                ' and the dbo schema. Any table whose name contains "proc", in any letter case, is
                ' treated this way unless its location already carries that prefix.
                myTable.Location = myConnectionInfo.DatabaseName & ".dbo." & myTable.Location
            End If

            ' Server and database are also written straight onto the table's LogOnInfo after
            ' ApplyLogOnInfo has run.
            myTable.LogOnInfo.ConnectionInfo.ServerName = myConnectionInfo.ServerName
            myTable.LogOnInfo.ConnectionInfo.DatabaseName = myConnectionInfo.DatabaseName

        Next

    End Sub
    Private Function PrepareReportConnection() As ConnectionInfo
        ' Builds SQL logon details from the shared connection settings; SetDBLogonForReport
        ' applies them to each report table.
        Dim myConnectionInfo As New ConnectionInfo
        myConnectionInfo.AllowCustomConnection = True
        myConnectionInfo.ServerName = CFDataSource
        myConnectionInfo.DatabaseName = CFDatabase
        myConnectionInfo.UserID = CFUser
        myConnectionInfo.Password = "YOUR_DB_PASSWORD"
        myConnectionInfo.Type = ConnectionInfoType.SQL
        Return myConnectionInfo
    End Function
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.
        sqlconn.ConnectionString = GetSqlConnString()
    End Sub
    Public Function InitParameterTable(ByVal ReportID As String) As DataTable
        Dim ParameterList As DataSet = New DataSet

        ' The parameter definitions for every report live in one XML resource, which is parsed
        ' again on each call.
        Dim reader As IO.TextReader = New IO.StringReader(My.Resources.ReportParameterList)
        Dim xmlReader As Xml.XmlReader = New Xml.XmlTextReader(reader)
        ParameterList.ReadXml(xmlReader)

        ' ReportID is put straight into the filter text, and the rows are sorted by param_no,
        ' which fixes their order in the grid and in PrepareParameter.
        Dim rowsParam() As DataRow = ParameterList.Tables(0).Select("report_id = '" & ReportID & "'", "param_no")
        Dim ResultParam As New DataTable
        ' Clone copies the schema without rows, so an unknown ReportID still returns an empty
        ' table with all the columns.
        ResultParam = ParameterList.Tables(0).Clone
        For Each Param As DataRow In rowsParam
            ResultParam.ImportRow(Param)
        Next
        Return ResultParam
    End Function
    Private Sub LoadDefaultValue()
        Dim findField(0) As DataColumn
        Dim fnd As DataRow
        ' Param_id becomes the primary key so Rows.Find can look up each default by its key; every
        ' key in DefaultValueList must match a row, or Find returns Nothing.
        findField(0) = TableParameterList.Columns("Param_id")
        TableParameterList.PrimaryKey = findField
        Dim entry As DictionaryEntry
        For Each entry In DefaultValueList
            'Use Find to search on the primary key.
            fnd = TableParameterList.Rows.Find(entry.Key)
            fnd("Default") = entry.Value
        Next
    End Sub
    Public Sub InitReport(ByVal ParameterTable As DataTable, ByVal Report As CrystalDecisions.CrystalReports.Engine.ReportDocument, ByVal ReportName As String, ByVal DefaultValue_List As Hashtable)

        ' The fields must be set before LoadDefaultValue, which writes into TableParameterList.
        TableParameterList = ParameterTable
        GridParameter.DataSource = TableParameterList
        ActiveReport = Report
        SelectedReport = ReportName
        DefaultValueList = DefaultValue_List
        LoadDefaultValue()
        PicTip.SuperTip = ReportTip
    End Sub
    Private Function PrepareParameter(ByRef ReturnMsg As String) As ParameterFields

        ' กำหนด Parameter ให้กับ Report
        Dim myParameters As New ParameterFields
        ' The arrays run from index 0 to 20, so the parameter table can hold at most 21 rows.
        Dim myParameter(20) As ParameterField
        Dim parameterDiscreteValue(20) As ParameterDiscreteValue

        Dim ParamID As String, ParamValue As String
        Dim ParamCalPattern As String
        Dim ParamProcess As Integer = 0

        Dim PBunit As String
        Dim COLOR1 As String
        Dim PAINT As String
        Dim x As Integer
        ' Rows are read in param_no order, and each one becomes a single discrete value named
        ' after its Param_id.
        For x = 0 To TableParameterList.Rows.Count - 1
            ParamID = TableParameterList.Rows(x)("Param_id").ToString
            ParamValue = TableParameterList.Rows(x)("Default").ToString
            ParamCalPattern = TableParameterList.Rows(x)("Cal_Pattern").ToString
            Dim ReturnValue As String = ParamValue


            myParameter(x) = New ParameterField
            myParameter(x).ParameterFieldName = ParamID
            parameterDiscreteValue(x) = New ParameterDiscreteValue

            ' A required row with a blank or whitespace value stops at once and returns Nothing,
            ' with the parameter's name in ReturnMsg.
            If TableParameterList.Rows(x)("Require_Valid").ToString = "1" And ParamValue.Trim = "" Then
                ReturnMsg = " Require Field : " & TableParameterList.Rows(x)("Param_Name").ToString
                Return Nothing
            End If

            ' Date values must be typed as eight digits DDMMYYYY and are reordered to YYYY-MM-DD
            ' with no other conversion; for example "05032024" becomes "2024-03-05", while an
            ' empty value is passed on as an empty string.
            If (ParamCalPattern = "Date" Or ParamCalPattern = "BDate" Or ParamCalPattern = "EDate") Then
                'Convert Date Back to AD
                Dim theMonth, theDay, theYear As String
                Try
                    If ParamValue.Length = 0 Then
                        ReturnValue = ""
                    ElseIf ParamValue.Length <> 8 Then
                        ReturnMsg = "กรุณากรอกข้อมูลในรูปแบบวันที่"
                        Return Nothing
                    ElseIf Not (IsNumeric(ParamValue.Substring(0, 2)) And IsNumeric(ParamValue.Substring(2, 2)) And IsNumeric(ParamValue.Substring(4, 4))) Then
                        ReturnMsg = "กรุณากรอกข้อมูลในรูปแบบวันที่"
                        Return Nothing
                    Else
                        theYear = ParamValue.Substring(4, 4)
                        theMonth = ParamValue.Substring(2, 2)
                        theDay = ParamValue.Substring(0, 2)
                        ReturnValue = theYear & "-" & theMonth & "-" & theDay
                    End If
                Catch ex As Exception
                    ReturnMsg = ex.Message
                    Return Nothing
                End Try

            ElseIf ParamCalPattern = "AddDate" Then
                'Do Nothing
            ElseIf ParamCalPattern = "Integer" Then
                'Do Nothing
            ElseIf ParamCalPattern = "Process" Then
                'Mark ProcessIndex
                ParamProcess = x
            ElseIf ParamCalPattern = "Wild" Then
                ' An empty wildcard value is sent as "0".
                If ParamValue = "" Then
                    ReturnValue = "0"
                End If
            Else

                ' The range check applies only when both limits are present, and Val turns
                ' non-numeric text into 0. When the value is out of range, ReturnMsg is set but
                ' the loop goes on, so the caller still sees the message and stops.
                If Not IsDBNull(TableParameterList.Rows(x)("Range_Valid_From")) And Not IsDBNull(TableParameterList.Rows(x)("Range_Valid_To")) Then
                    If Val(ParamValue) < Val(TableParameterList.Rows(x)("Range_Valid_From")) Or Val(ParamValue) > Val(TableParameterList.Rows(x)("Range_Valid_To")) Then
                        ReturnMsg = "กรุณากรอกข้อมูล OPTION ให้อยู่ในช่วงที่กำหนด"
                    End If
                End If
                If ParamID = "matNoFrom" Then
                    PBunit = ParamValue
                ElseIf ParamID = "matNoTo" Then
                    COLOR1 = ParamValue
                ElseIf ParamID = "invNo" Then
                    PAINT = ParamValue
                End If
            End If
            parameterDiscreteValue(x).Value = ReturnValue
            myParameter(x).CurrentValues.Add(parameterDiscreteValue(x))
            myParameters.Add(myParameter(x))
        Next
        ' Extra ParameterField objects in HiddenValueList go after the grid parameters.
        If HiddenValueList.Count > 0 Then
            Dim myHiddeParam As ParameterField
            For Each myHiddeParam In HiddenValueList
                myParameters.Add(myHiddeParam)
            Next
        End If

        Return myParameters


    End Function
    Private Sub CSRM23_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetSqlConnString()
        Dim myTable As DataTable
        Dim myHiddenValue As Hashtable
        ' This screen loads the parameter rows for its own report ID and passes an empty default
        ' table, so every Default keeps the value read from the resource.
        myTable = InitParameterTable("CSRM23")
        myHiddenValue = New Hashtable
        Dim Report As New CSRM23_Report
        InitReport(myTable, Report, "CSRM23", myHiddenValue)
    End Sub

    Private Sub ReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub BtnViewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewReport.Click

        If ActiveReport Is Nothing Then
            Exit Sub
        End If
        Dim ReturnMsg As String = ""
        Try
            Cursor = Cursors.WaitCursor
            ' Logon info has to be applied before VerifyDatabase so the check runs against the
            ' runtime database.
            SetDBLogonForReport(PrepareReportConnection(), ActiveReport)
            ActiveReport.VerifyDatabase()

            ' A non-empty ReturnMsg means either a hard stop (Nothing returned) or a failed range
            ' check; either way the report is not shown.
            Dim rptPrm As ParameterFields = PrepareParameter(ReturnMsg)

            If ReturnMsg <> "" Then
                Cursor = Cursors.Default
                MsgBox(ReturnMsg)
                Exit Sub
            End If
            ' Parameter values are assigned before ReportSource so the viewer uses them.
            CrystalReportViewer1.ParameterFieldInfo = rptPrm
            CrystalReportViewer1.ReportSource = ActiveReport

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ' Clearing reloads the definitions from the resource, so every value the user typed is
        ' dropped and replaced by the configured defaults.
        TableParameterList = New DataTable
        TableParameterList = InitParameterTable(SelectedReport)
        LoadDefaultValue()
        GridParameter.DataSource = TableParameterList
    End Sub

    Public Sub DataTable2CSV(ByVal table As DataTable, ByVal filename As String, ByVal sepChar As String)
        Dim writer As System.IO.StreamWriter = Nothing
        Try
            ' StreamWriter overwrites an existing file, and the Finally block closes it even when
            ' a write fails.
            writer = New System.IO.StreamWriter(filename)
            ' first write a line with the columns name
            Dim sep As String = ""
            Dim builder As New System.Text.StringBuilder
            For Each col As DataColumn In table.Columns
                ' Header names are written unquoted, while the data values below are always
                ' quoted.
                builder.Append(sep).Append(col.ColumnName)
                sep = sepChar
            Next
            writer.WriteLine(builder.ToString())

            ' then write all the rows
            For Each row As DataRow In table.Rows
                sep = ""
                builder = New System.Text.StringBuilder

                For Each col As DataColumn In table.Columns
                    ' Each value is wrapped in double quotes, with inner quotes doubled, so a
                    ' value of He said "hi" is written as "He said ""hi""".
                    builder.Append(sep).Append("""" & row(col.ColumnName).ToString().Replace("""", """""") & """")
                    sep = sepChar
                Next
                writer.WriteLine(builder.ToString())
            Next
        Finally
            If Not writer Is Nothing Then writer.Close()
        End Try
    End Sub

    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Dim BDate As String
        Dim EDate As String
        Dim SupCode As String
        ' Rows 0, 1 and 2 are read by position as begin date, end date and supplier code, so the
        ' resource order for this report has to match.
        If TableParameterList.Rows(0)("Default").ToString.Length < 8 Or TableParameterList.Rows(1)("Default").ToString.Length < 8 Then
            MsgBox("กรุณากรอกข้อมูลในรูปแบบวันที่")
            Exit Sub
        End If
        ' Closing first means the connection is reopened cleanly even if an earlier call left it
        ' open.
        sqlconn.Close()
        sqlconn.Open()
        Try

        Dim XlSDlADapter As New SqlClient.SqlDataAdapter
        XlSDlADapter.SelectCommand = sqlconn.CreateCommand

        XlSDlADapter.SelectCommand.CommandText = " SELECT PIP.INVOICE_NO, PIP.PO_NO, P.COMMODITY_NAME,M.MAT_SPEC,PIP.[SIZE],PIP.DELIVERY_QTY, PIP.DELIVERY_WT, P.SUP_CODE, S.NAME_ENG SUP_NAME, PIP.TOTAL_PURCHASE, ISNULL(PIP.VAT,0) VAT, PIP.CUSTOM_CLEARANCE, PIP.IMPORT_DUTY, PIP.STOCK_RATE, U.[NAME] END_USER FROM CS_PO_ITEM_PURCHASE PIP LEFT JOIN CS_PO P ON PIP.PO_NO = P.PO_NO " & _
                                                 " LEFT JOIN CS_MATERIAL M ON PIP.MAT_CODE = M.MAT_CODE " & _
                                                 " LEFT JOIN CS_SUPPLY S ON P.SUP_CODE = S.SUP_CODE " & _
                                                 " LEFT JOIN CS_USER U ON PIP.[USER_ID]  = U.[ID] " & _
                                                 " WHERE PIP.INVOICE_DATE >= CONVERT(DATETIME,@BDate) " & _
                                                 " AND  PIP.INVOICE_DATE <= CONVERT(DATETIME,@EDate) " & _
                                                 " AND (@SupCode = '0' OR P.SUP_CODE = @SupCode) ORDER BY P.SUP_CODE,INVOICE_DATE, PIP.INVOICE_NO, PIP.PO_NO "

        ' The eight-digit DDMMYYYY input is reshaped to DD/MM/YYYY before it goes to
        ' DateFunction.ThDate2DBDate; for example "05032024" becomes "05/03/2024".
        BDate = TableParameterList.Rows(0)("Default").Substring(0, 2) & "/" & TableParameterList.Rows(0)("Default").Substring(2, 2) & "/" & TableParameterList.Rows(0)("Default").Substring(4, 4)
        EDate = TableParameterList.Rows(1)("Default").Substring(0, 2) & "/" & TableParameterList.Rows(1)("Default").Substring(2, 2) & "/" & TableParameterList.Rows(1)("Default").Substring(4, 4)

        SupCode = TableParameterList.Rows(2)("Default").ToString

        XlSDlADapter.SelectCommand.Parameters.AddWithValue("@BDate", IIf(TableParameterList.Rows(0)("Default").ToString = "", DBNull.Value, DateFunction.ThDate2DBDate(BDate)))
        XlSDlADapter.SelectCommand.Parameters.AddWithValue("@EDate", IIf(TableParameterList.Rows(1)("Default").ToString = "", DBNull.Value, DateFunction.ThDate2DBDate(EDate)))
        ' A blank supplier cell is sent as "0", which matches the catch-all branch of the WHERE
        ' clause.
        XlSDlADapter.SelectCommand.Parameters.AddWithValue("@SupCode", IIf(TableParameterList.Rows(2)("Default").ToString = "", "0", TableParameterList.Rows(2)("Default").ToString))

        Dim DT1 As New DataTable
        XlSDlADapter.Fill(DT1)

        ' The results are bound to the grid before the dialog opens, because the export writes out
        ' what GridView1 shows.
        GridControl1.DataSource = DT1

        ' A cancelled dialog or an empty FileName skips the export.
        If SaveFileDialog1.ShowDialog() = System.Windows.Forms.DialogResult.OK AndAlso Not SaveFileDialog1.FileName = "" Then
            GridView1.ExportToXls(SaveFileDialog1.FileName, True)
        End If
        Finally
            ' The connection is closed whether the query or export succeeds or fails.
            sqlconn.Close()
        End Try

    End Sub
End Class
