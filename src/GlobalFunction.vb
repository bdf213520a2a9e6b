' Provides helpers for command parameter values, branch codes chosen by the configured account
' database name, item numbering in DataTables, and delimited text export. FindMaxItem and
' RearrangeItem both skip rows marked Deleted. The first finds the highest existing item number,
' and the second renumbers the remaining rows from 1 in table order.
Imports System.IO
Imports System.Text

Module GlobalFunction

  ''' <summary>
  ''' Blank or whitespace-only text becomes DBNull, and any other text is returned trimmed.
  ''' </summary>
  Public Function ParamText(ByVal t As String)
    If t.Trim = "" Then
      Return DBNull.Value
    Else
      Return t.Trim
    End If
  End Function

  ''' <summary>
  ''' Only Nothing becomes DBNull. Empty strings and zero pass through unchanged.
  ''' </summary>
  Public Function ParamValue(ByVal o)
    If o Is Nothing Then
      Return DBNull.Value
    Else
      Return o
    End If
  End Function

  ''' <summary>
  ''' Unlisted database names fall back to "0", the same as ALVINOR_SRI.
  ''' </summary>
  Function GetBranchCode() As String
    Dim Result = "0"
    Select Case CFAccountDatabase.ToString
      Case "ALVINOR_WELLGROW"
        Result = "2"
      Case "ALVINOR_BLANKING"
        Result = "3"
      Case "ALVINOR_BRIVAVIO"
        Result = "4"
      Case "ALVINOR_BOI"
        Result = "5"
      Case "ALVINOR_AME"
        Result = "8"
      Case "ALVINOR_SRI"
        Result = "0"
    End Select
    Return Result
  End Function

  ''' <summary>
  ''' Differs from GetBranchCode: WELLGROW gives "1", BLANKING gives "2", and BOI has no case, so it
  ''' gets "0".
  ''' </summary>
  Function GetBranchCodeCSR074E() As String
    Dim Result = "0"
    Select Case CFAccountDatabase.ToString
      Case "ALVINOR_WELLGROW"
        Result = "1"
      Case "ALVINOR_BLANKING"
        Result = "2"
      Case "ALVINOR_BRIVAVIO"
        Result = "4"
      Case "ALVINOR_AME"
        Result = "8"
      Case "ALVINOR_SRI"
        Result = "0"
    End Select
    Return Result
  End Function

  ''' <summary>
  ''' AME, SRI and unlisted names all return "".
  ''' </summary>
  Function GetIndividualBranchCode() As String
    Dim Result = ""
    Select Case CFAccountDatabase.ToString
      Case "ALVINOR_WELLGROW"
        Result = "WG"
      Case "ALVINOR_BLANKING"
        Result = "BLK1"
      Case "ALVINOR_BRIVAVIO"
        Result = "BRIVAVIO"
      Case "ALVINOR_BOI"
        Result = "BLK2"
    End Select
    Return Result
  End Function

  Public Function FindMaxItem(ByVal DT As DataTable, ByVal ItemColName As String) As Integer
    Dim Result As Integer = 0
    Dim DR As DataRow
    For Each DR In DT.Rows
      If DR.RowState <> DataRowState.Deleted Then
        ' Val turns non-numeric text into 0. Items 1, 3, 2 give 3, and an empty table gives 0.
        If Result < Val(DR.Item(ItemColName)) Then Result = Val(DR.Item(ItemColName))
      End If
    Next
    Return Result
  End Function

  Public Sub RearrangeItem(ByVal DT As DataTable, ByVal ItemColName As String)
    Dim I As Integer = 1
    For J As Integer = 0 To DT.Rows.Count - 1
      ' Deleted rows take no number, so items 1, deleted, 4 become 1, unchanged, 2.
      If DT.Rows(J).RowState <> DataRowState.Deleted Then
        DT.Rows(J).Item(ItemColName) = I
        I = I + 1
      End If
    Next
  End Sub

  Sub DataTable2CSV(ByVal table As DataTable, ByVal filename As String, ByVal sepChar As String)
    Dim writer As StreamWriter = Nothing
    Try
      ' An existing file is overwritten.
      writer = New StreamWriter(filename)
      ' first write a line with the columns name
      Dim sep As String = ""
      Dim builder As New StringBuilder
      For Each col As DataColumn In table.Columns
        builder.Append(sep).Append(col.ColumnName)
        sep = sepChar
      Next
      writer.WriteLine(builder.ToString())
      ' then write all the rows
      For Each row As DataRow In table.Rows
        sep = ""
        builder = New StringBuilder

        For Each col As DataColumn In table.Columns
          ' Every value is quoted with inner quotes doubled, so a"b is written as "a""b". DBNull &
          ' "" yields an empty field. Header names are not quoted.
          builder.Append(sep).Append("""" & CStr(row(col.ColumnName) & "").Replace("""", """""") & """")
          sep = sepChar
        Next
        writer.WriteLine(builder.ToString())
      Next
    Finally
      ' The writer closes even when writing fails. There is no Catch, so the exception reaches the
      ' caller.
      If Not writer Is Nothing Then writer.Close()
    End Try
  End Sub

End Module
