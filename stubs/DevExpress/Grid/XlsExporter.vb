' Part of the DevExpress grid stand-in: ExportToXls writes a view's visible columns (captions, then one row per
' grid row, then the footer summaries) to a BIFF .xls workbook through NPOI's HSSF.
Imports System.IO
Imports NPOI.HSSF.UserModel
Imports NPOI.SS.UserModel
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base

Namespace DevExpress.XtraGrid

    Friend Module XlsExporter

        Public Sub Export(view As ColumnView, filePath As String)
            Dim wb As New HSSFWorkbook()
            Dim sheet = wb.CreateSheet("Sheet1")
            Dim cols = view.GetVisibleColumns()
            Dim bold = wb.CreateFont()
            bold.IsBold = True
            Dim headStyle = wb.CreateCellStyle()
            headStyle.SetFont(bold)
            Dim dateStyle = wb.CreateCellStyle()
            dateStyle.DataFormat = wb.CreateDataFormat().GetFormat("dd/MM/yyyy")
            Dim numStyles As New Dictionary(Of String, ICellStyle)

            Dim head = sheet.CreateRow(0)
            For i = 0 To cols.Count - 1
                Dim c = head.CreateCell(i)
                c.SetCellValue(cols(i).GetTextCaption())
                c.CellStyle = headStyle
                sheet.SetColumnWidth(i, Math.Min(255, Math.Max(4, cols(i).Width \ 7)) * 256)
            Next

            For h = 0 To view.RowCount - 1
                Dim row = sheet.CreateRow(h + 1)
                For i = 0 To cols.Count - 1
                    Dim gc = cols(i)
                    Dim v = view.GetRowCellValue(h, gc)
                    Dim cell = row.CreateCell(i)
                    If v Is Nothing OrElse IsDBNull(v) Then Continue For
                    If IsNumber(v) AndAlso Not IsLookup(gc) Then
                        cell.SetCellValue(Convert.ToDouble(v))
                        Dim fmt = ExcelFormat(gc.DisplayFormat.FormatString)
                        If fmt <> "" Then
                            If Not numStyles.ContainsKey(fmt) Then
                                Dim st = wb.CreateCellStyle()
                                st.DataFormat = wb.CreateDataFormat().GetFormat(fmt)
                                numStyles(fmt) = st
                            End If
                            cell.CellStyle = numStyles(fmt)
                        End If
                    ElseIf TypeOf v Is Date AndAlso gc.DisplayFormat.FormatType = DevExpress.Utils.FormatType.None Then
                        cell.SetCellValue(CDate(v))
                        cell.CellStyle = dateStyle
                    Else
                        cell.SetCellValue(view.GetRowCellDisplayText(h, gc))
                    End If
                Next
            Next

            Dim hasFooter = False
            For Each gc In cols
                If gc.SummaryItem.SummaryType <> DevExpress.Data.SummaryItemType.None Then hasFooter = True
            Next
            If hasFooter Then
                Dim foot = sheet.CreateRow(view.RowCount + 1)
                For i = 0 To cols.Count - 1
                    If cols(i).SummaryItem.SummaryType = DevExpress.Data.SummaryItemType.None Then Continue For
                    Dim c = foot.CreateCell(i)
                    c.SetCellValue(cols(i).SummaryText)
                    c.CellStyle = headStyle
                Next
            End If

            Using fs As New FileStream(filePath, FileMode.Create, FileAccess.Write)
                wb.Write(fs)
            End Using
        End Sub

        Private Function IsNumber(v As Object) As Boolean
            Return TypeOf v Is Decimal OrElse TypeOf v Is Double OrElse TypeOf v Is Single OrElse TypeOf v Is Integer OrElse
                   TypeOf v Is Long OrElse TypeOf v Is Short OrElse TypeOf v Is Byte
        End Function

        Private Function IsLookup(gc As GridColumn) As Boolean
            Return gc.ColumnEdit IsNot Nothing AndAlso gc.ColumnEdit.GetType().Name.Contains("LookUp")
        End Function

        ''' <summary>An Excel number format for a .NET one: n2 → #,##0.00, f3 → 0.000, n0 → #,##0.</summary>
        Private Function ExcelFormat(netFormat As String) As String
            Dim f = If(netFormat, "").Trim()
            If f.StartsWith("{0:") AndAlso f.EndsWith("}") Then f = f.Substring(3, f.Length - 4)
            If f = "" Then Return ""
            Dim kind = Char.ToLowerInvariant(f(0))
            Dim digits = 2
            If f.Length > 1 AndAlso Not Integer.TryParse(f.Substring(1), digits) Then Return ""
            Dim dec = If(digits > 0, "." & New String("0"c, digits), "")
            If kind = "n"c Then Return "#,##0" & dec
            If kind = "f"c Then Return "0" & dec
            Return ""
        End Function

    End Module

End Namespace
