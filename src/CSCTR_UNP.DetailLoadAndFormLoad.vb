' Loads and shows the records of a cutting job in this form, reading a SQL Server database through
' the shared sqlconn connection. Leaving the order-sheet box checks the sheet and builds its job
' list. Leaving the job box loads the job header and then, if the header status is "*", fills the
' remaining-material, finished-goods and defect tables and the scrap and return fields. Form load
' fills the customer and stock-area pick lists and binds dvMain before ClearControl runs. Each
' direct reader call opens sqlconn and closes it in Finally, while the adapter loaders leave
' sqlconn closed and let Fill open and close it.
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraPrinting
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class CSCTR_UNP
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills DataTable_FG with the cutting-order items of one job, joined to the finished-goods
    ''' pack that has the same PACK_NO. CUST_CODE on every row comes from TbxCustCode rather than
    ''' from the tables. Items with no matching pack still appear, with null quantity, weight and
    ''' area. LoadFGDetail fills the same table, so whichever of the two runs last decides its
    ''' contents.
    ''' </summary>
    Private Sub LoadCuttingPackDetail(ByVal OrderSheetNo As String, ByVal JobNo As String)
        Try
            Dim da As New SqlClient.SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandText = " select I.CUST_PO_NO, I.PART_CODE, I.SIZE, @CUST_CODE CUST_CODE " & _
                " " & vbTab & ",I.REMARK, FG.REMAIN_QTY ACTUAL_PC, FG.REMAIN_WT ACTUAL_WT, FG.ST_AREA from CS_CUTTING_ORDER_ITEM I left join CS_FINISH_GOODS FG ON FG.PACK_NO = I.PACK_NO " & _
                " WHERE I.ORDER_SHEET_NO = @ORDER_SHEET_NO and I.JOB_NO = @JOB_NO "

            da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            da.SelectCommand.Parameters.AddWithValue("@JOB_NO", JobNo)
            da.SelectCommand.Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text.Trim)
            ' Clearing first keeps rows from an earlier job out of the table, because Fill adds
            ' rows to what is already there.
            DataTable_FG.Clear()
            da.Fill(DataTable_FG)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Loads the job's finished-goods rows that have no part code, which are treated as leftover
    ''' material. Rows in warehouse '01C3' are excluded here because LoadCuttingDefectDetail loads
    ''' them. The aliases set the column names of the filled table, for example PACK_NO becomes
    ''' PALLETE_NO.
    ''' </summary>
    Private Sub LoadRemainMatDetail(ByVal OrderSheetNo As String, ByVal JobNo As String)
        Try
            Dim da As New SqlClient.SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand

            da.SelectCommand.CommandText = " select PACK_NO PALLETE_NO, SIZE, ID, OD," & _
                                           " CUST_CODE, REMAIN_QTY QTY, REMAIN_WT WT," & _
                                           " ST_AREA, REMARK " & _
                                           " from CS_FINISH_GOODS " & _
                                           " where ORDER_SHEET_NO = @ORDER_SHEET_NO and JOB_NO = @JOB_NO " & _
                                           "   and PART_CODE is null " & _
                                           "   and WH_CODE <> '01C3' order by PACK_NO "

            da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            da.SelectCommand.Parameters.AddWithValue("@JOB_NO", JobNo)

            DataTable_RemainMat.Clear()
            da.Fill(DataTable_RemainMat)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try
    End Sub


    ''' <summary>
    ''' Loads the job's finished-goods rows that have a part code, outside warehouse '01C3', ordered
    ''' by pack. Together with the other two loaders, these filters split the job's rows three ways.
    ''' Under SQL comparison rules, a row whose WH_CODE is null matches neither '&lt;&gt;' nor '='
    ''' and appears in none of the three tables.
    ''' </summary>
    Private Sub LoadFGDetail(ByVal OrderSheetNo As String, ByVal JobNo As String)
        Try
            Dim da As New SqlClient.SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand

            da.SelectCommand.CommandText = " select PACK_NO, PART_CODE, ORDER_NO CUST_PO_NO, SIZE, ID, OD," & _
                                           " CUST_CODE, REMAIN_QTY ACTUAL_PC, REMAIN_WT ACTUAL_WT," & _
                                           " ST_AREA, COIL_DETAIL, REMARK " & _
                                           " from CS_FINISH_GOODS " & _
                                           " where ORDER_SHEET_NO = @ORDER_SHEET_NO and JOB_NO = @JOB_NO " & _
                                           "   and PART_CODE is not null " & _
                                           "   and WH_CODE <> '01C3' order by PACK_NO "

            da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            da.SelectCommand.Parameters.AddWithValue("@JOB_NO", JobNo)

            DataTable_FG.Clear()
            da.Fill(DataTable_FG)

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Loads only the job's rows in warehouse '01C3' into DataTable_Defect, whatever their part
    ''' code.
    ''' </summary>
    Private Sub LoadCuttingDefectDetail(ByVal OrderSheetNo As String, ByVal JobNo As String)
        Try
            Dim da As New SqlClient.SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand

            da.SelectCommand.CommandText = " select PACK_NO, SIZE, ID, OD," & _
                                           " CUST_CODE, REMAIN_QTY ACTUAL_PC, REMAIN_WT ACTUAL_WT," & _
                                           " ST_AREA, COIL_DETAIL, REMARK " & _
                                           " from CS_FINISH_GOODS " & _
                                           " where ORDER_SHEET_NO = @ORDER_SHEET_NO and JOB_NO = @JOB_NO " & _
                                           "   and WH_CODE = '01C3' " & _
                                           " order by PACK_NO "

            da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            da.SelectCommand.Parameters.AddWithValue("@JOB_NO", JobNo)

            DataTable_Defect.Clear()
            da.Fill(DataTable_Defect)

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally

        End Try
    End Sub

    ''' <summary>
    ''' Finds the scrap and return packs of the current job by building their pack numbers from the
    ''' order-sheet number. For branch "CSNBOI" every "BS" in the sheet number is replaced, and for
    ''' other branches every "OS". For example, sheet "OS1234" with job "2" gives "SCR1234-2" and
    ''' "RTN1234-2". Only the first matching row is read. When no row matches, the textboxes keep
    ''' their current values.
    ''' </summary>
    Private Sub LoadScrapDetail()

        Try
            sqlconn.Open()

            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            cmd.CommandText = " select * from CS_FINISH_GOODS  WHERE pack_no = @PACK_NO "

            If CF_ACC_BRANCH_CODE = "CSNBOI" Then
                cmd.Parameters.AddWithValue("@PACK_NO", TbxOrderSheetNo.Text.Trim.Replace("BS", "SCR") + "-" + CboJobNo.Text.Trim)
            Else
                cmd.Parameters.AddWithValue("@PACK_NO", TbxOrderSheetNo.Text.Trim.Replace("OS", "SCR") + "-" + CboJobNo.Text.Trim)
            End If

            Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader

            If dr.Read Then
                TbxScrap.Text = dr("PACK_NO").ToString
                TbxScrapWg.Text = dr("IN_WT").ToString
            End If
            ' The first reader must be closed before the same command and connection can run the
            ' second query.
            dr.Close()

            ' The command is reused, so @PACK_NO is still in its parameter list. The new text
            ' refers only to @PACK_NO1.
            cmd.CommandText = " select * from CS_FINISH_GOODS  WHERE pack_no = @PACK_NO1 "

            If CF_ACC_BRANCH_CODE = "CSNBOI" Then
                cmd.Parameters.AddWithValue("@PACK_NO1", TbxOrderSheetNo.Text.Trim.Replace("BS", "RTN") + "-" + CboJobNo.Text.Trim)
            Else
                cmd.Parameters.AddWithValue("@PACK_NO1", TbxOrderSheetNo.Text.Trim.Replace("OS", "RTN") + "-" + CboJobNo.Text.Trim)
            End If

            Dim dr1 As SqlClient.SqlDataReader = cmd.ExecuteReader

            If dr1.Read Then
                TbxScrapReturnNo.Text = dr1("PACK_NO").ToString
                TbxScrapReturnWg.Text = dr1("IN_WT").ToString
                TbxScrapReturnQty.Text = dr1("IN_QTY").ToString
            End If
            dr1.Close()

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Copies the material-use inputs into the result fields and works out what remains as before
    ''' minus used. Val reads the leading number of the text and gives 0 when there is none. For
    ''' example, before "100" and used "30" give "70", and a blank used value leaves the before
    ''' value unchanged.
    ''' </summary>
    Private Sub CalMaterialUseResult()

        TbxPalleteNo_R.Text = TbxPalleteNo.Text
        TbxPONo_R.Text = TbxPONo.Text
        TbxBeforeQty.Text = TbxMatRemainQty.Text
        TbxBeforeWt.Text = TbxMatRemainWt.Text

        TbxUseQty_R.Text = TbxUseQty.Text
        TbxUseWt_R.Text = TbxUseWt.Text

        TbxRemainQty_R.Text = (Val(TbxBeforeQty.Text.Trim) - Val(TbxUseQty_R.Text.Trim)).ToString
        TbxRemainWt_R.Text = (Val(TbxBeforeWt.Text.Trim) - Val(TbxUseWt_R.Text.Trim)).ToString

    End Sub

    ''' <summary>
    ''' Turns the NavCSCTR_UNP menu item back on when this form closes.
    ''' </summary>
    Private Sub CSCTR_UNP_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        With My.Forms.MainMenu1
            .NavCSCTR_UNP.Enabled = True
        End With
    End Sub

    Private Sub CSCTR_UNP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The connection string must be set before the first Open below.
        sqlconn.ConnectionString = GetSqlConnString()

        Try
            sqlconn.Open()
            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            cmd.CommandText = "select CUST_CODE from CS_CUSTOMER where CANCEL_FLAG is null order by CUST_CODE"
            Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
            ' Each active customer code goes into both the material and the defect lookup lists.
            While dr.Read
                ResCustCode_MAT.Items.Add(dr("CUST_CODE").ToString)
                ResCustCode_DEF.Items.Add(dr("CUST_CODE").ToString)
            End While

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        Try
            sqlconn.Open()
            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            cmd.CommandText = "select ST_AREA, AREA_NAME from CS_STOCK_AREA where CANCEL_FLAG is null order by ST_AREA"
            Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
            ' Each active stock area goes into three lists, one for each grid.
            While dr.Read
                ResSTArea_MAT.Items.Add(dr("ST_AREA").ToString)
                ResSTArea_FG.Items.Add(dr("ST_AREA").ToString)
                ResSTArea_DEF.Items.Add(dr("ST_AREA").ToString)
            End While

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' The lookup and the navigator are created in code at fixed positions.
        gridLookup = New DevExpress.XtraEditors.GridLookUpEdit
        gridLookup.Bounds = New Rectangle(10, 40, 200, 20)
        Me.Controls.Add(gridLookup)

        dataNav = New DevExpress.XtraEditors.DataNavigator
        dataNav.Bounds = New Rectangle(10, 10, 250, 20)
        Me.Controls.Add(dataNav)

        Call InitData()
        Call InitLookUp()

        ' These bindings come after InitData and InitLookUp. The PO lookup uses CUST_PO_NO for
        ' both display and value, so the cell stores the PO number itself.
        dataNav.DataSource = dvMain
        RepCustPoNo_FG.DataSource = dvMain
        RepCustPoNo_FG.DisplayMember = "CUST_PO_NO"
        RepCustPoNo_FG.ValueMember = "CUST_PO_NO"

        ClearControl()

    End Sub

    ''' <summary>
    ''' Resets the job list and all detail fields before checking, so nothing from the previous
    ''' sheet stays on screen.
    ''' </summary>
    Private Sub TbxOrderSheetNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxOrderSheetNo.Leave
        ClearControl()

        CboJobNo.Text = ""
        CboJobNo.Properties.Items.Clear()

        If TbxOrderSheetNo.Text.Trim = "" Then
            TbxOrderSheetNo.Text = ""
            Exit Sub
        End If

        Dim Found As Boolean = False

        Try
            sqlconn.Open()

            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            cmd.CommandText = "select ORDER_SHEET_NO from CS_ORDER_SHEET where CANCEL_FLAG is null and ORDER_SHEET_NO = @ORDER_SHEET_NO"
            cmd.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader

            If dr.Read Then
                ' Replaces the typed text with the sheet number as stored in the database.
                TbxOrderSheetNo.Text = dr("ORDER_SHEET_NO").ToString
            Else
                MsgBox("This [Order Sheet No.]not Found.")
                TbxOrderSheetNo.Focus()
                ' Exit Sub still runs Finally, so the connection is closed and Found stays False.
                Exit Sub
            End If
            Found = True

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' The job list is built only after the connection is closed and only when the sheet was
        ' found. An exception also leaves Found False.
        If Found = True Then

            GenJobNoList(TbxOrderSheetNo.Text.Trim)

        End If

    End Sub

    Private Sub CboJobNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboJobNo.Leave

        ClearControl()

        ' The check uses the untrimmed text, so a job number of only spaces passes it and is then
        ' passed on as an empty string.
        If CboJobNo.Text = "" Then
            Exit Sub
        End If

        Dim CuttingOrderStatus As String = ""

        LoadJobOrderDetail(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)
        LoadCuttingOrderHeader(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim, CuttingOrderStatus)


        ' CuttingOrderStatus starts empty, so the detail loads run only if LoadCuttingOrderHeader
        ' leaves it as "*".
        If CuttingOrderStatus = "*" Then
            LoadRemainMatDetail(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)
            LoadFGDetail(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)
            LoadCuttingDefectDetail(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)
            LoadScrapDetail()
        End If

    End Sub


    ''' <summary>
    ''' When a finished-goods cell is edited, fills in the columns that depend on it. A part code
    ''' sets SIZE from the part's LAST_SIZE, and a PO number sets CUST_CODE from that PO. An unknown
    ''' code leaves the dependent column unchanged, and a blank value sets it to DBNull.
    ''' </summary>
    Private Sub GridView_FG_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView_FG.CellValueChanged
        Dim oRow As DataRowView = CType(GridView_FG.GetRow(e.RowHandle), DataRowView)

        If e.Column Is GridView_FG.Columns("PART_CODE") Then
            If e.Value.ToString <> "" Then
                Try
                    sqlconn.Open()

                    Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
                    cmd.CommandText = "select LAST_SIZE from CS_PART_CODE where PART_CODE = @PART_CODE"
                    cmd.Parameters.AddWithValue("@PART_CODE", e.Value.ToString)
                    Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader

                    If dr.Read Then
                        oRow("SIZE") = dr("LAST_SIZE").ToString
                    End If

                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    sqlconn.Close()
                End Try
            Else
                oRow("SIZE") = DBNull.Value
            End If
        End If

        If e.Column Is GridView_FG.Columns("CUST_PO_NO") Then
            If e.Value.ToString <> "" Then
                Try
                    sqlconn.Open()

                    Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
                    cmd.CommandText = "select CUST_CODE from CS_CUST_PO where CUST_PO_NO = @CUST_PO_NO"
                    cmd.Parameters.AddWithValue("@CUST_PO_NO", e.Value.ToString)
                    Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader

                    If dr.Read Then
                        oRow("CUST_CODE") = dr("CUST_CODE").ToString
                    End If


                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    sqlconn.Close()
                End Try
            Else
                oRow("CUST_CODE") = DBNull.Value
            End If
        End If

    End Sub

End Class
