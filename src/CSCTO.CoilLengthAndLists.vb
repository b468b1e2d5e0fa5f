' Resets the order entry screen, fills the job, machine and part code lists from the database, and
' converts between a coil's length and its weight using the width, thickness and density of the
' coil, pack or temporary material record. Each database method opens the shared sqlconn, runs one
' parameterised query and closes the connection in Finally. Errors are shown in a message box
' rather than thrown, so callers get 0 or an unchanged list on failure. Because every method opens
' and closes the same connection, their calls must not overlap.
Imports DevExpress.Utils
Imports System.Data.SqlClient

Partial Public Class CSCTO
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Puts the form back into new-entry state. The issued date is set to THDateNow, the lists and
    ''' DataSet1 are emptied, and the customer PO and part code controls are hidden. Order sheet and
    ''' job entry and Save are re-enabled, while Cancel is disabled.
    ''' </summary>
    Private Sub ClearControl()
        TbxOrderRefNo.Text = ""
        TbxIssuedDate.Text = THDateNow()
        TbxCustCode.Text = ""
        TbxCustName.Text = ""
        TbxDeliveryTo.Text = ""
        TbxDeliveryDate.Text = ""
        TbxDeliveryTime.Text = ""
        TbxJobType.Text = ""
        CboCutMachine.Text = ""
        ' The machine items are removed along with the text because GenMachineCbo rebuilds them
        ' for each job type.
        CboCutMachine.Properties.Items.Clear()
        LueSpool.EditValue = Nothing
        TbxLimitW.Text = ""
        TbxLimitT.Text = ""
        TbxLimitL.Text = ""
        TbxCamber.Text = ""
        tbxBurr.Text = ""
        CboUncoiler.Text = ""
        TbxID.Text = ""
        TbxOD.Text = ""
        TbxRemark.Text = ""
        TbxPalleteNo.Text = ""
        TbxPONo.Text = ""
        TbxCondition.Text = ""
        TbxMatRemainQty.Text = ""
        TbxMatRemainWt.Text = ""
        TbxUseQty.Text = ""
        TbxUseWt.Text = ""
        TbxMatSpec.Text = ""
        TbxMatSize.Text = ""
        TbxMatTemper.Text = ""
        TbxMatAlloy.Text = ""
        TbxMatID.Text = ""
        TbxMatOD.Text = ""
        TbxCutL.Text = ""
        TbxUseL.Text = ""
        TbxScrapTo.Text = ""
        TbxEYE.Text = ""
        ChkWholCoil.Checked = False
        CboCustPoNo.Text = ""
        LuePartCode.Text = ""
        TbxIssueBy.Text = ""
        ' Dropping the data source keeps part codes from the previous customer PO out of the next
        ' order.
        LuePartCode.Properties.DataSource = Nothing
        LuePackStyle.EditValue = Nothing
        BtnUpdateRow.Visible = False

        LblCustPoNo.Visible = False
        LblPartCode.Visible = False
        CboCustPoNo.Visible = False
        LuePartCode.Visible = False

        DataSet1.Clear()
        TbxOrderSheetNo.Enabled = True
        CboJobNo.Enabled = True
        BtnSave.Enabled = True
        BtnCancel.Enabled = False
    End Sub

    ''' <summary>
    ''' Looks the number up first as a mother coil, then as a finished goods pack, then as a
    ''' temporary material, and stops at the first match.
    ''' </summary>
    Private Function RemainCoilLength(ByVal CoilNo As String) As Decimal
        ' An empty number returns 0 without touching the database.
        If CoilNo = "" Then Return 0

        Dim Found As Boolean = False
        Dim RemainQty As Integer
        Dim RemainWt As Decimal
        Dim W As Decimal
        Dim T As Decimal
        Dim Density As Decimal

        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            cmd.CommandText = " SELECT MC.REMAIN_QTY, MC.REMAIN_WT, MC.W, MC.T, MC.L, MS.DENSITY " & _
                              " FROM CS_MOTHER_COIL MC, CS_MATERIAL M, CS_MATERIAL_SPEC MS " & _
                              " WHERE MC.MAT_CODE = M.MAT_CODE " & _
                              "   AND M.MAT_SPEC = MS.MAT_SPEC " & _
                              "   AND MC.MAT_NO = @MAT_NO "
            cmd.Parameters.AddWithValue("@MAT_NO", CoilNo)
            Dim rd As SqlDataReader = cmd.ExecuteReader
            If rd.Read Then
                ' When L holds anything other than the text COIL, the record has a fixed length,
                ' and that value is returned as it stands. Finally still closes the connection,
                ' and a non-numeric L comes back as 0 through Val.
                If rd("L").ToString <> "COIL" Then
                    Dim flen_motherCoil As Decimal = Val(rd("L"))
                    Return flen_motherCoil
                End If
                RemainQty = Val(rd("REMAIN_QTY").ToString)
                RemainWt = Val(rd("REMAIN_WT").ToString)
                W = Val(rd("W").ToString)
                T = Val(rd("T").ToString)
                Density = Val(rd("DENSITY").ToString)
                Found = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' The finished goods query runs only when no mother coil row matched, or when the first
        ' query failed.
        If Found = False Then

            Try
                sqlconn.Open()
                Dim cmd As SqlCommand = sqlconn.CreateCommand
                cmd.CommandText = " SELECT FG.REMAIN_QTY, FG.REMAIN_WT, FG.W, FG.T, FG.L, MS.DENSITY " & _
                                  " FROM CS_FINISH_GOODS FG, CS_MATERIAL M, CS_MATERIAL_SPEC MS " & _
                                  " WHERE FG.MAT_CODE = M.MAT_CODE and M.MAT_SPEC = MS.MAT_SPEC AND FG.PACK_NO = @PACK_NO "

                cmd.Parameters.AddWithValue("@PACK_NO", CoilNo)
                Dim rd As SqlDataReader = cmd.ExecuteReader
                If rd.Read Then
                    ' The fixed-length shortcut works the same way as for mother coils.
                    If rd("L").ToString <> "COIL" Then
                        Dim FGflen As Decimal = Val(rd("L"))
                        Return FGflen
                    End If
                    RemainQty = Val(rd("REMAIN_QTY").ToString)
                    RemainWt = Val(rd("REMAIN_WT").ToString)
                    W = Val(rd("W").ToString)
                    T = Val(rd("T").ToString)
                    Density = Val(rd("DENSITY").ToString)
                    Found = True
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try

        End If


        ' Temporary material is the last place searched. If nothing matches here either, every
        ' value stays 0 and the result is 0.
        If Found = False Then
            Try
                sqlconn.Open()
                Dim cmd As SqlCommand = sqlconn.CreateCommand
                cmd.CommandText = " SELECT TM.REMAIN_QTY, TM.REMAIN_WT, TM.W, TM.T, TM.L, MS.DENSITY " & _
                                 " FROM CS_TEMP_MATERIAL TM, CS_MATERIAL_SPEC MS " & _
                                 " WHERE TM.MAT_SPEC = MS.MAT_SPEC AND TM.TEMP_MAT_NO = @TEMP_MAT_NO "


                cmd.Parameters.AddWithValue("@TEMP_MAT_NO", CoilNo)
                Dim rd As SqlDataReader = cmd.ExecuteReader
                If rd.Read Then
                    If rd("L").ToString <> "COIL" Then
                        Dim TFlen As Decimal = Val(rd("L"))
                        Return TFlen
                    End If
                    RemainQty = Val(rd("REMAIN_QTY").ToString)
                    RemainWt = Val(rd("REMAIN_WT").ToString)
                    W = Val(rd("W").ToString)
                    T = Val(rd("T").ToString)
                    Density = Val(rd("DENSITY").ToString)
                    Found = True
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If

        Dim Length As Decimal

        ' This guards every divisor, so a missing record or zero dimensions give 0 instead of a
        ' divide-by-zero error.
        If RemainQty = 0 Or W = 0 Or T = 0 Or Density = 0 Then
            Length = 0
        Else
            ' The weight of one piece is turned back into a length. For example, RemainWt 780 with
            ' RemainQty 1, W 1000, T 1 and Density 7.8 gives 780/1/1000/1/7.8 = 0.1, and 0.1 times
            ' 1000000 is 100000.
            Length = RemainWt / RemainQty / W / T / Density * 1000000
            ' Rounds to a whole length. Math.Round uses banker's rounding by default, so an exact
            ' .5 goes to the even neighbour.
            Length = Math.Round(Length, 0)
        End If

        Return Length

    End Function

    ''' <summary>
    ''' Works out the weight of one piece of length L from the width, thickness and density of the
    ''' coil or pack.
    ''' </summary>
    Private Function CoilWt(ByVal CoilNo As String, ByVal L As Decimal) As Decimal
        ' An empty number returns 0 without a query.
        If CoilNo = "" Then Return 0

        Dim W As Decimal
        Dim T As Decimal
        Dim Density As Decimal

        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            ' The three sources are combined in one UNION and only the first row is read. If no
            ' row matches, W, T and Density stay 0 and the weight works out to 0.
            cmd.CommandText = " SELECT 'MOTHER_COIL' TYPE, MC.P_REMAIN_QTY, MC.P_REMAIN_WT, MC.W, MC.T, MC.L, MS.DENSITY " & _
                              " FROM CS_MOTHER_COIL MC, CS_MATERIAL M, CS_MATERIAL_SPEC MS " & _
                              " WHERE MC.MAT_CODE = M.MAT_CODE AND M.MAT_SPEC = MS.MAT_SPEC AND MC.MAT_NO = @PALLETE_NO " & _
                              " union " & _
                              " SELECT 'FINISH_GOODS' TYPE, FG.P_REMAIN_QTY, FG.P_REMAIN_WT, FG.W, FG.T, FG.L, MS.DENSITY " & _
                              " FROM CS_FINISH_GOODS FG, CS_MATERIAL M, CS_MATERIAL_SPEC MS " & _
                              " WHERE FG.MAT_CODE = M.MAT_CODE and M.MAT_SPEC = MS.MAT_SPEC AND FG.PACK_NO = @PALLETE_NO " & _
                              " union " & _
                              " SELECT 'TEMP_MATERIAL' TYPE, TM.P_REMAIN_QTY, TM.P_REMAIN_WT, TM.W, TM.T, TM.L, MS.DENSITY " & _
                              " FROM CS_TEMP_MATERIAL TM, CS_MATERIAL_SPEC MS " & _
                              " WHERE TM.MAT_SPEC = MS.MAT_SPEC AND TM.TEMP_MAT_NO = @PALLETE_NO "

            cmd.Parameters.AddWithValue("@PALLETE_NO", CoilNo)
            Dim rd As SqlDataReader = cmd.ExecuteReader
            If rd.Read Then
                W = Val(rd("W").ToString)
                T = Val(rd("T").ToString)
                Density = Val(rd("DENSITY").ToString)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        'หา น้ำหนักจากสูตร
        Dim PWt As Decimal = Density * T * W * L / 1000000
        ' The weight is kept to three decimal places.
        PWt = Math.Round(PWt, 3)
        Return PWt

    End Function

    ''' <summary>
    ''' Fills CboJobNo with the jobs of one order sheet that are not cancelled and have job type 1,
    ''' 2 or 6.
    ''' </summary>
    Private Sub GenJobNoList(ByVal OrderSheetNo As String)
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand


            ' The jobs are sorted numerically by converting JOB_NO to int in SQL. A non-numeric
            ' job number makes the query fail, which ends in the message box.
            cmd.CommandText = "select ORDER_SHEET_NO, JOB_NO from CS_ORDER_SHEET " & _
                "where CANCEL_FLAG is null and (JOB_TYPE = 1 or JOB_TYPE = 2 or JOB_TYPE = 6) and ORDER_SHEET_NO = @ORDER_SHEET_NO " & _
                "order by Convert(int,JOB_NO)"
            cmd.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)

            Dim rd As SqlDataReader = cmd.ExecuteReader
            ' The items are cleared only after the query has run, so a failed query leaves the
            ' earlier list in place.
            CboJobNo.Properties.Items.Clear()
            While rd.Read = True
                CboJobNo.Properties.Items.Add(rd("JOB_NO").ToString)
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the cutting machine list for a job type.
    ''' </summary>
    Private Sub GenMachineCbo(ByVal JobType As String)
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand


            ' Job types SLIT and REROLL map to machines of process SLIT, and every other value
            ' maps to LVR.
            cmd.CommandText = " select MC_CODE, PROCESS from dbo.CS_MACHINE_CODE  " & _
                              " where PROCESS = (case when (@JOB_TYPE = 'SLIT' OR @JOB_TYPE = 'REROLL') THEN 'SLIT' ELSE 'LVR' END) "

            cmd.Parameters.AddWithValue("@JOB_TYPE", JobType)

            Dim rd As SqlDataReader = cmd.ExecuteReader
            CboCutMachine.Properties.Items.Clear()
            ' OUTSOURCE is added ahead of the database machines, so it is always the first choice.
            CboCutMachine.Properties.Items.Add("OUTSOURCE")
            While rd.Read = True
                CboCutMachine.Properties.Items.Add(rd("MC_CODE").ToString)
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Binds the items of a customer PO to whichever lookup editor is passed in. Each row carries
    ''' its part code, spec, size and part details.
    ''' </summary>
    Private Sub GenPartCodeLue(ByVal CustPONo As String, ByVal ItemLue As DevExpress.XtraEditors.LookUpEdit)
        Try
            Dim da As SqlDataAdapter = New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandText = " select CS.ITEM, CS.PART_CODE, CS.MAT_SPEC, CS.SIZE, P.LAST_ID, P.PART_NO, P.SPOOL " & _
                                           " from CS_CUST_PO_ITEM CS, CS_PART_CODE P " & _
                                           " WHERE(CS.PART_CODE = P.PART_CODE) " & _
                                           " AND CUST_PO_NO = @CUST_PO_NO "

            da.SelectCommand.Parameters.AddWithValue("@CUST_PO_NO", CustPONo)
            Dim dt As DataTable = New DataTable
            ' Fill opens and closes the connection itself when it is closed, which is why there is
            ' no explicit Open or Close here.
            da.Fill(dt)
            ItemLue.Properties.DataSource = dt
        Catch ex As Exception
            ' On failure the editor keeps its previous data source.
            MsgBox(ex.Message)
        End Try
    End Sub

End Class
