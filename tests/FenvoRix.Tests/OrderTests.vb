Imports System.IO
Imports System.Reflection
Imports DevExpress.XtraNavBar

' Production plan (CS_PLAN), cutting order (CSCTO), make order sheet (CSSMOS2) and the older
' order sheets (CSSMOS, CSSOS), each opened by its link on MainMenu1 (CSSMOS: by its link's handler,
' the link being in no group; CSSOS: shown by the test, nothing opens it) and driven as a user does.
' Needs MariaDB with db/ loaded, the SQL Server replacement on 127.0.0.1:1433 and a display. Test rows
' use keys starting with T04 and are removed.
<Collection("Configuration")>
Public Class OrderTests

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
        For Each items In {"CS_CUTTING_ORDER", "CS_CUTTING_ORDER_ITEM", "CS_ORDER_SHEET_CUT_ITEM", "CS_ORDER_SHEET_REROLL_ITEM", "CS_ORDER_SHEET_DELIDATE_ITEM", "CS_ORDER_SHEET_SLIT_ITEM"}
            Sql("DELETE FROM " & items & " WHERE ORDER_SHEET_NO IN (SELECT ORDER_SHEET_NO FROM CS_ORDER_SHEET WHERE CUST_CODE = 'T04C')")
        Next
        Sql("DELETE FROM CS_ORDER_SHEET WHERE ORDER_SHEET_NO LIKE 'T04%' OR CUST_CODE = 'T04C' OR CUST_PO_NO = 'T04PO'")
        Sql("DELETE FROM CS_SALE_ORDER WHERE CUST_PO_NO = 'T04PO'")
        Sql("DELETE FROM CS_CUST_PO_ITEM WHERE CUST_PO_NO = 'T04PO'")
        Sql("DELETE FROM CS_CUST_PO WHERE CUST_PO_NO = 'T04PO'")
        Sql("DELETE FROM CS_PO_ITEM WHERE PO_NO = 'T04PUR'")
        Sql("DELETE FROM CS_PART_CODE WHERE PART_CODE = 'T04P'")
        Sql("DELETE FROM CS_ORDER_SHEET_SLIT_ITEM WHERE CUST_CODE = 'T04C'")
        Sql("DELETE FROM CS_TEMP_MATERIAL WHERE CUST_CODE = 'T04C'")
        Sql("DELETE FROM CS_ORDER_SHEET_SLIT_ITEM WHERE ORDER_SHEET_NO LIKE 'T04%'")
        Sql("DELETE FROM CS_COIL_DETAIL WHERE PACK_NO LIKE 'T04%'")
        Sql("DELETE FROM CS_FINISH_GOODS WHERE PACK_NO LIKE 'T04%' OR ORDER_SHEET_NO LIKE 'T04%'")
        Sql("DELETE FROM CS_TEMP_MATERIAL WHERE TEMP_MAT_NO LIKE 'T04%'")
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

    Private Shared Function Field(f As Object, name As String) As Object
        Return f.GetType().GetField("_" & name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)
    End Function

    ' OnClick rather than PerformClick: buttons on a closed popup (the plan search) are not visible.
    Private Shared Sub Click(f As Object, button As String)
        GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Field(f, button), {EventArgs.Empty})
    End Sub

    Private Shared Sub TypeIn(f As Object, box As String, text As String, Optional leave As Boolean = False)
        Dim c = DirectCast(Field(f, box), Control)
        c.Text = text
        If leave Then GetType(Control).GetMethod("OnLeave", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    ' Types a pallet number into a search box's own text box and leaves the box, as the user does (a
    ' value set in code counts as already looked up).
    Private Shared Sub TypePallet(f As Form, box As String, no As String)
        Dim search = DirectCast(Field(f, box), Control)
        search.Controls.Find("PopUpTextBox", True)(0).Text = no
        GetType(Control).GetMethod("OnLeave", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(search, {EventArgs.Empty})
    End Sub

    ' The cut job of coil T04COIL (AddCutJob) with a cutting order of two items, not yet planned; returns its sheet.
    Private Shared Function AddCuttingOrder() As String
        Dim no = AddCutJob()
        Sql("INSERT INTO CS_CUTTING_ORDER (ORDER_SHEET_NO, JOB_NO, CUT_MACHINE) VALUES (@n, '1', 'T04MC')", "@n", no)
        Sql("INSERT INTO CS_CUTTING_ORDER_ITEM (ORDER_SHEET_NO, JOB_NO, ITEM, SIZE, QTY, WT) VALUES (@n, '1', 1, '1.0X600X1200', 10, 1000), (@n, '1', 2, '1.0X600X900', 5, 400)", "@n", no)
        Return no
    End Function

    ' Customer T04C and its mother coil T04COIL (received, one coil of 5000 kg, not yet planned).
    Private Shared Sub AddCoil()
        Sql("INSERT INTO CS_CUSTOMER (CUST_CODE, CUST_NAME) VALUES ('T04C', 'T04 CUSTOMER')")
        Sql("INSERT INTO CS_MATERIAL_SPEC (MAT_SPEC) VALUES ('T04SPEC')")
        Sql("INSERT INTO CS_MATERIAL (MAT_CODE, MAT_SPEC) VALUES ('T04M', 'T04SPEC')")
        Sql("INSERT INTO CS_MOTHER_COIL (MAT_NO, MAT_CODE, SIZE, T, W, L, IN_QTY, IN_WT, REMAIN_QTY, REMAIN_WT, IN_FLAG, P_REMAIN_QTY, P_REMAIN_WT) " & _
            "VALUES ('T04COIL', 'T04M', '1.0X1219XCOIL', 1, 1219, 0, 1, 5000, 1, 5000, '*', 1, 5000)")
    End Sub

    ' A slit job of order sheet T04OS2 on mother coil T04COIL, giving 10 pieces (8 delivered).
    Private Shared Sub AddSlitJob()
        AddCoil()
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

    ' Cutting order: a slit item whose pieces all go to stock (none delivered) is set in packs; its
    ' keep packs share the pieces.
    <Fact>
    Public Sub CSCTO_SetPackOfItemAllKeptToStock()
        Connect()
        CleanUp()
        Try
            AddCoil()
            Sql("INSERT INTO CS_ORDER_SHEET (ORDER_SHEET_NO, JOB_NO, JOB_TYPE, CUST_CODE, PALLETE_NO, USE_PC, USE_WT) VALUES ('T04OS2', '1', '1', 'T04C', 'T04COIL', 1, 5000)")
            Sql("INSERT INTO CS_ORDER_SHEET_SLIT_ITEM (ORDER_SHEET_NO, JOB_NO, ITEM, RESULT_TYPE, TEMP_MAT_NO, SIZE, GAIN_PC, GAIN_WT, DELI_PC, DELI_WT) " & _
                "VALUES ('T04OS2', '1', 1, 'CFG', 'T04TM1', '1.0X600XCOIL', 10, 2400, 0, 0)")
            Dim kept As Integer() = Nothing
            Dim msgs = WithScreen(Of FenvoRix.CSCTO)("NavCSCTO", Sub(f)
                TypeIn(f, "TbxOrderSheetNo", "T04OS2", True)
                TypeIn(f, "CboJobNo", "1", True)
                CallByName(Field(f, "SpnPack"), "EditValue", CallType.Let, 1)
                CallByName(Field(f, "SpnKeepPack"), "EditValue", CallType.Let, 2)
                Click(f, "BtnSetPack")
                kept = DirectCast(Field(f, "DataTable_Packing"), DataTable).Select("RESULT_TYPE = 'Keep to Stock'").Select(Function(r) CInt(r("QTY"))).ToArray()
            End Sub)
            Assert.Empty(msgs)
            Assert.Equal({5, 5}, kept)

            ' A coil 3000 long of which the job uses 1000: the remain-coil row weighs the 2000 left
            ' (density 2.7 x 1.0 x 1219 x 2000 / 1,000,000).
            Sql("UPDATE CS_MATERIAL_SPEC SET DENSITY = 2.7 WHERE MAT_SPEC = 'T04SPEC'")
            Sql("UPDATE CS_MOTHER_COIL SET L = '3000' WHERE MAT_NO = 'T04COIL'")
            Sql("UPDATE CS_ORDER_SHEET SET USE_L = 1000 WHERE ORDER_SHEET_NO = 'T04OS2'")
            Dim remainWt As Object = Nothing
            WithScreen(Of FenvoRix.CSCTO)("NavCSCTO", Sub(f)
                TypeIn(f, "TbxOrderSheetNo", "T04OS2", True)
                TypeIn(f, "CboJobNo", "1", True)
                remainWt = DirectCast(Field(f, "DataTable_SlitItem"), DataTable).Select("RESULT_TYPE = 'Remain Coil'").Single()("GAIN_WT")
            End Sub)
            Assert.Equal(6.583D, CDec(remainWt))
        Finally
            CleanUp()
        End Try
    End Sub

    ' The text the report viewer of a ReportViewerMini shows (the report and its parameters).
    Private Shared Function Viewer(f As Form, mini As String) As String
        Return DirectCast(Field(f, mini), Control).Controls.Find("CrystalReportViewer1", True)(0).Text
    End Function

    ' Cutting order of a cut job: its item (10 sheets to deliver) is set in three packs, reset, set in
    ' two, the second given the customer's P/O item, and saved; the cutting order is shown in both
    ' layouts (VIEW REPORT of each tab).
    <Fact>
    Public Sub CSCTO_SaveAndViewCutCuttingOrder()
        Connect()
        CleanUp()
        Try
            AddCoil()
            AddCustomerPO()
            Sql("INSERT INTO CS_ORDER_SHEET (ORDER_SHEET_NO, JOB_NO, JOB_TYPE, CUST_CODE, PALLETE_NO, USE_PC, USE_WT) VALUES ('T04OS4', '1', '2', 'T04C', 'T04COIL', 1, 5000)")
            Sql("INSERT INTO CS_ORDER_SHEET_CUT_ITEM (ORDER_SHEET_NO, JOB_NO, ITEM, RESULT_TYPE, SIZE, GAIN_PC, GAIN_WT, DELI_PC, DELI_WT) " & _
                "VALUES ('T04OS4', '1', 1, 'CFG', '1.0X600X1200', 10, 600, 10, 600)")
            Dim pages As String() = Nothing
            Dim msgs = WithScreen(Of FenvoRix.CSCTO)("NavCSCTO", Sub(f)
                TypeIn(f, "TbxOrderSheetNo", "T04OS4", True)
                TypeIn(f, "CboJobNo", "1", True)
                Assert.Equal("Cut", DirectCast(Field(f, "TbxJobType"), Control).Text)
                TypeIn(f, "CboCutMachine", "T04MC")
                CallByName(Field(f, "SpnPack"), "EditValue", CallType.Let, 3)
                Click(f, "BtnSetPack")
                Click(f, "BtnReset")
                CallByName(Field(f, "SpnPack"), "EditValue", CallType.Let, 2)
                Click(f, "BtnSetPack")
                ' The second pack goes to the customer's P/O item.
                CallByName(Field(f, "GridView2"), "FocusedRowHandle", CallType.Let, 1)
                TypeIn(f, "CboCustPoNo", "T04PO", True)
                TypeIn(f, "LuePartCode", "T04P")
                Click(f, "BtnUpdateRow")
                Click(f, "BtnSave")
                Click(f, "BtnView")
                Click(f, "BtnView2")
                pages = {Viewer(f, "ReportViewerMini1"), Viewer(f, "ReportViewerMini2")}
            End Sub)
            Assert.Equal({"Data Save Completed."}, msgs)
            Dim packs = Sql("SELECT QTY, WT, CUST_PO_NO, PART_CODE FROM CS_CUTTING_ORDER_ITEM WHERE ORDER_SHEET_NO = 'T04OS4' ORDER BY ITEM")
            Assert.Equal({"5/300//", "5/300/T04PO/T04P"}, packs.Rows.Cast(Of DataRow)().Select(Function(r) Val(r(0)) & "/" & Val(r(1)) & "/" & r(2).ToString() & "/" & r(3).ToString()).ToArray())
            Assert.Contains("CSCTO_CUT_Report", pages(0))
            Assert.Contains("CSCTO_CUT2_Report", pages(1))
            For Each page In pages
                Assert.Contains("ORDER_SHEET_NO = T04OS4", page)
                Assert.Contains("JOB_NO = 1", page)
            Next
        Finally
            CleanUp()
        End Try
    End Sub

    ' Cutting order: the labels of a slit job preview its temporary material, its temporary F/G pack,
    ' the pack's coil (normal and 2D) and the scrap and scrap-return labels of its coil.
    <Fact>
    Public Sub CSCTO_PreviewsLabelsOfJob()
        Connect()
        CleanUp()
        Try
            AddSlitJob()
            Sql("INSERT INTO CS_CUTTING_ORDER (ORDER_SHEET_NO, JOB_NO, CUT_MACHINE, PALLETE_NO) VALUES ('T04OS2', '1', 'T04MC', 'T04COIL')")
            Sql("INSERT INTO CS_TEMP_MATERIAL (TEMP_MAT_NO, ORDER_SHEET_NO, JOB_NO, MAT_CODE, MAT_SPEC, MAT_SIZE, REMAIN_QTY, REMAIN_WT, CUST_CODE) " & _
                "VALUES ('T04TM1', 'T04OS2', '1', 'T04M', 'T04SPEC', '1.0X600XCOIL', 1, 2400, 'T04C')")
            Sql("INSERT INTO CS_FINISH_GOODS (PACK_NO, ORDER_SHEET_NO, JOB_NO, MAT_CODE, CUST_CODE, SIZE, REMAIN_QTY, REMAIN_WT, IN_TYPE, COIL_NO) " & _
                "VALUES ('T04PK1', 'T04OS2', '1', 'T04M', 'T04C', '1.0X600XCOIL', 1, 1920, '1', 'T04COIL')")
            Sql("INSERT INTO CS_COIL_DETAIL (PACK_NO, COIL_NO, QTY, WT) VALUES ('T04PK1', 'T04CL1', 1, 1920)")
            Dim shown As New List(Of String)
            Dim msgs = WithScreen(Of FenvoRix.CSCTO)("NavCSCTO", Sub(f)
                TypeIn(f, "TbxOrderSheetNo", "T04OS2", True)
                TypeIn(f, "CboJobNo", "1", True)
                For Each button In {"BtnPreview1", "BtnPreview1A4", "BtnPreview2", "BtnPreview2A4", "BtnPreview3", "BtnPrintCoilLabel2D", "SimpleButton1", "SimpleButton2"}
                    shown.Add(Ui.Preview(Sub() Click(f, button)))
                Next
            End Sub)
            Assert.Empty(msgs)
            Assert.Equal({"CSR030C_TEMP_LABEL Page 1 of 1", "CSR030C_TEMP_LABEL_A4 Page 1 of 1", "CSR030F_TEMP_FG_LABEL Page 1 of 1",
                          "CSR030F_TEMP_FG_LABEL_A4 Page 1 of 1", "CSR030D_COIL_LABEL Page 1 of 1", "CSR030D_COIL_LABEL_2D Page 1 of 1",
                          "CSR030G_SCRAP_LABEL Page 1 of 1", "CSR030G_SCRAP_LABEL Page 1 of 1"},
                         shown.Select(Function(t) If(t, "(none)").Replace("Print Preview - ", "")).ToArray())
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

    ' Order sheet: a slit job of one coil with one result item is added; the sheet gets its 'OS'
    ' number and the coil's planned remain is taken; another customer's P/O of the spec is not
    ' offered. Del then removes the job and gives it back.
    <Fact>
    Public Sub CSSMOS2_AddSlitJob()
        Connect()
        CleanUp()
        Try
            AddCoil()
            AddCustomerPO()
            Sql("UPDATE CS_CUST_PO SET CUST_CODE = 'T04X' WHERE CUST_PO_NO = 'T04PO'")
            Dim sheet As String = Nothing, offered As Integer = -1
            Dim msgs = WithScreen(Of FenvoRix.CSSMOS2)("NavCSSMOS2", Sub(f)
                TypeIn(f, "TbxOrderCustCode", "T04C", True)
                ' The screen opens on the slit job, sale type 4 and the first delivery type.
                Assert.Equal({"1", "4", "1"}, {"CboJobType", "CboSaleType", "CboDeliveryType"}.Select(Function(c) DirectCast(Field(f, c), ComboBox).SelectedValue).ToArray())
                TypePallet(f, "Slit_TbxPalleteNoSearch", "T04COIL")
                TypeIn(f, "Slit_TbxUseQty", "1", True)
                Dim item = Field(f, "SlitResultItem1")
                offered = DirectCast(Field(item, "CboCustPoNo"), DevExpress.XtraEditors.ComboBoxEdit).Properties.Items.Count
                CallByName(item, "ResultAs", CallType.Let, "NFG")
                TypeIn(item, "TbxWidthNFG", "300", True)
                Click(f, "BtnAdd")
                sheet = DirectCast(Field(f, "TbxORDER_SHEET_NO"), Control).Text
            End Sub)
            Assert.Contains("Data Save Completed.", msgs)
            Assert.Equal(0, offered)
            ' The job's gained width is its items' width (300 of the coil's 1219), not a weight.
            Assert.Equal({"1219", "300"}, {"TOTAL_WIDTH", "TOTAL_GAIN_W"}.Select(Function(c) Val(Job(sheet)(c).ToString()).ToString()).ToArray())
            Assert.StartsWith("OS", sheet)
            Assert.Equal("1", Sql("SELECT JOB_TYPE FROM CS_ORDER_SHEET WHERE ORDER_SHEET_NO = @n", "@n", sheet).Rows(0)(0).ToString())
            Assert.Equal(1, Sql("SELECT 1 FROM CS_ORDER_SHEET_SLIT_ITEM WHERE ORDER_SHEET_NO = @n AND RESULT_TYPE = 'NFG'", "@n", sheet).Rows.Count)
            Assert.Equal(0D, CDec(Sql("SELECT P_REMAIN_QTY FROM CS_MOTHER_COIL WHERE MAT_NO = 'T04COIL'").Rows(0)(0)))
            ' The job uses the whole coil's weight, whatever its items gain.
            Assert.Equal("5000", Val(Job(sheet)("USE_WT").ToString()).ToString())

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
        End Try
    End Sub

    ' Order sheet: adding a job with no customer is refused.
    <Fact>
    Public Sub CSSMOS2_AddWithoutCustomerIsRefused()
        Connect()
        Dim msgs = WithScreen(Of FenvoRix.CSSMOS2)("NavCSSMOS2", Sub(f) Click(f, "BtnAdd"))
        Assert.Contains("Please Fill [Customer] before Add.", msgs)
    End Sub

    ' Opens the order sheet screen, enters customer T04C and the job type (its tab shows), makes the
    ' job's entries and adds the job; returns the new sheet's number.
    Private Shared Function AddJob(jobType As String, entries As Action(Of Form)) As String
        Dim sheet As String = Nothing
        Dim msgs = WithScreen(Of FenvoRix.CSSMOS2)("NavCSSMOS2", Sub(f)
            TypeIn(f, "TbxOrderCustCode", "T04C", True)
            DirectCast(Field(f, "CboJobType"), ComboBox).SelectedValue = jobType
            entries(f)
            Click(f, "BtnAdd")
            sheet = DirectCast(Field(f, "TbxORDER_SHEET_NO"), Control).Text
        End Sub)
        Assert.Contains("Data Save Completed.", msgs)
        Assert.StartsWith("OS", sheet)
        Return sheet
    End Function

    Private Shared Function Job(sheet As String) As DataRow
        Return Sql("SELECT * FROM CS_ORDER_SHEET WHERE ORDER_SHEET_NO = @n AND JOB_NO = '1'", "@n", sheet).Rows(0)
    End Function

    Private Shared Function CoilRemainQty() As Decimal
        Return CDec(Sql("SELECT P_REMAIN_QTY FROM CS_MOTHER_COIL WHERE MAT_NO = 'T04COIL'").Rows(0)(0))
    End Function

    ' Customer T04C's coil T04COIL and a cut job of it with one result item kept to stock; returns the sheet.
    Private Shared Function AddCutJob() As String
        AddCoil()
        Return AddJob("2", Sub(f)
            TypePallet(f, "Cut_TbxPalleteNo", "T04COIL")
            TypeIn(f, "Cut_TbxUseQty", "1", True)
            CallByName(Field(f, "CutResultItem1"), "ResultAs", CallType.Let, "NFG")
        End Sub)
    End Function

    ' Order sheet: a cut job of the coil with one result item kept to stock.
    <Fact>
    Public Sub CSSMOS2_AddCutJob()
        Connect()
        CleanUp()
        Try
            Dim sheet = AddCutJob()
            Dim row = Job(sheet)
            Assert.Equal({"2", "4", "1", "T04COIL"}, {row("JOB_TYPE").ToString(), row("SALE_TYPE").ToString(), row("DELIVERY_TYPE").ToString(), row("PALLETE_NO").ToString()})
            Assert.Equal("NFG", Sql("SELECT RESULT_TYPE FROM CS_ORDER_SHEET_CUT_ITEM WHERE ORDER_SHEET_NO = @n", "@n", sheet).Rows(0)(0).ToString())
            Assert.Equal(0D, CoilRemainQty())
        Finally
            CleanUp()
        End Try
    End Sub

    ' Order sheet: a reroll job of the coil with one result item kept to stock.
    <Fact>
    Public Sub CSSMOS2_AddRerollJob()
        Connect()
        CleanUp()
        Try
            AddCoil()
            Dim sheet = AddJob("6", Sub(f)
                TypePallet(f, "Reroll_TbxPalleteNo", "T04COIL")
                TypeIn(f, "Reroll_TbxUseQty", "1", True)
                CallByName(Field(f, "RerollResultItem1"), "ResultAs", CallType.Let, "NFG")
            End Sub)
            Assert.Equal({"6", "5000"}, {Job(sheet)("JOB_TYPE").ToString(), Val(Job(sheet)("USE_WT").ToString()).ToString()})
            Assert.Equal("NFG", Sql("SELECT RESULT_TYPE FROM CS_ORDER_SHEET_REROLL_ITEM WHERE ORDER_SHEET_NO = @n", "@n", sheet).Rows(0)(0).ToString())
            Assert.Equal(0D, CoilRemainQty())
        Finally
            CleanUp()
        End Try
    End Sub

    ' Order sheet: a packing job of the coil kept in stock is added; picked in the grid, reversed and
    ' updated with a remark, it is written again under its number and still takes the coil once.
    <Fact>
    Public Sub CSSMOS2_AddAndUpdatePackJob()
        Connect()
        CleanUp()
        Try
            AddCoil()
            Dim sheet = AddJob("3", Sub(f)
                TypePallet(f, "Pack_TbxPalleteNo", "T04COIL")
                CallByName(Field(f, "Pack_ChkKeepStock"), "Checked", CallType.Let, True)
                TypeIn(f, "Pack_TbxUseQty", "1", True)
            End Sub)
            Dim row = Job(sheet)
            Assert.Equal({"3", "*", "5000"}, {row("JOB_TYPE").ToString(), row("KEEP_STOCK").ToString(), Val(row("USE_WT")).ToString()})
            Assert.Equal(0D, CoilRemainQty())

            Dim msgs = WithScreen(Of FenvoRix.CSSMOS2)("NavCSSMOS2", Sub(f)
                ' The sheet number is typed, then the job clicked in the grid (the sheet loads as the grid takes the focus).
                f.Activate()
                DirectCast(Field(f, "TbxORDER_SHEET_NO"), Control).Focus()
                TypeIn(f, "TbxORDER_SHEET_NO", sheet)
                DirectCast(Field(f, "GridControl1"), Control).Focus()
                Assert.True(CBool(CallByName(Field(f, "GridControl1"), "IsFocused", CallType.Get)))
                GetType(DevExpress.XtraGrid.Views.Base.ColumnView).GetMethod("RaiseClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Field(f, "GridView1"), {EventArgs.Empty})
                Assert.Equal("3", DirectCast(Field(f, "CboJobType"), ComboBox).SelectedValue.ToString())
                Click(f, "BtnReverse")
                TypeIn(f, "Pack_TbxRemark", "T04 UPDATED")
                Click(f, "BtnUpdateRow")
            End Sub)
            Assert.Equal({"Data Save Completed."}, msgs)
            row = Job(sheet)
            Assert.Equal({"3", "4", "T04 UPDATED"}, {row("JOB_TYPE").ToString(), row("SALE_TYPE").ToString(), row("REMARK").ToString()})
            Assert.Equal(0D, CoilRemainQty())

            ' An update whose save fails (the use quantity typed with its unit) keeps the job as it was.
            msgs = WithScreen(Of FenvoRix.CSSMOS2)("NavCSSMOS2", Sub(f)
                f.Activate()
                DirectCast(Field(f, "TbxORDER_SHEET_NO"), Control).Focus()
                TypeIn(f, "TbxORDER_SHEET_NO", sheet)
                DirectCast(Field(f, "GridControl1"), Control).Focus()
                GetType(DevExpress.XtraGrid.Views.Base.ColumnView).GetMethod("RaiseClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(Field(f, "GridView1"), {EventArgs.Empty})
                Click(f, "BtnReverse")
                TypeIn(f, "Pack_TbxRemark", "T04 LOST")
                TypeIn(f, "Pack_TbxUseQty", "1 pc")
                Click(f, "BtnUpdateRow")
            End Sub)
            Assert.DoesNotContain("Data Save Completed.", msgs)
            row = Job(sheet)
            Assert.Equal("T04 UPDATED", row("REMARK").ToString())
            Assert.Equal(0D, CoilRemainQty())
        Finally
            CleanUp()
        End Try
    End Sub

    ' Order sheet: a delivery-only job delivers the whole coil as it is.
    <Fact>
    Public Sub CSSMOS2_AddDeliveryOnlyJob()
        Connect()
        CleanUp()
        Try
            AddCoil()
            Dim sheet = AddJob("4", Sub(f) TypePallet(f, "DeliOnly_TbxSearchMatFG", "T04COIL"))
            Dim row = Job(sheet)
            Assert.Equal({"4", "1", "5000", "0"}, {row("JOB_TYPE").ToString(), Val(row("USE_PC")).ToString(), Val(row("USE_WT")).ToString(), Val(row("REMAIN_QTY")).ToString()})
            Assert.Equal(0D, CoilRemainQty())
        Finally
            CleanUp()
        End Try
    End Sub

    ' Order sheet: a delivery-by-date job delivers part of job 1 (a packing job) of the sheet on a date.
    <Fact>
    Public Sub CSSMOS2_AddDeliveryDateJob()
        Connect()
        CleanUp()
        Try
            AddCoil()
            Sql("INSERT INTO CS_ORDER_SHEET (ORDER_SHEET_NO, JOB_NO, JOB_TYPE, SALE_TYPE, DELIVERY_TYPE, CUST_CODE, CUST_NAME, PALLETE_NO, USE_PC, USE_WT) " & _
                "VALUES ('T04OS3', '1', '3', '4', '1', 'T04C', 'T04 CUSTOMER', 'T04COIL', 1, 5000)")
            Dim size As String = Nothing
            Dim msgs = WithScreen(Of FenvoRix.CSSMOS2)("NavCSSMOS2", Sub(f)
                TypeIn(f, "TbxORDER_SHEET_NO", "T04OS3", True)
                DirectCast(Field(f, "CboJobType"), ComboBox).SelectedValue = "9"
                TypeIn(f, "DeliDate_JobNo", "1", True)
                size = DirectCast(Field(f, "DeliDate_Size"), Control).Text
                TypeIn(f, "DeliDate_DeliQty", "1")
                TypeIn(f, "DeliDate_DeliDate", "05/01/2099")
                Click(f, "BtnAdd")
            End Sub)
            Assert.Equal({"Data Save Completed."}, msgs)
            Assert.Equal("1.0X1219XCOIL", size)
            Dim item = Sql("SELECT FROM_JOB_NO, SIZE, DELI_QTY FROM CS_ORDER_SHEET_DELIDATE_ITEM WHERE ORDER_SHEET_NO = 'T04OS3' AND JOB_NO = '2'")
            Assert.Equal({"1", "1.0X1219XCOIL", "1"}, {item.Rows(0)(0).ToString(), item.Rows(0)(1).ToString(), Val(item.Rows(0)(2)).ToString()})
            Assert.Equal("9", Sql("SELECT JOB_TYPE FROM CS_ORDER_SHEET WHERE ORDER_SHEET_NO = 'T04OS3' AND JOB_NO = '2'").Rows(0)(0).ToString())
        Finally
            CleanUp()
        End Try
    End Sub

    ' Customer P/O T04PO of T04C, one item of part T04P (spec T04SPEC, size 1.0X600XCOIL, 30 a kg).
    Private Shared Sub AddCustomerPO()
        Sql("INSERT INTO CS_CUST_PO (CUST_PO_NO, CUST_CODE, DUE_DATE, PLACE_DELEVERY) VALUES ('T04PO', 'T04C', '2099-01-05', 'T04 PLACE')")
        Sql("INSERT INTO CS_CUST_PO_ITEM (CUST_PO_NO, ITEM, PART_CODE, MAT_SPEC, SIZE, UNIT_PRICE) VALUES ('T04PO', 1, 'T04P', 'T04SPEC', '1.0X600XCOIL', 30)")
        Sql("INSERT INTO CS_PART_CODE (PART_CODE, MAT_CODE, LAST_SIZE) VALUES ('T04P', 'T04M', '1.0X600XCOIL')")
    End Sub

    ' Old order sheet (CSSMOS): its link NavCSSOS is in no menu group, so no user reaches it; the test
    ' clicks the link itself, which runs the link's handler. A line without a part is refused; two
    ' lines of the customer P/O are added, the second updated, and saved; the P/O shows them again.
    <Fact>
    Public Sub CSSMOS_AddsUpdatesAndSavesLinesOfCustomerPO()
        Connect()
        CleanUp()
        Try
            AddCoil()
            AddCustomerPO()
            Sql("UPDATE CS_MOTHER_COIL SET IN_NO = 'T04PUR' WHERE MAT_NO = 'T04COIL'")
            Dim msgs = WithScreen(Of FenvoRix.CSSMOS)("NavCSSOS", Sub(f)
                TypeIn(f, "TbxCUST_PO_NO", "T04PO", True)
                Click(f, "BtnAdd")
                TypeIn(f, "LuePartCode", "T04P", True)
                Assert.Equal("1.0X600XCOIL", DirectCast(Field(f, "TbxSize"), Control).Text)
                ' The default job type (SelectedValue = 3, a number) finds no text code under Mono: picked.
                DirectCast(Field(f, "CboJobType"), ComboBox).SelectedValue = "2"
                TypeIn(f, "TbxDeliPC", "10")
                TypeIn(f, "TbxDeliWT", "1000")
                TypePallet(f, "TbxPalleteNoSearch", "T04COIL")
                Assert.Equal("T04PUR", DirectCast(Field(f, "TbxPONo"), Control).Text)
                TypeIn(f, "TbxUsePC", "1")
                TypeIn(f, "TbxUseWT", "5000")
                Click(f, "BtnAdd")
                Click(f, "BtnAdd")
                CallByName(Field(f, "GridView1"), "FocusedRowHandle", CallType.Let, 1)
                TypeIn(f, "TbxRemark", "T04 LINE 2")
                Click(f, "BtnUpdateRow")
                Click(f, "BtnSave")
            End Sub)
            Assert.Equal({"Please Select [Item] before Add.", "Data Save Completed."}, msgs)
            Dim lines = Sql("SELECT JOB_NO, JOB_TYPE, SALE_TYPE, DELIVERY_TYPE, MAT_NO, REMARK FROM CS_ORDER_SHEET WHERE CUST_PO_NO = 'T04PO' ORDER BY JOB_NO")
            Assert.Equal(2, lines.Rows.Count)
            Assert.Equal({"1", "2", "4", "1", "T04COIL", ""}, lines.Rows(0).ItemArray.Select(Function(v) v.ToString()).ToArray())
            Assert.Equal("T04 LINE 2", lines.Rows(1)("REMARK").ToString())

            Dim shown As Integer = -1
            WithScreen(Of FenvoRix.CSSMOS)("NavCSSOS", Sub(f)
                TypeIn(f, "TbxCUST_PO_NO", "T04PO", True)
                shown = DirectCast(Field(f, "DataTable1"), DataTable).Rows.Count
            End Sub)
            Assert.Equal(2, shown)
        Finally
            CleanUp()
        End Try
    End Sub

    ' Order entry CSSOS: nothing in the program opens it (NavCSSOS opens CSSMOS), so the test shows it
    ' itself. Two jobs of the customer P/O are entered with their coil (cost from its unit price);
    ' a job number used twice is refused; saved, the P/O shows both again, and Clear empties the screen.
    <Fact>
    Public Sub CSSOS_EntersAndSavesJobsOfCustomerPO()
        Connect()
        CleanUp()
        Try
            AddCoil()
            AddCustomerPO()
            Sql("UPDATE CS_MOTHER_COIL SET IN_NO = 'T04PUR', LOT_NO = '1', UNIT_PRICE_THB = 30 WHERE MAT_NO = 'T04COIL'")
            Sql("INSERT INTO CS_PO_ITEM (PO_NO, ITEM, SPEC, SIZE) VALUES ('T04PUR', 1, 'T04SPEC', '1.0X600XCOIL')")
            SyncLock Ui.Messages
                Ui.Messages.Clear()
            End SyncLock
            Dim cost As String = Nothing, shown As Integer = -1, cleared As Integer = -1
            Ui.Run(Sub()
                       Dim f As New FenvoRix.CSSOS
                       f.Show()
                       Try
                           ' The P/O is loaded as the focus moves on to the job number.
                           TypeIn(f, "TbxCUST_PO_NO", "T04PO")
                           DirectCast(Field(f, "TbxJobNo"), Control).Focus()
                           TypeIn(f, "TbxJobNo", "1")
                           TypeIn(f, "CboPartCode", "T04P", True)
                           TypeIn(f, "CboProcess", "Process")
                           TypeIn(f, "CboDelivery", "Keep As Material")
                           TypeIn(f, "TbxQty", "1")
                           TypeIn(f, "TbxWt", "1000", True)
                           TypeIn(f, "TbxPONo", "T04PUR", True)
                           TypeIn(f, "LueLotNo", "1", True)
                           TypeIn(f, "CboMatNo", "T04COIL", True)
                           TypeIn(f, "TbxSellPrice", "40000", True)
                           cost = DirectCast(Field(f, "TbxMatCost"), Control).Text & "/" & DirectCast(Field(f, "TbxRawProfit"), Control).Text
                           Click(f, "BtnAdd")
                           Click(f, "BtnAdd")
                           TypeIn(f, "TbxJobNo", "2")
                           Click(f, "BtnAdd")
                           Click(f, "BtnSave")
                       Finally
                           f.Close()
                       End Try
                       f = New FenvoRix.CSSOS
                       f.Show()
                       Try
                           ' The P/O is typed and the job grid clicked: the P/O loads as the grid takes the focus.
                           f.Activate()
                           DirectCast(Field(f, "TbxCUST_PO_NO"), Control).Focus()
                           TypeIn(f, "TbxCUST_PO_NO", "T04PO")
                           DirectCast(Field(f, "GridControl1"), Control).Focus()
                           shown = DirectCast(Field(f, "DataTable1"), DataTable).Rows.Count
                           Click(f, "BtnClear")
                           cleared = DirectCast(Field(f, "DataTable1"), DataTable).Rows.Count
                       Finally
                           f.Close()
                       End Try
                   End Sub)
            SyncLock Ui.Messages
                Assert.Equal({"This [Job No.] Was Aready Use.", "Data Save Completed."}, Ui.Messages.ToArray())
            End SyncLock
            Assert.Equal("30000/10000", cost.Replace(",", "").Replace(".00", ""))
            Dim lines = Sql("SELECT JOB_NO, PROCESS, DELIVERY, MAT_NO, MAT_LOT_NO, MAT_COST FROM CS_SALE_ORDER WHERE CUST_PO_NO = 'T04PO' ORDER BY JOB_NO")
            Assert.Equal(2, lines.Rows.Count)
            Assert.Equal({"1", "Process", "Keep As Material", "T04COIL", "1", "30000"}, lines.Rows(0).ItemArray.Select(Function(v) If(TypeOf v Is Decimal, Val(v).ToString(), v.ToString())).ToArray())
            Assert.Equal(2, shown)
            Assert.Equal(0, cleared)
        Finally
            CleanUp()
        End Try
    End Sub

    ' Order sheet: a job with an issued cutting order is not removed, nor a job whose temporary
    ' material a later job uses (ORDER_SHEET_CHECK); both stay.
    <Fact>
    Public Sub CSSMOS2_IssuedOrUsedJobIsNotRemoved()
        Connect()
        CleanUp()
        Try
            AddCoil()
            Sql("INSERT INTO CS_ORDER_SHEET (ORDER_SHEET_NO, JOB_NO, JOB_TYPE, SALE_TYPE, DELIVERY_TYPE, CUST_CODE, CUST_NAME, PALLETE_NO, USE_PC, USE_WT) " & _
                "VALUES ('T04OS6', '1', '1', '4', '1', 'T04C', 'T04 CUSTOMER', 'T04COIL', 1, 5000), ('T04OS6', '2', '2', '4', '1', 'T04C', 'T04 CUSTOMER', 'T04TM6', 1, 2400)")
            Sql("INSERT INTO CS_TEMP_MATERIAL (TEMP_MAT_NO, ORDER_SHEET_NO, JOB_NO, MAT_CODE, MAT_SPEC, MAT_SIZE, REMAIN_QTY, REMAIN_WT, CUST_CODE) " & _
                "VALUES ('T04TM6', 'T04OS6', '1', 'T04M', 'T04SPEC', '1.0X600XCOIL', 1, 2400, 'T04C')")
            Sql("INSERT INTO CS_CUTTING_ORDER (ORDER_SHEET_NO, JOB_NO, CUT_MACHINE, PALLETE_NO) VALUES ('T04OS6', '2', 'T04MC', 'T04TM6')")
            Ui.MessageAnswer = DialogResult.Yes
            Dim msgs As String()
            Try
                msgs = WithScreen(Of FenvoRix.CSSMOS2)("NavCSSMOS2", Sub(f)
                    TypeIn(f, "TbxORDER_SHEET_NO", "T04OS6", True)
                    For Each picked In {1, 0}
                        CallByName(Field(f, "GridView1"), "FocusedRowHandle", CallType.Let, picked)
                        TypeIn(f, "TbxJobNo", CStr(picked + 1))
                        Click(f, "BtnDel")
                    Next
                End Sub)
            Finally
                Ui.MessageAnswer = DialogResult.OK
            End Try
            Assert.Equal({"This Job was already Issued CUTTING. Cannot EDIT or REMOVE.", "This Job Cannot Remove. (Material of this job is used by job 2)"},
                         msgs.Where(Function(m) Not m.StartsWith("There's Temp Mat remain")).ToArray())
            Assert.Equal(2, Sql("SELECT 1 FROM CS_ORDER_SHEET WHERE ORDER_SHEET_NO = 'T04OS6'").Rows.Count)
        Finally
            CleanUp()
        End Try
    End Sub

    ' Order sheet: the pallet search of the packing tab lists the customer's coils in stock by spec;
    ' the row picked (Enter in the list) becomes the job's pallet, its remain shown.
    <Fact>
    Public Sub CSSMOS2_PalletSearchPicksCustomersCoil()
        Connect()
        CleanUp()
        Try
            AddCoil()
            Sql("UPDATE CS_MOTHER_COIL SET CUST_CODE = 'T04C', IN_DATE = '2020-01-01' WHERE MAT_NO = 'T04COIL'")
            Dim found As String() = Nothing, remain As String = Nothing
            Dim msgs = WithScreen(Of FenvoRix.CSSMOS2)("NavCSSMOS2", Sub(f)
                TypeIn(f, "TbxOrderCustCode", "T04C", True)
                DirectCast(Field(f, "CboJobType"), ComboBox).SelectedValue = "3"
                Dim search = Field(f, "Pack_TbxPalleteNo")
                TypeIn(search, "TbxSpec", "T04SPEC")
                Click(search, "BtnSearch")
                Dim grid = DirectCast(Field(search, "GridControl1"), Control)
                found = DirectCast(CallByName(grid, "DataSource", CallType.Get), DataTable).Rows.Cast(Of DataRow)().Select(Function(r) r("PALLETE_NO").ToString()).ToArray()
                ' The row clicked puts its pallet in the box; Enter takes it.
                TypeIn(search, "PopUpTextBox", found(0))
                GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(grid, {New KeyEventArgs(Keys.Enter)})
                remain = DirectCast(Field(f, "Pack_TbxMatRemainQty"), Control).Text
            End Sub)
            Assert.Empty(msgs)
            Assert.Equal({"T04COIL"}, found)
            Assert.Equal("1", remain)
        Finally
            CleanUp()
        End Try
    End Sub

    ' Order sheet: View shows the order sheet report (CSSMOS_Report) of all its jobs.
    <Fact>
    Public Sub CSSMOS2_ViewOrderSheet()
        Connect()
        CleanUp()
        Try
            AddCoil()
            Sql("INSERT INTO CS_ORDER_SHEET (ORDER_SHEET_NO, JOB_NO, JOB_TYPE, SALE_TYPE, DELIVERY_TYPE, CUST_CODE, CUST_NAME, PALLETE_NO, USE_PC, USE_WT) " & _
                "VALUES ('T04OS5', '1', '3', '4', '1', 'T04C', 'T04 CUSTOMER', 'T04COIL', 1, 2500), ('T04OS5', '2', '4', '4', '2', 'T04C', 'T04 CUSTOMER', 'T04COIL', 1, 2500)")
            Dim page As String = Nothing
            Dim msgs = WithScreen(Of FenvoRix.CSSMOS2)("NavCSSMOS2", Sub(f)
                TypeIn(f, "TbxORDER_SHEET_NO", "T04OS5", True)
                Click(f, "BtnView")
                page = Viewer(f, "ReportViewerMini1")
            End Sub)
            Assert.Empty(msgs)
            For Each shown In {"CSSMOS_Report", "OdertSheetNo = T04OS5", "JobNoFrom = 1", "JobNoTo = 2"}
                Assert.Contains(shown, page)
            Next
        Finally
            CleanUp()
        End Try
    End Sub

    ' Plan: the search by material spec lists the unplanned cutting order with its coil's size and
    ' spec and its item totals.
    <Fact>
    Public Sub CS_PLAN_SearchListsUnplannedCuttingOrder()
        Connect()
        CleanUp()
        Try
            Dim no = AddCuttingOrder()
            Dim rows As DataTable = Nothing
            WithScreen(Of FenvoRix.CS_PLAN)("NavCSPLAN", Sub(f)
                                                           TypeIn(f, "CboSearchMachine", "T04MC")
                                                           CallByName(Field(f, "LueMatSpec"), "EditValue", CallType.Let, "T04SPEC")
                                                           Click(f, "BtnSearch")
                                                           rows = DirectCast(Field(f, "DataTable8"), DataTable).Copy()
                                                       End Sub)
            Dim found = rows.Select("ORDER_SHEET_NO = '" & no & "'")
            Assert.Equal(1, found.Length)
            Assert.Equal("1.0X1219XCOIL T04SPEC", found(0)("MAT_SIZE") & " " & found(0)("MAT_SPEC"))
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

    ' Plan: Generate gives the booking of machine, date and shift the job after its highest saved job,
    ' counted as numbers (jobs 1 to 10 give 11, not 10 again).
    <Fact>
    Public Sub CS_PLAN_GenerateBookingJobAfterTenSavedJobs()
        Connect()
        CleanUp()
        Try
            For saved As Integer = 1 To 10
                Sql("INSERT INTO CS_PLANNING (ORDER_SHEET_NO, JOB_NO, MC_CODE) VALUES ('20990105-T04MC-D', @j, 'T04MCX')", "@j", saved.ToString())
            Next
            Dim booking As String = Nothing, job As String = Nothing
            WithScreen(Of FenvoRix.CS_PLAN)("NavCSPLAN", Sub(f)
                TypeIn(f, "CboCutMachine", "T04MC")
                TypeIn(f, "CboShift", "D")
                TypeIn(f, "TbxPlanDate", "05/01/2099")
                Click(f, "BtnGenOrderSheetNo")
                booking = DirectCast(Field(f, "TbxOrderSheetNoSpecial"), Control).Text
                job = DirectCast(Field(f, "TbxJobNoSpecial"), Control).Text
            End Sub)
            Assert.Equal("20990105-T04MC-D", booking)
            Assert.Equal("11", job)
        Finally
            CleanUp()
        End Try
    End Sub

    ' Plan: a cutting order's job and a booked row are added, the booking moved up and both saved in
    ' that order; the job is then refused on another plan of the date and leaves the search.
    <Fact>
    Public Sub CS_PLAN_PlansCuttingOrderJobOnceAndKeepsOrder()
        Connect()
        CleanUp()
        Try
            Dim no = AddCuttingOrder()
            Dim msgs = WithScreen(Of FenvoRix.CS_PLAN)("NavCSPLAN", Sub(f)
                TypeIn(f, "CboCutMachine", "T04MC")
                TypeIn(f, "CboShift", "D")
                TypeIn(f, "TbxPlanDate", "5/1/2099")
                TypeIn(f, "TbxOrderSheetNo", no, True)
                TypeIn(f, "CboJobNo", "1", True)
                TypeIn(f, "TbxShift", "DAY")
                TypeIn(f, "TbxPlanHours", "3")
                Click(f, "BtnAdd")
                TypeIn(f, "TbxOrderSheetNo", "")
                TypeIn(f, "CboJobNo", "")
                TypeIn(f, "TbxOrderSheetNoSpecial", "T04BOOK")
                TypeIn(f, "TbxJobNoSpecial", "1")
                TypeIn(f, "TbxPlanHours", "1")
                Click(f, "BtnAdd")
                CallByName(Field(f, "GridView1"), "FocusedRowHandle", CallType.Let, 1)
                Click(f, "BtnMoveUp")
                Click(f, "BtnSave")
            End Sub)
            Assert.Equal({"Data Save Completed."}, msgs)
            Dim saved = Sql("SELECT ORDER_SHEET_NO, PALLETE_NO FROM CS_PLANNING WHERE MC_CODE = 'T04MC' ORDER BY ITEM")
            Assert.Equal({"T04BOOK", no}, saved.Rows.Cast(Of DataRow)().Select(Function(r) r(0).ToString()).ToArray())

            Dim rows As DataTable = Nothing
            msgs = WithScreen(Of FenvoRix.CS_PLAN)("NavCSPLAN", Sub(f)
                TypeIn(f, "CboCutMachine", "T04MC2")
                TypeIn(f, "TbxPlanDate", "5/1/2099")
                TypeIn(f, "TbxOrderSheetNo", no, True)
                TypeIn(f, "CboJobNo", "1", True)
                TypeIn(f, "CboSearchMachine", "T04MC")
                Click(f, "BtnSearch")
                rows = DirectCast(Field(f, "DataTable8"), DataTable).Copy()
            End Sub)
            Assert.Single(msgs)
            Assert.StartsWith("Order shet no. " & no & " job no. 1 was already planned on T04MC", msgs(0))
            Assert.Empty(rows.Select("ORDER_SHEET_NO = '" & no & "'"))
        Finally
            CleanUp()
        End Try
    End Sub

    ' Plan: View shows the plan report (JOB_PLANNING_report) of machine, date and shift.
    <Fact>
    Public Sub CS_PLAN_ViewReport()
        Connect()
        Dim page As String = Nothing
        Dim msgs = WithScreen(Of FenvoRix.CS_PLAN)("NavCSPLAN", Sub(f)
            TypeIn(f, "CboCutMachine", "T04MC")
            TypeIn(f, "CboShift", "D")
            TypeIn(f, "TbxPlanDate", "5/1/2099")
            Click(f, "BtnView")
            page = Viewer(f, "ReportViewerMini1")
        End Sub)
        Assert.Empty(msgs)
        For Each shown In {"JOB_PLANNING_report", "MC_CODE = T04MC", "SHIFT = D", "PLAN_DATE = 2099"}
            Assert.Contains(shown, page)
        Next
    End Sub

    ' Material requirement sheet (CS_MRS_Report, screen CSR001C, its MainMenu1 link hidden: the test
    ' clicks it): the plan of machine, date and shift is shown; without a plan date it is refused.
    <Fact>
    Public Sub CS_MRS_ReportOfPlanIsShown()
        Connect()
        Dim pages As New List(Of String)
        Dim msgs = WithScreen(Of FenvoRix.CSR001C)("NavCSR001C", Sub(f)
            Dim grid = DirectCast(DirectCast(Ui.Find(f, "GridParameter"), DevExpress.XtraGrid.GridControl).MainView, DevExpress.XtraGrid.Views.Grid.GridView)
            grid.SetRowCellValue(0, "Default", "T04MC")
            grid.SetRowCellValue(2, "Default", "DAY")
            Ui.Click(f, "BtnViewReport")
            pages.Add(Ui.Find(f, "CrystalReportViewer1").Text)
            grid.SetRowCellValue(1, "Default", "05012099")
            Ui.Click(f, "BtnViewReport")
            pages.Add(Ui.Find(f, "CrystalReportViewer1").Text)
        End Sub)
        Assert.Equal({" Require Field : Plan Date"}, msgs)
        Assert.Equal("", pages(0))
        For Each shown In {"CS_MRS_Report", "McCode = T04MC", "PlanDate = 2099-01-05", "Shift = DAY"}
            Assert.Contains(shown, pages(1))
        Next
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
