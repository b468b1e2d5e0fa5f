' Records a transfer document made of a header (transfer-to customer, transfer and due dates,
' order sheet and job, consign flag, customer PO, remark) and a grid of material items held in
' DataTable1. Leave handlers on the code boxes look up customers, order sheets, materials and
' saved transfers, each opening and closing the shared sqlconn itself; a failed lookup shows a
' message and returns focus to the box. Items are added, edited and deleted only in memory, with
' their ITEM numbers kept as 1..n. Save runs a header procedure and then one detail procedure call
' per row inside one transaction, and the returned number in TbxTransferNo is what Cancel and a
' later reload act on.
Imports System.Data.SqlClient
''' <summary>
''' Every handler uses the one sqlconn and closes it in a Finally block, so no handler may open it
''' again while it is still open; the connection string is only set in the Load handler, which must
''' run first.
''' </summary>
Public Class CSSMTF1

#Region "Function Module"
    ''' <summary>
    ''' Blanks the header and entry fields, sets the transfer date to today from DateFunction and
    ''' empties DataSet1. The update button is hidden and Cancel is disabled because nothing loaded
    ''' or saved is left to act on. TbxTransferNo is left alone, so TbxTransferNo_Leave can clear
    ''' the form and still look up the typed number; callers that want a fresh form blank it
    ''' themselves.
    ''' </summary>
    Private Sub ClearControl()
        ' Clear Head
        Me.TbxTransferDate.Text = DateFunction.THDateNow
        Me.TbxDueDate.Text = ""
        Me.TbxCustCode.Text = ""
        Me.TbxCustName.Text = ""
        Me.TbxAddress1.Text = ""
        Me.TbxAddress2.Text = ""
        Me.TbxRemark.Text = ""
        Me.TbxOrderSheetNo.Text = ""
        Me.CboJobNo.Text = ""
        Me.ChkConsignFlag.Checked = False
        Me.CboCustPoNo.Text = "" ' MATERIAL CUST PO COMBO
        ' Clear Grid Entry
        Me.GTbxMatNo.Text = ""
        Me.GTbxMatCode.Text = ""
        Me.GTbxSpec.Text = ""
        Me.GTbxSize.Text = ""
        Me.GTbxQty.Text = ""
        Me.GTbxWt.Text = ""
        Me.GTbxCustData.Text = ""
        ' Clear Table
        Me.DataSet1.Clear()
        ' Update
        Me.BtnUpdateRow.Visible = False
        Me.BtnCancel.Enabled = False
    End Sub

    ''' <summary>
    ''' Val turns each cell into a number, so blank or non-numeric cells count as 0 and an empty
    ''' table returns 0, which makes the first added item 1. With items 1, 2 and 5 it returns 5, and
    ''' BtnAdd then gives the new row 6.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim MaxItem As Integer = 0
        Dim DR As DataRow
        For Each DR In DT.Rows
            If MaxItem < Val(DR(ItemColName)) Then
                MaxItem = Val(DR(ItemColName))
            End If
        Next
        Return MaxItem
    End Function

    ''' <summary>
    ''' Numbers the rows 1..n in their current order, closing gaps. After item 2 of 1, 2, 3 is
    ''' deleted, the rows 1 and 3 become 1 and 2. Rows still marked Deleted can't be written to, so
    ''' callers must remove them first with AcceptChanges.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim I As Integer
        For I = 0 To DT.Rows.Count - 1
            DT.Rows(I).Item(ItemColName) = I + 1
        Next
    End Sub

    ''' <summary>
    ''' Only jobs that are not cancelled and have job type 1, 2 or 6 are listed. Convert(int, ...)
    ''' sorts them as numbers, so "10" follows "9" instead of "1".
    ''' </summary>
    Private Sub GenJobNoList(ByVal OrderSheetNo As String)
        Dim sqlcmd As SqlCommand
        Dim sqlReader As SqlDataReader
        Try
            sqlconn.Open()
            sqlcmd = sqlconn.CreateCommand
            sqlcmd.CommandText = "select ORDER_SHEET_NO, JOB_NO" +
                                 " from CS_ORDER_SHEET" +
                                 " where CANCEL_FLAG is null" +
                                 " and (JOB_TYPE = 1 or JOB_TYPE = 2 or JOB_TYPE = 6)" +
                                 " and ORDER_SHEET_NO = @ORDER_SHEET_NO" +
                                 " order by Convert(int,JOB_NO)"
            sqlcmd.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            sqlReader = sqlcmd.ExecuteReader
            ' The old entries are removed only after the query runs. TbxOrderSheetNo_Leave has
            ' already emptied the list before it calls this method.
            Me.CboJobNo.Properties.Items.Clear()
            Do While sqlReader.Read = True
                Me.CboJobNo.Properties.Items.Add(sqlReader("JOB_NO").ToString)
            Loop
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The checks run in this order: customer code, transfer date, then at least one grid row. The
    ''' first failure shows its message, moves focus there and returns False, so only one problem is
    ''' reported per attempt. The due date, job and PO are optional and are sent as NULL when blank.
    ''' </summary>
    Private Function ValidatedSave() As Boolean
        ' CHECK DATA HEADER
        If Me.TbxCustCode.Text.Trim = "" Then
            MsgBox("Please Fill [Transfer To] before Save.")
            Me.TbxCustCode.Focus()
            Return False
        End If
        If Me.TbxTransferDate.Text.Trim = "" Then
            MsgBox("Please Fill [Transfer Date] before Save.")
            Me.TbxTransferDate.Focus()
            Return False
        End If
        ' CHECK DATA DETAIL
        If Me.DataTable1.Rows.Count = 0 Then
            MsgBox("Please Add Item Before Save.")
            Me.GTbxMatNo.Focus()
            Return False
        End If
        ' ALLCLEAR
        Return True
    End Function
#End Region

#Region "MODULE CSSMTF1"
    Private Sub CSSMTF1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavCSSMTF1.Enabled = True
    End Sub
#End Region

#Region "CSSMTF1_Load"
    Private Sub CSSMTF1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim sqlcmd As SqlCommand
        Dim sqlReader As SqlDataReader

        ' This must come before any query, since every other handler opens sqlconn with this
        ' string.
        Me.sqlconn.ConnectionString = Configuration.GetSqlConnString

        ' Query Data MATERIAL CUST PO
        Try
            sqlconn.Open()
            sqlcmd = sqlconn.CreateCommand
            ' Only POs that are neither cancelled nor closed go into the combo, and the list is
            ' loaded once per form load.
            sqlcmd.CommandText = "select CUST_PO_NO" +
                                 " from CS_CUST_PO" +
                                 " where CANCEL_FLAG is NULL AND CLOSE_FLAG IS NULL"
            sqlReader = sqlcmd.ExecuteReader
            Me.CboCustPoNo.Properties.Items.Clear()
            Do While sqlReader.Read = True
                Me.CboCustPoNo.Properties.Items.Add(sqlReader("CUST_PO_NO").ToString)
            Loop
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Clear Control
        Call ClearControl()
    End Sub
#End Region

#Region "TbxCustCode"
    Private Sub TbxCustCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxCustCode.Leave
        Dim sqlcmd As SqlCommand
        Dim sqlReader As SqlDataReader

        ' Clear
        Me.TbxCustName.Text = ""
        Me.TbxAddress1.Text = ""
        Me.TbxAddress2.Text = ""

        ' A code of only spaces is reduced to an empty box, and no query runs.
        If Me.TbxCustCode.Text.Trim = "" Then
            Me.TbxCustCode.Text = ""
            Exit Sub
        End If

        Try
            sqlconn.Open()
            sqlcmd = sqlconn.CreateCommand
            sqlcmd.CommandText = "select CUST_CODE, CUST_NAME, ADDRESS1, ADDRESS2" +
                                 " from CS_CUSTOMER" +
                                 " where CANCEL_FLAG is null" +
                                 " and CUST_CODE = @CUST_CODE"
            sqlcmd.Parameters.AddWithValue("@CUST_CODE", Me.TbxCustCode.Text.Trim)
            sqlReader = sqlcmd.ExecuteReader
            If sqlReader.Read = True Then
                ' When a customer is found, the code is replaced with the stored value, so the box
                ' shows the code as the database holds it.
                Me.TbxCustCode.Text = sqlReader("CUST_CODE").ToString
                Me.TbxCustName.Text = sqlReader("CUST_NAME").ToString
                Me.TbxAddress1.Text = sqlReader("ADDRESS1").ToString
                Me.TbxAddress2.Text = sqlReader("ADDRESS2").ToString
            Else
                MsgBox("This [Customer.] not Found.")
                Me.TbxCustCode.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
#End Region

#Region "TbxOrderSheetNo"
    Private Sub TbxOrderSheetNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxOrderSheetNo.Leave
        Dim sqlcmd As SqlCommand
        Dim sqlReader As SqlDataReader
        Dim Found As Boolean = False

        ' Clear
        Me.CboJobNo.Text = ""
        Me.CboJobNo.Properties.Items.Clear()

        If Me.TbxOrderSheetNo.Text.Trim = "" Then
            Me.TbxOrderSheetNo.Text = ""
            Exit Sub
        End If

        Try
            sqlconn.Open()
            sqlcmd = sqlconn.CreateCommand
            sqlcmd.CommandText = "select ORDER_SHEET_NO" +
                                 " from CS_ORDER_SHEET" +
                                 " where CANCEL_FLAG is null" +
                                 " and ORDER_SHEET_NO = @ORDER_SHEET_NO"
            sqlcmd.Parameters.AddWithValue("@ORDER_SHEET_NO", Me.TbxOrderSheetNo.Text.Trim)
            sqlReader = sqlcmd.ExecuteReader
            If sqlReader.Read = True Then
                Me.TbxOrderSheetNo.Text = sqlReader("ORDER_SHEET_NO").ToString
            Else
                MsgBox("This [Order Sheet No.]not Found.")
                Me.TbxOrderSheetNo.Focus()
                ' Exit Sub inside the Try still runs the Finally block, so the connection is
                ' closed on this path too.
                Exit Sub
            End If
            ' Found is only set after a successful read, so a query error leaves it False and no
            ' job list is built.
            Found = True
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' The job list is built here, after the Finally block has closed sqlconn, because
        ' GenJobNoList opens the same connection, and opening it while it is still open throws.
        If Found = True Then
            Call GenJobNoList(Me.TbxOrderSheetNo.Text.Trim)
        End If
    End Sub
#End Region

#Region "GROUP 1"
    ''' <summary>
    ''' The material number is the only required entry field; quantity, weight and the others may be
    ''' blank.
    ''' </summary>
    Private Function ValidateRow() As Boolean
        If Me.GTbxMatNo.Text = "" Then
            MsgBox("Please Fill [Mat No.] before Add.")
            Me.GTbxMatNo.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        If ValidateRow() = False Then Exit Sub
        ' Rows.Find searches on DataTable1's primary key, which the duplicate check relies on.
        ' Find throws if the table has no primary key.
        If Me.DataTable1.Rows.Find(Me.GTbxMatNo.Text.Trim) IsNot Nothing Then
            MsgBox("This Item was already Added.")
            Exit Sub
        End If
        Try
            Dim dr As DataRow
            dr = Me.DataTable1.NewRow
            ' The new item is numbered one past the highest existing number, so it is 1 for an
            ' empty table.
            dr("ITEM") = FindMaxItem(Me.DataTable1, "ITEM") + 1
            dr("MAT_NO") = Me.GTbxMatNo.Text.Trim
            dr("MAT_CODE") = Me.GTbxMatCode.Text.Trim
            dr("SPEC") = Me.GTbxSpec.Text.Trim
            dr("SIZE") = Me.GTbxSize.Text.Trim
            dr("QTY") = Me.GTbxQty.Text.Trim
            dr("WT") = Me.GTbxWt.Text.Trim
            ' A blank custom-data box is stored as DBNull, so the detail procedure receives NULL
            ' rather than an empty string.
            dr("CUSTOM_DATA") = IIf(Me.GTbxCustData.Text.Trim = "", DBNull.Value, Me.GTbxCustData.Text.Trim)
            Me.DataTable1.Rows.Add(dr)
            ' The entry fields keep the values just added; only the focus returns to the material
            ' number for the next entry.
            Me.GTbxMatNo.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

#Region "SUB MODULE DataEntry"
    Private Sub BtnDel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnDel.Click
        ' InvalidRowHandle is the grid's handle for "no valid row". Without this check, the index lookup
        ' below would have no row to address.
        If Me.GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then

            ' GetDataSourceRowIndex turns the grid's visible row handle into the DataTable1 index,
            ' and the two differ when the grid is sorted or filtered.
            Me.DataTable1.Rows(Me.GridView1.GetDataSourceRowIndex(Me.GridView1.FocusedRowHandle)).Delete()
            ' AcceptChanges takes the deleted row out of Rows, so RearrangeItem can renumber the
            ' remaining rows by position. Save reads the rows directly, so losing the row states
            ' has no effect there.
            Me.DataTable1.AcceptChanges()

            Call RearrangeItem(Me.DataTable1, "ITEM")

            ' The update button is hidden because the row it pointed to is gone.
            BtnUpdateRow.Visible = False
        End If
    End Sub

    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.Click
        ' Clicks are only handled while the grid control has focus.
        If GridControl1.IsFocused = False Then Exit Sub
        ' IF CLICK ON DATA EMPTY
        If Me.DataTable1.Rows.Count > 0 Then
            ' ToString on a DBNull cell gives "", so a row with no custom data shows an empty box.
            Me.GTbxMatNo.Text = Me.GridView1.GetFocusedRowCellValue("MAT_NO").ToString
            Me.GTbxMatCode.Text = Me.GridView1.GetFocusedRowCellValue("MAT_CODE").ToString
            Me.GTbxSpec.Text = Me.GridView1.GetFocusedRowCellValue("SPEC").ToString
            Me.GTbxSize.Text = Me.GridView1.GetFocusedRowCellValue("SIZE").ToString
            Me.GTbxQty.Text = Me.GridView1.GetFocusedRowCellValue("QTY").ToString
            Me.GTbxWt.Text = Me.GridView1.GetFocusedRowCellValue("WT").ToString
            Me.GTbxCustData.Text = Me.GridView1.GetFocusedRowCellValue("CUSTOM_DATA").ToString
            Me.BtnUpdateRow.Visible = True
        Else
            ' NO DATA WHEN BTNEDIT CLICK
            Me.BtnUpdateRow.Visible = False
            Exit Sub
        End If
    End Sub

    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, _
    ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' Row changes raised while the user is in another control don't overwrite the entry
        ' fields.
        If GridControl1.IsFocused = False Then Exit Sub
        ' ROW MOVE CHANGE
        If e.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            Me.GTbxMatNo.Text = Me.GridView1.GetFocusedRowCellValue("MAT_NO").ToString
            Me.GTbxMatCode.Text = Me.GridView1.GetFocusedRowCellValue("MAT_CODE").ToString
            Me.GTbxSpec.Text = Me.GridView1.GetFocusedRowCellValue("SPEC").ToString
            Me.GTbxSize.Text = Me.GridView1.GetFocusedRowCellValue("SIZE").ToString
            Me.GTbxQty.Text = Me.GridView1.GetFocusedRowCellValue("QTY").ToString
            Me.GTbxWt.Text = Me.GridView1.GetFocusedRowCellValue("WT").ToString
            Me.GTbxCustData.Text = Me.GridView1.GetFocusedRowCellValue("CUSTOM_DATA").ToString
            Me.BtnUpdateRow.Visible = True
        Else
            ' ERROR NOT KNOW
            Me.BtnUpdateRow.Visible = False
            Exit Sub
        End If
    End Sub

    Private Sub BtnUpdateRow_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnUpdateRow.Click
        If Me.ValidateRow = False Then Exit Sub
        If Me.GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            ' The ITEM number is not touched, so an edited row keeps its position in the
            ' numbering.
            With Me.DataTable1.Rows(Me.GridView1.GetDataSourceRowIndex(Me.GridView1.FocusedRowHandle))
                Try
                    ' Between BeginEdit and EndEdit, constraints such as the primary key are only
                    ' checked at EndEdit. CancelEdit then restores every column of the row, so a
                    ' failed update leaves the row unchanged and the update button visible.
                    .BeginEdit()
                    .Item("MAT_NO") = Me.GTbxMatNo.Text.Trim
                    .Item("MAT_CODE") = Me.GTbxMatCode.Text.Trim
                    .Item("SPEC") = Me.GTbxSpec.Text.Trim
                    .Item("SIZE") = Me.GTbxSize.Text.Trim
                    .Item("QTY") = Me.GTbxQty.Text.Trim
                    .Item("WT") = Me.GTbxWt.Text.Trim
                    .Item("CUSTOM_DATA") = IIf(Me.GTbxCustData.Text.Trim = "", DBNull.Value, Me.GTbxCustData.Text.Trim)
                    .EndEdit()
                Catch ex As Exception
                    .CancelEdit()
                    MsgBox(ex.Message)
                    Exit Sub
                End Try
            End With
            Me.BtnUpdateRow.Visible = False
        End If
    End Sub

    Private Sub GTbxMatNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GTbxMatNo.Leave
        Dim sqlcmd As SqlCommand
        Dim sqlReader As SqlDataReader

        ' Clear
        Me.GTbxMatCode.Text = ""
        Me.GTbxSpec.Text = ""
        Me.GTbxSize.Text = ""
        Me.GTbxQty.Text = ""
        Me.GTbxWt.Text = ""

        If Me.GTbxMatNo.Text.Trim = "" Then
            Me.GTbxMatNo.Text = ""
            Exit Sub
        End If

        Try
            sqlconn.Open()
            sqlcmd = sqlconn.CreateCommand
            ' The lookup only finds coils whose OUT_FLAG is null, joined to their material for the
            ' spec. The remaining quantity and weight become the default QTY and WT.
            sqlcmd.CommandText = " select MC.MAT_NO, MC.MAT_CODE, M.MAT_SPEC, MC.SIZE, MC.REMAIN_QTY, MC.REMAIN_WT " +
                                 " from CS_MOTHER_COIL MC, CS_MATERIAL M " +
                                 " where M.MAT_CODE = MC.MAT_CODE " +
                                 "   and MC.OUT_FLAG IS NULL " +
                                 "   and MC.MAT_NO = @MAT_NO "
            sqlcmd.Parameters.AddWithValue("@MAT_NO", Me.GTbxMatNo.Text.Trim)
            sqlReader = sqlcmd.ExecuteReader
            If sqlReader.Read = True Then
                ' When a coil is found, the material number is replaced with the stored value, so
                ' the box shows it as the database holds it.
                Me.GTbxMatNo.Text = sqlReader("MAT_NO").ToString
                Me.GTbxMatCode.Text = sqlReader("MAT_CODE").ToString
                Me.GTbxSpec.Text = sqlReader("MAT_SPEC").ToString
                Me.GTbxSize.Text = sqlReader("SIZE").ToString
                Me.GTbxQty.Text = sqlReader("REMAIN_QTY").ToString
                Me.GTbxWt.Text = sqlReader("REMAIN_WT").ToString
            Else
                MsgBox("This [Mat No.] not Found.")
                Me.GTbxMatNo.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
#End Region

#Region "CommandButton"
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If Me.ValidatedSave = False Then Exit Sub

        Dim sqlTrans As SqlTransaction
        Dim sqlcmd1, sqlcmd2 As SqlCommand
        Dim DO_NO As String
        Dim dr As DataRow

        Try
            sqlconn.Open()
            sqlTrans = sqlconn.BeginTransaction

            ' Add Header
            sqlcmd1 = sqlconn.CreateCommand
            sqlcmd1.Connection = sqlconn
            sqlcmd1.Transaction = sqlTrans
            sqlcmd1.CommandType = CommandType.StoredProcedure
            sqlcmd1.CommandText = "[CS_IDO2_HEADER]"
            ' A blank TbxTransferNo is passed as NULL. The header procedure returns the document
            ' number in @P_OUT_DO_NO, which the detail calls and the form then use.
            sqlcmd1.Parameters.AddWithValue("@P_DO_NO", IIf(Me.TbxTransferNo.Text.Trim = "", DBNull.Value, Me.TbxTransferNo.Text.Trim))
            ' ThDate2DBDate converts the date text shown on the form into the value sent to the
            ' database; a blank due date is sent as NULL.
            sqlcmd1.Parameters.AddWithValue("@P_DO_DATE", IIf(Me.TbxTransferDate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(Me.TbxTransferDate.Text.Trim)))
            sqlcmd1.Parameters.AddWithValue("@P_DUE_DATE", IIf(Me.TbxDueDate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(Me.TbxDueDate.Text.Trim)))
            sqlcmd1.Parameters.AddWithValue("@P_ORDER_NO", IIf(Me.CboCustPoNo.Text.Trim = "", DBNull.Value, Me.CboCustPoNo.Text.Trim))
            sqlcmd1.Parameters.AddWithValue("@P_CUST_CODE", IIf(Me.TbxCustCode.Text.Trim = "", DBNull.Value, Me.TbxCustCode.Text.Trim))
            ' The consign flag is stored as "*" or NULL; TbxTransferNo_Leave reads "*" back as
            ' checked.
            sqlcmd1.Parameters.AddWithValue("@P_CONSIGN_FLAG", IIf(Me.ChkConsignFlag.Checked = True, "*", DBNull.Value))
            sqlcmd1.Parameters.AddWithValue("@P_ORDER_SHEET_NO", IIf(Me.TbxOrderSheetNo.Text.Trim = "", DBNull.Value, Me.TbxOrderSheetNo.Text.Trim))
            sqlcmd1.Parameters.AddWithValue("@P_JOB_NO", IIf(Me.CboJobNo.Text.Trim = "", DBNull.Value, Me.CboJobNo.Text.Trim))
            sqlcmd1.Parameters.AddWithValue("@P_REMARK", IIf(Me.TbxRemark.Text.Trim = "", DBNull.Value, Me.TbxRemark.Text.Trim))
            sqlcmd1.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
            sqlcmd1.Parameters.Add("@P_OUT_DO_NO", SqlDbType.VarChar, 255)
            sqlcmd1.Parameters.Item("@P_OUT_DO_NO").Direction = ParameterDirection.Output
            sqlcmd1.ExecuteNonQuery()
            DO_NO = sqlcmd1.Parameters.Item("@P_OUT_DO_NO").Value

            ' Add Item
            sqlcmd2 = sqlconn.CreateCommand
            sqlcmd2.Connection = sqlconn
            sqlcmd2.Transaction = sqlTrans
            sqlcmd2.CommandType = CommandType.StoredProcedure
            sqlcmd2.CommandText = "[CS_IDO2_DETAIL]"
            sqlcmd2.Parameters.AddWithValue("@P_DO_NO", DO_NO)
            sqlcmd2.Parameters.AddWithValue("@P_DO_DATE", IIf(Me.TbxTransferDate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(Me.TbxTransferDate.Text.Trim)))
            ' The detail parameters are created once and only their values change per row. Only
            ' ITEM, MAT_NO and CUSTOM_DATA are sent; the grid's QTY, WT, SPEC and SIZE are not
            ' passed.
            sqlcmd2.Parameters.Add("@P_ITEM", SqlDbType.VarChar)
            sqlcmd2.Parameters.Add("@P_MAT_NO", SqlDbType.VarChar)
            sqlcmd2.Parameters.Add("@P_CUSTOM_DATA", SqlDbType.VarChar)
            sqlcmd2.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)

            For Each dr In Me.DataTable1.Rows
                sqlcmd2.Parameters.Item("@P_ITEM").Value = dr("ITEM")
                sqlcmd2.Parameters.Item("@P_MAT_NO").Value = dr("MAT_NO")
                sqlcmd2.Parameters.Item("@P_CUSTOM_DATA").Value = dr("CUSTOM_DATA")
                sqlcmd2.ExecuteNonQuery()
            Next

            ' The commit happens only after the header and every row succeed. On an exception
            ' there is no commit, and closing a SqlConnection rolls back its pending transaction,
            ' so nothing is kept.
            sqlTrans.Commit()
            ' The returned number is shown, and Cancel is enabled so this saved transfer can be
            ' cancelled right away.
            Me.TbxTransferNo.Text = DO_NO
            MsgBox("Data Save Completed.")
            Me.BtnCancel.Enabled = True

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        Dim sqlcmd As SqlCommand

        ' Any answer other than Yes leaves everything untouched.
        If MessageBox.Show("Do You Want to Cancel this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) <> Windows.Forms.DialogResult.Yes Then Exit Sub

        Try
            sqlconn.Open()
            sqlcmd = sqlconn.CreateCommand
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[CS_IDO2_CANCEL]"
            ' The cancel procedure acts on whatever number is in TbxTransferNo. Cancel is only
            ' enabled after a save or a successful reload.
            sqlcmd.Parameters.AddWithValue("@p_DO_NO", Me.TbxTransferNo.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            sqlcmd.ExecuteNonQuery()

            MsgBox("Data Cancelled.")
            ' After a successful cancel the form and the transfer number are cleared for a new
            ' entry.
            Call ClearControl()
            Me.TbxTransferNo.Text = ""
            Me.TbxTransferNo.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        Call ClearControl()
        ' ClearControl leaves TbxTransferNo alone, so it is blanked here; focusing it prepares for
        ' the next number to be typed.
        Me.TbxTransferNo.Text = ""
        Me.TbxTransferNo.Focus()
    End Sub
#End Region

#Region "TbxTransferNo"
    Private Sub TbxTransferNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxTransferNo.Leave
        Dim sqlcmd As SqlCommand
        Dim sqlReader As SqlDataReader
        Dim Found As Boolean = False

        ' Clear
        Call ClearControl()

        If Me.TbxTransferNo.Text.Trim = "" Then
            Me.TbxTransferNo.Text = ""
            Exit Sub
        End If

        Try
            sqlconn.Open()
            sqlcmd = sqlconn.CreateCommand
            ' Only DO_TYPE '1' transfers that are neither consigned nor cancelled are found. Style
            ' 103 formats the dates as dd/mm/yyyy text for the date boxes.
            sqlcmd.CommandText = " select ID.DO_NO" +
                                 ", convert(varchar(30),ID.DO_DATE,103) DO_DATE" +
                                 ", convert(varchar(30),ID.DUE_DATE,103) DUE_DATE " +
                                 " 	, ID.CUST_CODE, C.CUST_NAME, C.ADDRESS1, C.ADDRESS2 " +
                                 " 	, ID.ORDER_SHEET_NO" +
                                 ", ID.JOB_NO" +
                                 ", ID.CONSIGN_FLAG, ID.ORDER_NO, ID.REMARK1 " +
                                 " from CS_INTERNAL_DO ID, CS_CUSTOMER C " +
                                 " where ID.DO_TYPE = '1' " +
                                 "   AND C.CUST_CODE = ID.CUST_CODE " +
                                 "   AND ID.CONSIGN_FLAG IS NULL and ID.CANCEL_FLAG IS NULL " +
                                 "   AND ID.DO_NO = @DO_NO "
            sqlcmd.Parameters.AddWithValue("@DO_NO", Me.TbxTransferNo.Text.Trim)
            sqlReader = sqlcmd.ExecuteReader
            If sqlReader.Read = True Then
                Me.TbxTransferNo.Text = sqlReader("DO_NO").ToString
                Me.TbxTransferDate.Text = sqlReader("DO_DATE").ToString
                Me.TbxDueDate.Text = sqlReader("DUE_DATE").ToString
                Me.TbxCustCode.Text = sqlReader("CUST_CODE").ToString
                Me.TbxCustName.Text = sqlReader("CUST_NAME").ToString
                Me.TbxAddress1.Text = sqlReader("ADDRESS1").ToString
                Me.TbxAddress2.Text = sqlReader("ADDRESS2").ToString
                Me.TbxOrderSheetNo.Text = sqlReader("ORDER_SHEET_NO").ToString
                Me.CboJobNo.Text = sqlReader("JOB_NO").ToString
                ' The query only returns rows whose CONSIGN_FLAG is null, so the check box ends up
                ' unchecked for every transfer loaded here.
                Me.ChkConsignFlag.Checked = IIf(sqlReader("CONSIGN_FLAG").ToString = "*", True, False)
                Me.CboCustPoNo.Text = sqlReader("ORDER_NO").ToString
                Me.TbxRemark.Text = sqlReader("REMARK1").ToString
                Me.BtnCancel.Enabled = True
                Found = True
            Else
                MsgBox("This [Transfer No.] not Found.")
                Me.TbxTransferNo.Focus()
                ' Exit Sub inside the Try still closes the connection through Finally, and the
                ' details are not loaded.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' The details load after the header connection is closed; SqlDataAdapter.Fill opens a
        ' closed connection itself and closes it again.
        If Found = True Then
            ' Query Data DETAIL
            Try
                Dim da As SqlDataAdapter
                da = New SqlDataAdapter
                da.SelectCommand = sqlconn.CreateCommand
                ' PACK_NO is loaded under the MAT_NO column. CUSTOM_DATA is not selected, so
                ' loaded rows show no custom data.
                da.SelectCommand.CommandText = " select DI.DO_NO, DI.ITEM, DI.PACK_NO MAT_NO, DI.MAT_CODE, M.MAT_SPEC SPEC, DI.SIZE, DI.DO_QTY QTY, DI.DO_WT WT " +
                                               " from CS_INTERNAL_DO_ITEM DI, CS_MATERIAL M " +
                                               " where M.MAT_CODE = DI.MAT_CODE " +
                                               "   and DI.DO_NO = @DO_NO " +
                                               " order by DI.ITEM "
                da.SelectCommand.Parameters.AddWithValue("@DO_NO", Me.TbxTransferNo.Text.Trim)
                da.Fill(Me.DataTable1)
                ' The stored ITEM values are renumbered on screen, so stored items 1, 3 and 4
                ' appear as 1, 2 and 3.
                Call Me.RearrangeItem(Me.DataTable1, "ITEM")
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub
#End Region

End Class
