Imports System.Data.SqlClient
Partial Public Class TALTAFEN07
    Inherits DevExpress.XtraEditors.XtraForm


    Private Sub genSQL()
        Dim sqlconn = New System.Data.SqlClient.SqlConnection
        sqlconn.ConnectionString = GetSqlConnString()
        Dim StrSQL As String = ""

        If TbxMAT_NO.Text <> "" Then

            Dim a As SqlDataAdapter
            Dim ds As DataSet
            ds = New DataSet

            a = New SqlDataAdapter("select count(*) as No " & _
                                  "from cs_mother_coil_TEMP where mat_no = @MAT_NO", sqlconn)
            a.SelectCommand.Parameters.AddWithValue("@MAT_NO", TbxMAT_NO.Text)

            a.Fill(ds, "count")
            If ds.Tables("count").Rows(0).Item("NO").ToString = "" Or ds.Tables("count").Rows(0).Item("NO").ToString = "0" Then


                StrSQL = "insert into CS_MOTHER_COIL_TEMP(MAT_NO,LAST_ITEM,IN_FLAG,IN_TYPE,IN_DATE,IN_NO, " & _
                "ORDER_NO,CONTRACT_NO,LC_NO,COIL_NO,HEAT_NO,MAKER_CODE,WL_DATE,GRADE,VSSL_NAME,CERT_NO,CERT_DATE,UNIT_PRICE_THB,UNIT_PRICE_USD,JIS_NO," & _
                "IMPORT_TYPE,OUT_FLAG,OUT_DATE,MAT_CODE,MAT_SPEC,SIZE,OD,ID,IN_QTY,IN_WT,ST_AREA,REMAIN_QTY,REMAIN_WT," & _
                "P_REMAIN_QTY,P_REMAIN_WT,REWIND_FLAG,CONSIGN_FLAG,REMARK,DO_NO,HRB,WH_CODE,IN_NO2,MAT_DATE,USER_ID,UPDATE_TIME,CANCEL_FLAG,[ACTION],STATUS) " & _
                "values(" & "'" & TbxMAT_NO.Text & "','" & TbxLastItem.Text & "'," & IIf(ChkInFlag.Checked = True, "'" & "*" & "'", "NULL") & _
                ",'" & TbxInType.Text & "'," & IIf(TbxInDate.Text = "", "NULL", "'" & Mid(TbxInDate.Text, 4, 3) & Mid(TbxInDate.Text, 1, 3) & Mid(TbxInDate.Text, 7) & "'") & _
                ",'" & TbxInNo.Text & "','" & TbxOrderNo.Text & "','" & TbxContractNo.Text & "','" & TbxLCNo.Text & _
                "','" & TbxCoilNo.Text & "','" & TbxHeatNo.Text & "','" & TbxMakerCode.Text & "'," & _
                IIf(TbxWLDate.Text = "", "NULL", "'" & Mid(TbxWLDate.Text, 4, 3) & Mid(TbxWLDate.Text, 1, 3) & Mid(TbxWLDate.Text, 7) & "'") & _
                ",'" & TbxGrade.Text & "','" & TbxVesselName.Text & "','" & TbxCertiNo.Text & "'," & _
                IIf(TbxCertiDate.Text = "", "NULL", "'" & Mid(TbxCertiDate.Text, 4, 3) & Mid(TbxCertiDate.Text, 1, 3) & Mid(TbxCertiDate.Text, 7) & "'") & _
                ",'" & TbxUnitPriceTHB.Text & "','" & TbxUnitPriceUSD.Text & "','" & TbxJISNo.Text & "'," & _
                IIf(TbxImportType.Text <> "", Mid(TbxImportType.Text, 1, InStr(TbxImportType.Text, " ")), "NULL") & "," & _
                 IIf(ChkOutFlag.Checked = True, "'" & "*" & "'", "NULL") & "," & _
                 IIf(TbxOutDate.Text = "", "NULL", "'" & Mid(TbxOutDate.Text, 4, 3) & Mid(TbxOutDate.Text, 1, 3) & Mid(TbxOutDate.Text, 7) & "'") & ",'" & TbxMatCode.Text & "','" & TbxMatSpec.Text & _
                "','" & TbxSize.Text & "','" & TbxOD.Text & "','" & TbxID.Text & _
                 "','" & TbxInQty.Text & "','" & TbxOrderWt.Text & "','" & TbxStArea.Text & "','" & TbxRemainQty.Text & "','" & TbxRemainWt.Text & _
                 "','" & TbxPRemainQty.Text & "','" & TbxPRemainWt.Text & "'," & _
                 IIf(ChkRewindFlag.Checked = True, "'" & "*" & "'", "NULL") & "," & _
                 IIf(ChkConsignFlag.Checked = True, "'" & "*" & "'", "NULL") & ",'" & _
                TbxRemark.Text & "','" & TbxDONo.Text & "','" & TbxHRB.Text & "','" & TbxWHCode.Text & "','" & TbxInNo2.Text & "'," & _
                     IIf(TbxMatDate.Text = "", "NULL", "'" & Mid(TbxMatDate.Text, 4, 3) & Mid(TbxMatDate.Text, 1, 3) & Mid(TbxMatDate.Text, 7) & "'") & ",'" & _
                     TbxUserID.Text & "','" & TbxUpdateTime.Text & "'," & _
                     IIf(ChkCancelled.Checked = True, "'" & "*" & "'", "NULL") & _
                     ",'UPDATE','YES'" & ")"

            Else

                StrSQL = "update CS_MOTHER_COIL_TEMP set  " & _
                        " MAT_CODE = '" & TbxMatCode.Text & "',MAT_SPEC = '" & TbxMatSpec.Text & _
                        "', SIZE = '" & TbxSize.Text & "', OD = " & IIf(TbxOD.Text <> "", TbxOD.Text, "NULL") & _
                        ", ID = " & IIf(TbxID.Text <> "", TbxID.Text, "NULL") & _
                             ", IN_QTY = " & TbxInQty.Text & ", ST_AREA = '" & TbxStArea.Text & _
                            "', REMAIN_QTY = " & IIf(TbxRemainQty.Text <> "", TbxRemainQty.Text, "NULL") & _
                             ", REMAIN_WT = " & IIf(TbxRemainWt.Text <> "", TbxRemainWt.Text, "NULL") & _
                             ", IN_WT = " & IIf(TbxOrderWt.Text <> "", TbxOrderWt.Text, "NULL") & _
                             ", P_REMAIN_QTY = " & IIf(TbxPRemainQty.Text <> "", TbxPRemainQty.Text, "NULL") & _
                             ", P_REMAIN_WT= " & IIf(TbxPRemainWt.Text <> "", TbxPRemainWt.Text, "NULL") & _
                            ", REMARK = '" & TbxRemark.Text & _
                            "', DO_NO = '" & TbxDONo.Text & "', HRB = '" & TbxHRB.Text & "', WH_CODE = '" & _
                            TbxWHCode.Text & "', IN_NO2 = '" & TbxInNo2.Text & "', MAT_DATE = " & _
                            IIf(TbxMatDate.Text = "", "NULL", "'" & Mid(TbxMatDate.Text, 4, 3) & Mid(TbxMatDate.Text, 1, 3) & Mid(TbxMatDate.Text, 7) & "'") & _
                            ", OUT_DATE = " & IIf(TbxOutDate.Text = "", "NULL", "'" & Mid(TbxOutDate.Text, 4, 3) & Mid(TbxOutDate.Text, 1, 3) & Mid(TbxOutDate.Text, 7) & "'") & _
                            ", OUT_FLAG = " & IIf(ChkOutFlag.Checked = True, "'" & "*" & "'", "NULL") & _
                            ", REWIND_FLAG = " & IIf(ChkRewindFlag.Checked = True, "'" & "*" & "'", "NULL") & _
                            ", CONSIGN_FLAG = " & IIf(ChkConsignFlag.Checked = True, "'" & "*" & "'", "NULL") & _
                            ",USER_ID = '" & LoginUser & "',UPDATE_TIME= GETDATE()" & _
                            " where MAT_NO ='" & TbxMAT_NO.Text.Trim & "'"


            End If

            txtsql.Text = StrSQL
        Else
            MessageBox.Show("Mat No is Not Null")

        End If

    End Sub

    Private Sub BtnClear_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnClear.Click
        ClearControl()
        btnCancel.Enabled = False
        btnUpDate.Enabled = False
        TbxMAT_NO.Text = ""
        TbxMAT_NO.Focus()

    End Sub

    Private Sub LoadTemp()
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand
            sqlcmd.CommandText = "select * from cs_mother_coil_temp where mat_no = @MAT_NO"
            sqlcmd.Parameters.AddWithValue("@MAT_NO", TbxMAT_NO.Text.Trim)
            Dim sqlreader As SqlDataReader
            sqlreader = sqlcmd.ExecuteReader
            If sqlreader.Read = True Then
                TbxMAT_NO.Text = sqlreader("MAT_NO").ToString
                TbxLastItem.Text = sqlreader("LAST_ITEM").ToString
                ChkInFlag.Checked = IIf(sqlreader("IN_FLAG").ToString = "*", True, False)
                TbxInType.Text = sqlreader("IN_TYPE").ToString
                TbxInDate.Text = sqlreader("IN_DATE").ToString
                TbxInNo.Text = sqlreader("IN_NO").ToString
                TbxOrderNo.Text = sqlreader("ORDER_NO").ToString
                TbxContractNo.Text = sqlreader("CONTRACT_NO").ToString
                TbxLCNo.Text = sqlreader("LC_NO").ToString
                TbxCoilNo.Text = sqlreader("COIL_NO").ToString
                TbxHeatNo.Text = sqlreader("HEAT_NO").ToString
                TbxMakerCode.Text = sqlreader("MAKER_CODE").ToString
                TbxWLDate.Text = sqlreader("WL_DATE").ToString
                TbxGrade.Text = sqlreader("GRADE").ToString
                TbxVesselName.Text = sqlreader("VSSL_NAME").ToString
                TbxCertiNo.Text = sqlreader("CERT_NO").ToString
                TbxCertiDate.Text = sqlreader("CERT_DATE").ToString
                TbxUnitPriceTHB.Text = sqlreader("UNIT_PRICE_THB").ToString
                TbxUnitPriceUSD.Text = sqlreader("UNIT_PRICE_USD").ToString
                TbxJISNo.Text = sqlreader("JIS_NO").ToString
                TbxImportType.Text = sqlreader("IMPORT_TYPE").ToString
                ChkOutFlag.Checked = IIf(sqlreader("OUT_FLAG").ToString = "*", True, False)
                TbxOutDate.Text = sqlreader("OUT_DATE").ToString
                TbxMatSpec.Text = sqlreader("MAT_SPEC").ToString
                TbxMatCode.Text = sqlreader("MAT_CODE").ToString
                TbxSize.Text = sqlreader("SIZE").ToString
                TbxOD.Text = sqlreader("OD").ToString
                TbxID.Text = sqlreader("ID").ToString
                TbxInQty.Text = sqlreader("IN_QTY").ToString
                TbxOrderWt.Text = sqlreader("IN_WT").ToString
                TbxStArea.Text = sqlreader("ST_AREA").ToString

                TbxRemainQty.Text = sqlreader("REMAIN_QTY").ToString
                TbxRemainWt.Text = sqlreader("REMAIN_WT").ToString
                TbxPRemainQty.Text = sqlreader("P_REMAIN_QTY").ToString
                TbxPRemainWt.Text = sqlreader("P_REMAIN_WT").ToString
                ChkRewindFlag.Checked = IIf(sqlreader("REWIND_FLAG").ToString = "*", True, False)
                ChkConsignFlag.Checked = IIf(sqlreader("CONSIGN_FLAG").ToString = "*", True, False)

                TbxRemark.Text = sqlreader("REMARK").ToString
                TbxDONo.Text = sqlreader("DO_NO").ToString
                TbxHRB.Text = sqlreader("HRB").ToString
                TbxWHCode.Text = sqlreader("WH_CODE").ToString
                TbxInNo2.Text = sqlreader("IN_NO2").ToString
                TbxMatDate.Text = If(sqlreader("MAT_DATE").ToString = "", sqlreader("MAT_DATE").ToString, Convert.ToDateTime(sqlreader("MAT_DATE")).ToString("dd/MM/yyyy"))
                TbxUserID.Text = sqlreader("USER_ID").ToString
                TbxUpdateTime.Text = sqlreader("UPDATE_TIME").ToString
                ChkCancelled.Checked = IIf(sqlreader("CANCEL_FLAG").ToString = "*", True, False)
                genSQL()
                TextInit("UPDATE")
            Else
                TextInit("ADD")
                MessageBox.Show("Mat No Not Found")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        LoadTemp()
        SaveData()
    End Sub
End Class
