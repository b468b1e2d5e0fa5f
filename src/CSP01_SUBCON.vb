' Supports a form for entering subcontract mother coils: it resets the header and coil-entry
' controls, loads an existing lot's header fields and coil rows by PO number and lot number, fills
' the dependent material-code and size lists, and checks the required header fields before a save.
' LoadHeader, GenMatSize and GenMatCode open and close the shared sqlconn themselves, so none of
' them may be called while another still holds it open. LoadHeader calls GenMatSize only after its
' own Finally has closed the connection. LoadTable refills DataTable1 through a data adapter and
' then renumbers the ITEM column.
Imports System.Data.SqlClient
Imports System.Math
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Base
Imports CrystalDecisions
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class CSP01_SUBCON
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the form to a blank new-entry state: the input date comes from THDateNow, all grid
    ''' data in DataSet1 is dropped, and the row update and delete buttons are hidden.
    ''' </summary>
    Private Sub ClearControl()
        'Header
        TbxInputDate.Text = THDateNow()
        TbxCustCode.Text = ""
        TbxCustName.Text = ""
        TbxWLDate.Text = ""
        TbxOrderNo.Text = ""
        TbxContractNo.Text = ""
        TbxLCNo.Text = ""
        TbxMatSpec.Text = ""
        CboMatCode.Text = ""
        CboSize.Text = ""
        TbxVSSL.Text = ""
        TbxCerti.Text = ""
        TbxCertiDate.Text = ""
        TbxPriceBath.Text = ""
        TbxPriceUSD.Text = ""
        TbxJISNo.Text = ""
        CboImportType.SelectedIndex = 0

        'Table1
        DataSet1.Clear()

        'Form Entry Coil No.
        GTbxMillNo.Text = ""
        GTbxMatNo.Text = ""
        GTbxCoilNo.Text = ""
        GTbxOD.Text = ""
        GTbxID.Text = ""
        GTbxHRB.Text = ""
        GTbxSheet.Text = ""
        GTbxNetWT.Text = ""
        GTbxGrade.Text = ""
        ' New coil entries start out marked as consignment.
        GChkConsignment.Checked = True


        BtnUpdateRow.Visible = False
        BtnDel.Visible = False

    End Sub
    ''' <summary>
    ''' Returns the largest numeric value in the column among rows that are not deleted, or 0 for an
    ''' empty table. Val turns non-numeric text into 0. Example: ITEM values 1, 3, 2 with the row
    ''' holding 3 deleted gives 2.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim ItemNo As Integer = 0
        Dim tempr As DataRow
        For Each tempr In DT.Rows
            ' Deleted rows are skipped because reading a deleted row's current value throws
            ' DeletedRowInaccessibleException.
            If Not tempr.RowState = DataRowState.Deleted Then
                If ItemNo < Val(tempr(ItemColName)) Then
                    ItemNo = Val(tempr(ItemColName))
                End If
            End If
        Next
        Return ItemNo
    End Function

    ''' <summary>
    ''' Numbers each live row by its position in Rows, not by a count of live rows. Rows [live,
    ''' deleted, live] therefore get 1 and 3, leaving a gap where the deleted row sits.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim counter As Integer
        For counter = 0 To DT.Rows.Count - 1
            If Not DT.Rows(counter).RowState = DataRowState.Deleted Then
                DT.Rows(counter).Item(ItemColName) = counter + 1
            End If
        Next
    End Sub
    Private Sub LoadHeader(ByVal PONo As String, ByVal LotNo As String)
        Try
            ' Opening an already open SqlConnection throws, so the Finally below must close it
            ' before GenMatSize opens it again.
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = _
                    " select MC.MAKER_CODE, C.CUST_NAME, convert(varchar(30),MC.WL_DATE,103) WL_DATE, MC.ORDER_NO, MC.CONTRACT_NO, MC.LC_NO, MC.CONSIGN_FLAG " & _
                    " " & vbTab & ", MC.VSSL_NAME, MC.CERT_NO, convert(varchar(30),MC.CERT_DATE,103) CERT_DATE, MC.UNIT_PRICE_THB, MC.UNIT_PRICE_USD, MC.JIS_NO, MC.IMPORT_TYPE, MC.USER_ID " & _
                    "   , MC.MAT_CODE, M.MAT_SPEC, MC.SIZE" & _
                    " from CS_MOTHER_COIL MC, CS_CUSTOMER C, CS_MATERIAL M " & _
                    " where MC.MAKER_CODE = C.CUST_CODE" & _
                    " and MC.CANCEL_FLAG is null" & _
                    " and MC.MAT_CODE = M.MAT_CODE   " & _
                    " and MC.IN_NO = @PO_NO and MC.LOT_NO = @LOT_NO "
            sqlcmd.Parameters.AddWithValue("@PO_NO", PONo)
            sqlcmd.Parameters.AddWithValue("@LOT_NO", LotNo)

            Dim DataReader As SqlDataReader
            DataReader = sqlcmd.ExecuteReader()
            ' Only the first matching row is read. If nothing matches, the controls keep whatever
            ' they held before.
            If DataReader.Read Then
                CboMatCode.Text = DataReader("MAT_CODE").ToString()
                TbxMatSpec.Text = DataReader("MAT_SPEC").ToString()
                CboSize.Text = DataReader("SIZE").ToString()

                TbxCustCode.Text = DataReader("MAKER_CODE").ToString()
                TbxCustName.Text = DataReader("CUST_NAME").ToString()
                TbxWLDate.Text = DataReader("WL_DATE").ToString()
                TbxOrderNo.Text = DataReader("ORDER_NO").ToString()
                TbxContractNo.Text = DataReader("CONTRACT_NO").ToString()
                TbxLCNo.Text = DataReader("LC_NO").ToString()
                TbxVSSL.Text = DataReader("VSSL_NAME").ToString()
                TbxCerti.Text = DataReader("CERT_NO").ToString()
                TbxCertiDate.Text = DataReader("CERT_DATE").ToString()
                TbxPriceBath.Text = DataReader("UNIT_PRICE_THB").ToString()
                TbxPriceUSD.Text = DataReader("UNIT_PRICE_USD").ToString()
                TbxJISNo.Text = DataReader("JIS_NO").ToString()
                ' Import type is chosen by its value, not by its display text.
                CboImportType.SelectedValue = DataReader("IMPORT_TYPE").ToString()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Refreshes the size list for the material code now shown. This runs even if the load
        ' above failed, using the previous code.
        GenMatSize(CboMatCode.Text.Trim)
    End Sub
    ''' <summary>
    ''' Fill opens and closes the connection by itself when it is closed, so no explicit Open is
    ''' needed here.
    ''' </summary>
    Private Sub LoadTable(ByVal PONo As String, ByVal LotNo As String)
        Try
            Dim SqlCommand As New SqlDataAdapter
            SqlCommand.SelectCommand = sqlconn.CreateCommand
            SqlCommand.SelectCommand.CommandText = _
                    " select HEAT_NO, MAT_NO, COIL_NO, OD, ID, HRB, IN_QTY, IN_WT, GRADE, CONSIGN_FLAG, IN_FLAG from dbo.CS_MOTHER_COIL " & _
                    " where IN_NO = @PO_NO and LOT_NO = @LOT_NO " & _
                    "and CANCEL_FLAG is null"
            SqlCommand.SelectCommand.Parameters.AddWithValue("@PO_NO", PONo)
            SqlCommand.SelectCommand.Parameters.AddWithValue("@LOT_NO", LotNo)

            ' Clears every table in DataSet1 so that rows from a previously loaded lot do not
            ' remain beside the new ones.
            DataSet1.Clear()
            SqlCommand.Fill(DataTable1)
            ' ITEM is not among the selected columns, so rows are numbered here 1..n in load
            ' order.
            RearrangeItem(DataTable1, "ITEM")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub GenMatSize(ByVal MatCode As String)
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            ' Only sizes that are not cancelled are listed, sorted by SIZE.
            sqlcmd.CommandText = "select SIZE from CS_MAT_REF_SIZE where MAT_CODE = @MAT_CODE and CANCEL_FLAG is null order by SIZE"
            sqlcmd.Parameters.AddWithValue("@MAT_CODE", MatCode)
            Dim DataReader As SqlDataReader
            DataReader = sqlcmd.ExecuteReader()

            ' The old items are cleared only after the query has run, so a failed query leaves the
            ' previous list in place.
            CboSize.Properties.Items.Clear()
            Do While DataReader.Read
                CboSize.Properties.Items.Add(DataReader("SIZE").ToString())
            Loop
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the material-code list for one spec, keeping only codes that are not cancelled. The
    ''' current CboMatCode text is not changed.
    ''' </summary>
    Private Sub GenMatCode(ByVal MatSpec As String)
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = "select MAT_CODE from CS_MATERIAL where MAT_SPEC = @MAT_SPEC and CANCEL_FLAG is null order by MAT_CODE"
            sqlcmd.Parameters.AddWithValue("@MAT_SPEC", MatSpec)
            Dim DataReader As SqlDataReader
            DataReader = sqlcmd.ExecuteReader()

            CboMatCode.Properties.Items.Clear()
            Do While DataReader.Read
                CboMatCode.Properties.Items.Add(DataReader("MAT_CODE").ToString())
            Loop
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Checks the required header fields in a fixed order and stops at the first blank one,
    ''' focusing it. Text that is only whitespace counts as blank. Coil rows and number or date
    ''' formats are not checked.
    ''' </summary>
    Private Function ValidatedSave() As Boolean
        If TbxInputDate.Text.Trim = "" Then
            MsgBox("Please Fill [Input Date] before Save.")
            TbxInputDate.Focus()
            Return False
        End If

        If CboLotNo.Text.Trim = "" Then
            MsgBox("Please Fill [Lot No.] before Save.")
            CboLotNo.Focus()
            Return False
        End If
        If CboMatCode.Text.Trim = "" Then
            MsgBox("Please Fill [Mat Code] before Save.")
            CboMatCode.Focus()
            Return False
        End If
        If CboSize.Text.Trim = "" Then
            MsgBox("Please Fill [Size] before Save.")
            CboSize.Focus()
            Return False
        End If
        If TbxCustCode.Text.Trim = "" Then
            MsgBox("Please Fill [Customer] before Save.")
            TbxCustCode.Focus()
            Return False
        End If
        If TbxOrderNo.Text.Trim = "" Then
            MsgBox("Please Fill [Order No.] before Save.")
            TbxOrderNo.Focus()
            Return False
        End If
        If TbxContractNo.Text.Trim = "" Then
            MsgBox("Please Fill [Contract No.] before Save.")
            TbxContractNo.Focus()
            Return False
        End If
        Return True
    End Function

    Private Sub CSP01_SUBCON_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the main menu's entry for this form when it closes.
        My.Forms.MainMenu1.NavCSP01_SUBCON.Enabled = True
    End Sub
End Class
