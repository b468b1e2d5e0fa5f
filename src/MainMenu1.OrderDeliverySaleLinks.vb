Partial Public Class MainMenu1
    Inherits DevExpress.XtraEditors.XtraForm
    ''' <summary>
    ''' Links here come in two kinds. A report link builds a new ReportViewerForm on every click and
    ''' stays enabled, so the same report can be open in several viewers at once. A work-screen link
    ''' opens one form and then disables itself, so a second copy of that screen cannot be started
    ''' from this menu.
    ''' </summary>
    Private Sub NavCSRM51_IN_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM51_IN.LinkClicked
        ' Each click creates a new report object and a new, empty Hashtable. Two open viewers of
        ' the same report therefore share neither report state nor parameter table. The code in
        ' the first argument matches the bracketed code in the title, so keep the two in step when
        ' renaming a report.
        Dim frm As New ReportViewerForm("CSRM51_IN", New CSRM51_IN_Report, New Hashtable, "[CSRM51_IN] INVENTORY BOOK M/C BALANCE IN REPORT")
        ' Show is modeless, so the menu stays usable while the viewer is open. The form stays open
        ' after the local variable goes out of scope.
        frm.Show()
    End Sub

    ''' <summary>
    ''' The OUT viewer is built exactly like the IN one above it. Only the code, report class and
    ''' title change, and this handler leaves its link enabled, so every click adds another
    ''' independent viewer.
    ''' </summary>
    Private Sub NavCSRM51_OUT_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM51_OUT.LinkClicked
        ' The code "CSRM51_OUT" and the "[CSRM51_OUT]" prefix in the title are two separate string
        ' literals. Changing one does not change the other.
        Dim frm As New ReportViewerForm("CSRM51_OUT", New CSRM51_OUT_Report, New Hashtable, "[CSRM51_OUT] INVENTORY BOOK M/C BALANCE OUT REPORT")
        frm.Show()
    End Sub

    ''' <summary>
    ''' The BAL handler completes the CSRM51 group of IN, OUT and BAL viewers. Each one is bound by
    ''' its own Handles clause to its own nav link, so a rename must touch both the link and the
    ''' clause.
    ''' </summary>
    Private Sub NavCSRM51_BAL_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM51_BAL.LinkClicked
        ' A fresh CSRM51_BAL_Report is created on each click, so two BAL viewers opened one after
        ' the other never hold the same report instance.
        Dim frm As New ReportViewerForm("CSRM51_BAL", New CSRM51_BAL_Report, New Hashtable, "[CSRM51_BAL] INVENTORY BOOK M/C BALANCE BAL REPORT")
        frm.Show()
    End Sub

    ''' <summary>
    ''' The CSRM52 handlers cover BF, IN, OUT and BAL, one handler each. The F/G in their titles
    ''' sets them apart from the M/C titles of the CSRM51 handlers, although every one of them goes
    ''' through the same viewer form.
    ''' </summary>
    Private Sub NavCSRM52_BF_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM52_BF.LinkClicked
        Dim frm As New ReportViewerForm("CSRM52_BF", New CSRM52_BF_Report, New Hashtable, "[CSRM52_BF] INVENTORY BOOK F/G BALANCE BF REPORT")
        frm.Show()
    End Sub

    ''' <summary>
    ''' Like the other CSRM52 handlers, this one passes a new empty Hashtable. Nothing here fills it
    ''' before the viewer receives it.
    ''' </summary>
    Private Sub NavCSRM52_IN_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM52_IN.LinkClicked
        Dim frm As New ReportViewerForm("CSRM52_IN", New CSRM52_IN_Report, New Hashtable, "[CSRM52_IN] INVENTORY BOOK F/G BALANCE IN REPORT")
        frm.Show()
    End Sub

    ''' <summary>
    ''' Apart from its literals, this handler repeats the IN handler's pattern line for line. A new
    ''' report of this kind needs a matching code, report class, title and Handles target.
    ''' </summary>
    Private Sub NavCSRM52_OUT_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM52_OUT.LinkClicked
        Dim frm As New ReportViewerForm("CSRM52_OUT", New CSRM52_OUT_Report, New Hashtable, "[CSRM52_OUT] INVENTORY BOOK F/G BALANCE OUT REPORT")
        frm.Show()
    End Sub

    ''' <summary>
    ''' This is the last of the CSRM52 viewers. It has no disable step either, so balance views can
    ''' be opened side by side.
    ''' </summary>
    Private Sub NavCSRM52_BAL_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM52_BAL.LinkClicked
        Dim frm As New ReportViewerForm("CSRM52_BAL", New CSRM52_BAL_Report, New Hashtable, "[CSRM52_BAL] INVENTORY BOOK F/G BALANCE BAL REPORT")
        frm.Show()
    End Sub

    ''' <summary>
    ''' CSRM21 is a work screen rather than a ReportViewerForm. It therefore follows the
    ''' open-then-disable pattern instead of the repeatable viewer pattern used by the handlers
    ''' around it.
    ''' </summary>
    Private Sub NavCSRM21_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM21.LinkClicked
        ' The screen is built and shown before the link is disabled. If the constructor or Show
        ' throws, the disable line is never reached and the link stays clickable for another try.
        Dim frm As New CSRM21
        ' Show is modeless and returns at once, so the step after it runs while CSRM21 is already
        ' on screen, not after the screen closes.
        frm.Show()
        ' From here the link stays disabled until something sets Enabled back to True. This is
        ' what keeps this menu from opening a second CSRM21.
        NavCSRM21.Enabled = False
    End Sub

    ''' <summary>
    ''' CSR088 uses the same four-argument ReportViewerForm call as the inventory book reports.
    ''' Adding a similar report link means supplying a code, a new report object, a new Hashtable
    ''' and a title.
    ''' </summary>
    Private Sub NavCSR088_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR088.LinkClicked
        Dim frm As New ReportViewerForm("CSR088", New CSR088_Report, New Hashtable, "[CSR088] SCRAP BY MACHINE REPORT")
        frm.Show()
    End Sub

    ''' <summary>
    ''' The CSB001 to CSB007 handlers form one booking-rate group. Each builds its own report class
    ''' and none of them touches another link's Enabled state.
    ''' </summary>
    Private Sub NavCSB001_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSB001.LinkClicked
        Dim frm As New ReportViewerForm("CSB001", New CSB001_Report, New Hashtable, "[CSB001] BOOK RATE BY PAYMENT DATE REPORT")
        frm.Show()
    End Sub

    ''' <summary>
    ''' CSB002 differs from CSB001 only in report class and title. The viewer form receives both
    ''' through its constructor arguments.
    ''' </summary>
    Private Sub NavCSB002_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSB002.LinkClicked
        Dim frm As New ReportViewerForm("CSB002", New CSB002_Report, New Hashtable, "[CSB002] BOOK RATE BY PURCHASE ORDER REPORT")
        frm.Show()
    End Sub

    Private Sub NavCSB003_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSB003.LinkClicked
        ' The title is passed as written and does not have to end in "REPORT", as this one shows.
        ' Only the bracketed code at its front follows a fixed form across these handlers.
        Dim frm As New ReportViewerForm("CSB003", New CSB003_Report, New Hashtable, "[CSB003] STATEMENT OF OUTSTANDING TRANSACTION")
        frm.Show()
    End Sub

    ''' <summary>
    ''' CSB004 works like its neighbours. A fresh report object per click means two CSB004 viewers
    ''' never share one instance.
    ''' </summary>
    Private Sub NavCSB004_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSB004.LinkClicked
        Dim frm As New ReportViewerForm("CSB004", New CSB004_Report, New Hashtable, "[CSB004] BOOK REPORT BY BOOK DATE")
        frm.Show()
    End Sub

    ''' <summary>
    ''' CSB005 is opened the same way as the other booking reports, with its own report class and a
    ''' new empty Hashtable.
    ''' </summary>
    Private Sub NavCSB005_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSB005.LinkClicked
        Dim frm As New ReportViewerForm("CSB005", New CSB005_Report, New Hashtable, "[CSB005] REMAINING P/O WITHOUT RATE BOOKING")
        frm.Show()
    End Sub

    ''' <summary>
    ''' CSB006 and CSB007 are separate report classes with separate links, even though both titles
    ''' describe booking rate balances.
    ''' </summary>
    Private Sub NavCSB006_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSB006.LinkClicked
        Dim frm As New ReportViewerForm("CSB006", New CSB006_Report, New Hashtable, "[CSB006] BOOKING RATE BALANCE REPORT")
        frm.Show()
    End Sub

    Private Sub NavCSB007_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSB007.LinkClicked
        Dim frm As New ReportViewerForm("CSB007", New CSB007_Report, New Hashtable, "[CSB007] BOOKING RATE BALANCE UNTILL PRESENT REPORT")
        frm.Show()
    End Sub

    'Inventory
    Private Sub NavCSA001_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSA001.LinkClicked
        ' The mother coil reports (CSA001 to CSA004) and the finished goods reports (CSA005 to
        ' CSA008) form matching IN, USE, REMAIN and BALANCE sets. Each one is a separate report
        ' class opened with an empty Hashtable.
        Dim frm As New ReportViewerForm("CSA001", New CSA001_Report, New Hashtable, "[CSA001] MOTHER COIL STOCK IN REPORT")
        ' Show is called with no owner argument here, as with every viewer in this file, so the
        ' new viewer is not set as an owned form of this menu.
        frm.Show()
    End Sub

    ''' <summary>
    ''' The USE report is the second of the four mother coil reports and is opened with the same
    ''' arguments pattern as CSA001.
    ''' </summary>
    Private Sub NavCSA002_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSA002.LinkClicked
        Dim frm As New ReportViewerForm("CSA002", New CSA002_Report, New Hashtable, "[CSA002] MOTHER COIL STOCK USE REPORT")
        frm.Show()
    End Sub

    ''' <summary>
    ''' The REMAIN viewer stays repeatable like the rest of the CSA set, so this handler has no
    ''' disable step.
    ''' </summary>
    Private Sub NavCSA003_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSA003.LinkClicked
        Dim frm As New ReportViewerForm("CSA003", New CSA003_Report, New Hashtable, "[CSA003] MOTHER COIL STOCK REMAIN REPORT")
        frm.Show()
    End Sub

    ''' <summary>
    ''' CSA004 closes the mother coil set. Its finished goods counterpart is CSA008 below.
    ''' </summary>
    Private Sub NavCSA004_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSA004.LinkClicked
        Dim frm As New ReportViewerForm("CSA004", New CSA004_Report, New Hashtable, "[CSA004] MOTHER COIL STOCK BALANCE REPORT")
        frm.Show()
    End Sub

    ''' <summary>
    ''' The finished goods set starts here, in the same IN, USE, REMAIN, BALANCE order as the mother
    ''' coil set, each with its own report class.
    ''' </summary>
    Private Sub NavCSA005_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSA005.LinkClicked
        Dim frm As New ReportViewerForm("CSA005", New CSA005_Report, New Hashtable, "[CSA005] FINISH GOODS STOCK IN REPORT")
        frm.Show()
    End Sub

    ''' <summary>
    ''' The finished goods USE report is CSA006_Report, separate from the mother coil USE report
    ''' CSA002_Report.
    ''' </summary>
    Private Sub NavCSA006_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSA006.LinkClicked
        Dim frm As New ReportViewerForm("CSA006", New CSA006_Report, New Hashtable, "[CSA006] FINISH GOODS STOCK USE REPORT")
        frm.Show()
    End Sub

    ''' <summary>
    ''' CSA007 follows the same viewer pattern. Its title and code keep the shared bracket form.
    ''' </summary>
    Private Sub NavCSA007_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSA007.LinkClicked
        Dim frm As New ReportViewerForm("CSA007", New CSA007_Report, New Hashtable, "[CSA007] FINISH GOODS STOCK REMAIN REPORT")
        frm.Show()
    End Sub

    ''' <summary>
    ''' CSA008 ends the finished goods set of four viewers.
    ''' </summary>
    Private Sub NavCSA008_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSA008.LinkClicked
        Dim frm As New ReportViewerForm("CSA008", New CSA008_Report, New Hashtable, "[CSA008] FINISH GOODS STOCK BALANCE REPORT")
        frm.Show()
    End Sub

    ''' <summary>
    ''' CSINC sits among the inventory report links but opens a work screen. Unlike the CSA viewers
    ''' around it, it disables its own link after opening.
    ''' </summary>
    Private Sub NavCSINC_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSINC.LinkClicked
        ' This uses the same one-instance pattern as CSRM21: create, show, then disable the link,
        ' in that order.
        Dim FRM As New CSINC
        FRM.Show()
        NavCSINC.Enabled = False
    End Sub

    ''' <summary>
    ''' CSA009, CSA010 and CSA011 give summary books for mother coil, finished goods and scrap. Each
    ''' has its own report class and stays repeatable.
    ''' </summary>
    Private Sub NavCSA009_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSA009.LinkClicked
        Dim frm As New ReportViewerForm("CSA009", New CSA009_Report, New Hashtable, "[CSA009] MOTHER COIL INVENTORY BOOK SUMMARY REPORT")
        frm.Show()
    End Sub

    Private Sub NavCSA010_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSA010.LinkClicked
        Dim frm As New ReportViewerForm("CSA010", New CSA010_Report, New Hashtable, "[CSA010] FINISHED GOOD INVENTORY BOOK SUMMARY REPORT")
        frm.Show()
    End Sub

    ''' <summary>
    ''' The scrap summary uses CSA011_Report. The scrap balance just below uses CSA012_Report, so
    ''' they are two separate report objects.
    ''' </summary>
    Private Sub NavCSA011_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSA011.LinkClicked
        Dim frm As New ReportViewerForm("CSA011", New CSA011_Report, New Hashtable, "[CSA011] SCRAP INVENTORY BOOK SUMMARY REPORT")
        frm.Show()
    End Sub

    Private Sub NavCSA012_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSA012.LinkClicked
        Dim frm As New ReportViewerForm("CSA012", New CSA012_Report, New Hashtable, "[CSA012] SCRAP STOCK BALANCE")
        frm.Show()
    End Sub

    ''' <summary>
    ''' CSA013 is opened like the other CSA viewers and ends the inventory report group.
    ''' </summary>
    Private Sub NavCSA013_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSA013.LinkClicked
        Dim frm As New ReportViewerForm("CSA013", New CSA013_Report, New Hashtable, "[CSA013] STOCK BALANCE REPORT")
        frm.Show()
    End Sub

    'Outsource
    Private Sub NavCSCTO_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSCTO.LinkClicked
        ' The outsource screens CSCTO and CSPAO each limit themselves to one copy through their
        ' own link's Enabled flag.
        Dim frm As New CSCTO
        frm.Show()
        NavCSCTO.Enabled = False
    End Sub

    ''' <summary>
    ''' Disabling NavCSPAO does not affect NavCSCTO. Each flag guards only its own screen.
    ''' </summary>
    Private Sub NavCSPAO_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSPAO.LinkClicked
        Dim frm As New CSPAO
        frm.Show()
        NavCSPAO.Enabled = False
    End Sub

    'Price
    Private Sub NavCSCTR_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSCTR.LinkClicked
        ' The price screens CSCTR, CSCTR2, CSCTR_S, CSCTR_UNP and CSCTR_UNP2 are five separate
        ' classes, each guarded by its own link.
        Dim frm As New CSCTR
        frm.Show()
        NavCSCTR.Enabled = False
    End Sub

    ''' <summary>
    ''' CSCTR2 is its own class, so having CSCTR open does not stop CSCTR2 from opening.
    ''' </summary>
    Private Sub NavCSCTR2_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSCTR2.LinkClicked
        Dim frm As New CSCTR2
        frm.Show()
        NavCSCTR2.Enabled = False
    End Sub

    Private Sub NavCSCTRS_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSCTRS.LinkClicked
        ' The link is named NavCSCTRS but the form class is CSCTR_S, so trace this screen by the
        ' class name.
        Dim frm As New CSCTR_S
        frm.Show()
        NavCSCTRS.Enabled = False
    End Sub

    ''' <summary>
    ''' CSCTR_UNP and CSCTR_UNP2 below are separate forms. Opening one leaves the other's link
    ''' enabled.
    ''' </summary>
    Private Sub NavCSCTR_UNP_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSCTR_UNP.LinkClicked
        Dim frm As New CSCTR_UNP
        frm.Show()
        NavCSCTR_UNP.Enabled = False
    End Sub

    Private Sub NavCSCTR_UNP2_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSCTR_UNP2.LinkClicked
        Dim frm As New CSCTR_UNP2
        frm.Show()
        NavCSCTR_UNP2.Enabled = False
    End Sub

    ''' <summary>
    ''' CSPAR and CSPAR2 follow the same split: two classes, two links, two independent Enabled
    ''' flags.
    ''' </summary>
    Private Sub NavCSPAR_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSPAR.LinkClicked
        Dim frm As New CSPAR
        frm.Show()
        NavCSPAR.Enabled = False
    End Sub

    Private Sub NavCSPAR2_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSPAR2.LinkClicked
        Dim frm As New CSPAR2
        frm.Show()
        NavCSPAR2.Enabled = False
    End Sub

    'Other
    Private Sub NavCSPLAN_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSPLAN.LinkClicked
        ' NavCSPLAN opens the class CS_PLAN, which has an underscore the link name lacks, so
        ' search for the screen by its class name.
        Dim FRM As New CS_PLAN
        FRM.Show()
        NavCSPLAN.Enabled = False
    End Sub

    ''' <summary>
    ''' CSPP is opened the same way. The link stays disabled after the first open.
    ''' </summary>
    Private Sub NavCSPP_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSPP.LinkClicked
        Dim frm As New CSPP
        frm.Show()
        NavCSPP.Enabled = False
    End Sub

    'Stock Control
    Private Sub NavCSR038_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR038.LinkClicked
        ' CSR038 is a stock control work screen and, unlike the CSR-coded report viewers further
        ' down, uses a dedicated form class.
        Dim frm As New CSR038
        frm.Show()
        NavCSR038.Enabled = False
    End Sub

    ''' <summary>
    ''' CSR030 and its lettered variants B to F are six separate screens. Each handler creates its
    ''' own class and disables only its own link.
    ''' </summary>
    Private Sub NavCSR030_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR030.LinkClicked
        Dim frm As New CSR030
        frm.Show()
        NavCSR030.Enabled = False
    End Sub

    ''' <summary>
    ''' CSR030B is independent of CSR030, so both can be open at the same time.
    ''' </summary>
    Private Sub NavCSR030B_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR030B.LinkClicked
        Dim frm As New CSR030B
        frm.Show()
        NavCSR030B.Enabled = False
    End Sub

    Private Sub NavCSR030C_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR030C.LinkClicked
        Dim frm As New CSR030C
        frm.Show()
        NavCSR030C.Enabled = False
    End Sub

    Private Sub NavCSR030D_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR030D.LinkClicked
        Dim frm As New CSR030D
        frm.Show()
        NavCSR030D.Enabled = False
    End Sub

    ''' <summary>
    ''' CSR030E follows the same create, show, disable order as the other CSR030 variants.
    ''' </summary>
    Private Sub NavCSR030E_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR030E.LinkClicked
        Dim frm As New CSR030E
        frm.Show()
        NavCSR030E.Enabled = False
    End Sub

    Private Sub NavCSR030F_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR030F.LinkClicked
        Dim frm As New CSR030F
        frm.Show()
        NavCSR030F.Enabled = False
    End Sub

    Private Sub NavCSPM_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSPM.LinkClicked
        ' CSPM and its two Excel variants are separate classes with separate links, so each can be
        ' opened once from this menu.
        Dim FRM As New CSPM
        FRM.Show()
        NavCSPM.Enabled = False
    End Sub

    Private Sub NavCSPM_Excel_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSPM_Excel.LinkClicked
        ' The link is spelled NavCSPM_Excel and the class CSPM_EXCEL. Visual Basic names are not
        ' case sensitive, so both spellings resolve as written.
        Dim frm As New CSPM_EXCEL
        frm.Show()
        NavCSPM_Excel.Enabled = False
    End Sub

    Private Sub NavCSPM_EXCEL2_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSPM_EXCEL2.LinkClicked
        ' CSPM_EXCEL2 is a third class alongside CSPM and CSPM_EXCEL, with its own guard.
        Dim frm As New CSPM_EXCEL2
        frm.Show()
        NavCSPM_EXCEL2.Enabled = False
    End Sub

    Private Sub NavCSRM34_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs)
        Dim frm As New ReportViewerForm("CSRM34", New CSRM34_Report, New Hashtable, "[CSRM34] PRODUCTIVITY REPORT TYPE I")
        frm.Show()
    End Sub

    Private Sub NavCSRM35_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs)
        Dim frm As New ReportViewerForm("CSRM35", New CSRM35_Report, New Hashtable, "[CSRM35] PRODUCTIVITY REPORT TYPE II")
        frm.Show()
    End Sub

    'Cut Plan 3.5
    Private Sub NavCSCPO_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSCPO.LinkClicked
        ' CSCPO is the cut plan screen. Its link stays disabled after the first click.
        Dim frm As New CSCPO
        frm.Show()
        NavCSCPO.Enabled = False
    End Sub

    'Side Scrap Movement 3.6
    Private Sub NavCSSOS_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSSOS.LinkClicked
        ' The link NavCSSOS opens the form class CSSMOS. The names differ, so look up this screen
        ' by the class name.
        Dim frm As New CSSMOS
        frm.Show()
        NavCSSOS.Enabled = False
    End Sub

    ''' <summary>
    ''' CSP08 and CSP08D are separate classes, so the D screen has its own link and its own disable
    ''' step.
    ''' </summary>
    Private Sub NavCSP08_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSP08.LinkClicked
        Dim frm As New CSP08
        frm.Show()
        NavCSP08.Enabled = False
    End Sub

    Private Sub NavCSP08D_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSP08D.LinkClicked
        Dim frm As New CSP08D
        frm.Show()
        NavCSP08D.Enabled = False
    End Sub

    ''' <summary>
    ''' Here the link name NavCSSMOS2 matches its class CSSMOS2, unlike NavCSSOS above, which opens
    ''' CSSMOS.
    ''' </summary>
    Private Sub NavCSSMOS2_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSSMOS2.LinkClicked
        Dim frm As New CSSMOS2
        frm.Show()
        NavCSSMOS2.Enabled = False
    End Sub

    'Scrap Dep Out 3.7
    Private Sub NavCSSMDO_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSSMDO.LinkClicked
        ' Each screen in this group disables only its own link. Opening CSSMDO leaves CSSMDO2,
        ' CSSMDO3, CSSMDO4 and the transfer screens available.
        Dim frm As New CSSMDO
        frm.Show()
        NavCSSMDO.Enabled = False
    End Sub

    ''' <summary>
    ''' CSSMTM sits between the CSSMDO screens but is its own class with its own guard.
    ''' </summary>
    Private Sub NavCSSMTM_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSSMTM.LinkClicked
        Dim frm As New CSSMTM
        frm.Show()
        NavCSSMTM.Enabled = False
    End Sub

    Private Sub NavCSSMDO2_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSSMDO2.LinkClicked
        Dim frm As New CSSMDO2
        frm.Show()
        NavCSSMDO2.Enabled = False
    End Sub

    Private Sub NavCSSMDO3_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSSMDO3.LinkClicked
        Dim frm As New CSSMDO3
        frm.Show()
        NavCSSMDO3.Enabled = False
    End Sub

    Private Sub NavCSSMDO4_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSSMDO4.LinkClicked
        Dim frm As New CSSMDO4
        frm.Show()
        NavCSSMDO4.Enabled = False
    End Sub

    ''' <summary>
    ''' The transfer screens CSSMTF1 and CSSMTF2 are independent. Opening one leaves the other's
    ''' link enabled.
    ''' </summary>
    Private Sub NavCSSMTF1_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSSMTF1.LinkClicked
        Dim frm As New CSSMTF1
        frm.Show()
        NavCSSMTF1.Enabled = False
    End Sub

    Private Sub NavCSSMTF2_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSSMTF2.LinkClicked
        Dim frm As New CSSMTF2
        frm.Show()
        NavCSSMTF2.Enabled = False
    End Sub

    'Stock Adjust 3.8
    Private Sub NavCSSA_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSSA.LinkClicked
        ' CSSA and CSSAR under stock adjust follow the same one-copy pattern through their own
        ' links.
        Dim frm As New CSSA
        frm.Show()
        NavCSSA.Enabled = False
    End Sub

    Private Sub NavCSSAR_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSSAR.LinkClicked
        Dim frm As New CSSAR
        frm.Show()
        NavCSSAR.Enabled = False
    End Sub

    'Data Bank
    Private Sub NavCSBN_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs)
        Dim frm As New CSBN
        frm.Show()
        NavCSBN.Enabled = False
    End Sub

    'Sale
    Private Sub NavCSPO_SALE_CLOSE_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSPO_SALE_CLOSE.LinkClicked
        ' CSPO_SALE_CLOSE opens as a work screen and disables NavCSPO_SALE_CLOSE, so a second copy
        ' cannot be started from this menu.
        Dim frm As New CSPO_SALE_CLOSE
        frm.Show()
        NavCSPO_SALE_CLOSE.Enabled = False
    End Sub

    ''' <summary>
    ''' CSSM001 follows the same pattern under the sale group.
    ''' </summary>
    Private Sub NavCSSM001_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSSM001.LinkClicked
        Dim frm As New CSSM001
        frm.Show()
        NavCSSM001.Enabled = False
    End Sub

    'Packing 9.1
    Private Sub NavCSP29_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSP29.LinkClicked
        ' The packing screens CSP29 and CSP30 each disable only their own link.
        Dim frm As New CSP29
        frm.Show()
        NavCSP29.Enabled = False
    End Sub

    Private Sub NavCSP30_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSP30.LinkClicked
        Dim frm As New CSP30
        frm.Show()
        NavCSP30.Enabled = False
    End Sub

    'Pricing 9.2
    Private Sub NavCSPD_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSPD.LinkClicked
        ' The MainMenu class has its own NavCSPD handler that opens CSPD in the same way. Each
        ' menu disables its own link, so opening CSPD from one menu does not disable the link on
        ' the other.
        Dim frm As New CSPD
        frm.Show()
        NavCSPD.Enabled = False
    End Sub

    ''' <summary>
    ''' CSP12 and CSP24 below are separate pricing screens with separate guards.
    ''' </summary>
    Private Sub NavCSP12_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSP12.LinkClicked
        Dim frm As New CSP12
        frm.Show()
        NavCSP12.Enabled = False
    End Sub

    Private Sub NavCSP24_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSP24.LinkClicked
        Dim frm As New CSP24
        frm.Show()
        NavCSP24.Enabled = False
    End Sub

    'Scrap Sale
    Private Sub NavCSRM20_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM20.LinkClicked
        ' CSRM20 is a work screen and is disabled after opening. The scrap sale report links after
        ' it stay repeatable.
        Dim frm As New CSRM20
        frm.Show()
        NavCSRM20.Enabled = False
    End Sub

    ''' <summary>
    ''' CSR087 returns to the viewer pattern, with a fresh report object and Hashtable on each
    ''' click.
    ''' </summary>
    Private Sub NavCSR087_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR087.LinkClicked
        Dim frm As New ReportViewerForm("CSR087", New CSR087_Report, New Hashtable, "[CSR087] D/O MASTER SHEET REPORT")
        frm.Show()
    End Sub

    ''' <summary>
    ''' CSR063_01 to CSR063_06 are one viewer per grouping of D/O data. Each grouping has its own
    ''' report class rather than a parameter in the shared Hashtable.
    ''' </summary>
    Private Sub NavCSR063_01_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR063_01.LinkClicked
        Dim frm As New ReportViewerForm("CSR063_01", New CSR063_01_Report, New Hashtable, "[CSR063_01] D/O REPORT BY MONTH")
        frm.Show()
    End Sub

    ''' <summary>
    ''' The table passed here is empty, so the customer grouping cannot come from it. It comes from
    ''' the separate CSR063_02_Report class.
    ''' </summary>
    Private Sub NavCSR063_02_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR063_02.LinkClicked
        Dim frm As New ReportViewerForm("CSR063_02", New CSR063_02_Report, New Hashtable, "[CSR063_02] D/O REPORT BY CUSTOMER")
        frm.Show()
    End Sub

    Private Sub NavCSR063_03_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR063_03.LinkClicked
        Dim frm As New ReportViewerForm("CSR063_03", New CSR063_03_Report, New Hashtable, "[CSR063_03] D/O REPORT BY MAT SPEC")
        frm.Show()
    End Sub

    Private Sub NavCSR063_04_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR063_04.LinkClicked
        Dim frm As New ReportViewerForm("CSR063_04", New CSR063_04_Report, New Hashtable, "[CSR063_04] D/O REPORT BY CUT STOCK")
        frm.Show()
    End Sub

    Private Sub NavCSR063_05_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR063_05.LinkClicked
        Dim frm As New ReportViewerForm("CSR063_05", New CSR063_05_Report, New Hashtable, "[CSR063_05] D/O REPORT BY PRICE")
        frm.Show()
    End Sub

    ''' <summary>
    ''' CSR063_06 has its own report class, even though its title resembles CSR063_02.
    ''' </summary>
    Private Sub NavCSR063_06_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR063_06.LinkClicked
        Dim frm As New ReportViewerForm("CSR063_06", New CSR063_06_Report, New Hashtable, "[CSR063_06] TEMP D/O REPORT BY CUSTOMER")
        frm.Show()
    End Sub

    Private Sub NavCSRO64_01_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRO64_01.LinkClicked
        ' From here to CSR064_05, the handler and link names spell the prefix with the letter O
        ' (NavCSRO64_...), while the report codes and classes use a zero (CSR064_...). The Handles
        ' clause binds each link by its exact spelling, so keep that spelling when renaming.
        Dim frm As New ReportViewerForm("CSR064_01", New CSR064_01_Report, New Hashtable, "[CSR064_01] SALE REPORT BY CUSTOMER")
        frm.Show()
    End Sub

    Private Sub NavCSR064_01S_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR064_01S.LinkClicked
        ' The scrap variant has its own report class and code ending in S, and it gets the same
        ' empty Hashtable as the plain report. Any difference between the two therefore lies in
        ' the report classes.
        Dim frm As New ReportViewerForm("CSR064_01S", New CSR064_01S_Report, New Hashtable, "[CSR064_01S] SALE REPORT BY CUSTOMER [SCRAP]")
        frm.Show()
    End Sub

    ''' <summary>
    ''' From here on, each plain CSR064 viewer is followed by its scrap variant ending in S, and the
    ''' two are opened from separate links.
    ''' </summary>
    Private Sub NavCSRO64_02_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRO64_02.LinkClicked
        Dim frm As New ReportViewerForm("CSR064_02", New CSR064_02_Report, New Hashtable, "[CSR064_02] SALE REPORT BY CUSTOMER 2")
        frm.Show()
    End Sub

    Private Sub NavCSR064_02S_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR064_02S.LinkClicked
        Dim frm As New ReportViewerForm("CSR064_02S", New CSR064_02S_Report, New Hashtable, "[CSR064_02S] SALE REPORT BY CUSTOMER 2 [SCRAP]")
        frm.Show()
    End Sub

    ''' <summary>
    ''' This handler is named with the letter O and handles a link also spelled with O, while its
    ''' report code uses a zero.
    ''' </summary>
    Private Sub NavCSRO64_03_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRO64_03.LinkClicked
        Dim frm As New ReportViewerForm("CSR064_03", New CSR064_03_Report, New Hashtable, "[CSR064_03] SALE REPORT BY MAT SPEC")
        frm.Show()
    End Sub

    Private Sub NavCSR064_03S_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR064_03S.LinkClicked
        Dim frm As New ReportViewerForm("CSR064_03S", New CSR064_03S_Report, New Hashtable, "[CSR064_03S] SALE REPORT BY MAT SPEC [SCRAP]")
        frm.Show()
    End Sub

    ''' <summary>
    ''' The same O and zero split applies here between the link name and the report code CSR064_04.
    ''' </summary>
    Private Sub NavCSRO64_04_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRO64_04.LinkClicked
        Dim frm As New ReportViewerForm("CSR064_04", New CSR064_04_Report, New Hashtable, "[CSR064_04] SALE REPORT BY MAT SPEC 2")
        frm.Show()
    End Sub

    Private Sub NavCSR064_04S_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR064_04S.LinkClicked
        Dim frm As New ReportViewerForm("CSR064_04S", New CSR064_04S_Report, New Hashtable, "[CSR064_04S] SALE REPORT BY MAT SPEC 2 [SCRAP]")
        frm.Show()
    End Sub

    ''' <summary>
    ''' CSR064_05 follows the plain and scrap pairing, with CSR064_05S just below it.
    ''' </summary>
    Private Sub NavCSRO64_05_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRO64_05.LinkClicked
        Dim frm As New ReportViewerForm("CSR064_05", New CSR064_05_Report, New Hashtable, "[CSR064_05] SALE REPORT BY SUPPLIER")
        frm.Show()
    End Sub

    Private Sub NavCSR064_05S_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR064_05S.LinkClicked
        Dim frm As New ReportViewerForm("CSR064_05S", New CSR064_05S_Report, New Hashtable, "[CSR064_05S] SALE REPORT BY SUPPLIER [SCRAP]")
        frm.Show()
    End Sub

    Private Sub NavCSRO64_06_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR064_06.LinkClicked
        ' The method name uses the letter O, but it handles NavCSR064_06, which is spelled with a
        ' zero. The Handles clause decides which link runs this code, not the method name.
        Dim frm As New ReportViewerForm("CSR064_06", New CSR064_06_Report, New Hashtable, "[CSR064_06] SIDE SCRAP SALE REPORT")
        frm.Show()
    End Sub

    Private Sub NavCSRO64_07_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR064_07.LinkClicked
        ' As above, the method name uses the letter O while the handled link NavCSR064_07 uses a
        ' zero.
        Dim frm As New ReportViewerForm("CSR064_07", New CSR064_07_Report, New Hashtable, "[CSR064_07] SALE REPORT BY SUPPLIER NO")
        frm.Show()
    End Sub

    ''' <summary>
    ''' CSR085 is a single sale report viewer with no scrap variant among these handlers.
    ''' </summary>
    Private Sub NavCSR085_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR085.LinkClicked
        Dim frm As New ReportViewerForm("CSR085", New CSR085_Report, New Hashtable, "[CSR085] SALE REPORT")
        frm.Show()
    End Sub

    Private Sub NavCSR086_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR086.LinkClicked
        Dim frm As New ReportViewerForm("CSR086", New CSR086_Report, New Hashtable, "[CSR086] SCRAP PROCESS LIST PROCESS")
        frm.Show()
    End Sub

    Private Sub NavCSR086_EXCEL_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR086_EXCEL.LinkClicked
        ' This link and the CSR086 report link share a code but behave differently. The report
        ' link opens a viewer with CSR086_Report and stays enabled. This link opens the CSR086
        ' form and is disabled like the other work screens.
        Dim FRM As New CSR086
        FRM.Show()
        NavCSR086_EXCEL.Enabled = False
    End Sub

    ''' <summary>
    ''' CSR070 and CSR070_S below use separate report classes. The S version's title marks it as a
    ''' summary.
    ''' </summary>
    Private Sub NavCSR070_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR070.LinkClicked
        Dim frm As New ReportViewerForm("CSR070", New CSR070_Report, New Hashtable, "[CSR070] SALE REPORT BY COMMODITY")
        frm.Show()
    End Sub

    Private Sub NavCSR070_S_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR070_S.LinkClicked
        Dim frm As New ReportViewerForm("CSR070_S", New CSR070_S_Report, New Hashtable, "[CSR070_S] SUMMARY SALE REPORT BY COMMODITY")
        frm.Show()
    End Sub
    'Quality Control
    Private Sub NavCSCHSTK1_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSCHSTK1.LinkClicked
        ' Each of the six stock-check screens has its own link and is limited on its own. Opening
        ' CSCHSTK1 does not disable CSCHSTK2 through CSCHSTK6.
        Dim FRM As New CSCHSTK1
        ' Show is modeless, so several stock-check screens can be open at once, each opened from
        ' its own link.
        FRM.Show()
        NavCSCHSTK1.Enabled = False
    End Sub

    Private Sub NavCSCHSTK2_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSCHSTK2.LinkClicked
        Dim FRM As New CSCHSTK2
        FRM.Show()
        NavCSCHSTK2.Enabled = False
    End Sub

    Private Sub NavCSCHSTK3_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSCHSTK3.LinkClicked
        Dim FRM As New CSCHSTK3
        FRM.Show()
        NavCSCHSTK3.Enabled = False
    End Sub

    Private Sub NavCSCHSTK4_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSCHSTK4.LinkClicked
        Dim FRM As New CSCHSTK4
        FRM.Show()
        NavCSCHSTK4.Enabled = False
    End Sub

    Private Sub NavCSCHSTK5_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSCHSTK5.LinkClicked
        Dim FRM As New CSCHSTK5
        FRM.Show()
        NavCSCHSTK5.Enabled = False
    End Sub

    Private Sub NavCSCHSTK6_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSCHSTK6.LinkClicked
        Dim FRM As New CSCHSTK6
        FRM.Show()
        NavCSCHSTK6.Enabled = False
    End Sub

    ''' <summary>
    ''' This handler does not disable its link, so each click opens another TALTAFEN01 window. The
    ''' same holds for every TALTAFEN handler below.
    ''' </summary>
    Private Sub NavTALTAFEN01_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavTALTAFEN01.LinkClicked
        Dim FRM As New TALTAFEN01
        FRM.Show()
    End Sub

    ''' <summary>
    ''' TALTAFEN03 can likewise be opened as many times as the link is clicked.
    ''' </summary>
    Private Sub NavTALTAFEN03_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavTALTAFEN03.LinkClicked
        Dim FRM As New TALTAFEN03
        FRM.Show()
    End Sub

    ''' <summary>
    ''' The action-named links map to numbered classes: AddMat to TALTAFEN05, AddFG to 06, AdjMat to
    ''' 07, AdjFG to 08, DelMat to 09 and DelFG to 10. Trace each screen by its class.
    ''' </summary>
    Private Sub NavAddMat_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavAddMat.LinkClicked
        Dim FRM As New TALTAFEN05
        FRM.Show()
    End Sub

    ''' <summary>
    ''' NavAddFG opens TALTAFEN06 and stays enabled afterwards.
    ''' </summary>
    Private Sub NavAddFG_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavAddFG.LinkClicked
        Dim FRM As New TALTAFEN06
        FRM.Show()
    End Sub

    ''' <summary>
    ''' NavAdjMat opens TALTAFEN07, the adjust counterpart of the add screen TALTAFEN05.
    ''' </summary>
    Private Sub NavAdjMat_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavAdjMat.LinkClicked
        Dim FRM As New TALTAFEN07
        FRM.Show()
    End Sub

    ''' <summary>
    ''' NavAdjFG opens TALTAFEN08, which pairs with TALTAFEN06 as the finished goods add screen.
    ''' </summary>
    Private Sub NavAdjFG_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavAdjFG.LinkClicked
        Dim FRM As New TALTAFEN08
        FRM.Show()
    End Sub

    ''' <summary>
    ''' NavDelMat opens TALTAFEN09. With no disable step, repeated clicks open repeated copies.
    ''' </summary>
    Private Sub NavDelMat_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavDelMat.LinkClicked
        Dim FRM As New TALTAFEN09
        FRM.Show()
    End Sub

    ''' <summary>
    ''' NavDelFG opens TALTAFEN10, the last of the mapped add, adjust and delete screens.
    ''' </summary>
    Private Sub NavDelFG_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavDelFG.LinkClicked
        Dim FRM As New TALTAFEN10
        FRM.Show()
    End Sub

End Class
