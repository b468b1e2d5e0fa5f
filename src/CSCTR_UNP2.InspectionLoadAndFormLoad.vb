' Loads and checks the data behind the cutting-result form. On load it fills the customer and
' stock-area lookups. When an order sheet and job number are chosen, it pulls job, material,
' finished-goods, scrap and inspection data into the controls. Methods that open the shared
' sqlconn close it in a Finally, so each one expects it closed on entry and leaves it closed.
' Enter in TbxOrderSheetNo validates the sheet and fills the job list; changing or leaving
' CboJobNo then runs the loaders, and the material check decides whether BtnSubmit and BtnSave are
' enabled.
Imports System.Data.SqlClient

Partial Public Class CSCTR_UNP2
    Inherits System.Windows.Forms.Form

#Region "Procedure"

    ''' <summary>
    ''' Finds three CS_FINISH_GOODS rows (scrap, scrap return and top) whose PACK_NO is built from
    ''' the order sheet number and job number, and copies their values into the text boxes. When a
    ''' row is missing, its boxes keep what they held, so callers clear the controls first.
    ''' </summary>
    Private Sub LoadScrapDetail()
        Try
            sqlconn.Open()

            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            With sqlcmd
                '-----------------LOAD SCRAP-------------------------------------------------
                .CommandText = " select * from CS_FINISH_GOODS  WHERE pack_no = @PACK_NO "
                ' For branch CSNBOI the "BS" in the order sheet number is replaced; for any other
                ' branch it is "OS". Replace changes every occurrence, not only a prefix. Example:
                ' sheet "OS1234" with job "2" gives "SCR1234-2".
                If CF_ACC_BRANCH_CODE = "CSNBOI" Then
                    .Parameters.AddWithValue("@PACK_NO", TbxOrderSheetNo.Text.Trim.Replace("BS", "SCR") + "-" + CboJobNo.Text.Trim)
                Else
                    .Parameters.AddWithValue("@PACK_NO", TbxOrderSheetNo.Text.Trim.Replace("OS", "SCR") + "-" + CboJobNo.Text.Trim)
                End If


                ' Only the first matching row is used; any further rows with the same PACK_NO are
                ' ignored.
                Dim DR As SqlDataReader = .ExecuteReader()
                If DR.Read Then
                    TbxScrap.Text = DR("PACK_NO").ToString
                    TbxScrapWg.Text = DR("IN_WT").ToString
                End If
                ' The reader must be closed before the same command runs ExecuteReader again,
                ' because the connection allows only one open reader at a time.
                DR.Close()
                '-----------------LOAD SCRAP RETURN ------------------------------------
                .CommandText = " select * from CS_FINISH_GOODS  WHERE pack_no = @PACK_NO1 "
                If CF_ACC_BRANCH_CODE = "CSNBOI" Then
                    .Parameters.AddWithValue("@PACK_NO1", TbxOrderSheetNo.Text.Trim.Replace("BS", "RTN") + "-" + CboJobNo.Text.Trim)
                Else
                    .Parameters.AddWithValue("@PACK_NO1", TbxOrderSheetNo.Text.Trim.Replace("OS", "RTN") + "-" + CboJobNo.Text.Trim)
                End If

                ' Same derivation with "RTN", e.g. "OS1234" and job "2" give "RTN1234-2". This is
                ' the only one of the three lookups that also copies IN_QTY.
                Dim DR1 As SqlDataReader = .ExecuteReader()
                If DR1.Read Then
                    TbxScrapReturnNo.Text = DR1("PACK_NO").ToString
                    TbxScrapReturnWg.Text = DR1("IN_WT").ToString
                    TbxScrapReturnQty.Text = DR1("IN_QTY").ToString
                End If
                DR1.Close()
                '-----------------LOAD TOP ------------------------------------
                .CommandText = " select * from CS_FINISH_GOODS  WHERE pack_no = @PACK_NO2 "
                If CF_ACC_BRANCH_CODE = "CSNBOI" Then
                    .Parameters.AddWithValue("@PACK_NO2", TbxOrderSheetNo.Text.Trim.Replace("BS", "TSCR") + "-" + CboJobNo.Text.Trim)
                Else
                    .Parameters.AddWithValue("@PACK_NO2", TbxOrderSheetNo.Text.Trim.Replace("OS", "TSCR") + "-" + CboJobNo.Text.Trim)
                End If

                Dim DR2 As SqlDataReader = .ExecuteReader()
                If DR2.Read Then
                    TbxTop.Text = DR2("PACK_NO").ToString
                    TbxTopWt.Text = DR2("IN_WT").ToString
                End If
                DR2.Close()
            End With

        Catch ex As Exception
            ' An error in any of the three queries skips the ones after it, shows the message and
            ' leaves those boxes unchanged.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub


    ''' <summary>
    ''' Returns True when CS_PLANNING_MESUREMENT already holds a row for the order sheet and job
    ''' currently in TbxOrderSheetNo and CboJobNo. It reads the controls, not any arguments, so the
    ''' loaders below rely on those controls matching the values they were given. Errors are shown
    ''' and treated as "not found".
    ''' </summary>
    Private Function IsExistLoadInspectionCheck() As Boolean
        IsExistLoadInspectionCheck = False
        Try
            sqlconn.Open()

            Dim sqlstr As String

            sqlstr = " SELECT [ORDER_SHEET_NO] " & vbCrLf & _
                     "       ,[JOB_NO] " & vbCrLf & _
                     " FROM [dbo].[CS_PLANNING_MESUREMENT] " & vbCrLf & _
                     " WHERE [ORDER_SHEET_NO] = @ORDERSHEETNO AND [JOB_NO] = @JOBNO "

            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand

            With sqlcmd
                .CommandText = sqlstr

                .Parameters.AddWithValue("@ORDERSHEETNO", TbxOrderSheetNo.Text.Trim)
                .Parameters.AddWithValue("@JOBNO", CboJobNo.Text.Trim)

                Dim DR As SqlDataReader = .ExecuteReader


                ' Returning from inside the Try still runs the Finally, so the connection is
                ' closed and the open reader goes with it.
                If DR.Read Then
                    Return True
                Else
                    Return False
                End If
            End With

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Fills DataTable5 with sheet inspection data. Existing results are loaded with their header
    ''' fields; when none exist yet, only the item rows come from the blank-sheet procedure. The
    ''' existence check closes sqlconn first, and SqlDataAdapter.Fill opens and closes a closed
    ''' connection itself, so no Open is needed here.
    ''' </summary>
    Private Sub LoadInspectionCheckSheet(ByVal OrderSheetNo As String, ByVal JobNo As String)
        If IsExistLoadInspectionCheck() Then

            Try
                Dim sqlAdapter As New SqlDataAdapter
                sqlAdapter.SelectCommand = sqlconn.CreateCommand
                sqlAdapter.SelectCommand.CommandType = CommandType.StoredProcedure
                sqlAdapter.SelectCommand.CommandText = "CS_CUTTING_RESULT_LOAD_INSPECTION_EXIST_SHEET"
                sqlAdapter.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
                sqlAdapter.SelectCommand.Parameters.AddWithValue("@JOB_NO", JobNo)
                ' The cut length is fixed at 0 for the sheet form; LoadInspectionCheck passes a
                ' real value instead.
                sqlAdapter.SelectCommand.Parameters.AddWithValue("@P_CUT_L", 0)

                ' The table is cleared before the fill, so a failed fill leaves it empty rather
                ' than holding the previous job's rows.
                DataTable5.Clear()

                sqlAdapter.Fill(DataTable5)

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            ' The header values are read from the first row only. With zero rows, for example
            ' after a failed fill, these controls keep their current contents.
            If DataTable5.Rows.Count > 0 Then
                TbxMicrometerSheet.Text = DataTable5.Rows(0).Item("MICROMETER").ToString
                TbxVernierSheet.Text = DataTable5.Rows(0).Item("VERNIER").ToString
                TbxDialGuageSheet.Text = DataTable5.Rows(0).Item("DIAL_GAUGE").ToString
                TbxOtherSheet.Text = DataTable5.Rows(0).Item("OTHER").ToString
                TbxInspectionSheetUserID.Text = DataTable5.Rows(0).Item("INSPECTION_USER_ID").ToString

                ' A check box is ticked only when the column holds exactly "*"; null, blank or any
                ' other value leaves it unticked.
                ChkFilmColor.Checked = IIf(DataTable5.Rows(0).Item("FILM_COLOR").ToString = "*", True, False)
                ChkNoFilm.Checked = IIf(DataTable5.Rows(0).Item("NO_FILM").ToString = "*", True, False)
                ChkExBeside.Checked = IIf(DataTable5.Rows(0).Item("EX_BESIDE").ToString = "*", True, False)
                ChkExOnFire.Checked = IIf(DataTable5.Rows(0).Item("EX_ON_FIRE").ToString = "*", True, False)
                ChkBottomMelt.Checked = IIf(DataTable5.Rows(0).Item("BOTTOM_MELT").ToString = "*", True, False)
                ChkTopMelt.Checked = IIf(DataTable5.Rows(0).Item("TOP_MELT").ToString = "*", True, False)

                TbxFilmColor.Text = DataTable5.Rows(0).Item("COLOR_TEXT").ToString
                tbxLengthMc.Text = DataTable5.Rows(0).Item("LENGTH_MC").ToString

            End If

            ' This runs in both branches, even when the fill failed and the table is empty.
            RearrangeItem(DataTable5, "ITEM")
        Else

            Try
                Dim sqlAdapter As New SqlDataAdapter
                sqlAdapter.SelectCommand = sqlconn.CreateCommand
                sqlAdapter.SelectCommand.CommandType = CommandType.StoredProcedure
                sqlAdapter.SelectCommand.CommandText = "CS_CUTTING_RESULT_LOAD_INSPECTION_SHEET"
                sqlAdapter.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
                sqlAdapter.SelectCommand.Parameters.AddWithValue("@JOB_NO", JobNo)

                DataTable5.Clear()

                sqlAdapter.Fill(DataTable5)

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            RearrangeItem(DataTable5, "ITEM")
        End If
    End Sub

    ''' <summary>
    ''' The non-sheet version of LoadInspectionCheckSheet. It works on DataTable4 and passes the
    ''' caller's cut length to both procedures. Existing results also fill the instrument and user
    ''' fields from the first row. Film and melt flags are not read here.
    ''' </summary>
    Private Sub LoadInspectionCheck(ByVal OrderSheetNo As String, ByVal JobNo As String, ByVal CutL As String)
        If IsExistLoadInspectionCheck() Then

            Try
                Dim sqlAdapter As New SqlDataAdapter
                sqlAdapter.SelectCommand = sqlconn.CreateCommand
                sqlAdapter.SelectCommand.CommandType = CommandType.StoredProcedure
                sqlAdapter.SelectCommand.CommandText = "CS_CUTTING_RESULT_LOAD_INSPECTION_EXIST"
                sqlAdapter.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
                sqlAdapter.SelectCommand.Parameters.AddWithValue("@JOB_NO", JobNo)
                sqlAdapter.SelectCommand.Parameters.AddWithValue("@P_CUT_L", CutL)

                DataTable4.Clear()

                sqlAdapter.Fill(DataTable4)

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            ' The header fields are set only when at least one row came back; otherwise they keep
            ' their earlier text.
            If DataTable4.Rows.Count > 0 Then
                TbxMicrometer.Text = DataTable4.Rows(0).Item("MICROMETER").ToString
                TbxVernier.Text = DataTable4.Rows(0).Item("VERNIER").ToString

                TbxDialGuage.Text = DataTable4.Rows(0).Item("DIAL_GAUGE").ToString
                TbxOther.Text = DataTable4.Rows(0).Item("OTHER").ToString
                TbxInspectionUserID.Text = DataTable4.Rows(0).Item("INSPECTION_USER_ID").ToString
            End If

            RearrangeItem(DataTable4, "ITEM")
        Else

            Try
                Dim sqlAdapter As New SqlDataAdapter
                sqlAdapter.SelectCommand = sqlconn.CreateCommand
                sqlAdapter.SelectCommand.CommandType = CommandType.StoredProcedure
                sqlAdapter.SelectCommand.CommandText = "CS_CUTTING_RESULT_LOAD_INSPECTION"
                sqlAdapter.SelectCommand.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
                sqlAdapter.SelectCommand.Parameters.AddWithValue("@JOB_NO", JobNo)
                sqlAdapter.SelectCommand.Parameters.AddWithValue("@P_CUT_L", CutL)

                DataTable4.Clear()

                sqlAdapter.Fill(DataTable4)

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

            RearrangeItem(DataTable4, "ITEM")
        End If
    End Sub

    ''' <summary>
    ''' Copies the pallet, PO, remaining-stock and used amounts into the result boxes and works out
    ''' what stock is left. Val reads the leading number and gives 0 for blank or non-numeric text.
    ''' Example: before quantity "100" and used "30" give "70"; a used value of "abc" counts as 0
    ''' and leaves "100".
    ''' </summary>
    Private Sub CalMaterialUseResult()
        TbxPalleteNo_R.Text = TbxPalleteNo.Text
        TbxPONo_R.Text = TbxPONo.Text

        TbxBeforeQty.Text = TbxMatRemainQty.Text
        TbxBeforeWt.Text = TbxMatRemainWt.Text

        TbxUseQty_R.Text = TbxUseQty.Text
        TbxUseWt_R.Text = TbxUseWt.Text

        TbxRemainQty_R.Text = (Val(TbxBeforeQty.Text.Trim) - Val(TbxUseQty_R.Text.Trim)).ToString
        TbxRemainWt_R.Text = (Val(TbxBeforeWt.Text.Trim) - Val(TbxUseWt_R.Text.Trim)).ToString
    End Sub

    ''' <summary>
    ''' Sets the pass/fail label, the scan box and the two buttons from the pallet number. An empty
    ''' pallet disables both buttons with no query. A pallet already recorded in
    ''' cs_cutting_mat_checked for this sheet and job passes, and so does a pallet whose number
    ''' starts with "TM". Any other pallet shows the scan box so it can be confirmed in
    ''' TbxMatNoCheck_KeyDown.
    ''' </summary>
    Private Function CuttingMatCheck() As Boolean
        If TbxPalleteNo.Text.Trim = "" Then
            lblCuttingMatCheckResult.Text = ""
            lblCuttingMatCheckResult.BackColor = Color.Transparent
            TbxMatNoCheck.Visible = False
            BtnSubmit.Enabled = False
            BtnSave.Enabled = False
            Exit Function
        End If

        Dim FoundData As Boolean = False

        Try
            sqlconn.Open()

            With sqlconn.CreateCommand
                .CommandText = " select mat_no from cs_cutting_mat_checked where mat_no = @matno and planning_no = @order_sheet_no and job_no = @job_no "
                .Parameters.AddWithValue("@matno", TbxPalleteNo.Text.Trim)
                .Parameters.AddWithValue("@order_sheet_no", TbxOrderSheetNo.Text.Trim)
                .Parameters.AddWithValue("@job_no", CboJobNo.Text.Trim)

                Dim DR As SqlDataReader = .ExecuteReader
                If DR.Read Then
                    lblCuttingMatCheckResult.Text = "OK"
                    lblCuttingMatCheckResult.BackColor = Color.Green
                    TbxMatNoCheck.Visible = False
                    BtnSubmit.Enabled = True
                    BtnSave.Enabled = True
                Else
                    ' The prefix match is ordinal and case-sensitive, so "tm" in lower case does
                    ' not pass this way.
                    If TbxPalleteNo.Text.StartsWith("TM", StringComparison.Ordinal) Then
                        lblCuttingMatCheckResult.Text = "OK"
                        lblCuttingMatCheckResult.BackColor = Color.Green
                        TbxMatNoCheck.Visible = False
                        BtnSubmit.Enabled = True
                        BtnSave.Enabled = True
                    Else
                        lblCuttingMatCheckResult.Text = "NOT OK"
                        lblCuttingMatCheckResult.BackColor = Color.Red
                        ' The focus move runs CboJobNo_Leave, which opens sqlconn itself.
                        sqlconn.Close()
                        TbxMatNoCheck.Focus()
                        TbxMatNoCheck.Visible = True
                        BtnSubmit.Enabled = False
                        BtnSave.Enabled = False
                    End If
                End If


            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Function
#End Region

#Region "GUI ACTION"

    ''' <summary>
    ''' Re-enables the menu entry on MainMenu1 so the form can be opened again after it closes.
    ''' </summary>
    Private Sub CSCTR_UNP2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavCSCTR_UNP2.Enabled = True
    End Sub

    ''' <summary>
    ''' The connection string must be set before the first Open below. Each lookup query has its own
    ''' Try, so a failure in one does not stop the other or the rest of the setup.
    ''' </summary>
    Private Sub CSCTR_UNP2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetSqlConnString()

