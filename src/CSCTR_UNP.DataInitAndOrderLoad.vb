' Backs a cutting-order entry form: it loads lookup data, fills the form from a chosen order sheet
' and job, derives scrap weights and checks input before saving. Open customer PO numbers go into
' dvMain for the lookup, and an order sheet number fills the job combo through GenJobNoList.
' LoadJobOrderDetail then fills the order and material fields, and LoadCuttingOrderHeader adds the
' cutting-order values, calls CheckScrap and sets the size masks and part-code list.
' LoadJobOrderDetail must run before LoadCuttingOrderHeader because the header and CheckScrap read
' fields it fills. Every method that opens the shared sqlconn closes it in a Finally block, so
' each call starts with the connection closed.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports FenvoRix.BaseClass
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports CrystalDecisions

Partial Public Class CSCTR_UNP
    Inherits System.Windows.Forms.Form


#Region "Data"
    ''' <summary>
    ''' Reads the customer PO numbers that are neither cancelled nor closed, sorted ascending, into
    ''' a new DataSet. sqlconn is not opened here because SqlDataAdapter.Fill opens a closed
    ''' connection itself and closes it again afterwards.
    ''' </summary>
    Private Sub InitData()
        Dim ds As New DataSet
        Dim da As New SqlDataAdapter
        da.SelectCommand = sqlconn.CreateCommand
        da.SelectCommand.CommandText = "select CUST_PO_NO from CS_CUST_PO where CANCEL_FLAG is null and CLOSE_FLAG is null order by CUST_PO_NO"
        da.Fill(ds, "CS_CUST_PO")

        ' dvMain becomes a view over the freshly filled table, and InitLookUp binds to it.
        Dim dvm As New DataViewManager(ds)
        dvMain = dvm.CreateDataView(ds.Tables("CS_CUST_PO"))
    End Sub

    Private Sub InitLookUp()
        ' The editor's value follows CUST_PO_NO of dvMain's current row, while the popup list
        ' comes from dvDropDown. InitData is expected to have set dvMain before this binding is
        ' made.
        gridLookup.DataBindings.Add("EditValue", dvMain, "CUST_PO_NO")
        ' Automatic columns are turned off so that the popup shows only the single column added
        ' below.
        gridLookup.Properties.View.OptionsBehavior.AutoPopulateColumns = False
        gridLookup.Properties.DataSource = dvDropDown

        gridLookup.Properties.DisplayMember = "CUST_PO_NO"
        gridLookup.Properties.ValueMember = "CUST_PO_NO"

        Dim col As DevExpress.XtraGrid.Columns.GridColumn
        col = gridLookup.Properties.View.Columns.AddField("CUST_PO_NO")
        col.VisibleIndex = 0
        col.Caption = "CUST_PO_NO"
        ' Widths are fitted to the loaded data, and the popup is then fixed at 300 pixels wide.
        gridLookup.Properties.View.BestFitColumns()
        gridLookup.Properties.PopupFormWidth = 300
    End Sub

    ''' <summary>
    ''' Returns the largest numeric value found in the column, which gives the highest item number
    ''' in use. Val reads only the leading number of each value, so text that is not numeric counts
    ''' as 0. An empty table, or one with only zero or negative values, returns 0. Example: values
    ''' "3", "10" and "7" return 10.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim MaxNum As Integer = 0
        Dim DR As DataRow

        For Each DR In DT.Rows
            If MaxNum < Val(DR(ItemColName)) Then
                ' CInt rounds the Val result, so a value such as 2.7 is stored as 3.
                MaxNum = CInt(Val(DR(ItemColName)))
            End If
        Next
        Return MaxNum
    End Function

    ''' <summary>
    ''' Renumbers the column 1, 2, 3… in the current row order, which closes gaps left after rows
    ''' are removed. Example: rows holding 1, 3 and 4 become 1, 2 and 3.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        For i As Integer = 0 To DT.Rows.Count - 1
            DT.Rows(i).Item(ItemColName) = i + 1
        Next
    End Sub

    ''' <summary>
    ''' Sums the column as text converted with Val, so empty or DBNull cells (whose ToString is
    ''' empty) and non-numeric text add 0. Val yields a Double, which is added into the Decimal
    ''' total. Example: "1.5", "2" and "abc" give 3.5.
    ''' </summary>
    Private Function GetSummaryField(ByVal DT As DataTable, ByVal ItemColName As String) As Decimal
        Dim RT As Decimal = 0.0
        Dim DR As DataRow
        For Each DR In DT.Rows
            RT += Val(DR(ItemColName).ToString)
        Next
        Return RT
    End Function
