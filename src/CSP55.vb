''' <summary>
''' A form for one month of finish-goods purchase rows in CS_PURCHASE_FINISH_GOODS: it loads them
''' into DataTable1 for the grid, saves the grid back, and shows a report for the same period. The
''' year and month text boxes drive all three actions. LoadTable filters on them, BtnSave deletes
''' and reinserts that month inside one transaction, and BtnViewReport passes them as report
''' parameters. DataTable1 is the buffer between viewing and saving. The sqlconn field is shared by
''' every query, and the form reloads after a committed save so the shown user and update time match
''' the stored rows.
''' </summary>
Public Class CSP55

    ''' <summary>
    ''' One connection is shared by loading and saving. SqlDataAdapter.Fill opens and closes it by
    ''' itself when it is closed, while BtnSave opens it explicitly and closes it in Finally.
    ''' </summary>
    Private sqlconn As New SqlClient.SqlConnection(CStr(Configuration.GetAccountSqlConnString()))

#Region "Function/Sub"

    ''' <summary>
    ''' Defaults the filter to the current year and month. The month is unpadded, for example 3
    ''' rather than 03.
    ''' </summary>
    Private Sub InitControl()

        TbxYEAR.Text = Date.Now.Year.ToString
        TbxMONTH.Text = Date.Now.Month.ToString

    End Sub

    ''' <summary>
    ''' Empties the loaded data and the report area so nothing from a previous year or month stays
    ''' on screen.
    ''' </summary>
    Private Sub ClearControl()

        DataSet1.Clear()

        ReportViewerMini1.ClearReport()
        ReportViewerMini1.Refresh()

    End Sub

    ''' <summary>
    ''' Fills DataTable1 for the entered year and month. On any error it only shows the message, so
    ''' the table can be left empty after its Clear.
    ''' </summary>
    Private Sub LoadTable()

        Try
            Dim da As New SqlClient.SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand

            ' CONVERT style 103 returns PURCHASE_DATE as dd/mm/yyyy text, so the grid holds a
            ' string and the save must convert it back. Ordering by MAT_ABV first keeps each
            ' material's rows together.
            da.SelectCommand.CommandText = " SELECT CONVERT(VARCHAR(10),PURCHASE_DATE,103) PURCHASE_DATE, RECEIVE_NO, MAKER_NAME, VESSEL_NAME, MARK_NOS, LC_NO " & _
                                           " 		, INVOICE_NO, MAT_ABV, MAT_SPEC, [SIZE], QTY, WT, AMOUNT, TAX, TOTAL_AMT " & _
                                           " 		, [USER_ID], UPDATE_TIME " & _
                                           " FROM CS_PURCHASE_FINISH_GOODS " & _
                                           " WHERE YEAR(PURCHASE_DATE) = @YEAR " & _
                                           "   AND MONTH(PURCHASE_DATE) = @MONTH " & _
                                           " ORDER BY MAT_ABV, PURCHASE_DATE, RECEIVE_NO "

            ' The values go in as strings, and SQL Server converts them for the comparison with
            ' YEAR() and MONTH(). Non-numeric text makes the query fail, and the Catch reports the
            ' error.
            da.SelectCommand.Parameters.AddWithValue("@YEAR", TbxYEAR.Text.Trim)
            da.SelectCommand.Parameters.AddWithValue("@MONTH", TbxMONTH.Text.Trim)


            ' Without Clear, Fill would add rows to those already loaded.
            DataTable1.Clear()
            da.Fill(DataTable1)
            GridView1.ExpandAllGroups()
            GridView1.BestFitColumns()

            ' Only the first row's USER_ID and UPDATE_TIME are shown. Every row written by one
            ' save carries the same user.
            If DataTable1.Rows.Count > 0 Then

                TbxUserID.Text = DataTable1.Rows(0)("USER_ID").ToString
                TbxUpdateTime.Text = DataTable1.Rows(0)("UPDATE_TIME").ToString

            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub



    ''' <summary>
    ''' Runs the checks in order and stops at the first failure, focusing the empty box. Because an
    ''' empty table is refused, a month cannot be saved down to zero rows.
    ''' </summary>
    Private Function ValidateSave() As Boolean
        If TbxYEAR.Text.Trim = "" Then
            MsgBox("กรุณาระบุ Year ก่อน")
            TbxYEAR.Focus()
            Return False
        End If

        If TbxMONTH.Text.Trim = "" Then
            MsgBox("กรุณาระบุ Month ก่อน")
            TbxMONTH.Focus()
            Return False
        End If

        ' Rows.Count also counts rows marked Deleted, so a table whose rows are all deleted passes
        ' this check.
        If DataTable1.Rows.Count = 0 Then
            MsgBox("กรุณากรอกข้อมูลในตารางก่อน")
            Return False
        End If

        Return True
    End Function
#End Region

    Protected Overrides Function GetAllowSkin() As Boolean
        ' Skinning is turned off while the form is shown in the designer.
        If Me.DesignMode Then Return False
        Return True
    End Function

    Private Sub CSP55_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Makes the main menu entry for this form usable again once the form is closed.
        MainMenu.mnuCSP55.Enabled = True
    End Sub

    Private Sub CSP55_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        InitControl()
        ClearControl()

    End Sub

    Private Sub BtnView_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnView.Click
        ClearControl()

        ' Both boxes must be filled. Otherwise the grid stays cleared and no message appears.
        If TbxYEAR.Text.Trim <> "" And TbxMONTH.Text.Trim <> "" Then
            LoadTable()
        End If


    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click

        If ValidateSave() = False Then Return

        Dim BlnComplete As Boolean = False
        Try
            ' Opened explicitly because BeginTransaction needs an open connection.
            sqlconn.Open()

            Dim SqlTran As SqlClient.SqlTransaction
            Dim SqlCmdDelteCS_SELECTED_TABLE As SqlClient.SqlCommand
            Dim SqlCmdUpdateCS_SELECTED_TABLE As SqlClient.SqlCommand

            ' The delete and all inserts share this transaction. If anything throws before Commit,
            ' Close in Finally rolls the pending transaction back and the stored month stays
            ' unchanged.
            SqlTran = sqlconn.BeginTransaction

            'delete 
            SqlCmdDelteCS_SELECTED_TABLE = sqlconn.CreateCommand
            SqlCmdDelteCS_SELECTED_TABLE.Transaction = SqlTran
            ' Saving replaces the whole month. Every stored row for this year and month is
            ' removed, then the grid rows are written again, so rows removed from the grid
            ' disappear and edited rows are stored fresh.
            SqlCmdDelteCS_SELECTED_TABLE.CommandText = "DELETE CS_PURCHASE_FINISH_GOODS " & _
                                                       "WHERE YEAR(PURCHASE_DATE) = @YEAR " & _
                                                       "AND MONTH(PURCHASE_DATE) = @MONTH"
            SqlCmdDelteCS_SELECTED_TABLE.Parameters.AddWithValue("@YEAR", TbxYEAR.Text.Trim)
            SqlCmdDelteCS_SELECTED_TABLE.Parameters.AddWithValue("@MONTH", TbxMONTH.Text.Trim)

            SqlCmdDelteCS_SELECTED_TABLE.ExecuteNonQuery()

            'insert
            SqlCmdUpdateCS_SELECTED_TABLE = sqlconn.CreateCommand
            SqlCmdUpdateCS_SELECTED_TABLE.Transaction = SqlTran
            SqlCmdUpdateCS_SELECTED_TABLE.CommandText = " INSERT INTO CS_PURCHASE_FINISH_GOODS (PURCHASE_DATE, RECEIVE_NO, MAKER_NAME, VESSEL_NAME, MARK_NOS, LC_NO " & _
                                                        " 									, INVOICE_NO, MAT_ABV, MAT_SPEC, SIZE, QTY, WT, AMOUNT, TAX, TOTAL_AMT " & _
                                                        " 									, USER_ID, UPDATE_TIME) " & _
                                                        " VALUES (@p_PURCHASE_DATE, @p_RECEIVE_NO, @p_MAKER_NAME, @p_VESSEL_NAME, @p_MARK_NOS, @p_LC_NO " & _
                                                        " 		, @p_INVOICE_NO, @p_MAT_ABV, @p_MAT_SPEC, @p_SIZE, @p_QTY, @p_WT, @p_AMOUNT, @p_TAX, @p_TOTAL_AMT " & _
                                                        " 		, @p_USER_ID, GETDATE()) "

            ' The parameters are declared once with their types and reused for every row, and only
            ' their values change in the loop. QTY and WT are typed Int.
            SqlCmdUpdateCS_SELECTED_TABLE.Parameters.Add("@p_PURCHASE_DATE", SqlDbType.VarChar, 255)
            SqlCmdUpdateCS_SELECTED_TABLE.Parameters.Add("@p_RECEIVE_NO", SqlDbType.VarChar, 255)
            SqlCmdUpdateCS_SELECTED_TABLE.Parameters.Add("@p_MAKER_NAME", SqlDbType.VarChar, 255)
            SqlCmdUpdateCS_SELECTED_TABLE.Parameters.Add("@p_VESSEL_NAME", SqlDbType.VarChar, 255)
            SqlCmdUpdateCS_SELECTED_TABLE.Parameters.Add("@p_MARK_NOS", SqlDbType.VarChar, 255)
            SqlCmdUpdateCS_SELECTED_TABLE.Parameters.Add("@p_LC_NO", SqlDbType.VarChar, 255)
            SqlCmdUpdateCS_SELECTED_TABLE.Parameters.Add("@p_INVOICE_NO", SqlDbType.VarChar, 255)
            SqlCmdUpdateCS_SELECTED_TABLE.Parameters.Add("@p_MAT_ABV", SqlDbType.VarChar, 255)
            SqlCmdUpdateCS_SELECTED_TABLE.Parameters.Add("@p_MAT_SPEC", SqlDbType.VarChar, 255)
            SqlCmdUpdateCS_SELECTED_TABLE.Parameters.Add("@p_SIZE", SqlDbType.VarChar, 255)
            SqlCmdUpdateCS_SELECTED_TABLE.Parameters.Add("@p_QTY", SqlDbType.Int)
            SqlCmdUpdateCS_SELECTED_TABLE.Parameters.Add("@p_WT", SqlDbType.Int)
            SqlCmdUpdateCS_SELECTED_TABLE.Parameters.Add("@p_AMOUNT", SqlDbType.Decimal)
            SqlCmdUpdateCS_SELECTED_TABLE.Parameters.Add("@p_TAX", SqlDbType.Decimal)
            SqlCmdUpdateCS_SELECTED_TABLE.Parameters.Add("@p_TOTAL_AMT", SqlDbType.Decimal)
            ' USER_ID is set once from the logged-in user and stays the same for every inserted
            ' row. UPDATE_TIME comes from the server's GETDATE().
            SqlCmdUpdateCS_SELECTED_TABLE.Parameters.AddWithValue("@p_USER_ID", Configuration.LoginUser)


            For Each dr As DataRow In DataTable1.Rows
                ' A row marked Deleted cannot have its fields read, so such rows are skipped and
                ' are not reinserted.
                If dr.RowState <> DataRowState.Deleted Then

                    ' The dd/mm/yyyy text produced by the load query goes through ThDate2DBDate
                    ' before it is sent.
                    SqlCmdUpdateCS_SELECTED_TABLE.Parameters("@p_PURCHASE_DATE").Value = DateFunction.ThDate2DBDate(dr("PURCHASE_DATE").ToString)
                    SqlCmdUpdateCS_SELECTED_TABLE.Parameters("@p_RECEIVE_NO").Value = dr("RECEIVE_NO")
                    SqlCmdUpdateCS_SELECTED_TABLE.Parameters("@p_MAKER_NAME").Value = dr("MAKER_NAME")
                    SqlCmdUpdateCS_SELECTED_TABLE.Parameters("@p_VESSEL_NAME").Value = dr("VESSEL_NAME")
                    SqlCmdUpdateCS_SELECTED_TABLE.Parameters("@p_MARK_NOS").Value = dr("MARK_NOS")
                    SqlCmdUpdateCS_SELECTED_TABLE.Parameters("@p_LC_NO").Value = dr("LC_NO")
                    SqlCmdUpdateCS_SELECTED_TABLE.Parameters("@p_INVOICE_NO").Value = dr("INVOICE_NO")
                    SqlCmdUpdateCS_SELECTED_TABLE.Parameters("@p_MAT_ABV").Value = dr("MAT_ABV")
                    SqlCmdUpdateCS_SELECTED_TABLE.Parameters("@p_MAT_SPEC").Value = dr("MAT_SPEC")
                    SqlCmdUpdateCS_SELECTED_TABLE.Parameters("@p_SIZE").Value = dr("SIZE")
                    SqlCmdUpdateCS_SELECTED_TABLE.Parameters("@p_QTY").Value = dr("QTY")
                    SqlCmdUpdateCS_SELECTED_TABLE.Parameters("@p_WT").Value = dr("WT")
                    SqlCmdUpdateCS_SELECTED_TABLE.Parameters("@p_AMOUNT").Value = dr("AMOUNT")
                    SqlCmdUpdateCS_SELECTED_TABLE.Parameters("@p_TAX").Value = dr("TAX")
                    SqlCmdUpdateCS_SELECTED_TABLE.Parameters("@p_TOTAL_AMT").Value = dr("TOTAL_AMT")

                    SqlCmdUpdateCS_SELECTED_TABLE.ExecuteNonQuery()
                End If
            Next

            SqlTran.Commit()

            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
            BlnComplete = True

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' The reload happens only after a successful commit and outside the Try, when the
        ' connection is already closed, so Fill opens it again by itself.
        If BlnComplete Then
            LoadTable()
        End If

    End Sub


    ''' <summary>
    ''' Also blanks the year and month, so View, Save and the report need new input.
    ''' </summary>
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        TbxYEAR.Text = ""
        TbxMONTH.Text = ""
    End Sub

    Private Sub BtnViewReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewReport.Click
        Try

            '<------ local report viewer
            ReportViewerMini1.ClearReport()
            ReportViewerMini1.Refresh()

            ' The report is rebuilt on every click after the previous one is cleared. Its year and
            ' month come from the text boxes, not from the grid rows.
            ReportViewerMini1.InitReport(New JALTETRA.CSR55)

            ReportViewerMini1.AddParameterWithValue("YEAR", TbxYEAR.Text.Trim)
            ReportViewerMini1.AddParameterWithValue("MONTH", TbxMONTH.Text.Trim)

            ReportViewerMini1.ViewReport()
            '------> local report viewer

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub
End Class
