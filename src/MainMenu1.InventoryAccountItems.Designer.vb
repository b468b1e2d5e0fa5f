Partial Class MainMenu1
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents NavCSRM17 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM18 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM22 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM23 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM24 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM25 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarGroup11 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavCSA001 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSA002 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSA003 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSA004 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSA005 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSA006 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSA007 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSA008 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSA009 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSA010 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSINC As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM32 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM33 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents SqlConnection1 As System.Data.SqlClient.SqlConnection
    Friend WithEvents NavRF017 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarGroup47 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavCSPM As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarGroup49 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavCSSA As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSSAR As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM34 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM35 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarControl15 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup20 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavCSPO As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSP01 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSP02 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSP01_SUBCON As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSP02_SUBCON As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSPOAP As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSPO_CLOSE As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSP26 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSP13 As DevExpress.XtraNavBar.NavBarItem
End Class
