' Resets and fills the entry form for a mother-coil lot. ClearHeader and ClearTable blank the
' header fields and the coil grid, and LoadHeader reads one lot's header from the database into
' those same fields. FindMaxItem and RearrangeItem work on the item-number column of a DataTable.
' LoadHeader opens the shared sqlconn itself and closes it when done. Its second query reads
' TbxPONo rather than its PONo argument, so that textbox must already hold the P/O number.
Imports System.Data.SqlClient
Partial Public Class CSP01
    Inherits System.Windows.Forms.Form

    Private Sub ClearHeader()
        TbxCustPONO.Text = ""
        TbxInputDate.Text = THDateNow()
        TbxWLDate.Text = ""
        TbxOrderNo.Text = ""
        TbxContractNo.Text = ""
        TbxLCNo.Text = ""
        TbxMatSpec.Text = ""
        TbxMatCode.Text = ""
        TbxSize.Text = ""
        TbxVSSL.Text = ""
        TbxCerti.Text = ""
        TbxCertiDate.Text = ""
        TbxPriceBath.Text = ""
        TbxPriceUSD.Text = ""
        TbxJISNo.Text = ""
        ' The value is cleared first and then the first list entry is selected, so the lookup ends
        ' up on its first item rather than empty.
        LueImportType.EditValue = Nothing
        LueImportType.ItemIndex = 0
        TbxCommodityCode.Text = ""
    End Sub

    Private Sub ClearTable()
        DataSet1.Clear()
        GTbxMillNo.Text = ""
        GTbxMatNo.Text = ""
        GTbxCoilNo.Text = ""
        GTbxOD.Text = ""
        GTbxID.Text = ""
        GTbxHRB.Text = ""
        GTbxCustomer.Text = ""
        GTbxIndirect.EditValue = ""
        GTbxSheet.Text = ""
        GTbxNetWT.Text = ""
        GTbxGrade.Text = ""
        GTbxRemark.Text = ""
        GChkConsignment.Checked = False
        BtnUpdateRow.Visible = False
        BtnDel.Visible = False
    End Sub
    Private Sub ClearControl()
        Call ClearHeader()
        Call ClearTable()
    End Sub

    ''' <summary>
    ''' Returns the highest item number among rows that are not deleted, or 0 for an empty table.
    ''' Val reads leading digits, so "12A" counts as 12 and non-numeric text counts as 0. Deleted
    ''' rows are skipped because reading their fields throws. For example, items 1, 3 and 2 give 3.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim Max As Integer = 0
        For Each Row As DataRow In DT.Rows
            If Row.RowState <> DataRowState.Deleted Then
                If Max < Val(Row(ItemColName)) Then
                    ' CInt rounds the Double that Val returns, so "2.6" becomes 3.
                    Max = CInt(Val(Row(ItemColName)))
                End If
            End If
        Next
        Return Max
    End Function

    ''' <summary>
    ''' Numbers rows by their position in Rows. Deleted rows still use up a position, so live,
    ''' deleted, live rows get 1 and 3.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        For i As Integer = 0 To DT.Rows.Count - 1
            If DT.Rows(i).RowState <> DataRowState.Deleted Then
                DT.Rows(i)(ItemColName) = i + 1
            End If
        Next
    End Sub

    Private Sub LoadHeader(ByVal PONo As String, ByVal LotNo As String, ByVal SubLotNo As String)
        Dim SqlCmd As SqlCommand
        Dim Reader As SqlDataReader
        Try
            ' The connection must be closed on entry. The Finally block closes it on both success
            ' and error.
            sqlconn.Open()
            SqlCmd = sqlconn.CreateCommand
            SqlCmd.CommandText = " select MC.MAKER_CODE, MK.MAKER_NAME, convert(varchar(30),WL_DATE,103) WL_DATE, ORDER_NO, CONTRACT_NO, LC_NO, CONSIGN_FLAG " _
                               & " " & vbTab & ", VSSL_NAME, CERT_NO, convert(varchar(30),CERT_DATE,103) CERT_DATE, UNIT_PRICE_THB, UNIT_PRICE_USD, JIS_NO, IMPORT_TYPE, MC.USER_ID, MC.COMMODITY " _
                               & " from dbo.CS_MOTHER_COIL MC, dbo.CS_MAKER MK " _
                               & " where MC.MAKER_CODE = MK.MAKER_CODE and MC.CANCEL_FLAG is null   " _
                               & " and IN_NO = @PO_NO and LOT_NO = @LOT_NO and SUB_LOT_NO = @SUB_LOT_NO"
            SqlCmd.Parameters.AddWithValue("@PO_NO", PONo)
            SqlCmd.Parameters.AddWithValue("@LOT_NO", LotNo)
            SqlCmd.Parameters.AddWithValue("@SUB_LOT_NO", SubLotNo)
            Reader = SqlCmd.ExecuteReader
            ' Only the first matching row is read. If no row matches, the fields keep their
            ' earlier values, including the maker fields, which ClearHeader never blanks.
            If Reader.Read Then
                TbxMakerCode.Text = Reader("MAKER_CODE").ToString
                TbxMakerName.Text = Reader("MAKER_NAME").ToString
                TbxWLDate.Text = Reader("WL_DATE").ToString
                TbxOrderNo.Text = Reader("ORDER_NO").ToString
                TbxContractNo.Text = Reader("CONTRACT_NO").ToString
                TbxLCNo.Text = Reader("LC_NO").ToString
                TbxVSSL.Text = Reader("VSSL_NAME").ToString
                TbxCerti.Text = Reader("CERT_NO").ToString
                TbxCertiDate.Text = Reader("CERT_DATE").ToString
                TbxPriceBath.Text = Reader("UNIT_PRICE_THB").ToString
                TbxPriceUSD.Text = Reader("UNIT_PRICE_USD").ToString
                TbxJISNo.Text = Reader("JIS_NO").ToString
                ' The raw value is passed without ToString, so a database null reaches the lookup
                ' as DBNull.
                LueImportType.EditValue = Reader("IMPORT_TYPE")
                TbxCommodityCode.Text = Reader("COMMODITY").ToString
            End If
            ' The reader has to be closed before the same connection can run the second command.
            Reader.Close()
            SqlCmd.CommandText = " select cust_po_no  from CS_PO where PO_NO = @PO_NO"
            ' Parameters from the first query are cleared before the new @PO_NO is bound.
            SqlCmd.Parameters.Clear()
            SqlCmd.Parameters.AddWithValue("@PO_NO", TbxPONo.Text.Trim)
            Reader = SqlCmd.ExecuteReader
            If Reader.Read Then
                TbxCustPONO.Text = Reader("cust_po_no").ToString
                ' A lot with no order number stored yet takes the supplier P/O number, as a new P/O does.
                If TbxOrderNo.Text = "" Then TbxOrderNo.Text = TbxCustPONO.Text
            End If
        Catch ex As Exception
            ' Errors only show a message, and any fields filled before the failure stay filled.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

End Class
