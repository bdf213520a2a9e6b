''' <summary>
''' CSP10ND: second-grade invoice and tax invoice. Second-grade goods leave on an ordinary D/O, so the
''' work is CSP10D's (load the D/O, price the lines, save through CSP10D_SAVE, lock, print); only the
''' title and the menu entry differ. TRACKAGE_ONLY works as in CSP10D, set by the menu before Show.
''' </summary>
Public Class CSP10ND
    Inherits CSP10D

    Private Sub CSP10ND_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' CSP10D's Load handler has run first and may have set its trackage title.
        LblHeaderName.Text = "CSP10ND กรอกทำ 2ND GRADE INVOICE และ TAX INVOICE"
        Me.Text = "CSP10ND กรอกทำ 2ND GRADE INVOICE และ TAX INVOICE"
    End Sub

    Private Sub CSP10ND_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' CSP10D's own handler has just turned one of its menu entries on. Each stays on only when no
        ' CSP10D screen of that kind is open, so those entries still open a single copy.
        MainMenu.mnuCSP10ND.Enabled = True
        MainMenu.mnuCSP10D.Enabled = Not MainMenu.MdiChildren.Any(Function(f) f.GetType() Is GetType(CSP10D) AndAlso Not CType(f, CSP10D).TRACKAGE_ONLY)
        MainMenu.mnuCSP10D2.Enabled = Not MainMenu.MdiChildren.Any(Function(f) f.GetType() Is GetType(CSP10D) AndAlso CType(f, CSP10D).TRACKAGE_ONLY)
    End Sub

End Class
