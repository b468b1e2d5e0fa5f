' Loads a nonconformance record (NCP) from SQL Server into the form's header controls and the item
' grid's DataTable1, checks the entry, and writes it back through two stored procedures inside one
' transaction. Every method opens the shared sqlconn itself and closes it in Finally, so the
' connection must be closed whenever one of them is called. ValidateSave is meant to pass before
' SaveData runs. SaveData writes the returned number into TbxNCPNO, which is the key LoadDetail
' reads. CHECK_CLOSE_USER decides from the CS_NCP_USER table whether BtnClose is usable.
Option Explicit On

Imports System.Data.OleDb
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data
Imports System.Data.SqlClient
Imports System.Drawing.Imaging
Imports System.Drawing.Bitmap
Imports System.Drawing
Partial Public Class CSNCP1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Fills the header controls from CS_NCP_HEADER, then, only if that row exists, refills
    ''' DataTable1 with its items. IsExists gates the second query, and the method leaves early when
    ''' the number is unknown.
    ''' </summary>
    Private Sub LoadDetail()
        Dim IsExists As Boolean = False
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            ' CONVERT style 103 turns the dates into dd/mm/yyyy text, so the textboxes receive
            ' strings rather than DateTime values. The LEFT JOIN keeps the header even when its
            ' customer code has no CS_CUSTOMER row; CUST_NAME is then empty.
            sqlcmd.CommandText = " SELECT H.[NCP_NO], H.[NCP_TYPE], CONVERT(VARCHAR(10), H.[INPUT_DATE], 103) INPUT_DATE " & vbCrLf & _
                                               " " & vbTab & ", CONVERT(VARCHAR(10), H.[NCP_DATE], 103) NCP_DATE, CONVERT(VARCHAR(10), H.CLOSE_DATE, 103) CLOSE_DATE " & vbCrLf & _
                                               " " & vbTab & ", H.[LINE], H.[CAUSE_BY], H.[CUST_CODE], C.CUST_NAME, H.[CS_INCHARGE], H.[PD_INCHARGE], H.[ISSUE_BY], H.[PROBLEM_DESC], H.[PHOTO], H.[USER_ID], H.[UPDATE_TIME], H.CLOSE_FLAG  " & vbCrLf & _
                                               " FROM [CS_NCP_HEADER] H LEFT JOIN CS_CUSTOMER C ON H.CUST_CODE = C.CUST_CODE " & vbCrLf & _
                                               " WHERE H.NCP_NO = @NCP_NO "
            sqlcmd.Parameters.AddWithValue("@NCP_NO", TbxNCPNO.Text.Trim)

            Dim sqlrd As SqlDataReader = sqlcmd.ExecuteReader

            If sqlrd.Read Then
                ' Maps the stored code to display text. Code "1" becomes IN PROCESS and "2"
                ' becomes CUSTOMER CLAIM. Anything else, including the "3" that SaveData writes,
                ' shows as OTHER.
                If sqlrd.Item("NCP_TYPE").ToString = "1" Then
                    CboTYPE.Text = "IN PROCESS"
                ElseIf sqlrd.Item("NCP_TYPE").ToString = "2" Then
                    CboTYPE.Text = "CUSTOMER CLAIM"
                Else
                    CboTYPE.Text = "OTHER"
                End If
                TbxInputDate.Text = sqlrd.Item("INPUT_DATE").ToString
                TbxNCPDATE.Text = sqlrd.Item("NCP_DATE").ToString
                tbxCloseDate.Text = sqlrd.Item("CLOSE_DATE").ToString
                CboLINE.Text = sqlrd.Item("LINE").ToString
                CboCauseby.Text = sqlrd.Item("CAUSE_BY").ToString
                TbxCustCode.Text = sqlrd.Item("CUST_CODE").ToString
                TbxCustName.Text = sqlrd.Item("CUST_NAME").ToString
                CboCSIncharge.Text = sqlrd.Item("CS_INCHARGE").ToString
                CboPDIncharge.Text = sqlrd.Item("PD_INCHARGE").ToString
                TbxIssueBy.Text = sqlrd.Item("ISSUE_BY").ToString
                TbxPROBLEM_DESC.Text = sqlrd.Item("PROBLEM_DESC").ToString

                ImageBox1.LoadImageFromStream(sqlrd.Item("PHOTO"))

                tbxUSER_ID.Text = sqlrd.Item("USER_ID").ToString
                tbxUPDATE_TIME.Text = sqlrd.Item("UPDATE_TIME").ToString
                ' Only the exact value "*" counts as closed. NULL or any other text leaves the box
                ' unchecked.
                ChkCLOSE.Checked = IIf(sqlrd.Item("CLOSE_FLAG").ToString = "*", True, False)

                ' A closed record cannot be saved or deleted from the form, and BtnClose switches
                ' to its UNCLOSE role. An open record restores both buttons.
                If ChkCLOSE.Checked = True Then
                    BtnSave.Enabled = False
                    BtnDelete.Enabled = False
                    BtnClose.Text = "UNCLOSE"
                Else
                    BtnSave.Enabled = True
                    BtnDelete.Enabled = True
                    BtnClose.Text = "CLOSE"
                End If

                IsExists = True
            Else
                ' Exit Sub still runs the Finally block, so the connection is closed. DataTable1
                ' is left with whatever rows it already held.
                MsgBox("ไม่พบเลขที่ NCP นี้")
                TbxNCPNO.Focus()
                Exit Sub
            End If

            ' The reader must be closed before the adapter below runs a second command on the same
            ' connection.
            sqlrd.Close()

            If IsExists Then
                Dim sqlcmd1 As SqlCommand = sqlconn.CreateCommand
                ' JOB_NO and PACK_NO are each selected twice, under a second alias, so DataTable1
                ' carries two copies of each column.
                sqlcmd1.CommandText = " SELECT [NCP_NO], [ITEM], [ORDER_SHEET_NO], [JOB_NO], [JOB_NO] JOB_NO1, [PACK_NO], [PACK_NO] PACK_NO1, [COIL_NO], [MAT_NO], [ORDER_NO], [HEAT_NO], [MAKER_CODE], MAT_CODE, [MAT_SPEC], [SIZE], [QTY], [WT], DETAIL,STATUS, PROBLEM, CAUSE_BY, ISNULL(DETAIL_CLOSE_FLAG, '') DETAIL_CLOSE_FLAG, CONVERT(VARCHAR(10), DETAIL_CLOSE_DATE, 103) DETAIL_CLOSE_DATE  " & vbCrLf & _
                                     " FROM [CS_NCP_ITEM] " & vbCrLf & _
                                     " WHERE NCP_NO = @NCP_NO ORDER BY ITEM "
                sqlcmd1.Parameters.AddWithValue("@NCP_NO", TbxNCPNO.Text.Trim)

                Dim sqlda As New SqlDataAdapter
                sqlda.SelectCommand = sqlcmd1

                ' Clear runs before Fill so that the grid holds only this NCP's items rather than
                ' the loaded rows appended to the earlier ones.
                DataTable1.Clear()
                ' GridView1.Tag holds "LOAD DATA" only while Fill runs. It is reset after the Try
                ' block, so code reading the tag can tell loaded rows from rows the user typed.
                Me.GridView1.Tag = "LOAD DATA"
                sqlda.Fill(DataTable1)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        Me.GridView1.Tag = Nothing
    End Sub


    ''' <summary>
    ''' Checks the header fields and the grid in a fixed order and shows one message for the first
    ''' failure only. It returns False at that point, so a later problem is reported on the next
    ''' attempt.
    ''' </summary>
    Private Function ValidateSave() As Boolean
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

        If CboLINE.Text.Trim = "" Then
            MsgBox("กรุณากรอก LINE ก่อนสั่งบันทึก")
            Return False
        End If


        ' Select() with no arguments returns only current rows. Rows the user has deleted do not
        ' count, so a grid with every row deleted fails here.
        If DataTable1.Select().Length = 0 Then
            MsgBox("กรุณากรอกข้อมูลในตาราง")
            Return False
        End If

        For Each dr As DataRow In DataTable1.Select()
            ' A DBNull maker code gives "" from ToString, so both empty and null values are
            ' rejected.
            If dr("MAKER_CODE").ToString = "" Then
                MsgBox("กรุณากรอกข้อมูล Maker ในตาราง")
                Return False
            End If
        Next

        Return True
    End Function


    ''' <summary>
    ''' The header is saved first because its output number is the key for every item row. Nothing
    ''' is committed unless every item call succeeds. Returns True only after the commit.
    ''' </summary>
    Private Function SaveData() As Boolean
        ' Holds the number the header procedure returns. The item rows are keyed by this value,
        ' not by the textbox.
        Dim NEW_NCPNO As String = ""
        Dim NCP_TYPE As String = ""

        ' This is the reverse of the mapping in LoadDetail. For example, "CUSTOMER CLAIM" gives
        ' "2", and blank or unknown text gives "3".
        If CboTYPE.Text.Trim = "IN PROCESS" Then
            NCP_TYPE = "1"
        ElseIf CboTYPE.Text.Trim = "CUSTOMER CLAIM" Then
            NCP_TYPE = "2"
        Else : NCP_TYPE = "3"
        End If

        Try
            sqlconn.Open()

            Dim trans As SqlTransaction = sqlconn.BeginTransaction

            Dim sqlcmd1 As SqlCommand, sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.Connection = sqlconn
            sqlcmd.Transaction = trans

            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[CSNCP1_SAVE_HEADER]"

            sqlcmd.Parameters.AddWithValue("@p_NCP_NO", TbxNCPNO.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@p_NCP_TYPE", NCP_TYPE)
            sqlcmd.Parameters.AddWithValue("@p_INPUT_DATE", IIf(TbxInputDate.Text = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxInputDate.Text.Trim)))
            sqlcmd.Parameters.AddWithValue("@p_NCP_DATE", IIf(TbxNCPDATE.Text = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxNCPDATE.Text.Trim)))
            sqlcmd.Parameters.AddWithValue("@p_LINE", IIf(CboLINE.Text.Trim = "", DBNull.Value, CboLINE.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_CUSTCODE", IIf(TbxCustCode.Text.Trim = "", DBNull.Value, TbxCustCode.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_CSINCHARGE", IIf(CboCSIncharge.Text.Trim = "", DBNull.Value, CboCSIncharge.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_ISSUE_BY", IIf(TbxIssueBy.Text.Trim = "", DBNull.Value, TbxIssueBy.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_PDINCHARGE", IIf(CboPDIncharge.Text.Trim = "", DBNull.Value, CboPDIncharge.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_PROBLEM", IIf(TbxPROBLEM_DESC.Text.Trim = "", DBNull.Value, TbxPROBLEM_DESC.Text.Trim))
            ' @PHOTO, @p_DUMMY and the output parameter all belong to the header procedure. Their
            ' names must match its parameter list exactly.
            sqlcmd.Parameters.AddWithValue("@p_DUMMY", "DUMMY")

            sqlcmd.Parameters.Add("@PHOTO", SqlDbType.Image)
            sqlcmd.Parameters("@PHOTO").Value = ImageBox1.GetImageStream
            sqlcmd.Parameters.AddWithValue("@p_USERID", LoginUser)
            sqlcmd.Parameters.Add("@OUT_NCPNO", SqlDbType.VarChar, 255)
            sqlcmd.Parameters("@OUT_NCPNO").Direction = ParameterDirection.Output

            sqlcmd.ExecuteNonQuery()
            ' The output value is read only after ExecuteNonQuery completes; before that, the
            ' output parameter holds no result.
            NEW_NCPNO = sqlcmd.Parameters("@OUT_NCPNO").Value

            sqlcmd1 = sqlconn.CreateCommand
            sqlcmd1.Connection = sqlconn
            sqlcmd1.Transaction = trans

            sqlcmd1.CommandType = CommandType.StoredProcedure
            sqlcmd1.CommandText = "[CSNCP1_SAVE_ITEM]"

            ' One command object is reused for every row. Its parameters are declared once here
            ' and only their values change inside the loop.
            sqlcmd1.Parameters.AddWithValue("@p_NCP_NO", NEW_NCPNO)
            sqlcmd1.Parameters.Add("@p_ITEM", SqlDbType.Int)
            sqlcmd1.Parameters.Add("@p_ORDER_SHEET_NO", SqlDbType.VarChar, 255)
            sqlcmd1.Parameters.Add("@p_JOB_NO", SqlDbType.VarChar, 255)
            sqlcmd1.Parameters.Add("@p_PACK_NO", SqlDbType.VarChar, 255)
            sqlcmd1.Parameters.Add("@p_COIL_NO", SqlDbType.VarChar, 255)
            sqlcmd1.Parameters.Add("@p_MAT_NO", SqlDbType.VarChar, 255)
            sqlcmd1.Parameters.Add("@p_ORDER_NO", SqlDbType.VarChar, 255)
            sqlcmd1.Parameters.Add("@p_HEAT_NO", SqlDbType.VarChar, 255)
            sqlcmd1.Parameters.Add("@p_MAKER_CODE", SqlDbType.VarChar, 255)
            sqlcmd1.Parameters.Add("@p_MAT_SPEC", SqlDbType.VarChar, 255)
            sqlcmd1.Parameters.Add("@p_MAT_CODE", SqlDbType.VarChar, 255)
            sqlcmd1.Parameters.Add("@p_SIZE", SqlDbType.VarChar, 255)
            sqlcmd1.Parameters.Add("@p_QTY", SqlDbType.Int)
            sqlcmd1.Parameters.Add("@p_WT", SqlDbType.Decimal)
            sqlcmd1.Parameters.Add("@p_DETAIL", SqlDbType.VarChar, 255)
            sqlcmd1.Parameters.Add("@p_STATUS", SqlDbType.VarChar, 255)
            sqlcmd1.Parameters.Add("@p_PROBLEM", SqlDbType.VarChar, 255)
            sqlcmd1.Parameters.Add("@p_Causeby", SqlDbType.VarChar, 255)
            sqlcmd1.Parameters.Add("@p_DETAIL_CLOSE_FLAG", SqlDbType.VarChar, 255)
            sqlcmd1.Parameters.Add("@p_DETAIL_CLOSE_DATE", SqlDbType.VarChar, 255)

            sqlcmd1.Parameters.AddWithValue("@p_USERID", LoginUser)

            ' This iterates Rows rather than Select() so that it can test RowState itself. Reading
            ' fields of a Deleted row throws, so such rows are skipped and no procedure call is
            ' made for them.
            For Each dr As DataRow In DataTable1.Rows
                If dr.RowState <> DataRowState.Deleted Then
                    sqlcmd1.Parameters("@p_ITEM").Value = dr("ITEM")
                    sqlcmd1.Parameters("@p_ORDER_SHEET_NO").Value = IIf(dr("ORDER_SHEET_NO").ToString = "", DBNull.Value, dr("ORDER_SHEET_NO"))
                    sqlcmd1.Parameters("@p_JOB_NO").Value = IIf(dr("JOB_NO").ToString = "", DBNull.Value, dr("JOB_NO"))
                    sqlcmd1.Parameters("@p_PACK_NO").Value = IIf(dr("PACK_NO").ToString = "", DBNull.Value, dr("PACK_NO"))
                    sqlcmd1.Parameters("@p_COIL_NO").Value = IIf(dr("COIL_NO").ToString = "", DBNull.Value, dr("COIL_NO"))
                    sqlcmd1.Parameters("@p_MAT_NO").Value = IIf(dr("MAT_NO").ToString = "", DBNull.Value, dr("MAT_NO"))
                    sqlcmd1.Parameters("@p_ORDER_NO").Value = IIf(dr("ORDER_NO").ToString = "", DBNull.Value, dr("ORDER_NO"))
                    sqlcmd1.Parameters("@p_HEAT_NO").Value = IIf(dr("HEAT_NO").ToString = "", DBNull.Value, dr("HEAT_NO"))
                    sqlcmd1.Parameters("@p_MAKER_CODE").Value = IIf(dr("MAKER_CODE").ToString = "", DBNull.Value, dr("MAKER_CODE"))
                    sqlcmd1.Parameters("@p_MAT_CODE").Value = IIf(dr("MAT_CODE").ToString = "", DBNull.Value, dr("MAT_CODE"))
                    sqlcmd1.Parameters("@p_MAT_SPEC").Value = IIf(dr("MAT_SPEC").ToString = "", DBNull.Value, dr("MAT_SPEC"))
                    sqlcmd1.Parameters("@p_SIZE").Value = IIf(dr("SIZE").ToString = "", DBNull.Value, dr("SIZE"))
                    sqlcmd1.Parameters("@p_QTY").Value = IIf(dr("QTY").ToString = "", DBNull.Value, dr("QTY"))
                    sqlcmd1.Parameters("@p_WT").Value = IIf(dr("WT").ToString = "", DBNull.Value, dr("WT"))
                    sqlcmd1.Parameters("@p_DETAIL").Value = IIf(dr("DETAIL").ToString = "", DBNull.Value, dr("DETAIL"))
                    sqlcmd1.Parameters("@p_STATUS").Value = IIf(dr("STATUS").ToString = "", DBNull.Value, dr("STATUS"))
                    sqlcmd1.Parameters("@p_PROBLEM").Value = IIf(dr("PROBLEM").ToString = "", DBNull.Value, dr("PROBLEM"))
                    sqlcmd1.Parameters("@p_Causeby").Value = IIf(dr("CAUSE_BY").ToString = "", DBNull.Value, dr("CAUSE_BY"))
                    ' Any non-empty flag is normalised to "*". For example, "Y" is sent as "*" and
                    ' "" is sent as NULL.
                    sqlcmd1.Parameters("@p_DETAIL_CLOSE_FLAG").Value = IIf(dr("DETAIL_CLOSE_FLAG").ToString = "", DBNull.Value, "*")
                    ' DETAIL_CLOSE_DATE arrives as dd/mm/yyyy text from the load query. It is
                    ' passed through ThDate2DBDate before being sent.
                    sqlcmd1.Parameters("@p_DETAIL_CLOSE_DATE").Value = IIf(dr("DETAIL_CLOSE_DATE").ToString = "", DBNull.Value, ThDate2DBDate(dr("DETAIL_CLOSE_DATE")))

                    sqlcmd1.ExecuteNonQuery()
                End If
            Next

            ' The commit happens after the last item call. If any call throws, control jumps to
            ' Catch without committing. Closing the connection in Finally then discards the
            ' pending transaction, and the function returns its default False.
            trans.Commit()
            ' The textbox is updated only after the commit, so a reload with LoadDetail reads the
            ' number that was actually stored.
            TbxNCPNO.Text = NEW_NCPNO
            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
            Return True

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Enables BtnClose only for a login found in CS_NCP_USER with ENABLE = 'Y'. When no row
    ''' matches, the button is disabled.
    ''' </summary>
    Private Sub CHECK_CLOSE_USER()
        Try
            sqlconn.Open()

            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand


            sqlcmd.CommandText = " select ID FROM CS_NCP_USER WHERE ID = @ID AND ENABLE = 'Y' "
            sqlcmd.Parameters.AddWithValue("@ID", LoginUser)


            Dim sqlrd As SqlDataReader = sqlcmd.ExecuteReader

            If sqlrd.Read Then
                ' When a row is found but its ID text is not exactly LoginUser, neither branch
                ' runs and BtnClose keeps its current state.
                If sqlrd.Item("ID").ToString = LoginUser Then
                    BtnClose.Enabled = True
                End If
            Else
                BtnClose.Enabled = False
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub CSNCP1_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        ' Closing this form turns its menu entry back on in MainMenu1.
        MainMenu1.NavCSNCP1.Enabled = True

    End Sub
End Class
