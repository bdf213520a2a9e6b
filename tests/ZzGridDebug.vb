Imports Xunit
Public Class ZzGridDebug
    Public Sub New()
        UseFirstServer()
    End Sub
    <Fact>
    Public Sub Dbg()
        DocumentTests.AddCustomer("TZZ1")
        Dim M = OpenMainWindow()
        DocumentTests.AnswerAll(Sub() M.mnuCSP18.PerformClick())
        Dim F = M.MdiChildren.OfType(Of JALTETRA.CSP18)().Last()
        AddHandler F.DataTable1.TableNewRow, Sub() Console.WriteLine("NEWROW " & Environment.StackTrace)
        Console.WriteLine("open: rowcount={0}", F.GridView1.RowCount)
        DocumentTests.AnswerAll(Sub() F.LueCUST_CODE.Focus())
        Console.WriteLine("focus: rowcount={0}", F.GridView1.RowCount)
        F.LueCUST_CODE.EditValue = "TZZ1"
        Dim D = F.GridControl1.Controls.OfType(Of Control).SelectMany(Function(c) c.Controls.OfType(Of DataGridView)).First()
        Console.WriteLine("before: tbl={0} dgv={1} rowcount={2}", F.DataTable1.Rows.Count, D.Rows.Count, F.GridView1.RowCount)
        DocumentTests.Nav(F.GridControl1, "+")
        Console.WriteLine("after+: tbl={0} dgv={1} rowcount={2} focus={3}", F.DataTable1.Rows.Count, D.Rows.Count, F.GridView1.RowCount, F.GridView1.FocusedRowHandle)
        DocumentTests.TypeCell(F.GridControl1, 0, "DESCRPT", "LINE 1")
        Console.WriteLine("typed1: tbl={0} dgv={1} rowcount={2} val={3}", F.DataTable1.Rows.Count, D.Rows.Count, F.GridView1.RowCount, F.GridView1.GetRowCellValue(F.GridView1.FocusedRowHandle, "DESCRPT"))
        DocumentTests.TypeCell(F.GridControl1, 0, "INV_AMT", "100")
        Console.WriteLine("typed2: tbl={0} dgv={1} rowcount={2} val={3}", F.DataTable1.Rows.Count, D.Rows.Count, F.GridView1.RowCount, F.GridView1.GetRowCellValue(F.GridView1.FocusedRowHandle, "INV_AMT"))
        DocumentTests.Nav(F.GridControl1, "OK")
        Console.WriteLine("ok: tbl={0} dgv={1} rowcount={2}", F.DataTable1.Rows.Count, D.Rows.Count, F.GridView1.RowCount)
        DocumentTests.Nav(F.GridControl1, "+")
        Console.WriteLine("after+2: tbl={0} dgv={1} rowcount={2} focus={3}", F.DataTable1.Rows.Count, D.Rows.Count, F.GridView1.RowCount, F.GridView1.FocusedRowHandle)
        DocumentTests.AnswerAll(Sub() F.Close())
        M.Close()
    End Sub
End Class
