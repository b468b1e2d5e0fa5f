' Helpers for the CSNCP1 form that manage a grid's item-number column, reset the form's inputs and
' check a detail row before it is used. FindMaxItem and RearrangeItem both work on a DataTable and
' skip rows marked Deleted. ClearTextbox resets the header fields, the data and the buttons.
' ClearGData resets only the row-entry fields. Both clear GridView1.Tag.
Imports DevExpress.XtraGrid
Imports System.Globalization.CultureInfo
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Partial Public Class CSNCP1
    Inherits System.Windows.Forms.Form


#Region " Windows Form Designer generated code "

#End Region


    ''' <summary>
    ''' Returns the highest item value among rows that are not deleted, or 0 if no such row exists.
    ''' Val reads only a leading number, so non-numeric text counts as 0; items 1, 3 and a deleted 5
    ''' give 3.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim maxitem As Integer = 0
        For Each DR As DataRow In DT.Rows
            If DR.RowState <> DataRowState.Deleted Then
                If maxitem < Val(DR.Item(ItemColName)) Then maxitem = CInt(Val(DR.Item(ItemColName)))
            End If
        Next
        Return maxitem
    End Function
    ''' <summary>
    ''' Renumbers live rows 1, 2, 3… in table order, leaving deleted rows untouched; items 2,
    ''' deleted, 7 become 1, unchanged, 2.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim cnt As Integer = 1
        For I As Integer = 0 To DT.Rows.Count - 1
            If DT.Rows(I).RowState <> DataRowState.Deleted Then
                DT.Rows(I).Item(ItemColName) = cnt
                cnt += 1
            End If
        Next
    End Sub
    Private Sub ClearTextbox()
        ' The date is always written as day/month/year with en-US formatting, whatever the machine
        ' culture.
        CboTYPE.Text = "" : TbxInputDate.Text = System.DateTime.Now.ToString("dd/MM/yyyy", New System.Globalization.CultureInfo("en-US"))
        TbxNCPDATE.Text = "" : CboLINE.Text = "" : TbxCustCode.Text = "" : TbxCustName.Text = ""
        CboCSIncharge.Text = "" : CboPDIncharge.Text = "" : TbxIssueBy.Text = CStr(Configuration.LoginName)
        TbxPROBLEM_DESC.Text = "" : tbxUSER_ID.Text = "" : tbxUPDATE_TIME.Text = "" : ImageBox1.Image = Nothing : tbxCloseDate.Text = ""
        DataSet1.Clear()
        DataTable1.Clear()

        ' Returns the buttons to add mode: Add shown, Update Row and Delete hidden.
        BtnUpdateRow.Visible = False : BtnAdd.Visible = True : BtnDelete.Visible = False : BtnSave.Enabled = True : BtnDelete.Enabled = True
        GridView1.Tag = Nothing
    End Sub
    Private Sub ClearGData()
        GTbxITEM.Text = "" : GtbxOSNO.Text = "" : GLueJobNo.EditValue = Nothing : GCboPalletNo.Text = "" : GTbxCoilNo.Text = "" : GTbxMatNO.Text = "" : GtbxOrderNo.Text = "" : GTbxHeatNo.Text = "" : GTbxMaker.Text = ""
        GtbxMatCode.Text = "" : GTbxMatSpec.Text = "" : GTbxSize.Text = "" : GTbxQTY.Text = "" : GTbxWT.Text = "" : GTbxDetail.Text = "" : CboStatus.Text = ""
        GridView1.Tag = Nothing : cboProblem.Text = "" : CboCauseby.Text = ""
    End Sub

    ''' <summary>
    ''' Checks the fields in a fixed order and stops at the first blank one, showing its message.
    ''' Only the weight, quantity, detail, problem and cause-by checks move focus to the field.
    ''' </summary>
    Private Function ValidateRow() As Boolean
        If GCboPalletNo.Text.Trim = "" Then
            MsgBox("กรุณากรอก PALLET NO")
            Return False
        End If
        If GTbxWT.Text.Trim = "" Then
            MsgBox("กรุณากรอก WEIGHT")
            GTbxWT.Focus()
            Return False
        End If
        If GTbxQTY.Text.Trim = "" Then
            MsgBox("กรุณากรอก QTY")
            GTbxQTY.Focus()
            Return False
        End If
        If GTbxDetail.Text.Trim = "" Then
            MsgBox("กรุณากรอก Detail")
            GTbxDetail.Focus()
            Return False
        End If
        If cboProblem.Text.Trim = "" Then
            MsgBox("กรุณากรอก Problem")
            cboProblem.Focus()
            Return False
        End If
        If CboCauseby.Text.Trim = "" Then
            MsgBox("กรุณากรอก Cause By")
            CboCauseby.Focus()
            Return False
        End If
        If GTbxMaker.Text.Trim = "" Then
            MsgBox("กรุณากรอก Maker")
            Return False
        End If
        Return True
    End Function

End Class
