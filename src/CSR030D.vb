' Looks up coil label rows by the order sheet number and job number typed on the form, using the
' COIL_LABEL_SELECT stored procedure, and previews them in one of three report layouts. Each
' button builds its own adapter on the shared sqlconn connection, fills the chosen report's
' DataSet1 and opens its preview. The 2D button also adds an image column and fills it per row
' with a Data Matrix symbol encoded from the BARCODE field. Any exception in a button is shown as
' a message box and not rethrown. Closing the form re-enables MainMenu1.NavCSR030D.
Imports System.Data.SqlClient
Imports DataMatrix.net
Imports System.IO
Imports System.Drawing.Imaging
Imports System.Drawing

Public Class CSR030D
    Private Sub CSR030D_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavCSR030D.Enabled = True
    End Sub
    Private Sub CSR030D_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every button calls sqlconn.CreateCommand, so the connection string has to be set here
        ' before any click.
        sqlconn.ConnectionString = Configuration.GetSqlConnString
    End Sub
    Private Sub BtnPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview.Click
        Dim da As New SqlDataAdapter
        Dim clsCL As New CSR030D_COIL_LABEL()
        Try
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandType = CommandType.StoredProcedure
            da.SelectCommand.CommandText() = "[COIL_LABEL_SELECT]"
            ' Both inputs are trimmed, so stray spaces typed around a number do not change the
            ' lookup.
            da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            da.SelectCommand.Parameters.AddWithValue("@JOB_NO", TbxJobNo.Text.Trim)
            da.Fill(clsCL.DataSet1)
            clsCL.ShowPreviewDialog()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the same query with the same parameters as BtnPreview; only the report class that
    ''' receives the rows differs.
    ''' </summary>
    Private Sub BtnPreview2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview2.Click
        Dim da As New SqlDataAdapter
        Dim clsCL As New CSR030D_COIL_LABEL_NEW()
        Try
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandType = CommandType.StoredProcedure
            da.SelectCommand.CommandText() = "[COIL_LABEL_SELECT]"
            da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            da.SelectCommand.Parameters.AddWithValue("@JOB_NO", TbxJobNo.Text.Trim)
            da.Fill(clsCL.DataSet1)
            clsCL.ShowPreviewDialog()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' A DBNull BARCODE gives an empty string here through ToString.
    ''' </summary>
    Public Function Pack2DStr(ByVal row As DataRow) As String
        Dim result As String = ""
        result = row("BARCODE").ToString
        Return result
    End Function

    Private Sub Btn2D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Btn2D.Click
        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandType = CommandType.StoredProcedure
            da.SelectCommand.CommandText() = "[COIL_LABEL_SELECT]"
            da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            da.SelectCommand.Parameters.AddWithValue("@JOB_NO", TbxJobNo.Text.Trim)

            Dim rpt As New CSR030D_COIL_LABEL_2D()
            da.Fill(rpt.DataSet1)
            'barcode
            Dim barcodeEncoder As New DmtxImageEncoder
            Dim barcodeOptions As New DmtxImageEncoderOptions
            barcodeOptions.ModuleSize = 2
            barcodeOptions.MarginSize = 2
            barcodeOptions.ForeColor = System.Drawing.Color.Black
            barcodeOptions.BackColor = System.Drawing.Color.White

            ' The column is added after Fill, so it sits beside the fetched columns; its Byte[]
            ' type holds one encoded image per row.
            Dim tmp As System.Data.DataColumn
            tmp = New System.Data.DataColumn
            tmp.ColumnName = "barcode2d"
            tmp.DataType = System.Type.GetType("System.Byte[]")
            rpt.DataSet1.Tables(0).Columns.Add(tmp)
            Dim val As String = ""
            For i As Integer = 0 To rpt.DataSet1.Tables(0).Rows.Count - 1 Step 1
                Dim dr2 As System.Data.DataRow = rpt.DataSet1.Tables(0).Rows(i)
                val = Pack2DStr(dr2)
                Dim ms As MemoryStream = New MemoryStream()
                ' An empty value is swapped for a single space so the encoder never gets empty
                ' text; for example, a null BARCODE becomes "" in Pack2DStr and then " " here.
                Dim barcodeString1 As Image = barcodeEncoder.EncodeImage(IIf(val = "", " ", val), barcodeOptions)
                barcodeString1.Save(ms, System.Drawing.Imaging.ImageFormat.Gif)
                ' ToArray copies the GIF bytes out of the stream, so disposing the stream and the
                ' image right after does not affect the stored value.
                rpt.DataSet1.Tables(0).Rows(i)("barcode2d") = ms.ToArray()
                barcodeString1.Dispose()
                ms.Dispose()
            Next

            rpt.ShowPreview()

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
