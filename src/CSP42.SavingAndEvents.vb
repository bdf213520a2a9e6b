' Saves an invoice receipt and keeps the form's amount fields consistent while the user edits
' them. SaveData runs in one transaction: it writes a header through one stored procedure, then
' one item row per line of the active table through a second, and only reloads the form if all of
' it succeeded. The DN/CN check box chooses which table and grid feed the save: DataTable1 with
' GridView1 when unchecked, DataTable4 with GridView4 when checked. The edit handlers form a
' chain: a rate or US amount change recomputes the baht amount, and that change in turn refreshes
' the total.
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraEditors.Repository
Imports System.Data.SqlClient
Imports System.Windows.Forms

Partial Public Class CSP42
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Save Data"

    ''' <summary>
    ''' Both commands share one connection and one transaction, so the header and all items are
    ''' committed together; if any step throws, Commit is never reached and closing the connection
    ''' in Finally ends the transaction without committing it.
    ''' </summary>
    Private Sub SaveData()
        Dim result As Boolean = False

        Try
            sqlconn.Open()

            Dim sqltrans As SqlTransaction = sqlconn.BeginTransaction()
            Dim sqlcmd As SqlCommand

            sqlcmd = sqlconn.CreateCommand
            sqlcmd.Transaction = sqltrans
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[CSP42_SAVE]"

            ' Header fields are copied from the first row of the active table, so an empty table
            ' makes Rows(0) throw; the Catch then shows the error and nothing is saved.
            Dim datarow As DataRow = Nothing
            If Not ChkDN_CN_FLAG.Checked Then
                datarow = DataTable1.Rows(0)
            ElseIf ChkDN_CN_FLAG.Checked Then
                datarow = DataTable4.Rows(0)
            End If

            sqlcmd.Parameters.AddWithValue("@P_INVOICE_NO", TbxINVOICE_NO.Text.Trim())
            sqlcmd.Parameters.AddWithValue("@P_RCV_DATE", GlobalFunction.ParamText(DateFunction.ThDate2DBDate(TbxRCV_DATE.Text.Trim())))
            sqlcmd.Parameters.AddWithValue("@P_LC_NO", datarow.Item("LC_NO"))
            sqlcmd.Parameters.AddWithValue("@P_CONTRACT_NO", datarow.Item("CONTRACT_NO"))
            sqlcmd.Parameters.AddWithValue("@P_WL_DATE", GlobalFunction.ParamText(DateFunction.ThDate2DBDate(datarow.Item("WL_DATE"))))
            sqlcmd.Parameters.AddWithValue("@P_MAT_TYPE", datarow.Item("MAT_TYPE"))
            sqlcmd.Parameters.AddWithValue("@P_MAT_ABV", datarow.Item("MAT_ABV"))
            sqlcmd.Parameters.AddWithValue("@P_MAT_SPEC", datarow.Item("MAT_SPEC"))
            sqlcmd.Parameters.AddWithValue("@P_SIZE", datarow.Item("SIZE"))
            ' Quantity and weight come from the grid column summary values of the view that
            ' matches the check box, not from summing the table here, so they depend on those
            ' summaries being current.
            sqlcmd.Parameters.AddWithValue("@P_QTY", IIf(Not ChkDN_CN_FLAG.Checked, GridView1.Columns("IN_QTY").SummaryItem.SummaryValue, GridView4.Columns("IN_QTY").SummaryItem.SummaryValue))
            sqlcmd.Parameters.AddWithValue("@P_WT", IIf(Not ChkDN_CN_FLAG.Checked, GridView1.Columns("IN_WT").SummaryItem.SummaryValue, GridView4.Columns("IN_WT").SummaryItem.SummaryValue))
            sqlcmd.Parameters.AddWithValue("@P_US_AMT", GlobalFunction.ParamValue(TbxUS_AMT.EditValue))
            sqlcmd.Parameters.AddWithValue("@P_EX_RATE", GlobalFunction.ParamValue(TbxEX_RATE.EditValue))
            sqlcmd.Parameters.AddWithValue("@P_BAHT_AMT", GlobalFunction.ParamValue(TbxBAHT_AMT.EditValue))
            sqlcmd.Parameters.AddWithValue("@P_INLAND_AMT", GlobalFunction.ParamValue(TbxINLAND_AMT.EditValue))
            sqlcmd.Parameters.AddWithValue("@P_INLAND2_AMT", GlobalFunction.ParamValue(TbxINLAND2_AMT.EditValue))
            sqlcmd.Parameters.AddWithValue("@P_IMPORT_AMT", GlobalFunction.ParamValue(TbxIMPORT_AMT.EditValue))
            sqlcmd.Parameters.AddWithValue("@P_IMPORT2_AMT", GlobalFunction.ParamValue(TbxIMPORT2_AMT.EditValue))
            sqlcmd.Parameters.AddWithValue("@P_TOTAL_AMT", GlobalFunction.ParamValue(TbxTOTAL_AMT.EditValue))
            sqlcmd.Parameters.AddWithValue("@P_INLAND_NO", GlobalFunction.ParamText(TbxINLAND_NO.Text))
            sqlcmd.Parameters.AddWithValue("@P_IMPORT_NO", GlobalFunction.ParamText(TbxIMPORT_NO.Text))
            sqlcmd.Parameters.AddWithValue("@P_REPORT_NO", GlobalFunction.ParamText(TbxREPORT_NO.Text))
            sqlcmd.Parameters.AddWithValue("@P_MAKER", GlobalFunction.ParamText(TbxMAKER.Text))
            sqlcmd.Parameters.AddWithValue("@P_IMPORT_LOCAL", GlobalFunction.ParamValue(LueIMPORT_LOCAL.EditValue))
            sqlcmd.Parameters.AddWithValue("@P_LOCAL_COUNTRY", GlobalFunction.ParamValue(LueLOCAL_COUNTRY.EditValue))
            sqlcmd.Parameters.AddWithValue("@P_VESSEL_NAME", GlobalFunction.ParamText(TbxVESSEL_NAME.Text))
            sqlcmd.Parameters.AddWithValue("@P_MARK_NOS", GlobalFunction.ParamText(TbxMARK_NOS.Text))
            ' The flag is sent as "*" when the box is checked and as a database null otherwise.
            sqlcmd.Parameters.AddWithValue("@P_DN_CN_FLAG", IIf(ChkDN_CN_FLAG.Checked, "*", DBNull.Value))
            sqlcmd.Parameters.AddWithValue("@P_ACC_PAYABLE_NO", GlobalFunction.ParamValue(LueACC_PAYABLE_NO.EditValue))
            sqlcmd.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)
            sqlcmd.ExecuteNonQuery()

            ' Parameters are created once and only their values are replaced per row, so each
            ' ExecuteNonQuery sends the current row's values under the same invoice number and
            ' user.
            Dim sqlcmd_item As SqlCommand = sqlconn.CreateCommand
            sqlcmd_item.Transaction = sqltrans
            sqlcmd_item.CommandType = CommandType.StoredProcedure
            sqlcmd_item.CommandText = "[CSP42_ITEM_SAVE]"

            sqlcmd_item.Parameters.AddWithValue("@P_INVOICE_NO", TbxINVOICE_NO.Text.Trim())
            sqlcmd_item.Parameters.Add("@P_ITEM", SqlDbType.Int)
            sqlcmd_item.Parameters.Add("@P_RCV_DATE", SqlDbType.VarChar)
            sqlcmd_item.Parameters.Add("@P_LC_NO", SqlDbType.VarChar)
            sqlcmd_item.Parameters.Add("@P_CONTRACT_NO", SqlDbType.VarChar)
            sqlcmd_item.Parameters.Add("@P_WL_DATE", SqlDbType.VarChar)
            sqlcmd_item.Parameters.Add("@P_MAT_TYPE", SqlDbType.VarChar)
            sqlcmd_item.Parameters.Add("@P_MAT_ABV", SqlDbType.VarChar)
            sqlcmd_item.Parameters.Add("@P_MAT_SPEC", SqlDbType.VarChar)
            sqlcmd_item.Parameters.Add("@P_SIZE", SqlDbType.VarChar)
            sqlcmd_item.Parameters.Add("@P_QTY", SqlDbType.VarChar)
            sqlcmd_item.Parameters.Add("@P_WT", SqlDbType.VarChar)
            sqlcmd_item.Parameters.Add("@P_AVERAGE", SqlDbType.Decimal)
            sqlcmd_item.Parameters.Add("@P_AMOUNT", SqlDbType.Decimal)
            sqlcmd_item.Parameters.Add("@P_INLAND_AMT", SqlDbType.Decimal)
            sqlcmd_item.Parameters.Add("@P_TAX_AMT", SqlDbType.Decimal)
            sqlcmd_item.Parameters.Add("@P_EX_AMT", SqlDbType.Decimal)
            sqlcmd_item.Parameters.Add("@P_EX_RATE", SqlDbType.Decimal)
            sqlcmd_item.Parameters.Add("@P_MAT_NO", SqlDbType.VarChar)
            sqlcmd_item.Parameters.AddWithValue("@P_USER_ID", Configuration.LoginUser)

            If Not ChkDN_CN_FLAG.Checked Then
                ' Item numbers are 1-based while row indexes are 0-based. For example, three rows
                ' are sent as items 1, 2 and 3 from rows 0, 1 and 2. An empty table skips the loop
                ' and only the header is written.
                For I As Integer = 1 To DataTable1.Rows.Count
                    sqlcmd_item.Parameters("@P_ITEM").Value = I
                    ' The date cell is turned into text before conversion, so a null cell reaches
                    ' ThDate2DBDate as an empty string.
                    sqlcmd_item.Parameters("@P_RCV_DATE").Value = DateFunction.ThDate2DBDate(DataTable1.Rows(I - 1)("RCV_DATE").ToString)
                    sqlcmd_item.Parameters("@P_LC_NO").Value = DataTable1.Rows(I - 1)("LC_NO")
                    sqlcmd_item.Parameters("@P_CONTRACT_NO").Value = DataTable1.Rows(I - 1)("CONTRACT_NO")
                    sqlcmd_item.Parameters("@P_WL_DATE").Value = DateFunction.ThDate2DBDate(DataTable1.Rows(I - 1)("WL_DATE").ToString)
                    sqlcmd_item.Parameters("@P_MAT_TYPE").Value = DataTable1.Rows(I - 1)("MAT_TYPE")
                    sqlcmd_item.Parameters("@P_MAT_ABV").Value = DataTable1.Rows(I - 1)("MAT_ABV")
                    sqlcmd_item.Parameters("@P_MAT_SPEC").Value = DataTable1.Rows(I - 1)("MAT_SPEC")
                    sqlcmd_item.Parameters("@P_SIZE").Value = DataTable1.Rows(I - 1)("SIZE")
                    sqlcmd_item.Parameters("@P_QTY").Value = DataTable1.Rows(I - 1)("IN_QTY")
                    sqlcmd_item.Parameters("@P_WT").Value = DataTable1.Rows(I - 1)("IN_WT")
                    sqlcmd_item.Parameters("@P_AVERAGE").Value = DataTable1.Rows(I - 1)("AVG_COST")
                    sqlcmd_item.Parameters("@P_AMOUNT").Value = DataTable1.Rows(I - 1)("AMOUNT")
                    sqlcmd_item.Parameters("@P_INLAND_AMT").Value = DataTable1.Rows(I - 1)("INLAND_AMT")
                    sqlcmd_item.Parameters("@P_TAX_AMT").Value = DataTable1.Rows(I - 1)("TAX_AMT")
                    sqlcmd_item.Parameters("@P_EX_AMT").Value = DataTable1.Rows(I - 1)("EX_AMT")
                    sqlcmd_item.Parameters("@P_EX_RATE").Value = DataTable1.Rows(I - 1)("EX_RATE")
                    sqlcmd_item.Parameters("@P_MAT_NO").Value = DataTable1.Rows(I - 1)("MAT_NO")
                    sqlcmd_item.ExecuteNonQuery()
                Next
            Else
                ' Same per-row mapping as the loop above, reading DataTable4 when the check box is
                ' set.
                For I As Integer = 1 To DataTable4.Rows.Count
                    sqlcmd_item.Parameters("@P_ITEM").Value = I
                    sqlcmd_item.Parameters("@P_RCV_DATE").Value = DateFunction.ThDate2DBDate(DataTable4.Rows(I - 1)("RCV_DATE").ToString)
                    sqlcmd_item.Parameters("@P_LC_NO").Value = DataTable4.Rows(I - 1)("LC_NO")
                    sqlcmd_item.Parameters("@P_CONTRACT_NO").Value = DataTable4.Rows(I - 1)("CONTRACT_NO")
                    sqlcmd_item.Parameters("@P_WL_DATE").Value = DateFunction.ThDate2DBDate(DataTable4.Rows(I - 1)("WL_DATE").ToString)
                    sqlcmd_item.Parameters("@P_MAT_TYPE").Value = DataTable4.Rows(I - 1)("MAT_TYPE")
                    sqlcmd_item.Parameters("@P_MAT_ABV").Value = DataTable4.Rows(I - 1)("MAT_ABV")
                    sqlcmd_item.Parameters("@P_MAT_SPEC").Value = DataTable4.Rows(I - 1)("MAT_SPEC")
                    sqlcmd_item.Parameters("@P_SIZE").Value = DataTable4.Rows(I - 1)("SIZE")
                    sqlcmd_item.Parameters("@P_QTY").Value = DataTable4.Rows(I - 1)("IN_QTY")
                    sqlcmd_item.Parameters("@P_WT").Value = DataTable4.Rows(I - 1)("IN_WT")
                    sqlcmd_item.Parameters("@P_AVERAGE").Value = DataTable4.Rows(I - 1)("AVG_COST")
                    sqlcmd_item.Parameters("@P_AMOUNT").Value = DataTable4.Rows(I - 1)("AMOUNT")
                    sqlcmd_item.Parameters("@P_INLAND_AMT").Value = DataTable4.Rows(I - 1)("INLAND_AMT")
                    sqlcmd_item.Parameters("@P_TAX_AMT").Value = DataTable4.Rows(I - 1)("TAX_AMT")
                    sqlcmd_item.Parameters("@P_EX_AMT").Value = DataTable4.Rows(I - 1)("EX_AMT")
                    sqlcmd_item.Parameters("@P_EX_RATE").Value = DataTable4.Rows(I - 1)("EX_RATE")
                    sqlcmd_item.Parameters("@P_MAT_NO").Value = DataTable4.Rows(I - 1)("MAT_NO")
                    sqlcmd_item.ExecuteNonQuery()
                Next
            End If

            sqltrans.Commit()

            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
            result = True
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Runs after Finally has closed the connection, and only when the commit succeeded.
        ' Clearing and reloading are skipped on failure, so the user's entries stay on screen for
        ' correction.
        If result = True Then
            ClearControl()
            LoadInvoiceData()
        End If
    End Sub

#End Region

    ''' <summary>
    ''' Turns off skinning while the form is open in the designer and allows it at run time.
    ''' </summary>
    Protected Overrides Function GetAllowSkin() As Boolean
        If Me.DesignMode Then Return False
        Return True
    End Function

    ''' <summary>
    ''' Re-enables this form's entry in the main menu when the form closes.
    ''' </summary>
    Private Sub CSP42_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.mnuCSP42.Enabled = True
    End Sub

    ''' <summary>
    ''' InitControl runs before ClearControl, so the controls are set up before they are reset to
    ''' their empty state.
    ''' </summary>
    Private Sub CSP42_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Call InitControl()
        Call ClearControl()
    End Sub

    ''' <summary>
    ''' Baht amount is US amount times exchange rate, for example 100 × 35.5 = 3550. Val turns a
    ''' non-numeric value into 0. Setting the baht field fires AmountChanged, which refreshes the
    ''' total.
    ''' </summary>
    Private Sub TbxUS_AMT_EditValueChanged(sender As Object, e As EventArgs) Handles TbxUS_AMT.EditValueChanged
        If TbxUS_AMT.EditValue IsNot Nothing And TbxEX_RATE.EditValue IsNot Nothing Then
            TbxBAHT_AMT.EditValue = Val(TbxUS_AMT.EditValue) * Val(TbxEX_RATE.EditValue)
        End If
    End Sub

    ''' <summary>
    ''' A rate change is pushed into every row of both tables, whichever one is active, and each
    ''' row's AMOUNT is recomputed from it.
    ''' </summary>
    Private Sub TbxEX_RATE_EditValueChanged(sender As Object, e As EventArgs) Handles TbxEX_RATE.EditValueChanged

        If TbxEX_RATE.EditValue IsNot Nothing Then
            For Each drow As DataRow In DataTable1.Rows
                ' The rate is read from the editor's text rather than its EditValue. Every row
                ' gets the same rate.
                drow("EX_RATE") = Val(TbxEX_RATE.Text.Trim())
                Dim amount As Decimal = 0
                ' AMOUNT is rate times EX_AMT; for example rate 34 and EX_AMT 200 give 6800. A row
                ' whose EX_AMT is null or blank gets 0.
                amount = Val(drow("EX_RATE").ToString()) * Val(drow("EX_AMT").ToString())
                drow("AMOUNT") = amount
            Next

            For Each drow As DataRow In DataTable4.Rows
                drow("EX_RATE") = Val(TbxEX_RATE.Text.Trim())
                Dim amount As Decimal = 0
                amount = Val(drow("EX_RATE").ToString()) * Val(drow("EX_AMT").ToString())
                drow("AMOUNT") = amount
            Next
        End If

        ' Repeats the baht recalculation from the US amount handler so the header follows the new
        ' rate as well.
        If TbxUS_AMT.EditValue IsNot Nothing And TbxEX_RATE.EditValue IsNot Nothing Then
            TbxBAHT_AMT.EditValue = Val(TbxUS_AMT.EditValue) * Val(TbxEX_RATE.EditValue)
        End If
    End Sub

    ''' <summary>
    ''' Handles changes to any of the five cost fields. The total is their plain sum, and a blank or
    ''' non-numeric field counts as 0 through Val. For example, 3550 + 120 + 0 + 80 + 0 gives 3750.
    ''' </summary>
    Private Sub AmountChanged(sender As Object, e As EventArgs) Handles TbxBAHT_AMT.EditValueChanged, TbxINLAND_AMT.EditValueChanged, TbxIMPORT_AMT.EditValueChanged, TbxINLAND2_AMT.EditValueChanged, TbxIMPORT2_AMT.EditValueChanged
        Dim totalamount As Double = 0
        totalamount += Val(TbxBAHT_AMT.EditValue)
        totalamount += Val(TbxINLAND_AMT.EditValue)
        totalamount += Val(TbxINLAND2_AMT.EditValue)
        totalamount += Val(TbxIMPORT_AMT.EditValue)
        totalamount += Val(TbxIMPORT2_AMT.EditValue)

        TbxTOTAL_AMT.EditValue = totalamount
    End Sub

    ''' <summary>
    ''' Shows the English account name from the chosen lookup row, and clears it when nothing is
    ''' chosen.
    ''' </summary>
    Private Sub LueACC_PAYABLE_NO_EditValueChanged(sender As Object, e As EventArgs) Handles LueACC_PAYABLE_NO.EditValueChanged
        If LueACC_PAYABLE_NO.EditValue IsNot Nothing Then
            TbxACC_NAME_ENG.Text = Convert.ToString(LueACC_PAYABLE_NO.GetColumnValue("ACC_NAME_ENG"))
        Else
            TbxACC_NAME_ENG.Text = ""
        End If
    End Sub


    ''' <summary>
    ''' Derives the import/local lookup from the country: a country value of "0" sets it to "0", and
    ''' any other value sets it to "1". A cleared country leaves it unchanged.
    ''' </summary>
    Private Sub LueLOCAL_COUNTRY_EditValueChanged(sender As Object, e As EventArgs) Handles LueLOCAL_COUNTRY.EditValueChanged
        If LueLOCAL_COUNTRY.EditValue IsNot Nothing Then
            If LueLOCAL_COUNTRY.EditValue = "0" Then
                LueIMPORT_LOCAL.EditValue = "0"
            Else
                LueIMPORT_LOCAL.EditValue = "1"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Searching is done entirely by SearchLC.
    ''' </summary>
    Private Sub BtnSearch_Click(sender As Object, e As EventArgs) Handles BtnSearch.Click
        SearchLC()
    End Sub

    ''' <summary>
    ''' A WL date is required first, because it is copied into every added row. When it is blank, a
    ''' message is shown and nothing is added.
    ''' </summary>
    Private Sub BtnAddDN_Click(sender As Object, e As EventArgs) Handles BtnAddDN.Click
        If TbxWL_DATE.Text.Trim = "" Then
            MsgBox("กรุณากรอก WL Date ก่อน")
            Exit Sub
        End If

        Dim drow As DataRow

        ' The grid's invalid row handle means no row has focus and nothing is added.
        If GridView2.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            ' Each selected row of GridView2 becomes a new row in DataTable1, even when the DN/CN
            ' box is checked.
            Dim selectedRows() As Integer = GridView2.GetSelectedRows()
            For Each r As Integer In selectedRows
                drow = DataTable1.NewRow()
                ' Added rows carry the fixed value "DN" as their LC number, plus the header's
                ' current WL date and rate.
                drow("LC_NO") = "DN"
                drow("CONTRACT_NO") = GridView2.GetRowCellValue(r, "CONTRACT_NO")
                drow("WL_DATE") = TbxWL_DATE.Text.Trim()
                drow("RCV_DATE") = GridView2.GetRowCellValue(r, "RCV_DATE")
                drow("MAT_TYPE") = GridView2.GetRowCellValue(r, "MAT_TYPE")
                drow("MAT_ABV") = GridView2.GetRowCellValue(r, "MAT_ABV")
                drow("MAT_SPEC") = GridView2.GetRowCellValue(r, "MAT_SPEC")
                drow("SIZE") = GridView2.GetRowCellValue(r, "SIZE")
                drow("IN_QTY") = GridView2.GetRowCellValue(r, "IN_QTY")
                drow("IN_WT") = GridView2.GetRowCellValue(r, "IN_WT")
                drow("EX_RATE") = TbxEX_RATE.Text.Trim()
                ' Cost fields start at zero. Because EX_AMT is 0, a later rate change still leaves
                ' AMOUNT at 0 until EX_AMT is filled in.
                drow("INLAND_AMT") = 0.00
                drow("TAX_AMT") = 0.00
                drow("EX_AMT") = 0.00
                drow("AMOUNT") = 0.00

                DataTable1.Rows.Add(drow)
            Next
            ' Saving is enabled only after at least one pass through the focused-row branch, even
            ' if no rows were selected.
            BtnSave.Enabled = True
        End If
    End Sub

End Class
