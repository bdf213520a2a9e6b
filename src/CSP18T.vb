''' <summary>
''' CSP18T: general invoice for truck fees. CSP18's screen and procedures, with a D/O on every line
''' (kept in CS_GEN_INVOICE_DO, where DELINV4 looks when it cancels a general invoice).
''' </summary>
Public Class CSP18T
    Inherits CSP18

    Public Sub New()
        MyBase.New()
        TRUCK_FEE = True
        LblHeaderName.Text = "CSP18T กรอกทำ INVOICE ทั่วไป (ค่ารถบรรทุก)"
        Me.Text = "CSP18T กรอกทำ INVOICE ทั่วไป (ค่ารถบรรทุก)"
    End Sub

    Protected Overrides Sub EnableMenuItem()
        MainMenu.mnuCSP18T.Enabled = True
    End Sub

End Class
