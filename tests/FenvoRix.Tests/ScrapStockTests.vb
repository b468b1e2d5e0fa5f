Imports System.IO
Imports System.Reflection
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraGrid.Views.Grid

' Scrap and stock check jobs (scrap down, scrap sale, stock check, adjust out, stock area backup), each screen
' opened by its MainMenu1 link and driven as a user does. Needs MariaDB with db/ loaded (p09-scrap.sql,
' p10-stockcheck.sql), the SQL Server replacement on 127.0.0.1:1433 and a display. Test rows use T09.
<Collection("Configuration")>
Public Class ScrapStockTests

    ''' <summary>
    ''' Connect loads the connection settings every other helper relies on, so each test calls it
    ''' before Seed or Sql. It writes a one-section ini file to the temp folder, hands its path to
    ''' ConfigLoader, deletes the file, and then sets LoginUser to T09USER. The USER_ID checks later
    ''' expect the value "T09USER now", so this login must be in place before any screen saves a
    ''' row.
    ''' </summary>
    Private Shared Sub Connect()
        ' The GUID in "N" format is 32 hex digits with no hyphens, so each call gets its own file
        ' name. Two runs therefore never read or delete each other's file.
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "FenvoRix-p0910-" & Guid.NewGuid.ToString("N") & ".ini")
        ' Each key sits on its own line, separated by vbLf, under the LOCAL section. DATASOURCE
        ' points at the local address that the SQL Server endpoint listens on.
        File.WriteAllText(path, "[LOCAL]" & vbLf & "DESCRIPTION=Test" & vbLf & "DATASOURCE=127.0.0.1" & vbLf & _
                          "DATABASE=LORROZA_FACTORY" & vbLf & "USER=sa" & vbLf & "PASSWORD=YOUR_DB_PASSWORD" & vbLf)
        Try
            ' ConfigLoader has to read the file before the Finally block removes it. The
            ' connection string that Sql builds later comes from what this call loaded.
            FenvoRix.Configuration.ConfigLoader(path)
        Finally
            ' The Finally block deletes the file even when loading throws, so a failed run leaves
            ' no ini behind in the temp folder.
            File.Delete(path)
        End Try
        ' The login is set after the configuration loads. The TALTAFEN tests change it to T09OTHER
        ' for one click and set it back afterwards. If that click throws, the next Connect call
        ' restores T09USER.
        FenvoRix.Configuration.LoginUser = "T09USER"
    End Sub

    ''' <summary>
    ''' Sql opens a new connection for each call, using the string from the loaded configuration,
    ''' and disposes it at the end. It returns whatever result set the command produces. INSERT,
    ''' UPDATE and DELETE statements go through the same ExecuteReader path, and their callers
    ''' ignore the returned table.
    ''' </summary>
    Private Shared Function Sql(text As String, ParamArray args As Object()) As DataTable
        Using conn As New SqlConnection(FenvoRix.Configuration.GetSqlConnString())
            Dim cmd As SqlCommand = conn.CreateCommand
            cmd.CommandText = text
            ' args holds name and value pairs. Even indexes are parameter names and the following
            ' odd index is the value. For example, Sql("... @n", "@n", no) adds one parameter, @n.
            ' With an odd count, args(i + 1) goes past the end of the array and throws.
            For i As Integer = 0 To args.Length - 1 Step 2
                ' AddWithValue infers the parameter type from the value it is given. That is why
                ' callers pass strings for numbers and Integers for ITEM.
                cmd.Parameters.AddWithValue(CStr(args(i)), args(i + 1))
            Next
            Dim dt As New DataTable
            ' The connection opens only after every parameter is attached. The reader then runs on
            ' that open connection.
            conn.Open()
            Using r = cmd.ExecuteReader()
                ' DataTable.Load reads the whole result into memory. The reader's Using block
                ' closes it before the connection is disposed.
                dt.Load(r)
            End Using
            ' Returning inside the Using block still disposes the connection. The caller gets a
            ' table that is detached from any open connection.
            Return dt
        End Using
    End Function

    ''' <summary>
    ''' Value gives the first column of the first row as text, or Nothing when the query returns no
    ''' rows. A NULL cell becomes "", because DBNull converts to an empty string. For that reason,
    ''' NULL checks put "IS NOT NULL" in the WHERE clause and assert Nothing with Assert.Null,
    ''' instead of comparing the text.
    ''' </summary>
    Private Shared Function Value(text As String, ParamArray args As Object()) As String
        Dim dt = Sql(text, args)
        ' The If operator returns Nothing only for zero rows. A row whose first cell is NULL still
        ' returns "".
        Return If(dt.Rows.Count = 0, Nothing, dt.Rows(0)(0).ToString())
    End Function

    ' Removes the T09 rows, then puts in a material, a customer, two packs (2 pcs / 1.5 t) and a coil.
    Private Shared Sub Seed()
        ' Cleanup runs first, so rows left over from an earlier failed run are removed before the
        ' same T09 codes are inserted again.
        Cleanup()
        Sql("INSERT INTO CS_MATERIAL (MAT_CODE, MAT_SPEC) VALUES ('T09M', 'T09SPEC')")
        Sql("INSERT INTO CS_CUSTOMER (CUST_CODE, CUST_NAME) VALUES ('T09C', 'T09 CUSTOMER')")
        ' Both packs get the same values: 2 pieces, weight 1.5, in area T09A. Tests that move two
        ' pallets use both packs, and the rest use T09P1.
        For Each p In {"T09P1", "T09P2"}
            Sql("INSERT INTO CS_FINISH_GOODS (PACK_NO, MAT_CODE, SIZE, IN_DATE, IN_QTY, IN_WT, REMAIN_QTY, REMAIN_WT, ST_AREA) " & _
                "VALUES (@p, 'T09M', '1X2X3', '2020-01-01', 2, 1.5, 2, 1.5, 'T09A')", "@p", p)
        Next
        ' The coil is seeded with 1 piece and weight 1000 in area T09A. Tests that cancel an
        ' adjustment or receipt check that 1000 comes back. The scrap ratio test divides by this
        ' weight.
        Sql("INSERT INTO CS_MOTHER_COIL (MAT_NO, MAT_CODE, SIZE, IN_DATE, IN_QTY, IN_WT, REMAIN_QTY, REMAIN_WT, ST_AREA) " & _
            "VALUES ('T09C1', 'T09M', '1X2XCOIL', '2020-01-01', 1, 1000, 1, 1000, 'T09A')")
    End Sub

    ''' <summary>
    ''' Cleanup deletes child rows before their parents: transfer rows, then scrap down, adjust out
    ''' and counts, then coil items before coils, then packs, and finally the customer and material.
    ''' Scrap down and adjust out rows are matched only by REMARK 'T09', so tests of those screens
    ''' must type that remark, or their rows will outlive the run.
    ''' </summary>
    Private Shared Sub Cleanup()
        Sql("DELETE FROM CS_MAT_TRANFER WHERE CUST_CODE = 'T09C'")
        ' Transfer items are found by pack number, so lines of any transfer that used a T09 pack
        ' are removed, whatever their process number.
        Sql("DELETE FROM CS_MAT_TRANFER_ITEM WHERE PACK_NO LIKE 'T09%'")
        Sql("DELETE FROM CS_SCRAP_DOWN WHERE REMARK = 'T09'")
        Sql("DELETE FROM CS_ADJUST_OUT WHERE REMARK = 'T09'")
        ' Counts are removed by T09 number only. Tests that use T10 numbers delete their own count
        ' rows separately.
        Sql("DELETE FROM CS_CHECKSTOCK WHERE MAT_NO LIKE 'T09%'")
        Sql("DELETE FROM CS_MOTHER_COIL_ITEM WHERE MAT_NO LIKE 'T09%'")
        ' This runs after CS_MOTHER_COIL_ITEM because items refer to coils by MAT_NO. The T09K1
        ' and T09C2 coils inserted by other tests also match the LIKE pattern.
        Sql("DELETE FROM CS_MOTHER_COIL WHERE MAT_NO LIKE 'T09%'")
        Sql("DELETE FROM CS_FINISH_GOODS WHERE PACK_NO LIKE 'T09%'")
        Sql("DELETE FROM CS_CUSTOMER WHERE CUST_CODE = 'T09C'")
        Sql("DELETE FROM CS_MATERIAL WHERE MAT_CODE = 'T09M'")
    End Sub

    ' Clicks the MainMenu1 link, runs the job on the screen, closes it; returns the messages shown.
    Private Shared Function WithScreen(Of T As Form)(linkName As String, job As Action(Of T)) As String()
        ' The messages collection is emptied under the same lock that guards every other read of
        ' it. That way the array returned at the end holds only what this screen produced.
        SyncLock Ui.Messages
            Ui.Messages.Clear()
        End SyncLock
        ' The whole job runs inside Ui.Run, and the messages are read only after it returns. So
        ' the array includes everything raised while the screen was open and while it closed.
        Ui.Run(Sub()
                   ' A new NavBarItemLink wraps the menu item looked up by property name, and
                   ' PerformClick on it opens the screen just as a click in MainMenu1 would.
                   Call New NavBarItemLink(MenuLink(linkName)).PerformClick()
                   ' Single expects exactly one open form of type T. It throws if the link opened
                   ' nothing, or if a form of that type from an earlier test is still open. That
                   ' is why the job's form is always closed in the Finally block.
                   Dim screen = Application.OpenForms.OfType(Of T)().Single()
                   Try
                       job(screen)
                   Finally
                       ' Closing in Finally means a failed assertion inside the job still closes
                       ' the screen, so the next Single call finds only its own form.
                       screen.Close()
                   End Try
               End Sub)
        SyncLock Ui.Messages
            ' ToArray copies the messages under the lock. Later additions therefore cannot change
            ' the array the test asserts on.
            Return Ui.Messages.ToArray()
        End SyncLock
    End Function

    ''' <summary>
    ''' MenuLink reads a property of the MainMenu1 instance by name through reflection, whether the
    ''' property is public or not. The name must match a property exactly, or GetProperty returns
    ''' Nothing and GetValue throws. Callers receive the NavBarItem itself, whose Enabled value the
    ''' CHPYR01 test reads.
    ''' </summary>
    Private Shared Function MenuLink(name As String) As NavBarItem
        Dim menu = Ui.DefaultForm(Of FenvoRix.MainMenu1)()
        Return DirectCast(GetType(FenvoRix.MainMenu1).GetProperty(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public).GetValue(menu), NavBarItem)
    End Function

    ' Exports through the button, the save dialog answered with a new file; returns the length of the file's text.
    Private Shared Function Export(f As Form, button As String) As Long
        ' Callers use only the returned length, and assert that it is above zero after an export.
        Return Ui.Exported(f, button).Length
    End Function

    ' Shows the print button's tab when it sits on one, clicks it; returns the page the report viewer shows.
    Private Shared Function Print(f As Form, button As String, Optional tab As String = Nothing) As String
        ' When a tab name is given, the tab page held in that field is selected on XtraTabControl1
        ' before the click. When tab is Nothing, the current page stays selected.
        If tab IsNot Nothing Then DirectCast(Field(f, "XtraTabControl1"), DevExpress.XtraTab.XtraTabControl).SelectedTabPage = DirectCast(Field(f, tab), DevExpress.XtraTab.XtraTabPage)
        Click(f, button)
        ' The viewer's Text is returned as is. Callers look in it for the report name and for a
        ' "Key = value" selection, such as "InNo = " followed by the saved number.
        Return Ui.Find(f, "CrystalReportViewer1").Text
    End Function

    ''' <summary>
    ''' PressEnter invokes the protected OnKeyDown with Keys.Enter through reflection. This raises
    ''' the box's KeyDown handlers as a key press would, without a real keyboard or focus. It does
    ''' not raise KeyPress or KeyUp.
    ''' </summary>
    Private Shared Sub PressEnter(f As Form, box As String)
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Field(f, box), {New KeyEventArgs(Keys.Enter)})
    End Sub

    ''' <summary>
    ''' Field returns a form member by name, whether it is a control, DataTable, DataSet or view. It
    ''' tries the underscore-prefixed field first and falls back to the plain name.
    ''' </summary>
    Private Shared Function Field(f As Form, name As String) As Object
        ' GetField without the IgnoreCase flag is case-sensitive. So names such as btnCANCEL and
        ' btnUpDate must be written exactly as the form declares them.
        Dim fi = f.GetType().GetField("_" & name, BindingFlags.Instance Or BindingFlags.NonPublic)
        If fi Is Nothing Then fi = f.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public)
        ' When neither lookup finds a field, fi is Nothing and this call throws. A misspelt
        ' control name therefore fails at once rather than acting on the wrong control.
        Return fi.GetValue(f)
    End Function

    ''' <summary>
    ''' TypeIn sets the text and then raises Leave through the protected OnLeave, as if the user had
    ''' tabbed out of the box. The screens' lookups on leaving a box, such as "Mat No Not Found" or
    ''' loading a saved number, run only through this path. Boxes whose Text is assigned directly
    ''' skip those handlers.
    ''' </summary>
    Private Shared Sub TypeIn(f As Form, box As String, text As String)
        Dim c = DirectCast(Field(f, box), Control)
        c.Text = text
        ' Leave is raised even when the text is empty. The add screens rely on this to pass focus
        ' through an empty number box.
        GetType(Control).GetMethod("OnLeave", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    Private Shared Sub Click(f As Form, button As String)
        ' Any control that implements IButtonControl works here. The field is cast to that
        ' interface rather than to a concrete button type.
        DirectCast(Field(f, button), IButtonControl).PerformClick()
    End Sub

    ' A click on the grid row whose column holds the value, as the user does it: the grid takes the focus,
    ' the row's first cell becomes current (the view's FocusedRowChanged) and the click reaches the view (its Click).
    Private Shared Sub ClickRow(f As Form, grid As String, column As String, value As String, Optional table As String = "DataTable1")
        ' The main view of the grid is needed only to turn a data index into a row handle. The row
        ' handle differs from the index when the view is sorted or grouped.
        Dim view = DirectCast(DirectCast(Field(f, grid), DevExpress.XtraGrid.GridControl).MainView, GridView)
        ' FindIndex compares the column's text with value and returns the first matching row in
        ' the DataTable. A value that is in no row gives -1, and the row lookup that follows
        ' fails.
        Dim i = Rows(f, table).Rows.Cast(Of DataRow)().ToList().FindIndex(Function(r) r(column).ToString() = value)
        ' The DataGridView nested inside the grid control is the control whose focus, current cell
        ' and Click the screen reacts to.
        Dim cells = GridCells(DirectCast(Field(f, grid), Control))
        cells.Focus()
        ' Making the first cell of that row current moves the focused row, and the screen fills
        ' its editors or shows its buttons from that row.
        cells.CurrentCell = cells.Rows(view.GetRowHandle(i)).Cells(0)
        ' OnClick is invoked last. The screen's Click handling therefore sees the row chosen in
        ' the step above as current.
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(cells, {EventArgs.Empty})
    End Sub

    ''' <summary>
    ''' GridCells searches depth-first. It returns c itself when c is a DataGridView, otherwise the
    ''' first one found among its children in Controls order, or Nothing when no descendant is one.
    ''' </summary>
    Private Shared Function GridCells(c As Control) As DataGridView
        If TypeOf c Is DataGridView Then Return DirectCast(c, DataGridView)
        Return c.Controls.Cast(Of Control)().Select(Function(x) GridCells(x)).FirstOrDefault(Function(x) x IsNot Nothing)
    End Function

    ''' <summary>
    ''' Rows returns the screen's live table, not a copy. Callers that read it after the screen
    ''' closes, or after the screen reloads it, call Copy first.
    ''' </summary>
    Private Shared Function Rows(f As Form, Optional name As String = "DataTable1") As DataTable
        Return DirectCast(Field(f, name), DataTable)
    End Function

    ' Scrap down: a pack and a coil are added and saved under a new SDyymm999 number and leave the stock;
    ' Del. on the saved pack puts it back.
    <Fact>
    Public Sub CSSD_ScrapDownTakesPackAndCoilOutAndDelPutsPackBack()
        ' Connect must run before Seed, because Seed's SQL uses the connection string that Connect
        ' loads.
        Connect()
        Seed()
        ' Cleanup sits in Finally, so T09 rows are removed even when an assertion inside the
        ' screen fails.
        Try
            Dim page As String = Nothing
            Dim no As String = Nothing
            ' The job assigns page and no through closures. Their values are read only after
            ' WithScreen returns, once the screen has closed.
            Dim msgs = WithScreen(Of FenvoRix.CSSD)("NavCSSD", Sub(f)
                                                                   ' The remark T09 is what Cleanup's delete on
                                                                   ' CS_SCRAP_DOWN matches. Without it, the scrap down
                                                                   ' rows saved here would stay behind.
                                                                   TypeIn(f, "TbxRemark", "T09")
                                                                   ' The number is typed through TypeIn so the box's
                                                                   ' leave lookup runs before the add button takes the
                                                                   ' pack.
                                                                   TypeIn(f, "TbxPackNo", "T09P1") : Click(f, "SimpleButton6")
                                                                   ' The coil goes through the same number box as the
                                                                   ' pack. The two rows asserted next are one pack and
                                                                   ' one coil.
                                                                   TypeIn(f, "TbxPackNo", "T09C1") : Click(f, "SimpleButton6")
                                                                   Assert.Equal(2, Rows(f).Rows.Count)
                                                                   Click(f, "BtnSave")
                                                                   ' The new number is read from the box after saving.
                                                                   ' It is the only link between this run and the rows
                                                                   ' the save wrote.
                                                                   no = DirectCast(Field(f, "TbxProcessNo"), Control).Text
                                                                   ' The OUT_NO filter ties the pack's out flag to this
                                                                   ' save. If the number did not match, Value would
                                                                   ' return Nothing instead of "*".
                                                                   Assert.Equal("*", Value("SELECT OUT_FLAG FROM CS_FINISH_GOODS WHERE PACK_NO = 'T09P1' AND OUT_NO = @n", "@n", no))
                                                                   Assert.Equal("*", Value("SELECT OUT_FLAG FROM CS_MOTHER_COIL WHERE MAT_NO = 'T09C1'"))
                                                                   ' The coil's item row carries the same OUT_NO as the
                                                                   ' pack, so both left the stock under one number.
                                                                   Assert.Equal(no, Value("SELECT OUT_NO FROM CS_MOTHER_COIL_ITEM WHERE MAT_NO = 'T09C1'"))
                                                                   Dim view = DirectCast(DirectCast(Field(f, "GridControl2"), DevExpress.XtraGrid.GridControl).MainView, GridView)
                                                                   ' Row handle 0 of the saved list is the pack. The
                                                                   ' assertions after the screen closes show that the
                                                                   ' pack came back and the coil stayed out.
                                                                   view.FocusedRowHandle = 0
                                                                   Click(f, "SimpleButton4")
                                                                   ' The report is printed from the second tab after
                                                                   ' Del. has run, so the page still carries the saved
                                                                   ' number.
                                                                   page = Print(f, "BtnView", "XtraTabPage2")
                                                               End Sub)
            Assert.Contains("Data Save Completed.", msgs)
            ' The anchors make the whole text SD followed by exactly seven digits. Any other
            ' prefix or length fails.
            Assert.Matches("^SD\d{7}$", no)
            Assert.Contains("CSSDR_Report", page)
            Assert.Contains("InNo = " & no, page)
            ' The pack row exists, so Value returns a string. A NULL or an empty flag both read as
            ' "", which shows the pack is no longer out.
            Assert.Equal("", Value("SELECT IFNULL(OUT_FLAG, '') FROM CS_FINISH_GOODS WHERE PACK_NO = 'T09P1'"))
            ' The quantity is still the seeded 2, so putting the pack back did not change what
            ' remains. CDec compares numbers, not how the database formats them.
            Assert.Equal(2D, CDec(Value("SELECT REMAIN_QTY FROM CS_FINISH_GOODS WHERE PACK_NO = 'T09P1'")))
            ' Only the pack's line was removed, so the coil is still marked out.
            Assert.Equal("*", Value("SELECT OUT_FLAG FROM CS_MOTHER_COIL WHERE MAT_NO = 'T09C1'"))
        Finally
            Cleanup()
        End Try
    End Sub

    ' A pack number that is not in stock is refused when it is typed.
    <Fact>
    Public Sub CSSD_UnknownPackIsRefused()
        ' Seeding gives the screen real T09 stock around the unknown number. Only T09NONE, which
        ' is never inserted, is typed.
        Connect()
        Seed()
        Try
            ' TypeIn raises Leave, and the refusal comes from the lookup on leaving the box,
            ' before any button is clicked.
            Dim msgs = WithScreen(Of FenvoRix.CSSD)("NavCSSD", Sub(f) TypeIn(f, "TbxPackNo", "T09NONE"))
            Assert.Contains("This Pallete No. Not Found", msgs)
        Finally
            Cleanup()
        End Try
    End Sub

    ' Adjust out: an empty pallet number is refused; two packs saved under a new Ayymm999 number go out
    ' of stock; the number loads them back and prints them.
    <Fact>
    Public Sub CSCHSTK3_AdjustOutSavesAndLoadsByNumber()
        ' Connect and Seed run before the screen opens. The two packs saved here are T09P1 and
        ' T09P2 from Seed.
        Connect()
        Seed()
        Try
            Dim no As String = Nothing, page As String = Nothing
            Dim msgs = WithScreen(Of FenvoRix.CSCHSTK3)("NavCSCHSTK3", Sub(f)
                                                                           ' Add is clicked before anything is typed. Its
                                                                           ' refusal must be the first message, which the
                                                                           ' assertion on msgs(0) checks.
                                                                           Click(f, "SimpleButton6")
                                                                           ' The remark T09 matches Cleanup's delete on
                                                                           ' CS_ADJUST_OUT.
                                                                           TypeIn(f, "TbxRemark", "T09")
                                                                           TypeIn(f, "TbxPackNo", "T09P1") : Click(f, "SimpleButton6")
                                                                           TypeIn(f, "TbxPackNo", "T09P2") : Click(f, "SimpleButton6")
                                                                           Click(f, "BtnSave")
                                                                           no = DirectCast(Field(f, "TbxProcessNo"), Control).Text
                                                                           ' Clear empties the screen. The two rows counted
                                                                           ' after the number is typed therefore come from
                                                                           ' loading, not from the lines still shown after
                                                                           ' saving.
                                                                           Click(f, "BtnClear")
                                                                           ' Leaving the number box loads the saved adjust out
                                                                           ' by its number.
                                                                           TypeIn(f, "TbxProcessNo", no)
                                                                           Assert.Equal(2, Rows(f).Rows.Count)
                                                                           ' The tab is selected inline here rather than
                                                                           ' through Print, and the viewer's text is read after
                                                                           ' the view button is clicked.
                                                                           DirectCast(Field(f, "XtraTabControl1"), DevExpress.XtraTab.XtraTabControl).SelectedTabPage = DirectCast(Field(f, "XtraTabPage2"), DevExpress.XtraTab.XtraTabPage)
                                                                           Click(f, "BtnView")
                                                                           page = Ui.Find(f, "CrystalReportViewer1").Text
                                                                       End Sub)
            Assert.Equal("Please Fill [Pallet No.] before Add.", msgs(0))
            Assert.Matches("^A\d{7}$", no)
            Assert.Contains("CSCHSTK3_Report", page)
            Assert.Contains("InNo = " & no, page)
            ' Both seeded packs must be flagged out under this one number, so the count is "2"
            ' only when the save wrote the flag and the number to each of them.
            Assert.Equal("2", Value("SELECT COUNT(*) FROM CS_FINISH_GOODS WHERE PACK_NO LIKE 'T09P%' AND OUT_FLAG = '*' AND OUT_NO = @n", "@n", no))
        Finally
            Cleanup()
        End Try
    End Sub

    ' Scrap sale: a pallet sold to a customer gets a SCRyymm999 number and leaves the stock; Cancel puts
    ' it back and removes its lines.
    <Fact>
    Public Sub CSSA_ScrapSaleSavesAndCancelPutsPalletBack()
        Connect()
        Seed()
        Try
            Dim page As String = Nothing
            Dim no As String = Nothing
            Dim msgs = WithScreen(Of FenvoRix.CSSA)("NavCSSA", Sub(f)
                                                                   ' The customer goes through TypeIn so its lookup
                                                                   ' runs. Cleanup deletes transfer headers by this
                                                                   ' customer code.
                                                                   TypeIn(f, "TbxCustCode", "T09C")
                                                                   ' Each pallet is typed and then added with the same
                                                                   ' button, giving two lines before saving.
                                                                   TypeIn(f, "TbxPalette", "T09P1") : Click(f, "SimpleButton6")
                                                                   TypeIn(f, "TbxPalette", "T09P2") : Click(f, "SimpleButton6")
                                                                   Click(f, "BtnSave")
                                                                   no = DirectCast(Field(f, "TbxProcessNo"), Control).Text
                                                                   ' The count is taken inside the job, before Cancel
                                                                   ' clears OUT_NO. Afterwards it would be 0.
                                                                   Assert.Equal("2", Value("SELECT COUNT(*) FROM CS_FINISH_GOODS WHERE PACK_NO LIKE 'T09P%' AND OUT_NO = @n", "@n", no))
                                                                   page = Print(f, "BtnView", "XtraTabPage2")
                                                                   ' Cancel runs after printing, so the report still
                                                                   ' finds the saved process number.
                                                                   Click(f, "BtnCancel")
                                                               End Sub)
            Assert.Matches("^SCR\d{7}$", no)
            Assert.Contains("CSSA_Report", page)
            Assert.Contains("ProcessNo = " & no, page)
            ' Counting OUT_FLAG IS NOT NULL over both packs shows that Cancel put each one back.
            Assert.Equal("0", Value("SELECT COUNT(*) FROM CS_FINISH_GOODS WHERE PACK_NO LIKE 'T09P%' AND OUT_FLAG IS NOT NULL"))
            ' No transfer item lines remain under the cancelled number.
            Assert.Equal("0", Value("SELECT COUNT(*) FROM CS_MAT_TRANFER_ITEM WHERE PROCESS_NO = @n", "@n", no))
        Finally
            Cleanup()
        End Try
    End Sub

    ' A pallet already out is reported as not found, and Add then adds nothing.
    <Fact>
    Public Sub CSSA_PalletAlreadyOutIsNotAdded()
        Connect()
        Seed()
        Try
            ' The pack is marked out before the screen opens, so the lookup on leaving the box
            ' already sees it as gone.
            Sql("UPDATE CS_FINISH_GOODS SET OUT_FLAG = '*' WHERE PACK_NO = 'T09P1'")
            ' -1 stands for "not read". The assertion of 0 therefore shows that the count was
            ' taken and that no line was added.
            Dim added As Integer = -1
            Dim msgs = WithScreen(Of FenvoRix.CSSA)("NavCSSA", Sub(f)
                                                                   TypeIn(f, "TbxCustCode", "T09C")
                                                                   TypeIn(f, "TbxPalette", "T09P1") : Click(f, "SimpleButton6")
                                                                   added = Rows(f).Rows.Count
                                                               End Sub)
            Assert.Contains("This Pallete No. Not Found", msgs)
            Assert.Equal(0, added)
        Finally
            Cleanup()
        End Try
    End Sub

    ' Saving a scrap sale without a customer is refused.
    <Fact>
    Public Sub CSSA_SaveWithoutCustomerIsRefused()
        Connect()
        Seed()
        Try
            ' Save is clicked straight after the screen opens, with no customer typed.
            Dim msgs = WithScreen(Of FenvoRix.CSSA)("NavCSSA", Sub(f) Click(f, "BtnSave"))
            Assert.Contains("Please Fill [Cust Code] before Add.", msgs)
        Finally
            Cleanup()
        End Try
    End Sub

    ' Stock check: a count added by hand is imported, the stock frozen and the counted area written back;
    ' CSCHSTK2 then shows the qty mismatch and the uncounted pack as lost.
    <Fact>
    Public Sub CSCHSTK1_CountFreezeUpdateArea_And_CSCHSTK2_Lists()
        Connect()
        Seed()
        ' The previous answer is kept and set back in Finally, so later tests start with the value
        ' this one found.
        Dim answer = Ui.MessageAnswer
        Try
            ' The answer is Yes for every click in this job, including those on CSCHSTK2.
            Ui.MessageAnswer = DialogResult.Yes
            Dim msgs = WithScreen(Of FenvoRix.CSCHSTK1)("NavCSCHSTK1", Sub(f)
                                                                           ' The hand count gives T09P1 quantity 1 and weight
                                                                           ' 0.75, where the book has 2 and 1.5, and area T09B
                                                                           ' where the book has T09A. T09P2 is not counted at
                                                                           ' all.
                                                                           TypeIn(f, "TbxManMCFGNo", "T09P1")
                                                                           TypeIn(f, "TbxManQty", "1")
                                                                           TypeIn(f, "TbxManWt", "0.75")
                                                                           TypeIn(f, "CboManSTArea", "T09B")
                                                                           ' The order follows the screen's steps: add the hand
                                                                           ' count, import it, prepare the MC/FG data, then
                                                                           ' update the areas. The two completion messages
                                                                           ' asserted come from Import and Process.
                                                                           Click(f, "BtnManAdd")
                                                                           Click(f, "BtnImport")
                                                                           Click(f, "BtnProcess")
                                                                           Click(f, "BtnUpdate")
                                                                       End Sub)
            Assert.Contains("Import Completed.", msgs)
            Assert.Contains("Prepare MC/FG Data Completed.", msgs)
            ' Only the counted pack takes the counted area. The uncounted pack keeps T09A.
            Assert.Equal("T09B", Value("SELECT ST_AREA FROM CS_FINISH_GOODS WHERE PACK_NO = 'T09P1'"))
            Assert.Equal("T09A", Value("SELECT ST_AREA FROM CS_FINISH_GOODS WHERE PACK_NO = 'T09P2'"))

            Dim lost As DataTable = Nothing, mismatch As DataTable = Nothing, printed As Boolean
            WithScreen(Of FenvoRix.CSCHSTK2)("NavCSCHSTK2", Sub(f)
                                                                ' The mode control is held as Object, so
                                                                ' SelectedIndex is set by late binding at run time.
                                                                Dim mode = DirectCast(Field(f, "RdoMode"), Object)
                                                                ' Mode 2 fills DataTable3 with the uncounted packs.
                                                                ' The table is copied because changing the mode and
                                                                ' closing the screen can refill or drop it.
                                                                mode.SelectedIndex = 2
                                                                lost = Rows(f, "DataTable3").Copy()
                                                                ' Mode 3 fills DataTable4 with the count mismatches,
                                                                ' and it is copied for the same reason.
                                                                mode.SelectedIndex = 3
                                                                mismatch = Rows(f, "DataTable4").Copy()
                                                                ' Print opens a preview form found by its type name.
                                                                ' Single needs exactly one such form, and it is
                                                                ' closed here so it does not outlive the screen.
                                                                Click(f, "BtnPrint")
                                                                Dim preview = Application.OpenForms.Cast(Of Form)().Single(Function(x) x.GetType().Name = "LinkPreviewForm")
                                                                printed = preview.Text = "Print Preview"
                                                                preview.Close()
                                                            End Sub)
            ' T09P2 was never counted, so it must appear in the list of lost packs.
            Assert.Contains("T09P2", lost.Rows.Cast(Of DataRow)().Select(Function(r) r("MAT_NO_PACK_NO").ToString()))
            ' T09P1 was counted, so it must not be listed as lost, even though its figures differ.
            Assert.DoesNotContain("T09P1", lost.Rows.Cast(Of DataRow)().Select(Function(r) r("MAT_NO_PACK_NO").ToString()))
            ' Single needs exactly one mismatch row for T09P1. Its QTY and WT are the counted 1
            ' and 0.75, not the book's 2 and 1.5.
            Dim m = mismatch.Rows.Cast(Of DataRow)().Single(Function(r) r("MAT_NO_PACK_NO").ToString() = "T09P1")
            Assert.Equal(1D, CDec(m("QTY")))
            Assert.Equal(0.75D, CDec(m("WT")))
            Assert.True(printed)
        Finally
            Ui.MessageAnswer = answer
            Cleanup()
        End Try
    End Sub

    ' TALTAFEN01 opens from its link; Backup keeps the stock areas and Restore puts them back.
    <Fact>
    Public Sub TALTAFEN01_BackupAndRestoreStockArea()
        Connect()
        Seed()
        Try
            ' The 'update' parameter row is set to 'n' before the screen opens, so each run starts
            ' from the same value.
            Sql("UPDATE CS_LOV_MASTER SET VALUE = 'n' WHERE PARAM = 'update'")
            Dim msgs = WithScreen(Of FenvoRix.TALTAFEN01)("NavTALTAFEN01", Sub(f)
                                                                               Click(f, "btnUpdate")
                                                                               ' The area is changed straight in the database
                                                                               ' between Backup and Restore. T09A can then come
                                                                               ' back only from the backup.
                                                                               Sql("UPDATE CS_FINISH_GOODS SET ST_AREA = 'T09X' WHERE PACK_NO = 'T09P1'")
                                                                               Click(f, "btnRestore")
                                                                           End Sub)
            Assert.Contains("Backup Successed", msgs)
            Assert.Contains("Restore Successed", msgs)
            ' After Restore, T09P1 is in T09A again, not in T09X.
            Assert.Equal("T09A", Value("SELECT ST_AREA FROM CS_FINISH_GOODS WHERE PACK_NO = 'T09P1'"))
        Finally
            Cleanup()
        End Try
    End Sub

    ' TALTAFEN03 (counts from a scanner file): Open without a file chosen is refused; a file of two counts
    ' chosen with Browse is read and its counts saved in the stock check; a count changed in the grid is
    ' stored by Update, and Clear Data empties the counts.
    <Fact>
    Public Sub TALTAFEN03_ReadsCountFileAndSavesCounts()
        Connect()
        ' The count file sits in the folder that the file dialog answer points into. It holds two
        ' lines, one for pack T09P1 and one for coil T09C1.
        Dim file = IO.Path.Combine(Ui.Files, "T09COUNT.txt")
        IO.File.WriteAllText(file, "T09A-00020001500T09P1" & vbCrLf & "T09A-00011000000T09C1" & vbCrLf)
        ' Counts and the T09A area are deleted before being inserted again, so an earlier failed
        ' run cannot cause duplicates.
        Sql("DELETE FROM CS_CHECK_STOCK WHERE MAT_NO LIKE 'T09%'")
        Sql("DELETE FROM CS_STOCK_AREA WHERE ST_AREA = 'T09A'")
        ' The stock area T09A is inserted before the screen opens. The pack's saved count carries
        ' this area.
        Sql("INSERT INTO CS_STOCK_AREA (ST_AREA, AREA_NAME) VALUES ('T09A', 'T09 AREA')")
        Try
            Dim read As Integer, shown As Integer = -1, saved As String = Nothing, coil As String = Nothing, updated As String = Nothing
            Dim msgs = WithScreen(Of FenvoRix.TALTAFEN03)("NavTALTAFEN03", Sub(f)
                                                                               ' Open is clicked before any file is chosen, which
                                                                               ' gives the first of the three expected messages.
                                                                               Click(f, "btnOpen")
                                                                               ' The dialog answer is registered before Browse is
                                                                               ' clicked, so the file dialog that Browse opens
                                                                               ' takes this path.
                                                                               Ui.AnswerFileDialog(file)
                                                                               Click(f, "btnBrowse")
                                                                               Click(f, "btnOpen")
                                                                               ' The DB_Check table of the DBset DataSet holds the
                                                                               ' rows read from the file: one for each of the two
                                                                               ' lines.
                                                                               read = DirectCast(Field(f, "DBset"), DataSet).Tables("DB_Check").Rows.Count
                                                                               Click(f, "btnAdd")
                                                                               ' FORMAT with 3 decimals makes the weight read
                                                                               ' "1.500". The expected text joins quantity 2, that
                                                                               ' weight and area T09A, with single spaces.
                                                                               saved = Value("SELECT CONCAT(REMAIN_QTY, ' ', FORMAT(REMAIN_WT, 3), ' ', ST_AREA) FROM CS_CHECK_STOCK WHERE MAT_NO = 'T09P1'")
                                                                               ' The coil's counted weight is checked on its own
                                                                               ' and compared as the number 1000.
                                                                               coil = Value("SELECT REMAIN_WT FROM CS_CHECK_STOCK WHERE MAT_NO = 'T09C1'")
                                                                               ' The pack's qty is typed over in the grid of saved counts.
                                                                               Dim view = DirectCast(Field(f, "GridVDB"), GridView)
                                                                               ' Rows.Find needs a primary key on Check_stock. It
                                                                               ' picks the pack's row by the key T09P1, and IndexOf
                                                                               ' gives its index for GetRowHandle.
                                                                               Dim counts = DirectCast(Field(f, "Chkset"), DataSet).Tables("Check_stock")
                                                                               ' SetRowCellValue goes through the view, the way an
                                                                               ' edit in the grid does, so the screen's change
                                                                               ' handling sees the new quantity 3.
                                                                               view.SetRowCellValue(view.GetRowHandle(counts.Rows.IndexOf(counts.Rows.Find("T09P1"))), "REMAIN_QTY", 3)
                                                                               Click(f, "btnUpdate")
                                                                               ' The stored quantity is read after Update and
                                                                               ' expected to be 3.
                                                                               updated = Value("SELECT REMAIN_QTY FROM CS_CHECK_STOCK WHERE MAT_NO = 'T09P1'")
                                                                               Click(f, "btnClear")
                                                                               ' The count is read after Clear Data, from the same
                                                                               ' counts table, and is expected to be 0.
                                                                               shown = counts.Rows.Count
                                                                           End Sub)
            ' Assert.Equal on arrays compares element by element and in order. A missing, extra or
            ' reordered message fails.
            Assert.Equal({"This file already to add  or File not found.", "Save Data Completed.", "Update Complete"}, msgs)
            Assert.Equal(2, read)
            Assert.Equal("2 1.500 T09A", saved)
            Assert.Equal(1000D, CDec(coil))
            Assert.Equal(3D, CDec(updated))
            Assert.Equal(0, shown)
            ' This counts the whole table, not only T09 rows, because Clear Data empties all
            ' counts.
            Assert.Equal("0", Value("SELECT COUNT(*) FROM CS_CHECK_STOCK"))
        Finally
            ' The file and the T09 rows are removed even when the job failed. This test does not
            ' call Seed, so Cleanup is not called either.
            IO.File.Delete(file)
            Sql("DELETE FROM CS_CHECK_STOCK WHERE MAT_NO LIKE 'T09%'")
            Sql("DELETE FROM CS_STOCK_AREA WHERE ST_AREA = 'T09A'")
        End Try
    End Sub

    ''' <summary>
    ''' CleanTemp removes rows that the add screens create under new numbers, which need not start
    ''' with T09. Log rows are found by T09 number or by any number that has material T09M. The log
    ''' tables are cleared first because their subqueries read the main tables, which are then
    ''' cleared by material.
    ''' </summary>
    Private Shared Sub CleanTemp()
        ' The subquery lists every coil of material T09M, which covers coils added with a
        ' generated number.
        Sql("DELETE FROM CS_MOTHER_COIL_TEMP WHERE MAT_NO LIKE 'T09%' OR MAT_NO IN (SELECT MAT_NO FROM CS_MOTHER_COIL WHERE MAT_CODE = 'T09M')")
        Sql("DELETE FROM CS_FINISH_GOODS_TEMP WHERE PACK_NO LIKE 'T09%' OR PACK_NO IN (SELECT PACK_NO FROM CS_FINISH_GOODS WHERE MAT_CODE = 'T09M')")
        ' Deleting by material catches generated numbers that Cleanup's LIKE 'T09%' would miss.
        Sql("DELETE FROM CS_MOTHER_COIL WHERE MAT_CODE = 'T09M'")
        Sql("DELETE FROM CS_FINISH_GOODS WHERE MAT_CODE = 'T09M'")
    End Sub

    ' TALTAFEN05 (add material): a coil typed in is added under a new number and logged (focus passing
    ' through the empty number box keeps what was typed); an unknown number is refused; Cancel on the
    ' added coil takes it out and marks its log row NO.
    <Fact>
    Public Sub TALTAFEN05_AddsCoilAndCancelsIt()
        Connect()
        ' CleanTemp runs before Seed. Rows from an earlier failed add under a generated number are
        ' therefore gone before new ones are made.
        CleanTemp()
        Seed()
        Try
            Dim no As String = Nothing, stamped As String = Nothing, logged As String = Nothing, blank As String = Nothing
            Dim msgs = WithScreen(Of FenvoRix.TALTAFEN05)("NavAddMat", Sub(f)
                                                                           ' An unknown number typed and left gives "Mat No Not
                                                                           ' Found", the first expected message.
                                                                           TypeIn(f, "TbxMAT_NO", "T09NONE")
                                                                           ' After a miss the user clears the number and leaves the empty box, which gives Add back.
                                                                           Click(f, "BtnClear")
                                                                           TypeIn(f, "TbxMAT_NO", "")
                                                                           ' The user and update-time boxes are display-only and stay empty.
                                                                           For Each box In {"TbxMatCode:T09M", "TbxSize:1X2XCOIL", "TbxInQty:1", "TbxOrderWt:800", "TbxStArea:T09A",
                                                                                            "TbxRemainQty:1", "TbxRemainWt:800"}
                                                                               ' Each entry is split at the colon into field name
                                                                               ' and text. The values hold no colons. The text is
                                                                               ' set directly, so no Leave lookups run for these
                                                                               ' boxes.
                                                                               DirectCast(Field(f, box.Split(":"c)(0)), Control).Text = box.Split(":"c)(1)
                                                                           Next
                                                                           ' Leaving the empty number box here is the pass of
                                                                           ' focus that the header comment says must keep the
                                                                           ' typed values.
                                                                           TypeIn(f, "TbxMAT_NO", "")
                                                                           Click(f, "btnAdd")
                                                                           ' The add fills the number box with the new number.
                                                                           ' Every later query uses it.
                                                                           no = DirectCast(Field(f, "TbxMAT_NO"), Control).Text
                                                                           ' The CASE gives 'now' when UPDATE_TIME is within 5
                                                                           ' minutes of the server's clock, in either
                                                                           ' direction. For example, a stamp 3 minutes off
                                                                           ' reads 'now' and one 7 minutes off reads 'old'. The
                                                                           ' test machine's clock is not involved.
                                                                           stamped = Value("SELECT CONCAT(USER_ID, ' ', CASE WHEN ABS(DATEDIFF(MINUTE, UPDATE_TIME, GETDATE())) < 5 THEN 'now' ELSE 'old' END) FROM CS_MOTHER_COIL WHERE MAT_NO = @n", "@n", no)
                                                                           logged = Value("SELECT CONCAT(USER_ID, ' ', CASE WHEN ABS(DATEDIFF(MINUTE, UPDATE_TIME, GETDATE())) < 5 THEN 'now' ELSE 'old' END) FROM CS_MOTHER_COIL_TEMP WHERE MAT_NO = @n", "@n", no)
                                                                           ' The count is 1 only when all four columns are NULL
                                                                           ' on the new row, so none of the empty fields was
                                                                           ' stored as a zero or a default.
                                                                           blank = Value("SELECT COUNT(*) FROM CS_MOTHER_COIL WHERE MAT_NO = @n AND OUT_DATE IS NULL AND OD IS NULL AND UNIT_PRICE_THB IS NULL AND P_REMAIN_QTY IS NULL", "@n", no)
                                                                           ' Typing the new number and leaving the box loads
                                                                           ' the coil again before Cancel.
                                                                           TypeIn(f, "TbxMAT_NO", no)
                                                                           ' Another user cancels it.
                                                                           FenvoRix.Configuration.LoginUser = "T09OTHER"
                                                                           Click(f, "btnCancel")
                                                                           ' T09USER is set back at once. If btnCancel throws,
                                                                           ' the next Connect call sets it again.
                                                                           FenvoRix.Configuration.LoginUser = "T09USER"
                                                                       End Sub)
            ' The three messages must arrive in this order and be the only ones.
            Assert.Equal({"Mat No Not Found", "Add Data Completed", "Cancel Data Completed"}, msgs)
            Assert.Equal("T09USER now", stamped)
            Assert.Equal("T09USER now", logged)
            ' The dates and numbers left empty are stored as NULL.
            Assert.Equal("1", blank)
            ' After Cancel the row still exists with weight 800, but OUT_FLAG is '*', so the coil
            ' is out of stock.
            Assert.Equal(800D, CDec(Value("SELECT IN_WT FROM CS_MOTHER_COIL WHERE MAT_NO = @n AND MAT_CODE = 'T09M' AND OUT_FLAG = '*'", "@n", no)))
            ' The ADD log row gets status NO and the id of the user who cancelled it.
            Assert.Equal("NO T09OTHER", Value("SELECT CONCAT(STATUS, ' ', USER_ID) FROM CS_MOTHER_COIL_TEMP WHERE MAT_NO = @n AND ACTION = 'ADD'", "@n", no))
        Finally
            CleanTemp()
            Cleanup()
        End Try
    End Sub

    ' TALTAFEN06 (add FG): a pack typed in is added under a new number and logged (focus passing through the
    ' empty pack box keeps what was typed); Cancel on it takes it out; Clear then gives ADD back.
    <Fact>
    Public Sub TALTAFEN06_AddsPackAndCancelsIt()
        Connect()
        CleanTemp()
        Seed()
        Try
            Dim no As String = Nothing, addable As Boolean, stamped As String = Nothing, logged As String = Nothing, blank As String = Nothing
            Dim msgs = WithScreen(Of FenvoRix.TALTAFEN06)("NavAddFG", Sub(f)
                                                                          ' The user and update-time boxes are display-only and stay empty.
                                                                          For Each box In {"TbxMatCode:T09M", "TbxSize:1X2X3", "TbxInQty:2", "TbxInWt:1.5", "TbxStArea:T09A",
                                                                                           "TbxRamainQty:2", "TbxRemainWt:1.5", "TbxCustCode:T09C"}
                                                                              DirectCast(Field(f, box.Split(":"c)(0)), Control).Text = box.Split(":"c)(1)
                                                                          Next
                                                                          ' Leaving the empty pack number box is the pass of
                                                                          ' focus that must keep the typed values.
                                                                          TypeIn(f, "TbxPACK_NO", "")
                                                                          ' BtnUpdate is the add button on this screen. Its
                                                                          ' Enabled state is what Clear must give back.
                                                                          Click(f, "BtnUpdate")
                                                                          ' The new pack number is read from the box after the
                                                                          ' add.
                                                                          no = DirectCast(Field(f, "TbxPACK_NO"), Control).Text
                                                                          stamped = Value("SELECT CONCAT(USER_ID, ' ', CASE WHEN ABS(DATEDIFF(MINUTE, UPDATE_TIME, GETDATE())) < 5 THEN 'now' ELSE 'old' END) FROM CS_FINISH_GOODS WHERE PACK_NO = @n", "@n", no)
                                                                          logged = Value("SELECT CONCAT(USER_ID, ' ', CASE WHEN ABS(DATEDIFF(MINUTE, UPDATE_TIME, GETDATE())) < 5 THEN 'now' ELSE 'old' END) FROM CS_FINISH_GOODS_TEMP WHERE PACK_NO = @n", "@n", no)
                                                                          blank = Value("SELECT COUNT(*) FROM CS_FINISH_GOODS WHERE PACK_NO = @n AND OUT_DATE IS NULL AND DUE_DATE IS NULL AND OD IS NULL AND OUT_QTY IS NULL", "@n", no)
                                                                          ' Typing the number and leaving the box loads the
                                                                          ' new pack for Cancel.
                                                                          TypeIn(f, "TbxPACK_NO", no)
                                                                          ' Another user cancels it.
                                                                          FenvoRix.Configuration.LoginUser = "T09OTHER"
                                                                          Click(f, "btnCancel")
                                                                          FenvoRix.Configuration.LoginUser = "T09USER"
                                                                          Click(f, "BtnClear")
                                                                          ' The add button is read after Clear. True shows
                                                                          ' that Clear made adding possible again after a
                                                                          ' cancel.
                                                                          addable = DirectCast(Field(f, "BtnUpdate"), Control).Enabled
                                                                      End Sub)
            Assert.Equal({"Add Data Completed", "Cancel Data Completed"}, msgs)
            Assert.True(addable)
            Assert.Equal("T09USER now", stamped)
            Assert.Equal("T09USER now", logged)
            ' The dates and numbers left empty are stored as NULL.
            Assert.Equal("1", blank)
            ' After Cancel the pack keeps its weight 1.5 and customer T09C, and is marked out.
            Assert.Equal(1.5D, CDec(Value("SELECT REMAIN_WT FROM CS_FINISH_GOODS WHERE PACK_NO = @n AND CUST_CODE = 'T09C' AND OUT_FLAG = '*'", "@n", no)))
            Assert.Equal("NO T09OTHER", Value("SELECT CONCAT(STATUS, ' ', USER_ID) FROM CS_FINISH_GOODS_TEMP WHERE PACK_NO = @n AND ACTION = 'ADD'", "@n", no))
        Finally
            CleanTemp()
            Cleanup()
        End Try
    End Sub

    ' TALTAFEN07 (adjust material): the coil's remaining weight is changed and the old values kept in its
    ' log row (a remark with an apostrophe, an empty quantity, the import type's code); Cancel puts the old
    ' values back.
    <Fact>
    Public Sub TALTAFEN07_AdjustsCoilAndCancelPutsItBack()
        Connect()
        CleanTemp()
        Seed()
        ' The remark is written with a doubled apostrophe because it is inside a SQL literal, so
        ' one apostrophe is stored. The empty quantity and the import type must survive both the
        ' update and the cancel.
        Sql("UPDATE CS_MOTHER_COIL SET REMARK = 'O''Neil', IN_QTY = NULL, IMPORT_TYPE = '1' WHERE MAT_NO = 'T09C1'")
        Try
            Dim adjusted As String = Nothing
            Dim msgs = WithScreen(Of FenvoRix.TALTAFEN07)("NavAdjMat", Sub(f)
                                                                           TypeIn(f, "TbxMAT_NO", "T09C1")
                                                                           ' Only the remaining weight is changed, to 500. The
                                                                           ' text is set directly, with no Leave event.
                                                                           DirectCast(Field(f, "TbxRemainWt"), Control).Text = "500"
                                                                           Click(f, "btnUpDate")
                                                                           ' The adjusted weight is read before Cancel, when it
                                                                           ' is still 500.
                                                                           adjusted = Value("SELECT REMAIN_WT FROM CS_MOTHER_COIL WHERE MAT_NO = 'T09C1'")
                                                                           Click(f, "btnCancel")
                                                                       End Sub)
            Assert.Equal({"Save Data Completed.", "Save Data Completed."}, msgs)
            Assert.Equal(500D, CDec(adjusted))
            ' The UPDATE log row keeps the value before the change, 1000.
            Assert.Equal(1000D, CDec(Value("SELECT REMAIN_WT FROM CS_MOTHER_COIL_TEMP WHERE MAT_NO = 'T09C1' AND ACTION = 'UPDATE'")))
            ' The log row keeps the apostrophe, the import type '1' and the NULL quantity exactly
            ' as the coil had them.
            Assert.Equal("O'Neil", Value("SELECT REMARK FROM CS_MOTHER_COIL_TEMP WHERE MAT_NO = 'T09C1' AND IMPORT_TYPE = '1' AND IN_QTY IS NULL"))
            ' Cancel restores 1000 and leaves IN_QTY NULL, so the empty quantity was not turned
            ' into zero on the way back.
            Assert.Equal(1000D, CDec(Value("SELECT REMAIN_WT FROM CS_MOTHER_COIL WHERE MAT_NO = 'T09C1' AND IN_QTY IS NULL")))
        Finally
            CleanTemp()
            Cleanup()
        End Try
    End Sub

    ' TALTAFEN08 (adjust FG): the pack's stock area is changed and the old values kept in its log row (a
    ' remark with an apostrophe, an empty quantity and out date); Cancel puts them back.
    <Fact>
    Public Sub TALTAFEN08_AdjustsPackAndCancelPutsItBack()
        Connect()
        CleanTemp()
        Seed()
        ' A remark with an apostrophe and an empty quantity are stored before the screen opens.
        ' Both must reach the log row and come back unchanged.
        Sql("UPDATE CS_FINISH_GOODS SET REMARK = 'O''Neil', IN_QTY = NULL WHERE PACK_NO = 'T09P1'")
        Try
            Dim adjusted As String = Nothing
            Dim msgs = WithScreen(Of FenvoRix.TALTAFEN08)("NavAdjFG", Sub(f)
                                                                          TypeIn(f, "TbxPACK_NO", "T09P1")
                                                                          ' Only the area changes, from T09A to T09B.
                                                                          DirectCast(Field(f, "TbxStArea"), Control).Text = "T09B"
                                                                          Click(f, "BtnUpdate")
                                                                          adjusted = Value("SELECT ST_AREA FROM CS_FINISH_GOODS WHERE PACK_NO = 'T09P1'")
                                                                          ' The field name's casing is kept exactly, because
                                                                          ' Field's lookup is case-sensitive.
                                                                          Click(f, "btnCANCEL")
                                                                      End Sub)
            Assert.Equal({"Save Data Completed.", "Save Data Completed."}, msgs)
            Assert.Equal("T09B", adjusted)
            ' The log row holds the area before the change.
            Assert.Equal("T09A", Value("SELECT ST_AREA FROM CS_FINISH_GOODS_TEMP WHERE PACK_NO = 'T09P1'"))
            ' The row is found only if the remark, the NULL quantity and the NULL out date were
            ' all logged as they were.
            Assert.Equal("O'Neil", Value("SELECT REMARK FROM CS_FINISH_GOODS_TEMP WHERE PACK_NO = 'T09P1' AND IN_QTY IS NULL AND OUT_DATE IS NULL"))
            ' Cancel put back T09A and kept the quantity NULL.
            Assert.Equal("T09A", Value("SELECT ST_AREA FROM CS_FINISH_GOODS WHERE PACK_NO = 'T09P1' AND IN_QTY IS NULL"))
        Finally
            CleanTemp()
            Cleanup()
        End Try
    End Sub

    ' TALTAFEN09 (delete material): an unknown number is refused; Delete takes the coil out of stock and
    ' logs it; Cancel puts it back.
    <Fact>
    Public Sub TALTAFEN09_DeletesCoilAndCancelPutsItBack()
        Connect()
        CleanTemp()
        Seed()
        Try
            Dim deleted As String = Nothing
            Dim msgs = WithScreen(Of FenvoRix.TALTAFEN09)("NavDelMat", Sub(f)
                                                                           ' The unknown number comes first and gives the first
                                                                           ' message. The real coil number is typed over it
                                                                           ' next.
                                                                           TypeIn(f, "TbxMAT_NO", "T09NONE")
                                                                           TypeIn(f, "TbxMAT_NO", "T09C1")
                                                                           Click(f, "btnDelete")
                                                                           ' The flag is read between Delete and Cancel, when
                                                                           ' it must be '*'.
                                                                           deleted = Value("SELECT OUT_FLAG FROM CS_MOTHER_COIL WHERE MAT_NO = 'T09C1'")
                                                                           Click(f, "btnCancel")
                                                                       End Sub)
            Assert.Equal({"Mat No Not Found", "Delete Completed.", "Cancel Completed."}, msgs)
            Assert.Equal("*", deleted)
            ' The log holds a DELETE action for the coil.
            Assert.Equal("DELETE", Value("SELECT ACTION FROM CS_MOTHER_COIL_TEMP WHERE MAT_NO = 'T09C1'"))
            ' The IS NOT NULL filter returns no row once Cancel has cleared the flag, so Value
            ' gives Nothing.
            Assert.Null(Value("SELECT OUT_FLAG FROM CS_MOTHER_COIL WHERE MAT_NO = 'T09C1' AND OUT_FLAG IS NOT NULL"))
        Finally
            CleanTemp()
            Cleanup()
        End Try
    End Sub

    ' TALTAFEN10 (delete FG): Delete takes the pack out of stock and logs it; Cancel puts it back.
    <Fact>
    Public Sub TALTAFEN10_DeletesPackAndCancelPutsItBack()
        Connect()
        CleanTemp()
        Seed()
        Try
            Dim deleted As String = Nothing
            Dim msgs = WithScreen(Of FenvoRix.TALTAFEN10)("NavDelFG", Sub(f)
                                                                          ' T09P2 is used here, so the untouched T09P1 stays
                                                                          ' as seeded.
                                                                          TypeIn(f, "TbxPACK_NO", "T09P2")
                                                                          Click(f, "BtnDELETE")
                                                                          ' The flag is read between Delete and Cancel.
                                                                          deleted = Value("SELECT OUT_FLAG FROM CS_FINISH_GOODS WHERE PACK_NO = 'T09P2'")
                                                                          Click(f, "btnCancel")
                                                                      End Sub)
            Assert.Equal({"Delete Completed.", "Cancel Completed."}, msgs)
            Assert.Equal("*", deleted)
            ' The log holds a DELETE action for the pack.
            Assert.Equal("DELETE", Value("SELECT ACTION FROM CS_FINISH_GOODS_TEMP WHERE PACK_NO = 'T09P2'"))
            ' No row is left with a flag after Cancel.
            Assert.Null(Value("SELECT OUT_FLAG FROM CS_FINISH_GOODS WHERE PACK_NO = 'T09P2' AND OUT_FLAG IS NOT NULL"))
        Finally
            CleanTemp()
            Cleanup()
        End Try
    End Sub

    ''' <summary>
    ''' The date is formatted once, when the class's shared fields are set up, in the same
    ''' dd/MM/yyyy form as Day1. Invariant culture keeps the slash as separator whatever the
    ''' machine's culture. A run that crosses midnight keeps the earlier day.
    ''' </summary>
    Private Shared ReadOnly Today As String = Date.Now.ToString("dd/MM/yyyy", Globalization.CultureInfo.InvariantCulture)

    ' NCP report: a line without a pallet is refused; the header and two lines added are saved under a new NCP
    ' number; Close then closes it and it prints.
    <Fact>
    Public Sub CSNCP1_SavesReportWithItemAndCloses()
        Connect()
        Dim no As String = Nothing
        ' The T09USER row is deleted before being inserted, so a row left by an earlier run does
        ' not stand in the way.
        Sql("DELETE FROM CS_NCP_USER WHERE ID = 'T09USER'")
        ' The NCP user row for T09USER is enabled with 'Y' before the screen opens.
        Sql("INSERT INTO CS_NCP_USER (ID, ENABLE) VALUES ('T09USER', 'Y')")
        Try
            Dim page As String = Nothing
            Dim msgs = WithScreen(Of FenvoRix.CSNCP1)("NavCSNCP1", Sub(f)
                                                                       ' A scan whose job part is not a number is ignored.
                                                                       DirectCast(Field(f, "TbxBarcode"), Control).Text = "T09OS00010A"
                                                                       ' Enter is pressed on the barcode box. No line or
                                                                       ' message may come of it, since msgs(0) is expected
                                                                       ' to be the pallet refusal.
                                                                       PressEnter(f, "TbxBarcode")
                                                                       ' The header fields are set directly, with no Leave
                                                                       ' lookups.
                                                                       DirectCast(Field(f, "TbxCustCode"), Control).Text = "T09C"
                                                                       DirectCast(Field(f, "TbxNCPDATE"), Control).Text = Today
                                                                       DirectCast(Field(f, "CboTYPE"), Control).Text = "IN PROCESS"
                                                                       DirectCast(Field(f, "CboLINE"), Control).Text = "T09L"
                                                                       ' A line without a pallet is refused; two pallets are added as lines.
                                                                       Click(f, "BtnAdd")
                                                                       For Each pallet In {"T09P1", "T09P2"}
                                                                           ' Each pallet fills the same seven line editors,
                                                                           ' split at the colon into field and text, before its
                                                                           ' own Add.
                                                                           For Each box In {"GCboPalletNo:" & pallet, "GTbxWT:1.5", "GTbxQTY:2", "GTbxDetail:T09", "cboProblem:DENT",
                                                                                            "CboCauseby:T09", "GTbxMaker:T09MK"}
                                                                               DirectCast(Field(f, box.Split(":"c)(0)), Control).Text = box.Split(":"c)(1)
                                                                           Next
                                                                           Click(f, "BtnAdd")
                                                                       Next
                                                                       Click(f, "BtnSave")
                                                                       ' The new NCP number is read after saving. Finally
                                                                       ' uses it to delete the lines.
                                                                       no = DirectCast(Field(f, "TbxNCPNO"), Control).Text
                                                                       ' The button's caption is set to CLOSE and a close
                                                                       ' date is given before the click. After the click,
                                                                       ' the header's CLOSE_FLAG is expected to be '*'.
                                                                       DirectCast(Field(f, "BtnClose"), Control).Text = "CLOSE"
                                                                       DirectCast(Field(f, "tbxCloseDate"), Control).Text = Today
                                                                       Click(f, "BtnClose")
                                                                       ' Print is called without a tab, so the page shows
                                                                       ' whatever tab is current after closing.
                                                                       page = Print(f, "BtnPrint")
                                                                   End Sub)
            Assert.Matches("^NCP\d{7}$", no)
            Assert.Contains("CSRM47_Report", page)
            Assert.Contains("NCPNO = " & no, page)
            Assert.Equal("กรุณากรอก PALLET NO", msgs(0))
            ' The maker code typed on the line is stored on the T09P1 line of this NCP.
            Assert.Equal("T09MK", Value("SELECT MAKER_CODE FROM CS_NCP_ITEM WHERE NCP_NO = @n AND PACK_NO = 'T09P1'", "@n", no))
            Assert.Equal("2", Value("SELECT COUNT(*) FROM CS_NCP_ITEM WHERE NCP_NO = @n AND PACK_NO LIKE 'T09P%'", "@n", no))
            ' Closing sets CLOSE_FLAG on the header.
            Assert.Equal("*", Value("SELECT CLOSE_FLAG FROM CS_NCP_HEADER WHERE NCP_NO = @n", "@n", no))
        Finally
            ' When the job fails before the number is read, no is Nothing. If gives "" instead, so
            ' the parameter still has a value, and an empty number matches no line.
            Sql("DELETE FROM CS_NCP_ITEM WHERE NCP_NO = @n", "@n", If(no, ""))
            ' The header is found by customer, which covers a header saved without its number
            ' having been read.
            Sql("DELETE FROM CS_NCP_HEADER WHERE CUST_CODE = 'T09C'")
            Sql("DELETE FROM CS_NCP_USER WHERE ID = 'T09USER'")
        End Try
    End Sub

    ' CSNCP1: an NCP loads by its number with its lines; its delete is refused while a supplier claim holds
    ' it, and goes through once the claim is cancelled.
    <Fact>
    Public Sub CSNCP1_LoadsByNumberAndDeletesOnlyUnclaimed()
        Connect()
        Dim answer = Ui.MessageAnswer
        ' Rows of this NCP and claim left by an earlier run are deleted before the inserts.
        Sql("DELETE FROM CS_NCP_ITEM WHERE NCP_NO = 'T09N2'")
        Sql("DELETE FROM CS_NCP_HEADER WHERE NCP_NO = 'T09N2'")
        Sql("DELETE FROM CS_SUPPLIER_CLAIM_ITEM WHERE SCF_NO = 'T09SC'")
        Sql("DELETE FROM CS_SUPPLIER_CLAIM WHERE SCF_NO = 'T09SC'")
        Sql("INSERT INTO CS_NCP_HEADER (NCP_NO, NCP_DATE, NCP_TYPE, CUST_CODE, LINE) VALUES ('T09N2', NOW(), '1', 'T09C', 'T09L')")
        ' The NCP gets two lines, T09P1 and T09P2. The load check expects both.
        Sql("INSERT INTO CS_NCP_ITEM (NCP_NO, ITEM, PACK_NO, QTY, WT, MAKER_CODE) VALUES ('T09N2', 1, 'T09P1', 2, 1.5, 'T09MK'), ('T09N2', 2, 'T09P2', 1, 0.5, 'T09MK')")
        Sql("INSERT INTO CS_SUPPLIER_CLAIM (SCF_NO, SCF_DATE, SUPPLIER_NAME) VALUES ('T09SC', NOW(), 'T09 SUPPLIER')")
        ' The claim item points at this NCP, which is what holds it against deletion.
        Sql("INSERT INTO CS_SUPPLIER_CLAIM_ITEM (SCF_NO, ITEM, NCP_NO) VALUES ('T09SC', 1, 'T09N2')")
        Try
            Ui.MessageAnswer = DialogResult.Yes
            Dim loaded As Integer, kept As String = Nothing
            Dim msgs = WithScreen(Of FenvoRix.CSNCP1)("NavCSNCP1", Sub(f)
                                                                       ' Typing the number and leaving the box loads the
                                                                       ' NCP with its lines.
                                                                       TypeIn(f, "TbxNCPNO", "T09N2")
                                                                       loaded = Rows(f).Rows.Count
                                                                       ' A click on a line shows Delete.
                                                                       ClickRow(f, "GridControl1", "PACK_NO", "T09P1")
                                                                       ' The first Delete is refused while the claim is not
                                                                       ' cancelled. Its message names the claim number
                                                                       ' T09SC.
                                                                       Click(f, "BtnDelete")
                                                                       ' The header is read between the two Deletes and
                                                                       ' must still be there.
                                                                       kept = Value("SELECT NCP_NO FROM CS_NCP_HEADER WHERE NCP_NO = 'T09N2'")
                                                                       ' The claim is cancelled straight in the database,
                                                                       ' without reloading the screen, before Delete is
                                                                       ' clicked again.
                                                                       Sql("UPDATE CS_SUPPLIER_CLAIM SET CANCEL_FLAG = '*' WHERE SCF_NO = 'T09SC'")
                                                                       ' The second Delete goes through because the claim
                                                                       ' now carries CANCEL_FLAG.
                                                                       Click(f, "BtnDelete")
                                                                   End Sub)
            Assert.Equal(2, loaded)
            ' The refusal must be the first message, so it came before anything else on the
            ' screen.
            Assert.Equal("NCP No. is already issued Supplier Cliam No.T09SC", msgs(0))
            Assert.Equal("T09N2", kept)
            Assert.Contains("ลบข้อมูลเรียบร้อยแล้ว", msgs)
            Assert.Equal("0", Value("SELECT COUNT(*) FROM CS_NCP_ITEM WHERE NCP_NO = 'T09N2'"))
            ' No header remains, so Value returns Nothing.
            Assert.Null(Value("SELECT NCP_NO FROM CS_NCP_HEADER WHERE NCP_NO = 'T09N2'"))
        Finally
            Ui.MessageAnswer = answer
            Sql("DELETE FROM CS_NCP_ITEM WHERE NCP_NO = 'T09N2'")
            Sql("DELETE FROM CS_NCP_HEADER WHERE NCP_NO = 'T09N2'")
            Sql("DELETE FROM CS_SUPPLIER_CLAIM_ITEM WHERE SCF_NO = 'T09SC'")
            Sql("DELETE FROM CS_SUPPLIER_CLAIM WHERE SCF_NO = 'T09SC'")
        End Try
    End Sub

    ' CSNCP1: a line clicked in a loaded NCP shows in the editors and Update writes them back to it; another
    ' line clicked is removed with Del.; Save keeps the changed line alone, renumbered.
    <Fact>
    Public Sub CSNCP1_UpdatesAndRemovesLinesOfLoadedReport()
        Connect()
        Dim answer = Ui.MessageAnswer
        Sql("DELETE FROM CS_NCP_ITEM WHERE NCP_NO = 'T09N3'")
        Sql("DELETE FROM CS_NCP_HEADER WHERE NCP_NO = 'T09N3'")
        Sql("INSERT INTO CS_NCP_HEADER (NCP_NO, NCP_DATE, NCP_TYPE, CUST_CODE, LINE) VALUES ('T09N3', NOW(), '1', 'T09C', 'T09L')")
        ' Two lines are inserted with all their detail fields, so clicking either one fills every
        ' editor.
        Sql("INSERT INTO CS_NCP_ITEM (NCP_NO, ITEM, PACK_NO, QTY, WT, MAKER_CODE, DETAIL, PROBLEM, CAUSE_BY) " & _
            "VALUES ('T09N3', 1, 'T09P1', 2, 1.5, 'T09MK', 'T09', 'DENT', 'T09'), ('T09N3', 2, 'T09P2', 1, 0.5, 'T09MK', 'T09', 'DENT', 'T09')")
        Try
            Ui.MessageAnswer = DialogResult.Yes
            Dim shown As String = Nothing
            WithScreen(Of FenvoRix.CSNCP1)("NavCSNCP1", Sub(f)
                                                           TypeIn(f, "TbxNCPNO", "T09N3")
                                                           ' Clicking T09P2 fills the line editors from that
                                                           ' row. Its weight shows the seeded 0.5.
                                                           ClickRow(f, "GridControl1", "PACK_NO", "T09P2")
                                                           shown = DirectCast(Field(f, "GTbxWT"), Control).Text
                                                           ' The weight is changed to 0.4 before Update Row
                                                           ' writes it back to the clicked line.
                                                           DirectCast(Field(f, "GTbxWT"), Control).Text = "0.4"
                                                           Click(f, "BtnUpdateRow")
                                                           ' T09P1 is clicked next, so Del. removes that line
                                                           ' and not the one just updated.
                                                           ClickRow(f, "GridControl1", "PACK_NO", "T09P1")
                                                           Click(f, "BtnDel")
                                                           ' Save writes only the lines left in the grid.
                                                           Click(f, "BtnSave")
                                                       End Sub)
            ' The shown weight is compared as a number, so "0.5" and "0.5000" both pass.
            Assert.Equal(0.5D, CDec(shown))
            ' Only one line remains. It is renumbered from item 2 to item 1, and its weight is
            ' stored as 0.4, which the column shows with four decimals.
            Assert.Equal("1 T09P2 0.4000", Value("SELECT GROUP_CONCAT(CONCAT(ITEM, ' ', PACK_NO, ' ', WT)) FROM CS_NCP_ITEM WHERE NCP_NO = 'T09N3'"))
        Finally
            Ui.MessageAnswer = answer
            Sql("DELETE FROM CS_NCP_ITEM WHERE NCP_NO = 'T09N3'")
            Sql("DELETE FROM CS_NCP_HEADER WHERE NCP_NO = 'T09N3'")
        End Try
    End Sub

    ' An NCP without a customer is refused.
    <Fact>
    Public Sub CSNCP1_SaveWithoutCustomerIsRefused()
        Connect()
        ' Nothing is seeded or written, so no Try or Cleanup is needed.
        Dim msgs = WithScreen(Of FenvoRix.CSNCP1)("NavCSNCP1", Sub(f) Click(f, "BtnSave"))
        Assert.Contains("กรุณากรอก Cust Code ก่อนสั่งบันทึก", msgs)
    End Sub

    ' Supplier claim: an NCP found by its number brings its lines; one clicked is removed with Del., the other
    ' ticked as claimed, with a photo; saved under a new SCF number; Update then keeps the final amount agreed, dated today;
    ' listed by CSRM62_EXCEL, then cancelled.
    <Fact>
    Public Sub CSNSC_SavesClaimListsInExcelAndCancels()
        Connect()
        Seed()
        Dim no As String = Nothing
        Dim answer = Ui.MessageAnswer
        Sql("DELETE FROM CS_NCP_ITEM WHERE NCP_NO = 'T09N4'")
        Sql("DELETE FROM CS_NCP_HEADER WHERE NCP_NO = 'T09N4'")
        Sql("INSERT INTO CS_NCP_HEADER (NCP_NO, NCP_DATE, NCP_TYPE, CUST_CODE, LINE) VALUES ('T09N4', NOW(), '1', 'T09C', 'T09L')")
        ' Both lines name coil T09C1, with weights 2.5 and 0.5. Only the first should be claimed.
        Sql("INSERT INTO CS_NCP_ITEM (NCP_NO, ITEM, PACK_NO, COIL_NO, SIZE, QTY, WT, PROBLEM) " & _
            "VALUES ('T09N4', 1, 'T09P1', 'T09C1', '1.2X100X200', 1, 2.5, 'DENT'), ('T09N4', 2, 'T09P2', 'T09C1', '1.2X100X200', 1, 0.5, 'DENT')")
        Try
            Dim page As String = Nothing, size As Long, found As Integer
            Ui.MessageAnswer = DialogResult.Yes
            Dim msgs = WithScreen(Of FenvoRix.CSNSC)("NavCSNSC", Sub(f)
                                                                     ' The claim date is set before the search, so the
                                                                     ' loaded lines join a dated claim.
                                                                     DirectCast(Field(f, "TbxSCFDate"), Control).Text = Today
                                                                     DirectCast(Field(f, "TbxSearchNCPNo"), Control).Text = "T09N4"
                                                                     ' Enter on the search box loads the NCP's lines. The
                                                                     ' count is taken right after.
                                                                     PressEnter(f, "TbxSearchNCPNo")
                                                                     found = Rows(f).Rows.Count
                                                                     DirectCast(Field(f, "tbxSupplier"), Control).Text = "T09 SUPPLIER"
                                                                     ' The unit price of 100 goes through TypeIn, so its
                                                                     ' Leave handling runs before the lines are edited.
                                                                     TypeIn(f, "tbxAUnitPrice", "100")
                                                                     ' In this grid the COIL_NO column holds the pack
                                                                     ' numbers. Clicking the row whose COIL_NO is T09P2
                                                                     ' picks the second line.
                                                                     ClickRow(f, "GridControl1", "COIL_NO", "T09P2")
                                                                     Click(f, "BtnDel")
                                                                     ' After Del. only one row is left, at handle 0. It
                                                                     ' is ticked as claimed and as having a photo.
                                                                     DirectCast(Field(f, "GridView1"), GridView).SetRowCellValue(0, "CLAIM_FLAG", True)
                                                                     DirectCast(Field(f, "GridView1"), GridView).SetRowCellValue(0, "PHOTO_FLAG", True)
                                                                     Click(f, "BtnSave")
                                                                     ' The new claim number is read after saving and used
                                                                     ' by every later step.
                                                                     no = DirectCast(Field(f, "TbxSCFNo"), Control).Text
                                                                     ' On the Analysis && Corrective tab the final amount agreed is typed and updated.
                                                                     DirectCast(Field(f, "XtraTabControl1"), DevExpress.XtraTab.XtraTabControl).SelectedTabPage = DirectCast(Field(f, "XtraTabPage3"), DevExpress.XtraTab.XtraTabPage)
                                                                     DirectCast(Field(f, "tbxFinalClaimAmount"), Control).Text = "120"
                                                                     ' Update on the third tab stores the final amount of
                                                                     ' 120 with today's date.
                                                                     Click(f, "btnUpdate")
                                                                     ' Print is clicked on the first tab.
                                                                     page = Print(f, "BtnPrint", "XtraTabPage1")
                                                                 End Sub)
            Assert.Equal(2, found)
            Assert.Matches("^SCF\d{7}$", no)
            Assert.Contains("CSNSC_FORM_Report", page)
            Assert.Contains("SCF_NO = " & no, page)
            ' The claim keeps the single line T09P1, flagged '*'.
            Assert.Equal("T09P1 *", Value("SELECT GROUP_CONCAT(CONCAT(COIL_NO, ' ', CLAIM_FLAG)) FROM CS_SUPPLIER_CLAIM_ITEM WHERE SCF_NO = @n", "@n", no))
            ' The total is the weight times the unit price: 2.5 × 100 = 250.00. The removed 0.5
            ' line would have raised it to 300. The final weight is 2.50, the final amount is the
            ' typed 120.00, and the date is today's, in the yyyy-MM-dd form that DATE() gives.
            Assert.Equal("250.00 2.50 120.00 " & Date.Now.ToString("yyyy-MM-dd"), Value("SELECT CONCAT(FORMAT(TOTAL_CLAIM_AMT, 2), ' ', FORMAT(FINAL_CLAIM_WT, 2), ' ', " & _
                                                                            "FORMAT(FINAL_CLAIM_AMT, 2), ' ', DATE(FINAL_CLAIM_DATE)) FROM CS_SUPPLIER_CLAIM WHERE SCF_NO = @n", "@n", no))

            Dim listed As DataTable = Nothing
            WithScreen(Of FenvoRix.CSRM62_EXCEL)("NavCSRM62", Sub(f)
                                                                       ' The period is today only, the day the claim was
                                                                       ' saved.
                                                                       DirectCast(Field(f, "TbxBDATE"), Control).Text = Today
                                                                       DirectCast(Field(f, "TbxEDATE"), Control).Text = Today
                                                                       ' The option is held as Object and set by late
                                                                       ' binding. Its value is used exactly as spelt.
                                                                       DirectCast(Field(f, "RdoNeccessalry"), Object).EditValue = "NECCESSARY"
                                                                       Click(f, "BtnSearch")
                                                                       ' The search result is copied before the screen
                                                                       ' closes, so the rows can be read afterwards.
                                                                       listed = Rows(f).Copy()
                                                                       size = Export(f, "BtnExport")
                                                                   End Sub)
            ' The row of the new claim is found by number. Claim numbers hold only letters and
            ' digits, so quoting them in the filter is enough. The photo tick saved on the line
            ' shows here as True.
            Assert.True(CBool(listed.Select("SCF_NO = '" & no & "'")(0)("PHOTO_FLAG")))
            Assert.True(size > 0)

            msgs = WithScreen(Of FenvoRix.CSNSC)("NavCSNSC", Sub(f)
                                                                 ' The claim screen is opened again, and the number
                                                                 ' typed and left loads the saved claim.
                                                                 TypeIn(f, "TbxSCFNo", no)
                                                                 DirectCast(Field(f, "tbxCancelReason"), Control).Text = "T09 reason"
                                                                 ' Delete with a reason is asserted next to give
                                                                 ' "Data Cancelled." and CANCEL_FLAG '*'.
                                                                 Click(f, "BtnDelete")
                                                             End Sub)
            Assert.Contains("Data Cancelled.", msgs)
            Assert.Equal("*", Value("SELECT CANCEL_FLAG FROM CS_SUPPLIER_CLAIM WHERE SCF_NO = @n", "@n", no))
        Finally
            Ui.MessageAnswer = answer
            ' Claim items are found by NCP and claims by supplier name, because the claim number
            ' is generated.
            Sql("DELETE FROM CS_SUPPLIER_CLAIM_ITEM WHERE NCP_NO = 'T09N4'")
            Sql("DELETE FROM CS_SUPPLIER_CLAIM WHERE SUPPLIER_NAME = 'T09 SUPPLIER'")
            Sql("DELETE FROM CS_NCP_ITEM WHERE NCP_NO = 'T09N4'")
            Sql("DELETE FROM CS_NCP_HEADER WHERE NCP_NO = 'T09N4'")
            Cleanup()
        End Try
    End Sub

    ' Supplier claim: the lines of an NCP saved without a date are saved with the claim, their date left empty.
    <Fact>
    Public Sub CSNSC_SavesClaimOfNcpWithoutDate()
        Connect()
        Seed()
        Dim no As String = Nothing
        Sql("DELETE FROM CS_NCP_ITEM WHERE NCP_NO = 'T09N5'")
        Sql("DELETE FROM CS_NCP_HEADER WHERE NCP_NO = 'T09N5'")
        ' The header is inserted without NCP_DATE, so its lines carry no date.
        Sql("INSERT INTO CS_NCP_HEADER (NCP_NO, NCP_TYPE, CUST_CODE, LINE) VALUES ('T09N5', '1', 'T09C', 'T09L')")
        Sql("INSERT INTO CS_NCP_ITEM (NCP_NO, ITEM, PACK_NO, COIL_NO, SIZE, QTY, WT, PROBLEM) VALUES ('T09N5', 1, 'T09P1', 'T09C1', '1.2X100X200', 1, 2.5, 'DENT')")
        Try
            Dim msgs = WithScreen(Of FenvoRix.CSNSC)("NavCSNSC", Sub(f)
                                                                     DirectCast(Field(f, "TbxSCFDate"), Control).Text = Today
                                                                     DirectCast(Field(f, "TbxSearchNCPNo"), Control).Text = "T09N5"
                                                                     PressEnter(f, "TbxSearchNCPNo")
                                                                     DirectCast(Field(f, "tbxSupplier"), Control).Text = "T09 SUPPLIER"
                                                                     TypeIn(f, "tbxAUnitPrice", "100")
                                                                     Click(f, "BtnSave")
                                                                     no = DirectCast(Field(f, "TbxSCFNo"), Control).Text
                                                                 End Sub)
            Assert.Matches("^SCF\d{7}$", no)
            ' NCP_DATE IS NULL inside CONCAT reads as 1 when true. "T09P1 1" therefore means the
            ' claim line was saved with an empty date.
            Assert.Equal("T09P1 1", Value("SELECT CONCAT(COIL_NO, ' ', NCP_DATE IS NULL) FROM CS_SUPPLIER_CLAIM_ITEM WHERE SCF_NO = @n", "@n", no))
        Finally
            Sql("DELETE FROM CS_SUPPLIER_CLAIM_ITEM WHERE NCP_NO = 'T09N5'")
            Sql("DELETE FROM CS_SUPPLIER_CLAIM WHERE SUPPLIER_NAME = 'T09 SUPPLIER'")
            Sql("DELETE FROM CS_NCP_ITEM WHERE NCP_NO = 'T09N5'")
            Sql("DELETE FROM CS_NCP_HEADER WHERE NCP_NO = 'T09N5'")
            Cleanup()
        End Try
    End Sub

    ' Plating PO: a coil found by spec and size is added and saved under a new PP number with its line amount,
    ' printed, then cancelled.
    <Fact>
    Public Sub CSP31_SavesPlatingOrderAndCancels()
        Connect()
        Seed()
        Dim no As String = Nothing
        Dim answer = Ui.MessageAnswer
        ' The T09S supplier row is deleted before being inserted, so a leftover does not block the
        ' insert.
        Sql("DELETE FROM CS_SUPPLY WHERE SUP_CODE = 'T09S'")
        Sql("INSERT INTO CS_SUPPLY (SUP_CODE, NAME_ENG) VALUES ('T09S', 'T09 SUPPLIER')")
        ' The seeded coil's IN_FLAG is set to '*' before the search for it.
        Sql("UPDATE CS_MOTHER_COIL SET IN_FLAG = '*' WHERE MAT_NO = 'T09C1'")
        Try
            Dim page As String = Nothing
            Ui.MessageAnswer = DialogResult.Yes
            Dim msgs = WithScreen(Of FenvoRix.CSP31)("NavCSP31", Sub(f)
                                                                     DirectCast(Field(f, "TbxOrderDate"), Control).Text = Today
                                                                     ' The customer and supplier lookups are held as
                                                                     ' Object, and EditValue takes the codes by late
                                                                     ' binding.
                                                                     DirectCast(Field(f, "lueCustomer"), Object).EditValue = "T09C"
                                                                     DirectCast(Field(f, "LueSupplier"), Object).EditValue = "T09S"
                                                                     ' VAT 7 sets the rate. The VAT amount is checked
                                                                     ' after saving.
                                                                     DirectCast(Field(f, "CboVat"), Control).Text = "7"
                                                                     ' The coil is found by spec and size in the search pop-up, ticked and added.
                                                                     DirectCast(Field(f, "PopupSearch"), Object).ShowPopup()
                                                                     DirectCast(Field(f, "LueMatSpec"), Object).EditValue = "T09SPEC"
                                                                     ' The size "1X2" is only the start of the coil's
                                                                     ' "1X2XCOIL".
                                                                     DirectCast(Field(f, "tbxSearchSize"), Control).Text = "1X2"
                                                                     Click(f, "btnSearch")
                                                                     ' Select(...)(0) throws if the search did not return
                                                                     ' the coil. CHOOSE takes the text "True" to tick it.
                                                                     Rows(f, "DataTable2").Select("MAT_NO = 'T09C1'")(0)("CHOOSE") = "True"
                                                                     Click(f, "BtnAddPackSMTL")
                                                                     Dim r = Rows(f).Rows(0)
                                                                     ' The cost of 2500 is 2.5 per kg on the coil's 1000
                                                                     ' weight.
                                                                     r("COST_PER_KGS") = 2.5 : r("COST") = 2500
                                                                     Click(f, "BtnSave")
                                                                     no = DirectCast(Field(f, "TbxPPONO"), Control).Text
                                                                     page = Print(f, "BtnView")
                                                                     Click(f, "BtnCancel")
                                                                 End Sub)
            Assert.Matches("^PP\d{7}$", no)
            Assert.Contains("CSRM58_PO_Report", page)
            Assert.Contains("PPO_NO = " & no, page)
            Assert.Equal(2500D, CDec(Value("SELECT COST_AMOUNT FROM CS_PLATING_ITEM WHERE PPO_NO = @n AND MAT_NO = 'T09C1'", "@n", no)))
            ' The VAT is 7 percent of 2500, which is 175.
            Assert.Equal(175D, CDec(Value("SELECT VAT_AMT FROM CS_PLATING_ORDER WHERE PPO_NO = @n", "@n", no)))
            Assert.Equal("*", Value("SELECT CANCEL_FLAG FROM CS_PLATING_ORDER WHERE PPO_NO = @n", "@n", no))
        Finally
            Ui.MessageAnswer = answer
            ' Plating items are found by coil and orders by customer, because the PP number is
            ' generated.
            Sql("DELETE FROM CS_PLATING_ITEM WHERE MAT_NO = 'T09C1'")
            Sql("DELETE FROM CS_PLATING_ORDER WHERE CUST_CODE = 'T09C'")
            Sql("DELETE FROM CS_SUPPLY WHERE SUP_CODE = 'T09S'")
            Cleanup()
        End Try
    End Sub

    ' A plating PO without a customer is refused.
    <Fact>
    Public Sub CSP31_SaveWithoutCustomerIsRefused()
        Connect()
        Dim msgs = WithScreen(Of FenvoRix.CSP31)("NavCSP31", Sub(f)
                                                                 ' The order date is filled, so the refusal comes
                                                                 ' from the missing customer alone.
                                                                 DirectCast(Field(f, "TbxOrderDate"), Control).Text = Today
                                                                 Click(f, "BtnSave")
                                                             End Sub)
        Assert.Contains("Please input Customer before save", msgs)
    End Sub

    ' CSCHSTK9: the coils brought in by the stock check (in type 11) of a month, spec and thickness are listed
    ' and Update sets their unit price.
    <Fact>
    Public Sub CSCHSTK9_ListsStockCheckCoilsAndSetsPrice()
        Connect()
        Seed()
        Try
            ' The extra coil is in type '11', dated now, 1.2 thick and of material T09M. Its T09
            ' number is also removed by Cleanup.
            Sql("INSERT INTO CS_MOTHER_COIL (MAT_NO, MAT_CODE, IN_TYPE, IN_DATE, T, CONTRACT_NO, IN_QTY, IN_WT) " & _
                "VALUES ('T09K1', 'T09M', '11', NOW(), 1.2, 'T09INV', 1, 800)")
            Dim found As Integer = -1
            WithScreen(Of FenvoRix.CSCHSTK9)("NavBarItem9", Sub(f)
                                                                ' The year and month come from this machine's clock,
                                                                ' while IN_DATE came from the server's NOW(). A run
                                                                ' across a month end could make them differ.
                                                                DirectCast(Field(f, "TbxYear"), Control).Text = Date.Now.Year.ToString()
                                                                DirectCast(Field(f, "TbxMonth"), Control).Text = Date.Now.Month.ToString()
                                                                DirectCast(Field(f, "GTbxSpec"), Control).Text = "T09SPEC"
                                                                DirectCast(Field(f, "TbxThick"), Control).Text = "1.2"
                                                                Click(f, "BtnGetData")
                                                                ' Only T09K1 is expected. The seeded coil has an
                                                                ' IN_DATE in 2020 and no in type.
                                                                found = Rows(f).Rows.Count
                                                                DirectCast(Field(f, "TbxPriceBath"), Control).Text = "55"
                                                                Click(f, "BtnUpdate")
                                                            End Sub)
            Assert.Equal(1, found)
            ' The unit price 55 is set on the listed coil.
            Assert.Equal(55D, CDec(Value("SELECT UNIT_PRICE_THB FROM CS_MOTHER_COIL WHERE MAT_NO = 'T09K1'")))
            ' The seeded coil still has no price, so Update touched only the listed rows.
            Assert.Null(Value("SELECT UNIT_PRICE_THB FROM CS_MOTHER_COIL WHERE MAT_NO = 'T09C1' AND UNIT_PRICE_THB IS NOT NULL"))
        Finally
            Cleanup()
        End Try
    End Sub

    ' CSP33: an approver lists the plating POs not yet approved, approves one and takes it back.
    <Fact>
    Public Sub CSP33_ApprovesAndCancelsPlatingOrder()
        Connect()
        Sql("DELETE FROM CS_USER WHERE ID = 'T09USER'")
        ' The T09USER row is inserted with itself as APPROVE_ID before the screen opens.
        Sql("INSERT INTO CS_USER (ID, APPROVE_ID) VALUES ('T09USER', 'T09USER')")
        Sql("DELETE FROM CS_PLATING_ITEM WHERE PPO_NO = 'T09PP1'")
        Sql("DELETE FROM CS_PLATING_ORDER WHERE PPO_NO = 'T09PP1'")
        Sql("INSERT INTO CS_PLATING_ORDER (PPO_NO, PPO_DATE, CUST_CODE) VALUES ('T09PP1', NOW(), 'T09C')")
        ' The order gets one line, with amount 100, so the order has an item.
        Sql("INSERT INTO CS_PLATING_ITEM (PPO_NO, ITEM, MAT_NO, COST_AMOUNT) VALUES ('T09PP1', 1, 'T09C1', 100)")
        Try
            Dim approved As String = Nothing, page As String = Nothing, cancel As Boolean
            WithScreen(Of FenvoRix.CSP33)("NavCSP33", Sub(f)
                                                          ' Ticking the option lists only the orders not yet
                                                          ' approved. It is set by late binding.
                                                          DirectCast(Field(f, "CheckNotApprove"), Object).Checked = True
                                                          ' A click on the row shows Approve and the order's page.
                                                          ClickRow(f, "GridControl1", "PO_NO", "T09PP1")
                                                          page = Ui.Find(f, "CrystalReportViewer1").Text
                                                          Click(f, "BtnApprove")
                                                          ' APPROVE_FLAG and APPROVE_USER are concatenated, so
                                                          ' "*T09USER" checks both at once.
                                                          approved = Value("SELECT CONCAT(APPROVE_FLAG, APPROVE_USER) FROM CS_PLATING_ORDER WHERE PPO_NO = 'T09PP1'")
                                                          ' The approved order leaves the list of orders not yet approved.
                                                          Assert.DoesNotContain("T09PP1", Rows(f).Rows.Cast(Of DataRow)().Select(Function(r) r("PO_NO").ToString()))
                                                          ' This month's orders list it again; a click on it shows Cancel, which takes the approval back.
                                                          DirectCast(Field(f, "CheckNotApprove"), Object).Checked = False
                                                          ClickRow(f, "GridControl1", "PO_NO", "T09PP1")
                                                          ' Cancel's visibility is read before it is clicked.
                                                          ' The assertion needs it to have appeared after the
                                                          ' click on the row.
                                                          cancel = DirectCast(Field(f, "BtnCancel"), Control).Visible
                                                          Click(f, "BtnCancel")
                                                      End Sub)
            Assert.Contains("PPO_NO = T09PP1", page)
            Assert.Equal("*T09USER", approved)
            Assert.True(cancel)
            ' The filter on APPROVE_FLAG IS NOT NULL returns no row once the approval is taken
            ' back.
            Assert.Null(Value("SELECT APPROVE_FLAG FROM CS_PLATING_ORDER WHERE PPO_NO = 'T09PP1' AND APPROVE_FLAG IS NOT NULL"))
        Finally
            Sql("DELETE FROM CS_PLATING_ITEM WHERE PPO_NO = 'T09PP1'")
            Sql("DELETE FROM CS_PLATING_ORDER WHERE PPO_NO = 'T09PP1'")
            Sql("DELETE FROM CS_USER WHERE ID = 'T09USER'")
        End Try
    End Sub

    ' Scrap return sale: without a pallet it is refused; a pallet gets an RTNyymm999 number and leaves the
    ' stock; the number loads it back and prints it; Cancel puts the pallet back.
    <Fact>
    Public Sub CSSAR_ReturnSaleSavesAndLoadsByNumber()
        Connect()
        Seed()
        Try
            Dim page As String = Nothing
            Dim no As String = Nothing
            Dim loaded As Integer = 0, outNo As String = Nothing
            Dim msgs = WithScreen(Of FenvoRix.CSSAR)("NavCSSAR", Sub(f)
                                                                     TypeIn(f, "TbxCustCode", "T09C")
                                                                     ' Save is clicked with a customer but no pallet.
                                                                     ' That refusal is the first message.
                                                                     Click(f, "BtnSave")
                                                                     ' Only T09P2 is added, so the number later loads one
                                                                     ' line.
                                                                     TypeIn(f, "TbxPalette", "T09P2") : Click(f, "SimpleButton6")
                                                                     Click(f, "BtnSave")
                                                                     no = DirectCast(Field(f, "TbxProcessNo"), Control).Text
                                                                     Click(f, "BtnClear")
                                                                     ' Leaving the number box after Clear loads the saved
                                                                     ' return sale from the database.
                                                                     TypeIn(f, "TbxProcessNo", no)
                                                                     loaded = Rows(f).Rows.Count
                                                                     page = Print(f, "BtnView", "XtraTabPage2")
                                                                     ' OUT_NO is read before Cancel, while the pallet is
                                                                     ' still out under the new number.
                                                                     outNo = Value("SELECT OUT_NO FROM CS_FINISH_GOODS WHERE PACK_NO = 'T09P2' AND OUT_FLAG = '*'")
                                                                     Click(f, "BtnCancel")
                                                                 End Sub)
            Assert.Equal("Please Fill [Pallete No.] before Save.", msgs(0))
            Assert.Contains("Data Save Completed.", msgs)
            Assert.Contains("Data Cancel Completed.", msgs)
            Assert.Matches("^RTN\d{7}$", no)
            Assert.Contains("CSSA_Report", page)
            Assert.Contains("ProcessNo = " & no, page)
            Assert.Equal(1, loaded)
            ' The pallet left the stock under exactly the number the screen showed.
            Assert.Equal(no, outNo)
            ' After Cancel no flag remains on T09P2.
            Assert.Null(Value("SELECT OUT_FLAG FROM CS_FINISH_GOODS WHERE PACK_NO = 'T09P2' AND OUT_FLAG IS NOT NULL"))
        Finally
            Cleanup()
        End Try
    End Sub

    ' Outsource PO: the cut lines of an order sheet job are searched and added, saved under a new OP number,
    ' printed and cancelled.
    <Fact>
    Public Sub CSP34_SearchesJobLinesAndSavesOutsourceOrder()
        Connect()
        Seed()
        ' Earlier cut lines and the supplier are removed before the inserts.
        Sql("DELETE FROM CS_ORDER_SHEET_CUT_ITEM WHERE ORDER_SHEET_NO = 'T09OS'")
        Sql("DELETE FROM CS_SUPPLY WHERE SUP_CODE = 'T09S'")
        Sql("INSERT INTO CS_SUPPLY (SUP_CODE, NAME_ENG) VALUES ('T09S', 'T09 SUPPLIER')")
        ' Job 1 of order sheet T09OS gets two cut lines, items 1 and 2, bound through @i.
        For i As Integer = 1 To 2
            Sql("INSERT INTO CS_ORDER_SHEET_CUT_ITEM (ORDER_SHEET_NO, JOB_NO, ITEM, SIZE, SIZE_T, SIZE_W, SIZE_L, GAIN_PC, GAIN_WT) " & _
                "VALUES ('T09OS', '1', @i, '1X100X200', 1, 100, 200, 10, 0.5)", "@i", i)
        Next
        Dim no As String = Nothing
        Dim answer = Ui.MessageAnswer
        Try
            Dim page As String = Nothing
            Dim msgs = WithScreen(Of FenvoRix.CSP34)("NavCSP34", Sub(f)
                                                                     ' The search popup is opened before its order sheet
                                                                     ' and job fields are set.
                                                                     DirectCast(Field(f, "PopupSearch"), Object).ShowPopup()
                                                                     DirectCast(Field(f, "tbxOrderSheetNo"), Control).Text = "T09OS"
                                                                     DirectCast(Field(f, "tbxJobNo"), Control).Text = "1"
                                                                     Click(f, "btnSearch")
                                                                     ' Both cut lines of job 1 are found in DataTable2
                                                                     ' before they are added.
                                                                     Assert.Equal(2, Rows(f, "DataTable2").Rows.Count)
                                                                     Click(f, "BtnAddPackSMTL")
                                                                     ' The header is filled after the lines are added,
                                                                     ' before saving.
                                                                     DirectCast(Field(f, "TbxOrderDate"), Control).Text = Today
                                                                     DirectCast(Field(f, "lueCustomer"), Object).EditValue = "T09C"
                                                                     DirectCast(Field(f, "LueSupplier"), Object).EditValue = "T09S"
                                                                     DirectCast(Field(f, "CboVat"), Control).Text = "7"
                                                                     ' Each line's amount is set to 100, so the order
                                                                     ' totals 200.
                                                                     For Each r As DataRow In Rows(f).Rows
                                                                         r("AMOUNT") = 100
                                                                     Next
                                                                     Click(f, "BtnSave")
                                                                     no = DirectCast(Field(f, "TbxPPONO"), Control).Text
                                                                     page = Print(f, "BtnView")
                                                                     ' The answer is set to Yes only for Cancel. The
                                                                     ' steps before it run with the answer the test
                                                                     ' started with.
                                                                     Ui.MessageAnswer = DialogResult.Yes
                                                                     Click(f, "BtnCancel")
                                                                 End Sub)
            Assert.Matches("^OP\d{7}$", no)
            Assert.Contains("CSRM62_Report", page)
            Assert.Contains("PO_NO = " & no, page)
            Assert.Equal("2", Value("SELECT COUNT(*) FROM CS_PO_OUTSOURCE_ITEM WHERE PO_NO = @n AND ORDER_SHEET_NO = 'T09OS'", "@n", no))
            ' The VAT is 7 percent of the two lines' 200, which is 14.
            Assert.Equal(14D, CDec(Value("SELECT VAT_AMT FROM CS_PO_OUTSOURCE WHERE PO_NO = @n", "@n", no)))
            Assert.Contains("Data Cancelled.", msgs)
            Assert.Equal("*", Value("SELECT CANCEL_FLAG FROM CS_PO_OUTSOURCE WHERE PO_NO = @n", "@n", no))
        Finally
            Ui.MessageAnswer = answer
            ' Lines are found by order sheet and orders by customer, because the OP number is
            ' generated.
            Sql("DELETE FROM CS_PO_OUTSOURCE_ITEM WHERE ORDER_SHEET_NO = 'T09OS'")
            Sql("DELETE FROM CS_PO_OUTSOURCE WHERE CUST_CODE = 'T09C'")
            Sql("DELETE FROM CS_ORDER_SHEET_CUT_ITEM WHERE ORDER_SHEET_NO = 'T09OS'")
            Sql("DELETE FROM CS_SUPPLY WHERE SUP_CODE = 'T09S'")
            Cleanup()
        End Try
    End Sub

    ' These report links open their report in a viewer, which shows it for the dates typed on VIEW REPORT.
    <Fact>
    Public Sub ReportLinksShowTheirReports()
        Connect()
        ' Each entry holds a menu property name and the report name expected on the page, split at
        ' the colon.
        For Each link In {"NavCSRM48:CSRM48_Report", "NavCSRM60:CSRM60_Report", "NavCSR086:CSR086_Report", "NavCSCHSTK7:CSCHSTK7_Report", "NavCSCHSTK8:CSCHSTK8_Report"}
            ' The messages are cleared for each link, so the check after each report covers only
            ' that report.
            SyncLock Ui.Messages
                Ui.Messages.Clear()
            End SyncLock
            Dim viewer = Ui.Get(Function()
                                    Call New NavBarItemLink(MenuLink(link.Split(":"c)(0))).PerformClick()
                                    ' Single expects exactly one viewer form open.
                                    Return Application.OpenForms.OfType(Of FenvoRix.ReportViewerForm)().Single()
                                End Function)
            Dim page = Ui.Get(Function()
                                  ' The period's dates are typed into the parameter grid.
                                  For Each p As DataRow In DirectCast(DirectCast(Ui.Find(viewer, "GridParameter"), DevExpress.XtraGrid.GridControl).DataSource, DataTable).Rows
                                      If p("Param_id").ToString().EndsWith("DATE") Then p("Default") = "05032093"
                                  Next
                                  Ui.Click(viewer, "BtnViewReport")
                                  Dim text = Ui.Find(viewer, "CrystalReportViewer1").Text
                                  ' The viewer closes inside the same call that read its text, so
                                  ' the next link's Single finds only the new viewer.
                                  viewer.Close()
                                  Return text
                              End Function)
            SyncLock Ui.Messages
                ' No messages may arise while opening and showing a report.
                Assert.Empty(Ui.Messages)
            End SyncLock
            Assert.Contains(link.Split(":"c)(1), page)
        Next
    End Sub

    ' The stock check reports open from their MainMenu1 links in CHPYR01, each with its own report;
    ' closing one gives its link back.
    <Fact>
    Public Sub CHPYR01_ReportLinksOpenTheirReports()
        Connect()
        For Each link In {"NavPHR01", "NavPHR02", "NavPHR03", "NavPHR05", "NavPHR07"}
            Dim title As String = Nothing
            ' Each link opens a form of type CHPYR01. The title is read while it is open.
            Dim msgs = WithScreen(Of FenvoRix.CHPYR01)(link, Sub(f)
                                                                 title = f.Text
                                                                 ' While the screen is open, its own link is
                                                                 ' disabled.
                                                                 Assert.False(MenuLink(link).Enabled)
                                                             End Sub)
            ' The title is CHPYR0 followed by one digit.
            Assert.Matches("^CHPYR0\d$", title)
            Assert.Empty(msgs)
            ' The link is read again after the screen closes and must be enabled.
            Assert.True(Ui.Get(Function() MenuLink(link).Enabled))
        Next
    End Sub

    ' CSCHSTK6: a counted number that is on no book is listed; without an order number it is refused,
    ' then it is entered as a coil (in type 11); a click on its row loads it, its weight is updated and the coil deleted again.
    <Fact>
    Public Sub CSCHSTK6_EntersCountedCoilUpdatesAndDeletes()
        Connect()
        Seed()
        Dim answer = Ui.MessageAnswer
        ' The T10 rows are deleted by hand here and in Finally, because Cleanup removes only T09
        ' numbers.
        Sql("DELETE FROM CS_MOTHER_COIL WHERE IN_NO = 'T10K9'")
        Sql("DELETE FROM CS_CHECKSTOCK WHERE MAT_NO = 'T10K9'")
        Sql("DELETE FROM CS_MAKER WHERE MAKER_CODE = 'T10MK'")
        Sql("DELETE FROM CS_IMPORT_TYPE WHERE IMPORT_TYPE = '910'")
        ' The count row for T10K9 is on no coil or pack, which is why the screen lists it.
        Sql("INSERT INTO CS_CHECKSTOCK (SCAN_DATA, MAT_NO, ST_AREA) VALUES ('00010001000T10K9', 'T10K9', 'T10A')")
        Sql("INSERT INTO CS_MAKER (MAKER_CODE, MAKER_NAME) VALUES ('T10MK', 'T10 MAKER')")
        ' The import type '910' is inserted so the lookup set below can find it.
        Sql("INSERT INTO CS_IMPORT_TYPE (IMPORT_TYPE, IMPORT_DESC) VALUES ('910', 'T10 IMPORT')")
        Try
            Ui.MessageAnswer = DialogResult.Yes
            Dim listed As Boolean, entered As Boolean, refused As String() = Nothing
            Dim matNo As String = Nothing, weight As String = Nothing, loaded As Boolean
            Dim msgs = WithScreen(Of FenvoRix.CSCHSTK6)("NavCSCHSTK6", Sub(f)
                                                                           ' Exactly one listed row has T10K9 before anything
                                                                           ' is entered.
                                                                           listed = Rows(f).Select("MAT_NO = 'T10K9'").Length = 1
                                                                           DirectCast(Field(f, "TbxInputDate"), Control).Text = Today
                                                                           ' The maker code goes through TypeIn, so its lookup
                                                                           ' runs. The other boxes are set directly.
                                                                           TypeIn(f, "TbxMakerCode", "T10MK")
                                                                           For Each box In {"TbxContractNo:T10CON", "TbxCheckStockMatNo:T10K9", "GTbxMillNo:T10HEAT",
                                                                                            "GTbxSpec:T09SPEC", "GTbxMatCode:T09M", "GTbxSize:1.2X1219X0", "GTbxCoilNo:T10COIL",
                                                                                            "GTbxOD:1500", "GTbxID:508", "GTbxCustomer:T09C", "GTbxQty:1", "GTbxWT:1000", "GTbxStArea:T10A"}
                                                                               DirectCast(Field(f, box.Split(":"c)(0)), Control).Text = box.Split(":"c)(1)
                                                                           Next
                                                                           DirectCast(Field(f, "LueImportType"), Object).EditValue = "910"
                                                                           ' The first Input has no order number, so it must be
                                                                           ' refused.
                                                                           Click(f, "BtnInput")
                                                                           SyncLock Ui.Messages
                                                                               ' The messages are copied mid-job, under the lock.
                                                                               ' This array holds only the refusal, because
                                                                               ' WithScreen cleared the list when the screen
                                                                               ' opened.
                                                                               refused = Ui.Messages.ToArray()
                                                                           End SyncLock
                                                                           DirectCast(Field(f, "TbxOrderNo"), Control).Text = "T10ORD"
                                                                           Click(f, "BtnInput")
                                                                           ' The coil's new number appears in GTbxMatNo after
                                                                           ' the input. The update is checked against it.
                                                                           matNo = DirectCast(Field(f, "GTbxMatNo"), Control).Text
                                                                           ' Entered means that DataTable2 gained the coil
                                                                           ' under IN_NO T10K9 and that the counted number left
                                                                           ' the first list.
                                                                           entered = Rows(f, "DataTable2").Select("IN_NO = 'T10K9'").Length = 1 AndAlso Rows(f).Select("MAT_NO = 'T10K9'").Length = 0
                                                                           ' A click on the coil's row loads it and shows Update and Del.
                                                                           ClickRow(f, "GridControl1", "IN_NO", "T10K9", "DataTable2")
                                                                           ' Loaded needs both the same coil number in the
                                                                           ' editor and the Update button showing.
                                                                           loaded = DirectCast(Field(f, "GTbxMatNo"), Control).Text = matNo AndAlso DirectCast(Field(f, "BtnUpdate"), Control).Visible
                                                                           DirectCast(Field(f, "GTbxWT"), Control).Text = "900"
                                                                           Click(f, "BtnUpdate")
                                                                           ' IN_WT is read by the new coil number and must be
                                                                           ' the updated 900.
                                                                           weight = Value("SELECT IN_WT FROM CS_MOTHER_COIL WHERE MAT_NO = @m", "@m", matNo)
                                                                           ' The row is clicked again before Del., so the
                                                                           ' delete acts on the reloaded coil.
                                                                           ClickRow(f, "GridControl1", "IN_NO", "T10K9", "DataTable2")
                                                                           Click(f, "BtnDel")
                                                                       End Sub)
            Assert.True(listed)
            Assert.Equal({"Please Fill [Order No.] before Save."}, refused)
            Assert.True(entered)
            Assert.True(loaded)
            Assert.Contains("Data Update Completed.", msgs)
            Assert.Equal(900D, CDec(weight))
            ' No coil is left with IN_NO T10K9.
            Assert.Equal("0", Value("SELECT COUNT(*) FROM CS_MOTHER_COIL WHERE IN_NO = 'T10K9'"))
        Finally
            Ui.MessageAnswer = answer
            Sql("DELETE FROM CS_MOTHER_COIL WHERE IN_NO = 'T10K9'")
            Sql("DELETE FROM CS_CHECKSTOCK WHERE MAT_NO = 'T10K9'")
            Sql("DELETE FROM CS_MAKER WHERE MAKER_CODE = 'T10MK'")
            Sql("DELETE FROM CS_IMPORT_TYPE WHERE IMPORT_TYPE = '910'")
            Cleanup()
        End Try
    End Sub

    ' CSCHSTK1: without a file the XML view is refused; an XML count file chosen with Browse is read and
    ' both its counts imported; Clear DB empties the counts.
    <Fact>
    Public Sub CSCHSTK1_ImportsCountsFromXmlFile()
        Connect()
        Seed()
        ' The XML file has a NewDataSet root with two CS_CHECKSTOCK records, both in area T09B
        ' with tag T09.
        Dim file = IO.Path.Combine(Ui.Files, "T09COUNT.xml")
        IO.File.WriteAllText(file, "<NewDataSet>" & _
            "<CS_CHECKSTOCK><SCAN_DATA>00020001500T09P1</SCAN_DATA><MAT_NO>T09P1</MAT_NO><ST_AREA>T09B</ST_AREA><TAG>T09</TAG></CS_CHECKSTOCK>" & _
            "<CS_CHECKSTOCK><SCAN_DATA>00011000000T09C1</SCAN_DATA><MAT_NO>T09C1</MAT_NO><ST_AREA>T09B</ST_AREA><TAG>T09</TAG></CS_CHECKSTOCK></NewDataSet>")
        Dim answer = Ui.MessageAnswer
        Try
            Dim read As Integer, shown As Integer = -1, area As String = Nothing, imported As String = Nothing
            Dim msgs = WithScreen(Of FenvoRix.CSCHSTK1)("NavCSCHSTK1", Sub(f)
                                                                           ' BtnViewXML is clicked before any file is chosen,
                                                                           ' which gives the first expected message.
                                                                           Click(f, "BtnViewXML")
                                                                           Dim browse = DirectCast(Field(f, "TbeBrowse"), DevExpress.XtraEditors.ButtonEdit)
                                                                           Ui.AnswerFileDialog(file)
                                                                           ' The answer for the file dialog is set first, and
                                                                           ' then the editor's first button opens the dialog,
                                                                           ' as a user's click on it would.
                                                                           browse.PerformButtonClick(browse.Properties.Buttons(0))
                                                                           Click(f, "BtnViewXML")
                                                                           ' DT_CheckStockXML holds both records read from the
                                                                           ' file.
                                                                           read = Rows(f, "DT_CheckStockXML").Rows.Count
                                                                           Click(f, "BtnImport")
                                                                           ' The coil's imported row is matched by its scan
                                                                           ' data too, and its area is the file's T09B.
                                                                           area = Value("SELECT ST_AREA FROM CS_CHECKSTOCK WHERE MAT_NO = 'T09C1' AND SCAN_DATA = '00011000000T09C1'")
                                                                           ' Both records were imported with their tag T09.
                                                                           imported = Value("SELECT COUNT(*) FROM CS_CHECKSTOCK WHERE MAT_NO LIKE 'T09%' AND TAG = 'T09'")
                                                                           ' The answer is set to Yes just before Clear DB. The
                                                                           ' list asserted below shows the clear question
                                                                           ' followed by its completion message.
                                                                           Ui.MessageAnswer = DialogResult.Yes
                                                                           Click(f, "BtnClearDB")
                                                                           shown = Rows(f, "DT_CheckStock").Rows.Count
                                                                       End Sub)
            Assert.Equal({"Please select XML File first.", "Import Completed.", "Do You Want to Clear Check Stock Data ?", "Clear Check Stock Data Completed."}, msgs)
            Assert.Equal(2, read)
            Assert.Equal("T09B", area)
            Assert.Equal("2", imported)
            Assert.Equal(0, shown)
            ' This counts the whole CS_CHECKSTOCK table, because Clear DB empties all counts.
            Assert.Equal("0", Value("SELECT COUNT(*) FROM CS_CHECKSTOCK"))
        Finally
            Ui.MessageAnswer = answer
            IO.File.Delete(file)
            Cleanup()
        End Try
    End Sub

    ' CSCHSTK1: the stock areas are written for the scanners to STAREA.xml in the folder chosen.
    <Fact>
    Public Sub CSCHSTK1_WritesStockAreaFileForScanners()
        Connect()
        Dim dir = IO.Path.Combine(Ui.Files, "T09AREA")
        ' The folder is created before the dialog is answered with it, so the file can be written
        ' there.
        IO.Directory.CreateDirectory(dir)
        Sql("DELETE FROM CS_STOCK_AREA WHERE ST_AREA = 'T09A'")
        Sql("INSERT INTO CS_STOCK_AREA (ST_AREA, AREA_NAME) VALUES ('T09A', 'T09 AREA')")
        Try
            ' Mono's folder dialog is answered with the folder, as the user picks it and clicks OK.
            Dim answer As Action(Of Form) = Nothing, clicked As Boolean
            answer = Sub(d)
                         ' The private field named owner is read from each shown form to find the
                         ' folder dialog behind it.
                         Dim owner = d.GetType().GetField("owner", BindingFlags.Instance Or BindingFlags.NonPublic)
                         ' A form that is not the folder dialog's passes through. The handler
                         ' registers itself for the next shown form until clicked turns True,
                         ' which stops the waiting once the button's click has returned.
                         If owner Is Nothing OrElse TypeOf owner.GetValue(d) IsNot FolderBrowserDialog Then
                             If Not clicked Then Ui.WhenShown(Of Form)(answer)
                             Return
                         End If
                         ' The dialog is given the folder as its selected path.
                         DirectCast(owner.GetValue(d), FolderBrowserDialog).SelectedPath = dir
                         ' Setting DialogResult on the shown form closes it with OK, as the user's
                         ' click would.
                         d.DialogResult = DialogResult.OK
                     End Sub
            Dim msgs = WithScreen(Of FenvoRix.CSCHSTK1)("NavCSCHSTK1", Sub(f)
                                                                           ' The handler is registered before the click, so it
                                                                           ' is waiting when the dialog opens.
                                                                           Ui.WhenShown(Of Form)(answer)
                                                                           Click(f, "BtnGenerateSTAreaXML")
                                                                           ' clicked is set after the click returns, which ends
                                                                           ' any re-registration still pending.
                                                                           clicked = True
                                                                       End Sub)
            ' The folder is then shown in Explorer, which this machine lacks: its error message follows.
            Assert.Equal("File Generated Completed.", msgs(0))
            Dim areas As New DataTable
            ' The written file is read back into a DataTable to find the stock areas in it.
            areas.ReadXml(IO.Path.Combine(dir, "STAREA.xml"))
            Assert.Contains("T09A", areas.Rows.Cast(Of DataRow)().Select(Function(r) r("ST_AREA").ToString()))
        Finally
            ' The folder is deleted with everything in it.
            IO.Directory.Delete(dir, True)
            Sql("DELETE FROM CS_STOCK_AREA WHERE ST_AREA = 'T09A'")
        End Try
    End Sub

    ' CSP32: the plating PO is loaded by its number; a line with an invoice but no new material code is
    ' refused; received, the plated coil comes in under its new number, its scrap as a scrap pack (whose
    ' label prints) and the coil sent out leaves the stock; the receipt is printed; cancelled, the plated
    ' coil and the scrap pack go and the coil is back.
    <Fact>
    Public Sub CSP32_ReceivesPlatedCoilPrintsAndCancels()
        Connect()
        Seed()
        Dim answer = Ui.MessageAnswer
        Sql("DELETE FROM CS_PLATING_ITEM WHERE PPO_NO = 'T09PP2'")
        Sql("DELETE FROM CS_PLATING_ORDER WHERE PPO_NO = 'T09PP2'")
        Sql("DELETE FROM CS_SUPPLY WHERE SUP_CODE = 'T09S'")
        Sql("INSERT INTO CS_SUPPLY (SUP_CODE, NAME_ENG) VALUES ('T09S', 'T09 SUPPLIER')")
        Sql("INSERT INTO CS_PLATING_ORDER (PPO_NO, PPO_DATE, CUST_CODE, SUPPLIER_CODE) VALUES ('T09PP2', NOW(), 'T09C', 'T09S')")
        ' The order has one line for coil T09C1: quantity 1, weight 1000, at 2 per kg, for 2000.
        Sql("INSERT INTO CS_PLATING_ITEM (PPO_NO, ITEM, MAT_NO, MAT_CODE, PO_QTY, PO_WT, COST_PER_KGS, COST_AMOUNT) VALUES ('T09PP2', 1, 'T09C1', 'T09M', 1, 1000, 2, 2000)")
        Try
            Ui.MessageAnswer = DialogResult.Yes
            Dim loaded As Integer, page As String = Nothing, received As String = Nothing, outFlag As String = Nothing
            Dim scrapNo As String = Nothing, scrap As String = Nothing, label As String = Nothing
            Dim msgs = WithScreen(Of FenvoRix.CSP32)("NavCSP32", Sub(f)
                                                                     DirectCast(Field(f, "TbxPPONO"), Control).Text = "T09PP2"
                                                                     ' Enter on the order number box loads its line.
                                                                     PressEnter(f, "TbxPPONO")
                                                                     loaded = Rows(f).Rows.Count
                                                                     Dim r = Rows(f).Rows(0)
                                                                     ' The invoice fields are set on the line without a
                                                                     ' new material code.
                                                                     r("INV_NO") = "T09INV" : r("INV_DATE") = Today
                                                                     ' This first Save must be refused with "Must Input
                                                                     ' New Mat Code".
                                                                     Click(f, "BtnSave")
                                                                     ' The receipt fields are set on the same row: the
                                                                     ' new coil T09C2 with material, spec and size.
                                                                     r("ACTUAL_IN_DATE") = Today : r("NEW_MAT_NO") = "T09C2" : r("NEW_MAT_CODE") = "T09M"
                                                                     r("NEW_MAT_SPEC") = "T09SPEC" : r("T") = "1" : r("W") = "2" : r("L") = "0" : r("SIZE") = "1X2XCOIL"
                                                                     ' The coil comes back at 990, with 1 scrap piece of
                                                                     ' 10, and 990 + 10 is the 1000 sent out.
                                                                     r("QTY") = 1 : r("WT") = 990 : r("ST_AREA") = "T09A" : r("SCRAP_QTY") = 1 : r("SCRAP_WT") = 10
                                                                     Click(f, "BtnSave")
                                                                     ' The new coil is stored with the order number as
                                                                     ' IN_NO and a remaining weight of 990.
                                                                     received = Value("SELECT REMAIN_WT FROM CS_MOTHER_COIL WHERE MAT_NO = 'T09C2' AND IN_NO = 'T09PP2'")
                                                                     ' The coil sent out is now marked out.
                                                                     outFlag = Value("SELECT OUT_FLAG FROM CS_MOTHER_COIL WHERE MAT_NO = 'T09C1'")
                                                                     ' The scrap pack number is read from the line after
                                                                     ' saving. The scrap pack is found by it.
                                                                     scrapNo = Rows(f).Rows(0)("SCRAP_NO").ToString()
                                                                     ' The scrap pack has in type '16', the order as
                                                                     ' IN_NO, and a weight of 10.
                                                                     scrap = Value("SELECT REMAIN_WT FROM CS_FINISH_GOODS WHERE PACK_NO = @p AND IN_TYPE = '16' AND IN_NO = 'T09PP2'", "@p", scrapNo)
                                                                     ' The label's preview text is kept and compared at
                                                                     ' the end.
                                                                     label = Preview(f, "BtnScrapLabel")
                                                                     Click(f, "BtnView")
                                                                     page = Ui.Find(f, "CrystalReportViewer1").Text
                                                                     ' The SELECT column is ticked, so Cancel acts on
                                                                     ' this line.
                                                                     Rows(f).Rows(0)("SELECT") = True
                                                                     Click(f, "BtnCancel")
                                                                 End Sub)
            Assert.Equal(1, loaded)
            ' Cancel asks first, and the question and then "Data Cancelled." follow the refusal
            ' and the save, in that order.
            Assert.Equal({"Must Input New Mat Code", "Data Save Completed.", "Do You Want to Cancel this Data ?", "Data Cancelled."}, msgs)
            Assert.Equal(990D, CDec(received))
            Assert.Equal("*", outFlag)
            Assert.Equal(10D, CDec(scrap))
            Assert.Equal("Print Preview - CSR030G_SCRAP_LABEL Page 1 of 1", label)
            ' The scrap pack is deleted by Cancel.
            Assert.Equal("0", Value("SELECT COUNT(*) FROM CS_FINISH_GOODS WHERE PACK_NO = @p", "@p", scrapNo))
            Assert.Contains("CSRM59_Report", page)
            Assert.Contains("PPO_NO = T09PP2", page)
            Assert.Equal("0", Value("SELECT COUNT(*) FROM CS_MOTHER_COIL WHERE MAT_NO = 'T09C2'"))
            ' T09C1 is back in stock, unflagged, with its 1000 weight.
            Assert.Equal(1000D, CDec(Value("SELECT REMAIN_WT FROM CS_MOTHER_COIL WHERE MAT_NO = 'T09C1' AND OUT_FLAG IS NULL")))
        Finally
            Ui.MessageAnswer = answer
            Sql("DELETE FROM CS_MOTHER_COIL WHERE MAT_NO = 'T09C2'")
            ' The scrap pack is found by order number, because its pack number is generated.
            Sql("DELETE FROM CS_FINISH_GOODS WHERE IN_NO = 'T09PP2'")
            Sql("DELETE FROM CS_PLATING_ITEM WHERE PPO_NO = 'T09PP2'")
            Sql("DELETE FROM CS_PLATING_ORDER WHERE PPO_NO = 'T09PP2'")
            Sql("DELETE FROM CS_SUPPLY WHERE SUP_CODE = 'T09S'")
            Cleanup()
        End Try
    End Sub

    ' CSP35: an approver lists the outsource POs not yet approved, approves one (which leaves that list)
    ' and takes it back from this month's list.
    <Fact>
    Public Sub CSP35_ApprovesAndCancelsOutsourceOrder()
        Connect()
        Sql("DELETE FROM CS_USER WHERE ID = 'T09USER'")
        Sql("INSERT INTO CS_USER (ID, APPROVE_ID) VALUES ('T09USER', 'T09USER')")
        Sql("DELETE FROM CS_PO_OUTSOURCE WHERE PO_NO = 'T09OP1'")
        ' The order is inserted dated now, so this month's list finds it once the filter is
        ' cleared.
        Sql("INSERT INTO CS_PO_OUTSOURCE (PO_NO, PO_DATE, CUST_CODE, TOTAL_AMT) VALUES ('T09OP1', NOW(), 'T09C', 100)")
        Try
            ' stale starts as True, so the assertion on it fails unless the job actually reads the
            ' buttons.
            Dim approved As String = Nothing, listed As Boolean, page As String = Nothing, cancel As Boolean, stale As Boolean = True
            WithScreen(Of FenvoRix.CSP35)("NavCSP35", Sub(f)
                                                          DirectCast(Field(f, "CheckNotApprove"), Object).Checked = True
                                                          ' A click on the row shows Approve and the order's page.
                                                          ClickRow(f, "GridControl1", "PO_NO", "T09OP1")
                                                          page = Ui.Find(f, "CrystalReportViewer1").Text
                                                          Click(f, "BtnApprove")
                                                          approved = Value("SELECT APPROVE_FLAG FROM CS_PO_OUTSOURCE WHERE PO_NO = 'T09OP1'")
                                                          ' The list is read after approving. The order must
                                                          ' have left the unapproved list.
                                                          listed = Rows(f).Select("PO_NO = 'T09OP1'").Length = 1
                                                          ' This month's orders list it again; a click on it shows Cancel, which takes the approval back.
                                                          DirectCast(Field(f, "CheckNotApprove"), Object).Checked = False
                                                          ' The reload keeps no button of the order picked before.
                                                          stale = DirectCast(Field(f, "BtnApprove"), Control).Visible OrElse DirectCast(Field(f, "BtnCancel"), Control).Visible
                                                          ClickRow(f, "GridControl1", "PO_NO", "T09OP1")
                                                          ' Cancel's visibility after the new click on the row
                                                          ' is kept for the assertion.
                                                          cancel = DirectCast(Field(f, "BtnCancel"), Control).Visible
                                                          Click(f, "BtnCancel")
                                                      End Sub)
            Assert.Contains("PO_NO = T09OP1", page)
            Assert.Equal("*", approved)
            Assert.False(listed)
            Assert.False(stale)
            Assert.True(cancel)
            Assert.Null(Value("SELECT APPROVE_FLAG FROM CS_PO_OUTSOURCE WHERE PO_NO = 'T09OP1' AND APPROVE_FLAG IS NOT NULL"))
        Finally
            Sql("DELETE FROM CS_PO_OUTSOURCE WHERE PO_NO = 'T09OP1'")
            Sql("DELETE FROM CS_USER WHERE ID = 'T09USER'")
        End Try
    End Sub

    ' CSNCP: without a customer the report is refused; saved with a photo, it gets an NCP number, prints,
    ' and is deleted.
    <Fact>
    Public Sub CSNCP_SavesPrintsAndDeletesReport()
        Connect()
        Seed()
        Dim answer = Ui.MessageAnswer
        Dim no As String = Nothing
        ' The photo is written into the pictures folder, which the image box's file dialog answer
        ' points into.
        Dim photo = IO.Path.Combine(Ui.Pictures, "T09PHOTO.png")
        ' An 8 by 8 bitmap is saved as PNG. Using disposes it once the file is written.
        Using b As New Drawing.Bitmap(8, 8)
            b.Save(photo, Drawing.Imaging.ImageFormat.Png)
        End Using
        Try
            Ui.MessageAnswer = DialogResult.Yes
            Dim page As String = Nothing, saved As String = Nothing, photoBytes As Integer
            Dim msgs = WithScreen(Of FenvoRix.CSNCP)("NavCSNCP", Sub(f)
                                                                     ' Save is clicked before any field is filled, which
                                                                     ' gives the first expected message.
                                                                     Click(f, "BtnSave")
                                                                     ' The customer goes through TypeIn, so its lookup
                                                                     ' runs. The other fields are set directly.
                                                                     TypeIn(f, "TbxCustCode", "T09C")
                                                                     DirectCast(Field(f, "TbxNCPDATE"), Control).Text = Today
                                                                     DirectCast(Field(f, "CboTYPE"), Control).Text = "IN PROCESS"
                                                                     DirectCast(Field(f, "CboCauseby"), Control).Text = "T09"
                                                                     DirectCast(Field(f, "CboLINE"), Control).Text = "T09L"
                                                                     DirectCast(Field(f, "TbxPackNo"), Control).Text = "T09P1"
                                                                     ' A photo is chosen with the image box's Open button.
                                                                     Ui.AnswerFileDialog(photo)
                                                                     ' Controls.Find with searchAllChildren True finds
                                                                     ' BtnOpen inside the image box. Taking (0) throws if
                                                                     ' it is absent.
                                                                     DirectCast(DirectCast(Field(f, "ImageBox1"), Control).Controls.Find("BtnOpen", True)(0), IButtonControl).PerformClick()
                                                                     Click(f, "BtnSave")
                                                                     no = DirectCast(Field(f, "TbxNCPNO"), Control).Text
                                                                     ' The saved row is found by number, customer and
                                                                     ' type, and holds the pack typed.
                                                                     saved = Value("SELECT PACK_NO FROM CS_NCP WHERE NCP_NO = @n AND CUST_CODE = 'T09C' AND NCP_TYPE = '1'", "@n", no)
                                                                     ' The stored photo's byte length is kept. The
                                                                     ' assertion needs it above zero.
                                                                     photoBytes = CInt(Value("SELECT LENGTH(PHOTO) FROM CS_NCP WHERE NCP_NO = @n", "@n", no))
                                                                     Click(f, "BtnPrint")
                                                                     page = Ui.Find(f, "CrystalReportViewer1").Text
                                                                     ' Print shows the report's tab; the user goes back to the report's own tab.
                                                                     DirectCast(Field(f, "XtraTabControl1"), DevExpress.XtraTab.XtraTabControl).SelectedTabPage = DirectCast(Field(f, "XtraTabPage1"), DevExpress.XtraTab.XtraTabPage)
                                                                     ' Delete runs from the report's own tab, selected
                                                                     ' just above.
                                                                     Click(f, "BtnDelete")
                                                                 End Sub)
            Assert.Equal("T09P1", saved)
            Assert.True(photoBytes > 0)
            Assert.Contains("NCPNO = " & no, page)
            Assert.Equal("กรุณากรอก Cust Code ก่อนสั่งบันทึก", msgs(0))
            Assert.Contains("บันทึกข้อมูลเรียบร้อยแล้ว", msgs)
            Assert.Contains("ลบข้อมูลเรียบร้อยแล้ว", msgs)
            ' No row is left under the number after Delete.
            Assert.Equal("0", Value("SELECT COUNT(*) FROM CS_NCP WHERE NCP_NO = @n", "@n", no))
        Finally
            Ui.MessageAnswer = answer
            ' The photo file is removed along with the rows.
            IO.File.Delete(photo)
            Sql("DELETE FROM CS_NCP WHERE CUST_CODE = 'T09C'")
            Cleanup()
        End Try
    End Sub

    ''' <summary>
    ''' Day1 is in the same dd/MM/yyyy form as Today, and is the day of the '2093-03-05' rows
    ''' inserted by the report tests. The counts filter on the tests' own numbers, so other rows on
    ''' that day do not change them.
    ''' </summary>
    Private Const Day1 As String = "05/03/2093"

    ' CSRM48_EXCEL: the NCP lines of the period are listed and exported.
    <Fact>
    Public Sub CSRM48_EXCEL_ListsAndExportsNcpLines()
        Connect()
        Sql("DELETE FROM CS_NCP_ITEM WHERE NCP_NO = 'T09N1'")
        Sql("DELETE FROM CS_NCP_HEADER WHERE NCP_NO = 'T09N1'")
        ' The header is dated on Day1's day, so the one-day search includes it.
        Sql("INSERT INTO CS_NCP_HEADER (NCP_NO, NCP_DATE, NCP_TYPE, CUST_CODE) VALUES ('T09N1', '2093-03-05', '1', 'T09C')")
        ' The two lines have different problems. Both are expected in the listing.
        Sql("INSERT INTO CS_NCP_ITEM (NCP_NO, ITEM, PACK_NO, QTY, WT, PROBLEM) VALUES ('T09N1', 1, 'T09P1', 2, 1.5, 'DENT'), ('T09N1', 2, 'T09P2', 1, 0.5, 'BURR')")
        Try
            Dim found As Integer, size As Long
            Dim msgs = WithScreen(Of FenvoRix.CSRM48_EXCEL)("NavCSRM48_Excel", Sub(f)
                                                                                   DirectCast(Field(f, "TbxBDATE"), Control).Text = Day1
                                                                                   DirectCast(Field(f, "TbxEDATE"), Control).Text = Day1
                                                                                   Click(f, "BtnSearch")
                                                                                   ' Both lines of T09N1 are listed.
                                                                                   found = Rows(f).Select("NCP_NO = 'T09N1'").Length
                                                                                   size = Export(f, "BtnExport")
                                                                               End Sub)
            ' The search itself gives no message. The export's completion is the only one.
            Assert.Equal({"Export Completed."}, msgs)
            Assert.Equal(2, found)
            Assert.True(size > 0)
        Finally
            Sql("DELETE FROM CS_NCP_ITEM WHERE NCP_NO = 'T09N1'")
            Sql("DELETE FROM CS_NCP_HEADER WHERE NCP_NO = 'T09N1'")
        End Try
    End Sub

    ' CSRM60_EXCEL: without dates the search is refused; the plating PO lines of the period are listed and exported.
    <Fact>
    Public Sub CSRM60_EXCEL_ListsAndExportsPlatingLines()
        Connect()
        Sql("DELETE FROM CS_PLATING_ITEM WHERE PPO_NO = 'T09PP3'")
        Sql("DELETE FROM CS_PLATING_ORDER WHERE PPO_NO = 'T09PP3'")
        Sql("INSERT INTO CS_PLATING_ORDER (PPO_NO, PPO_DATE, CUST_CODE) VALUES ('T09PP3', '2093-03-05', 'T09C')")
        Sql("INSERT INTO CS_PLATING_ITEM (PPO_NO, ITEM, MAT_NO, COST_AMOUNT) VALUES ('T09PP3', 1, 'T09C1', 100), ('T09PP3', 2, 'T09C2', 50)")
        Try
            Dim found As Integer, size As Long
            Dim msgs = WithScreen(Of FenvoRix.CSRM60_EXCEL)("NavCSRM60_EXCEL", Sub(f)
                                                                                   ' The begin date is emptied before searching, which
                                                                                   ' gives the first expected message.
                                                                                   DirectCast(Field(f, "TbxBDATE"), Control).Text = ""
                                                                                   Click(f, "BtnSearch")
                                                                                   DirectCast(Field(f, "TbxBDATE"), Control).Text = Day1
                                                                                   DirectCast(Field(f, "TbxEDATE"), Control).Text = Day1
                                                                                   Click(f, "BtnSearch")
                                                                                   ' Both plating lines of T09PP3 are listed for the
                                                                                   ' one day.
                                                                                   found = Rows(f).Select("PPO_NO = 'T09PP3'").Length
                                                                                   size = Export(f, "BtnExport")
                                                                               End Sub)
            Assert.Equal({"Please input Date.", "Export Completed."}, msgs)
            Assert.Equal(2, found)
            Assert.True(size > 0)
        Finally
            Sql("DELETE FROM CS_PLATING_ITEM WHERE PPO_NO = 'T09PP3'")
            Sql("DELETE FROM CS_PLATING_ORDER WHERE PPO_NO = 'T09PP3'")
        End Try
    End Sub

    ' CSP36_EXCEL: the outsource PO lines of the period (of a cancelled PO here) are listed and exported.
    <Fact>
    Public Sub CSP36_EXCEL_ListsAndExportsOutsourceLines()
        Connect()
        Sql("DELETE FROM CS_PO_OUTSOURCE_ITEM WHERE PO_NO = 'T09OP2'")
        Sql("DELETE FROM CS_PO_OUTSOURCE WHERE PO_NO = 'T09OP2'")
        ' The PO is inserted already cancelled, so the listing has to include cancelled orders.
        Sql("INSERT INTO CS_PO_OUTSOURCE (PO_NO, PO_DATE, CUST_CODE, CANCEL_FLAG) VALUES ('T09OP2', '2093-03-05', 'T09C', '*')")
        Sql("INSERT INTO CS_PO_OUTSOURCE_ITEM (PO_NO, ITEM, ORDER_SHEET_NO, AMOUNT) VALUES ('T09OP2', 1, 'T09OS', 100), ('T09OP2', 2, 'T09OS', 50)")
        Try
            Dim found As Integer, size As Long
            Dim msgs = WithScreen(Of FenvoRix.CSP36_EXCEL)("NavCSP36", Sub(f)
                                                                           DirectCast(Field(f, "TbxBDATE"), Control).Text = Day1
                                                                           DirectCast(Field(f, "TbxEDATE"), Control).Text = Day1
                                                                           Click(f, "BtnSearch")
                                                                           ' CANCEL_FLAG stands alone in the filter, so it must
                                                                           ' be a Boolean column in the screen's table. Both
                                                                           ' lines of the cancelled PO pass it.
                                                                           found = Rows(f).Select("PO_NO = 'T09OP2' AND CANCEL_FLAG").Length
                                                                           size = Export(f, "BtnExport")
                                                                       End Sub)
            Assert.Equal({"Export Completed."}, msgs)
            Assert.Equal(2, found)
            Assert.True(size > 0)
        Finally
            Sql("DELETE FROM CS_PO_OUTSOURCE_ITEM WHERE PO_NO = 'T09OP2'")
            Sql("DELETE FROM CS_PO_OUTSOURCE WHERE PO_NO = 'T09OP2'")
        End Try
    End Sub

    ' CSR086: without a from date the list is refused; the scrap of the period is listed with its ratio
    ' to the coil it came from, and exported.
    <Fact>
    Public Sub CSR086_ListsAndExportsScrapOfPeriod()
        Connect()
        Seed()
        Sql("DELETE FROM CS_SCRAP WHERE PROCESS_NO LIKE 'T09SC%'")
        ' Two scrap rows of 50 and 20 come from coil T09C1, seeded at weight 1000.
        Sql("INSERT INTO CS_SCRAP (PROCESS_NO, PROCESS_DATE, COIL_NO, CUST_CODE, WT) VALUES ('T09SC1', '2093-03-05', 'T09C1', 'T09C', 50), ('T09SC2', '2093-03-05', 'T09C1', 'T09C', 20)")
        Try
            Dim ratio As Object = Nothing, found As Integer, size As Long
            Dim msgs = WithScreen(Of FenvoRix.CSR086)("NavCSR086_EXCEL", Sub(f)
                                                                             ' View without a from date gives the first expected
                                                                             ' message.
                                                                             Click(f, "BtnView")
                                                                             DirectCast(Field(f, "TbxFromDate"), Control).Text = Day1
                                                                             DirectCast(Field(f, "TbxToDate"), Control).Text = Day1
                                                                             Click(f, "BtnView")
                                                                             ' The scrap rows show their process numbers in the
                                                                             ' PACK_NO column.
                                                                             found = Rows(f).Select("PACK_NO LIKE 'T09SC%'").Length
                                                                             ' The ratio for T09SC1 is 50 over the coil's 1000,
                                                                             ' as a percentage: 5.
                                                                             ratio = Rows(f).Select("PACK_NO = 'T09SC1'")(0)("SCRAP_RATIO")
                                                                             size = Export(f, "BtnExcel")
                                                                         End Sub)
            Assert.Equal({"PLEASE INPUT FROM DATE", "Export Completed."}, msgs)
            Assert.Equal(2, found)
            ' CDec compares the ratio as a number, whatever type the column holds.
            Assert.Equal(5D, CDec(ratio))
            Assert.True(size > 0)
        Finally
            Sql("DELETE FROM CS_SCRAP WHERE PROCESS_NO LIKE 'T09SC%'")
            Cleanup()
        End Try
    End Sub

End Class
