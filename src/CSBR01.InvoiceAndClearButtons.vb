' Handles two buttons on the CSBR01 form: one saves the book invoice rows held in DataTable4, and
' one clears the form. The save handler checks its inputs in a fixed order: the PO number, then
' that the table has rows, then required fields on each row, then duplicate BOOK_NO and INVOICE_NO
' pairs. The first check that fails shows a message and returns, so SaveBOOKINVOICE runs only
' after every check passes.
Partial Public Class CSBR01
    Inherits System.Windows.Forms.Form

    Private Sub BtnSaveInvoice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveInvoice.Click
        ' Trim makes a PO number made only of spaces count as missing.
        If TbxPONO.Text.Trim = "" Then
            MessageBox.Show("PLEASE INPUT PO NO ", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TbxPONO.Focus()
            Exit Sub
        End If

        ' Rows.Count also counts rows marked Deleted, so a table holding only deleted rows passes
        ' here and reaches the loops, which skip those rows.
        If DataTable4.Rows.Count = 0 Then
            MessageBox.Show("NOT HAVE BOOK INVOICE DATA TO SAVE", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        '''''เช็คค่าแบบพื้นฐานก่อน
        Dim i, j, k As Integer
        If DataTable4.Rows.Count > 0 Then
            For i = 0 To DataTable4.Rows.Count - 1
                ' Reading Item on a Deleted row throws DeletedRowInaccessibleException, so such
                ' rows must be skipped before any field is read.
                If DataTable4.Rows(i).RowState <> DataRowState.Deleted Then
                    ' A row with a blank BOOK_NO skips these checks. Otherwise the first empty
                    ' required field ends the save, so one message appears per attempt.
                    If DataTable4.Rows(i).Item("BOOK_NO").ToString <> "" Then
                        If DataTable4.Rows(i).Item("BOOK_DATE").ToString = "" Then
                            MsgBox("กรุณากรอก [BOOK DATE] ในตารางให้ครบถ้วน")
                            Exit Sub
                        End If

                        If DataTable4.Rows(i).Item("BOOK_AMOUNT").ToString = "" Then
                            MsgBox("กรุณากรอก [BOOK AMOUNT] ในตารางให้ครบถ้วน")
                            Exit Sub
                        End If

                        If DataTable4.Rows(i).Item("INVOICE_NO").ToString = "" Then
                            MsgBox("กรุณากรอก [INVOICE NO] ในตารางให้ครบถ้วน")
                            Exit Sub
                        End If

                        If DataTable4.Rows(i).Item("PAYMENT_MONTH").ToString = "" Then
                            MsgBox("กรุณากรอก [PAYMENT MONTH] ในตารางให้ครบถ้วน")
                            Exit Sub
                        End If

                        If DataTable4.Rows(i).Item("PAYMENT_YEAR").ToString = "" Then
                            MsgBox("กรุณากรอก [PAYMENT YEAR] ในตารางให้ครบถ้วน")
                            Exit Sub
                        End If
                    End If
                End If
            Next
        End If
        ''''End เช็คค่าแบบพื้นฐานก่อน

        ''''เช็คค่าซ้ำ
        If DataTable4.Rows.Count > 0 Then
            ' Compares every live row with every other live row. For example, if rows 0 and 2 both
            ' have BOOK_NO "B1" and INVOICE_NO "I9", then j=0 and k=2 match and the save stops.
            For j = 0 To DataTable4.Rows.Count - 1
                If DataTable4.Rows(j).RowState <> DataRowState.Deleted Then
                    For k = 0 To DataTable4.Rows.Count - 1
                        If DataTable4.Rows(k).RowState <> DataRowState.Deleted Then
                            If j <> k Then
                                ' Row j must have both values filled, so blank pairs never count
                                ' as duplicates of each other.
                                If DataTable4.Rows(j).Item("BOOK_NO").ToString <> "" And DataTable4.Rows(j).Item("INVOICE_NO").ToString <> "" Then
                                    If DataTable4.Rows(j).Item("BOOK_NO").ToString = DataTable4.Rows(k).Item("BOOK_NO").ToString And DataTable4.Rows(j).Item("INVOICE_NO").ToString = DataTable4.Rows(k).Item("INVOICE_NO").ToString Then
                                        MsgBox("กรอก BOOK NO & INVOICE NO ซ้ำ")
                                        Exit Sub
                                    End If
                                End If
                            End If
                        End If
                    Next
                End If
            Next
        End If
        ''''End เช็คค่าซ้ำ

        SaveBOOKINVOICE()
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearData()

        ' The PO number is cleared here as a separate step after ClearData.
        TbxPONO.Text = ""
    End Sub

End Class
