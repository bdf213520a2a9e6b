' Menu-click handlers on the main MDI window that open sales reports and sales tools as child
' windows. Most handlers follow one of two patterns. In the first, a Crystal report object, an
' empty parameter Hashtable, a report name and the menu caption go to a new ReportViewerForm. In
' the second, a dedicated form is created, its menu item is disabled, and the form is shown. The
' CSR038 handler is the only one that picks its report class at run time, using the configured
' data source and database names. Every window opened here is made a child of this form and shown
' non-modally.
#Region "Imports"

Imports JALTETRA.Configuration
Imports System.Reflection.Assembly
Imports CrystalDecisions.CrystalReports.Engine

#End Region

Partial Public Class MainMenu
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Form Events"

    ''' <summary>
    ''' Viewer-pattern handler: each click builds a fresh report object and a fresh viewer window.
    ''' Several SUMP1 viewers can therefore be open at once, because the menu item is never disabled
    ''' here.
    ''' </summary>
    Private Sub mnuSUMP1_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSUMP1.ItemClick
        ' The Hashtable stays empty, so no parameter values are handed to ReportViewerForm from
        ' this handler.
        Dim myArrPar As New Hashtable()
        Dim myRpt As New SUMP1
        ' The first argument is the report name and the last is the menu item's caption. Renaming
        ' the caption in the designer therefore changes what is passed to the viewer without
        ' touching this code.
        Dim frm As New ReportViewerForm("SUMP1", myRpt, myArrPar, mnuSUMP1.Caption)
        ' Setting MdiParent before Show makes the viewer open inside this main window rather than
        ' as a separate top-level window.
        frm.MdiParent = Me
        ' Show is non-modal, so this handler returns at once and the menu remains usable while the
        ' report is open.
        frm.Show()
    End Sub

    ''' <summary>
    ''' Same viewer pattern as SUMP1; only the report class, name string and caption differ.
    ''' </summary>
    Private Sub mnuSUMP3_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuSUMP3.ItemClick
        Dim myArrPar As New Hashtable()
        Dim myRpt As New SUMP3
        Dim frm As New ReportViewerForm("SUMP3", myRpt, myArrPar, mnuSUMP3.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' The CSR-numbered viewer handlers below repeat this exact sequence, so a change to how
    ''' viewers are opened has to be made in each one.
    ''' </summary>
    Private Sub mnuCSR034_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR034.ItemClick
        Dim myArrPar As New Hashtable()
        Dim myRpt As New CSR034
        Dim frm As New ReportViewerForm("CSR034", myRpt, myArrPar, mnuCSR034.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuCSR010_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR010.ItemClick
        Dim myArrPar As New Hashtable()
        Dim myRpt As New CSR010
        Dim frm As New ReportViewerForm("CSR010", myRpt, myArrPar, mnuCSR010.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuCSR052_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR052.ItemClick
        Dim myArrPar As New Hashtable()
        Dim myRpt As New CSR052
        Dim frm As New ReportViewerForm("CSR052", myRpt, myArrPar, mnuCSR052.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuCSR001_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR001.ItemClick
        Dim myArrPar As New Hashtable()
        Dim myRpt As New CSR001
        Dim frm As New ReportViewerForm("CSR001", myRpt, myArrPar, mnuCSR001.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' Unlike the other viewer handlers, this one picks one of several CSR038 report classes by
    ''' comparing CFDataSource, and for two sites CFDatabase as well. myRpt is declared as
    ''' ReportDocument so that any of those classes can be assigned to it.
    ''' </summary>
    Private Sub mnuCSR038_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR038.ItemClick
        Dim myArrPar As New Hashtable()
        ' CSR038_SUMMER is the fallback. If no branch below matches, for example when the data
        ' source is "CSMX", this report is the one shown.
        Dim myRpt As ReportDocument = New CSR038_SUMMER

        ' The branches are tested in order and the first match wins. The data source text is
        ' compared as it stands, while the database name is upper-cased before its comparison.
        If CFDataSource.ToString = "CSMM" Then
            myRpt = New CSR038_CSMM
        ElseIf CFDataSource.ToString = "CSMW" Then
            myRpt = New CSR038_CSMW
        ElseIf CFDataSource.ToString = "CSMB" Then
            myRpt = New CSR038_CSMB
        ElseIf CFDataSource.ToString = "CSMI" Then
            myRpt = New CSR038_CSMI
        ElseIf CFDataSource.ToString = "CSMN" And CFDatabase.ToString.ToUpper = "ALVINOR_BRIVAVIO" Then
            myRpt = New CSR038_CSMN
        ElseIf CFDataSource.ToString = "CSMA" And CFDatabase.ToString.ToUpper = "ALVINOR_AME" Then
            myRpt = New CSR038_CSMA
        ElseIf CFDataSource.ToString = "CSMM02" Then
            myRpt = New CSR038_CSMM02
        ElseIf CFDataSource.ToString = "SUMMER" Then
            myRpt = New CSR038_SUMMER

        End If

        ' The viewer receives the name "CSR038" whichever class was chosen, so only the report
        ' object varies between sites.
        Dim frm As New ReportViewerForm("CSR038", myRpt, myArrPar, mnuCSR038.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' Form-pattern handler. The menu item is disabled before the form is shown. This handler does
    ''' not re-enable it, so the item stays greyed out and cannot open a second CSP10D from this
    ''' entry until it is turned back on.
    ''' </summary>
    Private Sub mnuCSP10D_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSP10D.ItemClick

        Dim frmObj As New CSP10D
        ' TRACKAGE_ONLY is set before the form is shown, so its value is already in place when the
        ' form loads. This entry passes False, and mnuCSP10D2 below opens the same CSP10D class
        ' with True.
        frmObj.TRACKAGE_ONLY = False
        mnuCSP10D.Enabled = False
        ' MdiParent is assigned before Show so the form opens docked inside the main window.
        frmObj.MdiParent = Me
        frmObj.Show()

    End Sub

    ''' <summary>
    ''' Same sequence as CSP10D but with the CSP10ND class. It also sets TRACKAGE_ONLY to False
    ''' before the form is shown.
    ''' </summary>
    Private Sub mnuCSP10ND_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSP10ND.ItemClick

        Dim frmObj As New CSP10ND
        frmObj.TRACKAGE_ONLY = False
        mnuCSP10ND.Enabled = False
        frmObj.MdiParent = Me
        frmObj.Show()

    End Sub


    ''' <summary>
    ''' CSP10S gets no TRACKAGE_ONLY assignment; only the disable, parent and show steps are
    ''' applied.
    ''' </summary>
    Private Sub mnuCSP10S_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSP10S.ItemClick

        Dim frmObj As New CSP10S
        mnuCSP10S.Enabled = False
        frmObj.MdiParent = Me
        frmObj.Show()

    End Sub

    ''' <summary>
    ''' Second entry for CSP10D that sets TRACKAGE_ONLY to True. It disables its own item,
    ''' mnuCSP10D2, so mnuCSP10D stays clickable, and both variants of CSP10D can be open at the
    ''' same time.
    ''' </summary>
    Private Sub mnuCSP10D2_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSP10D2.ItemClick

        Dim frmObj As New CSP10D
        frmObj.TRACKAGE_ONLY = True
        mnuCSP10D2.Enabled = False
        frmObj.MdiParent = Me
        frmObj.Show()

    End Sub

    ''' <summary>
    ''' The handlers from here on follow the plain form pattern: create the form, disable the
    ''' clicked item, parent it to this window and show it.
    ''' </summary>
    Private Sub mnuCSP10G_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSP10G.ItemClick

        Dim frmObj As New CSP10G
        mnuCSP10G.Enabled = False
        frmObj.MdiParent = Me
        frmObj.Show()

    End Sub

    Private Sub mnuCSP10G_MST_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSP10G_MST.ItemClick

        Dim frmObj As New CSP10G_MST
        mnuCSP10G_MST.Enabled = False
        frmObj.MdiParent = Me
        frmObj.Show()

    End Sub

    Private Sub mnuCSP10J_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSP10J.ItemClick

        Dim frmObj As New CSP10J
        mnuCSP10J.Enabled = False
        frmObj.MdiParent = Me
        frmObj.Show()

    End Sub

    Private Sub mnuCSP18_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSP18.ItemClick

        Dim frmObj As New CSP18
        mnuCSP18.Enabled = False
        frmObj.MdiParent = Me
        frmObj.Show()

    End Sub

    ''' <summary>
    ''' Each variant, such as CSP18, CSP18T and CSP18S, disables only its own menu item, so the
    ''' variants can be opened independently.
    ''' </summary>
    Private Sub mnuCSP18T_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSP18T.ItemClick

        Dim frmObj As New CSP18T
        mnuCSP18T.Enabled = False
        frmObj.MdiParent = Me
        frmObj.Show()

    End Sub

    Private Sub mnuCSP18S_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSP18S.ItemClick

        Dim frmObj As New CSP18S
        mnuCSP18S.Enabled = False
        frmObj.MdiParent = Me
        frmObj.Show()

    End Sub

    Private Sub mnuDCN01B_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDCN01B.ItemClick

        Dim frmObj As New DCN01B
        mnuDCN01B.Enabled = False
        frmObj.MdiParent = Me
        frmObj.Show()

    End Sub

    Private Sub mnuCSR45_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR45.ItemClick

        Dim frmObj As New CSR45
        mnuCSR45.Enabled = False
        frmObj.MdiParent = Me
        frmObj.Show()

    End Sub

    Private Sub mnuZENRATOR012_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR012.ItemClick

        Dim frmObj As New ZENRATOR012
        mnuZENRATOR012.Enabled = False
        frmObj.MdiParent = Me
        frmObj.Show()

    End Sub

    Private Sub mnuZENRATOR012B_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR012B.ItemClick

        Dim frmObj As New ZENRATOR012B
        mnuZENRATOR012B.Enabled = False
        frmObj.MdiParent = Me
        frmObj.Show()

    End Sub

    Private Sub mnuZENRATOR014_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR014.ItemClick

        Dim frmObj As New ZENRATOR014
        mnuZENRATOR014.Enabled = False
        frmObj.MdiParent = Me
        frmObj.Show()

    End Sub

    Private Sub mnuZENRATOR014B_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR014B.ItemClick

        Dim frmObj As New ZENRATOR014B
        mnuZENRATOR014B.Enabled = False
        frmObj.MdiParent = Me
        frmObj.Show()

    End Sub

    Private Sub mnuCSP32_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSP32.ItemClick

        Dim frmObj As New CSP32
        mnuCSP32.Enabled = False
        frmObj.MdiParent = Me
        frmObj.Show()

    End Sub

    ''' <summary>
    ''' The sender parameter is typed Object rather than System.Object; both are the same type, so
    ''' the handler signature is unchanged.
    ''' </summary>
    Private Sub mnuCSP32_OFFLINE_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSP32_OFFLINE.ItemClick
        Dim frmObj As New CSP32_OFFLINE
        mnuCSP32_OFFLINE.Enabled = False
        frmObj.MdiParent = Me
        frmObj.Show()
    End Sub


    ''' <summary>
    ''' Same form pattern; the _ALL and _EXCEL classes are opened exactly like the others, with
    ''' nothing passed in before Show.
    ''' </summary>
    Private Sub mnuZENRATOR005_ALL_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR005_ALL.ItemClick

        Dim frmObj As New ZENRATOR005_ALL
        mnuZENRATOR005_ALL.Enabled = False
        frmObj.MdiParent = Me
        frmObj.Show()

    End Sub

    Private Sub mnuZENRATOR038_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR038.ItemClick

        Dim frmObj As New ZENRATOR038
        mnuZENRATOR038.Enabled = False
        frmObj.MdiParent = Me
        frmObj.Show()

    End Sub

    Private Sub mnuZENRATOR039_EXCEL_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR039_EXCEL.ItemClick

        Dim frmObj As New ZENRATOR039_EXCEL
        mnuZENRATOR039_EXCEL.Enabled = False
        frmObj.MdiParent = Me
        frmObj.Show()

    End Sub

    Private Sub mnuCSR47_ALL_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR47_ALL.ItemClick

        Dim frmObj As New CSR47_ALL
        mnuCSR47_ALL.Enabled = False
        frmObj.MdiParent = Me
        frmObj.Show()

    End Sub


    Private Sub mnuZENRATOR034_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuZENRATOR034.ItemClick

        Dim frmObj As New ZENRATOR034
        mnuZENRATOR034.Enabled = False
        frmObj.MdiParent = Me
        frmObj.Show()
    End Sub

    ''' <summary>
    ''' CSR093_EXCEL is a form rather than a viewer report, so it follows the disable-then-show
    ''' pattern.
    ''' </summary>
    Private Sub mnuCSR093_EXCEL_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR093_EXCEL.ItemClick
        Dim frmObj As New CSR093_EXCEL
        mnuCSR093_EXCEL.Enabled = False
        frmObj.MdiParent = Me
        frmObj.Show()
    End Sub

    ''' <summary>
    ''' Back to the viewer pattern: DCN03 is opened in a new ReportViewerForm with an empty
    ''' parameter table.
    ''' </summary>
    Private Sub mnuDCN03_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDCN03.ItemClick
        Dim myArrPar As New Hashtable()
        Dim myRpt As New DCN03
        Dim frm As New ReportViewerForm("DCN03", myRpt, myArrPar, mnuDCN03.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' The viewer name passed is "DCN03", the same as the handler above, even though the report
    ''' object is DCN03_2015. Anything in the viewer that depends on the name treats both entries
    ''' alike.
    ''' </summary>
    Private Sub mnuDCN03_2015_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDCN03_2015.ItemClick
        Dim myArrPar As New Hashtable()
        Dim myRpt As New DCN03_2015
        Dim frm As New ReportViewerForm("DCN03", myRpt, myArrPar, mnuDCN03_2015.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub


    Private Sub mnuCSR061_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR061.ItemClick
        Dim myArrPar As New Hashtable()
        Dim myRpt As New CSR061
        Dim frm As New ReportViewerForm("CSR061", myRpt, myArrPar, mnuCSR061.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuCSR066_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR066.ItemClick
        Dim myArrPar As New Hashtable()
        Dim myRpt As New CSR066
        Dim frm As New ReportViewerForm("CSR066", myRpt, myArrPar, mnuCSR066.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub


    ''' <summary>
    ''' CSR074A to CSR074D are each opened in a viewer under a name that matches their class.
    ''' </summary>
    Private Sub mnuCSR074A_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR074A.ItemClick
        Dim myArrPar As New Hashtable()
        Dim myRpt As New CSR074A
        Dim frm As New ReportViewerForm("CSR074A", myRpt, myArrPar, mnuCSR074A.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuCSR074B_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR074B.ItemClick
        Dim myArrPar As New Hashtable()
        Dim myRpt As New CSR074B
        Dim frm As New ReportViewerForm("CSR074B", myRpt, myArrPar, mnuCSR074B.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuCSR074C_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR074C.ItemClick
        Dim myArrPar As New Hashtable()
        Dim myRpt As New CSR074C
        Dim frm As New ReportViewerForm("CSR074C", myRpt, myArrPar, mnuCSR074C.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuCSR074D_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR074D.ItemClick
        Dim myArrPar As New Hashtable()
        Dim myRpt As New CSR074D
        Dim frm As New ReportViewerForm("CSR074D", myRpt, myArrPar, mnuCSR074D.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' CSR074E differs from its A–D siblings: it is opened as a form with the disable-then-show
    ''' pattern, not through ReportViewerForm.
    ''' </summary>
    Private Sub mnuCSR074E_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR074E.ItemClick

        Dim frmObj As New CSR074E
        mnuCSR074E.Enabled = False
        frmObj.MdiParent = Me
        frmObj.Show()

    End Sub

    ''' <summary>
    ''' CSR008D, E and F each pass a name string matching their class to the viewer.
    ''' </summary>
    Private Sub mnuCSR008D_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR008D.ItemClick
        Dim myArrPar As New Hashtable()
        Dim myRpt As New CSR008D
        Dim frm As New ReportViewerForm("CSR008D", myRpt, myArrPar, mnuCSR008D.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuCSR008E_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR008E.ItemClick
        Dim myArrPar As New Hashtable()
        Dim myRpt As New CSR008E
        Dim frm As New ReportViewerForm("CSR008E", myRpt, myArrPar, mnuCSR008E.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuCSR008F_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR008F.ItemClick
        Dim myArrPar As New Hashtable()
        Dim myRpt As New CSR008F
        Dim frm As New ReportViewerForm("CSR008F", myRpt, myArrPar, mnuCSR008F.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuCSR068_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR068.ItemClick
        Dim myArrPar As New Hashtable()
        Dim myRpt As New CSR068
        Dim frm As New ReportViewerForm("CSR068", myRpt, myArrPar, mnuCSR068.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' The lettered CSR068 variants each use their own name string.
    ''' </summary>
    Private Sub mnuCSR068G_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR068G.ItemClick
        Dim myArrPar As New Hashtable()
        Dim myRpt As New CSR068G
        Dim frm As New ReportViewerForm("CSR068G", myRpt, myArrPar, mnuCSR068G.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuCSR068D_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR068D.ItemClick
        Dim myArrPar As New Hashtable()
        Dim myRpt As New CSR068D
        Dim frm As New ReportViewerForm("CSR068D", myRpt, myArrPar, mnuCSR068D.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuCSR061A_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR061A.ItemClick
        Dim myArrPar As New Hashtable()
        Dim myRpt As New CSR061A
        Dim frm As New ReportViewerForm("CSR061A", myRpt, myArrPar, mnuCSR061A.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuCSR062_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR062.ItemClick
        Dim myArrPar As New Hashtable()
        Dim myRpt As New CSR062
        Dim frm As New ReportViewerForm("CSR062", myRpt, myArrPar, mnuCSR062.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub


    Private Sub mnuCSR063_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR063.ItemClick
        Dim myArrPar As New Hashtable()
        Dim myRpt As New CSR063
        Dim frm As New ReportViewerForm("CSR063", myRpt, myArrPar, mnuCSR063.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuCSR067_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR067.ItemClick
        Dim myArrPar As New Hashtable()
        Dim myRpt As New CSR067
        Dim frm As New ReportViewerForm("CSR067", myRpt, myArrPar, mnuCSR067.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuCSR064_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR064.ItemClick
        Dim myArrPar As New Hashtable()
        Dim myRpt As New CSR064
        Dim frm As New ReportViewerForm("CSR064", myRpt, myArrPar, mnuCSR064.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuCSR065_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR065.ItemClick
        Dim myArrPar As New Hashtable()
        Dim myRpt As New CSR065
        Dim frm As New ReportViewerForm("CSR065", myRpt, myArrPar, mnuCSR065.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuCSR065A_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR065A.ItemClick
        Dim myArrPar As New Hashtable()
        Dim myRpt As New CSR065A
        Dim frm As New ReportViewerForm("CSR065A", myRpt, myArrPar, mnuCSR065A.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuCSR075_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR075.ItemClick
        Dim myArrPar As New Hashtable()
        Dim myRpt As New CSR075
        Dim frm As New ReportViewerForm("CSR075", myRpt, myArrPar, mnuCSR075.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuCSR044_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR044.ItemClick
        Dim myArrPar As New Hashtable()
        Dim myRpt As New CSR044
        Dim frm As New ReportViewerForm("CSR044", myRpt, myArrPar, mnuCSR044.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' CSR068N and CSR068M follow the same one-report-per-item viewer pattern.
    ''' </summary>
    Private Sub mnuCSR068N_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR068N.ItemClick
        Dim myArrPar As New Hashtable()
        Dim myRpt As New CSR068N
        Dim frm As New ReportViewerForm("CSR068N", myRpt, myArrPar, mnuCSR068N.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuCSR068M_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR068M.ItemClick
        Dim myArrPar As New Hashtable()
        Dim myRpt As New CSR068M
        Dim frm As New ReportViewerForm("CSR068M", myRpt, myArrPar, mnuCSR068M.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub


    ''' <summary>
    ''' Base CSR31 entry. Its name string "CSR31" is reused by the 2015 entry below.
    ''' </summary>
    Private Sub mnuCSR31_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR31.ItemClick
        Dim myArrPar As New Hashtable()
        Dim myRpt As New CSR31
        Dim frm As New ReportViewerForm("CSR31", myRpt, myArrPar, mnuCSR31.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' Here the viewer name is "CSR31_BRIVAVIO", not "CSR31", even though both reports share the CSR31
    ''' prefix.
    ''' </summary>
    Private Sub mnuCSR31_BRIVAVIO_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR31_BRIVAVIO.ItemClick
        Dim myArrPar As New Hashtable()
        Dim myRpt As New CSR31_BRIVAVIO
        Dim frm As New ReportViewerForm("CSR31_BRIVAVIO", myRpt, myArrPar, mnuCSR31_BRIVAVIO.Caption)
        frm.MdiParent = Me
        frm.Show()

    End Sub

    ''' <summary>
    ''' The report object is CSR31_2015_1 but the viewer name is "CSR31", the same as mnuCSR31. Only
    ''' the report object separates the two entries.
    ''' </summary>
    Private Sub mnuCSR31_2015_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR31_2015.ItemClick
        Dim myArrPar As New Hashtable()
        Dim myRpt As New CSR31_2015_1
        Dim frm As New ReportViewerForm("CSR31", myRpt, myArrPar, mnuCSR31_2015.Caption)
        frm.MdiParent = Me
        frm.Show()
    End Sub

    ''' <summary>
    ''' Passes the viewer name "CSR31_BRIVAVIO" with the CSR31_BRIVAVIO_2015_1 report, matching
    ''' mnuCSR31_BRIVAVIO apart from the report object.
    ''' </summary>
    Private Sub mnuCSR31_BRIVAVIO_2015_ItemClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuCSR31_BRIVAVIO_2015.ItemClick
        Dim myArrPar As New Hashtable()
        Dim myRpt As New CSR31_BRIVAVIO_2015_1
        Dim frm As New ReportViewerForm("CSR31_BRIVAVIO", myRpt, myArrPar, mnuCSR31_BRIVAVIO_2015.Caption)
        frm.MdiParent = Me
        frm.Show()

    End Sub

#End Region

End Class
