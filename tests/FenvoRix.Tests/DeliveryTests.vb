' Customer P/O, delivery notes (D/O), transfers and D/O posting, each job done once as a user
' does (open from the menu, type, leave the box, click), and the rules the jobs rest on. They need MariaDB
' with db/ loaded, the SQL Server replacement on 127.0.0.1:1433 and a display (xvfb-run).
' Test rows use keys starting with T08 and are removed before and after each test.
Imports System.Reflection
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraNavBar

''' <summary>
''' Tests in one xUnit collection never run in parallel. These all set the static
''' FenvoRix.Configuration values and share the T08 rows, so they must run one after another.
''' </summary>
<Collection("Configuration")>
Public Class DeliveryTests
    Implements IDisposable

    ''' <summary>
    ''' Reaches the same server and database that the constructor points Configuration at, so rows
    ''' written here are the ones the screens read, and the screens' writes are checked here.
    ''' </summary>
    Private Const ConnText As String = "Data Source=127.0.0.1;Initial Catalog=LORROZA_FACTORY;User ID=sa;Password=YOUR_DB_PASSWORD"

    ''' <summary>
    ''' xUnit calls this before each test, on a new instance. It points the program at the test
    ''' database as user T08USER and clears rows a stopped run may have left. Then it seeds customer
    ''' T08C (30 days' credit, a credit line of 1,000,000, credit valid 30 more days), material
    ''' T08M, P/O T08PO1, two pallets and one mother coil.
    ''' </summary>
    Public Sub New()
        FenvoRix.Configuration.CFDataSource = "127.0.0.1"
        FenvoRix.Configuration.CFDatabase = "LORROZA_FACTORY"
        FenvoRix.Configuration.CFUser = "sa"
        ' The field is set through reflection with both Public and NonPublic flags, so this works
        ' whatever its access level.
        GetType(FenvoRix.Configuration).GetField("CFPassword", BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.Public).SetValue(Nothing, "YOUR_DB_PASSWORD")
        FenvoRix.Configuration.LoginUser = "T08USER"
        ' Cleaning before seeding keeps the inserts below from failing on keys left by a test that
        ' stopped half way.
        CleanUp()
        Sql("INSERT INTO CS_CUSTOMER (CUST_CODE, CUST_NAME, CREDIT, CREDIT_LINE, CREDIT_EXPIRE_DATE) VALUES ('T08C', 'T08 CUSTOMER', 30, 1000000, DATEADD(DAY, 30, GETDATE()))")
        Sql("INSERT INTO CS_MATERIAL (MAT_CODE, MAT_SPEC) VALUES ('T08M', 'T08SPEC')")
        Sql("INSERT INTO CS_CUST_PO (CUST_PO_NO, CUST_CODE, ORDER_DATE) VALUES ('T08PO1', 'T08C', GETDATE())")
        For Each p In {"T08P001", "T08P002"}
            ' Each pallet came in yesterday with 10 pieces and 500 weight, all still remaining and
            ' with no OUT_FLAG, so it counts as in stock. Both belong to order T08PO1 and coil
            ' T08MAT1.
            Sql("INSERT INTO CS_FINISH_GOODS (PACK_NO, ORDER_NO, MAT_NO, MAT_CODE, SIZE, CUST_CODE, IN_FLAG, IN_DATE, IN_QTY, IN_WT, REMAIN_QTY, REMAIN_WT) " &
                "VALUES ('" & p & "', 'T08PO1', 'T08MAT1', 'T08M', '1X100X200', 'T08C', '*', DATEADD(DAY, -1, GETDATE()), 10, 500, 10, 500)")
        Next
        ' The coil holds 3000 weight, all remaining. The coil tests (CSSMDO3, CSSMTF1, CSPD,
        ' CSP24) take it out.
        Sql("INSERT INTO CS_MOTHER_COIL (MAT_NO, MAT_CODE, MAT_SPEC, SIZE, CUST_CODE, IN_FLAG, IN_DATE, IN_QTY, IN_WT, REMAIN_QTY, REMAIN_WT) " &
            "VALUES ('T08MAT1', 'T08M', 'T08SPEC', '1X100XCOIL', 'T08C', '*', DATEADD(DAY, -1, GETDATE()), 1, 3000, 1, 3000)")
    End Sub

    ''' <summary>
    ''' Runs after each test, even a failed one. It sets Ui.MessageAnswer to OK and closes every
    ''' open FenvoRix screen other than MainMenu1, so the next OpenFrom finds exactly one screen of
    ''' its type. Then it removes the test rows.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Ui.MessageAnswer = DialogResult.OK
        Ui.Run(Sub()
                   ' ToList takes a copy first, because closing a form removes it from
                   ' Application.OpenForms during the loop.
                   For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Name <> "MainMenu1" AndAlso x.GetType().Namespace = "FenvoRix").ToList()
                       f.Close()
                   Next
               End Sub)
        CleanUp()
    End Sub

    ''' <summary>
    ''' Items go before their headers, because the subquery finds items through the header's
    ''' CUST_CODE; once a header is gone, its items could no longer be matched. Rows the screens
    ''' make under generated numbers are reached through customer T08C, user T08USER or the T08 key
    ''' prefix.
    ''' </summary>
    Private Shared Sub CleanUp()
        Sql("DELETE FROM CS_DO_ITEM WHERE DO_NO IN (SELECT DO_NO FROM CS_DO WHERE CUST_CODE = 'T08C')")
        Sql("DELETE FROM CS_DO WHERE CUST_CODE = 'T08C'")
        Sql("DELETE FROM CS_DO_TEMP_ITEM WHERE DO_NO IN (SELECT DO_NO FROM CS_DO_TEMP WHERE CUST_CODE = 'T08C')")
        Sql("DELETE FROM CS_DO_TEMP WHERE CUST_CODE = 'T08C'")
        Sql("DELETE FROM CS_INTERNAL_DO_ITEM WHERE DO_NO IN (SELECT DO_NO FROM CS_INTERNAL_DO WHERE CUST_CODE = 'T08C')")
        Sql("DELETE FROM CS_INTERNAL_DO WHERE CUST_CODE = 'T08C'")
        Sql("DELETE FROM CS_CUST_PO_ITEM WHERE CUST_PO_NO IN (SELECT CUST_PO_NO FROM CS_CUST_PO WHERE CUST_CODE = 'T08C')")
        Sql("DELETE FROM CS_CUST_PO WHERE CUST_CODE = 'T08C'")
        ' The CUST_CODE test also catches packs the screens create under numbers of their own,
        ' such as the old-stock pack and CSPD's pack.
        Sql("DELETE FROM CS_FINISH_GOODS WHERE PACK_NO LIKE 'T08%' OR CUST_CODE = 'T08C'")
        Sql("DELETE FROM CS_MOTHER_COIL WHERE MAT_NO LIKE 'T08%'")
        Sql("DELETE FROM CS_MOTHER_COIL_ITEM WHERE MAT_NO LIKE 'T08%'")
        Sql("DELETE FROM CS_PART_CODE WHERE PART_CODE = 'T08PC1'")
        Sql("DELETE FROM CS_MATERIAL WHERE MAT_CODE = 'T08M'")
        Sql("DELETE FROM CS_WAREHOUSE_CODE WHERE WH_CODE = 'T08W'")
        Sql("DELETE FROM CS_CUSTOMER WHERE CUST_CODE = 'T08C'")
        Sql("DELETE FROM CS_DIRECT_DELI WHERE USER_ID = 'T08USER'")
    End Sub

    ''' <summary>
    ''' Opens a fresh connection for each statement and returns the first column of the first row,
    ''' or Nothing when there is none. There is no transaction, so every change is committed at once
    ''' and visible to the screens.
    ''' </summary>
    Private Shared Function Sql(text As String) As Object
        Using conn As New SqlConnection(ConnText)
            conn.Open()
            Return New SqlCommand(text, conn).ExecuteScalar()
        End Using
    End Function

    ' Focus moves into the box first, so the box the user leaves runs its Leave handler then, as it would.
    Private Shared Sub Type(f As Form, name As String, value As String)
        Dim c = Find(f, name)
        c.Focus()
        c.Text = value
        ' OnLeave is protected, so it is reached through reflection. It raises this box's Leave
        ' event, and the screen's Leave handlers run on the value just set.
        GetType(Control).GetMethod("OnLeave", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Joins every message gathered since the last call with " | " and empties the list, so an
    ''' assertion sees only what the step just before it raised. The tests call it right after
    ''' opening a screen to drop anything earlier. Reading and clearing happen under one lock on the
    ''' list.
    ''' </summary>
    Private Shared Function Messages() As String
        SyncLock Ui.Messages
            Dim s = String.Join(" | ", Ui.Messages)
            Ui.Messages.Clear()
            Return s
        End SyncLock
    End Function

    ' Opens a screen from its link on menu m, as a user does; the link is off while it is open.
    Private Shared Function OpenFrom(Of T As Form)(menu As Form, link As String) As T
        Return Ui.Get(Function()
                          ' The menu exposes each NavBarItem as a property. It is looked up by
                          ' name with Public and NonPublic flags, then clicked through a new
                          ' NavBarItemLink as the menu's own link would be.
                          Dim nav = DirectCast(menu.GetType().GetProperty(link, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(menu), NavBarItem)
                          Call New NavBarItemLink(nav).PerformClick()
                          Assert.False(nav.Enabled)
                          ' Single fails if no screen of type T opened or if one was left open
                          ' from before, which is why Dispose closes them.
                          Return Application.OpenForms.OfType(Of T)().Single()
                      End Function)
    End Function

    ' Clicks the screen's own button of that name (its report viewer has a BtnView and a BtnClear too).
    Private Shared Sub ClickOwn(f As Form, name As String)
        ' The button is read as a property of the form's own type, not searched among its
        ' controls, so a same-named button inside a report viewer is never hit. IButtonControl
        ' gives PerformClick for any button type.
        DirectCast(f.GetType().GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(f), IButtonControl).PerformClick()
    End Sub

    ' Brings the tab page of the screen's report to the front, as the user does, clicks its view button
    ' and goes back to the first page.
    Private Shared Sub View(f As Form, page As String, button As String)
        ' The report's page is brought to the front before its button is clicked, and page 0 is
        ' selected again afterwards so later typing reaches the entry page.
        Dim tabs = DirectCast(Find(f, "XtraTabControl1"), DevExpress.XtraTab.XtraTabControl)
        tabs.SelectedTabPage = DirectCast(Find(f, page), DevExpress.XtraTab.XtraTabPage)
        ClickOwn(f, button)
        tabs.SelectedTabPageIndex = 0
    End Sub

    ' What the screen's report viewer shows: the report's name, then each parameter as "name = value".
    Private Shared Function Shown(f As Form, viewer As String) As String
        Return Ui.Get(Function()
                          Dim mini = Find(f, viewer)
                          ' The mini viewer's CrystalReportViewer1 is read by reflection and its
                          ' Text returned; the assertions look for "name = value" pieces in it.
                          Dim v = DirectCast(mini.GetType().GetProperty("CrystalReportViewer1", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(mini), Control)
                          Return v.Text
                      End Function)
    End Function

    ''' <summary>
    ''' MainMenu1 holds the links of the newer screens; tests of screens on the old menu open them
    ''' from MainMenu instead.
    ''' </summary>
    Private Shared Function Menu1() As Form
        Return Ui.Get(Function() CType(Ui.DefaultForm(Of FenvoRix.MainMenu1)(), Form))
    End Function

    ' CSSMDO: a D/O of two pallets is saved under a new number, the pallets go out on it; cancel puts them back.
    <Fact>
    Public Sub CSSMDO_SavesDeliveryOfTwoPalletsAndCancelsIt()
        Dim f = OpenFrom(Of FenvoRix.CSSMDO)(Menu1(), "NavCSSMDO")
        ' Drops anything raised while the screen opened.
        Messages()
        Ui.Run(Sub()
                   ' The customer P/O is typed first, then each pallet is typed and added as its
                   ' own line before the save.
                   Type(f, "TbxCustPoNo", "T08PO1")
                   For Each p In {"T08P001", "T08P002"}
                       Type(f, "GTbxPalleteNo", p)
                       Click(f, "BtnAdd")
                   Next
                   Click(f, "BtnSave")
               End Sub)
        Assert.Contains("Data Save Completed.", Messages())
        ' The D/O number is generated on save and read back from the screen.
        Dim doNo = Ui.Get(Function() Find(f, "TbxDONo").Text)
        Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM CS_DO_ITEM WHERE DO_NO = '" & doNo & "'")))
        ' Both pallets are fully out: OUT_FLAG "*", no weight left, and OUT_NO set to the new D/O.
        Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM CS_FINISH_GOODS WHERE OUT_FLAG = '*' AND REMAIN_WT = 0 AND OUT_NO = '" & doNo & "'")))
        Ui.MessageAnswer = DialogResult.Yes
        Ui.Run(Sub() Click(f, "BtnCancel"))
        Assert.Contains("Data Cancelled.", Messages())
        Assert.Equal("*", Sql("SELECT CANCEL_FLAG FROM CS_DO WHERE DO_NO = '" & doNo & "'"))
        ' The cancel gives both pallets back: OUT_FLAG is empty and REMAIN_WT is 500 again.
        Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM CS_FINISH_GOODS WHERE OUT_FLAG IS NULL AND REMAIN_WT = 500 AND PACK_NO LIKE 'T08P%'")))
    End Sub

    ' CSSMDO keeps the delivery picked in its combo, and a D/O looked up again and saved keeps it too.
    <Fact>
    Public Sub CSSMDO_SavesPickedDelivery()
        Dim f = OpenFrom(Of FenvoRix.CSSMDO)(Menu1(), "NavCSSMDO")
        Messages()
        Ui.Run(Sub()
                   Type(f, "TbxCustPoNo", "T08PO1")
                   Type(f, "GTbxPalleteNo", "T08P001")
                   Click(f, "BtnAdd")
                   ' Index 1 of the delivery combo is stored as SEND_REM "OTHERS".
                   DirectCast(Find(f, "CboDelivery"), DevExpress.XtraEditors.ComboBoxEdit).SelectedIndex = 1
                   Click(f, "BtnSave")
               End Sub)
        Assert.Contains("Data Save Completed.", Messages())
        Dim doNo = Ui.Get(Function() Find(f, "TbxDONo").Text)
        Assert.Equal("OTHERS", CStr(Sql("SELECT SEND_REM FROM CS_DO WHERE DO_NO = '" & doNo & "'")))
        Ui.Run(Sub()
                   ' ClickOwn is needed for BtnClear, because the report viewer on this screen has
                   ' a BtnClear too.
                   ClickOwn(f, "BtnClear")
                   ' The saved D/O is loaded by its number and saved unchanged; SEND_REM must
                   ' still read "OTHERS", not fall back to the default delivery.
                   Type(f, "TbxDONo", doNo)
                   Click(f, "BtnSave")
               End Sub)
        Assert.Contains("Data Save Completed.", Messages())
        Assert.Equal("OTHERS", CStr(Sql("SELECT SEND_REM FROM CS_DO WHERE DO_NO = '" & doNo & "'")))
    End Sub

    ' CSSMDO refuses a save without a customer P/O, for a customer on credit without a credit line,
    ' and for one whose credit has expired.
    <Fact>
    Public Sub CSSMDO_RefusesSaveWithoutCustomerPOOrCredit()
        Dim f = OpenFrom(Of FenvoRix.CSSMDO)(Menu1(), "NavCSSMDO")
        Messages()
        ' Saving a fresh screen stops at the missing P/O before anything else is checked.
        Ui.Run(Sub() Click(f, "BtnSave"))
        Assert.Contains("Please Fill [Cust P/O No.] before Save.", Messages())
        ' A credit line of 0 counts as no credit line for a customer with 30 days' credit.
        Sql("UPDATE CS_CUSTOMER SET CREDIT_LINE = 0 WHERE CUST_CODE = 'T08C'")
        Ui.Run(Sub()
                   Type(f, "TbxCustPoNo", "T08PO1")
                   Click(f, "BtnSave")
               End Sub)
        Assert.Contains("Must define Customer's credit line before issue D/O.", Messages())
        ' The credit line is restored, but the credit expired yesterday.
        Sql("UPDATE CS_CUSTOMER SET CREDIT_LINE = 1000000, CREDIT_EXPIRE_DATE = DATEADD(DAY, -1, GETDATE()) WHERE CUST_CODE = 'T08C'")
        Ui.Run(Sub()
                   Type(f, "TbxCustPoNo", "T08PO1")
                   Click(f, "BtnSave")
               End Sub)
        ' The message is matched in the screen's own wording.
        Assert.Contains("เกิน credit expire date", Messages())
        ' None of the three refused saves left a D/O header for T08C.
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM CS_DO WHERE CUST_CODE = 'T08C'")))
    End Sub
    ' A D/O of the given pallets made as CSSMDO makes it; returns its number.
    Private Shared Function MakeDo(ParamArray packs As String()) As String
        Using conn As New SqlConnection(ConnText)
            conn.Open()
            ' Header and detail run on one connection, and no transaction is opened here; CleanUp
            ' removes any header left behind.
            Dim h As New SqlCommand("CS_DO_HEADER", conn) With {.CommandType = CommandType.StoredProcedure}
            ' DO_NO is DBNull, so the header procedure numbers the D/O and returns the number in
            ' @P_OUT_DO_NO.
            h.Parameters.AddWithValue("@P_DO_NO", DBNull.Value)
            h.Parameters.AddWithValue("@P_DO_DATE", Date.Today)
            h.Parameters.AddWithValue("@P_CUST_PO_NO", "T08PO1")
            h.Parameters.AddWithValue("@P_CUST_CODE", "T08C")
            h.Parameters.AddWithValue("@P_USER_ID", "T08USER")
            h.Parameters.Add("@P_OUT_DO_NO", SqlDbType.VarChar, 255).Direction = ParameterDirection.Output
            h.ExecuteNonQuery()
            Dim doNo = CStr(h.Parameters("@P_OUT_DO_NO").Value)
            For i = 0 To packs.Length - 1
                Dim d As New SqlCommand("CS_DO_DETAIL", conn) With {.CommandType = CommandType.StoredProcedure}
                d.Parameters.AddWithValue("@P_DO_NO", doNo)
                ' Items are numbered from 1 and passed as text.
                d.Parameters.AddWithValue("@P_ITEM", CStr(i + 1))
                d.Parameters.AddWithValue("@P_PACK_NO", packs(i))
                d.Parameters.AddWithValue("@P_USER_ID", "T08USER")
                d.ExecuteNonQuery()
            Next
            Return doNo
        End Using
    End Function

    ' A pallet already out on a D/O cannot go on a second one: the detail procedure fails, so the
    ' screen's transaction rolls back.
    <Fact>
    Public Sub DoDetail_RefusesPalletAlreadyOut()
        MakeDo("T08P001")
        ' The first call took T08P001 out, so the second call fails at its detail. ThrowsAny
        ' accepts SqlException or any type derived from it.
        Dim ex = Assert.ThrowsAny(Of SqlException)(Function() MakeDo("T08P001"))
        Assert.Contains("not in stock", ex.Message)
    End Sub

    ' CSSMTF2: an unknown pallet is not found; a transfer (internal D/O) of two pallets is saved, then
    ' cancelled.
    <Fact>
    Public Sub CSSMTF2_TransfersTwoPalletsAndCancels()
        Dim f = OpenFrom(Of FenvoRix.CSSMTF2)(Menu1(), "NavCSSMTF2")
        Messages()
        Ui.Run(Sub()
                   Type(f, "TbxCustCode", "T08C")
                   ' The customer is typed first; an unknown pallet then gives the not-found
                   ' message.
                   Type(f, "GTbxPalleteNo", "T08NONE")
               End Sub)
        Assert.Contains("This [Pallete No.] not Found.", Messages())
        Ui.Run(Sub()
                   For Each p In {"T08P001", "T08P002"}
                       Type(f, "GTbxPalleteNo", p)
                       Click(f, "BtnAdd")
                   Next
                   Click(f, "BtnSave")
               End Sub)
        Assert.Contains("Data Save Completed.", Messages())
        Dim no = Ui.Get(Function() Find(f, "TbxTransferNo").Text)
        ' DO_TYPE "2" marks a pallet transfer; CSSMTF1's coil transfer is "1".
        Assert.Equal("2", CStr(Sql("SELECT DO_TYPE FROM CS_INTERNAL_DO WHERE DO_NO = '" & no & "'")))
        Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM CS_FINISH_GOODS WHERE OUT_FLAG = '*' AND OUT_NO = '" & no & "'")))
        Ui.MessageAnswer = DialogResult.Yes
        Ui.Run(Sub() Click(f, "BtnCancel"))
        Assert.Contains("Data Cancelled.", Messages())
        ' After the cancel, no T08 pallet is out any more.
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM CS_FINISH_GOODS WHERE OUT_FLAG = '*' AND PACK_NO LIKE 'T08P%'")))
    End Sub

    ' CSP12: a D/O is posted with its delivery date, and the posting is undone.
    <Fact>
    Public Sub CSP12_PostsDeliveryAndUndoesIt()
        ' Two pallets are put out on a D/O dated today, ready to post.
        Dim doNo = MakeDo("T08P001", "T08P002")
        Dim f = OpenFrom(Of FenvoRix.CSP12)(Menu1(), "NavCSP12")
        Messages()
        Ui.Run(Sub()
                   Type(f, "TbxDONo", doNo)
                   Type(f, "TbxDeliveryDate", FenvoRix.DateFunction.THDateNow())
                   Click(f, "BtnSave")
               End Sub)
        Assert.Contains("Data Save Completed.", Messages())
        ' Posting sets DO_FLAG "*" and an OUT_DATE on each pallet of the D/O.
        Assert.Equal("*", Sql("SELECT DO_FLAG FROM CS_DO WHERE DO_NO = '" & doNo & "'"))
        Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM CS_FINISH_GOODS WHERE OUT_DATE IS NOT NULL AND OUT_NO = '" & doNo & "'")))
        Ui.MessageAnswer = DialogResult.Yes
        Ui.Run(Sub() Click(f, "BtnCancel"))
        Assert.Contains("Data Cancelled.", Messages())
        ' Undoing the posting clears DO_FLAG to NULL.
        Assert.True(IsDBNull(Sql("SELECT DO_FLAG FROM CS_DO WHERE DO_NO = '" & doNo & "'")))
    End Sub

    ' CSP12 refuses a delivery date before the D/O date.
    <Fact>
    Public Sub CSP12_RefusesDeliveryBeforeDoDate()
        Dim doNo = MakeDo("T08P001")
        Dim f = OpenFrom(Of FenvoRix.CSP12)(Menu1(), "NavCSP12")
        Messages()
        Ui.Run(Sub()
                   Type(f, "TbxDONo", doNo)
                   ' Forty days before today, written as day/month/year, lies before the D/O dated
                   ' today.
                   Type(f, "TbxDeliveryDate", Date.Today.AddDays(-40).ToString("dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture))
                   Click(f, "BtnSave")
               End Sub)
        Assert.Contains("Delivery Date Must Newer than D/O Date.", Messages())
        ' The refused save left the D/O unposted.
        Assert.True(IsDBNull(Sql("SELECT DO_FLAG FROM CS_DO WHERE DO_NO = '" & doNo & "'")))
    End Sub

    ' CANCEL_DO (old menu link, joined here): cancels an F/G D/O; a posted one cannot be cancelled.
    <Fact>
    Public Sub CANCEL_DO_CancelsUnpostedAndRefusesPosted()
        Dim doNo = MakeDo("T08P001")
        Dim posted = MakeDo("T08P002")
        ' The second D/O is marked posted straight in the table.
        Sql("UPDATE CS_DO SET DO_FLAG = '*' WHERE DO_NO = '" & posted & "'")
        ' CANCEL_DO is on the old menu MainMenu, not MainMenu1.
        Dim f = OpenFrom(Of FenvoRix.CANCEL_DO)(Ui.Get(Function() CType(Ui.DefaultForm(Of FenvoRix.MainMenu)(), Form)), "NavCANCEL_DO")
        Messages()
        Ui.Run(Sub() Type(f, "TbxDONo", posted))
        ' Loading the posted D/O ticks ChkDO and turns BtnCancel off, so it cannot be cancelled.
        Assert.True(Ui.Get(Function() CType(Find(f, "ChkDO"), DevExpress.XtraEditors.CheckEdit).Checked))
        Assert.False(Ui.Get(Function() Find(f, "BtnCancel").Enabled))
        Ui.MessageAnswer = DialogResult.Yes
        Ui.Run(Sub()
                   ' The unposted D/O is typed over the posted one and cancelled.
                   Type(f, "TbxDONo", doNo)
                   Click(f, "BtnCancel")
               End Sub)
        Assert.Contains("Data Cancelled.", Messages())
        Assert.Equal("*", Sql("SELECT CANCEL_FLAG FROM CS_DO WHERE DO_NO = '" & doNo & "'"))
        ' Its pallet is back in stock.
        Assert.True(IsDBNull(Sql("SELECT OUT_FLAG FROM CS_FINISH_GOODS WHERE PACK_NO = 'T08P001'")))
    End Sub

    ' CSP28 (old menu): an unknown D/O is not found; the focused line is taken off the D/O and its
    ' pallet is back in stock.
    <Fact>
    Public Sub CSP28_DeletesFocusedLineOfDo()
        Dim doNo = MakeDo("T08P001", "T08P002")
        Dim f = OpenFrom(Of FenvoRix.CSP28)(Ui.Get(Function() CType(Ui.DefaultForm(Of FenvoRix.MainMenu)(), Form)), "NavCSP28")
        Messages()
        Ui.Run(Sub() Type(f, "TbxDONo", "T08NONE"))
        ' Equal, not Contains: the unknown number raises exactly this one message.
        Assert.Equal("This [D/O No.] not Found.", Messages())
        Ui.MessageAnswer = DialogResult.Yes
        Ui.Run(Sub()
                   Type(f, "TbxDONo", doNo)
                   Dim g = DirectCast(DirectCast(Find(f, "GridControl1"), DevExpress.XtraGrid.GridControl).MainView, GridView)
                   ' Handle 1 is the D/O's second line, T08P002, and the save takes that focused
                   ' line off.
                   g.FocusedRowHandle = 1
                   Click(f, "BtnSave")
               End Sub)
        Assert.Contains("Data Save Completed.", Messages())
        ' Only T08P001 is left on the D/O.
        Assert.Equal("T08P001", CStr(Sql("SELECT PACK_NO FROM CS_DO_ITEM WHERE DO_NO = '" & doNo & "'")))
        ' T08P002 is back in stock.
        Assert.True(IsDBNull(Sql("SELECT OUT_FLAG FROM CS_FINISH_GOODS WHERE PACK_NO = 'T08P002'")))
    End Sub

    ' CSSM001 (its Load now runs): without a begin date the view is refused; the sale report lists the
    ' coil and its two pallets and is exported.
    <Fact>
    Public Sub CSSM001_ViewsSaleReportOfCustomer()
        Dim f = OpenFrom(Of FenvoRix.CSSM001)(Menu1(), "NavCSSM001")
        Messages()
        Ui.Run(Sub()
                   ' Emptying the begin date makes the view stop with a message; Equal checks that
                   ' it is the only one.
                   Find(f, "TbxBDate").Text = ""
                   Click(f, "BtnView")
               End Sub)
        Assert.Equal("PLEASE INPUT BEGIN DATE", Messages())
        Ui.Run(Sub()
                   ' The range from five days back to today covers the pallets that came in
                   ' yesterday.
                   Find(f, "TbxBDate").Text = Date.Today.AddDays(-5).ToString("dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture)
                   Find(f, "TbxEndDate").Text = FenvoRix.DateFunction.THDateNow()
                   Find(f, "TbxCustCode").Text = "T08C"
                   Click(f, "BtnView")
               End Sub)
        ' An empty string means the view raised no message.
        Assert.Equal("", Messages())
        ' The pack numbers are sorted, so the check does not rest on the report's row order.
        Dim packs = Ui.Get(Function() f.DataTable1.Rows.Cast(Of DataRow)().Select(Function(r) r("PACK_NO").ToString()).OrderBy(Function(x) x).ToArray())
        Assert.Equal({"T08P001", "T08P002"}, packs)
        Assert.Contains("T08P002", Ui.Exported(f, "BtnExcel"))
        Assert.Equal("Export Completed.", Messages())
    End Sub

    ' CSP29: without a from date the view is refused; the average scrap of a period is exported.
    <Fact>
    Public Sub CSP29_ExportsAverageScrap()
        Dim f = OpenFrom(Of FenvoRix.CSP29)(Menu1(), "NavCSP29")
        Messages()
        ' Clicked right after opening, with no from date typed.
        Ui.Run(Sub() Click(f, "BtnView"))
        Assert.Equal("PLEASE INPUT FROM DATE", Messages())
        Ui.Run(Sub()
                   ' Today to today; the view must pass without a message, whatever rows it finds.
                   Find(f, "TbxFromDate").Text = FenvoRix.DateFunction.THDateNow()
                   Find(f, "TbxToDate").Text = FenvoRix.DateFunction.THDateNow()
                   Click(f, "BtnView")
               End Sub)
        Assert.Equal("", Messages())
        Assert.NotEmpty(Ui.Exported(f, "BtnExcel"))
        Assert.Equal("Export Completed.", Messages())
    End Sub

    ' CSP30: the D/O master sheet of today lists the customer's D/O and prints it as a preview.
    <Fact>
    Public Sub CSP30_ListsAndPrintsDoMasterSheet()
        Dim doNo = MakeDo("T08P001", "T08P002")
        Dim f = OpenFrom(Of FenvoRix.CSP30)(Menu1(), "NavCSP30")
        Messages()
        Ui.Run(Sub()
                   Find(f, "TbxCustCode").Text = "T08C"
                   Click(f, "BtnView")
               End Sub)
        Assert.Equal("", Messages())
        ' The D/O made here is the only one of T08C, so it is row 0, and its ITEMS is 2 for its
        ' two pallets.
        Assert.Equal(doNo & " 2", Ui.Get(Function() f.DataTable1.Rows(0)("DO_NO").ToString() & " " & f.DataTable1.Rows(0)("ITEMS").ToString()))
        Dim preview = Ui.Get(Function()
                                 ' The forms open before the print are taken first, so Except
                                 ' leaves only what the print opened; Single fails unless that is
                                 ' exactly one form.
                                 Dim before = Application.OpenForms.Cast(Of Form)().ToList()
                                 Click(f, "BtnPrint")
                                 Return Application.OpenForms.Cast(Of Form)().Except(before).Single()
                             End Function)
        Assert.Equal("LinkPreviewForm", preview.GetType().Name)
        ' Closed here, because Dispose closes only forms whose type is in the FenvoRix namespace.
        Ui.Run(Sub() preview.Close())
    End Sub
    ' CSCPO: a customer P/O of two lines is saved under a new number and found again by it; an
    ' unknown customer is refused.
    <Fact>
    Public Sub CSCPO_SavesCustomerPOWithTwoLines()
        ' Part code T08PC1 for T08M is set up first; CleanUp removes it.
        Sql("INSERT INTO CS_PART_CODE (PART_CODE, PART_NO, MAT_CODE, LAST_SIZE) VALUES ('T08PC1', 'T08PN1', 'T08M', '1X100X200')")
        Dim f = OpenFrom(Of FenvoRix.CSCPO)(Menu1(), "NavCSCPO")
        Messages()
        Dim today = FenvoRix.DateFunction.THDateNow()
        Ui.Run(Sub()
                   Type(f, "TbxCustCode", "T08C")
                   Type(f, "TbxCustPoRefNo", "T08REF")
                   Type(f, "TbxQuotationNo", "T08Q")
                   Type(f, "TbxOrderDate", today)
                   Type(f, "TbxDeliveryPlace", "T08 PLACE")
                   For Each qty In {"10", "20"}
                       Type(f, "GTbxSpec", "T08SPEC")
                       Type(f, "GTbxThick", "1")
                       Type(f, "GTbxMatCode", "T08M")
                       Type(f, "GTbxSize", "1X100X200")
                       ' The part code is set as EditValue and then typed, so the lookup holds the
                       ' value and its Leave handlers run.
                       CType(Find(f, "GTbxPartCode"), DevExpress.XtraEditors.LookUpEdit).EditValue = "T08PC1"
                       Type(f, "GTbxPartCode", "T08PC1")
                       ' Index 0 of the price unit gives an AMOUNT of weight × price: 500 × 20 =
                       ' 10000 on each line, where quantity × price would be 200 or 400.
                       CType(Find(f, "GCboUnitPrice"), DevExpress.XtraEditors.ComboBoxEdit).SelectedIndex = 0
                       Type(f, "GTbxQty", qty)
                       Type(f, "GTbxWt", "500")
                       Type(f, "GTbxUnitPrice", "20")
                       Type(f, "GtbxDeliveryDate", today)
                       Click(f, "BtnAdd")
                   Next
                   Click(f, "BtnSave")
               End Sub)
        Assert.Contains("Data Save Completed.", Messages())
        Dim no = Ui.Get(Function() Find(f, "TbxCUST_PO_NO").Text)
        ' New P/O numbers begin with CPO.
        Assert.StartsWith("CPO", no)
        ' Both lines pass the filter, so their quantities add up to 10 + 20 = 30.
        Assert.Equal(30, CInt(Sql("SELECT SUM(QTY) FROM CS_CUST_PO_ITEM WHERE CUST_PO_NO = '" & no & "' AND PART_CODE = 'T08PC1' AND AMOUNT = 10000")))
        Ui.Run(Sub()
                   ClickOwn(f, "BtnClear")
                   ' Typing the number reloads the P/O, with both lines and the reference number.
                   Type(f, "TbxCUST_PO_NO", no)
               End Sub)
        Assert.Equal(2, Ui.Get(Function() f.DataTable1.Rows.Count))
        Assert.Equal("T08REF", Ui.Get(Function() Find(f, "TbxCustPoRefNo").Text))
        ' Changing to an unknown customer gives exactly this message.
        Ui.Run(Sub() Type(f, "TbxCustCode", "T08NONE"))
        Assert.Equal("This Customer not Found.", Messages())
    End Sub
    ' CSSMTM: a temporary D/O notes two pallets without taking them out of stock; it is viewed (and
    ' the list of a period); its pallets cannot go on a second one; it is reloaded by its number and
    ' cancelled, which frees its pallets.
    <Fact>
    Public Sub CSSMTM_SavesTemporaryDoWithoutMovingStock()
        Dim f = OpenFrom(Of FenvoRix.CSSMTM)(Menu1(), "NavCSSMTM")
        Messages()
        Ui.Run(Sub()
                   Type(f, "TbxCustPoNo", "T08PO1")
                   For Each p In {"T08P001", "T08P002"}
                       Type(f, "GTbxPalleteNo", p)
                       Click(f, "BtnAdd")
                   Next
                   Click(f, "BtnSave")
               End Sub)
        Assert.Contains("Data Save Completed.", Messages())
        Dim no = Ui.Get(Function() Find(f, "TbxDONo").Text)
        ' Temporary D/O numbers begin with TT.
        Assert.StartsWith("TT", no)
        Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM CS_DO_TEMP_ITEM WHERE DO_NO = '" & no & "'")))
        ' A temporary D/O takes nothing out: no T08 pallet has OUT_FLAG "*".
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM CS_FINISH_GOODS WHERE OUT_FLAG = '*' AND PACK_NO LIKE 'T08P%'")))
        ' With no delivery picked, "TO CONSIGNEE" is stored.
        Assert.Equal("TO CONSIGNEE", Sql("SELECT SEND_REM FROM CS_DO_TEMP WHERE DO_NO = '" & no & "'").ToString())
        Ui.Run(Sub() View(f, "XtraTabPage2", "BtnView"))
        ' The viewer's text holds the report parameter doNoTo with this number.
        Assert.Contains("doNoTo = " & no, Shown(f, "ReportViewerMini1"))
        Ui.Run(Sub()
                   Find(f, "TbxFromDate").Text = FenvoRix.DateFunction.THDateNow()
                   Find(f, "TbxToDate").Text = FenvoRix.DateFunction.THDateNow()
                   View(f, "XtraTabPage3", "BtnView2")
               End Sub)
        ' The period list passes BDATE; only its year is checked, so the check does not rest on
        ' the date's format.
        Assert.Contains("BDATE = " & Date.Today.ToString("yyyy"), Shown(f, "ReportViewerMini2"))
        Ui.Run(Sub()
                   ClickOwn(f, "BtnClear")
                   ' A second temporary D/O with T08P001 is refused, quoting the first one's
                   ' number.
                   Type(f, "TbxCustPoNo", "T08PO1")
                   Type(f, "GTbxPalleteNo", "T08P001")
               End Sub)
        Assert.Contains("Already issued Temp DO No. ['" & no & "']", Messages())
        Ui.MessageAnswer = DialogResult.Yes
        Ui.Run(Sub()
                   ClickOwn(f, "BtnClear")
                   ' Typing the saved number reloads the temporary D/O.
                   Type(f, "TbxDONo", no)
               End Sub)
        Assert.Equal(2, Ui.Get(Function() f.DataTable1.Rows.Count))
        ' The reloaded delivery shows "TO CONSIGNEE".
        Assert.Equal("TO CONSIGNEE", Ui.Get(Function() Find(f, "CboDelivery").Text))
        Ui.Run(Sub() Click(f, "BtnCancel"))
        Assert.Contains("Data Cancelled.", Messages())
        ' The cancel marks the header with CANCEL_FLAG "*".
        Assert.Equal("*", Sql("SELECT CANCEL_FLAG FROM CS_DO_TEMP WHERE DO_NO = '" & no & "'"))
        Ui.Run(Sub()
                   Type(f, "TbxCustPoNo", "T08PO1")
                   Type(f, "GTbxPalleteNo", "T08P001")
               End Sub)
        ' T08P001 is now accepted again: no message, and its quantity is filled in.
        Assert.Equal("", Messages())
        Assert.NotEqual("", Ui.Get(Function() Find(f, "GTbxQty").Text))
    End Sub

    ' CSSMDO3: an unknown coil is not found; a D/O of a mother coil takes the coil out of stock; the D/O reloads with it and is
    ' viewed, and its cancel puts the coil back.
    <Fact>
    Public Sub CSSMDO3_SavesCoilDeliveryAndReloadsIt()
        Dim f = OpenFrom(Of FenvoRix.CSSMDO3)(Menu1(), "NavCSSMDO3")
        Messages()
        Ui.Run(Sub()
                   Type(f, "TbxCustPoNo", "T08PO1")
                   ' On this screen the coil goes into GTbxPalleteNo too; an unknown coil number
                   ' gives the Mat No. message.
                   Type(f, "GTbxPalleteNo", "T08NONE")
               End Sub)
        Assert.Contains("This [Mat No.] not Found.", Messages())
        Ui.Run(Sub()
                   Type(f, "GTbxPalleteNo", "T08MAT1")
                   Click(f, "BtnAdd")
                   Click(f, "BtnSave")
               End Sub)
        Assert.Contains("Data Save Completed.", Messages())
        Dim no = Ui.Get(Function() Find(f, "TbxDONo").Text)
        ' The coil is out: OUT_FLAG "*" and DO_NO set to the new D/O.
        Assert.Equal("*", Sql("SELECT OUT_FLAG FROM CS_MOTHER_COIL WHERE MAT_NO = 'T08MAT1' AND DO_NO = '" & no & "'"))
        Ui.Run(Sub()
                   Click(f, "BtnClear")
                   Type(f, "TbxDONo", no)
               End Sub)
        ' Reloaded, the D/O line shows the coil number in PALLETE_NO.
        Assert.Equal("T08MAT1", Ui.Get(Function() f.DataTable1.Rows(0)("PALLETE_NO").ToString()))
        Ui.Run(Sub() View(f, "XtraTabPage2", "BtnView"))
        Assert.Contains("doNoTo = " & no, Shown(f, "ReportViewerMini1"))
        Ui.MessageAnswer = DialogResult.Yes
        Ui.Run(Sub() Click(f, "BtnCancel"))
        Assert.Contains("Data Cancelled.", Messages())
        Assert.Equal("*", Sql("SELECT CANCEL_FLAG FROM CS_DO WHERE DO_NO = '" & no & "'"))
        ' After the cancel the coil's OUT_FLAG is NULL again.
        Assert.True(IsDBNull(Sql("SELECT OUT_FLAG FROM CS_MOTHER_COIL WHERE MAT_NO = 'T08MAT1'")))
    End Sub

    ' CSSMTF1: a transfer of a mother coil (internal D/O type 1) is saved; a coil already out is not
    ' found; the transfer, looked up again, is cancelled and the coil is back.
    <Fact>
    Public Sub CSSMTF1_TransfersCoilOnce()
        Dim f = OpenFrom(Of FenvoRix.CSSMTF1)(Menu1(), "NavCSSMTF1")
        Messages()
        Ui.Run(Sub()
                   Type(f, "TbxCustCode", "T08C")
                   Type(f, "GTbxMatNo", "T08MAT1")
                   Click(f, "BtnAdd")
                   Click(f, "BtnSave")
               End Sub)
        Assert.Contains("Data Save Completed.", Messages())
        Dim no = Ui.Get(Function() Find(f, "TbxTransferNo").Text)
        ' DO_TYPE "1" marks a coil transfer.
        Assert.Equal("1", CStr(Sql("SELECT DO_TYPE FROM CS_INTERNAL_DO WHERE DO_NO = '" & no & "'")))
        ' The coil records the transfer's number in DO_NO.
        Assert.Equal(no, CStr(Sql("SELECT DO_NO FROM CS_MOTHER_COIL WHERE MAT_NO = 'T08MAT1'")))
        Ui.Run(Sub()
                   Click(f, "BtnClear")
                   ' After a clear, the same coil is not found, since it is already out.
                   Type(f, "GTbxMatNo", "T08MAT1")
               End Sub)
        Assert.Contains("not Found", Messages())
        Ui.MessageAnswer = DialogResult.Yes
        Ui.Run(Sub()
                   ' The transfer is loaded by its number before the cancel.
                   Type(f, "TbxTransferNo", no)
                   Click(f, "BtnCancel")
               End Sub)
        Assert.Contains("Data Cancelled.", Messages())
        Assert.True(IsDBNull(Sql("SELECT OUT_FLAG FROM CS_MOTHER_COIL WHERE MAT_NO = 'T08MAT1'")))
    End Sub
    ' CSPD: a coil is delivered directly: it becomes a pack of the process, already out, and the coil is
    ' used up and refused again; the delivery is viewed, then cancelled: the pack is gone and the coil back. Nothing to
    ' save is refused.
    <Fact>
    Public Sub CSPD_DeliversCoilDirectly()
        ' The coil gets P_REMAIN_WT equal to its REMAIN_WT of 3000 and a commodity, and one item
        ' row is added. The checks below show the whole 3000 going into the pack and the item row
        ' taking the process number.
        Sql("UPDATE CS_MOTHER_COIL SET P_REMAIN_WT = REMAIN_WT, COMMODITY = 'T08' WHERE MAT_NO = 'T08MAT1'")
        Sql("INSERT INTO CS_MOTHER_COIL_ITEM (MAT_NO, ITEM) VALUES ('T08MAT1', 1)")
        Dim f = OpenFrom(Of FenvoRix.CSPD)(Menu1(), "NavCSPD")
        Messages()
        ' Saving with nothing entered stops at the missing Mat Code.
        Ui.Run(Sub() Click(f, "BtnSave"))
        Assert.Equal("Please Fill [Mat Code] before Save.", Messages())
        Ui.Run(Sub()
                   ' The coil goes into the search box and the P/O into the order box,
                   ' SimpleButton6 is clicked, then the save.
                   Type(f, "TextBoxSearchPFRF1", "T08MAT1")
                   Type(f, "TbxOrderNo", "T08PO1")
                   Click(f, "SimpleButton6")
                   Click(f, "BtnSave")
               End Sub)
        Assert.Contains("Data Save Completed.", Messages())
        Dim no = Ui.Get(Function() Find(f, "TbxProcessNo").Text)
        ' Direct delivery numbers begin with DD.
        Assert.StartsWith("DD", no)
        ' The new pack is already out, has the process number as IN_NO and carries the whole 3000.
        ' The coil has 0 left.
        Assert.Equal(3000, CInt(Sql("SELECT OUT_WT FROM CS_FINISH_GOODS WHERE IN_NO = '" & no & "' AND OUT_FLAG = '*' AND MAT_NO = 'T08MAT1'")))
        Assert.Equal(0, CInt(Sql("SELECT REMAIN_WT FROM CS_MOTHER_COIL WHERE MAT_NO = 'T08MAT1'")))
        Assert.Equal(no, CStr(Sql("SELECT OUT_NO FROM CS_MOTHER_COIL_ITEM WHERE MAT_NO = 'T08MAT1'")))
        ' The used coil, typed again, is refused with the number of the process that used it.
        Ui.Run(Sub() Type(f, "TextBoxSearchPFRF1", "T08MAT1"))
        Assert.Equal("This Mat No. use in Process '" & no & "'", Messages())
        Ui.Run(Sub() View(f, "XtraTabPage2", "BtnView"))
        Assert.Contains("INNo = " & no, Shown(f, "ReportViewerMini1"))
        Ui.Run(Sub() Click(f, "BtnCancel"))
        ' This screen's cancel message is "Data Cancel Completed.", unlike the "Data Cancelled."
        ' of the others.
        Assert.Equal("Data Cancel Completed.", Messages())
        Assert.Equal("*", Sql("SELECT CANCEL_FLAG FROM CS_DIRECT_DELI WHERE PROCESS_NO = '" & no & "'"))
        Assert.Equal(3000, CInt(Sql("SELECT REMAIN_WT FROM CS_MOTHER_COIL WHERE MAT_NO = 'T08MAT1'")))
        ' The cancel deletes the pack, restores 3000 on the coil and clears its OUT_FLAG; the
        ' delivery row stays, marked cancelled.
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM CS_FINISH_GOODS WHERE IN_NO = '" & no & "'")))
        Assert.True(IsDBNull(Sql("SELECT OUT_FLAG FROM CS_MOTHER_COIL WHERE MAT_NO = 'T08MAT1'")))
    End Sub
    ' CSP08 and CSP08D (its code written after CSP08): a D/O of two packs is saved under the number
    ' typed, with the packs' warehouse, and found again by it; without a customer it is refused.
    <Fact>
    Public Sub CSP08_SavesDoOfTwoPacksAndRefusesWithoutCustomer()
        ' Both screens go through the same steps in PackDo.
        PackDo(Of FenvoRix.CSP08)("NavCSP08")
    End Sub

    <Fact>
    Public Sub CSP08D_SavesDoOfTwoPacksAndRefusesWithoutCustomer()
        PackDo(Of FenvoRix.CSP08D)("NavCSP08D")
    End Sub

    Private Sub PackDo(Of T As Form)(link As String)
        ' Warehouse T08W is used for the lines; CleanUp removes it.
        Sql("INSERT INTO CS_WAREHOUSE_CODE (WH_CODE, WH_NAME) VALUES ('T08W', 'T08 WH')")
        Dim f = OpenFrom(Of T)(Menu1(), link)
        Messages()
        Ui.Run(Sub()
                   ' The D/O number is typed by the user, not generated, so the checks use T08DO1
                   ' directly.
                   Type(f, "TbxDONo", "T08DO1")
                   Type(f, "TbxDODate", FenvoRix.DateFunction.THDateNow())
                   Click(f, "BtnSave")
               End Sub)
        ' Without a customer the save is refused; only the field name is matched.
        Assert.Contains("Cust Code", Messages())
        Ui.Run(Sub()
                   Type(f, "TbxCustCode", "T08C")
                   For Each p In {"T08P001", "T08P002"}
                       Type(f, "GTbxPackNo", p)
                       ' Each pack line gets warehouse T08W, which the save writes onto the pack.
                       Type(f, "GTbxWHCode", "T08W")
                       Click(f, "BtnAdd")
                   Next
                   Click(f, "BtnSave")
               End Sub)
        ' The screen's own save message, matched in its own wording.
        Assert.Contains("บันทึกข้อมูลเรียบร้อยแล้ว", Messages())
        Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM CS_DO_ITEM WHERE DO_NO = 'T08DO1'")))
        Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM CS_FINISH_GOODS WHERE WH_CODE = 'T08W' AND OUT_NO = 'T08DO1'")))
        Ui.Run(Sub()
                   Click(f, "BtnClear")
                   Type(f, "TbxDONo", "T08DO1")
               End Sub)
        ' f is known only as a Form, so DataTable1 is read by reflection; the reloaded D/O shows
        ' both packs.
        Assert.Equal(2, Ui.Get(Function() DirectCast(f.GetType().GetProperty("DataTable1", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(f), DataTable).Rows.Count))
    End Sub

    ' CSP14 (old menu link, joined here): a consigned D/O is posted with its delivery date and the posting deleted.
    <Fact>
    Public Sub CSP14_PostsConsignedDoAndDeletesPosting()
        Dim doNo = MakeDo("T08P001")
        ' The D/O is marked consigned straight in the table.
        Sql("UPDATE CS_DO SET CONSIGN_FLAG = '*' WHERE DO_NO = '" & doNo & "'")
        Dim f = OpenFrom(Of FenvoRix.CSP14)(Ui.Get(Function() CType(Ui.DefaultForm(Of FenvoRix.MainMenu)(), Form)), "NavCSP14")
        Messages()
        Ui.Run(Sub()
                   Type(f, "TbxDONo", doNo)
                   ' Loading the D/O and saving without a delivery date is refused.
                   Click(f, "BtnSave")
               End Sub)
        Assert.Contains("Please Fill [Delivery Date] before Save.", Messages())
        Ui.Run(Sub()
                   ' The date box is set directly, without the Leave that Type raises.
                   Find(f, "TbxDeliveryDate").Text = FenvoRix.DateFunction.THDateNow()
                   Click(f, "BtnSave")
               End Sub)
        Assert.Contains("Data Save Completed.", Messages())
        Assert.Equal("*", Sql("SELECT DO_FLAG FROM CS_DO WHERE DO_NO = '" & doNo & "'"))
        Ui.MessageAnswer = DialogResult.Yes
        ' BtnDelete removes the posting, so DO_FLAG is NULL again.
        Ui.Run(Sub() Click(f, "BtnDelete"))
        Assert.Contains("Data Deleted.", Messages())
        Assert.True(IsDBNull(Sql("SELECT DO_FLAG FROM CS_DO WHERE DO_NO = '" & doNo & "'")))
    End Sub
    ' CSSMDO_OT and CSSMDO2_OT (subcon), old menu: a D/O without lines is refused; a D/O of old stock makes its pack, already out, and
    ' is viewed; the cancel removes the pack again.
    <Fact>
    Public Sub CSSMDO_OT_SavesOldStockDoAndCancelsIt()
        ' consign is the CONSIGN_FLAG expected on the saved D/O: none here, "*" for CSSMDO2_OT.
        OldStockDo(Of FenvoRix.CSSMDO_OT)("NavCSSMDO_OT", "")
    End Sub

    <Fact>
    Public Sub CSSMDO2_OT_SavesSubconOldStockDoAndCancelsIt()
        OldStockDo(Of FenvoRix.CSSMDO2_OT)("NavCSSMDO2_OT", "*")
    End Sub

    Private Sub OldStockDo(Of T As Form)(link As String, consign As String)
        Dim f = OpenFrom(Of T)(Ui.Get(Function() CType(Ui.DefaultForm(Of FenvoRix.MainMenu)(), Form)), link)
        Messages()
        Ui.Run(Sub()
                   Type(f, "TbxCustPoNo", "T08PO1")
                   ' Only the P/O is typed, with no line, so the save is refused.
                   Click(f, "BtnSave")
               End Sub)
        Assert.Contains("Please Fill [Data in Table] before Save.", Messages())
        Ui.Run(Sub()
                   ' Pack T08OLD1 is in no table yet; its line is typed out in full.
                   Type(f, "GTbxPalleteNo", "T08OLD1")
                   Type(f, "GTbxMatNo", "T08MATOLD")
                   Type(f, "GTbxSpec", "T08SPEC")
                   Type(f, "GTbxMatCode", "T08M")
                   Type(f, "GTbxSize", "1X100X200")
                   Type(f, "GTbxQty", "5")
                   Type(f, "GTbxWt", "100")
                   Click(f, "BtnAdd")
                   Click(f, "BtnSave")
               End Sub)
        Assert.Contains("Data Save Completed.", Messages())
        Dim no = Ui.Get(Function() Find(f, "TbxDONo").Text)
        ' DO_TYPE "5" marks an old-stock D/O.
        Assert.Equal("5", CStr(Sql("SELECT DO_TYPE FROM CS_DO WHERE DO_NO = '" & no & "'")))
        ' The save creates pack T08OLD1 already out on the D/O, with OUT_WT equal to the typed
        ' 100.
        Assert.Equal(100, CInt(Sql("SELECT OUT_WT FROM CS_FINISH_GOODS WHERE PACK_NO = 'T08OLD1' AND OUT_NO = '" & no & "'")))
        ' IFNULL turns a missing flag into "", so the empty consign of CSSMDO_OT compares equal.
        Assert.Equal(consign, CStr(Sql("SELECT IFNULL(CONSIGN_FLAG, '') FROM CS_DO WHERE DO_NO = '" & no & "'")))
        Ui.Run(Sub() View(f, "XtraTabPage2", "BtnView"))
        Assert.Contains("doNoTo = " & no, Shown(f, "ReportViewerMini1"))
        Ui.MessageAnswer = DialogResult.Yes
        Ui.Run(Sub() Click(f, "BtnCancel"))
        Assert.Contains("Data Cancelled.", Messages())
        ' The cancel deletes the pack again.
        Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM CS_FINISH_GOODS WHERE PACK_NO = 'T08OLD1'")))
    End Sub
    ' CSP24: each transfer is found under the type a user picks for it, M/C for a coil transfer
    ' (CSSMTF1) and F/G for a pallet transfer (CSSMTF2); the coil transfer is posted with a delivery
    ' date later than its D/O date (not on it), in the same month, and the posting is undone.
    <Fact>
    Public Sub CSP24_FindsTransfersByTypeAndPostsThem()
        ' Yesterday, or today on the first of a month, so both doDate and doDate + 1 stay in the
        ' same month. On the 15th the D/O is dated the 14th and the delivery the 15th; on the 1st,
        ' the 1st and the 2nd.
        Dim doDate = If(Date.Today.Day = 1, Date.Today, Date.Today.AddDays(-1))
        ' Makes a one-line transfer through CS_<kind>_HEADER and CS_<kind>_DETAIL on one
        ' connection and returns the generated number. key names the detail parameter that carries
        ' the coil or pack.
        Dim transfer = Function(kind As String, item As String, key As String, value As String) As String
                           Using conn As New SqlConnection(ConnText)
                               conn.Open()
                               Dim h As New SqlCommand("CS_" & kind & "_HEADER", conn) With {.CommandType = CommandType.StoredProcedure}
                               h.Parameters.AddWithValue("@P_DO_DATE", doDate)
                               h.Parameters.AddWithValue("@P_CUST_CODE", "T08C")
                               h.Parameters.AddWithValue("@P_USER_ID", "T08USER")
                               h.Parameters.Add("@P_OUT_DO_NO", SqlDbType.VarChar, 255).Direction = ParameterDirection.Output
                               h.ExecuteNonQuery()
                               Dim no = CStr(h.Parameters("@P_OUT_DO_NO").Value)
                               Dim d As New SqlCommand("CS_" & kind & "_DETAIL", conn) With {.CommandType = CommandType.StoredProcedure}
                               d.Parameters.AddWithValue("@P_DO_NO", no)
                               d.Parameters.AddWithValue("@P_ITEM", item)
                               d.Parameters.AddWithValue(key, value)
                               d.Parameters.AddWithValue("@P_USER_ID", "T08USER")
                               d.ExecuteNonQuery()
                               Return no
                           End Using
                       End Function
        ' IDO2 takes a coil by @P_MAT_NO, IDO a pallet by @P_PACK_NO.
        Dim coils = transfer("IDO2", "1", "@P_MAT_NO", "T08MAT1")
        Dim packs = transfer("IDO", "1", "@P_PACK_NO", "T08P001")
        Dim f = OpenFrom(Of FenvoRix.CSP24)(Menu1(), "NavCSP24")
        ' Picks the radio item whose description contains the caption; Single fails if none or
        ' several match.
        Dim pick = Sub(caption As String)
                       Dim r = DirectCast(Find(f, "RdoType"), DevExpress.XtraEditors.RadioGroup)
                       r.SelectedIndex = Enumerable.Range(0, r.Properties.Items.Count).Single(Function(i) r.Properties.Items(i).Description.Contains(caption))
                   End Sub
        Messages()
        Ui.Run(Sub()
                   ' The type is picked before the number is typed; the pallet transfer is found
                   ' under F/G with no message, and its first row is T08P001.
                   pick("F/G")
                   Type(f, "TbxDONo", packs)
               End Sub)
        Assert.Equal("", Messages())
        Assert.Equal("T08P001", Ui.Get(Function() f.DataTable1.Rows(0)("PACK_NO").ToString()))
        Ui.Run(Sub()
                   pick("M/C")
                   Type(f, "TbxDONo", coils)
                   ' A delivery date equal to the D/O date is refused: it must be later.
                   Type(f, "TbxDeliveryDate", doDate.ToString("dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture))
                   Click(f, "BtnSave")
               End Sub)
        Assert.Equal("Delivery Date Must Newer than D/O Date.", Messages())
        Ui.Run(Sub()
                   ' The next day is accepted: the transfer gets DO_FLAG "*" and the coil an
                   ' OUT_DATE.
                   Type(f, "TbxDeliveryDate", doDate.AddDays(1).ToString("dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture))
                   Click(f, "BtnSave")
               End Sub)
        Assert.Equal("Data Save Completed.", Messages())
        Assert.Equal("*", Sql("SELECT DO_FLAG FROM CS_INTERNAL_DO WHERE DO_NO = '" & coils & "'"))
        Assert.False(IsDBNull(Sql("SELECT OUT_DATE FROM CS_MOTHER_COIL WHERE MAT_NO = 'T08MAT1'")))
        Ui.MessageAnswer = DialogResult.Yes
        Ui.Run(Sub()
                   ' The posted transfer is loaded again and cancelled, which clears both.
                   Type(f, "TbxDONo", coils)
                   Click(f, "BtnCancel")
               End Sub)
        Assert.Contains("Data Cancelled.", Messages())
        Assert.True(IsDBNull(Sql("SELECT DO_FLAG FROM CS_INTERNAL_DO WHERE DO_NO = '" & coils & "'")))
        Assert.True(IsDBNull(Sql("SELECT OUT_DATE FROM CS_MOTHER_COIL WHERE MAT_NO = 'T08MAT1'")))
    End Sub
    ' CSSMDO4: no customer is refused; a special-case D/O (type 3) of lines as typed; a line naming a pack takes its weight out
    ' of it, and gets it back when the D/O, looked up again, is cancelled. The D/O is viewed.
    <Fact>
    Public Sub CSSMDO4_SavesSpecialDoOfTypedLines()
        Dim f = OpenFrom(Of FenvoRix.CSSMDO4)(Menu1(), "NavCSSMDO4")
        Messages()
        Ui.Run(Sub() Click(f, "BtnSave"))
        ' Saving with nothing entered stops at the missing customer.
        Assert.Equal("Please Fill [Customer] before Save.", Messages())
        Ui.Run(Sub()
                   Type(f, "TbxCustCode", "T08C")
                   ' T08SP1 names no pack, while T08P001 is a pallet in stock; each line is 1
                   ' piece of 200.
                   For Each p In {"T08SP1", "T08P001"}
                       Type(f, "GTbxPalleteNo", p)
                       Type(f, "GTbxQty", "1")
                       Type(f, "GTbxWt", "200")
                       Click(f, "BtnAdd")
                   Next
                   Click(f, "BtnSave")
               End Sub)
        Assert.Contains("Data Save Completed.", Messages())
        Dim no = Ui.Get(Function() Find(f, "TbxDONo").Text)
        ' DO_TYPE "3" marks the special-case D/O.
        Assert.Equal("3", CStr(Sql("SELECT DO_TYPE FROM CS_DO WHERE DO_NO = '" & no & "'")))
        ' Two lines of 200 each: 400.
        Assert.Equal(400, CInt(Sql("SELECT SUM(DO_WT) FROM CS_DO_ITEM WHERE DO_NO = '" & no & "'")))
        ' The line naming T08P001 takes 200 of its 500, leaving 300.
        Assert.Equal(300, CInt(Sql("SELECT REMAIN_WT FROM CS_FINISH_GOODS WHERE PACK_NO = 'T08P001'")))
        Ui.Run(Sub() View(f, "XtraTabPage2", "BtnView"))
        Assert.Contains("doNoTo = " & no, Shown(f, "ReportViewerMini1"))
        Ui.MessageAnswer = DialogResult.Yes
        Ui.Run(Sub()
                   Type(f, "TbxDONo", no)
                   Click(f, "BtnCancel")
               End Sub)
        Assert.Contains("Data Cancelled.", Messages())
        Assert.Equal("*", Sql("SELECT CANCEL_FLAG FROM CS_DO WHERE DO_NO = '" & no & "'"))
        ' The cancel gives the 200 back: 500.
        Assert.Equal(500, CInt(Sql("SELECT REMAIN_WT FROM CS_FINISH_GOODS WHERE PACK_NO = 'T08P001'")))
    End Sub

    ' CSSMDO2: a pallet not consigned is refused; a subcon D/O of consigned pallets is saved as
    ' consigned, viewed and cancelled.
    <Fact>
    Public Sub CSSMDO2_SavesSubconDo()
        Dim f = OpenFrom(Of FenvoRix.CSSMDO2)(Menu1(), "NavCSSMDO2")
        Messages()
        Ui.Run(Sub()
                   Type(f, "TbxCustPoNo", "T08PO1")
                   ' The pallet has no CONSIGN_FLAG yet, so this screen refuses it.
                   Type(f, "GTbxPalleteNo", "T08P001")
               End Sub)
        Assert.Contains("This [Pallete No.] is not for SUBCON.", Messages())
        ' Both pallets are marked consigned in the table, then added without typing the P/O again.
        Sql("UPDATE CS_FINISH_GOODS SET CONSIGN_FLAG = '*' WHERE PACK_NO LIKE 'T08P%'")
        Ui.Run(Sub()
                   For Each p In {"T08P001", "T08P002"}
                       Type(f, "GTbxPalleteNo", p)
                       Click(f, "BtnAdd")
                   Next
                   Click(f, "BtnSave")
               End Sub)
        Assert.Contains("Data Save Completed.", Messages())
        Dim no = Ui.Get(Function() Find(f, "TbxDONo").Text)
        ' The D/O is saved as consigned.
        Assert.Equal("*", Sql("SELECT CONSIGN_FLAG FROM CS_DO WHERE DO_NO = '" & no & "'"))
        Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM CS_FINISH_GOODS WHERE OUT_NO = '" & no & "'")))
        Ui.Run(Sub() View(f, "XtraTabPage2", "BtnView"))
        Assert.Contains("doNoTo = " & no, Shown(f, "ReportViewerMini1"))
        Ui.MessageAnswer = DialogResult.Yes
        Ui.Run(Sub() Click(f, "BtnCancel"))
        Assert.Contains("Data Cancelled.", Messages())
        Assert.Equal("*", Sql("SELECT CANCEL_FLAG FROM CS_DO WHERE DO_NO = '" & no & "'"))
        ' The cancel gives both pallets back.
        Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM CS_FINISH_GOODS WHERE OUT_FLAG IS NULL AND PACK_NO LIKE 'T08P%'")))
    End Sub
    ' A temporary D/O of customer T08C holding the given packs, items numbered from 1.
    Private Shared Function MakeTempDo(ParamArray packs As String()) As String
        Using conn As New SqlConnection(ConnText)
            conn.Open()
            ' Same shape as MakeDo, but with no DO_NO parameter; the header procedure numbers the
            ' temporary D/O and returns it in @P_OUT_DO_NO.
            Dim h As New SqlCommand("CS_DO_TEMP_HEADER", conn) With {.CommandType = CommandType.StoredProcedure}
            h.Parameters.AddWithValue("@P_DO_DATE", Date.Today)
            h.Parameters.AddWithValue("@P_CUST_PO_NO", "T08PO1")
            h.Parameters.AddWithValue("@P_CUST_CODE", "T08C")
            h.Parameters.AddWithValue("@P_USER_ID", "T08USER")
            h.Parameters.Add("@P_OUT_DO_NO", SqlDbType.VarChar, 255).Direction = ParameterDirection.Output
            h.ExecuteNonQuery()
            Dim temp = CStr(h.Parameters("@P_OUT_DO_NO").Value)
            For i = 0 To packs.Length - 1
                Dim d As New SqlCommand("CS_DO_TEMP_DETAIL", conn) With {.CommandType = CommandType.StoredProcedure}
                d.Parameters.AddWithValue("@P_DO_NO", temp)
                d.Parameters.AddWithValue("@P_ITEM", CStr(i + 1))
                d.Parameters.AddWithValue("@P_PACK_NO", packs(i))
                d.Parameters.AddWithValue("@P_USER_ID", "T08USER")
                d.ExecuteNonQuery()
            Next
            Return temp
        End Using
    End Function

    ' CSSMDO: a temporary D/O entered while another D/O is on screen is made into a D/O of its own;
    ' the D/O that was on screen keeps its lines.
    <Fact>
    Public Sub CSSMDO_TemporaryDoAfterLoadedDoMakesNewDo()
        ' shown holds T08P001 and the temporary D/O holds T08P002.
        Dim shown = MakeDo("T08P001")
        Dim temp = MakeTempDo("T08P002")
        Dim f = OpenFrom(Of FenvoRix.CSSMDO)(Menu1(), "NavCSSMDO")
        Messages()
        Ui.Run(Sub()
                   ' The existing D/O is loaded first.
                   Type(f, "TbxDONo", shown)
                   Dim c = Find(f, "TbxTempDoNo")
                   c.Focus()
                   c.Text = temp
                   ' The temporary number is taken on Enter, so the protected OnKeyDown is raised
                   ' by reflection with Keys.Enter.
                   GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {New KeyEventArgs(Keys.Enter)})
                   ' Focus goes to SAVE before the click, as a user's click moves it, so the
                   ' temporary-number box loses focus first.
                   Find(f, "BtnSave").Focus()
                   Click(f, "BtnSave")
               End Sub)
        Assert.Equal("Data Save Completed.", Messages())
        Dim no = Ui.Get(Function() Find(f, "TbxDONo").Text)
        ' The save made a new D/O instead of adding to the loaded one.
        Assert.NotEqual(shown, no)
        Assert.Equal(no, CStr(Sql("SELECT OUT_NO FROM CS_FINISH_GOODS WHERE PACK_NO = 'T08P002'")))
        Assert.Equal(shown, CStr(Sql("SELECT OUT_NO FROM CS_FINISH_GOODS WHERE PACK_NO = 'T08P001'")))
        ' The loaded D/O still has its one line, and T08P001 stays on it.
        Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM CS_DO_ITEM WHERE DO_NO = '" & shown & "'")))
    End Sub

    ' CSSMDO: a D/O is made from a temporary D/O (number + Enter) and viewed; the temporary D/O cannot be issued twice.
    <Fact>
    Public Sub CSSMDO_IssuesTemporaryDoOnceAndViewsIt()
        Dim temp = MakeTempDo("T08P001", "T08P002")
        Dim f = OpenFrom(Of FenvoRix.CSSMDO)(Menu1(), "NavCSSMDO")
        Messages()
        ' The same Enter as in the test above, kept in a lambda so it can run twice.
        Dim enter = Sub()
                        Dim c = Find(f, "TbxTempDoNo")
                        c.Focus()
                        c.Text = temp
                        GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {New KeyEventArgs(Keys.Enter)})
                    End Sub
        Ui.Run(Sub()
                   enter()
                   ' Clicking SAVE takes the focus, as a user's click does.
                   Find(f, "BtnSave").Focus()
                   Click(f, "BtnSave")
                   View(f, "XtraTabPage2", "BtnView")
               End Sub)
        Assert.Equal("Data Save Completed.", Messages())
        Dim no = Ui.Get(Function() Find(f, "TbxDONo").Text)
        ' Both pallets of the temporary D/O went out on the new D/O.
        Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM CS_FINISH_GOODS WHERE OUT_NO = '" & no & "'")))
        Assert.Contains("doNoTo = " & no, Shown(f, "ReportViewerMini1"))
        Ui.Run(Sub()
                   ClickOwn(f, "BtnClear")
                   ' After a clear, the same temporary number is refused, quoting the D/O already
                   ' issued from it.
                   enter()
               End Sub)
        Assert.Contains("already issued D/O " & no, Messages())
    End Sub
End Class
