' Keeps a process record: a header with customer, date and remark, plus a list of pallets held in
' DataTable1. Typing a process number loads the header and items from CS_MAT_TRANFER and
' CS_MAT_TRANFER_ITEM, and loads the customer through LoadCustCode. Typing a pallet number looks
' it up in CS_FINISH_GOODS, and the add button then appends it to DataTable1 in memory only.
' Saving calls a header stored procedure, takes the process number it returns, calls a detail
' procedure once per row in the same transaction, and reloads. All database work shares the one
' connection sqlconn, and every method that opens it closes it again in a Finally block.
Imports DevExpress.XtraEditors
Imports FenvoRix.DateFunction
Imports FenvoRix.Configuration
Imports DevExpress.XtraGrid
Imports System.Data.SqlClient

Public Class CSSA

#Region "FUNCTION"
    ''' <summary>
    ''' Overwrites the given column with each row's position plus one, so the numbers run 1..n in
    ''' current row order; for example items 1, 3, 4 become 1, 2, 3. An empty table is left
    ''' unchanged.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim i As Integer
        For i = 0 To DT.Rows.Count - 1
            DT.Rows(i).Item(ItemColName) = i + 1
        Next
    End Sub
    ''' <summary>
    ''' Returns the form to a blank new entry: pallet and header boxes emptied, the date set to
    ''' today, the three action buttons enabled and DataSet1 cleared.
    ''' </summary>
    Private Sub Clearform()
        Call ClearDetailGrid()

        TbxProcessNo.Text = ""

        TbxAddress1.Text = ""
        TbxAddress2.Text = ""
        TbxCustCode.Text = ""
        TbxCustName.Text = ""
        TbxRemark.Text = ""
        TbxDate.Text = THDateNow()

        SimpleButton6.Enabled = True
        SimpleButton4.Enabled = True
        BtnSave.Enabled = True

        DataSet1.Clear()

    End Sub
    Private Sub LoadDetail(ByVal ProcessNo As String)

        TbxProcessNo.Text = ProcessNo

        Try

            ' Closed first because Open throws if the shared connection is already open.
            sqlconn.Close()
            sqlconn.Open()

            Dim DRead As SqlDataReader

            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand

            ' A blank number leads to no query; it has only been copied into the box.
            If Not TbxProcessNo.Text.Trim = "" Then

                sqlcmd.CommandText = " SELECT T.CANCEL_FLAG , T.PROCESS_NO , convert(varchar(30),T.PROCESS_DATE,103) process_date , " & _
                                        "T.CUST_CODE , T.REMARK , " & _
                                        "TI.ITEM, TI.PACK_NO MAT_NO, TI.MAT_CODE, TI.SPEC MAT_SPEC, TI.SIZE MAT_SIZE, " & _
                                        "TI.QTY, TI.WT " & _
                                        " FROM CS_MAT_TRANFER T , CS_MAT_TRANFER_ITEM TI " & _
                                        " WHERE T.PROCESS_NO = TI.PROCESS_NO" & _
                                        " AND T.PROCESS_NO = @PROCESS_NO "

                sqlcmd.Parameters.AddWithValue("@PROCESS_NO", TbxProcessNo.Text.Trim)

                DRead = sqlcmd.ExecuteReader

                ' Only the first joined row is read, to check CANCEL_FLAG and fill the header.
                ' Because the header is inner-joined with its items, a process with no item rows
                ' is reported as not found, just like a cancelled one.
                If DRead.Read Then

                    If Not DRead("CANCEL_FLAG").ToString = "*" Then

                        TbxDate.Text = DRead("PROCESS_DATE").ToString
                        TbxCustCode.Text = DRead("CUST_CODE").ToString
                        TbxRemark.Text = DRead("REMARK").ToString

                        ' The reader must be closed before LoadCustCode, which closes and reopens
                        ' the same connection and runs its own reader on it.
                        DRead.Close()

                        Call LoadCustCode()

                        ' LoadCustCode leaves sqlconn closed. SqlDataAdapter.Fill opens a closed
                        ' connection for its query and closes it again, so no Open is needed here.
                        ' This query returns CONTRACT_NO, which the add and save code use, where
                        ' the first query returned MAT_CODE.
                        Dim DA As New SqlDataAdapter

                        DA.SelectCommand = sqlconn.CreateCommand
                        DA.SelectCommand.CommandText = " SELECT T.PROCESS_NO , T.PROCESS_DATE , " & _
                                                            "T.CUST_CODE , T.REMARK , " & _
                                                            "TI.ITEM, TI.PACK_NO MAT_NO,TI.CONTRACT_NO, TI.SPEC MAT_SPEC, TI.SIZE MAT_SIZE, " & _
                                                            "TI.QTY, TI.WT " & _
                                                            " FROM CS_MAT_TRANFER T , CS_MAT_TRANFER_ITEM TI " & _
                                                            " WHERE T.PROCESS_NO = TI.PROCESS_NO" & _
                                                            " AND T.PROCESS_NO = @PROCESS_NO "


                        DA.SelectCommand.Parameters.AddWithValue("@PROCESS_NO", TbxProcessNo.Text.Trim)

                        ' Cleared first because Fill can add to rows already in the table, so a
                        ' reload without it could duplicate the list.
                        DataSet1.Clear()
                        DA.Fill(DataTable1)

                        ' Renumbers ITEM 1..n in fetched order, whatever numbers the database
                        ' holds.
                        Call RearrangeItem(DataTable1, "ITEM")

                    Else
                        MsgBox("This [Process No.] not Found.")
                        Call Clearform()
                        TbxProcessNo.Focus()
                    End If
                Else
                    MsgBox("This [Process No.] not Found.")
                    Call Clearform()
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
    ''' Looks up the code in TbxCustCode and fills code, name and both address lines from the first
    ''' match. If nothing matches, it shows a message, focuses the code box and leaves the other
    ''' boxes as they were. Errors are shown rather than thrown, and the connection is closed in
    ''' every case.
    ''' </summary>
    Private Sub LoadCustCode()
        Dim DRead As SqlDataReader
        sqlconn.Close()

        Try
            sqlconn.Open()

            Dim sqlcmd As SqlCommand

            sqlcmd = sqlconn.CreateCommand
            sqlcmd.CommandText = " select CUST_CODE, CUST_NAME, ADDRESS1, ADDRESS2, CREDIT " & _
                                      " from CS_CUSTOMER where CUST_CODE = @CUST_CODE "

            sqlcmd.Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text.Trim)
            DRead = sqlcmd.ExecuteReader()

            If DRead.Read Then

                TbxCustCode.Text = DRead("CUST_CODE").ToString
                TbxCustName.Text = DRead("CUST_NAME").ToString
                TbxAddress1.Text = DRead("ADDRESS1").ToString
                TbxAddress2.Text = DRead("ADDRESS2").ToString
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
    ''' Returns the largest value in the column as read by Val, or 0 for an empty table. With items
    ''' 1, 2 and 5 it returns 5, so the next added row gets 6. Val reads a non-numeric entry as 0.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim DR As DataRow
        Dim RetItem As Integer = 0
        For Each DR In DT.Rows
            If RetItem < Val(DR.Item(ItemColName)) Then RetItem = Val(DR.Item(ItemColName))
        Next
        Return RetItem
    End Function
    ''' <summary>
    ''' Empties the pallet entry boxes that the add button copies into a new row; TbxINDate is not
    ''' among them.
    ''' </summary>
    Private Sub ClearDetailGrid()
        TbxPalette.Text = ""
        TbxContractNo.Text = ""
        TbxSpec.Text = ""
        TbxQty.Text = ""
        TbxWt.Text = ""
    End Sub
    Private Sub LoadDetailGrid()
        Try
            sqlconn.Open()
            Dim sqlcmd2 As SqlCommand
            sqlcmd2 = sqlconn.CreateCommand

            sqlcmd2.CommandText = "SELECT M.MAT_SPEC ,F.PACK_NO,F.OUT_FLAG , F.MAT_CODE ,F.CONTRACT_NO , F.SIZE ,F.REMAIN_QTY ,F.REMAIN_WT, CONVERT(VARCHAR(10),F.IN_DATE,103) IN_DATE FROM CS_FINISH_GOODS F ,CS_MATERIAL M WHERE F.MAT_CODE = M.MAT_CODE AND PACK_NO = @PROCESS_NO "
            sqlcmd2.Parameters.AddWithValue("@PROCESS_NO", TbxPalette.Text.Trim)

            Dim Dr As SqlDataReader
            Dr = sqlcmd2.ExecuteReader()

            If Dr.Read Then
                ' OUT_FLAG "*" is reported as not found. The typed number is removed from the box,
                ' and the detail boxes are not refilled.
                If Not Dr("OUT_FLAG").ToString = "*" Then

                    TbxPalette.Text = Dr("PACK_NO").ToString
                    TbxSpec.Text = Dr("MAT_SPEC").ToString
                    TbxContractNo.Text = Dr("CONTRACT_NO").ToString
                    TbxQty.Text = Dr("REMAIN_QTY").ToString
                    TbxWt.Text = Dr("REMAIN_WT").ToString
                    ' TbxINDate is filled only here, and SimpleButton6_Click compares it with the
                    ' process date.
                    TbxINDate.Text = Dr("IN_DATE").ToString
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

    Private Sub CSSA_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavCSSA.Enabled = True
    End Sub

    ''' <summary>
    ''' Needs a customer code and at least one row in DataTable1. The header procedure runs first
    ''' and yields the process number. The detail procedure then runs once per row, and the saved
    ''' record is reloaded from the database.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If TbxCustCode.Text = "" Then
            MsgBox("Please Fill [Cust Code] before Add.")
            Exit Sub
        End If

        If DataTable1.Rows.Count > 0 Then

            Try

                sqlconn.Open()

                ' The header call and every item call use this one transaction, so they are
                ' committed together by the single Commit after the loop.
                Dim Tran As SqlTransaction = sqlconn.BeginTransaction()

                Dim sqlcmd1 As SqlCommand
                sqlcmd1 = sqlconn.CreateCommand
                sqlcmd1.Connection = sqlconn
                sqlcmd1.Transaction = Tran
                sqlcmd1.CommandType = CommandType.StoredProcedure

                sqlcmd1.CommandText = "[CS_SALE_SCRAP_HEADER]"

                ' A blank process number is sent as NULL, and the procedure returns the number it
                ' used in @P_OUT_PROCESS_NO.
                sqlcmd1.Parameters.AddWithValue("@P_PROCESS_NO", IIf(TbxProcessNo.Text.Trim = "", DBNull.Value, TbxProcessNo.Text.Trim))
                sqlcmd1.Parameters.AddWithValue("@P_PROCESS_DATE", IIf(TbxDate.Text.Trim = "", DBNull.Value, ThDate2DBDate(TbxDate.Text.Trim)))
                sqlcmd1.Parameters.AddWithValue("@P_CUST_CODE", TbxCustCode.Text.Trim)
                sqlcmd1.Parameters.AddWithValue("@P_REMARK", IIf(TbxRemark.Text.Trim = "", DBNull.Value, TbxRemark.Text.Trim))
                sqlcmd1.Parameters.Add("@P_OUT_PROCESS_NO", SqlDbType.VarChar, 255)
                sqlcmd1.Parameters("@P_OUT_PROCESS_NO").Direction = ParameterDirection.Output
                sqlcmd1.Parameters.AddWithValue("@p_user_id", LoginUser)
                sqlcmd1.Parameters.AddWithValue("@P_CUTSTOCK", "CUT")
                sqlcmd1.Parameters.AddWithValue("@P_TYPE_SCRAP", "SCR")

                sqlcmd1.ExecuteNonQuery()
                ' Written back before the detail calls, because the detail command reads the
                ' process number from this box.
                TbxProcessNo.Text = sqlcmd1.Parameters("@P_OUT_PROCESS_NO").Value

                Dim sqlcmd As SqlCommand
                sqlcmd = sqlconn.CreateCommand
                sqlcmd.Connection = sqlconn
                sqlcmd.Transaction = Tran
                sqlcmd.CommandType = CommandType.StoredProcedure

                sqlcmd.CommandText = "[CS_TRANFER_SALE_SCRAP_DETAIL]"

                sqlcmd.Parameters.AddWithValue("@P_PROCESS_NO", TbxProcessNo.Text.Trim)
                sqlcmd.Parameters.AddWithValue("@P_PROCESS_DATE", IIf(TbxDate.Text.Trim = "", DBNull.Value, ThDate2DBDate(TbxDate.Text.Trim)))

                ' These six parameters are created once and given new values for each row in the
                ' loop below.
                sqlcmd.Parameters.Add("@P_ITEM", SqlDbType.VarChar)
                sqlcmd.Parameters.Add("@P_MAT_NO", SqlDbType.VarChar)
                sqlcmd.Parameters.Add("@P_CONTRACT_NO", SqlDbType.VarChar)
                sqlcmd.Parameters.Add("@P_SPEC", SqlDbType.VarChar)
                sqlcmd.Parameters.Add("@P_QTY", SqlDbType.VarChar)
                sqlcmd.Parameters.Add("@P_WT", SqlDbType.VarChar)
                ' Material code and size are always sent as NULL for every row.
                sqlcmd.Parameters.AddWithValue("@P_MAT_CODE", DBNull.Value)
                sqlcmd.Parameters.AddWithValue("@P_SIZE", DBNull.Value)
                sqlcmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)
                sqlcmd.Parameters.AddWithValue("@P_CUTSTOCK", "CUT")


                Dim i As Integer
                For i = 0 To DataTable1.Rows.Count - 1

                    ' Item numbers are sent as the row position plus one, not taken from the ITEM
                    ' column, so any gap in ITEM is not stored.
                    sqlcmd.Parameters("@P_ITEM").Value = (i + 1).ToString
                    sqlcmd.Parameters("@P_MAT_NO").Value = DataTable1.Rows(i).Item("MAT_NO")
                    sqlcmd.Parameters("@P_CONTRACT_NO").Value = DataTable1.Rows(i).Item("CONTRACT_NO")
                    sqlcmd.Parameters("@P_SPEC").Value = DataTable1.Rows(i).Item("MAT_SPEC")
                    sqlcmd.Parameters("@P_QTY").Value = DataTable1.Rows(i).Item("QTY")
                    sqlcmd.Parameters("@P_WT").Value = DataTable1.Rows(i).Item("WT")

                    sqlcmd.ExecuteNonQuery()

                Next

                Tran.Commit()
                BtnSave.Enabled = True

                ' Reloads the record just saved, which also renumbers the list. LoadDetail closes
                ' and reopens sqlconn itself, and the Finally below closes it again.
                Call LoadDetail(TbxProcessNo.Text)

                MsgBox("Data Save Completed.")

            Catch ex As Exception

                MsgBox(ex.Message)

            Finally

                sqlconn.Close()

            End Try

        Else
            ' No Have detail data select line
            MsgBox("Please Fill [Pallete No.] before Save.")
            Call TbxPalette.Focus()
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Cancels only the pallet in the focused row, calling CS_TRANFER_CANCEL with the process
    ''' number and that row's MAT_NO in a transaction of its own. It needs a focused row and a
    ''' process number, and it asks for confirmation first.
    ''' </summary>
    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton4.Click
        If GridView1.FocusedRowHandle = GridControl.InvalidRowHandle Then Exit Sub

        If TbxProcessNo.Text.Trim = "" Then
            TbxProcessNo.Focus()
            Exit Sub
        End If

        If MsgBox("Do you want to Cancel Pallete no. ['" & GridView1.GetFocusedRowCellValue("MAT_NO").ToString & "' ]", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then

            Try

                sqlconn.Open()

                Dim Tran As SqlTransaction = sqlconn.BeginTransaction()

                Dim sqlcmd As SqlCommand
                sqlcmd = sqlconn.CreateCommand
                sqlcmd.Connection = sqlconn
                sqlcmd.Transaction = Tran
                sqlcmd.CommandType = CommandType.StoredProcedure

                sqlcmd.CommandText = "[CS_TRANFER_CANCEL]"

                sqlcmd.Parameters.AddWithValue("@P_PROCESS_NO", IIf(TbxProcessNo.Text.Trim = "", DBNull.Value, TbxProcessNo.Text.Trim))
                sqlcmd.Parameters.AddWithValue("@P_PACK_NO", GridView1.GetFocusedRowCellValue("MAT_NO").ToString)
                sqlcmd.Parameters.AddWithValue("@P_CUTSTOCK", "CUT")
                sqlcmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)
                sqlcmd.ExecuteNonQuery()

                Tran.Commit()

                MsgBox("Data Cancel Completed.")

            Catch ex As Exception

                MsgBox(ex.Message)

            Finally

                sqlconn.Close()

            End Try

            ' These steps run after the Try whether the cancel succeeded or failed, so the list is
            ' always reloaded from the database afterwards.
            BtnSave.Enabled = True
            Call LoadDetail(TbxProcessNo.Text)
            SimpleButton6.Enabled = True
            SimpleButton4.Enabled = True
            Call RearrangeItem(DataTable1, "ITEM")

        End If

    End Sub

    ''' <summary>
    ''' Adds the pallet in the entry boxes to DataTable1 in memory only; nothing reaches the
    ''' database until BtnSave_Click. An empty pallet box does nothing, and a MAT_NO already in the
    ''' list is refused.
    ''' </summary>
    Private Sub SimpleButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton6.Click
        Dim DR, DRNew As DataRow
        Dim DateRem As DateTime
        Dim DateIn As DateTime
        If TbxPalette.Text = "" Then Exit Sub
        For Each DR In DataTable1.Rows
            If DR.Item("MAT_NO") = TbxPalette.Text.Trim Then
                MsgBox("This Item was already Added.")
                Exit Sub
            End If
        Next

        'Check In Date > Remark Date, Not Save
        DateRem = DateTime.Parse(ThDate2DBDate(TbxDate.Text), New System.Globalization.CultureInfo("en-US"))
        ' Both dates go through ThDate2DBDate and are parsed as en-US. The test is strictly
        ' greater, so a pallet received on the process date itself is accepted, while one received
        ' a day later shows the message and is not added.
        DateIn = DateTime.Parse(ThDate2DBDate(TbxINDate.Text), New System.Globalization.CultureInfo("en-US"))
        If DateIn > DateRem Then
            MessageBox.Show("วันที่ของ F/G ต้องรับเข้าก่อนวันที่ทำ Scrap Sale")
            Exit Sub
        End If
        Try
            DRNew = DataTable1.NewRow
            ' The new ITEM is one above the current maximum: 4 when items 1 to 3 exist, or 1 for
            ' an empty list.
            DRNew.Item("ITEM") = FindMaxItem(DataTable1, "ITEM") + 1
            DRNew.Item("MAT_NO") = TbxPalette.Text.Trim
            DRNew.Item("CONTRACT_NO") = TbxContractNo.Text.Trim
            DRNew.Item("MAT_SPEC") = TbxSpec.Text.Trim
            DRNew.Item("QTY") = TbxQty.Text.Trim
            DRNew.Item("WT") = TbxWt.Text.Trim
            DataTable1.Rows.Add(DRNew)

            ' Cleared only after the row is added, leaving the entry boxes ready for the next
            ' pallet.
            Call ClearDetailGrid()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub TbxPalette_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPalette.Leave
        ' The lookup runs when the box loses focus and is not empty.
        If TbxPalette.Text <> "" Then Call LoadDetailGrid()
        ' Tested after the lookup, so a pallet that LoadDetailGrid reported as not found, and
        ' therefore emptied, also has its detail boxes cleared.
        If TbxPalette.Text = "" Then
            Call ClearDetailGrid()
        End If

    End Sub

    ''' <summary>
    ''' A blank number empties DataSet1 but leaves the header boxes alone; any other number is
    ''' loaded through LoadDetail. The three action buttons end up enabled in both cases.
    ''' </summary>
    Private Sub TbxProcessNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxProcessNo.Leave

        If TbxProcessNo.Text.Trim = "" Then
            TbxProcessNo.Text = ""
            DataSet1.Clear()
            SimpleButton6.Enabled = True
            SimpleButton4.Enabled = True
            BtnSave.Enabled = True
        Else

            Call LoadDetail(TbxProcessNo.Text.Trim)

            BtnSave.Enabled = True
            SimpleButton6.Enabled = True
            SimpleButton4.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Name and addresses are blanked first, so a failed lookup does not leave another customer's
    ''' details beside the new code. LoadCustCode catches its own errors, so the Try here mainly
    ''' adds another close of the connection.
    ''' </summary>
    Private Sub TbxCustCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxCustCode.Leave
        TbxCustName.Text = ""
        TbxAddress1.Text = ""
        TbxAddress2.Text = ""

        If TbxCustCode.Text.Trim = "" Then
            TbxCustCode.Text = ""
            Exit Sub
        End If

        Try
            Call LoadCustCode()

        Catch ex As Exception

            MsgBox(ex.Message)

        Finally

            sqlconn.Close()

        End Try

    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        Call Clearform()
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        If TbxProcessNo.Text.Trim = "" Then
            TbxProcessNo.Focus()
            Exit Sub
        End If

        Try

            sqlconn.Open()

            Dim Tran As SqlTransaction = sqlconn.BeginTransaction()

            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand
            sqlcmd.Connection = sqlconn
            sqlcmd.Transaction = Tran
            sqlcmd.CommandType = CommandType.StoredProcedure

            sqlcmd.CommandText = "[CS_TRANFER_CANCEL]"

            sqlcmd.Parameters.AddWithValue("@P_PROCESS_NO", IIf(TbxProcessNo.Text.Trim = "", DBNull.Value, TbxProcessNo.Text.Trim))
            sqlcmd.Parameters.Add("@P_PACK_NO", SqlDbType.VarChar)
            sqlcmd.Parameters.AddWithValue("@P_CUTSTOCK", "CUT")
            sqlcmd.Parameters.AddWithValue("@P_USER_ID", LoginUser)

            Dim i As Integer
            For i = 0 To DataTable1.Rows.Count - 1

                sqlcmd.Parameters("@P_PACK_NO").Value = DataTable1.Rows(i).Item("MAT_NO")

                sqlcmd.ExecuteNonQuery()

            Next

            Tran.Commit()

        Catch ex As Exception

            MsgBox(ex.Message)
            ' Leaving here skips the success message and the clear, while the Finally block still
            ' closes the connection.
            Exit Sub

        Finally

            sqlconn.Close()

        End Try

        MsgBox("Data Cancel Completed.")
        ' The form is cleared after a successful cancel, including the process number.
        Call Clearform()
        BtnSave.Enabled = True
        SimpleButton6.Enabled = True
        SimpleButton4.Enabled = True
    End Sub

    ''' <summary>
    ''' Passes the trimmed process number to the report as ProcessNo. The cursor is reset in Finally
    ''' whether or not the report opens.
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

    ''' <summary>
    ''' Runs before any handler uses sqlconn, so every query on this form depends on the connection
    ''' string set here.
    ''' </summary>
    Private Sub CSSA_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Connect DB
        sqlconn.ConnectionString = GetSqlConnString()
        'Initial Report
        ReportViewerMini1.InitReport(New CSSA_Report())
        'Date In Textbox are Now
        TbxDate.Text = THDateNow()
    End Sub

End Class