#End Region

#Region "Function"
    ''' <summary>
    ''' Puts the form back into its entry state. The actual cut date becomes today's date from
    ''' DateFunction.THDateNow, and every loaded or typed field is emptied.
    ''' </summary>
    Private Sub ClearControl()
        TbxActualCutDate.Text = DateFunction.THDateNow
        TbxIssuedDate.Text = ""

        TbxCustCode.Text = ""
        TbxCustName.Text = ""
        TbxDeliveryTo.Text = ""
        TbxDeliveryDate.Text = ""
        TbxDeliveryTime.Text = ""
        TbxJobType.Text = ""

        TbxCutMachine.Text = ""
        TbxScrapKGs.Text = ""
        TbxTopEndKG.Text = ""
        TbxActualScrap.Text = ""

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

        TbxPalleteNo_R.Text = ""
        TbxPONo_R.Text = ""
        TbxBeforeQty.Text = ""
        TbxBeforeWt.Text = ""
        TbxUseQty_R.Text = ""
        TbxUseWt_R.Text = ""
        TbxRemainQty_R.Text = ""
        TbxRemainWt_R.Text = ""

        TbxScrap.Text = ""
        TbxScrapWg.Text = ""

        TbxScrapReturnNo.Text = ""
        TbxScrapReturnQty.Text = ""
        TbxScrapReturnWg.Text = ""

        CheckEdit1.Checked = False

        ' Only LoadCuttingOrderHeader enables this tab again, and only when the cutting order's
        ' IN_FLAG is "*".
        XtraTabPage4.PageEnabled = False

        ' Clears the rows of every table in DataSet1, which empties the grids bound to it.
        DataSet1.Clear()

        ' The key entry controls are unlocked again so that a new order sheet and job can be
        ' chosen.
        TbxOrderSheetNo.Enabled = True
        TbxActualScrap.Enabled = True
        CboJobNo.Enabled = True

        ' Save and Cancel stay disabled until an order has been loaded.
        BtnSave.Enabled = False
        BtnCancel.Enabled = False
    End Sub

    ''' <summary>
    ''' Fills the job combo with the job numbers of one order sheet, keeping only jobs that are not
    ''' cancelled and whose type is 1, 2 or 6.
    ''' </summary>
    Private Sub GenJobNoList(ByVal OrderSheetNo As String)
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand()
            ' Converting JOB_NO to int sorts the jobs numerically, so "10" comes after "9". A
            ' JOB_NO that cannot be converted makes the query fail, and its message is shown.
            sqlcmd.CommandText = "select ORDER_SHEET_NO, JOB_NO from CS_ORDER_SHEET" & _
                                 " where CANCEL_FLAG is null and (JOB_TYPE = 1 or JOB_TYPE = 2 or JOB_TYPE = 6)" & _
                                 " and ORDER_SHEET_NO = @ORDER_SHEET_NO" & _
                                 " order by Convert(int,JOB_NO)"
            sqlcmd.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            Dim dr As SqlDataReader = sqlcmd.ExecuteReader()

            ' The old items are cleared only after the query has run, so a failed query leaves the
            ' previous list in place.
            CboJobNo.Properties.Items.Clear()
            Do While (dr.Read())
                CboJobNo.Properties.Items.Add(dr("JOB_NO").ToString)
            Loop
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing the connection here also ends the open reader.
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Loads the order-sheet and material fields for one job. The pallet number may be found as a
    ''' mother coil, a finished-goods pack or a temporary material, and each UNION branch joins one
    ''' of these sources to the same customer, job-type and material-spec data.
    ''' </summary>
    Private Sub LoadJobOrderDetail(ByVal OrderSheetNo As String, ByVal JobNo As String)
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand

            sqlcmd = sqlconn.CreateCommand
            ' Style 103 formats DELIVERY_DATE as dd/mm/yyyy text. The temporary-material branch
            ' takes MAT_SPEC from its own row and renames MAT_SIZE to SIZE so that all branches
            ' share one column list.
            sqlcmd.CommandText = " select OS.ORDER_SHEET_NO, OS.JOB_NO, OS.JOB_TYPE, OS.CUST_CODE, OS.CUST_NAME " & _
                                 " , OS.DELIVERY_TO, convert(varchar(30),OS.DELIVERY_DATE,103) DELIVERY_DATE, OS.DELIVERY_TIME " & _
                                 " , OS.PALLETE_NO, OS.USE_PC, OS.USE_WT, OS.CUT_L, OS.USE_L, OS.EYE, OS.SCRAP_TO " & _
                                 " , OS.SIZE, OS.IN_NO, OS.REMAIN_QTY, OS.REMAIN_WT, OS.OD, OS.ID " & _
                                 " , OS.ALLOY, OS.TEMPER, OS.MAT_SPEC " & _
                                 " from " & _
                                 " " & vbTab & "(Select OS.ORDER_SHEET_NO, OS.JOB_NO, J.JOB_TYPE, OS.CUST_CODE, C.CUST_NAME " & _
                                 " " & vbTab & ", OS.DELIVERY_TO, convert(varchar(30),OS.DELIVERY_DATE,103) DELIVERY_DATE, OS.DELIVERY_TIME " & _
                                 " " & vbTab & ", OS.PALLETE_NO, OS.USE_PC, OS.USE_WT, OS.CUT_L, OS.USE_L, OS.EYE, OS.SCRAP_TO " & _
                                 " " & vbTab & ", MC.SIZE, MC.IN_NO, MC.REMAIN_QTY, MC.REMAIN_WT, MC.OD, MC.ID " & _
                                 " " & vbTab & ", MS.ALLOY, MS.TEMPER, MS.MAT_SPEC " & _
                                 " " & vbTab & "from CS_MOTHER_COIL MC, CS_ORDER_SHEET OS, CS_CUSTOMER C, CS_JOB_TYPE J, CS_MATERIAL M, CS_MATERIAL_SPEC MS " & _
                                 " " & vbTab & "where OS.PALLETE_NO = MC.MAT_NO " & _
                                 " " & vbTab & "and OS.CANCEL_FLAG is NULL " & _
                                 " " & vbTab & "and OS.CUST_CODE = C.CUST_CODE " & _
                                 " " & vbTab & "and OS.JOB_TYPE = J.TYPE_ID " & _
                                 " " & vbTab & "and MC.MAT_CODE = M.MAT_CODE " & _
                                 " " & vbTab & "and M.MAT_SPEC = MS.MAT_SPEC " & _
                                 " " & vbTab & "and OS.ORDER_SHEET_NO = @ORDER_SHEET_NO " & _
                                 " " & vbTab & "and OS.JOB_NO = @JOB_NO " & _
                                 " " & vbTab & " " & _
                                 " " & vbTab & "UNION " & _
                                 " " & vbTab & "select OS.ORDER_SHEET_NO, OS.JOB_NO, J.JOB_TYPE, OS.CUST_CODE, C.CUST_NAME " & _
                                 " " & vbTab & ", OS.DELIVERY_TO, convert(varchar(30),OS.DELIVERY_DATE,103) DELIVERY_DATE, OS.DELIVERY_TIME " & _
                                 " " & vbTab & ", OS.PALLETE_NO, OS.USE_PC, OS.USE_WT, OS.CUT_L, OS.USE_L, OS.EYE, OS.SCRAP_TO " & _
                                 " " & vbTab & ", FG.SIZE, FG.IN_NO, FG.REMAIN_QTY, FG.REMAIN_WT, FG.OD, FG.ID " & _
                                 " " & vbTab & ", MS.ALLOY, MS.TEMPER, MS.MAT_SPEC " & _
                                 " " & vbTab & "from CS_FINISH_GOODS FG, CS_ORDER_SHEET OS, CS_CUSTOMER C, CS_JOB_TYPE J, CS_MATERIAL M, CS_MATERIAL_SPEC MS " & _
                                 " " & vbTab & "where OS.PALLETE_NO = FG.PACK_NO " & _
                                 " " & vbTab & "and OS.CANCEL_FLAG is NULL " & _
                                 " " & vbTab & "and OS.CUST_CODE = C.CUST_CODE " & _
                                 " " & vbTab & "and OS.JOB_TYPE = J.TYPE_ID " & _
                                 " " & vbTab & "and FG.MAT_CODE = M.MAT_CODE " & _
                                 " " & vbTab & "and M.MAT_SPEC = MS.MAT_SPEC " & _
                                 " " & vbTab & "and OS.ORDER_SHEET_NO = @ORDER_SHEET_NO " & _
                                 " " & vbTab & "and OS.JOB_NO = @JOB_NO " & _
                                 " " & vbTab & " " & _
                                 " " & vbTab & "UNION " & _
                                 " " & vbTab & "select OS.ORDER_SHEET_NO, OS.JOB_NO, J.JOB_TYPE, OS.CUST_CODE, C.CUST_NAME " & _
                                 " " & vbTab & ", OS.DELIVERY_TO, convert(varchar(30),OS.DELIVERY_DATE,103) DELIVERY_DATE, OS.DELIVERY_TIME " & _
                                 " " & vbTab & ", OS.PALLETE_NO, OS.USE_PC, OS.USE_WT, OS.CUT_L, OS.USE_L, OS.EYE, OS.SCRAP_TO " & _
                                 " " & vbTab & ", TM.MAT_SIZE SIZE, TM.IN_NO, TM.REMAIN_QTY, TM.REMAIN_WT, TM.OD, TM.ID " & _
                                 " " & vbTab & ", MS.ALLOY, MS.TEMPER, TM.MAT_SPEC " & _
                                 " " & vbTab & "from CS_TEMP_MATERIAL TM, CS_ORDER_SHEET OS, CS_CUSTOMER C, CS_JOB_TYPE J, CS_MATERIAL_SPEC MS " & _
                                 " " & vbTab & "where OS.PALLETE_NO = TM.TEMP_MAT_NO " & _
                                 " " & vbTab & "and OS.CANCEL_FLAG is NULL " & _
                                 " " & vbTab & "and OS.CUST_CODE = C.CUST_CODE " & _
                                 " " & vbTab & "and OS.JOB_TYPE = J.TYPE_ID " & _
                                 " " & vbTab & "and TM.MAT_SPEC = MS.MAT_SPEC " & _
                                 " " & vbTab & "and OS.ORDER_SHEET_NO = @ORDER_SHEET_NO " & _
                                 " " & vbTab & "and OS.JOB_NO = @JOB_NO " & _
                                 " " & vbTab & ") OS "
            sqlcmd.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            sqlcmd.Parameters.AddWithValue("@JOB_NO", JobNo)
            Dim dr As SqlDataReader = sqlcmd.ExecuteReader

            ' Only the first row is used. When no row matches, the fields keep whatever values
            ' they already had.
            If dr.Read Then
                TbxCustCode.Text = dr("CUST_CODE").ToString
                TbxCustName.Text = dr("CUST_NAME").ToString
                TbxDeliveryTo.Text = dr("DELIVERY_TO").ToString
                TbxDeliveryDate.Text = dr("DELIVERY_DATE").ToString
                TbxDeliveryTime.Text = dr("DELIVERY_TIME").ToString
                TbxJobType.Text = dr("JOB_TYPE").ToString

                TbxPalleteNo.Text = dr("PALLETE_NO").ToString
                ' The material's IN_NO is what the form shows as the PO number.
                TbxPONo.Text = dr("IN_NO").ToString
                TbxMatRemainQty.Text = dr("REMAIN_QTY").ToString
                TbxMatRemainWt.Text = dr("REMAIN_WT").ToString
                TbxUseQty.Text = dr("USE_PC").ToString
                TbxUseWt.Text = dr("USE_WT").ToString

                TbxMatSpec.Text = dr("MAT_SPEC").ToString
                TbxMatSize.Text = dr("SIZE").ToString
                TbxMatTemper.Text = dr("TEMPER").ToString
                TbxMatAlloy.Text = dr("ALLOY").ToString
                TbxMatID.Text = dr("ID").ToString
                TbxMatOD.Text = dr("OD").ToString

                TbxCutL.Text = dr("CUT_L").ToString
                TbxUseL.Text = dr("USE_L").ToString
                TbxScrapTo.Text = dr("SCRAP_TO").ToString
                TbxEYE.Text = dr("EYE").ToString

            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Loads the saved cutting order for the sheet and job into the form. Through the ByRef
    ''' argument the caller receives IN_FLAG, which stays unchanged when no cutting order is found.
    ''' When IN_FLAG is "*" the stored actual cut date is shown and tab 4 is enabled; otherwise the
    ''' date is set to today.
    ''' </summary>
    Private Sub LoadCuttingOrderHeader(ByVal OrderSheetNo As String, ByVal JobNo As String, ByRef InFlag As String)
        Dim UnPlannedFlag As String = ""
        Dim Found As Boolean = False
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand

            sqlcmd = sqlconn.CreateCommand
            sqlcmd.CommandText = "select CUT_MACHINE, IN_FLAG, SCRAP_KG, TOPEND_KG, ACTUAL_SCRAP  " & _
                                 ", BEFORE_QTY, BEFORE_WT, USE_QTY, USE_WT, REMAIN_QTY, REMAIN_WT  " & _
                                 ", CONVERT(VARCHAR(10),ACTUAL_CUT_DATE,103) ACTUAL_CUT_DATE " & _
                                 ", CONVERT(VARCHAR(10),ISSUED_DATE,103) ISSUED_DATE " & _
                                 ", UNPLANNED_FLAG " & _
                                 " from CS_CUTTING_ORDER" & _
                                 " where ORDER_SHEET_NO = @ORDER_SHEET_NO and JOB_NO = @JOB_NO"
            sqlcmd.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            sqlcmd.Parameters.AddWithValue("@JOB_NO", JobNo)
            Dim dr As SqlDataReader = sqlcmd.ExecuteReader

            If dr.Read Then
                InFlag = dr("IN_FLAG").ToString
                UnPlannedFlag = dr("UNPLANNED_FLAG").ToString

                If InFlag = "*" Then
                    TbxActualCutDate.Text = dr("ACTUAL_CUT_DATE").ToString
                Else
                    TbxActualCutDate.Text = DateFunction.THDateNow
                End If

                TbxIssuedDate.Text = dr("ISSUED_DATE").ToString

                TbxCutMachine.Text = dr("CUT_MACHINE").ToString
                TbxScrapKGs.Text = dr("SCRAP_KG").ToString
                TbxTopEndKG.Text = dr("TOPEND_KG").ToString
                TbxActualScrap.Text = dr("ACTUAL_SCRAP").ToString

                ' The pallet and PO numbers are copied from fields that LoadJobOrderDetail must
                ' already have filled.
                TbxPalleteNo_R.Text = TbxPalleteNo.Text
                TbxPONo_R.Text = TbxPONo.Text
                TbxBeforeQty.Text = dr("BEFORE_QTY").ToString
                TbxBeforeWt.Text = dr("BEFORE_WT").ToString
                TbxUseQty_R.Text = dr("USE_QTY").ToString
                TbxUseWt_R.Text = dr("USE_WT").ToString
                TbxRemainQty_R.Text = dr("REMAIN_QTY").ToString
                TbxRemainWT_R.Text = dr("REMAIN_WT").ToString
                If InFlag = "*" Then
                    XtraTabPage4.PageEnabled = True
                End If
                Found = True


            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        ' Runs after the connection is closed, whether or not a cutting order was found. It relies
        ' on the pallet number, remain weight, scrap kg and top-end kg fields that were just
        ' filled.
        CheckScrap()
        If Not Found Then
            MsgBox("This Job has no Cutting Order yet.")
        Else
            ' Builds an input mask from the text before the first X of the material size. Example:
            ' "1.2x100xCOIL" gives "1.2", escaped to "1\.2", and the mask then accepts entries
            ' such as "1.2X50.25X300", "1.2X50X300/2" or "1.2X50XCOIL". The dot is escaped because
            ' the mask is a regular expression.
            Dim MatSizeArr As String() = TbxMatSize.Text.ToUpper.Split("X"c)
            Dim MatSize As String = MatSizeArr(0)
            MatSize = MatSize.Replace(".", "\.")
            ResSize_MAT.Mask.EditMask = MatSize & "X\d+(\.\d{1,2})?X((\d+(\.\d{1,2})?)(/\d+(\.\d{1,2})?)?|(COIL))"
            ' The finished-goods and defect size editors use the same mask as the material editor.
            ResSize_FG.Mask.EditMask = ResSize_MAT.Mask.EditMask
            ResSize_DEF.Mask.EditMask = ResSize_MAT.Mask.EditMask

            Try
                sqlconn.Open()
                Dim sqlcmd As SqlCommand
                sqlcmd = sqlconn.CreateCommand()
                ' Lists the part codes that are not cancelled and belong to materials of the
                ' loaded material spec.
                sqlcmd.CommandText = " select P.PART_CODE " & _
                                     " from CS_PART_CODE P, CS_MATERIAL M " & _
                                     " where P.MAT_CODE = M.MAT_CODE " & _
                                     "   and M.MAT_SPEC = @MAT_SPEC " & _
                                     "   and P.CANCEL_FLAG is null " & _
                                     " order by P.PART_CODE "
                sqlcmd.Parameters.AddWithValue("@MAT_SPEC", TbxMatSpec.Text.Trim)
                Dim dr As SqlDataReader = sqlcmd.ExecuteReader()

                ' The list is cleared only after the query succeeds, so a failed query leaves the
                ' previous codes in place.
                ResPartCode_FG.Items.Clear()

                Do While (dr.Read())
                    ResPartCode_FG.Items.Add(dr("PART_CODE").ToString)
                Loop
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Derives the scrap figures from the pallet's stock record, taken from either the mother coil
    ''' or the finished-goods pack. Consigned stock (CONSIGN_FLAG "*") gets scrap kg equal to the
    ''' stock remain weight minus the order's remain weight, floored at 0, and the actual scrap
    ''' field stays editable. Other stock gets actual scrap equal to scrap kg plus top-end kg, and
    ''' the field is locked. No matching row changes nothing.
    ''' </summary>
    Sub CheckScrap()
        Try
            ' Closing first means Open does not fail when the connection was left open.
            sqlconn.Close()
            sqlconn.Open()
            Dim sqlcmd As SqlCommand
            sqlcmd = sqlconn.CreateCommand
            sqlcmd.CommandText = "select MAT_NO ,REMAIN_WT , CONSIGN_FLAG from CS_MOTHER_COIL where MAT_NO = @PalleteNo " &
                                  " UNION " &
                                  " SELECT PACK_NO MAT_NO,REMAIN_WT , CONSIGN_FLAG FROM CS_FINISH_GOODS WHERE PACK_NO = @PalleteNo "
            sqlcmd.Parameters.AddWithValue("@PalleteNo", TbxPalleteNo.Text)

            Dim dr As SqlDataReader = sqlcmd.ExecuteReader()

            If dr.Read() Then

                If dr("CONSIGN_FLAG").ToString = "*" Then
                    TbxActualScrap.Enabled = True
                    ' Example: a stock remain weight of 500 and an order remain weight of 480 give
                    ' 20. An empty value counts as 0, and non-numeric text makes Convert throw,
                    ' which shows the error message.
                    TbxScrapKGs.Text = Convert.ToDecimal(IIf(dr("REMAIN_WT").ToString = "", 0, dr("REMAIN_WT").ToString)) - Convert.ToDecimal(IIf(TbxRemainWT_R.Text.Trim = "", 0, TbxRemainWT_R.Text.Trim))

                    ' A result such as 500 − 520 = −20 is shown as "0".
                    If Convert.ToDecimal(TbxScrapKGs.Text) < 0 Then
                        TbxScrapKGs.Text = "0"
                    End If
                Else
                    ' Example: a scrap kg of 12.5 and a top-end kg of 3 give an actual scrap of
                    ' 15.5. Empty fields count as 0.
                    TbxActualScrap.Text = Convert.ToDecimal(IIf(TbxScrapKGs.Text.Trim = "", 0, TbxScrapKGs.Text.Trim) + Convert.ToDecimal(IIf(TbxTopEndKG.Text.Trim = "", 0, TbxTopEndKG.Text.Trim)))
                    TbxActualScrap.Enabled = False
                End If


            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Checks the form in order and stops at the first problem: it shows a message, moves focus to
    ''' the field and returns False. Scrap weight is required only when a scrap number is given. The
    ''' three scrap-return fields are required only when CheckEdit1 is checked.
    ''' </summary>
    Private Function ValidatedSave() As Boolean
        If TbxOrderSheetNo.Text.Trim = "" Then
            MsgBox("Please Fill [Order Sheet No.] before Save.")
            TbxOrderSheetNo.Focus()
            Return False
        End If
        If CboJobNo.Text.Trim = "" Then
            MsgBox("Please Fill [Job No.] before Save.")
            CboJobNo.Focus()
            Return False
        End If
        If TbxActualCutDate.Text.Trim = "" Then
            MsgBox("Please Fill [Actual Cut Date] before Save.")
            TbxActualCutDate.Focus()
            Return False
        End If
        If TbxScrap.Text.Trim <> "" Then
            If TbxScrapWg.Text.Trim = "" Then
                MsgBox("Please Fill [Scrap Wg] before Save.")
                TbxScrapWg.Focus()
                Return False
            End If
        End If
        If CheckEdit1.Checked Then
            If TbxScrapReturnNo.Text.Trim = "" Then
                MsgBox("Please Fill [Scrap Return No.] before Save.")
                TbxScrapReturnNo.Focus()
                Return False
            End If
            If TbxScrapReturnQty.Text.Trim = "" Then
                MsgBox("Please Fill [Scrap Return Qty] before Save.")
                TbxScrapReturnQty.Focus()
                Return False
            End If
            If TbxScrapReturnWg.Text.Trim = "" Then
                MsgBox("Please Fill [Scrap Return Wt] before Save.")
                TbxScrapReturnWg.Focus()
                Return False
            End If
        End If

        ' Any defect pallet number that already exists as a finished goods pack blocks the save. A
        ' failed query shows its message and also blocks the save.
        For i As Integer = 0 To DataTable_Defect.Rows.Count - 1
            ' Each defect row opens and closes the connection separately.
            Try
                Dim sqlcmd As SqlCommand
                sqlconn.Open()
                sqlcmd = sqlconn.CreateCommand
                sqlcmd.CommandText = "select PACK_NO Found from CS_FINISH_GOODS where PACK_NO = @PACK_NO"
                sqlcmd.Parameters.AddWithValue("@PACK_NO", DataTable_Defect.Rows(i)("PACK_NO"))
                Dim dr As SqlDataReader = sqlcmd.ExecuteReader()
                If dr.Read Then
                    MsgBox("This Defect Pallet No. was Duplicated.")
                    GridView_DEF.Focus()
                    ' GetRowHandle turns the data-table index into the grid's row handle, so the
                    ' duplicated row is focused even when the grid is sorted.
                    GridView_DEF.FocusedRowHandle = GridView_DEF.GetRowHandle(i)
                    GridView_DEF.FocusedColumn = GridView_DEF.Columns("PACK_NO")
                    Return False
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
                Return False
            Finally
                sqlconn.Close()
            End Try
        Next

        ' The scrap number must be the order sheet number with its prefix changed to SCR, followed
        ' by "-" and the job number. Example: sheet "OS1234" and job "5" need "SCR1234-5". With
        ' branch code "CSNBOI", sheet "BS0012" and job "3" need "SCR0012-3". TbxScrap is compared
        ' untrimmed, so surrounding spaces fail the check.
        If TbxScrap.Text <> "" Then
            If FenvoRix.Configuration.CF_ACC_BRANCH_CODE = "CSNBOI" Then
                If TbxScrap.Text <> TbxOrderSheetNo.Text.Trim.Replace("BS", "SCR") & "-" & CboJobNo.Text.Trim Then
                    MsgBox("Please Check [Scrap No.] before Save.")
                    TbxScrap.Focus()
                    Return False
                End If
            Else
                If TbxScrap.Text <> TbxOrderSheetNo.Text.Trim.Replace("OS", "SCR") & "-" & CboJobNo.Text.Trim Then
                    MsgBox("Please Check [Scrap No.] before Save.")
                    TbxScrap.Focus()
                    Return False
                End If
            End If
        End If
        Return True

    End Function

#End Region


End Class
