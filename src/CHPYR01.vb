' Shows one of five check reports, picked by the caller through Frm before the form loads. The
' window is titled with a matching code and the label with RptHead. Five main menu entries are
' enabled again when the form closes.
Imports Microsoft.VisualBasic.DateAndTime
Public Class CHPYR01
    Public Frm As String
    Public RptHead As String


    Private Sub FrmInventReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Frm must be set before the form is shown. A value matching no case gives RptV no report
        ' here and leaves Me.Text unchanged, yet ViewReport still runs.
        Select Case Frm
            Case "rpt_chk_area"
                Dim RptBackUpArea As New rpt_chk_area
                RptV.InitReport(RptBackUpArea)
                Me.Text = "CHPYR01"
            Case "rpt_chk_exist_data"
                Dim RptExist As New rpt_chk_exist_data
                RptV.InitReport(RptExist)
                Me.Text = "CHPYR02"
            Case "rpt_chk_exist_stock"
                Dim RptExct As New rpt_chk_exist_stock
                RptV.InitReport(RptExct)
                Me.Text = "CHPYR03"
            Case "rpt_chk_more_Qty"
                Dim RptMoreQty As New rpt_chk_more_Qty
                RptV.InitReport(RptMoreQty)
                Me.Text = "CHPYR04"
            Case "rpt_chk_more_Wt"
                Dim RptMOreWt As New rpt_chk_more_Wt
                RptV.InitReport(RptMOreWt)
                Me.Text = "CHPYR05"
        End Select
        RptV.ViewReport()

        ' For "rpt_chk_exist_stock" the label reads "(CHPYR03) " followed by RptHead, so RptHead
        ' should be set alongside Frm.
        LabelControl1.Text = "(" & Me.Text & ") " & RptHead

    End Sub

    Private Sub FrmInventReport_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        MainMenu1.NavPHR01.Enabled = True
        MainMenu1.NavPHR02.Enabled = True
        MainMenu1.NavPHR03.Enabled = True
        MainMenu1.NavPHR05.Enabled = True
        MainMenu1.NavPHR07.Enabled = True
    End Sub
End Class
