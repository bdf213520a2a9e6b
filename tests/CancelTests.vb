Imports Xunit
Imports DevExpress.XtraEditors

''' <summary>
''' Cancelling a document - DELINV (tax invoice from a D/O), DELINV3 (debit/credit note),
''' DELINV4 (general invoice), DELINV5 (invoice from a D/O for PDS) - and UNLOCK1 for the five types.
''' </summary>
Public Class CancelTests

    Public Sub New()
        UseFirstServer()
    End Sub

    ''' <summary>
    ''' A posted document of TransType ('1' D/O invoice of DoType, '2' general, '3'/'4' debit/credit note,
    ''' '5' summary invoice) with two lines, dated DocDate; Flags sets RCV_FLAG, LOCK_FLAG or BILL_NO.
    ''' </summary>
    Friend Shared Sub AddDoc(ByVal TransType As String, ByVal No As String, Optional ByVal DocDate As String = "2026-12-10",
                             Optional ByVal DoType As String = "1", Optional ByVal Flags As String = "")
        ' The customer T9C is added first because every header row written below refers to it
        ' through CUST_CODE.
        DocumentTests.AddCustomer("T9C")
        If TransType <> "5" Then
            ' A summary invoice (type 5) gets no CS_INVOICE_NEW row of its own; its two member
            ' invoices get theirs through the recursive AddDoc calls below. VAT_NO is bound to
            ' @p1, so it takes the same value as TRANS_NO.
            Query("INSERT INTO CS_INVOICE_NEW (TRANS_TYPE, TRANS_NO, TRANS_DATE, VAT_NO, CUST_CODE, TRANS_AMT, VAT_AMT) VALUES (@p0, @p1, @p2, @p1, 'T9C', 300, 21)", TransType, No, DocDate)
            ' Flags is pasted into the SQL text rather than bound, so it must be a complete SET
            ' clause such as "LOCK_FLAG = '*'". It only touches the CS_INVOICE_NEW row, never the
            ' type-specific header table.
            If Flags <> "" Then Query("UPDATE CS_INVOICE_NEW SET " & Flags & " WHERE TRANS_NO = @p0", No)
        End If
        Select Case TransType
            Case "1"
                ' For type 1 the invoice and its D/O share one number. The D/O starts with
                ' INV_FLAG and DO_FLAG both '*', which the DELINV and DELINV5 tests later expect
                ' to be cleared.
                Query("INSERT INTO CS_INVOICE (INV_NO, INV_DATE, INV_TYPE, DO_TYPE, CUST_CODE, INV_AMT) VALUES (@p0, @p1, '1', @p2, 'T9C', 300)", No, DocDate, DoType)
                Query("INSERT INTO CS_DO (DO_NO, DO_DATE, DO_TYPE, CUST_CODE, INV_FLAG, DO_FLAG) VALUES (@p0, @p1, @p2, 'T9C', '*', '*')", No, DocDate, DoType)
                For i As Integer = 1 To 2
                    ' Line i gets pack number No & "-P" & i, for example T9P1-P1 and T9P1-P2. Each
                    ' line is 10 kg for 150, so the two lines add up to the header's 300.
                    Query("INSERT INTO CS_INVOICE_ITEM (INV_NO, ITEM, PACK_NO, INV_WT, INV_AMT) VALUES (@p0, @p1, @p2, 10, 150)", No, i, No & "-P" & i)
                    Query("INSERT INTO CS_DO_ITEM (DO_NO, ITEM, PACK_NO, DO_QTY, DO_WT) VALUES (@p0, @p1, @p2, 1, 10)", No, i, No & "-P" & i)
                Next
            Case "2"
                Query("INSERT INTO CS_GEN_INVOICE (INV_NO, INV_DATE, CUST_CODE, INV_AMT, DESCRIPTION) VALUES (@p0, @p1, 'T9C', 300, 'SERVICE')", No, DocDate)
                ' The general invoice's D/O is numbered No & "D", for example T9G1D, with DO_TYPE
                ' '3'. It is tied to the invoice through CS_GEN_INVOICE_DO, and the DELINV4 checks
                ' look it up by that number.
                Query("INSERT INTO CS_DO (DO_NO, DO_DATE, DO_TYPE, CUST_CODE) VALUES (@p0, @p1, '3', 'T9C')", No & "D", DocDate)
                Query("INSERT INTO CS_GEN_INVOICE_DO (INV_NO, DO_NO, ITEM) VALUES (@p0, @p1, 1)", No, No & "D")
                For i As Integer = 1 To 2
                    Query("INSERT INTO CS_GEN_INVOICE_ITEM (INV_NO, ITEM, INV_AMT) VALUES (@p0, @p1, 150)", No, i)
                Next
            Case "3", "4"
                ' Debit and credit notes share CS_DN_CN: type 3 is written with FLAG '1' and type
                ' 4 with FLAG '2'.
                Query("INSERT INTO CS_DN_CN (DC_NO, DC_DATE, FLAG, CUST_CODE, DC_AMT) VALUES (@p0, @p1, @p2, 'T9C', 300)", No, DocDate, If(TransType = "3", "1", "2"))
                For i As Integer = 1 To 2
                    Query("INSERT INTO CS_DN_CN_ITEM (DC_NO, ITEM, CAMT) VALUES (@p0, @p1, 150)", No, i)
                Next
            Case "5"
                ' The summary header is inserted already locked. The caller's Flags never reach
                ' it, because the CS_INVOICE_NEW step above is skipped for type 5.
                Query("INSERT INTO CS_INVOICE_DO (INVS_NO, INVS_DATE, CUST_CODE, INV_AMT, VAT_AMT, LOCK_FLAG) VALUES (@p0, @p1, 'T9C', 300, 21, '*')", No, DocDate)
                For i As Integer = 1 To 2
                    ' Each member is a full type 1 document numbered No & "I" & i, for example
                    ' T9U5I1, and is locked on its CS_INVOICE_NEW row. DocDate is passed on, but
                    ' DoType falls back to "1" and the caller's Flags are not passed.
                    AddDoc("1", No & "I" & i, DocDate, Flags:="LOCK_FLAG = '*'")
                    Query("INSERT INTO CS_INVOICE_DO_ITEM (INVS_NO, ITEM, INV_NO) VALUES (@p0, @p1, @p2)", No, i, No & "I" & i)
                Next
        End Select
    End Sub

    ''' <summary>Types No in the screen's number box and leaves it; with Cancel, then presses Cancel.</summary>
    Private Shared Function Look(ByVal F As Form, ByVal No As String, Optional ByVal Cancel As Boolean = False) As SimpleButton
        ' Controls.Find with searchAllChildren True finds the box at any depth. Indexing (0)
        ' throws if the screen has no control of that name.
        Dim Box = F.Controls.Find("TbxINV_NO", True)(0)
        Dim Btn = CType(F.Controls.Find("BtnCancel", True)(0), SimpleButton)
        Box.Text = No
        ' Leaving the box is what makes the screen look the number up. AnswerAll wraps the step so
        ' that message boxes raised during it are answered and their texts collected in Messages.
        DocumentTests.AnswerAll(Sub() MasterFileTests.LeaveBox(Box))
        If Cancel Then
            ' The assertion text joins the collected messages, so a refused lookup reports why the
            ' Cancel button stayed disabled.
            Assert.True(Btn.Enabled, String.Join("|", Messages))
            DocumentTests.AnswerAll(Sub() Btn.PerformClick())
        End If
        ' The button is returned so that callers can check whether the lookup enabled it.
        Return Btn
    End Function

    ''' <summary>Cancels No on F, checks the number shown, a second look and the menu item after closing.</summary>
    Private Shared Sub CancelOnScreen(ByVal F As Form, ByVal No As String, ByVal Menu As DevExpress.XtraBars.BarButtonItem)
        ' The menu item is disabled by hand, so the check after Close shows that closing the
        ' screen turns it back on.
        Menu.Enabled = False
        F.Show()
        Look(F, No, True)
        ' Cancelling renumbers the document by appending X1, and the first message must show the
        ' pair, for example "(T9I1 -> T9I1X1)".
        Assert.Contains("(" & No & " -> " & No & "X1)", Messages(0))
        ' Looking up the new X1 number must be refused, with the Cancel button left disabled.
        Dim Btn = Look(F, No & "X1")
        Assert.Contains("ได้ถูกยกเลิกแล้ว", Messages(0))
        Assert.False(Btn.Enabled)
        ' The old number must no longer be found, because the cancel renumbered it.
        Look(F, No)
        Assert.Contains("ไม่พบในระบบ", Messages(0))
        F.Close()
        Assert.True(Menu.Enabled)
        ' Rows(0) throws if no CS_INVOICE_NEW row carries the new number, so this line also checks
        ' that the renumbering reached that table.
        Assert.Equal("*", Query("SELECT CANCEL_FLAG FROM CS_INVOICE_NEW WHERE TRANS_NO = @p0", No & "X1").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub DELINV_CancelsDOInvoice_NewNumberShown_LinesGone_DOFreed()
        AddDoc("1", "T9I1")
        CancelOnScreen(New JALTETRA.DELINV(), "T9I1", MasterFileTests.Menu().mnuDELINV)
        Assert.Equal("*", Query("SELECT CANCEL_FLAG FROM CS_INVOICE WHERE INV_NO = 'T9I1X1'").Rows(0)(0))
        ' Both the old and the new number are searched, so invoice lines that were merely
        ' renumbered instead of removed would fail the count.
        Assert.Equal(0, Query("SELECT ITEM FROM CS_INVOICE_ITEM WHERE INV_NO IN ('T9I1', 'T9I1X1')").Rows.Count)
        ' The D/O keeps its own number T9I1; only its INV_FLAG must go back to NULL.
        Assert.IsType(Of DBNull)(Query("SELECT INV_FLAG FROM CS_DO WHERE DO_NO = 'T9I1'").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub DELINV3_CancelsDebitNote_NewNumberShown_LinesGone()
        AddDoc("3", "T9N1")
        CancelOnScreen(New JALTETRA.DELINV3(), "T9N1", MasterFileTests.Menu().mnuDELINV3)
        Assert.Equal("*", Query("SELECT CANCEL_FLAG FROM CS_DN_CN WHERE DC_NO = 'T9N1X1'").Rows(0)(0))
        Assert.Equal(0, Query("SELECT ITEM FROM CS_DN_CN_ITEM WHERE DC_NO IN ('T9N1', 'T9N1X1')").Rows.Count)
    End Sub

    <Fact>
    Public Sub DELINV4_CancelsGeneralInvoice_NewNumberShown_LinesGone_DOCancelled()
        AddDoc("2", "T9G1")
        CancelOnScreen(New JALTETRA.DELINV4(), "T9G1", MasterFileTests.Menu().mnuDELINV4)
        Assert.Equal("*", Query("SELECT CANCEL_FLAG FROM CS_GEN_INVOICE WHERE INV_NO = 'T9G1X1'").Rows(0)(0))
        Assert.Equal(0, Query("SELECT ITEM FROM CS_GEN_INVOICE_ITEM WHERE INV_NO IN ('T9G1', 'T9G1X1')").Rows.Count)
        ' The general invoice's D/O, T9G1D, is cancelled itself rather than freed.
        Assert.Equal("*", Query("SELECT CANCEL_FLAG FROM CS_DO WHERE DO_NO = 'T9G1D'").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub DELINV5_CancelsPdsInvoice_NewNumberShown_LinesGone_StockCutUndone()
        ' DoType "4" makes this an invoice from a D/O for PDS, the kind DELINV5 accepts and DELINV
        ' refuses (see T9R4 below).
        AddDoc("1", "T9P1", DoType:="4")
        ' The pack starts fully shipped, with nothing remaining and OUT_FLAG '*'. Cancelling must
        ' give back the 10 kg of invoice line T9P1-P1.
        Query("INSERT INTO CS_FINISH_GOODS (PACK_NO, REMAIN_QTY, REMAIN_WT, OUT_FLAG) VALUES ('T9P1-P1', 0, 0, '*')")
        CancelOnScreen(New JALTETRA.DELINV5(), "T9P1", MasterFileTests.Menu().mnuDELINV5)
        Assert.Equal(0, Query("SELECT ITEM FROM CS_INVOICE_ITEM WHERE INV_NO IN ('T9P1', 'T9P1X1')").Rows.Count)
        Dim D = Query("SELECT INV_FLAG, DO_FLAG FROM CS_DO WHERE DO_NO = 'T9P1'").Rows(0)
        Assert.IsType(Of DBNull)(D("INV_FLAG"))
        Assert.IsType(Of DBNull)(D("DO_FLAG"))
        Dim P = Query("SELECT REMAIN_WT, OUT_FLAG FROM CS_FINISH_GOODS WHERE PACK_NO = 'T9P1-P1'").Rows(0)
        ' REMAIN_WT ends at 0 + 10, the INV_WT of the invoice line for this pack.
        Assert.Equal(10D, CDec(P("REMAIN_WT")))
        Assert.IsType(Of DBNull)(P("OUT_FLAG"))
    End Sub

    <Fact>
    Public Sub CancelScreens_RefuseBilledLockedLockedMonthAndWrongKind_NothingChanged()
        ' The refusal cases cover several conditions. T9R1 is billed through RCV_FLAG and T9R2 is
        ' locked. T9R3 is dated in a locked processing month. T9R4 is a PDS invoice offered to
        ' DELINV, and T9R6 is an ordinary one offered to DELINV5.
        AddDoc("1", "T9R1", Flags:="RCV_FLAG = '*'")
        AddDoc("1", "T9R2", Flags:="LOCK_FLAG = '*'")
        AddDoc("1", "T9R3", "2024-08-10")
        AddDoc("1", "T9R4", DoType:="4")
        AddDoc("2", "T9R5")
        ' AddDoc leaves a general invoice's D/O without DO_FLAG, so the flag is set here to make
        ' DELINV4 refuse T9R5.
        Query("UPDATE CS_DO SET DO_FLAG = '*' WHERE DO_NO = 'T9R5D'")
        AddDoc("1", "T9R6")
        AddDoc("3", "T9R7", Flags:="LOCK_FLAG = '*'")
        Dim Cases = {Tuple.Create(Of Form, String, String)(New JALTETRA.DELINV(), "T9R1", "มีบิลแล้ว แก้ไขไม่ได้"),
                     Tuple.Create(Of Form, String, String)(New JALTETRA.DELINV(), "T9R2", "Invoice Lock แล้ว ไม่สามารถยกเลิกได้"),
                     Tuple.Create(Of Form, String, String)(New JALTETRA.DELINV(), "T9R3", "LOCK ประมวลผลข้อมูลแล้ว แก้ไขไม่ได้"),
                     Tuple.Create(Of Form, String, String)(New JALTETRA.DELINV(), "T9R4", "ต้องเป็น TAX INVOICE จาก  D/O Finish Goods/Mother Coil เท่านั้น"),
                     Tuple.Create(Of Form, String, String)(New JALTETRA.DELINV4(), "T9R5", "มี D/O ที่ตัดสต๊อกไปแล้ว แก้ไขไม่ได้"),
                     Tuple.Create(Of Form, String, String)(New JALTETRA.DELINV5(), "T9R6", "ต้องเป็น TAX INVOICE จาก D/O for PDS เท่านั้น"),
                     Tuple.Create(Of Form, String, String)(New JALTETRA.DELINV3(), "T9R7", "Invoice Lock แล้ว ไม่สามารถยกเลิกได้")}
        ' Each screen is shown, the number is looked up without pressing Cancel, and the screen is
        ' closed. The refusal is judged from the first message and the disabled button.
        For Each C In Cases
            C.Item1.Show()
            Dim Btn = Look(C.Item1, C.Item2)
            Assert.Contains(C.Item3, Messages(0))
            Assert.False(Btn.Enabled)
            C.Item1.Close()
            ' Exactly one uncancelled row must remain under the old number, which shows that
            ' neither a cancel nor a renumbering took place.
            Assert.Equal(1, Query("SELECT TRANS_NO FROM CS_INVOICE_NEW WHERE TRANS_NO = @p0 AND CANCEL_FLAG IS NULL", C.Item2).Rows.Count)
        Next
    End Sub

    <Fact>
    Public Sub UNLOCK1_UnlocksEachOfTheFiveTypes_LockedMonthRefused()
        ' The menu item is disabled by hand, so the final check shows that closing UNLOCK1 turns
        ' it back on.
        MasterFileTests.Menu().mnuUNLOCK1.Enabled = False
        Dim F As New JALTETRA.UNLOCK1()
        F.Show()
        ' One screen is reused for all five types. RdoINV_TYPE is set to the same code AddDoc
        ' received, so each lookup is made under that document's own type.
        For Each T In {"1", "2", "3", "4", "5"}
            Dim No As String = "T9U" & T
            AddDoc(T, No, Flags:="LOCK_FLAG = '*'")
            F.RdoINV_TYPE.EditValue = T
            F.TbxINV_NO.Text = No
            DocumentTests.AnswerAll(Sub() MasterFileTests.LeaveBox(F.TbxINV_NO))
            ' No message after leaving the box means the lookup was accepted. The customer and the
            ' amount of 300 shown come from the header AddDoc wrote.
            Assert.Empty(Messages)
            Assert.Equal("T9C", F.TbxCUST_CODE.Text)
            Assert.Equal(300D, CDec(F.TbxINV_AMT.EditValue))
            DocumentTests.AnswerAll(Sub() F.BtnUnlock.PerformClick())
            Assert.Contains("ปลดล็อก INVOICE-HEADER (" & No & ")", Messages(0))
            ' After a successful unlock the button is disabled again, ready for the next number.
            Assert.False(F.BtnUnlock.Enabled)
        Next
        ' LIKE 'T9U%' also matches the summary's members T9U5I1 and T9U5I2, which AddDoc locked.
        ' Unlocking type 5 must therefore clear those member rows too.
        Assert.Equal(0, Query("SELECT TRANS_NO FROM CS_INVOICE_NEW WHERE TRANS_NO LIKE 'T9U%' AND LOCK_FLAG = '*'").Rows.Count)
        ' For type 5 the lock also sits on the CS_INVOICE_DO header, which has to be cleared.
        Assert.IsType(Of DBNull)(Query("SELECT LOCK_FLAG FROM CS_INVOICE_DO WHERE INVS_NO = 'T9U5'").Rows(0)(0))

        ' The date 2024-08-10 falls in the month treated as locked, as with T9R3 above, so the
        ' unlock must be refused.
        AddDoc("1", "T9UL", "2024-08-10", Flags:="LOCK_FLAG = '*'")
        F.RdoINV_TYPE.EditValue = "1"
        F.TbxINV_NO.Text = "T9UL"
        DocumentTests.AnswerAll(Sub() MasterFileTests.LeaveBox(F.TbxINV_NO))
        Assert.Contains("LOCK แล้วแก้ไขไม่ได้", Messages(0))
        Assert.False(F.BtnUnlock.Enabled)
        F.Close()
        Assert.True(MasterFileTests.Menu().mnuUNLOCK1.Enabled)
        ' The refused lookup leaves the header's LOCK_FLAG untouched.
        Assert.Equal("*", Query("SELECT LOCK_FLAG FROM CS_INVOICE_NEW WHERE TRANS_NO = 'T9UL'").Rows(0)(0))
    End Sub
End Class
