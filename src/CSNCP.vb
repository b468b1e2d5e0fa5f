' Keeps NCP records in the CS_NCP table from one form. Typing or leaving the NCP number box loads
' a record into the fields. BtnSave validates the fields and passes them all to the CSNCP_SAVE
' stored procedure, BtnDelete removes a record after confirmation, and BtnPrint hands the number
' to an embedded report. All database work shares one connection, sqlconn, which each method opens
' and then closes in its own Finally block. So no method may call another data method while the
' connection is still open.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Mask

Public Class CSNCP

    ''' <summary>
    ''' Empties every detail field except TbxNCPNO, so lookups can reset the form without losing the
    ''' number being looked up. BtnClear blanks TbxNCPNO separately.
    ''' </summary>
    Private Sub ClearTextbox()
        TbxNCPDATE.Text = ""
        CboLINE.Text = ""
        CboCauseby.Text = ""
        TbxCustCode.Text = ""
        TbxCustName.Text = ""
        TbxCSIncharge.Text = ""
        TbxPDIncharge.Text = ""
        TbxPROBLEM_DESC.Text = ""
        TbxSupPONO.Text = ""
        TbxPackNo.Text = ""
        TbxCoilNo.Text = ""
        TbxMatNo.Text = ""
        TbxMaker.Text = ""
        TbxAlloy.Text = ""
        TbxSize.Text = ""
        TbxWeight.Text = ""
        TbxQTY.Text = ""
        ImageBox1.Image = Nothing
        CboTYPE.Text = ""
    End Sub

    ''' <summary>
    ''' Checks the required fields in a fixed order and stops at the first blank one (after Trim),
    ''' showing one message for that field and returning False. Whitespace-only text counts as
    ''' blank. Other fields may be empty and are saved as DBNull.
    ''' </summary>
    Private Function ValidatedSave() As Boolean
        If TbxCustCode.Text.Trim = "" Then
            MsgBox("กรุณากรอก Cust Code ก่อนสั่งบันทึก")
            Return False
        End If
        If TbxNCPDATE.Text.Trim = "" Then
            MsgBox("กรุณากรอก NCP DATE ก่อนสั่งบันทึก")
            Return False
        End If
        If CboTYPE.Text.Trim = "" Then
            MsgBox("กรุณากรอก NCP TYPE ก่อนสั่งบันทึก")
            Return False
        End If
        If CboCauseby.Text.Trim = "" Then
            MsgBox("กรุณากรอก Caused By ก่อนสั่งบันทึก")
            Return False
        End If
        If CboLINE.Text.Trim = "" Then
            MsgBox("กรุณากรอก LINE ก่อนสั่งบันทึก")
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Returns "U" when a CS_NCP row with the current number exists, "A" when none does, and ""
    ''' when the query throws, because flag keeps its initial value in that case.
    ''' </summary>
    Private Function ISDATAEXIST() As String
        Dim flag As String = ""
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = " SELECT [NCP_NO] FROM CS_NCP WHERE [NCP_NO] = @NCP_NO "
            sqlcmd.Parameters.AddWithValue("@NCP_NO", TbxNCPNO.Text.Trim)
            Dim rd As SqlDataReader = sqlcmd.ExecuteReader
            If rd.Read Then
                flag = "U"
                ' Exit Try skips the assignment of "A" below but still runs Finally, so the
                ' connection is closed on this path too.
                Exit Try
            End If
            flag = "A"
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        Return flag
    End Function

    ''' <summary>
    ''' Fills the form from the CS_NCP row matching TbxNCPNO, taking the customer name from
    ''' CS_CUSTOMER through a LEFT JOIN, so a record whose customer is missing still loads with a
    ''' blank name. If no row matches, the fields keep whatever they held, which is why callers
    ''' clear them first.
    ''' </summary>
    Private Sub LoadDetail()
        Try
            sqlconn.Open()
            ' CONVERT style 103 returns the date as dd/mm/yyyy text, which goes straight into
            ' TbxNCPDATE.
            Dim SQLSTR As String = " SELECT [NCP_NO], CONVERT(VARCHAR(10),[NCP_DATE],103) NCP_DATE, [LINE], " & _
            " [CAUSE_BY]  " & _
            vbTab & ", N.[CUST_CODE], C.CUST_NAME " & _
                " , [CS_INCHARGE], [PD_INCHARGE], [PROBLEM_DESC], [SUPPLIER_PO_NO], [PACK_NO] " & _
            " , [COIL_NO], [MAT_NO], [MAKER_CODE], [MAT_SPEC], [SIZE], [QTY], [WT], [PHOTO], [NCP_TYPE] " & _
                "  FROM [CS_NCP] N LEFT JOIN CS_CUSTOMER C ON N.CUST_CODE = C.CUST_CODE  WHERE N.NCP_NO = @NCPNO "
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = SQLSTR
            sqlcmd.Parameters.AddWithValue("@NCPNO", TbxNCPNO.Text.Trim)
            Dim rd As SqlDataReader = sqlcmd.ExecuteReader
            If rd.Read Then
                ' Reverses the mapping used on save: stored "1" shows as IN PROCESS, and any other
                ' value, including NULL, shows as CUSTOMER CLAIM.
                CboTYPE.Text = IIf(rd("NCP_TYPE").ToString = "1", "IN PROCESS", "CUSTOMER CLAIM")
                TbxNCPDATE.Text = rd("NCP_DATE").ToString
                CboLINE.Text = rd("LINE").ToString
                CboCauseby.Text = rd("CAUSE_BY").ToString
                TbxCustCode.Text = rd("CUST_CODE").ToString
                TbxCustName.Text = rd("CUST_NAME").ToString
                TbxCSIncharge.Text = rd("CS_INCHARGE").ToString
                TbxPDIncharge.Text = rd("PD_INCHARGE").ToString
                TbxPROBLEM_DESC.Text = rd("PROBLEM_DESC").ToString
                TbxSupPONO.Text = rd("SUPPLIER_PO_NO").ToString
                TbxPackNo.Text = rd("PACK_NO").ToString
                TbxCoilNo.Text = rd("COIL_NO").ToString
                TbxMatNo.Text = rd("MAT_NO").ToString
                TbxMaker.Text = rd("MAKER_CODE").ToString
                TbxAlloy.Text = rd("MAT_SPEC").ToString
                TbxSize.Text = rd("SIZE").ToString
                TbxWeight.Text = rd("WT").ToString
                TbxQTY.Text = rd("QTY").ToString
                ImageBox1.LoadImageFromStream(rd("PHOTO"))
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Re-enables the main menu entry for this form once it closes.
    ''' </summary>
    Private Sub CSNCP_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        MainMenu1.NavCSNCP.Enabled = True
    End Sub

    Private Sub CSNCP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before the lookup controls below receive sqlconn and
        ' before any event handler opens it.
        sqlconn.ConnectionString = GetSqlConnString()
        ClearTextbox()
        ReportViewerMini1.InitReport(New CSRM45_Report)
        Dim sqlstr, sqlstritem As String
        Dim mskproitem As MaskProperties
        ' Pictures loaded into ImageBox1 are limited to 640x480 and kept as JPEG, and that stream
        ' is what the save sends as @PHOTO.
        ImageBox1.LimitImageSize = New Size(640, 480)
        ImageBox1.ImageFormat = Imaging.ImageFormat.Jpeg

        'NCPNo
        sqlstritem = "select NCP_NO from CS_NCP where NCP_NO like '@_KEY%'"
        sqlstr = "select NCP_NO from CS_NCP where NCP_NO = @KEY"
        mskproitem = New MaskProperties
        ' The number box gets a partial-match query and an exact-match query, both keyed on
        ' NCP_NO.
        TbxNCPNO.InitControl(sqlconn, "NCP_NO", sqlstritem, sqlstr, mskproitem, True)

        'CUST_CODE
        sqlstritem = "select cust_code, cust_name from cs_customer where cancel_flag is null and cust_code like '@_KEY%'"
        sqlstr = "select cust_code, cust_name from cs_customer where cancel_flag is null and cust_code = @KEY"
        mskproitem = New MaskProperties
        ' The customer box is set up the same way, but both queries skip customers whose
        ' cancel_flag is set.
        TbxCustCode.InitControl(sqlconn, "cust_code", sqlstritem, sqlstr, mskproitem, True)
    End Sub

