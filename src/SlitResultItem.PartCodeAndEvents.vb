' Lets a user record one slit result in one of four panels (CFG, NFG, TM, KFG), picked from a
' combo. The part-code lookups and size boxes are filled from CS_PART_CODE and related tables
' through the shared connection UCSqlconn, which each loader opens or lets the adapter open, and
' always closes in a Finally block. Width, size and piece edits feed the helpers
' CalSlitedWtPerCoil, GetWidth, ChangeWt, ChangeOD and ChangeGainPC. The control then raises
' GainWtChanged or RemainWidthChanged so its host can recalculate totals. UCMaterialSize is
' expected as "XxYxZ" text, and its first part is used as the thickness.
Imports System.Data.SqlClient
Partial Public Class SlitResultItem
    Inherits System.Windows.Forms.UserControl

#Region "Private Variable"
#End Region


#Region "Private Sub"
    ''' <summary>
    ''' Puts the LAST_SIZE of a non-cancelled part code into the CFG size box. Only the first row
    ''' read is used. If no row matches, the box is cleared. On a database error the message is
    ''' shown and the box keeps its old text.
    ''' </summary>
    Private Sub LoadPartCodeSize(ByVal PartCode As String)
        Try
            UCSqlconn.Open()
            Dim cmd As SqlCommand = UCSqlconn.CreateCommand
            cmd.CommandText = "select LAST_SIZE from CS_PART_CODE where PART_CODE = @PART_CODE and CANCEL_FLAG is NULL"
            cmd.Parameters.AddWithValue("@PART_CODE", PartCode)
            Dim dr As SqlDataReader = cmd.ExecuteReader

            If dr.Read Then
                Me.TbxSizeCFG.Text = dr("LAST_SIZE").ToString
            Else
                Me.TbxSizeCFG.Text = ""
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            UCSqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Same lookup as LoadPartCodeSize, but it writes to the KFG size box instead.
    ''' </summary>
    Private Sub LoadPartCodeSizeKFG(ByVal PartCode As String)
        Try
            UCSqlconn.Open()
            Dim cmd As SqlCommand = UCSqlconn.CreateCommand
            cmd.CommandText = "select LAST_SIZE from CS_PART_CODE where PART_CODE = @PART_CODE and CANCEL_FLAG is NULL"
            cmd.Parameters.AddWithValue("@PART_CODE", PartCode)
            Dim dr As SqlDataReader = cmd.ExecuteReader

            If dr.Read Then
                Me.tbxSizeKFG.Text = dr("LAST_SIZE").ToString
            Else
                Me.tbxSizeKFG.Text = ""
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            UCSqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Fills the CFG part-code lookup with the items of one customer PO whose spec equals UCSpec
    ''' and whose thickness equals the first "X" part of UCMaterialSize. For example, with
    ''' "1.2X1000X2000" the thickness is "1.2". The connection is not opened here, because
    ''' SqlDataAdapter.Fill opens a closed connection itself. The outer Finally still closes it.
    ''' </summary>
    Private Sub GenPartCodeLue(ByVal CustPONo As String)
        Try

            Dim da As SqlDataAdapter
            Dim dt As DataTable
            Dim Sizes() As String

            Try
                da = New SqlDataAdapter
                Sizes = UCMaterialSize.Split("X"c)
                da.SelectCommand = UCSqlconn.CreateCommand
                da.SelectCommand.CommandText = " select CS.ITEM," & _
                                                    "CS.THICK," & _
                                                    " CS.PART_CODE," & _
                                                    " CS.MAT_SPEC," & _
                                                    " CS.SIZE," & _
                                                    " P.LAST_ID," & _
                                                    " P.PART_NO," & _
                                                    " P.SPOOL " & _
                                                    " from CS_CUST_PO_ITEM CS, CS_PART_CODE P  WHERE(CS.PART_CODE = P.PART_CODE) " & _
                                                    " AND CUST_PO_NO = @CUST_PO_NO " & _
                                                    " AND MAT_SPEC = @MAT_SPEC " & _
                                                    " AND THICK = @THICK "

                da.SelectCommand.Parameters.AddWithValue("@CUST_PO_NO", CustPONo)
                da.SelectCommand.Parameters.AddWithValue("@MAT_SPEC", UCSpec)
                da.SelectCommand.Parameters.AddWithValue("@THICK", Sizes(0))

                dt = New DataTable
                da.Fill(dt)
                ' The DataTable becomes the lookup's source, so columns such as ITEM stay
                ' reachable later through GetColumnValue.
                Me.LuePartCode.Properties.DataSource = dt
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


        Finally
            UCSqlconn.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Loads candidate part codes for the KFG panel from all non-cancelled parts, not from a PO. It
    ''' returns without a query when no material size has been set yet.
    ''' </summary>
    Private Sub GenPartCodeLueKFG()
        If UCMaterialSize = "" Then Exit Sub
        Try
            Dim da As SqlDataAdapter
            Dim dt As DataTable
            Dim Sizes() As String

            Try
                da = New SqlDataAdapter
                Sizes = UCMaterialSize.Split("X"c)
                da.SelectCommand = UCSqlconn.CreateCommand
                da.SelectCommand.CommandText = " select P.PART_CODE," & _
                                                    " M.MAT_SPEC," & _
                                                    " P.LAST_SIZE SIZE," & _
                                                    " P.LAST_ID," & _
                                                    " P.PART_NO," & _
                                                    " P.SPOOL " & _
                                               " from CS_PART_CODE P, CS_MATERIAL M " & _
                                               " WHERE P.MAT_CODE = M.MAT_CODE " & _
                                               " AND P.LAST_SIZE LIKE '%XC%' " & _
                                               " AND P.CANCEL_FLAG IS NULL " & _
                                               " AND M.MAT_SPEC = @MAT_SPEC " & _
                                               " AND CONVERT(DECIMAL(18, 3), M.MAT_THICK) = CONVERT(DECIMAL(18, 3), @THICK) "

                da.SelectCommand.Parameters.AddWithValue("@MAT_SPEC", UCSpec)
                da.SelectCommand.Parameters.AddWithValue("@THICK", Sizes(0))

                dt = New DataTable
                da.Fill(dt)
                Me.luePartCodeKFG.Properties.DataSource = dt
            Catch ex As Exception
                MsgBox(ex.Message)
            End Try


        Finally
            UCSqlconn.Close()
        End Try

    End Sub
