' Part of the stand-in for DevExpress.XtraGrid (GridView.ExportToXls / GridControl.ExportToXls):
' writes a view's shown columns (captions) and rows to an Excel 97-2003 .xls file with NPOI.
Imports NPOI.HSSF.UserModel
Imports NPOI.SS.UserModel
Imports DevExpress.Data
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid

Namespace DevExpress.XtraGrid

    ''' <summary>
    ''' Writes a grid view to an .xls workbook with NPOI. The workbook has one sheet with a bold
    ''' caption row, then one row per row handle. A bold totals row follows when the footer is shown
    ''' and some column has a summary. Numbers from plain text columns stay numeric, and each Excel
    ''' format converted from the column's .NET format gets one shared cell style. Every other value
    ''' is written as its display text.
    ''' </summary>
    Friend Module XlsExport

        ''' <summary>One sheet: a bold caption row, one row per grid row (numbers as numbers, other
        ''' values as the cell's display text), and a totals row when a column has a summary.</summary>
        Public Sub Write(ByVal filePath As String, ByVal view As GridView)
            Dim cols = view.VisibleColumns()
            Dim wb As New HSSFWorkbook()
            Dim sh = wb.CreateSheet("Sheet1")
            Dim bold = wb.CreateFont()
            bold.IsBold = True
            Dim headStyle = wb.CreateCellStyle()
            headStyle.SetFont(bold)
            Dim numStyles As New Dictionary(Of String, ICellStyle)
            Dim fmt = wb.CreateDataFormat()
            Dim head = sh.CreateRow(0)
            For i = 0 To cols.Count - 1
                Dim cell = head.CreateCell(i)
                cell.SetCellValue(cols(i).ToString())
                cell.CellStyle = headStyle
                sh.SetColumnWidth(i, Math.Min(60, Math.Max(10, cols(i).ToString().Length + 2)) * 256)
            Next
            Dim r = 1
            For Each h In view.AllRowHandles()
                Dim row = sh.CreateRow(r)
                For i = 0 To cols.Count - 1
                    Dim c = cols(i)
                    Dim v = view.GetRowCellValue(h, c)
                    Dim cell = row.CreateCell(i)
                    Dim plainEdit = c.ColumnEdit Is Nothing OrElse TypeOf c.ColumnEdit Is DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
                    If plainEdit AndAlso v IsNot Nothing AndAlso Not TypeOf v Is DBNull AndAlso GridView.IsNumericType(v.GetType()) Then
                        cell.SetCellValue(Convert.ToDouble(v))
                        Dim f = ExcelFormat(If(c.DisplayFormat.IsEmpty AndAlso c.ColumnEdit IsNot Nothing, c.ColumnEdit.DisplayFormat, c.DisplayFormat))
                        If f <> "" Then
                            If Not numStyles.ContainsKey(f) Then
                                numStyles(f) = wb.CreateCellStyle()
                                numStyles(f).DataFormat = fmt.GetFormat(f)
                            End If
                            cell.CellStyle = numStyles(f)
                        End If
                    Else
                        cell.SetCellValue(view.GetRowCellDisplayText(h, c))
                    End If
                Next
                r += 1
            Next
            If view.OptionsView.ShowFooter AndAlso cols.Any(Function(c) c.SummaryItem.SummaryType <> SummaryItemType.None) Then
                Dim foot = sh.CreateRow(r)
                For i = 0 To cols.Count - 1
                    If cols(i).SummaryItem.SummaryType = SummaryItemType.None Then Continue For
                    Dim cell = foot.CreateCell(i)
                    cell.SetCellValue(cols(i).SummaryItem.GetDisplayText(cols(i).SummaryItem.SummaryValue))
                    cell.CellStyle = headStyle
                Next
            End If
            Using fs As New IO.FileStream(filePath, IO.FileMode.Create, IO.FileAccess.Write)
                wb.Write(fs)
            End Using
        End Sub

        ''' <summary>Excel number format for a .NET numeric format such as n2, N0, f (empty: general).</summary>
        Private Function ExcelFormat(ByVal f As FormatInfo) As String
            If f Is Nothing OrElse f.FormatType <> FormatType.Numeric OrElse String.IsNullOrEmpty(f.FormatString) Then Return ""
            Dim s = f.FormatString.Trim()
            If s.StartsWith("{0:") AndAlso s.EndsWith("}") Then s = s.Substring(3, s.Length - 4)
            If s.Length = 0 Then Return ""
            Dim digits As Integer
            Dim k = Char.ToUpperInvariant(s(0))
            If (k = "N"c OrElse k = "F"c) AndAlso (s.Length = 1 OrElse Integer.TryParse(s.Substring(1), digits)) Then
                If s.Length = 1 Then digits = 2
                Dim dec = If(digits > 0, "." & New String("0"c, digits), "")
                Return If(k = "N"c, "#,##0", "0") & dec
            End If
            Return If(s.IndexOfAny({"#"c, "0"c}) >= 0, s, "")
        End Function
    End Module

End Namespace
