' A user control that shows one slit result in one of four stacked panels (CFG, NFG, TM, KFG),
' chosen by the ResultAs code. The read-only properties return the active panel's values. Callers
' run InitControl or LoadData first: each stores the material figures in shared UC* fields, clears
' the panels, and then fills or recalculates them. ChangeCutL, ChangeGainPC, ChangeOD and ChangeWt
' then cascade from piece counts to weights, ending in a GainWtChanged event. InitFilter and
' LoadCustPoNoItemDetail read customer PO data over the shared connection, which each opens and
' closes itself.
Partial Public Class SlitResultItem
    Inherits System.Windows.Forms.UserControl

    ''' <summary>
    ''' Returns the trimmed gain-piece text of the panel named by ResultAs. For any other code,
    ''' including "NONE" after ClearControl, it returns DBNull.Value rather than Nothing or an empty
    ''' string. The properties below follow the same pattern.
    ''' </summary>
    Public ReadOnly Property GainPC()
        Get
            If ResultAs = "CFG" Then
                Return TbxGainPcCFG.Text.Trim
            ElseIf ResultAs = "NFG" Then
                Return TbxGainPcNFG.Text.Trim
            ElseIf ResultAs = "TM" Then
                Return TbxGainPcTM.Text.Trim
            ElseIf ResultAs = "KFG" Then
                Return TbxGainPCKFG.Text.Trim
            Else
                Return DBNull.Value
            End If
        End Get
    End Property
    Public ReadOnly Property GainWt()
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

    Public ReadOnly Property DeliveryPC()
        Get
            If ResultAs = "CFG" Then
                Return TbxDeliPcCFG.Text.Trim
            ElseIf ResultAs = "NFG" Then
                Return TbxDeliPcNFG.Text.Trim
            ElseIf ResultAs = "TM" Then
                Return TbxDeliPcTM.Text.Trim
            ElseIf ResultAs = "KFG" Then
                Return TbxDeliPcKFG.Text.Trim
            Else
                Return DBNull.Value
            End If
        End Get
    End Property

    Public ReadOnly Property DeliveryWt()
        Get
            If ResultAs = "CFG" Then
                Return TbxDeliWtCFG.Text.Trim
            ElseIf ResultAs = "NFG" Then
                Return TbxDeliWtNFG.Text.Trim
            ElseIf ResultAs = "TM" Then
                Return TbxDeliWtTM.Text.Trim
            ElseIf ResultAs = "KFG" Then
                Return TbxDeliWtKFG.Text.Trim
            Else
                Return DBNull.Value
            End If
        End Get
    End Property

    ''' <summary>
    ''' Converts between a bare code (KGS, PCS, LOT) and the label caption. The getter answers only
    ''' in CFG mode. Any caption other than the KGS or PCS ones reads back as "LOT", including the
    ''' bare "Price @" and the empty caption LoadCustPoNoItemDetail sets when no row is found.
    ''' </summary>
    Public Property PriceType()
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
        Set(ByVal value)
            ' An unknown or empty code leaves the caption as "Price @", the same text ClearControl
            ' sets, and the getter reads that as "LOT".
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
    ''' The unit price exists only in the CFG panel, so every other mode yields DBNull.Value.
    ''' </summary>
    Public ReadOnly Property Price()
        Get
            If ResultAs = "CFG" Then
                Return TbxPriceCFG.Text.Trim
            End If
            Return DBNull.Value
        End Get
    End Property

    ''' <summary>
    ''' Total width consumed is the slit width times the cut-width count. For example, a width of
    ''' 120 with 3 cuts gives 360. CFG and KFG take the width from their size text through GetWidth,
    ''' while NFG and TM have their own width boxes. Val turns blank or non-numeric text into 0, so
    ''' an empty panel gives 0, not an error.
    ''' </summary>
    Public ReadOnly Property UseWidth()
        Get
            If ResultAs = "CFG" Then
                Return Val(GetWidth(TbxSizeCFG.Text.Trim)) * Val(SpnCutWCFG.Text)
            ElseIf ResultAs = "NFG" Then
                Return Val(TbxWidthNFG.Text.Trim) * Val(SpnCutWNFG.Text)
            ElseIf ResultAs = "KFG" Then
                Return Val(GetWidth(tbxSizeKFG.Text.Trim)) * Val(SpnCutWKFG.Text)
            ElseIf ResultAs = "TM" Then
                Return Val(TbxWidthTM.Text.Trim) * Val(SpnCutWTM.Text)
            End If
            Return DBNull.Value
        End Get
    End Property

    ''' <summary>
    ''' Prepares the control for a new result: it stores the material context, refreshes the PO
    ''' list, resets the panels and sets lengths and ID. The order matters, because ClearControl
    ''' resets the cut-width spinners to 1 before ChangeCutL uses them to compute pieces.
    ''' </summary>
    Public Sub InitControl(ByVal SqlConn As SqlClient.SqlConnection, ByVal CustCode As String, ByVal Spec As String, ByVal Size As String, ByVal MaterialWidth As Decimal, ByVal WtperCoil As Decimal, ByVal UsePC As Integer, ByVal CutL As Integer, ByVal TotalL As Decimal, ByVal ID As Integer)
        UCSqlconn = SqlConn
        UCCustCode = CustCode
        UCSpec = Spec
        UCMaterialSize = Size
        UCMaterialWidth = MaterialWidth
        UCMatUsePC = UsePC
        UCWTperCoil = WtperCoil

        ' Init Use Length
        UCTotalL = TotalL
        ' Both the working length and the material total start at TotalL. Later, ChangeUseL
        ' changes only UCTotalL, while CalSlitedWtPerCoil divides by UCMatTotalL.
        UCMatTotalL = TotalL


        ' Init Filter
        InitFilter(CustCode, Spec)

        ' Set all panel location to the same
        PnlNFG.Location = PnlCFG.Location
        ' With all four panels at one location, the single visible panel always appears in the
        ' same place.
        PnlTM.Location = PnlCFG.Location
        PnlKFG.Location = PnlCFG.Location

        ' Clear Control
        ClearControl()
        ' This also runs ChangeGainPC and ChangeWt, so the pieces and weights are filled from the
        ' fresh cut length.
        ChangeCutL(CutL, WtperCoil)

        ' Init Length and ID
        TbxUseLCFG.EditValue = TotalL
        ' These assignments run after ChangeCutL, so the use-length boxes end up holding TotalL
        ' itself in place of the TotalL / CutL figures ChangeCutL wrote.
        TbxUseLNFG.EditValue = TotalL
        TbxUseLTM.EditValue = TotalL
        TbxUseLKFG.EditValue = TotalL
        TbxIDCFG.EditValue = ID
        TbxIDNFG.EditValue = ID
        TbxIDTM.EditValue = ID
        TbxIDKFG.EditValue = ID

    End Sub

    ''' <summary>
    ''' Writes the length per cut to all four panels. For example, 1200 / 500 = 2.4. Decimal.Round
    ''' uses banker's rounding, so 2.45 becomes 2.4. UCCutL must already be nonzero, or the decimal
    ''' division throws.
    ''' </summary>
    Public Sub ChangeUseL(ByVal UseL As Decimal)
        UCTotalL = UseL
        TbxUseLCFG.Text = Decimal.Round(UCTotalL / UCCutL, 1).ToString
        TbxUseLNFG.Text = Decimal.Round(UCTotalL / UCCutL, 1).ToString
        TbxUseLTM.Text = Decimal.Round(UCTotalL / UCCutL, 1).ToString
        TbxUseLKFG.Text = Decimal.Round(UCTotalL / UCCutL, 1).ToString

    End Sub
    ''' <summary>
    ''' Stores the new cut length and coil weight, recomputes pieces (which cascades to weights),
    ''' then rewrites the use-length boxes from UCTotalL / CutL.
    ''' </summary>
    Public Sub ChangeCutL(ByVal CutL As Integer, ByVal WtperCoil As Decimal)
        UCCutL = CutL
        UCWTperCoil = WtperCoil
        ChangeGainPC(UCMatUsePC)
        TbxUseLCFG.Text = Decimal.Round(UCTotalL / CutL, 1).ToString
        TbxUseLNFG.Text = Decimal.Round(UCTotalL / CutL, 1).ToString
        TbxUseLTM.Text = Decimal.Round(UCTotalL / CutL, 1).ToString
        TbxUseLKFG.Text = Decimal.Round(UCTotalL / CutL, 1).ToString

    End Sub

    ''' <summary>
    ''' Outer diameter comes from GlobalFunction.FinalOD with each panel's use length, the thickness
    ''' parsed from its size text, and its inner diameter, rounded to a whole number. Weights are
    ''' then refreshed through ChangeWt.
    ''' </summary>
    Public Sub ChangeOD()
        TbxODCFG.Text = Decimal.Round(GlobalFunction.FinalOD(Val(TbxUseLCFG.Text.Trim), GetThick(TbxSizeCFG.Text.Trim), Val(TbxIDCFG.Text.Trim)), 0)
        TbxODNFG.Text = Decimal.Round(GlobalFunction.FinalOD(Val(TbxUseLNFG.Text.Trim), GetThick(TbxSizeNFG.Text.Trim), Val(TbxIDNFG.Text.Trim)), 0)
        TbxODTM.Text = Decimal.Round(GlobalFunction.FinalOD(Val(TbxUseLTM.Text.Trim), GetThick(TbxSizeTM.Text.Trim), Val(TbxIDTM.Text.Trim)), 0)
        TbxODKFG.Text = Decimal.Round(GlobalFunction.FinalOD(Val(TbxUseLKFG.Text.Trim), GetThick(tbxSizeKFG.Text.Trim), Val(TbxIDKFG.Text.Trim)), 0)
        ChangeWt()
    End Sub

    ''' <summary>
    ''' Gain pieces = cut length × material pieces used × cut width. For example, 2 × 3 × 4 = 24.
    ''' Delivery pieces are reset to equal gain pieces, so any delivery count entered by hand is
    ''' overwritten.
    ''' </summary>
    Public Sub ChangeGainPC(ByVal UsePC As Integer)
        UCMatUsePC = UsePC
        TbxGainPcCFG.EditValue = UCCutL * UCMatUsePC * SpnCutWCFG.EditValue
        TbxGainPcNFG.EditValue = UCCutL * UCMatUsePC * SpnCutWNFG.EditValue
        TbxGainPcTM.EditValue = UCCutL * UCMatUsePC * SpnCutWTM.EditValue
        TbxGainPCKFG.EditValue = UCCutL * UCMatUsePC * SpnCutWKFG.EditValue


        TbxDeliPcCFG.EditValue = TbxGainPcCFG.EditValue
        TbxDeliPcNFG.EditValue = TbxGainPcNFG.EditValue
        TbxDeliPcTM.EditValue = TbxGainPcTM.EditValue
        TbxDeliPcKFG.EditValue = TbxGainPCKFG.EditValue

        ' Weights depend on the piece counts just written, so they must be recomputed here.
        ChangeWt()
    End Sub

    ''' <summary>
    ''' Each weight = CalSlitedWtPerCoil(width) × pieces, rounded to 3 decimals. For example, 0.25
    ''' per piece × 24 pieces = 6.000. The width source differs as in UseWidth.
    ''' </summary>
    Public Sub ChangeWt()
        TbxGainWtCFG.EditValue = Decimal.Round(CDec(CalSlitedWtPerCoil(GetWidth(TbxSizeCFG.Text.Trim)) * Val(TbxGainPcCFG.EditValue)), 3)
        TbxGainWtNFG.EditValue = Decimal.Round(CDec(CalSlitedWtPerCoil(Val(TbxWidthNFG.Text.Trim)) * Val(TbxGainPcNFG.EditValue)), 3)
        TbxGainWtTM.EditValue = Decimal.Round(CDec(CalSlitedWtPerCoil(Val(TbxWidthTM.Text.Trim)) * Val(TbxGainPcTM.EditValue)), 3)
        TbxGainWtKFG.EditValue = Decimal.Round(CDec(CalSlitedWtPerCoil(GetWidth(tbxSizeKFG.Text.Trim)) * Val(TbxGainPCKFG.EditValue)), 3)

        TbxDeliWtCFG.EditValue = Decimal.Round(CDec(CalSlitedWtPerCoil(GetWidth(TbxSizeCFG.Text.Trim)) * Val(TbxDeliPcCFG.EditValue)), 3)
        TbxDeliWtNFG.EditValue = Decimal.Round(CDec(CalSlitedWtPerCoil(Val(TbxWidthNFG.Text.Trim)) * Val(TbxDeliPcNFG.EditValue)), 3)
        TbxDeliWtTM.EditValue = Decimal.Round(CDec(CalSlitedWtPerCoil(Val(TbxWidthTM.Text.Trim)) * Val(TbxDeliPcTM.EditValue)), 3)
        TbxDeliWtKFG.EditValue = Decimal.Round(CDec(CalSlitedWtPerCoil(GetWidth(tbxSizeKFG.Text.Trim)) * Val(TbxDeliPcKFG.EditValue)), 3)

        ' The TM per-piece weight is gain weight / gain pieces, and it is updated only when the
        ' piece count is nonzero, which avoids a division by zero. Otherwise the box keeps its
        ' previous value.
        If Val(TbxGainPcTM.Text.Trim) <> 0 Then TbxPcWtTM.EditValue = Decimal.Round(CDec(Val(TbxGainWtTM.Text.Trim) / Val(TbxGainPcTM.Text.Trim)), 3)
        ' Listeners learn that gain weights changed after every recalculation, including the ones
        ' triggered from ChangeOD and ChangeGainPC.
        RaiseEvent GainWtChanged()
    End Sub

    ''' <summary>
    ''' Refills the customer-PO drop-down from the database. The customer and spec are passed as
    ''' command parameters.
    ''' </summary>
    Public Sub InitFilter(ByVal CustCode As String, ByVal Spec As String)
        Try
            UCSqlconn.Open()
            Dim Command As SqlClient.SqlCommand = UCSqlconn.CreateCommand
            Dim Reader As SqlClient.SqlDataReader

            ' Only the customer's open orders are listed: neither cancelled nor closed, and holding
            ' an item of this spec. Distinct keeps a PO with several matching items from appearing twice.
            Command.CommandText = " select distinct CP.CUST_PO_NO " & _
                " from CS_CUST_PO CP, CS_CUST_PO_ITEM CPI " & _
                " where CP.CANCEL_FLAG is null and CP.CLOSE_FLAG is null  " & _
                "  and CPI.CUST_PO_NO = CP.CUST_PO_NO  " & _
                "  and CPI.MAT_SPEC = @MAT_SPEC " & _
                "  and CP.CUST_CODE = @CUST_CODE "
            ' AddWithValue infers the parameter types from the .NET String values.
            Command.Parameters.AddWithValue("@MAT_SPEC", Spec)
            Command.Parameters.AddWithValue("@CUST_CODE", CustCode)
            Reader = Command.ExecuteReader

            ' The list is cleared only after the query succeeds, so a failure before this point
            ' leaves the old entries in place.
            CboCustPoNo.Properties.Items.Clear()

            While Reader.Read
                CboCustPoNo.Properties.Items.Add(Reader.Item("CUST_PO_NO").ToString)
            End While

        Catch ex As Exception
            ' Errors are shown to the user and swallowed. The caller continues as if the load had
            ' succeeded.
            MsgBox(ex.Message)
        Finally
            ' Finally closes the connection on every path, so the next Open on the shared
            ' connection does not fail because it is already open.
            UCSqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Restores a saved slit result into the matching panel. The stored gain, delivery and diameter
    ''' values are copied as text, not recalculated. Loading is True while the fields are filled.
    ''' </summary>
    Public Sub LoadData(ByVal Item As Integer, ByVal OrderRowData As DataRow, ByVal SlitItemTable As DataTable, ByVal MatSpec As String, ByVal MatSize As String, ByVal MatWidth As Decimal, ByVal WtPerCoil As Decimal, ByVal TotalL As Decimal)
        Dim FoundRow As DataRow
        UCCustCode = OrderRowData.Item("CUST_CODE").ToString
        UCSpec = MatSpec
        UCMaterialSize = MatSize
        UCMaterialWidth = MatWidth
        UCMatUsePC = OrderRowData.Item("USE_PC")
        UCWTperCoil = WtPerCoil
        UCCutL = OrderRowData.Item("CUT_L")
        UCTotalL = TotalL
        UCMatTotalL = TotalL
        Loading = True
        ' Clear Control
        ClearControl()


        ' Rows.Find with three values needs SlitItemTable to have a primary key of exactly three
        ' columns, in the order sheet, job, item order. Otherwise it throws.
        FoundRow = SlitItemTable.Rows.Find(New Object() {OrderRowData.Item("ORDER_SHEET_NO"), OrderRowData.Item("JOB_NO"), Item})
        ' When there is no saved row, the control stays cleared with ResultAs "NONE".
        If FoundRow Is Nothing Then Exit Sub

        ResultAs = FoundRow.Item("RESULT_TYPE").ToString
        ' In the CFG branch the order matters: the PO list must be loaded before the PO text is
        ' chosen, and the part-code lookup must be built for that PO before the part code is set.
        If ResultAs = "CFG" Then

            ' Change Customer PO Filter
            InitFilter(UCCustCode, UCSpec)

            ' Find Customer PO No
            CboCustPoNo.Text = FoundRow.Item("CUST_PO_NO").ToString

            ' Load Part Code
            GenPartCodeLue(CboCustPoNo.Text.Trim)

            ' Fill Data
            LuePartCode.Text = FoundRow.Item("PART_CODE").ToString
            SpnCutWCFG.EditValue = FoundRow.Item("CUT_W")
            TbxUseLCFG.Text = FoundRow.Item("USE_L").ToString
            TbxSizeCFG.Text = FoundRow.Item("SIZE").ToString
            ' CType to Integer throws if ID or OD is DBNull, so saved rows are expected to hold
            ' both values.
            TbxIDCFG.Text = CType(FoundRow.Item("ID"), Integer).ToString
            TbxODCFG.Text = CType(FoundRow.Item("OD"), Integer).ToString
            TbxGainPcCFG.Text = FoundRow.Item("GAIN_PC").ToString
            TbxGainWtCFG.Text = FoundRow.Item("GAIN_WT").ToString
            TbxDeliPcCFG.Text = FoundRow.Item("DELI_PC").ToString
            TbxDeliWtCFG.Text = FoundRow.Item("DELI_WT").ToString

            TbxPriceCFG.Text = FoundRow.Item("UNIT_PRICE").ToString
            ' The PriceType setter turns the stored code back into the label caption.
            PriceType = FoundRow.Item("UNIT_PRICE_TYPE").ToString

        ElseIf ResultAs = "NFG" Then

            TbxWidthNFG.Text = FoundRow.Item("SLIT_WIDTH").ToString


            ' Load level 2 data
            SpnCutWNFG.EditValue = FoundRow.Item("CUT_W")
            TbxUseLNFG.Text = FoundRow.Item("USE_L").ToString
            TbxSizeNFG.Text = FoundRow.Item("SIZE").ToString
            TbxIDNFG.Text = CType(FoundRow.Item("ID"), Integer).ToString
            TbxODNFG.Text = CType(FoundRow.Item("OD"), Integer).ToString
            TbxGainPcNFG.Text = FoundRow.Item("GAIN_PC").ToString
            TbxGainWtNFG.Text = FoundRow.Item("GAIN_WT").ToString
            TbxDeliPcNFG.Text = FoundRow.Item("DELI_PC").ToString
            TbxDeliWtNFG.Text = FoundRow.Item("DELI_WT").ToString

        ElseIf ResultAs = "TM" Then

            TbxTempMatNo.Text = FoundRow.Item("TEMP_MAT_NO").ToString
            TbxWidthTM.Text = FoundRow.Item("SLIT_WIDTH").ToString


            ' Load level 2 data
            SpnCutWTM.EditValue = FoundRow.Item("CUT_W")
            TbxUseLTM.Text = FoundRow.Item("USE_L").ToString
            TbxSizeTM.Text = FoundRow.Item("SIZE").ToString
            TbxIDTM.Text = CType(FoundRow.Item("ID"), Integer).ToString
            TbxODTM.Text = CType(FoundRow.Item("OD"), Integer).ToString
            TbxGainPcTM.Text = FoundRow.Item("GAIN_PC").ToString
            TbxGainWtTM.Text = FoundRow.Item("GAIN_WT").ToString
            TbxDeliPcTM.Text = FoundRow.Item("DELI_PC").ToString
            TbxDeliWtTM.Text = FoundRow.Item("DELI_WT").ToString
            ' Recomputes the TM per-piece weight from the loaded text, using the same zero-piece
            ' guard as ChangeWt.
            If Val(TbxGainPcTM.Text.Trim) <> 0 Then TbxPcWtTM.EditValue = Decimal.Round(CDec(Val(TbxGainWtTM.Text.Trim) / Val(TbxGainPcTM.Text.Trim)), 3)

        ElseIf ResultAs = "KFG" Then

            ' Load KFG Part Code
            GenPartCodeLueKFG()

            ' Fill Data
            luePartCodeKFG.Text = FoundRow.Item("PART_CODE").ToString
            SpnCutWKFG.EditValue = FoundRow.Item("CUT_W")
            TbxUseLKFG.Text = FoundRow.Item("USE_L").ToString
            tbxSizeKFG.Text = FoundRow.Item("SIZE").ToString
            TbxIDKFG.Text = CType(FoundRow.Item("ID"), Integer).ToString
            TbxODKFG.Text = CType(FoundRow.Item("OD"), Integer).ToString
            TbxGainPCKFG.Text = FoundRow.Item("GAIN_PC").ToString
            TbxGainWtKFG.Text = FoundRow.Item("GAIN_WT").ToString
            TbxDeliPcKFG.Text = FoundRow.Item("DELI_PC").ToString
            TbxDeliWtKFG.Text = FoundRow.Item("DELI_WT").ToString

        ElseIf ResultAs = "NONE" Then

            ' Max UseL = Total UseL
            TbxUseLCFG.EditValue = TotalL
            TbxUseLNFG.EditValue = TotalL
            TbxUseLTM.EditValue = TotalL

            ' Max ID
            TbxIDCFG.EditValue = ID
            TbxIDNFG.EditValue = ID
            TbxIDTM.EditValue = ID

        End If

        ' Reached only when a row was found. The early Exit Sub above returns before this line.
        Loading = False
    End Sub

    ''' <summary>
    ''' Hides every panel and sets ResultAs to "NONE", so the mode-dependent properties return
    ''' DBNull until a mode is chosen. Cut widths reset to 1, not blank, so a later ChangeGainPC
    ''' multiplies by 1 and gives CutL × UsePC pieces.
    ''' </summary>
    Public Sub ClearControl()


        PnlCFG.Visible = False
        PnlNFG.Visible = False
        PnlTM.Visible = False
        PnlKFG.Visible = False

        ResultAs = "NONE"

        ' Clear All
        CboCustPoNo.Text = ""
        LuePartCode.Text = ""
        ' Detaching the lookup data source drops part codes loaded for an earlier PO.
        LuePartCode.Properties.DataSource = Nothing
        TbxSizeCFG.Text = ""
        SpnCutWCFG.EditValue = 1
        TbxUseLCFG.Text = ""
        TbxIDCFG.Text = ""
        TbxODCFG.Text = ""
        TbxGainWtCFG.Text = ""
        TbxGainPcCFG.Text = ""
        TbxDeliPcCFG.Text = ""
        TbxDeliWtCFG.Text = ""
        LblPriceType.Text = "Price @"
        TbxPriceCFG.Text = ""

        TbxWidthNFG.Text = ""
        TbxSizeNFG.Text = ""
        SpnCutWNFG.EditValue = 1
        TbxUseLNFG.Text = ""
        TbxIDNFG.Text = ""
        TbxODNFG.Text = ""
        TbxGainPcNFG.Text = ""
        TbxGainWtNFG.Text = ""
        TbxDeliPcNFG.Text = ""
        TbxDeliWtNFG.Text = ""

        TbxTempMatNo.Text = ""
        TbxWidthTM.Text = ""
        TbxSizeTM.Text = ""
        SpnCutWTM.EditValue = 1
        TbxUseLTM.Text = ""
        TbxIDTM.Text = ""
        TbxODTM.Text = ""
        TbxGainPcTM.Text = ""
        TbxGainWtTM.Text = ""
        TbxDeliPcTM.Text = ""
        TbxDeliWtTM.Text = ""
        TbxPcWtTM.Text = ""

        luePartCodeKFG.Text = ""
        luePartCodeKFG.Properties.DataSource = Nothing
        tbxSizeKFG.Text = ""
        SpnCutWKFG.EditValue = 1
        TbxUseLKFG.Text = ""
        TbxIDKFG.Text = ""
        TbxODKFG.Text = ""
        TbxGainWtKFG.Text = ""
        TbxGainPCKFG.Text = ""
        TbxDeliPcKFG.Text = ""
        TbxDeliWtKFG.Text = ""

    End Sub

    ''' <summary>
    ''' The slit coil's share of the coil weight is its width fraction times its length fraction.
    ''' For example, width 100 of 1000, coil weight 5 and UseL 600 of 1200 give 0.1 × 5 × 0.5 =
    ''' 0.25.
    ''' </summary>
    Private Function CalSlitedWtPerCoil(ByVal Width As Decimal) As Decimal
        ' Coil Width = 0 , WT Per Coil = 0

        If UCMaterialWidth = 0 Then Return 0

        ' When the material total length is zero, the length fraction stays 0, so the weight
        ' becomes 0 instead of causing a division error.
        Dim TmpUsePer As Decimal = 0
        If UCMatTotalL <> 0 Then TmpUsePer = Val(UseL.ToString) / UCMatTotalL

        Return (Width / UCMaterialWidth) * UCWTperCoil * TmpUsePer

    End Function

    ''' <summary>
    ''' Fills the CFG price box and price caption from one PO item. If no item matches, both are
    ''' blanked.
    ''' </summary>
    Private Sub LoadCustPoNoItemDetail(ByVal CustPoNo As String, ByVal Item As String)

        Try
            UCSqlconn.Open()
            Dim Command As SqlClient.SqlCommand = UCSqlconn.CreateCommand
            Dim Reader As SqlClient.SqlDataReader

            Command.CommandText = "select UNIT_PRICE, UNIT_PRICE_TYPE" & _
            " from CS_CUST_PO_ITEM" & _
            " where CUST_PO_NO = @CUST_PO_NO" & _
            " and ITEM = @ITEM"
            Command.Parameters.AddWithValue("@CUST_PO_NO", CustPoNo)
            Command.Parameters.AddWithValue("@ITEM", Item)

            Reader = Command.ExecuteReader
            ' Only the first matching row is read.
            If Reader.Read Then
                TbxPriceCFG.Text = Reader.Item("UNIT_PRICE").ToString
                ' The caption is built from the stored type, so the PriceType getter recognises it
                ' only when that type is KGS or PCS.
                LblPriceType.Text = "Price @ " & Reader.Item("UNIT_PRICE_TYPE").ToString
            Else
                TbxPriceCFG.Text = ""
                LblPriceType.Text = ""
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            UCSqlconn.Close()
        End Try


    End Sub

End Class