#Region "CUST_CODE"
    ''' <summary>
    ''' Fills the customer name for an exact, non-cancelled code and blanks it when none matches. A
    ''' blank code leaves the name untouched.
    ''' </summary>
    Private Sub TbxCustCode_KeyChange(ByVal key As String) Handles TbxCustCode.KeyChange
        If TbxCustCode.Text.Trim = "" Then Exit Sub
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = " select cust_code, cust_name from dbo.CS_CUSTOMER where cust_code = @CUST_CODE and cancel_flag is null"
            sqlcmd.Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text.Trim)
            Dim sqlrd As SqlDataReader = sqlcmd.ExecuteReader
            If sqlrd.Read Then
                TbxCustName.Text = sqlrd.Item("cust_name").ToString
            Else
                TbxCustName.Text = ""
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Runs the same lookup as KeyChange, so the name is refreshed whenever focus leaves the box.
    ''' </summary>
    Private Sub TbxCustCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxCustCode.Leave
        If TbxCustCode.Text.Trim = "" Then Exit Sub
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = " select cust_code, cust_name from dbo.CS_CUSTOMER where cust_code = @CUST_CODE and cancel_flag is null"
            sqlcmd.Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text.Trim)
            Dim sqlrd As SqlDataReader = sqlcmd.ExecuteReader
            If sqlrd.Read Then
                TbxCustName.Text = sqlrd.Item("cust_name").ToString
            Else
                TbxCustName.Text = ""
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Clears first, then loads, so a number with no row leaves an empty form rather than the
    ''' previous record's data.
    ''' </summary>
    Private Sub TbxNCPNO_KeyChange(ByVal key As String) Handles TbxNCPNO.KeyChange
        ClearTextbox()
        If TbxNCPNO.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub

    Private Sub TbxNCPNO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxNCPNO.Leave
        ClearTextbox()
        If TbxNCPNO.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        ' Nothing is sent to the database unless every required field passed ValidatedSave.
        If ValidatedSave() = False Then Exit Sub
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "CSNCP_SAVE"
            sqlcmd.Parameters.AddWithValue("@NCPNO", TbxNCPNO.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@NCPDATE", ThDate2DBDate(TbxNCPDATE.Text.Trim))
            ' IIf evaluates both branches and returns Object. Each optional field is sent as
            ' DBNull when blank after Trim, otherwise as the trimmed text.
            sqlcmd.Parameters.AddWithValue("@LINE", IIf(CboLINE.Text.Trim = "", DBNull.Value, CboLINE.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@Causeby", IIf(CboCauseby.Text.Trim = "", DBNull.Value, CboCauseby.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@CUSTCODE", IIf(TbxCustCode.Text.Trim = "", DBNull.Value, TbxCustCode.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@CSINCHARGE", IIf(TbxCSIncharge.Text.Trim = "", DBNull.Value, TbxCSIncharge.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@PDINCHARGE", IIf(TbxPDIncharge.Text.Trim = "", DBNull.Value, TbxPDIncharge.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@PROBLEM", IIf(TbxPROBLEM_DESC.Text.Trim = "", DBNull.Value, TbxPROBLEM_DESC.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@SUPPONO", IIf(TbxSupPONO.Text.Trim = "", DBNull.Value, TbxSupPONO.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@PACKNO", IIf(TbxPackNo.Text.Trim = "", DBNull.Value, TbxPackNo.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@COILNO", IIf(TbxCoilNo.Text.Trim = "", DBNull.Value, TbxCoilNo.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@MATNO", IIf(TbxMatNo.Text.Trim = "", DBNull.Value, TbxMatNo.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@MAKER", IIf(TbxMaker.Text.Trim = "", DBNull.Value, TbxMaker.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@ALLOY", IIf(TbxAlloy.Text.Trim = "", DBNull.Value, TbxAlloy.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@SIZE", IIf(TbxSize.Text.Trim = "", DBNull.Value, TbxSize.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@WEIGHT", IIf(TbxWeight.Text.Trim = "", DBNull.Value, TbxWeight.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@QTY", IIf(TbxQTY.Text.Trim = "", DBNull.Value, TbxQTY.Text.Trim))
            ' Only the exact text IN PROCESS maps to "1". Every other text maps to "2", for
            ' example CUSTOMER CLAIM.
            sqlcmd.Parameters.AddWithValue("@NCPTYPE", IIf(CboTYPE.Text.Trim = "IN PROCESS", "1", "2"))
            ' The parameter is added with an explicit Image type rather than through AddWithValue,
            ' and its value is the stream from ImageBox1.
            sqlcmd.Parameters.Add("@PHOTO", SqlDbType.Image)
            sqlcmd.Parameters("@PHOTO").Value = ImageBox1.GetImageStream
            sqlcmd.Parameters.AddWithValue("@USERID", LoginUser)
            ' The procedure writes the record number into this output parameter, so a size of up
            ' to 255 characters is declared.
            sqlcmd.Parameters.Add("@OUT_NCPNO", SqlDbType.VarChar, 255)
            sqlcmd.Parameters("@OUT_NCPNO").Direction = ParameterDirection.Output
            sqlcmd.ExecuteNonQuery()
            ' The returned number replaces the text in TbxNCPNO, so the LoadDetail call after the
            ' Try block reads the record the procedure just wrote.
            TbxNCPNO.Text = sqlcmd.Parameters("@OUT_NCPNO").Value
            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message)
            Exit Sub
        Finally
            sqlconn.Close()
        End Try
        ' This sits after the Try block and runs only when the save succeeded. It then
        ' reloads whatever is stored under the number in TbxNCPNO.
        LoadDetail()
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearTextbox()
        TbxNCPNO.Text = ""
    End Sub

    ''' <summary>
    ''' Passes the trimmed number to the report as NCPNO and shows it with a wait cursor, which
    ''' Finally restores on every path.
    ''' </summary>
    Private Sub BtnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrint.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            ReportViewerMini1.AddParameterWithValue("NCPNO", TbxNCPNO.Text.Trim)
            ReportViewerMini1.ViewReport()
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
        End Try
        ' The switch to the report tab runs even when viewing the report threw.
        XtraTabControl1.SelectedTabPage = XtraTabPage2
    End Sub

    ''' <summary>
    ''' Works in two stages: a read-only check that the number exists, then, after the user
    ''' confirms, a DELETE inside a transaction on a freshly opened connection.
    ''' </summary>
    Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelete.Click
        Dim flag As Boolean = False

        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = "Select NCP_NO From CS_NCP  WHERE [NCP_NO] = @NCPNO "
            sqlcmd.Parameters.AddWithValue("@NCPNO", TbxNCPNO.Text.Trim)

            Dim sqlrd As SqlDataReader = sqlcmd.ExecuteReader
            If sqlrd.Read Then
                flag = True
            Else
                flag = False
            End If
            sqlrd.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' flag stays False when the lookup throws, so an error in the first stage skips both the
        ' prompt and the delete.
        If flag Then
            If MessageBox.Show("ต้องการยกเลิกข้อมูล  " & TbxNCPNO.Text.Trim & " หรือไม่?", "Warning!", _
    MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
                sqlconn.Open()
                Dim sqltrans As SqlTransaction = sqlconn.BeginTransaction
                Try
                    Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
                    sqlcmd.CommandText = " DELETE FROM CS_NCP  WHERE [NCP_NO] = @NCPNO "
                    sqlcmd.Connection = sqlconn
                    sqlcmd.Transaction = sqltrans
                    sqlcmd.Parameters.AddWithValue("@NCPNO", TbxNCPNO.Text.Trim)
                    sqlcmd.ExecuteNonQuery()
                    sqltrans.Commit()
                    MsgBox("ลบข้อมูลเรียบร้อยแล้ว")
                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    sqlconn.Close()
                End Try

                ' Clears the detail fields after a confirmed delete attempt. TbxNCPNO keeps the
                ' deleted number.
                ClearTextbox()
            End If
        End If
    End Sub

End Class