#End Region

#Region "Public Event"
    ''' <summary>
    ''' Parameterless signatures for the two notifications raised below. The host learns what
    ''' changed only by re-reading the control.
    ''' </summary>
    Public Delegate Sub GainWtChangedEventHandler()
    Public Delegate Sub RemainWidthChangedEventHandler()
#End Region

#Region "Control Event"

    ''' <summary>
    ''' Index 0 to 3 shows exactly one of the CFG, NFG, TM and KFG panels, and any other index hides
    ''' all four. Both events fire on every change so the host can recount weight and remaining
    ''' width for the newly shown panel.
    ''' </summary>
    Private Sub CboResultAs_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboResultAs.SelectedIndexChanged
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
            ' The KFG lookup is filled lazily, only when that panel is chosen, because it depends
            ' on the current UCSpec and UCMaterialSize.
            GenPartCodeLueKFG()
        Else
            PnlCFG.Visible = False
            PnlNFG.Visible = False
            PnlTM.Visible = False
            PnlKFG.Visible = False
        End If

        RaiseEvent GainWtChanged()
        RaiseEvent RemainWidthChanged()
    End Sub

    ''' <summary>
    ''' Leaving an empty PO box clears both the CFG size and the lookup, so no part from an earlier
    ''' PO can still be picked.
    ''' </summary>
    Private Sub CboCustPoNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboCustPoNo.Leave
        If Me.CboCustPoNo.Text.Trim = "" Then
            TbxSizeCFG.Text = ""
            LuePartCode.Properties.DataSource = Nothing
        Else
            GenPartCodeLue(Me.CboCustPoNo.Text.Trim)
        End If

    End Sub

    ''' <summary>
    ''' The order matters here. The size box must be loaded first, because the weights below take
    ''' their width from its text through GetWidth. The PO item detail is loaded only when the
    ''' selected row has an ITEM value.
    ''' </summary>
    Private Sub LuePartCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LuePartCode.Leave
        If LuePartCode.Text.Trim = "" Then Exit Sub
        LoadPartCodeSize(LuePartCode.Text.Trim)
        If LuePartCode.GetColumnValue("ITEM") IsNot Nothing Then
            LoadCustPoNoItemDetail(CboCustPoNo.Text.Trim, LuePartCode.GetColumnValue("ITEM").ToString)
        End If
        ' Gain and delivered weight equal the weight per slit coil times pieces. Val turns an
        ' empty piece box into 0. For example, 250 per coil times 4 pieces gives 1000.
        TbxGainWtCFG.EditValue = Convert.ToDouble(CalSlitedWtPerCoil(GetWidth(TbxSizeCFG.Text.Trim))) * Val(TbxGainPcCFG.EditValue)
        TbxDeliWtCFG.EditValue = Convert.ToDouble(CalSlitedWtPerCoil(GetWidth(TbxSizeCFG.Text.Trim))) * Val(TbxDeliPcCFG.EditValue)
    End Sub

    ''' <summary>
    ''' The KFG counterpart of LuePartCode_Leave. There is no PO item to load, and ChangeWt is also
    ''' called afterwards.
    ''' </summary>
    Private Sub luePartCodeKFG_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles luePartCodeKFG.Leave
        If luePartCodeKFG.Text.Trim = "" Then Exit Sub

        LoadPartCodeSizeKFG(luePartCodeKFG.Text.Trim)
        TbxGainWtKFG.EditValue = Convert.ToDouble(CalSlitedWtPerCoil(GetWidth(tbxSizeKFG.Text.Trim))) * Val(TbxGainPCKFG.EditValue)
        TbxDeliWtKFG.EditValue = Convert.ToDouble(CalSlitedWtPerCoil(GetWidth(tbxSizeKFG.Text.Trim))) * Val(TbxDeliPcKFG.EditValue)
        ChangeWt()
    End Sub

    ''' <summary>
    ''' Builds the NFG size string from the material size with the width swapped in. For example,
    ''' "0.8X1000X2000" with a width of 150 becomes "0.8X150X2000". Clearing the width clears the
    ''' size and both weights.
    ''' </summary>
    Private Sub TbxWidthNFG_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxWidthNFG.EditValueChanged
        If TbxWidthNFG.Text.Trim = "" Then
            TbxSizeNFG.Text = ""
            TbxGainWtNFG.EditValue = Nothing
            TbxDeliWtNFG.EditValue = Nothing
            Exit Sub
        End If

        If UCMaterialSize.Trim = "" Then Exit Sub


        ' If the material size has fewer than three "X" parts, Sizes(2) throws. The catch then
        ' blanks the size and weights rather than leaving stale values.
        Try
            Dim Sizes() As String
            Sizes = UCMaterialSize.Split("X"c)
            TbxSizeNFG.Text = Sizes(0) & "X" & TbxWidthNFG.Text.Trim & "X" & Sizes(2)
            ChangeWt()
        Catch ex As Exception
            TbxSizeNFG.Text = ""
            TbxGainWtNFG.EditValue = Nothing
            TbxDeliWtNFG.EditValue = Nothing
        End Try

    End Sub

    ''' <summary>
    ''' On leaving, a width wider than the mother material is cut back to UCMaterialWidth and focus
    ''' returns to the box.
    ''' </summary>
    Private Sub TbxWidthNFG_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxWidthNFG.Leave
        If Val(TbxWidthNFG.EditValue) > UCMaterialWidth Then
            TbxWidthNFG.Text = UCMaterialWidth
            TbxWidthNFG.Focus()
        End If
    End Sub

    ''' <summary>
    ''' For TM the width is clamped while typing, not only on leave. After clamping, this call exits
    ''' without rebuilding the size.
    ''' </summary>
    Private Sub TbxWidthTM_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxWidthTM.EditValueChanged
        If Val(TbxWidthTM.EditValue) > UCMaterialWidth Then
            TbxWidthTM.Text = UCMaterialWidth
            Exit Sub
        End If
        If TbxWidthTM.Text.Trim = "" Then
            TbxSizeTM.Text = ""
            TbxGainWtTM.EditValue = Nothing
            TbxDeliWtTM.EditValue = Nothing
            Exit Sub
        End If
        If UCMaterialSize.Trim = "" Then Exit Sub


        Try
            Dim Sizes() As String
            Sizes = UCMaterialSize.Split("X"c)
            TbxSizeTM.Text = Sizes(0) & "X" & TbxWidthTM.Text.Trim & "X" & Sizes(2)
            ChangeWt()
        Catch ex As Exception
            TbxSizeTM.Text = ""
            TbxGainWtTM.EditValue = Nothing
            TbxDeliWtTM.EditValue = Nothing
        End Try

    End Sub

    Private Sub TbxWidthTM_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxWidthTM.Leave
        If Val(TbxWidthTM.EditValue) > UCMaterialWidth Then
            TbxWidthTM.Text = UCMaterialWidth
            TbxWidthTM.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Delivered pieces at empty or zero force both the pieces and the weight to 0. Above zero,
    ''' they are capped at the gained pieces; for example, 8 delivered with 5 gained becomes 5. Then
    ''' the weight is recalculated from the width in the CFG size text.
    ''' </summary>
    Private Sub TbxDeliPcCFG_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxDeliPcCFG.EditValueChanged
        If TbxDeliPcCFG.Text.Trim = "" Or Val(TbxDeliPcCFG.EditValue) = 0 Then
            TbxDeliPcCFG.EditValue = 0
            TbxDeliWtCFG.EditValue = 0
            Exit Sub
        End If
        If Val(TbxDeliPcCFG.Text) > Val(TbxGainPcCFG.Text) Then
            TbxDeliPcCFG.EditValue = TbxGainPcCFG.EditValue
        End If
        TbxDeliWtCFG.EditValue = Convert.ToDouble(CalSlitedWtPerCoil(GetWidth(TbxSizeCFG.Text.Trim))) * Val(TbxDeliPcCFG.EditValue)
    End Sub

    ''' <summary>
    ''' Same rule as the CFG handler, using the KFG gain pieces and the KFG size text.
    ''' </summary>
    Private Sub TbxDeliPcKFG_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxDeliPcKFG.EditValueChanged
        If TbxDeliPcKFG.Text.Trim = "" Or Val(TbxDeliPcKFG.EditValue) = 0 Then
            TbxDeliPcKFG.EditValue = 0
            TbxDeliWtKFG.EditValue = 0
            Exit Sub
        End If
        If Val(TbxDeliPcKFG.Text) > Val(TbxGainPCKFG.Text) Then
            TbxDeliPcKFG.EditValue = TbxGainPCKFG.EditValue
        End If
        TbxDeliWtKFG.EditValue = Convert.ToDouble(CalSlitedWtPerCoil(GetWidth(tbxSizeKFG.Text.Trim))) * Val(TbxDeliPcKFG.EditValue)
    End Sub

    ''' <summary>
    ''' Same capping rule, but NFG takes the width straight from its width box instead of parsing
    ''' the size string.
    ''' </summary>
    Private Sub TbxDeliPcNFG_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxDeliPcNFG.EditValueChanged
        If TbxDeliPcNFG.Text.Trim = "" Or Val(TbxDeliPcNFG.EditValue) = 0 Then
            TbxDeliPcNFG.EditValue = 0
            TbxDeliWtNFG.EditValue = 0
            Exit Sub
        End If
        If Val(TbxDeliPcNFG.Text) > Val(TbxGainPcNFG.Text) Then
            TbxDeliPcNFG.EditValue = TbxGainPcNFG.EditValue
        End If
        ' CDec(Val(...)) gives 0 for an empty width, so the weight then depends on what
        ' CalSlitedWtPerCoil returns for zero.
        TbxDeliWtNFG.EditValue = Convert.ToDouble(CalSlitedWtPerCoil(CDec(Val(TbxWidthNFG.EditValue)))) * Val(TbxDeliPcNFG.EditValue)

    End Sub

    ''' <summary>
    ''' Same capping rule as the NFG handler, applied to the TM boxes.
    ''' </summary>
    Private Sub TbxDeliPcTM_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxDeliPcTM.EditValueChanged
        If TbxDeliPcTM.Text.Trim = "" Or Val(TbxDeliPcTM.EditValue) = 0 Then
            TbxDeliPcTM.EditValue = 0
            TbxDeliWtTM.EditValue = 0
            Exit Sub
        End If
        If Val(TbxDeliPcTM.Text) > Val(TbxGainPcTM.Text) Then
            TbxDeliPcTM.EditValue = TbxGainPcTM.EditValue
        End If
        TbxDeliWtTM.EditValue = Convert.ToDouble(CalSlitedWtPerCoil(CDec(Val(TbxWidthTM.EditValue)))) * Val(TbxDeliPcTM.EditValue)

    End Sub
    ''' <summary>
    ''' One handler serves the cut-width spinners of all four panels. Gain pieces are recomputed
    ''' from UCMatUsePC, then the host is told the remaining width changed.
    ''' </summary>
    Private Sub SpnCutW_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpnCutWCFG.EditValueChanged, SpnCutWTM.EditValueChanged, SpnCutWNFG.EditValueChanged, SpnCutWKFG.EditValueChanged
        ChangeGainPC(UCMatUsePC)
        RaiseEvent RemainWidthChanged()
    End Sub

    ''' <summary>
    ''' A change in used length affects both the outer diameter and the weight, so ChangeOD runs
    ''' before ChangeWt.
    ''' </summary>
    Private Sub TbxUseL_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxUseLTM.EditValueChanged, TbxUseLCFG.EditValueChanged, TbxUseLNFG.EditValueChanged, TbxUseLKFG.EditValueChanged
        ChangeOD()
        ChangeWt()
    End Sub
    ''' <summary>
    ''' The inner diameter affects only the outer diameter, so the weight is not recomputed here.
    ''' </summary>
    Private Sub TbxID_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxIDTM.EditValueChanged, TbxIDCFG.EditValueChanged, TbxIDNFG.EditValueChanged, TbxIDKFG.EditValueChanged
        ChangeOD()
    End Sub

    ''' <summary>
    ''' Any size change in any panel can alter the width consumed, so the host is asked to recount
    ''' the remaining width.
    ''' </summary>
    Private Sub TbxSize_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxSizeTM.EditValueChanged, TbxSizeCFG.EditValueChanged, TbxSizeNFG.EditValueChanged, tbxSizeKFG.EditValueChanged
        RaiseEvent RemainWidthChanged()
    End Sub

    ''' <summary>
    ''' Despite its name, this handler is wired to the CFG gain weight and also to the KFG gain
    ''' pieces box, so either edit raises GainWtChanged.
    ''' </summary>
    Private Sub TbxGainWtCFG_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxGainWtCFG.EditValueChanged, TbxGainPCKFG.EditValueChanged
        RaiseEvent GainWtChanged()

    End Sub

#End Region
End Class
