' Code-behind for a cutting-plan entry form that builds a plan for one cutting machine, shift and
' plan date. Each row is either a real order sheet and job, checked against cutting and packing
' orders in two databases and against existing CS_PLANNING entries, or a booking number generated
' from date, machine and shift with a sequential booking job number. Rows are collected in
' DataTable_Detail, shown in GridView1, and loaded back into the editors when a grid row is
' clicked or focused. All database calls share the form-level sqlconn, which is opened and closed
' within each handler.
Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraPrinting
Imports FenvoRix.ReportClass
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Partial Public Class CS_PLAN
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns False at the first blank header field, machine before shift, after showing a message
    ''' and moving focus there; whitespace-only text counts as blank.
    ''' </summary>
    Private Function ValidatedSave() As Boolean

        If CboCutMachine.Text.Trim = "" Then
            MsgBox("Please Fill [Cutting Machine] before Save.")
            CboCutMachine.Focus()
            Return False
        End If

        If CboShift.Text.Trim = "" Then
            MsgBox("Please Fill [Shift] before Save.")
            CboShift.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Turns the NavCSPLAN entry on MainMenu1 back on when this form closes.
    ''' </summary>
    Private Sub CS_PLAN_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavCSPLAN.Enabled = True
    End Sub

    ''' <summary>
    ''' The connection string is set before any lookup loading, since the later calls may use
    ''' sqlconn.
    ''' </summary>
    Private Sub CS_PLAN_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetSqlConnString()
        GenMachineCode()
        InitLookupControl()
        ClearControl()
    End Sub

    ''' <summary>
    ''' GetMCLine runs only when a machine has been entered.
    ''' </summary>
    Private Sub CboCutMachine_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboCutMachine.Leave
        If CboCutMachine.Text = "" Then Exit Sub
        GetMCLine()

    End Sub

    ''' <summary>
    ''' Plan details load only once machine, shift and date are all filled, so leaving the date
    ''' field with any of them blank does nothing.
    ''' </summary>
    Private Sub TbxPlanDate_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxPlanDate.Leave
        If CboCutMachine.Text = "" Then Exit Sub
        If CboShift.Text = "" Then Exit Sub
        If TbxPlanDate.Text = "" Then Exit Sub
        LoadPlanDetail(CboCutMachine.Text.Trim, ThDate2DBDate(TbxPlanDate.Text.Trim), CboShift.Text.Trim)

    End Sub

    ''' <summary>
    ''' Clears the detail editors and the job list before the lookup, so a job from the previously
    ''' entered sheet never stays attached to a new sheet number.
    ''' </summary>
    Private Sub TbxOrderSheetNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxOrderSheetNo.Leave
        ClearDetailControl()
        CboJobNo.Text = ""
        CboJobNo.Properties.Items.Clear()

        ' Whitespace-only input is reset to an empty string and skips the lookup.
        If TbxOrderSheetNo.Text.Trim = "" Then
            TbxOrderSheetNo.Text = ""
            Exit Sub
        End If

        Dim pass As Boolean = False
        Try
            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            ' UNION ALL over non-cancelled cutting and packing orders in both factory databases;
            ' any single hit is enough for the sheet number to count as valid.
            sqlcomm.CommandText = " select DISTINCT ORDER_SHEET_NO from LORROZA_FACTORY.DBO.CS_CUTTING_ORDER " & _
                                    "where CANCEL_FLAG is null and ORDER_SHEET_NO = @ORDER_SHEET_NO  " & _
                                    " UNION ALL  " & _
                                    "SELECT DISTINCT ORDER_SHEET_NO FROM LORROZA_FACTORY.DBO.CS_PACKING_ORDER " & _
                                    "WHERE ORDER_SHEET_NO = @ORDER_SHEET_NO AND CANCEL_FLAG IS NULL " & _
                                    "UNION ALL " & _
                                    "select DISTINCT ORDER_SHEET_NO from LORROZA_FACTORY_BOI.DBO.CS_CUTTING_ORDER " & _
                                    "where CANCEL_FLAG is null and ORDER_SHEET_NO = @ORDER_SHEET_NO  " & _
                                    " UNION ALL  " & _
                                    "SELECT DISTINCT ORDER_SHEET_NO FROM LORROZA_FACTORY_BOI.DBO.CS_PACKING_ORDER " & _
                                    "WHERE ORDER_SHEET_NO = @ORDER_SHEET_NO AND CANCEL_FLAG IS NULL "
            sqlcomm.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)

            Dim dr As SqlDataReader = sqlcomm.ExecuteReader
            ' The first matching row's value is written back into the text box, so the stored form
            ' replaces what was typed.
            If dr.Read Then
                TbxOrderSheetNo.Text = dr("ORDER_SHEET_NO").ToString
                pass = True
            Else
                MsgBox("This [Order Sheet No.]not Found.")
                TbxOrderSheetNo.Focus()
                ' Leaving here still runs the Finally block, so the connection is closed; pass
                ' stays False and no job list is built.
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            sqlconn.Close()
        End Try

        ' On a database error pass also stays False, so the job list is left empty.
        If pass Then
            GenJobNoList(TbxOrderSheetNo.Text.Trim)
        End If

    End Sub

    ''' <summary>
    ''' Rejects a job already planned on the same date; only non-cancelled cutting orders in either
    ''' database, joined to CS_PLANNING, are checked.
    ''' </summary>
    Private Sub CboJobNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboJobNo.Leave
        ClearDetailControl()

        ' An empty job leaves the detail editors cleared and skips the check.
        If CboJobNo.Text = "" Then Exit Sub

        Dim pass As Boolean = False
        Try
            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            ' PLAN_DATE comes back as dd/mm/yyyy (style 103) for the message, while the parameter
            ' is parsed with style 20, so ThDate2DBDate must yield text in that format.
            sqlcomm.CommandText = " select PL.ORDER_SHEET_NO, PL.JOB_NO, PL.MC_CODE, CONVERT(VARCHAR(10), PL.PLAN_DATE, 103) PLAN_DATE " & _
                                    "    from LORROZA_FACTORY.DBO.CS_CUTTING_ORDER OS, CS_PLANNING PL " & _
                                    "    where OS.CANCEL_FLAG is null " & _
                                    "    AND OS.ORDER_SHEET_NO = PL.ORDER_SHEET_NO " & _
                                    "   AND OS.JOB_NO = PL.JOB_NO " & _
                                    "   AND PL.ORDER_SHEET_NO = @ORDER_SHEET_NO " & _
                                    "   and PL.JOB_NO = @JOB_NO " & _
                                    "   AND PL.PLAN_DATE = CONVERT(DATETIME, @PLAN_DATE, 20) " & _
                                    "   UNION ALL " & _
                                    " select PL.ORDER_SHEET_NO, PL.JOB_NO, PL.MC_CODE, CONVERT(VARCHAR(10), PL.PLAN_DATE, 103) PLAN_DATE " & _
                                    "    from LORROZA_FACTORY_BOI.DBO.CS_CUTTING_ORDER OS, CS_PLANNING PL " & _
                                    "    where OS.CANCEL_FLAG is null " & _
                                    "    AND OS.ORDER_SHEET_NO = PL.ORDER_SHEET_NO " & _
                                    "   AND OS.JOB_NO = PL.JOB_NO " & _
                                    "   AND PL.ORDER_SHEET_NO = @ORDER_SHEET_NO " & _
                                    "   and PL.JOB_NO = @JOB_NO " & _
                                    "   AND PL.PLAN_DATE = CONVERT(DATETIME, @PLAN_DATE, 20) "
            sqlcomm.Parameters.AddWithValue("@ORDER_SHEET_NO", TbxOrderSheetNo.Text.Trim)
            sqlcomm.Parameters.AddWithValue("@JOB_NO", CboJobNo.Text.Trim)
            sqlcomm.Parameters.AddWithValue("@PLAN_DATE", ThDate2DBDate(TbxPlanDate.Text.Trim))

            Dim dr As SqlDataReader = sqlcomm.ExecuteReader
            ' Any matching row means a duplicate; the message shows the machine and date of the
            ' existing plan.
            If dr.Read Then
                Dim msg As String = "Order shet no. " & TbxOrderSheetNo.Text.Trim & " job no. " & CboJobNo.Text.Trim & " was already planned on " & dr("MC_CODE").ToString & " date " & dr("PLAN_DATE").ToString
                MsgBox(msg)
                pass = False
            Else
                pass = True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            sqlconn.Close()
        End Try

        ' Also reached when the query throws, because pass starts False, so a failed check clears
        ' the order sheet and job just like a duplicate.
        If pass = False Then
            TbxOrderSheetNo.Text = ""
            CboJobNo.Properties.Items.Clear()
            CboJobNo.Text = ""
            TbxOrderSheetNo.Focus()
        End If

        If pass Then
            LoadCuttingDetail(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)
        End If
    End Sub

    ''' <summary>
    ''' A row needs either a real order sheet or a booking number, and either a real job or a
    ''' booking job; shift and plan hours come from the detail editors, not the header.
    ''' </summary>
    Private Function RowValidated() As Boolean
        If TbxOrderSheetNo.Text = "" And TbxOrderSheetNoSpecial.Text = "" Then
            MsgBox("Please Fill [Order Sheet No] before Add.")
            TbxOrderSheetNo.Focus()
            Return False
        End If

        If CboJobNo.Text = "" And TbxJobNoSpecial.Text = "" Then
            MsgBox("Please Fill [Job No] before Add.")
            CboJobNo.Focus()
            Return False
        End If

        If TbxShift.Text = "" Then
            MsgBox("Please Fill [Shift] before Add.")
            TbxShift.Focus()
            Return False
        End If

        If TbxPlanHours.Text = "" Then
            MsgBox("Please Fill [Plan Hours] before Add.")
            TbxPlanHours.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Builds a booking number only when no real order sheet is entered; machine, shift and plan
    ''' date must be filled first.
    ''' </summary>
    Private Sub GenOrderSheetNoSpecial()


        If CboCutMachine.Text = "" Then
            MsgBox("Please Select [Machine] before Add.")
            CboCutMachine.Focus()
            Exit Sub
        End If

        If CboShift.Text = "" Then
            MsgBox("Please Select [Shift] before Add.")
            CboShift.Focus()
            Exit Sub
        End If

        If TbxPlanDate.Text = "" Then
            MsgBox("Please Fill [Plan Date] before Add.")
            TbxPlanDate.Focus()
            Exit Sub
        End If

        ' With a real order sheet present, a message is shown and no booking number is made.
        If TbxOrderSheetNo.Text = "" Then
            ' Assumes the plan date text is dd/mm/yyyy with fixed positions; a shorter text makes
            ' Substring throw.
            Dim dd As String = TbxPlanDate.Text.Substring(0, 2)
            Dim mm As String = TbxPlanDate.Text.Substring(3, 2)
            Dim yy As String = TbxPlanDate.Text.Substring(6, 4)

            ' Example: date 05/03/2024, machine C1, shift A gives 20240305-C1-A.
            TbxOrderSheetNoSpecial.Text = (yy) & (mm) & (dd) & "-" & CboCutMachine.Text.Trim & "-" & CboShift.Text.Trim
        Else
            MsgBox("ไม่ต้องกรอกข้อมูลในส่วน Cutting Detail เพื่อ Book Plan เมื่อบันทึกข้อมูลแล้ว สามารถแก้ไขรายละเอียดได้!!!")
            Exit Sub
        End If


    End Sub

    ''' <summary>
    ''' Sets the booking job number to one more than the highest job number for the current booking
    ''' number, looking both at saved CS_PLANNING rows and at unsaved rows in DataTable_Detail.
    ''' </summary>
    Private Sub GenJobNoSpecial()
        Dim maxJobNo As String = "0"
        Dim H, I As Integer
        Dim pass As Boolean = False
        Try
            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandText = " select order_sheet_no, job_no from cs_planning  where order_sheet_no = @order_sheet_no "
            sqlcomm.Parameters.AddWithValue("@order_sheet_no", TbxOrderSheetNoSpecial.Text.Trim)

            Dim dr As SqlDataReader = sqlcomm.ExecuteReader
            While dr.Read
                ' Val compares numerically, so job 10 beats job 9; pass records that at least one
                ' saved row exists.
                If Val(maxJobNo) <= Val(dr("job_no").ToString) Then
                    Dim OrderSheetNo As String = dr("order_sheet_no").ToString
                    maxJobNo = dr("job_no").ToString
                    pass = True
                End If
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' A job number is generated only when no real job is selected.
        If CboJobNo.Text = "" Then
            If pass Then
                ' Both branches run the same grid scan; unsaved rows can raise the maximum found
                ' in the database.
                For H = 0 To DataTable_Detail.Rows.Count - 1
                    If DataTable_Detail.Rows(H)("BOOK_PLAN_NO").ToString = TbxOrderSheetNoSpecial.Text.Trim AndAlso Val(DataTable_Detail.Rows(H)("BOOK_JOB_NO").ToString) >= Val(maxJobNo) Then
                        maxJobNo = DataTable_Detail.Rows(H)("BOOK_JOB_NO")
                    End If
                Next
                ' Example: saved jobs 1 and 2 plus a grid row with BOOK_JOB_NO 3 give 4; with no
                ' rows anywhere maxJobNo stays "0" and the result is 1.
                TbxJobNoSpecial.Text = (CInt(maxJobNo) + 1).ToString
            Else
                For I = 0 To DataTable_Detail.Rows.Count - 1
                    If DataTable_Detail.Rows(I)("BOOK_PLAN_NO").ToString = TbxOrderSheetNoSpecial.Text.Trim AndAlso Val(DataTable_Detail.Rows(I)("BOOK_JOB_NO").ToString) >= Val(maxJobNo) Then
                        maxJobNo = DataTable_Detail.Rows(I)("BOOK_JOB_NO")
                    End If
                Next
                TbxJobNoSpecial.Text = (CInt(maxJobNo) + 1).ToString
            End If
        End If

    End Sub

    ''' <summary>
    ''' GenOrderSheetNoSpecial returns nothing, so its guard conditions are repeated here to decide
    ''' whether a booking job number should follow.
    ''' </summary>
    Private Sub BtnGenOrderSheetNo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGenOrderSheetNo.Click
        GenOrderSheetNoSpecial()
        If CboCutMachine.Text = "" OrElse CboShift.Text = "" OrElse TbxPlanDate.Text = "" OrElse TbxOrderSheetNo.Text <> "" Then Exit Sub
        GenJobNoSpecial()
    End Sub

    ''' <summary>
    ''' Appends the editors' values as a new DataTable_Detail row after RowValidated passes.
    ''' </summary>
    Private Sub BtnAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAdd.Click
        If Not RowValidated() Then Exit Sub

        Try
            Dim row As DataRow = DataTable_Detail.NewRow
            ' ITEM continues from the current highest ITEM in the table.
            row("ITEM") = FindMaxItem(DataTable_Detail, "ITEM") + 1
            ' Each blank editor is stored as DBNull rather than an empty string, so empty fields
            ' stay null in the row.
            row("ORDER_SHEET_NO") = IIf(TbxOrderSheetNo.Text.Trim = "", DBNull.Value, TbxOrderSheetNo.Text.Trim)
            row("JOB_NO") = IIf(CboJobNo.Text.Trim = "", DBNull.Value, CboJobNo.Text.Trim)
            row("CUST_CODE") = IIf(TbxCustCode.Text.Trim = "", DBNull.Value, TbxCustCode.Text.Trim)
            row("PALLETE_NO") = IIf(TbxPalleteNo.Text.Trim = "", DBNull.Value, TbxPalleteNo.Text.Trim)
            row("PO_NO") = IIf(TbxPoNo.Text.Trim = "", DBNull.Value, TbxPoNo.Text.Trim)
            row("MAKER_CODE") = IIf(TbxMaker.Text.Trim = "", DBNull.Value, TbxMaker.Text.Trim)
            row("WEIGHT") = IIf(TbxMatWeight.Text.Trim = "", DBNull.Value, TbxMatWeight.Text.Trim)
            row("MAT_SIZE") = IIf(TbxMatSize.Text.Trim = "", DBNull.Value, TbxMatSize.Text.Trim)
            row("MAT_SPEC") = IIf(TbxMatSpec.Text.Trim = "", DBNull.Value, TbxMatSpec.Text.Trim)
            row("QTY") = IIf(TbxMatRemainQty.Text.Trim = "", DBNull.Value, TbxMatRemainQty.Text.Trim)
            row("CUT_SIZE") = IIf(TbxSize.Text.Trim = "", DBNull.Value, TbxSize.Text.Trim)
            row("DELIVERY") = IIf(TbxDeliveryDate.Text.Trim = "", DBNull.Value, TbxDeliveryDate.Text.Trim)
            row("SHIFT_TEXT") = IIf(TbxShift.Text.Trim = "", DBNull.Value, TbxShift.Text.Trim)

            row("REMARK") = IIf(TbxRemark.Text.Trim = "", DBNull.Value, TbxRemark.Text.Trim)
            row("PLAN_HOURS") = IIf(TbxPlanHours.Text.Trim = "", DBNull.Value, TbxPlanHours.Text.Trim)
            row("TARGET") = IIf(TbxTarget.Text.Trim = "", DBNull.Value, TbxTarget.Text.Trim)
            row("BOOK_PLAN_NO") = IIf(TbxOrderSheetNoSpecial.Text.Trim = "", DBNull.Value, TbxOrderSheetNoSpecial.Text.Trim)
            row("BOOK_JOB_NO") = IIf(TbxJobNoSpecial.Text.Trim = "", DBNull.Value, TbxJobNoSpecial.Text.Trim)

            DataTable_Detail.Rows.Add(row)
        Catch ex As Exception
            MsgBox(ex.Message)

        End Try

    End Sub

    ''' <summary>
    ''' Removes the focused grid row from DataTable_Detail and renumbers ITEM.
    ''' </summary>
    Private Sub BtnDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDel.Click
        If GridView1.FocusedRowHandle <> GridControl.InvalidRowHandle Then
            ' The row handle is mapped to the data source index, so the right row is deleted even
            ' when the grid is sorted or filtered.
            DataTable_Detail.Rows(GridView1.GetDataSourceRowIndex(GridView1.FocusedRowHandle)).Delete()
            ' AcceptChanges removes the deleted row from Rows at once, so RearrangeItem does not
            ' meet a row in the Deleted state.
            DataTable_Detail.AcceptChanges()
            RearrangeItem(DataTable_Detail, "ITEM")
            BtnUpdateRow.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Copies the focused grid row back into the editors; the same steps are repeated in the
    ''' FocusedRowChanged handler.
    ''' </summary>
    Private Sub GridView1_Click1(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridView1.Click
        ' Acts only when the grid itself has focus, so focus changes not made by the user do not
        ' overwrite the editors.
        If Not GridControl1.IsFocused Then Exit Sub
        If DataTable_Detail.Rows.Count > 0 Then
            ClearDetailControl()
            TbxOrderSheetNoSpecial.Text = ""
            TbxJobNoSpecial.Text = ""
            ' Null cells become empty strings through ToString on DBNull.
            TbxOrderSheetNo.Text = GridView1.GetFocusedRowCellValue("ORDER_SHEET_NO").ToString
            TbxRemark.Text = GridView1.GetFocusedRowCellValue("REMARK").ToString
            TbxShift.Text = GridView1.GetFocusedRowCellValue("SHIFT_TEXT").ToString
            TbxPlanHours.Text = GridView1.GetFocusedRowCellValue("PLAN_HOURS").ToString
            TbxTarget.Text = GridView1.GetFocusedRowCellValue("TARGET").ToString
            TbxOrderSheetNoSpecial.Text = GridView1.GetFocusedRowCellValue("BOOK_PLAN_NO").ToString
            TbxJobNoSpecial.Text = GridView1.GetFocusedRowCellValue("BOOK_JOB_NO").ToString
            If TbxOrderSheetNo.Text = "" Then
            Else
                ' The job list is rebuilt for the row's sheet before its job is set, and only when
                ' the row has a real order sheet.
                GenJobNoList(TbxOrderSheetNo.Text.Trim)
            End If
            CboJobNo.Text = GridView1.GetFocusedRowCellValue("JOB_NO").ToString
            If CboJobNo.Text = "" Then
            Else
                ' Detail fields are reloaded from the cutting order only for rows with a real job;
                ' booking-only rows keep just the values copied above.
                LoadCuttingDetail(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)
            End If

            BtnUpdateRow.Visible = True
            BtnDel.Visible = True
        Else
            BtnUpdateRow.Visible = False
            BtnDel.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Carries out the same editor load as the click handler whenever the user moves focus to
    ''' another row.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged1(ByVal sender As Object, ByVal e As FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        If Not GridControl1.IsFocused Then Exit Sub
        ' An invalid handle, such as focus leaving all rows, is ignored.
        If e.FocusedRowHandle = GridControl.InvalidRowHandle Then Exit Sub

        If DataTable_Detail.Rows.Count > 0 Then
            ClearDetailControl()
            TbxOrderSheetNoSpecial.Text = ""
            TbxJobNoSpecial.Text = ""
            TbxOrderSheetNo.Text = GridView1.GetFocusedRowCellValue("ORDER_SHEET_NO").ToString
            TbxRemark.Text = GridView1.GetFocusedRowCellValue("REMARK").ToString
            TbxShift.Text = GridView1.GetFocusedRowCellValue("SHIFT_TEXT").ToString
            TbxPlanHours.Text = GridView1.GetFocusedRowCellValue("PLAN_HOURS").ToString
            TbxTarget.Text = GridView1.GetFocusedRowCellValue("TARGET").ToString
            TbxOrderSheetNoSpecial.Text = GridView1.GetFocusedRowCellValue("BOOK_PLAN_NO").ToString
            TbxJobNoSpecial.Text = GridView1.GetFocusedRowCellValue("BOOK_JOB_NO").ToString
            If TbxOrderSheetNo.Text = "" Then
            Else
                GenJobNoList(TbxOrderSheetNo.Text.Trim)
            End If
            CboJobNo.Text = GridView1.GetFocusedRowCellValue("JOB_NO").ToString
            If CboJobNo.Text = "" Then
            Else
                LoadCuttingDetail(TbxOrderSheetNo.Text.Trim, CboJobNo.Text.Trim)
            End If

            BtnUpdateRow.Visible = True
            BtnDel.Visible = True
        Else
            BtnUpdateRow.Visible = False
            BtnDel.Visible = False
        End If

    End Sub
End Class
