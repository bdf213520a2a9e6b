Imports Xunit

''' <summary>
''' Receivables: bill types and their customers (CSP33), bill runs (CSP35), bill lines (CSP34),
''' payment receipts (CSP36), bill cancel (CSP40B), A/R plan schedule (CSP50) and the aging grid (CSR41C_EXCEL).
''' Keys start with R10; bills of the tests are in branch 9.
''' </summary>
Public Class ReceivablesTests

    ''' <summary>
    ''' xUnit builds a new instance of the class for each Fact, so this constructor runs before
    ''' every test and each test starts on the same server.
    ''' </summary>
    Public Sub New()
        UseFirstServer()
    End Sub

    ''' <summary>
    ''' Each code is added through MasterFileTests.AddCustomer with the same 100000 figure; later
    ''' asserts expect a customer's name to be its code followed by " CO LTD", for example "R10C33C
    ''' CO LTD".
    ''' </summary>
    Private Shared Sub AddCust(ByVal ParamArray Codes() As String)
        For Each C In Codes
            MasterFileTests.AddCustomer(C, 100000)
        Next
    End Sub

    ''' <summary>A document in CS_INVOICE_NEW (amount + 7% VAT), dated Ymd, due 30 days later.</summary>
    Private Shared Sub AddDoc(ByVal Type As String, ByVal No As String, ByVal Cust As String, ByVal Branch As String, ByVal Ymd As String, ByVal Amt As Decimal, Optional ByVal Bill As String = Nothing)
        ' Ymd must parse as a date; the due date, YEAR and MONTH all come from it, so "2026-11-10"
        ' gives due 2026-12-10, year 2026 and month 11.
        Dim D = Date.Parse(Ymd)
        ' VAT is computed in Decimal, so 1000 stores VAT 70 and the tests expect a document total
        ' of 1070; 200 gives 214 and 500 gives 535.
        Query("INSERT INTO CS_INVOICE_NEW (TRANS_TYPE, TRANS_NO, TRANS_DATE, DUE_DATE, BRANCH_CODE, CUST_CODE, TRANS_AMT, VAT_AMT, [YEAR], [MONTH], BILL_NO) " &
              "VALUES (@p0, @p1, @p2, @p3, @p4, @p5, @p6, @p7, @p8, @p9, @p10)", Type, No, D, D.AddDays(30), Branch, Cust, Amt, Amt * 0.07D, D.Year, D.Month, Bill)
        ' With a bill number the document also gets a CS_BILL line, dated 2026-12-05 with type
        ' 'M'; without one, only the invoice row is written.
        If Bill IsNot Nothing Then
            ' BILL_ITEM counts the lines already on the bill and adds one, so successive AddDoc
            ' calls for one bill number it 1, 2, 3. The CSP34 test relies on this when it expects
            ' the next added line to be item 3.
            Query("INSERT INTO CS_BILL (BILL_NO, BILL_ITEM, BILL_DATE, BILL_TYPE, CUST_CODE, BRANCH_CODE, TRANS_TYPE, TRANS_NO) " &
                  "VALUES (@p0, (SELECT COUNT(*) + 1 FROM CS_BILL WHERE BILL_NO = @p0), '2026-12-05', 'M', @p1, @p2, @p3, @p4)", Bill, Cust, Branch, Type, No)
        End If
    End Sub

    ''' <summary>
    ''' A missing row gives Nothing, while a row whose column is null gives DBNull. The tests use
    ''' Assert.IsType(Of DBNull) to tell "document exists but has no bill" apart from "no such
    ''' document".
    ''' </summary>
    Private Shared Function Scalar(ByVal Sql As String, ByVal ParamArray Values() As Object) As Object
        Dim T = Query(Sql, Values)
        Return If(T.Rows.Count = 0, Nothing, T.Rows(0)(0))
    End Function

    ''' <summary>The focus leaves the grid (as on a click on a button): its edit is posted to the row.</summary>
    Private Shared Sub LeaveGrid(ByVal G As Control)
        ' Each direct child is checked, and so is each child's own children one level down, for a
        ' DataGridView. The first one found gets the focus-leave treatment. First throws if the
        ' control has no grid at either level.
        Dim Inner = G.Controls.Cast(Of Control)().Select(Function(c) If(TypeOf c Is DataGridView, c, c.Controls.OfType(Of DataGridView)().FirstOrDefault())).First(Function(c) c IsNot Nothing)
        MasterFileTests.LeaveBox(Inner)
    End Sub

    Private Shared Function Open(Of T As Form)(ByVal F As T) As T
        ' The form is shown inside AnswerAll, so any dialog raised while it loads is answered. The
        ' next assert then requires that loading raised no message at all.
        DocumentTests.AnswerAll(Sub() F.Show())
        Assert.Empty(Messages)
        Return F
    End Function

    <Fact>
    Public Sub CSP33_BillTypeUpdated_CustomersAddedChangedRemoved_DuplicateRefused()
        ' Four customers are used: A and B start on the type, C replaces A, and D replaces B after
        ' B's row is deleted.
        AddCust("R10C33A", "R10C33B", "R10C33C", "R10C33D")
        Query("INSERT INTO CS_BILL_TYPE (BILL_TYPE, BILL_REM, OPTION1, DAY_FROM, DAY_TO) VALUES ('R10T', N'TEST TYPE', '0', 1, 31)")
        Query("INSERT INTO CS_BILL_CUSTOMER (BILL_TYPE, ITEM, CUST_CODE) VALUES ('R10T', 1, 'R10C33A'), ('R10T', 2, 'R10C33B')")
        Dim F = Open(New JALTETRA.CSP33())
        F.LueBILL_TYPE.EditValue = "R10T"
        Assert.Equal("TEST TYPE", F.TbxBILL_REM.Text)
        Assert.Equal(2, F.DataTable1.Rows.Count)
        Assert.True(F.BtnSave.Enabled)
        F.RdoOPTION1.EditValue = "1"
        ' A code already on the type is refused in the cell; then row 1 changes to C, row 2 goes, D is added.
        DocumentTests.TypeCell(F.GridControl1, 0, "CUST_CODE", "R10C33B")
        Assert.Equal("R10C33A", F.GridView1.GetRowCellValue(0, "CUST_CODE"))
        F.GridView1.FocusedRowHandle = 0
        ' Setting the code directly in row 0 looks up the customer and copies its name into
        ' CUST_NAME.
        F.GridView1.SetRowCellValue(0, "CUST_CODE", "R10C33C")
        Assert.Equal("R10C33C CO LTD", F.GridView1.GetRowCellValue(0, "CUST_NAME"))
        F.GridView1.FocusedRowHandle = 1
        ' "-" deletes the focused second row and "+" appends a new row, which takes index 1. D is
        ' typed into it and "OK" ends the edit before saving.
        DocumentTests.Nav(F.GridControl1, "-")
        DocumentTests.Nav(F.GridControl1, "+")
        DocumentTests.TypeCell(F.GridControl1, 1, "CUST_CODE", "R10C33D")
        DocumentTests.Nav(F.GridControl1, "OK")
        DocumentTests.AnswerAll(Sub() F.BtnSave.PerformClick())
        Assert.Equal({"บันทึกข้อมูลเรียบร้อยแล้ว"}, Messages.Select(Function(m) m.Trim()).ToArray())
        Dim Rows = Query("SELECT ITEM, CUST_CODE FROM CS_BILL_CUSTOMER WHERE BILL_TYPE = 'R10T' ORDER BY ITEM")
        ' After the save, items are numbered from 1 in grid order: C in the changed first row and
        ' D in the new second row. B's deleted row is gone.
        Assert.Equal({"1 R10C33C", "2 R10C33D"}, Rows.Rows.Cast(Of DataRow)().Select(Function(r) r(0).ToString() & " " & r(1).ToString()).ToArray())
        Dim T = Query("SELECT OPTION1, USER_ID FROM CS_BILL_TYPE WHERE BILL_TYPE = 'R10T'").Rows(0)
        Assert.Equal("1", T("OPTION1"))
        Assert.Equal("ADMIN", T("USER_ID"))
        Assert.Equal("ADMIN", F.TbxUserID.Text)
        ' A code missing from the customer list finds no name to copy.
        F.GridView1.FocusedRowHandle = 0
        F.GridView1.SetRowCellValue(0, "CUST_CODE", "R10C33X")
        Assert.Equal("R10C33X", F.GridView1.GetRowCellValue(0, "CUST_CODE"))
        F.Close()
    End Sub

    ''' <summary>
    ''' Branch, bill date, type and customer are set in that order. An empty customer means a run
    ''' for every customer on the type.
    ''' </summary>
    Private Shared Function OpenCSP35(ByVal BillDate As String, ByVal Type As String, Optional ByVal Cust As String = "") As JALTETRA.CSP35
        Dim F = Open(New JALTETRA.CSP35())
        F.LueBRANCH_CODE.EditValue = "9"
        F.TbxBILL_DATE.Text = BillDate
        F.LueBILL_TYPE.EditValue = Type
        F.LueCUST_CODE.EditValue = Cust
        Return F
    End Function

    <Fact>
    Public Sub CSP35_BillsGeneratedPerCustomerAndViewed_DuplicateRunAndLockedMonthRefused()
        AddCust("R10C35A", "R10C35B")
        Query("INSERT INTO CS_BILL_TYPE (BILL_TYPE, BILL_REM, OPTION1, DAY_FROM, DAY_TO) VALUES ('R10M', N'R10 MONTHLY', '0', 1, 31)")
        Query("INSERT INTO CS_BILL_CUSTOMER (BILL_TYPE, ITEM, CUST_CODE) VALUES ('R10M', 1, 'R10C35A'), ('R10M', 2, 'R10C35B')")
        ' R10I351 and R10I352 (types 1 and 4, customer A) and R10I353 (type 3, customer B) fall in
        ' November. R10I354 is dated 2 December, after the period, and must stay unbilled.
        AddDoc("1", "R10I351", "R10C35A", "9", "2026-11-10", 1000)
        AddDoc("4", "R10I352", "R10C35A", "9", "2026-11-30", 100)
        AddDoc("3", "R10I353", "R10C35B", "9", "2026-11-20", 500)
        AddDoc("1", "R10I354", "R10C35B", "9", "2026-12-02", 300)
        Dim F = OpenCSP35("05/12/2026", "R10M")
        Assert.Equal("R10 MONTHLY", F.TbxBILL_REM.Text)
        ' With DAY_FROM 1 and DAY_TO 31, a bill date of 05/12/2026 gives the period 01/11/2026 to
        ' 30/11/2026. The end date is clipped to November's 30 days.
        Assert.Equal("01/11/2026", F.TbxBEGIN_DATE.Text)
        Assert.Equal("30/11/2026", F.TbxEND_DATE.Text)
        DocumentTests.AnswerAll(Sub() F.BtnProcess.PerformClick())
        Assert.Contains("ดำเนินการเรียบร้อยแล้ว", Messages.Single())
        Dim Bills = Query("SELECT BILL_NO, CUST_CODE, COUNT(*) N FROM CS_BILL WHERE BILL_TYPE = 'R10M' GROUP BY BILL_NO, CUST_CODE ORDER BY CUST_CODE")
        ' There is one bill per customer: A's bill has two lines (R10I351, R10I352) and B's has
        ' one (R10I353). The number is matched only as the prefix B92612 followed by four digits.
        Assert.Equal(2, Bills.Rows.Count)
        Assert.Equal(2, CInt(Bills.Rows(0)("N")))
        Assert.Matches("^B92612\d{4}$", Bills.Rows(0)("BILL_NO").ToString())
        Assert.Equal(Bills.Rows(0)("BILL_NO"), Scalar("SELECT BILL_NO FROM CS_INVOICE_NEW WHERE TRANS_NO = 'R10I352'"))
        Assert.Equal(Bills.Rows(1)("BILL_NO"), Scalar("SELECT BILL_NO FROM CS_INVOICE_NEW WHERE TRANS_NO = 'R10I353'"))
        Assert.IsType(Of DBNull)(Scalar("SELECT BILL_NO FROM CS_INVOICE_NEW WHERE TRANS_NO = 'R10I354'"))
        ' A successful run switches to the second tab and shows a report whose page text includes
        ' CSR38A.
        Assert.Same(F.XtraTabPage2, F.XtraTabControl1.SelectedTabPage)
        Assert.Contains("CSR38A", DocumentTests.ViewerPage(F.ReportViewerMini1))
        ' Again for one of the customers: the screen refuses; for all of them: the procedure does.
        F.LueCUST_CODE.EditValue = "R10C35A"
        DocumentTests.AnswerAll(Sub() F.BtnProcess.PerformClick())
        Assert.Contains("ทำซ้ำไม่ได้", Messages.Single())
        F.LueCUST_CODE.EditValue = ""
        DocumentTests.AnswerAll(Sub() F.BtnProcess.PerformClick())
        Assert.Contains("already made", Messages.Single())
        Assert.Equal(3, CInt(Scalar("SELECT COUNT(*) FROM CS_BILL WHERE BILL_TYPE = 'R10M'")))
        F.Close()

        ' A locked month: warned on leaving the date, refused on Process.
        If Query("SELECT LOCK_YEAR FROM CS_YEARMONTH_LOCK WHERE LOCK_YEAR = 2024 AND LOCK_MONTH = 7").Rows.Count = 0 Then
            Query("INSERT INTO CS_YEARMONTH_LOCK (LOCK_YEAR, LOCK_MONTH, LOCK_FLAG) VALUES (2024, 7, '*')")
        End If
        AddDoc("1", "R10I355", "R10C35B", "9", "2024-06-10", 200)
        Dim G = OpenCSP35("05/07/2024", "R10M")
        ' Process is refused first because no branch is chosen; the lock check is reached only
        ' once the branch is set again.
        G.LueBRANCH_CODE.EditValue = Nothing
        DocumentTests.AnswerAll(Sub() G.BtnProcess.PerformClick())
        Assert.Contains("กรุณาเลือก สาขาก่อน", Messages.Single())
        G.LueBRANCH_CODE.EditValue = "9"
        ' Leaving the date box warns about the lock straight away. Process then refuses, so
        ' R10I355 (June 2024, inside the period for a 05/07/2024 bill date) gets no bill.
        DocumentTests.AnswerAll(Sub() MasterFileTests.LeaveBox(G.TbxBILL_DATE))
        Assert.Contains("LOCK", Messages.Single())
        DocumentTests.AnswerAll(Sub() G.BtnProcess.PerformClick())
        Assert.Contains("LOCK ประมวลผลข้อมูลแล้ว แก้ไขไม่ได้", Messages.Single())
        Assert.IsType(Of DBNull)(Scalar("SELECT BILL_NO FROM CS_INVOICE_NEW WHERE TRANS_NO = 'R10I355'"))
        G.Close()

        ' A type billed to day 30 ends a February on its last day.
        Query("INSERT INTO CS_BILL_TYPE (BILL_TYPE, BILL_REM, OPTION1, DAY_FROM, DAY_TO) VALUES ('R10D', N'R10 DAY 30', '0', 1, 30)")
        Query("INSERT INTO CS_BILL_CUSTOMER (BILL_TYPE, ITEM, CUST_CODE) VALUES ('R10D', 1, 'R10C35A')")
        AddDoc("1", "R10I356", "R10C35A", "9", "2027-02-10", 700)
        Dim H = OpenCSP35("05/03/2027", "R10D")
        ' DAY_TO 30 in February 2027, which has 28 days, ends the period on 28/02/2027. The 10
        ' February document is then billed.
        Assert.Equal("28/02/2027", H.TbxEND_DATE.Text)
        DocumentTests.AnswerAll(Sub() H.BtnProcess.PerformClick())
        Assert.Contains("ดำเนินการเรียบร้อยแล้ว", Messages.Single())
        Assert.NotNull(Scalar("SELECT BILL_NO FROM CS_INVOICE_NEW WHERE TRANS_NO = 'R10I356'"))
        H.Close()
    End Sub

    Private Shared Function OpenBill(Of T As Form)(ByVal F As T, ByVal Box As JALTETRA.textboxSearchPFRF, ByVal No As String) As T
        Open(F)
        ' The box gets the focus before the text is set, so that moving the focus off it raises
        ' Leave, which looks the number up.
        Box.Focus()
        Box.Text = No
        ' The focus goes on to the next box (Leave looks the number up), as a user's Tab does.
        DocumentTests.AnswerAll(Sub() If Box.ContainsFocus Then F.SelectNextControl(Box, True, True, True, True) Else MasterFileTests.LeaveBox(Box))
        Return F
    End Function

    <Fact>
    Public Sub CSP34_DocumentAddedToBillAndRemoved_DuplicateAndReceivedRefused()
        AddCust("R10C34")
        ' R10I341 and R10I342 start on bill R10B34 as items 1 and 2. R10I343 is left free to be
        ' added through the screen.
        AddDoc("1", "R10I341", "R10C34", "9", "2026-11-10", 1000, "R10B34")
        AddDoc("1", "R10I342", "R10C34", "9", "2026-11-12", 400, "R10B34")
        AddDoc("1", "R10I343", "R10C34", "9", "2026-11-20", 200)
        Dim F As New JALTETRA.CSP34()
        OpenBill(F, F.TbxBILL_NO, "R10B34")
        Assert.Empty(Messages)
        Assert.Equal("R10C34", F.LueCUST_CODE.EditValue)
        Assert.Equal(2, F.DataTable1.Rows.Count)
        ' Add is refused while no document type is chosen.
        DocumentTests.AnswerAll(Sub() F.BtnAddRow.PerformClick())
        Assert.Contains("กรุณาระบุ ประเภท ก่อน", Messages.Single())
        F.LueTRANS_TYPE.EditValue = "1"
        F.LueTRANS_NO.EditValue = "R10I343"
        ' Choosing the document shows its amount with VAT: 200 + 14 = 214.
        Assert.Equal(214D, CDec(F.TbxAMOUNT.EditValue))
        DocumentTests.AnswerAll(Sub() F.BtnAddRow.PerformClick())
        Assert.Contains("เพิ่มข้อมูลเรียบร้อยแล้ว", Messages.Single())
        Assert.Equal(3, F.DataTable1.Rows.Count)
        Assert.Equal("R10B34", Scalar("SELECT BILL_NO FROM CS_INVOICE_NEW WHERE TRANS_NO = 'R10I343'"))
        Assert.Equal(3, CInt(Scalar("SELECT BILL_ITEM FROM CS_BILL WHERE TRANS_NO = 'R10I343'")))
        ' The same number again is refused by the screen.
        DocumentTests.AnswerAll(Sub() F.BtnAddRow.PerformClick())
        Assert.Contains("เลขที่นี้มีอยู่ตารางแล้ว", Messages.Single())
        ' Remove the first line; a received one stays.
        F.GridView1.FocusedRowHandle = 1
        F.GridView1.FocusedRowHandle = 0
        Assert.True(F.BtnDelRow.Enabled)
        DocumentTests.AnswerAll(Sub() F.BtnDelRow.PerformClick())
        Assert.Contains("ลบข้อมูลเรียบร้อยแล้ว", Messages.Single())
        ' Deleting the line clears BILL_NO on its document, and the grid drops to 2 rows (R10I342,
        ' R10I343).
        Assert.IsType(Of DBNull)(Scalar("SELECT BILL_NO FROM CS_INVOICE_NEW WHERE TRANS_NO = 'R10I341'"))
        Assert.Equal(2, F.DataTable1.Rows.Count)
        ' R10I342 is marked received, and the refocus makes it the current row. Deleting it is
        ' then refused, so CS_BILL keeps both remaining lines.
        Query("UPDATE CS_INVOICE_NEW SET RCV_FLAG = '*' WHERE TRANS_NO = 'R10I342'")
        F.GridView1.FocusedRowHandle = 1
        F.GridView1.FocusedRowHandle = 0
        Assert.Equal("R10I342", F.GridView1.GetFocusedRowCellValue("TRANS_NO"))
        DocumentTests.AnswerAll(Sub() F.BtnDelRow.PerformClick())
        Assert.Contains("ได้รับชำระแล้ว ยกเลิกไม่ได้", Messages.Single())
        Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM CS_BILL WHERE BILL_NO = 'R10B34'")))
        F.Close()
        ' A bill of a customer cancelled since loads, with no name to show.
        AddCust("R10C34X")
        AddDoc("1", "R10I344", "R10C34X", "9", "2026-11-10", 100, "R10B34X")
        ' The customer is cancelled after its bill was made. The bill still loads with its one
        ' line, but the name box stays empty.
        Query("UPDATE CS_CUSTOMER SET CANCEL_FLAG = '*' WHERE CUST_CODE = 'R10C34X'")
        Dim G As New JALTETRA.CSP34()
        OpenBill(G, G.TbxBILL_NO, "R10B34X")
        Assert.Empty(Messages)
        Assert.Equal(1, G.DataTable1.Rows.Count)
        Assert.Equal("", G.TbxCUST_NAME.Text)
        G.Close()
    End Sub

    Private Shared Function OpenReceipt(ByVal No As String) As JALTETRA.CSP36
        Dim F As New JALTETRA.CSP36()
        OpenBill(F, F.TbxRCV_NO, No)
        Return F
    End Function

    <Fact>
    Public Sub CSP36_ReceiptRecordedEditedCancelled_AmountMismatchRefused()
        AddCust("R10C36")
        AddDoc("1", "R10I361", "R10C36", "9", "2026-11-10", 1000, "R10B36")
        AddDoc("3", "R10I362", "R10C36", "9", "2026-11-15", 500, "R10B36")
        ' A receipt number not yet on file opens in new mode, with the button captioned SAVE.
        Dim F = OpenReceipt("R10R36")
        Assert.Equal("SAVE", F.BtnSave.Text)
        F.TbxRCV_DATE.Text = "10/12/2026"
        F.LueBRANCH_CODE.EditValue = "9"
        F.LueCUST_CODE.EditValue = "R10C36"
        ' Save is refused before a bill number is chosen.
        MasterFileTests.AnswerYes(Sub() F.BtnSave.PerformClick())
        Assert.Contains("กรุณากรอก เลขที่ใบวางบิล ก่อนสั่งบันทึก", Messages.Single())
        F.LueBILL_NO.EditValue = "R10B36"
        ' The bill total is the two documents with VAT: 1070 + 535 = 1605.
        Assert.Equal(1605D, CDec(F.TbxBILL_AMT.EditValue))
        F.TbxRCV_AMT.EditValue = 1000D
        F.TbxADJUST_AMT.EditValue = 5D
        ' 1000 received + 5 adjustment = 1005, which does not match 1605, so save is refused. With
        ' 1600 + 5 = 1605 the next save is accepted.
        MasterFileTests.AnswerYes(Sub() F.BtnSave.PerformClick())
        Assert.Contains("จำนวนเงินไม่ตรงกับในบิล", Messages.Single())
        F.TbxRCV_AMT.EditValue = 1600D
        F.TbxCHEQUE_NO.Text = "CQ36"
        MasterFileTests.AnswerYes(Sub() F.BtnSave.PerformClick())
        ' The successful save gives three messages: the saved notice second and a count of the
        ' bill's two documents third. The button then switches to UPDATE.
        Assert.Equal(3, Messages.Count)
        Assert.Contains("บันทึกข้อมูลเรียบร้อยแล้ว", Messages(1))
        Assert.Contains("2 document(s)", Messages(2))
        Assert.Equal("UPDATE", F.BtnSave.Text)
        Dim R = Query("SELECT CHEQUE_AMT, ADJUST_AMT, BILL_NO, CHEQUE_NO FROM CS_RECEIVE WHERE RCV_NO = 'R10R36'").Rows(0)
        Assert.Equal(1600D, CDec(R("CHEQUE_AMT")))
        Assert.Equal("CQ36", R("CHEQUE_NO"))
        ' Both documents of the bill are flagged received.
        Assert.Equal(2, CInt(Scalar("SELECT COUNT(*) FROM CS_INVOICE_NEW WHERE BILL_NO = 'R10B36' AND RCV_FLAG = '*'")))
        F.Close()
        ' A second receipt for the same bill is refused by the procedure.
        Dim X = OpenReceipt("R10R36X")
        X.LueBRANCH_CODE.EditValue = "9"
        X.LueCUST_CODE.EditValue = "R10C36"
        X.LueBILL_NO.EditValue = "R10B36"
        X.TbxRCV_AMT.EditValue = 1605D
        MasterFileTests.AnswerYes(Sub() X.BtnSave.PerformClick())
        Assert.Contains("already received by receipt R10R36", Messages(1))
        Assert.Equal("SAVE", X.BtnSave.Text)
        Assert.Equal(0, Query("SELECT RCV_NO FROM CS_RECEIVE WHERE RCV_NO = 'R10R36X'").Rows.Count)
        X.Close()

        ' Found again, edited.
        Dim G = OpenReceipt("R10R36")
        Assert.Equal("UPDATE", G.BtnSave.Text)
        Assert.Equal("R10B36", G.LueBILL_NO.EditValue)
        Assert.False(G.LueBILL_NO.Enabled)
        G.TbxDesc1.Text = "PAID IN FULL"
        G.TbxBANK_CHARGE.EditValue = 15D
        MasterFileTests.AnswerYes(Sub() G.BtnSave.PerformClick())
        Assert.Contains("บันทึกข้อมูลเรียบร้อยแล้ว", Messages(1))
        R = Query("SELECT DESC1, BANK_CHARGE, CHEQUE_AMT FROM CS_RECEIVE WHERE RCV_NO = 'R10R36'").Rows(0)
        Assert.Equal("PAID IN FULL", R("DESC1"))
        Assert.Equal(15D, CDec(R("BANK_CHARGE")))
        ' Changing the description and bank charge leaves the received amount at 1600.
        Assert.Equal(1600D, CDec(R("CHEQUE_AMT")))

        ' Cancelled: the bill's documents are open again.
        MasterFileTests.AnswerYes(Sub() G.BtnCancel.PerformClick())
        Assert.Contains("ยกเลิกข้อมูลเรียบร้อยแล้ว", Messages(1))
        Assert.Equal(0, Query("SELECT RCV_NO FROM CS_RECEIVE WHERE RCV_NO = 'R10R36'").Rows.Count)
        Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM CS_INVOICE_NEW WHERE BILL_NO = 'R10B36' AND RCV_FLAG = '*'")))
        Assert.Equal("", G.TbxRCV_NO.Text)
        G.Close()
    End Sub

    <Fact>
    Public Sub CSP40B_BillCancelled_CountShown_ReceivedDocumentKept()
        AddCust("R10C40")
        AddDoc("1", "R10I401", "R10C40", "9", "2026-11-10", 1000, "R10B40")
        AddDoc("1", "R10I402", "R10C40", "9", "2026-11-11", 100, "R10B40")
        AddDoc("2", "R10I403", "R10C40", "9", "2026-11-12", 100, "R10B40")
        ' R10I402 is received, so of the bill's three documents only R10I401 and R10I403 count.
        ' The label shows 2 both before and after the cancel.
        Query("UPDATE CS_INVOICE_NEW SET RCV_FLAG = '*' WHERE TRANS_NO = 'R10I402'")
        Dim F As New JALTETRA.CSP40B()
        OpenBill(F, F.TbxBILL_NO, "R10B40")
        Assert.Empty(Messages)
        Assert.Contains("อยู่ 2 รายการ", F.LblMsg.Text)
        Assert.True(F.BtnCancel.Enabled)
        MasterFileTests.AnswerYes(Sub() F.BtnCancel.PerformClick())
        Assert.Contains("ดำเนินการเรียบร้อยแล้ว", Messages.Last())
        Assert.Contains("ไป 2 รายการ", F.LblMsg.Text)
        Assert.False(F.BtnCancel.Enabled)
        ' After the cancel, only the received R10I402 still carries the bill number, both on the
        ' invoice and in CS_BILL. The cancel button is disabled.
        Assert.Equal({"R10I402"}, Query("SELECT TRANS_NO FROM CS_INVOICE_NEW WHERE BILL_NO = 'R10B40'").Rows.Cast(Of DataRow)().Select(Function(r) r(0).ToString()).ToArray())
        Assert.Equal({"R10I402"}, Query("SELECT TRANS_NO FROM CS_BILL WHERE BILL_NO = 'R10B40'").Rows.Cast(Of DataRow)().Select(Function(r) r(0).ToString()).ToArray())
        F.Close()
    End Sub

    <Fact>
    Public Sub CSP50_PlanScheduleListedSavedCancelled_EmptyBranchRefused()
        AddCust("R10C50")
        ' BILL_DAY 5 places the planned bill date on the 5th of the month after the listed one, so
        ' March 2025 gives 05/04/2025.
        Query("UPDATE CS_CUSTOMER SET BILL_DAY = 5 WHERE CUST_CODE = 'R10C50'")
        ' Both documents are in branch 8, so they are listed only once that branch is chosen.
        ' Together they total 1070 + 535 = 1605.
        AddDoc("2", "R10I501", "R10C50", "8", "2025-03-10", 1000)
        AddDoc("2", "R10I502", "R10C50", "8", "2025-03-20", 500)
        Dim F = Open(New JALTETRA.CSP50())
        F.TbxYEAR.Text = "2025"
        F.TbxMONTH.Text = "3"
        DocumentTests.AnswerAll(Sub() F.BtnList.PerformClick())
        Assert.Contains("กรุณาเลือกสาขาก่อน", Messages.Single())
        F.LueBRANCH_CODE.EditValue = 8
        DocumentTests.AnswerAll(Sub() F.BtnList.PerformClick())
        Assert.Empty(Messages)
        ' Other customers may also be listed for branch 8, so the row is located by its customer
        ' code and its index is used as the grid row handle.
        Dim Row = F.DataTable1.Rows.Cast(Of DataRow)().Single(Function(r) r("CUST_CODE").ToString() = "R10C50")
        Dim H = F.DataTable1.Rows.IndexOf(Row)
        Assert.Equal(1605D, CDec(Row("OWN_GI_AMT")))
        Assert.Equal(1605D, CDec(Row("TOTAL_ALL_AMT")))
        Assert.Equal("05/04/2025", Row("PLAN_BILL_DATE"))
        Assert.True(F.BtnSave.Enabled)
        ' Focusing the row copies its customer code into the detail box.
        F.GridView1.FocusedRowHandle = H
        Assert.Equal("R10C50", F.TbxCUST_CODE.Text)
        ' Setting the planned payment date also sets CASH_FLOW_DATE on the same row to that date.
        F.GridView1.SetRowCellValue(H, "PLAN_PAYMENT_DATE", "30/04/2025")
        Assert.Equal("30/04/2025", Row("CASH_FLOW_DATE"))
        DocumentTests.AnswerAll(Sub() F.BtnSave.PerformClick())
        Assert.Contains("บันทึกข้อมูลเรียบร้อยแล้ว", Messages.Single())
        Dim S = Query("SELECT PLAN_BILL_DATE, PLAN_PAYMENT_DATE, CASH_FLOW_DATE, CASH_FLOW_AMT, OWN_GI_AMT FROM CS_AR_SCHEDULE WHERE BRANCH_CODE = '8' AND [YEAR] = 2025 AND [MONTH] = 3 AND CUST_CODE = 'R10C50'")
        Assert.Equal(1, S.Rows.Count)
        Assert.Equal(#4/5/2025#, CDate(S.Rows(0)("PLAN_BILL_DATE")))
        Assert.Equal(#4/30/2025#, CDate(S.Rows(0)("PLAN_PAYMENT_DATE")))
        Assert.Equal(#4/30/2025#, CDate(S.Rows(0)("CASH_FLOW_DATE")))
        Assert.Equal(1605D, CDec(S.Rows(0)("CASH_FLOW_AMT")))
        Assert.Equal("ADMIN", F.TbxUserID.Text)
        ' A second save replaces the lines rather than adding to them.
        DocumentTests.AnswerAll(Sub() F.BtnSave.PerformClick())
        Assert.Equal(1, Query("SELECT CUST_CODE FROM CS_AR_SCHEDULE WHERE BRANCH_CODE = '8' AND [YEAR] = 2025 AND [MONTH] = 3 AND CUST_CODE = 'R10C50'").Rows.Count)
        ' Cancelling deletes every schedule row of branch 8 for March 2025 and empties the grid.
        MasterFileTests.AnswerYes(Sub() F.BtnCancel.PerformClick())
        Assert.Contains("ยกเลิกข้อมูลเรียบร้อยแล้ว", Messages.Last())
        Assert.Equal(0, Query("SELECT CUST_CODE FROM CS_AR_SCHEDULE WHERE BRANCH_CODE = '8' AND [YEAR] = 2025 AND [MONTH] = 3").Rows.Count)
        Assert.Equal(0, F.DataTable1.Rows.Count)
        F.Close()
    End Sub

    <Fact>
    Public Sub CSR41C_EXCEL_AgingShownByMonth_RemarkSaved_ExportedToXls()
        AddCust("R10C41")
        ' December holds 1070 (type 1) and 107 (type 4); October holds 535; the September document
        ' is received.
        AddDoc("1", "R10I411", "R10C41", "9", "2026-12-10", 1000)
        AddDoc("4", "R10I412", "R10C41", "9", "2026-12-12", 100)
        AddDoc("1", "R10I413", "R10C41", "9", "2026-10-05", 500)
        AddDoc("1", "R10I414", "R10C41", "9", "2026-09-05", 300)
        Query("UPDATE CS_INVOICE_NEW SET RCV_FLAG = '*' WHERE TRANS_NO = 'R10I414'")
        Dim F = Open(New JALTETRA.CSR41C_EXCEL())
        F.TbxMONTH.Text = "12"
        F.TbxYEAR.Text = "2026"
        F.TbxBDATE.Text = "31/12/2026"
        F.LueCUST_CODE.EditValue = "R10C41"
        F.LueBRANCH_CODE.EditValue = "B"
        DocumentTests.AnswerAll(Sub() F.BtnView.PerformClick())
        Assert.Empty(Messages)
        Assert.Equal(1, F.DataTable1.Rows.Count)
        Dim Row = F.DataTable1.Rows(0)
        ' The current month shows 963 = 1070 - 107, so the type 4 document counts against the
        ' total. October appears in MONTH2 as 535, and the received September document adds
        ' nothing. The total is 963 + 535 = 1498, and 535 is overdue.
        Assert.Equal(963D, CDec(Row("MONTH0_AMT")))
        Assert.Equal(535D, CDec(Row("MONTH2_AMT")))
        Assert.Equal(1498D, CDec(Row("TOTAL_AMT")))
        Assert.Equal(535D, CDec(Row("OVER_AMT")))
        Assert.Equal("31-60 DAYS [OCTOBER]", F.GridView1.Columns("MONTH2_AMT").Caption)
        ' Another customer's remark of the same period stays when this one is saved.
        Query("INSERT INTO CS_AGING ([MONTH], [YEAR], BRANCH_CODE, OPT1, BDATE, CUST_CODE, REMARK) VALUES (12, 2026, 'B', @p0, '2026-12-31', 'R10C41Z', 'KEEP')", F.RdoOPT1.EditValue)
        DocumentTests.TypeCell(F.GridControl1, 0, "REMARK", "CALL BEFORE 15TH")
        ' The grid loses the focus before Save so that the typed remark is posted to the row
        ' before it is read.
        LeaveGrid(F.GridControl1)
        DocumentTests.AnswerAll(Sub() F.BtnSave.PerformClick())
        Assert.Contains("บันทึกข้อมูลเรียบร้อยแล้ว", Messages.Single())
        Assert.Equal("KEEP", Scalar("SELECT REMARK FROM CS_AGING WHERE CUST_CODE = 'R10C41Z' AND [MONTH] = 12 AND [YEAR] = 2026 AND BRANCH_CODE = 'B'"))
        Assert.Equal("CALL BEFORE 15TH", Scalar("SELECT REMARK FROM CS_AGING WHERE CUST_CODE = 'R10C41' AND [MONTH] = 12 AND [YEAR] = 2026 AND BRANCH_CODE = 'B'"))
        Assert.Equal("CALL BEFORE 15TH", F.DataTable1.Rows(0)("REMARK"))
        ' Export: the Save dialog is closed (nothing written); the grid writes the file it is given.
        DocumentTests.AnswerAll(Sub() F.BtnExport.PerformClick())
        Dim Xls = IO.Path.Combine(IO.Path.GetTempPath(), "R10_aging.xls")
        ' Any file left by an earlier run is deleted first, so the asserts read only what this
        ' export writes.
        IO.File.Delete(Xls)
        F.GridView1.ExportToXls(Xls)
        Dim Bytes = IO.File.ReadAllBytes(Xls)
        Assert.True(Bytes.Length > 0)
        ' The bytes are decoded both as UTF-16 and as ASCII, so the customer code is found
        ' whichever encoding the cell text was written in.
        Dim Content = System.Text.Encoding.Unicode.GetString(Bytes) & System.Text.Encoding.ASCII.GetString(Bytes)
        Assert.Contains("R10C41", Content)
        F.Close()
        ' An empty grid has nothing to save.
        Dim G = Open(New JALTETRA.CSR41C_EXCEL())
        DocumentTests.AnswerAll(Sub() G.BtnSave.PerformClick())
        Assert.Contains("กรุณากรอกข้อมูลในตารางก่อน", Messages.Single())
        G.Close()
    End Sub
End Class
