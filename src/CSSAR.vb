' Runs a scrap return form: the user picks a customer, stages pallets from finished goods into
' DataTable1, and saves them through stored procedures in one transaction. Typing an existing
' process number reloads that document, and the user can cancel one pallet or the whole document.
' All database work shares the single sqlconn connection, and every routine closes it in its
' Finally block. A pallet must be looked up by TbxPalette_Leave before SimpleButton6 can stage it,
' because that lookup fills the spec, quantity, weight and in-date fields the new row copies.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Globalization

Public Class CSSAR


#Region "FUNCTION"
    ''' <summary>
    ''' Renumbers the given column 1..n in current row order, so items 1,3,4 become 1,2,3. An empty
    ''' table is left unchanged.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        For I As Integer = 0 To DT.Rows.Count - 1
            DT.Rows(I).Item(ItemColName) = I + 1
        Next
    End Sub
    ''' <summary>
    ''' Resets the header fields and sets the date back to today. Re-enables the add, remove and
    ''' save buttons, and clears every table in DataSet1.
    ''' </summary>
    Private Sub Clearform()

        ClearDetailGrid()

        TbxProcessNo.Text = ""
        TbxAddress1.Text = ""
        TbxAddress2.Text = ""
        TbxCustCode.Text = ""
        TbxCustName.Text = ""
        TbxRemark.Text = ""

        TbxDate.Text = DateFunction.THDateNow
        SimpleButton6.Enabled = True
        SimpleButton4.Enabled = True
        BtnSave.Enabled = True

        DataSet1.Clear()

    End Sub
    ''' <summary>
    ''' Loads a saved document by process number. The header comes from the first joined row and the
    ''' item lines from a second query. A document with no item rows returns nothing from the inner
    ''' join, so it is reported as not found.
    ''' </summary>
    Private Sub LoadDetail(ByVal ProcessNo As String)

        TbxProcessNo.Text = ProcessNo

        Try
            ' Closing first means Open does not fail when an earlier routine left the shared
            ' connection open.
            sqlconn.Close()
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            If TbxProcessNo.Text.Trim <> "" Then
                cmd.CommandText = " SELECT T.CANCEL_FLAG , T.PROCESS_NO , convert(varchar(30),T.PROCESS_DATE,103) process_date , T.CUST_CODE , T.REMARK , TI.ITEM, TI.PACK_NO MAT_NO, TI.MAT_CODE, TI.SPEC MAT_SPEC, TI.SIZE MAT_SIZE, TI.QTY, TI.WT " & _
                                    " FROM CS_MAT_TRANFER T , CS_MAT_TRANFER_ITEM TI " & _
                                    " WHERE T.PROCESS_NO = TI.PROCESS_NO AND T.PROCESS_NO = @PROCESS_NO "
                cmd.Parameters.AddWithValue("@PROCESS_NO", TbxProcessNo.Text.Trim)

                Dim Rd As SqlDataReader = cmd.ExecuteReader
                If Rd.Read() Then
                    ' A header whose CANCEL_FLAG is "*" is handled exactly like a missing one.
                    If Rd.Item("CANCEL_FLAG").ToString <> "*" Then
                        TbxDate.Text = Rd.Item("PROCESS_DATE").ToString
                        TbxCustCode.Text = Rd.Item("CUST_CODE").ToString
                        TbxRemark.Text = Rd.Item("REMARK").ToString
                        ' The reader must be closed here, because LoadCustCode closes and reopens
                        ' the same connection.
                        Rd.Close()
                        LoadCustCode()

                        ' LoadCustCode leaves sqlconn closed, and SqlDataAdapter.Fill opens a
                        ' closed connection itself and closes it again afterwards.
                        Dim DA As New SqlDataAdapter
                        DA.SelectCommand = sqlconn.CreateCommand
                        ' This query returns CONTRACT_NO, which BtnSave_Click and
                        ' SimpleButton6_Click use for each row.
                        DA.SelectCommand.CommandText = " SELECT T.PROCESS_NO , T.PROCESS_DATE , T.CUST_CODE , T.REMARK , TI.ITEM, TI.PACK_NO MAT_NO,TI.CONTRACT_NO, TI.SPEC MAT_SPEC, TI.SIZE MAT_SIZE, TI.QTY, TI.WT " & _
                                                    " FROM CS_MAT_TRANFER T , CS_MAT_TRANFER_ITEM TI " & _
                                                    " WHERE T.PROCESS_NO = TI.PROCESS_NO AND T.PROCESS_NO = @PROCESS_NO "
                        DA.SelectCommand.Parameters.AddWithValue("@PROCESS_NO", TbxProcessNo.Text.Trim)
                        DataSet1.Clear()
                        DA.Fill(DataTable1)
                        ' The stored ITEM values are replaced with 1..n, so the grid numbering has
                        ' no gaps after pallets have been cancelled.
                        RearrangeItem(DataTable1, "ITEM")
                    Else
                        MsgBox("This [Process No.] not Found.")
                        Clearform()
                        TbxProcessNo.Focus()

                    End If
                Else
                    MsgBox("This [Process No.] not Found.")
                    Clearform()
                    TbxProcessNo.Focus()
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Looks up the customer code in TbxCustCode and fills in the name and address fields. When the
    ''' code is not found, it only shows a message and refocuses the field. TbxCustCode_Leave clears
    ''' those fields beforehand.
    ''' </summary>
    Private Sub LoadCustCode()
        sqlconn.Close()
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            cmd.CommandText = " select CUST_CODE, CUST_NAME, ADDRESS1, ADDRESS2, CREDIT  from CS_CUSTOMER where CUST_CODE = @CUST_CODE "
            cmd.Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text.Trim)

            Dim Rd As SqlDataReader = cmd.ExecuteReader
            If Rd.Read() Then

                TbxCustCode.Text = Rd.Item("CUST_CODE").ToString
                TbxCustName.Text = Rd.Item("CUST_NAME").ToString
                TbxAddress1.Text = Rd.Item("ADDRESS1").ToString
                TbxAddress2.Text = Rd.Item("ADDRESS2").ToString
            Else
                MsgBox("This Customer not Found.")
                TbxCustCode.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Returns the highest numeric value in the column, or 0 for an empty table, so the first
    ''' staged row gets item 1. Val turns text that is not numeric into 0. With items 2 and 5 this
    ''' returns 5, and the next row gets 6.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim MaxItem As Integer = 0
        For Each Dr As DataRow In DT.Rows
            If MaxItem < Val(Dr.Item(ItemColName)) Then MaxItem = CInt(Val(Dr.Item(ItemColName)))
        Next
        Return MaxItem
    End Function
    ''' <summary>
    ''' Clears the pallet entry fields after a row is staged or a lookup fails.
    ''' </summary>
    Private Sub ClearDetailGrid()
        TbxPalette.Text = ""
        TbxContractNo.Text = ""
        TbxSpec.Text = ""
        TbxQty.Text = ""
        TbxWt.Text = ""
    End Sub
    ''' <summary>
    ''' Looks up the pallet number in TbxPalette against CS_FINISH_GOODS.PACK_NO, despite the
    ''' parameter's name. It fills the entry fields with the remaining quantity and weight.
    ''' </summary>
    Private Sub LoadDetailGrid()
        Try

            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand

            ' Style 103 formats IN_DATE as dd/mm/yyyy. SimpleButton6_Click later converts it with
            ' ThDate2DBDate.
            cmd.CommandText = "SELECT M.MAT_SPEC ,F.PACK_NO,F.OUT_FLAG , F.MAT_CODE ,F.CONTRACT_NO , F.SIZE ,F.REMAIN_QTY ,F.REMAIN_WT, CONVERT(VARCHAR(10),F.IN_DATE,103) IN_DATE " & _
                                "FROM CS_FINISH_GOODS F ,CS_MATERIAL M WHERE F.MAT_CODE = M.MAT_CODE AND PACK_NO = @PROCESS_NO "
            cmd.Parameters.AddWithValue("@PROCESS_NO", TbxPalette.Text.Trim)
            Dim Rd As SqlDataReader = cmd.ExecuteReader
            If Rd.Read() Then
                ' A pallet whose OUT_FLAG is "*" is treated as not found. The pallet field is
                ' blanked so TbxPalette_Leave clears the rest.
                If Rd.Item("OUT_FLAG").ToString <> "*" Then
                    TbxPalette.Text = Rd.Item("PACK_NO").ToString
                    TbxSpec.Text = Rd.Item("MAT_SPEC").ToString
                    TbxContractNo.Text = Rd.Item("CONTRACT_NO").ToString
                    TbxQty.Text = Rd.Item("REMAIN_QTY").ToString
                    TbxWt.Text = Rd.Item("REMAIN_WT").ToString
                    TbxINDate.Text = Rd.Item("IN_DATE").ToString
                Else
                    MsgBox("This Pallete No. Not Found")
                    TbxPalette.Text = ""
                End If

            Else
                MsgBox("This Pallete No. Not Found")
                TbxPalette.Text = ""
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
#End Region

