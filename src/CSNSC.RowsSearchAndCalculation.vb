' Handles the claim form's buttons and NCP lookup: it prints the report for the entered SCF
' number, removes selected grid rows, looks up an NCP number to fill the coil and supplier fields
' and append its items to DataTable1, and saves. The shared sqlconn is opened and closed inside
' each step, not held open. Whenever rows in DataTable1 change, RearrangeItem, CalTotalWT and
' CalTotalAmount run in that order so item numbers and totals stay in step. Leaving any of the
' five lettered cost fields recalculates the amount total.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraPrinting
Imports System.Data.SqlClient
Imports FenvoRix.CLS
Imports System.Globalization

Partial Public Class CSNSC
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Passes the trimmed SCF number as the report's SCF_NO parameter and shows the report. The
    ''' cursor is reset in both Catch and Finally.
    ''' </summary>
    Private Sub BtnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrint.Click
        Try
            Cursor = Cursors.WaitCursor

            ReportViewerMini1.AddParameterWithValue("SCF_NO", TbxSCFNo.Text.Trim)
            ReportViewerMini1.ViewReport()

        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Cursor = Cursors.Default

        End Try

        ' Switches to the report tab even when ViewReport throws.
        XtraTabControl1.SelectedTabPage = XtraTabPage2
    End Sub

    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        ValidateRow()
    End Sub

    ''' <summary>
    ''' Acts only when ValidateRow passes and a row is focused. It then puts the buttons back into
    ''' add mode: Add is shown and Update and Delete are hidden.
    ''' </summary>
    Private Sub BtnUpdateRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdateRow.Click
        If ValidateRow() Then
            If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
                ' GetDataSourceRowIndex maps the view's row handle to the row's position in
                ' DataTable1. The two can differ once the grid is sorted or filtered.
                Dim cRow = Me.DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle))

                BtnUpdateRow.Visible = False
                BtnAdd.Visible = True
                BtnDelete.Visible = False

            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletes every selected row after a Yes/No confirmation. The renumbering and totals below run
    ''' whether the answer was Yes or No.
    ''' </summary>
    Private Sub BtnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDel.Click
        If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            Dim saveQuotation As Boolean = False

            If MessageBox.Show("ต้องการลบรายการที่เลือกออกจากตารางหรือไม่?", "Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                ' Rows are collected first and removed in a second loop. Removing inside the first
                ' loop would shift later data-source indexes. For example, with rows 1 and 3
                ' selected, removing row 1 first turns the old row 3 into index 2.
                Dim rowArr As New ArrayList
                Dim idx As Integer() = Me.GridView1.GetSelectedRows

                For i As Integer = 0 To idx.Length - 1
                    Dim cRow = Me.DataTable1.Rows(Me.GridView1.GetDataSourceRowIndex(idx(i)))
                    rowArr.Add(cRow)
                Next

                For Each item As DataRow In rowArr
                    Me.DataTable1.Rows.Remove(item)
                Next

                Me.GridView1.RefreshData()

            End If

            ' Item numbers are rebuilt after removal, then the weight total, then the amount
            ' total.
            RearrangeItem(Me.DataTable1, "ITEM")
            CalTotalWT(Me.DataTable1)
            CalTotalAmount()

        End If
    End Sub


    ''' <summary>
    ''' On Enter, runs in two phases. The header query checks the NCP and fills the coil, supplier
    ''' and price fields. Only when it sets isValid does the second phase append the NCP's items to
    ''' the grid.
    ''' </summary>
    Private Sub TbxBarcode_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TbxSearchNCPNo.KeyDown
        Dim isValid As Boolean = False

        If e.KeyCode = Keys.Enter Then
            If TbxSearchNCPNo.Text.Trim <> "" Then
                Try
                    sqlconn.Open()

                    Dim sqlselect As SqlCommand = sqlconn.CreateCommand
                    ' The LEFT JOINs keep the NCP item even when coil, PO, price, supplier or
                    ' maker rows are missing. UNIT_PRICE becomes 0 when no PO item matches on PO,
                    ' material and size. Currency code 1 gives USD and 2 gives THB; anything else,
                    ' including null, gives JPY. The SSC subquery only counts claims whose
                    ' CANCEL_FLAG is null.
                    sqlselect.CommandText = " SELECT H.NCP_NO, S.NAME_ENG SUPPLIER_NAME, MK.MAKER_NAME MANUFACTURER, PO.CUST_PO_NO PO_NO,  MC.CONTRACT_NO INVOICE_NO  " & vbNewLine & _
                                            "		, MC.IN_QTY CONTRACT_QTY, MC.IN_WT CONTRACT_WT, M.MAT_SPEC ALLOY, MC.SIZE, MC.CERT_NO COIL_NO, MC.HEAT_NO  " & vbNewLine & _
                                            "		, ISNULL(PR.PRICE, 0) UNIT_PRICE, CASE WHEN PO.CURRENCY_TYPE = '1' THEN 'USD' WHEN PO.CURRENCY_TYPE = '2' THEN 'THB' ELSE 'JPY' END CURRENCY_TYPE, SSC.SCF_NO " & vbNewLine & _
                                            " FROM CS_NCP_HEADER H, CS_NCP_ITEM I LEFT JOIN CS_MOTHER_COIL MC ON I.COIL_NO = MC.MAT_NO   " & vbNewLine & _
                                            "									LEFT JOIN CS_MATERIAL M ON MC.MAT_CODE = M.MAT_CODE   " & vbNewLine & _
                                            "									LEFT JOIN CS_PO PO ON MC.IN_NO = PO.PO_NO   " & vbNewLine & _
                                            "									LEFT JOIN CS_PO_ITEM PR ON PO.PO_NO = PR.PO_NO AND MC.MAT_CODE = PR.MAT_CODE AND MC.SIZE = PR.SIZE    " & vbNewLine & _
                                            "									LEFT JOIN CS_SUPPLY S ON PO.SUP_CODE = S.SUP_CODE  " & vbNewLine & _
                                            "									LEFT JOIN CS_MAKER MK ON MC.MAKER_CODE = MK.MAKER_CODE  " & vbNewLine & _
                                            "                                   LEFT JOIN (   " & vbNewLine & _
                                            "	                                        SELECT DISTINCT SC.SCF_NO, SI.NCP_NO FROM CS_SUPPLIER_CLAIM SC, CS_SUPPLIER_CLAIM_ITEM SI WHERE SC.SCF_NO = SI.SCF_NO AND SC.CANCEL_FLAG IS NULL  " & vbNewLine & _
                                            "                                   ) SSC ON I.NCP_NO = SSC.NCP_NO  " & vbNewLine & _
                                            " WHERE H.NCP_NO = I.NCP_NO  " & vbNewLine & _
                                            " AND H.NCP_NO = @NCP_NO  "

                    sqlselect.Parameters.AddWithValue("@NCP_NO", TbxSearchNCPNo.Text)

                    Dim rsMaster As SqlDataReader = sqlselect.ExecuteReader
                    ' Only the first returned row is read. An NCP with several items returns
                    ' several rows, but the header fields come from the first one.
                    If rsMaster.Read Then
                        ' An empty tbxHeatNo means this is the first NCP on the claim, so any heat
                        ' number is accepted. Once it is filled, later NCPs must carry the same
                        ' heat. Exit Sub inside the Try still runs Finally, which closes the
                        ' connection.
                        If tbxHeatNo.Text <> "" AndAlso tbxHeatNo.Text <> rsMaster.Item("HEAT_NO").ToString Then
                            MsgBox("NCP No. " & TbxSearchNCPNo.Text.ToString & " is from different Coil No")
                            Exit Sub
                        ElseIf rsMaster.Item("SCF_NO").ToString <> "" And rsMaster.Item("SCF_NO").ToString <> TbxSCFNo.Text.Trim Then
                            MsgBox("NCP No is already issued SCF No. " & rsMaster.Item("SCF_NO").ToString)
                            Exit Sub
                        Else
                            isValid = True

                            tbxSupplier.EditValue = rsMaster.Item("SUPPLIER_NAME")
                            tbxManufacturer.EditValue = rsMaster.Item("MANUFACTURER")
                            tbxPONo.EditValue = rsMaster.Item("PO_NO")
                            tbxInvoiceNo.EditValue = rsMaster.Item("INVOICE_NO")
                            tbxQty.EditValue = rsMaster.Item("CONTRACT_QTY")
                            tbxWT.EditValue = rsMaster.Item("CONTRACT_WT")
                            tbxAlloy.EditValue = rsMaster.Item("ALLOY")
                            tbxSize.EditValue = rsMaster.Item("SIZE")
                            tbxCoilNo.EditValue = rsMaster.Item("COIL_NO")
                            tbxHeatNo.EditValue = rsMaster.Item("HEAT_NO")
                            tbxAUnitPrice.EditValue = rsMaster.Item("UNIT_PRICE")
                            CboCurrencyType.EditValue = rsMaster.Item("CURRENCY_TYPE")

                        End If
                    Else
                        MsgBox("NCP No. " & TbxSearchNCPNo.Text.ToString & " is not found")
                        Exit Sub
                    End If

                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    sqlconn.Close()

                End Try
            End If

            ' The detail load is skipped after a rejection, a not-found result or a query error,
            ' since isValid stays False in each of those cases.
            If isValid Then
                Try
                    Dim selectDetailCmd As SqlCommand = sqlconn.CreateCommand
                    ' Each detail row starts with REMARK empty and the photo, sample and claim
                    ' flags as the text 'FALSE'. The size is split into T, W and L by database
                    ' functions. Style 103 formats the date as dd/mm/yyyy.
                    selectDetailCmd.CommandText = " SELECT I.ITEM, N.NCP_NO, CONVERT(VARCHAR(10), N.NCP_DATE, 103) NCP_DATE, I.PACK_NO COIL_NO, I.SIZE  " & vbNewLine & _
                                                  "		, DBO.UTIL_GETSIZE_T(I.SIZE) T , DBO.UTIL_GETSIZE_W(I.SIZE) W, DBO.UTIL_GETSIZE_L(I.SIZE)  L " & vbNewLine & _
                                                  "		, PROBLEM, '' REMARK, I.QTY, I.WT, 'FALSE' PHOTO_FLAG, 'FALSE' SAMPLE_FLAG, 'FALSE' CLAIM_FLAG, MC.CERT_NO  " & vbNewLine & _
                                                  " FROM CS_NCP_HEADER N, CS_NCP_ITEM I  LEFT JOIN CS_MOTHER_COIL MC ON I.COIL_NO = MC.MAT_NO  " & vbNewLine & _
                                                  " WHERE N.NCP_NO = I.NCP_NO  " & vbNewLine & _
                                                  " AND N.NCP_NO = @NCP_NO "
                    selectDetailCmd.Parameters.AddWithValue("@NCP_NO", TbxSearchNCPNo.Text)

                    Dim detailAdapter As New SqlDataAdapter
                    detailAdapter.SelectCommand = selectDetailCmd

                    GridView1.Tag = "LOAD DATA"
                    ' Fill appends to the rows already in DataTable1 rather than replacing them,
                    ' so several NCPs build up on one claim. SqlDataAdapter.Fill opens the closed
                    ' connection itself and closes it again afterwards.
                    detailAdapter.Fill(DataTable1)

                    RearrangeItem(Me.DataTable1, "ITEM")
                    CalTotalWT(DataTable1)
                    CalTotalAmount()

                    ' Runs after the totals, once the appended rows are in place.
                    UpdateCoilNo(Me.DataTable1)

                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    sqlconn.Close()

                End Try
            End If

        End If
    End Sub

    ''' <summary>
    ''' Reloads the claim through LoadDetail each time focus leaves a non-empty SCF number.
    ''' </summary>
    Private Sub TbxSCFNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxSCFNo.Leave
        If TbxSCFNo.Text <> "" Then
            LoadDetail()
        End If
    End Sub


    ''' <summary>
    ''' A non-zero final claim amount with a blank date gets today's date before saving. The en-US
    ''' culture keeps the year in the Gregorian calendar whatever the machine's locale is. The form
    ''' is then saved and reloaded.
    ''' </summary>
    Private Sub btnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnUpdate.Click
        If ValidateSave() Then
            If CDec(tbxFinalClaimAmount.Text) <> 0 And tbxFinalClaimDate.Text.Trim = "" Then
                tbxFinalClaimDate.Text = Date.Now.ToString("dd/MM/yyyy", New CultureInfo("en-US"))
            End If

            SaveData()
            LoadDetail()

        End If
    End Sub

#Region "Calculation"
    ''' <summary>
    ''' Each lettered cost field (A to E) recalculates the total amount when focus leaves it.
    ''' </summary>
    Private Sub tbxAUnitPrice_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxAUnitPrice.Leave
        CalTotalAmount()
    End Sub

    Private Sub tbxBImportDuty_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxBImportDuty.Leave
        CalTotalAmount()
    End Sub

    Private Sub tbxCOther_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxCOther.Leave
        CalTotalAmount()
    End Sub

    Private Sub tbxDScrap_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxDScrap.Leave
        CalTotalAmount()
    End Sub

    Private Sub tbxEClaim_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles tbxEClaim.Leave
        CalTotalAmount()
    End Sub

#End Region

End Class
