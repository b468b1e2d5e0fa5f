' A Windows form records cuts from a mother coil. Leaving the Mat No box loads the coil's
' remaining quantity, weight, spec and size. In the good-row and defect-row panels, each Leave
' handler narrows the material code, size and part code choices in turn from the database. Every
' lookup shares the single sqlconn field, opening and closing it inside Try/Finally, so lookups
' must not run inside one another. Load must set the connection string before any lookup runs.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Views.Grid
Partial Public Class CSCTR_S
    Inherits System.Windows.Forms.Form

#Region " Method "

    ''' <summary>
    ''' Resets the header, the good-row panel and the defect-row panel (the D-suffixed controls),
    ''' and empties DataSet1. Hiding the update and delete buttons while enabling Save and disabling
    ''' Cancel leaves the form in its no-row-selected state. TbxMatNo is not cleared here, so Load
    ''' clears it itself.
    ''' </summary>
    Private Sub ClearControl()
        TbxMatRemainQty.Text = ""
        TbxMatRemainWt.Text = ""
        TbxMatSpec.Text = ""
        TbxMatSize.Text = ""
        TbxCuttingNo.Text = ""
        TbxOrderSheetNo.Text = ""
        TbxUseQty.Text = ""
        TbxUseWt.Text = ""
        TbxCutDate.Text = ""
        TbxCutPO.Text = ""
        CboMCCode.Text = ""
        TbxScrap.Text = ""
        TbxTopEnd.Text = ""


        GTbxPackNo.Text = ""
        GTbxMatSpec.Text = ""
        GTbxMatCode.Text = ""
        GTbxSize.Text = ""
        GTbxPartCode.Text = ""
        GTbxOD.Text = ""
        GTbxID.Text = ""
        GChkSub.Checked = False
        GTbxQty.Text = ""
        GTbxWt.Text = ""
        GTbxSTArea.Text = ""
        GTbxRemark.Text = ""
        BtnUpdateRow.Visible = False
        BtnDel.Visible = False

        GTbxPackNoD.Text = ""
        GTbxMatSpecD.Text = ""
        GTbxMatCodeD.Text = ""
        GTbxSizeD.Text = ""
        GTbxPartCodeD.Text = ""
        GTbxODD.Text = ""
        GTbxIDD.Text = ""
        GChkSubD.Checked = False
        GTbxQtyD.Text = ""
        GTbxQtyD.Text = ""
        GTbxWtD.Text = ""
        GTbxStAreaD.Text = ""
        GTbxRemarkD.Text = ""
        BtnUpdateRowDefect.Visible = False
        BtnDelDefect.Visible = False

        DataSet1.Clear()
        BtnSave.Enabled = True
        BtnCancel.Enabled = False
    End Sub

    ''' <summary>
    ''' Scans every row and keeps the largest Val of the column. Non-numeric text counts as 0, and
    ''' an empty table gives 0. Example: items "1", "3", "2" return 3.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim MaxItem As Integer = 0
        Dim DR As DataRow
        For Each DR In DT.Rows
            If MaxItem < Val(DR.Item(ItemColName)) Then
                MaxItem = CInt(Val(DR.Item(ItemColName)))
            End If
        Next
        Return MaxItem
    End Function
    ''' <summary>
    ''' Renumbers the column 1..n in the table's current row order. Example: after the middle row of
    ''' three is removed, the remaining two become 1 and 2.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim i As Integer
        For i = 0 To DT.Rows.Count - 1
            DT.Rows(i).Item(ItemColName) = i + 1
        Next
    End Sub
    ''' <summary>
    ''' Adds Val of each cell's text, so blank or non-numeric cells add 0. Example: "1.5", "2",
    ''' "abc" sum to 3.5.
    ''' </summary>
    Private Function GetSummaryField(ByVal DT As DataTable, ByVal ItemColName As String) As Decimal
        Dim Sum As New Decimal
        Sum = 0
        Dim DR As DataRow
        For Each DR In DT.Rows
            Sum += Val(DR.Item(ItemColName).ToString)
        Next
        Return Sum
    End Function
    ''' <summary>
    ''' Checks run in order, and only the first failing field gets a message and focus before False
    ''' is returned.
    ''' </summary>
    Private Function ValidatedSave() As Boolean
        If TbxOrderSheetNo.Text.Trim = "" Then
            MsgBox("Please Fill [Order Sheet No.] before Save.")
            TbxOrderSheetNo.Focus()
            Return False
        End If

        If TbxMatNo.Text.Trim = "" Then
            MsgBox("Please Fill [Mat No.] before Save.")
            TbxMatNo.Focus()
            Return False
        End If

        Return True
    End Function
    ''' <summary>
    ''' Clearing the list before filling it keeps a repeated call from duplicating machine codes. On
    ''' failure the message is shown, and Finally still closes the shared connection.
    ''' </summary>
    Private Sub GenMCCode()
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = "SELECT MC_CODE FROM CS_MACHINE_CODE "
            Dim sdr As SqlDataReader = sqlcmd.ExecuteReader
            CboMCCode.Properties.Items.Clear()
            While sdr.Read
                CboMCCode.Properties.Items.Add(sdr.Item("MC_CODE").ToString)
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Fills the material code choices only with codes whose spec equals the given value; the value
    ''' is passed as a parameter, not joined into the SQL.
    ''' </summary>
    Private Sub GenMatCodeCbo(ByVal MatSpec As String)
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = "select MAT_CODE, MAT_SPEC, MAT_THICK from CS_MATERIAL where MAT_SPEC = @MAT_SPEC "
            sqlcmd.Parameters.AddWithValue("@MAT_SPEC", MatSpec)
            Dim sdr As SqlDataReader = sqlcmd.ExecuteReader
            GTbxMatCode.Properties.Items.Clear()
            While sdr.Read
                GTbxMatCode.Properties.Items.Add(sdr.Item("MAT_CODE").ToString)
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Sizes offered are the LAST_SIZE values of part codes for the chosen material code.
    ''' </summary>
    Private Sub GenSizeCbo(ByVal MatCode As String)
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = "select LAST_SIZE from CS_PART_CODE where MAT_CODE = @MAT_CODE"
            sqlcmd.Parameters.AddWithValue("@MAT_CODE", MatCode)
            Dim sdr As SqlDataReader = sqlcmd.ExecuteReader
            GTbxSize.Properties.Items.Clear()
            While sdr.Read
                GTbxSize.Properties.Items.Add(sdr.Item("LAST_SIZE").ToString)
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Part codes are filtered by both material code and size, so the size list must have been
    ''' built from the same material code.
    ''' </summary>
    Private Sub GenPartCodeCbo(ByVal MatCode As String, ByVal size As String)
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = "select PART_CODE FROM CS_PART_CODE where MAT_CODE = @MAT_CODE and LAST_SIZE = @LAST_SIZE"
            sqlcmd.Parameters.AddWithValue("@MAT_CODE", MatCode)
            sqlcmd.Parameters.AddWithValue("@LAST_SIZE", size)
            Dim sdr As SqlDataReader = sqlcmd.ExecuteReader
            GTbxPartCode.Properties.Items.Clear()
            While sdr.Read
                GTbxPartCode.Properties.Items.Add(sdr.Item("PART_CODE").ToString)
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Reads each stock area once and adds it to both the good-row and defect-row lists. Only rows
    ''' with a null CANCEL_FLAG are added, in ST_AREA order.
    ''' </summary>
    Private Sub GenSTArea()
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = "select ST_AREA, AREA_NAME from CS_STOCK_AREA where CANCEL_FLAG is null order by ST_AREA"
            Dim sdr As SqlDataReader = sqlcmd.ExecuteReader
            GTbxSTArea.Properties.Items.Clear()
            While sdr.Read
                GTbxSTArea.Properties.Items.Add(sdr.Item("ST_AREA").ToString)
                GTbxStAreaD.Properties.Items.Add(sdr.Item("ST_AREA").ToString)
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Re-enables the main menu entry, so the form can be opened again after it closes.
    ''' </summary>
    Private Sub CSCTR_S_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        My.Forms.MainMenu1.NavCSCTRS.Enabled = True
    End Sub

    ''' <summary>
    ''' The connection string must be set first, because GenMCCode and GenSTArea both open sqlconn.
    ''' ClearControl runs after the lists are filled.
    ''' </summary>
    Private Sub CSCTR_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = CStr(GetSqlConnString())
        GenMCCode()
        GenSTArea()
        ClearControl()
        TbxMatNo.Text = ""
        TbxMatNo.Focus()

    End Sub

    ''' <summary>
    ''' Leaving the box empty does nothing. Otherwise the coil is looked up by its trimmed number,
    ''' joined to its material for the spec.
    ''' </summary>
    Private Sub TbxMatNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxMatNo.Leave
        If TbxMatNo.Text = "" Then Exit Sub
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = " SELECT M.MAT_NO, M.REMAIN_QTY, M.REMAIN_WT, MAT.MAT_SPEC, M.SIZE " & _
                                 " FROM CS_MOTHER_COIL M, CS_MATERIAL MAT " & _
                                 " WHERE(M.MAT_CODE = MAT.MAT_CODE) " & _
                                 " AND M.MAT_NO = @MAT_NO "

            sqlcmd.Parameters.AddWithValue("@MAT_NO", TbxMatNo.Text.Trim)
            Dim sdr As SqlDataReader = sqlcmd.ExecuteReader
            ' Only the first matching row is used. Its spec is copied into both row panels, so
            ' their material code lists can be built from it.
            If sdr.Read = True Then
                TbxMatRemainQty.Text = sdr.Item("REMAIN_QTY").ToString
                TbxMatRemainWt.Text = sdr.Item("REMAIN_WT").ToString
                TbxMatSpec.Text = sdr.Item("MAT_SPEC").ToString
                TbxMatSize.Text = sdr.Item("SIZE").ToString

                GTbxMatSpec.Text = sdr.Item("MAT_SPEC").ToString
                GTbxMatSpecD.Text = sdr.Item("MAT_SPEC").ToString
            Else
                ' Exit Sub inside Try still runs Finally, so the connection is closed. Header
                ' fields keep whatever they held before.
                MsgBox("This [MAT NO] not Found.")
                TbxMatNo.Focus()
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()

        End Try

    End Sub

    ''' <summary>
    ''' Material code, size and part code form a chain, and each Leave handler clears everything
    ''' below it before refilling the next list. Leaving Pack No restarts the chain from the spec.
    ''' </summary>
    Private Sub GTbxPackNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GTbxPackNo.Leave
        GTbxMatCode.Text = ""
        GTbxMatCode.Properties.Items.Clear()
        GTbxSize.Text = ""
        GTbxSize.Properties.Items.Clear()
        GTbxPartCode.Text = ""
        GTbxPartCode.Properties.Items.Clear()

        ' A blank or whitespace-only spec is set to exactly empty, and no lookup is made.
        If GTbxMatSpec.Text.Trim = "" Then
            GTbxMatSpec.Text = ""
        Else
            GenMatCodeCbo(GTbxMatSpec.Text.Trim)
        End If
    End Sub
    ''' <summary>
    ''' A new material code makes the old size and part code choices invalid, so both are cleared
    ''' before sizes are reloaded.
    ''' </summary>
    Private Sub GTbxMatCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GTbxMatCode.Leave
        GTbxSize.Text = ""
        GTbxSize.Properties.Items.Clear()
        GTbxPartCode.Text = ""
        GTbxPartCode.Properties.Items.Clear()

        If GTbxMatCode.Text.Trim = "" Then
            GTbxMatCode.Text = ""
        Else
            GenSizeCbo(GTbxMatCode.Text.Trim)
        End If
    End Sub
    ''' <summary>
    ''' Part codes are reloaded from the current material code and this size.
    ''' </summary>
    Private Sub GTbxSize_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GTbxSize.Leave
        GTbxPartCode.Text = ""
        GTbxPartCode.Properties.Items.Clear()

        If GTbxSize.Text.Trim = "" Then
            GTbxSize.Text = ""
        Else
            GenPartCodeCbo(GTbxMatCode.Text.Trim, GTbxSize.Text.Trim)
        End If
    End Sub

    ''' <summary>
    ''' Fields are checked in panel order, and focus goes to the first one missing. Spec, material
    ''' code, size and part code are compared without trimming. Pack No, Qty, Wt and Stock Area are
    ''' trimmed first, so whitespace alone fails for those four.
    ''' </summary>
    Private Function RowValidated() As Boolean
        If GTbxPackNo.Text.Trim = "" Then
            MsgBox("Please Fill [Pack No] before Add.")
            GTbxPackNo.Focus()
            Return False
        End If
        If GTbxMatSpec.Text = "" Then
            MsgBox("Please Fill [Spec] before Add.")
            GTbxMatSpec.Focus()
            Return False
        End If
        If GTbxMatCode.Text = "" Then
            MsgBox("Please Fill [Mat Code] before Add.")
            GTbxMatCode.Focus()
            Return False
        End If
        If GTbxSize.Text = "" Then
            MsgBox("Please Fill [Size] before Add.")
            GTbxSize.Focus()
            Return False
        End If
        If GTbxPartCode.Text = "" Then
            MsgBox("Please Fill [Part Code] before Add.")
            GTbxPartCode.Focus()
            Return False
        End If
        If GTbxQty.Text.Trim = "" Then
            MsgBox("Please Fill [Qty] before Add.")
            GTbxQty.Focus()
            Return False
        End If
        If GTbxWt.Text.Trim = "" Then
            MsgBox("Please Fill [Wt] before Add.")
            GTbxWt.Focus()
            Return False
        End If
        If GTbxSTArea.Text.Trim = "" Then
            MsgBox("Please Fill [Stock Area] before Add.")
            GTbxSTArea.Focus()
            Return False
        End If
        Return True
    End Function


End Class
