' Resets the delivery-order entry form and checks it before saving. ClearControl blanks the header
' fields, the grid edit boxes and DataSet1, and restores the button states; it calls
' ClearCustPoNoDetail for the customer and PO fields. FindMaxItem and RearrangeItem work on the
' item-number column of a DataTable. ValidatedSave runs its checks in a fixed order and stops at
' the first failure. Along the way it calls ISDATAEXIST to decide between add and update, then
' reads INV_FLAG. Both queries open and close the shared sqlconn themselves, so it must be closed
' when either is called.
Imports System.Data.SqlClient

Partial Public Class CSSMDO
    Inherits System.Windows.Forms.Form

    '*** General Function
    Private Sub ClearControl()
        ' The DO date is reset to today through DateFunction, while the due date is left blank.
        TbxDODate.Text = DateFunction.THDateNow
        TbxDueDate.Text = ""
        ' Clearing the PO detail also makes TbxCustCode read-only and removes it from the tab
        ' order.
        ClearCustPoNoDetail()
        TbxCustPoNo.Text = ""
        ChkScrap.Checked = False
        TbxRemark.Text = ""
        TbxScrapWt.Text = ""
        GTbxPalleteNo.Text = ""
        GTbxSpec.Text = ""
        GTbxSize.Text = ""
        GTbxPartCode.Text = ""
        GTbxInMC.Text = ""
        GTbxQty.Text = ""
        GTbxWt.Text = ""
        GTbxCustData.Text = ""
        ' Index 0 requires CboDelivery to hold at least one item.
        CboDelivery.SelectedIndex = 0
        ' Removes the rows from every table in DataSet1 but keeps their schema.
        DataSet1.Clear()
        BtnUpdateRow.Visible = False
        BtnCancel.Enabled = False
        BtnSave.Enabled = True
        PanelControl2.LookAndFeel.SetStyle(DevExpress.LookAndFeel.LookAndFeelStyle.Skin, False, True)
        PanelControl2.BackColor = Color.Transparent
    End Sub
    Private Sub ClearCustPoNoDetail()
        TbxCustPoRefNo.Text = ""
        TbxQuotationNo.Text = ""
        TbxOrderDate.Text = ""
        TbxDeliveryDate.Text = ""
        TbxCustCode.Text = ""
        TbxCustCode.Properties.ReadOnly = True
        TbxCustCode.TabStop = False
        TbxCustName.Text = ""
        TbxAddress1.Text = ""
        TbxAddress2.Text = ""
        TbxPaymentTerm.Text = ""
        TbxDeliveryPlace.Text = ""
        ' The lookup's list is dropped so that no delivery places from the previous customer stay
        ' selectable.
        LueDeliveryPlace.Properties.DataSource = Nothing
        LueDeliveryPlace.Text = ""
        TbxCreditExpireDate.Text = ""
    End Sub

    ''' <summary>
    ''' Val reads the leading number of each cell, so values "1", "3" and "2" give 3. An empty
    ''' table, or one with no value above zero, gives 0.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim MaxItem As Integer = 0
        Dim Row As DataRow
        For Each Row In DT.Rows
            If MaxItem < Val(Row(ItemColName)) Then
                MaxItem = CInt(Val(Row(ItemColName)))
            End If
        Next
        Return MaxItem
    End Function
    ''' <summary>
    ''' Renumbers rows 1 to n in their current order, so after deleting the middle of items 1, 2, 3
    ''' the remaining rows become 1, 2.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        For i As Integer = 0 To DT.Rows.Count - 1
            DT.Rows(i)(ItemColName) = i + 1
        Next
    End Sub

    ' 18/03/2012
    Private Function ISDATAEXIST() As String
        ' Returns "U" when a matching record exists and "A" when none does. On error it shows the
        ' message and returns "".
        Dim CHK = ""
        Try
            sqlconn.Open()
            Dim sqlcmd1 = sqlconn.CreateCommand

            ' Only type '1' records that are not consignment or cancelled count, so a cancelled DO
            ' with the same number yields "A".
            sqlcmd1.CommandText = " select DO_NO, convert(varchar(30),DO_DATE,103) DO_DATE  " _
                                & "  , convert(varchar(30),OUT_DATE,103) OUT_DATE, convert(varchar(30),DUE_DATE,103) DUE_DATE  " _
                                & "  , REMARKS, CUST_PO_NO, SCRAP_WT, DELI_PLACE_CODE, SEND_REM, DO_FLAG" _
                                & "  from CS_DO where DO_TYPE = '1' AND DO_NO = @DO_NO AND CONSIGN_FLAG IS NULL and CANCEL_FLAG IS NULL "
            sqlcmd1.Parameters.AddWithValue("@DO_NO", TbxDONo.Text.Trim)
            Dim objReader = sqlcmd1.ExecuteReader

            If objReader.Read Then
                CHK = "U"
                Exit Try
            Else
                CHK = "A" 'เช็ค
                Exit Try
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing in Finally leaves sqlconn closed on every path, so the next Open call works.
            sqlconn.Close()
        End Try

        Return CHK
    End Function

    Private Function ValidatedSave() As Boolean
        If TbxCustPoNo.Text.Trim = "" Then
            MsgBox("Please Fill [Cust P/O No.] before Save.")
            TbxCustPoNo.Focus()
            Return False
        End If
        If TbxCustCode.Text.Trim = "" Then
            MsgBox("Please Fill [Cust Code] before Save.")
            TbxCustCode.Focus()
            Return False
        End If
        ' The checks below each show a message and return False, and they run in this order.
        If Val(TbxCRCreditUsed.EditValue) > Val(TbxCRCreditLine.EditValue) Then
            MsgBox("Customer's credit is over maximum credit line.")
            Return False
        End If
        If Val(TbxPaymentTerm.Text) > 1 And Val(TbxCRCreditLine.EditValue) = 0 Then
            MsgBox("Must define Customer's credit line before issue D/O.")
            Return False
        End If
        Dim STATE = ""
        If TbxDONo.Text.Trim = "" Then
            STATE = "A"
        Else
            ' If the lookup raises an error it returns "", and the save is refused.
            STATE = ISDATAEXIST()
            If STATE = "" Then
                Return False
            End If
        End If

        ' The SALE-SCRAP PO number skips both credit-expiry checks.
        If TbxCustPoNo.Text.Trim <> "SALE-SCRAP" Then
            ' The expiry comparison only runs for a new DO.
            If STATE = "A" And TbxCreditExpireDate.Text.Trim <> "" Then
                Dim objDateF As DateTime
                ' The expiry text goes through ThDate2DBDate and is parsed as en-US.
                objDateF = DateTime.Parse(DateFunction.ThDate2DBDate(TbxCreditExpireDate.Text), New System.Globalization.CultureInfo("en-US"))

                Dim MM, YY, dd As Integer
                Dim DateCheckO4, DateCheckB4, DateCheckO1 As DateTime
                Dim DateNowSTR As String
                Dim objDateNow As DateTime
                Dim objDateNowF As DateTime


                MM = DateTime.Today.Month.ToString
                YY = DateTime.Today.Year.ToString(New System.Globalization.CultureInfo("en-US"))
                dd = DateTime.Today.Day.ToString

                ' Today is built as d/M/yyyy with the Gregorian year and passed through the same
                ' conversion as the expiry date, so the two compare alike.
                DateNowSTR = dd & "/" & MM & "/" & YY
                objDateNow = DateTime.Parse(DateFunction.ThDate2DBDate(DateNowSTR), New System.Globalization.CultureInfo("en-US"))
                objDateNowF = objDateNow.AddDays(-2)
                DateCheckO4 = objDateNow.AddDays(+2)
                DateCheckB4 = objDateNow.AddDays(-1)
                DateCheckO1 = objDateNow.AddDays(+1)

                ' Only a today later than the expiry blocks; an expiry equal to today gives 0 and
                ' passes.
                If DateTime.Compare(objDateNow, objDateF) > 0 Or TbxCreditExpireDate.Text.Trim = "" Then
                    MessageBox.Show("วันที่เกิน credit expire date ไม่สามารถออก D/O ได้")
                    Return False
                End If
            End If

            ' This check applies to updates too, so any non-scrap DO needs an expiry date.
            If TbxCreditExpireDate.Text.Trim = "" Then 'ไม่มีวันที่
                MessageBox.Show("ไม่มีวันที่ credit expire date ไม่สามารถออก D/O ได้")
                Return False
            End If
        End If 'Not sale-scrape
        If TbxDONo.Text.Trim <> "" Then
            Try
                sqlconn.Open()
                Dim sqlcmd1 = sqlconn.CreateCommand
                sqlcmd1.CommandText = " SELECT INV_FLAG FROM CS_DO WHERE DO_NO = @DO_NO "
                sqlcmd1.Parameters.AddWithValue("@DO_NO", TbxDONo.Text.Trim)
                Dim objReader = sqlcmd1.ExecuteReader
                If objReader.Read Then
                    ' A "*" in INV_FLAG blocks the save. The Return inside Try still runs Finally,
                    ' which closes the connection.
                    If objReader("INV_FLAG").ToString = "*" Then
                        MessageBox.Show("D/O นี้ออก Invoice แล้วไม่สามารถบันทึกได้")
                        Return False
                    End If
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
                Return False
            Finally
                sqlconn.Close()
            End Try
        End If
        ' Every check passed.
        Return True
    End Function

End Class
