' Cutting results (CSCTR2, CSCTR, CSCTR_S), unplanned results (CSCTR_UNP2, CSCTR_UNP),
' packing orders (CSPAO), packing results (CSPAR2, CSPAR) and the pack process (CSPP), each job driven
' through the screen's controls against MariaDB through the SQL Server replacement.
' Test rows use keys with T05 (order sheet OST050001, coil T05MC1, packs T05P.., T05Q.., T05S..,
' T05TM2) and are removed before and after each test.
Imports System.Reflection
Imports DevExpress.XtraNavBar

<Collection("Configuration")>
Public Class ResultTests

    Private Const ConnText As String = "Data Source=127.0.0.1;Initial Catalog=LORROZA_FACTORY;User ID=sa;Password=YOUR_DB_PASSWORD"
    Private Const OS As String = "OST050001"

    Private Shared Sub UseDatabase()
        FenvoRix.Configuration.CFDataSource = "127.0.0.1"
        FenvoRix.Configuration.CFDatabase = "LORROZA_FACTORY"
        FenvoRix.Configuration.CFUser = "sa"
        GetType(FenvoRix.Configuration).GetField("CFPassword", BindingFlags.Static Or BindingFlags.NonPublic Or BindingFlags.Public).SetValue(Nothing, "YOUR_DB_PASSWORD")
        FenvoRix.Configuration.LoginUser = "T05USER"
    End Sub

    Private Shared Function Sql(text As String) As Object
        Using conn As New SqlConnection(ConnText)
            conn.Open()
            Dim cmd As New SqlCommand(text, conn)
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Private Shared Function Member(f As Object, name As String) As Object
        Const all = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        Dim p = f.GetType().GetProperty(name, all)
        If p IsNot Nothing Then Return p.GetValue(f)
        Return f.GetType().GetField(name, all).GetValue(f)
    End Function

    Private Shared Function Find(f As Form, name As String) As Control
        Return DirectCast(Member(f, name), Control)
    End Function

    Private Shared Sub Click(f As Form, name As String)
        DirectCast(Find(f, name), IButtonControl).PerformClick()
    End Sub

    ' The user first opens the tab pages that hold a control.
    Private Shared Sub ShowTabOf(c As Control)
        Dim p = c.Parent
        While p IsNot Nothing
            If TypeOf p Is TabPage AndAlso TypeOf p.Parent Is TabControl Then DirectCast(p.Parent, TabControl).SelectedTab = DirectCast(p, TabPage)
            p = p.Parent
        End While
    End Sub

    Private Shared Function Descendants(c As Control) As IEnumerable(Of Control)
        Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(Descendants(x)))
    End Function

    ' The user presses Enter in the box, so the box has the focus.
    Private Shared Sub Enter(c As Control)
        c.Focus()
        GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {New KeyEventArgs(Keys.Enter)})
    End Sub

    Private Shared Sub Leave(c As Control)
        GetType(Control).GetMethod("OnLeave", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    Private Shared Function Messages() As String
        SyncLock Ui.Messages
            Return String.Join("|", Ui.Messages)
        End SyncLock
    End Function

    Private Shared Sub ClearMessages()
        SyncLock Ui.Messages
            Ui.Messages.Clear()
        End SyncLock
    End Sub

    ' Opens a screen from its MainMenu1 link.
    Private Shared Function OpenFromMenu(Of T As Form)(link As String) As T
        Return Ui.Get(Function()
                          Dim menu = Ui.DefaultForm(Of FenvoRix.MainMenu1)()
                          Dim nav = DirectCast(Member(menu, link), NavBarItem)
                          nav.Enabled = True
                          Call New NavBarItemLink(nav).PerformClick()
                          Return Application.OpenForms.OfType(Of T)().Single()
                      End Function)
    End Function

    ' Runs a stored procedure of the program with its named values, as a screen does.
    Private Shared Sub Proc(name As String, ParamArray values As Object())
        Using conn As New SqlConnection(ConnText)
            conn.Open()
            Dim cmd As New SqlCommand(name, conn) With {.CommandType = CommandType.StoredProcedure}
            For i = 0 To values.Length - 1 Step 2
                cmd.Parameters.AddWithValue(CStr(values(i)), values(i + 1))
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ' Clicks a print button and gives back the rows of the label report its preview shows (closed again).
    Private Shared Function PreviewRows(f As Form, button As String, Optional press As Action = Nothing) As DataTable
        ClearMessages()
        Dim rpt As Object = Nothing
        Dim onShown As Action(Of Form) = Nothing
        onShown = Sub(p)
                      ' A watch left from a preview already taken lets a later one be.
                      If rpt IsNot Nothing Then Return
                      If p.GetType().Name = "ReportPreviewForm" Then
                          rpt = p.GetType().GetField("_report", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(p)
                          p.Close()
                      ElseIf rpt Is Nothing Then
                          Ui.WhenShown(Of Form)(onShown)
                      End If
                  End Sub
        For i = 0 To Ui.Get(Function() Application.OpenForms.Count)
            Ui.WhenShown(Of Form)(onShown)
        Next
        Ui.Run(Sub()
                   ShowTabOf(Find(f, button))
                   If press Is Nothing Then Click(f, button) Else press()
               End Sub)
        Ui.WaitFor(Function() rpt IsNot Nothing OrElse Messages() <> "")
        Assert.Equal(button & ": ", button & ": " & Messages())
        Dim all = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public
        If rpt.GetType().GetProperty("DataSet1", all) IsNot Nothing OrElse rpt.GetType().GetField("DataSet1", all) IsNot Nothing Then
            Dim ds = DirectCast(Member(rpt, "DataSet1"), DataSet)
            Return If(ds.Tables("Table"), ds.Tables(0))
        End If
        Return DirectCast(Member(rpt, "DataTable1"), DataTable)
    End Function

    Private Shared Sub RemoveRows()
        Sql("DELETE FROM CS_COIL_DETAIL WHERE PACK_NO LIKE 'T05%' OR PACK_NO LIKE '%T050001%' OR COIL_NO LIKE 'T05%'")
        Sql("DELETE FROM CS_FINISH_GOODS WHERE ORDER_SHEET_NO = '" & OS & "' OR PACK_NO LIKE 'T05%'")
        Sql("DELETE FROM CS_SCRAP WHERE PROCESS_NO LIKE '" & OS & "%'")
        Sql("DELETE FROM CS_TEMP_MATERIAL WHERE ORDER_SHEET_NO = '" & OS & "'")
        Sql("DELETE FROM CS_CUTTING_ORDER_ITEM WHERE ORDER_SHEET_NO = '" & OS & "'")
        Sql("DELETE FROM CS_CUTTING_ORDER WHERE ORDER_SHEET_NO = '" & OS & "'")
        Sql("DELETE FROM CS_PACKING_ORDER_ITEM WHERE ORDER_SHEET_NO = '" & OS & "'")
        Sql("DELETE FROM CS_PACKING_ORDER WHERE ORDER_SHEET_NO = '" & OS & "'")
        Sql("DELETE FROM CS_CHECK_MC WHERE MAT_NO LIKE 'T05%'")
        Sql("DELETE FROM CS_PLANNING_MESUREMENT WHERE ORDER_SHEET_NO = '" & OS & "'")
        Sql("DELETE FROM CS_KNIFE_SETTING WHERE ORDER_SHEET_NO = '" & OS & "'")
        Sql("DELETE FROM CS_CUTTING_MAT_CHECKED WHERE PLANNING_NO = '" & OS & "'")
        Sql("DELETE FROM CS_ORDER_SHEET WHERE ORDER_SHEET_NO = '" & OS & "'")
        Sql("DELETE FROM CS_MOTHER_COIL WHERE MAT_NO LIKE 'T05%'")
        Sql("DELETE FROM CS_MATERIAL WHERE MAT_CODE = 'T05M'")
        Sql("DELETE FROM CS_MATERIAL_SPEC WHERE MAT_SPEC = 'T05SPEC'")
        Sql("DELETE FROM CS_CUSTOMER WHERE CUST_CODE = 'T05C'")
        Sql("DELETE FROM CS_CUST_PO WHERE CUST_PO_NO = 'T05CPO'")
        Sql("DELETE FROM CS_STOCK_AREA WHERE ST_AREA = 'T05A'")
    End Sub

    ' A mother coil T05MC1 (10 pcs, 1000 kg) cut in job 1 (CUT, type 2) of order sheet OST050001 into
    ' two planned packs of 2 pcs / 100 kg each: T05P1 and T05TM2, material kept for a next job (TM).
    Private Shared Sub MakeCuttingJob()
        RemoveRows()
        If CInt(Sql("SELECT COUNT(*) FROM CS_JOB_TYPE WHERE TYPE_ID = '2'")) = 0 Then Sql("INSERT INTO CS_JOB_TYPE (TYPE_ID, JOB_TYPE) VALUES ('2', 'CUT')")
        Sql("INSERT INTO CS_STOCK_AREA (ST_AREA, AREA_NAME) VALUES ('T05A', 'T05 AREA')")
        Sql("INSERT INTO CS_CUSTOMER (CUST_CODE, CUST_NAME) VALUES ('T05C', 'T05 CUSTOMER')")
        Sql("INSERT INTO CS_CUST_PO (CUST_PO_NO, CUST_CODE, CUST_REF_NO) VALUES ('T05CPO', 'T05C', 'T05REF')")
        Sql("INSERT INTO CS_MATERIAL_SPEC (MAT_SPEC, ALLOY, TEMPER) VALUES ('T05SPEC', 'A1', 'H1')")
        Sql("INSERT INTO CS_MATERIAL (MAT_CODE, MAT_SPEC) VALUES ('T05M', 'T05SPEC')")
        Sql("INSERT INTO CS_MOTHER_COIL (MAT_NO, MAT_CODE, SIZE, IN_NO, IN_QTY, IN_WT, REMAIN_QTY, REMAIN_WT, CUST_CODE) " &
            "VALUES ('T05MC1', 'T05M', '1.0X100XCOIL', 'T05PO', 10, 1000, 10, 1000, 'T05C')")
        Sql("INSERT INTO CS_ORDER_SHEET (ORDER_SHEET_NO, JOB_NO, JOB_TYPE, CUST_CODE, PALLETE_NO, USE_PC, USE_WT, CUST_PO_NO, SIZE) " &
            "VALUES ('" & OS & "', '1', '2', 'T05C', 'T05MC1', 4, 400, 'T05CPO', '1.0X100X200')")
        Sql("INSERT INTO CS_CUTTING_ORDER (ORDER_SHEET_NO, JOB_NO, CUT_MACHINE, PALLETE_NO, ISSUED_DATE) VALUES ('" & OS & "', '1', 'T05MC', 'T05MC1', NOW())")
        Sql("INSERT INTO CS_CUTTING_ORDER_ITEM (ORDER_SHEET_NO, JOB_NO, ITEM, PACK_NO, PART_CODE, SIZE, QTY, WT, PC_WT, CUST_PO_NO) VALUES " &
            "('" & OS & "', '1', 1, 'T05P1', 'T05PART', '1.0X100X200', 2, 100, 50, 'T05CPO'), ('" & OS & "', '1', 2, 'T05TM2', 'T05PART', '1.0X100X200', 2, 100, 50, 'T05CPO')")
    End Sub

    ' The user types the order sheet, goes on to the job, then to the next control: the focus moving
    ' on runs the boxes' Leave.
    Private Shared Sub TypeJob(f As Form, job As String, nextControl As String)
        Find(f, "TbxOrderSheetNo").Focus()
        Find(f, "TbxOrderSheetNo").Text = OS
        Find(f, "CboJobNo").Focus()
        Find(f, "CboJobNo").Text = job
        Find(f, nextControl).Focus()
    End Sub

    ' Unplanned result: the order sheet and job 1 are entered and the coil's material label scanned.
    Private Shared Sub ScanUnplannedCoil(f As Form)
        Find(f, "TbxOrderSheetNo").Text = OS
        Enter(Find(f, "TbxOrderSheetNo"))
        Find(f, "CboJobNo").Focus()
        Find(f, "CboJobNo").Text = "1"
        Find(f, "TbxMatNoCheck").Focus()
        Find(f, "TbxMatNoCheck").Text = "00100100000T05MC1"
        Enter(Find(f, "TbxMatNoCheck"))
        Find(f, "GridControl_FG").Focus()
    End Sub

    ' A row entered in a grid as the user does: its navigator's Append, the cells filled, its End Edit.
    Private Shared Sub AppendRow(f As Form, grid As String, ParamArray cells As Object())
        Dim g = DirectCast(Find(f, grid), DevExpress.XtraGrid.GridControl)
        Dim nav As Object = g.EmbeddedNavigator
        ShowTabOf(g)
        nav.Items("Append").PerformClick()
        For i = 0 To cells.Length - 1 Step 2
            DirectCast(g.MainView, DevExpress.XtraGrid.Views.Base.ColumnView).SetFocusedRowCellValue(CStr(cells(i)), cells(i + 1))
        Next
        nav.Items("EndEdit").PerformClick()
    End Sub

    Private Shared Function OpenCuttingJob() As FenvoRix.CSCTR2
        Dim f = OpenFromMenu(Of FenvoRix.CSCTR2)("NavCSCTR2")
        Ui.Run(Sub()
                   Find(f, "TbxOrderSheetNo").Text = OS
                   Enter(Find(f, "TbxOrderSheetNo"))
                   Find(f, "CboJobNo").Text = "1"
                   ' The material label is scanned: 11 characters of qty and weight, then the mat no.
                   Find(f, "TbxMatNoCheck").Text = "00100100000T05MC1"
                   Enter(Find(f, "TbxMatNoCheck"))
               End Sub)
        Return f
    End Function

    ' Cutting result: the planned packs load, the produced packs become finish goods, the scrap
    ' piece is kept, the mother coil is used; cancel takes it all back.
    <Fact>
    Public Sub CSCTR2_SaveResultMakesPacksAndUsesCoil_CancelGivesItBack()
        UseDatabase()
        MakeCuttingJob()
        ClearMessages()
        Dim f = OpenCuttingJob()
        Try
            Assert.Equal(1, CInt(Sql("SELECT COUNT(*) FROM CS_CUTTING_MAT_CHECKED WHERE PLANNING_NO = '" & OS & "' AND MAT_NO = 'T05MC1'")))
            ClearMessages()
            Dim dt = DirectCast(Member(f, "DataTable1"), DataTable)
            Assert.Equal(2, Ui.Get(Function() dt.Rows.Count))
            Assert.Equal("T05MC1", Ui.Get(Function() Find(f, "TbxPalleteNo").Text))
            Assert.Equal("SCRT050001-1", Ui.Get(Function() Find(f, "TbxScrap").Text))
            Ui.Run(Sub()
                       For Each r As DataRow In dt.Rows
                           r("ST_AREA") = "T05A"
                           r("TOTAL_QTY") = 2
                           r("TOTAL_WT") = 95
                       Next
                       ' Pack T05P1 holds two coils.
                       Dim coils = DirectCast(Member(f, "DataTable2"), DataTable)
                       For Each c In {"T05P1-1", "T05P1-2"}
                           Dim cr = coils.NewRow()
                           cr("PACK_NO") = "T05P1" : cr("COIL_NO") = c : cr("SIZE") = "1.0X100XCOIL" : cr("COIL_QTY") = 1 : cr("COIL_WT") = 47.5
                           coils.Rows.Add(cr)
                       Next
                       Find(f, "TbxTopEndKG").Text = "0"
                       Find(f, "TbxScrapKGs").Text = "5"
                       Find(f, "TbxScrapWg").Text = "10"
                       Click(f, "BtnSave")
                   End Sub)
            Assert.Contains("Data Save Completed.", Messages())
            Assert.Equal("*", Sql("SELECT IN_FLAG FROM CS_CUTTING_ORDER WHERE ORDER_SHEET_NO = '" & OS & "' AND JOB_NO = '1'"))
            Assert.Equal(95D, CDec(Sql("SELECT IN_WT FROM CS_FINISH_GOODS WHERE PACK_NO = 'T05P1'")))
            Assert.Equal(95D, CDec(Sql("SELECT REMAIN_WT FROM CS_TEMP_MATERIAL WHERE TEMP_MAT_NO = 'T05TM2' AND ORDER_SHEET_NO = '" & OS & "'")))
            Assert.Equal("T05A", Sql("SELECT ST_AREA FROM CS_FINISH_GOODS WHERE PACK_NO = 'T05P1'"))
            Assert.Equal(10D, CDec(Sql("SELECT IN_WT FROM CS_FINISH_GOODS WHERE PACK_NO = 'SCRT050001-1'")))
            Assert.Equal(600D, CDec(Sql("SELECT REMAIN_WT FROM CS_MOTHER_COIL WHERE MAT_NO = 'T05MC1'")))

            ' The coil labels (2D) of the job: one a coil.
            Dim labels As DataTable = Ui.Get(Function()
                                                 ShowTabOf(Find(f, "BtnPrintCoilLabel2D"))
                                                 Click(f, "BtnPrintCoilLabel2D")
                                                 Dim preview = Application.OpenForms.Cast(Of Form)().First(Function(p) p.Text.EndsWith("CSR030D_COIL_LABEL_2D"))
                                                 Dim rpt = preview.GetType().GetField("_report", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(preview)
                                                 preview.Close()
                                                 Return DirectCast(Member(rpt, "DataSet1"), DataSet).Tables(0)
                                             End Function)
            Assert.Equal({"T05P1-1", "T05P1-2"}, labels.Rows.Cast(Of DataRow).Select(Function(r) r("COIL_NO").ToString).ToArray())
            Assert.Equal("00010047500T05P1-2", labels.Rows(1)("BARCODE").ToString)
            Assert.Equal("T05 CUSTOMER", labels.Rows(0)("CUST_NAME").ToString)

            ' The print cell of pack T05P1 in the pack grid prints the labels of its two coils.
            Dim packLabels = PreviewRows(f, "GridControl1", Sub()
                                                                Dim rows = Descendants(Find(f, "GridControl1")).OfType(Of DataGridView)().First(Function(g) g.Columns.Contains("colPrint"))
                                                                Dim col = rows.Columns("colPrint").Index
                                                                Dim row = rows.Rows.Cast(Of DataGridViewRow).First(Function(r) Convert.ToString(r.Cells(col).Value) = "T05P1").Index
                                                                GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(rows, {New DataGridViewCellEventArgs(col, row)})
                                                            End Sub)
            Assert.Equal({"T05P1-1", "T05P1-2"}, packLabels.Rows.Cast(Of DataRow).Select(Function(r) r("COIL_NO").ToString).ToArray())

            Ui.MessageAnswer = DialogResult.Yes
            ClearMessages()
            Ui.Run(Sub() Click(f, "BtnCancel"))
            Assert.Contains("Data Cancelled.", Messages())
            Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM CS_FINISH_GOODS WHERE ORDER_SHEET_NO = '" & OS & "' AND IN_FLAG = '*'")))
            Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM CS_TEMP_MATERIAL WHERE ORDER_SHEET_NO = '" & OS & "'")))
            Assert.Equal(1000D, CDec(Sql("SELECT REMAIN_WT FROM CS_MOTHER_COIL WHERE MAT_NO = 'T05MC1'")))
            Assert.Equal(DBNull.Value, Sql("SELECT IN_FLAG FROM CS_CUTTING_ORDER WHERE ORDER_SHEET_NO = '" & OS & "' AND JOB_NO = '1'"))
        Finally
            Ui.MessageAnswer = DialogResult.OK
            Ui.Run(Sub() f.Close())
            RemoveRows()
        End Try
    End Sub

    ' A coil job of two packs of two coils each: on loading, each pack's coil detail lists both its
    ' coils with their weights.
    <Fact>
    Public Sub CSCTR2_CoilDetailOfEachPackListsItsCoils()
        UseDatabase()
        MakeCuttingJob()
        Sql("UPDATE CS_CUTTING_ORDER_ITEM SET SIZE = '1.0X100XCOIL' WHERE ORDER_SHEET_NO = '" & OS & "'")
        Sql("INSERT INTO CS_COIL_DETAIL (PACK_NO, COIL_NO, SIZE, QTY, WT) VALUES ('T05P1', 'T05P1-1', '1.0X100XCOIL', 1, 50), " &
            "('T05P1', 'T05P1-2', '1.0X100XCOIL', 1, 50), ('T05TM2', 'T05TM2-1', '1.0X100XCOIL', 1, 40), ('T05TM2', 'T05TM2-2', '1.0X100XCOIL', 1, 60)")
        Dim f = OpenCuttingJob()
        Try
            Dim dt = DirectCast(Member(f, "DataTable1"), DataTable)
            Dim detail = Function(pack As String) Ui.Get(Function() dt.Select("PACK_NO = '" & pack & "'")(0)("COIL_DETAIL").ToString)
            Assert.Matches("^T05P1-1-2 = 50(\.0+)?$", detail("T05P1"))
            Assert.Matches("^T05TM2-1.* = 40(\.0+)?,T05TM2-2 = 60(\.0+)?$", detail("T05TM2"))
        Finally
            Ui.Run(Sub() f.Close())
            RemoveRows()
        End Try
    End Sub

    ' The qty entered for a cut pack gives its weight from the piece weight; a pack row without a
    ' stock area is refused before anything is written.
    <Fact>
    Public Sub CSCTR2_PackWtFollowsQty_SaveRefusesPackWithoutStockArea()
        UseDatabase()
        MakeCuttingJob()
        Dim f = OpenCuttingJob()
        Try
            ClearMessages()
            Ui.Run(Sub()
                       DirectCast(Member(f, "GridView1"), DevExpress.XtraGrid.Views.Grid.GridView).SetRowCellValue(0, "TOTAL_QTY", 3)
                       Find(f, "TbxTopEndKG").Text = "0"
                       Click(f, "BtnSave")
                   End Sub)
            Assert.Equal(150D, Ui.Get(Function() CDec(DirectCast(Member(f, "DataTable1"), DataTable).Rows(0)("TOTAL_WT"))))
            Assert.Contains("[STOCK AREA]", Messages())
            Assert.Equal(DBNull.Value, Sql("SELECT IN_FLAG FROM CS_CUTTING_ORDER WHERE ORDER_SHEET_NO = '" & OS & "' AND JOB_NO = '1'"))
        Finally
            Ui.Run(Sub() f.Close())
            RemoveRows()
        End Try
    End Sub

    ' An unknown order sheet number is refused; the barcode of a job sheet (order sheet and job no.)
    ' opens that job with its planned packs.
    <Fact>
    Public Sub CSCTR2_UnknownOrderSheetIsRefused_JobBarcodeOpensJob()
        UseDatabase()
        MakeCuttingJob()
        Dim f = OpenFromMenu(Of FenvoRix.CSCTR2)("NavCSCTR2")
        Try
            ClearMessages()
            Ui.Run(Sub()
                       Find(f, "TbxOrderSheetNo").Text = "OST05NONE"
                       Enter(Find(f, "TbxOrderSheetNo"))
                   End Sub)
            Assert.Contains("not Found", Messages())
            ' A barcode whose job part is not a number opens the order sheet with no job picked.
            Ui.Run(Sub()
                       Find(f, "TbxBarcode").Text = OS & "0A"
                       Enter(Find(f, "TbxBarcode"))
                   End Sub)
            Assert.Equal(OS & "/", Ui.Get(Function() Find(f, "TbxOrderSheetNo").Text & "/" & Find(f, "CboJobNo").Text))
            Ui.Run(Sub()
                       Find(f, "TbxBarcode").Text = OS & "01"
                       Enter(Find(f, "TbxBarcode"))
                   End Sub)
            Assert.Equal(OS & "/1", Ui.Get(Function() Find(f, "TbxOrderSheetNo").Text & "/" & Find(f, "CboJobNo").Text))
            Assert.Equal(2, Ui.Get(Function() DirectCast(Member(f, "DataTable1"), DataTable).Rows.Count))
        Finally
            Ui.Run(Sub() f.Close())
            RemoveRows()
        End Try
    End Sub

    ' Job 2 of the order sheet packs 4 pcs / 400 kg of coil T05MC1 (JOB_TYPE 3).
    Private Shared Sub MakePackingJob()
        MakeCuttingJob()
        If CInt(Sql("SELECT COUNT(*) FROM CS_JOB_TYPE WHERE TYPE_ID = '3'")) = 0 Then Sql("INSERT INTO CS_JOB_TYPE (TYPE_ID, JOB_TYPE) VALUES ('3', 'PACK')")
        Sql("INSERT INTO CS_ORDER_SHEET (ORDER_SHEET_NO, JOB_NO, JOB_TYPE, CUST_CODE, PALLETE_NO, USE_PC, USE_WT, BEFORE_QTY, BEFORE_WT, CUST_PO_NO, PART_CODE, SIZE) " &
            "VALUES ('" & OS & "', '2', '3', 'T05C', 'T05MC1', 4, 400, 10, 1000, 'T05CPO', 'T05PART', '1.0X100XCOIL')")
    End Sub

    ' Packing order: the job's pieces are split into two packs, each saved with a new pack number;
    ' the packing result then makes them finish goods from the coil, and its cancel gives the coil back.
    <Fact>
    Public Sub CSPAO_SplitAndSave_CSPAR2_PackAndCancel()
        UseDatabase()
        MakePackingJob()
        ClearMessages()
        Dim f = OpenFromMenu(Of FenvoRix.CSPAO)("NavCSPAO")
        Dim g As FenvoRix.CSPAR2 = Nothing
        Try
            Ui.Run(Sub()
                       Find(f, "TbxOrderSheetNo").Text = OS
                       Leave(Find(f, "TbxOrderSheetNo"))
                       Find(f, "CboJobNo").Text = "2"
                       Leave(Find(f, "CboJobNo"))
                       DirectCast(Find(f, "SpnPack"), DevExpress.XtraEditors.SpinEdit).EditValue = 2
                       Click(f, "BtnSetPack")
                       Click(f, "BtnSave")
                   End Sub)
            Assert.Contains("Data Save Completed.", Messages())
            Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM CS_PACKING_ORDER_ITEM WHERE ORDER_SHEET_NO = '" & OS & "' AND JOB_NO = '2' AND PACK_NO IS NOT NULL AND CANCEL_FLAG IS NULL")))
            Assert.Equal(4D, CDec(Sql("SELECT SUM(QTY) FROM CS_PACKING_ORDER_ITEM WHERE ORDER_SHEET_NO = '" & OS & "' AND JOB_NO = '2'")))
            ' The packing order sheet of a coil job is viewed.
            ClearMessages()
            Ui.Run(Sub() Click(f, "BtnView"))
            Assert.Equal("", Messages())
            Ui.Run(Sub() f.Close())

            g = OpenFromMenu(Of FenvoRix.CSPAR2)("NavCSPAR2")
            Ui.Run(Sub()
                       Find(g, "TbxOrderSheetNo").Text = OS
                       Enter(Find(g, "TbxOrderSheetNo"))
                       Find(g, "CboJobNo").Text = "2"
                   End Sub)
            ' The user goes on to the grid, leaving the job box.
            Ui.Run(Sub() Find(g, "GridControl1").Focus())
            Dim dt = DirectCast(Member(g, "DataTable1"), DataTable)
            Assert.Equal(2, Ui.Get(Function() dt.Rows.Count))
            ClearMessages()
            Ui.Run(Sub()
                       For Each r As DataRow In dt.Rows
                           r("ST_AREA") = "T05A"
                           r("TOTAL_QTY") = 2
                           r("TOTAL_WT") = 195
                       Next
                       Click(g, "BtnSave")
                   End Sub)
            Assert.Contains("Data Save Completed.", Messages())
            Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM CS_FINISH_GOODS WHERE ORDER_SHEET_NO = '" & OS & "' AND JOB_NO = '2' AND IN_WT = 195")))
            Assert.Equal(600D, CDec(Sql("SELECT REMAIN_WT FROM CS_MOTHER_COIL WHERE MAT_NO = 'T05MC1'")))

            Ui.MessageAnswer = DialogResult.Yes
            ClearMessages()
            Ui.Run(Sub() Click(g, "BtnCancel"))
            Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM CS_FINISH_GOODS WHERE ORDER_SHEET_NO = '" & OS & "' AND JOB_NO = '2' AND IN_FLAG = '*'")))
            Assert.Equal(1000D, CDec(Sql("SELECT REMAIN_WT FROM CS_MOTHER_COIL WHERE MAT_NO = 'T05MC1'")))
        Finally
            Ui.MessageAnswer = DialogResult.OK
            Ui.Run(Sub()
                       If Not f.IsDisposed Then f.Close()
                       If g IsNot Nothing Then g.Close()
                   End Sub)
            RemoveRows()
        End Try
    End Sub

    ' A packing order without a job is refused.
    <Fact>
    Public Sub CSPAO_SaveWithoutJobIsRefused()
        UseDatabase()
        ClearMessages()
        Dim f = OpenFromMenu(Of FenvoRix.CSPAO)("NavCSPAO")
        Try
            Ui.Run(Sub()
                       Find(f, "TbxOrderSheetNo").Text = OS
                       Click(f, "BtnSave")
                   End Sub)
            Assert.Contains("Please Fill [Job No.] before Save.", Messages())
        Finally
            Ui.Run(Sub() f.Close())
        End Try
    End Sub

    ' Packing order of 4 pcs: more packs than pieces are cut back to 4, and a pack qty that brings the
    ' total over the 4 pcs is set back to 0, and so is that pack's weight.
    <Fact>
    Public Sub CSPAO_PackCountAndQtyKeptWithinDeliveryQty()
        UseDatabase()
        MakePackingJob()
        ClearMessages()
        Dim f = OpenFromMenu(Of FenvoRix.CSPAO)("NavCSPAO")
        Try
            Ui.Run(Sub()
                       TypeJob(f, "2", "SpnPack")
                       DirectCast(Find(f, "SpnPack"), DevExpress.XtraEditors.SpinEdit).EditValue = 7
                       Find(f, "GridControl1").Focus()
                       Click(f, "BtnSetPack")
                       DirectCast(Member(f, "GridView1"), DevExpress.XtraGrid.Views.Grid.GridView).SetRowCellValue(0, "QTY", 2)
                   End Sub)
            Assert.Contains("Number of Split Pack Must not more than Remain Qty.", Messages())
            Assert.Contains("Total Qty Must not More than DELI PC.", Messages())
            Dim qty = Ui.Get(Function() String.Join(",", DirectCast(Member(f, "DataTable1"), DataTable).Rows.Cast(Of DataRow).Select(Function(r) r("QTY").ToString)))
            Assert.Equal("0,1,1,1", qty)
            Assert.Equal(0D, Ui.Get(Function() CDec(DirectCast(Member(f, "DataTable1"), DataTable).Rows(0)("WT"))))
        Finally
            Ui.Run(Sub() f.Close())
            RemoveRows()
        End Try
    End Sub

    ' Pack process: the search finds the two packs of 2 pcs / 100 kg like the one entered (one taken
    ' off the list and found again), they are merged into one pack of 4 pcs / 200 kg under a new
    ' process number, which opens again by its number; cancel puts the two packs back in stock and
    ' removes the new one.
    <Fact>
    Public Sub CSPP_SearchedPacksMergedIntoOne_ReopenedAndCancelled()
        UseDatabase()
        MakeCuttingJob()
        Sql("INSERT INTO CS_FINISH_GOODS (PACK_NO, MAT_CODE, PART_CODE, SIZE, CUST_CODE, IN_QTY, IN_WT, REMAIN_QTY, REMAIN_WT) VALUES " &
            "('T05F1', 'T05M', 'T05PART', '1.0X100X200', 'T05C', 2, 100, 2, 100), ('T05F2', 'T05M', 'T05PART', '1.0X100X200', 'T05C', 2, 100, 2, 100)" &
            ", ('T05F3', 'T05M', 'T05PART', '1.0X100X300', 'T05C', 2, 100, 2, 100)")
        ClearMessages()
        Dim f = OpenFromMenu(Of FenvoRix.CSPP)("NavCSPP")
        Dim processNo As String = ""
        Dim packs = Function(t As String) String.Join(",", DirectCast(Member(f, t), DataTable).Rows.Cast(Of DataRow)().Select(Function(r) r("PACK_NO").ToString()))
        Try
            Ui.Run(Sub()
                       ' The user starts in the pallet box, leaving the process number box.
                       Find(f, "GTbxPalleteNo").Focus()
                       For Each p In {"T05F1", "T05F3"}
                           Find(f, "GTbxPalleteNo").Text = p
                           Leave(Find(f, "GTbxPalleteNo"))
                           Click(f, "BtnAdd")
                       Next
                   End Sub)
            ' A pallet of another size is refused; the search lists every open pallet like the one entered.
            Assert.Contains("match to First Pallet No.", Messages())
            Ui.Run(Sub()
                       Find(f, "GTbxPalleteNo").Text = "T05F2"
                       Leave(Find(f, "GTbxPalleteNo"))
                       Click(f, "BtnSearchPallete")
                   End Sub)
            Assert.Equal("T05F1,T05F2", Ui.Get(Function() packs("DataTable_PreProcess")))
            ' The first is taken off the list again (the other becomes item 1), and the search brings it back.
            Ui.Run(Sub()
                       DirectCast(Member(f, "GridView1"), DevExpress.XtraGrid.Views.Grid.GridView).FocusedRowHandle = 0
                       Click(f, "BtnDel")
                   End Sub)
            Assert.Equal("T05F2/1", Ui.Get(Function() packs("DataTable_PreProcess") & "/" & DirectCast(Member(f, "DataTable_PreProcess"), DataTable).Rows(0)("ITEM").ToString))
            ClearMessages()
            Ui.Run(Sub()
                       Click(f, "BtnSearchPallete")
                       DirectCast(Find(f, "SpnMergePack"), DevExpress.XtraEditors.SpinEdit).EditValue = 1
                       Click(f, "BtnSetPack")
                       For Each r As DataRow In DirectCast(Member(f, "DataTable_PostProcess"), DataTable).Rows
                           r("ST_AREA") = "T05A"
                       Next
                       Click(f, "BtnSave")
                   End Sub)
            Assert.Contains("Data Save Completed.", Messages())
            processNo = Ui.Get(Function() Find(f, "TbxProcessNo").Text)
            Assert.Matches("^P\d{7}$", processNo)
            ' A plating P/O (PP + yymm + 3 digits) of the same month and counter took a pack out.
            Sql("INSERT INTO CS_FINISH_GOODS (PACK_NO, MAT_CODE, OUT_FLAG, OUT_NO) VALUES ('T05F4', 'T05M', '*', 'PP" & processNo.Substring(processNo.Length - 7) & "')")
            Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM CS_FINISH_GOODS WHERE PACK_NO IN ('T05F1', 'T05F2') AND OUT_NO = '" & processNo & "' AND REMAIN_WT = 0")))
            Assert.Equal(200D, CDec(Sql("SELECT SUM(REMAIN_WT) FROM CS_FINISH_GOODS WHERE IN_NO = '" & processNo & "'")))

            ' The process is opened again by its number, then cancelled.
            Ui.Run(Sub()
                       Click(f, "BtnClear")
                       Find(f, "TbxProcessNo").Text = processNo
                       Leave(Find(f, "TbxProcessNo"))
                   End Sub)
            Assert.Equal("T05F1,T05F2", Ui.Get(Function() packs("DataTable_PreProcess")))
            Assert.Equal(1, Ui.Get(Function() DirectCast(Member(f, "DataTable_PostProcess"), DataTable).Rows.Count))
            Ui.MessageAnswer = DialogResult.Yes
            Ui.Run(Sub() Click(f, "BtnCancel"))
            Assert.Contains("Data Cancelled.", Messages())
            Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM CS_FINISH_GOODS WHERE IN_NO = '" & processNo & "'")))
            Assert.Equal(200D, CDec(Sql("SELECT SUM(REMAIN_WT) FROM CS_FINISH_GOODS WHERE PACK_NO IN ('T05F1', 'T05F2') AND OUT_NO IS NULL")))
        Finally
            Ui.MessageAnswer = DialogResult.OK
            Ui.Run(Sub() f.Close())
            If processNo <> "" Then Sql("DELETE FROM CS_FINISH_GOODS WHERE IN_NO = '" & processNo & "'")
            RemoveRows()
        End Try
    End Sub

    ' A pack already out of stock cannot be taken into a pack process.
    <Fact>
    Public Sub CSPP_PackOutOfStockIsNotFound()
        UseDatabase()
        Sql("DELETE FROM CS_FINISH_GOODS WHERE PACK_NO = 'T05F9'")
        Sql("INSERT INTO CS_FINISH_GOODS (PACK_NO, MAT_CODE, IN_QTY, IN_WT, REMAIN_QTY, REMAIN_WT, OUT_FLAG, OUT_NO) VALUES ('T05F9', 'T05M', 1, 10, 0, 0, '*', 'T05OUT')")
        ClearMessages()
        Dim f = OpenFromMenu(Of FenvoRix.CSPP)("NavCSPP")
        Try
            Ui.Run(Sub()
                       Find(f, "GTbxPalleteNo").Text = "T05F9"
                       Leave(Find(f, "GTbxPalleteNo"))
                   End Sub)
            Assert.Contains("This [Pallet No.] not Found.", Messages())
        Finally
            Ui.Run(Sub() f.Close())
            Sql("DELETE FROM CS_FINISH_GOODS WHERE PACK_NO = 'T05F9'")
        End Try
    End Sub

    ' Unplanned result: the screen loads its lists on opening, a finish goods row and a remaining coil
    ' appended through the grids' navigators get new pack numbers, saving makes them and a defect pack from the coil and flags
    ' the job unplanned, its labels preview; cancel undoes it.
    <Fact>
    Public Sub CSCTR_UNP2_SaveFreePackAsUnplanned_CancelUndoesIt()
        UseDatabase()
        MakeCuttingJob()
        ClearMessages()
        Dim f = OpenFromMenu(Of FenvoRix.CSCTR_UNP2)("NavCSCTR_UNP2")
        Try
            Assert.Contains("T05C", Ui.Get(Function() DirectCast(Member(f, "ResCustCode_MAT"), DevExpress.XtraEditors.Repository.RepositoryItemComboBox).Items.Cast(Of Object).Select(Function(o) o.ToString).ToList()))
            Ui.Run(Sub() ScanUnplannedCoil(f))
            ' The job shows its inspection page; the selected page still shows its grids.
            Assert.True(Ui.Get(Function() DirectCast(Find(f, "XtraTabControl1"), DevExpress.XtraTab.XtraTabControl).SelectedTabPage.Visible))
            Assert.True(Ui.Get(Function() Find(f, "GridControl_FG").Visible))
            ClearMessages()
            Ui.Run(Sub()
                       AppendRow(f, "GridControl_FG", "CUST_CODE", "T05C", "PART_CODE", "T05PART", "CUST_PO_NO", "T05CPO", "SIZE", "1.0X100X200",
                                 "ACTUAL_PC", 3, "ACTUAL_WT", 300, "ST_AREA", "T05A", "TOTAL_QTY", 3, "TOTAL_WT", 300)
                       ' The coil that remains (its pack number is given on the new row) and a defect pack.
                       AppendRow(f, "GridControl_MAT", "CUST_CODE", "T05C", "SIZE", "1.0X100XCOIL", "QTY", 1, "WT", 60, "ST_AREA", "T05A")
                       AppendRow(f, "GridControl_DEF", "PACK_NO", "T05D1", "CUST_CODE", "T05C", "SIZE", "1.0X100X200", "ACTUAL_PC", 1, "ACTUAL_WT", 30, "ST_AREA", "T05A")
                       Find(f, "TbxScrap").Text = "SCRT050001-1"
                       Find(f, "TbxScrapWg").Text = "10"
                       Click(f, "BtnSave")
                   End Sub)
            Assert.Contains("Data Save Completed.", Messages())
            Assert.Equal(300D, CDec(Sql("SELECT SUM(IN_WT) FROM CS_FINISH_GOODS WHERE ORDER_SHEET_NO = '" & OS & "' AND JOB_NO = '1' AND IN_TYPE = 'UNP_FG'")))
            Assert.Equal(60D, CDec(Sql("SELECT SUM(IN_WT) FROM CS_FINISH_GOODS WHERE ORDER_SHEET_NO = '" & OS & "' AND JOB_NO = '1' AND IN_TYPE = 'UNP_MAT' AND PACK_NO LIKE 'P%'")))
            Assert.Equal("01C3", Sql("SELECT WH_CODE FROM CS_FINISH_GOODS WHERE PACK_NO = 'T05D1' AND IN_WT = 30"))
            Assert.Equal("*", Sql("SELECT UNPLANNED_FLAG FROM CS_CUTTING_ORDER WHERE ORDER_SHEET_NO = '" & OS & "' AND JOB_NO = '1'"))
            Assert.Equal(600D, CDec(Sql("SELECT REMAIN_WT FROM CS_MOTHER_COIL WHERE MAT_NO = 'T05MC1'")))
            Assert.Equal(4, CInt(Sql("SELECT USE_QTY FROM CS_CUTTING_ORDER WHERE ORDER_SHEET_NO = '" & OS & "' AND JOB_NO = '1' AND USE_WT = 400")))
            Assert.Equal("16", Sql("SELECT IN_TYPE FROM CS_FINISH_GOODS WHERE PACK_NO = 'SCRT050001-1' AND IN_WT = 10"))

            ' Its labels: pack label 2D (all three packs), coil label (the coil that remains), scrap and scrap return.
            Assert.Equal("300,60,30", String.Join(",", PreviewRows(f, "BtnPreview1").Rows.Cast(Of DataRow).Select(Function(x) CDec(x("REMAIN_WT")).ToString("0"))))
            Dim coil = Sql("SELECT PACK_NO FROM CS_FINISH_GOODS WHERE ORDER_SHEET_NO = '" & OS & "' AND IN_TYPE = 'UNP_MAT'").ToString
            Assert.Equal(coil, PreviewRows(f, "BtnPreview3MC").Rows.Cast(Of DataRow).Single()("PACK_NO").ToString)
            PreviewRows(f, "BtnPrintCoilLabel2D")
            Assert.Equal("SCRT050001-1", PreviewRows(f, "BtnPreview4MC").Rows(0)("ORDER_SHEET_NO").ToString)
            Assert.Equal("RTNT050001-1", PreviewRows(f, "BtnPreview5MC").Rows(0)("ORDER_SHEET_NO").ToString)

            Ui.MessageAnswer = DialogResult.Yes
            Ui.Run(Sub() Click(f, "BtnCancel"))
            Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM CS_FINISH_GOODS WHERE ORDER_SHEET_NO = '" & OS & "' AND (IN_FLAG = '*' OR PACK_NO = 'T05D1' OR IN_TYPE = 'UNP_MAT')")))
            Assert.Equal(1000D, CDec(Sql("SELECT REMAIN_WT FROM CS_MOTHER_COIL WHERE MAT_NO = 'T05MC1'")))
        Finally
            Ui.MessageAnswer = DialogResult.OK
            Ui.Run(Sub() f.Close())
            RemoveRows()
        End Try
    End Sub

    ' Unplanned result: the coils given in a finish goods pack and in the coil that remains are saved,
    ' each with its own number and weight.
    <Fact>
    Public Sub CSCTR_UNP2_CoilsOfPacksSaved()
        UseDatabase()
        MakeCuttingJob()
        ClearMessages()
        Dim f = OpenFromMenu(Of FenvoRix.CSCTR_UNP2)("NavCSCTR_UNP2")
        Try
            Ui.Run(Sub() ScanUnplannedCoil(f))
            ClearMessages()
            Ui.Run(Sub()
                       AppendRow(f, "GridControl_FG", "CUST_CODE", "T05C", "PART_CODE", "T05PART", "CUST_PO_NO", "T05CPO", "SIZE", "1.0X100XCOIL",
                                 "ACTUAL_PC", 2, "ACTUAL_WT", 300, "ST_AREA", "T05A", "TOTAL_QTY", 2, "TOTAL_WT", 300)
                       AppendRow(f, "GridControl_MAT", "CUST_CODE", "T05C", "SIZE", "1.0X100XCOIL", "QTY", 2, "WT", 60, "ST_AREA", "T05A")
                       Dim fg = DirectCast(Member(f, "DataTable_FG"), DataTable).Rows(0)("PACK_NO")
                       Dim remain = DirectCast(Member(f, "DataTable_RemainMat"), DataTable).Rows(0)("PALLETE_NO")
                       For Each c In {New Object() {"DataTable2", fg, "T05G1", 100}, New Object() {"DataTable2", fg, "T05G2", 200},
                                      New Object() {"DataTable1", remain, "T05K1", 25}, New Object() {"DataTable1", remain, "T05K2", 35}}
                           Dim coils = DirectCast(Member(f, CStr(c(0))), DataTable)
                           Dim cr = coils.NewRow()
                           cr("PACK_NO") = c(1) : cr("COIL_NO") = c(2) : cr("SIZE") = "1.0X100XCOIL" : cr("COIL_QTY") = 1 : cr("COIL_WT") = c(3)
                           coils.Rows.Add(cr)
                       Next
                       Find(f, "TbxScrap").Text = "SCRT050001-1"
                       Find(f, "TbxScrapWg").Text = "10"
                       Click(f, "BtnSave")
                   End Sub)
            Assert.Contains("Data Save Completed.", Messages())
            Assert.Equal(4, CInt(Sql("SELECT COUNT(*) FROM CS_COIL_DETAIL WHERE COIL_NO LIKE 'T05%'")))
            For Each c In {New Object() {"T05G1", 100D}, New Object() {"T05G2", 200D}, New Object() {"T05K1", 25D}, New Object() {"T05K2", 35D}}
                Assert.Equal(CDec(c(1)), CDec(Sql("SELECT WT FROM CS_COIL_DETAIL WHERE COIL_NO = '" & CStr(c(0)) & "'")))
            Next
        Finally
            Ui.Run(Sub() f.Close())
            RemoveRows()
        End Try
    End Sub

    ' Machine check and knife setting of a job: the measured material and each knife row are kept;
    ' an incomplete knife row is refused first.
    <Fact>
    Public Sub CSCTR2_MachineAndKnifeCheckSaved()
        UseDatabase()
        MakeCuttingJob()
        Dim f = OpenCuttingJob()
        Try
            ClearMessages()
            Ui.Run(Sub()
                       Find(f, "TbxCheckWT").Text = "1000"
                       ' A value typed over: the first key of ".99" is not yet a number.
                       Find(f, "TbxCheckT1").Focus()
                       Find(f, "TbxCheckT1").Text = "1.1"
                       Find(f, "TbxCheckT1").Text = "."
                       Find(f, "TbxCheckT1").Text = "1.01"
                       Find(f, "TbxCheckWidth").Text = "100"
                       Dim knife = DirectCast(Member(f, "DTKnifeSetting"), DataTable)
                       Dim r = knife.NewRow()
                       r("THICK") = 1 : r("WIDTH") = 100 : r("KNIFE_SIZE") = "K100" : r("SIZE_PLUS") = 0.1 : r("SIZE_MINUS") = 0.1
                       r("CLEARANCE_CENTER") = "0.05" : r("CLEARANCE_SIDE") = "0.05" : r("PROCESS") = "1" : r("KNIFE_SET") = "A"
                       knife.Rows.Add(r)
                       ShowTabOf(Find(f, "BtnChkMCSave"))
                       Click(f, "BtnChkMCSave")
                   End Sub)
            ' A knife row without its finger is refused, and nothing is saved.
            Assert.Equal("Please complete Knife Setting before Save.", Messages())
            Assert.Equal(0.01D, CDec(Ui.Get(Function() Find(f, "tbxChkT1").Text)))
            Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM CS_CHECK_MC WHERE MAT_NO = 'T05MC1'")))
            ClearMessages()
            Ui.Run(Sub()
                       DirectCast(Member(f, "DTKnifeSetting"), DataTable).Rows(0)("FINGER") = "F1"
                       Click(f, "BtnChkMCSave")
                   End Sub)
            Assert.Contains("Check MC Data Save Completed.", Messages())
            Assert.Contains("Knife Setting Data Save Completed.", Messages())
            Assert.Equal(1.01D, CDec(Sql("SELECT T1 FROM CS_CHECK_MC WHERE MAT_NO = 'T05MC1'")))
            Assert.Equal("K100", Sql("SELECT KNIFE_SIZE FROM CS_KNIFE_SETTING WHERE ORDER_SHEET_NO = '" & OS & "' AND JOB_NO = '1' AND KNIFE_SET = 'A'"))
        Finally
            Ui.Run(Sub() f.Close())
            RemoveRows()
        End Try
    End Sub

    ' Special result: packs entered freely for a mother coil (one changed in the grid) become finish
    ' goods, and the coil is used.
    <Fact>
    Public Sub CSCTR_S_SavePacksOfCoil()
        UseDatabase()
        MakeCuttingJob()
        ClearMessages()
        Dim f = OpenFromMenu(Of FenvoRix.CSCTR_S)("NavCSCTRS")
        Try
            Ui.Run(Sub()
                       Find(f, "TbxOrderSheetNo").Text = OS
                       Find(f, "TbxMatNo").Text = "T05MC1"
                       Leave(Find(f, "TbxMatNo"))
                       Find(f, "TbxUseQty").Text = "2"
                       Find(f, "TbxUseWt").Text = "200"
                       Find(f, "TbxCutDate").Text = "02/05/2031"
                       ' Two packs are entered in the pack fields and added; the coil's spec is already filled in.
                       For Each p In {"T05S1", "T05S2"}
                           Find(f, "GTbxPackNo").Text = p
                           Find(f, "GTbxMatCode").Text = "T05M"
                           Find(f, "GTbxSize").Text = "1.0X100X200"
                           Find(f, "GTbxPartCode").Text = "T05PART"
                           Find(f, "GTbxQty").Text = "1"
                           Find(f, "GTbxWt").Text = "95"
                           Find(f, "GTbxSTArea").Text = "T05A"
                           Click(f, "BtnAdd")
                       Next
                       ' The first pack is chosen in the grid and given 105 kg.
                       Dim rows = Descendants(Find(f, "GridControl1")).OfType(Of DataGridView)().First()
                       rows.Focus()
                       GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(rows, {EventArgs.Empty})
                       Find(f, "GTbxWt").Text = "105"
                       Click(f, "BtnUpdateRow")
                       Click(f, "BtnSave")
                   End Sub)
            Assert.Contains("Data Save Completed.", Messages())
            Assert.Equal(200D, CDec(Sql("SELECT SUM(IN_WT) FROM CS_FINISH_GOODS WHERE PACK_NO IN ('T05S1', 'T05S2') AND MAT_NO = 'T05MC1' AND ST_AREA = 'T05A'")))
            Assert.Equal(105D, CDec(Sql("SELECT IN_WT FROM CS_FINISH_GOODS WHERE PACK_NO = 'T05S1'")))
            Assert.Equal(800D, CDec(Sql("SELECT REMAIN_WT FROM CS_MOTHER_COIL WHERE MAT_NO = 'T05MC1'")))
        Finally
            Ui.Run(Sub() f.Close())
            RemoveRows()
        End Try
    End Sub

    ' Inspection sheet of a cut job: after the machine check, one row a planned pack is offered,
    ' saved with its readings and viewed.
    <Fact>
    Public Sub CSCTR2_InspectionSheetSaved()
        UseDatabase()
        MakeCuttingJob()
        Dim f = OpenCuttingJob()
        Try
            Dim sheet = DirectCast(Member(f, "DataTable5"), DataTable)
            Assert.Equal(2, Ui.Get(Function() sheet.Rows.Count))
            ClearMessages()
            Ui.Run(Sub()
                       ' The machine check comes first; it opens the inspection pages.
                       ShowTabOf(Find(f, "BtnChkMCSave"))
                       Click(f, "BtnChkMCSave")
                       ' Back in the job box and out again: the job reloads with its machine check done.
                       Leave(Find(f, "CboJobNo"))
                       sheet.Rows(0)("T1") = 1.01
                       ShowTabOf(Find(f, "BtnSaveInspectionSheet"))
                       Click(f, "BtnSaveInspectionSheet")
                   End Sub)
            Assert.Contains("Inspection Save Completed.", Messages())
            Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM CS_PLANNING_MESUREMENT WHERE ORDER_SHEET_NO = '" & OS & "' AND JOB_NO = '1'")))
            Assert.Equal(1.01D, CDec(Sql("SELECT T1 FROM CS_PLANNING_MESUREMENT WHERE ORDER_SHEET_NO = '" & OS & "' AND PACK_NO = 'T05P1'")))

            ' The saved sheet is viewed (CSRM57, the sheet of a cut job).
            ClearMessages()
            Ui.Run(Sub()
                       ShowTabOf(Find(f, "BtnViewInspectionSheet"))
                       Click(f, "BtnViewInspectionSheet")
                   End Sub)
            Assert.Equal("", Messages())
            Dim viewer = Ui.Get(Function() Member(Member(f, "ReportViewerMini1"), "CrystalReportViewer1"))
            Assert.IsType(Of FenvoRix.CSRM57_Report)(Ui.Get(Function() CallByName(viewer, "ReportSource", CallType.Get)))
        Finally
            Ui.Run(Sub() f.Close())
            RemoveRows()
        End Try
    End Sub

    ' The older unplanned result screen fills its lists on opening and gives its menu link back on closing.
    <Fact>
    Public Sub CSCTR_UNP_LoadsListsAndClosingGivesLinkBack()
        UseDatabase()
        MakeCuttingJob()
        Dim f = OpenFromMenu(Of FenvoRix.CSCTR_UNP)("NavCSCTR_UNP")
        Try
            Assert.Contains("T05A", Ui.Get(Function() DirectCast(Member(f, "ResSTArea_FG"), DevExpress.XtraEditors.Repository.RepositoryItemComboBox).Items.Cast(Of Object).Select(Function(o) o.ToString).ToList()))
            Dim nav = Ui.Get(Function() DirectCast(Member(Ui.DefaultForm(Of FenvoRix.MainMenu1)(), "NavCSCTR_UNP"), NavBarItem))
            Assert.False(Ui.Get(Function() nav.Enabled))
            Ui.Run(Sub() f.Close())
            Assert.True(Ui.Get(Function() nav.Enabled))
        Finally
            Ui.Run(Sub() If Not f.IsDisposed Then f.Close())
            RemoveRows()
        End Try
    End Sub

    ' The older cutting result: the cutting order makes its planned packs (a finish goods pack, and the
    ' order sheet's temp material), the screen lists them with the planned weights, saving receives them
    ' as produced and uses the coil, the pack labels print, and cancel puts coil and planned pack back.
    <Fact>
    Public Sub CSCTR_SavePlannedPacks_PrintLabels_CancelGivesBack()
        UseDatabase()
        MakeCuttingJob()
        Sql("DELETE FROM CS_CUTTING_ORDER_ITEM WHERE ORDER_SHEET_NO = '" & OS & "'")
        Sql("INSERT INTO CS_TEMP_MATERIAL (TEMP_MAT_NO, ORDER_SHEET_NO, JOB_NO, MAT_NO, MAT_CODE, MAT_SPEC, SIZE, CUST_CODE, IN_QTY, IN_WT, REMAIN_QTY, REMAIN_WT) " &
            "VALUES ('T05TM2', '" & OS & "', '1', 'T05MC1', 'T05M', 'T05SPEC', '1.0X100X200', 'T05C', 2, 100, 2, 100)")
        For Each p In {"T05P1", "T05TM2"}
            Proc("CS_CUTTING_ORDER_DETAIL", "@p_ORDER_SHEET_NO", OS, "@p_JOB_NO", "1", "@p_DATE", DateTime.Today, "@p_PALLETE_NO", "T05MC1",
                 "@p_ITEM", If(p = "T05P1", "1", "2"), "@p_PACK_NO", p, "@p_RESULT_TYPE", "CFG", "@p_CUST_PO_NO", "T05CPO", "@p_PART_CODE", "T05PART",
                 "@p_SIZE", "1.0X100X200", "@p_QTY", "2", "@p_PC_WT", "50", "@p_WT", "100", "@p_USER_ID", "T05USER")
        Next
        Assert.Equal(100D, CDec(Sql("SELECT REMAIN_WT FROM CS_FINISH_GOODS WHERE PACK_NO = 'T05P1' AND IN_FLAG IS NULL")))
        ClearMessages()
        Dim f = OpenFromMenu(Of FenvoRix.CSCTR)("NavCSCTR")
        Try
            Ui.Run(Sub() TypeJob(f, "1", "GridControl2"))
            Dim dt = DirectCast(Member(f, "DataTable_Packing"), DataTable)
            Assert.Equal({"T05P1", "T05TM2"}, Ui.Get(Function() dt.Rows.Cast(Of DataRow).Select(Function(r) r("PACK_NO").ToString).OrderBy(Function(x) x).ToArray()))
            Ui.Run(Sub()
                       For Each r As DataRow In dt.Rows
                           r("ST_AREA") = "T05A"
                           r("ACTUAL_WT") = 95
                       Next
                       Click(f, "BtnSave")
                   End Sub)
            Assert.Contains("Data Save Completed.", Messages())
            Assert.Equal("*", Sql("SELECT IN_FLAG FROM CS_CUTTING_ORDER WHERE ORDER_SHEET_NO = '" & OS & "' AND JOB_NO = '1'"))
            Assert.Equal(95D, CDec(Sql("SELECT REMAIN_WT FROM CS_FINISH_GOODS WHERE PACK_NO = 'T05P1' AND IN_FLAG = '*' AND ST_AREA = 'T05A'")))
            Assert.Equal(95D, CDec(Sql("SELECT REMAIN_WT FROM CS_TEMP_MATERIAL WHERE TEMP_MAT_NO = 'T05TM2'")))
            Assert.Equal(600D, CDec(Sql("SELECT REMAIN_WT FROM CS_MOTHER_COIL WHERE MAT_NO = 'T05MC1'")))

            Dim labels = PreviewRows(f, "BtnPreview1")
            Assert.Equal("00020095000T05P1", labels.Rows.Cast(Of DataRow).Single()("BARCODE").ToString)
            Assert.Equal(1, PreviewRows(f, "BtnPreviewLabelA4").Rows.Count)

            Ui.MessageAnswer = DialogResult.Yes
            ClearMessages()
            Ui.Run(Sub() Click(f, "BtnCancel"))
            Assert.Contains("Data Cancelled.", Messages())
            Assert.Equal(1000D, CDec(Sql("SELECT REMAIN_WT FROM CS_MOTHER_COIL WHERE MAT_NO = 'T05MC1'")))
            Assert.Equal(100D, CDec(Sql("SELECT REMAIN_WT FROM CS_FINISH_GOODS WHERE PACK_NO = 'T05P1' AND IN_FLAG IS NULL")))
            Assert.Equal(DBNull.Value, Sql("SELECT IN_FLAG FROM CS_CUTTING_ORDER WHERE ORDER_SHEET_NO = '" & OS & "' AND JOB_NO = '1'"))
        Finally
            Ui.MessageAnswer = DialogResult.OK
            Ui.Run(Sub() f.Close())
            RemoveRows()
        End Try
    End Sub

    ' The older packing result: the packing order makes its two planned packs, the screen lists them,
    ' saving receives them and uses the coil, the pack labels print, and cancel gives the coil back.
    <Fact>
    Public Sub CSPAR_SavePlannedPacks_PrintLabels_CancelGivesBack()
        UseDatabase()
        MakePackingOrder()
        ClearMessages()
        Dim f = OpenFromMenu(Of FenvoRix.CSPAR)("NavCSPAR")
        Try
            Ui.Run(Sub() TypeJob(f, "2", "GridControl1"))
            Dim dt = DirectCast(Member(f, "DataTable1"), DataTable)
            Assert.Equal(400D, Ui.Get(Function() dt.Rows.Cast(Of DataRow).Sum(Function(r) CDec(r("ACTUAL_WT")))))
            Ui.Run(Sub()
                       For Each r As DataRow In dt.Rows
                           r("ST_AREA") = "T05A"
                           r("ACTUAL_WT") = 198
                       Next
                       Click(f, "BtnSave")
                   End Sub)
            Assert.Contains("Data Save Completed.", Messages())
            Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM CS_FINISH_GOODS WHERE ORDER_SHEET_NO = '" & OS & "' AND JOB_NO = '2' AND IN_FLAG = '*' AND REMAIN_WT = 198")))
            Assert.Equal(600D, CDec(Sql("SELECT REMAIN_WT FROM CS_MOTHER_COIL WHERE MAT_NO = 'T05MC1'")))

            Assert.Equal({"T05Q1", "T05Q2"}, PreviewRows(f, "BtnPreview1").Rows.Cast(Of DataRow).Select(Function(r) r("PACK_NO").ToString).ToArray())
            Assert.Equal(2, PreviewRows(f, "BtnPreview1A4").Rows.Count)

            Ui.MessageAnswer = DialogResult.Yes
            ClearMessages()
            Ui.Run(Sub() Click(f, "BtnCancel"))
            Assert.Contains("Data Cancelled.", Messages())
            Assert.Equal(1000D, CDec(Sql("SELECT REMAIN_WT FROM CS_MOTHER_COIL WHERE MAT_NO = 'T05MC1'")))
            Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM CS_FINISH_GOODS WHERE ORDER_SHEET_NO = '" & OS & "' AND JOB_NO = '2' AND IN_FLAG = '*'")))
        Finally
            Ui.MessageAnswer = DialogResult.OK
            Ui.Run(Sub() f.Close())
            RemoveRows()
        End Try
    End Sub

    ' Cutting result with a short pack: Make Defect turns the missing piece into a defect pack, top and
    ' end pieces and the scrap returned are kept as packs of their own, and the job's labels (pack A4
    ' and 2D, temp material, temp F/G, coil, scrap and scrap-return) preview its rows.
    <Fact>
    Public Sub CSCTR2_DefectTopEndSaved_LabelVariantsPreviewTheJob()
        UseDatabase()
        MakeCuttingJob()
        Dim f = OpenCuttingJob()
        Try
            Dim dt = DirectCast(Member(f, "DataTable1"), DataTable)
            ' A shortfall of both pieces of T05P1 gives one defect row of 2 pieces and their 100 kg.
            Ui.Run(Sub()
                       For Each r As DataRow In dt.Rows
                           r("TOTAL_QTY") = If(r("PACK_NO").ToString = "T05P1", 0, 2)
                       Next
                       Click(f, "BtnMakeDefect")
                   End Sub)
            Assert.Equal({"2/100"}, Ui.Get(Function() DirectCast(Member(f, "DataTable_Defect"), DataTable).Rows.Cast(Of DataRow)().Select(Function(r) r("QTY").ToString & "/" & Val(r("WT").ToString)).ToArray()))
            ClearMessages()
            Ui.Run(Sub()
                       For Each r As DataRow In dt.Rows
                           r("ST_AREA") = "T05A"
                           r("TOTAL_QTY") = If(r("PACK_NO").ToString = "T05P1", 1, 2)
                           r("TOTAL_WT") = If(r("PACK_NO").ToString = "T05P1", 50, 95)
                       Next
                       Click(f, "BtnMakeDefect")
                       Find(f, "TbxTopEndKG").Text = "5"
                       Find(f, "TbxTopWt").Text = "3"
                       Find(f, "TbxEndWt").Text = "2"
                       Find(f, "TbxScrapKGs").Text = "5"
                       Find(f, "TbxScrapWg").Text = "10"
                       DirectCast(Find(f, "ChkScrapReturn"), DevExpress.XtraEditors.CheckEdit).Checked = True
                       Find(f, "TbxScrapReturnQty").Text = "1"
                       Find(f, "TbxScrapReturnWg").Text = "4"
                       Click(f, "BtnSave")
                   End Sub)
            Assert.Contains("Data Save Completed.", Messages())
            Assert.Equal(4D, CDec(Sql("SELECT IN_WT FROM CS_FINISH_GOODS WHERE PACK_NO = 'RTNT050001-1'")))
            Assert.Equal(50D, CDec(Sql("SELECT IN_WT FROM CS_FINISH_GOODS WHERE PACK_NO = 'OST050001-101' AND COIL_NO = 'T05P1' AND WH_CODE = '01C3'")))
            Assert.Equal(3D, CDec(Sql("SELECT IN_WT FROM CS_FINISH_GOODS WHERE PACK_NO = 'TSCRT050001-1'")))
            Assert.Equal(2D, CDec(Sql("SELECT IN_WT FROM CS_FINISH_GOODS WHERE PACK_NO = 'ESCRT050001-1'")))
            Assert.Equal(5D, CDec(Sql("SELECT TTOPEND_WT FROM CS_CUTTING_ORDER WHERE ORDER_SHEET_NO = '" & OS & "' AND JOB_NO = '1'")))

            ' Finish goods of the job: the pack, the defect, the scrap, top and end pieces; the temp F/G
            ' labels and the pack labels leave out the scrap pieces (IN_TYPE 16).
            Assert.Equal(2, PreviewRows(f, "BtnPreviewLabelA4").Rows.Count)
            Assert.Equal(2, PreviewRows(f, "BtnPreview1").Rows.Count)
            Assert.Equal(2, PreviewRows(f, "BtnPreview2MC").Rows.Count)
            Assert.Equal(2, PreviewRows(f, "BtnPreview2A4").Rows.Count)
            Assert.Equal("T05TM2", PreviewRows(f, "BtnPreview1MC").Rows.Cast(Of DataRow).Single()("TEMP_MAT_NO").ToString)
            Assert.Equal("T05TM2", PreviewRows(f, "BtnPreview1A4").Rows.Cast(Of DataRow).Single()("TEMP_MAT_NO").ToString)
            Assert.Equal("SCRT050001-1", PreviewRows(f, "BtnPreview4MC").Rows(0)("ORDER_SHEET_NO").ToString)
            Assert.Equal("RTNT050001-1", PreviewRows(f, "BtnPreview5MC").Rows(0)("ORDER_SHEET_NO").ToString)
            PreviewRows(f, "BtnPreview3MC")
            PreviewRows(f, "SimpleButton1")
        Finally
            Ui.Run(Sub() f.Close())
            RemoveRows()
        End Try
    End Sub

    ' Older cutting result with a short pack: a pack given its weight but no quantity is refused first;
    ' Make Defect makes the defect pack, the scrap piece is kept, and picking the defect moves part of
    ' its weight to the scrap (the two must add up as before).
    <Fact>
    Public Sub CSCTR_DefectSaved_ItsWeightMovedToScrap()
        UseDatabase()
        MakeCuttingJob()
        Sql("DELETE FROM CS_CUTTING_ORDER_ITEM WHERE ORDER_SHEET_NO = '" & OS & "'")
        Proc("CS_CUTTING_ORDER_DETAIL", "@p_ORDER_SHEET_NO", OS, "@p_JOB_NO", "1", "@p_DATE", DateTime.Today, "@p_PALLETE_NO", "T05MC1",
             "@p_ITEM", "1", "@p_PACK_NO", "T05P1", "@p_RESULT_TYPE", "CFG", "@p_CUST_PO_NO", "T05CPO", "@p_PART_CODE", "T05PART",
             "@p_SIZE", "1.0X100X200", "@p_QTY", "2", "@p_PC_WT", "50", "@p_WT", "100", "@p_USER_ID", "T05USER")
        ClearMessages()
        Dim f = OpenFromMenu(Of FenvoRix.CSCTR)("NavCSCTR")
        Dim twoShort As String = Nothing
        Try
            Ui.Run(Sub()
                       TypeJob(f, "1", "GridControl2")
                       Dim r = DirectCast(Member(f, "DataTable_Packing"), DataTable).Rows(0)
                       r("ST_AREA") = "T05A" : r("ACTUAL_PC") = DBNull.Value : r("ACTUAL_WT") = 50
                       Click(f, "BtnSave")
                       r("ACTUAL_PC") = 0
                       Click(f, "BtnMakeDefect")
                       Dim defect = DirectCast(Member(f, "DataTable_Defect"), DataTable).Rows(0)
                       twoShort = defect("QTY").ToString & "/" & Val(defect("WT").ToString)
                       r("ACTUAL_PC") = 1
                       Click(f, "BtnMakeDefect")
                       Find(f, "TbxScrap").Text = "SCRT050001-1"
                       Find(f, "TbxScrapWg").Text = "10"
                       Find(f, "TbxScrapKGs").Text = "5"
                       Click(f, "BtnSave")
                   End Sub)
            Assert.StartsWith("Qty can not be zero.|", Messages())
            ' Both pieces short: one defect row of 2 pieces and their 100 kg.
            Assert.Equal("2/100", twoShort)
            Assert.Contains("Data Save Completed.", Messages())
            Assert.Equal(50D, CDec(Sql("SELECT IN_WT FROM CS_FINISH_GOODS WHERE PACK_NO = 'OST050001-101' AND WH_CODE = '01C3'")))
            Assert.Equal(10D, CDec(Sql("SELECT IN_WT FROM CS_FINISH_GOODS WHERE PACK_NO = 'SCRT050001-1'")))
            ' The job's scrap is scrap kg, top end and scrap piece added up: 5 + 0 + 10.
            Assert.Equal(15D, CDec(Sql("SELECT TSCRAP_WT FROM CS_CUTTING_ORDER WHERE ORDER_SHEET_NO = '" & OS & "' AND JOB_NO = '1'")))

            ClearMessages()
            Ui.Run(Sub()
                       Dim grid = Find(f, "GridControl1")
                       ShowTabOf(grid)
                       Dim rows = Descendants(grid).OfType(Of DataGridView)().First()
                       rows.Focus()
                       GetType(Control).GetMethod("OnClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(rows, {EventArgs.Empty})
                       Find(f, "TbxDefectWT").Text = "40"
                       Find(f, "TbxScrapWT").Text = "15"
                       Click(f, "BtnSaveDefectWT")
                   End Sub)
            Assert.Contains("Data Save Completed.", Messages())
            Assert.Equal(40D, CDec(Sql("SELECT IN_WT FROM CS_FINISH_GOODS WHERE PACK_NO = 'OST050001-101'")))
            Assert.Equal(20D, CDec(Sql("SELECT IN_WT FROM CS_FINISH_GOODS WHERE PACK_NO = 'SCRT050001-1'")))
            Assert.Equal(15D, CDec(Sql("SELECT SCRAP_KG FROM CS_CUTTING_ORDER WHERE ORDER_SHEET_NO = '" & OS & "' AND JOB_NO = '1'")))
        Finally
            Ui.Run(Sub() f.Close())
            RemoveRows()
        End Try
    End Sub

    ' Packing job 2 with its packing order of two planned packs T05Q1, T05Q2 (2 pcs / 200 kg each).
    Private Shared Sub MakePackingOrder()
        MakePackingJob()
        Proc("CS_PACKING_ORDER_HEADER", "@p_ORDER_SHEET_NO", OS, "@p_JOB_NO", "2", "@p_DATE", DBNull.Value, "@p_PALLETE_NO", "T05MC1", "@p_SPLIT_PACK", 2, "@p_USER_ID", "T05USER")
        For Each p In {"T05Q1", "T05Q2"}
            Proc("CS_PACKING_ORDER_DETAIL", "@p_ORDER_SHEET_NO", OS, "@p_JOB_NO", "2", "@p_DATE", DBNull.Value, "@p_PALLETE_NO", "T05MC1",
                 "@p_ITEM", p.Substring(4), "@p_PACK_NO", p, "@p_SPLIT_QTY", "2", "@p_SPLIT_WT", "200", "@p_CUST_PO_NO", "T05CPO", "@p_USER_ID", "T05USER")
        Next
    End Sub

    ' Packing result with a short pack: Make Defect turns the missing piece into a defect pack (01C3),
    ' and the job's labels (pack 2D and A4, temp F/G, coil labels) preview its packs.
    <Fact>
    Public Sub CSPAR2_DefectSaved_LabelVariantsPreviewTheJob()
        UseDatabase()
        MakePackingOrder()
        ClearMessages()
        Dim f = OpenFromMenu(Of FenvoRix.CSPAR2)("NavCSPAR2")
        Try
            Ui.Run(Sub()
                       Find(f, "TbxOrderSheetNo").Text = OS
                       Enter(Find(f, "TbxOrderSheetNo"))
                       Find(f, "CboJobNo").Text = "2"
                   End Sub)
            Ui.Run(Sub() Find(f, "GridControl1").Focus())
            Dim dt = DirectCast(Member(f, "DataTable1"), DataTable)
            Ui.Run(Sub()
                       For Each r As DataRow In dt.Rows
                           r("ST_AREA") = "T05A"
                           r("TOTAL_QTY") = If(r("PACK_NO").ToString = "T05Q1", 1, 2)
                           r("TOTAL_WT") = If(r("PACK_NO").ToString = "T05Q1", 100, 198)
                       Next
                       Click(f, "BtnMakeDefect")
                       Click(f, "BtnSave")
                   End Sub)
            Assert.Contains("Data Save Completed.", Messages())
            Assert.Equal(1, CInt(Sql("SELECT IN_QTY FROM CS_FINISH_GOODS WHERE PACK_NO = 'OST050001-201' AND COIL_NO = 'T05Q1' AND WH_CODE = '01C3'")))
            Assert.Equal(100D, CDec(Sql("SELECT IN_WT FROM CS_FINISH_GOODS WHERE PACK_NO = 'T05Q1' AND IN_FLAG = '*'")))

            ' Finish goods of the job: the two packs and the defect.
            Assert.Equal(3, PreviewRows(f, "BtnPreview1").Rows.Count)
            Assert.Equal(3, PreviewRows(f, "BtnPreview1A4").Rows.Count)
            Assert.Equal(3, PreviewRows(f, "BtnPreview2MC").Rows.Count)
            Assert.Equal(3, PreviewRows(f, "BtnPreview2A4").Rows.Count)
            PreviewRows(f, "BtnPreview3MC")
            PreviewRows(f, "SimpleButton1")
            PreviewRows(f, "BtnPrintCoilLabel2D")
        Finally
            Ui.Run(Sub() f.Close())
            RemoveRows()
        End Try
    End Sub

    ' Packing result of a coil job whose two packs hold two coils each, one coil still without weight:
    ' the job loads, and each pack's coil detail closes its run with the weight.
    <Fact>
    Public Sub CSPAR2_CoilDetailOfEachPackClosesWithItsWeight()
        UseDatabase()
        MakePackingOrder()
        Sql("INSERT INTO CS_COIL_DETAIL (PACK_NO, COIL_NO, SIZE, QTY, WT) VALUES ('T05Q1', 'T05Q1-1', '1.0X100XCOIL', 1, 100), " &
            "('T05Q1', 'T05Q1-2', '1.0X100XCOIL', 1, 100), ('T05Q2', 'T05Q2-1', '1.0X100XCOIL', 1, 100), ('T05Q2', 'T05Q2-2', '1.0X100XCOIL', 1, NULL)")
        ClearMessages()
        Dim f = OpenFromMenu(Of FenvoRix.CSPAR2)("NavCSPAR2")
        Try
            Ui.Run(Sub()
                       Find(f, "TbxOrderSheetNo").Text = OS
                       Enter(Find(f, "TbxOrderSheetNo"))
                       Find(f, "CboJobNo").Text = "2"
                   End Sub)
            Ui.Run(Sub() Find(f, "GridControl1").Focus())
            Assert.Equal("", Messages())
            Dim detail = Ui.Get(Function() DirectCast(Member(f, "DataTable1"), DataTable).Rows.Cast(Of DataRow).ToDictionary(Function(r) r("PACK_NO").ToString, Function(r) r("COIL_DETAIL").ToString))
            Assert.Equal(2, detail.Count)
            Assert.Matches("^T05Q1-1-2 = 100(\.0+)?$", detail("T05Q1"))
            Assert.Contains("T05Q2-2", detail("T05Q2"))
        Finally
            Ui.Run(Sub() f.Close())
            RemoveRows()
        End Try
    End Sub

    ' Packing result of a job whose order sheet holds no used weight: its packs are saved.
    <Fact>
    Public Sub CSPAR2_JobWithoutUsedWeightIsSaved()
        UseDatabase()
        MakePackingOrder()
        Sql("UPDATE CS_ORDER_SHEET SET USE_WT = NULL WHERE ORDER_SHEET_NO = '" & OS & "' AND JOB_NO = '2'")
        ClearMessages()
        Dim f = OpenFromMenu(Of FenvoRix.CSPAR2)("NavCSPAR2")
        Try
            Ui.Run(Sub()
                       Find(f, "TbxOrderSheetNo").Text = OS
                       Enter(Find(f, "TbxOrderSheetNo"))
                       Find(f, "CboJobNo").Text = "2"
                   End Sub)
            Ui.Run(Sub() Find(f, "GridControl1").Focus())
            Dim dt = DirectCast(Member(f, "DataTable1"), DataTable)
            Ui.Run(Sub()
                       For Each r As DataRow In dt.Rows
                           r("ST_AREA") = "T05A"
                           r("TOTAL_QTY") = 2
                           r("TOTAL_WT") = 200
                       Next
                       Click(f, "BtnSave")
                   End Sub)
            Assert.Contains("Data Save Completed.", Messages())
            Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM CS_FINISH_GOODS WHERE ORDER_SHEET_NO = '" & OS & "' AND JOB_NO = '2' AND IN_FLAG = '*'")))
        Finally
            Ui.Run(Sub() f.Close())
            RemoveRows()
        End Try
    End Sub

    ' Packing order: once saved its planned packs print on the temp F/G labels (normal and A4), the
    ' material and coil labels preview, and cancel marks the pack lines cancelled and removes the packs.
    <Fact>
    Public Sub CSPAO_LabelsPreviewPlannedPacks_CancelRemovesThem()
        UseDatabase()
        MakePackingJob()
        ClearMessages()
        Dim f = OpenFromMenu(Of FenvoRix.CSPAO)("NavCSPAO")
        Try
            Ui.Run(Sub()
                       TypeJob(f, "2", "SpnPack")
                       DirectCast(Find(f, "SpnPack"), DevExpress.XtraEditors.SpinEdit).EditValue = 2
                       Click(f, "BtnSetPack")
                       Click(f, "BtnSave")
                   End Sub)
            Assert.Contains("Data Save Completed.", Messages())
            Assert.Equal(2, CInt(Sql("SELECT COUNT(*) FROM CS_FINISH_GOODS WHERE ORDER_SHEET_NO = '" & OS & "' AND JOB_NO = '2' AND IN_FLAG IS NULL AND REMAIN_QTY = 2")))

            Dim labels = PreviewRows(f, "BtnPreview2")
            Assert.Equal(2, labels.Rows.Count)
            Assert.Equal("T05 CUSTOMER", labels.Rows(0)("CUST_NAME").ToString)
            Assert.Equal(2, PreviewRows(f, "BtnPreview2A4").Rows.Count)
            PreviewRows(f, "BtnPreview1")
            PreviewRows(f, "BtnPreview1A4")
            PreviewRows(f, "BtnPreview3")
            PreviewRows(f, "BtnPrintCoilLabel2D")

            Ui.MessageAnswer = DialogResult.Yes
            ClearMessages()
            Ui.Run(Sub() Click(f, "BtnCancel"))
            Assert.Contains("Data Cancelled.", Messages())
            Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM CS_PACKING_ORDER_ITEM WHERE ORDER_SHEET_NO = '" & OS & "' AND CANCEL_FLAG IS NULL")))
            Assert.Equal(0, CInt(Sql("SELECT COUNT(*) FROM CS_FINISH_GOODS WHERE ORDER_SHEET_NO = '" & OS & "'")))
        Finally
            Ui.MessageAnswer = DialogResult.OK
            Ui.Run(Sub() f.Close())
            RemoveRows()
        End Try
    End Sub

    ' The older unplanned result screen lists and prints the pack labels of a job received as unplanned
    ' (its Save and Cancel stay disabled: the source enables them nowhere).
    <Fact>
    Public Sub CSCTR_UNP_PrintsLabelsOfUnplannedResult()
        UseDatabase()
        MakeCuttingJob()
        Proc("CS_CUTTING_RESULT_SPECIAL_HEADER", "@p_ORDER_SHEET_NO", OS, "@p_JOB_NO", "1", "@p_PALLETE_NO", "T05MC1", "@p_MC_CODE", "T05MC",
             "@p_USE_QTY", "4", "@p_USE_WT", "400", "@p_USER_ID", "T05USER")
        For Each wt In {"150", "145"}
            Proc("CS_CUTTING_RESULT_SPECIAL_FG", "@p_ORDER_SHEET_NO", OS, "@p_JOB_NO", "1", "@p_MC_CODE", "T05MC", "@p_PALLETE_NO", "T05MC1",
                 "@p_CUST_CODE", "T05C", "@p_PART_CODE", "T05PART", "@p_CUST_PO_NO", "T05CPO", "@p_SIZE", "1.0X100X200",
                 "@p_ACTUAL_PC", 2, "@p_ACTUAL_WT", wt, "@p_ST_AREA", "T05A", "@p_USER_ID", "T05USER")
        Next
        ClearMessages()
        Dim f = OpenFromMenu(Of FenvoRix.CSCTR_UNP)("NavCSCTR_UNP")
        Try
            Ui.Run(Sub() TypeJob(f, "1", "GridControl_FG"))
            Assert.Equal(2, Ui.Get(Function() DirectCast(Member(f, "DataTable_FG"), DataTable).Rows.Count))
            Dim labels = PreviewRows(f, "BtnPreview1")
            Assert.Equal({145D, 150D}, labels.Rows.Cast(Of DataRow).Select(Function(r) CDec(r("REMAIN_WT"))).OrderBy(Function(x) x).ToArray())
        Finally
            Ui.Run(Sub() f.Close())
            RemoveRows()
        End Try
    End Sub

    ' Special result: an unknown coil is refused, and so is a pack added without its number.
    <Fact>
    Public Sub CSCTR_S_UnknownCoilAndPackWithoutNumberRefused()
        UseDatabase()
        ClearMessages()
        Dim f = OpenFromMenu(Of FenvoRix.CSCTR_S)("NavCSCTRS")
        Try
            Ui.Run(Sub()
                       Find(f, "TbxMatNo").Text = "T05NONE"
                       Leave(Find(f, "TbxMatNo"))
                       Find(f, "GTbxPackNo").Text = ""
                       Click(f, "BtnAdd")
                   End Sub)
            Assert.Contains("This [MAT NO] not Found.", Messages())
            Assert.Contains("Please Fill [Pack No] before Add.", Messages())
            Assert.Equal(0, Ui.Get(Function() DirectCast(Member(f, "DataTable_Packing"), DataTable).Rows.Count))
        Finally
            Ui.Run(Sub() f.Close())
        End Try
    End Sub

    ' Older cutting result: a job whose order has no planned packs is refused.
    <Fact>
    Public Sub CSCTR_JobWithoutPlannedPacksIsRefused()
        UseDatabase()
        MakeCuttingJob()
        Sql("DELETE FROM CS_CUTTING_ORDER_ITEM WHERE ORDER_SHEET_NO = '" & OS & "'")
        ClearMessages()
        Dim f = OpenFromMenu(Of FenvoRix.CSCTR)("NavCSCTR")
        Try
            Ui.Run(Sub()
                       TypeJob(f, "1", "GridControl2")
                       Click(f, "BtnSave")
                   End Sub)
            Assert.Contains("There are no Cutting Order For This Job. Unable to Save Cutting Result.", Messages())
            Assert.Equal(DBNull.Value, Sql("SELECT IN_FLAG FROM CS_CUTTING_ORDER WHERE ORDER_SHEET_NO = '" & OS & "' AND JOB_NO = '1'"))
        Finally
            Ui.Run(Sub() f.Close())
            RemoveRows()
        End Try
    End Sub

    ' Older packing result: saving without a job is refused.
    <Fact>
    Public Sub CSPAR_SaveWithoutJobIsRefused()
        UseDatabase()
        ClearMessages()
        Dim f = OpenFromMenu(Of FenvoRix.CSPAR)("NavCSPAR")
        Try
            Ui.Run(Sub() Click(f, "BtnSave"))
            Assert.Contains("Please Fill [Order Sheet No.] before Save.", Messages())
        Finally
            Ui.Run(Sub() f.Close())
        End Try
    End Sub

    ' Coil inspection of a slit job: after the machine check, picking a cut length offers one row a
    ' planned pack; the readings are saved.
    <Fact>
    Public Sub CSCTR2_CoilInspectionOfSlitJobSaved()
        UseDatabase()
        MakeCuttingJob()
        If CInt(Sql("SELECT COUNT(*) FROM CS_JOB_TYPE WHERE TYPE_ID = '1'")) = 0 Then Sql("INSERT INTO CS_JOB_TYPE (TYPE_ID, JOB_TYPE) VALUES ('1', 'Slit')")
        Sql("UPDATE CS_ORDER_SHEET SET JOB_TYPE = '1' WHERE ORDER_SHEET_NO = '" & OS & "' AND JOB_NO = '1'")
        Dim f = OpenCuttingJob()
        Try
            ClearMessages()
            Ui.Run(Sub()
                       ShowTabOf(Find(f, "BtnChkMCSave"))
                       Click(f, "BtnChkMCSave")
                       Leave(Find(f, "CboJobNo"))
                       ShowTabOf(Find(f, "CboCutL"))
                       Find(f, "CboCutL").Text = "0"
                   End Sub)
            Dim coils = DirectCast(Member(f, "DataTable4"), DataTable)
            Assert.Equal(2, Ui.Get(Function() coils.Rows.Count))
            Ui.Run(Sub()
                       coils.Rows(0)("T1") = 1.02
                       coils.Rows(1)("W1") = 100.1
                       ShowTabOf(Find(f, "BtnSaveInspection"))
                       Click(f, "BtnSaveInspection")
                   End Sub)
            Assert.Contains("Inspection Save Completed.", Messages())
            Assert.Equal(1.02D, CDec(Sql("SELECT T1 FROM CS_PLANNING_MESUREMENT WHERE ORDER_SHEET_NO = '" & OS & "' AND PACK_NO = 'T05P1'")))
            Assert.Equal(100.1D, CDec(Sql("SELECT W1 FROM CS_PLANNING_MESUREMENT WHERE ORDER_SHEET_NO = '" & OS & "' AND PACK_NO = 'T05TM2'")))
        Finally
            Ui.Run(Sub() f.Close())
            RemoveRows()
        End Try
    End Sub

    ' Unplanned result: the inspection sheet of the cut job offers one row a planned pack; it is saved
    ' with its readings and viewed.
    <Fact>
    Public Sub CSCTR_UNP2_InspectionSheetSavedAndViewed()
        UseDatabase()
        MakeCuttingJob()
        ClearMessages()
        Dim f = OpenFromMenu(Of FenvoRix.CSCTR_UNP2)("NavCSCTR_UNP2")
        Try
            Ui.Run(Sub() ScanUnplannedCoil(f))
            Dim sheet = DirectCast(Member(f, "DataTable5"), DataTable)
            Assert.Equal(2, Ui.Get(Function() sheet.Rows.Count))
            ClearMessages()
            Ui.Run(Sub()
                       sheet.Rows(1)("T1") = 0.99
                       ShowTabOf(Find(f, "BtnSaveInspectionSheet"))
                       Click(f, "BtnSaveInspectionSheet")
                   End Sub)
            Assert.Contains("Inspection Save Completed.", Messages())
            Assert.Equal(0.99D, CDec(Sql("SELECT T1 FROM CS_PLANNING_MESUREMENT WHERE ORDER_SHEET_NO = '" & OS & "' AND PACK_NO = 'T05TM2'")))

            ClearMessages()
            Ui.Run(Sub()
                       ShowTabOf(Find(f, "BtnViewInspectionSheet"))
                       Click(f, "BtnViewInspectionSheet")
                   End Sub)
            Assert.Equal("", Messages())
            Dim viewer = Ui.Get(Function() Member(Member(f, "ReportViewerMini2"), "CrystalReportViewer1"))
            Assert.IsType(Of FenvoRix.CSRM57_Report)(Ui.Get(Function() CallByName(viewer, "ReportSource", CallType.Get)))
        Finally
            Ui.Run(Sub() f.Close())
            RemoveRows()
        End Try
    End Sub

    ' Packing result, the job opened by its scanned barcode: a pack without a stock area is refused
    ' before anything is written.
    <Fact>
    Public Sub CSPAR2_PackWithoutStockAreaIsRefused()
        UseDatabase()
        MakePackingOrder()
        ClearMessages()
        Dim f = OpenFromMenu(Of FenvoRix.CSPAR2)("NavCSPAR2")
        Try
            ' A barcode whose job part is not a number opens the order sheet with no job picked.
            Ui.Run(Sub()
                       Find(f, "TbxBarcode").Text = OS & "0A"
                       Enter(Find(f, "TbxBarcode"))
                   End Sub)
            Assert.Equal(OS & "/", Ui.Get(Function() Find(f, "TbxOrderSheetNo").Text & "/" & Find(f, "CboJobNo").Text))
            Ui.Run(Sub()
                       Find(f, "TbxBarcode").Text = OS & "02"
                       Enter(Find(f, "TbxBarcode"))
                   End Sub)
            Ui.Run(Sub() Find(f, "GridControl1").Focus())
            Ui.Run(Sub() Click(f, "BtnSave"))
            Assert.Contains("[STOCK AREA]", Messages())
            Assert.Equal(DBNull.Value, Sql("SELECT IN_FLAG FROM CS_PACKING_ORDER WHERE ORDER_SHEET_NO = '" & OS & "' AND JOB_NO = '2'"))
        Finally
            Ui.Run(Sub() f.Close())
            RemoveRows()
        End Try
    End Sub

    ' Unplanned result: a scrap number that is not the job's is refused before anything is written.
    <Fact>
    Public Sub CSCTR_UNP2_WrongScrapNumberIsRefused()
        UseDatabase()
        MakeCuttingJob()
        ClearMessages()
        Dim f = OpenFromMenu(Of FenvoRix.CSCTR_UNP2)("NavCSCTR_UNP2")
        Try
            Ui.Run(Sub() ScanUnplannedCoil(f))
            ClearMessages()
            Ui.Run(Sub()
                       Find(f, "TbxScrap").Text = "SCRT059999-1"
                       Find(f, "TbxScrapWg").Text = "10"
                       Click(f, "BtnSave")
                   End Sub)
            Assert.Contains("Please Check [Scrap No.] before Save.", Messages())
            Assert.Equal(DBNull.Value, Sql("SELECT IN_FLAG FROM CS_CUTTING_ORDER WHERE ORDER_SHEET_NO = '" & OS & "' AND JOB_NO = '1'"))
        Finally
            Ui.Run(Sub() f.Close())
            RemoveRows()
        End Try
    End Sub

End Class
