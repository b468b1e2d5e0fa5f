' Flags the focused row of BandedGridView1 as slit NG when any of its nine C-suffixed columns
' holds an asterisk, and as slit OK otherwise, by writing into the OK_SLIT, NG_SLIT and SP_SLIT
' cells.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrinting.Control
Imports System.Runtime.InteropServices


Partial Public Class CSCTR2
    Inherits System.Windows.Forms.Form

#Region "SLIT İŞARETLİ SÜTÜNLERİ OTOMATİK İŞARETLE"
    ''' <summary>
    ''' Reads and writes only the focused row, so the row to be marked must be focused before this
    ''' is called.
    ''' </summary>
    Private Sub setOKNG()

        Dim _celik_tipi_t1, _celik_tipi_t2, _celik_tipi_w1, _celik_tipi_w2, _celik_tipi_b1, _celik_tipi_b2, _celik_tipi_c1, _celik_tipi_c2, _celik_tipi_f As String

        _celik_tipi_t1 = BandedGridView1.GetFocusedRowCellValue("T1_C").ToString
        _celik_tipi_t2 = BandedGridView1.GetFocusedRowCellValue("T2_C").ToString

        _celik_tipi_w1 = BandedGridView1.GetFocusedRowCellValue("W1_C").ToString
        _celik_tipi_w2 = BandedGridView1.GetFocusedRowCellValue("W2_C").ToString

        _celik_tipi_b1 = BandedGridView1.GetFocusedRowCellValue("B1_C").ToString
        _celik_tipi_b2 = BandedGridView1.GetFocusedRowCellValue("B2_C").ToString

        _celik_tipi_c1 = BandedGridView1.GetFocusedRowCellValue("C1_C").ToString
        _celik_tipi_c2 = BandedGridView1.GetFocusedRowCellValue("C2_C").ToString
        _celik_tipi_f = BandedGridView1.GetFocusedRowCellValue("F_C").ToString

        ' A single asterisk is enough for the NG branch, so a row where only W2_C equals "*" is
        ' still marked NG.
        If _celik_tipi_t1 = "*" _
            Or _celik_tipi_t2 = "*" _
            Or _celik_tipi_w1 = "*" _
            Or _celik_tipi_w2 = "*" _
            Or _celik_tipi_b1 = "*" _
            Or _celik_tipi_b2 = "*" _
            Or _celik_tipi_c1 = "*" _
            Or _celik_tipi_c2 = "*" _
            Or _celik_tipi_f = "*" Then

            ' Exactly one of the three slit columns holds an asterisk afterwards, and SP_SLIT is
            ' cleared in both branches.
            BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("OK_SLIT"), "")
            BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("NG_SLIT"), "*")
            BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("SP_SLIT"), "")
        Else
            ' Any value other than an exact "*" counts as OK.
            BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("OK_SLIT"), "*")
            BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("NG_SLIT"), "")
            BandedGridView1.SetFocusedRowCellValue(BandedGridView1.Columns("SP_SLIT"), "")
        End If

    End Sub


#End Region

    
End Class
