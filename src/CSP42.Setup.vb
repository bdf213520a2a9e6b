Imports System.Data
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Partial Public Class CSP42
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Adds up one column over every row that is not marked Deleted, since reading a deleted row's
    ''' current values throws. Val parses each value's leading number, so text that is not numeric
    ''' counts as 0. For example, "10", "2.5" and a deleted "7" give 12.5.
    ''' </summary>
    Private Function GetSummaryColumn(ByVal Dt As DataTable, ByVal ColumnName As String) As Decimal
        Dim _Result As Decimal = 0D
        For Each row As DataRow In Dt.Rows
            If row.RowState <> DataRowState.Deleted Then _Result += Val(row(ColumnName).ToString)
        Next
        Return _Result
    End Function
    ''' <summary>
    ''' Fills the form's lookup editors and combo. Each block has its own Try, so a failure in one
    ''' only shows a message and the others still load.
    ''' </summary>
    Private Sub InitControl()
        TbxINVOICE_NO.InitControl(sqlconn, "INVOICE_NO", "CS_PURCHASE_RM_DETAIL")
        TbxINVOICE_NO.BackColor = Color.MintCream

        Try
            Dim LETable As New DataTable
            LETable.Columns.Add("TYPE")
            LETable.Columns.Add("DESC")
            ' The editor's value is the code string "0" or "1", while the user sees the
            ' description.
            LETable.Rows.Add(New String() {"0", "Local"})
            LETable.Rows.Add(New String() {"1", "Import"})

            LueIMPORT_LOCAL.Properties.DataSource = LETable
            LueIMPORT_LOCAL.Properties.DisplayMember = "DESC"
            LueIMPORT_LOCAL.Properties.ValueMember = "TYPE"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            Dim da As New SqlDataAdapter
            da.SelectCommand = sqlconn.CreateCommand
            ' Loads the payable accounts numbered 213000 to 213999 with ACC_TYPE '0'. Fill opens
            ' and closes the closed connection by itself, and the account number is both shown and
            ' stored.
            da.SelectCommand.CommandText = "SELECT distinct ACC_NO, ACC_NAME_ENG from GL_CHART WHERE ACC_NO >= '213000' and ACC_NO <= '213999' and ACC_TYPE = '0'"
            Dim LTBL As New DataTable
            da.Fill(LTBL)
            LueACC_PAYABLE_NO.Properties.DataSource = LTBL
            LueACC_PAYABLE_NO.Properties.DisplayMember = "ACC_NO"
            LueACC_PAYABLE_NO.Properties.ValueMember = "ACC_NO"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        Try
            Dim LETable As New DataTable
            LETable.Columns.Add("COUNTRY_CODE")
            LETable.Columns.Add("COUNTRY_NAME")
            ' The codes run 0 to 9 and then A to F, so each country is kept as a single character.
            LETable.Rows.Add(New String() {"0", "Local"})
            LETable.Rows.Add(New String() {"1", "Japan"})
            LETable.Rows.Add(New String() {"2", "Singapore"})
            LETable.Rows.Add(New String() {"3", "Malasia"})
            LETable.Rows.Add(New String() {"4", "Korea"})
            LETable.Rows.Add(New String() {"5", "Taiwan"})
            LETable.Rows.Add(New String() {"6", "China"})
            LETable.Rows.Add(New String() {"7", "Germany"})
            LETable.Rows.Add(New String() {"8", "Indonesia"})
            LETable.Rows.Add(New String() {"9", "Philippine"})
            LETable.Rows.Add(New String() {"A", "Brivavio(FZ)"})
            LETable.Rows.Add(New String() {"B", "Sriracha"})
            LETable.Rows.Add(New String() {"C", "Wellgrow"})
            LETable.Rows.Add(New String() {"D", "Hongkong"})
            LETable.Rows.Add(New String() {"E", "Vietnam"})
            LETable.Rows.Add(New String() {"F", "Czech"})

            LueLOCAL_COUNTRY.Properties.DataSource = LETable
            LueLOCAL_COUNTRY.Properties.DisplayMember = "COUNTRY_NAME"
            LueLOCAL_COUNTRY.Properties.ValueMember = "COUNTRY_CODE"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

        'Material Code
        Try
            ' The connection is opened here because a SqlDataReader needs an open connection,
            ' unlike Fill above.
            sqlconn.Open()
            Dim sSQLCmd As SqlCommand = sqlconn.CreateCommand
            sSQLCmd.CommandText = "SELECT DISTINCT MAT_ABV FROM CS_MATERIAL ORDER BY MAT_ABV"
            Dim srRead As SqlDataReader = sSQLCmd.ExecuteReader
            Do While srRead.Read = True
                CboMAT_ABV.Properties.Items.Add(srRead.Item("MAT_ABV").ToString)
            Loop

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closes the connection even after an error, which also ends the reader.
            sqlconn.Close()
        End Try
    End Sub


End Class
