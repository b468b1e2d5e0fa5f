' Supports a measurement grid on the form by building hint text and pass/fail marks from cells of
' the same grid row. The hint function looks up a measured cell's limit columns and formats their
' display text as MIN/MAX lines. setOKNG reads the per-measurement flag columns ending in _C and
' writes the matching OK or NG mark. It works only on the focused row of BandedGridView1, so that
' row's flags must be set before it is called.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class CSCTR_UNP2
    Inherits System.Windows.Forms.Form

    Private Function GetCellHintText(ByVal view As DevExpress.XtraGrid.Views.Grid.GridView, _
    ByVal rowHandle As Integer, _
    ByVal column As GridColumn) As String

        ' Starts empty, so a column outside the four measurement pairs gets no limit lines and the
        ' function returns an empty string.
        Dim str As String = ""

        If column Is colW1 Or column Is colW2 Then
            Dim col As GridColumn
            ' Scans the view's columns instead of reading the limit column directly, so a limit is
            ' added only if its column belongs to this view, and MIN and MAX appear in the view's
            ' column order.
            For Each col In view.Columns
                If col Is colLIMIT_WIDTH_MIN Then
                    ' Each entry begins with a line break, so a width cell whose limits show 10
                    ' and 12 gives a newline, " MIN: 10", a newline, then " MAX: 12".
                    str = str & String.Format(ControlChars.NewLine & " {0}: {1}", "MIN", view.GetRowCellDisplayText(rowHandle, col))
                End If
                If col Is colLIMIT_WIDTH_MAX Then
                    str = str & String.Format(ControlChars.NewLine & " {0}: {1}", "MAX", view.GetRowCellDisplayText(rowHandle, col))
                End If
            Next col
        End If
        If column Is colT1 Or column Is colT2 Then
            Dim col As GridColumn
            For Each col In view.Columns
                If col Is colLIMIT_THICK_MIN Then
                    str = str & String.Format(ControlChars.NewLine & " {0}: {1}", "MIN", view.GetRowCellDisplayText(rowHandle, col))
                End If
                If col Is colLIMIT_THICK_MAX Then
                    str = str & String.Format(ControlChars.NewLine & " {0}: {1}", "MAX", view.GetRowCellDisplayText(rowHandle, col))
                End If
            Next col
        End If
        ' Burr and camber have only an upper limit, so these cells list just MAX.
        If column Is colB1 Or column Is colB2 Then
            Dim col As GridColumn
            For Each col In view.Columns
                If col Is colLIMIT_BURR_MAX Then
                    str = str & String.Format(ControlChars.NewLine & " {0}: {1}", "MAX", view.GetRowCellDisplayText(rowHandle, col))
                End If
            Next col
        End If
        If column Is colC1 Or column Is colC2 Then
            Dim col As GridColumn
            For Each col In view.Columns
                If col Is colLIMIT_CAMBER_MAX Then
                    str = str & String.Format(ControlChars.NewLine & " {0}: {1}", "MAX", view.GetRowCellDisplayText(rowHandle, col))
                End If
            Next col
        End If

        Return str
    End Function

    Private Sub setOKNG()
        ' Each _C column holds "*" when that measurement is flagged.
        Dim t1 As String = BandedGridView1.GetFocusedRowCellValue("T1_C").ToString
        Dim t2 As String = BandedGridView1.GetFocusedRowCellValue("T2_C").ToString
        Dim w1 As String = BandedGridView1.GetFocusedRowCellValue("W1_C").ToString
        Dim w2 As String = BandedGridView1.GetFocusedRowCellValue("W2_C").ToString
        Dim b1 As String = BandedGridView1.GetFocusedRowCellValue("B1_C").ToString
        Dim b2 As String = BandedGridView1.GetFocusedRowCellValue("B2_C").ToString
        Dim c1 As String = BandedGridView1.GetFocusedRowCellValue("C1_C").ToString
        Dim c2 As String = BandedGridView1.GetFocusedRowCellValue("C2_C").ToString
        Dim f As String = BandedGridView1.GetFocusedRowCellValue("F_C").ToString

        ' A single flagged measurement marks the whole row NG, so if only b2 is "*", NG_SLIT still
        ' becomes "*" and OK_SLIT "".
        If t1 = "*" Or t2 = "*" Or w1 = "*" Or w2 = "*" Or b1 = "*" _
        Or b2 = "*" Or c1 = "*" Or c2 = "*" Or f = "*" Then
            BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("OK_SLIT"), "")
            BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("NG_SLIT"), "*")
            ' SP_SLIT is cleared in both branches, so this routine never sets it.
            BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("SP_SLIT"), "")
        Else
            BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("OK_SLIT"), "*")
            BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("NG_SLIT"), "")
            BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("SP_SLIT"), "")
        End If

    End Sub

End Class
