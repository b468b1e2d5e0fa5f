''' <summary>
''' Maintains the size rows of one material. The user picks a material code, and the form loads that
''' material's spec and reference thickness and proposes a starting size. The user can then load,
''' add, update, cancel or restore the size row for that code. Looking up the code rebuilds the size
''' search control so its queries cover only that material. Looking up a size decides whether Save
''' adds or updates and whether the second button deletes or re-uses. Every database step shares the
''' one connection field, which each method opens and closes itself, and CheckLevel reapplies the
''' login level's rights after resets and loads.
''' </summary>
Public Class RF011

    ''' <summary>
    ''' Puts the detail fields and buttons back into the new-record state. The code and size boxes
    ''' are not touched, so callers that need them empty clear them separately.
    ''' </summary>
    Private Sub ClearControl()
        TbxMatSpec.Text = ""
        TbxRefThick.Text = ""
        TbxItem.Text = ""
        TbxUnitType.Text = ""
        TbxUserID.Text = ""
        TbxUpdateTime.Text = ""
        BtnSave.Text = "ADD"
        ChkCancelled.Checked = False
        BtnDelete.Visible = False
        CheckLevel()
    End Sub

    Private Sub InitMatSizeSearch(ByVal MatCode As String)
        Dim sqlTextSearch, sqlTextSearchCount, sqlTextFirst, sqlTextNext, sqlTextLast, sqlTextPrev, sqlTextFind As String

        ' Doubling single quotes stops the code from ending the string literal it is spliced into
        ' below.
        MatCode = Replace(MatCode, "'", "''")

        ' Every query is limited to this material code and marks the key position with the _@KEY
        ' token. Search and count match key%, next and previous use > or < with TOP 1, and find
        ' uses =. All of them follow SIZE order, so paging walks the sizes in string order.
        sqlTextSearch = "SELECT SIZE FROM CS_MAT_REF_SIZE WHERE SIZE LIKE '_@KEY' + '%' and MAT_CODE = '" + MatCode + "' ORDER BY SIZE"

        sqlTextSearchCount = "SELECT COUNT(*) ITEM_COUNT FROM CS_MAT_REF_SIZE WHERE SIZE LIKE '_@KEY' + '%' and MAT_CODE = '" + MatCode + "'"

        sqlTextFirst = "SELECT TOP 1 SIZE FROM CS_MAT_REF_SIZE WHERE MAT_CODE = '" + MatCode + "' ORDER BY SIZE"

        sqlTextNext = "SELECT TOP 1 SIZE FROM CS_MAT_REF_SIZE WHERE SIZE > '_@KEY' and MAT_CODE = '" + MatCode + "' ORDER BY SIZE"

        sqlTextLast = "SELECT TOP 1 SIZE FROM CS_MAT_REF_SIZE WHERE MAT_CODE = '" + MatCode + "' ORDER BY SIZE DESC"

        sqlTextPrev = "SELECT TOP 1 SIZE FROM CS_MAT_REF_SIZE WHERE SIZE < '_@KEY' and MAT_CODE = '" + MatCode + "' ORDER BY SIZE DESC"

        sqlTextFind = "SELECT SIZE FROM CS_MAT_REF_SIZE WHERE SIZE = '_@KEY' and MAT_CODE = '" + MatCode + "'"

        TbxMAT_SIZE.InitControlCustom(sqlconn, "SIZE", "CS_MAT_REF_SIZE", _
                                      sqlTextSearch, sqlTextSearchCount, sqlTextFirst, _
                                      sqlTextNext, sqlTextLast, sqlTextPrev, sqlTextFind)
    End Sub

    ''' <summary>
    ''' Loads the row for the current code and size. A hit switches Save to UPDATE and shows the
    ''' second button labelled by the cancel state. A miss switches Save back to ADD and hides that
    ''' button.
    ''' </summary>
    Private Sub LoadDetailMatSize()
        Try
            sqlconn.Open()

            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand

            ' Style 113 turns UPDATE_TIME into day, month-name, year and 24-hour time text for
            ' display.
            cmd.CommandText = " select MAT_CODE, SIZE, ITEM, UNIT_TYPE, USER_ID, convert(varchar(30),UPDATE_TIME,113) UPDATE_TIME, CANCEL_FLAG, CANCEL_DATE " & _
                              " from CS_MAT_REF_SIZE where MAT_CODE = @MAT_CODE and SIZE = @SIZE "
            cmd.Parameters.AddWithValue("@MAT_CODE", TbxMAT_CODE.Text.Trim)
            cmd.Parameters.AddWithValue("@SIZE", TbxMAT_SIZE.Text.Trim)

            Dim rd As SqlClient.SqlDataReader = cmd.ExecuteReader

            If rd.Read Then
                TbxMAT_SIZE.Text = rd.Item("SIZE").ToString
                TbxItem.Text = rd.Item("ITEM").ToString
                TbxUnitType.Text = rd.Item("UNIT_TYPE").ToString
                TbxUserID.Text = rd.Item("USER_ID").ToString
                TbxUpdateTime.Text = rd.Item("UPDATE_TIME").ToString
                ' Only "*" counts as cancelled. Any other value, including NULL (which ToString
                ' turns into an empty string), leaves the row active.
                ChkCancelled.Checked = IIf(rd.Item("CANCEL_FLAG").ToString = "*", True, False)
                BtnSave.Text = "UPDATE"
                If ChkCancelled.Checked Then
                    BtnDelete.Text = "RE-USE"
                Else
                    BtnDelete.Text = "DELETE"
                End If
                BtnDelete.Visible = True
            Else
                BtnSave.Text = "ADD"
                BtnDelete.Visible = False
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' CheckLevel opens the same connection itself, so it has to run after Close. Otherwise
            ' Open would fail on a connection that is already open.
            sqlconn.Close()
            CheckLevel()
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when the material row was read. An exception leaves DataFound False, so
    ''' the caller treats it as not found.
    ''' </summary>
    Private Function LoadDetailMatCode() As Boolean
        Dim DataFound As Boolean = False

        Try
            sqlconn.Open()

            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand

            cmd.CommandText = " select MAT_CODE, MAT_SPEC, MAT_THICK from CS_MATERIAL  where MAT_CODE = @MAT_CODE "
            cmd.Parameters.AddWithValue("@MAT_CODE", TbxMAT_CODE.Text.Trim)

            Dim rd As SqlClient.SqlDataReader = cmd.ExecuteReader

            If rd.Read Then
                TbxMAT_CODE.Text = rd.Item("MAT_CODE").ToString
                TbxMatSpec.Text = rd.Item("MAT_SPEC").ToString
                TbxRefThick.Text = rd.Item("MAT_THICK").ToString
                DataFound = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
            CheckLevel()
        End Try

        ' The default size comes from the thickness part of MAT_THICK only. For example,
        ' "1.20X4X8" splits on X to "1.20", then on "." to "1" and "20", giving "1.20". "3X4X8"
        ' has no dot, so the second part becomes "0", giving "3.0".
        If DataFound Then
            Dim firstsize As String = ""
            Dim secondsize As String = ""
            'Find First Size with Detault second = 0
            firstsize = TbxRefThick.Text.Trim.ToString.Split("X")(0).Split(".")(0)

            'Find Second Size
            If TbxRefThick.Text.Trim.ToString.Split("X")(0).Split(".").Length > 1 Then
                secondsize = TbxRefThick.Text.Trim.ToString.Split("X")(0).Split(".")(1)
            Else
                secondsize = 0
            End If

            'Combine Size
            TbxMAT_SIZE.Text = firstsize.ToString + "." + secondsize.ToString
            ' Rebuilds the size search for the code just read, so browsing and finding sizes cover
            ' only this material.
            InitMatSizeSearch(TbxMAT_CODE.Text)
        End If
        LoadDetailMatCode = DataFound
    End Function

    ''' <summary>
    ''' Checks the fields in a fixed order and stops at the first failure, showing a message and
    ''' moving focus to that field.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        'Check Field MAT_CODE
        If TbxMAT_CODE.Text.Trim = "" Then
            MsgBox("Please Fill [Mat Code] Before Save.")
            TbxMAT_CODE.Focus()
            Return False
        End If

        'Check Field MAT_SIZE
        If TbxMAT_SIZE.Text = "" Then
            MsgBox("Please Fill [Mat Size] Before Save.")
            TbxMAT_SIZE.Focus()
            Return False
        Else
            Try
                'Check Size Format
                TbxMAT_SIZE.Text = TbxMAT_SIZE.Text.ToUpper
                Dim matsize() As String = TbxMAT_SIZE.Text.Trim.Split("X")
                ' "1.2X4X8" gives three parts and passes. "1.2X4" gives two and is rejected.
                ' SaveData depends on this check, because it indexes parts 0 to 2.
                If matsize.Length <> 3 Then
                    MsgBox("Size Must In Format [ThickXWidthXLength].")
                    TbxMAT_SIZE.Focus()
                    Return False
                End If
            Catch ex As Exception
                ' Any failure while checking the format rejects the save without a message.
                Return False
            End Try
        End If

        If TbxItem.Text.Trim = "" Then
            MsgBox("Please Fill [Item] Before Save.")
            TbxItem.Focus()
            Return False
        End If

        If TbxUnitType.Text.Trim = "" Then
            MsgBox("Please Fill [Unit Type] Before Save.")
            TbxUnitType.Focus()
            Return False
        End If

        Return True
    End Function


    Private Sub SaveData()
        ' IsDataExist picks the procedure action: "U" updates an existing size and "A" adds a new
        ' one.
        Dim action As String = IIf(TbxMAT_SIZE.IsDataExist, "U", "A")
        Dim size As String() = TbxMAT_SIZE.Text.Trim.Split("X")
        ' The mask allows thickness and width written as a pair such as "1.2/1.5". Only the value
        ' before the slash goes to SIZE_T and SIZE_W, while length is sent whole and may be
        ' "COIL". For example, "1.2/1.5X48X96" sends T "1.2", W "48" and L "96".
        Dim thick As String() = size(0).Split("/")
        Dim width As String() = size(1).Split("/")

        Try
            sqlconn.Open()

            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[RF011_PROC001]"
            cmd.Parameters.AddWithValue("@p_ACTION", action)
            cmd.Parameters.AddWithValue("@p_MAT_CODE", TbxMAT_CODE.Text.Trim)
            cmd.Parameters.AddWithValue("@p_SIZE", TbxMAT_SIZE.Text.Trim)
            cmd.Parameters.AddWithValue("@p_SIZE_T", thick(0).Trim)
            cmd.Parameters.AddWithValue("@p_SIZE_W", width(0).Trim)
            cmd.Parameters.AddWithValue("@p_SIZE_L", size(2).Trim)
            ' An empty item or unit type is sent as DBNull rather than an empty string.
            cmd.Parameters.AddWithValue("@p_ITEM", IIf(TbxItem.Text.Trim = "", DBNull.Value, TbxItem.Text.Trim))
            cmd.Parameters.AddWithValue("@p_UNIT_TYPE", IIf(TbxUnitType.Text.Trim = "", DBNull.Value, TbxUnitType.Text.Trim))
            cmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            cmd.ExecuteNonQuery()
            MsgBox("Save Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Calls the second procedure with the code, size and login user. The caller's reload
    ''' afterwards shows whether the row is gone or now flagged as cancelled.
    ''' </summary>
    Private Sub DeleteData()
        Try
            sqlconn.Open()

            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[RF011_PROC002]"
            cmd.Parameters.AddWithValue("@p_MAT_CODE", TbxMAT_CODE.Text.Trim)
            cmd.Parameters.AddWithValue("@p_SIZE", TbxMAT_SIZE.Text.Trim)
            cmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            cmd.ExecuteNonQuery()
            MsgBox("Delete Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Calls the third procedure for the same key. The caller reloads afterwards, so the button
    ''' labels follow the restored state.
    ''' </summary>
    Private Sub ReUseData()
        Try
            sqlconn.Open()

            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[RF011_PROC003]"
            cmd.Parameters.AddWithValue("@p_MAT_CODE", TbxMAT_CODE.Text.Trim)
            cmd.Parameters.AddWithValue("@p_SIZE", TbxMAT_SIZE.Text.Trim)
            cmd.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            cmd.ExecuteNonQuery()
            MsgBox("Recover Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub RF011_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Enables the menu entry again when this form closes.
        MainMenu1.NavRF011.Enabled = True
    End Sub

    ''' <summary>
    ''' Reads the rights row for the login level. Each of READ, ADD, EDIT and DELETE must hold "*"
    ''' to keep its controls usable. The method only ever sets Enabled to False, so once a right is
    ''' withheld those controls stay disabled while the form is open.
    ''' </summary>
    Public Sub CheckLevel()
        Dim cmd As System.Data.SqlClient.SqlCommand
        Dim dr As SqlClient.SqlDataReader
        Dim SQLText As String
        'Check ปุ่ม สำหรับ LEVEL
        cmd = sqlconn.CreateCommand
        SQLText = "SELECT * FROM [LORROZA_FACTORY].[dbo].[CS_USER_LEVEL] WHERE [LEVEL] = @LEVEL "
        cmd.CommandText = SQLText
        ' Concatenating with "" turns a Nothing level into an empty string, so the parameter is
        ' never null. If no row matches or the query fails, every right is disabled.
        cmd.Parameters.AddWithValue("@LEVEL", CStr(Configuration.LoginLevel & ""))
        Try
            sqlconn.Open()
            dr = cmd.ExecuteReader
            If dr.Read() = True Then
                If dr.Item("READ").ToString <> "*" Then
                    TbxMAT_CODE.Enabled = False
                    TbxMAT_SIZE.Enabled = False
                End If
                ' Save handles both adding and updating, so missing either right disables it.
                If dr.Item("ADD").ToString <> "*" Then
                    BtnSave.Enabled = False
                End If
                If dr.Item("EDIT").ToString <> "*" Then
                    BtnSave.Enabled = False
                End If
                If dr.Item("DELETE").ToString <> "*" Then
                    ChkCancelled.Enabled = False
                    BtnDelete.Enabled = False
                End If
            Else
                TbxMAT_CODE.Enabled = False
                TbxMAT_SIZE.Enabled = False
                BtnSave.Enabled = False
                ChkCancelled.Enabled = False
                BtnDelete.Enabled = False
            End If
        Catch ex As Exception
            TbxMAT_CODE.Enabled = False
            TbxMAT_SIZE.Enabled = False
            BtnSave.Enabled = False
            ChkCancelled.Enabled = False
            BtnDelete.Enabled = False
            MessageBox.Show(ex.Message)
        Finally
            sqlconn.Close()
        End Try

    End Sub



    Private Sub RF011_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The connection string must be set before the controls below receive sqlconn.
        sqlconn.ConnectionString = Configuration.GetSqlConnString()

        TbxMAT_CODE.InitControl(sqlconn, "MAT_CODE", "CS_MATERIAL")

        TbxMAT_SIZE.PopUpTextBox.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
        ' The mask allows thickness with up to three decimals, and width and length with up to
        ' two. Each may add a "/second value", and length may instead be COIL, for example
        ' "1.25/1.5X48X96" or "2X36XCOIL".
        TbxMAT_SIZE.PopUpTextBox.Properties.Mask.EditMask = "\d+(\.\d{1,3})?(/\d+(\.\d{1,3})?)?X\d+(\.\d{1,2})?(/\d+(\.\d{1,2})?)?X((\d+(\.\d{1,2})?)(/\d+(\.\d{1,2})?)?|(COIL))"
        TbxMAT_SIZE.PopUpTextBox.Properties.Mask.AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
        TbxMAT_SIZE.PopUpTextBox.Properties.Mask.ShowPlaceHolders = False
        ' No material is chosen yet, so the size search starts with an empty code.
        InitMatSizeSearch("")

        ClearControl()
        CheckLevel()
    End Sub

    Private Sub TbxMAT_CODE_KeyChange(ByVal key As String) Handles TbxMAT_CODE.KeyChange
        ' Picking a new code drops the previous size and details before the new material is
        ' loaded.
        ClearControl()
        TbxMAT_SIZE.Text = ""
        If TbxMAT_CODE.Text.Trim = "" Then Exit Sub

        LoadDetailMatCode()
    End Sub

    Private Sub TbxMAT_CODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxMAT_CODE.Leave
        ClearControl()
        TbxMAT_SIZE.Text = ""
        If TbxMAT_CODE.Text.Trim = "" Then Exit Sub

        ' Unlike KeyChange, leaving the box with an unknown code shows a message and returns focus
        ' so the user corrects it.
        If Not LoadDetailMatCode() Then
            MsgBox("This Mat Code not Found.")
            TbxMAT_CODE.Focus()
            Exit Sub
        End If
    End Sub

    Private Sub TbxMAT_SIZE_KeyChange(ByVal key As String) Handles TbxMAT_SIZE.KeyChange
        ' An empty size is skipped, so the detail fields and buttons keep the state set by the
        ' last clear.
        If TbxMAT_SIZE.Text.Trim = "" Then Exit Sub

        LoadDetailMatSize()
    End Sub

    Private Sub TbxMAT_SIZE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxMAT_SIZE.Leave
        If TbxMAT_SIZE.Text.Trim = "" Then Exit Sub

        LoadDetailMatSize()
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If Not ValidateSave() Then
            Exit Sub
        End If

        SaveData()
        ' The reload refreshes the user, update time and button labels from the stored row.
        LoadDetailMatSize()
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxMAT_SIZE.Text = ""
        TbxMAT_CODE.Text = ""
        TbxMAT_CODE.Focus()
    End Sub

    Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelete.Click
        ' The label is "RE-USE" only when LoadDetailMatSize found the row cancelled. Restoring
        ' runs without a confirmation prompt.
        If BtnDelete.Text = "RE-USE" Then
            ReUseData()
            LoadDetailMatSize()
            Exit Sub
        End If

        If MessageBox.Show("Do You Want to Delete this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
            DeleteData()
            ChkCancelled.Checked = False
            ' Resets the size to the raw MAT_THICK text, not the "first.second" value that
            ' LoadDetailMatCode derives.
            TbxMAT_SIZE.Text = TbxRefThick.Text
            TbxItem.Text = ""
            TbxUnitType.Text = ""
            TbxUserID.Text = ""
            TbxUpdateTime.Text = ""
            BtnSave.Text = "ADD"
            ChkCancelled.Checked = False
            BtnDelete.Visible = False
            ' If the row still exists after the procedure, for example flagged as cancelled, the
            ' reload shows it again with UPDATE and RE-USE.
            LoadDetailMatSize()
        End If

    End Sub
End Class