#Region "Command Lv11"

        Try
            sqlconn.Open()

            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand

            With sqlcmd
                .CommandText = "select CUST_CODE from CS_CUSTOMER where CANCEL_FLAG is null order by CUST_CODE"

                Dim DR As SqlDataReader = .ExecuteReader

                ' Each customer code not marked cancelled is added, in code order, to both
                ' customer lists.
                While DR.Read
                    ResCustCode_MAT.Items.Add(DR.Item("CUST_CODE").ToString)
                    ResCustCode_DEF.Items.Add(DR.Item("CUST_CODE").ToString)
                End While
            End With

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

#End Region

#Region "Command Mat Area"

        Try
            sqlconn.Open()

            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand

            With sqlcmd
                .CommandText = "select ST_AREA, AREA_NAME from CS_STOCK_AREA where CANCEL_FLAG is null order by ST_AREA"

                Dim DR As SqlDataReader = .ExecuteReader
                ' Each stock area not marked cancelled is added to all three area lists; AREA_NAME
                ' is read but not shown.
                While DR.Read
                    ResSTArea_MAT.Items.Add(DR.Item("ST_AREA").ToString)
                    ResSTArea_FG.Items.Add(DR.Item("ST_AREA").ToString)
                    ResSTArea_DEF.Items.Add(DR.Item("ST_AREA").ToString)
                End While
            End With
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

