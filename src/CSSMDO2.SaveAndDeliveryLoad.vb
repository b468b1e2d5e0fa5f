' Handles the delivery order screen: saving an order's header and item rows, cancelling it,
' clearing the screen, loading an existing order when the order number box is left, and previewing
' its report. Every handler that touches the database opens the shared sqlconn itself and closes
' it in Finally. TbxDONo_Leave fills the header controls and DataTable1. BtnSave_Click then sends
' that table row by row after the header. An invoiced order (INV_FLAG "*") loads with save and
' cancel disabled.
#Region " Imports "

Imports System
Imports System.Data
Imports System.Drawing
Imports System.Windows.Forms
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Styles
Imports DevExpress.XtraPrinting.Control
Imports DevExpress.Utils
Imports DevExpress.XtraReports.UI
Imports DevExpress.Data
Imports DevExpress.XtraGrid.Views
Imports System.Data.SqlClient

#End Region

Partial Public Class CSSMDO2
    Inherits System.Windows.Forms.Form

#Region " Save Data "

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If Not Me.ValidatedSave Then Exit Sub
        Try
            sqlconn.Open()
            Dim itemCmd, headerCmd As SqlCommand
            ' Both the header and detail commands are enlisted in this one transaction, so the
            ' order and its items are committed together or not at all.
            Dim trans As SqlTransaction = sqlconn.BeginTransaction()

            headerCmd = sqlconn.CreateCommand
            headerCmd.Connection = sqlconn
            headerCmd.Transaction = trans
            headerCmd.CommandType = CommandType.StoredProcedure

            Dim DO_NO As String
            ' Save Header Data
            With headerCmd
                .CommandText = "[CS_DO2_HEADER]"
                ' A blank box is sent as DBNull and anything else as trimmed text. IIf evaluates
                ' both arguments, so on the date lines ThDate2DBDate still runs on blank text
                ' before its result is discarded.
                .Parameters.AddWithValue("@P_DO_NO", IIf(TbxDONo.Text.Trim = "", DBNull.Value, TbxDONo.Text.Trim))
                .Parameters.AddWithValue("@P_DO_DATE", IIf(TbxDODate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxDODate.Text.Trim)))
                .Parameters.AddWithValue("@P_DUE_DATE", IIf(TbxDueDate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxDueDate.Text.Trim)))
                .Parameters.AddWithValue("@P_DELIVERY_DATE", IIf(TbxDeliveryDate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxDeliveryDate.Text.Trim)))
                .Parameters.AddWithValue("@P_CUST_PO_NO", IIf(TbxCustPoNo.Text.Trim = "", DBNull.Value, TbxCustPoNo.Text.Trim))
                .Parameters.AddWithValue("@P_CUST_CODE", IIf(TbxCustCode.Text.Trim = "", DBNull.Value, TbxCustCode.Text.Trim))
                ' Sends the DELI_PLACE_CODE column of the lookup's current row, not its displayed
                ' text. The text check only decides whether a value is sent at all.
                .Parameters.AddWithValue("@P_DELI_CODE", IIf(LueDeliveryPlace.Text.Trim = "", DBNull.Value, LueDeliveryPlace.GetColumnValue("DELI_PLACE_CODE")))
                ' The fixed "*" matches the CONSIGN_FLAG = '*' filter in TbxDONo_Leave, so saved
                ' orders can be reloaded on this screen.
                .Parameters.AddWithValue("@P_CONSIGN_FLAG", "*")
                .Parameters.AddWithValue("@P_REMARK", IIf(TbxRemark.Text.Trim = "", DBNull.Value, TbxRemark.Text.Trim))
                .Parameters.AddWithValue("@P_DELIVERY", IIf(CboDelivery.Text.Trim = "", DBNull.Value, CboDelivery.Text.Trim))
                .Parameters.AddWithValue("@P_SCRAP_WT", IIf(TbxScrapWt.Text.Trim = "", DBNull.Value, TbxScrapWt.Text.Trim))
                .Parameters.AddWithValue("@P_USER_ID", FenvoRix.Configuration.LoginUser)
                ' The output parameter needs an explicit type and size (VarChar 255) so the
                ' procedure has room to write the order number back.
                .Parameters.Add("@P_OUT_DO_NO", SqlDbType.VarChar, 255)
                .Parameters("@P_OUT_DO_NO").Direction = System.Data.ParameterDirection.Output

                .ExecuteNonQuery()
                ' The output value can be read only after ExecuteNonQuery has finished.
                DO_NO = .Parameters("@P_OUT_DO_NO").Value
            End With

            'Save Details
            itemCmd = sqlconn.CreateCommand
            itemCmd.Connection = sqlconn
            itemCmd.Transaction = trans
            itemCmd.CommandType = CommandType.StoredProcedure

            With itemCmd
                .CommandText = "[CS_DO2_DETAIL]"
                .Parameters.AddWithValue("@P_DO_NO", DO_NO)
                .Parameters.AddWithValue("@P_DO_DATE", IIf(TbxDODate.Text.Trim = "", DBNull.Value, DateFunction.ThDate2DBDate(TbxDODate.Text.Trim)))
                ' These three parameters are declared once without values and refilled for each
                ' row, so one command object serves the whole loop.
                .Parameters.Add("@P_ITEM", SqlDbType.VarChar)
                .Parameters.Add("@P_PACK_NO", SqlDbType.VarChar)
                .Parameters.Add("@P_CUST_DATA", SqlDbType.VarChar)
                .Parameters.AddWithValue("@P_USER_ID", FenvoRix.Configuration.LoginUser)

                ' Save Detail Data
                Dim row As DataRow
                ' Makes one procedure call per row of DataTable1. For example, three rows give
                ' three calls that share the same DO_NO and DO_DATE and differ only in item,
                ' pallet and customer data. An empty table saves just the header.
                For Each row In DataTable1.Rows
                    .Parameters("@P_ITEM").Value = row("ITEM")
                    ' PALLETE_NO is the alias that the load query gives to PACK_NO, so loaded rows
                    ' feed straight back into @P_PACK_NO.
                    .Parameters("@P_PACK_NO").Value = row("PALLETE_NO")
                    .Parameters("@P_CUST_DATA").Value = row("CUST_DATA")

                    .ExecuteNonQuery()
                Next
            End With

            ' Commit transaction
            trans.Commit()
            ' Save Complete, Display DO No To User
            TbxDONo.Text = DO_NO
            ' Runs only after Commit succeeds, so the box shows the order number confirmed by the
            ' database.
            MsgBox("Data Save Completed.", MsgBoxStyle.OkOnly)
            BtnCancel.Enabled = True
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        Finally
            sqlconn.Close()
        End Try
    End Sub

