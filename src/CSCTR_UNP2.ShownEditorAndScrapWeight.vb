' Shows the focused cell's hint as a tooltip when a grid editor opens, and rewrites a zero scrap
' weight as "0.00" when its box loses focus.
Imports System.Drawing
Imports System.Math
Partial Public Class CSCTR_UNP2
    Inherits System.Windows.Forms.Form

    Private Sub BandedGridView1_ShownEditor(ByVal sender As Object, ByVal e As EventArgs) Handles BandedGridView1.ShownEditor
        'add tooltip
        Dim editor As Control = BandedGridView1.ActiveEditor
        Dim editorRect As Rectangle = editor.Bounds
        ' Anchors the hint at the editor's top centre in screen coordinates, so X 100 and width 60
        ' give 130.
        Dim p As Point = GridControl4.PointToScreen(New Point(CInt(editorRect.X + editorRect.Width / 2), editorRect.Y))

        Dim hintText As String = ""
        hintText = GetCellHintText(BandedGridView1, BandedGridView1.FocusedRowHandle, BandedGridView1.FocusedColumn)
        ToolTipController1.ShowHint(hintText, p)
    End Sub

    Private Sub TbxScrapWg_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles TbxScrapWg.Leave

        Try
            ' Text that CDec cannot convert throws an InvalidCastException, which is caught, so
            ' that text stays unchanged.
            If CDec(TbxScrapWg.Text) = 0 Then TbxScrapWg.Text = "0.00"
        Catch ex As InvalidCastException
        End Try

    End Sub

End Class
