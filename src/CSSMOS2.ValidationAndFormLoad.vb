' Checks the order-sheet entry form before a job is added or removed, and prepares the form when
' it loads. ValidatedAddJob tests the customer and credit expiry first, then only the fields of
' the job type picked in CboJobType. The stored-procedure and query helpers share the form's one
' sqlconn: each opens it, runs a single command and closes it in Finally. Load sets the connection
' string, binds the lookup combos and open customer POs, then selects job type 1, which switches
' the visible tab page. The slit calculation routines total the five slit result items into
' summary boxes.
Option Strict Off
Option Explicit On
Imports System.Data
Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Math
Imports CrystalDecisions
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class CSSMOS2
    Inherits System.Windows.Forms.Form

#Region "Class Procedure"
    'Function : Validation Before Add New Job
    Private Function ValidatedAddJob() As Boolean

        ' Each check shows a message, focuses the control at fault and returns False at the first
        ' failure, so checks run in written order and the user sees one problem at a time.
        If TbxOrderCustCode.Text.Trim() = "" Then
            MsgBox("Please Fill [Customer] before Add.")
            TbxOrderCustCode.Focus()
            Return False
        End If

        ' The credit expiry check runs only when the box has text; an empty box skips it entirely.
        If TbxCreditExpireDate.Text.Trim() <> "" Then
            ' The entered text goes through DateFunction.ThDate2DBDate and is parsed with the
            ' en-US culture, so a string that culture cannot read makes Date.Parse throw, and
            ' nothing here catches it.
            Dim DateInput As Date = Date.Parse(DateFunction.ThDate2DBDate(TbxCreditExpireDate.Text), New Globalization.CultureInfo("en-US"))

            Dim yearToDay As Integer
            Dim monthToDay As Integer
            Dim dayToDay As Integer
            Dim dateToday As String
            Dim SqDateToday As Date

            ' Today's date is rebuilt as day/month/year text and sent through the same conversion
            ' as the input, so both dates compared below are parsed the same way. The Integer
            ' variables take their values from ToString strings, which Option Strict Off allows.
            monthToDay = DateTime.Today.Month.ToString()
            yearToDay = DateTime.Today.Year.ToString(New Globalization.CultureInfo("en-US"))
            dayToDay = DateTime.Today.Day.ToString()

            dateToday = CStr(dayToDay & "/" & monthToDay & "/" & yearToDay)
            SqDateToday = Date.Parse(DateFunction.ThDate2DBDate(dateToday), New Globalization.CultureInfo("en-US"))

            Dim AppointDateTB1 As Date = SqDateToday.AddDays(-2)
            Dim AppointDateTF1 As Date = SqDateToday.AddDays(2)
            Dim AppointDateTB As Date = SqDateToday.AddDays(-1)
            Dim AppointDateTF As Date = SqDateToday.AddDays(1)

            ' Blocks the add only when today is later than the expiry date; on the expiry day
            ' itself Compare returns 0 and the add goes ahead. The message says the date is past
            ' the credit expiry date and a D/O cannot be issued.
            If Date.Compare(SqDateToday, DateInput) > 0 Or TbxCreditExpireDate.Text.Trim() = "" Then

                MessageBox.Show("วันที่เกิน credit expire date ไม่สามารถออก D/O ได้")
                Return False

            End If
        End If

        ' Job type values are TYPE_ID values from CS_JOB_TYPE, bound in Load. Only types 1, 2, 3,
        ' 6 and 9 have extra checks; any other type reaches Return True after the customer and
        ' credit checks.
        If CboJobType.SelectedValue = "1" Then 'SLIT
            If Slit_TbxPalleteNoSearch.Text.Trim() = "" Then
                MsgBox("Please Fill [Pallete No.] before Add.")
                Slit_TbxPalleteNoSearch.Focus()
                Return False
            End If
            If IsOutMat(Slit_TbxPalleteNoSearch.Text.Trim()) Then
                MsgBox("This [Pallete No.] was Out.")
                Slit_TbxPalleteNoSearch.Focus()
                Return False
            End If
            ' Val reads only the leading numeric part, so blank or non-numeric text gives 0 and is
            ' rejected here.
            If Val(Slit_TbxUseQty.Text.Trim()) <= 0 Then
                MsgBox("Please Fill [Use Qty] before Add.")
                Slit_TbxUseQty.Focus()
                Return False
            End If
            ' Use quantity may equal the pallet's remaining quantity but not exceed it; for
            ' example, 10 against 10 passes and 11 fails.
            If Val(Slit_TbxUseQty.Text.Trim()) > Val(Slit_TbxMatRemainQty.Text.Trim()) Then
                MsgBox("Not Enough Remain Qty.")
                Slit_TbxUseQty.Focus()
                Return False
            End If

            ' Allows 0.1 of tolerance. Gain 100.05 against use 100 differs by 0.05 and passes,
            ' while 100.2 fails. CalTotalSlitGainWt uses the same rule to colour the box.
            If Val(Slit_TbxTotalGainWt.Text.Trim()) - Val(Slit_TbxUseWt.Text.Trim()) > 0.1 Then
                MsgBox("Material Result Gain Wt Must Not More Than Total Wt of Master Material.")
                Slit_TbxUseQty.Focus()
                Return False
            End If


            ' Only the first result item must be set; items 2 to 5 may stay NONE.
            If SlitResultItem1.ResultAs = "NONE" Then
                MsgBox("Please Fill Result Item #1 before Add.")
                SlitResultItem1.Focus()
                Return False
            End If

        End If


        If CboJobType.SelectedValue = "2" Then 'CUT
            If Cut_TbxPalleteNo.Text.Trim() = "" Then
                MsgBox("Please Fill [Pallete No.] before Add.")
                Cut_TbxPalleteNo.Focus()
                Return False
            End If
            If IsOutMat(Cut_TbxPalleteNo.Text.Trim()) Then
                MsgBox("This [Pallete No.] was Out.")

                Cut_TbxPalleteNo.Focus()
                Return False
            End If
            If Val(Cut_TbxUseQty.Text.Trim()) <= 0 Then
                MsgBox("Please Fill [Use Qty] before Add.")
                Cut_TbxUseQty.Focus()
                Return False
            End If
            If Val(Cut_TbxUseQty.Text.Trim()) > Val(Cut_TbxMatRemainQty.Text.Trim()) Then
                MsgBox("Not Enough Remain Qty.")
                Cut_TbxUseQty.Focus()
                Return False
            End If
        End If

        If CboJobType.SelectedValue = "3" Then 'PACK
            If Pack_TbxPalleteNo.Text.Trim() = "" Then
                MsgBox("Please Fill [Pallete No.] before Add.")
                Pack_TbxPalleteNo.Focus()
                Return False
            End If
            If IsOutMat(Pack_TbxPalleteNo.Text.Trim()) Then
                MsgBox("This [Pallete No.] was Out.")
                Pack_TbxPalleteNo.Focus()
                Return False
            End If
            If Val(Pack_TbxUseQty.Text.Trim()) <= 0 Then
                MsgBox("Please Fill [Use Qty] before Add.")
                Pack_TbxUseQty.Focus()
                Return False
            End If
            If Val(Pack_TbxUseQty.Text.Trim()) > Val(Pack_TbxMatRemainQty.Text.Trim()) Then
                MsgBox("Not Enough Remain Qty.")
                Pack_TbxUseQty.Focus()
                Return False
            End If

            ' With Keep Stock ticked, the customer P/O number and item are not required.
            If Pack_ChkKeepStock.Checked = False Then
                If Pack_CboCustPoNo.Text.Trim() = "" Then
                    MsgBox("Please Fill [Cust P/O No.] before Add.")
                    Pack_CboCustPoNo.Focus()
                    Return False
                End If
                If Pack_LuePartCode.Text.Trim() = "" Then
                    MsgBox("Please Fill [Cust P/O Item] before Add.")
                    Pack_LuePartCode.Focus()
                    Return False
                End If
            End If

        End If

        If CboJobType.SelectedValue = "6" Then 'REROLL
            If Reroll_TbxPalleteNo.Text.Trim() = "" Then
                MsgBox("Please Fill [Pallete No.] before Add.")
                Reroll_TbxPalleteNo.Focus()
                Return False
            End If
            If IsOutMat(Reroll_TbxPalleteNo.Text.Trim()) Then
                MsgBox("This [Pallete No.] was Out.")
                Reroll_TbxPalleteNo.Focus()
                Return False
            End If
            If Val(Reroll_TbxUseQty.Text.Trim()) <= 0 Then
                MsgBox("Please Fill [Use Qty] before Add.")
                Reroll_TbxUseQty.Focus()
                Return False
            End If
            If Val(Reroll_TbxUseQty.Text.Trim()) > Val(Reroll_TbxMatRemainQty.Text.Trim()) Then
                MsgBox("Not Enough Remain Qty.")
                Reroll_TbxUseQty.Focus()
                Return False
            End If
        End If

        ' Delivery-date jobs are checked only for non-empty text; the quantity and date are not
        ' checked as a number or a date here.
        If CboJobType.SelectedValue = "9" Then
            If DeliDate_JobNo.Text.Trim() = "" Then
                MsgBox("Please Fill [Job No.] before Add.")
                DeliDate_JobNo.Focus()
                Return False
            End If
            If DeliDate_DeliQty.Text.Trim() = "" Then
                MsgBox("Please Fill [Delivery Qty] before Add.")
                DeliDate_DeliQty.Focus()
                Return False
            End If
            If DeliDate_DeliDate.Text.Trim() = "" Then
                MsgBox("Please Fill [Delivery Date] before Add.")
                DeliDate_DeliDate.Focus()
                Return False
            End If

        End If

        Return True
    End Function

    'Function : Validation Before Remove Job
    Private Function ValidatedRemoveJob() As Boolean
        ' Returns True without any test, so it never blocks a removal.
        Return True
    End Function

    'Function : Compare Original mat. with Replace mat. Return true if Detail of mat. is same
    Private Function IsPalleteContainSameData(ByVal PalleteNo1 As String, ByVal PalleteNo2 As String) As Boolean
        ' Result starts False, so a failed open or procedure call reads as different after its
        ' message box.
        Dim Result As Boolean = False
        Try
            sqlconn.Open()
            Dim sqlCmd = sqlconn.CreateCommand
            sqlCmd.CommandType = CommandType.StoredProcedure
            sqlCmd.CommandText = "[PALLETE_COMPARE_CHECK]"
            sqlCmd.Parameters.AddWithValue("@ORIGINAL_MAT", PalleteNo1)
            sqlCmd.Parameters.AddWithValue("@REPLACE_MAT", PalleteNo2)
            sqlCmd.Parameters.Add("@RESULT", SqlDbType.VarChar, 255)
            sqlCmd.Parameters("@RESULT").Direction = ParameterDirection.Output
            sqlCmd.ExecuteNonQuery()

            ' Only an output of exactly "Y" means the two pallets match; any other value leaves
            ' False.
            If sqlCmd.Parameters("@RESULT").Value = "Y" Then
                Result = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing in Finally, on success or failure, lets the next helper open the shared
            ' connection again.
            sqlconn.Close()
        End Try
        Return Result
    End Function

    'Function : Validation Check if Job Can be Removed
    Private Function IsJobRemovable(ByRef Reason As String) As Boolean
        ' Reason is set only when the procedure answers something other than "Y". After an
        ' exception it keeps the caller's value, so callers should give it a value first.
        Dim Result As Boolean = False
        Try
            sqlconn.Open()
            Dim sqlCmd = sqlconn.CreateCommand
            sqlCmd.CommandType = CommandType.StoredProcedure
            sqlCmd.CommandText = "[ORDER_SHEET_CHECK]"
            ' The job is identified by the trimmed order sheet number and job number on the form.
            sqlCmd.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxORDER_SHEET_NO.Text.Trim())
            sqlCmd.Parameters.AddWithValue("@JOB_NO", TbxJobNo.Text.Trim())

            sqlCmd.Parameters.Add("@RESULT", SqlDbType.VarChar, 255)
            sqlCmd.Parameters.Add("@REASON", SqlDbType.VarChar, 255)
            sqlCmd.Parameters("@RESULT").Direction = ParameterDirection.Output
            sqlCmd.Parameters("@REASON").Direction = ParameterDirection.Output

            sqlCmd.ExecuteNonQuery()

            If sqlCmd.Parameters("@RESULT").Value = "Y" Then
                Result = True
            Else
                Reason = sqlCmd.Parameters("@REASON").Value
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        Return Result
    End Function

    'Function : Temp Job Remain
    Private Function IsTempMatRamain() As Boolean
        ' Finds temporary material rows with quantity still remaining on the current order sheet.
        ' Unlike IsJobRemovable, the order sheet text is passed untrimmed.
        Dim Result As Boolean = False
        Try
            sqlconn.Open()
            Dim sqlCmd = sqlconn.CreateCommand
            sqlCmd.CommandText = " SELECT TEMP_MAT_NO, JOB_NO FROM CS_TEMP_MATERIAL " & _
                                 "WHERE P_REMAIN_QTY > 0 AND ORDER_SHEET_NO = @ORDER_SHEET_NO  "
            sqlCmd.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxORDER_SHEET_NO.Text.ToString())
            ' The reader is not closed separately; closing the connection in Finally also ends it.
            Dim objRead As SqlDataReader = sqlCmd.ExecuteReader
            ' Only the first row is shown, and the labels and boxes are made visible here. No row
            ' leaves them as they were, because nothing here hides them again.
            If objRead.Read Then
                TbxTempMatRemain.Text = objRead("TEMP_MAT_NO").ToString
                TbxJobNoRemain.Text = objRead("JOB_NO").ToString

                LblTempRemain.Visible = True
                LblJobRemain.Visible = True

                TbxTempMatRemain.Visible = True
                TbxJobNoRemain.Visible = True
                Result = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        Return Result
    End Function
