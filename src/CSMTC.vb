''' <summary>
''' Windows form for entering, saving and cancelling CUT-type material transfers: a header
''' (customer, date, PO, order, remark, sample flag) plus a grid of pallets or coils held in
''' DataTable1. Leaving the pallet box checks that the pallet is not on a live order sheet, then
''' looks it up in CS_FINISH_GOODS and then CS_MOTHER_COIL; the add button copies those inputs into
''' a grid row. Saving runs a header stored procedure that returns the process number, then a detail
''' procedure once per grid row, and reloads the record through LoadDetail. Every database routine
''' shares the form's sqlconn, so each one opens and closes it itself, and CSMTC_Load sets its
''' connection string before any query runs.
''' </summary>
Public Class CSMTC

    ''' <summary>
    ''' Guard used before adding a row and before saving; the only rule it checks is that a customer
    ''' code has been entered.
    ''' </summary>
    Private Function RowValidated() As Boolean
        If TbxCustCode.Text = "" Then
            MsgBox("Please Fill [Cust Code] before Add.")
            TbxSpec.Focus()
            Return False
        End If

        Return True
    End Function
    ''' <summary>
    ''' Renumbers the item column 1..n in the table's current row order, whatever values it held
    ''' before. For example, rows loaded with items 2, 5 and 7 become 1, 2 and 3.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        For i As Integer = 0 To DT.Rows.Count - 1
            DT.Rows(i).Item(ItemColName) = i + 1
        Next
    End Sub

    ''' <summary>
    ''' Returns the largest item number in the table, or 0 when the table is empty. Val turns each
    ''' cell into a number, so a non-numeric cell counts as 0. For example, items 1, 2 and 5 give 5,
    ''' and the next added row gets 6.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim Mx As Integer = 0
        For Each R As DataRow In DT.Rows
            If Mx < Val(R.Item(ItemColName)) Then
                Mx = Val(R.Item(ItemColName))
            End If
        Next
        Return Mx
    End Function

    ''' <summary>
    ''' The name and address boxes are cleared first, so a failed or skipped lookup never leaves
    ''' another customer's details on screen.
    ''' </summary>
    Private Sub TbxCustCode_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxCustCode.Leave
        TbxCustName.Text = ""
        TbxAddress1.Text = ""
        TbxAddress2.Text = ""
        ' A code made only of blanks is reset to an empty box and no lookup runs.
        If TbxCustCode.Text.Trim = "" Then
            TbxCustCode.Text = ""
            Exit Sub
        End If
        Try
            LoadCustCode()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Fills the customer boxes from CS_CUSTOMER for the trimmed code. The code box is overwritten
    ''' with the stored value, so the screen shows the database form of the code. The connection is
    ''' closed first because callers such as LoadDetail may still hold it open.
    ''' </summary>
    Private Sub LoadCustCode()
        sqlconn.Close()
        Try
            sqlconn.Open()
            Dim SqlCmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            SqlCmd.CommandText = " select CUST_CODE, CUST_NAME, ADDRESS1, ADDRESS2, CREDIT  from CS_CUSTOMER where CUST_CODE = @CUST_CODE "
            SqlCmd.Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text.Trim)
            Dim R As SqlClient.SqlDataReader = SqlCmd.ExecuteReader
            If R.Read Then
                TbxCustCode.Text = R("CUST_CODE").ToString
                TbxCustName.Text = R("CUST_NAME").ToString
                TbxAddress1.Text = R("ADDRESS1").ToString
                TbxAddress2.Text = R("ADDRESS2").ToString
            Else
                MsgBox("This Customer not Found.")
                TbxCustCode.Focus()
                ' Exit Sub inside the Try still runs the Finally block, so the connection is
                ' closed on the not-found path as well.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Loads a saved transfer for editing. The first query reads only the first joined row, which
    ''' fills the header boxes. A second query then refills DataTable1 with every item row. An empty
    ''' process number does nothing, and a cancelled or missing number clears the form.
    ''' </summary>
    Private Sub LoadDetail(ByVal ProcessNo As String)
        TbxProcessNo.Text = ProcessNo
        Try
            sqlconn.Close()
            sqlconn.Open()
            Dim sqlcmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            If TbxProcessNo.Text.Trim <> "" Then
                ' This is an inner join on the item table, so a process with no item rows is
                ' reported as not found. Style 103 formats the date as dd/mm/yyyy text for the
                ' date box.
                sqlcmd.CommandText = " SELECT T.CANCEL_FLAG , T.PROCESS_NO , convert(varchar(30),T.PROCESS_DATE,103) process_date , T.CUST_CODE , T.REMARK , T.SAMPLE_FLAG, T.PO_NO, T.ORDER_NO, TI.ITEM, TI.PACK_NO MAT_NO, TI.MAT_CODE, TI.SPEC MAT_SPEC, TI.SIZE MAT_SIZE, TI.QTY, TI.WT  " & _
                " FROM CS_MAT_TRANFER T , CS_MAT_TRANFER_ITEM TI  WHERE T.PROCESS_NO = TI.PROCESS_NO AND T.PROCESS_NO = @PROCESS_NO "
                sqlcmd.Parameters.AddWithValue("@PROCESS_NO", TbxProcessNo.Text.Trim)
                Dim R As SqlClient.SqlDataReader = sqlcmd.ExecuteReader
                If R.Read Then
                    ' A CANCEL_FLAG of "*" marks a cancelled transfer; it is treated exactly like
                    ' a missing one.
                    If R.Item("CANCEL_FLAG").ToString <> "*" Then
                        TbxDate.Text = R("PROCESS_DATE").ToString
                        TbxCustCode.Text = R("CUST_CODE").ToString
                        tbxPoNo.Text = R("PO_NO").ToString
                        tbxOrderNo.Text = R("ORDER_NO").ToString
                        TbxRemark.Text = R("REMARK").ToString
                        If R("SAMPLE_FLAG").ToString = "*" Then
                            ChkSample.Checked = True
                        Else
                            ChkSample.Checked = False
                        End If
                        ' The reader has to be closed before LoadCustCode, because that method
                        ' closes and reopens the same connection.
                        R.Close()
                        ' LoadCustCode ends by closing sqlconn. DA.Fill then opens the closed
                        ' connection itself and closes it again afterwards.
                        LoadCustCode()
                        '========= Load Detail ============

                        Dim DA As SqlClient.SqlDataAdapter
                        DA = New SqlClient.SqlDataAdapter
                        DA.SelectCommand = sqlconn.CreateCommand
                        ' PACK_NO is aliased to MAT_NO, SPEC to MAT_SPEC and SIZE to MAT_SIZE so
                        ' the columns match the names the grid and the save loop use.
                        DA.SelectCommand.CommandText = " SELECT T.CANCEL_FLAG , T.PROCESS_NO , T.PROCESS_DATE , T.CUST_CODE , T.REMARK , TI.ITEM, TI.PACK_NO MAT_NO, TI.MAT_CODE, TI.SPEC MAT_SPEC, TI.SIZE MAT_SIZE, TI.QTY, TI.WT  " & _
                                                        " FROM CS_MAT_TRANFER T , CS_MAT_TRANFER_ITEM TI  WHERE T.PROCESS_NO = TI.PROCESS_NO AND T.PROCESS_NO = @PROCESS_NO "
                        DA.SelectCommand.Parameters.AddWithValue("@PROCESS_NO", TbxProcessNo.Text.Trim)

                        ' Clearing the data set empties DataTable1, so Fill replaces the grid rows
                        ' instead of appending to the previous record's rows.
                        DataSet1.Clear()
                        DA.Fill(DataTable1)
                        ' Stored item numbers are replaced with 1..n, so FindMaxItem continues
                        ' from the row count when more pallets are added.
                        RearrangeItem(DataTable1, "ITEM")
                    Else
                        MsgBox("This [Process No.] not Found.")
                        Clearform()
                        TbxProcessNo.Focus()
                        Exit Sub
                    End If
                Else
                    MsgBox("This [Process No.] not Found.")
                    Clearform()
                    TbxProcessNo.Focus()
                    Exit Sub
                End If
            Else
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Returns True when the pallet in TbxPalette is already on a non-cancelled order sheet, and
    ''' shows the order sheet and job numbers joined together. A query error shows its message and
    ''' returns False, so the caller goes on with the pallet lookup.
    ''' </summary>
    Function IsOrderSheet() As Boolean
        Dim Cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
        Dim Sql As String
        Dim R As SqlClient.SqlDataReader
        Dim result As Boolean = False

        Dim _OrderNo As String = ""
        Dim _Job As String = ""

        Sql = "SELECT ORDER_SHEET_NO, JOB_NO FROM CS_ORDER_SHEET WHERE CANCEL_FLAG IS NULL AND PALLETE_NO = @PALLETE_NO "
        Cmd.CommandText = Sql
        Cmd.Parameters.AddWithValue("@PALLETE_NO", TbxPalette.Text.Trim)
        Try
            sqlconn.Open()
            R = Cmd.ExecuteReader
            If R.Read Then
                _OrderNo = R("ORDER_SHEET_NO").ToString
                _Job = R("JOB_NO").ToString
                result = True
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        If result Then
            MessageBox.Show("Already Issue" & _OrderNo & "" & _Job)
        End If

        Return result
    End Function

    Private Sub CSMTC_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        MainMenu1.NavCSMTC.Enabled = True
    End Sub

    ''' <summary>
    ''' Applies the rights of the logged-in level from CS_USER_LEVEL, where "*" in a column grants
    ''' that right. Without READ the process-number box is disabled. Without ADD or without EDIT the
    ''' save button is disabled. Without DELETE the cancel button is disabled. If no row matches the
    ''' level, nothing is disabled.
    ''' </summary>
    Sub CheckLevel()
        Dim Cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
        Dim Sql As String
        Sql = "SELECT * FROM [LORROZA_FACTORY].[dbo].[CS_USER_LEVEL] WHERE [LEVEL] = @LEVEL "
        Cmd.CommandText = Sql
        Cmd.Parameters.AddWithValue("@LEVEL", Configuration.LoginLevel)
        Try
            sqlconn.Open()
            Dim R As SqlClient.SqlDataReader = Cmd.ExecuteReader
            If R.Read Then
                If R.Item("READ").ToString <> "*" Then
                    Me.TbxProcessNo.Enabled = False
                End If

                If R.Item("ADD").ToString <> "*" Then
                    Me.BtnSave.Enabled = False
                End If

                If R.Item("EDIT").ToString <> "*" Then
                    Me.BtnSave.Enabled = False
                End If

                If R.Item("DELETE").ToString <> "*" Then
                    Me.BtnCancel.Enabled = False
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' The connection string is set here, before any event handler can open sqlconn. The date box
    ''' starts at today's date in the format that DateFunction.ThDate2DBDate later converts back
    ''' when saving.
    ''' </summary>
    Private Sub CSMTC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = Configuration.GetSqlConnString

        ReportViewerMini1.InitReport(New CSSMTFC_Report())
        TbxDate.Text = DateFunction.THDateNow()
    End Sub

    ''' <summary>
    ''' Adds the current pallet inputs as a new grid row. It is rejected if no customer is set or if
    ''' a row with the same trimmed MAT_NO is already in the grid. The row gets the highest item
    ''' number plus one, and the input boxes are cleared only after the row is added.
    ''' </summary>
    Private Sub SimpleButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton6.Click
        '-------------------- Check Valid Adding ____________________________

        If RowValidated() Then
            For Each R As DataRow In DataTable1.Rows
                If R!MAT_NO = TbxPalette.Text.Trim Then
                    MsgBox("This Item was already Added.")
                    Exit Sub
                End If
            Next

            Try
                '-------___________Adding Item to Grid __________-------
                Dim DR As DataRow
                DR = DataTable1.NewRow
                DR!ITEM = FindMaxItem(DataTable1, "ITEM") + 1
                DR!MAT_NO = TbxPalette.Text.Trim
                DR!MAT_CODE = TbxMatCode.Text.Trim
                DR!MAT_SPEC = TbxSpec.Text.Trim
                DR!MAT_SIZE = TbxSize.Text.Trim

                ' Qty and weight go in as text and are converted to the column types. A value that
                ' cannot be converted throws, the message is shown, and no row is added.
                DR!QTY = TbxQty.Text.Trim
                DR!WT = TbxWt.Text.Trim

                DataTable1.Rows.Add(DR)
                '----________ Clear Detail _______---
                ClearDetailGrid()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

    ''' <summary>
    ''' InvalidRowHandle is the grid's handle for "no focused row". Removing a pallet needs a saved process
    ''' number because it is cancelled in the database, not only in the grid.
    ''' </summary>
    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton4.Click
        ' The cancel goes through the stored procedure rather than just removing the row from the
        ' grid, so the grid is reloaded from the database afterwards.
        If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            If TbxProcessNo.Text.Trim = "" Then
                TbxProcessNo.Focus()
                Exit Sub
            End If
            If MsgBox("Do you want to Cancel Pallete no. ['" & (GridView1.GetFocusedRowCellValue("MAT_NO")).ToString & "' ]", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    sqlconn.Open()
                    Dim tran As SqlClient.SqlTransaction
                    tran = sqlconn.BeginTransaction

                    Dim sqlcmd As SqlClient.SqlCommand
                    sqlcmd = sqlconn.CreateCommand
                    sqlcmd.Connection = sqlconn
                    sqlcmd.Transaction = tran

                    sqlcmd.CommandType = CommandType.StoredProcedure
                    sqlcmd.CommandText = "[CS_TRANFER_CANCEL]"
                    sqlcmd.Parameters.AddWithValue("@P_PROCESS_NO", IIf(TbxProcessNo.Text.Trim = "", System.DBNull.Value, TbxProcessNo.Text.Trim))
                    sqlcmd.Parameters.AddWithValue("@P_PACK_NO", (GridView1.GetFocusedRowCellValue("MAT_NO")).ToString)
                    sqlcmd.Parameters.AddWithValue("@P_CUTSTOCK", "CUT")
                    sqlcmd.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)

                    sqlcmd.ExecuteNonQuery()
                    tran.Commit()

                    MsgBox("Data Cancel Completed.")
                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    sqlconn.Close()
                End Try
                ' These steps run after the Try whether or not the cancel succeeded. LoadDetail
                ' reloads the remaining items, and save stays disabled until the form is cleared
                ' or the process box is emptied.
                BtnSave.Enabled = False
                LoadDetail(TbxProcessNo.Text)
                SimpleButton6.Enabled = True
                SimpleButton4.Enabled = True
                RearrangeItem(DataTable1, "ITEM")
            End If
        End If
    End Sub

    ''' <summary>
    ''' An empty process number switches the form to new-entry mode: the grid is emptied and all
    ''' three buttons are enabled. Otherwise the saved transfer is loaded.
    ''' </summary>
    Private Sub TbxProcessNo_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxProcessNo.Leave
        If TbxProcessNo.Text.Trim = "" Then
            TbxProcessNo.Text = ""
            '---clear old data in Datagrid----
            DataSet1.Clear()
            SimpleButton6.Enabled = True
            SimpleButton4.Enabled = True
            BtnSave.Enabled = True
        Else
            LoadDetail(TbxProcessNo.Text.Trim)
            SimpleButton6.Enabled = True
            SimpleButton4.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Saves the whole grid in two committed steps. The header procedure returns the process number
    ''' through its output parameter, which is written to TbxProcessNo. The detail procedure then
    ''' runs once per grid row under that number. An empty grid only asks for a pallet number.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click

        If DataTable1.Rows.Count > 0 Then
            If RowValidated() Then
                Try
                    sqlconn.Open()
                    Dim tran As SqlClient.SqlTransaction
                    tran = sqlconn.BeginTransaction

                    Dim sqlcmd As SqlClient.SqlCommand
                    sqlcmd = sqlconn.CreateCommand
                    sqlcmd.Connection = sqlconn
                    sqlcmd.Transaction = tran

                    '--------------__________ HEADER ____________________-------------
                    sqlcmd.CommandType = CommandType.StoredProcedure
                    sqlcmd.CommandText = "[CS_TRANFER_CUTSTOCK_HEADER]"

                    ' An empty process number is sent as NULL, which together with the output
                    ' parameter gives the procedure a way to tell a new header from an update of
                    ' an existing one.
                    sqlcmd.Parameters.AddWithValue("@P_PROCESS_NO", IIf(TbxProcessNo.Text.Trim = "", System.DBNull.Value, TbxProcessNo.Text.Trim))
                    sqlcmd.Parameters.AddWithValue("@P_PROCESS_DATE", IIf(TbxDate.Text.Trim = "", System.DBNull.Value, DateFunction.ThDate2DBDate(TbxDate.Text.Trim)))
                    sqlcmd.Parameters.AddWithValue("@P_CUST_CODE", TbxCustCode.Text.Trim)
                    sqlcmd.Parameters.AddWithValue("@P_PO_NO", tbxPoNo.Text.Trim)
                    sqlcmd.Parameters.AddWithValue("@P_ORDER_NO", tbxOrderNo.Text.Trim)
                    sqlcmd.Parameters.AddWithValue("@P_REMARK", TbxRemark.Text.Trim)
                    ' The sample flag is stored as "*" when ticked and as NULL otherwise, the same
                    ' encoding LoadDetail reads back.
                    sqlcmd.Parameters.AddWithValue("@P_SAMPLE_FLAG", IIf(ChkSample.Checked, "*", System.DBNull.Value))

                    sqlcmd.Parameters.Add("@P_OUT_PROCESS_NO", SqlDbType.VarChar, 255)
                    sqlcmd.Parameters("@P_OUT_PROCESS_NO").Direction = ParameterDirection.Output

                    sqlcmd.Parameters.AddWithValue("@p_user_id", Configuration.LoginUser)

                    sqlcmd.Parameters.AddWithValue("@P_CUTSTOCK", "CUT")

                    sqlcmd.ExecuteNonQuery()

                    ' The header is committed here, before any detail row is sent. A failure in
                    ' the detail loop therefore leaves this header saved, with its number already
                    ' shown in the process box.
                    TbxProcessNo.Text = sqlcmd.Parameters("@P_OUT_PROCESS_NO").Value
                    tran.Commit()
                    '---------- END OF HEADER -------------__________-

                    '---------------- DETAIL ------------------------------
                    tran = sqlconn.BeginTransaction
                    sqlcmd = sqlconn.CreateCommand
                    sqlcmd.Connection = sqlconn
                    sqlcmd.Transaction = tran

                    sqlcmd.CommandType = CommandType.StoredProcedure
                    sqlcmd.CommandText = "[CS_TRANFER_DETAIL]"

                    ' The number comes from the box the header step just filled, so every detail
                    ' row is tied to the header saved above.
                    sqlcmd.Parameters.AddWithValue("@P_PROCESS_NO", TbxProcessNo.Text.Trim)
                    sqlcmd.Parameters.AddWithValue("@P_PROCESS_DATE", IIf(TbxDate.Text.Trim = "", System.DBNull.Value, DateFunction.ThDate2DBDate(TbxDate.Text.Trim)))
                    ' One command and one parameter set serve every row; only the values change
                    ' inside the loop.
                    sqlcmd.Parameters.Add("@P_ITEM", SqlDbType.VarChar)
                    sqlcmd.Parameters.Add("@P_MAT_NO", SqlDbType.VarChar)
                    sqlcmd.Parameters.Add("@P_MAT_CODE", SqlDbType.VarChar)
                    sqlcmd.Parameters.Add("@P_SPEC", SqlDbType.VarChar)
                    sqlcmd.Parameters.Add("@P_SIZE", SqlDbType.VarChar)
                    sqlcmd.Parameters.Add("@P_QTY", SqlDbType.VarChar)
                    sqlcmd.Parameters.Add("@P_WT", SqlDbType.VarChar)
                    sqlcmd.Parameters.AddWithValue("@P_CONTRACT_NO", DBNull.Value)

                    sqlcmd.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
                    sqlcmd.Parameters.AddWithValue("@P_CUTSTOCK", "CUT")

                    For i As Integer = 0 To DataTable1.Rows.Count - 1
                        ' The item sent is the row position plus one, not the grid's ITEM value.
                        ' For example, a three-row grid always saves items 1, 2 and 3.
                        sqlcmd.Parameters("@P_ITEM").Value = (i + 1).ToString
                        sqlcmd.Parameters("@P_MAT_NO").Value = DataTable1.Rows(i).Item("MAT_NO")
                        sqlcmd.Parameters("@P_MAT_CODE").Value = DataTable1.Rows(i).Item("MAT_CODE")
                        sqlcmd.Parameters("@P_SPEC").Value = DataTable1.Rows(i).Item("MAT_SPEC")
                        sqlcmd.Parameters("@P_SIZE").Value = DataTable1.Rows(i).Item("MAT_SIZE")

                        sqlcmd.Parameters("@P_QTY").Value = DataTable1.Rows(i).Item("QTY")
                        sqlcmd.Parameters("@P_WT").Value = DataTable1.Rows(i).Item("WT")

                        sqlcmd.ExecuteNonQuery()
                    Next
                    tran.Commit()

                    BtnSave.Enabled = False
                    ' The form is reloaded from the database, and save stays disabled until the
                    ' form is cleared.
                    LoadDetail(TbxProcessNo.Text)
                    MsgBox("Data Save Completed.")
                Catch ex As Exception
                    MsgBox(ex.Message)
                    ' Exit Sub still runs the Finally block, so the connection is closed after a
                    ' failed save too.
                    Exit Sub
                Finally
                    sqlconn.Close()
                End Try
            End If
        Else
            MsgBox("Please Fill [Pallete No.] before Save.")
            TbxPalette.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Clears only the pallet input boxes. The grid rows and the header are left as they are.
    ''' </summary>
    Private Sub ClearDetailGrid()
        TbxPalette.Text = ""
        TbxSpec.Text = ""
        TbxMatCode.Text = ""
        TbxSize.Text = ""
        TbxQty.Text = ""
        TbxWt.Text = ""
    End Sub
    ''' <summary>
    ''' Fills the pallet inputs from stock. It looks the entered number up as a PACK_NO in
    ''' CS_FINISH_GOODS first, and only if that finds nothing, as a MAT_NO in CS_MOTHER_COIL. An
    ''' OUT_FLAG of "*" marks stock that is already out; it is reported the same way as a missing
    ''' number and clears the inputs.
    ''' </summary>
    Private Sub LoadDetailGrid()

        Try
            sqlconn.Open()
            Dim SqlCmd2 As SqlClient.SqlCommand = sqlconn.CreateCommand

            SqlCmd2.CommandText = "SELECT M.MAT_SPEC ,F.PACK_NO,F.OUT_FLAG , F.MAT_CODE , F.SIZE ,F.REMAIN_QTY ,F.REMAIN_WT FROM CS_FINISH_GOODS F ,CS_MATERIAL M WHERE F.MAT_CODE = M.MAT_CODE AND PACK_NO = @PROCESS_NO "
            ' Despite its name, the @PROCESS_NO parameter carries the pallet number here.
            SqlCmd2.Parameters.AddWithValue("@PROCESS_NO", TbxPalette.Text.Trim)
            Dim R As SqlClient.SqlDataReader = SqlCmd2.ExecuteReader
            If R.Read Then
                If R.Item("OUT_FLAG").ToString <> "*" Then
                    TbxPalette.Text = R("PACK_NO").ToString
                    TbxSpec.Text = R("MAT_SPEC").ToString
                    TbxMatCode.Text = R("MAT_CODE").ToString
                    TbxSize.Text = R("SIZE").ToString

                    ' The quantity and weight offered are the remaining amounts, not the original
                    ' ones.
                    TbxQty.Text = R("REMAIN_QTY").ToString
                    TbxWt.Text = R("REMAIN_WT").ToString
                Else
                    MsgBox("This Pallete No. Not Found")
                    ClearDetailGrid()
                    Exit Sub
                End If
            Else
                ' The first reader has to be closed before the same connection runs a second
                ' query. The command is reused, and the extra @PROCESS_NO parameter it still holds
                ' is not referenced by the new text.
                R.Close()
                SqlCmd2.CommandText = "SELECT C.MAT_NO ,M.MAT_SPEC ,C.OUT_FLAG, C.MAT_CODE ,C.SIZE , C.P_REMAIN_QTY , C.P_REMAIN_WT FROM CS_MOTHER_COIL C,CS_MATERIAL M WHERE C.MAT_CODE = M.MAT_CODE AND MAT_NO = @MAT_NO "
                SqlCmd2.Parameters.AddWithValue("@MAT_NO", TbxPalette.Text.Trim)
                Dim R2 As SqlClient.SqlDataReader = SqlCmd2.ExecuteReader
                If R2.Read Then
                    If R2.Item("OUT_FLAG").ToString <> "*" Then
                        TbxPalette.Text = R2("MAT_NO").ToString
                        TbxSpec.Text = R2("MAT_SPEC").ToString
                        TbxMatCode.Text = R2("MAT_CODE").ToString
                        TbxSize.Text = R2("SIZE").ToString

                        TbxQty.Text = R2("P_REMAIN_QTY").ToString
                        TbxWt.Text = R2("P_REMAIN_WT").ToString
                    Else
                        MsgBox("This Pallete No. Not Found")
                        ClearDetailGrid()
                        Exit Sub
                    End If
                Else
                    MsgBox("This Pallete No. Not Found")
                    ClearDetailGrid()
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            ' Any lookup error also clears the inputs, so a half-filled pallet cannot be added.
            ClearDetailGrid()
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' The order-sheet check runs first. A pallet already issued on an order sheet is not loaded,
    ''' and focus goes back to the pallet box.
    ''' </summary>
    Private Sub TbxPalette_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxPalette.Leave
        If TbxPalette.Text <> "" Then
            If Not IsOrderSheet() Then
                LoadDetailGrid()
            Else
                Me.TbxPalette.Focus()
            End If
        End If

    End Sub

    ''' <summary>
    ''' Copies the clicked grid row back into the pallet inputs, but only when the grid has focus
    ''' and holds rows. The grid row itself is not changed.
    ''' </summary>
    Private Sub GridControl1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.Click
        If GridControl1.IsFocused Then
            If DataTable1.Rows.Count > 0 Then
                TbxPalette.Text = (GridView1.GetFocusedRowCellValue("MAT_NO")).ToString
                TbxMatCode.Text = (GridView1.GetFocusedRowCellValue("MAT_CODE")).ToString
                TbxSpec.Text = (GridView1.GetFocusedRowCellValue("MAT_SPEC")).ToString
                TbxSize.Text = (GridView1.GetFocusedRowCellValue("MAT_SIZE")).ToString
                TbxQty.Text = (GridView1.GetFocusedRowCellValue("QTY")).ToString
                TbxWt.Text = (GridView1.GetFocusedRowCellValue("WT")).ToString
            End If
        End If
    End Sub

    ''' <summary>
    ''' Cancels the pallet of the focused row (CS_TRANFER_CANCEL takes one pack). Afterwards the form
    ''' is cleared whether or not the cancel succeeded.
    ''' </summary>
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        If (TbxProcessNo.Text.Trim = "") Then
            TbxProcessNo.Focus()
            Exit Sub
        End If

        Try
            sqlconn.Open()
            Dim tran As SqlClient.SqlTransaction
            tran = sqlconn.BeginTransaction

            Dim sqlcmd As SqlClient.SqlCommand
            sqlcmd = sqlconn.CreateCommand
            sqlcmd.Connection = sqlconn
            sqlcmd.Transaction = tran

            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[CS_TRANFER_CANCEL]"
            sqlcmd.Parameters.AddWithValue("@P_PROCESS_NO", IIf(TbxProcessNo.Text.Trim = "", System.DBNull.Value, TbxProcessNo.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@P_PACK_NO", (GridView1.GetFocusedRowCellValue("MAT_NO")).ToString)
            sqlcmd.Parameters.AddWithValue("@P_CUTSTOCK", "CUT")
            sqlcmd.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)

            sqlcmd.ExecuteNonQuery()
            tran.Commit()

            MsgBox("Data Cancel Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        TbxProcessNo.Text = ""
        DataSet1.Clear()
        SimpleButton6.Enabled = True
        SimpleButton4.Enabled = True
        BtnSave.Enabled = True
        Clearform()
    End Sub

    ''' <summary>
    ''' Resets the whole form to new-entry mode.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        Clearform()
    End Sub
    ''' <summary>
    ''' Clears the pallet inputs and header boxes, resets the date to today, enables save and both
    ''' grid buttons, unticks the sample flag and empties the grid through DataSet1.
    ''' </summary>
    Private Sub Clearform()
        ClearDetailGrid()
        TbxProcessNo.Text = ""
        TbxAddress1.Text = ""
        TbxAddress2.Text = ""
        TbxCustCode.Text = ""
        tbxPoNo.Text = ""
        tbxOrderNo.Text = ""
        TbxCustName.Text = ""
        TbxRemark.Text = ""
        TbxDate.Text = DateFunction.THDateNow()
        SimpleButton6.Enabled = True
        SimpleButton4.Enabled = True
        BtnSave.Enabled = True
        ChkSample.Checked = False
        DataSet1.Clear()
    End Sub

    ''' <summary>
    ''' Shows the transfer report for the current process number. The wait cursor is restored in
    ''' Finally, even when the report fails.
    ''' </summary>
    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            ReportViewerMini1.AddParameterWithValue("ProcessNo", TbxProcessNo.Text.Trim)
            ReportViewerMini1.ViewReport()

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
End Class
