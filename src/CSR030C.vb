Imports DevExpress.XtraPrinting
Imports System.Data.SqlClient

Public Class CSR030C

    ''' <summary>
    ''' Turns the main menu's entry for this form back on once the form closes.
    ''' </summary>
    Private Sub CSR030C_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavCSR030C.Enabled = True
    End Sub

    ''' <summary>
    ''' Sets the connection string on the shared sqlconn; both preview buttons build their commands
    ''' from this connection, so they need the form to have loaded first.
    ''' </summary>
    Private Sub CSR030C_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetSqlConnString()
    End Sub

    ''' <summary>
    ''' Fills a new label report with temp materials whose numbers fall in the From/To range and
    ''' previews it. Any error, from the query or the preview, is shown in a message box instead.
    ''' </summary>
    Private Sub BtnPreview1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview1.Click
        Dim rpt As New CSR030C_TEMP_LABEL
        With rpt
            Try
                Dim cmd As New SqlDataAdapter
                ' The command comes from sqlconn, so it uses the connection string set at load.
                cmd.SelectCommand = sqlconn.CreateCommand
                ' BARCODE is the remaining qty zero-padded to 4 digits, then the weight times 1000
                ' padded to 7, then the temp mat no. For example, qty 12 and weight 1.5 give
                ' "0012" + "0001500" + the number. A value too wide for its field comes out of STR
                ' as asterisks.
                cmd.SelectCommand.CommandText = " SELECT " + _
                                                        "  T.ORDER_SHEET_NO " + _
                                                        "  ,T.TEMP_MAT_NO " + _
                                                        "  ,T.JOB_NO " + _
                                                        "  ,T.MAT_CODE " + _
                                                        "  ,T.MAT_SPEC " + _
                                                        "  ,T.MAT_SIZE " + _
                                                        "  ,T.REMAIN_QTY " + _
                                                        "  ,T.REMAIN_WT " + _
                                                        "  ,T.CUST_CODE " + _
                                                        "  ,C.ORDER_SHEET_NO NEXT_PROCESS " + _
                                                        "  ,T.CONSIGN_FLAG " + _
                                                        "  ,REPLACE(STR(T.REMAIN_QTY, 4), ' ', '0') + REPLACE(STR(CONVERT(DECIMAL(18, 3), T.REMAIN_WT)*1000, 7), ' ', '0') + CONVERT(VARCHAR(50), T.TEMP_MAT_NO) BARCODE " + _
                                                        " FROM CS_TEMP_MATERIAL T" + _
                                                        " LEFT JOIN CS_CUTTING_ORDER C  " + _
                                                        " ON T.TEMP_MAT_NO = C.PALLETE_NO " + _
                                                        " WHERE (T.TEMP_MAT_NO >= @TEMP_MAT_NO_FROM or @TEMP_MAT_NO_FROM = '') " + _
                                                        " AND (T.TEMP_MAT_NO <= @TEMP_MAT_NO_TO or @TEMP_MAT_NO_TO = '') "
                ' Trim makes a bound of only spaces count as blank.
                cmd.SelectCommand.Parameters.AddWithValue("@TEMP_MAT_NO_FROM", TbxTmNoFrom.Text.Trim)
                cmd.SelectCommand.Parameters.AddWithValue("@TEMP_MAT_NO_TO", TbxTmNoTo.Text.Trim)
                ' Fill opens the connection if it is closed and returns it to that state. A new
                ' report is made on each click, so rows from earlier runs never pile up in
                ' DataSet1. Because the join is a LEFT JOIN, a material with no matching cutting
                ' order still prints with an empty NEXT_PROCESS, and one matched by several orders
                ' prints once per order.
                cmd.Fill(.DataSet1)
                .ShowPreviewDialog()
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Builds the same label report, but takes its rows from a stored procedure filtered by order
    ''' sheet no and job no.
    ''' </summary>
    Private Sub BtnPreview2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreview2.Click
        Dim rpt As New CSR030C_TEMP_LABEL
        With rpt
            Try
                Dim da As New SqlDataAdapter
                da.SelectCommand = sqlconn.CreateCommand
                ' As a stored procedure, the command text is the procedure's name, and the
                ' parameters are passed to it by name.
                da.SelectCommand.CommandType = CommandType.StoredProcedure
                da.SelectCommand.CommandText = "[TMP_MAT_LABEL_SELECT]"
                da.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
                da.SelectCommand.Parameters.AddWithValue("@JOB_NO", TbxJobNo.Text.Trim)
                da.Fill(.DataSet1)
                .ShowPreviewDialog()
            Catch ex As Exception
                ' On failure the error text is shown and no preview opens.
                MsgBox(ex.Message)
            End Try
        End With
    End Sub
End Class
