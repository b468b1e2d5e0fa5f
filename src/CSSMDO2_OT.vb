' Form that takes a customer P/O number and a list of pallet rows. When the P/O box loses focus,
' the P/O header and customer details load from the database and the delivery-place lookup is
' bound to that customer. Pallet rows are checked, given the next ITEM number and added to
' DataTable1, which feeds GridView1; deleting a row renumbers the rest. Each query opens and
' closes the shared sqlConn itself, and Load sets its connection string, so Load must run before
' any other query.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine

Partial Public Class CSSMDO2_OT
    Inherits System.Windows.Forms.Form

#Region " Function "

    ''' <summary>
    ''' Resets the header fields, the pallet entry fields and DataSet1, which empties DataTable1 and
    ''' so the grid. Setting CboDelivery.SelectedIndex to 0 needs the combo to hold at least one
    ''' item.
    ''' </summary>
    Private Sub ClearControl()
        '' Main Detail
        Me.TbxDODate.Text = THDateNow()
        Me.TbxDueDate.Text = ""
        Call ClearCustPoNoDetail()
        Me.TbxCustPoNo.Text = ""
        Me.TbxRemark.Text = ""
        Me.TbxScrapWt.Text = ""
        Me.CboDelivery.SelectedIndex = 0

        '' Grid Detail
        Me.GTbxPalleteNo.Text = ""
        Me.GTbxMatNo.Text = ""
        Me.GTbxSpec.Text = ""
        Me.GTbxMatCode.Text = ""
        Me.GTbxSize.Text = ""
        Me.GTbxQty.Text = ""
        Me.GTbxWt.Text = ""
        Me.GTbxCustData.Text = ""
        Me.GTbxCommodity.Text = ""
        Me.CboDelivery.SelectedIndex = 0

        '' Clear Grid Data
        Me.DataSet1.Clear()

        '' Visible Status
        Me.BtnUpdateRow.Visible = False
        ' With no row being edited, the update button is hidden and cancel is disabled.
        Me.BtnCancel.Enabled = False

    End Sub

    ''' <summary>
    ''' Clears every field filled from the P/O and unbinds the delivery-place lookup, so a previous
    ''' customer's places cannot remain after the P/O changes or fails to load.
    ''' </summary>
    Private Sub ClearCustPoNoDetail()
        Me.TbxCustPoRefNo.Text = ""
        Me.TbxQuotationNo.Text = ""
        Me.TbxOrderDate.Text = ""
        Me.TbxDeliveryDate.Text = ""
        Me.TbxCustCode.Text = ""
        Me.TbxCustName.Text = ""
        Me.TbxAddress1.Text = ""
        Me.TbxAddress2.Text = ""
        Me.TbxPaymentTerm.Text = ""
        Me.TbxDeliveryPlace.Text = ""

        Me.LueDeliveryPlace.Properties.DataSource = Nothing
        Me.LueDeliveryPlace.Text = ""
    End Sub

    ''' <summary>
    ''' Returns the largest ITEM value as read by Val, which gives 0 for non-numeric text. An empty
    ''' table returns 0, so the first row gets ITEM 1; items 1 and 3 return 3, so the next row gets
    ''' 4.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim Dr As DataRow

        FindMaxItem = 0

        '' Find Max ITEM
        For Each Dr In DT.Rows
            If FindMaxItem < Val(Dr(ItemColName)) Then
                FindMaxItem = Val(Dr(ItemColName))
            End If
        Next

    End Function

    ''' <summary>
    ''' Renumbers ITEM by row position from 1. Deleting item 2 of 1, 2, 3 leaves 1, 2.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim i As Integer

        For i = 0 To DT.Rows.Count - 1
            DT.Rows(i).Item(ItemColName) = i + 1
        Next
    End Sub

    ''' <summary>
    ''' Blocks a save unless a P/O number is entered and the grid has at least one row; on failure
    ''' the P/O box takes focus.
    ''' </summary>
    Private Function ValidatedSave() As Boolean

        If Me.TbxCustPoNo.Text.Trim = "" Then
            MsgBox("Please Fill [Cust P/O No.] before Save.")
            Me.TbxCustPoNo.Focus()
            Return False
        End If

        If Me.DataTable1.Rows.Count = 0 Then
            MsgBox("Please Fill [Data in Table] before Save.")
            Me.TbxCustPoNo.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Refills the Mat Code choices with the codes for one spec. The list is cleared only after the
    ''' query runs, so if the query fails the old choices stay. Closing the connection in Finally
    ''' also ends the reader.
    ''' </summary>
    Private Sub GenMatCodeCbo(ByVal MatSpec As String)

        Try
            '' Open Conn
            sqlConn.Open()
            Dim Cmd = sqlConn.CreateCommand

            Cmd.CommandText = "select MAT_CODE, MAT_SPEC from CS_MATERIAL " & _
                              "where MAT_SPEC = @MAT_SPEC order by MAT_CODE"
            Cmd.Parameters.AddWithValue("@MAT_SPEC", MatSpec)

            Dim dr = Cmd.ExecuteReader
            Me.GTbxMatCode.Properties.Items.Clear()
            Do While dr.Read
                Me.GTbxMatCode.Properties.Items.Add(dr("MAT_CODE").ToString)
            Loop

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as GenMatCodeCbo, listing the sizes stored for one material code.
    ''' </summary>
    Private Sub GenSizeCbo(ByVal MatCode As String)

        Try
            '' Open Conn
            sqlConn.Open()
            Dim Cmd = sqlConn.CreateCommand

            Cmd.CommandText = "select SIZE from CS_MAT_REF_SIZE " & _
                              "where MAT_CODE = @MAT_CODE " & _
                              "order by SIZE"

            Cmd.Parameters.AddWithValue("@MAT_CODE", MatCode)

            Dim dr = Cmd.ExecuteReader
            Me.GTbxSize.Properties.Items.Clear()
            Do While dr.Read
                Me.GTbxSize.Properties.Items.Add(dr("SIZE").ToString)
            Loop

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlConn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Returns True for an empty number without querying. The query binds the trimmed P/O text box,
    ''' not the argument. It returns False when the P/O is cancelled (flag "*"), not found or the
    ''' query fails. A cancelled P/O still fills the fields.
    ''' </summary>
    Private Function LoadCustPoNoDetail(ByVal CustPoNo As String) As Boolean
        Dim IsValidated As Boolean

        If CustPoNo = "" Then Return True

        '' Main Detail
        IsValidated = True

        '' Exec SQL
        Try
            '' Open Conn
            sqlConn.Open()
            Dim Cmd = sqlConn.CreateCommand

            ' Style 103 formats the dates as dd/mm/yyyy. The *= join is SQL Server's old left
            ' outer join, so a P/O with no matching customer still returns, with blank customer
            ' columns.
            Cmd.CommandText = " select CP.CUST_PO_NO, CP.CUST_REF_NO, CP.QUOTATION_NO, CP.CUST_CODE " & _
                              " 	, C.CUST_NAME, C.ADDRESS1, C.ADDRESS2, C.CREDIT " & _
                              " 	, convert(varchar(30),CP.ORDER_DATE,103) ORDER_DATE, convert(varchar(30),CP.DUE_DATE,103) DUE_DATE " & _
                              " 	, CP.PLACE_DELEVERY, CP.CANCEL_FLAG, CP.USER_ID, CP.UPDATE_TIME " & _
                              " from CS_CUST_PO CP, CS_CUSTOMER C " & _
                              " where CP.CUST_CODE *= C.CUST_CODE " & _
                              "   and CP.CUST_PO_NO = @CUST_PO_NO "

            Cmd.Parameters.AddWithValue("@CUST_PO_NO", Me.TbxCustPoNo.Text.Trim)
            Dim Dr = Cmd.ExecuteReader
            If Dr.Read Then

                If CType(Dr("CANCEL_FLAG").ToString, String) = "*" Then
                    MsgBox("This [Cust P/O No.] was Cancelled.")
                    IsValidated = False
                End If

                '' Transfer DataReaer into TextBox
                Me.TbxCustPoNo.Text = CType(Dr("CUST_PO_NO").ToString, String)
                Me.TbxCustPoRefNo.Text = CType(Dr("CUST_REF_NO").ToString, String)
                Me.TbxQuotationNo.Text = CType(Dr("QUOTATION_NO").ToString, String)
                Me.TbxOrderDate.Text = CType(Dr("ORDER_DATE").ToString, String)
                Me.TbxCustCode.Text = CType(Dr("CUST_CODE").ToString, String)
                Me.TbxCustName.Text = CType(Dr("CUST_NAME").ToString, String)
                Me.TbxAddress1.Text = CType(Dr("ADDRESS1").ToString, String)
                Me.TbxAddress2.Text = CType(Dr("ADDRESS2").ToString, String)
                Me.TbxPaymentTerm.Text = CType(Dr("CREDIT").ToString, String)
                Me.TbxDeliveryPlace.Text = CType(Dr("PLACE_DELEVERY").ToString, String)

            Else
                MsgBox("This [Cust P/O No.] not Found.")
                IsValidated = False
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            IsValidated = False
        Finally
            sqlConn.Close()
        End Try

        '' Seconary Detail
        If IsValidated Then
            Try

                Dim LueDeliDataAdapter As New SqlClient.SqlDataAdapter
                LueDeliDataAdapter.SelectCommand = sqlConn.CreateCommand

                LueDeliDataAdapter.SelectCommand.CommandText = _
                      "select DELI_PLACE_CODE, DELI_PLACE_NAME from CS_DELIVERY_PLACE WHERE CANCEL_FLAG IS NULL AND CUST_CODE = @CUST_CODE " & _
                      "order by DELI_PLACE_CODE"
                LueDeliDataAdapter.SelectCommand.Parameters.AddWithValue("@CUST_CODE", Me.TbxCustCode.Text.Trim)

                Dim LueDeliDT As New DataTable
                LueDeliDataAdapter.Fill(LueDeliDT)

                Me.LueDeliveryPlace.Properties.DataSource = LueDeliDT
                Me.LueDeliveryPlace.Properties.DisplayMember = "DELI_PLACE_CODE"
                Me.LueDeliveryPlace.Properties.ValueMember = "DELI_PLACE_CODE"

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

        Return IsValidated

    End Function

