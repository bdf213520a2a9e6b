Imports Xunit
Imports System.Reflection

''' <summary>
''' Master files and their look-ups: customer (RF002), material (RF003), credit terms (RF016),
''' credit balance (RF024, RF018), VAT rate (FSYSP), D/O inquiry (PFP006), invoice header and line
''' edit (PFP010, PFP011) and their history views (PFP010H, PFP011H), through textboxSearchPFRF.
''' </summary>
Public Class MasterFileTests

    Friend Shared Function Menu() As JALTETRA.MainMenu
        ' The default MainMenu instance from My.Forms; screens switch its menu items off while
        ' open and on again on close, which the tests check.
        Return JALTETRA.My.MyProject.Forms.MainMenu
    End Function

    ''' <summary>Raises Leave on a control, as moving the focus away does.</summary>
    Friend Shared Sub LeaveBox(ByVal C As Control)
        ' OnLeave is protected, so it is reached by reflection; the screens' load-on-leave
        ' handlers run at once, without the control needing the focus or the form being active.
        GetType(Control).GetMethod("OnLeave", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(C, New Object() {EventArgs.Empty})
    End Sub

    ''' <summary>Runs Action and answers Yes to every question box, keeping the texts in Messages.</summary>
    Friend Shared Sub AnswerYes(ByVal Action As Action)
        ' Cleared so that Messages(0) after a call is the first box from this Action.
        Messages.Clear()
        Dim T As New System.Windows.Forms.Timer With {.Interval = 50}
        AddHandler T.Tick, Sub()
                               ' ToList snapshots the open forms because clicking Yes closes the
                               ' box while the loop runs.
                               For Each F As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                   If F.GetType().Name.Contains("MessageBox") Then
                                       Messages.Add(String.Join(" ", F.GetType().GetFields(BindingFlags.NonPublic Or BindingFlags.Instance) _
                                                   .Where(Function(fi) fi.FieldType Is GetType(String)).Select(Function(fi) CStr(fi.GetValue(F)))))
                                       ' Button text is compared with "&" removed, since an
                                       ' accelerator may make it "&Yes".
                                       Dim Yes = F.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text.Replace("&", "") = "Yes")
                                       ' A box without a Yes button, such as a plain message, is
                                       ' closed instead, so Action never waits on it.
                                       If Yes IsNot Nothing Then Yes.PerformClick() Else F.Close()
                                   End If
                               Next
                           End Sub
        T.Start()
        Try
            Action()
        Finally
            ' Stopped in Finally so a failing Action does not leave the timer answering boxes in
            ' later tests.
            T.Stop()
            T.Dispose()
        End Try
    End Sub

    ''' <summary>Presses a button, which the screen must be showing.</summary>
    Friend Shared Sub Press(ByVal B As Button)
        ' Fails with the button's name, so a hidden button shows up as such rather than as a later
        ' unexplained assertion.
        Assert.True(B.Visible, B.Name & " is not shown")
        B.PerformClick()
    End Sub

    Friend Shared Sub AddCustomer(ByVal Code As String, Optional ByVal CreditLine As Decimal = 0)
        ' @p0 fills both the code and the abbreviation; the name is always the code plus " CO
        ' LTD", which tests compare against, and CreditLine defaults to 0.
        Query("INSERT INTO CS_CUSTOMER (CUST_CODE, CUST_ABV, CUST_NAME, ADDRESS1, CREDIT, CREDIT_LINE, SPC_TWOLINE, CPO_FLAG) VALUES (@p0, @p0, @p1, 'ADDR', 30, @p2, 'N', 'N')", Code, Code & " CO LTD", CreditLine)
    End Sub

    <Fact>
    Public Sub RF002_CustomerAddFindUpdateCancelReuse()
        UseFirstServer()
        ' Switched off first, so the last assert shows that closing RF002 switches it back on.
        Menu().mnuRF002.Enabled = False
        Dim F As New JALTETRA.RF002()
        F.Show()
        AnswerMessages(Sub() Press(F.BtnSave))
        Assert.Contains("Please Fill [Customer Code] Before Save.", Messages(0))

        F.TbxCUST_CODE.Text = "T2CUS1"
        ' Leaving a code not yet on file puts the screen in add mode, shown by the button text
        ' "Add".
        LeaveBox(F.TbxCUST_CODE)
        Assert.Equal("Add", F.BtnSave.Text)
        F.TbxCUST_ABV.Text = "TCUS"
        F.TbxCUST_NAME.Text = "TEST CUSTOMER"
        F.TbxOFFICE.Text = "1 OFFICE RD"
        F.TbxFACTORY.Text = "2 FACTORY RD"
        F.TbxCREDIT.Text = "30"
        F.TbxADDRESS1.Text = "PLANT 1"
        F.ChkCPO_FLAG.Checked = True
        F.RdoPAY_TYPE.EditValue = "Cheque"
        AnswerMessages(Sub() Press(F.BtnSave))
        Assert.Contains("Save complete.", Messages(0))
        Dim Row = Query("SELECT CUST_NAME, CREDIT, CPO_FLAG, PAY_TYPE, CANCEL_FLAG FROM CS_CUSTOMER WHERE CUST_CODE = @p0", "T2CUS1").Rows(0)
        Assert.Equal("TEST CUSTOMER", Row("CUST_NAME"))
        Assert.Equal(30, CInt(Row("CREDIT")))
        ' The ticked P/O box is stored as "Y".
        Assert.Equal("Y", Row("CPO_FLAG"))
        Assert.Equal("Cheque", Row("PAY_TYPE"))

        ' A second look finds it, an update is saved, the cancel and re-use toggle CANCEL_FLAG.
        F.TbxCUST_CODE.Text = "T2CUS1"
        ' Leaving a code on file loads it and turns the button into "Update".
        LeaveBox(F.TbxCUST_CODE)
        Assert.Equal("TEST CUSTOMER", F.TbxCUST_NAME.Text)
        Assert.True(F.ChkCPO_FLAG.Checked)
        Assert.Equal("Update", F.BtnSave.Text)
        F.TbxCUST_NAME.Text = "TEST CUSTOMER 2"
        AnswerMessages(Sub() Press(F.BtnSave))
        Assert.Equal("TEST CUSTOMER 2", Query("SELECT CUST_NAME FROM CS_CUSTOMER WHERE CUST_CODE = @p0", "T2CUS1").Rows(0)(0))
        Assert.Equal("Delete", F.BtnCancel.Text)
        ' Delete asks for confirmation, which AnswerYes gives; the row is flagged '*', not
        ' removed.
        AnswerYes(Sub() Press(F.BtnCancel))
        Assert.Equal("*", Query("SELECT CANCEL_FLAG FROM CS_CUSTOMER WHERE CUST_CODE = @p0", "T2CUS1").Rows(0)(0))
        Assert.Equal("RE-USE", F.BtnCancel.Text)
        ' RE-USE clears CANCEL_FLAG back to NULL.
        AnswerMessages(Sub() Press(F.BtnCancel))
        Assert.Contains("Data reused.", Messages(0))
        Assert.Equal(DBNull.Value, Query("SELECT CANCEL_FLAG FROM CS_CUSTOMER WHERE CUST_CODE = @p0", "T2CUS1").Rows(0)(0))
        ' A code typed with a leading space is saved as the code the screen looks up.
        F.TbxCUST_CODE.Text = " T2CUS3"
        LeaveBox(F.TbxCUST_CODE)
        F.TbxCUST_ABV.Text = "TCUS" : F.TbxCUST_NAME.Text = "TEST CUSTOMER 3" : F.TbxOFFICE.Text = "1 OFFICE RD"
        F.TbxFACTORY.Text = "2 FACTORY RD" : F.TbxCREDIT.Text = "30" : F.TbxADDRESS1.Text = "PLANT 1"
        AnswerMessages(Sub() Press(F.BtnSave))
        ' "Update" after the save means the screen now finds the record under the code it looked
        ' up.
        Assert.Equal("Update", F.BtnSave.Text)
        F.Close()
        Assert.True(Menu().mnuRF002.Enabled)
    End Sub

    <Fact>
    Public Sub RF002_LookUpListsCustomers_DoubleClickLoadsOneAndGivesTheKeyboardBack()
        UseFirstServer()
        AddCustomer("T2LC1")
        AddCustomer("T2LC2")
        Dim F As New JALTETRA.RF002()
        F.Show()
        F.TbxCUST_CODE.Text = "T2LC"
        ' The popup's first button runs the search for the typed prefix "T2LC".
        F.TbxCUST_CODE.popupTextbox.Controls.OfType(Of Button)().First().PerformClick()
        ' The grid sits one level down inside the look-up's grid control.
        Dim D = F.TbxCUST_CODE.GridControl1.Controls.Cast(Of Control)().SelectMany(Function(c) c.Controls.OfType(Of DataGridView)()).First()
        Assert.Equal(2, D.Rows.Count)
        ' The second row, T2LC2, is picked before the double-click.
        D.CurrentCell = D(0, 1)
        ' OnDoubleClick is protected, so it is invoked by reflection to raise DoubleClick on the
        ' grid.
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(D, New Object() {EventArgs.Empty})
        Assert.Equal("T2LC2", F.TbxCUST_CODE.Text)
        Assert.Equal("T2LC2 CO LTD", F.TbxCUST_NAME.Text)
        ' The keyboard is back on the box, as after Esc: while Application.KeyboardCapture is set (the drop-down), Mono's message loop gives it the keys.
        Assert.Null(GetType(Application).GetProperty("KeyboardCapture", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing))
        ' The focus is back on the box itself.
        Assert.True(F.TbxCUST_CODE.popupTextbox.Focused)
        F.Close()
    End Sub

    <Fact>
    Public Sub RF003_MaterialAddFindUpdateCancelReuse()
        UseFirstServer()
        Query("INSERT INTO CS_MATERIAL_SPEC (MAT_SPEC) VALUES ('SPCC-T2')")
        ' A one-letter spec "S" is added beside "SPCC-T2" to test the prefix rule the comment
        ' below states.
        Query("INSERT INTO CS_MATERIAL_SPEC (MAT_SPEC) VALUES ('S')")
        Menu().mnuRF003.Enabled = False
        Dim F As New JALTETRA.RF003()
        F.Show()
        AnswerMessages(Sub() Press(F.BtnSave))
        Assert.Contains("Please Fill [Mat Code] Before Save.", Messages(0))

        F.TbxMAT_CODE.Text = "T2MAT1"
        LeaveBox(F.TbxMAT_CODE)
        F.TbxMatKind.Text = "COIL"
        ' A one-letter "S" spec gives the prefix "S", as the prefix list's query does.
        F.CboMatSpec.Text = "S"
        LeaveBox(F.CboMatSpec)
        Assert.Equal("S", F.CboMatSpecPrefix.Text)
        F.CboMatSpec.Text = "SPCC-T2"
        ' Leaving the prefix box, which the spec has just set to "SP", keeps the spec.
        LeaveBox(F.CboMatSpec)
        LeaveBox(F.CboMatSpecPrefix)
        F.CboAbbr.Text = "CR"
        F.TbxThickness.Text = "1.2"
        ' The RoHS tick is stored as LOGO_ID2 "RoHS".
        F.ChkRoHS.Checked = True
        AnswerMessages(Sub() Press(F.BtnSave))
        Assert.Contains("Save Data Completed.", Messages(0))
        Dim Row = Query("SELECT MAT_SPEC, MAT_THICK, LOGO_ID2, CANCEL_FLAG FROM CS_MATERIAL WHERE MAT_CODE = @p0", "T2MAT1").Rows(0)
        Assert.Equal("SPCC-T2", Row("MAT_SPEC"))
        Assert.Equal(1.2D, CDec(Row("MAT_THICK")))
        Assert.Equal("RoHS", Row("LOGO_ID2"))

        F.TbxMAT_CODE.Text = "T2MAT1"
        LeaveBox(F.TbxMAT_CODE)
        Assert.Equal("SPCC-T2", F.CboMatSpec.Text)
        Assert.True(F.ChkRoHS.Checked)
        F.TbxThickness.Text = "1.6"
        AnswerMessages(Sub() Press(F.BtnSave))
        Assert.Equal(1.6D, CDec(Query("SELECT MAT_THICK FROM CS_MATERIAL WHERE MAT_CODE = @p0", "T2MAT1").Rows(0)(0)))
        ' Cancel asks for confirmation, flags the material '*' and ticks ChkCANCEL.
        AnswerYes(Sub() Press(F.BtnCancel))
        Assert.Equal("*", Query("SELECT CANCEL_FLAG FROM CS_MATERIAL WHERE MAT_CODE = @p0", "T2MAT1").Rows(0)(0))
        Assert.True(F.ChkCANCEL.Checked)
        ' The second press recovers it, clearing CANCEL_FLAG back to NULL.
        AnswerMessages(Sub() Press(F.BtnCancel))
        Assert.Contains("Recover Data Completed.", Messages(0))
        Assert.Equal(DBNull.Value, Query("SELECT CANCEL_FLAG FROM CS_MATERIAL WHERE MAT_CODE = @p0", "T2MAT1").Rows(0)(0))
        F.Close()
        Assert.True(Menu().mnuRF003.Enabled)
    End Sub

    <Fact>
    Public Sub RF003_AddsAMaterialWithASpecFromTheFirstStartList()
        UseFirstServer()
        Menu().mnuRF003.Enabled = False
        Dim F As New JALTETRA.RF003()
        F.Show()
        F.TbxMAT_CODE.Text = "T2MAT2"
        LeaveBox(F.TbxMAT_CODE)
        ' Picked from the list the screen fills when it starts; if SPCC were missing, IndexOf
        ' gives -1, nothing is picked and the saved spec assertion fails.
        F.CboMatSpec.SelectedIndex = F.CboMatSpec.Properties.Items.IndexOf("SPCC")
        F.TbxThickness.Text = "0.8"
        AnswerMessages(Sub() Press(F.BtnSave))
        Assert.Contains("Save Data Completed.", Messages(0))
        Assert.Equal("SPCC", Query("SELECT MAT_SPEC FROM CS_MATERIAL WHERE MAT_CODE = @p0", "T2MAT2").Rows(0)(0))
        F.Close()
    End Sub

    <Fact>
    Public Sub RF016_CreditTermsSaved_ThenRebuiltBalanceShownAndLineChangedInRF018()
        UseFirstServer()
        AddCustomer("T2CR1")
        Query("INSERT INTO CS_INVOICE_NEW (TRANS_TYPE, TRANS_NO, CUST_CODE, TRANS_AMT, VAT_AMT) VALUES ('1', 'T2CRINV1', 'T2CR1', 1000, 70)")
        ' RCV_FLAG '*' marks this invoice as received, so it must not count in the balance.
        Query("INSERT INTO CS_INVOICE_NEW (TRANS_TYPE, TRANS_NO, CUST_CODE, TRANS_AMT, VAT_AMT, RCV_FLAG) VALUES ('1', 'T2CRINV2', 'T2CR1', 500, 35, '*')")
        Menu().mnuRF016.Enabled = False
        Dim F As New JALTETRA.RF016()
        F.Show()
        ' Saving without a customer is refused with a message naming Cust Code.
        AnswerMessages(Sub() F.BtnSave.PerformClick())
        Assert.Contains("Cust Code", Messages(0))
        F.LueCUST_CODE.EditValue = "T2CR1"
        Assert.Equal("T2CR1 CO LTD", F.TbxCUST_NAME.Text)
        F.TbxCREDIT_TERM.EditValue = 45
        F.TbxCREDIT_LINE.EditValue = 50000D
        F.TbxVALIDITY_DATE.Text = "31/12/2027"
        F.CboBRANCH_OF.Text = "T2CR1"
        AnswerMessages(Sub() F.BtnSave.PerformClick())
        Dim Row = Query("SELECT CREDIT, CREDIT_LINE, VALIDITY_DATE, USER_ID2 FROM CS_CUSTOMER WHERE CUST_CODE = @p0", "T2CR1").Rows(0)
        Assert.Equal(45, CInt(Row("CREDIT")))
        Assert.Equal(50000D, CDec(Row("CREDIT_LINE")))
        Assert.Equal(New Date(2027, 12, 31), CDate(Row("VALIDITY_DATE")))
        ' USER_ID2 takes the user the screen saved under, here ADMIN.
        Assert.Equal("ADMIN", Row("USER_ID2"))
        ' Cleared first so that setting the same code again reloads the customer from the
        ' database.
        F.LueCUST_CODE.EditValue = Nothing
        F.LueCUST_CODE.EditValue = "T2CR1"
        Assert.Equal("31/12/2027", F.TbxVALIDITY_DATE.Text)
        F.Close()
        Assert.True(Menu().mnuRF016.Enabled)

        ' RF024 rebuilds the balance: only the open invoice counts, with its VAT.
        Dim R As New JALTETRA.RF024()
        R.Show()
        AnswerMessages(Sub() R.BtnSave.PerformClick())
        Assert.Contains("UPDATE CREDIT BALANCE COMPLETED", Messages(0))
        R.Close()
        ' The open invoice counts with its VAT: 1000 + 70 = 1070; the received one, 500 + 35, is
        ' left out.
        Assert.Equal(1070D, CDec(Query("SELECT TOTAL_AMT FROM CS_CREDIT_BALANCE WHERE CUST_CODE = @p0", "T2CR1").Rows(0)(0)))

        Dim V As New JALTETRA.RF018()
        V.Show()
        V.LueCUST_CODE.EditValue = "T2CR1"
        Assert.Equal(1070D, CDec(V.TbxCREDIT_BAL.EditValue))
        Assert.Equal(50000D, CDec(V.TbxCREDIT_LINE.EditValue))
        ' Saving with no new credit line is refused with a message naming New Credit Line.
        AnswerMessages(Sub() V.BtnSave.PerformClick())
        Assert.Contains("New Credit Line", Messages(0))
        V.TbxNEW_CREDIT_LINE.EditValue = 80000D
        AnswerMessages(Sub() V.BtnSave.PerformClick())
        ' After saving, the current credit line on screen shows the new value.
        Assert.Equal(80000D, CDec(V.TbxCREDIT_LINE.EditValue))
        Assert.Equal(80000D, CDec(Query("SELECT CREDIT_LINE FROM CS_CREDIT_BALANCE WHERE CUST_CODE = @p0", "T2CR1").Rows(0)(0)))
        V.Close()
    End Sub

    <Fact>
    Public Sub FSYSP_VatRateSaved_EmptyRefused()
        UseFirstServer()
        Dim F As New JALTETRA.FSYSP()
        F.Show()
        ' The current rate is kept so it can be written back at the end, leaving CS_VAT_RATE as it
        ' was found.
        Dim Old As String = F.TbxVAT_RATE.Text
        F.TbxVAT_RATE.Text = ""
        AnswerMessages(Sub() F.BtnSave.PerformClick())
        Assert.Contains("VAT RATE", Messages(0))
        F.TbxVAT_RATE.EditValue = 10D
        AnswerMessages(Sub() F.BtnSave.PerformClick())
        ' Only the first row of CS_VAT_RATE is read.
        Assert.Equal(10D, CDec(Query("SELECT VAT_RATE FROM CS_VAT_RATE").Rows(0)(0)))
        F.Close()
        Dim G As New JALTETRA.FSYSP()
        G.Show()
        ' A fresh FSYSP reads the saved rate back.
        Assert.Equal(10D, CDec(G.TbxVAT_RATE.Text))
        G.TbxVAT_RATE.EditValue = CDec(Old)
        AnswerMessages(Sub() G.BtnSave.PerformClick())
        G.Close()
        Assert.Equal(CDec(Old), CDec(Query("SELECT VAT_RATE FROM CS_VAT_RATE").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub PFP006_FindsDoByNumberAndByVatNo_UnknownRefused()
        UseFirstServer()
        AddCustomer("T2DOC")
        ' The D/O carries both a VAT number and INV_FLAG '*', so it can be found either way and
        ' shows as invoiced.
        Query("INSERT INTO CS_DO (DO_NO, DO_DATE, DO_TYPE, CUST_CODE, VAT_NO, INV_FLAG, SALEMAN) VALUES ('T2DO6', '2026-12-03', '1', 'T2DOC', 'T2VAT6', '*', 'SOMCHAI')")
        Menu().mnuPFP006.Enabled = False
        Dim F As New JALTETRA.PFP006()
        F.Show()
        F.TbxDO_NO.Text = "T2DO6"
        LeaveBox(F.TbxDO_NO)
        Assert.Equal("03/12/2026", F.TbxDO_DATE.Text)
        Assert.Equal("T2DOC CO LTD", F.TbxCUST_NAME.Text)
        Assert.True(F.ChkINV_FLAG.Checked)
        F.TbxDO_NO.Text = ""
        ' With the D/O box empty, leaving the VAT number box finds the D/O by that number and
        ' fills its number in.
        F.TbxVAT_NO.Text = "T2VAT6"
        LeaveBox(F.TbxVAT_NO)
        Assert.Equal("T2DO6", F.TbxDO_NO.Text)
        F.TbxDO_NO.Text = "T2NONE"
        AnswerMessages(Sub() LeaveBox(F.TbxDO_NO))
        ' An unknown number raises exactly one box and clears the fields, shown by the empty
        ' customer code.
        Assert.Single(Messages)
        Assert.Equal("", F.TbxCUST_CODE.Text)
        F.Close()
        Assert.True(Menu().mnuPFP006.Enabled)
    End Sub

    <Fact>
    Public Sub LookupBox_SearchesByPrefix_PagesToNextKey()
        UseFirstServer()
        Query("INSERT INTO CS_DO (DO_NO, DO_TYPE) VALUES ('T2LK1', '1')")
        Query("INSERT INTO CS_DO (DO_NO, DO_TYPE) VALUES ('T2LK2', '1')")
        Dim F As New JALTETRA.PFP006()
        F.Show()
        Dim Box = F.TbxDO_NO
        Box.Text = "T2LK"
        ' The popup searches on the typed prefix, finding both D/Os.
        Box.popupTextbox.ShowPopup()
        Assert.Equal(2, CType(Box.GridControl1.DataSource, DataTable).Rows.Count)
        Assert.Equal("List Top 2 Items of 2 Items Found", Box.LblCount.Text)
        Box.Text = "T2LK1"
        ' IsDataExist is true for an exact key on file.
        Assert.True(Box.IsDataExist())
        Dim Seen As New List(Of String)
        ' KeyChange reports each key the box moves to; Seen keeps them.
        AddHandler Box.KeyChange, Sub(k) Seen.Add(k)
        ' PageDown, raised on key-up, moves the box from T2LK1 to the next key, T2LK2, and raises
        ' KeyChange with it.
        GetType(Control).GetMethod("OnKeyUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Box.popupTextbox, New Object() {New KeyEventArgs(Keys.PageDown)})
        Assert.Equal("T2LK2", Box.Text)
        Assert.Equal("T2LK2", Seen.Last())
        ' T2LJ9 lies outside the filter given below, so the counts and paging after it show that
        ' the filter holds.
        Query("INSERT INTO CS_DO (DO_NO, DO_TYPE) VALUES ('T2LJ9', '1')")
        ' Re-initialised with DO_NO as key and shown field, on CS_DO, limited by the WHERE text to
        ' keys starting T2LK.
        Box.InitControlCustomSimple(New System.Data.SqlClient.SqlConnection(JALTETRA.Configuration.GetAccountSqlConnString()), "DO_NO", "DO_NO", "DO_NO", "CS_DO", "DO_NO LIKE 'T2LK%'")
        Box.Text = "T2LK"
        AnswerMessages(Sub() Box.popupTextbox.ShowPopup())
        Assert.Empty(Messages)
        ' Still two found, so T2LJ9 is kept out by the filter and no box is raised.
        Assert.Equal("List Top 2 Items of 2 Items Found", Box.LblCount.Text)
        Box.Text = "T2LK2"
        GetType(Control).GetMethod("OnKeyUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(Box.popupTextbox, New Object() {New KeyEventArgs(Keys.PageDown)})
        ' From T2LK2, PageDown lands on T2LK1, a key within the filter.
        Assert.Equal("T2LK1", Box.Text)
        F.Close()
    End Sub

    <Fact>
    Public Sub PFP010_PFP011_InvoiceHeaderAndLineEdited_HistoryViewsShowTheirRows()
        UseFirstServer()
        AddCustomer("T2PF")
        Query("INSERT INTO CS_INVOICE (INV_NO, INV_DATE, INV_TYPE, DO_TYPE, PRC_TYPE, CUST_CODE, CUST_NAME, INV_AMT, VAT, CREDIT) VALUES ('T2INV10', '2026-12-05', '1', '1', '2', 'T2PF', 'T2PF CO LTD', 1000, 70, 30)")
        Query("INSERT INTO CS_INVOICE_ITEM (INV_NO, ITEM, INV_DATE, DO_TYPE, PRC_TYPE, CUST_CODE, PACK_NO, INV_QTY, INV_WT, PRICE, INV_AMT) VALUES ('T2INV10', 1, '2026-12-05', '1', '2', 'T2PF', 'T2PK1', 1, 100, 10, 1000)")
        AddCustomer("T2PFX")
        Query("UPDATE CS_CUSTOMER SET CANCEL_FLAG = '*' WHERE CUST_CODE = 'T2PFX'")
        Query("INSERT INTO CS_INVOICE_ITEM (INV_NO, ITEM, CUST_CODE, PACK_NO, INV_AMT) VALUES ('T2INV10', 2, 'T2PFX', 'T2PK2', 500)")
        ' CSH_ tables hold the history rows that PFP010H and PFP011H read.
        Query("INSERT INTO CSH_INVOICE (INV_NO, INV_DATE, CUST_CODE, CUST_NAME, INV_AMT) VALUES ('T2HINV', '2020-01-05', 'T2PF', 'OLD NAME', 555)")
        Query("INSERT INTO CSH_INVOICE_ITEM (INV_NO, ITEM, CUST_CODE, PACK_NO, INV_AMT) VALUES ('T2HINV', 1, 'T2PF', 'T2HPK', 555)")

        Menu().mnuPFP010.Enabled = False
        Dim F As New JALTETRA.PFP010()
        F.Show()
        F.TbxINV_NO.Text = "T2INV10"
        LeaveBox(F.TbxINV_NO)
        Assert.Equal("05/12/2026", F.TbxINV_DATE.Text)
        Assert.True(F.BtnSave.Enabled)
        F.TbxSALEMAN.Text = "NEW SALE"
        F.TbxINV_DATE.Text = "06/12/2026"
        AnswerMessages(Sub() Press(F.BtnSave))
        Dim Row = Query("SELECT SALEMAN, INV_DATE, INV_AMT FROM CS_INVOICE WHERE INV_NO = @p0", "T2INV10").Rows(0)
        Assert.Equal("NEW SALE", Row("SALEMAN"))
        Assert.Equal(New Date(2026, 12, 6), CDate(Row("INV_DATE")))
        ' The amount is untouched by the header edit.
        Assert.Equal(1000D, CDec(Row("INV_AMT")))
        F.TbxINV_NO.Text = "T2NONE"
        AnswerMessages(Sub() LeaveBox(F.TbxINV_NO))
        Assert.Single(Messages)
        ' After an unknown number, Save is switched off.
        Assert.False(F.BtnSave.Enabled)
        F.Close()
        Assert.True(Menu().mnuPFP010.Enabled)

        Menu().mnuPFP011.Enabled = False
        Dim L As New JALTETRA.PFP011()
        L.Show()
        L.TbxINV_NO.Text = "T2INV10"
        LeaveBox(L.TbxINV_NO)
        L.CboITEM.SelectedIndex = 0
        Assert.Equal("T2PK1", L.TbxPACK_NO.Text)
        L.TbxPRICE.EditValue = 12D
        L.TbxINV_AMT.EditValue = 1200D
        AnswerMessages(Sub() Press(L.BtnSave))
        Row = Query("SELECT PRICE, INV_AMT FROM CS_INVOICE_ITEM WHERE INV_NO = @p0 AND ITEM = 1", "T2INV10").Rows(0)
        Assert.Equal(12D, CDec(Row("PRICE")))
        Assert.Equal(1200D, CDec(Row("INV_AMT")))
        AnswerMessages(Sub() L.CboITEM.SelectedIndex = 1)
        Assert.Empty(Messages)
        Assert.Equal("T2PK2", L.TbxPACK_NO.Text)
        Assert.True(L.BtnSave.Enabled)
        L.Close()
        Assert.True(Menu().mnuPFP011.Enabled)

        Menu().mnuPFP010H.Enabled = False
        Dim H As New JALTETRA.PFP010H()
        H.Show()
        H.TbxINV_NO.Text = "T2HINV"
        LeaveBox(H.TbxINV_NO)
        Assert.Equal("OLD NAME", H.TbxCUST_NAME.Text)
        Assert.Equal("05/01/2020", H.TbxINV_DATE.Text)
        H.Close()
        Assert.True(Menu().mnuPFP010H.Enabled)

        Menu().mnuPFP011H.Enabled = False
        Dim HL As New JALTETRA.PFP011H()
        HL.Show()
        HL.TbxINV_NO.Text = "T2HINV"
        LeaveBox(HL.TbxINV_NO)
        HL.CboITEM.SelectedIndex = 0
        Assert.Equal("T2HPK", HL.TbxPACK_NO.Text)
        HL.Close()
        Assert.True(Menu().mnuPFP011H.Enabled)
    End Sub

    <Fact>
    Public Sub MonthLock_OnlyALockedMonthWithStarFlagIsLocked()
        UseFirstServer()
        Query("INSERT INTO CS_YEARMONTH_LOCK (LOCK_YEAR, LOCK_MONTH, LOCK_FLAG) VALUES (2025, 3, '*')")
        Query("INSERT INTO CS_YEARMONTH_LOCK (LOCK_YEAR, LOCK_MONTH, LOCK_FLAG) VALUES (2025, 4, NULL)")
        ' Only the month flagged '*' is locked; the month with a NULL flag and the same month a
        ' year earlier are not.
        Assert.True(JALTETRA.DateFunction.IS_YEARMONTH_LOCKED("15/03/2025"))
        Assert.False(JALTETRA.DateFunction.IS_YEARMONTH_LOCKED("15/04/2025"))
        Assert.False(JALTETRA.DateFunction.IS_YEARMONTH_LOCKED("15/03/2024"))
    End Sub
End Class
