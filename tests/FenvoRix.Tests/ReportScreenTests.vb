Imports System.Reflection
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraNavBar

' A report screen opened by its link on the main menu, as a user opens it: [CSRM06] MATERIAL STOCK
' USED REPORT BY CUSTOMER. Its rows in ReportParameterList: BDATE and EDATE (required dates typed
' DDMMYYYY), CUST_CODE (a wild card). The values are typed into the parameter grid, then VIEW
' REPORT is clicked.
Public Class ReportScreenTests

    Private Shared Function Link(menu As FenvoRix.MainMenu1, name As String) As NavBarItem
        Return DirectCast(GetType(FenvoRix.MainMenu1).GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(menu), NavBarItem)
    End Function

    <Fact>
    Public Sub ScreenFromMenuRefusesEmptyRequiredParameterAndShowsValuesOnItsPage()
        FenvoRix.Configuration.CFDataSource = "127.0.0.1"
        FenvoRix.Configuration.CFDatabase = "CSN_FACTORY"
        FenvoRix.Configuration.CFUser = "sa"
        Dim nav As NavBarItem = Nothing
        Dim screen As Form = Nothing
        Ui.Run(Sub()
                   nav = Link(Ui.DefaultForm(Of FenvoRix.MainMenu1)(), "NavCSRM06")
                   Call New NavBarItemLink(nav).PerformClick()
                   screen = Application.OpenForms.OfType(Of FenvoRix.CSRM06)().Single()
               End Sub)
        Assert.False(Ui.Get(Function() nav.Enabled))
        ' Building the menu checks the user's rights in the database; only the screen's messages count.
        SyncLock Ui.Messages
            Ui.Messages.Clear()
        End SyncLock
        Dim grid As GridView = Ui.Get(Function() DirectCast(DirectCast(Find(screen, "GridParameter"), DevExpress.XtraGrid.GridControl).MainView, GridView))
        Dim viewer As Control = Ui.Get(Function() Find(screen, "CrystalReportViewer1"))
        Dim view As IButtonControl = Ui.Get(Function() DirectCast(Find(screen, "BtnViewReport"), IButtonControl))

        ' End Date left empty: refused with a message, no page.
        Ui.Run(Sub()
                   grid.SetRowCellValue(0, "Default", "01022024")
                   grid.SetRowCellValue(2, "Default", "C001")
                   view.PerformClick()
               End Sub)
        SyncLock Ui.Messages
            Assert.Equal({" Require Field : End Date"}, Ui.Messages.ToArray())
        End SyncLock
        Assert.Equal("", Ui.Get(Function() viewer.Text))

        Ui.Run(Sub()
                   grid.SetRowCellValue(1, "Default", "29022024")
                   view.PerformClick()
               End Sub)
        Dim page As String = Ui.Get(Function() viewer.Text)
        Assert.Contains("CSRM06_Report", page)
        Assert.Contains("BDATE = 2024-02-01", page)
        Assert.Contains("EDATE = 2024-02-29", page)
        Assert.Contains("CUST_CODE = C001", page)
        Assert.Contains("Database: CSN_FACTORY", page)

        ' Closing the screen gives the menu its link back.
        Ui.Run(Sub() screen.Close())
        Assert.True(Ui.Get(Function() nav.Enabled))
    End Sub
End Class
