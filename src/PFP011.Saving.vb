' Saves edits to one invoice item. The save button's handler opens the form's shared connection
' and copies the form's editors into a parameterized UPDATE of the CS_INVOICE_ITEM row keyed by
' invoice number and item. It then runs the UPDATE and reports the outcome in a message box. Check
' boxes become '*' or NULL, most text fields pass through the form's ParamText helper, and numeric
' editors pass their EditValue unchanged. The connection is closed on every path, so it must be
' closed when the handler starts.
Imports System.Data.SqlClient
Partial Public Class PFP011
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' An exception at any step, from opening the connection to running the command, is caught and
    ''' its message shown. The single statement runs without an explicit transaction.
    ''' </summary>
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click

        Try
            ' sqlconn is a form-level connection. SqlConnection.Open throws if it is already open;
            ' that exception goes to the Catch, and the Finally then closes the connection.
            sqlconn.Open()

            Dim sqlcmd2 As SqlCommand = sqlconn.CreateCommand
            ' The vbTab pieces act only as whitespace in the T-SQL text. INV_NO and ITEM appear
            ' only in the WHERE clause, so they pick the row and are never rewritten. UPDATE_DATE
            ' takes the database server's clock through GETDATE(), not the client's.
            sqlcmd2.CommandText = " UPDATE " & vbTab & "CS_INVOICE_ITEM  SET" & vbTab & "CONSIGN_FLAG = @CONSIGN_FLAG, NEW_FLAG = @NEW_FLAG, CHGSPEC_FLAG = @CHGSPEC_FLAG, SERVICE_FLAG = @SERVICE_FLAG,   " & _
                                  vbTab & "INV_TYPE = @INV_TYPE, DO_TYPE = @DO_TYPE, PRC_TYPE = @PRC_TYPE, INV_DATE = @INV_DATE, CUST_CODE = @CUST_CODE, CREDIT = @CREDIT,   " & _
                                  vbTab & "DUE_DATE = @DUE_DATE, SALEMAN = @SALEMAN, PART_CODE = @PART_CODE, MAT_NO = @MAT_NO, MAT_CODE = @MAT_CODE, MAT_ABV = @MAT_ABV,   " & _
                                  vbTab & "PACK_NO = @PACK_NO, SIZE = @SIZE, MC_CODE = @MC_CODE, MC_LINE = @MC_LINE, DO_QTY = @DO_QTY, DO_WT = @DO_WT, INV_QTY = @INV_QTY,   " & _
                                  vbTab & "INV_WT = @INV_WT, PRICE = @PRICE, DO_AMT = @DO_AMT, INV_AMT = @INV_AMT, INV_YEAR = @INV_YEAR, INV_MONTH = @INV_MONTH,   " & _
                                  vbTab & "CANCEL_FLAG = @CANCEL_FLAG, OLD_QTY = @OLD_QTY, OLD_WT = @OLD_WT, NPRICE = @NPRICE, P_FLAG = @P_FLAG, USER_ID = @USER_ID, UPDATE_DATE = GETDATE()  WHERE" & vbTab & "INV_NO = @INV_NO and ITEM = @ITEM "

            ' SqlClient binds parameters by name, so the order of these AddWithValue calls need
            ' not match the order in the SQL text.
            sqlcmd2.Parameters.AddWithValue("@INV_NO", TbxINV_NO.Text.Trim())
            sqlcmd2.Parameters.AddWithValue("@ITEM", CboITEM.Text.Trim())
            ' A ticked box stores '*'. An unticked one stores NULL rather than an empty string, so
            ' that column is cleared.
            sqlcmd2.Parameters.AddWithValue("@CONSIGN_FLAG", IIf(ChkCONSIGN_FLAG.Checked = True, "*", System.DBNull.Value))
            sqlcmd2.Parameters.AddWithValue("@SERVICE_FLAG", IIf(ChkSERVICE_FLAG.Checked = True, "*", System.DBNull.Value))
            sqlcmd2.Parameters.AddWithValue("@NEW_FLAG", IIf(ChkNEW_FLAG.Checked = True, "*", System.DBNull.Value))
            sqlcmd2.Parameters.AddWithValue("@CHGSPEC_FLAG", IIf(ChkCHGSPEC_FLAG.Checked = True, "*", System.DBNull.Value))
            sqlcmd2.Parameters.AddWithValue("@CANCEL_FLAG", IIf(ChkCANCEL_FLAG.Checked = True, "*", System.DBNull.Value))
            sqlcmd2.Parameters.AddWithValue("@INV_TYPE", ParamText(TbxINV_TYPE.Text.Trim))
            sqlcmd2.Parameters.AddWithValue("@DO_TYPE", RdoDO_TYPE.EditValue)
            sqlcmd2.Parameters.AddWithValue("@PRC_TYPE", RdoPRC_TYPE.EditValue)
            ' The typed date text goes through ThDate2DBDate first and then through ParamText, and
            ' the database receives whatever those two calls return.
            sqlcmd2.Parameters.AddWithValue("@INV_DATE", ParamText(ThDate2DBDate(TbxINV_DATE.Text.Trim)))
            sqlcmd2.Parameters.AddWithValue("@DUE_DATE", ParamText(ThDate2DBDate(TbxDUE_DATE.Text.Trim)))
            ' A SqlParameter whose Value is Nothing counts as not supplied. An empty lookup is
            ' therefore swapped for DBNull, which sets CUST_CODE to NULL.
            sqlcmd2.Parameters.AddWithValue("@CUST_CODE", IIf(LueCUST_CODE.EditValue Is Nothing, System.DBNull.Value, LueCUST_CODE.EditValue))
            sqlcmd2.Parameters.AddWithValue("@CREDIT", TbxCREDIT.EditValue)
            sqlcmd2.Parameters.AddWithValue("@SALEMAN", ParamText(TbxSALEMAN.Text))
            sqlcmd2.Parameters.AddWithValue("@PART_CODE", ParamText(TbxPART_CODE.Text))
            sqlcmd2.Parameters.AddWithValue("@MAT_NO", ParamText(TbxMAT_NO.Text))
            sqlcmd2.Parameters.AddWithValue("@MAT_CODE", ParamText(TbxMAT_CODE.Text))
            sqlcmd2.Parameters.AddWithValue("@MAT_ABV", ParamText(TbxMAT_ABV.Text))
            sqlcmd2.Parameters.AddWithValue("@PACK_NO", ParamText(TbxPACK_NO.Text))
            sqlcmd2.Parameters.AddWithValue("@SIZE", ParamText(TbxSIZE.Text))
            sqlcmd2.Parameters.AddWithValue("@MC_CODE", ParamText(TbxMC_CODE.Text))
            sqlcmd2.Parameters.AddWithValue("@MC_LINE", ParamText(TbxMC_LINE.Text))
            ' Numeric editors hand their EditValue straight through, and AddWithValue infers the
            ' SQL type from the runtime type of that value.
            sqlcmd2.Parameters.AddWithValue("@DO_QTY", TbxDO_QTY.EditValue)
            sqlcmd2.Parameters.AddWithValue("@DO_WT", TbxDO_WT.EditValue)
            sqlcmd2.Parameters.AddWithValue("@DO_AMT", TbxDO_AMT.EditValue)
            sqlcmd2.Parameters.AddWithValue("@INV_QTY", TbxINV_QTY.EditValue)
            sqlcmd2.Parameters.AddWithValue("@INV_WT", TbxINV_WT.EditValue)
            sqlcmd2.Parameters.AddWithValue("@INV_AMT", TbxINV_AMT.EditValue)
            sqlcmd2.Parameters.AddWithValue("@PRICE", TbxPRICE.EditValue)
            sqlcmd2.Parameters.AddWithValue("@INV_YEAR", ParamText(TbxINV_YEAR.Text))
            sqlcmd2.Parameters.AddWithValue("@INV_MONTH", ParamText(TbxINV_MONTH.Text))
            sqlcmd2.Parameters.AddWithValue("@OLD_QTY", TbxOLD_QTY.EditValue)
            sqlcmd2.Parameters.AddWithValue("@OLD_WT", TbxOLD_WT.EditValue)
            sqlcmd2.Parameters.AddWithValue("@NPRICE", TbxNPRICE.EditValue)
            sqlcmd2.Parameters.AddWithValue("@P_FLAG", IIf(ChkP_FLAG.Checked = True, "*", System.DBNull.Value))
            ' LoginUser records who made the change, next to the server-side UPDATE_DATE.
            sqlcmd2.Parameters.AddWithValue("@USER_ID", LoginUser)

            ' The confirmation below follows whenever no exception occurs, even when the WHERE
            ' clause matches no row.
            sqlcmd2.ExecuteNonQuery()

            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Runs after success and failure alike, leaving the shared connection closed for the
            ' next Open.
            sqlconn.Close()
        End Try
    End Sub

End Class
