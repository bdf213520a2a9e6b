Imports System.Data.SqlClient

''' <summary>
''' CSP56: individual cost revaluation. Under the individual-cost method each coil (CS_MOTHER_COIL.MAT_NO)
''' and each pack (CS_FINISH_GOODS.PACK_NO) carries its own MATERIAL_COST, set by CSP52. This screen lists
''' the stock of the current accounting period with that cost and writes a new cost where one is typed;
''' the ZENRATOR020_RE / ZENRATOR020A_RE reports then show the stock at the revalued cost.
''' </summary>
Public Class CSP56
    ''' <summary>
    ''' Each handler opens this connection and closes it in Finally; Fill opens and closes it itself.
    ''' </summary>
    Dim sqlconn As New SqlConnection(Configuration.GetAccountSqlConnString)
    ''' <summary>
    ''' Last day of the accounting period as dd/mm/yyyy, read on load with the year and month.
    ''' </summary>
    Dim PeriodEnd As String = ""
    Dim DT As New DataTable

    Private Sub ClearControl()
        DT = New DataTable
        GridControl1.DataSource = DT
        RdoTYPE.EditValue = "1"
    End Sub

    Private Sub CSP56_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.mnuCSP56.Enabled = True
    End Sub

    Private Sub CSP56_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ClearControl()
        Try
            sqlconn.Open()
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            ' The accounting period (type '1'), as CSP52 and CSP54 read it.
            cmd.CommandText = " select month(bdate) [month], year(bdate) [year], convert(varchar(10), edate, 103) edate from cs_acdate where process_type = '1' "
            Dim dr As SqlDataReader = cmd.ExecuteReader
            If dr.Read Then
                TbxYEAR.Text = dr("YEAR").ToString
                TbxMONTH.Text = dr("MONTH").ToString
                PeriodEnd = dr("EDATE").ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub BtnList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnList.Click
        If PeriodEnd = "" Then
            MsgBox("ไม่พบงวดบัญชี (CS_ACDATE)")
            Exit Sub
        End If
        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            If RdoTYPE.EditValue = "2" Then
                ' Packs still in stock at the end of the period.
                da.SelectCommand.CommandText = " SELECT FG.PACK_NO KEY_NO, FG.MAT_CODE, FG.SIZE, CONVERT(VARCHAR(10), FG.IN_DATE, 103) IN_DATE " & _
                                               " , FG.REMAIN_WT WT, FG.MATERIAL_COST " & _
                                               " FROM CS_FINISH_GOODS FG " & _
                                               " WHERE FG.CANCEL_FLAG IS NULL AND FG.OUT_FLAG IS NULL AND FG.REMAIN_WT > 0 " & _
                                               " AND FG.IN_DATE <= CONVERT(DATETIME, @EDATE, 20) " & _
                                               " ORDER BY FG.PACK_NO "
            Else
                da.SelectCommand.CommandText = " SELECT MC.MAT_NO KEY_NO, MC.MAT_CODE, MC.SIZE, CONVERT(VARCHAR(10), MC.IN_DATE, 103) IN_DATE " & _
                                               " , MC.IN_WT WT, MC.MATERIAL_COST " & _
                                               " FROM CS_MOTHER_COIL MC " & _
                                               " WHERE MC.CANCEL_FLAG IS NULL " & _
                                               " AND MC.IN_DATE <= CONVERT(DATETIME, @EDATE, 20) " & _
                                               " ORDER BY MC.MAT_NO "
            End If
            da.SelectCommand.Parameters.AddWithValue("@EDATE", DateFunction.ThDate2DBDate(PeriodEnd))
            DT = New DataTable
            da.Fill(DT)
            ' The new cost is typed by the user; an empty cell leaves the item as it is.
            DT.Columns.Add("NEW_COST", GetType(Decimal))
            DT.AcceptChanges()
            GridControl1.DataSource = DT
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        Dim Rows() As DataRow = If(DT.Columns.Contains("NEW_COST"), DT.Select("NEW_COST IS NOT NULL"), New DataRow() {})
        If Rows.Length = 0 Then
            MsgBox("กรุณากรอก New Cost ก่อนสั่งบันทึก")
            Exit Sub
        End If
        ' A closed month keeps its costs.
        If IS_YEARMONTH_LOCKED(PeriodEnd) Then
            MsgBox("LOCK ประมวลผลข้อมูลแล้ว แก้ไขไม่ได้")
            Exit Sub
        End If
        If MsgBox("ปรับ Material Cost ใหม่ " & Rows.Length & " รายการ ต้องการดำเนินการต่อ ใช่หรือไม่ ?", MsgBoxStyle.YesNo, "Revaluation") = MsgBoxResult.No Then Exit Sub

        Try
            sqlconn.Open()
            ' All rows are revalued together or not at all.
            Dim sqlTran As SqlTransaction = sqlconn.BeginTransaction
            Dim cmd As SqlCommand = sqlconn.CreateCommand
            cmd.Transaction = sqlTran
            If RdoTYPE.EditValue = "2" Then
                cmd.CommandText = "UPDATE CS_FINISH_GOODS SET MATERIAL_COST = @COST WHERE PACK_NO = @KEY_NO"
            Else
                cmd.CommandText = "UPDATE CS_MOTHER_COIL SET MATERIAL_COST = @COST WHERE MAT_NO = @KEY_NO"
            End If
            cmd.Parameters.Add("@COST", SqlDbType.Decimal)
            cmd.Parameters.Add("@KEY_NO", SqlDbType.VarChar, 30)
            For Each dr As DataRow In Rows
                cmd.Parameters("@COST").Value = dr("NEW_COST")
                cmd.Parameters("@KEY_NO").Value = dr("KEY_NO")
                cmd.ExecuteNonQuery()
            Next
            sqlTran.Commit()
            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Exit Sub
        Finally
            sqlconn.Close()
        End Try
        ' The list is read again, so it shows the stored costs.
        BtnList_Click(BtnList, EventArgs.Empty)
    End Sub

    Private Sub RdoTYPE_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RdoTYPE.SelectedIndexChanged
        ' Rows of the other kind are not kept under the new choice.
        DT = New DataTable
        GridControl1.DataSource = DT
    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
    End Sub

End Class
