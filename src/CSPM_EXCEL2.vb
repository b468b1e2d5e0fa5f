' Fetches rows for a start/end date range from the CSPM_SELECT stored procedure into DataTable1
' and exports GridControl1 to a chosen file with ExportToXls. The shared connection gets its
' connection string in Load, so Search works only after the form has loaded. Clear resets both
' date boxes to today and empties the data, and closing the form re-enables its menu entry.
Imports System.Data.SqlClient

Public Class CSPM_EXCEL2

#Region "DECLARE GLOBLE VARIABLES"

    ''' <summary>
    ''' Never opened here, because SqlDataAdapter.Fill opens a closed connection and closes it again
    ''' itself.
    ''' </summary>
    Dim sqlconn As New System.Data.SqlClient.SqlConnection

#End Region

    Private Sub CSPM_EXCEL2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        With MainMenu1
            .NavCSPM_EXCEL2.Enabled = True
        End With
    End Sub

    Private Sub CSPM_EXCEL2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetSqlConnString()
    End Sub

    Private Sub BtnSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSearch.Click
        If TbxBDATE.Text <> "" And TbxEDATE.Text <> "" Then
            ' Clearing first keeps earlier results from piling up, and it leaves the grid empty if
            ' the query fails.
            DataSet1.Clear()
            Try
                Dim mydataadapter As New System.Data.SqlClient.SqlDataAdapter()
                mydataadapter.SelectCommand = sqlconn.CreateCommand()
                mydataadapter.SelectCommand.CommandType = CommandType.StoredProcedure
                mydataadapter.SelectCommand.CommandText = "CSPM_SELECT"
                ' Both date texts are trimmed and converted with DateFunction.ThDate2DBDate before
                ' they are passed as procedure parameters.
                mydataadapter.SelectCommand.Parameters.AddWithValue("@BDATE", DateFunction.ThDate2DBDate(TbxBDATE.Text.Trim))
                mydataadapter.SelectCommand.Parameters.AddWithValue("@EDATE", DateFunction.ThDate2DBDate(TbxEDATE.Text.Trim))
                mydataadapter.Fill(Me.DataTable1)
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
                Me.GridView1.OptionsPrint.AutoWidth = False
                GridControl1.ExportToXls(SaveFileDialog1.FileName)
                MsgBox("Export Completed.")
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ' The fixed en-US culture writes the year in the Gregorian calendar, whatever the
        ' machine's culture is.
        TbxBDATE.Text = Date.Now.ToString("dd/MM/yyyy", New System.Globalization.CultureInfo("en-US"))
        TbxEDATE.Text = Date.Now.ToString("dd/MM/yyyy", New System.Globalization.CultureInfo("en-US"))
        DataSet1.Clear()
    End Sub

End Class
