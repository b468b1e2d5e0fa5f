' Stand-in for Crystal Reports (CrystalDecisions.Windows.Forms.CrystalReportViewer): shows one page
' with the report name, each parameter and its value, and the server and database the report's
' tables log on to. Its toolbar prints that page or exports it as a text file.
Imports System.Drawing
Imports System.Windows.Forms
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared

Namespace CrystalDecisions.Windows.Forms

    Public Class CrystalReportViewer
        Inherits System.Windows.Forms.Control

        Private _source As Object
        Private _params As ParameterFields
        Private _zoom As Integer = 100
        Private ReadOnly _bar As New ToolStrip
        Private ReadOnly _print As New ToolStripButton("Print")
        Private ReadOnly _export As New ToolStripButton("Export")

        Public Sub New()
            _bar.Items.AddRange(New ToolStripItem() {_print, _export})
            Controls.Add(_bar)
            AddHandler _print.Click, AddressOf PrintPage
            AddHandler _export.Click, AddressOf ExportPage
            BackColor = SystemColors.ControlDark
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        ''' <summary>
        ''' These properties are only stored and nothing here reads them. The library's viewer uses
        ''' them to show the group tree and refresh button and to filter records.
        ''' </summary>
        Public Property ActiveViewIndex As Integer
        Public Property BorderStyle As BorderStyle
        Public Property DisplayGroupTree As Boolean
        Public Property SelectionFormula As String = ""
        Public Property ViewTimeSelectionFormula As String = ""
        Public Property ShowRefreshButton As Boolean = True
        Public Property ShowGroupTreeButton As Boolean = True

        Public Property ShowPrintButton As Boolean
            Get
                Return _print.Available
            End Get
            Set(ByVal value As Boolean)
                _print.Available = value
            End Set
        End Property

        Public Property ShowExportButton As Boolean
            Get
                Return _export.Available
            End Get
            Set(ByVal value As Boolean)
                _export.Available = value
            End Set
        End Property

        Public Property ParameterFieldInfo As ParameterFields
            Get
                Return _params
            End Get
            Set(ByVal value As ParameterFields)
                _params = value
                Render()
            End Set
        End Property

        Public Property ReportSource As Object
            Get
                Return _source
            End Get
            Set(ByVal value As Object)
                _source = value
                Render()
            End Set
        End Property

        Public Sub Zoom(ByVal percent As Integer)
            ' Any positive value is taken as a percent here, so 1 and 2 draw a tiny page. The
            ' library's viewer reads 1 as page width and 2 as whole page. Zero or a negative value
            ' keeps the previous zoom.
            If percent > 0 Then _zoom = percent
            Invalidate()
        End Sub

        ' The page text is the control's Text.
        Private Sub Render()
            Dim rpt As ReportDocument = TryCast(_source, ReportDocument)
            If rpt Is Nothing Then
                Text = ""
            Else
                rpt.ApplyParameters(_params)
                Dim sb As New System.Text.StringBuilder
                sb.AppendLine(rpt.ReportName())
                sb.AppendLine()
                For Each p As ParameterField In rpt.DataDefinition.ParameterFields
                    Dim vals As New List(Of String)
                    For Each v As ParameterValue In p.CurrentValues
                        Dim d As ParameterDiscreteValue = TryCast(v, ParameterDiscreteValue)
                        If d IsNot Nothing Then vals.Add(Convert.ToString(d.Value))
                    Next
                    sb.AppendLine(p.ParameterFieldName & " = " & String.Join(", ", vals))
                Next
                sb.AppendLine()
                For Each t As Table In rpt.Database.Tables
                    Dim ci As ConnectionInfo = t.LogOnInfo.ConnectionInfo
                    sb.AppendLine("Table " & t.Name & " (" & t.Location & ")")
                    sb.AppendLine("Server: " & ci.ServerName)
                    sb.AppendLine("Database: " & ci.DatabaseName)
                    sb.AppendLine("User: " & ci.UserID)
                Next
                Text = sb.ToString()
            End If
            Invalidate()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Text = "" Then Exit Sub
            Dim page As New Rectangle(20, _bar.Height + 20, CInt(595 * _zoom / 100), CInt(842 * _zoom / 100))
            e.Graphics.FillRectangle(Brushes.White, page)
            e.Graphics.DrawRectangle(Pens.Black, page)
            Using f As New Font(FontFamily.GenericSansSerif, 10.0F * _zoom / 100)
                page.Inflate(-20, -20)
                e.Graphics.DrawString(Text, f, Brushes.Black, page)
            End Using
        End Sub

        Private Sub PrintPage(ByVal sender As Object, ByVal e As EventArgs)
            Using doc As New System.Drawing.Printing.PrintDocument, dlg As New PrintDialog
                dlg.Document = doc
                AddHandler doc.PrintPage, Sub(s, pe) pe.Graphics.DrawString(Text, Font, Brushes.Black, pe.MarginBounds)
                If dlg.ShowDialog() = DialogResult.OK Then doc.Print()
            End Using
        End Sub

        Private Sub ExportPage(ByVal sender As Object, ByVal e As EventArgs)
            Using dlg As New SaveFileDialog
                dlg.Filter = "Text files (*.txt)|*.txt"
                If dlg.ShowDialog() = DialogResult.OK Then System.IO.File.WriteAllText(dlg.FileName, Text)
            End Using
        End Sub
    End Class

End Namespace
