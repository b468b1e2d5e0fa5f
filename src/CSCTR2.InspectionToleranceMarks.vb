' Grades inspection readings typed into BandedGridView1 and keeps related cells of DataTable4 in
' step. One CellValueChanged handler branches on the edited column. Width, thickness, burr, camber
' and flatness readings are checked against the LIMIT_* values of the focused row. A mark ("@",
' "+", blank or "*") goes into the matching _C column, "*" also plays a beep, and setOKNG is
' called afterwards. Second readings (W2, T2, B2, C2) are copied forward as the first reading of
' the row for the next CUT_L, the OK, NG and SP columns keep at most one "*" after an edit, and L,
' L1 and OD are spread to other rows of DataTable4.
Imports System.Media
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid

Partial Public Class CSCTR2
    Inherits System.Windows.Forms.Form

    '----- W -----'
    Private Sub BandedGridView1_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles BandedGridView1.CellValueChanged
        ' Each block below is guarded by its own e.Column test. The six width bounds declared here
        ' are shared by the W1 and W2 blocks and are reset to 0 before each use.
        Dim width_act_max, width_act_min, width_plu_max, width_plu_min, width_min_max, width_min_min As Decimal
        If e.Column Is BandedGridView1.Columns("W1") Then
            ' A zero or non-numeric reading skips grading and only blanks W1_C, because Val turns
            ' text that does not start with a number into 0.
            If Val(e.Value) <> 0 Then

                width_act_min = 0 : width_act_max = 0 : width_plu_min = 0 : width_plu_max = 0 : width_min_min = 0 : width_min_max = 0

                ' Limits are read from the focused row, not from e.RowHandle. A missing or zero
                ' maximum leaves all three upper bounds at 0.
                If Val(BandedGridView1.GetFocusedRowCellValue("LIMIT_WIDTH_MAX").ToString) = 0 Then
                    width_act_max = 0 : width_min_max = 0 : width_plu_max = 0
                Else
                    ' Upper bands: width_min_max is 0.05 below the maximum and width_plu_max is
                    ' 0.03 below it, so a maximum of 10.20 gives 10.15 and 10.17.
                    width_act_max = BandedGridView1.GetFocusedRowCellValue("LIMIT_WIDTH_MAX") : width_min_max = BandedGridView1.GetFocusedRowCellValue("LIMIT_WIDTH_MAX") - 0.05 : width_plu_max = BandedGridView1.GetFocusedRowCellValue("LIMIT_WIDTH_MAX") - 0.03
                End If

                If Val(BandedGridView1.GetFocusedRowCellValue("LIMIT_WIDTH_MIN").ToString) = 0 Then
                    width_act_min = 0 : width_min_min = 0 : width_plu_min = 0
                Else
                    ' The lower bands mirror the upper ones: a minimum of 10.00 gives
                    ' width_plu_min 10.03 and width_min_min 10.05.
                    width_act_min = BandedGridView1.GetFocusedRowCellValue("LIMIT_WIDTH_MIN") : width_min_min = BandedGridView1.GetFocusedRowCellValue("LIMIT_WIDTH_MIN") + 0.05 : width_plu_min = BandedGridView1.GetFocusedRowCellValue("LIMIT_WIDTH_MIN") + 0.03
                End If

                ' And binds tighter than Or, so each test is two ranges joined by Or. With minimum
                ' 10.00 and maximum 10.20, the readings 10.02 and 10.16 give "@", 10.04 gives "+",
                ' 10.10 gives blank and 10.25 gives "*". With a zero maximum every upper bound is
                ' 0, so any positive reading ends at "*".
                If Val(e.Value) >= width_act_min And Val(e.Value) <= width_plu_min Or Val(e.Value) >= width_min_max And Val(e.Value) <= width_act_max Then
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("W1_C"), "@")
                ElseIf Val(e.Value) >= width_act_min And Val(e.Value) <= width_min_min Or Val(e.Value) >= width_plu_max And Val(e.Value) <= width_act_max Then
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("W1_C"), "+")
                ElseIf Val(e.Value) >= width_act_min And Val(e.Value) <= width_act_max Then
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("W1_C"), "")
                Else
                    ' The reading is outside both limits, so it is marked "*" and the system beep
                    ' gives the operator an audible alert.
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("W1_C"), "*")
                    SystemSounds.Beep.Play()
                End If
            Else
                BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("W1_C"), "")
            End If
            ' setOKNG runs after the mark is written, for zero and nonzero readings alike, so it
            ' sees the current W1_C.
            setOKNG()
        End If


        If e.Column Is BandedGridView1.Columns("W2") Then
            If Val(e.Value) <> 0 Then
                ' On the last view row there is no following cut, so nothing is copied forward,
                ' but grading below still runs.
                If BandedGridView1.IsLastRow = True Then
                Else
                    ' drv is the edited row, found in DataTable4 through the view's data source
                    ' index.
                    Dim drv As DataRow = DataTable4.Rows(BandedGridView1.GetDataSourceRowIndex(e.RowHandle))
                    Dim drv1 As DataRow = DataTable4.Rows(BandedGridView1.GetDataSourceRowIndex(e.RowHandle + 1))

                    ' Every DataTable4 row whose CUT_L is one higher and whose CUT_W and WIDTH
                    ' match gets this W2 as its W1. A cut's second width therefore becomes the
                    ' next cut's first. For example, CUT_L 3 with W2 10.12 sets W1 to 10.12 on the
                    ' matching CUT_L 4 row. AcceptChanges after each copy commits every pending
                    ' change in the table, so those rows no longer show as modified.
                    For Each row As DataRow In DataTable4.Select()
                        If row("CUT_L") = Val(drv("CUT_L")) + 1 And row("CUT_W") = drv("CUT_W") And row("WIDTH") = drv("WIDTH") Then
                            row("W1") = drv("W2")
                            DataTable4.AcceptChanges()
                        Else
                        End If
                    Next
                End If

                ' The bounds are the same as in the W1 block and are again read from the focused
                ' row. Only the target mark column, W2_C, differs.
                width_act_min = 0 : width_act_max = 0 : width_plu_min = 0 : width_plu_max = 0 : width_min_min = 0 : width_min_max = 0

                If Val(BandedGridView1.GetFocusedRowCellValue("LIMIT_WIDTH_MAX").ToString) = 0 Then
                    width_act_max = 0 : width_min_max = 0 : width_plu_max = 0
                Else
                    width_act_max = BandedGridView1.GetFocusedRowCellValue("LIMIT_WIDTH_MAX") : width_min_max = BandedGridView1.GetFocusedRowCellValue("LIMIT_WIDTH_MAX") - 0.05 : width_plu_max = BandedGridView1.GetFocusedRowCellValue("LIMIT_WIDTH_MAX") - 0.03
                End If

                If Val(BandedGridView1.GetFocusedRowCellValue("LIMIT_WIDTH_MIN").ToString) = 0 Then
                    width_act_min = 0 : width_min_min = 0 : width_plu_min = 0
                Else
                    width_act_min = BandedGridView1.GetFocusedRowCellValue("LIMIT_WIDTH_MIN") : width_min_min = BandedGridView1.GetFocusedRowCellValue("LIMIT_WIDTH_MIN") + 0.05 : width_plu_min = BandedGridView1.GetFocusedRowCellValue("LIMIT_WIDTH_MIN") + 0.03
                End If

                If Val(e.Value) >= width_act_min And Val(e.Value) <= width_plu_min Or Val(e.Value) >= width_min_max And Val(e.Value) <= width_act_max Then
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("W2_C"), "@")
                ElseIf Val(e.Value) >= width_act_min And Val(e.Value) <= width_min_min Or Val(e.Value) >= width_plu_max And Val(e.Value) <= width_act_max Then
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("W2_C"), "+")
                ElseIf Val(e.Value) >= width_act_min And Val(e.Value) <= width_act_max Then
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("W2_C"), "")
                Else
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("W2_C"), "*")
                    SystemSounds.Beep.Play()
                End If
            Else
                BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("W2_C"), "")
            End If
            ' As for W1, setOKNG follows the W2_C update.
            setOKNG()
        End If

        '----- T ------'
        If e.Column Is BandedGridView1.Columns("T1") Then
            If Val(e.Value) <> 0 Then
                Dim thick_act_min, thick_act_max, thick_plu_min, thick_plu_max As Decimal

                thick_act_min = 0 : thick_act_max = 0 : thick_plu_min = 0 : thick_plu_max = 0

                ' Thickness uses a single 0.005 band at each end instead of the two width bands,
                ' so it never produces "@".
                If Val(BandedGridView1.GetFocusedRowCellValue("LIMIT_THICK_MAX").ToString) = 0 Then
                    thick_act_max = 0 : thick_plu_max = 0
                Else
                    thick_act_max = BandedGridView1.GetFocusedRowCellValue("LIMIT_THICK_MAX") : thick_plu_max = BandedGridView1.GetFocusedRowCellValue("LIMIT_THICK_MAX") - 0.005
                End If

                If Val(BandedGridView1.GetFocusedRowCellValue("LIMIT_THICK_MIN").ToString) = 0 Then
                    thick_act_min = 0 : thick_plu_min = 0
                Else
                    thick_act_min = BandedGridView1.GetFocusedRowCellValue("LIMIT_THICK_MIN") : thick_plu_min = BandedGridView1.GetFocusedRowCellValue("LIMIT_THICK_MIN") + 0.005
                End If

                ' With minimum 0.500 and maximum 0.550, thick_plu_min is 0.505 and thick_plu_max
                ' is 0.545. Then 0.503 or 0.548 gives "+", 0.520 gives blank, and 0.560 or 0.490
                ' gives "*" with a beep.
                If (Val(e.Value) >= thick_act_min And Val(e.Value) <= thick_plu_min) Or (Val(e.Value) >= thick_plu_max And Val(e.Value) <= thick_act_max) Then
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("T1_C"), "+")
                ElseIf Val(e.Value) >= thick_act_min And Val(e.Value) <= thick_act_max Then
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("T1_C"), "")
                Else
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("T1_C"), "*")
                    SystemSounds.Beep.Play()
                End If

            Else
                BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("T1_C"), "")
            End If
            setOKNG()
        End If

        If e.Column Is BandedGridView1.Columns("T2") Then
            If Val(e.Value) <> 0 Then
                ' As with W2, the last view row copies nothing forward.
                If BandedGridView1.IsLastRow = True Then
                Else
                    Dim drv As DataRow = DataTable4.Rows(BandedGridView1.GetDataSourceRowIndex(e.RowHandle))
                    Dim drv1 As DataRow = DataTable4.Rows(BandedGridView1.GetDataSourceRowIndex(e.RowHandle + 1))

                    ' T2 is copied into T1 of the row with the next CUT_L and the same CUT_W and
                    ' WIDTH, with AcceptChanges committing the table after each copy, as in the W2
                    ' block.
                    For Each row As DataRow In DataTable4.Select()
                        If row("CUT_L") = Val(drv("CUT_L")) + 1 And row("CUT_W") = drv("CUT_W") And row("WIDTH") = drv("WIDTH") Then
                            row("T1") = drv("T2")
                            DataTable4.AcceptChanges()
                        Else
                        End If
                    Next
                End If

                Dim thick_act_min, thick_act_max, thick_plu_min, thick_plu_max As Decimal

                thick_act_min = 0 : thick_act_max = 0 : thick_plu_min = 0 : thick_plu_max = 0

                If Val(BandedGridView1.GetFocusedRowCellValue("LIMIT_THICK_MAX").ToString) = 0 Then
                    thick_act_max = 0 : thick_plu_max = 0
                Else
                    thick_act_max = BandedGridView1.GetFocusedRowCellValue("LIMIT_THICK_MAX") : thick_plu_max = BandedGridView1.GetFocusedRowCellValue("LIMIT_THICK_MAX") - 0.005
                End If

                If Val(BandedGridView1.GetFocusedRowCellValue("LIMIT_THICK_MIN").ToString) = 0 Then
                    thick_act_min = 0 : thick_plu_min = 0
                Else
                    thick_act_min = BandedGridView1.GetFocusedRowCellValue("LIMIT_THICK_MIN") : thick_plu_min = BandedGridView1.GetFocusedRowCellValue("LIMIT_THICK_MIN") + 0.005
                End If

                ' The bands and marks are the same as for T1, written to T2_C.
                If (Val(e.Value) >= thick_act_min And Val(e.Value) <= thick_plu_min) Or (Val(e.Value) >= thick_plu_max And Val(e.Value) <= thick_act_max) Then
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("T2_C"), "+")
                ElseIf (Val(e.Value) >= thick_act_min And Val(e.Value) <= thick_act_max) Then
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("T2_C"), "")
                Else
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("T2_C"), "*")
                    SystemSounds.Beep.Play()
                End If
            Else
                BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("T2_C"), "")
            End If
            setOKNG()
        End If

        If e.Column Is BandedGridView1.Columns("B1") Then
            If Val(e.Value) <> 0 Then
                Dim burr_act_min, burr_act_max As Decimal

                burr_act_min = 0 : burr_act_max = 0

                ' Burr has only a maximum. The pass range runs from 0 up to LIMIT_BURR_MAX
                ' inclusive, so a negative reading or one above the maximum gets "*". With no
                ' maximum set, every nonzero reading gets "*".
                If Val(BandedGridView1.GetFocusedRowCellValue("LIMIT_BURR_MAX").ToString) = 0 Then
                    burr_act_max = 0
                Else
                    burr_act_max = BandedGridView1.GetFocusedRowCellValue("LIMIT_BURR_MAX")
                End If

                ' With a maximum of 0.02, a reading of 0.015 gives blank and 0.03 gives "*" and a
                ' beep.
                If Val(e.Value) >= 0 And Val(e.Value) <= burr_act_max Then
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("B1_C"), "")
                Else
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("B1_C"), "*")
                    SystemSounds.Beep.Play()
                End If
            Else
                BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("B1_C"), "")
            End If
            setOKNG()
        End If

        If e.Column Is BandedGridView1.Columns("B2") Then
            If Val(e.Value) <> 0 Then
                If BandedGridView1.IsLastRow = True Then
                Else
                    Dim drv As DataRow = DataTable4.Rows(BandedGridView1.GetDataSourceRowIndex(e.RowHandle))
                    Dim drv1 As DataRow = DataTable4.Rows(BandedGridView1.GetDataSourceRowIndex(e.RowHandle + 1))

                    ' Unlike W2 and T2, only the next row in view order is checked. It must have a
                    ' CUT_L one higher and CUT_W equal to 1, and it then takes this B2 as its B1.
                    ' No AcceptChanges follows, so that edit stays pending in the table.
                    If Not drv1 Is Nothing Then
                        If drv1("CUT_L") = Val(drv("CUT_L")) + 1 And drv1("CUT_W") = 1 Then
                            drv1("B1") = drv("B2")
                        End If
                    End If
                End If

                Dim burr_act_min, burr_act_max As Decimal

                burr_act_min = 0 : burr_act_max = 0

                ' B2 is graded exactly like B1, with the result going to B2_C.
                If Val(BandedGridView1.GetFocusedRowCellValue("LIMIT_BURR_MAX").ToString) = 0 Then
                    burr_act_max = 0
                Else
                    burr_act_max = BandedGridView1.GetFocusedRowCellValue("LIMIT_BURR_MAX")
                End If

                If Val(e.Value) >= 0 And Val(e.Value) <= burr_act_max Then
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("B2_C"), "")
                Else
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("B2_C"), "*")
                    SystemSounds.Beep.Play()
                End If
            Else
                BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("B2_C"), "")
            End If
            setOKNG()
        End If

        If e.Column Is BandedGridView1.Columns("C1") Then
            If Val(e.Value) <> 0 Then
                Dim camber_act_min, camber_act_max As Decimal

                camber_act_min = 0 : camber_act_max = 0

                ' Camber is graded like burr: a reading from 0 to LIMIT_CAMBER_MAX inclusive
                ' passes with a blank mark, and anything else gets "*".
                If Val(BandedGridView1.GetFocusedRowCellValue("LIMIT_CAMBER_MAX").ToString) = 0 Then
                    camber_act_max = 0
                Else
                    camber_act_max = BandedGridView1.GetFocusedRowCellValue("LIMIT_CAMBER_MAX")
                End If

                If Val(e.Value) >= 0 And Val(e.Value) <= camber_act_max Then
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("C1_C"), "")
                Else
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("C1_C"), "*")
                    SystemSounds.Beep.Play()
                End If
            Else
                BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("C1_C"), "")
            End If
            setOKNG()
        End If

        If e.Column Is BandedGridView1.Columns("C2") Then
            If Val(e.Value) <> 0 Then
                If BandedGridView1.IsLastRow = True Then
                Else
                    Dim drv As DataRow = DataTable4.Rows(BandedGridView1.GetDataSourceRowIndex(e.RowHandle))
                    Dim drv1 As DataRow = DataTable4.Rows(BandedGridView1.GetDataSourceRowIndex(e.RowHandle + 1))

                    ' C2 is carried forward as the next view row's C1 under the same CUT_L + 1 and
                    ' CUT_W = 1 test used for B2.
                    If Not drv1 Is Nothing Then
                        If drv1("CUT_L") = Val(drv("CUT_L")) + 1 And drv1("CUT_W") = 1 Then
                            drv1("C1") = drv("C2")
                        End If
                    End If
                End If

                Dim camber_act_min, camber_act_max As Decimal

                camber_act_min = 0 : camber_act_max = 0

                If Val(BandedGridView1.GetFocusedRowCellValue("LIMIT_CAMBER_MAX").ToString) = 0 Then
                    camber_act_max = 0
                Else
                    camber_act_max = BandedGridView1.GetFocusedRowCellValue("LIMIT_CAMBER_MAX")
                End If

                ' C2 is graded like C1, with the mark going to C2_C.
                If Val(e.Value) >= 0 And Val(e.Value) <= camber_act_max Then
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("C2_C"), "")
                Else
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("C2_C"), "*")
                    SystemSounds.Beep.Play()
                End If
            Else
                BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("C2_C"), "")
            End If
            setOKNG()
        End If

        If e.Column Is BandedGridView1.Columns("F") Then
            If Val(e.Value) <> 0 Then
                Dim flat_act_min, flat_act_max As Decimal

                flat_act_min = 0 : flat_act_max = 0

                ' Flatness has a single reading, so nothing is copied forward. It is graded like
                ' burr and camber against LIMIT_FLATNESS_MAX.
                If Val(BandedGridView1.GetFocusedRowCellValue("LIMIT_FLATNESS_MAX").ToString) = 0 Then
                    flat_act_max = 0
                Else
                    flat_act_max = BandedGridView1.GetFocusedRowCellValue("LIMIT_FLATNESS_MAX")
                End If

                If Val(e.Value) >= 0 And Val(e.Value) <= flat_act_max Then
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("F_C"), "")
                Else
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("F_C"), "*")
                    SystemSounds.Beep.Play()
                End If
            Else
                BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("F_C"), "")
            End If
            setOKNG()
        End If

        If e.Column Is BandedGridView1.Columns("OK") Then
            Dim drv As DataRow = Nothing
            ' For the handle -999998 the row is fetched from the view with GetDataRow. Any other
            ' handle is mapped to its DataTable4 row through the data source index.
            If e.RowHandle = -999998 Then
                drv = BandedGridView1.GetDataRow(e.RowHandle)
            Else
                drv = DataTable4.Rows(BandedGridView1.GetDataSourceRowIndex(e.RowHandle))
            End If

            ' OK, NG and SP work as mutually exclusive "*" flags. Setting OK to "*" clears the
            ' other two, and any other value in OK clears all three, so after an edit at most one
            ' of them is set.
            If drv.Item("OK").ToString = "*" Then
                drv("NG") = DBNull.Value
                drv("SP") = DBNull.Value
            Else
                drv.Item("OK") = DBNull.Value
                drv("NG") = DBNull.Value
                drv("SP") = DBNull.Value
            End If
        End If

        If e.Column Is BandedGridView1.Columns("NG") Then
            Dim drv As DataRow = Nothing
            If e.RowHandle = -999998 Then
                drv = BandedGridView1.GetDataRow(e.RowHandle)
            Else
                drv = DataTable4.Rows(BandedGridView1.GetDataSourceRowIndex(e.RowHandle))
            End If

            ' NG follows the same rule: "*" keeps only NG set, and anything else clears all three.
            If drv.Item("NG").ToString = "*" Then
                drv("OK") = DBNull.Value
                drv("SP") = DBNull.Value
            Else
                drv.Item("OK") = DBNull.Value
                drv.Item("NG") = DBNull.Value
                drv.Item("SP") = DBNull.Value
            End If
        End If

        If e.Column Is BandedGridView1.Columns("SP") Then
            Dim drv As DataRow = Nothing
            If e.RowHandle = -999998 Then
                drv = BandedGridView1.GetDataRow(e.RowHandle)
            Else
                drv = DataTable4.Rows(BandedGridView1.GetDataSourceRowIndex(e.RowHandle))
            End If

            ' SP follows the same rule: "*" keeps only SP set, and anything else clears all three.
            If drv.Item("SP").ToString = "*" Then
                drv("OK") = DBNull.Value
                drv("NG") = DBNull.Value
            Else
                drv.Item("OK") = DBNull.Value
                drv.Item("NG") = DBNull.Value
                drv.Item("SP") = DBNull.Value
            End If
        End If

        ' This test compares against a column of GridView1, a different view from the other
        ' blocks. The new L is written to every DataTable4 row, so all rows share one L.
        If e.Column Is GridView1.Columns("L") Then
            Dim l As Decimal = e.Value

            For Each drv As DataRow In DataTable4.Rows
                ' Deleted rows are skipped because their current field values cannot be read or
                ' written.
                If drv.RowState <> DataRowState.Deleted Then
                    drv("L") = l
                End If
            Next

        End If

        If e.Column Is BandedGridView1.Columns("L1") Then
            Dim drv As DataRow = Nothing
            If e.RowHandle = -999998 Then
                drv = BandedGridView1.GetDataRow(e.RowHandle)
            Else
                drv = DataTable4.Rows(BandedGridView1.GetDataSourceRowIndex(e.RowHandle))
            End If

            ' cut_l holds the edited row's CUT_L, and rows are matched by comparing their CUT_L
            ' text with it.
            Dim cut_l As Integer = drv("CUT_L").ToString

            ' Only a nonzero L1 entered on a CUT_W 1 row is spread to every row with the same
            ' CUT_L. For example, entering L1 on CUT_L 2, CUT_W 1 fills L1 for the CUT_L 2 rows of
            ' every CUT_W. AcceptChanges commits the table after each copy.
            If Val(e.Value) <> 0 And Val(drv("CUT_W").ToString) = 1 Then
                For Each row As DataRow In DataTable4.Select()
                    If row("CUT_L").ToString = cut_l Then
                        row("L1") = e.Value
                        DataTable4.AcceptChanges()
                    End If
                Next
            End If


        End If

        If e.Column Is BandedGridView1.Columns("OD") Then
            Dim drv As DataRow = Nothing
            If e.RowHandle = -999998 Then
                drv = BandedGridView1.GetDataRow(e.RowHandle)
            Else
                drv = DataTable4.Rows(BandedGridView1.GetDataSourceRowIndex(e.RowHandle))
            End If

            ' Here CUT_L is kept as text and compared with each row's CUT_L text.
            Dim cut_l As String = drv("CUT_L").ToString

            ' OD follows the same rule as L1: only a nonzero value entered on a CUT_W 1 row is
            ' copied to all rows sharing its CUT_L, with AcceptChanges after each copy.
            If Val(e.Value) <> 0 And Val(drv("CUT_W").ToString) = 1 Then
                For Each row As DataRow In DataTable4.Select()
                    If row("CUT_L").ToString = cut_l Then
                        row("OD") = e.Value
                        DataTable4.AcceptChanges()
                    End If
                Next
            End If

        End If
    End Sub

End Class
