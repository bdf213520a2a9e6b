' Lets the user pick a customer whose CANCEL_FLAG is null from a lookup filled from CS_CUSTOMER,
' shows that customer's name, and renders two reports for that customer into two mini viewers.
' Load fills the lookup, and the lookup's change event copies the name into the text box. The view
' button clears and rebuilds both viewers, each getting the chosen code as its CUST_CODE
' parameter. The clear button only empties the viewers. Closing the form turns its MainMenu entry
' back on.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors

Public Class CSP18S
#Region "Declare"
    ''' <summary>
    ''' The form holds one connection for its lifetime; Fill opens and closes it itself when it is
    ''' closed.
    ''' </summary>
    Dim sqlconn As New SqlConnection(GetAccountSqlConnString())
#End Region



#Region "Init control"
    Private Sub InitControl()
        Try
            Dim adp As New SqlDataAdapter()
            adp.SelectCommand = sqlconn.CreateCommand
            adp.SelectCommand.CommandText = "SELECT CUST_CODE, CUST_NAME " & _
                                            "FROM CS_CUSTOMER " & _
                                            "WHERE CANCEL_FLAG IS NULL " & _
                                            "ORDER BY CUST_CODE"
            Dim tbl As New DataTable
            adp.Fill(tbl)
            LueCUST_CODE.Properties.DataSource = tbl
            ' Display and value are both the code, so EditValue is the customer code used later as
            ' the report parameter; CUST_NAME stays in the source only for GetColumnValue.
            LueCUST_CODE.Properties.DisplayMember = "CUST_CODE"
            LueCUST_CODE.Properties.ValueMember = "CUST_CODE"
        Catch ex As Exception
            ' On failure the lookup has no data source, but the form still opens.
            MsgBox(ex.Message)
        End Try
    End Sub
#End Region

#Region "Clear control"
    Private Sub ClearControl()
        ReportViewerMini1.ClearReport()
        ReportViewerMini1.Refresh()
        ReportViewerMini2.ClearReport()
        ReportViewerMini2.Refresh()
    End Sub
#End Region

    Protected Overrides Function GetAllowSkin() As Boolean
        If Me.DesignMode Then
            Return False
        Else
            Return True
        End If
    End Function

#Region "Form event"

    Private Sub CSP18S_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.mnuCSP18S.Enabled = True
    End Sub

    Private Sub CSP18S_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitControl()
    End Sub
#End Region

#Region "Control event"

    Private Sub LueCUST_CODE_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LueCUST_CODE.EditValueChanged
        ' Clearing the lookup sets EditValue to Nothing, and the name box is emptied instead of
        ' reading a column from no row.
        If Not LueCUST_CODE.EditValue Is Nothing Then
            TbxCUST_NAME.Text = LueCUST_CODE.GetColumnValue("CUST_NAME").ToString
        Else
            TbxCUST_NAME.Text = ""
        End If
    End Sub

#End Region

#Region "Button event"
    Private Sub BtnViewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewReport.Click
        ' Without a customer, neither report is built.
        If LueCUST_CODE.EditValue Is Nothing Then
            MsgBox("กรุณากรอก Customer ก่อน")
            Exit Sub
        End If

        Try
            ' Clearing first means a failed load leaves empty viewers rather than the previous
            ' customer's reports.
            ReportViewerMini1.ClearReport()
            ReportViewerMini1.Refresh()
            ReportViewerMini2.ClearReport()
            ReportViewerMini2.Refresh()
            Me.Cursor = Cursors.WaitCursor
            ReportViewerMini1.CrystalReportViewer1.DisplayToolbar = False
            ReportViewerMini1.InitReport(New CSP10D_2L_SR_FORM)
            ReportViewerMini1.AddParameterWithValue("CUST_CODE", LueCUST_CODE.EditValue)
            ReportViewerMini1.ViewReport()

            ReportViewerMini2.CrystalReportViewer1.DisplayToolbar = False
            ReportViewerMini2.InitReport(New CSR090)
            ReportViewerMini2.AddParameterWithValue("CUST_CODE", LueCUST_CODE.EditValue)
            ReportViewerMini2.ViewReport()

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
        End Try
        ' This runs after both success and error, and it ends with the first tab selected.
        XtraTabControl1.SelectedTabPage = XtraTabPage2
        XtraTabControl1.SelectedTabPage = XtraTabPage1
    End Sub


    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ' Only the viewers are emptied; the chosen customer and name box stay as they are.
        ClearControl()
    End Sub
#End Region


End Class
