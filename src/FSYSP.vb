' Shows and edits one row of VAT and invoice settings. On load, the first row of CS_VAT_RATE fills
' the text boxes. Save sends only the VAT rate and the logged-in user to the FSYSP_SAVE stored
' procedure. Both handlers share one connection field, opening it and closing it in Finally.
' Closing the form re-enables the main menu's FSYSP item.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraReports
Imports DevExpress.LookAndFeel
Imports System
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Mask
Imports System.Drawing.Imaging
Imports Microsoft.Win32
Imports System.Runtime.InteropServices
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Docking
Imports DevExpress.XtraEditors.Repository
Imports System.Runtime.CompilerServices
Imports DevExpress.XtraGrid.Views.Card
Imports JALTETRA.Configuration

Public Class FSYSP
    ''' <summary>
    ''' One connection serves both Load and Save, so each handler must close it before another calls
    ''' Open, or that Open throws.
    ''' </summary>
    Dim sqlconn As New SqlClient.SqlConnection(CStr(GetAccountSqlConnString()))

    ''' <summary>
    ''' Skinning is turned off while the form is open in the designer.
    ''' </summary>
    Protected Overrides Function GetAllowSkin() As Boolean
        If DesignMode Then
            Return False
        End If
        Return True
    End Function

    Private Sub FSYSP_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        My.Forms.MainMenu.mnuFSYSP.Enabled = True
    End Sub

    Private Sub FSYSP_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            sqlconn.Open()
            Dim SqlCmd As SqlCommand = sqlconn.CreateCommand
            With SqlCmd
                ' TOP 1 has no ORDER BY, so the row read is whichever the server returns first; an
                ' empty table leaves every text box unchanged.
                .CommandText = " SELECT TOP 1 RUNNING_INV, INV_MONTH, OLD_MONTH, OLD_INV, VAT_RATE  " & _
                                 vbTab & ", USER_ID, UPDATE_DATE  " & _
                                 vbTab & "FROM CS_VAT_RATE "

                Dim dr As SqlDataReader = .ExecuteReader
                If dr.Read Then
                    ' A NULL column appears as an empty text box, because DBNull converts to an
                    ' empty string.
                    TbxRUNNING_INV.Text = dr("RUNNING_INV").ToString
                    TbxINV_MONTH.Text = dr("INV_MONTH").ToString
                    TbxOLD_INV.Text = dr("OLD_INV").ToString
                    TbxOLD_MONTH.Text = dr("OLD_MONTH").ToString
                    TbxVAT_RATE.Text = dr("VAT_RATE").ToString
                    TbxUserID.Text = dr("USER_ID").ToString
                    TbxUpdateTime.Text = dr("UPDATE_DATE").ToString
                End If
            End With
        Catch ex As Exception
            ' On failure only the message is shown; any boxes filled before the error keep their
            ' values.
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

    Private Sub BtnSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSave.Click
        ' Only the VAT rate is checked, and a value of nothing but spaces counts as empty.
        If TbxVAT_RATE.Text.Trim = "" Then
            MsgBox("กรุณากรอก VAT RATE ก่อน")
            Return
        End If

        Try
            sqlconn.Open()
            Dim SqlCmd As SqlCommand = sqlconn.CreateCommand
            With SqlCmd
                .CommandType = CommandType.StoredProcedure
                .CommandText = "[FSYSP_SAVE]"
                ' EditValue is passed unconverted, so the parameter type follows the editor's
                ' value object.
                .Parameters.AddWithValue("@P_VAT_RATE", TbxVAT_RATE.EditValue)
                .Parameters.AddWithValue("@P_USER_ID", LoginUser)
                .ExecuteNonQuery()
            End With

            ' The boxes are not reloaded afterwards, so the user and update time still show the
            ' values read at load.
            MsgBox("บันทึกข้อมูลเรียบร้อยแล้ว")

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            sqlconn.Close()
        End Try
    End Sub

End Class
