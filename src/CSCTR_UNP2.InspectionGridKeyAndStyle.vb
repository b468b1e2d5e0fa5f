' Adds Enter-key navigation and flag-driven cell coloring to BandedGridView1 on the form. The
' KeyDown handler makes Enter walk down one column at a time. On the last row it jumps to the
' first row of the next column in a fixed chain, opens the editor there, and stops at SL.
' RowCellStyle tints some cells by reading a flag character from a companion column in the same
' row, named after the field plus "_C". HiddenEditor closes the tooltip hint whenever the in-place
' editor goes away, so a hint shown during editing does not linger.
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports System.Drawing
Partial Public Class CSCTR_UNP2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs each time the grid's in-place editor is hidden, whether the edit was committed or
    ''' cancelled, and clears any hint ToolTipController1 is showing.
    ''' </summary>
    Private Sub BandedGridView1_HiddenEditor(ByVal sender As Object, ByVal e As System.EventArgs) Handles BandedGridView1.HiddenEditor
        ToolTipController1.HideHint()
    End Sub
    ''' <summary>
    ''' Enter moves down the focused column. From the last row it wraps to row 0 of the next column
    ''' in this chain: W1, T1, B1, C1, W2, T2, B2, C2, L1, ID, OD, OK, NG, SP, INSPECTION_REMARK,
    ''' BK, TL, SL. Example with 3 rows: focus W1 on row 2 and press Enter; focus goes to T1 on row
    ''' 0 with its editor open. Columns outside the chain, such as F, get no special handling.
    ''' </summary>
    Private Sub BandedGridView1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BandedGridView1.KeyDown
        ' Every other key goes through to the grid untouched, and the blocks below run only for
        ' Enter.
        If Not e.KeyCode = Keys.Enter Then Return
        ' The blocks are separate Ifs, not ElseIf, so a later block sees any column change an
        ' earlier one made. That is harmless only because each wrap target (e.g. W1 to T1) has its
        ' block earlier in this sequence. Reordering the blocks would let one Enter press cascade
        ' through several columns.
        If BandedGridView1.FocusedColumn Is BandedGridView1.Columns("SL") Then
            ' IsLastRow guards the increment in the Else branch, so the row handle is only
            ' advanced when a next row exists.
            If BandedGridView1.IsLastRow Then
                ' SL ends the chain. On its last row Enter is swallowed and focus stays put
                ' instead of wrapping.
                e.Handled = True
            Else
                ' Unlike the other columns, SL reopens its editor after each step down, so typing
                ' can continue row by row without another keypress.
                BandedGridView1.FocusedRowHandle += 1
                BandedGridView1.FocusedColumn = BandedGridView1.Columns("SL")
                BandedGridView1.ShowEditor()
            End If
        End If
        ' Every block from here on follows one pattern. On the last row it marks Enter handled,
        ' focuses the preceding chain column, goes to the first row and opens the editor.
        ' Otherwise it steps one row down in the same column.
        If BandedGridView1.FocusedColumn Is BandedGridView1.Columns("TL") Then
            If BandedGridView1.IsLastRow Then
                e.Handled = True
                ' MoveFirst changes only the row, so the column has to be switched first.
                ' ShowEditor then opens the editor in the new cell.
                BandedGridView1.FocusedColumn = BandedGridView1.Columns("SL")
                BandedGridView1.MoveFirst()
                BandedGridView1.ShowEditor()
            Else
                ' e.Handled stays False in this branch, so the grid still runs its own Enter
                ' processing after the focus has moved down.
                BandedGridView1.FocusedRowHandle += 1
                ' This re-assigns the column that is already focused. The TL column is kept after
                ' the row change, and later blocks see no match.
                BandedGridView1.FocusedColumn = BandedGridView1.Columns("TL")
            End If
        End If
        If BandedGridView1.FocusedColumn Is BandedGridView1.Columns("BK") Then
            If BandedGridView1.IsLastRow Then
                e.Handled = True
                BandedGridView1.FocusedColumn = BandedGridView1.Columns("TL")
                BandedGridView1.MoveFirst()
                BandedGridView1.ShowEditor()
            Else
                BandedGridView1.FocusedRowHandle += 1
                BandedGridView1.FocusedColumn = BandedGridView1.Columns("BK")
            End If
        End If
        ' INSPECTION_REMARK sits between SP and BK in the chain, so Enter on its last row wraps to
        ' BK.
        If BandedGridView1.FocusedColumn Is BandedGridView1.Columns("INSPECTION_REMARK") Then
            If BandedGridView1.IsLastRow Then
                e.Handled = True
                BandedGridView1.FocusedColumn = BandedGridView1.Columns("BK")
                BandedGridView1.MoveFirst()
                BandedGridView1.ShowEditor()
            Else
                BandedGridView1.FocusedRowHandle += 1
                BandedGridView1.FocusedColumn = BandedGridView1.Columns("INSPECTION_REMARK")
            End If
        End If
        ' SP wraps to INSPECTION_REMARK, the only non-code-named column in the middle of the
        ' chain.
        If BandedGridView1.FocusedColumn Is BandedGridView1.Columns("SP") Then
            If BandedGridView1.IsLastRow Then
                e.Handled = True
                BandedGridView1.FocusedColumn = BandedGridView1.Columns("INSPECTION_REMARK")
                BandedGridView1.MoveFirst()
                BandedGridView1.ShowEditor()
            Else
                BandedGridView1.FocusedRowHandle += 1
                BandedGridView1.FocusedColumn = BandedGridView1.Columns("SP")
            End If
        End If
        If BandedGridView1.FocusedColumn Is BandedGridView1.Columns("NG") Then
            If BandedGridView1.IsLastRow Then
                e.Handled = True
                BandedGridView1.FocusedColumn = BandedGridView1.Columns("SP")
                BandedGridView1.MoveFirst()
                BandedGridView1.ShowEditor()
            Else
                BandedGridView1.FocusedRowHandle += 1
                BandedGridView1.FocusedColumn = BandedGridView1.Columns("NG")
            End If
        End If
        If BandedGridView1.FocusedColumn Is BandedGridView1.Columns("OK") Then
            If BandedGridView1.IsLastRow Then
                e.Handled = True
                BandedGridView1.FocusedColumn = BandedGridView1.Columns("NG")
                BandedGridView1.MoveFirst()
                BandedGridView1.ShowEditor()
            Else
                BandedGridView1.FocusedRowHandle += 1
                BandedGridView1.FocusedColumn = BandedGridView1.Columns("OK")
            End If
        End If
        If BandedGridView1.FocusedColumn Is BandedGridView1.Columns("OD") Then
            If BandedGridView1.IsLastRow Then
                e.Handled = True
                BandedGridView1.FocusedColumn = BandedGridView1.Columns("OK")
                BandedGridView1.MoveFirst()
                BandedGridView1.ShowEditor()
            Else
                BandedGridView1.FocusedRowHandle += 1
                BandedGridView1.FocusedColumn = BandedGridView1.Columns("OD")
            End If
        End If
        ' Like the other columns, ID is only advanced through when it is the focused column. Its
        ' last row leads to OD.
        If BandedGridView1.FocusedColumn Is BandedGridView1.Columns("ID") Then
            If BandedGridView1.IsLastRow Then
                e.Handled = True
                BandedGridView1.FocusedColumn = BandedGridView1.Columns("OD")
                BandedGridView1.MoveFirst()
                BandedGridView1.ShowEditor()
            Else
                BandedGridView1.FocusedRowHandle += 1
                BandedGridView1.FocusedColumn = BandedGridView1.Columns("ID")
            End If
        End If
        If BandedGridView1.FocusedColumn Is BandedGridView1.Columns("L1") Then
            If BandedGridView1.IsLastRow Then
                e.Handled = True
                BandedGridView1.FocusedColumn = BandedGridView1.Columns("ID")
                BandedGridView1.MoveFirst()
                BandedGridView1.ShowEditor()
            Else
                BandedGridView1.FocusedRowHandle += 1
                BandedGridView1.FocusedColumn = BandedGridView1.Columns("L1")
            End If
        End If
        ' C2 and L1 link the two groups. Finishing column C2 continues into L1.
        If BandedGridView1.FocusedColumn Is BandedGridView1.Columns("C2") Then
            If BandedGridView1.IsLastRow Then
                e.Handled = True
                BandedGridView1.FocusedColumn = BandedGridView1.Columns("L1")
                BandedGridView1.MoveFirst()
                BandedGridView1.ShowEditor()
            Else
                BandedGridView1.FocusedRowHandle += 1
                BandedGridView1.FocusedColumn = BandedGridView1.Columns("C2")
            End If
        End If
        If BandedGridView1.FocusedColumn Is BandedGridView1.Columns("B2") Then
            If BandedGridView1.IsLastRow Then
                e.Handled = True
                BandedGridView1.FocusedColumn = BandedGridView1.Columns("C2")
                BandedGridView1.MoveFirst()
                BandedGridView1.ShowEditor()
            Else
                BandedGridView1.FocusedRowHandle += 1
                BandedGridView1.FocusedColumn = BandedGridView1.Columns("B2")
            End If
        End If
        If BandedGridView1.FocusedColumn Is BandedGridView1.Columns("T2") Then
            If BandedGridView1.IsLastRow Then
                e.Handled = True
                BandedGridView1.FocusedColumn = BandedGridView1.Columns("B2")
                BandedGridView1.MoveFirst()
                BandedGridView1.ShowEditor()
            Else
                BandedGridView1.FocusedRowHandle += 1
                BandedGridView1.FocusedColumn = BandedGridView1.Columns("T2")
            End If
        End If
        ' W2 starts the second W/T/B/C group. Its last row hands off to T2, just as W1 hands off
        ' to T1 in the first group.
        If BandedGridView1.FocusedColumn Is BandedGridView1.Columns("W2") Then
            If BandedGridView1.IsLastRow Then
                e.Handled = True
                BandedGridView1.FocusedColumn = BandedGridView1.Columns("T2")
                BandedGridView1.MoveFirst()
                BandedGridView1.ShowEditor()
            Else
                BandedGridView1.FocusedRowHandle += 1
                BandedGridView1.FocusedColumn = BandedGridView1.Columns("W2")
            End If
        End If
        ' C1 closes the first group. Its last row leads to W2, so the traversal runs into the
        ' second group.
        If BandedGridView1.FocusedColumn Is BandedGridView1.Columns("C1") Then
            If BandedGridView1.IsLastRow Then
                e.Handled = True
                BandedGridView1.FocusedColumn = BandedGridView1.Columns("W2")
                BandedGridView1.MoveFirst()
                BandedGridView1.ShowEditor()
            Else
                BandedGridView1.FocusedRowHandle += 1
                BandedGridView1.FocusedColumn = BandedGridView1.Columns("C1")
            End If
        End If
        If BandedGridView1.FocusedColumn Is BandedGridView1.Columns("B1") Then
            If BandedGridView1.IsLastRow Then
                e.Handled = True
                BandedGridView1.FocusedColumn = BandedGridView1.Columns("C1")
                BandedGridView1.MoveFirst()
                BandedGridView1.ShowEditor()
            Else
                BandedGridView1.FocusedRowHandle += 1
                BandedGridView1.FocusedColumn = BandedGridView1.Columns("B1")
            End If
        End If
        If BandedGridView1.FocusedColumn Is BandedGridView1.Columns("T1") Then
            If BandedGridView1.IsLastRow Then
                e.Handled = True
                BandedGridView1.FocusedColumn = BandedGridView1.Columns("B1")
                BandedGridView1.MoveFirst()
                BandedGridView1.ShowEditor()
            Else
                BandedGridView1.FocusedRowHandle += 1
                BandedGridView1.FocusedColumn = BandedGridView1.Columns("T1")
            End If
        End If
        ' W1 is the start of the chain. It is checked last, and its wrap target T1 was already
        ' tested above, so no second block fires.
        If BandedGridView1.FocusedColumn Is BandedGridView1.Columns("W1") Then
            If BandedGridView1.IsLastRow Then
                e.Handled = True
                BandedGridView1.FocusedColumn = BandedGridView1.Columns("T1")
                BandedGridView1.MoveFirst()
                BandedGridView1.ShowEditor()
            Else
                BandedGridView1.FocusedRowHandle += 1
                BandedGridView1.FocusedColumn = BandedGridView1.Columns("W1")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Called for each cell as it is painted. Only the fields named below are tinted, and any other
    ''' cell keeps the appearance the grid gives it.
    ''' </summary>
    Private Sub BandedGridView1_RowCellStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles BandedGridView1.RowCellStyle
        ' The sender is BandedGridView1. It is handled as a GridView, its base type, which is all
        ' that GetRowCellDisplayText and Columns need.
        Dim View As GridView = sender
        If e.Column.FieldName = "W1" Then
            ' The flag is read as display text from the same row's W1_C column. A formatted or
            ' empty value that is not exactly "*", "+" or "@" leaves the default color.
            Dim CON As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("W1_C"))
            If CON = "*" Then
                ' Alpha 150 out of 255 makes the tint partly transparent, so the cell text stays
                ' readable over the color.
                e.Appearance.BackColor = Color.FromArgb(150, Color.Red)
            ElseIf CON = "+" Then
                ' A "+" flag gives yellow.
                e.Appearance.BackColor = Color.FromArgb(150, Color.Yellow)
            ElseIf CON = "@" Then
                ' "@" (orange) is recognized only for W1 and W2. For the other fields "@" gets no
                ' color.
                e.Appearance.BackColor = Color.FromArgb(150, Color.Orange)
            End If
        End If
        ' W2 follows the same three-flag rule as W1, reading W2_C.
        If e.Column.FieldName = "W2" Then
            Dim CON As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("W2_C"))
            If CON = "*" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Red)
            ElseIf CON = "+" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Yellow)
            ElseIf CON = "@" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Orange)
            End If
        End If
        ' T1, T2, B1, B2, C1, C2 and F check only "*" (red) and "+" (yellow), each against its own
        ' "_C" column.
        If e.Column.FieldName = "T1" Then
            Dim CON As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("T1_C"))
            If CON = "*" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Red)
            ElseIf CON = "+" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Yellow)
            End If
        End If
        ' T2 reads T2_C.
        If e.Column.FieldName = "T2" Then
            Dim CON As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("T2_C"))
            If CON = "*" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Red)
            ElseIf CON = "+" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Yellow)
            End If
        End If
        ' B1 reads B1_C.
        If e.Column.FieldName = "B1" Then
            Dim CON As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("B1_C"))
            If CON = "*" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Red)
            ElseIf CON = "+" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Yellow)
            End If
        End If
        ' B2 reads B2_C.
        If e.Column.FieldName = "B2" Then
            Dim CON As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("B2_C"))
            If CON = "*" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Red)
            ElseIf CON = "+" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Yellow)
            End If
        End If
        ' C1 reads C1_C.
        If e.Column.FieldName = "C1" Then
            Dim CON As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("C1_C"))
            If CON = "*" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Red)
            ElseIf CON = "+" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Yellow)
            End If
        End If
        ' C2 reads C2_C.
        If e.Column.FieldName = "C2" Then
            Dim CON As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("C2_C"))
            If CON = "*" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Red)
            ElseIf CON = "+" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Yellow)
            End If
        End If
        ' F is colored here but is not part of the Enter navigation chain in KeyDown.
        If e.Column.FieldName = "F" Then
            Dim CON As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("F_C"))
            ' As in the other blocks, the comparisons are exact and case-sensitive, and any other
            ' text leaves the cell untinted.
            If CON = "*" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Red)
            ElseIf CON = "+" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Yellow)
            End If
        End If

    End Sub

End Class
