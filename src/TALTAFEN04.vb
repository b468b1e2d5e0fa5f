' Loads one material record into this form by the number typed in TbxMAT_NO, and clears or checks
' the form's fields. LoadDetail asks Check_Table which table holds the number. A mother coil is
' read from CS_MOTHER_COIL joined to CS_MATERIAL and CS_IMPORT_TYPE; any other result reads
' CS_FINISH_GOODS by PACK_NO. A found row fills the boxes, sets the save button to UPDATE, shows
' delete and calls TextInit("UPDATE"); no row gives ADD, hides delete and calls TextInit("ADD").
' The shared sqlconn is opened at the start and closed in Finally, so it must be closed before
' LoadDetail runs, since SqlConnection.Open throws when the connection is already open.
Imports System.Data.SqlClient
Imports System.Data.OleDb

Partial Public Class TALTAFEN04
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Empties every detail box and unchecks every flag. TbxMAT_NO and TbxLastItem are not touched,
    ''' so the number the user typed stays for the next lookup.
    ''' </summary>
    Private Sub ClearControl()

        ChkInFlag.Checked = False
        TbxInType.Text = ""
        TbxInDate.Text = ""
        TbxInNo.Text = ""

        TbxOrderNo.Text = ""
        TbxContractNo.Text = ""
        TbxLCNo.Text = ""
        TbxCoilNo.Text = ""
        TbxHeatNo.Text = ""
        TbxMakerCode.Text = ""

        TbxWLDate.Text = ""
        TbxGrade.Text = ""
        TbxVesselName.Text = ""
        TbxCertiNo.Text = ""
        TbxCertiDate.Text = ""
        TbxUnitPriceTHB.Text = ""
        TbxUnitPriceUSD.Text = ""
        ' Neither query in LoadDetail fills TbxUnitPriceJPY, so this reset is the only code shown
        ' here that writes it.
        TbxUnitPriceJPY.Text = ""
        TbxJISNo.Text = ""
        TbxImportType.Text = ""

        ChkOutFlag.Checked = False
        TbxOutDate.Text = ""
        TbxMatSpec.Text = ""
        TbxMatCode.Text = ""
        TbxSize.Text = ""
        TbxOD.Text = ""
        TbxID.Text = ""
        TbxInQty.Text = ""
        TbxOrderWt.Text = ""
        TbxStArea.Text = ""
        TbxRemainQty.Text = ""
        TbxRemainWt.Text = ""
        TbxPRemainQty.Text = ""
        TbxPRemainWt.Text = ""
        ChkRewindFlag.Checked = False
        ChkConsignFlag.Checked = False
        TbxRemark.Text = ""
        TbxDONo.Text = ""
        TbxDODate.Text = ""
        TbxHRB.Text = ""
        TbxWHCode.Text = ""
        TbxInNo2.Text = ""
        TbxMatDate.Text = ""
        TbxUserID.Text = ""
        TbxUpdateTime.Text = ""
        ChkCancelled.Checked = False
    End Sub

    ''' <summary>
    ''' Fills the form from whichever table Check_Table names. It reads only the first returned row.
    ''' It does not clear the form first, so any box a branch does not write keeps its earlier
    ''' value.
    ''' </summary>
    Private Sub LoadDetail()
        Dim SqlStr As String
        Dim sqlcmd As SqlCommand
        Dim dr As SqlDataReader
        Dim dr2 As SqlDataReader

        Try
            sqlconn.Open()
            sqlcmd = sqlconn.CreateCommand

            ' Only the exact string "CS_MOTHER_COIL" selects the coil query. Any other result,
            ' including an empty string, falls to the finished-goods lookup.
            SqlStr = Check_Table(TbxMAT_NO.Text.Trim)

            If SqlStr = "CS_MOTHER_COIL" Then
                ' The *= joins are outer joins, so a coil with no matching material or import type
                ' is still returned, with MAT_SPEC or IMPORT_DESC as NULL. STR(IMPORT_TYPE,1)
                ' gives one character, so type 3 becomes "3 - " followed by the description, and a
                ' two-digit type comes out as "*". DO_DATE is looked up in CS_DO or CS_INTERNAL_DO
                ' depending on whether DO_NO's first letter equals the SYMBOL1 configured for
                ' DO_DONO or IDO_DONO; otherwise it is NULL. Style 103 formats dates as
                ' dd/mm/yyyy, and style 113 adds the time.
                sqlcmd.CommandText = _
                    " SELECT MC.MAT_NO, MC.LAST_ITEM  " & _
                    "     , MC.IN_FLAG, MC.IN_TYPE, CONVERT(VARCHAR(10),MC.IN_DATE,103) IN_DATE  " & _
                    "     , MC.IN_NO, MC.ORDER_NO, MC.CONTRACT_NO  " & _
                    "     , MC.LC_NO, MC.COIL_NO, MC.HEAT_NO  " & _
                    "     , MC.MAKER_CODE, CONVERT(VARCHAR(10),MC.WL_DATE,103) WL_DATE, MC.GRADE  " & _
                    "     , MC.VSSL_NAME  " & _
                    "     , MC.CERT_NO, CONVERT(VARCHAR(10),MC.CERT_DATE,103) CERT_DATE  " & _
                    "     , MC.UNIT_PRICE_THB, MC.UNIT_PRICE_USD  " & _
                    "     , MC.JIS_NO, STR(MC.IMPORT_TYPE,1)+' - '+IT.IMPORT_DESC IMPORT_TYPE  " & _
                    "     , MC.OUT_FLAG, CONVERT(VARCHAR(10),MC.OUT_DATE,103) OUT_DATE  " & _
                    "     , MC.MAT_CODE, M.MAT_SPEC, MC.SIZE  " & _
                    "     , MC.OD, MC.ID  " & _
                    "     , MC.IN_QTY, MC.IN_WT, MC.ST_AREA  " & _
                    "     , MC.REMAIN_QTY, MC.REMAIN_WT  " & _
                    "     , MC.P_REMAIN_QTY, MC.P_REMAIN_WT, MC.REWIND_FLAG  " & _
                    "     , MC.CONSIGN_FLAG, MC.REMARK  " & _
                    "     , MC.DO_NO  " & _
                    "     ,  CASE SUBSTRING(MC.DO_NO,1,1)  " & _
                    "     WHEN (SELECT SYMBOL1 FROM CS_SEQUENCE_CONFIG WHERE SEQUENCE_NAME='DO_DONO')  " & _
                    "     THEN (SELECT CONVERT(VARCHAR(10),DO_DATE,103) FROM CS_DO WHERE DO_NO=MC.DO_NO)  " & _
                    "     WHEN (SELECT SYMBOL1 FROM CS_SEQUENCE_CONFIG WHERE SEQUENCE_NAME='IDO_DONO')  " & _
                    "     THEN (SELECT CONVERT(VARCHAR(10),DO_DATE,103) FROM CS_INTERNAL_DO WHERE DO_NO=MC.DO_NO)  " & _
                    "     ELSE NULL  " & _
                    "     END DO_DATE  " & _
                    "     , MC.HRB  " & _
                    "     , MC.WH_CODE, MC.IN_NO2, CONVERT(VARCHAR(10),MC.MAT_DATE,103) MAT_DATE  " & _
                    "     , MC.USER_ID, CONVERT(VARCHAR(30),MC.UPDATE_TIME,113) UPDATE_TIME  " & _
                    "     , MC.CANCEL_FLAG  " & _
                    " FROM CS_MOTHER_COIL MC, CS_MATERIAL M, CS_IMPORT_TYPE IT  " & _
                    " WHERE MC.MAT_CODE *= M.MAT_CODE  " & _
                    " AND MC.IMPORT_TYPE *= IT.IMPORT_TYPE  " & _
                    " AND MC.MAT_NO = @MAT_NO "
                ' The number goes in as a parameter rather than as SQL text. It is trimmed the
                ' same way as the value passed to Check_Table.
                sqlcmd.Parameters.AddWithValue("@MAT_NO", TbxMAT_NO.Text.Trim)
                dr = sqlcmd.ExecuteReader

                If dr.Read Then
                    ' Replaces the typed text with the key exactly as it is stored.
                    TbxMAT_NO.Text = dr("MAT_NO").ToString
                    TbxLastItem.Text = dr("LAST_ITEM").ToString
                    ' Flags are stored as "*". Any other value, including NULL, which ToString
                    ' turns into "", leaves the box unchecked.
                    ChkInFlag.Checked = IIf(dr("IN_FLAG").ToString = "*", True, False)
                    TbxInType.Text = dr("IN_TYPE").ToString
                    TbxInDate.Text = dr("IN_DATE").ToString
                    TbxInNo.Text = dr("IN_NO").ToString

                    TbxOrderNo.Text = dr("ORDER_NO").ToString
                    TbxContractNo.Text = dr("CONTRACT_NO").ToString
                    TbxLCNo.Text = dr("LC_NO").ToString
                    TbxCoilNo.Text = dr("COIL_NO").ToString
                    TbxHeatNo.Text = dr("HEAT_NO").ToString
                    TbxMakerCode.Text = dr("MAKER_CODE").ToString

                    TbxWLDate.Text = dr("WL_DATE").ToString
                    TbxGrade.Text = dr("GRADE").ToString
                    TbxVesselName.Text = dr("VSSL_NAME").ToString
                    TbxCertiNo.Text = dr("CERT_NO").ToString
                    TbxCertiDate.Text = dr("CERT_DATE").ToString
                    TbxUnitPriceTHB.Text = dr("UNIT_PRICE_THB").ToString
                    TbxUnitPriceUSD.Text = dr("UNIT_PRICE_USD").ToString
                    TbxJISNo.Text = dr("JIS_NO").ToString
                    TbxImportType.Text = dr("IMPORT_TYPE").ToString

                    ChkOutFlag.Checked = IIf(dr("OUT_FLAG").ToString = "*", True, False)
                    TbxOutDate.Text = dr("OUT_DATE").ToString
                    TbxMatSpec.Text = dr("MAT_SPEC").ToString
                    TbxMatCode.Text = dr("MAT_CODE").ToString
                    TbxSize.Text = dr("SIZE").ToString
                    TbxOD.Text = dr("OD").ToString
                    TbxID.Text = dr("ID").ToString
                    TbxInQty.Text = dr("IN_QTY").ToString
                    ' The incoming weight IN_WT is shown in the box named TbxOrderWt.
                    TbxOrderWt.Text = dr("IN_WT").ToString

                    TbxStArea.Text = dr("ST_AREA").ToString
                    TbxRemainQty.Text = dr("REMAIN_QTY").ToString
                    TbxRemainWt.Text = dr("REMAIN_WT").ToString
                    TbxPRemainQty.Text = dr("P_REMAIN_QTY").ToString
                    TbxPRemainWt.Text = dr("P_REMAIN_WT").ToString
                    ChkRewindFlag.Checked = IIf(dr("REWIND_FLAG").ToString = "*", True, False)
                    ChkConsignFlag.Checked = IIf(dr("CONSIGN_FLAG").ToString = "*", True, False)
                    TbxRemark.Text = dr("REMARK").ToString

                    TbxDONo.Text = dr("DO_NO").ToString
                    TbxDODate.Text = dr("DO_DATE").ToString
                    TbxHRB.Text = dr("HRB").ToString

                    TbxWHCode.Text = dr("WH_CODE").ToString
                    TbxInNo2.Text = dr("IN_NO2").ToString
                    TbxMatDate.Text = dr("MAT_DATE").ToString

                    TbxUserID.Text = dr("USER_ID").ToString
                    TbxUpdateTime.Text = dr("UPDATE_TIME").ToString
                    ChkCancelled.Checked = IIf(dr("CANCEL_FLAG").ToString = "*", True, False)

                    ' TextInit receives the same word that is written on the save button, so the
                    ' button text and the field state stay in step.
                    BtnSave.Text = "UPDATE"
                    btnDelete.Visible = True
                    Call TextInit("UPDATE")

                Else
                    ' A missing coil does not empty the other boxes here; ClearControl is the step
                    ' that does that.
                    BtnSave.Text = "ADD"
                    btnDelete.Visible = False
                    Call TextInit("ADD")
                End If

            Else
                ' SELECT * means the column names read below must exist in CS_FINISH_GOODS, or
                ' indexing dr2 throws and the Catch takes over.
                sqlcmd.CommandText = "SELECT * FROM CS_FINISH_GOODS WHERE  PACK_NO = @PACK_NO"
                sqlcmd.Parameters.AddWithValue("@PACK_NO", TbxMAT_NO.Text.Trim)
                dr2 = sqlcmd.ExecuteReader

                If dr2.Read Then
                    TbxMAT_NO.Text = dr2("PACK_NO").ToString
                    ChkInFlag.Checked = IIf(dr2("IN_FLAG").ToString = "*", True, False)
                    TbxInType.Text = dr2("IN_TYPE").ToString
                    ' Convert.ToDateTime throws on a NULL value. A pack with no IN_DATE or
                    ' UPDATE_TIME therefore ends in the Catch, with the later fields unfilled
                    ' and the mode not switched. A NULL OUT_DATE shows as an empty box.
                    TbxInDate.Text = Convert.ToDateTime(dr2("IN_DATE")).ToString("dd/MM/yyyy")
                    TbxInNo.Text = dr2("IN_NO").ToString
                    TbxOrderNo.Text = dr2("ORDER_NO").ToString
                    TbxContractNo.Text = dr2("CONTRACT_NO").ToString
                    ' This branch fills fewer boxes than the coil branch. LC, heat, maker, prices,
                    ' DO, HRB and similar boxes keep whatever they held before.
                    TbxCoilNo.Text = dr2("COIL_NO").ToString

                    TbxGrade.Text = dr2("GRADE").ToString
                    ChkOutFlag.Checked = IIf(dr2("OUT_FLAG").ToString = "*", True, False)
                    If IsDBNull(dr2("OUT_DATE")) Then
                        TbxOutDate.Text = ""
                    Else
                        TbxOutDate.Text = Convert.ToDateTime(dr2("OUT_DATE")).ToString("dd/MM/yyyy")
                    End If
                    TbxMatCode.Text = dr2("MAT_CODE").ToString
                    TbxSize.Text = dr2("SIZE").ToString
                    TbxOD.Text = dr2("OD").ToString
                    TbxID.Text = dr2("ID").ToString
                    TbxInQty.Text = dr2("IN_QTY").ToString
                    TbxStArea.Text = dr2("ST_AREA").ToString
                    TbxRemainQty.Text = dr2("REMAIN_QTY").ToString
                    TbxRemainWt.Text = dr2("REMAIN_WT").ToString
                    TbxPRemainQty.Text = dr2("P_REMAIN_QTY").ToString
                    TbxPRemainWt.Text = dr2("P_REMAIN_WT").ToString
                    ChkConsignFlag.Checked = IIf(dr2("CONSIGN_FLAG").ToString = "*", True, False)
                    TbxRemark.Text = dr2("REMARK").ToString
                    TbxWHCode.Text = dr2("WH_CODE").ToString
                    TbxUserID.Text = dr2("USER_ID").ToString
                    ' The finished-goods UPDATE_TIME is shown as a date only, while the coil
                    ' branch shows style 113 with the time.
                    TbxUpdateTime.Text = Convert.ToDateTime(dr2("UPDATE_TIME")).ToString("dd/MM/yyyy")
                    ChkCancelled.Checked = IIf(dr2("CANCEL_FLAG").ToString = "*", True, False)

                    BtnSave.Text = "UPDATE"
                    btnDelete.Visible = True
                    Call TextInit("UPDATE")

                Else
                    ' Only the new-pack path pre-fills the user from LoginUser and the time from
                    ' the local clock, as a 24-hour dd/MM/yyyy HH:mm:ss string. The coil ADD path
                    ' leaves both boxes unchanged.
                    TbxUserID.Text = LoginUser
                    TbxUpdateTime.Text = Date.Now.ToString("dd/MM/yyyy HH:mm:ss")
                    BtnSave.Text = "ADD"
                    btnDelete.Visible = False
                    Call TextInit("ADD")

                End If

            End If

        Catch ex As Exception
            ' Any failure, whether from Open, either query or a date conversion, ends here as a
            ' message. The boxes filled before the failure keep their new values, and the button
            ' mode is not changed.
            MsgBox(ex.Message)
        Finally
            ' Runs on success and on error alike. Closing the connection also ends any reader left
            ' open by either branch.
            sqlconn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Returns False and focuses TbxMAT_NO only when the text is exactly empty. There is no Trim
    ''' here, unlike in LoadDetail, so a box holding only spaces passes.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If TbxMAT_NO.Text = "" Then
            MsgBox("Please Fill [MC Code] Before Save.")
            TbxMAT_NO.Focus()
            Return False
        End If

        Return True
    End Function

End Class
