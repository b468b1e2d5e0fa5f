' Checks that DataTable5 has at least one row before an inspection sheet is saved; if it is empty,
' it warns the user and returns False.
Imports System.Data.SqlClient
Imports Microsoft.VisualBasic
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Drawing.Printing
Imports System.EventArgs
Imports System.Object
Partial Public Class CSCTR_UNP2
    Inherits System.Windows.Forms.Form

    Private Function ValidatedSaveInspectionSheet() As Boolean

        ' Only the row count is checked, so any non-empty table passes whatever its rows contain.
        If (DataTable5.Rows.Count = 0) Then
            MsgBox("There are no Inspection For This Job. Unable to Save Inspection.")
            Return False
        End If
        Return True

    End Function


End Class
