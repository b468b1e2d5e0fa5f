' Fills and maintains a purchase-order entry form. On load it fills the grid lookup editors, the
' checker, approver and supplier lists and the book-type choices, then clears the controls.
' Leaving the supplier field pulls that supplier's details, which set the unit-price option, the
' payment month and year, and the VAT totals. Ship month and year feed both the delivery-date
' choices and the payment month. ITEM numbers in DataTable1 stay sequential: a new row takes the
' next number, and a deletion renumbers the rows from 1.
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports DevExpress.XtraGrid.Columns

Partial Public Class CSPO2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes 1..n into the column in current row order, so when rows numbered 1, 2, 3 lose row 2,
    ''' the remaining rows read 1 and 2.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim i As Integer
        For i = 0 To DT.Rows.Count - 1
            DT.Rows(i).Item(ItemColName) = i + 1
        Next
    End Sub

    Private Sub CalTotalAmount()
        ' VAT is the grid's AMOUNT summary times the percent. A summary of 1000 at 7 percent gives
        ' VAT 70 and a total of 1070. Val turns empty or non-numeric values into 0, so missing
        ' input gives zeros rather than an error.
        TbxVAT.EditValue = Val(GridView1.Columns("AMOUNT").SummaryItem.SummaryValue) * Val(TbxVATpercent.EditValue) / 100
        TbxTotalAmount.EditValue = Val(TbxVAT.EditValue) + Val(GridView1.Columns("AMOUNT").SummaryItem.SummaryValue)
    End Sub

    ''' <summary>
    ''' Checks six required fields in a fixed order and stops at the first gap. It shows a message
    ''' and moves focus to that control, so the user fixes one field at a time. It returns True only
    ''' when every check passes.
    ''' </summary>
    Private Function ValidatedSave() As Boolean
        If CboDeliveryDate.Text.Trim = "" Then
            MsgBox("Please Fill [Delivery Date] before Add.")
            CboDeliveryDate.Focus()
            Return False
        End If
        If TbxOrderDate.Text.Trim = "" Then
            MsgBox("Please Fill [Order Date] before Add.")
            TbxOrderDate.Focus()
            Return False
        End If
        If CboSupplierCode.Text.Trim = "" Then
            MsgBox("Please Fill [Supplier Code] before Add.")
            CboSupplierCode.Focus()
            Return False
        End If
        If CbbDeliveryPlace.Text.Trim = "" Then
            MsgBox("Please Fill [Delivery Condition] before Add.")
            CbbDeliveryPlace.Focus()
            Return False
        End If
        ' The check and approve boxes are tested by SelectedValue, which is the USER_ID bound at
        ' load, not by the displayed name. In Visual Basic, Nothing = "" is True, so having no
        ' selection also fails here.
        If CboCheckBy.SelectedValue = "" Then
            MsgBox("Please Fill [Check By] before Add.")
            CboCheckBy.Focus()
            Return False
        End If
        If CboApproveBy.SelectedValue = "" Then
            MsgBox("Please Fill [Approve By] before Add.")
            CboApproveBy.Focus()
            Return False
        End If

        Return True
    End Function

    Private Sub InitLookUpEdit()
        ' Each lookup loads in its own Try, so one failed query shows its message and the others
        ' still load. SqlDataAdapter.Fill opens and closes the connection itself when it is
        ' closed, so these blocks never call Open.
        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandText = "SELECT MAKER_CODE, MAKER_NAME FROM CS_MAKER WHERE CANCEL_FLAG IS NULL ORDER BY MAKER_CODE"
            Dim DT As New DataTable
            da.Fill(DT)
            ' A blank row at index 0 lets a grid cell be set back to empty.
            Dim NR As DataRow = DT.NewRow
            NR("MAKER_CODE") = ""
            NR("MAKER_NAME") = ""
            DT.Rows.InsertAt(NR, 0)
            RepMill.DataSource = DT
            RepMill.DisplayMember = "MAKER_CODE"
            RepMill.ValueMember = "MAKER_CODE"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandText = "SELECT DISTINCT MAT_SPEC FROM CS_MATERIAL WHERE CANCEL_FLAG IS NULL ORDER BY MAT_SPEC"
            Dim DT As New DataTable
            da.Fill(DT)
            Dim NR As DataRow = DT.NewRow
            NR("MAT_SPEC") = ""
            NR("MAT_SPEC") = ""
            DT.Rows.InsertAt(NR, 0)
            RepMatSpec.DataSource = DT
            RepMatSpec.DisplayMember = "MAT_SPEC"
            RepMatSpec.ValueMember = "MAT_SPEC"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand

            ' On the database with this name, only commodities whose name contains SHEET are
            ' offered. On any other database, all commodities are listed.
            If Configuration.CFDatabase = "LORROZA_FACTORY_BOI" Then
                ' Grouping by name with MIN(code) yields one entry per name. When several codes
                ' share a name, the lowest code is used.
                da.SelectCommand.CommandText = " SELECT MIN(COMMODITY_CODE) COMMODITY_CODE, COMMODITY_NAME " & _
                                                " FROM CS_COMMODITY " & _
                                                " WHERE COMMODITY_NAME LIKE '%SHEET%' " & _
                                                " GROUP BY COMMODITY_NAME " & _
                                                " ORDER BY COMMODITY_NAME "
            Else
                da.SelectCommand.CommandText = " SELECT MIN(COMMODITY_CODE) COMMODITY_CODE, COMMODITY_NAME" & _
                                                " FROM CS_COMMODITY" & _
                                                " GROUP BY COMMODITY_NAME" & _
                                                " ORDER BY COMMODITY_NAME "
            End If

            Dim DT As New DataTable
            da.Fill(DT)
            Dim NR As DataRow = DT.NewRow
            NR("COMMODITY_CODE") = ""
            NR("COMMODITY_NAME") = ""
            DT.Rows.InsertAt(NR, 0)
            RepCommodityName.DataSource = DT
            RepCommodityName.DisplayMember = "COMMODITY_CODE"
            RepCommodityName.ValueMember = "COMMODITY_CODE"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandText = " SELECT CUST_CODE, CUST_NAME" & _
                                            " FROM CS_CUSTOMER" & _
                                            " WHERE CANCEL_FLAG IS NULL" & _
                                            " ORDER BY CUST_CODE "
            Dim DT As New DataTable
            da.Fill(DT)
            Dim NR As DataRow = DT.NewRow
            NR("CUST_CODE") = ""
            NR("CUST_NAME") = ""
            DT.Rows.InsertAt(NR, 0)
            RepCustCode.DataSource = DT
            RepCustCode.DisplayMember = "CUST_CODE"
            RepCustCode.ValueMember = "CUST_CODE"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            ' The PO_ID choices are a fixed in-memory list with NONE first, not read from the
            ' database.
            Dim DT As New DataTable
            DT.Columns.Add("PO_ID")
            DT.Rows.Add("NONE")
            DT.Rows.Add("300")
            DT.Rows.Add("400")
            DT.Rows.Add("508")

            RepPOID.DataSource = DT
            RepPOID.DisplayMember = "PO_ID"
            RepPOID.ValueMember = "PO_ID"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the material-code list for one spec and replaces the editor's data source on each
    ''' call. The spec goes in as a parameter, not as SQL text. Open requires sqlconn to be closed
    ''' on entry; Finally closes it whether or not the query succeeds.
    ''' </summary>
    Private Sub GenMatCodeCbo(ByVal MatSpec As String)
        Try
            sqlconn.Open()

            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandText = "SELECT MAT_CODE, MAT_SPEC FROM CS_MATERIAL WHERE MAT_SPEC = @MAT_SPEC AND CANCEL_FLAG IS NULL ORDER BY MAT_CODE"
            da.SelectCommand.Parameters.AddWithValue("@MAT_SPEC", MatSpec)
            Dim DT As New DataTable
            da.Fill(DT)
            Dim NR As DataRow = DT.NewRow
            NR("MAT_CODE") = ""
            NR("MAT_SPEC") = ""
            DT.Rows.InsertAt(NR, 0)

            RepMatCode.DataSource = DT
            RepMatCode.DisplayMember = "MAT_CODE"
            RepMatCode.ValueMember = "MAT_CODE"
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Same pattern as GenMatCodeCbo, but lists the sizes for one material code, with a blank first
    ''' choice.
    ''' </summary>
    Private Sub GenSizeCbo(ByVal MatCode As String)
        Try
            sqlconn.Open()

            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandText = "SELECT SIZE FROM CS_MAT_REF_SIZE WHERE MAT_CODE = @MAT_CODE order by SIZE"
            da.SelectCommand.Parameters.AddWithValue("@MAT_CODE", MatCode)
            Dim DT As New DataTable
            da.Fill(DT)
            Dim NR As DataRow = DT.NewRow
            NR("SIZE") = ""
            NR("SIZE") = ""
            DT.Rows.InsertAt(NR, 0)

            RepMatSize.DataSource = DT
            RepMatSize.DisplayMember = "SIZE"
            RepMatSize.ValueMember = "SIZE"
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub GenBookRateType()
        ' Index 1 allows only the Domestic book type and preselects it. Other choices offer two
        ' types and leave EditValue as it was, except that "0" from Domestic becomes "2".
        If RdoUnitPrice.SelectedIndex = 1 Then 'invoice
            Try

                Dim DT As New DataTable

                DT.Columns.Add("BOOK_TYPE")
                DT.Columns.Add("BOOK_TYPE_NAME")

                'InTax
                DT.Rows.Add("0", "Domestic")

                LueBOOK_TYPE.Properties.DataSource = DT
                LueBOOK_TYPE.Properties.DisplayMember = "BOOK_TYPE_NAME"
                LueBOOK_TYPE.Properties.ValueMember = "BOOK_TYPE"

                LueBOOK_TYPE.EditValue = "0"
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        Else
            Try
                Dim DT As New DataTable

                DT.Columns.Add("BOOK_TYPE")
                DT.Columns.Add("BOOK_TYPE_NAME")

                DT.Rows.Add("1", "Book P/O")
                DT.Rows.Add("2", "Book Invoice")

                LueBOOK_TYPE.Properties.DataSource = DT
                LueBOOK_TYPE.Properties.DisplayMember = "BOOK_TYPE_NAME"
                LueBOOK_TYPE.Properties.ValueMember = "BOOK_TYPE"
                ' Convert.ToString turns a null EditValue into "", so an empty value is left as it
                ' is.
                If Convert.ToString(LueBOOK_TYPE.EditValue) = "0" Then
                    LueBOOK_TYPE.EditValue = "2"
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try
        End If
    End Sub

    Private Sub GenDeliveryDateCbo()
        Dim MonthStr As String = ""
        ' The current text is blanked first, so a delivery date built from an earlier month or
        ' year never remains after the inputs change.
        CboDeliveryDate.Text = ""
        If Not TbxShipmonth.Text.Trim = "" And Not TbxShipYear.Text.Trim = "" Then
            ' Month text outside 1 to 12, or text such as "010", matches no case and leaves
            ' MonthStr empty, which gives choices like Top//24.
            Select Case TbxShipmonth.Text.Trim
                Case "1", "01"
                    MonthStr = "Jan"
                Case "2", "02"
                    MonthStr = "Feb"
                Case "3", "03"
                    MonthStr = "Mar"
                Case "4", "04"
                    MonthStr = "Apr"
                Case "5", "05"
                    MonthStr = "May"
                Case "6", "06"
                    MonthStr = "Jun"
                Case "7", "07"
                    MonthStr = "Jul"
                Case "8", "08"
                    MonthStr = "Aug"
                Case "9", "09"
                    MonthStr = "Sep"
                Case "10"
                    MonthStr = "Oct"
                Case "11"
                    MonthStr = "Nov"
                Case "12"
                    MonthStr = "Dec"
            End Select
            CboDeliveryDate.Properties.Items.Clear()
            ' A year shorter than four characters is used as entered. Month 3 and year
            ' 2024 give Top/Mar/24, Mid/Mar/24 and End/Mar/24.
            Dim YearStr As String = TbxShipYear.Text
            ' Substring(2, 2) keeps the third and fourth characters, so "2024" becomes "24".
            If YearStr.Length >= 4 Then YearStr = YearStr.Substring(2, 2)
            CboDeliveryDate.Properties.Items.Add("Top/" + MonthStr + "/" + YearStr)
            CboDeliveryDate.Properties.Items.Add("Mid/" + MonthStr + "/" + YearStr)
            CboDeliveryDate.Properties.Items.Add("End/" + MonthStr + "/" + YearStr)
        End If
    End Sub

    ''' <summary>
    ''' Works out the payment month and year as the ship month plus the supplier's credit days,
    ''' counted as 30-day months.
    ''' </summary>
    Private Sub GenPaymentMonthYear()
        Dim NoOfMonth As Integer = 0
        Dim TempMonth As Integer = 0
        Dim NewMonth As Integer = 0
        Dim TempYear As Integer = 0

        If Not TbxPayment.Text.Trim = "" And Not TbxShipmonth.Text.Trim = "" And Not TbxShipYear.Text.Trim = "" Then
            ' Assigning to an Integer rounds half to even, so 45 days gives 1.5, which becomes 2,
            ' and 75 days gives 2.5, which also becomes 2.
            NoOfMonth = Val(TbxPayment.Text.Trim) / 30
            TempMonth = Val(TbxShipmonth.Text.Trim) + NoOfMonth
            ' Handles one year rollover: ship month 11 plus 2 months gives 13, which becomes month
            ' 1 of the next year.
            If TempMonth > 12 Then
                NewMonth = TempMonth - 12
                TempYear = Val(TbxShipYear.Text.Trim) + 1
            Else
                NewMonth = TempMonth
                TempYear = Val(TbxShipYear.Text.Trim)
            End If
        End If
        ' When credit, ship month or ship year is blank, both fields show 0.
        TbxPaymonth.Text = NewMonth.ToString
        TbxPayYear.Text = TempYear.ToString
    End Sub

    Private Sub CSPO2_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Turns the main menu's entry for this form back on once the form is closed.
        MainMenu1.NavCSPO2.Enabled = True
    End Sub

    Private Sub CSPO2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be set before any query below runs. The lookups and lists
        ' load before the book types are built and before ClearControl runs.
        sqlconn.ConnectionString = Configuration.GetSqlConnString
        Me.ReportViewerMini1.InitReport(New CSPO_02_Report)
        Me.ReportViewerMini2.InitReport(New CSRM46_Report)
        InitLookUpEdit()

        'Checked By
        Try
            Dim da As New SqlDataAdapter

            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandText = "select USER_ID, NAME, POSITION from CS_CHECK_USER WHERE DISABLE_FLAG = 'N' "
            Dim DT As New DataTable
            da.Fill(DT)

            CboCheckBy.DataSource = DT
            CboCheckBy.DisplayMember = "NAME"
            CboCheckBy.ValueMember = "USER_ID"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        'Approve By
        Try
            Dim da As New SqlDataAdapter

            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandText = "select USER_ID, NAME, POSITION from CS_APPROVE_USER WHERE DISABLE_FLAG = 'N' "
            Dim DT As New DataTable
            da.Fill(DT)

            CboApproveBy.DataSource = DT
            CboApproveBy.DisplayMember = "NAME"
            CboApproveBy.ValueMember = "USER_ID"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        'Supplier Code
        Try
            ' The supplier list needs an open connection because it uses a data reader. Only the
            ' codes go into the list; names and terms are fetched when the user leaves the field.
            sqlconn.Open()
            Dim cmd As SqlCommand
            cmd = sqlconn.CreateCommand

            cmd.CommandText = "select SUP_CODE, NAME_ENG from CS_SUPPLY where CANCEL_FLAG is NULL order by SUP_CODE"

            Dim reader As SqlDataReader
            reader = cmd.ExecuteReader

            CboSupplierCode.Properties.Items.Clear()
            Do While reader.Read
                CboSupplierCode.Properties.Items.Add(reader.Item("SUP_CODE").ToString)
            Loop

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' The book types offered depend on the unit-price option's index at this point.
        GenBookRateType()

        ClearControl()

    End Sub

    Private Sub CboSupplierCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboSupplierCode.Leave
        ' The supplier-dependent fields are cleared before the lookup, so a blank or unknown code
        ' leaves them empty and the VAT percent at 0.
        TbxSupplierName.Text = ""
        TbxPayment.Text = ""
        TbxAddress1.Text = ""
        TbxAddress2.Text = ""
        TbxVATpercent.EditValue = 0

        ' A blank code returns before the query, so the payment month and the totals are not
        ' recalculated in that case.
        If CboSupplierCode.Text.Trim = "" Then
            CboSupplierCode.Text = ""
            Return
        End If

        Try
            sqlconn.Open()
            Dim cmd As SqlCommand
            cmd = sqlconn.CreateCommand
            cmd.CommandText = " select SUP_CODE, NAME_ENG, ADDRESS1, ADDRESS2, DOMESTIC, CREDIT, VAT " & _
                                " from CS_SUPPLY where CANCEL_FLAG is NULL and SUP_CODE = @SUP_CODE "
            cmd.Parameters.AddWithValue("@SUP_CODE", CboSupplierCode.Text.Trim)

            Dim reader As SqlDataReader
            reader = cmd.ExecuteReader

            If reader.Read Then
                ' Writing back the stored code replaces what was typed, trimmed, with the
                ' database's value.
                CboSupplierCode.Text = reader.Item("SUP_CODE").ToString
                TbxSupplierName.Text = reader.Item("NAME_ENG").ToString
                TbxPayment.Text = reader.Item("CREDIT").ToString
                TbxAddress1.Text = reader.Item("ADDRESS1").ToString
                TbxAddress2.Text = reader.Item("ADDRESS2").ToString
                TbxVATpercent.EditValue = Val(reader.Item("VAT").ToString)
                ' A DOMESTIC value of D selects domestic and forces unit-price index 1 with the
                ' option locked. Any other value unlocks the option but keeps its current
                ' selection.
                RdoDomestic.SelectedIndex = IIf(reader.Item("DOMESTIC").ToString = "D", 0, 1)
                If reader.Item("DOMESTIC").ToString = "D" Then
                    RdoUnitPrice.SelectedIndex = 1
                    RdoUnitPrice.Enabled = False
                Else
                    RdoUnitPrice.Enabled = True
                End If
            Else
                ' When the code is not found, the fields stay cleared and focus returns to the
                ' supplier box.
                MsgBox("This Supplier not Found.")
                CboSupplierCode.Focus()
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Runs after the connection is closed, even when the supplier was not found, so the
        ' payment month and totals always reflect the values now in the fields.
        Call GenPaymentMonthYear()
        Call CalTotalAmount()
    End Sub

    Private Sub DataTable1_TableNewRow(ByVal sender As System.Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles DataTable1.TableNewRow
        ' Once the table holds more than 99 rows, a new row gets no ITEM value. Below that, ITEM
        ' is one more than the value FindMaxItem returns.
        If DataTable1.Rows.Count > 99 Then Return
        e.Row("ITEM") = FindMaxItem(DataTable1, "ITEM") + 1
    End Sub

    Private Sub DataTable1_RowDeleted(ByVal sender As System.Object, ByVal e As System.Data.DataRowChangeEventArgs) Handles DataTable1.RowDeleted
        ' Closes the gap left by a deleted row by renumbering every row from 1.
        RearrangeItem(DataTable1, "ITEM")
    End Sub
End Class
