' Purchase orders, rate booking, inventory book and the stock and P/O lists, each job done once
' from its MainMenu1 link as a user does it (type, leave the box, click), and the rules they rest on.
' They need MariaDB with db/ loaded (db/p02-purchase.sql for the procedures), the SQL Server
' replacement on 127.0.0.1:1433 and a display (xvfb-run). Test rows use keys starting with T02 (the
' inventory book uses the year 2091) and are removed before and after.
Imports System.Reflection
Imports DevExpress.XtraNavBar

''' <summary>
''' Drives the purchase screens end to end. Each test seeds its own rows with SQL, opens a screen
''' through its MainMenu1 navigation link, and types into controls and clicks buttons through
''' reflection. It then checks the captured messages, the form's data tables and the database. The
''' helpers share three pieces of state: the static login settings that UseDatabase writes, the
''' Ui.Messages list that Messages drains, and Ui.MessageAnswer, which some tests switch to Yes and
''' back to OK. Every test calls UseDatabase and then Cleanup before seeding, and Cleanup again at
''' the end, so rows left by a failed run do not reach the next one. The Collection attribute puts
''' the class in the Configuration collection, so xUnit runs these tests one after another with the
''' rest of that collection instead of in parallel, as the shared statics require.
''' </summary>
<Collection("Configuration")>
Public Class PurchaseTests

    ''' <summary>
    ''' Names the same server, database and login that UseDatabase writes into Configuration, so the
    ''' rows the tests seed and check are the rows the screens read and write.
    ''' </summary>
    Private Const ConnText As String = "Data Source=127.0.0.1;Initial Catalog=LORROZA_FACTORY;User ID=sa;Password=YOUR_DB_PASSWORD"

    ''' <summary>
    ''' Points the application's static connection settings at the test database and logs in as
    ''' T02USER. Later checks depend on that login: CSPOAP stores it as APPROVE_USER_ID, CSPOAP's
    ''' approver comes from the CS_USER row of that name, and the CSPO refusal test searches by it.
    ''' The method also empties the captured messages, so a test never sees messages left by the
    ''' test before it.
    ''' </summary>
    Private Shared Sub UseDatabase()
        FenvoRix.Configuration.CFDataSource = "127.0.0.1"
        FenvoRix.Configuration.CFDatabase = "LORROZA_FACTORY"
        FenvoRix.Configuration.CFUser = "sa"
        ' The password field is set through reflection with public and non-public flags together,
        ' so the assignment works whatever access the field is declared with.
        GetType(FenvoRix.Configuration).GetField("CFPassword", BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.Public).SetValue(Nothing, "YOUR_DB_PASSWORD")
        FenvoRix.Configuration.LoginUser = "T02USER"
        ' Locked on the same list that Messages locks, so clearing here never overlaps a read
        ' there.
        SyncLock Ui.Messages
            Ui.Messages.Clear()
        End SyncLock
    End Sub

    ''' <summary>
    ''' Runs one statement on a new connection that the Using block closes on return, and gives back
    ''' the first column of the first row. DELETE and INSERT give Nothing, and a NULL column comes
    ''' back as DBNull, which the IsType(Of DBNull) checks rely on. Callers build the statements by
    ''' concatenation, so a P/O number read from a screen is pasted in as typed.
    ''' </summary>
    Private Shared Function Sql(text As String) As Object
        Using conn As New SqlConnection(ConnText)
            conn.Open()
            Return New SqlCommand(text, conn).ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' Removes every row the tests can leave in these tables, matched by the T02 keys or by the
    ''' test year. The P/O items go first because their filter looks up P/O numbers in CS_PO. If
    ''' CS_PO were emptied first, the items of an order saved under a generated number, which is
    ''' found only through SUP_CODE T02SUP, would stay behind.
    ''' </summary>
    Private Shared Sub Cleanup()
        Sql("DELETE FROM CS_PO_ITEM WHERE PO_NO IN (SELECT PO_NO FROM CS_PO WHERE SUP_CODE = 'T02SUP' OR PO_NO LIKE 'T02%')")
        Sql("DELETE FROM CS_PO WHERE SUP_CODE = 'T02SUP' OR PO_NO LIKE 'T02%'")
        Sql("DELETE FROM CS_MOTHER_COIL WHERE MAT_NO LIKE 'T02%'")
        Sql("DELETE FROM CS_CHECK_USER WHERE USER_ID = 'T02CHK'")
        Sql("DELETE FROM CS_SUPPLY WHERE SUP_CODE = 'T02SUP'")
        Sql("DELETE FROM CS_USER WHERE ID = 'T02USER'")
        Sql("DELETE FROM CS_APPROVE_USER WHERE USER_ID = 'T02APP'")
        Sql("DELETE FROM CS_BOOKING_NO WHERE BOOK_NO LIKE 'T02%'")
        Sql("DELETE FROM CS_BOOK_PO WHERE BOOK_PO LIKE 'T02%'")
        Sql("DELETE FROM CS_BOOK_INV WHERE BOOK_PO LIKE 'T02%'")
        Sql("DELETE FROM CS_PO_ITEM_PURCHASE WHERE PO_NO LIKE 'T02%'")
        ' The inventory book and the month locks have no T02 key, so they are matched by year, and
        ' only the test year is touched.
        Sql("DELETE FROM CS_INVENTORY_BOOK WHERE YEAR(BDATE) = 2091")
        Sql("DELETE FROM CS_PROCESS_LOCK WHERE YEAR = 2091")
    End Sub

    ' A control or component of the form by its name (WithEvents fields are properties in VB).
    Private Shared Function Field(f As Form, name As String) As Object
        ' Looks for a property first, because VB turns each WithEvents control into a property
        ' over a hidden field. Plain fields such as the data tables are read directly when no
        ' property has the name. Both searches include non-public members, so Friend and Private
        ' designer members are found.
        Dim flags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        Dim p = f.GetType().GetProperty(name, flags)
        If p IsNot Nothing Then Return p.GetValue(f)
        Return f.GetType().GetField(name, flags).GetValue(f)
    End Function

    ''' <summary>
    ''' For members that are controls. Components such as DataTable, GridView and the tab pages are
    ''' read through Field and cast by the caller.
    ''' </summary>
    Private Shared Function Find(f As Form, name As String) As Control
        Return DirectCast(Field(f, name), Control)
    End Function

    ''' <summary>
    ''' Sets the text and then invokes the protected OnLeave, which raises the control's Leave event
    ''' as if the user had tabbed away. The screens look up, validate and fill on Leave, and a plain
    ''' Text assignment never reaches those handlers. The order matters: the handler must see the
    ''' new text.
    ''' </summary>
    Private Shared Sub Type(f As Form, name As String, value As String)
        Dim c = Find(f, name)
        c.Text = value
        GetType(Control).GetMethod("OnLeave", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' PerformClick through IButtonControl runs the Click handlers of WinForms and DevExpress
    ''' buttons alike, so tests need not know which kind a screen uses.
    ''' </summary>
    Private Shared Sub Click(f As Form, name As String)
        DirectCast(Find(f, name), IButtonControl).PerformClick()
    End Sub

    ''' <summary>
    ''' Returns every message captured since the last call, joined with " | ", and empties the list,
    ''' so each check sees only what the step just before it showed. An empty string means no
    ''' message at all, which tests assert after successful searches.
    ''' </summary>
    Private Shared Function Messages() As String
        SyncLock Ui.Messages
            Dim s = String.Join(" | ", Ui.Messages)
            Ui.Messages.Clear()
            Return s
        End SyncLock
    End Function

    ' Opens the screen from its MainMenu1 link, as a click on the menu does.
    Private Shared Function OpenFromMenu(Of T As Form)(nav As String) As T
        ' Generic overload for callers that know the screen type at compile time. The Theory tests
        ' pass a Type and use the overload below.
        Return DirectCast(OpenFromMenu(GetType(T), nav), T)
    End Function

    ''' <summary>
    ''' Everything runs inside the Ui.Get delegate, and the opened form is its result. Earlier
    ''' instances of the screen are closed first. The MainMenu1 default instance then gives the
    ''' NavBarItem property named by nav, and a new link over that item is clicked, so the menu's
    ''' own handler opens the screen.
    ''' </summary>
    Private Shared Function OpenFromMenu(screen As Type, nav As String) As Form
        Return Ui.Get(Function()
                          ' A screen left open by a failed test would keep its link disabled.
                          For Each old In Application.OpenForms.Cast(Of Form)().Where(Function(o) o.GetType() Is screen).ToList()
                              old.Close()
                          Next
                          Dim menu = Ui.DefaultForm(Of FenvoRix.MainMenu1)()
                          ' Read with non-public flags as well, because the navigation items are
                          ' WithEvents members of the menu form.
                          Dim item = DirectCast(GetType(FenvoRix.MainMenu1).GetProperty(nav, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(menu), NavBarItem)
                          Call New NavBarItemLink(item).PerformClick()
                          ' Last, not First, picks the form the click just opened. Last throws
                          ' when the click opened nothing of that type, which fails the test at
                          ' once.
                          Return Application.OpenForms.Cast(Of Form)().Last(Function(o) o.GetType() Is screen)
                      End Function)
    End Function

    ' Fills the P/O header and two lines the way the user does, ready for Save.
    Private Shared Sub FillOrder(f As FenvoRix.CSPO)
        ' The delivery period is text, stored as typed: the save test reads the same text back
        ' from DELI_DATE.
        Type(f, "TbxOrderDate", "14/12/2026")
        Type(f, "CboDeliveryDate", "Top/01/27")
        Type(f, "CboSupplierCode", "T02SUP")
        Type(f, "CbbDeliveryPlace", "CIF BANGKOK")
        ' Setting SelectedValue selects only an item that is in the bound list, which is why
        ' SeedUsers runs before the screen is opened and fills these lists.
        DirectCast(Find(f, "CboCheckBy"), ComboBox).SelectedValue = "T02CHK"
        DirectCast(Find(f, "CboApproveBy"), ComboBox).SelectedValue = "T02APP"
        DirectCast(Find(f, "LueID"), DevExpress.XtraEditors.LookUpEdit).EditValue = "NONE"
        ' The lines go straight into the grid's DataTable1 rather than through the line boxes,
        ' which CSPO_AddsAndDeletesLinesFromTheLineBoxes covers. Two empty rows are added first
        ' and then filled by index.
        Dim dt = DirectCast(Field(f, "DataTable1"), DataTable)
        dt.Rows.Add(dt.NewRow())
        dt.Rows.Add(dt.NewRow())
        For i = 0 To 1
            dt.Rows(i)("MILL_NO") = "T02MILL"
            dt.Rows(i)("SPEC") = "SPCC"
            dt.Rows(i)("MAT_CODE") = "T02MAT"
            dt.Rows(i)("SIZE") = If(i = 0, "1.2X1219XCOIL", "2.0X914XCOIL")
            dt.Rows(i)("QTY") = 2 + i
            dt.Rows(i)("WT") = 10000 + i * 5000
            dt.Rows(i)("UNIT_PRICE") = 800
            dt.Rows(i)("AMOUNT") = (10000 + i * 5000) * 0.8
        Next
    End Sub

    ''' <summary>
    ''' Adds the supplier, checker and approver that both P/O screens need. Cleanup deletes all
    ''' three by key, so a test can seed them again after its own Cleanup.
    ''' </summary>
    Private Shared Sub SeedUsers()
        Sql("INSERT INTO CS_SUPPLY (SUP_CODE, NAME_ENG, DOMESTIC, VAT) VALUES ('T02SUP', 'T02 STEEL MILL', 'F', 0)")
        Sql("INSERT INTO CS_CHECK_USER (USER_ID, NAME, DISABLE_FLAG) VALUES ('T02CHK', 'T02 CHECKER', 'N')")
        Sql("INSERT INTO CS_APPROVE_USER (USER_ID, NAME, DISABLE_FLAG) VALUES ('T02APP', 'T02 APPROVER', 'N')")
    End Sub

    ' A new P/O with two lines is saved under the next number of the PO series; its lines come back
    ' when the number is typed again.
    <Fact>
    Public Sub CSPO_SavesNewOrderWithTwoLinesAndLoadsItBack()
        UseDatabase()
        Cleanup()
        SeedUsers()
        Dim f = OpenFromMenu(Of FenvoRix.CSPO)("NavCSPO")
        Ui.Run(Sub()
                   FillOrder(f)
                   Click(f, "BtnSave")
               End Sub)
        ' Save shows its completion message and writes the generated number back into TbxPONo,
        ' which is read next.
        Assert.Contains("Data Save Completed.", Messages())
        Dim po = Ui.Get(Function() Find(f, "TbxPONo").Text)
        ' The expected prefix matches PO followed by the two-digit year and month of the order
        ' date that FillOrder typed.
        Assert.StartsWith("PO2612", po)
        ' Both grid lines were saved as CS_PO_ITEM rows under the new number.
        Assert.Equal(2L, CLng(Sql("SELECT COUNT(*) FROM CS_PO_ITEM WHERE PO_NO = '" & po & "'")))
        Assert.Equal("Top/01/27", CStr(Sql("SELECT DELI_DATE FROM CS_PO WHERE PO_NO = '" & po & "'")))
        Ui.Run(Sub()
                   ' Typing the saved number and leaving the box reloads the header and both lines
                   ' from the database.
                   Type(f, "TbxPONo", po)
               End Sub)
        Assert.Equal(2, Ui.Get(Function() DirectCast(Field(f, "DataTable1"), DataTable).Rows.Count))
        Assert.Equal("T02SUP", Ui.Get(Function() Find(f, "CboSupplierCode").Text))
        ' A supplier P/O typed into the loaded order stays when its box is left.
        Ui.Run(Sub() Type(f, "TbxSupplierPO", "T02SPO1"))
        Assert.Equal("T02SPO1", Ui.Get(Function() Find(f, "TbxSupplierPO").Text))
        ' Leaving the supplier P/O box of a loaded order must neither reload the order nor drop
        ' its lines, so the grid still holds two rows.
        Assert.Equal(2, Ui.Get(Function() DirectCast(Field(f, "DataTable1"), DataTable).Rows.Count))
        ' A two-digit ship year gives the delivery periods of that year.
        Ui.Run(Sub()
                   ' The month is typed before the year, so that leaving the year box rebuilds the
                   ' delivery periods from both. Month 1 shows as Jan in the first item.
                   Type(f, "TbxShipmonth", "1")
                   Type(f, "TbxShipYear", "27")
               End Sub)
        Assert.Equal("Top/Jan/27", Ui.Get(Function() CStr(DirectCast(Find(f, "CboDeliveryDate"), DevExpress.XtraEditors.ComboBoxEdit).Properties.Items(0))))
        ' Closing the form also leaves the menu link free for the next test that opens CSPO.
        Ui.Run(Sub() f.Close())
        Cleanup()
    End Sub

    ' Without a supplier the order is not saved.
    <Fact>
    Public Sub CSPO_RefusesOrderWithoutSupplier()
        UseDatabase()
        Cleanup()
        SeedUsers()
        Dim f = OpenFromMenu(Of FenvoRix.CSPO)("NavCSPO")
        Ui.Run(Sub()
                   FillOrder(f)
                   ' Blanking only the supplier after FillOrder keeps every other header field
                   ' filled, so the refusal can come from the supplier alone.
                   Type(f, "CboSupplierCode", "")
                   Click(f, "BtnSave")
               End Sub)
        Assert.Contains("Please Fill [Supplier Code] before Add.", Messages())
        ' Checks that nothing was written under the test login: an order saved from this screen
        ' would carry T02USER with no customer or reference P/O.
        Assert.Equal(0L, CLng(Sql("SELECT COUNT(*) FROM CS_PO WHERE CUST_PO_NO IS NULL AND PO_REF_NO IS NULL AND USER_ID = 'T02USER'")))
        Ui.Run(Sub() f.Close())
        Cleanup()
    End Sub

    ' A P/O with no coil received is cancelled; one with a received coil is refused.
    <Theory>
    <InlineData(GetType(FenvoRix.CSPO), "NavCSPO")>
    <InlineData(GetType(FenvoRix.CSPO2), "NavCSPO2")>
    Public Sub CSPO_CancelsOrderUnlessCoilReceived(screen As Type, nav As String)
        ' Runs once for each P/O screen, because CSPO and CSPO2 keep the same cancel rule.
        UseDatabase()
        Cleanup()
        ' T02PO1 has no coil. T02PO2 gets coil T02MC1, whose IN_NO points at it, and that coil is
        ' what makes it count as received.
        Sql("INSERT INTO CS_PO (PO_NO, SUP_CODE, ORDER_DATE, CURRENCY_TYPE, VAT, TOTAL) VALUES ('T02PO1', 'T02SUP', '2026-12-14', '1', 0, 100), ('T02PO2', 'T02SUP', '2026-12-14', '1', 0, 100)")
        Sql("INSERT INTO CS_PO_ITEM (PO_NO, ITEM, MAT_CODE, SIZE) VALUES ('T02PO1', 1, 'T02MAT', '1.2X1219XCOIL'), ('T02PO2', 1, 'T02MAT', '1.2X1219XCOIL')")
        Sql("INSERT INTO CS_MOTHER_COIL (MAT_NO, IN_NO, LOT_NO, MAT_CODE, SIZE, IN_WT, REMAIN_WT) VALUES ('T02MC1', 'T02PO2', '1', 'T02MAT', '1.2X1219XCOIL', 5000, 5000)")
        SeedUsers()
        ' Set to Yes for the question the cancel asks, and put back to OK before the form is
        ' closed, so later tests start from OK.
        Ui.MessageAnswer = DialogResult.Yes
        Dim f = OpenFromMenu(screen, nav)
        Ui.Run(Sub()
                   Type(f, "TbxPONo", "T02PO1")
                   Click(f, "BtnCancel")
               End Sub)
        Assert.Contains("Data Cancelled.", Messages())
        ' Cancel marks both the header and its lines with * instead of deleting them.
        Assert.Equal("*", CStr(Sql("SELECT CANCEL_FLAG FROM CS_PO WHERE PO_NO = 'T02PO1'")))
        Assert.Equal("*", CStr(Sql("SELECT CANCEL_FLAG FROM CS_PO_ITEM WHERE PO_NO = 'T02PO1'")))
        Ui.Run(Sub()
                   Type(f, "TbxPONo", "T02PO2")
                   Click(f, "BtnCancel")
               End Sub)
        Assert.Contains("This P/O was already Received. Cannot Cancel.", Messages())
        ' The refused order keeps its NULL flag, which Sql returns as DBNull.
        Assert.IsType(Of DBNull)(Sql("SELECT CANCEL_FLAG FROM CS_PO WHERE PO_NO = 'T02PO2'"))
        Ui.MessageAnswer = DialogResult.OK
        Ui.Run(Sub() f.Close())
        Cleanup()
    End Sub

    ' A booking number is saved, found again by its number, and deleted.
    <Fact>
    Public Sub CSBN_SavesAndDeletesBookingNo()
        UseDatabase()
        Cleanup()
        Dim f = OpenFromMenu(Of FenvoRix.CSBN)("NavCSBN")
        Ui.Run(Sub()
                   Type(f, "TbxBank", "T02 BANK")
                   Type(f, "TbxBookNo", "T02BK1")
                   Type(f, "TbxAmount", "50000")
                   Type(f, "TbxBankRate", "33.25")
                   ' The currency is typed as text. That text is what the booking row stores and
                   ' what CSBP later compares with the P/O's currency.
                   Type(f, "CboType", "USD")
                   Type(f, "TbxMonth", "12")
                   Type(f, "TbxYear", "2026")
                   Click(f, "BtnSave")
               End Sub)
        Assert.Contains("Save Data Completed.", Messages())
        ' The rate typed as text comes back from the database as the decimal 33.25.
        Assert.Equal(33.25D, CDec(Sql("SELECT BOOK_RATE FROM CS_BOOKING_NO WHERE BOOK_NO = 'T02BK1'")))
        ' The booking list of a month (second page) shows it; no month is refused.
        Ui.Run(Sub()
                   ' The report inputs are on the second tab page, so that page is brought to the
                   ' front before typing.
                   DirectCast(Field(f, "XtraTabControl1"), DevExpress.XtraTab.XtraTabControl).SelectedTabPage = DirectCast(Field(f, "XtraTabPage2"), DevExpress.XtraTab.XtraTabPage)
                   Type(f, "TbxYearReport", "2026")
                   Click(f, "BtnView")
               End Sub)
        ' Only the year is filled, so View refuses with the month message and nothing else.
        Assert.Equal("Please Fill [MONTH] View Report.", Messages())
        Ui.Run(Sub()
                   Type(f, "TbxMonthReport", "12")
                   Click(f, "BtnView")
               End Sub)
        Assert.Equal("", Messages())
        ' The listed row for the month carries the amount saved above, read from DataTable1 by its
        ' booking number.
        Assert.Equal(50000D, Ui.Get(Function() CDec(DirectCast(Field(f, "DataTable1"), DataTable).Select("BOOK_NO = 'T02BK1'").Single()("AMOUNT"))))
        ' Back on the first page, where Delete acts on the booking still shown in the boxes.
        Ui.Run(Sub() DirectCast(Field(f, "XtraTabControl1"), DevExpress.XtraTab.XtraTabControl).SelectedTabPage = DirectCast(Field(f, "XtraTabPage1"), DevExpress.XtraTab.XtraTabPage))
        Ui.MessageAnswer = DialogResult.Yes
        Ui.Run(Sub() Click(f, "BtnDel"))
        ' OK is restored straight after the delete's question, before the refusal step below.
        Ui.MessageAnswer = DialogResult.OK
        Assert.Contains("Delete Data Completed.", Messages())
        Assert.Equal(0L, CLng(Sql("SELECT COUNT(*) FROM CS_BOOKING_NO WHERE BOOK_NO = 'T02BK1'")))
        Ui.Run(Sub()
                   ' With the bank blanked, Save is refused before anything is written.
                   Type(f, "TbxBank", "")
                   Click(f, "BtnSave")
               End Sub)
        Assert.Contains("Please Fill [BANK NAME] Before Save.", Messages())
        Ui.Run(Sub() f.Close())
        Cleanup()
    End Sub

    ' The month's book: coils brought forward, one in and one out during the month; the month is then locked,
    ' and the balance check of CSINC shows the book with no difference to the stock.
    <Fact>
    Public Sub CSINB_BooksMonthLocksItAndCSINCShowsBalance()
        UseDatabase()
        Cleanup()
        ' T02MC1 (5000) arrives before the period and T02MC2 (3000) arrives within it. Both are
        ' still wholly in stock.
        Sql("INSERT INTO CS_MOTHER_COIL (MAT_NO, IN_NO, MAT_CODE, MAT_SPEC, T, COMMODITY, IN_DATE, IN_WT, REMAIN_WT) VALUES " &
            "('T02MC1', 'T02PO1', 'T02MAT', 'T02SPEC', 1.2, 'S', '2091-02-10', 5000, 5000), ('T02MC2', 'T02PO1', 'T02MAT', 'T02SPEC', 1.2, 'S', '2091-03-05', 3000, 3000)")
        ' Brought forward and cut up during the month.
        Sql("INSERT INTO CS_MOTHER_COIL (MAT_NO, IN_NO, MAT_CODE, MAT_SPEC, T, COMMODITY, IN_DATE, IN_WT, REMAIN_WT, OUT_FLAG, OUT_DATE) VALUES " &
            "('T02MC3', 'T02PO1', 'T02MAT', 'T02SPEC', 1.2, 'S', '2091-02-11', 2000, 0, '*', '2091-03-20')")
        ' A pack cut in the month, of a material of its own spec.
        Sql("DELETE FROM CS_FINISH_GOODS WHERE PACK_NO LIKE 'T02%'")
        ' The material row maps the pack's MAT_CODE to its own spec, T02FGSPEC, which keeps the
        ' pack apart from the coil spec in both balance modes.
        Sql("DELETE FROM CS_MATERIAL WHERE MAT_CODE = 'T02FGM'")
        Sql("INSERT INTO CS_MATERIAL (MAT_CODE, MAT_SPEC) VALUES ('T02FGM', 'T02FGSPEC')")
        Sql("INSERT INTO CS_FINISH_GOODS (PACK_NO, MAT_CODE, T, COMMODITY, IN_DATE, IN_WT, REMAIN_WT) VALUES ('T02FG1', 'T02FGM', 1.2, 'S', '2091-03-06', 400, 400)")
        Dim f = OpenFromMenu(Of FenvoRix.CSINB)("NavCS_INB")
        Ui.Run(Sub()
                   ' The end date is still empty, so the first Process is refused.
                   Type(f, "TbxBDate", "01/03/2091")
                   Click(f, "BtnProcess")
               End Sub)
        Assert.Contains("Please Fill [End Date] before Save.", Messages())
        Ui.Run(Sub()
                   Type(f, "TbxEDate", "31/03/2091")
                   Click(f, "BtnProcess")
               End Sub)
        Assert.Contains("Process Complete", Messages())
        ' Processing locks the processed month in CS_PROCESS_LOCK.
        Assert.Equal("*", CStr(Sql("SELECT LOCK_FLAG FROM CS_PROCESS_LOCK WHERE YEAR = 2091 AND MONTH = 3")))
        ' The coil book balance is brought forward 7000 (5000 + 2000), plus 3000 in, minus 2000
        ' out, giving 8000.
        Assert.Equal(8000D, CDec(Sql("SELECT BAL_WT FROM CS_INVENTORY_BOOK WHERE BOOK_TYPE = 'MC' AND SPEC = 'T02SPEC' AND YEAR(BDATE) = 2091")))
        Ui.Run(Sub() f.Close())

        ' CSINC compares the book just written with the stock on hand for the same period.
        Dim c = OpenFromMenu(Of FenvoRix.CSINC)("NavCSINC")
        Ui.Run(Sub()
                   Type(c, "TbxBDate", "01/03/2091")
                   Type(c, "TbxEDate", "31/03/2091")
                   Click(c, "BtnSearch")
               End Sub)
        Assert.Equal("", Messages())
        Dim row = Ui.Get(Function() DirectCast(Field(c, "DataTable1"), DataTable).Select("SPEC = 'T02SPEC'").Single())
        ' Brought forward 7000 = T02MC1 5000 + T02MC3 2000. In 3000 = T02MC2. Out 2000 = T02MC3,
        ' cut up within the period.
        Assert.Equal(7000D, CDec(row("BF_WT")))
        Assert.Equal(3000D, CDec(row("IN_WT")))
        Assert.Equal(2000D, CDec(row("OUT_WT")))
        ' BALANCE is the difference between the book and the stock. The book's 8000 equals the
        ' 5000 + 3000 still remaining on T02MC1 and T02MC2, so it is 0.
        Assert.Equal(0D, CDec(row("BALANCE")))
        ' The finished goods' book beside their stock.
        Ui.Run(Sub()
                   ' Index 1 switches the check from coils to finished goods.
                   DirectCast(Find(c, "RadioGroup1"), DevExpress.XtraEditors.RadioGroup).SelectedIndex = 1
                   Click(c, "BtnSearch")
               End Sub)
        Assert.Equal("", Messages())
        Dim fg = Ui.Get(Function() DirectCast(Field(c, "DataTable1"), DataTable).Select("SPEC = 'T02FGSPEC'").Single())
        ' The pack came in within the period with 400 and is all still in stock, so in, book
        ' balance and difference are 400, 400 and 0.
        Assert.Equal({400D, 400D, 0D}, {CDec(fg("IN_WT")), CDec(fg("BAL_WT")), CDec(fg("BALANCE"))})
        ' In finished-goods mode the coil spec does not appear at all.
        Assert.Empty(Ui.Get(Function() DirectCast(Field(c, "DataTable1"), DataTable).Select("SPEC = 'T02SPEC'")))
        Ui.Run(Sub()
                   ' A blank begin date is refused.
                   Type(c, "TbxBDate", "")
                   Click(c, "BtnSearch")
               End Sub)
        Assert.Contains("Please Fill [Input BDate] before Check.", Messages())
        Ui.Run(Sub() c.Close())
        ' The pack and its material are in tables Cleanup does not touch, so they are removed
        ' here.
        Sql("DELETE FROM CS_FINISH_GOODS WHERE PACK_NO LIKE 'T02%'")
        Sql("DELETE FROM CS_MATERIAL WHERE MAT_CODE = 'T02FGM'")
        Cleanup()
    End Sub

    ' Answers the file dialog that the button opens with a new .xls file and returns the file's
    ' text, after the message the export shows.
    Private Shared Function ExportedText(f As Form, button As String, expectMessage As String) As String
        ' Checks the export message before returning, so callers only look for a key in the file
        ' text. The CSRM23 export passes an empty expected message because it shows none.
        Dim content = Ui.Exported(f, button)
        Assert.Equal(expectMessage, Messages())
        Return content
    End Function

    ' The stock list shows the coils in stock and leaves out a coil gone out.
    <Fact>
    Public Sub MTST_ListsMotherCoilsInStock()
        UseDatabase()
        Cleanup()
        ' T02MC3 has gone out (OUT_FLAG * and nothing remaining), so only T02MC1 and T02MC2 should
        ' be listed.
        Sql("INSERT INTO CS_MOTHER_COIL (MAT_NO, IN_NO, MAT_CODE, SIZE, IN_DATE, IN_WT, REMAIN_WT, REMAIN_QTY, OUT_FLAG) VALUES " &
            "('T02MC1', 'T02PO1', 'T02MAT', '1.2X1219XCOIL', '2026-12-01', 5000, 5000, 1, NULL), ('T02MC2', 'T02PO1', 'T02MAT', '1.2X1219XCOIL', '2026-12-01', 3000, 3000, 1, NULL), " &
            "('T02MC3', 'T02PO1', 'T02MAT', '1.2X1219XCOIL', '2026-12-01', 3000, 0, 0, '*')")
        Dim f = OpenFromMenu(Of FenvoRix.MTST)("NavMTST")
        Ui.Run(Sub()
                   ' Coils ticked and N for the finished-goods choice give the coil list.
                   DirectCast(Find(f, "ChkMC"), DevExpress.XtraEditors.CheckEdit).Checked = True
                   DirectCast(Find(f, "RdoFG"), DevExpress.XtraEditors.RadioGroup).EditValue = "N"
                   Click(f, "BtnSearch")
               End Sub)
        Assert.Equal("", Messages())
        ' Coils are listed under PALLETE_NO. The rows are sorted by it so the order of the
        ' comparison is fixed.
        Dim rows = Ui.Get(Function() DirectCast(Field(f, "DataTable1"), DataTable).Select("PALLETE_NO LIKE 'T02%'", "PALLETE_NO"))
        Assert.Equal({"T02MC1", "T02MC2"}, rows.Select(Function(r) CStr(r("PALLETE_NO"))).ToArray())
        ' IN_YEAR is filled from the year of the coils' IN_DATE.
        Assert.Equal(2026, CInt(rows(0)("IN_YEAR")))
        Assert.Contains("T02MC2", ExportedText(f, "BtnExport", "Export Completed."))
        Ui.Run(Sub() f.Close())
        Cleanup()
    End Sub

    ' The other kinds of stock: all finished goods, the customer's own (not cut here), the coils
    ' already partly cut, and the temp material.
    <Theory>
    <InlineData("0", False, "T02FG1 T02FG2")>
    <InlineData("1", False, "T02FG1")>
    <InlineData("2", False, "T02MC1")>
    <InlineData("N", True, "T02TM1")>
    Public Sub MTST_ListsStockOfTheChosenKind(kind As String, temp As Boolean, expected As String)
        UseDatabase()
        Cleanup()
        Sql("DELETE FROM CS_FINISH_GOODS WHERE PACK_NO LIKE 'T02%'")
        Sql("DELETE FROM CS_TEMP_MATERIAL WHERE TEMP_MAT_NO LIKE 'T02%'")
        ' T02MC1 is partly cut (2000 of 5000 left). T02MC2 is untouched.
        Sql("INSERT INTO CS_MOTHER_COIL (MAT_NO, MAT_CODE, IN_WT, REMAIN_WT, REMAIN_QTY) VALUES ('T02MC1', 'T02MAT', 5000, 2000, 1), ('T02MC2', 'T02MAT', 3000, 3000, 1)")
        ' T02FG1 has no mother coil (IN_MC NULL), T02FG2 has one, and T02FG3 has nothing left.
        Sql("INSERT INTO CS_FINISH_GOODS (PACK_NO, MAT_CODE, IN_MC, IN_WT, REMAIN_WT, REMAIN_QTY) VALUES ('T02FG1', 'T02MAT', NULL, 500, 500, 10), ('T02FG2', 'T02MAT', 'T02MC', 400, 400, 8), ('T02FG3', 'T02MAT', 'T02MC', 400, 0, 0)")
        ' T02TM2 has nothing left, so only T02TM1 can be listed.
        Sql("INSERT INTO CS_TEMP_MATERIAL (TEMP_MAT_NO, MAT_CODE, REMAIN_WT, REMAIN_QTY) VALUES ('T02TM1', 'T02MAT', 800, 1), ('T02TM2', 'T02MAT', 0, 0)")
        ' Try/Finally removes the finished-goods and temp rows, which Cleanup does not delete,
        ' even when an assertion fails.
        Try
            Dim f = OpenFromMenu(Of FenvoRix.MTST)("NavMTST")
            Ui.Run(Sub()
                       ' With coils unticked, the choice comes from RdoFG and ChkTemp. 0 lists all
                       ' packs in stock (T02FG1, T02FG2). 1 lists only the pack without a mother
                       ' coil (T02FG1). 2 lists the partly cut coils (T02MC1). N with ChkTemp
                       ' lists the temp material in stock (T02TM1).
                       DirectCast(Find(f, "ChkMC"), DevExpress.XtraEditors.CheckEdit).Checked = False
                       DirectCast(Find(f, "ChkTemp"), DevExpress.XtraEditors.CheckEdit).Checked = temp
                       DirectCast(Find(f, "RdoFG"), DevExpress.XtraEditors.RadioGroup).EditValue = kind
                       Click(f, "BtnSearch")
                   End Sub)
            Assert.Equal("", Messages())
            ' The keys are joined with spaces in PALLETE_NO order, so one assertion compares them
            ' with the expected text.
            Assert.Equal(expected, Ui.Get(Function() String.Join(" ", DirectCast(Field(f, "DataTable1"), DataTable).Select("PALLETE_NO LIKE 'T02%'", "PALLETE_NO").Select(Function(r) CStr(r("PALLETE_NO"))))))
            Ui.Run(Sub() f.Close())
        Finally
            Sql("DELETE FROM CS_FINISH_GOODS WHERE PACK_NO LIKE 'T02%'")
            Sql("DELETE FROM CS_TEMP_MATERIAL WHERE TEMP_MAT_NO LIKE 'T02%'")
            Cleanup()
        End Try
    End Sub

    ' The P/O list of a period shows each line with what was received and the balance; no from date
    ' is refused.
    <Fact>
    Public Sub CSRM45_ListsOrderLinesWithBalance()
        UseDatabase()
        Cleanup()
        Sql("INSERT INTO CS_PO (PO_NO, SUP_CODE, ORDER_DATE, CURRENCY_TYPE) VALUES ('T02PO1', 'T02SUP', '2091-05-02', '1')")
        Sql("INSERT INTO CS_PO_ITEM (PO_NO, ITEM, MAT_CODE, SIZE, PO_QTY, PO_WT, PRICE, PO_AMT) VALUES ('T02PO1', 1, 'T02MAT', '1.2X1219XCOIL', 3, 15000, 800, 12000), ('T02PO1', 2, 'T02MAT', '2.0X914XCOIL', 1, 4000, 800, 3200)")
        Sql("INSERT INTO CS_MOTHER_COIL (MAT_NO, IN_NO, LOT_NO, MAT_CODE, SIZE, IN_QTY, IN_WT, REMAIN_WT) VALUES ('T02MC1', 'T02PO1', '1', 'T02MAT', '1.2X1219XCOIL', 1, 5000, 5000)")
        Dim f = OpenFromMenu(Of FenvoRix.CSRM45)("NavCSRM45")
        Ui.Run(Sub()
                   Type(f, "TbxFromDate", "01/05/2091")
                   Type(f, "TbxToDate", "31/05/2091")
                   Click(f, "BtnView")
               End Sub)
        Assert.Equal("", Messages())
        Dim rows = Ui.Get(Function() DirectCast(Field(f, "DataTable1"), DataTable).Select("PO_NO = 'T02PO1'", "PO_ITEM"))
        Assert.Equal(2, rows.Length)
        Assert.Equal(10000D, CDec(rows(0)("BALANCE_WT")))
        Assert.Equal(2, CInt(rows(0)("BALANCE_QTY")))
        Assert.Equal(12000D, CDec(rows(0)("AMT_USD")))
        Assert.Contains("T02PO1", ExportedText(f, "BtnExcel", "Export Completed."))
        Ui.Run(Sub()
                   ' Clearing the from date makes View refuse.
                   Type(f, "TbxFromDate", "")
                   Click(f, "BtnView")
               End Sub)
        Assert.Contains("PLEASE INPUT FROM DATE", Messages())
        Ui.Run(Sub() f.Close())
        Cleanup()
    End Sub

    ' The approver sees an order within his limit (not one over it), approves it, and takes the
    ' approval back.
    <Fact>
    Public Sub CSPOAP_ApprovesOrderWithinLimit()
        UseDatabase()
        Cleanup()
        ' The login user's APPROVE_ID names the approver whose limits apply.
        Sql("INSERT INTO CS_USER (ID, NAME, APPROVE_ID) VALUES ('T02USER', 'T02 USER', 'T02APP')")
        ' One limit per currency: 100000, 5000 for USD, and 500000.
        Sql("INSERT INTO CS_APPROVE_USER (USER_ID, NAME, DISABLE_FLAG, MAX_APPROVE_AMOUNT, MAX_APPROVE_AMOUNT_USD, MAX_APPROVE_AMOUNT_JPY) VALUES ('T02APP', 'T02 APPROVER', 'N', 100000, 5000, 500000)")
        ' The totals 1200 and 9000 fall on either side of the 5000 limit. CURDATE dates the orders
        ' today, so they are among what the screen loads when it opens.
        Sql("INSERT INTO CS_PO (PO_NO, SUP_CODE, ORDER_DATE, CURRENCY_TYPE, TOTAL) VALUES ('T02PO1', 'T02SUP', CURDATE(), '1', 1200), ('T02PO2', 'T02SUP', CURDATE(), '1', 9000)")
        Sql("INSERT INTO CS_PO_ITEM (PO_NO, ITEM, MAT_CODE, SIZE) VALUES ('T02PO1', 1, 'T02MAT', '1.2X1219XCOIL'), ('T02PO2', 1, 'T02MAT', '1.2X1219XCOIL')")
        Dim f = OpenFromMenu(Of FenvoRix.CSPOAP)("NavCSPOAP")
        Ui.Run(Sub()
                   ' The grid is already filled when the screen opens, so APPROVE_ABLE is read
                   ' without a search.
                   Dim dt = DirectCast(Field(f, "DataTable1"), DataTable)
                   Dim row = dt.Select("PO_NO = 'T02PO1'").Single()
                   Assert.Equal("Y", CStr(row("APPROVE_ABLE")))
                   ' Over the approver's limit of 5,000 USD.
                   Dim other = dt.Select("PO_NO = 'T02PO2'").Single()
                   Assert.Equal("N", CStr(other("APPROVE_ABLE")))
                   ' The user clicks the order's row in the grid.
                   f.Activate()
                   Find(f, "GridControl1").Focus()
                   Dim view = DirectCast(Field(f, "GridView1"), DevExpress.XtraGrid.Views.Grid.GridView)
                   view.FocusedRowHandle = dt.Rows.IndexOf(other)
                   ' The over-limit row hides the approve button.
                   Assert.False(Find(f, "BtnApprove").Visible)
                   view.FocusedRowHandle = dt.Rows.IndexOf(row)
                   Click(f, "BtnApprove")
               End Sub)
        ' The confirmation question is among the captured messages, and the approval is written.
        Assert.Contains("ARE YOU CONFIRM ?", Messages())
        Assert.Equal("*", CStr(Sql("SELECT APPROVE_FLAG FROM CS_PO WHERE PO_NO = 'T02PO1'")))
        ' The stored approving user is the login set in UseDatabase, while the screen shows the
        ' approver's name.
        Assert.Equal("T02USER", CStr(Sql("SELECT APPROVE_USER_ID FROM CS_PO WHERE PO_NO = 'T02PO1'")))
        Assert.Equal("T02 APPROVER", Ui.Get(Function() Find(f, "TbxApproveBy").Text))
        ' The approval is taken back.
        Ui.Run(Sub() Click(f, "BtnCancel"))
        ' Taking the approval back shows no message and returns the flag to NULL.
        Assert.Equal("", Messages())
        Assert.IsType(Of DBNull)(Sql("SELECT APPROVE_FLAG FROM CS_PO WHERE PO_NO = 'T02PO1'"))
        ' With the approval gone, the order can be approved again, so the button shows.
        Assert.True(Ui.Get(Function() Find(f, "BtnApprove").Visible))
        Ui.Run(Sub() f.Close())
        Cleanup()
    End Sub

    ' A P/O is booked against a booking number of its currency, shown again when the P/O is typed,
    ' and cancelled; a number of another currency is refused.
    <Fact>
    Public Sub CSBP_BooksOrderAndCancelsIt()
        UseDatabase()
        Cleanup()
        ' T02BK1 is a USD booking at 33.5. T02BK2 is a JPY booking.
        Sql("INSERT INTO CS_BOOKING_NO (BANK, BOOK_NO, BOOK_RATE, AMOUNT, CURRENCY_TYPE, MONTH, YEAR) VALUES ('T02 BANK', 'T02BK1', 33.5, 50000, 'USD', 1, 2027), ('T02 BANK', 'T02BK2', 0.25, 900000, 'JPY', 1, 2027)")
        Sql("INSERT INTO CS_PO (PO_NO, SUP_CODE, ORDER_DATE, CURRENCY_TYPE, TOTAL) VALUES ('T02PO1', 'T02SUP', '2026-12-14', '1', 10000)")
        Sql("INSERT INTO CS_PO_ITEM (PO_NO, ITEM, MAT_CODE, SIZE, PO_QTY, PO_WT, PRICE, PO_AMT) VALUES ('T02PO1', 1, 'T02MAT', '1.2X1219XCOIL', 1, 12500, 800, 10000)")
        Dim f = OpenFromMenu(Of FenvoRix.CSBP)("NavCSBP")
        Ui.Run(Sub()
                   Type(f, "TbxPONo", "T02PO1")
                   Type(f, "TbxBookDate", "14/12/2026")
                   Type(f, "TbxPaymentMonth", "1")
                   Type(f, "TbxPaymentYear", "2027")
                   Type(f, "CboType", "USD")
                   Type(f, "TbxAmount", "10000")
                   ' Leaving the book number box checks the number's currency against CboType.
                   ' T02BK2 is JPY, so it is refused at once.
                   Type(f, "TbxBookNo", "T02BK2")
               End Sub)
        Assert.Contains("CURRENCY TYPE NOT MATCH.", Messages())
        ' Save is refused as well while the mismatched number stays in the box.
        Ui.Run(Sub() Click(f, "BtnSave"))
        Assert.Contains("Please Check [CURRENCY TYPE] before Save.", Messages())
        Ui.Run(Sub()
                   Type(f, "TbxBookNo", "T02BK1")
                   ' An explicit book amount of 9000 is saved as typed.
                   Type(f, "TbxBookAmount", "9000")
                   Click(f, "BtnSave")
               End Sub)
        Assert.Contains("Data Save Completed.", Messages())
        ' The exchange rate saved is the booking number's rate, 33.5, not one typed on this
        ' screen.
        Assert.Equal(33.5D, CDec(Sql("SELECT EXC_RATE FROM CS_BOOK_PO WHERE BOOK_PO = 'T02PO1' AND BOOK_NO = 'T02BK1'")))
        Assert.Equal(9000D, CDec(Sql("SELECT BOOK_AMOUNT FROM CS_BOOK_PO WHERE BOOK_PO = 'T02PO1'")))
        Ui.Run(Sub()
                   ' Clear empties the screen, so the reload below shows that the booking is read
                   ' from the database.
                   Click(f, "BtnClear")
                   Type(f, "TbxPONo", "T02PO1")
               End Sub)
        Assert.Equal("T02BK1", Ui.Get(Function() Find(f, "TbxBookNo").Text))
        ' Yes while the cancel asks its question, and OK again straight after.
        Ui.MessageAnswer = DialogResult.Yes
        Ui.Run(Sub() Click(f, "BtnCancel"))
        Ui.MessageAnswer = DialogResult.OK
        Assert.Contains("Data Cancel Completed.", Messages())
        Assert.Equal(0L, CLng(Sql("SELECT COUNT(*) FROM CS_BOOK_PO WHERE BOOK_PO = 'T02PO1'")))
        ' With the book amount left blank, 90 percent of the amount is booked.
        Ui.Run(Sub()
                   Type(f, "TbxPONo", "T02PO1")
                   Type(f, "TbxPaymentMonth", "1")
                   Type(f, "TbxPaymentYear", "2027")
                   Type(f, "CboType", "USD")
                   Type(f, "TbxAmount", "10000")
                   Type(f, "TbxBookNo", "T02BK1")
                   ' TbxBookAmount is not typed in this round, so the saved 9000 comes from the
                   ' amount 10000 alone.
                   Click(f, "BtnSave")
               End Sub)
        Assert.Contains("Data Save Completed.", Messages())
        Assert.Equal(9000D, CDec(Sql("SELECT BOOK_AMOUNT FROM CS_BOOK_PO WHERE BOOK_PO = 'T02PO1'")))
        Ui.Run(Sub() f.Close())
        Cleanup()
    End Sub

    ' An invoice number is changed on the received coils and the P/O costs; no new number is refused.
    <Fact>
    Public Sub RF013_ChangesInvoiceNo()
        UseDatabase()
        Cleanup()
        Sql("INSERT INTO CS_PO (PO_NO, SUP_CODE, ORDER_DATE) VALUES ('T02PO1', 'T02SUP', '2026-12-14')")
        Sql("INSERT INTO CS_PO_ITEM (PO_NO, ITEM, MAT_CODE, SIZE, PO_QTY, PO_WT) VALUES ('T02PO1', 1, 'T02MAT', '1.2X1219XCOIL', 2, 10000)")
        Sql("INSERT INTO CS_MOTHER_COIL (MAT_NO, IN_NO, LOT_NO, MAT_CODE, SIZE, CONTRACT_NO, IN_QTY, IN_WT, REMAIN_WT) VALUES " &
            "('T02MC1', 'T02PO1', '1', 'T02MAT', '1.2X1219XCOIL', 'T02INV1', 1, 5000, 5000), ('T02MC2', 'T02PO1', '1', 'T02MAT', '1.2X1219XCOIL', 'T02INV1', 1, 5000, 5000)")
        ' The purchase row carries the invoice date that the screen shows once the old invoice
        ' number is typed.
        Sql("INSERT INTO CS_PO_ITEM_PURCHASE (PO_NO, MAT_CODE, SIZE, INVOICE_NO, INVOICE_DATE) VALUES ('T02PO1', 'T02MAT', '1.2X1219XCOIL', 'T02INV1', '2026-12-10')")
        Dim f = OpenFromMenu(Of FenvoRix.RF013)("NavRF013")
        Ui.Run(Sub()
                   ' Leaving the invoice box loads the invoice. Save is refused while the new
                   ' number is empty.
                   Type(f, "TbxInvoiceNo", "T02INV1")
                   Click(f, "BtnSave")
               End Sub)
        Assert.Contains("Please Fill [New Invoice No.] before Save.", Messages())
        ' The invoice date is shown in day/month/year order.
        Assert.Equal("10/12/2026", Ui.Get(Function() Find(f, "TbxInvoiceDate").Text))
        Ui.Run(Sub()
                   Type(f, "TbxNewInvoiceNo", "T02INV2")
                   Click(f, "BtnSave")
               End Sub)
        Assert.Contains("Data Save Completed.", Messages())
        ' Both coils of the invoice and its one purchase row now carry the new number.
        Assert.Equal(2L, CLng(Sql("SELECT COUNT(*) FROM CS_MOTHER_COIL WHERE CONTRACT_NO = 'T02INV2'")))
        Assert.Equal(1L, CLng(Sql("SELECT COUNT(*) FROM CS_PO_ITEM_PURCHASE WHERE INVOICE_NO = 'T02INV2'")))
        Ui.Run(Sub() f.Close())
        Cleanup()
    End Sub

    ' Sales close a received P/O of the month; it shows closed when listed again.
    <Fact>
    Public Sub CSPO_SALE_CLOSE_ClosesOrderForSales()
        UseDatabase()
        Cleanup()
        Sql("INSERT INTO CS_PO (PO_NO, SUP_CODE, ORDER_DATE, CUST_PO_NO) VALUES ('T02PO1', 'T02SUP', '2091-06-03', 'T02CPO')")
        Sql("INSERT INTO CS_PO_ITEM (PO_NO, ITEM, MAT_CODE, SPEC, SIZE, PO_QTY, PO_WT) VALUES ('T02PO1', 1, 'T02MAT', 'SPCC', '1.2X1219XCOIL', 1, 5000)")
        ' IN_FLAG * marks the coil as received, which makes the order one of the month's received
        ' P/Os.
        Sql("INSERT INTO CS_MOTHER_COIL (MAT_NO, IN_NO, LOT_NO, MAT_CODE, SIZE, IN_FLAG, IN_QTY, IN_WT, REMAIN_WT) VALUES ('T02MC1', 'T02PO1', '1', 'T02MAT', '1.2X1219XCOIL', '*', 1, 5000, 5000)")
        Dim f = OpenFromMenu(Of FenvoRix.CSPO_SALE_CLOSE)("NavCSPO_SALE_CLOSE")
        Ui.Run(Sub()
                   Type(f, "TbxYear", "2091")
                   Type(f, "TbxMonth", "6")
                   Click(f, "BtnView")
               End Sub)
        Assert.Equal("", Messages())
        Ui.Run(Sub()
                   ' SET_FLAG * is the tick on the grid row. Save writes it to the P/O lines as
                   ' SALE_CLOSE_FLAG.
                   DirectCast(Field(f, "DataTable1"), DataTable).Select("PO_NO = 'T02PO1'").Single()("SET_FLAG") = "*"
                   Click(f, "BtnSave")
               End Sub)
        Assert.Contains("Save Data Completed.", Messages())
        Assert.Equal("*", CStr(Sql("SELECT SALE_CLOSE_FLAG FROM CS_PO_ITEM WHERE PO_NO = 'T02PO1'")))
        ' Listing again reads the flag back from the database.
        Ui.Run(Sub() Click(f, "BtnView"))
        Assert.Equal("*", Ui.Get(Function() CStr(DirectCast(Field(f, "DataTable1"), DataTable).Select("PO_NO = 'T02PO1'").Single()("SALE_CLOSE_FLAG"))))
        ' The P/O view of the month: ticked, only lines still open; unticked, the closed line too,
        ' which goes to Excel.
        Ui.Run(Sub()
                   DirectCast(Field(f, "XtraTabControl1"), DevExpress.XtraTab.XtraTabControl).SelectedTabPage = DirectCast(Field(f, "XtraTabPage2"), DevExpress.XtraTab.XtraTabPage)
                   DirectCast(Find(f, "ChkClose"), DevExpress.XtraEditors.CheckEdit).Checked = True
                   Click(f, "BtnViewPOClose")
               End Sub)
        ' The message of this view is drained without a check, so the checks that follow start
        ' clean.
        Messages()
        ' With ChkClose ticked, the closed line is left out.
        Assert.Empty(Ui.Get(Function() DirectCast(Field(f, "DataTable2"), DataTable).Select("PO_NO = 'T02PO1'")))
        Ui.Run(Sub()
                   DirectCast(Find(f, "ChkClose"), DevExpress.XtraEditors.CheckEdit).Checked = False
                   Click(f, "BtnViewPOClose")
               End Sub)
        Assert.Equal("*", Ui.Get(Function() CStr(DirectCast(Field(f, "DataTable2"), DataTable).Select("PO_NO = 'T02PO1'").Single()("CLOSE_FLAG"))))
        ' The customer P/O number is what the export file is checked for.
        Assert.Contains("T02CPO", ExportedText(f, "BtnExcel", "Export Completed."))
        Ui.Run(Sub() f.Close())
        Cleanup()
    End Sub

    ' An invoice of a P/O is booked against a booking number, shown again when the invoice is typed,
    ' and cancelled; an invoice no coil came with is refused.
    <Fact>
    Public Sub CSBI_BooksInvoiceAndCancelsIt()
        UseDatabase()
        Cleanup()
        Sql("INSERT INTO CS_BOOKING_NO (BANK, BOOK_NO, BOOK_RATE, AMOUNT, CURRENCY_TYPE, MONTH, YEAR) VALUES ('T02 BANK', 'T02BK1', 33.5, 50000, 'USD', 1, 2027)")
        Sql("INSERT INTO CS_PO (PO_NO, SUP_CODE, ORDER_DATE, CURRENCY_TYPE, TOTAL) VALUES ('T02PO1', 'T02SUP', '2026-12-14', '1', 10000)")
        Sql("INSERT INTO CS_PO_ITEM (PO_NO, ITEM, MAT_CODE, SIZE, PO_QTY, PO_WT, PRICE, PO_AMT) VALUES ('T02PO1', 1, 'T02MAT', '1.2X1219XCOIL', 1, 12500, 800, 10000)")
        ' The coil records invoice T02INV1 as its CONTRACT_NO, and that is how the screen finds
        ' the invoices of the P/O.
        Sql("INSERT INTO CS_MOTHER_COIL (MAT_NO, IN_NO, LOT_NO, MAT_CODE, SIZE, CONTRACT_NO, IN_QTY, IN_WT, REMAIN_WT) VALUES ('T02MC1', 'T02PO1', '1', 'T02MAT', '1.2X1219XCOIL', 'T02INV1', 1, 5000, 5000)")
        Dim f = OpenFromMenu(Of FenvoRix.CSBI)("NavCSBI")
        Ui.Run(Sub()
                   Type(f, "TbxPONo", "T02PO1")
                   ' T02INV9 matches no coil of the P/O, so leaving the box refuses it.
                   Type(f, "TbxInvoice", "T02INV9")
               End Sub)
        Assert.Contains("This [Invoice No.] not Found.", Messages())
        Ui.Run(Sub()
                   Type(f, "TbxInvoice", "T02INV1")
                   Type(f, "TbxBookDate", "14/12/2026")
                   Type(f, "TbxPaymentMonth", "1")
                   Type(f, "TbxPaymentYear", "2027")
                   Type(f, "CboType", "USD")
                   ' The amount is typed with a thousands separator and decimals, and it is stored
                   ' as 4000.
                   Type(f, "TbxAmount", "4,000.00")
                   Type(f, "TbxBookNo", "T02BK1")
                   Click(f, "BtnSave")
               End Sub)
        Assert.Contains("Data Save Completed.", Messages())
        Assert.Equal(4000D, CDec(Sql("SELECT BOOK_AMOUNT FROM CS_BOOK_INV WHERE BOOK_PO = 'T02PO1' AND BOOK_INV = 'T02INV1' AND BOOK_NO = 'T02BK1'")))
        Ui.Run(Sub()
                   Type(f, "TbxPONo", "T02PO1")
                   Type(f, "TbxInvoice", "T02INV1")
               End Sub)
        ' Typing the P/O and invoice again fills in the booking's number and date.
        Assert.Equal("T02BK1", Ui.Get(Function() Find(f, "TbxBookNo").Text))
        Assert.Equal("14/12/2026", Ui.Get(Function() Find(f, "TbxBookDate").Text))
        Ui.Run(Sub() Click(f, "BtnCancel"))
        ' Cancel reports with the save message and deletes the booking row.
        Assert.Contains("Data Save Completed.", Messages())
        Assert.Equal(0L, CLng(Sql("SELECT COUNT(*) FROM CS_BOOK_INV WHERE BOOK_PO = 'T02PO1'")))
        Ui.Run(Sub() f.Close())
        Cleanup()
    End Sub

    ' The costs of a received invoice are saved per P/O line and the closed line is closed on the
    ' P/O; no payment date is refused.
    <Fact>
    Public Sub CSPO_CLOSE_SavesInvoiceCostsAndClosesLine()
        UseDatabase()
        Cleanup()
        Sql("INSERT INTO CS_PO (PO_NO, SUP_CODE, ORDER_DATE) VALUES ('T02PO1', 'T02SUP', '2026-12-14')")
        Sql("INSERT INTO CS_PO_ITEM (PO_NO, ITEM, MAT_CODE, SPEC, SIZE, PO_QTY, PO_WT, PRICE, PO_AMT) VALUES ('T02PO1', 1, 'T02MAT', 'SPCC', '1.2X1219XCOIL', 2, 10000, 800, 8000), ('T02PO1', 2, 'T02MAT', 'SPCC', '2.0X914XCOIL', 1, 4000, 800, 3200)")
        Sql("INSERT INTO CS_MOTHER_COIL (MAT_NO, IN_NO, LOT_NO, MAT_CODE, SIZE, CONTRACT_NO, IN_FLAG, IN_QTY, IN_WT, REMAIN_WT) VALUES " &
            "('T02MC1', 'T02PO1', '1', 'T02MAT', '1.2X1219XCOIL', 'T02INV1', '*', 1, 5000, 5000), ('T02MC2', 'T02PO1', '1', 'T02MAT', '1.2X1219XCOIL', 'T02INV1', '*', 1, 5000, 5000), " &
            "('T02MC3', 'T02PO1', '2', 'T02MAT', '2.0X914XCOIL', 'T02INV1', '*', 1, 4000, 4000)")
        Dim f = OpenFromMenu(Of FenvoRix.CSPO_CLOSE)("NavCSPO_CLOSE")
        Ui.Run(Sub()
                   Type(f, "TbxInvoiceNo", "T02INV1")
                   ' The invoice number and date are filled but the payment date is not, so Save
                   ' is refused.
                   Type(f, "TbxInvoiceDate", "10/12/2026")
                   Click(f, "BtnSave")
               End Sub)
        Assert.Contains("Please Fill [Payment Date] before Save.", Messages())
        Ui.Run(Sub()
                   ' The invoice date is typed again before the payment date, and the grid is then
                   ' filled with one row for each delivered size.
                   Type(f, "TbxInvoiceDate", "10/12/2026")
                   Type(f, "TbxPaymentDate", "10/01/2027")
                   Dim dt = DirectCast(Field(f, "DataTable1"), DataTable)
                   ' One row for each delivered size, two here.
                   Assert.Equal(2, dt.Rows.Count)
                   For Each r As DataRow In dt.Rows
                       ' The seller rate, currency and book rate are set on every row, as a user
                       ' would set them in the grid.
                       r("SELLER_RATE") = 33.1
                       r("CURRENCY_TYPE") = "1"
                       r("BOOK_RATE1") = 33
                   Next
                   dt.Select("SIZE = '1.2X1219XCOIL'").Single()("CLOSE_FLAG") = "*"
                   ' Cal. Avg. spreads the booked amount and the duty by delivered weight (10000 : 4000).
                   Type(f, "TbxCalBookAmount", "14000")
                   Type(f, "TbxCalImprtDuty", "1400")
                   ' Spreading 14000 by weight gives 14000 x 10000 / 14000 = 10000 and 4000
                   ' booked. The duty spreads to 1400 x 10000 / 14000 = 1000 and 400.
                   Click(f, "BtnCalAvg")
                   Dim first = dt.Select("SIZE = '1.2X1219XCOIL'").Single()
                   ' TOTAL_PURCHASE 330000 equals the booked 10000 at book rate 33. STOCK_RATE
                   ' equals the seller rate 33.1.
                   Assert.Equal({10000D, 1000D, 330000D, 33.1D}, {CDec(first("BOOK_AMT1")), CDec(first("IMPORT_DUTY")), CDec(first("TOTAL_PURCHASE")), CDec(first("STOCK_RATE"))})
                   Assert.Equal(4000D, CDec(dt.Select("SIZE = '2.0X914XCOIL'").Single()("BOOK_AMT1")))
                   Click(f, "BtnSave")
               End Sub)
        Assert.Contains("Data Save Completed.", Messages())
        Assert.Equal(33.1D, CDec(Sql("SELECT STOCK_RATE FROM CS_PO_ITEM_PURCHASE WHERE PO_NO = 'T02PO1' AND SIZE = '1.2X1219XCOIL'")))
        Assert.Equal(400D, CDec(Sql("SELECT IMPORT_DUTY FROM CS_PO_ITEM_PURCHASE WHERE PO_NO = 'T02PO1' AND SIZE = '2.0X914XCOIL'")))
        Assert.Equal(10000D, CDec(Sql("SELECT DELIVERY_WT FROM CS_PO_ITEM_PURCHASE WHERE PO_NO = 'T02PO1' AND SIZE = '1.2X1219XCOIL' AND INVOICE_NO = 'T02INV1'")))
        Assert.Equal(33.1D, CDec(Sql("SELECT SELLER_RATE FROM CS_PO_ITEM_PURCHASE WHERE PO_NO = 'T02PO1' AND SIZE = '2.0X914XCOIL'")))
        Assert.Equal("*", CStr(Sql("SELECT CLOSE_FLAG FROM CS_PO_ITEM WHERE PO_NO = 'T02PO1' AND ITEM = 1")))
        Assert.IsType(Of DBNull)(Sql("SELECT CLOSE_FLAG FROM CS_PO_ITEM WHERE PO_NO = 'T02PO1' AND ITEM = 2"))
        ' The report of the invoice of the focused line, on the second page.
        Ui.Run(Sub()
                   DirectCast(Field(f, "XtraTabControl1"), DevExpress.XtraTab.XtraTabControl).SelectedTabPage = DirectCast(Field(f, "XtraTabPage2"), DevExpress.XtraTab.XtraTabPage)
                   Click(f, "BtnView")
               End Sub)
        ' ReportViewerMini1 holds an inner CrystalReportViewer1, read through reflection. Its Text
        ' is checked for the report name and the invoice parameter.
        Dim mini As Object = Ui.Get(Function() Field(f, "ReportViewerMini1"))
        Dim page = Ui.Get(Function() CStr(mini.GetType().GetProperty("CrystalReportViewer1", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(mini).Text))
        Assert.Contains("CS_MAT_PO_Report", page)
        Assert.Contains("INVOICE_NO = T02INV1", page)
        ' The closed P/O lines (box unticked) list the closed line only, and go to Excel.
        Ui.Run(Sub()
                   ' The closed-lines view is on TabPage3.
                   DirectCast(Field(f, "XtraTabControl1"), DevExpress.XtraTab.XtraTabControl).SelectedTabPage = DirectCast(Field(f, "TabPage3"), DevExpress.XtraTab.XtraTabPage)
                   DirectCast(Find(f, "ChkClose"), DevExpress.XtraEditors.CheckEdit).Checked = False
                   Click(f, "BtnViewPOClose")
               End Sub)
        ' Only item 1 was closed, so it alone is listed.
        Assert.Equal({"1"}, Ui.Get(Function() DirectCast(Field(f, "DataTable2"), DataTable).Select("PO_NO = 'T02PO1'").Select(Function(r) r("ITEM").ToString()).ToArray()))
        Assert.Contains("T02PO1", ExportedText(f, "BtnExcel", "Export Completed."))
        Ui.Run(Sub() f.Close())
        Cleanup()
    End Sub

    ' P/O lines are added from the line boxes (amount = weight x price, by KGS), a line without its
    ' weight is refused, and deleting a line renumbers the others; the total follows.
    <Fact>
    Public Sub CSPO_AddsAndDeletesLinesFromTheLineBoxes()
        UseDatabase()
        Cleanup()
        ' The maker is deleted first as well, because Cleanup does not cover CS_MAKER.
        Sql("DELETE FROM CS_MAKER WHERE MAKER_CODE = 'T02MK'")
        Sql("INSERT INTO CS_MAKER (MAKER_CODE, MAKER_NAME) VALUES ('T02MK', 'T02 MILL')")
        SeedUsers()
        Dim f = OpenFromMenu(Of FenvoRix.CSPO)("NavCSPO")
        ' The user clicks into the line boxes first (leaving the P/O number box, which clears the screen).
        Dim addLine = Sub(size As String, wt As String)
                          Find(f, "GtbxMill").Focus()
                          ' GtbxMill takes the maker code seeded above.
                          Type(f, "GtbxMill", "T02MK")
                          Type(f, "GTbxSpec", "SPCC")
                          Type(f, "GTbxMatCode", "T02MAT")
                          Type(f, "GTbxSize", size)
                          Type(f, "GTbxQty", "2")
                          ' Here the unit price is typed per kilogram, so the amount is weight x
                          ' price: 10000 x 0.8 = 8000.
                          Type(f, "GTbxUnitPrice", "0.8")
                          Type(f, "GTbxWt", wt)
                          Click(f, "BtnAdd")
                      End Sub
        ' Gives each line as its item, size and amount rounded to whole units, joined with " | ",
        ' so one assertion checks numbering, order and amounts together.
        Dim lines = Function() String.Join(" | ", DirectCast(Field(f, "DataTable1"), DataTable).Rows.Cast(Of DataRow)().Select(Function(r) r("ITEM") & " " & r("SIZE") & " " & CDec(r("AMOUNT")).ToString("0")))
        Try
            ' With an empty weight, Add refuses and no line is added.
            Ui.Run(Sub() addLine("1.2X1219XCOIL", ""))
            Assert.Equal("Please Fill [Wt] before Add.", Messages())
            Ui.Run(Sub()
                       ' The other line boxes still hold the first line's values, so typing only
                       ' the weight completes it.
                       Type(f, "GTbxWt", "10000")
                       Click(f, "BtnAdd")
                       addLine("2.0X914XCOIL", "5000")
                   End Sub)
            Assert.Equal("", Messages())
            ' The second line is 5000 x 0.8 = 4000. The items are numbered 1 and 2 in the order
            ' they were added.
            Assert.Equal("1 1.2X1219XCOIL 8000 | 2 2.0X914XCOIL 4000", Ui.Get(lines))
            ' The total is 8000 + 4000 = 12000.
            Assert.Equal(12000D, Ui.Get(Function() CDec(DirectCast(Find(f, "TbxTotalAmount"), DevExpress.XtraEditors.TextEdit).EditValue)))
            Ui.Run(Sub()
                       ' Row 0 is focused so that Delete removes the first line.
                       DirectCast(DirectCast(Field(f, "GridView1"), Object), DevExpress.XtraGrid.Views.Grid.GridView).FocusedRowHandle = 0
                       Click(f, "BtnDel")
                   End Sub)
            ' The remaining line is renumbered from 2 to 1, and the total drops to its 4000.
            Assert.Equal("1 2.0X914XCOIL 4000", Ui.Get(lines))
            Assert.Equal(4000D, Ui.Get(Function() CDec(DirectCast(Find(f, "TbxTotalAmount"), DevExpress.XtraEditors.TextEdit).EditValue)))
            ' Inside the Try, so a failed assertion above leaves the form open. OpenFromMenu
            ' closes such a form before the next test uses the link.
            Ui.Run(Sub() f.Close())
        Finally
            Sql("DELETE FROM CS_MAKER WHERE MAKER_CODE = 'T02MK'")
            Cleanup()
        End Try
    End Sub

    ' The second P/O screen saves a new order whose lines carry their own supplier P/O, customer and
    ' tolerances.
    <Fact>
    Public Sub CSPO2_SavesNewOrderWithLineDetails()
        UseDatabase()
        Cleanup()
        SeedUsers()
        Dim f = OpenFromMenu(Of FenvoRix.CSPO2)("NavCSPO2")
        Ui.Run(Sub()
                   Type(f, "TbxOrderDate", "14/12/2026")
                   Type(f, "CboDeliveryDate", "Mid/02/27")
                   Type(f, "CboSupplierCode", "T02SUP")
                   Type(f, "CbbDeliveryPlace", "CIF BANGKOK")
                   DirectCast(Find(f, "CboCheckBy"), ComboBox).SelectedValue = "T02CHK"
                   DirectCast(Find(f, "CboApproveBy"), ComboBox).SelectedValue = "T02APP"
                   Dim dt = DirectCast(Field(f, "DataTable1"), DataTable)
                   For i = 0 To 1
                       ' Each line carries its own supplier P/O (T02SPO0, T02SPO1), customer and
                       ' thickness tolerances. Its amount is 5000 x 0.8 = 4000.
                       Dim r = dt.NewRow()
                       r("MILL_NO") = "T02MILL" : r("SPEC") = "SPCC" : r("MAT_CODE") = "T02MAT"
                       r("SIZE") = If(i = 0, "1.2X1219XCOIL", "2.0X914XCOIL")
                       r("QTY") = 1 : r("WT") = 5000 : r("UNIT_PRICE") = 800 : r("AMOUNT") = 4000
                       r("SUP_PO_NO") = "T02SPO" & i : r("CUST_CODE") = "T02CUS" : r("T_TOLERANCE_PLUS") = 0.05 : r("T_TOLERANCE_MINUS") = 0.03
                       dt.Rows.Add(r)
                   Next
                   Click(f, "BtnSave")
               End Sub)
        Assert.Contains("Data Save Completed.", Messages())
        Dim po = Ui.Get(Function() Find(f, "TbxPONo").Text)
        Assert.StartsWith("PO2612", po)
        ' Grid row i is saved as ITEM i + 1, so T02SPO1 is on item 2.
        Assert.Equal("T02SPO1", CStr(Sql("SELECT SUP_PO_NO FROM CS_PO_ITEM WHERE PO_NO = '" & po & "' AND ITEM = 2")))
        Assert.Equal(0.05D, CDec(Sql("SELECT T_TOLERANCE_PLUS FROM CS_PO_ITEM WHERE PO_NO = '" & po & "' AND ITEM = 1")))
        Ui.Run(Sub() f.Close())
        Cleanup()
    End Sub

    ' The bookings of a P/O typed into the grid are saved (and open in CSBP in their currency); a
    ' booking number twice is refused. The delivery plan is saved the same way.
    <Fact>
    Public Sub CSBR01_SavesBookingsAndDeliveryPlanOfOrder()
        UseDatabase()
        Cleanup()
        ' Booking T02BK1 is USD at 34.
        Sql("INSERT INTO CS_BOOKING_NO (BANK, BOOK_NO, BOOK_RATE, CURRENCY_TYPE) VALUES ('T02 BANK', 'T02BK1', 34, 'USD')")
        Sql("INSERT INTO CS_PO (PO_NO, SUP_CODE, ORDER_DATE, CURRENCY_TYPE, TOTAL) VALUES ('T02PO1', 'T02SUP', '2026-12-14', '1', 10000)")
        Dim f = OpenFromMenu(Of FenvoRix.CSBR01)("NavCSBR01")
        Ui.Run(Sub()
                   ' The P/O page of the screen.
                   DirectCast(Field(f, "XtraTabControl1"), DevExpress.XtraTab.XtraTabControl).SelectedTabPage = DirectCast(Field(f, "XtraTabPage2"), DevExpress.XtraTab.XtraTabPage)
                   ' TbxPONO is on that page. Leaving it loads the P/O and shows its currency, USD
                   ' for CURRENCY_TYPE 1.
                   Type(f, "TbxPONO", "T02PO1")
               End Sub)
        Assert.Equal("", Messages())
        Assert.Equal("USD", Ui.Get(Function() Find(f, "CboCurrencyType").Text))
        Ui.Run(Sub()
                   Dim dt = DirectCast(Field(f, "DataTable3"), DataTable)
                   ' Two rows with the same booking number, at rates 34 and 35.
                   For i = 1 To 2
                       Dim r = dt.NewRow()
                       r("BOOK_NO") = "T02BK1" : r("BOOK_DATE") = "14/12/2026" : r("EXC_RATE") = 33 + i
                       r("BOOK_AMOUNT") = 4000 : r("PAYMENT_MONTH") = 1 : r("PAYMENT_YEAR") = 2027
                       dt.Rows.Add(r)
                   Next
                   Click(f, "BtnSaveBookingRate")
               End Sub)
        ' The repeated booking number refuses the whole save.
        Assert.Contains("กรอก BOOK NO ซ้ำ", Messages())
        Ui.Run(Sub()
                   ' Renaming the second row to T02BK2 removes the repeat, and both rows are
                   ' saved.
                   DirectCast(Field(f, "DataTable3"), DataTable).Rows(1)("BOOK_NO") = "T02BK2"
                   Click(f, "BtnSaveBookingRate")
               End Sub)
        Assert.Contains("ทั้งสิ้น 2แถว", Messages())
        ' Each row's BOOK_ID is the P/O number and the booking number joined by a dash. The rate
        ' 35 is the second row's (33 + 2), and the currency is stored as USD.
        Assert.Equal(35D, CDec(Sql("SELECT EXC_RATE FROM CS_BOOK_PO WHERE BOOK_PO = 'T02PO1' AND BOOK_ID = 'T02PO1-T02BK2' AND CURRENCY_TYPE = 'USD'")))
        ' An invoice booking is refused without its invoice number, then saved.
        Ui.Run(Sub()
                   Dim dt = DirectCast(Field(f, "DataTable4"), DataTable)
                   ' A row without INVOICE_NO is refused as a whole.
                   Dim r = dt.NewRow()
                   r("BOOK_NO") = "T02BK3" : r("BOOK_DATE") = "15/12/2026" : r("EXC_RATE") = 34.5
                   r("BOOK_AMOUNT") = 3000 : r("PAYMENT_MONTH") = 1 : r("PAYMENT_YEAR") = 2027
                   dt.Rows.Add(r)
                   Click(f, "BtnSaveInvoice")
               End Sub)
        Assert.Equal("กรุณากรอก [INVOICE NO] ในตารางให้ครบถ้วน", Messages())
        Ui.Run(Sub()
                   DirectCast(Field(f, "DataTable4"), DataTable).Rows(0)("INVOICE_NO") = "T02INV1"
                   Click(f, "BtnSaveInvoice")
               End Sub)
        Assert.Contains("ทั้งสิ้น 1แถว", Messages())
        ' The BOOK_ID of an invoice booking joins the invoice number and the booking number.
        Assert.Equal(3000D, CDec(Sql("SELECT BOOK_AMOUNT FROM CS_BOOK_INV WHERE BOOK_PO = 'T02PO1' AND BOOK_ID = 'T02INV1-T02BK3' AND CURRENCY_TYPE = 'USD'")))
        ' Kept as an Action so that the same delivery line can be typed again after the reload.
        Dim saveDeliveryLine As Action = Sub()
                                             Dim dt = DirectCast(Field(f, "DataTable2"), DataTable)
                                             Dim r = dt.NewRow()
                                             ' Delivery in month 2, paid in month 3, 2 coils of
                                             ' 10000 kg.
                                             r("DELIVERY_MONTH") = 2 : r("DELIVERY_YEAR") = 2027 : r("QTY") = 2 : r("WT") = 10000
                                             r("PAY_MONTH") = 3 : r("PAY_YEAR") = 2027
                                             dt.Rows.Add(r)
                                             Click(f, "BtnSaveDelivery")
                                         End Sub
        Ui.Run(saveDeliveryLine)
        Assert.Contains("ทั้งสิ้น 1แถว", Messages())
        Assert.Equal(10000D, CDec(Sql("SELECT WT FROM CS_PO_DELIVERY WHERE PO_NO = 'T02PO1' AND DELIVERY_MONTH = 2")))
        ' The same line typed again after the saved one is read back is refused.
        Ui.Run(Sub()
                   ' Retyping the P/O number reloads the saved line into the grid, so the
                   ' identical new line sits beside it and is refused.
                   Type(f, "TbxPONO", "T02PO1")
                   saveDeliveryLine()
               End Sub)
        Assert.Contains("ซ้ำ", Messages())
        ' Still one delivery row.
        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM CS_PO_DELIVERY WHERE PO_NO = 'T02PO1'")))
        Ui.Run(Sub() f.Close())
        ' CSBP now takes T02BK1 for the P/O without a currency refusal, because the booking's USD
        ' matches the P/O.
        Dim bp = OpenFromMenu(Of FenvoRix.CSBP)("NavCSBP")
        Ui.Run(Sub()
                   Type(bp, "TbxPONo", "T02PO1")
                   Type(bp, "TbxBookNo", "T02BK1")
               End Sub)
        Assert.Equal("", Messages())
        Assert.Equal("USD", Ui.Get(Function() Find(bp, "CboType").Text))
        Ui.Run(Sub() bp.Close())
        ' CS_PO_DELIVERY is not among Cleanup's tables.
        Sql("DELETE FROM CS_PO_DELIVERY WHERE PO_NO = 'T02PO1'")
        Cleanup()
    End Sub

    ' The P/Os paid in a month are listed with what is booked on them and what is left unbooked,
    ' and go to Excel; no month is refused.
    <Fact>
    Public Sub CSBR01_ListsOrdersOfPayMonthWithUnbookedAmount()
        UseDatabase()
        Cleanup()
        ' Both P/Os pay in the same month. T02PO2 has currency type 3, so it is not listed under
        ' USD.
        Sql("INSERT INTO CS_PO (PO_NO, SUP_CODE, ORDER_DATE, CURRENCY_TYPE, TOTAL, PAYMONTH, PAYYEAR) VALUES ('T02PO1', 'T02SUP', '2091-03-14', '1', 10000, 5, 2091), ('T02PO2', 'T02SUP', '2091-03-14', '3', 500000, 5, 2091)")
        ' 4000 is booked against T02PO1.
        Sql("INSERT INTO CS_BOOK_PO (BOOK_PO, BOOK_NO, CURRENCY_TYPE, BOOK_AMOUNT, EXC_RATE) VALUES ('T02PO1', 'T02BK1', '1', 4000, 33)")
        Dim f = OpenFromMenu(Of FenvoRix.CSBR01)("NavCSBR01")
        Ui.Run(Sub()
                   Type(f, "TbxYear", "2091")
                   Type(f, "CboType", "USD")
                   ' A year and a type without a month are refused.
                   Click(f, "TbxGetData")
               End Sub)
        Assert.Equal("PLEASE INPUT MONTH", Messages())
        Ui.Run(Sub()
                   Type(f, "TbxMonth", "5")
                   Click(f, "TbxGetData")
               End Sub)
        Assert.Equal("", Messages())
        Dim rows = Ui.Get(Function() DirectCast(Field(f, "DataTable1"), DataTable).Select("PO_NO LIKE 'T02%'"))
        ' Only T02PO1 is listed, with total 10000 and 4000 booked.
        Assert.Equal({"T02PO1 10000 4000"}, rows.Select(Function(r) r("PO_NO") & " " & CDec(r("TOTAL")).ToString("0") & " " & CDec(r("BOOK_PO_AMT")).ToString("0")).ToArray())
        ' The totals below the grid show 10000 ordered and 10000 - 4000 = 6000 unbooked.
        Assert.Equal({10000D, 6000D}, Ui.Get(Function() {CDec(Find(f, "TbxPOTOTAL").Text), CDec(Find(f, "TbxUNBOOK").Text)}))
        Assert.Contains("T02PO1", ExportedText(f, "BtnToExcel", "Export Completed."))
        Ui.Run(Sub() f.Close())
        Cleanup()
    End Sub

    ' A report screen with a parameter grid: a missing required value is refused, then the page
    ' shows the report with the typed values.
    Private Shared Sub ViewReport(f As Form, values As String(), expectRefusal As String, expectOnPage As String())
        ' Controls are found by name with Controls.Find, searching child controls as well, so one
        ' helper serves every report screen whatever its form class.
        Dim grid = Ui.Get(Function() DirectCast(DirectCast(f.Controls.Find("GridParameter", True)(0), DevExpress.XtraGrid.GridControl).MainView, DevExpress.XtraGrid.Views.Grid.GridView))
        Dim viewer = Ui.Get(Function() f.Controls.Find("CrystalReportViewer1", True)(0))
        Dim view = Ui.Get(Function() DirectCast(f.Controls.Find("BtnViewReport", True)(0), IButtonControl))
        ' Drains older messages, so the refusal check sees only what this click shows.
        Messages()
        Ui.Run(Sub()
                   ' Only the first parameter is filled, so the screen must refuse and leave the
                   ' viewer empty.
                   grid.SetRowCellValue(0, "Default", values(0))
                   view.PerformClick()
               End Sub)
        Assert.Contains(expectRefusal, Messages())
        Assert.Equal("", Ui.Get(Function() viewer.Text))
        Ui.Run(Sub()
                   ' The remaining parameters are filled from index 1 on, and the first keeps its
                   ' value.
                   For i = 1 To values.Length - 1
                       grid.SetRowCellValue(i, "Default", values(i))
                   Next
                   view.PerformClick()
               End Sub)
        ' No message on success. The viewer's Text then names the report and the typed parameter
        ' values.
        Assert.Equal("", Messages())
        Dim page As String = Ui.Get(Function() viewer.Text)
        For Each t In expectOnPage
            Assert.Contains(t, page)
        Next
        Ui.Run(Sub() f.Close())
    End Sub

    <Fact>
    Public Sub CSBB_ViewsBookBalanceOfMonth()
        UseDatabase()
        ' Only the month is filled at first, so the refusal names the missing year.
        ViewReport(OpenFromMenu(Of FenvoRix.CSBB)("NavCSBB"), {"12", "2026"}, "Year", {"CSBB_REPORT", "_MONTH = 12", "_YEAR = 2026"})
    End Sub

    <Fact>
    Public Sub CSRM23_ViewsCargoCostOfPeriod()
        UseDatabase()
        ' Dates are typed as ddMMyyyy and appear on the page as yyyy-MM-dd. The empty third value
        ' is accepted.
        ViewReport(OpenFromMenu(Of FenvoRix.CSRM23)("NavCSRM23"), {"01122026", "31122026", ""}, "End Date", {"CSRM23_Report", "BDate = 2026-12-01", "EDate = 2026-12-31"})
    End Sub

    ' To Excel writes the invoice costs of the period typed in the parameter grid, not others.
    <Fact>
    Public Sub CSRM23_ExportsInvoiceCostsOfPeriod()
        UseDatabase()
        Cleanup()
        Sql("INSERT INTO CS_PO (PO_NO, SUP_CODE, ORDER_DATE) VALUES ('T02PO1', 'T02SUP', '2091-05-02')")
        ' Two invoices: one inside the period typed below and one outside it.
        Sql("INSERT INTO CS_PO_ITEM_PURCHASE (INVOICE_NO, PO_NO, PO_ITEM, MAT_CODE, SIZE, INVOICE_DATE, DELIVERY_QTY, DELIVERY_WT, TOTAL_PURCHASE) VALUES " &
            "('T02INV1', 'T02PO1', '1', 'T02MAT', '1.2X1219XCOIL', '2091-05-10', 1, 5000, 165000), ('T02INV2', 'T02PO1', '1', 'T02MAT', '1.2X1219XCOIL', '2091-07-01', 1, 5000, 165000)")
        Dim f = OpenFromMenu(Of FenvoRix.CSRM23)("NavCSRM23")
        Ui.Run(Sub()
                   Dim grid = DirectCast(DirectCast(Find(f, "GridParameter"), DevExpress.XtraGrid.GridControl).MainView, DevExpress.XtraGrid.Views.Grid.GridView)
                   grid.SetRowCellValue(0, "Default", "01052091")
                   grid.SetRowCellValue(1, "Default", "31052091")
                   grid.SetRowCellValue(2, "Default", "")
               End Sub)
        ' SimpleButton1 exports this screen's data and shows no message, so an empty message is
        ' expected.
        Dim text = ExportedText(f, "SimpleButton1", "")
        Assert.Contains("T02INV1", text)
        Assert.DoesNotContain("T02INV2", text)
        Ui.Run(Sub() f.Close())
        Cleanup()
    End Sub

    ' The printed P/O (both P/O screens) opens for any order, but print and export only for an
    ' approved one; the booking report shows the P/O's bookings.
    <Theory>
    <InlineData(GetType(FenvoRix.CSPO), "NavCSPO", "CSPO_01_Report")>
    <InlineData(GetType(FenvoRix.CSPO2), "NavCSPO2", "CSPO_02_Report")>
    Public Sub CSPO_PrintsOnlyApprovedOrder(screen As Type, nav As String, report As String)
        UseDatabase()
        Cleanup()
        SeedUsers()
        ' T02PO1 is approved (*). T02PO2 is not.
        Sql("INSERT INTO CS_PO (PO_NO, SUP_CODE, ORDER_DATE, CURRENCY_TYPE, VAT, TOTAL, APPROVE_FLAG) VALUES ('T02PO1', 'T02SUP', '2026-12-14', '1', 0, 100, '*'), ('T02PO2', 'T02SUP', '2026-12-14', '1', 0, 100, NULL)")
        Dim f = OpenFromMenu(screen, nav)
        ' ReportViewerMini1 holds the printed P/O. Its inner viewer is read again after each View,
        ' inside the same call.
        Dim mini As Object = Ui.Get(Function() Field(f, "ReportViewerMini1"))
        Dim viewer As Object = Nothing
        Ui.Run(Sub()
                   Type(f, "TbxPONo", "T02PO2")
                   ' The page of the printed P/O is in front.
                   DirectCast(Field(f, "XtraTabControl1"), DevExpress.XtraTab.XtraTabControl).SelectedTabPage = DirectCast(Field(f, "XtraTabPage2"), DevExpress.XtraTab.XtraTabPage)
                   Click(f, "BtnView")
                   viewer = mini.GetType().GetProperty("CrystalReportViewer1", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(mini)
               End Sub)
        ' For the unapproved order, the print button stays hidden.
        Assert.False(Ui.Get(Function() CBool(viewer.ShowPrintButton)))
        Ui.Run(Sub()
                   Type(f, "TbxPONo", "T02PO1")
                   Click(f, "BtnView")
                   viewer = mini.GetType().GetProperty("CrystalReportViewer1", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(mini)
               End Sub)
        ' Typing an approved number shows the edit refusal, yet View still works and turns on
        ' print and export.
        Assert.Contains("This [PO No.] was already Approved. Unable to Edit.", Messages())
        Assert.True(Ui.Get(Function() CBool(viewer.ShowPrintButton) AndAlso CBool(viewer.ShowExportButton)))
        ' The report name differs per screen and comes from the InlineData.
        Assert.Contains(report, Ui.Get(Function() CStr(viewer.Text)))
        ' The booking report of the P/O, on the third page.
        Ui.Run(Sub()
                   DirectCast(Field(f, "XtraTabControl1"), DevExpress.XtraTab.XtraTabControl).SelectedTabPage = DirectCast(Field(f, "XtraTabPage3"), DevExpress.XtraTab.XtraTabPage)
                   Click(f, "BtnViewBookReport")
               End Sub)
        Dim books As Object = Ui.Get(Function() Field(f, "ReportViewerMini2"))
        Dim page = Ui.Get(Function() CStr(books.GetType().GetProperty("CrystalReportViewer1", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(books).Text))
        Assert.Contains("CSRM46_Report", page)
        ' The booking report is given the P/O number as its parameter.
        Assert.Contains("PO_NO = T02PO1", page)
        Ui.Run(Sub() f.Close())
        Cleanup()
    End Sub

    ' The month locks of a year are shown as ticks and saved again as the user ticks them.
    <Fact>
    Public Sub CSINB_LocksAndUnlocksMonthsOfYear()
        UseDatabase()
        Cleanup()
        ' Month 3 is locked and month 4 is not. The other months have no row.
        Sql("INSERT INTO CS_PROCESS_LOCK (YEAR, MONTH, LOCK_FLAG) VALUES (2091, 3, '*'), (2091, 4, NULL)")
        Dim f = OpenFromMenu(Of FenvoRix.CSINB)("NavCS_INB")
        Ui.Run(Sub()
                   Dim years = DirectCast(Find(f, "CbxYEAR"), DevExpress.XtraEditors.ComboBoxEdit)
                   ' Choosing the year loads its locks into the month boxes.
                   years.SelectedIndex = years.Properties.Items.IndexOf("2091")
               End Sub)
        Assert.True(Ui.Get(Function() DirectCast(Find(f, "chkMAR"), DevExpress.XtraEditors.CheckEdit).Checked))
        Assert.False(Ui.Get(Function() DirectCast(Find(f, "chkAPR"), DevExpress.XtraEditors.CheckEdit).Checked))
        Ui.Run(Sub()
                   ' Month 3 is unticked and month 1 ticked before saving.
                   DirectCast(Find(f, "chkMAR"), DevExpress.XtraEditors.CheckEdit).Checked = False
                   DirectCast(Find(f, "chkJAN"), DevExpress.XtraEditors.CheckEdit).Checked = True
                   Click(f, "btnSAVE")
               End Sub)
        Assert.Contains("Save Data Completed.", Messages())
        Assert.Equal("*", CStr(Sql("SELECT LOCK_FLAG FROM CS_PROCESS_LOCK WHERE YEAR = 2091 AND MONTH = 1")))
        Assert.IsType(Of DBNull)(Sql("SELECT LOCK_FLAG FROM CS_PROCESS_LOCK WHERE YEAR = 2091 AND MONTH = 3"))
        ' Saving writes a row for each of the 12 months, not only the changed ones.
        Assert.Equal(12L, CLng(Sql("SELECT COUNT(*) FROM CS_PROCESS_LOCK WHERE YEAR = 2091")))
        Ui.Run(Sub() f.Close())
        Cleanup()
    End Sub

    <Fact>
    Public Sub PO_BALANCE_Report_ViewsBalanceOfOrdersFromCSRPO1()
        UseDatabase()
        ' The third value is a P/O number, and the page shows it as PoNo.
        ViewReport(OpenFromMenu(Of FenvoRix.CSRPO1)("NavCSRPO1"), {"01122026", "31122026", "T02PO1"}, "End Date", {"PO_BALANCE_Report", "DateFrom = 2026-12-01", "DateTo = 2026-12-31", "PoNo = T02PO1"})
    End Sub

    <Fact>
    Public Sub CUST_PO_BALANCE_Report_ViewsBalanceOfCustomerOrdersFromCSRPO2()
        UseDatabase()
        ' The third value, 1, goes to the report's CloseFlag parameter.
        ViewReport(OpenFromMenu(Of FenvoRix.CSRPO2)("NavCSRPO2"), {"01122026", "31122026", "1"}, "End Date", {"CUST_PO_BALANCE_Report", "DateFrom = 2026-12-01", "CloseFlag = 1"})
    End Sub
End Class
