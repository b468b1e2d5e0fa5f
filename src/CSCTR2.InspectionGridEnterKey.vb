' Makes Enter in the inspection grid BandedGridView1 move down one column and, from the last row,
' wrap to the top of another column. The KeyDown handler runs a fixed chain of column checks: W1,
' T1, B1, C1, W2, T2, B2, C2, F, L1, ID, OD, OK, NG, SP, INSPECTION_REMARK, BK, TL and finally SL.
' Each column wraps from its last row to the column tested just before it in the code. The checks
' are separate If blocks, not ElseIf, so their order matters: a wrap always lands on a column
' whose test has already run, so one key press cannot cause a second move. The HiddenEditor
' handler clears the tooltip hint whenever the cell editor closes.
Partial Public Class CSCTR2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs when the in-place cell editor closes, so a hint shown by ToolTipController1 does not
    ''' stay over a cell that is no longer being edited.
    ''' </summary>
    Private Sub BandedGridView1_HiddenEditor(ByVal sender As Object, ByVal e As System.EventArgs) Handles BandedGridView1.HiddenEditor
        Me.ToolTipController1.HideHint()
    End Sub

    ''' <summary>
    ''' Only Enter is acted on; every other key passes through untouched. At most one column block
    ''' below acts on a press, because each block either keeps its own column or moves focus to a
    ''' column whose block has already been tested.
    ''' </summary>
    Private Sub BandedGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BandedGridView1.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' SL ends the chain. On its last row Enter is swallowed and focus stays where it is,
            ' so the walk stops here instead of wrapping.
            If Me.BandedGridView1.FocusedColumn Is Me.BandedGridView1.Columns("SL") Then
                ' With only one row, IsLastRow is true on that row, so each Enter in any other
                ' column jumps straight to the next column in the chain on the same row.
                If Me.BandedGridView1.IsLastRow = True Then
                    e.Handled = True
                Else
                    ' Adding one to the row handle and then setting the same column again keeps
                    ' the caret in SL on the next row. e.Handled stays False here, so the key
                    ' still goes on to the grid's own processing.
                    Me.BandedGridView1.FocusedRowHandle += 1
                    Me.BandedGridView1.FocusedColumn = Me.BandedGridView1.Columns("SL")
                    ' SL is the only column whose move-down branch also opens the editor, so the
                    ' next keystrokes type straight into the new cell.
                    Me.BandedGridView1.ShowEditor()
                End If
            End If
            ' This block runs after the SL block, so if SL has just moved down a row,
            ' FocusedColumn is still SL and this test fails.
            If Me.BandedGridView1.FocusedColumn Is Me.BandedGridView1.Columns("TL") Then
                If Me.BandedGridView1.IsLastRow = True Then
                    ' Setting Handled stops the grid's default Enter handling from also acting on
                    ' the cell focused at the top.
                    e.Handled = True
                    ' Example: Enter on the last row of TL sets the column to SL, MoveFirst jumps
                    ' to the first row, and ShowEditor opens SL there for typing.
                    Me.BandedGridView1.FocusedColumn = Me.BandedGridView1.Columns("SL")
                    Me.BandedGridView1.MoveFirst()
                    Me.BandedGridView1.ShowEditor()
                Else
                    ' When not at the bottom, focus only moves down one row within TL. No editor
                    ' is opened, unlike in the wrap branch.
                    Me.BandedGridView1.FocusedRowHandle += 1
                    Me.BandedGridView1.FocusedColumn = Me.BandedGridView1.Columns("TL")
                End If
            End If
            ' Each remaining block follows the same pattern: move down within the column, or from
            ' the last row wrap to the top of the column whose block comes before it. Reordering
            ' the blocks would break this, because a wrap target tested later would run its own
            ' block in the same press and move down a row.
            If Me.BandedGridView1.FocusedColumn Is Me.BandedGridView1.Columns("BK") Then
                If Me.BandedGridView1.IsLastRow = True Then
                    e.Handled = True
                    Me.BandedGridView1.FocusedColumn = Me.BandedGridView1.Columns("TL")
                    Me.BandedGridView1.MoveFirst()
                    Me.BandedGridView1.ShowEditor()
                Else
                    Me.BandedGridView1.FocusedRowHandle += 1
                    Me.BandedGridView1.FocusedColumn = Me.BandedGridView1.Columns("BK")
                End If
            End If
            ' INSPECTION_REMARK wraps back to BK, so in the walk it is filled after SP and before
            ' BK.
            If Me.BandedGridView1.FocusedColumn Is Me.BandedGridView1.Columns("INSPECTION_REMARK") Then
                If Me.BandedGridView1.IsLastRow = True Then
                    e.Handled = True
                    Me.BandedGridView1.FocusedColumn = Me.BandedGridView1.Columns("BK")
                    Me.BandedGridView1.MoveFirst()
                    Me.BandedGridView1.ShowEditor()
                Else
                    Me.BandedGridView1.FocusedRowHandle += 1
                    Me.BandedGridView1.FocusedColumn = Me.BandedGridView1.Columns("INSPECTION_REMARK")
                End If
            End If
            ' SP feeds INSPECTION_REMARK from its last row. That column's block has already run,
            ' so the new focus is not moved again in this press.
            If Me.BandedGridView1.FocusedColumn Is Me.BandedGridView1.Columns("SP") Then
                If Me.BandedGridView1.IsLastRow = True Then
                    e.Handled = True
                    Me.BandedGridView1.FocusedColumn = Me.BandedGridView1.Columns("INSPECTION_REMARK")
                    Me.BandedGridView1.MoveFirst()
                    Me.BandedGridView1.ShowEditor()
                Else
                    Me.BandedGridView1.FocusedRowHandle += 1
                    Me.BandedGridView1.FocusedColumn = Me.BandedGridView1.Columns("SP")
                End If
            End If
            If Me.BandedGridView1.FocusedColumn Is Me.BandedGridView1.Columns("NG") Then
                If Me.BandedGridView1.IsLastRow = True Then
                    e.Handled = True
                    Me.BandedGridView1.FocusedColumn = Me.BandedGridView1.Columns("SP")
                    Me.BandedGridView1.MoveFirst()
                    Me.BandedGridView1.ShowEditor()
                Else
                    Me.BandedGridView1.FocusedRowHandle += 1
                    Me.BandedGridView1.FocusedColumn = Me.BandedGridView1.Columns("NG")
                End If
            End If
            If Me.BandedGridView1.FocusedColumn Is Me.BandedGridView1.Columns("OK") Then
                If Me.BandedGridView1.IsLastRow = True Then
                    e.Handled = True
                    Me.BandedGridView1.FocusedColumn = Me.BandedGridView1.Columns("NG")
                    Me.BandedGridView1.MoveFirst()
                    Me.BandedGridView1.ShowEditor()
                Else
                    Me.BandedGridView1.FocusedRowHandle += 1
                    Me.BandedGridView1.FocusedColumn = Me.BandedGridView1.Columns("OK")
                End If
            End If
            If Me.BandedGridView1.FocusedColumn Is Me.BandedGridView1.Columns("OD") Then
                If Me.BandedGridView1.IsLastRow = True Then
                    e.Handled = True
                    Me.BandedGridView1.FocusedColumn = Me.BandedGridView1.Columns("OK")
                    Me.BandedGridView1.MoveFirst()
                    Me.BandedGridView1.ShowEditor()
                Else
                    Me.BandedGridView1.FocusedRowHandle += 1
                    Me.BandedGridView1.FocusedColumn = Me.BandedGridView1.Columns("OD")
                End If
            End If
            ' ID wraps to OD, and L1 below wraps to ID, so the walk runs through these columns
            ' from the bottom of the code upward.
            If Me.BandedGridView1.FocusedColumn Is Me.BandedGridView1.Columns("ID") Then
                If Me.BandedGridView1.IsLastRow = True Then
                    e.Handled = True
                    Me.BandedGridView1.FocusedColumn = Me.BandedGridView1.Columns("OD")
                    Me.BandedGridView1.MoveFirst()
                    Me.BandedGridView1.ShowEditor()
                Else
                    Me.BandedGridView1.FocusedRowHandle += 1
                    Me.BandedGridView1.FocusedColumn = Me.BandedGridView1.Columns("ID")
                End If
            End If
            If Me.BandedGridView1.FocusedColumn Is Me.BandedGridView1.Columns("L1") Then
                If Me.BandedGridView1.IsLastRow = True Then
                    e.Handled = True
                    Me.BandedGridView1.FocusedColumn = Me.BandedGridView1.Columns("ID")
                    Me.BandedGridView1.MoveFirst()
                    Me.BandedGridView1.ShowEditor()
                Else
                    Me.BandedGridView1.FocusedRowHandle += 1
                    Me.BandedGridView1.FocusedColumn = Me.BandedGridView1.Columns("L1")
                End If
            End If
            If Me.BandedGridView1.FocusedColumn Is Me.BandedGridView1.Columns("F") Then
                If Me.BandedGridView1.IsLastRow = True Then
                    e.Handled = True
                    Me.BandedGridView1.FocusedColumn = Me.BandedGridView1.Columns("L1")
                    Me.BandedGridView1.MoveFirst()
                    Me.BandedGridView1.ShowEditor()
                Else
                    Me.BandedGridView1.FocusedRowHandle += 1
                    Me.BandedGridView1.FocusedColumn = Me.BandedGridView1.Columns("F")
                End If
            End If

            ' C2 links the columns ending in 2 to F, L1 and the rest of the chain: the last row of
            ' C2 leads to the top of F.
            If Me.BandedGridView1.FocusedColumn Is Me.BandedGridView1.Columns("C2") Then
                If Me.BandedGridView1.IsLastRow = True Then
                    e.Handled = True
                    Me.BandedGridView1.FocusedColumn = Me.BandedGridView1.Columns("F")
                    Me.BandedGridView1.MoveFirst()
                    Me.BandedGridView1.ShowEditor()
                Else
                    Me.BandedGridView1.FocusedRowHandle += 1
                    Me.BandedGridView1.FocusedColumn = Me.BandedGridView1.Columns("C2")
                End If
            End If
            If Me.BandedGridView1.FocusedColumn Is Me.BandedGridView1.Columns("B2") Then
                If Me.BandedGridView1.IsLastRow = True Then
                    e.Handled = True
                    Me.BandedGridView1.FocusedColumn = Me.BandedGridView1.Columns("C2")
                    Me.BandedGridView1.MoveFirst()
                    Me.BandedGridView1.ShowEditor()
                Else
                    Me.BandedGridView1.FocusedRowHandle += 1
                    Me.BandedGridView1.FocusedColumn = Me.BandedGridView1.Columns("B2")
                End If
            End If
            If Me.BandedGridView1.FocusedColumn Is Me.BandedGridView1.Columns("T2") Then
                If Me.BandedGridView1.IsLastRow = True Then
                    e.Handled = True
                    Me.BandedGridView1.FocusedColumn = Me.BandedGridView1.Columns("B2")
                    Me.BandedGridView1.MoveFirst()
                    Me.BandedGridView1.ShowEditor()
                Else
                    Me.BandedGridView1.FocusedRowHandle += 1
                    Me.BandedGridView1.FocusedColumn = Me.BandedGridView1.Columns("T2")
                End If
            End If
            ' W2 is reached from C1, since finishing the last row of C1 lands at the top of W2.
            If Me.BandedGridView1.FocusedColumn Is Me.BandedGridView1.Columns("W2") Then
                If Me.BandedGridView1.IsLastRow = True Then
                    e.Handled = True
                    Me.BandedGridView1.FocusedColumn = Me.BandedGridView1.Columns("T2")
                    Me.BandedGridView1.MoveFirst()
                    Me.BandedGridView1.ShowEditor()
                Else
                    Me.BandedGridView1.FocusedRowHandle += 1
                    Me.BandedGridView1.FocusedColumn = Me.BandedGridView1.Columns("W2")
                End If
            End If
            If Me.BandedGridView1.FocusedColumn Is Me.BandedGridView1.Columns("C1") Then
                If Me.BandedGridView1.IsLastRow = True Then
                    e.Handled = True
                    Me.BandedGridView1.FocusedColumn = Me.BandedGridView1.Columns("W2")
                    Me.BandedGridView1.MoveFirst()
                    Me.BandedGridView1.ShowEditor()
                Else
                    Me.BandedGridView1.FocusedRowHandle += 1
                    Me.BandedGridView1.FocusedColumn = Me.BandedGridView1.Columns("C1")
                End If
            End If
            If Me.BandedGridView1.FocusedColumn Is Me.BandedGridView1.Columns("B1") Then
                If Me.BandedGridView1.IsLastRow = True Then
                    e.Handled = True
                    Me.BandedGridView1.FocusedColumn = Me.BandedGridView1.Columns("C1")
                    Me.BandedGridView1.MoveFirst()
                    Me.BandedGridView1.ShowEditor()
                Else
                    Me.BandedGridView1.FocusedRowHandle += 1
                    Me.BandedGridView1.FocusedColumn = Me.BandedGridView1.Columns("B1")
                End If
            End If
            If Me.BandedGridView1.FocusedColumn Is Me.BandedGridView1.Columns("T1") Then
                If Me.BandedGridView1.IsLastRow = True Then
                    e.Handled = True
                    Me.BandedGridView1.FocusedColumn = Me.BandedGridView1.Columns("B1")
                    Me.BandedGridView1.MoveFirst()
                    Me.BandedGridView1.ShowEditor()
                Else
                    Me.BandedGridView1.FocusedRowHandle += 1
                    Me.BandedGridView1.FocusedColumn = Me.BandedGridView1.Columns("T1")
                End If
            End If
            ' W1 starts the chain. It is tested last, and its last row wraps to T1. No branch in
            ' this handler moves focus into W1 from another column, so the walk only starts here
            ' if W1 is focused some other way.
            If Me.BandedGridView1.FocusedColumn Is Me.BandedGridView1.Columns("W1") Then
                If Me.BandedGridView1.IsLastRow = True Then
                    e.Handled = True
                    Me.BandedGridView1.FocusedColumn = Me.BandedGridView1.Columns("T1")
                    ' MoveFirst comes after the column change, so the new column is shown at the
                    ' first row and not at the last row the user just left.
                    Me.BandedGridView1.MoveFirst()
                    Me.BandedGridView1.ShowEditor()
                Else
                    Me.BandedGridView1.FocusedRowHandle += 1
                    Me.BandedGridView1.FocusedColumn = Me.BandedGridView1.Columns("W1")
                End If
            End If

        End If
    End Sub

End Class
