' Fills the customer name, payment term and address boxes from the customer code typed in
' TbxCustCode, then loads that customer's delivery places into LueDeliveryPlace. The shared
' sqlconn is opened and closed around the first query. The adapter in the second step runs on the
' same connection.
Imports DevExpress.XtraEditors.Repository
Imports System.Data.SqlClient

Partial Public Class CSSMDO2_OT
    Inherits System.Windows.Forms.Form

    Private Sub LoadCustCode()
        ' The four detail boxes are cleared first, so a blank code or an unknown code never leaves
        ' the previous customer's data showing.
        TbxCustName.Text = ""
        TbxPaymentTerm.Text = ""
        TbxAddress1.Text = ""
        TbxAddress2.Text = ""

        ' A code of only spaces is reset to empty and the method returns before either query, so
        ' the delivery-place list is left as it was.
        If TbxCustCode.Text.Trim = "" Then
            TbxCustCode.Text = ""
            Exit Sub
        End If

        Try
            Dim cmd As SqlCommand
            Dim dr As SqlDataReader
            sqlconn.Open()
            cmd = sqlconn.CreateCommand
            cmd.CommandText = " select CUST_CODE, CUST_NAME, ADDRESS1, ADDRESS2, CREDIT " & _
                              " from CS_CUSTOMER where CUST_CODE = @CUST_CODE "
            cmd.Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text.Trim)
            dr = cmd.ExecuteReader
            If dr.Read Then
                ' The typed text is replaced by the code as read back from CS_CUSTOMER.
                TbxCustCode.Text = dr.Item("CUST_CODE").ToString
                TbxCustName.Text = dr.Item("CUST_NAME").ToString
                TbxPaymentTerm.Text = dr.Item("CREDIT").ToString
                TbxAddress1.Text = dr.Item("ADDRESS1").ToString
                TbxAddress2.Text = dr.Item("ADDRESS2").ToString

            Else
                ' After this message the method still goes on to the delivery-place query with the
                ' same code.
                MsgBox("This Customer not Found.")
                TbxCustCode.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' This returns sqlconn to closed even when the query fails.
            sqlconn.Close()
        End Try

        'GET DELIVERY PLACE
        Try
            Dim sdapTempDevExp As New SqlClient.SqlDataAdapter
            sdapTempDevExp.SelectCommand = sqlconn.CreateCommand
            ' Only rows whose CANCEL_FLAG is null are listed, ordered by code.
            sdapTempDevExp.SelectCommand.CommandText = "select DELI_PLACE_CODE, DELI_PLACE_NAME from CS_DELIVERY_PLACE WHERE CANCEL_FLAG IS NULL AND CUST_CODE = @CUST_CODE order by DELI_PLACE_CODE"
            sdapTempDevExp.SelectCommand.Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text.Trim)
            Dim dtbTempDevExp As New DataTable
            sdapTempDevExp.Fill(dtbTempDevExp)

            With CType(LueDeliveryPlace.Properties, RepositoryItemLookUpEditBase)
                .DataSource = dtbTempDevExp
                .DisplayMember = "DELI_PLACE_CODE"
                ' The code column is both the shown text and the value, so DELI_PLACE_NAME is
                ' loaded but not shown by these settings.
                .ValueMember = "DELI_PLACE_CODE"
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

End Class
