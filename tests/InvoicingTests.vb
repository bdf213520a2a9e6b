Imports Xunit
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' Tax invoices from a D/O: CSP10D (12 lines or fewer in one call, more line by line; the truck-charge
''' variant), CSP10J (PDS invoice), and CSP18S (a customer's form and statement views).
''' </summary>
Public Class InvoicingTests

    ''' <summary>
    ''' xUnit builds a new instance of the class for every test, so each test here starts on the
    ''' first server whatever an earlier test switched to.
    ''' </summary>
    Public Sub New()
        UseFirstServer()
    End Sub

    ''' <summary>Runs Action while every modal box (message, print dialog) is closed; message texts go to Messages.</summary>
    Private Shared Sub AnswerAll(ByVal Action As Action)
        ' Cleared first so that Messages(0) in the asserts after a call is the first box raised by
        ' this Action, not one left over from an earlier step.
        Messages.Clear()
        ' A Windows Forms timer ticks through the message loop on the UI thread, so it still fires
        ' while a modal box runs its own loop inside Action; every 50 ms it sweeps the open forms.
        Dim T As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler T.Tick, Sub()
                               ' ToList takes a snapshot, because closing a form inside the loop
                               ' removes it from Application.OpenForms and would change the
                               ' collection being walked.
                               For Each F As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   If F.GetType().Name.Contains("MessageBox") Then
                                       ' A message box is known by its type name, and its text is
                                       ' read from every private String field, joined with spaces;
                                       ' text and caption may both land in one entry, which is why
                                       ' the tests use Contains rather than Equal.
                                       Messages.Add(String.Join(" ", F.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
                                                   .Where(Function(fi) fi.FieldType Is GetType(String)).Select(Function(fi) CStr(fi.GetValue(F)))))
                                       F.Close()
                                   ElseIf F.Modal Then
                                       ' Any other modal form, such as a print dialog, is closed
                                       ' without its text being kept, so Messages holds only
                                       ' message boxes.
                                       F.Close()
                                   End If
                               Next
                           End Sub
        T.Start()
        Try
            Action()
        Finally
            ' Stopped and disposed in Finally so a failing Action does not leave a timer closing
            ' forms during later tests.
            T.Stop()
            T.Dispose()
        End Try
    End Sub

    ''' <summary>A customer with a credit line and validity, and a D/O of Lines lines priced by its P/O (10 a kg).</summary>
    Private Shared Sub AddDO(ByVal Cust As String, ByVal DONo As String, ByVal Lines As Integer, Optional ByVal DoDate As String = "2026-12-10", Optional ByVal DoType As String = "1")
        ' The customer, its credit balance and its P/O are added only the first time a code is
        ' used, so one test can hang two D/Os on the same customer, as the truck-charge test does
        ' with T2IT.
        If Query("SELECT CUST_CODE FROM CS_CUSTOMER WHERE CUST_CODE = @p0", Cust).Rows.Count = 0 Then
            Query("INSERT INTO CS_CUSTOMER (CUST_CODE, CUST_ABV, CUST_NAME, ADDRESS1, CREDIT, SPC_TWOLINE, CPO_FLAG) VALUES (@p0, @p0, @p1, 'ADDR', 30, 'N', 'N')", Cust, Cust & " CO LTD")
            ' A credit line of 10,000,000 with nothing used keeps the credit check out of the way;
            ' the validity date here is what CSP10D shows in TbxValidityDate.
            Query("INSERT INTO CS_CREDIT_BALANCE (CUST_CODE, CREDIT_TERM, CREDIT_LINE, TOTAL_AMT, VALIDITY_DATE) VALUES (@p0, 30, 10000000, 0, '2027-12-31')", Cust)
            ' The P/O price of 10 is applied per kg of each line's weight: a line of 300 kg comes
            ' to 3000.
            Query("INSERT INTO CS_CUSTOMER_PO (CUST_CODE, CPO_NO, MAT_CODE, SIZE, PRC_TYPE, PRICE) VALUES (@p0, @p1, 'T2M', '1.0X100', '2', 10)", Cust, "PO-" & Cust)
        End If
        ' ORDER_NO is set to the customer's own P/O number, which is how the invoice finds its
        ' price; DoDate fills both DO_DATE and OUT_DATE.
        Query("INSERT INTO CS_DO (DO_NO, DO_DATE, OUT_DATE, DO_TYPE, SALE_TYPE, ORDER_NO, DUE_DATE, CUST_CODE, SALEMAN) VALUES (@p0, @p1, @p1, @p2, '1', @p3, '2027-01-09', @p4, 'SALE')", DONo, DoDate, DoType, "PO-" & Cust, Cust)
        For i As Integer = 1 To Lines
            ' Line i weighs 100 × i kg and carries pack DONo-Pi; three lines give 100 + 200 + 300
            ' = 600 kg, so 6000 at 10 a kg.
            Query("INSERT INTO CS_DO_ITEM (DO_NO, ITEM, PACK_NO, MAT_NO, MAT_CODE, SIZE, DO_QTY, DO_WT) VALUES (@p0, @p1, @p2, 'MC1', 'T2M', '1.0X100', 1, @p3)", DONo, i, DONo & "-P" & i, 100 * i)
        Next
    End Sub

    Private Shared Function OpenCSP10D(ByVal DONo As String, Optional ByVal Trackage As Boolean = False) As JALTETRA.CSP10D
        ' Called again here because some tests open a CSP10D after other screens within the same
        ' test.
        UseFirstServer()
        ' TRACKAGE_ONLY is set before Show, so the screen already knows its mode when it loads.
        Dim F As New JALTETRA.CSP10D With {.TRACKAGE_ONLY = Trackage}
        F.Show()
        F.TbxINV_NO.Text = DONo
        ' Leaving the number box is what loads the D/O; it runs inside AnswerAll because the load
        ' itself may raise boxes (lock, cancelled, unknown D/O), which the tests then read from
        ' Messages.
        AnswerAll(Sub() MasterFileTests.LeaveBox(F.TbxINV_NO))
        Return F
    End Function

    Private Shared Function ViewerPage(ByVal V As JALTETRA.ReportViewerMini) As String
        ' The viewer's source is cast to ReportDocument, and PageLines with the viewer's parameter
        ' values gives the page text, so a test can look for both the report name and a D/O number
        ' in it.
        Dim R As ReportDocument = CType(V.CrystalReportViewer1.ReportSource, ReportDocument)
        Return String.Join(vbLf, R.PageLines(V.CrystalReportViewer1.ParameterFieldInfo))
    End Function

    <Fact>
    Public Sub CSP10D_InvoiceFromThreeLineDO_RunningNumberLockedAndFormShown()
        ' The menu item is switched off first, so the assert after Close shows that closing the
        ' screen turns it back on.
        MasterFileTests.Menu().mnuCSP10D.Enabled = False
        AddDO("T2IC", "T2D3", 3)
        Dim F = OpenCSP10D("T2D3")
        Assert.Empty(Messages)
        Assert.Equal("31/12/2027", F.TbxValidityDate.Text)
        Assert.Equal(3, F.DataTable1.Rows.Count)
        ' Three lines of 100, 200 and 300 kg at 10 a kg: 1000 + 2000 + 3000 = 6000.
        Assert.Equal(6000D, CDec(F.GridView1.Columns("INV_AMT").SummaryItem.SummaryValue))
        ' 420 is 7% of 6000.
        Assert.Equal(420D, CDec(F.TbxVAT_AMT.EditValue))
        Assert.True(F.BtnSave.Enabled)
        AnswerAll(Sub() F.BtnSave.PerformClick())
        ' The running number is stored in BOI of CS_INVOICE, and it must match both the screen and
        ' VAT_NO in CS_INVOICE_NEW below.
        Dim Running As String = Query("SELECT BOI FROM CS_INVOICE WHERE INV_NO = 'T2D3'").Rows(0)(0).ToString()
        Assert.Matches("^2612\d{5}$", Running)
        Assert.Equal(Running, F.TbxRUNNING.Text)
        ' TRANS_TYPE '1' is the kind of row that a D/O invoice writes to CS_INVOICE_NEW; LOCK_FLAG
        ' '*' marks it locked right after Save.
        Dim N = Query("SELECT LOCK_FLAG, VAT_NO, TRANS_AMT, VAT_AMT FROM CS_INVOICE_NEW WHERE TRANS_TYPE = '1' AND TRANS_NO = 'T2D3'").Rows(0)
        Assert.Equal("*", N("LOCK_FLAG"))
        Assert.Equal(Running, N("VAT_NO"))
        Assert.Equal(6000D, CDec(N("TRANS_AMT")))
        Assert.Equal(420D, CDec(N("VAT_AMT")))
        Assert.Equal(3, Query("SELECT ITEM FROM CS_INVOICE_ITEM WHERE INV_NO = 'T2D3'").Rows.Count)
        ' INV_FLAG '*' on the D/O is what PFP006 shows as the ticked invoiced box further down.
        Assert.Equal("*", Query("SELECT INV_FLAG FROM CS_DO WHERE DO_NO = 'T2D3'").Rows(0)(0))
        Dim Page As String = ViewerPage(F.ReportViewerMini1)
        Assert.Contains("CSP10D_1L_FORM", Page)
        Assert.Contains("T2D3", Page)
        F.Close()
        Assert.True(MasterFileTests.Menu().mnuCSP10D.Enabled)

        ' The invoice is seen, locked, in PFP006 (D/O invoiced) and PFP010 (its header).
        Dim P6 As New JALTETRA.PFP006()
        P6.Show()
        P6.TbxDO_NO.Text = "T2D3"
        MasterFileTests.LeaveBox(P6.TbxDO_NO)
        Assert.True(P6.ChkINV_FLAG.Checked)
        P6.Close()
        Dim P10 As New JALTETRA.PFP010()
        P10.Show()
        P10.TbxINV_NO.Text = "T2D3"
        MasterFileTests.LeaveBox(P10.TbxINV_NO)
        ' Parsed with CDec and formatted again so the check does not hang on how the box formats
        ' the amount.
        Assert.Equal("6000.00", CDec(P10.TbxINV_AMT.Text).ToString("0.00"))
        Assert.Equal("10/12/2026", P10.TbxINV_DATE.Text)
        P10.Close()

        ' Opened again, the invoiced D/O is refused: it is locked, Save stays off, the number is shown.
        Dim G = OpenCSP10D("T2D3")
        ' Messages(0) comes from the load inside OpenCSP10D, since OpenCSP10D clears Messages
        ' before leaving the box.
        Assert.Contains("Invoice Lock", Messages(0))
        Assert.False(G.BtnSave.Enabled)
        Assert.Equal(Running, G.TbxRUNNING.Text)
        AnswerAll(Sub()
                      ' The report button sits on the second tab page, which is selected first, as
                      ' a user would.
                      G.XtraTabControl1.SelectedTabPage = G.XtraTabPage2
                      G.BtnViewReport.PerformClick()
                  End Sub)
        Assert.Contains("CSP10D_1L_FORM", ViewerPage(G.ReportViewerMini1))
        ' Should Save be pressed anyway, the procedure refuses the locked invoice and keeps its number.
        G.BtnSave.Enabled = True
        AnswerAll(Sub() G.BtnSave.PerformClick())
        Assert.Contains("Invoice is locked.", Messages(0))
        ' VAT_NO is unchanged, so the refused save did not hand out a new running number.
        Assert.Equal(Running, Query("SELECT VAT_NO FROM CS_INVOICE_NEW WHERE TRANS_NO = 'T2D3'").Rows(0)(0))
        G.Close()
    End Sub

    <Fact>
    Public Sub CSP10D_FourteenLineDO_SavedLineByLine_AllLinesAndAttachForm()
        ' Fourteen lines is more than twelve, so Save takes the line-by-line path.
        AddDO("T2IC", "T2D14", 14)
        Dim F = OpenCSP10D("T2D14")
        Assert.Equal(14, F.DataTable1.Rows.Count)
        AnswerAll(Sub() F.BtnSave.PerformClick())
        Assert.Contains("บันทึกข้อมูลเรียบร้อยแล้ว", Messages(0))
        Dim Items = Query("SELECT ITEM, PACK_NO, INV_WT, INV_AMT FROM CS_INVOICE_ITEM WHERE INV_NO = 'T2D14' ORDER BY ITEM")
        Assert.Equal(14, Items.Rows.Count)
        Assert.Equal("T2D14-P14", Items.Rows(13)("PACK_NO"))
        Assert.Equal(14000D, CDec(Items.Rows(13)("INV_AMT")))
        ' The weights add up to 100 × (1 + 2 + … + 14) = 10500 kg, so 105000 at 10 a kg.
        Assert.Equal(105000D, CDec(Query("SELECT INV_AMT FROM CS_INVOICE WHERE INV_NO = 'T2D14'").Rows(0)(0)))
        Assert.Equal("*", Query("SELECT LOCK_FLAG FROM CS_INVOICE_NEW WHERE TRANS_NO = 'T2D14'").Rows(0)(0))
        Assert.Matches("^2612\d{5}$", F.TbxRUNNING.Text)
        ' A D/O of many lines gets the multi-item form in the first viewer and an attachment sheet
        ' in the second.
        Assert.Contains("CSP10D_1L_FORM_MULTIITEM", ViewerPage(F.ReportViewerMini1))
        Assert.Contains("CSP10D1L_MULTIITEM_ATTACH", ViewerPage(F.ReportViewerMini2))
        F.Close()
    End Sub

    <Fact>
    Public Sub CSP10D_LockedMonthRefused_CancelledAndUnknownDORefused_NothingSaved()
        ' The D/O below is dated in this locked month, so its invoice would fall in it too.
        Query("INSERT INTO CS_YEARMONTH_LOCK (LOCK_YEAR, LOCK_MONTH, LOCK_FLAG) VALUES (2026, 6, '*')")
        AddDO("T2IL", "T2DLK", 2, "2026-06-15")
        Dim F = OpenCSP10D("T2DLK")
        Assert.Contains("LOCK ประมวลผลข้อมูลแล้ว แก้ไขไม่ได้", Messages(0))
        Assert.False(F.BtnSave.Enabled)
        ' Even with Save pressed, the invoice date in the locked month is refused before anything is written.
        F.BtnSave.Enabled = True
        AnswerAll(Sub() F.BtnSave.PerformClick())
        Assert.Contains("LOCK แล้วแก้ไขไม่ได้", Messages(0))
        ' No invoice header exists afterwards, so the refusal came before any write.
        Assert.Equal(0, Query("SELECT INV_NO FROM CS_INVOICE WHERE INV_NO = 'T2DLK'").Rows.Count)
        F.Close()

        AddDO("T2IL", "T2DCX", 1)
        ' CANCEL_FLAG '*' on CS_DO marks the D/O cancelled.
        Query("UPDATE CS_DO SET CANCEL_FLAG = '*' WHERE DO_NO = 'T2DCX'")
        F = OpenCSP10D("T2DCX")
        Assert.Contains("DO-NO นี้ได้ถูกยกเลิกแล้ว", Messages(0))
        Assert.False(F.BtnSave.Enabled)
        F.Close()
        ' No D/O with this number was ever added.
        F = OpenCSP10D("T2NODO")
        Assert.Contains("ไม่มี D/O อ้างอิง", Messages(0))
        F.Close()

        ' A saved invoice of a customer cancelled since still opens, with its lines and the customer's name.
        AddDO("T2IX", "T2DIX", 1)
        ' An invoice header, one line and a locked CS_INVOICE_NEW row are written directly, as if
        ' saved earlier; BOI holds the running number shown on reload.
        Query("INSERT INTO CS_INVOICE (INV_NO, INV_DATE, PRC_TYPE, CUST_CODE, BOI) VALUES ('T2DIX', '2026-12-10', '2', 'T2IX', 'T2BIX')")
        Query("INSERT INTO CS_INVOICE_ITEM (INV_NO, ITEM, PACK_NO, PRICE, INV_AMT) VALUES ('T2DIX', 1, 'T2DIX-P1', 10, 1000)")
        Query("INSERT INTO CS_INVOICE_NEW (TRANS_TYPE, TRANS_NO, LOCK_FLAG) VALUES ('1', 'T2DIX', '*')")
        Query("UPDATE CS_CUSTOMER SET CANCEL_FLAG = '*' WHERE CUST_CODE = 'T2IX'")
        F = OpenCSP10D("T2DIX")
        ' Single proves that the lock notice is the only box: the customer's cancel flag raises
        ' nothing more.
        Assert.Contains("Invoice Lock", Messages.Single())
        Assert.Equal("T2BIX", F.TbxRUNNING.Text)
        Assert.Equal(1, F.DataTable1.Rows.Count)
        Assert.Equal("T2IX CO LTD", F.TbxCUST_NAME.Text)
        F.Close()
    End Sub

    <Fact>
    Public Sub CSP10D_CreditLineExceededRefused_PriceNotApprovedRefused()
        AddDO("T2ICR", "T2DCR", 2)
        ' With a line of 3000 and 500 already used, an invoice of 3000 (two lines, 300 kg at 10)
        ' plus its VAT goes past what is left.
        Query("UPDATE CS_CREDIT_BALANCE SET CREDIT_LINE = 3000, TOTAL_AMT = 500 WHERE CUST_CODE = 'T2ICR'")
        Dim F = OpenCSP10D("T2DCR")
        Assert.True(F.BtnSave.Enabled)
        AnswerAll(Sub() F.BtnSave.PerformClick())
        Assert.Contains("เกินยอดเครดิตแล้ว", Messages(0))
        Assert.Equal(0, Query("SELECT INV_NO FROM CS_INVOICE WHERE INV_NO = 'T2DCR'").Rows.Count)
        F.Close()

        ' NEW_PRICE on the P/O makes the load refuse the D/O with a message naming that P/O and
        ' keeps Save off.
        Query("UPDATE CS_CUSTOMER_PO SET NEW_PRICE = 12 WHERE CUST_CODE = 'T2ICR'")
        F = OpenCSP10D("T2DCR")
        Assert.Contains("PO-T2ICR", Messages.Last())
        Assert.False(F.BtnSave.Enabled)
        F.Close()

        ' For a customer that must quote its P/O, an order number it does not have is refused.
        Query("UPDATE CS_CUSTOMER SET CPO_FLAG = 'Y' WHERE CUST_CODE = 'T2ICR'")
        F = OpenCSP10D("T2DCR")
        F.TbxORDER_NO.Text = "NO-SUCH-PO"
        AnswerAll(Sub() MasterFileTests.LeaveBox(F.TbxORDER_NO))
        Assert.Contains("CUSTOMER P/O", Messages(0))
        F.Close()

        ' For a customer priced by its P/O, a cancelled D/O line is neither listed nor priced, on load or reload.
        AddDO("T2ICC", "T2DCC", 2)
        Query("UPDATE CS_CUSTOMER SET CPO_FLAG = 'Y' WHERE CUST_CODE = 'T2ICC'")
        Query("UPDATE CS_DO_ITEM SET CANCEL_FLAG = '*' WHERE DO_NO = 'T2DCC' AND ITEM = 2")
        F = OpenCSP10D("T2DCC")
        Assert.Equal(1, F.DataTable1.Rows.Count)
        Assert.Equal(1000D, CDec(F.GridView1.Columns("INV_AMT").SummaryItem.SummaryValue))
        ' Reload must apply the same cancel filter as the first load.
        F.btnReLoad.PerformClick()
        Assert.Equal(1, F.DataTable1.Rows.Count)
        F.Close()
    End Sub

    <Fact>
    Public Sub CSP10D_TruckChargeMenuOnlyTakesTruckChargeDOs()
        AddDO("T2IT", "T2DTR", 1)
        AddDO("T2IT", "T2DPL", 1)
        ' Only T2DTR's pack gets a finished-goods row with OUT_MC '1'; that is the one difference
        ' between the two D/Os here.
        Query("INSERT INTO CS_FINISH_GOODS (PACK_NO, OUT_MC) VALUES ('T2DTR-P1', '1')")
        MasterFileTests.Menu().mnuCSP10D2.Enabled = False
        ' In truck-charge mode the plain D/O T2DPL is refused with a message containing TRACKAGE,
        ' and no lines are loaded.
        Dim F = OpenCSP10D("T2DPL", True)
        Assert.Contains("TRACKAGE", Messages(0))
        Assert.Equal(0, F.DataTable1.Rows.Count)
        F.TbxINV_NO.Text = "T2DTR"
        AnswerAll(Sub() MasterFileTests.LeaveBox(F.TbxINV_NO))
        Assert.Empty(Messages)
        Assert.True(F.BtnSave.Enabled)
        AnswerAll(Sub() F.BtnSave.PerformClick())
        Assert.Equal("*", Query("SELECT LOCK_FLAG FROM CS_INVOICE_NEW WHERE TRANS_NO = 'T2DTR'").Rows(0)(0))
        ' Its look-up lists truck-charge invoices only.
        F.TbxINV_NO.Text = "T2D"
        F.TbxINV_NO.popupTextbox.ShowPopup()
        Dim Found = CType(F.TbxINV_NO.GridControl1.DataSource, DataTable)
        Assert.Equal("T2DTR", Found.Rows.Cast(Of DataRow)().Select(Function(r) r("INV_NO").ToString()).Single())
        F.Close()
        Assert.True(MasterFileTests.Menu().mnuCSP10D2.Enabled)
        ' Opened in plain mode, the truck-charge D/O is refused in turn.
        Dim G = OpenCSP10D("T2DTR")
        Assert.Contains("D/O ธรรมดา", Messages(0))
        G.Close()
    End Sub

    <Fact>
    Public Sub CSP10J_PdsInvoiceFromDO_PricesTyped_SavedLockedAndReloaded()
        ' DO_TYPE "4" is the D/O kind that CSP10J takes.
        AddDO("T2IJ", "T2DJ", 2, DoType:="4")
        UseFirstServer()
        MasterFileTests.Menu().mnuCSP10J.Enabled = False
        Dim F As New JALTETRA.CSP10J()
        F.Show()
        F.TbxINV_NO.Text = "T2DJ"
        AnswerAll(Sub() MasterFileTests.LeaveBox(F.TbxINV_NO))
        Assert.Empty(Messages)
        Assert.Equal(2, F.DataTable1.Rows.Count)
        For i As Integer = 0 To 1
            ' The row is focused before its price is set, so the screen's handlers work on the row
            ' being changed.
            F.GridView1.FocusedRowHandle = i
            F.GridView1.SetRowCellValue(i, F.GridView1.Columns("PRICE"), 5D)
        Next
        ' Lines of 100 and 200 kg at 5 a kg: 500 + 1000 = 1500.
        Assert.Equal(1500D, CDec(F.GridView1.Columns("INV_AMT").SummaryItem.SummaryValue))
        AnswerAll(Sub() F.BtnSave.PerformClick())
        Assert.Contains("บันทึกข้อมูลเรียบร้อยแล้ว", Messages(0))
        Dim Items = Query("SELECT PACK_NO, PRICE, INV_AMT FROM CS_INVOICE_ITEM WHERE INV_NO = 'T2DJ' ORDER BY ITEM")
        Assert.Equal(2, Items.Rows.Count)
        Assert.Equal(1000D, CDec(Items.Rows(1)("INV_AMT")))
        Dim N = Query("SELECT LOCK_FLAG, VAT_NO, VAT_AMT FROM CS_INVOICE_NEW WHERE TRANS_NO = 'T2DJ'").Rows(0)
        Assert.Equal("*", N("LOCK_FLAG"))
        ' 105 is 7% of 1500.
        Assert.Equal(105D, CDec(N("VAT_AMT")))
        Assert.Equal(N("VAT_NO").ToString(), F.TbxRUNNING.Text)
        Assert.Contains("CSP10J_2L_FORM", ViewerPage(F.ReportViewerMini1))
        ' Reload after saving still lists both lines.
        F.btnReLoad.PerformClick()
        Assert.Equal(2, F.DataTable1.Rows.Count)
        F.Close()
        Assert.True(MasterFileTests.Menu().mnuCSP10J.Enabled)
        ' A second look shows the saved prices and refuses to save again.
        Dim G As New JALTETRA.CSP10J()
        G.Show()
        G.TbxINV_NO.Text = "T2DJ"
        AnswerAll(Sub() MasterFileTests.LeaveBox(G.TbxINV_NO))
        Assert.Contains("Invoice Lock", Messages(0))
        Assert.False(G.BtnSave.Enabled)
        ' The second look reads back the saved prices, so the total is again 1500.
        Assert.Equal(1500D, CDec(G.GridView1.Columns("INV_AMT").SummaryItem.SummaryValue))
        G.Close()

        ' For a customer priced by its P/O, a cancelled D/O line is neither listed nor priced, on load or reload.
        AddDO("T2IJP", "T2DJP", 2, DoType:="4")
        Query("UPDATE CS_CUSTOMER SET CPO_FLAG = 'Y' WHERE CUST_CODE = 'T2IJP'")
        Query("UPDATE CS_DO_ITEM SET CANCEL_FLAG = '*' WHERE DO_NO = 'T2DJP' AND ITEM = 2")
        Dim H As New JALTETRA.CSP10J()
        H.Show()
        H.TbxINV_NO.Text = "T2DJP"
        AnswerAll(Sub() MasterFileTests.LeaveBox(H.TbxINV_NO))
        Assert.Equal(1, H.DataTable1.Rows.Count)
        Assert.Equal(1000D, CDec(H.GridView1.Columns("INV_AMT").SummaryItem.SummaryValue))
        H.btnReLoad.PerformClick()
        Assert.Equal(1, H.DataTable1.Rows.Count)
        H.Close()
    End Sub

    <Fact>
    Public Sub CSP18S_CustomerFormAndStatementViews()
        UseFirstServer()
        AddDO("T2IS", "T2DS", 1)
        MasterFileTests.Menu().mnuCSP18S.Enabled = False
        Dim F As New JALTETRA.CSP18S()
        F.Show()
        ' With no customer chosen, the view is refused with a message that mentions Customer.
        AnswerAll(Sub() F.BtnViewReport.PerformClick())
        Assert.Contains("Customer", Messages(0))
        ' Setting EditValue alone fills the customer name, with no Leave needed.
        F.LueCUST_CODE.EditValue = "T2IS"
        Assert.Equal("T2IS CO LTD", F.TbxCUST_NAME.Text)
        AnswerAll(Sub() F.BtnViewReport.PerformClick())
        Assert.Empty(Messages)
        ' The form view goes to the first viewer and the statement view to the second.
        Assert.Contains("CSP10D_2L_SR_FORM", ViewerPage(F.ReportViewerMini1))
        Assert.Contains("T2IS", ViewerPage(F.ReportViewerMini1))
        Assert.Contains("CSR090", ViewerPage(F.ReportViewerMini2))
        F.Close()
        Assert.True(MasterFileTests.Menu().mnuCSP18S.Enabled)
    End Sub

    <Fact>
    Public Sub CSP10S_DOOfCustomerWithoutPO_LoadedAndSaved()
        ' Without a P/O the load query's PRC_TYPE is the number 2, which it compares with '2'.
        AddDO("T2SN", "T2SN1", 2)
        ' Deleting the P/O leaves the customer with no price source, which is the case the comment
        ' above describes.
        Query("DELETE FROM CS_CUSTOMER_PO WHERE CUST_CODE = 'T2SN'")
        Dim F As New JALTETRA.CSP10S()
        ' Shown inside AnswerAll because opening the screen may raise boxes of its own.
        AnswerAll(Sub() F.Show())
        F.LueCUST_CODE.EditValue = "T2SN"
        F.RdoPRC_TYPE.EditValue = "2"
        ' Leaving the customer box, as a user would, after both the customer and the price type
        ' are set.
        AnswerAll(Sub() MasterFileTests.LeaveBox(F.LueCUST_CODE))
        F.CboDONO.Text = "T2SN1"
        ' Add loads the chosen D/O's lines into the grid; no box is expected.
        AnswerAll(Sub() F.BtnAdd.PerformClick())
        Assert.Empty(Messages)
        Assert.Equal(2, F.DataTable1.Rows.Count)
        AnswerAll(Sub() F.BtnSave.PerformClick())
        Assert.Contains("บันทึกข้อมูลเรียบร้อยแล้ว", Messages(0))
        ' TRANS_TYPE '1' with LOCK_FLAG '*' shows this screen writes the same locked row as
        ' CSP10D.
        Assert.Equal("*", Query("SELECT LOCK_FLAG FROM CS_INVOICE_NEW WHERE TRANS_TYPE = '1' AND TRANS_NO = 'T2SN1'").Rows(0)(0))
        F.Close()
    End Sub
End Class
