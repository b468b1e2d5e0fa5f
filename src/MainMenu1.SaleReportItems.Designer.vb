Partial Class MainMenu1
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents NavCSRM39_1 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSR064_06 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM42 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSPO_SALE_CLOSE As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSR064_07 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSR085 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSSM001 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarControl21 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup6 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavMatDesc As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM43 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSR064_01S As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSR064_02S As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSR064_03S As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSR064_04S As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSR064_05S As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM44 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSP29 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM45 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarControl22 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup7 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavCSBP As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSBI As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSBB As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSBN As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSBR01 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSR086 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSB006 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem8 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSB007 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSNCP As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSNCP1 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSA013 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM48 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM21 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem32 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSR086_EXCEL As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM48_Excel As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavRFR013 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSP30 As DevExpress.XtraNavBar.NavBarItem
End Class
