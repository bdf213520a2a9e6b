''' <summary>
''' Converts dates between the day/month/year slash form and the year-month-day dash form, gives
''' today's date in the slash form, and checks account periods. One period check queries a lock
''' table and the other calls a stored procedure. Both open a connection from
''' GetAccountSqlConnString, read only the first row and close the connection in Finally. Errors in
''' the converters and lock checks are shown in a message box, and the default result is returned.
''' Slash dates are passed through ThDate2DBDate before they reach the stored procedure or
''' Date.Parse.
''' </summary>
Module DateFunction

  Function ThDate2DBDate(ByVal ThDate As String) As String
    If ThDate = "" Then Return ""
    Dim Result As String = ""
    Try
      Dim parts() As String = ThDate.Split("/")
      ' The order is reversed and padded, so D/M/YYYY with one-digit day and month becomes
      ' YYYY-0M-0D. Input with fewer than three parts raises an index error, which is shown, and
      ' "" is returned.
      Result = parts(2).PadLeft(4, "0") & "-" & parts(1).PadLeft(2, "0") & "-" & parts(0).PadLeft(2, "0")
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try
    Return Result
  End Function

  Function DBDate2ThDate(ByVal DBDate As String) As String
    If DBDate = "" Then Return ""
    Dim Result As String = ""
    Try
      Dim parts() As String = DBDate.Split("-")
      ' The parts are only reversed, not padded, so single digits stay single.
      Result = parts(2) & "/" & parts(1) & "/" & parts(0)
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try
    Return Result
  End Function

  Function THDateNow() As String
    Dim Result As String
    ' Day and month are zero-padded to two digits, and the year is written as it is.
    Result = Date.Now.Day.ToString("00") & "/" & Date.Now.Month.ToString("00") & "/" & Date.Now.Year.ToString()
    Return Result
  End Function

  Function IsYearMonthLocked(ByVal Year As String, ByVal Month As String) As Boolean
    Dim Result As Boolean = False
    Dim Conn As New SqlClient.SqlConnection(GetAccountSqlConnString)
    Try
      Conn.Open()
      Dim CMD As SqlClient.SqlCommand = Conn.CreateCommand
      CMD.CommandText = "select LOCK_FLAG from CS_YEARMONTH_LOCK where LOCK_YEAR = @LOCK_YEAR and LOCK_MONTH = @LOCK_MONTH"
      CMD.Parameters.AddWithValue("@LOCK_YEAR", Year)
      CMD.Parameters.AddWithValue("@LOCK_MONTH", Month)
      Dim DBR As SqlClient.SqlDataReader = CMD.ExecuteReader()
      If DBR.Read Then
        ' Only "*" counts as locked. No matching row, or any other flag, gives False.
        If DBR.Item("LOCK_FLAG").ToString = "*" Then
          Result = True
        End If
      End If
    Catch ex As Exception
      MsgBox(ex.Message)
    Finally
      Conn.Close()
    End Try
    Return Result
  End Function

  Function IS_YEARMONTH_LOCKED(ByVal THdate As String) As Boolean
    Dim Result As Boolean = False
    Dim Conn As New SqlClient.SqlConnection(GetAccountSqlConnString)
    Try
      Conn.Open()
      Dim CMD As SqlClient.SqlCommand = Conn.CreateCommand
      CMD.CommandType = CommandType.StoredProcedure
      CMD.CommandText = "[IS_YEARMONTH_LOCKED_ACCOUNT]"
      ' A malformed slash date becomes "" after its message, so "" is sent as the parameter.
      CMD.Parameters.AddWithValue("@p_process_date", ThDate2DBDate(THdate))
      Dim DBR As SqlClient.SqlDataReader = CMD.ExecuteReader()
      If DBR.Read Then
        ' Only "Y" in the LOCKED column of the first returned row means locked.
        If DBR.Item("LOCKED").ToString = "Y" Then
          Result = True
        End If
      End If
    Catch ex As Exception
      MsgBox(ex.Message)
    Finally
      Conn.Close()
    End Try
    Return Result
  End Function

  Function IsDateIn2Month(ByVal THdate As String) As Boolean
    Dim Result As Boolean
    Try
      ' The dash form is parsed under en-US. Malformed input shows the converter's message first,
      ' and the resulting parse failure lands in Catch as False.
      Dim D1 As Date = Date.Parse(ThDate2DBDate(THdate), New System.Globalization.CultureInfo("en-US"))
      ' Both bounds are taken at midnight of today's date and are inclusive. On 15 May, 15 March and 15
      ' July pass.
      Dim D2 As Date = Date.Today.AddMonths(-2)
      Dim D3 As Date = Date.Today.AddMonths(2)
      If D1 < D2 Or D1 > D3 Then
        Result = False
      Else
        Result = True
      End If
    Catch
      Result = False
    End Try
    Return Result
  End Function

End Module
