Imports System.Data.SqlClient
Imports Xunit

''' <summary>
''' The SQL Server stand-in as the program reaches it: SqlClient through the program's own connection
''' strings (Configuration.Get*SqlConnString), typed values, row counts, transactions, procedures, errors.
''' </summary>
Public Class SqlServerTests

    Private Shared Function Exec(cnn As SqlConnection, Sql As String, Optional tran As SqlTransaction = Nothing, Optional ByVal Values() As Object = Nothing) As Integer
        Dim cmd As New SqlCommand(Sql, cnn, tran)
        ' When Values is Nothing the upper bound is -1, so the loop runs zero times and the
        ' command goes out without parameters. Values(i) binds to @p0, @p1 and so on, by position.
        For i As Integer = 0 To If(Values Is Nothing, -1, Values.Length - 1)
            cmd.Parameters.AddWithValue("@p" & i, Values(i))
        Next
        Return cmd.ExecuteNonQuery()
    End Function

    <Fact>
    Public Sub Queries_TypedValues_ExactRowCounts_RollbackAndJoinedUpdateDelete()
        UseFirstServer()
        ' Both the factory and the GL connection strings must open onto their own catalog. Each
        ' pair holds a connection string and the expected database name.
        For Each Pair In {({JALTETRA.Configuration.GetSqlConnString(), "AlviRex_SRI"}), ({JALTETRA.Configuration.GetGLSqlConnString(), "CS_GL_SRI"})}
            Using c As New SqlConnection(CStr(Pair(0)))
                c.Open()
                Assert.Equal(Pair(1), c.Database)
            End Using
        Next
        ' The Ticks suffix changes from run to run, so this run's rows are not mixed with rows
        ' left by earlier runs under the same bill number.
        Dim Bill As String = "SQB" & DateTime.Now.Ticks.ToString().Substring(8)
        Dim D As New DateTime(2026, 12, 5, 13, 45, 10)
        Using cnn As New SqlConnection(JALTETRA.Configuration.GetAccountSqlConnString())
            cnn.Open()
            For i As Integer = 1 To 3
                ' Rows are numbered 1 to 3, dated i days after D, with amount 1234.56 × i. Row 2
                ' is therefore expected below as two days after D and 2469.12.
                Exec(cnn, "INSERT INTO CS_INVOICE_NEW (TRANS_TYPE, TRANS_NO, TRANS_DATE, TRANS_AMT, [YEAR], REMARK, BILL_NO) VALUES ('1', @p0, @p1, @p2, @p3, @p4, @p5)",
                     Nothing, {Bill & "-" & i, D.AddDays(i), 1234.56D * i, 2026, "ใบแจ้งหนี้ " & i, Bill})
            Next
            Dim cmd As New SqlCommand("SELECT TRANS_DATE, TRANS_AMT, [YEAR], REMARK FROM CS_INVOICE_NEW WHERE TRANS_NO = @p0", cnn)
            cmd.Parameters.AddWithValue("@p0", Bill & "-2")
            Using r As SqlDataReader = cmd.ExecuteReader()
                Assert.True(r.Read())
                Assert.Equal(D.AddDays(2), r.GetDateTime(0))
                Assert.Equal(2469.12D, r.GetDecimal(1))
                Assert.Equal(2026, r.GetInt32(2))
                Assert.Equal("ใบแจ้งหนี้ 2", r.GetString(3))
                ' TRANS_NO is unique per row, so the reader must end after one row.
                Assert.False(r.Read())
            End Using
            ' The row count is exact: all three rows of the bill are updated, and a bill number
            ' that matches nothing returns 0. Row 2's VAT becomes 2469.12 × 0.07 = 172.8384, which
            ' is checked later as 172.84.
            Assert.Equal(3, Exec(cnn, "UPDATE CS_INVOICE_NEW SET VAT_AMT = TRANS_AMT * 0.07 WHERE BILL_NO = @p0", Nothing, {Bill}))
            Assert.Equal(0, Exec(cnn, "UPDATE CS_INVOICE_NEW SET VAT_AMT = 0 WHERE BILL_NO = @p0", Nothing, {Bill & "X"}))

            Dim tran As SqlTransaction = cnn.BeginTransaction()
            Assert.Equal(3, Exec(cnn, "UPDATE CS_INVOICE_NEW SET TRANS_AMT = 0 WHERE BILL_NO = @p0", tran, {Bill}))
            tran.Rollback()
            ' Query opens its own connection, so it sees only committed data. After the rollback
            ' the sum is still 1234.56 × (1 + 2 + 3) = 7407.36.
            Assert.Equal(7407.36D, CDec(Query("SELECT SUM(TRANS_AMT) FROM CS_INVOICE_NEW WHERE BILL_NO = @p0", Bill).Rows(0)(0)))

            ' A ROLLBACK the server runs ends the client's transaction as a whole.
            tran = cnn.BeginTransaction()
            ' The ROLLBACK sits at the end of the command text, so the server ends the transaction
            ' itself. The client's Rollback that follows must then leave @@TRANCOUNT at 0 and no
            ' REMARK 'X' behind.
            Exec(cnn, "UPDATE CS_INVOICE_NEW SET REMARK = 'X' WHERE BILL_NO = @p0 ROLLBACK", tran, {Bill})
            tran.Rollback()
            Assert.Equal(0, CInt(New SqlCommand("SELECT @@TRANCOUNT", cnn).ExecuteScalar()))
            Assert.Empty(Query("SELECT 1 FROM CS_INVOICE_NEW WHERE BILL_NO = @p0 AND REMARK = 'X'", Bill).Rows)

            ' SQL Server's forms: INSERT INTO #T (columns), UPDATE alias ... FROM ... JOIN, DELETE alias FROM ... JOIN.
            Exec(cnn, "CREATE TABLE #K (NO VARCHAR(30), AMT DECIMAL(19,2), P VARCHAR(20))" & vbLf & "INSERT INTO #K (NO, P, AMT) VALUES (@p0, 'DRCR_CHR', 5), (@p1, 'DRCR_CHR', 6)", Nothing, {Bill & "-1", Bill & "-3"})
            ' The #K temp table lives only on this connection, so the join must run on cnn. The
            ' update matches the -1 and -3 rows and sets VAT_AMT from K.AMT and REMARK from the
            ' function of K.P.
            Assert.Equal(2, Exec(cnn, "UPDATE N SET N.VAT_AMT = K.AMT, REMARK = dbo.UTIL_GETSEQ_SYMBOL1(K.P) FROM CS_INVOICE_NEW N INNER JOIN #K K ON K.NO = N.TRANS_NO WHERE N.BILL_NO = @p0", Nothing, {Bill}))
            ' Only the -3 row has K.AMT 6 > 5, so one row is deleted. DROP TABLE affects no rows,
            ' and the IF 1 = 0 branch never runs, so the reported count stays 1.
            Assert.Equal(1, Exec(cnn, "DELETE N FROM CS_INVOICE_NEW N JOIN #K K ON K.NO = N.TRANS_NO WHERE K.AMT > 5" & vbLf & "DROP TABLE #K" & vbLf & "IF 1 = 0 DELETE FROM CS_INVOICE_NEW", Nothing))
            Dim T As DataTable = Query("SELECT TRANS_NO, VAT_AMT, REMARK FROM CS_INVOICE_NEW WHERE BILL_NO = @p0 ORDER BY TRANS_NO", Bill)
            Assert.Equal({Bill & "-1", Bill & "-2"}, T.Rows.Cast(Of DataRow)().Select(Function(x) CStr(x(0))).ToArray())
            Assert.Equal(5D, CDec(T.Rows(0)(1)))
            ' Row -1 took VAT 5 from #K. Row -2 keeps the 172.84 from the earlier whole-bill
            ' update.
            Assert.Equal(172.84D, CDec(T.Rows(1)(1)))
            ' UTIL_GETSEQ_SYMBOL1('DRCR_CHR') must give the same text as CS_LOV_MASTER's VALUE for
            ' that PARAM.
            Assert.Equal(CStr(Query("SELECT VALUE FROM CS_LOV_MASTER WHERE PARAM = 'DRCR_CHR'").Rows(0)(0)), CStr(T.Rows(0)(2)))
        End Using
    End Sub

    <Fact>
    Public Sub StoredProcedure_OutputParameter_RaisedError_NestedTransaction_WrongPassword()
        UseFirstServer()
        Dim Bill As String = "SQR" & DateTime.Now.Ticks.ToString().Substring(8)
        ' Two documents of the bill are inserted, with amounts 100 and 50. The procedure later
        ' reports that both were marked received.
        Query("INSERT INTO CS_INVOICE_NEW (TRANS_TYPE, TRANS_NO, TRANS_AMT, VAT_AMT, BILL_NO) VALUES ('1', @p0, 100, 7, @p1), ('3', @p0, 50, 3.5, @p1)", Bill, Bill)
        Dim Save = Function(cnn As SqlConnection, tran As SqlTransaction, Rcv As String) As SqlCommand
                       ' As CSP36 calls it.
                       Dim cmd As SqlCommand = cnn.CreateCommand()
                       cmd.CommandType = CommandType.StoredProcedure
                       cmd.CommandText = "[CSP36_SAVE]"
                       cmd.Transaction = tran
                       cmd.Parameters.AddWithValue("@P_RCV_NO", Rcv)
                       cmd.Parameters.AddWithValue("@P_RCV_DATE", "2026-12-20")
                       cmd.Parameters.AddWithValue("@P_BRANCH_CODE", "01")
                       cmd.Parameters.AddWithValue("@P_CUST_CODE", "C001")
                       cmd.Parameters.AddWithValue("@P_RCV_AMT", 150D)
                       cmd.Parameters.AddWithValue("@P_ADJUST_AMT", 10.5D)
                       cmd.Parameters.AddWithValue("@P_BILL_NO", Bill)
                       cmd.Parameters.AddWithValue("@P_USER_ID", "ADMIN")
                       ' The procedure returns its summary through this 256-character output
                       ' parameter. The caller reads it from the returned command after
                       ' ExecuteNonQuery.
                       cmd.Parameters.Add("@OUT_RESULT", SqlDbType.VarChar, 256).Direction = ParameterDirection.Output
                       cmd.ExecuteNonQuery()
                       Return cmd
                   End Function
        Using cnn As New SqlConnection(JALTETRA.Configuration.GetAccountSqlConnString())
            cnn.Open()
            ' The procedure's own BEGIN TRAN / COMMIT nests in the client's transaction, which the client rolls back.
            Dim tran As SqlTransaction = cnn.BeginTransaction()
            Save(cnn, tran, Bill & "A")
            tran.Rollback()
            ' Query uses a separate connection. Finding no receipt there shows that the client's
            ' rollback also undid the procedure's own committed work.
            Assert.Empty(Query("SELECT 1 FROM CS_RECEIVE WHERE BILL_NO = @p0", Bill).Rows)

            Dim cmd As SqlCommand = Save(cnn, Nothing, Bill & "B")
            ' The reported amount is P_RCV_AMT plus P_ADJUST_AMT: 150 + 10.5 = 160.50. Both
            ' documents of the bill carry RCV_FLAG '*' afterwards.
            Assert.Equal("Receipt " & Bill & "B: 2 document(s) of bill " & Bill & " marked received, amount 160.50", cmd.Parameters("@OUT_RESULT").Value)
            Assert.Equal(2, Query("SELECT 1 FROM CS_INVOICE_NEW WHERE BILL_NO = @p0 AND RCV_FLAG = '*'", Bill).Rows.Count)

            ' Saving the same receipt number again must fail as a SqlException of severity class
            ' 16 carrying the procedure's text.
            Dim Ex As SqlException = Assert.Throws(Of SqlException)(Sub() Save(cnn, Nothing, Bill & "B"))
            Assert.Contains("The receipt number is already used.", Ex.Message)
            Assert.Equal(16, CInt(Ex.Class))
        End Using

        ' A wrong password must make Open fail with SQL Server's login-failure number 18456.
        JALTETRA.Configuration.CFPasswd = "wrong"
        Try
            Using bad As New SqlConnection(JALTETRA.Configuration.GetAccountSqlConnString())
                Assert.Equal(18456, Assert.Throws(Of SqlException)(Sub() bad.Open()).Number)
            End Using
        Finally
            ' UseFirstServer restores the real password even if the assertion fails, so later
            ' tests can still connect.
            UseFirstServer()
        End Try
    End Sub
End Class
