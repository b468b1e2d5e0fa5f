' Runs the part-code form's events: setup on load, gating of controls by user level, delete and
' recover through stored procedures, customer and material lookups, and deriving minimum and
' maximum dimensions from a size text plus tolerances. Every database step uses the shared
' connection field sqlconn, which each method opens itself and closes in its own Finally block, so
' the calls run one after another and never overlap while the connection is open. Load sets the
' connection string first, then prepares the lookup controls and combos, clears the form and
' applies rights. Changing or leaving the part code clears and reloads the details, and save,
' delete and recover reload afterwards. Dimension limits are computed by the server's
' UTIL_GETSIZE_ functions and refreshed again when the size text changes.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Partial Public Class RF006
    Inherits System.Windows.Forms.Form
#Region "DB Access"


    ''' <summary>
    ''' Marks the typed part as deleted through RF006_PROC002, passing the trimmed part code and
    ''' LoginUser. The success box shows only when ExecuteNonQuery does not throw. On a failure the
    ''' error text is shown instead and nothing is raised, so BtnDelete_Click goes on to clear and
    ''' reload either way.
    ''' </summary>
    Private Sub DeleteData()
        Try

            ' Opened here and closed in Finally, so sqlconn is closed again when this returns,
            ' whether the procedure succeeded or not.
            sqlconn.Open()

            Dim Cmd As SqlCommand = sqlconn.CreateCommand
            Cmd.CommandType = CommandType.StoredProcedure
            Cmd.CommandText = "[RF006_PROC002]"
            Cmd.Parameters.AddWithValue("@p_part_code", TbxPART_CODE.Text.Trim)
            Cmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)

            Cmd.ExecuteNonQuery()
            MsgBox("Delete Data Completed.")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Recovers the typed part through RF006_PROC003 with the same two parameters as DeleteData.
    ''' Errors are shown and swallowed, so the caller's LoadDetail runs even when the recovery
    ''' failed.
    ''' </summary>
    Private Sub ReUseData()
        Try

            sqlconn.Open()

            Dim Cmd As SqlCommand = sqlconn.CreateCommand
            Cmd.CommandType = CommandType.StoredProcedure
            Cmd.CommandText = "[RF006_PROC003]"
            Cmd.Parameters.AddWithValue("@p_part_code", TbxPART_CODE.Text.Trim)
            Cmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)

            Cmd.ExecuteNonQuery()
            MsgBox("Recover Data Completed.")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

#End Region
#Region "Utils"

    ''' <summary>
    ''' Returns the full PART_CODE holding the highest run number for a customer. The first three
    ''' characters must equal CustCode, and characters five to seven are the run number. Returns ""
    ''' for an empty customer, for no match, or after a failed query.
    ''' </summary>
    Private Function FindLastPartCode(ByVal CustCode As String) As String
        Dim result As String = ""
        If CustCode = "" Then Return ""

        Try
            sqlconn.Open()

            Dim Cmd As SqlCommand = sqlconn.CreateCommand
            ' RUNNUM is a substring, so it is ordered as text. With codes "C01-004" and "C01-012"
            ' for customer "C01", the run numbers are "004" and "012", and top 1 in descending
            ' order picks "C01-012".
            Cmd.CommandText = " select top 1 SUBSTRING(PART_CODE,1,3) CUST_CODE, SUBSTRING(PART_CODE,5,3) RUNNUM, PART_CODE from dbo.CS_PART_CODE " & _
                " where SUBSTRING(PART_CODE,1,3) = @CUST_CODE " & _
                " order by RUNNUM desc "
            Cmd.Parameters.AddWithValue("@CUST_CODE", CustCode)

            Dim dr As SqlDataReader
            dr = Cmd.ExecuteReader
            If dr.Read Then
                result = dr("PART_CODE").ToString
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        Return result
    End Function

