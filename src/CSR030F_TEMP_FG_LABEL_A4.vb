Imports System
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports DevExpress.XtraReports.UI


Public Class CSR030F_TEMP_FG_LABEL_A4

    Private Sub Detail_BeforePrint(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        If Configuration.CF_ACC_BRANCH_CODE = "CSNBOI" Then
            Me.LblBOI.Visible = True
        Else
            Me.LblBOI.Visible = False
        End If

        ' With no rows, SUB CON keeps its designed visibility; otherwise the current row's CONSIGN_FLAG
        ' decides it for the label being printed.
        If (Me.DataTable1.Rows.Count > 0) Then
            If Convert.ToString(Me.GetCurrentColumnValue("CONSIGN_FLAG")).Trim = "*" Then
                Me.LblSubcon.Visible = True
            Else
                Me.LblSubcon.Visible = False
            End If
        End If

    End Sub
End Class
