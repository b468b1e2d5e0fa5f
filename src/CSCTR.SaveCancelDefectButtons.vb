' Handles the buttons of the cutting-result form that save, cancel, clear, build defects and
' preview pack labels, all sharing one connection, sqlconn, and two in-memory tables,
' DataTable_Packing and DataTable_Defect. Save validates the form, sums weights from both tables
' and the text boxes, and then runs header, per-pack detail, per-defect, carry-scrap and optional
' scrap procedures inside one transaction. Make Defect rebuilds DataTable_Defect from packing rows
' that came out short, so it has to run before Save for defect weight to count in the material-use
' total. Cancel later recomputes that same total from the tables in a single procedure call. Each
' handler that opens sqlconn closes it in its own Finally block.
Imports System.Data.SqlClient


Imports System.ComponentModel.BackgroundWorker
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class CSCTR
  Inherits System.Windows.Forms.Form

#Region " Button Save "

  ''' <summary>
  ''' Stops before any database work if ValidatedSave returns False. CalMaterialUseResult and
  ''' CalScrap are called before the weights are read, so the sums below use whatever the tables and
  ''' text boxes hold once those calls finish.
  ''' </summary>
  Private Sub BtnSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSave.Click

    ' Validated Data on Form
    If ValidatedSave() = False Then Return

    Try
      CalMaterialUseResult()

      CalScrap()

      Dim _totalMatUseWt As Decimal = 0
      Dim _totalAdjWt As Decimal = 0

      ' Material used is the packing ACTUAL_WT total plus the defect WT total, so an empty defect
      ' table adds nothing.
      _totalMatUseWt = GetSummaryField(DataTable_Packing, "ACTUAL_WT")

      _totalMatUseWt += GetSummaryField(DataTable_Defect, "WT")


      ' Adjustment weight is whatever part of the used weight is not covered by packs, defects,
      ' scrap or top end, e.g. 1000 - (900 + 30) - 50 - 15 = 5. Val reads empty or non-numeric
      ' text as 0, so a blank scrap box subtracts nothing.
      _totalAdjWt = Val(TbxUseWt.Text.Trim) - _totalMatUseWt - Val(TbxScrapKGs.Text.Trim) - Val(TbxTopEndKG.Text.Trim)

      ' Nothing below is committed until Commit runs. If any command throws, Finally closes the
      ' connection, and closing a connection with a pending uncommitted transaction rolls it back.
      sqlconn.Open()

      ' Initial Sql Transaction
      Dim sqlTran As System.Data.SqlClient.SqlTransaction = sqlconn.BeginTransaction

      ' Cutting Header
      Dim sqlComHeader As SqlCommand
      ' Every command here must have its Transaction set to the open transaction, because
      ' SqlClient refuses to run a command on a connection that has a pending local transaction
      ' unless the command is enlisted in it.
      sqlComHeader = sqlconn.CreateCommand
      sqlComHeader.Connection = sqlconn
      sqlComHeader.Transaction = sqlTran

      sqlComHeader.CommandType = CommandType.StoredProcedure
      sqlComHeader.CommandText = "[CS_CUTTING_RESULT_HEADER]"

      sqlComHeader.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
      sqlComHeader.Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim)
      ' A blank text box is sent as DBNull rather than an empty string. Filled boxes are passed as
      ' text and converted by the server.
      sqlComHeader.Parameters.AddWithValue("@p_SCRAP_KG", _
                                              IIf(TbxScrapKGs.Text.Trim = "", DBNull.Value, _
                                               TbxScrapKGs.Text.Trim))
      sqlComHeader.Parameters.AddWithValue("@p_TOPEND_KG", _
                                              IIf(TbxTopEndKG.Text.Trim = "", DBNull.Value, _
                                               TbxTopEndKG.Text.Trim))
      sqlComHeader.Parameters.AddWithValue("@p_ACTUAL_SCRAP", _
                                              IIf(TbxActualScrap.Text.Trim = "", DBNull.Value, _
                                               TbxActualScrap.Text.Trim))
      sqlComHeader.Parameters.AddWithValue("@p_PALLETE_NO", TbxPalleteNo.Text.Trim)
      sqlComHeader.Parameters.AddWithValue("@p_MC_CODE", TbxCutMachine.Text.Trim)
      sqlComHeader.Parameters.AddWithValue("@p_MAT_USE_WT", _totalMatUseWt)
      sqlComHeader.Parameters.AddWithValue("@p_ADJ_WT", _totalAdjWt)
      ' The header takes the converted date directly, while the detail command below also wraps
      ' the same converted value in ParamText.
      sqlComHeader.Parameters.AddWithValue("@p_ACTUAL_CUT_DATE", DateFunction.ThDate2DBDate(TbxActualCutDate.Text.Trim))
      sqlComHeader.Parameters.AddWithValue("@p_BEFORE_QTY", _
                                              IIf(TbxBeforeQty.Text.Trim = "", DBNull.Value, _
                                               TbxBeforeQty.Text.Trim))
      sqlComHeader.Parameters.AddWithValue("@p_BEFORE_WT", _
                                              IIf(TbxBeforeWt.Text.Trim = "", DBNull.Value, _
                                               TbxBeforeWt.Text.Trim))

      sqlComHeader.Parameters.AddWithValue("@p_USE_QTY", _
                                              IIf(TbxUseQty_R.Text.Trim = "", DBNull.Value, _
                                               TbxUseQty_R.Text.Trim))
      sqlComHeader.Parameters.AddWithValue("@p_USE_WT", _
                                              IIf(TbxUseWt_R.Text.Trim = "", DBNull.Value, _
                                               TbxUseWt_R.Text.Trim))
      sqlComHeader.Parameters.AddWithValue("@p_REMAIN_QTY", _
                                              IIf(TbxRemainQty_R.Text.Trim = "", DBNull.Value, _
                                               TbxRemainQty_R.Text.Trim))
      sqlComHeader.Parameters.AddWithValue("@p_REMAIN_WT", _
                                              IIf(TbxRemainWt_R.Text.Trim = "", DBNull.Value, _
                                               TbxRemainWt_R.Text.Trim))

      sqlComHeader.Parameters.AddWithValue("@p_USER_ID", LoginUser)

      ' The header runs first, before any detail, defect or scrap rows.
      sqlComHeader.ExecuteNonQuery()

      Dim sqlComDetail As SqlCommand

      sqlComDetail = sqlconn.CreateCommand
      sqlComDetail.Connection = sqlconn
      sqlComDetail.Transaction = sqlTran

      sqlComDetail.CommandType = CommandType.StoredProcedure
      sqlComDetail.CommandText = "[CS_CUTTING_RESULT_DETAIL]"

      sqlComDetail.Parameters.AddWithValue("@p_PALLETE_NO", TbxPalleteNo.Text.Trim)
      sqlComDetail.Parameters.AddWithValue("@P_MACHINE_CODE", TbxCutMachine.Text.Trim)
      sqlComDetail.Parameters.AddWithValue("@p_ACTUAL_CUT_DATE", ParamText(DateFunction.ThDate2DBDate(TbxActualCutDate.Text.Trim)))

      ' The per-row parameters are declared once with fixed types and given new values on each
      ' pass, so one command object serves every packing row.
      sqlComDetail.Parameters.Add("@p_PACK_NO", SqlDbType.VarChar)
      sqlComDetail.Parameters.Add("@p_QTY", SqlDbType.Int)
      sqlComDetail.Parameters.Add("@p_ACTUAL_PC", SqlDbType.Int)
      sqlComDetail.Parameters.Add("@p_ACTUAL_WT", SqlDbType.Decimal)
      sqlComDetail.Parameters.Add("@p_ST_AREA", SqlDbType.VarChar)
      sqlComDetail.Parameters.Add("@p_WH_CODE", SqlDbType.VarChar)
      sqlComDetail.Parameters.Add("@p_REMARK", SqlDbType.VarChar)
      sqlComDetail.Parameters.Add("@p_COIL_DETAIL", SqlDbType.VarChar)

      sqlComDetail.Parameters.AddWithValue("@p_USER_ID", LoginUser)

      ' Calls the detail procedure once per packing row. An empty packing table writes a header
      ' with no details.
      For Each dr As DataRow In DataTable_Packing.Rows

        sqlComDetail.Parameters("@p_PACK_NO").Value = dr.Item("PACK_NO")
        sqlComDetail.Parameters("@p_QTY").Value = dr.Item("QTY")
        sqlComDetail.Parameters("@p_ACTUAL_PC").Value = dr.Item("ACTUAL_PC")
        sqlComDetail.Parameters("@p_ACTUAL_WT").Value = dr.Item("ACTUAL_WT")
        sqlComDetail.Parameters("@p_ST_AREA").Value = dr.Item("ST_AREA")
        sqlComDetail.Parameters("@p_WH_CODE").Value = dr.Item("WH_CODE")
        sqlComDetail.Parameters("@p_REMARK").Value = dr.Item("REMARK")
        sqlComDetail.Parameters("@p_COIL_DETAIL").Value = dr.Item("COIL_DETAIL")

        sqlComDetail.ExecuteNonQuery()

      Next

      ' Insert Defect
      If DataTable_Defect.Rows.Count > 0 Then

        ' Runs only when Make Defect (or other code) has left rows in DataTable_Defect.
        Dim sqlComDefect As SqlCommand

        sqlComDefect = sqlconn.CreateCommand
        sqlComDefect.Connection = sqlconn
        sqlComDefect.Transaction = sqlTran

        sqlComDefect.CommandType = CommandType.StoredProcedure
        sqlComDefect.CommandText = "[CS_CUTTING_RESULT_DEFECT]"

        sqlComDefect.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
        sqlComDefect.Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim)

        ' Unlike the detail command, QTY and WT are typed VarChar here, so the numeric defect
        ' values are sent as text.
        sqlComDefect.Parameters.Add("@p_ITEM_NO", SqlDbType.VarChar)
        sqlComDefect.Parameters.Add("@p_PACK_NO", SqlDbType.VarChar)
        sqlComDefect.Parameters.Add("@p_QTY", SqlDbType.VarChar)
        sqlComDefect.Parameters.Add("@p_WT", SqlDbType.VarChar)
        sqlComDefect.Parameters.Add("@p_ST_AREA", SqlDbType.VarChar)
        sqlComDefect.Parameters.Add("@p_WH_CODE", SqlDbType.VarChar)
        sqlComDefect.Parameters.Add("@p_REMARK", SqlDbType.VarChar)
        sqlComDefect.Parameters.AddWithValue("@p_USER_ID", LoginUser)

        For Each dr As DataRow In DataTable_Defect.Rows

          ' The procedure's item number receives the DEFECT_NO string built in
          ' BtnMakeDefect_Click, not the numeric ITEM column. PACK_NO is trimmed before sending.
          sqlComDefect.Parameters("@p_ITEM_NO").Value = dr.Item("DEFECT_NO")
          sqlComDefect.Parameters("@p_PACK_NO").Value = dr.Item("PACK_NO").ToString.Trim
          sqlComDefect.Parameters("@p_QTY").Value = dr.Item("QTY")
          sqlComDefect.Parameters("@p_WT").Value = dr.Item("WT")
          sqlComDefect.Parameters("@p_ST_AREA").Value = dr.Item("ST_AREA")
          sqlComDefect.Parameters("@p_WH_CODE").Value = dr.Item("WH_CODE")
          sqlComDefect.Parameters("@p_REMARK").Value = dr.Item("REMARK")

          sqlComDefect.ExecuteNonQuery()

        Next

      End If

      ' Cutting Result BF 
      Dim sqlComBF As SqlCommand

      ' The carry-scrap call always runs, even when every scrap box is blank. In that case it
      ' sends "0".
      sqlComBF = sqlconn.CreateCommand
      sqlComBF.Connection = sqlconn
      sqlComBF.Transaction = sqlTran
      sqlComBF.CommandType = CommandType.StoredProcedure
      sqlComBF.CommandText = "[CS_CUTTING_RESULT_CARRY_SCRAP]"

      sqlComBF.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
      sqlComBF.Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim)
      ' Total scrap weight is scrap kg + top-end kg + scrap weight, sent as text, e.g. 50 + 15 +
      ' 20 gives "85".
      sqlComBF.Parameters.AddWithValue("@P_SCRAP_WT", (Val(TbxScrapKGs.Text.Trim) + Val(TbxTopEndKG.Text.Trim) + Val(TbxScrapWg.Text.Trim)).ToString)
      sqlComBF.Parameters.AddWithValue("@p_USER_ID", LoginUser)

      sqlComBF.ExecuteNonQuery()

      ' If Have Scrap
      If TbxScrap.Text.Trim <> "" Then

        ' Runs only when a scrap number is entered. Note the crossing: the coil-number parameter
        ' gets the pallet number, and the pallet-number parameter gets the scrap number. Quantity
        ' is fixed at 1.
        Dim sqlComScrap As SqlCommand

        sqlComScrap = sqlconn.CreateCommand
        sqlComScrap.Connection = sqlconn
        sqlComScrap.Transaction = sqlTran
        sqlComScrap.CommandType = CommandType.StoredProcedure
        sqlComScrap.CommandText = "[CS_CUTTING_RESULT_SCRAP]"

        sqlComScrap.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
        sqlComScrap.Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim)
        sqlComScrap.Parameters.AddWithValue("@p_COIL_NO", TbxPalleteNo.Text.Trim)
        sqlComScrap.Parameters.AddWithValue("@p_PALLETE_NO", TbxScrap.Text.Trim)
        sqlComScrap.Parameters.AddWithValue("@p_QTY", "1")
        sqlComScrap.Parameters.AddWithValue("@p_WG", TbxScrapWg.Text.Trim)
        sqlComScrap.Parameters.AddWithValue("@P_CUST_CODE", TbxCustCode.Text)
        sqlComScrap.Parameters.AddWithValue("@P_PO_NO", TbxPONo.Text)
        sqlComScrap.Parameters.AddWithValue("@P_USER_ID", LoginUser)

        sqlComScrap.ExecuteNonQuery()

      End If


      ' Have Scrap Return
      If CheckEdit1.Checked = True Then
        ' The scrap return goes through the same procedure as scrap, but takes its number,
        ' quantity and weight from the return boxes. It runs only when CheckEdit1 is ticked.
        Dim sqlComScrap_Return As SqlCommand

        sqlComScrap_Return = sqlconn.CreateCommand
        sqlComScrap_Return.Connection = sqlconn
        sqlComScrap_Return.Transaction = sqlTran
        sqlComScrap_Return.CommandType = CommandType.StoredProcedure
        sqlComScrap_Return.CommandText = "[CS_CUTTING_RESULT_SCRAP]"

        sqlComScrap_Return.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
        sqlComScrap_Return.Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim)
        sqlComScrap_Return.Parameters.AddWithValue("@p_COIL_NO", TbxPalleteNo.Text.Trim)
        sqlComScrap_Return.Parameters.AddWithValue("@p_PALLETE_NO", TbxScrapReturnNo.Text.Trim)
        sqlComScrap_Return.Parameters.AddWithValue("@p_QTY", TbxScrapReturnQty.Text.Trim)
        sqlComScrap_Return.Parameters.AddWithValue("@p_WG", TbxScrapReturnWg.Text.Trim)
        sqlComScrap_Return.Parameters.AddWithValue("@P_CUST_CODE", TbxCustCode.Text)
        sqlComScrap_Return.Parameters.AddWithValue("@P_PO_NO", TbxPONo.Text)
        sqlComScrap_Return.Parameters.AddWithValue("@P_USER_ID", LoginUser)

        sqlComScrap_Return.ExecuteNonQuery()

      End If


      ' All writes above become permanent together here.
      sqlTran.Commit()


      MsgBox("Data Save Completed.")

      ' Once the save succeeds, Save is disabled and Cancel enabled, so the same result cannot be
      ' saved twice from this form without clearing. Tabs 4 and 5 are unlocked.
      BtnSave.Enabled = False
      BtnCancel.Enabled = True

      XtraTabPage4.PageEnabled = True
      XtraTabPage5.PageEnabled = True

      XtraTabControl1.SelectedTabPage = XtraTabPage4
    Catch ex As Exception
      ' Shows the error only. The transaction was not committed, and the Finally below closes the
      ' connection.
      MsgBox(ex.Message)
    Finally
      sqlconn.Close()
    End Try

  End Sub
#End Region

#Region " Button Cancel "

  ''' <summary>
  ''' Reverses a saved result with one procedure call, which is not wrapped in a client-side
  ''' transaction. It is refused when ChkScarpOutFlag is ticked and asks for confirmation first. The
  ''' material-use weight is summed again from the current tables, so it matches the value Save sent
  ''' only if the packing and defect rows are unchanged since then.
  ''' </summary>
  Private Sub BtnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCancel.Click

    If ChkScarpOutFlag.Checked = True Then
      MsgBox("Cannot Cancel, Scrap was already sold.")
      Return
    End If

    If MessageBox.Show("Do You Want to Cancel this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
      Try

        sqlconn.Open()

        Dim sqlCancle As SqlCommand

        sqlCancle = sqlconn.CreateCommand
        sqlCancle.CommandType = CommandType.StoredProcedure
        sqlCancle.CommandText = "[CS_CUTTING_RESULT_CANCEL]"
        sqlCancle.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
        sqlCancle.Parameters.AddWithValue("@p_SCRAP_NO", TbxScrap.Text.Trim)
        sqlCancle.Parameters.AddWithValue("@p_SCRAP_RETURN_NO", TbxScrapReturnNo.Text.Trim)
        sqlCancle.Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text.Trim)
        sqlCancle.Parameters.AddWithValue("@p_PALLETE_NO", TbxPalleteNo.Text.Trim)
        sqlCancle.Parameters.AddWithValue("@p_USE_QTY", TbxUseQty.Text.Trim)
        ' Uses the same total as Save: packing ACTUAL_WT plus defect WT.
        sqlCancle.Parameters.AddWithValue("@p_MAT_USE_WT", GetSummaryField(DataTable_Packing, "ACTUAL_WT") + GetSummaryField(DataTable_Defect, "WT"))
        sqlCancle.Parameters.AddWithValue("@p_SCRAP_KG", _
                                              IIf(TbxScrapKGs.Text.Trim = "", DBNull.Value, _
                                               TbxScrapKGs.Text.Trim))
        sqlCancle.Parameters.AddWithValue("@p_TOPEND_KG", _
                                              IIf(TbxTopEndKG.Text.Trim = "", DBNull.Value, _
                                               TbxTopEndKG.Text.Trim))
        sqlCancle.Parameters.AddWithValue("@p_USER_ID", LoginUser)

        sqlCancle.ExecuteNonQuery()

        MsgBox("Data Cancelled.")

        ' After a successful cancel, the form is reset the same way BtnClear_Click does it, ready
        ' for a new order sheet.
        ClearControl()
        TbxOrderSheetNo.Text = ""
        CboJobNo.Text = ""
        CboJobNo.Properties.Items.Clear()

        TbxOrderSheetNo.Focus()

      Catch ex As Exception
        MsgBox(ex.Message)
      Finally
        sqlconn.Close()
      End Try

    End If

  End Sub


#End Region

#Region " Button Clear "

  ''' <summary>
  ''' Resets the form without touching the database. Clearing the job list forces the job combo to
  ''' be refilled for the next order sheet.
  ''' </summary>
  Private Sub BtnClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnClear.Click

    ClearControl()
    TbxOrderSheetNo.Text = ""
    CboJobNo.Text = ""
    CboJobNo.Properties.Items.Clear()

    TbxOrderSheetNo.Focus()
  End Sub


#End Region

#Region " Button Make Defect "

  ''' <summary>
  ''' Rebuilds DataTable_Defect from scratch. Only packing rows whose planned QTY exceeds ACTUAL_PC
  ''' produce defects, and a row whose two values are equal or whose ACTUAL_PC is higher is skipped.
  ''' For a pack with QTY 5, ACTUAL_PC 3 and PC_WT 2.5: a coil size gives two rows of QTY 1 and WT
  ''' 2.5 each, and any other size gives one row of QTY 2 and WT 5.
  ''' </summary>
  Private Sub BtnMakeDefect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnMakeDefect.Click

    ' Clearing first means pressing the button twice does not duplicate defects.
    DataTable_Defect.Clear()

    ' Compare Qty Between QTY & ACTUAL_PC
    ' For get defect
    For Each drPack As DataRow In DataTable_Packing.Rows

      ' Both items are Objects, so this comparison is resolved at run time.
      If drPack.Item("QTY") > drPack.Item("ACTUAL_PC") Then

        ' Prepare Defect
        If GetLength(drPack.Item("SIZE").ToString) = "COIL" Then
          ' For Cut By Coil 
          ' Insert All Defect For Each Coil
          For i As Integer = 1 To Val(drPack.Item("QTY").ToString) - Val(drPack.Item("ACTUAL_PC").ToString)
            ' One row is added per missing piece when GetLength reports "COIL", which is why the
            ' loop bound is the shortfall QTY - ACTUAL_PC.
            Dim drDefect As DataRow
            drDefect = DataTable_Defect.NewRow
            ' ITEM is one more than the largest ITEM already in the table. Because the maximum is
            ' taken over the whole defect table, numbering runs on across all packing rows rather
            ' than restarting per pack.
            drDefect.Item("ITEM") = FindMaxItem(DataTable_Defect, "ITEM") + 1

            ' The defect number joins order sheet, "-", job and ITEM padded to at least two
            ' digits, e.g. "A100", "5" and item 3 give "A100-503". Item 100 would give "100" with
            ' no padding.
            drDefect.Item("DEFECT_NO") = TbxOrderSheetNo.Text.Trim & "-" & CboJobNo.Text.Trim & CInt(drDefect.Item("ITEM")).ToString("00")
            drDefect.Item("PACK_NO") = drPack.Item("PACK_NO")
            drDefect.Item("CUST_PO_NO") = drPack.Item("CUST_PO_NO")
            drDefect.Item("PART_CODE") = drPack.Item("PART_CODE")
            drDefect.Item("SIZE") = drPack.Item("SIZE")
            drDefect.Item("QTY") = 1
            ' WT is the pack's PC_WT for each single piece here; the cut-by-length row below carries
            ' PC_WT times its quantity.
            drDefect.Item("WT") = drPack.Item("PC_WT")
            drDefect.Item("EYE") = drPack.Item("EYE")
            drDefect.Item("ST_AREA") = drPack.Item("ST_AREA")
            drDefect.Item("WH_CODE") = "01C3"
            drDefect.Item("REMARK") = drPack.Item("REMARK")
            DataTable_Defect.Rows.Add(drDefect)

          Next


        Else

          ' For Cut By Length
          Dim drDefect As DataRow
          drDefect = DataTable_Defect.NewRow
          drDefect.Item("ITEM") = FindMaxItem(DataTable_Defect, "ITEM") + 1

          drDefect.Item("DEFECT_NO") = TbxOrderSheetNo.Text.Trim & "-" & CboJobNo.Text.Trim & CInt(drDefect.Item("ITEM")).ToString("00")
          drDefect.Item("PACK_NO") = drPack.Item("PACK_NO")
          drDefect.Item("CUST_PO_NO") = drPack.Item("CUST_PO_NO")
          drDefect.Item("PART_CODE") = drPack.Item("PART_CODE")
          drDefect.Item("SIZE") = drPack.Item("SIZE")
          ' For cut-by-length packs the whole shortfall goes into one row. Val keeps text or
          ' DBNull values from throwing and reads them as 0.
          drDefect.Item("QTY") = Val(drPack.Item("QTY").ToString) - Val(drPack.Item("ACTUAL_PC").ToString)
          ' Row weight is piece weight times the shortfall quantity just stored.
          drDefect.Item("WT") = Val(drPack.Item("PC_WT").ToString) * drDefect.Item("QTY")
          drDefect.Item("EYE") = drPack.Item("EYE")
          drDefect.Item("ST_AREA") = drPack.Item("ST_AREA")
          drDefect.Item("WH_CODE") = "01C3"
          drDefect.Item("REMARK") = drPack.Item("REMARK")
          DataTable_Defect.Rows.Add(drDefect)

        End If


      End If
    Next drPack


    ' Switches to the defect tab so the generated rows are shown straight away.
    XtraTabControl1.SelectedTabPage = XtraTabPage3

  End Sub


#End Region

#Region " Button Clear Defect "

  ''' <summary>
  ''' With the table empty, Save writes no defect rows and leaves defect weight out of the
  ''' material-use total.
  ''' </summary>
  Private Sub BtnClearDefect_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnClearDefect.Click

    DataTable_Defect.Clear()

  End Sub

#End Region

#Region " Button Merge Pack "
  Private Sub BtnMergePack_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnMergePack.Click

    Dim _tempTable As DataTable = DataTable_Defect.Clone

  End Sub
#End Region

#Region " Preview "

  ''' <summary>
  ''' Loads the current order sheet and job's non-cancelled finished-goods packs, ordered by pack
  ''' number, into the label report's dataset and opens its preview.
  ''' </summary>
  Private Sub BtnPreview1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnPreview1.Click


    Dim Rpt As New CSR030B_PACK_LABEL

    Try
      Dim sqlcmdSelect As SqlDataAdapter

      sqlcmdSelect = New SqlDataAdapter

      sqlcmdSelect.SelectCommand = sqlconn.CreateCommand
      ' The barcode is remaining quantity padded to 4 digits, then remaining weight times 1000
      ' padded to 7 digits, then the pack number. For example, quantity 25, weight 1.234 and pack
      ' "P01" give "0025" + "0001234" + "P01".
      sqlcmdSelect.SelectCommand.CommandText = " SELECT replace(str(FG.REMAIN_QTY,4),' ','0') + replace(str(FG.REMAIN_WT*1000,7),' ','0') + FG.PACK_NO BARCODE  " & _
                                                "  , FG.PACK_NO, FG.MAT_CODE, FG.CUST_CODE, FG.SIZE, FG.CONTRACT_NO, PO.CUST_REF_NO ORDER_NO  " & _
                                                vbTab & ", FG.REMAIN_QTY, FG.REMAIN_WT, FG.PART_CODE, P.PART_NO, ISNULL(P.VALDERIA_SPEC, P.PART_NAME) PART_NAME, FG.IN_NO, FG.COIL_NO MAT_NO, FG.ST_AREA  " & _
                                                vbTab & ", M.MAT_SPEC, C.CUST_NAME, PO.CUST_REF_NO CUST_REF_NO, MC.HRB  " & _
                                                "  , case when M.LOGO_ID2 IS NOT NULL then 'RoHS' else '' end LOGO2  " & _
                                                "FROM CS_FINISH_GOODS FG, CS_CUST_PO PO, CS_MATERIAL M, CS_CUSTOMER C, CS_PART_CODE P, CS_MOTHER_COIL MC  " & _
                                                "WHERE FG.MAT_CODE = M.MAT_CODE  " & _
                                                "  AND FG.CUST_CODE *= C.CUST_CODE  " & _
                                                "  AND FG.ORDER_NO *= PO.CUST_PO_NO  " & _
                                                "  AND FG.PART_CODE *= P.PART_CODE  " & _
                                                "  AND FG.MAT_NO *= MC.MAT_NO  " & _
                                                "  AND FG.CANCEL_FLAG IS NULL  " & _
                                                "  AND FG.ORDER_SHEET_NO = @ORDER_SHEET_NO  " & _
                                                "  AND FG.JOB_NO = @JOB_NO  " & _
                                                "ORDER BY FG.PACK_NO "


      ' The order sheet and job are passed as parameters, not pasted into the SQL text.
      sqlcmdSelect.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
      sqlcmdSelect.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)

      ' Fill opens sqlconn itself when it is closed and returns it to its previous state, which is
      ' why this handler neither opens nor closes it.
      sqlcmdSelect.Fill(Rpt.DataSet1)

      Rpt.ShowPreviewDialog()

    Catch ex As Exception
      ' Any query or report error is shown, and the preview is not opened.
      MsgBox(ex.Message)
    End Try

  End Sub

#End Region

End Class
