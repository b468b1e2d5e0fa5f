' Shows one of four stock-check lists in a single grid, chosen by a radio group, and prints that
' grid with a titled header. Load gives the shared connection its connection string and then calls
' ViewGrid. The refresh button, a change of radio selection and each timer tick call ViewGrid
' again. ViewGrid runs one list routine, which fills its own DataTable from a stored procedure,
' rebuilds the grid's columns from that table, and then sets captions, widths and cell colours by
' column name. The auto-refresh check box and the spin edit together set the timer's period in
' seconds.
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.SqlClient
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraPrintingLinks
Imports DevExpress.XtraGrid.Views.Base
Imports System.ComponentModel

Public Class CSCHSTK2
    ''' <summary>
    ''' Shared by all four list routines, each of which builds its command from it. It gets a
    ''' connection string only in Load. Fill opens and closes it as needed, so it stays closed
    ''' between refreshes.
    ''' </summary>
    Private sqlconn As New SqlConnection

#Region "List"
    ''' <summary>
    ''' Lists every stock-check row into DataTable1. The columns are formatted by name, so a name
    ''' the procedure does not return stops the formatting at that line, and the Catch shows the
    ''' error instead.
    ''' </summary>
    Private Sub ListMode0()
        Try
            Dim adapter As New SqlDataAdapter
            adapter.SelectCommand = sqlconn.CreateCommand
            adapter.SelectCommand.CommandType = CommandType.StoredProcedure
            adapter.SelectCommand.CommandText = "[CHECK_STOCK_LISTALL]"
            ' Clearing first keeps rows from the previous refresh from piling up, because Fill
            ' adds to whatever the table already holds.
            DataTable1.Clear()
            adapter.Fill(DataTable1)

            ' The one grid is reused by all four modes, and each mode has different columns.
            ' Columns are dropped and rebuilt from this table so that no column from the
            ' previously shown mode is left behind.
            GridView1.Columns.Clear()
            GridView1.PopulateColumns(DataTable1)
            GridControl1.DataSource = DataTable1

            GridView1.Columns("MAT_NO_PACK_NO").Caption = "MC/FG No."
            GridView1.Columns("REMAIN_QTY").Caption = "Remain Qty"
            GridView1.Columns("REMAIN_WT").Caption = "Remain Wt"
            GridView1.Columns("CHECK_STOCK_MAT_NO").Caption = "check Stock MC/FG No."
            GridView1.Columns("QTY").Caption = "Qty"
            GridView1.Columns("WT").Caption = "Wt"
            GridView1.Columns("ST_AREA").Caption = "ST Area"

            ' TYPE gets a width but no caption, so it keeps the caption that PopulateColumns
            ' generated.
            GridView1.Columns("TYPE").Width = 40
            GridView1.Columns("MAT_NO_PACK_NO").Width = 190
            GridView1.Columns("REMAIN_QTY").Width = 70
            GridView1.Columns("REMAIN_WT").Width = 70
            GridView1.Columns("CHECK_STOCK_MAT_NO").Width = 190
            GridView1.Columns("QTY").Width = 60
            GridView1.Columns("WT").Width = 60
            GridView1.Columns("ST_AREA").Width = 60

            ' MintCream marks the remaining-stock side of each row and Linen the checked side, so
            ' the two sides can be told apart when reading across.
            GridView1.Columns("MAT_NO_PACK_NO").AppearanceCell.BackColor = Color.MintCream
            GridView1.Columns("REMAIN_QTY").AppearanceCell.BackColor = Color.MintCream
            GridView1.Columns("REMAIN_WT").AppearanceCell.BackColor = Color.MintCream

            GridView1.Columns("CHECK_STOCK_MAT_NO").AppearanceCell.BackColor = Color.Linen
            GridView1.Columns("QTY").AppearanceCell.BackColor = Color.Linen
            GridView1.Columns("WT").AppearanceCell.BackColor = Color.Linen
            GridView1.Columns("ST_AREA").AppearanceCell.BackColor = Color.Linen

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills DataTable2 and shows it with one colour for all columns, since this list has no
    ''' remaining-stock side. Columns with no caption set still show captions equal to their names.
    ''' </summary>
    Private Sub ListMode1()
        Try
            Dim adapter As New SqlDataAdapter
            adapter.SelectCommand = sqlconn.CreateCommand
            adapter.SelectCommand.CommandType = CommandType.StoredProcedure
            adapter.SelectCommand.CommandText = "[CHECK_STOCK_LIST_MCFG_HANG_IN_STOCK_EDIT]"
            DataTable2.Clear()
            adapter.Fill(DataTable2)

            GridView1.Columns.Clear()
            GridView1.PopulateColumns(DataTable2)
            GridControl1.DataSource = DataTable2

            GridView1.Columns("MAT_NO").Caption = "check Stock MC/FG No."
            GridView1.Columns("TYPE").Caption = "TYPE"
            GridView1.Columns("INVOICE_NO").Caption = "INVOICE_NO"
            GridView1.Columns("IN_DATE").Caption = "IN_DATE"
            GridView1.Columns("MAT_CODE").Caption = "MAT_CODE"
            GridView1.Columns("SIZE").Caption = "SIZE"
            GridView1.Columns("IN_NO").Caption = "IN_NO"
            GridView1.Columns("QTY").Caption = "Qty"
            GridView1.Columns("WT").Caption = "Wt"
            GridView1.Columns("ST_AREA").Caption = "ST Area"

            GridView1.Columns("TYPE").Width = 60
            GridView1.Columns("MAT_NO").Width = 150
            GridView1.Columns("INVOICE_NO").Width = 150

            GridView1.Columns("MAT_NO").AppearanceCell.BackColor = Color.Linen
            GridView1.Columns("TYPE").AppearanceCell.BackColor = Color.Linen
            GridView1.Columns("INVOICE_NO").AppearanceCell.BackColor = Color.Linen
            GridView1.Columns("IN_DATE").AppearanceCell.BackColor = Color.Linen
            GridView1.Columns("MAT_CODE").AppearanceCell.BackColor = Color.Linen
            GridView1.Columns("SIZE").AppearanceCell.BackColor = Color.Linen
            GridView1.Columns("IN_NO").AppearanceCell.BackColor = Color.Linen
            GridView1.Columns("QTY").AppearanceCell.BackColor = Color.Linen
            GridView1.Columns("WT").AppearanceCell.BackColor = Color.Linen
            GridView1.Columns("ST_AREA").AppearanceCell.BackColor = Color.Linen

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fills DataTable3, shading only the remaining-stock columns. It does not set captions for
    ''' TYPE, nor for any other column the procedure returns beyond those named here.
    ''' </summary>
    Private Sub ListMode2()
        Try
            Dim adapter As New SqlDataAdapter
            adapter.SelectCommand = sqlconn.CreateCommand
            adapter.SelectCommand.CommandType = CommandType.StoredProcedure
            adapter.SelectCommand.CommandText = "[CHECK_STOCK_LIST_MCFG_LOST]"
            DataTable3.Clear()
            adapter.Fill(DataTable3)

            GridView1.Columns.Clear()
            GridView1.PopulateColumns(DataTable3)
            GridControl1.DataSource = DataTable3

            GridView1.Columns("MAT_NO_PACK_NO").Caption = "MC/FG No."
            GridView1.Columns("REMAIN_QTY").Caption = "Remain Qty"
            GridView1.Columns("REMAIN_WT").Caption = "Remain Wt"
            GridView1.Columns("CONTRACT_NO").Caption = "CONTRACT NO."
            GridView1.Columns("IN_DATE").Caption = "IN_DATE"
            GridView1.Columns("MAT_CODE").Caption = "MAT_CODE"
            GridView1.Columns("SIZE").Caption = "SIZE"
            GridView1.Columns("IN_NO").Caption = "IN_NO"

            GridView1.Columns("TYPE").Width = 60
            GridView1.Columns("MAT_NO_PACK_NO").Width = 150
            GridView1.Columns("CONTRACT_NO").Width = 150


            GridView1.Columns("MAT_NO_PACK_NO").AppearanceCell.BackColor = Color.MintCream
            GridView1.Columns("REMAIN_QTY").AppearanceCell.BackColor = Color.MintCream
            GridView1.Columns("REMAIN_WT").AppearanceCell.BackColor = Color.MintCream

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub


    ''' <summary>
    ''' Uses the same captions, widths and colours as ListMode0, but with DataTable4 and a different
    ''' procedure. A layout change made to one of the two likely needs the same change in the other.
    ''' </summary>
    Private Sub ListMode3()
        Try
            Dim adapter As New SqlDataAdapter
            adapter.SelectCommand = sqlconn.CreateCommand
            adapter.SelectCommand.CommandType = CommandType.StoredProcedure
            adapter.SelectCommand.CommandText = "[CHECK_STOCK_LIST_MISSMATCH_QTY_WT]"
            DataTable4.Clear()
            adapter.Fill(DataTable4)

            GridView1.Columns.Clear()
            GridView1.PopulateColumns(DataTable4)
            GridControl1.DataSource = DataTable4

            GridView1.Columns("MAT_NO_PACK_NO").Caption = "MC/FG No."
            GridView1.Columns("REMAIN_QTY").Caption = "Remain Qty"
            GridView1.Columns("REMAIN_WT").Caption = "Remain Wt"
            GridView1.Columns("CHECK_STOCK_MAT_NO").Caption = "check Stock MC/FG No."
            GridView1.Columns("QTY").Caption = "Qty"
            GridView1.Columns("WT").Caption = "Wt"
            GridView1.Columns("ST_AREA").Caption = "ST Area"

            GridView1.Columns("TYPE").Width = 40
            GridView1.Columns("MAT_NO_PACK_NO").Width = 190
            GridView1.Columns("REMAIN_QTY").Width = 70
            GridView1.Columns("REMAIN_WT").Width = 70
            GridView1.Columns("CHECK_STOCK_MAT_NO").Width = 190
            GridView1.Columns("QTY").Width = 60
            GridView1.Columns("WT").Width = 60
            GridView1.Columns("ST_AREA").Width = 60

            GridView1.Columns("MAT_NO_PACK_NO").AppearanceCell.BackColor = Color.MintCream
            GridView1.Columns("REMAIN_QTY").AppearanceCell.BackColor = Color.MintCream
            GridView1.Columns("REMAIN_WT").AppearanceCell.BackColor = Color.MintCream

            GridView1.Columns("CHECK_STOCK_MAT_NO").AppearanceCell.BackColor = Color.Linen
            GridView1.Columns("QTY").AppearanceCell.BackColor = Color.Linen
            GridView1.Columns("WT").AppearanceCell.BackColor = Color.Linen
            GridView1.Columns("ST_AREA").AppearanceCell.BackColor = Color.Linen

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region
    ''' <summary>
    ''' Maps radio index 0 to 3 onto the four list routines. Any other index, such as -1 with
    ''' nothing selected, runs nothing and leaves the grid as it was.
    ''' </summary>
    Private Sub ViewGrid()
        If RdoMode.SelectedIndex = 0 Then
            ListMode0()
        ElseIf RdoMode.SelectedIndex = 1 Then
            ListMode1()
        ElseIf RdoMode.SelectedIndex = 2 Then
            ListMode2()
        ElseIf RdoMode.SelectedIndex = 3 Then
            ListMode3()
        End If
    End Sub

    Private Sub CSCHSTK2_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu1.NavCSCHSTK2.Enabled = True
    End Sub

    Private Sub CSCHSTK2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection string must be in place before the first ViewGrid, because every list
        ' routine fills through this connection.
        sqlconn.ConnectionString = CStr(GetSqlConnString())
        ViewGrid()
    End Sub

    Private Sub BtnRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRefresh.Click
        ViewGrid()
    End Sub

    Private Sub RdoMode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RdoMode.SelectedIndexChanged
        ViewGrid()
    End Sub

    Private Sub BtnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrint.Click
        ' A new printing system and link are made on each click, so every preview reflects the
        ' grid's rows and columns as they are at that moment.
        Dim PrintingSystem1 As New DevExpress.XtraPrinting.PrintingSystem
        Dim link1 As New PrintableComponentLink(PrintingSystem1)

        link1.Component = GridControl1
        ' The header handler is attached before CreateDocument, because the marginal header is
        ' drawn while the document is being built.
        AddHandler link1.CreateMarginalHeaderArea, AddressOf Me.Link_CreateMarginalHeaderArea
        link1.Margins.Left = 50
        link1.Margins.Right = 50
        link1.Margins.Bottom = 50

        link1.CreateDocument()
        link1.ShowPreview()
    End Sub

    Public Sub Link_CreateMarginalHeaderArea(ByVal sender As Object, ByVal e As CreateAreaEventArgs)
        Dim xBrick As BrickGraphics = e.Graph
        ' The title is the description of the selected radio item, so the printout is labelled
        ' with whichever list mode the grid is showing.
        Dim xstr As String = RdoMode.Properties.Items(RdoMode.SelectedIndex).Description
        Dim xfColor As Color = Color.Black
        Dim xTextBrick1 As TextBrick

        ' The title is centred across a 700-wide by 60-high box at the top-left of the header.
        xTextBrick1 = xBrick.DrawString(xstr, xfColor, New RectangleF(0, 0, 700, 60), BorderSide.None)
        xTextBrick1.HorzAlignment = DevExpress.Utils.HorzAlignment.Center
        xTextBrick1.Font = New Font("Tahoma", 18.0F, FontStyle.Bold)

        'Draw 1 TextBrick
        Dim xTextBrick2 As TextBrick
        ' The date sits at x 600, inside the lower part of the title box, at y 40 to 60. It is
        ' left-aligned there, after "Date:".
        xTextBrick2 = xBrick.DrawString("Date:" & THDateNow(), Color.Black, New RectangleF(600, 40, 700, 20), BorderSide.None)
        xTextBrick2.HorzAlignment = DevExpress.Utils.HorzAlignment.Default
        xTextBrick2.Font = New Font("Tahoma", 10.0F, FontStyle.Bold)
        'Draw 1 PageNumber
        Dim xPageNumberBrick As PageInfoBrick
        ' The page number and total page count are drawn just below the date, at y 54, and are
        ' aligned to the far edge. AutoWidth lets the brick size itself to the text.
        xPageNumberBrick = xBrick.DrawPageInfo(PageInfo.NumberOfTotal, "", Color.Black, New RectangleF(600, 54, 700, 20), BorderSide.None)
        xPageNumberBrick.Alignment = BrickAlignment.Far
        xPageNumberBrick.Font = New Font("Tahoma", 10.0F, FontStyle.Bold)
        xPageNumberBrick.AutoWidth = True
    End Sub

    ''' <summary>
    ''' Each tick reloads whichever mode is selected, so the grid is rebuilt and its current row
    ''' position may reset.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ViewGrid()
    End Sub

    Private Sub CbxAutoRefresh_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CbxAutoRefresh.CheckedChanged
        If CbxAutoRefresh.Checked Then
            ' The spin value is in seconds and Interval is in milliseconds. For example, 30
            ' becomes 30000, and 2.5 becomes 2500. The interval is re-read every time auto-refresh
            ' is switched on.
            Timer1.Interval = CInt(SpnRefreshSec.Value * 1000)
            Timer1.Enabled = True
        Else
            ' Turning auto-refresh off only stops the timer. The grid keeps its last loaded data
            ' until the next manual refresh or mode change.
            Timer1.Enabled = False
        End If
    End Sub

    Private Sub SpnRefreshSec_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpnRefreshSec.EditValueChanged
        ' The interval is updated even while the timer is stopped, so a later switch-on starts
        ' with the current value. While the timer is running, the new period applies from this
        ' change.
        Timer1.Interval = CInt(SpnRefreshSec.Value * 1000)
    End Sub

End Class
