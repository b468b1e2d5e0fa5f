' Builds a list of mother-coil rows in DataTable1 for a direct delivery. Typing in or leaving the
' Mat No. box runs LoadDetail, which looks up the coil in SQL Server through the shared sqlConn
' and fills the detail boxes only when the coil is free to use. The add button checks those boxes
' with RowValidated, rejects a Mat No. already in the table and appends a row numbered one past
' the highest ITEM. The remove button deletes the focused grid row and renumbers ITEM from 1.
' Closing the form re-enables its entry on the main menu.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Globalization
Imports DevExpress.XtraNavBar

Partial Public Class CSPD
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Checks the four required boxes in order and stops at the first empty one, focusing it. Only
    ''' after all four are filled are the dates compared, and the result is True only when every
    ''' check passes.
    ''' </summary>
    Private Function RowValidated() As Boolean
        If TextBoxSearchPFRF1.Text = "" Then
            MsgBox("Please Fill [Mat No.] before Add.")
            TextBoxSearchPFRF1.Focus()
            Return False
        ElseIf TbxSpec.Text = "" Then
            MsgBox("Please Fill [Spec] before Add.")
            TbxSpec.Focus()
            Return False
        ElseIf TbxOrderNo.Text = "" Then
            MsgBox("Please Fill [Order No.] before Add.")
            TbxOrderNo.Focus()
            Return False
        ElseIf TbxCommodity.Text = "" Then
            MsgBox("Please Fill [Commodity] before Add.")
            TbxCommodity.Focus()
            Return False
        End If
        Dim DateUseCSPD As Date
        Dim ReceiveDate As Date
        ' Both box texts first go through DateFunction.ThDate2DBDate and are then parsed under
        ' en-US culture, so the converted text must be in a form that culture reads.
        DateUseCSPD = Date.Parse(DateFunction.ThDate2DBDate(TbxDate.Text), New CultureInfo("en-US"))
        ReceiveDate = Date.Parse(DateFunction.ThDate2DBDate(TbxINDATE.Text), New CultureInfo("en-US"))

        ' Equal dates pass, and only a receive date strictly later than the delivery date is
        ' rejected.
        If ReceiveDate > DateUseCSPD Then
            MessageBox.Show("วันที่ของ Mother Coil ต้องรับเข้าก่อนวันที่ทำ Direct Delivery")
            Return False
        End If

        Return True
    End Function
    ''' <summary>
    ''' tbxWt, TbxINDATE and TbxDate are not reset here, so they keep their last values until the
    ''' next successful lookup.
    ''' </summary>
    Private Sub ClearTable()
        TbxSpec.Text = ""
        TbxSize.Text = ""
        TextBoxSearchPFRF1.Text = ""
        TextBoxSearchPFRF2.Text = ""
        TbxMatCode.Text = ""
        TbxCustCode.Text = ""
        TbxQty.Text = ""
        TbxSize.Text = ""
        TbxOrderNo.Text = ""
        TbxCommodity.Text = ""
    End Sub

    ''' <summary>
    ''' Renumbers the column from 1 in the table's current row order. For example, after item 2 of
    ''' items 1, 2 and 3 is deleted, the two remaining rows become 1 and 2.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim i As Integer
        For i = 0 To DT.Rows.Count - 1
            DT.Rows(i)(ItemColName) = i + 1
        Next
    End Sub

    Private Sub LoadDetail()
        Try
            sqlConn.Open()
            Dim sqlCmd As SqlCommand = sqlConn.CreateCommand()
            Dim sqlRD As SqlDataReader
            ' Mat No. takes precedence. When it is filled, the coil box is cleared and the lookup
            ' uses FG.MAT_NO. Otherwise the Mat No. box is cleared and the coil box text is
            ' matched against FG.COIL_NO through the @HEAT_NO parameter.
            If TextBoxSearchPFRF1.Text.Trim <> "" Then
                TextBoxSearchPFRF2.Text = ""
                sqlCmd.CommandText = "select MI.OUT_NO,FG.REMAIN_QTY , FG.REMAIN_WT ,FG.COIL_NO ,FG.COMMODITY ,FG.HEAT_NO,FG.MAT_NO,FG.MAT_NO,FG.MAT_CODE,FG.SIZE,M.MAT_SPEC,FG.CUST_CODE,FG.OUT_FLAG, CONVERT(VARCHAR(10),FG.IN_DATE,103) IN_DATE " & vbTab & "            , CASE WHEN FG.REMAIN_WT > 0 AND FG.REMAIN_WT <> FG.P_REMAIN_WT THEN 'PLAN' ELSE '' END PLAN_ACTION " & _
                    " FROM CS_MATERIAL M,CS_mother_coil FG,CS_MOTHER_COIL_ITEM MI WHERE(M.MAT_CODE = FG.MAT_CODE)" & _
                    " AND MI.MAT_NO = FG.MAT_NO" & _
                    " AND FG.IN_FLAG IS NOT NULL" & _
                    " AND FG.MAT_NO = @MAT_NO "
                sqlCmd.Parameters.AddWithValue("@MAT_NO", TextBoxSearchPFRF1.Text.Trim)
            Else
                TextBoxSearchPFRF1.Text = ""
                sqlCmd.CommandText = "select MI.OUT_NO,FG.REMAIN_QTY , FG.REMAIN_WT , FG.COMMODITY ,FG.COIL_NO ,FG.HEAT_NO,FG.MAT_NO,FG.MAT_NO,FG.MAT_CODE,FG.SIZE,M.MAT_SPEC,FG.CUST_CODE,FG.OUT_FLAG, CONVERT(VARCHAR(10),FG.IN_DATE,103) IN_DATE " & _
                    " , CASE WHEN FG.REMAIN_WT > 0 AND FG.REMAIN_WT <> FG.P_REMAIN_WT THEN 'PLAN' ELSE '' END PLAN_ACTION " & _
                    " FROM CS_MATERIAL M,CS_mother_coil FG ,CS_MOTHER_COIL_ITEM MI " & _
                    " WHERE(M.MAT_CODE = FG.MAT_CODE) AND MI.MAT_NO = FG.MAT_NO" & _
                    " AND FG.IN_FLAG IS NOT NULL AND FG.COIL_NO = @HEAT_NO"
                sqlCmd.Parameters.AddWithValue("@HEAT_NO", TextBoxSearchPFRF2.Text.Trim)
            End If
            sqlRD = sqlCmd.ExecuteReader
            ' Only the first returned row is used.
            If sqlRD.Read Then
                ' A coil loads only when OUT_FLAG is not "*" and PLAN_ACTION is empty. The query
                ' sets PLAN_ACTION to 'PLAN' when REMAIN_WT > 0 and differs from P_REMAIN_WT, so
                ' REMAIN_WT 500 with P_REMAIN_WT 300 is rejected, while 500 with 500 loads.
                If sqlRD.Item("OUT_FLAG").ToString() <> "*" And sqlRD.Item("PLAN_ACTION").ToString() = "" Then
                    ' Fills whichever search box was not used for the lookup, so the Mat No. and
                    ' coil number stay paired.
                    If TextBoxSearchPFRF1.Text.Trim <> "" Then
                        TextBoxSearchPFRF2.Text = sqlRD.Item("COIL_NO").ToString
                    Else
                        TextBoxSearchPFRF1.Text = sqlRD.Item("MAT_NO").ToString
                    End If
                    TbxSpec.Text = sqlRD.Item("MAT_SPEC").ToString
                    TbxMatCode.Text = sqlRD.Item("MAT_CODE").ToString
                    TbxSize.Text = sqlRD.Item("SIZE").ToString
                    TbxQty.Text = sqlRD.Item("REMAIN_QTY").ToString
                    tbxWt.Text = sqlRD.Item("REMAIN_WT").ToString
                    TbxCustCode.Text = sqlRD.Item("CUST_CODE").ToString
                    TbxCommodity.Text = sqlRD.Item("COMMODITY").ToString
                    TbxINDATE.Text = sqlRD.Item("IN_DATE").ToString

                ElseIf sqlRD.Item("PLAN_ACTION").ToString = "PLAN" Then
                    Call ClearTable()
                    TextBoxSearchPFRF1.Focus()
                    MsgBox("This Mat No. is already issued order sheet ")
                Else
                    ' This branch is reached when OUT_FLAG is "*" and there is no plan, and the
                    ' message names the OUT_NO of the process using the coil.
                    Call ClearTable()
                    TextBoxSearchPFRF1.Focus()
                    Dim testTxt As String = sqlRD.Item("OUT_NO").ToString
                    MsgBox("This Mat No. use in Process '" & testTxt & "'")
                End If
            Else
                Call ClearTable()
                MsgBox("This Mat No. is Not found")
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The connection is shared by the form, so it is closed on every path to let the next
            ' lookup open it again.
            sqlConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Compares values through Val and returns 0 for an empty table. With ITEM values 1, 2 and 5 it
    ''' returns 5, so the next row gets 6.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim MaxItem As Integer = 0
        Dim DR As DataRow
        For Each DR In DT.Rows
            If MaxItem < Val(DR(ItemColName)) Then MaxItem = CInt(Val(DR(ItemColName)))
        Next
        Return MaxItem
    End Function

    Private Sub SimpleButton6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SimpleButton6.Click
        If RowValidated() = True Then
            Dim NewRow As DataRow
            Dim DR As DataRow
            ' The duplicate check matches only MAT_NO against the trimmed box text; the coil
            ' number is not compared.
            For Each DR In DataTable1.Rows
                If DR("MAT_NO") = TextBoxSearchPFRF1.Text.Trim Then
                    MsgBox("This Item was already Added.")
                    Exit Sub
                End If
            Next
            Try
                NewRow = DataTable1.NewRow
                NewRow.Item("ITEM") = FindMaxItem(DataTable1, "ITEM") + 1
                NewRow.Item("MAT_NO") = TextBoxSearchPFRF1.Text.Trim
                NewRow.Item("HEAT_NO") = TextBoxSearchPFRF2.Text.Trim
                NewRow.Item("MAT_CODE") = TbxMatCode.Text.Trim
                NewRow.Item("MAT_SPEC") = TbxSpec.Text.Trim
                NewRow.Item("MAT_SIZE") = TbxSize.Text.Trim
                NewRow.Item("QTY") = TbxQty.Text.Trim
                NewRow.Item("WT") = tbxWt.Text.Trim
                NewRow.Item("CUST_CODE") = TbxCustCode.Text.Trim
                NewRow.Item("PO_NO") = TbxOrderNo.Text.Trim
                NewRow.Item("COMMODITY") = TbxCommodity.Text.Trim
                DataTable1.Rows.Add(NewRow)

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub SimpleButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SimpleButton4.Click
        ' Nothing is removed while the focused handle is the grid's invalid row handle.
        If GridView2.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            ' GetDataSourceRowIndex maps the grid handle to the DataTable index, so sorting or
            ' filtering in the grid still deletes the row the user sees.
            Me.DataTable1.Rows(Me.GridView2.GetDataSourceRowIndex(Me.GridView2.FocusedRowHandle)).Delete()
            ' Committing drops the deleted row from Rows, because RearrangeItem writes to every
            ' row by index and writing to a row in Deleted state throws.
            Me.DataTable1.AcceptChanges()
            Call RearrangeItem(DataTable1, "ITEM")
            BtnUpdateRow.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Both a key change and leaving the box trigger the lookup, and an empty box is skipped so
    ''' ClearTable and the not-found message don't fire.
    ''' </summary>
    Private Sub TextBoxSearchPFRF1_KeyChange(ByVal key As String) Handles TextBoxSearchPFRF1.KeyChange
        If TextBoxSearchPFRF1.Text.Trim <> "" Then
            Call LoadDetail()
        End If
    End Sub

    Private Sub TextBoxSearchPFRF1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBoxSearchPFRF1.Leave
        If TextBoxSearchPFRF1.Text.Trim <> "" Then
            Call LoadDetail()
        End If
    End Sub

    Private Sub CSPD_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the menu entry so the form can be opened again from the main menu.
        My.Forms.MainMenu1.NavCSPD.Enabled = True
    End Sub

End Class
