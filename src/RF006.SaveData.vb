' Saves the part record shown on the form by calling one stored procedure with the form's values
' as named parameters, then reports either success or the error text in a message box. SaveData
' reads each control and turns blank trimmed text into database NULL. It passes a single action
' code chosen from TbxPART_CODE.IsDataExist, so one call covers both cases. It uses the shared
' connection sqlconn, opening it at the start and closing it in Finally, so the connection must be
' closed when the method is entered. Text fields go to the procedure as strings, and any
' conversion is left to the procedure's parameter types.
Partial Public Class RF006
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nothing is returned and no database error escapes, because errors are shown with MsgBox and
    ''' swallowed. A caller can tell success from failure only by the message the user sees.
    ''' </summary>
    Private Sub SaveData()

        '//Update data
        Dim mAction As String

        ' IIf returns Object, and the string is converted implicitly into mAction. The procedure
        ' receives "U" when IsDataExist is True and "A" otherwise, and this is the only parameter
        ' that differs between the two cases.
        mAction = IIf(TbxPART_CODE.IsDataExist, "U", "A")

        ' Everything from Open to ExecuteNonQuery sits inside Try. A failed open, a bad parameter
        ' and a procedure error therefore all end in the same MsgBox and then Finally.
        Try
            ' If sqlconn is already open, Open throws InvalidOperationException. That exception is
            ' caught, and Finally then closes the connection anyway.
            sqlconn.Open()
            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' With CommandType.StoredProcedure, SqlClient binds the parameters below by name.
            ' Their order need not match the procedure's declaration, but each name must exist
            ' there.
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[RF006_PROC001]"

            cmd.Parameters.AddWithValue("@p_ACTION", mAction)
            ' The part code is trimmed but never turned into NULL, so a blank code is sent as an
            ' empty string. For example, " P-01 " is sent as "P-01".
            cmd.Parameters.AddWithValue("@p_part_code", TbxPART_CODE.Text.Trim)
            ' This is the pattern used for most fields below: trim the text, and send DBNull.Value
            ' (SQL NULL) if nothing remains. For example, "   " becomes NULL and " 12.5 " becomes
            ' "12.5". AddWithValue takes the SQL type from the runtime value, so non-null text
            ' goes as a string. IIf evaluates both branches, so Trim runs in each.
            cmd.Parameters.AddWithValue("@p_mat_code", IIf(CboMatCode.Text.Trim = "", DBNull.Value, CboMatCode.Text.Trim))
            cmd.Parameters.AddWithValue("@p_VALDERIA_SPEC", IIf(TbxVALDERIA_SPEC.Text.Trim = "", DBNull.Value, TbxVALDERIA_SPEC.Text.Trim))
            cmd.Parameters.AddWithValue("@p_VALDERIA_MAT_NAME", IIf(TbxVALDERIA_MAT_NAME.Text.Trim = "", DBNull.Value, TbxVALDERIA_MAT_NAME.Text.Trim))
            ' Only the last size is upper-cased, so " 10x20 " is sent as "10X20".
            cmd.Parameters.AddWithValue("@p_last_size", IIf(TbxLastSize.Text.Trim = "", DBNull.Value, TbxLastSize.Text.Trim.ToUpper))
            cmd.Parameters.AddWithValue("@p_last_process", IIf(TbxLastProcess.Text.Trim = "", DBNull.Value, TbxLastProcess.Text.Trim))
            cmd.Parameters.AddWithValue("@p_last_factor", IIf(TbxWeightPerUnit.Text.Trim = "", DBNull.Value, TbxWeightPerUnit.Text.Trim))
            cmd.Parameters.AddWithValue("@p_last_od", IIf(TbxOuterRad.Text.Trim = "", DBNull.Value, TbxOuterRad.Text.Trim))
            cmd.Parameters.AddWithValue("@p_last_id", IIf(TbxInnerRad.Text.Trim = "", DBNull.Value, TbxInnerRad.Text.Trim))
            ' This limit is always NULL, whatever the form shows.
            cmd.Parameters.AddWithValue("@p_limit", DBNull.Value)
            cmd.Parameters.AddWithValue("@p_skid_size", IIf(TbxSkidSize.Text.Trim = "", DBNull.Value, TbxSkidSize.Text.Trim))
            cmd.Parameters.AddWithValue("@p_pack_type", IIf(TbxPackType.Text.Trim = "", DBNull.Value, TbxPackType.Text.Trim))
            ' A ticked box sends "*". An unticked box sends NULL rather than an empty string.
            cmd.Parameters.AddWithValue("@p_quality_1", IIf(ChkQ1.Checked, "*", DBNull.Value))
            cmd.Parameters.AddWithValue("@p_quality_2", IIf(ChkQ2.Checked, "*", DBNull.Value))

            ' These start as empty strings, not DBNull. With neither box ticked, both @p_sd_by and
            ' @p_sd_no therefore receive "" instead of NULL.
            Dim sdby As String = ""
            Dim sdno As String = ""
            If ChkLORROZA.Checked = True Then
                ' Ticking only LORROZA sends ("LORROZA", ""), because the number is cleared.
                sdby = "LORROZA"
                sdno = ""
            End If
            ' This check runs after the LORROZA one, so if both boxes are ticked the customer
            ' wins and its number is used.
            If ChkSDCustomer.Checked = True Then
                sdby = "CUSTOMER"
                ' The customer number is sent even when blank: a ticked box with an empty text
                ' gives ("CUSTOMER", "").
                sdno = tbxSDCustomer.Text.Trim
            End If

            cmd.Parameters.AddWithValue("@p_sd_by", sdby)
            cmd.Parameters.AddWithValue("@p_sd_no", sdno)
            cmd.Parameters.AddWithValue("@p_part_no", IIf(TbxPartNo.Text.Trim = "", DBNull.Value, TbxPartNo.Text.Trim))
            cmd.Parameters.AddWithValue("@p_part_name", IIf(TbxPartName.Text.Trim = "", DBNull.Value, TbxPartName.Text.Trim))
            ' These five limits are always sent as NULL. The limits the form actually supplies
            ' come from the Tbx limit boxes and the plus/minus/min/max boxes further down.
            cmd.Parameters.AddWithValue("@p_limit_camber", DBNull.Value)
            cmd.Parameters.AddWithValue("@p_limit_mend", DBNull.Value)
            cmd.Parameters.AddWithValue("@p_limit_wave", DBNull.Value)
            cmd.Parameters.AddWithValue("@p_limit_murr", DBNull.Value)
            cmd.Parameters.AddWithValue("@p_limit_other", DBNull.Value)


            cmd.Parameters.AddWithValue("@p_limit_cross", IIf(TbxLimitCross.Text.Trim = "", DBNull.Value, TbxLimitCross.Text.Trim))
            cmd.Parameters.AddWithValue("@p_limit_width", IIf(TbxLimitWidth.Text.Trim = "", DBNull.Value, TbxLimitWidth.Text.Trim))
            cmd.Parameters.AddWithValue("@p_limit_hight", IIf(TbxLimitLength.Text.Trim = "", DBNull.Value, TbxLimitLength.Text.Trim))
            cmd.Parameters.AddWithValue("@p_limit_thick", IIf(TbxLimitThick.Text.Trim = "", DBNull.Value, TbxLimitThick.Text.Trim))

            ' A selected value is passed as the object it is, so its SQL type follows that
            ' object's runtime type. When nothing is selected (Nothing), the parameter gets NULL.
            cmd.Parameters.AddWithValue("@p_spool", IIf(CboSpool.SelectedValue Is Nothing, DBNull.Value, CboSpool.SelectedValue))

            ' Camber, burr and commodity compare Text without Trim. Surrounding spaces are kept,
            ' and whitespace-only text such as "  " is sent as is rather than as NULL.
            cmd.Parameters.AddWithValue("@p_CAMBER", IIf(TbxCamber.Text = "", DBNull.Value, TbxCamber.Text))
            cmd.Parameters.AddWithValue("@p_BURR", IIf(tbxBurr.Text = "", DBNull.Value, tbxBurr.Text))
            cmd.Parameters.AddWithValue("@p_commodity", IIf(TbxCommodityCode.Text = "", DBNull.Value, TbxCommodityCode.Text))
            cmd.Parameters.AddWithValue("@p_sample", IIf(TbxSample.Text.Trim = "", DBNull.Value, TbxSample.Text.Trim))

            cmd.Parameters.AddWithValue("@p_max_od", IIf(TbxMaxOD.Text.Trim = "", DBNull.Value, TbxMaxOD.Text.Trim))
            cmd.Parameters.AddWithValue("@p_min_od", IIf(TbxMinOD.Text.Trim = "", DBNull.Value, TbxMinOD.Text.Trim))
            cmd.Parameters.AddWithValue("@p_max_id", IIf(TbxMaxID.Text.Trim = "", DBNull.Value, TbxMaxID.Text.Trim))
            cmd.Parameters.AddWithValue("@p_min_id", IIf(TbxMinID.Text.Trim = "", DBNull.Value, TbxMinID.Text.Trim))
            ' This also compares untrimmed text, so a value consisting only of spaces reaches the
            ' procedure unchanged.
            cmd.Parameters.AddWithValue("@p_upper_lower", IIf(CboUpperLower.Text = "", DBNull.Value, CboUpperLower.Text))
            cmd.Parameters.AddWithValue("@p_slit_ul", IIf(TbxSlitted.Text.Trim = "", DBNull.Value, TbxSlitted.Text.Trim))
            cmd.Parameters.AddWithValue("@p_max_wt", IIf(TbxMaxWT.Text.Trim = "", DBNull.Value, TbxMaxWT.Text.Trim))
            cmd.Parameters.AddWithValue("@p_min_wt", IIf(TbxMinWT.Text.Trim = "", DBNull.Value, TbxMinWT.Text.Trim))
            cmd.Parameters.AddWithValue("@p_max_no_pallete", IIf(TbxMaxNumPerPallete.Text.Trim = "", DBNull.Value, TbxMaxNumPerPallete.Text.Trim))


            ' Five process rows follow, numbered 1 to 5. Each row sends process, size, factor,
            ' divide, time, od and id. Every field is checked on its own, so a partly filled row
            ' sends its values alongside NULLs.
            cmd.Parameters.AddWithValue("@p_process1", IIf(TbxProcess1.Text.Trim = "", DBNull.Value, TbxProcess1.Text.Trim))
            cmd.Parameters.AddWithValue("@p_size1", IIf(TbxDimention1.Text.Trim = "", DBNull.Value, TbxDimention1.Text.Trim))
            cmd.Parameters.AddWithValue("@p_factor1", IIf(TbxWeight1.Text.Trim = "", DBNull.Value, TbxWeight1.Text.Trim))
            cmd.Parameters.AddWithValue("@p_divide1", IIf(TbxCutCount1.Text.Trim = "", DBNull.Value, TbxCutCount1.Text.Trim))
            cmd.Parameters.AddWithValue("@p_time1", IIf(TbxLeadTime1.Text.Trim = "", DBNull.Value, TbxLeadTime1.Text.Trim))
            cmd.Parameters.AddWithValue("@p_od1", IIf(TbxToeOut1.Text.Trim = "", DBNull.Value, TbxToeOut1.Text.Trim))
            cmd.Parameters.AddWithValue("@p_id1", IIf(TbxToeIn1.Text.Trim = "", DBNull.Value, TbxToeIn1.Text.Trim))


            cmd.Parameters.AddWithValue("@p_process2", IIf(TbxProcess2.Text.Trim = "", DBNull.Value, TbxProcess2.Text.Trim))
            cmd.Parameters.AddWithValue("@p_size2", IIf(TbxDimention2.Text.Trim = "", DBNull.Value, TbxDimention2.Text.Trim))
            cmd.Parameters.AddWithValue("@p_factor2", IIf(TbxWeight2.Text.Trim = "", DBNull.Value, TbxWeight2.Text.Trim))
            cmd.Parameters.AddWithValue("@p_divide2", IIf(TbxCutCount2.Text.Trim = "", DBNull.Value, TbxCutCount2.Text.Trim))
            cmd.Parameters.AddWithValue("@p_time2", IIf(TbxLeadTime2.Text.Trim = "", DBNull.Value, TbxLeadTime2.Text.Trim))
            cmd.Parameters.AddWithValue("@p_od2", IIf(TbxToeOut2.Text.Trim = "", DBNull.Value, TbxToeOut2.Text.Trim))
            cmd.Parameters.AddWithValue("@p_id2", IIf(TbxToeIn2.Text.Trim = "", DBNull.Value, TbxToeIn2.Text.Trim))


            cmd.Parameters.AddWithValue("@p_process3", IIf(TbxProcess3.Text.Trim = "", DBNull.Value, TbxProcess3.Text.Trim))
            cmd.Parameters.AddWithValue("@p_size3", IIf(TbxDimention3.Text.Trim = "", DBNull.Value, TbxDimention3.Text.Trim))
            cmd.Parameters.AddWithValue("@p_factor3", IIf(TbxWeight3.Text.Trim = "", DBNull.Value, TbxWeight3.Text.Trim))
            cmd.Parameters.AddWithValue("@p_divide3", IIf(TbxCutCount3.Text.Trim = "", DBNull.Value, TbxCutCount3.Text.Trim))
            cmd.Parameters.AddWithValue("@p_time3", IIf(TbxLeadTime3.Text.Trim = "", DBNull.Value, TbxLeadTime3.Text.Trim))
            cmd.Parameters.AddWithValue("@p_od3", IIf(TbxToeOut3.Text.Trim = "", DBNull.Value, TbxToeOut3.Text.Trim))
            cmd.Parameters.AddWithValue("@p_id3", IIf(TbxToeIn3.Text.Trim = "", DBNull.Value, TbxToeIn3.Text.Trim))


            cmd.Parameters.AddWithValue("@p_process4", IIf(TbxProcess4.Text.Trim = "", DBNull.Value, TbxProcess4.Text.Trim))
            cmd.Parameters.AddWithValue("@p_size4", IIf(TbxDimention4.Text.Trim = "", DBNull.Value, TbxDimention4.Text.Trim))
            cmd.Parameters.AddWithValue("@p_factor4", IIf(TbxWeight4.Text.Trim = "", DBNull.Value, TbxWeight4.Text.Trim))
            cmd.Parameters.AddWithValue("@p_divide4", IIf(TbxCutCount4.Text.Trim = "", DBNull.Value, TbxCutCount4.Text.Trim))
            cmd.Parameters.AddWithValue("@p_time4", IIf(TbxLeadTime4.Text.Trim = "", DBNull.Value, TbxLeadTime4.Text.Trim))
            cmd.Parameters.AddWithValue("@p_od4", IIf(TbxToeOut4.Text.Trim = "", DBNull.Value, TbxToeOut4.Text.Trim))
            cmd.Parameters.AddWithValue("@p_id4", IIf(TbxToeIn4.Text.Trim = "", DBNull.Value, TbxToeIn4.Text.Trim))


            cmd.Parameters.AddWithValue("@p_process5", IIf(TbxProcess5.Text.Trim = "", DBNull.Value, TbxProcess5.Text.Trim))
            cmd.Parameters.AddWithValue("@p_size5", IIf(TbxDimention5.Text.Trim = "", DBNull.Value, TbxDimention5.Text.Trim))
            cmd.Parameters.AddWithValue("@p_factor5", IIf(TbxWeight5.Text.Trim = "", DBNull.Value, TbxWeight5.Text.Trim))
            cmd.Parameters.AddWithValue("@p_divide5", IIf(TbxCutCount5.Text.Trim = "", DBNull.Value, TbxCutCount5.Text.Trim))
            cmd.Parameters.AddWithValue("@p_time5", IIf(TbxLeadTime5.Text.Trim = "", DBNull.Value, TbxLeadTime5.Text.Trim))
            cmd.Parameters.AddWithValue("@p_od5", IIf(TbxToeOut5.Text.Trim = "", DBNull.Value, TbxToeOut5.Text.Trim))
            cmd.Parameters.AddWithValue("@p_id5", IIf(TbxToeIn5.Text.Trim = "", DBNull.Value, TbxToeIn5.Text.Trim))


            ' Ten symbol selections, numbered 1 to 10, follow the same rule as @p_spool: the
            ' selected object, or NULL when nothing is selected.
            cmd.Parameters.AddWithValue("@p_CHAR_SYM1", IIf(CboCharSym1.SelectedValue Is Nothing, DBNull.Value, CboCharSym1.SelectedValue))
            cmd.Parameters.AddWithValue("@p_CHAR_SYM2", IIf(CboCharSym2.SelectedValue Is Nothing, DBNull.Value, CboCharSym2.SelectedValue))
            cmd.Parameters.AddWithValue("@p_CHAR_SYM3", IIf(CboCharSym3.SelectedValue Is Nothing, DBNull.Value, CboCharSym3.SelectedValue))
            cmd.Parameters.AddWithValue("@p_CHAR_SYM4", IIf(CboCharSym4.SelectedValue Is Nothing, DBNull.Value, CboCharSym4.SelectedValue))
            cmd.Parameters.AddWithValue("@p_CHAR_SYM5", IIf(CboCharSym5.SelectedValue Is Nothing, DBNull.Value, CboCharSym5.SelectedValue))
            cmd.Parameters.AddWithValue("@p_CHAR_SYM6", IIf(CboCharSym6.SelectedValue Is Nothing, DBNull.Value, CboCharSym6.SelectedValue))
            cmd.Parameters.AddWithValue("@p_CHAR_SYM7", IIf(CboCharSym7.SelectedValue Is Nothing, DBNull.Value, CboCharSym7.SelectedValue))
            cmd.Parameters.AddWithValue("@p_CHAR_SYM8", IIf(CboCharSym8.SelectedValue Is Nothing, DBNull.Value, CboCharSym8.SelectedValue))
            cmd.Parameters.AddWithValue("@p_CHAR_SYM9", IIf(CboCharSym9.SelectedValue Is Nothing, DBNull.Value, CboCharSym9.SelectedValue))
            cmd.Parameters.AddWithValue("@p_CHAR_SYM10", IIf(CboCharSym10.SelectedValue Is Nothing, DBNull.Value, CboCharSym10.SelectedValue))


            ' Thickness, width, length and cross each send plus, minus, min and max values,
            ' sixteen parameters in all, each blank-to-NULL. Nothing here checks min against max
            ' or plus against minus.
            cmd.Parameters.AddWithValue("@p_limit_thick_plus", IIf(tbxThickPlus.Text.Trim = "", DBNull.Value, tbxThickPlus.Text.Trim))
            cmd.Parameters.AddWithValue("@p_limit_thick_minus", IIf(tbxThickMinus.Text.Trim = "", DBNull.Value, tbxThickMinus.Text.Trim))
            cmd.Parameters.AddWithValue("@p_limit_thick_min", IIf(tbxThickMin.Text.Trim = "", DBNull.Value, tbxThickMin.Text.Trim))
            cmd.Parameters.AddWithValue("@p_limit_thick_max", IIf(tbxThickMax.Text.Trim = "", DBNull.Value, tbxThickMax.Text.Trim))

            cmd.Parameters.AddWithValue("@p_limit_width_plus", IIf(tbxWidthPlus.Text.Trim = "", DBNull.Value, tbxWidthPlus.Text.Trim))
            cmd.Parameters.AddWithValue("@p_limit_width_minus", IIf(tbxWidthMinus.Text.Trim = "", DBNull.Value, tbxWidthMinus.Text.Trim))
            cmd.Parameters.AddWithValue("@p_limit_width_min", IIf(tbxWidthMin.Text.Trim = "", DBNull.Value, tbxWidthMin.Text.Trim))
            cmd.Parameters.AddWithValue("@p_limit_width_max", IIf(tbxWidthMax.Text.Trim = "", DBNull.Value, tbxWidthMax.Text.Trim))


            cmd.Parameters.AddWithValue("@p_limit_length_plus", IIf(tbxLengthPlus.Text.Trim = "", DBNull.Value, tbxLengthPlus.Text.Trim))
            cmd.Parameters.AddWithValue("@p_limit_length_minus", IIf(tbxLengthMinus.Text.Trim = "", DBNull.Value, tbxLengthMinus.Text.Trim))
            cmd.Parameters.AddWithValue("@p_limit_length_min", IIf(tbxLengthMin.Text.Trim = "", DBNull.Value, tbxLengthMin.Text.Trim))
            cmd.Parameters.AddWithValue("@p_limit_length_max", IIf(tbxLengthMax.Text.Trim = "", DBNull.Value, tbxLengthMax.Text.Trim))

            cmd.Parameters.AddWithValue("@p_limit_cross_plus", IIf(tbxCrossPlus.Text.Trim = "", DBNull.Value, tbxCrossPlus.Text.Trim))
            cmd.Parameters.AddWithValue("@p_limit_cross_minus", IIf(tbxCrossMinus.Text.Trim = "", DBNull.Value, tbxCrossMinus.Text.Trim))
            cmd.Parameters.AddWithValue("@p_limit_cross_min", IIf(tbxCrossMin.Text.Trim = "", DBNull.Value, tbxCrossMin.Text.Trim))
            cmd.Parameters.AddWithValue("@p_limit_cross_max", IIf(tbxCrossMax.Text.Trim = "", DBNull.Value, tbxCrossMax.Text.Trim))

            cmd.Parameters.AddWithValue("@p_limit_burr_max", IIf(tbxMaxBurr.Text.Trim = "", DBNull.Value, tbxMaxBurr.Text.Trim))
            cmd.Parameters.AddWithValue("@p_limit_camber_max", IIf(tbxMaxCamber.Text.Trim = "", DBNull.Value, tbxMaxCamber.Text.Trim))
            cmd.Parameters.AddWithValue("@p_limit_wave_max", IIf(tbxWave.Text.Trim = "", DBNull.Value, tbxWave.Text.Trim))
            cmd.Parameters.AddWithValue("@p_limit_flatness_max", IIf(tbxFlatness.Text.Trim = "", DBNull.Value, tbxFlatness.Text.Trim))
            ' LoginUser is passed as is, without the blank-to-NULL rule applied to the form
            ' fields.
            cmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)

            ' The affected-row count is ignored. The success message appears whenever the call
            ' returns without an exception, whatever the procedure changed.
            cmd.ExecuteNonQuery()
            MsgBox("Save Data Completed.")

        Catch ex As Exception
            ' Only the message text is shown. The exception is not rethrown, so the caller carries
            ' on after a failed save.
            MsgBox(ex.Message)
        Finally
            ' This runs after success and after failure alike. It returns the shared connection to
            ' the closed state that the Open at the start of the next save requires.
            sqlconn.Close()
        End Try


    End Sub

End Class
