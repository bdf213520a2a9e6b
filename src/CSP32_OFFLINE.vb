' Carries one branch's monthly invoice data out to seven XML files and back into this database
' through staging tables. Export selects CS_INVOICE_NEW entries of types 1 to 4 for the chosen
' month and the month before, then the detail rows whose numbers those entries list, and writes
' each set with its schema. Check reads the files from the browse folder into the TEMP_ tables,
' compares the previous month's counts and totals against the live tables, then lists live rows of
' the chosen month that the files lack. Import is enabled only after all three steps pass, and
' runs a stored procedure for the checked branch and month. Every step shares one connection,
' opened and closed around its own work.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Xml

Public Class CSP32_OFFLINE
    ''' <summary>
    ''' One connection shared by every method of the form. Each step opens it, does its work and
    ''' closes it in a Finally, because opening a SqlConnection that is already open throws; a step
    ''' that left it open would make the next step's Open fail.
    ''' </summary>
    Dim sqlconn As SqlConnection = New SqlConnection(GetAccountSqlConnString())
    ''' <summary>
    ''' Holds the CS_INVOICE_NEW rows that CheckNewMonth finds for the checked month but not in the
    ''' imported files. It is the grid's data source, and ClearControl replaces it with a new empty
    ''' table.
    ''' </summary>
    Dim DT_InvoiceNew As DataTable = New DataTable
    ''' <summary>
    ''' Branch, year and month of the last Check that passed every step. BtnImport_Click reads these
    ''' three instead of the controls. They stay empty until a Check succeeds, and only
    ''' BtnCheck_Click sets them.
    ''' </summary>
    Private CheckedBranch As String = ""
    Private CheckedYear As String = ""
    Private CheckedMonth As String = ""

#Region "Custom Function"
    ''' <summary>
    ''' Builds one in-memory branch table and binds it to both the check lookup and the export
    ''' lookup, so both offer the same choices. ValueMember makes each lookup's EditValue the
    ''' BRANCH_CODE text, which becomes the bracketed prefix of every file name and the branch
    ''' parameter of every query. The DB_TABLE column can be read through GetColumnValue.
    ''' </summary>
    Private Sub InitControl()
        Try
            Dim BranchTypeList As DataTable = New DataTable
            BranchTypeList.Columns.Add("BRANCH_CODE")
            BranchTypeList.Columns.Add("BRANCH_NAME")
            BranchTypeList.Columns.Add("DB_TABLE")
            BranchTypeList.Rows.Add(New String() {"0", "SRIRACHA", "CSMS.ALVINOR_SRI"})
            BranchTypeList.Rows.Add(New String() {"2", "BLANKING1", "CSMB.ALVINOR_BLANKING"})
            BranchTypeList.Rows.Add(New String() {"4", "BRANCH2", "CSMN.ALVINOR_BRIVAVIO"})
            BranchTypeList.Rows.Add(New String() {"5", "BLANKING2", "CSMI.ALVINOR_BOI"})
            BranchTypeList.Rows.Add(New String() {"8", "BOI AME", "CSMA.ALVINOR_AME"})
            BranchTypeList.Rows.Add(New String() {"9", "BRIVAVIO@WG", "CSMN.ALVINOR_NS"})
            ' The same DataTable instance backs both lookups, so any change to its rows would show
            ' in both lists at once.
            LueBRANCH_CODE.Properties.DataSource = BranchTypeList
            LueBRANCH_CODE.Properties.DisplayMember = "BRANCH_NAME"
            LueBRANCH_CODE.Properties.ValueMember = "BRANCH_CODE"

            LueBRANCH_CODE_EXPORT.Properties.DataSource = BranchTypeList
            LueBRANCH_CODE_EXPORT.Properties.DisplayMember = "BRANCH_NAME"
            LueBRANCH_CODE_EXPORT.Properties.ValueMember = "BRANCH_CODE"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub
    ''' <summary>
    ''' Defaults both period inputs to the current month and year, empties the result grid and
    ''' disables Import, so that only a later successful Check can turn Import on. The month is
    ''' written without a leading zero, for example 3 rather than 03.
    ''' </summary>
    Private Sub ClearControl()
        TbxMONTH.Text = Date.Now.Month.ToString
        TbxYEAR.Text = Date.Now.Year.ToString
        TbxMONTH_EXPORT.Text = Date.Now.Month.ToString
        TbxYEAR_EXPORT.Text = Date.Now.Year.ToString

        DT_InvoiceNew = New DataTable
        ' The grid is rebound to the new empty table. Without this it would keep showing the table
        ' it held before.
        Me.GridControl1.DataSource = DT_InvoiceNew
        BtnImport.Enabled = False
    End Sub
    ''' <summary>
    ''' Appends one line to the log box, stamped dd/MM/yyyy HH:mm:ss. It then puts the caret at the
    ''' end of the text and scrolls to it so the newest line stays visible. Refresh repaints at once
    ''' because the callers run long database work on the UI thread without yielding.
    ''' </summary>
    Private Sub WriteLog(ByVal msg As String)
        Me.TbxLog.Text = Me.TbxLog.Text & Date.Now.ToString("dd/MM/yyyy HH:mm:ss") & " - " & msg & vbNewLine
        Me.TbxLog.Select(TbxLog.Text.Length, 1)
        Me.TbxLog.ScrollToCaret()
        Me.TbxLog.Refresh()
    End Sub
    ''' <summary>
    ''' Loads the seven XML files for the chosen branch and month from the browse folder into the
    ''' matching TEMP_ tables. It first confirms that every file exists and stops at the first one
    ''' missing. Then, table by table, it reads the file, empties the temp table and inserts each
    ''' row. Returns True only when all seven loads finish; any failure shows the message and
    ''' returns False.
    ''' </summary>
    Private Function ImportToTempTable(ByRef DG As CSP32_DIALOG) As Boolean
        Dim ImportStatus As Boolean = False
        ' Resets the shared progress bar. The later check steps keep adding to the same bar.
        DG.ProgressBarControl1.Reset()

        Dim MonthStr As String
        ' Builds the shared file-name prefix from the lookup value, the year text and a two-digit
        ' month. Branch 4, year text YYYY and month 3 give [4]_YYYY03, so the first file looked
        ' for is [4]_YYYY03-CS_INVOICE_NEW.xml. This prefix must match the one BtnExport_Click
        ' writes.
        MonthStr = "[" & Me.LueBRANCH_CODE.EditValue.ToString & "]_" & Me.TbxYEAR.Text & Val(Me.TbxMONTH.Text).ToString("00")
        Dim file_path_New As String = Me.BTbxBrowseDIR.Text & "\" & MonthStr & "-CS_INVOICE_NEW.xml"
        Dim file_path_Temp As String = Me.BTbxBrowseDIR.Text & "\" & MonthStr & "-CS_INVOICE.xml"
        Dim file_path_Item_Temp As String = Me.BTbxBrowseDIR.Text & "\" & MonthStr & "-CS_INVOICE_ITEM.xml"
        Dim file_path_Other_Temp As String = Me.BTbxBrowseDIR.Text & "\" & MonthStr & "-CS_GEN_INVOICE.xml"
        Dim file_path_Item_Other_Temp As String = Me.BTbxBrowseDIR.Text & "\" & MonthStr & "-CS_GEN_INVOICE_ITEM.xml"
        Dim file_path_DNCN_Temp As String = Me.BTbxBrowseDIR.Text & "\" & MonthStr & "-CS_DN_CN.xml"
        Dim file_path_Item_DNCN_Temp As String = Me.BTbxBrowseDIR.Text & "\" & MonthStr & "-CS_DN_CN_ITEM.xml"
        Me.Cursor = Cursors.WaitCursor

        Dim isErrorFound As Boolean = False
        Try
            DG.ProgressBarControl1.Increment(5)
            DG.MsgLbl.Text = "Checking file exists in [" & Me.BTbxBrowseDIR.Text & "] ..."
            DG.Refresh()

            ' Files are checked in a fixed order and only the first missing path is reported.
            ' Nothing is truncated until all seven files are present, so a missing file leaves the
            ' temp tables as they were.
            If (Not System.IO.File.Exists(file_path_New)) Then
                DG.Dispose()
                MsgBox("ไม่พบไฟล์ " & file_path_New)
                isErrorFound = True
            ElseIf (Not System.IO.File.Exists(file_path_Temp)) Then
                DG.Dispose()
                MsgBox("ไม่พบไฟล์ " & file_path_Temp)
                isErrorFound = True
            ElseIf (Not System.IO.File.Exists(file_path_Item_Temp)) Then
                DG.Dispose()
                MsgBox("ไม่พบไฟล์ " & file_path_Item_Temp)
                isErrorFound = True
            ElseIf (Not System.IO.File.Exists(file_path_Other_Temp)) Then
                DG.Dispose()
                MsgBox("ไม่พบไฟล์ " & file_path_Other_Temp)
                isErrorFound = True
            ElseIf (Not System.IO.File.Exists(file_path_Item_Other_Temp)) Then
                DG.Dispose()
                MsgBox("ไม่พบไฟล์ " & file_path_Item_Other_Temp)
                isErrorFound = True
            ElseIf (Not System.IO.File.Exists(file_path_DNCN_Temp)) Then
                DG.Dispose()
                MsgBox("ไม่พบไฟล์ " & file_path_DNCN_Temp)
                isErrorFound = True
            ElseIf (Not System.IO.File.Exists(file_path_Item_DNCN_Temp)) Then
                DG.Dispose()
                MsgBox("ไม่พบไฟล์ " & file_path_Item_DNCN_Temp)
                isErrorFound = True
            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
            DG.Dispose()
            Return False
        End Try

        ' The missing-file branch only sets the flag inside the Try. This block restores the
        ' cursor and returns False before any database work starts.
        If (isErrorFound) Then
            Me.Cursor = Cursors.Default
            DG.Dispose()
            Return False
        End If

        Dim ds As DataSet = New DataSet
        Me.Cursor = Cursors.WaitCursor


        Try
            ' No transaction wraps the seven loads, so each TRUNCATE and insert batch takes effect
            ' as it runs. If a later table fails, the earlier temp tables already hold the new
            ' file's rows, while the later ones keep whatever the previous load left.
            sqlconn.Open()
            Dim Sqlcomm As SqlCommand = sqlconn.CreateCommand

            'TEMP_CS_DN_CN
            DG.ProgressBarControl1.Increment(7)
            DG.MsgLbl.Text = "Importing Data to Temp-Table [CS_DN_CN] ..."
            DG.Refresh()
            ' The export writes each file with its schema, so ReadXml rebuilds the table and its
            ' columns even when the file has no rows. Tables(0) then exists and the Update below
            ' simply inserts nothing.
            ds.ReadXml(file_path_DNCN_Temp)
            ' Fill on an unnamed DataSet names its table Table, and that name is saved in the
            ' file. It is renamed here so that Update can find the table by the name passed to it.
            ds.Tables(0).TableName = "TEMP_CS_DN_CN"
            Sqlcomm.CommandText = "TRUNCATE TABLE TEMP_CS_DN_CN"
            Sqlcomm.ExecuteNonQuery()

            ' Only an InsertCommand is set. Rows loaded by ReadXml are in the Added state, so
            ' Update runs this INSERT once per row. The last argument of each parameter names the
            ' source column, so the column names in the file must match these names.
            Dim adapter As SqlDataAdapter = New SqlDataAdapter
            adapter.InsertCommand = sqlconn.CreateCommand
            adapter.InsertCommand.CommandText = " INSERT INTO TEMP_CS_DN_CN(DC_NO, VAT_NO, CUST_CODE, CUST_NAME, TNAME, ADDRESS1, ADDRESS2 " & vbNewLine & _
                                                " 	, FLAG, DC_DATE, TOTAL_AMT, VAT, DC_AMT, REM1, REM2, DESCRPT1, DESCRPT2, VAT_PCT, CONSIGN_FLAG, CANCEL_FLAG, USER_ID, UPDATE_DATE)  " & vbNewLine & _
                                                " VALUES (@DC_NO, @VAT_NO, @CUST_CODE, @CUST_NAME, @TNAME, @ADDRESS1, @ADDRESS2 " & vbNewLine & _
                                                " 	, @FLAG, @DC_DATE, @TOTAL_AMT, @VAT, @DC_AMT, @REM1, @REM2, @DESCRPT1, @DESCRPT2, @VAT_PCT, @CONSIGN_FLAG, @CANCEL_FLAG, @USER_ID, @UPDATE_DATE) "
            ' For the VarChar parameters, the size argument sets how long a value the parameter
            ' sends.
            adapter.InsertCommand.Parameters.Add("@DC_NO", SqlDbType.VarChar, 20, "DC_NO")
            adapter.InsertCommand.Parameters.Add("@VAT_NO", SqlDbType.VarChar, 50, "VAT_NO")
            adapter.InsertCommand.Parameters.Add("@CUST_CODE", SqlDbType.VarChar, 5, "CUST_CODE")
            adapter.InsertCommand.Parameters.Add("@CUST_NAME", SqlDbType.VarChar, 255, "CUST_NAME")
            adapter.InsertCommand.Parameters.Add("@TNAME", SqlDbType.VarChar, 255, "TNAME")
            adapter.InsertCommand.Parameters.Add("@ADDRESS1", SqlDbType.VarChar, 255, "ADDRESS1")
            adapter.InsertCommand.Parameters.Add("@ADDRESS2", SqlDbType.VarChar, 255, "ADDRESS2")
            adapter.InsertCommand.Parameters.Add("@FLAG", SqlDbType.VarChar, 1, "FLAG")
            adapter.InsertCommand.Parameters.Add("@DC_DATE", SqlDbType.DateTime, 8, "DC_DATE")
            adapter.InsertCommand.Parameters.Add("@TOTAL_AMT", SqlDbType.Decimal, 9, "TOTAL_AMT")
            adapter.InsertCommand.Parameters.Add("@VAT", SqlDbType.Decimal, 9, "VAT")
            adapter.InsertCommand.Parameters.Add("@DC_AMT", SqlDbType.Decimal, 9, "DC_AMT")
            adapter.InsertCommand.Parameters.Add("@REM1", SqlDbType.VarChar, 255, "REM1")
            adapter.InsertCommand.Parameters.Add("@REM2", SqlDbType.VarChar, 255, "REM2")
            adapter.InsertCommand.Parameters.Add("@DESCRPT1", SqlDbType.VarChar, 255, "DESCRPT1")
            adapter.InsertCommand.Parameters.Add("@DESCRPT2", SqlDbType.VarChar, 255, "DESCRPT2")
            adapter.InsertCommand.Parameters.Add("@VAT_PCT", SqlDbType.Decimal, 9, "VAT_PCT")
            adapter.InsertCommand.Parameters.Add("@CONSIGN_FLAG", SqlDbType.VarChar, 1, "CONSIGN_FLAG")
            adapter.InsertCommand.Parameters.Add("@CANCEL_FLAG", SqlDbType.VarChar, 1, "CANCEL_FLAG")
            adapter.InsertCommand.Parameters.Add("@USER_ID", SqlDbType.VarChar, 255, "USER_ID")
            adapter.InsertCommand.Parameters.Add("@UPDATE_DATE", SqlDbType.DateTime, 8, "UPDATE_DATE")
            ' Update makes one INSERT round trip per row, so the time this takes grows with the
            ' number of rows in the file.
            adapter.Update(ds, "TEMP_CS_DN_CN")
            WriteLog("IMPORT DATA TO TABLE TEMP_CS_DN_CN ... Completed")

            'TEMP_CS_DN_CN_ITEM
            DG.ProgressBarControl1.Increment(7)
            DG.MsgLbl.Text = "Importing Data to Temp-Table [CS_DN_CN_ITEM] ..."
            DG.Refresh()
            ' A fresh DataSet is used for each file, so Tables(0) is always the table just read
            ' and never one left over from the previous file.
            ds = New DataSet
            ds.ReadXml(file_path_Item_DNCN_Temp)
            ds.Tables(0).TableName = "TEMP_CS_DN_CN_ITEM"
            Sqlcomm.CommandText = "TRUNCATE TABLE TEMP_CS_DN_CN_ITEM"
            Sqlcomm.ExecuteNonQuery()

            Dim adapter2 As SqlDataAdapter = New SqlDataAdapter
            adapter2.InsertCommand = sqlconn.CreateCommand
            adapter2.InsertCommand.CommandText = " INSERT INTO TEMP_CS_DN_CN_ITEM(DC_NO, ITEM, CUST_CODE, FLAG, PRC_TYPE, DC_DATE, MAT_SPEC " & vbNewLine & _
                                                " 	, [SIZE], INV_NO, DO_NO, QTY, WT, PRICE, OAMT, NAMT, CAMT, USER_ID, UPDATE_DATE)  " & vbNewLine & _
                                                " VALUES (@DC_NO, @ITEM, @CUST_CODE, @FLAG, @PRC_TYPE, @DC_DATE, @MAT_SPEC " & vbNewLine & _
                                                " 	, @SIZE, @INV_NO, @DO_NO, @QTY, @WT, @PRICE, @OAMT, @NAMT, @CAMT, @USER_ID, @UPDATE_DATE) "
            adapter2.InsertCommand.Parameters.Add("@DC_NO", SqlDbType.VarChar, 20, "DC_NO")
            adapter2.InsertCommand.Parameters.Add("@ITEM", SqlDbType.Int, 4, "ITEM")
            adapter2.InsertCommand.Parameters.Add("@CUST_CODE", SqlDbType.VarChar, 5, "CUST_CODE")
            adapter2.InsertCommand.Parameters.Add("@FLAG", SqlDbType.VarChar, 1, "FLAG")
            adapter2.InsertCommand.Parameters.Add("@PRC_TYPE", SqlDbType.VarChar, 1, "PRC_TYPE")
            adapter2.InsertCommand.Parameters.Add("@DC_DATE", SqlDbType.DateTime, 8, "DC_DATE")
            adapter2.InsertCommand.Parameters.Add("@MAT_SPEC", SqlDbType.VarChar, 50, "MAT_SPEC")
            adapter2.InsertCommand.Parameters.Add("@SIZE", SqlDbType.VarChar, 50, "SIZE")
            adapter2.InsertCommand.Parameters.Add("@INV_NO", SqlDbType.VarChar, 20, "INV_NO")
            adapter2.InsertCommand.Parameters.Add("@DO_NO", SqlDbType.VarChar, 20, "DO_NO")
            adapter2.InsertCommand.Parameters.Add("@QTY", SqlDbType.Decimal, 9, "QTY")
            adapter2.InsertCommand.Parameters.Add("@WT", SqlDbType.Decimal, 9, "WT")
            adapter2.InsertCommand.Parameters.Add("@PRICE", SqlDbType.Decimal, 9, "PRICE")
            adapter2.InsertCommand.Parameters.Add("@OAMT", SqlDbType.Decimal, 9, "OAMT")
            adapter2.InsertCommand.Parameters.Add("@NAMT", SqlDbType.Decimal, 9, "NAMT")
            adapter2.InsertCommand.Parameters.Add("@CAMT", SqlDbType.Decimal, 9, "CAMT")
            adapter2.InsertCommand.Parameters.Add("@USER_ID", SqlDbType.VarChar, 255, "USER_ID")
            adapter2.InsertCommand.Parameters.Add("@UPDATE_DATE", SqlDbType.DateTime, 8, "UPDATE_DATE")
            adapter2.Update(ds, "TEMP_CS_DN_CN_ITEM")
            WriteLog("IMPORT DATA TO TABLE TEMP_CS_DN_CN_ITEM ... Completed")

            'TEMP_CS_GEN_INVOICE
            DG.ProgressBarControl1.Increment(7)
            DG.MsgLbl.Text = "Importing Data to Temp-Table [CS_GEN_INVOICE] ..."
            DG.Refresh()
            ds = New DataSet
            ds.ReadXml(file_path_Other_Temp)
            ds.Tables(0).TableName = "TEMP_CS_GEN_INVOICE"
            ' TRUNCATE empties the temp table before the insert, so the temp table ends up holding
            ' only this file's rows. Rows from an earlier check never mix in.
            Sqlcomm.CommandText = "TRUNCATE TABLE TEMP_CS_GEN_INVOICE"
            Sqlcomm.ExecuteNonQuery()

            Dim adapter3 As SqlDataAdapter = New SqlDataAdapter
            adapter3.InsertCommand = sqlconn.CreateCommand
            adapter3.InsertCommand.CommandText = " INSERT INTO TEMP_CS_GEN_INVOICE(INV_NO, VAT_NO, INV_DATE, VAT_PROCESS, INV_AMT, VAT_AMT " & vbNewLine & _
                                                " 	, YEAR, MONTH, CUST_CODE, CUST_NAME, THAI_NAME, ADDRESS1, ADDRESS2, DESCRIPTION, CANCEL_FLAG, USER_ID, UPDATE_DATE)  " & vbNewLine & _
                                                " VALUES (@INV_NO, @VAT_NO, @INV_DATE, @VAT_PROCESS, @INV_AMT, @VAT_AMT " & vbNewLine & _
                                                " 	, @YEAR, @MONTH, @CUST_CODE, @CUST_NAME, @THAI_NAME, @ADDRESS1, @ADDRESS2, @DESCRIPTION, @CANCEL_FLAG, @USER_ID, @UPDATE_DATE) "
            adapter3.InsertCommand.Parameters.Add("@INV_NO", SqlDbType.VarChar, 20, "INV_NO")
            adapter3.InsertCommand.Parameters.Add("@VAT_NO", SqlDbType.VarChar, 20, "VAT_NO")
            adapter3.InsertCommand.Parameters.Add("@INV_DATE", SqlDbType.DateTime, 8, "INV_DATE")
            adapter3.InsertCommand.Parameters.Add("@VAT_PROCESS", SqlDbType.VarChar, 1, "VAT_PROCESS")
            adapter3.InsertCommand.Parameters.Add("@INV_AMT", SqlDbType.Decimal, 9, "INV_AMT")
            adapter3.InsertCommand.Parameters.Add("@VAT_AMT", SqlDbType.Decimal, 9, "VAT_AMT")
            adapter3.InsertCommand.Parameters.Add("@YEAR", SqlDbType.Int, 4, "YEAR")
            adapter3.InsertCommand.Parameters.Add("@MONTH", SqlDbType.Int, 4, "MONTH")
            adapter3.InsertCommand.Parameters.Add("@CUST_CODE", SqlDbType.VarChar, 5, "CUST_CODE")
            adapter3.InsertCommand.Parameters.Add("@CUST_NAME", SqlDbType.VarChar, 60, "CUST_NAME")
            adapter3.InsertCommand.Parameters.Add("@THAI_NAME", SqlDbType.VarChar, 60, "THAI_NAME")
            adapter3.InsertCommand.Parameters.Add("@ADDRESS1", SqlDbType.VarChar, 50, "ADDRESS1")
            adapter3.InsertCommand.Parameters.Add("@ADDRESS2", SqlDbType.VarChar, 20, "ADDRESS2")
            adapter3.InsertCommand.Parameters.Add("@DESCRIPTION", SqlDbType.VarChar, 255, "DESCRIPTION")
            adapter3.InsertCommand.Parameters.Add("@CANCEL_FLAG", SqlDbType.VarChar, 1, "CANCEL_FLAG")
            adapter3.InsertCommand.Parameters.Add("@USER_ID", SqlDbType.VarChar, 255, "USER_ID")
            adapter3.InsertCommand.Parameters.Add("@UPDATE_DATE", SqlDbType.DateTime, 8, "UPDATE_DATE")
            adapter3.Update(ds, "TEMP_CS_GEN_INVOICE")
            WriteLog("IMPORT DATA TO TABLE TEMP_CS_GEN_INVOICE ... Completed")

            'TEMP_CS_GEN_INVOICE_ITEM
            DG.ProgressBarControl1.Increment(7)
            DG.MsgLbl.Text = "Importing Data to Temp-Table [CS_GEN_INVOICE_ITEM] ..."
            DG.Refresh()
            ds = New DataSet
            ds.ReadXml(file_path_Item_Other_Temp)
            ds.Tables(0).TableName = "TEMP_CS_GEN_INVOICE_ITEM"
            Sqlcomm.CommandText = "TRUNCATE TABLE TEMP_CS_GEN_INVOICE_ITEM"
            Sqlcomm.ExecuteNonQuery()

            Dim adapter4 As SqlDataAdapter = New SqlDataAdapter
            adapter4.InsertCommand = sqlconn.CreateCommand
            ' Only the eight columns named here are sent. Any other column the file carries is
            ' read into the DataSet but not inserted.
            adapter4.InsertCommand.CommandText = " INSERT INTO TEMP_CS_GEN_INVOICE_ITEM(INV_NO, ITEM, INV_DATE, CUST_CODE, DESCRPT, INV_AMT, USER_ID, UPDATE_DATE)  " & vbNewLine & _
                                                " VALUES (@INV_NO, @ITEM, @INV_DATE, @CUST_CODE, @DESCRPT, @INV_AMT, @USER_ID, @UPDATE_DATE) "
            adapter4.InsertCommand.Parameters.Add("@INV_NO", SqlDbType.VarChar, 20, "INV_NO")
            adapter4.InsertCommand.Parameters.Add("@ITEM", SqlDbType.Int, 4, "ITEM")
            adapter4.InsertCommand.Parameters.Add("@INV_DATE", SqlDbType.DateTime, 8, "INV_DATE")
            adapter4.InsertCommand.Parameters.Add("@CUST_CODE", SqlDbType.VarChar, 5, "CUST_CODE")
            adapter4.InsertCommand.Parameters.Add("@DESCRPT", SqlDbType.VarChar, 255, "DESCRPT")
            adapter4.InsertCommand.Parameters.Add("@INV_AMT", SqlDbType.Decimal, 9, "INV_AMT")
            adapter4.InsertCommand.Parameters.Add("@USER_ID", SqlDbType.VarChar, 10, "USER_ID")
            adapter4.InsertCommand.Parameters.Add("@UPDATE_DATE", SqlDbType.DateTime, 8, "UPDATE_DATE")
            adapter4.Update(ds, "TEMP_CS_GEN_INVOICE_ITEM")
            WriteLog("IMPORT DATA TO TABLE TEMP_CS_GEN_INVOICE_ITEM ... Completed")

            'TEMP_CS_INVOICE
            DG.ProgressBarControl1.Increment(7)
            DG.MsgLbl.Text = "Importing Data to Temp-Table [CS_INVOICE] ..."
            DG.Refresh()
            ds = New DataSet
            ds.ReadXml(file_path_Temp)
            ' Type 1 header rows land in this temp table. CheckOldMonth later sums INV_AMT and VAT
            ' from it.
            ds.Tables(0).TableName = "TEMP_CS_INVOICE"
            Sqlcomm.CommandText = "TRUNCATE TABLE TEMP_CS_INVOICE"
            Sqlcomm.ExecuteNonQuery()

            Dim adapter5 As SqlDataAdapter = New SqlDataAdapter
            adapter5.InsertCommand = sqlconn.CreateCommand
            adapter5.InsertCommand.CommandText = " INSERT INTO TEMP_CS_INVOICE(INV_NO, CONSIGN_FLAG, SERVICE_FLAG, INV_DATE, INV_TYPE, DO_TYPE, PRC_TYPE, CUST_CODE, CONTRACT_NO " & vbNewLine & _
                                                " 	, ORDER_NO, CREDIT, DUE_DATE, CUST_NAME, ADDRESS1, ADDRESS2, SALEMAN, DO_AMT, INV_AMT, INV_YEAR, INV_MONTH, CANCEL_FLAG " & vbNewLine & _
                                                " 	, INV_9DIGIT, BOI, VENDOR_CODE, T_QTY, M_CODE, T_WT, VAT, USER_ID, UPDATE_DATE)  " & vbNewLine & _
                                                " VALUES (@INV_NO, @CONSIGN_FLAG, @SERVICE_FLAG, @INV_DATE, @INV_TYPE, @DO_TYPE, @PRC_TYPE, @CUST_CODE, @CONTRACT_NO " & vbNewLine & _
                                                " 	, @ORDER_NO, @CREDIT, @DUE_DATE, @CUST_NAME, @ADDRESS1, @ADDRESS2, @SALEMAN, @DO_AMT, @INV_AMT, @INV_YEAR, @INV_MONTH, @CANCEL_FLAG " & vbNewLine & _
                                                " 	, @INV_9DIGIT, @BOI, @VENDOR_CODE, @T_QTY, @M_CODE, @T_WT, @VAT, @USER_ID, @UPDATE_DATE) "
            adapter5.InsertCommand.Parameters.Add("@INV_NO", SqlDbType.VarChar, 20, "INV_NO")
            adapter5.InsertCommand.Parameters.Add("@CONSIGN_FLAG", SqlDbType.VarChar, 1, "CONSIGN_FLAG")
            adapter5.InsertCommand.Parameters.Add("@SERVICE_FLAG", SqlDbType.VarChar, 1, "SERVICE_FLAG")
            adapter5.InsertCommand.Parameters.Add("@INV_DATE", SqlDbType.DateTime, 8, "INV_DATE")
            adapter5.InsertCommand.Parameters.Add("@INV_TYPE", SqlDbType.VarChar, 1, "INV_TYPE")
            adapter5.InsertCommand.Parameters.Add("@DO_TYPE", SqlDbType.VarChar, 1, "DO_TYPE")
            adapter5.InsertCommand.Parameters.Add("@PRC_TYPE", SqlDbType.VarChar, 1, "PRC_TYPE")
            adapter5.InsertCommand.Parameters.Add("@CUST_CODE", SqlDbType.VarChar, 5, "CUST_CODE")
            adapter5.InsertCommand.Parameters.Add("@CONTRACT_NO", SqlDbType.VarChar, 50, "CONTRACT_NO")
            adapter5.InsertCommand.Parameters.Add("@ORDER_NO", SqlDbType.VarChar, 50, "ORDER_NO")
            adapter5.InsertCommand.Parameters.Add("@CREDIT", SqlDbType.Int, 4, "CREDIT")
            adapter5.InsertCommand.Parameters.Add("@DUE_DATE", SqlDbType.DateTime, 8, "DUE_DATE")
            adapter5.InsertCommand.Parameters.Add("@CUST_NAME", SqlDbType.VarChar, 50, "CUST_NAME")
            adapter5.InsertCommand.Parameters.Add("@ADDRESS1", SqlDbType.VarChar, 50, "ADDRESS1")
            adapter5.InsertCommand.Parameters.Add("@ADDRESS2", SqlDbType.VarChar, 50, "ADDRESS2")
            adapter5.InsertCommand.Parameters.Add("@SALEMAN", SqlDbType.VarChar, 50, "SALEMAN")
            adapter5.InsertCommand.Parameters.Add("@DO_AMT", SqlDbType.Decimal, 9, "DO_AMT")
            adapter5.InsertCommand.Parameters.Add("@INV_AMT", SqlDbType.Decimal, 9, "INV_AMT")
            adapter5.InsertCommand.Parameters.Add("@INV_YEAR", SqlDbType.Int, 4, "INV_YEAR")
            adapter5.InsertCommand.Parameters.Add("@INV_MONTH", SqlDbType.Int, 4, "INV_MONTH")
            adapter5.InsertCommand.Parameters.Add("@CANCEL_FLAG", SqlDbType.VarChar, 1, "CANCEL_FLAG")
            adapter5.InsertCommand.Parameters.Add("@INV_9DIGIT", SqlDbType.VarChar, 50, "INV_9DIGIT")
            adapter5.InsertCommand.Parameters.Add("@BOI", SqlDbType.VarChar, 50, "BOI")
            adapter5.InsertCommand.Parameters.Add("@VENDOR_CODE", SqlDbType.VarChar, 20, "VENDOR_CODE")
            adapter5.InsertCommand.Parameters.Add("@T_QTY", SqlDbType.Decimal, 9, "T_QTY")
            adapter5.InsertCommand.Parameters.Add("@M_CODE", SqlDbType.VarChar, 50, "M_CODE")
            adapter5.InsertCommand.Parameters.Add("@T_WT", SqlDbType.Decimal, 9, "T_WT")
            adapter5.InsertCommand.Parameters.Add("@VAT", SqlDbType.Decimal, 9, "VAT")
            adapter5.InsertCommand.Parameters.Add("@USER_ID", SqlDbType.VarChar, 10, "USER_ID")
            adapter5.InsertCommand.Parameters.Add("@UPDATE_DATE", SqlDbType.DateTime, 8, "UPDATE_DATE")
            adapter5.Update(ds, "TEMP_CS_INVOICE")
            WriteLog("IMPORT DATA TO TABLE TEMP_CS_INVOICE ... Completed")

            'TEMP_CS_INVOICE_ITEM
            DG.ProgressBarControl1.Increment(7)
            DG.MsgLbl.Text = "Importing Data to Temp-Table [CS_INVOICE_ITEM] ..."
            DG.Refresh()
            ds = New DataSet
            ds.ReadXml(file_path_Item_Temp)
            ds.Tables(0).TableName = "TEMP_CS_INVOICE_ITEM"
            Sqlcomm.CommandText = "TRUNCATE TABLE TEMP_CS_INVOICE_ITEM"
            Sqlcomm.ExecuteNonQuery()

            Dim adapter6 As SqlDataAdapter = New SqlDataAdapter
            adapter6.InsertCommand = sqlconn.CreateCommand
            adapter6.InsertCommand.CommandText = " INSERT INTO TEMP_CS_INVOICE_ITEM(INV_NO, ITEM, CONSIGN_FLAG, NEW_FLAG, CHGSPEC_FLAG, SERVICE_FLAG, INV_TYPE, DO_TYPE, PRC_TYPE " & vbNewLine & _
                                                " 	, INV_DATE, CUST_CODE, CREDIT, DUE_DATE, SALEMAN, PART_CODE, MAT_NO, MAT_CODE, MAT_ABV, PACK_NO, SIZE, MC_CODE, MC_LINE " & vbNewLine & _
                                                " 	, DO_QTY, DO_WT, INV_QTY, INV_WT, PRICE, DO_AMT, INV_AMT, INV_YEAR, INV_MONTH, CANCEL_FLAG, OLD_QTY, OLD_WT, NPRICE, P_FLAG, USER_ID, UPDATE_DATE)  " & vbNewLine & _
                                                " VALUES (@INV_NO, @ITEM, @CONSIGN_FLAG, @NEW_FLAG, @CHGSPEC_FLAG, @SERVICE_FLAG, @INV_TYPE, @DO_TYPE, @PRC_TYPE " & vbNewLine & _
                                                " 	, @INV_DATE, @CUST_CODE, @CREDIT, @DUE_DATE, @SALEMAN, @PART_CODE, @MAT_NO, @MAT_CODE, @MAT_ABV, @PACK_NO, @SIZE, @MC_CODE, @MC_LINE " & vbNewLine & _
                                                " 	, @DO_QTY, @DO_WT, @INV_QTY, @INV_WT, @PRICE, @DO_AMT, @INV_AMT, @INV_YEAR, @INV_MONTH, @CANCEL_FLAG, @OLD_QTY, @OLD_WT, @NPRICE, @P_FLAG, @USER_ID, @UPDATE_DATE) "
            adapter6.InsertCommand.Parameters.Add("@INV_NO", SqlDbType.VarChar, 20, "INV_NO")
            adapter6.InsertCommand.Parameters.Add("@ITEM", SqlDbType.Int, 4, "ITEM")
            adapter6.InsertCommand.Parameters.Add("@CONSIGN_FLAG", SqlDbType.VarChar, 1, "CONSIGN_FLAG")
            adapter6.InsertCommand.Parameters.Add("@NEW_FLAG", SqlDbType.VarChar, 1, "NEW_FLAG")
            adapter6.InsertCommand.Parameters.Add("@CHGSPEC_FLAG", SqlDbType.VarChar, 1, "CHGSPEC_FLAG")
            adapter6.InsertCommand.Parameters.Add("@SERVICE_FLAG", SqlDbType.VarChar, 1, "SERVICE_FLAG")
            adapter6.InsertCommand.Parameters.Add("@INV_TYPE", SqlDbType.VarChar, 1, "INV_TYPE")
            adapter6.InsertCommand.Parameters.Add("@DO_TYPE", SqlDbType.VarChar, 1, "DO_TYPE")
            adapter6.InsertCommand.Parameters.Add("@PRC_TYPE", SqlDbType.VarChar, 1, "PRC_TYPE")
            adapter6.InsertCommand.Parameters.Add("@INV_DATE", SqlDbType.DateTime, 8, "INV_DATE")
            adapter6.InsertCommand.Parameters.Add("@CUST_CODE", SqlDbType.VarChar, 5, "CUST_CODE")
            adapter6.InsertCommand.Parameters.Add("@CREDIT", SqlDbType.Int, 4, "CREDIT")
            adapter6.InsertCommand.Parameters.Add("@DUE_DATE", SqlDbType.DateTime, 8, "DUE_DATE")
            adapter6.InsertCommand.Parameters.Add("@SALEMAN", SqlDbType.VarChar, 50, "SALEMAN")
            adapter6.InsertCommand.Parameters.Add("@PART_CODE", SqlDbType.VarChar, 10, "PART_CODE")
            adapter6.InsertCommand.Parameters.Add("@MAT_NO", SqlDbType.VarChar, 30, "MAT_NO")
            adapter6.InsertCommand.Parameters.Add("@MAT_CODE", SqlDbType.VarChar, 10, "MAT_CODE")
            adapter6.InsertCommand.Parameters.Add("@MAT_ABV", SqlDbType.VarChar, 5, "MAT_ABV")
            adapter6.InsertCommand.Parameters.Add("@PACK_NO", SqlDbType.VarChar, 30, "PACK_NO")
            adapter6.InsertCommand.Parameters.Add("@SIZE", SqlDbType.VarChar, 50, "SIZE")
            adapter6.InsertCommand.Parameters.Add("@MC_CODE", SqlDbType.VarChar, 10, "MC_CODE")
            adapter6.InsertCommand.Parameters.Add("@MC_LINE", SqlDbType.VarChar, 10, "MC_LINE")
            adapter6.InsertCommand.Parameters.Add("@DO_QTY", SqlDbType.Decimal, 9, "DO_QTY")
            adapter6.InsertCommand.Parameters.Add("@DO_WT", SqlDbType.Decimal, 9, "DO_WT")
            adapter6.InsertCommand.Parameters.Add("@INV_QTY", SqlDbType.Decimal, 9, "INV_QTY")
            adapter6.InsertCommand.Parameters.Add("@INV_WT", SqlDbType.Decimal, 9, "INV_WT")
            adapter6.InsertCommand.Parameters.Add("@PRICE", SqlDbType.Decimal, 9, "PRICE")
            adapter6.InsertCommand.Parameters.Add("@DO_AMT", SqlDbType.Decimal, 9, "DO_AMT")
            adapter6.InsertCommand.Parameters.Add("@INV_AMT", SqlDbType.Decimal, 9, "INV_AMT")
            adapter6.InsertCommand.Parameters.Add("@INV_YEAR", SqlDbType.Int, 4, "INV_YEAR")
            adapter6.InsertCommand.Parameters.Add("@INV_MONTH", SqlDbType.Int, 4, "INV_MONTH")
            adapter6.InsertCommand.Parameters.Add("@CANCEL_FLAG", SqlDbType.VarChar, 1, "CANCEL_FLAG")
            adapter6.InsertCommand.Parameters.Add("@OLD_QTY", SqlDbType.Decimal, 9, "OLD_QTY")
            adapter6.InsertCommand.Parameters.Add("@OLD_WT", SqlDbType.Decimal, 9, "OLD_WT")
            adapter6.InsertCommand.Parameters.Add("@NPRICE", SqlDbType.Decimal, 9, "NPRICE")
            adapter6.InsertCommand.Parameters.Add("@P_FLAG", SqlDbType.VarChar, 1, "P_FLAG")
            adapter6.InsertCommand.Parameters.Add("@USER_ID", SqlDbType.VarChar, 10, "USER_ID")
            adapter6.InsertCommand.Parameters.Add("@UPDATE_DATE", SqlDbType.DateTime, 8, "UPDATE_DATE")
            ' Lets the window process pending messages before the item-table insert. That insert,
            ' like the others, runs on the UI thread.
            Application.DoEvents()
            adapter6.Update(ds, "TEMP_CS_INVOICE_ITEM")
            WriteLog("IMPORT DATA TO TABLE TEMP_CS_INVOICE_ITEM ... Completed")

            'TEMP_CS_INVOICE_NEW
            DG.ProgressBarControl1.Increment(7)
            DG.MsgLbl.Text = "Importing Data to Temp-Table [CS_INVOICE_NEW] ..."
            DG.Refresh()
            ds = New DataSet
            ds.ReadXml(file_path_New)
            ' CS_INVOICE_NEW is loaded last. CheckOldMonth and CheckNewMonth both take their key
            ' lists from TEMP_CS_INVOICE_NEW, so both depend on this step having succeeded.
            ds.Tables(0).TableName = "TEMP_CS_INVOICE_NEW"
            Sqlcomm.CommandText = "TRUNCATE TABLE TEMP_CS_INVOICE_NEW"
            Sqlcomm.ExecuteNonQuery()

            Dim adapter7 As SqlDataAdapter = New SqlDataAdapter
            adapter7.InsertCommand = sqlconn.CreateCommand
            adapter7.InsertCommand.CommandText = " INSERT INTO TEMP_CS_INVOICE_NEW(TRANS_TYPE, TRANS_NO, TRANS_DATE, DUE_DATE, VAT_NO, BRANCH_CODE, TRANS_FILE, CUST_CODE, TRANS_AMT, VAT_AMT " & vbNewLine & _
                                                " 	, YEAR, MONTH, REMARK, BILL_NO, RCV_FLAG, CANCEL_FLAG, CANCEL_DATE, USER_ID, UPDATE_DATE, LOCK_FLAG)  " & vbNewLine & _
                                                " VALUES (@TRANS_TYPE, @TRANS_NO, @TRANS_DATE, @DUE_DATE, @VAT_NO, @BRANCH_CODE, @TRANS_FILE, @CUST_CODE, @TRANS_AMT, @VAT_AMT " & vbNewLine & _
                                                " 	, @YEAR, @MONTH, @REMARK, @BILL_NO, @RCV_FLAG, @CANCEL_FLAG, @CANCEL_DATE, @USER_ID, @UPDATE_DATE, @LOCK_FLAG) "
            adapter7.InsertCommand.Parameters.Add("@TRANS_TYPE", SqlDbType.VarChar, 1, "TRANS_TYPE")
            adapter7.InsertCommand.Parameters.Add("@TRANS_NO", SqlDbType.VarChar, 20, "TRANS_NO")
            adapter7.InsertCommand.Parameters.Add("@TRANS_DATE", SqlDbType.DateTime, 8, "TRANS_DATE")
            adapter7.InsertCommand.Parameters.Add("@DUE_DATE", SqlDbType.DateTime, 8, "DUE_DATE")
            adapter7.InsertCommand.Parameters.Add("@VAT_NO", SqlDbType.VarChar, 20, "VAT_NO")
            adapter7.InsertCommand.Parameters.Add("@BRANCH_CODE", SqlDbType.VarChar, 1, "BRANCH_CODE")
            adapter7.InsertCommand.Parameters.Add("@TRANS_FILE", SqlDbType.VarChar, 1, "TRANS_FILE")
            adapter7.InsertCommand.Parameters.Add("@CUST_CODE", SqlDbType.VarChar, 5, "CUST_CODE")
            adapter7.InsertCommand.Parameters.Add("@TRANS_AMT", SqlDbType.Decimal, 9, "TRANS_AMT")
            adapter7.InsertCommand.Parameters.Add("@VAT_AMT", SqlDbType.Decimal, 9, "VAT_AMT")
            adapter7.InsertCommand.Parameters.Add("@YEAR", SqlDbType.Int, 4, "YEAR")
            adapter7.InsertCommand.Parameters.Add("@MONTH", SqlDbType.Int, 4, "MONTH")
            adapter7.InsertCommand.Parameters.Add("@REMARK", SqlDbType.VarChar, 50, "REMARK")
            adapter7.InsertCommand.Parameters.Add("@BILL_NO", SqlDbType.VarChar, 20, "BILL_NO")
            adapter7.InsertCommand.Parameters.Add("@RCV_FLAG", SqlDbType.VarChar, 1, "RCV_FLAG")
            adapter7.InsertCommand.Parameters.Add("@CANCEL_FLAG", SqlDbType.VarChar, 1, "CANCEL_FLAG")
            adapter7.InsertCommand.Parameters.Add("@CANCEL_DATE", SqlDbType.DateTime, 8, "CANCEL_DATE")
            adapter7.InsertCommand.Parameters.Add("@USER_ID", SqlDbType.VarChar, 10, "USER_ID")
            adapter7.InsertCommand.Parameters.Add("@UPDATE_DATE", SqlDbType.DateTime, 8, "UPDATE_DATE")
            adapter7.InsertCommand.Parameters.Add("@LOCK_FLAG", SqlDbType.VarChar, 1, "LOCK_FLAG")
            adapter7.Update(ds, "TEMP_CS_INVOICE_NEW")
            WriteLog("IMPORT DATA TO TABLE TEMP_CS_INVOICE_NEW ... Completed")

            ' Set only after the last table has loaded. Every earlier failure leaves it False and
            ' returns through the Catch.
            ImportStatus = True

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
            Return False
        Finally
            ' Runs on both the success and the failure path. It closes the shared connection so
            ' that the check steps that follow can open it again.
            sqlconn.Close()
            Me.Cursor = Cursors.Default
        End Try

        Return ImportStatus

    End Function
    ''' <summary>
    ''' Checks the previous month. For the branch and the old period, it compares the row count and
    ''' amount totals of each TEMP_ table with its live counterpart in this database, one table at a
    ''' time. Header totals come from CS_INVOICE_NEW; each detail table is limited to the TRANS_NO
    ''' keys of that period under the matching type. A mismatch logs a line and marks the result
    ''' failed, but the remaining tables are still compared. An exception returns False at once.
    ''' ImportToTempTable must have filled the temp tables first.
    ''' </summary>
    Private Function CheckOldMonth(ByVal Branch As String, ByVal OldYear As String, ByVal OldMonth As String, ByRef DG As CSP32_DIALOG)

        ' Starts as True and is only ever set to False, so the result is True only if every
        ' compared table matched.
        Dim isOldMonthOK As Boolean = True

        Dim tbName As String = "CS_INVOICE_NEW"
        Me.Cursor = Cursors.WaitCursor
        Me.Refresh()

        Try
            DG.ProgressBarControl1.Increment(5)
            DG.MsgLbl.Text = "Comparing Old Month Data [" & tbName & "] ..."
            DG.Refresh()

            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            ' Two single-row aggregates are cross-joined, which gives exactly one row with the
            ' temp totals next to the live totals. An aggregate without GROUP BY returns a row
            ' even when nothing matches, so Read succeeds whenever the query runs.
            sqlcomm.CommandText = " SELECT A.RECORD_COUNT_TEMP, A.INV_AMT_TEMP, A.VAT_AMT_TEMP, " & vbNewLine & _
                                  " 	B.RECORD_COUNT, B.INV_AMT, B.VAT_AMT " & vbNewLine & _
                                  " FROM " & vbNewLine & _
                                  " (SELECT COUNT(*) RECORD_COUNT_TEMP, SUM(TRANS_AMT) INV_AMT_TEMP, SUM(VAT_AMT) VAT_AMT_TEMP " & vbNewLine & _
                                  " FROM TEMP_CS_INVOICE_NEW " & vbNewLine & _
                                  " WHERE BRANCH_CODE = @P_BRANCH_CODE " & vbNewLine & _
                                  " AND YEAR = @P_OLD_YEAR " & vbNewLine & _
                                  " AND MONTH = @P_OLD_MONTH " & vbNewLine & _
                                  " AND (TRANS_TYPE IN ('1','2','3','4'))) A, " & vbNewLine & _
                                  " (SELECT COUNT(*) RECORD_COUNT, SUM(TRANS_AMT) INV_AMT, SUM(VAT_AMT) VAT_AMT " & vbNewLine & _
                                  " FROM CS_INVOICE_NEW " & vbNewLine & _
                                  " WHERE BRANCH_CODE = @P_BRANCH_CODE " & vbNewLine & _
                                  " AND YEAR = @P_OLD_YEAR " & vbNewLine & _
                                  " AND MONTH = @P_OLD_MONTH " & vbNewLine & _
                                  " AND (TRANS_TYPE IN ('1','2','3','4'))) B "

            ' Year and month are bound as the text that BtnCheck_Click derived for the previous
            ' period, and the branch is the lookup's code.
            sqlcomm.Parameters.AddWithValue("@P_BRANCH_CODE", Branch)
            sqlcomm.Parameters.AddWithValue("@P_OLD_YEAR", OldYear)
            sqlcomm.Parameters.AddWithValue("@P_OLD_MONTH", OldMonth)

            Dim sqlReader As SqlDataReader = sqlcomm.ExecuteReader

            If (sqlReader.Read) Then
                ' Values are compared as text. When no rows match, COUNT is 0 on both sides and
                ' SUM is NULL, which reads as an empty string, so two empty periods compare equal.
                ' Twelve temp rows against eleven live rows logs a record-count mismatch.
                If (Not sqlReader.Item("RECORD_COUNT_TEMP").ToString = sqlReader.Item("RECORD_COUNT").ToString) Then
                    WriteLog("Record Count Not Match on " & tbName & ".")
                    isOldMonthOK = False
                End If
                If (Not sqlReader.Item("INV_AMT_TEMP").ToString = sqlReader.Item("INV_AMT").ToString) Then
                    WriteLog("INV-Amount Not Match on " & tbName & ".")
                    isOldMonthOK = False
                End If
                If (Not sqlReader.Item("VAT_AMT_TEMP").ToString = sqlReader.Item("VAT_AMT").ToString) Then
                    WriteLog("VAT-Amount Not Match on " & tbName & ".")
                    isOldMonthOK = False
                End If
            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
            WriteLog("Check Old Month Error - " & ex.Message)
            Return False
        Finally
            ' Closing the connection also ends the open reader. It must happen before the next
            ' block calls Open on the same connection.
            sqlconn.Close()
        End Try

        Try

            'CS_INVOICE
            tbName = "CS_INVOICE"

            DG.ProgressBarControl1.Increment(5)
            DG.MsgLbl.Text = "Comparing Old Month Data [" & tbName & "] ..."
            DG.Refresh()

            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            ' Type 1 entries in CS_INVOICE_NEW select CS_INVOICE rows by INV_NO. Each side takes
            ' its key list from its own header table, so a key that appears in only one header
            ' table changes only that side's totals.
            sqlcomm.CommandText = " SELECT A.RECORD_COUNT_TEMP, A.INV_AMT_TEMP, A.VAT_AMT_TEMP, " & vbNewLine & _
                                  " 	B.RECORD_COUNT, B.INV_AMT, B.VAT_AMT " & vbNewLine & _
                                  " FROM " & vbNewLine & _
                                  " (SELECT COUNT(*) RECORD_COUNT_TEMP, SUM(INV_AMT) INV_AMT_TEMP, SUM(VAT) VAT_AMT_TEMP " & vbNewLine & _
                                  " FROM TEMP_CS_INVOICE " & vbNewLine & _
                                  " WHERE INV_NO IN  " & vbNewLine & _
                                  " ( " & vbNewLine & _
                                  "    SELECT TRANS_NO " & vbNewLine & _
                                  "    FROM TEMP_CS_INVOICE_NEW " & vbNewLine & _
                                  "    WHERE BRANCH_CODE = @P_BRANCH_CODE " & vbNewLine & _
                                  "    AND YEAR = @P_OLD_YEAR " & vbNewLine & _
                                  "    AND MONTH = @P_OLD_MONTH " & vbNewLine & _
                                  "    AND (TRANS_TYPE = '1') " & vbNewLine & _
                                  " )) A, " & vbNewLine & _
                                  " (SELECT COUNT(*) RECORD_COUNT, SUM(INV_AMT) INV_AMT, SUM(VAT) VAT_AMT " & vbNewLine & _
                                  " FROM CS_INVOICE " & vbNewLine & _
                                  " WHERE INV_NO IN  " & vbNewLine & _
                                  " ( " & vbNewLine & _
                                  "    SELECT TRANS_NO " & vbNewLine & _
                                  "    FROM CS_INVOICE_NEW " & vbNewLine & _
                                  "    WHERE BRANCH_CODE = @P_BRANCH_CODE " & vbNewLine & _
                                  "    AND YEAR = @P_OLD_YEAR " & vbNewLine & _
                                  "    AND MONTH = @P_OLD_MONTH " & vbNewLine & _
                                  "    AND (TRANS_TYPE = '1') " & vbNewLine & _
                                  " )) B "

            sqlcomm.Parameters.AddWithValue("@P_BRANCH_CODE", Branch)
            sqlcomm.Parameters.AddWithValue("@P_OLD_YEAR", OldYear)
            sqlcomm.Parameters.AddWithValue("@P_OLD_MONTH", OldMonth)

            Dim sqlReader As SqlDataReader = sqlcomm.ExecuteReader

            If (sqlReader.Read) Then
                If (Not sqlReader.Item("RECORD_COUNT_TEMP").ToString = sqlReader.Item("RECORD_COUNT").ToString) Then
                    WriteLog("Record Count Not Match on " & tbName & ".")
                    isOldMonthOK = False
                End If
                If (Not sqlReader.Item("INV_AMT_TEMP").ToString = sqlReader.Item("INV_AMT").ToString) Then
                    WriteLog("INV-Amount Not Match on " & tbName & ".")
                    isOldMonthOK = False
                End If
                If (Not sqlReader.Item("VAT_AMT_TEMP").ToString = sqlReader.Item("VAT_AMT").ToString) Then
                    WriteLog("VAT-Amount Not Match on " & tbName & ".")
                    isOldMonthOK = False
                End If
            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
            WriteLog("Check Old Month Error - " & ex.Message)
            Return False
        Finally
            sqlconn.Close()
        End Try

        Try

            'CS_INVOICE_ITEM
            tbName = "CS_INVOICE_ITEM"

            DG.ProgressBarControl1.Increment(5)
            DG.MsgLbl.Text = "Comparing Old Month Data [" & tbName & "] ..."
            DG.Refresh()

            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            ' At item level only the row count and the INV_AMT sum are compared.
            sqlcomm.CommandText = " SELECT A.RECORD_COUNT_TEMP, A.INV_AMT_TEMP, " & vbNewLine & _
                                  " 	B.RECORD_COUNT, B.INV_AMT " & vbNewLine & _
                                  " FROM " & vbNewLine & _
                                  " (SELECT COUNT(*) RECORD_COUNT_TEMP, SUM(INV_AMT) INV_AMT_TEMP " & vbNewLine & _
                                  " FROM TEMP_CS_INVOICE_ITEM " & vbNewLine & _
                                  " WHERE INV_NO IN  " & vbNewLine & _
                                  " ( " & vbNewLine & _
                                  "    SELECT TRANS_NO " & vbNewLine & _
                                  "    FROM TEMP_CS_INVOICE_NEW " & vbNewLine & _
                                  "    WHERE BRANCH_CODE = @P_BRANCH_CODE " & vbNewLine & _
                                  "    AND YEAR = @P_OLD_YEAR " & vbNewLine & _
                                  "    AND MONTH = @P_OLD_MONTH " & vbNewLine & _
                                  "    AND (TRANS_TYPE = '1') " & vbNewLine & _
                                  " )) A, " & vbNewLine & _
                                  " (SELECT COUNT(*) RECORD_COUNT, SUM(INV_AMT) INV_AMT " & vbNewLine & _
                                  " FROM CS_INVOICE_ITEM " & vbNewLine & _
                                  " WHERE INV_NO IN  " & vbNewLine & _
                                  " ( " & vbNewLine & _
                                  "    SELECT TRANS_NO " & vbNewLine & _
                                  "    FROM CS_INVOICE_NEW " & vbNewLine & _
                                  "    WHERE BRANCH_CODE = @P_BRANCH_CODE " & vbNewLine & _
                                  "    AND YEAR = @P_OLD_YEAR " & vbNewLine & _
                                  "    AND MONTH = @P_OLD_MONTH " & vbNewLine & _
                                  "    AND (TRANS_TYPE = '1') " & vbNewLine & _
                                  " )) B "

            sqlcomm.Parameters.AddWithValue("@P_BRANCH_CODE", Branch)
            sqlcomm.Parameters.AddWithValue("@P_OLD_YEAR", OldYear)
            sqlcomm.Parameters.AddWithValue("@P_OLD_MONTH", OldMonth)

            Dim sqlReader As SqlDataReader = sqlcomm.ExecuteReader

            If (sqlReader.Read) Then
                If (Not sqlReader.Item("RECORD_COUNT_TEMP").ToString = sqlReader.Item("RECORD_COUNT").ToString) Then
                    WriteLog("Record Count Not Match on " & tbName & ".")
                    isOldMonthOK = False
                End If
                If (Not sqlReader.Item("INV_AMT_TEMP").ToString = sqlReader.Item("INV_AMT").ToString) Then
                    WriteLog("INV-Amount Not Match on " & tbName & ".")
                    isOldMonthOK = False
                End If
            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
            WriteLog("Check Old Month Error - " & ex.Message)
            Return False
        Finally
            sqlconn.Close()
        End Try

        Try

            'CS_GEN_INVOICE
            tbName = "CS_GEN_INVOICE"

            DG.ProgressBarControl1.Increment(5)
            DG.MsgLbl.Text = "Comparing Old Month Data [" & tbName & "] ..."
            DG.Refresh()

            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            ' Type 2 entries select CS_GEN_INVOICE rows, and both INV_AMT and VAT_AMT are summed.
            sqlcomm.CommandText = " SELECT A.RECORD_COUNT_TEMP, A.INV_AMT_TEMP, A.VAT_AMT_TEMP, " & vbNewLine & _
                                  " 	B.RECORD_COUNT, B.INV_AMT, B.VAT_AMT " & vbNewLine & _
                                  " FROM " & vbNewLine & _
                                  " (SELECT COUNT(*) RECORD_COUNT_TEMP, SUM(INV_AMT) INV_AMT_TEMP, SUM(VAT_AMT) VAT_AMT_TEMP " & vbNewLine & _
                                  " FROM TEMP_CS_GEN_INVOICE " & vbNewLine & _
                                  " WHERE INV_NO IN  " & vbNewLine & _
                                  " ( " & vbNewLine & _
                                  "    SELECT TRANS_NO " & vbNewLine & _
                                  "    FROM TEMP_CS_INVOICE_NEW " & vbNewLine & _
                                  "    WHERE BRANCH_CODE = @P_BRANCH_CODE " & vbNewLine & _
                                  "    AND YEAR = @P_OLD_YEAR " & vbNewLine & _
                                  "    AND MONTH = @P_OLD_MONTH " & vbNewLine & _
                                  "    AND (TRANS_TYPE = '2') " & vbNewLine & _
                                  " )) A, " & vbNewLine & _
                                  " (SELECT COUNT(*) RECORD_COUNT, SUM(INV_AMT) INV_AMT, SUM(VAT_AMT) VAT_AMT " & vbNewLine & _
                                  " FROM CS_GEN_INVOICE " & vbNewLine & _
                                  " WHERE INV_NO IN  " & vbNewLine & _
                                  " ( " & vbNewLine & _
                                  "    SELECT TRANS_NO " & vbNewLine & _
                                  "    FROM CS_INVOICE_NEW " & vbNewLine & _
                                  "    WHERE BRANCH_CODE = @P_BRANCH_CODE " & vbNewLine & _
                                  "    AND YEAR = @P_OLD_YEAR " & vbNewLine & _
                                  "    AND MONTH = @P_OLD_MONTH " & vbNewLine & _
                                  "    AND (TRANS_TYPE = '2') " & vbNewLine & _
                                  " )) B "

            sqlcomm.Parameters.AddWithValue("@P_BRANCH_CODE", Branch)
            sqlcomm.Parameters.AddWithValue("@P_OLD_YEAR", OldYear)
            sqlcomm.Parameters.AddWithValue("@P_OLD_MONTH", OldMonth)

            Dim sqlReader As SqlDataReader = sqlcomm.ExecuteReader

            If (sqlReader.Read) Then
                If (Not sqlReader.Item("RECORD_COUNT_TEMP").ToString = sqlReader.Item("RECORD_COUNT").ToString) Then
                    WriteLog("Record Count Not Match on " & tbName & ".")
                    isOldMonthOK = False
                End If
                If (Not sqlReader.Item("INV_AMT_TEMP").ToString = sqlReader.Item("INV_AMT").ToString) Then
                    WriteLog("INV-Amount Not Match on " & tbName & ".")
                    isOldMonthOK = False
                End If
                If (Not sqlReader.Item("VAT_AMT_TEMP").ToString = sqlReader.Item("VAT_AMT").ToString) Then
                    WriteLog("VAT-Amount Not Match on " & tbName & ".")
                    isOldMonthOK = False
                End If
            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
            WriteLog("Check Old Month Error - " & ex.Message)
            Return False
        Finally
            sqlconn.Close()
        End Try

        Try

            'CS_GEN_INVOICE_ITEM
            tbName = "CS_GEN_INVOICE_ITEM"

            DG.ProgressBarControl1.Increment(5)
            DG.MsgLbl.Text = "Comparing Old Month Data [" & tbName & "] ..."
            DG.Refresh()

            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandText = " SELECT A.RECORD_COUNT_TEMP, A.INV_AMT_TEMP, " & vbNewLine & _
                                  " 	B.RECORD_COUNT, B.INV_AMT " & vbNewLine & _
                                  " FROM " & vbNewLine & _
                                  " (SELECT COUNT(*) RECORD_COUNT_TEMP, SUM(INV_AMT) INV_AMT_TEMP " & vbNewLine & _
                                  " FROM TEMP_CS_GEN_INVOICE_ITEM " & vbNewLine & _
                                  " WHERE INV_NO IN  " & vbNewLine & _
                                  " ( " & vbNewLine & _
                                  "    SELECT TRANS_NO " & vbNewLine & _
                                  "    FROM TEMP_CS_INVOICE_NEW " & vbNewLine & _
                                  "    WHERE BRANCH_CODE = @P_BRANCH_CODE " & vbNewLine & _
                                  "    AND YEAR = @P_OLD_YEAR " & vbNewLine & _
                                  "    AND MONTH = @P_OLD_MONTH " & vbNewLine & _
                                  "    AND (TRANS_TYPE = '2') " & vbNewLine & _
                                  " )) A, " & vbNewLine & _
                                  " (SELECT COUNT(*) RECORD_COUNT, SUM(INV_AMT) INV_AMT " & vbNewLine & _
                                  " FROM CS_GEN_INVOICE_ITEM " & vbNewLine & _
                                  " WHERE INV_NO IN  " & vbNewLine & _
                                  " ( " & vbNewLine & _
                                  "    SELECT TRANS_NO " & vbNewLine & _
                                  "    FROM CS_INVOICE_NEW " & vbNewLine & _
                                  "    WHERE BRANCH_CODE = @P_BRANCH_CODE " & vbNewLine & _
                                  "    AND YEAR = @P_OLD_YEAR " & vbNewLine & _
                                  "    AND MONTH = @P_OLD_MONTH " & vbNewLine & _
                                  "    AND (TRANS_TYPE = '2') " & vbNewLine & _
                                  " )) B "

            sqlcomm.Parameters.AddWithValue("@P_BRANCH_CODE", Branch)
            sqlcomm.Parameters.AddWithValue("@P_OLD_YEAR", OldYear)
            sqlcomm.Parameters.AddWithValue("@P_OLD_MONTH", OldMonth)

            Dim sqlReader As SqlDataReader = sqlcomm.ExecuteReader

            If (sqlReader.Read) Then
                If (Not sqlReader.Item("RECORD_COUNT_TEMP").ToString = sqlReader.Item("RECORD_COUNT").ToString) Then
                    WriteLog("Record Count Not Match on " & tbName & ".")
                    isOldMonthOK = False
                End If
                If (Not sqlReader.Item("INV_AMT_TEMP").ToString = sqlReader.Item("INV_AMT").ToString) Then
                    WriteLog("INV-Amount Not Match on " & tbName & ".")
                    isOldMonthOK = False
                End If
            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
            WriteLog("Check Old Month Error - " & ex.Message)
            Return False
        Finally
            sqlconn.Close()
        End Try

        Try
            'CS_DN_CN
            tbName = "CS_DN_CN"

            DG.ProgressBarControl1.Increment(5)
            DG.MsgLbl.Text = "Comparing Old Month Data [" & tbName & "] ..."
            DG.Refresh()

            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            ' Types 3 and 4 both select CS_DN_CN rows by DC_NO. The sums are TOTAL_AMT and VAT,
            ' reported under the same INV_AMT and VAT_AMT names so that the shared comparison code
            ' below works unchanged.
            sqlcomm.CommandText = " SELECT A.RECORD_COUNT_TEMP, A.INV_AMT_TEMP, A.VAT_AMT_TEMP, " & vbNewLine & _
                                  " 	B.RECORD_COUNT, B.INV_AMT, B.VAT_AMT " & vbNewLine & _
                                  " FROM " & vbNewLine & _
                                  " (SELECT COUNT(*) RECORD_COUNT_TEMP, SUM(TOTAL_AMT) INV_AMT_TEMP, SUM(VAT) VAT_AMT_TEMP " & vbNewLine & _
                                  " FROM TEMP_CS_DN_CN " & vbNewLine & _
                                  " WHERE DC_NO IN  " & vbNewLine & _
                                  " ( " & vbNewLine & _
                                  "    SELECT TRANS_NO " & vbNewLine & _
                                  "    FROM TEMP_CS_INVOICE_NEW " & vbNewLine & _
                                  "    WHERE BRANCH_CODE = @P_BRANCH_CODE " & vbNewLine & _
                                  "    AND YEAR = @P_OLD_YEAR " & vbNewLine & _
                                  "    AND MONTH = @P_OLD_MONTH " & vbNewLine & _
                                  "    AND (TRANS_TYPE = '3' OR TRANS_TYPE = '4') " & vbNewLine & _
                                  " )) A, " & vbNewLine & _
                                  " (SELECT COUNT(*) RECORD_COUNT, SUM(TOTAL_AMT) INV_AMT, SUM(VAT) VAT_AMT " & vbNewLine & _
                                  " FROM CS_DN_CN " & vbNewLine & _
                                  " WHERE DC_NO IN  " & vbNewLine & _
                                  " ( " & vbNewLine & _
                                  "    SELECT TRANS_NO " & vbNewLine & _
                                  "    FROM CS_INVOICE_NEW " & vbNewLine & _
                                  "    WHERE BRANCH_CODE = @P_BRANCH_CODE " & vbNewLine & _
                                  "    AND YEAR = @P_OLD_YEAR " & vbNewLine & _
                                  "    AND MONTH = @P_OLD_MONTH " & vbNewLine & _
                                  "    AND (TRANS_TYPE = '3' OR TRANS_TYPE = '4') " & vbNewLine & _
                                  " )) B "

            sqlcomm.Parameters.AddWithValue("@P_BRANCH_CODE", Branch)
            sqlcomm.Parameters.AddWithValue("@P_OLD_YEAR", OldYear)
            sqlcomm.Parameters.AddWithValue("@P_OLD_MONTH", OldMonth)

            Dim sqlReader As SqlDataReader = sqlcomm.ExecuteReader

            If (sqlReader.Read) Then
                If (Not sqlReader.Item("RECORD_COUNT_TEMP").ToString = sqlReader.Item("RECORD_COUNT").ToString) Then
                    WriteLog("Record Count Not Match on " & tbName & ".")
                    isOldMonthOK = False
                End If
                If (Not sqlReader.Item("INV_AMT_TEMP").ToString = sqlReader.Item("INV_AMT").ToString) Then
                    WriteLog("INV-Amount Not Match on " & tbName & ".")
                    isOldMonthOK = False
                End If
                If (Not sqlReader.Item("VAT_AMT_TEMP").ToString = sqlReader.Item("VAT_AMT").ToString) Then
                    WriteLog("VAT-Amount Not Match on " & tbName & ".")
                    isOldMonthOK = False
                End If
            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
            WriteLog("Check Old Month Error - " & ex.Message)
            Return False
        Finally
            sqlconn.Close()
        End Try

        Try

            'CS_DN_CN_ITEM
            tbName = "CS_DN_CN_ITEM"

            DG.ProgressBarControl1.Increment(5)
            DG.MsgLbl.Text = "Comparing Old Month Data [" & tbName & "] ..."
            DG.Refresh()

            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            ' Detail lines of types 3 and 4 are compared by their count and the sum of CAMT.
            sqlcomm.CommandText = " SELECT A.RECORD_COUNT_TEMP, A.INV_AMT_TEMP, " & vbNewLine & _
                                  " 	B.RECORD_COUNT, B.INV_AMT " & vbNewLine & _
                                  " FROM " & vbNewLine & _
                                  " (SELECT COUNT(*) RECORD_COUNT_TEMP, SUM(CAMT) INV_AMT_TEMP " & vbNewLine & _
                                  " FROM TEMP_CS_DN_CN_ITEM " & vbNewLine & _
                                  " WHERE DC_NO IN  " & vbNewLine & _
                                  " ( " & vbNewLine & _
                                  "    SELECT TRANS_NO " & vbNewLine & _
                                  "    FROM TEMP_CS_INVOICE_NEW " & vbNewLine & _
                                  "    WHERE BRANCH_CODE = @P_BRANCH_CODE " & vbNewLine & _
                                  "    AND YEAR = @P_OLD_YEAR " & vbNewLine & _
                                  "    AND MONTH = @P_OLD_MONTH " & vbNewLine & _
                                  "    AND (TRANS_TYPE = '3' OR TRANS_TYPE = '4') " & vbNewLine & _
                                  " )) A, " & vbNewLine & _
                                  " (SELECT COUNT(*) RECORD_COUNT, SUM(CAMT) INV_AMT " & vbNewLine & _
                                  " FROM CS_DN_CN_ITEM " & vbNewLine & _
                                  " WHERE DC_NO IN  " & vbNewLine & _
                                  " ( " & vbNewLine & _
                                  "    SELECT TRANS_NO " & vbNewLine & _
                                  "    FROM CS_INVOICE_NEW " & vbNewLine & _
                                  "    WHERE BRANCH_CODE = @P_BRANCH_CODE " & vbNewLine & _
                                  "    AND YEAR = @P_OLD_YEAR " & vbNewLine & _
                                  "    AND MONTH = @P_OLD_MONTH " & vbNewLine & _
                                  "    AND (TRANS_TYPE = '3' OR TRANS_TYPE = '4') " & vbNewLine & _
                                  " )) B "

            sqlcomm.Parameters.AddWithValue("@P_BRANCH_CODE", Branch)
            sqlcomm.Parameters.AddWithValue("@P_OLD_YEAR", OldYear)
            sqlcomm.Parameters.AddWithValue("@P_OLD_MONTH", OldMonth)

            Dim sqlReader As SqlDataReader = sqlcomm.ExecuteReader

            If (sqlReader.Read) Then
                If (Not sqlReader.Item("RECORD_COUNT_TEMP").ToString = sqlReader.Item("RECORD_COUNT").ToString) Then
                    WriteLog("Record Count Not Match on " & tbName & ".")
                    isOldMonthOK = False
                End If
                If (Not sqlReader.Item("INV_AMT_TEMP").ToString = sqlReader.Item("INV_AMT").ToString) Then
                    WriteLog("INV-Amount Not Match on " & tbName & ".")
                    isOldMonthOK = False
                End If
            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
            WriteLog("Check Old Month Error - " & ex.Message)
            Return False
        Finally
            sqlconn.Close()
        End Try

        ' Logged once after all six tables, so the log shows the overall result after the
        ' per-table mismatch lines.
        If (isOldMonthOK) Then
            WriteLog("Check Old Month ...OK")
        Else
            WriteLog("Check Old Month ...Fail")
        End If
        Me.Cursor = Cursors.Default
        Return isOldMonthOK
    End Function
    ''' <summary>
    ''' Checks the month being imported. It lists the CS_INVOICE_NEW rows of this branch and period
    ''' whose type and number are missing from TEMP_CS_INVOICE_NEW, meaning rows held here but not
    ''' in the files. With no such rows the check passes. With some, it passes only when none of
    ''' them has BILL_NO or RCV_FLAG set, and fails otherwise. Either way the listed rows are shown
    ''' in the grid.
    ''' </summary>
    Private Function CheckNewMonth(ByVal Branch As String, ByVal NewYear As String, ByVal NewMonth As String, ByRef DG As CSP32_DIALOG)

        Dim isNewMonthOK As Boolean = True

        Me.Cursor = Cursors.WaitCursor
        Me.Refresh()

        DG.MsgLbl.Text = "Comparing New Month Data ..."
        DG.Refresh()

        Try
            Dim sqlp As SqlDataAdapter = New SqlDataAdapter
            sqlp.SelectCommand = sqlconn.CreateCommand
            ' Dates are converted with style 103 to dd/mm/yyyy text for display. Rows are matched
            ' to the file only on TRANS_TYPE and TRANS_NO, so a row with the same key but
            ' different amounts is not listed.
            sqlp.SelectCommand.CommandText = " SELECT TRANS_TYPE, TRANS_NO, CONVERT(VARCHAR(10),TRANS_DATE,103) TRANS_DATE, CONVERT(VARCHAR(10),DUE_DATE,103) DUE_DATE, VAT_NO, BRANCH_CODE, TRANS_FILE, CUST_CODE, TRANS_AMT, VAT_AMT, YEAR, MONTH, REMARK, BILL_NO, RCV_FLAG, CANCEL_FLAG, CANCEL_DATE, USER_ID, CONVERT(VARCHAR(10),UPDATE_DATE,103) UPDATE_DATE " & _
                                             " FROM CS_INVOICE_NEW IW " & _
                                             " WHERE BRANCH_CODE = @P_BRANCH_CODE " & _
                                             " AND YEAR = @P_NEW_YEAR " & _
                                             " AND MONTH = @P_NEW_MONTH " & _
                                             " AND (TRANS_TYPE IN ('1','2','3','4')) " & _
                                             " AND NOT EXISTS " & _
                                             " ( " & _
                                             "    SELECT 'X' " & _
                                             "    FROM TEMP_CS_INVOICE_NEW TIW  " & _
                                             "    WHERE TIW.TRANS_TYPE = IW.TRANS_TYPE " & _
                                             "    AND TIW.TRANS_NO = IW.TRANS_NO " & _
                                             " ) " & _
                                             " ORDER BY TRANS_TYPE, TRANS_NO "
            sqlp.SelectCommand.Parameters.AddWithValue("@P_BRANCH_CODE", Branch)
            sqlp.SelectCommand.Parameters.AddWithValue("@P_NEW_YEAR", NewYear)
            sqlp.SelectCommand.Parameters.AddWithValue("@P_NEW_MONTH", NewMonth)

            ' Clear drops the rows and keeps the existing columns before the refill. Fill opens
            ' the closed connection itself and closes it again, which is why no Open comes before
            ' it.
            DT_InvoiceNew.Clear()
            sqlp.Fill(DT_InvoiceNew)

            Me.GridControl1.DataSource = DT_InvoiceNew
            ' PopulateColumns rebuilds the grid's columns from the table. The table ClearControl
            ' bound had no columns, so the grid needs them built once rows are filled.
            Me.GridView1.PopulateColumns()
            sqlp.Dispose()

            ' The flag query runs only when there are unmatched rows. With none, isNewMonthOK
            ' stays True.
            If (DT_InvoiceNew.Rows.Count > 0) Then

                Try
                    sqlconn.Open()
                    Dim sqlcomm As SqlCommand = sqlconn.CreateCommand

                    ' Among the same unmatched rows, counts those with a non-null BILL_NO and
                    ' those with a non-null RCV_FLAG. ISNULL returns 0 instead of NULL when no row
                    ' qualifies. For example, three unmatched rows with BILL_NO set on one of them
                    ' give 1 and 0, and the check fails.
                    sqlcomm.CommandText = " SELECT " & _
                                          "     ISNULL(SUM(CASE WHEN BILL_NO IS NOT NULL THEN 1 ELSE 0 END),0) ISEXIST_BILL_NO " & _
                                          "     , ISNULL(SUM(CASE WHEN RCV_FLAG IS NOT NULL THEN 1 ELSE 0 END),0) ISEXIST_RCV_FLAG " & _
                                          " FROM CS_INVOICE_NEW IW " & _
                                          " WHERE BRANCH_CODE = @P_BRANCH_CODE " & _
                                          " AND YEAR = @P_NEW_YEAR " & _
                                          " AND MONTH = @P_NEW_MONTH " & _
                                          " AND (TRANS_TYPE IN ('1','2','3','4')) " & _
                                          " AND NOT EXISTS " & _
                                          " ( " & _
                                          "    SELECT 'X' " & _
                                          "    FROM TEMP_CS_INVOICE_NEW TIW  " & _
                                          "    WHERE TIW.TRANS_TYPE = IW.TRANS_TYPE " & _
                                          "    AND TIW.TRANS_NO = IW.TRANS_NO " & _
                                          " ) "
                    sqlcomm.Parameters.AddWithValue("@P_BRANCH_CODE", Branch)
                    sqlcomm.Parameters.AddWithValue("@P_NEW_YEAR", NewYear)
                    sqlcomm.Parameters.AddWithValue("@P_NEW_MONTH", NewMonth)

                    Dim sqlReader As SqlDataReader = sqlcomm.ExecuteReader

                    If (sqlReader.Read) Then
                        Me.Cursor = Cursors.Default
                        ' Both counts must read exactly 0. Then the user is warned to review the
                        ' listed rows and the check passes. If any row has a bill number or
                        ' receive flag, a different message is shown and the check fails.
                        If (sqlReader.Item("ISEXIST_BILL_NO").ToString = "0" And sqlReader.Item("ISEXIST_RCV_FLAG").ToString = "0") Then
                            MsgBox("มีข้อมูลเดือน " & Me.TbxMONTH.Text & " สาขา " & Branch & " - " & Me.LueBRANCH_CODE.GetColumnValue("BRANCH_NAME").ToString & " ที่ต้องถูกลบ กรุณาตรวจสอบให้แน่ใจก่อน" & vbNewLine & _
                                   "กรุณาดูรายละเอียดในตารางขวามือ")
                            isNewMonthOK = True
                        Else
                            MsgBox("มีข้อมูลเดือน " & Me.TbxMONTH.Text & " สาขา " & Branch & " - " & Me.LueBRANCH_CODE.GetColumnValue("BRANCH_NAME").ToString & " ที่ต้องถูกลบ แต่ลบไม่ได้ " & vbNewLine & _
                                   "โปรดติดต่อผู้ดูแลระบบคอมพิวเตอร์")
                            isNewMonthOK = False
                        End If
                    End If

                Catch ex As Exception
                    ' An error in the flag query returns False from here. Errors in the listing
                    ' query are handled by the outer Catch.
                    Me.Cursor = Cursors.Default
                    MsgBox(ex.Message)
                    WriteLog("Check New Month Error - " & ex.Message)
                    Return False
                Finally
                    sqlconn.Close()
                End Try

            End If

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
            WriteLog("Check New Month Error - " & ex.Message)
            Return False
        End Try

        ' Only a pass adds the last 15 to the progress bar. The import adds 5 plus seven 7s, which
        ' is 54, and the old-month check adds six 5s, which brings the bar to 84; this step makes
        ' it 99.
        If (isNewMonthOK) Then
            DG.ProgressBarControl1.Increment(15)
            DG.Refresh()
            WriteLog("Check New Month ...OK")
        Else
            WriteLog("Check New Month ...Fail")
        End If

        Me.Cursor = Cursors.Default
        Return isNewMonthOK

    End Function

#End Region
#Region "Form Action"
    ''' <summary>
    ''' Returns False only while the form is open in the designer, and True at run time.
    ''' </summary>
    Protected Overrides Function GetAllowSkin() As Boolean
        If (Me.DesignMode) Then
            Return False
        End If
        Return True
    End Function
