' A user control that records one cutting result for a piece of master material, as one of four
' kinds (CFG, NFG, TM, KFG). Each kind has its own panel of inputs, and all four panels sit on the
' same spot. InitControl or LoadData first stores the material context (connection, density, size
' string, use count, total length) in fields and fills the customer PO list; LoadData then
' restores a saved cut row. Editing a size, quantity, width or length passes through the
' EditValueChanged handlers: size sets gain pieces, and gain pieces set weight and used length.
' Recalculations raise GainWtChanged, and the read-only properties expose the active kind's
' values, or DBNull where a kind has none.
Imports System.Data.SqlClient

Public Class CutResultItem
    ''' <summary>
    ''' Shared by every query method. Each one opens it and closes it in Finally, so it must be
    ''' closed on entry, or Open throws and the error only shows in a message box.
    ''' </summary>
    Dim UCSqlconn As SqlConnection
    Dim UCCustCode As String = ""
    Dim UCSpec As String = ""
    ''' <summary>
    ''' Material size text in the form thickness X width X length, where the length part may be
    ''' COIL. GetThick, GetWidth and GetLength parse it, and the NFG/TM handlers reuse its thickness
    ''' part.
    ''' </summary>
    Dim UCMaterialSize As String
    ''' <summary>
    ''' Upper limit for the NFG and TM cut lengths, checked on Leave. InitControl sets it from
    ''' TotalL, while LoadData sets it from MatLength.
    ''' </summary>
    Dim UCMaterialLength As Decimal
    ''' <summary>
    ''' Multiplier between the quantity boxes and the gain-piece boxes: gain pieces = quantity ×
    ''' this value.
    ''' </summary>
    Dim UCMatUsePC As Integer
    ''' <summary>
    ''' Total material length. It is divided by the cut length to find how many pieces fit.
    ''' </summary>
    Dim UCTotalL As Decimal
    ''' <summary>
    ''' Density that CalPcWt uses to turn a size into the weight of one piece.
    ''' </summary>
    Dim UCMatDensity As Decimal

    ''' <summary>
    ''' Raised at the end of ChangeWt and after every result-kind change, so a parent can re-total
    ''' the weights.
    ''' </summary>
    Public Event GainWtChanged()

    ''' <summary>
    ''' Combo indexes 0–3 map to CFG, NFG, TM and KFG. Any other index, including the index 4 set by
    ''' ClearControl, reads as NONE. The setter shows the matching panel itself, while the
    ''' SelectedIndexChanged handler hides the others when the index actually changes. Unknown codes
    ''' select index 4.
    ''' </summary>
    Public Property ResultAs() As String
        Get
            If CboResultAs.SelectedIndex = 0 Then
                Return "CFG"
            ElseIf CboResultAs.SelectedIndex = 1 Then
                Return "NFG"
            ElseIf CboResultAs.SelectedIndex = 2 Then
                Return "TM"
            ElseIf CboResultAs.SelectedIndex = 3 Then
                Return "KFG"
            Else
                Return "NONE"
            End If
        End Get
        Set(ByVal value As String)
            If value = "CFG" Then
                CboResultAs.SelectedIndex = 0
                PnlCFG.Visible = True
            ElseIf value = "NFG" Then
                CboResultAs.SelectedIndex = 1
                PnlNFG.Visible = True
            ElseIf value = "TM" Then
                CboResultAs.SelectedIndex = 2
                PnlTM.Visible = True
            ElseIf value = "KFG" Then
                CboResultAs.SelectedIndex = 3
                PnlKFG.Visible = True
            Else
                CboResultAs.SelectedIndex = 4
            End If
        End Set
    End Property

    ''' <summary>
    ''' Only CFG carries a customer PO. Every other kind returns DBNull, so the value can go
    ''' straight into a nullable column.
    ''' </summary>
    Public ReadOnly Property CustPoNo() As Object
        Get
            If ResultAs = "CFG" Then
                Return CboCustPoNo.Text.Trim
            Else
                Return DBNull.Value
            End If
        End Get
    End Property

    ''' <summary>
    ''' CFG and KFG each have their own part-code lookup. NFG, TM and NONE return DBNull.
    ''' </summary>
    Public ReadOnly Property PartCode() As Object
        Get
            If ResultAs = "CFG" Then
                Return LuePartCode.Text.Trim
            ElseIf ResultAs = "KFG" Then
                Return LuePartCodeKFG.Text.Trim
            Else
                Return DBNull.Value
            End If
        End Get
    End Property

    ''' <summary>
    ''' The getter returns text only for TM. The setter writes the box whatever the kind is active,
    ''' and calls ToString on value, so value must not be Nothing.
    ''' </summary>
    Public Property TempMatNo() As Object
        Get
            If ResultAs = "TM" Then
                Return TbxTempMatNo.Text.Trim
            Else
                Return DBNull.Value
            End If
        End Get
        Set(ByVal value As Object)
            TbxTempMatNo.Text = value.ToString
        End Set
    End Property

    'Property for print label landscape
    Public ReadOnly Property CutLenght() As Object
        Get
            If ResultAs = "CFG" Then
                Return GetLength(TbxSizeCFG.Text.Trim)
            ElseIf ResultAs = "NFG" Then
                Return Val(TbxLengthNFG.Text.Trim)
            ElseIf ResultAs = "TM" Then
                Return Val(TbxLengthTM.Text.Trim)
            ElseIf ResultAs = "KFG" Then
                Return GetLength(TbxSizeKFG.Text.Trim)
            Else
                Return DBNull.Value
            End If
        End Get
    End Property

    ''' <summary>
    ''' Returns the raw trimmed size text of the active kind, as shown, with no parsing.
    ''' </summary>
    Public ReadOnly Property CutSize() As Object
        Get
            If ResultAs = "CFG" Then
                Return TbxSizeCFG.Text.Trim
            ElseIf ResultAs = "NFG" Then
                Return TbxSizeNFG.Text.Trim
            ElseIf ResultAs = "TM" Then
                Return TbxSizeTM.Text.Trim
            ElseIf ResultAs = "KFG" Then
                Return TbxSizeKFG.Text.Trim
            Else
                Return DBNull.Value
            End If
        End Get
    End Property

    ''' <summary>
    ''' First X-separated part of the active kind's size. Example: "1.2X1219X2438" gives 1.2, and an
    ''' empty size gives 0.
    ''' </summary>
    Public ReadOnly Property CutSizeT() As Object
        Get
            If ResultAs = "CFG" Then
                Return GetThick(TbxSizeCFG.Text.Trim)
            ElseIf ResultAs = "NFG" Then
                Return GetThick(TbxSizeNFG.Text.Trim)
            ElseIf ResultAs = "TM" Then
                Return GetThick(TbxSizeTM.Text.Trim)
            ElseIf ResultAs = "KFG" Then
                Return GetThick(TbxSizeKFG.Text.Trim)
            Else
                Return DBNull.Value
            End If
        End Get
    End Property

    ''' <summary>
    ''' Second X-separated part of the active kind's size. Example: "1.2X1219X2438" gives 1219; a
    ''' size with fewer than two parts gives 0.
    ''' </summary>
    Public ReadOnly Property CutSizeW() As Object
        Get
            If ResultAs = "CFG" Then
                Return GetWidth(TbxSizeCFG.Text.Trim)
            ElseIf ResultAs = "NFG" Then
                Return GetWidth(TbxSizeNFG.Text.Trim)
            ElseIf ResultAs = "TM" Then
                Return GetWidth(TbxSizeTM.Text.Trim)
            ElseIf ResultAs = "KFG" Then
                Return GetWidth(TbxSizeKFG.Text.Trim)
            Else
                Return DBNull.Value
            End If
        End Get
    End Property

    ''' <summary>
    ''' Third X-separated part of the active kind's size. ChangeGainPC and the size handlers use it
    ''' as a divisor, and ChangeUseL uses it as a multiplier. An empty, COIL or malformed size gives
    ''' 1 rather than 0, while NONE gives DBNull, which the callers' Val turns into 0.
    ''' </summary>
    Public ReadOnly Property CutSizeL() As Object
        Get
            If ResultAs = "CFG" Then
                Return GetLength(TbxSizeCFG.Text.Trim)
            ElseIf ResultAs = "NFG" Then
                Return GetLength(TbxSizeNFG.Text.Trim)
            ElseIf ResultAs = "TM" Then
                Return GetLength(TbxSizeTM.Text.Trim)
            ElseIf ResultAs = "KFG" Then
                Return GetLength(TbxSizeKFG.Text.Trim)
            Else
                Return DBNull.Value
            End If
        End Get
    End Property

    ''' <summary>
    ''' Quantity text of the active kind. For COIL material these boxes are hidden, but their text
    ''' is still returned.
    ''' </summary>
    Public ReadOnly Property QtyPcs() As Object
        Get
            If ResultAs = "CFG" Then
                Return TbxQtyPcsCFG.Text.Trim
            ElseIf ResultAs = "NFG" Then
                Return TbxQtyPcsNFG.Text.Trim
            ElseIf ResultAs = "TM" Then
                Return TbxQtyPcsTM.Text.Trim
            ElseIf ResultAs = "KFG" Then
                Return TbxQtyPcsKFG.Text.Trim
            Else
                Return DBNull.Value
            End If
        End Get
    End Property

    ''' <summary>
    ''' Gain pieces of the active kind, returned as trimmed text for the caller to convert.
    ''' </summary>
    Public ReadOnly Property GainPC() As Object
        Get
            If ResultAs = "CFG" Then
                Return TbxGainPcCFG.Text.Trim
            ElseIf ResultAs = "NFG" Then
                Return TbxGainPcNFG.Text.Trim
            ElseIf ResultAs = "TM" Then
                Return TbxGainPcTM.Text.Trim
            ElseIf ResultAs = "KFG" Then
                Return TbxGainPcKFG.Text.Trim
            Else
                Return DBNull.Value
            End If
        End Get
    End Property

    ''' <summary>
    ''' Gain weight of the active kind, as computed by ChangeWt or the gain-piece handlers, or as
    ''' restored by LoadData.
    ''' </summary>
    Public ReadOnly Property GainWt() As Object
        Get
            If ResultAs = "CFG" Then
                Return TbxGainWtCFG.Text.Trim
            ElseIf ResultAs = "NFG" Then
                Return TbxGainWtNFG.Text.Trim
            ElseIf ResultAs = "TM" Then
                Return TbxGainWtTM.Text.Trim
            ElseIf ResultAs = "KFG" Then
                Return TbxGainWtKFG.Text.Trim
            Else
                Return DBNull.Value
            End If
        End Get
    End Property

    ''' <summary>
    ''' Used length of the active kind, as set by ChangeUseL or restored by LoadData.
    ''' </summary>
    Public ReadOnly Property UseL() As Object
        Get
            If ResultAs = "CFG" Then
                Return TbxUseLCFG.Text.Trim
            ElseIf ResultAs = "NFG" Then
                Return TbxUseLNFG.Text.Trim
            ElseIf ResultAs = "TM" Then
                Return TbxUseLTM.Text.Trim
            ElseIf ResultAs = "KFG" Then
                Return TbxUseLKFG.Text.Trim
            Else
                Return DBNull.Value
            End If
        End Get
    End Property

    ''' <summary>
    ''' Only CFG has its own delivery boxes. For NFG, TM and KFG the gain-piece box is returned as
    ''' the delivery count.
    ''' </summary>
    Public ReadOnly Property DeliveryPC() As Object
        Get
            If ResultAs = "CFG" Then
                Return TbxDeliPcCFG.Text.Trim
            ElseIf ResultAs = "NFG" Then
                Return TbxGainPcNFG.Text.Trim
            ElseIf ResultAs = "TM" Then
                Return TbxGainPcTM.Text.Trim
            ElseIf ResultAs = "KFG" Then
                Return TbxGainPcKFG.Text.Trim
            Else
                Return DBNull.Value
            End If
        End Get
    End Property

    ''' <summary>
    ''' CFG returns its delivery weight box. NFG, TM and KFG return their gain weight box.
    ''' </summary>
    Public ReadOnly Property DeliveryWt() As Object
        Get
            If ResultAs = "CFG" Then
                Return TbxDeliWtCFG.Text.Trim
            ElseIf ResultAs = "NFG" Then
                Return TbxGainWtNFG.Text.Trim
            ElseIf ResultAs = "TM" Then
                Return TbxGainWtTM.Text.Trim
            ElseIf ResultAs = "KFG" Then
                Return TbxGainWtKFG.Text.Trim
            Else
                Return DBNull.Value
            End If
        End Get
    End Property

    ''' <summary>
    ''' The getter maps the label text back to a code. Any label other than the KGS or PCS texts,
    ''' including the bare "Price @", reads as LOT. LoadCustPoNoItemDetail builds the label as
    ''' "Price @ " plus the stored type, so KGS and PCS round-trip.
    ''' </summary>
    Public Property PriceType() As Object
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
                Return DBNull.Value
            End If
        End Get
        Set(ByVal value As Object)
            ' DBNull leaves the label as it is. An empty string, which is what a DBNull column
            ' gives after ToString in LoadData, falls to the last branch and resets the label.
            If value Is DBNull.Value Then Exit Property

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

    ''' <summary>
    ''' Only CFG has a price. The text is returned as typed or loaded, without conversion.
    ''' </summary>
    Public ReadOnly Property Price() As Object
        Get
            If ResultAs = "CFG" Then
                Return TbxPriceCFG.Text.Trim
            Else
                Return DBNull.Value
            End If
        End Get
    End Property

    ''' <summary>
    ''' Call this before the control is used. The fields must be set first because InitFilter,
    ''' GenPartCodeLueKFG and the size handlers read them. Here both the length limit and the total
    ''' length take TotalL.
    ''' </summary>
    Public Sub InitControl(ByVal SqlConn As SqlConnection, ByVal CustCode As String, ByVal Spec As String, _
                            ByVal MatDensity As Decimal, ByVal Size As String, ByVal UsePC As Integer, ByVal TotalL As Decimal)
        UCSqlconn = SqlConn
        UCCustCode = CustCode
        UCSpec = Spec
        UCMatDensity = MatDensity
        UCMaterialSize = Size
        UCMaterialLength = TotalL
        UCMatUsePC = UsePC
        UCTotalL = TotalL

        InitFilter(CustCode, Spec)

        'Gen Part Code Lookup Edit
        GenPartCodeLueKFG()

        ' All panels share CFG's position, so only visibility decides which one shows.
        PnlNFG.Location = PnlCFG.Location
        PnlTM.Location = PnlCFG.Location
        PnlKFG.Location = PnlCFG.Location

        ' ClearControl blanks the width boxes, so the default widths from the material size must
        ' be written after it. Writing a width fires its handler, which composes a size with an
        ' empty length part.
        Call ClearControl()
        TbxWidthNFG.Text = GetWidth(UCMaterialSize).ToString
        TbxWidthTM.Text = GetWidth(UCMaterialSize).ToString

        ' For COIL material the NFG/TM widths are fixed to the material width, and the piece
        ' quantities are hidden on every panel.
        If GlobalFunction.GetLength(UCMaterialSize) = "COIL" Then
            TbxWidthNFG.Enabled = False
            TbxWidthTM.Enabled = False

            LblQtyPcCFG.Visible = False
            LblQtyPcKFG.Visible = False
            LblQtyPcNFG.Visible = False
            LblQtyPcTM.Visible = False

            TbxQtyPcsCFG.Visible = False
            TbxQtyPcsKFG.Visible = False
            TbxQtyPcsNFG.Visible = False
            TbxQtyPcsTM.Visible = False
        Else
            TbxWidthNFG.Enabled = True
            TbxWidthTM.Enabled = True

            LblQtyPcCFG.Visible = True
            LblQtyPcKFG.Visible = True
            LblQtyPcNFG.Visible = True
            LblQtyPcTM.Visible = True

            TbxQtyPcsCFG.Visible = True
            TbxQtyPcsKFG.Visible = True
            TbxQtyPcsNFG.Visible = True
            TbxQtyPcsTM.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Used length is gain pieces × CutSizeL, rounded to 2 places. Example: 8 pieces × 2438 gives
    ''' 19504. CutSizeL follows only the active kind, and under NONE it is DBNull, which Val turns
    ''' into 0. Weights are refreshed afterwards through ChangeWt.
    ''' </summary>
    Public Sub ChangeUseL()
        TbxUseLCFG.EditValue = Math.Round(CDec(Val(TbxGainPcCFG.Text.Trim) * Val(CutSizeL.ToString)), 2)
        TbxUseLKFG.EditValue = Math.Round(CDec(Val(TbxGainPcKFG.Text.Trim) * Val(CutSizeL.ToString)), 2)
        TbxUseLNFG.EditValue = Math.Round(CDec(Val(TbxGainPcNFG.Text.Trim) * Val(CutSizeL.ToString)), 2)
        TbxUseLTM.EditValue = Math.Round(CDec(Val(TbxGainPcTM.Text.Trim) * Val(CutSizeL.ToString)), 2)
        ChangeWt()
    End Sub

    ''' <summary>
    ''' Pieces are floor(total length / cut length) × use count. Example: 10000 / 2438 = 4.10,
    ''' floored to 4, × 2 gives 8. The use count is stored even when the method exits early.
    ''' </summary>
    Public Sub ChangeGainPC(ByVal UsePC As Integer)
        UCMatUsePC = UsePC
        If Val(CutSizeL.ToString) = 0 Then Exit Sub 'no need for calculate kalu dh tula XC
        ' Writing each gain box fires its handler, which recomputes that kind's weight and used
        ' length before ChangeWt runs again below.
        TbxGainPcCFG.EditValue = Math.Floor(CDec(UCTotalL / Val(CutSizeL.ToString))) * UCMatUsePC
        TbxGainPcKFG.EditValue = Math.Floor(CDec(UCTotalL / Val(CutSizeL.ToString))) * UCMatUsePC
        TbxGainPcNFG.EditValue = Math.Floor(CDec(UCTotalL / Val(CutSizeL.ToString))) * UCMatUsePC
        TbxGainPcTM.EditValue = Math.Floor(CDec(UCTotalL / Val(CutSizeL.ToString))) * UCMatUsePC
        TbxDeliPcCFG.EditValue = TbxGainPcCFG.EditValue
        ChangeWt()
    End Sub

    ''' <summary>
    ''' Each weight is the one-piece weight of that kind's size × its pieces, rounded to 3 places.
    ''' Every kind's boxes are refreshed, not just the active one's. The event is raised last so a
    ''' listener reads the updated values.
    ''' </summary>
    Public Sub ChangeWt()
        TbxGainWtCFG.EditValue = Math.Round(CDec(CalPcWt(TbxSizeCFG.Text.Trim) * Val(TbxGainPcCFG.EditValue)), 3)
        TbxGainWtKFG.EditValue = Math.Round(CDec(CalPcWt(TbxSizeKFG.Text.Trim) * Val(TbxGainPcKFG.EditValue)), 3)
        TbxGainWtNFG.EditValue = Math.Round(CDec(CalPcWt(TbxSizeNFG.Text.Trim) * Val(TbxGainPcNFG.EditValue)), 3)
        TbxGainWtTM.EditValue = Math.Round(CDec(CalPcWt(TbxSizeTM.Text.Trim) * Val(TbxGainPcTM.EditValue)), 3)
        TbxDeliWtCFG.EditValue = Math.Round(CDec(CalPcWt(TbxSizeCFG.Text.Trim) * Val(TbxDeliPcCFG.EditValue)), 3)
        RaiseEvent GainWtChanged()
    End Sub

    ''' <summary>
    ''' Fills the PO combo with the customer's open POs that have at least one item of the given
    ''' spec. The list is cleared only after the query has run, so on a failure the old entries stay
    ''' and the message is shown.
    ''' </summary>
    Public Sub InitFilter(ByVal CustCode As String, ByVal Spec As String)
        Try
            UCSqlconn.Open()
            Dim Sql As SqlCommand = UCSqlconn.CreateCommand
            ' Only the customer's POs with neither a cancel nor a close flag and at least one item
            ' of this spec are listed. DISTINCT stops a PO with several matching items from being listed once
            ' per item.
            Sql.CommandText = " select distinct CP.CUST_PO_NO " & _
                                " from CS_CUST_PO CP, CS_CUST_PO_ITEM CPI " & _
                                " where CP.CANCEL_FLAG is null" & _
                                " and CP.CLOSE_FLAG is null" & _
                                "    and CPI.CUST_PO_NO = CP.CUST_PO_NO" & _
                                "    and CPI.MAT_SPEC = @MAT_SPEC " & _
                                "    and CP.CUST_CODE = @CUST_CODE "
            Sql.Parameters.AddWithValue("@MAT_SPEC", Spec)
            Sql.Parameters.AddWithValue("@CUST_CODE", CustCode)

            Dim Dr As SqlDataReader
            Dr = Sql.ExecuteReader

            CboCustPoNo.Properties.Items.Clear()
            Do While Dr.Read
                CboCustPoNo.Properties.Items.Add(Dr("CUST_PO_NO").ToString)
            Loop

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            UCSqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Restores one saved cut result. The material context is reset first, then the controls are
    ''' cleared, then the saved row is located and written back. Text is written through the boxes,
    ''' so their change handlers fire; saved values are written after the size and quantity boxes so
    ''' the stored figures overwrite what those handlers compute.
    ''' </summary>
    Public Sub LoadData(ByVal Item As Integer, ByVal OrderRowData As DataRow, ByVal CutItemTable As DataTable, _
                        ByVal CustCode As String, ByVal MatDensity As Decimal, ByVal MatSpec As String, ByVal MatSize As String, _
                        ByVal MatLength As Integer, ByVal UsePc As Integer, ByVal TotalL As Decimal)

        UCCustCode = OrderRowData("CUST_CODE").ToString
        UCCustCode = CustCode
        UCSpec = MatSpec
        UCMatDensity = MatDensity
        UCMaterialSize = MatSize
        ' Unlike InitControl, the length limit here comes from MatLength, not from TotalL.
        UCMaterialLength = MatLength
        UCMatUsePC = UsePc
        UCTotalL = TotalL

        Call ClearControl()
        TbxWidthNFG.Text = GetWidth(UCMaterialSize).ToString
        TbxWidthTM.Text = GetWidth(UCMaterialSize).ToString

        If GlobalFunction.GetLength(UCMaterialSize) = "COIL" Then
            TbxWidthNFG.Enabled = False
            TbxWidthTM.Enabled = False

            LblQtyPcCFG.Visible = False
            LblQtyPcKFG.Visible = False
            LblQtyPcNFG.Visible = False
            LblQtyPcTM.Visible = False

            TbxQtyPcsCFG.Visible = False
            TbxQtyPcsKFG.Visible = False
            TbxQtyPcsNFG.Visible = False
            TbxQtyPcsTM.Visible = False
        Else
            TbxWidthNFG.Enabled = True
            TbxWidthTM.Enabled = True

            LblQtyPcCFG.Visible = True
            LblQtyPcKFG.Visible = True
            LblQtyPcNFG.Visible = True
            LblQtyPcTM.Visible = True

            TbxQtyPcsCFG.Visible = True
            TbxQtyPcsKFG.Visible = True
            TbxQtyPcsNFG.Visible = True
            TbxQtyPcsTM.Visible = True
        End If

        'Find Cut Item
        Dim CutItemRow As DataRow = CutItemTable.Rows.Find( _
                                            New Object() {OrderRowData("ORDER_SHEET_NO"), _
                                                         OrderRowData("JOB_NO"), _
                                                         Item})

        'Init Control level 1 Filter
        InitFilter(UCCustCode, UCSpec)

        ' With no saved row the control stays cleared with kind NONE, but the PO list has already
        ' been filled above.
        If CutItemRow Is Nothing Then Exit Sub

        ' Changing the combo index fires the SelectedIndexChanged handler, which shows the
        ' matching panel and raises GainWtChanged.
        ResultAs = CutItemRow("RESULT_TYPE").ToString

        If ResultAs = "CFG" Then
            ' The part-code lookup must be filled from this PO before the part code text is set,
            ' so the lookup can match it.
            CboCustPoNo.Text = CutItemRow("CUST_PO_NO").ToString
            'Cust Po No control as Level 2
            GenPartCodeLue(CboCustPoNo.Text.Trim)
            'Part Code
            LuePartCode.Text = CutItemRow("PART_CODE").ToString
            'Size
            TbxSizeCFG.Text = CutItemRow("SIZE").ToString
            ' Quantity is derived back from the gain pieces: GAIN_PC 8 with use count 2 gives 4.
            TbxQtyPcsCFG.Text = (Val(CutItemRow("GAIN_PC").ToString) / UCMatUsePC).ToString
            ' Setting the gain pieces fires its handler, which overwrites delivery pieces and
            ' weights. The saved gain, delivery and used-length values that follow are restored
            ' after it so they win.
            TbxGainPcCFG.Text = CutItemRow("GAIN_PC").ToString
            TbxGainWtCFG.Text = CutItemRow("GAIN_WT").ToString
            TbxUseLCFG.Text = CutItemRow("USE_L").ToString
            TbxDeliPcCFG.Text = CutItemRow("DELI_PC").ToString
            TbxDeliWtCFG.Text = CutItemRow("DELI_WT").ToString
            TbxPriceCFG.Text = CutItemRow("UNIT_PRICE").ToString
            PriceType = CutItemRow("UNIT_PRICE_TYPE").ToString

            PnlCFG.Visible = True

        ElseIf ResultAs = "NFG" Then
            ' The saved size overrides the material width that was written earlier in this method.
            TbxWidthNFG.Text = GetWidth(CutItemRow("SIZE").ToString).ToString
            TbxLengthNFG.Text = CutItemRow("CUT_LENGTH").ToString
            ' The length handler above composes the size from material thickness, width and
            ' length. The saved size is written after it so the stored text is what remains.
            TbxSizeNFG.Text = CutItemRow("SIZE").ToString
            TbxQtyPcsNFG.Text = (Val(CutItemRow("GAIN_PC").ToString) / UCMatUsePC).ToString
            TbxGainPcNFG.Text = CutItemRow("GAIN_PC").ToString
            TbxGainWtNFG.Text = CutItemRow("GAIN_WT").ToString
            TbxUseLNFG.Text = CutItemRow("USE_L").ToString

            PnlNFG.Visible = True

        ElseIf ResultAs = "TM" Then
            ' Same restore order as NFG, plus the temp material number, which only TM uses.
            TbxTempMatNo.Text = CutItemRow("TEMP_MAT_NO").ToString
            TbxWidthTM.Text = GetWidth(CutItemRow("SIZE").ToString).ToString
            TbxLengthTM.Text = CutItemRow("CUT_LENGTH").ToString
            TbxSizeTM.Text = CutItemRow("SIZE").ToString
            TbxQtyPcsTM.Text = (Val(CutItemRow("GAIN_PC").ToString) / UCMatUsePC).ToString
            TbxGainPcTM.Text = CutItemRow("GAIN_PC").ToString
            TbxGainWtTM.Text = CutItemRow("GAIN_WT").ToString
            TbxUseLTM.Text = CutItemRow("USE_L").ToString

            PnlTM.Visible = True

        ElseIf ResultAs = "KFG" Then
            'Gen Part Code Lookup Edit
            GenPartCodeLueKFG()
            'Part Code
            LuePartCodeKFG.Text = CutItemRow("PART_CODE").ToString
            'Size
            TbxSizeKFG.Text = CutItemRow("SIZE").ToString
            TbxQtyPcsKFG.Text = (Val(CutItemRow("GAIN_PC").ToString) / UCMatUsePC).ToString
            TbxGainPcKFG.Text = CutItemRow("GAIN_PC").ToString
            TbxGainWtKFG.Text = CutItemRow("GAIN_WT").ToString
            TbxUseLKFG.Text = CutItemRow("USE_L").ToString

            PnlKFG.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Index 4 reads as NONE. When the index changes, the SelectedIndexChanged handler hides all
    ''' four panels. With kind NONE, CutSizeL is 0, so the size handlers fired by the blanking below
    ''' exit without recalculating.
    ''' </summary>
    Public Sub ClearControl()
        CboResultAs.SelectedIndex = 4

        PnlCFG.Visible = False
        PnlNFG.Visible = False
        PnlTM.Visible = False

        CboCustPoNo.Text = ""
        LuePartCode.Text = ""
        LuePartCode.Properties.DataSource = Nothing
        TbxSizeCFG.Text = ""
        TbxGainWtCFG.Text = ""
        TbxQtyPcsCFG.Text = ""
        TbxGainPcCFG.Text = ""
        TbxUseLCFG.Text = ""
        TbxDeliPcCFG.Text = ""
        TbxDeliWtCFG.Text = ""
        LblPriceType.Text = "Price @"
        TbxPriceCFG.Text = ""

        TbxWidthNFG.Text = ""
        TbxLengthNFG.Text = ""
        TbxSizeNFG.Text = ""
        TbxQtyPcsNFG.Text = ""
        TbxGainPcNFG.Text = ""
        TbxGainWtNFG.Text = ""
        TbxUseLNFG.Text = ""

        TbxTempMatNo.Text = ""
        TbxWidthTM.Text = ""
        TbxLengthTM.Text = ""
        TbxSizeTM.Text = ""
        TbxQtyPcsTM.Text = ""
        TbxGainPcTM.Text = ""
        TbxGainWtTM.Text = ""
        TbxUseLTM.Text = ""

        LuePartCodeKFG.Text = ""
        LuePartCodeKFG.Properties.DataSource = Nothing
        TbxSizeKFG.Text = ""
        TbxGainWtKFG.Text = ""
        TbxQtyPcsKFG.Text = ""
        TbxGainPcKFG.Text = ""
        TbxUseLKFG.Text = ""
    End Sub

    ''' <summary>
    ''' One-piece weight is thickness × width × length × density / 1,000,000. Example: 1.2 × 1219 ×
    ''' 2438 = 3,566,306.4; × density 7.85 / 1,000,000 gives about 27.996. A COIL length counts as
    ''' 1, and an empty size gives 0 because its thickness is 0.
    ''' </summary>
    Private Function CalPcWt(ByVal Size As String) As Decimal
        'Get pc weigth from size and density
        Dim PCs As Decimal = GetThick(Size) * GetWidth(Size) * GetLength(Size)
        Return UCMatDensity * PCs / 1000000
    End Function

    ''' <summary>
    ''' Upper-casing lets a lower-case x act as the separator. Val reads the leading number of the
    ''' first part and yields 0 for non-numeric text.
    ''' </summary>
    Public Function GetThick(ByVal Size As String) As Decimal
        If Size.Trim = "" Then Return 0

        Try
            Dim s() As String = Size.ToUpper.Split("X")
            Return Val(s(0))
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' The second part is read with Val. A size with no second part raises an index error, which is
    ''' caught and returns 0.
    ''' </summary>
    Public Function GetWidth(ByVal Size As String) As Decimal
        If Size.Trim = "" Then Return 0

        Try
            Dim s() As String = Size.ToUpper.Split("X")
            Return Val(s(1))
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Empty, COIL, missing or non-numeric length parts give 1 instead of 0. Only the third part is
    ''' read; any further parts are ignored.
    ''' </summary>
    Public Function GetLength(ByVal Size As String) As Decimal
        If Size.Trim = "" Then Return 1

        Try
            Dim s() As String = Size.ToUpper.Split("X")
            ' COIL material has no fixed length, so 1 is used, which keeps weight and piece
            ' calculations finite.
            If s(2) = "COIL" Then s(2) = 1
            Return s(2)
        Catch ex As Exception
            Return 1
        End Try
    End Function

    ''' <summary>
    ''' Looks up the price and price type of the chosen PO line. The label text built here is what
    ''' the PriceType getter parses back. With no matching line the price is cleared.
    ''' </summary>
    Private Sub LoadCustPoNoItemDetail(ByVal CustPoNo As String, ByVal Item As String)
        Try
            UCSqlconn.Open()
            Dim Sql As SqlCommand = UCSqlconn.CreateCommand
            Sql.CommandText = "select UNIT_PRICE, UNIT_PRICE_TYPE from CS_CUST_PO_ITEM where CUST_PO_NO = @CUST_PO_NO and ITEM = @ITEM"
            Sql.Parameters.AddWithValue("@CUST_PO_NO", CustPoNo)
            Sql.Parameters.AddWithValue("@ITEM", Item)

            Dim Dr As SqlDataReader
            Dr = Sql.ExecuteReader

            If Dr.Read Then
                TbxPriceCFG.Text = Dr("UNIT_PRICE").ToString
                LblPriceType.Text = "Price @ " & Dr("UNIT_PRICE_TYPE").ToString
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
    ''' Loads the last size of a part code that has no cancel flag. Writing it fires
    ''' TbxSizeCFG_EditValueChanged, which recomputes the CFG gain pieces.
    ''' </summary>
    Private Sub LoadPartCodeSize(ByVal PartCode As String)
        Try
            UCSqlconn.Open()
            Dim Sql As SqlCommand = UCSqlconn.CreateCommand
            Sql.CommandText = "select LAST_SIZE from CS_PART_CODE where PART_CODE = @PART_CODE and CANCEL_FLAG is NULL"
            Sql.Parameters.AddWithValue("@PART_CODE", PartCode)

            Dim Dr As SqlDataReader
            Dr = Sql.ExecuteReader

            If Dr.Read Then
                TbxSizeCFG.Text = Dr("LAST_SIZE").ToString
            Else
                TbxSizeCFG.Text = ""
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            UCSqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Same lookup as LoadPartCodeSize, but it fills the KFG size box and so triggers the KFG
    ''' recalculation.
    ''' </summary>
    Private Sub LoadPartCodeSizeKFG(ByVal PartCode As String)
        Try
            UCSqlconn.Open()
            Dim Sql As SqlCommand = UCSqlconn.CreateCommand
            Sql.CommandText = "select LAST_SIZE from CS_PART_CODE where PART_CODE = @PART_CODE and CANCEL_FLAG is NULL"
            Sql.Parameters.AddWithValue("@PART_CODE", PartCode)

            Dim Dr As SqlDataReader
            Dr = Sql.ExecuteReader

            If Dr.Read Then
                TbxSizeKFG.Text = Dr("LAST_SIZE").ToString
            Else
                TbxSizeKFG.Text = ""
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            UCSqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Lists this PO's lines of the control's spec, joined to their part-code records. The ITEM
    ''' column is what LuePartCode_Leave passes on to fetch the price. Fill opens and closes a
    ''' closed connection itself.
    ''' </summary>
    Private Sub GenPartCodeLue(ByVal CustPONo As String)
        Try
            Dim Da As New SqlDataAdapter
            Da.SelectCommand = UCSqlconn.CreateCommand
            Da.SelectCommand.CommandText = " select CS.ITEM, CS.PART_CODE, CS.MAT_SPEC, CS.SIZE, P.LAST_ID, P.PART_NO, P.SPOOL " & _
                                            " from CS_CUST_PO_ITEM CS, CS_PART_CODE P " & _
                                            " WHERE(CS.PART_CODE = P.PART_CODE) " & _
                                            " AND CUST_PO_NO = @CUST_PO_NO " & _
                                            " AND MAT_SPEC = @MAT_SPEC "
            Da.SelectCommand.Parameters.AddWithValue("@CUST_PO_NO", CustPONo)
            Da.SelectCommand.Parameters.AddWithValue("@MAT_SPEC", UCSpec)

            Dim TB As New DataTable
            Da.Fill(TB)

            LuePartCode.Properties.DataSource = TB
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            UCSqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Lists part codes without a cancel flag, of the same spec and the same thickness as the
    ''' material, excluding sizes containing XC. Both thickness sides are converted to DECIMAL(18,
    ''' 3), so "1.2" and "1.200" match. Does nothing until a material size is known.
    ''' </summary>
    Private Sub GenPartCodeLueKFG()
        If UCMaterialSize = "" Then Exit Sub


        Try
            Dim Da As New SqlDataAdapter

            Dim s() As String = UCMaterialSize.Split("X")

            Da.SelectCommand = UCSqlconn.CreateCommand
            Da.SelectCommand.CommandText = " select P.PART_CODE, M.MAT_SPEC, P.LAST_SIZE SIZE, P.LAST_ID, P.PART_NO, P.SPOOL " & _
                                        " from CS_PART_CODE P, CS_MATERIAL M " & _
                                        " WHERE P.MAT_CODE = M.MAT_CODE " & _
                                        " AND P.LAST_SIZE NOT LIKE '%XC%' " & _
                                        " AND P.CANCEL_FLAG IS NULL " & _
                                        " AND M.MAT_SPEC = @MAT_SPEC " & _
                                        " AND CONVERT(DECIMAL(18, 3), M.MAT_THICK) = CONVERT(DECIMAL(18, 3), @THICK) "
            Da.SelectCommand.Parameters.AddWithValue("@MAT_SPEC", UCSpec)
            Da.SelectCommand.Parameters.AddWithValue("@THICK", s(0))

            Dim TB As New DataTable
            Da.Fill(TB)

            LuePartCodeKFG.Properties.DataSource = TB
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            UCSqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Shows exactly one panel for indexes 0–3 and none otherwise. KFG refills its lookup on each
    ''' selection. GainWtChanged is raised because the weight properties now read a different kind's
    ''' boxes.
    ''' </summary>
    Private Sub CboResultAs_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboResultAs.SelectedIndexChanged
        If CboResultAs.SelectedIndex = 0 Then
            PnlCFG.Visible = True
            PnlNFG.Visible = False
            PnlTM.Visible = False
            PnlKFG.Visible = False
        ElseIf CboResultAs.SelectedIndex = 1 Then
            PnlCFG.Visible = False
            PnlNFG.Visible = True
            PnlTM.Visible = False
            PnlKFG.Visible = False
        ElseIf CboResultAs.SelectedIndex = 2 Then
            PnlCFG.Visible = False
            PnlNFG.Visible = False
            PnlTM.Visible = True
            PnlKFG.Visible = False
        ElseIf CboResultAs.SelectedIndex = 3 Then
            PnlCFG.Visible = False
            PnlNFG.Visible = False
            PnlTM.Visible = False
            PnlKFG.Visible = True
            GenPartCodeLueKFG()
        Else
            PnlCFG.Visible = False
            PnlNFG.Visible = False
            PnlTM.Visible = False
            PnlKFG.Visible = False
        End If
        RaiseEvent GainWtChanged()
    End Sub

    ''' <summary>
    ''' The part-code lookup depends on the PO, so leaving the PO box refills it, or empties it when
    ''' no PO is entered.
    ''' </summary>
    Private Sub CboCustPoNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboCustPoNo.Leave
        If CboCustPoNo.Text.Trim = "" Then
            TbxSizeCFG.Text = ""
            LuePartCode.Properties.DataSource = Nothing
        Else
            GenPartCodeLue(CboCustPoNo.Text.Trim)
        End If
    End Sub

    ''' <summary>
    ''' Size, pieces and price are reset first, so a cleared or changed part code leaves no stale
    ''' figures. The size is loaded before the price; GetColumnValue gives Nothing when the typed
    ''' text matches no lookup row, and then no price is fetched.
    ''' </summary>
    Private Sub LuePartCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LuePartCode.Leave
        TbxSizeCFG.Text = ""
        TbxGainPcCFG.EditValue = 0
        TbxDeliPcCFG.EditValue = 0
        TbxPriceCFG.Text = ""
        LblPriceType.Text = "Price @"
        If LuePartCode.Text.Trim = "" Then
            Exit Sub
        Else
            'Get Size from Part Code
            LoadPartCodeSize(LuePartCode.Text.Trim)
            'Get Unit Price & Unit Price Type
            If LuePartCode.GetColumnValue("ITEM") IsNot Nothing Then
                LoadCustPoNoItemDetail(CboCustPoNo.Text.Trim, LuePartCode.GetColumnValue("ITEM").ToString)
            End If
        End If
    End Sub

    ''' <summary>
    ''' KFG has no price, so only the size is reset and reloaded. Its size handler then recomputes
    ''' the gain pieces.
    ''' </summary>
    Private Sub LuePartCodeKFG_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LuePartCodeKFG.Leave
        TbxSizeKFG.Text = ""
        TbxGainPcKFG.EditValue = 0
        If LuePartCodeKFG.Text.Trim = "" Then
            Exit Sub
        Else
            'Get Size from Part Code
            LoadPartCodeSizeKFG(LuePartCodeKFG.Text.Trim)
        End If
    End Sub

    ''' <summary>
    ''' Delivery pieces are kept between 0 and the gain pieces. Example: gain 8, typed 10, becomes
    ''' 8. Setting EditValue here re-enters this handler once, and the second pass finds the value
    ''' in range and only recomputes the weight.
    ''' </summary>
    Private Sub TbxDeliPcCFG_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxDeliPcCFG.EditValueChanged
        If TbxDeliPcCFG.Text.Trim = "" Or Val(TbxDeliPcCFG.EditValue) = 0 Then
            TbxDeliPcCFG.EditValue = 0
            TbxDeliWtCFG.EditValue = 0
        Else
            If Val(TbxDeliPcCFG.Text) > Val(TbxGainPcCFG.Text) Then
                TbxDeliPcCFG.EditValue = TbxGainPcCFG.EditValue
            End If
            TbxDeliWtCFG.EditValue = Math.Round(CDec(CalPcWt(TbxSizeCFG.Text.Trim) * Val(TbxDeliPcCFG.EditValue)), 3)
        End If
    End Sub

    ''' <summary>
    ''' CutSizeL reads the size box of the selected kind, so these handlers act only when their own
    ''' kind is active; under NONE it is 0 and they exit. Example: total length 10000, size length
    ''' 2438 and use count 2 give 8 pieces.
    ''' </summary>
    Private Sub TbxSizeCFG_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxSizeCFG.EditValueChanged
        If Val(CutSizeL.ToString) = 0 Then Exit Sub
        TbxGainPcCFG.EditValue = Math.Floor(CDec(UCTotalL / Val(CutSizeL.ToString))) * UCMatUsePC
    End Sub

    Private Sub TbxSizeKFG_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxSizeKFG.EditValueChanged
        If Val(CutSizeL.ToString) = 0 Then Exit Sub
        TbxGainPcKFG.EditValue = Math.Floor(CDec(UCTotalL / Val(CutSizeL.ToString))) * UCMatUsePC
    End Sub

    Private Sub TbxSizeNFG_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxSizeNFG.EditValueChanged
        If Val(CutSizeL.ToString) = 0 Then Exit Sub
        TbxGainPcNFG.EditValue = Math.Floor(CDec(UCTotalL / Val(CutSizeL.ToString))) * UCMatUsePC
    End Sub

    Private Sub TbxSizeTM_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxSizeTM.EditValueChanged
        If Val(CutSizeL.ToString) = 0 Then Exit Sub
        TbxGainPcTM.EditValue = Math.Floor(CDec(UCTotalL / Val(CutSizeL.ToString))) * UCMatUsePC
    End Sub

    ''' <summary>
    ''' Clearing the length also clears the NFG size, pieces and weight. Otherwise the size is
    ''' rebuilt from the material's thickness text, taken as written, plus the width and length
    ''' boxes, and the weights are refreshed.
    ''' </summary>
    Private Sub TbxLengthNFG_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxLengthNFG.EditValueChanged
        If TbxLengthNFG.Text.Trim = "" Then
            TbxSizeNFG.Text = ""
            TbxGainPcNFG.EditValue = Nothing
            TbxGainWtNFG.EditValue = Nothing
            Exit Sub
        End If
        If UCMaterialSize.Trim = "" Then Exit Sub
        Try
            Dim s() As String = UCMaterialSize.Split("X")

            If GetThick(UCMaterialSize) = Math.Round(GetThick(UCMaterialSize)) Then
                TbxSizeNFG.Text = s(0) & "X" & TbxWidthNFG.Text.Trim & "X" & TbxLengthNFG.Text.Trim
            Else
                TbxSizeNFG.Text = s(0) & "X" & TbxWidthNFG.Text.Trim & "X" & TbxLengthNFG.Text.Trim
            End If

            ChangeWt()

        Catch ex As Exception
            TbxSizeNFG.Text = ""
            TbxGainWtNFG.EditValue = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Caps the cut length at the material length. Example: limit 2438 and 3000 typed; the box is
    ''' reset to 2438 and focus returns to it.
    ''' </summary>
    Private Sub TbxLengthNFG_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxLengthNFG.Leave
        If Val(TbxLengthNFG.EditValue) > UCMaterialLength Then
            MsgBox("Cutted Sheet Length must Not More than Master Material Length.")
            TbxLengthNFG.Text = UCMaterialLength
            TbxLengthNFG.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Same rebuild as the NFG length handler, with the thickness taken as written in the material
    ''' size.
    ''' </summary>
    Private Sub TbxLengthTM_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxLengthTM.EditValueChanged
        If TbxLengthTM.Text.Trim = "" Then
            TbxSizeTM.Text = ""
            TbxGainPcTM.EditValue = Nothing
            TbxGainWtTM.EditValue = Nothing
            Exit Sub
        End If
        If UCMaterialSize.Trim = "" Then Exit Sub
        Try
            Dim s() As String = UCMaterialSize.Split("X")

            TbxSizeTM.Text = s(0) & "X" & TbxWidthTM.Text.Trim & "X" & TbxLengthTM.Text.Trim

            ChangeWt()

        Catch ex As Exception
            TbxSizeTM.Text = ""
            TbxGainWtTM.EditValue = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Same cap as the NFG length: a length over the limit is reset to the limit and refocused.
    ''' </summary>
    Private Sub TbxLengthTM_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxLengthTM.Leave
        If Val(TbxLengthTM.EditValue) > UCMaterialLength Then
            MsgBox("Cutted Sheet Length must Not More than Master Material Length.")
            TbxLengthTM.Text = UCMaterialLength
            TbxLengthTM.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Copying the gain to delivery fires the delivery handler, which clamps the delivery pieces
    ''' and sets its weight. ChangeUseL then sets every used length, calls ChangeWt and raises
    ''' GainWtChanged.
    ''' </summary>
    Private Sub TbxGainPcCFG_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxGainPcCFG.EditValueChanged
        TbxGainWtCFG.EditValue = Math.Round(CDec(CalPcWt(TbxSizeCFG.Text.Trim) * Val(TbxGainPcCFG.EditValue)), 3)
        TbxDeliPcCFG.EditValue = TbxGainPcCFG.EditValue
        TbxDeliWtCFG.EditValue = TbxDeliWtCFG.EditValue
        ChangeUseL()
    End Sub

    ''' <summary>
    ''' Sets the KFG weight from its pieces, then refreshes the used lengths and all weights.
    ''' </summary>
    Private Sub TbxGainPcKFG_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxGainPcKFG.EditValueChanged
        TbxGainWtKFG.EditValue = Math.Round(CDec(CalPcWt(TbxSizeKFG.Text.Trim) * Val(TbxGainPcKFG.EditValue)), 3)
        ChangeUseL()
    End Sub

    ''' <summary>
    ''' Sets the NFG weight from its pieces, then refreshes the used lengths and all weights.
    ''' </summary>
    Private Sub TbxGainPcNFG_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxGainPcNFG.EditValueChanged
        TbxGainWtNFG.EditValue = Math.Round(CDec(CalPcWt(TbxSizeNFG.Text.Trim) * Val(TbxGainPcNFG.EditValue)), 3)
        ChangeUseL()
    End Sub

    ''' <summary>
    ''' Sets the TM weight from its pieces, then refreshes the used lengths and all weights.
    ''' </summary>
    Private Sub TbxGainPcTM_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxGainPcTM.EditValueChanged
        TbxGainWtTM.EditValue = Math.Round(CDec(CalPcWt(TbxSizeTM.Text.Trim) * Val(TbxGainPcTM.EditValue)), 3)
        ChangeUseL()
    End Sub

    ''' <summary>
    ''' Same size rebuild as the NFG length handler. With an empty length box the size ends with a
    ''' bare X, whose length GetLength reads as 1.
    ''' </summary>
    Private Sub TbxWidthNFG_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxWidthNFG.EditValueChanged
        If TbxWidthNFG.Text.Trim = "" Then
            TbxSizeNFG.Text = ""
            TbxGainPcNFG.EditValue = Nothing
            TbxGainWtNFG.EditValue = Nothing
            Exit Sub
        End If
        If UCMaterialSize.Trim = "" Then Exit Sub
        Try
            Dim s() As String = UCMaterialSize.Split("X")

            TbxSizeNFG.Text = s(0) & "X" & TbxWidthNFG.Text.Trim & "X" & TbxLengthNFG.Text.Trim

            ChangeWt()

        Catch ex As Exception
            TbxSizeNFG.Text = ""
            TbxGainWtNFG.EditValue = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Unlike the TM length handler, the thickness here is reformatted with two decimals: material
    ''' 1.2 gives "1.20X…".
    ''' </summary>
    Private Sub TbxWidthTM_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxWidthTM.EditValueChanged
        If TbxWidthTM.Text.Trim = "" Then
            TbxSizeTM.Text = ""
            TbxGainPcTM.EditValue = Nothing
            TbxGainWtTM.EditValue = Nothing
            Exit Sub
        End If
        If UCMaterialSize.Trim = "" Then Exit Sub
        Try
            TbxSizeTM.Text = GetThick(UCMaterialSize).ToString("0.00") & "X" & TbxWidthTM.Text.Trim & "X" & TbxLengthTM.Text.Trim

            ChangeWt()

        Catch ex As Exception
            TbxSizeTM.Text = ""
            TbxGainWtTM.EditValue = Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Gain pieces are quantity × use count: 4 × 2 gives 8. Writing the gain text fires the gain
    ''' handler and its weight and used-length updates.
    ''' </summary>
    Private Sub TbxQtyPcsCFG_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxQtyPcsCFG.EditValueChanged
        TbxGainPcCFG.Text = (Val(TbxQtyPcsCFG.Text.Trim) * UCMatUsePC).ToString
    End Sub

    ''' <summary>
    ''' Gain pieces are quantity × use count; writing them fires the KFG gain handler.
    ''' </summary>
    Private Sub TbxQtyPcsKFG_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxQtyPcsKFG.EditValueChanged
        TbxGainPcKFG.Text = (Val(TbxQtyPcsKFG.Text.Trim) * UCMatUsePC).ToString
    End Sub

    ''' <summary>
    ''' Gain pieces are quantity × use count; writing them fires the NFG gain handler.
    ''' </summary>
    Private Sub TbxQtyPcsNFG_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxQtyPcsNFG.EditValueChanged
        TbxGainPcNFG.Text = (Val(TbxQtyPcsNFG.Text.Trim) * UCMatUsePC).ToString
    End Sub

    ''' <summary>
    ''' Gain pieces are quantity × use count; writing them fires the TM gain handler.
    ''' </summary>
    Private Sub TbxQtyPcsTM_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxQtyPcsTM.EditValueChanged
        TbxGainPcTM.Text = (Val(TbxQtyPcsTM.Text.Trim) * UCMatUsePC).ToString
    End Sub
End Class
