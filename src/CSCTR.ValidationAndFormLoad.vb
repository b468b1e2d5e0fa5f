' Validates and loads a cutting-result entry form. On load it fills the stock-area and warehouse
' code lists, then clears the form. Leaving the order sheet box checks the number against the
' database and builds the job list. Leaving the job box loads that job's order, cutting, packing,
' defect and scrap data. Each query opens and closes the shared `sqlconn` field, and ValidatedSave
' gates saving by checking header fields, packing rows and scrap fields in turn.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class CSCTR
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stops at the first failed check, shows its message, moves focus to the offending control and
    ''' returns False; returns True only when every check passes.
    ''' </summary>
    Private Function ValidatedSave() As Boolean
        If TbxOrderSheetNo.Text.Trim = "" Then
            MsgBox("Please Fill [Order Sheet No.] before Save.")
            TbxOrderSheetNo.Focus()
            Return False
        End If

        If CboJobNo.Text.Trim = "" Then
            MsgBox("Please Fill [Job No.] before Save.")
            CboJobNo.Focus()
            Return False
        End If

        If TbxActualCutDate.Text.Trim = "" Then
            MsgBox("Please Fill [Actual Cut Date] before Save.")
            TbxActualCutDate.Focus()
            Return False
        End If

        ' An empty packing table means the job has no cutting order, so there is nothing to record
        ' a result against.
        If DataTable_Packing.Rows.Count = 0 Then
            MsgBox("There are no Cutting Order For This Job. Unable to Save Cutting Result.")
            Return False
        End If
        ' Actual Wt must be keyed in before Save
        Dim i As Integer
        ' A DBNull cell's ToString gives an empty string, so a null ACTUAL_WT also fails this
        ' check.
        For i = 0 To DataTable_Packing.Rows.Count - 1
            If DataTable_Packing.Rows(i).Item("ACTUAL_WT").ToString = "" Then
                MsgBox("Please Fill [Actual Wt] before Save.")
                GridView2.Focus()
                ' GetRowHandle maps the data table index to the grid's row handle, so the right
                ' row is focused even when the grid's display order differs.
                GridView2.FocusedRowHandle = GridView2.GetRowHandle(i)
                GridView2.FocusedColumn = GridView2.Columns("ACTUAL_WT")
                Return False
            End If

            ' If Actual Wt is not zero, Qty cannot be zero
            If Val(DataTable_Packing.Rows(i).Item("ACTUAL_WT").ToString) > 0 And Val(DataTable_Packing.Rows(i).Item("ACTUAL_PC").ToString) = 0 Then
                MsgBox("Qty can not be zero.")
                GridView2.Focus()
                GridView2.FocusedRowHandle = GridView2.GetRowHandle(i)
                GridView2.FocusedColumn = GridView2.Columns("ACTUAL_PC")
                Return False
            End If
        Next


        ' Scrap weight is only required once a scrap number is given.
        If TbxScrap.Text.Trim <> "" Then
            If TbxScrapWg.Text.Trim = "" Then
                MsgBox("Please Fill [Scrap Wg] before Save.")
                TbxScrapWg.Focus()
                Return False
            End If
        End If
        ' When the checkbox is ticked, all three scrap return fields become mandatory.
        If CheckEdit1.Checked Then
            If TbxScrapReturnNo.Text.Trim = "" Then
                MsgBox("Please Fill [Scrap Return No.] before Save.")
                TbxScrapReturnNo.Focus()
                Return False
            End If
            If TbxScrapReturnQty.Text.Trim = "" Then
                MsgBox("Please Fill [Scrap Return Qty] before Save.")
                TbxScrapReturnQty.Focus()
                Return False
            End If
            If TbxScrapReturnWg.Text.Trim = "" Then
                MsgBox("Please Fill [Scrap Return Wt] before Save.")
                TbxScrapReturnWg.Focus()
                Return False
            End If
        End If

        ' The untrimmed scrap text must equal the order sheet number, with one prefix swapped for
        ' SCR, plus a dash and the job number; for example, order sheet OS123 and job 2 require
        ' SCR123-2 on the non-"CSNBOI" branch.
        If Not TbxScrap.Text = "" Then
            ' Scrap No. format depends on Branch Code
            If CF_ACC_BRANCH_CODE = "CSNBOI" Then
                If TbxScrap.Text <> TbxOrderSheetNo.Text.Trim.Replace("BS", "SCR") & "-" & CboJobNo.Text.Trim Then
                    MsgBox("Please Check [Scrap No.] before Save.")
                    TbxScrap.Focus()
                    Return False
                End If
            Else
                If TbxScrap.Text <> TbxOrderSheetNo.Text.Trim.Replace("OS", "SCR") & "-" & CboJobNo.Text.Trim Then
                    MsgBox("Please Check [Scrap No.] before Save.")
                    TbxScrap.Focus()
                    Return False
                End If
            End If
        End If

        Return True
    End Function
    ''' <summary>
    ''' Copies the source material values into the result fields and computes remainders by
    ''' subtraction; Val treats blank or non-numeric text as 0, so before 10 and use 3 gives 7, and
    ''' an empty use leaves the full before value.
    ''' </summary>
    Private Sub CalMaterialUseResult()
        TbxPalleteNo_R.Text = TbxPalleteNo.Text
        TbxPONo_R.Text = TbxPONo.Text
        TbxBeforeQty.Text = TbxMatRemainQty.Text
        TbxBeforeWt.Text = TbxMatRemainWt.Text
        TbxUseQty_R.Text = TbxUseQty.Text
        TbxUseWt_R.Text = TbxUseWt.Text
        TbxRemainQty_R.Text = (Val(TbxBeforeQty.Text.Trim) - Val(TbxUseQty_R.Text.Trim)).ToString
        TbxRemainWt_R.Text = (Val(TbxBeforeWt.Text.Trim) - Val(TbxUseWt_R.Text.Trim)).ToString
    End Sub

    Private Sub CSCTR_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the main menu entry for this form when it closes.
        My.Forms.MainMenu1.NavCSCTR.Enabled = True
    End Sub

    Private Sub CSCTR_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = CStr(GetSqlConnString())

        ' Each lookup has its own Try, so a failure loading areas still lets warehouses load, and
        ' Finally closes the shared connection either way.
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = "select ST_AREA, AREA_NAME from CS_STOCK_AREA where CANCEL_FLAG is null order by ST_AREA"
            Dim sqlreader As SqlDataReader = sqlcmd.ExecuteReader
            While sqlreader.Read
                ' The same codes go into both lookup editors, so they offer identical choices.
                ResST_AREA.Items.Add(sqlreader.Item("ST_AREA").ToString)
                ResST_AREA2.Items.Add(sqlreader.Item("ST_AREA").ToString)
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = "select WH_CODE, WH_NAME from CS_WAREHOUSE_CODE where CANCEL_FLAG is null order by WH_CODE"
            Dim sqlreader As SqlDataReader = sqlcmd.ExecuteReader
            While sqlreader.Read
                ResWH_CODE.Items.Add(sqlreader.Item("WH_CODE").ToString)
                ResWH_CODE2.Items.Add(sqlreader.Item("WH_CODE").ToString)
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ClearControl()
    End Sub

    Private Sub TbxOrderSheetNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxOrderSheetNo.Leave
        ' Dependent fields and the job list are reset first so data from a previous order sheet
        ' never survives a change.
        ClearControl()
        CboJobNo.Text = ""
        CboJobNo.Properties.Items.Clear()

        If TbxOrderSheetNo.Text.Trim = "" Then
            TbxOrderSheetNo.Text = ""
            Exit Sub
        End If

        Dim flag As Boolean = False
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = "select ORDER_SHEET_NO from CS_ORDER_SHEET " & _
                                 "where CANCEL_FLAG is null and ORDER_SHEET_NO = @ORDER_SHEET_NO"
            sqlcmd.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)

            Dim sqlreader As SqlDataReader = sqlcmd.ExecuteReader
            If sqlreader.Read Then
                ' Replaces the typed text with the value as stored in the database.
                TbxOrderSheetNo.Text = sqlreader.Item("ORDER_SHEET_NO").ToString
            Else
                MsgBox("This [Order Sheet No.]not Found.")
                TbxOrderSheetNo.Focus()
                ' Exiting inside Try still runs Finally, so the connection is closed, and flag
                ' stays False, so no job list is built.
                Exit Sub
            End If
            flag = True
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        If flag Then
            ' The job list is generated only after the Finally block has closed the shared
            ' connection.
            GenJobNoList(TbxOrderSheetNo.Text.Trim)
        End If
    End Sub

    Private Sub CboJobNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboJobNo.Leave
        ' Clears the form even when the job box is empty, so a blanked job leaves no stale detail.
        ClearControl()

        If CboJobNo.Text = "" Then Exit Sub

        ' Loads the job, then the cutting header, packing, defects and scrap, always in this
        ' order.
        LoadJobOrderDetail(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)
        LoadCuttingOrderHeader(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)
        LoadCuttingPackDetail(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)
        LoadCuttingDefectDetail(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)
        LoadScrapDetail()

    End Sub

    Public Sub CalScrap()
        Try
            ' Closing first keeps Open from throwing if the shared connection was left open.
            sqlconn.Close()
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            ' The UNION finds the pallet in either the mother coil or the finished goods table;
            ' only the first returned row is used.
            sqlcmd.CommandText = "select MAT_NO ,REMAIN_WT , CONSIGN_FLAG from CS_MOTHER_COIL where MAT_NO = @PalleteNo " & _
                                 " UNION  SELECT PACK_NO MAT_NO,REMAIN_WT , CONSIGN_FLAG FROM CS_FINISH_GOODS WHERE PACK_NO = @PalleteNo "
            sqlcmd.Parameters.AddWithValue("@PalleteNo", TbxPalleteNo.Text)
            Dim sqlreader As SqlDataReader = sqlcmd.ExecuteReader
            If sqlreader.Read Then              ' have coil data
                ' For a "*" consign flag, scrap kilograms equal the return weight and are raised
                ' to 0 if negative; an empty or non-numeric return weight makes Convert.ToDecimal
                ' throw, and the message box shows the error.
                If sqlreader.Item("CONSIGN_FLAG").ToString = "*" Then
                    TbxScrapKGs.Text = TbxScrapReturnWg.Text
                    If Convert.ToDecimal(TbxScrapKGs.Text) < 0 Then
                        TbxScrapKGs.Text = "0"
                    End If
                Else
                    ' Otherwise actual scrap is scrap kilograms plus top-end kilograms, with
                    ' blanks counted as 0; for example, 12.5 and 3 give 15.5, and the field is
                    ' locked afterwards.
                    TbxActualScrap.Text = CStr(Convert.ToDecimal(IIf(TbxScrapKGs.Text.Trim = "", 0, TbxScrapKGs.Text.Trim) + Convert.ToDecimal(IIf(TbxTopEndKG.Text.Trim = "", 0, TbxTopEndKG.Text.Trim))))
                    TbxActualScrap.Enabled = False
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            sqlconn.Close()
        End Try
    End Sub

End Class