#End Region
#Region "Form Constructor"


    ''' <summary>
    ''' Turns the NavRF006 entry on MainMenu1 back on once this form has closed.
    ''' </summary>
    Private Sub RF006_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavRF006.Enabled = True
    End Sub
    ''' <summary>
    ''' Only ever disables controls, never enables them, so it depends on them starting enabled. ADD
    ''' and EDIT both govern BtnSave, so lacking either one disables saving. DELETE governs both the
    ''' cancel check box and the delete button.
    ''' </summary>
    Sub CheckLevel()
        Dim CmdLib As SqlCommand = sqlconn.CreateCommand
        Dim Sql As String = "SELECT * FROM [LORROZA_FACTORY].[dbo].[CS_USER_LEVEL] WHERE [LEVEL] = @LEVEL "
        CmdLib.CommandText = Sql
        ' Concatenating with "" turns LoginLevel into a string, so an unset level is sent as an
        ' empty string instead of Nothing.
        CmdLib.Parameters.AddWithValue("@LEVEL", "" & LoginLevel)

        Try
            sqlconn.Open()
            Dim myReaderLib As SqlDataReader = CmdLib.ExecuteReader()
            If myReaderLib.Read Then
                ' A right is granted only by "*" in its column. With no row for the level, or a
                ' failed query, every control is disabled.
                If myReaderLib("READ").ToString <> "*" Then
                    Me.TbxPART_CODE.Enabled = False
                End If
                If myReaderLib("ADD").ToString <> "*" Then
                    Me.BtnSave.Enabled = False
                End If
                If myReaderLib("EDIT").ToString <> "*" Then
                    Me.BtnSave.Enabled = False
                End If
                If myReaderLib("DELETE").ToString <> "*" Then
                    Me.ChkCancelled.Enabled = False
                    Me.BtnDelete.Enabled = False

                End If
            Else
                Me.TbxPART_CODE.Enabled = False
                Me.BtnSave.Enabled = False
                Me.ChkCancelled.Enabled = False
                Me.BtnDelete.Enabled = False
            End If
        Catch ex As Exception
            Me.TbxPART_CODE.Enabled = False
            Me.BtnSave.Enabled = False
            Me.ChkCancelled.Enabled = False
            Me.BtnDelete.Enabled = False
            MessageBox.Show(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' The connection string has to be set before InitControl, because each lookup control is given
    ''' sqlconn and may query through it.
    ''' </summary>
    Private Sub RF006_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetSqlConnString()

        TbxPART_CODE.InitControl(sqlconn, "PART_CODE", "CS_PART_CODE")
        Dim sqlCommCode, sqlCode, maskProp
        ' Both commodity queries group by name and take the smallest code, so a name shared by
        ' several codes yields one row. The first finds names starting with the typed key, and the
        ' second finds an exact name.
        sqlCommCode = "select min(commodity_code) commodity_code, commodity_name from CS_commodity " & _
              "where commodity_name like '@_KEY' + '%'  group by commodity_name order by commodity_name"
        sqlCode = "select min(commodity_code) commodity_code, commodity_name from cs_commodity " & _
                "where commodity_name = @KEY group by commodity_name order by commodity_name"
        maskProp = New DevExpress.XtraEditors.Mask.MaskProperties
        TbxCommodityCode.InitControl(sqlconn, "commodity_name", sqlCommCode, sqlCode, maskProp, False)

        GenMatCodeCbo()
        InitSpoolCbo()
        InitCharSymbolCbo()

        ' Clears the form before CheckLevel runs, so the rights applied last are the state the
        ' user first sees.
        ClearControl()
        CheckLevel()

    End Sub
    ''' <summary>
    ''' Any key change wipes the form first. An empty key therefore leaves a cleared form, and any
    ''' other key reloads its details.
    ''' </summary>
    Private Sub TbxPART_CODE_KeyChange(ByVal key As String) Handles TbxPART_CODE.KeyChange
        Me.ClearControl()
        If TbxPART_CODE.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub

    ''' <summary>
    ''' Does the same as KeyChange, so tabbing away from the part code also reloads it, even when
    ''' the key did not change.
    ''' </summary>
    Private Sub TbxPART_CODE_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxPART_CODE.Leave
        Me.ClearControl()
        If TbxPART_CODE.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub

    ''' <summary>
    ''' Reloads only after validation passes and the save has run, so the form shows the part as it
    ''' is now stored.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If ValidateSave() Then
            SaveData()
            LoadDetail()
        End If

    End Sub

    ''' <summary>
    ''' Clears the detail controls, then the key itself, and returns focus so a new part code can be
    ''' typed.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxPART_CODE.Text = ""
        TbxPART_CODE.Focus()
    End Sub

    ''' <summary>
    ''' The button's caption picks the action. "RE-USE" recovers at once without asking, and any
    ''' other caption asks for a Yes before deleting. After a delete the form is cleared and then
    ''' reloaded for the same part code.
    ''' </summary>
    Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelete.Click
        If BtnDelete.Text = "RE-USE" Then
            ReUseData()
            LoadDetail()
        Else
            Dim r As Windows.Forms.DialogResult
            r = MessageBox.Show("Do You Want to Delete this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning)
            If r = Windows.Forms.DialogResult.Yes Then
                DeleteData()
                ClearControl()
                LoadDetail()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills the spec box from the active material, one whose CANCEL_FLAG is NULL. An empty code
    ''' blanks the spec. A code with no active match leaves the spec box holding its previous text.
    ''' </summary>
    Private Sub CboMatCode_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboMatCode.Leave
        If CboMatCode.Text.Trim = "" Then Me.TbxMatSpec.Text = "" : Exit Sub
        Try
            sqlconn.Open()

            Dim Cmd As SqlCommand = sqlconn.CreateCommand
            Cmd.CommandText = "select MAT_SPEC from CS_MATERIAL where CANCEL_FLAG is NULL and MAT_CODE = @MAT_CODE"
            Cmd.Parameters.AddWithValue("@MAT_CODE", CboMatCode.Text.Trim)

            Dim dr As SqlDataReader
            dr = Cmd.ExecuteReader
            If dr.Read Then
                TbxMatSpec.Text = dr("MAT_SPEC").ToString
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' An empty customer code or no match returns "", which blanks the result box.
    ''' </summary>
    Private Sub BtnFindLastPartCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFindLastPartCode.Click
        TbxPartCode_Find.Text = FindLastPartCode(TbxCustCode_Find.Text)
    End Sub

    ''' <summary>
    ''' Maximum thickness is the thickness taken from the size text plus this tolerance, rounded to
    ''' three places. If UTIL_GETSIZE_T gives 1.2 and the tolerance is "0.05", THICK_MAX is 1.250.
    ''' An empty tolerance exits and leaves the old maximum in place. Text that cannot convert to a
    ''' decimal makes the query fail and shows the error.
    ''' </summary>
    Private Sub tbxThickPlus_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxThickPlus.Leave
        If tbxThickPlus.Text.Trim = "" Then Exit Sub
        Try
            sqlconn.Open()

            Dim Cmd As SqlCommand = sqlconn.CreateCommand
            Cmd.CommandText = "select CONVERT(DECIMAL(18, 3), DBO.UTIL_GETSIZE_T(@SIZE) +  CONVERT(DECIMAL(18, 3), @PLUS)) THICK_MAX "
            Cmd.Parameters.AddWithValue("@SIZE", Me.TbxLastSize.Text.Trim)
            Cmd.Parameters.AddWithValue("@PLUS", Me.tbxThickPlus.Text.Trim)

            Dim dr As SqlDataReader
            dr = Cmd.ExecuteReader
            If dr.Read Then
                tbxThickMax.Text = dr("THICK_MAX").ToString
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors tbxThickPlus_Leave with subtraction. A thickness of 1.2 and a tolerance of "0.05"
    ''' give THICK_MIN 1.150.
    ''' </summary>
    Private Sub tbxThickMinus_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxThickMinus.Leave
        If tbxThickMinus.Text.Trim = "" Then Exit Sub
        Try
            sqlconn.Open()

            Dim Cmd As SqlCommand = sqlconn.CreateCommand
            Cmd.CommandText = "select CONVERT(DECIMAL(18, 3), DBO.UTIL_GETSIZE_T(@SIZE) -  CONVERT(DECIMAL(18, 3), @MINUS)) THICK_MIN "
            Cmd.Parameters.AddWithValue("@SIZE", Me.TbxLastSize.Text.Trim)
            Cmd.Parameters.AddWithValue("@MINUS", Me.tbxThickMinus.Text.Trim)

            Dim dr As SqlDataReader
            dr = Cmd.ExecuteReader
            If dr.Read Then
                tbxThickMin.Text = dr("THICK_MIN").ToString
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Width counterpart of the thickness maximum, using UTIL_GETSIZE_W. A width of 1000 and a
    ''' tolerance of "2" give WIDTH_MAX 1002.000.
    ''' </summary>
    Private Sub tbxWidthPlus_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxWidthPlus.Leave
        If tbxWidthPlus.Text.Trim = "" Then Exit Sub
        Try
            sqlconn.Open()

            Dim Cmd As SqlCommand = sqlconn.CreateCommand
            Cmd.CommandText = "select CONVERT(DECIMAL(18, 3), DBO.UTIL_GETSIZE_W(@SIZE) +  CONVERT(DECIMAL(18, 3), @PLUS)) WIDTH_MAX "
            Cmd.Parameters.AddWithValue("@SIZE", Me.TbxLastSize.Text.Trim)
            Cmd.Parameters.AddWithValue("@PLUS", Me.tbxWidthPlus.Text.Trim)

            Dim dr As SqlDataReader
            dr = Cmd.ExecuteReader
            If dr.Read Then
                tbxWidthMax.Text = dr("WIDTH_MAX").ToString
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' A width of 1000 and a tolerance of "2" give WIDTH_MIN 998.000. An empty tolerance keeps the
    ''' old minimum.
    ''' </summary>
    Private Sub tbxWidthMinus_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxWidthMinus.Leave
        If tbxWidthMinus.Text.Trim = "" Then Exit Sub
        Try
            sqlconn.Open()

            Dim Cmd As SqlCommand = sqlconn.CreateCommand
            Cmd.CommandText = "select CONVERT(DECIMAL(18, 3), DBO.UTIL_GETSIZE_W(@SIZE) -  CONVERT(DECIMAL(18, 3), @MINUS)) WIDTH_MIN "
            Cmd.Parameters.AddWithValue("@SIZE", Me.TbxLastSize.Text.Trim)
            Cmd.Parameters.AddWithValue("@MINUS", Me.tbxWidthMinus.Text.Trim)

            Dim dr As SqlDataReader
            dr = Cmd.ExecuteReader
            If dr.Read Then
                tbxWidthMin.Text = dr("WIDTH_MIN").ToString
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' This handler and the next keep the two boxes from both being checked. Unchecking one does
    ''' not check the other, so both may end up unchecked. Setting the other box to False raises its
    ''' handler with Checked False, so the two handlers do not loop.
    ''' </summary>
    Private Sub ChkLORROZA_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkLORROZA.CheckedChanged
        If ChkLORROZA.Checked Then
            ChkSDCustomer.Checked = False
        End If
    End Sub

    Private Sub ChkSDCustomer_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkSDCustomer.CheckedChanged
        If ChkSDCustomer.Checked Then
            ChkLORROZA.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Each tolerance block is skipped when its tolerance is empty, so only the limits that already
    ''' have a tolerance are refreshed.
    ''' </summary>
    Private Sub TbxLastSize_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxLastSize.Leave
        ' A size change refreshes the width and thickness limits, then the length and diagonal
        ' limits through their own tolerance handlers.
        If tbxWidthPlus.Text.Trim <> "" Then
            ' Each block closes sqlconn in Finally before the next block opens it again, so the
            ' four queries and the handler calls below can share the one connection.
            Try
                sqlconn.Open()

                Dim Cmd As SqlCommand = sqlconn.CreateCommand
                Cmd.CommandText = "select CONVERT(DECIMAL(18, 3), DBO.UTIL_GETSIZE_W(@SIZE) +  CONVERT(DECIMAL(18, 3), @PLUS)) WIDTH_MAX "
                Cmd.Parameters.AddWithValue("@SIZE", Me.TbxLastSize.Text.Trim)
                Cmd.Parameters.AddWithValue("@PLUS", Me.tbxWidthPlus.Text.Trim)

                Dim dr As SqlDataReader
                dr = Cmd.ExecuteReader
                If dr.Read Then
                    tbxWidthMax.Text = dr("WIDTH_MAX").ToString
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If

        If tbxWidthMinus.Text.Trim <> "" Then
            Try
                sqlconn.Open()

                Dim Cmd As SqlCommand = sqlconn.CreateCommand
                Cmd.CommandText = "select CONVERT(DECIMAL(18, 3), DBO.UTIL_GETSIZE_W(@SIZE) -  CONVERT(DECIMAL(18, 3), @MINUS)) WIDTH_MIN "
                Cmd.Parameters.AddWithValue("@SIZE", Me.TbxLastSize.Text.Trim)
                Cmd.Parameters.AddWithValue("@MINUS", Me.tbxWidthMinus.Text.Trim)

                Dim dr As SqlDataReader
                dr = Cmd.ExecuteReader
                If dr.Read Then
                    tbxWidthMin.Text = dr("WIDTH_MIN").ToString
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
        If tbxThickPlus.Text.Trim <> "" Then
            Try
                sqlconn.Open()

                Dim Cmd As SqlCommand = sqlconn.CreateCommand
                Cmd.CommandText = "select CONVERT(DECIMAL(18, 3), DBO.UTIL_GETSIZE_T(@SIZE) +  CONVERT(DECIMAL(18, 3), @PLUS)) THICK_MAX "
                Cmd.Parameters.AddWithValue("@SIZE", Me.TbxLastSize.Text.Trim)
                Cmd.Parameters.AddWithValue("@PLUS", Me.tbxThickPlus.Text.Trim)

                Dim dr As SqlDataReader
                dr = Cmd.ExecuteReader
                If dr.Read Then
                    tbxThickMax.Text = dr("THICK_MAX").ToString
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
        If tbxThickMinus.Text.Trim <> "" Then
            Try
                sqlconn.Open()

                Dim Cmd As SqlCommand = sqlconn.CreateCommand
                Cmd.CommandText = "select CONVERT(DECIMAL(18, 3), DBO.UTIL_GETSIZE_T(@SIZE) -  CONVERT(DECIMAL(18, 3), @MINUS)) THICK_MIN "
                Cmd.Parameters.AddWithValue("@SIZE", Me.TbxLastSize.Text.Trim)
                Cmd.Parameters.AddWithValue("@MINUS", Me.tbxThickMinus.Text.Trim)

                Dim dr As SqlDataReader
                dr = Cmd.ExecuteReader
                If dr.Read Then
                    tbxThickMin.Text = dr("THICK_MIN").ToString
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
        ' Called only after every block above has closed the connection. Each of these handlers
        ' opens sqlconn itself and exits early when its own tolerance is empty.
        tbxLengthPlus_Leave(sender, e)
        tbxLengthMinus_Leave(sender, e)
        tbxCrossPlus_Leave(sender, e)
        tbxCrossMinus_Leave(sender, e)

    End Sub

    ''' <summary>
    ''' Warns when the typed customer code has no row in CS_CUSTOMER. An empty box exits without a
    ''' warning. Because valid starts False, a failed query shows the error and then the "not in
    ''' database" warning as well.
    ''' </summary>
    Private Sub TbxCustCode_Find_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxCustCode_Find.Leave
        Dim valid As Boolean = False
        If TbxCustCode_Find.Text.Trim = "" Then Exit Sub
        If TbxCustCode_Find.Text.Trim <> "" Then
            Try
                sqlconn.Open()

                Dim Cmd As SqlCommand = sqlconn.CreateCommand
                Cmd.CommandText = "select CUST_CODE FROM CS_CUSTOMER WHERE CUST_CODE = @CUST_CODE "
                Cmd.Parameters.AddWithValue("@CUST_CODE", TbxCustCode_Find.Text.Trim)

                Dim dr As SqlDataReader
                dr = Cmd.ExecuteReader
                If dr.Read Then
                    valid = True
                Else
                    valid = False
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
        If Not valid Then MsgBox("Cust Code is not in database.")
    End Sub

    ''' <summary>
    ''' Same check as the find box, applied to the detail customer code, with the same double
    ''' message when the query fails.
    ''' </summary>
    Private Sub TbxCustCode_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TbxCustCode.Leave
        Dim valid As Boolean = False
        If TbxCustCode.Text.Trim = "" Then Exit Sub
        If TbxCustCode.Text.Trim <> "" Then
            Try
                sqlconn.Open()

                Dim Cmd As SqlCommand = sqlconn.CreateCommand
                Cmd.CommandText = "select CUST_CODE FROM CS_CUSTOMER WHERE CUST_CODE = @CUST_CODE "
                Cmd.Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text.Trim)

                Dim dr As SqlDataReader
                dr = Cmd.ExecuteReader
                If dr.Read Then
                    valid = True
                Else
                    valid = False
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        End If
        If Not valid Then MsgBox("Cust Code is not in database.")
    End Sub

    ''' <summary>
    ''' Length counterpart, using UTIL_GETSIZE_L. A length of 2000 and a tolerance of "5" give
    ''' LENGTH_MAX 2005.000.
    ''' </summary>
    Private Sub tbxLengthPlus_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxLengthPlus.Leave
        If tbxLengthPlus.Text.Trim = "" Then Exit Sub
        Try
            sqlconn.Open()

            Dim Cmd As SqlCommand = sqlconn.CreateCommand
            Cmd.CommandText = "select CONVERT(DECIMAL(18, 3), DBO.UTIL_GETSIZE_L(@SIZE) +  CONVERT(DECIMAL(18, 3), @PLUS)) LENGTH_MAX "
            Cmd.Parameters.AddWithValue("@SIZE", Me.TbxLastSize.Text.Trim)
            Cmd.Parameters.AddWithValue("@PLUS", Me.tbxLengthPlus.Text.Trim)

            Dim dr As SqlDataReader
            dr = Cmd.ExecuteReader
            If dr.Read Then
                tbxLengthMax.Text = dr("LENGTH_MAX").ToString
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' A length of 2000 and a tolerance of "5" give LENGTH_MIN 1995.000. An empty tolerance leaves
    ''' the old minimum untouched.
    ''' </summary>
    Private Sub tbxLengthMinus_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxLengthMinus.Leave
        If tbxLengthMinus.Text.Trim = "" Then Exit Sub
        Try
            sqlconn.Open()

            Dim Cmd As SqlCommand = sqlconn.CreateCommand
            Cmd.CommandText = "select CONVERT(DECIMAL(18, 3), DBO.UTIL_GETSIZE_L(@SIZE) -  CONVERT(DECIMAL(18, 3), @MINUS)) LENGTH_MIN "
            Cmd.Parameters.AddWithValue("@SIZE", Me.TbxLastSize.Text.Trim)
            Cmd.Parameters.AddWithValue("@MINUS", Me.tbxLengthMinus.Text.Trim)

            Dim dr As SqlDataReader
            dr = Cmd.ExecuteReader
            If dr.Read Then
                tbxLengthMin.Text = dr("LENGTH_MIN").ToString
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' The diagonal is sqrt(L² + W²) of the size, rounded to three places, and the tolerance is
    ''' added after that rounding. With L 4 and W 3 the diagonal is sqrt(16 + 9) = 5.000, and a
    ''' tolerance of "0.5" gives CROSS_MAX 5.500.
    ''' </summary>
    Private Sub tbxCrossPlus_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxCrossPlus.Leave
        If tbxCrossPlus.Text.Trim = "" Then Exit Sub
        Try
            sqlconn.Open()

            Dim Cmd As SqlCommand = sqlconn.CreateCommand
            ' @PLUS is not converted explicitly here. The server converts it when adding it to the
            ' decimal, and non-numeric text raises an error that is shown in a message box.
            Cmd.CommandText = "select CONVERT(DECIMAL(18, 3), SQRT(POWER(CONVERT(DECIMAL(18, 3), DBO.UTIL_GETSIZE_L(@SIZE)), 2) " & _
                " + POWER(CONVERT(DECIMAL(18, 3), DBO.UTIL_GETSIZE_W(@SIZE)), 2))) + @PLUS CROSS_MAX "
            Cmd.Parameters.AddWithValue("@SIZE", Me.TbxLastSize.Text.Trim)
            Cmd.Parameters.AddWithValue("@PLUS", Me.tbxCrossPlus.Text.Trim)

            Dim dr As SqlDataReader
            dr = Cmd.ExecuteReader
            If dr.Read Then
                tbxCrossMax.Text = dr("CROSS_MAX").ToString
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub


    ''' <summary>
    ''' The tolerance is subtracted from the rounded diagonal. With L 4, W 3 and a tolerance of
    ''' "0.5", CROSS_MIN is 4.500.
    ''' </summary>
    Private Sub tbxCrossMinus_Leave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tbxCrossMinus.Leave
        If tbxCrossMinus.Text.Trim = "" Then Exit Sub
        Try
            sqlconn.Open()

            Dim Cmd As SqlCommand = sqlconn.CreateCommand
            Cmd.CommandText = "select CONVERT(DECIMAL(18, 3), SQRT(POWER(CONVERT(DECIMAL(18, 3), DBO.UTIL_GETSIZE_L(@SIZE)), 2) " & _
                " + POWER(CONVERT(DECIMAL(18, 3), DBO.UTIL_GETSIZE_W(@SIZE)), 2))) - @MINUS CROSS_MIN "
            Cmd.Parameters.AddWithValue("@SIZE", Me.TbxLastSize.Text.Trim)
            Cmd.Parameters.AddWithValue("@MINUS", Me.tbxCrossMinus.Text.Trim)

            Dim dr As SqlDataReader
            dr = Cmd.ExecuteReader
            If dr.Read Then
                tbxCrossMin.Text = dr("CROSS_MIN").ToString
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

#End Region
End Class
