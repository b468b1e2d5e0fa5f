' A Windows form that lists mother-coil receipts in an entered date range, joined with purchase
' order, supplier and material details, and exports the grid to an Excel file. Search fills
' DataTable1 through a parameterised query on the form's single connection. Clear resets both date
' boxes to today and empties the dataset. Closing the form re-enables its menu entry.
Imports System.Data.SqlClient
Imports DevExpress.Utils

Public Class CSRM19_EXCEL

    ''' <summary>
    ''' The connection string is set in Load; SqlDataAdapter.Fill opens and closes this connection
    ''' itself during each search.
    ''' </summary>
    Dim sqlconn As New SqlConnection

    Private Sub CSRM19_EXCEL_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavCSRM19_EXCEL.Enabled = True
    End Sub

    Private Sub CSRM19_EXCEL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        sqlconn.ConnectionString = GetSqlConnString()
    End Sub

    Private Sub BtnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSearch.Click

        If TbxBDATE.Text <> "" And _
           TbxEDATE.Text <> "" Then


            ' Emptied first so that a new search replaces the previous rows instead of adding to
            ' them.
            DataSet1.Clear()
            Try
                Dim da As New SqlDataAdapter
                da.SelectCommand = sqlconn.CreateCommand
                da.SelectCommand.CommandType = CommandType.Text
                ' Both date bounds are inclusive. Consignment-flagged coils are left out. The
                ' CUST_PO_NO test drops coils with no matching purchase order, even though CS_PO
                ' is left joined. Output dates use style 103 (dd/mm/yyyy).
                da.SelectCommand.CommandText = " SELECT S.SUP_CODE, S.NAME_ENG, M.IN_NO, PO.CUST_PO_NO, CONVERT(VARCHAR(10),PO.ORDER_DATE,103) ORDER_DATE " & vbNewLine & _
                                               " 	, M.LOT_NO, M.SUB_LOT_NO, M.MAT_NO, M.CONTRACT_NO, M.IN_WT, M.IN_QTY, CONVERT(VARCHAR(10),M.IN_DATE,103) IN_DATE, M.MAKER_CODE, M.SIZE, MA.MAT_SPEC " & vbNewLine & _
                                               " FROM CS_MOTHER_COIL M LEFT JOIN CS_PO PO ON M.IN_NO = PO.PO_NO " & vbNewLine & _
                                               " 	LEFT JOIN CS_SUPPLY S ON PO.SUP_CODE = S.SUP_CODE " & vbNewLine & _
                                               " 	LEFT JOIN CS_MATERIAL MA ON M.MAT_CODE = MA.MAT_CODE " & vbNewLine & _
                                               " WHERE M.IN_DATE >= CONVERT(DATETIME, @BDATE,20) " & vbNewLine & _
                                               " AND M.IN_DATE <= CONVERT(DATETIME, @EDATE,20) " & vbNewLine & _
                                               " AND M.CONSIGN_FLAG IS NULL " & vbNewLine & _
                                               " AND PO.CUST_PO_NO IS NOT NULL " & vbNewLine & _
                                               " ORDER BY S.SUP_CODE, M.IN_NO, M.LOT_NO, M.SUB_LOT_NO "
  
                da.SelectCommand.Parameters.AddWithValue("@BDATE", ThDate2DBDate(TbxBDATE.Text.Trim))
                da.SelectCommand.Parameters.AddWithValue("@EDATE", ThDate2DBDate(TbxEDATE.Text.Trim))

                da.Fill(DataTable1)

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        Else
            MsgBox("Please input Date.")
        End If
    End Sub

    Private Sub BtnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExport.Click
        If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try
                ' With AutoWidth off, the columns keep their own widths in the exported sheet
                ' instead of being fitted to the page width.
                GridView1.OptionsPrint.AutoWidth = False
                GridControl1.ExportToXls(SaveFileDialog1.FileName)
                MsgBox("Export Completed.")
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ' The en-US culture fixes the Gregorian calendar and the slash separators, whatever
        ' culture the machine uses.
        TbxBDATE.Text = DateTime.Now.ToString("dd/MM/yyyy", New Globalization.CultureInfo("en-US"))
        TbxEDATE.Text = DateTime.Now.ToString("dd/MM/yyyy", New Globalization.CultureInfo("en-US"))
        DataSet1.Clear()
    End Sub
End Class
