Imports Xunit
Imports DevExpress.XtraEditors

''' <summary>
''' The screens PF001, PF005, CSP10G, CSP10ND, CSP18, CSP18T, CSP51, CSP51A, CSP56 -
''' each opened from its menu item in the main window, as a user does.
''' </summary>
Public Class NewScreenTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test here starts on the first server.
    ''' </summary>
    Public Sub New()
        UseFirstServer()
    End Sub

    ''' <summary>Clicks Item in a fresh main window; returns the child it opened (the item is then off).</summary>
    Private Shared Function Open(Of T As Form)(ByVal Item As Func(Of JALTETRA.MainMenu, DevExpress.XtraBars.BarButtonItem), ByRef M As JALTETRA.MainMenu) As T
        ' Each call builds its own main window, so a test never sees screens that another test
        ' left open.
        M = OpenMainWindow()
        ' The copy is needed because a Visual Basic lambda may not capture a ByRef parameter.
        Dim Mw = M
        DocumentTests.AnswerAll(Sub() Item(Mw).PerformClick())
        ' The item stays off while its screen is open; CloseAll checks that closing the screen
        ' turns it back on.
        Assert.False(Item(M).Enabled)
        ' Last picks the newest child of the requested type.
        Return M.MdiChildren.OfType(Of T)().Last()
    End Function

    ''' <summary>Closes F and the main window after checking that F handed its menu item back.</summary>
    Private Shared Sub CloseAll(ByVal F As Form, ByVal M As JALTETRA.MainMenu, ByVal Item As DevExpress.XtraBars.BarButtonItem)
        ' The child is closed before the check, since closing it is what re-enables the item; the
        ' main window is closed last.
        DocumentTests.AnswerAll(Sub() F.Close())
        Assert.True(Item.Enabled)
        M.Close()
    End Sub

    Private Shared Sub Click(ByVal B As SimpleButton)
        ' Routed through AnswerAll so that message boxes raised by the click are answered and
        ' their text lands in Messages.
        DocumentTests.AnswerAll(Sub() B.PerformClick())
    End Sub

    Private Shared Sub Leave(ByVal C As Control, ByVal Text As String)
        ' The text is set before the Leave handling runs, so the handler sees the value, as when a
        ' user types and tabs away.
        C.Text = Text
        DocumentTests.AnswerAll(Sub() MasterFileTests.LeaveBox(C))
    End Sub

    <Fact>
    Public Sub PF001_FindsACoil_RefusesEmptyAndUnknownNumbers()
        DocumentTests.AddCustomer("T15C")
        ' The coil's consign flag is '*', which the screen must show as a ticked box.
        Query("INSERT INTO CS_MOTHER_COIL (MAT_NO, MAT_CODE, SIZE, IN_DATE, IN_QTY, IN_WT, CONSIGN_FLAG) VALUES ('T15MC1', 'T8M', '1.0X1219', '2026-12-05', 1, 8123.5, '*')")
        Dim M As JALTETRA.MainMenu = Nothing
        Dim F = Open(Of JALTETRA.PF001)(Function(x) x.mnuPF001, M)
        ' With the number box still empty, Find must refuse before it looks anything up.
        Click(F.BtnFind)
        Assert.Contains("Please Fill [Mat No] Before Find.", Messages(0))
        F.TbxMAT_NO.Text = "T15MC1"
        Click(F.BtnFind)
        Assert.Empty(Messages)
        ' The spec is not part of the inserted row, so this checks a lookup beyond the coil table.
        Assert.Equal("SPCC", F.TbxMAT_SPEC.Text)
        ' The stored date comes back in day/month/year form.
        Assert.Equal("05/12/2026", F.TbxIN_DATE.Text)
        Assert.Equal(8123.5D, CDec(F.TbxIN_WT.Text))
        Assert.True(F.ChkCONSIGN_FLAG.Checked)
        F.TbxMAT_NO.Text = "T15NONE"
        Click(F.BtnFind)
        Assert.Contains("Mat No [T15NONE] Not Found.", Messages(0))
        ' A miss also clears what the previous find filled in.
        Assert.Equal("", F.TbxMAT_SPEC.Text)
        CloseAll(F, M, M.mnuPF001)
    End Sub

    <Fact>
    Public Sub PF005_FindsAPack_RefusesEmptyAndUnknownNumbers()
        DocumentTests.AddCustomer("T15C")
        Query("INSERT INTO CS_FINISH_GOODS (PACK_NO, MAT_NO, MAT_CODE, CUST_CODE, SIZE, IN_DATE, REMAIN_QTY, REMAIN_WT, OUT_MC, CHGSPEC_FLAG, NEW_SPEC) " &
              "VALUES ('T15FG1', 'T15MC1', 'T8M', 'T15C', '1.0X100', '2026-12-06', 3, 456, '1', '*', 'SPHC')")
        Dim M As JALTETRA.MainMenu = Nothing
        Dim F = Open(Of JALTETRA.PF005)(Function(x) x.mnuPF005, M)
        Click(F.BtnFind)
        Assert.Contains("Please Fill [Pack No] Before Find.", Messages(0))
        ' Leaving the number box looks the pack up; no Find click is needed.
        Leave(F.TbxPACK_NO, "T15FG1")
        Assert.Empty(Messages)
        Assert.Equal("T15C", F.TbxCUST_CODE.Text)
        Assert.Equal("SPHC", F.TbxNEW_SPEC.Text)
        ' These come from the inserted row: customer, new spec, OUT_MC, remaining weight, and the
        ' '*' flag as a ticked box.
        Assert.Equal("1", F.TbxOUT_MC.Text)
        Assert.Equal(456D, CDec(F.TbxREMAIN_WT.Text))
        Assert.True(F.ChkCHGSPEC_FLAG.Checked)
        F.TbxPACK_NO.Text = "T15NONE"
        Click(F.BtnFind)
        Assert.Contains("Pack No [T15NONE] Not Found.", Messages(0))
        CloseAll(F, M, M.mnuPF005)
    End Sub

    <Fact>
    Public Sub CSP10G_PacksTypedOneByOne_SavedLockedAndFoundAgain()
        DocumentTests.AddCustomer("T15G")
        For i As Integer = 1 To 2
            Query("INSERT INTO CS_FINISH_GOODS (PACK_NO, MAT_CODE, CUST_CODE, SIZE, CONSIGN_FLAG, IN_DATE, REMAIN_QTY, REMAIN_WT, WH_CODE) " &
                  "VALUES (@p0, 'T8M', 'T15G', '1.0X100', '*', '2026-12-05', 1, @p1, 'W1GD')", "T15GK" & i, 100 * i)
        Next
        Dim M As JALTETRA.MainMenu = Nothing
        Dim F = Open(Of JALTETRA.CSP10G)(Function(x) x.mnuCSP10G, M)
        ' The load-table button stays hidden on this screen.
        Assert.False(F.BtnLoadTable.Visible)
        Click(F.BtnSave)
        ' A save with nothing chosen is refused first, on the term.
        Assert.Contains("กรุณากรอก Term ก่อนสั่งบันทึก", Messages(0))
        F.LueCUST_CODE.EditValue = "T15G"
        F.RdoPRC_TYPE.EditValue = "2"
        For i As Integer = 0 To 1
            F.GridView1.AddNewRow()
            ' The packs weigh 100 and 200 according to the inserts; at a price of 1.5 they give
            ' 150 and 300, so 450 in all.
            DocumentTests.TypeCell(F.GridControl1, i, "PACK_NO", "T15GK" & (i + 1))
            DocumentTests.TypeCell(F.GridControl1, i, "PRICE", "1.5")
        Next
        ' Moving the focused row posts the row being edited, so the summary counts it.
        F.GridView1.FocusedRowHandle = 0
        Assert.Equal(2, F.DataTable1.Rows.Count)
        Assert.Equal(450D, CDec(F.GridView1.Columns("INV_AMT").SummaryItem.SummaryValue))
        Click(F.BtnSave)
        Assert.Contains("บันทึกข้อมูลเรียบร้อยแล้ว", Messages.Last())
        ' The number shown after the save is the number the invoice was stored under.
        Dim InvNo As String = F.TbxINV_NO.Text
        ' Invoices from this screen are stored with TRANS_TYPE '1'.
        Dim N = Query("SELECT LOCK_FLAG, TRANS_AMT, VAT_AMT FROM CS_INVOICE_NEW WHERE TRANS_TYPE = '1' AND TRANS_NO = @p0", InvNo).Rows(0)
        Assert.Equal("*", N("LOCK_FLAG"))
        Assert.Equal(450D, CDec(N("TRANS_AMT")))
        ' 31.5 is 7% of 450.
        Assert.Equal(31.5D, CDec(N("VAT_AMT")))
        ' Reopening a saved invoice reports it as locked but still loads its two lines.
        Leave(F.TbxINV_NO, InvNo)
        Assert.Contains("Invoice Lock", Messages(0))
        Assert.Equal(2, F.DataTable1.Rows.Count)
        ' A price typed on a new line before its pack number gives that line no amount, and no error.
        F.GridView1.AddNewRow()
        DocumentTests.TypeCell(F.GridControl1, 2, "PRICE", "1.5")
        ' With no pack there is no weight, so the amount is 0 and no error is raised.
        Assert.Equal(0D, CDec(F.GridView1.GetDataRow(F.GridView1.FocusedRowHandle)("INV_AMT")))
        CloseAll(F, M, M.mnuCSP10G)
    End Sub

    <Fact>
    Public Sub CSP10ND_SecondGradeInvoiceFromDO_SavedLocked_EmptyNumberRefused()
        ' AddDO seeds a delivery order under the number that is then typed as the invoice number.
        DocumentTests.AddDO("T15N", "T15ND1", "2026-12-11")
        Dim M As JALTETRA.MainMenu = Nothing
        Dim F = Open(Of JALTETRA.CSP10ND)(Function(x) x.mnuCSP10ND, M)
        ' The window title starts with the screen's code.
        Assert.StartsWith("CSP10ND", F.Text)
        Leave(F.TbxINV_NO, "")
        ' An empty number leaves saving switched off.
        Assert.False(F.BtnSave.Enabled)
        Leave(F.TbxINV_NO, "T15ND1")
        If F.TbxValidityDate.Text = "" Then F.TbxValidityDate.Text = "31/12/2027" ' the stand-in gap noted in DocumentTests
        ' Loading the number brings in the order's two lines.
        Assert.Equal(2, F.DataTable1.Rows.Count)
        Click(F.BtnSave)
        ' The save can show more than one message, so all of them are searched.
        Assert.Contains("บันทึกข้อมูลเรียบร้อยแล้ว", String.Join("|", Messages))
        Dim N = Query("SELECT LOCK_FLAG, TRANS_AMT FROM CS_INVOICE_NEW WHERE TRANS_TYPE = '1' AND TRANS_NO = 'T15ND1'").Rows(0)
        Assert.Equal("*", N("LOCK_FLAG"))
        Assert.Equal(1000.5D, CDec(N("TRANS_AMT")))
        Leave(F.TbxINV_NO, "T15ND1")
        Assert.Contains("Invoice Lock", Messages(0))
        CloseAll(F, M, M.mnuCSP10ND)
    End Sub

    ''' <summary>CSP18 / CSP18T: a general invoice of two lines typed in the grid, saved (answering Yes) and found again.</summary>
    Private Shared Function SaveGeneralInvoice(ByVal F As JALTETRA.CSP18, ByVal Cust As String, ByVal DONos() As String) As String
        DocumentTests.AnswerAll(Sub() F.LueCUST_CODE.Focus()) ' the user tabs out of the empty number box first: leaving it clears the form
        Click(F.BtnSave)
        ' With nothing chosen yet, the customer is the first field refused.
        Assert.Contains("กรุณากรอก Cust Code ก่อนสั่งบันทึก", Messages(0))
        F.LueCUST_CODE.EditValue = Cust
        F.TbxDESCRIPTION.Text = "SERVICE " & Cust
        ' Each line: appended with the navigator's +, typed, posted with its OK.
        For i As Integer = 0 To 1
            DocumentTests.Nav(F.GridControl1, "+")
            ' Without DO numbers the lines take free text; with them, each line names a DO. The
            ' amounts are 100 and 200.
            DocumentTests.TypeCell(F.GridControl1, i, If(DONos Is Nothing, "DESCRPT", "DO_NO"), If(DONos Is Nothing, "LINE " & (i + 1), DONos(i)))
            DocumentTests.TypeCell(F.GridControl1, i, "INV_AMT", (100 * (i + 1)).ToString())
            ' OK posts the line before the next + appends another.
            DocumentTests.Nav(F.GridControl1, "OK")
        Next
        F.GridView1.FocusedRowHandle = 0
        ' 21 is 7% of 300, the sum of the two lines.
        Assert.Equal(21D, CDec(F.TbxVAT_AMT.EditValue))
        ' This screen asks for confirmation before saving, so the answer must be Yes.
        MasterFileTests.AnswerYes(Sub() F.BtnSave.PerformClick())
        Assert.Contains("บันทึกข้อมูลเรียบร้อยแล้ว", Messages.Last())
        Dim InvNo As String = F.TbxINV_NO.Text
        ' General invoices are stored with TRANS_TYPE '2', kept apart from the type '1' invoices
        ' above.
        Dim N = Query("SELECT LOCK_FLAG, TRANS_AMT, VAT_AMT FROM CS_INVOICE_NEW WHERE TRANS_TYPE = '2' AND TRANS_NO = @p0", InvNo).Rows(0)
        Assert.Equal("*", N("LOCK_FLAG"))
        Assert.Equal(300D, CDec(N("TRANS_AMT")))
        Assert.Equal(21D, CDec(N("VAT_AMT")))
        Assert.Equal(2, Query("SELECT ITEM FROM CS_GEN_INVOICE_ITEM WHERE INV_NO = @p0", InvNo).Rows.Count)
        Leave(F.TbxINV_NO, InvNo)
        Assert.Contains("Invoice Lock", Messages(0))
        ' A locked invoice cannot be saved again.
        Assert.False(F.BtnSave.Enabled)
        Assert.Equal(2, F.DataTable1.Rows.Count)
        ' The number is returned so the caller can check rows keyed by it.
        Return InvNo
    End Function

    <Fact>
    Public Sub CSP18_GeneralInvoice_SavedLockedAndFoundAgain()
        DocumentTests.AddCustomer("T15S")
        Dim M As JALTETRA.MainMenu = Nothing
        Dim F = Open(Of JALTETRA.CSP18)(Function(x) x.mnuCSP18, M)
        ' Passing Nothing selects free-text lines.
        SaveGeneralInvoice(F, "T15S", Nothing)
        Assert.Equal("LINE 2", F.DataTable1.Rows(1)("DESCRPT"))
        CloseAll(F, M, M.mnuCSP18)
    End Sub

    <Fact>
    Public Sub CSP18T_TruckFeeInvoice_EachLineOnALiveDO_RepeatedDORefused()
        DocumentTests.AddDO("T15T", "T15TD1", "2026-12-12")
        DocumentTests.AddDO("T15T", "T15TD2", "2026-12-12")
        Dim M As JALTETRA.MainMenu = Nothing
        Dim F = Open(Of JALTETRA.CSP18T)(Function(x) x.mnuCSP18T, M)
        Dim InvNo = SaveGeneralInvoice(F, "T15T", {"T15TD1", "T15TD2"})
        ' The DO links are kept in line order.
        Assert.Equal({"T15TD1", "T15TD2"}, Query("SELECT DO_NO FROM CS_GEN_INVOICE_DO WHERE INV_NO = @p0 ORDER BY ITEM", InvNo).Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString()).ToArray())
        ' The form is cleared, and the customer box is entered the same way as before the first
        ' invoice.
        Click(F.BtnClear)
        DocumentTests.AnswerAll(Sub() F.LueCUST_CODE.Focus())
        F.LueCUST_CODE.EditValue = "T15T"
        For i As Integer = 0 To 1
            DocumentTests.Nav(F.GridControl1, "+")
            ' Both lines name the same DO.
            DocumentTests.TypeCell(F.GridControl1, i, "DO_NO", "T15TD1")
            DocumentTests.TypeCell(F.GridControl1, i, "INV_AMT", "50")
            DocumentTests.Nav(F.GridControl1, "OK")
        Next
        MasterFileTests.AnswerYes(Sub() F.BtnSave.PerformClick())
        ' The save refuses the repeated DO.
        Assert.Contains("D/O No. [T15TD1] ซ้ำ", Messages(0))
        CloseAll(F, M, M.mnuCSP18T)
    End Sub

    ''' <summary>CSP51 / CSP51A: an empty and an unknown number refused, a receipt shown on Form.</summary>
    Private Shared Sub ShowReceipt(ByVal F As JALTETRA.CSP51, ByVal RcvNo As String, ByVal Form As String)
        ' The customer and the receipt are seeded here, so each caller passes its own receipt
        ' number to avoid a clash.
        DocumentTests.AddCustomer("T15R")
        Query("INSERT INTO CS_RECEIVE (RCV_NO, RCV_DATE, CUST_CODE, CHEQUE_AMT, BILL_NO) VALUES (@p0, '2026-12-14', 'T15R', 1234.5, 'B-T15')", RcvNo)
        ' Empty, unknown and known numbers are tried in turn; each of the first two gives its own
        ' refusal.
        Click(F.BtnViewReport)
        Assert.Contains("กรุณากรอก Receive No. ก่อน", Messages(0))
        F.TbxRCV_NO.Text = "T15NONE"
        Click(F.BtnViewReport)
        Assert.Contains("ไม่พบ Receive No. นี้", Messages(0))
        F.TbxRCV_NO.Text = RcvNo
        Click(F.BtnViewReport)
        ' A found receipt raises no message and fills the customer and bill boxes.
        Assert.Empty(Messages)
        Assert.Equal("T15R CO LTD", F.TbxCUST_NAME.Text)
        Assert.Equal("B-T15", F.TbxBILL_NO.Text)
        ' The viewer's page text must carry both the form's name and the receipt number.
        Dim Page = DocumentTests.ViewerPage(F.ReportViewerMini1)
        Assert.Contains(Form, Page)
        Assert.Contains(RcvNo, Page)
    End Sub

    <Fact>
    Public Sub CSP51_ShowsAReceiptOnItsForm()
        Dim M As JALTETRA.MainMenu = Nothing
        Dim F = Open(Of JALTETRA.CSP51)(Function(x) x.mnuCSP51, M)
        ShowReceipt(F, "T15RC1", "CSP51_FORM")
        CloseAll(F, M, M.mnuCSP51)
    End Sub

    <Fact>
    Public Sub CSP51A_ShowsAReceiptOnTheGeneralForm()
        Dim M As JALTETRA.MainMenu = Nothing
        Dim F = Open(Of JALTETRA.CSP51A)(Function(x) x.mnuCSP51A, M)
        ShowReceipt(F, "T15RC2", "CSP51A_FORM")
        CloseAll(F, M, M.mnuCSP51A)
    End Sub

    <Fact>
    Public Sub CSP56_ListsCoilsOfThePeriod_SavesANewCost_RefusesNone()
        For Each K In {"T15MC8", "T15MC9"}
            ' Two coils with the same in-date, each at a material cost of 100000.
            Query("INSERT INTO CS_MOTHER_COIL (MAT_NO, MAT_CODE, SIZE, IN_DATE, IN_WT, MATERIAL_COST) VALUES (@p0, 'T8M', '1.0X1219', '2026-12-02', 5000, 100000)", K)
        Next
        Dim M As JALTETRA.MainMenu = Nothing
        Dim F = Open(Of JALTETRA.CSP56)(Function(x) x.mnuCSP56, M)
        ' The period boxes open already filled in.
        Assert.Equal("2026", F.TbxYEAR.Text)
        Assert.Equal("12", F.TbxMONTH.Text)
        Click(F.BtnList)
        Dim DT = CType(F.GridControl1.DataSource, DataTable)
        ' The grid's row order is not relied on; the row index is looked up by key.
        Dim Row As Integer = DT.Rows.IndexOf(DT.Select("KEY_NO = 'T15MC9'")(0))
        Click(F.BtnSave)
        ' A save with no new cost typed is refused.
        Assert.Contains("กรุณากรอก New Cost ก่อนสั่งบันทึก", Messages(0))
        DocumentTests.TypeCell(F.GridControl1, Row, "NEW_COST", "98765.43")
        MasterFileTests.AnswerYes(Sub() F.BtnSave.PerformClick()) ' the click takes the focus from the grid, which posts the cost typed
        Assert.Contains("บันทึกข้อมูลเรียบร้อยแล้ว", Messages.Last())
        Assert.Equal(98765.43D, CDec(Query("SELECT MATERIAL_COST FROM CS_MOTHER_COIL WHERE MAT_NO = 'T15MC9'").Rows(0)(0)))
        ' The data source is read again after the save; the list must now show the stored cost.
        DT = CType(F.GridControl1.DataSource, DataTable)
        Assert.Equal(98765.43D, CDec(DT.Select("KEY_NO = 'T15MC9'")(0)("MATERIAL_COST")))
        CloseAll(F, M, M.mnuCSP56)
    End Sub

    <Fact>
    Public Sub CSP56_SaveBeforeList_AsksForANewCost()
        Dim M As JALTETRA.MainMenu = Nothing
        Dim F = Open(Of JALTETRA.CSP56)(Function(x) x.mnuCSP56, M)
        ' A save on an empty list gives the same refusal as a save with no cost typed.
        Click(F.BtnSave)
        Assert.Contains("กรุณากรอก New Cost ก่อนสั่งบันทึก", Messages(0))
        CloseAll(F, M, M.mnuCSP56)
    End Sub
End Class