#End Region

#Region "Form Control"
    ''' <summary>
    ''' Re-enables MainMenu.NavCSSMDO2_OT when this form closes.
    ''' </summary>
    Private Sub CSSMDO2_OT_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.NavCSSMDO2_OT.Enabled = True
    End Sub

    ''' <summary>
    ''' The connection string is set first because every later query uses sqlConn. GTbxSpec gets two
    ''' distinct MAT_SPEC queries: a prefix search and an exact match on the key.
    ''' </summary>
    Private Sub CSSMDO2_OT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlConn.ConnectionString = CStr(GetSqlConnString())

        Dim RepForm = New CSSMDO_Report()
        Me.ReportViewerMini1.InitReport(RepForm)

        Dim sql
        Dim sqlKey

        sql = "select distinct MAT_SPEC " & _
              "from CS_MATERIAL " & _
              "where cancel_flag is null " & _
              "and MAT_SPEC like '@_KEY' + '%' " & _
              "order by MAT_SPEC"

        sqlKey = "select distinct MAT_SPEC " & _
                  "from CS_MATERIAL " & _
                  "where cancel_flag is null " & _
                  "and MAT_SPEC = @KEY " & _
                  "order by MAT_SPEC"

        Dim MaskProp = New DevExpress.XtraEditors.Mask.MaskProperties()
        Me.GTbxSpec.InitControl(sqlConn, "MAT_SPEC", CStr(sql), CStr(sqlKey), MaskProp, True)

        Call Me.ClearControl()
    End Sub

    ''' <summary>
    ''' Old P/O details are cleared before anything else, so a blank or invalid number never leaves
    ''' another P/O's data shown. If loading fails, focus returns to the box.
    ''' </summary>
    Private Sub TbxCustPoNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxCustPoNo.Leave
        Call ClearCustPoNoDetail()

        If Me.TbxCustPoNo.Text.Trim = "" Then
            Me.TbxCustPoNo.Text = ""
            Exit Sub
        End If

        If LoadCustPoNoDetail(Me.TbxCustPoNo.Text.Trim) = False Then
            '' if the data couldn't be loaded
            Me.TbxCustPoNo.Focus()
        End If

    End Sub

    '-----------------------------------------
    ' Grid Function
    '-----------------------------------------

    Private Function ValidateRow() As Boolean

        ' Checks the required fields in screen order; only the first empty one gets a message and
        ' focus. Cust Data and Commodity are optional.
        If Me.GTbxPalleteNo.Text = "" Then
            MsgBox("Please Fill [Pallete No.] before Add.")
            Me.GTbxPalleteNo.Focus()
            Return False
        End If

        If Me.GTbxMatNo.Text = "" Then
            MsgBox("Please Fill [From Mat No.] before Add.")
            Me.GTbxMatNo.Focus()
            Return False
        End If

        If Me.GTbxSpec.Text = "" Then
            MsgBox("Please Fill [Spec] before Add.")
            Me.GTbxSpec.Focus()
            Return False
        End If

        If Me.GTbxMatCode.Text = "" Then
            MsgBox("Please Fill [Mat Code] before Add.")
            Me.GTbxMatCode.Focus()
            Return False
        End If

        If Me.GTbxSize.Text = "" Then
            MsgBox("Please Fill [Size] before Add.")
            Me.GTbxSize.Focus()
            Return False
        End If

        If Me.GTbxQty.Text = "" Then
            MsgBox("Please Fill [Qty] before Add.")
            Me.GTbxQty.Focus()
            Return False
        End If

        If Me.GTbxWt.Text = "" Then
            MsgBox("Please Fill [Wt] before Add.")
            Me.GTbxWt.Focus()
            Return False
        End If

        Return True
    End Function

    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        Dim Dr As DataRow

        If ValidateRow() Then
            ' Rows.Find searches DataTable1's primary key, so this duplicate check depends on that
            ' key being the pallet number column.
            Dim FoundRows = DataTable1.Rows.Find(Me.GTbxPalleteNo.Text.Trim)
            If FoundRows IsNot Nothing Then
                MsgBox("This Item was already Added.")
                Exit Sub
            End If

            Try
                '' Add Detail to Table
                Dr = DataTable1.NewRow
                ' ITEM follows the current maximum, so numbering stays continuous after deletes
                ' that RearrangeItem has compacted.
                Dr("ITEM") = FindMaxItem(DataTable1, "ITEM") + 1
                Dr("PALLETE_NO") = ParamText(Me.GTbxPalleteNo.Text)
                Dr("MAT_NO") = ParamText(Me.GTbxMatNo.Text)
                Dr("MAT_SPEC") = ParamText(Me.GTbxSpec.Text.Trim)
                Dr("MAT_CODE") = ParamText(Me.GTbxMatCode.Text)
                Dr("SIZE") = ParamText(Me.GTbxSize.Text.Trim)
                Dr("QTY") = ParamText(Me.GTbxQty.Text.Trim)
                Dr("WT") = ParamText(Me.GTbxWt.Text.Trim)
                Dr("CUST_DATA") = ParamText(Me.GTbxCustData.Text.Trim)
                Dr("COMMODITY") = ParamText(Me.GTbxCommodity.Text.Trim)

                DataTable1.Rows.Add(Dr)

                ' The entry fields are not cleared after an add; only focus moves back to the
                ' pallet box for the next row.
                Me.GTbxPalleteNo.Focus()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If

    End Sub

    Private Sub BtnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDel.Click
        ' InvalidRowHandle is the grid's invalid row handle, so nothing is deleted when no row has focus.
        If Me.GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            ' GetDataSourceRowIndex maps the grid's row handle to the table row, which differs
            ' from the handle when the view is sorted or filtered. AcceptChanges then removes the
            ' deleted row from Rows, so RearrangeItem and FindMaxItem never touch a deleted row,
            ' whose fields cannot be read.
            DataTable1.Rows(GridView1.GetDataSourceRowIndex(Me.GridView1.FocusedRowHandle)).Delete()
            DataTable1.AcceptChanges()

            '' Rearranging Item
            Call RearrangeItem(Me.DataTable1, "ITEM")

            '' Visible Status
            Me.BtnUpdateRow.Visible = False
        End If
    End Sub

#End Region

End Class
