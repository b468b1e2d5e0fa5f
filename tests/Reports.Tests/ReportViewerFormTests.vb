Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine
Imports Xunit

' A report opened through ReportViewerForm, as the menus open it: the values go in through the
' Hashtable (keyed by Param_id), then VIEW REPORT is clicked. Report CSR064_01 has BDATE and EDATE
' (required dates typed DDMMYYYY) and CUST_CODE (a wild card) in ReportParameterList.
Public Class ReportViewerFormTests

    ' Clicks VIEW REPORT; any message box that opens is closed and its caption kept.
    Private Shared Function View(ByVal values As Hashtable, ByVal rpt As ReportDocument, ByVal messages As List(Of String)) As Control
        FenvoRix.Configuration.CFDataSource = "127.0.0.1"
        FenvoRix.Configuration.CFDatabase = "CSN_FACTORY"
        FenvoRix.Configuration.CFUser = "sa"
        Dim f As New FenvoRix.ReportViewerForm("CSR064_01", rpt, values, "[CSR064_01] SALE REPORT BY CUSTOMER")
        f.Show()
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    For Each o As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        If o IsNot f AndAlso o.Modal Then
                                            messages.Add(o.Text)
                                            o.Close()
                                        End If
                                    Next
                                End Sub
        closer.Start()
        DirectCast(f.Controls.Find("BtnViewReport", True)(0), IButtonControl).PerformClick()
        closer.Stop()
        Application.DoEvents()
        Return f.Controls.Find("CrystalReportViewer1", True)(0)
    End Function

    Private Shared Function ValueOf(ByVal rpt As ReportDocument, ByVal name As String) As Object
        Return DirectCast(rpt.DataDefinition.ParameterFields(name).CurrentValues(0), CrystalDecisions.Shared.ParameterDiscreteValue).Value
    End Function

    <Fact>
    Public Sub RequiredParameterLeftEmptyIsRefused()
        Dim messages As New List(Of String)
        Dim rpt As New FenvoRix.CSR064_01_Report
        Dim viewer As Control = View(New Hashtable From {{"BDATE", "01022024"}}, rpt, messages)
        Assert.Single(messages)
        Assert.Equal(0, rpt.DataDefinition.ParameterFields.Count)
        Assert.Equal("", viewer.Text)
    End Sub

    <Fact>
    Public Sub ReportGetsParametersAsCalPatternComputesThem()
        Dim messages As New List(Of String)
        Dim rpt As New FenvoRix.CSR064_01_Report
        Dim viewer As Control = View(New Hashtable From {{"BDATE", "01022024"}, {"EDATE", "29022024"}}, rpt, messages)
        Assert.Empty(messages)
        Assert.Equal("2024-02-01", ValueOf(rpt, "BDATE"))
        Assert.Equal("2024-02-29", ValueOf(rpt, "EDATE"))
        Assert.Equal("0", ValueOf(rpt, "CUST_CODE"))
        Assert.Equal("127.0.0.1", rpt.Database.Tables(0).LogOnInfo.ConnectionInfo.ServerName)
        Assert.Contains("CSR064_01_Report", viewer.Text)
        Assert.Contains("BDATE = 2024-02-01", viewer.Text)
        Assert.Contains("Database: CSN_FACTORY", viewer.Text)
    End Sub
End Class
