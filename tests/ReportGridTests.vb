Imports System.Reflection
Imports Xunit

''' <summary>
''' Report grids and exports: the ZENRATOR020/021 cost and sales grids, their branch summaries, the
''' ZENRATOR005_ALL / 036 / 038 and CSR45 / CSR074E runs and CSR093_EXCEL. Each test seeds its own month in the
''' SRI catalog (the login's) and, where the screen reads every branch, in ALVINOR_WELLGROW too.
''' </summary>
Public Class ReportGridTests
    ''' <summary>
    ''' Prefix that makes Seed write into the ALVINOR_WELLGROW catalog; an empty prefix writes into
    ''' the login's own catalog.
    ''' </summary>
    Private Const WG As String = "[ALVINOR_WELLGROW].[dbo]."

    ''' <summary>
    ''' One branch's month, costed as CSP52 leaves it: coil MC (10000 kg at 20/kg; bought at 19/kg), packs P1 (own,
    ''' 4000 kg at 20/kg, cutting cost 1200, cut on SL1 and CT2 with 50 kg of scrap at the month's S-SCRAP price 5/kg),
    ''' P2 (consignment, 1000 kg), S1 (scrap grade, 200 kg, cutting cost 40), invoice I (P1 2000 kg for 60000, S1 200 kg
    ''' for 2000) and transfer D/O T (P2 at 22/kg).
    ''' </summary>
    Private Shared Sub Seed(ByVal P As String, ByVal T As String, ByVal Y As Integer, ByVal M As Integer)
        ' Formats day dd of the seeded month as yyyy-MM-dd, so D(5) for 2033-01 gives
        ' "2033-01-05".
        Dim D As Func(Of Integer, String) = Function(dd) String.Format("{0:0000}-{1:00}-{2:00}", Y, M, dd)
        ' Every code carries the suffix T, so each test gets its own material, customer, coil and
        ' invoice rows. The scrap price row is deleted before it is inserted, which leaves exactly
        ' one 'S' price of 5 for the month even when several seeds share it. The purchase report
        ' number is 'R' plus the invoice number, so suffix Z2C gives RPIZ2C.
        Query("INSERT INTO " & P & "[CS_MATERIAL] (MAT_CODE, MAT_SPEC, MAT_ABV) VALUES (@p0, @p1, 'CR') " &
              "INSERT INTO " & P & "[CS_CUSTOMER] (CUST_CODE, CUST_NAME, PRODUCT) VALUES (@p2, 'CUST ' + @p2, 'AUTO') " &
              "INSERT INTO " & P & "[CS_MOTHER_COIL] (MAT_NO, MAT_CODE, CONTRACT_NO, SIZE, IN_TYPE, IN_DATE, IN_QTY, IN_WT, MATERIAL_COST) VALUES (@p3, @p0, 'K', '1x1219xC', '1', @p4, 1, 10000, 20) " &
              "DELETE FROM " & P & "[CS_SCRAP_PRICE] WHERE [YEAR] = @p6 AND [MONTH] = @p7 AND SCRAP_TYPE = 'S' " &
              "INSERT INTO " & P & "[CS_SCRAP_PRICE] ([YEAR], [MONTH], SCRAP_TYPE, OT_PRICE) VALUES (@p6, @p7, 'S', 5) " &
              "INSERT INTO " & P & "[CS_PURCHASE_RM_DETAIL] (INVOICE_NO, REPORT_NO) VALUES (@p5, 'R' + @p5) " &
              "INSERT INTO " & P & "[CS_PURCHASE_RM_DETAIL_ITEM] (INVOICE_NO, ITEM, MAT_NO, WT, PRICE_PER_KGS) VALUES (@p5, 1, @p3, 10000, 19)",
              "M" & T, "SP" & T, "C" & T, "MC" & T, D(5), "PI" & T, Y, M)
        ' P2 is the consignment pack (CONSIGN_FLAG '*') and has no process cost. S1 has size SCRAP
        ' and cost-detail type '1'. Only P1 has machines and 50 kg of scrap in its cost detail. P2
        ' leaves on a D/O flagged '*' at 21/kg, and its transfer item carries 22/kg.
        Query("INSERT INTO " & P & "[CS_FINISH_GOODS] (PACK_NO, MAT_NO, MAT_CODE, CONTRACT_NO, SIZE, IN_DATE, IN_QTY, IN_WT, MATERIAL_COST, PROCESS_COST, WH_CODE, CONSIGN_FLAG) VALUES " &
              "(@p0, @p3, @p4, 'K', '1x100x200', @p5, 10, 4000, 20, 1200, 'W1', NULL), (@p1, @p3, @p4, 'K', '1x100x200', @p5, 5, 1000, 20, NULL, 'W1', '*'), " &
              "(@p2, @p3, @p4, 'K', 'SCRAP', @p5, 1, 200, 20, 40, 'W9', NULL) " &
              "INSERT INTO " & P & "[CS_FG_COST_DETAIL] (PACK_NO, MAT_TYPE, MC_CODE1, MC_CODE2, S_WT) VALUES " &
              "(@p0, 'F', 'SL1', 'CT2', 50), (@p2, '1', NULL, NULL, 0) " &
              "INSERT INTO " & P & "[CS_INVOICE_ITEM] (INV_NO, ITEM, INV_DATE, CUST_CODE, PACK_NO, MAT_NO, MAT_CODE, SIZE, INV_QTY, INV_WT, PRICE, INV_AMT, PRC_TYPE) VALUES " &
              "(@p6, 1, @p7, @p8, @p0, @p3, @p4, '1x100x200', 5, 2000, 30, 60000, '1'), (@p6, 2, @p7, @p8, @p2, @p3, @p4, 'SCRAP', 1, 200, 10, 2000, '1') " &
              "INSERT INTO " & P & "[CS_DO] (DO_NO, DO_DATE, CUST_CODE, TRAN_FLAG) VALUES (@p9, @p10, @p8, '*') " &
              "INSERT INTO " & P & "[CS_DO_ITEM] (DO_NO, ITEM, PACK_NO, MAT_NO, MAT_CODE, SIZE, DO_QTY, DO_WT, PRICE) VALUES (@p9, 1, @p1, @p3, @p4, '1x100x200', 5, 1000, 21) " &
              "INSERT INTO " & P & "[CS_TRANSFER_ITEM] (PACK_NO, PRICE) VALUES (@p1, 22)",
              "P1" & T, "P2" & T, "S1" & T, "MC" & T, "M" & T, D(10), "I" & T, D(20), "C" & T, "T" & T, D(12))
    End Sub

    ''' <summary>Presses the export button, saves through the program's SaveFileDialog and returns the sheet's cell texts.</summary>
    Private Shared Function Export(ByVal Dlg As SaveFileDialog, ByVal Btn As Button) As List(Of String)
        ' A new GUID in the file name keeps one test's export from opening another's file.
        Dim Path As String = IO.Path.Combine(IO.Path.GetTempPath(), "rg_" & Guid.NewGuid().ToString("N") & ".xls")
        Dim Fl As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
        ' The save dialog is modal, so PerformClick does not return until it closes; this timer
        ' runs inside the dialog's message loop and fills it in from there.
        Dim T As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler T.Tick, Sub()
                               ' Reads the dialog's private save button; until the dialog's form
                               ' exists and is visible the tick does nothing and tries again 100
                               ' ms later.
                               Dim B As Button = CType(GetType(FileDialog).GetField("openSaveButton", Fl).GetValue(Dlg), Button)
                               If B Is Nothing OrElse B.FindForm() Is Nothing OrElse Not B.FindForm().Visible Then Exit Sub
                               ' Stopped before the click so a later tick cannot type into or
                               ' press a dialog that is already closing.
                               T.Stop()
                               CType(GetType(FileDialog).GetField("fileNameComboBox", Fl).GetValue(Dlg), ComboBox).Text = Path
                               B.PerformClick()
                           End Sub
        T.Start()
        AnswerMessages(Sub() Btn.PerformClick())
        T.Dispose()
        ' The messages are joined because the completion box need not be the only one.
        Assert.Contains("Export Completed.", String.Join(" ", Messages))
        Dim Cells As New List(Of String)
        Using S As New IO.FileStream(Path, IO.FileMode.Open, IO.FileAccess.Read)
            ' NPOI's HSSF reader opens the .xls and reads only the first sheet.
            Dim Sheet = New NPOI.HSSF.UserModel.HSSFWorkbook(S).GetSheetAt(0)
            ' LastRowNum is inclusive, and GetRow returns Nothing for rows that hold no cells, so
            ' gaps are skipped. All cells are flattened in row order, so callers can only test
            ' membership.
            For r As Integer = 0 To Sheet.LastRowNum
                If Sheet.GetRow(r) IsNot Nothing Then Cells.AddRange(Sheet.GetRow(r).Cells.Select(Function(c) c.ToString()))
            Next
        End Using
        Return Cells
    End Function

    ''' <summary>Runs Action answering Yes to a question box and closing the other boxes; their texts go to Messages.</summary>
    Private Shared Sub AnswerYes(ByVal Action As Action)
        ' Cleared first so Messages holds only the boxes raised by this action.
        Messages.Clear()
        Dim T As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler T.Tick, Sub()
                               ' Closing a form changes Application.OpenForms, so the loop walks a
                               ' copied list.
                               For Each F As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   ' Any open form whose type name contains "MessageBox" counts as
                                   ' a box.
                                   If F.GetType().Name.Contains("MessageBox") Then
                                       ' A box's text is gathered from all of its private string
                                       ' fields, caption included, joined by spaces.
                                       Messages.Add(String.Join(" ", F.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance) _
                                                   .Where(Function(fi) fi.FieldType Is GetType(String)).Select(Function(fi) CStr(fi.GetValue(F)))))
                                       ' Every box gets the Yes result, so a question is accepted
                                       ' and an information box simply closes.
                                       F.DialogResult = DialogResult.Yes
                                       F.Close()
                                   End If
                               Next
                           End Sub
        T.Start()
        ' Finally disposes the timer even when the action throws, so it cannot go on closing boxes
        ' in later tests.
        Try
            Action()
        Finally
            T.Dispose()
        End Try
    End Sub

    ''' <summary>The page the report viewer of a ReportViewerMini shows: report name, tables and parameter values.</summary>
    Private Shared Function Page(ByVal V As JALTETRA.ReportViewerMini) As String
        Dim R = CType(V.CrystalReportViewer1.ReportSource, CrystalDecisions.CrystalReports.Engine.ReportDocument)
        ' Lines are joined with a line feed; callers only search the result with Contains.
        Return String.Join(vbLf, R.PageLines(V.CrystalReportViewer1.ParameterFieldInfo))
    End Function

    ''' <summary>Presses a grid's VIEW button; no message may come up.</summary>
    Private Shared Sub View(ByVal Btn As Button)
        AnswerMessages(Sub() Btn.PerformClick())
        ' Any box at all fails the test, warnings included.
        Assert.Empty(Messages)
    End Sub

    ''' <summary>Presses the VIEW button of a screen that reads every branch; all of them must answer.</summary>
    Private Shared Sub AllBranches(ByVal Btn As Button)
        AnswerMessages(Sub() Btn.PerformClick())
        ' Assert.Single fails if a second box, such as a branch error, came up next to the
        ' completion message.
        Assert.Contains("ดึงข้อมูลจากทุกสาขามาเรียบร้อยแล้ว", Assert.Single(Messages))
    End Sub

    Private Shared Function Col(ByVal V As DevExpress.XtraGrid.Views.Grid.GridView, ByVal Field As String) As List(Of String)
        ' Convert.ToString turns DBNull into an empty string. Values come in the view's row order
        ' for the first RowCount rows.
        Return Enumerable.Range(0, V.RowCount).Select(Function(i) Convert.ToString(V.GetRowCellValue(i, Field))).ToList()
    End Function

    <Fact>
    Public Sub ZENRATOR020_CoilCostGrid_TotalsAndExport_BlankMonthLoadsNothing()
        UseFirstServer()
        ' January 2033 in the login's catalog, suffix Z20.
        Seed("", "Z20", 2033, 1)
        Dim F As New JALTETRA.ZENRATOR020()
        F.Show()
        ' The month is still blank, so VIEW must load no rows and raise no message.
        F.TbxYEAR.Text = "2033"
        View(F.BtnView)
        Assert.Equal(0, F.GridView1.RowCount)
        F.TbxMONTH.Text = "1"
        View(F.BtnView)
        Dim i As Integer = Col(F.GridView1, "MAT_NO").IndexOf("MCZ20")
        Assert.True(i >= 0)
        ' 10000 kg at 20/kg gives 200000; with no other cost, the total is the same.
        Assert.Equal(200000D, CDec(F.GridView1.GetRowCellValue(i, "MATERIAL_COST")))
        Assert.Equal(200000D, CDec(F.GridView1.GetRowCellValue(i, "TOTAL_COST")))
        ' The coil's row takes its invoice number from the purchase item seeded for it.
        Assert.Equal("PIZ20", F.GridView1.GetRowCellValue(i, "INVOICE_NO"))
        ' The column footer must equal the sum of TOTAL_COST over every row of the bound table.
        Assert.Equal(F.DataTable1.Rows.Cast(Of DataRow)().Sum(Function(r) CDec(r("TOTAL_COST"))), CDec(F.colTOTAL_COST.SummaryItem.SummaryValue))
        Assert.Contains("MCZ20", Export(F.SaveFileDialog1, F.BtnExport))
    End Sub

    <Fact>
    Public Sub ZENRATOR020A_FinishedGoodsGrid_ShowsCSP52sCosts_FollowsConsignment_LeavesScrapTo020B()
        UseFirstServer()
        ' The factory period (2026-12), packs not yet costed: CSP52's price and cutting-cost steps cost them.
        Seed("", "Z2A", 2026, 12)
        ' Part code Z2AP gives P1 0.3/kg cutting. Z2AS, of type '1', gives S1 a cutting charge of
        ' 40. P1's costs are cleared so CSP52 has to compute them.
        Query("INSERT INTO CS_PART_CODE (PART_CODE, CUTTING_CHARGE_UNIT_PRICE, CUTTING_CHARGE_UNIT_PRICE_TYPE) VALUES ('Z2AP', 0.3, NULL), ('Z2AS', 40, '1') " &
              "UPDATE CS_FINISH_GOODS SET PART_CODE = 'Z2AP', MATERIAL_COST = NULL, PROCESS_COST = NULL WHERE PACK_NO = 'P1Z2A' " &
              "UPDATE CS_FINISH_GOODS SET PART_CODE = 'Z2AS', PROCESS_COST = NULL WHERE PACK_NO = 'S1Z2A'")
        Dim C As New JALTETRA.CSP52()
        C.Show()
        C.TbxYEAR.Text = "2026" : C.TbxMONTH.Text = "12"
        ' The price step runs before the cutting-cost step, and only the second step's message is
        ' checked.
        AnswerMessages(Sub() C.BtnProcessPrice.PerformClick())
        AnswerMessages(Sub() C.BtnCuttingCost.PerformClick())
        Assert.StartsWith("ประมวลผลเรียบร้อยแล้ว", Messages(0))
        C.Dispose()

        Dim F As New JALTETRA.ZENRATOR020A()
        F.Show()
        ' Consign "1" is expected to leave out P2, the '*' pack; the scrap-grade S1 belongs to
        ' 020B.
        F.TbxYEAR.Text = "2026" : F.TbxMONTH.Text = "12" : F.TbxConsign.Text = "1"
        View(F.BtnView)
        Dim Packs = Col(F.GridView1, "PACK_NO")
        Assert.Contains("P1Z2A", Packs)
        Assert.DoesNotContain("P2Z2A", Packs)
        Assert.DoesNotContain("S1Z2A", Packs)
        Dim i As Integer = Packs.IndexOf("P1Z2A")
        ' 4000 kg at its coil's 20/kg, cut at 0.3/kg; 50 kg of scrap at 5/kg.
        Assert.Equal(80000D, CDec(F.GridView1.GetRowCellValue(i, "MATERIAL_COST")))
        ' 4000 kg times 0.3/kg gives 1200.
        Assert.Equal(1200D, CDec(F.GridView1.GetRowCellValue(i, "PROCESS_COST")))
        ' 80000 + 1200 = 81200.
        Assert.Equal(81200D, CDec(F.GridView1.GetRowCellValue(i, "TOTAL_COST")))
        Assert.Equal(0.3D, CDec(F.GridView1.GetRowCellValue(i, "PROCESS_COST_KGS")))
        ' 50 kg of scrap at 5/kg gives 250.
        Assert.Equal(250D, CDec(F.GridView1.GetRowCellValue(i, "S_COST")))
        ' A blank consign filter brings P2 back.
        F.TbxConsign.Text = ""
        View(F.BtnView)
        Assert.Contains("P2Z2A", Col(F.GridView1, "PACK_NO"))
        Assert.Contains("P2Z2A", Export(F.SaveFileDialog1, F.BtnExport))

        Dim B As New JALTETRA.ZENRATOR020B()
        B.Show()
        B.TbxYEAR.Text = "2026" : B.TbxMONTH.Text = "12"
        View(B.BtnView)
        Dim s As Integer = Col(B.GridView1, "PACK_NO").IndexOf("S1Z2A")
        Assert.DoesNotContain("P1Z2A", Col(B.GridView1, "PACK_NO"))
        Assert.Equal("SCRAP", B.GridView1.GetRowCellValue(s, "MAT_TYPE_NAME"))
        ' 200 kg at 20/kg is 4000, plus the cutting charge of 40 gives 4040.
        Assert.Equal(4040D, CDec(B.GridView1.GetRowCellValue(s, "TOTAL_COST")))
        Assert.Contains("S1Z2A", Export(B.SaveFileDialog1, B.BtnExport))
    End Sub

    <Fact>
    Public Sub ZENRATOR020A_AllBranches_AndSummaries_AddUpPerBranch()
        UseFirstServer()
        Seed("", "Z2S", 2033, 3)
        ' The same month seeded in the WELLGROW catalog with suffix Z2SW, so each branch has its
        ' own packs.
        Seed(WG, "Z2SW", 2033, 3)
        Dim F As New JALTETRA.ZENRATOR020A_ALL_EXCEL()
        F.Show()
        F.TbxYEAR.Text = "2033" : F.TbxMONTH.Text = "3"
        AllBranches(F.BtnView)
        ' ToDictionary throws on a repeated pack number, so each pack must appear only once across
        ' branches.
        Dim Rows = Enumerable.Range(0, F.GridView1.RowCount).ToDictionary(Function(i) CStr(F.GridView1.GetRowCellValue(i, "PACK_NO")), Function(i) CStr(F.GridView1.GetRowCellValue(i, "BRANCH_CODE")))
        Assert.Equal("SRI", Rows("P1Z2S"))
        Assert.Equal("WELLGROW", Rows("P1Z2SW"))
        Assert.Contains("P1Z2SW", Export(F.SaveFileDialog1, F.BtnExport))
        ' Branches that refuse the login are each listed, and the loop goes on to the last one.
        Dim Pwd As String = JALTETRA.Configuration.CFPasswd
        Dim G As New JALTETRA.ZENRATOR020A_ALL_EXCEL()
        G.Show()
        G.TbxYEAR.Text = "2033" : G.TbxMONTH.Text = "3"
        JALTETRA.Configuration.CFPasswd = "wrong"
        Try
            AnswerMessages(Sub() G.BtnView.PerformClick())
        Finally
            JALTETRA.Configuration.CFPasswd = Pwd
        End Try
        ' With the login refused everywhere, one box must come up, and it names ALVINOR_SRI.
        Assert.Contains("ALVINOR_SRI", Assert.Single(Messages))

        Dim S As New JALTETRA.ZENRATOR020A_SUM()
        S.Show()
        ' Consign "1" keeps out P2; S1 is not in this summary either, since each branch's total is
        ' P1's alone.
        S.TbxYEAR.Text = "2033" : S.TbxMONTH.Text = "3" : S.TbxConsign.Text = "1"
        AllBranches(S.BtnView)
        ' Sorted first because the grid's branch order is not asserted.
        Assert.Equal({"SRI", "WELLGROW"}, Col(S.GridView1, "BRANCH_CODE").OrderBy(Function(x) x).ToArray())
        For i As Integer = 0 To 1
            ' Each branch holds P1: 80000 material plus 1200 cutting gives 81200.
            Assert.Equal(81200D, CDec(S.GridView1.GetRowCellValue(i, "TOTAL_COST")))
            ' The total must equal material plus process plus other cost.
            Assert.Equal(CDec(S.GridView1.GetRowCellValue(i, "TOTAL_COST")), CDec(S.GridView1.GetRowCellValue(i, "MATERIAL_COST")) +
                         CDec(S.GridView1.GetRowCellValue(i, "PROCESS_COST")) + CDec(S.GridView1.GetRowCellValue(i, "OTHER_COST")))
        Next
        Assert.Contains("81200", String.Join(" ", Export(S.SaveFileDialog1, S.BtnExport)))

        Dim B As New JALTETRA.ZENRATOR020B_SUM()
        B.Show()
        B.TbxYEAR.Text = "2033" : B.TbxMONTH.Text = "3"
        AllBranches(B.BtnView)
        Assert.Equal(2, B.GridView1.RowCount)
        ' S1 costs 4040 in each branch, so two branches give 8080.
        Assert.Equal(8080D, Enumerable.Range(0, 2).Sum(Function(i) CDec(B.GridView1.GetRowCellValue(i, "TOTAL_COST"))))
    End Sub

    <Fact>
    Public Sub ZENRATOR020_CHECK_FlagsCostsOffThePurchase_AndOpensThePurchaseReport()
        UseFirstServer()
        Seed("", "Z2C", 2033, 4)
        ' P2's material cost is zeroed, and a second coil of 500 kg with zero cost is added in the
        ' same month.
        Query("UPDATE CS_FINISH_GOODS SET MATERIAL_COST = 0 WHERE PACK_NO = @p0 " &
              "INSERT INTO CS_MOTHER_COIL (MAT_NO, MAT_CODE, IN_DATE, IN_QTY, IN_WT, MATERIAL_COST) VALUES ('MCZ2C2', 'MZ2C', '2033-04-06', 1, 500, 0)", "P2Z2C")
        Dim F As New JALTETRA.ZENRATOR020_CHECK()
        F.Show()
        F.TbxYEAR.Text = "2033" : F.TbxMONTH.Text = "4"
        View(F.BtnView)
        Dim i As Integer = Col(F.GridView1, "MAT_NO").IndexOf("MCZ2C")
        ' Computed cost is the purchase price: 10000 kg at 19/kg gives 190000, against the 200000
        ' booked, and the row is flagged problem 3.
        Assert.Equal(190000D, CDec(F.GridView1.GetRowCellValue(i, "CAL_COST")))
        Assert.Equal("3", F.GridView1.GetRowCellValue(i, "PROBLEM_ID"))
        Assert.Equal("RPIZ2C", F.GridView1.GetRowCellValue(i, "REPORT_NO"))
        ' 1 - i picks the other row, which relies on the grid holding exactly these two coils; the
        ' zero-cost coil is problem 1.
        Assert.Equal("1", F.GridView1.GetRowCellValue(1 - i, "PROBLEM_ID"))
        ' The screen takes the row's report number only while the grid has the focus.
        F.Activate()
        F.GridControl1.Focus()
        Application.DoEvents()
        Assert.True(F.GridControl1.IsFocused)
        ' The focus moves away and then back, so row i is reached by a real focus change.
        F.GridView1.FocusedRowHandle = 1 - i
        F.GridView1.FocusedRowHandle = i
        F.btnViewReport2.PerformClick()
        ' RPIZ2C is 'R' followed by the purchase invoice number PIZ2C.
        Assert.Contains("RPIZ2C", Page(F.ReportViewerMini2))
        Assert.Contains("MCZ2C", Export(F.SaveFileDialog1, F.BtnExport))

        Dim A As New JALTETRA.ZENRATOR020A_CHECK()
        A.Show()
        A.TbxYEAR.Text = "2033" : A.TbxMONTH.Text = "4"
        View(A.BtnView)
        Dim Packs = Col(A.GridView1, "PACK_NO")
        ' P1's costs match, so it has no problem id; P2's zero material cost gives problem 2.
        Assert.True(IsDBNull(A.GridView1.GetRowCellValue(Packs.IndexOf("P1Z2C"), "PROBLEM_ID")))
        Assert.Equal("2", A.GridView1.GetRowCellValue(Packs.IndexOf("P2Z2C"), "PROBLEM_ID"))
        ' P1's computed total is again 80000 + 1200.
        Assert.Equal(81200D, CDec(A.GridView1.GetRowCellValue(Packs.IndexOf("P1Z2C"), "CAL_TOTAL_COST")))
    End Sub

    ''' <summary>
    ''' Month 2038-M holds the coils (and packs) of purchase reports RPICR[M]A and RPICR[M]B (Seed). On the Data tab
    ''' the row of B, then of A, is picked with the grid focused (the grid opens on A's row), and VIEW REPORT each time shows
    ''' that report's number; the second view shows A's and not B's.
    ''' </summary>
    Private Shared Sub ViewTwoReports(ByVal M As Integer, ByVal F As Form, ByVal Year As Control, ByVal Month As Control, ByVal BtnView As Button, ByVal G As DevExpress.XtraGrid.GridControl, ByVal ViewReport As Button, ByVal V As JALTETRA.ReportViewerMini)
        Seed("", "CR" & M & "A", 2038, M)
        ' Both seeds fall in the same month, so the grid holds two coils whose report numbers
        ' differ only in the final A or B.
        Seed("", "CR" & M & "B", 2038, M)
        F.Show()
        Year.Text = "2038" : Month.Text = M.ToString()
        View(BtnView)
        ' The grid sits on a tab page; that page is selected again before each pick so the grid
        ' can take focus.
        Dim Data = CType(G.Parent, DevExpress.XtraTab.XtraTabPage)
        Dim GV = CType(G.MainView, DevExpress.XtraGrid.Views.Grid.GridView)
        ' Report numbers are read once, and row positions are assumed to stay put between the two
        ' views.
        Dim Reports = Col(GV, "REPORT_NO")
        For Each R In {"RPICR" & M & "B", "RPICR" & M & "A"}
            Data.TabControl.SelectedTabPage = Data
            F.Activate() : G.Focus() : Application.DoEvents()
            GV.FocusedRowHandle = Reports.IndexOf(R)
            ViewReport.PerformClick()
            Assert.Contains(R, Page(V))
        Next
        ' After A's view the viewer must no longer carry B's number anywhere.
        Assert.DoesNotContain("RPICR" & M & "B", Page(V))
        F.Close()
    End Sub

    <Fact>
    Public Sub ZENRATOR020_CHECK_SecondReportViewed_ShowsItsOwnNumber()
        UseFirstServer()
        Dim F As New JALTETRA.ZENRATOR020_CHECK()
        ' Month 1 of 2038; the other CHECK test uses month 2, so the two tests' seeds never share
        ' a month.
        ViewTwoReports(1, F, F.TbxYEAR, F.TbxMONTH, F.BtnView, F.GridControl1, F.btnViewReport2, F.ReportViewerMini2)
    End Sub

    <Fact>
    Public Sub ZENRATOR020A_CHECK_SecondReportViewed_ShowsItsOwnNumber()
        UseFirstServer()
        Dim F As New JALTETRA.ZENRATOR020A_CHECK()
        ViewTwoReports(2, F, F.TbxYEAR, F.TbxMONTH, F.BtnView, F.GridControl1, F.btnViewReport2, F.ReportViewerMini2)
    End Sub

    <Fact>
    Public Sub ZENRATOR021_SalesWithRawProfit_LinesExportAndBranchSummary()
        UseFirstServer()
        Seed("", "Z21", 2033, 5)
        Seed(WG, "Z21W", 2033, 5)
        Dim F As New JALTETRA.ZENRATOR021_EXCEL()
        F.Show()
        F.TbxYEAR.Text = "2033" : F.TbxMONTH.Text = "5"
        View(F.BtnView)
        Dim i As Integer = Col(F.GridView1, "PACK_NO").IndexOf("P1Z21")
        ' 2000 kg of a pack costing 20/kg material and 1200 / 4000 = 0.3/kg cutting, sold for 60000.
        Assert.Equal(40000D, CDec(F.GridView1.GetRowCellValue(i, "MATERIAL_COST")))
        ' 2000 kg at 1200 / 4000 = 0.3/kg gives 600.
        Assert.Equal(600D, CDec(F.GridView1.GetRowCellValue(i, "PROCESS_COST")))
        ' 60000 - 40000 - 600 = 19400.
        Assert.Equal(19400D, CDec(F.GridView1.GetRowCellValue(i, "RAW_PROFIT")))
        ' Half of P1 was sold, so half of its 50 kg of scrap, 25 kg, at 5/kg gives 125.
        Assert.Equal(125D, CDec(F.GridView1.GetRowCellValue(i, "SCRAP_AMT")))
        Assert.Contains("P1Z21", Export(F.SaveFileDialog1, F.BtnExport))

        Dim B As New JALTETRA.ZENRATOR021_BRIVAVIO_EXCEL()
        B.Show()
        ' Consign "2" is expected to leave out own packs such as P1.
        B.TbxYEAR.Text = "2033" : B.TbxMONTH.Text = "5" : B.TbxConsign.Text = "2"
        View(B.BtnView)
        Assert.DoesNotContain("P1Z21", Col(B.GridView1, "PACK_NO"))

        Dim S As New JALTETRA.ZENRATOR021_SUM()
        S.Show()
        S.TbxYEAR.Text = "2033" : S.TbxMONTH.Text = "5"
        AllBranches(S.BtnView)
        Dim Custs = Col(S.GridView1, "CUST_CODE")
        Dim w As Integer = Custs.IndexOf("CZ21W")
        Assert.Equal("WELLGROW", S.GridView1.GetRowCellValue(w, "BRANCH_CODE"))
        ' The WELLGROW customer bought P1's 2000 kg and S1's 200 kg.
        Assert.Equal(2200D, CDec(S.GridView1.GetRowCellValue(w, "SALES_WT")))
        ' Sales of 60000 + 2000, less material of 40000 + 4000, less cutting of 600 + 40.
        Assert.Equal(62000D - 44000D - 640D, CDec(S.GridView1.GetRowCellValue(w, "RAW_PROFIT")))
        Assert.Contains("CZ21", Custs)
        Assert.Contains("CZ21W", Export(S.SaveFileDialog1, S.BtnExport))
    End Sub

    <Fact>
    Public Sub ZENRATOR005_ALL_FillsTheCentralStockOfEveryBranch_ForItsReport()
        UseFirstServer()
        Seed("", "Z05", 2033, 6)
        Seed(WG, "Z05W", 2033, 6)
        Dim F As New JALTETRA.ZENRATOR005_ALL()
        F.Show()
        ' Dates are typed as dd/MM/yyyy.
        F.TbxFromDate.Text = "01/06/2033" : F.TbxToDate.Text = "30/06/2033"
        AnswerMessages(Sub() F.BtnViewReport.PerformClick())
        Assert.Contains("ดึงข้อมูลจากทุกสาขามาเรียบร้อยแล้ว", Messages(0))
        ' The temporary stock table lives in the WELLGROW catalog on server CSMW and holds rows of
        ' both branches.
        Dim T = Query("SELECT BRANCH_CODE, IN_WT, OUT_WT, BAL_WT FROM [CSMW].[ALVINOR_WELLGROW].[dbo].[ZENRATOR005_ALL_TEMP] WHERE MAT_NO IN (@p0, @p1) ORDER BY BRANCH_CODE", "MCZ05", "MCZ05W")
        Assert.Equal({"SRI", "WELLGROW"}, T.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("BRANCH_CODE"))).ToArray())
        ' 10000 kg in; out 4000 + 50 scrap + 1000 + 200 kg of packs.
        Assert.All(T.Rows.Cast(Of DataRow)(), Sub(r) Assert.Equal(4750D, CDec(r("BAL_WT"))))
        ' The to-date must reach the report in yyyy-MM-dd form.
        Assert.Contains("2033-06-30", Page(F.ReportViewerMini1))
    End Sub

    <Fact>
    Public Sub ZENRATOR036_CostOfGoodsSold_RefusesABlankMonth_FillsItsReportTables()
        UseFirstServer()
        Seed("", "Z36", 2033, 7)
        Dim F As New JALTETRA.ZENRATOR036_SQL()
        F.Show()
        ' The month is left blank so the first press must be refused.
        F.TbxYEAR.Text = "2033" : F.TbxMONTH.Text = "" : F.TbxConsign.Text = "1"
        AnswerMessages(Sub() F.BtnViewReport.PerformClick())
        Assert.Contains("กรุณากรอก เดือน", Messages(0))
        F.TbxMONTH.Text = "7"
        AnswerMessages(Sub() F.BtnViewReport.PerformClick())
        Dim R = Query("SELECT SALE_WT, SALE_AMT, COGS FROM ZENRATOR036 WHERE [YEAR] = 2033 AND [MONTH] = 7 AND CUST_CODE = @p0", "CZ36")
        ' P1's 2000 kg plus S1's 200 kg.
        Assert.Equal(2200D, CDec(R.Rows(0)("SALE_WT")))
        ' 40000 + 600 for P1 plus 4000 + 40 for S1 gives 44640.
        Assert.Equal(44640D, CDec(R.Rows(0)("COGS")))
        Assert.Contains("ZENRATOR036_1", Page(F.ReportViewerMini1))

        Dim S As New JALTETRA.ZENRATOR036_SUM_SQL()
        S.Show()
        S.TbxYEAR.Text = "2033" : S.TbxMONTH.Text = "7"
        AnswerMessages(Sub() S.BtnViewReport.PerformClick())
        Dim T = Query("SELECT OWN_COGS, CON_COGS, TOTAL_COGS FROM ZENRATOR036_SUM WHERE [YEAR] = 2033 AND [MONTH] = 7")
        ' At least this customer's 44640, since the month's summary may hold other rows.
        Assert.True(CDec(T.Rows(0)("TOTAL_COGS")) >= 44640D)
        ' Own cost of goods sold plus consignment cost of goods sold gives the total.
        Assert.Equal(CDec(T.Rows(0)("TOTAL_COGS")), CDec(T.Rows(0)("OWN_COGS")) + CDec(T.Rows(0)("CON_COGS")))
    End Sub

    <Fact>
    Public Sub ZENRATOR038_TransferReports_GetTheDates()
        UseFirstServer()
        Dim F As New JALTETRA.ZENRATOR038()
        F.Show()
        ' Nothing is seeded; the test only checks that the dates and both report viewers are
        ' filled.
        F.TbxFromDate.Text = "01/08/2033" : F.TbxToDate.Text = "31/08/2033"
        AnswerMessages(Sub() F.BtnViewReport.PerformClick())
        Assert.Contains("2033-08-01", Page(F.ReportViewerMini1))
        Assert.Contains("ZENRATOR038A", Page(F.ReportViewerMini2))
    End Sub

    <Fact>
    Public Sub CSR093_EXCEL_SecondGradeScrapTopEndSales_ByType()
        UseFirstServer()
        Seed("", "C93", 2033, 9)
        Dim F As New JALTETRA.CSR093_EXCEL()
        F.Show()
        ' A blank type lists the scrap-grade S1 and leaves out the ordinary pack P1.
        F.TbxYEAR.Text = "2033" : F.TbxMONTH.Text = "9" : F.TbxCONSIGN.Text = "1" : F.TbxType.Text = ""
        View(F.BtnView)
        Assert.Contains("S1C93", Col(F.GridView1, "PACK_NO"))
        Assert.DoesNotContain("P1C93", Col(F.GridView1, "PACK_NO"))
        ' Type "2" drops S1, and type "1" brings it back for the export.
        F.TbxType.Text = "2"
        View(F.BtnView)
        Assert.DoesNotContain("S1C93", Col(F.GridView1, "PACK_NO"))
        F.TbxType.Text = "1"
        View(F.BtnView)
        Assert.Contains("S1C93", Export(F.SaveFileDialog1, F.BtnExport))
    End Sub

    <Fact>
    Public Sub CSR45_PreparesSalesBySpecForTheYear()
        UseFirstServer()
        Seed("", "C45", 2032, 4)
        Dim F As New JALTETRA.CSR45()
        F.Show()
        F.TbxYEAR.Text = "2032"
        ' The process asks a question first, so it runs under AnswerYes.
        AnswerYes(Sub() F.BtnProcess.PerformClick())
        Assert.Contains("ดำเนินการเรียบร้อยแล้ว", String.Join(" ", Messages))
        Dim R = Query("SELECT [MONTH], SALE_WT, SALE_AMT FROM CSR45 WHERE [YEAR] = 2032 AND MAT_SPEC = @p0", "SPC45")
        Assert.Equal(4, CInt(R.Rows(0)("MONTH")))
        ' Both invoice lines of the spec are counted: 2000 + 200 kg and 60000 + 2000.
        Assert.Equal(2200D, CDec(R.Rows(0)("SALE_WT")))
        Assert.Equal(62000D, CDec(R.Rows(0)("SALE_AMT")))
    End Sub

    <Fact>
    Public Sub CSR074E_ScrapRun_ThisBranchAndAll_RefusesABlankMonth()
        UseFirstServer()
        Seed("", "C74", 2032, 5)
        Seed(WG, "C74W", 2032, 5)
        Dim F As New JALTETRA.CSR074E()
        F.Show()
        ' A blank month must be refused before anything is processed.
        F.TbxYEAR.Text = "2032" : F.TbxMONTH.Text = ""
        AnswerMessages(Sub() F.BtnProcess.PerformClick())
        Assert.Contains("กรุณากรอก [MONTH] และ [YEAR] ให้ครบถ้วนก่อน", Messages(0))
        F.TbxMONTH.Text = "5"
        AnswerMessages(Sub() F.BtnProcess.PerformClick())
        Assert.Contains("ประมวลผลเรียบร้อยแล้ว", Messages(0))
        Dim R = Query("SELECT BRANCH_CODE, GRADE, IN_WT, IN_COST, SALE_WT, SALE_AMT FROM CSR074 WHERE [YEAR] = 2032 AND [MONTH] = 5")
        ' The single-branch run writes only SRI's row for the month.
        Assert.Equal("SRI", CStr(Assert.Single(R.Rows.Cast(Of DataRow)())("BRANCH_CODE")))
        ' S1's 200 kg at 20/kg plus 40 cutting gives 4040, and its invoice line brings 2000.
        Assert.Equal(4040D, CDec(R.Rows(0)("IN_COST")))
        Assert.Equal(2000D, CDec(R.Rows(0)("SALE_AMT")))
        ' The all-branch run adds WELLGROW's row next to SRI's.
        AnswerMessages(Sub() F.BtnProcessAll.PerformClick())
        Assert.Contains("ประมวลผลเรียบร้อยแล้ว", Messages(0))
        Assert.Equal({"SRI", "WELLGROW"}, Query("SELECT BRANCH_CODE FROM CSR074 WHERE [YEAR] = 2032 AND [MONTH] = 5 ORDER BY BRANCH_CODE").Rows.Cast(Of DataRow)().Select(Function(x) CStr(x(0))).ToArray())
    End Sub
End Class
