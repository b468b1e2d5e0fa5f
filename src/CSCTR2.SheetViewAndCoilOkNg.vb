' Prints the inspection sheet and keeps the coil measurement grid's tooltips and OK/NG marks for
' this form. The view button picks one of three report layouts from the job type and customer
' code, passes the order sheet number and job number, and shows the report. Changing the cut
' length reloads the inspection check data for the current order sheet, job and length. For the
' coil grid, one helper builds tooltip text with the limits of a measured column, and another sets
' the focused row's OK/NG cells from its per-measurement flag columns.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.BandedGrid

Partial Public Class CSCTR2
    Inherits System.Windows.Forms.Form

    Private Sub BtnViewInspectionSheet_Click(sender As Object, e As System.EventArgs) Handles BtnViewInspectionSheet.Click
        ' The job type is upper-cased before the compare, so "Cut" or "cut" also picks the CSRM57
        ' layout. Any other job type falls through to the customer-code check.
        If TbxJobType.Text.ToUpper = "CUT" Then
            ReportViewerMini1.InitReport(New CSRM57_Report)
        Else
            ' The customer code is trimmed but compared case-sensitively. Only these six codes get
            ' the CSRM56A layout, and every other code gets CSRM56.
            If TbxCustCode.Text.Trim = "DN1" Or TbxCustCode.Text.Trim = "DN2" Or TbxCustCode.Text.Trim = "SC2" Or TbxCustCode.Text.Trim = "TPT" Or TbxCustCode.Text.Trim = "VA1" Or TbxCustCode.Text.Trim = "SC3" Then
                ReportViewerMini1.InitReport(New CSRM56A_Report)
            Else
                ReportViewerMini1.InitReport(New CSRM56_Report)
            End If
        End If

        Try
            Me.Cursor = Cursors.WaitCursor
            ReportViewerMini1.AddParameterWithValue("ORDERSHEETNO", TbxOrderSheetNo.Text.Trim)
            ReportViewerMini1.AddParameterWithValue("JOBNO", CboJobNo.Text.Trim)
            ReportViewerMini1.ViewReport()
        Catch ex As Exception
            ' The cursor is reset before the message box so the error isn't shown under a wait
            ' cursor. Finally resets it again on every path.
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub CboCutL_EditValueChanged(sender As Object, e As EventArgs) Handles CboCutL.EditValueChanged
        ' This fires on each edit value change, so every new cut length reloads the check data for
        ' that order sheet, job and length.
        LoadInspectionCheck(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim, CboCutL.Text.Trim)
    End Sub

    ''' <summary>
    ''' Returns an empty string for any column outside the listed measurement pairs. Each limit line
    ''' starts with a CRLF and a space, so a non-empty hint begins with a line break. For example,
    ''' colT11 with limits 0.48 and 0.52 gives CRLF " MIN: 0.48" CRLF " MAX: 0.52". Lines follow the
    ''' view's column order and use the cells' display text.
    ''' </summary>
    Private Function GetCellHintTextCOIL(ByVal view As GridView, ByVal rowHandle As Integer, ByVal column As GridColumn) As String
        Dim hint As String = ""

        If column Is colT11 Or column Is colT21 Then
            For Each Col As GridColumn In view.Columns
                ' A limit appears only if its column is in view.Columns, so removing a limit
                ' column from the grid silently drops it from the hint.
                If Col Is colLIMIT_THICK_MIN1 Then
                    hint &= String.Format(vbCrLf + " {0}: {1}", "MIN", view.GetRowCellDisplayText(rowHandle, Col))
                End If
                If Col Is colLIMIT_THICK_MAX1 Then
                    hint &= String.Format(vbCrLf + " {0}: {1}", "MAX", view.GetRowCellDisplayText(rowHandle, Col))
                End If
            Next
        End If

        If column Is colW11 Or column Is colW21 Then
            For Each Col As GridColumn In view.Columns
                If Col Is colLIMIT_WIDTH_MIN1 Then
                    hint &= String.Format(vbCrLf + " {0}: {1}", "MIN", view.GetRowCellDisplayText(rowHandle, Col))
                End If
                If Col Is colLIMIT_WIDTH_MAX1 Then
                    hint &= String.Format(vbCrLf + " {0}: {1}", "MAX", view.GetRowCellDisplayText(rowHandle, Col))
                End If
            Next
        End If

        If column Is colL1 Or column Is colL2 Then
            For Each Col As GridColumn In view.Columns
                If Col Is colLIMIT_LENGTH_MIN1 Then
                    hint &= String.Format(vbCrLf + " {0}: {1}", "MIN", view.GetRowCellDisplayText(rowHandle, Col))
                End If
                If Col Is colLIMIT_LENGTH_MAX1 Then
                    hint &= String.Format(vbCrLf + " {0}: {1}", "MAX", view.GetRowCellDisplayText(rowHandle, Col))
                End If
            Next
        End If

        ' Burr, wave and flatness have only an upper limit, so their hints carry a single MAX
        ' line.
        If column Is colB11 Or column Is colB21 Then
            For Each Col As GridColumn In view.Columns
                If Col Is colLIMIT_BURR_MAX1 Then
                    hint &= String.Format(vbCrLf + " {0}: {1}", "MAX", view.GetRowCellDisplayText(rowHandle, Col))
                End If
            Next
        End If

        If column Is colWAVE Then
            For Each Col As GridColumn In view.Columns
                If Col Is colLIMIT_WAVE_MAX1 Then
                    hint &= String.Format(vbCrLf + " {0}: {1}", "MAX", view.GetRowCellDisplayText(rowHandle, Col))
                End If
            Next
        End If

        If column Is colFLATNESS Then
            For Each Col As GridColumn In view.Columns
                If Col Is colLIMIT_FLATNESS_MAX1 Then
                    hint &= String.Format(vbCrLf + " {0}: {1}", "MAX", view.GetRowCellDisplayText(rowHandle, Col))
                End If
            Next
        End If

        If column Is colP1 Or column Is colP2 Then
            For Each Col As GridColumn In view.Columns
                If Col Is colLIMIT_CROSS_MIN1 Then
                    hint &= String.Format(vbCrLf + " {0}: {1}", "MIN", view.GetRowCellDisplayText(rowHandle, Col))
                End If
                If Col Is colLIMIT_CROSS_MAX1 Then
                    hint &= String.Format(vbCrLf + " {0}: {1}", "MAX", view.GetRowCellDisplayText(rowHandle, Col))
                End If
            Next
        End If

        Return hint
    End Function

    ''' <summary>
    ''' Reads the ten flag columns of the focused row and writes the verdict back into the same row.
    ''' SP_COIL is cleared in both branches, and exactly one of OK_COIL or NG_COIL ends up as "*".
    ''' </summary>
    Private Sub setOKNGCOIL()
        Dim T1, W1, W2, L1, B1, L2, P1, P2, WAVE, FLATNESS As String

        ' A DBNull cell becomes an empty string through ToString, so it counts as not flagged.
        T1 = BandedGridView2.GetFocusedRowCellValue("T1_C").ToString
        W1 = BandedGridView2.GetFocusedRowCellValue("W1_C").ToString
        W2 = BandedGridView2.GetFocusedRowCellValue("W2_C").ToString
        L1 = BandedGridView2.GetFocusedRowCellValue("L1_C").ToString
        L2 = BandedGridView2.GetFocusedRowCellValue("L2_C").ToString
        P1 = BandedGridView2.GetFocusedRowCellValue("P1_C").ToString
        P2 = BandedGridView2.GetFocusedRowCellValue("P2_C").ToString
        B1 = BandedGridView2.GetFocusedRowCellValue("B1_C").ToString
        WAVE = BandedGridView2.GetFocusedRowCellValue("WAVE_C").ToString
        FLATNESS = BandedGridView2.GetFocusedRowCellValue("FLATNESS_C").ToString


        ' A single "*" in any of the ten flags makes the coil NG. Or evaluates all ten comparisons
        ' without short-circuiting.
        If T1 = "*" Or W1 = "*" Or W2 = "*" Or L1 = "*" Or L2 = "*" Or P1 = "*" Or P2 = "*" Or B1 = "*" Or WAVE = "*" Or FLATNESS = "*" Then
            BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("OK_COIL"), "")
            BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("NG_COIL"), "*")
            BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("SP_COIL"), "")
        Else
            BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("OK_COIL"), "*")
            BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("NG_COIL"), "")
            BandedGridView2.SetFocusedRowCellValue(BandedGridView2.Columns("SP_COIL"), "")
        End If
    End Sub

End Class
