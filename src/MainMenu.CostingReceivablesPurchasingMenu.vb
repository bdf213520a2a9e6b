' Responds to clicks on the main window's DevExpress bar items by opening one child window per
' click inside this MDI form. Two patterns repeat throughout. Report items build a new report
' object and an empty Hashtable and pass them, with a string key and the item's caption, to a new
' ReportViewerForm. Screen items construct their own form directly and disable their menu item
' first. Every handler assigns MdiParent = Me before Show, so MainMenu has to be an MDI container
' for any of them to work. Report items never touch Enabled and can open many viewers, while a
' screen item blocks further clicks as long as it stays disabled.
Partial Public Class MainMenu
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The Handles clause binds this method to the ItemClick event of the mnuZENRATOR037 field, so
    ''' renaming the field means editing this clause too. Each click creates a new ZENRATOR037 and a
    ''' new Hashtable, so no report instance or parameter entry is shared with a viewer opened
    ''' earlier.
    ''' </summary>
    Private Sub mnuZENRATOR037_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR037.ItemClick
        ' The table is left empty here and is handed to ReportViewerForm as the third argument
        ' exactly as created.
        Dim objPassPar As New Hashtable
        Dim objRpt As ZENRATOR037
        objRpt = New ZENRATOR037
        ' Arguments go in the order key, report object, parameter table, then the item's Caption
        ' as read at click time. The key is a literal string rather than something taken from the
        ' report type, so renaming the report class leaves it unchanged.
        Dim objQuery As New ReportViewerForm("ZENRATOR037", objRpt, objPassPar, mnuZENRATOR037.Caption)
        ' MdiParent is set before Show so the viewer opens inside this window instead of as a
        ' separate top-level form; WinForms rejects the assignment if MainMenu is not an MDI
        ' container.
        objQuery.MdiParent = Me
        objQuery.Show()
    End Sub

    ''' <summary>
    ''' Same report flow as the ZENRATOR037 item but with the ZENRATOR037_SUM class; the two items
    ''' share no objects, so viewers for both can be open side by side.
    ''' </summary>
    Private Sub mnuZENRATOR037SUM_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR037SUM.ItemClick
        Dim objPassPar As New Hashtable
        Dim objRpt As ZENRATOR037_SUM
        objRpt = New ZENRATOR037_SUM
        ' The key is "ZENRATOR037_SUM", with an underscore, while the menu field is mnuZENRATOR037SUM.
        Dim objQuery As New ReportViewerForm("ZENRATOR037_SUM", objRpt, objPassPar, mnuZENRATOR037SUM.Caption)
        objQuery.MdiParent = Me
        objQuery.Show()
    End Sub

    ''' <summary>
    ''' This is the plain case: key, class and field suffix all read CSR901, with no renaming
    ''' between them.
    ''' </summary>
    Private Sub mnuCSR901_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR901.ItemClick
        Dim objPassPar As New Hashtable
        Dim objRpt As CSR901
        objRpt = New CSR901
        Dim objQuery As New ReportViewerForm("CSR901", objRpt, objPassPar, mnuCSR901.Caption)
        objQuery.MdiParent = Me
        objQuery.Show()
    End Sub

    ''' <summary>
    ''' Screen items bypass ReportViewerForm: CSP52 is the child window itself, built with no key,
    ''' no caption argument and no parameter table.
    ''' </summary>
    Private Sub mnuCSP52_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSP52.ItemClick
        Dim objCSP52 As CSP52
        objCSP52 = New CSP52
        ' Disabling comes before Show, so by the time the form is visible the item no longer
        ' accepts clicks and a second CSP52 cannot be opened from here; this handler never turns
        ' the item back on.
        mnuCSP52.Enabled = False
        objCSP52.MdiParent = Me
        ' Show is non-modal and returns at once, leaving CSP52 open after the handler ends.
        objCSP52.Show()
    End Sub

    Private Sub mnuCSP53_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSP53.ItemClick
        Dim objCSP53 As CSP53
        objCSP53 = New CSP53
        ' As with CSP52, turning mnuCSP53 off is what limits this screen to one open copy from the
        ' menu.
        mnuCSP53.Enabled = False
        objCSP53.MdiParent = Me
        objCSP53.Show()
    End Sub

    Private Sub mnuCSP54_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSP54.ItemClick
        ' Declaring with New in one statement behaves the same as the separate declaration and
        ' assignment in the CSP52 and CSP53 handlers.
        Dim objCSP54 As New CSP54
        mnuCSP54.Enabled = False
        objCSP54.MdiParent = Me
        objCSP54.Show()
    End Sub

    Private Sub mnuCSP56_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSP56.ItemClick
        Dim objCSP56 As New CSP56
        mnuCSP56.Enabled = False
        objCSP56.MdiParent = Me
        objCSP56.Show()
    End Sub

    ''' <summary>
    ''' The key, the class and the menu field use three different spellings here: the Handles clause
    ''' binds to the field, the constructor names the class, and the viewer receives only the key.
    ''' </summary>
    Private Sub mnuZENRATOR020_RE_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR020_RE.ItemClick
        Dim objPassPar As New Hashtable
        Dim objRpt As ZENRATOR020_REVALUATION
        objRpt = New ZENRATOR020_REVALUATION
        ' The key is the short "ZENRATOR020_RE", but the report class is ZENRATOR020_REVALUATION. Changing
        ' either one does not change the other.
        Dim objQuery As New ReportViewerForm("ZENRATOR020_RE", objRpt, objPassPar, mnuZENRATOR020_RE.Caption)
        objQuery.MdiParent = Me
        objQuery.Show()
    End Sub

    Private Sub mnuZENRATOR020A_RE_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR020A_RE.ItemClick
        Dim objPassPar As New Hashtable
        Dim objRpt As ZENRATOR020A_REVALUATION
        objRpt = New ZENRATOR020A_REVALUATION
        ' The key is "ZENRATOR020A_RE", while the class is ZENRATOR020A_REVALUATION.
        Dim objQuery As New ReportViewerForm("ZENRATOR020A_RE", objRpt, objPassPar, mnuZENRATOR020A_RE.Caption)
        objQuery.MdiParent = Me
        objQuery.Show()
    End Sub

    ''' <summary>
    ''' RF016 is a screen item, whereas RFR016 further down is a report item shown through
    ''' ReportViewerForm; only this one disables its menu entry.
    ''' </summary>
    Private Sub mnuRF016_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuRF016.ItemClick
        Dim objRF016 As RF016
        objRF016 = New RF016
        mnuRF016.Enabled = False
        objRF016.MdiParent = Me
        objRF016.Show()
    End Sub

    ''' <summary>
    ''' CSP33 through CSP36 follow the screen pattern, and each disables only its own item, so the
    ''' others in the group stay clickable while one is open.
    ''' </summary>
    Private Sub mnuCSP33_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSP33.ItemClick
        Dim objCSP33 As CSP33
        objCSP33 = New CSP33
        mnuCSP33.Enabled = False
        objCSP33.MdiParent = Me
        objCSP33.Show()
    End Sub

    Private Sub mnuCSP34_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSP34.ItemClick
        Dim objCSP34 As CSP34
        objCSP34 = New CSP34
        mnuCSP34.Enabled = False
        objCSP34.MdiParent = Me
        objCSP34.Show()
    End Sub

    Private Sub mnuCSP35_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSP35.ItemClick
        Dim objCSP35 As New CSP35
        mnuCSP35.Enabled = False
        objCSP35.MdiParent = Me
        objCSP35.Show()
    End Sub

    Private Sub mnuCSP36_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSP36.ItemClick
        Dim objCSP36 As New CSP36
        mnuCSP36.Enabled = False
        objCSP36.MdiParent = Me
        objCSP36.Show()
    End Sub

    ''' <summary>
    ''' The suffix letter is part of the type name: CSP40B is its own form class with its own menu
    ''' field.
    ''' </summary>
    Private Sub mnuCSP40B_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSP40B.ItemClick
        Dim objCSP40B As CSP40B
        objCSP40B = New CSP40B
        mnuCSP40B.Enabled = False
        objCSP40B.MdiParent = Me
        objCSP40B.Show()
    End Sub

    Private Sub mnuCSP50_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSP50.ItemClick
        Dim objCSP50 As CSP50
        objCSP50 = New CSP50
        mnuCSP50.Enabled = False
        objCSP50.MdiParent = Me
        objCSP50.Show()
    End Sub

    Private Sub mnuCSP51_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSP51.ItemClick
        Dim objCSP51 As CSP51
        objCSP51 = New CSP51
        mnuCSP51.Enabled = False
        objCSP51.MdiParent = Me
        objCSP51.Show()

    End Sub

    ''' <summary>
    ''' CSP51A has an item and field separate from CSP51, so disabling one leaves the other enabled
    ''' and both screens can be open together.
    ''' </summary>
    Private Sub mnuCSP51A_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSP51A.ItemClick
        Dim objCSP51A As CSP51A
        objCSP51A = New CSP51A
        mnuCSP51A.Enabled = False
        objCSP51A.MdiParent = Me
        objCSP51A.Show()
    End Sub

    ''' <summary>
    ''' Despite the name it shares with the CSR41C report item, CSR41C_EXCEL is built as a form and
    ''' shown directly, following the screen pattern. It disables only mnuCSR41C_EXCEL and leaves
    ''' the CSR41C report item clickable.
    ''' </summary>
    Private Sub mnuCSR41C_EXCEL_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR41C_EXCEL.ItemClick
        Dim objCSR41C As CSR41C_EXCEL
        objCSR41C = New CSR41C_EXCEL
        mnuCSR41C_EXCEL.Enabled = False
        objCSR41C.MdiParent = Me
        objCSR41C.Show()
    End Sub

    Private Sub mnuCSR38_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR38.ItemClick
        Dim objPassPar As New Hashtable
        Dim objRpt As CSR38
        objRpt = New CSR38
        ' Report items never change Enabled, so every click here opens another CSR38 viewer with
        ' its own report instance.
        Dim objQuery As New ReportViewerForm("CSR38", objRpt, objPassPar, mnuCSR38.Caption)
        objQuery.MdiParent = Me
        objQuery.Show()
    End Sub

    Private Sub mnuCSR41_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR41.ItemClick
        Dim objPassPar As New Hashtable
        Dim objRpt As CSR41
        objRpt = New CSR41
        ' CSR41, CSR41B, CSR41R, CSR41M and CSR41C each pass a key equal to their class name, so
        ' each viewer receives a distinct key.
        Dim objQuery As New ReportViewerForm("CSR41", objRpt, objPassPar, mnuCSR41.Caption)
        objQuery.MdiParent = Me
        objQuery.Show()
    End Sub

    Private Sub mnuCSR41B_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR41B.ItemClick
        Dim objPassPar As New Hashtable
        Dim objRpt As CSR41B
        objRpt = New CSR41B
        Dim objQuery As New ReportViewerForm("CSR41B", objRpt, objPassPar, mnuCSR41B.Caption)
        objQuery.MdiParent = Me
        objQuery.Show()
    End Sub

    Private Sub mnuCSR42_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR42.ItemClick
        Dim objPassPar As New Hashtable
        Dim objRpt As CSR42
        objRpt = New CSR42
        Dim objQuery As New ReportViewerForm("CSR42", objRpt, objPassPar, mnuCSR42.Caption)
        objQuery.MdiParent = Me
        objQuery.Show()
    End Sub

    Private Sub mnuRFR016_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuRFR016.ItemClick
        Dim objPassPar As New Hashtable
        Dim objRpt As RFR016
        objRpt = New RFR016
        ' The key RFR016 differs from the RF016 screen by one letter, and the two items take
        ' different paths: this one goes through ReportViewerForm and the other opens a standalone
        ' form.
        Dim objQuery As New ReportViewerForm("RFR016", objRpt, objPassPar, mnuRFR016.Caption)
        objQuery.MdiParent = Me
        objQuery.Show()
    End Sub

    Private Sub mnuCSR38C_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR38C.ItemClick
        Dim objPassPar As New Hashtable
        Dim objRpt As CSR38C
        objRpt = New CSR38C
        ' CSR38, CSR38C and CSR38A are separate classes with separate keys, and opening one has no
        ' effect on the others.
        Dim objQuery As New ReportViewerForm("CSR38C", objRpt, objPassPar, mnuCSR38C.Caption)
        objQuery.MdiParent = Me
        objQuery.Show()
    End Sub

    Private Sub mnuCSR38A_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR38A.ItemClick
        Dim objPassPar As New Hashtable
        Dim objRpt As CSR38A
        objRpt = New CSR38A
        Dim objQuery As New ReportViewerForm("CSR38A", objRpt, objPassPar, mnuCSR38A.Caption)
        objQuery.MdiParent = Me
        objQuery.Show()
    End Sub

    Private Sub mnuCSR41R_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR41R.ItemClick
        Dim objPassPar As New Hashtable
        Dim objRpt As CSR41R
        objRpt = New CSR41R
        Dim objQuery As New ReportViewerForm("CSR41R", objRpt, objPassPar, mnuCSR41R.Caption)
        objQuery.MdiParent = Me
        objQuery.Show()
    End Sub

    Private Sub mnuCSR41M_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR41M.ItemClick
        Dim objPassPar As New Hashtable
        Dim objRpt As CSR41M
        objRpt = New CSR41M
        Dim objQuery As New ReportViewerForm("CSR41M", objRpt, objPassPar, mnuCSR41M.Caption)
        objQuery.MdiParent = Me
        objQuery.Show()
    End Sub

    Private Sub mnuCSR41C_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR41C.ItemClick
        Dim objPassPar As New Hashtable
        Dim objRpt As CSR41C
        objRpt = New CSR41C
        Dim objQuery As New ReportViewerForm("CSR41C", objRpt, objPassPar, mnuCSR41C.Caption)
        objQuery.MdiParent = Me
        objQuery.Show()
    End Sub

    Private Sub mnuCSR50_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR50.ItemClick
        Dim objPassPar As New Hashtable
        Dim objRpt As CSR50
        objRpt = New CSR50
        Dim objQuery As New ReportViewerForm("CSR50", objRpt, objPassPar, mnuCSR50.Caption)
        objQuery.MdiParent = Me
        objQuery.Show()
    End Sub

    Private Sub mnuCSR51_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR51.ItemClick
        Dim objPassPar As New Hashtable
        Dim objRpt As CSR51
        objRpt = New CSR51
        Dim objQuery As New ReportViewerForm("CSR51", objRpt, objPassPar, mnuCSR51.Caption)
        objQuery.MdiParent = Me
        objQuery.Show()
    End Sub

    Private Sub mnuCSR52_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR52.ItemClick
        Dim objPassPar As New Hashtable
        Dim objRpt As CSR52
        objRpt = New CSR52
        Dim objQuery As New ReportViewerForm("CSR52", objRpt, objPassPar, mnuCSR52.Caption)
        objQuery.MdiParent = Me
        objQuery.Show()
    End Sub

    Private Sub mnuCSR52A_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR52A.ItemClick
        Dim objPassPar As New Hashtable
        Dim objRpt As CSR52A
        objRpt = New CSR52A
        Dim objQuery As New ReportViewerForm("CSR52A", objRpt, objPassPar, mnuCSR52A.Caption)
        objQuery.MdiParent = Me
        objQuery.Show()
    End Sub

    Private Sub mnuCSR52A_1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR52A_1.ItemClick

        Dim objPassPar As New Hashtable
        Dim objRpt As CSR52A_1
        objRpt = New CSR52A_1
        ' The key keeps the underscore suffix of class CSR52A_1, so it differs from the CSR52A key
        ' passed just above.
        Dim objQuery As New ReportViewerForm("CSR52A_1", objRpt, objPassPar, mnuCSR52A_1.Caption)
        objQuery.MdiParent = Me
        objQuery.Show()
    End Sub

    Private Sub mnuCSR52B_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR52B.ItemClick
        Dim objPassPar As New Hashtable
        Dim objRpt As CSR52B
        objRpt = New CSR52B
        Dim objQuery As New ReportViewerForm("CSR52B", objRpt, objPassPar, mnuCSR52B.Caption)
        objQuery.MdiParent = Me
        objQuery.Show()
    End Sub

    Private Sub mnuCSR091_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR091.ItemClick

        Dim objPassPar As New Hashtable
        Dim objRpt As CSR091
        objRpt = New CSR091
        ' Key CSR091 has the same digits as CSR901 earlier but in a different order; they are
        ' distinct keys passed by distinct handlers.
        Dim objQuery As New ReportViewerForm("CSR091", objRpt, objPassPar, mnuCSR091.Caption)
        objQuery.MdiParent = Me
        objQuery.Show()
    End Sub

    ''' <summary>
    ''' The CSP42, CSP43, CSP44, CSP49, CSP55 and CSP55A handlers repeat the screen pattern and
    ''' differ only in the class and the menu item.
    ''' </summary>
    Private Sub mnuCSP42_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSP42.ItemClick
        Dim objCSP42 As CSP42
        objCSP42 = New CSP42
        mnuCSP42.Enabled = False
        objCSP42.MdiParent = Me
        objCSP42.Show()
    End Sub

    Private Sub mnuCSP43_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSP43.ItemClick
        Dim objCSP43 As CSP43
        objCSP43 = New CSP43
        mnuCSP43.Enabled = False
        objCSP43.MdiParent = Me
        objCSP43.Show()
    End Sub

    Private Sub mnuCSP44_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSP44.ItemClick
        Dim objCSP44 As CSP44
        objCSP44 = New CSP44
        mnuCSP44.Enabled = False
        objCSP44.MdiParent = Me
        objCSP44.Show()
    End Sub

    Private Sub mnuCSP49_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSP49.ItemClick
        Dim objCSP49 As CSP49
        objCSP49 = New CSP49
        mnuCSP49.Enabled = False
        objCSP49.MdiParent = Me
        objCSP49.Show()
    End Sub

    Private Sub mnuCSP55_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSP55.ItemClick
        Dim objCSP55 As CSP55
        objCSP55 = New CSP55
        mnuCSP55.Enabled = False
        objCSP55.MdiParent = Me
        objCSP55.Show()
    End Sub

    Private Sub mnuCSP55A_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSP55A.ItemClick
        Dim objCSP55A As New CSP55A
        mnuCSP55A.Enabled = False
        objCSP55A.MdiParent = Me
        objCSP55A.Show()
    End Sub


    Private Sub mnuCSR57_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR57.ItemClick
        Dim objPassPar As New Hashtable
        Dim objRpt As CSR57rpt
        objRpt = New CSR57rpt
        ' The key "CSR57" matches the menu field rather than the class CSR57rpt, which carries an
        ' extra rpt suffix.
        Dim objQuery As New ReportViewerForm("CSR57", objRpt, objPassPar, mnuCSR57.Caption)
        objQuery.MdiParent = Me
        objQuery.Show()
    End Sub

    Private Sub mnuCSR47_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR47.ItemClick
        Dim objPassPar As New Hashtable
        Dim objRpt As CSR47
        objRpt = New CSR47
        Dim objQuery As New ReportViewerForm("CSR47", objRpt, objPassPar, mnuCSR47.Caption)
        objQuery.MdiParent = Me
        objQuery.Show()
    End Sub

    Private Sub mnuCSR47_OLD_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR47_OLD.ItemClick
        Dim objPassPar As New Hashtable
        Dim objRpt As CSR47_OLD
        objRpt = New CSR47_OLD
        ' The key "CSR47" is the same literal the mnuCSR47 handler passes, although this report
        ' object is a CSR47_OLD. ReportViewerForm therefore gets an identical key from both items
        ' and can tell them apart only by the report object and the caption.
        Dim objQuery As New ReportViewerForm("CSR47", objRpt, objPassPar, mnuCSR47_OLD.Caption)
        objQuery.MdiParent = Me
        objQuery.Show()
    End Sub

    Private Sub mnuCSR47B_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR47B.ItemClick
        Dim objPassPar As New Hashtable
        Dim objRpt As CSR47B
        objRpt = New CSR47B
        ' CSR47B, CSR47C and CSR47Y pass keys that match their class names, unlike the CSR47_OLD
        ' item above.
        Dim objQuery As New ReportViewerForm("CSR47B", objRpt, objPassPar, mnuCSR47B.Caption)
        objQuery.MdiParent = Me
        objQuery.Show()
    End Sub

    Private Sub mnuCSR47C_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR47C.ItemClick
        Dim objPassPar As New Hashtable
        Dim objRpt As CSR47C
        objRpt = New CSR47C
        Dim objQuery As New ReportViewerForm("CSR47C", objRpt, objPassPar, mnuCSR47C.Caption)
        objQuery.MdiParent = Me
        objQuery.Show()
    End Sub

    Private Sub mnuCSR47Y_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR47Y.ItemClick
        Dim objPassPar As New Hashtable
        Dim objRpt As CSR47Y
        objRpt = New CSR47Y
        Dim objQuery As New ReportViewerForm("CSR47Y", objRpt, objPassPar, mnuCSR47Y.Caption)
        objQuery.MdiParent = Me
        objQuery.Show()
    End Sub

    ''' <summary>
    ''' The key and the class use the three-digit form "ZENRATOR017", while the menu field uses "ZENRATOR17".
    ''' The other FG and MC handlers below follow the same split.
    ''' </summary>
    Private Sub mnuZENRATOR17FG_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR17FG.ItemClick
        Dim objPassPar As New Hashtable
        Dim objRpt As ZENRATOR017_FG
        objRpt = New ZENRATOR017_FG
        Dim objQuery As New ReportViewerForm("ZENRATOR017_FG", objRpt, objPassPar, mnuZENRATOR17FG.Caption)
        objQuery.MdiParent = Me
        objQuery.Show()
    End Sub

    Private Sub mnuZENRATOR17MC_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR17MC.ItemClick
        Dim objPassPar As New Hashtable
        Dim objRpt As ZENRATOR017_MC
        objRpt = New ZENRATOR017_MC
        ' This is the MC counterpart of the FG handler above, with a separate class and a separate
        ' key, ZENRATOR017_MC, so the two viewers can be open at once.
        Dim objQuery As New ReportViewerForm("ZENRATOR017_MC", objRpt, objPassPar, mnuZENRATOR17MC.Caption)
        objQuery.MdiParent = Me
        objQuery.Show()
    End Sub


    Private Sub mnuZENRATOR18FG_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR18FG.ItemClick
        Dim objPassPar As New Hashtable
        Dim objRpt As ZENRATOR018_FG
        objRpt = New ZENRATOR018_FG
        ' The key is "ZENRATOR018_FG", with the three-digit number, matching the class name and not the
        ' field mnuZENRATOR18FG.
        Dim objQuery As New ReportViewerForm("ZENRATOR018_FG", objRpt, objPassPar, mnuZENRATOR18FG.Caption)
        objQuery.MdiParent = Me
        objQuery.Show()
    End Sub

    Private Sub mnuZENRATOR18MC_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR18MC.ItemClick

        Dim objPassPar As New Hashtable
        Dim objRpt As ZENRATOR018_MC
        objRpt = New ZENRATOR018_MC
        ' Key ZENRATOR018_MC follows the three-digit class name, as the FG item does.
        Dim objQuery As New ReportViewerForm("ZENRATOR018_MC", objRpt, objPassPar, mnuZENRATOR18MC.Caption)
        objQuery.MdiParent = Me
        objQuery.Show()
    End Sub

    Private Sub mnuZENRATOR19FG_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR19FG.ItemClick
        Dim objPassPar As New Hashtable
        Dim objRpt As ZENRATOR019_FG
        objRpt = New ZENRATOR019_FG
        ' The key is "ZENRATOR019_FG", which follows the class name ZENRATOR019_FG.
        Dim objQuery As New ReportViewerForm("ZENRATOR019_FG", objRpt, objPassPar, mnuZENRATOR19FG.Caption)
        objQuery.MdiParent = Me
        objQuery.Show()
    End Sub

    Private Sub mnuZENRATOR19MC_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR19MC.ItemClick

        Dim objPassPar As New Hashtable
        Dim objRpt As ZENRATOR019_MC
        objRpt = New ZENRATOR019_MC
        ' A fresh viewer is created per click, so this viewer and the ZENRATOR019_FG viewer, or
        ' several copies of either, can be open at the same time.
        Dim objQuery As New ReportViewerForm("ZENRATOR019_MC", objRpt, objPassPar, mnuZENRATOR19MC.Caption)
        objQuery.MdiParent = Me
        objQuery.Show()
    End Sub

End Class
