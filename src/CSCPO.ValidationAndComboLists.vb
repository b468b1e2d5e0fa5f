' Backs an order-entry form with header fields and item rows: it resets inputs, validates header
' and row fields before they are used, and fills cascading material drop-downs from the database.
' Leaving Spec loads Thick choices, leaving Thick loads Mat Code, leaving Mat Code loads Size,
' leaving Size binds the Part Code lookup, and leaving Part Code copies its Part No. Each leave
' handler first clears every field below it in that chain, so no choice from an earlier selection
' survives. All lookups share the form's sqlconn, opening and closing it inside each method, and
' Load sets its connection string, so Load must run before any lookup.
Partial Public Class CSCPO
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Resets every header and row input, sets the order date to the value from
    ''' DateFunction.THDateNow and empties DataSet1, so no entered rows remain.
    ''' </summary>
    Private Sub ClearControl()
        'Reset Visual Data
        TbxCustPoRefNo.Text = ""
        TbxQuotationNo.Text = ""
        TbxOrderDate.Text = DateFunction.THDateNow()
        TbxCustCode.Text = ""
        TbxCustName.Text = ""
        TbxAddress1.Text = ""
        TbxAddress2.Text = ""
        TbxPaymentTerm.Text = ""
        TbxDeliveryPlace.Text = ""
        ' Selecting index 0 relies on GenGCboUnitPrice having already filled the list, which is
        ' why Load calls that method before this one.
        GCboUnitPrice.SelectedIndex = 0
        GTbxSpec.Text = ""
        GTbxThick.Text = ""
        GTbxMatCode.Text = ""
        GTbxSize.Text = ""
        GTbxPartCode.EditValue = Nothing
        GTbxPartNo.Text = ""
        GTbxQty.Text = ""
        GTbxWt.Text = ""
        GTbxUnitPrice.Text = ""
        GTbxAmount.Text = ""
        GtbxDeliveryDate.Text = ""

        'Reset DataSource
        DataSet1.Clear()

        ''Reset Button Display
        BtnUpdateRow.Visible = False
        BtnCancel.Enabled = False

    End Sub

    ''' <summary>
    ''' Returns the largest value of ItemColName across DT's rows, using Val so text that is not
    ''' numeric counts as 0; an empty table gives 0. Example: item values 1, 3, 2 give 3, and a
    ''' caller adding 1 would get 4.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim dr As DataRow
        Dim MaxItem As Integer = 0
        For Each dr In DT.Rows
            If MaxItem < Val(dr.Item(ItemColName)) Then
                ' Val returns a Double, which is converted to Integer on assignment, so a value
                ' such as 2.6 is stored as 3.
                MaxItem = Val(dr.Item(ItemColName))
            End If
        Next
        Return MaxItem
    End Function

    ''' <summary>
    ''' Renumbers ItemColName as 1, 2, 3 and so on, following the order of DT.Rows. Example: if the
    ''' row holding item 2 of items 1, 2, 3 is removed from the table, the remaining rows become 1
    ''' and 2.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        Dim loop1 As Integer
        For loop1 = 0 To (DT.Rows.Count - 1)
            DT.Rows(loop1).Item(ItemColName) = loop1 + 1
        Next

    End Sub

    ''' <summary>
    ''' Checks the four header fields in a fixed order after trimming and stops at the first blank
    ''' one, showing a message and moving focus there. It returns True only when all four hold text
    ''' other than spaces.
    ''' </summary>
    Private Function ValidatedSave() As Boolean

        'Order Header
        ' [ 1. Cust P/O Ref.No.,  2. Qoutation No., 3. Order Date, 4. Delivery Place]
        If TbxCustPoRefNo.Text.Trim = "" Then
            MsgBox("Please Fill [Cust P/O Ref. No.] before Add.")
            TbxCustPoRefNo.Focus()
            Return False
        End If

        If TbxQuotationNo.Text.Trim = "" Then
            MsgBox("Please Fill [Quotation No.] before Add.")
            TbxQuotationNo.Focus()
            Return False
        End If

        If TbxOrderDate.Text.Trim = "" Then
            MsgBox("Please Fill [Order Date] before Add.")
            TbxOrderDate.Focus()
            Return False
        End If

        If TbxDeliveryPlace.Text.Trim = "" Then
            MsgBox("Please Fill [Delivery Place] before Add.")
            TbxDeliveryPlace.Focus()
            Return False
        End If


        Return True
    End Function

    ''' <summary>
    ''' Rebuilds the unit-price basis list with three entries. Only the label of the first entry
    ''' depends on whether CFDatabase matches one particular database name; PCS and LOT are always
    ''' second and third, so index 0 is always the weight-based entry.
    ''' </summary>
    Private Sub GenGCboUnitPrice()
        ' Clearing first keeps repeated calls from adding duplicate entries.
        GCboUnitPrice.Properties.Items.Clear()
        If CFDatabase = "LORROZA_FACTORY_BOI" Then
            GCboUnitPrice.Properties.Items.Add("Unit Price (KGM)")
        Else
            GCboUnitPrice.Properties.Items.Add("Unit Price (KGS)")
        End If

        GCboUnitPrice.Properties.Items.Add("Unit Price (PCS)")
        GCboUnitPrice.Properties.Items.Add("Unit Price (LOT)")

    End Sub

    ''' <summary>
    ''' Fills the Thick drop-down with the distinct thicknesses stored for the given spec. The
    ''' Finally block closes sqlconn whether or not the query succeeds, leaving it closed for the
    ''' next lookup; errors are only shown in a message box.
    ''' </summary>
    Private Sub GenThickCbo(ByVal MatSpec As String)
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlClient.SqlCommand
            sqlcmd = sqlconn.CreateCommand
            With sqlcmd
                .CommandText = "select distinct MAT_THICK from CS_MATERIAL where MAT_SPEC = @MAT_SPEC"
                .Parameters.AddWithValue("@MAT_SPEC", MatSpec)
            End With

            Dim dr As SqlClient.SqlDataReader
            dr = sqlcmd.ExecuteReader

            ' The list is cleared only after the reader has opened, so a failure while opening or
            ' querying leaves the previous items in place.
            GTbxThick.Properties.Items.Clear()
            Do While dr.Read
                GTbxThick.Properties.Items.Add(dr.Item("MAT_THICK").ToString)
            Loop

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Lists the material codes matching both the spec and the thickness; only MAT_CODE from each
    ''' returned row is added to the list.
    ''' </summary>
    Private Sub GenMatCodeCbo(ByVal MatSpec As String, ByVal Thick As String)
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlClient.SqlCommand
            sqlcmd = sqlconn.CreateCommand
            With sqlcmd
                .CommandText = "select MAT_CODE, MAT_SPEC, MAT_THICK from CS_MATERIAL where MAT_SPEC = @MAT_SPEC and MAT_THICK = @MAT_THICK"
                .Parameters.AddWithValue("@MAT_SPEC", MatSpec)
                .Parameters.AddWithValue("@MAT_THICK", Thick)
            End With

            Dim dr As SqlClient.SqlDataReader
            dr = sqlcmd.ExecuteReader

            GTbxMatCode.Properties.Items.Clear()
            Do While dr.Read
                GTbxMatCode.Properties.Items.Add(dr.Item("MAT_CODE").ToString)
            Loop

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Adds one LAST_SIZE entry per part-code row recorded for the given material code.
    ''' </summary>
    Private Sub GenSizeCbo(ByVal MatCode As String)
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlClient.SqlCommand
            sqlcmd = sqlconn.CreateCommand
            With sqlcmd
                .CommandText = "select LAST_SIZE from CS_PART_CODE where MAT_CODE = @MAT_CODE"
                .Parameters.AddWithValue("@MAT_CODE", MatCode)
            End With

            Dim dr As SqlClient.SqlDataReader
            dr = sqlcmd.ExecuteReader

            GTbxSize.Properties.Items.Clear()
            Do While dr.Read
                GTbxSize.Properties.Items.Add(dr.Item("LAST_SIZE").ToString)
            Loop

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Part codes are bound as a DataTable rather than added as plain items, so the lookup can
    ''' later return other columns of the chosen row, such as the PART_NO read in
    ''' GTbxPartCode_Leave. Only rows with a null CANCEL_FLAG are offered.
    ''' </summary>
    Private Sub GenPartCodeCbo(ByVal MatCode As String, ByVal size As String)

        Try
            sqlconn.Open()
            Dim sqlAdapter As New SqlClient.SqlDataAdapter
            sqlAdapter.SelectCommand = sqlconn.CreateCommand
            With sqlAdapter.SelectCommand
                .CommandText = "select PART_CODE, LAST_ID, PART_NO, SPOOL FROM CS_PART_CODE where MAT_CODE = @MAT_CODE and LAST_SIZE = @LAST_SIZE AND CANCEL_FLAG IS NULL "
                .Parameters.AddWithValue("@MAT_CODE", MatCode)
                .Parameters.AddWithValue("@LAST_SIZE", size)
            End With

            Dim datatbl As New DataTable
            sqlAdapter.Fill(datatbl)

            ' Display and value are both PART_CODE, so EditValue holds the part code text itself.
            GTbxPartCode.Properties.DataSource = datatbl
            GTbxPartCode.Properties.DisplayMember = "PART_CODE"
            GTbxPartCode.Properties.ValueMember = "PART_CODE"


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub CSCPO_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ''Enable Menu Navigation
        MainMenu1.NavCSCPO.Enabled = True
    End Sub

    ''' <summary>
    ''' Sets the connection string before anything can query, then passes GTbxSpec the shared
    ''' connection along with a LIKE query and an exact-match query, both limited to MAT_SPEC values
    ''' of materials that are not cancelled.
    ''' </summary>
    Private Sub CSCPO_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        sqlconn.ConnectionString = GetSqlConnString()
        GTbxSpec.InitControl(sqlconn, "MAT_SPEC", "select distinct MAT_SPEC from CS_MATERIAL where cancel_flag is null and MAT_SPEC like '@_KEY' + '%'", _
        "select distinct MAT_SPEC from CS_MATERIAL where cancel_flag is null and MAT_SPEC = @KEY", New DevExpress.XtraEditors.Mask.MaskProperties, True)

        ' This order matters: the unit-price list must be filled before ClearControl selects its
        ' first item.
        GenGCboUnitPrice()
        ClearControl()

    End Sub

    ''' <summary>
    ''' Clears the dependent customer fields first, so a blank or unknown code never leaves the
    ''' previous customer's details on screen. It then looks up a customer that is not cancelled by
    ''' the trimmed code. On a match the code box is rewritten with the stored code, and the name,
    ''' credit term and addresses are filled in.
    ''' </summary>
    Private Sub TbxCustCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxCustCode.Leave

        ' Clear
        TbxCustName.Text = ""
        TbxPaymentTerm.Text = ""
        TbxAddress1.Text = ""
        TbxAddress2.Text = ""

        'ค้นหาจาก Customer Code
        If TbxCustCode.Text.Trim = "" Then
            ' Input made only of spaces is normalised to an empty box and no lookup is made.
            TbxCustCode.Text = ""

        Else
            Try
                sqlconn.Open()
                Dim sqlcmd As SqlClient.SqlCommand
                sqlcmd = sqlconn.CreateCommand
                With sqlcmd
                    .CommandText = " select CUST_CODE, CUST_NAME, ADDRESS1, ADDRESS2, CREDIT  from CS_CUSTOMER where CUST_CODE = @CUST_CODE AND CANCEL_FLAG IS NULL "
                    .Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text.Trim)
                End With

                Dim dr As SqlClient.SqlDataReader
                dr = sqlcmd.ExecuteReader

                If dr.Read Then
                    TbxCustCode.Text = dr.Item("CUST_CODE").ToString
                    TbxCustName.Text = dr.Item("CUST_NAME").ToString
                    TbxPaymentTerm.Text = dr.Item("CREDIT").ToString
                    TbxAddress1.Text = dr.Item("ADDRESS1").ToString
                    TbxAddress2.Text = dr.Item("ADDRESS2").ToString
                    'Customer Not Found
                Else
                    MsgBox("This Customer not Found.")
                    TbxCustCode.Focus()
                    ' Exit Sub inside Try still runs the Finally block, so sqlconn is closed.
                    Exit Sub
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If

    End Sub


    ''' <summary>
    ''' A new spec makes every later choice stale, so thickness, material code, size and part code
    ''' are cleared before the Thick choices are reloaded for the trimmed spec.
    ''' </summary>
    Private Sub GTbxSpec_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GTbxSpec.Leave
        '' Clear
        GTbxThick.Text = ""
        GTbxThick.Properties.Items.Clear()
        GTbxMatCode.Text = ""
        GTbxMatCode.Properties.Items.Clear()
        GTbxSize.Text = ""
        GTbxSize.Properties.Items.Clear()
        GTbxPartCode.EditValue = Nothing

        ''MatSpec   
        If GTbxSpec.Text.Trim = "" Then
            GTbxSpec.Text = ""
        Else
            GenThickCbo(GTbxSpec.Text.Trim)
        End If

    End Sub

    ''' <summary>
    ''' Material codes depend on both spec and thickness, so both trimmed texts are passed after the
    ''' fields below are cleared.
    ''' </summary>
    Private Sub GTbxThick_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GTbxThick.Leave
        '' Clear
        GTbxMatCode.Text = ""
        GTbxMatCode.Properties.Items.Clear()
        GTbxSize.Text = ""
        GTbxSize.Properties.Items.Clear()
        GTbxPartCode.EditValue = Nothing

        ''Thick   
        If GTbxThick.Text.Trim = "" Then
            GTbxThick.Text = ""
        Else
            GenMatCodeCbo(GTbxSpec.Text.Trim, GTbxThick.Text.Trim)
        End If

    End Sub

    ''' <summary>
    ''' Clears the size and part code, then reloads sizes for the trimmed material code.
    ''' </summary>
    Private Sub GTbxMatCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GTbxMatCode.Leave
        '' Clear
        GTbxSize.Text = ""
        GTbxSize.Properties.Items.Clear()
        GTbxPartCode.EditValue = Nothing

        ''MatCode   
        If GTbxMatCode.Text.Trim = "" Then
            GTbxMatCode.Text = ""
        Else
            GenSizeCbo(GTbxMatCode.Text.Trim)
        End If

    End Sub

    ''' <summary>
    ''' Part codes are looked up by material code and size together; a blank size leaves the lookup
    ''' with no selection.
    ''' </summary>
    Private Sub GTbxSize_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GTbxSize.Leave

        GTbxPartCode.EditValue = Nothing

        '' Size   
        If GTbxSize.Text.Trim = "" Then
            GTbxSize.Text = ""
        Else
            GenPartCodeCbo(GTbxMatCode.Text.Trim, GTbxSize.Text.Trim)
        End If

    End Sub

    ''' <summary>
    ''' Nothing is selected, so the existing Part No text is left unchanged.
    ''' </summary>
    Private Sub GTbxPartCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles GTbxPartCode.Leave
        If GTbxPartCode.EditValue Is Nothing Then
            Exit Sub
        End If

        ' Copies PART_NO from the chosen row of the bound table; a null value turns into an empty
        ' string through ToString, which blanks the box.
        If GTbxPartCode.GetColumnValue("PART_NO").ToString = "" Then
            GTbxPartNo.Text = ""
        Else
            GTbxPartNo.Text = GTbxPartCode.GetColumnValue("PART_NO").ToString
        End If

    End Sub

    ''' <summary>
    ''' Checks the row fields in entry order and stops at the first empty one. Unlike ValidatedSave,
    ''' it compares the raw Text without trimming, so a value made only of spaces passes. Part code
    ''' is checked through EditValue, because its selection is held there.
    ''' </summary>
    Private Function RowValidated() As Boolean
        '' SPEC
        If GTbxSpec.Text = "" Then
            MsgBox("Please Fill [Spec] before Add.")
            GTbxSpec.Focus()
            Return False
        End If

        '' Thick
        If GTbxThick.Text = "" Then
            MsgBox("Please Fill [Thick] before Add.")
            GTbxThick.Focus()
            Return False
        End If

        '' MatCode
        If GTbxMatCode.Text = "" Then
            MsgBox("Please Fill [Mat Code] before Add.")
            GTbxMatCode.Focus()
            Return False
        End If

        '' Size
        If GTbxSize.Text = "" Then
            MsgBox("Please Fill [Size] before Add.")
            GTbxSize.Focus()
            Return False
        End If

        '' PartCode
        If GTbxPartCode.EditValue Is Nothing Then
            MsgBox("Please Fill [Part Code] before Add.")
            GTbxPartCode.Focus()
            Return False
        End If

        '' Qty
        If GTbxQty.Text = "" Then
            MsgBox("Please Fill [Qty] before Add.")
            GTbxQty.Focus()
            Return False
        End If

        ''Weight
        If GTbxWt.Text = "" Then
            MsgBox("Please Fill [Wt] before Add.")
            GTbxWt.Focus()
            Return False
        End If

        ''Unit Price
        If GTbxUnitPrice.Text = "" Then
            MsgBox("Please Fill [Unit Price] before Add.")
            GTbxUnitPrice.Focus()
            Return False
        End If

        ''Amount
        If GTbxAmount.Text = "" Then
            MsgBox("Please Fill [Amount] before Add.")
            GTbxAmount.Focus()
            Return False
        End If

        'GTbxDeliveryDate
        If GtbxDeliveryDate.Text = "" Then
            MsgBox("Please Fill [Delivery Date] before Add.")
            GtbxDeliveryDate.Focus()
            Return False
        End If

        Return True
    End Function

End Class
