' Maintains a single delivery-place record in the CS_DELIVERY_PLACE table through a form keyed by
' the delivery-place code box. Entering or leaving the code box resets the form with ClearControl
' and then fills it with LoadDetail, which also sets whether BtnSave and BtnDelete add, update,
' delete or re-use. Saving, deleting and re-using call stored procedures and then reload the
' record. All database work shares the one sqlconn connection, and each method opens and closes it
' itself. CheckLevel then disables controls according to the current login level.
Imports System.Data.SqlClient

Public Class RF010


    ''' <summary>
    ''' Puts the form back into ADD mode without touching TbxDELIVERY_CODE. BtnClear_Click blanks
    ''' that box separately.
    ''' </summary>
    Private Sub ClearControl()
        Me.TbxDeliPlaceName.Text = ""
        Me.TbxCustCode.Text = ""
        Me.TbxCustName.Text = ""
        Me.TbxAddress1.Text = ""
        Me.TbxAddress2.Text = ""
        Me.TbxRemark.Text = ""
        Me.TbxUserID.Text = ""
        Me.TbxUpdateTime.Text = ""
        Me.BtnSave.Text = "ADD"
        Me.ChkCancelled.Checked = False
        Me.BtnDelete.Visible = False
    End Sub

    ''' <summary>
    ''' The not-found branch below changes only the button state and leaves the text boxes as they
    ''' were. Callers therefore run ClearControl first so that a missing code shows an empty form.
    ''' </summary>
    Private Sub LoadDetail()
        Try
            Me.sqlconn.Open()
            Dim sqlcmd As SqlCommand = Me.sqlconn.CreateCommand

            ' The comma join with P.CUST_CODE = C.CUST_CODE is an inner join. A delivery place
            ' whose customer code has no CS_CUSTOMER row returns no row, and the form stays in ADD
            ' mode. UPDATE_TIME comes back as text in SQL Server style 113.
            sqlcmd.CommandText = " select P.DELI_PLACE_CODE, P.DELI_PLACE_NAME, P.CUST_CODE, C.CUST_NAME, P.ADDRESS1, P.ADDRESS2  " & _
                                 "	, P.REMARK, P.CANCEL_FLAG, P.USER_ID, convert(varchar(30),P.UPDATE_TIME,113) UPDATE_TIME  from CS_DELIVERY_PLACE P, CS_CUSTOMER C  where P.CUST_CODE = C.CUST_CODE   " & _
                                 " AND DELI_PLACE_CODE = @DELI_PLACE_CODE "
            sqlcmd.Parameters.AddWithValue("@DELI_PLACE_CODE", Me.TbxDELIVERY_CODE.Text.Trim)
            Dim objrd As SqlDataReader = sqlcmd.ExecuteReader
            If objrd.Read Then
                Me.TbxDeliPlaceName.Text = objrd("DELI_PLACE_NAME").ToString
                Me.TbxCustCode.Text = objrd("CUST_CODE").ToString
                Me.TbxCustName.Text = objrd("CUST_NAME").ToString
                Me.TbxAddress1.Text = objrd("ADDRESS1").ToString
                Me.TbxAddress2.Text = objrd("ADDRESS2").ToString
                Me.TbxRemark.Text = objrd("REMARK").ToString
                Me.TbxUserID.Text = objrd("USER_ID").ToString
                Me.TbxUpdateTime.Text = objrd("UPDATE_TIME").ToString
                ' Only a CANCEL_FLAG of "*" counts as cancelled. NULL gives "" through ToString
                ' and leaves the box unchecked.
                Me.ChkCancelled.Checked = IIf(objrd("CANCEL_FLAG").ToString = "*", True, False)
                Me.BtnSave.Text = "UPDATE"
                ' The BtnDelete caption also serves as the mode flag that BtnDelete_Click compares
                ' against "RE-USE".
                If Me.ChkCancelled.Checked Then
                    Me.BtnDelete.Text = "RE-USE"
                Else
                    Me.BtnDelete.Text = "DELETE"
                End If
                Me.BtnDelete.Visible = True
            Else
                Me.BtnSave.Text = "ADD"
                Me.BtnDelete.Visible = False
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Me.sqlconn.Close()
            ' CheckLevel opens sqlconn itself, so it must run after Close. Called while the
            ' connection is still open, its Open would throw and its Catch would disable every
            ' control.
            CheckLevel()
        End Try
    End Sub

    ''' <summary>
    ''' Fields are checked in order, and only the first empty one is reported and focused.
    ''' Whitespace-only text counts as empty.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If Me.TbxDELIVERY_CODE.Text.Trim = "" Then
            MsgBox("Please Fill [Delivery Place Code] Before Save.")
            Me.TbxDELIVERY_CODE.Focus()
            Return False
        ElseIf Me.TbxDeliPlaceName.Text.Trim = "" Then
            MsgBox("Please Fill [Delivery Place Name] Before Save.")
            Me.TbxDeliPlaceName.Focus()
            Return False
        ElseIf Me.TbxCustCode.Text.Trim = "" Then
            MsgBox("Please Fill [Customer] Before Save.")
            Me.TbxCustCode.Focus()
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub SaveData()
        ' "U" is sent when TbxDELIVERY_CODE.IsDataExist is True, otherwise "A". The choice does
        ' not depend on the BtnSave caption.
        Dim Action As String = IIf(Me.TbxDELIVERY_CODE.IsDataExist, "U", "A")

        Try
            Me.sqlconn.Open()

            Dim sqlcmd As SqlCommand = Me.sqlconn.CreateCommand
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[RF010_PROC001]"
            sqlcmd.Parameters.AddWithValue("@p_ACTION", Action)
            sqlcmd.Parameters.AddWithValue("@p_deli_place_code", Me.TbxDELIVERY_CODE.Text.Trim)
            ' Each optional field is trimmed, and an empty result is sent as DBNull rather than
            ' "". The cancelled checkbox is not passed to the procedure.
            sqlcmd.Parameters.AddWithValue("@p_deli_place_name", IIf(Me.TbxDeliPlaceName.Text.Trim = "", DBNull.Value, Me.TbxDeliPlaceName.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_cust_code", IIf(Me.TbxCustCode.Text.Trim = "", DBNull.Value, Me.TbxCustCode.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_address1", IIf(Me.TbxAddress1.Text.Trim = "", DBNull.Value, Me.TbxAddress1.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_address2", IIf(Me.TbxAddress2.Text.Trim = "", DBNull.Value, Me.TbxAddress2.Text.Trim))
            sqlcmd.Parameters.AddWithValue("@p_remarks", IIf(Me.TbxRemark.Text.Trim = "", DBNull.Value, Me.TbxRemark.Text.Trim))
            ' The user recorded is LoginUser, not the read-only TbxUserID shown from the loaded
            ' row.
            sqlcmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)

            sqlcmd.ExecuteNonQuery()
            MsgBox("Save Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Me.sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Sends only the code and LoginUser to RF010_PROC002. Any failure is shown in a message box
    ''' and not passed back to BtnDelete_Click.
    ''' </summary>
    Private Sub DeleteData()
        Try
            Me.sqlconn.Open()
            Dim sqlcmd As SqlCommand = Me.sqlconn.CreateCommand
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[RF010_PROC002]"
            sqlcmd.Parameters.AddWithValue("@p_deli_place_code", Me.TbxDELIVERY_CODE.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            sqlcmd.ExecuteNonQuery()

            MsgBox("Delete Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Me.sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Mirrors DeleteData but calls RF010_PROC003. It is reached only when the loaded row is
    ''' flagged cancelled.
    ''' </summary>
    Private Sub ReUseData()
        Try
            Me.sqlconn.Open()
            Dim sqlcmd As SqlCommand = Me.sqlconn.CreateCommand
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[RF010_PROC003]"
            sqlcmd.Parameters.AddWithValue("@p_deli_place_code", Me.TbxDELIVERY_CODE.Text.Trim)
            sqlcmd.Parameters.AddWithValue("@p_USER_ID", LoginUser)
            sqlcmd.ExecuteNonQuery()

            MsgBox("Recover Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Me.sqlconn.Close()
        End Try
    End Sub

    Private Sub RF010_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Turns the RF010 item on MainMenu1 back on when this form closes.
        My.Forms.MainMenu1.NavRF010.Enabled = True
    End Sub

    ''' <summary>
    ''' "*" in a rights column grants that right. This only ever disables controls, so running it
    ''' again never restores one. If no row matches LoginLevel or the query fails, all are disabled.
    ''' </summary>
    Public Sub CheckLevel()
        Dim sqlCmd As SqlCommand = Me.sqlconn.CreateCommand
        Dim sqlstr As String = "SELECT * FROM [LORROZA_FACTORY].[dbo].[CS_USER_LEVEL] WHERE [LEVEL] = @LEVEL "
        sqlCmd.CommandText = sqlstr
        ' LoginLevel is compared as a string against the LEVEL column.
        sqlCmd.Parameters.AddWithValue("@LEVEL", Convert.ToString(LoginLevel))
        Try
            Me.sqlconn.Open()

            Dim sqlread As SqlDataReader = sqlCmd.ExecuteReader
            If sqlread.Read Then
                If sqlread("READ").ToString <> "*" Then
                    Me.TbxDELIVERY_CODE.Enabled = False
                End If

                ' Either a missing ADD right or a missing EDIT right disables BtnSave, whatever
                ' mode the form is in.
                If sqlread("ADD").ToString <> "*" Then
                    Me.BtnSave.Enabled = False
                End If

                If sqlread("EDIT").ToString <> "*" Then
                    Me.BtnSave.Enabled = False
                End If

                If sqlread("DELETE").ToString <> "*" Then
                    Me.ChkCancelled.Enabled = False
                    Me.BtnDelete.Enabled = False
                End If
            Else
                Me.TbxDELIVERY_CODE.Enabled = False
                Me.BtnSave.Enabled = False
                Me.ChkCancelled.Enabled = False
                Me.BtnDelete.Enabled = False
            End If

        Catch ex As Exception
            Me.TbxDELIVERY_CODE.Enabled = False
            Me.BtnSave.Enabled = False
            Me.ChkCancelled.Enabled = False
            Me.BtnDelete.Enabled = False
            MessageBox.Show(ex.Message)
        Finally
            Me.sqlconn.Close()
        End Try

    End Sub

    Private Sub RF010_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.sqlconn.ConnectionString = GetSqlConnString()
        ' Passes the shared connection, the key column and the table to the code box before any
        ' lookup runs.
        Me.TbxDELIVERY_CODE.InitControl(Me.sqlconn, "DELI_PLACE_CODE", "CS_DELIVERY_PLACE")
        ' ClearControl runs before CheckLevel so that the initial ADD state is in place when
        ' rights are applied.
        ClearControl()
        CheckLevel()
    End Sub

    ''' <summary>
    ''' Same sequence as the Leave handler. A blank code only clears the form and skips the query.
    ''' </summary>
    Private Sub TbxDELIVERY_CODE_KeyChange(ByVal key As String) Handles TbxDELIVERY_CODE.KeyChange
        ClearControl()
        If Me.TbxDELIVERY_CODE.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub

    Private Sub TbxDELIVERY_CODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxDELIVERY_CODE.Leave
        ClearControl()
        If Me.TbxDELIVERY_CODE.Text.Trim = "" Then Exit Sub
        LoadDetail()
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click

        If ValidateSave() Then
            SaveData()
            ' Reloads whether or not the save succeeded. After a successful add this switches the
            ' form to UPDATE mode and shows the server's user and time.
            LoadDetail()
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        Me.TbxDELIVERY_CODE.Text = ""
        Me.TbxDELIVERY_CODE.Focus()
    End Sub

    Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelete.Click
        ' If the caption is "RE-USE", the record is restored without a confirmation prompt. Any
        ' other caption asks Yes/No before deleting.
        If Me.BtnDelete.Text = "RE-USE" Then
            ReUseData()
            LoadDetail()
        ElseIf MessageBox.Show("Do You Want to Delete this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Warning) = System.Windows.Forms.DialogResult.Yes Then
            DeleteData()
            ' Clears the form first so that, if the reload finds no row, no stale values stay on
            ' screen. If the row is still returned, the reload shows its current cancel flag.
            ClearControl()
            LoadDetail()
        End If
    End Sub

#Region " CUSTOMER "

    ''' <summary>
    ''' Validates the typed customer code against customers whose CANCEL_FLAG is NULL. The name is
    ''' cleared first, so a failed or blank lookup leaves it empty.
    ''' </summary>
    Private Sub TbxCustCode_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxCustCode.Leave
        Me.TbxCustName.Text = ""
        ' Replaces whitespace-only input with "" so that ValidateSave sees the field as empty.
        If Me.TbxCustCode.Text.Trim = "" Then
            Me.TbxCustCode.Text = ""
            Exit Sub
        End If


        Try
            Me.sqlconn.Open()

            dim sqlCmd As SQLcommand = Me.sqlconn.CreateCommand
            sqlCmd.CommandText = " select CUST_CODE, CUST_NAME, ADDRESS1, ADDRESS2, CREDIT  from CS_CUSTOMER where CUST_CODE = @CUST_CODE and CANCEL_FLAG is NULL"
            sqlCmd.Parameters.AddWithValue("@CUST_CODE", Me.TbxCustCode.Text.Trim)
            Dim objrd As SQLDataReader = sqlCmd.ExecuteReader
            If objrd.Read Then
                ' Overwrites the typed code with the stored value, which normalises its spacing
                ' and the form it was typed in.
                Me.TbxCustCode.Text = objrd("CUST_CODE").ToString
                Me.TbxCustName.Text = objrd("CUST_NAME").ToString
            Else
                ' Focus returns to the code box, but the unmatched code stays in the box and is
                ' not cleared.
                MsgBox("This Customer not Found.")
                Me.TbxCustCode.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            Me.sqlconn.Close()
        End Try
    End Sub

#End Region

End Class
