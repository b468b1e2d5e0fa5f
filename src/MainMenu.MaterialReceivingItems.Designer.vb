Partial Class MainMenu
    Inherits System.Windows.Forms.Form

    Friend WithEvents NavCSP01_SUBCON As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSP02_SUBCON As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSPO_CLOSE As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSPOAP As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSPAO As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSPAR As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavRFR007 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavRFR008 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSSMOS2 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSCTO As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSCTR As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSSMDO As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavPHR07 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents NavCSSMDO2 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSSMDO3 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSSMDO4 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSR030C As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavRF010 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSR030D As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSCTRS As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSPlan As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavRFR010 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSR030E As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM01 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM02 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM03 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM06 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM11 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM07 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM08 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM12 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM13 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM16 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM17 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM18 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarGroup31 As DevExpress.XtraNavBar.NavBarGroup
End Class
