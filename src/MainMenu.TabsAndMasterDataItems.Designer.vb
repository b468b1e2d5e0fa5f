Partial Class MainMenu
    Inherits System.Windows.Forms.Form

    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage4 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage5 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents LblUserName As System.Windows.Forms.Label
    Friend WithEvents LblVersion As System.Windows.Forms.Label
    Friend WithEvents NavBarControl3 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup3 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarControl2 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup2 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup1 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavPF001 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavPF002 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavPF003 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavPF004 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavPF005 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavPF006 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavPF007 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavRFFIND As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavRF001 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavRF002 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavRF003 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavRF003A As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavRF004 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavRF005 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavRF006 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavRF007 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavRF009 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavRF011 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavRF012 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavPF008 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavPF009 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarControl4 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup4 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavRFR001 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavRFR002 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavRFR003 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavRFR003A As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavRFR004 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavRFR005 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavRFR006 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavRFR009 As DevExpress.XtraNavBar.NavBarItem

End Class
