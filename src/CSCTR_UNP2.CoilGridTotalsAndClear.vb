' Keeps per-pallet totals and a coil-detail summary in step with coil rows as they are edited in
' two grids, and prepares or resets the form's lookup, job list and input fields. The material
' grid feeds DataTable_RemainMat and the finished-goods grid feeds DataTable_FG. Both handlers
' follow the same path: optionally copy the edited value across the pack, sum the pack's rows,
' write the totals into the matching summary rows, and for weight edits rebuild the COIL_DETAIL
' text. The order-sheet and job controls are filled from SQL Server through the shared sqlconn
' connection.
Imports System.Data.SqlClient
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.DXErrorProvider
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Data


Partial Public Class CSCTR_UNP2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs after a COIL_WT or COIL_QTY cell changes in the material grid; other columns are
    ''' ignored. Every pack match reads PACK_NO from the focused row, so the edited row is taken to
    ''' be the focused one.
    ''' </summary>
    Private Sub GridView1_CellValueChanged(ByVal sender As Object, ByVal e As CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        Dim view As GridView = CType(GridControl_MAT.FocusedView, GridView)
        ''''' COIL_WT '''''
        If e.Column Is view.Columns("COIL_WT") Then
            ''' ข้อมูลในแถวแรก '''
            Dim row As DataRow = DataTable1.Rows(0)
            ''' ลำดับของแถว '''
            Dim rowHandle As Integer = view.GetDataSourceRowIndex(e.RowHandle)
            ''' เลือก แถวแรก '''
            If rowHandle = 0 Then
                ' Only when the edited row is the first row of the data source is its value copied
                ' to every row sharing its PACK_NO, so editing the first row sets the whole pack
                ' at once.
                For Each ROW0 As DataRow In DataTable1.Rows
                    If ROW0("PACK_NO").ToString = view.GetFocusedRowCellValue("PACK_NO").ToString Then
                        ' Val reads only the leading number of the text, so a value such as
                        ' "12.5kg" becomes 12.5 and non-numeric text becomes 0.
                        ROW0("COIL_WT") = Val(view.GetFocusedRowCellValue("COIL_WT").ToString())
                    End If
                Next
            End If
            ''''จำนวนพาเลท'''
            Dim totalken As Decimal = 0
            ' Sums COIL_WT over the rows of the focused pack; for rows weighing 10, 10 and 5 the
            ' total is 25.
            For Each Row1 As DataRow In DataTable1.Rows
                If Row1("PACK_NO").ToString = view.GetFocusedRowCellValue("PACK_NO").ToString Then
                    totalken = totalken + Val(Row1("COIL_WT").ToString)
                End If
            Next
            ''''นำจำนวนCoil ของพาเลทที่ตรงกับรายการในพาเลทเดียวกัน ไปบวกในPalleteเดียวกันให้ตรง'''
            For Each RowRemain As DataRow In DataTable_RemainMat.Rows
                ' Deleted rows are skipped because reading a field of a deleted DataRow throws.
                If RowRemain.RowState <> DataRowState.Deleted Then
                    ' Remaining-material rows are keyed by PALLETE_NO, which is matched against
                    ' the grid's PACK_NO.
                    If RowRemain("PALLETE_NO").ToString = view.GetFocusedRowCellValue("PACK_NO").ToString Then
                        RowRemain("TOTAL_WT") = totalken
                    End If
                End If
            Next
            ''''นำCoilNoไปใส่ในCELL COIL_DETAIL ของเศษคงเหลือ'''
            Dim text1 As String = ""
            Dim textLast As String = ""
            Dim textLast0 As String = ""
            Dim arrnum As Integer
            Dim text2 As String = ""
            Dim texttemp As Integer = 1
            ' Loop0 counts the pack's rows so the next loop can tell when it reaches the last one,
            ' where texttemp equals Loop0.
            Dim Loop0 As Integer = 0
            If Loop0 = 0 Then
                For Each Row30 As DataRow In DataTable1.Rows
                    If Row30("PACK_NO").ToString = view.GetFocusedRowCellValue("PACK_NO").ToString Then
                        Loop0 = Loop0 + 1
                    End If
                Next
            End If
            ' Builds COIL_DETAIL by walking the pack's rows in DataTable1 order. Consecutive rows
            ' with equal weight merge into one run shown as "first coil-last suffix = weight", and
            ' a change of weight closes the run. For example, A-1 = 10, A-2 = 10 and A-3 = 5 give
            ' "A-1-2 = 10,A-3 = 5".
            For Each Row3 As DataRow In DataTable1.Rows
                If Row3("PACK_NO").ToString = view.GetFocusedRowCellValue("PACK_NO").ToString Then
                    ''''ครั้งแรกใช้ or เท่ากับว่าเข้าลูปของParamแรกปล่าว'''
                    If text1 = "" Then
                        ''''ใบเดียวที่ใช้'''
                        If texttemp = Loop0 Then
                            ' A pack with a single row gives just "coil = weight".
                            text1 = Row3("COIL_NO").ToString + " = " + Row3("COIL_WT").ToString
                        Else
                            ''''ถ้าใบแรกจะใช้ไม่หมด เ"'''
                            text1 = Row3("COIL_NO").ToString
                            ' Opens the first run. textLast holds the run's weight and textLast0
                            ' holds the latest coil in the run.
                            textLast = Row3("COIL_WT").ToString
                            ''''textLast0คือค่าMAX COIL_NOก่อนตัด '''
                            textLast0 = Row3("COIL_NO").ToString
                        End If
                    Else
                        If texttemp = Loop0 Then
                            ''''เมื่อลูปสุดท้ายมาZ30=Z10+Z19,ABCD=Z10+Z19+41+E22
                            ''''ถ้า textLast ไม่เท่ากับ COIL_WT'''
                            If Val(textLast) <> Val(Row3("COIL_WT").ToString) Then
                                Dim where As Char() = {"-"}
                                ' The suffix is whatever follows the last hyphen in the coil
                                ' number. A number with no hyphen is used whole.
                                Dim strArr3 As String() = textLast0.Split(where)
                                ''''คำนวณ ตรงทุบเอา Cell COIL_NOเปลี่ยนไปตามการตัดของพาเลท'''
                                arrnum = strArr3.Length - 1
                                ' On the last row with a different weight, the run is closed with
                                ' the previous coil's suffix and weight, and the last row is added
                                ' on its own. In the example this appends "-2 = 10,A-3 = 5".
                                text1 = text1 + "-" + strArr3(arrnum) + " = " + textLast.ToString + "," + Row3("COIL_NO").ToString + " = " + Row3("COIL_WT").ToString
                                ''''ถ้ามันตัดหมด'''
                            Else
                                Dim where As Char() = {"-"}
                                ' On the last row with the same weight, the run is extended to
                                ' this row's own suffix. A-1 = 10 and A-2 = 10 give "A-1-2 = 10".
                                Dim strArr3 As String() = Row3("COIL_NO").ToString.Split(where)
                                ''''คำนวณ ตรงทุบเอา Cell COIL_NOเปลี่ยนไปตามการตัดของพาเลท'''
                                arrnum = strArr3.Length - 1
                                text1 = text1 + "-" + strArr3(arrnum) + " = " + textLast.ToString
                                ' These values are not read again, because this is the final row.
                                textLast = Row3("COIL_WT").ToString
                                textLast0 = Row3("COIL_NO").ToString
                            End If
                        Else
                            ''''ถ้าใบแรกจะใช้ไม่หมด  ABCD=Z10+Z19+41'''
                            If Val(textLast) <> Val(Row3("COIL_WT").ToString) Then
                                ''''คำนวณ ตรงทุบเอา Cell COIL_NOเปลี่ยนไปตามการตัดของพาเลท'''
                                Dim where As Char() = {"-"}
                                ' On a middle row with a different weight, the open run is closed
                                ' and this row's coil number opens a new one without a weight yet.
                                Dim strArr3 As String() = textLast0.Split(where)
                                arrnum = strArr3.Length - 1
                                text1 = text1 + "-" + strArr3(arrnum) + " = " + textLast.ToString + "," + Row3("COIL_NO").ToString
                                ''''textLast0คือค่าMAX COIL_NOก่อนตัด '''
                                textLast = Row3("COIL_WT").ToString
                                textLast0 = Row3("COIL_NO").ToString
                            Else
                                ' On a middle row with the same weight, the run only moves its
                                ' last coil forward. Nothing is appended until the weight changes
                                ' or the rows run out.
                                textLast = Row3("COIL_WT").ToString
                                textLast0 = Row3("COIL_NO").ToString
                            End If
                        End If
                    End If
                    ' texttemp is the 1-based position of the row within the pack, counting
                    ' matching rows only.
                    texttemp = texttemp + 1
                End If
            Next

            ' Every non-deleted remaining-material row for this pallet receives the same detail
            ' text.
            For Each Row2 As DataRow In DataTable_RemainMat.Rows
                If Row2.RowState <> DataRowState.Deleted Then
                    If Row2("PALLETE_NO").ToString = view.GetFocusedRowCellValue("PACK_NO").ToString Then
                        Row2("COIL_DETAIL") = (text1)
                    End If
                End If
            Next
        End If

        ''''''''''' COIL_QTY '''''''
        If e.Column Is view.Columns("COIL_QTY") Then
            ''' ข้อมูลในแถวแรก '''
            Dim row As DataRow = DataTable1.Rows(0)
            ' The quantity branch follows the same steps as the weight branch but does not rebuild
            ' COIL_DETAIL.
            Dim rowHandle As Integer = view.GetDataSourceRowIndex(e.RowHandle)
            If rowHandle = 0 Then
                For Each ROW0 As DataRow In DataTable1.Rows
                    If ROW0("PACK_NO").ToString = view.GetFocusedRowCellValue("PACK_NO").ToString Then
                        ROW0("COIL_QTY") = Val(view.GetFocusedRowCellValue("COIL_QTY").ToString())
                    End If
                Next
            End If
            ''''จำนวนพาเลท'''
            Dim totalken As Integer = 0
            ' totalken is an Integer, but Val returns a Double, so the running sum is rounded back
            ' to a whole number after each addition.
            For Each Row1 As DataRow In DataTable1.Rows
                If Row1("PACK_NO").ToString = view.GetFocusedRowCellValue("PACK_NO").ToString Then
                    totalken = totalken + Val(Row1("COIL_QTY").ToString)
                End If
            Next
            ''''นำจำนวนCoil ของพาเลทที่ตรงกับรายการในพาเลทเดียวกัน ไปบวกในPalleteเดียวกันให้ตรง'''
            For Each RowRemain As DataRow In DataTable_RemainMat.Rows
                If RowRemain.RowState <> DataRowState.Deleted Then
                    If RowRemain("PALLETE_NO").ToString = view.GetFocusedRowCellValue("PACK_NO").ToString Then
                        ' Overwrites TOTAL_QTY with the fresh sum, so repeated edits do not
                        ' accumulate.
                        RowRemain("TOTAL_QTY") = totalken
                    End If
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' The finished-goods counterpart of the material handler. It reads DataTable2 and writes to
    ''' DataTable_FG using the same copy, total and detail steps.
    ''' </summary>
    Private Sub GridView2_CellValueChanged(ByVal sender As Object, ByVal e As CellValueChangedEventArgs) Handles GridView2.CellValueChanged
        ' The view comes from GridControl_FG's focused view, not from the sender.
        Dim view As GridView = CType(GridControl_FG.FocusedView, GridView)
        If e.Column Is view.Columns("COIL_WT") Then
            ''' ข้อมูลในแถวแรก '''
            Dim row As DataRow = DataTable2.Rows(0)
            ''' ลำดับของแถว '''
            Dim rowHandle As Integer = view.GetDataSourceRowIndex(e.RowHandle)
            If rowHandle = 0 Then
                For Each ROW0 As DataRow In DataTable2.Rows
                    If ROW0("PACK_NO").ToString = view.GetFocusedRowCellValue("PACK_NO").ToString Then
                        ROW0("COIL_WT") = Val(view.GetFocusedRowCellValue("COIL_WT").ToString())
                    End If
                Next
            End If
            ''''จำนวนพาเลท'''
            Dim totalken As Decimal = 0
            For Each Row1 As DataRow In DataTable2.Rows
                If Row1("PACK_NO").ToString = view.GetFocusedRowCellValue("PACK_NO").ToString Then
                    totalken = totalken + Val(Row1("COIL_WT").ToString)
                End If
            Next
            ' Unlike the remaining-material table, finished-goods rows are matched on their own
            ' PACK_NO column.
            For Each RowRemain As DataRow In DataTable_FG.Rows
                If RowRemain.RowState <> DataRowState.Deleted Then
                    If RowRemain("PACK_NO").ToString = view.GetFocusedRowCellValue("PACK_NO").ToString Then
                        RowRemain("TOTAL_WT") = totalken
                    End If
                End If
            Next
            ''''นำCoilNoไปใส่ในCELL COIL_DETAIL ของเศษคงเหลือ'''
            Dim text1 As String = ""
            Dim textLast As String = ""
            Dim textLast0 As String = ""
            Dim arrnum As Integer
            Dim text2 As String = ""
            Dim texttemp As Integer = 1
            Dim Loop0 As Integer = 0
            If Loop0 = 0 Then
                For Each Row30 As DataRow In DataTable2.Rows
                    If Row30("PACK_NO").ToString = view.GetFocusedRowCellValue("PACK_NO").ToString Then
                        Loop0 = Loop0 + 1
                    End If
                Next
            End If
            ' Uses the same run-merging rules as the material grid. Equal consecutive weights
            ' collapse to "first-last suffix = weight", and a change of weight starts a new
            ' comma-separated entry.
            For Each Row3 As DataRow In DataTable2.Rows
                If Row3("PACK_NO").ToString = view.GetFocusedRowCellValue("PACK_NO").ToString Then
                    ''''ครั้งแรกใช้ or เท่ากับว่าเข้าลูปของParamแรกปล่าว'''
                    If text1 = "" Then
                        ''''ใบเดียวที่ใช้'''
                        If texttemp = Loop0 Then
                            text1 = Row3("COIL_NO").ToString + " = " + Row3("COIL_WT").ToString
                        Else
                            ''''ถ้าใบแรกจะใช้ไม่หมด เ"'''
                            text1 = Row3("COIL_NO").ToString
                            textLast = Row3("COIL_WT").ToString
                            ''''textLast0คือค่าMAX COIL_NOก่อนตัด '''
                            textLast0 = Row3("COIL_NO").ToString
                        End If
                    Else
                        If texttemp = Loop0 Then
                            ''''เมื่อลูปสุดท้ายมาZ30=Z10+Z19,ABCD=Z10+Z19+41+E22
                            ''''ถ้า textLast ไม่เท่ากับ COIL_WT'''
                            If Val(textLast) <> Val(Row3("COIL_WT").ToString) Then
                                Dim where As Char() = {"-"}
                                Dim strArr3 As String() = textLast0.Split(where)
                                ''''คำนวณ ตรงทุบเอา Cell COIL_NOเปลี่ยนไปตามการตัดของพาเลท'''
                                arrnum = strArr3.Length - 1
                                ' For example, FG-1 = 20, FG-2 = 20 and FG-3 = 15 end here as
                                ' "FG-1-2 = 20,FG-3 = 15".
                                text1 = text1 + "-" + strArr3(arrnum) + " = " + textLast.ToString + "," + Row3("COIL_NO").ToString + " = " + Row3("COIL_WT").ToString
                                ''''ถ้ามันตัดหมด'''
                            Else
                                Dim where As Char() = {"-"}
                                Dim strArr3 As String() = Row3("COIL_NO").ToString.Split(where)
                                ''''คำนวณ ตรงทุบเอา Cell COIL_NOเปลี่ยนไปตามการตัดของพาเลท'''
                                arrnum = strArr3.Length - 1
                                text1 = text1 + "-" + strArr3(arrnum) + " = " + textLast.ToString
                                textLast = Row3("COIL_WT").ToString
                                textLast0 = Row3("COIL_NO").ToString
                            End If
                        Else
                            ''''ถ้าใบแรกจะใช้ไม่หมด  ABCD=Z10+Z19+41'''
                            If Val(textLast) <> Val(Row3("COIL_WT").ToString) Then
                                ''''คำนวณ ตรงทุบเอา Cell COIL_NOเปลี่ยนไปตามการตัดของพาเลท'''
                                Dim where As Char() = {"-"}
                                Dim strArr3 As String() = textLast0.Split(where)
                                arrnum = strArr3.Length - 1
                                text1 = text1 + "-" + strArr3(arrnum) + " = " + textLast.ToString + "," + Row3("COIL_NO").ToString
                                ''''textLast0คือค่าMAX COIL_NOก่อนตัด '''
                                textLast = Row3("COIL_WT").ToString
                                textLast0 = Row3("COIL_NO").ToString
                            Else
                                textLast = Row3("COIL_WT").ToString
                                textLast0 = Row3("COIL_NO").ToString
                            End If
                        End If
                    End If
                    texttemp = texttemp + 1
                End If
            Next
            For Each Row2 As DataRow In DataTable_FG.Rows
                If Row2.RowState <> DataRowState.Deleted Then
                    If Row2("PACK_NO").ToString = view.GetFocusedRowCellValue("PACK_NO").ToString Then
                        ' TOTAL_WT and COIL_DETAIL are written together, so both reflect the same
                        ' pass over the pack's rows.
                        Row2("COIL_DETAIL") = (text1)
                    End If
                End If
            Next
        End If

        ' A quantity edit only refreshes TOTAL_QTY. COIL_DETAIL keeps the text from the last
        ' weight edit.
        If e.Column Is view.Columns("COIL_QTY") Then
            ''' ข้อมูลในแถวแรก '''
            Dim row As DataRow = DataTable2.Rows(0)
            ''' ลำดับของแถว '''
            Dim rowHandle As Integer = view.GetDataSourceRowIndex(e.RowHandle)
            If rowHandle = 0 Then
                For Each ROW0 As DataRow In DataTable2.Rows
                    If ROW0("PACK_NO").ToString = view.GetFocusedRowCellValue("PACK_NO").ToString Then
                        ' As with weights, editing the first data-source row pushes its quantity
                        ' to every row of that pack.
                        ROW0("COIL_QTY") = Val(view.GetFocusedRowCellValue("COIL_QTY").ToString())
                    End If
                Next
            End If
            '''''''''''n/ จำนวน Coilเปลี่ยน -change excess auto cal next row n/ total wt''
            Dim totalken As Integer = 0
            For Each Row1 As DataRow In DataTable2.Rows
                If Row1("PACK_NO").ToString = view.GetFocusedRowCellValue("PACK_NO").ToString Then
                    totalken = totalken + Val(Row1("COIL_QTY").ToString)
                End If
            Next
            ' Recomputed from all rows of the pack on every edit. Quantities 3, 4 and 2 give
            ' TOTAL_QTY 9.
            For Each RowRemain As DataRow In DataTable_FG.Rows
                If RowRemain.RowState <> DataRowState.Deleted Then
                    If RowRemain("PACK_NO").ToString = view.GetFocusedRowCellValue("PACK_NO").ToString Then
                        RowRemain("TOTAL_QTY") = totalken
                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Loads the customer PO numbers that are neither cancelled nor closed, ordered by number, into
    ''' dvMain for the lookup binding.
    ''' </summary>
    Private Sub InitData()
        Dim MasterDS As New DataSet()
        Dim MasterDA As SqlDataAdapter = New SqlDataAdapter()
        MasterDA.SelectCommand = sqlconn.CreateCommand
        MasterDA.SelectCommand.CommandText = "select CUST_PO_NO from CS_CUST_PO where CANCEL_FLAG is null and CLOSE_FLAG is null order by CUST_PO_NO"
        ' SqlDataAdapter.Fill opens the connection itself if it is closed and returns it to that
        ' state, so no explicit Open is needed here.
        MasterDA.Fill(MasterDS, "CS_CUST_PO")
        Dim DVM As New DataViewManager(MasterDS)
        ' dvMain is a view over the filled CS_CUST_PO table, and InitLookUp binds to it.
        dvMain = DVM.CreateDataView(MasterDS.Tables("CS_CUST_PO"))
    End Sub

    ''' <summary>
    ''' Configures the PO grid lookup. Its EditValue is bound to CUST_PO_NO in dvMain, so InitData
    ''' should run first to set dvMain. The drop-down rows come from dvDropDown.
    ''' </summary>
    Private Sub InitLookUp()
        ''''Bind data to the second combobox control.
        Me.gridLookup.DataBindings.Add("EditValue", dvMain, "CUST_PO_NO")
        ''''Disable Auto Populating of columns
        gridLookup.Properties.View.OptionsBehavior.AutoPopulateColumns = False
        ''''Assign the DataView to the LookUpEdit
        gridLookup.Properties.DataSource = dvDropDown

        '''' Specify the DataNames that will populate the Edit and ValueMember respectively
        gridLookup.Properties.DisplayMember = "CUST_PO_NO"
        ' Display and value use the same column, so the chosen PO number is both shown and stored.
        gridLookup.Properties.ValueMember = "CUST_PO_NO"

        ''''Add columns manually
        Dim column As DevExpress.XtraGrid.Columns.GridColumn
        ' Auto-populate is turned off above, so this single CUST_PO_NO column is the only one the
        ' popup shows.
        column = gridLookup.Properties.View.Columns.AddField("CUST_PO_NO")
        column.VisibleIndex = 0
        column.Caption = "CUST_PO_NO"

        ' Sizes the column to its content before the popup width is fixed at 300.
        gridLookup.Properties.View.BestFitColumns()

        ''''the combobox popup width
        gridLookup.Properties.PopupFormWidth = 300
    End Sub
    ''' <summary>
    ''' Returns the form to its initial entry state: text boxes are emptied, checks are unticked,
    ''' combos are set to no value and DataSet1's rows are cleared.
    ''' </summary>
    Private Sub ClearControl()
        ' The actual cut date is the one field prefilled rather than blanked.
        TbxActualCutDate.Text = DateFunction.THDateNow()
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
        ' The fourth tab stays unusable until it is enabled again elsewhere. CheckEdit1 is
        ' unticked alongside it.
        XtraTabPage4.PageEnabled = False

        TbxMatNoCheck.Text = ""

        TbxMicrometerSheet.Text = ""
        TbxVernierSheet.Text = ""
        TbxDialGuageSheet.Text = ""
        TbxOtherSheet.Text = ""
        TbxInspectionSheetUserID.Text = ""
        ChkFilmColor.Checked = False
        ChkNoFilm.Checked = False
        ChkExBeside.Checked = False
        ChkExOnFire.Checked = False
        ChkBottomMelt.Checked = False
        ChkTopMelt.Checked = False
        TbxFilmColor.Text = ""
        tbxLengthMc.Text = ""

        ' Clearing DataSet1 removes the rows from every table in it while keeping the schema for
        ' the next load.
        DataSet1.Clear()

        cboSlitBurr.EditValue = Nothing
        cboSlitCable.EditValue = Nothing
        cboSlitEye.EditValue = Nothing
        cboSlitPacking.EditValue = Nothing
        cboSlitPackType.EditValue = Nothing
        cboSlitPalletType.EditValue = Nothing
        cboSlitSample.EditValue = Nothing
        cboSlitSpacer.EditValue = Nothing
        cboSlitSpool.EditValue = Nothing
        cboSlitUnderPallet.EditValue = Nothing

        ' Order sheet, job number and save are unlocked for a new entry, and cancel is disabled.
        TbxOrderSheetNo.Enabled = True
        TbxActualScrap.Enabled = True
        CboJobNo.Enabled = True
        BtnSave.Enabled = True
        BtnCancel.Enabled = False

        ' Inspection defaults to on, with both inspection tabs shown.
        IsInspectionCustomer = True
        XtraTabInspection.PageVisible = True
        XtraTabSheetInspection.PageVisible = True
    End Sub

    ''' <summary>
    ''' Fills the job-number combo with the active jobs of one order sheet whose job type is 1, 2 or
    ''' 6.
    ''' </summary>
    Private Sub GenJobNoList(ByVal OrderSheetNo As String)
        Try
            sqlconn.Open()

            Dim cmd As SqlCommand = sqlconn.CreateCommand
            ' Converting JOB_NO to int sorts the jobs numerically, so 9 comes before 10. This
            ' conversion requires every matching JOB_NO to be numeric.
            cmd.CommandText = "select ORDER_SHEET_NO, JOB_NO from CS_ORDER_SHEET " + _
                              "where CANCEL_FLAG is null and (JOB_TYPE = 1 or JOB_TYPE = 2 or JOB_TYPE = 6) and " + _
                              "ORDER_SHEET_NO = @ORDER_SHEET_NO " + _
                              "order by Convert(int,JOB_NO)"

            ' The order sheet number is passed as a parameter rather than concatenated into the
            ' SQL text.
            cmd.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)

            Dim myreader As SqlDataReader = cmd.ExecuteReader

            ' The old items are cleared only after the query has run, so if opening the connection
            ' or running the query fails, the previous list stays.
            CboJobNo.Properties.Items.Clear()
            While myreader.Read()
                CboJobNo.Properties.Items.Add(myreader("JOB_NO").ToString)
            End While
        Catch ex As Exception
            ' Any error is reported in a message box and not rethrown, so callers continue as if
            ' the list was filled.
            MsgBox(ex.Message)
        Finally
            ' The connection is closed whether or not the read succeeded.
            sqlconn.Close()
        End Try

    End Sub
End Class
