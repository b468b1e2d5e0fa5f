' Maintains one customer record in the CS_Customer table through a form bound to the shared
' connection sqlconn. A customer code typed or left in TbxCUST_CODE clears the form, then reads
' the matching row, which switches the form between ADD, UPDATE and cancelled modes. Save, delete
' and re-use run stored procedures and then reload the record, so the buttons and locks always
' match what the database now holds. CheckLevel runs after every reset or load and disables
' controls the login level does not grant. Each database step opens and closes sqlconn itself, so
' no step may run while another holds it open.
Imports System.Data.SqlClient

Public Class RF002

    ''' <summary>
    ''' Resets the form to empty ADD mode and unlocks every field that LoadDetail locks for a
    ''' cancelled record. It ends in CheckLevel, which opens sqlconn, so it must only be called
    ''' while the connection is closed.
    ''' </summary>
    Private Sub ClearControl()
        ChkCancelled.Checked = False
        TbxAbbrName.Text = ""
        TbxFullName.Text = ""
        TbxFullNameTha.Text = ""
        TbxOfficeAddr.Text = ""
        TbxOfficePostCode.Text = ""
        TbxOfficeTel.Text = ""
        TbxFactoryAddr.Text = ""
        TbxFactoryPostCode.Text = ""
        TbxFactoryTel.Text = ""
        TbxBOI.Text = ""
        ChkSticker.Checked = False
        ChkDO.Checked = False
        ChkInternalDO.Checked = False
        ChkCustomerDO.Checked = False
        ChkPcs.Checked = False
        TbxMainProduct.Text = ""
        TbxCredit.Text = ""
        TbxContractPerson.Text = ""
        TbxPosition.Text = ""
        TbxSaleman.Text = ""
        TbxDeliveryPlace1.Text = ""
        TbxDeliveryPlace2.Text = ""
        ' Index 0 assumes the delivery list filled in RF002_Load returned at least one row; an
        ' empty list makes this assignment throw.
        CboDeliveryType.SelectedIndex = 0
        TbxDocument.Text = ""
        TbxCustTaxID.Text = ""
        TbxCustBranchNo.Text = ""
        TbxCreditExpireDate.Text = ""
        TbxCreditLine.Text = ""
        TbxVatRate.Text = ""
        TbxUserID.Text = ""
        TbxUpdateTime.Text = ""
        ' ADD mode hides Delete, because there is no stored record yet to cancel.
        BtnSave.Text = "ADD"
        BtnDelete.Visible = False
        ChkCancelled.Enabled = True
        TbxAbbrName.Enabled = True
        TbxFullName.Enabled = True
        TbxFullNameTha.Enabled = True
        TbxOfficeAddr.Enabled = True
        TbxOfficePostCode.Enabled = True
        TbxOfficeTel.Enabled = True
        TbxFactoryAddr.Enabled = True
        TbxFactoryPostCode.Enabled = True
        TbxFactoryTel.Enabled = True
        TbxBOI.Enabled = True
        ChkSticker.Enabled = True
        ChkDO.Enabled = True
        ChkInternalDO.Enabled = True
        ChkCustomerDO.Enabled = True
        TbxMainProduct.Enabled = True
        TbxCredit.Enabled = True
        TbxContractPerson.Enabled = True
        TbxPosition.Enabled = True
        TbxSaleman.Enabled = True
        TbxDeliveryPlace1.Enabled = True
        TbxDeliveryPlace2.Enabled = True
        CboDeliveryType.Enabled = True
        TbxDocument.Enabled = True
        TbxCustTaxID.Enabled = True
        TbxCustBranchNo.Enabled = True
        TbxCreditExpireDate.Enabled = True
        TbxCreditLine.Enabled = True
        TbxVatRate.Enabled = True
        ChkPcs.Enabled = True
        BtnSave.Enabled = True
        ' Re-applies the permission locks over the Save button enabled above.
        CheckLevel()
    End Sub

    ''' <summary>
    ''' Fills the form from the row whose cust_code equals the trimmed key. A found row switches to
    ''' UPDATE mode, and a cancelled one also locks every field. With no row, the form stays in ADD
    ''' mode. Callers run ClearControl first, so fields missing from the row are already blank.
    ''' </summary>
    Private Sub LoadDetail()
        Dim datareader As SqlDataReader
        Dim sqlcomm As SqlCommand

        Try
            sqlconn.Open()
            sqlcomm = sqlconn.CreateCommand
            ' Style 113 gives the update time as day, month name, year and time with milliseconds;
            ' style 103 gives the expiry date as dd/mm/yyyy, the text format SaveData converts
            ' back. A null vat_rate reads as 0.
            sqlcomm.CommandText = " select cust_code, cust_abv, cust_name, cust_name_tha " & _
                "  , office, office_zip, office_tel " & _
                "  , factory, factory_zip, factory_tel " & _
                "  , boi, sticker_flag, product " & _
                "  , credit, contact, position, saleman " & _
                "  , address1, address2 " & _
                "  , cancel_flag, spc_twoline, spc_twoline2, cpo_flag " & _
                "  , delivery_type, document, credit_line, isnull(vat_rate, 0) vat_rate " & _
                "  , kgs_pcs_flag, user_id, convert(varchar(30),update_time,113) update_time " & _
                "  , CUST_TAX_ID, CUST_BRANCH_NO, CONVERT(VARCHAR(10), CREDIT_EXPIRE_DATE, 103) CREDIT_EXPIRE_DATE " & _
                "  from CS_Customer " & _
                "  where cust_code = @cust_code "
            ' The key is trimmed here, so a code typed with surrounding spaces still finds its
            ' row.
            sqlcomm.Parameters.AddWithValue("@cust_code", TbxCUST_CODE.Text.Trim)
            datareader = sqlcomm.ExecuteReader

            ' Only the first matching row is read.
            If datareader.Read() Then
                ' Writes back the code as stored, so the box shows the database spelling of the
                ' key.
                TbxCUST_CODE.Text = datareader("cust_code").ToString
                TbxAbbrName.Text = datareader("cust_abv").ToString
                TbxFullName.Text = datareader("cust_name").ToString
                TbxFullNameTha.Text = datareader("cust_name_tha").ToString
                TbxOfficeAddr.Text = datareader("office").ToString
                TbxOfficePostCode.Text = datareader("office_zip").ToString
                TbxOfficeTel.Text = datareader("office_tel").ToString
                TbxFactoryAddr.Text = datareader("factory").ToString
                TbxFactoryPostCode.Text = datareader("factory_zip").ToString
                TbxFactoryTel.Text = datareader("factory_tel").ToString
                TbxBOI.Text = datareader("boi").ToString
                ' A flag column counts as set only when it holds exactly "*"; null reads as "" and
                ' leaves the box unchecked. SaveData writes the same "*" or null back.
                ChkSticker.Checked = IIf(datareader("sticker_flag").ToString = "*", True, False)
                ChkPcs.Checked = IIf(datareader("kgs_pcs_flag").ToString = "*", True, False)
                ChkDO.Checked = IIf(datareader("spc_twoline").ToString = "*", True, False)
                ChkInternalDO.Checked = IIf(datareader("spc_twoline2").ToString = "*", True, False)
                ChkCustomerDO.Checked = IIf(datareader("cpo_flag").ToString = "*", True, False)
                TbxMainProduct.Text = datareader("product").ToString
                TbxCredit.Text = datareader("credit").ToString
                TbxCreditLine.Text = datareader("credit_line").ToString
                TbxContractPerson.Text = datareader("contact").ToString
                TbxPosition.Text = datareader("position").ToString
                TbxSaleman.Text = datareader("saleman").ToString
                TbxDeliveryPlace1.Text = datareader("address1").ToString
                TbxDeliveryPlace2.Text = datareader("address2").ToString
                ' Selects the delivery list entry whose DEL_CODE equals the stored delivery_type.
                CboDeliveryType.SelectedValue = datareader("delivery_type").ToString
                TbxDocument.Text = datareader("document").ToString
                TbxVatRate.Text = datareader("vat_rate").ToString
                TbxCustTaxID.Text = datareader("CUST_TAX_ID").ToString
                TbxCustBranchNo.Text = datareader("CUST_BRANCH_NO").ToString
                TbxCreditExpireDate.Text = datareader("CREDIT_EXPIRE_DATE").ToString
                TbxUserID.Text = datareader("user_id").ToString
                TbxUpdateTime.Text = datareader("update_time").ToString
                ChkCancelled.Checked = IIf(datareader("cancel_flag").ToString = "*", True, False)

                BtnSave.Text = "UPDATE"

                ' A cancelled record becomes read-only: Save and every field are disabled, and
                ' Delete is relabelled RE-USE, which is the label BtnDelete_Click branches on.
                If ChkCancelled.Checked = True Then
                    BtnDelete.Text = "RE-USE"
                    ChkCancelled.Enabled = False
                    TbxAbbrName.Enabled = False
                    TbxFullName.Enabled = False
                    TbxFullNameTha.Enabled = False
                    TbxOfficeAddr.Enabled = False
                    TbxOfficePostCode.Enabled = False
                    TbxOfficeTel.Enabled = False
                    TbxFactoryAddr.Enabled = False
                    TbxFactoryPostCode.Enabled = False
                    TbxFactoryTel.Enabled = False
                    TbxBOI.Enabled = False
                    ChkSticker.Enabled = False
                    ChkDO.Enabled = False
                    ChkInternalDO.Enabled = False
                    ChkCustomerDO.Enabled = False
                    TbxMainProduct.Enabled = False
                    TbxCredit.Enabled = False
                    TbxContractPerson.Enabled = False
                    TbxPosition.Enabled = False
                    TbxSaleman.Enabled = False
                    TbxDeliveryPlace1.Enabled = False
                    TbxDeliveryPlace2.Enabled = False
                    CboDeliveryType.Enabled = False
                    TbxDocument.Enabled = False
                    TbxCustTaxID.Enabled = False
                    TbxCustBranchNo.Enabled = False
                    TbxCreditExpireDate.Enabled = False
                    TbxCreditLine.Enabled = False
                    TbxVatRate.Enabled = False
                    ChkPcs.Enabled = False
                    BtnSave.Enabled = False
                Else
                    BtnDelete.Text = "DELETE"
                End If

                ' Delete/Re-use is shown for any found record; CheckLevel may still disable it.
                BtnDelete.Visible = True

            Else
                ' No matching row: the code is treated as new and Save will insert it.
                BtnSave.Text = "ADD"
                BtnDelete.Visible = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The connection is closed before CheckLevel because CheckLevel opens sqlconn itself,
            ' and opening an already open connection throws.
            sqlconn.Close()
            CheckLevel()
        End Try
    End Sub

    ''' <summary>
    ''' Checks required fields in a fixed order and stops at the first empty one, showing a message
    ''' and moving focus there. Only the customer code is trimmed before its check.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If TbxCUST_CODE.Text.Trim = "" Then
            MsgBox("Please Fill [Cust Code] Before Save.")
            TbxCUST_CODE.Focus()
            Return False
        End If

        If TbxAbbrName.Text = "" Then
            MsgBox("Please Fill [Abbr Name] Before Save.")
            TbxAbbrName.Focus()
            Return False
        End If

        If TbxFullName.Text = "" Then
            MsgBox("Please Fill [Full Name] Before Save.")
            TbxFullName.Focus()
            Return False
        End If

        If TbxOfficeAddr.Text = "" Then
            MsgBox("Please Fill [Office Addresss] Before Save.")
            TbxOfficeAddr.Focus()
            Return False
        End If

        If TbxFactoryAddr.Text = "" Then
            MsgBox("Please Fill [Factory Addresss] Before Save.")
            TbxFactoryAddr.Focus()
            Return False
        End If

        If TbxCredit.Text = "" Then
            MsgBox("Please Fill [Credit] Before Save.")
            TbxCredit.Focus()
            Return False
        End If

        If TbxDeliveryPlace1.Text = "" Then
            MsgBox("Please Fill [Delivery Place] Before Save.")
            TbxDeliveryPlace1.Focus()
            Return False
        End If

        Return True
    End Function

    ''' <summary>
    ''' Sends every field to the save procedure as one call, inserting or updating according to the
    ''' action code. Errors are shown in a message box and not rethrown, so the caller cannot tell
    ''' success from failure.
    ''' </summary>
    Private Sub SaveData()
        Dim sqlcomm As SqlCommand
        Dim spAction As String

        ' "U" when TbxCUST_CODE reports that its key already exists, otherwise "A".
        spAction = IIf(TbxCUST_CODE.IsDataExist, "U", "A")

        Try
            sqlconn.Open()

            sqlcomm = sqlconn.CreateCommand
            sqlcomm.CommandType = CommandType.StoredProcedure
            sqlcomm.CommandText = "[RF002_PROC001]"

            sqlcomm.Parameters.AddWithValue("@p_ACTION", spAction)
            sqlcomm.Parameters.AddWithValue("@p_cust_code", TbxCUST_CODE.Text.Trim)
            ' A blank or all-space box is sent as DBNull rather than an empty string; most values
            ' are sent trimmed.
            sqlcomm.Parameters.AddWithValue("@p_cust_abv", IIf(TbxAbbrName.Text.Trim = "", DBNull.Value, TbxAbbrName.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@p_cust_name", IIf(TbxFullName.Text.Trim = "", DBNull.Value, TbxFullName.Text))
            sqlcomm.Parameters.AddWithValue("@p_cust_name_tha", IIf(TbxFullNameTha.Text.Trim = "", DBNull.Value, TbxFullNameTha.Text))
            sqlcomm.Parameters.AddWithValue("@p_office", IIf(TbxOfficeAddr.Text.Trim = "", DBNull.Value, TbxOfficeAddr.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@p_office_zip", IIf(TbxOfficePostCode.Text.Trim = "", DBNull.Value, TbxOfficePostCode.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@p_office_tel", IIf(TbxOfficeTel.Text.Trim = "", DBNull.Value, TbxOfficeTel.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@p_factory", IIf(TbxFactoryAddr.Text.Trim = "", DBNull.Value, TbxFactoryAddr.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@p_factory_zip", IIf(TbxFactoryPostCode.Text.Trim = "", DBNull.Value, TbxFactoryPostCode.Text))
            sqlcomm.Parameters.AddWithValue("@p_factory_tel", IIf(TbxFactoryTel.Text.Trim = "", DBNull.Value, TbxFactoryTel.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@p_boi", IIf(TbxBOI.Text.Trim = "", DBNull.Value, TbxBOI.Text.Trim))
            ' Checked boxes are stored as "*" and unchecked ones as null, mirroring how LoadDetail
            ' reads them.
            sqlcomm.Parameters.AddWithValue("@p_sticker_flag", IIf(ChkSticker.Checked = True, "*", DBNull.Value))
            sqlcomm.Parameters.AddWithValue("@p_kgs_pcs_flag", IIf(ChkPcs.Checked = True, "*", DBNull.Value))
            sqlcomm.Parameters.AddWithValue("@p_spc_twoline", IIf(ChkDO.Checked = True, "*", DBNull.Value))
            sqlcomm.Parameters.AddWithValue("@p_spc_twoline2", IIf(ChkInternalDO.Checked = True, "*", DBNull.Value))
            sqlcomm.Parameters.AddWithValue("@p_cpo_flag", IIf(ChkCustomerDO.Checked = True, "*", DBNull.Value))
            sqlcomm.Parameters.AddWithValue("@p_product", IIf(TbxMainProduct.Text.Trim = "", DBNull.Value, TbxMainProduct.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@p_credit", IIf(TbxCredit.Text.Trim = "", DBNull.Value, TbxCredit.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@p_contact", IIf(TbxContractPerson.Text.Trim = "", DBNull.Value, TbxContractPerson.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@p_position", IIf(TbxPosition.Text.Trim = "", DBNull.Value, TbxPosition.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@p_saleman", IIf(TbxSaleman.Text.Trim = "", DBNull.Value, TbxSaleman.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@p_address1", IIf(TbxDeliveryPlace1.Text.Trim = "", DBNull.Value, TbxDeliveryPlace1.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@p_address2", IIf(TbxDeliveryPlace2.Text.Trim = "", DBNull.Value, TbxDeliveryPlace2.Text.Trim))
            ' SelectedIndex -1 means no delivery type is chosen, which is sent as null.
            sqlcomm.Parameters.AddWithValue("@p_delivery_type", IIf(CboDeliveryType.SelectedIndex = -1, DBNull.Value, CboDeliveryType.SelectedValue))
            sqlcomm.Parameters.AddWithValue("@p_document", IIf(TbxDocument.Text.Trim = "", DBNull.Value, TbxDocument.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@p_credit_line", IIf(TbxCreditLine.Text.Trim = "", DBNull.Value, TbxCreditLine.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@p_vat", IIf(TbxVatRate.Text.Trim = "", DBNull.Value, TbxVatRate.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@p_CUST_TAX_ID", IIf(TbxCustTaxID.Text.Trim = "", DBNull.Value, TbxCustTaxID.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@p_CUST_BRANCH_NO", IIf(TbxCustBranchNo.Text.Trim = "", DBNull.Value, TbxCustBranchNo.Text.Trim))
            ' The box holds the dd/mm/yyyy text that LoadDetail produces; ThDate2DBDate turns it
            ' into the value the procedure receives.
            sqlcomm.Parameters.AddWithValue("@p_CREDIT_EXPIRE_DATE", IIf(TbxCreditExpireDate.Text.Trim = "", DBNull.Value, ThDate2DBDate(TbxCreditExpireDate.Text.Trim)))
            ' The current login is recorded as the user making the change.
            sqlcomm.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            sqlcomm.ExecuteNonQuery()

            ' Reached only if the procedure raised no error.
            MsgBox("Save Data Completed.")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Runs the delete procedure for the trimmed customer code and the current user. Failures are
    ''' shown and swallowed; BtnDelete_Click reloads the record afterwards either way.
    ''' </summary>
    Private Sub DeleteData()
        Dim sqlcomm As SqlCommand

        Try
            sqlconn.Open()

            sqlcomm = sqlconn.CreateCommand
            sqlcomm.CommandType = CommandType.StoredProcedure
            sqlcomm.CommandText = "[RF002_PROC002]"
            sqlcomm.Parameters.AddWithValue("@p_cust_code", TbxCUST_CODE.Text.Trim)
            sqlcomm.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            sqlcomm.ExecuteNonQuery()

            MsgBox("Delete Data Completed.")

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Runs the recover procedure for a cancelled customer, with the same error handling as
    ''' DeleteData.
    ''' </summary>
    Private Sub ReUseData()
        Dim sqlcomm As SqlCommand

        Try
            sqlconn.Open()

            sqlcomm = sqlconn.CreateCommand
            sqlcomm.CommandType = CommandType.StoredProcedure
            sqlcomm.CommandText = "[RF002_PROC003]"
            sqlcomm.Parameters.AddWithValue("@p_cust_code", TbxCUST_CODE.Text.Trim)
            sqlcomm.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)
            sqlcomm.ExecuteNonQuery()

            MsgBox("Recover Data Completed.")

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            sqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Re-enables this form's entry in the main menu when the form closes.
    ''' </summary>
    Private Sub RF002_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavRF002.Enabled = True
    End Sub


    ''' <summary>
    ''' Only ever disables controls, never enables them, so a lock stays until something else
    ''' re-enables the control. "*" in a column grants the right. If no row matches the level
    ''' or the query fails, everything is locked.
    ''' </summary>
    Public Sub CheckLevel()

        ' Reads the row for the current login level from CS_USER_LEVEL and applies its READ, ADD,
        ' EDIT and DELETE columns.
        Dim sqlselect As SqlCommand
        Dim LvCheck As String
        Dim datareader As SqlDataReader

        sqlselect = sqlconn.CreateCommand

        LvCheck = "SELECT * FROM [LORROZA_FACTORY].[dbo].[CS_USER_LEVEL] WHERE [LEVEL] = @level "
        sqlselect.CommandText = LvCheck
        ' Appending "" turns a Nothing level into an empty string, so the parameter always carries
        ' a value and an unset level simply matches no row.
        sqlselect.Parameters.AddWithValue("@level", LoginLevel & "")

        Try

            sqlconn.Open()
            datareader = sqlselect.ExecuteReader
            ' Only the first row for the level is used.
            If datareader.Read Then
                If datareader.Item("READ").ToString <> "*" Then
                    TbxCUST_CODE.Enabled = False
                End If
                ' ADD and EDIT both govern the single Save button, so lacking either right
                ' disables Save in both ADD and UPDATE modes.
                If datareader.Item("ADD").ToString <> "*" Then
                    BtnSave.Enabled = False
                End If
                If datareader.Item("EDIT").ToString <> "*" Then
                    BtnSave.Enabled = False
                End If
                If datareader.Item("DELETE").ToString <> "*" Then
                    ChkCancelled.Enabled = False
                    BtnDelete.Enabled = False
                End If
            Else
                ' No row for this level locks the key box, Save, the cancel box and Delete.
                TbxCUST_CODE.Enabled = False
                BtnSave.Enabled = False
                ChkCancelled.Enabled = False
                BtnDelete.Enabled = False
            End If

        Catch ex As Exception
            ' A failed query locks the same controls as a missing row before showing the error.
            TbxCUST_CODE.Enabled = False
            BtnSave.Enabled = False
            ChkCancelled.Enabled = False
            BtnDelete.Enabled = False
            MessageBox.Show(ex.Message)
        Finally
            ' Closing here leaves sqlconn free for whatever step runs next.
            sqlconn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Prepares the connection, the key box and the delivery list, then resets the form.
    ''' </summary>
    Private Sub RF002_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The connection string must be set first, because every later step opens sqlconn.
        sqlconn.ConnectionString = GetSqlConnString()

        ' Passes the shared connection to the key box together with the key column and table name.
        TbxCUST_CODE.InitControl(sqlconn, "CUST_CODE", "CS_CUSTOMER")

        Try
            Dim sqlAdapt As New SqlDataAdapter
            sqlAdapt.SelectCommand = sqlconn.CreateCommand()
            ' Fills the delivery list from CS_DELIVERY. The list shows the Thai description and
            ' returns DEL_CODE as its value, which LoadDetail and SaveData exchange with the
            ' delivery_type column.
            sqlAdapt.SelectCommand.CommandText = "select DEL_CODE, DEL_DESC_THAI from CS_DELIVERY"
            Dim dataTbl As New DataTable()
            sqlAdapt.Fill(dataTbl)

            CboDeliveryType.DataSource = dataTbl
            CboDeliveryType.DisplayMember = "DEL_DESC_THAI"
            CboDeliveryType.ValueMember = "DEL_CODE"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        ' ClearControl already ends in CheckLevel, so the permission check runs twice on load.
        ClearControl()

        CheckLevel()
    End Sub


    ''' <summary>
    ''' Each key change resets the form; a blank key stops there in ADD mode, and any other key
    ''' reloads the record.
    ''' </summary>
    Private Sub TbxCUST_CODE_KeyChange(ByVal key As String) Handles TbxCUST_CODE.KeyChange
        ClearControl()
        If TbxCUST_CODE.Text.Trim = "" Then Exit Sub

        LoadDetail()
    End Sub

    ''' <summary>
    ''' Leaving the key box repeats the same reset-and-load sequence as a key change.
    ''' </summary>
    Private Sub TbxCUST_CODE_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxCUST_CODE.Leave
        ClearControl()
        If TbxCUST_CODE.Text.Trim = "" Then Exit Sub

        LoadDetail()
    End Sub

    ''' <summary>
    ''' Reloads after saving, so a new record turns into UPDATE mode and the user ID and update time
    ''' show what was stored. The reload also runs when SaveData reported an error.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        If ValidateSave() Then
            SaveData()
            LoadDetail()
        End If
    End Sub

    ''' <summary>
    ''' Resets the form and empties the key, leaving the form ready for a new code.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxCUST_CODE.Text = ""
        TbxCUST_CODE.Focus()
    End Sub

    ''' <summary>
    ''' The button label set by LoadDetail chooses the action: "RE-USE" recovers a cancelled record
    ''' without asking, and anything else asks before deleting. Both paths reset and reload so the
    ''' form shows the record's new state.
    ''' </summary>
    Private Sub BtnDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDelete.Click

        If BtnDelete.Text = "RE-USE" Then
            ReUseData()
            ClearControl()
            LoadDetail()
        Else
            ' Only an explicit Yes runs the delete; No leaves the form unchanged.
            If MessageBox.Show("Do You Want to Delete this Data ?", "Action Confirmation", MessageBoxButtons.YesNo, MessageBoxIcon.Exclamation) = Windows.Forms.DialogResult.Yes Then
                DeleteData()

                ClearControl()
                LoadDetail()
            End If
        End If

    End Sub

    ''' <summary>
    ''' A blank VAT rate becomes "0" when the box loses focus, so a visited empty box is saved as 0,
    ''' not null.
    ''' </summary>
    Private Sub TbxVatRate_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxVatRate.Leave
        If TbxVatRate.Text.Trim = "" Then
            TbxVatRate.Text = 0
        End If
    End Sub

End Class