#End Region

        ' These DevExpress controls are created here at fixed positions rather than in the
        ' designer.
        gridLookup = New DevExpress.XtraEditors.GridLookUpEdit
        gridLookup.Bounds = New Rectangle(10, 40, 200, 20)
        Me.Controls.Add(gridLookup)

        dataNav = New DevExpress.XtraEditors.DataNavigator
        dataNav.Bounds = New Rectangle(10, 10, 250, 20)
        Me.Controls.Add(dataNav)

        InitData()
        InitLookUp()

        ' dvMain is bound only after InitData and InitLookUp have run; moving these lines above
        ' those calls would bind it before they have run.
        dataNav.DataSource = dvMain
        RepCustPoNo_FG.DataSource = dvMain
        RepCustPoNo_FG.DisplayMember = "CUST_PO_NO"
        RepCustPoNo_FG.ValueMember = "CUST_PO_NO"

        ClearControl()
    End Sub

    ''' <summary>
    ''' On Enter, resets the form and the job list, then checks that the typed order sheet exists
    ''' and is not cancelled. Only then is the job list built.
    ''' </summary>
    Private Sub TbxOrderSheetNo_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TbxOrderSheetNo.KeyDown

        If e.KeyCode = Keys.Enter Then
            ClearControl()
            CboJobNo.Text = ""
            CboJobNo.Properties.Items.Clear()
            ' Blank or whitespace-only input is reduced to "" and nothing is queried.
            If TbxOrderSheetNo.Text.Trim = "" Then
                TbxOrderSheetNo.Text = ""
                Exit Sub
            End If

            Dim Found As Boolean = False
            Try
                sqlconn.Open()

                Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
                With sqlcmd
                    .CommandText = "select ORDER_SHEET_NO from CS_ORDER_SHEET where CANCEL_FLAG is null and ORDER_SHEET_NO = @ORDER_SHEET_NO"
                    .Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
                    Dim DR As SqlDataReader = .ExecuteReader
                    If DR.Read Then
                        ' The box is overwritten with the number as stored in the table, so later
                        ' queries use the stored form.
                        TbxOrderSheetNo.Text = DR.Item("ORDER_SHEET_NO").ToString
                    Else
                        MsgBox("This [Order Sheet No.]not Found.")
                        TbxOrderSheetNo.Focus()
                        ' Exiting inside the Try still closes the connection in the Finally, and
                        ' Found stays False, so no job list is built.
                        Exit Sub
                    End If
                End With

                Found = True

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try

            ' GenJobNoList runs after the Finally, so sqlconn is already closed when it starts.
            If Found Then
                GenJobNoList(TbxOrderSheetNo.Text.Trim)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Confirms a scanned material label against the pallet number and records the confirmation. A
    ''' blank scan does nothing; a mismatch clears the scan and disables both buttons.
    ''' </summary>
    Private Sub TbxMatNoCheck_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TbxMatNoCheck.KeyDown
        If e.KeyCode = Keys.Enter Then
            If TbxMatNoCheck.Text.Trim = "" Then Exit Sub

            ' The pallet number must appear in the upper-cased scan starting at index 11, the
            ' twelfth character. Example: pallet "P123" needs a scan of at least 15 characters
            ' whose characters 12 to 15 are "P123" in any case. The length test stops Substring
            ' from running past the end of the scan.
            If TbxMatNoCheck.Text.Trim.Length >= 11 + TbxPalleteNo.Text.Length AndAlso TbxPalleteNo.Text.Trim.ToUpper = TbxMatNoCheck.Text.Trim.ToUpper.Substring(11, TbxPalleteNo.Text.Length) Then
                lblCuttingMatCheckResult.Text = "OK"
                lblCuttingMatCheckResult.BackColor = Color.Green
                TbxMatNoCheck.Visible = False
                BtnSubmit.Enabled = True
                TbxMatNoCheck.Text = ""

                ' The UI already shows OK and BtnSubmit is enabled before the save runs, so a
                ' failed save leaves them that way while BtnSave stays as it was.
                Try
                    sqlconn.Open()
                    Dim sqlTran As SqlTransaction
                    ' The stored procedure runs inside a transaction. If ExecuteNonQuery throws,
                    ' Commit is skipped and closing the connection in the Finally rolls the
                    ' uncommitted work back.
                    sqlTran = sqlconn.BeginTransaction
                    Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
                    sqlcmd.Connection = sqlconn
                    sqlcmd.Transaction = sqlTran
                    With sqlcmd
                        .CommandType = CommandType.StoredProcedure
                        .CommandText = "[CS_CUTTING_MAT_CHECKED_SAVE]"
                        .Parameters.AddWithValue("@PLANNING_NO", TbxOrderSheetNo.Text.Trim)
                        .Parameters.AddWithValue("@MAT_NO", TbxPalleteNo.Text.Trim)
                        .Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)
                        .Parameters.AddWithValue("@USER_ID", LoginUser)
                        .ExecuteNonQuery()
                    End With

                    sqlTran.Commit()

                    MsgBox("Data Save Completed.")
                    ' BtnSave is enabled only after the confirmation has been committed.
                    BtnSave.Enabled = True
                Catch ex As Exception
                    MsgBox(ex.Message)
                Finally
                    sqlconn.Close()
                End Try
            Else
                lblCuttingMatCheckResult.Text = "NOT OK"
                lblCuttingMatCheckResult.BackColor = Color.Red
                TbxMatNoCheck.Text = ""
                TbxMatNoCheck.Visible = True
                BtnSubmit.Enabled = False
                BtnSave.Enabled = False
            End If
        End If

    End Sub

    ''' <summary>
    ''' Reloads everything for the chosen job. Unlike CboJobNo_Leave, it also runs the material
    ''' check, and it hides one inspection tab without making the other visible.
    ''' </summary>
    Private Sub CboJobNo_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboJobNo.EditValueChanged
        ClearControl()
        If CboJobNo.Text = "" Then
            Exit Sub
        End If

        ' CutQty starts as "". The detail loaders below run only if it equals "*" after
        ' LoadCuttingOrderHeader receives it.
        Dim CutQty As String = ""

        LoadJobOrderDetail(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)

        LoadCuttingOrderHeader(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim, CutQty)

        ' Runs after the header load, because it reads TbxPalleteNo, which that load may fill.
        CuttingMatCheck()

        If CutQty = "*" Then
            LoadRemainMatDetail(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)

            LoadFGDetail(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)

            LoadCuttingDefectDetail(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)

            ' Runs last, after the other loaders, and reads the order sheet and job number
            ' straight from the controls.
            LoadScrapDetail()

        End If


        ' Job type "CUT" in any case selects the sheet inspection; every other type uses the
        ' general inspection with cut length "1". The type is read from TbxJobType, which
        ' LoadJobOrderDetail may have filled above.
        If TbxJobType.Text.ToUpper = "CUT" Then
            XtraTabInspection.PageVisible = False
            LoadInspectionCheckSheet(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)
        Else
            XtraTabSheetInspection.PageVisible = False
            LoadInspectionCheck(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim, "1")
        End If

    End Sub


    ''' <summary>
    ''' Runs the same reload as CboJobNo_EditValueChanged, without the material check, and also sets
    ''' both tabs' visibility explicitly.
    ''' </summary>
    Private Sub CboJobNo_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboJobNo.Leave
        ClearControl()
        If CboJobNo.Text = "" Then
            Exit Sub
        End If

        Dim CutQty As String = ""

        LoadJobOrderDetail(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)

        LoadCuttingOrderHeader(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim, CutQty)
        If CutQty = "*" Then
            LoadRemainMatDetail(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)

            LoadFGDetail(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)

            LoadCuttingDefectDetail(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)

            LoadScrapDetail()

        End If

        ' Both tabs are set here, so a tab hidden for an earlier job reappears when the job type
        ' changes.
        If TbxJobType.Text.ToUpper = "CUT" Then
            XtraTabInspection.PageVisible = False
            XtraTabSheetInspection.PageVisible = True
            LoadInspectionCheckSheet(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)
        Else
            XtraTabInspection.PageVisible = True
            XtraTabSheetInspection.PageVisible = False
            LoadInspectionCheck(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim, "1")
        End If

    End Sub

#End Region

End Class
