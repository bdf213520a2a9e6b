' Produces two month-end balance reports, one from CS_MC_BALANCE and one from CS_FG_BALANCE, and
' lets the user export each to an Excel file. On load, the current accounting period is read once
' and copied into both tabs' date, month and year boxes. Each View button first runs a stored
' procedure with the entered date range and login user. It then reads that month and year's rows
' into its tab's DataTable, which the grid shows. All database work shares one connection field,
' which each handler opens and closes itself.
Imports System.Data.SqlClient
Imports CrystalDecisions
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Math
Imports System.Deployment.Application
Public Class ZENRATOR039_EXCEL

    ''' <summary>
    ''' Opened and closed inside each handler's Try/Finally, so it is left closed between events.
    ''' </summary>
    Dim sqlconn As New SqlConnection(Configuration.GetAccountSqlConnString())

    ''' <summary>
    ''' Builds the date from the month's day count, so a February in a leap year yields day 29 and
    ''' an April yields day 30.
    ''' </summary>
    Private Function GetLastDayOfMonth(ByVal CurrentDate As Date) As Date
        Dim LastDayDate As Date
        LastDayDate = New Date(CurrentDate.Year, CurrentDate.Month, Date.DaysInMonth(CurrentDate.Year, CurrentDate.Month))
        Return LastDayDate
    End Function

    Private Sub ZENRATOR039_EXCEL_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Turns the main menu entry back on when this form closes.
        MainMenu.mnuZENRATOR039_EXCEL.Enabled = True
    End Sub

    Private Sub ZENRATOR039_EXCEL_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            sqlconn.Open()

            Dim SELECTCMD As SqlCommand
            Dim SDR As SqlDataReader

            SELECTCMD = sqlconn.CreateCommand

            ' Style 103 renders the period bounds as dd/mm/yyyy text, the form the View handlers
            ' later pass to ThDate2DBDate. Only the first returned row is read.
            SELECTCMD.CommandText = " select CONVERT(VARCHAR(10),BDATE,103) BDATE, CONVERT(VARCHAR(10),EDATE,103) EDATE, month(bdate) [month], year(bdate) [year] from cs_acdate where process_type = '1' "
            SDR = SELECTCMD.ExecuteReader

            ' With no matching row every box stays empty, and the View buttons then skip the grid
            ' query.
            If SDR.Read Then
                TbxYEARMC.Text = SDR.Item("YEAR").ToString
                TbxMONTHMC.Text = SDR.Item("MONTH").ToString
                TbxBDATEMC.Text = SDR.Item("BDATE").ToString
                TbxEDATEMC.Text = SDR.Item("EDATE").ToString
                TbxYEARFG.Text = SDR.Item("YEAR").ToString
                TbxMONTHFG.Text = SDR.Item("MONTH").ToString
                TbxBDATEFG.Text = SDR.Item("BDATE").ToString
                TbxEDATEFG.Text = SDR.Item("EDATE").ToString
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub BtnViewMC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewMC.Click
        Dim SELECTCMD As SqlCommand

        Try

            sqlconn.Open()
            SELECTCMD = sqlconn.CreateCommand
            SELECTCMD.CommandType = CommandType.StoredProcedure
            SELECTCMD.CommandText = "[CS_MC_BALANCE_SELECT]"
            ' The procedure is given up to an hour (3600 seconds) before the command times out.
            SELECTCMD.CommandTimeout = 3600
            SELECTCMD.Parameters.AddWithValue("@BDATE", ThDate2DBDate(TbxBDATEMC.Text.Trim))
            SELECTCMD.Parameters.AddWithValue("@EDATE", ThDate2DBDate(TbxEDATEMC.Text.Trim))
            SELECTCMD.Parameters.AddWithValue("@USER_ID", Configuration.LoginUser)
            ' Returns no rows here. If it throws, the message is shown and the grid query below
            ' still runs against whatever CS_MC_BALANCE already holds.
            SELECTCMD.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Both month and year are needed to filter the rows. With either one blank, the grid keeps
        ' its previous contents.
        If TbxMONTHMC.Text.Trim <> "" And TbxYEARMC.Text.Trim <> "" Then
            Try
                Dim SDA As New SqlDataAdapter
                ' The connection is closed at this point; Fill opens it for the query and closes
                ' it again afterwards.
                SDA.SelectCommand = sqlconn.CreateCommand
                SDA.SelectCommand.CommandTimeout = 60000
                SDA.SelectCommand.CommandText = " SELECT [PARAM_NAME],[CR_WT],[EG_WT],[GI_WT],[HR_WT],[OT_WT] " & vbNewLine & _
                                                " FROM [CS_MC_BALANCE] " & vbNewLine & _
                                                " WHERE [MONTH] = @P_MONTH " & vbNewLine & _
                                                " AND [YEAR] = @P_YEAR "
                SDA.SelectCommand.Parameters.AddWithValue("@P_YEAR", TbxYEARMC.Text.Trim)
                SDA.SelectCommand.Parameters.AddWithValue("@P_MONTH", TbxMONTHMC.Text.Trim)

                ' Clearing first keeps a repeated View from merging new rows into the previous
                ' result.
                DataTable1.Clear()
                SDA.Fill(DataTable1)

                GridView1.ExpandAllGroups()
                GridView1.BestFitColumns()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If

    End Sub

    Private Sub BtnExportMC_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExportMC.Click
        If SaveFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            ' Writes what GridControl1 currently holds, so View must be run first for the file to
            ' contain the chosen month.
            GridControl1.ExportToXls(SaveFileDialog1.FileName)
            MsgBox("Export Completed.")
        End If
    End Sub

    ''' <summary>
    ''' Follows the same two steps as the MC tab, using CS_FG_BALANCE_SELECT, the FG boxes and
    ''' DataTable2.
    ''' </summary>
    Private Sub BtnViewFG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnViewFG.Click
        Dim SELECTCMD As SqlCommand

        Try

            sqlconn.Open()
            SELECTCMD = sqlconn.CreateCommand
            SELECTCMD.CommandType = CommandType.StoredProcedure
            SELECTCMD.CommandText = "[CS_FG_BALANCE_SELECT]"
            SELECTCMD.CommandTimeout = 3600
            SELECTCMD.Parameters.AddWithValue("@BDATE", ThDate2DBDate(TbxBDATEFG.Text.Trim))
            SELECTCMD.Parameters.AddWithValue("@EDATE", ThDate2DBDate(TbxEDATEFG.Text.Trim))
            SELECTCMD.Parameters.AddWithValue("@USER_ID", Configuration.LoginUser)
            SELECTCMD.ExecuteNonQuery()
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try

        ' Same guard as the MC tab: a blank month or year leaves DataTable2 untouched.
        If TbxMONTHFG.Text.Trim <> "" And TbxYEARFG.Text.Trim <> "" Then
            Try
                Dim SDA As New SqlDataAdapter
                SDA.SelectCommand = sqlconn.CreateCommand
                SDA.SelectCommand.CommandTimeout = 60000
                SDA.SelectCommand.CommandText = " SELECT [PARAM_NAME],[CR_WT],[EG_WT],[GI_WT],[HR_WT],[OT_WT] " & vbNewLine & _
                                                " FROM [CS_FG_BALANCE] " & vbNewLine & _
                                                " WHERE [MONTH] = @P_MONTH " & vbNewLine & _
                                                " AND [YEAR] = @P_YEAR "
                SDA.SelectCommand.Parameters.AddWithValue("@P_YEAR", TbxYEARFG.Text.Trim)
                SDA.SelectCommand.Parameters.AddWithValue("@P_MONTH", TbxMONTHFG.Text.Trim)

                ' Cleared before filling, as on the MC tab, so each View shows only the selected
                ' month.
                DataTable2.Clear()
                SDA.Fill(DataTable2)

                GridView2.ExpandAllGroups()
                GridView2.BestFitColumns()

            Catch ex As Exception
                MsgBox(ex.Message)
            End Try

        End If
    End Sub

    Private Sub BtnExportFG_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExportFG.Click
        If SaveFileDialog2.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            ' Exports the FG grid as shown, independent of the MC tab's export.
            GridControl2.ExportToXls(SaveFileDialog2.FileName)
            MsgBox("Export Completed.")
        End If
    End Sub
End Class
