' Lets a user look up a customer P/O and build a table of pallet rows (DataTable1 in DataSet1,
' shown in GridView1) against it. One shared connection, sqlconn, is opened and closed around each
' query. The Load handler sets its connection string, so no lookup can run before the form loads.
' Leaving the P/O box first clears the old P/O details and then reloads them, and that reload also
' fills the delivery-place lookup. Add checks and numbers each new row, and Delete renumbers the
' rows that remain.
Imports DevExpress
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data
Imports System.Data.SqlClient
Imports System.Drawing.Color
Imports FenvoRix.GlobalFunction

Partial Public Class CSSMDO_OT
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets the form to a blank entry: the date box gets DateFunction.THDateNow, and
    ''' DataSet1.Clear removes every pallet row already added.
    ''' </summary>
    Private Sub ClearControl()
        TbxDODate.Text = DateFunction.THDateNow
        TbxDueDate.Text = ""
        ClearCustPoNoDetail()
        TbxCustPoNo.Text = ""
        TbxRemark.Text = ""
        TbxScrapWt.Text = ""
        CboDelivery.SelectedIndex = 0

        GTbxPalleteNo.Text = ""
        GTbxMatNo.Text = ""
        GTbxSpec.Text = ""
        GTbxMatCode.Text = ""
        GTbxSize.Text = ""
        GTbxQty.Text = ""
        GTbxWt.Text = ""
        GTbxCustData.Text = ""
        GTbxCommodity.Text = ""
        CboDelivery.SelectedIndex = 0

        DataSet1.Clear()

        BtnUpdateRow.Visible = False
        BtnCancel.Enabled = False
    End Sub

    ''' <summary>
    ''' Unbinds the delivery-place lookup as well as the text fields, so places from a previous
    ''' customer cannot stay selectable after the P/O changes.
    ''' </summary>
    Private Sub ClearCustPoNoDetail()
        TbxCustPoRefNo.Text = ""
        TbxQuotationNo.Text = ""
        TbxOrderDate.Text = ""
        TbxDeliveryDate.Text = ""
        TbxCustCode.Text = ""
        TbxCustName.Text = ""
        TbxAddress1.Text = ""
        TbxAddress2.Text = ""
        TbxPaymentTerm.Text = ""
        TbxDeliveryPlace.Text = ""

        LueDeliveryPlace.Properties.DataSource = Nothing
        LueDeliveryPlace.Text = ""
    End Sub

    ''' <summary>
    ''' Uses Val, so a non-numeric or empty cell counts as 0 and an empty table returns 0. For
    ''' example, items 1, 3 and 2 give 3, and the next row added becomes 4.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim MaxItem As Integer = 0

        For Each R As DataRow In DT.Rows
            If MaxItem < Val(R(ItemColName)) Then
                MaxItem = CInt(Val(R(ItemColName)))
            End If
        Next

        Return MaxItem
    End Function

    ''' <summary>
    ''' Numbers the rows 1..n in their current table order. After deleting item 2 from 1, 2, 3, the
    ''' rows 1 and 3 become 1 and 2. A deleted row that has not been accepted would throw on
    ''' assignment, so callers must call AcceptChanges first.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        For Idx As Integer = 0 To DT.Rows.Count - 1
            DT.Rows(Idx)(ItemColName) = Idx + 1
        Next
    End Sub

    ''' <summary>
    ''' Checks only that at least one pallet row exists. It does not check the header fields.
    ''' </summary>
    Private Function ValidatedSave() As Boolean
        If DataTable1.Rows.Count = 0 Then
            MsgBox("Please Fill [Data in Table] before Save.")
            TbxCustPoNo.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Replaces the Mat Code drop-down items with the codes for one spec. Closing the connection in
    ''' Finally also ends the open reader. On an error the list may be left empty or partly filled.
    ''' </summary>
    Private Sub GenMatCodeCbo(ByVal MatSpec As String)
        Try
            sqlconn.Open()

            Dim Cmd As SqlClient.SqlCommand = sqlconn.CreateCommand

            Cmd.CommandText = "select MAT_CODE, MAT_SPEC from CS_MATERIAL where MAT_SPEC = @MAT_SPEC order by MAT_CODE"
            Cmd.Parameters.AddWithValue("@MAT_SPEC", MatSpec)

            Dim DR As SqlClient.SqlDataReader = Cmd.ExecuteReader

            GTbxMatCode.Properties.Items.Clear()
            While DR.Read
                GTbxMatCode.Properties.Items.Add(DR("MAT_CODE").ToString)
            End While

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Works the same way as GenMatCodeCbo, but lists the sizes recorded for one material code.
    ''' </summary>
    Private Sub GenSizeCbo(ByVal MatCode As String)
        Try
            sqlconn.Open()

            Dim Cmd As SqlClient.SqlCommand = sqlconn.CreateCommand

            Cmd.CommandText = "select SIZE from CS_MAT_REF_SIZE where MAT_CODE = @MAT_CODE order by SIZE"
            Cmd.Parameters.AddWithValue("@MAT_CODE", MatCode)

            Dim DR As SqlClient.SqlDataReader = Cmd.ExecuteReader

            GTbxSize.Properties.Items.Clear()
            While DR.Read
                GTbxSize.Properties.Items.Add(DR("SIZE").ToString)
            End While

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' An empty argument returns True with nothing loaded. Otherwise the query reads the trimmed
    ''' text box, not the argument. The result is False for a missing P/O, a cancelled P/O or any
    ''' error.
    ''' </summary>
    Private Function LoadCustPoNoDetail(ByVal CustPoNo As String) As Boolean
        If CustPoNo = "" Then
            Return True
        End If

        LoadCustPoNoDetail = True

        Try
            sqlconn.Open()

            Dim Cmd As SqlClient.SqlCommand = sqlconn.CreateCommand

            ' The *= join keeps the P/O row even when its customer code has no CS_CUSTOMER match,
            ' leaving the customer fields empty. Style 103 formats the dates as dd/mm/yyyy.
            Cmd.CommandText = _
                " select CP.CUST_PO_NO, CP.CUST_REF_NO, CP.QUOTATION_NO, CP.CUST_CODE " & _
                " " & vbTab & ", C.CUST_NAME, C.ADDRESS1, C.ADDRESS2, C.CREDIT " & _
                " " & vbTab & ", convert(varchar(30),CP.ORDER_DATE,103) ORDER_DATE, convert(varchar(30),CP.DUE_DATE,103) DUE_DATE " & _
                " " & vbTab & ", CP.PLACE_DELEVERY, CP.CANCEL_FLAG, CP.USER_ID, CP.UPDATE_TIME " & _
                " from CS_CUST_PO CP, CS_CUSTOMER C " & _
                " where CP.CUST_CODE *= C.CUST_CODE " & _
                "   and CP.CUST_PO_NO = @CUST_PO_NO "
            Cmd.Parameters.AddWithValue("@CUST_PO_NO", TbxCustPoNo.Text.Trim)

            Dim DR As SqlClient.SqlDataReader = Cmd.ExecuteReader

            If DR.Read Then
                ' A cancelled P/O still has its details shown below, but the False result makes
                ' the caller send focus back to the P/O box.
                If DR("CANCEL_FLAG").ToString = "*" Then
                    MsgBox("This [Cust P/O No.] was Cancelled.")
                    LoadCustPoNoDetail = False
                End If

                TbxCustPoNo.Text = DR("CUST_PO_NO").ToString
                TbxCustPoRefNo.Text = DR("CUST_REF_NO").ToString
                TbxQuotationNo.Text = DR("QUOTATION_NO").ToString
                TbxOrderDate.Text = DR("ORDER_DATE").ToString
                TbxCustCode.Text = DR("CUST_CODE").ToString
                TbxCustName.Text = DR("CUST_NAME").ToString
                TbxAddress1.Text = DR("ADDRESS1").ToString
                TbxAddress2.Text = DR("ADDRESS2").ToString
                TbxPaymentTerm.Text = DR("CREDIT").ToString
                TbxDeliveryPlace.Text = DR("PLACE_DELEVERY").ToString
            Else
                MsgBox("This [Cust P/O No.] not Found.")
                LoadCustPoNoDetail = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            LoadCustPoNoDetail = False
        Finally
            sqlconn.Close()
        End Try

        ' Delivery places load only after a successful header load, keyed by the customer code
        ' just put in TbxCustCode. Fill opens and closes the closed sqlconn by itself.
        If LoadCustPoNoDetail = True Then
            Try
                Dim XDA As New SqlClient.SqlDataAdapter

                XDA.SelectCommand = sqlconn.CreateCommand
                XDA.SelectCommand.CommandText = "select DELI_PLACE_CODE, DELI_PLACE_NAME from CS_DELIVERY_PLACE WHERE CANCEL_FLAG IS NULL AND CUST_CODE = @CUST_CODE order by DELI_PLACE_CODE"
                XDA.SelectCommand.Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text.Trim)

                Dim DT As New DataTable
                XDA.Fill(DT)

                LueDeliveryPlace.Properties.DataSource = DT
                LueDeliveryPlace.Properties.DisplayMember = "DELI_PLACE_CODE"
                LueDeliveryPlace.Properties.ValueMember = "DELI_PLACE_CODE"
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Function

    ''' <summary>
    ''' Re-enables the main-menu entry for this form once the form closes.
    ''' </summary>
    Private Sub CSSMDO_OT_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.NavCSSMDO_OT.Enabled = True
    End Sub

    ''' <summary>
    ''' The connection string must be set here before InitControl and any lookup use sqlconn.
    ''' </summary>
    Private Sub CSSMDO_OT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = Configuration.GetSqlConnString()

        ' Maniplate report
        ReportViewerMini1.InitReport(New CSSMDO_Report)

        ' Initial Mat Spec Autocomplete
        GTbxSpec.InitControl(sqlconn _
                , "MAT_SPEC" _
                , "select distinct MAT_SPEC from CS_MATERIAL where cancel_flag is null and MAT_SPEC like '@_KEY' + '%' order by MAT_SPEC" _
                , "select distinct MAT_SPEC from CS_MATERIAL where cancel_flag is null and MAT_SPEC = @KEY order by MAT_SPEC" _
                , New DevExpress.XtraEditors.Mask.MaskProperties() _
                , True)

        ' Clear
        ClearControl()
    End Sub

    ''' <summary>
    ''' Clearing comes first, so a failed lookup leaves the details blank. A whitespace-only entry
    ''' is normalised to an empty string and skips the lookup.
    ''' </summary>
    Private Sub TbxCustPoNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxCustPoNo.Leave
        ClearCustPoNoDetail()

        If TbxCustPoNo.Text.Trim = "" Then
            TbxCustPoNo.Text = ""
            Exit Sub
        End If

        ' Returning focus to the P/O box keeps the user there until a valid, uncancelled P/O is
        ' entered.
        If LoadCustPoNoDetail(TbxCustPoNo.Text.Trim) = False Then
            TbxCustPoNo.Focus()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Stops at the first blank field, shows its message and focuses it. Customer data and
    ''' commodity may be left blank. The checks use the untrimmed text, so a field of only spaces
    ''' passes.
    ''' </summary>
    Private Function ValidateRow() As Boolean
        If GTbxPalleteNo.Text = "" Then
            MsgBox("Please Fill [Pallete No.] before Add.")
            GTbxPalleteNo.Focus()
            Return False
        End If

        If GTbxMatNo.Text = "" Then
            MsgBox("Please Fill [From Mat No.] before Add.")
            GTbxMatNo.Focus()
            Return False
        End If

        If GTbxSpec.Text = "" Then
            MsgBox("Please Fill [Spec] before Add.")
            GTbxSpec.Focus()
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

        If GTbxQty.Text = "" Then
            MsgBox("Please Fill [Qty] before Add.")
            GTbxQty.Focus()
            Return False
        End If

        If GTbxWt.Text = "" Then
            MsgBox("Please Fill [Wt] before Add.")
            GTbxWt.Focus()
            Return False
        End If

        Return True
    End Function

    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        If ValidateRow() = False Then
            Exit Sub
        End If

        ' Rows.Find looks up DataTable1's primary key, so this search needs that key to be set on
        ' the table. A pallet number already in the grid is refused.
        If DataTable1.Rows.Find(GTbxPalleteNo.Text.Trim) IsNot Nothing Then
            MsgBox("This Item was already Added.")
            Exit Sub
        End If

        Try
            Dim DRow As DataRow

            DRow = DataTable1.NewRow

            ' New rows get the highest item plus one, so numbering continues after gaps.
            DRow("ITEM") = FindMaxItem(DataTable1, "ITEM") + 1
            DRow("PALLETE_NO") = ParamText(GTbxPalleteNo.Text)
            DRow("MAT_NO") = ParamText(GTbxMatNo.Text)
            DRow("MAT_SPEC") = ParamText(GTbxSpec.Text.Trim)
            DRow("MAT_CODE") = ParamText(GTbxMatCode.Text)
            DRow("SIZE") = ParamText(GTbxSize.Text.Trim)
            DRow("QTY") = ParamText(GTbxQty.Text.Trim)
            DRow("WT") = ParamText(GTbxWt.Text.Trim)
            DRow("CUST_DATA") = ParamText(GTbxCustData.Text.Trim)
            DRow("COMMODITY") = ParamText(GTbxCommodity.Text.Trim)

            DataTable1.Rows.Add(DRow)

            GTbxPalleteNo.Focus()
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Handles below zero, such as group rows, and the invalid handle are ignored.
    ''' GetDataSourceRowIndex maps the visible row back to its table row, even when the view is
    ''' sorted or grouped.
    ''' </summary>
    Private Sub BtnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDel.Click
        If GridView1.FocusedRowHandle = GridControl.InvalidRowHandle OrElse GridView1.FocusedRowHandle < 0 Then
            Exit Sub
        End If

        DataTable1.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Delete()
        ' Accepting the delete removes the row from Rows before renumbering. It also accepts any
        ' other pending changes in the table.
        DataTable1.AcceptChanges()
        RearrangeItem(DataTable1, "ITEM")

        BtnUpdateRow.Visible = False
    End Sub
End Class
