Imports System.IO
Imports System.Reflection
Imports DevExpress.XtraNavBar

' Part 4: production plan (CS_PLAN), cutting order (CSCTO) and make order sheet (CSSMOS2), each opened
' by its link on MainMenu1 and driven as a user does. Needs MariaDB with db/ loaded, the SQL Server
' replacement on 127.0.0.1:1433 and a display. Test rows use keys starting with T04 and are removed.
<Collection("Configuration")>
Public Class Part4OrderTests

    Private Shared Sub Connect()
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "FenvoRix-p04-" & Guid.NewGuid.ToString("N") & ".ini")
        File.WriteAllText(path, "[LOCAL]" & vbLf & "DESCRIPTION=Test" & vbLf & "DATASOURCE=127.0.0.1" & vbLf & _
                          "DATABASE=LORROZA_FACTORY" & vbLf & "USER=sa" & vbLf & "PASSWORD=YOUR_DB_PASSWORD" & vbLf)
        Try
            FenvoRix.Configuration.ConfigLoader(path)
        Finally
            File.Delete(path)
        End Try
        FenvoRix.Configuration.LoginUser = "T04USER"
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

    Private Shared Sub CleanUp()
        Sql("DELETE FROM CS_PLANNING WHERE MC_CODE LIKE 'T04%' OR ORDER_SHEET_NO LIKE 'T04%'")
        Sql("DELETE FROM CS_CUTTING_ORDER WHERE ORDER_SHEET_NO LIKE 'T04%'")
        Sql("DELETE FROM CS_CUTTING_ORDER_ITEM WHERE ORDER_SHEET_NO LIKE 'T04%'")
        Sql("DELETE FROM CS_ORDER_SHEET WHERE ORDER_SHEET_NO LIKE 'T04%' OR CUST_CODE = 'T04C'")
        Sql("DELETE FROM CS_ORDER_SHEET_SLIT_ITEM WHERE CUST_CODE = 'T04C'")
        Sql("DELETE FROM CS_TEMP_MATERIAL WHERE CUST_CODE = 'T04C'")
        Sql("DELETE FROM CS_ORDER_SHEET_SLIT_ITEM WHERE ORDER_SHEET_NO LIKE 'T04%'")
        Sql("DELETE FROM CS_MOTHER_COIL WHERE MAT_NO LIKE 'T04%'")
        Sql("DELETE FROM CS_MATERIAL WHERE MAT_CODE LIKE 'T04%'")
        Sql("DELETE FROM CS_MATERIAL_SPEC WHERE MAT_SPEC LIKE 'T04%'")
        Sql("DELETE FROM CS_CUSTOMER WHERE CUST_CODE LIKE 'T04%'")
    End Sub

    ' Opens the screen from its MainMenu1 link, runs the job, closes it; the link is off while open.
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
                   Try
                       job(screen)
                   Finally
                       screen.Close()
                   End Try
                   Assert.True(link.Enabled)
               End Sub)
        SyncLock Ui.Messages
            Return Ui.Messages.ToArray()
        End SyncLock
    End Function

    Private Shared Function Field(f As Form, name As String) As Object
        Return f.GetType().GetField("_" & name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)
    End Function

    ' OnClick rather than PerformClick: buttons on a closed popup (the plan search) are not visible.
    Private Shared Sub Click(f As Form, button As String)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Field(f, button), {EventArgs.Empty})
    End Sub

    Private Shared Sub TypeIn(f As Form, box As String, text As String, Optional leave As Boolean = False)
        Dim c = DirectCast(Field(f, box), Control)
        c.Text = text
        If leave Then GetType(Control).GetMethod("OnLeave", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    ' An order sheet job with a cutting order of two items, not yet planned.
    Private Shared Sub AddCuttingOrder(no As String)
        Sql("INSERT INTO CS_ORDER_SHEET (ORDER_SHEET_NO, JOB_NO, CUST_CODE, CUST_PO_NO, PALLETE_NO, SIZE, MAT_SPEC, USE_WT, DELIVERY_DATE) " & _
            "VALUES (@n, '1', 'T04C', 'T04PO', 'T04PAL', '1.0X1219XC', 'SPCC', 5000, '2099-01-05')", "@n", no)
        Sql("INSERT INTO CS_CUTTING_ORDER (ORDER_SHEET_NO, JOB_NO, CUT_MACHINE) VALUES (@n, '1', 'T04MC')", "@n", no)
        Sql("INSERT INTO CS_CUTTING_ORDER_ITEM (ORDER_SHEET_NO, JOB_NO, ITEM, SIZE, QTY, WT) VALUES (@n, '1', 1, '1.0X600X1200', 10, 1000), (@n, '1', 2, '1.0X600X900', 5, 400)", "@n", no)
    End Sub

    ' A slit job of order sheet T04OS2 on mother coil T04COIL, giving 10 pieces (8 delivered).
    Private Shared Sub AddSlitJob()
        Sql("INSERT INTO CS_CUSTOMER (CUST_CODE, CUST_NAME) VALUES ('T04C', 'T04 CUSTOMER')")
        Sql("INSERT INTO CS_MATERIAL_SPEC (MAT_SPEC) VALUES ('T04SPEC')")
        Sql("INSERT INTO CS_MATERIAL (MAT_CODE, MAT_SPEC) VALUES ('T04M', 'T04SPEC')")
        Sql("INSERT INTO CS_MOTHER_COIL (MAT_NO, MAT_CODE, SIZE, T, W, L, IN_QTY, IN_WT, REMAIN_QTY, REMAIN_WT) VALUES ('T04COIL', 'T04M', '1.0X1219XCOIL', 1, 1219, 0, 1, 5000, 1, 5000)")
        Sql("INSERT INTO CS_ORDER_SHEET (ORDER_SHEET_NO, JOB_NO, JOB_TYPE, CUST_CODE, PALLETE_NO, USE_PC, USE_WT) VALUES ('T04OS2', '1', '1', 'T04C', 'T04COIL', 1, 5000)")
        Sql("INSERT INTO CS_ORDER_SHEET_SLIT_ITEM (ORDER_SHEET_NO, JOB_NO, ITEM, RESULT_TYPE, TEMP_MAT_NO, SIZE, GAIN_PC, GAIN_WT, DELI_PC, DELI_WT) " & _
            "VALUES ('T04OS2', '1', 1, 'CFG', 'T04TM1', '1.0X600XCOIL', 10, 2400, 8, 1920)")
    End Sub

    ' Cutting order: the slit job is looked up, its packs set from the slit item, saved and viewed; Cancel
    ' then flags the order and removes its packs.
    <Fact>
    Public Sub CSCTO_SaveAndCancelSlitCuttingOrder()
        Connect()
        CleanUp()
        Try
            AddSlitJob()
            Dim msgs = WithScreen(Of FenvoRix.CSCTO)("NavCSCTO", Sub(f)
                TypeIn(f, "TbxOrderSheetNo", "T04OS2", True)
                TypeIn(f, "CboJobNo", "1", True)
                Assert.Equal("Slit", DirectCast(Field(f, "TbxJobType"), Control).Text)
                TypeIn(f, "CboCutMachine", "T04MC")
                CallByName(Field(f, "SpnPack"), "EditValue", CallType.Let, 2)
                CallByName(Field(f, "SpnKeepPack"), "EditValue", CallType.Let, 1)
                Click(f, "BtnSetPack")
                Click(f, "BtnSave")
                Click(f, "BtnView")
            End Sub)
            Assert.Equal({"Data Save Completed."}, msgs)
            Assert.Equal("T04MC", Sql("SELECT CUT_MACHINE FROM CS_CUTTING_ORDER WHERE ORDER_SHEET_NO = 'T04OS2' AND CANCEL_FLAG IS NULL").Rows(0)(0).ToString())
            Dim packs = Sql("SELECT QTY FROM CS_CUTTING_ORDER_ITEM WHERE ORDER_SHEET_NO = 'T04OS2' ORDER BY ITEM")
            Assert.True(packs.Rows.Count >= 2)
            Assert.Equal(4D, CDec(packs.Rows(0)(0)))

            Ui.MessageAnswer = DialogResult.Yes
            Try
                msgs = WithScreen(Of FenvoRix.CSCTO)("NavCSCTO", Sub(f)
                    TypeIn(f, "TbxOrderSheetNo", "T04OS2", True)
                    TypeIn(f, "CboJobNo", "1", True)
                    Click(f, "BtnCancel")
                End Sub)
            Finally
                Ui.MessageAnswer = DialogResult.OK
            End Try
            Assert.Contains("Data Cancelled.", msgs)
            Assert.Equal("*", Sql("SELECT CANCEL_FLAG FROM CS_CUTTING_ORDER WHERE ORDER_SHEET_NO = 'T04OS2'").Rows(0)(0).ToString())
            Assert.Equal(0, Sql("SELECT 1 FROM CS_CUTTING_ORDER_ITEM WHERE ORDER_SHEET_NO = 'T04OS2'").Rows.Count)
        Finally
            CleanUp()
        End Try
    End Sub

    ' Cutting order: an unknown order sheet is refused.
    <Fact>
    Public Sub CSCTO_UnknownOrderSheetIsRefused()
        Connect()
        Dim msgs = WithScreen(Of FenvoRix.CSCTO)("NavCSCTO", Sub(f) TypeIn(f, "TbxOrderSheetNo", "T04NONE", True))
        Assert.Contains("This [Order Sheet No.]not Found.", msgs)
    End Sub

    ' The order sheet screen needs a sale type (4 is its default) and a delivery type; master rows
    ' the schema does not seed. Test rows are named T04 and removed by DropTypes.
    Private Shared Sub AddTypes()
        If Sql("SELECT 1 FROM CS_SALE_TYPE WHERE TYPE_ID = '4'").Rows.Count = 0 Then Sql("INSERT INTO CS_SALE_TYPE (TYPE_ID, SALE_TYPE) VALUES ('4', 'T04 SALE')")
        If Sql("SELECT 1 FROM CS_DELIVERY_TYPE").Rows.Count = 0 Then Sql("INSERT INTO CS_DELIVERY_TYPE (TYPE_ID, DELIVERY_TYPE) VALUES ('1', 'T04 DELIVERY')")
    End Sub

    Private Shared Sub DropTypes()
        Sql("DELETE FROM CS_SALE_TYPE WHERE SALE_TYPE = 'T04 SALE'")
        Sql("DELETE FROM CS_DELIVERY_TYPE WHERE DELIVERY_TYPE = 'T04 DELIVERY'")
    End Sub

    ' Order sheet: a slit job of one coil with one result item is added; the sheet gets its 'OS'
    ' number and the coil's planned remain is taken. Del then removes the job and gives it back.
    <Fact>
    Public Sub CSSMOS2_AddSlitJob()
        Connect()
        CleanUp()
        Try
            AddSlitJob()
            AddTypes()
            Sql("DELETE FROM CS_ORDER_SHEET WHERE ORDER_SHEET_NO = 'T04OS2'")
            Sql("DELETE FROM CS_ORDER_SHEET_SLIT_ITEM WHERE ORDER_SHEET_NO = 'T04OS2'")
            Sql("UPDATE CS_MOTHER_COIL SET IN_FLAG = '*', P_REMAIN_QTY = 1, P_REMAIN_WT = 5000 WHERE MAT_NO = 'T04COIL'")
            Dim sheet As String = Nothing
            Dim msgs = WithScreen(Of FenvoRix.CSSMOS2)("NavCSSMOS2", Sub(f)
                TypeIn(f, "TbxOrderCustCode", "T04C", True)
                DirectCast(Field(f, "CboJobType"), ComboBox).SelectedValue = "1"
                DirectCast(Field(f, "CboSaleType"), ComboBox).SelectedValue = "4"
                ' Typed into the search box's own text box (a value set in code counts as already looked up).
                Dim search = DirectCast(Field(f, "Slit_TbxPalleteNoSearch"), Control)
                search.Controls.Find("PopUpTextBox", True)(0).Text = "T04COIL"
                GetType(Control).GetMethod("OnLeave", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(search, {EventArgs.Empty})
                TypeIn(f, "Slit_TbxUseQty", "1", True)
                Dim item = Field(f, "SlitResultItem1")
                CallByName(item, "ResultAs", CallType.Let, "NFG")
                Click(f, "BtnAdd")
                sheet = DirectCast(Field(f, "TbxORDER_SHEET_NO"), Control).Text
            End Sub)
            Assert.Contains("Data Save Completed.", msgs)
            Assert.StartsWith("OS", sheet)
            Assert.Equal("1", Sql("SELECT JOB_TYPE FROM CS_ORDER_SHEET WHERE ORDER_SHEET_NO = @n", "@n", sheet).Rows(0)(0).ToString())
            Assert.Equal(1, Sql("SELECT 1 FROM CS_ORDER_SHEET_SLIT_ITEM WHERE ORDER_SHEET_NO = @n AND RESULT_TYPE = 'NFG'", "@n", sheet).Rows.Count)
            Assert.Equal(0D, CDec(Sql("SELECT P_REMAIN_QTY FROM CS_MOTHER_COIL WHERE MAT_NO = 'T04COIL'").Rows(0)(0)))

            Ui.MessageAnswer = DialogResult.Yes
            Try
                msgs = WithScreen(Of FenvoRix.CSSMOS2)("NavCSSMOS2", Sub(f)
                    TypeIn(f, "TbxORDER_SHEET_NO", sheet, True)
                    ' The job picked in the grid (its row focused, its number shown in the job box).
                    CallByName(Field(f, "GridView1"), "FocusedRowHandle", CallType.Let, 0)
                    TypeIn(f, "TbxJobNo", "1")
                    Click(f, "BtnDel")
                End Sub)
            Finally
                Ui.MessageAnswer = DialogResult.OK
            End Try
            Assert.Contains("Do You Want to Remove this Job ?", msgs)
            Assert.Equal(0, Sql("SELECT 1 FROM CS_ORDER_SHEET WHERE ORDER_SHEET_NO = @n", "@n", sheet).Rows.Count)
            Assert.Equal(1D, CDec(Sql("SELECT P_REMAIN_QTY FROM CS_MOTHER_COIL WHERE MAT_NO = 'T04COIL'").Rows(0)(0)))
        Finally
            CleanUp()
            DropTypes()
        End Try
    End Sub

    ' Order sheet: adding a job with no customer is refused.
    <Fact>
    Public Sub CSSMOS2_AddWithoutCustomerIsRefused()
        Connect()
        AddTypes()
        Try
            Dim msgs = WithScreen(Of FenvoRix.CSSMOS2)("NavCSSMOS2", Sub(f) Click(f, "BtnAdd"))
            Assert.Contains("Please Fill [Customer] before Add.", msgs)
        Finally
            DropTypes()
        End Try
    End Sub

    ' Plan: the search lists the unplanned cutting order with its item totals.
    <Fact>
    Public Sub CS_PLAN_SearchListsUnplannedCuttingOrder()
        Connect()
        CleanUp()
        Try
            AddCuttingOrder("T04OS1")
            Dim rows As DataTable = Nothing
            WithScreen(Of FenvoRix.CS_PLAN)("NavCSPLAN", Sub(f)
                                                           TypeIn(f, "CboSearchMachine", "T04MC")
                                                           Click(f, "BtnSearch")
                                                           rows = DirectCast(Field(f, "DataTable8"), DataTable).Copy()
                                                       End Sub)
            Dim found = rows.Select("ORDER_SHEET_NO = 'T04OS1'")
            Assert.Equal(1, found.Length)
            Assert.Equal(15D, CDec(found(0)("CUT_QTY")))
            Assert.Equal(1400D, CDec(found(0)("CUT_WT")))
        Finally
            CleanUp()
        End Try
    End Sub

    ' Plan: a booked row is added and saved for machine, date and shift, reloads when the date is
    ' entered again, and Cancel removes the plan.
    <Fact>
    Public Sub CS_PLAN_SaveReloadAndCancel()
        Connect()
        CleanUp()
        Try
            Dim reloaded As Integer = -1
            Dim msgs = WithScreen(Of FenvoRix.CS_PLAN)("NavCSPLAN", Sub(f)
                TypeIn(f, "CboCutMachine", "T04MC")
                TypeIn(f, "CboShift", "D")
                TypeIn(f, "TbxPlanDate", "5/1/2099")
                TypeIn(f, "TbxOrderSheetNoSpecial", "T04BOOK")
                TypeIn(f, "TbxJobNoSpecial", "1")
                TypeIn(f, "TbxShift", "DAY")
                TypeIn(f, "TbxPlanHours", "4")
                Click(f, "BtnAdd")
                Click(f, "BtnSave")
                DirectCast(Field(f, "DataTable_Detail"), DataTable).Clear()
                TypeIn(f, "TbxPlanDate", "5/1/2099", True)
                reloaded = DirectCast(Field(f, "DataTable_Detail"), DataTable).Rows.Count
            End Sub)
            Assert.Contains("Data Save Completed.", msgs)
            Assert.Equal(1, reloaded)
            Dim saved = Sql("SELECT ORDER_SHEET_NO, JOB_NO, PLAN_HOURS FROM CS_PLANNING WHERE MC_CODE = 'T04MC'")
            Assert.Equal(1, saved.Rows.Count)
            Assert.Equal("T04BOOK", saved.Rows(0)("ORDER_SHEET_NO").ToString())
            Assert.Equal(4, Val(saved.Rows(0)("PLAN_HOURS")))

            Ui.MessageAnswer = DialogResult.Yes
            Try
                msgs = WithScreen(Of FenvoRix.CS_PLAN)("NavCSPLAN", Sub(f)
                    TypeIn(f, "CboCutMachine", "T04MC")
                    TypeIn(f, "CboShift", "D")
                    TypeIn(f, "TbxPlanDate", "5/1/2099")
                    Click(f, "BtnCancel")
                End Sub)
            Finally
                Ui.MessageAnswer = DialogResult.OK
            End Try
            Assert.Contains("Data Cancelled.", msgs)
            Assert.Equal(0, Sql("SELECT 1 FROM CS_PLANNING WHERE MC_CODE = 'T04MC'").Rows.Count)
        Finally
            CleanUp()
        End Try
    End Sub

    ' Plan: View shows the plan report of machine, date and shift without an error.
    <Fact>
    Public Sub CS_PLAN_ViewReport()
        Connect()
        Dim msgs = WithScreen(Of FenvoRix.CS_PLAN)("NavCSPLAN", Sub(f)
            TypeIn(f, "CboCutMachine", "T04MC")
            TypeIn(f, "CboShift", "D")
            TypeIn(f, "TbxPlanDate", "5/1/2099")
            Click(f, "BtnView")
        End Sub)
        Assert.Empty(msgs)
    End Sub

    ' Plan: saving without a shift is refused and nothing is written.
    <Fact>
    Public Sub CS_PLAN_SaveWithoutShiftIsRefused()
        Connect()
        CleanUp()
        Dim msgs = WithScreen(Of FenvoRix.CS_PLAN)("NavCSPLAN", Sub(f)
            TypeIn(f, "CboCutMachine", "T04MC")
            TypeIn(f, "CboShift", "")
            Click(f, "BtnSave")
        End Sub)
        Assert.Contains("Please Fill [Shift] before Save.", msgs)
        Assert.Equal(0, Sql("SELECT 1 FROM CS_PLANNING WHERE MC_CODE = 'T04MC'").Rows.Count)
    End Sub
End Class
