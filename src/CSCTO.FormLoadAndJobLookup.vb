' Looks up and loads the data for one cutting job on this form, and can append a "Remain Coil"
' result row. On load it fills the spool, pack-type and customer PO lists. Leaving the order sheet
' box checks that the number exists and is not cancelled, then builds the job list. Leaving the
' job box loads the job's order, cutting, header and packing data in turn, then runs
' AddRemainMotherCoilItem last, after ChkWholCoil has been set. Each lookup opens and closes the
' shared sqlconn on its own.
Partial Public Class CSCTO
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Replaces the contents of DataTable_Packing with the pack rows for one order sheet and job.
    ''' DELIVERY_DATE comes back as dd/mm/yyyy text (style 103), not as a date.
    ''' </summary>
    Private Sub LoadCuttingPackDetail(ByVal OrderSheetNo As String, ByVal JobNo As String)
        Try
            Dim DA As New SqlClient.SqlDataAdapter
            DA.SelectCommand = Me.sqlconn.CreateCommand


            DA.SelectCommand.CommandText = " select ORDER_SHEET_NO, JOB_NO, ITEM, PACK_NO, RESULT_TYPE, CUST_PO_NO  " & _
                                               ", PART_CODE, SIZE, QTY, PC_WT, WT, EYE, REMARK, PACK_TYPE " & _
                                               " , convert(varchar(30),DELIVERY_DATE,103) DELIVERY_DATE " & _
                                               "from CS_CUTTING_ORDER_ITEM " & _
                                                " where ORDER_SHEET_NO = @ORDER_SHEET_NO and JOB_NO = @JOB_NO "
            DA.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            DA.SelectCommand.Parameters.AddWithValue("@JOB_NO", JobNo)


            ' Fill appends rows, so the table is cleared first; otherwise the rows of the previous
            ' job would stay. On a failed query the table is left empty.
            Me.DataTable_Packing.Clear()
            DA.Fill(Me.DataTable_Packing)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    Private Sub AddRemainMotherCoilItem()
        ' No remaining coil row is made when the whole coil is used, or when GetLength of the size
        ' does not give "COIL".
        If Me.ChkWholCoil.Checked Or GetLength(Me.TbxMatSize.Text.Trim) <> "COIL" Then Exit Sub

        If Val(Me.TbxMatRemainQty.Text.Trim) = 0 Or Val(Me.TbxMatRemainWt.Text.Trim) = 0 Then Exit Sub

        Dim RemainL As Decimal = RemainCoilLength(Me.TbxPalleteNo.Text.Trim)
        ' Remaining length left after this job, e.g. a pallet with 1000 left and a use length of
        ' 400 gives 600. A result of zero or less adds no row.
        Dim RemainMatLength As Decimal = RemainL - Val(Me.TbxUseL.Text.Trim)
        Dim RemainPerPcWt As Decimal
        RemainPerPcWt = 0

        If Val(Me.TbxMatRemainQty.Text.Trim) <> 0 Then RemainPerPcWt = Val(Me.TbxMatRemainWt.Text.Trim) / Val(Me.TbxMatRemainQty.Text.Trim)
        Dim LastLoadPerPcWt As Decimal = 0
        ' When the use quantity is zero, the per-piece weight stays 0, so GAIN_WT is 0.
        If Val(Me.TbxUseQty.Text.Trim) <> 0 Then
            LastLoadPerPcWt = CoilWt(Me.TbxPalleteNo.Text.Trim, RemainMatLength)
        End If

        ' Slit jobs write to the slit table and also record ID and an OD worked out from the
        ' remaining length. Any other job type writes to the cut table without them.
        If Me.TbxJobType.Text.Trim = "Slit" Then
            If RemainMatLength > 0 Then
                Dim NewRow As DataRow = Me.DataTable_SlitItem.NewRow
                ' The new item takes the number after the highest in the table, e.g. items 1, 2
                ' and 5 give 6.
                NewRow("ITEM") = FindMaxItem(Me.DataTable_SlitItem, "ITEM") + 1
                NewRow("RESULT_TYPE") = "Remain Coil"
                NewRow("SIZE") = Me.TbxMatSize.Text.Trim
                NewRow("ID") = Val(Me.TbxMatID.Text.Trim)
                ' OD is rounded to a whole number, and GAIN_WT below to three decimals, e.g. 2
                ' pieces at 1.23456 give 2.469.
                NewRow("OD") = Math.Round(FinalOD(RemainMatLength, GetThick(Me.TbxMatSize.Text.Trim), Val(Me.TbxMatID.Text.Trim)), 0)
                NewRow("GAIN_PC") = Val(Me.TbxUseQty.Text.Trim)
                NewRow("GAIN_WT") = Math.Round(CDec(Val(Me.TbxUseQty.Text.Trim) * LastLoadPerPcWt), 3)
                ' The delivered count and weight start equal to the gained ones.
                NewRow("DELI_PC") = NewRow("GAIN_PC")
                NewRow("DELI_WT") = NewRow("GAIN_WT")
                Me.DataTable_SlitItem.Rows.Add(NewRow)
            End If
        Else
            If RemainMatLength > 0 Then
                Dim NewRow As DataRow = Me.DataTable_CutItem.NewRow
                NewRow("ITEM") = FindMaxItem(Me.DataTable_CutItem, "ITEM") + 1
                NewRow("RESULT_TYPE") = "Remain Coil"
                NewRow("SIZE") = Me.TbxMatSize.Text.Trim
                NewRow("GAIN_PC") = Val(Me.TbxUseQty.Text.Trim)
                NewRow("GAIN_WT") = Math.Round(CDec(Val(Me.TbxUseQty.Text.Trim) * LastLoadPerPcWt), 3)
                NewRow("DELI_PC") = NewRow("GAIN_PC")
                NewRow("DELI_WT") = NewRow("GAIN_WT")
                Me.DataTable_CutItem.Rows.Add(NewRow)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Returns 0 for an empty table, so the first item becomes 1. Values that are not numeric count
    ''' as 0.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim MaxItem As Integer = 0
        For Each ChkRow As DataRow In DT.Rows
            If MaxItem < Val(ChkRow.Item(ItemColName)) Then
                MaxItem = Val(ChkRow.Item(ItemColName))
            End If
        Next
        Return MaxItem
    End Function

    ''' <summary>
    ''' Renumbers the rows 1 to n in their current row order, which closes gaps left by deleted
    ''' items.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        For i As Integer = 0 To DT.Rows.Count - 1
            DT.Rows(i).Item(ItemColName) = i + 1
        Next
    End Sub


    ''' <summary>
    ''' Sums a column through Val on its text, so blank or non-numeric cells add nothing.
    ''' </summary>
    Private Function GetSummaryField(ByVal DT As DataTable, ByVal ItemColName As String) As Decimal
        Dim R As Decimal = 0
        For Each ChkRow As DataRow In DT.Rows
            R += Val(ChkRow.Item(ItemColName).ToString)
        Next
        Return R
    End Function

    ''' <summary>
    ''' Checks run in a set order, and the first empty field gets the message and the focus.
    ''' </summary>
    Private Function ValidatedSave() As Boolean
        If Me.TbxOrderSheetNo.Text.Trim = "" Then
            MsgBox("Please Fill [Order Sheet No.] before Save.")
            Me.TbxOrderSheetNo.Focus()
            Return False
        End If

        If Me.CboJobNo.Text.Trim = "" Then
            MsgBox("Please Fill [Job No.] before Save.")
            Me.CboJobNo.Focus()
            Return False
        End If
        If Me.CboCutMachine.Text.Trim = "" Then
            MsgBox("Please Fill [Cutting Machine] before Save.")
            Me.CboCutMachine.Focus()
            Return False
        End If

        If Me.DataTable_Packing.Rows.Count = 0 Then
            MsgBox("Please set Packing before Save.")
            ' Exit Function returns the default False, so a job with no packing rows cannot be
            ' saved.
            Exit Function
        End If

        Return True
    End Function

    Private Sub CSCTO_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Turns the main menu entry for this form back on when the form closes.
        My.Forms.MainMenu1.NavCSCTO.Enabled = True
    End Sub

    Private Sub CSCTO_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before any of the queries below run.
        Me.sqlconn.ConnectionString = GetSqlConnString()

        'Load Spool
        Try
            Dim DA As New SqlClient.SqlDataAdapter
            DA.SelectCommand = Me.sqlconn.CreateCommand
            DA.SelectCommand.CommandText = "select SPOOL_ID, SPOOL_DESC from CS_SPOOL ORDER BY SPOOL_ID "
            Dim DT As New DataTable
            ' A blank row is placed at index 0 before Fill, so each lookup offers an empty choice
            ' first and the loaded rows follow it.
            Dim NewRow As DataRow = DT.NewRow
            DT.Rows.InsertAt(NewRow, 0)
            DA.Fill(DT)
            Me.LueSpool.Properties.DataSource = DT
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        'Load Pack Type
        Try
            Dim DA As New SqlClient.SqlDataAdapter
            DA.SelectCommand = Me.sqlconn.CreateCommand

            DA.SelectCommand.CommandText = "select PACK_TYPE, DETAIL from CS_PACK_TYPE where CANCEL_FLAG IS NULL order by PACK_TYPE "

            Dim DT As New DataTable
            Dim NewRow As DataRow = DT.NewRow
            DT.Rows.InsertAt(NewRow, 0)
            DA.Fill(DT)
            Me.LuePackStyle.Properties.DataSource = DT

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        'Load Cust PO NO
        Try
            ' Unlike the adapters above, a data reader needs the connection opened by hand;
            ' Finally closes it even if the read fails.
            Me.sqlconn.Open()

            Dim sqlcmd As SqlClient.SqlCommand = Me.sqlconn.CreateCommand
            sqlcmd.CommandText = "select CUST_PO_NO from CS_CUST_PO where CANCEL_FLAG is NULL AND CLOSE_FLAG IS NULL"

            Dim sqlr As SqlClient.SqlDataReader = sqlcmd.ExecuteReader()
            Me.CboCustPoNo.Properties.Items.Clear()
            While sqlr.Read
                Me.CboCustPoNo.Properties.Items.Add(sqlr("CUST_PO_NO").ToString)
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Me.sqlconn.Close()
        End Try


        ' Controls are reset only after the lists are loaded.
        ClearControl()

    End Sub

    Private Sub TbxOrderSheetNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxOrderSheetNo.Leave
        ' Leaving the box always drops the current job and its job list, even when the number has
        ' not changed.
        ClearControl()
        Me.CboJobNo.Text = ""
        Me.CboJobNo.Properties.Items.Clear()
        If Me.TbxOrderSheetNo.Text.Trim = "" Then
            Me.TbxOrderSheetNo.Text = ""
            Exit Sub
        End If

        Dim ChkOrderno As Boolean = False
        Try
            Me.sqlconn.Open()
            Dim sqlcmd As SqlClient.SqlCommand = Me.sqlconn.CreateCommand

            'Check Order No Exist or not
            sqlcmd.CommandText = "select ORDER_SHEET_NO from CS_ORDER_SHEET where CANCEL_FLAG is null and ORDER_SHEET_NO = @ORDER_SHEET_NO"

            sqlcmd.Parameters.AddWithValue("@ORDER_SHEET_NO", Me.TbxOrderSheetNo.Text.Trim)
            Dim sqlr As SqlClient.SqlDataReader = sqlcmd.ExecuteReader()
            If sqlr.Read Then
                ' The box takes the number as it is stored in the database.
                Me.TbxOrderSheetNo.Text = sqlr("ORDER_SHEET_NO").ToString
            Else
                MsgBox("This [Order Sheet No.]not Found.")
                Me.TbxOrderSheetNo.Focus()
                ' Exit Sub here still runs Finally, so the connection closes, and ChkOrderno stays
                ' False, so no job list is built.
                Exit Sub
            End If

            ChkOrderno = True

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Me.sqlconn.Close()
        End Try

        If ChkOrderno Then
            GenJobNoList(Me.TbxOrderSheetNo.Text.Trim)
        End If
    End Sub

    Private Sub CboJobNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboJobNo.Leave
        ' Every leave reloads the job from scratch, and an empty job number leaves the controls
        ' cleared.
        ClearControl()
        If Me.CboJobNo.Text = "" Then Exit Sub
        LoadJobOrderDetail(Me.TbxOrderSheetNo.Text.Trim, Me.CboJobNo.Text.Trim)
        ' When the remaining coil length equals the use length, the whole coil is marked as used,
        ' so AddRemainMotherCoilItem adds no row.
        If RemainCoilLength(Me.TbxPalleteNo.Text.Trim) = Val(Me.TbxUseL.Text.Trim) Then
            Me.ChkWholCoil.Checked = True
        End If
        GenMachineCbo(Me.TbxJobType.Text.Trim)

        LoadCuttingDetail(Me.TbxOrderSheetNo.Text.Trim, Me.CboJobNo.Text.Trim, Me.TbxJobType.Text.Trim)
        LoadCuttingOrderHeader(Me.TbxOrderSheetNo.Text.Trim, Me.CboJobNo.Text.Trim)

        LoadCuttingPackDetail(Me.TbxOrderSheetNo.Text.Trim, Me.CboJobNo.Text.Trim)

        ' Runs last because it adds to the slit or cut table after LoadCuttingDetail has run, and
        ' reads ChkWholCoil, which is set above.
        AddRemainMotherCoilItem()
    End Sub

End Class
