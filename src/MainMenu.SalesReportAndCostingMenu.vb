' Menu handlers on the main MDI form open report viewers and standalone worksheet forms for the
' sales and costing menu. Every handler follows one of two patterns. A report handler builds an
' empty Hashtable and a new report object, passes both to ReportViewerForm with a string key and
' the menu caption, and shows that viewer as an MDI child. A form handler constructs a standalone
' form, disables its own menu entry and shows the form as an MDI child. Report entries stay
' enabled, so repeated clicks stack independent viewers, while form entries allow one open copy at
' a time until re-enabled. The handlers share no state besides the menu items themselves and
' MainMenu as the MDI parent.
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.Utils

Partial Public Class MainMenu
    Inherits DevExpress.XtraEditors.XtraForm

#Region "ZALVETIA Report"


    ''' <summary>
    ''' Each handler is wired through its Handles clause, so mnuCSR069 must be a WithEvents field of
    ''' MainMenu, and renaming the menu item means renaming it here too. The Hashtable starts empty
    ''' and nothing is added before it is passed on, so this handler supplies no parameter values of
    ''' its own.
    ''' </summary>
    Private Sub mnuCSR069_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR069.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New CSR069
        Dim frm As New ReportViewerForm("CSR069", rpt, hstParams, mnuCSR069.Caption)
        ' MdiParent is assigned before Show so the viewer opens inside MainMenu rather than as a
        ' separate top-level window. Assigning it throws if MainMenu is not an MDI container.
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' The first argument is the string key, which here equals the class name CSR073. That
    ''' key-equals-class rule holds for most report handlers. The exceptions are CSR53, CSR54,
    ''' CSR080H and the two _IND handlers.
    ''' </summary>
    Private Sub mnuCSR073_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR073.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New CSR073
        ' The fourth argument is mnuCSR073.Caption, read at click time, so a change to the menu
        ' caption also changes the text handed to the viewer.
        Dim frm As New ReportViewerForm("CSR073", rpt, hstParams, mnuCSR073.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' Clicking this entry twice builds two CSR071 objects and two viewer windows, because this
    ''' handler does not look for a CSR071 viewer that is already open.
    ''' </summary>
    Private Sub mnuCSR071_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR071.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New CSR071
        Dim frm As New ReportViewerForm("CSR071", rpt, hstParams, mnuCSR071.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' Handlers in this region are not in numeric order. Their position in the file has no effect,
    ''' since each one runs only for its own menu item's ItemClick.
    ''' </summary>
    Private Sub mnuCSR072_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR072.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New CSR072
        Dim frm As New ReportViewerForm("CSR072", rpt, hstParams, mnuCSR072.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' A fresh report instance and a fresh Hashtable are created on every click, so two CSR078
    ''' viewers opened from this entry never share a report object.
    ''' </summary>
    Private Sub mnuCSR078_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR078.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New CSR078
        Dim frm As New ReportViewerForm("CSR078", rpt, hstParams, mnuCSR078.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' The local frm reference goes out of scope when the handler returns. The window stays open
    ''' because, once shown, it is held in MainMenu's MdiChildren collection.
    ''' </summary>
    Private Sub mnuCSR079_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR079.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New CSR079
        Dim frm As New ReportViewerForm("CSR079", rpt, hstParams, mnuCSR079.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' There is no Try block. If the CSR093 constructor or the viewer constructor throws, no window
    ''' appears and the exception leaves this handler unhandled.
    ''' </summary>
    Private Sub mnuCSR093_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR093.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New CSR093
        Dim frm As New ReportViewerForm("CSR093", rpt, hstParams, mnuCSR093.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub
#End Region

#Region "Bao cao mo so chi tiet"
    ''' <summary>
    ''' The CSR45B and CSR45C handlers differ only in the class, the key and the menu item. When
    ''' adding another variant, change all three together.
    ''' </summary>
    Private Sub mnuCSR45B_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR45B.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New CSR45B
        Dim frm As New ReportViewerForm("CSR45B", rpt, hstParams, mnuCSR45B.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' The key CSR45C keeps the trailing letter that separates it from CSR45B, so the two viewers
    ''' receive different keys.
    ''' </summary>
    Private Sub mnuCSR45C_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR45C.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New CSR45C
        Dim frm As New ReportViewerForm("CSR45C", rpt, hstParams, mnuCSR45C.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub
#End Region

#Region "Bao cao NDT va Bao cao TSCD"
    ''' <summary>
    ''' The class here is CSR53_Report, but the key passed is CSR53 without the suffix. Renaming the
    ''' class leaves the key string unchanged.
    ''' </summary>
    Private Sub mnuCSR53_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR53.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New CSR53_Report
        Dim frm As New ReportViewerForm("CSR53", rpt, hstParams, mnuCSR53.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' CSR54 has the same split as CSR53: the class is CSR54_Report and the key is CSR54.
    ''' </summary>
    Private Sub mnuCSR54_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR54.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New CSR54_Report
        Dim frm As New ReportViewerForm("CSR54", rpt, hstParams, mnuCSR54.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub
#End Region

#Region "Bao cao ngan quy - bang ke cong no"
    ''' <summary>
    ''' This region lists CSR080B before CSR080. Each opens its own viewer with its own report
    ''' class.
    ''' </summary>
    Private Sub mnuCSR080B_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR080B.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New CSR080B
        Dim frm As New ReportViewerForm("CSR080B", rpt, hstParams, mnuCSR080B.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' The key CSR080 is also passed by the CSR080H handler below, so two different report classes
    ''' reach ReportViewerForm under this one key string.
    ''' </summary>
    Private Sub mnuCSR080_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR080.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New CSR080
        Dim frm As New ReportViewerForm("CSR080", rpt, hstParams, mnuCSR080.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuCSR080H_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR080H.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New CSR080H
        ' The report object and the caption come from CSR080H, while the key string is CSR080, the
        ' same one the handler above passes.
        Dim frm As New ReportViewerForm("CSR080", rpt, hstParams, mnuCSR080H.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

#End Region

#Region "Bao cao theo ky toan"
    ''' <summary>
    ''' The four handlers in this region build their viewers the same way. Only the class, key and
    ''' menu item change between them.
    ''' </summary>
    Private Sub mnuCSR081_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR081.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New CSR081
        Dim frm As New ReportViewerForm("CSR081", rpt, hstParams, mnuCSR081.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuCSR082_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR082.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New CSR082
        Dim frm As New ReportViewerForm("CSR082", rpt, hstParams, mnuCSR082.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' Like the others, this entry is never disabled, so several CSR083 viewers can be open side by
    ''' side.
    ''' </summary>
    Private Sub mnuCSR083_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR083.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New CSR083
        Dim frm As New ReportViewerForm("CSR083", rpt, hstParams, mnuCSR083.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' The key CSR085 matches its class name, following the rule described for CSR073.
    ''' </summary>
    Private Sub mnuCSR085_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR085.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New CSR085
        Dim frm As New ReportViewerForm("CSR085", rpt, hstParams, mnuCSR085.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub
#End Region

#Region "Bao cao hach toan"
    ''' <summary>
    ''' The three 013 handlers pass keys that match their class names, so the A and B suffixes carry
    ''' into the keys unchanged.
    ''' </summary>
    Private Sub mnuZENRATOR013_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR013.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New ZENRATOR013
        Dim frm As New ReportViewerForm("ZENRATOR013", rpt, hstParams, mnuZENRATOR013.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' ZENRATOR013A is its own class, not a mode of ZENRATOR013. Its viewer gets a separate
    ''' instance and key.
    ''' </summary>
    Private Sub mnuZENRATOR013A_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR013A.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New ZENRATOR013A
        Dim frm As New ReportViewerForm("ZENRATOR013A", rpt, hstParams, mnuZENRATOR013A.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuZENRATOR013B_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR013B.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New ZENRATOR013B
        Dim frm As New ReportViewerForm("ZENRATOR013B", rpt, hstParams, mnuZENRATOR013B.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' The _FG and _MC variants of 017, 018 and 019 are six separate handlers, each creating its
    ''' own class. Neither member of a pair shares a report instance with the other.
    ''' </summary>
    Private Sub mnuZENRATOR017_FG_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR017_FG.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New ZENRATOR017_FG
        Dim frm As New ReportViewerForm("ZENRATOR017_FG", rpt, hstParams, mnuZENRATOR017_FG.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' The suffix _MC stays in both the class name and the key, the same as _FG above.
    ''' </summary>
    Private Sub mnuZENRATOR017_MC_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR017_MC.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New ZENRATOR017_MC
        Dim frm As New ReportViewerForm("ZENRATOR017_MC", rpt, hstParams, mnuZENRATOR017_MC.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuZENRATOR018_FG_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR018_FG.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New ZENRATOR018_FG
        Dim frm As New ReportViewerForm("ZENRATOR018_FG", rpt, hstParams, mnuZENRATOR018_FG.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuZENRATOR018_MC_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR018_MC.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New ZENRATOR018_MC
        Dim frm As New ReportViewerForm("ZENRATOR018_MC", rpt, hstParams, mnuZENRATOR018_MC.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' The 019 pair closes this region and follows the same key-equals-class rule as 017 and 018.
    ''' </summary>
    Private Sub mnuZENRATOR019_FG_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR019_FG.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New ZENRATOR019_FG
        Dim frm As New ReportViewerForm("ZENRATOR019_FG", rpt, hstParams, mnuZENRATOR019_FG.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuZENRATOR019_MC_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR019_MC.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New ZENRATOR019_MC
        Dim frm As New ReportViewerForm("ZENRATOR019_MC", rpt, hstParams, mnuZENRATOR019_MC.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

#End Region

#Region "Bang tinh gia thanh"
    ''' <summary>
    ''' This report entry stays clickable even while the ZENRATOR020 export form is open, because
    ''' only the export entry is disabled when that form opens.
    ''' </summary>
    Private Sub mnuZENRATOR020_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR020.ItemClick
        Dim hstParams As New Hashtable
        ' The report object is ZENRATOR020_IND, while the key stays "ZENRATOR020". The name ZENRATOR020 on its
        ' own belongs to the export screen form opened by the next handler.
        Dim rpt As New ZENRATOR020_IND
        Dim frm As New ReportViewerForm("ZENRATOR020", rpt, hstParams, mnuZENRATOR020.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuZENRATOR020_EXCEL_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR020_EXCEL.ItemClick
        ' ZENRATOR020 here is a screen form of its own, not a report inside ReportViewerForm. It is
        ' shown directly as a child window.
        Dim frm As New ZENRATOR020()
        ' The entry is disabled only after the form has been constructed. If the ZENRATOR020
        ' constructor throws, the entry stays enabled and can be clicked again.
        mnuZENRATOR020_EXCEL.Enabled = False
        frm.MdiParent = Me
        frm.Show()
    End Sub
    ''' <summary>
    ''' ZENRATOR020_CHECK is another standalone form. While its entry is disabled, a second click
    ''' cannot open a second copy.
    ''' </summary>
    Private Sub mnuZENRATOR020_CHECK_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR020_CHECK.ItemClick
        Dim frm As New ZENRATOR020_CHECK()
        ' Enabled is set to False before MdiParent and Show. If either of those throws, the entry
        ' is already disabled and no form is on screen.
        mnuZENRATOR020_CHECK.Enabled = False
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' The 020A export form follows the same order as the 020 export form: construct, disable, set
    ''' the parent, show.
    ''' </summary>
    Private Sub mnuZENRATOR020A_EXCEL_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR020A_EXCEL.ItemClick
        Dim frm As New ZENRATOR020A()
        mnuZENRATOR020A_EXCEL.Enabled = False
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuZENRATOR020A_ALL_EXCEL_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR020A_ALL_EXCEL.ItemClick
        Dim frm As New ZENRATOR020A_ALL_EXCEL()
        ' Only this one entry is disabled. The single-screen ZENRATOR020A export entry above stays
        ' usable at the same time.
        mnuZENRATOR020A_ALL_EXCEL.Enabled = False
        frm.MdiParent = Me
        frm.Show()
    End Sub


    Private Sub mnuZENRATOR020B_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR020B.ItemClick
        Dim frm As New ZENRATOR020B()
        ' Unlike ZENRATOR020 and ZENRATOR020A, the plain ZENRATOR020B entry opens a form directly rather than a
        ' report viewer. So it is disabled like the export screens.
        mnuZENRATOR020B.Enabled = False
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuZENRATOR021_EXCEL_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR021_EXCEL.ItemClick
        Dim frm As New ZENRATOR021_EXCEL()
        ' Disabling ZENRATOR021_EXCEL leaves the ZENRATOR021 report entry and the ZENRATOR021_BRIVAVIO_EXCEL entry
        ' enabled.
        mnuZENRATOR021_EXCEL.Enabled = False
        frm.MdiParent = Me
        frm.Show()
    End Sub


    ''' <summary>
    ''' The BRIVAVIO export has its own menu entry and its own Enabled flag, independent of the
    ''' plain ZENRATOR021_EXCEL entry above.
    ''' </summary>
    Private Sub mnuZENRATOR021_BRIVAVIO_EXCEL_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR021_BRIVAVIO_EXCEL.ItemClick
        Dim frm As New ZENRATOR021_BRIVAVIO_EXCEL()
        mnuZENRATOR021_BRIVAVIO_EXCEL.Enabled = False
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' This disables only mnuZENRATOR020A_CHECK. The ZENRATOR020_CHECK entry keeps its own state,
    ''' so both check forms can be open together.
    ''' </summary>
    Private Sub mnuZENRATOR020A_CHECK_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR020A_CHECK.ItemClick
        Dim frm As New ZENRATOR020A_CHECK()
        mnuZENRATOR020A_CHECK.Enabled = False
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' The three SUM forms for 021, 020A and 020B each disable only their own entry. All three can
    ''' be open at once, with one copy of each.
    ''' </summary>
    Private Sub mnuZENRATOR021_SUM_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR021_SUM.ItemClick
        Dim frm As New ZENRATOR021_SUM()
        mnuZENRATOR021_SUM.Enabled = False
        frm.MdiParent = Me
        frm.Show()
    End Sub
    ''' <summary>
    ''' ZENRATOR020A_SUM is a form shown directly, not a report passed to ReportViewerForm, so no
    ''' key or Hashtable is built.
    ''' </summary>
    Private Sub mnuZENRATOR020A_SUM_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR020A_SUM.ItemClick
        Dim frm As New ZENRATOR020A_SUM()
        mnuZENRATOR020A_SUM.Enabled = False
        frm.MdiParent = Me
        frm.Show()
    End Sub
    ''' <summary>
    ''' The 020B summary follows the same disable-then-show pattern as the other two SUM handlers.
    ''' </summary>
    Private Sub mnuZENRATOR020B_SUM_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR020B_SUM.ItemClick
        Dim frm As New ZENRATOR020B_SUM()
        mnuZENRATOR020B_SUM.Enabled = False
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' The ZENRATOR021 report entry stays enabled and opens a new viewer on each click, even while
    ''' the ZENRATOR021_EXCEL or ZENRATOR021_SUM forms are open.
    ''' </summary>
    Private Sub mnuZENRATOR021_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR021.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New ZENRATOR021
        Dim frm As New ReportViewerForm("ZENRATOR021", rpt, hstParams, mnuZENRATOR021.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuZENRATOR021_BRIVAVIO_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR021_BRIVAVIO.ItemClick
        Dim hstParams As New Hashtable
        ' The _BRIVAVIO reports pass a key with the _BRIVAVIO suffix, so they stay distinct from the plain
        ' ZENRATOR021 keys.
        Dim rpt As New ZENRATOR021_BRIVAVIO
        Dim frm As New ReportViewerForm("ZENRATOR021_BRIVAVIO", rpt, hstParams, mnuZENRATOR021_BRIVAVIO.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' The 021A handler and its BRIVAVIO variant follow the 021 pair: separate classes, keys that
    ''' match them, and no entry disabled.
    ''' </summary>
    Private Sub mnuZENRATOR021A_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR021A.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New ZENRATOR021A
        Dim frm As New ReportViewerForm("ZENRATOR021A", rpt, hstParams, mnuZENRATOR021A.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub
    ''' <summary>
    ''' The key ZENRATOR021A_BRIVAVIO keeps the full suffix, which separates it from both
    ''' ZENRATOR021A and ZENRATOR021_BRIVAVIO.
    ''' </summary>
    Private Sub mnuZENRATOR021A_BRIVAVIO_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR021A_BRIVAVIO.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New ZENRATOR021A_BRIVAVIO
        Dim frm As New ReportViewerForm("ZENRATOR021A_BRIVAVIO", rpt, hstParams, mnuZENRATOR021A_BRIVAVIO.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuZENRATOR020A_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR020A.ItemClick
        Dim hstParams As New Hashtable
        ' As with ZENRATOR020, the object is ZENRATOR020A_IND, while the key stays "ZENRATOR020A". ZENRATOR020A
        ' without the suffix is the export form.
        Dim rpt As New ZENRATOR020A_IND
        Dim frm As New ReportViewerForm("ZENRATOR020A", rpt, hstParams, mnuZENRATOR020A.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' From 022 through 029, each handler maps one menu item to one report class under the same
    ''' key, and none adds parameters to the Hashtable.
    ''' </summary>
    Private Sub mnuZENRATOR022_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR022.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New ZENRATOR022
        Dim frm As New ReportViewerForm("ZENRATOR022", rpt, hstParams, mnuZENRATOR022.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuZENRATOR023_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR023.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New ZENRATOR023
        Dim frm As New ReportViewerForm("ZENRATOR023", rpt, hstParams, mnuZENRATOR023.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' A failure in the ZENRATOR024 constructor stops the handler before ReportViewerForm is built,
    ''' since the report is created first.
    ''' </summary>
    Private Sub mnuZENRATOR024_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR024.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New ZENRATOR024
        Dim frm As New ReportViewerForm("ZENRATOR024", rpt, hstParams, mnuZENRATOR024.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuZENRATOR025_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR025.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New ZENRATOR025
        Dim frm As New ReportViewerForm("ZENRATOR025", rpt, hstParams, mnuZENRATOR025.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' The caption passed is mnuZENRATOR026.Caption. Copying this handler for a new report without
    ''' changing that reference would give the new viewer the wrong caption.
    ''' </summary>
    Private Sub mnuZENRATOR026_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR026.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New ZENRATOR026
        Dim frm As New ReportViewerForm("ZENRATOR026", rpt, hstParams, mnuZENRATOR026.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuZENRATOR027_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR027.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New ZENRATOR027
        Dim frm As New ReportViewerForm("ZENRATOR027", rpt, hstParams, mnuZENRATOR027.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuZENRATOR028_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR028.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New ZENRATOR028
        Dim frm As New ReportViewerForm("ZENRATOR028", rpt, hstParams, mnuZENRATOR028.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' ZENRATOR029 is the last handler in the costing region and ends the run of plain report
    ''' entries that started at 022.
    ''' </summary>
    Private Sub mnuZENRATOR029_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR029.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New ZENRATOR029
        Dim frm As New ReportViewerForm("ZENRATOR029", rpt, hstParams, mnuZENRATOR029.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

#End Region

#Region "Bao cao chi tiet"
    ''' <summary>
    ''' The keys for 030, 030A and 030B keep their letter suffixes, so each viewer is built with a
    ''' distinct key.
    ''' </summary>
    Private Sub mnuZENRATOR030_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR030.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New ZENRATOR030
        Dim frm As New ReportViewerForm("ZENRATOR030", rpt, hstParams, mnuZENRATOR030.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuZENRATOR030A_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR030A.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New ZENRATOR030A
        Dim frm As New ReportViewerForm("ZENRATOR030A", rpt, hstParams, mnuZENRATOR030A.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' ZENRATOR030B is a separate class from 030 and 030A, created new on every click like the
    ''' rest.
    ''' </summary>
    Private Sub mnuZENRATOR030B_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR030B.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New ZENRATOR030B
        Dim frm As New ReportViewerForm("ZENRATOR030B", rpt, hstParams, mnuZENRATOR030B.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuZENRATOR031_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR031.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New ZENRATOR031
        Dim frm As New ReportViewerForm("ZENRATOR031", rpt, hstParams, mnuZENRATOR031.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' Handlers 031 through 033 repeat the report pattern unchanged. Only the class, key and menu
    ''' item differ.
    ''' </summary>
    Private Sub mnuZENRATOR032_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR032.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New ZENRATOR032
        Dim frm As New ReportViewerForm("ZENRATOR032", rpt, hstParams, mnuZENRATOR032.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuZENRATOR033_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR033.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New ZENRATOR033
        Dim frm As New ReportViewerForm("ZENRATOR033", rpt, hstParams, mnuZENRATOR033.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub
#End Region

#Region "Bao cao xuat nhap ton"
    ''' <summary>
    ''' ZENRATOR035 and its summary are both report entries, so both stay enabled after a click and
    ''' can each have several viewers open.
    ''' </summary>
    Private Sub mnuZENRATOR035_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR035.ItemClick
        Dim hstParams As New Hashtable
        Dim rpt As New ZENRATOR035
        Dim frm As New ReportViewerForm("ZENRATOR035", rpt, hstParams, mnuZENRATOR035.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuZENRATOR035SUM_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR035SUM.ItemClick
        Dim hstParams As New Hashtable
        ' The menu item is named mnuZENRATOR035SUM without an underscore, while the class and key use
        ' ZENRATOR035_SUM with one. Search for both spellings when renaming.
        Dim rpt As New ZENRATOR035_SUM
        Dim frm As New ReportViewerForm("ZENRATOR035_SUM", rpt, hstParams, mnuZENRATOR035SUM.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub
#End Region

#Region "Bao cao cong no"
    Private Sub mnuZENRATOR036_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR036.ItemClick
        ' The debt entries open ZENRATOR036_SQL, a form, rather than a ZENRATOR036 report in the viewer.
        ' That is why the entry is disabled here, which no report entry does.
        Dim frm As New ZENRATOR036_SQL()
        ' As with the costing forms, the entry is disabled only after ZENRATOR036_SQL has been
        ' constructed, so a constructor failure leaves it clickable.
        mnuZENRATOR036.Enabled = False
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuZENRATOR036SUM_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR036SUM.ItemClick
        ' Same pattern for the summary: the ZENRATOR036_SUM_SQL form with its entry disabled. Disabling
        ' this entry leaves mnuZENRATOR036 as it was.
        Dim frm As New ZENRATOR036_SUM_SQL()
        ' Disabling happens before MdiParent and Show. If either of those throws, this entry stays
        ' disabled with no summary form on screen.
        mnuZENRATOR036SUM.Enabled = False
        frm.MdiParent = Me
        frm.Show()
    End Sub

#End Region

End Class
