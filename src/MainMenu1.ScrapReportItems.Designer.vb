Partial Class MainMenu1
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents NavPF010 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem33 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSR087 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSCTR2 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSPAR2 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSCTR_UNP2 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarControl23 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup8 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavCSR088 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem34 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarControl24 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup9 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavCSRM49 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM50 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM51_BF As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM51_IN As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM51_OUT As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM51_BAL As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM52_BF As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM52_IN As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM52_OUT As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM52_BAL As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM53 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarControl25 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup46 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarItem35 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSR063_05 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarControl26 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup53 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavCSRM55 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarControl27 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup54 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavEX006 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavEX010 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSPM_Excel As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM19_EXCEL As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSPM_EXCEL2 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSSMTM As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM58 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavFGDesc As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavTMDesc As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarControl28 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup55 As DevExpress.XtraNavBar.NavBarGroup
End Class
