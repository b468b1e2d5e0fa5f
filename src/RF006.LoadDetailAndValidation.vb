' Loads lookup lists into this form's combo boxes, resets the part-code editing controls, fills
' them from one stored part code and checks the input before a save. InitCharSymbolCbo must run
' before ClearControl or LoadDetail, because both select the "NONE" row it inserts into the ten
' symbol combos. Each database method opens and closes the shared sqlconn itself, so none of them
' can run while another holds it open. The text of BtnSave doubles as the form's mode. LoadDetail
' and ClearControl set it to ADD or UPDATE, and ValidateSave reads it to decide whether a
' cancelled customer blocks the save.
Imports System.Data.SqlClient

Partial Public Class RF006
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the symbol table once, puts a "NONE" row at the top and binds ten combos to it, each
    ''' showing descript and returning symbol_id. No Open is needed because SqlDataAdapter.Fill
    ''' opens a closed connection and closes it again. On any error the message is shown and the
    ''' combos are left unbound, which makes the later SelectedIndex = 0 calls in ClearControl fail.
    ''' </summary>
    Private Sub InitCharSymbolCbo()
        Try
            Dim SqlAdapter As New SqlDataAdapter
            SqlAdapter.SelectCommand = sqlconn.CreateCommand
            SqlAdapter.SelectCommand.CommandText = "select symbol_id, descript from cs_part_symbol"

            Dim DtbCharSym1 As New DataTable
            SqlAdapter.Fill(DtbCharSym1)

            ' This row lets a part have no symbol. LoadDetail maps a null column to "NONE", and
            ' ClearControl selects index 0, which is this row because InsertAt puts it first
            ' rather than after the fetched rows.
            Dim DtbNone As DataRow = DtbCharSym1.NewRow
            DtbNone.Item("symbol_id") = "NONE"

            DtbNone.Item("descript") = "-None-"

            DtbCharSym1.Rows.InsertAt(DtbNone, 0)
            '---make a copy for every control in order to avoid datarows mismatch---
            Dim DtbCharSym2 As DataTable = DtbCharSym1.Copy
            Dim DtbCharSym3 As DataTable = DtbCharSym1.Copy
            Dim DtbCharSym4 As DataTable = DtbCharSym1.Copy
            Dim DtbCharSym5 As DataTable = DtbCharSym1.Copy
            Dim DtbCharSym6 As DataTable = DtbCharSym1.Copy
            Dim DtbCharSym7 As DataTable = DtbCharSym1.Copy
            Dim DtbCharSym8 As DataTable = DtbCharSym1.Copy
            Dim DtbCharSym9 As DataTable = DtbCharSym1.Copy
            Dim DtbCharSym10 As DataTable = DtbCharSym1.Copy

            ' In WinForms, combos on one form that are bound to the same DataTable share one
            ' current position. Choosing a symbol in one would then change all ten, which is why
            ' each combo gets its own copy.
            CboCharSym1.DataSource = DtbCharSym1
            CboCharSym1.DisplayMember = "descript"
            CboCharSym1.ValueMember = "symbol_id"
            CboCharSym2.DataSource = DtbCharSym2
            CboCharSym2.DisplayMember = "descript"
            CboCharSym2.ValueMember = "symbol_id"
            CboCharSym3.DataSource = DtbCharSym3
            CboCharSym3.DisplayMember = "descript"
            CboCharSym3.ValueMember = "symbol_id"
            CboCharSym4.DataSource = DtbCharSym4
            CboCharSym4.DisplayMember = "descript"
            CboCharSym4.ValueMember = "symbol_id"
            CboCharSym5.DataSource = DtbCharSym5
            CboCharSym5.DisplayMember = "descript"
            CboCharSym5.ValueMember = "symbol_id"
            CboCharSym6.DataSource = DtbCharSym6
            CboCharSym6.DisplayMember = "descript"
            CboCharSym6.ValueMember = "symbol_id"
            CboCharSym7.DataSource = DtbCharSym7
            CboCharSym7.DisplayMember = "descript"
            CboCharSym7.ValueMember = "symbol_id"
            CboCharSym8.DataSource = DtbCharSym8
            CboCharSym8.DisplayMember = "descript"
            CboCharSym8.ValueMember = "symbol_id"
            CboCharSym9.DataSource = DtbCharSym9
            CboCharSym9.DisplayMember = "descript"
            CboCharSym9.ValueMember = "symbol_id"
            CboCharSym10.DataSource = DtbCharSym10
            CboCharSym10.DisplayMember = "descript"
            CboCharSym10.ValueMember = "symbol_id"

        Catch ex As Exception

            MsgBox(ex.Message)

        End Try
    End Sub


    ''' <summary>
    ''' Fills the material list with codes whose CANCEL_FLAG is null, in code order. Items are
    ''' appended without clearing, so a second call lists every code twice.
    ''' </summary>
    Private Sub GenMatCodeCbo()

        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = "select MAT_CODE from CS_MATERIAL where CANCEL_FLAG is NULL order by MAT_CODE"

            Dim SqlRead As SqlDataReader = sqlcmd.ExecuteReader
            While SqlRead.Read
                CboMatCode.Properties.Items.Add(SqlRead("MAT_CODE").ToString)
            End While

        Catch ex As Exception

            MsgBox(ex.Message)

        Finally
            ' The connection is closed on success or failure. SqlConnection.Open throws if the
            ' connection is already open, so this is what lets the next method call Open again.
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Puts the form into a blank new-part state. It empties text boxes, unticks flags, selects the
    ''' first symbol row and the first tab, and shows the save button as ADD with delete hidden.
    ''' TbxPART_CODE is not cleared, so the code typed stays for the next lookup or save.
    ''' </summary>
    Private Sub ClearControl()
        TbxCustCode.Text = ""
        CboMatCode.Text = ""
        TbxMatSpec.Text = ""
        TbxVALDERIA_SPEC.Text = ""
        TbxVALDERIA_MAT_NAME.Text = ""
        TbxLastSize.Text = ""
        TbxLastProcess.Text = ""
        TbxWeightPerUnit.Text = ""
        TbxOuterRad.Text = ""
        TbxInnerRad.Text = ""
        TbxSkidSize.Text = ""
        TbxPackType.Text = ""
        ChkQ1.Checked = False
        ChkQ2.Checked = False
        ChkLORROZA.Checked = False
        ChkSDCustomer.Checked = False
        tbxSDCustomer.Text = ""
        TbxPartNo.Text = ""
        TbxPartName.Text = ""
        TbxLimitThick.Text = ""
        TbxLimitWidth.Text = ""
        TbxLimitLength.Text = ""
        TbxLimitCross.Text = ""
        ' Spool is chosen by value rather than by text, matching how LoadDetail sets it from the
        ' SPOOL column.
        CboSpool.SelectedValue = "6"
        TbxCamber.Text = ""
        tbxBurr.Text = ""
        TbxCommodityCode.Text = ""
        TbxSample.Text = ""
        TbxMinOD.Text = ""
        TbxMaxOD.Text = ""
        TbxMinID.Text = ""
        TbxMaxID.Text = ""
        CboUpperLower.Text = ""
        TbxSlitted.Text = ""
        TbxMinWT.Text = ""
        TbxMaxWT.Text = ""
        TbxMaxNumPerPallete.Text = ""


        ' Index 0 is the "NONE" row from InitCharSymbolCbo. On a combo with no items, this
        ' assignment throws.
        CboCharSym1.SelectedIndex = 0
        CboCharSym2.SelectedIndex = 0
        CboCharSym3.SelectedIndex = 0
        CboCharSym4.SelectedIndex = 0
        CboCharSym5.SelectedIndex = 0
        CboCharSym6.SelectedIndex = 0
        CboCharSym7.SelectedIndex = 0
        CboCharSym8.SelectedIndex = 0
        CboCharSym9.SelectedIndex = 0
        CboCharSym10.SelectedIndex = 0

        TbxProcess1.Text = ""
        TbxDimention1.Text = ""
        TbxWeight1.Text = ""
        TbxCutCount1.Text = ""
        TbxLeadTime1.Text = ""
        TbxToeOut1.Text = ""
        TbxToeIn1.Text = ""

        TbxProcess2.Text = ""
        TbxDimention2.Text = ""
        TbxWeight2.Text = ""
        TbxCutCount2.Text = ""
        TbxLeadTime2.Text = ""
        TbxToeOut2.Text = ""
        TbxToeIn2.Text = ""

        TbxProcess3.Text = ""
        TbxDimention3.Text = ""
        TbxWeight3.Text = ""
        TbxCutCount3.Text = ""
        TbxLeadTime3.Text = ""
        TbxToeOut3.Text = ""
        TbxToeIn3.Text = ""

        TbxProcess4.Text = ""
        TbxDimention4.Text = ""
        TbxWeight4.Text = ""
        TbxCutCount4.Text = ""
        TbxLeadTime4.Text = ""
        TbxToeOut4.Text = ""
        TbxToeIn4.Text = ""

        TbxProcess5.Text = ""
        TbxDimention5.Text = ""
        TbxWeight5.Text = ""
        TbxCutCount5.Text = ""
        TbxLeadTime5.Text = ""
        TbxToeOut5.Text = ""
        TbxToeIn5.Text = ""

        XtraTabControl1.SelectedTabPageIndex = 0
        TbxUserID.Text = ""
        TbxUpdateTime.Text = ""

        tbxRegisteredBy.Text = ""
        tbxRegisteredTime.Text = ""
        ' The caption is the mode flag. ValidateSave refuses a cancelled customer only while it
        ' reads "ADD", and LoadDetail sets "UPDATE" when a stored row is found.
        BtnSave.Text = "ADD"


        ChkCancelled.Checked = False
        ' With no stored row shown, there is nothing to delete or re-use.
        BtnDelete.Visible = False


        tbxThickPlus.Text = ""
        tbxThickMinus.Text = ""
        tbxThickMin.Text = ""
        tbxThickMax.Text = ""

        tbxWidthPlus.Text = ""
        tbxWidthMinus.Text = ""
        tbxWidthMax.Text = ""
        tbxWidthMin.Text = ""

        tbxLengthPlus.Text = ""
        tbxLengthMinus.Text = ""
        tbxLengthMin.Text = ""
        tbxLengthMax.Text = ""

        tbxCrossPlus.Text = ""
        tbxCrossMinus.Text = ""
        tbxCrossMin.Text = ""
        tbxCrossMax.Text = ""

        tbxMaxBurr.Text = ""
        tbxMaxCamber.Text = ""
        tbxWave.Text = ""
        tbxFlatness.Text = ""

    End Sub

    ''' <summary>
    ''' Looks up the trimmed text of TbxPART_CODE and, if a row exists, copies every column into its
    ''' control. It then switches the form to UPDATE and shows the delete button. If no row matches,
    ''' only the button state changes and every other control keeps its previous value. CheckLevel
    ''' runs after the connection is closed in every outcome.
    ''' </summary>
    Private Sub LoadDetail()
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            ' Both *= conditions are old-style outer joins, so the part row is still returned
            ' without a matching material or customer. In that case MAT_SPEC and CUST_NAME come
            ' back as DBNull, and ToString turns them into empty text. The customer is matched on
            ' the first three characters of the part code, for example part "ABC123" with customer
            ' "ABC". BURR is wrapped in ISNULL, so a missing value shows "0", not blank.
            sqlcmd.CommandText = _
            " SELECT PC.PART_CODE, SUBSTRING(PC.PART_CODE,1,3) CUST_CODE, C.CUST_NAME " & _
            "   , PC.MAT_CODE, M.MAT_SPEC, PC.VALDERIA_SPEC, PC.VALDERIA_MAT_NAME " & _
            "   , PC.LAST_SIZE, PC.LAST_PROCESS, PC.LAST_FACTOR " & _
            "   , PC.LAST_OD, PC.LAST_ID " & _
            "   , PC.LIMIT, PC.SKID_SIZE " & _
            "   , PC.PACK_TYPE, PC.QUALITY_1, PC.QUALITY_2 " & _
            "   , PC.PART_NO, PC.PART_NAME " & _
            "   , PC.LIMIT_CAMBER, PC.LIMIT_MEND, PC.LIMIT_WAVE, PC.LIMIT_MURR " & _
            "   , PC.LIMIT_OTHER, PC.LIMIT_CROSS, PC.LIMIT_WIDTH, PC.LIMIT_HIGHT, PC.LIMIT_THICK " & _
            "   , PC.PROCESS1, PC.SIZE1, PC.FACTOR1, PC.DIVIDE1, PC.TIME1, PC.OD1, PC.ID1 " & _
            "   , PC.PROCESS2, PC.SIZE2, PC.FACTOR2, PC.DIVIDE2, PC.TIME2, PC.OD2, PC.ID2 " & _
            "   , PC.PROCESS3, PC.SIZE3, PC.FACTOR3, PC.DIVIDE3, PC.TIME3, PC.OD3, PC.ID3 " & _
            "   , PC.PROCESS4, PC.SIZE4, PC.FACTOR4, PC.DIVIDE4, PC.TIME4, PC.OD4, PC.ID4 " & _
            "   , PC.PROCESS5, PC.SIZE5, PC.FACTOR5, PC.DIVIDE5, PC.TIME5, PC.OD5, PC.ID5 " & _
            "   , PC.CANCEL_FLAG " & _
            "   , PC.SPOOL, PC.COMMODITY, PC.SAMPLE, PC.MAX_OD, PC.MAX_ID, PC.MIN_OD, PC.MIN_ID " & _
            "   , PC.UPPER_LOWER, PC.SLIT_UL, PC.MAX_WT, PC.MIN_WT, PC.MAX_NO_PALLETE " & _
            "   , PC.CHARACTER_SYMBOL1, PC.CHARACTER_SYMBOL2, PC.CHARACTER_SYMBOL3, PC.CHARACTER_SYMBOL4, PC.CHARACTER_SYMBOL5 " & _
            "   , PC.CHARACTER_SYMBOL6, PC.CHARACTER_SYMBOL7, PC.CHARACTER_SYMBOL8, PC.CHARACTER_SYMBOL9, PC.CHARACTER_SYMBOL10 " & _
            "   , LIMIT_THICK_PLUS, LIMIT_THICK_MINUS, LIMIT_THICK_MAX, LIMIT_THICK_MIN " & _
            "   , LIMIT_WIDTH_PLUS, LIMIT_WIDTH_MINUS, LIMIT_WIDTH_MAX, LIMIT_WIDTH_MIN " & _
            "   , LIMIT_LENGTH_PLUS, LIMIT_LENGTH_MINUS, LIMIT_LENGTH_MAX, LIMIT_LENGTH_MIN " & _
            "   , LIMIT_CROSS_PLUS, LIMIT_CROSS_MINUS, LIMIT_CROSS_MAX, LIMIT_CROSS_MIN " & _
            "   , LIMIT_BURR_MAX, LIMIT_CAMBER_MAX, LIMIT_WAVE_MAX, LIMIT_FLATNESS_MAX " & _
            "   , PC.USER_ID, CONVERT(VARCHAR(30),PC.UPDATE_TIME,113) UPDATE_TIME, PC.CAMBER CAMBER, ISNULL(PC.BURR, 0) BURR " & _
            "   , PC.SD_BY, PC.SD_CUSTOMER_NO, PC.REGISTER_USER_ID, CONVERT(VARCHAR(30),PC.REGISTER_DATE,113) REGISTER_TIME " & _
            "   FROM CS_MATERIAL M, CS_CUSTOMER C, CS_PART_CODE PC " & _
            "   WHERE PC.MAT_CODE *= M.MAT_CODE " & _
            "         AND SUBSTRING(PC.PART_CODE,1,3) *= C.CUST_CODE " & _
            "         AND PC.PART_CODE = @PART_CODE "

            ' The value is passed as a parameter, so quotes in the code need no escaping. Trimming
            ' means surrounding spaces typed by the user do not cause a miss.
            sqlcmd.Parameters.AddWithValue("@PART_CODE", TbxPART_CODE.Text.Trim)

            Dim sqlRead As SqlDataReader = sqlcmd.ExecuteReader
            If sqlRead.Read Then
                ' The stored code is written back, replacing the text the user typed with the
                ' trimmed, stored value.
                TbxPART_CODE.Text = sqlRead("PART_CODE").ToString

                TbxCustCode.Text = sqlRead("CUST_CODE").ToString
                CboMatCode.Text = sqlRead("MAT_CODE").ToString

                TbxMatSpec.Text = sqlRead("MAT_SPEC").ToString
                TbxVALDERIA_SPEC.Text = sqlRead("VALDERIA_SPEC").ToString
                TbxVALDERIA_MAT_NAME.Text = sqlRead("VALDERIA_MAT_NAME").ToString
                TbxLastSize.Text = sqlRead("LAST_SIZE").ToString
                TbxLastProcess.Text = sqlRead("LAST_PROCESS").ToString
                TbxWeightPerUnit.Text = sqlRead("LAST_FACTOR").ToString
                TbxOuterRad.Text = sqlRead("LAST_OD").ToString
                TbxInnerRad.Text = sqlRead("LAST_ID").ToString
                TbxSkidSize.Text = sqlRead("SKID_SIZE").ToString
                TbxPackType.Text = sqlRead("PACK_TYPE").ToString
                ' Only the exact value "*" ticks a quality box. Null or any other text leaves it
                ' unticked.
                ChkQ1.Checked = IIf(sqlRead("QUALITY_1").ToString = "*", True, False)
                ChkQ2.Checked = IIf(sqlRead("QUALITY_2").ToString = "*", True, False)
                ' SD_BY is one column, so at most one of these two boxes is ticked. A null or any
                ' other value leaves both unticked.
                ChkLORROZA.Checked = IIf(sqlRead("SD_BY").ToString = "LORROZA", True, False)
                ChkSDCustomer.Checked = IIf(sqlRead("SD_BY").ToString = "CUSTOMER", True, False)
                tbxSDCustomer.Text = sqlRead("SD_CUSTOMER_NO").ToString
                TbxPartNo.Text = sqlRead("PART_NO").ToString
                TbxPartName.Text = sqlRead("PART_NAME").ToString
                TbxLimitThick.Text = sqlRead("LIMIT_THICK").ToString
                TbxLimitWidth.Text = sqlRead("LIMIT_WIDTH").ToString
                ' The length box is filled from the LIMIT_HIGHT column.
                TbxLimitLength.Text = sqlRead("LIMIT_HIGHT").ToString
                TbxLimitCross.Text = sqlRead("LIMIT_CROSS").ToString
                ' Selection is by value, so the SPOOL text must equal a value in the spool list
                ' for an item to be chosen.
                CboSpool.SelectedValue = sqlRead("SPOOL").ToString
                TbxCommodityCode.Text = sqlRead("COMMODITY").ToString
                TbxSample.Text = sqlRead("SAMPLE").ToString
                TbxMinOD.Text = sqlRead("MIN_OD").ToString
                TbxMaxOD.Text = sqlRead("MAX_OD").ToString
                TbxMinID.Text = sqlRead("MIN_ID").ToString
                TbxMaxID.Text = sqlRead("MAX_ID").ToString
                CboUpperLower.Text = sqlRead("UPPER_LOWER").ToString

                TbxCamber.Text = sqlRead("CAMBER").ToString
                tbxBurr.Text = sqlRead("BURR").ToString

                TbxSlitted.Text = sqlRead("SLIT_UL").ToString
                TbxMinWT.Text = sqlRead("MIN_WT").ToString
                TbxMaxWT.Text = sqlRead("MAX_WT").ToString
                TbxMaxNumPerPallete.Text = sqlRead("MAX_NO_PALLETE").ToString

                ' A null symbol becomes "NONE", the row inserted by InitCharSymbolCbo, so the
                ' combo shows "-None-". Otherwise the stored symbol_id is selected.
                CboCharSym1.SelectedValue = IIf(sqlRead("CHARACTER_SYMBOL1") Is DBNull.Value, "NONE", sqlRead("CHARACTER_SYMBOL1").ToString)
                CboCharSym2.SelectedValue = IIf(sqlRead("CHARACTER_SYMBOL2") Is DBNull.Value, "NONE", sqlRead("CHARACTER_SYMBOL2").ToString)
                CboCharSym3.SelectedValue = IIf(sqlRead("CHARACTER_SYMBOL3") Is DBNull.Value, "NONE", sqlRead("CHARACTER_SYMBOL3").ToString)
                CboCharSym4.SelectedValue = IIf(sqlRead("CHARACTER_SYMBOL4") Is DBNull.Value, "NONE", sqlRead("CHARACTER_SYMBOL4").ToString)
                CboCharSym5.SelectedValue = IIf(sqlRead("CHARACTER_SYMBOL5") Is DBNull.Value, "NONE", sqlRead("CHARACTER_SYMBOL5").ToString)
                CboCharSym6.SelectedValue = IIf(sqlRead("CHARACTER_SYMBOL6") Is DBNull.Value, "NONE", sqlRead("CHARACTER_SYMBOL6").ToString)
                CboCharSym7.SelectedValue = IIf(sqlRead("CHARACTER_SYMBOL7") Is DBNull.Value, "NONE", sqlRead("CHARACTER_SYMBOL7").ToString)
                CboCharSym8.SelectedValue = IIf(sqlRead("CHARACTER_SYMBOL8") Is DBNull.Value, "NONE", sqlRead("CHARACTER_SYMBOL8").ToString)
                CboCharSym9.SelectedValue = IIf(sqlRead("CHARACTER_SYMBOL9") Is DBNull.Value, "NONE", sqlRead("CHARACTER_SYMBOL9").ToString)
                CboCharSym10.SelectedValue = IIf(sqlRead("CHARACTER_SYMBOL10") Is DBNull.Value, "NONE", sqlRead("CHARACTER_SYMBOL10").ToString)

                TbxProcess1.Text = sqlRead("PROCESS1").ToString
                TbxDimention1.Text = sqlRead("SIZE1").ToString
                TbxWeight1.Text = sqlRead("FACTOR1").ToString
                TbxCutCount1.Text = sqlRead("DIVIDE1").ToString
                TbxLeadTime1.Text = sqlRead("TIME1").ToString
                TbxToeOut1.Text = sqlRead("OD1").ToString
                TbxToeIn1.Text = sqlRead("ID1").ToString

                TbxProcess2.Text = sqlRead("PROCESS2").ToString
                TbxDimention2.Text = sqlRead("SIZE2").ToString
                TbxWeight2.Text = sqlRead("FACTOR2").ToString
                TbxCutCount2.Text = sqlRead("DIVIDE2").ToString
                TbxLeadTime2.Text = sqlRead("TIME2").ToString
                TbxToeOut2.Text = sqlRead("OD2").ToString
                TbxToeIn2.Text = sqlRead("ID2").ToString

                TbxProcess3.Text = sqlRead("PROCESS3").ToString
                TbxDimention3.Text = sqlRead("SIZE3").ToString
                TbxWeight3.Text = sqlRead("FACTOR3").ToString
                TbxCutCount3.Text = sqlRead("DIVIDE3").ToString
                TbxLeadTime3.Text = sqlRead("TIME3").ToString
                TbxToeOut3.Text = sqlRead("OD3").ToString
                TbxToeIn3.Text = sqlRead("ID3").ToString

                TbxProcess4.Text = sqlRead("PROCESS4").ToString
                TbxDimention4.Text = sqlRead("SIZE4").ToString
                TbxWeight4.Text = sqlRead("FACTOR4").ToString
                TbxCutCount4.Text = sqlRead("DIVIDE4").ToString
                TbxLeadTime4.Text = sqlRead("TIME4").ToString
                TbxToeOut4.Text = sqlRead("OD4").ToString
                TbxToeIn4.Text = sqlRead("ID4").ToString

                TbxProcess5.Text = sqlRead("PROCESS5").ToString
                TbxDimention5.Text = sqlRead("SIZE5").ToString
                TbxWeight5.Text = sqlRead("FACTOR5").ToString
                TbxCutCount5.Text = sqlRead("DIVIDE5").ToString
                TbxLeadTime5.Text = sqlRead("TIME5").ToString
                TbxToeOut5.Text = sqlRead("OD5").ToString
                TbxToeIn5.Text = sqlRead("ID5").ToString

                tbxThickPlus.Text = sqlRead("LIMIT_THICK_PLUS").ToString
                tbxThickMinus.Text = sqlRead("LIMIT_THICK_MINUS").ToString
                tbxThickMin.Text = sqlRead("LIMIT_THICK_MIN").ToString
                tbxThickMax.Text = sqlRead("LIMIT_THICK_MAX").ToString

                tbxWidthPlus.Text = sqlRead("LIMIT_WIDTH_PLUS").ToString
                tbxWidthMinus.Text = sqlRead("LIMIT_WIDTH_MINUS").ToString
                tbxWidthMin.Text = sqlRead("LIMIT_WIDTH_MIN").ToString
                tbxWidthMax.Text = sqlRead("LIMIT_WIDTH_MAX").ToString

                tbxThickMax.Text = sqlRead("LIMIT_THICK_MAX").ToString

                tbxLengthPlus.Text = sqlRead("LIMIT_LENGTH_PLUS").ToString
                tbxLengthMinus.Text = sqlRead("LIMIT_LENGTH_MINUS").ToString
                tbxLengthMin.Text = sqlRead("LIMIT_LENGTH_MIN").ToString
                tbxLengthMax.Text = sqlRead("LIMIT_LENGTH_MAX").ToString

                tbxCrossPlus.Text = sqlRead("LIMIT_CROSS_PLUS").ToString
                tbxCrossMinus.Text = sqlRead("LIMIT_CROSS_MINUS").ToString
                tbxCrossMin.Text = sqlRead("LIMIT_CROSS_MIN").ToString
                tbxCrossMax.Text = sqlRead("LIMIT_CROSS_MAX").ToString

                tbxMaxBurr.Text = sqlRead("LIMIT_BURR_MAX").ToString
                tbxMaxCamber.Text = sqlRead("LIMIT_CAMBER_MAX").ToString
                tbxWave.Text = sqlRead("LIMIT_WAVE_MAX").ToString
                tbxFlatness.Text = sqlRead("LIMIT_FLATNESS_MAX").ToString

                TbxUserID.Text = sqlRead("USER_ID").ToString
                TbxUpdateTime.Text = sqlRead("UPDATE_TIME").ToString


                tbxRegisteredBy.Text = sqlRead("REGISTER_USER_ID").ToString
                tbxRegisteredTime.Text = sqlRead("REGISTER_TIME").ToString

                ' "*" marks the part as cancelled. The delete button then offers RE-USE for a
                ' cancelled part and DELETE for an active one.
                ChkCancelled.Checked = IIf(sqlRead("CANCEL_FLAG").ToString = "*", True, False)
                BtnSave.Text = "UPDATE"
                If ChkCancelled.Checked = True Then
                    BtnDelete.Text = "RE-USE"
                Else
                    BtnDelete.Text = "DELETE"
                End If

                BtnDelete.Visible = True


            Else
                ' A code that does not exist is treated as a new part. The other fields are not
                ' cleared here.
                BtnSave.Text = "ADD"

                BtnDelete.Visible = False
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
            ' Because this call sits in Finally, CheckLevel runs after a found row, after a miss
            ' and after an error.
            CheckLevel()

        End Try
    End Sub

    ''' <summary>
    ''' Returns False at the first failed check, after showing a message and, for the two input
    ''' checks, moving focus to the field concerned. The checks run in this order: part code
    ''' present, customer document number when SD by customer is ticked, then the customer's cancel
    ''' flag in the database. True means every check passed or did not apply.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        ' A code made only of spaces fails here too, as the save trims it.
        If TbxPART_CODE.Text.Trim = "" Then
            MsgBox("Please Fill [Part Code] Before Save.")
            TbxPART_CODE.Focus()
            Return False
        End If


        ' The document number is required only when the customer SD box is ticked. The LORROZA
        ' choice needs none.
        If ChkSDCustomer.Checked And tbxSDCustomer.Text.Trim = "" Then
            MsgBox("Please Fill [Customer Document No.] Before Save.")
            tbxSDCustomer.Focus()
            Return False
        End If

        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            ' The customer is found by TbxCustCode as it stands on the form. If the code has no
            ' CS_CUSTOMER row, Read returns False and this check does not block the save.
            sqlcmd.CommandText = "select CANCEL_FLAG FROM CS_CUSTOMER WHERE CUST_CODE = @CUST_CODE "
            sqlcmd.Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text.Trim)

            Dim sqlread As SqlDataReader = sqlcmd.ExecuteReader

            If sqlread.Read Then
                ' Only adding is blocked. An existing part of a cancelled customer can still be
                ' updated, because BtnSave then reads "UPDATE".
                If sqlread("CANCEL_FLAG").ToString = "*" And BtnSave.Text = "ADD" Then


                    MsgBox("Customer " & TbxCustCode.Text & " is already cancelled. Can not create part code")
                    ' Returning inside Try still runs Finally, so the connection is closed before
                    ' False reaches the caller.
                    Return False
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            sqlconn.Close()

        End Try


        Return True
    End Function


End Class
