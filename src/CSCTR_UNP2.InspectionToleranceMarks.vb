' Flags measurements typed into BandedGridView1 against limits stored in the same row, and keeps
' related cells of DataTable4 in step. One CellValueChanged handler branches on the edited column.
' W1, W2, T1, T2, B1, B2, C1, C2 and F get a "*" in their companion _C column when out of range,
' then a beep and a call to setOKNG. Second readings W2, T2, B2 and C2 are carried into the first
' reading of the row with the next CUT_L. OK, NG and SP are kept mutually exclusive, and L, L1 and
' OD are copied to other rows. Limits are read from, and marks written to, the focused row, while
' propagation edits DataTable4 rows.
Partial Public Class CSCTR_UNP2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each branch tests e.Column by reference, so exactly one branch runs per edit. Branches that
    ''' call setOKNG do so after their _C mark is written, so setOKNG always sees the updated mark.
    ''' </summary>
    Private Sub BandedGridView1_CellValueChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles BandedGridView1.CellValueChanged


        ' W1 is checked against LIMIT_WIDTH_MIN..LIMIT_WIDTH_MAX. For example, min 1.00, max 1.20
        ' and an entry of 1.25 gives W1_C = "*" and a beep, while 1.10 clears W1_C.
        If e.Column Is BandedGridView1.Columns("W1") Then

            ' Val turns blank or non-numeric text into 0, so such entries clear the mark without
            ' any range check.
            If Val(e.Value) <> 0 Then
                Dim limit_width_min As Decimal = 0
                Dim limit_width_max As Decimal = 0

                ' A limit whose text evaluates to 0 stays 0. With LIMIT_WIDTH_MAX at 0, every
                ' positive reading is outside the range and gets marked.
                If Val(BandedGridView1.GetFocusedRowCellValue("LIMIT_WIDTH_MAX").ToString) = 0 Then
                    limit_width_max = 0
                Else
                    limit_width_max = BandedGridView1.GetFocusedRowCellValue("LIMIT_WIDTH_MAX")
                End If

                If Val(BandedGridView1.GetFocusedRowCellValue("LIMIT_WIDTH_MIN").ToString) = 0 Then
                    limit_width_min = 0
                Else
                    limit_width_min = BandedGridView1.GetFocusedRowCellValue("LIMIT_WIDTH_MIN")
                End If

                ' Both bounds are inclusive, so a reading equal to a limit passes. The limits come
                ' from the focused row, not from the row identified by e.RowHandle.
                If Val(e.Value) >= limit_width_min And Val(e.Value) <= limit_width_max Then
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("W1_C"), "")
                Else
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("W1_C"), "*")
                    Media.SystemSounds.Beep.Play()
                End If
            Else
                BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("W1_C"), "")
            End If

            ' setOKNG runs even when the reading was cleared, so removing an entry is re-evaluated
            ' as well.
            setOKNG()

        End If
        ' W2 is checked against the same width limits as W1. It is also copied forward as the W1
        ' of the following cut.
        If e.Column Is BandedGridView1.Columns("W2") Then

            If Val(e.Value) <> 0 Then
                ' No copying is done when the focused row is the last row of the view. The range
                ' check below still runs.
                If BandedGridView1.IsLastRow Then
                Else

                    Dim row_sekarang As System.Data.DataRow = DataTable4.Rows.Item(BandedGridView1.GetDataSourceRowIndex(e.RowHandle))
                    Dim row_berikut As System.Data.DataRow = DataTable4.Rows.Item(BandedGridView1.GetDataSourceRowIndex(e.RowHandle + 1))

                    Dim x As System.Data.DataRow
                    ' Select() with no arguments returns an array of the current (non-deleted)
                    ' rows. The loop therefore walks a fixed list while fields are written. The
                    ' match is CUT_L one higher with equal CUT_W and WIDTH. For example, a row
                    ' with CUT_L 3, CUT_W 2 and WIDTH 50 passes its W2 to the row with CUT_L 4,
                    ' CUT_W 2 and WIDTH 50.
                    For Each x In DataTable4.Select()
                        If x("CUT_L") = Val(row_sekarang("CUT_L")) + 1 And x("CUT_W") = row_sekarang("CUT_W") And x("WIDTH") = row_sekarang("WIDTH") Then
                            x("W1") = row_sekarang("W2")
                            ' AcceptChanges commits the whole table after each copy. Every row's
                            ' RowState becomes Unchanged, so earlier pending edits in any row also
                            ' stop counting as changes.
                            DataTable4.AcceptChanges()
                        End If
                    Next

                End If

                Dim limit_width_min As Decimal = 0
                Dim limit_width_max As Decimal = 0

                If Val(BandedGridView1.GetFocusedRowCellValue("LIMIT_WIDTH_MAX").ToString) = 0 Then
                    limit_width_max = 0
                Else
                    limit_width_max = BandedGridView1.GetFocusedRowCellValue("LIMIT_WIDTH_MAX")
                End If

                If Val(BandedGridView1.GetFocusedRowCellValue("LIMIT_WIDTH_MIN").ToString) = 0 Then
                    limit_width_min = 0
                Else
                    limit_width_min = BandedGridView1.GetFocusedRowCellValue("LIMIT_WIDTH_MIN")
                End If

                If Val(e.Value) >= limit_width_min And Val(e.Value) <= limit_width_max Then
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("W2_C"), "")
                Else
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("W2_C"), "*")
                    Media.SystemSounds.Beep.Play()
                End If
            Else
                BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("W2_C"), "")
            End If

            setOKNG()

        End If
        ' T1 repeats the W1 logic, but its bounds come from LIMIT_THICK_MIN and LIMIT_THICK_MAX.
        If e.Column Is BandedGridView1.Columns("T1") Then

            If Val(e.Value) <> 0 Then
                Dim limit_width_min As Decimal = 0
                Dim limit_width_max As Decimal = 0

                If Val(BandedGridView1.GetFocusedRowCellValue("LIMIT_THICK_MAX").ToString) = 0 Then
                    limit_width_max = 0
                Else
                    limit_width_max = BandedGridView1.GetFocusedRowCellValue("LIMIT_THICK_MAX")
                End If

                If Val(BandedGridView1.GetFocusedRowCellValue("LIMIT_THICK_MIN").ToString) = 0 Then
                    limit_width_min = 0
                Else
                    limit_width_min = BandedGridView1.GetFocusedRowCellValue("LIMIT_THICK_MIN")
                End If

                If Val(e.Value) >= limit_width_min And Val(e.Value) <= limit_width_max Then
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("T1_C"), "")
                Else
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("T1_C"), "*")
                    Media.SystemSounds.Beep.Play()
                End If
            Else
                BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("T1_C"), "")
            End If

            setOKNG()

        End If
        ' T2 uses the thickness limits and is carried into T1 of the row with the next CUT_L and
        ' the same CUT_W and WIDTH.
        If e.Column Is BandedGridView1.Columns("T2") Then

            If Val(e.Value) <> 0 Then

                If BandedGridView1.IsLastRow Then
                Else

                    Dim row_sekarang As System.Data.DataRow = DataTable4.Rows.Item(BandedGridView1.GetDataSourceRowIndex(e.RowHandle))
                    Dim row_berikut As System.Data.DataRow = DataTable4.Rows.Item(BandedGridView1.GetDataSourceRowIndex(e.RowHandle + 1))

                    Dim x As System.Data.DataRow
                    For Each x In DataTable4.Select()
                        If x("CUT_L") = Val(row_sekarang("CUT_L")) + 1 And x("CUT_W") = row_sekarang("CUT_W") And x("WIDTH") = row_sekarang("WIDTH") Then
                            x("T1") = row_sekarang("T2")
                            ' This commits the table the same way as the W2 branch, once per
                            ' matched row.
                            DataTable4.AcceptChanges()
                        End If
                    Next

                End If

                Dim limit_width_min As Decimal = 0
                Dim limit_width_max As Decimal = 0

                If Val(BandedGridView1.GetFocusedRowCellValue("LIMIT_THICK_MAX").ToString) = 0 Then
                    limit_width_max = 0
                Else
                    limit_width_max = BandedGridView1.GetFocusedRowCellValue("LIMIT_THICK_MAX")
                End If

                If Val(BandedGridView1.GetFocusedRowCellValue("LIMIT_THICK_MIN").ToString) = 0 Then
                    limit_width_min = 0
                Else
                    limit_width_min = BandedGridView1.GetFocusedRowCellValue("LIMIT_THICK_MIN")
                End If

                If Val(e.Value) >= limit_width_min And Val(e.Value) <= limit_width_max Then
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("T2_C"), "")
                Else
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("T2_C"), "*")
                    Media.SystemSounds.Beep.Play()
                End If
            Else
                BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("T2_C"), "")
            End If

            setOKNG()

        End If
        ' Burr readings have only an upper limit. The lower bound is fixed at 0, so a negative
        ' entry is always marked.
        If e.Column Is BandedGridView1.Columns("B1") Then

            If Val(e.Value) <> 0 Then
                Dim limit_width_min As Decimal = 0
                Dim limit_width_max As Decimal = 0

                If Val(BandedGridView1.GetFocusedRowCellValue("LIMIT_BURR_MAX").ToString) = 0 Then
                    limit_width_max = 0
                Else
                    limit_width_max = BandedGridView1.GetFocusedRowCellValue("LIMIT_BURR_MAX")
                End If

                ' Example: LIMIT_BURR_MAX 0.05 with an entry of 0.06 marks B1_C. An entry of 0.05
                ' passes.
                If Val(e.Value) >= 0 And Val(e.Value) <= limit_width_max Then
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("B1_C"), "")
                Else
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("B1_C"), "*")
                    Media.SystemSounds.Beep.Play()
                End If
            Else
                BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("B1_C"), "")
            End If

            setOKNG()

        End If
        ' B2 is copied forward only to the next row in view order, not found by searching the
        ' table.
        If e.Column Is BandedGridView1.Columns("B2") Then

            If Val(e.Value) <> 0 Then

                If BandedGridView1.IsLastRow Then
                Else

                    Dim row_sekarang As System.Data.DataRow = DataTable4.Rows.Item(BandedGridView1.GetDataSourceRowIndex(e.RowHandle))
                    Dim row_berikut As System.Data.DataRow = DataTable4.Rows.Item(BandedGridView1.GetDataSourceRowIndex(e.RowHandle + 1))
                    If row_berikut IsNot Nothing Then
                        ' The copy happens only when that next row has CUT_L one higher and CUT_W
                        ' equal to 1. For example, CUT_L 3 followed by CUT_L 4 with CUT_W 1
                        ' receives B1 = B2. Unlike the W2 and T2 branches, no AcceptChanges
                        ' follows, so the row stays modified.
                        If row_berikut("CUT_L") = Val(row_sekarang("CUT_L")) + 1 And row_berikut("CUT_W") = 1 Then
                            row_berikut("B1") = row_sekarang("B2")
                        End If
                    End If

                End If

                Dim limit_width_min As Decimal = 0
                Dim limit_width_max As Decimal = 0

                If Val(BandedGridView1.GetFocusedRowCellValue("LIMIT_BURR_MAX").ToString) = 0 Then
                    limit_width_max = 0
                Else
                    limit_width_max = BandedGridView1.GetFocusedRowCellValue("LIMIT_BURR_MAX")
                End If

                If Val(e.Value) >= 0 And Val(e.Value) <= limit_width_max Then
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("B2_C"), "")
                Else
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("B2_C"), "*")
                    Media.SystemSounds.Beep.Play()
                End If
            Else
                BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("B2_C"), "")
            End If

            setOKNG()

        End If
        ' Camber uses only LIMIT_CAMBER_MAX, with 0 as the lower bound, like the burr check.
        If e.Column Is BandedGridView1.Columns("C1") Then

            If Val(e.Value) <> 0 Then
                Dim limit_width_min As Decimal = 0
                Dim limit_width_max As Decimal = 0

                If Val(BandedGridView1.GetFocusedRowCellValue("LIMIT_CAMBER_MAX").ToString) = 0 Then
                    limit_width_max = 0
                Else
                    limit_width_max = BandedGridView1.GetFocusedRowCellValue("LIMIT_CAMBER_MAX")
                End If

                If Val(e.Value) >= 0 And Val(e.Value) <= limit_width_max Then
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("C1_C"), "")
                Else
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("C1_C"), "*")
                    Media.SystemSounds.Beep.Play()
                End If
            Else
                BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("C1_C"), "")
            End If

            setOKNG()

        End If
        ' C2 follows the B2 pattern: it is copied into C1 of the next view row when that row is
        ' the next CUT_L with CUT_W 1.
        If e.Column Is BandedGridView1.Columns("C2") Then

            If Val(e.Value) <> 0 Then

                If BandedGridView1.IsLastRow Then
                Else

                    Dim row_sekarang As System.Data.DataRow = DataTable4.Rows.Item(BandedGridView1.GetDataSourceRowIndex(e.RowHandle))
                    Dim row_berikut As System.Data.DataRow = DataTable4.Rows.Item(BandedGridView1.GetDataSourceRowIndex(e.RowHandle + 1))

                    If row_berikut IsNot Nothing Then
                        If row_berikut("CUT_L") = Val(row_sekarang("CUT_L")) + 1 And row_berikut("CUT_W") = 1 Then
                            row_berikut("C1") = row_sekarang("C2")
                        End If
                    End If

                End If

                Dim limit_width_min As Decimal = 0
                Dim limit_width_max As Decimal = 0

                If Val(BandedGridView1.GetFocusedRowCellValue("LIMIT_CAMBER_MAX").ToString) = 0 Then
                    limit_width_max = 0
                Else
                    limit_width_max = BandedGridView1.GetFocusedRowCellValue("LIMIT_CAMBER_MAX")
                End If

                If Val(e.Value) >= 0 And Val(e.Value) <= limit_width_max Then
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("C2_C"), "")
                Else
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("C2_C"), "*")
                    Media.SystemSounds.Beep.Play()
                End If
            Else
                BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("C2_C"), "")
            End If

            setOKNG()

        End If
        ' Flatness has a single reading, F, with no forward copy. It is checked against
        ' 0..LIMIT_FLATNESS_MAX.
        If e.Column Is BandedGridView1.Columns("F") Then

            If Val(e.Value) <> 0 Then
                Dim limit_width_min As Decimal = 0
                Dim limit_width_max As Decimal = 0

                If Val(BandedGridView1.GetFocusedRowCellValue("LIMIT_FLATNESS_MAX").ToString) = 0 Then
                    limit_width_max = 0
                Else
                    limit_width_max = BandedGridView1.GetFocusedRowCellValue("LIMIT_FLATNESS_MAX")
                End If

                If Val(e.Value) >= 0 And Val(e.Value) <= limit_width_max Then
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("F_C"), "")
                Else
                    BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("F_C"), "*")
                    Media.SystemSounds.Beep.Play()
                End If
            Else
                BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("F_C"), "")
            End If

            setOKNG()

        End If

        ' OK, NG and SP act as exclusive tick marks holding "*". Setting one to "*" clears the
        ' other two.
        If e.Column Is BandedGridView1.Columns("OK") Then

            Dim row1 As System.Data.DataRow
            ' For handle -999998 the row comes straight from the view through GetDataRow. Any
            ' other handle is mapped through its data-source index into DataTable4.
            If e.RowHandle = -999998 Then
                row1 = BandedGridView1.GetDataRow(e.RowHandle) 'row input-an baru
            Else
                row1 = DataTable4.Rows.Item(BandedGridView1.GetDataSourceRowIndex(e.RowHandle))
            End If
            If row1("OK").ToString = "*" Then

                row1("NG") = DBNull.Value
                row1("SP") = DBNull.Value

            Else

                ' Any value other than "*" is reset to null together with the other two marks, so
                ' a row ends with either exactly one "*" or none.
                row1("OK") = System.DBNull.Value
                row1("NG") = DBNull.Value
                row1("SP") = DBNull.Value

            End If

        End If
        ' This is the NG mark, with the same exclusive handling as OK.
        If e.Column Is BandedGridView1.Columns("NG") Then

            Dim row1 As System.Data.DataRow
            If e.RowHandle = -999998 Then
                row1 = BandedGridView1.GetDataRow(e.RowHandle) 'row input-an baru
            Else
                row1 = DataTable4.Rows.Item(BandedGridView1.GetDataSourceRowIndex(e.RowHandle))
            End If

            If row1("NG").ToString = "*" Then
                row1("OK") = System.DBNull.Value
                row1("SP") = DBNull.Value
            Else
                row1("OK") = System.DBNull.Value
                row1("NG") = DBNull.Value
                row1("SP") = DBNull.Value
            End If

        End If
        ' This is the SP mark, with the same exclusive handling as OK and NG.
        If e.Column Is BandedGridView1.Columns("SP") Then

            Dim row1 As System.Data.DataRow
            If e.RowHandle = -999998 Then
                row1 = BandedGridView1.GetDataRow(e.RowHandle) 'row input-an baru
            Else
                row1 = DataTable4.Rows.Item(BandedGridView1.GetDataSourceRowIndex(e.RowHandle))
            End If

            If row1("SP").ToString = "*" Then
                row1("OK") = System.DBNull.Value
                row1("NG") = DBNull.Value
            Else
                row1("OK") = DBNull.Value
                row1("NG") = DBNull.Value
                row1("SP") = DBNull.Value
            End If

        End If

        ' This branch compares against a column of GridView1, not BandedGridView1. When it
        ' matches, the entered length is written to L of every row of DataTable4.
        If e.Column Is GridView1.Columns("L") Then
            Dim length As Decimal
            ' The assignment converts the cell value implicitly to Decimal, so a value that cannot
            ' be converted raises an exception here.
            length = e.Value

            Dim x As System.Data.DataRow
            For Each x In DataTable4.Rows
                ' Deleted rows are skipped because writing a field of a deleted DataRow throws.
                If x.RowState <> DataRowState.Deleted Then
                    x("L") = length
                End If
            Next

        End If

        ' L1 entered on the row with CUT_W 1 is shared by every row with the same CUT_L. Entries
        ' on other CUT_W rows stay local.
        If e.Column Is BandedGridView1.Columns("L1") Then

            Dim row1 As System.Data.DataRow
            If e.RowHandle = -999998 Then
                row1 = BandedGridView1.GetDataRow(e.RowHandle) 'row input-an baru
            Else
                row1 = DataTable4.Rows.Item(BandedGridView1.GetDataSourceRowIndex(e.RowHandle))
            End If
            ' CUT_L text is converted implicitly to Integer, so rows are matched numerically. For
            ' example, "4" and "4.0" both match cut 4.
            Dim cutL As Integer = row1("CUT_L").ToString
            ' Both conditions are evaluated because And does not short-circuit. A zero entry is
            ' not propagated.
            If Val(e.Value) <> 0 And Val(row1("CUT_W").ToString) = 1 Then
                Dim x As System.Data.DataRow
                For Each x In DataTable4.Select()
                    If CDbl(x("CUT_L").ToString) = cutL Then
                        x("L1") = e.Value
                        ' This is the same per-row AcceptChanges as in the W2 branch, so the
                        ' copied L1 values are committed immediately.
                        DataTable4.AcceptChanges()
                    End If
                Next
            End If

        End If

        ' OD is spread like L1: an entry on the CUT_W 1 row is copied to every row of the same
        ' cut.
        If e.Column Is BandedGridView1.Columns("OD") Then

            Dim row1 As System.Data.DataRow
            If e.RowHandle = -999998 Then
                row1 = BandedGridView1.GetDataRow(e.RowHandle) 'row input-an baru
            Else
                row1 = DataTable4.Rows.Item(BandedGridView1.GetDataSourceRowIndex(e.RowHandle))
            End If
            ' Unlike L1, CUT_L is compared here as text. "4" and "4.0" would count as different
            ' cuts.
            Dim cutL As String = row1("CUT_L").ToString
            If Val(e.Value) <> 0 And Val(row1("CUT_W").ToString) = 1 Then
                Dim x As System.Data.DataRow
                For Each x In DataTable4.Select()
                    If x("CUT_L").ToString = cutL Then
                        x("OD") = e.Value
                        DataTable4.AcceptChanges()
                    End If
                Next
            End If

        End If

    End Sub


End Class
