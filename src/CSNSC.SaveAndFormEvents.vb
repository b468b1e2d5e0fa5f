' Saves, clears and cancels a supplier claim on a form made of header fields and a grid of claim
' items held in DataTable1. SaveData sends the header through one stored procedure and takes back
' the claim number it outputs. It then sends each item row through a second procedure on the same
' transaction, so header and items are committed together. Table and grid events keep item numbers
' and the weight and amount totals current as rows are added, deleted or flagged. Every database
' step here opens the shared sqlconn and closes it again in a Finally block.
Imports DevExpress.XtraEditors
Imports System.Globalization

Partial Public Class CSNSC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Saves the header first, then every live item row under the claim number the header call
    ''' returns. Errors are shown in a message box instead of being raised to the caller.
    ''' </summary>
    Private Sub SaveData()
        Dim SCFNO As String = ""
        Try
            sqlconn.Open()
            ' The header command and the item command both use this transaction, so nothing is
            ' committed until every item has also gone through.
            Dim tran As SqlClient.SqlTransaction = sqlconn.BeginTransaction()

            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            cmd.Connection = sqlconn
            cmd.Transaction = tran
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[CSNSC_SAVE_HEADER]"
            cmd.Parameters.AddWithValue("@SCF_NO", TbxSCFNo.Text.Trim)
            ' A blank date box sends NULL. Otherwise the trimmed text goes through
            ' DateFunction.ThDate2DBDate and its result is sent.
            cmd.Parameters.AddWithValue("@SCF_DATE", IIf(TbxSCFDate.Text = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxSCFDate.Text.Trim)))
            cmd.Parameters.AddWithValue("@SUPPLIER_NAME", IIf(tbxSupplier.Text.Trim = "", DBNull.Value, tbxSupplier.Text.Trim))
            cmd.Parameters.AddWithValue("@MANUFACTURER", IIf(tbxManufacturer.Text.Trim = "", DBNull.Value, tbxManufacturer.Text.Trim))
            cmd.Parameters.AddWithValue("@PO_NO", IIf(tbxPONo.Text.Trim = "", DBNull.Value, tbxPONo.Text.Trim))
            cmd.Parameters.AddWithValue("@INVOICE_NO", IIf(tbxInvoiceNo.Text.Trim = "", DBNull.Value, tbxInvoiceNo.Text.Trim))
            ' Numeric boxes are sent as their trimmed text, not as converted numbers. Text that
            ' trims to "" is sent as NULL, so "  " becomes NULL.
            cmd.Parameters.AddWithValue("@CONTRACT_QTY", IIf(tbxQty.Text.Trim = "", DBNull.Value, tbxQty.Text.Trim))
            cmd.Parameters.AddWithValue("@CONTRACT_WT", IIf(tbxWT.Text.Trim = "", DBNull.Value, tbxWT.Text.Trim))
            cmd.Parameters.AddWithValue("@ALLOY", IIf(tbxAlloy.Text.Trim = "", DBNull.Value, tbxAlloy.Text.Trim))
            cmd.Parameters.AddWithValue("@SIZE", IIf(tbxSize.Text.Trim = "", DBNull.Value, tbxSize.Text.Trim))
            cmd.Parameters.AddWithValue("@COIL_NO", IIf(tbxCoilNo.Text.Trim = "", DBNull.Value, tbxCoilNo.Text.Trim))
            cmd.Parameters.AddWithValue("@HEAT_NO", IIf(tbxHeatNo.Text.Trim = "", DBNull.Value, tbxHeatNo.Text.Trim))
            cmd.Parameters.AddWithValue("@PACKING_NO", IIf(tbxPackingNo.Text.Trim = "", DBNull.Value, tbxPackingNo.Text.Trim))
            cmd.Parameters.AddWithValue("@OTHER", IIf(tbxOther.Text.Trim = "", DBNull.Value, tbxOther.Text.Trim))
            cmd.Parameters.AddWithValue("@A_UNIT_PRICE", IIf(tbxAUnitPrice.Text.Trim = "", DBNull.Value, tbxAUnitPrice.Text.Trim))
            cmd.Parameters.AddWithValue("@B_IMPORT_DUTY", IIf(tbxBImportDuty.Text.Trim = "", DBNull.Value, tbxBImportDuty.Text.Trim))
            cmd.Parameters.AddWithValue("@C_OTHER", IIf(tbxCOther.Text.Trim = "", DBNull.Value, tbxCOther.Text.Trim))
            cmd.Parameters.AddWithValue("@D_SCRAP", IIf(tbxDScrap.Text.Trim = "", DBNull.Value, tbxDScrap.Text.Trim))
            cmd.Parameters.AddWithValue("@E_CLAIM_WT", IIf(tbxEClaim.Text.Trim = "", DBNull.Value, tbxEClaim.Text.Trim))
            cmd.Parameters.AddWithValue("@TOTAL_CLAIM_AMT", IIf(tbxClaimAmount.Text.Trim = "", DBNull.Value, tbxClaimAmount.Text.Trim))
            cmd.Parameters.AddWithValue("@CURRENCY_TYPE", IIf(CboCurrencyType.Text.Trim = "", DBNull.Value, CboCurrencyType.Text.Trim))
            ' A ticked box is stored as "*" and an unticked one as NULL, with no false value.
            cmd.Parameters.AddWithValue("@ANALYSIS_REPORT_FLAG", IIf(ChkAnalysisReport.Checked, "*", DBNull.Value))
            cmd.Parameters.AddWithValue("@ANALYSIS_CORRECTIVE", IIf(tbxAnalysisCorrective.Text.Trim = "", DBNull.Value, tbxAnalysisCorrective.Text.Trim))
            cmd.Parameters.AddWithValue("@DECISION_BY_SUPPLIER", IIf(CboDecision.Text.Trim = "", DBNull.Value, CboDecision.Text.Trim))
            cmd.Parameters.AddWithValue("@FOLLOW_UP_FLAG", IIf(chkFollowUp.Checked, "*", DBNull.Value))
            cmd.Parameters.AddWithValue("@FINAL_CLAIM_WT", IIf(tbxFinalClaimWT.Text.Trim = "", DBNull.Value, tbxFinalClaimWT.Text.Trim))
            cmd.Parameters.AddWithValue("@FINAL_CLAIM_AMT", IIf(tbxFinalClaimAmount.Text.Trim = "", DBNull.Value, tbxFinalClaimAmount.Text.Trim))
            cmd.Parameters.AddWithValue("@FINAL_CLAIM_DATE", IIf(tbxFinalClaimDate.Text = "", DBNull.Value, DateFunction.ThDate2DBDate(tbxFinalClaimDate.Text.Trim)))
            cmd.Parameters.AddWithValue("@USER_ID", Configuration.LoginUser)
            ' The procedure writes the claim number to this output parameter, and the next two
            ' lines read it after execution.
            cmd.Parameters.Add("@OUT_SCFNO", SqlDbType.VarChar, 255)
            cmd.Parameters("@OUT_SCFNO").Direction = ParameterDirection.Output
            cmd.ExecuteNonQuery()
            ' The box shows the number the procedure returned, and SCFNO keeps it so every item
            ' row below is keyed to the same claim.
            TbxSCFNo.Text = cmd.Parameters("@OUT_SCFNO").Value
            SCFNO = cmd.Parameters("@OUT_SCFNO").Value

            'For Item
            Dim cmd2 As SqlClient.SqlCommand = sqlconn.CreateCommand
            cmd2.Connection = sqlconn
            cmd2.Transaction = tran
            cmd2.CommandType = CommandType.StoredProcedure
            cmd2.CommandText = "[CSNSC_SAVE_ITEM]"

            cmd2.Parameters.AddWithValue("@SCF_NO", SCFNO)
            ' Item parameters are declared once with fixed types and reused for each row, so only
            ' their values change inside the loop.
            cmd2.Parameters.Add("@ITEM", SqlDbType.Int)
            cmd2.Parameters.Add("@NCP_NO", SqlDbType.VarChar, 255)
            cmd2.Parameters.Add("@NCP_DATE", SqlDbType.VarChar, 255)
            cmd2.Parameters.Add("@COIL_NO", SqlDbType.VarChar, 255)
            cmd2.Parameters.Add("@SIZE", SqlDbType.VarChar, 255)
            cmd2.Parameters.Add("@T", SqlDbType.VarChar, 255)
            cmd2.Parameters.Add("@W", SqlDbType.VarChar, 255)
            cmd2.Parameters.Add("@L", SqlDbType.VarChar, 255)
            cmd2.Parameters.Add("@PROBLEM", SqlDbType.VarChar, 255)
            cmd2.Parameters.Add("@REMARK", SqlDbType.VarChar, 255)
            cmd2.Parameters.Add("@QTY", SqlDbType.Int)
            cmd2.Parameters.Add("@WT", SqlDbType.Decimal)
            cmd2.Parameters.Add("@PHOTO_FLAG", SqlDbType.VarChar, 255)
            cmd2.Parameters.Add("@SAMPLE_FLAG", SqlDbType.VarChar, 255)
            cmd2.Parameters.Add("@CLAIM_FLAG", SqlDbType.VarChar, 255)
            cmd2.Parameters.AddWithValue("@USER_ID", Configuration.LoginUser)


            Dim dr As DataRow
            For Each dr In DataTable1.Rows
                ' A row marked Deleted cannot have its current values read, so it is skipped
                ' rather than sent.
                If dr.RowState = DataRowState.Deleted Then Continue For
                cmd2.Parameters("@ITEM").Value = dr("ITEM")
                cmd2.Parameters("@NCP_NO").Value = IIf(dr("NCP_NO").ToString = "", DBNull.Value, dr("NCP_NO"))
                ' This line uses If instead of IIf, so the date conversion runs only for a
                ' non-blank cell. CObj gives both branches the type Object.
                cmd2.Parameters("@NCP_DATE").Value = If(dr("NCP_DATE").ToString = "", DBNull.Value, CObj(DateFunction.ThDate2DBDate(CStr(dr("NCP_DATE")))))
                cmd2.Parameters("@COIL_NO").Value = IIf(dr("COIL_NO").ToString = "", DBNull.Value, dr("COIL_NO"))
                cmd2.Parameters("@SIZE").Value = IIf(dr("SIZE").ToString = "", DBNull.Value, dr("SIZE"))
                cmd2.Parameters("@T").Value = IIf(dr("T").ToString = "", DBNull.Value, dr("T"))
                cmd2.Parameters("@W").Value = IIf(dr("W").ToString = "", DBNull.Value, dr("W"))
                cmd2.Parameters("@L").Value = IIf(dr("L").ToString = "", DBNull.Value, dr("L"))
                cmd2.Parameters("@PROBLEM").Value = IIf(dr("PROBLEM").ToString = "", DBNull.Value, dr("PROBLEM"))
                cmd2.Parameters("@REMARK").Value = IIf(dr("REMARK").ToString = "", DBNull.Value, dr("REMARK"))
                cmd2.Parameters("@QTY").Value = IIf(dr("QTY").ToString = "", DBNull.Value, dr("QTY"))
                cmd2.Parameters("@WT").Value = IIf(dr("WT").ToString = "", DBNull.Value, dr("WT"))
                ' A grid check cell gives "True" when ticked, which is sent as "*". "False" or an
                ' empty cell is sent as NULL.
                cmd2.Parameters("@PHOTO_FLAG").Value = IIf(dr("PHOTO_FLAG").ToString = "True", "*", DBNull.Value)
                cmd2.Parameters("@SAMPLE_FLAG").Value = IIf(dr("SAMPLE_FLAG").ToString = "True", "*", DBNull.Value)
                cmd2.Parameters("@CLAIM_FLAG").Value = IIf(dr("CLAIM_FLAG").ToString = "True", "*", DBNull.Value)
                cmd2.ExecuteNonQuery()

            Next

            ' This is reached only when the header call and every item call succeed. An exception
            ' skips it and goes to the Catch below.
            tran.Commit()

            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
        Catch ex As Exception
            ' The connection is still closed by the Finally block after the message.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Resets the header, money and follow-up fields for a new entry and empties DataSet1. The
    ''' claim-number box is cleared by the caller, not here.
    ''' </summary>
    Private Sub ClearControl()
        tbxSupplier.EditValue = Nothing
        tbxManufacturer.EditValue = Nothing
        tbxPONo.EditValue = Nothing
        tbxInvoiceNo.EditValue = Nothing
        tbxQty.EditValue = Nothing
        tbxWT.EditValue = Nothing
        tbxAlloy.EditValue = Nothing
        tbxSize.EditValue = Nothing
        tbxCoilNo.EditValue = Nothing
        tbxHeatNo.EditValue = Nothing
        tbxPackingNo.EditValue = Nothing
        tbxOther.EditValue = Nothing
        TbxSearchNCPNo.EditValue = Nothing
        TbxIssueBy.EditValue = Nothing


        CboCurrencyType.EditValue = Nothing
        ' Using the en-US culture keeps the year Gregorian and the layout dd/MM/yyyy whatever the
        ' machine's locale is, for example 05/03/2024.
        TbxSCFDate.Text = DateTime.Now.ToString("dd/MM/yyyy", New CultureInfo("en-US"))
        DataSet1.Clear()

        ' The money and weight fields go back to 0.0 rather than Nothing, so they show zero
        ' instead of being blank.
        tbxAUnitPrice.EditValue = 0.0
        tbxBImportDuty.EditValue = 0.0
        tbxCOther.EditValue = 0.0
        tbxDScrap.EditValue = 0.0
        tbxEClaim.EditValue = 0.0
        tbxClaimAmount.EditValue = 0.0

        tbxAnalysisCorrective.EditValue = Nothing
        CboDecision.EditValue = Nothing
        ChkAnalysisReport.Checked = False
        chkFollowUp.Checked = False

        tbxFinalClaimWT.EditValue = 0.0
        tbxFinalClaimAmount.EditValue = 0.0
        tbxFinalClaimDate.EditValue = Nothing
        ChkCancel.Checked = False
        tbxCancelReason.EditValue = Nothing
    End Sub

    Private Sub CSNSC_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing the form enables the NavCSNSC entry on MainMenu1 again.
        MainMenu1.NavCSNSC.Enabled = True
    End Sub

    Private Sub CSNSC_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The connection string must be set before InitControl below receives sqlconn.
        sqlconn.ConnectionString = Configuration.GetSqlConnString

        TbxSCFDate.Text = DateTime.Now.ToString("dd/MM/yyyy", New CultureInfo("en-US"))

        Dim NewCommand, QueryByKeyCommand As Object
        NewCommand = "select SCF_NO from CS_SUPPLIER_CLAIM where SCF_NO like '@_KEY%'"
        QueryByKeyCommand = "select SCF_NO from CS_SUPPLIER_CLAIM where SCF_NO = @KEY"
        ' The claim-number box gets two queries on CS_SUPPLIER_CLAIM: a LIKE query on SCF_NO and
        ' an exact match on @KEY.
        TbxSCFNo.InitControl(sqlconn, "SCF_NO", NewCommand, QueryByKeyCommand, New DevExpress.XtraEditors.Mask.MaskProperties, True)

        ReportViewerMini1.InitReport(New CSNSC_FORM_Report)
    End Sub

    Private Sub GridView1_CellValueChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        ' Only a change in the CLAIM_FLAG column triggers the recalculation. Final claim weight is
        ' recalculated first, then final claim amount.
        If e.Column Is GridView1.Columns("CLAIM_FLAG") Then
            CalFinalClaimWT(DataTable1)
            CalFinalClaimAmount()
        End If
    End Sub

    Private Sub GridView1_ValidatingEditor(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles GridView1.ValidatingEditor
        ' The check applies only while the ORDER_SHEET_NO column has focus. A blank value is
        ' accepted without a database lookup.
        If GridView1.FocusedColumn Is GridView1.Columns("ORDER_SHEET_NO") Then
            If e.Value.ToString = "" Then
                e.Valid = True
            Else

                Try
                    sqlconn.Open()
                    Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
                    cmd.CommandText = " SELECT ORDER_SHEET_NO, CANCEL_FLAG FROM CS_ORDER_SHEET WHERE ORDER_SHEET_NO = @ORDER_SHEET_NO "
                    cmd.Parameters.AddWithValue("@ORDER_SHEET_NO", e.Value.ToString)
                    Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
                    If dr.Read Then
                        ' A sheet whose CANCEL_FLAG is "*" exists but is rejected with its own
                        ' message. A sheet that is missing gets a different message.
                        If dr("CANCEL_FLAG").ToString = "*" Then
                            e.ErrorText = "ORDER SHEET นี้ได้ยกเลิกแล้ว"
                            e.Valid = False
                        Else
                            ' The cell takes the value read from the database, so the stored text
                            ' is the database's copy of the sheet number.
                            e.Value = dr("ORDER_SHEET_NO").ToString
                            e.Valid = True
                        End If
                    Else
                        e.ErrorText = "ไม่มี ORDER SHEET นี้"
                        e.Valid = False
                    End If

                Catch ex As Exception
                    ' If the lookup fails, the error is shown and the value is not accepted.
                    MsgBox(ex.Message)
                    e.Valid = False
                Finally
                    sqlconn.Close()
                End Try
            End If

        End If
    End Sub

    Private Sub DataTable1_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles DataTable1.TableNewRow
        ' A new row gets one more than the value FindMaxItem returns for ITEM. For example, 3
        ' gives 4. The totals are then recalculated.
        e.Row("ITEM") = FindMaxItem(DataTable1, "ITEM") + 1
        CalTotalWT(DataTable1)
        CalTotalAmount()
    End Sub
    Private Sub DataTable1_RowDeleted(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs) Handles DataTable1.RowDeleted
        ' After a delete, items are renumbered through RearrangeItem and both totals are
        ' recalculated.
        RearrangeItem(DataTable1, "ITEM")
        CalTotalWT(DataTable1)
        CalTotalAmount()
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ' The claim number is cleared here because ClearControl leaves TbxSCFNo untouched.
        TbxSCFNo.Text = ""
        ClearControl()
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        ' Nothing is saved unless ValidateSave returns True. After SaveData, LoadDetail runs
        ' whether the save committed or showed an error.
        If ValidateSave() Then
            SaveData()
            LoadDetail()
        End If
    End Sub

    Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelete.Click
        If MessageBox.Show("Do You Want to Cancel this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then

            ' The cancel reason is checked only after the user confirms. A blank reason puts focus
            ' on the box and stops before any database call.
            If tbxCancelReason.Text.ToString = "" Then
                MsgBox("ต้องกรอก Cancel Reason")
                tbxCancelReason.Focus()
                Exit Sub
            End If

            Try
                sqlconn.Open()
                Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandText = "[CSNSC_CANCEL]"
                cmd.Parameters.AddWithValue("@SCF_NO", TbxSCFNo.Text.Trim)
                cmd.Parameters.AddWithValue("@CANCEL_REASON", tbxCancelReason.Text.Trim)
                cmd.Parameters.AddWithValue("@USER_ID", Configuration.LoginUser)
                cmd.ExecuteNonQuery()
                MsgBox("Data Cancelled.")

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try

            ' The record is reloaded after the attempt, including when the cancel call failed and
            ' showed an error.
            LoadDetail()
        End If

    End Sub


End Class
