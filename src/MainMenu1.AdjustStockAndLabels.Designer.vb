Partial Class MainMenu1
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Windows Form Designer generated code "

    Friend WithEvents NavPHR07 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem2 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem1 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem3 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarGroup36 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarItem4 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem5 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem6 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItem7 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarGroup38 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents LblBOI As DevExpress.XtraEditors.LabelControl
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents NavPHR05 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents LblVersion As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents DefaultLookAndFeel1 As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents LblUserName As System.Windows.Forms.Label
    Friend WithEvents NavPHR03 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavAdjFG As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavAdjMat As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavDelMat As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavAddFG As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavDelFG As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavPHR02 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarControl14 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup27 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavPHR01 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavAddMat As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarGroup37 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarControl17 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents XtraTabPage5 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents NavBarGroup35 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarControl16 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents NavBarControl6 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents NavBarGroup28 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavCSR001 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSR001A As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSR001C As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSR001B As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM19 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarGroup10 As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavCSR002 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSR005 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSR005A As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSR005B As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSR007 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSR007A As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSR033 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSR034 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM01 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM02 As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavCSRM03 As DevExpress.XtraNavBar.NavBarItem
#End Region
End Class
