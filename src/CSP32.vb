Imports System.Data.SqlClient

''' <summary>
''' A form that checks one branch's month before it is merged into head office, then runs the merge.
''' BtnCheck_Click stages the branch's chosen and previous month into the TEMP_ tables.
''' CheckOldMonth then compares the previous month with what head office holds, and CheckNewMonth
''' lists chosen-month head-office rows that staging lacks. Only when all three pass are the branch,
''' year and month stored in the Checked fields and BtnImport enabled. BtnImport_Click hands those
''' stored values to [CSP32_IMPORT_DATA]. Every step takes its turn on the one shared connection and
''' reports through WriteLog and a CSP32_DIALOG.
''' </summary>
Public Class CSP32

    ''' <summary>
    ''' One connection is shared by every method. Each method opens it and closes it in Finally, so
    ''' the methods must run one after another and never nested.
    ''' </summary>
    Dim sqlconn As New SqlConnection(GetAccountSqlConnString)
    ''' <summary>
    ''' Holds the head-office rows listed by CheckNewMonth and serves as the grid's data source.
    ''' </summary>
    Dim DT_InvoiceNew As New DataTable
    ''' <summary>
    ''' Written only by BtnCheck_Click after a passing check, and read by BtnImport_Click. With
    ''' CheckedYear and CheckedMonth it ties the import to the checked branch and period, even if
    ''' the lookup or text boxes are edited afterwards. Until the first passing check all three hold
    ''' the empty string, and BtnImport is still disabled then.
    ''' </summary>
    Dim CheckedBranch As String = ""
    ''' <summary>
    ''' Year text of the last passing check, trimmed from TbxYEAR, for example "2024".
    ''' </summary>
    Dim CheckedYear As String = ""
    ''' <summary>
    ''' Month text of the last passing check, trimmed from TbxMONTH, for example "3" rather than
    ''' "03".
    ''' </summary>
    Dim CheckedMonth As String = ""

    ''' <summary>
    ''' The branch list is fixed here. DB_TABLE is the server and database prefix put in front of
    ''' ".dbo.&lt;table&gt;" in the source queries, giving a four-part name.
    ''' </summary>
    Private Sub InitControl()
        ' A failure while building the list only shows a message box. If it comes before the
        ' binding, the lookup has no rows, so no branch can be picked and BtnCheck_Click stops at
        ' its branch test.
        Try
            Dim dt As New DataTable
            ' Columns added by name only are String columns, so GetColumnValue later returns text
            ' and the callers' ToString calls hand back the stored values unchanged.
            dt.Columns.Add("BRANCH_CODE")
            dt.Columns.Add("BRANCH_NAME")
            ' DB_TABLE is read in BtnCheck_Click and passed to staging as SOURCE_DB.
            dt.Columns.Add("DB_TABLE")
            ' BRANCH_CODE must stay one character, because staging writes it through a VarChar(1)
            ' parameter.
            dt.Rows.Add(New String() {"0", "SRIRACHA", "CSMS.ALVINOR_SRI"})
            ' "4" is the code BtnCheck_Click tests to stage through the stored procedure instead
            ' of the row-by-row copy.
            dt.Rows.Add(New String() {"4", "BRANCH2", "CSMN.ALVINOR_BRIVAVIO"})
            dt.Rows.Add(New String() {"8", "BOI AME", "CSMA.ALVINOR_AME"})

            ' With ValueMember set to BRANCH_CODE, EditValue holds the picked row's one-character
            ' code while the box shows BRANCH_NAME. GetColumnValue reads the other columns of that
            ' same row, which is how BtnCheck_Click gets DB_TABLE and the messages get the branch
            ' name.
            With LueBRANCH_CODE.Properties
                .DataSource = dt
                .DisplayMember = "BRANCH_NAME"
                .ValueMember = "BRANCH_CODE"
            End With
        Catch ex As Exception
            ' Only the message text is shown, and nothing is written to TbxLog.
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Defaults to the current month and year, and keeps Import off until a check passes.
    ''' </summary>
    Private Sub ClearControl()
        ' Month.ToString has no leading zero, so March gives "3". That matches the January test in
        ' BtnCheck_Click, which compares against "1".
        TbxMONTH.Text = Date.Now.Month.ToString
        ' Four-digit year text, which BtnCheck_Click reduces by one for January through Val.
        TbxYEAR.Text = Date.Now.Year.ToString

        ' A new empty table replaces the one from a previous check, so the grid starts blank.
        ' CheckNewMonth later clears and refills whichever table this field points to and rebinds
        ' the grid to it.
        DT_InvoiceNew = New DataTable
        ' The grid is bound to the new table at once, so it shows no rows from an earlier check.
        GridControl1.DataSource = DT_InvoiceNew

        BtnImport.Enabled = False
    End Sub
    ''' <summary>
    ''' Steps report here whenever they can carry on without stopping the user, so TbxLog keeps a
    ''' running record for the life of the form. ClearControl resets the date boxes and the grid but
    ''' leaves this log as it is.
    ''' </summary>
    Private Sub WriteLog(ByVal msg As String)
        ' Appends one line per call. HH is the 24-hour clock.
        TbxLog.Text &= Date.Now.ToString("dd/MM/yyyy HH:mm:ss") & " - " & msg & vbCrLf
        ' Moving the caret to the end and scrolling keeps the newest line in view. Refresh
        ' repaints at once, because the long work runs on the UI thread and the form would not
        ' repaint until it ends.
        TbxLog.Select(TbxLog.Text.Length, 1)
        TbxLog.ScrollToCaret()
        TbxLog.Refresh()
    End Sub
    ''' <summary>
    ''' Stages both months for branch "4" with one stored procedure call. It does not touch the
    ''' progress dialog.
    ''' </summary>
    Private Function ImportToTempTable(ByVal SOURCE_DB As String, ByVal Branch As String, ByVal Year As String, ByVal Month As String _
                                    , ByVal PreYear As String, ByVal PreMonth As String) As Boolean
        ' Stays False unless the procedure call returns without an exception. A failed open, a
        ' timeout or a server error all leave it False, and BtnCheck_Click then skips both checks.
        Dim result As Boolean = False

        Try
            ' Refresh so the wait cursor shows before the blocking call.
            Me.Cursor = Cursors.WaitCursor
            ' Refresh repaints the form so the cursor change shows before the call blocks the
            ' thread.
            Me.Refresh()
            ' Open sits inside Try, so a failure to connect is reported by the Catch. The Close in
            ' Finally then does nothing, because the connection never opened.
            sqlconn.Open()
            ' A fresh command from the shared connection, so no parameters are left over from
            ' another step.
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            ' 7200 seconds is two hours for the staging procedure. The row-by-row selects below
            ' allow 3600 seconds.
            sqlcmd.CommandTimeout = 7200
            ' With StoredProcedure the CommandText is a procedure name, and the parameters below
            ' are sent by name, so their order does not matter.
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[CSP32_IMPORT_TO_TEMP]"
            ' Year and month go as the text typed in the form, for example "2024" and "3".
            ' AddWithValue types them from the String values, and any conversion to numbers
            ' happens on the server.
            sqlcmd.Parameters.AddWithValue("@P_YEAR", Year)
            sqlcmd.Parameters.AddWithValue("@P_MONTH", Month)
            ' The _SE pair is the previous month worked out in BtnCheck_Click, for example 2023
            ' and 12 when the chosen month is 1/2024.
            sqlcmd.Parameters.AddWithValue("@P_YEAR_SE", PreYear)
            sqlcmd.Parameters.AddWithValue("@P_MONTH_SE", PreMonth)
            ' The branch code, which is one character from the lookup.
            sqlcmd.Parameters.AddWithValue("@P_BRANCH_CODE", Branch)
            ' Here the source prefix travels as a parameter value, so any use of it as an object
            ' name is left to the procedure. ImportToTempTable2 instead splices the same value
            ' into its query text.
            sqlcmd.Parameters.AddWithValue("@SOURCE_DB", SOURCE_DB)
            sqlcmd.ExecuteNonQuery()
            ' Set only after ExecuteNonQuery returns, so a call that runs past 7200 seconds still
            ' leaves the result False.
            result = True

            WriteLog("Import Data to Temp-Table Completed.")
        Catch ex As Exception
            ' The cursor is reset before the message box so the box does not appear under the wait
            ' cursor. Finally resets it again on the success path.
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            ' The same text goes to the log, so it is still visible after the message box is
            ' closed.
            WriteLog(ex.Message)
        Finally
            ' Reset on both paths, so the form never stays on the wait cursor after this step.
            Me.Cursor = Cursors.Default
            ' Closing frees the shared connection for CheckOldMonth, which opens it again for each
            ' table.
            sqlconn.Close()
        End Try

        ' BtnCheck_Click goes on to CheckOldMonth only when this is True.
        Return result
    End Function
    ''' <summary>
    ''' Copies the branch's invoices, general invoices and notes for the chosen and previous month
    ''' from SOURCE_DB into the TEMP_ tables, one table at a time. On the first error it shows and
    ''' logs the message and returns False.
    ''' </summary>
    Private Function ImportToTempTable2(ByVal SOURCE_DB As String, ByVal Branch As String, ByVal Year As String, ByVal Month As String _
                                    , ByVal PreYear As String, ByVal PreMonth As String, ByRef DG As CSP32_DIALOG) As Boolean
        ' Becomes True only after all seven tables are staged. The first exception jumps to Catch,
        ' and the tables after it are not touched.
        Dim result As Boolean = False

        Try
            ' The wait cursor covers all seven copies, since none of them yields the thread.
            Me.Cursor = Cursors.WaitCursor
            Me.Refresh()
            ' The connection stays open across all seven tables. Each Fill and Update below finds
            ' it open and leaves it open instead of opening and closing on its own.
            sqlconn.Open()
            ' Seven tables, each advancing the dialog by 7, add 49 to its bar. With 30 from
            ' CheckOldMonth and 15 from CheckNewMonth, the full run adds 94.
            Dim ImCmd As SqlCommand = sqlconn.CreateCommand

            'CS_DN_CN
            DG.ProgressBarControl1.Increment(7)
            ' The label names the table about to be read. The Refresh paints the dialog now,
            ' because the form's own thread is busy until the copy ends.
            DG.MsgLbl.Text = "Importing Data to Temp-Table [CS_DN_CN] ..."
            DG.Refresh()
            ' Reading and writing use separate adapters. Fill reads from the source through the
            ' four-part name, while Update writes to the unprefixed TEMP_ table in the
            ' connection's own database.
            Dim AddAdptA As New SqlDataAdapter
            ' The select command is created on the open shared connection, so Fill runs on it
            ' without opening another.
            AddAdptA.SelectCommand = sqlconn.CreateCommand
            ' One hour per read, against the two hours allowed for the one-call staging procedure.
            AddAdptA.SelectCommand.CommandTimeout = 3600
            ' Pulls both the chosen month and the previous one. The previous month feeds
            ' CheckOldMonth and the chosen month feeds CheckNewMonth. SOURCE_DB is spliced into
            ' the text because object names cannot be parameters; its value is the DB_TABLE entry
            ' picked in the lookup.
            AddAdptA.SelectCommand.CommandText = "" _
                                & " SELECT DC_NO, VAT_NO, CUST_CODE, CUST_NAME, TNAME, ADDRESS1, ADDRESS2, FLAG, DC_DATE, TOTAL_AMT, VAT, DC_AMT, REM1, REM2" _
                                & ", DESCRPT1, DESCRPT2, VAT_PCT, CONSIGN_FLAG, CANCEL_FLAG, USER_ID, UPDATE_DATE " _
                                & " FROM " & SOURCE_DB & ".dbo.CS_DN_CN " _
                                & " WHERE DC_NO IN " _
                                & " ( " _
                                & "   SELECT TRANS_NO " _
                                & "   FROM " & SOURCE_DB & ".dbo.CS_INVOICE_NEW " _
                                & "   WHERE BRANCH_CODE = @P_BRANCH_CODE " _
                                & "   AND ((YEAR = @P_YEAR AND MONTH = @P_MONTH) OR (YEAR = @P_YEAR_SE AND MONTH = @P_MONTH_SE)) " _
                                & "   AND (TRANS_TYPE = '3' OR TRANS_TYPE = '4') " _
                                & " ) " _
                                & " ORDER BY DC_NO "
            ' Each adapter gets a new command, so all five filter values are added again for every
            ' table. The same five names are used in each select.
            AddAdptA.SelectCommand.Parameters.AddWithValue("@P_BRANCH_CODE", Branch)
            AddAdptA.SelectCommand.Parameters.AddWithValue("@P_YEAR", Year)
            AddAdptA.SelectCommand.Parameters.AddWithValue("@P_MONTH", Month)
            AddAdptA.SelectCommand.Parameters.AddWithValue("@P_YEAR_SE", PreYear)
            AddAdptA.SelectCommand.Parameters.AddWithValue("@P_MONTH_SE", PreMonth)
            ' A fresh DataTable per table, so rows and columns from one copy never reach another.
            Dim DT As New DataTable
            ' Fill names the columns after the select list. The insert parameters below find their
            ' values by those names through SourceColumn, so the select list and those names have
            ' to be kept in step.
            AddAdptA.Fill(DT)
            For Each row As DataRow In DT.Rows
                ' Fill leaves every row Unchanged, so Update would send nothing. Marking each row
                ' Added makes the adapter run InsertCommand once per row.
                row.SetAdded()
            Next
            ' The staging table is emptied only after the source rows are already in memory, so a
            ' failed read leaves the earlier staging contents as they were. Each run replaces the
            ' table's rows and never appends to them.
            ImCmd.CommandText = "TRUNCATE TABLE TEMP_CS_DN_CN"
            ' ImCmd runs on the same open connection. TRUNCATE empties the whole staging table,
            ' not just this branch or month, so staging holds only the branch and the two months
            ' of the latest run.
            ImCmd.ExecuteNonQuery()
            ' Update runs the InsertCommand on its own connection, which is already open, so
            ' Update leaves it open for the next table.
            Dim ImAdptA As New SqlDataAdapter
            ' Only InsertCommand is set. That is enough, because every row was marked Added above.
            ImAdptA.InsertCommand = sqlconn.CreateCommand
            ' Columns and parameters are matched by name, so the column order here only has to
            ' agree with the VALUES list.
            ImAdptA.InsertCommand.CommandText = "" _
                                & " INSERT INTO TEMP_CS_DN_CN(DC_NO, VAT_NO, CUST_CODE, CUST_NAME, TNAME, ADDRESS1, ADDRESS2 " _
                                & " 	, FLAG, DC_DATE, TOTAL_AMT, VAT, DC_AMT, REM1, REM2, DESCRPT1, DESCRPT2, VAT_PCT, CONSIGN_FLAG, CANCEL_FLAG, USER_ID, UPDATE_DATE) " _
                                & " VALUES (@DC_NO, @VAT_NO, @CUST_CODE, @CUST_NAME, @TNAME, @ADDRESS1, @ADDRESS2 " _
                                & " 	, @FLAG, @DC_DATE, @TOTAL_AMT, @VAT, @DC_AMT, @REM1, @REM2, @DESCRPT1, @DESCRPT2, @VAT_PCT, @CONSIGN_FLAG, @CANCEL_FLAG, @USER_ID, @UPDATE_DATE)" _
                                & ""
            ' Size on a VarChar parameter caps what is sent. Longer values are cut to that many
            ' characters, so a 7-character CUST_CODE is sent as its first 5.
            ImAdptA.InsertCommand.Parameters.Add("@DC_NO", SqlDbType.VarChar, 20, "DC_NO")
            ImAdptA.InsertCommand.Parameters.Add("@VAT_NO", SqlDbType.VarChar, 50, "VAT_NO")
            ' CUST_CODE is capped at 5 characters in every staging table, matching the example in
            ' the comment above.
            ImAdptA.InsertCommand.Parameters.Add("@CUST_CODE", SqlDbType.VarChar, 5, "CUST_CODE")
            ImAdptA.InsertCommand.Parameters.Add("@CUST_NAME", SqlDbType.VarChar, 255, "CUST_NAME")
            ImAdptA.InsertCommand.Parameters.Add("@TNAME", SqlDbType.VarChar, 255, "TNAME")
            ImAdptA.InsertCommand.Parameters.Add("@ADDRESS1", SqlDbType.VarChar, 255, "ADDRESS1")
            ImAdptA.InsertCommand.Parameters.Add("@ADDRESS2", SqlDbType.VarChar, 255, "ADDRESS2")
            ' Flag columns go through VarChar(1) parameters, so a longer value would be cut to its
            ' first character.
            ImAdptA.InsertCommand.Parameters.Add("@FLAG", SqlDbType.VarChar, 1, "FLAG")
            ' The size argument caps VarChar text. For DateTime and Int it does not limit the
            ' value.
            ImAdptA.InsertCommand.Parameters.Add("@DC_DATE", SqlDbType.DateTime, 8, "DC_DATE")
            ' Amounts go as Decimal. Their values come straight from the source rows, so no
            ' rounding is applied here.
            ImAdptA.InsertCommand.Parameters.Add("@TOTAL_AMT", SqlDbType.Decimal, 9, "TOTAL_AMT")
            ImAdptA.InsertCommand.Parameters.Add("@VAT", SqlDbType.Decimal, 9, "VAT")
            ImAdptA.InsertCommand.Parameters.Add("@DC_AMT", SqlDbType.Decimal, 9, "DC_AMT")
            ImAdptA.InsertCommand.Parameters.Add("@REM1", SqlDbType.VarChar, 255, "REM1")
            ImAdptA.InsertCommand.Parameters.Add("@REM2", SqlDbType.VarChar, 255, "REM2")
            ImAdptA.InsertCommand.Parameters.Add("@DESCRPT1", SqlDbType.VarChar, 255, "DESCRPT1")
            ImAdptA.InsertCommand.Parameters.Add("@DESCRPT2", SqlDbType.VarChar, 255, "DESCRPT2")
            ImAdptA.InsertCommand.Parameters.Add("@VAT_PCT", SqlDbType.Decimal, 9, "VAT_PCT")
            ImAdptA.InsertCommand.Parameters.Add("@CONSIGN_FLAG", SqlDbType.VarChar, 1, "CONSIGN_FLAG")
            ImAdptA.InsertCommand.Parameters.Add("@CANCEL_FLAG", SqlDbType.VarChar, 1, "CANCEL_FLAG")
            ImAdptA.InsertCommand.Parameters.Add("@USER_ID", SqlDbType.VarChar, 255, "USER_ID")
            ' UPDATE_DATE is copied from the source row as it stands, not set to the time of the
            ' copy.
            ImAdptA.InsertCommand.Parameters.Add("@UPDATE_DATE", SqlDbType.DateTime, 8, "UPDATE_DATE")
            ' Rows go in one INSERT each on the shared connection, with no transaction. If a later
            ' table fails, the tables already done keep this run's rows and the rest keep the
            ' previous run's. The function then returns False, so no check runs on that mix.
            ImAdptA.Update(DT)
            ' One line per finished table, so after a failure the log shows which tables completed
            ' before it.
            WriteLog("IMPORT DATA TO TABLE TEMP_CS_DN_CN ... Completed")

            'CS_DN_CN_ITEM
            DG.ProgressBarControl1.Increment(7)
            ' Each table adds its 7 before its work starts, so the bar reflects tables begun, not
            ' tables finished.
            DG.MsgLbl.Text = "Importing Data to Temp-Table [CS_DN_CN_ITEM] ..."
            DG.Refresh()
            Dim AddAdptB As New SqlDataAdapter
            AddAdptB.SelectCommand = sqlconn.CreateCommand
            ' Same one-hour limit as the note headers.
            AddAdptB.SelectCommand.CommandTimeout = 3600
            ' Same header filter as the notes, so these are the lines of the notes just read,
            ' ordered by note number and then line number.
            AddAdptB.SelectCommand.CommandText = "" _
                                & " SELECT DC_NO, ITEM, CUST_CODE, FLAG, PRC_TYPE, DC_DATE, MAT_SPEC, SIZE, INV_NO " _
                                & ", DO_NO, QTY, WT, PRICE, OAMT, NAMT, CAMT, USER_ID, UPDATE_DATE " _
                                & " FROM " & SOURCE_DB & ".dbo.CS_DN_CN_ITEM " _
                                & " WHERE DC_NO IN " _
                                & " ( " _
                                & "   SELECT TRANS_NO " _
                                & "   FROM " & SOURCE_DB & ".dbo.CS_INVOICE_NEW " _
                                & "   WHERE BRANCH_CODE = @P_BRANCH_CODE " _
                                & "   AND ((YEAR = @P_YEAR AND MONTH = @P_MONTH) OR (YEAR = @P_YEAR_SE AND MONTH = @P_MONTH_SE)) " _
                                & "   AND (TRANS_TYPE = '3' OR TRANS_TYPE = '4') " _
                                & " ) " _
                                & " ORDER BY DC_NO, ITEM "
            ' The same five filter values, on this adapter's own command.
            AddAdptB.SelectCommand.Parameters.AddWithValue("@P_BRANCH_CODE", Branch)
            AddAdptB.SelectCommand.Parameters.AddWithValue("@P_YEAR", Year)
            AddAdptB.SelectCommand.Parameters.AddWithValue("@P_MONTH", Month)
            AddAdptB.SelectCommand.Parameters.AddWithValue("@P_YEAR_SE", PreYear)
            AddAdptB.SelectCommand.Parameters.AddWithValue("@P_MONTH_SE", PreMonth)
            Dim DT2 As New DataTable
            ' Fill runs on the open shared connection, just as the first table's read did.
            AddAdptB.Fill(DT2)
            For Each row As DataRow In DT2.Rows
                row.SetAdded()
            Next
            ' Each staging table is emptied right before its own insert, so the tables are
            ' replaced one at a time rather than all at the start.
            ImCmd.CommandText = "TRUNCATE TABLE TEMP_CS_DN_CN_ITEM"
            ImCmd.ExecuteNonQuery()
            Dim ImAdptB As New SqlDataAdapter
            ImAdptB.InsertCommand = sqlconn.CreateCommand
            ImAdptB.InsertCommand.CommandText = "" _
                                & " INSERT INTO TEMP_CS_DN_CN_ITEM(DC_NO, ITEM, CUST_CODE, FLAG, PRC_TYPE, DC_DATE, MAT_SPEC " _
                                & " 	, [SIZE], INV_NO, DO_NO, QTY, WT, PRICE, OAMT, NAMT, CAMT, USER_ID, UPDATE_DATE) " _
                                & " VALUES (@DC_NO, @ITEM, @CUST_CODE, @FLAG, @PRC_TYPE, @DC_DATE, @MAT_SPEC " _
                                & " 	, @SIZE, @INV_NO, @DO_NO, @QTY, @WT, @PRICE, @OAMT, @NAMT, @CAMT, @USER_ID, @UPDATE_DATE)" _
                                & ""
            ' DC_NO has the same 20-character cap as in TEMP_CS_DN_CN, so a line still matches its
            ' header after the copy.
            ImAdptB.InsertCommand.Parameters.Add("@DC_NO", SqlDbType.VarChar, 20, "DC_NO")
            ' ITEM goes as Int. Together with DC_NO, it is the sort key of this table.
            ImAdptB.InsertCommand.Parameters.Add("@ITEM", SqlDbType.Int, 4, "ITEM")
            ImAdptB.InsertCommand.Parameters.Add("@CUST_CODE", SqlDbType.VarChar, 5, "CUST_CODE")
            ImAdptB.InsertCommand.Parameters.Add("@FLAG", SqlDbType.VarChar, 1, "FLAG")
            ImAdptB.InsertCommand.Parameters.Add("@PRC_TYPE", SqlDbType.VarChar, 1, "PRC_TYPE")
            ImAdptB.InsertCommand.Parameters.Add("@DC_DATE", SqlDbType.DateTime, 8, "DC_DATE")
            ImAdptB.InsertCommand.Parameters.Add("@MAT_SPEC", SqlDbType.VarChar, 50, "MAT_SPEC")
            ' In the insert text SIZE is written as [SIZE]. The parameter name needs no brackets.
            ImAdptB.InsertCommand.Parameters.Add("@SIZE", SqlDbType.VarChar, 50, "SIZE")
            ImAdptB.InsertCommand.Parameters.Add("@INV_NO", SqlDbType.VarChar, 20, "INV_NO")
            ImAdptB.InsertCommand.Parameters.Add("@DO_NO", SqlDbType.VarChar, 20, "DO_NO")
            ImAdptB.InsertCommand.Parameters.Add("@QTY", SqlDbType.Decimal, 9, "QTY")
            ImAdptB.InsertCommand.Parameters.Add("@WT", SqlDbType.Decimal, 9, "WT")
            ImAdptB.InsertCommand.Parameters.Add("@PRICE", SqlDbType.Decimal, 9, "PRICE")
            ImAdptB.InsertCommand.Parameters.Add("@OAMT", SqlDbType.Decimal, 9, "OAMT")
            ImAdptB.InsertCommand.Parameters.Add("@NAMT", SqlDbType.Decimal, 9, "NAMT")
            ImAdptB.InsertCommand.Parameters.Add("@CAMT", SqlDbType.Decimal, 9, "CAMT")
            ' USER_ID accepts up to 255 characters in both note tables.
            ImAdptB.InsertCommand.Parameters.Add("@USER_ID", SqlDbType.VarChar, 255, "USER_ID")
            ImAdptB.InsertCommand.Parameters.Add("@UPDATE_DATE", SqlDbType.DateTime, 8, "UPDATE_DATE")
            ' Any row that the server rejects makes Update throw, which ends the run in Catch with
            ' this table only partly filled.
            ImAdptB.Update(DT2)
            WriteLog("IMPORT DATA TO TABLE TEMP_CS_DN_CN_ITEM ... Completed")

            'CS_GEN_INVOICE
            DG.ProgressBarControl1.Increment(7)
            ' The label and bar move to the third table only after the note lines are logged as
            ' done.
            DG.MsgLbl.Text = "Importing Data to Temp-Table [CS_GEN_INVOICE] ..."
            DG.Refresh()
            Dim AddAdptC As New SqlDataAdapter
            AddAdptC.SelectCommand = sqlconn.CreateCommand
            AddAdptC.SelectCommand.CommandTimeout = 3600
            ' General invoices are the headers with TRANS_TYPE '2'. The table's own YEAR and MONTH
            ' columns are copied, but the period is chosen through the header table's YEAR and
            ' MONTH.
            AddAdptC.SelectCommand.CommandText = "" _
                                & " SELECT INV_NO, VAT_NO, INV_DATE, VAT_PROCESS, INV_AMT, VAT_AMT, YEAR, MONTH" _
                                & ", CUST_CODE, CUST_NAME, THAI_NAME, ADDRESS1, ADDRESS2, DESCRIPTION, CANCEL_FLAG, USER_ID, UPDATE_DATE " _
                                & " FROM " & SOURCE_DB & ".dbo.CS_GEN_INVOICE " _
                                & " WHERE INV_NO IN " _
                                & " ( " _
                                & "   SELECT TRANS_NO " _
                                & "   FROM " & SOURCE_DB & ".dbo.CS_INVOICE_NEW " _
                                & "   WHERE BRANCH_CODE = @P_BRANCH_CODE " _
                                & "   AND ((YEAR = @P_YEAR AND MONTH = @P_MONTH) OR (YEAR = @P_YEAR_SE AND MONTH = @P_MONTH_SE)) " _
                                & "   AND (TRANS_TYPE = '2') " _
                                & " ) " _
                                & " ORDER BY INV_NO "
            ' The same five values again, on this adapter's own command.
            AddAdptC.SelectCommand.Parameters.AddWithValue("@P_BRANCH_CODE", Branch)
            AddAdptC.SelectCommand.Parameters.AddWithValue("@P_YEAR", Year)
            AddAdptC.SelectCommand.Parameters.AddWithValue("@P_MONTH", Month)
            AddAdptC.SelectCommand.Parameters.AddWithValue("@P_YEAR_SE", PreYear)
            AddAdptC.SelectCommand.Parameters.AddWithValue("@P_MONTH_SE", PreMonth)
            ' A new table for the general invoices.
            Dim DT3 As New DataTable
            AddAdptC.Fill(DT3)
            For Each row As DataRow In DT3.Rows
                row.SetAdded()
            Next
            ' Emptied only after the general invoices are in memory, so a failed read leaves this
            ' table as the previous run left it.
            ImCmd.CommandText = "TRUNCATE TABLE TEMP_CS_GEN_INVOICE"
            ImCmd.ExecuteNonQuery()
            Dim ImAdptC As New SqlDataAdapter
            ImAdptC.InsertCommand = sqlconn.CreateCommand
            ImAdptC.InsertCommand.CommandText = "" _
                                & " INSERT INTO TEMP_CS_GEN_INVOICE(INV_NO, VAT_NO, INV_DATE, VAT_PROCESS, INV_AMT, VAT_AMT " _
                                & " 	, YEAR, MONTH, CUST_CODE, CUST_NAME, THAI_NAME, ADDRESS1, ADDRESS2, DESCRIPTION, CANCEL_FLAG, USER_ID, UPDATE_DATE) " _
                                & " VALUES (@INV_NO, @VAT_NO, @INV_DATE, @VAT_PROCESS, @INV_AMT, @VAT_AMT " _
                                & " 	, @YEAR, @MONTH, @CUST_CODE, @CUST_NAME, @THAI_NAME, @ADDRESS1, @ADDRESS2, @DESCRIPTION, @CANCEL_FLAG, @USER_ID, @UPDATE_DATE)" _
                                & ""
            ' INV_NO is capped at 20 characters, as TRANS_NO is in TEMP_CS_INVOICE_NEW, so checks
            ' can still join them.
            ImAdptC.InsertCommand.Parameters.Add("@INV_NO", SqlDbType.VarChar, 20, "INV_NO")
            ' VAT_NO is capped at 20 characters here, against 50 for the note headers.
            ImAdptC.InsertCommand.Parameters.Add("@VAT_NO", SqlDbType.VarChar, 20, "VAT_NO")
            ImAdptC.InsertCommand.Parameters.Add("@INV_DATE", SqlDbType.DateTime, 8, "INV_DATE")
            ImAdptC.InsertCommand.Parameters.Add("@VAT_PROCESS", SqlDbType.VarChar, 1, "VAT_PROCESS")
            ImAdptC.InsertCommand.Parameters.Add("@INV_AMT", SqlDbType.Decimal, 9, "INV_AMT")
            ImAdptC.InsertCommand.Parameters.Add("@VAT_AMT", SqlDbType.Decimal, 9, "VAT_AMT")
            ' YEAR and MONTH of the general invoice go as Int.
            ImAdptC.InsertCommand.Parameters.Add("@YEAR", SqlDbType.Int, 4, "YEAR")
            ImAdptC.InsertCommand.Parameters.Add("@MONTH", SqlDbType.Int, 4, "MONTH")
            ImAdptC.InsertCommand.Parameters.Add("@CUST_CODE", SqlDbType.VarChar, 5, "CUST_CODE")
            ' Name and address caps here are 60, 60, 50 and 20 characters, so longer values are
            ' cut as they are copied.
            ImAdptC.InsertCommand.Parameters.Add("@CUST_NAME", SqlDbType.VarChar, 60, "CUST_NAME")
            ImAdptC.InsertCommand.Parameters.Add("@THAI_NAME", SqlDbType.VarChar, 60, "THAI_NAME")
            ImAdptC.InsertCommand.Parameters.Add("@ADDRESS1", SqlDbType.VarChar, 50, "ADDRESS1")
            ImAdptC.InsertCommand.Parameters.Add("@ADDRESS2", SqlDbType.VarChar, 20, "ADDRESS2")
            ImAdptC.InsertCommand.Parameters.Add("@DESCRIPTION", SqlDbType.VarChar, 255, "DESCRIPTION")
            ' CANCEL_FLAG is copied as it is. Cancelled rows are staged and counted like any other
            ' row.
            ImAdptC.InsertCommand.Parameters.Add("@CANCEL_FLAG", SqlDbType.VarChar, 1, "CANCEL_FLAG")
            ImAdptC.InsertCommand.Parameters.Add("@USER_ID", SqlDbType.VarChar, 255, "USER_ID")
            ImAdptC.InsertCommand.Parameters.Add("@UPDATE_DATE", SqlDbType.DateTime, 8, "UPDATE_DATE")
            ImAdptC.Update(DT3)
            WriteLog("IMPORT DATA TO TABLE TEMP_CS_GEN_INVOICE ... Completed")

            'CS_GEN_INVOICE_ITEM
            DG.ProgressBarControl1.Increment(7)
            ' Fourth table. The bar now stands 28 above where it started.
            DG.MsgLbl.Text = "Importing Data to Temp-Table [CS_GEN_INVOICE_ITEM] ..."
            DG.Refresh()
            Dim AddAdptD As New SqlDataAdapter
            AddAdptD.SelectCommand = sqlconn.CreateCommand
            AddAdptD.SelectCommand.CommandTimeout = 3600
            ' Lines of the type '2' invoices, ordered by invoice number only.
            AddAdptD.SelectCommand.CommandText = "" _
                                & " SELECT INV_NO, ITEM, INV_DATE, CUST_CODE, DESCRPT, INV_AMT, USER_ID, UPDATE_DATE " _
                                & " FROM " & SOURCE_DB & ".dbo.CS_GEN_INVOICE_ITEM " _
                                & " WHERE INV_NO IN " _
                                & " ( " _
                                & "   SELECT TRANS_NO " _
                                & "   FROM " & SOURCE_DB & ".dbo.CS_INVOICE_NEW " _
                                & "   WHERE BRANCH_CODE = @P_BRANCH_CODE " _
                                & "   AND ((YEAR = @P_YEAR AND MONTH = @P_MONTH) OR (YEAR = @P_YEAR_SE AND MONTH = @P_MONTH_SE)) " _
                                & "   AND (TRANS_TYPE = '2') " _
                                & " ) " _
                                & " ORDER BY INV_NO "
            ' The same five values on this adapter's own command.
            AddAdptD.SelectCommand.Parameters.AddWithValue("@P_BRANCH_CODE", Branch)
            AddAdptD.SelectCommand.Parameters.AddWithValue("@P_YEAR", Year)
            AddAdptD.SelectCommand.Parameters.AddWithValue("@P_MONTH", Month)
            AddAdptD.SelectCommand.Parameters.AddWithValue("@P_YEAR_SE", PreYear)
            AddAdptD.SelectCommand.Parameters.AddWithValue("@P_MONTH_SE", PreMonth)
            Dim DT4 As New DataTable
            AddAdptD.Fill(DT4)
            For Each row As DataRow In DT4.Rows
                row.SetAdded()
            Next
            ' Truncated just before its insert, like the tables before it.
            ImCmd.CommandText = "TRUNCATE TABLE TEMP_CS_GEN_INVOICE_ITEM"
            ImCmd.ExecuteNonQuery()
            Dim ImAdptD As New SqlDataAdapter
            ImAdptD.InsertCommand = sqlconn.CreateCommand
            ImAdptD.InsertCommand.CommandText = "" _
                                & " INSERT INTO TEMP_CS_GEN_INVOICE_ITEM(INV_NO, ITEM, INV_DATE, CUST_CODE, DESCRPT, INV_AMT, USER_ID, UPDATE_DATE) " _
                                & " VALUES (@INV_NO, @ITEM, @INV_DATE, @CUST_CODE, @DESCRPT, @INV_AMT, @USER_ID, @UPDATE_DATE)" _
                                & ""
            ' The invoice number links each line to its TEMP_CS_GEN_INVOICE header.
            ImAdptD.InsertCommand.Parameters.Add("@INV_NO", SqlDbType.VarChar, 20, "INV_NO")
            ImAdptD.InsertCommand.Parameters.Add("@ITEM", SqlDbType.Int, 4, "ITEM")
            ImAdptD.InsertCommand.Parameters.Add("@INV_DATE", SqlDbType.DateTime, 8, "INV_DATE")
            ImAdptD.InsertCommand.Parameters.Add("@CUST_CODE", SqlDbType.VarChar, 5, "CUST_CODE")
            ImAdptD.InsertCommand.Parameters.Add("@DESCRPT", SqlDbType.VarChar, 255, "DESCRPT")
            ImAdptD.InsertCommand.Parameters.Add("@INV_AMT", SqlDbType.Decimal, 9, "INV_AMT")
            ' USER_ID is capped at 10 characters from here on, while the note tables and
            ' TEMP_CS_GEN_INVOICE take up to 255.
            ImAdptD.InsertCommand.Parameters.Add("@USER_ID", SqlDbType.VarChar, 10, "USER_ID")
            ImAdptD.InsertCommand.Parameters.Add("@UPDATE_DATE", SqlDbType.DateTime, 8, "UPDATE_DATE")
            ImAdptD.Update(DT4)
            WriteLog("IMPORT DATA TO TABLE TEMP_CS_GEN_INVOICE_ITEM ... Completed")

            'CS_INVOICE
            DG.ProgressBarControl1.Increment(7)
            ' Fifth table. Standard invoices follow the general ones.
            DG.MsgLbl.Text = "Importing Data to Temp-Table [CS_INVOICE] ..."
            DG.Refresh()
            Dim AddAdptE As New SqlDataAdapter
            AddAdptE.SelectCommand = sqlconn.CreateCommand
            AddAdptE.SelectCommand.CommandTimeout = 3600
            ' Standard invoices are the headers with TRANS_TYPE '1'. INV_YEAR and INV_MONTH are
            ' copied as they are, and the period is chosen through the header table.
            AddAdptE.SelectCommand.CommandText = "" _
                                & " SELECT INV_NO, CONSIGN_FLAG, SERVICE_FLAG, INV_DATE, INV_TYPE, DO_TYPE, PRC_TYPE" _
                                & ", CUST_CODE, CONTRACT_NO, ORDER_NO, CREDIT, DUE_DATE, CUST_NAME, ADDRESS1, ADDRESS2, SALEMAN" _
                                & ", DO_AMT, INV_AMT, INV_YEAR, INV_MONTH, CANCEL_FLAG, INV_9DIGIT, BOI, VENDOR_CODE, T_QTY" _
                                & ", M_CODE, T_WT, VAT, USER_ID, UPDATE_DATE " _
                                & " FROM " & SOURCE_DB & ".dbo.CS_INVOICE " _
                                & " WHERE INV_NO IN " _
                                & " ( " _
                                & "   SELECT TRANS_NO " _
                                & "   FROM " & SOURCE_DB & ".dbo.CS_INVOICE_NEW " _
                                & "   WHERE BRANCH_CODE = @P_BRANCH_CODE " _
                                & "   AND ((YEAR = @P_YEAR AND MONTH = @P_MONTH) OR (YEAR = @P_YEAR_SE AND MONTH = @P_MONTH_SE)) " _
                                & "   AND (TRANS_TYPE = '1') " _
                                & " ) " _
                                & " ORDER BY INV_NO "
            ' The same five values on this adapter's own command.
            AddAdptE.SelectCommand.Parameters.AddWithValue("@P_BRANCH_CODE", Branch)
            AddAdptE.SelectCommand.Parameters.AddWithValue("@P_YEAR", Year)
            AddAdptE.SelectCommand.Parameters.AddWithValue("@P_MONTH", Month)
            AddAdptE.SelectCommand.Parameters.AddWithValue("@P_YEAR_SE", PreYear)
            AddAdptE.SelectCommand.Parameters.AddWithValue("@P_MONTH_SE", PreMonth)
            ' A new table for the standard invoices.
            Dim DT5 As New DataTable
            AddAdptE.Fill(DT5)
            For Each row As DataRow In DT5.Rows
                row.SetAdded()
            Next
            ' Truncated only after the read succeeded.
            ImCmd.CommandText = "TRUNCATE TABLE TEMP_CS_INVOICE"
            ImCmd.ExecuteNonQuery()
            Dim ImAdptE As New SqlDataAdapter
            ImAdptE.InsertCommand = sqlconn.CreateCommand
            ImAdptE.InsertCommand.CommandText = "" _
                                & " INSERT INTO TEMP_CS_INVOICE(INV_NO, CONSIGN_FLAG, SERVICE_FLAG, INV_DATE, INV_TYPE, DO_TYPE, PRC_TYPE, CUST_CODE, CONTRACT_NO " _
                                & " 	, ORDER_NO, CREDIT, DUE_DATE, CUST_NAME, ADDRESS1, ADDRESS2, SALEMAN, DO_AMT, INV_AMT, INV_YEAR, INV_MONTH, CANCEL_FLAG " _
                                & " 	, INV_9DIGIT, BOI, VENDOR_CODE, T_QTY, M_CODE, T_WT, VAT, USER_ID, UPDATE_DATE) " _
                                & " VALUES (@INV_NO, @CONSIGN_FLAG, @SERVICE_FLAG, @INV_DATE, @INV_TYPE, @DO_TYPE, @PRC_TYPE, @CUST_CODE, @CONTRACT_NO " _
                                & " 	, @ORDER_NO, @CREDIT, @DUE_DATE, @CUST_NAME, @ADDRESS1, @ADDRESS2, @SALEMAN, @DO_AMT, @INV_AMT, @INV_YEAR, @INV_MONTH, @CANCEL_FLAG " _
                                & " 	, @INV_9DIGIT, @BOI, @VENDOR_CODE, @T_QTY, @M_CODE, @T_WT, @VAT, @USER_ID, @UPDATE_DATE)" _
                                & ""
            ' INV_NO is capped at 20 characters, matching TRANS_NO in the header staging.
            ImAdptE.InsertCommand.Parameters.Add("@INV_NO", SqlDbType.VarChar, 20, "INV_NO")
            ImAdptE.InsertCommand.Parameters.Add("@CONSIGN_FLAG", SqlDbType.VarChar, 1, "CONSIGN_FLAG")
            ImAdptE.InsertCommand.Parameters.Add("@SERVICE_FLAG", SqlDbType.VarChar, 1, "SERVICE_FLAG")
            ImAdptE.InsertCommand.Parameters.Add("@INV_DATE", SqlDbType.DateTime, 8, "INV_DATE")
            ImAdptE.InsertCommand.Parameters.Add("@INV_TYPE", SqlDbType.VarChar, 1, "INV_TYPE")
            ImAdptE.InsertCommand.Parameters.Add("@DO_TYPE", SqlDbType.VarChar, 1, "DO_TYPE")
            ImAdptE.InsertCommand.Parameters.Add("@PRC_TYPE", SqlDbType.VarChar, 1, "PRC_TYPE")
            ImAdptE.InsertCommand.Parameters.Add("@CUST_CODE", SqlDbType.VarChar, 5, "CUST_CODE")
            ImAdptE.InsertCommand.Parameters.Add("@CONTRACT_NO", SqlDbType.VarChar, 50, "CONTRACT_NO")
            ImAdptE.InsertCommand.Parameters.Add("@ORDER_NO", SqlDbType.VarChar, 50, "ORDER_NO")
            ' CREDIT goes as Int.
            ImAdptE.InsertCommand.Parameters.Add("@CREDIT", SqlDbType.Int, 4, "CREDIT")
            ImAdptE.InsertCommand.Parameters.Add("@DUE_DATE", SqlDbType.DateTime, 8, "DUE_DATE")
            ImAdptE.InsertCommand.Parameters.Add("@CUST_NAME", SqlDbType.VarChar, 50, "CUST_NAME")
            ImAdptE.InsertCommand.Parameters.Add("@ADDRESS1", SqlDbType.VarChar, 50, "ADDRESS1")
            ImAdptE.InsertCommand.Parameters.Add("@ADDRESS2", SqlDbType.VarChar, 50, "ADDRESS2")
            ImAdptE.InsertCommand.Parameters.Add("@SALEMAN", SqlDbType.VarChar, 50, "SALEMAN")
            ImAdptE.InsertCommand.Parameters.Add("@DO_AMT", SqlDbType.Decimal, 9, "DO_AMT")
            ImAdptE.InsertCommand.Parameters.Add("@INV_AMT", SqlDbType.Decimal, 9, "INV_AMT")
            ImAdptE.InsertCommand.Parameters.Add("@INV_YEAR", SqlDbType.Int, 4, "INV_YEAR")
            ImAdptE.InsertCommand.Parameters.Add("@INV_MONTH", SqlDbType.Int, 4, "INV_MONTH")
            ImAdptE.InsertCommand.Parameters.Add("@CANCEL_FLAG", SqlDbType.VarChar, 1, "CANCEL_FLAG")
            ImAdptE.InsertCommand.Parameters.Add("@INV_9DIGIT", SqlDbType.VarChar, 50, "INV_9DIGIT")
            ' BOI is sent as text of up to 50 characters.
            ImAdptE.InsertCommand.Parameters.Add("@BOI", SqlDbType.VarChar, 50, "BOI")
            ImAdptE.InsertCommand.Parameters.Add("@VENDOR_CODE", SqlDbType.VarChar, 20, "VENDOR_CODE")
            ImAdptE.InsertCommand.Parameters.Add("@T_QTY", SqlDbType.Decimal, 9, "T_QTY")
            ImAdptE.InsertCommand.Parameters.Add("@M_CODE", SqlDbType.VarChar, 50, "M_CODE")
            ImAdptE.InsertCommand.Parameters.Add("@T_WT", SqlDbType.Decimal, 9, "T_WT")
            ImAdptE.InsertCommand.Parameters.Add("@VAT", SqlDbType.Decimal, 9, "VAT")
            ImAdptE.InsertCommand.Parameters.Add("@USER_ID", SqlDbType.VarChar, 10, "USER_ID")
            ImAdptE.InsertCommand.Parameters.Add("@UPDATE_DATE", SqlDbType.DateTime, 8, "UPDATE_DATE")
            ImAdptE.Update(DT5)
            WriteLog("IMPORT DATA TO TABLE TEMP_CS_INVOICE ... Completed")

            'CS_INVOICE_ITEM
            DG.ProgressBarControl1.Increment(7)
            ' Sixth table, the lines of the standard invoices.
            DG.MsgLbl.Text = "Importing Data to Temp-Table [CS_INVOICE_ITEM] ..."
            DG.Refresh()
            Dim AddAdptF As New SqlDataAdapter
            AddAdptF.SelectCommand = sqlconn.CreateCommand
            AddAdptF.SelectCommand.CommandTimeout = 3600
            ' Lines of the type '1' invoices, ordered by invoice number and then line.
            AddAdptF.SelectCommand.CommandText = "" _
                                & " SELECT INV_NO, ITEM, CONSIGN_FLAG, NEW_FLAG, CHGSPEC_FLAG, SERVICE_FLAG, INV_TYPE, DO_TYPE, PRC_TYPE" _
                                & ", INV_DATE, CUST_CODE, CREDIT, DUE_DATE, SALEMAN, PART_CODE, MAT_NO, MAT_CODE, MAT_ABV, PACK_NO, SIZE, MC_CODE, MC_LINE" _
                                & ", DO_QTY, DO_WT, INV_QTY, INV_WT, PRICE, DO_AMT, INV_AMT, INV_YEAR, INV_MONTH, CANCEL_FLAG, OLD_QTY, OLD_WT, NPRICE" _
                                & ", P_FLAG, USER_ID, UPDATE_DATE " _
                                & " FROM " & SOURCE_DB & ".dbo.CS_INVOICE_ITEM " _
                                & " WHERE INV_NO IN " _
                                & " ( " _
                                & "   SELECT TRANS_NO " _
                                & "   FROM " & SOURCE_DB & ".dbo.CS_INVOICE_NEW " _
                                & "   WHERE BRANCH_CODE = @P_BRANCH_CODE " _
                                & "   AND ((YEAR = @P_YEAR AND MONTH = @P_MONTH) OR (YEAR = @P_YEAR_SE AND MONTH = @P_MONTH_SE)) " _
                                & "   AND (TRANS_TYPE = '1') " _
                                & " ) " _
                                & " ORDER BY INV_NO, ITEM "
            ' The same five values on this adapter's own command.
            AddAdptF.SelectCommand.Parameters.AddWithValue("@P_BRANCH_CODE", Branch)
            AddAdptF.SelectCommand.Parameters.AddWithValue("@P_YEAR", Year)
            AddAdptF.SelectCommand.Parameters.AddWithValue("@P_MONTH", Month)
            AddAdptF.SelectCommand.Parameters.AddWithValue("@P_YEAR_SE", PreYear)
            AddAdptF.SelectCommand.Parameters.AddWithValue("@P_MONTH_SE", PreMonth)
            ' A new table for the invoice lines.
            Dim DT6 As New DataTable
            AddAdptF.Fill(DT6)
            For Each row As DataRow In DT6.Rows
                row.SetAdded()
            Next
            ' Truncated only after the lines are in memory.
            ImCmd.CommandText = "TRUNCATE TABLE TEMP_CS_INVOICE_ITEM"
            ImCmd.ExecuteNonQuery()
            Dim ImAdptF As New SqlDataAdapter
            ImAdptF.InsertCommand = sqlconn.CreateCommand
            ImAdptF.InsertCommand.CommandText = "" _
                                & " INSERT INTO TEMP_CS_INVOICE_ITEM(INV_NO, ITEM, CONSIGN_FLAG, NEW_FLAG, CHGSPEC_FLAG, SERVICE_FLAG, INV_TYPE, DO_TYPE, PRC_TYPE " _
                                & " 	, INV_DATE, CUST_CODE, CREDIT, DUE_DATE, SALEMAN, PART_CODE, MAT_NO, MAT_CODE, MAT_ABV, PACK_NO, SIZE, MC_CODE, MC_LINE " _
                                & " 	, DO_QTY, DO_WT, INV_QTY, INV_WT, PRICE, DO_AMT, INV_AMT, INV_YEAR, INV_MONTH, CANCEL_FLAG, OLD_QTY, OLD_WT, NPRICE " _
                                & " 	, P_FLAG, USER_ID, UPDATE_DATE) " _
                                & " VALUES (@INV_NO, @ITEM, @CONSIGN_FLAG, @NEW_FLAG, @CHGSPEC_FLAG, @SERVICE_FLAG, @INV_TYPE, @DO_TYPE, @PRC_TYPE " _
                                & " 	, @INV_DATE, @CUST_CODE, @CREDIT, @DUE_DATE, @SALEMAN, @PART_CODE, @MAT_NO, @MAT_CODE, @MAT_ABV, @PACK_NO, @SIZE, @MC_CODE, @MC_LINE " _
                                & " 	, @DO_QTY, @DO_WT, @INV_QTY, @INV_WT, @PRICE, @DO_AMT, @INV_AMT, @INV_YEAR, @INV_MONTH, @CANCEL_FLAG, @OLD_QTY, @OLD_WT, @NPRICE " _
                                & " 	, @P_FLAG, @USER_ID, @UPDATE_DATE)" _
                                & ""
            ' Parameter names match the select columns one for one, so each row's values are found
            ' by name.
            ImAdptF.InsertCommand.Parameters.Add("@INV_NO", SqlDbType.VarChar, 20, "INV_NO")
            ImAdptF.InsertCommand.Parameters.Add("@ITEM", SqlDbType.Int, 4, "ITEM")
            ImAdptF.InsertCommand.Parameters.Add("@CONSIGN_FLAG", SqlDbType.VarChar, 1, "CONSIGN_FLAG")
            ImAdptF.InsertCommand.Parameters.Add("@NEW_FLAG", SqlDbType.VarChar, 1, "NEW_FLAG")
            ImAdptF.InsertCommand.Parameters.Add("@CHGSPEC_FLAG", SqlDbType.VarChar, 1, "CHGSPEC_FLAG")
            ImAdptF.InsertCommand.Parameters.Add("@SERVICE_FLAG", SqlDbType.VarChar, 1, "SERVICE_FLAG")
            ImAdptF.InsertCommand.Parameters.Add("@INV_TYPE", SqlDbType.VarChar, 1, "INV_TYPE")
            ImAdptF.InsertCommand.Parameters.Add("@DO_TYPE", SqlDbType.VarChar, 1, "DO_TYPE")
            ImAdptF.InsertCommand.Parameters.Add("@PRC_TYPE", SqlDbType.VarChar, 1, "PRC_TYPE")
            ImAdptF.InsertCommand.Parameters.Add("@INV_DATE", SqlDbType.DateTime, 8, "INV_DATE")
            ImAdptF.InsertCommand.Parameters.Add("@CUST_CODE", SqlDbType.VarChar, 5, "CUST_CODE")
            ImAdptF.InsertCommand.Parameters.Add("@CREDIT", SqlDbType.Int, 4, "CREDIT")
            ImAdptF.InsertCommand.Parameters.Add("@DUE_DATE", SqlDbType.DateTime, 8, "DUE_DATE")
            ImAdptF.InsertCommand.Parameters.Add("@SALEMAN", SqlDbType.VarChar, 50, "SALEMAN")
            ImAdptF.InsertCommand.Parameters.Add("@PART_CODE", SqlDbType.VarChar, 10, "PART_CODE")
            ImAdptF.InsertCommand.Parameters.Add("@MAT_NO", SqlDbType.VarChar, 30, "MAT_NO")
            ImAdptF.InsertCommand.Parameters.Add("@MAT_CODE", SqlDbType.VarChar, 10, "MAT_CODE")
            ' MAT_ABV is capped at 5 characters, like CUST_CODE.
            ImAdptF.InsertCommand.Parameters.Add("@MAT_ABV", SqlDbType.VarChar, 5, "MAT_ABV")
            ImAdptF.InsertCommand.Parameters.Add("@PACK_NO", SqlDbType.VarChar, 30, "PACK_NO")
            ImAdptF.InsertCommand.Parameters.Add("@SIZE", SqlDbType.VarChar, 50, "SIZE")
            ImAdptF.InsertCommand.Parameters.Add("@MC_CODE", SqlDbType.VarChar, 10, "MC_CODE")
            ImAdptF.InsertCommand.Parameters.Add("@MC_LINE", SqlDbType.VarChar, 10, "MC_LINE")
            ImAdptF.InsertCommand.Parameters.Add("@DO_QTY", SqlDbType.Decimal, 9, "DO_QTY")
            ImAdptF.InsertCommand.Parameters.Add("@DO_WT", SqlDbType.Decimal, 9, "DO_WT")
            ImAdptF.InsertCommand.Parameters.Add("@INV_QTY", SqlDbType.Decimal, 9, "INV_QTY")
            ImAdptF.InsertCommand.Parameters.Add("@INV_WT", SqlDbType.Decimal, 9, "INV_WT")
            ImAdptF.InsertCommand.Parameters.Add("@PRICE", SqlDbType.Decimal, 9, "PRICE")
            ImAdptF.InsertCommand.Parameters.Add("@DO_AMT", SqlDbType.Decimal, 9, "DO_AMT")
            ImAdptF.InsertCommand.Parameters.Add("@INV_AMT", SqlDbType.Decimal, 9, "INV_AMT")
            ImAdptF.InsertCommand.Parameters.Add("@INV_YEAR", SqlDbType.Int, 4, "INV_YEAR")
            ImAdptF.InsertCommand.Parameters.Add("@INV_MONTH", SqlDbType.Int, 4, "INV_MONTH")
            ImAdptF.InsertCommand.Parameters.Add("@CANCEL_FLAG", SqlDbType.VarChar, 1, "CANCEL_FLAG")
            ImAdptF.InsertCommand.Parameters.Add("@OLD_QTY", SqlDbType.Decimal, 9, "OLD_QTY")
            ImAdptF.InsertCommand.Parameters.Add("@OLD_WT", SqlDbType.Decimal, 9, "OLD_WT")
            ImAdptF.InsertCommand.Parameters.Add("@NPRICE", SqlDbType.Decimal, 9, "NPRICE")
            ImAdptF.InsertCommand.Parameters.Add("@P_FLAG", SqlDbType.VarChar, 1, "P_FLAG")
            ImAdptF.InsertCommand.Parameters.Add("@USER_ID", SqlDbType.VarChar, 10, "USER_ID")
            ImAdptF.InsertCommand.Parameters.Add("@UPDATE_DATE", SqlDbType.DateTime, 8, "UPDATE_DATE")
            ' Each line is inserted as its own statement on the open connection.
            ImAdptF.Update(DT6)
            WriteLog("IMPORT DATA TO TABLE TEMP_CS_INVOICE_ITEM ... Completed")

            'CS_INVOICE_NEW
            DG.ProgressBarControl1.Increment(7)
            ' Seventh and last table. After this Increment the bar stands 49 above where it began.
            DG.MsgLbl.Text = "Importing Data to Temp-Table [CS_INVOICE_NEW] ..."
            DG.Refresh()
            ' Headers come last, so TEMP_CS_INVOICE_NEW is replaced only after every detail table
            ' has been. Both checks pick out staged rows through this table.
            Dim AddAdptG As New SqlDataAdapter
            AddAdptG.SelectCommand = sqlconn.CreateCommand
            AddAdptG.SelectCommand.CommandTimeout = 3600
            ' Headers for both months and all four types. The detail tables above were chosen
            ' through this same filter on the source headers, so the staged details belong to
            ' staged headers.
            AddAdptG.SelectCommand.CommandText = "" _
                                & " SELECT TRANS_TYPE, TRANS_NO, TRANS_DATE, DUE_DATE, VAT_NO, BRANCH_CODE, TRANS_FILE, CUST_CODE" _
                                & ", TRANS_AMT, VAT_AMT, YEAR, MONTH, REMARK, BILL_NO, RCV_FLAG, CANCEL_FLAG, CANCEL_DATE, USER_ID, UPDATE_DATE, LOCK_FLAG " _
                                & " FROM " & SOURCE_DB & ".dbo.CS_INVOICE_NEW " _
                                & " WHERE BRANCH_CODE = @P_BRANCH_CODE " _
                                & " AND ((YEAR = @P_YEAR AND MONTH = @P_MONTH) OR (YEAR = @P_YEAR_SE AND MONTH = @P_MONTH_SE)) " _
                                & " AND (TRANS_TYPE IN ('1','2','3','4')) " _
                                & " ORDER BY TRANS_TYPE, TRANS_NO "
            ' The same five values on this adapter's own command.
            AddAdptG.SelectCommand.Parameters.AddWithValue("@P_BRANCH_CODE", Branch)
            AddAdptG.SelectCommand.Parameters.AddWithValue("@P_YEAR", Year)
            AddAdptG.SelectCommand.Parameters.AddWithValue("@P_MONTH", Month)
            AddAdptG.SelectCommand.Parameters.AddWithValue("@P_YEAR_SE", PreYear)
            AddAdptG.SelectCommand.Parameters.AddWithValue("@P_MONTH_SE", PreMonth)
            ' A new table for the headers.
            Dim DT7 As New DataTable
            AddAdptG.Fill(DT7)
            For Each row As DataRow In DT7.Rows
                row.SetAdded()
            Next
            ' If any earlier table failed, this truncate is never reached, and the previous run's
            ' headers stay in place.
            ImCmd.CommandText = "TRUNCATE TABLE TEMP_CS_INVOICE_NEW"
            ImCmd.ExecuteNonQuery()
            Dim ImAdptG As New SqlDataAdapter
            ImAdptG.InsertCommand = sqlconn.CreateCommand
            ImAdptG.InsertCommand.CommandText = "" _
                                & " INSERT INTO TEMP_CS_INVOICE_NEW(TRANS_TYPE, TRANS_NO, TRANS_DATE, DUE_DATE, VAT_NO, BRANCH_CODE, TRANS_FILE, CUST_CODE, TRANS_AMT, VAT_AMT " _
                                & " 	, YEAR, MONTH, REMARK, BILL_NO, RCV_FLAG, CANCEL_FLAG, CANCEL_DATE, USER_ID, UPDATE_DATE, LOCK_FLAG) " _
                                & " VALUES (@TRANS_TYPE, @TRANS_NO, @TRANS_DATE, @DUE_DATE, @VAT_NO, @BRANCH_CODE, @TRANS_FILE, @CUST_CODE, @TRANS_AMT, @VAT_AMT " _
                                & " 	, @YEAR, @MONTH, @REMARK, @BILL_NO, @RCV_FLAG, @CANCEL_FLAG, @CANCEL_DATE, @USER_ID, @UPDATE_DATE, @LOCK_FLAG)" _
                                & ""
            ' TRANS_TYPE is one character, matching the '1' to '4' filters used here and in both
            ' checks.
            ImAdptG.InsertCommand.Parameters.Add("@TRANS_TYPE", SqlDbType.VarChar, 1, "TRANS_TYPE")
            ' TRANS_NO is the key the checks join to INV_NO and DC_NO in the detail tables.
            ImAdptG.InsertCommand.Parameters.Add("@TRANS_NO", SqlDbType.VarChar, 20, "TRANS_NO")
            ImAdptG.InsertCommand.Parameters.Add("@TRANS_DATE", SqlDbType.DateTime, 8, "TRANS_DATE")
            ImAdptG.InsertCommand.Parameters.Add("@DUE_DATE", SqlDbType.DateTime, 8, "DUE_DATE")
            ImAdptG.InsertCommand.Parameters.Add("@VAT_NO", SqlDbType.VarChar, 20, "VAT_NO")
            ImAdptG.InsertCommand.Parameters.Add("@BRANCH_CODE", SqlDbType.VarChar, 1, "BRANCH_CODE")
            ImAdptG.InsertCommand.Parameters.Add("@TRANS_FILE", SqlDbType.VarChar, 1, "TRANS_FILE")
            ImAdptG.InsertCommand.Parameters.Add("@CUST_CODE", SqlDbType.VarChar, 5, "CUST_CODE")
            ImAdptG.InsertCommand.Parameters.Add("@TRANS_AMT", SqlDbType.Decimal, 9, "TRANS_AMT")
            ImAdptG.InsertCommand.Parameters.Add("@VAT_AMT", SqlDbType.Decimal, 9, "VAT_AMT")
            ' YEAR and MONTH go as Int. They are the columns the checks filter the staged period
            ' on.
            ImAdptG.InsertCommand.Parameters.Add("@YEAR", SqlDbType.Int, 4, "YEAR")
            ImAdptG.InsertCommand.Parameters.Add("@MONTH", SqlDbType.Int, 4, "MONTH")
            ImAdptG.InsertCommand.Parameters.Add("@REMARK", SqlDbType.VarChar, 50, "REMARK")
            ' BILL_NO and RCV_FLAG are staged too. CheckNewMonth reads those two columns only from
            ' head office's CS_INVOICE_NEW.
            ImAdptG.InsertCommand.Parameters.Add("@BILL_NO", SqlDbType.VarChar, 20, "BILL_NO")
            ImAdptG.InsertCommand.Parameters.Add("@RCV_FLAG", SqlDbType.VarChar, 1, "RCV_FLAG")
            ImAdptG.InsertCommand.Parameters.Add("@CANCEL_FLAG", SqlDbType.VarChar, 1, "CANCEL_FLAG")
            ImAdptG.InsertCommand.Parameters.Add("@CANCEL_DATE", SqlDbType.DateTime, 8, "CANCEL_DATE")
            ImAdptG.InsertCommand.Parameters.Add("@USER_ID", SqlDbType.VarChar, 10, "USER_ID")
            ImAdptG.InsertCommand.Parameters.Add("@UPDATE_DATE", SqlDbType.DateTime, 8, "UPDATE_DATE")
            ImAdptG.InsertCommand.Parameters.Add("@LOCK_FLAG", SqlDbType.VarChar, 1, "LOCK_FLAG")
            ' After this Update the staging holds the headers and details of both months for this
            ' branch.
            ImAdptG.Update(DT7)
            WriteLog("IMPORT DATA TO TABLE TEMP_CS_INVOICE_NEW ... Completed")

            ' The same closing line the one-call path writes.
            WriteLog("Import Data to Temp-Table Completed.")
            ' Set only after all seven tables are done, so BtnCheck_Click moves on only after a
            ' complete copy.
            result = True
        Catch ex As Exception
            ' Reset before the message box so the box does not show under the wait cursor.
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            WriteLog(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
            ' Runs on both paths. On success it frees the connection for CheckOldMonth.
            sqlconn.Close()
        End Try

        Return result
    End Function
    ''' <summary>
    ''' Compares last month's staged branch rows with what head office already holds for that month,
    ''' table by table, using row count and amount sums. Returns True only when all six tables
    ''' agree.
    ''' </summary>
    Private Function CheckOldMonth(ByVal Branch As String, ByVal OldYear As String, ByVal OldMonth As String, ByRef DG As CSP32_DIALOG)
        ' result starts True and each block can only clear it, so every mismatching table is
        ' logged before the verdict. An exception in any block returns False at once and skips the
        ' remaining tables.
        Dim result As Boolean = True

        ' The wait cursor spans all six comparisons. Each early return resets it in its Catch, and
        ' the normal end resets it below.
        Me.Cursor = Cursors.WaitCursor
        Me.Refresh()

        'CS_INVOICE_NEW
        Dim table As String = "CS_INVOICE_NEW"

        ' Each table gets its own Try with Finally, so the connection is closed after every table
        ' whether its query worked or not.
        Try
            ' Six tables at 5 each add 30 to the dialog's bar.
            DG.ProgressBarControl1.Increment(5)
            ' The label names the table being compared. Refresh paints it because the thread stays
            ' busy.
            DG.MsgLbl.Text = "Comparing Old Month Data [" & table & "] ..."
            DG.Refresh()

            ' Each block opens and closes the shared connection itself. Closing it in Finally also
            ' ends the open reader, and that must happen before the next block can call Open
            ' again.
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            ' Each derived table returns one aggregate row, and the two are joined without a
            ' condition, so the result is a single row with staged figures beside head office
            ' figures. Neither side has a database prefix, so both are read from the database the
            ' shared connection opens. For example, 120 staged rows summing 50000.00 against 118
            ' head-office rows summing 49500.00 logs both a count and an amount mismatch.
            sqlcmd.CommandText = "" _
                                & " SELECT " _
                                & " 	A.RECORD_COUNT_TEMP, A.INV_AMT_TEMP, A.VAT_AMT_TEMP, " _
                                & " 	B.RECORD_COUNT, B.INV_AMT, B.VAT_AMT " _
                                & " FROM " _
                                & " (SELECT COUNT(*) RECORD_COUNT_TEMP, SUM(TRANS_AMT) INV_AMT_TEMP, SUM(VAT_AMT) VAT_AMT_TEMP " _
                                & " FROM TEMP_CS_INVOICE_NEW " _
                                & " WHERE BRANCH_CODE = @P_BRANCH_CODE " _
                                & " AND YEAR = @P_OLD_YEAR " _
                                & " AND MONTH = @P_OLD_MONTH " _
                                & " AND (TRANS_TYPE IN ('1','2','3','4'))) A, " _
                                & " (SELECT COUNT(*) RECORD_COUNT, SUM(TRANS_AMT) INV_AMT, SUM(VAT_AMT) VAT_AMT " _
                                & " FROM CS_INVOICE_NEW " _
                                & " WHERE BRANCH_CODE = @P_BRANCH_CODE " _
                                & " AND YEAR = @P_OLD_YEAR " _
                                & " AND MONTH = @P_OLD_MONTH " _
                                & " AND (TRANS_TYPE IN ('1','2','3','4'))) B " _
                                & ""
            ' The same branch and period filter both sides. Only the previous month is compared
            ' here, and the chosen month is left to CheckNewMonth.
            sqlcmd.Parameters.AddWithValue("@P_BRANCH_CODE", Branch)
            sqlcmd.Parameters.AddWithValue("@P_OLD_YEAR", OldYear)
            sqlcmd.Parameters.AddWithValue("@P_OLD_MONTH", OldMonth)
            ' The reader stays open until the Close in Finally.
            Dim sqlrdr As SqlDataReader = sqlcmd.ExecuteReader
            ' An aggregate without GROUP BY always returns one row, so Read is expected to succeed
            ' even for an empty month.
            If sqlrdr.Read Then
                ' The totals are compared as text. A side with no rows sums to DBNull, whose text
                ' is empty, so two empty sides match. Amounts must come back with the same scale,
                ' so 100.50 and 100.5 count as different.
                If sqlrdr("RECORD_COUNT_TEMP").ToString <> sqlrdr("RECORD_COUNT").ToString Then
                    ' A mismatch is logged and the method goes on to the amounts and the next
                    ' table instead of stopping.
                    WriteLog("Record Count Not Match on " & table & ".")
                    result = False
                End If
                ' INV_AMT_TEMP and INV_AMT are aliases of SUM(TRANS_AMT) here. Later blocks reuse
                ' the same aliases over other amount columns, so every block reads the same column
                ' names.
                If sqlrdr("INV_AMT_TEMP").ToString <> sqlrdr("INV_AMT").ToString Then
                    WriteLog("INV-Amount Not Match on " & table & ".")
                    result = False
                End If
                ' Here the VAT totals are the header table's VAT_AMT, summed on each side.
                If sqlrdr("VAT_AMT_TEMP").ToString <> sqlrdr("VAT_AMT").ToString Then
                    WriteLog("VAT-Amount Not Match on " & table & ".")
                    result = False
                End If
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
            WriteLog("Check Old Month Error - " & ex.Message)
            ' A Return inside Catch still runs Finally, so the connection is closed before False
            ' comes back.
            Return False
        Finally
            sqlconn.Close()
        End Try

        'CS_INVOICE
        table = "CS_INVOICE"

        Try
            ' Second table. The bar moves 5 before each comparison starts.
            DG.ProgressBarControl1.Increment(5)
            DG.MsgLbl.Text = "Comparing Old Month Data [" & table & "] ..."
            DG.Refresh()

            sqlconn.Open()
            ' A new command per block, so the parameters of the previous block do not carry over.
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            ' Staged rows are limited to last month through TEMP_CS_INVOICE_NEW, because staging
            ' also holds the chosen month. The head-office side applies the same filter on
            ' CS_INVOICE_NEW.
            sqlcmd.CommandText = "" _
                                & " SELECT " _
                                & " 	A.RECORD_COUNT_TEMP, A.INV_AMT_TEMP, A.VAT_AMT_TEMP, " _
                                & " 	B.RECORD_COUNT, B.INV_AMT, B.VAT_AMT " _
                                & " FROM " _
                                & " (SELECT COUNT(*) RECORD_COUNT_TEMP, SUM(INV_AMT) INV_AMT_TEMP, SUM(VAT) VAT_AMT_TEMP " _
                                & " FROM TEMP_CS_INVOICE " _
                                & " WHERE INV_NO IN  " _
                                & " ( " _
                                & "    SELECT TRANS_NO " _
                                & "    FROM TEMP_CS_INVOICE_NEW " _
                                & "    WHERE BRANCH_CODE = @P_BRANCH_CODE " _
                                & "    AND YEAR = @P_OLD_YEAR " _
                                & "    AND MONTH = @P_OLD_MONTH " _
                                & "    AND (TRANS_TYPE = '1') " _
                                & " )) A, " _
                                & " (SELECT COUNT(*) RECORD_COUNT, SUM(INV_AMT) INV_AMT, SUM(VAT) VAT_AMT " _
                                & " FROM CS_INVOICE " _
                                & " WHERE INV_NO IN  " _
                                & " ( " _
                                & "    SELECT TRANS_NO " _
                                & "    FROM CS_INVOICE_NEW " _
                                & "    WHERE BRANCH_CODE = @P_BRANCH_CODE " _
                                & "    AND YEAR = @P_OLD_YEAR " _
                                & "    AND MONTH = @P_OLD_MONTH " _
                                & "    AND (TRANS_TYPE = '1') " _
                                & " )) B " _
                                & ""
            ' The same three values fill the staged and head-office subqueries alike, since both
            ' use the same names.
            sqlcmd.Parameters.AddWithValue("@P_BRANCH_CODE", Branch)
            sqlcmd.Parameters.AddWithValue("@P_OLD_YEAR", OldYear)
            sqlcmd.Parameters.AddWithValue("@P_OLD_MONTH", OldMonth)
            ' The staged side is limited through TEMP_CS_INVOICE_NEW, so invoices whose header was
            ' not staged for last month are not counted.
            Dim sqlrdr As SqlDataReader = sqlcmd.ExecuteReader
            If sqlrdr.Read Then
                If sqlrdr("RECORD_COUNT_TEMP").ToString <> sqlrdr("RECORD_COUNT").ToString Then
                    WriteLog("Record Count Not Match on " & table & ".")
                    result = False
                End If
                ' For standard invoices both sides sum INV_AMT, and VAT is taken from the VAT
                ' column.
                If sqlrdr("INV_AMT_TEMP").ToString <> sqlrdr("INV_AMT").ToString Then
                    WriteLog("INV-Amount Not Match on " & table & ".")
                    result = False
                End If
                If sqlrdr("VAT_AMT_TEMP").ToString <> sqlrdr("VAT_AMT").ToString Then
                    WriteLog("VAT-Amount Not Match on " & table & ".")
                    result = False
                End If
            End If
        Catch ex As Exception
            ' This message box uses OkOnly, unlike the Critical style used by the staging steps.
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
            WriteLog("Check Old Month Error - " & ex.Message)
            Return False
        Finally
            ' Closed before the next block opens the connection again.
            sqlconn.Close()
        End Try

        'CS_INVOICE_ITEM
        table = "CS_INVOICE_ITEM"

        Try
            ' Third table.
            DG.ProgressBarControl1.Increment(5)
            DG.MsgLbl.Text = "Comparing Old Month Data [" & table & "] ..."
            DG.Refresh()

            sqlconn.Open()
            ' Each block builds its own command on the shared connection.
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            ' Item tables have no VAT column, so only the count and INV_AMT are compared.
            sqlcmd.CommandText = "" _
                                & " SELECT " _
                                & " 	A.RECORD_COUNT_TEMP, A.INV_AMT_TEMP, " _
                                & " 	B.RECORD_COUNT, B.INV_AMT " _
                                & " FROM " _
                                & " (SELECT COUNT(*) RECORD_COUNT_TEMP, SUM(INV_AMT) INV_AMT_TEMP " _
                                & " FROM TEMP_CS_INVOICE_ITEM " _
                                & " WHERE INV_NO IN  " _
                                & " ( " _
                                & "    SELECT TRANS_NO " _
                                & "    FROM TEMP_CS_INVOICE_NEW " _
                                & "    WHERE BRANCH_CODE = @P_BRANCH_CODE " _
                                & "    AND YEAR = @P_OLD_YEAR " _
                                & "    AND MONTH = @P_OLD_MONTH " _
                                & "    AND (TRANS_TYPE = '1') " _
                                & " )) A, " _
                                & " (SELECT COUNT(*) RECORD_COUNT, SUM(INV_AMT) INV_AMT " _
                                & " FROM CS_INVOICE_ITEM " _
                                & " WHERE INV_NO IN  " _
                                & " ( " _
                                & "    SELECT TRANS_NO " _
                                & "    FROM CS_INVOICE_NEW " _
                                & "    WHERE BRANCH_CODE = @P_BRANCH_CODE " _
                                & "    AND YEAR = @P_OLD_YEAR " _
                                & "    AND MONTH = @P_OLD_MONTH " _
                                & "    AND (TRANS_TYPE = '1') " _
                                & " )) B " _
                                & ""
            ' The same three values. Invoice lines are filtered through type '1' headers on both
            ' sides.
            sqlcmd.Parameters.AddWithValue("@P_BRANCH_CODE", Branch)
            sqlcmd.Parameters.AddWithValue("@P_OLD_YEAR", OldYear)
            sqlcmd.Parameters.AddWithValue("@P_OLD_MONTH", OldMonth)
            Dim sqlrdr As SqlDataReader = sqlcmd.ExecuteReader
            ' One row is returned even when neither side has lines, and then both counts are 0.
            If sqlrdr.Read Then
                If sqlrdr("RECORD_COUNT_TEMP").ToString <> sqlrdr("RECORD_COUNT").ToString Then
                    WriteLog("Record Count Not Match on " & table & ".")
                    result = False
                End If
                ' With no rows on either side, both sums are DBNull and both texts are empty, so
                ' they count as matching.
                If sqlrdr("INV_AMT_TEMP").ToString <> sqlrdr("INV_AMT").ToString Then
                    WriteLog("INV-Amount Not Match on " & table & ".")
                    result = False
                End If
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
            WriteLog("Check Old Month Error - " & ex.Message)
            ' Returns at once, so the remaining tables are not compared and no OK or Fail verdict
            ' is logged.
            Return False
        Finally
            ' Closes the reader and the connection before the general invoices are compared.
            sqlconn.Close()
        End Try

        'CS_GEN_INVOICE
        table = "CS_GEN_INVOICE"

        Try
            ' Fourth table.
            DG.ProgressBarControl1.Increment(5)
            DG.MsgLbl.Text = "Comparing Old Month Data [" & table & "] ..."
            DG.Refresh()

            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            ' For general invoices the amount columns are INV_AMT and VAT_AMT, matched through
            ' type '2' headers on both sides.
            sqlcmd.CommandText = "" _
                                & " SELECT " _
                                & " 	A.RECORD_COUNT_TEMP, A.INV_AMT_TEMP, A.VAT_AMT_TEMP, " _
                                & " 	B.RECORD_COUNT, B.INV_AMT, B.VAT_AMT " _
                                & " FROM " _
                                & " (SELECT COUNT(*) RECORD_COUNT_TEMP, SUM(INV_AMT) INV_AMT_TEMP, SUM(VAT_AMT) VAT_AMT_TEMP " _
                                & " FROM TEMP_CS_GEN_INVOICE " _
                                & " WHERE INV_NO IN  " _
                                & " ( " _
                                & "    SELECT TRANS_NO " _
                                & "    FROM TEMP_CS_INVOICE_NEW " _
                                & "    WHERE BRANCH_CODE = @P_BRANCH_CODE " _
                                & "    AND YEAR = @P_OLD_YEAR " _
                                & "    AND MONTH = @P_OLD_MONTH " _
                                & "    AND (TRANS_TYPE = '2') " _
                                & " )) A, " _
                                & " (SELECT COUNT(*) RECORD_COUNT, SUM(INV_AMT) INV_AMT, SUM(VAT_AMT) VAT_AMT " _
                                & " FROM CS_GEN_INVOICE " _
                                & " WHERE INV_NO IN  " _
                                & " ( " _
                                & "    SELECT TRANS_NO " _
                                & "    FROM CS_INVOICE_NEW " _
                                & "    WHERE BRANCH_CODE = @P_BRANCH_CODE " _
                                & "    AND YEAR = @P_OLD_YEAR " _
                                & "    AND MONTH = @P_OLD_MONTH " _
                                & "    AND (TRANS_TYPE = '2') " _
                                & " )) B " _
                                & ""
            sqlcmd.Parameters.AddWithValue("@P_BRANCH_CODE", Branch)
            sqlcmd.Parameters.AddWithValue("@P_OLD_YEAR", OldYear)
            sqlcmd.Parameters.AddWithValue("@P_OLD_MONTH", OldMonth)
            ' The reader stays open until Finally closes the connection.
            Dim sqlrdr As SqlDataReader = sqlcmd.ExecuteReader
            If sqlrdr.Read Then
                If sqlrdr("RECORD_COUNT_TEMP").ToString <> sqlrdr("RECORD_COUNT").ToString Then
                    WriteLog("Record Count Not Match on " & table & ".")
                    result = False
                End If
                If sqlrdr("INV_AMT_TEMP").ToString <> sqlrdr("INV_AMT").ToString Then
                    WriteLog("INV-Amount Not Match on " & table & ".")
                    result = False
                End If
                ' A VAT mismatch is logged separately, so a single table can log up to three
                ' lines.
                If sqlrdr("VAT_AMT_TEMP").ToString <> sqlrdr("VAT_AMT").ToString Then
                    WriteLog("VAT-Amount Not Match on " & table & ".")
                    result = False
                End If
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
            WriteLog("Check Old Month Error - " & ex.Message)
            Return False
        Finally
            ' Closed before the general invoice lines are compared.
            sqlconn.Close()
        End Try

        'CS_GEN_INVOICE_ITEM
        table = "CS_GEN_INVOICE_ITEM"

        Try
            ' Fifth table.
            DG.ProgressBarControl1.Increment(5)
            DG.MsgLbl.Text = "Comparing Old Month Data [" & table & "] ..."
            DG.Refresh()

            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            ' General invoice lines compare count and INV_AMT, matched through type '2' headers.
            sqlcmd.CommandText = "" _
                                & " SELECT " _
                                & " 	A.RECORD_COUNT_TEMP, A.INV_AMT_TEMP, " _
                                & " 	B.RECORD_COUNT, B.INV_AMT " _
                                & " FROM " _
                                & " (SELECT COUNT(*) RECORD_COUNT_TEMP, SUM(INV_AMT) INV_AMT_TEMP " _
                                & " FROM TEMP_CS_GEN_INVOICE_ITEM " _
                                & " WHERE INV_NO IN  " _
                                & " ( " _
                                & "    SELECT TRANS_NO " _
                                & "    FROM TEMP_CS_INVOICE_NEW " _
                                & "    WHERE BRANCH_CODE = @P_BRANCH_CODE " _
                                & "    AND YEAR = @P_OLD_YEAR " _
                                & "    AND MONTH = @P_OLD_MONTH " _
                                & "    AND (TRANS_TYPE = '2') " _
                                & " )) A, " _
                                & " (SELECT COUNT(*) RECORD_COUNT, SUM(INV_AMT) INV_AMT " _
                                & " FROM CS_GEN_INVOICE_ITEM " _
                                & " WHERE INV_NO IN  " _
                                & " ( " _
                                & "    SELECT TRANS_NO " _
                                & "    FROM CS_INVOICE_NEW " _
                                & "    WHERE BRANCH_CODE = @P_BRANCH_CODE " _
                                & "    AND YEAR = @P_OLD_YEAR " _
                                & "    AND MONTH = @P_OLD_MONTH " _
                                & "    AND (TRANS_TYPE = '2') " _
                                & " )) B " _
                                & ""
            sqlcmd.Parameters.AddWithValue("@P_BRANCH_CODE", Branch)
            sqlcmd.Parameters.AddWithValue("@P_OLD_YEAR", OldYear)
            sqlcmd.Parameters.AddWithValue("@P_OLD_MONTH", OldMonth)
            ' One aggregate row is expected.
            Dim sqlrdr As SqlDataReader = sqlcmd.ExecuteReader
            If sqlrdr.Read Then
                If sqlrdr("RECORD_COUNT_TEMP").ToString <> sqlrdr("RECORD_COUNT").ToString Then
                    WriteLog("Record Count Not Match on " & table & ".")
                    result = False
                End If
                ' Without a VAT column, this block can log at most two mismatch lines.
                If sqlrdr("INV_AMT_TEMP").ToString <> sqlrdr("INV_AMT").ToString Then
                    WriteLog("INV-Amount Not Match on " & table & ".")
                    result = False
                End If
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
            WriteLog("Check Old Month Error - " & ex.Message)
            Return False
        Finally
            ' Closed before the notes are compared.
            sqlconn.Close()
        End Try

        'CS_DN_CN
        table = "CS_DN_CN"

        Try
            ' Sixth and last table. The bar now totals 30 from this method.
            DG.ProgressBarControl1.Increment(5)
            DG.MsgLbl.Text = "Comparing Old Month Data [" & table & "] ..."
            DG.Refresh()

            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            ' Debit and credit notes, types '3' and '4', are compared together as one table, using
            ' TOTAL_AMT and VAT.
            sqlcmd.CommandText = "" _
                                & " SELECT " _
                                & " 	A.RECORD_COUNT_TEMP, A.INV_AMT_TEMP, A.VAT_AMT_TEMP, " _
                                & " 	B.RECORD_COUNT, B.INV_AMT, B.VAT_AMT " _
                                & " FROM " _
                                & " (SELECT COUNT(*) RECORD_COUNT_TEMP, SUM(TOTAL_AMT) INV_AMT_TEMP, SUM(VAT) VAT_AMT_TEMP " _
                                & " FROM TEMP_CS_DN_CN " _
                                & " WHERE DC_NO IN  " _
                                & " ( " _
                                & "    SELECT TRANS_NO " _
                                & "    FROM TEMP_CS_INVOICE_NEW " _
                                & "    WHERE BRANCH_CODE = @P_BRANCH_CODE " _
                                & "    AND YEAR = @P_OLD_YEAR " _
                                & "    AND MONTH = @P_OLD_MONTH " _
                                & "    AND (TRANS_TYPE = '3' OR TRANS_TYPE = '4') " _
                                & " )) A, " _
                                & " (SELECT COUNT(*) RECORD_COUNT, SUM(TOTAL_AMT) INV_AMT, SUM(VAT) VAT_AMT " _
                                & " FROM CS_DN_CN " _
                                & " WHERE DC_NO IN  " _
                                & " ( " _
                                & "    SELECT TRANS_NO " _
                                & "    FROM CS_INVOICE_NEW " _
                                & "    WHERE BRANCH_CODE = @P_BRANCH_CODE " _
                                & "    AND YEAR = @P_OLD_YEAR " _
                                & "    AND MONTH = @P_OLD_MONTH " _
                                & "    AND (TRANS_TYPE = '3' OR TRANS_TYPE = '4') " _
                                & " )) B " _
                                & ""
            ' Notes are matched to headers on DC_NO, not INV_NO.
            sqlcmd.Parameters.AddWithValue("@P_BRANCH_CODE", Branch)
            sqlcmd.Parameters.AddWithValue("@P_OLD_YEAR", OldYear)
            sqlcmd.Parameters.AddWithValue("@P_OLD_MONTH", OldMonth)
            Dim sqlrdr As SqlDataReader = sqlcmd.ExecuteReader
            If sqlrdr.Read Then
                ' A count mismatch here covers both note types together.
                If sqlrdr("RECORD_COUNT_TEMP").ToString <> sqlrdr("RECORD_COUNT").ToString Then
                    WriteLog("Record Count Not Match on " & table & ".")
                    result = False
                End If
                If sqlrdr("INV_AMT_TEMP").ToString <> sqlrdr("INV_AMT").ToString Then
                    WriteLog("INV-Amount Not Match on " & table & ".")
                    result = False
                End If
                If sqlrdr("VAT_AMT_TEMP").ToString <> sqlrdr("VAT_AMT").ToString Then
                    WriteLog("VAT-Amount Not Match on " & table & ".")
                    result = False
                End If
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
            WriteLog("Check Old Month Error - " & ex.Message)
            ' As in the other blocks, an error skips the final verdict.
            Return False
        Finally
            sqlconn.Close()
        End Try

        'CS_DN_CN_ITEM
        table = "CS_DN_CN_ITEM"

        Try
            ' The final block. A full run has now added 30 to the bar.
            DG.ProgressBarControl1.Increment(5)
            DG.MsgLbl.Text = "Comparing Old Month Data [" & table & "] ..."
            DG.Refresh()

            sqlconn.Open()
            ' A new command for the note lines.
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            ' Note lines are summed on CAMT, while the note headers above use TOTAL_AMT and VAT.
            sqlcmd.CommandText = "" _
                                & " SELECT " _
                                & " 	A.RECORD_COUNT_TEMP, A.INV_AMT_TEMP, " _
                                & " 	B.RECORD_COUNT, B.INV_AMT " _
                                & " FROM " _
                                & " (SELECT COUNT(*) RECORD_COUNT_TEMP, SUM(CAMT) INV_AMT_TEMP " _
                                & " FROM TEMP_CS_DN_CN_ITEM " _
                                & " WHERE DC_NO IN  " _
                                & " ( " _
                                & "    SELECT TRANS_NO " _
                                & "    FROM TEMP_CS_INVOICE_NEW " _
                                & "    WHERE BRANCH_CODE = @P_BRANCH_CODE " _
                                & "    AND YEAR = @P_OLD_YEAR " _
                                & "    AND MONTH = @P_OLD_MONTH " _
                                & "    AND (TRANS_TYPE = '3' OR TRANS_TYPE = '4') " _
                                & " )) A, " _
                                & " (SELECT COUNT(*) RECORD_COUNT, SUM(CAMT) INV_AMT " _
                                & " FROM CS_DN_CN_ITEM " _
                                & " WHERE DC_NO IN  " _
                                & " ( " _
                                & "    SELECT TRANS_NO " _
                                & "    FROM CS_INVOICE_NEW " _
                                & "    WHERE BRANCH_CODE = @P_BRANCH_CODE " _
                                & "    AND YEAR = @P_OLD_YEAR " _
                                & "    AND MONTH = @P_OLD_MONTH " _
                                & "    AND (TRANS_TYPE = '3' OR TRANS_TYPE = '4') " _
                                & " )) B " _
                                & ""
            ' The same three values, used on both the staged and the head-office side.
            sqlcmd.Parameters.AddWithValue("@P_BRANCH_CODE", Branch)
            sqlcmd.Parameters.AddWithValue("@P_OLD_YEAR", OldYear)
            sqlcmd.Parameters.AddWithValue("@P_OLD_MONTH", OldMonth)
            Dim sqlrdr As SqlDataReader = sqlcmd.ExecuteReader
            ' The aggregate row holds the counts and the CAMT sums.
            If sqlrdr.Read Then
                If sqlrdr("RECORD_COUNT_TEMP").ToString <> sqlrdr("RECORD_COUNT").ToString Then
                    WriteLog("Record Count Not Match on " & table & ".")
                    result = False
                End If
                If sqlrdr("INV_AMT_TEMP").ToString <> sqlrdr("INV_AMT").ToString Then
                    ' CAMT sums are compared as text, like every other amount here.
                    WriteLog("INV-Amount Not Match on " & table & ".")
                    result = False
                End If
            End If
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
            WriteLog("Check Old Month Error - " & ex.Message)
            ' An error in this block returns False with only the error logged.
            Return False
        Finally
            ' The connection is closed before the verdict is logged.
            sqlconn.Close()
        End Try

        ' This verdict is written only when every block ran. An exception returns earlier with
        ' only the error logged.
        If result Then
            ' Written only when all six tables matched on every compared figure.
            WriteLog("Check Old Month ...OK")
        Else
            ' At least one mismatch line above this entry shows which table and figure failed.
            WriteLog("Check Old Month ...Fail")
        End If

        ' Resets the cursor for the path where all six blocks ran.
        Me.Cursor = Cursors.Default
        ' BtnCheck_Click goes on to CheckNewMonth only when this is True.
        Return result

    End Function
    ''' <summary>
    ''' Lists head-office rows for the chosen month that the branch staging no longer holds, matched
    ''' on TRANS_TYPE and TRANS_NO. If none are found the check passes. If some are found it passes
    ''' only when none of them has a BILL_NO or RCV_FLAG.
    ''' </summary>
    Private Function CheckNewMonth(ByVal Branch As String, ByVal NewYear As String, ByVal NewMonth As String, ByRef DG As CSP32_DIALOG)
        ' Stays True when no chosen-month head-office rows are missing from staging. Only the
        ' BILL_NO and RCV_FLAG test or an exception turns the outcome to False.
        Dim result As Boolean = True

        Me.Cursor = Cursors.WaitCursor
        Me.Refresh()

        ' The bar does not move here. It advances only at the end, and only on a pass.
        DG.MsgLbl.Text = "Comparing New Month Data ..."
        DG.Refresh()

        'CS_INVOICE_NEW
        Try
            ' The adapter gets the shared connection while it is closed, which is why Fill opens
            ' and closes it itself.
            Dim AddAdptA As New SqlDataAdapter
            AddAdptA.SelectCommand = sqlconn.CreateCommand
            ' Dates become dd/mm/yyyy text (style 103) for the grid, which matches the ResDate
            ' mask.
            AddAdptA.SelectCommand.CommandText = "" _
                                & " SELECT TRANS_TYPE, TRANS_NO, CONVERT(VARCHAR(10),TRANS_DATE,103) TRANS_DATE, CONVERT(VARCHAR(10),DUE_DATE,103) DUE_DATE" _
                                & ", VAT_NO, BRANCH_CODE, TRANS_FILE, CUST_CODE, TRANS_AMT, VAT_AMT, YEAR, MONTH, REMARK, BILL_NO, RCV_FLAG, CANCEL_FLAG" _
                                & ", CANCEL_DATE, USER_ID, CONVERT(VARCHAR(10),UPDATE_DATE,103) UPDATE_DATE " _
                                & " FROM CS_INVOICE_NEW IW " _
                                & " WHERE BRANCH_CODE = @P_BRANCH_CODE " _
                                & " AND YEAR = @P_NEW_YEAR " _
                                & " AND MONTH = @P_NEW_MONTH " _
                                & " AND (TRANS_TYPE IN ('1','2','3','4')) " _
                                & " AND NOT EXISTS " _
                                & " ( " _
                                & "    SELECT 'X' " _
                                & "    FROM TEMP_CS_INVOICE_NEW TIW " _
                                & "    WHERE TIW.TRANS_TYPE = IW.TRANS_TYPE " _
                                & "    AND TIW.TRANS_NO = IW.TRANS_NO " _
                                & " ) " _
                                & " ORDER BY TRANS_TYPE, TRANS_NO "
            ' Unlike CheckOldMonth, the staging side is matched on TRANS_TYPE and TRANS_NO alone,
            ' with no branch or period. A number staged under either month counts as present.
            AddAdptA.SelectCommand.Parameters.AddWithValue("@P_BRANCH_CODE", Branch)
            ' The chosen month, not the previous one, is the period listed here.
            AddAdptA.SelectCommand.Parameters.AddWithValue("@P_NEW_YEAR", NewYear)
            AddAdptA.SelectCommand.Parameters.AddWithValue("@P_NEW_MONTH", NewMonth)
            ' Clear keeps the columns from the previous fill. PopulateColumns then rebuilds the
            ' grid columns from what this Fill returns.
            DT_InvoiceNew.Clear()
            ' Fill opens the closed shared connection itself and closes it again afterwards, so no
            ' Open is needed before this step.
            AddAdptA.Fill(DT_InvoiceNew)
            ' Rebinding after Fill lets the grid pick up the columns this Fill produced.
            GridControl1.DataSource = DT_InvoiceNew
            ' Rebuilding the columns shows the converted date texts and every other selected
            ' field.
            GridView1.PopulateColumns()
            ' The adapter is disposed as soon as the table is filled. The table and its rows stay
            ' bound to the grid.
            AddAdptA.Dispose()

            ' These are the head-office records for the chosen month that are still to be removed.
            ' If none are found, result stays True without a second query.
            If DT_InvoiceNew.Rows.Count > 0 Then
                'new month data exists.

                Try
                    ' A reader needs an open connection, unlike Fill, so this query opens the
                    ' shared connection itself, and the Finally below closes it.
                    sqlconn.Open()
                    Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
                    ' Same row set as the grid query, counted instead of listed. ISNULL turns the
                    ' NULL sum of an empty set into 0, so the text test below can compare against
                    ' "0".
                    sqlcmd.CommandText = "" _
                                        & " SELECT " _
                                        & "    ISNULL(SUM(CASE WHEN BILL_NO IS NOT NULL THEN 1 ELSE 0 END),0) ISEXIST_BILL_NO " _
                                        & "  , ISNULL(SUM(CASE WHEN RCV_FLAG IS NOT NULL THEN 1 ELSE 0 END),0) ISEXIST_RCV_FLAG " _
                                        & " FROM CS_INVOICE_NEW IW " _
                                        & " WHERE BRANCH_CODE = @P_BRANCH_CODE " _
                                        & " AND YEAR = @P_NEW_YEAR " _
                                        & " AND MONTH = @P_NEW_MONTH " _
                                        & " AND (TRANS_TYPE IN ('1','2','3','4')) " _
                                        & " AND NOT EXISTS " _
                                        & " ( " _
                                        & "    SELECT 'X' " _
                                        & "    FROM TEMP_CS_INVOICE_NEW TIW " _
                                        & "    WHERE TIW.TRANS_TYPE = IW.TRANS_TYPE " _
                                        & "    AND TIW.TRANS_NO = IW.TRANS_NO " _
                                        & " ) " _
                                        & ""
                    sqlcmd.Parameters.AddWithValue("@P_BRANCH_CODE", Branch)
                    sqlcmd.Parameters.AddWithValue("@P_NEW_YEAR", NewYear)
                    sqlcmd.Parameters.AddWithValue("@P_NEW_MONTH", NewMonth)
                    ' An aggregate without GROUP BY returns one row, so Read succeeds here.
                    Dim sqlrdr As SqlDataReader = sqlcmd.ExecuteReader
                    If sqlrdr.Read Then
                        ' The cursor is reset before the message boxes so they do not appear under
                        ' the wait cursor.
                        Me.Cursor = Cursors.Default
                        ' Rows with no BILL_NO and no RCV_FLAG may be removed, so the user is only
                        ' warned and the check passes. Any such value on any listed row blocks the
                        ' import.
                        If sqlrdr("ISEXIST_BILL_NO").ToString = "0" And sqlrdr("ISEXIST_RCV_FLAG").ToString = "0" Then
                            ' The message names the month from TbxMONTH, the branch code, and the
                            ' branch name from the lookup. It warns that the listed rows will be
                            ' deleted and points to the grid for details.
                            MsgBox("มีข้อมูลเดือน " & TbxMONTH.Text & " สาขา " & Branch & " - " & LueBRANCH_CODE.GetColumnValue("BRANCH_NAME").ToString & " ที่ต้องถูกลบ กรุณาตรวจสอบให้แน่ใจก่อน" & vbCrLf & "กรุณาดูรายละเอียดในตารางขวามือ")
                            ' The user is warned, but the check passes, and the listed rows stay
                            ' in the grid for review.
                            result = True
                        Else
                            ' This message says the listed rows have to be deleted but cannot be,
                            ' and asks the user to contact the system administrator.
                            MsgBox("มีข้อมูลเดือน " & TbxMONTH.Text & " สาขา " & Branch & " - " & LueBRANCH_CODE.GetColumnValue("BRANCH_NAME").ToString & " ที่ต้องถูกลบ แต่ลบไม่ได้ " & vbCrLf & "โปรดติดต่อผู้ดูแลระบบคอมพิวเตอร์")
                            ' Blocks the import. The grid still shows the rows involved.
                            result = False
                        End If
                    End If
                Catch ex As Exception
                    Me.Cursor = Cursors.Default
                    MsgBox(ex.Message, MsgBoxStyle.OkOnly)
                    WriteLog("Check New Month Error - " & ex.Message)
                    ' A Return inside the inner Catch still runs the inner Finally, so the
                    ' connection is closed first.
                    Return False
                Finally
                    ' Closes the reader and the connection on both paths of the flag query.
                    sqlconn.Close()
                End Try
            End If

        Catch ex As Exception
            ' The outer Catch handles failures in the grid query and binding, where Fill opened
            ' and closed the connection itself.
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message, MsgBoxStyle.OkOnly)
            WriteLog("Check New Month Error - " & ex.Message)
            Return False
        End Try

        ' Only a passing check advances the bar, by 15.
        If result Then
            ' Adding 15 to the 30 from CheckOldMonth, plus 49 on the row-by-row path, brings the
            ' bar to 94 in a full run.
            DG.ProgressBarControl1.Increment(15)
            DG.Refresh()
            ' Logged whether the listed set was empty or held only removable rows.
            WriteLog("Check New Month ...OK")
        Else
            ' Logged after the blocking message box is closed.
            WriteLog("Check New Month ...Fail")
        End If

        ' Resets the cursor for the paths that did not go through a Catch.
        Me.Cursor = Cursors.Default
        ' BtnCheck_Click enables Import only when this is True.
        Return result

    End Function

    ''' <summary>
    ''' Skinning is off in the designer and on at run time.
    ''' </summary>
    Protected Overrides Function GetAllowSkin() As Boolean
        ' Returning False while the form is in the designer keeps skinning out of design time.
        If Me.DesignMode = True Then Return False
        Return True
    End Function

    ''' <summary>
    ''' Runs however the form is closed, so the menu entry is enabled again in every case.
    ''' </summary>
    Private Sub CSP32_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Re-enables this form's menu entry when the form closes.
        MainMenu.mnuCSP32.Enabled = True
    End Sub

    ''' <summary>
    ''' InitControl binds the branch lookup, then ClearControl sets the date boxes, empties the grid
    ''' and disables Import.
    ''' </summary>
    Private Sub CSP32_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        InitControl()
        ClearControl()
    End Sub

    ''' <summary>
    ''' Runs entirely on the form's thread. It validates the inputs, works out the previous month,
    ''' then runs staging, CheckOldMonth and CheckNewMonth in that order, each starting only when
    ''' the one before returned True.
    ''' </summary>
    Private Sub BtnCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCheck.Click

        ' Month, year and branch are checked in that order, and focus goes to the first empty one.
        If TbxMONTH.Text.Trim = "" Then
            ' Asks the user to fill in the month first.
            MsgBox("กรุณากรอก เดือน ก่อน")
            TbxMONTH.Focus()
            Exit Sub
        End If

        If TbxYEAR.Text.Trim = "" Then
            ' Asks the user to fill in the year first.
            MsgBox("กรุณากรอก ปี ก่อน")
            TbxYEAR.Focus()
            Exit Sub
        End If

        ' EditValue stays Nothing until a branch is picked; NullText "" shows it as blank.
        If LueBRANCH_CODE.EditValue Is Nothing Then
            ' Asks the user to pick a branch first.
            MsgBox("กรุณากรอก สาขา ก่อน")
            LueBRANCH_CODE.Focus()
            Exit Sub
        End If

        ' GetColumnValue reads the selected row of the lookup's DataSource built in InitControl.
        Dim table_src As String = LueBRANCH_CODE.GetColumnValue("DB_TABLE").ToString
        ' The same one-character code as EditValue. Both staging paths and both checks filter on
        ' it.
        Dim branch As String = LueBRANCH_CODE.GetColumnValue("BRANCH_CODE").ToString
        ' Year and month are taken as trimmed text, with no range check in this method.
        Dim newyear As String = TbxYEAR.Text.Trim
        Dim newmonth As String = TbxMONTH.Text.Trim
        ' Starts equal to the chosen year and changes only for January.
        Dim oldyear As String = TbxYEAR.Text.Trim
        ' Previous month for the old-month check. For example, 3/2024 gives 2/2024; January is
        ' handled below.
        Dim oldmonth As String = (Val(TbxMONTH.Text.Trim) - 1).ToString
        ' The month mask allows 1 to 12 with no leading zero, so "1" is the only form January can
        ' take. For example, 1/2024 gives 12/2023.
        If newmonth = "1" Then
            ' Val reads the leading number of the text, so "2024" gives 2023, passed on as "2023".
            oldyear = (Val(TbxYEAR.Text.Trim) - 1).ToString
            ' December of the year before, the only month this branch sets by hand.
            oldmonth = "12"
        End If
        ' Import stays off until this run passes all three steps. A failed or repeated check
        ' leaves it off.
        BtnImport.Enabled = False

        ' This modal message comes before the dialog opens, so the run starts only after the user
        ' closes it.
        MsgBox("การตรวจสอบอาจใช้เวลานาน กรุณารอสักครู่")

        ' The dialog is shown modeless. Every path disposes it exactly once, whichever step fails.
        Dim DG As New CSP32_DIALOG
        ' Shown modeless, so the code below keeps running while it is on screen. Refresh paints it
        ' before the blocking steps begin.
        DG.Show()
        DG.Refresh()

        ' Branch "4" is staged by the [CSP32_IMPORT_TO_TEMP] procedure in a single call. Every
        ' other branch is copied row by row in ImportToTempTable2, which also advances the
        ' progress dialog. Both paths get the same six values.
        If LueBRANCH_CODE.GetColumnValue("BRANCH_CODE").ToString = "4" Then
            ' The stored-procedure path does not touch the bar while staging, so on this branch
            ' the dialog only gains the 30 and 15 added by the checks.
            If ImportToTempTable(table_src, branch, newyear, newmonth, oldyear, oldmonth) Then
                ' The check gets the previous month worked out above.
                If CheckOldMonth(branch, oldyear, oldmonth, DG) Then
                    ' The chosen month, as typed.
                    If CheckNewMonth(branch, newyear, newmonth, DG) Then
                        ' The dialog is disposed before the success message, so the message is not
                        ' shown over it.
                        DG.Dispose()
                        ' Tells the user the check is complete and to go on to the next step.
                        MsgBox("ทำการตรวจสอบเรียบร้อยแล้ว กรุณาดำเนินการขั้นต่อไป")
                        ' The checked values are stored just before Import is enabled, so
                        ' BtnImport_Click uses this passing run's branch, year and month.
                        CheckedBranch = branch
                        CheckedYear = newyear
                        CheckedMonth = newmonth
                        ' The only place in this form that enables Import.
                        BtnImport.Enabled = True
                    Else
                        ' A failed new-month check closes the dialog, and its message box has
                        ' already been shown.
                        DG.Dispose()
                    End If
                Else
                    DG.Dispose()
                End If
            Else
                DG.Dispose()
            End If
        Else
            ' The row-by-row path, which moves the bar by 49 while staging.
            If ImportToTempTable2(table_src, branch, newyear, newmonth, oldyear, oldmonth, DG) Then
                If CheckOldMonth(branch, oldyear, oldmonth, DG) Then
                    If CheckNewMonth(branch, newyear, newmonth, DG) Then
                        ' Disposed before the success message, as on the other path.
                        DG.Dispose()
                        MsgBox("ทำการตรวจสอบเรียบร้อยแล้ว กรุณาดำเนินการขั้นต่อไป")
                        CheckedBranch = branch
                        CheckedYear = newyear
                        CheckedMonth = newmonth
                        ' Import is enabled only after a full pass on this path too.
                        BtnImport.Enabled = True
                    Else
                        DG.Dispose()
                    End If
                Else
                    DG.Dispose()
                End If
            Else
                ' Staging failed. Its error was already shown and logged.
                DG.Dispose()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Branch, year and month are carried over from the CHECK that enabled this button, so the
    ''' merge runs for the same period and branch that were checked.
    ''' </summary>
    Private Sub BtnImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnImport.Click

        Dim table_src As String = LueBRANCH_CODE.GetColumnValue("DB_TABLE").ToString
        Dim branch As String = CheckedBranch
        Dim newyear As String = CheckedYear
        Dim newmonth As String = CheckedMonth

        ' A dialog is shown during the import, but nothing in this handler moves its bar.
        Dim DG As New CSP32_DIALOG
        DG.Show()
        DG.Refresh()

        Try
            ' The wait cursor covers the whole procedure call.
            Me.Cursor = Cursors.WaitCursor
            Me.Refresh()
            ' Open sits inside Try, so a failed open still reaches Catch, which closes the dialog
            ' and logs the error.
            sqlconn.Open()
            ' The stored procedure runs inside this transaction. If it fails, Commit is never
            ' reached and closing the connection in Finally rolls the work back.
            Dim sqltrn As SqlTransaction = sqlconn.BeginTransaction
            ' Created after the transaction is begun, on the same connection.
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandType = CommandType.StoredProcedure
            sqlcmd.CommandText = "[CSP32_IMPORT_DATA]"
            ' A command on a connection with a pending local transaction has to be given that
            ' transaction, or SqlClient throws when it runs.
            sqlcmd.Transaction = sqltrn
            ' One hour for the import procedure.
            sqlcmd.CommandTimeout = 3600
            ' The three values come from the Checked fields, so they match the branch and period
            ' that passed the check.
            sqlcmd.Parameters.AddWithValue("@P_BRANCH_CODE", branch)
            sqlcmd.Parameters.AddWithValue("@P_YEAR", newyear)
            sqlcmd.Parameters.AddWithValue("@P_MONTH", newmonth)
            ' Any error raised by the procedure throws here, before Commit.
            sqlcmd.ExecuteNonQuery()
            ' Commit runs only after the procedure returns without error.
            sqltrn.Commit()

            ' The cursor is reset before the dialog closes and the message appears.
            Me.Cursor = Cursors.Default
            ' Closing a modeless form also disposes it.
            DG.Close()

            ' Logged only after the commit.
            WriteLog("Import Data ...Completed.")
            ' Tells the user the data transfer is complete.
            MsgBox("โอนข้อมูลเรียบร้อยแล้ว")
        Catch ex As Exception
            ' The dialog is closed before the error message box appears.
            DG.Close()
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
            ' The error text is logged as well, so it stays after the message box is closed.
            WriteLog("Importing Error - " & ex.Message)
        Finally
            Me.Cursor = Cursors.Default
            ' Closed on both paths, so a later check or import can open the shared connection
            ' again.
            sqlconn.Close()
        End Try

    End Sub

End Class
