' Loads the cutting results for one order sheet and job into the form's tables and text boxes, and
' decides which buttons stay usable. Pack rows come from a stored procedure into DataTable1. When
' the first pack's size mentions COIL, coil rows go into DataTable2 and each pack's totals and
' COIL_DETAIL text are built from its coils; otherwise the totals copy the actual piece count and
' weight. Defect packs go into DataTable_Defect, pallet usage into DataTable3, and the scrap,
' return, top and end packs into text boxes, looked up by pack numbers built from the order sheet
' and job. An OUT_NO on a pack, defect, scrap, top or end row disables Save.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Drawing.Color
Imports DevExpress.XtraEditors.DXErrorProvider

Partial Public Class CSCTR2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the pack grid for one job, sums each pack's coils, writes the coil range summary and
    ''' locks buttons for issued or NCP-marked rows.
    ''' </summary>
    Private Sub LoadCuttingPackDetail(ByVal OrderSheetNo As String, ByVal JobNo As String)
        Try
            Dim sqlda As New SqlDataAdapter
            sqlda.SelectCommand = sqlconn.CreateCommand
            sqlda.SelectCommand.CommandType = CommandType.StoredProcedure
            sqlda.SelectCommand.CommandText = "CSCTR2_LOAD_DETAIL"
            sqlda.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            sqlda.SelectCommand.Parameters.AddWithValue("@JOB_NO", JobNo)

            ' DataTable2 is cleared here as well, so a non-coil order keeps no coil rows from an
            ' earlier load; the totals and COIL_DETAIL loops below rely on that.
            DataTable1.Clear()
            DataTable2.Clear()
            sqlda.Fill(DataTable1)


            If DataTable1.Rows.Count > 0 Then
                ' Only the first row's SIZE decides coil mode for the whole job, and ToUpper makes
                ' the match ignore case.
                If (DataTable1.Rows(0)("SIZE").ToString.ToUpper.Contains("COIL")) Then


                    Dim sqlda_coil As New SqlDataAdapter
                    sqlda_coil.SelectCommand = sqlconn.CreateCommand
                    sqlda_coil.SelectCommand.CommandType = CommandType.StoredProcedure
                    sqlda_coil.SelectCommand.CommandText = "CSCTR2_LOAD_COIL_DETAIL"

                    sqlda_coil.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
                    sqlda_coil.SelectCommand.Parameters.AddWithValue("@JOB_NO", JobNo)

                    DataTable2.Clear()
                    sqlda_coil.Fill(DataTable2)

                    ' Collapsing first and then expanding leaves the groups open for the newly
                    ' loaded rows, whatever state the grid was in before.
                    GridView1.CollapseAllGroups()
                    GridView1.CollapseAllDetails()

                    GridView1.ExpandAllGroups()
                    ExpandAllRows(GridView1)

                    GridView2.CollapseAllGroups()
                    GridView2.ExpandAllGroups()
                Else
                    For Each dr As DataRow In DataTable1.Rows
                        dr("TOTAL_QTY") = dr("ACTUAL_PC")
                        dr("TOTAL_WT") = dr("ACTUAL_WT")
                    Next
                End If
            End If

        Catch ex As Exception
            ' The error is shown but not rethrown, so the totals and button checks below still run
            ' on whatever the tables hold.
            MsgBox(ex.Message)
        End Try
        Dim CoilTotalWt As Decimal = 0
        Dim CoilTotalQty As Integer = 0

        If DataTable2.Rows.Count > 0 Then

            ' Each pack's totals are summed from the DataTable2 rows whose PACK_NO text matches.
            ' Deleted rows are skipped because reading their fields would throw. A pack with no
            ' matching coil gets 0 for both totals.
            For Each drCutPack As DataRow In DataTable1.Rows
                If drCutPack.RowState = DataRowState.Deleted Then Continue For
                For Each drCoil As DataRow In DataTable2.Rows
                    If drCoil.RowState = DataRowState.Deleted Then Continue For

                    If drCoil("PACK_NO").ToString = drCutPack("PACK_NO").ToString Then
                        ' Val reads the leading number of the text and gives 0 for empty or
                        ' non-numeric text, so a missing weight adds nothing.
                        CoilTotalWt = CoilTotalWt + Val(drCoil("COIL_WT").ToString)
                        CoilTotalQty = CoilTotalQty + Val(drCoil("COIL_QTY").ToString)
                    End If
                Next

                drCutPack("TOTAL_WT") = CoilTotalWt

                drCutPack("TOTAL_QTY") = CoilTotalQty

                ' The sums are reset after each pack, so one pack's coils never count toward the
                ' next.
                CoilTotalWt = 0
                CoilTotalQty = 0

            Next
        Else
            ' When there are no coil rows, including a coil job whose coil load returned nothing,
            ' the totals fall back to the actual piece count and weight.
            For Each dr As DataRow In DataTable1.Rows
                dr("TOTAL_QTY") = dr("ACTUAL_PC")
                dr("TOTAL_WT") = dr("ACTUAL_WT")
            Next
        End If


        ' The loop below groups consecutive coils of equal weight into ranges. Example: coils C-1
        ' and C-2 at 100, then C-3 at 200, give "C-1-2 = 100,C-3 = 200".
        Dim PrvTempCoilNoB As String = ""
        Dim PrvCoilWeight As Decimal = 0
        Dim PrvTempCoilNoA As String = ""
        ' Only the last "-"-separated part of a coil number is appended as a range end; a number
        ' without "-" is appended whole.
        Dim ArrPrvCoilNo() As String
        Dim intAryLen As Integer = 0
        PrvTempCoilNoB = ""
        ' RangeCoil and CoilNo_Block are reset for each pack. RangeCoil reaches CoilNo_Block only at
        ' the pack's last matched coil, and that is the only point where a pending range gets its
        ' closing " = weight".
        Dim RangeCoil As Integer = 1
        Dim CoilNo_Block As Integer = 0


        For Each dr As DataRow In DataTable1.Rows
            RangeCoil = 1
            CoilNo_Block = 0
            For Each drCount As DataRow In DataTable2.Rows
                ' Counts the pack's live coils first, so the loop below knows which matched coil
                ' is the last one.
                If drCount.RowState <> DataRowState.Deleted AndAlso drCount("PACK_NO").ToString = dr("PACK_NO").ToString Then CoilNo_Block = CoilNo_Block + 1
            Next
            For Each drCoil As DataRow In DataTable2.Rows
                ' Only packs whose COIL_DETAIL is still empty are built, so a summary that came
                ' back from the load is kept as it is.
                If (drCoil.RowState <> DataRowState.Deleted AndAlso dr("COIL_DETAIL").ToString = "" AndAlso drCoil("PACK_NO").ToString = dr("PACK_NO").ToString) Then

                    ' PrvTempCoilNoB is empty only at a pack's first matched coil. A single-coil
                    ' pack gets "coil = weight" at once; otherwise this coil opens a range and its
                    ' weight is remembered.
                    If PrvTempCoilNoB = "" Then
                        If RangeCoil = CoilNo_Block Then
                            PrvTempCoilNoB = drCoil("COIL_NO").ToString & " = " & drCoil("COIL_WT").ToString
                        Else
                            PrvTempCoilNoB = drCoil("COIL_NO").ToString
                            PrvCoilWeight = drCoil("COIL_WT").ToString
                            PrvTempCoilNoA = drCoil("COIL_NO").ToString
                        End If
                    Else
                        If RangeCoil = CoilNo_Block Then
                            ' The Double is compared with the weight text, which Visual Basic
                            ' converts to a number, so "100" and "100.0" count as equal.
                            If Convert.ToDouble(PrvCoilWeight) <> drCoil("COIL_WT").ToString Then
                                ' At the last coil, a weight change closes the open range at the
                                ' previous coil and then adds this coil on its own with its
                                ' weight.
                                ArrPrvCoilNo = PrvTempCoilNoA.Split("-")
                                intAryLen = (ArrPrvCoilNo.Length - 1)
                                PrvTempCoilNoB = PrvTempCoilNoB & "-" & ArrPrvCoilNo(intAryLen) & " = " & PrvCoilWeight.ToString & "," & drCoil("COIL_NO").ToString & " = " & drCoil("COIL_WT").ToString
                            Else
                                ' With an equal weight the range is closed at this coil instead,
                                ' so C-1 and C-2 both at 100 become "C-1-2 = 100".
                                ArrPrvCoilNo = drCoil("COIL_NO").ToString.Split("-")
                                intAryLen = (ArrPrvCoilNo.Length - 1)
                                PrvTempCoilNoB = PrvTempCoilNoB & "-" & ArrPrvCoilNo(intAryLen) & " = " & PrvCoilWeight.ToString
                                PrvCoilWeight = drCoil("COIL_WT").ToString
                                PrvTempCoilNoA = drCoil("COIL_NO").ToString
                            End If
                        Else
                            ' Before the last coil, a weight change closes the open range at the
                            ' previous coil and opens a new one at this coil.
                            If Convert.ToDouble(PrvCoilWeight) <> drCoil("COIL_WT").ToString Then
                                ArrPrvCoilNo = PrvTempCoilNoA.Split("-")
                                intAryLen = (ArrPrvCoilNo.Length - 1)
                                PrvTempCoilNoB = PrvTempCoilNoB & "-" & ArrPrvCoilNo(intAryLen) & " = " & PrvCoilWeight.ToString & "," & drCoil("COIL_NO").ToString
                                PrvCoilWeight = drCoil("COIL_WT").ToString
                                PrvTempCoilNoA = drCoil("COIL_NO").ToString
                            Else
                                ' An equal weight only moves the range end forward to this coil.
                                PrvCoilWeight = drCoil("COIL_WT").ToString
                                PrvTempCoilNoA = drCoil("COIL_NO").ToString
                            End If
                        End If


                    End If
                    RangeCoil = RangeCoil + 1
                End If
            Next
            If (dr("COIL_DETAIL").ToString = "") Then
                dr("COIL_DETAIL") = PrvTempCoilNoB
            End If
            ' Clearing this for every pack is what lets the next pack's first coil start fresh;
            ' the weight and range-end variables are set again before they are read.
            PrvTempCoilNoB = ""
        Next

        ' An issued pack (OUT_NO set) locks both Save and Cancel, and an NCP number locks Cancel.
        ' Nothing here turns a button back on.
        For Each dr As DataRow In DataTable1.Rows
            If dr("OUT_NO").ToString <> "" Then
                BtnSave.Enabled = False
                BtnCancel.Enabled = False
                BtnCancel.BackColor = Empty
            End If
            If dr("NCP_NO").ToString <> "" Then
                BtnCancel.Enabled = False
                BtnCancel.BackColor = Empty
            End If
        Next


        ' Defect rows are checked by the same rules using DataTable_Defect as it stands, so
        ' LoadCuttingDefectDetail must run before this method for the current job's defects to
        ' count.
        For Each dr As DataRow In DataTable_Defect.Rows
            If dr("OUT_NO").ToString <> "" Then
                BtnSave.Enabled = False
                BtnCancel.Enabled = False
                BtnCancel.BackColor = Empty
            End If
            If dr("NCP_NO").ToString <> "" Then
                BtnCancel.Enabled = False
                BtnCancel.BackColor = Empty
            End If
        Next

    End Sub

    ''' <summary>
    ''' Fills DataTable_Defect with the job's finished-goods rows in warehouse 01C3, with PACK_NO
    ''' returned as DEFECT_NO and COIL_NO returned as PACK_NO.
    ''' </summary>
    Private Sub LoadCuttingDefectDetail(ByVal OrderSheetNo As String, ByVal JobNo As String)
        Try
            Dim sqlda As New SqlDataAdapter
            sqlda.SelectCommand = sqlconn.CreateCommand

            ' The LEFT JOIN keeps defects that have no CS_NCP row, leaving NCP_NO null, and
            ' returns one row for each matching CS_NCP row.
            sqlda.SelectCommand.CommandText = "  select FG.PACK_NO DEFECT_NO, FG.COIL_NO PACK_NO, FG.PART_CODE, " & _
                                                "FG.SIZE, FG.IN_QTY QTY, FG.IN_WT WT, FG.ST_AREA, FG.WH_CODE, FG.REMARK, ISNULL(FG.OUT_NO, '') OUT_NO, N.NCP_NO " & _
                                                " from CS_FINISH_GOODS FG LEFT JOIN CS_NCP N ON FG.PACK_NO = N.PACK_NO " & _
                                                " WHERE FG.ORDER_SHEET_NO = @ORDER_SHEET_NO and FG.JOB_NO = @JOB_NO and FG.WH_CODE = '01C3' order by FG.PACK_NO "


            sqlda.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            sqlda.SelectCommand.Parameters.AddWithValue("@JOB_NO", JobNo)

            ' Clearing first stops Fill from appending to the rows of a previous job.
            DataTable_Defect.Clear()
            sqlda.Fill(DataTable_Defect)

            RearrangeItem(DataTable_Defect, "ITEM")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The connection is closed even when the load fails; Fill opens a closed connection by
            ' itself.
            sqlconn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Lists the cutting orders that used the given pallet number, with machine and used quantity
    ''' and weight, into DataTable3, ordered by order sheet, job and machine.
    ''' </summary>
    Private Sub LoadPalleteDetail(ByVal MatNo As String)
        Try
            Dim sqlda As New SqlDataAdapter
            sqlda.SelectCommand = sqlconn.CreateCommand
            sqlda.SelectCommand.CommandText = " SELECT [ORDER_SHEET_NO],[JOB_NO], CUT_MACHINE,[USE_QTY],[USE_WT] " & vbNewLine & _
                                                            " FROM CS_CUTTING_ORDER " & vbNewLine & _
                                                            " WHERE PALLETE_NO = @MAT_NO ORDER BY [ORDER_SHEET_NO],[JOB_NO], CUT_MACHINE "

            sqlda.SelectCommand.Parameters.AddWithValue("@MAT_NO", MatNo)

            DataTable3.Clear()
            sqlda.Fill(DataTable3)

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Looks up four finished-goods packs whose numbers are built from the order sheet and job, and
    ''' shows their numbers and weights. A pack that is not found leaves its boxes unchanged.
    ''' </summary>
    Private Sub LoadScrapDetail()
        Try
            sqlconn.Open()
            Dim command As SqlCommand = sqlconn.CreateCommand
            command.CommandText = " select PACK_NO, IN_WT, OUT_NO from CS_FINISH_GOODS WHERE pack_no = @PACK_NO "

            If CF_ACC_BRANCH_CODE = "CSNBOI" Then
                ' Branch CSNBOI order sheets carry "BS" and others "OS". That text is replaced by
                ' the pack type and the job is appended, so "OS1234" with job "2" looks up
                ' "SCR1234-2". Replace changes every occurrence in the text.
                command.Parameters.AddWithValue("@PACK_NO", TbxOrderSheetNo.Text.Trim.Replace("BS", "SCR") & "-" & CboJobNo.Text.Trim)
            Else
                command.Parameters.AddWithValue("@PACK_NO", TbxOrderSheetNo.Text.Trim.Replace("OS", "SCR") & "-" & CboJobNo.Text.Trim)
            End If
            Dim dr As SqlDataReader = command.ExecuteReader

            If dr.Read Then
                TbxScrap.Text = dr("PACK_NO").ToString
                TbxScrapWg.Text = dr("IN_WT").ToString

                ' An issued scrap pack is shown ticked and blocks Save; the top and end packs
                ' below follow the same rule.
                ChkScarpOutFlag.Checked = (IIf(dr("OUT_NO").ToString <> "", True, False))
                If dr("OUT_NO").ToString <> "" Then BtnSave.Enabled = False
            End If

            ' Each reader is closed before the next ExecuteReader because the connection allows
            ' only one open reader at a time.
            dr.Close()

            '---------------------------------------------------------------------------------

            command = sqlconn.CreateCommand
            ' The return pack's OUT_NO is not read, so it never affects Save.
            command.CommandText = " select * from CS_FINISH_GOODS WHERE pack_no = @PACK_NO "
            If CF_ACC_BRANCH_CODE = "CSNBOI" Then
                command.Parameters.AddWithValue("@PACK_NO", TbxOrderSheetNo.Text.Trim.Replace("BS", "RTN") & "-" & CboJobNo.Text.Trim)
            Else
                command.Parameters.AddWithValue("@PACK_NO", TbxOrderSheetNo.Text.Trim.Replace("OS", "RTN") & "-" & CboJobNo.Text.Trim)
            End If
            dr = command.ExecuteReader

            If dr.Read Then
                TbxScrapReturnNo.Text = dr("PACK_NO").ToString
                TbxScrapReturnWg.Text = dr("IN_WT").ToString
                TbxScrapReturnQty.Text = dr("IN_QTY").ToString
            End If

            dr.Close()

            '---------------------------------------------------------------------------------

            command = sqlconn.CreateCommand
            command.CommandText = " select * from CS_FINISH_GOODS WHERE pack_no = @PACK_NO "
            If CF_ACC_BRANCH_CODE = "CSNBOI" Then
                command.Parameters.AddWithValue("@PACK_NO", TbxOrderSheetNo.Text.Trim.Replace("BS", "TSCR") & "-" & CboJobNo.Text.Trim)
            Else
                command.Parameters.AddWithValue("@PACK_NO", TbxOrderSheetNo.Text.Trim.Replace("OS", "TSCR") & "-" & CboJobNo.Text.Trim)
            End If
            dr = command.ExecuteReader

            If dr.Read Then
                TbxTop.Text = dr("PACK_NO").ToString
                TbxTopWt.Text = dr("IN_WT").ToString

                CheckTopOutFlag.Checked = (IIf(dr("OUT_NO").ToString <> "", True, False))
                If dr("OUT_NO").ToString <> "" Then BtnSave.Enabled = False
            End If

            dr.Close()

            '------------------------------------------------------
            command = sqlconn.CreateCommand
            command.CommandText = " select * from CS_FINISH_GOODS WHERE pack_no = @PACK_NO "
            If CF_ACC_BRANCH_CODE = "CSNBOI" Then
                command.Parameters.AddWithValue("@PACK_NO", TbxOrderSheetNo.Text.Trim.Replace("BS", "ESCR") & "-" & CboJobNo.Text.Trim)
            Else
                command.Parameters.AddWithValue("@PACK_NO", TbxOrderSheetNo.Text.Trim.Replace("OS", "ESCR") & "-" & CboJobNo.Text.Trim)
            End If
            dr = command.ExecuteReader

            If dr.Read Then
                TbxEnd.Text = dr("PACK_NO").ToString
                TbxEndWt.Text = dr("IN_WT").ToString

                CheckEndOutFlag.Checked = (IIf(dr("OUT_NO").ToString <> "", True, False))
                If dr("OUT_NO").ToString <> "" Then BtnSave.Enabled = False
            End If

            dr.Close()


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Tells the user and returns False at the first knife row that has THICK filled but any of the
    ''' six setting fields empty. Rows without THICK are skipped, and an empty table passes.
    ''' </summary>
    Private Function ValidatedKnifeSave() As Boolean
        For Each dr As DataRow In DTKnifeSetting.Rows
            ' And and Or evaluate every operand here, which does not change the result because
            ' each one is only a text test.
            If dr("THICK").ToString <> "" And (dr("SIZE_PLUS").ToString = "" Or dr("SIZE_MINUS").ToString = "" Or dr("CLEARANCE_CENTER").ToString = "" Or _
               dr("CLEARANCE_SIDE").ToString = "" Or dr("FINGER").ToString = "" Or dr("KNIFE_SET").ToString = "") Then
                MsgBox("Please complete Knife Setting before Save.")
                Return False
            End If
        Next
        Return True

    End Function

End Class
