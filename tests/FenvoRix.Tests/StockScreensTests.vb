' The screens CSR030E, CSCHSTK4, CSCHSTK5, CSP29 and CSP30, each doing
' its job once as a user does (type, leave the box, click), and the time rule of CSPM. They need
' MariaDB with db/ loaded, the SQL Server replacement on 127.0.0.1:1433 and a display (xvfb-run).
' Test rows use numbers starting with T11 and are removed first.
Imports System.Reflection
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraNavBar

<Collection("Configuration")>
Public Class StockScreensTests

    Private Const ConnText As String = "Data Source=127.0.0.1;Initial Catalog=LORROZA_FACTORY;User ID=sa;Password=YOUR_DB_PASSWORD"

    Private Shared Sub UseDatabase()
        FenvoRix.Configuration.CFDataSource = "127.0.0.1"
        FenvoRix.Configuration.CFDatabase = "LORROZA_FACTORY"
        FenvoRix.Configuration.CFUser = "sa"
        GetType(FenvoRix.Configuration).GetField("CFPassword", BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.Public).SetValue(Nothing, "YOUR_DB_PASSWORD")
        FenvoRix.Configuration.LoginUser = "T11USER"
    End Sub

    Private Shared Function Sql(text As String) As Object
        Using conn As New SqlConnection(ConnText)
            conn.Open()
            Dim cmd As New SqlCommand(text, conn)
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Private Shared Sub Type(f As Form, name As String, value As String)
        Dim c = Find(f, name)
        c.Text = value
        GetType(Control).GetMethod("OnLeave", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    Private Shared Function Grid(f As Form, name As String) As GridView
        Return DirectCast(DirectCast(Find(f, name), DevExpress.XtraGrid.GridControl).MainView, GridView)
    End Function

    Private Shared Function Open(Of T As Form)() As T
        Return Ui.Get(Function()
                          Dim f = Activator.CreateInstance(Of T)()
                          f.Show()
                          Return f
                      End Function)
    End Function

    ' Opens the screen from its MainMenu1 link, as the user does.
    Private Shared Function OpenFromMenu(Of T As Form)(link As String) As T
        Return Ui.Get(Function()
                          Dim menu = Ui.DefaultForm(Of FenvoRix.MainMenu1)()
                          Call New NavBarItemLink(DirectCast(GetType(FenvoRix.MainMenu1).GetProperty(link, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(menu), NavBarItem)).PerformClick()
                          Return Application.OpenForms.OfType(Of T)().Single()
                      End Function)
    End Function

    Private Shared Sub ClearMessages()
        SyncLock Ui.Messages
            Ui.Messages.Clear()
        End SyncLock
    End Sub

    ' A setting that starts before midnight and ends after it lasts into the next day; the setting
    ' total and the actual time follow.
    <Fact>
    Public Sub CSPM_TimeAcrossMidnightCountsIntoNextDay()
        UseDatabase()
        Dim f = Open(Of FenvoRix.CSPM)()
        Ui.Run(Sub()
                   Type(f, "TbxSS1", "23:30")
                   Type(f, "TbxSF1", "0:15")
                   Type(f, "TbxRS1", "8:00")
                   Type(f, "TbxRF1", "9:30")
               End Sub)
        Assert.Equal("0:45", Ui.Get(Function() Find(f, "TbxSetting1").Text))
        Assert.Equal("0:45", Ui.Get(Function() Find(f, "TbxSettingTime").Text))
        Assert.Equal("1:30", Ui.Get(Function() Find(f, "TbxRunningTime").Text))
        Assert.Equal("2:15", Ui.Get(Function() Find(f, "TbxActualTime").Text))
        Ui.Run(Sub() f.Close())
    End Sub

    ' A count without an area is refused; a label barcode scanned in an area is split into qty, weight
    ' and number and stored as counted.
    <Fact>
    Public Sub CSCHSTK4_ScannedLabelIsCountedInItsArea()
        UseDatabase()
        Sql("DELETE FROM CS_CHECKSTOCK WHERE MAT_NO = 'T11FG1'")
        Dim f = OpenFromMenu(Of FenvoRix.CSCHSTK4)("NavCSCHSTK4")
        ClearMessages()
        Ui.Run(Sub()
                   Click(f, "BtnAdd")
                   Find(f, "CboSTArea").Text = "T11A"
                   Type(f, "TbxScanData", "00020001500T11FG1")
               End Sub)
        Assert.Equal("T11FG1", Ui.Get(Function() Find(f, "TbxMCFGNo").Text))
        Assert.Equal("2", Ui.Get(Function() Find(f, "TbxQty").Text))
        Assert.Equal("1.5", Ui.Get(Function() Find(f, "TbxWt").Text))
        Ui.Run(Sub() Click(f, "BtnAdd"))
        Assert.Equal("T11A", Sql("SELECT ST_AREA FROM CS_CHECKSTOCK WHERE MAT_NO = 'T11FG1'"))
        Assert.Equal("00020001500T11FG1", Sql("SELECT SCAN_DATA FROM CS_CHECKSTOCK WHERE MAT_NO = 'T11FG1'"))
        Assert.Equal("T11FG1", Ui.Get(Function() Grid(f, "GridControl1").GetRowCellValue(0, "MAT_NO").ToString))
        SyncLock Ui.Messages
            Assert.Equal({"Please Select [ST Area] before Add."}, Ui.Messages.ToArray())
        End SyncLock
        Ui.Run(Sub() f.Close())
        Sql("DELETE FROM CS_CHECKSTOCK WHERE MAT_NO = 'T11FG1'")
    End Sub

    ' A pack still in stock is refused; a pack that is out of stock comes back in stock under a new
    ' adjust-in number, which prints; deleting it from the saved number sends it out again.
    <Fact>
    Public Sub CSCHSTK5_AdjustInPutsPackBackAndDelTakesItOut()
        UseDatabase()
        Sql("DELETE FROM CS_FINISH_GOODS WHERE PACK_NO IN ('T11PK1', 'T11PK2')")
        Sql("DELETE FROM CS_ADJUST_IN_ITEM WHERE PACK_NO = 'T11PK1'")
        Sql("INSERT INTO CS_FINISH_GOODS (PACK_NO, MAT_CODE, SIZE, IN_QTY, IN_WT, REMAIN_QTY, REMAIN_WT, OUT_FLAG, OUT_NO) " &
            "VALUES ('T11PK1', 'T11M', '1X100X200', 5, 100, 0, 0, '*', 'A2601001'), ('T11PK2', 'T11M', '1X100X200', 5, 100, 5, 100, NULL, NULL)")
        Dim f = OpenFromMenu(Of FenvoRix.CSCHSTK5)("NavCSCHSTK5")
        ClearMessages()
        Ui.Run(Sub()
                   Type(f, "TbxPackNo", "T11PK2")
                   Type(f, "TbxPackNo", "T11PK1")
                   Click(f, "BtnAdd")
                   Click(f, "BtnSave")
               End Sub)
        Dim processNo As String = Ui.Get(Function() Find(f, "TbxProcessNo").Text)
        Assert.Matches("^I\d{7}$", processNo)
        SyncLock Ui.Messages
            Assert.Equal({"This Pallete No. is in Stock.", "Data Save Completed."}, Ui.Messages.ToArray())
        End SyncLock
        Dim page As String = Ui.Get(Function()
                                        DirectCast(Find(f, "XtraTabControl1"), DevExpress.XtraTab.XtraTabControl).SelectedTabPage = DirectCast(Find(f, "XtraTabPage2"), DevExpress.XtraTab.XtraTabPage)
                                        Click(f, "BtnView")
                                        Return Find(f, "CrystalReportViewer1").Text
                                    End Function)
        Assert.Contains("CSCHSTK5_Report", page)
        Assert.Contains("InNo = " & processNo, page)
        Assert.Equal(DBNull.Value, Sql("SELECT OUT_FLAG FROM CS_FINISH_GOODS WHERE PACK_NO = 'T11PK1'"))
        Assert.Equal(100D, CDec(Sql("SELECT REMAIN_WT FROM CS_FINISH_GOODS WHERE PACK_NO = 'T11PK1'")))
        Ui.Run(Sub()
                   DirectCast(Find(f, "XtraTabControl1"), DevExpress.XtraTab.XtraTabControl).SelectedTabPage = DirectCast(Find(f, "XtraTabPage1"), DevExpress.XtraTab.XtraTabPage)
                   Click(f, "BtnDel")
               End Sub)
        Assert.Equal("*", Sql("SELECT OUT_FLAG FROM CS_FINISH_GOODS WHERE PACK_NO = 'T11PK1'"))
        Assert.Equal("A2601001", Sql("SELECT OUT_NO FROM CS_FINISH_GOODS WHERE PACK_NO = 'T11PK1'"))
        Ui.Run(Sub() f.Close())
        Sql("DELETE FROM CS_FINISH_GOODS WHERE PACK_NO IN ('T11PK1', 'T11PK2')")
    End Sub

    ' Average scrap per machine: 60 kg of scrap over 4000 kg used in two jobs is 30 kg a job, 1.5 %.
    <Fact>
    Public Sub CSP29_AverageScrapPerMachine()
        UseDatabase()
        Sql("DELETE FROM CS_CUTTING_ORDER WHERE ORDER_SHEET_NO = 'T11OS'")
        Sql("INSERT INTO CS_CUTTING_ORDER (ORDER_SHEET_NO, JOB_NO, CUT_MACHINE, IN_FLAG, USE_WT, ACTUAL_SCRAP, ACTUAL_CUT_DATE) VALUES " &
            "('T11OS', '1', 'T11MC', '*', 1000, 20, '2031-05-02'), ('T11OS', '2', 'T11MC', '*', 3000, 40, '2031-05-31'), " &
            "('T11OS', '3', 'T11MC', '*', 5000, 500, '2031-06-01')")
        Dim f = Open(Of FenvoRix.CSP29)()
        ClearMessages()
        Ui.Run(Sub()
                   Find(f, "TbxFromDate").Text = "01/05/2031"
                   Find(f, "TbxToDate").Text = "31/05/2031"
                   Click(f, "BtnView")
               End Sub)
        SyncLock Ui.Messages
            Assert.Empty(Ui.Messages)
        End SyncLock
        Dim view = Ui.Get(Function() Grid(f, "GridControl1"))
        Assert.Equal(1, Ui.Get(Function() view.RowCount))
        Assert.Equal("T11MC", Ui.Get(Function() view.GetRowCellValue(0, "MC_CODE").ToString))
        Assert.Equal(2, CInt(Ui.Get(Function() view.GetRowCellValue(0, "JOB_COUNT"))))
        Assert.Equal(30D, CDec(Ui.Get(Function() view.GetRowCellValue(0, "AVG_SCRAP_WT"))))
        Assert.Equal(1.5D, CDec(Ui.Get(Function() view.GetRowCellValue(0, "SCRAP_PERCENT"))))
        Ui.Run(Sub() f.Close())
        Sql("DELETE FROM CS_CUTTING_ORDER WHERE ORDER_SHEET_NO = 'T11OS'")
    End Sub

    ' The D/O master sheet lists each delivery note of the period once, with its uncancelled items totalled.
    <Fact>
    Public Sub CSP30_MasterSheetTotalsEachDeliveryNote()
        UseDatabase()
        Sql("DELETE FROM CS_DO_ITEM WHERE DO_NO LIKE 'T11D%'")
        Sql("DELETE FROM CS_DO WHERE DO_NO LIKE 'T11D%'")
        Sql("INSERT INTO CS_DO (DO_NO, DO_DATE, CUST_CODE) VALUES ('T11D1', '2031-07-10', 'T11C'), ('T11D2', '2031-07-11', 'T11X')")
        Sql("INSERT INTO CS_DO_ITEM (DO_NO, ITEM, DO_QTY, DO_WT, CANCEL_FLAG) VALUES ('T11D1', 1, 2, 100, NULL), ('T11D1', 2, 3, 150, NULL), ('T11D1', 3, 9, 900, '*')")
        Dim f = Open(Of FenvoRix.CSP30)()
        Ui.Run(Sub()
                   Find(f, "TbxFromDate").Text = "10/07/2031"
                   Find(f, "TbxToDate").Text = "11/07/2031"
                   Find(f, "TbxCustCode").Text = "T11C"
                   Click(f, "BtnView")
               End Sub)
        Dim view = Ui.Get(Function() Grid(f, "GridControl1"))
        Assert.Equal(1, Ui.Get(Function() view.RowCount))
        Assert.Equal("T11D1", Ui.Get(Function() view.GetRowCellValue(0, "DO_NO").ToString))
        Assert.Equal("10/07/2031", Ui.Get(Function() view.GetRowCellValue(0, "DO_DATE").ToString))
        Assert.Equal(2, CInt(Ui.Get(Function() view.GetRowCellValue(0, "ITEMS"))))
        Assert.Equal(250D, CDec(Ui.Get(Function() view.GetRowCellValue(0, "DO_WT"))))
        Ui.Run(Sub() f.Close())
        Sql("DELETE FROM CS_DO_ITEM WHERE DO_NO LIKE 'T11D%'")
        Sql("DELETE FROM CS_DO WHERE DO_NO LIKE 'T11D%'")
    End Sub

    ' The temp labels of an order sheet and job open in label size from the menu; closing the screen
    ' gives the link back.
    <Fact>
    Public Sub CSR030E_PreviewsTempLabelsOfOrderSheetJob()
        UseDatabase()
        Sql("DELETE FROM CS_TEMP_MATERIAL WHERE TEMP_MAT_NO LIKE 'TM11990%'")
        Sql("INSERT INTO CS_TEMP_MATERIAL (TEMP_MAT_NO, ORDER_SHEET_NO, JOB_NO, MAT_CODE, REMAIN_QTY, REMAIN_WT) VALUES " &
            "('TM1199001', 'OS1199001', '1', 'T11M', 1, 500), ('TM1199002', 'OS1199001', '1', 'T11M', 1, 400), ('TM1199003', 'OS1199001', '2', 'T11M', 1, 300)")
        Dim nav As NavBarItem = Nothing
        Dim f As FenvoRix.CSR030E = Nothing
        Ui.Run(Sub()
                   Dim menu = Ui.DefaultForm(Of FenvoRix.MainMenu1)()
                   nav = DirectCast(GetType(FenvoRix.MainMenu1).GetProperty("NavCSR030E", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(menu), NavBarItem)
                   Call New NavBarItemLink(nav).PerformClick()
                   f = Application.OpenForms.OfType(Of FenvoRix.CSR030E)().Single()
               End Sub)
        Assert.False(Ui.Get(Function() nav.Enabled))
        ClearMessages()
        ' The preview is modal; it is closed from the helper's timer as soon as it shows. Other
        ' forms seen meanwhile put the watch back until the click has returned.
        Dim preview As String = Nothing
        Dim clicked As Boolean = False
        Dim onShown As Action(Of Form) = Nothing
        onShown = Sub(p)
                      If p.GetType().Name = "ReportPreviewForm" Then
                          preview = p.Text & " " & p.Controls.OfType(Of ToolStrip)().First().Items.OfType(Of ToolStripLabel)().First().Text
                          p.Close()
                      ElseIf Not clicked Then
                          Ui.WhenShown(Of Form)(onShown)
                      End If
                  End Sub
        Ui.WhenShown(Of Form)(onShown)
        Ui.Run(Sub()
                   Find(f, "TbxOrderSheetNo").Text = "OS1199001"
                   Find(f, "TbxJobNo").Text = "1"
                   Click(f, "BtnPreview")
                   clicked = True
               End Sub)
        SyncLock Ui.Messages
            Assert.Empty(Ui.Messages)
        End SyncLock
        ' One label a page: the two temp materials of job 1.
        Assert.Equal("Print Preview - CSR030C_TEMP_LABEL Page 1 of 2", preview)
        Ui.Run(Sub() f.Close())
        Assert.True(Ui.Get(Function() nav.Enabled))
        Sql("DELETE FROM CS_TEMP_MATERIAL WHERE TEMP_MAT_NO LIKE 'TM11990%'")
    End Sub
End Class
