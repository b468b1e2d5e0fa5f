' Resets the delivery-order entry form and decides whether a save may go ahead. ClearControl wipes
' the header, scrap and entry fields, empties DataSet1 and calls ClearCustPoNoDetail for the
' customer P/O fields. FindMaxItem and RearrangeItem work on a DataTable's item-number column: one
' reads the highest value, the other renumbers the rows from 1. ValidatedSave checks in a fixed
' order: required fields, credit limits, credit expiry, then invoiced status. It calls ISDATAEXIST
' to learn whether the D/O No. is already on file, and both database checks open and close the
' shared sqlconn themselves.
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class CSSMTM
    Inherits System.Windows.Forms.Form

    Private Sub ClearControl()
        ' The D/O date is refilled with today's date from DateFunction rather than blanked.
        TbxDODate.Text = DateFunction.THDateNow()
        TbxDueDate.Text = ""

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

        TbxFromDate.Text = ""
        TbxToDate.Text = ""

        ' CboDelivery must hold at least one item, or setting index 0 throws.
        CboDelivery.SelectedIndex = 0
        DataSet1.Clear()
        BtnUpdateRow.Visible = False
        BtnCancel.Enabled = False

        PanelControl2.LookAndFeel.SetStyle(DevExpress.LookAndFeel.LookAndFeelStyle.Skin, False, True)
        PanelControl2.BackColor = Color.Transparent

    End Sub
    Private Sub ClearCustPoNoDetail()
        TbxCustPoRefNo.Text = ""
        TbxQuotationNo.Text = ""
        TbxOrderDate.Text = ""
        TbxDeliveryDate.Text = ""
        TbxCustCode.Text = ""
        ' After a clear, the user can neither type into nor tab onto the customer code.
        TbxCustCode.Properties.ReadOnly = True
        TbxCustCode.TabStop = False
        TbxCustName.Text = ""
        TbxAddress1.Text = ""
        TbxAddress2.Text = ""
        TbxPaymentTerm.Text = ""
        TbxDeliveryPlace.Text = ""

        ' Dropping the DataSource empties the lookup's list as well as its text.
        LueDeliveryPlace.Properties.DataSource = Nothing
        LueDeliveryPlace.Text = ""

        TbxCreditExpireDate.Text = ""

    End Sub

    ''' <summary>
    ''' Returns the largest numeric value in the column, or 0 for an empty table. Val reads leading
    ''' digits and gives 0 for text, so values "1", "3x", "2" give 3.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim CR As DataRow
        Dim MaxItem As Integer
        MaxItem = 0
        For Each CR In DT.Rows
            If MaxItem < Val(CR.Item(ItemColName)) Then
                MaxItem = CInt(Val(CR.Item(ItemColName)))
            End If
        Next
        Return MaxItem
    End Function
    ''' <summary>
    ''' Overwrites the column with 1 to Count in the current row order, so three rows numbered 1, 4,
    ''' 7 become 1, 2, 3.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        For I As Integer = 0 To DT.Rows.Count - 1
            DT.Rows(I).Item(ItemColName) = I + 1
        Next
    End Sub


    ''' <summary>
    ''' Returns "U" when an active type-1 D/O with this number exists, meaning not consigned and not
    ''' cancelled. Returns "A" when none does, and "" if the query throws, after showing the error.
    ''' </summary>
    Private Function ISDATAEXIST() As String
        ISDATAEXIST = ""
        Try
            sqlconn.Open()
            Dim sqlcomm As System.Data.SqlClient.SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandText = " select DO_NO, convert(varchar(30),DO_DATE,103) DO_DATE " & _
                                  "   , convert(varchar(30),OUT_DATE,103) OUT_DATE, convert(varchar(30),DUE_DATE,103) DUE_DATE " & _
                                  "   , REMARKS, CUST_PO_NO, SCRAP_WT, DELI_PLACE_CODE, SEND_REM, DO_FLAG " & _
                                  " from CS_DO_TEMP where DO_TYPE = '1' AND DO_NO = @DO_NO AND CONSIGN_FLAG IS NULL and CANCEL_FLAG IS NULL "
            sqlcomm.Parameters.AddWithValue("@DO_NO", TbxDONo.Text.Trim)

            Dim loReader As SqlClient.SqlDataReader = sqlcomm.ExecuteReader()

            If loReader.Read = True Then
                ISDATAEXIST = "U"
            Else
                ISDATAEXIST = "A"
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing in Finally frees the shared connection for the next query even when this one
            ' fails.
            sqlconn.Close()
        End Try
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


        ' Blank credit fields read as 0 through Val, so credit used of 5000 against a line of 4000
        ' blocks the save.
        If Val(TbxCRCreditUsed.EditValue) > Val(TbxCRCreditLine.EditValue) Then
            MsgBox("Customer's credit is over maximum credit line.")
            Return False
        End If

        ' A payment term above 1, such as 30, needs a non-zero credit line. Terms of 0 or 1 skip
        ' this check.
        If Val(TbxPaymentTerm.Text) > 1 And Val(TbxCRCreditLine.EditValue) = 0 Then
            MsgBox("Must define Customer's credit line before issue D/O.")
            Return False
        End If

        Dim wt_type As String = ""

        ' A blank D/O No. always counts as new. If the lookup fails, ISDATAEXIST returns "" and
        ' the save is refused.
        If TbxDONo.Text.Trim = "" Then
            wt_type = "A"
        Else
            wt_type = ISDATAEXIST()
            If wt_type = "" Then
                Return False
            End If
        End If

        ' The SALE-SCRAP P/O skips both credit-expiry checks.
        If TbxCustPoNo.Text.Trim <> "SALE-SCRAP" Then
            If wt_type = "A" And TbxCreditExpireDate.Text.Trim <> "" Then
                Dim credit_expire_dt As DateTime

                ' Both the expiry date and today pass through ThDate2DBDate and are parsed as
                ' en-US, so they are compared in the same converted form.
                credit_expire_dt = DateTime.Parse(DateFunction.ThDate2DBDate(TbxCreditExpireDate.Text), New System.Globalization.CultureInfo("en-US"))
                Dim thisMonth As Integer = DateTime.Today.Month.ToString
                Dim thisYear As Integer = DateTime.Today.Year.ToString(New System.Globalization.CultureInfo("en-US"))
                Dim thisDay As Integer = DateTime.Today.Day.ToString

                ' Today is rebuilt as day/month/year text so it goes through the same conversion
                ' as the expiry date.
                Dim StandardDateStr As String = thisDay.ToString() & "/" & thisMonth.ToString & "/" & thisYear.ToString

                Dim StandardDate As DateTime = DateTime.Parse(DateFunction.ThDate2DBDate(StandardDateStr), New System.Globalization.CultureInfo("en-US"))

                Dim stdDate2 As DateTime = StandardDate.AddDays(-2)
                Dim stdDate22 As DateTime = StandardDate.AddDays(2)
                Dim stdDate11 As DateTime = StandardDate.AddDays(-1)
                Dim stdDate1 As DateTime = StandardDate.AddDays(1)

                ' Only a new D/O is refused when today is later than the expiry. An expiry equal
                ' to today still passes.
                If DateTime.Compare(StandardDate, credit_expire_dt) > 0 Or TbxCreditExpireDate.Text.Trim = "" Then
                    System.Windows.Forms.MessageBox.Show("วันที่เกิน credit expire date ไม่สามารถออก D/O ได้")
                    Return False
                End If
            End If

            ' Every other save, new or update, still needs some expiry date.
            If TbxCreditExpireDate.Text.Trim = "" Then
                System.Windows.Forms.MessageBox.Show("ไม่มีวันที่ credit expire date ไม่สามารถออก D/O ได้")
                Return False
            End If
        End If

        ' Only an existing D/O No. is checked for invoicing, and an INV_FLAG of "*" blocks the
        ' save.
        If TbxDONo.Text.Trim <> "" Then
            Try
                sqlconn.Open()
                Dim sqlcomm As System.Data.SqlClient.SqlCommand = sqlconn.CreateCommand
                sqlcomm.CommandText = " SELECT INV_FLAG FROM CS_DO_TEMP WHERE DO_NO = @DO_NO "
                sqlcomm.Parameters.AddWithValue("@DO_NO", TbxDONo.Text.Trim)

                Dim loReader As SqlClient.SqlDataReader = sqlcomm.ExecuteReader()

                If loReader.Read = True Then
                    If loReader("INV_FLAG").ToString = "*" Then
                        System.Windows.Forms.MessageBox.Show("D/O นี้ออก Invoice แล้วไม่สามารถบันทึกได้")
                        Return False
                    End If
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
                ' A failed lookup refuses the save rather than treating the D/O as not invoiced.
                Return False
            Finally
                sqlconn.Close()
            End Try

        End If

        Return True
    End Function

End Class
