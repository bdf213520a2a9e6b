Imports Xunit

''' <summary>
''' The grid stand-in as a user meets it: rows that the DataTable refuses (CSP33, CSP43), a row picked by its
''' indicator for VIEW REPORT (ZENRATOR020_CHECK, ZENRATOR020A_CHECK), and a line added with the navigator's +
''' (CSP18T). Mouse and keys reach the controls as window messages. Keys start with G.
''' </summary>
Public Class GridTests
    Private Shared ReadOnly WndProc As Reflection.MethodInfo = GetType(Control).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)

    Public Sub New()
        UseFirstServer()
    End Sub

    ''' <summary>A left click at P of C (a button takes the focus, a grid ends its edit), as the mouse gives it.</summary>
    Private Shared Sub Click(ByVal C As Control, ByVal P As Point)
        Dim L As New IntPtr((P.Y << 16) Or P.X)
        WndProc.Invoke(C, New Object() {Message.Create(C.Handle, &H201, New IntPtr(1), L)})
        WndProc.Invoke(C, New Object() {Message.Create(C.Handle, &H202, IntPtr.Zero, L)})
    End Sub

    ''' <summary>Keys typed into whichever control of F has the focus (the Escape key when Text is Nothing).</summary>
    Private Shared Sub Keys(ByVal F As Form, ByVal Text As String)
        For Each ch In If(Text, ChrW(27))
            Send(F.ActiveControl, &H100, AscW(Char.ToUpper(ch)))
            If Text IsNot Nothing Then Send(F.ActiveControl, &H102, AscW(ch))
        Next
    End Sub

    ''' <summary>A key message as the message loop gives it: lost unless C has the focus, else PreProcessControlMessage first.</summary>
    Private Shared Sub Send(ByVal C As Control, ByVal Msg As Integer, ByVal Key As Integer)
        Dim M = Message.Create(C.Handle, Msg, New IntPtr(Key), IntPtr.Zero)
        If C.Focused AndAlso C.PreProcessControlMessage(M) <> PreProcessControlState.MessageProcessed Then WndProc.Invoke(C, New Object() {M})
    End Sub

    Private Shared Function Grid(ByVal G As Control) As DataGridView
        Return G.Controls.Cast(Of Control)().SelectMany(Function(c) c.Controls.OfType(Of DataGridView)()).First()
    End Function

    Private Shared Function Nav(ByVal G As Control, ByVal Glyph As String) As Button
        Return G.Controls.OfType(Of FlowLayoutPanel)().First().Controls.OfType(Of Button)().First(Function(b) b.Text = Glyph)
    End Function

    Private Shared Function Col(ByVal D As DataGridView, ByVal Field As String) As Integer
        Return D.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.DataPropertyName = Field).Index
    End Function

    ''' <summary>CSP33 on bill type {Key}T, whose line 1 is customer {Key}C1.</summary>
    Private Shared Function OpenBillType(ByVal Key As String) As JALTETRA.CSP33
        MasterFileTests.AddCustomer(Key & "C1")
        Query("INSERT INTO CS_BILL_TYPE (BILL_TYPE, BILL_REM, OPTION1, DAY_FROM, DAY_TO) VALUES (@p0, @p1, '0', 1, 31)", Key & "T", Key & " TYPE")
        Query("INSERT INTO CS_BILL_CUSTOMER (BILL_TYPE, ITEM, CUST_CODE) VALUES (@p0, 1, @p1)", Key & "T", Key & "C1")
        Dim F As New JALTETRA.CSP33()
        AnswerMessages(Sub() F.Show())
        F.LueBILL_TYPE.EditValue = Key & "T"
        Return F
    End Function

    <Fact>
    Public Sub RefusedRow_IsReportedAndKeptOpen_EscDropsIt()
        Dim F = OpenBillType("GT")
        ' A second line given the customer of the first (refused by the cell), then a click on the first line.
        Dim D = Grid(F.GridControl1)
        DocumentTests.Nav(F.GridControl1, "+")
        D.CurrentCell = D(Col(D, "CUST_CODE"), 1)
        D.BeginEdit(False)
        D.EditingControl.Text = "GTC1"
        AnswerMessages(Sub() Click(D, D.GetCellDisplayRectangle(Col(D, "CUST_CODE"), 0, False).Location + New Size(5, 5)))
        Assert.Contains("CUST_CODE", String.Join("|", Messages))
        Assert.Equal(DevExpress.XtraGrid.GridControl.NewItemRowHandle, F.GridView1.FocusedRowHandle)
        ' A click within the refused line leaves it open without a second message.
        AnswerMessages(Sub() Click(D, D.GetCellDisplayRectangle(Col(D, "CUST_NAME"), 1, False).Location + New Size(5, 5)))
        Assert.Empty(Messages)
        Keys(F, Nothing)
        Keys(F, Nothing)
        Assert.Equal(1, F.GridView1.RowCount)
        Assert.Equal(1, F.DataTable1.Rows.Count)
        F.Close()

        ' CSP43: + again while the new line has no invoice.
        Dim G As New JALTETRA.CSP43()
        G.Show()
        DocumentTests.Nav(G.GridControl1, "+")
        AnswerMessages(Sub() DocumentTests.Nav(G.GridControl1, "+"))
        Assert.Contains("INVOICE_NO", String.Join("|", Messages))
        Assert.Equal(1, G.GridView1.RowCount)
        Keys(G, Nothing)
        Assert.Equal(0, G.GridView1.RowCount)
        G.Close()
    End Sub

    <Fact>
    Public Sub CSP33_EmptyLineThenSave_IsRefusedAndKeepsTheKeys_EscDropsIt()
        Dim F = OpenBillType("GS")
        ' + on an empty line, then a click on SAVE: only the refused line's message, and the grid keeps the focus.
        Click(Nav(F.GridControl1, "+"), New Point(5, 5))
        AnswerMessages(Sub() Click(F.BtnSave, New Point(5, 5)))
        Assert.Contains("CUST_CODE", String.Join("|", Messages))
        Assert.Equal(1, Messages.Count)
        Application.DoEvents()
        Assert.Equal(2, F.GridView1.RowCount)
        Keys(F, Nothing)
        Keys(F, Nothing)
        Assert.Equal(1, F.GridView1.RowCount)
        F.Close()
    End Sub

    <Fact>
    Public Sub RefusedRow_TabOrEnter_IsReportedAndKeptOpen_EscDropsIt()
        Dim F = OpenBillType("GK")
        ' The first line's customer typed on a new line, then Tab (then Enter): reported, the line kept open.
        For Each Key In {9, 13}
            Click(Nav(F.GridControl1, "+"), New Point(5, 5))
            Keys(F, "GKC1")
            AnswerMessages(Sub() Send(F.ActiveControl, &H100, Key))
            Assert.Contains("CUST_CODE", String.Join("|", Messages))
            Assert.Equal(DevExpress.XtraGrid.GridControl.NewItemRowHandle, F.GridView1.FocusedRowHandle)
            Keys(F, Nothing)
            Keys(F, Nothing)
            Assert.Equal(1, F.GridView1.RowCount)
        Next
        F.Close()
    End Sub

    <Fact>
    Public Sub CheckScreens_RowPickedByItsIndicator_ViewReportOpensItsReport()
        Query("INSERT INTO CS_MOTHER_COIL (MAT_NO, MAT_CODE, IN_DATE, IN_QTY, IN_WT, MATERIAL_COST) VALUES ('GTA', 'GTM', '2037-06-06', 1, 500, 0), ('GTB', 'GTM', '2037-06-07', 1, 500, 0) " &
              "INSERT INTO CS_PURCHASE_RM_DETAIL (INVOICE_NO, REPORT_NO) VALUES ('GTI', 'GTR') " &
              "INSERT INTO CS_PURCHASE_RM_DETAIL_ITEM (INVOICE_NO, ITEM, MAT_NO, WT, PRICE_PER_KGS) VALUES ('GTI', 1, 'GTB', 500, 19) " &
              "INSERT INTO CS_FINISH_GOODS (PACK_NO, MAT_NO, MAT_CODE, IN_DATE, IN_QTY, IN_WT, MATERIAL_COST) VALUES ('GTPA', 'GTA', 'GTM', '2037-06-08', 1, 100, 20), ('GTPB', 'GTB', 'GTM', '2037-06-08', 1, 100, 20)")
        ' The second row (of coil GTB, or of its pack) holds the purchase report GTR.
        Dim A As New JALTETRA.ZENRATOR020_CHECK()
        PickAndView(A, A.TbxYEAR, A.TbxMONTH, A.BtnView, A.GridControl1, A.btnViewReport2, A.ReportViewerMini2)
        Dim B As New JALTETRA.ZENRATOR020A_CHECK()
        PickAndView(B, B.TbxYEAR, B.TbxMONTH, B.BtnView, B.GridControl1, B.btnViewReport2, B.ReportViewerMini2)
    End Sub

    ''' <summary>June 2037 viewed, the second row picked by a click on its indicator, then VIEW REPORT: the viewer shows report GTR.</summary>
    Private Shared Sub PickAndView(ByVal F As Form, ByVal Year As Control, ByVal Month As Control, ByVal View As Button, ByVal G As Control, ByVal ViewReport As Button, ByVal V As JALTETRA.ReportViewerMini)
        F.Show()
        Year.Text = "2037" : Month.Text = "6"
        AnswerMessages(Sub() View.PerformClick())
        Dim D = Grid(G)
        Click(D, D.GetCellDisplayRectangle(-1, 1, False).Location + New Size(5, 5))
        AnswerMessages(Sub() ViewReport.PerformClick())
        Assert.NotNull(V.CrystalReportViewer1.ReportSource)
        Assert.Contains("GTR", DocumentTests.ViewerPage(V))
        F.Close()
    End Sub

    <Fact>
    Public Sub CSP18T_PlusLine_ShowsItsDescription_TakesTheFirstKeys()
        Dim M = OpenMainWindow()
        DocumentTests.AnswerAll(Sub() M.mnuCSP18T.PerformClick())
        Dim F = M.MdiChildren.OfType(Of JALTETRA.CSP18T)().Last()
        DocumentTests.AnswerAll(Sub() F.LueCUST_CODE.Focus())
        Dim D = Grid(F.GridControl1)
        Click(Nav(F.GridControl1, "+"), New Point(5, 5))
        Keys(F, "GTD1")
        Click(Nav(F.GridControl1, "OK"), New Point(5, 5))
        Assert.Equal("GTD1", F.GridView1.GetRowCellDisplayText(0, "DO_NO"))
        Assert.Equal(1, D.Rows.Count)
        ' The line's description, ค่ารถบรรทุก, is drawn in its cell.
        Dim R = D.GetCellDisplayRectangle(Col(D, "DESCRPT"), 0, False)
        Using B As New Bitmap(D.Width, D.Height)
            D.DrawToBitmap(B, New Rectangle(Point.Empty, D.Size))
            Assert.Contains(Enumerable.Range(R.Left + 2, R.Width - 4), Function(x) Enumerable.Range(R.Top + 2, R.Height - 4).Any(Function(y) B.GetPixel(x, y).GetBrightness() < 0.5))
        End Using
        DocumentTests.AnswerAll(Sub() F.Close())
        M.Close()
    End Sub
End Class
