' Windows form that loads one order and lot's coil records from CS_MOTHER_COIL, joined to
' CS_MATERIAL for the spec, into three tables for display. LoadTable puts coils with IN_FLAG set
' into DataTable1, along with a USED flag. It puts coils with no IN_FLAG into both DataTable2 and
' DataTable3, then blanks the spec, quantity and weight in DataTable2 only. RearrangeItem
' renumbers the ITEM column after each load, and ClearControl resets the inputs and disables
' saving.
Partial Public Class CSP02
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Empties every input box and DataSet1, then disables Save until a later load finds rows.
    ''' </summary>
    Private Sub ClearControl()
        TbxMakerCode.Text = ""
        TbxWLDate.Text = ""
        TbxOrderNo.Text = ""
        TbxContractNo.Text = ""
        TbxLCNo.Text = ""
        DataSet1.Clear()
        BtnSave.Enabled = False
    End Sub

    ''' <summary>
    ''' Returns the largest numeric ITEM among rows that are not deleted, and 0 for an empty table.
    ''' Val turns non-numeric text into 0, so values "3", "7" and "x" give 7.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim Row As DataRow
        Dim MaxItem As Integer = 0

        For Each Row In DT.Rows
            If Row.RowState <> DataRowState.Deleted Then
                If MaxItem < Val(Row(ItemColName)) Then
                    MaxItem = CInt(Val(Row(ItemColName)))
                End If
            End If
        Next Row
        Return MaxItem
    End Function
    ''' <summary>
    ''' Sets ITEM to the row's position plus one, and deleted rows still take up a position: for
    ''' rows live, deleted, live the numbers are 1 and 3.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim r As Integer

        For r = 0 To DT.Rows.Count - 1
            If DT.Rows(r).RowState <> DataRowState.Deleted Then
                DT.Rows(r).Item(ItemColName) = r + 1
            End If
        Next
    End Sub
    Private Sub LoadTable(ByVal PONo As String,
                          ByVal LotNo As String)
        Try
            Dim DA As New SqlClient.SqlDataAdapter
            Dim row As Integer
            DA.SelectCommand = sqlconn.CreateCommand
            ' Style 103 formats IN_DATE as dd/mm/yyyy. USED is 'Y' when the current weight differs
            ' from the input weight.
            DA.SelectCommand.CommandText = " select M.IN_FLAG, " _
             & "convert(varchar(30),M.IN_DATE,103) IN_DATE, " _
             & "M.HEAT_NO, " _
             & "M.MAT_NO, " _
             & "M.COIL_NO ," _
             & "M.SIZE ," _
             & "MA.MAT_SPEC, " _
             & "M.OD, " _
             & "M.ID, " _
             & "M.HRB, " _
             & "M.IN_QTY, " _
             & "M.IN_WT, " _
             & "M.GRADE, " _
             & "M.ST_AREA, " _
             & "M.WH_CODE, " _
             & "M.REMARK, " _
             & "M.CONSIGN_FLAG , " _
             & "case when M.IN_WT <> M.P_REMAIN_WT then 'Y' else 'N' end USED " _
             & " from CS_MOTHER_COIL M,CS_MATERIAL MA" _
             & " where M.IN_NO = @PO_NO and M.LOT_NO = @LOT_NO and M.IN_FLAG is not Null" _
             & " AND M.MAT_CODE=MA.MAT_CODE"
            DA.SelectCommand.Parameters.AddWithValue("@PO_NO", PONo)
            DA.SelectCommand.Parameters.AddWithValue("@LOT_NO", LotNo)
            DataSet1.Clear()
            DA.Fill(DataTable1)
            RearrangeItem(DataTable1, "ITEM")

            DA.SelectCommand.CommandText = " select M.IN_FLAG, " _
             & "convert(varchar(30),M.IN_DATE,103) IN_DATE, " _
             & "M.HEAT_NO, " _
             & "M.MAT_NO, " _
             & "M.COIL_NO ," _
             & "M.SIZE ," _
             & "MA.MAT_SPEC, " _
             & "M.OD, " _
             & "M.ID, " _
             & "M.HRB, " _
             & "M.IN_QTY, " _
             & "M.IN_WT, " _
             & "M.GRADE, " _
             & "M.ST_AREA, " _
             & "M.WH_CODE, " _
             & "M.REMARK, " _
             & "M.CONSIGN_FLAG" _
             & " from CS_MOTHER_COIL M,CS_MATERIAL MA" _
             & " where M.IN_NO = @PO_NO and M.LOT_NO = @LOT_NO and M.IN_FLAG is Null" _
             & " AND M.MAT_CODE=MA.MAT_CODE" _
             & " order by M.MAT_NO"
            DA.Fill(DataTable2)
            ' The same query fills DataTable3 before DataTable2 is blanked, so DataTable3 keeps
            ' the original spec, quantity and weight.
            DA.Fill(DataTable3)
            RearrangeItem(DataTable2, "ITEM")
            row = 0
            ' dr1 is not used; the row counter indexes the same row.
            For Each dr1 As DataRow In DataTable2.Rows
                With DataTable2.Rows(row)
                    .Item("mat_spec") = ""
                    .Item("in_qty") = ""
                    .Item("in_wt") = ""
                End With
                row += 1
            Next
            ' Save is enabled when either table has rows; this code never disables it.
            If DataTable1.Rows.Count > 0 Or DataTable2.Rows.Count > 0 Then
                BtnSave.Enabled = True
            End If
        Catch ex As Exception
            ' Any failure is only shown in a message box, so the tables may stay partly filled.
            MsgBox(ex.Message)
        End Try
    End Sub
End Class
