' Edits one reroll result line as either a CFG or an NFG entry. The entry uses two panels that
' share one screen position and are switched by the result combo, where index 0, 1 and 2 mean CFG,
' NFG and none. InitControl must run first: it stores the connection, customer, spec, size and
' density that later lookups and weight math read, fills the customer PO list and spool lookups,
' and resets the fields. LoadData then fills the active panel from a matching row of a reroll item
' table. Editing length, quantity or ID recalculates coil weight, total weight and OD and raises
' LengthChanged. The read-only properties hand panel values back, with DBNull for fields outside
' the chosen type.
Imports System.Data.SqlClient

Public Class RerollResultItem

    ''' <summary>
    ''' Shared by all four query methods; each closes it in its Finally block, so it is left closed
    ''' between calls.
    ''' </summary>
    Dim UCSqlconn As System.Data.SqlClient.SqlConnection
    Dim UCCustCode As String = ""
    Dim UCSpec As String = ""
    Dim UCMaterialSize As String
    Dim UCMaterialLength As Decimal
    Dim UCMatUsePC As Integer
    Dim UCTotalL As Decimal
    ''' <summary>
    ''' Set only by InitControl; LoadData keeps the value from that call, and CalCoilWt multiplies
    ''' it into every weight.
    ''' </summary>
    Dim UCMatDensity As Decimal

    ''' <summary>
    ''' Raised after any length, quantity or ID edit in either panel, once the derived fields have
    ''' been rewritten.
    ''' </summary>
    Public Event LengthChanged()

    ''' <summary>
    ''' Maps the combo index to a type code; any index other than 0 or 1, including no selection,
    ''' reads as NONE.
    ''' </summary>
    Public Property ResultAs() As String
        Get
            If CboResultAs.SelectedIndex = 0 Then
                Return "CFG"
            ElseIf CboResultAs.SelectedIndex = 1 Then
                Return "NFG"
            Else
                Return "NONE"
            End If
        End Get
        Set(ByVal value As String)
            ' The setter shows the matching panel directly, and the combo's SelectedIndexChanged
            ' handler hides the other one when the index actually changes; any code other than CFG
            ' or NFG selects index 2.
            If value = "CFG" Then
                CboResultAs.SelectedIndex = 0
                PnlCFG.Visible = True
            ElseIf value = "NFG" Then
                CboResultAs.SelectedIndex = 1
                PnlNFG.Visible = True
            Else
                CboResultAs.SelectedIndex = 2
            End If
        End Set
    End Property

    ''' <summary>
    ''' PO number, part code and price exist only for CFG results, so every other type yields
    ''' DBNull.
    ''' </summary>
    Public ReadOnly Property [CustPoNo]() As Object
        Get
            If ResultAs = "CFG" Then
                Return CboCustPoNo.Text.Trim
            Else
                Return System.DBNull.Value
            End If
        End Get
    End Property

    Public ReadOnly Property [PartCode]() As Object
        Get
            If ResultAs = "CFG" Then
                Return LuePartCode.Text.Trim
            Else
                Return System.DBNull.Value
            End If
        End Get
    End Property

    ''' <summary>
    ''' Val reads the leading number of the text, so an empty or non-numeric box gives 0 rather than
    ''' an error; the result is a Double, unlike the trimmed strings that quantity, weights, ID and
    ''' OD return.
    ''' </summary>
    Public ReadOnly Property [CutLenght]() As Object
        Get
            If ResultAs = "CFG" Then
                Return Val(TbxLengthCFG.Text.Trim)
            ElseIf ResultAs = "NFG" Then
                Return Val(TbxLengthNFG.Text.Trim)
            Else
                Return System.DBNull.Value
            End If
        End Get
    End Property

    ''' <summary>
    ''' Returned as trimmed text, not parsed, so the caller does any numeric conversion; the same
    ''' holds for both weights, ID and OD.
    ''' </summary>
    Public ReadOnly Property [Qty]() As Object
        Get
            If ResultAs = "CFG" Then
                Return TbxQtyCFG.Text.Trim
            ElseIf ResultAs = "NFG" Then
                Return TbxQtyNFG.Text.Trim
            Else
                Return System.DBNull.Value
            End If
        End Get
    End Property

    Public ReadOnly Property [CoilWt]() As Object
        Get
            If ResultAs = "CFG" Then
                Return TbxCoilWtCFG.Text.Trim
            ElseIf ResultAs = "NFG" Then
                Return TbxCoilWtNFG.Text.Trim
            Else
                Return System.DBNull.Value
            End If
        End Get
    End Property

    Public ReadOnly Property [Wt]() As Object
        Get
            If ResultAs = "CFG" Then
                Return TbxWtCFG.Text.Trim
            ElseIf ResultAs = "NFG" Then
                Return TbxWtNFG.Text.Trim
            Else
                Return System.DBNull.Value
            End If
        End Get
    End Property

    ''' <summary>
    ''' Total used length is cut length times piece count, e.g. length 1200 and quantity 3 give
    ''' 3600; either box blank gives 0.
    ''' </summary>
    Public ReadOnly Property [UseL]() As Object
        Get
            If ResultAs = "CFG" Then
                Return Val(TbxLengthCFG.Text.Trim) * Val(TbxQtyCFG.Text.Trim)
            ElseIf ResultAs = "NFG" Then
                Return Val(TbxLengthNFG.Text.Trim) * Val(TbxQtyNFG.Text.Trim)
            Else
                Return System.DBNull.Value
            End If
        End Get
    End Property

    Public ReadOnly Property [ID]() As Object
        Get
            If ResultAs = "CFG" Then
                Return TbxIDCFG.Text.Trim
            ElseIf ResultAs = "NFG" Then
                Return TbxIDNFG.Text.Trim
            Else
                Return System.DBNull.Value
            End If
        End Get
    End Property

    Public ReadOnly Property [OD]() As Object
        Get
            If ResultAs = "CFG" Then
                Return TbxODCFG.Text.Trim
            ElseIf ResultAs = "NFG" Then
                Return TbxODNFG.Text.Trim
            Else
                Return System.DBNull.Value
            End If
        End Get
    End Property

    ''' <summary>
    ''' Returns the lookup's bound SPOOL_ID value, set as ValueMember by GenSpoolLue, not the shown
    ''' description.
    ''' </summary>
    Public ReadOnly Property [SPOOL]() As Object
        Get
            If ResultAs = "CFG" Then
                Return LueSpoolCFG.EditValue
            ElseIf ResultAs = "NFG" Then
                Return LueSpoolNFG.EditValue
            Else
                Return System.DBNull.Value
            End If
        End Get
    End Property

    ''' <summary>
    ''' The getter reads the type back from the label text; any label other than the KGS or PCS
    ''' forms, including the blank Price @, reads as LOT.
    ''' </summary>
    Public Property [PriceType]() As Object
        Get
            If ResultAs = "CFG" Then
                If LblPriceType.Text = "Price @ KGS" Then
                    Return "KGS"
                ElseIf LblPriceType.Text = "Price @ PCS" Then
                    Return "PCS"
                Else
                    Return "LOT"
                End If
            Else
                Return System.DBNull.Value
            End If
        End Get
        Set(ByVal value As Object)
            ' DBNull is ignored and the label is left as it was; an unknown code resets it to the
            ' blank Price @.
            If value Is System.DBNull.Value Then Exit Property
            If value = "KGS" Then
                LblPriceType.Text = "Price @ KGS"
            ElseIf value = "PCS" Then
                LblPriceType.Text = "Price @ PCS"
            ElseIf value = "LOT" Then
                LblPriceType.Text = "Price @ LOT"
            Else
                LblPriceType.Text = "Price @"
            End If

        End Set
    End Property

    Public ReadOnly Property [Price]() As Object
        Get
            If ResultAs = "CFG" Then
                Return TbxPriceCFG.Text.Trim
            Else
                Return System.DBNull.Value
            End If
        End Get
    End Property

    ''' <summary>
    ''' Must run before LoadData or any edit, since it alone supplies the connection and the
    ''' density. TotalL is stored into both length fields.
    ''' </summary>
    Public Sub InitControl(ByVal SqlConn As SqlConnection, ByVal CustCode As String, ByVal Spec As String, ByVal MatDensity As Decimal, ByVal Size As String, ByVal UsePC As Integer, ByVal TotalL As Decimal)
        UCSqlconn = SqlConn
        UCCustCode = CustCode
        UCSpec = Spec
        UCMatDensity = MatDensity
        UCMaterialSize = Size
        UCMaterialLength = TotalL
        UCMatUsePC = UsePC
        UCTotalL = TotalL
        InitFilter(CustCode, Spec, Size)
        GenSpoolLue()

        ' Placing the NFG panel on top of the CFG panel lets the two share one spot, with at most
        ' one visible at a time.
        PnlNFG.Location = PnlCFG.Location
        ClearControl()
    End Sub

    ''' <summary>
    ''' Fills the PO combo with open customer POs, those with neither cancel nor close flag set,
    ''' that have an item of the given spec and size. A PO with several matching items is added once
    ''' per item, since the query has no DISTINCT.
    ''' </summary>
    Public Sub InitFilter(ByVal CustCode As String, ByVal Spec As String, ByVal Size As String)
        Try
            UCSqlconn.Open()
            Dim cmd As SqlClient.SqlCommand = UCSqlconn.CreateCommand
            cmd.CommandText = " select CP.CUST_PO_NO " & _
                                " from CS_CUST_PO CP, CS_CUST_PO_ITEM CPI " & _
                                " where CP.CANCEL_FLAG is null " & _
                                "and CP.CLOSE_FLAG is null " & _
                                "   and CPI.CUST_PO_NO = CP.CUST_PO_NO " & _
                                "   and CPI.MAT_SPEC = @MAT_SPEC " & _
                                "   and CPI.[SIZE] = @SIZE" & _
                                "   and CP.CUST_CODE = @CUST_CODE"
            cmd.Parameters.AddWithValue("@MAT_SPEC", Spec)
            cmd.Parameters.AddWithValue("@SIZE", Size)
            cmd.Parameters.AddWithValue("@CUST_CODE", CustCode)
            Dim rd As SqlDataReader = cmd.ExecuteReader

            ' The list is cleared only after the query has run, so a failed open or query leaves
            ' the previous entries in place.
            CboCustPoNo.Properties.Items.Clear()
            While rd.Read
                CboCustPoNo.Properties.Items.Add(rd("CUST_PO_NO").ToString)
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            UCSqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Looks up the row by ORDER_SHEET_NO, JOB_NO and item number, so the table's primary key must
    ''' be those three columns in that order; with no match the control stays cleared as type NONE.
    ''' </summary>
    Public Sub LoadData(ByVal Item As Integer, ByVal OrderRowData As DataRow, ByVal RerollItemTable As DataTable, ByVal MatSpec As String, ByVal MatSize As String, ByVal MatLength As Integer, ByVal TotalL As Decimal)
        UCCustCode = OrderRowData("CUST_CODE").ToString
        UCSpec = MatSpec
        UCMaterialSize = MatSize
        UCMaterialLength = MatLength
        UCTotalL = TotalL

        ClearControl()

        Dim DR As DataRow = RerollItemTable.Rows.Find(New Object() {OrderRowData("ORDER_SHEET_NO"), OrderRowData("JOB_NO"), Item})
        If DR Is Nothing Then Exit Sub

        ' Setting the type first shows the right panel before its fields are filled.
        ResultAs = DR("RESULT_TYPE").ToString

        If ResultAs = "CFG" Then
            ' Reloads the PO list and this PO's part table so the part lookup has its data source
            ' before its text is set.
            InitFilter(UCCustCode, UCSpec, UCMaterialSize)
            CboCustPoNo.Text = DR("CUST_PO_NO").ToString
            GenPartCodeLue(CboCustPoNo.Text.Trim)
            LuePartCode.Text = DR("PART_CODE").ToString
            ' Each assignment fires its edit handler, so setting length, quantity and ID
            ' recomputes weights and OD; COIL_WT, WT and OD are assigned after them, so the stored
            ' values overwrite the recomputed ones.
            TbxLengthCFG.Text = DR("CUT_LENGTH").ToString
            TbxQtyCFG.Text = DR("QTY").ToString
            TbxCoilWtCFG.Text = DR("COIL_WT").ToString
            TbxWtCFG.Text = DR("WT").ToString
            TbxIDCFG.Text = DR("ID").ToString
            TbxODCFG.Text = DR("OD").ToString
            LueSpoolCFG.EditValue = DR("SPOOL")
            TbxPriceCFG.Text = DR("UNIT_PRICE").ToString
            ' ToString turns a null type into an empty string, which the setter shows as the blank
            ' Price @.
            PriceType = DR("UNIT_PRICE_TYPE").ToString

            PnlCFG.Visible = True
        ElseIf ResultAs = "NFG" Then
            ' Same ordering as the CFG branch: stored weights and OD are written after the fields
            ' that trigger recalculation.
            TbxLengthNFG.Text = DR("CUT_LENGTH").ToString
            TbxQtyNFG.Text = DR("QTY").ToString
            TbxCoilWtNFG.Text = DR("COIL_WT").ToString
            TbxWtNFG.Text = DR("WT").ToString
            TbxIDNFG.Text = DR("ID").ToString
            TbxODNFG.Text = DR("OD").ToString
            LueSpoolNFG.EditValue = DR("SPOOL")

            PnlNFG.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Volume is thickness times width (both taken from the size string) times length; density
    ''' times volume divided by 1,000,000 gives kilograms, e.g. a volume of 2,000,000 at density
    ''' 7.85 gives 15.7.
    ''' </summary>
    Private Function CalCoilWt(ByVal Size As String, ByVal Length As Decimal) As Decimal
        Dim vol As Decimal
        vol = GetThick(Size) * GetWidth(Size) * Length

        Return (UCMatDensity * vol) / 1000000 'Kg
    End Function

    ''' <summary>
    ''' Resets to type NONE and empties both panels; the part lookup loses its data source until a
    ''' PO is chosen again.
    ''' </summary>
    Public Sub ClearControl()
        CboResultAs.SelectedIndex = 2
        PnlCFG.Visible = False
        PnlNFG.Visible = False

        CboCustPoNo.Text = ""
        LuePartCode.Text = ""
        LuePartCode.Properties.DataSource = Nothing
        ' Clearing length, quantity and ID fires their handlers, which write zero weights and an
        ' OD; the boxes those handlers fill are cleared after them, so all end empty.
        TbxLengthCFG.Text = ""
        TbxQtyCFG.Text = ""
        TbxCoilWtCFG.Text = ""
        TbxWtCFG.Text = ""
        TbxIDCFG.Text = ""
        TbxODCFG.Text = ""
        LueSpoolCFG.Text = ""
        LblPriceType.Text = "Price @"
        TbxPriceCFG.Text = ""

        TbxLengthNFG.Text = ""
        TbxQtyNFG.Text = ""
        TbxCoilWtNFG.Text = ""
        TbxWtNFG.Text = ""
        TbxIDNFG.Text = ""
        TbxODNFG.Text = ""
        LueSpoolNFG.Text = ""
    End Sub

    ''' <summary>
    ''' Looks up price and price type for one PO item; with no matching row both are reset to blank.
    ''' </summary>
    Private Sub LoadCustPoNoItemDetail(ByVal CustPoNo As String, ByVal Item As String)
        Try
            UCSqlconn.Open()
            Dim cmd As SqlClient.SqlCommand = UCSqlconn.CreateCommand
            cmd.CommandText = "select UNIT_PRICE, UNIT_PRICE_TYPE" & _
                " from CS_CUST_PO_ITEM" & _
                " where CUST_PO_NO = @CUST_PO_NO" & _
                " and ITEM = @ITEM"
            cmd.Parameters.AddWithValue("@CUST_PO_NO", CustPoNo)
            cmd.Parameters.AddWithValue("@ITEM", Item)
            Dim rd As SqlClient.SqlDataReader
            rd = cmd.ExecuteReader
            If rd.Read Then
                TbxPriceCFG.Text = rd("UNIT_PRICE").ToString
                ' The label is built as Price @ plus the type, the same form the PriceType getter
                ' reads back.
                LblPriceType.Text = "Price @ " & rd("UNIT_PRICE_TYPE").ToString
            Else
                TbxPriceCFG.Text = ""
                LblPriceType.Text = "Price @"
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            UCSqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Loads the PO's items of this control's spec with their part details; the ITEM column is what
    ''' LuePartCode_Leave passes to the price lookup. The data adapter opens and closes the
    ''' connection itself when it is closed.
    ''' </summary>
    Private Sub GenPartCodeLue(ByVal CustPONo As String)
        Try
            Dim AP As New System.Data.SqlClient.SqlDataAdapter
            AP.SelectCommand = UCSqlconn.CreateCommand
            AP.SelectCommand.CommandText = " select CS.ITEM, CS.PART_CODE, CS.MAT_SPEC, CS.SIZE, P.LAST_ID, P.PART_NO, P.SPOOL " & _
                    " from CS_CUST_PO_ITEM CS, CS_PART_CODE P " & _
                    " WHERE(CS.PART_CODE = P.PART_CODE) " & _
                    " AND CUST_PO_NO = @CUST_PO_NO " & _
                    " AND MAT_SPEC = @MAT_SPEC "
            AP.SelectCommand.Parameters.AddWithValue("@CUST_PO_NO", CustPONo)
            AP.SelectCommand.Parameters.AddWithValue("@MAT_SPEC", UCSpec)
            Dim DT As New DataTable
            AP.Fill(DT)

            LuePartCode.Properties.DataSource = DT
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            UCSqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' One spool table backs both panels' lookups, showing SPOOL_DESC and storing SPOOL_ID.
    ''' </summary>
    Private Sub GenSpoolLue()
        Try

            Dim AP As New System.Data.SqlClient.SqlDataAdapter
            AP.SelectCommand = UCSqlconn.CreateCommand
            AP.SelectCommand.CommandText = " select SPOOL_ID, SPOOL_DESC from CS_SPOOL order by SPOOL_ID "
            Dim dt As New DataTable
            AP.Fill(dt)

            LueSpoolCFG.Properties.DataSource = dt
            LueSpoolCFG.Properties.DisplayMember = "SPOOL_DESC"
            LueSpoolCFG.Properties.ValueMember = "SPOOL_ID"

            LueSpoolNFG.Properties.DataSource = dt
            LueSpoolNFG.Properties.DisplayMember = "SPOOL_DESC"
            LueSpoolNFG.Properties.ValueMember = "SPOOL_ID"
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            UCSqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Keeps one panel visible for CFG or NFG and hides both for index 2 or no selection.
    ''' </summary>
    Private Sub CboResultAs_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboResultAs.SelectedIndexChanged
        If CboResultAs.SelectedIndex = 0 Then
            PnlCFG.Visible = True
            PnlNFG.Visible = False
        ElseIf CboResultAs.SelectedIndex = 1 Then
            PnlCFG.Visible = False
            PnlNFG.Visible = True
        Else
            PnlCFG.Visible = False
            PnlNFG.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Leaving the PO combo reloads the part list for the typed or chosen PO; a blank PO clears it.
    ''' </summary>
    Private Sub CboCustPoNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboCustPoNo.Leave
        If CboCustPoNo.Text.Trim = "" Then
            LuePartCode.Properties.DataSource = Nothing
        Else
            GenPartCodeLue(CboCustPoNo.Text.Trim)
        End If
    End Sub

    ''' <summary>
    ''' The price is blanked first so that a part with no matching PO item does not keep the
    ''' previous price.
    ''' </summary>
    Private Sub LuePartCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LuePartCode.Leave
        TbxPriceCFG.Text = ""
        LblPriceType.Text = "Price @"
        If LuePartCode.Text.Trim = "" Then Exit Sub

        ' No price is fetched when the lookup has no selected row and so no ITEM value.
        If LuePartCode.GetColumnValue("ITEM") IsNot Nothing Then
            LoadCustPoNoItemDetail(CboCustPoNo.Text.Trim, LuePartCode.GetColumnValue("ITEM").ToString)
        End If
    End Sub

    ''' <summary>
    ''' Recomputes coil weight from the new length, total weight as coil weight times quantity, and
    ''' OD from length, thickness and ID; weights keep 3 decimals and OD none.
    ''' </summary>
    Private Sub TbxLengthCFG_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxLengthCFG.EditValueChanged
        Dim CoilWt As Decimal = CalCoilWt(UCMaterialSize, Val(TbxLengthCFG.Text))
        TbxCoilWtCFG.Text = Math.Round(CoilWt, 3)
        TbxWtCFG.Text = Math.Round(CDec(CoilWt * Val(TbxQtyCFG.Text.Trim)), 3)

        TbxODCFG.Text = Math.Round(FinalOD(Val(TbxLengthCFG.Text.Trim), GetThick(UCMaterialSize), Val(TbxIDCFG.Text.Trim)), 0)
        RaiseEvent LengthChanged()
    End Sub

    ''' <summary>
    ''' Only total weight depends on quantity, so coil weight is recomputed here but not rewritten.
    ''' </summary>
    Private Sub TbxQtyCFG_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxQtyCFG.EditValueChanged
        Dim CoilWt As Decimal = CalCoilWt(UCMaterialSize, Val(TbxLengthCFG.Text))
        TbxWtCFG.Text = Math.Round(CDec(CoilWt * Val(TbxQtyCFG.Text.Trim)), 3)
        RaiseEvent LengthChanged()
    End Sub

    ''' <summary>
    ''' OD depends on ID, so it is recomputed and rounded to a whole number here; weights are
    ''' unaffected.
    ''' </summary>
    Private Sub TbxIDCFG_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxIDCFG.EditValueChanged
        TbxODCFG.Text = Math.Round(FinalOD(Val(TbxLengthCFG.Text.Trim), GetThick(UCMaterialSize), Val(TbxIDCFG.Text.Trim)), 0)
        RaiseEvent LengthChanged()
    End Sub

    ''' <summary>
    ''' Same calculation as the CFG length handler, applied to the NFG boxes.
    ''' </summary>
    Private Sub TbxLengthNFG_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxLengthNFG.EditValueChanged
        Dim CoilWt As Decimal = CalCoilWt(UCMaterialSize, Val(TbxLengthNFG.Text))
        TbxCoilWtNFG.Text = Math.Round(CoilWt, 3)
        TbxWtNFG.Text = Math.Round(CDec(CoilWt * Val(TbxQtyNFG.Text.Trim)), 3)

        TbxODNFG.Text = Math.Round(FinalOD(Val(TbxLengthNFG.Text.Trim), GetThick(UCMaterialSize), Val(TbxIDNFG.Text.Trim)), 0)

        RaiseEvent LengthChanged()
    End Sub

    ''' <summary>
    ''' Same as the CFG quantity handler: only total weight is rewritten.
    ''' </summary>
    Private Sub TbxQtyNFG_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxQtyNFG.EditValueChanged
        Dim CoilWt As Decimal = CalCoilWt(UCMaterialSize, Val(TbxLengthNFG.Text))
        TbxWtNFG.Text = Math.Round(CDec(CoilWt * Val(TbxQtyNFG.Text.Trim)), 3)
        RaiseEvent LengthChanged()
    End Sub

    ''' <summary>
    ''' Same as the CFG ID handler: only OD is rewritten.
    ''' </summary>
    Private Sub TbxIDNFG_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxIDNFG.EditValueChanged
        TbxODNFG.Text = Math.Round(FinalOD(Val(TbxLengthNFG.Text.Trim), GetThick(UCMaterialSize), Val(TbxIDNFG.Text.Trim)), 0)
        RaiseEvent LengthChanged()
    End Sub
End Class
