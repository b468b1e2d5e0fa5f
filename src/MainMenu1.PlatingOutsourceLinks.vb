' Each navigation link on the main menu opens its own window. Report links build a
' ReportViewerForm from a report instance, an empty parameter Hashtable and a bracketed title. The
' other links create a form, show it modelessly and disable the link that was clicked. A disabled
' link cannot open a second copy of its form, and nothing in this class turns it back on, so the
' opened form has to, as the RFR forms do in their FormClosed handlers. Five links share the
' CHPYR01 form and differ only in the Frm key and RptHead title set before Show.
Imports FenvoRix.Configuration

Partial Public Class MainMenu1
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Report viewer links leave the link enabled, so each click opens another independent viewer;
    ''' the Hashtable is empty, so no parameter values are passed in.
    ''' </summary>
    Private Sub NavCSCHSTK7_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSCHSTK7.LinkClicked
        Dim Rpt As New ReportViewerForm("CSCHSTK7", New CSCHSTK7_Report, New Hashtable, "[CSCHSTK7] CHECK STOCK COMMODITY SUMMARY")
        Rpt.Show()
    End Sub
    Private Sub NavCSCHSTK8_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSCHSTK8.LinkClicked
        Dim Rpt As New ReportViewerForm("CSCHSTK8", New CSCHSTK8_Report, New Hashtable, "[CSCHSTK8] CHECK STOCK MATCHED SUMMARY")
        Rpt.Show()
    End Sub
    ''' <summary>
    ''' Show is modeless, so this returns at once and the menu stays usable; the Enabled flag is the
    ''' only guard against opening CSCHSTK9 twice.
    ''' </summary>
    Private Sub NavBarItem9_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem9.LinkClicked
        Dim FRM As New CSCHSTK9
        FRM.Show()
        NavBarItem9.Enabled = False
    End Sub

    ''' <summary>
    ''' The Handles clause, not the method name, decides which link runs this: it runs for NavPHR01,
    ''' and the next handlers run for NavPHR02, NavPHR03, NavPHR05 and NavPHR07.
    ''' </summary>
    Private Sub NavPHR02_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPHR01.LinkClicked
        Dim FRM As New CHPYR01
        ' Frm and RptHead are assigned before Show, so they are already set when the form's Load
        ' runs during Show; each click creates a new CHPYR01, so settings never carry over between
        ' links.
        FRM.Frm = "rpt_chk_area"
        FRM.RptHead = "Report Check Stock Area"
        FRM.Show()
        ' The link disabled is the one this handler handles, so a second click on NavPHR01 cannot
        ' open another CHPYR01.
        NavPHR01.Enabled = False
    End Sub
    Private Sub NavPHV01_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPHR02.LinkClicked
        Dim FRM As New CHPYR01
        FRM.Frm = "rpt_chk_exist_data"
        FRM.RptHead = "Report Check Exist in Data"
        FRM.Show()
        NavPHR02.Enabled = False
    End Sub
    Private Sub NavPHV02_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPHR03.LinkClicked
        Dim FRM As New CHPYR01
        FRM.Frm = "rpt_chk_exist_stock"
        FRM.RptHead = "Report Check Exist in Stock"
        FRM.Show()
        NavPHR03.Enabled = False
    End Sub
    Private Sub NavPHV04_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPHR05.LinkClicked
        Dim FRM As New CHPYR01
        FRM.Frm = "rpt_chk_more_Qty"
        FRM.RptHead = "Report Check Quantities "
        FRM.Show()
        NavPHR05.Enabled = False
    End Sub
    Private Sub NavPHV06_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPHR07.LinkClicked
        Dim FRM As New CHPYR01
        FRM.Frm = "rpt_chk_more_Wt"
        FRM.RptHead = "Report Check Weight "
        FRM.Show()
        NavPHR07.Enabled = False
    End Sub

    ''' <summary>
    ''' Every tab switch re-runs CheckGroup with the current Group value; CInt converts Group to
    ''' Integer and throws if it cannot, for example on a non-numeric string.
    ''' </summary>
    Private Sub XtraTabControl1_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles XtraTabControl1.SelectedPageChanged
        CheckGroup(CInt(Group))
    End Sub

    Private Sub NavCSRM58_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM58.LinkClicked
        Dim FRM As New CSRM58_EXCEL
        FRM.Show()
        NavCSRM58.Enabled = False
    End Sub

    Private Sub NavCSP31_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSP31.LinkClicked
        Dim Frm As New CSP31
        Frm.Show()
        NavCSP31.Enabled = False
    End Sub
    Private Sub NavCSP32_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSP32.LinkClicked
        Dim Frm As New CSP32
        Frm.Show()
        NavCSP32.Enabled = False
    End Sub
    Private Sub NavCSRM060_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM60.LinkClicked
        ' Unlike the CSRM60_EXCEL link below, this report link does not disable NavCSRM60, so
        ' several viewers can be open at once.
        Dim RPT As New ReportViewerForm("CSRM60", New CSRM60_Report, New Hashtable, "[CSRM60] PLATING REPORT")
        RPT.Show()
    End Sub

    Private Sub NavBarCSRM60_EXCEL_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM60_EXCEL.LinkClicked
        ' The EXCEL variant opens a separate form and locks only its own link, independently of
        ' NavCSRM60.
        Dim Frm As New CSRM60_EXCEL
        Frm.Show()
        NavCSRM60_EXCEL.Enabled = False
    End Sub

    Private Sub NavRF019_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRF019.LinkClicked
        Dim Frm As New RF019
        Frm.Show()
        NavRF019.Enabled = False
    End Sub

    Private Sub NavBarRF020_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRF020.LinkClicked
        Dim Frm As New RF020
        Frm.Show()
        NavRF020.Enabled = False
    End Sub

    Private Sub NavCSP33_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSP33.LinkClicked
        Dim Frm As New CSP33
        Frm.Show()
        NavCSP33.Enabled = False
    End Sub

    Private Sub NavCSRM62_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM62.LinkClicked
        Dim Frm As New CSRM62_EXCEL
        Frm.Show()
        NavCSRM62.Enabled = False
    End Sub
    Private Sub NavCSNSC_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSNSC.LinkClicked
        Dim Frm As New CSNSC
        Frm.Show()
        NavCSNSC.Enabled = False
    End Sub

    Private Sub NavCSRM63_Excel_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM63_Excel.LinkClicked
        Dim frm As New CSRM63_EXCEL
        frm.Show()
        NavCSRM63_Excel.Enabled = False
    End Sub

    Private Sub NavRF021_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRF021.LinkClicked
        Dim Frm As New RF021
        Frm.Show()
        NavRF021.Enabled = False
    End Sub

    ''' <summary>
    ''' The _1 suffix in the handler name has no effect; NavCSP34 in the Handles clause is what
    ''' connects it.
    ''' </summary>
    Private Sub NavCSP34_LinkClicked_1(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSP34.LinkClicked
        Dim FRM As New CSP34
        FRM.Show()
        NavCSP34.Enabled = False
    End Sub

    Private Sub NavCSP36_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSP36.LinkClicked
        Dim FRM As New CSP36_EXCEL
        FRM.Show()
        NavCSP36.Enabled = False
    End Sub

    Private Sub NavCSP35_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSP35.LinkClicked
        Dim FRM As New CSP35
        FRM.Show()
        NavCSP35.Enabled = False
    End Sub

    Private Sub NavBarCSA009E_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarCSA009E.LinkClicked
        ' The first argument matches the bracketed code in the title, as in the other report
        ' links.
        Dim RPT As New ReportViewerForm("CSA009E", New CSA009E_Report, New Hashtable, "[CSA009E] MOTHER COIL INVENTORY BOOK SUMMARY (SIZE) REPORT")
        RPT.Show()
    End Sub
End Class
