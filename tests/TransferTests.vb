Imports System.Reflection
Imports Xunit

''' <summary>
''' Data transfer of a branch month: CSP32 copies from the branch catalog by name,
''' CSP32_OFFLINE through the seven XML files; both CHECK into TEMP_CS_* and IMPORT with CSP32_IMPORT_DATA.
''' The head office is the login catalog ALVINOR_SRI; each test uses its own year.
''' </summary>
Public Class TransferTests

    ''' <summary>A month of one invoice (2 lines), one general invoice and one credit note of Branch in catalog Cat.</summary>
    Private Shared Sub AddMonth(ByVal Cat As String, ByVal Branch As String, ByVal Y As Integer, ByVal M As Integer, ByVal Key As String, Optional ByVal NoteLine As Decimal = 300.03D)
        ' rows go in on a connection to Cat itself (the stand-in drops a catalog prefix on INSERT INTO with a column list)
        JALTETRA.Configuration.CFAccountDatabase = Cat
        ' Day 5 of the month is used, so the date falls inside the month's YEAR/MONTH rows.
        Dim D As New Date(Y, M, 5)
        ' There are three document headers of types 1, 2 and 3, keyed Key & "I", "G" and "N".
        ' Their TRANS_AMT values sum to 1000.53 + 200.01 + 300.03 = 1500.57, the figure HeadOffice
        ' reports.
        Query("INSERT INTO CS_INVOICE_NEW (TRANS_TYPE, TRANS_NO, TRANS_DATE, BRANCH_CODE, CUST_CODE, TRANS_AMT, VAT_AMT, [YEAR], [MONTH]) " &
              "VALUES ('1', @p0, @p3, @p4, 'C001', 1000.53, 70.04, @p5, @p6), ('2', @p1, @p3, @p4, 'C001', 200.01, 14.01, @p5, @p6), " &
              "('3', @p2, @p3, @p4, 'C001', 300.03, 21.01, @p5, @p6)", Key & "I", Key & "G", Key & "N", D, Branch, Y, M)
        Query("INSERT INTO CS_INVOICE (INV_NO, INV_DATE, CUST_CODE, INV_AMT, VAT, INV_YEAR, INV_MONTH) VALUES (@p0, @p1, 'C001', 1000.53, 70.04, @p2, @p3)", Key & "I", D, Y, M)
        ' The two invoice lines add up to the invoice amount: 600.26 + 400.27 = 1000.53.
        Query("INSERT INTO CS_INVOICE_ITEM (INV_NO, ITEM, INV_DATE, INV_QTY, INV_AMT) VALUES (@p0, 1, @p1, 2, 600.26), (@p0, 2, @p1, 1, 400.27)", Key & "I", D)
        Query("INSERT INTO CS_GEN_INVOICE (INV_NO, INV_DATE, INV_AMT, VAT_AMT, [YEAR], [MONTH], CUST_CODE) VALUES (@p0, @p1, 200.01, 14.01, @p2, @p3, 'C001')", Key & "G", D, Y, M)
        Query("INSERT INTO CS_GEN_INVOICE_ITEM (INV_NO, ITEM, INV_DATE, DESCRPT, INV_AMT) VALUES (@p0, 1, @p1, 'SERVICE', 200.01)", Key & "G", D)
        Query("INSERT INTO CS_DN_CN (DC_NO, FLAG, DC_DATE, TOTAL_AMT, VAT, DC_AMT, CUST_CODE) VALUES (@p0, 'C', @p1, 300.03, 21.01, 321.04, 'C001')", Key & "N", D)
        ' NoteLine can be set apart from the note's total of 300.03. This lets a test make one
        ' side's SUM(CAMT) differ while the row counts stay equal.
        Query("INSERT INTO CS_DN_CN_ITEM (DC_NO, ITEM, DC_DATE, QTY, CAMT) VALUES (@p0, 1, @p1, 1, @p2)", Key & "N", D, NoteLine)
        ' The catalog was switched to Cat above, so the head-office settings are restored for the
        ' caller.
        UseFirstServer()
    End Sub

    ''' <summary>Head-office documents of the month: count and amount sum per table, as one text.</summary>
    Private Shared Function HeadOffice(ByVal Branch As String, ByVal Y As Integer, ByVal M As Integer) As String
        ' The detail tables have no branch or month columns. They are limited to the documents
        ' whose TRANS_NO is listed in CS_INVOICE_NEW for that branch and month.
        Dim W As String = " IN (SELECT TRANS_NO FROM CS_INVOICE_NEW WHERE BRANCH_CODE = @p0 AND [YEAR] = @p1 AND [MONTH] = @p2)"
        Dim R = Query("SELECT (SELECT COUNT(*) FROM CS_INVOICE_NEW WHERE BRANCH_CODE = @p0 AND [YEAR] = @p1 AND [MONTH] = @p2) H, " &
                      "(SELECT SUM(TRANS_AMT) FROM CS_INVOICE_NEW WHERE BRANCH_CODE = @p0 AND [YEAR] = @p1 AND [MONTH] = @p2) HA, " &
                      "(SELECT COUNT(*) FROM CS_INVOICE_ITEM WHERE INV_NO" & W & ") IL, (SELECT SUM(INV_AMT) FROM CS_INVOICE WHERE INV_NO" & W & ") IA, " &
                      "(SELECT COUNT(*) FROM CS_GEN_INVOICE_ITEM WHERE INV_NO" & W & ") GL, (SELECT SUM(CAMT) FROM CS_DN_CN_ITEM WHERE DC_NO" & W & ") NA",
                      Branch, Y, M).Rows(0)
        ' Every value, counts included, is formatted with two decimals, and a NULL sum becomes an
        ' empty field. A full month from AddMonth reads 3.00|1500.57|2.00|1000.53|1.00|300.03.
        Return String.Join("|", R.ItemArray.Select(Function(V) If(IsDBNull(V), "", CDec(V).ToString("0.00"))))
    End Function

    ''' <summary>
    ''' CSP32_OFFLINE runs only where the time zone is called "SE Asia Standard Time": the test gives this
    ''' process such a zone (UTC+7, written as a one-zone TZif file) and Nothing puts the machine's back.
    ''' </summary>
    Private Shared Sub UseZone(ByVal Bangkok As Boolean)
        ' When File stays Nothing, setting TZ to Nothing removes the variable, so the machine's
        ' own zone applies again.
        Dim File As String = Nothing
        If Bangkok Then
            File = IO.Path.Combine(IO.Path.GetTempPath(), "SE_Asia_Standard_Time.tzif")
            Dim Abbr = Text.Encoding.ASCII.GetBytes("SE Asia Standard Time" & vbNullChar)
            Using W As New IO.BinaryWriter(IO.File.Create(File))
                W.Write(Text.Encoding.ASCII.GetBytes("TZif")) : W.Write(New Byte(15) {})
                For Each N As Integer In {0, 0, 0, 0, 1, Abbr.Length, 25200}
                    ' TZif header fields are big-endian 32-bit integers, hence HostToNetworkOrder.
                    ' The last value is the single type's UTC offset in seconds.
                    W.Write(BitConverter.GetBytes(Net.IPAddress.HostToNetworkOrder(N)))
                Next
                W.Write(New Byte() {0, 0}) : W.Write(Abbr)
            End Using
        End If
        Environment.SetEnvironmentVariable("TZ", File)
        ' The zone is cached in both TimeZoneInfo and the older TimeZone class. Both caches are
        ' cleared so the next lookup reads TZ again. The TimeZone field is reached by reflection
        ' and skipped when the runtime lacks it.
        TimeZoneInfo.ClearCachedData()
        Dim Cached = GetType(TimeZone).GetField("currentTimeZone", BindingFlags.Static Or BindingFlags.NonPublic)
        If Cached IsNot Nothing Then Cached.SetValue(Nothing, Nothing)
    End Sub

    <Fact>
    Public Sub Online_CheckMatchesBranchMonth_ImportBringsItIn()
        UseFirstServer()
        ' The branch catalog gets the checked month and the month before. The head office already
        ' holds the earlier month, so the old-month check finds equal data.
        AddMonth("ALVINOR_AME", "8", 2031, 2, "T14A2")
        AddMonth("ALVINOR_SRI", "8", 2031, 2, "T14A2")
        AddMonth("ALVINOR_AME", "8", 2031, 3, "T14A3")
        ' an unbilled head-office document the branch no longer has: shown, then removed by IMPORT
        Query("INSERT INTO CS_INVOICE_NEW (TRANS_TYPE, TRANS_NO, BRANCH_CODE, TRANS_AMT, [YEAR], [MONTH]) VALUES ('1', 'T14A3X', '8', 5, 2031, 3)")
        ' a document already billed at head office keeps its bill when the branch sends it again
        Query("INSERT INTO CS_INVOICE_NEW (TRANS_TYPE, TRANS_NO, BRANCH_CODE, TRANS_AMT, [YEAR], [MONTH], BILL_NO) VALUES ('2', 'T14A3G', '8', 200.01, 2031, 3, 'T14BILL')")
        Dim F As New JALTETRA.CSP32()
        F.Show()
        F.TbxYEAR.Text = "2031" : F.TbxMONTH.Text = "3" : F.LueBRANCH_CODE.EditValue = "8"
        AnswerMessages(Sub() F.BtnCheck.PerformClick())
        ' The second message box raised by CHECK must contain this text. The last one reports that
        ' the check is done.
        Assert.Contains("กรุณาตรวจสอบให้แน่ใจก่อน", Messages(1))
        Assert.Contains("ทำการตรวจสอบเรียบร้อยแล้ว", Messages.Last())
        Assert.True(F.BtnImport.Enabled)
        Assert.Contains("IMPORT DATA TO TABLE TEMP_CS_DN_CN_ITEM ... Completed", F.TbxLog.Text)
        Assert.Contains("Check Old Month ...OK", F.TbxLog.Text)
        ' The staging table holds two months of the branch, three documents per month. It also
        ' holds two invoice lines per month, giving the four item rows below.
        Assert.Equal(6, Query("SELECT COUNT(*) FROM TEMP_CS_INVOICE_NEW WHERE BRANCH_CODE = '8'").Rows(0)(0))
        Assert.Equal(4, Query("SELECT COUNT(*) FROM TEMP_CS_INVOICE_ITEM").Rows(0)(0))

        ' IMPORT merges the month that was checked, though the month box was changed since.
        F.TbxMONTH.Text = "2"
        AnswerMessages(Sub() F.BtnImport.PerformClick())
        Assert.Equal("โอนข้อมูลเรียบร้อยแล้ว", Messages.Single().Trim())
        Assert.Contains("Import Data ...Completed.", F.TbxLog.Text)
        ' Month 3 at head office now matches the branch month exactly. The stray document is gone
        ' and the billed one keeps its BILL_NO.
        Assert.Equal("3.00|1500.57|2.00|1000.53|1.00|300.03", HeadOffice("8", 2031, 3))
        Assert.Equal(0, Query("SELECT COUNT(*) FROM CS_INVOICE_NEW WHERE TRANS_NO = 'T14A3X'").Rows(0)(0))
        Assert.Equal("T14BILL", Query("SELECT BILL_NO FROM CS_INVOICE_NEW WHERE TRANS_NO = 'T14A3G'").Rows(0)(0))
        ' Month 2 is left as it was seeded, which shows that IMPORT used the checked month rather
        ' than the month box's current value.
        Assert.Equal(HeadOffice("8", 2031, 2), "3.00|1500.57|2.00|1000.53|1.00|300.03")
    End Sub

    <Fact>
    Public Sub Online_Branch4_StagedByProcedure_OldMonthMismatchKeepsImportOff()
        UseFirstServer()
        ' The branch's old-month note line is 310.07, against 300.03 at head office. Counts agree
        ' but SUM(CAMT) differs, so only the amount mismatch is logged.
        AddMonth("ALVINOR_BRIVAVIO", "4", 2032, 4, "T14B4", 310.07D)
        AddMonth("ALVINOR_SRI", "4", 2032, 4, "T14B4")
        AddMonth("ALVINOR_BRIVAVIO", "4", 2032, 5, "T14B5")
        Dim F As New JALTETRA.CSP32()
        F.Show()
        F.TbxYEAR.Text = "2032" : F.TbxMONTH.Text = "5" : F.LueBRANCH_CODE.EditValue = "4"
        AnswerMessages(Sub() F.BtnCheck.PerformClick())
        Assert.Contains("Import Data to Temp-Table Completed.", F.TbxLog.Text)
        Assert.Equal(6, Query("SELECT COUNT(*) FROM TEMP_CS_INVOICE_NEW WHERE BRANCH_CODE = '4'").Rows(0)(0))
        ' The staging table holds one note line for each of the two staged months.
        Assert.Equal(2, Query("SELECT COUNT(*) FROM TEMP_CS_DN_CN_ITEM").Rows(0)(0))
        Assert.Contains("INV-Amount Not Match on CS_DN_CN_ITEM.", F.TbxLog.Text)
        Assert.DoesNotContain("Record Count Not Match", F.TbxLog.Text)
        Assert.Contains("Check Old Month ...Fail", F.TbxLog.Text)
        Assert.False(F.BtnImport.Enabled)
        ' A failed old-month check leaves IMPORT disabled, and none of the checked month reaches
        ' head office.
        Assert.Equal(0, Query("SELECT COUNT(*) FROM CS_INVOICE_NEW WHERE TRANS_NO LIKE 'T14B5%'").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub Online_BilledDocumentTheBranchDropped_BlocksImport()
        UseFirstServer()
        AddMonth("ALVINOR_AME", "8", 2033, 7, "T14C7")
        ' This head-office document is billed and missing from the branch. CHECK cannot remove it,
        ' so the new-month check fails and the document is listed in the grid.
        Query("INSERT INTO CS_INVOICE_NEW (TRANS_TYPE, TRANS_NO, BRANCH_CODE, TRANS_AMT, [YEAR], [MONTH], BILL_NO) VALUES ('1', 'T14C7X', '8', 5, 2033, 7, 'B1')")
        Dim F As New JALTETRA.CSP32()
        F.Show()
        F.TbxYEAR.Text = "2033" : F.TbxMONTH.Text = "7" : F.LueBRANCH_CODE.EditValue = "8"
        AnswerMessages(Sub() F.BtnCheck.PerformClick())
        Assert.Contains("แต่ลบไม่ได้", Messages.Last())
        Assert.Contains("Check New Month ...Fail", F.TbxLog.Text)
        Assert.False(F.BtnImport.Enabled)
        Assert.Equal("T14C7X", F.GridView1.GetRowCellValue(0, "TRANS_NO"))
    End Sub

    <Fact>
    Public Sub Offline_ExportFiles_CheckAndImportThemAtHeadOffice()
        UseFirstServer()
        AddMonth("ALVINOR_AME", "8", 2034, 5, "T14D5")
        AddMonth("ALVINOR_SRI", "8", 2034, 5, "T14D5")
        AddMonth("ALVINOR_AME", "8", 2034, 6, "T14D6")
        Dim Dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "t14-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(Dir)
        UseZone(True)
        Try
            ' the branch exports from its own catalog
            JALTETRA.Configuration.CFAccountDatabase = "ALVINOR_AME"
            Dim B As New JALTETRA.CSP32_OFFLINE()
            UseFirstServer()
            B.Show()
            B.XtraTabControl1.SelectedTabPage = B.XtraTabPage2
            B.LueBRANCH_CODE_EXPORT.EditValue = "8" : B.TbxYEAR_EXPORT.Text = "2034" : B.TbxMONTH_EXPORT.Text = "6"
            B.BTbxTargetDIR.Text = Dir
            AnswerMessages(Sub() B.BtnExport.PerformClick())
            Assert.Equal("Export Completed", Messages.Single().Trim())
            ' One XML file is written per table, seven in all, named with the branch in brackets,
            ' then the year and month, then the table name.
            Assert.Equal(7, IO.Directory.GetFiles(Dir, "[8]_203406-CS_*.xml").Length)

            Dim F As New JALTETRA.CSP32_OFFLINE()
            F.Show()
            F.LueBRANCH_CODE.EditValue = "8" : F.TbxYEAR.Text = "2034" : F.TbxMONTH.Text = "6"
            F.BTbxBrowseDIR.Text = Dir
            AnswerMessages(Sub() F.BtnCheck.PerformClick())
            Assert.Contains("ทำการตรวจสอบเรียบร้อยแล้ว", Messages.Last())
            Assert.Contains("Check Old Month ...OK", F.TbxLog.Text)
            ' TRANS_DATE must come back from the XML into staging as the same calendar date the
            ' branch stored.
            Assert.Equal(New Date(2034, 6, 5), Query("SELECT TRANS_DATE FROM TEMP_CS_INVOICE_NEW WHERE TRANS_NO = 'T14D6I'").Rows(0)(0))
            ' IMPORT merges the month that was checked, though the month box was changed since:
            ' month 7, never checked, keeps its head-office document.
            Query("INSERT INTO CS_INVOICE_NEW (TRANS_TYPE, TRANS_NO, BRANCH_CODE, TRANS_AMT, [YEAR], [MONTH]) VALUES ('1', 'T14D7X', '8', 5, 2034, 7)")
            F.TbxMONTH.Text = "7"
            AnswerMessages(Sub() F.BtnImport.PerformClick())
            Assert.Equal("โอนข้อมูลเรียบร้อยแล้ว", Messages.Single().Trim())
            Assert.Equal("3.00|1500.57|2.00|1000.53|1.00|300.03", HeadOffice("8", 2034, 6))
            ' Month 7 was never checked, so its head-office document survives the import.
            Assert.Equal(1, Query("SELECT COUNT(*) FROM CS_INVOICE_NEW WHERE TRANS_NO = 'T14D7X'").Rows(0)(0))
        Finally
            UseZone(False)
            UseFirstServer()
        End Try
    End Sub

    <Fact>
    Public Sub Offline_NoFolder_MissingFiles_OtherZone_AreRefused()
        UseFirstServer()
        Dim F As New JALTETRA.CSP32_OFFLINE()
        F.Show()
        F.LueBRANCH_CODE.EditValue = "8" : F.TbxYEAR.Text = "2035" : F.TbxMONTH.Text = "1"
        AnswerMessages(Sub() F.BtnCheck.PerformClick())
        ' With no folder chosen, CHECK stops at the folder message before anything else.
        Assert.Contains("Target Folder", Messages.Single())
        F.BTbxBrowseDIR.Text = IO.Path.Combine(IO.Path.GetTempPath(), "t14-" & Guid.NewGuid().ToString("N"))
        AnswerMessages(Sub() F.BtnCheck.PerformClick())
        ' With a folder set but the process zone not the expected one, CHECK refuses on the time
        ' zone before looking for files.
        Assert.Contains("Timezone", Messages.Single())
        UseZone(True)
        Try
            AnswerMessages(Sub() F.BtnCheck.PerformClick())
            ' Under the right zone, the first missing file, CS_INVOICE_NEW, is named and IMPORT
            ' stays disabled.
            Assert.Contains("ไม่พบไฟล์ " & F.BTbxBrowseDIR.Text & "\[8]_203501-CS_INVOICE_NEW.xml", Messages.Last())
            Assert.False(F.BtnImport.Enabled)
            F.XtraTabControl1.SelectedTabPage = F.XtraTabPage2
            F.LueBRANCH_CODE_EXPORT.EditValue = "8" : F.TbxYEAR_EXPORT.Text = "2035" : F.TbxMONTH_EXPORT.Text = "1"
            F.BTbxTargetDIR.Text = F.BTbxBrowseDIR.Text
            AnswerMessages(Sub() F.BtnExport.PerformClick())
            ' The folder does not exist yet, so the export fails with the file system's path
            ' error, shown as a message.
            Assert.Contains("Could not find a part of the path", Messages.Single())
            ' a month with no data: seven files of empty tables, and CHECK finds nothing to differ
            IO.Directory.CreateDirectory(F.BTbxTargetDIR.Text)
            AnswerMessages(Sub() F.BtnExport.PerformClick())
            ' A month with no rows still produces all files, each holding an empty table, and the
            ' check on them stages nothing.
            Assert.Equal("Export Completed", Messages.Single().Trim())
            F.XtraTabControl1.SelectedTabPage = F.XtraTabPage1
            AnswerMessages(Sub() F.BtnCheck.PerformClick())
            Assert.Contains("ทำการตรวจสอบเรียบร้อยแล้ว", Messages.Last())
            Assert.Equal(0, Query("SELECT COUNT(*) FROM TEMP_CS_INVOICE_NEW").Rows(0)(0))
        Finally
            UseZone(False)
        End Try
    End Sub

    <Fact>
    Public Sub WholeAmounts_OldMonthMatches_ImportedOnlineAndOffline()
        ' The old-month check compares the text of the two sides' SUM(CAMT): 300.00 each.
        UseFirstServer()
        ' Every note line is a whole 300, so both sides' SUM(CAMT) read 300.00 and the old-month
        ' comparison matches.
        AddMonth("ALVINOR_AME", "8", 2036, 1, "T14E1", 300D)
        AddMonth("ALVINOR_SRI", "8", 2036, 1, "T14E1", 300D)
        AddMonth("ALVINOR_AME", "8", 2036, 2, "T14E2", 300D)
        AddMonth("ALVINOR_AME", "8", 2036, 3, "T14E3", 300D)
        Dim F As New JALTETRA.CSP32()
        F.Show()
        F.TbxYEAR.Text = "2036" : F.TbxMONTH.Text = "2" : F.LueBRANCH_CODE.EditValue = "8"
        AnswerMessages(Sub() F.BtnCheck.PerformClick())
        Assert.Contains("Check Old Month ...OK", F.TbxLog.Text)
        AnswerMessages(Sub() F.BtnImport.PerformClick())
        ' Month 2 is imported online from the branch data. The head office now holds a month 2
        ' equal to the branch's, which serves as the old month for month 3.
        Assert.Equal("3.00|1500.57|2.00|1000.53|1.00|300.00", HeadOffice("8", 2036, 2))

        ' Month 3 through the files; its old month is the one just imported.
        Dim Dir As String = IO.Path.Combine(IO.Path.GetTempPath(), "t14-" & Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(Dir)
        UseZone(True)
        Try
            JALTETRA.Configuration.CFAccountDatabase = "ALVINOR_AME"
            Dim B As New JALTETRA.CSP32_OFFLINE()
            UseFirstServer()
            B.Show()
            B.XtraTabControl1.SelectedTabPage = B.XtraTabPage2
            B.LueBRANCH_CODE_EXPORT.EditValue = "8" : B.TbxYEAR_EXPORT.Text = "2036" : B.TbxMONTH_EXPORT.Text = "3"
            B.BTbxTargetDIR.Text = Dir
            AnswerMessages(Sub() B.BtnExport.PerformClick())
            Dim O As New JALTETRA.CSP32_OFFLINE()
            O.Show()
            O.LueBRANCH_CODE.EditValue = "8" : O.TbxYEAR.Text = "2036" : O.TbxMONTH.Text = "3"
            O.BTbxBrowseDIR.Text = Dir
            AnswerMessages(Sub() O.BtnCheck.PerformClick())
            Assert.Contains("Check Old Month ...OK", O.TbxLog.Text)
            AnswerMessages(Sub() O.BtnImport.PerformClick())
            ' The offline import of month 3 yields the same totals, with the whole-number note sum
            ' as 300.00.
            Assert.Equal("3.00|1500.57|2.00|1000.53|1.00|300.00", HeadOffice("8", 2036, 3))
        Finally
            UseZone(False)
            UseFirstServer()
        End Try
    End Sub
End Class
