' Lets the user pick a branch, year and month, then lists each customer's receivable amounts for
' that period in a grid, split by transaction category and by whether the source document is
' consigned. The Load event fills the branch lookup and defaults the period, then clears the
' screen. The list button checks the inputs, clears the screen and reloads the grid through one
' grouped SQL query. The save and cancel buttons are enabled only after a load returns rows, and
' editing a planned payment date in the grid copies it into the cash-flow date.
Imports System.Data.SqlClient

Partial Public Class CSP50
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub InitControl()
        Try
            Dim sqlda As New SqlDataAdapter
            ' The lookup shows BRANCH_CODE but returns ACC_BRANCH_CODE as its value, and LoadData
            ' later sends that value as @BRANCH_CODE to match CS_INVOICE_NEW.BRANCH_CODE.
            sqlda.SelectCommand = sqlconn.CreateCommand
            sqlda.SelectCommand.CommandText = "SELECT ACC_BRANCH_CODE, BRANCH_CODE, USE_FLAG FROM ALVINOR_BRANCH" + _
                                              " WHERE ACC_BRANCH_CODE < 10" + _
                                              " ORDER BY ACC_BRANCH_CODE"
            Dim dt_dpm As New DataTable
            sqlda.Fill(dt_dpm)
            Me.LueBRANCH_CODE.Properties.DataSource = dt_dpm
            Me.LueBRANCH_CODE.Properties.DisplayMember = "BRANCH_CODE"
            Me.LueBRANCH_CODE.Properties.ValueMember = "ACC_BRANCH_CODE"
        Catch ex As Exception
            ' On failure the message is shown and the lookup is left without data, but the year
            ' and month defaults below still run because they sit outside the Try.
            MsgBox(ex.Message)
        End Try

        Me.TbxYEAR.Text = Date.Now.Year.ToString
        ' The month is not zero-padded here, for example "3"; LoadData pads it when it builds its
        ' parameters.
        Me.TbxMONTH.Text = Date.Now.Month.ToString
    End Sub

    Private Sub ClearControl()
        ' Resets both the customer detail editors and the bound data, so nothing from the previous
        ' period stays on screen.
        Call ClearCustomerDetail()
        Me.DataSet1.Clear()
        Me.TbxUserID.Text = ""
        Me.TbxUpdateTime.Text = ""
        ' Save and Cancel stay disabled until LoadData finds at least one row.
        Me.BtnSave.Enabled = False
        Me.BtnCancel.Enabled = False
    End Sub

    Private Sub ClearCustomerDetail()
        Me.TbxCUST_CODE.Text = ""
        Me.TbxCUST_NAME.Text = ""
        Me.TbxCREDIT.Text = ""
        ' Amount editors are set to numeric 0 rather than empty text, so they show zero instead of
        ' a blank.
        Me.TbxOWN_MC_AMT.EditValue = 0
        Me.TbxOWN_FG_AMT.EditValue = 0
        Me.TbxOWN_DN_AMT.EditValue = 0
        Me.TbxOWN_CN_AMT.EditValue = 0
        Me.TbxOWN_GI_AMT.EditValue = 0
        Me.TbxTOTAL_OWN_AMT.EditValue = 0
        Me.TbxCON_MC_AMT.EditValue = 0
        Me.TbxCON_FG_AMT.EditValue = 0
        Me.TbxCON_DN_AMT.EditValue = 0
        Me.TbxCON_CN_AMT.EditValue = 0
        Me.TbxTOTAL_CON_AMT.EditValue = 0
        Me.TbxTOTAL_ALL_AMT.EditValue = 0
    End Sub

    Private Sub LoadData()
        Try
            ' Rolls the period forward one month for the default billing date. Month "12" gives
            ' "01" and the year plus one. Month "3" gives "04" and the same year. Val turns
            ' non-numeric text into 0, so the month becomes "01".
            Dim NextMonth As String = IIf(Me.TbxMONTH.Text = "12", "01", (Val(Me.TbxMONTH.Text) + 1).ToString("00"))
            Dim NextYear As String = IIf(Me.TbxMONTH.Text = "12", (Val(Me.TbxYEAR.Text) + 1).ToString, Me.TbxYEAR.Text)
            Dim sqlda As New SqlDataAdapter
            sqlda.SelectCommand = sqlconn.CreateCommand
            ' Subquery A returns one row per uncancelled transaction of type 1 to 4. Each amount
            ' column holds TRANS_AMT+VAT_AMT only for its own category and 0 otherwise, with a
            ' null CONSIGN_FLAG counting as OWN and a non-null one as CON. Type 2 always goes to
            ' OWN_GI. The outer query sums these per customer and adds the schedule and customer
            ' data. Style 103 formats dates as dd/mm/yyyy. With no schedule, the bill date is
            ' built from BILL_DAY plus the next month and year, and is empty when BILL_DAY is null
            ' or 0. The cash-flow amount and date fall back to the grand total and the planned
            ' payment date.
            sqlda.SelectCommand.CommandText = " SELECT  " & vbCrLf & _
                                              "    A.BRANCH_CODE, A.[YEAR], A.[MONTH], A.CUST_CODE, C.CUST_NAME, C.CREDIT  " & vbCrLf & _
                                              "    , SUM(A.OWN_MC_AMT) [OWN_MC_AMT]  " & vbCrLf & _
                                              "    , SUM(A.OWN_FG_AMT) [OWN_FG_AMT]  " & vbCrLf & _
                                              "    , SUM(A.OWN_DN_AMT) [OWN_DN_AMT]  " & vbCrLf & _
                                              "    , SUM(A.OWN_CN_AMT) [OWN_CN_AMT]  " & vbCrLf & _
                                              "    , SUM(A.OWN_GI_AMT) [OWN_GI_AMT]  " & vbCrLf & _
                                              "    , SUM(A.CON_MC_AMT) [CON_MC_AMT]  " & vbCrLf & _
                                              "    , SUM(A.CON_FG_AMT) [CON_FG_AMT]  " & vbCrLf & _
                                              "    , SUM(A.CON_DN_AMT) [CON_DN_AMT]  " & vbCrLf & _
                                              "    , SUM(A.CON_CN_AMT) [CON_CN_AMT]  " & vbCrLf & _
                                              "    , SUM(A.OWN_MC_AMT) + SUM(A.OWN_FG_AMT) + SUM(A.OWN_DN_AMT) + SUM(A.OWN_CN_AMT) + SUM(A.OWN_GI_AMT) [TOTAL_OWN_AMT]  " & vbCrLf & _
                                              "    , SUM(A.CON_MC_AMT) + SUM(A.CON_FG_AMT) + SUM(A.CON_DN_AMT) + SUM(A.CON_CN_AMT) [TOTAL_CON_AMT]  " & vbCrLf & _
                                              "    , SUM(A.OWN_MC_AMT) + SUM(A.OWN_FG_AMT) + SUM(A.OWN_DN_AMT) + SUM(A.OWN_CN_AMT) + SUM(A.OWN_GI_AMT)  " & vbCrLf & _
                                              "    + SUM(A.CON_MC_AMT) + SUM(A.CON_FG_AMT) + SUM(A.CON_DN_AMT) + SUM(A.CON_CN_AMT) [TOTAL_ALL_AMT]  " & vbCrLf & _
                                              "    , (CASE WHEN ARS.PLAN_BILL_DATE IS NULL THEN (CASE WHEN C.BILL_DAY IS NULL THEN ''  " & vbCrLf & _
                                              " " & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "   WHEN C.BILL_DAY = 0 THEN ''  " & vbCrLf & _
                                              " " & vbTab & vbTab & vbTab & vbTab & vbTab & vbTab & "   ELSE RIGHT('00'+CAST(C.BILL_DAY AS VARCHAR(2)),2) + '/' + @NEXT_MONTH + '/' + @NEXT_YEAR END)   " & vbCrLf & _
                                              "         ELSE CONVERT(VARCHAR(10), ARS.PLAN_BILL_DATE, 103) END) PLAN_BILL_DATE  " & vbCrLf & _
                                              "    , CONVERT(VARCHAR(10), ARS.PLAN_PAYMENT_DATE, 103) PLAN_PAYMENT_DATE, C.BANK_NAME  " & vbCrLf & _
                                              "    , ARS.[USER_ID], ARS.UPDATE_DATE  " & vbCrLf & _
                                              "    , CASE WHEN ARS.CASH_FLOW_AMT IS NULL THEN  " & vbCrLf & _
                                              " " & vbTab & vbTab & "SUM(A.OWN_MC_AMT) + SUM(A.OWN_FG_AMT) + SUM(A.OWN_DN_AMT) + SUM(A.OWN_CN_AMT) + SUM(A.OWN_GI_AMT)  " & vbCrLf & _
                                              " " & vbTab & "    " & vbTab & "+ SUM(A.CON_MC_AMT) + SUM(A.CON_FG_AMT) + SUM(A.CON_DN_AMT) + SUM(A.CON_CN_AMT) " & vbCrLf & _
                                              "      ELSE " & vbTab & "ISNULL(ARS.CASH_FLOW_AMT,0) END CASH_FLOW_AMT " & vbCrLf & _
                                              "    , CASE WHEN ARS.CASH_FLOW_DATE IS NULL THEN CONVERT(VARCHAR(10), ARS.PLAN_PAYMENT_DATE, 103) " & vbCrLf & _
                                              "      ELSE CONVERT(VARCHAR(10), ARS.CASH_FLOW_DATE,103) END CASH_FLOW_DATE " & vbCrLf & _
                                              " FROM  " & vbCrLf & _
                                              "  (  " & vbCrLf & _
                                              "    SELECT IW.BRANCH_CODE, IW.[YEAR], IW.[MONTH], IW.CUST_CODE, IW.TRANS_TYPE, IW.TRANS_NO  " & vbCrLf & _
                                              "    , ISNULL((SELECT IW.TRANS_AMT+IW.VAT_AMT FROM CS_INVOICE I WHERE I.INV_NO=IW.TRANS_NO AND I.CONSIGN_FLAG IS NULL AND IW.TRANS_TYPE='1' AND I.DO_TYPE='2'),0) [OWN_MC_AMT]  " & vbCrLf & _
                                              "    , ISNULL((SELECT IW.TRANS_AMT+IW.VAT_AMT FROM CS_INVOICE I WHERE I.INV_NO=IW.TRANS_NO AND I.CONSIGN_FLAG IS NULL AND IW.TRANS_TYPE='1' AND (I.DO_TYPE='1' OR I.DO_TYPE='4')),0) [OWN_FG_AMT]  " & vbCrLf & _
                                              "    , ISNULL((SELECT IW.TRANS_AMT+IW.VAT_AMT FROM CS_DN_CN DC WHERE DC.DC_NO=IW.TRANS_NO AND DC.CONSIGN_FLAG IS NULL AND IW.TRANS_TYPE='3'),0) [OWN_DN_AMT]  " & vbCrLf & _
                                              "    , ISNULL((SELECT IW.TRANS_AMT+IW.VAT_AMT FROM CS_DN_CN DC WHERE DC.DC_NO=IW.TRANS_NO AND DC.CONSIGN_FLAG IS NULL AND IW.TRANS_TYPE='4'),0) [OWN_CN_AMT]  " & vbCrLf & _
                                              "    , ISNULL((CASE WHEN IW.TRANS_TYPE='2' THEN IW.TRANS_AMT+IW.VAT_AMT ELSE 0 END),0) [OWN_GI_AMT]  " & vbCrLf & _
                                              "    , ISNULL((SELECT IW.TRANS_AMT+IW.VAT_AMT FROM CS_INVOICE I WHERE I.INV_NO=IW.TRANS_NO AND I.CONSIGN_FLAG IS NOT NULL AND IW.TRANS_TYPE='1' AND I.DO_TYPE='2'),0) [CON_MC_AMT]  " & vbCrLf & _
                                              "    , ISNULL((SELECT IW.TRANS_AMT+IW.VAT_AMT FROM CS_INVOICE I WHERE I.INV_NO=IW.TRANS_NO AND I.CONSIGN_FLAG IS NOT NULL AND IW.TRANS_TYPE='1' AND (I.DO_TYPE='1' OR I.DO_TYPE='4')),0) [CON_FG_AMT]  " & vbCrLf & _
                                              "    , ISNULL((SELECT IW.TRANS_AMT+IW.VAT_AMT FROM CS_DN_CN DC WHERE DC.DC_NO=IW.TRANS_NO AND DC.CONSIGN_FLAG IS NOT NULL AND IW.TRANS_TYPE='3'),0) [CON_DN_AMT]  " & vbCrLf & _
                                              "    , ISNULL((SELECT IW.TRANS_AMT+IW.VAT_AMT FROM CS_DN_CN DC WHERE DC.DC_NO=IW.TRANS_NO AND DC.CONSIGN_FLAG IS NOT NULL AND IW.TRANS_TYPE='4'),0) [CON_CN_AMT]  " & vbCrLf & _
                                              "    FROM CS_INVOICE_NEW IW  " & vbCrLf & _
                                              "    WHERE IW.CANCEL_FLAG IS NULL  " & vbCrLf & _
                                              "    AND IW.TRANS_TYPE IN ('1','2','3','4')  " & vbCrLf & _
                                              "    AND IW.BRANCH_CODE = @BRANCH_CODE  " & vbCrLf & _
                                              "    AND IW.[YEAR] = @YEAR  " & vbCrLf & _
                                              "    AND IW.[MONTH] = @MONTH  " & vbCrLf & _
                                              " ) A  " & vbCrLf & _
                                              " LEFT JOIN CS_AR_SCHEDULE ARS ON A.BRANCH_CODE = ARS.BRANCH_CODE AND A.[YEAR] = ARS.[YEAR] AND A.[MONTH] = ARS.[MONTH] AND A.[CUST_CODE] = ARS.CUST_CODE " & vbCrLf & _
                                              " LEFT JOIN CS_CUSTOMER C ON  A.CUST_CODE = C.CUST_CODE " & vbCrLf & _
                                              " GROUP BY A.BRANCH_CODE, A.[YEAR], A.[MONTH], A.CUST_CODE, C.CUST_NAME, C.CREDIT, C.BILL_DAY, ARS.PLAN_BILL_DATE, ARS.PLAN_PAYMENT_DATE, C.BANK_NAME, ARS.[USER_ID], ARS.UPDATE_DATE, ARS.CASH_FLOW_AMT, ARS.CASH_FLOW_DATE  " & vbCrLf & _
                                              " ORDER BY A.BRANCH_CODE, A.[YEAR], A.[MONTH], A.CUST_CODE  "
            ' NextYear is not padded. NextMonth is always two digits, so the built bill date reads
            ' like "05/04/" followed by the year.
            sqlda.SelectCommand.Parameters.AddWithValue("@NEXT_YEAR", NextYear)
            sqlda.SelectCommand.Parameters.AddWithValue("@NEXT_MONTH", NextMonth)
            sqlda.SelectCommand.Parameters.AddWithValue("@YEAR", Me.TbxYEAR.Text.Trim)
            ' Padded to two digits so that a month typed as "3" matches a stored "03". The year is
            ' only trimmed, not reformatted.
            sqlda.SelectCommand.Parameters.AddWithValue("@MONTH", Val(Me.TbxMONTH.Text).ToString("00"))
            ' Reads the ACC_BRANCH_CODE column of the row selected in the lookup. BtnList_Click
            ' has already checked that a selection exists.
            sqlda.SelectCommand.Parameters.AddWithValue("@BRANCH_CODE", Me.LueBRANCH_CODE.GetColumnValue("ACC_BRANCH_CODE"))

            ' Clearing before Fill stops rows from an earlier load from piling up in the table.
            Me.DataTable1.Clear()
            sqlda.Fill(Me.DataTable1)

            ' The user ID and update time shown come from the first row only, which is the lowest
            ' CUST_CODE under the ORDER BY. They are blank when that customer has no schedule row.
            If Me.DataTable1.Rows.Count > 0 Then
                Me.TbxUserID.Text = Me.DataTable1.Rows(0)("USER_ID").ToString
                Me.TbxUpdateTime.Text = Me.DataTable1.Rows(0)("UPDATE_DATE").ToString
                Me.BtnSave.Enabled = True
                Me.BtnCancel.Enabled = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
        End Try
    End Sub

    Protected Overrides Function GetAllowSkin() As Boolean
        ' Skinning is turned off only while the form is open in the designer.
        If Me.DesignMode Then Return False
        Return True
    End Function

    Private Sub CSP50_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed 'ฟอร์มถูกปิด
        ' Turns the MainMenu item mnuCSP50 back on when this form closes.
        MainMenu.mnuCSP50.Enabled = True
    End Sub

    Private Sub CSP50_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' InitControl must run first so the lookup and the period defaults exist. ClearControl
        ' does not touch the year or month, so the defaults survive.
        Call InitControl()
        Call ClearControl()
    End Sub

    Private Sub BtnList_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnList.Click
        ' Checks the branch, then the year, then the month. Only the first missing value is
        ' reported and focused, and nothing is cleared or loaded until all three are present.
        If Me.LueBRANCH_CODE.EditValue Is Nothing Then
            MsgBox("กรุณาเลือกสาขาก่อน")
            Me.LueBRANCH_CODE.Focus()
            Exit Sub
        ElseIf Me.TbxYEAR.Text.Trim = "" Then
            MsgBox("กรุณาระบุปีก่อน")
            Me.TbxYEAR.Focus()
            Exit Sub
        ElseIf Me.TbxMONTH.Text.Trim = "" Then
            MsgBox("กรุณาระบุเดือนก่อน")
            Me.TbxMONTH.Focus()
            Exit Sub
        End If
        ' Clearing first disables Save and Cancel, so they come back on only if this load returns
        ' rows.
        Call ClearControl()
        Call LoadData()
    End Sub

    Private Sub GridView1_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        ' The copy is only made when the edited cell is in PLAN_PAYMENT_DATE. Edits to other
        ' columns, including CASH_FLOW_DATE itself, leave the other cells alone.
        If e.Column Is GridView1.Columns("PLAN_PAYMENT_DATE") Then
            ' Writes the new value as text into CASH_FLOW_DATE of the focused row. This matches
            ' the query, where both columns are dd/mm/yyyy strings.
            Me.GridView1.SetFocusedRowCellValue(Me.GridView1.Columns("CASH_FLOW_DATE"), e.Value.ToString)
        End If
    End Sub

End Class
