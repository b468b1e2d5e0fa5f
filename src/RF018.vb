Imports System.Data.SqlClient

''' <summary>
''' Cancel invoice: a D/O whose invoice has been issued carries INV_FLAG "*" and can no longer be
''' saved or cancelled on the D/O screens. Cancelling its invoice takes the flag off again and
''' removes the invoice's price lines (CS_INVOICE_ITEM, INV_NO = DO_NO), in one transaction.
''' </summary>
Public Class RF018

    Private Sub ClearControl()
        TbxDODate.Text = ""
        TbxCustCode.Text = ""
        TbxStatus.Text = ""

        BtnCancel.Enabled = False

        DataSet1.Clear()

    End Sub

    Private Sub RF018_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Lets the menu open this screen again once it closes.
        My.Forms.MainMenu1.NavRF018.Enabled = True
    End Sub

    Private Sub RF018_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetSqlConnString()
        ClearControl()
    End Sub

    Private Sub TbxInvoiceNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxInvoiceNo.Leave
        ' Every exit from the box reloads, so nothing from an earlier invoice stays on screen.
        ClearControl()

        If TbxInvoiceNo.Text.Trim = "" Then
            Return
        End If

        Try
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = " SELECT DO_NO, CONVERT(varchar(10), DO_DATE, 103) DO_DATE, CUST_CODE, INV_FLAG " & _
                                 " FROM CS_DO WHERE DO_NO = @DO_NO AND CANCEL_FLAG IS NULL "
            sqlcmd.Parameters.AddWithValue("@DO_NO", TbxInvoiceNo.Text.Trim)
            sqlconn.Open()
            Dim sdr As SqlDataReader = sqlcmd.ExecuteReader()
            If Not sdr.Read() Then
                sdr.Close()
                sqlconn.Close()
                MsgBox("This [Invoice No.] not Found.")
                TbxInvoiceNo.Focus()
                Return
            End If
            TbxInvoiceNo.Text = sdr("DO_NO").ToString
            TbxDODate.Text = sdr("DO_DATE").ToString
            TbxCustCode.Text = sdr("CUST_CODE").ToString
            ' Only an invoiced D/O can have its invoice cancelled.
            If sdr("INV_FLAG").ToString = "*" Then
                TbxStatus.Text = "INVOICED"
                BtnCancel.Enabled = True
            Else
                TbxStatus.Text = "NOT INVOICED"
            End If
            sdr.Close()
            sqlconn.Close()

            Dim DA As New SqlDataAdapter
            DA.SelectCommand = sqlconn.CreateCommand
            DA.SelectCommand.CommandText = " SELECT DI.ITEM, DI.PACK_NO, DI.MAT_NO, DI.[SIZE], DI.DO_QTY, DI.DO_WT, IT.PRC_TYPE, IT.PRICE " & _
                                           " FROM CS_DO_ITEM DI LEFT JOIN CS_INVOICE_ITEM IT ON IT.INV_NO = DI.DO_NO AND IT.PACK_NO = DI.PACK_NO " & _
                                           " WHERE DI.DO_NO = @DO_NO AND DI.CANCEL_FLAG IS NULL ORDER BY DI.ITEM "
            DA.SelectCommand.Parameters.AddWithValue("@DO_NO", TbxInvoiceNo.Text.Trim)
            DA.Fill(DataTable1)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        If TbxInvoiceNo.Text.Trim = "" Or TbxStatus.Text <> "INVOICED" Then
            MsgBox("Please Fill [Invoice No.] before Cancel.")
            TbxInvoiceNo.Focus()
            Return
        End If
        ' A closed month cannot be changed (the D/O date is dd/mm/yyyy).
        If TbxDODate.Text.Length = 10 AndAlso DateFunction.IsYearMonthLocked(TbxDODate.Text.Substring(6, 4), Val(TbxDODate.Text.Substring(3, 2)).ToString) Then
            MsgBox("This month is locked.")
            Return
        End If
        If MessageBox.Show("Do You Want to Cancel this Invoice ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) <> Windows.Forms.DialogResult.Yes Then
            Return
        End If

        Try
            sqlconn.Open()
            ' If a command throws, Commit is skipped and closing the connection in Finally rolls
            ' the transaction back.
            Dim sqlTran As SqlTransaction = sqlconn.BeginTransaction
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.Transaction = sqlTran
            sqlcmd.CommandText = " UPDATE CS_DO SET INV_FLAG = NULL, USER_ID = @USER_ID, UPDATE_TIME = GETDATE() WHERE DO_NO = @DO_NO "
            sqlcmd.Parameters.AddWithValue("@DO_NO", TbxInvoiceNo.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@USER_ID", LoginUser)
            sqlcmd.ExecuteNonQuery()

            sqlcmd.CommandText = " DELETE FROM CS_INVOICE_ITEM WHERE INV_NO = @DO_NO "
            sqlcmd.ExecuteNonQuery()

            sqlTran.Commit()
            MsgBox("Cancel Invoice Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Shows the D/O as stored now.
        TbxInvoiceNo_Leave(Nothing, Nothing)
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()

        TbxInvoiceNo.Text = ""
        TbxInvoiceNo.Focus()
    End Sub

End Class
