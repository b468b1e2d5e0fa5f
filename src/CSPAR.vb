' Backs a packing form for order sheets: it lists the job numbers of an order sheet, loads the
' packing order header and item rows of one chosen job into the form, and resets the form for the
' next entry. Each method opens and closes the shared sqlconn itself, and DataSet1/DataTable1 hold
' the item grid data. LoadPackingHeader copies TbxPalleteNo and TbxPONo into their "_R" copies, so
' those boxes must already be filled when it runs. A header whose IN_FLAG is "*" switches the form
' into its recorded state: Save is off, Cancel is on and XtraTabPage3 is open.
Imports System.Data.SqlClient
Partial Public Class CSPAR
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts the form back into its new-entry state. The actual pack date gets today's date rather
    ''' than blank, and every other box is emptied.
    ''' </summary>
    Private Sub ClearControl()
        TbxActualPackDate.Text = DateFunction.THDateNow()
        TbxIssuedDate.Text = ""
        TbxDeliveryTo.Text = ""
        TbxDeliveryDate.Text = ""
        TbxDeliveryTime.Text = ""
        TbxCustCode.Text = ""
        TbxCustName.Text = ""
        TbxPalleteNo.Text = ""
        TbxPONo.Text = ""
        TbxCondition.Text = ""
        TbxMatRemainQty.Text = ""
        TbxMatRemainWt.Text = ""
        TbxUseQty.Text = ""
        TbxUseWt.Text = ""
        TbxMatSpec.Text = ""
        TbxMatSize.Text = ""
        TbxMatTemper.Text = ""
        TbxMatAlloy.Text = ""
        TbxMatID.Text = ""
        TbxMatOD.Text = ""
        TbxCutL.Text = ""
        TbxUseL.Text = ""
        TbxScrapTo.Text = ""
        TbxEYE.Text = ""
        TbxPalleteNo_R.Text = ""
        TbxPONo_R.Text = ""
        TbxBeforeQty.Text = ""
        TbxBeforeWt.Text = ""
        TbxUseQty_R.Text = ""
        TbxUseWt_R.Text = ""
        TbxRemainQty_R.Text = ""
        TbxRemainWt_R.Text = ""

        ' These three settings undo what LoadPackingHeader sets for a header flagged "*".
        XtraTabPage3.PageEnabled = False
        BtnSave.Enabled = True
        BtnCancel.Enabled = False

        ' Clearing DataSet1 also empties the item rows that LoadPackingDetail filled.
        DataSet1.Clear()
    End Sub

    ''' <summary>
    ''' Rebuilds the job combo with the uncancelled jobs of type 3 on the given order sheet.
    ''' </summary>
    Private Sub GenJobNoList(ByVal OrderSheetNo As String)
        Dim sqlCmd As SqlCommand
        Dim sqlDr As SqlDataReader
        Try
            sqlconn.Open()

            sqlCmd = sqlconn.CreateCommand
            ' JOB_NO is converted to int for sorting, so jobs come out as 2, 9, 10 rather than the
            ' text order 10, 2, 9.
            sqlCmd.CommandText = "select ORDER_SHEET_NO, JOB_NO from CS_ORDER_SHEET where CANCEL_FLAG is null and JOB_TYPE = 3 and ORDER_SHEET_NO = @ORDER_SHEET_NO order by Convert(int,JOB_NO)"
            sqlCmd.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            sqlDr = sqlCmd.ExecuteReader
            ' The list is cleared only after the query has run, so a query error leaves the
            ' previous items in place.
            CboJobNo.Properties.Items.Clear()
            While sqlDr.Read
                CboJobNo.Properties.Items.Add(sqlDr.Item("JOB_NO").ToString)
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs on success and on error alike, so the shared connection is not left open for
            ' the next method.
            sqlconn.Close()
        End Try
    End Sub

    Private Sub LoadPackingHeader(ByVal OrderSheetNo As String, ByVal JobNo As String)
        Dim sqlCmd As SqlCommand
        Dim sqlDr As SqlDataReader
        Dim Flag As String = ""
        Dim FlagCheckLoad As Boolean = False
        Try
            sqlconn.Open()

            sqlCmd = sqlconn.CreateCommand
            sqlCmd.CommandText = " select ORDER_SHEET_NO, JOB_NO, CONVERT(VARCHAR(10),ISSUED_DATE,103) ISSUED_DATE  " & _
                                 vbTab & ", IN_FLAG, BEFORE_QTY, BEFORE_WT, USE_QTY, USE_WT, REMAIN_QTY, REMAIN_WT  " & _
                                 vbTab & ", CONVERT(VARCHAR(10),ACTUAL_PACK_DATE,103) ACTUAL_PACK_DATE, CANCEL_FLAG  " & _
                                 "from CS_PACKING_ORDER " & _
                                 " where ORDER_SHEET_NO = @ORDER_SHEET_NO and JOB_NO = @JOB_NO "
            sqlCmd.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            sqlCmd.Parameters.AddWithValue("@JOB_NO", JobNo)
            sqlDr = sqlCmd.ExecuteReader
            ' Only the first matching row is read. With no row, Flag stays empty and the form
            ' fields and buttons are left as they were.
            If sqlDr.Read Then
                Flag = sqlDr("IN_FLAG").ToString
                ' A "*" flag shows the stored actual pack date. Any other flag proposes today's
                ' date.
                If Flag = "*" Then
                    TbxActualPackDate.Text = sqlDr("ACTUAL_PACK_DATE").ToString
                Else
                    TbxActualPackDate.Text = DateFunction.THDateNow()
                End If
                TbxIssuedDate.Text = sqlDr("ISSUED_DATE").ToString
                ' The "_R" pallet and PO boxes repeat what the form already shows rather than
                ' values from the query.
                TbxPalleteNo_R.Text = TbxPalleteNo.Text
                TbxPONo_R.Text = TbxPONo.Text
                TbxBeforeQty.Text = sqlDr("BEFORE_QTY").ToString
                TbxBeforeWt.Text = sqlDr("BEFORE_WT").ToString
                TbxUseQty_R.Text = sqlDr("USE_QTY").ToString
                TbxUseWt_R.Text = sqlDr("USE_WT").ToString
                TbxRemainQty_R.Text = sqlDr("REMAIN_QTY").ToString
                TbxRemainWt_R.Text = sqlDr("REMAIN_WT").ToString
                If Flag = "*" Then
                    XtraTabPage3.PageEnabled = True
                End If
                FlagCheckLoad = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        ' This check sits outside the Try, so the buttons follow Flag even when reading failed
        ' after the flag was read.
        If Flag = "*" Then
            BtnSave.Enabled = False
            BtnCancel.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Fills DataTable1 with the live packing items of one job, joined to their finished-goods rows
    ''' by pack number, order sheet and job.
    ''' </summary>
    Private Sub LoadPackingDetail(ByVal OrderSheetNo As String, ByVal JobNo As String)
        Dim da As SqlDataAdapter
        Try
            da = New SqlDataAdapter

            da.SelectCommand = sqlconn.CreateCommand
            ' FG.REMAIN_WT is shown as ACTUAL_WT, and the two REMARK columns are told apart as
            ' REMARK and REMARK_FG.
            da.SelectCommand.CommandText = " select PO.ITEM, PO.PACK_NO, PO.QTY, PO.WT, PO.EYE, PO.REMARK  " & _
                                           vbTab & ",FG.REMAIN_WT ACTUAL_WT, FG.ST_AREA, FG.WH_CODE, FG.REMARK REMARK_FG, FG.COIL_DETAIL, FG.OUT_NO " & _
                                           " from CS_PACKING_ORDER_ITEM PO, CS_FINISH_GOODS FG " & _
                                           " where PO.CANCEL_FLAG is null " & _
                                           "   and PO.PACK_NO = FG.PACK_NO " & _
                                           "   and FG.ORDER_SHEET_NO = PO.ORDER_SHEET_NO " & _
                                           "   and FG.JOB_NO = PO.JOB_NO " & _
                                           "   and PO.ORDER_SHEET_NO = @ORDER_SHEET_NO " & _
                                           "   and PO.JOB_NO = @JOB_NO "
            da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            da.SelectCommand.Parameters.AddWithValue("@JOB_NO", JobNo)

            ' The whole DataSet is emptied first, so that a second load replaces the grid rows
            ' instead of appending to them.
            DataSet1.Clear()
            ' Fill opens the closed connection itself and closes it again afterwards, which is why
            ' this method has no Open or Close of its own.
            da.Fill(DataTable1)

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
