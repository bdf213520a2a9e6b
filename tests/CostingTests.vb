Imports Xunit

''' <summary>
''' Costing: CSP52, CSP53, CSP54, ZENRATOR012/012B/014/014B, ZENRATOR034 and ZENRATOR039 through their
''' screens. Sums over a month are checked in months of their own (2031), so other tests' rows do not count.
''' </summary>
Public Class CostingTests
    ''' <summary>
    ''' The first message of every successful costing run is expected to start with this text.
    ''' </summary>
    Private Const Done As String = "ประมวลผลเรียบร้อยแล้ว"

    ''' <summary>
    ''' Exec runs a statement and discards the returned table.
    ''' </summary>
    Private Shared Sub Exec(ByVal Sql As String, ByVal ParamArray Values() As Object)
        Query(Sql, Values)
    End Sub
    Private Shared Function Value(ByVal Sql As String, ByVal ParamArray Values() As Object) As Decimal
        ' Value reads the first column of the first row. CDec throws on DBNull, and a query that
        ' returns no row throws on Rows(0).
        Return CDec(Query(Sql, Values).Rows(0)(0))
    End Function
    Private Shared Sub Material(ByVal Code As String, ByVal MatType As String)
        ' @p0 and @p1 are reused, so MAT_SPEC gets the code and MAT_ABV gets the type.
        Exec("INSERT INTO CS_MATERIAL (MAT_CODE, MAT_TYPE, MAT_SPEC, MAT_ABV) VALUES (@p0, @p1, @p0, @p1)", Code, MatType)
    End Sub
    Private Shared Sub Coil(ByVal MatNo As String, ByVal MatCode As String, ByVal Contract As String, ByVal InDate As String, ByVal Wt As Decimal, Optional ByVal Cost As Object = Nothing)
        ' Every coil is one piece of size 1.0x1219. A coil added without Cost is expected to have
        ' NULL MATERIAL_COST, which the CSP52 test relies on before pricing.
        Exec("INSERT INTO CS_MOTHER_COIL (MAT_NO, MAT_CODE, CONTRACT_NO, SIZE, IN_DATE, IN_QTY, IN_WT, MATERIAL_COST) VALUES (@p0, @p1, @p2, '1.0x1219', @p3, 1, @p4, @p5)", MatNo, MatCode, Contract, InDate, Wt, Cost)
    End Sub
    Private Shared Sub Pack(ByVal PackNo As String, ByVal MatNo As String, ByVal MatCode As String, ByVal InDate As String, ByVal Wt As Decimal, Optional ByVal Cost As Object = Nothing, Optional ByVal Process As Object = Nothing, Optional ByVal Part As Object = Nothing)
        ' Parameter numbers follow the order of the value list, not the column order: @p6 is Part
        ' and @p7 is Process. Every pack gets IN_QTY 10 and contract 'K'.
        Exec("INSERT INTO CS_FINISH_GOODS (PACK_NO, MAT_NO, MAT_CODE, PART_CODE, CONTRACT_NO, IN_DATE, IN_QTY, IN_WT, MATERIAL_COST, PROCESS_COST) VALUES (@p0, @p1, @p2, @p6, 'K', @p3, 10, @p4, @p5, @p7)", PackNo, MatNo, MatCode, InDate, Wt, Cost, Part, Process)
    End Sub
    Private Shared Sub Sale(ByVal InvNo As String, ByVal PackNo As String, ByVal InvDate As String, ByVal Wt As Decimal, ByVal Amt As Decimal, Optional ByVal McCode As Object = Nothing, Optional ByVal Cat As String = "")
        Exec("INSERT INTO " & Cat & "CS_INVOICE_ITEM (INV_NO, ITEM, INV_DATE, PACK_NO, INV_WT, INV_AMT, MC_CODE) VALUES (@p0, 1, @p1, @p2, @p3, @p4, @p5)", InvNo, InvDate, PackNo, Wt, Amt, McCode)
    End Sub
    ''' <summary>Brings the tab pages holding C to the front, so that its button can be pressed.</summary>
    Private Shared Sub Front(ByVal C As Control)
        ' The loop walks from C up through every parent and selects each tab page on the way, so
        ' nested tab controls all open along the path to C.
        Dim P As Control = C
        While P IsNot Nothing
            If TypeOf P Is DevExpress.XtraTab.XtraTabPage AndAlso TypeOf P.Parent Is DevExpress.XtraTab.XtraTabControl Then
                CType(P.Parent, DevExpress.XtraTab.XtraTabControl).SelectedTabPage = CType(P, DevExpress.XtraTab.XtraTabPage)
            End If
            P = P.Parent
        End While
    End Sub
    Private Shared Function Row(ByVal Sql As String, ByVal ParamArray Values() As Object) As DataRow
        Dim T As DataTable = Query(Sql, Values)
        ' Exactly one row is required, so a query matching no row or several rows fails here
        ' instead of reading the wrong one.
        Assert.Equal(1, T.Rows.Count)
        Return T.Rows(0)
    End Function

    ''' <summary>CSP52: purchase price, contract average, branch price, cutting cost, a typed cost and scrap prices.</summary>
    <Fact>
    Public Sub CSP52_CostSteps_PriceTheMonthsCoilsAndPacks_AndRefuseAMonthOutsideTheFactoryPeriod()
        UseFirstServer()
        Material("C52CR", "CR")
        ' Contract C52K1 has two purchase lines: 1000 kg for 30000 and 2000 kg for 64000. Only the
        ' first names a coil on file, C52MC1.
        Exec("INSERT INTO CS_PURCHASE_RM_DETAIL_ITEM (INVOICE_NO, ITEM, RCV_DATE, CONTRACT_NO, MAT_TYPE, MAT_SPEC, SIZE, WT, AMOUNT, MAT_NO) VALUES ('C52PI', 1, '2026-12-03', 'C52K1', 'CR', 'C52CR', '1.0x1219', 1000, 30000, 'C52MC1')")
        Exec("INSERT INTO CS_PURCHASE_RM_DETAIL_ITEM (INVOICE_NO, ITEM, RCV_DATE, CONTRACT_NO, MAT_TYPE, MAT_SPEC, SIZE, WT, AMOUNT, MAT_NO) VALUES ('C52PI', 2, '2026-12-03', 'C52K1', 'CR', 'C52CR', '1.0x1219', 2000, 64000, 'C52MCX')")
        ' C52MC1 has its own purchase line, and C52MC2 shares contract C52K1 without a line.
        ' C52MC3 on C52K2 has neither a purchase line nor a transfer. C52MC4 gets a transfer price
        ' of 27.5 on the next line.
        Coil("C52MC1", "C52CR", "C52K1", "2026-12-05", 1000)
        Coil("C52MC2", "C52CR", "C52K1", "2026-12-06", 500)
        Coil("C52MC3", "C52CR", "C52K2", "2026-12-07", 700)
        Coil("C52MC4", "C52CR", "C52K3", "2026-12-08", 800)
        Exec("INSERT INTO CS_TRANSFER_ITEM (PACK_NO, PRICE) VALUES ('C52MC4', 27.5)")
        ' The part has a cutting charge of 2 per kg with no type, so the 400 kg pack later gets
        ' 400 * 2 = 800 as PROCESS_COST.
        Exec("INSERT INTO CS_PART_CODE (PART_CODE, CUTTING_CHARGE_UNIT_PRICE, CUTTING_CHARGE_UNIT_PRICE_TYPE) VALUES ('C52P', 2, NULL)")
        Pack("C52PK1", "C52MC1", "C52CR", "2026-12-10", 400, Nothing, Nothing, "C52P")

        Dim F As New JALTETRA.CSP52()
        F.Show()
        ' November 2026 lies outside the factory period, so pricing must stop with a message
        ' containing "factory".
        F.TbxYEAR.Text = "2026" : F.TbxMONTH.Text = "11"
        AnswerMessages(Sub() F.BtnProcessPrice.PerformClick())
        Assert.Contains("factory", Messages(0))
        ' The refused run must leave the coil's cost NULL.
        Assert.True(IsDBNull(Row("SELECT MATERIAL_COST FROM CS_MOTHER_COIL WHERE MAT_NO = 'C52MC1'")(0)))

        F.TbxMONTH.Text = "12"
        AnswerMessages(Sub() F.BtnList.PerformClick())
        ' All four December coils are listed before pricing starts.
        Assert.Equal(4, F.DT_MC.Select("MAT_NO LIKE 'C52MC%'").Length)
        AnswerMessages(Sub() F.BtnProcessPrice.PerformClick())
        AnswerMessages(Sub() F.BtnGetPrice.PerformClick())
        AnswerMessages(Sub() F.BtnCuttingCost.PerformClick())
        Assert.StartsWith(Done, Messages(0))
        ' 30000 / 1000; the contract's lines (30000 + 64000) / 3000; the transfer price; the pack its coil's.
        Assert.Equal(30D, Value("SELECT MATERIAL_COST FROM CS_MOTHER_COIL WHERE MAT_NO = 'C52MC1'"))
        ' 94000 / 3000 = 31.333..., stored as 31.33.
        Assert.Equal(31.33D, Value("SELECT MATERIAL_COST FROM CS_MOTHER_COIL WHERE MAT_NO = 'C52MC2'"))
        Assert.Equal(27.5D, Value("SELECT MATERIAL_COST FROM CS_MOTHER_COIL WHERE MAT_NO = 'C52MC4'"))
        ' The pack takes the 30 per kg of its coil C52MC1.
        Assert.Equal(30D, Value("SELECT MATERIAL_COST FROM CS_FINISH_GOODS WHERE PACK_NO = 'C52PK1'"))
        Assert.Equal(800D, Value("SELECT PROCESS_COST FROM CS_FINISH_GOODS WHERE PACK_NO = 'C52PK1'"))

        ' The coil without a purchase stays listed; a typed cost saves it.
        AnswerMessages(Sub() F.BtnList.PerformClick())
        ' The loop scans the grid for C52MC3's row handle; the handle stays -1 if the coil is not
        ' listed.
        Dim Handle As Integer = -1
        For i As Integer = 0 To F.GridView1.RowCount - 1
            If F.GridView1.GetRowCellValue(i, "MAT_NO").ToString = "C52MC3" Then Handle = i
        Next
        Assert.NotEqual(-1, Handle)
        ' After pricing, C52MC3 is the only one of these coils still listed, being the one no
        ' price step could reach.
        Assert.Equal(1, F.DT_MC.Select("MAT_NO LIKE 'C52MC%'").Length)
        F.GridView1.FocusedRowHandle = Handle
        ' Focusing the row copies its values into the edit boxes, as the contract C52K2 shows.
        Assert.Equal("C52K2", F.TbxMC_ContractNo.Text)
        F.TbxMC_Cost.EditValue = 25.5D
        AnswerMessages(Sub() F.BtnSaveMC.PerformClick())
        Assert.Equal(25.5D, Value("SELECT MATERIAL_COST FROM CS_MOTHER_COIL WHERE MAT_NO = 'C52MC3'"))

        ' A pack whose coil is not on file keeps its own contract when the scrap save reloads the grid.
        Pack("C52PK9", "C52MCN", "C52CR", "2026-12-11", 100)
        F.LueScrapType.EditValue = "S"
        F.TbxCR.EditValue = 9D : F.TbxEG.EditValue = 8D : F.TbxGI.EditValue = 7D : F.TbxHR.EditValue = 6D : F.TbxOT.EditValue = 5D
        ' The scrap save button sits on a tab page, so that page is brought to the front before
        ' the click.
        Front(F.BtnSaveScrap)
        AnswerMessages(Sub() F.BtnSaveScrap.PerformClick())
        Assert.True(Messages(0).StartsWith("บันทึกข้อมูลเรียบร้อยแล้ว"), Messages(0))
        Assert.Equal(9D, Value("SELECT CR_PRICE FROM CS_SCRAP_PRICE WHERE [YEAR] = 2026 AND [MONTH] = 12 AND SCRAP_TYPE = 'S'"))
        Assert.Equal("K", F.DT_FG.Select("PACK_NO = 'C52PK9'")(0)("CONTRACT_NO"))
        F.Dispose()
    End Sub

    ''' <summary>CSP53: M/C and F/G individual runs of the factory period, the other costs, a report, and its refusals.</summary>
    <Fact>
    Public Sub CSP53_IndividualRuns_WriteTheMonthsCostByGroup_AndRefuseAWrongPeriod()
        UseFirstServer()
        Dim F As New JALTETRA.CSP53()
        F.Show()
        ' The screen opens with the first day of the factory period, 01/12/2026, as Date From.
        Assert.Equal("01/12/2026", F.TbxMCDateFrom.Text)
        F.TbxMCDateFrom.Text = ""
        AnswerMessages(Sub() F.BtnMCProcess.PerformClick())
        Assert.Contains("Date From", Messages(0))
        ' A Date From that is not the start of the factory period is refused with a message
        ' containing "factory".
        F.TbxMCDateFrom.Text = "02/12/2026"
        AnswerMessages(Sub() F.BtnMCProcess.PerformClick())
        Assert.Contains("factory", Messages(0))

        F.TbxMCDateFrom.Text = "01/12/2026"
        ' An opening of 500 kg at 28 gives O_AMT = 500 * 28 = 14000.
        F.TbxMC_CR_WT.EditValue = 500 : F.TbxMC_CR_OPRC.EditValue = 28D
        AnswerMessages(Sub() F.BtnMCProcess.PerformClick())
        Assert.StartsWith(Done, Messages(0))
        Dim R As DataRow = Row("SELECT * FROM ZENRATOR013 WHERE [YEAR] = 2026 AND [MONTH] = 12 AND STOCK = '1' AND METHOD = 'I' AND CONSIGN = '1' AND MAT_TYPE = 'CR'")
        Assert.Equal(14000D, CDec(R("O_AMT")))
        ' AVG_RATE is (O_AMT + I_AMT) / (O_WT + I_WT), rounded to 4 places. The closing weight is
        ' the opening plus receipts less usage.
        Assert.Equal(Math.Round((CDec(R("O_AMT")) + CDec(R("I_AMT"))) / (CDec(R("O_WT")) + CDec(R("I_WT"))), 4), CDec(R("AVG_RATE")))
        Assert.Equal(CDec(R("O_WT")) + CDec(R("I_WT")) - CDec(R("U_WT")), CDec(R("C_WT")))

        Front(F.BtnFGProcess)
        AnswerMessages(Sub() F.BtnFGProcess.PerformClick())
        ' The F/G run is checked against the last collected message rather than the first.
        Assert.StartsWith(Done, Messages.Last())
        ' The F/G run must write ten individual-method rows for December 2026.
        Assert.Equal(10, Query("SELECT MAT_TYPE FROM ZENRATOR013 WHERE [YEAR] = 2026 AND [MONTH] = 12 AND STOCK = '2' AND METHOD = 'I'").Rows.Count)

        ' The two CR boxes, 100 and 50, are expected to add up to OTHER_AMT 150 on the CR F/G row.
        ' Only the 100 is stored as SCRAP_CR for branch '0'.
        F.Tbx5CR.EditValue = 100D : F.Tbx6CR.EditValue = 50D
        Front(F.BtnAnotherTypeProcess)
        AnswerMessages(Sub() F.BtnAnotherTypeProcess.PerformClick())
        Assert.StartsWith(Done, Messages(0))
        Assert.Equal(100D, Value("SELECT SCRAP_CR FROM CS_INDIVIDUAL_ANOTHER_COST WHERE [YEAR] = 2026 AND [MONTH] = 12 AND BRANCH = '0'"))
        Dim G As DataRow = Row("SELECT * FROM ZENRATOR013 WHERE [YEAR] = 2026 AND [MONTH] = 12 AND STOCK = '2' AND METHOD = 'I' AND CONSIGN = '1' AND MAT_TYPE = 'CR'")
        Assert.Equal(150D, CDec(G("OTHER_AMT")))
        ' C_AMT = O_AMT + I_AMT - U_AMT + OTHER_AMT, with OTHER_AMT = 150.
        Assert.Equal(CDec(G("O_AMT")) + CDec(G("I_AMT")) - CDec(G("U_AMT")) + 150D, CDec(G("C_AMT")))

        F.TbxYEAR_FG_IND.Text = "2026" : F.TbxMONTH_FG_IND.Text = "12"
        Front(F.BtnViewReportFG_Ind)
        AnswerMessages(Sub() F.BtnViewReportFG_Ind.PerformClick())
        ' No message means the report opened without an error.
        Assert.Empty(Messages)
        F.Dispose()
    End Sub

    ''' <summary>CSP53 "ANOTHER TYPE PROCESS": an amount the box shows as "1,000.00" is saved and the run goes on.</summary>
    <Fact>
    Public Sub CSP53_AnotherTypeProcess_TakesAnAmountWithThousandsSeparator()
        UseFirstServer()
        ' A January 2032 F/G row is written first, so the run has a row to add the other costs to.
        Exec("INSERT INTO ZENRATOR013 ([YEAR], [MONTH], STOCK, METHOD, CONSIGN, MAT_TYPE, O_AMT, I_AMT, U_AMT) VALUES (2032, 1, '2', 'I', '1', 'CR', 500, 0, 0)")
        Dim F As New JALTETRA.CSP53()
        F.Show()
        F.TbxFGDateFrom.Text = "01/01/2032" : F.TbxFGDateTo.Text = "31/01/2032"
        F.Tbx5CR.EditValue = 1000D
        ' An EditValue of 1000 shows as "1,000.00", and the run must still store it as 1000.
        Assert.Equal("1,000.00", F.Tbx5CR.Text)
        Front(F.BtnAnotherTypeProcess)
        AnswerMessages(Sub() F.BtnAnotherTypeProcess.PerformClick())
        Assert.StartsWith(Done, Messages(0))
        Assert.Equal(1000D, Value("SELECT SCRAP_CR FROM CS_INDIVIDUAL_ANOTHER_COST WHERE [YEAR] = 2032 AND [MONTH] = 1 AND BRANCH = '0'"))
        ' Moving Date From to a month with nothing stored shows 0, not the figures of the month before.
        F.TbxFGDateFrom.Text = "01/02/2032"
        AnswerMessages(Sub() MasterFileTests.LeaveBox(F.TbxFGDateFrom))
        ' February 2032 has nothing stored, so the box must be reset to 0.
        Assert.Equal(0D, CDec(F.Tbx5CR.EditValue))
        F.Dispose()
    End Sub

    ''' <summary>ZENRATOR014: individual R/M cost of a month checked by hand; the average run carries its closing forward.</summary>
    <Fact>
    Public Sub ZENRATOR014_IndividualAndAverageRuns_FollowFromTheCoilsOfThePeriod()
        UseFirstServer()
        Material("Z14GI", "GI")
        ' March 2031 has two GI coils, 1000 kg at 30 and 500 kg at 36, and a 400 kg pack cut from
        ' the first. That gives receipts of 30000 + 18000 = 48000.
        Coil("Z14MC1", "Z14GI", "Z14K", "2031-03-02", 1000, 30D)
        Coil("Z14MC2", "Z14GI", "Z14K", "2031-03-20", 500, 36D)
        Pack("Z14PK1", "Z14MC1", "Z14GI", "2031-03-25", 400)
        Dim F As New JALTETRA.ZENRATOR014()
        F.Show()
        F.TbxBEGIN_DATE.Text = "01/03/2031" : F.TbxEND_DATE.Text = "31/03/2031"
        ' The opening is 500 kg for 14000, so C_WT = 500 + 1500 - 400 = 1600 and C_AMT = 14000 +
        ' 48000 - 12000 = 50000.
        F.TbxO_GI_WT.EditValue = 500 : F.TbxGI_AMT.EditValue = 14000D
        F.TbxDEDUCT_PCT1.EditValue = 1 : F.TbxDEDUCT_PCT2.EditValue = 1 : F.TbxDEDUCT_BAHTS.EditValue = 0
        AnswerMessages(Sub() F.BtnIndProcess.PerformClick())
        Assert.StartsWith(Done, Messages(0))
        ' In 1500 kg for 30000 + 18000; average (14000 + 48000) / 2000 = 31; used 400 kg of the 30-baht coil.
        Dim R As DataRow = Row("SELECT * FROM ZENRATOR013 WHERE [YEAR] = 2031 AND [MONTH] = 3 AND STOCK = '1' AND METHOD = 'I' AND MAT_TYPE = 'GI'")
        Assert.Equal(48000D, CDec(R("I_AMT")))
        Assert.Equal(31D, CDec(R("AVG_RATE")))
        Assert.Equal(12000D, CDec(R("U_AMT")))
        Assert.Equal(1600D, CDec(R("C_WT")))
        Assert.Equal(50000D, CDec(R("C_AMT")))
        ' 0.62 is 2% of the 31 average rate, matching the two 1% deductions with no bahts.
        Assert.Equal(0.62D, CDec(R("DISC_RATE")))

        ' The average run is checked on the December 2026 rows. Its closing weight must become
        ' January 2027's ITEM '90' CR_WT, and its average rate January 2027's ITEM '1' CR_OPRC.
        AnswerMessages(Sub() F.BtnProcess.PerformClick())
        Assert.StartsWith(Done, Messages(0))
        Dim A As DataRow = Row("SELECT * FROM ZENRATOR013 WHERE [YEAR] = 2026 AND [MONTH] = 12 AND STOCK = '1' AND METHOD = 'A' AND MAT_TYPE = 'CR'")
        Assert.Equal(CDec(A("C_WT")), Value("SELECT CR_WT FROM CS_RM_FG_WEIGHT_AMOUNT WHERE [YEAR] = 2027 AND [MONTH] = 1 AND MAT_TYPE = '1' AND ITEM = '90'"))
        Assert.Equal(CDec(A("AVG_RATE")), Value("SELECT CR_OPRC FROM CS_RM_FG_WEIGHT_AMOUNT WHERE [YEAR] = 2027 AND [MONTH] = 1 AND MAT_TYPE = '1' AND ITEM = '1'"))
        F.Dispose()
    End Sub

    ''' <summary>ZENRATOR014B stores a month's R/M balances, and refuses a locked month.</summary>
    <Fact>
    Public Sub ZENRATOR014B_SavesTheMonthsBalances_AndRefusesALockedMonth()
        UseFirstServer()
        ' April 2031 is locked, so saving that month must be refused.
        Exec("INSERT INTO CS_YEARMONTH_LOCK (LOCK_YEAR, LOCK_MONTH, LOCK_FLAG) VALUES (2031, 4, '*')")
        Dim F As New JALTETRA.ZENRATOR014B()
        F.Show()
        F.TbxYEAR.Text = "2031" : F.TbxMONTH.Text = "4"
        ' 900 kg at 21 gives 18900.
        F.TbxO_HR_WT.EditValue = 900 : F.TbxS_HR_OPRC.EditValue = 21D : F.TbxHR_AMT.EditValue = 18900D
        AnswerMessages(Sub() F.BtnProcess.PerformClick())
        Assert.Contains("locked", Messages(0))
        ' The refusal must write nothing at all for April.
        Assert.Empty(Query("SELECT ITEM FROM CS_RM_FG_WEIGHT_AMOUNT WHERE [YEAR] = 2031 AND [MONTH] = 4").Rows)
        F.TbxMONTH.Text = "5"
        AnswerMessages(Sub() F.BtnProcess.PerformClick())
        Assert.StartsWith(Done, Messages(0))
        ' MAT_TYPE '1' rows keep the weight under ITEM '90' and the amount under ITEM '91'.
        Assert.Equal(900D, Value("SELECT HR_WT FROM CS_RM_FG_WEIGHT_AMOUNT WHERE [YEAR] = 2031 AND [MONTH] = 5 AND MAT_TYPE = '1' AND ITEM = '90'"))
        Assert.Equal(18900D, Value("SELECT HR_AMT FROM CS_RM_FG_WEIGHT_AMOUNT WHERE [YEAR] = 2031 AND [MONTH] = 5 AND MAT_TYPE = '1' AND ITEM = '91'"))
        ' A one-digit month typed into the box is kept, and the balances go to that month.
        Dim Box As TextBox = F.TbxMONTH.Controls.OfType(Of TextBox)().Single()
        Box.Text = "6" : MasterFileTests.LeaveBox(Box) : MasterFileTests.LeaveBox(F.TbxMONTH)
        F.TbxO_HR_WT.EditValue = 600
        AnswerMessages(Sub() F.BtnProcess.PerformClick())
        Assert.Equal(600D, Value("SELECT HR_WT FROM CS_RM_FG_WEIGHT_AMOUNT WHERE [YEAR] = 2031 AND [MONTH] = 6 AND MAT_TYPE = '1' AND ITEM = '90'"))
        F.Dispose()
    End Sub

    ''' <summary>ZENRATOR014 opens with the R/M amounts that ZENRATOR014B saved for the period's month.</summary>
    <Fact>
    Public Sub ZENRATOR014_ShowsTheOpeningAmountsTypedInZENRATOR014B()
        UseFirstServer()
        Dim B As New JALTETRA.ZENRATOR014B()
        B.Show()
        B.TbxYEAR.Text = "2026" : B.TbxMONTH.Text = "12"
        ' The HR amount 24500 typed here is expected as the opening amount shown on ZENRATOR014
        ' for the same month.
        B.TbxO_HR_WT.EditValue = 1000 : B.TbxS_HR_OPRC.EditValue = 24D : B.TbxHR_AMT.EditValue = 24500D
        AnswerMessages(Sub() B.BtnProcess.PerformClick())
        Assert.StartsWith(Done, Messages(0))
        B.Dispose()
        Dim F As New JALTETRA.ZENRATOR014()
        F.Show()
        ' The new ZENRATOR014 screen is expected to open on December 2026 and load the amount
        ' saved above.
        Assert.Equal(24500D, CDec(F.TbxHR_AMT.EditValue))
        F.Dispose()
    End Sub

    ''' <summary>ZENRATOR012: the purchase average as default price, F/G individual cost (no @CONSIGN sent), average run and prices.</summary>
    <Fact>
    Public Sub ZENRATOR012_FGRuns_CostThePacksInAndSold()
        UseFirstServer()
        Material("Z12EG", "EG")
        ' Both packs have an empty MAT_NO: the first is 300 kg at 40 with process cost 600, the
        ' second 200 kg at 45 with none.
        Pack("Z12PK1", "", "Z12EG", "2031-06-03", 300, 40D, 600D)
        Pack("Z12PK2", "", "Z12EG", "2031-06-04", 200, 45D, 0D)
        Sale("Z12IV1", "Z12PK1", "2031-06-20", 150, 9000)
        Dim F As New JALTETRA.ZENRATOR012()
        F.Show()
        ' The CR purchase average for December 2026 is computed independently. It is compared with
        ' the screen's default CR price only when such purchases exist.
        Dim Avg As DataRow = Row("SELECT SUM(AMOUNT) A, SUM(WT) W FROM CS_PURCHASE_RM_DETAIL_ITEM WHERE MAT_TYPE = 'CR' AND RCV_DATE >= '2026-12-01' AND RCV_DATE < '2027-01-01'")
        If Not IsDBNull(Avg("W")) Then Assert.Equal(Math.Round(CDec(Avg("A")) / CDec(Avg("W")), 4), CDec(F.TbxCR_OPRC.EditValue))

        F.TbxBEGIN_DATE.Text = "01/06/2031" : F.TbxEND_DATE.Text = "30/06/2031"
        ' EG opens at zero, so every EG amount comes from June's packs and sale.
        F.TbxEG_OPRC.EditValue = 0D : F.TbxEG_WT.EditValue = 0 : F.TbxEG_AMT.EditValue = 0D
        AnswerMessages(Sub() F.BtnIndProcess.PerformClick())
        Assert.StartsWith(Done, Messages(0))
        ' In 300 * 40 + 600 + 200 * 45 = 21600; sold 150 kg of the first: 150 * 40 + 600 * 150 / 300 = 6300.
        Dim R As DataRow = Row("SELECT * FROM ZENRATOR013 WHERE [YEAR] = 2031 AND [MONTH] = 6 AND STOCK = '2' AND METHOD = 'I' AND CONSIGN = '1' AND MAT_TYPE = 'EG'")
        Assert.Equal(21600D, CDec(R("I_AMT")))
        ' 21600 / 500 = 43.2, and C_AMT = 21600 - 6300 = 15300.
        Assert.Equal(43.2D, CDec(R("AVG_RATE")))
        Assert.Equal(6300D, CDec(R("U_AMT")))
        Assert.Equal(15300D, CDec(R("C_AMT")))

        F.TbxSGCR.EditValue = 12.5D
        AnswerMessages(Sub() F.BtnProcess.PerformClick())
        Assert.StartsWith(Done, Messages(0))
        ' The SGCR price is stored as CR_OPRC under MAT_TYPE '3', ITEM '1', and the average run
        ' writes five F/G rows.
        Assert.Equal(12.5D, Value("SELECT CR_OPRC FROM CS_RM_FG_WEIGHT_AMOUNT WHERE [YEAR] = 2026 AND [MONTH] = 12 AND MAT_TYPE = '3' AND ITEM = '1'"))
        Assert.Equal(5, Query("SELECT MAT_TYPE FROM ZENRATOR013 WHERE [YEAR] = 2026 AND [MONTH] = 12 AND STOCK = '2' AND METHOD = 'A'").Rows.Count)

        Dim B As New JALTETRA.ZENRATOR012B()
        B.Show()
        B.TbxYEAR.Text = "2031" : B.TbxMONTH.Text = "7"
        B.TbxCR_OPRC.EditValue = 7D : B.TbxCR_WT.EditValue = 70
        AnswerMessages(Sub() B.BtnProcess.PerformClick())
        ' ZENRATOR012B keeps its weights under MAT_TYPE '2', while ZENRATOR014B uses '1'.
        Assert.Equal(70D, Value("SELECT CR_WT FROM CS_RM_FG_WEIGHT_AMOUNT WHERE [YEAR] = 2031 AND [MONTH] = 7 AND MAT_TYPE = '2' AND ITEM = '90'"))
        ' A one-digit month typed into the box is kept, and the weights go to that month.
        Dim Box As TextBox = B.TbxMONTH.Controls.OfType(Of TextBox)().Single()
        Box.Text = "8" : MasterFileTests.LeaveBox(Box) : MasterFileTests.LeaveBox(B.TbxMONTH)
        B.TbxCR_WT.EditValue = 80
        AnswerMessages(Sub() B.BtnProcess.PerformClick())
        Assert.Equal(80D, Value("SELECT CR_WT FROM CS_RM_FG_WEIGHT_AMOUNT WHERE [YEAR] = 2031 AND [MONTH] = 8 AND MAT_TYPE = '2' AND ITEM = '90'"))
        B.Dispose()
        F.Dispose()
    End Sub

    ''' <summary>ZENRATOR034: raw profit of every branch, shown in the grid and exported.</summary>
    <Fact>
    Public Sub ZENRATOR034_RawProfit_SalesLessMaterialAndProcessCost_ForEveryBranch()
        UseFirstServer()
        ' The pack is 500 kg at 20 with process cost 100. Selling 250 kg of it for 7500 leaves the
        ' 2450 computed below.
        Pack("Z34PK1", "", "Z34", "2031-08-01", 500, 20D, 100D)
        Sale("Z34IV1", "Z34PK1", "2031-08-15", 250, 7500)
        Sale("Z34IV2", "NONE", "2031-08-16", 10, 1000, Nothing, "ALVINOR_WELLGROW.dbo.")
        Dim F As New JALTETRA.ZENRATOR034()
        F.Show()
        F.TbxYEAR.Text = "2031" : F.TbxMONTH.Text = "8"
        AnswerMessages(Sub() F.BtnProcess.PerformClick())
        Assert.StartsWith(Done, Messages(0))
        AnswerMessages(Sub() F.BtnView.PerformClick())
        Assert.Empty(Messages)
        Dim Sri As DataRow = F.DataTable1.Select("MONTH = 8 AND BRANCH_CODE = 'SRI'")(0)
        ' 7500 - 250 * 20 - 100 * 250 / 500
        Assert.Equal(2450D, CDec(Sri("RAW_PROFIT")))
        ' The WELLGROW sale names pack NONE, which is not on file, so no cost is deducted and the
        ' raw profit is the whole 1000.
        Assert.Equal(1000D, CDec(F.DataTable1.Select("MONTH = 8 AND BRANCH_CODE = 'WELLGROW'")(0)("RAW_PROFIT")))
        Dim Path As String = IO.Path.Combine(IO.Path.GetTempPath(), "costing034.xls")
        F.GridControl1.ExportToXls(Path)
        ' The export is only checked to have produced a non-empty file.
        Assert.True(New IO.FileInfo(Path).Length > 0)
        F.Dispose()
    End Sub

    ''' <summary>ZENRATOR039: M/C and F/G balances of a period, and their exports.</summary>
    <Fact>
    Public Sub ZENRATOR039_Balances_OpeningPlusReceivedLessIssued()
        UseFirstServer()
        Material("Z39HR", "HR")
        ' September receives coil Z39MC1 of 200 kg. Z39MC0 arrived in August, so it counts only in
        ' the opening.
        Coil("Z39MC1", "Z39HR", "Z39K", "2031-09-05", 200)
        Coil("Z39MC0", "Z39HR", "Z39K", "2031-08-20", 1000)
        ' The 300 kg pack cut from Z39MC0 counts as issued on the M/C side and received on the F/G
        ' side. The 100 kg sale is issued on the F/G side.
        Pack("Z39PK1", "Z39MC0", "Z39HR", "2031-09-10", 300)
        Sale("Z39IV1", "Z39PK1", "2031-09-12", 100, 3000)
        Dim F As New JALTETRA.ZENRATOR039_EXCEL()
        F.Show()
        F.TbxBDATEMC.Text = "01/09/2031" : F.TbxEDATEMC.Text = "30/09/2031" : F.TbxBDATEFG.Text = "01/09/2031" : F.TbxEDATEFG.Text = "30/09/2031"
        F.TbxYEARMC.Text = "2031" : F.TbxMONTHMC.Text = "9" : F.TbxYEARFG.Text = "2031" : F.TbxMONTHFG.Text = "9"
        AnswerMessages(Sub() F.BtnViewMC.PerformClick())
        Front(F.BtnViewFG)
        AnswerMessages(Sub() F.BtnViewFG.PerformClick())
        ' On failure the assertion text shows the collected messages and the row counts of both
        ' tables.
        Assert.True(Messages.Count = 0, String.Join("; ", Messages) & " rows " & F.DataTable1.Rows.Count & "/" & F.DataTable2.Rows.Count)
        Assert.Equal(200D, CDec(F.DataTable1.Select("PARAM_NAME = '2 RECEIVED'")(0)("HR_WT")))
        Assert.Equal(300D, CDec(F.DataTable1.Select("PARAM_NAME = '3 ISSUED'")(0)("HR_WT")))
        Assert.Equal(300D, CDec(F.DataTable2.Select("PARAM_NAME = '2 RECEIVED'")(0)("HR_WT")))
        Assert.Equal(100D, CDec(F.DataTable2.Select("PARAM_NAME = '3 ISSUED'")(0)("HR_WT")))
        ' In each table the closing weight must equal opening + received - issued.
        For Each T As DataTable In {F.DataTable1, F.DataTable2}
            Dim O As Decimal = CDec(T.Select("PARAM_NAME = '1 OPENING'")(0)("HR_WT"))
            Dim I As Decimal = CDec(T.Select("PARAM_NAME = '2 RECEIVED'")(0)("HR_WT"))
            Dim U As Decimal = CDec(T.Select("PARAM_NAME = '3 ISSUED'")(0)("HR_WT"))
            Assert.Equal(O + I - U, CDec(T.Select("PARAM_NAME = '4 CLOSING'")(0)("HR_WT")))
        Next
        Dim Path As String = IO.Path.Combine(IO.Path.GetTempPath(), "costing039.xls")
        F.GridControl2.ExportToXls(Path)
        Assert.True(New IO.FileInfo(Path).Length > 0)
        F.Dispose()
    End Sub

    ''' <summary>CSP54: machine cost per kg on the GL catalog, gathered for all branches; an empty month is refused.</summary>
    <Fact>
    Public Sub CSP54_MachineCost_ExpensesOverTheWeightCut()
        UseFirstServer()
        ' The machine expense of 1000 for Z54M1 in October 2031 lives in the GL database.
        Exec("INSERT INTO CS_GL_SRI.dbo.GL_MACHINE_EXPENSE ([YEAR], [MONTH], BRANCH, MC_CODE, EXP_AMT) VALUES (2031, 10, '0', 'Z54M1', 1000)")
        ' The sale line records 400 kg cut on machine Z54M1, without a pack.
        Sale("Z54IV1", "", "2031-10-05", 400, 8000, "Z54M1")
        Dim F As New JALTETRA.CSP54()
        F.Show()
        F.TbxProcessYear.Text = "2031" : F.TbxProcessMonth.Text = ""
        ' An empty month is refused with a message containing "Process Month", and November, which
        ' has no expense, is refused too.
        AnswerMessages(Sub() F.BtnProcess.PerformClick())
        Assert.Contains("Process Month", Messages(0))
        F.TbxProcessMonth.Text = "11"
        AnswerMessages(Sub() F.BtnProcess.PerformClick())
        Assert.Contains("No machine expenses", Messages(0))
        F.TbxProcessMonth.Text = "10"
        AnswerMessages(Sub() F.BtnProcess.PerformClick())
        Assert.StartsWith(Done, Messages(0))
        F.TbxMachineYear.Text = "2031" : F.TbxMachineMonth.Text = "10"
        AnswerMessages(Sub() F.BtnGet.PerformClick())
        Assert.StartsWith(Done, Messages(0))
        ' 1000 / 400 = 2.5 per kg.
        Assert.Equal(2.5D, Value("SELECT COST_PER_KG FROM CS_GL_SRI.dbo.GL_MACHINE_COST_ALL WHERE [YEAR] = 2031 AND [MONTH] = 10 AND MC_CODE = 'Z54M1'"))
        F.Dispose()
    End Sub
End Class
