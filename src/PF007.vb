' Looks up a delivery order by number and shows the stored details of one of its items. The
' RdoDOType radio group picks which tables are read: CS_DO and CS_DO_ITEM for the first option,
' and the internal DO tables for any other. Entering or leaving the DO number box clears the
' fields, fills the item combo through LoadItemList, and then calls LoadDetail for the first item.
' Picking another item calls LoadDetail on its own. Each query opens and closes the shared sqlconn
' inside its own Try/Finally, so no query method may be called while another one is running.
Imports System.Data.SqlClient
Imports FenvoRix.Configuration
Public Class PF007

    ''' <summary>
    ''' True only while LoadItemList fills the combo. Setting SelectedIndex there raises
    ''' SelectedIndexChanged, and this flag stops that handler from running LoadDetail against the
    ''' connection that is still open.
    ''' </summary>
    Dim ItemLoading As Boolean = False

    ''' <summary>
    ''' Blanks every detail field and empties the item list, but leaves TbxDO_NO alone. Callers that
    ''' also need the number cleared do that themselves.
    ''' </summary>
    Private Sub ClearControl()
        CboItemNo.Text = ""
        CboItemNo.Properties.Items.Clear()

        TbxDOType.Text = ""
        ChkDOFlag.Checked = False
        ChkInvFlag.Checked = False
        ChkConsignFlag.Checked = False
        TbxDODate.Text = ""
        TbxOutDate.Text = ""
        TbxCustCode.Text = ""
        TbxPartCode.Text = ""

        ChkChangeSpecFlag.Checked = False
        TbxMatNo.Text = ""
        TbxMatCode.Text = ""
        TbxMatABV.Text = ""
        TbxPackNo.Text = ""
        TbxSize.Text = ""
        TbxMCCode.Text = ""
        TbxMCLine.Text = ""
        TbxDOQty.Text = ""
        TbxDOWt.Text = ""

        TbxUserID.Text = ""
        TbxUpdateTime.Text = ""
        ChkCancelled.Checked = False
    End Sub

    ''' <summary>
    ''' Rebuilds the item combo from the item table that matches the selected DO type, sorted by
    ''' item number. If no rows come back, SelectedIndex stays -1 and the callers skip LoadDetail.
    ''' </summary>
    Private Sub LoadItemList()
        Try

            sqlconn.Open()

            ' The flag is set inside the Try block, so the Finally block always turns it off
            ' again, even when the query fails.
            ItemLoading = True
            Dim Sqlcmd As SqlCommand = sqlconn.CreateCommand
            If RdoDOType.SelectedIndex = 0 Then
                Sqlcmd.CommandText = _
                " SELECT DI.ITEM " & _
                " FROM CS_DO_ITEM DI " & _
                " WHERE DI.DO_NO = @DO_NO " & _
                " ORDER BY DI.ITEM "

            Else
                Sqlcmd.CommandText = _
               " SELECT DI.ITEM " & _
               " FROM CS_Internal_DO_Item DI " & _
               " WHERE DI.DO_NO = @DO_NO " & _
               " ORDER BY DI.ITEM "

            End If

            ' The number is trimmed so that spaces typed before or after it do not cause a failed
            ' match.
            Sqlcmd.Parameters.AddWithValue("@DO_NO", TbxDO_NO.Text.Trim)

            Dim Sqlreader As SqlDataReader
            Sqlreader = Sqlcmd.ExecuteReader
            CboItemNo.Properties.Items.Clear()
            Do While Sqlreader.Read
                CboItemNo.Properties.Items.Add(Sqlreader.Item("ITEM").ToString)
            Loop
            ' Selecting the first item raises SelectedIndexChanged while ItemLoading is still
            ' True, so that handler does nothing. The caller then loads the detail explicitly.
            If CboItemNo.Properties.Items.Count > 0 Then
                CboItemNo.SelectedIndex = 0
            End If

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            ItemLoading = False
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Joins the item row to its header row. It also outer-joins the material and machine tables
    ''' with *=, so an item whose material or machine code has no match still comes back, just with
    ''' blank MAT_ABV or MC_LINE. CONVERT style 103 gives dates as dd/mm/yyyy and style 113 gives
    ''' the update time as dd mon yyyy hh:mi:ss:mmm.
    ''' </summary>
    Private Sub LoadDetail()
        Try

            sqlconn.Open()

            Dim Sqlcmd As SqlCommand = sqlconn.CreateCommand
            If RdoDOType.SelectedIndex = 0 Then
                Sqlcmd.CommandText = _
                 " SELECT DI.DO_NO, DI.ITEM " & _
                 " , D.DO_FLAG, D.INV_FLAG, D.CONSIGN_FLAG " & _
                 " , DI.CHGSPEC_FLAG, D.DO_TYPE " & _
                 " , CONVERT(VARCHAR(10),D.DO_DATE,103) DO_DATE, CONVERT(VARCHAR(10),D.OUT_DATE,103) OUT_DATE, D.CUST_CODE " & _
                 " , NULL PART_CODE " & _
                 " , DI.MAT_NO " & _
                 " , DI.MAT_CODE, M.MAT_ABV, DI.PACK_NO " & _
                 " , DI.SIZE, DI.MC_CODE, MC.MC_LINE " & _
                 " , DI.DO_QTY, DI.DO_WT " & _
                 " , DI.USER_ID, CONVERT(VARCHAR(30),DI.UPDATE_TIME,113) UPDATE_TIME " & _
                 " , DI.CANCEL_FLAG " & _
                 " FROM CS_DO_ITEM DI, CS_DO D " & _
                 " , CS_MATERIAL M, CS_MACHINE_CODE MC " & _
                 " WHERE D.DO_NO = DI.DO_NO " & _
                 " AND DI.MAT_CODE *= M.MAT_CODE " & _
                 " AND DI.MC_CODE *= MC.MC_CODE " & _
                 " AND DI.DO_NO = @DO_NO " & _
                 " AND DI.ITEM = @ITEM "
            Else
                ' The internal tables supply no invoice or change-spec flag, so NULL is selected
                ' for both and those two checkboxes end up unchecked. PART_CODE is NULL in both
                ' branches, so its box is always blank.
                Sqlcmd.CommandText = _
                 " SELECT DI.DO_NO, DI.ITEM " & _
                 " , D.DO_FLAG, NULL INV_FLAG, D.CONSIGN_FLAG " & _
                 " , NULL CHGSPEC_FLAG, D.DO_TYPE " & _
                 " , CONVERT(VARCHAR(10),D.DO_DATE,103) DO_DATE, CONVERT(VARCHAR(10),D.OUT_DATE,103) OUT_DATE, D.CUST_CODE " & _
                 " , NULL PART_CODE " & _
                 " , DI.MAT_NO " & _
                 " , DI.MAT_CODE, M.MAT_ABV, DI.PACK_NO " & _
                 " , DI.SIZE, DI.MC_CODE, MC.MC_LINE " & _
                 " , DI.DO_QTY, DI.DO_WT " & _
                 " , DI.USER_ID, CONVERT(VARCHAR(30),DI.UPDATE_TIME,113) UPDATE_TIME " & _
                 " , DI.CANCEL_FLAG " & _
                 " FROM CS_INTERNAL_DO_ITEM DI, CS_INTERNAL_DO D " & _
                 " , CS_MATERIAL M, CS_MACHINE_CODE MC " & _
                 " WHERE D.DO_NO = DI.DO_NO " & _
                 " AND DI.MAT_CODE *= M.MAT_CODE " & _
                 " AND DI.MC_CODE *= MC.MC_CODE " & _
                 " AND DI.DO_NO = @DO_NO " & _
                 " AND DI.ITEM = @ITEM "
            End If
            Sqlcmd.Parameters.AddWithValue("@DO_NO", TbxDO_NO.Text.Trim)
            ' Callers check SelectedIndex > -1 before calling this. If no item is selected, this
            ' line throws and the error appears in the message box.
            Sqlcmd.Parameters.AddWithValue("@ITEM", CboItemNo.SelectedItem.ToString)

            Dim Sqlreader As SqlDataReader
            Sqlreader = Sqlcmd.ExecuteReader
            ' When no row matches, the fields keep the blank values that ClearControl set.
            If Sqlreader.Read Then
                TbxDO_NO.Text = Sqlreader.Item("DO_NO").ToString
                TbxDOType.Text = Sqlreader.Item("DO_TYPE").ToString
                ' A flag counts as set only when its column holds "*". A NULL value becomes an
                ' empty string through ToString, so "*" checks the box and either NULL or ""
                ' leaves it unchecked.
                ChkDOFlag.Checked = IIf(Sqlreader.Item("DO_FLAG").ToString = "*", True, False)
                ChkInvFlag.Checked = IIf(Sqlreader.Item("INV_FLAG").ToString = "*", True, False)
                ChkConsignFlag.Checked = IIf(Sqlreader.Item("CONSIGN_FLAG").ToString = "*", True, False)
                TbxDODate.Text = Sqlreader.Item("DO_DATE").ToString
                TbxOutDate.Text = Sqlreader.Item("OUT_DATE").ToString
                TbxCustCode.Text = Sqlreader.Item("CUST_CODE").ToString
                TbxPartCode.Text = Sqlreader.Item("PART_CODE").ToString

                ChkChangeSpecFlag.Checked = IIf(Sqlreader.Item("CHGSPEC_FLAG").ToString = "*", True, False)
                TbxMatNo.Text = Sqlreader.Item("MAT_NO").ToString
                TbxMatCode.Text = Sqlreader.Item("MAT_CODE").ToString
                TbxMatABV.Text = Sqlreader.Item("MAT_ABV").ToString
                TbxPackNo.Text = Sqlreader.Item("PACK_NO").ToString
                TbxSize.Text = Sqlreader.Item("SIZE").ToString
                TbxMCCode.Text = Sqlreader.Item("MC_CODE").ToString
                TbxMCLine.Text = Sqlreader.Item("MC_LINE").ToString
                TbxDOQty.Text = Sqlreader.Item("DO_QTY").ToString
                TbxDOWt.Text = Sqlreader.Item("DO_WT").ToString

                TbxUserID.Text = Sqlreader.Item("USER_ID").ToString
                TbxUpdateTime.Text = Sqlreader.Item("UPDATE_TIME").ToString
                ChkCancelled.Checked = IIf(Sqlreader.Item("CANCEL_FLAG").ToString = "*", True, False)
            End If

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            sqlconn.Close()
        End Try


    End Sub

    ''' <summary>
    ''' Turns the main menu entry back on so this form can be opened again.
    ''' </summary>
    Private Sub PF007_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.NavPF007.Enabled = True
    End Sub
    ''' <summary>
    ''' Reads the row for the current login level and disables the DO number box when its READ
    ''' column is anything other than "*". If no row matches, the box stays enabled.
    ''' </summary>
    Sub CheckLevel()
        Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
        Dim strCheckLevel As String = "SELECT * FROM [LORROZA_FACTORY].[dbo].[CS_USER_LEVEL] WHERE [LEVEL] = @LEVEL "
        sqlcmd.CommandText = strCheckLevel
        ' Appending "" turns a Nothing login level into an empty string, so the parameter always
        ' gets a string value.
        sqlcmd.Parameters.AddWithValue("@LEVEL", Configuration.LoginLevel & "")

        Try
            sqlconn.Open()
            Dim sqlread As SqlDataReader = sqlcmd.ExecuteReader
            If sqlread.Read Then
                If sqlread.Item("READ").ToString <> "*" Then
                    Me.TbxDO_NO.Enabled = False
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The connection string has to be set before any query runs. The number box is bound to
    ''' CS_DO_ITEM because the first DO-type option corresponds to the regular DO tables.
    ''' </summary>
    Private Sub PF007_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetSqlConnString()
        Me.TbxDO_NO.InitControlDistinct(sqlconn, "DO_NO", "CS_DO_ITEM")
        ClearControl()
    End Sub

    ''' <summary>
    ''' Does the same as the Leave handler: clear the fields, stop if the number is blank, load the
    ''' items, and then load the detail for the first item if there is one.
    ''' </summary>
    Private Sub TbxDO_NO_KeyChange(ByVal key As String) Handles TbxDO_NO.KeyChange
        ClearControl()
        If TbxDO_NO.Text.Trim = "" Then
            Exit Sub
        End If
        LoadItemList()
        If CboItemNo.SelectedIndex > -1 Then
            LoadDetail()
        End If

    End Sub

    Private Sub TbxDO_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxDO_NO.Leave
        ClearControl()
        If TbxDO_NO.Text.Trim = "" Then
            Exit Sub
        End If
        LoadItemList()
        If CboItemNo.SelectedIndex > -1 Then
            LoadDetail()
        End If
    End Sub


    Private Sub CboItemNo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboItemNo.SelectedIndexChanged
        ' Only reacts to selections made outside LoadItemList. An index of -1, as after the list
        ' is cleared, is ignored.
        If CboItemNo.SelectedIndex > -1 And ItemLoading = False Then
            LoadDetail()
        End If

    End Sub

    ''' <summary>
    ''' Binds the number box to the item table of the newly chosen DO type. It also clears the
    ''' number, because that number belonged to the other table set and the queries would now look
    ''' in different tables.
    ''' </summary>
    Private Sub RdoDOType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RdoDOType.SelectedIndexChanged
        If RdoDOType.SelectedIndex = 0 Then
            Me.TbxDO_NO.InitControlDistinct(sqlconn, "DO_NO", "CS_DO_ITEM")
        Else
            Me.TbxDO_NO.InitControlDistinct(sqlconn, "DO_NO", "CS_INTERNAL_DO_ITEM")
        End If
        ClearControl()
        TbxDO_NO.Text = ""
    End Sub

    ''' <summary>
    ''' Resets the whole form and puts focus in the number box ready for the next lookup.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxDO_NO.Text = ""
        TbxDO_NO.Focus()
    End Sub
End Class
