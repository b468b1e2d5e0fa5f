Imports System.Data.SqlClient
Partial Public Class PF005
    Inherits System.Windows.Forms.Form

    '===============================================================================
    ' SUB: LoadDetail
    ' DESC: โหลดรายละเอียดเข้าจอ
    '===============================================================================
    Private Sub LoadDetail()
        CheckLevel()
        If Not TbxPACK_NO.Enabled Then Exit Sub

        Dim _RecFound As Boolean = False

        ' The reader is never closed on its own; closing the connection in Finally also closes the
        ' reader.
        Try

            ' เปิด Connection
            sqlconn.Open()

            ' สร้าง SQL Command
            Dim cmd As SqlCommand = sqlconn.CreateCommand

            ' กำหนดคำสั่ง SQL
            cmd.CommandText = " SELECT " & _
                              "FG.PACK_NO  " & _
                              ", FG.GRADE" & _
                              ", FG.MAT_NO  " & _
                              ", FG.ORDER_NO" & _
                              ", FG.CONTRACT_NO" & _
                              ", CONVERT(VARCHAR(10),FG.DUE_DATE,103) DUE_DATE  " & _
                              ", FG.COIL_NO" & _
                              ", FG.IN_MC" & _
                              ", FG.PART_CODE  " & _
                              ", FG.CUST_CODE" & _
                              ", FG.SKID_SIZE" & _
                              ", CONVERT(VARCHAR(10),FG.IN_DATE,103) IN_DATE  " & _
                              ", FG.IN_NO" & _
                              ", FG.IN_TYPE" & _
                              ", FG.IN_FLAG  " & _
                              ", FG.MAT_CODE" & _
                              ", M.MAT_SPEC" & _
                              ", FG.SIZE  " & _
                              ", FG.OD" & _
                              ", FG.ID  " & _
                              ", FG.IN_QTY" & _
                              ", FG.IN_WT" & _
                              ", FG.ST_AREA" & _
                              ", FG.OLD_ST_AREA" & _
                              ", (SELECT PROCESS_NO FROM CS_CLAIM C WHERE C.OLD_PACK=FG.PACK_NO AND C.CANCEL_FLAG IS NULL) CLAIM_NO   " & _
                              ", FG.OUT_QTY" & _
                              ", FG.OUT_WT  " & _
                              ", FG.REMAIN_QTY" & _
                              ", FG.REMAIN_WT" & _
                              ", CONVERT(VARCHAR(10),FG.OUT_DATE,103) OUT_DATE  " & _
                              ", FG.OUT_NO" & _
                              ", FG.OUT_FLAG" & _
                              ", FG.OUT_MC  " & _
                              ", FG.OUT_TYPE" & _
                              ", FG.CONSIGN_FLAG  " & _
                              ", FG.REMARK  " & _
                              ", FG.CHGSPEC_FLAG" & _
                              ", FG.SPLIT_FLAG  " & _
                              ", FG.NEW_MAT" & _
                              ", FG.NEW_SPEC" & _
                              ", FG.NEW_SIZE  " & _
                              ", FG.WH_CODE  " & _
                              ", FG.USER_ID" & _
                              ", CONVERT(VARCHAR(30),FG.UPDATE_TIME,113) UPDATE_TIME  " & _
                              ", FG.CANCEL_FLAG  " & _
                              ", FG.ORDER_SHEET_NO" & _
                              ", FG.JOB_NO" & _
                              ", N.NCP_NO, PM.OD ACTUAL_OD " & _
                              " FROM CS_FINISH_GOODS FG LEFT JOIN CS_NCP_ITEM N ON FG.PACK_NO = N.PACK_NO" & _
                              " LEFT JOIN CS_MATERIAL M ON FG.MAT_CODE = M.MAT_CODE " & _
                              "         " & vbTab & vbTab & "LEFT JOIN (SELECT PACK_NO, MAX(OD) OD FROM CS_PLANNING_MESUREMENT GROUP BY PACK_NO) PM ON FG.PACK_NO = PM.PACK_NO " & _
                              " WHERE FG.PACK_NO = @PACK_NO "

            ' กำหนดค่า Parameter
            cmd.Parameters.AddWithValue("@PACK_NO", TbxPACK_NO.Text.Trim)

            ' รัน SQL Command
            Dim reader As SqlDataReader = cmd.ExecuteReader

            ' ถ้าพบ record ที่ต้องการ
            If reader.Read Then

                ' แสดงค่าที่ได้จาก recordset ลงบนจอ
                TbxPACK_NO.Text = reader("PACK_NO").ToString
                ' TbxPACK_NO has just been rewritten with the stored value, so it no longer holds
                ' what was typed.
                TbxGrade.Text = reader("GRADE").ToString
                TbxRootMatNo.Text = reader("MAT_NO").ToString
                TbxOrderNo.Text = reader("ORDER_NO").ToString
                TbxContractNo.Text = reader("CONTRACT_NO").ToString
                ' Dates come back as text already formatted by style 103 (day/month/year). The
                ' boxes hold strings, not dates, and an empty date gives an empty box.
                TbxDueDate.Text = reader("DUE_DATE").ToString
                TbxCoilNo.Text = reader("COIL_NO").ToString
                TbxInMC.Text = reader("IN_MC").ToString
                TbxPartCode.Text = reader("PART_CODE").ToString
                TbxCustCode.Text = reader("CUST_CODE").ToString
                TbxSkidSize.Text = reader("SKID_SIZE").ToString
                TbxInDate.Text = reader("IN_DATE").ToString
                TbxInNo.Text = reader("IN_NO").ToString
                TbxInType.Text = reader("IN_TYPE").ToString
                ' Flag columns hold "*" when set. Any other value, including NULL (which ToString
                ' turns into ""), leaves the box unchecked.
                ChkInFlag.Checked = IIf(reader("IN_FLAG").ToString = "*", True, False)
                TbxOrderSheetNo.Text = reader("ORDER_SHEET_NO").ToString
                TbxJobNo.Text = reader("JOB_NO").ToString
                ' The NCP join can give more than one row for a pack. Only the first row read is
                ' shown, and the query sets no order for it.
                tbxNCPNo.Text = reader("NCP_NO").ToString
                TbxMatCode.Text = reader("MAT_CODE").ToString
                TbxMatSpec.Text = reader("MAT_SPEC").ToString
                TbxSize.Text = reader("SIZE").ToString
                TbxOD.Text = reader("OD").ToString
                ' ACTUAL_OD is the largest OD measured for this pack in CS_PLANNING_MESUREMENT. It
                ' is empty when the pack has no measurement.
                tbxActualOD.Text = reader("ACTUAL_OD").ToString
                TbxID.Text = reader("ID").ToString
                TbxInQty.Text = reader("IN_QTY").ToString
                TbxInWt.Text = reader("IN_WT").ToString
                TbxStArea.Text = reader("ST_AREA").ToString
                TbxOutQty.Text = reader("OUT_QTY").ToString
                TbxOutWt.Text = reader("OUT_WT").ToString
                TbxRamainQty.Text = reader("REMAIN_QTY").ToString
                TbxRemainWt.Text = reader("REMAIN_WT").ToString
                TbxOutDate.Text = reader("OUT_DATE").ToString
                TbxOutNo.Text = reader("OUT_NO").ToString
                ChkOutFlag.Checked = IIf(reader("OUT_FLAG").ToString = "*", True, False)
                TbxOutMC.Text = reader("OUT_MC").ToString
                TbxOutType.Text = reader("OUT_TYPE").ToString
                ChkConsignFlag.Checked = IIf(reader("CONSIGN_FLAG").ToString = "*", True, False)
                TbxRemark.Text = reader("REMARK").ToString
                ChkChangeSpec.Checked = IIf(reader("CHGSPEC_FLAG").ToString = "*", True, False)
                ChkSplitFlag.Checked = IIf(reader("SPLIT_FLAG").ToString = "*", True, False)
                TbxNewMat.Text = reader("NEW_MAT").ToString
                TbxNewSpec.Text = reader("NEW_SPEC").ToString
                TbxNewSize.Text = reader("NEW_SIZE").ToString
                TbxWhCode.Text = reader("WH_CODE").ToString
                ' CLAIM_NO comes from a scalar subquery over the pack's claims whose CANCEL_FLAG
                ' is NULL. If more than one such claim exists, SQL Server raises an error and the
                ' message below is shown instead.
                TbxClaimNo.Text = reader("CLAIM_NO").ToString
                TbxUserID.Text = reader("USER_ID").ToString
                ' Style 113 gives day, month name, year and time down to milliseconds, as text.
                TbxUpdateTime.Text = reader("UPDATE_TIME").ToString
                ChkCancelled.Checked = IIf(reader("CANCEL_FLAG").ToString = "*", True, False)


                ' สามารถ SAVE ได้
                BtnSave.Enabled = True

                _RecFound = True

            Else    ' ไม่พบ Record ที่ต้องการ

                ' ห้าม save
                BtnSave.Enabled = False

                ' Set flag ว่า ไม่เจอ record
                _RecFound = False

            End If

        Catch ex As Exception
            ' An error here only shows its message. Boxes already filled keep their values, and
            ' BtnSave keeps whatever state it had before.
            MsgBox(ex.Message)
        Finally
            ' ปิด connection
            sqlconn.Close()
        End Try

        If _RecFound Then CheckLevel()

    End Sub

    '===============================================================================
    ' SUB: LoadCoilDetail
    ' DESC: โหลดรายละเอียด Coil Detail
    '===============================================================================
    Private Sub LoadCoilDetail()
        If Not TbxPACK_NO.Enabled Then Exit Sub

        ' Fill adds to the rows already in DataTable_CoilDetail, so that table must be emptied
        ' first. DataSet1.Clear does this only while the table belongs to DataSet1.
        Try

            ' เปิด connection
            sqlconn.Open()

            ' สร้าง  adapter
            Dim adapter As New SqlDataAdapter

            ' สร้าง command สำหรับ select ข้อมูลจาก database และ กำหนดให้ adapter
            adapter.SelectCommand = sqlconn.CreateCommand

            ' กำหนดคำสั่ง SQL (recordset ข้อมูล) ให้ Command  (โดยสั่ง set Data ให้ ดาต้าเซ็ต)
            adapter.SelectCommand.CommandText = " SELECT C.COIL_NO,C.PACK_NO,C.MAT_CODE,C.PART_CODE,C.SIZE,C.QTY,C.WT," & _
                                                "C.COIL_REMARK,C.USER_ID,convert(varchar(10),C.UPDATE_TIME,103) UPDATE_TIME " & _
                                                " FROM CS_FINISH_GOODS FG, CS_COIL_DETAIL C " & _
                                                " WHERE FG.PACK_NO = C.PACK_NO " & _
                                                " AND FG.PACK_NO = @PACK_NO "

            ' กำหนดค่าให้ parameter
            adapter.SelectCommand.Parameters.AddWithValue("@PACK_NO", TbxPACK_NO.Text.Trim)

            ' เคลียร์ Data Table ให้ สามารถเอาข้อมูลใหม่ ลงใน DataTable
            DataSet1.Clear()

            ' เอาค่าจาก Command ไปใส่  DataTable (ถ้ามี DataTable นี้อยู่แล้ว จะทำให้โดยอัตโนมัติ)
            adapter.Fill(DataTable_CoilDetail)

        Catch ex As Exception
            ' If Fill fails, the coil table has already been cleared and stays empty.
            MsgBox(ex.Message)
        Finally
            ' ปิด connection
            sqlconn.Close()
        End Try

    End Sub

    '==============================================================================
    ' FUNCTION: ValidateSave
    ' DESC:     ตรวจสอบความพร้อมของข้อมูล และความถูกต้องก่อนการบันทึก
    '==============================================================================
    Private Function ValidateSave() As Boolean

        '-- ถ้าไม่ใส่ PACK NO ให้แจ้งเตือน
        If TbxPACK_NO.Text = "" Then
            ' Only the pack number is required. Every other field may be blank and is sent as
            ' NULL.
            MsgBox("Please Fill [Pack No.] Before Save.")
            TbxPACK_NO.Focus()
            Return False
        End If

        '-- ถ้าผ่านการ Check ให้ผ่าน คืนค่า TRUE
        Return True

    End Function

    '==============================================================================
    ' FUNCTION: SaveData
    ' DESC:     คำสั่งนี้ใช้ ใน SUB ย่อยของคำสั่ง Save    
    '==============================================================================
    Private Sub SaveData()

        Try

            ' เปิดการเชื่อมต่อฐานข้อมูล
            sqlconn.Open()

            ' Command From Connection เพื่อ create execute stored procedure
            Dim cmd As SqlCommand = sqlconn.CreateCommand

            ' กำหนดประเภทข้อมูลของ command เป็น "ทำงานผ่าน Proc" ด้วย property commandtype in sqlcommand
            cmd.CommandType = CommandType.StoredProcedure

            ' set text of command เป็น ชื่อ procedure
            cmd.CommandText = "[PF005_PROC001]"

            ' add parameter ของ proc  คั่นด้วย ,  (parameter ต้องอยู่ในลำดับเดียวกัน มิเช่นนั้น error)
            cmd.Parameters.AddWithValue("@p_PACK_NO", TbxPACK_NO.Text.Trim)
            ' For a stored procedure call, SqlClient binds parameters by name, so each name must
            ' match the procedure's declaration. Blank or whitespace-only entries are sent as
            ' DBNull, so the procedure receives NULL rather than an empty string.
            cmd.Parameters.AddWithValue("@p_ORDER_NO", IIf(TbxOrderNo.Text.Trim = "", System.DBNull.Value, TbxOrderNo.Text.Trim))
            cmd.Parameters.AddWithValue("@p_CONTRACT_NO", IIf(TbxContractNo.Text.Trim = "", System.DBNull.Value, TbxContractNo.Text.Trim))
            ' The remark is tested after trimming but sent untrimmed, so a non-blank remark keeps
            ' its leading and trailing spaces.
            cmd.Parameters.AddWithValue("@p_REMARK", IIf(TbxRemark.Text.Trim = "", System.DBNull.Value, TbxRemark.Text))
            cmd.Parameters.AddWithValue("@p_CUST_CODE", IIf(TbxCustCode.Text.Trim = "", System.DBNull.Value, TbxCustCode.Text.Trim))
            cmd.Parameters.AddWithValue("@p_PART_CODE", IIf(TbxPartCode.Text.Trim = "", System.DBNull.Value, TbxPartCode.Text.Trim))
            cmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)

            ' execute procedure
            cmd.ExecuteNonQuery()

            ' This message is shown only when ExecuteNonQuery did not throw. A failure is reported
            ' by the Catch below instead.
            MsgBox("Save Data Completed.")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' ปิด connection
            sqlconn.Close()
        End Try

    End Sub

    Private Sub PF005_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        My.Forms.MainMenu1.NavPF005.Enabled = True
    End Sub

    '==============================================================================
    ' SUB:     CheckLevel
    ' DESC:    เช็ค LEVEL ADMIN ว่า ให้ใช้งานส่วนไหนได้บ้าง    
    '==============================================================================
    Public Sub CheckLevel()

        '-- SET QUERY
        '-- คำสั่งนี้ ถ้าแอดมิน
        Dim cmd As SqlCommand = sqlconn.CreateCommand
        ' If no CS_USER_LEVEL row matches the login level, or the query fails, all is disabled.
        ' Each permission column must hold "*" to allow its action; any other value, including
        ' NULL, denies it.
        Dim str As String = "SELECT * FROM [CSN_FACTORY].[dbo].[CS_USER_LEVEL] WHERE [LEVEL] = @LEVEL "
        cmd.CommandText = str
        ' LoginLevel is converted to a string before it is compared with LEVEL.
        cmd.Parameters.AddWithValue("@LEVEL", Convert.ToString(FenvoRix.Configuration.LoginLevel))

        '-- CONNECT DATABASE
        '-- ไวยากรณ์ TRY CATCH ERROR
        Try

            '-- OPEN CONNECTION DATABASE
            sqlconn.Open()

            '-- READ ค่าจาก QUERY
            '-- เก็บค่าลงตัวแปร READER
            Dim reader As SqlDataReader = cmd.ExecuteReader

            '-- IF ดู ค่าจาก READER 
            If reader.Read Then

                '-- เช็ค ส่วนอ่าน OK ให้ใช้งานได้ถ้าไม่ตรงให้ห้ามใช้งาน
                If reader("READ").ToString <> "*" Then
                    '----> ส่วนนี้สำหรับ FORM ไหน ให้ ใส่ชื่อ TEXTBOX ที่ต้องการ DISABLE ตรง TbxPACK_NO
                    TbxPACK_NO.Enabled = False
                    '======================================================================================
                End If


                '-- เช็ค ส่วนเขียน OK ให้ใช้งานได้ถ้าไม่ตรงให้ห้ามใช้งาน
                If reader("ADD").ToString <> "*" Then
                    '----> ส่วนนี้สำหรับ FORM ไหน ให้ ใส่ชื่อ BUTTON ที่ต้องการ DISABLE ตรง BtnSave
                    BtnSave.Enabled = False
                    '=====================================================================================
                End If

                ' BtnSave is disabled when either ADD or EDIT lacks "*", so saving needs both.
                If reader("EDIT").ToString <> "*" Then
                    '----> ส่วนนี้สำหรับ FORM ไหน ให้ ใส่ชื่อ BUTTON ที่ต้องการ DISABLE ตรง BtnSave
                    BtnSave.Enabled = False
                    '=====================================================================================
                End If

                '-- เช็ค ส่วนลบ OK ให้ใช้งานได้ถ้าไม่ตรงให้ห้ามใช้งาน
                If reader("DELETE").ToString <> "*" Then
                    '----> ส่วนนี้สำหรับ FORM ไหน ให้ ใส่ชื่อ CONTROL ที่ต้องการ DISABLE ตรง ChkCancelled
                    ChkCancelled.Enabled = False
                    '=====================================================================================
                End If

            Else
                TbxPACK_NO.Enabled = False
                BtnSave.Enabled = False
                ChkCancelled.Enabled = False
            End If

            '-- CATCH ERROR
            '-- กรณี TRY มี ERROR ให้ code นี้ทำงาน เป็น script
        Catch ex As Exception
            TbxPACK_NO.Enabled = False
            BtnSave.Enabled = False
            ChkCancelled.Enabled = False

            '-- แสดงข้อความ ERROR 
            MessageBox.Show(ex.Message)


            '-- ถ้ามี ERROR สุดท้ายเช้คก่อนจบว่าดิสคอนแน็คหรือยัง
        Finally

            '-- CLOSE CONNECTION DATABASE 
            sqlconn.Close()

            '-- END OF TRY CATCH
        End Try

    End Sub

    ''' <summary>
    ''' The connection string must be set before InitControl, because the search box is handed
    ''' sqlconn to run its own lookups.
    ''' </summary>
    Private Sub PF005_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Set  connection string to be used by textbox (it will use it to connect to database)
        sqlconn.ConnectionString = Configuration.GetSqlConnString()

        ' Initialize textbox
        TbxPACK_NO.InitControl(sqlconn, "PACK_NO", "CS_FINISH_GOODS")

        ' Clear ค่าบน Control ต่าง ๆ
        ClearControl()

    End Sub

    '==============================================================================
    ' SUB:     TbxPACK_NO_KeyChange
    ' DESC:    ให้ code นี้ ทำงานต่อเมื่อเรามี key changed  
    '==============================================================================
    Private Sub TbxPACK_NO_KeyChange(ByVal key As System.String) Handles TbxPACK_NO.KeyChange

        'Clear ค่าบน Control ต่าง ๆ
        ClearControl()

        ' ถ้าช่อง PACK NO เป็นค่าว่าง
        If TbxPACK_NO.Text.Trim = "" Then
            ' A blank pack number stops here with the screen cleared and no query run.
            Exit Sub
        End If


        ' LoadDetail runs first. It closes the shared connection before LoadCoilDetail opens it
        ' again.
        LoadDetail()

        LoadCoilDetail()

    End Sub

    '==============================================================================
    ' SUB:     TbxPACK_NO_Leave
    ' DESC:    ให้ code นี้ ทำงานต่อเมื่อเรามี leave หลังจากค้นหาเสร็จแล้ว
    '==============================================================================
    Private Sub TbxPACK_NO_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxPACK_NO.Leave

        'Clear ค่าบน Control ต่าง ๆ
        ClearControl()


        ' Leave and KeyChange both reload the pack, so leaving the box after a key change queries
        ' the database twice.
        If TbxPACK_NO.Text.Trim = "" Then
            Exit Sub
        End If


        LoadDetail()

        LoadCoilDetail()

    End Sub


    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click

        If ValidateSave() Then

            ' SaveData reports its own errors and returns nothing, so the reload below runs
            ' whether the save worked or not. The screen then shows what is actually stored.
            SaveData()

            LoadDetail()

            LoadCoilDetail()

        End If

    End Sub

    ''' <summary>
    ''' ClearControl runs before the pack number is emptied, so the other controls are cleared even
    ''' when the box already held text.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxPACK_NO.Text = ""
        TbxPACK_NO.Focus()
    End Sub

End Class
