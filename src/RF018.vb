' Lets a user pick an active customer, shows that customer's credit term, credit line and balance
' from the credit balance table, and writes a new credit line back. On load, the lookup is filled
' from the customer table and the fields are cleared. Each change of selection clears the fields
' and reloads the details, and saving is enabled only when a credit row is found. Every query goes
' through one shared connection, and each method opens and closes it for itself. After a
' successful update the details are reloaded so the form shows the stored value.
Imports System.Data.SqlClient

Public Class RF018
    ''' <summary>
    ''' Every method here uses this connection and opens and closes it itself, so a method must not
    ''' run while another one still has it open.
    ''' </summary>
    Dim sqlconn As New SqlConnection(GetAccountSqlConnString())


#Region "FUNCTIONS"


    Private Sub ClearControl()
        TbxCREDIT_TERM.Text = ""
        TbxCREDIT_LINE.Text = ""
        TbxCREDIT_BAL.Text = ""
        TbxNEW_CREDIT_LINE.Text = ""
        ' Saving stays disabled until LoadData finds a credit row for the selected customer.
        BtnSave.Enabled = False


    End Sub
    ' *** initial combo 

    Private Sub InitControl()

        Try

            Dim sda As New SqlDataAdapter
            sda.SelectCommand = sqlconn.CreateCommand()
            sda.SelectCommand.CommandText = "SELECT CUST_CODE, CUST_NAME FROM CS_CUSTOMER WHERE CANCEL_FLAG IS NULL ORDER BY CUST_CODE"

            Dim dt As New DataTable()
            ' Fill opens the closed connection itself and closes it again, so this method needs no
            ' explicit Open.
            sda.Fill(dt)

            LueCUST_CODE.Properties.DataSource = dt
            LueCUST_CODE.Properties.DisplayMember = "CUST_CODE"
            LueCUST_CODE.Properties.ValueMember = "CUST_CODE"

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    ' ****load detail into form
    Private Sub LoadData()
        Try
            sqlconn.Open()

            Dim sqlcomm As SqlCommand = sqlconn.CreateCommand()
            ' The GROUP BY with MAX merges rows that share code, term and total into one row with
            ' the largest credit line; rows that differ in term or total still come back
            ' separately, and only the first is read.
            sqlcomm.CommandText = " SELECT C.CUST_CODE, M.CUST_NAME, C.CREDIT_TERM, CONVERT(DECIMAL(19,2),C.TOTAL_AMT) TOTAL_AMT , CONVERT(DECIMAL(19,2),MAX(C.CREDIT_LINE))  CREDIT_LINE " & _
            " FROM CS_CREDIT_BALANCE C LEFT JOIN CS_CUSTOMER M ON C.CUST_CODE = M.CUST_CODE " & _
            " WHERE C.CUST_CODE = @CUST_CODE " & _
            " GROUP BY C.CUST_CODE, M.CUST_NAME, C.CREDIT_TERM, C.TOTAL_AMT "

            sqlcomm.Parameters.AddWithValue("@CUST_CODE", LueCUST_CODE.EditValue)
            Dim rd As SqlDataReader = sqlcomm.ExecuteReader()

            ' With no credit row, the fields stay cleared and saving stays disabled.
            If rd.Read Then
                TbxCREDIT_TERM.EditValue = rd("CREDIT_TERM")
                TbxCREDIT_LINE.EditValue = rd("CREDIT_LINE")
                TbxCREDIT_BAL.EditValue = rd("TOTAL_AMT")
                BtnSave.Enabled = True
            End If
            
        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' Closing the connection here also ends the open reader.
            sqlconn.Close()
        End Try
    End Sub


#End Region

#Region "FORM SETTING "


    Protected Overrides Function GetAllowSkin() As Boolean
        ' Skinning is off in the designer and on at run time.
        If Me.DesignMode = True Then
            Return False
        End If
        Return True
    End Function

    Private Sub RF018_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        MainMenu.mnuRF018.Enabled = True
    End Sub

    Private Sub RF018_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        InitControl()
        ClearControl()
    End Sub

#End Region

#Region "CONTROLS"


    Private Sub LueCUST_CODE_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LueCUST_CODE.EditValueChanged
        ' Clearing first keeps old values and an enabled save button from surviving a changed
        ' selection.
        ClearControl()

        If LueCUST_CODE.EditValue IsNot Nothing Then
            ' The name is read from the lookup's bound table, so no extra query is needed.
            TbxCUST_NAME.Text = LueCUST_CODE.GetColumnValue("CUST_NAME").ToString
            LoadData()
        Else
            TbxCUST_NAME.Text = ""


        End If

    End Sub

    Private Sub BtnClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClear.Click
        ClearControl()
        LueCUST_CODE.EditValue = Nothing
        LueCUST_CODE.Focus()

    End Sub

  
    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click

        If TbxNEW_CREDIT_LINE.Text = "" Then
            MsgBox("กรุณากรอก  New Credit Line ก่อนสั่งบันทึก")
            Exit Sub
        End If

        Dim iscommit As Boolean = False
        Try


            sqlconn.Open()

            Dim sql As SqlCommand = sqlconn.CreateCommand()
            sql.Connection = sqlconn
            sql.CommandText = " UPDATE CS_CREDIT_BALANCE " & _
            " SET CREDIT_LINE = @CREDIT_LINE " & _
            " WHERE CUST_CODE = @CUST_CODE "
            ' The update changes every credit balance row for this customer.
            sql.Parameters.AddWithValue("@CUST_CODE", LueCUST_CODE.EditValue)
            sql.Parameters.AddWithValue("@CREDIT_LINE", TbxNEW_CREDIT_LINE.EditValue)
            sql.ExecuteNonQuery()



            ' This is set only if the update did not throw, so a failure leaves the form
            ' unchanged.
            iscommit = True

            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")

        Catch ex As Exception
            MsgBox(ex.ToString)
        Finally
            sqlconn.Close()
        End Try

        ' The reload runs after Finally has closed the connection, because LoadData opens it again
        ' itself.
        If iscommit Then
            ClearControl()
            LoadData()
        End If
    End Sub
#End Region


End Class
