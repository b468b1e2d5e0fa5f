' Edits a coil record whose key is typed into TbxMAT_NO. Loading the form sets the connection
' string, points the key box at a lookup over mother-coil and finished-goods numbers, and clears
' the fields. Typing a key or leaving the box either switches the form to ADD mode (blank key) or
' reloads that record. The save button's caption picks the path: UPDATE validates, saves and
' reloads, while ADD needs a Mat Code first. For a new row, InsertData and GenMAT_NO use the
' shared sqlconn, and the delete button flags the row instead of removing it.
Imports System.Data.SqlClient

Partial Public Class TALTAFEN04
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Besides returning the statement, this overwrites TbxMAT_NO.Text with the newly generated
    ''' number, so the form shows the key of the row about to be inserted.
    ''' </summary>
    Private Function InsertData() As String
        Dim SSQL As String = ""
        ' The number is generated before the statement is built, so TbxMatCode and ChkConsignFlag
        ' must already hold their final values. If generation fails, the exception is rethrown.
        TbxMAT_NO.Text = GenMAT_NO()
        ' Each checkbox is stored as '*' when ticked and NULL otherwise. The row is stamped with
        ' the login user and the server time. An empty date or number box is written as NULL, and
        ' every other field as a quoted string, so numbers and dates are converted by the database.
        SSQL = "insert into CS_MOTHER_COIL" & _
                            "(MAT_NO,LAST_ITEM,IN_FLAG,IN_TYPE,IN_DATE,IN_NO,ORDER_NO,CONTRACT_NO," & _
                            "LC_NO,COIL_NO,HEAT_NO,MAKER_CODE,WL_DATE,GRADE,VSSL_NAME,CERT_NO,CERT_DATE," & _
                            "UNIT_PRICE_THB,UNIT_PRICE_USD,JIS_NO,IMPORT_TYPE,OUT_FLAG,OUT_DATE,MAT_CODE," & _
                            "SIZE,OD,ID,IN_QTY,IN_WT,ST_AREA,REMAIN_QTY,REMAIN_WT,P_REMAIN_QTY,P_REMAIN_WT," & _
                            "REWIND_FLAG,CONSIGN_FLAG,REMARK,DO_NO,HRB,WH_CODE,IN_NO2,MAT_DATE,USER_ID,UPDATE_TIME,CANCEL_FLAG)" & _
                        "values('" & EscapeQuotes(TbxMAT_NO.Text) & "','" & EscapeQuotes(TbxLastItem.Text) & "'," & IIf(ChkInFlag.Checked = True, "'*'", "NULL") & ",'" & EscapeQuotes(TbxInType.Text) & "'," & IIf(TbxInDate.Text <> "", "'" & EscapeQuotes(TbxInDate.Text) & "'", "NULL") & ",'" & EscapeQuotes(TbxInNo.Text) & "','" & EscapeQuotes(TbxOrderNo.Text) & "','" & EscapeQuotes(TbxContractNo.Text) & "'," & _
                        "'" & EscapeQuotes(TbxLCNo.Text) & "','" & EscapeQuotes(TbxCoilNo.Text) & "','" & EscapeQuotes(TbxHeatNo.Text) & "','" & EscapeQuotes(TbxMakerCode.Text) & "'," & IIf(TbxWLDate.Text <> "", "'" & EscapeQuotes(TbxWLDate.Text) & "'", "NULL") & ",'" & EscapeQuotes(TbxGrade.Text) & "','" & EscapeQuotes(TbxVesselName.Text) & "','" & EscapeQuotes(TbxCertiNo.Text) & "'," & IIf(TbxCertiDate.Text <> "", "'" & EscapeQuotes(TbxCertiDate.Text) & "'", "NULL") & "," & _
                        "" & IIf(TbxUnitPriceTHB.Text <> "", "'" & EscapeQuotes(TbxUnitPriceTHB.Text) & "'", "NULL") & "," & IIf(TbxUnitPriceUSD.Text <> "", "'" & EscapeQuotes(TbxUnitPriceUSD.Text) & "'", "NULL") & ",'" & EscapeQuotes(TbxJISNo.Text) & "','" & EscapeQuotes(TbxImportType.Text) & "'," & IIf(ChkOutFlag.Checked = True, "'*'", "NULL") & "," & IIf(TbxOutDate.Text <> "", "'" & EscapeQuotes(TbxOutDate.Text) & "'", "NULL") & ",'" & EscapeQuotes(TbxMatCode.Text) & "'," & _
                        "'" & EscapeQuotes(TbxSize.Text) & "'," & IIf(TbxOD.Text <> "", "'" & EscapeQuotes(TbxOD.Text) & "'", "NULL") & "," & IIf(TbxID.Text <> "", "'" & EscapeQuotes(TbxID.Text) & "'", "NULL") & "," & IIf(TbxInQty.Text <> "", "'" & EscapeQuotes(TbxInQty.Text) & "'", "NULL") & "," & IIf(TbxOrderWt.Text <> "", "'" & EscapeQuotes(TbxOrderWt.Text) & "'", "NULL") & ",'" & EscapeQuotes(TbxStArea.Text) & "'," & IIf(TbxRemainQty.Text <> "", "'" & EscapeQuotes(TbxRemainQty.Text) & "'", "NULL") & "," & IIf(TbxRemainWt.Text <> "", "'" & EscapeQuotes(TbxRemainWt.Text) & "'", "NULL") & "," & IIf(TbxPRemainQty.Text <> "", "'" & EscapeQuotes(TbxPRemainQty.Text) & "'", "NULL") & "," & IIf(TbxPRemainWt.Text <> "", "'" & EscapeQuotes(TbxPRemainWt.Text) & "'", "NULL") & "," & _
                        "" & IIf(ChkRewindFlag.Checked = True, "'*'", "NULL") & "," & IIf(ChkConsignFlag.Checked = True, "'*'", "NULL") & ",'" & EscapeQuotes(TbxRemark.Text) & "','" & EscapeQuotes(TbxDONo.Text) & "','" & EscapeQuotes(TbxHRB.Text) & "','" & EscapeQuotes(TbxWHCode.Text) & "','" & EscapeQuotes(TbxInNo2.Text) & "'," & IIf(TbxMatDate.Text <> "", "'" & EscapeQuotes(TbxMatDate.Text) & "'", "NULL") & ",'" & EscapeQuotes(LoginUser) & "',GETDATE()," & _
                        "" & IIf(ChkCancelled.Checked = True, "'*'", "NULL") & ")"

        Return SSQL
    End Function
    ''' <summary>
    ''' Doubles each single quote so the text can sit inside a '...' literal, and turns Nothing into
    ''' an empty string. For example, O'Neil becomes O''Neil.
    ''' </summary>
    Private Shared Function EscapeQuotes(ByVal value As String) As String
        Return If(value, "").Replace("'", "''")
    End Function
    ''' <summary>
    ''' This runs on sqlconn without opening it, so the caller must already have the connection
    ''' open. On any error it rethrows the exception, whose message SaveData shows.
    ''' </summary>
    Private Function GenMAT_NO() As String
        Try
            Dim cmd As New SqlCommand("SEQ_MC_MATNO", sqlconn)
            ' Only the first character of the mat code is sent. For example, "A123" sends "A".
            ' BtnSave_Click refuses ADD while Mat Code is empty.
            cmd.Parameters.AddWithValue("@p_commodity_code", Mid(TbxMatCode.Text, 1, 1))
            ' IIf returns Object, so an unticked box sends DBNull.Value, which the procedure
            ' receives as SQL NULL.
            cmd.Parameters.AddWithValue("@p_consign_flag", IIf(ChkConsignFlag.Checked = True, "*", DBNull.Value))
            cmd.Parameters.AddWithValue("@p_date", DateTime.Now)
            ' A size is required for a varchar output parameter. A returned value longer than 20
            ' characters would not fit.
            cmd.Parameters.Add("@out_seq", SqlDbType.VarChar, 20)
            cmd.Parameters("@out_seq").Direction = ParameterDirection.Output
            cmd.CommandType = CommandType.StoredProcedure
            cmd.ExecuteNonQuery()
            ' If the procedure leaves the output as NULL, DBNull's ToString gives an empty string
            ' instead of throwing.
            Return cmd.Parameters("@out_seq").Value.ToString
        Catch ex As Exception
            Throw
        End Try
    End Function

    Private Sub TALTAFEN04_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
    End Sub

    Private Sub TALTAFEN04_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only the connection string is set here. Each operation opens and closes sqlconn itself.
        sqlconn.ConnectionString = GetSqlConnString()
        ' The lookup unions both tables, so a key may be a mother-coil MAT_NO or a finished-goods
        ' PACK_NO. The derived table must be aliased (tb1) for SQL Server to accept it.
        TbxMAT_NO.InitControl(sqlconn, "MAT_NO", "(SELECT MAT_NO FROM CS_MOTHER_COIL UNION Select PACK_NO FROM CS_FINISH_GOODS)  as tb1")
        ClearControl()

    End Sub

    ''' <summary>
    ''' A blank key puts the form in ADD mode with delete hidden. Otherwise ClearControl runs before
    ''' LoadDetail so no field from the previous record survives. TextInit then gets whatever
    ''' caption BtnSave holds after LoadDetail.
    ''' </summary>
    Private Sub TbxMAT_NO_KeyChange(ByVal key As String) Handles TbxMAT_NO.KeyChange
        If TbxMAT_NO.Text.Trim = "" Then
            BtnSave.Text = "ADD"
            btnDelete.Visible = False
            TextInit("ADD")
        Else
            ClearControl()
            LoadDetail()
            TextInit(BtnSave.Text)
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the key-change handler, so leaving the box resyncs the form even when no key
    ''' change was raised.
    ''' </summary>
    Private Sub TbxMAT_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxMAT_NO.Leave
        If TbxMAT_NO.Text.Trim = "" Then
            BtnSave.Text = "ADD"
            btnDelete.Visible = False
            TextInit("ADD")
        Else
            ClearControl()
            LoadDetail()
            TextInit(BtnSave.Text)
        End If
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        ' The mode is read from the button caption. Any caption other than "UPDATE" takes the add
        ' path.
        If BtnSave.Text = "UPDATE" Then
            If ValidateSave() = True Then
                SaveData()
                ' The record is reloaded after an update, but not after an add.
                LoadDetail()
            End If
        Else
            If TbxMatCode.Text <> "" Then
                SaveData()
            Else
                MsgBox("Please Fill [Mat Code] Before Add.")
            End If

        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        ' The key box is emptied on top of ClearControl, then the form takes the same ADD state as
        ' a blank key.
        TbxMAT_NO.Text = ""
        BtnSave.Text = "ADD"
        btnDelete.Visible = False
        TextInit("ADD")
        TbxMAT_NO.Focus()

    End Sub

    Private Sub btnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDelete.Click
        Dim cmd As SqlCommand
        Dim sql As String
        Try
            ' Opened here and closed in Finally, whether the update succeeds or fails.
            sqlconn.Open()
            ' The table name from Check_Table picks the key column: MAT_NO for CS_MOTHER_COIL,
            ' PACK_NO for any other name. The table name is concatenated into the SQL, while the
            ' key is passed as a parameter.
            Dim TableName As String = Check_Table(TbxMAT_NO.Text.Trim)
            If TableName = "CS_MOTHER_COIL" Then
                ' The row stays in the table. OUT_FLAG gets '*', the same marker InsertData writes
                ' for a ticked out-flag box.
                sql = "update  " + TableName + " set OUT_FLAG = '*' where MAT_NO = @no"
            Else
                sql = "update  " + TableName + " set OUT_FLAG = '*' where PACK_NO = @no"
            End If

            cmd = New SqlCommand(sql, sqlconn)
            cmd.Parameters.AddWithValue("@no", TbxMAT_NO.Text.Trim)
            cmd.ExecuteNonQuery()

            MsgBox("Save Data Completed.")
        Catch ex As Exception
            ' Any failure, including a failure to open the connection, is shown as a message box,
            ' and the connection is still closed.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
End Class
