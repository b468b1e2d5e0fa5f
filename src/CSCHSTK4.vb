Imports System.Data.SqlClient

''' <summary>
''' Stock counting: each counted coil or pack is scanned (or typed) with its storage area and goes
''' straight into CS_CHECKSTOCK, the table that CSCHSTK1 imports the handheld files into and that
''' CSCHSTK2 compares with the stock. The grid lists what has been counted in the chosen area.
''' </summary>
Public Class CSCHSTK4

    Private Sub CSCHSTK4_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavCSCHSTK4.Enabled = True
    End Sub

    Private Sub CSCHSTK4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetSqlConnString()
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            cmd.CommandText = "select ST_AREA from CS_STOCK_AREA where CANCEL_FLAG is null order by ST_AREA"
            Dim rd As SqlDataReader = cmd.ExecuteReader
            CboSTArea.Properties.Items.Clear()
            Do While rd.Read
                CboSTArea.Properties.Items.Add(rd("ST_AREA").ToString)
            Loop
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        RefreshData()
    End Sub

    ''' <summary>
    ''' Lists the counted rows of the chosen area (all areas when none is chosen).
    ''' </summary>
    Private Sub RefreshData()
        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandText = "select SCAN_DATA, MAT_NO, ST_AREA, TAG from CS_CHECKSTOCK " & _
                "where (ST_AREA = @ST_AREA or @ST_AREA = '') order by MAT_NO"
            da.SelectCommand.Parameters.AddWithValue("@ST_AREA", CboSTArea.Text.Trim)
            DataTable1.Clear()
            da.Fill(DataTable1)
            TbxCount.Text = DataTable1.Rows.Count.ToString
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ClearEntry()
        TbxScanData.Text = ""
        TbxMCFGNo.Text = ""
        TbxQty.Text = ""
        TbxWt.Text = ""
    End Sub

    ''' <summary>
    ''' A label barcode is the qty in 4 digits, the weight times 1000 in 7 digits, then the MC/FG
    ''' number (as CSCHSTK1 and the temp labels build it): "00020001500X1" is qty 2, weight 1.5, X1.
    ''' Anything else is taken as the bare MC/FG number.
    ''' </summary>
    Private Sub TbxScanData_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxScanData.Leave
        Dim Scan As String = TbxScanData.Text.Trim
        If Scan = "" Then Return
        If Scan.Length > 11 AndAlso System.Text.RegularExpressions.Regex.IsMatch(Scan.Substring(0, 11), "^\d{11}$") Then
            TbxQty.Text = CInt(Scan.Substring(0, 4)).ToString
            TbxWt.Text = (CDec(Scan.Substring(4, 7)) / 1000D).ToString("0.###")
            TbxMCFGNo.Text = Scan.Substring(11)
        Else
            TbxMCFGNo.Text = Scan
        End If
    End Sub

    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        If CboSTArea.Text.Trim = "" Then
            MsgBox("Please Select [ST Area] before Add.")
            CboSTArea.Focus()
            Return
        End If
        If TbxMCFGNo.Text.Trim = "" Then
            MsgBox("Please Fill [MC/FG No.] before Add.")
            TbxScanData.Focus()
            Return
        End If
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            cmd.CommandText = "select ST_AREA from CS_CHECKSTOCK where MAT_NO = @MAT_NO"
            cmd.Parameters.AddWithValue("@MAT_NO", TbxMCFGNo.Text.Trim)
            Dim Area As Object = cmd.ExecuteScalar
            If Area IsNot Nothing Then
                MsgBox("This MC/FG No. was already Counted in [" & Area.ToString & "].")
                Return
            End If
            cmd.CommandText = "insert into CS_CHECKSTOCK (SCAN_DATA, MAT_NO, ST_AREA, TAG) values (@SCAN_DATA, @MAT_NO, @ST_AREA, NULL)"
            cmd.Parameters.AddWithValue("@SCAN_DATA", Val(TbxQty.Text).ToString("0000") & (Val(TbxWt.Text) * 1000).ToString("0000000") & TbxMCFGNo.Text.Trim)
            cmd.Parameters.AddWithValue("@ST_AREA", CboSTArea.Text.Trim)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
            Return
        Finally
            sqlconn.Close()
        End Try
        ClearEntry()
        RefreshData()
        TbxScanData.Focus()
    End Sub

    Private Sub BtnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDel.Click
        If GridView1.FocusedRowHandle < 0 Then Return
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            cmd.CommandText = "delete from CS_CHECKSTOCK where MAT_NO = @MAT_NO and SCAN_DATA = @SCAN_DATA"
            cmd.Parameters.AddWithValue("@MAT_NO", GridView1.GetFocusedRowCellValue("MAT_NO").ToString)
            cmd.Parameters.AddWithValue("@SCAN_DATA", GridView1.GetFocusedRowCellValue("SCAN_DATA").ToString)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        RefreshData()
    End Sub

    Private Sub BtnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRefresh.Click
        RefreshData()
    End Sub

    Private Sub CboSTArea_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboSTArea.SelectedIndexChanged
        RefreshData()
    End Sub
End Class