#Region "EVENT"
    ''' <summary>
    ''' Re-enables this form's navigation entry in MainMenu1 once the form closes.
    ''' </summary>
    Private Sub CSSA_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavCSSAR.Enabled = True
    End Sub
#Region "BUTTON CLICKED"
    ''' <summary>
    ''' Saves the staged pallets as one document. A header procedure returns the process number, and
    ''' a detail procedure is then called once per row. All of these calls run in a single
    ''' transaction.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If TbxCustCode.Text = "" Then
            MsgBox("Please Fill [Cust Code] before Add.")
            Exit Sub
        End If
        ' With no staged rows nothing is sent, and the user is prompted for a pallet instead.
        If DataTable1.Rows.Count > 0 Then
            Try

                Dim cmd As SqlCommand
                Dim sqltran As SqlTransaction
                sqlconn.Open()
                sqltran = sqlconn.BeginTransaction
                Dim cmdMaster As SqlCommand = sqlconn.CreateCommand
                cmdMaster.Connection = sqlconn
                cmdMaster.Transaction = sqltran
                cmdMaster.CommandType = CommandType.StoredProcedure
                cmdMaster.CommandText = "[CS_SALE_SCRAP_HEADER]"

                ' A blank process number is passed as DBNull. The number the procedure assigns
                ' comes back through @P_OUT_PROCESS_NO.
                cmdMaster.Parameters.AddWithValue("@P_PROCESS_NO", IIf(TbxProcessNo.Text.Trim = "", DBNull.Value, TbxProcessNo.Text.Trim))
                cmdMaster.Parameters.AddWithValue("@P_PROCESS_DATE", IIf(TbxDate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxDate.Text.Trim)))
                cmdMaster.Parameters.AddWithValue("@P_CUST_CODE", TbxCustCode.Text.Trim)
                cmdMaster.Parameters.AddWithValue("@P_REMARK", TbxRemark.Text.Trim)
                cmdMaster.Parameters.Add("@P_OUT_PROCESS_NO", SqlDbType.VarChar, 255)
                cmdMaster.Parameters("@P_OUT_PROCESS_NO").Direction = ParameterDirection.Output
                cmdMaster.Parameters.AddWithValue("@p_user_id", Configuration.LoginUser)
                cmdMaster.Parameters.AddWithValue("@P_CUTSTOCK", "CUT")
                cmdMaster.Parameters.AddWithValue("@P_TYPE_SCRAP", "RTN")

                cmdMaster.ExecuteNonQuery()
                ' The returned process number is written to the form before the detail calls, so
                ' every item row is saved under it.
                TbxProcessNo.Text = cmdMaster.Parameters("@P_OUT_PROCESS_NO").Value

                cmd = sqlconn.CreateCommand
                cmd.Connection = sqlconn
                cmd.Transaction = sqltran
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandText = "[CS_TRANFER_SALE_SCRAP_DETAIL]"
                cmd.Parameters.AddWithValue("@P_PROCESS_NO", TbxProcessNo.Text.Trim)
                cmd.Parameters.AddWithValue("@P_PROCESS_DATE", IIf(TbxDate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxDate.Text.Trim)))
                ' One command is reused for all rows. Only the parameters added without values are
                ' reassigned on each pass.
                cmd.Parameters.Add("@P_ITEM", SqlDbType.VarChar)
                cmd.Parameters.Add("@P_MAT_NO", SqlDbType.VarChar)
                cmd.Parameters.Add("@P_CONTRACT_NO", SqlDbType.VarChar)
                cmd.Parameters.Add("@P_SPEC", SqlDbType.VarChar)
                cmd.Parameters.Add("@P_QTY", SqlDbType.VarChar)
                cmd.Parameters.Add("@P_WT", SqlDbType.VarChar)
                cmd.Parameters.AddWithValue("@P_MAT_CODE", DBNull.Value)
                cmd.Parameters.AddWithValue("@P_SIZE", DBNull.Value)
                cmd.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
                cmd.Parameters.AddWithValue("@P_CUTSTOCK", "CUT")


                For I As Integer = 0 To DataTable1.Rows.Count - 1
                    ' ITEM is sent as the row position plus one, not the row's ITEM value, so
                    ' saved items are always 1..n.
                    cmd.Parameters.Item("@P_ITEM").Value = (I + 1).ToString
                    cmd.Parameters.Item("@P_MAT_NO").Value = DataTable1.Rows(I).Item("MAT_NO")
                    cmd.Parameters.Item("@P_CONTRACT_NO").Value = DataTable1.Rows(I).Item("CONTRACT_NO")
                    cmd.Parameters.Item("@P_SPEC").Value = DataTable1.Rows(I).Item("MAT_SPEC")
                    cmd.Parameters.Item("@P_QTY").Value = DataTable1.Rows(I).Item("QTY")
                    cmd.Parameters.Item("@P_WT").Value = DataTable1.Rows(I).Item("WT")

                    cmd.ExecuteNonQuery()

                Next
                ' Commit runs only after every row succeeds. Any exception skips it, and Finally
                ' closes the connection.
                sqltran.Commit()
                BtnSave.Enabled = True
                ' Reloads from the database so the grid shows what was stored, with renumbered
                ' items.
                LoadDetail(TbxProcessNo.Text)

                MsgBox("Data Save Completed.")

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        Else
            MsgBox("Please Fill [Pallete No.] before Save.")
            TbxPalette.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Cancels only the pallet focused in the grid. The document must already have a process
    ''' number.
    ''' </summary>
    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton4.Click
        ' The grid's invalid row handle is treated as no row to take MAT_NO from.
        If GridView1.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            Exit Sub
        End If
        If TbxProcessNo.Text.Trim = "" Then
            TbxProcessNo.Focus()
            Exit Sub
        End If

        If MsgBox("Do you want to Cancel Pallete no. ['" & GridView1.GetFocusedRowCellValue("MAT_NO").ToString & "' ]", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            Try
                sqlconn.Open()

                Dim tran As SqlTransaction = sqlconn.BeginTransaction
                Dim commad As SqlCommand = sqlconn.CreateCommand
                commad.Connection = sqlconn
                commad.Transaction = tran
                commad.CommandType = CommandType.StoredProcedure
                commad.CommandText = "[CS_TRANFER_CANCEL]"
                commad.Parameters.AddWithValue("@P_PROCESS_NO", IIf(TbxProcessNo.Text.Trim = "", DBNull.Value, TbxProcessNo.Text.Trim))
                commad.Parameters.AddWithValue("@P_PACK_NO", GridView1.GetFocusedRowCellValue("MAT_NO").ToString)
                commad.Parameters.AddWithValue("@P_CUTSTOCK", "CUT")
                commad.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
                ' CS_TRANFER_CANCEL is called with this single pack number inside its own
                ' transaction.
                commad.ExecuteNonQuery()
                tran.Commit()
                MsgBox("Data Cancel Completed.")

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
            BtnSave.Enabled = True
            ' This runs outside the Try, so the grid is reloaded from the database whether or not
            ' the cancel succeeded.
            LoadDetail(TbxProcessNo.Text)

            SimpleButton6.Enabled = True
            SimpleButton4.Enabled = True
            RearrangeItem(DataTable1, "ITEM")
        End If
    End Sub
    ''' <summary>
    ''' Stages the looked-up pallet as a new row in DataTable1. Nothing reaches the database until
    ''' BtnSave_Click runs.
    ''' </summary>
    Private Sub SimpleButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton6.Click
        If TbxPalette.Text <> "" Then
            ' A pallet number that is already staged is rejected, so each MAT_NO appears at most
            ' once.
            For Each Dr As DataRow In DataTable1.Rows
                If Dr.Item("MAT_NO") = TbxPalette.Text.Trim Then
                    MsgBox("This Item was already Added.")
                    Exit Sub
                End If
            Next

            ' Both dates go through ThDate2DBDate and are parsed with en-US culture, so they can
            ' be compared as Date values.
            Dim THDate As Date = Date.Parse(DateFunction.ThDate2DBDate(TbxDate.Text), New CultureInfo("en-US"))
            Dim ENDate As Date = Date.Parse(DateFunction.ThDate2DBDate(TbxINDate.Text), New CultureInfo("en-US"))

            ' A pallet received after the document date is rejected, while the same day is
            ' allowed. For example, a document dated 01/03 with an in-date of 05/03 gives Compare
            ' > 0, so the row is refused.
            If Date.Compare(ENDate, THDate) > 0 Then
                MessageBox.Show("วันที่ของ F/G ต้องรับเข้าก่อนวันที่ทำ Scrap Return")
                Exit Sub
            End If

            Try
                Dim Dr As DataRow = DataTable1.NewRow
                ' The new row takes the highest existing item plus one rather than the row count.
                Dr.Item("ITEM") = FindMaxItem(DataTable1, "ITEM") + 1
                Dr.Item("MAT_NO") = TbxPalette.Text.Trim
                Dr.Item("CONTRACT_NO") = TbxContractNo.Text.Trim
                Dr.Item("MAT_SPEC") = TbxSpec.Text.Trim
                Dr.Item("QTY") = TbxQty.Text.Trim
                Dr.Item("WT") = TbxWt.Text.Trim

                DataTable1.Rows.Add(Dr)
                ClearDetailGrid()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        Clearform()
    End Sub
    ''' <summary>
    ''' Cancels the whole document. CS_TRANFER_CANCEL is called once per staged pallet, and all
    ''' calls share one transaction.
    ''' </summary>
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        If TbxProcessNo.Text.Trim = "" Then
            TbxProcessNo.Focus()
            Exit Sub
        End If
        Try
            sqlconn.Open()

            Dim tran As SqlTransaction = sqlconn.BeginTransaction
            Dim commad As SqlCommand = sqlconn.CreateCommand
            commad.Connection = sqlconn
            commad.Transaction = tran
            commad.CommandType = CommandType.StoredProcedure
            commad.CommandText = "[CS_TRANFER_CANCEL]"
            commad.Parameters.AddWithValue("@P_PROCESS_NO", IIf(TbxProcessNo.Text.Trim = "", DBNull.Value, TbxProcessNo.Text.Trim))
            commad.Parameters.Add("@P_PACK_NO", SqlDbType.VarChar)
            commad.Parameters.AddWithValue("@P_CUTSTOCK", "CUT")
            commad.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
            ' With no staged rows the loop does nothing, yet the transaction still commits and
            ' completion is reported.
            For I As Integer = 0 To DataTable1.Rows.Count - 1

                commad.Parameters.Item("@P_PACK_NO").Value = DataTable1.Rows(I).Item("MAT_NO")

                commad.ExecuteNonQuery()

            Next
            tran.Commit()

        Catch ex As Exception
            MsgBox(ex.Message)
            ' Exit Sub in the Catch still runs Finally, but it skips the success message and the
            ' form reset.
            Exit Sub
        Finally
            sqlconn.Close()
        End Try
        MsgBox("Data Cancel Completed.")
        Clearform()
        BtnSave.Enabled = True
        SimpleButton6.Enabled = True
        SimpleButton4.Enabled = True
    End Sub
    ''' <summary>
    ''' Passes the current process number to the report viewer as "ProcessNo". CSSA_Load set the
    ''' viewer up with CSSA_Report.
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
#End Region

    ''' <summary>
    ''' These are two separate checks, not If/Else. When LoadDetailGrid blanks a pallet it could not
    ''' find, the second check then clears the remaining entry fields.
    ''' </summary>
    Private Sub TbxPalette_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPalette.Leave
        If TbxPalette.Text <> "" Then LoadDetailGrid()
        If TbxPalette.Text = "" Then
            ClearDetailGrid()
        End If
    End Sub
    ''' <summary>
    ''' A blank process number drops all staged rows, while any other value loads that document. In
    ''' both cases the add, remove and save buttons are re-enabled.
    ''' </summary>
    Private Sub TbxProcessNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxProcessNo.Leave
        If TbxProcessNo.Text.Trim = "" Then
            TbxProcessNo.Text = ""
            DataSet1.Clear()
            SimpleButton6.Enabled = True
            SimpleButton4.Enabled = True
            BtnSave.Enabled = True
        Else
            LoadDetail(TbxProcessNo.Text.Trim)

            BtnSave.Enabled = True
            SimpleButton6.Enabled = True
            SimpleButton4.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' The name and address fields are cleared first, so they stay blank when LoadCustCode does not
    ''' find the code.
    ''' </summary>
    Private Sub TbxCustCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxCustCode.Leave
        '----- Customer ----- 
        TbxCustName.Text = ""
        TbxAddress1.Text = ""
        TbxAddress2.Text = ""
        If TbxCustCode.Text.Trim = "" Then
            TbxCustCode.Text = ""
        Else
            Try
                LoadCustCode()

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub
#End Region

#Region "LOAD FORM"
    ''' <summary>
    ''' The connection string must be set here, before any lookup or save uses sqlconn.
    ''' </summary>
    Private Sub CSSA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        sqlconn.ConnectionString = Configuration.GetSqlConnString 'server connection
        ReportViewerMini1.InitReport(New CSSA_Report)
        TbxDate.Text = DateFunction.THDateNow

    End Sub
#End Region

End Class
