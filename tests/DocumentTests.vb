Imports Xunit
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' CSP10G_MST (cutting-charge invoice from finished-goods packs), CSP10S (summary invoice over
''' several D/Os of one month) and DCN01B (debit/credit note against tax invoices).
''' </summary>
Public Class DocumentTests

    ''' <summary>
    ''' xUnit builds a new instance of this class for every test, so UseFirstServer runs once before
    ''' each test.
    ''' </summary>
    Public Sub New()
        UseFirstServer()
    End Sub

    ''' <summary>Runs Action while every modal box (message, print dialog) is closed; message texts go to Messages.</summary>
    Friend Shared Sub AnswerAll(ByVal Action As Action)
        ' Messages is cleared first, so Messages(0) in a test always means the first box raised by
        ' this one call.
        Messages.Clear()
        ' A Windows Forms timer ticks on the UI thread. A modal box or dialog runs its own message
        ' loop, so Tick still fires while Action is blocked inside ShowDialog, and closing the
        ' form lets Action go on.
        Dim T As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler T.Tick, Sub()
                               ' The open forms are copied with ToList before the loop. Closing a
                               ' form removes it from Application.OpenForms, and changing that
                               ' collection while it is enumerated would throw.
                               For Each F As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   If F.GetType().Name.Contains("MessageBox") Then
                                       ' The box's text is read by reflection: every non-public
                                       ' instance String field of the box form is joined with
                                       ' spaces. Asserts therefore use Contains rather than Equal.
                                       Messages.Add(String.Join(" ", F.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
                                                   .Where(Function(fi) fi.FieldType Is GetType(String)).Select(Function(fi) CStr(fi.GetValue(F)))))
                                       ' A box is closed after its text is saved. Any other modal
                                       ' form, such as a print dialog, is closed below without
                                       ' being recorded.
                                       F.Close()
                                   ElseIf F.Modal Then
                                       F.Close()
                                   End If
                               Next
                           End Sub
        T.Start()
        Try
            Action()
        Finally
            T.Stop()
            T.Dispose()
        End Try
    End Sub

    ''' <summary>Types Text into a grid cell as a user does (the editor opened, changed and closed).</summary>
    Friend Shared Sub TypeCell(ByVal G As Control, ByVal Row As Integer, ByVal Field As String, ByVal Text As String)
        Dim D As DataGridView = Nothing
        Dim Look As Action(Of Control) = Nothing
        ' Look walks the control tree depth first and does not descend into a grid it finds. D
        ' ends as the last DataGridView met. If there is none, D stays Nothing and the next lines
        ' throw.
        Look = Sub(P)
                   For Each x As Control In P.Controls
                       If TypeOf x Is DataGridView Then D = CType(x, DataGridView) Else Look(x)
                   Next
               End Sub
        Look(G)
        ' First throws InvalidOperationException when no column is bound to Field. The match is on
        ' DataPropertyName, not on the column name or header.
        Dim Col = D.Columns.Cast(Of DataGridViewColumn)().First(Function(x) x.DataPropertyName = Field)
        ' The cell must be current before BeginEdit, because BeginEdit opens the editor on the
        ' current cell. BeginEdit(False) leaves the existing text unselected, and the Text
        ' assignment replaces it whole.
        D.CurrentCell = D(Col.Index, Row)
        D.BeginEdit(False)
        D.EditingControl.Text = Text
        ' EndEdit pushes the typed text through the grid's normal parse and commit path. Handlers
        ' that react to a user's edit therefore run, as they would after a real keystroke.
        D.EndEdit()
    End Sub

    ''' <summary>Presses the grid's embedded-navigator button showing Glyph ("+" append, "OK" post the row).</summary>
    Friend Shared Sub Nav(ByVal G As Control, ByVal Glyph As String)
        Dim Found As Button = Nothing
        Dim Look As Action(Of Control) = Nothing
        ' Look matches a button by its visible text only. It keeps searching, so Found is the last
        ' matching button in tree order. A glyph that matches nothing leaves Found as Nothing, and
        ' PerformClick then throws.
        Look = Sub(P)
                   For Each x As Control In P.Controls
                       If TypeOf x Is Button AndAlso x.Text = Glyph Then Found = CType(x, Button) Else Look(x)
                   Next
               End Sub
        Look(G)
        Found.PerformClick()
    End Sub

    Friend Shared Function ViewerPage(ByVal V As JALTETRA.ReportViewerMini) As String
        ' The viewer's source is cast to ReportDocument. The lines come from the report together
        ' with the viewer's current parameter values and are joined with line feeds, so tests can
        ' search one string.
        Dim R As ReportDocument = CType(V.CrystalReportViewer1.ReportSource, ReportDocument)
        Return String.Join(vbLf, R.PageLines(V.CrystalReportViewer1.ParameterFieldInfo))
    End Function

    ''' <summary>A customer (credit 30 days, line 10,000,000) and the locked month 08/2024 the tests share.</summary>
    Friend Shared Sub AddCustomer(ByVal Cust As String)
        ' Each customer is inserted only once, so several tests and helpers can call this with the
        ' same code in any order.
        If Query("SELECT CUST_CODE FROM CS_CUSTOMER WHERE CUST_CODE = @p0", Cust).Rows.Count > 0 Then Return
        Query("INSERT INTO CS_CUSTOMER (CUST_CODE, CUST_ABV, CUST_NAME, OFFICE, ADDRESS1, CREDIT, SPC_TWOLINE, CPO_FLAG) VALUES (@p0, @p0, @p1, 'OFFICE', 'ADDR', 30, 'N', 'N')", Cust, Cust & " CO LTD")
        Query("INSERT INTO CS_CREDIT_BALANCE (CUST_CODE, CREDIT_TERM, CREDIT_LINE, TOTAL_AMT, VALIDITY_DATE) VALUES (@p0, 30, 10000000, 0, '2027-12-31')", Cust)
        ' The material row and the lock on 08/2024 are created together, only when material T8M is
        ' absent. The first call in a run therefore sets up the locked month that the locked-month
        ' tests rely on.
        If Query("SELECT MAT_CODE FROM CS_MATERIAL WHERE MAT_CODE = 'T8M'").Rows.Count = 0 Then
            Query("INSERT INTO CS_MATERIAL (MAT_CODE, MAT_SPEC) VALUES ('T8M', 'SPCC')")
            Query("INSERT INTO CS_YEARMONTH_LOCK (LOCK_YEAR, LOCK_MONTH, LOCK_FLAG) VALUES (2024, 8, '*')")
        End If
    End Sub

    Private Shared Function OpenCSP10G(Optional ByVal InvNo As String = "") As JALTETRA.CSP10G_MST
        Dim F As New JALTETRA.CSP10G_MST()
        ' Show runs inside AnswerAll because the form's load may raise boxes that would otherwise
        ' block the test.
        AnswerAll(Sub() F.Show())
        If InvNo <> "" Then
            F.TbxINV_NO.Text = InvNo
            ' Typing the number alone does not load the record. The record is loaded only when
            ' focus leaves the box, which LeaveBox does, and that load may raise a box.
            AnswerAll(Sub() MasterFileTests.LeaveBox(F.TbxINV_NO))
        End If
        Return F
    End Function

    <Fact>
    Public Sub CSP10G_MST_CuttingChargeInvoiceFromPacks_NumberedSavedLockedAndFormsShown()
        AddCustomer("T8G")
        ' Price type '2' at 2.5 with the packs below weighing 100 and 200 gives 300 × 2.5 = 750.
        Query("INSERT INTO CS_PART_CODE (PART_CODE, CUTTING_CHARGE_UNIT_PRICE, CUTTING_CHARGE_UNIT_PRICE_TYPE) VALUES ('T8GP', 2.5, '2')")
        For i As Integer = 1 To 2
            Query("INSERT INTO CS_FINISH_GOODS (PACK_NO, MAT_CODE, PART_CODE, CUST_CODE, SIZE, CONSIGN_FLAG, IN_DATE, REMAIN_QTY, REMAIN_WT, WH_CODE) " &
                  "VALUES (@p0, 'T8M', 'T8GP', 'T8G', '1.0X100', '*', '2026-12-05', 2, @p1, 'W1GD')", "T8GK" & i, 100 * i)
        Next
        Dim F = OpenCSP10G()
        F.LueCUST_CODE.EditValue = "T8G"
        F.RdoPRC_TYPE.EditValue = "2"
        F.TbxBDate.Text = "01/12/2026"
        F.TbxEDate.Text = "31/12/2026"
        AnswerAll(Sub() F.BtnLoadTable.PerformClick())
        ' An empty Messages means loading raised no warning at all.
        Assert.Empty(Messages)
        Assert.Equal(2, F.DataTable1.Rows.Count)
        Assert.Equal(750D, CDec(F.GridView1.Columns("INV_AMT").SummaryItem.SummaryValue))
        ' 52.5 is 7% of 750.
        Assert.Equal(52.5D, CDec(F.TbxVAT_AMT.EditValue))
        AnswerAll(Sub() F.BtnSave.PerformClick())
        ' Saving can raise more than one box, and only the last one is checked for the saved
        ' message.
        Assert.Contains("บันทึกข้อมูลเรียบร้อยแล้ว", Messages.Last())
        Dim InvNo As String = F.TbxINV_NO.Text
        ' The new invoice number is CC followed by seven digits.
        Assert.Matches("^CC\d{7}$", InvNo)
        Dim N = Query("SELECT LOCK_FLAG, VAT_NO, TRANS_AMT, VAT_AMT FROM CS_INVOICE_NEW WHERE TRANS_TYPE = '1' AND TRANS_NO = @p0", InvNo).Rows(0)
        Assert.Equal("*", N("LOCK_FLAG"))
        ' The tax number saved on the invoice row must equal the running number shown on the form.
        Assert.Equal(F.TbxRUNNING.Text, N("VAT_NO"))
        Assert.Equal(750D, CDec(N("TRANS_AMT")))
        Assert.Equal(52.5D, CDec(N("VAT_AMT")))
        Assert.Equal(2, Query("SELECT ITEM FROM CS_INVOICE_ITEM WHERE INV_NO = @p0", InvNo).Rows.Count)
        ' Leaving the number box for the report page reloads the invoice, now locked.
        AnswerAll(Sub() F.XtraTabControl1.SelectedTabPage = F.XtraTabPage2)
        ' The first box during the tab switch reports that the invoice is locked.
        Assert.Contains("Invoice Lock", Messages(0))
        AnswerAll(Sub() F.BtnViewReport.PerformClick())
        Assert.Contains("CSP10G_FORM", ViewerPage(F.ReportViewerMini1))
        Assert.Contains(InvNo, ViewerPage(F.ReportViewerMini1))
        AnswerAll(Sub() F.BtnViewReport2.PerformClick())
        Assert.Contains("CSP10H_REPORT", ViewerPage(F.ReportViewerMini1))
        F.Close()
        ' After the form closes, its menu entry must be enabled.
        Assert.True(MasterFileTests.Menu().mnuCSP10G_MST.Enabled)

        ' A second look finds it, locked, with its two lines and totals.
        Dim G = OpenCSP10G(InvNo)
        Assert.Contains("Invoice Lock", Messages(0))
        Assert.False(G.BtnSave.Enabled)
        Assert.Equal(2, G.DataTable1.Rows.Count)
        Assert.Equal(52.5D, CDec(G.TbxVAT_AMT.EditValue))
        G.Close()
    End Sub

    <Fact>
    Public Sub CSP10G_MST_LockedMonthRefusedAndNothingSaved()
        AddCustomer("T8G")
        ' The pack is dated 2024-08-05, inside the month AddCustomer locks. The date range and
        ' invoice date below also fall in that month.
        Query("INSERT INTO CS_FINISH_GOODS (PACK_NO, MAT_CODE, PART_CODE, CUST_CODE, SIZE, CONSIGN_FLAG, IN_DATE, REMAIN_QTY, REMAIN_WT, WH_CODE) " &
              "VALUES ('T8GL1', 'T8M', 'T8GLP', 'T8G', '1.0X100', '*', '2024-08-05', 1, 10, 'W1GD')")
        Dim F = OpenCSP10G()
        F.LueCUST_CODE.EditValue = "T8G"
        F.RdoPRC_TYPE.EditValue = "1"
        F.TbxBDate.Text = "01/08/2024"
        F.TbxEDate.Text = "31/08/2024"
        AnswerAll(Sub() F.BtnLoadTable.PerformClick())
        Assert.Equal(1, F.DataTable1.Rows.Count)
        F.TbxINV_DATE.Text = "20/08/2024"
        AnswerAll(Sub() F.BtnSave.PerformClick())
        ' Both the empty invoice number and the absence of any item row for the pack show that the
        ' refused save wrote nothing.
        Assert.Contains("LOCK แล้วแก้ไขไม่ได้", Messages(0))
        Assert.Equal("", F.TbxINV_NO.Text)
        Assert.Equal(0, Query("SELECT INV_NO FROM CS_INVOICE_ITEM WHERE PACK_NO = 'T8GL1'").Rows.Count)
        F.Close()
    End Sub

    ''' <summary>A D/O of two lines (20 and 30 kg) priced 20.01 a kg by the customer's P/O: 1000.50 a D/O.</summary>
    Friend Shared Sub AddDO(ByVal Cust As String, ByVal DONo As String, ByVal DoDate As String)
        AddCustomer(Cust)
        If Query("SELECT CUST_CODE FROM CS_CUSTOMER_PO WHERE CUST_CODE = @p0", Cust).Rows.Count = 0 Then
            ' The P/O is added only once per customer. Its price of 20.01 per kg at type '2'
            ' applies to every D/O added for that customer.
            Query("INSERT INTO CS_CUSTOMER_PO (CUST_CODE, CPO_NO, MAT_CODE, SIZE, PRC_TYPE, PRICE) VALUES (@p0, @p1, 'T8M', '1.0X100', '2', 20.01)", Cust, "PO-" & Cust)
        End If
        Query("INSERT INTO CS_DO (DO_NO, DO_DATE, OUT_DATE, DO_TYPE, SALE_TYPE, ORDER_NO, DUE_DATE, CUST_CODE) VALUES (@p0, @p1, @p1, '1', '1', @p2, @p1, @p3)", DONo, DoDate, "PO-" & Cust, Cust)
        For i As Integer = 1 To 2
            ' The two lines weigh 10 + 10 × 1 = 20 kg and 10 + 10 × 2 = 30 kg. The 50 kg at 20.01
            ' gives 1000.50 per D/O.
            Query("INSERT INTO CS_DO_ITEM (DO_NO, ITEM, PACK_NO, MAT_NO, MAT_CODE, SIZE, DO_QTY, DO_WT) VALUES (@p0, @p1, @p2, 'MC1', 'T8M', '1.0X100', 1, @p3)", DONo, i, DONo & "-P" & i, 10 + 10 * i)
        Next
    End Sub

    Private Shared Sub AddDOToCSP10S(ByVal F As JALTETRA.CSP10S, ByVal DONo As String)
        F.CboDONO.Text = DONo
        AnswerAll(Sub() F.BtnAdd.PerformClick())
    End Sub

    <Fact>
    Public Sub CSP10S_SummaryInvoiceOverDOsOfOneMonth_RowsAddedRemoved_VatAddsUpLockedAndFormsShown()
        For Each D In {"T8S1", "T8S2", "T8S3"}
            ' D.Last() gives the day, so T8S1 to T8S3 fall on 2026-12-01 to 2026-12-03.
            AddDO("T8S", D, "2026-12-0" & D.Last())
        Next
        ' T8S11 is dated in November, a different month from the other three.
        AddDO("T8S", "T8S11", "2026-11-20")
        ' T8SX has a customer row but no credit-balance row.
        Query("INSERT INTO CS_CUSTOMER (CUST_CODE, CUST_ABV, CUST_NAME, OFFICE, ADDRESS1, CREDIT, SPC_TWOLINE, CPO_FLAG) VALUES ('T8SX', 'T8SX', 'T8SX CO LTD', 'OFFICE', 'ADDR', 30, 'N', 'N')")
        Dim F As New JALTETRA.CSP10S()
        AnswerAll(Sub() F.Show())
        ' A customer without credit-balance rows shows no credit line, not the last customer's.
        F.LueCUST_CODE.EditValue = "T8S"
        Assert.NotEqual("", F.TbxCreditLine.Text)
        F.LueCUST_CODE.EditValue = "T8SX"
        Assert.Equal("", F.TbxCreditLine.Text)
        F.LueCUST_CODE.EditValue = "T8S"
        F.RdoPRC_TYPE.EditValue = "2"
        AnswerAll(Sub() MasterFileTests.LeaveBox(F.LueCUST_CODE))
        ' The stand-in leaves CONVERT(.., MIN(VALIDITY_DATE), 103) AS VALIDITY_DATE empty inside a derived table (reported).
        If F.TbxValidityDate.Text = "" Then F.TbxValidityDate.Text = "31/12/2027"
        For Each D In {"T8S1", "T8S2", "T8S3"}
            AddDOToCSP10S(F, D)
        Next
        ' Three D/Os of two lines each give six rows.
        Assert.Equal(6, F.DataTable1.Rows.Count)
        ' A D/O of another month is refused; so is one already on the grid.
        AddDOToCSP10S(F, "T8S11")
        Assert.Contains("กรอก INVOICE คนละเดือน", Messages(0))
        AddDOToCSP10S(F, "T8S1")
        Assert.Contains("กรอก INVOICE ซ้ำ", Messages(0))
        Assert.Equal(6, F.DataTable1.Rows.Count)
        ' The second D/O is taken off again.
        F.GridView1.FocusedRowHandle = 2
        F.BtnDelete.PerformClick()
        Assert.Equal(4, F.DataTable1.Rows.Count)
        ' T8S1 and T8S3 remain: 2 × 1000.50 = 2001.
        Assert.Equal(2001D, CDec(F.GridView1.Columns("INV_AMT").SummaryItem.SummaryValue))
        AnswerAll(Sub() F.BtnSave.PerformClick())
        Assert.Contains("บันทึกข้อมูลเรียบร้อยแล้ว", Messages(0))
        Dim InvsNo As String = F.TbxINV_NO.Text
        Assert.NotEqual("", InvsNo)
        Dim H = Query("SELECT INV_AMT, VAT_AMT, VAT_NO FROM CS_INVOICE_DO WHERE INVS_NO = @p0", InvsNo).Rows(0)
        Assert.Equal(2001D, CDec(H("INV_AMT")))
        ' 2001 × 0.07 = 140.07.
        Assert.Equal(140.07D, CDec(H("VAT_AMT")))
        Assert.Equal(F.TbxVat_NO.Text, H("VAT_NO").ToString())
        ' Each D/O became an invoice, locked, and their VATs add up to the summary's.
        Dim N = Query("SELECT TRANS_NO, TRANS_AMT, VAT_AMT, LOCK_FLAG FROM CS_INVOICE_NEW WHERE TRANS_TYPE = '1' AND TRANS_NO IN ('T8S1', 'T8S2', 'T8S3') ORDER BY TRANS_NO")
        Assert.Equal({"T8S1", "T8S3"}, N.Rows.Cast(Of DataRow).Select(Function(r) r("TRANS_NO").ToString()).ToArray())
        Assert.All(N.Rows.Cast(Of DataRow), Sub(r) Assert.Equal("*", r("LOCK_FLAG")))
        ' Each D/O's own VAT is 1000.50 × 0.07 = 70.035. Rounding both the same way would give
        ' 140.06 or 140.08, so the per-D/O VATs must be split to match the summary's 140.07
        ' exactly.
        Assert.Equal(140.07D, N.Rows.Cast(Of DataRow).Sum(Function(r) CDec(r("VAT_AMT"))))
        Assert.Equal(4, Query("SELECT ITEM FROM CS_INVOICE_ITEM WHERE INV_NO IN ('T8S1', 'T8S3')").Rows.Count)
        Assert.Contains("CSP10S", ViewerPage(F.ReportViewerMini1))
        F.Close()
        Assert.True(MasterFileTests.Menu().mnuCSP10S.Enabled)

        ' A second look finds it with its four lines, locked.
        Dim G As New JALTETRA.CSP10S()
        AnswerAll(Sub() G.Show())
        G.TbxINV_NO.Text = InvsNo
        AnswerAll(Sub() MasterFileTests.LeaveBox(G.TbxINV_NO))
        Assert.Contains("Invoice Lock", Messages.Last())
        Assert.False(G.BtnSave.Enabled)
        Assert.Equal(4, G.DataTable1.Rows.Count)
        Assert.Equal(140.07D, CDec(G.TbxVAT_AMT.EditValue))
        AnswerAll(Sub() G.XtraTabControl1.SelectedTabPage = G.XtraTabPage2)
        AnswerAll(Sub() G.BtnViewReport.PerformClick())
        Assert.Contains(InvsNo, ViewerPage(G.ReportViewerMini1))
        ' Billed but not locked: Save stays off.
        Query("UPDATE CS_INVOICE_NEW SET LOCK_FLAG = NULL, BILL_NO = 'T8SB1' WHERE TRANS_TYPE = '1' AND TRANS_NO IN ('T8S1', 'T8S3')")
        AnswerAll(Sub() MasterFileTests.LeaveBox(G.TbxINV_NO))
        ' A billed invoice raises its own box, and Save stays disabled even though LOCK_FLAG was
        ' cleared.
        Assert.Contains("ใบวางบิลแล้ว", Messages(0))
        Assert.False(G.BtnSave.Enabled)
        G.Close()
    End Sub

    <Fact>
    Public Sub CSP10S_LockedMonthRefused()
        ' The D/O date falls in the locked month 08/2024.
        AddDO("T8SL", "T8SL1", "2024-08-10")
        Dim F As New JALTETRA.CSP10S()
        AnswerAll(Sub() F.Show())
        F.TbxINV_DATE.Text = "20/08/2024"
        F.LueCUST_CODE.EditValue = "T8SL"
        F.RdoPRC_TYPE.EditValue = "2"
        AnswerAll(Sub() MasterFileTests.LeaveBox(F.LueCUST_CODE))
        AddDOToCSP10S(F, "T8SL1")
        ' Adding a D/O from the locked month warns and turns Save off.
        Assert.Contains("LOCK ประมวลผลข้อมูลแล้ว แก้ไขไม่ได้", Messages(0))
        Assert.False(F.BtnSave.Enabled)
        ' Save is switched back on by hand, so the check that runs when saving is tested on its
        ' own.
        F.BtnSave.Enabled = True
        AnswerAll(Sub() F.BtnSave.PerformClick())
        Assert.Contains("LOCK แล้วแก้ไขไม่ได้", Messages(0))
        ' No invoice row was written for the D/O.
        Assert.Equal(0, Query("SELECT TRANS_NO FROM CS_INVOICE_NEW WHERE TRANS_NO = 'T8SL1'").Rows.Count)
        F.Close()
    End Sub

    ''' <summary>A posted, type-1 tax invoice whose tax number (BOI) is the key DCN01B's grid takes.</summary>
    Private Shared Sub AddTaxInvoice(ByVal InvNo As String, ByVal Boi As String, ByVal Amt As Decimal)
        ' The branch comes from the first row with USE_FLAG '*'. Rows(0) throws if there is none.
        Dim Branch = Query("SELECT ACC_BRANCH_CODE FROM ALVINOR_BRANCH WHERE USE_FLAG = '*'").Rows(0)(0)
        ' BOI holds the tax number. The debit note grid looks up the invoice by this number and
        ' fills DO_NO with INV_NO.
        Query("INSERT INTO CS_INVOICE (INV_NO, INV_DATE, INV_TYPE, DO_TYPE, PRC_TYPE, CUST_CODE, INV_AMT, BOI, T_QTY, T_WT) VALUES (@p0, '2026-12-01', '1', '1', '2', 'T8D', @p2, @p1, 2, 100)", InvNo, Boi, Amt)
        Query("INSERT INTO CS_INVOICE_NEW (TRANS_TYPE, TRANS_NO, TRANS_DATE, VAT_NO, BRANCH_CODE, CUST_CODE, TRANS_AMT, VAT_AMT) VALUES ('1', @p0, '2026-12-01', @p1, @p2, 'T8D', @p3, 0)", InvNo, Boi, Branch, Amt)
    End Sub

    <Fact>
    Public Sub DCN01B_DebitNoteAgainstTwoInvoices_SavedLockedFormShown_LockedMonthRefused()
        AddCustomer("T8D")
        AddTaxInvoice("T8DI1", "T8DB1", 1000D)
        AddTaxInvoice("T8DI2", "T8DB2", 2000D)
        Dim F As New JALTETRA.DCN01B()
        AnswerAll(Sub() F.Show())
        F.RdoFLAG.EditValue = "1"
        F.RdoVAT_PROCESS.EditValue = "1"
        F.LueCUST_CODE.EditValue = "T8D"
        Assert.Equal("T8D CO LTD", F.TbxCUST_NAME.Text)
        F.TbxDESCRPT1.Text = "PRICE CHANGE"
        F.TbxREM1.Text = "NEW PRICE"
        For i As Integer = 0 To 1
            F.GridView1.AddNewRow()
            TypeCell(F.GridControl1, i, "INV_NO", "T8DB" & (i + 1))
            TypeCell(F.GridControl1, i, "NAMT", ((i + 1) * 1100).ToString())
        Next
        F.GridView1.FocusedRowHandle = 0
        Assert.Equal(2, F.DataTable1.Rows.Count)
        ' Typing T8DB2 in the second row filled its DO_NO with T8DI2, the invoice carrying that
        ' BOI.
        Assert.Equal("T8DI2", F.DataTable1.Rows(1)("DO_NO"))
        ' The new amounts 1100 and 2200 against 1000 and 2000 leave differences of 100 + 200 =
        ' 300. The VAT is 21 (7%), so the total is 321.
        Assert.Equal(300D, CDec(F.GridView1.Columns("CAMT").SummaryItem.SummaryValue))
        Assert.Equal(21D, CDec(F.TbxVAT_AMT.EditValue))
        Assert.Equal(321D, CDec(F.TbxTOTAL_AMT.EditValue))
        AnswerAll(Sub() F.BtnSave.PerformClick())
        Assert.Contains("บันทึกข้อมูลเรียบร้อยแล้ว", Messages(0))
        Dim DcNo As String = F.TbxDC_NO.Text
        ' The note's number is DC followed by seven digits.
        Assert.Matches("^DC\d{7}$", DcNo)
        Dim N = Query("SELECT LOCK_FLAG, VAT_NO, TRANS_AMT, VAT_AMT FROM CS_INVOICE_NEW WHERE TRANS_TYPE = '3' AND TRANS_NO = @p0", DcNo).Rows(0)
        Assert.Equal("*", N("LOCK_FLAG"))
        Assert.Equal(F.TbxVAT_NO.Text, N("VAT_NO"))
        Assert.Equal(300D, CDec(N("TRANS_AMT")))
        Assert.Equal(21D, CDec(N("VAT_AMT")))
        Assert.Equal(2, Query("SELECT ITEM FROM CS_DN_CN_ITEM WHERE DC_NO = @p0", DcNo).Rows.Count)
        Assert.Contains("DCN01B_FORM", ViewerPage(F.ReportViewerMini1))
        Assert.Contains(DcNo, ViewerPage(F.ReportViewerMini1))
        F.Close()
        Assert.True(MasterFileTests.Menu().mnuDCN01B.Enabled)

        ' A second look finds it, locked; a note dated in a locked month is refused.
        Dim G As New JALTETRA.DCN01B()
        AnswerAll(Sub() G.Show())
        G.TbxDC_NO.Text = DcNo
        AnswerAll(Sub() MasterFileTests.LeaveBox(G.TbxDC_NO))
        Assert.Contains("ถูก Lock แล้ว", Messages(0))
        Assert.False(G.BtnSave.Enabled)
        Assert.Equal(2, G.DataTable1.Rows.Count)
        Assert.Equal(321D, CDec(G.TbxTOTAL_AMT.EditValue))
        ' Save is re-enabled, the number is cleared and the date is moved into 08/2024. The save
        ' is then a new note in the locked month, which must be refused.
        G.BtnSave.Enabled = True
        G.TbxDC_NO.Text = ""
        G.TbxDC_DATE.Text = "20/08/2024"
        AnswerAll(Sub() G.BtnSave.PerformClick())
        Assert.Contains("LOCK แล้วแก้ไขไม่ได้", Messages(0))
        ' Still only one note exists for the customer, so the refused save added none.
        Assert.Equal(1, Query("SELECT DC_NO FROM CS_DN_CN WHERE CUST_CODE = 'T8D'").Rows.Count)
        G.Close()

        ' Unlocked and saved again after its customer is cancelled, the note keeps its own name and address.
        Query("UPDATE CS_INVOICE_NEW SET LOCK_FLAG = NULL WHERE TRANS_NO = @p0", DcNo)
        ' The customer is cancelled only after the note was first saved. The name and address
        ' asserted below must therefore come from the note's own row.
        Query("UPDATE CS_CUSTOMER SET CANCEL_FLAG = '*' WHERE CUST_CODE = 'T8D'")
        Dim H As New JALTETRA.DCN01B()
        AnswerAll(Sub() H.Show())
        H.TbxDC_NO.Text = DcNo
        AnswerAll(Sub() MasterFileTests.LeaveBox(H.TbxDC_NO))
        AnswerAll(Sub() H.BtnSave.PerformClick())
        Assert.Contains("บันทึกข้อมูลเรียบร้อยแล้ว", Messages(0))
        Dim D = Query("SELECT CUST_NAME, TNAME, ADDRESS1 FROM CS_DN_CN WHERE DC_NO = @p0", DcNo).Rows(0)
        Assert.Equal("T8D CO LTD", D("CUST_NAME").ToString)
        Assert.Equal("OFFICE", D("TNAME").ToString)
        Assert.Equal("ADDR", D("ADDRESS1").ToString)
        H.Close()
    End Sub

    ''' <summary>Notes CRD1 and CRD2 loaded and viewed in turn (the second with "Show Old Amount" ticked): each view shows its own note.</summary>
    <Fact>
    Public Sub DCN01B_SecondNoteViewed_ShowsItsOwnNumber()
        AddCustomer("CRD")
        ' Both notes are inserted directly with no item rows, so each load shows only its header.
        Query("INSERT INTO CS_DN_CN (DC_NO, DC_DATE, FLAG, VAT_PCT, CUST_CODE) VALUES ('CRD1', '2026-12-05', '1', 7, 'CRD'), ('CRD2', '2026-12-06', '1', 7, 'CRD')")
        Dim F As New JALTETRA.DCN01B()
        AnswerAll(Sub() F.Show())
        For Each DcNo In {"CRD1", "CRD2"}
            F.TbxDC_NO.Text = DcNo
            AnswerAll(Sub() MasterFileTests.LeaveBox(F.TbxDC_NO))
            F.XtraTabControl1.SelectedTabPage = F.XtraTabPage2
            ' The box is ticked only on the second pass, for CRD2.
            F.ChkNotShowOldAmt.Checked = (DcNo = "CRD2")
            ' PerformClick is not wrapped in AnswerAll here, so a box raised on this path would
            ' block the test.
            F.BtnViewReport.PerformClick()
            Assert.Contains(DcNo, ViewerPage(F.ReportViewerMini1))
        Next
        ' After the second view, nothing left over from CRD1 may remain on the page.
        Assert.DoesNotContain("CRD1", ViewerPage(F.ReportViewerMini1))
        ' The regex allows any run of spaces before the equals sign in the parameter line.
        Assert.Matches("NotShowOldPrice += N", ViewerPage(F.ReportViewerMini1))
        F.Close()
    End Sub
End Class
