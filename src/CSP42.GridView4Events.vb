' Locks or unlocks seven receipt columns of GridView4 each time the focused row changes, based on
' the row's LC_NO value: rows marked "DN" or "CN" can be edited and the others are read-only.
' Because the options belong to the columns and not to single cells, the current state always
' follows whichever row last took focus.
Partial Public Class CSP42
    Inherits DevExpress.XtraEditors.XtraForm

    Private Sub GridView4_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridView4.FocusedRowChanged

        ' For the invalid row handle, the columns stay as the previous row left them.
        If GridView4.FocusedRowHandle = DevExpress.XtraGrid.GridControl.InvalidRowHandle Then Exit Sub
        ' Convert.ToString turns a Nothing or DBNull cell into an empty string, so a row without
        ' an LC_NO falls to the Else branch and is locked. The match is exact, so a value such as
        ' "DN " with a trailing space also locks the row.
        If Convert.ToString(GridView4.GetFocusedRowCellValue("LC_NO")) = "DN" Or Convert.ToString(GridView4.GetFocusedRowCellValue("LC_NO")) = "CN" Then

            GridView4.Columns("RCV_DATE").OptionsColumn.AllowEdit = True
            GridView4.Columns("MAT_TYPE").OptionsColumn.AllowEdit = True
            GridView4.Columns("MAT_ABV").OptionsColumn.AllowEdit = True
            GridView4.Columns("MAT_SPEC").OptionsColumn.AllowEdit = True
            GridView4.Columns("SIZE").OptionsColumn.AllowEdit = True
            GridView4.Columns("IN_QTY").OptionsColumn.AllowEdit = True
            GridView4.Columns("IN_WT").OptionsColumn.AllowEdit = True

            ' AllowFocus is switched together with AllowEdit so that locked cells can't be tabbed
            ' into at all.
            GridView4.Columns("RCV_DATE").OptionsColumn.AllowFocus = True
            GridView4.Columns("MAT_TYPE").OptionsColumn.AllowFocus = True
            GridView4.Columns("MAT_ABV").OptionsColumn.AllowFocus = True
            GridView4.Columns("MAT_SPEC").OptionsColumn.AllowFocus = True
            GridView4.Columns("SIZE").OptionsColumn.AllowFocus = True
            GridView4.Columns("IN_QTY").OptionsColumn.AllowFocus = True
            GridView4.Columns("IN_WT").OptionsColumn.AllowFocus = True

        Else
            ' This list must mirror the list in the True branch. A column added to only one branch
            ' would keep whatever state the previous row left it in.
            GridView4.Columns("RCV_DATE").OptionsColumn.AllowEdit = False
            GridView4.Columns("MAT_TYPE").OptionsColumn.AllowEdit = False
            GridView4.Columns("MAT_ABV").OptionsColumn.AllowEdit = False
            GridView4.Columns("MAT_SPEC").OptionsColumn.AllowEdit = False
            GridView4.Columns("SIZE").OptionsColumn.AllowEdit = False
            GridView4.Columns("IN_QTY").OptionsColumn.AllowEdit = False
            GridView4.Columns("IN_WT").OptionsColumn.AllowEdit = False

            GridView4.Columns("RCV_DATE").OptionsColumn.AllowFocus = False
            GridView4.Columns("MAT_TYPE").OptionsColumn.AllowFocus = False
            GridView4.Columns("MAT_ABV").OptionsColumn.AllowFocus = False
            GridView4.Columns("MAT_SPEC").OptionsColumn.AllowFocus = False
            GridView4.Columns("SIZE").OptionsColumn.AllowFocus = False
            GridView4.Columns("IN_QTY").OptionsColumn.AllowFocus = False
            GridView4.Columns("IN_WT").OptionsColumn.AllowFocus = False

        End If

    End Sub
End Class
