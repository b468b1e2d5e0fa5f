Imports CrystalDecisions.CrystalReports.Engine

' A report opened through ReportViewerForm, as the menus open it: the values go in through the
' Hashtable (keyed by Param_id), then VIEW REPORT is clicked. Report CSR064_01 has BDATE and EDATE
' (required dates typed DDMMYYYY) and CUST_CODE (a wild card) in ReportParameterList.
<Collection("Configuration")>
Public Class ReportViewerFormTests

    ' Clicks VIEW REPORT and returns the viewer's page text; message boxes go to Ui.Messages.
    Private Shared Function View(ByVal values As Hashtable, ByVal rpt As ReportDocument) As String
        FenvoRix.Configuration.CFDataSource = "127.0.0.1"
        FenvoRix.Configuration.CFDatabase = "CSN_FACTORY"
        FenvoRix.Configuration.CFUser = "sa"
        SyncLock Ui.Messages
            Ui.Messages.Clear()
        End SyncLock
        Return Ui.Get(Function()
                          Using f As New FenvoRix.ReportViewerForm("CSR064_01", rpt, values, "[CSR064_01] SALE REPORT BY CUSTOMER")
                              f.Show()
                              DirectCast(f.Controls.Find("BtnViewReport", True)(0), IButtonControl).PerformClick()
                              Return f.Controls.Find("CrystalReportViewer1", True)(0).Text
                          End Using
                      End Function)
    End Function

    Private Shared Function ValueOf(ByVal rpt As ReportDocument, ByVal name As String) As Object
        Return DirectCast(rpt.DataDefinition.ParameterFields(name).CurrentValues(0), CrystalDecisions.Shared.ParameterDiscreteValue).Value
    End Function

    <Fact>
    Public Sub RequiredParameterLeftEmptyIsRefused()
        Dim rpt As New FenvoRix.CSR064_01_Report
        Dim page = View(New Hashtable From {{"BDATE", "01022024"}}, rpt)
        Assert.Single(Ui.Messages)
        Assert.Equal(0, rpt.DataDefinition.ParameterFields.Count)
        Assert.Equal("", page)
    End Sub

    <Fact>
    Public Sub ReportGetsParametersAsCalPatternComputesThem()
        Dim rpt As New FenvoRix.CSR064_01_Report
        Dim page = View(New Hashtable From {{"BDATE", "01022024"}, {"EDATE", "29022024"}}, rpt)
        Assert.Empty(Ui.Messages)
        Assert.Equal("2024-02-01", ValueOf(rpt, "BDATE"))
        Assert.Equal("2024-02-29", ValueOf(rpt, "EDATE"))
        Assert.Equal("0", ValueOf(rpt, "CUST_CODE"))
        Assert.Equal("127.0.0.1", rpt.Database.Tables(0).LogOnInfo.ConnectionInfo.ServerName)
        Assert.Contains("CSR064_01_Report", page)
        Assert.Contains("BDATE = 2024-02-01", page)
        Assert.Contains("Database: CSN_FACTORY", page)
    End Sub
End Class
