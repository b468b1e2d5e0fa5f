' Resets and reloads the cutting-result entry form. The clear methods blank or default its inputs,
' and the loader methods fill combos, check-machine fields and the knife-setting table from SQL
' Server through the shared sqlconn connection, which each reader-based query opens and then
' closes in Finally. The IsInspectionCustomer flag is reset by ClearControl, set by
' LoadIsInspectionCustomer and read by LoadCheckMCDetail to decide the tab page state.
' LoadCheckMCDetail and LoadKnifeSettingDetail take their keys from TbxOrderSheetNo, CboJobNo and
' TbxCheckMatNo, so those must hold the chosen order, job and material before either is called.
' Small DataTable helpers find the highest item number, renumber items and total a column.
Imports System.io
Imports DevExpress.XtraEditors.Controls

Imports FenvoRix.DateFunction
Imports System.Windows.Forms
Imports System.Drawing.Printing
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Drawing

Imports FenvoRix.FormFunction

Partial Public Class CSCTR2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Expands every master row in the view, by data row index from 0 to DataRowCount - 1, inside
    ''' BeginUpdate/EndUpdate so the grid repaints once; the Finally makes sure EndUpdate runs even
    ''' if an expand throws, so the view is never left locked.
    ''' </summary>
    Sub ExpandAllRows(ByVal View As GridView)
        View.BeginUpdate()
        Try
            Dim nRows As Integer = View.DataRowCount
            For i As Integer = 0 To nRows - 1
                View.SetMasterRowExpanded(i, True)
            Next i
        Finally
            View.EndUpdate()
        End Try
    End Sub

    ''' <summary>
    ''' Turns a database image column into an Image. DBNull yields Nothing, and any value that is
    ''' not a Byte array fails the cast with an exception; Length is read late-bound from the Object
    ''' parameter.
    ''' </summary>
    Private Function ImageFromStream(ByVal DataStream As Object) As Image
        If DataStream Is System.DBNull.Value Then
            Return Nothing
        End If
        Dim s As MemoryStream = New MemoryStream(CType(DataStream, Byte()), 0, DataStream.Length)
        Return Image.FromStream(s)
    End Function

    ''' <summary>
    ''' Puts the main entry screen back to its starting state for a new material. Most text boxes
    ''' become empty, but the actual cut date is set to today's date from THDateNow, and the
    ''' knife-setting thickness fields become "0".
    ''' </summary>
    Private Sub ClearControl()
        '##Clear Control           
        TbxMatNo.Text = ""
        lblCuttingMatCheckResult.Text = ""
        lblCuttingMatCheckResult.BackColor = Color.Transparent

        TbxMatNoCheck.Text = ""
        ' The check box stays hidden and Submit stays disabled until a new material check is made.
        TbxMatNoCheck.Visible = False
        BtnSubmit.Enabled = False
        TbxJobType.Text = ""
        TbxCutMachine.Text = ""
        TbxActualCutDate.Text = THDateNow()
        TbxResultBy.Text = ""
        TbxCustCode.Text = ""
        TbxCustName.Text = ""
        TbxDeliveryTo.Text = ""
        TbxDeliveryDate.Text = ""
        TbxDeliveryTime.Text = ""
        TbxPalleteNo.Text = ""
        TbxMatRemainQty.Text = ""
        TbxMatRemainWt.Text = ""
        TbxPONo.Text = ""
        TbxUseQty.Text = ""
        TbxUseWt.Text = ""
        TbxMatSpec.Text = ""
        TbxMatSize.Text = ""
        TbxMatID.Text = ""
        TbxMatOD.Text = ""
        TbxScrapTo.Text = ""
        TbxCutL.Text = ""
        TbxUseL.Text = ""
        TbxEYE.Text = ""
        TbxMatTemper.Text = ""
        TbxMatAlloy.Text = ""
        TbxCondition.Text = ""
        TbxScrapKGs.Text = ""
        TbxTopEndKG.Text = ""
        TbxActualScrap.Text = ""
        TbxScrap.Text = ""
        TbxScrapWg.Text = ""
        ' Scrap, top and end weight entry is re-enabled here, because other code may have disabled
        ' it for the previous material.
        TbxScrapWg.Enabled = True
        TbxTop.Text = ""
        TbxTopWt.Text = ""
        TbxTop.Enabled = True
        TbxEnd.Text = ""
        TbxEndWt.Text = ""
        TbxEnd.Enabled = True

        TbxScrapReturnNo.Text = ""
        TbxScrapReturnQty.Text = ""
        TbxScrapReturnWg.Text = ""
        ChkScarpOutFlag.Checked = False
        ChkScrapReturn.Checked = False
        CheckTopOutFlag.Checked = False
        CheckEndOutFlag.Checked = False

        TbxPalleteNo_R.Text = ""
        TbxPONo_R.Text = ""
        TbxBeforeQty.Text = ""
        TbxBeforeWt.Text = ""
        TbxUseQty_R.Text = ""
        TbxUseWt_R.Text = ""
        TbxRemainQty_R.Text = ""
        TbxRemainWt_R.Text = ""
        TbxAdjQty.Text = ""
        TbxAdjwt.Text = ""
        TbxMatQTY.Text = ""
        TbxMatUseQTY.Text = ""
        TbxDefectWT.Text = ""
        TbxScrapWT.Text = ""
        TbxtmpScrapWT.Text = ""
        TbxTotalScrapWT.Text = ""
        ChkConsignFlag.Checked = False


        ' Order sheet and job selection are unlocked again, so a different job can be picked.
        TbxScrapReturnNo.Enabled = True
        TbxScrap.Enabled = True
        TbxActualScrap.Enabled = True
        TbxOrderSheetNo.Enabled = True
        CboJobNo.Enabled = True

        BtnSave.Enabled = False
        BtnCancel.Enabled = False
        BtnCancel.BackColor = Color.Empty

        CboPackType.Properties.Items.Clear()
        CboPackType.Text = ""

        PictureEdit1.Image = Nothing

        'Knife Setting Clear()
        tbxChkSizeT.Text = "0"
        tbxChkTMin.Text = "0"
        tbxChkTMax.Text = "0"
        tbxChkT1.Text = "0"
        tbxChkT2.Text = "0"
        tbxChkT3.Text = "0"

        BtnChkMCSave.Enabled = True
        btnKnifeSave.Enabled = True

        TbxMicrometer.Text = ""
        TbxVernier.Text = ""
        TbxDialGuage.Text = ""
        TbxOther.Text = ""
        CboCutL.Properties.Items.Clear()
        CboCutL.Text = ""
        TbxInspectionDate.Text = ""
        ' Clearing DataTable4 and DataTable5 removes the inspection rows left from the previous
        ' job.
        DataTable4.Clear()

        TbxMicrometerSheet.Text = ""
        TbxVernierSheet.Text = ""
        TbxDialGuageSheet.Text = ""
        TbxOtherSheet.Text = ""
        TbxInspectionSheetUserID.Text = ""
        CboCutLSheet.Properties.Items.Clear()
        CboCutLSheet.Text = ""
        TbxInspectionDateSheet.Text = ""
        DataTable5.Clear()

        ChkFilmColor.Checked = False
        ChkNoFilm.Checked = False
        ChkExBeside.Checked = False
        ChkExOnFire.Checked = False
        ChkBottomMelt.Checked = False
        ChkTopMelt.Checked = False
        TbxFilmColor.Text = ""

        tbxLengthMc.Text = ""

        cboSlitBurr.EditValue = Nothing
        cboSlitCable.EditValue = Nothing
        cboSlitEye.EditValue = Nothing
        cboSlitPacking.EditValue = Nothing
        cboSlitPackType.EditValue = Nothing
        cboSlitPalletType.EditValue = Nothing
        cboSlitSample.EditValue = Nothing
        cboSlitSpacer.EditValue = Nothing
        cboSlitSpool.EditValue = Nothing
        cboSlitUnderPallet.EditValue = Nothing

        ' Tab pages 7 and 8 are made visible again; LoadCheckMCDetail later controls only whether
        ' they are enabled.
        XtraTabPage7.PageVisible = True
        XtraTabPage8.PageVisible = True

        ' DataSet1.Clear removes the rows from every table in the set but keeps their schemas.
        DataSet1.Clear()
        CboCutL.Properties.Items.Clear()

        ' Resetting the flag here means LoadIsInspectionCustomer must run again before
        ' LoadCheckMCDetail reads it for the next job.
        IsInspectionCustomer = False

    End Sub

    ''' <summary>
    ''' Resets the check-machine tab. The appearance index 0 matches "OK" in LoadCheckMCDetail's
    ''' mapping, and the three detail boxes become read-only.
    ''' </summary>
    Private Sub ClearControlCheckMC()
        '##Clear Control           
        TbxCheckMatNo.Text = ""
        TbxCheckWT.Text = ""
        TbxCheckSpec.Text = ""
        TbxCheckT1.Text = ""
        TbxCheckT2.Text = ""
        TbxCheckT3.Text = ""
        TbxCheckWidth.Text = ""
        TbxCheckLength.Text = ""

        RdoCheckAppearance.SelectedIndex = 0
        TbxCheckOKDetail.Text = ""
        TbxCheckSPDetail.Text = ""
        TbxCheckNGDetail.Text = ""

        TbxCheckOKDetail.Properties.ReadOnly = True
        TbxCheckNGDetail.Properties.ReadOnly = True
        TbxCheckSPDetail.Properties.ReadOnly = True

        chkROHS.Checked = False

        CboUpperLower.EditValue = Nothing

        DTKnifeSetting.Clear()

    End Sub


    ''' <summary>
    ''' Returns the largest value in the column, read through Val, so text such as "3a" counts as 3
    ''' and non-numeric text counts as 0. Because the search starts at 0, an empty table or one with
    ''' only negative values returns 0. For example, items "1", "3" and "2" give 3, and "2.6" gives
    ''' 3 because CInt rounds.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        'Find MaxItem in row Item
        Dim MaxItem As Integer = 0
        For Each DTR As DataRow In DT.Rows
            If MaxItem < Val(DTR.Item(ItemColName)) Then
                MaxItem = CInt(Val(DTR.Item(ItemColName)))
            End If

        Next
        Return MaxItem

    End Function

    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
        'Rearrange Item

        For i As Integer = 0 To DT.Rows.Count - 1
            ' Renumbers the items 1..n in the current row order; for example, after item 2 is
            ' removed from 1, 2, 3, the remaining rows become 1 and 2.
            DT.Rows(i).Item(ItemColName) = i + 1
        Next


    End Sub

    ''' <summary>
    ''' Sums the column by converting each value with ToString and then Val, so DBNull or empty text
    ''' adds 0; for example, "1.5" and "2" give 3.5.
    ''' </summary>
    Private Function GetSummaryField(ByVal DT As DataTable, ByVal ItemColName As String) As Decimal
        Dim retQty As Decimal = 0.0
        For Each DTR As DataRow In DT.Rows
            retQty += Val(DTR.Item(ItemColName).ToString)
        Next

        Return retQty
    End Function

    ''' <summary>
    ''' Fills the job combo with the jobs of one order sheet, keeping only uncancelled orders of job
    ''' type 1, 2 or 6.
    ''' </summary>
    Private Sub GenJobNoList(ByVal OrderSheetNo As String)
        Try
            sqlconn.Open()
            Dim SqlComm As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' Ordering by Convert(int, JOB_NO) sorts the jobs numerically, so "10" comes after
            ' "9"; a JOB_NO that is not numeric makes the query fail, and the message box shows
            ' the error.
            SqlComm.CommandText = "select ORDER_SHEET_NO, JOB_NO from CS_ORDER_SHEET " & _
                                "where CANCEL_FLAG is null and (JOB_TYPE = 1 or JOB_TYPE = 2 or JOB_TYPE = 6) " & _
                                "and ORDER_SHEET_NO = @ORDER_SHEET_NO order by Convert(int,JOB_NO)"
            SqlComm.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            Dim SqlReader As SqlClient.SqlDataReader
            SqlReader = SqlComm.ExecuteReader

            ' The combo is cleared only after the reader has opened, so a failed query leaves the
            ' old job list in place.
            CboJobNo.Properties.Items.Clear()
            Do While SqlReader.Read
                CboJobNo.Properties.Items.Add(SqlReader("JOB_NO").ToString)
            Loop
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Lists the distinct pack types of the finished goods linked to the job's cutting order items,
    ''' then selects the first one.
    ''' </summary>
    Private Sub LoadPackType(ByVal OrderSheetNo As String, ByVal JobNo As String)


        Try
            sqlconn.Open()
            Dim SqlComm As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' The WHERE condition on FG.PART_CODE drops the rows where the left join found no
            ' finished goods, so only matched packs count.
            SqlComm.CommandText = " select DISTINCT PK.PACK_TYPE from CS_CUTTING_ORDER_ITEM I left join CS_FINISH_GOODS FG ON FG.PACK_NO = I.PACK_NO , CS_PART_CODE P, CS_PACK_TYPE PK  WHERE FG.PART_CODE = P.PART_CODE AND P.PACK_TYPE = PK.PACK_TYPE AND I.ORDER_SHEET_NO = @ORDER_SHEET_NO and I.JOB_NO = @JOB_NO "
            SqlComm.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            SqlComm.Parameters.AddWithValue("@JOB_NO", JobNo)
            Dim SqlReader As SqlClient.SqlDataReader
            SqlReader = SqlComm.ExecuteReader

            CboPackType.Properties.Items.Clear()
            Do While SqlReader.Read
                CboPackType.Properties.Items.Add(SqlReader("PACK_TYPE").ToString)
            Loop
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' This runs after the connection is closed; with no pack types found, the combo stays
        ' empty and unselected.
        If CboPackType.Properties.Items.Count > 0 Then
            CboPackType.SelectedIndex = 0
        End If
    End Sub

    'Load Is Inspection Customer
    Private Sub LoadIsInspectionCustomer()


        ' Sets the flag with no lookup; LoadCheckMCDetail reads it, and ClearControl resets it to
        ' False.
        IsInspectionCustomer = True

    End Sub

    'Load CheckMC Detail
    Private Sub LoadCheckMCDetail()
        ' Both branches end with pages 7, 8 and 9 and the Save button disabled; the pages are
        ' enabled again only further down, when a CS_CHECK_MC row exists for the material.
        If IsInspectionCustomer = True And TbxCutMachine.Text.Trim <> "OUTSOURCE" Then
            XtraTabPage7.PageEnabled = False
            XtraTabPage8.PageEnabled = False
            XtraTabPage9.PageEnabled = False
            BtnSave.Enabled = False
        Else
            XtraTabPage9.PageEnabled = True
            XtraTabPage7.PageEnabled = False
            XtraTabPage8.PageEnabled = False
            XtraTabPage9.PageEnabled = False
            BtnSave.Enabled = False
        End If

        'Load CS_PART_CODE Min Max Value
        Try
            sqlconn.Open()
            Dim SqlComm As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' Reads the thickness limits from slit item 1 of the job only.
            SqlComm.CommandText = " SELECT P.LIMIT_THICK_MIN, P.LIMIT_THICK_MAX " & vbCrLf & _
                                  " FROM CS_ORDER_SHEET_SLIT_ITEM I, CS_PART_CODE P  " & vbCrLf & _
                                  " WHERE I.PART_CODE = P.PART_CODE " & vbCrLf & _
                                  " AND I.ORDER_SHEET_NO = @ORDER_SHEET_NO " & vbCrLf & _
                                  " AND I.JOB_NO = @JOB_NO " & vbCrLf & _
                                  " AND I.ITEM = 1 "

            SqlComm.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            SqlComm.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text)
            Dim SqlReader As SqlClient.SqlDataReader
            SqlReader = SqlComm.ExecuteReader
            ' With no matching row, the min and max boxes keep their previous values, which are
            ' "0" after ClearControl.
            If SqlReader.Read Then
                tbxChkTMin.Text = SqlReader("LIMIT_THICK_MIN").ToString
                tbxChkTMax.Text = SqlReader("LIMIT_THICK_MAX").ToString

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        'Load CheckMC Detail
        Try
            sqlconn.Open()

            Dim SqlComm As SqlClient.SqlCommand = sqlconn.CreateCommand


            SqlComm.CommandText = " SELECT [MAT_NO],[WEIGHT],[MAT_SPEC],[T1],[T2],[T3],[WIDTH],[LENGTH],[APPEARANCE],[OK_DETAIL],[SP_DETAIL],[NG_DETAIL], ROHS,CHECK_MC_USER_ID, UPPER_LOWER  " & vbCrLf & _
                                  " FROM [dbo].[CS_CHECK_MC] " & vbCrLf & _
                                  " where MAT_NO = @MATNO "
            ' The lookup key is whatever TbxCheckMatNo already holds, so it must be filled before
            ' this method is called.
            SqlComm.Parameters.AddWithValue("@MATNO", TbxCheckMatNo.Text.Trim)
            Dim SqlReader As SqlClient.SqlDataReader
            SqlReader = SqlComm.ExecuteReader

            If SqlReader.Read Then

                TbxCheckMatNo.Text = SqlReader("MAT_NO").ToString
                TbxCheckWT.Text = SqlReader("WEIGHT").ToString
                TbxCheckSpec.Text = SqlReader("MAT_SPEC").ToString
                TbxCheckT1.Text = SqlReader("T1").ToString
                TbxCheckT2.Text = SqlReader("T2").ToString
                TbxCheckT3.Text = SqlReader("T3").ToString
                TbxCheckWidth.Text = SqlReader("WIDTH").ToString
                TbxCheckLength.Text = SqlReader("LENGTH").ToString
                ' UPPER_LOWER is assigned as a raw value, so a DBNull from the database goes
                ' straight into EditValue.
                CboUpperLower.EditValue = SqlReader("UPPER_LOWER")
                ' The stored codes OK, SP and NG map to radio indexes 0, 1 and 2; any other value
                ' leaves the current selection unchanged.
                If SqlReader("APPEARANCE").ToString = "OK" Then
                    RdoCheckAppearance.SelectedIndex = 0
                ElseIf SqlReader("APPEARANCE").ToString = "SP" Then
                    RdoCheckAppearance.SelectedIndex = 1
                ElseIf SqlReader("APPEARANCE").ToString = "NG" Then
                    RdoCheckAppearance.SelectedIndex = 2
                End If

                ' An asterisk in ROHS means the box is checked; any other value, including DBNull,
                ' leaves it unchecked.
                chkROHS.Checked = IIf(SqlReader("ROHS").ToString = "*", True, False)
                TbxCheckOKDetail.Text = SqlReader("OK_DETAIL").ToString
                TbxCheckSPDetail.Text = SqlReader("SP_DETAIL").ToString
                TbxCheckNGDetail.Text = SqlReader("NG_DETAIL").ToString
                TbxCheckMCUserID.Text = SqlReader("CHECK_MC_USER_ID").ToString

                XtraTabPage7.PageEnabled = True
                XtraTabPage8.PageEnabled = True
                XtraTabPage9.PageEnabled = True


            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Loads the knife settings saved for the current order sheet and job into DTKnifeSetting. If
    ''' none are found, it seeds the table from the job's slit items instead. The connection is not
    ''' opened here, because SqlDataAdapter.Fill opens and closes a closed connection by itself.
    ''' </summary>
    Private Sub LoadKnifeSettingDetail()


        Dim CountDT As Integer = 0

        Try

            Dim DASlit As New SqlClient.SqlDataAdapter

            DASlit.SelectCommand = sqlconn.CreateCommand
            DASlit.SelectCommand.CommandText = " SELECT [THICK],[WIDTH],[KNIFE_SIZE],[SIZE_PLUS],[SIZE_MINUS],[CLEARANCE_CENTER],[CLEARANCE_SIDE],[FINGER],[PROCESS],[KNIFE_SET]  " & vbCrLf & _
                                           "  FROM [dbo].[CS_KNIFE_SETTING] WHERE ORDER_SHEET_NO = @ORDER_SHEET_NO AND JOB_NO = @JOB_NO "


            DASlit.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            DASlit.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)


            DTKnifeSetting.Clear()

            DASlit.Fill(DTKnifeSetting)

            ' CountDT stays 0 if the query above throws, so a load error also leads to the
            ' slit-item fallback.
            CountDT = Me.DTKnifeSetting.Rows.Count

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        If CountDT = 0 Then
            'No Knife Setting In DB Insert T  from Slit Item to DTKnife Setting
            Try

                Dim DASlit As New SqlClient.SqlDataAdapter

                DASlit.SelectCommand = sqlconn.CreateCommand
                ' The fallback rows carry only thickness (from UTIL_GETSIZE_T of SIZE), width and
                ' CUT_W as QTY; under Fill's default schema handling, a column not already in the
                ' table is added to it.
                DASlit.SelectCommand.CommandText = " SELECT DBO.UTIL_GETSIZE_T(SIZE) THICK, SLIT_WIDTH WIDTH, CUT_W QTY  " & vbCrLf & _
                                                   " FROM CS_ORDER_SHEET_SLIT_ITEM   " & vbCrLf & _
                                                   " WHERE ORDER_SHEET_NO = @ORDER_SHEET_NO AND JOB_NO = @JOB_NO "

                DASlit.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
                DASlit.SelectCommand.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)

                ' The table is cleared again before the fallback fill, so a partial result from
                ' the failed first query is not mixed with the new rows.
                DTKnifeSetting.Clear()

                DASlit.Fill(DTKnifeSetting)

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If
    End Sub

End Class
