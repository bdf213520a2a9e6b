' A form for setting monthly material costs and running cost processing for one accounting period,
' taken from TbxYEAR and TbxMONTH. Listing fills DT_MC from CS_MOTHER_COIL and DT_FG from
' CS_FINISH_GOODS with that period's unconsigned rows that have no cost yet. Focusing a grid row
' copies its key fields into the edit boxes, and the save buttons send them to stored procedures
' before patching the matching local rows. Scrap prices go straight to a procedure; material
' price, branch price and cutting cost run only after IsYearMonth confirms the period against
' cs_acdate. Each handler that opens the shared sqlconn closes it in a Finally block.
Imports System.Data.SqlClient
Imports System.Drawing.Drawing2D
Public Class CSP52
    ''' <summary>
    ''' One connection per form instance, shared by every handler; an open connection cannot be
    ''' opened again, so a handler must close it before calling another method that opens it.
    ''' </summary>
    Dim sqlconn As New SqlClient.SqlConnection(GetAccountSqlConnString)
    Dim MC_MAT_CODE As String = ""
    Dim FG_MAT_CODE As String = ""
    '**********************************************************************
    'Clear Inputs
    '**********************************************************************
    Private Sub ClearMC()
        ' Resetting MC_MAT_CODE together with the visible fields stops a save from pairing a stale
        ' code with blank inputs.
        TbxMC_LCNo.Text = "" : TbxMC_MatSpec.Text = "" : TbxMC_ContractNo.Text = "" : TbxMC_Size.Text = "" : TbxMC_Cost.EditValue = 0.0 : MC_MAT_CODE = ""
    End Sub
    Private Sub ClearFG()
        TbxFG_LCNo.Text = "" : TbxFG_MatSpec.Text = "" : TbxFG_ContractNo.Text = "" : TbxFG_Size.Text = "" : TbxFG_Cost.EditValue = 0.0 : FG_MAT_CODE = ""
    End Sub
    Private Sub ClearControl()
        ' Re-enables the period boxes that listing locks, so a new period can be entered after a
        ' clear.
        TbxMONTH.Enabled = True : TbxYEAR.Enabled = True
        ' The current date is only a fallback; CSP52_Load overwrites it with the cs_acdate period
        ' when a row exists.
        TbxYEAR.Text = Year(Date.Now).ToString
        TbxMONTH.Text = Month(Date.Now).ToString
        LueScrapType.EditValue = Nothing
        TbxCR.Text = "" : TbxEG.Text = "" : TbxOT.Text = "" : TbxGI.Text = "" : TbxHR.Text = ""
        ClearMC()
        ClearFG()
        DataSet1.Clear()
    End Sub
    '**********************************************************************
    'Update Data
    '**********************************************************************
    Private Sub UpdateMC_Cost(ByVal ContractNo As String, ByVal MatSpec As String, ByVal Size As String, ByVal Cost As Decimal)
        ' Updates the local copy after a successful save, so the grid shows the new cost without
        ' another query. Matching needs all three strings to be equal: a row with contract "A",
        ' spec "X" and size "1.0" is updated only for exactly ("A", "X", "1.0"). Every matching
        ' row is changed, not just the focused one.
        Dim dr As DataRow
        For Each dr In DT_MC.Rows
            If dr("CONTRACT_NO").ToString = ContractNo And dr("MAT_SPEC").ToString = MatSpec And dr("SIZE").ToString = Size Then
                dr("MATERIAL_COST") = Cost
            End If
        Next
    End Sub
    ''' <summary>
    ''' Same as UpdateMC_Cost, applied to DT_FG after a finished-goods save.
    ''' </summary>
    Private Sub UpdateFG_Cost(ByVal ContractNo As String, ByVal MatSpec As String, ByVal Size As String, ByVal Cost As Decimal)
        Dim dr As DataRow
        For Each dr In DT_FG.Rows
            If dr("CONTRACT_NO").ToString = ContractNo And dr("MAT_SPEC").ToString = MatSpec And dr("SIZE").ToString = Size Then
                dr("MATERIAL_COST") = Cost
            End If
        Next
    End Sub
    '**********************************************************************
    'Form Allow skin(Don't Remove)
    '**********************************************************************
    Protected Overrides Function GetAllowSkin() As Boolean
        ' Skinning is turned off only inside the designer and stays on at run time.
        If Me.DesignMode = True Then
            Return False
        Else
            Return True
        End If
    End Function
    Private Sub CSP52_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Turns the main menu's mnuCSP52 entry back on when this form closes.
        MainMenu.mnuCSP52.Enabled = True
    End Sub
    '**********************************************************************
    'Start Form loads
    '**********************************************************************
    Private Sub CSP52_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ClearControl()
        Try
            ' The scrap lookup is built in memory. ValueMember is SCRAP_TYPE, so the lookup's
            ' EditValue is "S" or "M", and BtnSaveScrap_Click sends that as @SCRAP_TYPE.
            Dim TbScrap As New DataTable
            TbScrap.Columns.Add("SCRAP_TYPE")
            TbScrap.Columns.Add("SCRAP_NAME")
            TbScrap.Rows.Add(New String() {"S", "S-SCRAP"})
            TbScrap.Rows.Add(New String() {"M", "M-MST"})
            LueScrapType.Properties.DataSource = TbScrap
            LueScrapType.Properties.DisplayMember = "SCRAP_NAME"
            LueScrapType.Properties.ValueMember = "SCRAP_TYPE"
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
        Try
            sqlconn.Open()
            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' Takes the period from the cs_acdate row with process_type '1'. If no row comes back,
            ' the boxes keep the current month and year set by ClearControl.
            cmd.CommandText = " select month(bdate) [month], year(bdate) [year] from cs_acdate where process_type = '1' "
            Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
            If dr.Read Then
                TbxYEAR.Text = dr("YEAR").ToString
                TbxMONTH.Text = dr("MONTH").ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    '**********************************************************************
    'List Data
    '**********************************************************************
    Private Sub BtnList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnList.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim da As New SqlClient.SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            ' Lists mother-coil rows for the period that are unconsigned and whose cost is NULL or
            ' 0, so the grid shows only items still waiting for a cost. IN_DATE is formatted with
            ' style 103, giving day/month/year text. The period values are passed as strings and
            ' compared with integer date parts, so text that is not numeric raises a conversion
            ' error, which the Catch shows.
            da.SelectCommand.CommandText = " SELECT M.MAT_NO, M.CONTRACT_NO, M.LC_NO, M.HEAT_NO, CONVERT(VARCHAR(10), M.IN_DATE, 103) IN_DATE, M.MAT_CODE, " & _
                                              "MA.MAT_ABV, MA.MAT_SPEC, M.[SIZE], M.IN_QTY, M.IN_WT, M.MATERIAL_COST " & _
                                            " FROM CS_MOTHER_COIL M, CS_MATERIAL MA " & _
                                            " WHERE M.MAT_CODE = MA.MAT_CODE " & _
                                            " AND YEAR(M.IN_DATE) = @YEAR  " & _
                                            " AND MONTH(M.IN_DATE) = @MONTH " & _
                                            " AND M.CONSIGN_FLAG IS NULL  " & _
                                            " AND ISNULL(M.MATERIAL_COST, 0) = 0 " & _
                                            " ORDER BY M.CONTRACT_NO, MA.MAT_SPEC, M.[SIZE] "
            da.SelectCommand.Parameters.AddWithValue("@YEAR", TbxYEAR.Text.Trim)
            da.SelectCommand.Parameters.AddWithValue("@MONTH", TbxMONTH.Text.Trim)
            ' Fill adds rows to whatever the table already holds, so clearing first stops a second
            ' listing from duplicating rows.
            DT_MC.Clear()
            da.Fill(DT_MC)
            ' Rebuilds the grid columns from the table's current schema after the fill.
            GridView1.PopulateColumns()

            Dim da2 As New SqlClient.SqlDataAdapter
            da2.SelectCommand = sqlconn.CreateCommand
            ' Timeout in seconds; the left join below can make this query slower than the first
            ' one.
            da2.SelectCommand.CommandTimeout = 6000
            ' The LEFT JOIN keeps finished goods that have no matching mother coil. CONTRACT_NO
            ' then falls back to the finished-goods value, while LC_NO, HEAT_NO and IN_DATE come
            ' back NULL. CS_MATERIAL is inner-joined through the WHERE clause, so a row whose
            ' MAT_CODE has no material entry is dropped.
            da2.SelectCommand.CommandText = " SELECT FG.PACK_NO, FG.MAT_NO, ISNULL(M.CONTRACT_NO, FG.CONTRACT_NO) CONTRACT_NO, M.LC_NO, M.HEAT_NO, CONVERT(VARCHAR(10), M.IN_DATE, 103) IN_DATE, FG.MAT_CODE, " & _
                                              "MA.MAT_ABV, MA.MAT_SPEC, FG.[SIZE], FG.IN_QTY, FG.IN_WT, FG.MATERIAL_COST  " & _
                                            " FROM CS_FINISH_GOODS FG LEFT JOIN CS_MOTHER_COIL M ON FG.MAT_NO = M.MAT_NO, CS_MATERIAL MA " & _
                                            " WHERE FG.MAT_CODE = MA.MAT_CODE " & _
                                            " AND YEAR(FG.IN_DATE) = @YEAR  " & _
                                            " AND MONTH(FG.IN_DATE) = @MONTH " & _
                                            " AND FG.CONSIGN_FLAG IS NULL  " & _
                                            " AND ISNULL(FG.MATERIAL_COST, 0) = 0 " & _
                                            " ORDER BY FG.CONTRACT_NO, MA.MAT_SPEC, FG.[SIZE] "
            da2.SelectCommand.Parameters.AddWithValue("@YEAR", TbxYEAR.Text.Trim)
            da2.SelectCommand.Parameters.AddWithValue("@MONTH", TbxMONTH.Text.Trim)
            DT_FG.Clear()
            da2.Fill(DT_FG)
            GridView2.PopulateColumns()

            ' Locks the period after a successful listing, so later saves use the same month and
            ' year as the grid rows. Only ClearControl unlocks it.
            TbxMONTH.Enabled = False
            TbxYEAR.Enabled = False
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    '**********************************************************************
    'Process
    '**********************************************************************
    Private Sub BtnProcess_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnProcessPrice.Click
        ' IsYearMonth opens and closes sqlconn itself, so it must run before this handler opens
        ' the connection.
        If IsYearMonth(TbxYEAR.Text, TbxMONTH.Text) = True Then
            Try
                sqlconn.Open()
                Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandText = "[CSP50_UPDATE_MAT_PRICE]"
                cmd.CommandTimeout = 3600
                cmd.Parameters.AddWithValue("@YEAR", TbxYEAR.Text.Trim)
                cmd.Parameters.AddWithValue("@MONTH", TbxMONTH.Text.Trim)
                cmd.Parameters.AddWithValue("@USER_ID", LoginUser)
                cmd.ExecuteNonQuery()
                MsgBox("ประมวลผลเรียบร้อยแล้ว")
                ' After a successful run the button stays disabled for the rest of this form's
                ' life; no handler here turns it back on.
                BtnProcessPrice.Enabled = False
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        Else
            ' Shown when the period has no process_type '2' row in cs_acdate, or when the check
            ' itself failed.
            MessageBox.Show("ไม่สามารถประมวลผลได้ เนื่องจากเดือน ปี ที่ต้องการประมวลผลไม่ตรงกับข้อมูล factory")
        End If
    End Sub
    ''' <summary>
    ''' Same guard and single-run pattern as BtnProcess_Click, but calls the branch-price procedure.
    ''' </summary>
    Private Sub BtnGetPrice_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGetPrice.Click
        If IsYearMonth(TbxYEAR.Text, TbxMONTH.Text) = True Then
            Try
                sqlconn.Open()
                Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandText = "[CSP50_UPDATE_BRANCH_PRICE]"
                cmd.CommandTimeout = 3600
                cmd.Parameters.AddWithValue("@YEAR", TbxYEAR.Text.Trim)
                cmd.Parameters.AddWithValue("@MONTH", TbxMONTH.Text.Trim)
                cmd.Parameters.AddWithValue("@USER_ID", LoginUser)
                cmd.ExecuteNonQuery()
                MsgBox("ประมวลผลเรียบร้อยแล้ว")
                BtnGetPrice.Enabled = False
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        Else
            MessageBox.Show("ไม่สามารถประมวลผลได้ เนื่องจากเดือน ปี ที่ต้องการประมวลผลไม่ตรงกับข้อมูล factory")
        End If
    End Sub
    '**********************************************************************
    'Clear Btn..
    '**********************************************************************
    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
    End Sub
    '**********************************************************************
    '': Getting data
    '**********************************************************************
    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView1.FocusedRowChanged
        ' Clears first, so the edit fields are left empty when focus moves to no row.
        ClearMC()
        ' The grid reports the invalid row handle when no row has focus (for example
        ' after the data is cleared). There is no row to read then.
        If GridView1.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            TbxMC_LCNo.Text = GridView1.GetFocusedRowCellValue("LC_NO").ToString
            TbxMC_MatSpec.Text = GridView1.GetFocusedRowCellValue("MAT_SPEC").ToString
            TbxMC_ContractNo.Text = GridView1.GetFocusedRowCellValue("CONTRACT_NO").ToString
            TbxMC_Size.Text = GridView1.GetFocusedRowCellValue("SIZE").ToString
            ' Val turns the cell text into a number. A NULL cost becomes an empty string and so 0,
            ' and "12.5" gives 12.5. Because the listing keeps only NULL or zero costs, this
            ' normally starts at 0.
            TbxMC_Cost.EditValue = Val(GridView1.GetFocusedRowCellValue("MATERIAL_COST").ToString)
            MC_MAT_CODE = GridView1.GetFocusedRowCellValue("MAT_CODE").ToString
        End If
    End Sub
    ''' <summary>
    ''' Mirrors GridView1_FocusedRowChanged for the finished-goods grid and its edit fields.
    ''' </summary>
    Private Sub GridView2_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView2.FocusedRowChanged
        ClearFG()
        If GridView2.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
            TbxFG_LCNo.Text = GridView2.GetFocusedRowCellValue("LC_NO").ToString
            TbxFG_MatSpec.Text = GridView2.GetFocusedRowCellValue("MAT_SPEC").ToString
            TbxFG_ContractNo.Text = GridView2.GetFocusedRowCellValue("CONTRACT_NO").ToString
            TbxFG_Size.Text = GridView2.GetFocusedRowCellValue("SIZE").ToString
            TbxFG_Cost.EditValue = Val(GridView2.GetFocusedRowCellValue("MATERIAL_COST").ToString)
            FG_MAT_CODE = GridView2.GetFocusedRowCellValue("MAT_CODE").ToString
        End If
    End Sub
    '**********************************************************************
    'Save MC & FG Material cost(Individual Process)
    '**********************************************************************
    Private Sub BtnSaveMC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveMC.Click
        ' The procedure gets the contract and material code, while the local update below matches
        ' on contract, spec and size. The two sets of keys come from the same focused row.
        Try
            sqlconn.Open()
            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[CSP50_SET_MC_MATERIAL_COST]"
            cmd.CommandTimeout = 3600
            cmd.Parameters.AddWithValue("@CONTRACT_NO", TbxMC_ContractNo.Text.Trim)
            cmd.Parameters.AddWithValue("@MAT_CODE", MC_MAT_CODE)
            cmd.Parameters.AddWithValue("@AVERAGE_COST", TbxMC_Cost.EditValue)
            cmd.Parameters.AddWithValue("@YEAR", TbxYEAR.Text.Trim)
            cmd.Parameters.AddWithValue("@MONTH", TbxMONTH.Text.Trim)
            cmd.ExecuteNonQuery()
            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
            ' Runs only if ExecuteNonQuery returned without an exception; a failed save jumps to
            ' the Catch and leaves the local rows unchanged.
            UpdateMC_Cost(TbxMC_ContractNo.Text.Trim, TbxMC_MatSpec.Text.Trim, TbxMC_Size.Text.Trim, TbxMC_Cost.EditValue)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    ''' <summary>
    ''' Same flow as BtnSaveMC_Click, using the finished-goods fields and procedure.
    ''' </summary>
    Private Sub BtnSaveFG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveFG.Click
        Try
            sqlconn.Open()
            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[CSP50_SET_FG_MATERIAL_COST]"
            cmd.CommandTimeout = 3600
            cmd.Parameters.AddWithValue("@CONTRACT_NO", TbxFG_ContractNo.Text.Trim)
            cmd.Parameters.AddWithValue("@MAT_CODE", FG_MAT_CODE)
            cmd.Parameters.AddWithValue("@AVERAGE_COST", TbxFG_Cost.EditValue)
            cmd.Parameters.AddWithValue("@YEAR", TbxYEAR.Text.Trim)
            cmd.Parameters.AddWithValue("@MONTH", TbxMONTH.Text.Trim)
            cmd.ExecuteNonQuery()
            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
            UpdateFG_Cost(TbxFG_ContractNo.Text.Trim, TbxFG_MatSpec.Text.Trim, TbxFG_Size.Text.Trim, TbxFG_Cost.EditValue)
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub
    '**********************************************************************
    '': Saving getting scrap price
    '**********************************************************************
    Private Sub BtnSaveScrap_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveScrap.Click
        ' Sends all five scrap prices for the selected scrap type and period. If no scrap type is
        ' chosen, EditValue is Nothing; ADO.NET treats a parameter whose Value is Nothing as not
        ' supplied, so the call fails and the error is shown.
        Try
            sqlconn.Open()
            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            cmd.CommandType = CommandType.StoredProcedure
            cmd.CommandText = "[CSP50_UPDATE_SCRAP_PRICE]"
            cmd.CommandTimeout = 3600
            cmd.Parameters.AddWithValue("@SCRAP_TYPE", LueScrapType.EditValue)
            cmd.Parameters.AddWithValue("@YEAR", TbxYEAR.Text.Trim)
            cmd.Parameters.AddWithValue("@MONTH", TbxMONTH.Text.Trim)
            cmd.Parameters.AddWithValue("@CR_PRICE", TbxCR.EditValue)
            cmd.Parameters.AddWithValue("@EG_PRICE", TbxEG.EditValue)
            cmd.Parameters.AddWithValue("@GI_PRICE", TbxGI.EditValue)
            cmd.Parameters.AddWithValue("@HR_PRICE", TbxHR.EditValue)
            cmd.Parameters.AddWithValue("@OT_PRICE", TbxOT.EditValue)
            cmd.ExecuteNonQuery()
            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
        'Get Data
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim da As New SqlClient.SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            da.SelectCommand.CommandText = " SELECT M.MAT_NO, M.CONTRACT_NO, M.LC_NO, M.HEAT_NO, CONVERT(VARCHAR(10), M.IN_DATE, 103) IN_DATE, M.MAT_CODE, " & _
                                              "MA.MAT_ABV, MA.MAT_SPEC, M.[SIZE], M.IN_QTY, M.IN_WT, M.MATERIAL_COST " & _
                                            " FROM CS_MOTHER_COIL M, CS_MATERIAL MA " & _
                                            " WHERE M.MAT_CODE = MA.MAT_CODE " & _
                                            " AND YEAR(M.IN_DATE) = @YEAR  " & _
                                            " AND MONTH(M.IN_DATE) = @MONTH " & _
                                            " AND M.CONSIGN_FLAG IS NULL  " & _
                                            " AND ISNULL(M.MATERIAL_COST, 0) = 0 " & _
                                            " ORDER BY M.CONTRACT_NO, MA.MAT_SPEC, M.[SIZE] "

            da.SelectCommand.Parameters.AddWithValue("@YEAR", TbxYEAR.Text.Trim)
            da.SelectCommand.Parameters.AddWithValue("@MONTH", TbxMONTH.Text.Trim)
            ' Cleared before filling, as in BtnList_Click, so the reload does not duplicate rows.
            DT_MC.Clear()
            da.Fill(DT_MC)
            GridView1.PopulateColumns()

            Dim da2 As New SqlClient.SqlDataAdapter
            da2.SelectCommand = sqlconn.CreateCommand
            da2.SelectCommand.CommandText = " SELECT FG.PACK_NO, FG.MAT_NO, ISNULL(M.CONTRACT_NO, FG.CONTRACT_NO) CONTRACT_NO, M.LC_NO, M.HEAT_NO, CONVERT(VARCHAR(10), M.IN_DATE, 103) IN_DATE, FG.MAT_CODE, " & _
                                              "MA.MAT_ABV, MA.MAT_SPEC, FG.[SIZE], FG.IN_QTY, FG.IN_WT, FG.MATERIAL_COST  " & _
                                            " FROM CS_FINISH_GOODS FG LEFT JOIN CS_MOTHER_COIL M ON FG.MAT_NO = M.MAT_NO, CS_MATERIAL MA " & _
                                            " WHERE FG.MAT_CODE = MA.MAT_CODE " & _
                                            " AND YEAR(FG.IN_DATE) = @YEAR  " & _
                                            " AND MONTH(FG.IN_DATE) = @MONTH " & _
                                            " AND FG.CONSIGN_FLAG IS NULL  " & _
                                            " AND ISNULL(FG.MATERIAL_COST, 0) = 0 " & _
                                            " ORDER BY FG.CONTRACT_NO, MA.MAT_SPEC, FG.[SIZE] "
            da2.SelectCommand.Parameters.AddWithValue("@YEAR", TbxYEAR.Text.Trim)
            da2.SelectCommand.Parameters.AddWithValue("@MONTH", TbxMONTH.Text.Trim)
            DT_FG.Clear()
            da2.Fill(DT_FG)
            GridView2.PopulateColumns()

            ' Locks the period just as a normal listing does.
            TbxMONTH.Enabled = False
            TbxYEAR.Enabled = False
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(ex.Message)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    '**********************************************************************
    'Check Year Month for YMCP50, CSP51
    '**********************************************************************
    Private Function IsYearMonth(ByVal Year As String, ByVal Month As String) As Boolean
        ' Starting with False means any exception also gives False, so callers treat a failed
        ' check as a mismatched period.
        IsYearMonth = False
        Try
            sqlconn.Open()
            Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
            ' The period counts as valid only if cs_acdate has a process_type '2' row for exactly
            ' this month and year.
            cmd.CommandText = " select month(bdate) MM, year(bdate) YY  " & vbCrLf & _
                                " from cs_acdate  " & vbCrLf & _
                                " where process_type = '2' " & vbCrLf & _
                                " and month(bdate) = @month " & vbCrLf & _
                                " and year(bdate) = @year  "
            cmd.Parameters.AddWithValue("@year", Year)
            cmd.Parameters.AddWithValue("@month", Month)
            Dim dr As SqlClient.SqlDataReader = cmd.ExecuteReader
            ' Only whether a row exists matters; the returned MM and YY values are not read.
            If dr.Read Then
                IsYearMonth = True
            Else
                IsYearMonth = False
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Function
    '**********************************************************************
    'Process Cutting Cost
    '**********************************************************************
    Private Sub BtnCuttingCost_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCuttingCost.Click
        ' Guarded by the same cs_acdate check as the price buttons, and after a successful run its
        ' button is likewise disabled.
        If IsYearMonth(TbxYEAR.Text, TbxMONTH.Text) = True Then
            Try
                sqlconn.Open()
                Dim cmd As SqlClient.SqlCommand = sqlconn.CreateCommand
                cmd.CommandType = CommandType.StoredProcedure
                cmd.CommandText = "[CSP50_UPDATE_PROCESS_COST]"
                cmd.CommandTimeout = 3600
                cmd.Parameters.AddWithValue("@YEAR", TbxYEAR.Text.Trim)
                cmd.Parameters.AddWithValue("@MONTH", TbxMONTH.Text.Trim)
                cmd.ExecuteNonQuery()
                MsgBox("ประมวลผลเรียบร้อยแล้ว")
                BtnCuttingCost.Enabled = False
            Catch ex As Exception
                MsgBox(ex.Message)
            Finally
                sqlconn.Close()
            End Try
        Else
            MessageBox.Show("ไม่สามารถประมวลผลได้ เนื่องจากเดือน ปี ที่ต้องการประมวลผลไม่ตรงกับข้อมูล factory")
        End If
    End Sub
End Class
