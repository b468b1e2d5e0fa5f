Imports System.Data.SqlClient

''' <summary>
''' The helpers that CSPM.EventsSaveAndTimes.vb calls: time arithmetic on the H:mm boxes, clearing, validation and the
''' job list. Times are typed as H:mm (hours 0-23); durations are shown the same way.
''' </summary>
Partial Public Class CSPM
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Minutes of an H:mm text. Blank or unreadable text counts as 0. For example "1:30" gives 90.
    ''' </summary>
    Private Function ConvertMinute(ByVal TimeText As String) As Integer
        Dim Parts() As String = TimeText.Trim.Split(":"c)
        If Parts.Length <> 2 OrElse Not IsNumeric(Parts(0)) OrElse Not IsNumeric(Parts(1)) Then Return 0
        Return CInt(Parts(0)) * 60 + CInt(Parts(1))
    End Function

    ''' <summary>
    ''' Minutes as H:mm text, e.g. 90 gives "1:30".
    ''' </summary>
    Private Function MinuteToTime(ByVal Minutes As Integer) As String
        Return (Minutes \ 60).ToString & ":" & (Minutes Mod 60).ToString("00")
    End Function

    ''' <summary>
    ''' Duration from StartTime to FinishTime as H:mm. A finish earlier than the start is on the next
    ''' day, so "23:30" to "0:15" gives "0:45". Blank when either time is blank.
    ''' </summary>
    Private Function calTime(ByVal StartTime As String, ByVal FinishTime As String) As String
        If StartTime.Trim = "" Or FinishTime.Trim = "" Then Return ""
        Dim Minutes As Integer = ConvertMinute(FinishTime) - ConvertMinute(StartTime)
        If Minutes < 0 Then Minutes += 24 * 60
        Return MinuteToTime(Minutes)
    End Function

    ''' <summary>
    ''' The setting total is the sum of the five setting durations.
    ''' </summary>
    Private Sub calSettingTime()
        TbxSettingTime.Text = MinuteToTime(ConvertMinute(TbxSetting1.Text) + ConvertMinute(TbxSetting2.Text) + _
            ConvertMinute(TbxSetting3.Text) + ConvertMinute(TbxSetting4.Text) + ConvertMinute(TbxSetting5.Text))
    End Sub

    ''' <summary>
    ''' The breakdown total is the sum of the nine breakdown durations.
    ''' </summary>
    Private Sub calBreakDownTime()
        TbxBreakDownTime.Text = MinuteToTime(ConvertMinute(TbxBreakDown1.Text) + ConvertMinute(TbxBreakDown2.Text) + _
            ConvertMinute(TbxBreakDown3.Text) + ConvertMinute(TbxBreakDown4.Text) + ConvertMinute(TbxBreakDown5.Text) + _
            ConvertMinute(TbxBreakDown6.Text) + ConvertMinute(TbxBreakDown7.Text) + ConvertMinute(TbxBreakDown8.Text) + _
            ConvertMinute(TbxBreakDown9.Text))
    End Sub

    ''' <summary>
    ''' The actual time of the job is setting + cutting (running) + breakdown + packing.
    ''' </summary>
    Private Sub calActualTime()
        TbxActualTime.Text = MinuteToTime(ConvertMinute(TbxSettingTime.Text) + ConvertMinute(TbxRunningTime.Text) + _
            ConvertMinute(TbxBreakDownTime.Text) + ConvertMinute(TbxPackingTime.Text))
    End Sub

    ''' <summary>
    ''' Clears every field below the order sheet and job number. The callers clear those two.
    ''' </summary>
    Private Sub ClearControl()
        For Each Tbx As DevExpress.XtraEditors.TextEdit In New DevExpress.XtraEditors.TextEdit() { _
                TbxCustCode, TbxCustName, TbxAlloy, TbxCoilNo, TbxWeight, TbxSize, TbxMaker, TbxMatWT, _
                TbxDefectWeight, tbxScrapWeight, TbxCoilWt, TbxTotalWeight, TbxTargetTime, TbxUser, TbxSlitDate, _
                TbxActualTime, TbxSettingTime, TbxRunningTime, TbxBreakDownTime, TbxPackingTime, TbxOther, _
                TbxSetting1, TbxSetting2, TbxSetting3, TbxSetting4, TbxSetting5, _
                TbxSS1, TbxSS2, TbxSS3, TbxSS4, TbxSS5, TbxSF1, TbxSF2, TbxSF3, TbxSF4, TbxSF5, _
                TbxBreakDown1, TbxBreakDown2, TbxBreakDown3, TbxBreakDown4, TbxBreakDown5, _
                TbxBreakDown6, TbxBreakDown7, TbxBreakDown8, TbxBreakDown9, _
                TbxBS1, TbxBS2, TbxBS3, TbxBS4, TbxBS5, TbxBS6, TbxBS7, TbxBS8, TbxBS9, _
                TbxBF1, TbxBF2, TbxBF3, TbxBF4, TbxBF5, TbxBF6, TbxBF7, TbxBF8, TbxBF9, _
                TbxRS1, TbxRF1, TbxPS1, TbxPF1}
            Tbx.Text = ""
        Next
        TbxRemark.Text = ""
        CboCutMachine.Text = ""
        CbbShift.Text = ""
        CbbType.Text = ""
        wt = 0
        twt = 0
        DataTable_Packing.Clear()
    End Sub

    ''' <summary>
    ''' Save needs the order sheet, the job and the machine.
    ''' </summary>
    Private Function RowValidated() As Boolean
        If TbxOrderSheetNo.Text.Trim = "" Then
            MsgBox("Please Fill [Order Sheet No.] before Save.")
            TbxOrderSheetNo.Focus()
            Return False
        ElseIf CboJobNo.Text.Trim = "" Then
            MsgBox("Please Fill [Job No.] before Save.")
            CboJobNo.Focus()
            Return False
        ElseIf CboCutMachine.Text.Trim = "" Then
            MsgBox("Please Fill [Machine] before Save.")
            CboCutMachine.Focus()
            Return False
        End If
        Return True
    End Function

    ''' <summary>
    ''' Fills the job list with the uncancelled jobs of the order sheet, from whichever of the two
    ''' databases holds it (the sheet check in TbxOrderSheetNo_Leave looks in both).
    ''' </summary>
    Private Sub GenJobNoList(ByVal OrderSheetNo As String)
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            ' Convert(int, JOB_NO) sorts job 2 before job 10, as the siblings' lists do.
            cmd.CommandText = "select JOB_NO from (select JOB_NO from lorroza_factory.dbo.CS_ORDER_SHEET where CANCEL_FLAG is null and ORDER_SHEET_NO = @ORDER_SHEET_NO " & _
                " union select JOB_NO from lorroza_factory_boi.dbo.CS_ORDER_SHEET where CANCEL_FLAG is null and ORDER_SHEET_NO = @ORDER_SHEET_NO) J " & _
                " order by Convert(int,JOB_NO)"
            cmd.Parameters.AddWithValue("@ORDER_SHEET_NO", OrderSheetNo)
            Dim rd As SqlDataReader = cmd.ExecuteReader
            CboJobNo.Properties.Items.Clear()
            While rd.Read
                CboJobNo.Properties.Items.Add(rd("JOB_NO").ToString)
            End While
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

End Class
