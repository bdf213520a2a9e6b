Imports System.Data.SqlClient
Imports Xunit

''' <summary>
''' Purchasing and costing screens: CSP42 (raw material from the factory's invoice), CSP43 (freight and duty),
''' CSP44 (average price), CSP49 (book rate), CSP55/CSP55A (finished goods) and CSR47_ALL (cost of material
''' purchased). Branch connections (branchdb*, dbsrv-*) reach the stand-in on port 1433.
''' </summary>
Public Class PurchasingTests

    ''' <summary>
    ''' Time of day down to milliseconds, set once for the class and appended to every document
    ''' number, so runs at different times do not collide with rows left by earlier runs.
    ''' </summary>
    Private Shared ReadOnly Key As String = DateTime.Now.ToString("HHmmssfff")

    ''' <summary>Like TestSupport.AnswerMessages, but answers Yes (or OK) to every message box.</summary>
    Private Shared Sub AnswerYes(ByVal Action As Action)
        ' Cleared first so that Messages(0) is the first box raised by this action.
        Messages.Clear()
        ' A Windows Forms timer ticks on the UI thread. While Action is blocked inside a message
        ' box's modal loop, that loop still dispatches the ticks, so the handler can answer the
        ' box.
        Dim T As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler T.Tick, Sub()
                               ' The list is copied first, because clicking a button closes a form
                               ' and changes OpenForms during the loop.
                               For Each F As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   ' Message boxes are recognised by their type name.
                                   If F.GetType().Name.Contains("MessageBox") Then
                                       ' The text is recorded by joining every private string
                                       ' field of the box, so the caption and the message end up
                                       ' in one entry.
                                       Messages.Add(String.Join(" ", F.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance) _
                                                   .Where(Function(fi) fi.FieldType Is GetType(String)).Select(Function(fi) CStr(fi.GetValue(F)))))
                                       ' Takes the first button, in control order, whose dialog
                                       ' result or caption (with its access-key ampersand removed)
                                       ' is Yes or OK.
                                       Dim B = F.Controls.OfType(Of Button)().FirstOrDefault(Function(x) x.DialogResult = DialogResult.Yes OrElse x.DialogResult = DialogResult.OK _
                                                   OrElse x.Text.Replace("&", "") = "Yes" OrElse x.Text = "OK")
                                       ' A box with no such button is simply closed.
                                       If B IsNot Nothing Then B.PerformClick() Else F.Close()
                                   End If
                               Next
                           End Sub
        T.Start()
        Try
            Action()
        Finally
            ' Stopped and disposed in Finally so it never answers boxes from a later step, even
            ' when Action throws.
            T.Stop()
            T.Dispose()
        End Try
    End Sub

    ''' <summary>Clicks a button as a user does: first bringing forward the tab pages that hold it.</summary>
    Private Shared Sub Press(ByVal B As DevExpress.XtraEditors.SimpleButton)
        ' Walks outward through every parent; each tab page found becomes the selected page of its
        ' own tab control, so nested pages are all brought forward before the click.
        Dim P As Control = B.Parent
        While P IsNot Nothing
            If TypeOf P Is DevExpress.XtraTab.XtraTabPage Then CType(P.Parent, DevExpress.XtraTab.XtraTabControl).SelectedTabPage = P
            P = P.Parent
        End While
        B.PerformClick()
    End Sub

    ''' <summary>Raises the control's Leave event, as moving the focus away does.</summary>
    Private Shared Sub Leave(ByVal C As Control)
        ' OnLeave is protected, so it is reached through reflection on Control; the form's Leave
        ' handlers run without any real focus change.
        GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(C, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Runs a statement on a catalog reached through a branch host name (port 1433).</summary>
    Private Shared Function BranchQuery(ByVal Host As String, ByVal Catalog As String, ByVal Sql As String, ByVal ParamArray Values() As Object) As DataTable
        ' The credentials come from the program's configuration, and the host and catalog come
        ' from the caller.
        Using cnn As New SqlConnection("user id=" & JALTETRA.Configuration.CFUser & ";password=" & JALTETRA.Configuration.CFPasswd & ";data source=" & Host & ";initial catalog=" & Catalog)
            Dim cmd As New SqlCommand(Sql, cnn)
            ' Values map by position to @p0, @p1 and so on; Nothing is sent as DBNull.
            For i As Integer = 0 To Values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, If(Values(i), DBNull.Value))
            Next
            Dim dt As New DataTable()
            Using da As New SqlDataAdapter(cmd)
                ' Fill opens and closes the connection itself; for an INSERT the returned table is
                ' empty.
                da.Fill(dt)
            End Using
            Return dt
        End Using
    End Function

    Private Shared Function Shown(ByVal V As JALTETRA.ReportViewerMini) As Object
        ' On failure, the messages collected so far become the assertion's text.
        Assert.True(V.CrystalReportViewer1.ReportSource IsNot Nothing, String.Join("|", Messages))
        Return V.CrystalReportViewer1.ReportSource
    End Function

    ''' <summary>A material and two received coils of one L/C, contract and WL date.</summary>
    Private Shared Sub SeedCoils(ByVal Mat As String, ByVal Lc As String, ByVal Contract As String)
        Query("INSERT INTO CS_MATERIAL (MAT_CODE, MAT_ABV, MAT_SPEC) VALUES (@p0, 'CR', @p1)", Mat, "SPC" & Mat)
        For i As Integer = 1 To 2
            ' Coils Mat-1 and Mat-2, with quantities 1 and 2 and weights 1000 and 2000 kg, differ
            ' only in size.
            Query("INSERT INTO CS_MOTHER_COIL (MAT_NO, MAT_CODE, CONTRACT_NO, LC_NO, SIZE, IN_TYPE, IN_FLAG, IN_DATE, WL_DATE, IN_QTY, IN_WT) " &
                  "VALUES (@p0, @p1, @p2, @p3, @p4, '1', '*', '2026-12-10', '2026-12-01', @p5, @p6)", Mat & "-" & i, Mat, Contract, Lc, "0." & i & "X1000", i, 1000 * i)
        Next
    End Sub

    <Fact>
    Public Sub CSP42_FindLcSaveReloadNotesReportDelete_EmptyInvoiceRefused()
        UseFirstServer()
        Dim Inv As String = "RM" & Key, Lc As String = "LC" & Key
        SeedCoils("M42" & Key, Lc, "CT" & Key)
        ' The payable account is placed in the chart for the invoice's year, so the screen can
        ' find its name.
        Query("INSERT INTO GL_CHART (ACC_YEAR, ACC_NO, ACC_NAME_ENG, ACC_TYPE) VALUES (2026, '213042', 'A/P FOREIGN', '0')")

        Dim F As New JALTETRA.CSP42()
        F.Show()
        F.TbxINVOICE_NO.Text = Inv
        F.TbxRCV_DATE.Text = "15/12/2026"
        ' Leaving the date box lets the screen act on the receive date before the account, whose
        ' list follows the year, is chosen.
        Leave(F.TbxRCV_DATE)
        F.TbxEX_RATE.EditValue = 35D
        F.TbxUS_AMT.EditValue = 1000D
        ' 35 × 1000 = 35000.
        Assert.Equal(35000D, CDec(F.TbxTOTAL_AMT.EditValue))
        F.LueLOCAL_COUNTRY.EditValue = "1"
        ' Setting the country to "1" sets the import/local choice to "1" as well.
        Assert.Equal("1", F.LueIMPORT_LOCAL.EditValue)
        F.LueACC_PAYABLE_NO.EditValue = "213042"
        Assert.Equal("A/P FOREIGN", F.TbxACC_NAME_ENG.Text)
        ' A payable number the year's list does not hold (an older invoice's) leaves the name empty.
        F.LueACC_PAYABLE_NO.EditValue = "213999"
        Assert.Equal("", F.TbxACC_NAME_ENG.Text)
        F.LueACC_PAYABLE_NO.EditValue = "213042"

        ' Find the L/C's coils (two sizes) and add them.
        F.TbxLC_NO.Text = Lc
        AnswerMessages(Sub() Press(F.BtnSearch))
        Assert.Equal(2, F.DataTable2.Rows.Count)
        F.GridView2.FocusedRowHandle = 0
        ' Adding with only the first found row focused still gives both coils as lines.
        AnswerMessages(Sub() Press(F.BtnAdd))
        Assert.Equal(2, F.DataTable1.Rows.Count)
        F.GridView1.SetRowCellValue(0, "EX_AMT", 600D)
        F.GridView1.SetRowCellValue(1, "EX_AMT", 400D)
        ' The line amount is the foreign amount times the rate: 600 × 35 = 21000.
        Assert.Equal(21000D, CDec(F.DataTable1.Rows(0)("AMOUNT")))

        AnswerMessages(Sub() Press(F.BtnSave))
        Assert.Contains("บันทึกข้อมูลเรียบร้อยแล้ว", String.Join("|", Messages))
        Dim H = Query("SELECT QTY, WT, TOTAL_AMT, ACC_PAYABLE_NO, LOCAL_COUNTRY FROM CS_PURCHASE_RM_DETAIL WHERE INVOICE_NO = @p0", Inv)
        Assert.Equal(35000D, CDec(H.Rows(0)("TOTAL_AMT")))
        Assert.Equal("213042", H.Rows(0)("ACC_PAYABLE_NO"))
        Dim I = Query("SELECT ITEM, LC_NO, WT, AMOUNT, PRICE_PER_KGS FROM CS_PURCHASE_RM_DETAIL_ITEM WHERE INVOICE_NO = @p0 ORDER BY ITEM", Inv)
        Assert.Equal(2, I.Rows.Count)
        ' 400 × 35 = 14000; coil 2 weighs 2000 kg, so the price is 7 per kg.
        Assert.Equal(14000D, CDec(I.Rows(1)("AMOUNT")))
        Assert.Equal(7D, CDec(I.Rows(1)("PRICE_PER_KGS")))   ' 14000 over 2000 kg
        ' The header weight is the sum of the lines, 1000 + 2000.
        Assert.Equal(3000D, CDec(H.Rows(0)("WT")))

        ' A second look from a new screen.
        Dim G As New JALTETRA.CSP42()
        G.Show()
        G.TbxINVOICE_NO.Text = Inv
        ' A second screen loads the saved invoice on leaving its number box.
        AnswerMessages(Sub() Leave(G.TbxINVOICE_NO))
        Assert.Equal(2, G.DataTable1.Rows.Count)
        Assert.Equal("15/12/2026", G.TbxRCV_DATE.Text)
        Assert.Equal(35000D, CDec(G.TbxTOTAL_AMT.EditValue))
        AnswerMessages(Sub() Press(G.BtnViewReport))
        Assert.IsType(Of JALTETRA.CSP42_FORM)(Shown(G.ReportViewerMini1))
        AnswerMessages(Sub() Press(G.btnViewReport2))
        Assert.IsType(Of JALTETRA.CSR56rpt)(Shown(G.ReportViewerMini2))

        ' A debit and a credit note against the invoice's lines (the note tab).
        Dim N As New JALTETRA.CSP42()
        N.Show()
        N.TbxINVOICE_NO.Text = "DN" & Key
        N.TbxRCV_DATE.Text = "16/12/2026"
        N.TbxEX_RATE.EditValue = 35D
        N.LueLOCAL_COUNTRY.EditValue = "1"
        ' The flag marks this document as a note rather than a purchase.
        N.ChkDN_CN_FLAG.Checked = True
        ' A coil of the contract with two item rows in the period's stock counts once in its balance.
        Query("INSERT INTO CS_MOTHER_COIL (MAT_NO, MAT_CODE, CONTRACT_NO) VALUES (@p0, @p1, @p2)", "B42" & Key, "M42" & Key, Inv)
        For ItemNo As Integer = 1 To 2
            Query("INSERT INTO TEMP03 (MAT_NO, ITEM, IN_DATE, BF_WT, MAT_CODE) VALUES (@p0, @p1, '2026-12-10', 1000, @p2)", "B42" & Key, ItemNo, "M42" & Key)
        Next
        N.TbxINVNO3.Text = Inv
        ' The search fills the invoice's lines (DataTable3) and the stock balance (DataTable5).
        AnswerMessages(Sub() Press(N.BtnSearch3))
        Assert.Equal(2, N.DataTable3.Rows.Count)
        Assert.Equal(1, N.DataTable5.Rows.Count)
        ' Two TEMP03 rows of the same coil give a balance of 1 coil and 1000 kg, not 2 and 2000.
        Assert.Equal(1, CInt(N.DataTable5.Rows(0)("BAL_QTY")))
        Assert.Equal(1000D, CDec(N.DataTable5.Rows(0)("BAL_WT")))
        N.GridView3.FocusedRowHandle = 0
        Press(N.BtnAddDN3)
        N.GridView3.FocusedRowHandle = 1
        Press(N.BtnAddCN3)
        Assert.Equal(2, N.DataTable4.Rows.Count)
        N.GridView4.SetRowCellValue(0, "EX_AMT", 10D)
        ' The amounts are converted at 35: 10 × 35 = 350 and -4 × 35 = -140.
        N.GridView4.SetRowCellValue(1, "EX_AMT", -4D)
        AnswerMessages(Sub() Press(N.BtnSave))
        Assert.Contains("บันทึกข้อมูลเรียบร้อยแล้ว", String.Join("|", Messages))
        Dim Nt = Query("SELECT I.LC_NO, I.AMOUNT, H.DN_CN_FLAG FROM CS_PURCHASE_RM_DETAIL_ITEM I, CS_PURCHASE_RM_DETAIL H WHERE H.INVOICE_NO = I.INVOICE_NO AND I.INVOICE_NO = @p0 ORDER BY I.ITEM", "DN" & Key)
        Assert.Equal(2, Nt.Rows.Count)
        ' The saved lines carry "DN" and "CN" in place of an L/C number.
        Assert.Equal("DN", Nt.Rows(0)("LC_NO"))
        Assert.Equal("CN", Nt.Rows(1)("LC_NO"))
        Assert.Equal(350D, CDec(Nt.Rows(0)("AMOUNT")))
        Assert.Equal(-140D, CDec(Nt.Rows(1)("AMOUNT")))
        Assert.Equal("*", Nt.Rows(0)("DN_CN_FLAG"))
        Assert.Equal(2, N.DataTable4.Rows.Count)   ' reloaded on its note tab

        ' An empty invoice number is refused, and nothing is written.
        G.TbxINVOICE_NO.Text = ""
        AnswerMessages(Sub() Press(G.BtnSave))
        Assert.Contains("กรุณากรอก Invoice No. ก่อนสั่งบันทึก", Messages(0))
        ' No header row with an empty number may appear.
        Assert.Equal(0, Query("SELECT INVOICE_NO FROM CS_PURCHASE_RM_DETAIL WHERE INVOICE_NO = ''").Rows.Count)

        G.TbxINVOICE_NO.Text = Inv
        ' Cancel asks before deleting, so it must be answered Yes; both the header and the item
        ' rows are removed.
        AnswerYes(Sub() Press(G.BtnCancel))
        Assert.Contains("ลบข้อมูลเรียบร้อยแล้ว", String.Join("|", Messages))
        Assert.Equal(0, Query("SELECT INVOICE_NO FROM CS_PURCHASE_RM_DETAIL_ITEM WHERE INVOICE_NO = @p0", Inv).Rows.Count)
        Assert.Equal(0, Query("SELECT INVOICE_NO FROM CS_PURCHASE_RM_DETAIL WHERE INVOICE_NO = @p0", Inv).Rows.Count)
    End Sub

    <Fact>
    Public Sub CSP43_AverageByWeightSaveReloadDropLineReport()
        UseFirstServer()
        Dim Doc As String = "FR" & Key
        Dim F As New JALTETRA.CSP43()
        F.Show()
        ' The transaction type must be set before the number, as both key the document.
        F.RdoTRANS_TYPE.EditValue = "1"
        F.TbxTRANS_NO.Text = Doc
        F.TbxTRANS_DATE.Text = "20/12/2026"
        For Each W As Decimal In {300D, 700D}
            Dim R = F.DataTable1.NewRow()
            ' Lines go straight into the bound table, with weights 300 and 700 kg.
            R("INVOICE_NO") = "INV" & W & Key : R("QTY") = 1 : R("WT") = W
            F.DataTable1.Rows.Add(R)
        Next
        F.TbxATOT_AMT.EditValue = 1000D
        ' Averaging spreads the total by weight: 1000 × 300/1000 = 300 and 1000 × 700/1000 = 700.
        Press(F.BtnAVG)
        AnswerMessages(Sub() Press(F.BtnSave))
        Assert.Contains("บันทึกข้อมูลเรียบร้อยแล้ว", String.Join("|", Messages))
        Dim T = Query("SELECT ITEM, AMT FROM CS_IMPORT_INLAND_AMOUNT WHERE TRANS_TYPE = '1' AND TRANS_NO = @p0 ORDER BY ITEM", Doc)
        Assert.Equal(2, T.Rows.Count)
        Assert.Equal(300D, CDec(T.Rows(0)("AMT")))
        Assert.Equal(700D, CDec(T.Rows(1)("AMT")))

        Dim G As New JALTETRA.CSP43()
        G.Show()
        G.RdoTRANS_TYPE.EditValue = "1"
        G.TbxTRANS_NO.Text = Doc
        ' Leaving the number box loads the saved document into the new screen.
        AnswerMessages(Sub() Leave(G.TbxTRANS_NO))
        Assert.Equal(2, G.DataTable1.Rows.Count)
        Assert.Equal(1000D, CDec(G.TbxATOT_AMT.EditValue))
        ' Dropping a line and averaging again puts the whole amount on the other.
        G.DataTable1.Rows(0).Delete()
        Press(G.BtnAVG)
        AnswerMessages(Sub() Press(G.BtnSave))
        T = Query("SELECT ITEM, INVOICE_NO, AMT FROM CS_IMPORT_INLAND_AMOUNT WHERE TRANS_TYPE = '1' AND TRANS_NO = @p0", Doc)
        Assert.Equal(1, T.Rows.Count)
        Assert.Equal(1000D, CDec(T.Rows(0)("AMT")))
        Assert.Equal("INV700" & Key, T.Rows(0)("INVOICE_NO"))
        AnswerMessages(Sub() Press(G.BtnViewReport))
        Assert.IsType(Of JALTETRA.CSP43_Report)(Shown(G.ReportViewerMini1))

        ' A total that the lines do not add up to is refused.
        G.TbxATOT_AMT.EditValue = 900D
        AnswerMessages(Sub() Press(G.BtnSave))
        Assert.Contains("จำนวนเเงินรวมเฉลี่ยต้องเท่ากับเงินรวม", Messages(0))
    End Sub

    <Fact>
    Public Sub CSP44_AveragePricePerMaterialOfTheMonth()
        UseFirstServer()
        Dim Inv As String = "AV" & Key
        ' Each entry holds item, material, weight, amount, inland and tax; the fourth line is
        ' dated in the next month.
        Dim Lines = {New Object() {1, "CR", 1000, 30000, 500, 1500}, New Object() {2, "CR", 3000, 90000, 0, 0}, New Object() {3, "HR", 500, 10000, 0, 0},
                     New Object() {4, "HR", 500, 99999, 0, 0}}
        For Each L In Lines
            Query("INSERT INTO CS_PURCHASE_RM_DETAIL_ITEM (INVOICE_NO, ITEM, RCV_DATE, MAT_ABV, QTY, WT, AMOUNT, INLAND_AMT, TAX_AMT) " &
                  "VALUES (@p0, @p1, @p2, @p3, 1, @p4, @p5, @p6, @p7)", Inv, L(0), If(CInt(L(0)) = 4, "2031-04-01", "2031-03-15"), L(1), L(2), L(3), L(4), L(5))
        Next
        Dim F As New JALTETRA.CSP44()
        F.Show()
        F.TbxYEAR.Text = "2031"
        F.TbxMONTH.Text = "3"
        AnswerMessages(Sub() Press(F.BtnProcess))
        Assert.Contains("ดำเนินการเรียบร้อยแล้ว", Messages(0))
        ' The grid's data source holds one row per material.
        Dim Dt As DataTable = F.GridControl1.DataSource
        Assert.Equal(2, Dt.Rows.Count)
        Assert.Equal("CR", Dt.Rows(0)("MAT_ABV"))
        Assert.Equal(4000D, CDec(Dt.Rows(0)("WT")))
        ' 30000 + 500 + 1500 + 90000 = 122000 over 4000 kg gives an average of 30.5.
        Assert.Equal(122000D, CDec(Dt.Rows(0)("TOTAL_AMT")))
        Assert.Equal(30.5D, CDec(Dt.Rows(0)("AVG_PRICE")))
        Assert.Equal(20D, CDec(Dt.Rows(1)("AVG_PRICE")))   ' the April line is not in March

        F.TbxMONTH.Text = "2"
        AnswerMessages(Sub() Press(F.BtnProcess))
        ' A month with no purchases gives the no-result message.
        Assert.Contains("ไม่มีผลลัพธ์", Messages(0))
    End Sub

    ''' <summary>CSP44 takes in the invoice's inland/import amounts (CSP42) and its freight (CSP43), shared over its lines by weight.</summary>
    <Fact>
    Public Sub CSP44_AverageTakesInTheInvoicesInlandImportAndFreight()
        UseFirstServer()
        Dim Inv As String = "IC" & Key
        ' The header's inland amounts (300, 100) and import amount (200) are spread over the lines
        ' by weight.
        Query("INSERT INTO CS_PURCHASE_RM_DETAIL (INVOICE_NO, RCV_DATE, INLAND_AMT, INLAND2_AMT, IMPORT_AMT, IMPORT2_AMT) VALUES (@p0, '2033-03-10', 300, 100, 200, 0)", Inv)
        Query("INSERT INTO CS_PURCHASE_RM_DETAIL_ITEM (INVOICE_NO, ITEM, RCV_DATE, MAT_ABV, QTY, WT, AMOUNT, INLAND_AMT, TAX_AMT) VALUES (@p0, 1, '2033-03-10', 'CR', 1, 1000, 30000, 0, 0)", Inv)
        Query("INSERT INTO CS_PURCHASE_RM_DETAIL_ITEM (INVOICE_NO, ITEM, RCV_DATE, MAT_ABV, QTY, WT, AMOUNT, INLAND_AMT, TAX_AMT) VALUES (@p0, 2, '2033-03-10', 'HR', 1, 3000, 60000, 0, 0)", Inv)
        ' The freight document adds another 400 inland amount to the same invoice.
        Query("INSERT INTO CS_IMPORT_INLAND_AMOUNT (TRANS_TYPE, TRANS_NO, TRANS_DATE, ITEM, INVOICE_NO, QTY, WT, AMT) VALUES ('1', @p0, '2033-03-12', 1, @p1, 2, 4000, 400)", "FC" & Key, Inv)
        Dim F As New JALTETRA.CSP44()
        F.Show()
        F.TbxYEAR.Text = "2033"
        F.TbxMONTH.Text = "3"
        AnswerMessages(Sub() Press(F.BtnProcess))
        Dim Dt As DataTable = F.GridControl1.DataSource
        ' Inland 300 + 100 + freight 400 and import 200, a quarter to the 1000 kg line and three quarters to the 3000 kg one.
        Assert.Equal(200D, CDec(Dt.Rows(0)("INLAND_AMT")))
        Assert.Equal(50D, CDec(Dt.Rows(0)("TAX_AMT")))
        Assert.Equal(30.25D, CDec(Dt.Rows(0)("AVG_PRICE")))
        ' 800 × 3/4 = 600 and 200 × 3/4 = 150; (60000 + 750)/3000 = 20.25.
        Assert.Equal(600D, CDec(Dt.Rows(1)("INLAND_AMT")))
        Assert.Equal(150D, CDec(Dt.Rows(1)("TAX_AMT")))
        Assert.Equal(20.25D, CDec(Dt.Rows(1)("AVG_PRICE")))
    End Sub

    <Fact>
    Public Sub CSP49_GetFromBranchesSaveViewDropLineReport()
        UseFirstServer()
        ' Mod binds tighter than +, so the day is 10 plus the last two millisecond digits modulo
        ' 18, which ranges from 10 to 27.
        Dim D As String = "2031-01-" & (10 + CInt(Key.Substring(7, 2)) Mod 18).ToString("00")
        Dim Inv1 As String = "BR1" & Key, Inv2 As String = "BR2" & Key
        ' One book-rate row is seeded in each of two branch catalogs, under the same date.
        BranchQuery("branchdb1.example", "AlviRex_WELLGROW", "INSERT INTO CS_BOOK_RATE (BOOK_DATE, ITEM, BRANCH_CODE, INV_NO, CREDIT, AMT, EXRATE_CUSTOM, EXRATE_TODAY, EXRATE_MD, PRICE_UNIT) " &
                    "VALUES (@p0, 1, '2', @p1, '14', 1000, 35, 36, 35.5, 'USD')", D, Inv1)
        BranchQuery("branchdb5.example", "AlviRex_SRI", "INSERT INTO CS_BOOK_RATE (BOOK_DATE, ITEM, BRANCH_CODE, INV_NO, CREDIT, AMT, EXRATE_CUSTOM, EXRATE_TODAY, EXRATE_MD, PRICE_UNIT) " &
                    "VALUES (@p0, 1, '0', @p1, '30', 2000, 35, 34, 35, 'USD')", D, Inv2)
        ' The same date rewritten as day/month/year for the screen.
        Dim ThD As String = D.Substring(8, 2) & "/01/2031"

        Dim F As New JALTETRA.CSP49()
        F.Show()
        F.TbxBOOK_DATE.Text = ThD
        ' Fetching from the branches asks for confirmation first.
        AnswerYes(Sub() Press(F.BtnGetData))
        Assert.Contains("ดึงข้อมูลจากทุกสาขามาเรียบร้อยแล้ว", String.Join("|", Messages))
        ' One row is fetched from each branch.
        Assert.Equal(2, F.DataTable1.Rows.Count)
        AnswerMessages(Sub() Press(F.BtnSave))
        Assert.Contains("บันทึกข้อมูลเรียบร้อยแล้ว", String.Join("|", Messages))
        Assert.Equal(2, Query("SELECT INV_NO FROM CS_BOOK_RATE WHERE BOOK_DATE = @p0", D).Rows.Count)
        ' Clearing a rate cell leaves the other rows' rates as they are.
        F.GridView1.SetRowCellValue(0, "EXRATE_CUSTOM", DBNull.Value)
        Assert.Equal(35D, CDec(F.DataTable1.Rows(1)("EXRATE_CUSTOM")))

        Dim G As New JALTETRA.CSP49()
        G.Show()
        G.TbxBOOK_DATE.Text = ThD
        AnswerMessages(Sub() Press(G.BtnView))
        Assert.Equal(2, G.DataTable1.Rows.Count)
        ' Deleting a reloaded row and saving removes that row from the table.
        G.DataTable1.Select("INV_NO = '" & Inv1 & "'")(0).Delete()
        AnswerMessages(Sub() Press(G.BtnSave))
        Dim R = Query("SELECT INV_NO FROM CS_BOOK_RATE WHERE BOOK_DATE = @p0", D)
        Assert.Equal(1, R.Rows.Count)
        Assert.Equal(Inv2, R.Rows(0)("INV_NO"))

        ' The report's table: baht at the customs and today's rates, and the difference.
        G.TbxBDate.Text = ThD
        G.TbxEDate.Text = ThD
        AnswerMessages(Sub() Press(G.BtnViewReport))
        Assert.IsType(Of JALTETRA.CSR49_1)(Shown(G.ReportViewerMini1))
        ' The customs value is 2000 × 35 = 70000 and today's is 2000 × 34 = 68000; the difference,
        ' today's minus customs, is -2000.
        Dim T = Query("SELECT BAHT_CUSTOM, BAHT_TODAY, DIFF_AMT FROM CSR49_1 WHERE INV_NO = @p0", Inv2)
        Assert.Equal(70000D, CDec(T.Rows(0)("BAHT_CUSTOM")))
        Assert.Equal(-2000D, CDec(T.Rows(0)("DIFF_AMT")))
    End Sub

    <Fact>
    Public Sub CSP55_SaveMonthViewDropLineReport()
        UseFirstServer()
        Dim Y As String = "2031", M As String = "5"
        ' The month is emptied first so the counts below see only this run's rows.
        Query("DELETE FROM CS_PURCHASE_FINISH_GOODS WHERE PURCHASE_DATE >= '2031-05-01' AND PURCHASE_DATE < '2031-06-01'")
        Dim F As New JALTETRA.CSP55()
        F.Show()
        F.TbxYEAR.Text = Y : F.TbxMONTH.Text = M
        For i As Integer = 1 To 2
            Dim R = F.DataTable1.NewRow()
            ' Dates are typed as day/month/year text, as the grid takes them.
            R("PURCHASE_DATE") = "0" & i & "/05/2031" : R("RECEIVE_NO") = "RC" & i & Key : R("INVOICE_NO") = "FG" & i & Key
            R("MAT_ABV") = "GI" : R("MAT_SPEC") = "SGCC" : R("SIZE") = "0.5X1000" : R("QTY") = i : R("WT") = 1000 * i
            R("AMOUNT") = 10000 * i : R("TAX") = 700 * i : R("TOTAL_AMT") = 10700 * i
            F.DataTable1.Rows.Add(R)
        Next
        AnswerMessages(Sub() Press(F.BtnSave))
        Assert.Contains("บันทึกข้อมูลเรียบร้อยแล้ว", String.Join("|", Messages))

        Dim G As New JALTETRA.CSP55()
        G.Show()
        G.TbxYEAR.Text = Y : G.TbxMONTH.Text = M
        AnswerMessages(Sub() Press(G.BtnView))
        Assert.Equal(2, G.DataTable1.Rows.Count)
        ' Viewing fills the user box as well as the grid.
        Assert.Equal("ADMIN", G.TbxUserID.Text)
        G.DataTable1.Rows(0).Delete()
        AnswerMessages(Sub() Press(G.BtnSave))
        Dim T = Query("SELECT RECEIVE_NO, TOTAL_AMT FROM CS_PURCHASE_FINISH_GOODS WHERE YEAR(PURCHASE_DATE) = 2031 AND MONTH(PURCHASE_DATE) = 5")
        Assert.Equal(1, T.Rows.Count)
        ' After the first row is deleted, only the second row remains, at 10700 × 2 = 21400.
        Assert.Equal(21400D, CDec(T.Rows(0)("TOTAL_AMT")))
        AnswerMessages(Sub() Press(G.BtnViewReport))
        Assert.IsType(Of JALTETRA.CSR55)(Shown(G.ReportViewerMini1))
    End Sub

    <Fact>
    Public Sub CSP55A_CoilsOfTheInvoiceCostedSavedReloadedReportedDeleted_EmptyInvoiceRefused()
        UseFirstServer()
        Dim Inv As String = "FA" & Key
        ' The coils' contract is the invoice number, which is how the screen finds them.
        SeedCoils("M55" & Key, "LCA" & Key, Inv)
        Dim F As New JALTETRA.CSP55A()
        F.Show()
        F.TbxINVOICE_NO.Text = Inv
        AnswerMessages(Sub() Leave(F.TbxINVOICE_NO))
        Assert.Equal(2, F.DataTable1.Rows.Count)
        F.GridView1.SetRowCellValue(0, "FREIGHT", 300D)
        F.GridView1.SetRowCellValue(0, "TAX", 700D)
        F.GridView1.SetRowCellValue(0, "AMOUNT", 10000D)
        ' 300 + 700 + 10000 = 11000.
        Assert.Equal(11000D, CDec(F.DataTable1.Rows(0)("TOTAL_AMT")))
        Assert.Equal(11D, CDec(F.DataTable1.Rows(0)("MATERIAL_COST")))   ' 11000 over 1000 kg
        F.GridView1.SetRowCellValue(1, "FREIGHT", 0D)
        F.GridView1.SetRowCellValue(1, "TAX", 0D)
        F.GridView1.SetRowCellValue(1, "AMOUNT", 20000D)
        F.TbxMAKER.Text = "MAKER A"
        F.TbxTotalWT.EditValue = 3000
        F.TbxTotalAmt.EditValue = 30000D
        F.TbxTotalTax.EditValue = 700D
        AnswerMessages(Sub() Press(F.BtnSave))
        Assert.Contains("บันทึกข้อมูลเรียบร้อยแล้ว", String.Join("|", Messages))
        ' The total quantity is 1 + 2 coils.
        Assert.Equal(3, CInt(Query("SELECT TOTAL_QTY FROM CS_PURCHASE_FG WHERE INVOICE_NO = @p0", Inv).Rows(0)(0)))
        Dim I = Query("SELECT ITEM, TOTAL_AMT, MATERIAL_COST FROM CS_PURCHASE_FG_ITEM WHERE INVOICE_NO = @p0 ORDER BY ITEM", Inv)
        Assert.Equal(2, I.Rows.Count)
        ' 20000 over 2000 kg gives 10.
        Assert.Equal(10D, CDec(I.Rows(1)("MATERIAL_COST")))

        Dim G As New JALTETRA.CSP55A()
        G.Show()
        G.TbxINVOICE_NO.Text = Inv
        AnswerMessages(Sub() Leave(G.TbxINVOICE_NO))
        Assert.Equal("MAKER A", G.TbxMAKER.Text)
        Assert.Equal(2, G.DataTable1.Rows.Count)
        Assert.Equal(11000D, CDec(G.DataTable1.Rows(0)("TOTAL_AMT")))
        Assert.Equal(300D, CDec(G.DataTable1.Rows(0)("FREIGHT")))
        ' The report period must hold the coils' month.
        G.TbxYEAR.Text = "2026" : G.TbxMONTH.Text = "12"
        AnswerMessages(Sub() Press(G.BtnViewReport))
        Assert.IsType(Of JALTETRA.CSR55A)(Shown(G.ReportViewerMini1))
        AnswerMessages(Sub() Press(G.BtnView2))
        Assert.IsType(Of JALTETRA.CSR55B)(Shown(G.ReportViewerMini2))
        ' A line with no weight takes an amount, and a dropped line is left out of the save; the freight stays.
        G.GridView1.SetRowCellValue(1, "WT", 0D)
        G.GridView1.SetRowCellValue(1, "AMOUNT", 5000D)
        ' A line with zero weight still totals its amount.
        Assert.Equal(5000D, CDec(G.DataTable1.Rows(1)("TOTAL_AMT")))
        G.DataTable1.Rows(1).Delete()
        AnswerMessages(Sub() Press(G.BtnSave))
        Assert.Contains("บันทึกข้อมูลเรียบร้อยแล้ว", String.Join("|", Messages))
        I = Query("SELECT ITEM, FREIGHT FROM CS_PURCHASE_FG_ITEM WHERE INVOICE_NO = @p0", Inv)
        Assert.Equal(1, I.Rows.Count)
        ' The freight typed earlier survives the save of the remaining line.
        Assert.Equal(300D, CDec(I.Rows(0)("FREIGHT")))

        G.TbxINVOICE_NO.Text = ""
        AnswerMessages(Sub() Press(G.BtnSave))
        Assert.Contains("กรุณากรอก Invoice No. ก่อนสั่งบันทึก", Messages(0))

        G.TbxINVOICE_NO.Text = Inv
        ' The delete asks first, so it is answered Yes; both the header and the item rows go.
        AnswerYes(Sub() Press(G.BtnCancel))
        Assert.Contains("ลบข้อมูลเรียบร้อยแล้ว", String.Join("|", Messages))
        Assert.Equal(0, Query("SELECT INVOICE_NO FROM CS_PURCHASE_FG_ITEM WHERE INVOICE_NO = @p0", Inv).Rows.Count)
        Assert.Equal(0, Query("SELECT INVOICE_NO FROM CS_PURCHASE_FG WHERE INVOICE_NO = @p0", Inv).Rows.Count)
    End Sub

    <Fact>
    Public Sub CSR47_ALL_GathersEachBranchIntoTheCentralTable()
        UseFirstServer()
        ' SRI (this program's catalog) and AME each bought material in February 2032.
        BranchQuery("dbsrv-s.example", "ALVINOR_SRI", "INSERT INTO CS_PURCHASE_RM_DETAIL_ITEM (INVOICE_NO, ITEM, RCV_DATE, MAT_ABV, QTY, WT, AMOUNT, INLAND_AMT, TAX_AMT) " &
                    "VALUES (@p0, 1, '2032-02-10', 'CR', 2, 2000, 60000, 1000, 3000)", "S47" & Key)
        BranchQuery("dbsrv-a.example", "ALVINOR_AME", "INSERT INTO CS_PURCHASE_RM_DETAIL_ITEM (INVOICE_NO, ITEM, RCV_DATE, MAT_ABV, QTY, WT, AMOUNT, INLAND_AMT, TAX_AMT) " &
                    "VALUES (@p0, 1, '2032-02-11', 'CR', 1, 500, 15000, 0, 0)", "A47" & Key)
        Dim F As New JALTETRA.CSR47_ALL()
        F.Show()
        ' The whole year is covered, and the branch choice is "A".
        F.TbxYEAR.Text = "2032" : F.tbxBMONTH.Text = "1" : F.tbxEMONTH.Text = "12"
        F.LueBRANCH.EditValue = "A"
        AnswerMessages(Sub() Press(F.BtnViewReport))
        Assert.Contains("ดึงข้อมูลจากทุกสาขามาเรียบร้อยแล้ว", String.Join("|", Messages))
        Assert.IsType(Of JALTETRA.CSR47_ALL_report)(Shown(F.ReportViewerMini1))
        Dim Sql As String = "SELECT BRANCH_NAME, [MONTH], WT, TOTAL_AMT, AVG_PRICE FROM CSR47_ALL_TEMP WHERE [YEAR] = 2032 ORDER BY BRANCH_NAME"
        ' The gathered rows land in a central table, so that catalog is read directly.
        Dim T = BranchQuery("dbsrv-w.example", "ALVINOR_WELLGROW", Sql)
        Assert.Equal(2, T.Rows.Count)
        Assert.Equal("AME", T.Rows(0)("BRANCH_NAME"))
        ' 15000 over 500 kg gives 30.
        Assert.Equal(30D, CDec(T.Rows(0)("AVG_PRICE")))
        Assert.Equal("SRI", T.Rows(1)("BRANCH_NAME"))
        ' 60000 + 1000 + 3000 = 64000, and over 2000 kg that gives 32.
        Assert.Equal(64000D, CDec(T.Rows(1)("TOTAL_AMT")))
        Assert.Equal(32D, CDec(T.Rows(1)("AVG_PRICE")))

        ' One branch: the table is emptied first and holds that branch only.
        F.LueBRANCH.EditValue = "0"
        AnswerMessages(Sub() Press(F.BtnViewReport))
        ' After the one-branch run, only that branch's row is left.
        T = BranchQuery("dbsrv-w.example", "ALVINOR_WELLGROW", Sql)
        Assert.Equal(1, T.Rows.Count)
        Assert.Equal("SRI", T.Rows(0)("BRANCH_NAME"))
    End Sub
End Class