#End Region

#Region "Event"

    Private Sub CSSMOS2_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the CSSMOS2 entry on the main menu when this form closes.
        MainMenu1.NavCSSMOS2.Enabled = True

    End Sub

    Private Sub CSSMOS2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The connection string must be set before sqlconn is passed to the pallet search boxes
        ' and before any query runs.
        sqlconn.ConnectionString = Configuration.GetSqlConnString()
        ReportViewerMini1.InitReport(New CSSMOS_Report)

        Slit_TbxPalleteNoSearch.InitControl(sqlconn, "MAT_FG_TM")
        Cut_TbxPalleteNo.InitControl(sqlconn, "MAT_FG_TM")
        Pack_TbxPalleteNo.InitControl(sqlconn, "MAT_FG_TM")
        ' Reroll pallets are searched in MAT_FG, while the slit, cut and pack boxes use MAT_FG_TM.
        Reroll_TbxPalleteNo.InitControl(sqlconn, "MAT_FG")

        ' Each lookup load has its own Try, so one failed query still lets the other combos load.
        ' Fill opens and closes the closed connection by itself.
        Try
            Dim sqlAdapterJobType As New SqlDataAdapter
            sqlAdapterJobType.SelectCommand = sqlconn.CreateCommand
            sqlAdapterJobType.SelectCommand.CommandText = "select TYPE_ID, JOB_TYPE from CS_JOB_TYPE order by TYPE_ID"

            Dim dataTableJobType As New DataTable
            sqlAdapterJobType.Fill(dataTableJobType)

            CboJobType.DataSource = dataTableJobType
            CboJobType.DisplayMember = "JOB_TYPE"
            CboJobType.ValueMember = "TYPE_ID"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try

            Dim sqlAdapterSaleType As New SqlDataAdapter
            sqlAdapterSaleType.SelectCommand = sqlconn.CreateCommand
            sqlAdapterSaleType.SelectCommand.CommandText = "select TYPE_ID, SALE_TYPE from CS_SALE_TYPE order by TYPE_ID"

            Dim dataTableSaleType As New DataTable
            sqlAdapterSaleType.Fill(dataTableSaleType)

            CboSaleType.DataSource = dataTableSaleType
            CboSaleType.DisplayMember = "SALE_TYPE"
            CboSaleType.ValueMember = "TYPE_ID"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            Dim sqlAdapterDeliveryType As New SqlDataAdapter
            sqlAdapterDeliveryType.SelectCommand = sqlconn.CreateCommand
            sqlAdapterDeliveryType.SelectCommand.CommandText = "select TYPE_ID, DELIVERY_TYPE from CS_DELIVERY_TYPE order by TYPE_ID"

            Dim dataTableDeliveryType As New DataTable
            sqlAdapterDeliveryType.Fill(dataTableDeliveryType)

            CboDeliveryType.DataSource = dataTableDeliveryType
            CboDeliveryType.DisplayMember = "DELIVERY_TYPE"
            CboDeliveryType.ValueMember = "TYPE_ID"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ClearControl()

        Try
            Dim sqlAdapterCustPoNo As New SqlDataAdapter
            sqlAdapterCustPoNo.SelectCommand = sqlconn.CreateCommand
            ' Loads open POs only: not cancelled, not closed and ordered less than 365 days ago.
            ' Dates come back as style 103 text (dd/mm/yyyy); the vbTab only adds whitespace to
            ' the SQL.
            sqlAdapterCustPoNo.SelectCommand.CommandText = " select CUST_PO_NO, CUST_CODE, convert(varchar(30),ORDER_DATE,103) ORDER_DATE  " & _
                                    vbTab & ", convert(varchar(30),DUE_DATE,103) DUE_DATE, PLACE_DELEVERY  " & _
                                   "from CS_CUST_PO where CANCEL_FLAG is NULL AND CLOSE_FLAG IS NULL  AND DATEDIFF(DD, ORDER_DATE, GETDATE()) < 365 "

            ' Clearing before Fill keeps a reload from adding duplicate rows to the shared table.
            DataTable_CustPoNo.Clear()
            sqlAdapterCustPoNo.Fill(DataTable_CustPoNo)

            ' Both P/O combos are built from the same DataTable_CustPoNo, so they list the same
            ' orders.
            GenCustPoNoCbo(Pack_CboCustPoNo)
            GenCustPoNoCbo(DeliDate_CboCustPoNo)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' Setting the job type to 1 fires SelectedIndexChanged, which shows the slit tab. The next
        ' lines also show and select that tab directly. Sale type 4 is the default.
        CboJobType.SelectedValue = "1"
        CboSaleType.SelectedValue = "4"
        XtabSlit.PageVisible = True

        XtraTabControl1.SelectedTabPage = XtabSlit

    End Sub

    Private Sub CboJobType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboJobType.SelectedIndexChanged

        ' SelectedIndex is -1 when nothing is selected; returning here keeps
        ' SelectedValue.ToString from running on an empty selection.
        If CboJobType.SelectedIndex = -1 Then Exit Sub

        ' All job pages are hidden first so that only the page of the chosen type is shown
        ' afterwards.
        XtabSlit.PageVisible = False
        XtabCut.PageVisible = False
        XtabPackDeli.PageVisible = False
        XtabDeliOnly.PageVisible = False
        XtabMatPack.PageVisible = False
        XtabReroll.PageVisible = False
        XtabAnneal.PageVisible = False
        XtabSurface.PageVisible = False
        XtabDeliDate.PageVisible = False

        TabReport.PageVisible = False

        ' A value outside 1 to 9 leaves every job page hidden, yet the report tab is still shown
        ' below.
        Select Case CboJobType.SelectedValue.ToString()
            Case "1"
                XtabSlit.PageVisible = True
                XtraTabControl1.SelectedTabPage = XtabSlit
            Case "2"
                XtabCut.PageVisible = True
                XtraTabControl1.SelectedTabPage = XtabCut
            Case "3"
                XtabPackDeli.PageVisible = True
                XtraTabControl1.SelectedTabPage = XtabPackDeli
            Case "4"
                XtabDeliOnly.PageVisible = True
                XtraTabControl1.SelectedTabPage = XtabDeliOnly
            Case "5"
                XtabMatPack.PageVisible = True
                XtraTabControl1.SelectedTabPage = XtabMatPack
            Case "6"
                XtabReroll.PageVisible = True
                XtraTabControl1.SelectedTabPage = XtabReroll
            Case "7"
                XtabAnneal.PageVisible = True
                XtraTabControl1.SelectedTabPage = XtabAnneal
            Case "8"
                XtabSurface.PageVisible = True
                XtraTabControl1.SelectedTabPage = XtabSurface
            Case "9"
                XtabDeliDate.PageVisible = True
                XtraTabControl1.SelectedTabPage = XtabDeliDate
        End Select

        TabReport.PageVisible = True

    End Sub

    ''' <summary>
    ''' Adds up GainWt from the five slit result items, with Val turning non-numeric text into 0. It
    ''' marks the total in MistyRose when it exceeds the use weight by more than 0.1, which is the
    ''' same limit ValidatedAddJob enforces. The ratio is 100 / total material weight × total gain;
    ''' for example, gain 5 against material 200 gives 2.50.
    ''' </summary>
    Private Sub CalTotalSlitGainWt()

        Dim TotalGainWt As Decimal
        TotalGainWt = 0

        TotalGainWt = TotalGainWt + Val(SlitResultItem1.GainWt.ToString)
        TotalGainWt = TotalGainWt + Val(SlitResultItem2.GainWt.ToString)
        TotalGainWt = TotalGainWt + Val(SlitResultItem3.GainWt.ToString)
        TotalGainWt = TotalGainWt + Val(SlitResultItem4.GainWt.ToString)
        TotalGainWt = TotalGainWt + Val(SlitResultItem5.GainWt.ToString)

        Slit_TbxTotalGainWt.EditValue = TotalGainWt

        If Val(Slit_TbxTotalGainWt.Text.Trim()) - Val(Slit_TbxUseWt.Text.Trim()) > 0.1 Then
            Slit_TbxTotalGainWt.BackColor = Color.MistyRose
        Else
            ' Within tolerance, the box goes back to its default colour.
            Slit_TbxTotalGainWt.ResetBackColor()
        End If

        ' Skips the ratio when the material weight text is "0" or empty.
        If Slit_TbxTotalMatWt.Text <> "0" And Slit_TbxTotalMatWt.Text <> "" Then
            Slit_tbxScrapRatio.Text = Format(Val(100 / CDbl(CDec(Slit_TbxTotalMatWt.Text)) * TotalGainWt), "0.00")

        End If

    End Sub

    ''' <summary>
    ''' Adds up UseL from the five result items the same way, with non-numeric text counting as 0.
    ''' </summary>
    Private Sub CalTotalSlitUseL()

        Dim TotalUseL As Decimal
        TotalUseL = 0

        TotalUseL = TotalUseL + Val(SlitResultItem1.UseL.ToString)
        TotalUseL = TotalUseL + Val(SlitResultItem2.UseL.ToString)
        TotalUseL = TotalUseL + Val(SlitResultItem3.UseL.ToString)
        TotalUseL = TotalUseL + Val(SlitResultItem4.UseL.ToString)
        TotalUseL = TotalUseL + Val(SlitResultItem5.UseL.ToString)

        Slit_TbxTotalUseL.EditValue = TotalUseL

    End Sub

    ''' <summary>
    ''' Starts from the width taken from the material size and subtracts each item's UseWidth. For
    ''' example, width 1000 with items 300, 300 and 200 gives a remainder of 200 and a used width of
    ''' 800. The remainder is not clamped, so it goes negative when the items use more than the full
    ''' width.
    ''' </summary>
    Private Sub CalRemainWidth()
        Dim Width As Decimal = GetWidth(Slit_TbxMatSize.Text.Trim)
        Dim UseWidth As Decimal = 0

        Width = Width - ValDec(SlitResultItem1.UseWidth.ToString)
        Width = Width - ValDec(SlitResultItem2.UseWidth.ToString)
        Width = Width - ValDec(SlitResultItem3.UseWidth.ToString)
        Width = Width - ValDec(SlitResultItem4.UseWidth.ToString)
        Width = Width - ValDec(SlitResultItem5.UseWidth.ToString)

        UseWidth = UseWidth + ValDec(SlitResultItem1.UseWidth.ToString)
        UseWidth = UseWidth + ValDec(SlitResultItem2.UseWidth.ToString)
        UseWidth = UseWidth + ValDec(SlitResultItem3.UseWidth.ToString)
        UseWidth = UseWidth + ValDec(SlitResultItem4.UseWidth.ToString)
        UseWidth = UseWidth + ValDec(SlitResultItem5.UseWidth.ToString)

        Slit_TbxRemainWidth.EditValue = Width

        ' The total width is read again from the material size rather than reused from Width,
        ' which by this point holds the remainder.
        Slit_TbxTotalWidth.Text = GetWidth(Slit_TbxMatSize.Text.Trim)
        Slit_TbxUseWidth.Text = UseWidth

    End Sub
#End Region

End Class
