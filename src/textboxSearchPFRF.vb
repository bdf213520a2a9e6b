' Implements a text box with a drop-down grid for picking values from one database column. One of
' the InitControl methods has to run first: it stores the connection and the column name, and
' builds every SQL string by filling in the template placeholders. Opening the popup runs a prefix
' search into SearchDT, which feeds GridControl1. Clicking or focusing a grid row copies that
' row's DBField value into the text box. PageUp and PageDown step to the next lower or higher
' value in the database, and KeyChange reports each committed value to the host.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors


Public Class textboxSearchPFRF

    ''' <summary>
    ''' Text, Font and BackColor pass through to the inner popupTextbox, so a host that sets these
    ''' on the control changes the editor itself.
    ''' </summary>
    Public Overrides Property Text() As String
        Get
            Return popupTextbox.Text
        End Get
        Set(ByVal value As String)
            popupTextbox.Text = value
        End Set
    End Property
    Public Overrides Property Font() As System.Drawing.Font
        Get
            Return popupTextbox.Font
        End Get
        Set(ByVal value As System.Drawing.Font)
            popupTextbox.Font = value
        End Set
    End Property

    Public Overrides Property BackColor() As System.Drawing.Color
        Get
            Return popupTextbox.BackColor
        End Get
        Set(ByVal value As System.Drawing.Color)
            popupTextbox.BackColor = value
        End Set
    End Property

    ''' <summary>
    ''' Raised with the trimmed text after PageUp or PageDown, a grid double-click, or Enter in the
    ''' grid.
    ''' </summary>
    Public Event KeyChange(ByVal key As String)
    'TEMPLATE
    Private Const ROW_IN_PAGE As String = "50"

    ''' <summary>
    ''' _@FILED and _@TABLE are filled once by InitControl, and _@KEY is filled on each query. LIKE
    ''' '_@KEY' + '%' is a prefix match, so the key "AB" matches "AB1" and "ABC" but not "XAB".
    ''' </summary>
    Private SearchQueryTemplate As String = "SELECT TOP 50 _@FILED FROM _@TABLE WHERE _@FILED LIKE '_@KEY' + '%' ORDER BY _@FILED"
    Private CountItemTemplate As String = "SELECT COUNT(*) ITEM_COUNT FROM _@TABLE WHERE _@FILED LIKE '_@KEY' + '%'"
    Private GetTopQryTemplate As String = "SELECT TOP 1 _@FILED FROM _@TABLE  ORDER BY _@FILED ASC"
    Private GetUpQryTemplate As String = "SELECT TOP 1 _@FILED FROM _@TABLE WHERE _@FILED > '_@KEY' ORDER BY _@FILED ASC"
    Private GetLastQryTemplate As String = "SELECT TOP 1 _@FILED FROM _@TABLE ORDER BY _@FILED DESC"
    Private GetDownQryTemplate As String = "SELECT TOP 1 _@FILED FROM _@TABLE WHERE _@FILED < '_@KEY' ORDER BY _@FILED DESC"
    Private IsExistQryTemplate As String = "SELECT _@FILED FROM _@TABLE WHERE _@FILED = '_@KEY'"

    'VARIABLE
    Private SearchQuery As String = ""
    Private CountItem As String = ""
    Private GetTopQry As String = ""
    Private GetUpQry As String = ""
    Private GetLastQry As String = ""
    Private GetDownQry As String = ""
    Private IsExistQry As String = ""

    ''' <summary>
    ''' DBField is the column that result rows and grid cells are read by, so it must be a column
    ''' name in every query's result set.
    ''' </summary>
    Private DBField As String = ""
    Private DBTable As String = ""

    ''' <summary>
    ''' SearchDT is reused on every search and stays bound to GridControl1. The Rows.Count checks in
    ''' the click handlers rely on it.
    ''' </summary>
    Private SearchDT As New DataTable
    Private SearchSqlconn As SqlConnection

    ''' <summary>
    ''' DataUpdating is True while the grid is being refilled, so that FocusedRowChanged ignores
    ''' focus moves caused by rebinding and does not overwrite the typed text.
    ''' </summary>
    Private DataUpdating As Boolean = False

    ''' <summary>
    ''' Opens the connection, fills SearchDT with up to the query's row limit of prefix matches, and
    ''' rebuilds the grid columns from it. It then runs the count query on the same open connection
    ''' so the label can show how many rows exist in total.
    ''' </summary>
    Private Sub Search()
        Try
            SearchSqlconn.Open()
            Dim MyAdapter As New SqlDataAdapter

            MyAdapter.SelectCommand = SearchSqlconn.CreateCommand
            ' The key is trimmed and each single quote is doubled before it goes into the SQL, so
            ' typing O'Brien produces the literal 'O''Brien'.
            MyAdapter.SelectCommand.CommandText = SearchQuery.Replace("_@KEY", popupTextbox.Text.Trim.Replace("'", "''"))
            ' Clearing before Fill stops the rows of the previous search from being kept.
            SearchDT.Clear()

            DataUpdating = True
            MyAdapter.Fill(SearchDT)
            GridControl1.DataSource = SearchDT
            GridView1.PopulateColumns(SearchDT)
            DataUpdating = False

            Dim CountResult As Integer = 0
            ' PageCount is the number of rows actually loaded. For the templates this is at most
            ' 50, while CountResult counts all matches.
            Dim PageCount As Integer = SearchDT.Rows.Count
            Dim MyCommand As SqlCommand
            MyCommand = SearchSqlconn.CreateCommand
            MyCommand.CommandText = CountItem.Replace("_@KEY", popupTextbox.Text.Trim.Replace("'", "''"))
            Dim MyReader As SqlDataReader = MyCommand.ExecuteReader
            If (MyReader.Read) Then
                CountResult = CInt(MyReader.Item("ITEM_COUNT"))
            End If
            ' For example, 50 rows loaded out of 120 matches shows "List Top 50 Items of 120 Items
            ' Found".
            LblCount.Text = "List Top " & PageCount & " Items of " & CountResult.ToString & " Items Found"

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            ' Reset again here because an exception thrown during Fill would skip the reset above.
            DataUpdating = False
            SearchSqlconn.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Returns the smallest DBField value in the table as a string, or "" when the table has no
    ''' rows or the query fails.
    ''' </summary>
    Private Function GetTop() As String
        Dim RetVal As String = ""
        Try
            SearchSqlconn.Open()
            Dim MyCommand As SqlCommand
            MyCommand = SearchSqlconn.CreateCommand
            MyCommand.CommandText = GetTopQry
            Dim MyReader As SqlDataReader = MyCommand.ExecuteReader
            If (MyReader.Read) Then
                RetVal = MyReader.Item(DBField).ToString
            End If

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            SearchSqlconn.Close()
        End Try
        Return RetVal
    End Function

    ''' <summary>
    ''' Returns the next value strictly greater than the current text. With the key "B100" and the
    ''' rows "A5", "B100" and "C2", the result is "C2".
    ''' </summary>
    Private Function GetUp() As String
        Dim RetVal As String = ""
        Try
            SearchSqlconn.Open()
            Dim MyCommand As SqlCommand
            MyCommand = SearchSqlconn.CreateCommand
            MyCommand.CommandText = GetUpQry.Replace("_@KEY", popupTextbox.Text.Trim.Replace("'", "''"))

            Dim MyReader As SqlDataReader = MyCommand.ExecuteReader
            If (MyReader.Read) Then
                RetVal = MyReader.Item(DBField).ToString
            End If

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            SearchSqlconn.Close()
        End Try

        ' No larger value was found, so it wraps around to the first value. From "C2" in that
        ' example it goes back to "A5". A failed query also ends up here.
        If RetVal = "" Then
            RetVal = GetTop()
        End If

        Return RetVal
    End Function

    ''' <summary>
    ''' Returns the largest DBField value, or "" when there are no rows. GetDown uses it for
    ''' wrapping.
    ''' </summary>
    Private Function GetLast() As String
        Dim RetVal As String = ""
        Try
            SearchSqlconn.Open()
            Dim MyCommand As SqlCommand
            MyCommand = SearchSqlconn.CreateCommand
            MyCommand.CommandText = GetLastQry
            Dim MyReader As SqlDataReader = MyCommand.ExecuteReader
            If (MyReader.Read) Then
                RetVal = MyReader.Item(DBField).ToString
            End If

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            SearchSqlconn.Close()
        End Try
        Return RetVal
    End Function

    ''' <summary>
    ''' Returns the next value strictly smaller than the current text, the mirror of GetUp.
    ''' </summary>
    Private Function GetDown() As String
        Dim RetVal As String = ""
        Try
            SearchSqlconn.Open()
            Dim MyCommand As SqlCommand
            MyCommand = SearchSqlconn.CreateCommand
            MyCommand.CommandText = GetDownQry.Replace("_@KEY", popupTextbox.Text.Trim.Replace("'", "''"))
            Dim MyReader As SqlDataReader = MyCommand.ExecuteReader
            If (MyReader.Read) Then
                RetVal = MyReader.Item(DBField).ToString
            End If

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            SearchSqlconn.Close()
        End Try
        ' No smaller value was found, so it wraps to the last value. From "A5" it goes to "C2".
        If RetVal = "" Then
            RetVal = GetLast()
        End If
        Return RetVal
    End Function

    ''' <summary>
    ''' True when at least one row's DBField equals the trimmed text exactly. A query error shows a
    ''' message and returns False.
    ''' </summary>
    Public Function IsDataExist() As Boolean
        Dim RetVal As Boolean = False
        Try
            SearchSqlconn.Open()
            Dim MyCommand As SqlCommand
            MyCommand = SearchSqlconn.CreateCommand
            MyCommand.CommandText = IsExistQry.Replace("_@KEY", popupTextbox.Text.Trim.Replace("'", "''"))
            Dim MyReader As SqlDataReader = MyCommand.ExecuteReader
            If (MyReader.Read) Then
                RetVal = True
            End If

        Catch ex As Exception
            MsgBox(ex.Message)

        Finally
            SearchSqlconn.Close()
        End Try
        Return RetVal
    End Function

    ''' <summary>
    ''' Sets the connection, column and table, then builds all seven queries from the templates. It
    ''' or one of the other InitControl methods must run before any search or navigation.
    ''' </summary>
    Public Sub InitControl(ByVal SqlConn As SqlClient.SqlConnection, ByVal DB_Field As String, ByVal DB_Table As String)
        SearchSqlconn = SqlConn
        DBField = DB_Field
        DBTable = DB_Table

        ' Each template gets _@FILED replaced before _@TABLE. For column CODE and table ITEMS, the
        ' search becomes "SELECT TOP 50 CODE FROM ITEMS WHERE CODE LIKE '_@KEY' + '%' ORDER BY
        ' CODE".
        SearchQuery = SearchQueryTemplate.Replace("_@FILED", DBField)
        SearchQuery = SearchQuery.Replace("_@TABLE", DBTable)

        CountItem = CountItemTemplate.Replace("_@FILED", DBField)
        CountItem = CountItem.Replace("_@TABLE", DBTable)

        GetTopQry = GetTopQryTemplate.Replace("_@FILED", DBField)
        GetTopQry = GetTopQry.Replace("_@TABLE", DBTable)

        GetUpQry = GetUpQryTemplate.Replace("_@FILED", DBField)
        GetUpQry = GetUpQry.Replace("_@TABLE", DBTable)

        GetLastQry = GetLastQryTemplate.Replace("_@FILED", DBField)
        GetLastQry = GetLastQry.Replace("_@TABLE", DBTable)

        GetDownQry = GetDownQryTemplate.Replace("_@FILED", DBField)
        GetDownQry = GetDownQry.Replace("_@TABLE", DBTable)

        IsExistQry = IsExistQryTemplate.Replace("_@FILED", DBField)
        IsExistQry = IsExistQry.Replace("_@TABLE", DBTable)

    End Sub

    ''' <summary>
    ''' DBField is set to PKey, so grid cells, reader columns, ordering and comparisons all use the
    ''' PKey column. DB_Field is used only in the _@SELECT_FILED replacements.
    ''' </summary>
    Public Sub InitControl(ByVal SqlConn As SqlClient.SqlConnection, ByVal PKey As String, ByVal DB_Field As String, ByVal DB_Table As String)
        SearchSqlconn = SqlConn
        DBField = PKey
        DBTable = DB_Table

        SearchQuery = SearchQueryTemplate.Replace("_@SELECT_FILED", DB_Field)
        SearchQuery = SearchQuery.Replace("_@FILED", PKey)
        SearchQuery = SearchQuery.Replace("_@TABLE", DBTable)

        CountItem = CountItemTemplate.Replace("_@SELECT_FILED", DB_Field)
        CountItem = CountItem.Replace("_@FILED", PKey)
        CountItem = CountItem.Replace("_@TABLE", DBTable)

        GetTopQry = GetTopQryTemplate.Replace("_@SELECT_FILED", DB_Field)
        GetTopQry = GetTopQry.Replace("_@FILED", PKey)
        GetTopQry = GetTopQry.Replace("_@TABLE", DBTable)

        GetUpQry = GetUpQryTemplate.Replace("_@SELECT_FILED", DB_Field)
        GetUpQry = GetUpQry.Replace("_@FILED", PKey)
        GetUpQry = GetUpQry.Replace("_@TABLE", DBTable)

        GetLastQry = GetLastQryTemplate.Replace("_@SELECT_FILED", DB_Field)
        GetLastQry = GetLastQry.Replace("_@FILED", PKey)
        GetLastQry = GetLastQry.Replace("_@TABLE", DBTable)

        GetDownQry = GetDownQryTemplate.Replace("_@SELECT_FILED", DB_Field)
        GetDownQry = GetDownQry.Replace("_@FILED", PKey)
        GetDownQry = GetDownQry.Replace("_@TABLE", DBTable)

        IsExistQry = IsExistQryTemplate.Replace("_@SELECT_FILED", DB_Field)
        IsExistQry = IsExistQry.Replace("_@FILED", PKey)
        IsExistQry = IsExistQry.Replace("_@TABLE", DBTable)

    End Sub

    ''' <summary>
    ''' Builds the queries from free SQL fragments. Qry_Where is joined with AND before the key
    ''' condition, so it must be a complete condition. DISTINCT drops duplicate rows produced by
    ''' joins, and the count uses COUNT(DISTINCT Qry_PKey) to match.
    ''' </summary>
    Public Sub InitControlCustomSimple(ByVal SqlConn As SqlClient.SqlConnection, ByVal DB_Field As String, ByVal Qry_PKey As String, ByVal Qry_Select As String, ByVal Qry_From As String, ByVal Qry_Where As String)
        SearchSqlconn = SqlConn
        DBField = DB_Field
        SearchQuery = "SELECT DISTINCT TOP 50 " & Qry_Select & " FROM " & Qry_From & " WHERE " & Qry_Where & " and " & Qry_PKey & " LIKE '_@KEY' + '%' ORDER BY " & Qry_PKey
        CountItem = "SELECT COUNT(DISTINCT " & Qry_PKey & ") ITEM_COUNT FROM " & Qry_From & " WHERE " & Qry_Where & " and " & Qry_PKey & " LIKE '_@KEY' + '%'"
        GetTopQry = "SELECT DISTINCT TOP 1 " & Qry_Select & " FROM " & Qry_From & " WHERE " & Qry_Where & " ORDER BY " & Qry_PKey & " ASC"
        GetLastQry = "SELECT DISTINCT TOP 1 " & Qry_Select & " FROM " & Qry_From & " WHERE " & Qry_Where & " ORDER BY " & Qry_PKey & " DESC"
        GetUpQry = "SELECT DISTINCT TOP 1 " & Qry_Select & " FROM " & Qry_From & " WHERE " & Qry_Where & " and " & Qry_PKey & " > '_@KEY' ORDER BY " & Qry_PKey & " ASC"
        GetDownQry = "SELECT DISTINCT TOP 1 " & Qry_Select & " FROM " & Qry_From & " WHERE " & Qry_Where & " and " & Qry_PKey & " < '_@KEY' ORDER BY " & Qry_PKey & " DESC"
        IsExistQry = "SELECT DISTINCT " & Qry_Select & " FROM " & Qry_From & " WHERE " & Qry_Where & " and " & Qry_PKey & " = '_@KEY'"
    End Sub

    ''' <summary>
    ''' Same as InitControl, except the search query adds DISTINCT so repeated column values appear
    ''' once in the grid. The count query still counts every matching row.
    ''' </summary>
    Public Sub InitControlDistinct(ByVal SqlConn As SqlClient.SqlConnection, ByVal DB_Field As String, ByVal DB_Table As String)
        SearchSqlconn = SqlConn
        DBField = DB_Field
        DBTable = DB_Table

        Dim DistinctQueryTemplate As Object = "SELECT DISTINCT TOP 50 _@FILED FROM _@TABLE WHERE _@FILED LIKE '_@KEY' + '%' ORDER BY _@FILED"
        SearchQuery = DistinctQueryTemplate.Replace("_@FILED", DBField)
        SearchQuery = SearchQuery.Replace("_@TABLE", DBTable)

        CountItem = CountItemTemplate.Replace("_@FILED", DBField)
        CountItem = CountItem.Replace("_@TABLE", DBTable)

        GetTopQry = GetTopQryTemplate.Replace("_@FILED", DBField)
        GetTopQry = GetTopQry.Replace("_@TABLE", DBTable)

        GetUpQry = GetUpQryTemplate.Replace("_@FILED", DBField)
        GetUpQry = GetUpQry.Replace("_@TABLE", DBTable)

        GetLastQry = GetLastQryTemplate.Replace("_@FILED", DBField)
        GetLastQry = GetLastQry.Replace("_@TABLE", DBTable)

        GetDownQry = GetDownQryTemplate.Replace("_@FILED", DBField)
        GetDownQry = GetDownQry.Replace("_@TABLE", DBTable)

        IsExistQry = IsExistQryTemplate.Replace("_@FILED", DBField)
        IsExistQry = IsExistQry.Replace("_@TABLE", DBTable)
    End Sub

    ''' <summary>
    ''' Takes every query ready-made. Each one must still hold _@KEY where the typed key goes and
    ''' return a column named DBField, with the count query returning ITEM_COUNT.
    ''' </summary>
    Public Sub InitControlCustom(ByVal SqlConn As SqlClient.SqlConnection, ByVal DB_Field As String, ByVal DB_Table As String, ByVal Search_Query As String, ByVal Count_Item As String, ByVal GetTop_Qry As String, ByVal GetUp_Qry As String, ByVal GetLast_Qry As String, ByVal GetDown_Qry As String, ByVal IsExist_Qry As String)
        SearchSqlconn = SqlConn
        DBField = DB_Field
        DBTable = DB_Table

        SearchQuery = Search_Query
        CountItem = Count_Item
        GetTopQry = GetTop_Qry
        GetUpQry = GetUp_Qry
        GetLastQry = GetLast_Qry
        GetDownQry = GetDown_Qry
        IsExistQry = IsExist_Qry
    End Sub

    ''' <summary>
    ''' When False, PageUp and PageDown do nothing, so the navigation queries are never run.
    ''' </summary>
    Dim UseKeyPageUpDown As Boolean = True

    ''' <summary>
    ''' Sets only the search and count queries and turns off key navigation, because GetUpQry and
    ''' GetDownQry are not built here.
    ''' </summary>
    Public Sub InitControlDisableKeyUp(ByVal SqlConn As SqlClient.SqlConnection, ByVal DB_Field As String, ByVal DB_Table As String, ByVal Search_Query As String, ByVal Count_Item As String)
        SearchSqlconn = SqlConn
        DBField = DB_Field
        DBTable = DB_Table

        SearchQuery = Search_Query
        CountItem = Count_Item

        UseKeyPageUpDown = False
    End Sub

    Private Sub PopUpTextBox_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles popupTextbox.KeyUp
        If UseKeyPageUpDown Then
            ' PageUp moves to the smaller neighbour through GetDown, and PageDown moves to the
            ' larger one through GetUp, each wrapping at the ends.
            If e.KeyData = System.Windows.Forms.Keys.PageUp Then
                popupTextbox.Text = GetDown()
                RaiseEvent KeyChange(popupTextbox.Text.Trim)
            ElseIf e.KeyData = System.Windows.Forms.Keys.PageDown Then
                popupTextbox.Text = GetUp()
                RaiseEvent KeyChange(popupTextbox.Text.Trim)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Every opening of the drop-down runs a fresh search using the current text as the prefix.
    ''' </summary>
    Private Sub PopUpTextBox_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles popupTextbox.Popup
        Search()
    End Sub

    ''' <summary>
    ''' Copies the focused row's DBField value into the text box only when the grid has focus and
    ''' there are rows. It does not raise KeyChange.
    ''' </summary>
    Private Sub GridView1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        If GridControl1.IsFocused Then
            If SearchDT.Rows.Count > 0 Then
                popupTextbox.Text = GridView1.GetFocusedRowCellValue(DBField).ToString
            End If
        End If
    End Sub

    ''' <summary>
    ''' Tracks keyboard or mouse movement through the grid so the text box always shows the focused
    ''' row's value. Focus changes caused by Search refilling the grid are skipped through
    ''' DataUpdating.
    ''' </summary>
    Private Sub GridView1_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs)
        If GridControl1.IsFocused And DataUpdating = False Then
            ' The invalid row handle means no row is focused.
            If e.FocusedRowHandle <> DevExpress.XtraGrid.GridControl.InvalidRowHandle Then
                Dim IsExist As Boolean = False
                If (GridView1.Columns.Contains(GridView1.Columns.ColumnByName(DBField))) Then
                    IsExist = True
                End If
                popupTextbox.Text = GridView1.GetFocusedRowCellValue(DBField).ToString 'tidak ada pengecekan adakah dbfield di gridview missing column
            End If
        End If
    End Sub

    ''' <summary>
    ''' A double-click commits the focused value: it copies the value, closes the popup and then
    ''' raises KeyChange.
    ''' </summary>
    Private Sub GridControl1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridControl1.DoubleClick
        If GridControl1.IsFocused Then
            If SearchDT.Rows.Count > 0 Then
                popupTextbox.Text = GridView1.GetFocusedRowCellValue(DBField).ToString
                popupTextbox.ClosePopup()
                RaiseEvent KeyChange(popupTextbox.Text.Trim)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enter commits whatever the text box already holds, which FocusedRowChanged has kept in step
    ''' with the focused row.
    ''' </summary>
    Private Sub GridControl1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles GridControl1.KeyDown
        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            popupTextbox.ClosePopup()
            RaiseEvent KeyChange(popupTextbox.Text.Trim)
        End If
    End Sub
End Class
