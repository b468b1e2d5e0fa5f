Partial Class MainMenu
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainMenu))
        Me.NavIPCW01 = New DevExpress.XtraNavBar.NavBarItem
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.NavBarControl4 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavBarGroup4 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavRFR001 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRFR002 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRFR003 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRFR003A = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRFR004 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRFR005 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRFR006 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRFR007 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRFR008 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRFR009 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRFR010 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRFR011 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRFR012 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarControl3 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavBarGroup3 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavPFFIND = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRFFIND = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP41 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRF013 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavSEFIND = New DevExpress.XtraNavBar.NavBarItem
        Me.NavSMFIND = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSPD = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSSD = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSSP = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSMT = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSMTC = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRF017 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarControl2 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavBarGroup2 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavRF001 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRF002 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRF003 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRF003A = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRF004 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRF005 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRF006 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRF007 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRF008 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRF009 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRF010 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRF011 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRF012 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavPF001 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavPF002 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavPF003 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavPF004 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavPF005 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavPF006 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavPF007 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavPF008 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavPF009 = New DevExpress.XtraNavBar.NavBarItem
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.NavBarControl5 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavBarGroup39 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSA001 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSA002 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSA003 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSA004 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSA005 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSA006 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSA007 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSA008 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSA009 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSA010 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSINC = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarControl16 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavBarGroup35 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSRPO1 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRPO2 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarControl15 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavBarGroup30 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSR038 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarControl7 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavBarGroup15 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSR030 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR030B = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR030C = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR030D = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR030E = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR030F = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup13 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSR040A = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR045 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR046 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR046A = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR046B = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR34 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR35 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR37 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRCH13 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRCH14 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavSUMP1 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavSUMP3 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavSUMP5 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup14 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSR052 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR052A = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR052B = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR052C = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarControl6 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavBarGroup28 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSR001 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR001A = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR001C = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR001B = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM19 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup10 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSR002 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR005 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR005A = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR005B = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR007 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR007A = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR033 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR034 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM01 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM02 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM03 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM06 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM07 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM08 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM26 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM28 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM29 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM30 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM31 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM32 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM33 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM34 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM35 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup11 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSR008 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR008A = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR008C = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR009A = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR010 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR010_SUM = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR010B = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR010C = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR010D = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR010G = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR010H = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR036 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM11 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM12 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM13 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM16 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM17 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM18 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM20 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM21 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM22 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM23 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM24 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM25 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup12 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSR051 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR053 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR054 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR36 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR43 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR43A = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSINB = New DevExpress.XtraNavBar.NavBarControl
        Me.NavBarGroup5 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSPO = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP01 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP02 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP01_SUBCON = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP02_SUBCON = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSPOAP = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSPO_CLOSE = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSCTO = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSCTR = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSPAO = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSPAR = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSCTRS = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSCTR_UNP = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP26 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSPlan = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSPP = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP13 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCS_CLAIM = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCS_INB = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSPM = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup6 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSP12 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP14 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP24 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup7 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSP03_1 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP03_2 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP03_3 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavLIST_NC_FG = New DevExpress.XtraNavBar.NavBarItem
        Me.NavLIST_NC_MC = New DevExpress.XtraNavBar.NavBarItem
        Me.NavLIST_C1 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavLIST_C2 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup8 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCANCEL_DO = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP28 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavSTFG = New DevExpress.XtraNavBar.NavBarItem
        Me.NavSTMC = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup9 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCAL01 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCAL02 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup40 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSBP = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSBI = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSBB = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSBN = New DevExpress.XtraNavBar.NavBarItem
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage
        Me.NavBarControl9 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavBarGroup20 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSR026 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR026B = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR076 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR076A = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR077B = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR077D = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup18 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCMP001 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCMP002 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR032 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR035 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR031 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR041 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR041Z = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup19 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSR025 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR028 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR029 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR029A = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR031A = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR037 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR084 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR22C = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR23 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarControl8 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavBarGroup17 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSP06 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP07 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP19 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP25 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavFIND2 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavFIND3 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup16 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSP04 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP05 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP04A = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP05A = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCMC01 = New DevExpress.XtraNavBar.NavBarItem
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage
        Me.NavBarControl19 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavBarGroup34 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSRO64_01 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRO64_02 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRO64_03 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRO64_04 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR070 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR070_S = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarControl12 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavBarGroup25 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSR010E = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR010F = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR010I = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR034A = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR034B = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR038I = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR039C = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR039D = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR040 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarControl11 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavBarGroup24 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSR008D = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR008E = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR008F = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR008G = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR063A = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR066A = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRW03 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR061A = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR039A = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR039B = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup23 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSP081L = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP082L = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP08C1L = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP08C2L = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP023A_1L = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP023A_2L = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP023A = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarControl10 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavBarGroup32 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSR063_01 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR063_02 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR063_03 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR063_04 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup29 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSCPO = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSSMOS2 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup21 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSSMDO = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSSMDO2 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSSMDO4 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSSMTF1 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSSMTF2 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem8 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSSMDO_OT = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSSMDO2_OT = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSSA = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSSAR = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup22 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavDO2 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavDO3 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP08 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP08D = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP11 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP21 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP23_1 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP23_2 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSSOS = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSSMDO3 = New DevExpress.XtraNavBar.NavBarItem
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage
        Me.NavBarControl17 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavBarGroup37 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavAddMat = New DevExpress.XtraNavBar.NavBarItem
        Me.NavAddFG = New DevExpress.XtraNavBar.NavBarItem
        Me.NavAdjMat = New DevExpress.XtraNavBar.NavBarItem
        Me.NavAdjFG = New DevExpress.XtraNavBar.NavBarItem
        Me.NavDelMat = New DevExpress.XtraNavBar.NavBarItem
        Me.NavDelFG = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarControl14 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavBarGroup27 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavPHR01 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavPHR02 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavPHR03 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavPHR05 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavPHR07 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarControl18 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavBarGroup33 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSCHSTK1 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSCHSTK2 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSCHSTK3 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSCHSTK4 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSCHSTK5 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSCHSTK6 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSCHSTK7 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSCHSTK8 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem9 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarControl13 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavBarGroup26 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavTALTAFEN03 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavTALTAFEN01 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup31 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavIPCS01 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavIPCS02 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavQTY = New DevExpress.XtraNavBar.NavBarItem
        Me.NavWT = New DevExpress.XtraNavBar.NavBarItem
        Me.NavAREA = New DevExpress.XtraNavBar.NavBarItem
        Me.NavIPCQ01 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavIPCQ02 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavIPCW02 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavIPCA01 = New DevExpress.XtraNavBar.NavBarItem
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.LblUserName = New System.Windows.Forms.Label
        Me.LblVersion = New System.Windows.Forms.Label
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.LblBOI = New DevExpress.XtraEditors.LabelControl
        Me.NavBarGroup36 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavBarItem1 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem2 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem3 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem4 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem5 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem6 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem7 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup38 = New DevExpress.XtraNavBar.NavBarGroup
        Me.SqlConnection1 = New System.Data.SqlClient.SqlConnection
        Me.NavCSRM36 = New DevExpress.XtraNavBar.NavBarItem
        Me.XtraTabControl1.BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.NavBarControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.NavBarControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavCSINB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.NavBarControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.NavBarControl19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage5.SuspendLayout()
        CType(Me.NavBarControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'NavIPCW01
        '
        Me.NavIPCW01.Caption = "[IPCW01] STOCK WEIGHT LESS THAN DATABASE WEIGHT. "
        Me.NavIPCW01.Name = "NavIPCW01"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.Appearance.Options.UseFont = True
        Me.XtraTabControl1.AppearancePage.Header.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XtraTabControl1.AppearancePage.Header.Options.UseFont = True
        Me.XtraTabControl1.HeaderAutoFill = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Location = New System.Drawing.Point(3, 50)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(1012, 659)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3, Me.XtraTabPage4, Me.XtraTabPage5})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.NavBarControl4)
        Me.XtraTabPage1.Controls.Add(Me.NavBarControl3)
        Me.XtraTabPage1.Controls.Add(Me.NavBarControl2)
        Me.XtraTabPage1.Controls.Add(Me.NavBarControl1)
        Me.XtraTabPage1.Image = CType(resources.GetObject("XtraTabPage1.Image"), System.Drawing.Image)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(1003, 603)
        Me.XtraTabPage1.Text = "Master Data"
        '
        'NavBarControl4
        '
        Me.NavBarControl4.ActiveGroup = Me.NavBarGroup4
        Me.NavBarControl4.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl4.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl4.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup4})
        Me.NavBarControl4.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavRFR001, Me.NavRFR002, Me.NavRFR003, Me.NavRFR003A, Me.NavRFR004, Me.NavRFR005, Me.NavRFR006, Me.NavRFR009, Me.NavRFR011, Me.NavRFR012, Me.NavRFR007, Me.NavRFR008, Me.NavRFR010})
        Me.NavBarControl4.Location = New System.Drawing.Point(493, 316)
        Me.NavBarControl4.Name = "NavBarControl4"
        Me.NavBarControl4.Size = New System.Drawing.Size(393, 277)
        Me.NavBarControl4.TabIndex = 0
        '
        'NavBarGroup4
        '
        Me.NavBarGroup4.Caption = "MASTER DATA REPORT"
        Me.NavBarGroup4.Expanded = True
        Me.NavBarGroup4.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRFR001), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRFR002), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRFR003), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRFR003A), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRFR004), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRFR005), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRFR006), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRFR007), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRFR008), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRFR009), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRFR010), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRFR011), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRFR012)})
        Me.NavBarGroup4.Name = "NavBarGroup4"
        '
        'NavRFR001
        '
        Me.NavRFR001.Caption = "[RFR001] REPORT - MACHINE"
        Me.NavRFR001.Name = "NavRFR001"
        '
        'NavRFR002
        '
        Me.NavRFR002.Caption = "[RFR002] REPORT - CUSTOMER"
        Me.NavRFR002.Name = "NavRFR002"
        '
        'NavRFR003
        '
        Me.NavRFR003.Caption = "[RFR003] REPORT - MATERIAL CODE"
        Me.NavRFR003.Name = "NavRFR003"
        '
        'NavRFR003A
        '
        Me.NavRFR003A.Caption = "[RFR003A] REPORT - MATERIAL SPEC"
        Me.NavRFR003A.Name = "NavRFR003A"
        '
        'NavRFR004
        '
        Me.NavRFR004.Caption = "[RFR004] REPORT - MAKER"
        Me.NavRFR004.Name = "NavRFR004"
        '
        'NavRFR005
        '
        Me.NavRFR005.Caption = "[RFR005] REPORT - PACKAGE TYPE"
        Me.NavRFR005.Name = "NavRFR005"
        '
        'NavRFR006
        '
        Me.NavRFR006.Caption = "[RFR006] REPORT - PARTCODE"
        Me.NavRFR006.Name = "NavRFR006"
        '
        'NavRFR007
        '
        Me.NavRFR007.Caption = "[RFR007] REPORT - CUTTING PROCESS"
        Me.NavRFR007.Name = "NavRFR007"
        '
        'NavRFR008
        '
        Me.NavRFR008.Caption = "[RFR008] REPORT - SUPPLIER"
        Me.NavRFR008.Name = "NavRFR008"
        '
        'NavRFR009
        '
        Me.NavRFR009.Caption = "[RFR009] REPORT - WAREHOUSE CODE"
        Me.NavRFR009.Name = "NavRFR009"
        '
        'NavRFR010
        '
        Me.NavRFR010.Caption = "[RFR010] REPORT - DELIVERY PLACE"
        Me.NavRFR010.Name = "NavRFR010"
        '
        'NavRFR011
        '
        Me.NavRFR011.Caption = "[RFR011] REPORT - MATERIAL SIZE"
        Me.NavRFR011.Name = "NavRFR011"
        '
        'NavRFR012
        '
        Me.NavRFR012.Caption = "[RFR012] REPORT - STOCK AREA"
        Me.NavRFR012.Name = "NavRFR012"
        '
        'NavBarControl3
        '
        Me.NavBarControl3.ActiveGroup = Me.NavBarGroup3
        Me.NavBarControl3.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl3.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl3.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup3})
        Me.NavBarControl3.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavRFFIND, Me.NavCSP41, Me.NavPFFIND, Me.NavRF013, Me.NavSEFIND, Me.NavSMFIND, Me.NavCSPD, Me.NavCSSD, Me.NavCSSP, Me.NavCSMT, Me.NavCSMTC, Me.NavRF017})
        Me.NavBarControl3.Location = New System.Drawing.Point(75, 316)
        Me.NavBarControl3.Name = "NavBarControl3"
        Me.NavBarControl3.Size = New System.Drawing.Size(393, 258)
        Me.NavBarControl3.TabIndex = 0
        '
        'NavBarGroup3
        '
        Me.NavBarGroup3.Caption = "OTHER DATA MANAGEMENT"
        Me.NavBarGroup3.Expanded = True
        Me.NavBarGroup3.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPFFIND), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRFFIND), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP41), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRF013), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavSEFIND), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavSMFIND), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSPD), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSSD), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSSP), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSMT), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSMTC), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRF017)})
        Me.NavBarGroup3.Name = "NavBarGroup3"
        '
        'NavPFFIND
        '
        Me.NavPFFIND.Caption = "PF PROCESS SEARCH"
        Me.NavPFFIND.Name = "NavPFFIND"
        '
        'NavRFFIND
        '
        Me.NavRFFIND.Caption = "RF PROCESS SEARCH"
        Me.NavRFFIND.Name = "NavRFFIND"
        '
        'NavCSP41
        '
        Me.NavCSP41.Caption = "Unlock Cutting Charge"
        Me.NavCSP41.Name = "NavCSP41"
        '
        'NavRF013
        '
        Me.NavRF013.Caption = "[RF013] CHANGE INVOICE NO."
        Me.NavRF013.Name = "NavRF013"
        '
        'NavSEFIND
        '
        Me.NavSEFIND.Caption = "[RF014] SE PROCESS SEARCH"
        Me.NavSEFIND.Name = "NavSEFIND"
        '
        'NavSMFIND
        '
        Me.NavSMFIND.Caption = "[RF015] SM MATERAIL SEARCH"
        Me.NavSMFIND.Name = "NavSMFIND"
        '
        'NavCSPD
        '
        Me.NavCSPD.Caption = "[CSPD] DIRECT DELIVERY"
        Me.NavCSPD.Name = "NavCSPD"
        '
        'NavCSSD
        '
        Me.NavCSSD.Caption = "[CSSD] SCRAP DOWN"
        Me.NavCSSD.Name = "NavCSSD"
        '
        'NavCSSP
        '
        Me.NavCSSP.Caption = "[CSSP] STOCK PRICING"
        Me.NavCSSP.Name = "NavCSSP"
        '
        'NavCSMT
        '
        Me.NavCSMT.Caption = "[CSMT] MATERIAL TRANFER"
        Me.NavCSMT.Name = "NavCSMT"
        '
        'NavCSMTC
        '
        Me.NavCSMTC.Caption = "[CSMTC] MATERIAL TRANFER CUT STOCK"
        Me.NavCSMTC.Name = "NavCSMTC"
        '
        'NavRF017
        '
        Me.NavRF017.Caption = "[RF017] MASTER DATA - SCRAP PRICE"
        Me.NavRF017.Name = "NavRF017"
        '
        'NavBarControl2
        '
        Me.NavBarControl2.ActiveGroup = Me.NavBarGroup2
        Me.NavBarControl2.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl2.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl2.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup2})
        Me.NavBarControl2.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavRF001, Me.NavRF002, Me.NavRF003, Me.NavRF003A, Me.NavRF004, Me.NavRF005, Me.NavRF006, Me.NavRF007, Me.NavRF009, Me.NavRF011, Me.NavRF012, Me.NavRF008, Me.NavRF010})
        Me.NavBarControl2.Location = New System.Drawing.Point(493, 20)
        Me.NavBarControl2.Name = "NavBarControl2"
        Me.NavBarControl2.Size = New System.Drawing.Size(393, 290)
        Me.NavBarControl2.TabIndex = 0
        '
        'NavBarGroup2
        '
        Me.NavBarGroup2.Caption = "MANAGE MASTER DATA"
        Me.NavBarGroup2.Expanded = True
        Me.NavBarGroup2.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRF001), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRF002), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRF003), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRF003A), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRF004), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRF005), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRF006), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRF007), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRF008), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRF009), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRF010), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRF011), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRF012)})
        Me.NavBarGroup2.Name = "NavBarGroup2"
        '
        'NavRF001
        '
        Me.NavRF001.Caption = "[RF001] MASTER DATA - MACHINE"
        Me.NavRF001.Name = "NavRF001"
        '
        'NavRF002
        '
        Me.NavRF002.Caption = "[RF002] MASTER DATA - CUSTOMER"
        Me.NavRF002.Name = "NavRF002"
        '
        'NavRF003
        '
        Me.NavRF003.Caption = "[RF003] MASTER DATA - MATERIAL CODE"
        Me.NavRF003.Name = "NavRF003"
        '
        'NavRF003A
        '
        Me.NavRF003A.Caption = "[RF003A] MASTER DATA - MATERAIL SPEC"
        Me.NavRF003A.Name = "NavRF003A"
        '
        'NavRF004
        '
        Me.NavRF004.Caption = "[RF004] MASTER DATA - MAKER"
        Me.NavRF004.Name = "NavRF004"
        '
        'NavRF005
        '
        Me.NavRF005.Caption = "[RF005] MASTER DATA - PACKAGE TYPE"
        Me.NavRF005.Name = "NavRF005"
        '
        'NavRF006
        '
        Me.NavRF006.Caption = "[RF006] MASTER DATA - PART CODE"
        Me.NavRF006.Name = "NavRF006"
        '
        'NavRF007
        '
        Me.NavRF007.Caption = "[RF007] MASTER DATA - CUTTING PROCESS"
        Me.NavRF007.Name = "NavRF007"
        '
        'NavRF008
        '
        Me.NavRF008.Caption = "[RF008] MASTER DATA - SUPPLIER"
        Me.NavRF008.Name = "NavRF008"
        '
        'NavRF009
        '
        Me.NavRF009.Caption = "[RF009] MASTER DATA - WAREHOUSE CODE"
        Me.NavRF009.Name = "NavRF009"
        '
        'NavRF010
        '
        Me.NavRF010.Caption = "[RF010] MASTER DATA - DELIVERY PLACE"
        Me.NavRF010.Name = "NavRF010"
        '
        'NavRF011
        '
        Me.NavRF011.Caption = "[RF011] MASTER DATA - MATERIAL SIZE"
        Me.NavRF011.Name = "NavRF011"
        '
        'NavRF012
        '
        Me.NavRF012.Caption = "[RF012] MASTER DATA - STOCK AREA"
        Me.NavRF012.Name = "NavRF012"
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.NavBarGroup1
        Me.NavBarControl1.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl1.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavPF001, Me.NavPF002, Me.NavPF003, Me.NavPF004, Me.NavPF005, Me.NavPF006, Me.NavPF007, Me.NavPF008, Me.NavPF009})
        Me.NavBarControl1.Location = New System.Drawing.Point(75, 20)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.Size = New System.Drawing.Size(393, 201)
        Me.NavBarControl1.TabIndex = 0
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Caption = "MANAGE TRANSACTION DATA"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPF001), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPF002), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPF003), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPF004), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPF005), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPF006), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPF007), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPF008), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPF009)})
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'NavPF001
        '
        Me.NavPF001.Caption = "[PF001] TRANSACTION DATA - MASTER COIL"
        Me.NavPF001.Name = "NavPF001"
        '
        'NavPF002
        '
        Me.NavPF002.Caption = "[PF002] TRANSACTION DATA - MASTER COIL USAGE"
        Me.NavPF002.Name = "NavPF002"
        '
        'NavPF003
        '
        Me.NavPF003.Caption = "[PF003] TRANSACTION DATA - CUTTING ORDER"
        Me.NavPF003.Name = "NavPF003"
        '
        'NavPF004
        '
        Me.NavPF004.Caption = "[PF004] TRANSACTION DATA - PLANNING"
        Me.NavPF004.Name = "NavPF004"
        '
        'NavPF005
        '
        Me.NavPF005.Caption = "[PF005] TRANSACTION DATA - FINISH GOODS"
        Me.NavPF005.Name = "NavPF005"
        '
        'NavPF006
        '
        Me.NavPF006.Caption = "[PF006] TRANSACTION DATA - HEADER D/O"
        Me.NavPF006.Name = "NavPF006"
        '
        'NavPF007
        '
        Me.NavPF007.Caption = "[PF007] TRANSACTION DATA - DETAIL D/O"
        Me.NavPF007.Name = "NavPF007"
        '
        'NavPF008
        '
        Me.NavPF008.Caption = "[PF008] TRANSACTION DATA - SPLIT PACK / CLAIM / RECUT"
        Me.NavPF008.Name = "NavPF008"
        '
        'NavPF009
        '
        Me.NavPF009.Caption = "[PF009] TRANSACTION DATA - NEW SPEC / SIZE / QTY"
        Me.NavPF009.Name = "NavPF009"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.NavBarControl5)
        Me.XtraTabPage2.Controls.Add(Me.NavBarControl16)
        Me.XtraTabPage2.Controls.Add(Me.NavBarControl15)
        Me.XtraTabPage2.Controls.Add(Me.NavBarControl7)
        Me.XtraTabPage2.Controls.Add(Me.NavBarControl6)
        Me.XtraTabPage2.Controls.Add(Me.NavCSINB)
        Me.XtraTabPage2.Image = CType(resources.GetObject("XtraTabPage2.Image"), System.Drawing.Image)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(1003, 603)
        Me.XtraTabPage2.Text = "Inventory Management"
        '
        'NavBarControl5
        '
        Me.NavBarControl5.ActiveGroup = Me.NavBarGroup39
        Me.NavBarControl5.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl5.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl5.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup39})
        Me.NavBarControl5.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavCSA001, Me.NavCSA002, Me.NavCSA003, Me.NavCSA004, Me.NavCSA005, Me.NavCSA006, Me.NavCSA007, Me.NavCSA008, Me.NavCSINC, Me.NavCSA009, Me.NavCSA010, Me.NavCSRM36})
        Me.NavBarControl5.Location = New System.Drawing.Point(673, 300)
        Me.NavBarControl5.Name = "NavBarControl5"
        Me.NavBarControl5.Size = New System.Drawing.Size(325, 282)
        Me.NavBarControl5.TabIndex = 4
        Me.NavBarControl5.Text = "NavBarControl5"
        '
        'NavBarGroup39
        '
        Me.NavBarGroup39.Caption = "INVENTORY ACCOUNT REPORT"
        Me.NavBarGroup39.Expanded = True
        Me.NavBarGroup39.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSA001), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSA002), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSA003), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSA004), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSA005), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSA006), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSA007), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSA008), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSA009), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSA010), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSINC), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM36)})
        Me.NavBarGroup39.Name = "NavBarGroup39"
        '
        'NavCSA001
        '
        Me.NavCSA001.Caption = "[CSA001] MOTHER COIL STOCK IN"
        Me.NavCSA001.Name = "NavCSA001"
        '
        'NavCSA002
        '
        Me.NavCSA002.Caption = "[CSA002] MOTHER COIL STOCK USE"
        Me.NavCSA002.Name = "NavCSA002"
        '
        'NavCSA003
        '
        Me.NavCSA003.Caption = "[CSA003] MOTHER COIL STOCK REMAIN"
        Me.NavCSA003.Name = "NavCSA003"
        '
        'NavCSA004
        '
        Me.NavCSA004.Caption = "[CSA004] MOTHER COIL STOCK BALANCE"
        Me.NavCSA004.Name = "NavCSA004"
        '
        'NavCSA005
        '
        Me.NavCSA005.Caption = "[CSA005] FINISH GOODS STOCK IN"
        Me.NavCSA005.Name = "NavCSA005"
        '
        'NavCSA006
        '
        Me.NavCSA006.Caption = "[CSA006] FINISH GOODS STOCK USE"
        Me.NavCSA006.Name = "NavCSA006"
        '
        'NavCSA007
        '
        Me.NavCSA007.Caption = "[CSA007] FINISH GOODS STOCK REMAIN"
        Me.NavCSA007.Name = "NavCSA007"
        '
        'NavCSA008
        '
        Me.NavCSA008.Caption = "[CSA008] FINISH GOODS STOCK BALANCE"
        Me.NavCSA008.Name = "NavCSA008"
        '
        'NavCSA009
        '
        Me.NavCSA009.Caption = "[CSA009] MOTHER COIL INVENTORY BOOK SUMMARY REPORT"
        Me.NavCSA009.Name = "NavCSA009"
        '
        'NavCSA010
        '
        Me.NavCSA010.Caption = "[CSA010] FINISHED GOOD INVENTORY BOOK SUMMARY REPORT"
        Me.NavCSA010.Name = "NavCSA010"
        '
        'NavCSINC
        '
        Me.NavCSINC.Caption = "[CSINC] INVENTORY BALANCE CHECK"
        Me.NavCSINC.Name = "NavCSINC"
        '
        'NavBarControl16
        '
        Me.NavBarControl16.ActiveGroup = Me.NavBarGroup35
        Me.NavBarControl16.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl16.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl16.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup35})
        Me.NavBarControl16.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavCSRPO1, Me.NavCSRPO2})
        Me.NavBarControl16.Location = New System.Drawing.Point(673, 218)
        Me.NavBarControl16.Name = "NavBarControl16"
        Me.NavBarControl16.Size = New System.Drawing.Size(325, 76)
        Me.NavBarControl16.TabIndex = 3
        Me.NavBarControl16.Text = "NavBarControl15"
        '
        'NavBarGroup35
        '
        Me.NavBarGroup35.Caption = "P/O REPORT"
        Me.NavBarGroup35.Expanded = True
        Me.NavBarGroup35.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRPO1), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRPO2)})
        Me.NavBarGroup35.Name = "NavBarGroup35"
        '
        'NavCSRPO1
        '
        Me.NavCSRPO1.Caption = "[CSRPO1] P/O BALANCE REPORT"
        Me.NavCSRPO1.Name = "NavCSRPO1"
        '
        'NavCSRPO2
        '
        Me.NavCSRPO2.Caption = "[CSRPO2] CUSTOMER P/O BALANCE REPORT"
        Me.NavCSRPO2.Name = "NavCSRPO2"
        '
        'NavBarControl15
        '
        Me.NavBarControl15.ActiveGroup = Me.NavBarGroup30
        Me.NavBarControl15.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl15.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl15.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup30})
        Me.NavBarControl15.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavCSR038})
        Me.NavBarControl15.Location = New System.Drawing.Point(673, 156)
        Me.NavBarControl15.Name = "NavBarControl15"
        Me.NavBarControl15.Size = New System.Drawing.Size(325, 56)
        Me.NavBarControl15.TabIndex = 3
        Me.NavBarControl15.Text = "NavBarControl15"
        '
        'NavBarGroup30
        '
        Me.NavBarGroup30.Caption = "CUTTING HISTORY REPORT"
        Me.NavBarGroup30.Expanded = True
        Me.NavBarGroup30.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR038)})
        Me.NavBarGroup30.Name = "NavBarGroup30"
        '
        'NavCSR038
        '
        Me.NavCSR038.Caption = "[CSR038] CUTTING HISTORY REPORT"
        Me.NavCSR038.Name = "NavCSR038"
        '
        'NavBarControl7
        '
        Me.NavBarControl7.ActiveGroup = Me.NavBarGroup15
        Me.NavBarControl7.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl7.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl7.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup13, Me.NavBarGroup14, Me.NavBarGroup15})
        Me.NavBarControl7.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavCSR040A, Me.NavCSR045, Me.NavCSR046, Me.NavCSR046A, Me.NavCSR046B, Me.NavCSR34, Me.NavCSR35, Me.NavCSR37, Me.NavRCH13, Me.NavRCH14, Me.NavSUMP1, Me.NavSUMP3, Me.NavSUMP5, Me.NavCSR052, Me.NavCSR052A, Me.NavCSR052B, Me.NavCSR052C, Me.NavCSR030, Me.NavCSR030B, Me.NavCSR030C, Me.NavCSR030D, Me.NavCSR030E, Me.NavCSR030F})
        Me.NavBarControl7.Location = New System.Drawing.Point(673, 3)
        Me.NavBarControl7.Name = "NavBarControl7"
        Me.NavBarControl7.Size = New System.Drawing.Size(325, 147)
        Me.NavBarControl7.TabIndex = 2
        Me.NavBarControl7.Text = "NavBarControl7"
        '
        'NavBarGroup15
        '
        Me.NavBarGroup15.Caption = "PRINT MATERIAL LABEL"
        Me.NavBarGroup15.Expanded = True
        Me.NavBarGroup15.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR030), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR030B), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR030C), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR030D), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR030E), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR030F)})
        Me.NavBarGroup15.Name = "NavBarGroup15"
        '
        'NavCSR030
        '
        Me.NavCSR030.Caption = "[CSR030] PRINT MATERIAL LABEL"
        Me.NavCSR030.Name = "NavCSR030"
        '
        'NavCSR030B
        '
        Me.NavCSR030B.Caption = "[CSR030B] PRINT PACKING LABEL"
        Me.NavCSR030B.Name = "NavCSR030B"
        '
        'NavCSR030C
        '
        Me.NavCSR030C.Caption = "[CSR030C] PRINT TEMP MATERIAL LABEL"
        Me.NavCSR030C.Name = "NavCSR030C"
        '
        'NavCSR030D
        '
        Me.NavCSR030D.Caption = "[CSR030D] PRINT COIL LABEL"
        Me.NavCSR030D.Name = "NavCSR030D"
        '
        'NavCSR030E
        '
        Me.NavCSR030E.Caption = "[CSR030E] PRINT TEMP LABEL"
        Me.NavCSR030E.Name = "NavCSR030E"
        '
        'NavCSR030F
        '
        Me.NavCSR030F.Caption = "[CSR030F] PRINT TEMP FINISH GOODS LABEL"
        Me.NavCSR030F.Name = "NavCSR030F"
        '
        'NavBarGroup13
        '
        Me.NavBarGroup13.Caption = "รายงาน STOCK"
        Me.NavBarGroup13.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR040A), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR045), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR046), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR046A), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR046B), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR34), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR35), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR37), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRCH13), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavRCH14), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavSUMP1), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavSUMP3), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavSUMP5)})
        Me.NavBarGroup13.Name = "NavBarGroup13"
        Me.NavBarGroup13.Visible = False
        '
        'NavCSR040A
        '
        Me.NavCSR040A.Caption = "รายงานการตรวจจำนวน STOCK สำหรับ PLANNING"
        Me.NavCSR040A.Name = "NavCSR040A"
        '
        'NavCSR045
        '
        Me.NavCSR045.Caption = "รายงาน MOTHER COIL DEAD STOCK"
        Me.NavCSR045.Name = "NavCSR045"
        '
        'NavCSR046
        '
        Me.NavCSR046.Caption = "รายงาน FINISH GOODS DEAD STOCK แบบที่ 1"
        Me.NavCSR046.Name = "NavCSR046"
        '
        'NavCSR046A
        '
        Me.NavCSR046A.Caption = "รายงาน FINISH GOODS DEAD STOCK แบบที่ 2"
        Me.NavCSR046A.Name = "NavCSR046A"
        '
        'NavCSR046B
        '
        Me.NavCSR046B.Caption = "รายงาน FINISH GOODS DEAD STOCK แบบที่ 3"
        Me.NavCSR046B.Name = "NavCSR046B"
        '
        'NavCSR34
        '
        Me.NavCSR34.Caption = "รายงาน MOTHER COIL STOCK  (BY WH-CODE)"
        Me.NavCSR34.Name = "NavCSR34"
        '
        'NavCSR35
        '
        Me.NavCSR35.Caption = "รายงาน FINISH GOODS STOCK (BY WH-CODE)"
        Me.NavCSR35.Name = "NavCSR35"
        '
        'NavCSR37
        '
        Me.NavCSR37.Caption = "รายงานรับ-จ่าย ที่เกี่ยวข้องกับ STOCK"
        Me.NavCSR37.Name = "NavCSR37"
        '
        'NavRCH13
        '
        Me.NavRCH13.Caption = "รายงาน CHECK STOCK AREA MOTHER COIL"
        Me.NavRCH13.Name = "NavRCH13"
        '
        'NavRCH14
        '
        Me.NavRCH14.Caption = "รายงาน CHECK STOCK AREA FINISH GOODS"
        Me.NavRCH14.Name = "NavRCH14"
        '
        'NavSUMP1
        '
        Me.NavSUMP1.Caption = "รายงาน MOTHER COIL STOCK YEARLY แบบที่ 1"
        Me.NavSUMP1.Name = "NavSUMP1"
        '
        'NavSUMP3
        '
        Me.NavSUMP3.Caption = "รายงาน MOTHER COIL STOCK YEARLY แบบที่ 2"
        Me.NavSUMP3.Name = "NavSUMP3"
        '
        'NavSUMP5
        '
        Me.NavSUMP5.Caption = "รายงาน FINISH GOODS STOCK YEARLY"
        Me.NavSUMP5.Name = "NavSUMP5"
        '
        'NavBarGroup14
        '
        Me.NavBarGroup14.Caption = "รายงานการเคลื่อนย้ายเหล็ก"
        Me.NavBarGroup14.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR052), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR052A), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR052B), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR052C)})
        Me.NavBarGroup14.Name = "NavBarGroup14"
        Me.NavBarGroup14.Visible = False
        '
        'NavCSR052
        '
        Me.NavCSR052.Caption = "รายงาน RETURN GOODS REPORT BY CUSTOMER แบบที่ 1"
        Me.NavCSR052.Name = "NavCSR052"
        '
        'NavCSR052A
        '
        Me.NavCSR052A.Caption = "รายงาน RETURN GOODS REPORT BY CUSTOMER แบบที่ 2"
        Me.NavCSR052A.Name = "NavCSR052A"
        '
        'NavCSR052B
        '
        Me.NavCSR052B.Caption = "รายงาน RETURN GOODS REPORT BY CUSTOMER คงเหลือ"
        Me.NavCSR052B.Name = "NavCSR052B"
        '
        'NavCSR052C
        '
        Me.NavCSR052C.Caption = "รายงาน RETURN ALL GOODS REPORT BY CUSTOMER"
        Me.NavCSR052C.Name = "NavCSR052C"
        '
        'NavBarControl6
        '
        Me.NavBarControl6.ActiveGroup = Me.NavBarGroup28
        Me.NavBarControl6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.NavBarControl6.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl6.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl6.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup28, Me.NavBarGroup10, Me.NavBarGroup11, Me.NavBarGroup12})
        Me.NavBarControl6.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavCSR002, Me.NavCSR005, Me.NavCSR005A, Me.NavCSR005B, Me.NavCSR007, Me.NavCSR007A, Me.NavCSR033, Me.NavCSR034, Me.NavCSR008, Me.NavCSR008A, Me.NavCSR008C, Me.NavCSR009A, Me.NavCSR010, Me.NavCSR010_SUM, Me.NavCSR010B, Me.NavCSR010C, Me.NavCSR010D, Me.NavCSR010G, Me.NavCSR010H, Me.NavCSR036, Me.NavCSR051, Me.NavCSR053, Me.NavCSR054, Me.NavCSR36, Me.NavCSR43, Me.NavCSR43A, Me.NavCSR001, Me.NavCSR001A, Me.NavCSR001B, Me.NavCSRM01, Me.NavCSRM02, Me.NavCSRM03, Me.NavCSRM11, Me.NavCSRM06, Me.NavCSRM07, Me.NavCSRM08, Me.NavCSRM12, Me.NavCSRM13, Me.NavCSRM16, Me.NavCSRM17, Me.NavCSRM18, Me.NavCSR001C, Me.NavCSRM19, Me.NavCSRM20, Me.NavCSRM21, Me.NavCSRM22, Me.NavCSRM23, Me.NavCSRM24, Me.NavCSRM25, Me.NavCSRM26, Me.NavCSRM28, Me.NavCSRM29, Me.NavCSRM30, Me.NavCSRM31, Me.NavCSRM32, Me.NavCSRM33, Me.NavCSRM34, Me.NavCSRM35})
        Me.NavBarControl6.Location = New System.Drawing.Point(333, 3)
        Me.NavBarControl6.Name = "NavBarControl6"
        Me.NavBarControl6.Size = New System.Drawing.Size(334, 597)
        Me.NavBarControl6.TabIndex = 1
        Me.NavBarControl6.Text = "NavBarControl6"
        '
        'NavBarGroup28
        '
        Me.NavBarGroup28.Caption = "MATERIAL RECEIVING REPORT"
        Me.NavBarGroup28.Expanded = True
        Me.NavBarGroup28.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR001), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR001A), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR001C), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR001B), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM19)})
        Me.NavBarGroup28.Name = "NavBarGroup28"
        '
        'NavCSR001
        '
        Me.NavCSR001.Caption = "[CSR001] MATERIAL RECEIVING REPORT"
        Me.NavCSR001.Name = "NavCSR001"
        '
        'NavCSR001A
        '
        Me.NavCSR001A.Caption = "[CSR001A] MATERIAL RECEIVING INSTRUCTION"
        Me.NavCSR001A.Name = "NavCSR001A"
        '
        'NavCSR001C
        '
        Me.NavCSR001C.Caption = "[CSR001C] MATERIALS REQUIREMENT / RETURNED SHEET"
        Me.NavCSR001C.Name = "NavCSR001C"
        '
        'NavCSR001B
        '
        Me.NavCSR001B.Caption = "[CSR001B] LORROZA STOCK REPORT"
        Me.NavCSR001B.Name = "NavCSR001B"
        '
        'NavCSRM19
        '
        Me.NavCSRM19.Caption = "[CSRM19] RECEIVING INSTRUCTION LIST"
        Me.NavCSRM19.Name = "NavCSRM19"
        '
        'NavBarGroup10
        '
        Me.NavBarGroup10.Caption = "MASTER COIL REPORT"
        Me.NavBarGroup10.Expanded = True
        Me.NavBarGroup10.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR002), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR005), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR005A), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR005B), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR007), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR007A), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR033), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR034), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM01), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM02), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM03), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM06), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM07), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM08), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM26), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM28), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM29), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM30), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM31), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM32), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM33), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM34), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM35)})
        Me.NavBarGroup10.Name = "NavBarGroup10"
        '
        'NavCSR002
        '
        Me.NavCSR002.Caption = "[CSR002] MASTER COIL USED REPORT"
        Me.NavCSR002.Name = "NavCSR002"
        '
        'NavCSR005
        '
        Me.NavCSR005.Caption = "[CSR005] MASTER COIL REMAINING REPORT"
        Me.NavCSR005.Name = "NavCSR005"
        '
        'NavCSR005A
        '
        Me.NavCSR005A.Caption = "[CSR005A] รายงาน MASTER COIL คงเหลือ (เฉพาะลูกค้า ZETA)"
        Me.NavCSR005A.Name = "NavCSR005A"
        Me.NavCSR005A.Visible = False
        '
        'NavCSR005B
        '
        Me.NavCSR005B.Caption = "[CSR005B]  MASTER COIL REMAINING REPORT TYPE II"
        Me.NavCSR005B.Name = "NavCSR005B"
        '
        'NavCSR007
        '
        Me.NavCSR007.Caption = "[CSR007] MASTER COIL REMAINING BY SPEC,SIZE"
        Me.NavCSR007.Name = "NavCSR007"
        '
        'NavCSR007A
        '
        Me.NavCSR007A.Caption = "[CSR007A] MASTER COIL REMAINING BY LC"
        Me.NavCSR007A.Name = "NavCSR007A"
        '
        'NavCSR033
        '
        Me.NavCSR033.Caption = "[CSR033] MASTER COIL STOCK BALANCE TYPE I"
        Me.NavCSR033.Name = "NavCSR033"
        '
        'NavCSR034
        '
        Me.NavCSR034.Caption = "[CSR034]  MASTER COIL STOCK BALANCE TYPE II"
        Me.NavCSR034.Name = "NavCSR034"
        '
        'NavCSRM01
        '
        Me.NavCSRM01.Caption = "[CSRM01] MATERIAL REMAINING REPORT BY CUSTOMER "
        Me.NavCSRM01.Name = "NavCSRM01"
        '
        'NavCSRM02
        '
        Me.NavCSRM02.Caption = "[CSRM02] MATERIAL REMAINING REPORT BY PO.NO"
        Me.NavCSRM02.Name = "NavCSRM02"
        '
        'NavCSRM03
        '
        Me.NavCSRM03.Caption = "[CSRM03] MATERIAL REMAINING BY SPEC,SIZE"
        Me.NavCSRM03.Name = "NavCSRM03"
        '
        'NavCSRM06
        '
        Me.NavCSRM06.Caption = "[CSRM06] MATERIAL STOCK USED REPORT BY CUSTOMER"
        Me.NavCSRM06.Name = "NavCSRM06"
        '
        'NavCSRM07
        '
        Me.NavCSRM07.Caption = "[CSRM07] MATERIAL STOCK USED REPORT BY PO.NO"
        Me.NavCSRM07.Name = "NavCSRM07"
        '
        'NavCSRM08
        '
        Me.NavCSRM08.Caption = "[CSRM08] MATERIAL STOCK USED REPORT BY SPEC,SIZE"
        Me.NavCSRM08.Name = "NavCSRM08"
        '
        'NavCSRM26
        '
        Me.NavCSRM26.Caption = "[CSRM26] MOTHER COIL NOT YET RECEIVED"
        Me.NavCSRM26.Name = "NavCSRM26"
        '
        'NavCSRM28
        '
        Me.NavCSRM28.Caption = "[CSRM28] MATERIAL STOCK REPORT"
        Me.NavCSRM28.Name = "NavCSRM28"
        '
        'NavCSRM29
        '
        Me.NavCSRM29.Caption = "[CSRM29] INVENTORY STOCK REPORT"
        Me.NavCSRM29.Name = "NavCSRM29"
        '
        'NavCSRM30
        '
        Me.NavCSRM30.Caption = "[CSRM30] INVENTORY BOOK SUMMARY REPORT"
        Me.NavCSRM30.Name = "NavCSRM30"
        '
        'NavCSRM31
        '
        Me.NavCSRM31.Caption = "[CSRM31] INVENTORY STOCK REPORT"
        Me.NavCSRM31.Name = "NavCSRM31"
        '
        'NavCSRM32
        '
        Me.NavCSRM32.Caption = "[CSRM32] CUTTING ORDER RESULT LIST REPORT"
        Me.NavCSRM32.Name = "NavCSRM32"
        '
        'NavCSRM33
        '
        Me.NavCSRM33.Caption = "[CSRM33] INVENTORY BOOK COMMODITY SUMMARY"
        Me.NavCSRM33.Name = "NavCSRM33"
        '
        'NavCSRM34
        '
        Me.NavCSRM34.Caption = "[CSRM34] PRODUCTIVITY REPORT TYPE I"
        Me.NavCSRM34.Name = "NavCSRM34"
        '
        'NavCSRM35
        '
        Me.NavCSRM35.Caption = "[CSRM35] PRODUCTIVITY REPORT TYPE II"
        Me.NavCSRM35.Name = "NavCSRM35"
        '
        'NavBarGroup11
        '
        Me.NavBarGroup11.Caption = "FINISH GOODS REPORT"
        Me.NavBarGroup11.Expanded = True
        Me.NavBarGroup11.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR008), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR008A), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR008C), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR009A), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR010), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR010_SUM), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR010B), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR010C), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR010D), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR010G), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR010H), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR036), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM11), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM12), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM13), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM16), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM17), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM18), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM20), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM21), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM22), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM23), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM24), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM25)})
        Me.NavBarGroup11.Name = "NavBarGroup11"
        '
        'NavCSR008
        '
        Me.NavCSR008.Caption = "[CSR008] FINSIH GOODS USED REPORT TYPE I"
        Me.NavCSR008.Name = "NavCSR008"
        Me.NavCSR008.Visible = False
        '
        'NavCSR008A
        '
        Me.NavCSR008A.Caption = "[CSR008A] FINSIH GOODS USED REPORT TYPE II"
        Me.NavCSR008A.Name = "NavCSR008A"
        Me.NavCSR008A.Visible = False
        '
        'NavCSR008C
        '
        Me.NavCSR008C.Caption = "[CSR008C] FINSIH GOODS USED REPORT TYPE III"
        Me.NavCSR008C.Name = "NavCSR008C"
        Me.NavCSR008C.Visible = False
        '
        'NavCSR009A
        '
        Me.NavCSR009A.Caption = "รายงาน FINSIH GOODS คงเหลือ แบบที่ 1"
        Me.NavCSR009A.Name = "NavCSR009A"
        Me.NavCSR009A.Visible = False
        '
        'NavCSR010
        '
        Me.NavCSR010.Caption = "รายงาน FINSIH GOODS คงเหลือ ตามเครื่องจักร"
        Me.NavCSR010.Name = "NavCSR010"
        Me.NavCSR010.Visible = False
        '
        'NavCSR010_SUM
        '
        Me.NavCSR010_SUM.Caption = "รายงาน FINSIH GOODS คงเหลือ ตามเครื่องจักร แบบที่ 2"
        Me.NavCSR010_SUM.Name = "NavCSR010_SUM"
        Me.NavCSR010_SUM.Visible = False
        '
        'NavCSR010B
        '
        Me.NavCSR010B.Caption = "รายงาน FINSIH GOODS ที่มี REMARK คงเหลือ ตามเครื่องจักร"
        Me.NavCSR010B.Name = "NavCSR010B"
        Me.NavCSR010B.Visible = False
        '
        'NavCSR010C
        '
        Me.NavCSR010C.Caption = "[CSR010C] FINSIH GOODS WITH REMARK  BY CUSTOMER"
        Me.NavCSR010C.Name = "NavCSR010C"
        '
        'NavCSR010D
        '
        Me.NavCSR010D.Caption = "[CSR010D] FINSIH GOODS DEFECT "
        Me.NavCSR010D.Name = "NavCSR010D"
        Me.NavCSR010D.Visible = False
        '
        'NavCSR010G
        '
        Me.NavCSR010G.Caption = "[CSR010G] FINSIH GOODS TOP-END "
        Me.NavCSR010G.Name = "NavCSR010G"
        Me.NavCSR010G.Visible = False
        '
        'NavCSR010H
        '
        Me.NavCSR010H.Caption = "รายงาน FINSIH GOODS คงเหลือ แบบที่ 2"
        Me.NavCSR010H.Name = "NavCSR010H"
        Me.NavCSR010H.Visible = False
        '
        'NavCSR036
        '
        Me.NavCSR036.Caption = "[CSR036]  FINSIH GOODS STOCK BALANCE"
        Me.NavCSR036.Name = "NavCSR036"
        '
        'NavCSRM11
        '
        Me.NavCSRM11.Caption = "[CSRM11] F/G REMAINING REPORT BY CUSTOMER"
        Me.NavCSRM11.Name = "NavCSRM11"
        '
        'NavCSRM12
        '
        Me.NavCSRM12.Caption = "[CSRM12] F/G REMAINING REPORT BY PO.NO"
        Me.NavCSRM12.Name = "NavCSRM12"
        '
        'NavCSRM13
        '
        Me.NavCSRM13.Caption = "[CSRM13] F/G REMAINING REPORT BY SPEC,SIZE"
        Me.NavCSRM13.Name = "NavCSRM13"
        '
        'NavCSRM16
        '
        Me.NavCSRM16.Caption = "[CSRM16] F/G STOCK USED REPORT BY CUSTOMER"
        Me.NavCSRM16.Name = "NavCSRM16"
        '
        'NavCSRM17
        '
        Me.NavCSRM17.Caption = "[CSRM17] F/G STOCK USED REPORT BY PO.NO"
        Me.NavCSRM17.Name = "NavCSRM17"
        '
        'NavCSRM18
        '
        Me.NavCSRM18.Caption = "[CSRM18] F/G STOCK USED REPORT BY SPEC,SIZE"
        Me.NavCSRM18.Name = "NavCSRM18"
        '
        'NavCSRM20
        '
        Me.NavCSRM20.Caption = "[CSRM20] CS ORDER SHEET BALANCE"
        Me.NavCSRM20.Name = "NavCSRM20"
        '
        'NavCSRM21
        '
        Me.NavCSRM21.Caption = "[CSRM21] P/O LIST"
        Me.NavCSRM21.Name = "NavCSRM21"
        '
        'NavCSRM22
        '
        Me.NavCSRM22.Caption = "[CSRM22] UNCLOSE P/O LIST"
        Me.NavCSRM22.Name = "NavCSRM22"
        '
        'NavCSRM23
        '
        Me.NavCSRM23.Caption = "[CSRM23]COST OR GOOD - EXPENSE REGARDING THE CARGO FOR LORROZA"
        Me.NavCSRM23.Name = "NavCSRM23"
        '
        'NavCSRM24
        '
        Me.NavCSRM24.Caption = "[CSRM24] INVOICE LIST BY SUPPLY"
        Me.NavCSRM24.Name = "NavCSRM24"
        '
        'NavCSRM25
        '
        Me.NavCSRM25.Caption = "[CSRM25] F/G STOCK BALANCE"
        Me.NavCSRM25.Name = "NavCSRM25"
        '
        'NavBarGroup12
        '
        Me.NavBarGroup12.Caption = "รายงานเหล็กอื่นๆ"
        Me.NavBarGroup12.Expanded = True
        Me.NavBarGroup12.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR051), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR053), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR054), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR36), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR43), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR43A)})
        Me.NavBarGroup12.Name = "NavBarGroup12"
        Me.NavBarGroup12.Visible = False
        '
        'NavCSR051
        '
        Me.NavCSR051.Caption = "รายงาน RECUT"
        Me.NavCSR051.Name = "NavCSR051"
        '
        'NavCSR053
        '
        Me.NavCSR053.Caption = "รายงาน SEMI-FINISH GOODS"
        Me.NavCSR053.Name = "NavCSR053"
        '
        'NavCSR054
        '
        Me.NavCSR054.Caption = "รายงาน REWIND COIL"
        Me.NavCSR054.Name = "NavCSR054"
        '
        'NavCSR36
        '
        Me.NavCSR36.Caption = "รายงาน DEFECT LIST"
        Me.NavCSR36.Name = "NavCSR36"
        '
        'NavCSR43
        '
        Me.NavCSR43.Caption = "รายงาน SCRAP LIST ON DATE"
        Me.NavCSR43.Name = "NavCSR43"
        '
        'NavCSR43A
        '
        Me.NavCSR43A.Caption = "รายงาน SCRAP LIST ON DATE ( +INV NO.)"
        Me.NavCSR43A.Name = "NavCSR43A"
        '
        'NavCSINB
        '
        Me.NavCSINB.ActiveGroup = Me.NavBarGroup5
        Me.NavCSINB.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.NavCSINB.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavCSINB.Appearance.GroupHeader.Options.UseFont = True
        Me.NavCSINB.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup5, Me.NavBarGroup6, Me.NavBarGroup7, Me.NavBarGroup8, Me.NavBarGroup9, Me.NavBarGroup40})
        Me.NavCSINB.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavCSP01, Me.NavCSP02, Me.NavCSP03_1, Me.NavCSP03_2, Me.NavCSP03_3, Me.NavCSP26, Me.NavCSP12, Me.NavCSP14, Me.NavCSP24, Me.NavLIST_NC_FG, Me.NavLIST_NC_MC, Me.NavLIST_C1, Me.NavLIST_C2, Me.NavCANCEL_DO, Me.NavCSP28, Me.NavSTFG, Me.NavSTMC, Me.NavCAL01, Me.NavCAL02, Me.NavCSPO, Me.NavCSP01_SUBCON, Me.NavCSP02_SUBCON, Me.NavCSPO_CLOSE, Me.NavCSPOAP, Me.NavCSPAO, Me.NavCSPAR, Me.NavCSCTO, Me.NavCSCTR, Me.NavCSCTRS, Me.NavCSPlan, Me.NavCSPP, Me.NavCSP13, Me.NavCSCTR_UNP, Me.NavCS_CLAIM, Me.NavCS_INB, Me.NavCSPM, Me.NavCSBP, Me.NavCSBI, Me.NavCSBB, Me.NavCSBN})
        Me.NavCSINB.Location = New System.Drawing.Point(6, 3)
        Me.NavCSINB.Name = "NavCSINB"
        Me.NavCSINB.Size = New System.Drawing.Size(321, 597)
        Me.NavCSINB.TabIndex = 0
        Me.NavCSINB.Text = "NavBarControl5"
        '
        'NavBarGroup5
        '
        Me.NavBarGroup5.Caption = "MATERIAL RECEIVING PROGRAM"
        Me.NavBarGroup5.Expanded = True
        Me.NavBarGroup5.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSPO), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP01), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP02), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP01_SUBCON), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP02_SUBCON), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSPOAP), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSPO_CLOSE), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSCTO), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSCTR), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSPAO), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSPAR), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSCTRS), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSCTR_UNP), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP26), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSPlan), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSPP), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP13), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCS_CLAIM), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCS_INB), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSPM)})
        Me.NavBarGroup5.Name = "NavBarGroup5"
        '
        'NavCSPO
        '
        Me.NavCSPO.Caption = "[CSPO] MAKE PURCHASE ORDER"
        Me.NavCSPO.Name = "NavCSPO"
        '
        'NavCSP01
        '
        Me.NavCSP01.Caption = "[CSP01] MASTER COIL RECEIVEING #1"
        Me.NavCSP01.Name = "NavCSP01"
        '
        'NavCSP02
        '
        Me.NavCSP02.Caption = "[CSP02] MASTER COIL RECEIVEING #2"
        Me.NavCSP02.Name = "NavCSP02"
        '
        'NavCSP01_SUBCON
        '
        Me.NavCSP01_SUBCON.Caption = "[CSP01_SUBCON] MASTER COIL RECEIVEING #1 SUBCON"
        Me.NavCSP01_SUBCON.Name = "NavCSP01_SUBCON"
        '
        'NavCSP02_SUBCON
        '
        Me.NavCSP02_SUBCON.Caption = "[CSP02_SUBCON] MASTER COIL RECEIVEING #2 SUBCON"
        Me.NavCSP02_SUBCON.Name = "NavCSP02_SUBCON"
        '
        'NavCSPOAP
        '
        Me.NavCSPOAP.Caption = "[CSPOAP] APPROVE PURCHASE ORDER"
        Me.NavCSPOAP.Name = "NavCSPOAP"
        '
        'NavCSPO_CLOSE
        '
        Me.NavCSPO_CLOSE.Caption = "[CSPO_CLOSE] CLOSE PURCHASE ORDER"
        Me.NavCSPO_CLOSE.Name = "NavCSPO_CLOSE"
        '
        'NavCSCTO
        '
        Me.NavCSCTO.Caption = "[CSCTO] MAKE CUTTING ORDER"
        Me.NavCSCTO.Name = "NavCSCTO"
        '
        'NavCSCTR
        '
        Me.NavCSCTR.Caption = "[CSCTR] CUTTING ORDER RESULT"
        Me.NavCSCTR.Name = "NavCSCTR"
        '
        'NavCSPAO
        '
        Me.NavCSPAO.Caption = "[CSPAO] MAKE PACKING ORDER"
        Me.NavCSPAO.Name = "NavCSPAO"
        '
        'NavCSPAR
        '
        Me.NavCSPAR.Caption = "[CSPAR] PACKING ORDER RESULT"
        Me.NavCSPAR.Name = "NavCSPAR"
        '
        'NavCSCTRS
        '
        Me.NavCSCTRS.Caption = "[CSCTR_S] CUTTING ORDER RESULT SPECIAL"
        Me.NavCSCTRS.Name = "NavCSCTRS"
        '
        'NavCSCTR_UNP
        '
        Me.NavCSCTR_UNP.Caption = "[CSCTR_UNP] CUTTING ORDER RESULT AS UNPLANNED"
        Me.NavCSCTR_UNP.Name = "NavCSCTR_UNP"
        '
        'NavCSP26
        '
        Me.NavCSP26.Caption = "[CSP26] OUT SOURCE RECEIVING"
        Me.NavCSP26.Name = "NavCSP26"
        '
        'NavCSPlan
        '
        Me.NavCSPlan.Caption = "[CS PLAN] PLAN SLITTING / CUTTING"
        Me.NavCSPlan.Name = "NavCSPlan"
        '
        'NavCSPP
        '
        Me.NavCSPP.Caption = "[CSPP] PACK PROCESS PROGRAM"
        Me.NavCSPP.Name = "NavCSPP"
        '
        'NavCSP13
        '
        Me.NavCSP13.Caption = "[CSP13] CHANGE MATCODE, SPEC, SIZE FOR F/G"
        Me.NavCSP13.Name = "NavCSP13"
        '
        'NavCS_CLAIM
        '
        Me.NavCS_CLAIM.Caption = "[CS_CLAIM] SALE RETURN RECEIVING"
        Me.NavCS_CLAIM.Name = "NavCS_CLAIM"
        '
        'NavCS_INB
        '
        Me.NavCS_INB.Caption = "[CSINB] INVENTORY BOOK PROCESS"
        Me.NavCS_INB.Name = "NavCS_INB"
        '
        'NavCSPM
        '
        Me.NavCSPM.Caption = "[CSPM] PRODUCTIVITY"
        Me.NavCSPM.Name = "NavCSPM"
        '
        'NavBarGroup6
        '
        Me.NavBarGroup6.Caption = "DELIVERY CUT STOCK PROGRAM"
        Me.NavBarGroup6.Expanded = True
        Me.NavBarGroup6.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP12), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP14), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP24)})
        Me.NavBarGroup6.Name = "NavBarGroup6"
        '
        'NavCSP12
        '
        Me.NavCSP12.Caption = "[CSP12] D/O CUT STOCK"
        Me.NavCSP12.Name = "NavCSP12"
        '
        'NavCSP14
        '
        Me.NavCSP14.Caption = "โปรแกรมโอนสต็อค CONSIGMENT"
        Me.NavCSP14.Name = "NavCSP14"
        Me.NavCSP14.Visible = False
        '
        'NavCSP24
        '
        Me.NavCSP24.Caption = "[CSP24] TRANSFER CUT STOCK"
        Me.NavCSP24.Name = "NavCSP24"
        '
        'NavBarGroup7
        '
        Me.NavBarGroup7.Caption = "CLAIM PROGRAM"
        Me.NavBarGroup7.Expanded = True
        Me.NavBarGroup7.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP03_1), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP03_2), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP03_3), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavLIST_NC_FG), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavLIST_NC_MC), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavLIST_C1), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavLIST_C2)})
        Me.NavBarGroup7.Name = "NavBarGroup7"
        '
        'NavCSP03_1
        '
        Me.NavCSP03_1.Caption = "[CSP03_1] FINISH GOODS CLAIM"
        Me.NavCSP03_1.Name = "NavCSP03_1"
        '
        'NavCSP03_2
        '
        Me.NavCSP03_2.Caption = "[CSP03_2] TRANSFER RECEIVING"
        Me.NavCSP03_2.Name = "NavCSP03_2"
        '
        'NavCSP03_3
        '
        Me.NavCSP03_3.Caption = "[CSP03_3] SCRAP RECEIVING"
        Me.NavCSP03_3.Name = "NavCSP03_3"
        '
        'NavLIST_NC_FG
        '
        Me.NavLIST_NC_FG.Caption = "F/G NC REPORT"
        Me.NavLIST_NC_FG.Name = "NavLIST_NC_FG"
        Me.NavLIST_NC_FG.Visible = False
        '
        'NavLIST_NC_MC
        '
        Me.NavLIST_NC_MC.Caption = "R/M NC REPORT"
        Me.NavLIST_NC_MC.Name = "NavLIST_NC_MC"
        Me.NavLIST_NC_MC.Visible = False
        '
        'NavLIST_C1
        '
        Me.NavLIST_C1.Caption = "F/G CLAIM REPORT - C1"
        Me.NavLIST_C1.Name = "NavLIST_C1"
        Me.NavLIST_C1.Visible = False
        '
        'NavLIST_C2
        '
        Me.NavLIST_C2.Caption = "F/G CLAIM REPORT - C2"
        Me.NavLIST_C2.Name = "NavLIST_C2"
        Me.NavLIST_C2.Visible = False
        '
        'NavBarGroup8
        '
        Me.NavBarGroup8.Caption = "STOCK AREA PROGRAM"
        Me.NavBarGroup8.Expanded = True
        Me.NavBarGroup8.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCANCEL_DO), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP28), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavSTFG), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavSTMC)})
        Me.NavBarGroup8.Name = "NavBarGroup8"
        '
        'NavCANCEL_DO
        '
        Me.NavCANCEL_DO.Caption = "โปรแกรมยกเลิก D/O "
        Me.NavCANCEL_DO.Name = "NavCANCEL_DO"
        Me.NavCANCEL_DO.Visible = False
        '
        'NavCSP28
        '
        Me.NavCSP28.Caption = "โปรแกรมกรอกลบ D/O Detail "
        Me.NavCSP28.Name = "NavCSP28"
        Me.NavCSP28.Visible = False
        '
        'NavSTFG
        '
        Me.NavSTFG.Caption = "[STFG] EDIT ST - AREA F/G "
        Me.NavSTFG.Name = "NavSTFG"
        '
        'NavSTMC
        '
        Me.NavSTMC.Caption = "[STMC] EDIT ST - AREA R/M "
        Me.NavSTMC.Name = "NavSTMC"
        '
        'NavBarGroup9
        '
        Me.NavBarGroup9.Caption = "ชุดโปรแกรมคำนวณค่าเหล็ก"
        Me.NavBarGroup9.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCAL01), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCAL02)})
        Me.NavBarGroup9.Name = "NavBarGroup9"
        Me.NavBarGroup9.Visible = False
        '
        'NavCAL01
        '
        Me.NavCAL01.Caption = "โปรแกรมคำนวณสำหรับเหล็กม้วน (COIL)"
        Me.NavCAL01.Name = "NavCAL01"
        '
        'NavCAL02
        '
        Me.NavCAL02.Caption = "โปรแกรมคำนวณสำหรับเหล็กแผ่น (SHEET)"
        Me.NavCAL02.Name = "NavCAL02"
        '
        'NavBarGroup40
        '
        Me.NavBarGroup40.Caption = "BOOK RATE"
        Me.NavBarGroup40.Expanded = True
        Me.NavBarGroup40.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSBP), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSBI), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSBB), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSBN)})
        Me.NavBarGroup40.Name = "NavBarGroup40"
        '
        'NavCSBP
        '
        Me.NavCSBP.Caption = "[CSBP] BOOK P/O"
        Me.NavCSBP.Name = "NavCSBP"
        '
        'NavCSBI
        '
        Me.NavCSBI.Caption = "[CSBI] BOOK INVOICE"
        Me.NavCSBI.Name = "NavCSBI"
        '
        'NavCSBB
        '
        Me.NavCSBB.Caption = "[CSBB] BOOK BALANCE"
        Me.NavCSBB.Name = "NavCSBB"
        '
        'NavCSBN
        '
        Me.NavCSBN.Caption = "[CSBN] BOOKING NO"
        Me.NavCSBN.Name = "NavCSBN"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.NavBarControl9)
        Me.XtraTabPage3.Controls.Add(Me.NavBarControl8)
        Me.XtraTabPage3.Image = CType(resources.GetObject("XtraTabPage3.Image"), System.Drawing.Image)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Size = New System.Drawing.Size(1003, 603)
        Me.XtraTabPage3.Text = "Product Management"
        '
        'NavBarControl9
        '
        Me.NavBarControl9.ActiveGroup = Me.NavBarGroup20
        Me.NavBarControl9.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl9.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl9.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup18, Me.NavBarGroup19, Me.NavBarGroup20})
        Me.NavBarControl9.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavCMP001, Me.NavCMP002, Me.NavCSR032, Me.NavCSR035, Me.NavCSR031, Me.NavCSR041, Me.NavCSR041Z, Me.NavCSR025, Me.NavCSR028, Me.NavCSR029, Me.NavCSR029A, Me.NavCSR031A, Me.NavCSR037, Me.NavCSR084, Me.NavCSR22C, Me.NavCSR23, Me.NavCSR026, Me.NavCSR026B, Me.NavCSR076, Me.NavCSR076A, Me.NavCSR077B, Me.NavCSR077D})
        Me.NavBarControl9.Location = New System.Drawing.Point(472, 20)
        Me.NavBarControl9.Name = "NavBarControl9"
        Me.NavBarControl9.Size = New System.Drawing.Size(392, 519)
        Me.NavBarControl9.TabIndex = 1
        Me.NavBarControl9.Text = "NavBarControl9"
        '
        'NavBarGroup20
        '
        Me.NavBarGroup20.Caption = "โปรแกรมพิมพ์สติกเกอร์สำหรับติด FINISH GOODS"
        Me.NavBarGroup20.Expanded = True
        Me.NavBarGroup20.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR026), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR026B), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR076), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR076A), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR077B), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR077D)})
        Me.NavBarGroup20.Name = "NavBarGroup20"
        '
        'NavCSR026
        '
        Me.NavCSR026.Caption = "โปรแกรมพิมพ์ใบ PACKING CARD ตามหมายเลข"
        Me.NavCSR026.Name = "NavCSR026"
        '
        'NavCSR026B
        '
        Me.NavCSR026B.Caption = "โปรแกรมพิมพ์ใบ PACKING CARD ชั่วคราว"
        Me.NavCSR026B.Name = "NavCSR026B"
        '
        'NavCSR076
        '
        Me.NavCSR076.Caption = "โปรแกรมพิมพ์ PACKING CARD ย่อย"
        Me.NavCSR076.Name = "NavCSR076"
        '
        'NavCSR076A
        '
        Me.NavCSR076A.Caption = "โปรแกรมพิมพ์ PACKING CARD ย่อยของ ELNOLOR"
        Me.NavCSR076A.Name = "NavCSR076A"
        '
        'NavCSR077B
        '
        Me.NavCSR077B.Caption = "โปรแกรมพิมพ์ PACKING CARD ( LANTEBEX )"
        Me.NavCSR077B.Name = "NavCSR077B"
        '
        'NavCSR077D
        '
        Me.NavCSR077D.Caption = "โปรแกรมพิมพ์ PACKING PLAN"
        Me.NavCSR077D.Name = "NavCSR077D"
        '
        'NavBarGroup18
        '
        Me.NavBarGroup18.Caption = "รายงาน PRODUCTIVITY"
        Me.NavBarGroup18.Expanded = True
        Me.NavBarGroup18.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCMP001), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCMP002), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR032), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR035), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR031), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR041), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR041Z)})
        Me.NavBarGroup18.Name = "NavBarGroup18"
        '
        'NavCMP001
        '
        Me.NavCMP001.Caption = "รายงาน PRODUCTIVITY ACTUAL AND FINISH GOODS (BY MACHINE)"
        Me.NavCMP001.Name = "NavCMP001"
        '
        'NavCMP002
        '
        Me.NavCMP002.Caption = "รายงาน PRODUCTIVITY ACTUAL AND FINISH GOODS (BY CUSTOMER)"
        Me.NavCMP002.Name = "NavCMP002"
        '
        'NavCSR032
        '
        Me.NavCSR032.Caption = "รายงาน PRODUCTIVITY BY SPEC (GOODS+DEFECT)"
        Me.NavCSR032.Name = "NavCSR032"
        '
        'NavCSR035
        '
        Me.NavCSR035.Caption = "รายงาน PRODUCTIVITY PLAN-ACUL"
        Me.NavCSR035.Name = "NavCSR035"
        '
        'NavCSR031
        '
        Me.NavCSR031.Caption = "รายงาน PRODUCTIVITY AND SCRAP"
        Me.NavCSR031.Name = "NavCSR031"
        '
        'NavCSR041
        '
        Me.NavCSR041.Caption = "รายงาน DAILY CUTTING ACTUAL แบบที่ 1"
        Me.NavCSR041.Name = "NavCSR041"
        '
        'NavCSR041Z
        '
        Me.NavCSR041Z.Caption = "รายงาน DAILY CUTTING ACTUAL แบบที่ 2"
        Me.NavCSR041Z.Name = "NavCSR041Z"
        '
        'NavBarGroup19
        '
        Me.NavBarGroup19.Caption = "รายงาน PLANNING"
        Me.NavBarGroup19.Expanded = True
        Me.NavBarGroup19.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR025), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR028), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR029), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR029A), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR031A), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR037), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR084), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR22C), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR23)})
        Me.NavBarGroup19.Name = "NavBarGroup19"
        '
        'NavCSR025
        '
        Me.NavCSR025.Caption = "รายงาน FINISH GOODS LOADING REPORT"
        Me.NavCSR025.Name = "NavCSR025"
        '
        'NavCSR028
        '
        Me.NavCSR028.Caption = "รายงาน SALE ORDER CHECKING REPORT"
        Me.NavCSR028.Name = "NavCSR028"
        '
        'NavCSR029
        '
        Me.NavCSR029.Caption = "รายงาน ใบสั่งตัดทั้งหมดที่ยังค้างอยู่ตาม LINE แบบที่ 1"
        Me.NavCSR029.Name = "NavCSR029"
        '
        'NavCSR029A
        '
        Me.NavCSR029A.Caption = "รายงาน ใบสั่งตัดทั้งหมดที่ยังค้างอยู่ตาม LINE แบบที่ 2"
        Me.NavCSR029A.Name = "NavCSR029A"
        '
        'NavCSR031A
        '
        Me.NavCSR031A.Caption = "รายงาน DAILY CHECKING SCRAP REPORT"
        Me.NavCSR031A.Name = "NavCSR031A"
        '
        'NavCSR037
        '
        Me.NavCSR037.Caption = "รายงาน ตรวจสอบน้ำหนัก COIL-FINISH GOODS-SCRAP ในขบวนการผลิต"
        Me.NavCSR037.Name = "NavCSR037"
        '
        'NavCSR084
        '
        Me.NavCSR084.Caption = "รายงาน THICK, SIZE BY LINE"
        Me.NavCSR084.Name = "NavCSR084"
        '
        'NavCSR22C
        '
        Me.NavCSR22C.Caption = "รายงาน ใบสั่งตัด CUTTING ORDER"
        Me.NavCSR22C.Name = "NavCSR22C"
        '
        'NavCSR23
        '
        Me.NavCSR23.Caption = "รายงาน SCHEDULE ประจำวัน"
        Me.NavCSR23.Name = "NavCSR23"
        '
        'NavBarControl8
        '
        Me.NavBarControl8.ActiveGroup = Me.NavBarGroup17
        Me.NavBarControl8.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl8.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl8.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup16, Me.NavBarGroup17})
        Me.NavBarControl8.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavCSP04, Me.NavCSP05, Me.NavCSP04A, Me.NavCSP05A, Me.NavCMC01, Me.NavCSP06, Me.NavCSP07, Me.NavCSP19, Me.NavCSP25, Me.NavFIND2, Me.NavFIND3})
        Me.NavBarControl8.Location = New System.Drawing.Point(121, 20)
        Me.NavBarControl8.Name = "NavBarControl8"
        Me.NavBarControl8.Size = New System.Drawing.Size(331, 277)
        Me.NavBarControl8.TabIndex = 0
        Me.NavBarControl8.Text = "NavBarControl8"
        '
        'NavBarGroup17
        '
        Me.NavBarGroup17.Caption = "ชุดโปรแกรมจัดการ Finish Goods"
        Me.NavBarGroup17.Expanded = True
        Me.NavBarGroup17.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP06), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP07), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP19), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP25), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavFIND2), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavFIND3)})
        Me.NavBarGroup17.Name = "NavBarGroup17"
        '
        'NavCSP06
        '
        Me.NavCSP06.Caption = "โปรแกรมกรอกแยกแพ็ค"
        Me.NavCSP06.Name = "NavCSP06"
        '
        'NavCSP07
        '
        Me.NavCSP07.Caption = "โปรแกรมกรอก RECUT"
        Me.NavCSP07.Name = "NavCSP07"
        '
        'NavCSP19
        '
        Me.NavCSP19.Caption = "โปรแกรมกรอก NEW QTY WEIGHT F/G"
        Me.NavCSP19.Name = "NavCSP19"
        '
        'NavCSP25
        '
        Me.NavCSP25.Caption = "โปรแกรมแก้ไข WAREHOUSE CODE"
        Me.NavCSP25.Name = "NavCSP25"
        '
        'NavFIND2
        '
        Me.NavFIND2.Caption = "โปรแกรมค้นหา PART CODE"
        Me.NavFIND2.Name = "NavFIND2"
        '
        'NavFIND3
        '
        Me.NavFIND3.Caption = "โปรแกรมค้นหา MATERIAL CODE"
        Me.NavFIND3.Name = "NavFIND3"
        '
        'NavBarGroup16
        '
        Me.NavBarGroup16.Caption = "ชุดโปรแกรมจัดการใบสั่งตัด"
        Me.NavBarGroup16.Expanded = True
        Me.NavBarGroup16.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP04), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP05), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP04A), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP05A), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCMC01)})
        Me.NavBarGroup16.Name = "NavBarGroup16"
        '
        'NavCSP04
        '
        Me.NavCSP04.Caption = "โปรแกรมกรอกแผนการสั่งตัด"
        Me.NavCSP04.Name = "NavCSP04"
        '
        'NavCSP05
        '
        Me.NavCSP05.Caption = "โปรแกรมกรอกบันทึกผลการตัด"
        Me.NavCSP05.Name = "NavCSP05"
        '
        'NavCSP04A
        '
        Me.NavCSP04A.Caption = "โปรแกรมกรอกการวางแผนประจำวัน"
        Me.NavCSP04A.Name = "NavCSP04A"
        '
        'NavCSP05A
        '
        Me.NavCSP05A.Caption = "โปรแกรมค้นหา CUTTING ORDER"
        Me.NavCSP05A.Name = "NavCSP05A"
        '
        'NavCMC01
        '
        Me.NavCMC01.Caption = "โปรแกรมแก้ไข รหัสเครื่องจักรในใบสั่งตัด"
        Me.NavCMC01.Name = "NavCMC01"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.NavBarControl19)
        Me.XtraTabPage4.Controls.Add(Me.NavBarControl12)
        Me.XtraTabPage4.Controls.Add(Me.NavBarControl11)
        Me.XtraTabPage4.Controls.Add(Me.NavBarControl10)
        Me.XtraTabPage4.Image = CType(resources.GetObject("XtraTabPage4.Image"), System.Drawing.Image)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(1003, 603)
        Me.XtraTabPage4.Text = "Sale Management"
        '
        'NavBarControl19
        '
        Me.NavBarControl19.ActiveGroup = Me.NavBarGroup34
        Me.NavBarControl19.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl19.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl19.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup34})
        Me.NavBarControl19.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavCSRO64_01, Me.NavCSRO64_02, Me.NavCSRO64_03, Me.NavCSRO64_04, Me.NavCSR070, Me.NavCSR070_S})
        Me.NavBarControl19.Location = New System.Drawing.Point(522, 20)
        Me.NavBarControl19.Name = "NavBarControl19"
        Me.NavBarControl19.Size = New System.Drawing.Size(394, 146)
        Me.NavBarControl19.TabIndex = 2
        Me.NavBarControl19.Text = "NavBarControl12"
        '
        'NavBarGroup34
        '
        Me.NavBarGroup34.Caption = "SALE REPORT"
        Me.NavBarGroup34.Expanded = True
        Me.NavBarGroup34.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRO64_01), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRO64_02), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRO64_03), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRO64_04), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR070), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR070_S)})
        Me.NavBarGroup34.Name = "NavBarGroup34"
        '
        'NavCSRO64_01
        '
        Me.NavCSRO64_01.Caption = "[CSRO64_01] SALE REPORT BY CUSTOMER"
        Me.NavCSRO64_01.Name = "NavCSRO64_01"
        '
        'NavCSRO64_02
        '
        Me.NavCSRO64_02.Caption = "[CSRO64_02] SALE REPORT BY CUSTOMER 2"
        Me.NavCSRO64_02.Name = "NavCSRO64_02"
        '
        'NavCSRO64_03
        '
        Me.NavCSRO64_03.Caption = "[CSRO64_03] SALE REPORT BY MAT SPEC"
        Me.NavCSRO64_03.Name = "NavCSRO64_03"
        '
        'NavCSRO64_04
        '
        Me.NavCSRO64_04.Caption = "[CSRO64_04] SALE REPORT BY MAT SPEC 2"
        Me.NavCSRO64_04.Name = "NavCSRO64_04"
        '
        'NavCSR070
        '
        Me.NavCSR070.Caption = "[CSR070] SALE REPORT BY COMMODITY"
        Me.NavCSR070.Name = "NavCSR070"
        '
        'NavCSR070_S
        '
        Me.NavCSR070_S.Caption = "[CSR070_S] SUMMARY SALE REPORT BY COMMODITY"
        Me.NavCSR070_S.Name = "NavCSR070_S"
        '
        'NavBarControl12
        '
        Me.NavBarControl12.ActiveGroup = Me.NavBarGroup25
        Me.NavBarControl12.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl12.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl12.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup25})
        Me.NavBarControl12.Location = New System.Drawing.Point(100, 563)
        Me.NavBarControl12.Name = "NavBarControl12"
        Me.NavBarControl12.Size = New System.Drawing.Size(394, 26)
        Me.NavBarControl12.TabIndex = 2
        Me.NavBarControl12.Text = "NavBarControl12"
        Me.NavBarControl12.Visible = False
        '
        'NavBarGroup25
        '
        Me.NavBarGroup25.Caption = "รายงานตรวจสอบ STOCK สินค้า"
        Me.NavBarGroup25.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR010E), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR010F), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR010I), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR034A), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR034B), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR038I), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR039C), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR039D), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR040)})
        Me.NavBarGroup25.Name = "NavBarGroup25"
        '
        'NavCSR010E
        '
        Me.NavCSR010E.Caption = "รายงานตรวจสอบจำนวน STOCK FINISH GOODS สำหรับ SALE"
        Me.NavCSR010E.Name = "NavCSR010E"
        '
        'NavCSR010F
        '
        Me.NavCSR010F.Caption = "รายงานเหล็ก FINISH GOODS คงเหลือ ตามลูกค้า"
        Me.NavCSR010F.Name = "NavCSR010F"
        '
        'NavCSR010I
        '
        Me.NavCSR010I.Caption = "รายงาน FINISH GOODS STOCK REPORT BY SPEC, THICK, SIZE"
        Me.NavCSR010I.Name = "NavCSR010I"
        '
        'NavCSR034A
        '
        Me.NavCSR034A.Caption = "รายงาน ตรวจสอบบัญชีรับจ่ายเหล็ก MASTER COIL (CONSIGNMENT)"
        Me.NavCSR034A.Name = "NavCSR034A"
        '
        'NavCSR034B
        '
        Me.NavCSR034B.Caption = "รายงาน ตรวจสอบบัญชีรับจ่ายเหล็ก MASTER COIL (OWN STOCK)"
        Me.NavCSR034B.Name = "NavCSR034B"
        '
        'NavCSR038I
        '
        Me.NavCSR038I.Caption = "รายงาน CUTTING REPORT ตามหมายเลข INVOICE"
        Me.NavCSR038I.Name = "NavCSR038I"
        '
        'NavCSR039C
        '
        Me.NavCSR039C.Caption = "รายงานตรวจสอบเหล็ก FINISH GOODS "
        Me.NavCSR039C.Name = "NavCSR039C"
        '
        'NavCSR039D
        '
        Me.NavCSR039D.Caption = "รายงานตรวจสอบเหล็ก FINISH GOODS ตาม CUST, SPEC, SIZE"
        Me.NavCSR039D.Name = "NavCSR039D"
        '
        'NavCSR040
        '
        Me.NavCSR040.Caption = "รายงานตรวจสอบจำนวน STOCK MASTER COIL สำหรับ SALE"
        Me.NavCSR040.Name = "NavCSR040"
        '
        'NavBarControl11
        '
        Me.NavBarControl11.ActiveGroup = Me.NavBarGroup24
        Me.NavBarControl11.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl11.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl11.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup23, Me.NavBarGroup24})
        Me.NavBarControl11.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavCSP081L, Me.NavCSP082L, Me.NavCSP08C1L, Me.NavCSP08C2L, Me.NavCSP023A_1L, Me.NavCSP023A_2L, Me.NavCSP023A, Me.NavCSR008D, Me.NavCSR008E, Me.NavCSR008F, Me.NavCSR008G, Me.NavCSR063A, Me.NavCSR066A, Me.NavCSRW03, Me.NavCSR061A, Me.NavCSR039A, Me.NavCSR039B, Me.NavCSR010E, Me.NavCSR010F, Me.NavCSR010I, Me.NavCSR034A, Me.NavCSR034B, Me.NavCSR038I, Me.NavCSR039C, Me.NavCSR039D, Me.NavCSR040})
        Me.NavBarControl11.Location = New System.Drawing.Point(100, 499)
        Me.NavBarControl11.Name = "NavBarControl11"
        Me.NavBarControl11.Size = New System.Drawing.Size(394, 58)
        Me.NavBarControl11.TabIndex = 1
        Me.NavBarControl11.Text = "NavBarControl11"
        Me.NavBarControl11.Visible = False
        '
        'NavBarGroup24
        '
        Me.NavBarGroup24.Caption = "รายงานการส่งสินค้า"
        Me.NavBarGroup24.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR008D), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR008E), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR008F), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR008G), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR063A), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR066A), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRW03), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR061A), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR039A), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR039B)})
        Me.NavBarGroup24.Name = "NavBarGroup24"
        '
        'NavCSR008D
        '
        Me.NavCSR008D.Caption = "รายงาน INTERNAL DELIVERY ORDER แบบที่ 1"
        Me.NavCSR008D.Name = "NavCSR008D"
        '
        'NavCSR008E
        '
        Me.NavCSR008E.Caption = "รายงาน INTERNAL DELIVERY ORDER [ OWN STOCK ]"
        Me.NavCSR008E.Name = "NavCSR008E"
        '
        'NavCSR008F
        '
        Me.NavCSR008F.Caption = "รายงาน INTERNAL DELIVERY ORDER [ CONSIGNMENT ]"
        Me.NavCSR008F.Name = "NavCSR008F"
        '
        'NavCSR008G
        '
        Me.NavCSR008G.Caption = "รายงาน INTERNAL DELIVERY ORDER แบบที่ 2"
        Me.NavCSR008G.Name = "NavCSR008G"
        '
        'NavCSR063A
        '
        Me.NavCSR063A.Caption = "รายงาน D/O ตามลูกค้า"
        Me.NavCSR063A.Name = "NavCSR063A"
        '
        'NavCSR066A
        '
        Me.NavCSR066A.Caption = "รายงาน D/O ที่ยังไม่ได้ทำ INVOICE"
        Me.NavCSR066A.Name = "NavCSR066A"
        '
        'NavCSRW03
        '
        Me.NavCSRW03.Caption = "รายงานสรุป  D/O รายวัน"
        Me.NavCSRW03.Name = "NavCSRW03"
        '
        'NavCSR061A
        '
        Me.NavCSR061A.Caption = "รายงาน DAILY INVOICE ISSUE BY CUSTOMER"
        Me.NavCSR061A.Name = "NavCSR061A"
        '
        'NavCSR039A
        '
        Me.NavCSR039A.Caption = "รายงานตรวจสอบสินค้าถึงกำหนดส่ง"
        Me.NavCSR039A.Name = "NavCSR039A"
        '
        'NavCSR039B
        '
        Me.NavCSR039B.Caption = "รายงานตรวจสอบ ORDER สำหรับ SALE"
        Me.NavCSR039B.Name = "NavCSR039B"
        '
        'NavBarGroup23
        '
        Me.NavBarGroup23.Caption = "โปรแกรมพิมพ์ใบส่งสินค้า และใบขนย้ายสินค้า"
        Me.NavBarGroup23.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP081L), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP082L), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP08C1L), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP08C2L), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP023A_1L), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP023A_2L), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP023A)})
        Me.NavBarGroup23.Name = "NavBarGroup23"
        '
        'NavCSP081L
        '
        Me.NavCSP081L.Caption = "โปรแกรมพิมพ์ใบ D/O ขาย FINISH GOODS ชนิด 1 บรรทัด"
        Me.NavCSP081L.Name = "NavCSP081L"
        '
        'NavCSP082L
        '
        Me.NavCSP082L.Caption = "โปรแกรมพิมพ์ใบ D/O ขาย FINISH GOODS ชนิด 2 บรรทัด"
        Me.NavCSP082L.Name = "NavCSP082L"
        '
        'NavCSP08C1L
        '
        Me.NavCSP08C1L.Caption = "โปรแกรมพิมพ์ใบ D/O ขาย MASTER COIL ชนิด 1 บรรทัด"
        Me.NavCSP08C1L.Name = "NavCSP08C1L"
        '
        'NavCSP08C2L
        '
        Me.NavCSP08C2L.Caption = "โปรแกรมพิมพ์ใบ D/O ขาย MASTER COIL ชนิด 2 บรรทัด"
        Me.NavCSP08C2L.Name = "NavCSP08C2L"
        '
        'NavCSP023A_1L
        '
        Me.NavCSP023A_1L.Caption = "โปรแกรมพิมพ์ใบ Internal D/O ชนิด 1 บรรทัด"
        Me.NavCSP023A_1L.Name = "NavCSP023A_1L"
        '
        'NavCSP023A_2L
        '
        Me.NavCSP023A_2L.Caption = "โปรแกรมพิมพ์ใบ Internal D/O ชนิด 2 บรรทัด"
        Me.NavCSP023A_2L.Name = "NavCSP023A_2L"
        '
        'NavCSP023A
        '
        Me.NavCSP023A.Caption = "โปรแกรมพิมพ์ใบ INTERNAL D/O"
        Me.NavCSP023A.Name = "NavCSP023A"
        '
        'NavBarControl10
        '
        Me.NavBarControl10.ActiveGroup = Me.NavBarGroup32
        Me.NavBarControl10.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl10.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl10.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup29, Me.NavBarGroup21, Me.NavBarGroup32, Me.NavBarGroup22})
        Me.NavBarControl10.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavCSP08, Me.NavCSP08D, Me.NavCSP11, Me.NavCSP21, Me.NavCSP23_1, Me.NavCSP23_2, Me.NavDO2, Me.NavDO3, Me.NavCSCPO, Me.NavCSSOS, Me.NavCSSMOS2, Me.NavCSSMDO, Me.NavCSSMDO2, Me.NavCSSMDO3, Me.NavCSSMDO4, Me.NavCSSMTF1, Me.NavCSSMTF2, Me.NavBarItem8, Me.NavCSSMDO_OT, Me.NavCSSMDO2_OT, Me.NavCSR063_01, Me.NavCSR063_02, Me.NavCSR063_03, Me.NavCSR063_04, Me.NavCSSA, Me.NavCSSAR})
        Me.NavBarControl10.Location = New System.Drawing.Point(129, 20)
        Me.NavBarControl10.Name = "NavBarControl10"
        Me.NavBarControl10.Size = New System.Drawing.Size(365, 412)
        Me.NavBarControl10.TabIndex = 0
        Me.NavBarControl10.Text = "NavBarControl10"
        '
        'NavBarGroup32
        '
        Me.NavBarGroup32.Caption = "DELIVERY NOTE REPORT"
        Me.NavBarGroup32.Expanded = True
        Me.NavBarGroup32.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR063_01), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR063_02), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR063_03), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR063_04)})
        Me.NavBarGroup32.Name = "NavBarGroup32"
        '
        'NavCSR063_01
        '
        Me.NavCSR063_01.Caption = "[CSR063_01] D/O REPORT BY MONTH"
        Me.NavCSR063_01.Name = "NavCSR063_01"
        '
        'NavCSR063_02
        '
        Me.NavCSR063_02.Caption = "[CSR063_02] D/O REPORT BY CUSTOMER"
        Me.NavCSR063_02.Name = "NavCSR063_02"
        '
        'NavCSR063_03
        '
        Me.NavCSR063_03.Caption = "[CSR063_03] D/O REPORT BY MAT SPEC"
        Me.NavCSR063_03.Name = "NavCSR063_03"
        '
        'NavCSR063_04
        '
        Me.NavCSR063_04.Caption = "[CSR063_04] D/O REPORT BY CUT STOCK"
        Me.NavCSR063_04.Name = "NavCSR063_04"
        '
        'NavBarGroup29
        '
        Me.NavBarGroup29.Caption = "CUSTOMER P/O AND ORDER SHEET"
        Me.NavBarGroup29.Expanded = True
        Me.NavBarGroup29.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSCPO), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSSMOS2)})
        Me.NavBarGroup29.Name = "NavBarGroup29"
        '
        'NavCSCPO
        '
        Me.NavCSCPO.Caption = "[CSCPO] MAKE CUSTOMER P/O"
        Me.NavCSCPO.Name = "NavCSCPO"
        '
        'NavCSSMOS2
        '
        Me.NavCSSMOS2.Caption = "[CSSMOS2] MAKE ORDER SHEET"
        Me.NavCSSMOS2.Name = "NavCSSMOS2"
        '
        'NavBarGroup21
        '
        Me.NavBarGroup21.Caption = "DELIVERY NOTE PROGRAM"
        Me.NavBarGroup21.Expanded = True
        Me.NavBarGroup21.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSSMDO), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSSMDO2), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSSMDO4), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSSMTF1), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSSMTF2), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem8), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSSMDO_OT), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSSMDO2_OT), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSSA), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSSAR)})
        Me.NavBarGroup21.Name = "NavBarGroup21"
        '
        'NavCSSMDO
        '
        Me.NavCSSMDO.Caption = "[CSSMDO] MAKE DELIVERY NOTE"
        Me.NavCSSMDO.Name = "NavCSSMDO"
        '
        'NavCSSMDO2
        '
        Me.NavCSSMDO2.Caption = "[CSSMDO2] MAKE DELIVERY NOTE For SUBCON"
        Me.NavCSSMDO2.Name = "NavCSSMDO2"
        '
        'NavCSSMDO4
        '
        Me.NavCSSMDO4.Caption = "[CSSMDO4] MAKE DELIVERY NOTE For MISC"
        Me.NavCSSMDO4.Name = "NavCSSMDO4"
        '
        'NavCSSMTF1
        '
        Me.NavCSSMTF1.Caption = "[CSSMTF1] MATERIAL TRANSFER SLIP"
        Me.NavCSSMTF1.Name = "NavCSSMTF1"
        '
        'NavCSSMTF2
        '
        Me.NavCSSMTF2.Caption = "[CSSMTF2] FINISH GOODS TRANSFER SLIP"
        Me.NavCSSMTF2.Name = "NavCSSMTF2"
        '
        'NavBarItem8
        '
        Me.NavBarItem8.Caption = "----------"
        Me.NavBarItem8.Enabled = False
        Me.NavBarItem8.Name = "NavBarItem8"
        '
        'NavCSSMDO_OT
        '
        Me.NavCSSMDO_OT.Caption = "[CSSMDO_OT] MAKE DELIVERY NOTE (OLD STOCK)"
        Me.NavCSSMDO_OT.Name = "NavCSSMDO_OT"
        '
        'NavCSSMDO2_OT
        '
        Me.NavCSSMDO2_OT.Caption = "[CSSMDO2_OT] MAKE DELIVERY NOTE (OLD STOCK) For SUBCON"
        Me.NavCSSMDO2_OT.Name = "NavCSSMDO2_OT"
        '
        'NavCSSA
        '
        Me.NavCSSA.Caption = "[CSSA] SCRAP SALE ATTACH SHEET"
        Me.NavCSSA.Name = "NavCSSA"
        '
        'NavCSSAR
        '
        Me.NavCSSAR.Caption = "[CSSAR] SCRAP RETURN SALE ATTACH SHEET"
        Me.NavCSSAR.Name = "NavCSSAR"
        '
        'NavBarGroup22
        '
        Me.NavBarGroup22.Caption = "ชุดโปรแกรมแก้ไข Delivery Order อื่นๆ"
        Me.NavBarGroup22.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavDO2), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavDO3)})
        Me.NavBarGroup22.Name = "NavBarGroup22"
        Me.NavBarGroup22.Visible = False
        '
        'NavDO2
        '
        Me.NavDO2.Caption = "โปรแกรมแก้ไข D/O CUSTOMER"
        Me.NavDO2.Name = "NavDO2"
        '
        'NavDO3
        '
        Me.NavDO3.Caption = "โปรแกรมแก้ไข D/O HEADER"
        Me.NavDO3.Name = "NavDO3"
        '
        'NavCSP08
        '
        Me.NavCSP08.Caption = "โปรแกรมกรอกทำ D/O ขาย F/G"
        Me.NavCSP08.Name = "NavCSP08"
        '
        'NavCSP08D
        '
        Me.NavCSP08D.Caption = "โปรแกรมกรอกทำ D/O ค่ารถบรรทุก"
        Me.NavCSP08D.Name = "NavCSP08D"
        '
        'NavCSP11
        '
        Me.NavCSP11.Caption = "โปรแกรมกรอกทำ D/O ขาย MASTER COIL"
        Me.NavCSP11.Name = "NavCSP11"
        '
        'NavCSP21
        '
        Me.NavCSP21.Caption = "โปรแกรมกรอกทำ D/O อื่นๆ"
        Me.NavCSP21.Name = "NavCSP21"
        '
        'NavCSP23_1
        '
        Me.NavCSP23_1.Caption = "โปรแกรมกรอกทำ Transfer D/O F/G"
        Me.NavCSP23_1.Name = "NavCSP23_1"
        '
        'NavCSP23_2
        '
        Me.NavCSP23_2.Caption = "โปรแกรมกรอกทำ Transfer D/O M/C"
        Me.NavCSP23_2.Name = "NavCSP23_2"
        '
        'NavCSSOS
        '
        Me.NavCSSOS.Caption = "โปรแกรมกรอกทำ ORDER SHEET"
        Me.NavCSSOS.Name = "NavCSSOS"
        '
        'NavCSSMDO3
        '
        Me.NavCSSMDO3.Caption = "[CSSMDO3] MAKE DELIVERY NOTE For MOTHER COIL"
        Me.NavCSSMDO3.Name = "NavCSSMDO3"
        '
        'XtraTabPage5
        '
        Me.XtraTabPage5.Controls.Add(Me.NavBarControl17)
        Me.XtraTabPage5.Controls.Add(Me.NavBarControl14)
        Me.XtraTabPage5.Controls.Add(Me.NavBarControl18)
        Me.XtraTabPage5.Controls.Add(Me.NavBarControl13)
        Me.XtraTabPage5.Image = CType(resources.GetObject("XtraTabPage5.Image"), System.Drawing.Image)
        Me.XtraTabPage5.Name = "XtraTabPage5"
        Me.XtraTabPage5.Size = New System.Drawing.Size(1003, 603)
        Me.XtraTabPage5.Text = "Inventory Physical Check"
        '
        'NavBarControl17
        '
        Me.NavBarControl17.ActiveGroup = Me.NavBarGroup37
        Me.NavBarControl17.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl17.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl17.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup37})
        Me.NavBarControl17.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavAddMat, Me.NavAddFG, Me.NavAdjMat, Me.NavAdjFG, Me.NavDelMat, Me.NavDelFG})
        Me.NavBarControl17.Location = New System.Drawing.Point(698, 524)
        Me.NavBarControl17.Name = "NavBarControl17"
        Me.NavBarControl17.Size = New System.Drawing.Size(124, 76)
        Me.NavBarControl17.TabIndex = 2
        Me.NavBarControl17.Text = "NavBarControl17"
        Me.NavBarControl17.Visible = False
        '
        'NavBarGroup37
        '
        Me.NavBarGroup37.Caption = "ADJUST STOCK PROGRAM"
        Me.NavBarGroup37.Expanded = True
        Me.NavBarGroup37.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavAddMat), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavAddFG), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavAdjMat), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavAdjFG), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavDelMat), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavDelFG)})
        Me.NavBarGroup37.Name = "NavBarGroup37"
        '
        'NavAddMat
        '
        Me.NavAddMat.Caption = "[TALTAFEN05] ADD MAT-NO"
        Me.NavAddMat.Name = "NavAddMat"
        '
        'NavAddFG
        '
        Me.NavAddFG.Caption = "[TALTAFEN06] ADD F/G"
        Me.NavAddFG.Name = "NavAddFG"
        '
        'NavAdjMat
        '
        Me.NavAdjMat.Caption = "[TALTAFEN07] ADJUST MAT-NO"
        Me.NavAdjMat.Name = "NavAdjMat"
        '
        'NavAdjFG
        '
        Me.NavAdjFG.Caption = "[TALTAFEN08] ADJUST F/G"
        Me.NavAdjFG.Name = "NavAdjFG"
        '
        'NavDelMat
        '
        Me.NavDelMat.Caption = "[TALTAFEN09] DELETE MAT-NO"
        Me.NavDelMat.Name = "NavDelMat"
        '
        'NavDelFG
        '
        Me.NavDelFG.Caption = "[TALTAFEN10] DELETE F/G"
        Me.NavDelFG.Name = "NavDelFG"
        '
        'NavBarControl14
        '
        Me.NavBarControl14.ActiveGroup = Me.NavBarGroup27
        Me.NavBarControl14.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl14.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl14.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup27})
        Me.NavBarControl14.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavPHR01, Me.NavPHR02, Me.NavPHR03, Me.NavPHR05, Me.NavPHR07})
        Me.NavBarControl14.Location = New System.Drawing.Point(828, 524)
        Me.NavBarControl14.Name = "NavBarControl14"
        Me.NavBarControl14.Size = New System.Drawing.Size(126, 76)
        Me.NavBarControl14.TabIndex = 1
        Me.NavBarControl14.Text = "NavBarControl14"
        Me.NavBarControl14.Visible = False
        '
        'NavBarGroup27
        '
        Me.NavBarGroup27.Caption = "REPORT CHECK STOCK"
        Me.NavBarGroup27.Expanded = True
        Me.NavBarGroup27.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPHR01), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPHR02), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPHR03), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPHR05), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavPHR07)})
        Me.NavBarGroup27.Name = "NavBarGroup27"
        '
        'NavPHR01
        '
        Me.NavPHR01.Caption = "[PHR01] REPORT STOCK AREA"
        Me.NavPHR01.Name = "NavPHR01"
        '
        'NavPHR02
        '
        Me.NavPHR02.Caption = "[PHR02] REPORT CHECK NOT EXIST IN DATABASE"
        Me.NavPHR02.Name = "NavPHR02"
        '
        'NavPHR03
        '
        Me.NavPHR03.Caption = "[PHR03] REPORT CHECK NOT EXIST IN STOCK"
        Me.NavPHR03.Name = "NavPHR03"
        '
        'NavPHR05
        '
        Me.NavPHR05.Caption = "[PHR04] REPORT CHECK QUANTITIES "
        Me.NavPHR05.Name = "NavPHR05"
        '
        'NavPHR07
        '
        Me.NavPHR07.Caption = "[PHR05] REPORT CHECK WEIGHT "
        Me.NavPHR07.Name = "NavPHR07"
        '
        'NavBarControl18
        '
        Me.NavBarControl18.ActiveGroup = Me.NavBarGroup33
        Me.NavBarControl18.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl18.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl18.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup33})
        Me.NavBarControl18.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavCSCHSTK1, Me.NavCSCHSTK2, Me.NavCSCHSTK3, Me.NavCSCHSTK4, Me.NavCSCHSTK5, Me.NavCSCHSTK6, Me.NavCSCHSTK7, Me.NavCSCHSTK8, Me.NavBarItem9})
        Me.NavBarControl18.Location = New System.Drawing.Point(91, 50)
        Me.NavBarControl18.Name = "NavBarControl18"
        Me.NavBarControl18.Size = New System.Drawing.Size(421, 200)
        Me.NavBarControl18.TabIndex = 0
        Me.NavBarControl18.Text = "NavBarControl13"
        '
        'NavBarGroup33
        '
        Me.NavBarGroup33.Caption = "CHECK STOCK"
        Me.NavBarGroup33.Expanded = True
        Me.NavBarGroup33.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSCHSTK1), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSCHSTK2), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSCHSTK3), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSCHSTK4), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSCHSTK5), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSCHSTK6), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSCHSTK7), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSCHSTK8), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem9)})
        Me.NavBarGroup33.Name = "NavBarGroup33"
        '
        'NavCSCHSTK1
        '
        Me.NavCSCHSTK1.Caption = "(CSCHSTK1) CLEAR CHECK STOCK DATA / IMPORT CHECK STOCK DATA"
        Me.NavCSCHSTK1.Name = "NavCSCHSTK1"
        '
        'NavCSCHSTK2
        '
        Me.NavCSCHSTK2.Caption = "(CSCHSTK2) CHECK STOCK"
        Me.NavCSCHSTK2.Name = "NavCSCHSTK2"
        '
        'NavCSCHSTK3
        '
        Me.NavCSCHSTK3.Caption = "(CSCHSTK3) ADJUST STOCK"
        Me.NavCSCHSTK3.Name = "NavCSCHSTK3"
        '
        'NavCSCHSTK4
        '
        Me.NavCSCHSTK4.Caption = "(CSCHSTK4) STOCK COUNTING"
        Me.NavCSCHSTK4.Name = "NavCSCHSTK4"
        '
        'NavCSCHSTK5
        '
        Me.NavCSCHSTK5.Caption = "(CSCHSTK5) ADJUST IN"
        Me.NavCSCHSTK5.Name = "NavCSCHSTK5"
        '
        'NavCSCHSTK6
        '
        Me.NavCSCHSTK6.Caption = "(CSCHSTK6) ADJUST IN FOR DATA NOT IN DATABASE"
        Me.NavCSCHSTK6.Name = "NavCSCHSTK6"
        '
        'NavCSCHSTK7
        '
        Me.NavCSCHSTK7.Caption = "(CSCHSTK7) CHECK STOCK COMMODITY SUMMARY"
        Me.NavCSCHSTK7.Name = "NavCSCHSTK7"
        '
        'NavCSCHSTK8
        '
        Me.NavCSCHSTK8.Caption = "(CSCHSTK8) CHECK STOCK MATCHED SUMMARY "
        Me.NavCSCHSTK8.Name = "NavCSCHSTK8"
        '
        'NavBarItem9
        '
        Me.NavBarItem9.Caption = "(CSCHSTK9)"
        Me.NavBarItem9.Name = "NavBarItem9"
        '
        'NavBarControl13
        '
        Me.NavBarControl13.ActiveGroup = Me.NavBarGroup26
        Me.NavBarControl13.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl13.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl13.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup26, Me.NavBarGroup31})
        Me.NavBarControl13.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavTALTAFEN03, Me.NavTALTAFEN01, Me.NavIPCS01, Me.NavIPCS02, Me.NavIPCQ01, Me.NavIPCQ02, Me.NavIPCW01, Me.NavIPCW02, Me.NavIPCA01, Me.NavQTY, Me.NavWT, Me.NavAREA})
        Me.NavBarControl13.Location = New System.Drawing.Point(568, 524)
        Me.NavBarControl13.Name = "NavBarControl13"
        Me.NavBarControl13.Size = New System.Drawing.Size(124, 76)
        Me.NavBarControl13.TabIndex = 0
        Me.NavBarControl13.Text = "NavBarControl13"
        Me.NavBarControl13.Visible = False
        '
        'NavBarGroup26
        '
        Me.NavBarGroup26.Caption = "MANAGE STOCK"
        Me.NavBarGroup26.Expanded = True
        Me.NavBarGroup26.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavTALTAFEN03), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavTALTAFEN01)})
        Me.NavBarGroup26.Name = "NavBarGroup26"
        '
        'NavTALTAFEN03
        '
        Me.NavTALTAFEN03.Caption = "[TALTAFEN03] IMPORT TEXT FILE"
        Me.NavTALTAFEN03.Name = "NavTALTAFEN03"
        '
        'NavTALTAFEN01
        '
        Me.NavTALTAFEN01.Caption = "[TALTAFEN01] BACKUP STOCK AREA"
        Me.NavTALTAFEN01.Name = "NavTALTAFEN01"
        '
        'NavBarGroup31
        '
        Me.NavBarGroup31.Caption = "CHECK STOCK"
        Me.NavBarGroup31.Expanded = True
        Me.NavBarGroup31.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavIPCS01), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavIPCS02), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavQTY), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavWT), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavAREA)})
        Me.NavBarGroup31.Name = "NavBarGroup31"
        '
        'NavIPCS01
        '
        Me.NavIPCS01.Caption = "[IPCS01] CHECK STOCK NOT EXIST. (DATABASE ONLY)"
        Me.NavIPCS01.Name = "NavIPCS01"
        '
        'NavIPCS02
        '
        Me.NavIPCS02.Caption = "[IPCS02] CHECK DATABASE NOT EXIST.  (STOCK ONLY)"
        Me.NavIPCS02.Name = "NavIPCS02"
        '
        'NavQTY
        '
        Me.NavQTY.Caption = "[IPCS03] CHECK QUANTITIES."
        Me.NavQTY.Name = "NavQTY"
        '
        'NavWT
        '
        Me.NavWT.Caption = "[IPCS04] CHECK WEIGHT."
        Me.NavWT.Name = "NavWT"
        '
        'NavAREA
        '
        Me.NavAREA.Caption = "[IPCS05] CHECK STOCK AREA"
        Me.NavAREA.Name = "NavAREA"
        '
        'NavIPCQ01
        '
        Me.NavIPCQ01.Caption = "[IPCQ01] STOCK QUANTITIES LESS THAN DATABASE QUANTITIES. "
        Me.NavIPCQ01.Name = "NavIPCQ01"
        '
        'NavIPCQ02
        '
        Me.NavIPCQ02.Caption = "[IPCQ02] STOCK QUANTITIES MORE THAN DATABASE QUANTITIES. "
        Me.NavIPCQ02.Name = "NavIPCQ02"
        '
        'NavIPCW02
        '
        Me.NavIPCW02.Caption = "[IPCW02] STOCK WEIGHT MORE THAN DATABASE WEIGHT. "
        Me.NavIPCW02.Name = "NavIPCW02"
        '
        'NavIPCA01
        '
        Me.NavIPCA01.Caption = "[IPCA01] CHECK STOCK AREA"
        Me.NavIPCA01.Name = "NavIPCA01"
        '
        'PictureBox1
        '
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PictureBox1.Image = My.Resources.Resources.Header
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(1016, 49)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'LblUserName
        '
        Me.LblUserName.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.LblUserName.BackColor = System.Drawing.Color.Transparent
        Me.LblUserName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LblUserName.Location = New System.Drawing.Point(3, 707)
        Me.LblUserName.Name = "LblUserName"
        Me.LblUserName.Size = New System.Drawing.Size(503, 19)
        Me.LblUserName.TabIndex = 3
        Me.LblUserName.Text = "username"
        '
        'LblVersion
        '
        Me.LblVersion.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.LblVersion.BackColor = System.Drawing.Color.Transparent
        Me.LblVersion.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(222, Byte))
        Me.LblVersion.Location = New System.Drawing.Point(512, 707)
        Me.LblVersion.Name = "LblVersion"
        Me.LblVersion.Size = New System.Drawing.Size(503, 19)
        Me.LblVersion.TabIndex = 3
        Me.LblVersion.Text = "Version"
        Me.LblVersion.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Black"
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.Image = My.Resources.Resources.LORROZA_Logo
        Me.PictureBox2.Location = New System.Drawing.Point(812, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(110, 50)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 4
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.Image = My.Resources.Resources.JQA_ISO9001
        Me.PictureBox3.Location = New System.Drawing.Point(926, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(39, 50)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 5
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox4.Image = My.Resources.Resources.JQA_ISO14001
        Me.PictureBox4.Location = New System.Drawing.Point(970, 0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(39, 50)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 5
        Me.PictureBox4.TabStop = False
        '
        'LblBOI
        '
        Me.LblBOI.Appearance.Font = New System.Drawing.Font("Lucida Sans", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBOI.Appearance.ForeColor = System.Drawing.Color.RoyalBlue
        Me.LblBOI.Appearance.Options.UseFont = True
        Me.LblBOI.Appearance.Options.UseForeColor = True
        Me.LblBOI.Location = New System.Drawing.Point(714, 11)
        Me.LblBOI.Name = "LblBOI"
        Me.LblBOI.Size = New System.Drawing.Size(71, 33)
        Me.LblBOI.TabIndex = 6
        Me.LblBOI.Text = "(BOI)"
        Me.LblBOI.Visible = False
        '
        'NavBarGroup36
        '
        Me.NavBarGroup36.Caption = "REPORT CHECK STOCK"
        Me.NavBarGroup36.Expanded = True
        Me.NavBarGroup36.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem1), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem2), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem3), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem4), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem5), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem6), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItem7)})
        Me.NavBarGroup36.Name = "NavBarGroup36"
        '
        'NavBarItem1
        '
        Me.NavBarItem1.Caption = "[PHR01] REPORT STOCK AREA"
        Me.NavBarItem1.Name = "NavBarItem1"
        '
        'NavBarItem2
        '
        Me.NavBarItem2.Caption = "[PHR02] REPORT CHECK NOT EXIST IN DATABASE"
        Me.NavBarItem2.Name = "NavBarItem2"
        '
        'NavBarItem3
        '
        Me.NavBarItem3.Caption = "[PHR03] REPORT CHECK NOT EXIST IN STOCK"
        Me.NavBarItem3.Name = "NavBarItem3"
        '
        'NavBarItem4
        '
        Me.NavBarItem4.Caption = "[PHR04] REPORT CHECK QUANTITIES IN STOCK LESS THAN DATABASE"
        Me.NavBarItem4.Name = "NavBarItem4"
        '
        'NavBarItem5
        '
        Me.NavBarItem5.Caption = "[PHR05] REPORT CHECK QUANTITIES IN STOCK MORE THAN DATABASE"
        Me.NavBarItem5.Name = "NavBarItem5"
        '
        'NavBarItem6
        '
        Me.NavBarItem6.Caption = "[PHR06] REPORT CHECK WEIGHT IN STOCK LESS THAN DATABASE"
        Me.NavBarItem6.Name = "NavBarItem6"
        '
        'NavBarItem7
        '
        Me.NavBarItem7.Caption = "[PHR07] REPORT CHECK WEIGHT IN STOCK MORE THAN DATABASE"
        Me.NavBarItem7.Name = "NavBarItem7"
        '
        'NavBarGroup38
        '
        Me.NavBarGroup38.Caption = "MANAGE STOCK"
        Me.NavBarGroup38.Expanded = True
        Me.NavBarGroup38.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavTALTAFEN03), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavTALTAFEN01)})
        Me.NavBarGroup38.Name = "NavBarGroup38"
        '
        'SqlConnection1
        '
        Me.SqlConnection1.FireInfoMessageEventOnUserErrors = False
        '
        'NavCSRM36
        '
        Me.NavCSRM36.Caption = "[CSRM36] END OF MONTH STOCK "
        Me.NavCSRM36.Name = "NavCSRM36"
        '
        'MainMenu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Silver
        Me.ClientSize = New System.Drawing.Size(1016, 727)
        Me.Controls.Add(Me.LblBOI)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.LblVersion)
        Me.Controls.Add(Me.LblUserName)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "MainMenu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DortaNo 4"
        Me.XtraTabControl1.EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.NavBarControl4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        CType(Me.NavBarControl5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavCSINB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        CType(Me.NavBarControl9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage4.ResumeLayout(False)
        CType(Me.NavBarControl19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage5.ResumeLayout(False)
        CType(Me.NavBarControl17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NavBarControl13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
