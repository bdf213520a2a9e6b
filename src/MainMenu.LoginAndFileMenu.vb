' Startup and navigation for the main MDI window. On load, the form stays hidden while it sets the
' thread culture to en-US and shows the server selection dialog. It then reads the signed-in
' domain user from CS_USER into the shared login fields, and falls back to a manual login dialog
' when that lookup fails. The process ends unless AuthenStatus is True afterwards. Each menu
' handler opens a form or report viewer as an MDI child of this window.
Imports System
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI
Imports JALTETRA.Configuration
Imports System.Globalization
Imports System.Threading


Partial Public Class MainMenu
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Skins are off while the form is open in the designer and on at run time.
    ''' </summary>
    Protected Overrides Function GetAllowSkin() As Boolean
        If Me.DesignMode Then
            Return False
        Else
            Return True
        End If

    End Function

    ''' <summary>
    ''' Copies one CS_USER row, matched on DOMAIN_USER, into the login fields and returns True only
    ''' when such a row was read. Nothing or an empty string returns False before any connection is
    ''' made.
    ''' </summary>
    Private Function GetLoginUserDetail(ByVal DomainID As String) As Boolean
        If DomainID = vbNullString Then
            Return False
        End If

        Dim RS As Boolean = False


        Dim SqlConnectionstring As String = GetSqlConnString()

        ' The Finally block closes this connection on every path, including when Open itself
        ' throws.
        Dim cnn As New SqlConnection(SqlConnectionstring)

        Try
            cnn.Open()
            Dim selectQuery As SqlCommand
            selectQuery = cnn.CreateCommand
            selectQuery.CommandText = "SELECT [ID], [NAME], [LEVEL], GL_LEVEL, MANAGER_FLAG, ACCOUNT_FLAG, GROUP_ID, DEP, EDIT_ASSET_STATUS from CS_USER where DOMAIN_USER = @ID"
            ' The domain name goes in as a parameter rather than being joined into the SQL text.
            selectQuery.Parameters.AddWithValue("@ID", DomainID)

            Dim readerUser As SqlDataReader
            readerUser = selectQuery.ExecuteReader()
            ' Only the first matching row is used. When no row matches, the login fields keep
            ' their earlier values and the result stays False.
            If readerUser.Read() Then
                LoginUser = readerUser("ID").ToString
                LoginName = readerUser("NAME").ToString
                LoginLevel = readerUser("LEVEL").ToString
                LoginManagerFlag = readerUser("MANAGER_FLAG").ToString
                LoginAccountFlag = readerUser("ACCOUNT_FLAG").ToString
                LoginUserGroup = readerUser("GROUP_ID").ToString
                UserDEP = readerUser("DEP").ToString
                LoginEditDepreStatus = readerUser("EDIT_ASSET_STATUS").ToString

                RS = True
            End If
        Catch ex As Exception
            ' A failed open or query is shown to the user and not rethrown. RS is set only as the
            ' last step of a successful read, so any exception returns False.
            MsgBox(ex.Message)
        Finally
            cnn.Close()
        End Try
        Return RS
    End Function

    Private Sub SetPermission()

    End Sub

    ''' <summary>
    ''' The order matters: hide the form, set the culture, choose the server, then authenticate.
    ''' Only after authentication is the form shown and the status bar filled.
    ''' </summary>
    Private Sub MainMenu_Load(ByVal sender As System.Object, _
                ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.Account2_Icon_Small
        ' Keeps the main window out of sight until the login outcome is known.
        Me.Hide()
        DefaultLookAndFeel1.LookAndFeel.SkinName = "Black"

        Dim Culture As CultureInfo = New CultureInfo("en-US")
        ' Sets only the formatting culture (dates, numbers), not the UI culture, and only for the
        ' UI thread.
        Thread.CurrentThread.CurrentCulture = Culture
        ' This is a modal call, so the user lookup below runs only after the dialog closes.
        selectServerForm.ShowDialog()

        ' VB's And does not short-circuit, so GetLoginUserDetail runs every time and may fill the
        ' login fields even when UseDomain is False. The manual login dialog opens only for this
        ' combination: domain use on, a non-empty DomainUser, and no matching CS_USER row.
        ' Example: UseDomain True and DomainUser "abc" with no row gives lookup False, and the
        ' dialog appears.
        If UseDomain = True And GetLoginUserDetail(DomainUser) = False And Not DomainUser = vbNullString Then
            Dim F As New InputDBUserForm
            F.ShowDialog()
        End If

        ' End terminates the whole application at once, so no main window is shown after a failed
        ' login.
        If AuthenStatus = False Then
            End
        End If


        Me.Show()

        ' The status bar shows the login ID, the database and server names, and the assembly's
        ' product version.
        BarInfo.Caption = _
        "User ID : " & LoginUser & _
        ", Database : " & CFAccountDatabase & _
        ", Server : " & CFDataSource & _
        ", Version : " & Application.ProductVersion


        SetPermission()

    End Sub

    Private Sub mnuRF002_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuRF002.ItemClick

        Dim frm As New JALTETRA.RF002
        ' The menu item is disabled before the child form opens, so further clicks cannot open a
        ' second copy while it stays disabled.
        mnuRF002.Enabled = False
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuRF003_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuRF003.ItemClick
        Dim frm As New JALTETRA.RF003
        mnuRF003.Enabled = False
        frm.MdiParent = Me
        frm.Show()
    End Sub

    
    Private Sub mnuRF018_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuRF018.ItemClick
        Dim frm As New JALTETRA.RF018
        mnuRF018.Enabled = False
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuRF024_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuRF024.ItemClick
        Dim frm As New JALTETRA.RF024
        mnuRF024.Enabled = False
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuRFR004_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuRFR004.ItemClick
        ' Report items are never disabled, so each click opens another viewer. Each viewer gets an
        ' empty parameter table, the report code, a new report instance and the menu caption as
        ' its title.
        Dim PMT As New Hashtable
        Dim rpt As New JALTETRA.RFR004
        Dim Frm As New JALTETRA.ReportViewerForm("RFR004", rpt, PMT, mnuRFR004.Caption)
        Frm.MdiParent = Me
        Frm.Show()
    End Sub
    Private Sub mnuRFR002_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuRFR002.ItemClick
        Dim PMT As New Hashtable
        Dim rpt As New JALTETRA.RFR002
        Dim Frm As New JALTETRA.ReportViewerForm("RFR002", rpt, PMT, mnuRFR002.Caption)
        Frm.MdiParent = Me
        Frm.Show()
    End Sub
    ''' <summary>
    ''' The Handles clause wires this method to mnuRFR002A, even though the method's own name
    ''' differs.
    ''' </summary>
    Private Sub mnuRER002A_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuRFR002A.ItemClick
        Dim PMT As New Hashtable
        Dim rpt As New JALTETRA.RFR002A
        Dim Frm As New JALTETRA.ReportViewerForm("RFR002A", rpt, PMT, mnuRFR002A.Caption)
        Frm.MdiParent = Me
        Frm.Show()
    End Sub
    Private Sub mnuRFR003_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuRFR003.ItemClick
        Dim PMT As New Hashtable
        Dim rpt As New JALTETRA.RFR003
        Dim Frm As New JALTETRA.ReportViewerForm("RFR003", rpt, PMT, mnuRFR003.Caption)
        Frm.MdiParent = Me
        Frm.Show()
    End Sub

    Private Sub mnuPF001_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPF001.ItemClick
        Dim frm As New JALTETRA.PF001
        mnuPF001.Enabled = False
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuPF005_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPF005.ItemClick
        Dim frm As New JALTETRA.PF005
        mnuPF005.Enabled = False
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuPFP006_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPFP006.ItemClick
        Dim frm As New JALTETRA.PFP006
        mnuPFP006.Enabled = False
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuPFP010_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPFP010.ItemClick
        Dim frm As New JALTETRA.PFP010
        mnuPFP010.Enabled = False
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuPFP011_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPFP011.ItemClick
        Dim frm As New JALTETRA.PFP011
        mnuPFP011.Enabled = False
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuPFP010H_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPFP010H.ItemClick
        Dim frm As New JALTETRA.PFP010H
        mnuPFP010H.Enabled = False
        frm.MdiParent = Me
        frm.Show()
    End Sub
    Private Sub mnuPFP011H_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuPFP011H.ItemClick
        Dim frm As New JALTETRA.PFP011H
        mnuPFP011H.Enabled = False
        frm.MdiParent = Me
        frm.Show()
    End Sub

    Private Sub mnuFSYSP_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuFSYSP.ItemClick
        Dim frm As New JALTETRA.FSYSP
        mnuFSYSP.Enabled = False
        frm.MdiParent = Me
        frm.Show()
    End Sub
    ''' <summary>
    ''' The DELINV, UNLOCK1 and FSYSP items follow the same pattern: disable the item, then open the
    ''' form as an MDI child.
    ''' </summary>
    Private Sub mnuDELINV_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDELINV.ItemClick
        Dim frm As New JALTETRA.DELINV()
        mnuDELINV.Enabled = False
        frm.MdiParent = Me
        frm.Show()
    End Sub
    Private Sub mnuDELINV3_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDELINV3.ItemClick
        Dim frm As New JALTETRA.DELINV3()
        mnuDELINV3.Enabled = False
        frm.MdiParent = Me
        frm.Show()
    End Sub
    Private Sub mnuDELINV4_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDELINV4.ItemClick
        Dim frm As New JALTETRA.DELINV4()
        mnuDELINV4.Enabled = False
        frm.MdiParent = Me
        frm.Show()
    End Sub
    Private Sub mnuDELINV5_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuDELINV5.ItemClick
        Dim frm As New JALTETRA.DELINV5()
        mnuDELINV5.Enabled = False
        frm.MdiParent = Me
        frm.Show()
    End Sub
    Private Sub mnuUNLOCK1_ItemClick(ByVal sender As Object, ByVal e As DevExpress.XtraBars.ItemClickEventArgs) Handles mnuUNLOCK1.ItemClick
        Dim frm As New JALTETRA.UNLOCK1()
        mnuUNLOCK1.Enabled = False
        frm.MdiParent = Me
        frm.Show()
    End Sub
    
End Class
