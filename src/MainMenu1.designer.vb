Partial Class MainMenu1
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainMenu1))
        Me.NavCSR070 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavIPCW01 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRO64_04 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR070_S = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRO64_03 = New DevExpress.XtraNavBar.NavBarItem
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
        Me.NavCSRO64_02 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRO64_01 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup34 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSR064_01S = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR064_02S = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR064_03S = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR064_04S = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRO64_05 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR064_05S = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR064_06 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR064_07 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR085 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR086 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR086_EXCEL = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSSM001 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP29 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarControl19 = New DevExpress.XtraNavBar.NavBarControl
        Me.XtraTabPage4 = New DevExpress.XtraTab.XtraTabPage
        Me.NavBarControl5 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavBarGroup19 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSPD = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup45 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSRM20 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP12 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP24 = New DevExpress.XtraNavBar.NavBarItem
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
        Me.NavBarGroup29 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSCPO = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSSMOS2 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSPO_SALE_CLOSE = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup21 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSSMDO = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSSMDO2 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSSMDO4 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSSMTF1 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSSMTF2 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP30 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR087 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSSMTM = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup32 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSR063_01 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR063_02 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR063_03 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR063_04 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR063_05 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR063_06 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup22 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavDO2 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavDO3 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup49 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSSA = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSSAR = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP08 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP08D = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP11 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP21 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP23_1 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP23_2 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSSOS = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSSMDO3 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem33 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR026 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR026B = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR076 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR076A = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR077B = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR077D = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarControl9 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavBarGroup18 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSR038 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR025 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR028 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR029 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR029A = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR031A = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR037 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR084 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR22C = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR23 = New DevExpress.XtraNavBar.NavBarItem
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage
        Me.NavBarControl28 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavBarGroup55 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSP31 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP32 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP33 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM60 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM60_EXCEL = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup56 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSP34 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP35 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP36 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem37 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem38 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem39 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem40 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem41 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem42 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem43 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem44 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem51 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem52 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem55 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem56 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem57 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem58 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem59 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarControl22 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavBarGroup7 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSBP = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSBI = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSBB = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSBN = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSBR01 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarControl15 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavBarGroup20 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSPO = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSPO2 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP01 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP02 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP01_SUBCON = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP02_SUBCON = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSPOAP = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSPO_CLOSE = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP26 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP13 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCS_CLAIM = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCS_INB = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup48 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSP03_1 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSP03_2 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSNCP = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSNCP1 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM48 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM48_Excel = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem45 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem46 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem47 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem48 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSNSC = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM62 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup50 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavBarItem49 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem50 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavSTFG = New DevExpress.XtraNavBar.NavBarItem
        Me.NavSTMC = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup51 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavBarItem53 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem54 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup52 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavSMFIND = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRF013 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSSD = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSSP = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSMT = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSMTC = New DevExpress.XtraNavBar.NavBarItem
        Me.NavMTST = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem65 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem61 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem62 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem63 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem64 = New DevExpress.XtraNavBar.NavBarItem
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
        Me.NavBarControl8 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavBarGroup41 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSCTO = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSPAO = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup42 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSCTR = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSPAR = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSCTRS = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSCTR_UNP = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSCTR_UNP2 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSCTR2 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSPAR2 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup43 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSPLAN = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup44 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSPP = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup47 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSPM = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM34 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM35 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM37 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM38 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM39 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM40 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM41 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM42 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSPM_Excel = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSPM_EXCEL2 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM63_Excel = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup26 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavTALTAFEN03 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavTALTAFEN01 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarControl13 = New DevExpress.XtraNavBar.NavBarControl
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
        Me.NavBarItem9 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSCHSTK8 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup33 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSCHSTK1 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSCHSTK2 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSCHSTK3 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSCHSTK4 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSCHSTK5 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSCHSTK6 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSCHSTK7 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarControl18 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavPHR07 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem2 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem1 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem3 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup36 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavBarItem4 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem5 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem6 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem7 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup38 = New DevExpress.XtraNavBar.NavBarGroup
        Me.LblBOI = New DevExpress.XtraEditors.LabelControl
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.NavPHR05 = New DevExpress.XtraNavBar.NavBarItem
        Me.LblVersion = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.LblUserName = New System.Windows.Forms.Label
        Me.NavPHR03 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavAdjFG = New DevExpress.XtraNavBar.NavBarItem
        Me.NavAdjMat = New DevExpress.XtraNavBar.NavBarItem
        Me.NavDelMat = New DevExpress.XtraNavBar.NavBarItem
        Me.NavAddFG = New DevExpress.XtraNavBar.NavBarItem
        Me.NavDelFG = New DevExpress.XtraNavBar.NavBarItem
        Me.NavPHR02 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarControl14 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavBarGroup27 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavPHR01 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavAddMat = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup37 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavBarControl17 = New DevExpress.XtraNavBar.NavBarControl
        Me.XtraTabPage5 = New DevExpress.XtraTab.XtraTabPage
        Me.NavBarGroup35 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSR010C = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR036 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM11 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM12 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM13 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM16 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM17 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM18 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM22 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM23 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM24 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM25 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarControl16 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavBarGroup30 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSRPO1 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRPO2 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM43 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM45 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM21 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup11 = New DevExpress.XtraNavBar.NavBarGroup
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
        Me.NavCSA011 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSA012 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSA013 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSINC = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM36 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM39_1 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarCSA009E = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem32 = New DevExpress.XtraNavBar.NavBarItem
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage
        Me.NavBarControl26 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavBarGroup53 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSRM55 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarControl25 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavBarGroup46 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavBarItem35 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarControl24 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavBarGroup9 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSRM49 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM50 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM51_BF = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM51_IN = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM51_OUT = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM51_BAL = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM52_BF = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM52_IN = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM52_OUT = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM52_BAL = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarControl23 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavBarGroup8 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSR088 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarControl20 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavBarGroup5 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSB001 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSB002 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSB003 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSB004 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSB005 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSB006 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSB007 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM44 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem8 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarControl6 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavBarGroup28 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSR001 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR001A = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR001C = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR001B = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM19 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM19_EXCEL = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSRM53 = New DevExpress.XtraNavBar.NavBarItem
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
        Me.NavCSRM58 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup12 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavCSR051 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR053 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR054 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR36 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR43 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR43A = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR008 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR008A = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR008C = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR009A = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR010 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR010_SUM = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR010B = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR010D = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR010G = New DevExpress.XtraNavBar.NavBarItem
        Me.NavCSR010H = New DevExpress.XtraNavBar.NavBarItem
        Me.NavPF009 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavPF001 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavPF008 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup1 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavPF002 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavPF004 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavPF005 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavPF010 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem34 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavRFR010 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRF012 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRFR009 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRFR011 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRFR008 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRFR012 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRFFIND = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarControl3 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavBarGroup3 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavPFFIND = New DevExpress.XtraNavBar.NavBarItem
        Me.NavSEFIND = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRF017 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRF018 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRFR007 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup4 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavRFR001 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRFR002 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRFR003 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRFR003A = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRFR004 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRFR005 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRFR006 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRFR013 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarControl4 = New DevExpress.XtraNavBar.NavBarControl
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage
        Me.NavBarControl27 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavBarGroup54 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavEX006 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavEX010 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarControl21 = New DevExpress.XtraNavBar.NavBarControl
        Me.NavBarGroup6 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavMatDesc = New DevExpress.XtraNavBar.NavBarItem
        Me.NavFGDesc = New DevExpress.XtraNavBar.NavBarItem
        Me.NavTMDesc = New DevExpress.XtraNavBar.NavBarItem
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
        Me.NavRF019 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRF020 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavRF021 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem36 = New DevExpress.XtraNavBar.NavBarItem
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl
        Me.NavFIND3 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavFIND2 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup16 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavBarGroup17 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavBarItem10 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem11 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem12 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem13 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem14 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem15 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup39 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavBarItem16 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem17 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem18 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem19 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem20 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem21 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem22 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarGroup40 = New DevExpress.XtraNavBar.NavBarGroup
        Me.NavBarItem23 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem24 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem25 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem26 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem27 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem28 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem29 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem30 = New DevExpress.XtraNavBar.NavBarItem
        Me.NavBarItem31 = New DevExpress.XtraNavBar.NavBarItem
        Me.SqlConnection1 = New System.Data.SqlClient.SqlConnection
        CType(Me.NavBarControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4.SuspendLayout()
        CType(Me.NavBarControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        CType(Me.NavBarControl28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage5.SuspendLayout()
        CType(Me.NavBarControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.NavBarControl26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.NavBarControl27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NavBarControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'NavCSR070
        '
        Me.NavCSR070.Caption = "[CSR070] SALE REPORT BY COMMODITY"
        Me.NavCSR070.Name = "NavCSR070"
        '
        'NavIPCW01
        '
        Me.NavIPCW01.Caption = "[IPCW01] STOCK WEIGHT LESS THAN DATABASE WEIGHT. "
        Me.NavIPCW01.Name = "NavIPCW01"
        '
        'NavCSRO64_04
        '
        Me.NavCSRO64_04.Caption = "[CSR064_04] SALE REPORT BY MAT SPEC 2"
        Me.NavCSRO64_04.Name = "NavCSRO64_04"
        '
        'NavCSR070_S
        '
        Me.NavCSR070_S.Caption = "[CSR070_S] SUMMARY SALE REPORT BY COMMODITY"
        Me.NavCSR070_S.Name = "NavCSR070_S"
        '
        'NavCSRO64_03
        '
        Me.NavCSRO64_03.Caption = "[CSR064_03] SALE REPORT BY MAT SPEC"
        Me.NavCSRO64_03.Name = "NavCSRO64_03"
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
        'NavCSRO64_02
        '
        Me.NavCSRO64_02.Caption = "[CSR064_02] SALE REPORT BY CUSTOMER 2"
        Me.NavCSRO64_02.Name = "NavCSRO64_02"
        '
        'NavCSRO64_01
        '
        Me.NavCSRO64_01.Caption = "[CSR064_01] SALE REPORT BY CUSTOMER"
        Me.NavCSRO64_01.Name = "NavCSRO64_01"
        '
        'NavBarGroup34
        '
        Me.NavBarGroup34.Caption = "SALE REPORT"
        Me.NavBarGroup34.Expanded = True
        Me.NavBarGroup34.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRO64_01), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR064_01S), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRO64_02), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR064_02S), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRO64_03), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR064_03S), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRO64_04), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR064_04S), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRO64_05), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR064_05S), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR064_06), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR064_07), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR070), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR070_S), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR085), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR086), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSR086_EXCEL), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSSM001), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSP29)})
        Me.NavBarGroup34.Name = "NavBarGroup34"
        '
        'NavCSR064_01S
        '
        Me.NavCSR064_01S.Caption = "[CSR064_01S] SALE REPORT BY CUSTOMER [SCRAP]"
        Me.NavCSR064_01S.Name = "NavCSR064_01S"
        '
        'NavCSR064_02S
        '
        Me.NavCSR064_02S.Caption = "[CSR064_02S] SALE REPORT BY CUSTOMER 2 [SCRAP]"
        Me.NavCSR064_02S.Name = "NavCSR064_02S"
        '
        'NavCSR064_03S
        '
        Me.NavCSR064_03S.Caption = "[CSR064_03S] SALE REPORT BY MAT SPEC [SCRAP]"
        Me.NavCSR064_03S.Name = "NavCSR064_03S"
        '
        'NavCSR064_04S
        '
        Me.NavCSR064_04S.Caption = "[CSR064_04S] SALE REPORT BY MAT SPEC 2 [SCRAP]"
        Me.NavCSR064_04S.Name = "NavCSR064_04S"
        '
        'NavCSRO64_05
        '
        Me.NavCSRO64_05.Caption = "[CSR064_05] SALE REPORT BY SUPPLIER"
        Me.NavCSRO64_05.Name = "NavCSRO64_05"
        '
        'NavCSR064_05S
        '
        Me.NavCSR064_05S.Caption = "[CSR064_05S] SALE REPORT BY SUPPLIER [SCRAP]"
        Me.NavCSR064_05S.Name = "NavCSR064_05S"
        '
        'NavCSR064_06
        '
        Me.NavCSR064_06.Caption = "[CSR064_06] SIDE SCRAP SALE REPORT"
        Me.NavCSR064_06.Name = "NavCSR064_06"
        '
        'NavCSR064_07
        '
        Me.NavCSR064_07.Caption = "[CSR064_07] SALE REPORT BY SUPPLIER NO"
        Me.NavCSR064_07.Name = "NavCSR064_07"
        '
        'NavCSR085
        '
        Me.NavCSR085.Caption = "[CSR085] SALE REPORT"
        Me.NavCSR085.Name = "NavCSR085"
        '
        'NavCSR086
        '
        Me.NavCSR086.Caption = "[CSR086] SCRAP FROM PROCESSING LIST"
        Me.NavCSR086.Name = "NavCSR086"
        '
        'NavCSR086_EXCEL
        '
        Me.NavCSR086_EXCEL.Caption = "[CSR086_EXCEL] SCRAP FROM PROCESSING LIST EXCEL"
        Me.NavCSR086_EXCEL.Name = "NavCSR086_EXCEL"
        '
        'NavCSSM001
        '
        Me.NavCSSM001.Caption = "[CSSM001] SALE REPORT (EXCEL)"
        Me.NavCSSM001.Name = "NavCSSM001"
        '
        'NavCSP29
        '
        Me.NavCSP29.Caption = "[CSP29] AVERAGE SCRAP"
        Me.NavCSP29.Name = "NavCSP29"
        '
        'NavBarControl19
        '
        Me.NavBarControl19.ActiveGroup = Me.NavBarGroup34
        Me.NavBarControl19.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl19.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl19.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup34})
        Me.NavBarControl19.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavCSRO64_01, Me.NavCSRO64_02, Me.NavCSRO64_03, Me.NavCSRO64_04, Me.NavCSR070, Me.NavCSR070_S, Me.NavCSRO64_05, Me.NavCSR064_06, Me.NavCSR064_07, Me.NavCSR085, Me.NavCSSM001, Me.NavCSR064_01S, Me.NavCSR064_02S, Me.NavCSR064_03S, Me.NavCSR064_04S, Me.NavCSR064_05S, Me.NavCSP29, Me.NavCSR086, Me.NavCSR086_EXCEL})
        Me.NavBarControl19.Location = New System.Drawing.Point(522, 161)
        Me.NavBarControl19.Name = "NavBarControl19"
        Me.NavBarControl19.Size = New System.Drawing.Size(394, 387)
        Me.NavBarControl19.TabIndex = 2
        Me.NavBarControl19.Text = "NavBarControl12"
        '
        'XtraTabPage4
        '
        Me.XtraTabPage4.Controls.Add(Me.NavBarControl5)
        Me.XtraTabPage4.Controls.Add(Me.NavBarControl19)
        Me.XtraTabPage4.Controls.Add(Me.NavBarControl12)
        Me.XtraTabPage4.Controls.Add(Me.NavBarControl11)
        Me.XtraTabPage4.Controls.Add(Me.NavBarControl10)
        Me.XtraTabPage4.Image = CType(resources.GetObject("XtraTabPage4.Image"), System.Drawing.Image)
        Me.XtraTabPage4.Name = "XtraTabPage4"
        Me.XtraTabPage4.Size = New System.Drawing.Size(1003, 603)
        Me.XtraTabPage4.Text = "Sale Management"
        '
        'NavBarControl5
        '
        Me.NavBarControl5.ActiveGroup = Me.NavBarGroup19
        Me.NavBarControl5.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl5.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl5.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup19, Me.NavBarGroup45})
        Me.NavBarControl5.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavCSPD, Me.NavCSP12, Me.NavCSP24, Me.NavCSRM20})
        Me.NavBarControl5.Location = New System.Drawing.Point(522, 20)
        Me.NavBarControl5.Name = "NavBarControl5"
        Me.NavBarControl5.Size = New System.Drawing.Size(394, 135)
        Me.NavBarControl5.TabIndex = 3
        Me.NavBarControl5.Text = "NavBarControl12"
        '
        'NavBarGroup19
        '
        Me.NavBarGroup19.Caption = "DIRECT DELIVERY PROGRAM"
        Me.NavBarGroup19.Expanded = True
        Me.NavBarGroup19.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSPD)})
        Me.NavBarGroup19.Name = "NavBarGroup19"
        '
        'NavCSPD
        '
        Me.NavCSPD.Caption = "[CSPD] DIRECT DELIVERY"
        Me.NavCSPD.Name = "NavCSPD"
        '
        'NavBarGroup45
        '
        Me.NavBarGroup45.Caption = "CUSTOMER P/O AND ORDER SHEET REPORT"
        Me.NavBarGroup45.Expanded = True
        Me.NavBarGroup45.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavCSRM20)})
        Me.NavBarGroup45.Name = "NavBarGroup45"
        '
        'NavCSRM20
        '
        Me.NavCSRM20.Caption = "[CSRM20] CS ORDER SHEET BALANCE"
        Me.NavCSRM20.Name = "NavCSRM20"
        '
        'NavCSP12
        '
        Me.NavCSP12.Caption = "[CSP12] D/O CUT STOCK"
        Me.NavCSP12.Name = "NavCSP12"
        '
        'NavCSP24
        '
        Me.NavCSP24.Caption = "[CSP24] TRANSFER CUT STOCK"
        Me.NavCSP24.Name = "NavCSP24"
        '
        'NavBarControl11
        '
        Me.NavBarControl11.ActiveGroup = Me.NavBarGroup24
        Me.NavBarControl11.Appearance.GroupHeader.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NavBarControl11.Appearance.GroupHeader.Options.UseFont = True
        Me.NavBarControl11.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup23, Me.NavBarGroup24})
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
        Me.InitializeComponentPart5()

    End Sub
End Class
