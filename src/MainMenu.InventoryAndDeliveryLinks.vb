Imports FenvoRix.CSClass
Imports FenvoRix.SubClass
Imports System.Security.Cryptography
Partial Public Class MainMenu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Every screen link below follows one pattern: create the form, show it modelessly, then
    ''' disable the link that opened it. Show returns at once, so the menu stays usable while the
    ''' screen is open. The disabled link stops this menu from opening a second copy of the same
    ''' screen.
    ''' </summary>
    Private Sub NavCSSP_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSSP.LinkClicked

        ' Show runs before the link is disabled. If creating or showing CSSP throws, the Enabled
        ' line is skipped and the link stays clickable for another try, so keep this order when
        ' adding screens.
        Dim f As New CSSP : f.Show() : NavCSSP.Enabled = False

    End Sub

    ''' <summary>
    ''' NavCSMT and NavCSSP are separate links, so opening CSMT disables only NavCSMT, and CSSP can
    ''' still be opened from its own link while CSMT is showing.
    ''' </summary>
    Private Sub NavCSMT_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSMT.LinkClicked

        ' The local f goes out of scope at End Sub, but the shown form stays open until it is
        ' closed. No field is needed to keep it alive.
        Dim f As New CSMT : f.Show() : NavCSMT.Enabled = False

    End Sub

    ''' <summary>
    ''' CSMTC differs from CSMT by one letter but is its own form with its own link. Disabling
    ''' NavCSMTC leaves NavCSMT as it was, and the reverse holds too.
    ''' </summary>
    Private Sub NavCSMTC_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSMTC.LinkClicked

        ' The handler ignores sender and e and names the link directly. Copying this line for a
        ' new screen therefore means changing three names together: the form type, the link in the
        ' Handles clause and the link whose Enabled is cleared.
        Dim f As New CSMTC : f.Show() : NavCSMTC.Enabled = False

    End Sub

    ''' <summary>
    ''' The RFR group has thirteen handlers: RFR001 through RFR012 in order, plus RFR003A. Each
    ''' follows the create, show and disable pattern with its own link.
    ''' </summary>
    Private Sub NavRFR001_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRFR001.LinkClicked

        ' Nothing in this handler sets NavRFR001.Enabled back to True. After the first click the
        ' link stays disabled, even after RFR001 is closed, unless some other code enables it
        ' again.
        Dim f As New RFR001 : f.Show() : NavRFR001.Enabled = False

    End Sub
    ''' <summary>
    ''' The Handles clause binds this method to NavRFR002 and to no other link, so one click runs
    ''' this handler alone.
    ''' </summary>
    Private Sub NavRFR002_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRFR002.LinkClicked

        ' A new RFR002 instance is created on each call, but the disabled link keeps a second
        ' click from reaching this line.
        Dim f As New RFR002 : f.Show() : NavRFR002.Enabled = False

    End Sub
    ''' <summary>
    ''' RFR003 and RFR003A each have their own handler. Editing this one has no effect on the
    ''' RFR003A link.
    ''' </summary>
    Private Sub NavRFR003_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRFR003.LinkClicked

        ' If the RFR003 constructor throws, control leaves before Show and before the Enabled
        ' line, so NavRFR003 stays clickable.
        Dim f As New RFR003 : f.Show() : NavRFR003.Enabled = False

    End Sub

    ''' <summary>
    ''' This handler comes between RFR003 and RFR004 in the file, but the order of handlers has no
    ''' effect, because each one is bound by its own Handles clause.
    ''' </summary>
    Private Sub NavRFR003A_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRFR003A.LinkClicked

        ' RFR003A is a separate form from RFR003 and has its own link. Opening one disables only
        ' its own link, so both can be open together.
        Dim f As New RFR003A : f.Show() : NavRFR003A.Enabled = False

    End Sub
    ''' <summary>
    ''' Same pattern as RFR001: one new RFR004, shown modelessly, then NavRFR004 is disabled.
    ''' </summary>
    Private Sub NavRFR004_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRFR004.LinkClicked

        ' Show returns before RFR004 is closed, so the Enabled line runs while the new form is
        ' still open.
        Dim f As New RFR004 : f.Show() : NavRFR004.Enabled = False

    End Sub
    ''' <summary>
    ''' Clicking NavRFR005 twice gives one RFR005. The first click opens it and disables the link,
    ''' and the disabled link stops the second click.
    ''' </summary>
    Private Sub NavRFR005_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRFR005.LinkClicked

        ' Only NavRFR005 is disabled here. The other RFR links keep their own state.
        Dim f As New RFR005 : f.Show() : NavRFR005.Enabled = False

    End Sub
    ''' <summary>
    ''' Same create, show and disable sequence as the other RFR handlers, this time for RFR006.
    ''' </summary>
    Private Sub NavRFR006_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRFR006.LinkClicked

        ' The form type RFR006 and the link NavRFR006 differ only by the Nav prefix. Keep that
        ' naming when adding the next RFR screen.
        Dim f As New RFR006 : f.Show() : NavRFR006.Enabled = False

    End Sub
    ''' <summary>
    ''' Same pattern, for RFR007 and its link NavRFR007.
    ''' </summary>
    Private Sub NavRFR007_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRFR007.LinkClicked

        ' f is a local variable, so the menu keeps no reference it could later use to reach this
        ' RFR007 window.
        Dim f As New RFR007 : f.Show() : NavRFR007.Enabled = False

    End Sub
    ''' <summary>
    ''' Same pattern, for RFR008 and its link NavRFR008.
    ''' </summary>
    Private Sub NavRFR008_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRFR008.LinkClicked

        ' NavRFR008 is disabled only after Show has returned without an exception.
        Dim f As New RFR008 : f.Show() : NavRFR008.Enabled = False

    End Sub
    ''' <summary>
    ''' Same pattern, for RFR009 and its link NavRFR009.
    ''' </summary>
    Private Sub NavRFR009_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRFR009.LinkClicked

        ' Both statements share one line, separated by colons. They still run in order from left
        ' to right.
        Dim f As New RFR009 : f.Show() : NavRFR009.Enabled = False

    End Sub
    ''' <summary>
    ''' Same pattern, for RFR010 and its link NavRFR010.
    ''' </summary>
    Private Sub NavRFR010_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRFR010.LinkClicked

        ' After this runs, NavRFR010 stays disabled for as long as this menu lives, unless other
        ' code enables it again.
        Dim f As New RFR010 : f.Show() : NavRFR010.Enabled = False

    End Sub
    ''' <summary>
    ''' Same pattern, for RFR011 and its link NavRFR011.
    ''' </summary>
    Private Sub NavRFR011_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRFR011.LinkClicked

        ' One click opens one RFR011 instance, and the disabled link keeps it to that one.
        Dim f As New RFR011 : f.Show() : NavRFR011.Enabled = False

    End Sub
    ''' <summary>
    ''' RFR012 is the last of the RFR handlers. The screen links continue below with CSPO.
    ''' </summary>
    Private Sub NavRFR012_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRFR012.LinkClicked

        ' Same create, show and disable order as the other RFR handlers.
        Dim f As New RFR012 : f.Show() : NavRFR012.Enabled = False

    End Sub

    ''' <summary>
    ''' CSPO opens a screen and disables its link. CSPO_CLOSE and CSPOAP below are different forms
    ''' with different links.
    ''' </summary>
    Private Sub NavCSPO_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSPO.LinkClicked

        ' This handler names its variable objForm instead of f, but the create, show and disable
        ' steps run in the same order as the other screen links.
        Dim objForm As New CSPO : objForm.Show() : NavCSPO.Enabled = False

    End Sub

    ''' <summary>
    ''' CSP01 and CSP01_SUBCON are different types. NavCSP01 opens only CSP01.
    ''' </summary>
    Private Sub NavCSP01_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSP01.LinkClicked

        ' Only NavCSP01 is disabled. The SUBCON link for CSP01 stays enabled.
        Dim f As New CSP01 : f.Show() : NavCSP01.Enabled = False

    End Sub
    ''' <summary>
    ''' CSP02 pairs with CSP02_SUBCON in the same way that CSP01 pairs with CSP01_SUBCON.
    ''' </summary>
    Private Sub NavCSP02_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSP02.LinkClicked

        ' A new CSP02 is shown, and then NavCSP02 is cleared. NavCSP02_SUBCON is untouched.
        Dim f As New CSP02 : f.Show() : NavCSP02.Enabled = False

    End Sub

    ''' <summary>
    ''' CSP01_SUBCON has its own link, separate from NavCSP01. Each click disables only the link
    ''' that was clicked, so CSP01 and CSP01_SUBCON can be open at the same time.
    ''' </summary>
    Private Sub NavCSP01_SUBCON_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSP01_SUBCON.LinkClicked

        ' NavCSP01_SUBCON is disabled after Show, in the same order as in the plain CSP01 handler.
        Dim f As New CSP01_SUBCON : f.Show() : NavCSP01_SUBCON.Enabled = False

    End Sub

    ''' <summary>
    ''' CSP02_SUBCON has its own link. Opening it leaves NavCSP02 usable.
    ''' </summary>
    Private Sub NavCSP02_SUBCON_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSP02_SUBCON.LinkClicked

        ' Show is modeless, so CSP02 and CSP02_SUBCON can be open side by side.
        Dim f As New CSP02_SUBCON : f.Show() : NavCSP02_SUBCON.Enabled = False

    End Sub

    ''' <summary>
    ''' CSPO_CLOSE is a form separate from CSPO, and its link is disabled on its own.
    ''' </summary>
    Private Sub NavCSPO_CLOSE_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSPO_CLOSE.LinkClicked

        ' If CSPO is already open and its link disabled, this click still opens CSPO_CLOSE,
        ' because the two links do not affect each other.
        Dim f As New CSPO_CLOSE : f.Show() : NavCSPO_CLOSE.Enabled = False

    End Sub

    ''' <summary>
    ''' Same pattern, for CSPOAP and its own link.
    ''' </summary>
    Private Sub NavCSPOAP_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSPOAP.LinkClicked

        ' Only NavCSPOAP is disabled. NavCSPO and NavCSPO_CLOSE keep their state.
        Dim f As New CSPOAP : f.Show() : NavCSPOAP.Enabled = False

    End Sub
    ''' <summary>
    ''' CSCTO opens from NavCSCTO. The CSCTR family below uses separate links.
    ''' </summary>
    Private Sub NavCSCTO_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSCTO.LinkClicked

        ' Same create, show and disable order as the other screen links.
        Dim f As New CSCTO : f.Show() : NavCSCTO.Enabled = False

    End Sub


    ''' <summary>
    ''' CSCTR is the base of three related forms: CSCTR, CSCTR_S and CSCTR_UNP. Each has its own
    ''' link and is disabled on its own.
    ''' </summary>
    Private Sub NavCSCTR_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSCTR.LinkClicked

        ' Disabling NavCSCTR leaves NavCSCTRS and NavCSCTR_UNP clickable.
        Dim f As New CSCTR : f.Show() : NavCSCTR.Enabled = False

    End Sub

    ''' <summary>
    ''' This handler's name matches the link, NavCSCTRS, not the form it opens.
    ''' </summary>
    Private Sub NavCSCTRS_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSCTRS.LinkClicked

        ' The link is NavCSCTRS but the form is CSCTR_S. A search for one name will not find the
        ' other, so rename both together.
        Dim f As New CSCTR_S : f.Show() : NavCSCTRS.Enabled = False

    End Sub

    ''' <summary>
    ''' CSCTR_UNP has a link with the same suffix, NavCSCTR_UNP. Here the link and form names do
    ''' line up.
    ''' </summary>
    Private Sub NavCSCTR_UNP_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSCTR_UNP.LinkClicked

        ' Same create, show and disable order as the other screen links.
        Dim f As New CSCTR_UNP : f.Show() : NavCSCTR_UNP.Enabled = False

    End Sub

    ''' <summary>
    ''' CSPAO and CSPAR below are separate forms, each with a link that is disabled on its own.
    ''' </summary>
    Private Sub NavCSPAO_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSPAO.LinkClicked

        ' A new CSPAO is shown, and then NavCSPAO is cleared.
        Dim f As New CSPAO : f.Show() : NavCSPAO.Enabled = False

    End Sub

    ''' <summary>
    ''' Same pattern, for CSPAR.
    ''' </summary>
    Private Sub NavCSPAR_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSPAR.LinkClicked

        ' Only NavCSPAR is affected. NavCSPAO keeps its own state.
        Dim f As New CSPAR : f.Show() : NavCSPAR.Enabled = False

    End Sub


    ''' <summary>
    ''' The three CSP03 handlers differ only in the suffix, which is used the same way in the form
    ''' type and in the link.
    ''' </summary>
    Private Sub NavCSP03_1_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSP03_1.LinkClicked

        ' CSP03_1, CSP03_2 and CSP03_3 each have their own link. Disabling one leaves the other
        ' two clickable.
        Dim f As New CSP03_1 : f.Show() : NavCSP03_1.Enabled = False

    End Sub
    ''' <summary>
    ''' Second of the three CSP03 handlers.
    ''' </summary>
    Private Sub NavCSP03_2_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSP03_2.LinkClicked

        ' NavCSP03_2 is disabled here. NavCSP03_1 and NavCSP03_3 keep whatever state they had.
        Dim f As New CSP03_2 : f.Show() : NavCSP03_2.Enabled = False

    End Sub
    ''' <summary>
    ''' Third of the three CSP03 handlers.
    ''' </summary>
    Private Sub NavCSP03_3_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSP03_3.LinkClicked

        ' Same create, show and disable order as its two siblings.
        Dim f As New CSP03_3 : f.Show() : NavCSP03_3.Enabled = False

    End Sub

    ''' <summary>
    ''' The CSP numbers in the file do not run in order: 12, 24, 26, 28, 14, 13, 08. Each handler is
    ''' bound by Handles, so the order does not matter.
    ''' </summary>
    Private Sub NavCSP12_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSP12.LinkClicked

        ' Same create, show and disable order as the other CSP handlers, for CSP12.
        Dim f As New CSP12 : f.Show() : NavCSP12.Enabled = False

    End Sub

    ''' <summary>
    ''' Same pattern, for CSP24.
    ''' </summary>
    Private Sub NavCSP24_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSP24.LinkClicked

        ' Only NavCSP24 is disabled.
        Dim f As New CSP24 : f.Show() : NavCSP24.Enabled = False

    End Sub
    ''' <summary>
    ''' Same pattern, for CSP26.
    ''' </summary>
    Private Sub NavCSP26_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSP26.LinkClicked

        ' Only NavCSP26 is disabled.
        Dim f As New CSP26 : f.Show() : NavCSP26.Enabled = False

    End Sub
    ''' <summary>
    ''' Same pattern, for CSP28.
    ''' </summary>
    Private Sub NavCSP28_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSP28.LinkClicked

        ' Only NavCSP28 is disabled.
        Dim f As New CSP28 : f.Show() : NavCSP28.Enabled = False

    End Sub

    ''' <summary>
    ''' CSP14 appears after CSP28 in the file, but that placement has no effect on behavior.
    ''' </summary>
    Private Sub NavCSP14_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSP14.LinkClicked

        ' Same create, show and disable order as the other CSP handlers.
        Dim f As New CSP14 : f.Show() : NavCSP14.Enabled = False

    End Sub

    ''' <summary>
    ''' CANCEL_DO follows the same screen-link pattern as the others.
    ''' </summary>
    Private Sub NavCANCEL_DO_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCANCEL_DO.LinkClicked

        ' NavCANCEL_DO is cleared only after the CANCEL_DO form has been shown.
        Dim f As New CANCEL_DO : f.Show() : NavCANCEL_DO.Enabled = False

    End Sub
    ''' <summary>
    ''' STFG and STMC are separate forms with separate links.
    ''' </summary>
    Private Sub NavSTFG_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavSTFG.LinkClicked

        ' Disabling NavSTFG has no effect on NavSTMC.
        Dim f As New STFG : f.Show() : NavSTFG.Enabled = False

    End Sub
    ''' <summary>
    ''' Same pattern, for STMC.
    ''' </summary>
    Private Sub NavSTMC_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavSTMC.LinkClicked

        ' Only NavSTMC is disabled.
        Dim f As New STMC : f.Show() : NavSTMC.Enabled = False

    End Sub

    ''' <summary>
    ''' The form type CS_PLAN has an underscore that the link name NavCSPlan lacks.
    ''' </summary>
    Private Sub NavCSPLAN_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSPlan.LinkClicked

        ' The handler is spelled NavCSPLAN but handles NavCSPlan. Visual Basic ignores case in
        ' identifiers, so both names refer to the same link, and the form opened is CS_PLAN.
        Dim f As New CS_PLAN : f.Show() : NavCSPlan.Enabled = False

    End Sub

    ''' <summary>
    ''' Same pattern, for CSPP and its link NavCSPP.
    ''' </summary>
    Private Sub NavCSPP_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSPP.LinkClicked

        ' If CSPP's constructor or Show throws, the link stays enabled.
        Dim f As New CSPP : f.Show() : NavCSPP.Enabled = False

    End Sub

    ''' <summary>
    ''' Same pattern, for CSP13.
    ''' </summary>
    Private Sub NavCSP13_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSP13.LinkClicked

        ' Only NavCSP13 is disabled.
        Dim f As New CSP13 : f.Show() : NavCSP13.Enabled = False

    End Sub

    ''' <summary>
    ''' CS_CLAIM keeps its underscore in the link name as well, NavCS_CLAIM.
    ''' </summary>
    Private Sub NavCS_CLAIM_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCS_CLAIM.LinkClicked

        ' Same create, show and disable order as the other screen links.
        Dim f As New CS_CLAIM : f.Show() : NavCS_CLAIM.Enabled = False

    End Sub

    ''' <summary>
    ''' Because link and form names differ here, a rename of CSINB does not reach this handler's
    ''' Handles clause.
    ''' </summary>
    Private Sub NavCS_INB_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCS_INB.LinkClicked

        ' The link NavCS_INB opens CSINB, and the two names differ by the underscore. The Handles
        ' clause, not the method name, is what ties this handler to the link.
        Dim f As New CSINB : f.Show() : NavCS_INB.Enabled = False

    End Sub

    ''' <summary>
    ''' CSINC has no underscore in either its form or its link name, unlike the NavCS_INB handler
    ''' just above.
    ''' </summary>
    Private Sub NavCSINC_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSINC.LinkClicked

        ' Only NavCSINC is disabled.
        Dim f As New CSINC : f.Show() : NavCSINC.Enabled = False

    End Sub

    ''' <summary>
    ''' Same pattern, for CSPM.
    ''' </summary>
    Private Sub NavCSPM_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSPM.LinkClicked

        ' Only NavCSPM is disabled.
        Dim f As New CSPM : f.Show() : NavCSPM.Enabled = False

    End Sub

    ''' <summary>
    ''' CSBP, CSBI and CSBB are three separate forms. Each has its own link, disabled on its own.
    ''' </summary>
    Private Sub NavCSBP_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSBP.LinkClicked

        ' Disabling NavCSBP leaves NavCSBI and NavCSBB clickable.
        Dim f As New CSBP : f.Show() : NavCSBP.Enabled = False

    End Sub

    ''' <summary>
    ''' Second of the three CSB handlers.
    ''' </summary>
    Private Sub NavCSBI_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSBI.LinkClicked

        ' Only NavCSBI is disabled.
        Dim f As New CSBI : f.Show() : NavCSBI.Enabled = False

    End Sub

    ''' <summary>
    ''' Third of the three CSB handlers.
    ''' </summary>
    Private Sub NavCSBB_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSBB.LinkClicked

        ' Only NavCSBB is disabled.
        Dim f As New CSBB : f.Show() : NavCSBB.Enabled = False

    End Sub

    ''' <summary>
    ''' The ReportViewerForm handlers take four arguments: a report code string, a new report
    ''' object, a new Hashtable and a window title.
    ''' </summary>
    Private Sub NavCSA001_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSA001.LinkClicked

        ' Report links differ from the screen links because the link is never disabled, so each
        ' click opens another viewer. Each viewer gets its own new CSA001_Report and its own empty
        ' Hashtable, so two open viewers never share a report instance or that table.
        Dim f As New ReportViewerForm("CSA001", New CSA001_Report, New Hashtable, "[CSA001] MOTHER COIL STOCK IN REPORT") : f.Show()

    End Sub
    ''' <summary>
    ''' Arguments are evaluated before the ReportViewerForm constructor runs. If New CSA002_Report
    ''' throws, no viewer is created and Show is never reached.
    ''' </summary>
    Private Sub NavCSA002_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSA002.LinkClicked

        ' The first argument and the bracketed code at the start of the title carry the same
        ' report code. Keep them matched when copying this line for a new report.
        Dim f As New ReportViewerForm("CSA002", New CSA002_Report, New Hashtable, "[CSA002] MOTHER COIL STOCK USE REPORT") : f.Show()

    End Sub
    ''' <summary>
    ''' CSA003 follows the same viewer pattern.
    ''' </summary>
    Private Sub NavCSA003_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSA003.LinkClicked

        ' The Hashtable passed here starts with zero entries. Nothing is added to it in this
        ' handler.
        Dim f As New ReportViewerForm("CSA003", New CSA003_Report, New Hashtable, "[CSA003] MOTHER COIL STOCK REMAIN REPORT") : f.Show()

    End Sub
    ''' <summary>
    ''' Same viewer pattern, for CSA004.
    ''' </summary>
    Private Sub NavCSA004_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSA004.LinkClicked

        ' Each click builds a fresh CSA004_Report, so every open viewer works with its own report
        ' instance.
        Dim f As New ReportViewerForm("CSA004", New CSA004_Report, New Hashtable, "[CSA004] MOTHER COIL STOCK BALANCE REPORT") : f.Show()

    End Sub
    ''' <summary>
    ''' CSA005 through CSA008 repeat the stock in, use, remain and balance titles of CSA001 through
    ''' CSA004, this time with FINISH GOODS in place of MOTHER COIL.
    ''' </summary>
    Private Sub NavCSA005_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSA005.LinkClicked

        ' There is no Enabled line, so this link stays clickable after the viewer opens.
        Dim f As New ReportViewerForm("CSA005", New CSA005_Report, New Hashtable, "[CSA005] FINISH GOODS STOCK IN REPORT") : f.Show()

    End Sub
    ''' <summary>
    ''' Same viewer pattern, for CSA006.
    ''' </summary>
    Private Sub NavCSA006_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSA006.LinkClicked

        ' The title's bracketed code, CSA006, matches the first argument.
        Dim f As New ReportViewerForm("CSA006", New CSA006_Report, New Hashtable, "[CSA006] FINISH GOODS STOCK USE REPORT") : f.Show()

    End Sub
    ''' <summary>
    ''' Same viewer pattern, for CSA007.
    ''' </summary>
    Private Sub NavCSA007_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSA007.LinkClicked

        ' A new viewer opens on every click, and none of them replaces an earlier one.
        Dim f As New ReportViewerForm("CSA007", New CSA007_Report, New Hashtable, "[CSA007] FINISH GOODS STOCK REMAIN REPORT") : f.Show()

    End Sub
    ''' <summary>
    ''' Same viewer pattern, for CSA008.
    ''' </summary>
    Private Sub NavCSA008_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSA008.LinkClicked

        ' The code string and the bracketed title code are both CSA008.
        Dim f As New ReportViewerForm("CSA008", New CSA008_Report, New Hashtable, "[CSA008] FINISH GOODS STOCK BALANCE REPORT") : f.Show()

    End Sub
    ''' <summary>
    ''' CSA009 pairs with CSA010 just below. Their titles name mother coil and finished goods.
    ''' </summary>
    Private Sub NavCSA009_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSA009.LinkClicked

        ' CSA009 and CSA010 are the inventory book summaries for mother coil and finished goods.
        ' Like the other CSA links, they open a new viewer on every click.
        Dim f As New ReportViewerForm("CSA009", New CSA009_Report, New Hashtable, "[CSA009] MOTHER COIL INVENTORY BOOK SUMMARY REPORT") : f.Show()

    End Sub
    ''' <summary>
    ''' CSA010 is the last CSA report link.
    ''' </summary>
    Private Sub NavCSA010_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSA010.LinkClicked

        ' The title spells FINISHED GOOD, unlike the FINISH GOODS titles of CSA005 through CSA008.
        ' Matching on title text would have to allow for that difference.
        Dim f As New ReportViewerForm("CSA010", New CSA010_Report, New Hashtable, "[CSA010] FINISHED GOOD INVENTORY BOOK SUMMARY REPORT") : f.Show()

    End Sub

    ''' <summary>
    ''' From here on the CSR links open their own forms, one per link.
    ''' </summary>
    Private Sub NavCSR001_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR001.LinkClicked

        ' Unlike the CSA links above, the CSR links from here open their own forms and disable the
        ' link that was clicked. Only CSR063_01 at the end goes through ReportViewerForm.
        Dim f As New CSR001 : f.Show() : NavCSR001.Enabled = False

    End Sub

    ''' <summary>
    ''' CSR001A, CSR001B and CSR001C are separate from CSR001. Each has its own link.
    ''' </summary>
    Private Sub NavCSR001A_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR001A.LinkClicked

        ' Disabling NavCSR001A leaves NavCSR001 and the B and C links enabled.
        Dim f As New CSR001A : f.Show() : NavCSR001A.Enabled = False

    End Sub

    ''' <summary>
    ''' Same pattern, for CSR001B.
    ''' </summary>
    Private Sub NavCSR001B_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR001B.LinkClicked

        ' Only NavCSR001B is disabled.
        Dim f As New CSR001B : f.Show() : NavCSR001B.Enabled = False

    End Sub

    ''' <summary>
    ''' Same pattern, for CSR001C.
    ''' </summary>
    Private Sub NavCSR001C_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR001C.LinkClicked

        ' Only NavCSR001C is disabled.
        Dim f As New CSR001C : f.Show() : NavCSR001C.Enabled = False

    End Sub

    ''' <summary>
    ''' CSR002 follows CSR001C in the file. There is no CSR003 or CSR004 handler here.
    ''' </summary>
    Private Sub NavCSR002_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR002.LinkClicked

        ' Same create, show and disable order as the other CSR handlers.
        Dim f As New CSR002 : f.Show() : NavCSR002.Enabled = False

    End Sub

    ''' <summary>
    ''' CSR005 comes with A and B variants, each handled separately.
    ''' </summary>
    Private Sub NavCSR005_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR005.LinkClicked

        ' Only NavCSR005 is disabled. The A and B links keep their state.
        Dim f As New CSR005 : f.Show() : NavCSR005.Enabled = False

    End Sub

    ''' <summary>
    ''' Same pattern, for CSR005A.
    ''' </summary>
    Private Sub NavCSR005A_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR005A.LinkClicked

        ' Only NavCSR005A is disabled.
        Dim f As New CSR005A : f.Show() : NavCSR005A.Enabled = False

    End Sub

    ''' <summary>
    ''' Same pattern, for CSR005B.
    ''' </summary>
    Private Sub NavCSR005B_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR005B.LinkClicked

        ' Only NavCSR005B is disabled.
        Dim f As New CSR005B : f.Show() : NavCSR005B.Enabled = False

    End Sub

    ''' <summary>
    ''' CSR007 has one variant, CSR007A, just below.
    ''' </summary>
    Private Sub NavCSR007_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR007.LinkClicked

        ' Same create, show and disable order as the other CSR handlers.
        Dim f As New CSR007 : f.Show() : NavCSR007.Enabled = False

    End Sub

    ''' <summary>
    ''' Same pattern, for CSR007A.
    ''' </summary>
    Private Sub NavCSR007A_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR007A.LinkClicked

        ' Only NavCSR007A is disabled.
        Dim f As New CSR007A : f.Show() : NavCSR007A.Enabled = False

    End Sub

    ''' <summary>
    ''' CSR033 and CSR034 come before CSR030 in the file, but the order has no effect.
    ''' </summary>
    Private Sub NavCSR033_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR033.LinkClicked

        ' Same create, show and disable order as the other CSR handlers.
        Dim f As New CSR033 : f.Show() : NavCSR033.Enabled = False

    End Sub

    ''' <summary>
    ''' Same pattern, for CSR034.
    ''' </summary>
    Private Sub NavCSR034_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR034.LinkClicked

        ' Only NavCSR034 is disabled.
        Dim f As New CSR034 : f.Show() : NavCSR034.Enabled = False

    End Sub

    ''' <summary>
    ''' CSR030 has variants B through F below. There is no CSR030A handler.
    ''' </summary>
    Private Sub NavCSR030_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR030.LinkClicked

        ' Disabling NavCSR030 leaves all five lettered CSR030 links clickable.
        Dim f As New CSR030 : f.Show() : NavCSR030.Enabled = False

    End Sub

    ''' <summary>
    ''' Same pattern, for CSR030B.
    ''' </summary>
    Private Sub NavCSR030B_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR030B.LinkClicked

        ' Only NavCSR030B is disabled.
        Dim f As New CSR030B : f.Show() : NavCSR030B.Enabled = False

    End Sub

    ''' <summary>
    ''' Same pattern, for CSR030C.
    ''' </summary>
    Private Sub NavCSR030C_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR030C.LinkClicked

        ' Only NavCSR030C is disabled.
        Dim f As New CSR030C : f.Show() : NavCSR030C.Enabled = False

    End Sub

    ''' <summary>
    ''' Same pattern, for CSR030D.
    ''' </summary>
    Private Sub NavCSR030D_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR030D.LinkClicked

        ' Only NavCSR030D is disabled.
        Dim f As New CSR030D : f.Show() : NavCSR030D.Enabled = False

    End Sub

    ''' <summary>
    ''' Same pattern, for CSR030E.
    ''' </summary>
    Private Sub NavCSR030E_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR030E.LinkClicked

        ' Only NavCSR030E is disabled.
        Dim f As New CSR030E : f.Show() : NavCSR030E.Enabled = False

    End Sub

    ''' <summary>
    ''' Same pattern, for CSR030F, the last of the CSR030 variants.
    ''' </summary>
    Private Sub NavCSR030F_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR030F.LinkClicked

        ' Only NavCSR030F is disabled.
        Dim f As New CSR030F : f.Show() : NavCSR030F.Enabled = False

    End Sub

    ''' <summary>
    ''' CSR038 is the last CSR screen link before the CSRM group.
    ''' </summary>
    Private Sub NavCSR038_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR038.LinkClicked

        ' Same create, show and disable order as the other CSR handlers.
        Dim f As New CSR038 : f.Show() : NavCSR038.Enabled = False

    End Sub

    ''' <summary>
    ''' The CSRM links from CSRM01 to CSRM24 open their own forms and are disabled once used. The
    ''' numbers skip, so there is no CSRM04, CSRM05, CSRM09, CSRM10, CSRM14 or CSRM15 link here.
    ''' </summary>
    Private Sub NavCSRM01_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM01.LinkClicked

        ' Only NavCSRM01 is disabled.
        Dim f As New CSRM01 : f.Show() : NavCSRM01.Enabled = False

    End Sub
    ''' <summary>
    ''' Same pattern, for CSRM02.
    ''' </summary>
    Private Sub NavCSRM02_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM02.LinkClicked

        ' Only NavCSRM02 is disabled.
        Dim f As New CSRM02 : f.Show() : NavCSRM02.Enabled = False

    End Sub

    ''' <summary>
    ''' Same pattern, for CSRM03.
    ''' </summary>
    Private Sub NavCSRM03_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM03.LinkClicked

        ' Only NavCSRM03 is disabled.
        Dim f As New CSRM03 : f.Show() : NavCSRM03.Enabled = False

    End Sub

    ''' <summary>
    ''' CSRM06 follows CSRM03 directly, because the numbers skip as described above.
    ''' </summary>
    Private Sub NavCSRM06_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM06.LinkClicked

        ' Only NavCSRM06 is disabled.
        Dim f As New CSRM06 : f.Show() : NavCSRM06.Enabled = False

    End Sub

    ''' <summary>
    ''' Same pattern, for CSRM07.
    ''' </summary>
    Private Sub NavCSRM07_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM07.LinkClicked

        ' Only NavCSRM07 is disabled.
        Dim f As New CSRM07 : f.Show() : NavCSRM07.Enabled = False

    End Sub

    ''' <summary>
    ''' Same pattern, for CSRM08.
    ''' </summary>
    Private Sub NavCSRM08_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM08.LinkClicked

        ' Only NavCSRM08 is disabled.
        Dim f As New CSRM08 : f.Show() : NavCSRM08.Enabled = False

    End Sub

    ''' <summary>
    ''' CSRM11 follows CSRM08 directly.
    ''' </summary>
    Private Sub NavCSRM11_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM11.LinkClicked

        ' Only NavCSRM11 is disabled.
        Dim f As New CSRM11 : f.Show() : NavCSRM11.Enabled = False

    End Sub

    ''' <summary>
    ''' Same pattern, for CSRM12.
    ''' </summary>
    Private Sub NavCSRM12_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM12.LinkClicked

        ' Only NavCSRM12 is disabled.
        Dim f As New CSRM12 : f.Show() : NavCSRM12.Enabled = False

    End Sub

    ''' <summary>
    ''' Same pattern, for CSRM13.
    ''' </summary>
    Private Sub NavCSRM13_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM13.LinkClicked

        ' Only NavCSRM13 is disabled.
        Dim f As New CSRM13 : f.Show() : NavCSRM13.Enabled = False

    End Sub

    ''' <summary>
    ''' CSRM16 follows CSRM13 directly.
    ''' </summary>
    Private Sub NavCSRM16_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM16.LinkClicked

        ' Only NavCSRM16 is disabled.
        Dim f As New CSRM16 : f.Show() : NavCSRM16.Enabled = False

    End Sub

    ''' <summary>
    ''' Same pattern, for CSRM17.
    ''' </summary>
    Private Sub NavCSRM17_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM17.LinkClicked

        ' Only NavCSRM17 is disabled.
        Dim f As New CSRM17 : f.Show() : NavCSRM17.Enabled = False

    End Sub

    ''' <summary>
    ''' Same pattern, for CSRM18.
    ''' </summary>
    Private Sub NavCSRM18_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM18.LinkClicked

        ' Only NavCSRM18 is disabled.
        Dim f As New CSRM18 : f.Show() : NavCSRM18.Enabled = False

    End Sub
    ''' <summary>
    ''' Same pattern, for CSRM19.
    ''' </summary>
    Private Sub NavCSRM19_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM19.LinkClicked

        ' Only NavCSRM19 is disabled.
        Dim f As New CSRM19 : f.Show() : NavCSRM19.Enabled = False

    End Sub

    ''' <summary>
    ''' Same pattern, for CSRM20.
    ''' </summary>
    Private Sub NavCSRM20_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM20.LinkClicked

        ' Only NavCSRM20 is disabled.
        Dim f As New CSRM20 : f.Show() : NavCSRM20.Enabled = False

    End Sub

    ''' <summary>
    ''' Same pattern, for CSRM21.
    ''' </summary>
    Private Sub NavCSRM21_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM21.LinkClicked

        ' Only NavCSRM21 is disabled.
        Dim f As New CSRM21 : f.Show() : NavCSRM21.Enabled = False

    End Sub

    ''' <summary>
    ''' Same pattern, for CSRM22.
    ''' </summary>
    Private Sub NavCSRM22_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM22.LinkClicked

        ' Only NavCSRM22 is disabled.
        Dim f As New CSRM22 : f.Show() : NavCSRM22.Enabled = False

    End Sub

    ''' <summary>
    ''' Same pattern, for CSRM23.
    ''' </summary>
    Private Sub NavCSRM23_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM23.LinkClicked

        ' Only NavCSRM23 is disabled.
        Dim f As New CSRM23 : f.Show() : NavCSRM23.Enabled = False

    End Sub

    ''' <summary>
    ''' CSRM24 is the last CSRM link that opens its own form and disables its link.
    ''' </summary>
    Private Sub NavCSRM24_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM24.LinkClicked

        ' Same create, show and disable order as the other CSRM screen links.
        Dim f As New CSRM24 : f.Show() : NavCSRM24.Enabled = False

    End Sub
    ''' <summary>
    ''' The switch to viewers at CSRM25 means that the same numbered family mixes two behaviors.
    ''' Check which pattern a CSRM number uses before changing it.
    ''' </summary>
    Private Sub NavCSRM25_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM25.LinkClicked

        ' From CSRM25 through CSRM36 the links open ReportViewerForm instead of a dedicated form.
        ' They are never disabled, so repeated clicks give separate viewers.
        Dim f As New ReportViewerForm("CSRM25", New CSRM25_Report, New Hashtable, "[CSRM25] F/G STOCK BALANCE") : f.Show()

    End Sub
    ''' <summary>
    ''' There is no CSRM27 handler, so CSRM28 follows CSRM26.
    ''' </summary>
    Private Sub NavCSRM26_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM26.LinkClicked

        ' The viewer gets a fresh CSRM26_Report and an empty Hashtable.
        Dim f As New ReportViewerForm("CSRM26", New CSRM26_Report, New Hashtable, "[CSRM26] MOTHER COIL NOT YET RECEIVED") : f.Show()

    End Sub
    ''' <summary>
    ''' Same viewer pattern, for CSRM28.
    ''' </summary>
    Private Sub NavCSRM28_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM28.LinkClicked

        ' The link stays enabled, so each click opens another viewer.
        Dim f As New ReportViewerForm("CSRM28", New CSRM28_Report, New Hashtable, "[CSRM28] MATERIAL STOCK REPORT") : f.Show()

    End Sub
    ''' <summary>
    ''' CSRM29 opens a viewer, like its neighbors from CSRM25 onward.
    ''' </summary>
    Private Sub NavCSRM29_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM29.LinkClicked

        ' CSRM29 and CSRM31 carry the same title text, "INVENTORY STOCK REPORT". Only the
        ' bracketed code tells the two viewers apart, so keep those codes distinct.
        Dim f As New ReportViewerForm("CSRM29", New CSRM29_Report, New Hashtable, "[CSRM29] INVENTORY STOCK REPORT") : f.Show()

    End Sub
    ''' <summary>
    ''' Same viewer pattern, for CSRM30.
    ''' </summary>
    Private Sub NavCSRM30_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM30.LinkClicked

        ' The code string and the bracketed title code are both CSRM30.
        Dim f As New ReportViewerForm("CSRM30", New CSRM30_Report, New Hashtable, "[CSRM30] INVENTORY BOOK SUMMARY REPORT") : f.Show()

    End Sub
    ''' <summary>
    ''' This viewer's title repeats CSRM29's apart from the bracketed code.
    ''' </summary>
    Private Sub NavCSRM31_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM31.LinkClicked

        ' A fresh CSRM31_Report is created on each click.
        Dim f As New ReportViewerForm("CSRM31", New CSRM31_Report, New Hashtable, "[CSRM31] INVENTORY STOCK REPORT") : f.Show()

    End Sub

    ''' <summary>
    ''' Same viewer pattern, for CSRM32.
    ''' </summary>
    Private Sub NavCSRM32_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM32.LinkClicked

        ' The link stays enabled after the viewer opens.
        Dim f As New ReportViewerForm("CSRM32", New CSRM32_Report, New Hashtable, "[CSRM32] CUTTING ORDER RESULT LIST REPORT") : f.Show()

    End Sub
    ''' <summary>
    ''' Same viewer pattern, for CSRM33.
    ''' </summary>
    Private Sub NavCSRM33_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM33.LinkClicked

        ' The code string and the bracketed title code are both CSRM33.
        Dim f As New ReportViewerForm("CSRM33", New CSRM33_Report, New Hashtable, "[CSRM33] INVENTORY BOOK COMMODITY SUMMARY") : f.Show()

    End Sub
    Private Sub NavCSRM34_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM34.LinkClicked

        ' Each click opens a separate viewer with a new CSRM34_Report.
        Dim f As New ReportViewerForm("CSRM34", New CSRM34_Report, New Hashtable, "[CSRM34] PRODUCTIVITY REPORT TYPE I") : f.Show()

    End Sub
    ''' <summary>
    ''' Same viewer pattern, for CSRM35.
    ''' </summary>
    Private Sub NavCSRM35_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM35.LinkClicked

        ' The code string and the bracketed title code are both CSRM35.
        Dim f As New ReportViewerForm("CSRM35", New CSRM35_Report, New Hashtable, "[CSRM35] PRODUCTIVITY REPORT TYPE II") : f.Show()

    End Sub
    ''' <summary>
    ''' CSRM36 is the last of the CSRM viewer links.
    ''' </summary>
    Private Sub NavCSRM36_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM36.LinkClicked

        ' Like the other CSRM viewers, this one is never disabled.
        Dim f As New ReportViewerForm("CSRM36", New CSRM36_Report, New Hashtable, "[CSRM36] END OF MONTH STOCK") : f.Show()

    End Sub

    ''' <summary>
    ''' The menu returns to dedicated screen forms here. CSRPO1 and CSRPO2 are separate forms.
    ''' </summary>
    Private Sub NavCSRPO1_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRPO1.LinkClicked

        ' Only NavCSRPO1 is disabled.
        Dim f As New CSRPO1 : f.Show() : NavCSRPO1.Enabled = False

    End Sub

    ''' <summary>
    ''' Same pattern, for CSRPO2.
    ''' </summary>
    Private Sub NavCSRPO2_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRPO2.LinkClicked

        ' Only NavCSRPO2 is disabled.
        Dim f As New CSRPO2 : f.Show() : NavCSRPO2.Enabled = False

    End Sub

    ''' <summary>
    ''' Same pattern, for CSCPO.
    ''' </summary>
    Private Sub NavCSCPO_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSCPO.LinkClicked

        ' Only NavCSCPO is disabled.
        Dim f As New CSCPO : f.Show() : NavCSCPO.Enabled = False

    End Sub

    ''' <summary>
    ''' A search for the link name NavCSSOS will not find the form type this handler opens.
    ''' </summary>
    Private Sub NavCSSOS_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSSOS.LinkClicked

        ' The link NavCSSOS opens CSSMOS, not a form named CSSOS. Creation is on its own line, but
        ' Show still runs before the link is disabled, as in the other handlers.
        Dim f As New CSSMOS
        ' Putting creation on its own line lets a breakpoint here stop after CSSMOS's constructor
        ' has finished but before the form appears.
        f.Show() : NavCSSOS.Enabled = False

    End Sub

    ''' <summary>
    ''' CSP08 and CSP08D are separate forms, each with its own link.
    ''' </summary>
    Private Sub NavCSP08_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSP08.LinkClicked

        ' Disabling NavCSP08 leaves NavCSP08D clickable.
        Dim f As New CSP08 : f.Show() : NavCSP08.Enabled = False

    End Sub


    ''' <summary>
    ''' Same pattern, for CSP08D.
    ''' </summary>
    Private Sub NavCSP08D_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSP08D.LinkClicked

        ' Only NavCSP08D is disabled.
        Dim f As New CSP08D : f.Show() : NavCSP08D.Enabled = False

    End Sub

    ''' <summary>
    ''' CSSMOS2 is reached through NavCSSMOS2, while CSSMOS is reached through NavCSSOS. The two
    ''' links are disabled independently.
    ''' </summary>
    Private Sub NavCSSMOS2_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSSMOS2.LinkClicked

        ' Only NavCSSMOS2 is disabled, so CSSMOS stays reachable through NavCSSOS.
        Dim f As New CSSMOS2 : f.Show() : NavCSSMOS2.Enabled = False

    End Sub

    ''' <summary>
    ''' CSSMDO, CSSMDO2, CSSMDO3 and CSSMDO4 are four separate forms with four links. Each click
    ''' disables only the one link that was clicked.
    ''' </summary>
    Private Sub NavCSSMDO_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSSMDO.LinkClicked

        ' Only NavCSSMDO is disabled.
        Dim f As New CSSMDO : f.Show() : NavCSSMDO.Enabled = False

    End Sub

    ''' <summary>
    ''' Same pattern, for CSSMDO2.
    ''' </summary>
    Private Sub NavCSSMDO2_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSSMDO2.LinkClicked

        ' Only NavCSSMDO2 is disabled.
        Dim f As New CSSMDO2 : f.Show() : NavCSSMDO2.Enabled = False

    End Sub

    ''' <summary>
    ''' Same pattern, for CSSMDO3.
    ''' </summary>
    Private Sub NavCSSMDO3_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSSMDO3.LinkClicked

        ' Only NavCSSMDO3 is disabled.
        Dim f As New CSSMDO3 : f.Show() : NavCSSMDO3.Enabled = False

    End Sub

    ''' <summary>
    ''' Same pattern, for CSSMDO4.
    ''' </summary>
    Private Sub NavCSSMDO4_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSSMDO4.LinkClicked

        ' Only NavCSSMDO4 is disabled.
        Dim f As New CSSMDO4 : f.Show() : NavCSSMDO4.Enabled = False

    End Sub


    ''' <summary>
    ''' CSSMTF1 and CSSMTF2 are separate forms, each with its own link.
    ''' </summary>
    Private Sub NavCSSMTF1_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSSMTF1.LinkClicked

        ' Disabling NavCSSMTF1 leaves NavCSSMTF2 clickable.
        Dim f As New CSSMTF1 : f.Show() : NavCSSMTF1.Enabled = False

    End Sub

    ''' <summary>
    ''' Same pattern, for CSSMTF2.
    ''' </summary>
    Private Sub NavCSSMTF2_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSSMTF2.LinkClicked

        ' Only NavCSSMTF2 is disabled.
        Dim f As New CSSMTF2 : f.Show() : NavCSSMTF2.Enabled = False

    End Sub


    ''' <summary>
    ''' The _OT forms are separate from CSSMDO and CSSMDO2. Opening CSSMDO_OT leaves NavCSSMDO
    ''' enabled, and the reverse is also true.
    ''' </summary>
    Private Sub NavCSSMDO_OT_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSSMDO_OT.LinkClicked

        ' Only NavCSSMDO_OT is disabled.
        Dim f As New CSSMDO_OT : f.Show() : NavCSSMDO_OT.Enabled = False

    End Sub

    ''' <summary>
    ''' Same pattern, for CSSMDO2_OT.
    ''' </summary>
    Private Sub NavCSSMDO2_OT_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSSMDO2_OT.LinkClicked

        ' Only NavCSSMDO2_OT is disabled, and NavCSSMDO2 keeps its state.
        Dim f As New CSSMDO2_OT : f.Show() : NavCSSMDO2_OT.Enabled = False

    End Sub
    ''' <summary>
    ''' CSSA and CSSAR are separate forms, each with its own link.
    ''' </summary>
    Private Sub NavCSSA_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSSA.LinkClicked

        ' Disabling NavCSSA leaves NavCSSAR clickable.
        Dim f As New CSSA : f.Show() : NavCSSA.Enabled = False

    End Sub

    ''' <summary>
    ''' Same pattern, for CSSAR.
    ''' </summary>
    Private Sub NavCSSAR_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSSAR.LinkClicked

        ' Only NavCSSAR is disabled.
        Dim f As New CSSAR : f.Show() : NavCSSAR.Enabled = False

    End Sub

    ''' <summary>
    ''' CSBN is the last screen link in this file that disables itself.
    ''' </summary>
    Private Sub NavCSBN_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSBN.LinkClicked

        ' Same create, show and disable order as the other screen links.
        Dim f As New CSBN : f.Show() : NavCSBN.Enabled = False

    End Sub

    ''' <summary>
    ''' This handler names its variable objForm, as the CSPO handler does, but it opens a viewer, so
    ''' there is no Enabled line.
    ''' </summary>
    Private Sub NavCSR063_01_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR063_01.LinkClicked

        ' Like the CSA and CSRM reports, this viewer link stays enabled, so each click opens a
        ' separate D/O report viewer. Each viewer has its own CSR063_01_Report and its own empty
        ' Hashtable.
        Dim objForm As New ReportViewerForm("CSR063_01", New CSR063_01_Report, New Hashtable, "[CSR063_01] D/O REPORT BY MONTH") : objForm.Show()

    End Sub
End Class
