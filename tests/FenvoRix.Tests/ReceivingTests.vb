' Receiving, returns and stock moves: each job once as a user does it (type, leave the box,
' click) against MariaDB through the SQL Server replacement, then the rules of their procedures.
' They need MariaDB with db/ loaded, the replacement on 127.0.0.1:1433 and a display (xvfb-run).
' Test rows use keys starting with T03 and are removed before and after.
Imports System.Reflection
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraNavBar

''' <summary>
''' Drives the receiving, return, transfer and stock-move screens the way a user would, then checks
''' the messages they raise and the rows they leave in the database. The last test calls the
''' receiving stored procedures directly. Each test calls SetUp first, which points the
''' application's static configuration at the test database, wipes leftover T03 rows and seeds two
''' stock areas, a material and a customer. Each UI test then opens its screen through a menu link
''' and discards the messages raised while it opened. It acts through Type, Click and grid cell
''' edits, and reads results back with Sql, Printed and Previewed. Every UI test closes its form,
''' and every test ends with CleanUp. The xUnit collection attribute keeps these tests from running
''' in parallel with the other tests of that collection, all of which share the static
''' configuration.
''' </summary>
<Collection("Configuration")>
Public Class ReceivingTests

    ''' <summary>
    ''' Reaches the same server and database that UseDatabase gives the application, so the rows the
    ''' screens write are the rows the test's own queries read back.
    ''' </summary>
    Private Const ConnText As String = "Data Source=127.0.0.1;Initial Catalog=LORROZA_FACTORY;User ID=sa;Password=YOUR_DB_PASSWORD"

    ''' <summary>
    ''' Sets the application's static connection settings and login user before any screen opens.
    ''' The password field is written through reflection with public and non-public flags, so the
    ''' assignment works whatever that field's access level is. The login user T03USER is also the
    ''' value CleanUp matches in CS_CHG_SPEC_SIZE_FG.USER_ID.
    ''' </summary>
    Private Shared Sub UseDatabase()
        FenvoRix.Configuration.CFDataSource = "127.0.0.1"
        FenvoRix.Configuration.CFDatabase = "LORROZA_FACTORY"
        FenvoRix.Configuration.CFUser = "sa"
        GetType(FenvoRix.Configuration).GetField("CFPassword", BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.Public).SetValue(Nothing, "YOUR_DB_PASSWORD")
        FenvoRix.Configuration.LoginUser = "T03USER"
    End Sub

    ''' <summary>
    ''' Runs one statement on a fresh connection and returns the first column of the first row. That
    ''' is Nothing when no row comes back and DBNull.Value for a NULL column, which is why some
    ''' assertions compare against DBNull.Value.
    ''' </summary>
    Private Shared Function Sql(text As String) As Object
        Using conn As New SqlConnection(ConnText)
            conn.Open()
            Dim cmd As New SqlCommand(text, conn)
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' Removes every row the tests create, matched by the T03 prefix, the customer T03C, the
    ''' reference T03REF, the D/O T03D1 or the login user. Coils are matched by IN_NO as well as
    ''' MAT_NO because saved coils can get generated MAT_NOs while keeping a T03 IN_NO.
    ''' </summary>
    Private Shared Sub CleanUp()
        Sql("DELETE FROM CS_MOTHER_COIL WHERE MAT_NO LIKE 'T03%' OR IN_NO LIKE 'T03%'")
        Sql("DELETE FROM CS_FINISH_GOODS WHERE PACK_NO LIKE 'T03%' OR MAT_NO LIKE 'T03%'")
        Sql("DELETE FROM CS_MAT_TRANFER_ITEM WHERE PACK_NO LIKE 'T03%'")
        Sql("DELETE FROM CS_MAT_TRANFER WHERE CUST_CODE = 'T03C'")
        ' Must run before the three deletes that follow it. Its subquery finds packs through the
        ' claim, scrap and transfer rows of the test customer or reference, and once those tables
        ' are emptied the packs could no longer be found. Packs numbered after a process carry no
        ' T03 prefix, so this is the only route to them.
        Sql("DELETE FROM CS_FINISH_GOODS WHERE IN_NO IN (SELECT PROCESS_NO FROM CS_CLAIM WHERE CUST_CODE = 'T03C' UNION SELECT PROCESS_NO FROM CS_SCRAP WHERE CUST_CODE = 'T03C' UNION SELECT PROCESS_NO FROM CS_TRANSFER WHERE REF_NO = 'T03REF')")
        Sql("DELETE FROM CS_CLAIM WHERE CUST_CODE = 'T03C'")
        Sql("DELETE FROM CS_SCRAP WHERE CUST_CODE = 'T03C'")
        Sql("DELETE FROM CS_TRANSFER WHERE REF_NO = 'T03REF'")
        Sql("DELETE FROM CS_DO WHERE DO_NO = 'T03D1'")
        Sql("DELETE FROM CS_MAT_REF_SIZE WHERE MAT_CODE = 'T03M'")
        Sql("DELETE FROM CS_MAKER WHERE MAKER_CODE = 'T03K'")
        Sql("DELETE FROM CS_CHG_SPEC_SIZE_FG WHERE USER_ID = 'T03USER'")
        Sql("DELETE FROM CS_STOCK_AREA WHERE ST_AREA LIKE 'T03%'")
        Sql("DELETE FROM CS_MATERIAL WHERE MAT_CODE = 'T03M'")
        Sql("DELETE FROM CS_CUSTOMER WHERE CUST_CODE = 'T03C'")
    End Sub

    ''' <summary>
    ''' Cleans before seeding, so rows left by an aborted run do not collide with the inserts. T03A
    ''' and T03B are the old and new stock areas the move tests use. T03M with spec T03SPEC and
    ''' customer T03C are the material and customer the screens are given.
    ''' </summary>
    Private Shared Sub SetUp()
        UseDatabase()
        CleanUp()
        Sql("INSERT INTO CS_STOCK_AREA (ST_AREA, AREA_NAME) VALUES ('T03A', 'T03 old'), ('T03B', 'T03 new')")
        Sql("INSERT INTO CS_MATERIAL (MAT_CODE, MAT_SPEC) VALUES ('T03M', 'T03SPEC')")
        Sql("INSERT INTO CS_CUSTOMER (CUST_CODE, CUST_NAME) VALUES ('T03C', 'T03 customer')")
    End Sub

    ''' <summary>
    ''' Enters a value the way a user fills and leaves a box. It sets Text, then calls the protected
    ''' Control.OnLeave through reflection, which raises the Leave event so whatever the screen does
    ''' on leaving that box runs. Steps that set Text directly skip those handlers.
    ''' </summary>
    Private Shared Sub Type(f As Form, name As String, value As String)
        Dim c = Find(f, name)
        c.Text = value
        GetType(Control).GetMethod("OnLeave", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    ' The screen's own grid (its lookup boxes may hold grids of the same name).
    Private Shared Function Grid(f As Form, name As String) As GridView
        ' Reads the form's own property of that name instead of searching its controls by name.
        ' The cast to GridView throws InvalidCastException if the grid's main view is of another
        ' kind.
        Return DirectCast(DirectCast(f.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(f), DevExpress.XtraGrid.GridControl).MainView, GridView)
    End Function

    ' Clicks a row of the screen's grid, as the user does.
    Private Shared Sub ClickRow(f As Form, name As String, row As Integer)
        Dim view = Grid(f, name)
        ' Takes the first DataGridView among the children of the grid control's first child
        ' control; First throws if there is none.
        Dim host = view.GridControl.Controls(0).Controls.OfType(Of DataGridView)().First()
        host.Focus()
        view.FocusedRowHandle = row
        ' The row is focused before Click is raised through the protected OnClick, so any
        ' row-click handling sees that row as already selected.
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(host, {EventArgs.Empty})
    End Sub

    ' Opens a screen from its MainMenu1 link (or the old MainMenu's), as the user does.
    Private Shared Function FromMenu(Of T As Form)(link As String, Optional oldMenu As Boolean = False) As T
        Return Ui.Get(Function()
                          ' oldMenu chooses between the two menu forms; the CType only gives both
                          ' branches of If the common type Form.
                          Dim menu = If(oldMenu, CType(Ui.DefaultForm(Of FenvoRix.MainMenu)(), Form), Ui.DefaultForm(Of FenvoRix.MainMenu1)())
                          ' Reads the NavBarItem property named by link from the menu form and
                          ' clicks it through a new NavBarItemLink wrapped around it.
                          Dim nav = DirectCast(menu.GetType().GetProperty(link, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(menu), NavBarItem)
                          Call New NavBarItemLink(nav).PerformClick()
                          ' Last picks the most recently opened form of type T, normally the one
                          ' this click opened; it throws if no form of that type is open.
                          Return Application.OpenForms.OfType(Of T)().Last()
                      End Function)
    End Function

    ' Prints from the screen's Report page (View), goes back to the first page and returns the page the
    ' viewer showed (report and parameters).
    Private Shared Function Printed(f As Form) As String
        Return Ui.Get(Function()
                          ' The page holding BtnView is selected before the click. Afterwards
                          ' XtraTabPage1 is selected again, so later steps act on the data page.
                          ' The viewer's Text is read only after the click.
                          Dim tabs = DirectCast(Find(f, "XtraTabControl1"), DevExpress.XtraTab.XtraTabControl)
                          tabs.SelectedTabPage = DirectCast(Find(f, "XtraTabPage2"), DevExpress.XtraTab.XtraTabPage)
                          Click(f, "BtnView")
                          tabs.SelectedTabPage = DirectCast(Find(f, "XtraTabPage1"), DevExpress.XtraTab.XtraTabPage)
                          Return Find(f, "CrystalReportViewer1").Text
                      End Function)
    End Function

    ' Clicks the button and returns the caption and page count of the report preview it opens (closed at once).
    Private Shared Function Previewed(f As Form, button As String) As String
        ' preview is captured by the lambda and stays Nothing until the preview form has been
        ' shown, which is the condition polled below.
        Dim preview As String = Nothing
        Dim onShown As Action(Of Form) = Sub(p)
                                             ' Joins the caption with the first ToolStripLabel of
                                             ' the form's first ToolStrip. For example, "Print
                                             ' Preview - CSR030_MAT_LABEL" and "Page 1 of 2" give
                                             ' "Print Preview - CSR030_MAT_LABEL Page 1 of 2".
                                             ' Closing the form right away means each call leaves
                                             ' no preview open.
                                             preview = p.Text & " " & p.Controls.OfType(Of ToolStrip)().First().Items.OfType(Of ToolStripLabel)().First().Text
                                             p.Close()
                                         End Sub
        ' The preview form's type is looked up by name in the XtraReports assembly, so the generic
        ' WhenShown is built with MakeGenericMethod at run time instead of being named in code.
        Dim kind = GetType(DevExpress.XtraReports.UI.XtraReport).Assembly.GetType("DevExpress.XtraReports.UI.ReportPreviewForm")
        GetType(Ui).GetMethod("WhenShown").MakeGenericMethod(kind).Invoke(Nothing, {onShown})
        ' The callback is registered before the click, so a preview shown during the click is
        ' already covered.
        Ui.Run(Sub() Click(f, button))
        Ui.WaitFor(Function() preview IsNot Nothing)
        Return preview
    End Function

    ''' <summary>
    ''' Copies and empties the collected message list while holding a lock on it. Each assertion
    ''' therefore sees only the messages raised since the previous call. Calling it right after a
    ''' screen opens drops whatever that screen showed while loading.
    ''' </summary>
    Private Shared Function Messages() As String()
        SyncLock Ui.Messages
            Dim all = Ui.Messages.ToArray()
            Ui.Messages.Clear()
            Return all
        End SyncLock
    End Function

    ' Two coils are moved to a new stock area in one save.
    <Fact>
    Public Sub STMC_MovesCoilsToNewStockArea()
        SetUp()
        ' Both coils start in area T03A, with weights 500 and 400.
        Sql("INSERT INTO CS_MOTHER_COIL (MAT_NO, SIZE, REMAIN_QTY, REMAIN_WT, ST_AREA) VALUES ('T03MC1', '1X100XCOIL', 1, 500, 'T03A'), ('T03MC2', '1X100XCOIL', 1, 400, 'T03A')")
        Dim f = FromMenu(Of FenvoRix.STMC)("NavSTMC")
        Messages()
        Ui.Run(Sub()
                   ' The first Save runs before anything is added, which produces the first
                   ' expected message. Each coil is then looked up by leaving the mat no. box,
                   ' given its new area and added.
                   Click(f, "BtnSave")
                   Type(f, "TbxMatNo1", "T03MC1")
                   Find(f, "LueNewST").Text = "T03B"
                   Click(f, "BtnAdd")
                   Type(f, "TbxMatNo1", "T03MC2")
                   Find(f, "LueNewST").Text = "T03B"
                   Click(f, "BtnAdd")
                   Click(f, "BtnSave")
               End Sub)
        ' Exactly these two messages in this order: the refused empty save, then the one completed
        ' save. Any extra prompt would fail the array comparison.
        Assert.Equal({"Please Fill Data before Save.", "Data Save Completed."}, Messages())
        Assert.Equal("T03B", Sql("SELECT ST_AREA FROM CS_MOTHER_COIL WHERE MAT_NO = 'T03MC1'"))
        Assert.Equal("T03B", Sql("SELECT ST_AREA FROM CS_MOTHER_COIL WHERE MAT_NO = 'T03MC2'"))
        Ui.Run(Sub() f.Close())
        CleanUp()
    End Sub

    ' A pack is moved to a new stock area; the old one is kept in OLD_ST_AREA.
    <Fact>
    Public Sub STFG_MovesPackToNewStockArea()
        SetUp()
        Sql("INSERT INTO CS_FINISH_GOODS (PACK_NO, CUST_CODE, SIZE, REMAIN_QTY, REMAIN_WT, ST_AREA) VALUES ('T03PK1', 'T03C', '1X100X200', 5, 100, 'T03A')")
        Dim f = FromMenu(Of FenvoRix.STFG)("NavSTFG")
        Messages()
        Ui.Run(Sub()
                   ' The pack is typed once. The first Add has no new area and is refused; the
                   ' second Add relies on the same pack number still being in its box.
                   Type(f, "TbxPackNo1", "T03PK1")
                   Click(f, "BtnAdd")
                   Find(f, "LueNewST").Text = "T03B"
                   Click(f, "BtnAdd")
                   Click(f, "BtnSave")
               End Sub)
        Assert.Equal({"Please Fill [New ST] before Add.", "Data Save Completed."}, Messages())
        Assert.Equal("T03B", Sql("SELECT ST_AREA FROM CS_FINISH_GOODS WHERE PACK_NO = 'T03PK1'"))
        ' T03A is the area the pack was seeded with.
        Assert.Equal("T03A", Sql("SELECT OLD_ST_AREA FROM CS_FINISH_GOODS WHERE PACK_NO = 'T03PK1'"))
        Ui.Run(Sub() f.Close())
        CleanUp()
    End Sub

    ' A pallet and a coil are transferred under a new TR number and leave stock; Del. on the pallet
    ' brings it back with its quantity and weight; the number reloads what is left and prints.
    <Fact>
    Public Sub CSMT_TransferTakesStockOutAndDelBringsItBack()
        SetUp()
        ' The pallet and the coil share material T03M. The coil also has P_REMAIN_QTY and
        ' P_REMAIN_WT seeded, alongside REMAIN_QTY and REMAIN_WT.
        Sql("INSERT INTO CS_FINISH_GOODS (PACK_NO, MAT_CODE, SIZE, IN_QTY, IN_WT, REMAIN_QTY, REMAIN_WT) VALUES ('T03PK1', 'T03M', '1X100X200', 5, 100, 5, 100)")
        Sql("INSERT INTO CS_MOTHER_COIL (MAT_NO, MAT_CODE, SIZE, IN_QTY, IN_WT, REMAIN_QTY, REMAIN_WT, P_REMAIN_QTY, P_REMAIN_WT) VALUES ('T03MC1', 'T03M', '1X100XCOIL', 1, 500, 1, 500, 1, 500)")
        Dim f = FromMenu(Of FenvoRix.CSMT)("NavCSMT")
        Messages()
        Ui.Run(Sub()
                   Type(f, "TbxCustCode", "T03C")
                   ' The same pallet box takes a finished-goods PACK_NO here and a coil MAT_NO two
                   ' steps later.
                   Type(f, "TbxPalette", "T03PK1")
                   Click(f, "BtnAdd")
                   Type(f, "TbxPalette", "T03MC1")
                   Click(f, "BtnAdd")
                   ' Add cleared the pallet box; the rows alone let Save go on.
                   Click(f, "BtnSave")
               End Sub)
        Assert.Equal({"Data Save Completed."}, Messages())
        Dim processNo As String = Ui.Get(Function() Find(f, "TbxProcessNo").Text)
        Assert.Matches("^TR\d{7}$", processNo)
        Assert.Equal(2, Ui.Get(Function() Grid(f, "GridControl1").RowCount))
        ' The pallet leaves stock by taking the process number as OUT_NO, and the coil's REMAIN_WT
        ' drops from the seeded 500 to 0.
        Assert.Equal(processNo, Sql("SELECT OUT_NO FROM CS_FINISH_GOODS WHERE PACK_NO = 'T03PK1'"))
        Assert.Equal(0D, CDec(Sql("SELECT REMAIN_WT FROM CS_MOTHER_COIL WHERE MAT_NO = 'T03MC1'")))
        ' The answer is set to Yes only for the delete and reset to OK in Finally, so a failing
        ' step cannot leave Yes in place for later tests.
        Ui.MessageAnswer = DialogResult.Yes
        Try
            Ui.Run(Sub()
                       ' Row 0 is the pallet, since it was added first.
                       Grid(f, "GridControl1").FocusedRowHandle = 0
                       Click(f, "BtnDel")
                   End Sub)
        Finally
            Ui.MessageAnswer = DialogResult.OK
        End Try
        Assert.Contains("Data Cancel Completed.", Messages())
        ' Del. clears OUT_FLAG, puts REMAIN_WT back to the seeded 100 and removes the pallet's
        ' transfer item. That leaves one item, the coil, under the number.
        Assert.Equal(DBNull.Value, Sql("SELECT OUT_FLAG FROM CS_FINISH_GOODS WHERE PACK_NO = 'T03PK1'"))
        Assert.Equal(100D, CDec(Sql("SELECT REMAIN_WT FROM CS_FINISH_GOODS WHERE PACK_NO = 'T03PK1'")))
        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM CS_MAT_TRANFER_ITEM WHERE PROCESS_NO = '" & processNo & "'")))
        Ui.Run(Sub()
                   ' Clearing the screen and leaving the number box reloads the transfer; only the
                   ' coil remains, so it is row 0.
                   Click(f, "BtnClear")
                   Type(f, "TbxProcessNo", processNo)
               End Sub)
        Assert.Equal("T03MC1", Ui.Get(Function() Grid(f, "GridControl1").GetRowCellValue(0, "MAT_NO").ToString))
        Assert.Contains("ProcessNo = " & processNo, Printed(f))
        Ui.Run(Sub() f.Close())
        CleanUp()
    End Sub

    ' CSMT: a coil that is out, looked up after a pallet, is not found and clears the pallet's details,
    ' so Add cannot put the coil in with the pallet's spec, qty and weight.
    <Fact>
    Public Sub CSMT_CoilOutAfterPalletClearsDetails()
        SetUp()
        Sql("INSERT INTO CS_FINISH_GOODS (PACK_NO, MAT_CODE, SIZE, IN_QTY, IN_WT, REMAIN_QTY, REMAIN_WT) VALUES ('T03PK1', 'T03M', '1X100X200', 5, 100, 5, 100)")
        ' The coil is already out, with OUT_FLAG '*' and nothing remaining, so looking it up finds
        ' nothing.
        Sql("INSERT INTO CS_MOTHER_COIL (MAT_NO, MAT_CODE, SIZE, IN_QTY, IN_WT, REMAIN_QTY, REMAIN_WT, OUT_FLAG) VALUES ('T03MC1', 'T03M', '1X100XCOIL', 1, 500, 0, 0, '*')")
        Dim f = FromMenu(Of FenvoRix.CSMT)("NavCSMT")
        Messages()
        Ui.Run(Sub()
                   Type(f, "TbxCustCode", "T03C")
                   Type(f, "TbxPalette", "T03PK1")
                   ' Typed straight after the pallet with no Add in between, so the pallet's
                   ' details are still on screen when the coil lookup fails.
                   Type(f, "TbxPalette", "T03MC1")
                   Click(f, "BtnAdd")
               End Sub)
        Assert.Equal({"This Pallete No. Not Found", "Please Fill [Pallete No.] before Add."}, Messages())
        ' The weight box must be empty after the failed lookup, and the Add that follows adds no
        ' row.
        Assert.Equal("", Ui.Get(Function() Find(f, "TbxWt").Text))
        Assert.Equal(0, Ui.Get(Function() Grid(f, "GridControl1").RowCount))
        Ui.Run(Sub() f.Close())
        CleanUp()
    End Sub

    ' CSMTC: two pallets of cut stock are transferred under a new TC number (without the customer the
    ' pallet is refused) and the transfer prints; the (hidden) Cancel button's handler cancels the pallet
    ' of the focused row (it sent the number 22 as the pack before, so nothing came back); the number
    ' reloads the other pallet and Del. takes it out.
    <Fact>
    Public Sub CSMTC_TransfersPrintsAndCancelsPallets()
        SetUp()
        Sql("INSERT INTO CS_FINISH_GOODS (PACK_NO, MAT_CODE, SIZE, IN_QTY, IN_WT, REMAIN_QTY, REMAIN_WT) VALUES ('T03PK1', 'T03M', '1X100X200', 5, 100, 5, 100), ('T03PK2', 'T03M', '1X100X200', 2, 40, 2, 40)")
        Dim f = FromMenu(Of FenvoRix.CSMTC)("NavCSMTC")
        Messages()
        Ui.Run(Sub()
                   Type(f, "TbxPalette", "T03PK1")
                   ' SimpleButton6 is the add step on this screen. This first use, before the
                   ' customer is entered, is the refused one.
                   Click(f, "SimpleButton6")
                   Type(f, "TbxCustCode", "T03C")
                   ' Each pallet is typed with Leave and then added; T03PK1 ends at row 0 and
                   ' T03PK2 at row 1.
                   For Each pack In {"T03PK1", "T03PK2"}
                       Type(f, "TbxPalette", pack)
                       Click(f, "SimpleButton6")
                   Next
                   Click(f, "BtnSave")
               End Sub)
        Assert.Equal({"Please Fill [Cust Code] before Add.", "Data Save Completed."}, Messages())
        Dim processNo As String = Ui.Get(Function() Find(f, "TbxProcessNo").Text)
        Assert.Matches("^TC\d{7}$", processNo)
        Assert.Contains("ProcessNo = " & processNo, Printed(f))
        ' Both pallets leave stock under the new number as OUT_NO.
        Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM CS_FINISH_GOODS WHERE PACK_NO LIKE 'T03PK%' AND OUT_NO = '" & processNo & "'")))
        Ui.Run(Sub()
                   ' Row 1 is T03PK2, the second pallet added.
                   Grid(f, "GridControl1").FocusedRowHandle = 1
                   ' BtnCancel_Click is private, so it is invoked through reflection with a
                   ' Nothing sender; the handler then acts on the focused row.
                   GetType(FenvoRix.CSMTC).GetMethod("BtnCancel_Click", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, {Nothing, EventArgs.Empty})
               End Sub)
        Assert.Equal({"Data Cancel Completed."}, Messages())
        ' Only T03PK1 still has OUT_FLAG set, and T03PK2 has its seeded weight 40 back.
        Assert.Equal("T03PK1", Sql("SELECT PACK_NO FROM CS_FINISH_GOODS WHERE PACK_NO LIKE 'T03PK%' AND OUT_FLAG IS NOT NULL"))
        Assert.Equal(40D, CDec(Sql("SELECT REMAIN_WT FROM CS_FINISH_GOODS WHERE PACK_NO = 'T03PK2'")))
        Ui.MessageAnswer = DialogResult.Yes
        Try
            Ui.Run(Sub()
                       ' Reloading the number leaves T03PK1 alone in the table at row 0.
                       ' SimpleButton4 then takes it out with the confirmation answered Yes.
                       Type(f, "TbxProcessNo", processNo)
                       Grid(f, "GridControl1").FocusedRowHandle = 0
                       Click(f, "SimpleButton4")
                   End Sub)
        Finally
            Ui.MessageAnswer = DialogResult.OK
        End Try
        Assert.Contains("Data Cancel Completed.", Messages())
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM CS_FINISH_GOODS WHERE PACK_NO LIKE 'T03PK%' AND OUT_FLAG IS NOT NULL")))
        ' The items of the transfer are removed, not just flagged.
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM CS_MAT_TRANFER_ITEM WHERE PROCESS_NO = '" & processNo & "'")))
        Ui.Run(Sub() f.Close())
        CleanUp()
    End Sub

    ' CSP02: the lot of a P/O shows its received and pending coils; a ticked coil without its in date
    ' is refused; a ticked coil with its date, spec, quantity and weight is received into its area, and
    ' a received coil that is unticked is saved as not received, in the same save.
    <Fact>
    Public Sub CSP02_ReceivesTickedCoilAndUnreceivesUntickedOne()
        SetUp()
        ' CS_PO_ITEM and CS_WAREHOUSE_CODE are outside CleanUp, so this test clears its own rows
        ' both before seeding and at the end.
        Sql("DELETE FROM CS_PO_ITEM WHERE PO_NO = 'T03PO'")
        Sql("DELETE FROM CS_WAREHOUSE_CODE WHERE WH_CODE = 'T03W'")
        ' y is the year stored in CS_YEAR. The typed dates and the expected strings both use it,
        ' so they agree whatever that year is.
        Dim y = CStr(Sql("SELECT [YEAR] FROM CS_YEAR"))
        Sql("INSERT INTO CS_WAREHOUSE_CODE (WH_CODE, WH_NAME) VALUES ('T03W', 'T03 wh')")
        Sql("INSERT INTO CS_PO_ITEM (PO_NO, ITEM, SPEC, SIZE) VALUES ('T03PO', 1, 'T03SPEC', '1X100XCOIL')")
        ' T03MC1 is pending, with no IN_FLAG, date or area. T03MC2 is already received in T03A. So
        ' each of the lot's two grids starts with one row.
        Sql("INSERT INTO CS_MOTHER_COIL (MAT_NO, IN_NO, LOT_NO, MAT_CODE, SIZE, IN_QTY, IN_WT, P_REMAIN_QTY, P_REMAIN_WT, IN_FLAG, IN_DATE, ST_AREA) VALUES " &
            "('T03MC1', 'T03PO', '1', 'T03M', '1X100XCOIL', 1, 500, 1, 500, NULL, NULL, NULL), ('T03MC2', 'T03PO', '1', 'T03M', '1X100XCOIL', 1, 400, 1, 400, '*', '2031-01-05', 'T03A')")
        Dim f = FromMenu(Of FenvoRix.CSP02)("NavCSP02")
        Messages()
        Ui.Run(Sub()
                   Type(f, "TbxPONo", "T03PO")
                   Type(f, "LueLotNo", "1")
               End Sub)
        Assert.Equal(1, Ui.Get(Function() Grid(f, "GridControl1").RowCount))
        ' GridControl1 holds the received coil and GridControl2 the pending one.
        Assert.Equal(1, Ui.Get(Function() Grid(f, "GridControl2").RowCount))
        Ui.Run(Sub()
                   Dim pending = Grid(f, "GridControl2")
                   ' Ticking the pending coil and saving before its in date is filled gives the
                   ' first expected refusal.
                   pending.SetRowCellValue(0, "IN_FLAG", "*")
                   Click(f, "BtnSave")
                   ' Each entry is split at '=' into column name and value; for example,
                   ' "IN_QTY=1" sets IN_QTY to "1". The date is typed day first, so "05/02/" & y
                   ' is 5 February of year y.
                   For Each cell In {"IN_DATE=05/02/" & y, "MAT_SPEC=T03SPEC", "IN_QTY=1", "IN_WT=500", "ST_AREA=T03B", "WH_CODE=T03W"}
                       pending.SetRowCellValue(0, cell.Split("="c)(0), cell.Split("="c)(1))
                   Next
                   ' Unticking the received coil in the same edit means one save both receives
                   ' T03MC1 and unreceives T03MC2.
                   Grid(f, "GridControl1").SetRowCellValue(0, "IN_FLAG", DBNull.Value)
                   Click(f, "BtnSave")
               End Sub)
        Assert.Equal({"Please Fill [Actual IN Date] in Table before Save.", "Data Save Completed."}, Messages())
        Assert.Equal("*", Sql("SELECT IN_FLAG FROM CS_MOTHER_COIL WHERE MAT_NO = 'T03MC1'"))
        ' CONVERT style 103 formats as dd/mm/yyyy, so the stored date must come back as the typed
        ' 05/02 of y, followed by area T03B and warehouse T03W.
        Assert.Equal("05/02/" & y & " T03B T03W", Sql("SELECT CONVERT(varchar(30), IN_DATE, 103) + ' ' + ST_AREA + ' ' + WH_CODE FROM CS_MOTHER_COIL WHERE MAT_NO = 'T03MC1'"))
        Assert.Equal(DBNull.Value, Sql("SELECT IN_FLAG FROM CS_MOTHER_COIL WHERE MAT_NO = 'T03MC2'"))
        ' After the save the received grid shows T03MC1 at row 0.
        Assert.Equal("T03MC1", Ui.Get(Function() Grid(f, "GridControl1").GetRowCellValue(0, "MAT_NO").ToString))
        Ui.Run(Sub() f.Close())
        Sql("DELETE FROM CS_PO_ITEM WHERE PO_NO = 'T03PO'")
        Sql("DELETE FROM CS_WAREHOUSE_CODE WHERE WH_CODE = 'T03W'")
        CleanUp()
    End Sub

    ' CSP02_SUBCON: a customer coil of an I number is received with its date, area and warehouse once its
    ' re-keyed weight matches; a weight that does not match is refused.
    <Fact>
    Public Sub CSP02_SUBCON_ReceivesTickedCoil()
        SetUp()
        Sql("DELETE FROM CS_WAREHOUSE_CODE WHERE WH_CODE = 'T03W'")
        Dim y = CStr(Sql("SELECT [YEAR] FROM CS_YEAR"))
        Sql("INSERT INTO CS_WAREHOUSE_CODE (WH_CODE, WH_NAME) VALUES ('T03W', 'T03 wh')")
        ' The coil belongs to customer T03C under in number T03IN and was keyed with IN_WT 500.
        Sql("INSERT INTO CS_MOTHER_COIL (MAT_NO, IN_NO, LOT_NO, MAT_CODE, CUST_CODE, SIZE, IN_QTY, IN_WT, P_REMAIN_QTY, P_REMAIN_WT) VALUES " &
            "('T03MC1', 'T03IN', '1', 'T03M', 'T03C', '1X100XCOIL', 1, 500, 1, 500)")
        Dim f = FromMenu(Of FenvoRix.CSP02_SUBCON)("NavCSP02_SUBCON")
        Messages()
        Ui.Run(Sub()
                   Type(f, "TbxInNo", "T03IN")
                   Type(f, "CboLotNo", "1")
                   Dim pending = Grid(f, "GridControl2")
                   ' Every cell is filled, but the weight is entered as 499 against the stored
                   ' 500, so the first save is refused with the mat no. quoted in the message.
                   For Each cell In {"IN_FLAG=*", "IN_DATE=05/02/" & y, "MAT_SPEC=T03SPEC", "IN_QTY=1", "IN_WT=499", "ST_AREA=T03B", "WH_CODE=T03W"}
                       pending.SetRowCellValue(0, cell.Split("="c)(0), cell.Split("="c)(1))
                   Next
                   Click(f, "BtnSave")
                   ' Re-keying 500 makes the weights match, and the second save goes through.
                   pending.SetRowCellValue(0, "IN_WT", "500")
                   Click(f, "BtnSave")
               End Sub)
        Assert.Equal({"Please Check [WT] in Mat No. ['T03MC1'] before Save.", "Data Save Completed."}, Messages())
        ' IN_FLAG '*', the style-103 date, the area and the warehouse are joined into one string
        ' so a single query checks all four.
        Assert.Equal("* 05/02/" & y & " T03B T03W", Sql("SELECT IN_FLAG + ' ' + CONVERT(varchar(30), IN_DATE, 103) + ' ' + ST_AREA + ' ' + WH_CODE FROM CS_MOTHER_COIL WHERE MAT_NO = 'T03MC1'"))
        Assert.Equal(1, Ui.Get(Function() Grid(f, "GridControl1").RowCount))
        Ui.Run(Sub() f.Close())
        Sql("DELETE FROM CS_WAREHOUSE_CODE WHERE WH_CODE = 'T03W'")
        CleanUp()
    End Sub

    ' CS_CLAIM: a pack of a D/O comes back as a new pack under a new NC number; reloading the number
    ' shows it, the return prints and its pack label previews, and Cancel takes the whole return back
    ' out of stock.
    <Fact>
    Public Sub CS_CLAIM_ReturnedPackComesBackAsNewPack()
        SetUp()
        ' The item is cleared before its D/O header. CleanUp removes the CS_DO row but not
        ' CS_DO_ITEM, so this test deletes both itself.
        Sql("DELETE FROM CS_DO_ITEM WHERE DO_NO = 'T03D1'")
        Sql("DELETE FROM CS_DO WHERE DO_NO = 'T03D1'")
        Sql("INSERT INTO CS_DO (DO_NO, DO_DATE, CUST_CODE) VALUES ('T03D1', '2031-02-03', 'T03C')")
        ' T03PK9 exists only as a D/O item with weight 100, not in CS_FINISH_GOODS; the return
        ' creates the pack that enters stock.
        Sql("INSERT INTO CS_DO_ITEM (DO_NO, ITEM, PACK_NO, MAT_CODE, SIZE, DO_QTY, DO_WT) VALUES ('T03D1', 1, 'T03PK9', 'T03M', '1X100X200', 5, 100)")
        Dim f = FromMenu(Of FenvoRix.CS_CLAIM)("NavCS_CLAIM")
        Messages()
        Ui.Run(Sub()
                   ' Saving the empty screen produces the D/O message that comes first in the
                   ' expected list.
                   Click(f, "BtnSave")
                   Type(f, "TbxDoNo", "T03D1")
                   Type(f, "GTbxOldPack", "T03PK9")
                   Find(f, "GTbxSTArea").Text = "T03A"
                   Click(f, "BtnAdd")
                   Click(f, "BtnSave")
               End Sub)
        Assert.Equal({"Please Fill [D/O No.] before Add.", "Data Save Completed."}, Messages())
        Dim processNo As String = Ui.Get(Function() Find(f, "TbxProcessNo").Text)
        Assert.Matches("^NC\d{7}$", processNo)
        ' The new pack is found through the process number as IN_NO and the old pack number T03PK9
        ' kept in MAT_NO.
        Dim newPack = CStr(Sql("SELECT PACK_NO FROM CS_FINISH_GOODS WHERE IN_NO = '" & processNo & "' AND MAT_NO = 'T03PK9'"))
        ' It carries the D/O item's weight of 100.
        Assert.Equal(100D, CDec(Sql("SELECT REMAIN_WT FROM CS_FINISH_GOODS WHERE PACK_NO = '" & newPack & "'")))
        Assert.Equal("T03A", Sql("SELECT ST_AREA FROM CS_FINISH_GOODS WHERE PACK_NO = '" & newPack & "'"))
        Ui.Run(Sub()
                   Click(f, "BtnClear")
                   Type(f, "TbxProcessNo", processNo)
               End Sub)
        Assert.Equal("T03D1", Ui.Get(Function() Find(f, "TbxDoNo").Text))
        Assert.Equal(newPack, Ui.Get(Function() Grid(f, "GridControl1").GetRowCellValue(0, "NEW_PACK").ToString))
        Assert.Contains("ProcessNo = " & processNo, Printed(f))
        ' The pack label preview button is on XtraTabPage3, so that page is selected first and
        ' XtraTabPage1 is restored before Cancel.
        Ui.Run(Sub() DirectCast(Find(f, "XtraTabControl1"), DevExpress.XtraTab.XtraTabControl).SelectedTabPage = DirectCast(Find(f, "XtraTabPage3"), DevExpress.XtraTab.XtraTabPage))
        ' The caption names the pack label report, and one page is expected for the one returned
        ' pack.
        Assert.Equal("Print Preview - CSR030B_PACK_LABEL Page 1 of 1", Previewed(f, "BtnPreview1"))
        Ui.Run(Sub() DirectCast(Find(f, "XtraTabControl1"), DevExpress.XtraTab.XtraTabControl).SelectedTabPage = DirectCast(Find(f, "XtraTabPage1"), DevExpress.XtraTab.XtraTabPage))
        Ui.MessageAnswer = DialogResult.Yes
        Try
            Ui.Run(Sub() Click(f, "BtnCancel"))
        Finally
            Ui.MessageAnswer = DialogResult.OK
        End Try
        Assert.Contains("Data Cancel Completed.", Messages())
        ' Cancel marks the new pack with CANCEL_FLAG. The row itself is removed by IN_NO below.
        Assert.Equal("*", Sql("SELECT CANCEL_FLAG FROM CS_FINISH_GOODS WHERE PACK_NO = '" & newPack & "'"))
        Ui.Run(Sub() f.Close())
        Sql("DELETE FROM CS_FINISH_GOODS WHERE IN_NO = '" & processNo & "'")
        Sql("DELETE FROM CS_DO_ITEM WHERE DO_NO = 'T03D1'")
        Sql("DELETE FROM CS_DO WHERE DO_NO = 'T03D1'")
        CleanUp()
    End Sub

    ' CSP13: a pallet gets a new spec, mat code and size under a new process number, which reloads it (the
    ' cursor starts in the pallet box: leaving the process number box clears the screen).
    <Fact>
    Public Sub CSP13_ChangesSpecCodeAndSizeOfPallet()
        SetUp()
        ' T03N with spec T03SPEC2 is the material the pallet changes to. CleanUp only deletes
        ' T03M, so T03N is cleared here before and after.
        Sql("DELETE FROM CS_MATERIAL WHERE MAT_CODE = 'T03N'")
        Sql("INSERT INTO CS_MATERIAL (MAT_CODE, MAT_SPEC) VALUES ('T03N', 'T03SPEC2')")
        Sql("INSERT INTO CS_FINISH_GOODS (PACK_NO, MAT_CODE, SIZE, IN_QTY, IN_WT, REMAIN_QTY, REMAIN_WT) VALUES ('T03PK1', 'T03M', '1X100X200', 5, 100, 5, 100)")
        Dim f = FromMenu(Of FenvoRix.CSP13)("NavCSP13")
        Messages()
        Ui.Run(Sub()
                   Find(f, "GTbxPackNo").Focus()
                   Type(f, "GTbxPackNo", "T03PK1")
                   ' The screen's response to this first Add, made before the new spec is entered,
                   ' is not pinned; only the count of two messages and the last one are checked.
                   Click(f, "BtnAdd")
                   Type(f, "GTbxNewSpec", "T03SPEC2")
                   Type(f, "GTbxNewMatCode", "T03N")
                   ' The new size is set without leaving the box.
                   Find(f, "GTbxNewSize").Text = "1X100X300"
                   Click(f, "BtnAdd")
               End Sub)
        Ui.Run(Sub() Click(f, "BtnSave"))
        Dim shown = Messages()
        Assert.Equal("Data Save Completed.", shown.Last())
        Assert.Equal(2, shown.Length)
        Dim processNo As String = Ui.Get(Function() Find(f, "TbxProcessNo").Text)
        Assert.Matches("^CS\d{7}$", processNo)
        ' The change is logged in CS_CHG_SPEC_SIZE_FG under the process number and also applied to
        ' the pack's own MAT_CODE and SIZE. The log row is removed by CleanUp through the login
        ' user T03USER.
        Assert.Equal("T03N", Sql("SELECT NEW_MAT FROM CS_CHG_SPEC_SIZE_FG WHERE PROCESS_NO = '" & processNo & "' AND PACK_NO = 'T03PK1'"))
        Assert.Equal("T03N", Sql("SELECT MAT_CODE FROM CS_FINISH_GOODS WHERE PACK_NO = 'T03PK1'"))
        Assert.Equal("1X100X300", Sql("SELECT SIZE FROM CS_FINISH_GOODS WHERE PACK_NO = 'T03PK1'"))
        Ui.Run(Sub()
                   Click(f, "BtnClear")
                   Type(f, "TbxProcessNo", processNo)
               End Sub)
        ' Reloading the process number brings the changed pallet back at row 0.
        Assert.Equal("T03PK1", Ui.Get(Function() Grid(f, "GridControl1").GetRowCellValue(0, "PACK_NO").ToString))
        Ui.Run(Sub() f.Close())
        Sql("DELETE FROM CS_MATERIAL WHERE MAT_CODE = 'T03N'")
        CleanUp()
    End Sub

    ' CSP26: two sizes cut outside from a coil delivered on an internal D/O come back as two packs under
    ' a new E number; the number reloads them for viewing, with Cancel open (the source has no handler
    ' for CANCEL or CLEAR).
    <Fact>
    Public Sub CSP26_ExternalCutSizesComeBackAsPacks()
        SetUp()
        ' CS_INTERNAL_DO and CS_WAREHOUSE_CODE are outside CleanUp. The deletes of CS_MAT_REF_SIZE
        ' and CS_MAKER repeat CleanUp's, so the seeds below start from nothing.
        Sql("DELETE FROM CS_INTERNAL_DO WHERE DO_NO = 'IT03D1'")
        Sql("DELETE FROM CS_MAT_REF_SIZE WHERE MAT_CODE = 'T03M'")
        Sql("DELETE FROM CS_MAKER WHERE MAKER_CODE = 'T03K'")
        Sql("DELETE FROM CS_WAREHOUSE_CODE WHERE WH_CODE = 'T03W'")
        Sql("INSERT INTO CS_INTERNAL_DO (DO_NO, DO_DATE, CUST_CODE) VALUES ('IT03D1', '2020-01-01', 'T03C')")
        ' Both sizes to be added are registered for T03M.
        Sql("INSERT INTO CS_MAT_REF_SIZE (MAT_CODE, SIZE) VALUES ('T03M', '1X100X200'), ('T03M', '1X50X200')")
        Sql("INSERT INTO CS_MAKER (MAKER_CODE, MAKER_NAME) VALUES ('T03K', 'T03 maker')")
        Sql("INSERT INTO CS_WAREHOUSE_CODE (WH_CODE, WH_NAME) VALUES ('T03W', 'T03 wh')")
        ' The source coil is received and tied to the internal D/O IT03D1, whose customer is T03C.
        Sql("INSERT INTO CS_MOTHER_COIL (MAT_NO, MAT_CODE, SIZE, IN_FLAG, DO_NO, REMAIN_QTY, REMAIN_WT) VALUES ('T03MC1', 'T03M', '1X100XCOIL', '*', 'IT03D1', 1, 500)")
        Dim f = FromMenu(Of FenvoRix.CSP26)("NavCSP26")
        Messages()
        Ui.Run(Sub()
                   ' Two saves come before any row is added. The first, without an invoice number,
                   ' and the second, with the header filled but an empty table, give the first two
                   ' expected messages in that order.
                   Click(f, "BtnSave")
                   Find(f, "TbxInvoiceNo").Text = "T03INV"
                   Type(f, "TbxMakerCode", "T03K")
                   Type(f, "TbxSourceCoilNo", "T03MC1")
                   Type(f, "TbxTargetCustCode", "T03C")
                   Click(f, "BtnSave")
                   ' Each size goes in with quantity 2 and weight 150, so the two packs total 300.
                   For Each size In {"1X100X200", "1X50X200"}
                       Find(f, "GCboSize").Text = size
                       Find(f, "GTbxQty").Text = "2"
                       Find(f, "GTbxWt").Text = "150"
                       Find(f, "GCboStArea").Text = "T03A"
                       Find(f, "GCboWhCode").Text = "T03W"
                       Click(f, "BtnAdd")
                   Next
                   Click(f, "BtnSave")
               End Sub)
        Assert.Equal({"Please Fill [Invoice No.] Before Save Data.", "Please Add Data to Table Before Save.", "Data Save Completed."}, Messages())
        Dim processNo As String = Ui.Get(Function() Find(f, "TbxProcessNo").Text)
        Assert.Matches("^E\d{7}$", processNo)
        ' Both packs carry IN_TYPE '8', the source coil T03MC1 as MAT_NO and the target customer
        ' T03C.
        Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM CS_FINISH_GOODS WHERE IN_NO = '" & processNo & "' AND IN_TYPE = '8' AND MAT_NO = 'T03MC1' AND CUST_CODE = 'T03C'")))
        Assert.Equal(300D, CDec(Sql("SELECT SUM(REMAIN_WT) FROM CS_FINISH_GOODS WHERE IN_NO = '" & processNo & "'")))
        Ui.Run(Sub() Type(f, "TbxProcessNo", processNo))
        Assert.Equal(2, Ui.Get(Function() Grid(f, "GridControl1").RowCount))
        ' After the reload, the invoice number is back, the save button still reads SAVE and
        ' Cancel is enabled.
        Assert.Equal("T03INV SAVE True", Ui.Get(Function() Find(f, "TbxInvoiceNo").Text & " " & Find(f, "BtnSave").Text & " " & Find(f, "BtnCancel").Enabled))
        Ui.Run(Sub() f.Close())
        ' CS_EXTERNAL_CUT is outside CleanUp, so the rows for this process number are removed
        ' here.
        Sql("DELETE FROM CS_EXTERNAL_CUT WHERE PROCESS_NO = '" & processNo & "'")
        Sql("DELETE FROM CS_INTERNAL_DO WHERE DO_NO = 'IT03D1'")
        Sql("DELETE FROM CS_MAT_REF_SIZE WHERE MAT_CODE = 'T03M'")
        Sql("DELETE FROM CS_MAKER WHERE MAKER_CODE = 'T03K'")
        Sql("DELETE FROM CS_WAREHOUSE_CODE WHERE WH_CODE = 'T03W'")
        CleanUp()
    End Sub

    ' CSP01_SUBCON: two customer-owned coils of a new lot are saved under a new I number; a save without
    ' the order number is refused; the number and lot reload them, and the lot prints.
    <Fact>
    Public Sub CSP01_SUBCON_SavesCoilsUnderNewInNumber()
        SetUp()
        Sql("DELETE FROM CS_IMPORT_TYPE WHERE IMPORT_TYPE = 903")
        ' Import type 903 is a test row, cleared both before this insert and at the end.
        Sql("INSERT INTO CS_IMPORT_TYPE (IMPORT_TYPE, IMPORT_DESC) VALUES (903, 'T03 import')")
        Dim f = FromMenu(Of FenvoRix.CSP01_SUBCON)("NavCSP01_SUBCON")
        Messages()
        Ui.Run(Sub()
                   Find(f, "GTbxHRB").Focus()
                   ' The focus is placed in the coil detail area first, and BtnNewLot starts the
                   ' lot that the reload below opens as lot 1.
                   Click(f, "BtnNewLot")
                   Type(f, "TbxCustCode", "T03C")
                   Type(f, "TbxMatSpec", "T03SPEC")
                   Type(f, "CboMatCode", "T03M")
                   Find(f, "CboSize").Text = "1X100XCOIL"
                   Find(f, "TbxContractNo").Text = "T03CT"
                   ' Two coils, each with sheet 1 and net weight 500, are added to the table.
                   For Each coil In {"T03COIL1", "T03COIL2"}
                       Find(f, "GTbxCoilNo").Text = coil
                       Find(f, "GTbxSheet").Text = "1"
                       Find(f, "GTbxNetWT").Text = "500"
                       Click(f, "BtnAdd")
                   Next
                   Click(f, "BtnSave")
                   Find(f, "TbxOrderNo").Text = "T03ORD"
                   Click(f, "BtnSave")
               End Sub)
        Assert.Equal({"Please Fill [Order No.] before Save.", "Data Save Completed."}, Messages())
        Dim inNo As String = Ui.Get(Function() Find(f, "TbxInNo").Text)
        Assert.Matches("^I\d{7}$", inNo)
        Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM CS_MOTHER_COIL WHERE IN_NO = '" & inNo & "' AND CUST_CODE = 'T03C' AND MAT_CODE = 'T03M'")))
        Ui.Run(Sub()
                   Click(f, "BtnClear")
                   ' The number and lot are set directly. The focus moves take the place of
                   ' tabbing through the boxes, so the lot box's leave handling runs and loads the
                   ' two coils.
                   Find(f, "TbxInNo").Text = inNo
                   Find(f, "CboLotNo").Focus()
                   Find(f, "CboLotNo").Text = "1"
                   Find(f, "GTbxCoilNo").Focus()
               End Sub)
        Assert.Equal(2, Ui.Get(Function() Grid(f, "GridControl1").RowCount))
        ' The printed page carries the contract number entered before the save.
        Assert.Contains("contractNo = T03CT", Printed(f))
        Ui.Run(Sub() f.Close())
        Sql("DELETE FROM CS_MOTHER_COIL WHERE IN_NO = '" & inNo & "'")
        Sql("DELETE FROM CS_IMPORT_TYPE WHERE IMPORT_TYPE = 903")
        CleanUp()
    End Sub

    ' CSP01: two coils of the first sub-lot of an approved P/O lot are saved with new coil numbers; a row
    ' without its coil number is refused; the lot reloads, one coil is deleted from it, and it prints.
    <Fact>
    Public Sub CSP01_SavesCoilsOfLot()
        SetUp()
        Sql("DELETE FROM CS_PO WHERE PO_NO = 'T03PO'")
        Sql("DELETE FROM CS_PO_ITEM WHERE PO_NO = 'T03PO'")
        Sql("DELETE FROM CS_IMPORT_TYPE WHERE IMPORT_TYPE = 903")
        ' The P/O is approved with APPROVE_FLAG '*'. Its one item names T03M, the spec, the coil
        ' size and the mill T03K.
        Sql("INSERT INTO CS_PO (PO_NO, APPROVE_FLAG, CUST_PO_NO) VALUES ('T03PO', '*', 'T03CPO')")
        Sql("INSERT INTO CS_PO_ITEM (PO_NO, ITEM, MAT_CODE, SPEC, SIZE, MILL) VALUES ('T03PO', 1, 'T03M', 'T03SPEC', '1X100XCOIL', 'T03K')")
        Sql("INSERT INTO CS_IMPORT_TYPE (IMPORT_TYPE, IMPORT_DESC) VALUES (903, 'T03 import')")
        ' T03K is also removed by CleanUp at the end.
        Sql("INSERT INTO CS_MAKER (MAKER_CODE, MAKER_NAME) VALUES ('T03K', 'T03 maker')")
        Dim f = FromMenu(Of FenvoRix.CSP01)("NavCSP01")
        Messages()
        Ui.Run(Sub()
                   Find(f, "GTbxMillNo").Focus()
                   Type(f, "TbxPONo", "T03PO")
                   Type(f, "LueLotNo", "1")
                   Find(f, "TbxContractNo").Text = "T03CT"
                   Find(f, "TbxLCNo").Text = "T03LC"
                   Find(f, "TbxOrderNo").Text = "T03ORD"
                   ' The import type is set through EditValue as the Decimal 903 rather than
                   ' through the box's text.
                   DirectCast(Find(f, "LueImportType"), DevExpress.XtraEditors.LookUpEdit).EditValue = 903D
                   For Each coil In {"T03COIL1", "T03COIL2"}
                       Find(f, "GTbxCoilNo").Text = coil
                       Find(f, "GTbxSheet").Text = "1"
                       Find(f, "GTbxNetWT").Text = "500"
                       ' The customer box is left after typing, so each coil row gets T03C before
                       ' Add.
                       Type(f, "GTbxCustomer", "T03C")
                       Click(f, "BtnAdd")
                   Next
                   ' Here the save comes first, and the refused step is the Add with an emptied
                   ' coil number that follows it. That is why the expected messages start with the
                   ' completed save.
                   Click(f, "BtnSave")
                   Find(f, "GTbxCoilNo").Text = ""
                   Click(f, "BtnAdd")
               End Sub)
        Assert.Equal({"Data Save Completed.", "Please Fill [Coil No.] before Add."}, Messages())
        ' Both coils sit in lot 1, sub-lot 1, with IN_WT 500 and no IN_FLAG: saved, but not yet
        ' received.
        Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM CS_MOTHER_COIL WHERE IN_NO = 'T03PO' AND LOT_NO = '1' AND SUB_LOT_NO = '1' AND MAT_CODE = 'T03M' AND IN_WT = 500 AND IN_FLAG IS NULL")))
        ' The lowest MAT_NO under T03PO is an eight-digit generated number.
        Assert.Matches("^\d{8}$", CStr(Sql("SELECT MIN(MAT_NO) FROM CS_MOTHER_COIL WHERE IN_NO = 'T03PO'")))
        Ui.Run(Sub()
                   Click(f, "BtnClear")
                   ' The reload sets the P/O directly and focuses the lot box before filling it.
                   ' ClickRow selects the first coil, Del. removes it from the table and Save
                   ' writes the lot back.
                   Find(f, "TbxPONo").Text = "T03PO"
                   Find(f, "LueLotNo").Focus()
                   Find(f, "LueLotNo").Text = "1"
                   ClickRow(f, "GridControl1", 0)
                   Click(f, "BtnDel")
                   Click(f, "BtnSave")
               End Sub)
        Assert.Equal({"Data Save Completed."}, Messages())
        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM CS_MOTHER_COIL WHERE IN_NO = 'T03PO' AND CANCEL_FLAG IS NULL")))
        ' The reloaded lot keeps its own order number, so the save after the delete writes it back unchanged.
        Assert.Equal("T03ORD", Sql("SELECT ORDER_NO FROM CS_MOTHER_COIL WHERE IN_NO = 'T03PO' AND CANCEL_FLAG IS NULL"))
        ' The reloaded table shows the one coil left.
        Assert.Equal(1, Ui.Get(Function() Grid(f, "GridControl1").RowCount))
        Assert.Contains("PoNo = T03PO", Printed(f))
        Ui.Run(Sub() f.Close())
        ' CS_PO, CS_PO_ITEM and import type 903 are outside CleanUp.
        Sql("DELETE FROM CS_PO WHERE PO_NO = 'T03PO'")
        Sql("DELETE FROM CS_PO_ITEM WHERE PO_NO = 'T03PO'")
        Sql("DELETE FROM CS_IMPORT_TYPE WHERE IMPORT_TYPE = 903")
        CleanUp()
    End Sub

    ' CSR030: the labels of a range of coil numbers (label and A4 sheet, and the 2D label), of a P/O and
    ' of a customer's coils still in stock open in the preview, one label a page.
    <Fact>
    Public Sub CSR030_PreviewsLabelsOfCoils()
        SetUp()
        ' Three coils under P/O T03PO for T03C: MC1 and MC3 are in stock, and MC2 is already out
        ' with OUT_FLAG '*'.
        Sql("INSERT INTO CS_MOTHER_COIL (MAT_NO, IN_NO, CUST_CODE, MAT_CODE, SIZE, REMAIN_QTY, REMAIN_WT, OUT_FLAG) VALUES ('T03MC1', 'T03PO', 'T03C', 'T03M', '1X100XCOIL', 1, 500, NULL), " &
            "('T03MC2', 'T03PO', 'T03C', 'T03M', '1X100XCOIL', 1, 400, '*'), ('T03MC3', 'T03PO', 'T03C', 'T03M', '1X100XCOIL', 1, 300, NULL)")
        Dim f = FromMenu(Of FenvoRix.CSR030)("NavCSR030")
        Messages()
        Ui.Run(Sub()
                   Find(f, "TbxMatNoFrom").Text = "T03MC1"
                   Find(f, "TbxMatNoTo").Text = "T03MC2"
                   Find(f, "TbxPoNo").Text = "T03PO"
                   Find(f, "TbxCustCode").Text = "T03C"
               End Sub)
        ' The range T03MC1 to T03MC2 gives two labels, one a page; the A4 sheet fits both on a
        ' single page.
        Assert.Equal("Print Preview - CSR030_MAT_LABEL Page 1 of 2", Previewed(f, "BtnPreview1"))
        Assert.Equal("Print Preview - CSR030_MAT_LABEL_A4 Page 1 of 1", Previewed(f, "BtnPreview1A4"))
        ' The 2D label gives two pages for the same two coils.
        Assert.Equal("Print Preview - CSR030_MAT_LABEL_2D Page 1 of 2", Previewed(f, "BtnPreview2D"))
        ' By P/O, all three coils print, including the one that is out: three pages.
        Assert.Equal("Print Preview - CSR030_MAT_LABEL Page 1 of 3", Previewed(f, "BtnPreview2"))
        ' By customer, only the coils still in stock print, MC1 and MC3: two pages.
        Assert.Equal("Print Preview - CSR030_MAT_LABEL Page 1 of 2", Previewed(f, "BtnPreview3"))
        ' None of the five previews raised a message.
        Assert.Empty(Messages())
        Ui.Run(Sub() f.Close())
        CleanUp()
    End Sub

    ' CSRM19_EXCEL: the coils received in a period on P/Os with a customer P/O are listed and exported; no
    ' dates is refused.
    <Fact>
    Public Sub CSRM19_EXCEL_ListsCoilsReceivedInPeriod()
        SetUp()
        Sql("DELETE FROM CS_PO WHERE PO_NO = 'T03PO'")
        ' The P/O has a customer P/O number, which this listing requires.
        Sql("INSERT INTO CS_PO (PO_NO, CUST_PO_NO) VALUES ('T03PO', 'T03CPO')")
        ' T03MC1 was received on 10 June 2031 and T03MC2 on 1 July, just outside the June range
        ' searched below.
        Sql("INSERT INTO CS_MOTHER_COIL (MAT_NO, IN_NO, LOT_NO, MAT_CODE, IN_WT, IN_DATE) VALUES ('T03MC1', 'T03PO', '1', 'T03M', 500, '2031-06-10'), ('T03MC2', 'T03PO', '1', 'T03M', 400, '2031-07-01')")
        Dim f = FromMenu(Of FenvoRix.CSRM19_EXCEL)("NavCSRM19_EXCEL")
        Messages()
        Ui.Run(Sub()
                   ' The empty start date makes the first search the refused one.
                   Find(f, "TbxBDATE").Text = ""
                   Click(f, "BtnSearch")
                   Find(f, "TbxBDATE").Text = "01/06/2031"
                   Find(f, "TbxEDATE").Text = "30/06/2031"
                   Click(f, "BtnSearch")
               End Sub)
        Assert.Equal({"Please input Date."}, Messages())
        Dim view = Ui.Get(Function() Grid(f, "GridControl1"))
        Assert.Equal(1, Ui.Get(Function() view.RowCount))
        Assert.Equal("T03MC1", Ui.Get(Function() view.GetRowCellValue(0, "MAT_NO").ToString))
        ' The cell's text is the 10 June date in day/month/year order.
        Assert.Equal("10/06/2031", Ui.Get(Function() view.GetRowCellValue(0, "IN_DATE").ToString))
        ' The exported content must include the listed coil, and the completion message follows
        ' the export.
        Assert.Contains("T03MC1", Ui.Exported(f, "BtnExport"))
        Assert.Equal({"Export Completed."}, Messages())
        Ui.Run(Sub() f.Close())
        Sql("DELETE FROM CS_PO WHERE PO_NO = 'T03PO'")
        CleanUp()
    End Sub

    ' CSP03_1 (hidden link of MainMenu1): part of a pack of a D/O comes back as a new pack numbered as the new
    ' C process; a save without the old pack is refused; the process reloads and Cancel takes it back out.
    <Fact>
    Public Sub CSP03_1_ClaimedPackComesBackAndCancels()
        SetUp()
        ' The D/O is flagged with DO_FLAG '*', has type '1' and belongs to customer T03C.
        Sql("INSERT INTO CS_DO (DO_NO, DO_DATE, CUST_CODE, DO_FLAG, DO_TYPE) VALUES ('T03D1', '2031-02-03', 'T03C', '*', '1')")
        ' The ref size gives T 1, W 100 and L '200' for size 1X100X200.
        Sql("INSERT INTO CS_MAT_REF_SIZE (MAT_CODE, T, W, L, SIZE) VALUES ('T03M', 1, 100, '200', '1X100X200')")
        ' The old pack is fully delivered: 5 pieces and weight 100 out, nothing remaining.
        Sql("INSERT INTO CS_FINISH_GOODS (PACK_NO, MAT_CODE, CUST_CODE, T, SIZE, COIL_NO, OUT_QTY, OUT_WT, REMAIN_QTY, REMAIN_WT) VALUES ('T03PK1', 'T03M', 'T03C', 1, '1X100X200', 'T03MC1', 5, 100, 0, 0)")
        Dim f = FromMenu(Of FenvoRix.CSP03_1)("NavCSP03_1")
        Messages()
        Ui.Run(Sub()
                   ' Saving the empty screen gives the first expected message.
                   Click(f, "BtnSave")
                   Type(f, "TbxDONo", "T03D1")
                   Type(f, "TbxOldPacking", "T03PK1")
                   ' 3 pieces and weight 60 of the delivered 5 and 100 come back.
                   Find(f, "TbxNewQty").Text = "3"
                   Find(f, "TbxNewWt").Text = "60"
                   ' Width and length are typed with Leave as 100 and 200, matching the seeded ref
                   ' size; the new pack's SIZE is checked below as 1X100X200.
                   Type(f, "TbxSize_Width", "100")
                   Type(f, "TbxSize_Length", "200")
                   Find(f, "CboStockArea").Text = "T03A"
                   Click(f, "BtnSave")
               End Sub)
        Assert.Equal({"Please Fill Old Packing Before Save.", "Save Data Completed."}, Messages())
        Dim processNo As String = Ui.Get(Function() Find(f, "TbxProcessNo").Text)
        Assert.Matches("^C\d{7}$", processNo)
        ' The new packing number is the process number itself.
        Assert.Equal(processNo, Ui.Get(Function() Find(f, "TbxNewPacking").Text))
        ' The new pack has the process number as both PACK_NO and IN_NO and keeps the old pack
        ' T03PK1 in MAT_NO.
        Assert.Equal("T03PK1 1X100X200 T03A", Sql("SELECT MAT_NO + ' ' + SIZE + ' ' + ST_AREA FROM CS_FINISH_GOODS WHERE PACK_NO = '" & processNo & "' AND IN_NO = '" & processNo & "'"))
        Assert.Equal(60D, CDec(Sql("SELECT REMAIN_WT FROM CS_FINISH_GOODS WHERE PACK_NO = '" & processNo & "'")))
        ' A claim of another grade is loaded; once the screen is cleared, a new claim is graded C again.
        Sql("UPDATE CS_CLAIM SET NEW_GRADE = 'X' WHERE PROCESS_NO = '" & processNo & "'")
        ' Yes answers the delete question for this block only; Finally puts OK back even if a step
        ' throws.
        Ui.MessageAnswer = DialogResult.Yes
        Try
            Ui.Run(Sub()
                       Click(f, "BtnClear")
                       Type(f, "TbxProcessNo", processNo)
                   End Sub)
            Assert.Equal("T03PK1", Ui.Get(Function() Find(f, "TbxOldPacking").Text))
            Ui.Run(Sub() Click(f, "BtnCancel"))
        Finally
            Ui.MessageAnswer = DialogResult.OK
        End Try
        ' The delete question itself is recorded as a message, ahead of the completion.
        Assert.Equal({"Do You Want to Delete this Data ?", "Delete Data Completed."}, Messages())
        Assert.Equal("C", Ui.Get(Function() Find(f, "CboNewGrade").Text))
        ' Cancel flags both the returned pack and its claim row.
        Assert.Equal("*", Sql("SELECT CANCEL_FLAG FROM CS_FINISH_GOODS WHERE PACK_NO = '" & processNo & "'"))
        Assert.Equal("*", Sql("SELECT CANCEL_FLAG FROM CS_CLAIM WHERE PROCESS_NO = '" & processNo & "'"))
        Ui.Run(Sub() f.Close())
        CleanUp()
    End Sub

    ' CSP03_3 (old MainMenu): a delivered pack comes back as scrap under a new S process and pack with the
    ' new weight (a weight above the old one is refused); the loaded receipt is not saved again; it cancels.
    <Fact>
    Public Sub CSP03_3_ScrapReceivingSavesAndCancels()
        SetUp()
        Sql("INSERT INTO CS_DO (DO_NO, DO_DATE, CUST_CODE, DO_FLAG, DO_TYPE) VALUES ('T03D1', '2031-02-03', 'T03C', '*', '1')")
        ' The old pack weighs 100 (IN_WT) and has nothing left in stock.
        Sql("INSERT INTO CS_FINISH_GOODS (PACK_NO, MAT_CODE, CUST_CODE, T, W, L, SIZE, IN_QTY, IN_WT, REMAIN_QTY, REMAIN_WT) VALUES ('T03PK1', 'T03M', 'T03C', 1, 100, 200, '1X100X200', 5, 100, 0, 0)")
        ' This screen's link is on the old MainMenu, hence oldMenu:=True.
        Dim f = FromMenu(Of FenvoRix.CSP03_3)("NavCSP03_3", oldMenu:=True)
        Messages()
        Ui.Run(Sub()
                   ' The date is set with the focus already in its box, without raising Leave.
                   Find(f, "TbxDate").Focus()
                   Find(f, "TbxDate").Text = "04/02/2031"
                   Type(f, "TbxDONo", "T03D1")
                   Type(f, "TbxOldPacking", "T03PK1")
                   Find(f, "TbxNewQty").Text = "5"
                   Find(f, "TbxSize_Width").Text = "100"
                   Find(f, "TbxSize_Length").Text = "200"
                   Find(f, "TbxWHCode").Text = "01CC"
                   ' 120 is above the old weight of 100, so this save is refused; the 80 entered
                   ' next is accepted.
                   Find(f, "TbxNewWt").Text = "120"
                   Click(f, "BtnSave")
                   Find(f, "TbxNewWt").Text = "80"
                   Click(f, "BtnSave")
                   ' A third Save after the successful one raises no message, as the exact
                   ' two-message assertion shows.
                   Click(f, "BtnSave")
               End Sub)
        Assert.Equal({"New Wt Must Less Than or Equal to Wt Qty.", "Save Data Completed."}, Messages())
        Dim processNo As String = Ui.Get(Function() Find(f, "TbxProcessNo").Text)
        Assert.Matches("^S\d{7}$", processNo)
        Assert.Equal(80D, CDec(Sql("SELECT REMAIN_WT FROM CS_FINISH_GOODS WHERE PACK_NO = '" & processNo & "' AND IN_NO = '" & processNo & "'")))
        Ui.MessageAnswer = DialogResult.Yes
        Try
            Ui.Run(Sub()
                       Click(f, "BtnClear")
                       Type(f, "TbxProcessNo", processNo)
                       ' Saving the reloaded receipt must not add a second scrap row; the count is
                       ' checked as 1 below.
                       Click(f, "BtnSave")
                       Click(f, "BtnCancel")
                   End Sub)
        Finally
            Ui.MessageAnswer = DialogResult.OK
        End Try
        ' Only the delete question and its completion are recorded, so the Save after the reload
        ' raised nothing.
        Assert.Equal({"Do You Want to Delete this Data ?", "Delete Data Completed."}, Messages())
        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM CS_SCRAP WHERE CUST_CODE = 'T03C'")))
        Assert.Equal("*", Sql("SELECT CANCEL_FLAG FROM CS_SCRAP WHERE PROCESS_NO = '" & processNo & "'"))
        ' The cancelled scrap pack ends with REMAIN_WT 0.
        Assert.Equal(0D, CDec(Sql("SELECT REMAIN_WT FROM CS_FINISH_GOODS WHERE PACK_NO = '" & processNo & "'")))
        Ui.Run(Sub() f.Close())
        CleanUp()
    End Sub

    ' CSP03_2 (hidden link of MainMenu1): two packs come into stock under a new TX number, numbered
    ' process-ITEM; a save without the ref. no. is refused; the number reloads its packs. (The cursor
    ' starts in the process number box: leaving it clears the table.)
    <Fact>
    Public Sub CSP03_2_TransferredPacksComeIntoStock()
        SetUp()
        ' Both sizes to be added are registered for T03M.
        Sql("INSERT INTO CS_MAT_REF_SIZE (MAT_CODE, SIZE) VALUES ('T03M', '1.2X1219X2438'), ('T03M', '1X100XCOIL')")
        Dim f = FromMenu(Of FenvoRix.CSP03_2)("NavCSP03_2")
        Messages()
        Ui.Run(Sub()
                   Find(f, "GTbxSpec").Focus()
                   ' Each size goes in as a row of quantity 2 and weight 700, so the two packs
                   ' total 1400.
                   For Each size In {"1.2X1219X2438", "1X100XCOIL"}
                       Type(f, "GTbxSpec", "T03SPEC")
                       Type(f, "GTbxMatCode", "T03M")
                       Find(f, "GTbxSize").Text = size
                       Find(f, "GTbxCustomer").Text = "T03C"
                       Find(f, "GTbxQty").Text = "2"
                       Find(f, "GTbxWt").Text = "700"
                       Find(f, "GTbxSTArea").Text = "T03A"
                       Click(f, "BtnAdd")
                   Next
                   ' The save without the ref. no. is refused. Setting T03REF, which CleanUp also
                   ' uses to find this transfer, lets the second save through.
                   Click(f, "BtnSave")
                   Find(f, "TbxRefNo").Text = "T03REF"
                   Click(f, "BtnSave")
               End Sub)
        Assert.Equal({"Please Fill [Ref. No.] before Save.", "Data Save Completed."}, Messages())
        ' On this screen the process number box is named TbxPrecessNo.
        Dim processNo As String = Ui.Get(Function() Find(f, "TbxPrecessNo").Text)
        Assert.Matches("^TX\d{7}$", processNo)
        ' Packs are numbered process-ITEM in the order added: -1 is the first size with its area
        ' and customer, and -2 the second.
        Assert.Equal("1.2X1219X2438", Sql("SELECT SIZE FROM CS_FINISH_GOODS WHERE PACK_NO = '" & processNo & "-1' AND ST_AREA = 'T03A' AND CUST_CODE = 'T03C'"))
        Assert.Equal("1X100XCOIL", Sql("SELECT SIZE FROM CS_FINISH_GOODS WHERE PACK_NO = '" & processNo & "-2'"))
        Assert.Equal(1400D, CDec(Sql("SELECT SUM(REMAIN_WT) FROM CS_FINISH_GOODS WHERE IN_NO = '" & processNo & "'")))
        Ui.Run(Sub()
                   Click(f, "BtnClear")
                   Type(f, "TbxPrecessNo", processNo)
               End Sub)
        ' Reloading the number raises no message.
        Assert.Empty(Messages())
        Assert.Equal(2, Ui.Get(Function() Grid(f, "GridControl1").RowCount))
        Assert.Equal("T03REF", Ui.Get(Function() Find(f, "TbxRefNo").Text))
        Ui.Run(Sub() f.Close())
        CleanUp()
    End Sub

    ' Rules of the receiving procedures: a plan row without a MAT_NO gets the next coil number; a
    ' received coil cannot be deleted from the plan; an unticked coil that was used stays received.
    <Fact>
    Public Sub ReceivingPlan_NumbersCoilsAndKeepsReceivedOnes()
        SetUp()
        Dim matNo As String
        ' All four procedure calls share this one connection; the Sql checks between them open
        ' their own.
        Using conn As New SqlConnection(ConnText)
            conn.Open()
            ' CSP01_DETAIL adds a plan row. Because @p_mat_no01 is empty, the procedure numbers
            ' the coil itself.
            Dim d As New SqlCommand("CSP01_DETAIL", conn) With {.CommandType = CommandType.StoredProcedure}
            d.Parameters.AddWithValue("@p_inputdate", "2031-03-04")
            d.Parameters.AddWithValue("@p_po_no", "T03PO")
            d.Parameters.AddWithValue("@p_lot_no", "1")
            d.Parameters.AddWithValue("@p_mat_code", "T03M")
            ' The size parts T 1, W 100 and L COIL come back joined as 1X100XCOIL.
            d.Parameters.AddWithValue("@p_size_T", "1")
            d.Parameters.AddWithValue("@p_size_W", "100")
            d.Parameters.AddWithValue("@p_size_L", "COIL")
            d.Parameters.AddWithValue("@p_commodity", "Z")
            d.Parameters.AddWithValue("@p_mat_no01", "")
            d.Parameters.AddWithValue("@p_in_qty01", "1")
            d.Parameters.AddWithValue("@p_in_wt01", "500")
            ' The number given to the coil is returned in this output parameter.
            d.Parameters.Add("@p_OUT_MAT_NO", SqlDbType.VarChar, 255).Direction = ParameterDirection.Output
            d.ExecuteNonQuery()
            matNo = CStr(d.Parameters("@p_OUT_MAT_NO").Value)
            ' The expected number starts with Z3103, which matches commodity Z plus year 31 and
            ' month 03 of the input date 2031-03-04, and ends with four digits.
            Assert.Matches("^Z3103\d{4}$", matNo)
            Assert.Equal("1X100XCOIL", Sql("SELECT SIZE FROM CS_MOTHER_COIL WHERE MAT_NO = '" & matNo & "'"))
            ' P_REMAIN_WT starts at the planned weight of 500.
            Assert.Equal(500D, CDec(Sql("SELECT P_REMAIN_WT FROM CS_MOTHER_COIL WHERE MAT_NO = '" & matNo & "'")))
            ' CSP02_UPDATE receives the coil into T03A and returns the in number it used.
            Dim u As New SqlCommand("CSP02_UPDATE", conn) With {.CommandType = CommandType.StoredProcedure}
            u.Parameters.AddWithValue("@p_in_no", "T03PO")
            u.Parameters.AddWithValue("@p_in_date", "2031-03-05")
            u.Parameters.AddWithValue("@p_mat_no01", matNo)
            u.Parameters.AddWithValue("@p_st_area01", "T03A")
            u.Parameters.Add("@p_OUT_IN_NO", SqlDbType.VarChar, 255).Direction = ParameterDirection.Output
            u.ExecuteNonQuery()
            Assert.Equal("T03PO", u.Parameters("@p_OUT_IN_NO").Value)
            Assert.Equal("*", Sql("SELECT IN_FLAG FROM CS_MOTHER_COIL WHERE MAT_NO = '" & matNo & "'"))
            Assert.Equal("T03A", Sql("SELECT ST_AREA FROM CS_MOTHER_COIL WHERE MAT_NO = '" & matNo & "'"))
            ' Lowering P_REMAIN_WT from 500 to 300 turns it into a coil that has been used.
            Sql("UPDATE CS_MOTHER_COIL SET P_REMAIN_WT = 300 WHERE MAT_NO = '" & matNo & "'")
            ' CSP02_CANCEL on the used coil must leave IN_FLAG '*' in place.
            Dim c As New SqlCommand("CSP02_CANCEL", conn) With {.CommandType = CommandType.StoredProcedure}
            c.Parameters.AddWithValue("@p_mat_no01", matNo)
            c.ExecuteNonQuery()
            Assert.Equal("*", Sql("SELECT IN_FLAG FROM CS_MOTHER_COIL WHERE MAT_NO = '" & matNo & "'"))
            ' CSP01_DELETE on the received coil must raise an error; any SqlException passes.
            Dim del As New SqlCommand("CSP01_DELETE", conn) With {.CommandType = CommandType.StoredProcedure}
            del.Parameters.AddWithValue("@p_po_no", "T03PO")
            del.Parameters.AddWithValue("@p_mat_no01", matNo)
            Assert.ThrowsAny(Of SqlException)(Sub() del.ExecuteNonQuery())
        End Using
        ' The coil has a generated MAT_NO, so it is deleted by that number.
        Sql("DELETE FROM CS_MOTHER_COIL WHERE MAT_NO = '" & matNo & "'")
        CleanUp()
    End Sub
End Class
