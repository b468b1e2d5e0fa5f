' Loads the lookup and dropdown data for the plan entry form and clears its fields between
' entries. GenMachineCode fills the machine lists. GetMCLine turns the chosen machine into a
' plan-line text in TbxLine. GenJobNoList then reads TbxLine to decide which job type to filter
' on, so GetMCLine has to run first for that filter to take effect. The routines share the
' form-level sqlconn: the reader-based ones open it and close it in Finally, while the adapter
' fills in InitLookupControl let the adapter open and close it.
Imports System.Data.SqlClient

Partial Public Class CS_PLAN
    Inherits System.Windows.Forms.Form

#Region "Variable"

#End Region

#Region "Control Zone"

    ''' <summary>
    ''' Resets the whole form for a new plan. The plan date goes back to THDateNow, bound data in
    ''' DataSet1 is dropped, and the button states return to entry mode with Save and the job combo
    ''' enabled and Cancel disabled.
    ''' </summary>
    Private Sub ClearControl()

        CboCutMachine.Text = ""
        TbxLine.Text = ""
        CboShift.Text = ""
        TbxPlanDate.Text = DateFunction.THDateNow
        TbxOrderSheetNo.Text = ""
        CboJobNo.Text = ""
        ' Clearing the items as well as the text stops job numbers from an earlier order sheet
        ' staying selectable until GenJobNoList refills the list.
        CboJobNo.Properties.Items.Clear()
        TbxMachine.Text = ""
        TbxDeliveryDate.Text = ""
        TbxCustCode.Text = ""
        TbxPoNo.Text = ""
        TbxPalleteNo.Text = ""
        TbxMatSize.Text = ""
        TbxMatSpec.Text = ""
        TbxMatWeight.Text = ""
        TbxCutL.Text = ""
        TbxPartCode.Text = ""
        TbxPartNo.Text = ""
        TbxSize.Text = ""
        TbxMatRemainQty.Text = ""
        TbxMatRemainWt.Text = ""
        TbxRemark.Text = ""
        TbxNote.Text = ""
        TbxShift.Text = ""
        TbxPlanHours.Text = ""
        TbxTarget.Text = ""
        TbxOrderSheetNoSpecial.Text = ""
        TbxJobNoSpecial.Text = ""
        CboPDIncharge.EditValue = Nothing

        DataSet1.Clear()

        CboJobNo.Enabled = True
        BtnSave.Enabled = True

        BtnCancel.Enabled = False
    End Sub

    ''' <summary>
    ''' Clears only the per-job detail fields. Machine, line, shift, plan date, order sheet number,
    ''' job list, PD incharge, DataSet1 and the button states keep their values, so a different job
    ''' can be loaded under the same header.
    ''' </summary>
    Private Sub ClearDetailControl()
        TbxMachine.Text = ""
        TbxDeliveryDate.Text = ""
        TbxCustCode.Text = ""
        TbxPoNo.Text = ""
        TbxPalleteNo.Text = ""
        TbxMatSize.Text = ""
        TbxMatSpec.Text = ""
        TbxMatWeight.Text = ""
        TbxCutL.Text = ""
        TbxPartCode.Text = ""
        TbxPartNo.Text = ""
        TbxSize.Text = ""
        TbxMatRemainQty.Text = ""
        TbxMatRemainWt.Text = ""
        TbxOrderSheetNoSpecial.Text = ""
        TbxJobNoSpecial.Text = ""
        TbxRemark.Text = ""
        TbxShift.Text = ""
        TbxPlanHours.Text = ""
        TbxTarget.Text = ""
        TbxNote.Text = ""
    End Sub

    ''' <summary>
    ''' The two lookups sit in separate Try blocks, so a failure loading customers still lets the
    ''' material specs load. Each error is shown in a message box and the lookup keeps its previous
    ''' data source.
    ''' </summary>
    Private Sub InitLookupControl()
        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandText = " SELECT CUST_CODE, CUST_NAME FROM CS_CUSTOMER "

            Dim ds As New DataTable
            da.Fill(ds)

            LueCustCode.Properties.DataSource = ds
            LueCustCode.Properties.DisplayMember = "CUST_CODE"
            LueCustCode.Properties.ValueMember = "CUST_CODE"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            ' Only specs whose CANCEL_FLAG is NULL are offered.
            da.SelectCommand.CommandText = " SELECT MAT_SPEC FROM CS_MATERIAL_SPEC WHERE CANCEL_FLAG IS NULL "

            Dim ds As New DataTable
            da.Fill(ds)

            LueMatSpec.Properties.DataSource = ds
            LueMatSpec.Properties.DisplayMember = "MAT_SPEC"
            LueMatSpec.Properties.ValueMember = "MAT_SPEC"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub GenMachineCode()
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            ' The two UNION ALL rows add RE-PACK and OUT SOURCE as pseudo-machines that are not
            ' stored in CS_MACHINE_CODE. Only MC_CODE is put into the lists, and GetMCLine
            ' recognises these two by that text.
            cmd.CommandText = "SELECT MC_CODE, MC_LINE FROM CS_MACHINE_CODE UNION ALL SELECT 'RE-PACK' MC_CODE, 'RE-PACK' MC_LINE UNION ALL SELECT 'OUT SOURCE' MC_CODE, 'OUT_SOURCE' MC_LINE "
            Dim dr As SqlDataReader = cmd.ExecuteReader
            CboCutMachine.Properties.Items.Clear()
            CboSearchMachine.Properties.Items.Clear()

            ' "ALL" goes into the search list only, as its first entry, so the cutting-machine
            ' list holds real selections only.
            CboSearchMachine.Properties.Items.Add("ALL")
            While dr.Read
                CboCutMachine.Properties.Items.Add(dr("MC_CODE").ToString)
                CboSearchMachine.Properties.Items.Add(dr("MC_CODE").ToString)
            End While

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Examples: RE-PACK gives "PLAN RE-PACKING" without a query. A machine whose MC_LINE is "ls"
    ''' gives "PLAN SLITTING", since the comparison ignores case. Any other found line gives "PLAN
    ''' CUTTING". If the machine is not found or the query fails, TbxLine keeps its earlier text.
    ''' </summary>
    Private Sub GetMCLine()
        Dim MCLine As String = ""
        Dim CheckData As Boolean = False
        If CboCutMachine.Text.Trim = "RE-PACK" Then
            TbxLine.Text = "PLAN RE-PACKING"
            Exit Sub
        ElseIf CboCutMachine.Text.Trim = "OUT SOURCE" Then
            TbxLine.Text = "PLAN OUT SOURCE"
            Exit Sub
        End If
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            cmd.CommandText = "SELECT MC_CODE, MC_LINE FROM CS_MACHINE_CODE WHERE MC_CODE = @MCCode "
            cmd.Parameters.AddWithValue("@MCCode", CboCutMachine.Text.Trim)
            Dim dr As SqlDataReader = cmd.ExecuteReader
            If dr.Read Then
                MCLine = dr("MC_LINE").ToString
                CheckData = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        If CheckData Then
            If MCLine.ToUpper = "LS" Then
                TbxLine.Text = "PLAN SLITTING"
            Else
                TbxLine.Text = "PLAN CUTTING"
            End If
        End If

    End Sub

    ''' <summary>
    ''' TbxLine maps to JobType; for example, "PLAN CUTTING" gives "2" and matches only rows with
    ''' JOB_TYPE '2'. OUT SOURCE, and any unrecognised or empty line text, stays "0", which turns
    ''' the job type condition off so every job on the sheet is listed.
    ''' </summary>
    Private Sub GenJobNoList(ByVal OrderSheetNo As String)
        Try
            Dim JobType As String = "0"
            If TbxLine.Text.Trim = "PLAN SLITTING" Then
                JobType = "1"
            ElseIf TbxLine.Text.Trim = "PLAN CUTTING" Then
                JobType = "2"
            ElseIf TbxLine.Text.Trim = "PLAN RE-PACKING" Then
                JobType = "3"
            ElseIf TbxLine.Text.Trim = "PLAN OUT SOURCE" Then
                JobType = "0"
            End If

            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand

            ' Both factory databases are searched with the same filters and their rows merged.
            ' ORDER BY sorts the combined result, and a job number present in both databases is
            ' listed twice.
            cmd.CommandText = " SELECT ORDER_SHEET_NO, JOB_NO, JOB_TYPE " & _
                              " FROM CSN_FACTORY.DBO.CS_ORDER_SHEET " & _
                              " WHERE CANCEL_FLAG IS NULL " & _
                              " AND ORDER_SHEET_NO = @ORDER_SHEET_NO " & _
                              " AND (@JOB_TYPE = '0' OR (@JOB_TYPE <> '0' AND JOB_TYPE = @JOB_TYPE)) " & _
                              " UNION ALL " & _
                              " SELECT ORDER_SHEET_NO, JOB_NO, JOB_TYPE " & _
                              " FROM CSN_FACTORY_BOI.DBO.CS_ORDER_SHEET " & _
                              " WHERE CANCEL_FLAG IS NULL " & _
                              " AND ORDER_SHEET_NO = @ORDER_SHEET_NO " & _
                              " AND (@JOB_TYPE = '0' OR (@JOB_TYPE <> '0' AND JOB_TYPE = @JOB_TYPE)) " & _
                              " ORDER BY JOB_NO "

            cmd.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            cmd.Parameters.AddWithValue("@JOB_TYPE", JobType)

            Dim dr As SqlDataReader = cmd.ExecuteReader
            ' The list is cleared only after the query has run, so if opening the connection or
            ' running the query fails, the previous job numbers remain.
            CboJobNo.Properties.Items.Clear()

            While dr.Read
                CboJobNo.Properties.Items.Add(dr("JOB_NO").ToString)
            End While

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub

#End Region

End Class
