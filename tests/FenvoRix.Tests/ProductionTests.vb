' Production jobs driven as a user does them: the productivity record (CSPM), its exports (CSPM_EXCEL,
' CSPM_EXCEL2), the measurement and plan/actual exports (CSRM58_EXCEL, CSRM63_EXCEL), the label
' screens (CSR030B-F) and the transaction-data screens PF001-PF010 (PF003/PF006/PF007 from the old
' MainMenu). Needs MariaDB with db/ loaded, the SQL Server replacement on 127.0.0.1:1433 and a
' display (xvfb-run). Test rows use keys starting with T07 and are removed.
Imports System.Reflection
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraNavBar

''' <summary>
''' Drives the production screens end to end against a live database: each test seeds rows through
''' Sql, opens a screen by clicking its menu link in OpenFromMenu, fills fields with Type (which
''' also raises Leave) or by setting Text, clicks buttons, then checks the joined message log, grid
''' cells, preview titles, exported cells and the rows left in the tables. UseDatabase must run
''' first in every test, because the screens read their connection and login from the static
''' FenvoRix.Configuration fields it sets. Most tests call RemoveRows before seeding and again at
''' the end, so rows from an earlier failed run cannot change counts or page numbers. Tables outside
''' RemoveRows get their own deletes around the test. The xUnit Collection attribute keeps these
''' tests from running in parallel with others of the same collection, which matters because the
''' configuration fields, the message log and the answer value are shared.
''' </summary>
<Collection("Configuration")>
Public Class ProductionTests

    ''' <summary>
    ''' Same server, database and login that UseDatabase gives the screens, so rows written here are
    ''' the rows the screens read and rows the screens save can be checked here.
    ''' </summary>
    Private Const ConnText As String = "Data Source=127.0.0.1;Initial Catalog=LORROZA_FACTORY;User ID=sa;Password=YOUR_DB_PASSWORD"

    ''' <summary>
    ''' Sets the static configuration that each screen builds its connection from; it has to run
    ''' before OpenFromMenu, because one of these screens sets its connection in its Load handler.
    ''' </summary>
    Private Shared Sub UseDatabase()
        FenvoRix.Configuration.CFDataSource = "127.0.0.1"
        FenvoRix.Configuration.CFDatabase = "LORROZA_FACTORY"
        FenvoRix.Configuration.CFUser = "sa"
        ' The password field is found by reflection with both Public and NonPublic flags, so the
        ' lookup succeeds whatever the field's access; if no such static field existed, GetField
        ' would return Nothing and SetValue would throw.
        GetType(FenvoRix.Configuration).GetField("CFPassword", BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.Public).SetValue(Nothing, "YOUR_DB_PASSWORD")
        ' PF001_FixesHeatNoAndRefusesEmptyCoil expects this login in the saved USER_ID column, so
        ' changing it means changing that assertion too.
        FenvoRix.Configuration.LoginUser = "T07USER"
    End Sub

    Private Shared Function Sql(text As String) As Object
        Using conn As New SqlConnection(ConnText)
            conn.Open()
            Return New SqlCommand(text, conn).ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' Deletes by the T07 key prefix in the tables the tests seed, including the two BOI tables
    ''' named with their database prefix. Tables such as CS_DO, CS_MATERIAL or CS_MOTHER_COIL_ITEM
    ''' are not covered here, so the tests that seed them delete their rows themselves.
    ''' </summary>
    Private Shared Sub RemoveRows()
        ' Every table in this list is keyed for the tests by ORDER_SHEET_NO, so one statement
        ' shape serves all six.
        For Each t In {"CS_ORDER_SHEET", "CS_CUTTING_ORDER", "CS_PLANNING_MANAGEMENT", "CS_FINISH_GOODS", "CS_PLANNING_MESUREMENT", "CS_PLANNING"}
            Sql("DELETE FROM " & t & " WHERE ORDER_SHEET_NO LIKE 'T07%'")
        Next
        Sql("DELETE FROM CS_COIL_DETAIL WHERE PACK_NO LIKE 'T07%'")
        Sql("DELETE FROM CS_MOTHER_COIL WHERE MAT_NO LIKE 'T07%'")
        Sql("DELETE FROM CS_TEMP_MATERIAL WHERE TEMP_MAT_NO LIKE 'T07%'")
        Sql("DELETE FROM LORROZA_FACTORY_BOI.dbo.CS_ORDER_SHEET WHERE ORDER_SHEET_NO LIKE 'T07%'")
        Sql("DELETE FROM LORROZA_FACTORY_BOI.dbo.CS_FINISH_GOODS WHERE ORDER_SHEET_NO LIKE 'T07%'")
    End Sub

    ''' <summary>
    ''' Setting Text alone raises no Leave event, so whatever a screen does on Leave (for example,
    ''' looking up an order sheet or a pack) would not run.
    ''' </summary>
    Private Shared Sub Type(f As Form, name As String, value As String)
        Dim c = Find(f, name)
        c.Text = value
        ' OnLeave is protected, so it is taken from Control by reflection and invoked with empty
        ' arguments; Invoke dispatches virtually, so a control's override runs too, and Leave
        ' handlers fire as when a user tabs out of the box.
        GetType(Control).GetMethod("OnLeave", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Reads one cell of the main GridView of the control named GridControl1, by row index and
    ''' field name. A null cell would make ToString throw, while DBNull gives an empty string.
    ''' </summary>
    Private Shared Function Cell(f As Form, row As Integer, column As String) As String
        ' Where a screen holds a second grid with the same name, Find could return the wrong one;
        ' those tests read f.GridControl1 directly instead.
        Return Ui.Get(Function() DirectCast(DirectCast(Find(f, "GridControl1"), DevExpress.XtraGrid.GridControl).MainView, GridView).GetRowCellValue(row, column).ToString)
    End Function

    ''' <summary>
    ''' RowCount counts visible rows, so an assertion of 1 also proves the search filtered out the
    ''' other seeded rows.
    ''' </summary>
    Private Shared Function Rows(f As Form) As Integer
        Return Ui.Get(Function() DirectCast(DirectCast(Find(f, "GridControl1"), DevExpress.XtraGrid.GridControl).MainView, GridView).RowCount)
    End Function

    ''' <summary>
    ''' Joins the logged messages with "|" while holding the lock on the list, so Assert.Contains
    ''' can find one message among several and an empty result means no message was raised; an empty
    ''' list joins to "".
    ''' </summary>
    Private Shared Function Messages() As String
        SyncLock Ui.Messages
            Return String.Join("|", Ui.Messages)
        End SyncLock
    End Function

    ' Opens a screen from its MainMenu1 link (or the old MainMenu's), as a user does; returns the screen and the link.
    Private Shared Function OpenFromMenu(Of T As Form)(navName As String, ByRef nav As NavBarItem, Optional oldMenu As Boolean = False) As T
        ' Both locals are declared outside the lambda so it can assign them and the values can be
        ' read after the run completes.
        Dim item As NavBarItem = Nothing
        Dim f As T = Nothing
        Ui.Run(Sub()
                   ' oldMenu chooses MainMenu, which PF003, PF006 and PF007 are opened from; every
                   ' other screen is opened from MainMenu1. The cast to Form lets If give both
                   ' branches one type.
                   Dim menu As Form = If(oldMenu, CType(Ui.DefaultForm(Of FenvoRix.MainMenu)(), Form), Ui.DefaultForm(Of FenvoRix.MainMenu1)())
                   ' The link is looked up as a property by name; a wrong name makes GetProperty
                   ' return Nothing and the call throw, so the name passed in must match the
                   ' menu's member exactly.
                   item = DirectCast(menu.GetType().GetProperty(navName, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(menu), NavBarItem)
                   ' Clicking a NavBarItemLink built on the item goes through the same click path
                   ' as a user clicking the menu entry.
                   Call New NavBarItemLink(item).PerformClick()
                   ' Last() takes the most recently opened form of the requested type, so a
                   ' leftover form of the same type from an earlier test is not picked up; it
                   ' throws if the click opened none.
                   f = Application.OpenForms.OfType(Of T)().Last()
               End Sub)
        ' The link is handed back so tests can check that it is disabled while the screen is open
        ' and enabled again after Close.
        nav = item
        ' The log is cleared after the screen opens, so any message raised while opening never
        ' reaches a test's assertions and Assert.Equal("", Messages()) checks only the test's own
        ' steps.
        SyncLock Ui.Messages
            Ui.Messages.Clear()
        End SyncLock
        Return f
    End Function

    ' Exports through the button, the save dialog answered with a new file; returns the file's cells.
    Private Shared Function Export(f As Form, button As String) As String
        ' The completion message is asserted here so every export test fails at the export itself
        ' when the write did not finish, not later at a missing cell.
        Dim cells = Ui.Exported(f, button)
        Assert.Contains("Export Completed.", Messages())
        Return cells
    End Function

    ' A job's machine times are saved, come back when the job is entered again, and Cancel removes them.
    <Fact>
    Public Sub CSPM_SaveReloadAndCancel()
        ' Setup order matters: configuration first, then removal of old T07 rows, then seeding.
        UseDatabase()
        RemoveRows()
        Sql("INSERT INTO CS_ORDER_SHEET (ORDER_SHEET_NO, JOB_NO, MAT_SPEC, SIZE) VALUES ('T07OS1', '1', 'T07SPEC', '1X100XC')")
        ' A sheet number not starting with OS has its weights read from the BOI database.
        Sql("INSERT INTO LORROZA_FACTORY_BOI.dbo.CS_ORDER_SHEET (ORDER_SHEET_NO, JOB_NO, BEFORE_WT) VALUES ('T07OS1', '1', 1000)")
        ' Defects are the job's packs in store 01C3; scrap is its SCR and RTN packs, named from the sheet.
        Sql("INSERT INTO LORROZA_FACTORY_BOI.dbo.CS_FINISH_GOODS (PACK_NO, ORDER_SHEET_NO, JOB_NO, WH_CODE, IN_WT) VALUES " &
            "('T07DF1', 'T07OS1', '1', '01C3', 30), ('SCR7OS1-1', 'T07OS1', '1', '01', 20), ('RTN7OS1-1', 'T07OS1', '1', '01', 5)")
        Dim nav As NavBarItem = Nothing
        Dim f = OpenFromMenu(Of FenvoRix.CSPM)("NavCSPM", nav)
        Assert.False(Ui.Get(Function() nav.Enabled))
        Ui.Run(Sub()
                   Type(f, "TbxOrderSheetNo", "T07OS1")
                   Type(f, "CboJobNo", "1")
                   Find(f, "CboCutMachine").Text = "T07M"
                   ' Times are typed pair by pair so each Leave sees both ends of a span: setting
                   ' 8:00 to 8:30 is 30 minutes, run 8:30 to 10:00 is 90, packing 10:00 to 10:20
                   ' is 20.
                   Type(f, "TbxSS1", "8:00")
                   Type(f, "TbxSF1", "8:30")
                   Type(f, "TbxRS1", "8:30")
                   Type(f, "TbxRF1", "10:00")
                   Type(f, "TbxPS1", "10:00")
                   Type(f, "TbxPF1", "10:20")
                   ' A breakdown over midnight ends on the next day.
                   Type(f, "TbxBS1", "23:50")
                   ' 23:50 to 0:10 counts as 20 minutes and not minus 1420, because the finish
                   ' time is taken on the next day.
                   Type(f, "TbxBF1", "0:10")
               End Sub)
        ' No message means each typed time and the sheet/job lookup were accepted.
        Assert.Equal("", Messages())
        ' Only the whole part before the decimal point is compared, so "1000.00" and "1000" both
        ' pass; this weight comes from BEFORE_WT in the BOI sheet row.
        Assert.Equal("1000", Ui.Get(Function() Find(f, "TbxCoilWt").Text).Split("."c)(0))
        ' 30 is the IN_WT of the single pack in store 01C3; the SCR and RTN packs are not counted
        ' as defects.
        Assert.Equal("30", Ui.Get(Function() Find(f, "TbxDefectWeight").Text).Split("."c)(0))
        ' 25 is 20 from the SCR pack plus 5 from the RTN pack.
        Assert.Equal("25", Ui.Get(Function() Find(f, "tbxScrapWeight").Text).Split("."c)(0))
        ' Breakdown and packing count into the actual time: 0:30 + 1:30 + 0:20 + 0:20.
        Assert.Equal("0:20", Ui.Get(Function() Find(f, "TbxPackingTime").Text))
        Assert.Equal("0:20", Ui.Get(Function() Find(f, "TbxBreakDownTime").Text))
        ' 30 + 90 + 20 + 20 = 160 minutes, shown as 2:40.
        Assert.Equal("2:40", Ui.Get(Function() Find(f, "TbxActualTime").Text))
        Ui.Run(Sub() Click(f, "BtnSave"))
        Assert.Contains("Data Save Completed.", Messages())
        ' The saved MINUTE is the same 160 minutes that is shown as 2:40.
        Assert.Equal("160", Sql("SELECT MINUTE FROM CS_PLANNING_MANAGEMENT WHERE ORDER_SHEET_NO = 'T07OS1' AND JOB_NO = '1'"))
        Assert.Equal("T07SPEC", Sql("SELECT MAT_SPEC FROM CS_PLANNING_MANAGEMENT WHERE ORDER_SHEET_NO = 'T07OS1' AND JOB_NO = '1'"))
        ' Clearing and typing the same sheet and job again proves that the values below are read
        ' back from the saved row, not left over in the boxes.
        Ui.Run(Sub()
                   Click(f, "BtnClear")
                   Type(f, "TbxOrderSheetNo", "T07OS1")
                   Type(f, "CboJobNo", "1")
               End Sub)
        Assert.Equal("T07M", Ui.Get(Function() Find(f, "CboCutMachine").Text))
        ' The setting time is worked out again from the reloaded 8:00 and 8:30.
        Assert.Equal("0:30", Ui.Get(Function() Find(f, "TbxSettingTime").Text))
        Assert.Equal("0:20", Ui.Get(Function() Find(f, "TbxBreakDownTime").Text))
        Assert.Equal("10:20", Ui.Get(Function() Find(f, "TbxPF1").Text))
        ' Cancel is enabled for a job that already has a saved row.
        Assert.True(Ui.Get(Function() Find(f, "BtnCancel").Enabled))
        ' Set to Yes only around the Cancel click and put back to OK in Finally, so a throwing
        ' click cannot leave Yes for later steps that share this value.
        Ui.MessageAnswer = DialogResult.Yes
        Try
            Ui.Run(Sub() Click(f, "BtnCancel"))
        Finally
            Ui.MessageAnswer = DialogResult.OK
        End Try
        Assert.Contains("Data Cancelled.", Messages())
        ' CLng makes the count comparison independent of the integer type the server returns for
        ' COUNT(*).
        Assert.Equal(0L, CLng(Sql("SELECT COUNT(*) FROM CS_PLANNING_MANAGEMENT WHERE ORDER_SHEET_NO = 'T07OS1'")))
        Ui.Run(Sub() f.Close())
        Assert.True(Ui.Get(Function() nav.Enabled))
        RemoveRows()
    End Sub

    ' An unknown order sheet is refused; a sheet starting with OS is read from this database; Save
    ' needs the machine and nothing is written without it.
    <Fact>
    Public Sub CSPM_UnknownSheetAndSaveWithoutMachineAreRefused()
        UseDatabase()
        RemoveRows()
        Sql("DELETE FROM CS_ORDER_SHEET WHERE ORDER_SHEET_NO = 'OST07A'")
        Sql("INSERT INTO CS_ORDER_SHEET (ORDER_SHEET_NO, JOB_NO, BEFORE_WT) VALUES ('OST07A', '1', 800)")
        Dim nav As NavBarItem = Nothing
        Dim f = OpenFromMenu(Of FenvoRix.CSPM)("NavCSPM", nav)
        ' No sheet T07NONE exists in either database, which raises the not-found message.
        Ui.Run(Sub() Type(f, "TbxOrderSheetNo", "T07NONE"))
        Assert.Contains("This [Order Sheet No.]not Found.", Messages())
        ' After an unknown sheet the job list is left empty, so no job can be chosen.
        Assert.Equal(0, Ui.Get(Function() DirectCast(Find(f, "CboJobNo"), DevExpress.XtraEditors.ComboBoxEdit).Properties.Items.Count))
        Ui.Run(Sub()
                   Type(f, "TbxOrderSheetNo", "OST07A")
                   Type(f, "CboJobNo", "1")
               End Sub)
        Assert.Equal("800", Ui.Get(Function() Find(f, "TbxCoilWt").Text).Split("."c)(0))
        Ui.Run(Sub()
                   ' Emptying the machine box alone is enough to make Save refuse, even though
                   ' sheet and job are valid.
                   Find(f, "CboCutMachine").Text = ""
                   Click(f, "BtnSave")
               End Sub)
        Assert.Contains("Please Fill [Machine] before Save.", Messages())
        ' The refused Save writes nothing for the sheet.
        Assert.Equal(0L, CLng(Sql("SELECT COUNT(*) FROM CS_PLANNING_MANAGEMENT WHERE ORDER_SHEET_NO = 'OST07A'")))
        Ui.Run(Sub() f.Close())
        Sql("DELETE FROM CS_ORDER_SHEET WHERE ORDER_SHEET_NO = 'OST07A'")
        RemoveRows()
    End Sub

    ' The productivity export lists a job cut in the period with its good and scrap weight and minutes.
    <Fact>
    Public Sub CSPM_EXCEL2_SearchListsJobsCutInThePeriod()
        UseDatabase()
        RemoveRows()
        Sql("INSERT INTO CS_CUTTING_ORDER (ORDER_SHEET_NO, JOB_NO, ACTUAL_CUT_DATE, PALLETE_NO, CUT_MACHINE, SIZE) VALUES ('T07OS2', '1', '2026-01-15', 'T07MC1', 'T07M', '1X100')")
        ' IN_TYPE 01 counts as good weight: 900 is expected in FG_WT.
        Sql("INSERT INTO CS_FINISH_GOODS (PACK_NO, ORDER_SHEET_NO, JOB_NO, IN_TYPE, IN_QTY, IN_WT) VALUES ('T07PK1', 'T07OS2', '1', '01', 2, 900)")
        ' IN_TYPE 16 counts as scrap: 50 is expected in SCRAP_WT and not added to FG_WT.
        Sql("INSERT INTO CS_FINISH_GOODS (PACK_NO, ORDER_SHEET_NO, JOB_NO, IN_TYPE, IN_QTY, IN_WT) VALUES ('T07PK2', 'T07OS2', '1', '16', 1, 50)")
        ' SETTING_TIME 1:30 is expected as 90 minutes (60 + 30) in SETTING_MINUTE.
        Sql("INSERT INTO CS_PLANNING_MANAGEMENT (ORDER_SHEET_NO, JOB_NO, SETTING_TIME, MINUTE, SHIFT) VALUES ('T07OS2', '1', '1:30', '120', 'A')")
        Dim nav As NavBarItem = Nothing
        Dim f = OpenFromMenu(Of FenvoRix.CSPM_EXCEL2)("NavCSPM_EXCEL2", nav)
        Ui.Run(Sub()
                   Find(f, "TbxBDATE").Text = "15/01/2026"
                   Find(f, "TbxEDATE").Text = "15/01/2026"
                   Click(f, "BtnSearch")
               End Sub)
        Assert.Equal("", Messages())
        ' One row per job: the two packs of T07OS2 job 1 are summed into one line.
        Assert.Equal(1, Rows(f))
        Assert.Equal("T07OS2", Cell(f, 0, "ORDER_SHEET_NO"))
        Assert.Equal(900D, CDec(Cell(f, 0, "FG_WT")))
        Assert.Equal(50D, CDec(Cell(f, 0, "SCRAP_WT")))
        Assert.Equal("90", Cell(f, 0, "SETTING_MINUTE"))
        Assert.Equal("A", Cell(f, 0, "SHIFT"))
        ' The exported cells must contain the listed sheet number.
        Assert.Contains("T07OS2", Export(f, "BtnExport"))
        ' A blank date is refused.
        Ui.Run(Sub()
                   Find(f, "TbxBDATE").Text = ""
                   Click(f, "BtnSearch")
               End Sub)
        Assert.Contains("Please input Date.", Messages())
        Ui.Run(Sub() f.Close())
        RemoveRows()
    End Sub

    ' The measurement export opens from the menu (its Load sets the connection), filters by part code
    ' and re-enables its link on close.
    <Fact>
    Public Sub CSRM58_EXCEL_SearchByPartCode()
        UseDatabase()
        RemoveRows()
        ' Both rows share the sheet, job and cut date and differ only in part code, so only the
        ' part code filter can leave a single row.
        Sql("INSERT INTO CS_PLANNING_MESUREMENT (ORDER_SHEET_NO, JOB_NO, ITEM, PACK_NO, PART_CODE, CUST_CODE, ACTUAL_CUT_DATE, W1) VALUES ('T07OS3', '1', 1, 'T07PK3', 'T07PART', 'T07C', '2026-01-15', '99.9')")
        Sql("INSERT INTO CS_PLANNING_MESUREMENT (ORDER_SHEET_NO, JOB_NO, ITEM, PACK_NO, PART_CODE, CUST_CODE, ACTUAL_CUT_DATE) VALUES ('T07OS3', '1', 2, 'T07PK4', 'T07OTHER', 'T07C', '2026-01-15')")
        Dim nav As NavBarItem = Nothing
        Dim f = OpenFromMenu(Of FenvoRix.CSRM58_EXCEL)("NavCSRM58", nav)
        Assert.False(Ui.Get(Function() nav.Enabled))
        Ui.Run(Sub()
                   Find(f, "TbxBDATE").Text = "15/01/2026"
                   Find(f, "TbxEDATE").Text = "15/01/2026"
                   Find(f, "GTbxPartCode").Text = "T07PART"
                   Click(f, "BtnSearch")
               End Sub)
        Assert.Equal("", Messages())
        Assert.Equal(1, Rows(f))
        ' The grid field is named PAKC_NO, and that spelling is what the lookup must use.
        Assert.Equal("T07PK3", Cell(f, 0, "PAKC_NO"))
        ' W1 is seeded and compared as text.
        Assert.Equal("99.9", Cell(f, 0, "W1"))
        Ui.Run(Sub() f.Close())
        Assert.True(Ui.Get(Function() nav.Enabled))
        RemoveRows()
    End Sub

    ' Plan against actual: the good packs of the item's size against its planned weight.
    <Fact>
    Public Sub CSRM63_EXCEL_ShowsPlanAgainstActualWeight()
        UseDatabase()
        RemoveRows()
        ' WT 1000 on the cutting order is the planned weight.
        Sql("INSERT INTO CS_CUTTING_ORDER (ORDER_SHEET_NO, JOB_NO, ACTUAL_CUT_DATE, PALLETE_NO, CUT_MACHINE, SIZE, WT) VALUES ('T07OS4', '1', '2026-01-15', 'T07MC1', 'T07M', '1X100', 1000)")
        ' This good pack (IN_TYPE 01) of the same size gives the actual weight of 950.
        Sql("INSERT INTO CS_FINISH_GOODS (PACK_NO, ORDER_SHEET_NO, JOB_NO, IN_TYPE, SIZE, IN_WT) VALUES ('T07PK5', 'T07OS4', '1', '01', '1X100', 950)")
        ' This IN_TYPE 16 pack has the same size but is left out of the actual weight; counted, it
        ' would give 980.
        Sql("INSERT INTO CS_FINISH_GOODS (PACK_NO, ORDER_SHEET_NO, JOB_NO, IN_TYPE, SIZE, IN_WT) VALUES ('T07PK6', 'T07OS4', '1', '16', '1X100', 30)")
        Dim nav As NavBarItem = Nothing
        Dim f = OpenFromMenu(Of FenvoRix.CSRM63_EXCEL)("NavCSRM63_Excel", nav)
        Ui.Run(Sub()
                   Find(f, "TbxBDATE").Text = "15/01/2026"
                   Find(f, "TbxEDATE").Text = "15/01/2026"
                   Click(f, "btnView")
               End Sub)
        Assert.Equal(1, Rows(f))
        Assert.Equal(1000D, CDec(Cell(f, 0, "PLAN_WT")))
        Assert.Equal(950D, CDec(Cell(f, 0, "ACTUAL_WT")))
        ' Difference is actual minus plan: 950 - 1000 = -50.
        Assert.Equal(-50D, CDec(Cell(f, 0, "DIFF_WT")))
        ' Percent is the difference over plan: -50 / 1000 × 100 = -5.
        Assert.Equal(-5D, CDec(Cell(f, 0, "DIFF_PERCENT")))
        Dim cells = Export(f, "BtnToExcel")
        Assert.Contains("T07OS4", cells)
        Assert.Contains("950", cells)
        Ui.Run(Sub() f.Close())
        RemoveRows()
    End Sub

    ' The coil label previews one page per slit coil of the job's packs.
    <Fact>
    Public Sub CSR030D_CoilLabelPreviewHasAPagePerCoil()
        UseDatabase()
        RemoveRows()
        ' The size ends in C, the form these tests use for coil packs.
        Sql("INSERT INTO CS_FINISH_GOODS (PACK_NO, ORDER_SHEET_NO, JOB_NO, SIZE) VALUES ('T07PK7', 'T07OS5', '1', '1X50XC')")
        ' Two coil rows for the one pack give the two pages expected in each preview below.
        Sql("INSERT INTO CS_COIL_DETAIL (COIL_NO, PACK_NO, QTY, WT) VALUES ('T07PK7-1', 'T07PK7', 1, 0.5)")
        Sql("INSERT INTO CS_COIL_DETAIL (COIL_NO, PACK_NO, QTY, WT) VALUES ('T07PK7-2', 'T07PK7', 1, 0.5)")
        Dim nav As NavBarItem = Nothing
        Dim f = OpenFromMenu(Of FenvoRix.CSR030D)("NavCSR030D", nav)
        Ui.Run(Sub()
                   Find(f, "TbxOrderSheetNo").Text = "T07OS5"
                   Find(f, "TbxJobNo").Text = "1"
               End Sub)
        ' The asserted title carries both the report name and the page count, so a wrong report or
        ' a wrong number of coils fails here.
        Assert.Equal("Print Preview - CSR030D_COIL_LABEL Page 1 of 2", Preview(f, "BtnPreview"))
        ' The 2D label encodes each coil's BARCODE.
        Assert.Equal("Print Preview - CSR030D_COIL_LABEL_2D Page 1 of 2", Preview(f, "Btn2D"))
        Assert.Equal("Print Preview - CSR030D_COIL_LABEL_NEW Page 1 of 2", Preview(f, "BtnPreview2"))
        Assert.Equal("", Messages())
        Ui.Run(Sub() f.Close())
        RemoveRows()
    End Sub

    ' PF001 writes the fixed heat number of a coil; an empty coil number is refused.
    <Fact>
    Public Sub PF001_FixesHeatNoAndRefusesEmptyCoil()
        UseDatabase()
        RemoveRows()
        Sql("INSERT INTO CS_MOTHER_COIL (MAT_NO, HEAT_NO, REMARK) VALUES ('T07MC2', 'OLDHEAT', 'OLD')")
        Dim nav As NavBarItem = Nothing
        Dim f = OpenFromMenu(Of FenvoRix.PF001)("NavPF001", nav)
        Ui.Run(Sub()
                   ' Typing the coil number and leaving the box loads the coil's current heat
                   ' number.
                   Type(f, "TbxMAT_NO", "T07MC2")
               End Sub)
        Assert.Equal("OLDHEAT", Ui.Get(Function() Find(f, "TbxHeatNo").Text))
        Ui.Run(Sub()
                   Find(f, "TbxHeatNo").Text = "T07HEAT"
                   Find(f, "TbxRemark").Text = ""
                   Click(f, "BtnSave")
               End Sub)
        Assert.Contains("Save Data Completed.", Messages())
        Assert.Equal("T07HEAT", Sql("SELECT HEAT_NO FROM CS_MOTHER_COIL WHERE MAT_NO = 'T07MC2'"))
        Assert.Equal(DBNull.Value, Sql("SELECT REMARK FROM CS_MOTHER_COIL WHERE MAT_NO = 'T07MC2'"))
        Assert.Equal("T07USER", Sql("SELECT USER_ID FROM CS_MOTHER_COIL WHERE MAT_NO = 'T07MC2'"))
        Ui.Run(Sub()
                   ' With the coil number emptied, Save is refused with its own message.
                   Find(f, "TbxMAT_NO").Text = ""
                   Click(f, "BtnSave")
               End Sub)
        Assert.Contains("Please Fill [MC Code] Before Save.", Messages())
        Ui.Run(Sub() f.Close())
        RemoveRows()
    End Sub

    ' PF010 shows a temp material and lists all of them for export.
    <Fact>
    Public Sub PF010_LoadsTempMaterialAndRefreshesList()
        UseDatabase()
        RemoveRows()
        Sql("INSERT INTO CS_TEMP_MATERIAL (TEMP_MAT_NO, ORDER_SHEET_NO, JOB_NO, MAT_CODE, REMAIN_QTY, REMAIN_WT, IN_FLAG) VALUES ('T07TM1', 'T07OS6', '1', 'T07MAT', 1, 250, '*')")
        Dim nav As NavBarItem = Nothing
        Dim f = OpenFromMenu(Of FenvoRix.PF010)("NavPF010", nav)
        Ui.Run(Sub() Type(f, "TbxTempMAT_NO", "T07TM1"))
        Assert.Equal("", Messages())
        Assert.Equal("T07OS6", Ui.Get(Function() Find(f, "TbxOrderSheetNo").Text))
        Assert.True(Ui.Get(Function() DirectCast(Find(f, "ChkINFlag"), DevExpress.XtraEditors.CheckEdit).Checked))
        ' The list is on the second tab.
        Ui.Run(Sub()
                   ' The tab is selected before Refresh, so the refresh runs with the list's tab
                   ' showing.
                   f.XtraTabControl1.SelectedTabPage = f.XtraTabPage2
                   Click(f, "BtnRefresh")
               End Sub)
        Assert.Equal("", Messages())
        ' The list holds every temp material, not only the test's, so the row is searched by key
        ' rather than by index; Nothing comes back when it is missing.
        Dim found = Ui.Get(Function()
                               ' The search box holds a grid of the same name, so the screen's own is taken.
                               Dim v = DirectCast(f.GridControl1.MainView, GridView)
                               For i = 0 To v.RowCount - 1
                                   If v.GetRowCellValue(i, "TEMP_MAT_NO").ToString = "T07TM1" Then Return v.GetRowCellValue(i, "ORDER_STATUS").ToString
                               Next
                               Return Nothing
                           End Function)
        ' A temp material with IN_FLAG '*' is listed with status ACTIVE.
        Assert.Equal("ACTIVE", found)
        Assert.Contains("T07TM1", Export(f, "BtnExportToExcel"))
        Ui.Run(Sub() f.Close())
        RemoveRows()
    End Sub

    ' The pack label previews one page per pack of the range; a range with no pack previews nothing.
    <Fact>
    Public Sub CSR030B_PackLabelPreviewHasAPagePerPackOfTheRange()
        UseDatabase()
        RemoveRows()
        ' Inserts the material only when it is missing; CS_USER serves as a row source, so if that
        ' table were empty nothing would be inserted, and LIMIT 1 keeps it to one row.
        Sql("INSERT INTO CS_MATERIAL (MAT_CODE, MAT_SPEC) SELECT 'T07MAT', 'T07SPEC' FROM CS_USER WHERE NOT EXISTS (SELECT 1 FROM CS_MATERIAL WHERE MAT_CODE = 'T07MAT') LIMIT 1")
        For Each pk In {"T07PK1", "T07PK2", "T07PK3"}
            Sql("INSERT INTO CS_FINISH_GOODS (PACK_NO, ORDER_SHEET_NO, JOB_NO, MAT_CODE, SIZE, REMAIN_QTY, REMAIN_WT, IN_TYPE) VALUES ('" & pk & "', 'T07OS7', '1', 'T07MAT', '1X100X200', 5, 1.25, '01')")
        Next
        Dim nav As NavBarItem = Nothing
        Dim f = OpenFromMenu(Of FenvoRix.CSR030B)("NavCSR030B", nav)
        Ui.Run(Sub()
                   Find(f, "TbxPackNoFrom").Text = "T07PK1"
                   Find(f, "TbxPackNoTo").Text = "T07PK2"
               End Sub)
        ' The PREVIEW of the pack range is the 2D label (the plain one is hidden on the screen).
        Assert.Equal("Print Preview - CSR030B_PACK_LABEL_2D Page 1 of 2", Preview(f, "BtnPreview2D"))
        Assert.Equal("", Messages())
        Ui.Run(Sub() f.Close())
        Assert.True(Ui.Get(Function() nav.Enabled))
        ' The material is removed by code here because RemoveRows does not cover CS_MATERIAL.
        Sql("DELETE FROM CS_MATERIAL WHERE MAT_CODE = 'T07MAT'")
        RemoveRows()
    End Sub

    ' The other pack labels: A4 by pack range (four labels to a page), plain and barcode-only by customer
    ' (packs still in stock) and barcode-only by pack range (shipped packs too).
    <Fact>
    Public Sub CSR030B_OtherPackLabelsPreviewTheirPacks()
        UseDatabase()
        RemoveRows()
        ' Deleted first so the plain insert below cannot meet an existing row.
        Sql("DELETE FROM CS_MATERIAL WHERE MAT_CODE = 'T07MAT'")
        Sql("INSERT INTO CS_MATERIAL (MAT_CODE, MAT_SPEC) VALUES ('T07MAT', 'T07SPEC')")
        For Each pk In {"T07PK1", "T07PK2", "T07PK3", "T07PK4", "T07PK5"}
            ' Only T07PK5 is marked shipped (OUT_FLAG '*'); the other four are in stock.
            Sql("INSERT INTO CS_FINISH_GOODS (PACK_NO, ORDER_SHEET_NO, JOB_NO, MAT_CODE, CUST_CODE, SIZE, REMAIN_QTY, REMAIN_WT, IN_TYPE, OUT_FLAG) VALUES ('" & pk & "', 'T07OS7', '1', 'T07MAT', 'T07C', '1X100X200', 5, 1.25, '01', " & If(pk = "T07PK5", "'*'", "NULL") & ")")
        Next
        Dim nav As NavBarItem = Nothing
        Dim f = OpenFromMenu(Of FenvoRix.CSR030B)("NavCSR030B", nav)
        Ui.Run(Sub()
                   Find(f, "TbxPackNoFrom").Text = "T07PK1"
                   Find(f, "TbxPackNoTo").Text = "T07PK5"
                   Find(f, "TbxCustCode").Text = "T07C"
                   ' Range T07PK4 to T07PK5 takes one in-stock pack and the shipped one.
                   Find(f, "TbxPackNoFrom3").Text = "T07PK4"
                   Find(f, "TbxPackNoTo3").Text = "T07PK5"
                   Find(f, "TbxCustCode4").Text = "T07C"
               End Sub)
        ' Five packs in the range at four labels a page make two pages.
        Assert.Equal("Print Preview - CSR030B_PACK_LABEL_A4 Page 1 of 2", Preview(f, "BtnPreview1A4"))
        ' By customer only the four in-stock packs count, so T07PK5 is left out: four pages.
        Assert.Equal("Print Preview - CSR030B_PACK_LABEL Page 1 of 4", Preview(f, "BtnPreview2"))
        ' By range the shipped T07PK5 is kept, so T07PK4 and T07PK5 give two pages.
        Assert.Equal("Print Preview - CSR030B_PACK_LABEL_BARCODE_ONLY Page 1 of 2", Preview(f, "BtnPreview3"))
        ' By customer again only stock packs count: four pages.
        Assert.Equal("Print Preview - CSR030B_PACK_LABEL_BARCODE_ONLY Page 1 of 4", Preview(f, "BtnPreview4"))
        Assert.Equal("", Messages())
        Ui.Run(Sub() f.Close())
        Sql("DELETE FROM CS_MATERIAL WHERE MAT_CODE = 'T07MAT'")
        RemoveRows()
    End Sub

    ' The temporary FG label previews the good packs of the job, not its scrap.
    <Fact>
    Public Sub CSR030F_TempFGLabelLeavesScrapOut()
        UseDatabase()
        RemoveRows()
        Sql("INSERT INTO CS_MATERIAL (MAT_CODE, MAT_SPEC) SELECT 'T07MAT', 'T07SPEC' FROM CS_USER WHERE NOT EXISTS (SELECT 1 FROM CS_MATERIAL WHERE MAT_CODE = 'T07MAT') LIMIT 1")
        ' The good pack (IN_TYPE 01) is the one label expected.
        Sql("INSERT INTO CS_FINISH_GOODS (PACK_NO, ORDER_SHEET_NO, JOB_NO, MAT_CODE, IN_TYPE) VALUES ('T07PK1', 'T07OS8', '1', 'T07MAT', '01')")
        ' The scrap pack (IN_TYPE 16) of the same job must not add a page, so both previews stay
        ' at one page.
        Sql("INSERT INTO CS_FINISH_GOODS (PACK_NO, ORDER_SHEET_NO, JOB_NO, MAT_CODE, IN_TYPE) VALUES ('T07PK2', 'T07OS8', '1', 'T07MAT', '16')")
        Dim nav As NavBarItem = Nothing
        Dim f = OpenFromMenu(Of FenvoRix.CSR030F)("NavCSR030F", nav)
        Ui.Run(Sub()
                   Find(f, "TbxOrderSheetNo").Text = "T07OS8"
                   Find(f, "TbxJobNo").Text = "1"
               End Sub)
        Assert.Equal("Print Preview - CSR030F_TEMP_FG_LABEL Page 1 of 1", Preview(f, "BtnPreview"))
        Assert.Equal("Print Preview - CSR030F_TEMP_FG_LABEL_MINI Page 1 of 1", Preview(f, "BtnPreview2"))
        Assert.Equal("", Messages())
        Ui.Run(Sub() f.Close())
        Sql("DELETE FROM CS_MATERIAL WHERE MAT_CODE = 'T07MAT'")
        RemoveRows()
    End Sub

    ' PF005 shows a pack with its coils and writes its fixed order no and part code; no pack no is refused.
    <Fact>
    Public Sub PF005_FixesPackOrderAndPartCode()
        UseDatabase()
        RemoveRows()
        Sql("INSERT INTO CS_FINISH_GOODS (PACK_NO, ORDER_SHEET_NO, JOB_NO, ORDER_NO, PART_CODE) VALUES ('T07PK9', 'T07OS9', '1', 'OLDPO', 'OLDPART')")
        Sql("INSERT INTO CS_COIL_DETAIL (COIL_NO, PACK_NO, QTY, WT) VALUES ('T07PK9-1', 'T07PK9', 1, 0.5), ('T07PK9-2', 'T07PK9', 1, 0.5)")
        Dim nav As NavBarItem = Nothing
        Dim f = OpenFromMenu(Of FenvoRix.PF005)("NavPF005", nav)
        Ui.Run(Sub() Type(f, "TbxPACK_NO", "T07PK9"))
        ' Typing the pack number and leaving the box loads its current order number.
        Assert.Equal("OLDPO", Ui.Get(Function() Find(f, "TbxOrderNo").Text))
        ' The search box holds a grid of the same name, so the screen's own is taken.
        Assert.Equal(2, Ui.Get(Function() DirectCast(f.GridControl1.MainView, GridView).RowCount))
        Ui.Run(Sub()
                   Find(f, "TbxOrderNo").Text = "T07PO"
                   Find(f, "TbxPartCode").Text = "T07PART"
                   Click(f, "BtnSave")
               End Sub)
        Assert.Equal("T07PO", Sql("SELECT ORDER_NO FROM CS_FINISH_GOODS WHERE PACK_NO = 'T07PK9'"))
        Assert.Equal("T07PART", Sql("SELECT PART_CODE FROM CS_FINISH_GOODS WHERE PACK_NO = 'T07PK9'"))
        ' After Save the box keeps the saved value; it is not cleared.
        Assert.Equal("T07PO", Ui.Get(Function() Find(f, "TbxOrderNo").Text))
        Assert.Contains("Save Data Completed.", Messages())
        Ui.Run(Sub()
                   ' With the pack number emptied, Save is refused.
                   Find(f, "TbxPACK_NO").Text = ""
                   Click(f, "BtnSave")
               End Sub)
        Assert.Contains("Please Fill [Pack No.] Before Save.", Messages())
        Ui.Run(Sub() f.Close())
        Assert.True(Ui.Get(Function() nav.Enabled))
        RemoveRows()
    End Sub

    ' PF006 (old menu) fixes the header of a customer D/O, its date kept through the dd/mm/yyyy box, and
    ' the remark of an internal D/O in its own column; no D/O no is refused.
    <Fact>
    Public Sub PF006_FixesDOHeaderOfBothTypes()
        UseDatabase()
        ' The D/O tables are not covered by RemoveRows, so this test deletes its rows itself
        ' before and after.
        Sql("DELETE FROM CS_INTERNAL_DO WHERE DO_NO LIKE 'T07%'")
        Sql("DELETE FROM CS_DO WHERE DO_NO LIKE 'T07%'")
        Sql("INSERT INTO CS_DO (DO_NO, DO_DATE, REMARKS, SEND_REM) VALUES ('T07DO3', '2026-01-15', 'OLD', 'OLDSEND')")
        Sql("INSERT INTO CS_INTERNAL_DO (DO_NO, REMARK1, CONTRACT_NO) VALUES ('T07DO1', 'OLD', 'T07CT')")
        Dim nav As NavBarItem = Nothing
        Dim f = OpenFromMenu(Of FenvoRix.PF006)("NavPF006", nav, True)
        Ui.Run(Sub()
                   ' The type is chosen before the number is typed, because the lookup on Leave
                   ' reads the table of the selected type; index 0 is the customer D/O.
                   f.RdoDOType.SelectedIndex = 0
                   Type(f, "TbxDO_NO", "T07DO3")
               End Sub)
        Assert.Equal("OLDSEND", Ui.Get(Function() Find(f, "TbxSendRem").Text))
        ' The stored 2026-01-15 is shown as 15/01/2026.
        Assert.Equal("15/01/2026", Ui.Get(Function() Find(f, "TbxDODate").Text))
        Ui.Run(Sub()
                   Find(f, "TbxSendRem").Text = "T07 SEND"
                   Click(f, "BtnSave")
               End Sub)
        Assert.Contains("Save Data Completed.", Messages())
        Assert.Equal("T07 SEND", Sql("SELECT SEND_REM FROM CS_DO WHERE DO_NO = 'T07DO3'"))
        Assert.Equal("OLD", Sql("SELECT REMARKS FROM CS_DO WHERE DO_NO = 'T07DO3'"))
        ' The date goes out through the dd/mm/yyyy box and back on Save without being changed.
        Assert.Equal(New Date(2026, 1, 15), CDate(Sql("SELECT DO_DATE FROM CS_DO WHERE DO_NO = 'T07DO3'")))
        Ui.Run(Sub()
                   ' Index 1 switches to the internal D/O table before the next number is typed.
                   f.RdoDOType.SelectedIndex = 1
                   Type(f, "TbxDO_NO", "T07DO1")
               End Sub)
        Assert.Equal("OLD", Ui.Get(Function() Find(f, "TbxRemark").Text))
        Ui.Run(Sub()
                   Find(f, "TbxRemark").Text = "T07 NEW"
                   Click(f, "BtnSave")
               End Sub)
        ' For an internal D/O the remark box is saved to REMARK1.
        Assert.Equal("T07 NEW", Sql("SELECT REMARK1 FROM CS_INTERNAL_DO WHERE DO_NO = 'T07DO1'"))
        ' CONTRACT_NO is not on the screen and must stay as seeded.
        Assert.Equal("T07CT", Sql("SELECT CONTRACT_NO FROM CS_INTERNAL_DO WHERE DO_NO = 'T07DO1'"))
        Ui.Run(Sub()
                   Find(f, "TbxDO_NO").Text = ""
                   Click(f, "BtnSave")
               End Sub)
        Assert.Contains("Please Fill [D/O No.] Before Save.", Messages())
        Ui.Run(Sub() f.Close())
        Assert.True(Ui.Get(Function() nav.Enabled))
        Sql("DELETE FROM CS_INTERNAL_DO WHERE DO_NO LIKE 'T07%'")
        Sql("DELETE FROM CS_DO WHERE DO_NO LIKE 'T07%'")
    End Sub

    ' The pack export of CSPM_EXCEL lists the good and scrap packs of a job cut in the period and writes
    ' them to the chosen file; a blank date is refused.
    <Fact>
    Public Sub CSPM_EXCEL_SearchListsPacksOfJobsCut()
        UseDatabase()
        RemoveRows()
        ' Material and spec rows are deleted first, so the plain inserts cannot clash with rows
        ' left by an earlier run.
        Sql("DELETE FROM CS_MATERIAL WHERE MAT_CODE = 'T07MAT'")
        Sql("DELETE FROM CS_MATERIAL_SPEC WHERE MAT_SPEC = 'T07SPEC'")
        Sql("INSERT INTO CS_MATERIAL (MAT_CODE, MAT_SPEC) VALUES ('T07MAT', 'T07SPEC')")
        ' ALLOY_ABV is reached through the material's spec.
        Sql("INSERT INTO CS_MATERIAL_SPEC (MAT_SPEC, ALLOY_ABV) VALUES ('T07SPEC', 'T7')")
        ' The cutting order's PALLETE_NO below names this coil.
        Sql("INSERT INTO CS_MOTHER_COIL (MAT_NO, MAT_CODE, SIZE) VALUES ('T07MC1', 'T07MAT', '1X1000XC')")
        Sql("INSERT INTO CS_CUTTING_ORDER (ORDER_SHEET_NO, JOB_NO, ACTUAL_CUT_DATE, PALLETE_NO, CUT_MACHINE) VALUES ('T07OS2', '1', '2026-01-15', 'T07MC1', 'T07M')")
        ' Both packs carry the cut machine T07M in IN_MC, as the cutting order does.
        Sql("INSERT INTO CS_FINISH_GOODS (PACK_NO, ORDER_SHEET_NO, JOB_NO, IN_TYPE, IN_MC, IN_QTY, IN_WT) VALUES ('T07PK1', 'T07OS2', '1', '01', 'T07M', 2, 900)")
        Sql("INSERT INTO CS_FINISH_GOODS (PACK_NO, ORDER_SHEET_NO, JOB_NO, IN_TYPE, IN_MC, IN_QTY, IN_WT) VALUES ('T07PK2', 'T07OS2', '1', '16', 'T07M', 1, 50)")
        Dim nav As NavBarItem = Nothing
        Dim f = OpenFromMenu(Of FenvoRix.CSPM_EXCEL)("NavCSPM_Excel", nav)
        Ui.Run(Sub()
                   Find(f, "TbxBDATE").Text = "15/01/2026"
                   Find(f, "TbxEDATE").Text = "15/01/2026"
                   Click(f, "BtnSearch")
               End Sub)
        Assert.Equal("", Messages())
        ' Unlike CSPM_EXCEL2, this export lists one row per pack, so the job's two packs give two
        ' rows.
        Assert.Equal(2, Rows(f))
        ' Each pack fills either its good or its scrap weight; the order of the two is not fixed.
        Dim good = If(Cell(f, 0, "PACK_NO") = "T07PK1", 0, 1)
        Assert.Equal(900D, CDec(Cell(f, good, "IN_WT")))
        ' A good pack shows zero scrap weight, not an empty cell, since CDec of an empty string
        ' would throw.
        Assert.Equal(0D, CDec(Cell(f, good, "SCRAP_WT")))
        Assert.Equal(50D, CDec(Cell(f, 1 - good, "SCRAP_WT")))
        Dim cells = Export(f, "BtnExport")
        Assert.Contains("T07PK1", cells)
        Assert.Contains("T07PK2", cells)
        ' A blank date is refused.
        Ui.Run(Sub()
                   ' Blanking only the end date is enough to refuse the search.
                   Find(f, "TbxEDATE").Text = ""
                   Click(f, "BtnSearch")
               End Sub)
        Assert.Contains("Please input Date.", Messages())
        Ui.Run(Sub() f.Close())
        Sql("DELETE FROM CS_MATERIAL WHERE MAT_CODE = 'T07MAT'")
        Sql("DELETE FROM CS_MATERIAL_SPEC WHERE MAT_SPEC = 'T07SPEC'")
        RemoveRows()
    End Sub

    ' PF002 lists the items of a mother coil and shows the chosen one; an unknown coil lists none.
    <Fact>
    Public Sub PF002_ShowsMotherCoilItems()
        UseDatabase()
        RemoveRows()
        ' Item rows are outside RemoveRows, so they are deleted here before seeding.
        Sql("DELETE FROM CS_MOTHER_COIL_ITEM WHERE MAT_NO LIKE 'T07%'")
        Sql("DELETE FROM CS_MATERIAL WHERE MAT_CODE = 'T07MAT'")
        Sql("INSERT INTO CS_MATERIAL (MAT_CODE, MAT_SPEC) VALUES ('T07MAT', 'T07SPEC')")
        Sql("INSERT INTO CS_MOTHER_COIL (MAT_NO, MAT_CODE, SIZE) VALUES ('T07MC3', 'T07MAT', '1X1000XC')")
        ' Item 1 has an in date and no OUT_FLAG, so the screen first shows 15/01/2026 with the out
        ' box unchecked.
        Sql("INSERT INTO CS_MOTHER_COIL_ITEM (MAT_NO, ITEM, IN_DATE, IN_WT) VALUES ('T07MC3', 1, '2026-01-15', 1000)")
        ' Item 2 is marked out with OUT_WT 400, checked after selecting index 1.
        Sql("INSERT INTO CS_MOTHER_COIL_ITEM (MAT_NO, ITEM, OUT_FLAG, OUT_WT) VALUES ('T07MC3', 2, '*', 400)")
        Dim nav As NavBarItem = Nothing
        Dim f = OpenFromMenu(Of FenvoRix.PF002)("NavPF002", nav)
        Ui.Run(Sub() Type(f, "TbxMAT_NO", "T07MC3"))
        Assert.Equal("", Messages())
        ' Two item rows give two entries in the item list.
        Assert.Equal(2, Ui.Get(Function() f.CboItemNo.Properties.Items.Count))
        Assert.Equal("15/01/2026", Ui.Get(Function() Find(f, "TbxInDate").Text))
        ' The spec comes through the coil's MAT_CODE and the material table.
        Assert.Equal("T07SPEC", Ui.Get(Function() Find(f, "TbxMatSpec").Text))
        Assert.False(Ui.Get(Function() DirectCast(Find(f, "ChkOutFlag"), DevExpress.XtraEditors.CheckEdit).Checked))
        Ui.Run(Sub() f.CboItemNo.SelectedIndex = 1)
        Assert.True(Ui.Get(Function() DirectCast(Find(f, "ChkOutFlag"), DevExpress.XtraEditors.CheckEdit).Checked))
        Assert.Equal("400", Ui.Get(Function() Find(f, "TbxOutWt").Text).Split("."c)(0))
        ' An unknown coil empties the item list and the spec shown.
        Ui.Run(Sub() Type(f, "TbxMAT_NO", "T07NONE"))
        Assert.Equal(0, Ui.Get(Function() f.CboItemNo.Properties.Items.Count))
        Assert.Equal("", Ui.Get(Function() Find(f, "TbxMatSpec").Text))
        Ui.Run(Sub() f.Close())
        Assert.True(Ui.Get(Function() nav.Enabled))
        Sql("DELETE FROM CS_MOTHER_COIL_ITEM WHERE MAT_NO LIKE 'T07%'")
        Sql("DELETE FROM CS_MATERIAL WHERE MAT_CODE = 'T07MAT'")
        RemoveRows()
    End Sub

    ' PF004 shows a planning with its part's material and its packs by item.
    <Fact>
    Public Sub PF004_ShowsPlanningWithItsPacks()
        UseDatabase()
        RemoveRows()
        ' Pack details, material and part code are not in RemoveRows, so they are deleted before
        ' and after.
        Sql("DELETE FROM CS_PLANNING_PACK_DETAIL WHERE PLANNING_NO LIKE 'T07%'")
        Sql("DELETE FROM CS_MATERIAL WHERE MAT_CODE = 'T07MAT'")
        Sql("DELETE FROM CS_PART_CODE WHERE PART_CODE = 'T07PART'")
        Sql("INSERT INTO CS_MATERIAL (MAT_CODE, MAT_SPEC) VALUES ('T07MAT', 'T07SPEC')")
        ' The part code links the planning to the material (for the spec) and supplies the pack
        ' type SKID.
        Sql("INSERT INTO CS_PART_CODE (PART_CODE, MAT_CODE, PACK_TYPE) VALUES ('T07PART', 'T07MAT', 'SKID')")
        Sql("INSERT INTO CS_PLANNING (PLANNING_NO, ORDER_SHEET_NO, PLAN_DATE, CUST_CODE, PART_CODE, SIZE) VALUES ('T07PL1', 'T07OS11', '2026-01-15', 'T07C', 'T07PART', '1X100XC')")
        Sql("INSERT INTO CS_PLANNING_PACK_DETAIL (PLANNING_NO, ITEM, PACK_NO, QTY, WT) VALUES ('T07PL1', 1, 'T07PK1', 2, 500), ('T07PL1', 2, 'T07PK2', 1, 250)")
        Dim nav As NavBarItem = Nothing
        Dim f = OpenFromMenu(Of FenvoRix.PF004)("NavPF004", nav)
        Ui.Run(Sub() Type(f, "TbxPLANNING_NO", "T07PL1"))
        Assert.Equal("", Messages())
        Assert.Equal("15/01/2026", Ui.Get(Function() Find(f, "TbxPlanDate").Text))
        Assert.Equal("T07SPEC", Ui.Get(Function() Find(f, "TbxMatSpec").Text))
        Assert.Equal("SKID", Ui.Get(Function() Find(f, "TbxPackType").Text))
        Assert.Equal("T07PK1", Ui.Get(Function() Find(f, "TbxPack1").Text))
        Assert.Equal("T07PK2", Ui.Get(Function() Find(f, "TbxPack2").Text))
        Assert.Equal("", Ui.Get(Function() Find(f, "TbxPack3").Text))
        Ui.Run(Sub() f.Close())
        Assert.True(Ui.Get(Function() nav.Enabled))
        Sql("DELETE FROM CS_PLANNING_PACK_DETAIL WHERE PLANNING_NO LIKE 'T07%'")
        Sql("DELETE FROM CS_MATERIAL WHERE MAT_CODE = 'T07MAT'")
        Sql("DELETE FROM CS_PART_CODE WHERE PART_CODE = 'T07PART'")
        RemoveRows()
    End Sub

    ' PF008 shows a process of each kind from its own table, with the coil's material.
    <Fact>
    Public Sub PF008_ShowsEachKindOfProcess()
        UseDatabase()
        RemoveRows()
        Dim kinds = {"CS_SPLITTED_PACK", "CS_CLAIM", "CS_TRANSFER", "CS_SCRAP", "CS_EXTERNAL_CUT", "CS_RECUT"}
        Dim types = {"4", "5", "5", "5", "8", "6"}
        ' The delete lambda runs before seeding and again at the end, since these process tables
        ' are outside RemoveRows.
        Dim clean = Sub()
                        For Each t In kinds
                            Sql("DELETE FROM " & t & " WHERE PROCESS_NO LIKE 'T07%'")
                        Next
                        Sql("DELETE FROM CS_MATERIAL WHERE MAT_CODE = 'T07MAT'")
                    End Sub
        clean()
        Sql("INSERT INTO CS_MATERIAL (MAT_CODE, MAT_SPEC) VALUES ('T07MAT', 'T07SPEC')")
        Sql("INSERT INTO CS_MOTHER_COIL (MAT_NO, MAT_CODE) VALUES ('T07MC1', 'T07MAT')")
        ' Process numbers T07PR0 to T07PR5 go one to each table, all dated 2026-01-15 and on coil
        ' T07MC1.
        For i = 0 To 5
            ' External cut and recut take the material from the coil.
            Sql("INSERT INTO " & kinds(i) & " (PROCESS_NO, PROCESS_TYPE, PROCESS_DATE, COIL_NO, CUST_CODE" & If(i < 4, ", MAT_CODE", "") & ") VALUES ('T07PR" & i & "', '" & types(i) & "', '2026-01-15', 'T07MC1', 'T07C'" & If(i < 4, ", 'T07MAT'", "") & ")")
        Next
        Dim nav As NavBarItem = Nothing
        Dim f = OpenFromMenu(Of FenvoRix.PF008)("NavPF008", nav)
        For i = 0 To 5
            ' The loop index is copied to a local for the lambda to capture.
            Dim kind = i
            Ui.Run(Sub()
                       f.RdoProcessType.SelectedIndex = kind
                       Type(f, "TbxPROCESS_NO", "T07PR" & kind)
                   End Sub)
            Assert.Equal("", Messages())
            ' Every kind shows the same coil and, through it or its own MAT_CODE, the spec
            ' T07SPEC.
            Assert.Equal("T07MC1", Ui.Get(Function() Find(f, "TbxCoilNo").Text))
            Assert.Equal("T07SPEC", Ui.Get(Function() Find(f, "TbxMatSpec").Text))
            Assert.Equal("15/01/2026", Ui.Get(Function() Find(f, "TbxProcessDate").Text))
        Next
        ' A number of another kind is not found.
        Ui.Run(Sub() Type(f, "TbxPROCESS_NO", "T07PR0"))
        Assert.Equal("", Ui.Get(Function() Find(f, "TbxCoilNo").Text))
        ' A level with no rights row is shown nothing, not even for the first number it types.
        Dim level = FenvoRix.Configuration.LoginLevel
        FenvoRix.Configuration.LoginLevel = "T07NOROW"
        Try
            ' T07PR5 is the recut row and index 5 is still selected, so the missing rights row is
            ' the only reason nothing is shown.
            Ui.Run(Sub() Type(f, "TbxPROCESS_NO", "T07PR5"))
            Assert.Equal("", Ui.Get(Function() Find(f, "TbxCoilNo").Text))
        Finally
            FenvoRix.Configuration.LoginLevel = level
        End Try
        Ui.Run(Sub() f.Close())
        Assert.True(Ui.Get(Function() nav.Enabled))
        clean()
        RemoveRows()
    End Sub

    ' PF009 lists the items of a spec/size change and shows the chosen one.
    <Fact>
    Public Sub PF009_ShowsSpecChangeItems()
        UseDatabase()
        ' The spec-change table is not in RemoveRows, so its rows are deleted before and after.
        Sql("DELETE FROM CS_CHG_SPEC_SIZE_FG WHERE PROCESS_NO LIKE 'T07%'")
        Sql("INSERT INTO CS_CHG_SPEC_SIZE_FG (PROCESS_NO, ITEM, PROCESS_DATE, PACK_NO, OLD_SIZE, NEW_SIZE) VALUES ('T07PR9', 1, '2026-01-15', 'T07PK1', '1X100', '1X90'), ('T07PR9', 2, '2026-01-15', 'T07PK2', '1X200', '1X190')")
        Dim nav As NavBarItem = Nothing
        Dim f = OpenFromMenu(Of FenvoRix.PF009)("NavPF009", nav)
        Ui.Run(Sub() Type(f, "TbxPROCESS_NO", "T07PR9"))
        Assert.Equal("", Messages())
        Assert.Equal(2, Ui.Get(Function() f.CboItemNo.Properties.Items.Count))
        ' The first item is shown as soon as the number is loaded: pack T07PK1 with new size 1X90.
        Assert.Equal("T07PK1", Ui.Get(Function() Find(f, "TbxPackNo").Text))
        Assert.Equal("1X90", Ui.Get(Function() Find(f, "TbxNewSize").Text))
        ' Choosing index 1 shows the second item: T07PK2, old size 1X200.
        Ui.Run(Sub() f.CboItemNo.SelectedIndex = 1)
        Assert.Equal("T07PK2", Ui.Get(Function() Find(f, "TbxPackNo").Text))
        Assert.Equal("1X200", Ui.Get(Function() Find(f, "TbxOldSize").Text))
        Ui.Run(Sub() f.Close())
        Assert.True(Ui.Get(Function() nav.Enabled))
        Sql("DELETE FROM CS_CHG_SPEC_SIZE_FG WHERE PROCESS_NO LIKE 'T07%'")
    End Sub

    ' CSR030E's A4 button prints the temp labels of the job on A4 sheets.
    <Fact>
    Public Sub CSR030E_A4PreviewsTheTempLabelsOfTheJob()
        UseDatabase()
        RemoveRows()
        ' Two temp materials belong to job 1 and one to job 2; the two of job 1 fit on the single
        ' A4 page expected, and job 2's does not count.
        Sql("INSERT INTO CS_TEMP_MATERIAL (TEMP_MAT_NO, ORDER_SHEET_NO, JOB_NO, REMAIN_QTY, REMAIN_WT) VALUES ('T07TM1', 'T07OS6', '1', 1, 250), ('T07TM2', 'T07OS6', '1', 1, 200), ('T07TM3', 'T07OS6', '2', 1, 100)")
        Dim nav As NavBarItem = Nothing
        Dim f = OpenFromMenu(Of FenvoRix.CSR030E)("NavCSR030E", nav)
        Ui.Run(Sub()
                   Find(f, "TbxOrderSheetNo").Text = "T07OS6"
                   Find(f, "TbxJobNo").Text = "1"
               End Sub)
        ' The title names the CSR030C A4 report, which is what this screen's A4 button shows.
        Assert.Equal("Print Preview - CSR030C_TEMP_LABEL_A4 Page 1 of 1", Preview(f, "BtnPreviewA4"))
        Assert.Equal("", Messages())
        Ui.Run(Sub() f.Close())
        RemoveRows()
    End Sub

    ' CSR038 shows its Crystal report for the typed coil number in its mini viewer.
    <Fact>
    Public Sub CSR038_ViewReportShowsTheCoilParameter()
        UseDatabase()
        Dim nav As NavBarItem = Nothing
        Dim f = OpenFromMenu(Of FenvoRix.CSR038)("NavCSR038", nav)
        Ui.Run(Sub()
                   ' The number is typed with spaces on both sides; the report parameter shown is
                   ' T07MC1 without them.
                   Find(f, "TbxMatNo").Text = " T07MC1 "
                   Click(f, "BtnViewReport")
               End Sub)
        Assert.Equal("", Messages())
        ' The viewer's Text holds the report name, its parameter and the database, which the next
        ' three assertions look for.
        Dim page As String = Ui.Get(Function() Find(f, "CrystalReportViewer1").Text)
        Assert.Contains("CSR038_Report", page)
        Assert.Contains("MAT_NO = T07MC1", page)
        Assert.Contains("Database: LORROZA_FACTORY", page)
        Ui.Run(Sub() f.Close())
        Assert.True(Ui.Get(Function() nav.Enabled))
    End Sub

    ' CSR030C previews a temp label per temp material of the job.
    <Fact>
    Public Sub CSR030C_TempLabelPreviewHasAPagePerTempMaterial()
        UseDatabase()
        RemoveRows()
        ' Two temp materials of the job give two pages in the job preview.
        Sql("INSERT INTO CS_TEMP_MATERIAL (TEMP_MAT_NO, ORDER_SHEET_NO, JOB_NO, REMAIN_QTY, REMAIN_WT) VALUES ('T07TM1', 'T07OS6', '1', 1, 250)")
        Sql("INSERT INTO CS_TEMP_MATERIAL (TEMP_MAT_NO, ORDER_SHEET_NO, JOB_NO, REMAIN_QTY, REMAIN_WT) VALUES ('T07TM2', 'T07OS6', '1', 1, 200)")
        Dim nav As NavBarItem = Nothing
        Dim f = OpenFromMenu(Of FenvoRix.CSR030C)("NavCSR030C", nav)
        Ui.Run(Sub()
                   Find(f, "TbxOrderSheetNo").Text = "T07OS6"
                   Find(f, "TbxJobNo").Text = "1"
               End Sub)
        Assert.Equal("Print Preview - CSR030C_TEMP_LABEL Page 1 of 2", Preview(f, "BtnPreview2"))
        ' By temp material range: one bound given.
        Ui.Run(Sub()
                   ' With the range limited to T07TM2, the range preview has one page.
                   Find(f, "TbxTmNoFrom").Text = "T07TM2"
                   Find(f, "TbxTmNoTo").Text = "T07TM2"
               End Sub)
        Assert.Equal("Print Preview - CSR030C_TEMP_LABEL Page 1 of 1", Preview(f, "BtnPreview1"))
        Assert.Equal("", Messages())
        Ui.Run(Sub() f.Close())
        RemoveRows()
    End Sub

    ' The measurement export writes the searched rows to the file chosen in the save dialog.
    <Fact>
    Public Sub CSRM58_EXCEL_ExportWritesTheFile()
        UseDatabase()
        RemoveRows()
        ' One measurement row in the date range, whose pack number must reach the exported file.
        Sql("INSERT INTO CS_PLANNING_MESUREMENT (ORDER_SHEET_NO, JOB_NO, ITEM, PACK_NO, PART_CODE, ACTUAL_CUT_DATE) VALUES ('T07OS3', '1', 1, 'T07PK3', 'T07PART', '2026-01-15')")
        Dim nav As NavBarItem = Nothing
        Dim f = OpenFromMenu(Of FenvoRix.CSRM58_EXCEL)("NavCSRM58", nav)
        Ui.Run(Sub()
                   Find(f, "TbxBDATE").Text = "15/01/2026"
                   Find(f, "TbxEDATE").Text = "15/01/2026"
                   Click(f, "BtnSearch")
               End Sub)
        Assert.Contains("T07PK3", Export(f, "BtnExport"))
        Ui.Run(Sub() f.Close())
        RemoveRows()
    End Sub

    ' PF003 (old menu) shows a cutting order chosen as number-item/total; a number without item and
    ' total shows the error and no order.
    <Fact>
    Public Sub PF003_ShowsCuttingOrderOfNumberItemTotal()
        UseDatabase()
        RemoveRows()
        Sql("DELETE FROM CS_MATERIAL WHERE MAT_CODE = 'T07MAT'")
        Sql("DELETE FROM CS_PART_CODE WHERE PART_CODE = 'T07PART'")
        Sql("INSERT INTO CS_MATERIAL (MAT_CODE, MAT_SPEC) VALUES ('T07MAT', 'T07SPEC')")
        Sql("INSERT INTO CS_PART_CODE (PART_CODE, MAT_CODE) VALUES ('T07PART', 'T07MAT')")
        ' PLANNING_NO equals the cutting number, which links the cutting order to this planning
        ' for the customer and, through the part code and material, the spec.
        Sql("INSERT INTO CS_PLANNING (PLANNING_NO, ORDER_SHEET_NO, CUST_CODE, MAT_NO, PART_CODE) VALUES ('T07CN1', 'T07OS10', 'T07C', 'T07MC1', 'T07PART')")
        Sql("INSERT INTO CS_CUTTING_ORDER (CUTTING_NO, ITEM_PROCESS, TOTAL_PROCESS, ORDER_SHEET_NO, JOB_NO, CUT_FLAG, CUT_DATE, SIZE, QTY) VALUES ('T07CN1', '1', 2, 'T07OS10', '1', '*', '2026-01-15', '1X100XC', 3)")
        ' Item 2 of 2 has another size and no cut flag.
        Sql("INSERT INTO CS_CUTTING_ORDER (CUTTING_NO, ITEM_PROCESS, TOTAL_PROCESS, ORDER_SHEET_NO, JOB_NO, SIZE, QTY) VALUES ('T07CN1', '2', 2, 'T07OS10', '2', '1X50XC', 6)")
        Dim nav As NavBarItem = Nothing
        Dim f = OpenFromMenu(Of FenvoRix.PF003)("NavPF003", nav, True)
        ' Links on the old menu are disabled while their screen is open too.
        Assert.False(Ui.Get(Function() nav.Enabled))
        ' The number is typed as cutting number, item and total, so "-1/2" picks item 1.
        Ui.Run(Sub() Type(f, "TbxCUTTING_NO", "T07CN1-1/2"))
        Assert.Equal("", Messages())
        Assert.Equal("T07C", Ui.Get(Function() Find(f, "TbxCustCode").Text))
        Assert.Equal("T07SPEC", Ui.Get(Function() Find(f, "TbxMatSpec").Text))
        Assert.Equal("1X100XC", Ui.Get(Function() Find(f, "TbxSize").Text))
        Assert.Equal("15/01/2026", Ui.Get(Function() Find(f, "TbxCutDate").Text))
        Assert.True(Ui.Get(Function() DirectCast(Find(f, "ChkCutFlag"), DevExpress.XtraEditors.CheckEdit).Checked))
        Ui.Run(Sub() Type(f, "TbxCUTTING_NO", "T07CN1-2/2"))
        Assert.Equal("1X50XC", Ui.Get(Function() Find(f, "TbxSize").Text))
        Assert.False(Ui.Get(Function() DirectCast(Find(f, "ChkCutFlag"), DevExpress.XtraEditors.CheckEdit).Checked))
        ' A bare number without "-item/total" raises a message and clears the fields shown.
        Ui.Run(Sub() Type(f, "TbxCUTTING_NO", "T07CN1"))
        Assert.NotEqual("", Messages())
        Assert.Equal("", Ui.Get(Function() Find(f, "TbxSize").Text))
        Ui.Run(Sub() f.Close())
        Assert.True(Ui.Get(Function() nav.Enabled))
        Sql("DELETE FROM CS_MATERIAL WHERE MAT_CODE = 'T07MAT'")
        Sql("DELETE FROM CS_PART_CODE WHERE PART_CODE = 'T07PART'")
        RemoveRows()
    End Sub

    ' PF007 (old menu) lists the items of a D/O and shows the chosen one, from the customer or the
    ' internal D/O tables; an unknown D/O shows nothing.
    <Fact>
    Public Sub PF007_ShowsDOItemsOfBothTypes()
        UseDatabase()
        ' The four D/O tables are outside RemoveRows, so this lambda deletes their T07 rows before
        ' and after the test.
        Dim clean = Sub()
                        For Each t In {"CS_DO", "CS_DO_ITEM", "CS_INTERNAL_DO", "CS_INTERNAL_DO_ITEM"}
                            Sql("DELETE FROM " & t & " WHERE DO_NO LIKE 'T07%'")
                        Next
                    End Sub
        clean()
        Sql("INSERT INTO CS_DO (DO_NO, DO_TYPE, CUST_CODE, DO_DATE, DO_FLAG) VALUES ('T07DO1', '1', 'T07C', '2026-01-15', '*')")
        ' Two items of the customer D/O give two list entries; item 2 carries DO_WT 300.
        Sql("INSERT INTO CS_DO_ITEM (DO_NO, ITEM, PACK_NO, SIZE, DO_QTY, DO_WT) VALUES ('T07DO1', 1, 'T07PK1', '1X100', 2, 500), ('T07DO1', 2, 'T07PK2', '1X200', 1, 300)")
        ' The internal D/O lives in its own header and item tables.
        Sql("INSERT INTO CS_INTERNAL_DO (DO_NO, DO_TYPE, CUST_CODE, DO_DATE) VALUES ('T07DO2', '2', 'T07C2', '2026-01-16')")
        Sql("INSERT INTO CS_INTERNAL_DO_ITEM (DO_NO, ITEM, PACK_NO, DO_QTY) VALUES ('T07DO2', 1, 'T07PK3', 4)")
        Dim nav As NavBarItem = Nothing
        Dim f = OpenFromMenu(Of FenvoRix.PF007)("NavPF007", nav, True)
        ' The type radio is not set before this first lookup, and the customer D/O is found.
        Ui.Run(Sub() Type(f, "TbxDO_NO", "T07DO1"))
        Assert.Equal("", Messages())
        Assert.Equal(2, Ui.Get(Function() f.CboItemNo.Properties.Items.Count))
        Assert.Equal("T07PK1", Ui.Get(Function() Find(f, "TbxPackNo").Text))
        Assert.Equal("15/01/2026", Ui.Get(Function() Find(f, "TbxDODate").Text))
        Assert.True(Ui.Get(Function() DirectCast(Find(f, "ChkDOFlag"), DevExpress.XtraEditors.CheckEdit).Checked))
        Ui.Run(Sub() f.CboItemNo.SelectedIndex = 1)
        Assert.Equal("T07PK2", Ui.Get(Function() Find(f, "TbxPackNo").Text))
        Assert.Equal("300", Ui.Get(Function() Find(f, "TbxDOWt").Text).Split("."c)(0))
        Ui.Run(Sub()
                   ' Index 1 switches to the internal tables before T07DO2 is typed.
                   f.RdoDOType.SelectedIndex = 1
                   Type(f, "TbxDO_NO", "T07DO2")
               End Sub)
        Assert.Equal("T07PK3", Ui.Get(Function() Find(f, "TbxPackNo").Text))
        ' The customer is read from the internal D/O header.
        Assert.Equal("T07C2", Ui.Get(Function() Find(f, "TbxCustCode").Text))
        ' An unknown number raises no message but clears the item list and the pack box.
        Ui.Run(Sub() Type(f, "TbxDO_NO", "T07NONE"))
        Assert.Equal("", Messages())
        Assert.Equal(0, Ui.Get(Function() f.CboItemNo.Properties.Items.Count))
        Assert.Equal("", Ui.Get(Function() Find(f, "TbxPackNo").Text))
        Ui.Run(Sub() f.Close())
        Assert.True(Ui.Get(Function() nav.Enabled))
        clean()
    End Sub
End Class
