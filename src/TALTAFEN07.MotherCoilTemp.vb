Imports System.Data.SqlClient
Partial Public Class TALTAFEN07
    Inherits DevExpress.XtraEditors.XtraForm

    ' The values of the statement that genSQL puts in txtsql, taken when genSQL runs; SaveData copies them
    ' onto the command that runs txtsql.Text.
    Private txtsqlParams As New SqlCommand

    ''' <summary>
    ''' Builds an insert or an update for CS_MOTHER_COIL_TEMP, keyed on the material number, and
    ''' puts its text in txtsql. It also rebuilds txtsqlParams to match, so SaveData can run that
    ''' text later with these values. Nothing is written to the database here. It uses a connection
    ''' of its own rather than the form's sqlconn, so LoadTemp can call it while its reader still
    ''' holds sqlconn open.
    ''' </summary>
    Private Sub genSQL()
        Dim sqlconn = New System.Data.SqlClient.SqlConnection
        sqlconn.ConnectionString = GetSqlConnString()
        Dim StrSQL As String = ""

        ' An empty key skips all of this and only shows a message. txtsql and txtsqlParams then
        ' keep whatever the last successful call left in them.
        If TbxMAT_NO.Text <> "" Then

            Dim a As SqlDataAdapter
            Dim ds As DataSet
            ds = New DataSet

            a = New SqlDataAdapter("select count(*) as No " & _
                                  "from cs_mother_coil_TEMP where mat_no = @MAT_NO", sqlconn)
            a.SelectCommand.Parameters.AddWithValue("@MAT_NO", TbxMAT_NO.Text)

            ' Fill opens the closed connection for this query and closes it again afterwards, so
            ' no explicit Open or Close is needed. count(*) returns one row even when nothing
            ' matches, so Rows(0) always exists.
            a.Fill(ds, "count")
            ' Every call adds the whole parameter set again. Clearing first makes the collection
            ' hold only the values read on this call, not those of an earlier record or of the
            ' other branch.
            txtsqlParams.Parameters.Clear()
            ' The values both statements take; each branch adds its own.
            txtsqlParams.Parameters.AddWithValue("@MAT_CODE", TbxMatCode.Text)
            txtsqlParams.Parameters.AddWithValue("@MAT_SPEC", TbxMatSpec.Text)
            txtsqlParams.Parameters.AddWithValue("@SIZE", TbxSize.Text)
            ' A blank box for a numeric-looking column becomes DBNull, so the column gets NULL
            ' rather than an empty string. Plain text boxes such as @MAT_CODE or @REMARK pass an
            ' empty string through unchanged.
            txtsqlParams.Parameters.AddWithValue("@OD", IIf(TbxOD.Text <> "", TbxOD.Text, DBNull.Value))
            txtsqlParams.Parameters.AddWithValue("@ID", IIf(TbxID.Text <> "", TbxID.Text, DBNull.Value))
            txtsqlParams.Parameters.AddWithValue("@IN_QTY", IIf(TbxInQty.Text <> "", TbxInQty.Text, DBNull.Value))
            txtsqlParams.Parameters.AddWithValue("@ST_AREA", TbxStArea.Text)
            txtsqlParams.Parameters.AddWithValue("@REMAIN_QTY", IIf(TbxRemainQty.Text <> "", TbxRemainQty.Text, DBNull.Value))
            txtsqlParams.Parameters.AddWithValue("@REMAIN_WT", IIf(TbxRemainWt.Text <> "", TbxRemainWt.Text, DBNull.Value))
            txtsqlParams.Parameters.AddWithValue("@IN_WT", IIf(TbxOrderWt.Text <> "", TbxOrderWt.Text, DBNull.Value))
            txtsqlParams.Parameters.AddWithValue("@P_REMAIN_QTY", IIf(TbxPRemainQty.Text <> "", TbxPRemainQty.Text, DBNull.Value))
            txtsqlParams.Parameters.AddWithValue("@P_REMAIN_WT", IIf(TbxPRemainWt.Text <> "", TbxPRemainWt.Text, DBNull.Value))
            txtsqlParams.Parameters.AddWithValue("@REMARK", TbxRemark.Text)
            txtsqlParams.Parameters.AddWithValue("@DO_NO", TbxDONo.Text)
            txtsqlParams.Parameters.AddWithValue("@HRB", TbxHRB.Text)
            txtsqlParams.Parameters.AddWithValue("@WH_CODE", TbxWHCode.Text)
            txtsqlParams.Parameters.AddWithValue("@IN_NO2", TbxInNo2.Text)
            ' Date boxes hold day/month/year text. The three Mid pieces swap the first two
            ' three-character groups, so "AB/CD/EFGH" is sent as "CD/AB/EFGH", that is dd/MM/yyyy
            ' becomes MM/dd/yyyy. The groups only line up when day and month have two digits each.
            ' An empty box gives NULL.
            txtsqlParams.Parameters.AddWithValue("@MAT_DATE", IIf(TbxMatDate.Text = "", DBNull.Value, Mid(TbxMatDate.Text, 4, 3) & Mid(TbxMatDate.Text, 1, 3) & Mid(TbxMatDate.Text, 7)))
            txtsqlParams.Parameters.AddWithValue("@OUT_DATE", IIf(TbxOutDate.Text = "", DBNull.Value, Mid(TbxOutDate.Text, 4, 3) & Mid(TbxOutDate.Text, 1, 3) & Mid(TbxOutDate.Text, 7)))
            ' A count of 0 selects the insert. Any other count means the temp row already exists,
            ' so the update is built instead.
            If ds.Tables("count").Rows(0).Item("NO").ToString = "" Or ds.Tables("count").Rows(0).Item("NO").ToString = "0" Then


                ' The check boxes are not parameters. Each is written into the SQL text as the
                ' literal '*' when ticked or NULL when not, so its state is fixed when genSQL
                ' runs, not when SaveData runs. ACTION and STATUS are always the literals 'UPDATE'
                ' and 'YES' in the inserted row.
                StrSQL = "insert into CS_MOTHER_COIL_TEMP(MAT_NO,LAST_ITEM,IN_FLAG,IN_TYPE,IN_DATE,IN_NO, " & _
                "ORDER_NO,CONTRACT_NO,LC_NO,COIL_NO,HEAT_NO,MAKER_CODE,WL_DATE,GRADE,VSSL_NAME,CERT_NO,CERT_DATE,UNIT_PRICE_THB,UNIT_PRICE_USD,JIS_NO," & _
                "IMPORT_TYPE,OUT_FLAG,OUT_DATE,MAT_CODE,MAT_SPEC,SIZE,OD,ID,IN_QTY,IN_WT,ST_AREA,REMAIN_QTY,REMAIN_WT," & _
                "P_REMAIN_QTY,P_REMAIN_WT,REWIND_FLAG,CONSIGN_FLAG,REMARK,DO_NO,HRB,WH_CODE,IN_NO2,MAT_DATE,USER_ID,UPDATE_TIME,CANCEL_FLAG,[ACTION],STATUS) " & _
                "values(@MAT_NO,@LAST_ITEM," & IIf(ChkInFlag.Checked = True, "'" & "*" & "'", "NULL") & _
                ",@IN_TYPE,@IN_DATE,@IN_NO,@ORDER_NO,@CONTRACT_NO,@LC_NO,@COIL_NO,@HEAT_NO,@MAKER_CODE,@WL_DATE" & _
                ",@GRADE,@VSSL_NAME,@CERT_NO,@CERT_DATE,@UNIT_PRICE_THB,@UNIT_PRICE_USD,@JIS_NO,@IMPORT_TYPE," & _
                 IIf(ChkOutFlag.Checked = True, "'" & "*" & "'", "NULL") & _
                 ",@OUT_DATE,@MAT_CODE,@MAT_SPEC,@SIZE,@OD,@ID,@IN_QTY,@IN_WT,@ST_AREA,@REMAIN_QTY,@REMAIN_WT,@P_REMAIN_QTY,@P_REMAIN_WT," & _
                 IIf(ChkRewindFlag.Checked = True, "'" & "*" & "'", "NULL") & "," & _
                 IIf(ChkConsignFlag.Checked = True, "'" & "*" & "'", "NULL") & _
                ",@REMARK,@DO_NO,@HRB,@WH_CODE,@IN_NO2,@MAT_DATE,@USER_ID,@UPDATE_TIME," & _
                     IIf(ChkCancelled.Checked = True, "'" & "*" & "'", "NULL") & _
                     ",'UPDATE','YES'" & ")"
                ' The insert stores the key exactly as typed, untrimmed, which is the same value
                ' the count query searched for.
                txtsqlParams.Parameters.AddWithValue("@MAT_NO", TbxMAT_NO.Text)
                txtsqlParams.Parameters.AddWithValue("@LAST_ITEM", TbxLastItem.Text)
                txtsqlParams.Parameters.AddWithValue("@IN_TYPE", TbxInType.Text)
                txtsqlParams.Parameters.AddWithValue("@IN_DATE", IIf(TbxInDate.Text = "", DBNull.Value, Mid(TbxInDate.Text, 4, 3) & Mid(TbxInDate.Text, 1, 3) & Mid(TbxInDate.Text, 7)))
                txtsqlParams.Parameters.AddWithValue("@IN_NO", TbxInNo.Text)
                txtsqlParams.Parameters.AddWithValue("@ORDER_NO", TbxOrderNo.Text)
                txtsqlParams.Parameters.AddWithValue("@CONTRACT_NO", TbxContractNo.Text)
                txtsqlParams.Parameters.AddWithValue("@LC_NO", TbxLCNo.Text)
                txtsqlParams.Parameters.AddWithValue("@COIL_NO", TbxCoilNo.Text)
                txtsqlParams.Parameters.AddWithValue("@HEAT_NO", TbxHeatNo.Text)
                txtsqlParams.Parameters.AddWithValue("@MAKER_CODE", TbxMakerCode.Text)
                txtsqlParams.Parameters.AddWithValue("@WL_DATE", IIf(TbxWLDate.Text = "", DBNull.Value, Mid(TbxWLDate.Text, 4, 3) & Mid(TbxWLDate.Text, 1, 3) & Mid(TbxWLDate.Text, 7)))
                txtsqlParams.Parameters.AddWithValue("@GRADE", TbxGrade.Text)
                txtsqlParams.Parameters.AddWithValue("@VSSL_NAME", TbxVesselName.Text)
                txtsqlParams.Parameters.AddWithValue("@CERT_NO", TbxCertiNo.Text)
                txtsqlParams.Parameters.AddWithValue("@CERT_DATE", IIf(TbxCertiDate.Text = "", DBNull.Value, Mid(TbxCertiDate.Text, 4, 3) & Mid(TbxCertiDate.Text, 1, 3) & Mid(TbxCertiDate.Text, 7)))
                txtsqlParams.Parameters.AddWithValue("@UNIT_PRICE_THB", IIf(TbxUnitPriceTHB.Text <> "", TbxUnitPriceTHB.Text, DBNull.Value))
                txtsqlParams.Parameters.AddWithValue("@UNIT_PRICE_USD", IIf(TbxUnitPriceUSD.Text <> "", TbxUnitPriceUSD.Text, DBNull.Value))
                txtsqlParams.Parameters.AddWithValue("@JIS_NO", TbxJISNo.Text)
                ' The import type is stored as its code: the text before the first space, or the whole text when there is none.
                txtsqlParams.Parameters.AddWithValue("@IMPORT_TYPE", IIf(TbxImportType.Text <> "", Mid(TbxImportType.Text, 1, InStr(TbxImportType.Text & " ", " ") - 1), DBNull.Value))
                ' In the insert, user and time come from the text boxes, and UPDATE_TIME is NULL
                ' when its box is blank. The update branch uses LoginUser and the server clock
                ' instead.
                txtsqlParams.Parameters.AddWithValue("@USER_ID", TbxUserID.Text)
                txtsqlParams.Parameters.AddWithValue("@UPDATE_TIME", IIf(TbxUpdateTime.Text <> "", TbxUpdateTime.Text, DBNull.Value))

            Else

                ' The update rewrites only the measurement, quantity, remark, location, date and
                ' out columns and three of the flags. The key, the incoming-document columns and
                ' CANCEL_FLAG keep their stored values. UPDATE_TIME comes from GETDATE() on the
                ' server, so it needs no parameter.
                StrSQL = "update CS_MOTHER_COIL_TEMP set  " & _
                        " MAT_CODE = @MAT_CODE,MAT_SPEC = @MAT_SPEC" & _
                        ", SIZE = @SIZE, OD = @OD" & _
                        ", ID = @ID" & _
                             ", IN_QTY = @IN_QTY, ST_AREA = @ST_AREA" & _
                            ", REMAIN_QTY = @REMAIN_QTY" & _
                             ", REMAIN_WT = @REMAIN_WT" & _
                             ", IN_WT = @IN_WT" & _
                             ", P_REMAIN_QTY = @P_REMAIN_QTY" & _
                             ", P_REMAIN_WT= @P_REMAIN_WT" & _
                            ", REMARK = @REMARK" & _
                            ", DO_NO = @DO_NO, HRB = @HRB, WH_CODE = @WH_CODE" & _
                            ", IN_NO2 = @IN_NO2, MAT_DATE = @MAT_DATE" & _
                            ", OUT_DATE = @OUT_DATE" & _
                            ", OUT_FLAG = " & IIf(ChkOutFlag.Checked = True, "'" & "*" & "'", "NULL") & _
                            ", REWIND_FLAG = " & IIf(ChkRewindFlag.Checked = True, "'" & "*" & "'", "NULL") & _
                            ", CONSIGN_FLAG = " & IIf(ChkConsignFlag.Checked = True, "'" & "*" & "'", "NULL") & _
                            ",USER_ID = @USER_ID,UPDATE_TIME= GETDATE()" & _
                            " where MAT_NO = @MAT_NO"
                ' The update records the logged-in user, not the user shown on the form.
                txtsqlParams.Parameters.AddWithValue("@USER_ID", LoginUser)
                ' The where clause matches the trimmed key, while the count that chose this branch
                ' searched for the untrimmed text.
                txtsqlParams.Parameters.AddWithValue("@MAT_NO", TbxMAT_NO.Text.Trim)

            End If

            ' This is the only place txtsql changes, so an empty key leaves the previous statement
            ' in place.
            txtsql.Text = StrSQL
        Else
            MessageBox.Show("Mat No is Not Null")

        End If

    End Sub

    ''' <summary>
    ''' Resets the form for a new key. ClearControl empties the fields, Cancel and Update are
    ''' switched off, and focus returns to the emptied material number box.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnClear.Click
        ClearControl()
        btnCancel.Enabled = False
        btnUpDate.Enabled = False
        TbxMAT_NO.Text = ""
        TbxMAT_NO.Focus()

    End Sub

    ''' <summary>
    ''' Reads the temp row for the trimmed material number on the form's shared sqlconn and copies
    ''' each column into its control. ToString turns NULL columns into empty boxes. On a hit it
    ''' calls genSQL, which now finds the row and builds the update, then colours the editable
    ''' fields through TextInit("UPDATE"). On a miss the form goes to "ADD", a message is shown and
    ''' txtsql is left as it was.
    ''' </summary>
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
                ' Flag columns hold "*" or NULL, and only an exact "*" ticks the box. genSQL and
                ' SaveData write the box back the same way.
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
                ' MAT_DATE is shown as dd/MM/yyyy, the shape genSQL's Mid swap expects. A NULL
                ' value stays empty rather than being converted. The other date columns are shown
                ' with ToString's default format.
                TbxMatDate.Text = If(sqlreader("MAT_DATE").ToString = "", sqlreader("MAT_DATE").ToString, Convert.ToDateTime(sqlreader("MAT_DATE")).ToString("dd/MM/yyyy"))
                TbxUserID.Text = sqlreader("USER_ID").ToString
                TbxUpdateTime.Text = sqlreader("UPDATE_TIME").ToString
                ChkCancelled.Checked = IIf(sqlreader("CANCEL_FLAG").ToString = "*", True, False)
                ' genSQL runs while the reader is still open on sqlconn. Because it opens its own
                ' connection, its count query does not need this one.
                genSQL()
                TextInit("UPDATE")
            Else
                TextInit("ADD")
                MessageBox.Show("Mat No Not Found")
            End If
        Catch ex As Exception
            ' Any failure is only shown in a message. Fields filled before the error keep their
            ' new values.
            MsgBox(ex.Message)
        Finally
            ' Closing sqlconn also closes the reader and leaves the connection closed, so SaveData
            ' can open it again.
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Reloads the temp row into the form, then SaveData writes those values to CS_MOTHER_COIL and
    ''' runs the statement genSQL just rebuilt, in one transaction. The order matters: LoadTemp
    ''' closes sqlconn in its Finally before SaveData opens it. SaveData runs even when LoadTemp
    ''' found no row or failed.
    ''' </summary>
    Private Sub btnCancel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnCancel.Click
        LoadTemp()
        SaveData()
    End Sub
End Class
