' Provides a lookup screen for a single invoice line stored in CS_INVOICE_ITEM. Load fills the
' customer lookup and blanks the form. Leaving or changing the invoice number fills the item combo
' through GenItem. Choosing an item runs LoadData, which copies that row into the controls and
' enables Save. GenItem and LoadData both open and close the shared sqlconn, and the combo's Tag
' marker keeps LoadData from running while GenItem still holds the connection open.
Imports System.Data.SqlClient
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.CrystalReports.Engine
Partial Public Class PFP011
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub InitControl()
        TbxINV_NO.InitControlDistinct(sqlconn, "INV_NO", "CS_INVOICE_ITEM")
        Try
            Dim Adap As New SqlClient.SqlDataAdapter
            Adap.SelectCommand = sqlconn.CreateCommand
            ' Only customers whose CANCEL_FLAG is NULL are offered. The query runs through the
            ' adapter, so this code never opens sqlconn itself.
            Adap.SelectCommand.CommandText = "SELECT CUST_CODE, CUST_NAME FROM CS_CUSTOMER WHERE CANCEL_FLAG IS NULL ORDER BY CUST_CODE"
            Dim DT As New DataTable
            Adap.Fill(DT)
            LueCUST_CODE.Properties.DataSource = DT
            ' Display and value are both CUST_CODE, and the CUST_NAME column stays in the table so
            ' LueCUST_CODE_EditValueChanged can read it with GetColumnValue.
            LueCUST_CODE.Properties.DisplayMember = "CUST_CODE"
            LueCUST_CODE.Properties.ValueMember = "CUST_CODE"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ClearControl()
        ChkCONSIGN_FLAG.Checked = False
        ChkNEW_FLAG.Checked = False
        ChkSERVICE_FLAG.Checked = False
        ChkCHGSPEC_FLAG.Checked = False
        ChkCANCEL_FLAG.Checked = False
        TbxINV_TYPE.Text = ""
        RdoDO_TYPE.EditValue = Nothing
        RdoPRC_TYPE.EditValue = Nothing
        TbxINV_DATE.Text = ""
        ' Setting the lookup to Nothing lets its EditValueChanged handler blank TbxCUST_NAME when
        ' the value actually changes, which is why that box is not cleared here.
        LueCUST_CODE.EditValue = Nothing
        TbxCREDIT.Text = ""
        TbxDUE_DATE.Text = ""
        TbxSALEMAN.Text = ""
        TbxPART_CODE.Text = ""
        TbxMAT_NO.Text = ""
        TbxMAT_CODE.Text = ""
        TbxMAT_ABV.Text = ""
        TbxPACK_NO.Text = ""
        TbxSIZE.Text = ""
        TbxMC_LINE.Text = ""
        TbxMC_CODE.Text = ""
        TbxDO_QTY.Text = ""
        TbxDO_WT.Text = ""
        TbxINV_QTY.Text = ""
        TbxINV_WT.Text = ""
        TbxPRICE.Text = ""
        TbxDO_AMT.Text = ""
        TbxINV_AMT.Text = ""
        TbxINV_YEAR.Text = ""
        TbxINV_MONTH.Text = ""
        TbxOLD_QTY.Text = ""
        TbxOLD_WT.Text = ""
        TbxNPRICE.Text = ""
        ChkP_FLAG.Checked = False
        TbxUserID.Text = ""
        TbxUpdateTime.Text = ""
        ' Save stays disabled until LoadData finds a row.
        BtnSave.Enabled = False
    End Sub

    Private Sub GenItem(ByVal InvNo As String)
        Try
            ' While Tag holds "LOADING", CboITEM_SelectedIndexChanged skips LoadData. LoadData
            ' calls sqlconn.Open, and that call would throw while this method still has the
            ' connection open.
            CboITEM.Tag = "LOADING"
            sqlconn.Open()
            Dim sqlcomm As SqlClient.SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandText = _
            " SELECT ITEM FROM CS_INVOICE_ITEM" & _
            " WHERE INV_NO = @INV_NO" & _
            " ORDER BY ITEM"
            sqlcomm.Parameters.AddWithValue("@INV_NO", InvNo)

            Dim RD As SqlClient.SqlDataReader = sqlcomm.ExecuteReader
            Do While RD.Read
                ' Items are appended, so callers clear the list first or the previous invoice's
                ' items would remain.
                CboITEM.Properties.Items.Add(RD.Item("ITEM").ToString)
            Loop
            ' If the invoice has no items, the user sees a message and focus goes back to the
            ' invoice box.
            If CboITEM.Properties.Items.Count = 0 Then
                MsgBox("ไม่พบหมายเลข  Invoice No. นี้")
                TbxINV_NO.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
            ' Reset in Finally so a failed query cannot leave the combo stuck in the loading
            ' state.
            CboITEM.Tag = Nothing
        End Try
    End Sub

    Private Sub LoadData()
        Try
            sqlconn.Open()
            Dim sqlcomm As SqlClient.SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandText = _
            " SELECT INV_NO, ITEM, CONSIGN_FLAG, NEW_FLAG, SERVICE_FLAG, CHGSPEC_FLAG, P_FLAG, CANCEL_FLAG, INV_TYPE, DO_TYPE, PRC_TYPE, " & _
            "  " & vbTab & "convert(varchar(10),INV_DATE,103) INV_DATE, CUST_CODE, CREDIT, SALEMAN, convert(varchar(10),DUE_DATE,103) DUE_DATE, " & _
            " " & vbTab & "PART_CODE, MAT_NO, MAT_CODE, MAT_ABV, PACK_NO, [SIZE], MC_CODE, MC_LINE, DO_QTY, DO_WT, INV_QTY, INV_WT, PRICE, " & _
            " " & vbTab & "DO_AMT, INV_AMT, INV_YEAR, INV_MONTH, OLD_QTY, OLD_WT, NPRICE, [USER_ID], UPDATE_DATE " & _
            " FROM CS_INVOICE_ITEM " & _
            " WHERE INV_NO = @INV_NO AND ITEM = @ITEM "
            ' The key comes from the trimmed invoice text and the trimmed combo text, not from the
            ' argument GenItem received.
            sqlcomm.Parameters.AddWithValue("@INV_NO", TbxINV_NO.Text.Trim)
            sqlcomm.Parameters.AddWithValue("@ITEM", CboITEM.Text.Trim)

            Dim RD As SqlClient.SqlDataReader = sqlcomm.ExecuteReader
            ' If no row matches, the controls keep whatever they held before and Save is not
            ' enabled.
            If RD.Read Then
                ' A flag column counts as set only when it holds "*". NULL or any other value
                ' leaves the box unchecked.
                ChkCONSIGN_FLAG.Checked = IIf(RD.Item("CONSIGN_FLAG").ToString = "*", True, False)
                ChkNEW_FLAG.Checked = IIf(RD.Item("NEW_FLAG").ToString = "*", True, False)
                ChkSERVICE_FLAG.Checked = IIf(RD.Item("SERVICE_FLAG").ToString = "*", True, False)
                ChkCHGSPEC_FLAG.Checked = IIf(RD.Item("CHGSPEC_FLAG").ToString = "*", True, False)
                ChkCANCEL_FLAG.Checked = IIf(RD.Item("CANCEL_FLAG").ToString = "*", True, False)
                TbxINV_TYPE.Text = RD.Item("INV_TYPE").ToString
                RdoDO_TYPE.EditValue = RD.Item("DO_TYPE")
                RdoPRC_TYPE.EditValue = RD.Item("PRC_TYPE")
                TbxINV_DATE.Text = RD.Item("INV_DATE").ToString
                LueCUST_CODE.EditValue = RD.Item("CUST_CODE")
                TbxCREDIT.EditValue = RD.Item("CREDIT")
                TbxDUE_DATE.Text = RD.Item("DUE_DATE").ToString
                TbxSALEMAN.Text = RD.Item("SALEMAN").ToString
                TbxPART_CODE.Text = RD.Item("PART_CODE").ToString
                TbxMAT_NO.Text = RD.Item("MAT_NO").ToString
                TbxMAT_CODE.Text = RD.Item("MAT_CODE").ToString
                TbxMAT_ABV.Text = RD.Item("MAT_ABV").ToString
                TbxPACK_NO.Text = RD.Item("PACK_NO").ToString
                TbxSIZE.Text = RD.Item("SIZE").ToString
                TbxMC_LINE.Text = RD.Item("MC_LINE").ToString
                TbxMC_CODE.Text = RD.Item("MC_CODE").ToString
                ' Numeric columns go to EditValue unconverted, so a NULL arrives as DBNull rather
                ' than as empty text.
                TbxDO_QTY.EditValue = RD.Item("DO_QTY")
                TbxDO_WT.EditValue = RD.Item("DO_WT")
                TbxINV_QTY.EditValue = RD.Item("INV_QTY")
                TbxINV_WT.EditValue = RD.Item("INV_WT")
                TbxPRICE.EditValue = RD.Item("PRICE")
                TbxDO_AMT.EditValue = RD.Item("DO_AMT")
                TbxINV_AMT.EditValue = RD.Item("INV_AMT")
                TbxINV_YEAR.EditValue = RD.Item("INV_YEAR")
                TbxINV_MONTH.EditValue = RD.Item("INV_MONTH")
                TbxOLD_QTY.EditValue = RD.Item("OLD_QTY")
                TbxOLD_WT.EditValue = RD.Item("OLD_WT")
                TbxNPRICE.EditValue = RD.Item("NPRICE")
                ChkP_FLAG.Checked = IIf(RD.Item("P_FLAG").ToString = "*", True, False)
                TbxUserID.Text = RD.Item("USER_ID").ToString
                TbxUpdateTime.Text = RD.Item("UPDATE_DATE").ToString
                BtnSave.Enabled = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Protected Overrides Function GetAllowSkin() As Boolean
        ' Skinning is turned off in the designer and on at run time.
        If DesignMode Then Return False
        Return True
    End Function

    Private Sub PFP011_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables MainMenu's entry for this form once the form closes.
        MainMenu.mnuPFP011.Enabled = True
    End Sub

    Private Sub PFP011_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' InitControl runs before ClearControl, so the customer lookup already has its data source
        ' when its value is reset.
        Call InitControl()
        Call ClearControl()
    End Sub

    Private Sub LueCUST_CODE_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LueCUST_CODE.EditValueChanged
        If LueCUST_CODE.EditValue IsNot Nothing Then
            ' GetColumnValue reads CUST_NAME from the row matching the chosen code, and
            ' Convert.ToString turns a missing value into empty text.
            TbxCUST_NAME.Text = Convert.ToString(LueCUST_CODE.GetColumnValue("CUST_NAME"))
        Else
            TbxCUST_NAME.Text = ""
        End If
    End Sub

    Private Sub TbxINV_NO_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TbxINV_NO.Leave
        ' Same sequence as the KeyChange handler: clear the form and the item list, then rebuild
        ' the items only for a non-blank invoice number.
        ClearControl()
        CboITEM.Properties.Items.Clear()
        CboITEM.EditValue = Nothing
        If TbxINV_NO.Text.Trim <> "" Then Call GenItem(TbxINV_NO.Text.Trim)
    End Sub

    Private Sub TbxINV_NO_KeyChange(ByVal key As String) Handles TbxINV_NO.KeyChange
        ClearControl()
        CboITEM.Properties.Items.Clear()
        CboITEM.EditValue = Nothing
        If TbxINV_NO.Text.Trim <> "" Then Call GenItem(TbxINV_NO.Text.Trim)
    End Sub

    Private Sub CboITEM_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboITEM.SelectedIndexChanged
        ' A SelectedIndex of -1 means nothing is chosen. When Tag is Nothing, the comparison with
        ' "LOADING" is still True, so normal selections load data.
        If (CboITEM.SelectedIndex <> -1) And (CboITEM.Tag <> "LOADING") Then
            LoadData()
        End If
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        CboITEM.Properties.Items.Clear()
        CboITEM.EditValue = Nothing
        ' Blanking the invoice number here does not call GenItem, so the item list stays empty
        ' until the user leaves or changes the invoice box.
        TbxINV_NO.Text = ""
        TbxINV_NO.Focus()
    End Sub
End Class
