Partial Public Class CSINB
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Resets all twelve month boxes and the last-change user and time on screen only. Nothing is
    ''' written to the database.
    ''' </summary>
    Private Sub clearData()
        chkJAN.Checked = False
        chkFEB.Checked = False
        chkMAR.Checked = False
        chkAPR.Checked = False
        chkMAY.Checked = False
        chkJUN.Checked = False
        chkJUL.Checked = False
        chkAUG.Checked = False
        chkSEP.Checked = False
        chkOCT.Checked = False
        chkNOV.Checked = False
        chkDEC.Checked = False

        TbxUpdateUser.Text = ""
        TbxUpdateTime.Text = ""
    End Sub

    Private Sub genYearList()
        ' The list is cleared first so that calling this again rebuilds it instead of appending.
        CbxYEAR.Properties.Items.Clear()
        Dim SQLcmd As SqlClient.SqlCommand
        Dim SQLdr As SqlClient.SqlDataReader
        ' Open sits outside the Try, so a failed connection is not caught here and goes to the
        ' caller.
        sqlconn.Open()
        Try
            SQLcmd = sqlconn.CreateCommand
            ' The alias LOCK_YEAR is the name the reader uses below. Ascending order puts the
            ' earliest stored year at index 0, and the extension step after the query depends on
            ' that.
            SQLcmd.CommandText = "SELECT DISTINCT YEAR LOCK_YEAR FROM CS_PROCESS_LOCK " + _
                                 "ORDER BY YEAR ASC"
            SQLdr = SQLcmd.ExecuteReader()
            While SQLdr.Read
                CbxYEAR.Properties.Items.Add(SQLdr.Item("LOCK_YEAR").ToString)
            End While
            SQLdr.Close()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        'generate the years up to the current year
        If CbxYEAR.Properties.Items.Count > 0 Then
            Dim remainYear As Integer
            Dim firstYear As Integer
            ' The stored year must parse as a number within the Int16 range.
            firstYear = Convert.ToInt16(CbxYEAR.Properties.Items(0).ToString)
            ' The loop below adds firstYear+1 through the current year. For example, with first
            ' year Y and current year Y+3, remainYear is 2, i runs from Y to Y+2, and Y+1, Y+2 and
            ' Y+3 are added unless already listed. When firstYear is the current year or later, remainYear makes the
            ' loop range empty and nothing is added.
            remainYear = DateTime.Today.Year - firstYear - 1
            For i As Integer = firstYear To firstYear + remainYear
                ' These entries are Integers, while the queried entries are strings.
                If Not CbxYEAR.Properties.Items.Contains((i + 1).ToString) Then
                    CbxYEAR.Properties.Items.Add(i + 1)
                End If
            Next
        End If

        'auto select first year
        CbxYEAR.SelectedIndex = 0
    End Sub

End Class
