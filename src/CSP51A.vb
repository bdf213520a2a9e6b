Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' CSP51A: prints a receipt on the general receipt form. Choosing, viewing and printing are CSP51's.
''' </summary>
Public Class CSP51A
    Inherits CSP51

    Public Sub New()
        MyBase.New()
        LblHeaderName.Text = "CSP51A โปรแกรมพิมพ์ใบเสร็จทั่วไป"
        Me.Text = "CSP51A โปรแกรมพิมพ์ใบเสร็จทั่วไป"
    End Sub

    Protected Overrides Function NewReport() As ReportDocument
        Return New CSP51A_FORM
    End Function

    Protected Overrides Sub EnableMenuItem()
        MainMenu.mnuCSP51A.Enabled = True
    End Sub

End Class
