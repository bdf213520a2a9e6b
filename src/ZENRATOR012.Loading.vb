' Loads one month's cost figures onto the form, each row split into five material columns: CR, EG,
' GI, HR and OT. The Load handler first reads the period end date from CS_ACDATE into TbxEND_DATE,
' and every later query takes its year and month from that text. LoadGroup reads one MAT_TYPE/ITEM
' row of CS_RM_FG_WEIGHT_AMOUNT into five given editors; the handler calls it for types 2 to 9
' with item 1, then reads type 2's weight row (item 90) and amount row (item 91). If type 2 has no
' row, the stored procedure CSR47D_SELECT is run instead and fills only the first row of rate
' boxes. Every query opens and closes the shared sqlconn in its own Try/Finally, so the queries
' must run one after another on a closed connection.
Imports System.Data.SqlClient
Imports JALTETRA.SqlDB
Imports System.Math

Partial Public Class ZENRATOR012
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Method"


    Private Sub InitControl()
    End Sub

    Private Sub ClearControl()
    End Sub

    ''' <summary>
    ''' Returns True only when a matching row was read. When no row matches, the five editors keep
    ''' their current values and False is returned. On any exception the message is shown and False
    ''' is returned, so the caller cannot tell an error from a missing row.
    ''' </summary>
    Private Function LoadGroup(ByVal MatType As String, _
                               ByVal Item As String, _
                               ByVal CR As DevExpress.XtraEditors.TextEdit, _
                               ByVal EG As DevExpress.XtraEditors.TextEdit, _
                               ByVal GI As DevExpress.XtraEditors.TextEdit, _
                               ByVal HR As DevExpress.XtraEditors.TextEdit, _
                               ByVal OT As DevExpress.XtraEditors.TextEdit) As Boolean
        LoadGroup = False
        Try
            ' Open throws if the connection is already open, which lands in the Catch; the Finally
            ' then closes the connection even if a caller had opened it.
            sqlconn.Open()
            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
            Dim rd As SqlDataReader
            ' ISNULL turns a NULL column into 0, so a matching row always writes a number into
            ' each editor.
            sqlcomm.CommandText = " SELECT ISNULL(CR_OPRC,0) CR_OPRC," & _
                                  "ISNULL(EG_OPRC,0) EG_OPRC," & _
                                  "ISNULL(GI_OPRC,0) GI_OPRC," & _
                                  "ISNULL(HR_OPRC,0) HR_OPRC," & _
                                  "ISNULL(OT_OPRC,0) OT_OPRC " & _
                                  " FROM CS_RM_FG_WEIGHT_AMOUNT " & _
                                  " WHERE [YEAR] = YEAR(@BDATE) " & _
                                  " AND [MONTH] = MONTH(@BDATE) " & _
                                  " AND MAT_TYPE = @MAT_TYPE " & _
                                  " AND ITEM = @ITEM "
            ' TbxEND_DATE holds the dd/mm/yyyy text set in the Load handler. It is converted
            ' through ThDate2DBDate, and YEAR and MONTH in the WHERE clause select the row for
            ' that month.
            sqlcomm.Parameters.AddWithValue("@BDATE", DateFunction.ThDate2DBDate(TbxEND_DATE.Text.Trim))
            sqlcomm.Parameters.AddWithValue("@MAT_TYPE", MatType)
            sqlcomm.Parameters.AddWithValue("@ITEM", Item)

            rd = sqlcomm.ExecuteReader
            ' Only the first row is read; if several rows match, the rest are ignored.
            If rd.Read Then
                CR.EditValue = rd.Item("CR_OPRC")
                EG.EditValue = rd.Item("EG_OPRC")
                GI.EditValue = rd.Item("GI_OPRC")
                HR.EditValue = rd.Item("HR_OPRC")
                OT.EditValue = rd.Item("OT_OPRC")
                LoadGroup = True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
            LoadGroup = False
        Finally
            sqlconn.Close()
        End Try
        Return LoadGroup
    End Function

#End Region

    ''' <summary>
    ''' Skinning is turned off in the designer and on at run time.
    ''' </summary>
    Protected Overloads Overrides Function GetAllowSkin() As Boolean
        If Me.DesignMode Then
            Return False
        Else
            Return True
        End If
    End Function

    Private Sub ZENRATOR012_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        MainMenu.mnuZENRATOR012.Enabled = True
    End Sub

    Private Sub ZENRATOR012_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            sqlconn.Open()
            Dim sqlcomm As SqlCommand
            sqlcomm = sqlconn.CreateCommand
            Dim rd As SqlDataReader
            ' CONVERT style 103 formats EDATE as dd/mm/yyyy, and the Substring calls in the Else
            ' branch depend on that layout. If the table has no rows, TbxEND_DATE keeps its
            ' previous text.
            sqlcomm.CommandText = "SELECT CONVERT(VARCHAR(10),EDATE,103) EDATE FROM CS_ACDATE"
            rd = sqlcomm.ExecuteReader
            If rd.Read Then
                TbxEND_DATE.Text = rd.Item("EDATE").ToString
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
            ' A failure here skips all the group, weight and amount loading below.
            Exit Sub
        Finally
            sqlconn.Close()
        End Try

        ' The result of this first call chooses the path. If a type 2, item 1 row exists, the
        ' stored values are loaded. Otherwise rates come from CSR47D_SELECT.
        If LoadGroup("2", "1", _
                     TbxCR_OPRC, _
                     TbxEG_OPRC, _
                     TbxGI_OPRC, _
                     TbxHR_OPRC, _
                     TbxOT_OPRC) Then
            ' The return values of these calls are ignored, so a type with no row simply leaves
            ' its boxes as they were.
            LoadGroup("3", "1", _
                      TbxSGCR, _
                      TbxSGEG, _
                      TbxSGGI, _
                      TbxSGHR, _
                      TbxSGOT)
            LoadGroup("4", "1", _
                      TbxTECR, _
                      TbxTEEG, _
                      TbxTEGI, _
                      TbxTEHR, _
                      TbxTEOT)
            LoadGroup("5", "1", _
                      TbxSpCR, _
                      TbxSpEG, _
                      TbxSpGI, _
                      TbxSpHR, _
                      TbxSpOT)
            LoadGroup("6", "1", _
                      TbxCPCR, _
                      TbxCPEG, _
                      TbxCPGI, _
                      TbxCPHR, _
                      TbxCPOT)
            LoadGroup("7", "1", _
                      TbxCFCR, _
                      TbxCFEG, _
                      TbxCFGI, _
                      TbxCFHR, _
                      TbxCFOT)
            LoadGroup("8", "1", _
                      TbxScrapCR, _
                      TbxScrapEG, _
                      TbxScrapGI, _
                      TbxScrapHR, _
                      TbxScrapOT)
            LoadGroup("9", "1", _
                      TbxC1CR, _
                      TbxC1EG, _
                      TbxC1GI, _
                      TbxC1HR, _
                      TbxC1OT)

            'CR weigth
            Try
                sqlconn.Open()
                Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
                Dim rd As SqlDataReader
                ' Item 90 of type 2 holds the weights, read in the same way as LoadGroup but into
                ' the _WT boxes.
                sqlcomm.CommandText = " SELECT ISNULL(CR_WT,0) CR_WT," & _
                                      "ISNULL(EG_WT,0) EG_WT," & _
                                      "ISNULL(GI_WT,0) GI_WT," & _
                                      "ISNULL(HR_WT,0) HR_WT," & _
                                      "ISNULL(OT_WT,0) OT_WT " & _
                                      " FROM CS_RM_FG_WEIGHT_AMOUNT " & _
                                      " WHERE [YEAR] = YEAR(@BDATE) " & _
                                      " AND [MONTH] = MONTH(@BDATE) " & _
                                      " AND MAT_TYPE = '2' " & _
                                      " AND ITEM = '90' "
                sqlcomm.Parameters.AddWithValue("@BDATE", DateFunction.ThDate2DBDate(TbxEND_DATE.Text.Trim))

                rd = sqlcomm.ExecuteReader
                If rd.Read Then
                    TbxCR_WT.EditValue = rd.Item("CR_WT")
                    TbxEG_WT.EditValue = rd.Item("EG_WT")
                    TbxGI_WT.EditValue = rd.Item("GI_WT")
                    TbxHR_WT.EditValue = rd.Item("HR_WT")
                    TbxOT_WT.EditValue = rd.Item("OT_WT")
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
                ' Exit Sub here also skips the amount query that follows.
                Exit Sub
            Finally
                sqlconn.Close()
            End Try

            'CR Amount
            Try
                sqlconn.Open()
                Dim sqlcomm As SqlCommand = sqlconn.CreateCommand
                Dim rd As SqlDataReader
                ' Item 91 of type 2 holds the amounts for the _AMT boxes.
                sqlcomm.CommandText = " SELECT ISNULL(CR_AMT,0) CR_AMT," & _
                                      "ISNULL(EG_AMT,0) EG_AMT," & _
                                      "ISNULL(GI_AMT,0) GI_AMT," & _
                                      "ISNULL(HR_AMT,0) HR_AMT," & _
                                      "ISNULL(OT_AMT,0) OT_AMT " & _
                                      " FROM CS_RM_FG_WEIGHT_AMOUNT " & _
                                      " WHERE [YEAR] = YEAR(@BDATE) " & _
                                      " AND [MONTH] = MONTH(@BDATE) " & _
                                      " AND MAT_TYPE = '2' " & _
                                      " AND ITEM = '91' "
                sqlcomm.Parameters.AddWithValue("@BDATE", DateFunction.ThDate2DBDate(TbxEND_DATE.Text.Trim))

                rd = sqlcomm.ExecuteReader
                If rd.Read Then
                    TbxCR_AMT.EditValue = rd.Item("CR_AMT")
                    TbxEG_AMT.EditValue = rd.Item("EG_AMT")
                    TbxGI_AMT.EditValue = rd.Item("GI_AMT")
                    TbxHR_AMT.EditValue = rd.Item("HR_AMT")
                    TbxOT_AMT.EditValue = rd.Item("OT_AMT")
                End If

            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            Finally
                sqlconn.Close()
            End Try

        Else

            Dim sqlComm As SqlCommand
            Dim rd As SqlDataReader
            Dim YearTxt As String
            Dim MonthTxt As String

            Try
                ' With dd/mm/yyyy text, the year is at characters 6 to 9 and the month at 3 to 4.
                ' If the text is shorter than ten characters, for example when CS_ACDATE had no
                ' row and the box was empty, Substring throws and the Catch shows the message.
                YearTxt = TbxEND_DATE.Text.Substring(6, 4)
                MonthTxt = TbxEND_DATE.Text.Substring(3, 2)
                sqlconn.Open()
                sqlComm = sqlconn.CreateCommand
                ' The year and month are passed as strings, not as a date.
                sqlComm.CommandType = CommandType.StoredProcedure
                sqlComm.CommandText = "[CSR47D_SELECT]"
                sqlComm.Parameters.AddWithValue("@YEAR", YearTxt)
                sqlComm.Parameters.AddWithValue("@MONTH", MonthTxt)
                rd = sqlComm.ExecuteReader
                ' Each row is matched on its MAT_TYPE code, and a code other than the five listed
                ' is ignored. If a code appears twice, the later row overwrites the earlier. Only
                ' the first row of rate boxes is filled on this path; the other groups, the
                ' weights and the amounts stay unchanged.
                While rd.Read
                    If rd.Item("MAT_TYPE").ToString = "CR" Then
                        TbxCR_OPRC.EditValue = rd.Item("AVG_RATE")
                    ElseIf rd.Item("MAT_TYPE").ToString = "EG" Then
                        TbxEG_OPRC.EditValue = rd.Item("AVG_RATE")
                    ElseIf rd.Item("MAT_TYPE").ToString = "GI" Then
                        TbxGI_OPRC.EditValue = rd.Item("AVG_RATE")
                    ElseIf rd.Item("MAT_TYPE").ToString = "HR" Then
                        TbxHR_OPRC.EditValue = rd.Item("AVG_RATE")
                    ElseIf rd.Item("MAT_TYPE").ToString = "OTHER" Then
                        TbxOT_OPRC.EditValue = rd.Item("AVG_RATE")
                    End If
                End While

            Catch ex As Exception
                MsgBox(ex.Message)
                Exit Sub
            Finally
                sqlconn.Close()
            End Try
        End If
    End Sub
End Class
