' Tints cells of BandedGridView1 according to a marker character held in a companion column, and
' pops up a hint above the in-place editor whenever one opens. Both handlers work on the same
' view: the style handler runs for each cell as it is painted, and the editor handler runs after
' editing starts. It uses the grid's control GridControl4 to convert coordinates and
' ToolTipController1 to show the hint.
Partial Public Class CSCTR2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each styled column reads its marker from a sibling column named with a "_C" suffix, read as
    ''' display text rather than the raw value. The color has an alpha of 150 out of 255, so it is
    ''' partly transparent. Any other marker, including an empty one, leaves the default appearance.
    ''' </summary>
    Private Sub BandedGridView1_RowCellStyle(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles BandedGridView1.RowCellStyle
        Dim View As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)

        ' For example, a row whose W1_C shows "@" paints its W1 cell orange.
        If e.Column.FieldName = "W1" Then
            Dim cellValue As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("W1_C"))
            ' Within the single-line Else If chain, the first matching marker wins, so only one
            ' color is applied.
            If cellValue = "*" Then e.Appearance.BackColor = Color.FromArgb(150, Color.Red) Else If cellValue = "+" Then e.Appearance.BackColor = Color.FromArgb(150, Color.Yellow) Else If cellValue = "@" Then e.Appearance.BackColor = Color.FromArgb(150, Color.Orange)
        End If
        If e.Column.FieldName = "W2" Then
            Dim cellValue As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("W2_C"))
            If cellValue = "*" Then e.Appearance.BackColor = Color.FromArgb(150, Color.Red) Else If cellValue = "+" Then e.Appearance.BackColor = Color.FromArgb(150, Color.Yellow) Else If cellValue = "@" Then e.Appearance.BackColor = Color.FromArgb(150, Color.Orange)
        End If
        ' From here on, "@" is not recognized. A T1 cell whose T1_C shows "@" stays uncolored.
        If e.Column.FieldName = "T1" Then
            Dim cellValue As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("T1_C"))
            If cellValue = "*" Then e.Appearance.BackColor = Color.FromArgb(150, Color.Red) Else If cellValue = "+" Then e.Appearance.BackColor = Color.FromArgb(150, Color.Yellow)
        End If
        If e.Column.FieldName = "T2" Then
            Dim cellValue As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("T2_C"))
            If cellValue = "*" Then e.Appearance.BackColor = Color.FromArgb(150, Color.Red) Else If cellValue = "+" Then e.Appearance.BackColor = Color.FromArgb(150, Color.Yellow)
        End If

        If e.Column.FieldName = "B1" Then
            Dim cellValue As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("B1_C"))
            If cellValue = "*" Then e.Appearance.BackColor = Color.FromArgb(150, Color.Red) Else If cellValue = "+" Then e.Appearance.BackColor = Color.FromArgb(150, Color.Yellow)
        End If
        If e.Column.FieldName = "B2" Then
            Dim cellValue As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("B2_C"))
            If cellValue = "*" Then e.Appearance.BackColor = Color.FromArgb(150, Color.Red) Else If cellValue = "+" Then e.Appearance.BackColor = Color.FromArgb(150, Color.Yellow)
        End If

        If e.Column.FieldName = "C1" Then
            Dim cellValue As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("C1_C"))
            If cellValue = "*" Then e.Appearance.BackColor = Color.FromArgb(150, Color.Red) Else If cellValue = "+" Then e.Appearance.BackColor = Color.FromArgb(150, Color.Yellow)
        End If
        If e.Column.FieldName = "C2" Then
            Dim cellValue As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("C2_C"))
            If cellValue = "*" Then e.Appearance.BackColor = Color.FromArgb(150, Color.Red) Else If cellValue = "+" Then e.Appearance.BackColor = Color.FromArgb(150, Color.Yellow)
        End If

        ' F follows the same two-marker rule, paired with F_C.
        If e.Column.FieldName = "F" Then
            Dim cellValue As String = View.GetRowCellDisplayText(e.RowHandle, View.Columns("F_C"))
            If cellValue = "*" Then e.Appearance.BackColor = Color.FromArgb(150, Color.Red) Else If cellValue = "+" Then e.Appearance.BackColor = Color.FromArgb(150, Color.Yellow)
        End If
    End Sub

    Private Sub BandedGridView1_ShownEditor(ByVal sender As Object, ByVal e As EventArgs) Handles BandedGridView1.ShownEditor
        ' Editor bounds are in the grid control's client coordinates.
        Dim rect As System.Drawing.Rectangle = CType(BandedGridView1.ActiveEditor, Control).Bounds

        ' Converts to a screen point at the editor's top centre. The / operator divides as
        ' floating point and CInt rounds half to even. For example, X=100 and Width=75 give 137.5,
        ' which becomes 138.
        Dim pt As Point = GridControl4.PointToScreen(New Point(CInt(rect.X + rect.Width / 2), rect.Y))
        Dim tip As String = ""
        ' The hint text is taken for the focused cell, which is the cell whose editor just opened.
        tip = GetCellHintText(BandedGridView1, BandedGridView1.FocusedRowHandle, BandedGridView1.FocusedColumn)
        ToolTipController1.ShowHint(tip, pt)
    End Sub

End Class
