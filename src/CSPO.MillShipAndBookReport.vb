' Event handlers for the purchase-order form: they check a typed mill code against non-cancelled
' rows of CS_Maker when the box loses focus, refresh the delivery-date choices and payment month
' and year when the ship year or month box loses focus, show the book report for the entered PO
' number, and turn an empty or zero T-plus value into "0.00". The shared sqlconn connection is
' opened and closed inside each lookup.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Controls
Imports System.Data.OleDb
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class CSPO
    Inherits System.Windows.Forms.Form

    Private Sub GtbxMill_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GtbxMill.Leave
        ' Blank or whitespace-only input skips the database lookup entirely.
        If GtbxMill.Text.Trim <> "" Then


            Try
                sqlconn.Open()

                Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand()
                cmd.CommandType = CommandType.Text
                cmd.CommandText = "select maker_code from CS_Maker where cancel_flag is null and maker_code = @MAKERCODE"
                cmd.Parameters.AddWithValue("@MAKERCODE", GtbxMill.Text.Trim)
                Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader()
                If dr.Read Then
                    ' A match replaces the typed text with the code as stored in the table.
                    GtbxMill.Text = dr("maker_code").ToString
                Else
                    MsgBox("This [maker code] not Found.")
                    GtbxMill.Text = ""
                    ' Exit Sub still runs the Finally block, so the connection is closed on this
                    ' path too.
                    Exit Sub
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try


        End If
    End Sub
    Private Sub TbxShipmonth_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxShipYear.Leave, TbxShipmonth.Leave
        GenDeliveryDateCbo()
        GenPaymentMonthYear()


    End Sub

    Private Sub BtnViewBookReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewBookReport.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The report is filtered by the trimmed PO number.
            ReportViewerMini2.AddParameterWithValue("PO_NO", TbxPONo.Text.Trim)
            ReportViewerMini2.ViewReport()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub tbxTPlus_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxTPlus.EditValueChanged
        If tbxTPlus.Text.ToString = "" Then
            tbxTPlus.Text = "0.00"
        Else
            Dim tPlusValue As Decimal
            ' Any value that parses to zero, such as "0" or "0.000", is rewritten as "0.00", while
            ' text that does not parse is left unchanged.
            If Decimal.TryParse(tbxTPlus.Text.ToString, tPlusValue) AndAlso tPlusValue = 0 Then tbxTPlus.Text = "0.00"
        End If
    End Sub

End Class
