' Validates and saves stock-in entries for one PO No. and lot on the CSP02 form. On load, the form
' fills the stock-area, warehouse and MAT_SPEC lookups and reads the working year from CS_YEAR.
' Leaving the PO box loads its lots, and leaving the lot box reads the coil header and calls
' LoadTable. Save first runs ValidatedSave, then, in one transaction, calls CSP02_UPDATE for each
' flagged DataTable2 row and CSP02_CANCEL for each DataTable1 row whose flag is DBNull, and
' reloads afterward. Every handler shares sqlconn and opens and closes it around its own work.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Columns

Partial Public Class CSP02
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shows a message and returns False at the first failing check. It checks the header boxes
    ''' first, then each DataTable2 row whose IN_FLAG is "*" against the DataTable3 row at the same
    ''' position, then any unchecked DataTable1 rows. Only a full pass returns True.
    ''' </summary>
    Private Function ValidatedSave() As Boolean
        If TbxPONo.Text.Trim = "" Then
            MsgBox("Please Fill [PO No.] before Save.")
            TbxPONo.Focus()
            Return False
        End If
        If LueLotNo.Text.Trim = "" Then
            MsgBox("Please Fill [Lot No.] before Save.")
            LueLotNo.Focus()
            Return False
        End If

        ' Counts every DataTable2 row, flagged or not, so that DataTable3.Rows(RowIndex) stays
        ' matched to the current row by position.
        Dim RowIndex As Integer = 0
        For Each aRow As DataRow In DataTable2.Rows
            If aRow("IN_FLAG").ToString = "*" Then
                ' **ถ้าจะเก็บ** 
                ' ถ้า IN_DATE ว่าง
                If aRow("IN_DATE").ToString.Trim = "" Then
                    MsgBox("Please Fill [Actual IN Date] in Table before Save.")
                    Return False
                End If
                ' ถ้าปีไม่เท่ากับปีที่ตั้งไว้ใน CS_Year Table
                If aRow("IN_DATE").ToString.Length < 10 OrElse aRow("IN_DATE").ToString.Substring(6, 4) <> tbxYear.Text.ToString() Then
                    MsgBox("Actual In Date is not a Valid Year")
                    Return False
                End If
                ' ถ้า ST_AREA ใน table detail ว่าง
                If aRow("ST_AREA").ToString.Trim = "" Then
                    MsgBox("Please Fill [ST Area] in Table before Save.")
                    Return False
                End If
                ' ถ้า WH_CODE ในตาราง detail ว่าง
                If aRow("WH_CODE").ToString.Trim = "" Then
                    MsgBox("Please Fill [WH Code] in Table before Save.")
                    Return False
                End If
                ' ถ้า size ของ CS_In กับ CS_Material ไม่ตรงกัน
                If aRow("size").ToString.ToUpper.Trim <> DataTable3.Rows(RowIndex)("size").ToString.ToUpper.Trim Then
                    MsgBox("Please Check [size] in Mat No. ['" & DataTable3.Rows(RowIndex)("mat_no") & "'] before Save.")
                    Return False
                End If
                ' ถ้า mat_spec ของ CS_In กับ CS_Material ไม่ตรงกัน
                If aRow("mat_spec").ToString.ToUpper.Trim <> DataTable3.Rows(RowIndex)("mat_spec").ToString.ToUpper.Trim Then
                    MsgBox("Please Check [mat_spec] in Mat No. ['" & DataTable3.Rows(RowIndex)("mat_no") & "'] before Save.")
                    Return False
                End If
                ' ถ้า in_qty ของ CS_In กับ CS_Material ไม่ตรงกัน
                If aRow("in_qty").ToString.Trim <> DataTable3.Rows(RowIndex)("in_qty").ToString.Trim Then
                    MsgBox("Please Check [QTY] in Mat No. ['" & DataTable3.Rows(RowIndex)("mat_no") & "'] before Save.")
                    Return False
                End If
                ' ถ้า in_wt ของ CS_In กับ CS_Material ไม่ตรงกัน
                If CDec(aRow("in_wt").ToString.Trim) <> CDec(DataTable3.Rows(RowIndex)("in_wt").ToString.Trim) Then
                    MsgBox("Please Check [WT] in Mat No. ['" & DataTable3.Rows(RowIndex)("mat_no") & "'] before Save.")
                    Return False
                End If
                Dim yyyy As String
                Dim mm As String
                ' Val drops leading zeros, so "05/03/2024" yields yyyy "2024" and mm "3" for the
                ' lock check.
                yyyy = Val(aRow("IN_DATE").ToString.Substring(6, 4)).ToString
                mm = Val(aRow("IN_DATE").ToString.Substring(3, 2)).ToString
                ' Check ว่าถูกล๊อครึยัง
                If DateFunction.IsYearMonthLocked(yyyy, mm) Then
                    MsgBox("ไม่สามารถแก้ไขข้อมูลได้ เนื่องจากเดือนนี้ถูกล๊อคแล้ว")
                    Return False
                End If
            End If
            RowIndex = RowIndex + 1
        Next

        ' DBNull.ToString returns an empty string, so both null and empty IN_FLAG count as
        ' unchecked here. Such a row is refused if its USED column is "Y".
        For Each aRow As DataRow In DataTable1.Rows
            If aRow("IN_FLAG").ToString = "" Then
                ' เช็คว่าของจะ Uncheck ใช่รึเปล่า ไม่ใช่ก็เช็คว่า used flag ระบุใช้เลือย ถ้าใช้เลือยอยู่ level สั่ง uncheck ไม่ได้
                If aRow("USED").ToString.Trim = "Y" Then
                    MsgBox("This CSN-ID [" & aRow("MAT_NO").ToString & "] has already in Used. Cannot Check Out.")
                    Return False
                End If
            End If
        Next
        Return True
    End Function

    ''' <summary>
    ''' Re-enables the menu entry so the form can be opened again once it is closed.
    ''' </summary>
    Private Sub CSP02_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavCSP02.Enabled = True
    End Sub

    Private Sub CSP02_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string is set once here, and every later handler reuses sqlconn.
        sqlconn.ConnectionString = Configuration.GetSqlConnString

        ' load Stock Area code
        Try
            ' SqlDataAdapter.Fill opens and closes a closed connection by itself, so these lookup
            ' loads do not call Open.
            Dim sda As New SqlDataAdapter
            sda.SelectCommand = sqlconn.CreateCommand
            sda.SelectCommand.CommandText = "select ST_AREA, AREA_NAME from CS_STOCK_AREA where CANCEL_FLAG is null order by ST_AREA"

            Dim aDatable2 As New DataTable
            sda.Fill(aDatable2)
            ' The same DataTable instance backs both repository items, so the two editors share
            ' one row set.
            ItemSTArea.DataSource = aDatable2
            ItemSTArea2.DataSource = aDatable2
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            Dim sda As New SqlDataAdapter
            Dim sqlcmd As SqlCommand
            Dim dt As DataTable

            sqlcmd = sqlconn.CreateCommand

            sqlcmd.CommandText = "select distinct MAT_SPEC from CS_MATERIAL where cancel_flag is null order by MAT_SPEC"   ' Return command set
            dt = New DataTable
            sda.SelectCommand = sqlcmd         ' set SELECT command Parameter.
            sda.Fill(dt)

            ' ใส่ค่าที่อ่านได้ลง Repository Combobox (ชื่อ MatspecLookUp1)
            MatspecLookUp1.DataSource = dt
            ' The lookup's first column is bound to MAT_SPEC, and the same text serves as both
            ' display and stored value.
            MatspecLookUp1.Columns(0).FieldName = "MAT_SPEC"
            MatspecLookUp1.DisplayMember = "MAT_SPEC"
            MatspecLookUp1.ValueMember = "MAT_SPEC"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' load Warehouse  code
        Try
            Dim sda As New SqlDataAdapter
            sda.SelectCommand = sqlconn.CreateCommand()
            sda.SelectCommand.CommandText = "select WH_CODE, WH_NAME from CS_WAREHOUSE_CODE where CANCEL_FLAG is null order by WH_CODE"

            Dim aDatable2 As New DataTable
            sda.Fill(aDatable2)

            ItemWHCode.DataSource = aDatable2
            ItemWHCode2.DataSource = aDatable2
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' Only the first CS_YEAR row is read. If the table is empty, tbxYear keeps its current
        ' text, and ValidatedSave compares IN_DATE years against that.
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = " SELECT YEAR FROM CS_YEAR "

            Dim sdr As SqlDataReader = sqlcmd.ExecuteReader
            If sdr.Read Then
                tbxYear.Text = sdr.Item("YEAR").ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Clears the controls last, so the form starts empty once the lookups are bound.
        ClearControl()
    End Sub

    ''' <summary>
    ''' Each time the user leaves the PO box, the form is reset and the lot text cleared, even if
    ''' the PO did not change. A blank PO stops right after clearing.
    ''' </summary>
    Private Sub TbxPONo_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxPONo.Leave
        ClearControl()

        LueLotNo.Text = ""
        If TbxPONo.Text.Trim = "" Then Exit Sub

        Try
            Dim sda As New SqlDataAdapter
            sda.SelectCommand = sqlconn.CreateCommand
            ' In Case of IN NO from PONO
            sda.SelectCommand.CommandText = " select PO_NO, ITEM, SPEC, SIZE  from CS_PO_ITEM where PO_NO = @PO_NO "
            sda.SelectCommand.Parameters.AddWithValue("@PO_NO", TbxPONo.Text.Trim)
            Dim dt As New DataTable
            sda.Fill(dt)

            ' In Case of IN NO from PONO
            LueLotNo.Properties.DataSource = dt

            ' When no rows are found, the lot lookup is still bound to the empty table, and focus
            ' returns to the PO box.
            If dt.Rows.Count = 0 Then
                MsgBox("This [PO No.] not Found.")
                TbxPONo.Focus()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Header fields come from CS_MOTHER_COIL, matching IN_NO to the PO text and LOT_NO to the lot
    ''' text. If nothing matches, the header boxes are not set here.
    ''' </summary>
    Private Sub LueLotNo_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LueLotNo.Leave
        ClearControl()
        If LueLotNo.Text <> "" Then
            Try
                sqlconn.Open()
                Dim sqlcmd As SqlCommand = sqlconn.CreateCommand()

                ' Convert style 103 turns WL_DATE into dd/mm/yyyy text, the same layout
                ' ValidatedSave expects for dates.
                sqlcmd.CommandText = " select MAKER_CODE, convert(varchar(30),WL_DATE,103) WL_DATE, ORDER_NO, CONTRACT_NO, LC_NO, CONSIGN_FLAG  from dbo.CS_MOTHER_COIL  where CANCEL_FLAG is null    and IN_NO = @PO_NO and LOT_NO = @LOT_NO "
                sqlcmd.Parameters.AddWithValue("@PO_NO", Me.TbxPONo.Text.Trim)
                sqlcmd.Parameters.AddWithValue("@LOT_NO", Me.LueLotNo.Text.Trim)

                Dim sdr As SqlDataReader = sqlcmd.ExecuteReader
                If sdr.Read Then
                    Me.TbxMakerCode.Text = sdr.Item("MAKER_CODE").ToString
                    Me.TbxWLDate.Text = sdr.Item("WL_DATE").ToString
                    Me.TbxOrderNo.Text = sdr.Item("ORDER_NO").ToString
                    Me.TbxContractNo.Text = sdr.Item("CONTRACT_NO").ToString
                    Me.TbxLCNo.Text = sdr.Item("LC_NO").ToString
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
            ' LoadTable runs after Finally has closed the connection, whether or not the header
            ' query succeeded.
            LoadTable(TbxPONo.Text.Trim, LueLotNo.Text.Trim)
        End If
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        ' Nothing is written unless every validation passes.
        If Me.ValidatedSave = False Then Exit Sub
        Try
            sqlconn.Open()
            ' Save Checked Item
            Dim sqltran As SqlTransaction
            ' The update and cancel loops share this transaction. Commit is reached only if every
            ' ExecuteNonQuery succeeds, so the save applies as one unit.
            sqltran = sqlconn.BeginTransaction()
            Dim sqlcmd_update As SqlCommand = sqlconn.CreateCommand
            sqlcmd_update.Connection = sqlconn
            sqlcmd_update.Transaction = sqltran
            sqlcmd_update.CommandType = CommandType.StoredProcedure
            sqlcmd_update.CommandText = "[CSP02_UPDATE]"
            sqlcmd_update.Parameters.AddWithValue("@p_in_no", TbxPONo.Text.Trim)
            ' The parameters are declared once without values. Each loop pass overwrites the
            ' values and runs the same command again.
            sqlcmd_update.Parameters.Add("@p_in_date", SqlDbType.VarChar)
            sqlcmd_update.Parameters.Add("@p_mat_no01", SqlDbType.VarChar)
            sqlcmd_update.Parameters.Add("@p_st_area01", SqlDbType.VarChar)
            sqlcmd_update.Parameters.Add("@p_wh_code01", SqlDbType.VarChar)
            sqlcmd_update.Parameters.Add("@p_remark01", SqlDbType.VarChar)
            sqlcmd_update.Parameters.AddWithValue("@p_user_id", Configuration.LoginUser)
            ' A VarChar output parameter needs an explicit size, so 255 is given here along with
            ' the Output direction.
            sqlcmd_update.Parameters.Add("@p_OUT_IN_NO", SqlDbType.VarChar, 255)
            sqlcmd_update.Parameters("@p_OUT_IN_NO").Direction = ParameterDirection.Output

            For Each aRow As DataRow In DataTable2.Rows
                If aRow("IN_FLAG").ToString = "*" Then
                    ' IN_DATE is passed through DateFunction.ThDate2DBDate before being sent,
                    ' rather than as the raw grid text.
                    sqlcmd_update.Parameters("@p_in_date").Value = DateFunction.ThDate2DBDate(aRow("IN_DATE").ToString)
                    sqlcmd_update.Parameters("@p_mat_no01").Value = aRow("MAT_NO")
                    sqlcmd_update.Parameters("@p_st_area01").Value = aRow("ST_AREA")
                    sqlcmd_update.Parameters("@p_wh_code01").Value = aRow("WH_CODE")
                    sqlcmd_update.Parameters("@p_remark01").Value = aRow("REMARK")
                    sqlcmd_update.ExecuteNonQuery()
                End If
            Next

            Dim sqlcmd_cancel As SqlCommand = sqlconn.CreateCommand
            sqlcmd_cancel.Connection = sqlconn
            sqlcmd_cancel.Transaction = sqltran
            sqlcmd_cancel.CommandType = CommandType.StoredProcedure
            sqlcmd_cancel.CommandText = "[CSP02_CANCEL]"
            sqlcmd_cancel.Parameters.Add("@p_mat_no01", SqlDbType.VarChar)
            sqlcmd_cancel.Parameters.AddWithValue("@p_user_id", Configuration.LoginUser)

            ' Only rows whose IN_FLAG is exactly DBNull are cancelled. A row holding an empty
            ' string passes validation's unchecked test but is not sent to CSP02_CANCEL.
            For Each aRow As DataRow In DataTable1.Rows
                If aRow("IN_FLAG") Is DBNull.Value Then
                    sqlcmd_cancel.Parameters("@p_mat_no01").Value = aRow("MAT_NO")
                    sqlcmd_cancel.ExecuteNonQuery()
                End If
            Next

            sqltran.Commit()
            MsgBox("Data Save Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        ' The tables are reloaded after both success and failure, so the grids show what is in the
        ' database.
        LoadTable(TbxPONo.Text.Trim, LueLotNo.Text.Trim)
    End Sub

    ''' <summary>
    ''' Also drops the lot lookup's data source, so stale lots from the previous PO cannot be
    ''' picked.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxPONo.Text = ""
        LueLotNo.Text = ""
        LueLotNo.Properties.DataSource = Nothing
        TbxPONo.Focus()
    End Sub

    ''' <summary>
    ''' Copies the first PO_NO matching the supplier P/O No. into TbxPONo. Setting Text does not
    ''' raise TbxPONo_Leave, so lots load only when the user leaves the PO box.
    ''' </summary>
    Private Sub TbxCustPONO_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxCustPONO.Leave
        If TbxCustPONO.Text.Trim = "" Then Exit Sub
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = " SELECT PO_NO FROM CS_PO WHERE CUST_PO_NO = @CUSTPONO "
            sqlcmd.Parameters.AddWithValue("@CUSTPONO", TbxCustPONO.Text.Trim)
            Dim sdr As SqlDataReader = sqlcmd.ExecuteReader
            If sdr.Read Then
                TbxPONo.Text = sdr.Item("PO_NO").ToString
            Else
                MsgBox("This [Supplier P/O No.] not Found.")
                TbxCustPONO.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

End Class
