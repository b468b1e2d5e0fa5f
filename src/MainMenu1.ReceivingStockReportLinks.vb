' Routes clicks on the main menu's navigation-bar links to the screens and reports they open. Most
' handlers create a new instance of a form, show it and then disable the link that was clicked, so
' that link cannot open a second copy while it stays disabled. Report links instead build a
' ReportViewerForm from a key string, a fresh report object, an empty Hashtable and a window
' caption, and they leave the link enabled, so each click opens another viewer. Three links hand a
' PDF file name to the operating shell and show any failure in a message box. The handlers share
' no state beyond the Enabled flags of the links themselves.
Imports System
Imports System.Data.SqlClient
Imports System.Diagnostics
Imports CrystalDecisions.CrystalReports.Engine
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns

Partial Public Class MainMenu1
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Navigate Bar function "
    ''' <summary>
    ''' Every handler in this region is tied to its link by a Handles clause. In Visual Basic that
    ''' requires the link to be a WithEvents member of MainMenu1, so if a link is renamed, its
    ''' Handles clause must be renamed too or the class will not compile.
    ''' </summary>
    Private Sub NavRF010_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRF010.LinkClicked
        ' The local variable has the same name as the form class. After the declaration, the name
        ' to the right of the colon refers to the new instance, so Show acts on that object. Show
        ' returns at once, and the open window keeps the form alive after this local goes out of
        ' scope.
        Dim RF010 As New RF010 : RF010.Show()
        ' The link is disabled only after Show. If the form's constructor or Show throws, the
        ' exception leaves the handler before this line and the link stays clickable. This handler
        ' never turns the link back on, so while it is off, the menu cannot start a second RF010
        ' window from it.
        NavRF010.Enabled = False
    End Sub

    Private Sub NavRF011_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRF011.LinkClicked
        Dim RF011 As New RF011 : RF011.Show()
        NavRF011.Enabled = False
    End Sub

    ''' <summary>
    ''' A new RF012 is constructed on every click while the link is enabled, so each window starts
    ''' from a freshly built form rather than a reused one.
    ''' </summary>
    Private Sub NavRF012_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRF012.LinkClicked
        Dim RF012 As New RF012 : RF012.Show()
        NavRF012.Enabled = False
    End Sub

    Private Sub NavRF017_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRF017.LinkClicked
        Dim RF017 As New RF017 : RF017.Show()
        NavRF017.Enabled = False
    End Sub

    ''' <summary>
    ''' The search screens (RFFIND here, SEFIND and SMFIND further down) are launched exactly like
    ''' the data-entry screens, one window per link.
    ''' </summary>
    Private Sub NavRFFIND_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRFFIND.LinkClicked
        Dim RFFIND As New RFFIND : RFFIND.Show()
        NavRFFIND.Enabled = False
    End Sub

    Private Sub NavSEFIND_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavSEFIND.LinkClicked
        Dim SEFIND As New SEFIND : SEFIND.Show()
        NavSEFIND.Enabled = False
    End Sub

    Private Sub NavRF018_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRF018.LinkClicked
        Dim RF018 As New RF018 : RF018.Show()
        NavRF018.Enabled = False
    End Sub

    Private Sub NavEX006_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavEX006.LinkClicked
        Dim EX006 As New EX006 : EX006.Show()
        NavEX006.Enabled = False
    End Sub

    Private Sub NavEX010_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavEX010.LinkClicked
        Dim EX010 As New EX010 : EX010.Show()
        NavEX010.Enabled = False
    End Sub


    ''' <summary>
    ''' Unlike the form links, the three description links never disable themselves, so each click
    ''' asks the shell to open the PDF again.
    ''' </summary>
    Private Sub Navmatdesc_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavMatDesc.LinkClicked
        Try
            ' The name has no folder, so it is resolved against the process's current working
            ' directory, not necessarily the executable's folder. With the .NET Framework default
            ' of going through the shell, the file opens in whatever program is associated with
            ' .pdf. A missing file or a missing association raises an exception here.
            Process.Start("MAT-NO DESCRIPTION.pdf")
        Catch ex As Exception
            ' Only the error text is shown and the handler then returns normally, so a failed open
            ' does not propagate and the menu stays usable.
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub NavFGDesc_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavFGDesc.LinkClicked
        Try
            ' The same lookup rules apply as for the material description link: if the working
            ' directory changes, this relative name points to a different place.
            Process.Start("FG DESCRIPTION.pdf")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub NavTMDesc_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavTMDesc.LinkClicked
        Try
            Process.Start("TM DESCRIPTION.pdf")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The RFR links open their own form classes rather than a ReportViewerForm, so each is limited
    ''' to one window per link by the disable that follows.
    ''' </summary>
    Private Sub NavRFR001_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRFR001.LinkClicked
        Dim RFR001 As New RFR001 : RFR001.Show()
        NavRFR001.Enabled = False
    End Sub

    Private Sub NavRFR002_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRFR002.LinkClicked
        Dim RFR002 As New RFR002 : RFR002.Show()
        NavRFR002.Enabled = False
    End Sub

    Private Sub NavRFR003_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRFR003.LinkClicked
        Dim RFR003 As New RFR003 : RFR003.Show()
        NavRFR003.Enabled = False
    End Sub

    ''' <summary>
    ''' RFR003A is a separate class from RFR003 and has its own link, so both windows can be open
    ''' together. Disabling one link leaves the other clickable.
    ''' </summary>
    Private Sub NavRFR003A_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRFR003A.LinkClicked
        Dim RFR003A As New RFR003A : RFR003A.Show()
        NavRFR003A.Enabled = False
    End Sub

    Private Sub NavRFR004_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRFR004.LinkClicked
        Dim RFR004 As New RFR004 : RFR004.Show()
        NavRFR004.Enabled = False
    End Sub

    Private Sub NavRFR005_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRFR005.LinkClicked
        Dim RFR005 As New RFR005 : RFR005.Show()
        NavRFR005.Enabled = False
    End Sub

    Private Sub NavRFR006_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRFR006.LinkClicked
        Dim RFR006 As New RFR006 : RFR006.Show()
        NavRFR006.Enabled = False
    End Sub

    Private Sub NavRFR007_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRFR007.LinkClicked
        Dim RFR007 As New RFR007 : RFR007.Show()
        NavRFR007.Enabled = False
    End Sub

    Private Sub NavRFR008_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRFR008.LinkClicked
        Dim RFR008 As New RFR008 : RFR008.Show()
        NavRFR008.Enabled = False
    End Sub

    Private Sub NavRFR009_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRFR009.LinkClicked
        Dim RFR009 As New RFR009 : RFR009.Show()
        NavRFR009.Enabled = False
    End Sub

    Private Sub NavRFR010_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRFR010.LinkClicked
        Dim RFR010 As New RFR010 : RFR010.Show()
        NavRFR010.Enabled = False
    End Sub

    Private Sub NavRFR011_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRFR011.LinkClicked
        Dim RFR011 As New RFR011 : RFR011.Show()
        NavRFR011.Enabled = False
    End Sub

    Private Sub NavRFR012_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRFR012.LinkClicked
        Dim RFR012 As New RFR012 : RFR012.Show()
        NavRFR012.Enabled = False
    End Sub

    Private Sub NavRFR013_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRFR013.LinkClicked
        ' The viewer receives a key, a newly built report object and an empty Hashtable, so
        ' nothing is handed over in that table when the viewer opens. The bracketed code in the
        ' caption matches the key.
        Dim viwRFR013 As New ReportViewerForm("RFR013", New RFR013_Report, New Hashtable, _
            "[RFR013] CUSTOMER CREDIT")
        ' The link is not disabled afterwards, so repeated clicks open independent viewers, each
        ' holding its own RFR013_Report instance.
        viwRFR013.Show()
    End Sub

    ''' <summary>
    ''' CSPO and CSPO2 are distinct form classes, and each is gated only by its own link.
    ''' </summary>
    Private Sub NavCSPO_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSPO.LinkClicked
        Dim CSPO As New CSPO : CSPO.Show()
        NavCSPO.Enabled = False
    End Sub

    Private Sub NavCSPO2_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSPO2.LinkClicked
        Dim CSPO2 As New CSPO2 : CSPO2.Show()
        NavCSPO2.Enabled = False
    End Sub

    Private Sub NavCSP01_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSP01.LinkClicked
        Dim CSP01 As New CSP01 : CSP01.Show()
        NavCSP01.Enabled = False
    End Sub

    Private Sub NavCSP02_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSP02.LinkClicked
        Dim CSP02 As New CSP02 : CSP02.Show()
        NavCSP02.Enabled = False
    End Sub

    ''' <summary>
    ''' The _SUBCON variants are separate classes from CSP01 and CSP02 and have separate links, so a
    ''' plain window and a SUBCON window can be open at the same time.
    ''' </summary>
    Private Sub NavCSP01_SUBCON_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSP01_SUBCON.LinkClicked
        Dim CSP01_SUBCON As New CSP01_SUBCON : CSP01_SUBCON.Show()
        NavCSP01_SUBCON.Enabled = False
    End Sub

    Private Sub NavCSP02_SUBCON_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSP02_SUBCON.LinkClicked
        Dim CSP02_SUBCON As New CSP02_SUBCON : CSP02_SUBCON.Show()
        NavCSP02_SUBCON.Enabled = False
    End Sub

    Private Sub NavCSPO_CLOSE_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSPO_CLOSE.LinkClicked
        Dim CSPO_CLOSE As New CSPO_CLOSE : CSPO_CLOSE.Show()
        NavCSPO_CLOSE.Enabled = False
    End Sub

    Private Sub NavCSPOAP_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSPOAP.LinkClicked
        Dim CSPOAP As New CSPOAP : CSPOAP.Show()
        NavCSPOAP.Enabled = False
    End Sub

    ''' <summary>
    ''' CSP03_1 and CSP03_2 each have their own link flag, so opening one leaves the other
    ''' available.
    ''' </summary>
    Private Sub NavCSP03_1_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSP03_1.LinkClicked
        Dim CSP03_1 As New CSP03_1 : CSP03_1.Show()
        NavCSP03_1.Enabled = False
    End Sub


    Private Sub NavCSP03_2_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSP03_2.LinkClicked
        Dim CSP03_2 As New CSP03_2 : CSP03_2.Show()
        NavCSP03_2.Enabled = False
    End Sub

    Private Sub NavCSP26_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSP26.LinkClicked
        Dim CSP26 As New CSP26 : CSP26.Show()
        NavCSP26.Enabled = False
    End Sub

    Private Sub NavSTFG_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavSTFG.LinkClicked
        Dim STFG As New STFG : STFG.Show()
        NavSTFG.Enabled = False
    End Sub

    Private Sub NavSTMC_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavSTMC.LinkClicked
        Dim STMC As New STMC : STMC.Show()
        NavSTMC.Enabled = False
    End Sub

    Private Sub NavCSP13_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSP13.LinkClicked
        Dim CSP13 As New CSP13 : CSP13.Show()
        NavCSP13.Enabled = False
    End Sub

    Private Sub NavCS_CLAIM_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCS_CLAIM.LinkClicked
        Dim CS_CLAIM As New CS_CLAIM : CS_CLAIM.Show()
        NavCS_CLAIM.Enabled = False
    End Sub

    ''' <summary>
    ''' The link is NavCS_INB while the form class is CSINB. The flag disabled is the one on the
    ''' clicked link, so the link-to-flag pairing holds even though the names differ.
    ''' </summary>
    Private Sub NavCS_INB_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCS_INB.LinkClicked
        Dim CSINB As New CSINB : CSINB.Show()
        NavCS_INB.Enabled = False
    End Sub
    Private Sub NavSMFIND_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavSMFIND.LinkClicked
        Dim SMFIND As New SMFIND : SMFIND.Show()
        NavSMFIND.Enabled = False
    End Sub
    Private Sub NavRF013_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavRF013.LinkClicked
        Dim RF013 As New RF013 : RF013.Show()
        NavRF013.Enabled = False
    End Sub
    ''' <summary>
    ''' CSSD, CSSP, CSMT, CSMTC and the CSB forms below each keep their own link flag, so any mix of
    ''' them can be open together, with at most one window per link.
    ''' </summary>
    Private Sub NavCSSD_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSSD.LinkClicked
        Dim CSSD As New CSSD : CSSD.Show()
        NavCSSD.Enabled = False
    End Sub
    Private Sub NavCSSP_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSSP.LinkClicked
        Dim CSSP As New CSSP : CSSP.Show()
        NavCSSP.Enabled = False
    End Sub
    Private Sub NavCSMT_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSMT.LinkClicked
        Dim CSMT As New CSMT : CSMT.Show()
        NavCSMT.Enabled = False
    End Sub

    Private Sub NavCSMTC_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSMTC.LinkClicked
        Dim CSMTC As New CSMTC : CSMTC.Show()
        NavCSMTC.Enabled = False
    End Sub

    Private Sub NavCSBP_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSBP.LinkClicked
        Dim CSBP As New CSBP : CSBP.Show()
        NavCSBP.Enabled = False
    End Sub

    Private Sub NavCSBI_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSBI.LinkClicked
        Dim CSBI As New CSBI : CSBI.Show()
        NavCSBI.Enabled = False
    End Sub

    Private Sub NavCSBB_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSBB.LinkClicked
        Dim CSBB As New CSBB : CSBB.Show()
        NavCSBB.Enabled = False
    End Sub

    ''' <summary>
    ''' The method name ends in 1, but the Handles clause, not the name, is what ties this handler
    ''' to the NavCSBN click.
    ''' </summary>
    Private Sub NavCSBN_LinkClicked1(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSBN.LinkClicked
        Dim CSBN As New CSBN : CSBN.Show()
        NavCSBN.Enabled = False
    End Sub

    Private Sub NavCSNCP_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSNCP.LinkClicked
        Dim CSNCP As New CSNCP : CSNCP.Show()
        NavCSNCP.Enabled = False
    End Sub

    Private Sub NavCSNCP1_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSNCP1.LinkClicked
        Dim CSNCP1 As New CSNCP1 : CSNCP1.Show()
        NavCSNCP1.Enabled = False
    End Sub

    Private Sub NavMTST_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavMTST.LinkClicked
        Dim MTST As New MTST : MTST.Show()
        NavMTST.Enabled = False
    End Sub

    Private Sub NavCSBR01_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSBR01.LinkClicked
        Dim CSBR01 As New CSBR01 : CSBR01.Show()
        NavCSBR01.Enabled = False
    End Sub

    ''' <summary>
    ''' CSR001, CSR001A, CSR001B and CSR001C are four classes with four links. The CSR001C class can
    ''' also be reached from NavCSR010C further down.
    ''' </summary>
    Private Sub NavCSR001_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR001.LinkClicked
        Dim CSR001 As New CSR001 : CSR001.Show()
        NavCSR001.Enabled = False
    End Sub

    Private Sub NavCSR001A_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR001A.LinkClicked
        Dim CSR001A As New CSR001A : CSR001A.Show()
        NavCSR001A.Enabled = False
    End Sub

    Private Sub NavCSR001B_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR001B.LinkClicked
        Dim CSR001B As New CSR001B : CSR001B.Show()
        NavCSR001B.Enabled = False
    End Sub

    Private Sub NavCSR001C_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR001C.LinkClicked
        Dim CSR001C As New CSR001C : CSR001C.Show()
        NavCSR001C.Enabled = False
    End Sub

    Private Sub NavCSR002_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR002.LinkClicked
        Dim CSR002 As New CSR002 : CSR002.Show()
        NavCSR002.Enabled = False
    End Sub

    Private Sub NavCSR005_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR005.LinkClicked
        Dim CSR005 As New CSR005 : CSR005.Show()
        NavCSR005.Enabled = False
    End Sub

    Private Sub NavCSR005A_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR005A.LinkClicked
        Dim CSR005A As New CSR005A : CSR005A.Show()
        NavCSR005A.Enabled = False
    End Sub


    Private Sub NavCSR005B_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR005B.LinkClicked
        Dim CSR005B As New CSR005B : CSR005B.Show()
        NavCSR005B.Enabled = False
    End Sub

    ''' <summary>
    ''' CSR007 and CSR007A are separate classes, each launched and gated through its own link.
    ''' </summary>
    Private Sub NavCSR007_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR007.LinkClicked
        Dim CSR007 As New CSR007 : CSR007.Show()
        NavCSR007.Enabled = False
    End Sub

    Private Sub NavCSR007A_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR007A.LinkClicked
        Dim CSR007A As New CSR007A : CSR007A.Show()
        NavCSR007A.Enabled = False
    End Sub

    Private Sub NavCSR033_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR033.LinkClicked
        Dim CSR033 As New CSR033 : CSR033.Show()
        NavCSR033.Enabled = False
    End Sub

    Private Sub NavCSR034_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR034.LinkClicked
        Dim CSR034 As New CSR034 : CSR034.Show()
        NavCSR034.Enabled = False
    End Sub

    ''' <summary>
    ''' Each handler names its class directly, so adding another screen means adding a link and a
    ''' handler here, not an entry in any table.
    ''' </summary>
    Private Sub NavCSRM01_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM01.LinkClicked
        Dim CSRM01 As New CSRM01 : CSRM01.Show()
        NavCSRM01.Enabled = False
    End Sub

    Private Sub NavCSRM02_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM02.LinkClicked
        Dim CSRM02 As New CSRM02 : CSRM02.Show()
        NavCSRM02.Enabled = False
    End Sub

    Private Sub NavCSRM03_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM03.LinkClicked
        Dim CSRM03 As New CSRM03 : CSRM03.Show()
        NavCSRM03.Enabled = False
    End Sub

    Private Sub NavCSRM06_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM06.LinkClicked
        Dim CSRM06 As New CSRM06 : CSRM06.Show()
        NavCSRM06.Enabled = False
    End Sub

    Private Sub NavCSRM07_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM07.LinkClicked
        Dim CSRM07 As New CSRM07 : CSRM07.Show()
        NavCSRM07.Enabled = False
    End Sub

    Private Sub NavCSRM08_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM08.LinkClicked
        Dim CSRM08 As New CSRM08 : CSRM08.Show()
        NavCSRM08.Enabled = False
    End Sub

    Private Sub NavCSRM11_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM11.LinkClicked
        Dim CSRM11 As New CSRM11 : CSRM11.Show()
        NavCSRM11.Enabled = False
    End Sub

    Private Sub NavCSRM12_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM12.LinkClicked
        Dim CSRM12 As New CSRM12 : CSRM12.Show()
        NavCSRM12.Enabled = False
    End Sub

    Private Sub NavCSRM13_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM13.LinkClicked
        Dim CSRM13 As New CSRM13 : CSRM13.Show()
        NavCSRM13.Enabled = False
    End Sub


    Private Sub NavCSRM16_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM16.LinkClicked
        Dim CSRM16 As New CSRM16 : CSRM16.Show()
        NavCSRM16.Enabled = False
    End Sub


    Private Sub NavCSRM17_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM17.LinkClicked
        Dim CSRM17 As New CSRM17 : CSRM17.Show()
        NavCSRM17.Enabled = False
    End Sub


    Private Sub NavCSRM18_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM18.LinkClicked
        Dim CSRM18 As New CSRM18 : CSRM18.Show()
        NavCSRM18.Enabled = False
    End Sub

    Private Sub NavCSRM19_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM19.LinkClicked
        Dim CSRM19 As New CSRM19 : CSRM19.Show()
        NavCSRM19.Enabled = False
    End Sub

    ''' <summary>
    ''' The _EXCEL form is a separate class from CSRM19 with its own link, so both can be open at
    ''' once.
    ''' </summary>
    Private Sub NavCSRM19_EXCEL_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM19_EXCEL.LinkClicked
        Dim CSRM19_EXCEL As New CSRM19_EXCEL : CSRM19_EXCEL.Show()
        NavCSRM19_EXCEL.Enabled = False
    End Sub

    ''' <summary>
    ''' From here on, the CSRM links mix the two launch styles: ReportViewerForm links stay enabled,
    ''' while links that open their own CSRM form class disable themselves.
    ''' </summary>
    Private Sub NavCSRM53_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM53.LinkClicked
        Dim viwCSRM53 As New ReportViewerForm("CSRM53", New CSRM53_Report, New Hashtable, _
            "[CSRM53] MATERIAL P/O CLOSE REPORT")
        viwCSRM53.Show()
    End Sub

    ''' <summary>
    ''' The link's name gives no report code. The code shows that it opens CSRM54, with key CSRM54
    ''' and the CSRM54_Report class, and its Handles clause binds it to NavBarItem35.
    ''' </summary>
    Private Sub NavBarItem35_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItem35.LinkClicked
        Dim viwCSRM54 As New ReportViewerForm("CSRM54", New CSRM54_Report, New Hashtable, _
            "[CSRM54] MATERIAL TRANSFER REPORT")
        viwCSRM54.Show()
    End Sub

    ''' <summary>
    ''' Because a fresh CSRM55_Report is built on every click, two open viewers never share one
    ''' report object.
    ''' </summary>
    Private Sub NavCSRM55_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM55.LinkClicked
        Dim viwCSRM55 As New ReportViewerForm("CSRM55", New CSRM55_Report, New Hashtable, _
            "[CSRM55] LIST REMAIN TEMP MATERIAL REPORT")
        viwCSRM55.Show()
    End Sub

    Private Sub NavCSRM22_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM22.LinkClicked
        Dim CSRM22 As New CSRM22 : CSRM22.Show()
        NavCSRM22.Enabled = False
    End Sub

    Private Sub NavCSRM23_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM23.LinkClicked
        Dim CSRM23 As New CSRM23 : CSRM23.Show()
        NavCSRM23.Enabled = False
    End Sub

    Private Sub NavCSRM24_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM24.LinkClicked
        Dim CSRM24 As New CSRM24 : CSRM24.Show()
        NavCSRM24.Enabled = False
    End Sub

    ''' <summary>
    ''' CSRM25 through CSRM33 each pass a key equal to the bracketed code in the caption, along with
    ''' the report class of the same code followed by _Report.
    ''' </summary>
    Private Sub NavCSRM25_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM25.LinkClicked
        Dim viwCSRM25 As New ReportViewerForm("CSRM25", New CSRM25_Report, New Hashtable, _
            "[CSRM25] F/G STOCK BALANCE")
        viwCSRM25.Show()
    End Sub

    Private Sub NavCSRM26_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM26.LinkClicked
        Dim viwCSRM26 As New ReportViewerForm("CSRM26", New CSRM26_Report, New Hashtable, _
            "[CSRM26] MOTHER COIL NOT YET RECEIVED")
        viwCSRM26.Show()
    End Sub

    Private Sub NavCSRM28_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM28.LinkClicked
        Dim viwCSRM28 As New ReportViewerForm("CSRM28", New CSRM28_Report, New Hashtable, _
            "[CSRM28] MATERIAL STOCK REPORT")
        viwCSRM28.Show()
    End Sub

    Private Sub NavCSRM29_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM29.LinkClicked
        Dim viwCSRM29 As New ReportViewerForm("CSRM29", New CSRM29_Report, New Hashtable, _
            "[CSRM29] INVENTORY STOCK REPORT")
        viwCSRM29.Show()
    End Sub

    Private Sub NavCSRM30_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM30.LinkClicked
        Dim viwCSRM30 As New ReportViewerForm("CSRM30", New CSRM30_Report, New Hashtable, _
            "[CSRM30] INVENTORY BOOK SUMMARY REPORT")
        viwCSRM30.Show()
    End Sub

    ''' <summary>
    ''' CSRM31 has the same caption text as CSRM29 apart from the bracketed code, but it uses its
    ''' own key and report class, so the two open different report objects.
    ''' </summary>
    Private Sub NavCSRM31_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM31.LinkClicked
        Dim viwCSRM31 As New ReportViewerForm("CSRM31", New CSRM31_Report, New Hashtable, _
            "[CSRM31] INVENTORY STOCK REPORT")
        viwCSRM31.Show()
    End Sub

    Private Sub NavCSRM32_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM32.LinkClicked
        Dim viwCSRM32 As New ReportViewerForm("CSRM32", New CSRM32_Report, New Hashtable, _
            "[CSRM32] CUTTING ORDER RESULT LIST REPORT")
        viwCSRM32.Show()
    End Sub

    Private Sub NavCSRM33_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM33.LinkClicked
        Dim viwCSRM33 As New ReportViewerForm("CSRM33", New CSRM33_Report, New Hashtable, _
            "[CSRM33] INVENTORY BOOK COMMODITY SUMMARY")
        viwCSRM33.Show()
    End Sub


    Private Sub NavCSRPO1_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRPO1.LinkClicked
        Dim CSRPO1 As New CSRPO1 : CSRPO1.Show()
        NavCSRPO1.Enabled = False
    End Sub

    Private Sub NavCSRPO2_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRPO2.LinkClicked
        Dim CSRPO2 As New CSRPO2 : CSRPO2.Show()
        NavCSRPO2.Enabled = False
    End Sub

    ''' <summary>
    ''' A new Hashtable is created per click, so no two viewers receive the same table object.
    ''' </summary>
    Private Sub NavCSRM36_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM36.LinkClicked
        Dim viwCSRM36 As New ReportViewerForm("CSRM36", New CSRM36_Report, New Hashtable, _
            "[CSRM36] END OF MONTH STOCK")
        viwCSRM36.Show()
    End Sub

    ''' <summary>
    ''' This handler is bound to NavCSRM39_1 and opens CSRM39. The similarly named NavCSRM39 link
    ''' further down opens a different report.
    ''' </summary>
    Private Sub NavCSRM39_1_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM39_1.LinkClicked
        Dim viwCSRM39 As New ReportViewerForm("CSRM39", New CSRM39_Report, New Hashtable, _
            "[CSRM39] INVENTORY LIST")
        viwCSRM39.Show()
    End Sub

    ''' <summary>
    ''' This handler builds a CSR001C form, the same class that NavCSR001C opens, but it disables
    ''' NavCSR010C, the link that was clicked. The two links are gated separately, so clicking both
    ''' gives two CSR001C windows.
    ''' </summary>
    Private Sub NavCSR010C_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSR010C.LinkClicked
        Dim CSR001C As New CSR001C : CSR001C.Show()
        NavCSR010C.Enabled = False
    End Sub

    ''' <summary>
    ''' Bound to NavCSRM34, this handler passes key CSRM34A with the CSRM34A_Report_1 class, and the
    ''' caption's bracketed code also reads CSRM34A.
    ''' </summary>
    Private Sub NavCSRM34_LinkClicked1(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM34.LinkClicked
        Dim viwCSRM34 As New ReportViewerForm("CSRM34A", New CSRM34A_Report_1, New Hashtable, _
            "[CSRM34A] PRODUCTIVITY REPORT DAY TYPE I")
        viwCSRM34.Show()
    End Sub

    ''' <summary>
    ''' NavCSRM35 opens the CSRM34B_Report class with key CSRM34 and a caption tagged CSRM35B, so
    ''' the key, the report class and the caption code are three different strings here.
    ''' </summary>
    Private Sub NavCSRM35_LinkClicked1(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM35.LinkClicked
        Dim viwCSRM35B As New ReportViewerForm("CSRM34", New CSRM34B_Report, New Hashtable, _
         "[CSRM35B] PRODUCTIVITY REPORT NIGHT TYPE II")
        viwCSRM35B.Show()
    End Sub
    ''' <summary>
    ''' NavCSRM37 opens CSRM35_Report under key CSRM35, so the link name and the report code differ.
    ''' </summary>
    Private Sub NavCSRM37_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM37.LinkClicked
        Dim viwCSRM35 As New ReportViewerForm("CSRM35", New CSRM35_Report, New Hashtable, _
                    "[CSRM35] PRODUCTIVITY REPORT TYPE II")
        viwCSRM35.Show()
    End Sub

    ''' <summary>
    ''' From here, each day and night pair shares one key: CSRM37A and CSRM37B both pass CSRM37, and
    ''' CSRM38A and CSRM38B both pass CSRM38. Only the report class and the caption tell the two
    ''' halves of a pair apart.
    ''' </summary>
    Private Sub NavCSRM38_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM38.LinkClicked
        Dim viwCSRM37A As New ReportViewerForm("CSRM37", New CSRM37A_Report, New Hashtable, _
            "[CSRM37A] PRODUCTIVITY REPORT DAY TYPE III")
        viwCSRM37A.Show()
    End Sub

    ''' <summary>
    ''' NavCSRM39 opens the night variant CSRM37B. It is a different link from NavCSRM39_1, which
    ''' opens CSRM39.
    ''' </summary>
    Private Sub NavCSRM39_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM39.LinkClicked
        Dim viwCSRM37B As New ReportViewerForm("CSRM37", New CSRM37B_Report, New Hashtable, _
            "[CSRM37B] PRODUCTIVITY REPORT NIGHT TYPE III")
        viwCSRM37B.Show()
    End Sub

    ''' <summary>
    ''' NavCSRM40 and NavCSRM41 are the day and night pair that open CSRM38A and CSRM38B.
    ''' </summary>
    Private Sub NavCSRM40_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM40.LinkClicked
        Dim viwCSRM38A As New ReportViewerForm("CSRM38", New CSRM38A_Report, New Hashtable, _
            "[CSRM38A] PRODUCTIVITY REPORT DAY TYPE IV")
        viwCSRM38A.Show()
    End Sub

    Private Sub NavCSRM41_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM41.LinkClicked
        Dim viwCSRM38B As New ReportViewerForm("CSRM38", New CSRM38B_Report, New Hashtable, _
            "[CSRM38B] PRODUCTIVITY REPORT NIGHT TYPE IV")
        viwCSRM38B.Show()
    End Sub

    ''' <summary>
    ''' From CSRM42 on, each report again gets its own key, equal to its code.
    ''' </summary>
    Private Sub NavCSRM42_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM42.LinkClicked
        Dim viwCSRM42 As New ReportViewerForm("CSRM42", New CSRM42_Report, New Hashtable, _
            "[CSRM42] PRODUCTIVITY REPORT")
        viwCSRM42.Show()
    End Sub

    ''' <summary>
    ''' CSRM43 and CSRM53 both mention P/O close in their captions, but they are separate report
    ''' classes opened under separate keys.
    ''' </summary>
    Private Sub NavCSRM43_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM43.LinkClicked
        Dim viwCSRM43 As New ReportViewerForm("CSRM43", New CSRM43_Report, New Hashtable, _
            "[CSRM43] NO P/O CLOSE REPORT")
        viwCSRM43.Show()
    End Sub

    Private Sub NavCSRM44_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM44.LinkClicked
        Dim viwCSRM44 As New ReportViewerForm("CSRM44", New CSRM44_Report, New Hashtable, _
            "[CSRM44] BOOKING RATE BALANCE")
        viwCSRM44.Show()
    End Sub

    ''' <summary>
    ''' CSRM45 is launched as its own form and disables its link, unlike the viewer links around it.
    ''' </summary>
    Private Sub NavCSRM45_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM45.LinkClicked
        Dim CSRM45 As New CSRM45 : CSRM45.Show()
        NavCSRM45.Enabled = False
    End Sub

    Private Sub NavCSRM48_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM48.LinkClicked
        Dim viwCSRM48 As New ReportViewerForm("CSRM48", New CSRM48_Report, New Hashtable, _
            "[CSRM48] NON - CONFORMING PRODUCT REPORT")
        viwCSRM48.Show()
    End Sub

    ''' <summary>
    ''' The link is NavCSRM48_Excel and the class is CSRM48_EXCEL. This form is independent of the
    ''' CSRM48 viewer above, whose link stays enabled.
    ''' </summary>
    Private Sub NavCSRM48_Excel_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM48_Excel.LinkClicked
        Dim CSRM48_EXCEL As New CSRM48_EXCEL : CSRM48_EXCEL.Show()
        NavCSRM48_Excel.Enabled = False
    End Sub

    Private Sub NavCSRM49_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM49.LinkClicked
        Dim viwCSRM49 As New ReportViewerForm("CSRM49", New CSRM49_Report, New Hashtable, _
            "[CSRM49] INVENTORY BOOK M/C BALANCE REPORT")
        viwCSRM49.Show()
    End Sub

    Private Sub NavCSRM50_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM50.LinkClicked
        Dim viwCSRM50 As New ReportViewerForm("CSRM50", New CSRM50_Report, New Hashtable, _
            "[CSRM50] INVENTORY BOOK F/G BALANCE REPORT")
        viwCSRM50.Show()
    End Sub

    ''' <summary>
    ''' The key and the report class both carry the _BF suffix, matching the bracketed code in the
    ''' caption.
    ''' </summary>
    Private Sub NavCSRM51_BF_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavCSRM51_BF.LinkClicked
        Dim viwCSRM51_BF As New ReportViewerForm("CSRM51_BF", New CSRM51_BF_Report, New Hashtable, _
            "[CSRM51_BF] INVENTORY BOOK M/C BALANCE BF REPORT")
        ' Like every ReportViewerForm link in this region, this link stays enabled after Show, so
        ' each click adds another viewer window.
        viwCSRM51_BF.Show()
    End Sub
#End Region

End Class
