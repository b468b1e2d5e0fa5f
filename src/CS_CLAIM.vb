' Windows form for entering a claim against an existing delivery order: the user types a D/O
' number, the form looks up the order and loads its packed items, and row and header input is then
' checked before it is accepted. Leaving the D/O box triggers the lookup, and only a successful
' lookup triggers GenOldPackCbo, which fills DataTable2 and the Old Pack list. When the order has
' items, SetEnableInvalidInput(False) locks the header and material fields so they match the
' order. ClearControl returns the whole form to its start state, and the load handler calls it
' once the stock area list is filled.
Partial Public Class CS_CLAIM
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Compares each row's value in the named column as a number and returns the largest, rounded
    ''' to an Integer. Non-numeric text counts as 0, so an empty table or all-text column returns 0.
    ''' For example, values "3", "7" and "x" give 7.
    ''' </summary>
    Private Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
        Dim ret As Integer = 0

        For Each row As DataRow In DT.Rows
            If ret < Val(row(ItemColName)) Then ret = CInt(Val(row(ItemColName)))
        Next

        Return ret
    End Function
    ''' <summary>
    ''' Renumbers the column 1..n in current row order, so after the second of three rows is removed
    ''' the remaining rows become 1 and 2.
    ''' </summary>
    Private Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)

        For i As Integer = 0 To DT.Rows.Count - 1
            DT.Rows(i)(ItemColName) = i + 1
        Next

    End Sub
    ''' <summary>
    ''' Resets the header fields and the row input. DataSet1.Clear empties every table in the set,
    ''' including the loaded pack items.
    ''' </summary>
    Private Sub ClearControl()

        TbxProcessDate.Text = THDateNow()
        TbxDoNo.Text = ""
        TbxDoDate.Text = ""
        TbxCustCode.Text = ""
        CbxConsignFlag.Checked = False
        CbxVAT.Checked = False
        TbxRemark.Text = ""

        BtnCancel.Enabled = False

        ClearTableInputBox()

        GTbxOldPack.Text = ""

        GTbxOldPack.Properties.Items.Clear()

        DataSet1.Clear()

    End Sub
    ''' <summary>
    ''' Empties the row input boxes, sets the warehouse box back to its default code, hides the
    ''' update and delete buttons, and unlocks the fields that a loaded order would lock.
    ''' </summary>
    Private Sub ClearTableInputBox()

        Me.GTbxMatCode.Text = ""
        Me.GTbxMatSpec.Text = ""
        Me.GTbxThick.Text = ""
        Me.GTbxWidth.Text = ""
        Me.GTbxLength.Text = ""
        Me.GTbxQty.Text = ""
        Me.GTbxWt.Text = ""
        Me.GTbxOldCoil.Text = ""
        Me.GTbxUnitPrice.Text = ""
        Me.GTbxSTArea.Text = ""
        Me.GTbxWHCode.Text = "01CC"

        Me.BtnUpdateRow.Visible = False
        Me.BtnDel.Visible = False

        SetEnableInvalidInput(True)

    End Sub
    ''' <summary>
    ''' Passing False makes the D/O date, customer and material code, spec and thickness read-only
    ''' and removes them from the tab order. Passing True reverses this.
    ''' </summary>
    Private Sub SetEnableInvalidInput(ByVal Enable As Boolean)

        Me.TbxDoDate.Properties.ReadOnly = Not Enable
        Me.TbxDoDate.TabStop = Enable
        Me.TbxCustCode.Properties.ReadOnly = Not Enable
        Me.TbxCustCode.TabStop = Enable

        Me.GTbxMatCode.Properties.ReadOnly = Not Enable
        Me.GTbxMatSpec.Properties.ReadOnly = Not Enable
        Me.GTbxThick.Properties.ReadOnly = Not Enable

        Me.GTbxMatCode.TabStop = Enable
        Me.GTbxMatSpec.TabStop = Enable
        Me.GTbxThick.TabStop = Enable

    End Sub
    ''' <summary>
    ''' Joins each D/O item to its material. Because the material join is in the WHERE clause, items
    ''' without a matching material row are dropped. The finished-goods coil and invoice price joins
    ''' are outer joins, so missing matches give nulls. The invoice is matched on INV_NO equal to
    ''' the D/O number.
    ''' </summary>
    Private Sub GenOldPackCbo()

        Try
            Dim cmd As New System.Data.SqlClient.SqlDataAdapter
            cmd.SelectCommand = sqlconn.CreateCommand()

            cmd.SelectCommand.CommandText = " select DI.PACK_NO, DI.MAT_CODE, M.MAT_SPEC, DI.SIZE, DI.DO_QTY, DI.DO_WT, FG.COIL_NO, IT.PRICE, IT.PRC_TYPE " & _
                                " from CS_DO_ITEM DI LEFT JOIN CS_FINISH_GOODS FG ON DI.PACK_NO = FG.PACK_NO " & _
                                "                    LEFT JOIN CS_INVOICE_ITEM IT ON DI.DO_NO = IT.INV_NO AND DI.PACK_NO = IT.PACK_NO " & _
                                " , CS_MATERIAL M " & _
                                " where DI.MAT_CODE = M.MAT_CODE " & _
                                "   and DI.DO_NO = @DO_NO " & _
                                " order by DI.ITEM"

            cmd.SelectCommand.Parameters.AddWithValue("@DO_NO", Me.TbxDoNo.Text.Trim)
            DataTable2.Clear()
            ' Fill opens and closes the connection itself, so this works even though sqlconn is
            ' closed when this method runs.
            cmd.Fill(DataTable2)

            GTbxOldPack.Properties.Items.Clear()

            For Each row As DataRow In DataTable2.Rows
                GTbxOldPack.Properties.Items.Add(row("PACK_NO").ToString())
            Next


            If DataTable2.Rows.Count > 0 Then
                SetEnableInvalidInput(False)
            End If


        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
    ''' <summary>
    ''' Checks the fields in order. The first blank one, after trimming, shows a message, takes
    ''' focus and stops the check.
    ''' </summary>
    Private Function ValidatedSave() As Boolean

        If TbxProcessDate.Text.Trim = "" Then
            MsgBox("Please Fill [Process Date] before Add.")
            TbxProcessDate.Focus()
            Return False
        End If

        If TbxDoNo.Text.Trim = "" Then
            MsgBox("Please Fill [D/O No.] before Add.")
            TbxDoNo.Focus()
            Return False
        End If

        Return True

    End Function

    Private Sub CS_CLAIM_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables the menu entry for this form once the form has closed.
        MainMenu1.NavCS_CLAIM.Enabled = True
    End Sub

    Private Sub CS_CLAIM_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        sqlconn.ConnectionString = GetSqlConnString()

        ReportViewerMini1.InitReport(New CSRM27_Report)

        ' Fills the stock area list with areas that have not been cancelled, in sorted order. The
        ' Finally block closes the connection whether or not the query fails.
        Try 'Prepare Stock Area
            sqlconn.Open()
            Dim Cmd As System.Data.SqlClient.SqlCommand
            Dim Dr As System.Data.SqlClient.SqlDataReader
            Cmd = sqlconn.CreateCommand()
            Cmd.CommandText = "select ST_AREA from CS_STOCK_AREA where CANCEL_FLAG is null order by ST_AREA"
            Dr = Cmd.ExecuteReader

            GTbxSTArea.Properties.Items.Clear()

            While Dr.Read
                GTbxSTArea.Properties.Items.Add(Dr("ST_AREA").ToString())
            End While


        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ClearControl()

    End Sub

    ''' <summary>
    ''' Runs on leaving either the D/O box or the Remark box. A blank number clears the order
    ''' details and unlocks the input.
    ''' </summary>
    Private Sub TbxDoNo_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxDoNo.Leave, TbxRemark.Leave

        If TbxDoNo.Text.Trim = "" Then

            TbxDoNo.Text = ""
            TbxDoDate.Text = ""
            TbxCustCode.Text = ""

            SetEnableInvalidInput(True)

        Else
            Dim flagValidated As Boolean = False

            Try
                sqlconn.Open()
                Dim Cmd As System.Data.SqlClient.SqlCommand
                Dim Dr As System.Data.SqlClient.SqlDataReader
                Cmd = sqlconn.CreateCommand()
                ' Style 103 formats DO_DATE as dd/mm/yyyy text. Cancelled orders are excluded, so
                ' they count as not found.
                Cmd.CommandText = " select DO_NO, convert(varchar(10), DO_DATE, 103) DO_DATE, CUST_CODE " & _
                                  " from CS_DO " & _
                                  " where CANCEL_FLAG is null " & _
                                  "   and DO_NO = @DO_NO "
                Cmd.Parameters.AddWithValue("@DO_NO", TbxDoNo.Text.Trim)

                Dr = Cmd.ExecuteReader

                If Dr.Read() Then

                    ' Replaces the typed text with the stored number.
                    TbxDoNo.Text = Dr("DO_NO").ToString()
                    TbxDoDate.Text = Dr("DO_DATE").ToString()
                    TbxCustCode.Text = Dr("CUST_CODE").ToString()

                    flagValidated = True

                Else

                    ' When the order is not found, the typed number stays in the box, but the
                    ' loaded pack items and the Old Pack list are discarded.
                    TbxDoDate.Text = ""
                    TbxCustCode.Text = ""
                    DataTable2.Clear()
                    GTbxOldPack.Properties.Items.Clear()
                    GTbxOldPack.Text = ""

                    SetEnableInvalidInput(True)

                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try

            ' Called only after the Finally block has closed the connection, and only when an
            ' order was found.
            If flagValidated Then GenOldPackCbo()

        End If


    End Sub

    ''' <summary>
    ''' Checks the fields in order and stops at the first one that is empty. Text is not trimmed, so
    ''' a box holding only spaces passes. Quantity, weight, price and old coil are not checked.
    ''' </summary>
    Private Function RowValidated() As Boolean

        If GTbxOldPack.Text = "" Then
            MsgBox("Please Fill [Old Pack] before Add.")
            GTbxOldPack.Focus()
            Return False
        End If

        If GTbxMatCode.Text = "" Then
            MsgBox("Please Fill [Mat Code] before Add.")
            GTbxMatCode.Focus()
            Return False
        End If


        If GTbxMatSpec.Text = "" Then
            MsgBox("Please Fill [Mat Spec] before Add.")
            GTbxMatSpec.Focus()
            Return False
        End If

        If GTbxThick.Text = "" Then
            MsgBox("Please Fill [Thick] before Add.")
            GTbxThick.Focus()
            Return False
        End If

        If GTbxWidth.Text = "" Then
            MsgBox("Please Fill [Width] before Add.")
            GTbxWidth.Focus()
            Return False
        End If

        If GTbxLength.Text = "" Then
            MsgBox("Please Fill [Length] before Add.")
            GTbxLength.Focus()
            Return False
        End If


        If GTbxSTArea.Text = "" Then
            MsgBox("Please Fill [ST Area] before Add.")
            GTbxSTArea.Focus()
            Return False
        End If

        Return True

    End Function

End Class
