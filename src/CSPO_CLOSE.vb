' Supports entering invoice and payment details against purchase order items, with VAT and total
' calculation. ClearControl resets the entry fields to their starting values and empties DataSet1;
' it runs on Load and from the Clear button. Load must run first, because it assigns the
' connection string that LoadInvoiceDate uses on the shared sqlconn. Closing the form re-enables
' its navigation entry in MainMenu1.
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns


Partial Public Class CSPO_CLOSE
    Inherits System.Windows.Forms.Form

#Region "Initial Data"
    ''' <summary>
    ''' Invoice and order dates are set to today's date instead of blank, and the VAT and total
    ''' boxes are set to 0. TbxInvoiceNo is not touched here.
    ''' </summary>
    Private Sub ClearControl()
        'Make Blank to Supplier Matterial
        TbxInvoiceDate.Text = THDateNow()
        TbxPaymentDate.Text = ""
        TbxCalBookAmount.Text = ""
        TbxCalImprtDuty.Text = ""
        TbxCalCustomClearance.Text = ""

        TbxSupplierPO.Text = ""
        TbxDeliveryDate.Text = ""
        TbxOrderDate.Text = THDateNow()
        TbxSupplierCode.Text = ""
        TbxSupplierName.Text = ""
        TbxPORefNo.Text = ""
        TbxAddress1.Text = ""
        TbxAddress2.Text = ""
        TbxPayment.Text = ""
        TbxDeliveryPlace.Text = ""
        RdoUnitPrice.SelectedIndex = 0
        TbxLaminate.Text = ""
        TbxVAT.EditValue = 0
        TbxVATpercent.EditValue = 0
        TbxTotalAmount.EditValue = 0
        TbxVAT2.EditValue = 0
        TbxTotalAmount2.EditValue = 0
        TbxPurchasingBy.Text = ""
        TbxCheckBy.Text = ""
        TbxApprovedBy.Text = ""
        TbxRemark.Text = ""
        'Button
        BtnSave.Enabled = True

        'Clear Data
        DataSet1.Clear()
    End Sub

#End Region
    ''' <summary>
    ''' Renumbers the item column 1 to N in the current row order. For example, after the middle row
    ''' of three is removed, the remaining items become 1 and 2.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim loop1 As Integer
        For loop1 = 0 To DT.Rows.Count - 1
            DT.Rows(loop1)(ItemColName) = loop1 + 1
        Next
    End Sub

    ''' <summary>
    ''' Val turns an empty or non-numeric cell into 0, so an empty table or a column without numbers
    ''' returns 0.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim MAXITEM As Integer = 0
        Dim DR As DataRow
        For Each DR In DT.Rows
            If MAXITEM < Val(DR(ItemColName)) Then
                MAXITEM = Val(DR(ItemColName))
            End If
        Next
        Return MAXITEM
    End Function
    Private Sub CalTotalAmount()
        ' Works from the grid's displayed summary text with commas stripped. For example, a
        ' summary of "1,250.00" at 7 percent gives a VAT of 87.5 and a total of 1337.5.
        TbxVAT.EditValue = Val(GridView1.Columns("PO_AMT").SummaryText.Replace(",", "")) * Val(TbxVATpercent.EditValue) / 100
        TbxTotalAmount.EditValue = Val(TbxVAT.EditValue) + Val(GridView1.Columns("PO_AMT").SummaryText.Replace(",", ""))
    End Sub

    Private Sub CalTotalAmount2()
        ' Same calculation as CalTotalAmount, but on the TOTAL_PURCHASE summary, filling the
        ' second VAT and total boxes.
        TbxVAT2.EditValue = Val(GridView1.Columns("TOTAL_PURCHASE").SummaryText.Replace(",", "")) * Val(TbxVATpercent.EditValue) / 100
        TbxTotalAmount2.EditValue = Val(TbxVAT2.EditValue) + Val(GridView1.Columns("TOTAL_PURCHASE").SummaryText.Replace(",", ""))
    End Sub
    ''' <summary>
    ''' Checks the fields in a fixed order and stops at the first empty one, focusing it. Text that
    ''' is only spaces counts as empty.
    ''' </summary>
    Private Function ValidatedSave() As Boolean
        If TbxInvoiceNo.Text.Trim = "" Then
            MsgBox("Please Fill [Invoice No.] before Save.")
            TbxInvoiceNo.Focus()
            Return False
        End If
        If TbxInvoiceDate.Text.Trim = "" Then
            MsgBox("Please Fill [Invoice Date] before Save.")
            TbxInvoiceDate.Focus()
            Return False
        End If
        If TbxPaymentDate.Text.Trim = "" Then
            MsgBox("Please Fill [Payment Date] before Save.")
            TbxPaymentDate.Focus()
            Return False
        End If

        Return True
    End Function
#Region "Form Event"
    Private Sub CSPO_CLOSE_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavCSPO_CLOSE.Enabled = True
    End Sub
    Private Sub CSPO_CLOSE_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be assigned here, before any query opens sqlconn.
        sqlconn.ConnectionString = GetSqlConnString()
        ReportViewerMini1.InitReport(New CS_MAT_PO_Report())

        ClearControl()


    End Sub
#End Region


#Region "Menu Item"
    'Clear
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        ' ClearControl leaves the invoice number alone, so the Clear button blanks it separately.
        TbxInvoiceNo.Text = ""
        TbxInvoiceNo.Focus()
    End Sub
#End Region

    Private Sub LoadInvoiceDate()
        Try
            sqlconn.Open()
            Dim QS As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' Date style 103 returns the dates as dd/mm/yyyy text.
            QS.CommandText = " SELECT CONVERT(VARCHAR(10),INVOICE_DATE,103) INVOICE_DATE," _
                & "CONVERT(VARCHAR(10),PAYMENT_DATE,103) PAYMENT_DATE" _
                & " FROM CS_PO_ITEM_PURCHASE" _
                & " WHERE INVOICE_NO = @INVOICE_NO "

            QS.Parameters.AddWithValue("@INVOICE_NO", TbxInvoiceNo.Text.Trim)

            Dim dr As SqlClient.SqlDataReader
            dr = QS.ExecuteReader
            ' Only the first matching row is read. If nothing matches, the existing date text
            ' stays as it was.
            If dr.Read Then
                TbxInvoiceDate.Text = dr("INVOICE_DATE").ToString
                TbxPaymentDate.Text = dr("PAYMENT_DATE").ToString

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing in Finally means that after an error the shared connection is not left open,
            ' which would make the next Open fail.
            sqlconn.Close()
        End Try

    End Sub

End Class
