Partial Public Class MainMenu
    Inherits System.Windows.Forms.Form

    Private Sub NavCSR063_02_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR063_02.LinkClicked
        ' The first argument repeats the code shown in brackets in the title, so keep the two in
        ' step. The empty Hashtable passes no report parameters. Report links are never disabled,
        ' so each click opens another viewer.
        Dim frm As New ReportViewerForm("CSR063_02", New CSR063_02_Report(), New Hashtable(), "[CSR063_02] D/O REPORT BY CUSTOMER")
        frm.Show()
    End Sub

    Private Sub NavCSR063_03_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR063_03.LinkClicked
        Dim frm As New ReportViewerForm("CSR063_03", New CSR063_03_Report(), New Hashtable(), "[CSR063_03] D/O REPORT BY MAT SPEC")
        frm.Show()
    End Sub

    Private Sub NavCSR063_04_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR063_04.LinkClicked
        Dim frm As New ReportViewerForm("CSR063_04", New CSR063_04_Report(), New Hashtable(), "[CSR063_04] D/O REPORT BY CUT STOCK")
        frm.Show()
    End Sub

    ''' <summary>
    ''' The handler and item names spell RO64 with a letter O, while the report code uses 064.
    ''' Search for the item by its exact name.
    ''' </summary>
    Private Sub NavCSRO64_01_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRO64_01.LinkClicked
        Dim frm As New ReportViewerForm("CSR064_01", New CSR064_01_Report(), New Hashtable(), "[CSR064_01] SALE REPORT BY CUSTOMER")
        frm.Show()
    End Sub

    Private Sub NavCSRO64_02_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRO64_02.LinkClicked
        Dim frm As New ReportViewerForm("CSR064_02", New CSR064_02_Report(), New Hashtable(), "[CSR064_02] SALE REPORT BY CUSTOMER 2")
        frm.Show()
    End Sub

    Private Sub NavCSRO64_03_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRO64_03.LinkClicked
        Dim frm As New ReportViewerForm("CSR064_03", New CSR064_03_Report(), New Hashtable(), "[CSR064_03] SALE REPORT BY MAT SPEC")
        frm.Show()
    End Sub

    Private Sub NavCSRO64_04_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRO64_04.LinkClicked
        Dim frm As New ReportViewerForm("CSR064_04", New CSR064_04_Report(), New Hashtable(), "[CSR064_04] SALE REPORT BY MAT SPEC 2")
        frm.Show()
    End Sub

    Private Sub NavCSR070_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR070.LinkClicked
        Dim frm As New ReportViewerForm("CSR070", New CSR070_Report(), New Hashtable(), "[CSR070] SALE REPORT BY COMMODITY")
        frm.Show()
    End Sub

    Private Sub NavCSR070_S_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR070_S.LinkClicked
        Dim frm As New ReportViewerForm("CSR070_S", New CSR070_S_Report(), New Hashtable(), "[CSR070_S] SUMMARY SALE REPORT BY COMMODITY")
        frm.Show()
    End Sub

    Private Sub NavCSCHSTK1_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSCHSTK1.LinkClicked
        Dim NewMDI As CSCHSTK1 = New CSCHSTK1
        NewMDI.Show()
        ' The link is disabled only after Show, so one click opens exactly one copy. It stays
        ' disabled until something sets Enabled back to True.
        NavCSCHSTK1.Enabled = False

    End Sub

    Private Sub NavCSCHSTK2_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSCHSTK2.LinkClicked
        Dim NewMDI As CSCHSTK2 = New CSCHSTK2
        NewMDI.Show()
        NavCSCHSTK2.Enabled = False
    End Sub

    Private Sub NavCSCHSTK3_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSCHSTK3.LinkClicked
        Dim NewMDI As CSCHSTK3 = New CSCHSTK3
        NewMDI.Show()
        NavCSCHSTK3.Enabled = False
    End Sub

    Private Sub NavCSCHSTK4_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSCHSTK4.LinkClicked
        Dim NewMDI As CSCHSTK4 = New CSCHSTK4
        NewMDI.Show()
        NavCSCHSTK4.Enabled = False
    End Sub

    Private Sub NavCSCHSTK5_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSCHSTK5.LinkClicked
        Dim NewMDI As CSCHSTK5 = New CSCHSTK5
        NewMDI.Show()
        NavCSCHSTK5.Enabled = False
    End Sub

    Private Sub NavCSCHSTK6_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSCHSTK6.LinkClicked
        Dim NewMDI As CSCHSTK6 = New CSCHSTK6
        NewMDI.Show()
        NavCSCHSTK6.Enabled = False
    End Sub

    Private Sub NavCSCHSTK7_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSCHSTK7.LinkClicked
        ' CSCHSTK7 and CSCHSTK8 open report viewers rather than screens, so unlike CSCHSTK1–6 and
        ' 9 these links stay enabled.
        Dim frm As New ReportViewerForm("CSCHSTK7", New CSCHSTK7_Report(), New Hashtable(), "[CSCHSTK7] CHECK STOCK COMMODITY SUMMARY")
        frm.Show()
    End Sub

    Private Sub NavCSCHSTK8_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSCHSTK8.LinkClicked
        Dim frm As New ReportViewerForm("CSCHSTK8", New CSCHSTK8_Report(), New Hashtable(), "[CSCHSTK8] CHECK STOCK MATCHED SUMMARY")
        frm.Show()
    End Sub

    ''' <summary>
    ''' The generically named NavBarItem9 opens the CSCHSTK9 screen and disables itself like the
    ''' other stock-check links.
    ''' </summary>
    Private Sub NavBarItem9_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem9.LinkClicked
        Dim NewMDI As CSCHSTK9 = New CSCHSTK9
        NewMDI.Show()
        NavBarItem9.Enabled = False
    End Sub

    ''' <summary>
    ''' The Handles clause, not the method name, decides which link runs this. This handler serves
    ''' NavPHR01, and the next ones serve NavPHR02, NavPHR03, NavPHR05 and NavPHR07.
    ''' </summary>
    Private Sub NavPHR02_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPHR01.LinkClicked
        ' The same CHPYR01 screen backs five links. Frm selects which check it runs and RptHead
        ' sets its heading, so both must be assigned before Show.
        Dim newMDI As New CHPYR01
        newMDI.Frm = "rpt_chk_area"
        newMDI.RptHead = "Report Check Stock Area"
        newMDI.Show()
        NavPHR01.Enabled = False
    End Sub

    Private Sub NavPHV01_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPHR02.LinkClicked
        Dim newMDI As New CHPYR01
        newMDI.Frm = "rpt_chk_exist_data"
        newMDI.RptHead = "Report Check Exist in Data"
        newMDI.Show()
        NavPHR02.Enabled = False
    End Sub

    Private Sub NavPHV02_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPHR03.LinkClicked
        Dim newMDI As New CHPYR01
        newMDI.Frm = "rpt_chk_exist_stock"
        newMDI.RptHead = "Report Check Exist in Stock"
        newMDI.Show()
        NavPHR03.Enabled = False
    End Sub

    Private Sub NavPHV04_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPHR05.LinkClicked
        Dim newMDI As New CHPYR01
        newMDI.Frm = "rpt_chk_more_Qty"
        newMDI.RptHead = "Report Check Quantities "
        newMDI.Show()
        NavPHR05.Enabled = False
    End Sub

    Private Sub NavPHV06_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavPHR07.LinkClicked
        Dim newMDI As New CHPYR01
        newMDI.Frm = "rpt_chk_more_Wt"
        newMDI.RptHead = "Report Check Weight "
        newMDI.Show()
        NavPHR07.Enabled = False
    End Sub

    Private Sub XtraTabControl1_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles XtraTabControl1.SelectedPageChanged
        ' Access rights are re-applied on every tab switch, not only at startup. If
        ' Configuration.Group holds a value CInt cannot convert, an exception is raised here and
        ' the rights are not applied.
        CheckGroup(CInt(Configuration.Group))
    End Sub

End Class
