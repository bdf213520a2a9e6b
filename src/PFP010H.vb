' Shows one invoice read-only. On load it fills the customer lookup and blanks every field.
' Whenever the invoice number field is left or signals a key change, the form clears all fields
' and then reloads that invoice's stored values from CSH_Invoice. Every query runs through the one
' connection held by the form.
Imports System.Data.SqlClient
Public Class PFP010H
    ''' <summary>
    ''' The one connection shared by InitControl and LoadData. LoadData opens it explicitly and
    ''' closes it in Finally. Fill in InitControl opens and closes it itself while it is closed.
    ''' </summary>
    Dim sqlconn As New SqlConnection(GetAccountSqlConnString)
    Private Sub InitControl()
        TbxINV_NO.InitControl(sqlconn, "INV_NO", "CSH_Invoice")
        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            ' Only customers with a null CANCEL_FLAG are offered in the lookup, sorted by code.
            da.SelectCommand.CommandText = "SELECT CUST_CODE, CUST_NAME FROM CS_CUSTOMER WHERE CANCEL_FLAG IS NULL ORDER BY CUST_CODE"
            Dim dt As New DataTable
            da.Fill(dt)
            LueCUST_CODE.Properties.DataSource = dt
            LueCUST_CODE.Properties.DisplayMember = "CUST_CODE"
            LueCUST_CODE.Properties.ValueMember = "CUST_CODE"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Resets every field except the invoice number, so a search that finds nothing leaves the form
    ''' blank rather than showing the previous invoice.
    ''' </summary>
    Private Sub ClearControl()
        ChkCONSIGN_FLAG.Checked = False
        ChkSERVICE_FLAG.Checked = False
        TbxINV_DATE.Text = ""
        LueCUST_CODE.EditValue = Nothing
        TbxINV_TYPE.Text = ""
        TbxCONTRACT_NO.Text = ""
        TbxORDER_NO.Text = ""
        TbxCREDIT.Text = ""
        TbxDUE_DATE.Text = ""
        RdoDO_TYPE.EditValue = Nothing
        TbxCUST_NAME.Text = ""
        TbxADDRESS1.Text = ""
        TbxADDRESS2.Text = ""
        TbxSALEMAN.Text = ""
        RdoPRC_TYPE.EditValue = Nothing
        TbxDO_AMT.Text = ""
        TbxINV_AMT.Text = ""
        TbxINV_YEAR.Text = ""
        TbxINV_MONTH.Text = ""
        TbxBOI.Text = ""
        TbxVENDOR_CODE.Text = ""
        TbxT_QTY.Text = ""
        TbxM_CODE.Text = ""
        TbxT_WT.Text = ""
        TbxVAT.Text = ""
        ChkCANCEL_FLAG.Checked = False
        TbxUserID.Text = ""
        TbxUpdateTime.Text = ""
    End Sub
    Private Sub LoadData()
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            ' Date style 103 turns the two dates into dd/mm/yyyy text; for example, 5 March 2024
            ' becomes 05/03/2024.
            cmd.CommandText = " SELECT INV_NO, CONSIGN_FLAG, SERVICE_FLAG, convert(varchar(10),inv_date,103) inv_date, CUST_CODE,   " & _
                              "	INV_TYPE, CONTRACT_NO, ORDER_NO, CREDIT, convert(varchar(10),due_date,103) due_date,  " & _
                              "	DO_TYPE, CUST_CODE, CUST_NAME, ADDRESS1, ADDRESS2, SALEMAN, PRC_TYPE,   " & _
                              "	DO_AMT, INV_AMT, INV_YEAR, INV_MONTH, BOI, VENDOR_CODE, T_QTY, M_CODE, T_WT, VAT, CANCEL_FLAG  " & _
                              "FROM CSH_Invoice  " & _
                              "WHERE INV_NO = @INV_NO "
            ' The invoice number is trimmed, so " A001 " matches INV_NO 'A001'.
            cmd.Parameters.AddWithValue("@INV_NO", TbxINV_NO.Text.Trim)
            Dim dr As SqlDataReader = cmd.ExecuteReader
            ' When no row matches, nothing is written, and the fields stay as the caller's
            ' ClearControl left them.
            If dr.Read Then
                ' The flag columns hold "*" for set; any other value, including null, leaves the
                ' box unchecked.
                ChkCONSIGN_FLAG.Checked = IIf(dr("CONSIGN_FLAG").ToString = "*", True, False)
                ChkSERVICE_FLAG.Checked = IIf(dr("SERVICE_FLAG").ToString = "*", True, False)
                TbxINV_DATE.Text = dr("INV_DATE").ToString
                TbxINV_TYPE.Text = dr("INV_TYPE").ToString
                TbxCONTRACT_NO.Text = dr("CONTRACT_NO").ToString
                TbxORDER_NO.Text = dr("ORDER_NO").ToString
                TbxCREDIT.Text = dr("CREDIT").ToString
                TbxDUE_DATE.Text = dr("DUE_DATE").ToString
                RdoDO_TYPE.EditValue = dr("DO_TYPE").ToString
                ' Setting the code raises EditValueChanged, which writes the lookup's name or
                ' blank into TbxCUST_NAME. The next line must stay after this one so the invoice's
                ' stored name wins.
                LueCUST_CODE.EditValue = dr("CUST_CODE")
                TbxCUST_NAME.Text = dr("CUST_NAME").ToString
                TbxADDRESS1.Text = dr("ADDRESS1").ToString
                TbxADDRESS2.Text = dr("ADDRESS2").ToString
                TbxSALEMAN.Text = dr("SALEMAN").ToString
                RdoPRC_TYPE.EditValue = dr("PRC_TYPE")
                TbxDO_AMT.Text = dr("DO_AMT").ToString
                TbxINV_AMT.Text = dr("INV_AMT").ToString
                TbxINV_YEAR.Text = dr("INV_YEAR").ToString
                TbxINV_MONTH.Text = dr("INV_MONTH").ToString
                TbxBOI.Text = dr("BOI").ToString
                TbxVENDOR_CODE.Text = dr("VENDOR_CODE").ToString
                TbxT_QTY.Text = dr("T_QTY").ToString
                TbxM_CODE.Text = dr("M_CODE").ToString
                TbxT_WT.Text = dr("T_WT").ToString
                TbxVAT.Text = dr("VAT").ToString
                ChkCANCEL_FLAG.Checked = IIf(dr("CANCEL_FLAG").ToString = "*", True, False)
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs on success and on error, so the next LoadData can open the connection again.
            sqlconn.Close()
        End Try

    End Sub
    Protected Overrides Function GetAllowSkin() As Boolean
        ' Skinning is turned off only while the form is in the designer.
        If Me.DesignMode Then Return False
        Return True
    End Function
    Private Sub PFP010H_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Enables the main menu entry for this form again when the form closes.
        My.Forms.MainMenu.mnuPFP010H.Enabled = True
    End Sub
    Private Sub PFP010H_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The lookup needs its data source before ClearControl resets its value.
        InitControl()
        ClearControl()
    End Sub
    Private Sub TbxINV_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxINV_NO.Leave
        ' Clears first, so an empty or unknown invoice number leaves no stale values on screen.
        ClearControl()
        If Not TbxINV_NO.Text.Trim = "" Then
            LoadData()
        End If
    End Sub
    Private Sub TbxINV_NO_KeyChange(ByVal key As String) Handles TbxINV_NO.KeyChange
        ClearControl()
        If Not TbxINV_NO.Text.Trim = "" Then
            LoadData()
        End If
    End Sub
    Private Sub LueCUST_CODE_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LueCUST_CODE.EditValueChanged
        ' Blanks the name when there is no selected code or when the lookup row gives no name.
        If LueCUST_CODE.EditValue IsNot Nothing AndAlso LueCUST_CODE.GetColumnValue("CUST_NAME") IsNot Nothing Then
            TbxCUST_NAME.Text = LueCUST_CODE.GetColumnValue("CUST_NAME").ToString
        Else
            TbxCUST_NAME.Text = ""
        End If
    End Sub
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        ' ClearControl leaves the invoice number alone, so it is blanked here before focus returns
        ' to it.
        TbxINV_NO.Text = ""
        TbxINV_NO.Focus()
    End Sub
End Class
