' Maintains, for each bill type, an option flag and an ordered list of customers, stored in SQL
' Server tables. On load the bill-type and customer lookups are filled and the form is reset.
' Choosing a bill type reads its header fields and its customer rows into DataTable1, and Save is
' enabled only when a header row is found. Grid edits keep ITEM numbers and customer names in step
' and reject a customer code the table already holds. Save writes the header update and all
' pending row inserts, updates and deletes in one transaction, then reloads.
Imports System.Data.SqlClient

Public Class CSP33
    ''' <summary>
    ''' Every query here uses this one connection, and it stays closed between calls.
    ''' SqlDataAdapter.Fill opens and closes a closed connection itself, but it leaves an open one
    ''' open.
    ''' </summary>
    Dim sqlconn As New SqlClient.SqlConnection(GetAccountSqlConnString)

    ''' <summary>
    ''' Each lookup is filled in its own Try block, so a failure loading bill types still lets the
    ''' customer list load.
    ''' </summary>
    Private Sub InitControl()
        Try
            Dim sqldat As New SqlDataAdapter
            sqldat.SelectCommand = sqlconn.CreateCommand

            ' Style 13 gives dd mon yyyy hh:mi:ss:mmm, and VARCHAR(20) keeps only the first 20
            ' characters, which drops the milliseconds.
            sqldat.SelectCommand.CommandText = " SELECT BILL_TYPE, BILL_REM  , USER_ID, CONVERT(VARCHAR(20),UPDATE_DATE,13) UPDATE_DATE  FROM CS_BILL_TYPE "
            Dim data As New DataTable

            sqldat.Fill(data)
            LueBILL_TYPE.Properties.DataSource = data
            LueBILL_TYPE.Properties.DisplayMember = "BILL_TYPE"
            LueBILL_TYPE.Properties.ValueMember = "BILL_TYPE"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            Dim sqldat As New SqlDataAdapter
            sqldat.SelectCommand = sqlconn.CreateCommand

            ' Only customers with no cancel flag are offered. CellValueChanged also looks up names
            ' in this list.
            sqldat.SelectCommand.CommandText = "SELECT CUST_CODE, CUST_NAME FROM CS_CUSTOMER WHERE CANCEL_FLAG IS NULL ORDER BY CUST_CODE"
            Dim data As New DataTable

            sqldat.Fill(data)
            ResCUSTOMER.DataSource = data
            ResCUSTOMER.DisplayMember = "CUST_CODE"
            ResCUSTOMER.ValueMember = "CUST_CODE"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Sets the option back to "0", empties the dataset and disables Save until LoadData finds a
    ''' header row. The user and time boxes keep their text.
    ''' </summary>
    Private Sub ClearControl()
        RdoOPTION1.EditValue = "0"

        DataSet1.Clear()
        BtnSave.Enabled = False
    End Sub

    ''' <summary>
    ''' Reads the header and then the customer rows for the selected bill type. The connection is
    ''' closed in Finally before the second query, so the adapter can open and close it itself.
    ''' </summary>
    Private Sub LoadData()
        Try
            sqlconn.Open()
            Dim sqlcmd As SqlCommand = sqlconn.CreateCommand
            sqlcmd.CommandText = " SELECT BILL_TYPE, BILL_REM, OPTION1  , USER_ID, CONVERT(VARCHAR(20),UPDATE_DATE,13) UPDATE_DATE  FROM CS_BILL_TYPE " & _
                                 " WHERE BILL_TYPE = @BILL_TYPE "
            sqlcmd.Parameters.AddWithValue("@BILL_TYPE", LueBILL_TYPE.EditValue)
            Dim dr As SqlDataReader = sqlcmd.ExecuteReader
            ' If no header row matches, the fields and the Save button are left as they were.
            If dr.Read() = True Then
                RdoOPTION1.EditValue = dr.Item("OPTION1")
                TbxUserID.Text = dr.Item("USER_ID").ToString
                TbxUpdateTime.Text = dr.Item("UPDATE_DATE").ToString

                BtnSave.Enabled = True
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        Try
            Dim sqldat As New SqlClient.SqlDataAdapter
            sqldat.SelectCommand = sqlconn.CreateCommand
            sqldat.SelectCommand.CommandText = " SELECT BC.ITEM, BC.CUST_CODE, C.CUST_NAME " & _
                                               " FROM CS_BILL_CUSTOMER BC LEFT JOIN CS_CUSTOMER C ON BC.CUST_CODE = C.CUST_CODE " & _
                                               " WHERE BC.BILL_TYPE = @BILL_TYPE " & _
                                               " ORDER BY BC.ITEM "
            sqldat.SelectCommand.Parameters.AddWithValue("@BILL_TYPE", LueBILL_TYPE.EditValue)

            ' Clearing first keeps rows from the previously selected bill type out of the grid.
            DataTable1.Clear()
            sqldat.Fill(DataTable1)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Protected Overrides Function GetAllowSkin() As Boolean
        ' Skinning is turned off while the form is shown in the designer.
        If DesignMode Then Return False Else Return True
    End Function
#Region " Begin Code Menu "
    Private Sub CSP33_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Closing the form re-enables its entry on the main menu.
        MainMenu.mnuCSP33.Enabled = True
    End Sub

#End Region

    Private Sub CSP33_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        InitControl()
        ClearControl()
    End Sub

    Private Sub LueBILL_TYPE_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LueBILL_TYPE.EditValueChanged
        If LueBILL_TYPE.EditValue IsNot Nothing Then
            ' An empty string takes neither branch, so the remark keeps its last text.
            If LueBILL_TYPE.EditValue.ToString <> "" Then
                ' BILL_REM comes from the lookup's own row loaded in InitControl, not from
                ' LoadData.
                TbxBILL_REM.Text = LueBILL_TYPE.GetColumnValue("BILL_REM")

                LoadData()
            End If
        Else
            TbxBILL_REM.Text = ""
        End If
    End Sub

    Private Sub DataTable1_TableNewRow(ByVal sender As Object, ByVal e As System.Data.DataTableNewRowEventArgs) Handles DataTable1.TableNewRow
        ' A new row is numbered after the highest existing ITEM. For example, items 1, 2 and 3
        ' give the new row 4.
        e.Row("ITEM") = GlobalFunction.FindMaxItem(DataTable1, "ITEM") + 1
    End Sub

    Private Sub DataTable1_RowDeleted(ByVal sender As Object, ByVal e As System.Data.DataRowChangeEventArgs) Handles DataTable1.RowDeleted
        ' Every deletion passes the table to RearrangeItem. Any ITEM it changes on the remaining
        ' rows marks them modified, so Save sends them through the update command.
        GlobalFunction.RearrangeItem(DataTable1, "ITEM")
    End Sub

    Private Sub GridView1_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridView1.CellValueChanged
        If e.Column Is GridView1.Columns.Item("CUST_CODE") Then
            ' The name is taken from the customer lookup. A code that is not in that list leaves
            ' the name cell unchanged.
            Dim drh As DataRowView = ResCUSTOMER.GetDataSourceRowByKeyValue(e.Value)
            If drh IsNot Nothing Then
                GridView1.SetFocusedRowCellValue(GridView1.Columns.Item("CUST_NAME"), drh.Row("CUST_NAME"))
            End If
        End If
    End Sub

    Private Sub GridView1_ValidatingEditor(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.BaseContainerValidateEditorEventArgs) Handles GridView1.ValidatingEditor
        If GridView1.FocusedColumn.FieldName = "CUST_CODE" Then
            ' Rows.Find searches DataTable1 by its primary key, so this check needs that key to be
            ' set. A match rejects the edit with the error text below.
            Dim drh As DataRow = DataTable1.Rows.Find(e.Value)
            If drh IsNot Nothing Then
                e.ErrorText = "ห้ามกรอกรหัสลูกค้าซ้ำ"
                e.Valid = False
            Else
                e.Valid = True
            End If
        End If

    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        ' Setting the lookup to Nothing fires EditValueChanged, which blanks the remark.
        LueBILL_TYPE.EditValue = Nothing
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        ' The reload at the end runs only when this flag shows the save was committed.
        Dim pass As Boolean = False

        Try
            sqlconn.Open()

            ' The header update and all row changes share this transaction, so a failure anywhere
            ' leaves nothing committed.
            Dim sqltrans As SqlTransaction = sqlconn.BeginTransaction

            Dim sqlcmd_updD As SqlCommand
            sqlcmd_updD = sqlconn.CreateCommand
            sqlcmd_updD.Transaction = sqltrans
            sqlcmd_updD.CommandText = " UPDATE CS_BILL_TYPE " & _
                                     " SET OPTION1 = @P_OPTION1 " & _
                                     "   , USER_ID = @P_USER_ID " & _
                                     "   , UPDATE_DATE = GETDATE() " & _
                                     " WHERE BILL_TYPE = @P_BILL_TYPE "
            sqlcmd_updD.Parameters.AddWithValue("@P_BILL_TYPE", LueBILL_TYPE.EditValue)
            sqlcmd_updD.Parameters.AddWithValue("@P_OPTION1", RdoOPTION1.EditValue)
            sqlcmd_updD.Parameters.AddWithValue("@P_USER_ID", LoginUser)
            sqlcmd_updD.ExecuteNonQuery()

            Dim sqlcmd_insDetail As SqlCommand
            sqlcmd_insDetail = sqlconn.CreateCommand
            sqlcmd_insDetail.Transaction = sqltrans
            sqlcmd_insDetail.CommandText = " INSERT INTO CS_BILL_CUSTOMER (BILL_TYPE, ITEM, CUST_CODE, [USER_ID], UPDATE_DATE) " & _
                                           " VALUES (@BILL_TYPE, @ITEM, @CUST_CODE, @USER_ID, GETDATE()) "
            sqlcmd_insDetail.Parameters.AddWithValue("@BILL_TYPE", LueBILL_TYPE.EditValue)
            ' Parameters bound by column name take their value from each row during Update. The
            ' bill type and user stay fixed for the whole batch.
            sqlcmd_insDetail.Parameters.Add("@ITEM", SqlDbType.VarChar, 50, "ITEM")
            sqlcmd_insDetail.Parameters.Add("@CUST_CODE", SqlDbType.VarChar, 50, "CUST_CODE")
            sqlcmd_insDetail.Parameters.AddWithValue("@USER_ID", LoginUser)

            Dim sqlcmd_updDetail As SqlCommand
            sqlcmd_updDetail = sqlconn.CreateCommand
            sqlcmd_updDetail.Transaction = sqltrans
            sqlcmd_updDetail.CommandText = " UPDATE CS_BILL_CUSTOMER " & _
                                           " SET ITEM = @ITEM " & _
                                           "   , CUST_CODE = @CUST_CODE " & _
                                           "   , [USER_ID] = @USER_ID " & _
                                           "   , UPDATE_DATE = GETDATE() " & _
                                           " WHERE BILL_TYPE = @BILL_TYPE AND CUST_CODE = @ORI_CUST_CODE "
            sqlcmd_updDetail.Parameters.AddWithValue("@BILL_TYPE", LueBILL_TYPE.EditValue)
            sqlcmd_updDetail.Parameters.Add("@ITEM", SqlDbType.VarChar, 50, "ITEM")
            sqlcmd_updDetail.Parameters.Add("@CUST_CODE", SqlDbType.VarChar, 50, "CUST_CODE")
            sqlcmd_updDetail.Parameters("@CUST_CODE").SourceVersion = DataRowVersion.Current
            ' The WHERE clause matches the code as it was loaded. For example, a row whose code
            ' changed from A01 to B02 is found by A01 and rewritten to B02.
            sqlcmd_updDetail.Parameters.Add("@ORI_CUST_CODE", SqlDbType.VarChar, 50, "CUST_CODE")
            sqlcmd_updDetail.Parameters("@ORI_CUST_CODE").SourceVersion = DataRowVersion.Original
            sqlcmd_updDetail.Parameters.AddWithValue("@USER_ID", LoginUser)

            Dim sqlcmd_delDetail As SqlCommand
            sqlcmd_delDetail = sqlconn.CreateCommand
            sqlcmd_delDetail.Transaction = sqltrans
            sqlcmd_delDetail.CommandText = " DELETE CS_BILL_CUSTOMER  " & _
                                           " WHERE BILL_TYPE = @BILL_TYPE AND CUST_CODE = @CUST_CODE "
            sqlcmd_delDetail.Parameters.AddWithValue("@BILL_TYPE", LueBILL_TYPE.EditValue)
            sqlcmd_delDetail.Parameters.Add("@CUST_CODE", SqlDbType.VarChar, 50, "CUST_CODE")
            sqlcmd_delDetail.Parameters("@CUST_CODE").SourceVersion = DataRowVersion.Default

            Dim sqldat As New SqlDataAdapter
            sqldat.InsertCommand = sqlcmd_insDetail
            sqldat.UpdateCommand = sqlcmd_updDetail
            sqldat.DeleteCommand = sqlcmd_delDetail
            ' Rows keep their pending states through Update, so if any command or the commit fails
            ' they stay unsaved in the grid. AcceptChanges runs only after Commit.
            sqldat.AcceptChangesDuringUpdate = False

            sqldat.Update(DataTable1)

            sqltrans.Commit()
            DataTable1.AcceptChanges()
            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")

            pass = True
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        If pass Then
            ' Reloading shows the user ID and update time that the save just wrote.
            LoadData()
        End If
    End Sub
End Class
