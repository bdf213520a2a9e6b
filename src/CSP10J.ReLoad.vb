' Clicking btnReLoad passes the trimmed text of TbxINV_NO to ReLoadDO.
Imports System.Data.SqlClient
Partial Public Class CSP10J
    Inherits DevExpress.XtraEditors.XtraForm


#Region "Event"


    Private Sub btnReLoad_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReLoad.Click
        ' Trim strips leading and trailing whitespace, so ReLoadDO never sees stray spaces from
        ' the box.
        ReLoadDO(TbxINV_NO.Text.Trim)
    End Sub


#End Region


End Class
