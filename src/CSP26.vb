' Enters and shows external-cut processes: a source coil, header details and up to ten pack rows.
' For a new entry, leaving the source coil box looks up an eligible coil and fills the size list.
' Add and Del edit the pack rows in DataTable1, keeping ITEM as 1..n. Save validates and passes
' the rows to a stored procedure that returns the process number. Leaving the process number box
' instead reloads a saved process and its packs. Every query uses the one connection sqlconn,
' which each method opens and closes itself, so calls must not nest while it is open.
Imports System.Data.SqlClient

Public Class CSP26
    ''' <summary>
    ''' Upper limit on pack rows per process. ValidatedSave rejects more rows, and AddData fills
    ''' exactly ten numbered parameter slots with its own loop bound, so changing this value alone
    ''' would not change what AddData sends.
    ''' </summary>
    Private Const MAXITEM = 10

    ' -------------------------------------------------------------------------
    ' FUNCTION : ClearControl
    ' PURPOSE  : Clear all Controls and Add-ing Data
    ' INPUT    : -
    ' RETURN   : -
    ' REMARK   : -
    ' -------------------------------------------------------------------------
    Private Sub ClearControl()

        ' Puts the form back into new-entry state: header fields are blank except the date, which
        ' gets today's date from DateFunction. The pack editor and size list are emptied, the
        ' tables of DataSet1 cleared, Save is labelled ADD and Cancel is off. The process number
        ' box is not touched, which TbxProcessNo_Leave relies on when it calls this before its
        ' lookup.
        TbxDate.Text = DateFunction.THDateNow()
        TbxInvoiceNo.Text = ""
        TbxMakerCode.Text = ""
        TbxMakerName.Text = ""
        TbxSourceCoilNo.Text = ""
        TbxMatCode.Text = ""
        TbxSpec.Text = ""
        TbxSize.Text = ""
        TbxQty.Text = ""
        TbxWt.Text = ""
        TbxInNo.Text = ""
        TbxInNo2.Text = ""
        TbxDONo.Text = ""
        ChkConsigment.Checked = False
        ChkCoilStockCheckOut.Checked = False
        TbxTargetCustCode.Text = ""
        TbxTargetCustName.Text = ""
        TbxRemark.Text = ""

        ' Clear Step Controls
        GCboSize.Text = ""
        ' The items are cleared as well as the text, since the list was built for the previously
        ' looked-up coil.
        GCboSize.Properties.Items.Clear()
        GTbxOD.Text = ""
        GTbxID.Text = ""
        GTbxQty.Text = ""
        GTbxWt.Text = ""
        GCboStArea.Text = ""
        GCboWhCode.Text = ""
        GTbxRemark.Text = ""
        DataSet1.Clear()


        ' ADD is the only label on which BtnSave_Click saves, so this re-arms saving for a new
        ' entry.
        BtnSave.Enabled = True
        BtnSave.Text = "ADD"
        BtnCancel.Enabled = False
    End Sub

    ' -------------------------------------------------------------------------
    ' FUNCTION : CheckIsCancelable
    ' PURPOSE  : Find Process No. is cancelable
    ' INPUT    : -
    ' RETURN   :
    ' REMARK   : -
    ' -------------------------------------------------------------------------
    Private Function CheckIsCancelable() As Boolean
        ' Returns True only when the query counts zero blocking rows for the process number in
        ' TbxProcessNo; any exception shows a message and leaves the result False. A type 8
        ' finished-goods row of this process blocks if CHGSPEC_FLAG, SPLIT_FLAG, OUT_FLAG or
        ' OUT_NO is set, if its remaining qty or weight differs from what came in, if a later
        ' uncancelled external cut exists on the same coil, or if the coil's internal DO has
        ' DO_FLAG '*'. Because every condition hangs on the join to those rows, a process with no
        ' type 8 rows counts zero and is allowed.
        CheckIsCancelable = False

        Try
            sqlconn.Open()

            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand

            sqlcmd.CommandText = " SELECT CASE COUNT(*) WHEN 0 THEN 'ALLOW' ELSE 'DENY' END CONDITION " & _
                                 "  FROM CS_EXTERNAL_CUT EC, CS_FINISH_GOODS FG " & _
                                 "  WHERE EC.PROCESS_NO = FG.IN_NO " & _
                                 "  AND FG.IN_TYPE = 8 " & _
                                 "  AND EC.PROCESS_NO = @PROCESS_NO " & _
                                 "  AND  " & _
                                 " (  " & _
                                 "  FG.CHGSPEC_FLAG IS NOT NULL  " & _
                                 "  OR FG.SPLIT_FLAG IS NOT NULL  " & _
                                 "  OR FG.OUT_FLAG IS NOT NULL  " & _
                                 "  OR FG.OUT_NO IS NOT NULL  " & _
                                 "  OR FG.IN_QTY <> FG.REMAIN_QTY  " & _
                                 "  OR FG.IN_WT <> FG.REMAIN_WT  " & _
                                 "  OR EXISTS  " & _
                                 "  (  " & _
                                 "    SELECT 'X' FROM CS_EXTERNAL_CUT EC2  " & _
                                 "    WHERE EC2.PROCESS_NO > EC.PROCESS_NO  " & _
                                 "      AND EC2.COIL_NO = EC.COIL_NO  " & _
                                 "      AND EC2.CANCEL_FLAG IS NULL  " & _
                                 "  )  " & _
                                 "  OR EXISTS  " & _
                                 "  (  " & _
                                 "    SELECT 'X' FROM CS_MOTHER_COIL MC2, CS_INTERNAL_DO D2  " & _
                                 "    WHERE MC2.MAT_NO = EC.COIL_NO  " & _
                                 "      AND MC2.DO_NO = D2.DO_NO  " & _
                                 "      AND D2.DO_FLAG = '*'  " & _
                                 "  )  " & _
                                 " ) "

            ' The untrimmed box text is passed here, while LoadTable trims it.
            sqlcmd.Parameters.AddWithValue("@PROCESS_NO", TbxProcessNo.Text)

            Dim dr As SqlDataReader
            dr = sqlcmd.ExecuteReader

            ' An aggregate without GROUP BY returns exactly one row, so the CONDITION value alone
            ' decides the result.
            If dr.Read Then
                If (dr("CONDITION").ToString = "ALLOW") Then
                    CheckIsCancelable = True
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Function

    ' -------------------------------------------------------------------------
    ' FUNCTION : FindMaxItem
    ' PURPOSE  : Find Maximum Item in Data Table
    ' INPUT    : DataTable
    ' RETURN   : Max Value
    ' REMARK   : -
    ' -------------------------------------------------------------------------
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        ' Scans every row and keeps the largest ITEM value read through Val, or 0 for an empty
        ' table. For ITEM values 1, 2 and 5 it returns 5, so BtnAdd_Click numbers the next row 6.
        Dim MaxItem As Integer = 0
        Dim DR As DataRow

        For Each DR In DT.Rows
            If MaxItem < Val(DR(ItemColName)) Then
                MaxItem = Val(DR(ItemColName))
            End If
        Next

        FindMaxItem = MaxItem
    End Function

    ' -------------------------------------------------------------------------
    ' FUNCTION : RearrangeItem
    ' PURPOSE  : Rearrange Item No. In Data Table
    ' INPUT    : DataTable
    ' RETURN   : -
    ' REMARK   : -
    ' -------------------------------------------------------------------------
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim IX As Integer

        ' Overwrites the column with 1..n in current row order, closing gaps left by deletion:
        ' after deleting item 2 of 1, 2, 3 the rows read 1, 2. Writing to a row in the Deleted
        ' state throws, so callers accept changes before calling this.
        For IX = 0 To DT.Rows.Count - 1
            DT.Rows(IX).Item(ItemColName) = IX + 1
        Next
    End Sub

    ' -------------------------------------------------------------------------
    ' FUNCTION : GenSizeCbo
    ' PURPOSE  : Gen Size ComboBox
    ' INPUT    :
    ' RETURN   : -
    ' REMARK   : -
    ' -------------------------------------------------------------------------
    Private Sub GenSizeCbo(ByVal MatNo As String)
        Try
            sqlconn.Open()

            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand

            ' Lists the uncancelled reference sizes for the material code of the given coil, in
            ' SIZE order, as the choices for a pack's size.
            sqlcmd.CommandText = " SELECT MRS.SIZE " & _
                                 " FROM CS_MOTHER_COIL MC, CS_MAT_REF_SIZE MRS " & _
                                 " WHERE MC.MAT_CODE = MRS.MAT_CODE " & _
                                 " AND MRS.CANCEL_FLAG IS NULL " & _
                                 " AND MC.MAT_NO = @MAT_NO " & _
                                 " ORDER BY MRS.SIZE "

            sqlcmd.Parameters.AddWithValue("@MAT_NO", MatNo)

            Dim dr As SqlDataReader
            dr = sqlcmd.ExecuteReader

            ' The list is emptied only after the query has run, so a failing query leaves the
            ' previous list in place. Emptying it here keeps repeated lookups from piling up
            ' entries.
            GCboSize.Properties.Items.Clear()

            While dr.Read
                GCboSize.Properties.Items.Add(dr("SIZE").ToString)
            End While

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ' -------------------------------------------------------------------------
    ' FUNCTION : LoadTable
    ' PURPOSE  : Load Data to Data Table
    ' INPUT    : IN_NO
    ' RETURN   : -
    ' REMARK   : -
    ' -------------------------------------------------------------------------
    Private Sub LoadTable()
        Try
            ' No Open call is made: Fill opens the closed connection itself and closes it
            ' afterwards.
            Dim DA As New SqlDataAdapter

            DA.SelectCommand = sqlconn.CreateCommand

            ' Only uncancelled type 8 packs of the process are loaded, in PACK_NO order. ITEM is
            ' not selected, so the RearrangeItem call below numbers the rows 1..n in that order.
            DA.SelectCommand.CommandText = " SELECT FG.PACK_NO, FG.SIZE, FG.OD, FG.ID, FG.IN_QTY, FG.IN_WT, FG.ST_AREA, FG.WH_CODE, FG.REMARK " & _
                                           " FROM CS_FINISH_GOODS FG " & _
                                           " WHERE FG.IN_NO = @IN_NO " & _
                                           "    AND FG.IN_TYPE = 8 " & _
                                           "    AND (FG.CANCEL_FLAG IS NULL OR FG.CANCEL_FLAG <> '*') " & _
                                           " ORDER BY FG.PACK_NO "

            DA.SelectCommand.Parameters.AddWithValue("@IN_NO", TbxProcessNo.Text.Trim)

            ' Cleared first so Fill does not append to rows left from an earlier process.
            DataTable1.Clear()
            DA.Fill(DataTable1)

            RearrangeItem(DataTable1, "ITEM")

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ' -------------------------------------------------------------------------
    ' FUNCTION : ValidatedSave
    ' PURPOSE  : Validate Data Filling before Save
    ' INPUT    : -
    ' RETURN   : True - Validated data, False - Not. Validated data
    ' REMARK   : -
    ' -------------------------------------------------------------------------
    Private Function ValidatedSave() As Boolean
        ' Load Header
        If TbxDate.Text.Trim = "" Then
            ' The checks run in screen order and stop at the first failure, focusing the box to
            ' fill. Only presence is tested; the maker and customer codes are looked up in their
            ' Leave handlers, not here.
            MsgBox("Please Fill [Date] Before Save Data.")
            TbxDate.Focus()
            Return False
        End If
        If TbxInvoiceNo.Text.Trim = "" Then
            MsgBox("Please Fill [Invoice No.] Before Save Data.")
            TbxInvoiceNo.Focus()
            Return False
        End If
        If TbxMakerCode.Text.Trim = "" Then
            MsgBox("Please Fill [Maker Code] Before Save Data.")
            TbxMakerCode.Focus()
            Return False
        End If
        If TbxSourceCoilNo.Text.Trim = "" Then
            MsgBox("Please Fill [Source Coil No.] Before Save Data.")
            TbxSourceCoilNo.Focus()
            Return False
        End If
        If TbxTargetCustCode.Text.Trim = "" Then
            MsgBox("Please Fill [Target Customer] Before Save Data.")
            TbxTargetCustCode.Focus()
            Return False
        End If
        If DataTable1.Rows.Count = 0 Then
            MsgBox("Please Add Data to Table Before Save.")
            Return False
        End If
        ' Above ten rows AddData would have no parameter slots for the extra rows, so this keeps
        ' the table within what it sends.
        If DataTable1.Rows.Count > MAXITEM Then
            MsgBox("Table Can Not Have More Than " & MAXITEM.ToString & " Rows.")
            Return False
        End If

        Return True
    End Function

    ' -------------------------------------------------------------------------
    ' FUNCTION : AddData
    ' PURPOSE  : Add Data to Database
    ' INPUT    : -
    ' RETURN   : -
    ' REMARK   : -
    ' -------------------------------------------------------------------------
    Private Sub AddData()
        ' Saves a new process through stored procedure CSP26_PROC001 with a fixed parameter set:
        ' the header values, eleven values for each of ten pack slots, the total weight and the
        ' user. On success the returned OUT_PROCESS_NO goes into TbxProcessNo and Save turns to
        ' SAVE, so a second click does not insert again. Any exception, from the size split or the
        ' call itself, is shown and leaves the form in ADD mode.
        Try
            sqlconn.Open()

            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand
            sqlcmd.CommandType = CommandType.StoredProcedure

            sqlcmd.CommandText = "[CSP26_PROC001]"

            sqlcmd.Parameters.AddWithValue("@p_process_date", DateFunction.ThDate2DBDate(TbxDate.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_inv_no", IIf(TbxInvoiceNo.Text.Trim = "", DBNull.Value, TbxInvoiceNo.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_maker_code", TbxMakerCode.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@p_coil_no", TbxSourceCoilNo.Text.Trim)
            ' The checkbox is sent as '*' when checked and NULL otherwise, the same flag form the
            ' process lookup reads back.
            sqlcmd.Parameters.AddWithValue("@p_cutstock_flag", IIf(ChkCoilStockCheckOut.Checked, "*", DBNull.Value))
            sqlcmd.Parameters.AddWithValue("@p_cust_code", TbxTargetCustCode.Text.Trim)
            ' The trimmed text decides whether NULL is sent, but the untrimmed text is what gets
            ' stored.
            sqlcmd.Parameters.AddWithValue("@p_remark", IIf(TbxRemark.Text.Trim = "", DBNull.Value, TbxRemark.Text))
            Dim IX As Integer
            Dim SizeSplit() As String
            For IX = 0 To DataTable1.Rows.Count - 1
                ' SIZE is split on X into the _T, _W and _L parameters in order, so 1.2X1219X2438
                ' gives 1.2, 1219 and 2438. A size with fewer than three parts throws when
                ' indexed, and the Catch reports it before the procedure is executed.
                SizeSplit = DataTable1.Rows(IX).Item("SIZE").ToString.Split("X")
                ' Slot names are two-digit and 1-based: row 0 feeds @p_size01 and row 9 feeds
                ' @p_size10.
                sqlcmd.Parameters.AddWithValue("@p_size" & (IX + 1).ToString("00"), DataTable1.Rows(IX).Item("SIZE").ToString)
                sqlcmd.Parameters.AddWithValue("@p_size" & (IX + 1).ToString("00") & "_T", SizeSplit(0))
                sqlcmd.Parameters.AddWithValue("@p_size" & (IX + 1).ToString("00") & "_W", SizeSplit(1))
                sqlcmd.Parameters.AddWithValue("@p_size" & (IX + 1).ToString("00") & "_L", SizeSplit(2))
                sqlcmd.Parameters.AddWithValue("@p_od" & (IX + 1).ToString("00"), DataTable1.Rows(IX).Item("OD").ToString)
                sqlcmd.Parameters.AddWithValue("@p_id" & (IX + 1).ToString("00"), DataTable1.Rows(IX).Item("ID").ToString)
                sqlcmd.Parameters.AddWithValue("@p_qty" & (IX + 1).ToString("00"), DataTable1.Rows(IX).Item("IN_QTY").ToString)
                sqlcmd.Parameters.AddWithValue("@p_wt" & (IX + 1).ToString("00"), DataTable1.Rows(IX).Item("IN_WT").ToString)
                sqlcmd.Parameters.AddWithValue("@p_st_area" & (IX + 1).ToString("00"), DataTable1.Rows(IX).Item("ST_AREA").ToString)
                sqlcmd.Parameters.AddWithValue("@p_wh_code" & (IX + 1).ToString("00"), DataTable1.Rows(IX).Item("WH_CODE").ToString)
                sqlcmd.Parameters.AddWithValue("@p_remark" & (IX + 1).ToString("00"), DataTable1.Rows(IX).Item("REMARK").ToString)
            Next

            ' The unused slots are sent as NULL so the procedure always receives all ten; with
            ' three rows, slots 04 to 10 are NULL.
            For IX = DataTable1.Rows.Count To 9
                sqlcmd.Parameters.AddWithValue("@p_size" & (IX + 1).ToString("00"), DBNull.Value)
                sqlcmd.Parameters.AddWithValue("@p_size" & (IX + 1).ToString("00") & "_T", DBNull.Value)
                sqlcmd.Parameters.AddWithValue("@p_size" & (IX + 1).ToString("00") & "_W", DBNull.Value)
                sqlcmd.Parameters.AddWithValue("@p_size" & (IX + 1).ToString("00") & "_L", DBNull.Value)
                sqlcmd.Parameters.AddWithValue("@p_od" & (IX + 1).ToString("00"), DBNull.Value)
                sqlcmd.Parameters.AddWithValue("@p_id" & (IX + 1).ToString("00"), DBNull.Value)
                sqlcmd.Parameters.AddWithValue("@p_qty" & (IX + 1).ToString("00"), DBNull.Value)
                sqlcmd.Parameters.AddWithValue("@p_wt" & (IX + 1).ToString("00"), DBNull.Value)
                sqlcmd.Parameters.AddWithValue("@p_st_area" & (IX + 1).ToString("00"), DBNull.Value)
                sqlcmd.Parameters.AddWithValue("@p_wh_code" & (IX + 1).ToString("00"), DBNull.Value)
                sqlcmd.Parameters.AddWithValue("@p_remark" & (IX + 1).ToString("00"), DBNull.Value)
            Next

            ' The total weight is the grid footer's summary text for IN_WT, the string as
            ' displayed, rather than a sum computed from DataTable1.
            sqlcmd.Parameters.AddWithValue("@p_total_wt", GridView1.Columns("IN_WT").SummaryText)

            sqlcmd.Parameters.AddWithValue("@p_user_id", Configuration.LoginUser)

            Dim dr As SqlDataReader
            dr = sqlcmd.ExecuteReader

            ' If the procedure returns no row, the number and mode stay unchanged, yet the
            ' completion message below still shows.
            If dr.Read Then
                TbxProcessNo.Text = dr("OUT_PROCESS_NO").ToString
                BtnSave.Text = "SAVE"
            End If
            MsgBox("Data Save Completed.")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Re-enables this form's entry in the main menu when the form closes.
    ''' </summary>
    Private Sub CSP26_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Open Menu
        MainMenu1.NavCSP26.Enabled = True
    End Sub

    ''' <summary>
    ''' Sets the connection string once for the shared connection, fills the stock area and
    ''' warehouse choices from their uncancelled master rows, then resets to new-entry state. The
    ''' two lists are only appended to, never cleared, so this runs once per form instance. Each
    ''' list has its own Try, so a failure loading one still lets the other load.
    ''' </summary>
    Private Sub CSP26_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Open Connection
        sqlconn.ConnectionString = Configuration.GetSqlConnString()

        Try
            sqlconn.Open()

            Dim sqlcmd As SqlCommand

            ' Load Stock Area
            sqlcmd = sqlconn.CreateCommand()
            sqlcmd.CommandText = " SELECT ST_AREA, AREA_NAME FROM CS_STOCK_AREA WHERE CANCEL_FLAG IS NULL ORDER BY ST_AREA "

            Dim dr_ST_AREA As SqlDataReader
            dr_ST_AREA = sqlcmd.ExecuteReader

            While dr_ST_AREA.Read
                ' Only the area code becomes a choice; the stored row value is that code.
                GCboStArea.Properties.Items.Add(dr_ST_AREA("ST_AREA").ToString)
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Load Warehouse Code
        Try
            sqlconn.Open()

            Dim sqlcmd As SqlCommand

            sqlcmd = sqlconn.CreateCommand()
            sqlcmd.CommandText = " SELECT WH_CODE FROM CS_WAREHOUSE_CODE WHERE CANCEL_FLAG IS NULL ORDER BY WH_CODE "

            Dim dr_WH_CODE As SqlDataReader
            dr_WH_CODE = sqlcmd.ExecuteReader

            While dr_WH_CODE.Read
                GCboWhCode.Properties.Items.Add(dr_WH_CODE("WH_CODE").ToString)
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Clear Control
        ClearControl()
    End Sub

    ''' <summary>
    ''' Checks the maker code as focus leaves. A blank code clears the code and name. A match
    ''' against an uncancelled maker replaces the code with the stored value and shows the name. A
    ''' miss blanks the name, warns and puts focus back on the box.
    ''' </summary>
    Private Sub TbxMakerCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxMakerCode.Leave
        If TbxMakerCode.Text.Trim = "" Then
            TbxMakerCode.Text = ""
            TbxMakerName.Text = ""
            Exit Sub
        End If

        Try
            sqlconn.Open()

            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand

            sqlcmd.CommandText = "SELECT MAKER_CODE, MAKER_NAME FROM CS_MAKER WHERE CANCEL_FLAG IS NULL AND MAKER_CODE = @MAKER_CODE"

            ' The lookup uses the untrimmed text, although the blank test above trims.
            sqlcmd.Parameters.AddWithValue("@MAKER_CODE", TbxMakerCode.Text)

            Dim dr As SqlDataReader
            dr = sqlcmd.ExecuteReader

            If dr.Read() Then
                TbxMakerCode.Text = dr("MAKER_CODE").ToString
                TbxMakerName.Text = dr("MAKER_NAME").ToString
            Else
                TbxMakerName.Text = ""
                MsgBox("This Maker Code Not Found.")
                TbxMakerCode.Focus()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as the maker check, against uncancelled customers. ValidatedSave only tests
    ''' that the code box is filled, so this handler is where an unknown code is reported.
    ''' </summary>
    Private Sub TbxTargetCustCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxTargetCustCode.Leave
        If TbxTargetCustCode.Text.Trim = "" Then
            TbxTargetCustCode.Text = ""
            TbxTargetCustName.Text = ""
            Exit Sub
        End If

        Try
            sqlconn.Open()

            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand

            sqlcmd.CommandText = "SELECT CUST_CODE, CUST_NAME FROM CS_CUSTOMER WHERE CANCEL_FLAG IS NULL AND CUST_CODE = @CUST_CODE"

            sqlcmd.Parameters.AddWithValue("@CUST_CODE", TbxTargetCustCode.Text)

            Dim dr As SqlDataReader
            dr = sqlcmd.ExecuteReader

            If dr.Read() Then
                TbxTargetCustCode.Text = dr("CUST_CODE").ToString
                TbxTargetCustName.Text = dr("CUST_NAME").ToString
            Else
                TbxTargetCustName.Text = ""
                MsgBox("This Customer Not Found.")
                TbxTargetCustCode.Focus()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Switches the form to showing a saved process. Everything is cleared first, so a blank or
    ''' unknown number leaves an empty ADD form. A found header fills the boxes and sets Save to
    ''' SAVE, which BtnSave_Click ignores; the packs are loaded and Cancel is considered only
    ''' afterwards.
    ''' </summary>
    Private Sub TbxProcessNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxProcessNo.Leave
        ClearControl()

        ' Check Blank Input
        If TbxProcessNo.Text.Trim = "" Then
            Exit Sub
        End If

        ' Load Table Data
        Dim chk_load_data As Boolean = False

        Try
            sqlconn.Open()

            Dim sqlcmd As SqlCommand

            ' Load Data
            sqlcmd = sqlconn.CreateCommand()

            ' The *= joins are outer joins, so a missing maker, material or customer record still
            ' returns the process with blank names. The mother coil join is inner, so the process
            ' is found only if its coil row exists. The date comes back as dd/mm/yyyy text through
            ' style 103.
            sqlcmd.CommandText = " SELECT EC.PROCESS_NO " & _
                                 " , CONVERT(VARCHAR(20),EC.PROCESS_DATE,103) PROCESS_DATE " & _
                                 " , EC.INV_NO" & vbTab & vbTab & " " & _
                                 " , EC.MAKER_CODE, MK.MAKER_NAME " & _
                                 " , EC.COIL_NO, MC.MAT_CODE, M.MAT_SPEC " & _
                                 " , MC.SIZE, MC.REMAIN_QTY, MC.REMAIN_WT " & _
                                 " , MC.IN_NO, MC.IN_NO2, MC.DO_NO " & _
                                 " , MC.CONSIGN_FLAG, EC.CUTSTOCK_FLAG " & _
                                 " , EC.CUST_CODE, C.CUST_NAME " & _
                                 " , EC.REMARK " & _
                                 " FROM CS_MAKER MK, CS_MOTHER_COIL MC " & _
                                 " , CS_MATERIAL M, CS_CUSTOMER C " & _
                                 " , CS_EXTERNAL_CUT EC " & _
                                 " WHERE EC.MAKER_CODE *= MK.MAKER_CODE " & _
                                 "    AND EC.COIL_NO = MC.MAT_NO " & _
                                 "    AND MC.MAT_CODE *= M.MAT_CODE " & _
                                 "    AND EC.CUST_CODE *= C.CUST_CODE " & _
                                 "    AND (EC.CANCEL_FLAG IS NULL OR EC.CANCEL_FLAG <> '*') " & _
                                 "    AND EC.PROCESS_NO = @PROCESS_NO "

            sqlcmd.Parameters.AddWithValue("@PROCESS_NO", TbxProcessNo.Text)

            Dim dr As SqlDataReader
            dr = sqlcmd.ExecuteReader

            If dr.Read Then
                TbxProcessNo.Text = dr("PROCESS_NO").ToString
                TbxDate.Text = dr("PROCESS_DATE").ToString
                TbxInvoiceNo.Text = dr("INV_NO").ToString
                TbxMakerCode.Text = dr("MAKER_CODE").ToString
                TbxMakerName.Text = dr("MAKER_NAME").ToString
                TbxSourceCoilNo.Text = dr("COIL_NO").ToString
                TbxMatCode.Text = dr("MAT_CODE").ToString
                TbxSpec.Text = dr("MAT_SPEC").ToString
                TbxSize.Text = dr("SIZE").ToString
                TbxQty.Text = dr("REMAIN_QTY").ToString
                TbxWt.Text = dr("REMAIN_WT").ToString
                TbxInNo.Text = dr("IN_NO").ToString
                TbxInNo2.Text = dr("IN_NO2").ToString
                TbxDONo.Text = dr("DO_NO").ToString
                ' A flag of '*' means checked; NULL or any other value means unchecked.
                ChkConsigment.Checked = IIf(dr("CONSIGN_FLAG").ToString = "*", True, False)
                ChkCoilStockCheckOut.Checked = IIf(dr("CUTSTOCK_FLAG").ToString = "*", True, False)
                TbxTargetCustCode.Text = dr("CUST_CODE").ToString
                TbxTargetCustName.Text = dr("CUST_NAME").ToString
                TbxRemark.Text = dr("REMARK").ToString

                BtnSave.Enabled = True
                BtnSave.Text = "SAVE"

                chk_load_data = True
            Else
                MsgBox("This Process No. Not Found.")
                TbxProcessNo.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' LoadTable and CheckIsCancelable run after the Finally has closed sqlconn.
        ' CheckIsCancelable opens it again, and opening an already open connection would throw.
        If chk_load_data Then
            LoadTable()

            If CheckIsCancelable() Then
                BtnCancel.Enabled = True
                BtnSave.Enabled = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Looks up the source coil when focus leaves. The coil fields are cleared first, then filled
    ''' from a coil that is eligible as of the date in TbxDate, and on success the size list is
    ''' rebuilt. The date box goes through DateFunction.ThDate2DBDate, so it needs a date before the
    ''' coil is entered. A found coil also sets Save back to ADD.
    ''' </summary>
    Private Sub TbxSourceCoilNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxSourceCoilNo.Leave
        ' Clear Control
        TbxMatCode.Text = ""
        TbxSpec.Text = ""
        TbxSize.Text = ""
        TbxQty.Text = ""
        TbxWt.Text = ""
        TbxInNo.Text = ""
        TbxInNo2.Text = ""
        TbxDONo.Text = ""
        ChkConsigment.Checked = False

        ' Check Blank Input
        If TbxSourceCoilNo.Text.Trim = "" Then
            Exit Sub
        End If

        Dim chk_load_data As Boolean = False

        Try
            sqlconn.Open()

            Dim sqlcmd As SqlCommand

            ' Load Data
            sqlcmd = sqlconn.CreateCommand()

            ' A coil qualifies only with IN_FLAG '*', not out or cancelled, and tied to an
            ' uncancelled internal DO with no DO_FLAG. That DO must be dated on or before the
            ' process date, and its number must start with the prefix that
            ' UTIL_GETSEQ_SYMBOL1('IDO_DONO') returns.
            sqlcmd.CommandText = " SELECT MC.MAT_NO, MC.MAT_CODE, M.MAT_SPEC " & _
                                 " , MC.SIZE, MC.REMAIN_QTY, MC.REMAIN_WT " & _
                                 " , MC.IN_NO, MC.IN_NO2, MC.DO_NO " & _
                                 " , MC.CONSIGN_FLAG " & _
                                 " FROM CS_MOTHER_COIL MC, CS_MATERIAL M " & _
                                 " , CS_INTERNAL_DO DO " & _
                                 " WHERE MC.MAT_CODE = M.MAT_CODE " & _
                                 "    AND MC.IN_FLAG = '*' " & _
                                 "    AND (MC.OUT_FLAG IS NULL OR MC.OUT_FLAG<>'*') " & _
                                 "    AND (MC.CANCEL_FLAG IS NULL OR MC.CANCEL_FLAG<>'*') " & _
                                 "    AND (DO.CANCEL_FLAG IS NULL OR DO.CANCEL_FLAG<>'*') " & _
                                 "    AND SUBSTRING(MC.DO_NO,1,LEN(DBO.UTIL_GETSEQ_SYMBOL1('IDO_DONO'))) = DBO.UTIL_GETSEQ_SYMBOL1('IDO_DONO') " & _
                                 "    AND DO.DO_NO = MC.DO_NO " & _
                                 "    AND DO.DO_FLAG IS NULL " & _
                                 "    AND DO.DO_DATE <= @PROCESS_DATE " & _
                                 "    AND MC.MAT_NO = @COIL_CODE "

            sqlcmd.Parameters.AddWithValue("@COIL_CODE", TbxSourceCoilNo.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@PROCESS_DATE", DateFunction.ThDate2DBDate(TbxDate.Text.Trim))

            Dim dr As SqlDataReader
            dr = sqlcmd.ExecuteReader

            If dr.Read Then
                TbxSourceCoilNo.Text = dr("MAT_NO").ToString
                TbxMatCode.Text = dr("MAT_CODE").ToString
                TbxSpec.Text = dr("MAT_SPEC").ToString
                TbxSize.Text = dr("SIZE").ToString
                TbxQty.Text = dr("REMAIN_QTY").ToString
                TbxWt.Text = dr("REMAIN_WT").ToString
                TbxInNo.Text = dr("IN_NO").ToString
                TbxInNo2.Text = dr("IN_NO2").ToString
                TbxDONo.Text = dr("DO_NO").ToString
                ChkConsigment.Checked = IIf(dr("CONSIGN_FLAG").ToString = "*", True, False)

                BtnSave.Enabled = True
                BtnSave.Text = "ADD"

                chk_load_data = True
            Else
                ' A miss also empties the size choices, so no size from a previous coil can be
                ' picked.
                GCboSize.Properties.Items.Clear()

                MsgBox("This Coil No. Not Found.")
                TbxSourceCoilNo.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Called only after the connection is closed, because GenSizeCbo opens it itself.
        If chk_load_data Then
            GenSizeCbo(TbxSourceCoilNo.Text.Trim)
        End If
    End Sub

    ''' <summary>
    ''' Appends one pack row to DataTable1 from the editor controls after checking that size, qty,
    ''' weight, area and warehouse are filled; OD, ID and remark may be blank. The row-count limit
    ''' is not checked here but at save time.
    ''' </summary>
    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        ' Check Blank Input
        If GCboSize.Text.Trim = "" Then
            MsgBox("Please Select Size to Add.")
            GCboSize.Focus()
            Exit Sub
        End If
        If GTbxQty.Text.Trim = "" Then
            MsgBox("Please Fill Qty before Add.")
            GTbxQty.Focus()
            Exit Sub
        End If
        If GTbxWt.Text.Trim = "" Then
            MsgBox("Please Fill Wt before Add.")
            GTbxWt.Focus()
            Exit Sub
        End If
        If GCboStArea.Text.Trim = "" Then
            MsgBox("Please Select ST Area to Add.")
            GCboStArea.Focus()
            Exit Sub
        End If
        If GCboWhCode.Text.Trim = "" Then
            MsgBox("Please Select WH Code to Add.")
            GCboWhCode.Focus()
            Exit Sub
        End If

        ' Add data to table
        Try
            Dim NewROW As DataRow = DataTable1.NewRow
            ' The new ITEM is one past the current maximum, so after rows 1, 2, 3 it is 4, and 1
            ' for an empty table.
            NewROW.Item("ITEM") = FindMaxItem(DataTable1, "ITEM") + 1
            ' The size is stored as typed or chosen. AddData later splits it on X and needs three
            ' parts.
            NewROW.Item("SIZE") = GCboSize.Text
            NewROW.Item("OD") = GTbxOD.Text.Trim
            NewROW.Item("ID") = GTbxID.Text.Trim
            NewROW.Item("IN_QTY") = GTbxQty.Text.Trim
            NewROW.Item("IN_WT") = GTbxWt.Text.Trim
            NewROW.Item("ST_AREA") = GCboStArea.Text
            NewROW.Item("WH_CODE") = GCboWhCode.Text
            NewROW.Item("REMARK") = GTbxRemark.Text
            DataTable1.Rows.Add(NewROW)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDel.Click
        ' Del data from table
        If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            ' The row handle is mapped to its data row, so sorting or filtering does not matter.
            GridView1.GetDataRow(GridView1.FocusedRowHandle).Delete()
            ' A row loaded by LoadTable is marked Deleted rather than removed, and RearrangeItem
            ' would throw when writing its ITEM. Accepting changes takes the row out of Rows
            ' first.
            DataTable1.AcceptChanges()

            RearrangeItem(DataTable1, "ITEM")
        End If
    End Sub

    ''' <summary>
    ''' Saves only while the button reads ADD, and only if validation passes before AddData runs. In
    ''' SAVE mode, after a process has been saved or loaded, a click does nothing here.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If BtnSave.Text = "ADD" Then
            If ValidatedSave() Then
                AddData()
            End If
        End If
    End Sub

End Class
