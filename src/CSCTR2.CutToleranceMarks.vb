' Grades each measurement typed into BandedGridView2 against limit columns on the same grid row
' and writes a marker into the matching "_C" column. The marker is blank when the reading is
' within limits, "+" or "@" when it sits inside a narrow band next to a limit, and "*" with a
' system beep when it is out of range. Thickness, width and length readings use both limits plus a
' band; cross readings use both limits only; burr, wave and flatness readings are checked from
' zero up to a maximum, and setOKNGCOIL is called after each graded column. An edit to OK, NG or
' SP that sets "*" clears the other two, and any other value clears all three. An OD entry is
' copied to every DataTable5 row with the same cut length.
Imports System.Net.Sockets
Imports System.Data.DataTable
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing
Imports System.Data.SqlClient
Imports System.Drawing.Font
Imports System.Drawing.FontFamily
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.Shared
Imports CrystalDecisions.ReportSource
Imports DevExpress.XtraEditors.Filtering
Imports System.IO.Ports
Imports System.Media
Partial Public Class CSCTR2
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Runs once per changed cell, and at most one of the If blocks below does any work, because
    ''' each one tests a different column. Limits are read from the focused row, and markers are
    ''' written to it, rather than to e.RowHandle, so grading relies on the edited cell being in the
    ''' focused row.
    ''' </summary>
    Private Sub BandedGridView2_CellValueChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles BandedGridView2.CellValueChanged
        ' Thickness uses LIMIT_THICK_MIN and LIMIT_THICK_MAX, with a 0.005 warning band just
        ' inside each limit.
        If e.Column Is BandedGridView2.Columns("T1") Then
            ' A reading that Val turns into 0 counts as not measured: it is not graded and its
            ' marker is cleared.
            If Val(e.Value) <> 0 Then
                Dim T1MIN As Decimal = 0
                Dim T1MAX As Decimal = 0
                Dim T1SMIN As Decimal = 0
                Dim T1SMAX As Decimal = 0
                ' A limit that Val reads as 0 leaves both that limit and its band edge at 0. With
                ' the maximum at 0, any positive reading falls outside [MIN, MAX] and is marked
                ' "*". With the minimum at 0, the low band becomes [0, 0], which a nonzero reading
                ' can never hit.
                If Val(BandedGridView2.GetFocusedRowCellValue("LIMIT_THICK_MAX").ToString) = 0 Then
                    T1MAX = 0
                    T1SMAX = 0
                Else
                    T1MAX = BandedGridView2.GetFocusedRowCellValue("LIMIT_THICK_MAX")
                    ' SMAX is where the upper warning band starts. For example, a maximum of 1.100
                    ' gives SMAX 1.095, so readings from 1.095 through 1.100 are flagged.
                    T1SMAX = BandedGridView2.GetFocusedRowCellValue("LIMIT_THICK_MAX") - 0.005
                End If
                If Val(BandedGridView2.GetFocusedRowCellValue("LIMIT_THICK_MIN").ToString) = 0 Then
                    T1MIN = 0
                    T1SMIN = 0
                Else
                    T1MIN = BandedGridView2.GetFocusedRowCellValue("LIMIT_THICK_MIN")
                    ' SMIN is where the lower warning band ends. For example, a minimum of 1.000
                    ' gives SMIN 1.005.
                    T1SMIN = BandedGridView2.GetFocusedRowCellValue("LIMIT_THICK_MIN") + 0.005
                End If


                ' The band test must come before the plain range test, because every band reading
                ' is also inside [MIN, MAX]; if the order were reversed, "+" would never be set.
                ' With limits 1.000 to 1.100, a reading of 1.003 gives "+", 1.050 gives a blank,
                ' and 1.120 gives "*". All bounds are inclusive.
                If (Val(e.Value) >= T1MIN And Val(e.Value) <= T1SMIN) Or (Val(e.Value) >= T1SMAX And Val(e.Value) <= T1MAX) Then
                    BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("T1_C"), "+")
                ElseIf Val(e.Value) >= T1MIN And Val(e.Value) <= T1MAX Then
                    BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("T1_C"), "")
                Else
                    ' Only this out-of-range branch plays the default system beep; band readings
                    ' are marked silently.
                    BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("T1_C"), "*")
                    System.Media.SystemSounds.Beep.Play()
                End If
            Else
                BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("T1_C"), "")
            End If
            ' Called whether or not the reading was graded, so it also runs after a reading is
            ' cleared to zero.
            Call setOKNGCOIL()
        End If

        ' Width follows the thickness scheme but with a 0.05 band, using LIMIT_WIDTH_MIN and
        ' LIMIT_WIDTH_MAX.
        If e.Column Is BandedGridView2.Columns("W1") Then
            If Val(e.Value) <> 0 Then
                Dim W1MIN As Decimal = 0
                Dim W1MAX As Decimal = 0
                Dim W1SMIN As Decimal = 0
                Dim W1SMAX As Decimal = 0
                If Val(BandedGridView2.GetFocusedRowCellValue("LIMIT_WIDTH_MAX").ToString) = 0 Then
                    W1MAX = 0
                    W1SMAX = 0
                Else
                    W1MAX = BandedGridView2.GetFocusedRowCellValue("LIMIT_WIDTH_MAX")
                    ' For example, a width maximum of 100.00 gives W1SMAX 99.95.
                    W1SMAX = BandedGridView2.GetFocusedRowCellValue("LIMIT_WIDTH_MAX") - 0.05
                End If
                If Val(BandedGridView2.GetFocusedRowCellValue("LIMIT_WIDTH_MIN").ToString) = 0 Then
                    W1MIN = 0
                    W1SMIN = 0
                Else
                    W1MIN = BandedGridView2.GetFocusedRowCellValue("LIMIT_WIDTH_MIN")
                    W1SMIN = BandedGridView2.GetFocusedRowCellValue("LIMIT_WIDTH_MIN") + 0.05
                End If


                ' With limits 99.90 to 100.10, the bands are 99.90–99.95 and 100.05–100.10. A
                ' reading of 99.93 gives "+", 100.00 gives a blank, and 100.20 gives "*".
                If (Val(e.Value) >= W1MIN And Val(e.Value) <= W1SMIN) Or (Val(e.Value) >= W1SMAX And Val(e.Value) <= W1MAX) Then
                    BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("W1_C"), "+")
                ElseIf Val(e.Value) >= W1MIN And Val(e.Value) <= W1MAX Then
                    BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("W1_C"), "")
                Else
                    BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("W1_C"), "*")
                    System.Media.SystemSounds.Beep.Play()
                End If
            Else
                BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("W1_C"), "")
            End If
            Call setOKNGCOIL()
        End If

        ' W2 is graded against the same LIMIT_WIDTH columns as W1, so both width readings share
        ' one limit pair. A change to the width band has to be made in both blocks.
        If e.Column Is BandedGridView2.Columns("W2") Then
            If Val(e.Value) <> 0 Then


                Dim W2MIN As Decimal = 0
                Dim W2MAX As Decimal = 0
                Dim W2SMIN As Decimal = 0
                Dim W2SMAX As Decimal = 0
                If Val(BandedGridView2.GetFocusedRowCellValue("LIMIT_WIDTH_MAX").ToString) = 0 Then
                    W2MAX = 0
                    W2SMAX = 0
                Else
                    W2MAX = BandedGridView2.GetFocusedRowCellValue("LIMIT_WIDTH_MAX")
                    W2SMAX = BandedGridView2.GetFocusedRowCellValue("LIMIT_WIDTH_MAX") - 0.05
                End If
                If Val(BandedGridView2.GetFocusedRowCellValue("LIMIT_WIDTH_MIN").ToString) = 0 Then
                    W2MIN = 0
                    W2SMIN = 0
                Else
                    W2MIN = BandedGridView2.GetFocusedRowCellValue("LIMIT_WIDTH_MIN")
                    W2SMIN = BandedGridView2.GetFocusedRowCellValue("LIMIT_WIDTH_MIN") + 0.05
                End If

                If (Val(e.Value) >= W2MIN And Val(e.Value) <= W2SMIN) Or (Val(e.Value) >= W2SMAX And Val(e.Value) <= W2MAX) Then
                    BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("W2_C"), "+")
                ElseIf Val(e.Value) >= W2MIN And Val(e.Value) <= W2MAX Then
                    BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("W2_C"), "")
                Else
                    BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("W2_C"), "*")
                    System.Media.SystemSounds.Beep.Play()
                End If
            Else
                BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("W2_C"), "")
            End If
            Call setOKNGCOIL()
        End If

        ' Length uses a 0.2 band from LIMIT_LENGTH_MIN and LIMIT_LENGTH_MAX, and band readings are
        ' marked "@" rather than "+".
        If e.Column Is BandedGridView2.Columns("L1") Then
            If Val(e.Value) <> 0 Then
                Dim L1MIN As Decimal = 0
                Dim L1MAX As Decimal = 0
                Dim L1SMIN As Decimal = 0
                Dim L1SMAX As Decimal = 0
                If Val(BandedGridView2.GetFocusedRowCellValue("LIMIT_LENGTH_MAX").ToString) = 0 Then
                    L1MAX = 0
                    L1SMAX = 0
                Else
                    L1MAX = BandedGridView2.GetFocusedRowCellValue("LIMIT_LENGTH_MAX")
                    L1SMAX = BandedGridView2.GetFocusedRowCellValue("LIMIT_LENGTH_MAX") - 0.2
                End If
                If Val(BandedGridView2.GetFocusedRowCellValue("LIMIT_LENGTH_MIN").ToString) = 0 Then
                    L1MIN = 0
                    L1SMIN = 0
                Else
                    L1MIN = BandedGridView2.GetFocusedRowCellValue("LIMIT_LENGTH_MIN")
                    L1SMIN = BandedGridView2.GetFocusedRowCellValue("LIMIT_LENGTH_MIN") + 0.2
                End If

                ' With limits 500.0 to 501.0, the bands are 500.0–500.2 and 500.8–501.0. Readings
                ' of 500.1 and 500.9 give "@", 500.5 gives a blank, and 501.3 gives "*".
                If (Val(e.Value) >= L1MIN And Val(e.Value) <= L1SMIN) Or (Val(e.Value) >= L1SMAX And Val(e.Value) <= L1MAX) Then
                    BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("L1_C"), "@")
                ElseIf Val(e.Value) >= L1MIN And Val(e.Value) <= L1MAX Then
                    BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("L1_C"), "")
                Else
                    BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("L1_C"), "*")
                    System.Media.SystemSounds.Beep.Play()
                End If
            Else
                BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("L1_C"), "")
            End If
            Call setOKNGCOIL()
        End If

        ' L2 shares L1's LIMIT_LENGTH limits, band width and "@" marker, so the two blocks must be
        ' kept in step.
        If e.Column Is BandedGridView2.Columns("L2") Then
            If Val(e.Value) <> 0 Then
                Dim L2MIN As Decimal = 0
                Dim L2MAX As Decimal = 0
                Dim L2SMIN As Decimal = 0
                Dim L2SMAX As Decimal = 0
                If Val(BandedGridView2.GetFocusedRowCellValue("LIMIT_LENGTH_MAX").ToString) = 0 Then
                    L2MAX = 0
                    L2SMAX = 0
                Else
                    L2MAX = BandedGridView2.GetFocusedRowCellValue("LIMIT_LENGTH_MAX")
                    L2SMAX = BandedGridView2.GetFocusedRowCellValue("LIMIT_LENGTH_MAX") - 0.2
                End If
                If Val(BandedGridView2.GetFocusedRowCellValue("LIMIT_LENGTH_MIN").ToString) = 0 Then
                    L2MIN = 0
                    L2SMIN = 0
                Else
                    L2MIN = BandedGridView2.GetFocusedRowCellValue("LIMIT_LENGTH_MIN")
                    L2SMIN = BandedGridView2.GetFocusedRowCellValue("LIMIT_LENGTH_MIN") + 0.2
                End If


                If (Val(e.Value) >= L2MIN And Val(e.Value) <= L2SMIN) Or (Val(e.Value) >= L2SMAX And Val(e.Value) <= L2MAX) Then
                    BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("L2_C"), "@")
                ElseIf Val(e.Value) >= L2MIN And Val(e.Value) <= L2MAX Then
                    BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("L2_C"), "")
                Else
                    BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("L2_C"), "*")
                    System.Media.SystemSounds.Beep.Play()
                End If
            Else
                BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("L2_C"), "")
            End If
            Call setOKNGCOIL()
        End If

        ' Cross readings use LIMIT_CROSS_MIN and LIMIT_CROSS_MAX with no warning band: a reading
        ' is either inside the inclusive range or marked "*".
        If e.Column Is BandedGridView2.Columns("P1") Then
            If Val(e.Value) <> 0 Then
                Dim P1MIN As Decimal = 0
                Dim P1MAX As Decimal = 0
                If Val(BandedGridView2.GetFocusedRowCellValue("LIMIT_CROSS_MAX").ToString) = 0 Then
                    P1MAX = 0
                Else
                    P1MAX = BandedGridView2.GetFocusedRowCellValue("LIMIT_CROSS_MAX")
                End If
                If Val(BandedGridView2.GetFocusedRowCellValue("LIMIT_CROSS_MIN").ToString) = 0 Then
                    P1MIN = 0
                Else
                    P1MIN = BandedGridView2.GetFocusedRowCellValue("LIMIT_CROSS_MIN")
                End If
                ' If both cross limits read as 0, the range is [0, 0], so every nonzero reading is
                ' marked "*".
                If (Val(e.Value) >= P1MIN And Val(e.Value) <= P1MAX) Then
                    BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("P1_C"), "")
                Else
                    BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("P1_C"), "*")
                    System.Media.SystemSounds.Beep.Play()
                End If
            Else
                BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("P1_C"), "")
            End If
            Call setOKNGCOIL()
        End If

        ' P2 is checked against the same LIMIT_CROSS pair as P1.
        If e.Column Is BandedGridView2.Columns("P2") Then
            If Val(e.Value) <> 0 Then
                Dim P2MIN As Decimal = 0
                Dim P2MAX As Decimal = 0
                If Val(BandedGridView2.GetFocusedRowCellValue("LIMIT_CROSS_MAX").ToString) = 0 Then
                    P2MAX = 0
                Else
                    P2MAX = BandedGridView2.GetFocusedRowCellValue("LIMIT_CROSS_MAX")
                End If
                If Val(BandedGridView2.GetFocusedRowCellValue("LIMIT_CROSS_MIN").ToString) = 0 Then
                    P2MIN = 0
                Else
                    P2MIN = BandedGridView2.GetFocusedRowCellValue("LIMIT_CROSS_MIN")
                End If
                If (Val(e.Value) >= P2MIN And Val(e.Value) <= P2MAX) Then
                    BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("P2_C"), "")
                Else
                    BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("P2_C"), "*")
                    System.Media.SystemSounds.Beep.Play()
                End If
            Else
                BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("P2_C"), "")
            End If
            Call setOKNGCOIL()
        End If

        ' Burr reads only LIMIT_BURR_MAX. The lower bound is fixed at 0, so a negative reading is
        ' also marked "*".
        If e.Column Is BandedGridView2.Columns("B1") Then
            If Val(e.Value) <> 0 Then
                Dim B1MIN As Decimal = 0
                Dim B1MAX As Decimal = 0
                If Val(BandedGridView2.GetFocusedRowCellValue("LIMIT_BURR_MAX").ToString) = 0 Then
                    B1MAX = 0
                Else
                    B1MAX = BandedGridView2.GetFocusedRowCellValue("LIMIT_BURR_MAX")
                End If
                ' For example, with LIMIT_BURR_MAX at 0.05, a reading of 0.03 gives a blank and
                ' 0.07 gives "*".
                If (Val(e.Value) >= 0 And Val(e.Value) <= B1MAX) Then
                    BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("B1_C"), "")
                Else
                    BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("B1_C"), "*")
                    System.Media.SystemSounds.Beep.Play()
                End If
            Else
                BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("B1_C"), "")
            End If
            Call setOKNGCOIL()
        End If

        ' Wave follows the burr pattern, checking from zero up to LIMIT_WAVE_MAX with no warning
        ' band.
        If e.Column Is BandedGridView2.Columns("WAVE") Then
            If Val(e.Value) <> 0 Then
                Dim WAVEMIN As Decimal = 0
                Dim WAVEMAX As Decimal = 0
                If Val(BandedGridView2.GetFocusedRowCellValue("LIMIT_WAVE_MAX").ToString) = 0 Then
                    WAVEMAX = 0
                Else
                    WAVEMAX = BandedGridView2.GetFocusedRowCellValue("LIMIT_WAVE_MAX")
                End If
                If (Val(e.Value) >= 0 And Val(e.Value) <= WAVEMAX) Then
                    BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("WAVE_C"), "")
                Else
                    BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("WAVE_C"), "*")
                    System.Media.SystemSounds.Beep.Play()
                End If
            Else
                BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("WAVE_C"), "")
            End If
            Call setOKNGCOIL()
        End If

        ' Flatness uses the same zero-to-maximum check against LIMIT_FLATNESS_MAX, then calls
        ' setOKNGCOIL like the other measurements.
        If e.Column Is BandedGridView2.Columns("FLATNESS") Then
            If Val(e.Value) <> 0 Then
                Dim FLATNESSMIN As Decimal = 0
                Dim FLATNESSMAX As Decimal = 0
                If Val(BandedGridView2.GetFocusedRowCellValue("LIMIT_FLATNESS_MAX").ToString) = 0 Then
                    FLATNESSMAX = 0
                Else
                    FLATNESSMAX = BandedGridView2.GetFocusedRowCellValue("LIMIT_FLATNESS_MAX")
                End If
                If (Val(e.Value) >= 0 And Val(e.Value) <= FLATNESSMAX) Then
                    BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("FLATNESS_C"), "")
                Else
                    BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("FLATNESS_C"), "*")
                    System.Media.SystemSounds.Beep.Play()
                End If
            Else
                BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("FLATNESS_C"), "")
            End If
            Call setOKNGCOIL()
        End If

        ' OK, NG and SP act as one group of flags in which "*" marks the chosen one. Unlike the
        ' measurement blocks, these edit the DataRow directly and do not call setOKNGCOIL.
        If e.Column Is BandedGridView2.Columns("OK") Then
            Dim DT As DataRow = Nothing
            ' For row handle -999998 the row is fetched through the view. Any other handle is
            ' mapped to a data-source index into DataTable5, which assumes DataTable5 is the table
            ' bound to the grid in the same row order.
            If e.RowHandle = -999998 Then
                DT = BandedGridView2.GetDataRow(e.RowHandle)
            Else
                DT = DataTable5.Rows(BandedGridView2.GetDataSourceRowIndex(e.RowHandle))
            End If
            ' Setting OK to "*" clears NG and SP; any other value, including a blank, clears all
            ' three, OK included.
            If DT.Item("OK").ToString = "*" Then
                DT.Item("NG") = DBNull.Value
                DT.Item("SP") = DBNull.Value
            Else
                DT.Item("OK") = DBNull.Value
                DT.Item("NG") = DBNull.Value
                DT.Item("SP") = DBNull.Value
            End If

        End If


        ' NG mirrors OK: "*" clears OK and SP, and any other value clears the whole group.
        If e.Column Is BandedGridView2.Columns("NG") Then
            Dim DT As DataRow = Nothing
            If e.RowHandle = -999998 Then
                DT = BandedGridView2.GetDataRow(e.RowHandle)
            Else
                DT = DataTable5.Rows(BandedGridView2.GetDataSourceRowIndex(e.RowHandle))
            End If
            If DT.Item("NG").ToString = "*" Then
                DT.Item("OK") = DBNull.Value
                DT.Item("SP") = DBNull.Value
            Else
                DT.Item("OK") = DBNull.Value
                DT.Item("NG") = DBNull.Value
                DT.Item("SP") = DBNull.Value
            End If
        End If

        ' SP follows the same rule, clearing OK and NG when it holds "*" and the whole group
        ' otherwise.
        If e.Column Is BandedGridView2.Columns("SP") Then
            Dim DT As DataRow = Nothing
            If e.RowHandle = -999998 Then
                DT = BandedGridView2.GetDataRow(e.RowHandle)
            Else
                DT = DataTable5.Rows(BandedGridView2.GetDataSourceRowIndex(e.RowHandle))
            End If
            If DT.Item("SP").ToString = "*" Then
                DT.Item("OK") = DBNull.Value
                DT.Item("NG") = DBNull.Value
            Else
                DT.Item("OK") = DBNull.Value
                DT.Item("NG") = DBNull.Value
                DT.Item("SP") = DBNull.Value
            End If
        End If
        ' A nonzero OD is copied to every DataTable5 row with the same cut length. A zero OD is
        ' not copied and stays only on the edited row.
        If e.Column Is BandedGridView2.Columns("OD") Then
            Dim DT As DataRow = Nothing
            Dim rawID As String
            If e.RowHandle = -999998 Then
                DT = BandedGridView2.GetDataRow(e.RowHandle)
            Else
                DT = DataTable5.Rows(BandedGridView2.GetDataSourceRowIndex(e.RowHandle))
            End If
            ' CUT_L is read as text here, and each row's CUT_L text is then compared with
            ' that text. Every row sharing the edited row's cut length gets the same OD,
            ' including the edited row itself.
            rawID = DT.Item("CUT_L").ToString
            If Val(e.Value) <> 0 Then
                ' Select() with no filter returns an array of all rows, so assigning OD inside the
                ' loop does not disturb the iteration. Matching is by exact text, so cut lengths
                ' stored as "1200" and "1200.0" would not be treated as equal.
                For Each s As DataRow In DataTable5.Select()
                    If s.Item("CUT_L").ToString = rawID Then
                        s.Item("OD") = e.Value
                        ' AcceptChanges runs after each match and commits every pending change in
                        ' DataTable5, not only OD. Rows edited earlier, including their OK, NG and
                        ' SP flags, lose their Modified state as well.
                        DataTable5.AcceptChanges()
                    End If
                Next
            End If
        End If
    End Sub

    
End Class
