' The master-data screens (RF001-RF021), each opened from its MainMenu1 link and driven
' as a user does: type the code, leave the box, fill the fields, ADD, DELETE (cancel) and RE-USE,
' through the RF*_PROC00n procedures of db/p01-master.sql. Needs MariaDB with db/ loaded, the SQL
' Server replacement on 127.0.0.1:1433 and a display (xvfb-run). Test keys start with T01.
Imports System.Reflection
Imports DevExpress.XtraNavBar

''' <summary>
''' The shared collection keeps these tests from running in parallel with others that change the
''' static FenvoRix.Configuration fields.
''' </summary>
<Collection("Configuration")>
Public Class MasterTests

    ''' <summary>
    ''' Same server and catalog that UseDatabase sets; Sql opens its own connection with this
    ''' string, independent of the program's connection code.
    ''' </summary>
    Private Const ConnText As String = "Data Source=127.0.0.1;Initial Catalog=LORROZA_FACTORY;User ID=sa;Password=YOUR_DB_PASSWORD"

    ''' <summary>
    ''' Sets the static connection and login fields directly instead of through an ini; CFPassword
    ''' is set by reflection with both public and non-public flags, so it is reached whatever its
    ''' access level.
    ''' </summary>
    Private Shared Sub UseDatabase()
        FenvoRix.Configuration.CFDataSource = "127.0.0.1"
        FenvoRix.Configuration.CFDatabase = "LORROZA_FACTORY"
        FenvoRix.Configuration.CFUser = "sa"
        GetType(FenvoRix.Configuration).GetField("CFPassword", BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.Public).SetValue(Nothing, "YOUR_DB_PASSWORD")
        ' ADD is expected to stamp this value into USER_ID, which MasterIsAddedCancelledAndReused
        ' checks.
        FenvoRix.Configuration.LoginUser = "T01USER"
        FenvoRix.Configuration.LoginLevel = "1"
    End Sub

    Private Shared Function Sql(text As String) As Object
        Using conn As New SqlConnection(ConnText)
            conn.Open()
            ' ExecuteScalar gives the first column of the first row, Nothing when no row comes
            ' back, and DBNull when the row exists but the column is NULL; the tests rely on that
            ' difference.
            Return New SqlCommand(text, conn).ExecuteScalar()
        End Using
    End Function

    ' Types a value and leaves the box, as a user tabbing on.
    Private Shared Sub Type(f As Form, name As String, value As String)
        Dim c = Find(f, name)
        c.Text = value
        ' OnLeave is protected, so it is called by reflection; it raises Leave, the event these
        ' screens use to load the row for a typed code.
        GetType(Control).GetMethod("OnLeave", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' Reads and clears under one lock, so each call returns only the messages shown since the
    ''' previous call; tests use this to tie messages to a single click.
    ''' </summary>
    Private Shared Function Messages() As String()
        SyncLock Ui.Messages
            Dim m = Ui.Messages.ToArray()
            Ui.Messages.Clear()
            Return m
        End SyncLock
    End Function

    ' Clicks the screen's MainMenu1 link, runs the job on the open screen and closes it; the link is
    ' off while the screen is open and on again after it closed.
    Private Shared Sub WithScreen(linkName As String, job As Action(Of Form))
        ' Discards messages left by earlier steps or tests.
        Messages()
        ' Confirmation dialogs are answered Yes, so DELETE and RE-USE proceed without a prompt
        ' blocking the UI thread; the answer is not reset here.
        Ui.MessageAnswer = DialogResult.Yes
        Ui.Run(Sub()
                   Dim menu = Ui.DefaultForm(Of FenvoRix.MainMenu1)()
                   Dim link = DirectCast(GetType(FenvoRix.MainMenu1).GetProperty(linkName, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(menu), NavBarItem)
                   ' Taking the forms open before the click and keeping only the new one works for
                   ' any screen type; a click that opens no form or two fails Single.
                   Dim before = Application.OpenForms.Cast(Of Form)().ToList()
                   Call New NavBarItemLink(link).PerformClick()
                   Dim screen = Application.OpenForms.Cast(Of Form)().Except(before).Single()
                   Assert.False(link.Enabled)
                   Try
                       job(screen)
                   Finally
                       ' Closing in Finally keeps a failed job from leaving the screen open, which
                       ' would leave its link disabled for later tests.
                       screen.Close()
                   End Try
                   ' Checked after Close: closing the screen must re-enable its menu link.
                   Assert.True(link.Enabled)
               End Sub)
    End Sub

    ' ADD stores the record, DELETE marks it cancelled, RE-USE takes the mark off; each time the
    ' screen reloads the row and its button captions follow.
    <Theory>
    <InlineData("NavRF001", "TbxMC_CODE", "CS_MACHINE_CODE", "MC_CODE", "MC_NAME", "TbxMCName", "")>
    <InlineData("NavRF002", "TbxCUST_CODE", "CS_CUSTOMER", "CUST_CODE", "CUST_NAME", "TbxFullName", "TbxAbbrName=T01;TbxOfficeAddr=BKK;TbxFactoryAddr=AYT;TbxCredit=30;TbxDeliveryPlace1=GATE 1")>
    <InlineData("NavRF003", "TbxMAT_CODE", "CS_MATERIAL", "MAT_CODE", "MAT_ABV", "CboAbbr", "CboMatSpec=T01SPEC;TbxThickness=1.2")>
    <InlineData("NavRF003A", "TbxMAT_SPEC", "CS_MATERIAL_SPEC", "MAT_SPEC", "ALLOY", "TbxAlloy", "")>
    <InlineData("NavRF004", "TbxMAKER_CODE", "CS_MAKER", "MAKER_CODE", "MAKER_NAME", "TbxMakerName", "")>
    <InlineData("NavRF005", "TbxPACK_TYPE", "CS_PACK_TYPE", "PACK_TYPE", "DETAIL", "tbxDetail", "")>
    <InlineData("NavRF007", "TbxPROCESS", "CS_PROCESS", "PROCESS", "PROCESS_NAME", "TbxProcessName", "")>
    <InlineData("NavRF008", "TbxSUPPLIER_CODE", "CS_SUPPLY", "SUP_CODE", "NAME_ENG", "TbxNameEng", "TbxAddress1=BKK;TbxBeginDate=01/02/2567")>
    <InlineData("NavRF009", "TbxWH_CODE", "CS_WAREHOUSE_CODE", "WH_CODE", "WH_NAME", "TbxWHName", "")>
    <InlineData("NavRF010", "TbxDELIVERY_CODE", "CS_DELIVERY_PLACE", "DELI_PLACE_CODE", "DELI_PLACE_NAME", "TbxDeliPlaceName", "TbxCustCode=T01C")>
    <InlineData("NavRF012", "TbxST_AREA", "CS_STOCK_AREA", "ST_AREA", "AREA_NAME", "TbxAreaName", "")>
    <InlineData("NavRF019", "TbxQPoint", "CS_Q_POINT", "Q_POINT", "REMARKS", "tbxRemark", "")>
    <InlineData("NavRF020", "TbxLimitSample", "CS_LIMIT_SAMPLE", "LIMIT_SAMPLE", "REMARKS", "tbxRemark", "")>
    Public Sub MasterIsAddedCancelledAndReused(link As String, keyBox As String, table As String, keyCol As String, col As String, box As String, extra As String)
        UseDatabase()
        ' One clause serves the DELETE and every SELECT below, all on the fixed key T01K.
        Dim where = " FROM " & table & " WHERE " & keyCol & " = 'T01K'"
        Sql("DELETE" & where)
        ' Seeds the lists screens fill on opening and the T01C customer that RF010's TbxCustCode
        ' refers to.
        Lookups(True)
        Try
            Dim shown As New List(Of String)
            WithScreen(link, Sub(f)
                                 Type(f, keyBox, "T01K")
                                 ' A code with no row leaves the screen in ADD mode; after the
                                 ' save the caption must read UPDATE.
                                 Assert.Equal("ADD", Find(f, "BtnSave").Text)
                                 Type(f, box, "T01 VALUE")
                                 ' extra has the form "box=value;box=value"; each pair is split at
                                 ' "=" and typed, e.g. "TbxCredit=30" types 30 into TbxCredit. An
                                 ' empty string gives no pairs, and a value holding "=" would be
                                 ' cut there.
                                 For Each pair In extra.Split({";"c}, StringSplitOptions.RemoveEmptyEntries)
                                     Type(f, pair.Split("="c)(0), pair.Split("="c)(1))
                                 Next
                                 Click(f, "BtnSave")
                                 shown.AddRange(Messages())
                                 Assert.Equal("UPDATE", Find(f, "BtnSave").Text)
                                 Assert.Equal("T01 VALUE", CStr(Sql("SELECT " & col & where)))
                                 Assert.Equal("T01USER", CStr(Sql("SELECT USER_ID" & where)))
                                 Click(f, "BtnDelete")
                                 shown.AddRange(Messages())
                                 ' DELETE keeps the row and sets CANCEL_FLAG to '*'; the same
                                 ' button then reads RE-USE.
                                 Assert.Equal("*", CStr(Sql("SELECT CANCEL_FLAG" & where)))
                                 Assert.Equal("RE-USE", Find(f, "BtnDelete").Text)
                                 ' The customer screen keeps a cancelled customer read-only.
                                 If link = "NavRF002" Then Assert.False(Find(f, "BtnSave").Enabled)
                                 Click(f, "BtnDelete")
                                 shown.AddRange(Messages())
                                 ' RE-USE sets the flag back to NULL; the row still exists, so
                                 ' ExecuteScalar returns DBNull rather than Nothing.
                                 Assert.IsType(Of DBNull)(Sql("SELECT CANCEL_FLAG" & where))
                                 ' After RE-USE the name box and Save are enabled again, including
                                 ' on the customer screen that turned Save off while cancelled.
                                 Assert.True(Find(f, box).Enabled AndAlso Find(f, "BtnSave").Enabled)
                             End Sub)
            ' Confirmation prompts start with "Do You" and differ between screens, so they are
            ' dropped and only the three outcome messages are compared, in order.
            Assert.Equal({"Save Data Completed.", "Delete Data Completed.", "Recover Data Completed."}, shown.Where(Function(m) Not m.StartsWith("Do You")).ToArray())
        Finally
            Sql("DELETE" & where)
            ' With False, Lookups only deletes, so the seeded rows go even when an assertion
            ' failed.
            Lookups(False)
        End Try
    End Sub

    ' A name of only spaces is refused as an empty one is; nothing is written.
    <Theory>
    <InlineData("NavRF007", "TbxPROCESS", "CS_PROCESS", "PROCESS", "TbxProcessName", "Please Fill [Process Name] Before Save.")>
    <InlineData("NavRF009", "TbxWH_CODE", "CS_WAREHOUSE_CODE", "WH_CODE", "TbxWHName", "Please Fill [WH Name] Before Save.")>
    <InlineData("NavRF012", "TbxST_AREA", "CS_STOCK_AREA", "ST_AREA", "TbxAreaName", "Please Fill [Area Name] Before Save.")>
    Public Sub NameOfOnlySpacesIsRefused(link As String, keyBox As String, table As String, keyCol As String, box As String, refusal As String)
        UseDatabase()
        Dim where = " FROM " & table & " WHERE " & keyCol & " = 'T01K'"
        Sql("DELETE" & where)
        Try
            Dim shown As String() = Nothing
            WithScreen(link, Sub(f)
                                 Type(f, keyBox, "T01K")
                                 ' Three spaces must count as empty: the refusal is shown and the
                                 ' COUNT below proves no row was written.
                                 Type(f, box, "   ")
                                 Click(f, "BtnSave")
                                 shown = Messages()
                             End Sub)
            Assert.Equal({refusal}, shown)
            ' CLng makes the comparison independent of the integer type COUNT(*) comes back as.
            Assert.Equal(0L, CLng(Sql("SELECT COUNT(*)" & where)))
        Finally
            Sql("DELETE" & where)
        End Try
    End Sub

    ' A login level with no row in CS_USER_LEVEL has no rights: the screen opens with Save off.
    <Fact>
    Public Sub LevelWithoutRightsRowOpensWithSaveOff()
        UseDatabase()
        ' A level with no CS_USER_LEVEL row; because LoginLevel is shared static state, Finally
        ' restores "1" for the other tests.
        FenvoRix.Configuration.LoginLevel = "T01NOROW"
        Try
            WithScreen("NavRF001", Sub(f) Assert.False(Find(f, "BtnSave").Enabled))
        Finally
            FenvoRix.Configuration.LoginLevel = "1"
        End Try
    End Sub

    ' On a database just made by db/, the screens that select the first entry of a list no screen
    ' writes open: delivery types (RF002), checkers and approvers (CSPO), import types (CSP01_SUBCON).
    <Theory>
    <InlineData("NavRF002")>
    <InlineData("NavCSPO")>
    <InlineData("NavCSP01_SUBCON")>
    Public Sub ScreenOpensOnTheSeededLists(link As String)
        UseDatabase()
        ' WithScreen already fails if the click throws or opens no form; this only checks the
        ' screen came up visible.
        WithScreen(link, Sub(f) Assert.True(f.Visible))
    End Sub

    ' The picture picked with the file box's browse button is saved with the record and shown again
    ' when the code is typed; the clear button takes it off the screen. pictureAt: table.key.column.
    <Theory>
    <InlineData("NavRF005", "TbxPACK_TYPE", "CS_PACK_TYPE", "PACK_TYPE", "TbxImageFile", "PictureEdit1", "CS_PACK_TYPE.PACK_TYPE.PICTURE", "")>
    <InlineData("NavRF019", "TbxQPoint", "CS_Q_POINT", "Q_POINT", "TbxImageFile", "PictureEdit1", "CS_Q_POINT.Q_POINT.PICTURE", "")>
    <InlineData("NavRF020", "TbxLimitSample", "CS_LIMIT_SAMPLE", "LIMIT_SAMPLE", "TbxImageFile", "PictureEdit1", "CS_LIMIT_SAMPLE.LIMIT_SAMPLE.PICTURE", "")>
    <InlineData("NavRF021", "TbxTISID", "CS_TISI_LINK", "TISI_ID", "TbxImageFileLogo", "PicLogo", "CS_LOGO.LOGO_ID.LOGO_IMG", "https://t01.example/tis")>
    <InlineData("NavRF021", "TbxTISID", "CS_TISI_LINK", "TISI_ID", "TbxImageFileQRCode", "PicQRCode", "CS_TISI_LINK.TISI_ID.TISI_QR_CODE", "https://t01.example/tis")>
    Public Sub PictureIsSavedWithTheRecord(link As String, keyBox As String, table As String, keyCol As String, fileBox As String, picture As String, pictureAt As String, tisLink As String)
        UseDatabase()
        ' pictureAt splits into table, key column and picture column, e.g.
        ' "CS_LOGO.LOGO_ID.LOGO_IMG" gives CS_LOGO, LOGO_ID, LOGO_IMG; for the RF021 logo the
        ' picture lives in another table than the screen's own, hence two cleanup statements.
        Dim at = pictureAt.Split("."c)
        Dim cleanup = {"DELETE FROM " & table & " WHERE " & keyCol & " = 'T01K'", "DELETE FROM " & at(0) & " WHERE " & at(1) & " = 'T01K'"}
        Array.ForEach(cleanup, Sub(c) Sql(c))
        ' A 4×4 PNG with one red pixel in the Ui.Pictures folder; its width is checked again after
        ' reading the stored bytes back.
        Dim png = IO.Path.Combine(Ui.Pictures, "T01PICTURE.png")
        Using bmp As New Drawing.Bitmap(4, 4)
            bmp.SetPixel(1, 1, Drawing.Color.Red)
            bmp.Save(png, Drawing.Imaging.ImageFormat.Png)
        End Using
        Try
            Dim shown As String() = Nothing, pictures As New List(Of Boolean)
            WithScreen(link, Sub(f)
                                 Dim box = DirectCast(Find(f, fileBox), DevExpress.XtraEditors.ButtonEdit)
                                 Dim shows = Function() DirectCast(Find(f, picture), DevExpress.XtraEditors.PictureEdit).Image IsNot Nothing
                                 Type(f, keyBox, "T01K")
                                 If tisLink <> "" Then Type(f, "TbxTISLink", tisLink)
                                 ' The next file dialog is answered with this PNG, so the browse
                                 ' button picks it without a user.
                                 Ui.AnswerFileDialog(png)
                                 box.PerformButtonClick(box.Properties.Buttons(0))
                                 ' pictures records whether an image shows after browsing, after
                                 ' reloading the code and after the clear button: True, True,
                                 ' False.
                                 pictures.Add(shows())
                                 Click(f, "BtnSave")
                                 shown = Messages()
                                 ' Retyping the code and leaving reloads the row, so an image
                                 ' shown now must have come from the database.
                                 Type(f, keyBox, "T01K")
                                 pictures.Add(shows())
                                 ' Button 1 is the clear button; it only empties the picture on
                                 ' the screen.
                                 box.PerformButtonClick(box.Properties.Buttons(1))
                                 pictures.Add(shows())
                             End Sub)
            Assert.Equal({"Save Data Completed."}, shown)
            Assert.Equal({True, True, False}, pictures.ToArray())
            ' The stored column is read back as raw bytes and decoded; a width of 4 shows it is
            ' the bitmap made above.
            Dim stored = DirectCast(Sql("SELECT " & at(2) & " FROM " & at(0) & " WHERE " & at(1) & " = 'T01K'"), Byte())
            Using ms As New IO.MemoryStream(stored), img = Drawing.Image.FromStream(ms)
                Assert.Equal(4, img.Width)
            End Using
        Finally
            Array.ForEach(cleanup, Sub(c) Sql(c))
            IO.File.Delete(png)
        End Try
    End Sub

    ' The lists the screens fill on opening (delivery types, part symbols) and the customer a
    ' delivery place belongs to.
    Private Shared Sub Lookups(add As Boolean)
        ' Deletes in both modes, so adding always starts from fresh rows and removing is the same
        ' call with add False.
        Sql("DELETE FROM CS_DELIVERY WHERE DEL_CODE = 'T01D'")
        Sql("DELETE FROM CS_PART_SYMBOL WHERE SYMBOL_ID = 'T01S'")
        Sql("DELETE FROM CS_CUSTOMER WHERE CUST_CODE = 'T01C'")
        If Not add Then Return
        Sql("INSERT INTO CS_DELIVERY (DEL_CODE, DEL_DESC_THAI) VALUES ('T01D', 'T01 TRUCK')")
        Sql("INSERT INTO CS_PART_SYMBOL (SYMBOL_ID, DESCRIPT) VALUES ('T01S', 'T01 SYMBOL')")
        Sql("INSERT INTO CS_CUSTOMER (CUST_CODE, CUST_NAME) VALUES ('T01C', 'T01 CUSTOMER')")
    End Sub

    ' LIST shows every supplier and EXCEL writes the list.
    <Fact>
    Public Sub SupplierListIsShownAndExported()
        UseDatabase()
        Sql("DELETE FROM CS_SUPPLY WHERE SUP_CODE = 'T01SUP'")
        Sql("INSERT INTO CS_SUPPLY (SUP_CODE, NAME_ENG, DOMESTIC) VALUES ('T01SUP', 'T01 STEEL', 'D')")
        Try
            Dim listed As String = Nothing, exported As String = Nothing
            WithScreen("NavRF008", Sub(f)
                                       Click(f, "BtnList")
                                       ' On this screen DataTable1 is a property, so it is read
                                       ' with GetProperty and both public and non-public flags.
                                       Dim dt = DirectCast(f.GetType().GetProperty("DataTable1", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(f), DataTable)
                                       ' The list holds every supplier, so it is filtered to the
                                       ' test code; Single also fails on a duplicate.
                                       listed = CStr(dt.Select("SUP_CODE = 'T01SUP'").Single()("NAME_ENG"))
                                       exported = Ui.Exported(f, "BtnExcel")
                                   End Sub)
            Assert.Equal("T01 STEEL", listed)
            Assert.Contains("T01 STEEL", exported)
            Assert.Equal({"Export Completed."}, Messages())
        Finally
            Sql("DELETE FROM CS_SUPPLY WHERE SUP_CODE = 'T01SUP'")
        End Try
    End Sub

    ' A supplier code that is not found leaves an empty ADD form, without the begin date of the
    ' supplier shown before.
    <Fact>
    Public Sub UnknownSupplierShowsNoEarlierBeginDate()
        UseDatabase()
        Sql("DELETE FROM CS_SUPPLY WHERE SUP_CODE IN ('T01SUP', 'T01NEW')")
        ' The known supplier has a begin date, which leaving its code box must fill into
        ' TbxBeginDate.
        Sql("INSERT INTO CS_SUPPLY (SUP_CODE, NAME_ENG, BEGIN_DATE) VALUES ('T01SUP', 'T01 STEEL', '2024-02-01')")
        Try
            Dim dates As New List(Of String)
            WithScreen("NavRF008", Sub(f)
                                       Type(f, "TbxSUPPLIER_CODE", "T01SUP")
                                       dates.Add(Find(f, "TbxBeginDate").Text)
                                       ' Leaving the box with a code that has no row must empty
                                       ' the date field instead of keeping the value of the
                                       ' supplier shown before.
                                       Type(f, "TbxSUPPLIER_CODE", "T01NEW")
                                       dates.Add(Find(f, "TbxBeginDate").Text)
                                   End Sub)
            Assert.Equal({"01/02/2024", ""}, dates.ToArray())
        Finally
            Sql("DELETE FROM CS_SUPPLY WHERE SUP_CODE IN ('T01SUP', 'T01NEW')")
        End Try
    End Sub

    ' A TIS id is saved with its link and logo; DELETE removes it, and the screen goes back to ADD.
    <Fact>
    Public Sub TisLinkIsAddedAndDeleted()
        UseDatabase()
        Sql("DELETE FROM CS_TISI_LINK WHERE TISI_ID = 'T01K'")
        Try
            Dim shown As New List(Of String)
            WithScreen("NavRF021", Sub(f)
                                       Type(f, "TbxTISID", "T01K")
                                       Type(f, "TbxTISLink", "https://t01.example/tis")
                                       Click(f, "BtnSave")
                                       shown.AddRange(Messages())
                                       Assert.Equal("UPDATE", Find(f, "BtnSave").Text)
                                       Assert.Equal("https://t01.example/tis", CStr(Sql("SELECT TISI_LINK FROM CS_TISI_LINK WHERE TISI_ID = 'T01K'")))
                                       ' Unlike the master screens that flag rows, DELETE here
                                       ' removes the row after a prompt, so the prompt stays in
                                       ' shown and the button returns to ADD.
                                       Click(f, "BtnDelete")
                                       shown.AddRange(Messages())
                                       Assert.Equal("ADD", Find(f, "BtnSave").Text)
                                   End Sub)
            Assert.Equal({"Save Data Completed.", "Do You Want to Delete this Data ?", "Delete Data Completed."}, shown.ToArray())
            Assert.Equal(0L, CLng(Sql("SELECT COUNT(*) FROM CS_TISI_LINK WHERE TISI_ID = 'T01K'")))
        Finally
            Sql("DELETE FROM CS_TISI_LINK WHERE TISI_ID = 'T01K'")
        End Try
    End Sub

    ' A part code is saved as SD by LORROZA (the CSN box) and without an SD owner, then as SD by the
    ' customer, which is refused until the customer's document number is filled; the boxes exclude
    ' each other, CLEAR unticks them and a reloaded part ticks its saved one.
    <Fact>
    Public Sub PartCodeIsSavedWithItsSdOwner()
        UseDatabase()
        Dim where = " FROM CS_PART_CODE WHERE PART_CODE = 'T01RF6'"
        Sql("DELETE" & where)
        Try
            Dim shown As New List(Of String), boxes As New List(Of String)
            ' Renders both boxes as one string, the name when ticked and "-" when not; only
            ' ChkSDCustomer ticked gives "- ChkSDCustomer".
            Dim ticks = Function(f As Form) String.Join(" ", {"ChkCSN", "ChkSDCustomer"}.Select(Function(n) If(DirectCast(Find(f, n), DevExpress.XtraEditors.CheckEdit).Checked, n, "-")))
            ' A click on a box takes the focus to it, away from the part code box.
            Dim tick = Sub(f As Form, name As String, value As Boolean)
                           ' Focus moves off the part code box first, so its Leave handler runs
                           ' before the tick, as with a real click.
                           Find(f, name).Focus()
                           DirectCast(Find(f, name), DevExpress.XtraEditors.CheckEdit).Checked = value
                       End Sub
            WithScreen("NavRF006", Sub(f)
                                       Type(f, "TbxPART_CODE", "T01RF6")
                                       tick(f, "ChkCSN", True)
                                       Type(f, "TbxPartName", "T01 BRACKET")
                                       Click(f, "BtnSave")
                                       shown.AddRange(Messages())
                                       boxes.Add(CStr(Sql("SELECT SD_BY" & where)))
                                       Click(f, "BtnClear")
                                       boxes.Add(ticks(f))
                                       Type(f, "TbxPART_CODE", "T01RF6")
                                       boxes.Add(ticks(f))
                                       ' Saving with no box ticked writes an empty SD_BY, the
                                       ' fourth entry in boxes.
                                       tick(f, "ChkCSN", False)
                                       Click(f, "BtnSave")
                                       shown.AddRange(Messages())
                                       boxes.Add(CStr(Sql("SELECT SD_BY" & where)))
                                       tick(f, "ChkCSN", True)
                                       ' Ticking the customer box unticks CSN, since the boxes
                                       ' exclude each other; the next entry reads "-
                                       ' ChkSDCustomer".
                                       tick(f, "ChkSDCustomer", True)
                                       boxes.Add(ticks(f))
                                       ' Refused because tbxSDCustomer is still empty; the save
                                       ' after typing the document number succeeds.
                                       Click(f, "BtnSave")
                                       shown.AddRange(Messages())
                                       Type(f, "tbxSDCustomer", "T01DOC")
                                       Click(f, "BtnSave")
                                       shown.AddRange(Messages())
                                       ' CLEAR empties the document number box; reloading the part
                                       ' must fill it again and tick the customer box.
                                       Click(f, "BtnClear")
                                       Assert.Equal("", Find(f, "tbxSDCustomer").Text)
                                       Type(f, "TbxPART_CODE", "T01RF6")
                                       boxes.Add(ticks(f))
                                       Assert.Equal("T01DOC", Find(f, "tbxSDCustomer").Text)
                                   End Sub)
            Assert.Equal({"Save Data Completed.", "Save Data Completed.", "Please Fill [Customer Document No.] Before Save.", "Save Data Completed."}, shown.ToArray())
            ' In order: SD_BY after the CSN save, ticks after CLEAR, ticks after reloading, SD_BY
            ' after saving with none ticked, ticks after ticking both, ticks after the final
            ' reload.
            Assert.Equal({"LORROZA", "- -", "ChkCSN -", "", "- ChkSDCustomer", "- ChkSDCustomer"}, boxes.ToArray())
            Assert.Equal({"CUSTOMER", "T01DOC", "T01 BRACKET"}, {CStr(Sql("SELECT SD_BY" & where)), CStr(Sql("SELECT SD_CUSTOMER_NO" & where)), CStr(Sql("SELECT PART_NAME" & where))})
        Finally
            Sql("DELETE" & where)
        End Try
    End Sub

    ' A size changed after the length tolerance was typed refreshes the length limit with the others.
    <Fact>
    Public Sub PartSizeChangeRefreshesLengthLimit()
        UseDatabase()
        Dim limits As String = Nothing
        WithScreen("NavRF006", Sub(f)
                                   ' Traced: width 400 plus tolerance 1 gives 401.000; the length
                                   ' tolerance 3 is typed while the length is 300, and after the
                                   ' size changes to 500 the length limit must be 500 + 3 =
                                   ' 503.000, not 303.
                                   Type(f, "TbxLastSize", "1.2X400X300")
                                   Type(f, "tbxWidthPlus", "1")
                                   Type(f, "tbxLengthPlus", "3")
                                   Type(f, "TbxLastSize", "1.2X400X500")
                                   limits = Find(f, "tbxWidthMax").Text & " " & Find(f, "tbxLengthMax").Text
                               End Sub)
        Assert.Equal("401.000 503.000", limits)
        ' Leaving the boxes must not show any message.
        Assert.Empty(Messages())
    End Sub

    ' A material code picked from the search list loads whole: the record with its TIS id, logos
    ' and UPDATE, without a message.
    <Fact>
    Public Sub MaterialPickedFromListIsLoaded()
        UseDatabase()
        Dim cleanup = {"DELETE FROM CS_MATERIAL WHERE MAT_CODE = 'T01M'", "DELETE FROM CS_TISI_LINK WHERE TISI_ID = 'T01K'"}
        Array.ForEach(cleanup, Sub(c) Sql(c))
        Sql("INSERT INTO CS_TISI_LINK (TISI_ID) VALUES ('T01K')")
        ' The material refers to the TIS row just inserted, so cboTISid can show its id once the
        ' record loads.
        Sql("INSERT INTO CS_MATERIAL (MAT_CODE, MAT_SPEC, TISI_LOGO, LOGO_ID1, LOGO_ID2) VALUES ('T01M', 'T01SPEC', 'T01K', '*', 'RoHs')")
        Try
            Dim loaded As String = Nothing
            WithScreen("NavRF003", Sub(f)
                                       Dim box = DirectCast(Find(f, "TbxMAT_CODE"), FenvoRix.TextBoxSearchPFRF)
                                       box.Text = "T01M"
                                       ' Opens the search list and picks its first row, the route
                                       ' a user takes instead of typing and leaving the box.
                                       box.ShowList()
                                       box.PickRow(0)
                                       Dim ticked = Function(n As String) DirectCast(Find(f, n), DevExpress.XtraEditors.CheckEdit).Checked
                                       ' "UPDATE T01K True True" means the existing record loaded,
                                       ' its TIS id is shown and both logo columns ticked their
                                       ' boxes.
                                       loaded = String.Join(" ", Find(f, "BtnSave").Text, Find(f, "cboTISid").Text, ticked("ChkISO"), ticked("ChkRoHS"))
                                   End Sub)
            Assert.Equal("UPDATE T01K True True", loaded)
            Assert.Empty(Messages())
        Finally
            Array.ForEach(cleanup, Sub(c) Sql(c))
        End Try
    End Sub

    ' FIND LAST gives the customer's part code with the highest run number; an unknown customer is
    ' pointed out.
    <Fact>
    Public Sub LastPartCodeOfCustomerIsFound()
        UseDatabase()
        Sql("DELETE FROM CS_PART_CODE WHERE PART_CODE LIKE 'T01-%'")
        Sql("DELETE FROM CS_CUSTOMER WHERE CUST_CODE = 'T01'")
        Sql("INSERT INTO CS_CUSTOMER (CUST_CODE, CUST_NAME) VALUES ('T01', 'T01 CUSTOMER')")
        ' Inserted out of order by run number, so the result cannot come from insertion order.
        Sql("INSERT INTO CS_PART_CODE (PART_CODE) VALUES ('T01-012-A'), ('T01-105-B'), ('T01-099-C')")
        Try
            Dim refused As String() = Nothing, found As String = Nothing
            WithScreen("NavRF006", Sub(f)
                                       ' T0X has no CS_CUSTOMER row, so leaving the box reports
                                       ' it; T01 exists and the search goes on.
                                       Type(f, "TbxCustCode_Find", "T0X")
                                       refused = Messages()
                                       Type(f, "TbxCustCode_Find", "T01")
                                       Click(f, "BtnFindLastPartCode")
                                       found = Find(f, "TbxPartCode_Find").Text
                                   End Sub)
            Assert.Equal({"Cust Code is not in database."}, refused)
            ' Run numbers 012, 105 and 099: 105 is the highest, so T01-105-B.
            Assert.Equal("T01-105-B", found)
            Assert.Empty(Messages())
        Finally
            Sql("DELETE FROM CS_PART_CODE WHERE PART_CODE LIKE 'T01-%'")
            Sql("DELETE FROM CS_CUSTOMER WHERE CUST_CODE = 'T01'")
        End Try
    End Sub

    ' Saving without the code, or with a code of spaces only, is refused before anything is written.
    <Fact>
    Public Sub SaveWithoutCodeIsRefused()
        UseDatabase()
        ' The refused saves carry no code, so rows are looked up by name; none may exist
        ' afterwards.
        Sql("DELETE FROM CS_MAKER WHERE MAKER_NAME = 'T01 NO CODE'")
        Dim shown As String() = Nothing, spaces As String() = Nothing
        WithScreen("NavRF004", Sub(f)
                                   Type(f, "TbxMakerName", "T01 NO CODE")
                                   Click(f, "BtnSave")
                                   shown = Messages()
                                   ' A code of only spaces must get the same refusal as no code.
                                   Type(f, "TbxMAKER_CODE", "   ")
                                   Type(f, "TbxMakerName", "T01 NO CODE")
                                   Click(f, "BtnSave")
                                   spaces = Messages()
                               End Sub)
        Assert.Equal({"Please Fill [Maker Code] Before Save."}, shown)
        Assert.Equal(shown, spaces)
        Assert.Equal(0L, CLng(Sql("SELECT COUNT(*) FROM CS_MAKER WHERE MAKER_NAME = 'T01 NO CODE'")))
    End Sub
    ' A reference size is stored with its thickness, width and length taken from the size text;
    ' a size not in the form T X W X L is refused.
    <Fact>
    Public Sub ReferenceSizeIsSavedWithItsParts()
        UseDatabase()
        Sql("DELETE FROM CS_MAT_REF_SIZE WHERE MAT_CODE = 'T01M'")
        Sql("DELETE FROM CS_MATERIAL WHERE MAT_CODE = 'T01M'")
        Sql("INSERT INTO CS_MATERIAL (MAT_CODE, MAT_SPEC) VALUES ('T01M', 'T01SPEC')")
        Try
            Dim refused As String() = Nothing, saved As String() = Nothing
            WithScreen("NavRF011", Sub(f)
                                       Type(f, "TbxMAT_CODE", "T01M")
                                       ' "1.2X1219" has two parts instead of three, so it is
                                       ' refused; item and unit type are filled so only the size
                                       ' can cause the refusal.
                                       Type(f, "TbxMAT_SIZE", "1.2X1219")
                                       Type(f, "TbxItem", "1")
                                       Type(f, "TbxUnitType", "KG")
                                       Click(f, "BtnSave")
                                       refused = Messages()
                                       Type(f, "TbxMAT_SIZE", "1.2X1219X2438")
                                       Type(f, "TbxItem", "1")
                                       Type(f, "TbxUnitType", "KG")
                                       Click(f, "BtnSave")
                                       saved = Messages()
                                   End Sub)
            Assert.Equal({"Size Must In Format [ThickXWidthXLength]."}, refused)
            Assert.Equal({"Save Data Completed."}, saved)
            Dim where = " FROM CS_MAT_REF_SIZE WHERE MAT_CODE = 'T01M' AND SIZE = '1.2X1219X2438'"
            ' The valid size split at X gives T 1.2, W 1219 and L 2438, read back as decimals.
            Assert.Equal({1.2D, 1219D, 2438D}, {CDec(Sql("SELECT T" & where)), CDec(Sql("SELECT W" & where)), CDec(Sql("SELECT L" & where))})
            Assert.Equal("KG", CStr(Sql("SELECT UNIT_TYPE" & where)))
        Finally
            Sql("DELETE FROM CS_MAT_REF_SIZE WHERE MAT_CODE = 'T01M'")
            Sql("DELETE FROM CS_MATERIAL WHERE MAT_CODE = 'T01M'")
        End Try
    End Sub

    ' The month's scrap prices list every alloy; the typed prices are saved for that month.
    <Fact>
    Public Sub ScrapPricesOfAMonthAreSaved()
        UseDatabase()
        ' A far-off year keeps these rows apart from real prices; prices are keyed by year, month
        ' and alloy.
        Sql("DELETE FROM CS_SCRAP_PRICE WHERE YEAR = 2099")
        Sql("DELETE FROM CS_SCRAP_ALLOY WHERE ALLOY_ID LIKE 'T01%'")
        Sql("INSERT INTO CS_SCRAP_ALLOY (ALLOY_ID, ALLOY) VALUES ('T01A1', 'T01 ALLOY 1'), ('T01A2', 'T01 ALLOY 2')")
        Try
            Dim shown As String() = Nothing
            WithScreen("NavRF017", Sub(f)
                                       Type(f, "TbxYear", "2099")
                                       Type(f, "TbxMonth", "1")
                                       Dim dt = DirectCast(f.GetType().GetProperty("DataTable1", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(f), DataTable)
                                       ' The month's list holds every alloy, including real ones,
                                       ' so only the two test rows are edited, directly in the
                                       ' bound DataTable as typing in the grid would.
                                       Dim mine = dt.Rows.Cast(Of DataRow)().Where(Function(r) CStr(r("ALLOY_ID")).StartsWith("T01")).ToList()
                                       Assert.Equal(2, mine.Count)
                                       mine(0)("UNIT_PRICE") = 41.5D
                                       mine(1)("UNIT_PRICE") = 12D
                                       Click(f, "BtnSave")
                                       shown = Messages()
                                   End Sub)
            Assert.Equal({"Save Data Completed."}, shown)
            ' Each alloy gets its own price for that year and month.
            Assert.Equal(41.5D, CDec(Sql("SELECT UNIT_PRICE FROM CS_SCRAP_PRICE WHERE YEAR = 2099 AND MONTH = 1 AND ALLOY_ID = 'T01A1'")))
            Assert.Equal(12D, CDec(Sql("SELECT UNIT_PRICE FROM CS_SCRAP_PRICE WHERE YEAR = 2099 AND MONTH = 1 AND ALLOY_ID = 'T01A2'")))
        Finally
            Sql("DELETE FROM CS_SCRAP_PRICE WHERE YEAR = 2099")
            Sql("DELETE FROM CS_SCRAP_ALLOY WHERE ALLOY_ID LIKE 'T01%'")
        End Try
    End Sub

    ' Productivity data lists the packs made in the date range with machine, spec and coil maker,
    ' and writes them to Excel; an empty begin date is refused.
    <Fact>
    Public Sub ProductivityDataListsPacksOfTheRange()
        UseDatabase()
        Sql("DELETE FROM CS_FINISH_GOODS WHERE PACK_NO LIKE 'T01P%'")
        Sql("DELETE FROM CS_MOTHER_COIL WHERE MAT_NO = 'T01C1'")
        Sql("DELETE FROM CS_MATERIAL WHERE MAT_CODE = 'T01M'")
        Sql("INSERT INTO CS_MATERIAL (MAT_CODE, MAT_SPEC) VALUES ('T01M', 'T01SPEC')")
        Sql("INSERT INTO CS_MOTHER_COIL (MAT_NO, MAT_CODE, MAKER_CODE) VALUES ('T01C1', 'T01M', 'T01MK')")
        ' The first two packs fall inside the range typed below, one late on the end day; the
        ' third is on the next day.
        Sql("INSERT INTO CS_FINISH_GOODS (PACK_NO, MAT_NO, MAT_CODE, IN_MC, IN_DATE, IN_QTY, IN_WT) VALUES " &
            "('T01P1', 'T01C1', 'T01M', 'T01MC', '2099-01-05 10:00', 10, 500), ('T01P2', 'T01C1', 'T01M', 'T01MC', '2099-01-31 23:00', 5, 250), " &
            "('T01P3', 'T01C1', 'T01M', 'T01MC', '2099-02-01', 1, 50)")
        Try
            Dim refused As String() = Nothing, found As String() = Nothing, shown As String() = Nothing, exported As String = Nothing
            WithScreen("NavEX010", Sub(f)
                                       ' Only the end date is filled first, so VIEW is refused for
                                       ' the empty begin date.
                                       Type(f, "TbxEDate", "31/01/2099")
                                       Click(f, "btnView")
                                       refused = Messages()
                                       Type(f, "tbxBDate", "01/01/2099")
                                       Click(f, "btnView")
                                       Dim dt = DirectCast(f.GetType().GetProperty("DataTable1", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(f), DataTable)
                                       ' Machine, pack, spec from the material, maker from the
                                       ' coil through MAT_NO, and weight formatted "0.##" so
                                       ' 500.00 reads 500.
                                       found = dt.Rows.Cast(Of DataRow)().Where(Function(r) CStr(r("PALLETE_NO")).StartsWith("T01")).Select(Function(r) CStr(r("CUT_MACHINE") & " " & r("PALLETE_NO") & " " & r("MAT_SPEC") & " " & r("MAKER_CODE") & " " & CDec(r("PROCESS_WT")).ToString("0.##"))).ToArray()
                                       exported = Ui.Exported(f, "BtnToExcel")
                                       shown = Messages()
                                   End Sub)
            Assert.Equal({"Please input [begin date]"}, refused)
            ' The pack late on the end day is listed, so the end date covers the whole day; the
            ' pack on the next day is left out.
            Assert.Equal({"T01MC T01P1 T01SPEC T01MK 500", "T01MC T01P2 T01SPEC T01MK 250"}, found)
            Assert.Equal({"Export Completed."}, shown)
            Assert.Contains("T01P2", exported)
            Assert.DoesNotContain("T01P3", exported)
        Finally
            Sql("DELETE FROM CS_FINISH_GOODS WHERE PACK_NO LIKE 'T01P%'")
            Sql("DELETE FROM CS_MOTHER_COIL WHERE MAT_NO = 'T01C1'")
            Sql("DELETE FROM CS_MATERIAL WHERE MAT_CODE = 'T01M'")
        End Try
    End Sub
    ' The master reports open from their links and VIEW REPORT shows the report on the viewer.
    <Theory>
    <InlineData("NavRFR001", "RFR001_Report")>
    <InlineData("NavRFR002", "RFR002_Report")>
    <InlineData("NavRFR003", "RFR003_Report")>
    <InlineData("NavRFR003A", "RFR003A_Report")>
    Public Sub MasterReportIsViewed(link As String, report As String)
        UseDatabase()
        Dim page As String = Nothing, shown As String() = Nothing
        WithScreen(link, Sub(f)
                             ' Drops messages from opening the screen, so shown holds only what
                             ' VIEW REPORT produced.
                             Messages()
                             Click(f, "BtnViewReport")
                             shown = Messages()
                             page = Find(f, "CrystalReportViewer1").Text
                         End Sub)
        Assert.Empty(shown)
        ' The viewer's Text carries the rendered page, checked for the report name and the
        ' database it was filled from.
        Assert.Contains(report, page)
        Assert.Contains("Database: LORROZA_FACTORY", page)
    End Sub
    ' EXPORT PART CODE lists the part codes in use with their material spec, and writes them to
    ' Excel; a cancelled part is left out.
    <Fact>
    Public Sub PartCodeExportListsPartsInUse()
        UseDatabase()
        Sql("DELETE FROM CS_PART_CODE WHERE PART_CODE LIKE 'T01%'")
        Sql("DELETE FROM CS_MATERIAL WHERE MAT_CODE = 'T01M'")
        Sql("INSERT INTO CS_MATERIAL (MAT_CODE, MAT_SPEC) VALUES ('T01M', 'T01SPEC')")
        Sql("INSERT INTO CS_PART_CODE (PART_CODE, MAT_CODE, PART_NAME) VALUES ('T01PART1', 'T01M', 'T01 BRACKET')")
        ' The '*' in CANCEL_FLAG marks this part cancelled, so it must be neither listed nor
        ' exported.
        Sql("INSERT INTO CS_PART_CODE (PART_CODE, MAT_CODE, PART_NAME, CANCEL_FLAG) VALUES ('T01PART2', 'T01M', 'T01 OLD', '*')")
        Try
            Dim found As String() = Nothing, shown As String() = Nothing, exported As String = Nothing
            WithScreen("NavEX006", Sub(f)
                                       Click(f, "btnView")
                                       shown = Messages()
                                       Dim dt = DirectCast(f.GetType().GetProperty("DataTable1", BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(f), DataTable)
                                       found = dt.Rows.Cast(Of DataRow)().Where(Function(r) CStr(r("PART_CODE")).StartsWith("T01")).Select(Function(r) CStr(r("PART_CODE") & " " & r("CUST_CODE") & " " & r("MAT_SPEC") & " " & r("PART_NAME"))).ToArray()
                                       exported = Ui.Exported(f, "BtnToExcel")
                                   End Sub)
            Assert.Empty(shown)
            Assert.Equal({"T01PART1 T01 T01SPEC T01 BRACKET"}, found)
            Assert.Contains("T01PART1", exported)
            Assert.DoesNotContain("T01PART2", exported)
            Assert.Equal({"Export Completed."}, Messages())
        Finally
            Sql("DELETE FROM CS_PART_CODE WHERE PART_CODE LIKE 'T01%'")
            Sql("DELETE FROM CS_MATERIAL WHERE MAT_CODE = 'T01M'")
        End Try
    End Sub
    ' Each help link starts its own guide, by its bare name from the working directory, where the
    ' program keeps the placeholder PDFs. No PDF viewer is run: in a scratch working directory the
    ' guide is a script that notes its own name when it is started.
    <Theory>
    <InlineData("NavMatDesc", "MAT-NO DESCRIPTION.pdf")>
    <InlineData("NavFGDesc", "FG DESCRIPTION.pdf")>
    <InlineData("NavTMDesc", "TM DESCRIPTION.pdf")>
    Public Sub HelpLinkStartsItsGuide(linkName As String, guide As String)
        ' The guide must exist next to the program's assembly, where the placeholder PDFs sit.
        Assert.True(IO.File.Exists(IO.Path.Combine(IO.Path.GetDirectoryName(GetType(FenvoRix.MainMenu1).Assembly.Location), guide)))
        Dim dir = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "T01HELP")
        IO.Directory.CreateDirectory(dir)
        Dim noted = IO.Path.Combine(dir, "started.txt")
        IO.File.Delete(noted)
        ' The fake guide is a shell script that writes its own file name into started.txt; chmod
        ' makes it executable so starting it by name runs it.
        IO.File.WriteAllText(IO.Path.Combine(dir, guide), "#!/bin/sh" & vbLf & "basename ""$0"" > """ & noted & """" & vbLf)
        Process.Start(New ProcessStartInfo("chmod", "+x """ & IO.Path.Combine(dir, guide) & """") With {.UseShellExecute = False}).WaitForExit()
        Dim before = Environment.CurrentDirectory
        Messages()
        Try
            ' The link starts the guide by bare name, found from the current directory, so that
            ' directory is switched to the scratch folder and restored in Finally.
            Environment.CurrentDirectory = dir
            Ui.Run(Sub()
                       Dim menu = Ui.DefaultForm(Of FenvoRix.MainMenu1)()
                       Dim link = DirectCast(GetType(FenvoRix.MainMenu1).GetProperty(linkName, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(menu), NavBarItem)
                       Call New NavBarItemLink(link).PerformClick()
                   End Sub)
            ' The script runs in another process; waiting until the note is non-empty avoids
            ' reading it before it is written.
            Ui.WaitFor(Function() IO.File.Exists(noted) AndAlso IO.File.ReadAllText(noted).Trim() <> "")
            Assert.Equal(guide, IO.File.ReadAllText(noted).Trim())
            Assert.Empty(Messages())
        Finally
            Environment.CurrentDirectory = before
            IO.Directory.Delete(dir, True)
        End Try
    End Sub

    ' A user whose group (CS_USER_GROUP) has no right to a tab logs in and clicks it first: the tab
    ' shows nothing, in the menu and in the old one; a tab of the group's rights shows.
    <Theory>
    <InlineData(GetType(FenvoRix.MainMenu1))>
    <InlineData(GetType(FenvoRix.MainMenu))>
    Public Sub ForbiddenTabShowsNothing(menuType As Type)
        UseDatabase()
        Dim cleanup = {"DELETE FROM CS_USER_GROUP WHERE [GROUP] = '901'", "DELETE FROM CS_USER WHERE [ID] = 'T01STOCK'"}
        Array.ForEach(cleanup, Sub(c) Sql(c))
        ' Group 901 has MASTER and PRODUCT NULL and the other right columns set to '*', giving a
        ' user allowed some tabs but not others.
        Sql("INSERT INTO CS_USER_GROUP ([GROUP], DESCRIPTION, MASTER, INVENT, PRODUCT, SALES, INVENT_CHECK) VALUES ('901', 'T01 STOCK ONLY', NULL, '*', NULL, '*', '*')")
        Sql("INSERT INTO CS_USER ([ID], [PASSWORD], [NAME], [LEVEL], [GROUP]) VALUES ('T01STOCK', 'T01', 'T01 STOCK', '1', '901')")
        ' Logging in changes the static Group; it is saved here and restored in Finally so later
        ' tests keep their group.
        Dim before = FenvoRix.Configuration.Group
        Messages()
        Try
            ' The login form is filled and confirmed as a user would when it appears, which sets
            ' the group the menus read.
            Ui.WhenShown(Of FenvoRix.LoginForm)(Sub(f)
                                                    f.TbxUserID.Text = "T01STOCK"
                                                    f.TbxPassword.Text = "T01"
                                                    f.BtnOK.PerformClick()
                                                End Sub)
            Dim seen = Ui.Get(Function()
                                  ' Built with Activator so the same steps test both menu types.
                                  Dim menu = DirectCast(Activator.CreateInstance(menuType), Form)
                                  menu.Show()
                                  Dim tabs = DirectCast(Find(menu, "XtraTabControl1"), DevExpress.XtraTab.XtraTabControl)
                                  Dim click = Function(page As String)
                                                  ' Selecting the page the way a click does; its
                                                  ' Visible then tells whether the tab shows its
                                                  ' contents.
                                                  tabs.SelectedTabPage = DirectCast(Find(menu, page), DevExpress.XtraTab.XtraTabPage)
                                                  Return tabs.SelectedTabPage.Name & " " & tabs.SelectedTabPage.Visible
                                              End Function
                                  ' The forbidden page is selected first, before any allowed one,
                                  ' as a user clicking it first.
                                  Dim result = {click("XtraTabPage3"), click("XtraTabPage2")}
                                  menu.Close()
                                  Return result
                              End Function)
            Assert.Equal({"XtraTabPage3 False", "XtraTabPage2 True"}, seen)
            Assert.Empty(Messages())
        Finally
            FenvoRix.Configuration.Group = before
            Array.ForEach(cleanup, Sub(c) Sql(c))
        End Try
    End Sub
End Class
