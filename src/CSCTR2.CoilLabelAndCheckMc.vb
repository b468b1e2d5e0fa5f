' Handlers for the coil label and check machine steps of the form. Two label buttons run the same
' stored procedure with the order sheet and job numbers. One of them adds a Data Matrix image to
' each row before a non-modal preview; the other previews the plain label modally. The check save
' writes the measured coil values and then, in a separate transaction, every row of
' DTKnifeSetting, and may then reveal later tabs. The thickness editors keep their deviation boxes
' current, and GetCellHintText builds tolerance hints for grid cells from each row's limit
' columns.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports System.IO


Partial Public Class CSCTR2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills the 2D label report's dataset and adds a byte array column "barcode2d". Each row's
    ''' string from Pack2DStr is encoded as a GIF image into that column, so the report can bind the
    ''' picture per row. Any failure, from the query to the encoding, shows its message and no
    ''' preview opens.
    ''' </summary>
    Private Sub BtnPrintCoilLabel2D_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrintCoilLabel2D.Click

        Dim strPack2DStr As String

        Dim barcol As DataColumn
        Dim adpCoilLabel As SqlClient.SqlDataAdapter
        Dim dc As DataMatrix.net.DmtxImageEncoder
        Dim DMsetting As DataMatrix.net.DmtxImageEncoderOptions

        Try
            adpCoilLabel = New SqlClient.SqlDataAdapter
            adpCoilLabel.SelectCommand = sqlconn.CreateCommand
            adpCoilLabel.SelectCommand.CommandType = CommandType.StoredProcedure
            ' CommandTimeout is in seconds, so 6000 allows a long wait for the label query; the
            ' plain label handler keeps the default.
            adpCoilLabel.SelectCommand.CommandTimeout = 6000
            adpCoilLabel.SelectCommand.CommandText = "[COIL_LABEL_SELECT]"
            adpCoilLabel.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            adpCoilLabel.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)

            Dim myRpt As New CSR030D_COIL_LABEL_2D
            ' Fill opens the shared connection and closes it again when it finds it closed, so no
            ' explicit Open is needed here.
            adpCoilLabel.Fill(myRpt.DataSet1)

            dc = New DataMatrix.net.DmtxImageEncoder
            DMsetting = New DataMatrix.net.DmtxImageEncoderOptions
            ' ModuleSize and MarginSize are in pixels per module, so each cell of the symbol is
            ' 2x2 pixels with a 2 module quiet zone.
            DMsetting.ModuleSize = 2
            DMsetting.MarginSize = 2
            DMsetting.ForeColor = Drawing.Color.Black
            DMsetting.BackColor = Drawing.Color.White
            barcol = New DataColumn
            barcol.ColumnName = "barcode2d"
            ' The column must exist before the loop because every row's Item("barcode2d") is
            ' assigned by name.
            barcol.DataType = Type.GetType("System.Byte[]")
            myRpt.DataSet1.Tables(0).Columns.Add(barcol)

            strPack2DStr = ""

            'gen barcode 
            For i As Integer = 0 To myRpt.DataSet1.Tables(0).Rows.Count - 1
                Dim dr As DataRow = myRpt.DataSet1.Tables(0).Rows(i)
                strPack2DStr = Pack2DStr(dr)
                Dim tmpStream As New IO.MemoryStream
                ' An empty packed string is replaced by a single space, so every row still gets an
                ' image. IIf returns Object, which late binding passes on as the string argument.
                Dim result2dbar As Drawing.Bitmap = dc.EncodeImage(IIf(strPack2DStr = "", " ", strPack2DStr), DMsetting)
                ' The bitmap is disposed right after it is saved into the memory stream, so only
                ' the GIF bytes stay alive.
                result2dbar.Save(tmpStream, Drawing.Imaging.ImageFormat.Gif)
                result2dbar.Dispose()
                ' ToArray copies the stream's bytes into the row, so disposing the stream
                ' afterwards does not affect the stored image.
                myRpt.DataSet1.Tables(0).Rows(i).Item("barcode2d") = tmpStream.ToArray()
                tmpStream.Dispose()

            Next
            ' ShowPreview opens a non-modal window, so the handler returns while the preview stays
            ' open.
            myRpt.ShowPreview()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Shows the same COIL_LABEL_SELECT result in the plain label report without barcode images.
    ''' ShowPreviewDialog blocks until the preview is closed.
    ''' </summary>
    Private Sub SimpleButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton1.Click
        Dim adpCoilLabel As SqlClient.SqlDataAdapter
        Dim myRpt As New CSR030D_COIL_LABEL_2
        Try
            adpCoilLabel = New SqlClient.SqlDataAdapter
            adpCoilLabel.SelectCommand = sqlconn.CreateCommand
            adpCoilLabel.SelectCommand.CommandType = CommandType.StoredProcedure
            adpCoilLabel.SelectCommand.CommandText = "[COIL_LABEL_SELECT]"
            adpCoilLabel.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            adpCoilLabel.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)

            adpCoilLabel.Fill(myRpt.DataSet1)

            myRpt.ShowPreviewDialog()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Loads the picture of the chosen pack type from CS_PACK_TYPE. Only the first matching row is
    ''' read. With no match, PictureEdit1 keeps its previous image.
    ''' </summary>
    Private Sub CboPackType_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboPackType.EditValueChanged
        Dim sqlcmd As SqlClient.SqlCommand
        Dim sqldr As SqlClient.SqlDataReader

        Try
            ' The shared connection is opened explicitly for the reader and closed in Finally,
            ' which also releases the reader's hold on it.
            sqlconn.Open()
            sqlcmd = sqlconn.CreateCommand
            sqlcmd.CommandText = " select PACK_TYPE, DETAIL, REMARKS, PICTURE, USER_ID, convert(varchar(30),UPDATE_TIME,113) UPDATE_TIME, CANCEL_FLAG  from CS_PACK_TYPE  where PACK_TYPE = @PACK_TYPE "
            sqlcmd.Parameters.AddWithValue("@PACK_TYPE", CboPackType.Text.Trim)
            sqldr = sqlcmd.ExecuteReader
            If sqldr.Read Then
                ' The PICTURE column value is passed as stored to ImageFromStream to build the
                ' image.
                PictureEdit1.Image = ImageFromStream(sqldr("PICTURE"))
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Only the detail box matching the chosen appearance (OK, SP or NG) is editable. Any other
    ''' value, including Nothing, leaves the read-only states as they were.
    ''' </summary>
    Private Sub RdoCheckAppearance_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RdoCheckAppearance.EditValueChanged
        If RdoCheckAppearance.EditValue = "OK" Then
            TbxCheckOKDetail.Properties.ReadOnly = False
            TbxCheckNGDetail.Properties.ReadOnly = True
            TbxCheckSPDetail.Properties.ReadOnly = True
        ElseIf RdoCheckAppearance.EditValue = "SP" Then
            TbxCheckOKDetail.Properties.ReadOnly = True
            TbxCheckNGDetail.Properties.ReadOnly = True
            TbxCheckSPDetail.Properties.ReadOnly = False
        ElseIf RdoCheckAppearance.EditValue = "NG" Then
            TbxCheckOKDetail.Properties.ReadOnly = True
            TbxCheckNGDetail.Properties.ReadOnly = False
            TbxCheckSPDetail.Properties.ReadOnly = True
        End If
    End Sub

    ''' <summary>
    ''' Runs two independent transactions on the shared connection. The first saves the check
    ''' machine values; the second saves the knife settings. A failure in the first only shows a
    ''' message, and the knife save still runs afterwards. Both steps need ValidatedKnifeSave to
    ''' return True.
    ''' </summary>
    Private Sub BtnChkMCSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnChkMCSave.Click

        If Not ValidatedKnifeSave() Then
            Exit Sub
        End If

        Try
            sqlconn.Open()
            Dim sqlcmd As SqlClient.SqlCommand
            Dim sqltrx As SqlClient.SqlTransaction
            ' Because the command is enlisted in sqltrx, the save is committed only when
            ' CS_CHECK_MC_SAVE completes. If it throws, Commit is skipped and closing the
            ' connection rolls the transaction back.
            sqltrx = sqlconn.BeginTransaction
            sqlcmd = sqlconn.CreateCommand
            sqlcmd.Connection = sqlconn
            sqlcmd.Transaction = sqltrx
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[CS_CHECK_MC_SAVE]"
            sqlcmd.Parameters.AddWithValue("@p_MAT_NO", TbxCheckMatNo.Text.Trim)
            ' Blank numeric fields are sent as DBNull. Otherwise Val reads the editor value, so
            ' text like "1.2mm" gives 1.2 and non-numeric text gives 0.
            sqlcmd.Parameters.AddWithValue("@p_WEIGHT", IIf(TbxCheckWT.Text.Trim = "", DBNull.Value, Val(TbxCheckWT.EditValue)))
            sqlcmd.Parameters.AddWithValue("@p_MAT_SPEC", IIf(TbxCheckSpec.Text.Trim = "", DBNull.Value, TbxCheckSpec.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_T1", IIf(TbxCheckT1.Text.Trim = "", DBNull.Value, Val(TbxCheckT1.EditValue)))
            sqlcmd.Parameters.AddWithValue("@p_T2", IIf(TbxCheckT2.Text.Trim = "", DBNull.Value, Val(TbxCheckT2.EditValue)))
            sqlcmd.Parameters.AddWithValue("@p_T3", IIf(TbxCheckT3.Text.Trim = "", DBNull.Value, Val(TbxCheckT3.EditValue)))
            sqlcmd.Parameters.AddWithValue("@p_WIDTH", IIf(TbxCheckWidth.Text.Trim = "", DBNull.Value, Val(TbxCheckWidth.EditValue)))
            sqlcmd.Parameters.AddWithValue("@p_LENGTH", IIf(TbxCheckLength.Text.Trim = "", DBNull.Value, Val(TbxCheckLength.EditValue)))
            ' The raw appearance value ("OK", "SP" or "NG") is sent; with nothing selected the
            ' parameter is DBNull.
            sqlcmd.Parameters.AddWithValue("@p_APPEARANCE", IIf(RdoCheckAppearance.EditValue Is Nothing, DBNull.Value, RdoCheckAppearance.EditValue))
            sqlcmd.Parameters.AddWithValue("@p_OK_DETAIL", IIf(TbxCheckOKDetail.Text.Trim = "", DBNull.Value, TbxCheckOKDetail.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_SP_DETAIL", IIf(TbxCheckSPDetail.Text.Trim = "", DBNull.Value, TbxCheckSPDetail.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_NG_DETAIL", IIf(TbxCheckNGDetail.Text.Trim = "", DBNull.Value, TbxCheckNGDetail.Text.Trim))
            ' The ROHS flag is stored as "*" when checked and as NULL otherwise.
            sqlcmd.Parameters.AddWithValue("@p_ROHS", IIf(chkROHS.Checked, "*", DBNull.Value))
            sqlcmd.Parameters.AddWithValue("@p_UPPER_LOWER", IIf(CboUpperLower.Text.Trim = "", DBNull.Value, CboUpperLower.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_CHECK_MC_USER_ID", IIf(TbxCheckMCUserID.Text.Trim = "", DBNull.Value, TbxCheckMCUserID.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            sqlcmd.ExecuteNonQuery()
            sqltrx.Commit()
            MsgBox("Check MC Data Save Completed.")
            ' Disabling the button after a successful commit stops the same check data from being
            ' sent a second time.
            BtnChkMCSave.Enabled = False
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        Try
            sqlconn.Open()
            Dim sqlcmd As SqlClient.SqlCommand
            Dim sqltrx As SqlClient.SqlTransaction
            sqltrx = sqlconn.BeginTransaction
            sqlcmd = sqlconn.CreateCommand
            sqlcmd.Connection = sqlconn
            sqlcmd.Transaction = sqltrx
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[CSCTR2_KNIFE_SAVE]"

            'save Knife
            sqlcmd.Parameters.AddWithValue("@p_ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@p_JOB_NO", CboJobNo.Text)
            ' The per-row parameters are declared once and given new values on each loop pass. One
            ' command then executes once per DTKnifeSetting row.
            sqlcmd.Parameters.Add("@p_THICK", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@p_WIDTH", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@p_KNIFE_SIZE", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@p_SIZE_PLUS", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@p_SIZE_MINUS", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@p_CLEARANCE_CENTER", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@p_CLEARANCE_SIDE", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@p_FINGER", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@p_PROCESS", SqlDbType.VarChar)
            sqlcmd.Parameters.Add("@p_KNIFE_SET", SqlDbType.VarChar)
            sqlcmd.Parameters.AddWithValue("@p_KNIFE_USER_ID", LoginUser)
            sqlcmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)

            ' All rows share one transaction. If any row fails, Commit is never reached and none
            ' of the rows are kept.
            For Each dr As DataRow In DTKnifeSetting.Rows
                sqlcmd.Parameters("@p_THICK").Value = dr("THICK")
                sqlcmd.Parameters("@p_WIDTH").Value = dr("WIDTH")
                sqlcmd.Parameters("@p_KNIFE_SIZE").Value = dr("KNIFE_SIZE")
                sqlcmd.Parameters("@p_SIZE_PLUS").Value = dr("SIZE_PLUS")
                sqlcmd.Parameters("@p_SIZE_MINUS").Value = dr("SIZE_MINUS")
                sqlcmd.Parameters("@p_CLEARANCE_CENTER").Value = dr("CLEARANCE_CENTER")
                sqlcmd.Parameters("@p_CLEARANCE_SIDE").Value = dr("CLEARANCE_SIDE")
                sqlcmd.Parameters("@p_FINGER").Value = dr("FINGER")
                sqlcmd.Parameters("@p_PROCESS").Value = dr("PROCESS")
                sqlcmd.Parameters("@p_KNIFE_SET").Value = dr("KNIFE_SET")
                sqlcmd.ExecuteNonQuery()
            Next

            sqltrx.Commit()
            MsgBox("Knife Setting Data Save Completed.")
            ' BtnSave, not BtnChkMCSave, is disabled once the knife rows are committed.
            BtnSave.Enabled = False

            ' For inspection customers the next tabs depend on the job type, compared without
            ' regard to case. "CUT" shows XtraTabPage8 in place of XtraTabPage7; any other type
            ' shows XtraTabPage7 and hides XtraTabPage8. XtraTabPage9 is enabled in both cases.
            If IsInspectionCustomer Then
                If TbxJobType.Text.ToUpper = "CUT" Then
                    XtraTabPage7.PageVisible = False
                    XtraTabPage8.PageVisible = True
                    XtraTabPage8.PageEnabled = True
                    XtraTabPage9.PageEnabled = True
                Else
                    XtraTabPage7.PageVisible = True
                    XtraTabPage7.PageEnabled = True
                    XtraTabPage8.PageVisible = False
                    XtraTabPage9.PageEnabled = True
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub TbxCheckT1_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxCheckT1.EditValueChanged
        If TbxCheckT1.Text <> "" Then
            ' The deviation is the measured value minus the target in tbxChkSizeT, for example
            ' 1.05 - 1.00 = 0.05. Val reads an empty or not yet numeric text as 0.
            tbxChkT1.Text = CDec(Val(TbxCheckT1.Text)) - CDec(Val(tbxChkSizeT.Text))
        End If
    End Sub

    ''' <summary>
    ''' Same deviation as the T1 handler, for the second thickness reading against the same target.
    ''' </summary>
    Private Sub TbxCheckT2_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxCheckT2.EditValueChanged
        If TbxCheckT2.Text <> "" Then
            tbxChkT2.Text = CDec(Val(TbxCheckT2.Text)) - CDec(Val(tbxChkSizeT.Text))
        End If
    End Sub

    ''' <summary>
    ''' Same deviation for the third thickness reading, written to tbxChkT3.
    ''' </summary>
    Private Sub TbxCheckT3_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxCheckT3.EditValueChanged
        If TbxCheckT3.Text <> "" Then
            tbxChkT3.Text = CDec(Val(TbxCheckT3.Text)) - CDec(Val(tbxChkSizeT.Text))
        End If
    End Sub

    ''' <summary>
    ''' Builds hint text for a measured cell from the limit columns of the same row. The W and T
    ''' columns get MIN and MAX, while the B, C and F columns get MAX only. Each entry starts on a
    ''' new line. For example, a W1 cell whose row has MIN 9.9 and MAX 10.1 gives a newline, " MIN:
    ''' 9.9", a newline, " MAX: 10.1". For any other column the result is empty.
    ''' </summary>
    Private Function GetCellHintText( _
                    ByVal view As GridView, _
                    ByVal rowHandle As Integer, _
                    ByVal column As DevExpress.XtraGrid.Columns.GridColumn) _
                    As String
        Dim ToolTip As String = ""
        If column Is colW1 Or column Is colW2 Then
            ' Scanning view.Columns means a limit column that is not in this view adds nothing.
            ' The values come from GetRowCellDisplayText, so they appear formatted as in the grid.
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In view.Columns
                If col Is colLIMIT_WIDTH_MIN Then
                    ' The order of view.Columns decides whether MIN or MAX appears first in the
                    ' hint.
                    ToolTip += String.Format("" & vbNewLine & " {0}: {1}", "MIN", view.GetRowCellDisplayText(rowHandle, col))
                End If
                If col Is colLIMIT_WIDTH_MAX Then
                    ToolTip += String.Format("" & vbNewLine & " {0}: {1}", "MAX", view.GetRowCellDisplayText(rowHandle, col))
                End If
            Next col
        End If
        If column Is colT1 Or column Is colT2 Then
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In view.Columns
                If col Is colLIMIT_THICK_MIN Then
                    ToolTip += String.Format("" & vbNewLine & " {0}: {1}", "MIN", view.GetRowCellDisplayText(rowHandle, col))
                End If
                If col Is colLIMIT_THICK_MAX Then
                    ToolTip += String.Format("" & vbNewLine & " {0}: {1}", "MAX", view.GetRowCellDisplayText(rowHandle, col))
                End If
            Next col
        End If
        If column Is colB1 Or column Is colB2 Then
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In view.Columns
                If col Is colLIMIT_BURR_MAX Then
                    ToolTip += String.Format("" & vbNewLine & " {0}: {1}", "MAX", view.GetRowCellDisplayText(rowHandle, col))
                End If
            Next col
        End If
        If column Is colC1 Or column Is colC2 Then
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In view.Columns
                If col Is colLIMIT_CAMBER_MAX Then
                    ToolTip += String.Format("" & vbNewLine & " {0}: {1}", "MAX", view.GetRowCellDisplayText(rowHandle, col))
                End If
            Next col
        End If
        If column Is colF Then
            For Each col As DevExpress.XtraGrid.Columns.GridColumn In view.Columns
                If col Is colLIMIT_FLATNESS_MAX Then
                    ToolTip += String.Format("" & vbNewLine & " {0}: {1}", "MAX", view.GetRowCellDisplayText(rowHandle, col))
                End If
            Next col
        End If
        ' The caller gets an empty string when no limit column matched, and can use that to show
        ' no hint.
        Return ToolTip
    End Function

#Region "# Designer #"

#End Region
End Class
