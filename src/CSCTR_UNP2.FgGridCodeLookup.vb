' Fills dependent columns of an FG grid row when a key cell is edited. A part code pulls that
' part's LAST_SIZE from CS_PART_CODE into SIZE, and a customer PO number pulls its CUST_CODE from
' CS_CUST_PO into CUST_CODE. Each lookup opens the form's shared sqlconn, runs one parameterized
' query and closes the connection in Finally, so sqlconn must be closed whenever this handler
' starts.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Data

Partial Public Class CSCTR_UNP2
    Inherits System.Windows.Forms.Form

    Private Sub GridView_FG_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView_FG.CellValueChanged
        ' The row is taken as a DataRowView so that both branches below write straight into the
        ' bound data row.
        Dim rowView As System.Data.DataRowView = GridView_FG.GetRow(e.RowHandle)
        If e.Column Is GridView_FG.Columns.Item("PART_CODE") Then
            ' Clearing the part code sets SIZE to DBNull rather than leaving a stale size behind.
            If e.Value.ToString <> "" Then
                Dim sqlcmd As SqlCommand
                Dim sreader As SqlDataReader
                Dim ssql As String
                Try
                    sqlconn.Open()
                    sqlcmd = sqlconn.CreateCommand
                    ssql = "select LAST_SIZE from " &
                           "CS_PART_CODE " &
                           "where PART_CODE = @PART_CODE"
                    sqlcmd.CommandText = ssql
                    sqlcmd.Parameters.AddWithValue("@PART_CODE", e.Value.ToString)
                    sreader = sqlcmd.ExecuteReader
                    ' Only the first matching row is read; if no part matches, SIZE keeps whatever
                    ' value it already had.
                    If sreader.Read Then
                        rowView("SIZE") = sreader("LAST_SIZE").ToString
                    End If
                Catch ex As Exception
                    ' Query errors are shown in a message box and swallowed, which leaves the row
                    ' unchanged.
                    MsgBox(ex.Message)
                Finally
                    sqlconn.Close()
                End Try
            Else
                rowView("SIZE") = System.DBNull.Value
            End If
        End If
        ' This check is separate from the PART_CODE one, not an ElseIf, but a single edit belongs
        ' to only one column, so at most one lookup runs.
        If e.Column Is GridView_FG.Columns.Item("CUST_PO_NO") Then
            If e.Value.ToString <> "" Then
                Dim sqlcmd As SqlCommand
                Dim sreader As SqlDataReader
                Dim ssql As String
                Try
                    sqlconn.Open()
                    sqlcmd = sqlconn.CreateCommand
                    ssql = "select CUST_CODE from " &
                           "CS_CUST_PO " &
                           "where CUST_PO_NO = @CUST_PO_NO"
                    sqlcmd.CommandText = ssql
                    sqlcmd.Parameters.AddWithValue("@CUST_PO_NO", e.Value.ToString)
                    sreader = sqlcmd.ExecuteReader
                    ' As with part codes, an unknown PO number leaves CUST_CODE as it was.
                    If sreader.Read Then
                        rowView("CUST_CODE") = sreader("CUST_CODE").ToString
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    sqlconn.Close()
                End Try
            Else
                rowView("CUST_CODE") = System.DBNull.Value
            End If
        End If
    End Sub


End Class