#End Region

#Region " Cancel Data "

    ''' <summary>
    ''' Asks for confirmation first, then calls CS_DO2_CANCEL with the trimmed order number and the
    ''' login user. This is a single call with no transaction.
    ''' </summary>
    Private Sub BtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        If Windows.Forms.MessageBox.Show("Do You Want to Cancel this Data ?", "Action Confirmation", Windows.Forms.MessageBoxButtons.YesNo, Windows.Forms.MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If

        Try
            sqlconn.Open()
            Dim comm As SqlCommand = sqlconn.CreateCommand
            comm.CommandType = CommandType.StoredProcedure
            comm.CommandText = "[CS_DO2_CANCEL]"

            With comm
                .Parameters.AddWithValue("@p_DO_NO", TbxDONo.Text.Trim)
                .Parameters.AddWithValue("@p_USER_ID", FenvoRix.Configuration.LoginUser)
                .ExecuteNonQuery()
            End With
            MsgBox("Data Cancelled.", MsgBoxStyle.OkOnly)

            ' After a successful cancel the screen is reset and focus returns to the order number
            ' box so another number can be entered.
            ClearControl()
            TbxDONo.Text = ""
            TbxDONo.Focus()

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
        Finally
            sqlconn.Close()
        End Try

    End Sub

#End Region

#Region " Initial Control "

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxDONo.Text = ""
        TbxDONo.Focus()
    End Sub

#End Region

#Region " Get Header Data "

    ''' <summary>
    ''' Clears the screen each time the box is left. A blank entry stops here. Otherwise the code
    ''' loads only a type '1', consignment ("*") order that is not cancelled, with dates formatted
    ''' by SQL Server style 103 (dd/mm/yyyy).
    ''' </summary>
    Private Sub TbxDONo_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxDONo.Leave
        ClearControl()

        If TbxDONo.Text.Trim = "" Then
            TbxDONo.Text = ""
            Exit Sub
        End If

        Dim Found As Boolean = False
        Try
            sqlconn.Open()
            ' Get Header Data
            Dim comm As SqlCommand = sqlconn.CreateCommand
            comm.CommandText = " select DO_NO, convert(varchar(30),DO_DATE,103) DO_DATE " & _
                               "   , convert(varchar(30),OUT_DATE,103) OUT_DATE, convert(varchar(30),DUE_DATE,103) DUE_DATE " & _
                               "   , REMARKS, CUST_PO_NO, SCRAP_WT, DELI_PLACE_CODE, SEND_REM, DO_FLAG, INV_FLAG " & _
                               " from CS_DO where DO_TYPE = '1' AND DO_NO = @DO_NO AND CONSIGN_FLAG = '*' and CANCEL_FLAG IS NULL "

            comm.Parameters.AddWithValue("@DO_NO", TbxDONo.Text.Trim)
            Dim dr As SqlDataReader = comm.ExecuteReader()

            ' Only the first matching row is read.
            If dr.Read Then
                ' Fill Header Data to Screen
                TbxDONo.Text = dr("DO_NO").ToString
                TbxDODate.Text = dr("DO_DATE").ToString
                TbxDueDate.Text = dr("DUE_DATE").ToString
                TbxRemark.Text = dr("REMARKS").ToString
                TbxCustPoNo.Text = dr("CUST_PO_NO").ToString
                TbxScrapWt.EditValue = dr("SCRAP_WT").ToString
                TbxDeliveryDate.Text = dr("OUT_DATE").ToString
                CboDelivery.Text = dr("SEND_REM").ToString
                LueDeliveryPlace.EditValue = dr("DELI_PLACE_CODE").ToString

                ' Enable Save Button
                BtnSave.Enabled = True
                BtnCancel.Enabled = True
                Found = True
                ' Save and cancel are enabled first, then turned off again for an invoiced order.
                ' Found stays True, so the items still load for viewing.
                If dr("INV_FLAG").ToString = "*" Then
                    BtnSave.Enabled = False
                    BtnCancel.Enabled = False
                    MsgBox("This [D/O No.] Used in Invoice. Unable to Edit.", MsgBoxStyle.OkOnly)
                End If
            Else
                ' Exit Sub inside Try still runs Finally, which closes the connection. Found stays
                ' False, so no items are loaded.
                MsgBox("This [D/O No.] not Found.", MsgBoxStyle.OkOnly)
                TbxDONo.Focus()
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
        Finally
            sqlconn.Close()
        End Try

        ' Get Details Data
        If Found Then
            ' The PO number comes from the box just filled from the header row.
            LoadCustPoNoDetail(TbxCustPoNo.Text.Trim)

            Try
                ' No Open call is needed here. SqlDataAdapter.Fill opens the closed connection
                ' itself and closes it again afterwards.
                Dim da As New SqlDataAdapter()
                da.SelectCommand = sqlconn.CreateCommand
                ' These are inner joins, so an item with no matching material or finished goods
                ' row is left out of the list.
                da.SelectCommand.CommandText = " select DO.DO_NO, DO.ITEM, DO.PACK_NO PALLETE_NO" & _
                                               ", M.MAT_SPEC, DO.SIZE, FG.PART_CODE, FG.IN_MC, DO.DO_QTY QTY" & _
                                               ", DO.DO_WT WT, DO.CUST_DATA,FG.ST_AREA" & _
                                               " from CS_DO_ITEM DO, CS_MATERIAL M, CS_FINISH_GOODS FG " & _
                                               " WHERE M.MAT_CODE = DO.MAT_CODE " & _
                                               "   AND FG.PACK_NO = DO.PACK_NO " & _
                                               "   AND DO.DO_NO = @DO_NO " & _
                                               " ORDER BY ITEM "

                da.SelectCommand.Parameters.AddWithValue("@DO_NO", TbxDONo.Text.Trim)
                ' Fill adds rows to DataTable1 as it stands.
                da.Fill(DataTable1)
                RearrangeItem(DataTable1, "ITEM")
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.OkOnly)
            End Try
        End If

    End Sub

#End Region

    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click
        Try
            Cursor = Cursors.WaitCursor

            ' The same number is passed as both the from and to bounds, so the report covers only
            ' the order in the box.
            ReportViewerMini1.AddParameterWithValue("doNoFrom", TbxDONo.Text.Trim)
            ReportViewerMini1.AddParameterWithValue("doNoTo", TbxDONo.Text.Trim)
            ReportViewerMini1.ViewReport()

        Catch ex As Exception
            ' The wait cursor is reset here as well as in Finally, so it is cleared before the
            ' message box appears.
            Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

End Class
