' Drives the inspection check sheet grid (BandedGridView2) on the CSCTR2 form: it handles
' Enter-key movement, colours measured cells from flag columns, and shows a hint while a cell
' editor is open. It also loads the sheet into DataTable5 and checks that a save is allowed.
' LoadInspectionCheckSheet fills DataTable5 through the shared sqlconn, and
' IsExistLoadInspectionCheck decides which stored procedure it calls. Changing the CboCutLSheet
' selection reloads the sheet, and ValidatedSaveInspectionSheet reads the same DataTable5 before a
' save.
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid
Imports System.Data.SqlClient


Partial Public Class CSCTR2
    Inherits System.Windows.Forms.Form

#Region "Inspection Check Sheet3"


    ''' <summary>
    ''' Pairs with BandedGridView2_ShownEditor, so the hint shown when editing starts is removed as
    ''' soon as the editor closes and does not stay on screen.
    ''' </summary>
    Private Sub BandedGridView2_HiddenEditor(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BandedGridView2.HiddenEditor
        ToolTipController1.HideHint()
    End Sub

    ''' <summary>
    ''' Only Enter in the INSPECTION_REMARK and FLATNESS columns is handled here; Enter in any other
    ''' column keeps the grid's default behaviour.
    ''' </summary>
    Private Sub BandedGridView2_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BandedGridView2.KeyDown

        If e.KeyCode = Keys.Return Then


            ' From INSPECTION_REMARK, the focus moves to PROBLEM on the next row; on the last row
            ' the key is swallowed and the focus stays where it is.
            If BandedGridView2.FocusedColumn Is BandedGridView2.Columns("INSPECTION_REMARK") Then
                If BandedGridView2.IsLastRow Then
                    e.Handled = True

                Else
                    BandedGridView2.FocusedRowHandle += 1
                    BandedGridView2.FocusedColumn = BandedGridView2.Columns("PROBLEM")
                End If
            End If


            ' This check reads the focus after the block above may have moved it. Because that
            ' block always lands on PROBLEM, a single Enter press never triggers both moves.
            If BandedGridView2.FocusedColumn Is BandedGridView2.Columns("FLATNESS") Then
                If BandedGridView2.IsLastRow Then

                    ' On the last row the focus wraps to PROBLEM on the first row, so data entry
                    ' can start a new pass from the top.
                    e.Handled = True
                    BandedGridView2.FocusedColumn = BandedGridView2.Columns("PROBLEM")
                    BandedGridView2.MoveFirst()
                Else
                    ' On any other row, Enter moves down one row and back to T1, the first
                    ' measured column.
                    BandedGridView2.FocusedRowHandle += 1
                    BandedGridView2.FocusedColumn = BandedGridView2.Columns("T1")
                End If
            End If
        
        End If
    End Sub

    ''' <summary>
    ''' Each measured column (T1, W1, W2, L1, L2, P1, P2, B1, WAVE, FLATNESS) takes its colour from
    ''' the display text of the column with the same name plus "_C" in the same row. A flag of "*"
    ''' gives red, "+" gives yellow and "@" gives orange, all at alpha 150 so the colour is partly
    ''' see-through; any other flag keeps the default look. For example, a row whose W2_C shows "+"
    ''' gets a half-transparent yellow W2 cell.
    ''' </summary>
    Private Sub BandedGridView2_RowCellStyle(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles BandedGridView2.RowCellStyle

        Dim view As GridView = CType(sender, GridView)

        Dim Col As String = e.Column.FieldName


        If Col = "T1" Then
            Dim MyObj As String = view.GetRowCellDisplayText(e.RowHandle, view.Columns("T1_C"))
            'Use the hardcode string instead the constant, the constant not recognize
            If MyObj = "*" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Red)
            ElseIf MyObj = "+" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Yellow)

            ElseIf MyObj = "@" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Orange)
            End If

        End If

        If Col = "W1" Then
            Dim MyObj As String = view.GetRowCellDisplayText(e.RowHandle, view.Columns("W1_C"))
            If MyObj = "*" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Red)
            ElseIf MyObj = "+" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Yellow)
            ElseIf MyObj = "@" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Orange)
            End If
        End If


        If Col = "W2" Then
            Dim MyObj As String = view.GetRowCellDisplayText(e.RowHandle, view.Columns("W2_C"))
            If MyObj = "*" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Red)
            ElseIf MyObj = "+" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Yellow)
            ElseIf MyObj = "@" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Orange)
            End If
        End If

        If Col = "L1" Then
            Dim MyObj As String = view.GetRowCellDisplayText(e.RowHandle, view.Columns("L1_C"))
            If MyObj = "*" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Red)
            ElseIf MyObj = "+" Then

                e.Appearance.BackColor = Color.FromArgb(150, Color.Yellow)
            ElseIf MyObj = "@" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Orange)
            End If
        End If
        If Col = "L2" Then
            Dim MyObj As String = view.GetRowCellDisplayText(e.RowHandle, view.Columns("L2_C"))
            If MyObj = "*" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Red)
            ElseIf MyObj = "+" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Yellow)
            ElseIf MyObj = "@" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Orange)
            End If
        End If

        If Col = "P1" Then
            Dim MyObj As String = view.GetRowCellDisplayText(e.RowHandle, view.Columns("P1_C"))
            If MyObj = "*" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Red)
            ElseIf MyObj = "+" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Yellow)
            ElseIf MyObj = "@" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Orange)
            End If
        End If
        If Col = "P2" Then
            Dim MyObj As String = view.GetRowCellDisplayText(e.RowHandle, view.Columns("P2_C"))
            If MyObj = "*" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Red)
            ElseIf MyObj = "+" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Yellow)
            ElseIf MyObj = "@" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Orange)
            End If
        End If

        If Col = "B1" Then
            Dim MyObj As String = view.GetRowCellDisplayText(e.RowHandle, view.Columns("B1_C"))
            If MyObj = "*" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Red)
            ElseIf MyObj = "+" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Yellow)
            ElseIf MyObj = "@" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Orange)
            End If
        End If

        If Col = "WAVE" Then
            Dim MyObj As String = view.GetRowCellDisplayText(e.RowHandle, view.Columns("WAVE_C"))
            If MyObj = "*" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Red)
            ElseIf MyObj = "+" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Yellow)
            ElseIf MyObj = "@" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Orange)
            End If
        End If

        If Col = "FLATNESS" Then
            Dim MyObj As String = view.GetRowCellDisplayText(e.RowHandle, view.Columns("FLATNESS_C"))
            If MyObj = "*" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Red)
            ElseIf MyObj = "+" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Yellow)
            ElseIf MyObj = "@" Then
                e.Appearance.BackColor = Color.FromArgb(150, Color.Orange)
            End If
        End If

    End Sub
    ''' <summary>
    ''' The active editor is always set when ShownEditor fires. Its bounds are relative to the grid
    ''' control, so the top-centre point is turned into screen coordinates with
    ''' GridControl5.PointToScreen. Width / 2 is a floating division that is converted back to
    ''' Integer: with X = 100 and Width = 51, 125.5 rounds to 126.
    ''' </summary>
    Private Sub BandedGridView2_ShownEditor(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BandedGridView2.ShownEditor
        Dim vItemRectScreen As Rectangle = BandedGridView2.ActiveEditor.Bounds
        Dim pCenterScreen As Point = GridControl5.PointToScreen(New Point(vItemRectScreen.X + vItemRectScreen.Width / 2, vItemRectScreen.Y))

        Dim MyString As String = ""
        ' The hint text comes from GetCellHintTextCOIL for the focused row and column, so it
        ' always matches the cell being edited.
        MyString = GetCellHintTextCOIL(BandedGridView2, BandedGridView2.FocusedRowHandle, BandedGridView2.FocusedColumn)
        ToolTipController1.ShowHint(MyString, pCenterScreen)
    End Sub
    ''' <summary>
    ''' Every branch fills DataTable5 and then passes it to RearrangeItem with "ITEM", so the grid
    ''' bound to that table shows the result after either path.
    ''' </summary>
    Private Sub LoadInspectionCheckSheet(ByVal OrderSheetNo As String, ByVal JobNo As String)
        ' When IsExistLoadInspectionCheck returns True, a saved sheet is loaded and its header
        ' controls are filled. Otherwise the base sheet is loaded and the header controls are left
        ' untouched.
        If IsExistLoadInspectionCheck() = True Then
            Try
                Dim tempCoilSql As SqlClient.SqlDataAdapter
                tempCoilSql = New SqlClient.SqlDataAdapter()
                tempCoilSql.SelectCommand = sqlconn.CreateCommand()
                tempCoilSql.SelectCommand.CommandType = CommandType.StoredProcedure
                tempCoilSql.SelectCommand.CommandText = "CS_CUTTING_RESULT_LOAD_INSPECTION_EXIST_SHEET"
                tempCoilSql.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
                tempCoilSql.SelectCommand.Parameters.AddWithValue("@JOB_NO", JobNo)
                ' The cut length passed to this procedure is always 0; the CboCutLSheet value is
                ' not used here.
                tempCoilSql.SelectCommand.Parameters.AddWithValue("@P_CUT_L", 0)
                ' Fill adds rows to what is already in the table, so clearing first stops a reload
                ' from showing rows twice.
                DataTable5.Clear()
                tempCoilSql.Fill(DataTable5)


            Catch ex As Exception
                ' An error is only reported in a message box. Execution goes on with whatever
                ' DataTable5 holds at that point, which may be empty or partly filled.
                MsgBox(ex.Message)
            End Try


            ' All header values come from the first row only. With no rows, the controls keep
            ' whatever they showed before.
            If DataTable5.Rows.Count > 0 Then
                Me.CboCutLSheet.Text = DataTable5.Rows(0).Item("CUT_L").ToString
                TbxInspectionDateSheet.Text = DataTable5.Rows(0).Item("INSPECTION_DATE").ToString
                TbxMicrometerSheet.Text = DataTable5.Rows(0).Item("MICROMETER").ToString
                TbxVernierSheet.Text = DataTable5.Rows(0).Item("VERNIER").ToString
                TbxDialGuageSheet.Text = DataTable5.Rows(0).Item("DIAL_GAUGE").ToString
                TbxOtherSheet.Text = DataTable5.Rows(0).Item("OTHER").ToString

                TbxInspectionSheetUserID.Text = DataTable5.Rows(0).Item("INSPECTION_USER_ID").ToString

                ' Each flag column counts as checked only when its text is exactly "*". Any other
                ' value, including a database null (whose ToString is empty), leaves the box
                ' unchecked.
                ChkFilmColor.Checked = IIf(DataTable5.Rows(0).Item("FILM_COLOR").ToString = "*", True, False)
                ChkNoFilm.Checked = IIf(DataTable5.Rows(0).Item("NO_FILM").ToString = "*", True, False)
                ChkExBeside.Checked = IIf(DataTable5.Rows(0).Item("EX_BESIDE").ToString = "*", True, False)
                ChkExOnFire.Checked = IIf(DataTable5.Rows(0).Item("EX_ON_FIRE").ToString = "*", True, False)
                ChkBottomMelt.Checked = IIf(DataTable5.Rows(0).Item("BOTTOM_MELT").ToString = "*", True, False)
                ChkTopMelt.Checked = IIf(DataTable5.Rows(0).Item("TOP_MELT").ToString = "*", True, False)
                TbxFilmColor.Text = DataTable5.Rows(0).Item("COLOR_TEXT").ToString
                tbxLengthMc.Text = DataTable5.Rows(0).Item("LENGTH_MC").ToString

            End If
            ' This call runs even when the query returned no rows or failed.
            RearrangeItem(DataTable5, "ITEM")
        Else
            Try
                Dim tempCoilSql As SqlClient.SqlDataAdapter
                tempCoilSql = New SqlClient.SqlDataAdapter()
                tempCoilSql.SelectCommand = sqlconn.CreateCommand()
                tempCoilSql.SelectCommand.CommandType = CommandType.StoredProcedure
                tempCoilSql.SelectCommand.CommandText = "CS_CUTTING_RESULT_LOAD_INSPECTION_SHEET"

                tempCoilSql.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
                tempCoilSql.SelectCommand.Parameters.AddWithValue("@JOB_NO", JobNo)
                DataTable5.Clear()
                tempCoilSql.Fill(DataTable5)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            RearrangeItem(DataTable5, "ITEM")

        End If

    End Sub
    ''' <summary>
    ''' Any change to the cut length selection reloads the whole sheet, using the trimmed order
    ''' sheet number and job number.
    ''' </summary>
    Private Sub CboCutLSheet_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboCutLSheet.SelectedIndexChanged
        LoadInspectionCheckSheet(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)

    End Sub

    ''' <summary>
    ''' This is the precondition for saving: with no inspection rows loaded, the user is told why
    ''' and False is returned, so the caller can stop before saving.
    ''' </summary>
    Private Function ValidatedSaveInspectionSheet() As Boolean
        If DataTable5.Rows.Count = 0 Then
            MsgBox("There are no Inspection For This Job. Unable to Save Inspection.")
            Return False
        End If
        Return True
    End Function


#End Region

End Class
