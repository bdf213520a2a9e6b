' Loads, resets and checks debit/credit note data for the form. InitControl fills the lookups and
' masks, ClearControl resets the fields to a blank note, TryLoadDC reads one note header and then
' its item rows, and ValidateSave checks the header and items before a save. Each database block
' opens and closes the shared sqlconn, so the connection must be closed whenever these methods
' start. The VAT and total fields come from the CAMT summary of GridView1 over DataTable1, and the
' note date is checked with IS_YEARMONTH_LOCKED both when loading and when saving.
Partial Public Class DCN01B
  Inherits DevExpress.XtraEditors.XtraForm

#Region " WINDOWS FORM DESIGNER GENERATED CODE "
#End Region

  ''' <summary>
  ''' The number mask is built first because the SYMBOL it reads also filters the note-number popup
  ''' below; if that query fails or returns no row, SYMBOL stays empty, no mask is set and the
  ''' filter becomes DC_NO LIKE '%', which matches every number.
  ''' </summary>
  Private Sub InitControl()
    '----- mask debit/credit note -----
    Dim SYMBOL As String = ""
    Try
      sqlconn.Open()
      Dim sqlcmd As SqlClient.SqlCommand = sqlconn.CreateCommand
      sqlcmd.CommandText = "SELECT dbo.UTIL_GETSEQ_SYMBOL1('DRCR_CHR') SYMBOL"
      Dim MyReader As SqlClient.SqlDataReader = sqlcmd.ExecuteReader
      If MyReader.Read Then
        SYMBOL = MyReader("SYMBOL").ToString
        With TbxDC_NO.popupTextbox.Properties.Mask
          .MaskType = DevExpress.XtraEditors.Mask.MaskType.RegEx
          .AutoComplete = DevExpress.XtraEditors.Mask.AutoCompleteType.None
          ' The mask needs the returned symbol followed by exactly seven digits, so a symbol X
          ' gives the pattern X\d{7}.
          .EditMask = MyReader("SYMBOL").ToString & "\d{7}"  '@'->Text , ?'->Text ,\d'->Number
          .ShowPlaceHolders = False
        End With
      End If
    Catch ex As Exception
      MsgBox(ex.Message)
    Finally
      ' Closing in Finally lets the later blocks call Open on the same shared connection, which
      ' would throw if it were still open.
      sqlconn.Close()
    End Try

    '----- init dc no -----
    TbxDC_NO.InitControlCustomSimple(sqlconn, "DC_NO", "DC_NO", "DC_NO", "CS_DN_CN", "DC_NO LIKE '" & SYMBOL & "%'")
    TbxDC_NO.popupTextbox.BackColor = Color.Azure
    '----- init dc date -----
    TbxDC_DATE.Text = THDateNow()
    '----- init vat rate -----
    Try
      sqlconn.Open()
      Dim sqlcmd As SqlClient.SqlCommand = sqlconn.CreateCommand
      ' Only the first row is used and there is no ORDER BY, so the rate is whichever row the
      ' server returns first; an empty table leaves the field unchanged.
      sqlcmd.CommandText = "SELECT TOP 1 VAT_RATE FROM CS_VAT_RATE"
      Dim MyReader As SqlClient.SqlDataReader = sqlcmd.ExecuteReader
      If MyReader.Read Then
        TbxVAT_RATE.Text = MyReader("VAT_RATE").ToString
      End If
    Catch ex As Exception
      MsgBox(ex.Message)
    Finally
      sqlconn.Close()
    End Try
    '----- customer -----
    Try
      ' Fill opens and closes the closed connection by itself, so there is no explicit Open here;
      ' customers with CANCEL_FLAG set are left out.
      Dim sqladt As New SqlClient.SqlDataAdapter
      sqladt.SelectCommand = sqlconn.CreateCommand
      sqladt.SelectCommand.CommandText = _
         "SELECT CUST_CODE, CUST_NAME, OFFICE" & _
         ", ADDRESS1, ADDRESS2 " & _
         "FROM CS_CUSTOMER " & _
         "WHERE CANCEL_FLAG IS NULL " & _
         "ORDER BY CUST_CODE"
      Dim DataTable As New DataTable
      sqladt.Fill(DataTable)
      ' Both display and value are CUST_CODE, and the extra columns serve GetColumnValue lookups
      ' such as CUST_NAME in TryLoadDC.
      LueCUST_CODE.Properties.DataSource = DataTable
      LueCUST_CODE.Properties.DisplayMember = "CUST_CODE"
      LueCUST_CODE.Properties.ValueMember = "CUST_CODE"
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try

    '----- ราคาต่อหน่วย -----
    Try
      ' These are the fixed price-unit choices for the grid: stored value 1 shows PCS and 2 shows
      ' KGS.
      Dim DataTable As New DataTable
      With DataTable
        .Columns.Add("TYPE")
        .Columns.Add("DESC")
        .Rows.Add(New String() {"1", "PCS"})
        .Rows.Add(New String() {"2", "KGS"})
      End With
      ResPRC.DataSource = DataTable
      ResPRC.DisplayMember = "DESC"
      ResPRC.ValueMember = "TYPE"
    Catch ex As Exception
      MsgBox(ex.Message)
    End Try

    '----- report -----
    ReportViewerMini1.CrystalReportViewer1.DisplayToolbar = False
  End Sub

  Private Sub ClearControl()
    TbxDC_DATE.Text = THDateNow()
    ' The day part accepts 01–09, 11–19 and 21–29 from [012][1-9], 10, 20 and 30 from [123]0, and
    ' 31, so 01 to 31 in all; the month is 01 to 12 and the year has four digits.
    TbxDC_DATE.Properties.Mask.EditMask = "([012][1-9]|[123]0|31)/(0[1-9]|1[012])/[0-9]{4}"
    TbxVAT_NO.Text = ""
    LueCUST_CODE.EditValue = Nothing
    TbxCUST_NAME.Text = ""
    TbxOFFICE.Text = ""
    TbxADDRESS1.Text = ""
    TbxADDRESS2.Text = ""
    TbxDESCRPT1.Text = ""
    TbxDESCRPT2.Text = ""
    TbxREM1.Text = ""
    TbxREM2.Text = ""
    ChkCONSIGN_FLAG.Checked = False
    ' Clearing DataSet1 empties the item grid before the totals are set to zero.
    DataSet1.Clear()
    TbxVAT_AMT.EditValue = 0
    TbxTOTAL_AMT.EditValue = 0
    TbxUserID.Text = ""
    TbxUpdateTime.Text = ""

    ' Saving is enabled again because TryLoadDC may have turned it off for a locked or billed
    ' note.
    BtnSave.Enabled = True

    ReportViewerMini1.Refresh()
  End Sub

  Private Function TryLoadDC(ByVal DCNo As String) As Boolean
    ' The result stays False unless the header row is found and not cancelled, and the item rows
    ' load only when it is True.
    TryLoadDC = False

    Try
      sqlconn.Open()
      Dim sqlcmd As SqlClient.SqlCommand = sqlconn.CreateCommand
      ' Style 103 returns dates as dd/mm/yyyy to match the date mask, and VAT_PROCESS is '0' when
      ' VAT_PCT is zero and '1' otherwise, so VAT_PCT 7 gives '1'. BILL_NO and LOCK_FLAG come from
      ' the invoice row of transaction type 3 or 4 that carries this note number.
      sqlcmd.CommandText = _
        " SELECT DC.DC_NO, CONVERT(VARCHAR(10),DC.DC_DATE,103) DC_DATE " & _
        " " & vbTab & ", DC.VAT_NO, DC.VAT_PCT, DC.CONSIGN_FLAG " & _
        " " & vbTab & ", DC.FLAG, CASE WHEN DC.VAT_PCT=0.0 THEN '0' ELSE '1' END VAT_PROCESS " & _
        " " & vbTab & ", DC.CUST_CODE, DC.CUST_NAME " & _
        " " & vbTab & ", DC.TNAME, DC.ADDRESS1, DC.ADDRESS2 " & _
        " " & vbTab & ", DC.DESCRPT1, DC.DESCRPT2, DC.REM1, DC.REM2 " & _
        " " & vbTab & ", DC.TOTAL_AMT, DC.VAT, DC.DC_AMT " & _
        " " & vbTab & ", DC.CANCEL_FLAG " & _
        " " & vbTab & ", DC.USER_ID, CONVERT(VARCHAR(20),DC.UPDATE_DATE,13) UPDATE_DATE " & _
        "   , (SELECT IW.BILL_NO FROM CS_INVOICE_NEW IW WHERE IW.TRANS_TYPE IN ('3','4') AND IW.TRANS_NO=DC.DC_NO) BILL_NO " & _
        "   , (SELECT LOCK_FLAG FROM CS_INVOICE_NEW WHERE TRANS_TYPE IN ('3','4') AND TRANS_NO = @DC_NO) LOCK_FLAG " & _
        " FROM CS_DN_CN DC " & _
        " WHERE DC.DC_NO = @DC_NO"
      sqlcmd.Parameters.AddWithValue("@DC_NO", DCNo)
      Dim MyReader As SqlClient.SqlDataReader = sqlcmd.ExecuteReader
      If MyReader.Read Then
        ' A cancelled note returns False before any field is filled, and Finally still closes the
        ' connection.
        If MyReader("CANCEL_FLAG").ToString = "*" Then
          MsgBox("D/C No. นี้ได้ถูกยกเลิกแล้ว")
          Return False
        End If

        RdoFLAG.EditValue = MyReader("FLAG")
        TbxDC_NO.Text = MyReader("DC_NO").ToString
        TbxDC_DATE.Text = MyReader("DC_DATE").ToString
        TbxVAT_NO.Text = MyReader("VAT_NO").ToString
        LueCUST_CODE.EditValue = MyReader("CUST_CODE")
        ' The stored name and address are copied only when the code is not in the active-customer
        ' lookup, such as a customer whose CANCEL_FLAG is set; otherwise these fields are not set
        ' here.
        If LueCUST_CODE.GetColumnValue("CUST_NAME") Is Nothing Then
          TbxCUST_NAME.Text = MyReader("CUST_NAME").ToString
          TbxOFFICE.Text = MyReader("TNAME").ToString
          TbxADDRESS1.Text = MyReader("ADDRESS1").ToString
          TbxADDRESS2.Text = MyReader("ADDRESS2").ToString
        End If
        TbxDESCRPT1.Text = MyReader("DESCRPT1").ToString
        TbxDESCRPT2.Text = MyReader("DESCRPT2").ToString
        TbxREM1.Text = MyReader("REM1").ToString
        TbxREM2.Text = MyReader("REM2").ToString
        ChkCONSIGN_FLAG.Checked = IIf(MyReader("CONSIGN_FLAG").ToString = "*", True, False)
        RdoVAT_PROCESS.EditValue = MyReader("VAT_PROCESS")
        TbxUserID.Text = MyReader("USER_ID").ToString
        TbxUpdateTime.Text = MyReader("UPDATE_DATE").ToString

        ' The checks run as lock flag, then existing bill number, then locked period, and only the
        ' first hit is reported; each of them turns BtnSave off, while a note that passes all
        ' three turns it on.
        If MyReader("LOCK_FLAG").ToString = "*" Then
          MsgBox("Debit/Credit Note ถูก Lock แล้ว ไม่สามารถ Print หรือ Save ได้")
          BtnSave.Enabled = False
        ElseIf MyReader("BILL_NO").ToString <> "" Then
          MsgBox("Debit/Credit Note มีเลขที่ใบวางบิลแล้ว  ไม่สามารถ Print หรือ Save ได้")
          BtnSave.Enabled = False
        ElseIf IS_YEARMONTH_LOCKED(MyReader("DC_DATE").ToString) Then
          MsgBox("LOCK ประมวลผลข้อมูลแล้ว แก้ไขไม่ได้")
          BtnSave.Enabled = False
        Else
          BtnSave.Enabled = True
        End If
        TryLoadDC = True
      Else
        MsgBox("ไม่พบ D/C No. นี้")
        TbxDC_NO.Focus()
        Return False
      End If
    Catch ex As Exception
      MsgBox(ex.Message)
    Finally
      sqlconn.Close()
    End Try

    ' The items are read after the header block has closed the connection, and Fill opens it
    ' again.
    If TryLoadDC = True Then
      Try
        Dim sqladt As New SqlClient.SqlDataAdapter
        sqladt.SelectCommand = sqlconn.CreateCommand
        sqladt.SelectCommand.CommandText = _
          " SELECT DC_NO, ITEM " & _
          " , INV_NO, DO_NO, CONVERT(DECIMAL(19,0),QTY) QTY, CONVERT(DECIMAL(19,0),WT) WT, PRC_TYPE, CONVERT(DECIMAL(19,2),PRICE) PRICE, OAMT, NAMT, CAMT " & _
          " FROM CS_DN_CN_ITEM " & _
          " WHERE DC_NO = @DC_NO " & _
          " ORDER BY DC_NO, ITEM "
        sqladt.SelectCommand.Parameters.AddWithValue("@DC_NO", DCNo)
        ' The table is cleared first so rows from a note loaded earlier do not stay in the grid.
        DataTable1.Clear()
        sqladt.Fill(DataTable1)

        CalTotalAmount()
      Catch ex As Exception
        MsgBox(ex.Message)
      End Try
    End If
  End Function

  ''' <summary>
  ''' VAT and total come from the grid footer sum of CAMT. A sum of 1,000 with rate 7 and VAT
  ''' process "1" gives VAT 70 and total 1,070; with process "0" or rate 0, VAT is 0 and the total
  ''' equals the sum.
  ''' </summary>
  Private Sub CalTotalAmount()
    ' The footer summary is refreshed so it reflects the current rows before it is read.
    GridView1.UpdateTotalSummary()
    If GridView1.Columns("CAMT").SummaryItem.SummaryValue IsNot Nothing _
        And TbxVAT_RATE.EditValue <> 0 _
        And RdoVAT_PROCESS.EditValue = "1" Then
      TbxVAT_AMT.EditValue = GridView1.Columns("CAMT").SummaryItem.SummaryValue * TbxVAT_RATE.EditValue / 100
    Else
      TbxVAT_AMT.EditValue = 0
    End If
    TbxTOTAL_AMT.EditValue = GridView1.Columns("CAMT").SummaryItem.SummaryValue + TbxVAT_AMT.EditValue

  End Sub

  ''' <summary>
  ''' Header fields are checked first, then each item row that is not deleted, then the period lock,
  ''' stopping at the first failure with a message; a failing header field also gets the focus.
  ''' </summary>
  Private Function ValidateSave() As Boolean
    If TbxDC_DATE.Text = "" Then
      MsgBox("กรุณากรอก D/C Date ก่อนสั่งบันทึก")
      TbxDC_DATE.Focus()
      Return False
    End If
    If LueCUST_CODE.EditValue Is Nothing Then
      MsgBox("กรุณากรอก Customer ก่อนสั่งบันทึก")
      LueCUST_CODE.Focus()
      Return False
    End If
    If TbxDESCRPT1.Text = "" Then
      MsgBox("กรุณากรอก Description ก่อนสั่งบันทึก")
      TbxDESCRPT1.Focus()
      Return False
    End If
    If TbxREM1.Text = "" Then
      MsgBox("กรุณากรอก Reason ก่อนสั่งบันทึก")
      TbxREM1.Focus()
      Return False
    End If

    If DataTable1.Rows.Count = 0 Then
      MsgBox("กรุณากรอกข้อมูลในตารางก่อน")
      Return False
    End If

    For Each R As DataRow In DataTable1.Rows
      ' Deleted rows are skipped because reading their field values would throw.
      If R.RowState <> DataRowState.Deleted Then
        If R("INV_NO").ToString = "" Then
          MsgBox("โปรดกรอกข้อมูลในตารางให้สมบูรณ์")
          Return False
        End If

        ' An empty CAMT is rejected here, and the rest go through Val, so a value such as 0 or -5
        ' fails the positive check below.
        If R("CAMT").ToString = "" Then
          MsgBox("Change Amount ห้ามน้อยกว่าหรือเท่ากับ 0")
          Return False
        End If
        If Val(R("CAMT")) <= 0 Then
          MsgBox("Change Amount ห้ามน้อยกว่าหรือเท่ากับ 0")
          Return False
        End If
      End If
    Next

    ' The trimmed date as typed is checked, so moving a note into a locked month is refused even
    ' when the note itself loaded without a lock.
    If IS_YEARMONTH_LOCKED(TbxDC_DATE.Text.Trim) Then
      MsgBox("LOCK แล้วแก้ไขไม่ได้")
      Return False
    End If

    Return True

  End Function

End Class
