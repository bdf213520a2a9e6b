Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine

''' <summary>
''' CSP51: prints a receipt. The receipt is chosen by its number (CS_RECEIVE.RCV_NO, written by CSP36)
''' and its form is shown and printed through ReportViewerMini, as CSP10G_MST prints its invoice.
''' </summary>
Public Class CSP51
    Dim sqlconn As New SqlConnection(GetAccountSqlConnString())

    ''' <summary>
    ''' The receipt form this screen prints. CSP51A prints the general receipt form instead.
    ''' </summary>
    Protected Overridable Function NewReport() As ReportDocument
        Return New CSP51_FORM
    End Function

    ''' <summary>
    ''' The menu entry that opened this screen, turned back on when it closes.
    ''' </summary>
    Protected Overridable Sub EnableMenuItem()
        MainMenu.mnuCSP51.Enabled = True
    End Sub

    Private Sub ClearControl()
        TbxRCV_DATE.Text = ""
        TbxBILL_NO.Text = ""
        TbxCUST_CODE.Text = ""
        TbxCUST_NAME.Text = ""
        TbxCHEQUE_AMT.Text = ""
        ReportViewerMini1.ClearReport()
        ReportViewerMini1.Refresh()
    End Sub

    ''' <summary>
    ''' Shows the receipt's header. Returns False when no receipt has the typed number.
    ''' </summary>
    Private Function LoadReceipt() As Boolean
        Dim Found As Boolean = False
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            cmd.CommandText = " SELECT R.RCV_NO, CONVERT(VARCHAR(10), R.RCV_DATE, 103) RCV_DATE, R.BILL_NO, R.CUST_CODE " & _
                              " , C.CUST_NAME, R.CHEQUE_AMT " & _
                              " FROM CS_RECEIVE R LEFT JOIN CS_CUSTOMER C ON R.CUST_CODE = C.CUST_CODE " & _
                              " WHERE R.RCV_NO = @RCV_NO "
            cmd.Parameters.AddWithValue("@RCV_NO", TbxRCV_NO.Text.Trim)
            Dim dr As SqlDataReader = cmd.ExecuteReader
            If dr.Read Then
                Found = True
                TbxRCV_NO.Text = dr("RCV_NO").ToString
                TbxRCV_DATE.Text = dr("RCV_DATE").ToString
                TbxBILL_NO.Text = dr("BILL_NO").ToString
                TbxCUST_CODE.Text = dr("CUST_CODE").ToString
                TbxCUST_NAME.Text = dr("CUST_NAME").ToString
                TbxCHEQUE_AMT.EditValue = dr("CHEQUE_AMT")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        Return Found
    End Function

    ''' <summary>
    ''' Loads the receipt's form into the viewer, and prints it when asked. Returns False when
    ''' nothing was shown.
    ''' </summary>
    Private Function ViewReport() As Boolean
        ' The form is selected only by receipt number, so a number is required.
        If TbxRCV_NO.Text.Trim = "" Then
            MsgBox("กรุณากรอก Receive No. ก่อน")
            TbxRCV_NO.Focus()
            Return False
        End If
        ClearControl()
        If Not LoadReceipt() Then
            MsgBox("ไม่พบ Receive No. นี้")
            TbxRCV_NO.Focus()
            Return False
        End If
        Try
            Me.Cursor = Cursors.WaitCursor
            ReportViewerMini1.InitReport(NewReport())
            ReportViewerMini1.AddParameterWithValue("RcvNo", TbxRCV_NO.Text.Trim)
            ReportViewerMini1.ViewReport()
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Function

    Protected Overrides Function GetAllowSkin() As Boolean
        If Me.DesignMode Then Return False
        Return True
    End Function

    Private Sub CSP51_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        EnableMenuItem()
    End Sub

    Private Sub CSP51_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TbxRCV_NO.InitControl(sqlconn, "RCV_NO", "CS_RECEIVE")
        ClearControl()
    End Sub

    Private Sub TbxRCV_NO_KeyChange(ByVal key As String) Handles TbxRCV_NO.KeyChange
        ' Any change of number clears what belonged to the previous receipt.
        ClearControl()
        If TbxRCV_NO.Text.Trim <> "" Then LoadReceipt()
    End Sub

    Private Sub TbxRCV_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxRCV_NO.Leave
        ClearControl()
        If TbxRCV_NO.Text.Trim <> "" Then LoadReceipt()
    End Sub

    Private Sub BtnViewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewReport.Click
        ViewReport()
    End Sub

    Private Sub BtnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrint.Click
        ' Printing prints the same page the viewer shows.
        If ViewReport() Then ReportViewerMini1.PrintReport()
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxRCV_NO.Text = ""
        TbxRCV_NO.Focus()
    End Sub

End Class
