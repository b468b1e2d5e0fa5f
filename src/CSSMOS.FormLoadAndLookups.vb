' Loads the order-sheet form's lookup lists and fills its read-only fields from SQL Server as the
' user leaves each key input. On load, the job, sale and delivery type combos are bound. Leaving
' the customer PO box reads the PO header, rejects cancelled POs, then loads that PO's part codes
' into the part lookup and its uncancelled order-sheet rows into DataTable1. Leaving the part code
' or pallet box fills the matching detail fields. Every query shares sqlconn, which is closed
' after each lookup, and two validation functions check required fields before an add.
Option Strict Off
Option Explicit On 

Imports System.Data.SqlClient
Partial Public Class CSSMOS
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs only after the PO header was found. DataAdapter.Fill opens the shared connection itself
    ''' when it is closed and closes it again afterwards, so no Open call is needed here.
    ''' </summary>
    Private Sub GenPartCodeLue(ByVal CustPONo As String)
        Try
            Dim dap As New SqlDataAdapter
            dap.SelectCommand = sqlconn.CreateCommand
            ' DISTINCT covers all three columns, so one part code listed with two different spec
            ' or size pairs gives two lookup rows.
            dap.SelectCommand.CommandText = "select distinct PART_CODE, MAT_SPEC, SIZE from CS_CUST_PO_ITEM where CUST_PO_NO = @CUST_PO_NO"
            dap.SelectCommand.Parameters.AddWithValue("@CUST_PO_NO", CustPONo)
            Dim dt As New DataTable
            dap.Fill(dt)
            ' The data source is replaced on every call, so the lookup only offers parts from the
            ' PO just entered.
            LuePartCode.Properties.DataSource = dt
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when a row was read. When no row matches or the query throws, it returns
    ''' False and leaves the fields as the caller cleared them.
    ''' </summary>
    Private Function GetPartCodeDetail(ByVal PartCode As String) As Boolean
        GetPartCodeDetail = False
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            ' The *= operator is SQL Server's old outer-join syntax, so a PO item with no
            ' part-code or spec row is still returned. Those columns then come back as DBNull, and
            ' ToString turns them into empty text.
            cmd.CommandText = " select CPI.CUST_PO_NO, CPI.ITEM, CPI.MAT_SPEC, CPI.SIZE, CPI.UNIT_PRICE, MS.ALLOY, MS.TEMPER  " & _
                "	,P.SPOOL, P.MAX_WT, P.MIN_ID, P.MAX_ID, P.MIN_OD, P.MAX_OD, P.LIMIT_WIDTH, P.LIMIT_THICK " & _
                " from CS_CUST_PO_ITEM CPI, CS_PART_CODE P, CS_MATERIAL_SPEC MS " & _
                " where CPI.PART_CODE *= P.PART_CODE " & _
                "   and CPI.MAT_SPEC *= MS.MAT_SPEC " & _
                "   and CPI.PART_CODE = @PART_CODE " & _
                "   and CPI.CUST_PO_NO = @CUST_PO_NO "
            cmd.Parameters.AddWithValue("@PART_CODE", PartCode)
            ' The PO number is read from the screen rather than passed in, so TbxCUST_PO_NO must
            ' already hold the PO loaded by its Leave handler.
            cmd.Parameters.AddWithValue("@CUST_PO_NO", TbxCUST_PO_NO.Text.Trim)
            Dim dr As SqlDataReader = cmd.ExecuteReader
            ' The query matches on PART_CODE within the PO on screen and only the first row read is used, so that
            ' row supplies the size, spec and price.
            If dr.Read Then
                TbxSize.Text = dr("SIZE").ToString
                TbxSpec.Text = dr("MAT_SPEC").ToString
                TbxAlloy.Text = dr("ALLOY").ToString
                TbxTemper.Text = dr("TEMPER").ToString
                TbxSpool.Text = dr("SPOOL").ToString
                TbxMaxWt.Text = dr("MAX_WT").ToString
                TbxMinID.Text = dr("MIN_ID").ToString
                TbxMaxID.Text = dr("MAX_ID").ToString
                TbxMinOD.Text = dr("MIN_OD").ToString
                TbxMaxOD.Text = dr("MAX_OD").ToString
                TbxT.Text = dr("LIMIT_THICK").ToString
                TbxW.Text = dr("LIMIT_WIDTH").ToString
                ' EditValue receives the raw field value, which may be DBNull, rather than a
                ' string.
                TbxSalePrice.EditValue = dr("UNIT_PRICE")
                GetPartCodeDetail = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Function

    ''' <summary>
    ''' Looks the pallet number up as a mother coil first and, only if that finds nothing, as a
    ''' finished good. Both queries fill the same fields, so the caller cannot tell which table
    ''' supplied them.
    ''' </summary>
    Private Function GetMaterialDetail(ByVal PalleteNo As String) As Boolean
        GetMaterialDetail = False
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            cmd.CommandText = " select MC.IN_NO, MC.SIZE, M.MAT_SPEC, MS.ALLOY, MS.TEMPER, MC.REMAIN_QTY, MC.REMAIN_WT " & _
                " from CS_MOTHER_COIL MC, CS_MATERIAL M, CS_MATERIAL_SPEC MS " & _
                " where MC.MAT_CODE = M.MAT_CODE " & _
                "   and M.MAT_SPEC *= MS.MAT_SPEC " & _
                "   and MC.MAT_NO = @MAT_NO "
            cmd.Parameters.AddWithValue("@MAT_NO", PalleteNo)
            Dim dr As SqlDataReader = cmd.ExecuteReader
            If dr.Read Then
                TbxPONo.Text = dr("IN_NO").ToString
                TbxMatSpec.Text = dr("MAT_SPEC").ToString
                TbxMatSize.Text = dr("SIZE").ToString
                TbxMatAlloy.Text = dr("ALLOY").ToString
                TbxMatTemper.Text = dr("TEMPER").ToString
                TbxMatRemainQty.Text = dr("REMAIN_QTY").ToString
                TbxMatRemainWt.Text = dr("REMAIN_WT").ToString
                GetMaterialDetail = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        ' The flag is still False after an exception in the first query, so the second query runs
        ' in that case too. For a number that is in neither table, both queries run, the function
        ' returns False and the fields stay blank.
        If GetMaterialDetail = False Then
            Try
                sqlconn.Open()
                Dim cmd As SqlCommand = sqlconn.CreateCommand
                cmd.CommandText = " select FG.IN_NO, FG.SIZE, M.MAT_SPEC, MS.ALLOY, MS.TEMPER, FG.REMAIN_QTY, FG.REMAIN_WT " & _
                    " from CS_FINISH_GOODS FG, CS_MATERIAL M, CS_MATERIAL_SPEC MS " & _
                    " where FG.MAT_CODE = M.MAT_CODE " & _
                    "   and M.MAT_SPEC *= MS.MAT_SPEC " & _
                    "   and FG.MAT_NO = @MAT_NO "
                cmd.Parameters.AddWithValue("@MAT_NO", PalleteNo)
                Dim dr As SqlDataReader = cmd.ExecuteReader
                If dr.Read Then
                    TbxPONo.Text = dr("IN_NO").ToString
                    TbxMatSpec.Text = dr("MAT_SPEC").ToString
                    TbxMatSize.Text = dr("SIZE").ToString
                    TbxMatAlloy.Text = dr("ALLOY").ToString
                    TbxMatTemper.Text = dr("TEMPER").ToString
                    TbxMatRemainQty.Text = dr("REMAIN_QTY").ToString
                    TbxMatRemainWt.Text = dr("REMAIN_WT").ToString
                    GetMaterialDetail = True
                End If
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
    End Function

    ''' <summary>
    ''' Only the customer PO number is required, and its text is trimmed before the check, so spaces
    ''' alone count as empty.
    ''' </summary>
    Private Function ValidatedSave() As Boolean
        If TbxCUST_PO_NO.Text.Trim = "" Then
            MsgBox("Please Fill [Cust P/O No.] before Add.")
            TbxCUST_PO_NO.Focus()
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Re-enables the NavCSSOS item on MainMenu1 when this form closes.
    ''' </summary>
    Private Sub CSSMOS_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavCSSOS.Enabled = True
    End Sub

    Private Sub CSSMOS_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before InitControl and the combo fills below use
        ' sqlconn.
        sqlconn.ConnectionString = GetSqlConnString()
        TbxPalleteNoSearch.InitControl(sqlconn, "MAT_FG_TM")
        ' Each combo is loaded in its own Try, so a failure in one list shows a message but does
        ' not stop the others from loading.
        Try
            Dim dap As New SqlDataAdapter
            dap.SelectCommand = sqlconn.CreateCommand
            dap.SelectCommand.CommandText = "select TYPE_ID, JOB_TYPE from CS_JOB_TYPE order by TYPE_ID"
            Dim dt As New DataTable
            dap.Fill(dt)
            CboJobType.DataSource = dt
            CboJobType.DisplayMember = "JOB_TYPE"
            ' With TYPE_ID as the value member, SelectedValue gives the id while the list shows
            ' the name.
            CboJobType.ValueMember = "TYPE_ID"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            Dim dap As New SqlDataAdapter
            dap.SelectCommand = sqlconn.CreateCommand
            dap.SelectCommand.CommandText = "select TYPE_ID, SALE_TYPE from CS_SALE_TYPE order by TYPE_ID"
            Dim dt As New DataTable
            dap.Fill(dt)
            CboSaleType.DataSource = dt
            CboSaleType.DisplayMember = "SALE_TYPE"
            CboSaleType.ValueMember = "TYPE_ID"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            Dim dap As New SqlDataAdapter
            dap.SelectCommand = sqlconn.CreateCommand
            dap.SelectCommand.CommandText = "select TYPE_ID, DELIVERY_TYPE from CS_DELIVERY_TYPE order by TYPE_ID"
            Dim dt As New DataTable
            dap.Fill(dt)
            CboDeliveryType.DataSource = dt
            CboDeliveryType.DisplayMember = "DELIVERY_TYPE"
            CboDeliveryType.ValueMember = "TYPE_ID"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        ' Runs after the bindings so the form opens with its input fields reset.
        ClearControl()
    End Sub

    Private Sub TbxCUST_PO_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxCUST_PO_NO.Leave
        ' Clearing first means nothing from the previous PO stays on screen, even when the new
        ' number is blank, cancelled or not found.
        ClearControl()
        If TbxCUST_PO_NO.Text.Trim = "" Then
            Exit Sub
        End If
        Dim HasData As Boolean = False
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            ' Conversion style 103 returns the due date as dd/mm/yyyy text. The customer join is
            ' an outer join, so a PO whose customer is missing still loads, with an empty credit.
            cmd.CommandText = " select CP.CUST_PO_NO, convert(varchar(30),CP.DUE_DATE,103) DUE_DATE, C.CREDIT, CP.CUST_CODE, CP.CANCEL_FLAG, CP.PLACE_DELEVERY " & _
                " from CS_CUST_PO CP, CS_CUSTOMER C " & _
                " where CP.CUST_CODE *= C.CUST_CODE and CUST_PO_NO = @CUST_PO_NO "
            cmd.Parameters.AddWithValue("@CUST_PO_NO", TbxCUST_PO_NO.Text.Trim)
            Dim dr As SqlDataReader = cmd.ExecuteReader
            If dr.Read Then
                ' A cancelled PO is marked by "*". Exit Sub inside Try still runs Finally, which
                ' closes the connection, and HasData stays False, so no part codes or rows are
                ' loaded.
                If dr("CANCEL_FLAG").ToString = "*" Then
                    MsgBox("This [Cust P/O No.] was Cancelled.")
                    TbxCUST_PO_NO.Focus()
                    Exit Sub
                End If
                ' Replaces the typed text with the stored PO number, so the later queries use the
                ' database's form of it.
                TbxCUST_PO_NO.Text = dr("CUST_PO_NO").ToString
                TbxDeliveryTo.Text = dr("PLACE_DELEVERY").ToString
                TbxDeliveryDate.Text = dr("DUE_DATE").ToString
                TbxDebitTo.Text = dr("CUST_CODE").ToString
                ' Debit-to and hand-to both start as the PO's customer code.
                TbxHandTo.Text = dr("CUST_CODE").ToString
                TbxCredit.Text = dr("CREDIT").ToString
                HasData = True
            Else
                MsgBox("This [Cust P/O No.] not Found.")
                TbxCUST_PO_NO.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        If HasData Then
            GenPartCodeLue(TbxCUST_PO_NO.Text.Trim)
            Try
                Dim dap As New SqlDataAdapter
                dap.SelectCommand = sqlconn.CreateCommand
                ' Order-sheet rows are inner-joined to all three type tables, so a row whose type
                ' id has no match is left out, as are rows with any CANCEL_FLAG value. Fill
                ' matches result columns to DataTable1 by name, which is why the columns are
                ' aliased as DELI_PC, LOT, PC, TRUCK and PALLETE_NO.
                dap.SelectCommand.CommandText = " select OS.CUST_PO_NO, OS.PART_CODE, OS.JOB_NO  " & _
                    "	, OS.JOB_TYPE, J.JOB_TYPE JOB_TYPE_NAME, OS.SALE_TYPE, S.SALE_TYPE SALE_TYPE_NAME  " & _
                    "	, OS.DELIVERY_TYPE, D.DELIVERY_TYPE DELIVERY_TYPE_NAME  " & _
                    "	, OS.DELIVERY_TO, convert(varchar(30),OS.DELIVERY_DATE,103) DELIVERY_DATE, OS.DELIVERY_TIME  " & _
                    "	, OS.GAIN_PC, OS.GAIN_WT, OS.DELIVERY_PC DELI_PC, OS.DELIVERY_WT DELI_WT, OS.EYE  " & _
                    "	, OS.SCRAP_TO, OS.LOT_PRICE LOT, OS.PC_PRICE PC, OS.TRUCK_PRICE TRUCK, OS.REMARK  " & _
                    "	, OS.MAT_NO PALLETE_NO, OS.USE_PC, OS.USE_WT, OS.CUT_W, OS.CUT_L  " & _
                    "	, OS.MAT_COST, OS.SCRAP_RATIO, OS.SELL_PRICE, OS.RAW_PROFIT, OS.APPROVE_FLAG, OS.CANCEL_FLAG " & _
                    " from CS_ORDER_SHEET OS, CS_JOB_TYPE J, CS_SALE_TYPE S, CS_DELIVERY_TYPE D " & _
                    " where OS.JOB_TYPE = J.TYPE_ID " & _
                    "   and OS.SALE_TYPE = S.TYPE_ID " & _
                    "   and OS.DELIVERY_TYPE = D.TYPE_ID " & _
                    "   and OS.CANCEL_FLAG is null " & _
                    "   and CUST_PO_NO = @CUST_PO_NO " & _
                    " order by JOB_NO "
                dap.SelectCommand.Parameters.AddWithValue("@CUST_PO_NO", TbxCUST_PO_NO.Text)
                ' Fill adds rows to DataTable1. The table is not emptied here.
                dap.Fill(DataTable1)
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub LuePartCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LuePartCode.Leave
        ' Clearing before the lookup leaves the detail fields blank when the part code matches
        ' nothing in the current PO.
        ClearPartCodeDetail()
        If LuePartCode.Text.Trim = "" Then
            Exit Sub
        End If
        GetPartCodeDetail(LuePartCode.Text.Trim)
    End Sub

    Private Sub TbxPalleteNoSearch_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPalleteNoSearch.Leave
        ' Clearing before the lookup leaves the material fields blank when neither stock table
        ' holds the pallet number.
        ClearMatDetail()
        If TbxPalleteNoSearch.Text.Trim = "" Then
            Exit Sub
        End If
        GetMaterialDetail(TbxPalleteNoSearch.Text.Trim)
    End Sub

    ''' <summary>
    ''' Checks the fields in screen order and stops at the first empty one, showing its message and
    ''' moving focus to it. Unlike ValidatedSave, it compares the untrimmed Text with the empty
    ''' string, so a field holding only spaces passes.
    ''' </summary>
    Private Function RowValidated() As Boolean
        If LuePartCode.Text = "" Then
            MsgBox("Please Select [Item] before Add.")
            LuePartCode.Focus()
            Return False
        End If
        If CboJobType.Text = "" Then
            MsgBox("Please Fill [Job Type] before Add.")
            CboJobType.Focus()
            Return False
        End If
        If CboSaleType.Text = "" Then
            MsgBox("Please Fill [Sale Type] before Add.")
            CboSaleType.Focus()
            Return False
        End If
        If CboDeliveryType.Text = "" Then
            MsgBox("Please Fill [Delivery Type] before Add.")
            CboDeliveryType.Focus()
            Return False
        End If
        If TbxDeliPC.Text = "" Then
            MsgBox("Please Fill [DELI PC] before Add.")
            TbxDeliPC.Focus()
            Return False
        End If
        If TbxDeliWT.Text = "" Then
            MsgBox("Please Fill [DELI WT] before Add.")
            TbxDeliWT.Focus()
            Return False
        End If
        If TbxPalleteNoSearch.Text = "" Then
            MsgBox("Please Fill [Pallete No.] before Add.")
            TbxPalleteNoSearch.Focus()
            Return False
        End If
        ' TbxPONo is filled from IN_NO by GetMaterialDetail, so this check fails whenever the
        ' pallet lookup found no row.
        If TbxPONo.Text = "" Then
            MsgBox("Please Fill [P/O No.] before Add.")
            TbxPONo.Focus()
            Return False
        End If
        If TbxUsePC.Text = "" Then
            MsgBox("Please Fill [USE PC] before Add.")
            TbxUsePC.Focus()
            Return False
        End If
        If TbxUseWT.Text = "" Then
            MsgBox("Please Fill [USE WT] before Add.")
            TbxUseWT.Focus()
            Return False
        End If
        ' The spin editor's Text is checked rather than its numeric value.
        If SpnScrapRatio.Text = "" Then
            MsgBox("Please Fill [Scrap Ratio] before Add.")
            SpnScrapRatio.Focus()
            Return False
        End If
        If TbxSellPrice.Text = "" Then
            MsgBox("Please Fill [Sell Price] before Add.")
            TbxSellPrice.Focus()
            Return False
        End If
        Return True
    End Function

End Class
