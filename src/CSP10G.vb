''' <summary>
''' CSP10G: the cutting-wage invoice entered one document at a time. It is CSP10G_MST's job, with its
''' procedures (CSP10G_SAVE1/_SAVE2, LOCK1_SAVE) and its invoice form (CSP10G_FORM), but without the
''' step that loads every pack of a date range into the grid and without the detail report: the
''' packs are typed into the grid one by one, where CSP10G_MST checks each of them.
''' </summary>
Public Class CSP10G
    Inherits CSP10G_MST

    Public Sub New()
        MyBase.New()
        LblHeaderName.Text = "CSP10G กรอกทำ INVOICE เฉพาะค่าจ้างตัดก่อน"
        Me.Text = "CSP10G"
        ' The date-range load and the detail report are CSP10G_MST's extra steps.
        LabelControl13.Visible = False
        TbxBDate.Visible = False
        TbxEDate.Visible = False
        BtnLoadTable.Visible = False
        BtnViewReport2.Visible = False
    End Sub

    Private Sub CSP10G_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' CSP10G_MST's own handler has just turned its menu entry on. It stays on only when no
        ' CSP10G_MST screen is open, so that entry still opens a single copy.
        MainMenu.mnuCSP10G.Enabled = True
        MainMenu.mnuCSP10G_MST.Enabled = Not MainMenu.MdiChildren.Any(Function(f) f.GetType() Is GetType(CSP10G_MST))
    End Sub

End Class