#End Region
#Region "Form Event"
    ''' <summary>
    ''' Turns the main menu's entry for this form back on when the form closes.
    ''' </summary>
    Private Sub CSP32_OFFLINE_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.mnuCSP32_OFFLINE.Enabled = True
    End Sub
    ''' <summary>
    ''' Binds the branch lookups first, then ClearControl sets the defaults and disables Import.
    ''' </summary>
    Private Sub CSP32_OFFLINE_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Call InitControl()
        Call ClearControl()
    End Sub
#End Region
#Region "Control Event"
    ''' <summary>
    ''' Runs the check pipeline for the chosen branch and month. It loads the files into the temp
    ''' tables, then checks the previous month, then inspects the chosen month. The steps run in
    ''' that order because the later two read the temp tables the first one fills. The first failure
    ''' disposes the progress dialog and stops. Only when all three pass are the checked values
    ''' stored and Import enabled.
    ''' </summary>
    Private Sub BtnCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCheck.Click

        'Validation
        If (Me.TbxMONTH.Text.Trim = "") Then
            ' The inputs are validated in order, and the first problem found shows a message,
            ' moves focus and leaves the method.
            MsgBox("กรุณากรอก เดือน ก่อน")
            Me.TbxMONTH.Focus()
            Exit Sub
        End If
        If (Me.TbxYEAR.Text.Trim = "") Then
            MsgBox("กรุณากรอก ปี ก่อน")
            Me.TbxYEAR.Focus()
            Exit Sub
        End If
        If (Me.LueBRANCH_CODE.EditValue Is Nothing) Then
            MsgBox("กรุณากรอก สาขา ก่อน")
            Me.LueBRANCH_CODE.Focus()
            Exit Sub
        End If
        If (Me.BTbxBrowseDIR.Text = "") Then
            MsgBox("กรุณากรอก Target Folder ก่อนสั่ง Export")
            Me.BTbxTargetDIR.Focus()
            Exit Sub
        End If
        ' Both Check and Export refuse to run unless the machine's standard time zone name is SE
        ' Asia Standard Time.
        If (Not (TimeZone.CurrentTimeZone.StandardName = "SE Asia Standard Time")) Then
            MsgBox("กรุณาเปลี่ยน Timezone เป็น (GMT+7:00) Bangkok, Hanoi, Jakata ให้ถูกต้องก่อน" & vbNewLine & _
                   "แล้วปิดโปรแกรม CS Account แล้วจึงเปิดโปรแกรมใหม่")
            Me.BtnExport.Focus()
            Exit Sub
        End If

        Dim schema As String = Me.LueBRANCH_CODE.GetColumnValue("DB_TABLE").ToString
        Dim Branch As String = Me.LueBRANCH_CODE.GetColumnValue("BRANCH_CODE").ToString

        Dim NewYear As String = Me.TbxYEAR.Text.Trim
        Dim NewMonth As String = Me.TbxMONTH.Text.Trim

        ' The previous period is the same year with the month minus one, except when the month
        ' text is exactly 1, which rolls back to month 12 of the year before. Month 7 gives month
        ' 6 of the same year; month 1 of year N gives month 12 of year N-1.
        Dim OldYear As String = Me.TbxYEAR.Text.Trim
        Dim OldMonth As String = (Val(Me.TbxMONTH.Text.Trim) - 1).ToString
        If (NewMonth = "1") Then
            OldYear = (Val(Me.TbxYEAR.Text.Trim) - 1).ToString
            OldMonth = "12"
        End If

        ' Import stays disabled for the whole check, so it cannot run against half-loaded temp
        ' tables, including when this check fails.
        Me.BtnImport.Enabled = False
        MsgBox("การตรวจสอบอาจใช้เวลานาน กรุณารอสักครู่")

        ' One progress dialog is shared by all three steps, and each step keeps adding to its bar.
        ' It is disposed on every exit path below.
        Dim DG As CSP32_DIALOG = New CSP32_DIALOG
        DG.Show()
        DG.Refresh()

        ' ImportToTempTable must run first, because both checks read TEMP_CS_INVOICE_NEW and the
        ' other temp tables it fills.
        If (ImportToTempTable(DG)) Then

            If (CheckOldMonth(Branch, OldYear, OldMonth, DG)) Then
                If (CheckNewMonth(Branch, NewYear, NewMonth, DG)) Then
                    DG.Dispose()
                    MsgBox("ทำการตรวจสอบเรียบร้อยแล้ว กรุณาดำเนินการขั้นต่อไป")
                    ' These are stored only here, after every step has passed. Import therefore
                    ' uses the period that was checked, not whatever the controls hold by the time
                    ' Import is clicked.
                    CheckedBranch = Branch
                    CheckedYear = NewYear
                    CheckedMonth = NewMonth
                    BtnImport.Enabled = True
                Else
                    DG.Dispose()
                    Exit Sub
                End If
            Else
                DG.Dispose()
                Exit Sub
            End If

        Else
            DG.Dispose()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Runs the CSP32_IMPORT_DATA stored procedure inside a transaction for the branch, year and
    ''' month saved by the last successful Check. It commits only if the procedure returns without
    ''' error, then logs and reports completion.
    ''' </summary>
    Private Sub BtnImport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnImport.Click

        ' Branch, year and month are carried over from the Check that enabled this button, so the
        ' merge runs for the same period and branch that were checked.
        Dim schema As String = Me.LueBRANCH_CODE.GetColumnValue("DB_TABLE").ToString
        Dim Branch As String = CheckedBranch

        Dim NewYear As String = CheckedYear
        Dim NewMonth As String = CheckedMonth

        ' The dialog only shows that work is running. The procedure reports no steps, so the bar
        ' is never advanced here.
        Dim DG As CSP32_DIALOG = New CSP32_DIALOG
        DG.Show()
        DG.Refresh()

        Try

            Me.Cursor = Cursors.WaitCursor
            Me.Refresh()

            sqlconn.Open()
            ' The command is given the transaction explicitly, because a SqlCommand run on a
            ' connection with a pending local transaction must carry that transaction or execution
            ' throws.
            Dim sqlTran As SqlTransaction = sqlconn.BeginTransaction
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            sqlcomm.CommandType = CommandType.StoredProcedure
            sqlcomm.CommandText = "[CSP32_IMPORT_DATA]"
            sqlcomm.Transaction = sqlTran
            ' 1 * 3600 seconds gives the procedure one hour before the call times out.
            sqlcomm.CommandTimeout = 1 * 3600

            sqlcomm.Parameters.AddWithValue("@P_BRANCH_CODE", Branch)
            sqlcomm.Parameters.AddWithValue("@P_YEAR", NewYear)
            sqlcomm.Parameters.AddWithValue("@P_MONTH", NewMonth)

            ' If the procedure throws, Commit is skipped. The Finally then closes the connection
            ' with the transaction still uncommitted, and closing a connection with an uncommitted
            ' transaction rolls that work back.
            sqlcomm.ExecuteNonQuery()
            sqlTran.Commit()

            Me.Cursor = Cursors.Default

            DG.Close()
            WriteLog("Import Data ...Completed.")

            MsgBox("โอนข้อมูลเรียบร้อยแล้ว")

        Catch ex As Exception
            DG.Close()
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
            WriteLog("Importing Error - " & ex.Message)
        Finally
            ' Runs after both success and failure: restores the cursor and closes the shared
            ' connection.
            Me.Cursor = Cursors.Default
            sqlconn.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Writes seven XML files for the export branch, covering the chosen month and the month before
    ''' it. CS_INVOICE_NEW entries of types 1 to 4 are written first. Then the invoice,
    ''' general-invoice and CS_DN_CN tables and their items are written, each limited to the
    ''' TRANS_NO keys of the matching type. Every file uses the same prefix that ImportToTempTable
    ''' later looks for.
    ''' </summary>
    Private Sub BtnExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExport.Click

        ' The dialog is shown before validation, so every early exit below must dispose it.
        Dim DG As CSP32_DIALOG = New CSP32_DIALOG
        DG.Show()
        DG.ProgressBarControl1.Reset()

        Me.Cursor = Cursors.WaitCursor

        'Validation
        Dim isFoundError As Boolean = False
        Try
            ' Each failed check sets the flag and leaves the Try with Exit Try, so only the first
            ' problem is reported. The dialog and cursor are cleaned up just below.
            If (Me.LueBRANCH_CODE_EXPORT.EditValue Is Nothing) Then
                MsgBox("กรุณากรอก Branch Code ก่อนสั่ง Export")
                Me.LueBRANCH_CODE_EXPORT.Focus()
                isFoundError = True
                Exit Try
            End If

            If (Me.TbxYEAR_EXPORT.Text = "") Then
                MsgBox("กรุณากรอก Year ก่อนสั่ง Export")
                Me.TbxYEAR_EXPORT.Focus()
                isFoundError = True
                Exit Try
            End If

            If (Me.TbxMONTH_EXPORT.Text = "") Then
                MsgBox("กรุณากรอก Month ก่อนสั่ง Export")
                Me.TbxMONTH_EXPORT.Focus()
                isFoundError = True
                Exit Try
            End If

            If (Me.BTbxTargetDIR.Text = "") Then
                MsgBox("กรุณากรอก Target Folder ก่อนสั่ง Export")
                Me.BTbxTargetDIR.Focus()
                isFoundError = True
                Exit Try
            End If

            If (Not (TimeZone.CurrentTimeZone.StandardName = "SE Asia Standard Time")) Then
                MsgBox("กรุณาเปลี่ยน Timezone เป็น (GMT+7:00) Bangkok, Hanoi, Jakata ให้ถูกต้องก่อน" & vbNewLine & _
                       "แล้วปิดโปรแกรม CS Account แล้วจึงเปิดโปรแกรมใหม่")
                Me.BtnExport.Focus()
                isFoundError = True
                Exit Try
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            DG.Dispose()
        End Try

        If (isFoundError) Then
            Me.Cursor = Cursors.Default
            DG.Dispose()
            Exit Sub
        End If

        Try

            Dim file_path_New As String
            Dim fs_New As FileStream
            Dim xtw_New As XmlTextWriter
            Dim file_path_Temp As String
            Dim fs_Temp As FileStream
            Dim xtw_Temp As XmlTextWriter
            Dim file_path_DNCN_Temp As String
            Dim fs_DNCN_Temp As FileStream
            Dim xtw_DNCN_Temp As XmlTextWriter
            Dim file_path_Item_Temp As String
            Dim fs_Item_Temp As FileStream
            Dim xtw_Item_Temp As XmlTextWriter
            Dim file_path_Other_Temp As String
            Dim fs_Other_Temp As FileStream
            Dim xtw_Other_Temp As XmlTextWriter
            Dim file_path_Item_DNCN_Temp As String
            Dim fs_Item_DNCN_Temp As FileStream
            Dim xtw_Item_DNCN_Temp As XmlTextWriter
            Dim file_path_Item_Other_Temp As String
            Dim fs_Item_Other_Temp As FileStream
            Dim xtw_Item_Other_Temp As XmlTextWriter

            Dim ds As DataSet
            Dim sqlp As SqlDataAdapter
            Dim MonthStr As String
            Dim CSV_FILENAME As String

            Try

                ' Opened once for all seven fills. The adapter leaves an already-open connection
                ' open, and the outer Finally closes it.
                sqlconn.Open()

                CSV_FILENAME = ""
                Dim MonthStr_SE As String
                Dim YearStr_SE As String

                ' Same prefix rule as ImportToTempTable: branch, year text and two-digit month.
                ' For example, branch 5 and month 11 give [5]_YYYY11.
                MonthStr = "[" & Me.LueBRANCH_CODE_EXPORT.EditValue.ToString & "]_" & Me.TbxYEAR_EXPORT.Text & Val(Me.TbxMONTH_EXPORT.Text).ToString("00")

                sqlp = New SqlDataAdapter
                ds = New DataSet

                sqlp.SelectCommand = sqlconn.CreateCommand
                ' Selects both the chosen month and the previous one, so the files carry the
                ' previous month that CheckOldMonth compares during a later Check.
                sqlp.SelectCommand.CommandText = " SELECT TRANS_TYPE, TRANS_NO, TRANS_DATE, DUE_DATE, VAT_NO, BRANCH_CODE, TRANS_FILE, CUST_CODE, TRANS_AMT, VAT_AMT, YEAR, MONTH, REMARK, BILL_NO, RCV_FLAG, CANCEL_FLAG, CANCEL_DATE, USER_ID, UPDATE_DATE, LOCK_FLAG " & _
                                             " FROM CS_INVOICE_NEW " & _
                                             " WHERE BRANCH_CODE = @P_BRANCH_CODE " & _
                                             " AND ((YEAR = @P_YEAR AND MONTH = @P_MONTH) OR (YEAR = @P_YEAR_SE AND MONTH = @P_MONTH_SE)) " & _
                                             " AND (TRANS_TYPE IN ('1','2','3','4')) " & _
                                             " ORDER BY TRANS_TYPE, TRANS_NO "
                sqlp.SelectCommand.Parameters.AddWithValue("@P_BRANCH_CODE", Me.LueBRANCH_CODE_EXPORT.EditValue.ToString)
                sqlp.SelectCommand.Parameters.AddWithValue("@P_YEAR", Me.TbxYEAR_EXPORT.Text)
                sqlp.SelectCommand.Parameters.AddWithValue("@P_MONTH", Me.TbxMONTH_EXPORT.Text)

                YearStr_SE = Me.TbxYEAR_EXPORT.Text
                MonthStr_SE = Me.TbxMONTH_EXPORT.Text
                ' Previous month for the export: month 1 gives month 12 of the year before, and
                ' month 5 gives month 4 of the same year.
                If (Val(MonthStr_SE) - 1 = 0) Then
                    YearStr_SE = (Val(Me.TbxYEAR_EXPORT.Text) - 1).ToString
                    MonthStr_SE = "12"
                Else
                    YearStr_SE = Me.TbxYEAR_EXPORT.Text
                    MonthStr_SE = (Val(Me.TbxMONTH_EXPORT.Text) - 1).ToString
                End If

                sqlp.SelectCommand.Parameters.AddWithValue("@P_YEAR_SE", YearStr_SE)
                sqlp.SelectCommand.Parameters.AddWithValue("@P_MONTH_SE", MonthStr_SE)

                DG.MsgLbl.Text = "Collecting Data from Table [CS_INVOICE_NEW] ..."
                DG.Refresh()

                ' Fill into this unnamed DataSet creates a table named Table. That name is saved
                ' in the file, and ImportToTempTable renames the table after reading it.
                sqlp.Fill(ds)

                ' The bar gains 7 after each fill and after each file write.
                DG.ProgressBarControl1.Increment(7)
                CSV_FILENAME = MonthStr & "-CS_INVOICE_NEW.xml"
                DG.MsgLbl.Text = "Writing Data to file [" & CSV_FILENAME & "] ..."
                DG.Refresh()

                file_path_New = Me.BTbxTargetDIR.Text & "\" & CSV_FILENAME
                ' FileMode.Create overwrites any existing file of the same name. Encoding.Unicode
                ' writes UTF-16, and WriteSchema stores the column types with the data so the
                ' reader rebuilds typed columns.
                fs_New = New FileStream(file_path_New, FileMode.Create)
                xtw_New = New XmlTextWriter(fs_New, System.Text.Encoding.Unicode)
                ds.WriteXml(xtw_New, XmlWriteMode.WriteSchema)
                ' Closing the writer also closes its FileStream, which releases the file before
                ' the next one is written.
                xtw_New.Close()

                'CS_INVOICE
                ds = New DataSet
                DG.ProgressBarControl1.Increment(7)
                DG.Refresh()

                ' Type 1 keys from both months select CS_INVOICE rows by INV_NO.
                sqlp.SelectCommand.CommandText = " SELECT INV_NO, CONSIGN_FLAG, SERVICE_FLAG, INV_DATE, INV_TYPE, DO_TYPE, PRC_TYPE, CUST_CODE, CONTRACT_NO, ORDER_NO, CREDIT, DUE_DATE, CUST_NAME, ADDRESS1, ADDRESS2, SALEMAN, DO_AMT, INV_AMT, INV_YEAR, INV_MONTH, CANCEL_FLAG, INV_9DIGIT, BOI, VENDOR_CODE, T_QTY, M_CODE, T_WT, VAT, USER_ID, UPDATE_DATE " & _
                                             " FROM CS_INVOICE " & _
                                             " WHERE INV_NO IN " & _
                                             " ( " & _
                                             "   SELECT TRANS_NO " & _
                                             "   FROM CS_INVOICE_NEW " & _
                                             "   WHERE BRANCH_CODE = @P_BRANCH_CODE " & _
                                             "   AND ((YEAR = @P_YEAR AND MONTH = @P_MONTH) OR (YEAR = @P_YEAR_SE AND MONTH = @P_MONTH_SE)) " & _
                                             "   AND (TRANS_TYPE = '1') " & _
                                             " ) " & _
                                             " ORDER BY INV_NO "
                DG.MsgLbl.Text = "Collecting Data from Table [CS_INVOICE] ..."
                DG.Refresh()

                sqlp.Fill(ds)

                DG.ProgressBarControl1.Increment(7)
                CSV_FILENAME = MonthStr & "-CS_INVOICE.xml"
                DG.MsgLbl.Text = "Writing Data to file [" & CSV_FILENAME & "] ..."
                DG.Refresh()

                file_path_Temp = Me.BTbxTargetDIR.Text & "\" & CSV_FILENAME
                fs_Temp = New FileStream(file_path_Temp, FileMode.Create)
                xtw_Temp = New XmlTextWriter(fs_Temp, System.Text.Encoding.Unicode)
                ds.WriteXml(xtw_Temp, XmlWriteMode.WriteSchema)
                xtw_Temp.Close()

                'CS_INVOICE_ITEM
                ds = New DataSet
                DG.ProgressBarControl1.Increment(7)
                DG.Refresh()

                ' Items are ordered by INV_NO and then ITEM, so each invoice's lines are written
                ' together in item order.
                sqlp.SelectCommand.CommandText = " SELECT INV_NO, ITEM, CONSIGN_FLAG, NEW_FLAG, CHGSPEC_FLAG, SERVICE_FLAG, INV_TYPE, DO_TYPE, PRC_TYPE, INV_DATE, CUST_CODE, CREDIT, DUE_DATE, SALEMAN, PART_CODE, MAT_NO, MAT_CODE, MAT_ABV, PACK_NO, SIZE, MC_CODE, MC_LINE, DO_QTY, DO_WT, INV_QTY, INV_WT, PRICE, DO_AMT, INV_AMT, INV_YEAR, INV_MONTH, CANCEL_FLAG, OLD_QTY, OLD_WT, NPRICE, P_FLAG, USER_ID, UPDATE_DATE " & _
                                             " FROM CS_INVOICE_ITEM " & _
                                             " WHERE INV_NO IN " & _
                                             " ( " & _
                                             "   SELECT TRANS_NO " & _
                                             "   FROM CS_INVOICE_NEW " & _
                                             "   WHERE BRANCH_CODE = @P_BRANCH_CODE " & _
                                             "   AND ((YEAR = @P_YEAR AND MONTH = @P_MONTH) OR (YEAR = @P_YEAR_SE AND MONTH = @P_MONTH_SE)) " & _
                                             "   AND (TRANS_TYPE = '1') " & _
                                             " ) " & _
                                             " ORDER BY INV_NO, ITEM "
                DG.MsgLbl.Text = "Collecting Data from Table [CS_INVOICE_ITEM] ..."
                DG.Refresh()

                sqlp.Fill(ds)

                DG.ProgressBarControl1.Increment(7)
                CSV_FILENAME = MonthStr & "-CS_INVOICE_ITEM.xml"
                DG.MsgLbl.Text = "Writing Data to file [" & CSV_FILENAME & "] ..."
                DG.Refresh()

                file_path_Item_Temp = Me.BTbxTargetDIR.Text & "\" & CSV_FILENAME
                fs_Item_Temp = New FileStream(file_path_Item_Temp, FileMode.Create)
                xtw_Item_Temp = New XmlTextWriter(fs_Item_Temp, System.Text.Encoding.Unicode)
                ds.WriteXml(xtw_Item_Temp, XmlWriteMode.WriteSchema)
                xtw_Item_Temp.Close()

                'CS_GEN_INVOICE
                ds = New DataSet
                DG.ProgressBarControl1.Increment(7)
                DG.Refresh()

                ' Type 2 keys select CS_GEN_INVOICE rows, and the next query selects their items
                ' the same way.
                sqlp.SelectCommand.CommandText = " SELECT INV_NO, VAT_NO, INV_DATE, VAT_PROCESS, INV_AMT, VAT_AMT, YEAR, MONTH, CUST_CODE, CUST_NAME, THAI_NAME, ADDRESS1, ADDRESS2, DESCRIPTION, CANCEL_FLAG, USER_ID, UPDATE_DATE " & _
                                             " FROM CS_GEN_INVOICE " & _
                                             " WHERE INV_NO IN " & _
                                             " ( " & _
                                             "   SELECT TRANS_NO " & _
                                             "   FROM CS_INVOICE_NEW " & _
                                             "   WHERE BRANCH_CODE = @P_BRANCH_CODE " & _
                                             "   AND ((YEAR = @P_YEAR AND MONTH = @P_MONTH) OR (YEAR = @P_YEAR_SE AND MONTH = @P_MONTH_SE)) " & _
                                             "   AND (TRANS_TYPE = '2') " & _
                                             " ) " & _
                                             " ORDER BY INV_NO "
                DG.MsgLbl.Text = "Collecting Data from Table [CS_GEN_INVOICE] ..."
                DG.Refresh()

                sqlp.Fill(ds)

                DG.ProgressBarControl1.Increment(7)
                CSV_FILENAME = MonthStr & "-CS_GEN_INVOICE.xml"
                DG.MsgLbl.Text = "Writing Data to file [" & CSV_FILENAME & "] ..."
                DG.Refresh()

                file_path_Other_Temp = Me.BTbxTargetDIR.Text & "\" & CSV_FILENAME
                fs_Other_Temp = New FileStream(file_path_Other_Temp, FileMode.Create)
                xtw_Other_Temp = New XmlTextWriter(fs_Other_Temp, System.Text.Encoding.Unicode)
                ds.WriteXml(xtw_Other_Temp, XmlWriteMode.WriteSchema)
                xtw_Other_Temp.Close()

                'CS_GEN_INVOICE_ITEM
                ds = New DataSet
                DG.ProgressBarControl1.Increment(7)
                DG.Refresh()

                sqlp.SelectCommand.CommandText = " SELECT INV_NO, ITEM, INV_DATE, CUST_CODE, DESCRPT, INV_AMT, USER_ID, UPDATE_DATE " & _
                                             " FROM CS_GEN_INVOICE_ITEM " & _
                                             " WHERE INV_NO IN " & _
                                             " ( " & _
                                             "   SELECT TRANS_NO " & _
                                             "   FROM CS_INVOICE_NEW " & _
                                             "   WHERE BRANCH_CODE = @P_BRANCH_CODE " & _
                                             "   AND ((YEAR = @P_YEAR AND MONTH = @P_MONTH) OR (YEAR = @P_YEAR_SE AND MONTH = @P_MONTH_SE)) " & _
                                             "   AND (TRANS_TYPE = '2') " & _
                                             " ) " & _
                                             " ORDER BY INV_NO "
                DG.MsgLbl.Text = "Collecting Data from Table [CS_GEN_INVOICE_ITEM] ..."
                DG.Refresh()

                sqlp.Fill(ds)

                DG.ProgressBarControl1.Increment(7)
                CSV_FILENAME = MonthStr & "-CS_GEN_INVOICE_ITEM.xml"
                DG.MsgLbl.Text = "Writing Data to file [" & CSV_FILENAME & "] ..."
                DG.Refresh()

                file_path_Item_Other_Temp = Me.BTbxTargetDIR.Text & "\" & CSV_FILENAME
                fs_Item_Other_Temp = New FileStream(file_path_Item_Other_Temp, FileMode.Create)
                xtw_Item_Other_Temp = New XmlTextWriter(fs_Item_Other_Temp, System.Text.Encoding.Unicode)
                ds.WriteXml(xtw_Item_Other_Temp, XmlWriteMode.WriteSchema)
                xtw_Item_Other_Temp.Close()

                'CS_DN_CN
                ds = New DataSet
                DG.ProgressBarControl1.Increment(7)
                DG.Refresh()

                ' Types 3 and 4 both select CS_DN_CN rows by DC_NO.
                sqlp.SelectCommand.CommandText = " SELECT DC_NO, VAT_NO, CUST_CODE, CUST_NAME, TNAME, ADDRESS1, ADDRESS2, FLAG, DC_DATE, TOTAL_AMT, VAT, DC_AMT, REM1, REM2, DESCRPT1, DESCRPT2, VAT_PCT, CONSIGN_FLAG, CANCEL_FLAG, USER_ID, UPDATE_DATE " & _
                                        " FROM CS_DN_CN " & _
                                        " WHERE DC_NO IN " & _
                                        " ( " & _
                                        "   SELECT TRANS_NO " & _
                                        "   FROM CS_INVOICE_NEW " & _
                                        "   WHERE BRANCH_CODE = @P_BRANCH_CODE " & _
                                        "   AND ((YEAR = @P_YEAR AND MONTH = @P_MONTH) OR (YEAR = @P_YEAR_SE AND MONTH = @P_MONTH_SE)) " & _
                                        "   AND (TRANS_TYPE = '3' OR TRANS_TYPE = '4') " & _
                                        " ) " & _
                                        " ORDER BY DC_NO "
                DG.MsgLbl.Text = "Collecting Data from Table [CS_DN_CN] ..."
                DG.Refresh()

                sqlp.Fill(ds)

                DG.ProgressBarControl1.Increment(7)
                CSV_FILENAME = MonthStr & "-CS_DN_CN.xml"
                DG.MsgLbl.Text = "Writing Data to file [" & CSV_FILENAME & "] ..."
                DG.Refresh()

                file_path_DNCN_Temp = Me.BTbxTargetDIR.Text & "\" & CSV_FILENAME
                fs_DNCN_Temp = New FileStream(file_path_DNCN_Temp, FileMode.Create)
                xtw_DNCN_Temp = New XmlTextWriter(fs_DNCN_Temp, System.Text.Encoding.Unicode)
                ds.WriteXml(xtw_DNCN_Temp, XmlWriteMode.WriteSchema)
                xtw_DNCN_Temp.Close()

                'CS_DN_CN_ITEM
                ds = New DataSet
                DG.ProgressBarControl1.Increment(7)
                DG.Refresh()

                sqlp.SelectCommand.CommandText = " SELECT DC_NO, ITEM, CUST_CODE, FLAG, PRC_TYPE, DC_DATE, MAT_SPEC, SIZE, INV_NO, DO_NO, QTY, WT, PRICE, OAMT, NAMT, CAMT, USER_ID, UPDATE_DATE " & _
                                        " FROM CS_DN_CN_ITEM " & _
                                        " WHERE DC_NO IN " & _
                                        " ( " & _
                                        "   SELECT TRANS_NO " & _
                                        "   FROM CS_INVOICE_NEW " & _
                                        "   WHERE BRANCH_CODE = @P_BRANCH_CODE " & _
                                        "   AND ((YEAR = @P_YEAR AND MONTH = @P_MONTH) OR (YEAR = @P_YEAR_SE AND MONTH = @P_MONTH_SE)) " & _
                                        "   AND (TRANS_TYPE = '3' OR TRANS_TYPE = '4') " & _
                                        " ) " & _
                                        " ORDER BY DC_NO, ITEM "
                DG.MsgLbl.Text = "Collecting Data from Table [CS_DN_CN_ITEM] ..."
                DG.Refresh()

                sqlp.Fill(ds)

                DG.ProgressBarControl1.Increment(7)
                CSV_FILENAME = MonthStr & "-CS_DN_CN_ITEM.xml"
                DG.MsgLbl.Text = "Writing Data to file [" & CSV_FILENAME & "] ..."
                DG.Refresh()

                file_path_Item_DNCN_Temp = Me.BTbxTargetDIR.Text & "\" & CSV_FILENAME
                fs_Item_DNCN_Temp = New FileStream(file_path_Item_DNCN_Temp, FileMode.Create)
                xtw_Item_DNCN_Temp = New XmlTextWriter(fs_Item_DNCN_Temp, System.Text.Encoding.Unicode)
                ds.WriteXml(xtw_Item_DNCN_Temp, XmlWriteMode.WriteSchema)
                xtw_Item_DNCN_Temp.Close()

                ds = New DataSet
                ' Thirteen increments of 7 plus this final 9 bring the bar to exactly 100.
                DG.ProgressBarControl1.Increment(9)
                DG.Refresh()

                MsgBox("Export Completed")

            Catch ex As Exception
                ' An error part-way through leaves the files already written in place, and the
                ' later files are not created.
                Me.Cursor = Cursors.Default
                MsgBox(ex.Message)
            End Try

        Finally
            ' Runs after both success and failure. It disposes the progress dialog, closes the
            ' shared connection and restores the cursor.
            DG.Dispose()
            sqlconn.Close()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub BTbxTargetDIR_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles BTbxTargetDIR.ButtonClick

        ' Acts only for the edit's first button. Because of AndAlso, the folder dialog opens only
        ' for that button, and the path changes only when the dialog returns OK; otherwise the
        ' path is left as it was.
        If Not (e.Button Is Me.BTbxTargetDIR.Properties.Buttons(0) AndAlso FolderBrowserDialog1.ShowDialog = DialogResult.OK) Then
            Exit Sub
        End If

        Me.BTbxTargetDIR.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    ''' <summary>
    ''' The browse folder is where ImportToTempTable looks for the seven files. The same
    ''' first-button and OK rule applies as for the target folder.
    ''' </summary>
    Private Sub BTbxBrowseDIR_ButtonClick(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.ButtonPressedEventArgs) Handles BTbxBrowseDIR.ButtonClick

        If Not (e.Button Is Me.BTbxBrowseDIR.Properties.Buttons(0) AndAlso FolderBrowserDialog1.ShowDialog = DialogResult.OK) Then
            Exit Sub
        End If

        Me.BTbxBrowseDIR.Text = FolderBrowserDialog1.SelectedPath
    End Sub

#End Region

End Class
