Imports System.Data.SqlClient
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks

''' <summary>
''' The D/O master sheet: every delivery note of a period (optionally of one customer) on one sheet,
''' with its customer, delivery place, item count and total quantity and weight, printed from the
''' grid as CSCHSTK2 prints.
''' </summary>
Public Class CSP30

    ''' <summary>
    ''' Closing the form sets MainMenu1's NavCSP30 entry back to enabled.
    ''' </summary>
    Private Sub CSP30_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavCSP30.Enabled = True
    End Sub

    ''' <summary>
    ''' Both dates default to THDateNow, so View can run at once for a single day.
    ''' </summary>
    Private Sub CSP30_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        sqlconn.ConnectionString = GetSqlConnString()
        TbxFromDate.Text = THDateNow()
        TbxToDate.Text = THDateNow()
    End Sub

    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click
        ' If either date is blank, focus goes to the from-date box.
        If TbxFromDate.Text.Trim = "" Or TbxToDate.Text.Trim = "" Then
            MessageBox.Show("PLEASE INPUT FROM DATE AND TO DATE", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TbxFromDate.Focus()
            Exit Sub
        End If
        Try
            Dim da As New SqlDataAdapter
            ' In the query below, the LEFT JOINs keep notes that have no customer row or no live
            ' items. Such a note shows a blank name, ITEMS 0 (COUNT skips nulls) and null quantity
            ' and weight. Item cancellation is tested in the ON clause rather than WHERE, so a
            ' note whose items are all cancelled is still listed. DO_DATE is returned as
            ' dd/mm/yyyy text, but ORDER BY uses the column D.DO_DATE, so rows sort by the real
            ' date.
            da.SelectCommand = sqlconn.CreateCommand
            ' A blank customer lists every customer. Cancelled notes and items are left out.
            da.SelectCommand.CommandText = " SELECT D.DO_NO, CONVERT(VARCHAR(10), D.DO_DATE, 103) DO_DATE, D.CUST_CODE, C.CUST_NAME " & _
                " , D.DELI_PLACE_CODE, D.CUST_PO_NO, COUNT(I.ITEM) ITEMS, SUM(I.DO_QTY) DO_QTY, SUM(I.DO_WT) DO_WT " & _
                " FROM CS_DO D LEFT JOIN CS_CUSTOMER C ON D.CUST_CODE = C.CUST_CODE " & _
                " LEFT JOIN CS_DO_ITEM I ON I.DO_NO = D.DO_NO AND I.CANCEL_FLAG IS NULL " & _
                " WHERE D.CANCEL_FLAG IS NULL AND D.DO_DATE >= @BDATE AND D.DO_DATE < DATEADD(day, 1, @EDATE) " & _
                " AND (D.CUST_CODE = @CUST_CODE OR @CUST_CODE = '') " & _
                " GROUP BY D.DO_NO, D.DO_DATE, D.CUST_CODE, C.CUST_NAME, D.DELI_PLACE_CODE, D.CUST_PO_NO " & _
                " ORDER BY D.DO_DATE, D.DO_NO "
            da.SelectCommand.Parameters.AddWithValue("@BDATE", ThDate2DBDate(TbxFromDate.Text.Trim))
            da.SelectCommand.Parameters.AddWithValue("@EDATE", ThDate2DBDate(TbxToDate.Text.Trim))
            ' A blank customer box sends an empty string, which satisfies the OR test in the
            ' query.
            da.SelectCommand.Parameters.AddWithValue("@CUST_CODE", TbxCustCode.Text.Trim)
            ' Clearing before Fill stops rows from an earlier View piling up. The caption lines
            ' depend on the SQL aliases.
            DataTable1.Clear()
            da.Fill(DataTable1)
            GridView1.Columns.Clear()
            GridView1.PopulateColumns(DataTable1)
            GridControl1.DataSource = DataTable1
            GridView1.Columns("DO_NO").Caption = "D/O No."
            GridView1.Columns("DO_DATE").Caption = "D/O Date"
            GridView1.Columns("CUST_CODE").Caption = "Customer"
            GridView1.Columns("CUST_NAME").Caption = "Customer Name"
            GridView1.Columns("DELI_PLACE_CODE").Caption = "Delivery Place"
            GridView1.Columns("CUST_PO_NO").Caption = "Cust P/O"
            GridView1.Columns("ITEMS").Caption = "Items"
            GridView1.Columns("DO_QTY").Caption = "Qty"
            GridView1.Columns("DO_WT").Caption = "Wt"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Each click builds a new printing system and link around the grid. Left, right and bottom
    ''' margins are set and the top margin is left at its default. The preview is the only output
    ''' here.
    ''' </summary>
    Private Sub BtnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrint.Click
        Dim PrintingSystem1 As New DevExpress.XtraPrinting.PrintingSystem
        Dim link1 As New PrintableComponentLink(PrintingSystem1)
        link1.Component = GridControl1
        link1.Margins.Left = 50
        link1.Margins.Right = 50
        link1.Margins.Bottom = 50
        link1.CreateDocument()
        link1.ShowPreview()
    End Sub
End Class
