' Looks up the customer whose code is typed in TbxCustCode and shows its name, credit (as payment
' term) and address lines. It then loads that customer's uncancelled delivery places into
' LueDeliveryPlace. Both queries pass the trimmed code as a parameter and share the form's sqlconn
' connection.
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.SqlClient

Partial Public Class CSSMDO_OT
    Inherits System.Windows.Forms.Form

    Private Sub LoadCustCode()

        ' Clearing first means a failed or blank lookup never leaves the previous customer's
        ' details showing.
        TbxCustName.Text = ""
        TbxPaymentTerm.Text = ""
        TbxAddress1.Text = ""
        TbxAddress2.Text = ""
        If TbxCustCode.Text.Trim = "" Then
            ' A whitespace-only code is emptied and no query runs, so the delivery-place list
            ' keeps its old data source.
            TbxCustCode.Text = ""
        Else
            Try
                sqlconn.Open()
                Dim SqlCom As SqlClient.SqlCommand
                SqlCom = sqlconn.CreateCommand
                SqlCom.CommandText = " select CUST_CODE, CUST_NAME, ADDRESS1, ADDRESS2, CREDIT  from CS_CUSTOMER where CUST_CODE = @CUST_CODE "
                SqlCom.Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text.Trim)
                Dim SqlDRe As SqlClient.SqlDataReader
                SqlDRe = SqlCom.ExecuteReader
                If SqlDRe.Read Then
                    ' Replaces the typed text with the code as stored in CS_CUSTOMER.
                    TbxCustCode.Text = SqlDRe.Item("CUST_CODE").ToString()
                    TbxCustName.Text = SqlDRe.Item("CUST_NAME").ToString()
                    TbxPaymentTerm.Text = SqlDRe.Item("CREDIT").ToString()
                    TbxAddress1.Text = SqlDRe.Item("ADDRESS1").ToString()
                    TbxAddress2.Text = SqlDRe.Item("ADDRESS2").ToString()
                Else
                    ' Delivery places are still queried afterwards, using the code as typed.
                    MsgBox("This Customer not Found.")
                    TbxCustCode.Focus()
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                ' The connection must be closed here, because Fill below then opens and closes it
                ' itself.
                sqlconn.Close()
            End Try

            Try
                Dim SqlDa As New SqlClient.SqlDataAdapter
                SqlDa.SelectCommand = sqlconn.CreateCommand

                SqlDa.SelectCommand.CommandText = "select DELI_PLACE_CODE, DELI_PLACE_NAME from CS_DELIVERY_PLACE WHERE CANCEL_FLAG IS NULL AND CUST_CODE = @CUST_CODE order by DELI_PLACE_CODE"
                SqlDa.SelectCommand.Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text.Trim)
                Dim Table As New DataTable
                SqlDa.Fill(Table)

                LueDeliveryPlace.Properties.DataSource = Table
                LueDeliveryPlace.Properties.DisplayMember = "DELI_PLACE_CODE"
                ' The editor both shows and returns the place code.
                LueDeliveryPlace.Properties.ValueMember = "DELI_PLACE_CODE"
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


        End If

    End Sub
End Class
