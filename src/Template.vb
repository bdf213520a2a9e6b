' Holds a SQL connection built from the account connection-string setting, has two empty setup
' routines, and allows skinning only at run time.
Imports System.Data.SqlClient
Imports Microsoft.Win32
Imports System.Windows.Forms

Public Class Template
 
    Dim sqlconn As New SqlConnection(Configuration.GetAccountSqlConnString)

    Private Sub InitControl()
       
    End Sub
    Private Sub ClearControl()
       

    End Sub
    Protected Overrides Function GetAllowSkin() As Boolean
        ' The designer shows the unskinned look.
        If DesignMode Then Return False
        Return True
    End Function
End Class
