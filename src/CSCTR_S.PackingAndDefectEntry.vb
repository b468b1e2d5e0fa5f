' Handles data entry for packing and defect lines on the form, kept in two in-memory tables,
' DataTable_Packing and DataTable_Defect. Add handlers check the inputs, then build a new row with
' an ITEM number and store blank fields as DBNull. Selecting a grid row copies that packing row
' back into the input boxes, rebuilds the dependent lists in order and shows BtnUpdateRow; the
' update then writes the boxes back into the same table row. Leaving a defect field clears the
' lists below it and rebuilds the next list from the value above.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports Microsoft.Win32
Imports CrystalDecisions.CrystalReports.Engine
Imports FenvoRix.MiscControl
Imports FenvoRix.CTRControl

Partial Public Class CSCTR_S
    Inherits System.Windows.Forms.Form

#Region "Packing Section"

    ''' <summary>
    ''' RowValidated runs first, so a row that fails it is never created and its ITEM number is not
    ''' used.
    ''' </summary>
    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        If RowValidated() = False Then Exit Sub

        Try
            ' ITEM is one more than what FindMaxItem returns for the ITEM column. Blank trimmed
            ' text becomes DBNull rather than an empty string.
            Dim tmpRow As DataRow = DataTable_Packing.NewRow

            tmpRow("ITEM") = FindMaxItem(DataTable_Packing, "ITEM") + 1
            tmpRow("PACK_NO") = IIf(GTbxPackNo.Text.Trim = "", DBNull.Value, GTbxPackNo.Text.Trim)
            tmpRow("MAT_SPEC") = IIf(GTbxMatSpec.Text.Trim = "", DBNull.Value, GTbxMatSpec.Text.Trim)
            tmpRow("MAT_CODE") = IIf(GTbxMatCode.Text.Trim = "", DBNull.Value, GTbxMatCode.Text.Trim)
            tmpRow("SIZE") = IIf(GTbxSize.Text.Trim = "", DBNull.Value, GTbxSize.Text.Trim)
            tmpRow("PART_CODE") = IIf(GTbxPartCode.Text.Trim = "", DBNull.Value, GTbxPartCode.Text.Trim)
            tmpRow("OD") = IIf(GTbxOD.Text.Trim = "", DBNull.Value, GTbxOD.Text.Trim)
            tmpRow("ID") = IIf(GTbxID.Text.Trim = "", DBNull.Value, GTbxID.Text.Trim)
            ' SUB is stored as "*" when checked and DBNull otherwise; the grid handlers turn "*"
            ' back into a checked box.
            tmpRow("SUB") = IIf(GChkSub.Checked = True, "*", DBNull.Value)
            tmpRow("QTY") = IIf(GTbxQty.Text.Trim = "", DBNull.Value, GTbxQty.Text.Trim)
            tmpRow("WT") = IIf(GTbxWt.Text.Trim = "", DBNull.Value, GTbxWt.Text.Trim)
            tmpRow("ST_AREA") = IIf(GTbxSTArea.Text.Trim = "", DBNull.Value, GTbxSTArea.Text.Trim)
            tmpRow("REMARK") = IIf(GTbxRemark.Text.Trim = "", DBNull.Value, GTbxRemark.Text.Trim)

            ' The row is added only after every assignment has worked. If one throws, for example
            ' when the text cannot be stored in its column's type, the message box shows and the
            ' table is left as it was.
            DataTable_Packing.Rows.Add(tmpRow)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDel.Click
        ' GetDataSourceRowIndex maps the grid handle to the table index, so the right row is
        ' deleted even when the grid is sorted or filtered.
        If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            DataTable_Packing.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Delete()
            ' AcceptChanges commits the deletion so the row leaves the table before RearrangeItem
            ' renumbers ITEM over the rows that remain.
            DataTable_Packing.AcceptChanges()
            RearrangeItem(DataTable_Packing, "ITEM")
            ' The focused row has changed, so the update button is hidden until the user selects a
            ' row again.
            BtnUpdateRow.Visible = False
        End If
    End Sub

    Private Sub GridView1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridView1.Click
        ' The handler runs only while the grid has focus, so focus changes not made through the
        ' grid do not overwrite the input boxes.
        If GridControl1.IsFocused = True Then
            If DataTable_Packing.Rows.Count > 0 Then
                ' A DBNull cell gives an empty string through ToString, so a blank field clears
                ' its box.
                GTbxPackNo.Text = GridView1.GetFocusedRowCellValue("PACK_NO").ToString
                GTbxMatSpec.Text = GridView1.GetFocusedRowCellValue("MAT_SPEC").ToString
                GTbxMatCode.Text = GridView1.GetFocusedRowCellValue("MAT_CODE").ToString
                GTbxSize.Text = GridView1.GetFocusedRowCellValue("SIZE").ToString
                GTbxPartCode.Text = GridView1.GetFocusedRowCellValue("PART_CODE").ToString
                GTbxOD.Text = GridView1.GetFocusedRowCellValue("OD").ToString
                GTbxID.Text = GridView1.GetFocusedRowCellValue("ID").ToString
                GChkSub.Checked = IIf(GridView1.GetFocusedRowCellValue("SUB").ToString = "*", True, False)
                GTbxQty.Text = GridView1.GetFocusedRowCellValue("QTY").ToString
                GTbxWt.Text = GridView1.GetFocusedRowCellValue("WT").ToString
                GTbxSTArea.Text = GridView1.GetFocusedRowCellValue("ST_AREA").ToString
                GTbxRemark.Text = GridView1.GetFocusedRowCellValue("REMARK").ToString

                ' The lists are rebuilt from the top level down: spec, then material code, then
                ' material code plus size. Each call uses text just loaded into the box, so
                ' changing this order would rebuild a list from the wrong value.
                GenMatCodeCbo(GTbxMatSpec.Text.Trim)
                GenSizeCbo(GTbxMatCode.Text.Trim)
                GenPartCodeCbo(GTbxMatCode.Text.Trim, GTbxSize.Text.Trim)
                GenSTArea()

                ' Showing BtnUpdateRow means the boxes now hold the focused row, which
                ' BtnUpdateRow_Click will overwrite.
                BtnUpdateRow.Visible = True
            Else
                BtnUpdateRow.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Does the same work as GridView1_Click for focus changes such as keyboard moves, and checks
    ''' the new handle from the event arguments.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If GridControl1.IsFocused = True Then
            If e.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
                GTbxPackNo.Text = GridView1.GetFocusedRowCellValue("PACK_NO").ToString
                GTbxMatSpec.Text = GridView1.GetFocusedRowCellValue("MAT_SPEC").ToString
                GTbxMatCode.Text = GridView1.GetFocusedRowCellValue("MAT_CODE").ToString
                GTbxSize.Text = GridView1.GetFocusedRowCellValue("SIZE").ToString
                GTbxPartCode.Text = GridView1.GetFocusedRowCellValue("PART_CODE").ToString
                GTbxOD.Text = GridView1.GetFocusedRowCellValue("OD").ToString
                GTbxID.Text = GridView1.GetFocusedRowCellValue("ID").ToString
                GChkSub.Checked = IIf(GridView1.GetFocusedRowCellValue("SUB").ToString = "*", True, False)
                GTbxQty.Text = GridView1.GetFocusedRowCellValue("QTY").ToString
                GTbxWt.Text = GridView1.GetFocusedRowCellValue("WT").ToString
                GTbxSTArea.Text = GridView1.GetFocusedRowCellValue("ST_AREA").ToString
                GTbxRemark.Text = GridView1.GetFocusedRowCellValue("REMARK").ToString

                GenMatCodeCbo(GTbxMatSpec.Text.Trim)
                GenSizeCbo(GTbxMatCode.Text.Trim)
                GenPartCodeCbo(GTbxMatCode.Text.Trim, GTbxSize.Text.Trim)
                GenSTArea()

                BtnUpdateRow.Visible = True
            Else
                ' With no valid focused row there is nothing to update, so the button is hidden.
                BtnUpdateRow.Visible = False
            End If
        End If
    End Sub

    Private Sub BtnUpdateRow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdateRow.Click
        ' Uses the same checks as adding, so an edited row meets the same rules as a new one.
        If RowValidated() = False Then Exit Sub

        ' The table index is read before the handle check. It is used only inside the check, where
        ' the handle is valid.
        Dim ChkRowPos As Integer = GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)

        If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            ' ITEM is not written here, so an edited row keeps its position in the numbering.
            With DataTable_Packing.Rows(ChkRowPos)
                .Item("PACK_NO") = IIf(GTbxPackNo.Text.Trim = "", DBNull.Value, GTbxPackNo.Text.Trim)
                .Item("MAT_SPEC") = IIf(GTbxMatSpec.Text.Trim = "", DBNull.Value, GTbxMatSpec.Text.Trim)
                .Item("MAT_CODE") = IIf(GTbxMatCode.Text.Trim = "", DBNull.Value, GTbxMatCode.Text.Trim)
                .Item("SIZE") = IIf(GTbxSize.Text.Trim = "", DBNull.Value, GTbxSize.Text.Trim)
                .Item("PART_CODE") = IIf(GTbxPartCode.Text.Trim = "", DBNull.Value, GTbxPartCode.Text.Trim)
                .Item("OD") = IIf(GTbxOD.Text.Trim = "", DBNull.Value, GTbxOD.Text.Trim)
                .Item("ID") = IIf(GTbxID.Text.Trim = "", DBNull.Value, GTbxID.Text.Trim)
                .Item("SUB") = IIf(GChkSub.Checked = True, "*", DBNull.Value)
                .Item("QTY") = IIf(GTbxQty.Text.Trim = "", DBNull.Value, GTbxQty.Text.Trim)
                .Item("WT") = IIf(GTbxWt.Text.Trim = "", DBNull.Value, GTbxWt.Text.Trim)
                .Item("ST_AREA") = IIf(GTbxSTArea.Text.Trim = "", DBNull.Value, GTbxSTArea.Text.Trim)
                .Item("REMARK") = IIf(GTbxRemark.Text.Trim = "", DBNull.Value, GTbxRemark.Text.Trim)
            End With

            ' Hiding the button means the user must select a row again before the next update.
            BtnUpdateRow.Visible = False
        End If
    End Sub

#End Region

#Region "Defect Section"

    ''' <summary>
    ''' Leaving this field clears the material code, size and part code boxes and their lists,
    ''' because they depend on values above them. Only the material code list is rebuilt, from the
    ''' spec text.
    ''' </summary>
    Private Sub GTbxPackNoD_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GTbxPackNoD.Leave
        GTbxMatCodeD.Text = ""
        GTbxMatCodeD.Properties.Items.Clear()
        GTbxSizeD.Text = ""
        GTbxSizeD.Properties.Items.Clear()
        GTbxPartCodeD.Text = ""
        GTbxPartCodeD.Properties.Items.Clear()

        ' Text made only of spaces is reset to an empty string, and no list is rebuilt.
        If GTbxMatSpecD.Text.Trim = "" Then
            GTbxMatSpecD.Text = ""
        Else
            GenMatCodeCbo(GTbxMatSpecD.Text.Trim)
        End If
    End Sub

    ''' <summary>
    ''' Changing the material code makes any size and part code lists out of date, so both are
    ''' cleared before the size list is rebuilt.
    ''' </summary>
    Private Sub GTbxMatCodeD_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GTbxMatCodeD.Leave
        GTbxSizeD.Text = ""
        GTbxSizeD.Properties.Items.Clear()
        GTbxPartCodeD.Text = ""
        GTbxPartCodeD.Properties.Items.Clear()

        If GTbxMatCodeD.Text.Trim = "" Then
            GTbxMatCodeD.Text = ""
        Else
            GenSizeCbo(GTbxMatCodeD.Text.Trim)
        End If
    End Sub

    ''' <summary>
    ''' Part codes depend on both material code and size, so the rebuild passes both values.
    ''' </summary>
    Private Sub GTbxSizeD_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GTbxSizeD.Leave
        GTbxPartCodeD.Text = ""
        GTbxPartCodeD.Properties.Items.Clear()

        If GTbxSizeD.Text.Trim = "" Then
            GTbxSizeD.Text = ""
        Else
            GenPartCodeCbo(GTbxMatCodeD.Text.Trim, GTbxSizeD.Text.Trim)
        End If
    End Sub

    ''' <summary>
    ''' Checks fields in entry order and stops at the first blank one. It shows a message, moves
    ''' focus there and returns False, so only one problem is reported at a time.
    ''' </summary>
    Private Function RowValidatedDefect() As Boolean
        If GTbxPackNoD.Text.Trim = "" Then
            MsgBox("Please Fill [Pack No] before Add.")
            GTbxPackNoD.Focus()
            Return False
        End If

        ' The spec, material code, size and part code checks compare untrimmed text, so a value of
        ' only spaces passes here. BtnAddDefect_Click then stores it as DBNull.
        If GTbxMatSpecD.Text = "" Then
            MsgBox("Please Fill [Spec] before Add.")
            GTbxMatSpecD.Focus()
            Return False
        End If

        If GTbxMatCodeD.Text = "" Then
            MsgBox("Please Fill [Mat Code] before Add.")
            GTbxMatCodeD.Focus()
            Return False
        End If

        If GTbxSizeD.Text = "" Then
            MsgBox("Please Fill [Size] before Add.")
            GTbxSizeD.Focus()
            Return False
        End If

        If GTbxPartCodeD.Text = "" Then
            MsgBox("Please Fill [Part Code] before Add.")
            GTbxPartCodeD.Focus()
            Return False
        End If

        If GTbxQtyD.Text.Trim = "" Then
            MsgBox("Please Fill [Qty] before Add.")
            GTbxQtyD.Focus()
            Return False
        End If

        If GTbxWtD.Text.Trim = "" Then
            MsgBox("Please Fill [Wt] before Add.")
            GTbxWtD.Focus()
            Return False
        End If

        If GTbxStAreaD.Text.Trim = "" Then
            MsgBox("Please Fill [Stock Area] before Add.")
            GTbxStAreaD.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Works like BtnAdd_Click but for DataTable_Defect. ITEM numbering is separate from the
    ''' packing table because FindMaxItem reads the defect table.
    ''' </summary>
    Private Sub BtnAddDefect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAddDefect.Click
        If RowValidatedDefect() = False Then Exit Sub

        Try
            Dim tmpRow As DataRow = DataTable_Defect.NewRow

            tmpRow("ITEM") = FindMaxItem(DataTable_Defect, "ITEM") + 1
            tmpRow("PACK_NO") = IIf(GTbxPackNoD.Text.Trim = "", DBNull.Value, GTbxPackNoD.Text.Trim)
            tmpRow("MAT_SPEC") = IIf(GTbxMatSpecD.Text.Trim = "", DBNull.Value, GTbxMatSpecD.Text.Trim)
            tmpRow("MAT_CODE") = IIf(GTbxMatCodeD.Text.Trim = "", DBNull.Value, GTbxMatCodeD.Text.Trim)
            tmpRow("SIZE") = IIf(GTbxSizeD.Text.Trim = "", DBNull.Value, GTbxSizeD.Text.Trim)
            tmpRow("PART_CODE") = IIf(GTbxPartCodeD.Text.Trim = "", DBNull.Value, GTbxPartCodeD.Text.Trim)
            tmpRow("OD") = IIf(GTbxODD.Text.Trim = "", DBNull.Value, GTbxODD.Text.Trim)
            tmpRow("ID") = IIf(GTbxIDD.Text.Trim = "", DBNull.Value, GTbxIDD.Text.Trim)
            ' SUB uses the same "*" or DBNull convention as the packing rows.
            tmpRow("SUB") = IIf(GChkSubD.Checked = True, "*", DBNull.Value)
            tmpRow("QTY") = IIf(GTbxQtyD.Text.Trim = "", DBNull.Value, GTbxQtyD.Text.Trim)
            tmpRow("WT") = IIf(GTbxWtD.Text.Trim = "", DBNull.Value, GTbxWtD.Text.Trim)
            tmpRow("ST_AREA") = IIf(GTbxStAreaD.Text.Trim = "", DBNull.Value, GTbxStAreaD.Text.Trim)
            tmpRow("REMARK") = IIf(GTbxRemarkD.Text.Trim = "", DBNull.Value, GTbxRemarkD.Text.Trim)

            ' As with packing, the row is added only after all of its columns have been assigned.
            DataTable_Defect.Rows.Add(tmpRow)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

#End Region

End Class
