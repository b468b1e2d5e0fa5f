Imports System.IO
Imports System.Reflection
Imports DevExpress.XtraNavBar

' The search screens, cancel invoice and stock pricing, each opened by its link on MainMenu1 and
' driven once as a user does: rows are put in the database, values typed, buttons clicked. Needs
' MariaDB with db/ loaded and the SQL Server replacement on 127.0.0.1:1433, and a display.
<Collection("Configuration")>
Public Class MasterSearchTests

    Private Const Server As String = "127.0.0.1"

    ' Points the program at LORROZA_FACTORY through an ini file, as at start-up.
    Private Shared Sub Connect()
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "FenvoRix-search-" & Guid.NewGuid.ToString("N") & ".ini")
        File.WriteAllText(path, "[LOCAL]" & vbLf & "DESCRIPTION=Test" & vbLf & "DATASOURCE=" & Server & vbLf & _
                          "DATABASE=LORROZA_FACTORY" & vbLf & "USER=sa" & vbLf & "PASSWORD=YOUR_DB_PASSWORD" & vbLf)
        Try
            FenvoRix.Configuration.ConfigLoader(path)
        Finally
            File.Delete(path)
        End Try
        FenvoRix.Configuration.LoginUser = "TEST"
    End Sub

    ' Runs SQL with parameters given as name, value, name, value ...
    Private Shared Function Sql(text As String, ParamArray args As Object()) As DataTable
        Using conn As New SqlConnection(FenvoRix.Configuration.GetSqlConnString())
            Dim cmd As SqlCommand = conn.CreateCommand
            cmd.CommandText = text
            For i As Integer = 0 To args.Length - 1 Step 2
                cmd.Parameters.AddWithValue(CStr(args(i)), args(i + 1))
            Next
            Dim dt As New DataTable
            conn.Open()
            Using r = cmd.ExecuteReader()
                dt.Load(r)
            End Using
            Return dt
        End Using
    End Function

    ' Runs a screen's job on the UI thread in one go, from the click on its MainMenu1 link to its
    ' closing; checks that the link is off while the screen is open and back on after it closed.
    ' Returns the messages the screen showed. (One Ui.Run, because the program's default instance
    ' My.Forms.MainMenu1 is kept per call.)
    Private Shared Function WithScreen(Of T As Form)(linkName As String, job As Action(Of T)) As String()
        SyncLock Ui.Messages
            Ui.Messages.Clear()
        End SyncLock
        Ui.Run(Sub()
                   Dim menu = Ui.DefaultForm(Of FenvoRix.MainMenu1)()
                   Dim link = DirectCast(GetType(FenvoRix.MainMenu1).GetProperty(linkName, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(menu), NavBarItem)
                   Call New NavBarItemLink(link).PerformClick()
                   Dim screen = Application.OpenForms.OfType(Of T)().Single()
                   Assert.False(link.Enabled)
                   job(screen)
                   screen.Close()
                   Assert.True(link.Enabled)
               End Sub)
        SyncLock Ui.Messages
            Return Ui.Messages.ToArray()
        End SyncLock
    End Function

    Private Shared Function Field(f As Form, name As String) As Object
        Return f.GetType().GetField("_" & name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)
    End Function

    Private Shared Function Rows(f As Form) As DataTable
        Return DirectCast(Field(f, "DataTable1"), DataTable)
    End Function

    Private Shared Sub Click(f As Form, button As String)
        DirectCast(Field(f, button), IButtonControl).PerformClick()
    End Sub

    Private Shared Sub TypeIn(f As Form, box As String, text As String)
        DirectCast(Field(f, box), Control).Text = text
    End Sub

    ' A number typed in PF PROCESS SEARCH is found in the coil and the pack that hold it, each
    ' named with the PF screen that shows it.
    <Fact>
    Public Sub PfSearchFindsNumberInMotherCoilAndFinishGoods()
        Connect()
        Sql("DELETE FROM CS_MOTHER_COIL WHERE MAT_NO LIKE 'TPFQ%'")
        Sql("DELETE FROM CS_FINISH_GOODS WHERE PACK_NO LIKE 'TPFQ%'")
        Sql("INSERT INTO CS_MOTHER_COIL (MAT_NO, CUST_CODE) VALUES ('TPFQ0001M', 'C001')")
        Sql("INSERT INTO CS_FINISH_GOODS (PACK_NO, CUST_CODE) VALUES ('TPFQ0001P', 'C002')")
        Dim found As String() = Nothing
        Dim shown = WithScreen(Of FenvoRix.PFFIND)("NavPFFIND", Sub(screen)
                                                                    TypeIn(screen, "TbxKey", "PFQ0001")
                                                                    Click(screen, "BtnSearch")
                                                                    found = Rows(screen).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("PROGRAM") & " " & r("KEY_NO") & " " & r("DETAIL"))).ToArray()
                                                                End Sub)
        Assert.Equal({"PF001 TPFQ0001M C001", "PF005 TPFQ0001P C002"}, found)
        Assert.Empty(shown)
    End Sub

    ' RF PROCESS SEARCH finds a master row by a part of its name.
    <Fact>
    Public Sub RfSearchFindsCustomerByName()
        Connect()
        Sql("DELETE FROM CS_CUSTOMER WHERE CUST_CODE = 'TRFQ1'")
        Sql("INSERT INTO CS_CUSTOMER (CUST_CODE, CUST_NAME) VALUES ('TRFQ1', @NAME)", "@NAME", "QUOKKA STEEL WORKS")
        Dim found As String() = Nothing
        Dim shown = WithScreen(Of FenvoRix.RFFIND)("NavRFFIND", Sub(screen)
                                                                    TypeIn(screen, "TbxKey", "quokka steel")
                                                                    Click(screen, "BtnSearch")
                                                                    found = Rows(screen).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("PROGRAM") & " " & r("KEY_NO"))).ToArray()
                                                                End Sub)
        Assert.Equal({"RF002 TRFQ1"}, found)
        Assert.Empty(shown)
    End Sub

    ' SE PROCESS SEARCH finds an order sheet by its number, with its customer.
    <Fact>
    Public Sub SeSearchFindsOrderSheet()
        Connect()
        Sql("DELETE FROM CS_ORDER_SHEET WHERE ORDER_SHEET_NO LIKE 'TSEQ%'")
        Sql("INSERT INTO CS_ORDER_SHEET (ORDER_SHEET_NO, CUST_CODE) VALUES ('TSEQ0001', 'C003')")
        Dim found As String() = Nothing
        Dim shown = WithScreen(Of FenvoRix.SEFIND)("NavSEFIND", Sub(screen)
                                                                    TypeIn(screen, "TbxKey", "TSEQ00")
                                                                    Click(screen, "BtnSearch")
                                                                    found = Rows(screen).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("PROGRAM") & " " & r("KEY_NO") & " " & r("DETAIL"))).ToArray()
                                                                End Sub)
        Assert.Equal({"CSSMOS2 TSEQ0001 C003"}, found)
        Assert.Empty(shown)
    End Sub

    ' MATERIAL SEARCH lists only material in stock matching spec and size: a coil that went out
    ' and a coil of another size are left out.
    <Fact>
    Public Sub MaterialSearchListsStockBySpecAndSize()
        Connect()
        Sql("DELETE FROM CS_MATERIAL WHERE MAT_CODE = 'TSMQ'")
        Sql("DELETE FROM CS_MOTHER_COIL WHERE MAT_NO LIKE 'TSMQ%'")
        Sql("INSERT INTO CS_MATERIAL (MAT_CODE, MAT_SPEC) VALUES ('TSMQ', 'QSPEC-SM')")
        Sql("INSERT INTO CS_MOTHER_COIL (MAT_NO, MAT_CODE, SIZE, REMAIN_WT) VALUES ('TSMQ01', 'TSMQ', '1.2X1219XCOIL', 900)")
        Sql("INSERT INTO CS_MOTHER_COIL (MAT_NO, MAT_CODE, SIZE, REMAIN_WT, OUT_FLAG) VALUES ('TSMQ02', 'TSMQ', '1.2X1219XCOIL', 800, '*')")
        Sql("INSERT INTO CS_MOTHER_COIL (MAT_NO, MAT_CODE, SIZE, REMAIN_WT) VALUES ('TSMQ03', 'TSMQ', '1.2X914XCOIL', 700)")
        Dim found As String() = Nothing
        Dim shown = WithScreen(Of FenvoRix.SMFIND)("NavSMFIND", Sub(screen)
                                                                    TypeIn(screen, "TbxSpec", "QSPEC")
                                                                    TypeIn(screen, "TbxSize", "X1219X")
                                                                    Click(screen, "BtnSearch")
                                                                    found = Rows(screen).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("TYPE") & " " & r("MAT_NO"))).ToArray()
                                                                End Sub)
        Assert.Equal({"MC TSMQ01"}, found)
        Assert.Empty(shown)
    End Sub

    ' STOCK PRICING writes the typed unit price to every listed coil and shows the stock value.
    <Fact>
    Public Sub StockPricingUpdatesPriceOfListedCoils()
        Connect()
        Sql("DELETE FROM CS_MATERIAL WHERE MAT_CODE = 'TSPQ'")
        Sql("DELETE FROM CS_MOTHER_COIL WHERE MAT_NO LIKE 'TSPQ%'")
        Sql("INSERT INTO CS_MATERIAL (MAT_CODE, MAT_SPEC) VALUES ('TSPQ', 'QSPEC-SP')")
        Sql("INSERT INTO CS_MOTHER_COIL (MAT_NO, MAT_CODE, T, REMAIN_WT, UNIT_PRICE_THB) VALUES ('TSPQ01', 'TSPQ', 1.2, 1000, 10)")
        Sql("INSERT INTO CS_MOTHER_COIL (MAT_NO, MAT_CODE, T, REMAIN_WT, UNIT_PRICE_THB) VALUES ('TSPQ02', 'TSPQ', 1.2, 500, 10)")
        Sql("INSERT INTO CS_MOTHER_COIL (MAT_NO, MAT_CODE, T, REMAIN_WT, UNIT_PRICE_THB) VALUES ('TSPQ03', 'TSPQ', 2.0, 300, 10)")
        Dim listed As Integer
        Dim value As Decimal
        Dim shown = WithScreen(Of FenvoRix.CSSP)("NavCSSP", Sub(screen)
                                                                TypeIn(screen, "TbxSpec", "QSPEC-SP")
                                                                TypeIn(screen, "TbxThick", "1.2")
                                                                Click(screen, "BtnGetData")
                                                                listed = Rows(screen).Rows.Count
                                                                TypeIn(screen, "TbxPriceBath", "30")
                                                                Click(screen, "BtnUpdate")
                                                                value = CDec(Rows(screen).Rows(0)("STOCK_VALUE"))
                                                            End Sub)
        Assert.Equal(2, listed)
        Dim prices = Sql("SELECT MAT_NO, UNIT_PRICE_THB FROM CS_MOTHER_COIL WHERE MAT_NO LIKE 'TSPQ%' ORDER BY MAT_NO")
        Assert.Equal({30D, 30D, 10D}, prices.Rows.Cast(Of DataRow)().Select(Function(r) CDec(r("UNIT_PRICE_THB"))).ToArray())
        Assert.Equal(30000D, value)
        Assert.Equal({"Update Price Completed."}, shown)
    End Sub

    ' CANCEL INVOICE takes the invoiced mark off a D/O and removes its invoice lines, but not while
    ' the month of the D/O is locked.
    <Fact>
    Public Sub CancelInvoiceUnmarksDeliveryOrderAndRemovesInvoiceLines()
        Connect()
        Sql("DELETE FROM CS_DO WHERE DO_NO = 'TRFQ18'")
        Sql("DELETE FROM CS_DO_ITEM WHERE DO_NO = 'TRFQ18'")
        Sql("DELETE FROM CS_INVOICE_ITEM WHERE INV_NO = 'TRFQ18'")
        Sql("DELETE FROM CS_PROCESS_LOCK WHERE YEAR = '2024' AND MONTH = '2'")
        Sql("INSERT INTO CS_DO (DO_NO, DO_DATE, CUST_CODE, INV_FLAG) VALUES ('TRFQ18', '2024-02-01', 'C001', '*')")
        Sql("INSERT INTO CS_DO_ITEM (DO_NO, ITEM, PACK_NO, DO_QTY, DO_WT) VALUES ('TRFQ18', 1, 'TPK1', 1, 500)")
        Sql("INSERT INTO CS_INVOICE_ITEM (INV_NO, PACK_NO, PRC_TYPE, PRICE) VALUES ('TRFQ18', 'TPK1', 'KG', 25)")
        Dim before As String = "", after As String = "", locked As String = ""
        Dim price As Decimal
        Dim shown As String() = Nothing
        Ui.MessageAnswer = DialogResult.Yes
        Try
            shown = WithScreen(Of FenvoRix.RF018)("NavRF018", Sub(screen)
                                                                  Dim box = DirectCast(Field(screen, "TbxInvoiceNo"), Control)
                                                                  box.Text = "TRFQ18"
                                                                  ' Leaving the box loads the D/O, as when the user tabs out.
                                                                  GetType(Control).GetMethod("OnLeave", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(box, {EventArgs.Empty})
                                                                  before = DirectCast(Field(screen, "TbxStatus"), Control).Text
                                                                  price = CDec(Rows(screen).Rows.Cast(Of DataRow)().Single()("PRICE"))
                                                                  Sql("INSERT INTO CS_PROCESS_LOCK (YEAR, MONTH, LOCK_FLAG) VALUES ('2024', '2', '*')")
                                                                  Click(screen, "BtnCancel")
                                                                  locked = CStr(Sql("SELECT INV_FLAG FROM CS_DO WHERE DO_NO = 'TRFQ18'").Rows(0)(0))
                                                                  Sql("DELETE FROM CS_PROCESS_LOCK WHERE YEAR = '2024' AND MONTH = '2'")
                                                                  Click(screen, "BtnCancel")
                                                                  after = DirectCast(Field(screen, "TbxStatus"), Control).Text
                                                              End Sub)
        Finally
            Ui.MessageAnswer = DialogResult.OK
        End Try
        Assert.Equal("INVOICED", before)
        Assert.Equal("*", locked)
        Assert.Equal(25D, price)
        Assert.True(IsDBNull(Sql("SELECT INV_FLAG FROM CS_DO WHERE DO_NO = 'TRFQ18'").Rows(0)(0)))
        Assert.Equal(0, Sql("SELECT * FROM CS_INVOICE_ITEM WHERE INV_NO = 'TRFQ18'").Rows.Count)
        Assert.Equal("NOT INVOICED", after)
        Assert.Equal({"This month is locked.", "Do You Want to Cancel this Invoice ?", "Cancel Invoice Completed."}, shown)
    End Sub

    ' Each screen refuses its job while its key is empty.
    <Fact>
    Public Sub JobsWithoutTheirKeyAreRefused()
        Connect()
        Assert.Equal({"Please Fill [Search No.] before Search."}, WithScreen(Of FenvoRix.PFFIND)("NavPFFIND", Sub(screen) Click(screen, "BtnSearch")))
        Assert.Equal({"Please Fill [Code / Name] before Search."}, WithScreen(Of FenvoRix.RFFIND)("NavRFFIND", Sub(screen) Click(screen, "BtnSearch")))
        Assert.Equal({"Please Fill [Document No.] before Search."}, WithScreen(Of FenvoRix.SEFIND)("NavSEFIND", Sub(screen) Click(screen, "BtnSearch")))
        Assert.Equal({"Please Get Data before Update."}, WithScreen(Of FenvoRix.CSSP)("NavCSSP", Sub(screen) Click(screen, "BtnUpdate")))
    End Sub
End Class
