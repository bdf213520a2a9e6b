' Resets the form's two groups of entry fields, the MC and FG sets, to empty dates and zero
' values, and empties their report viewers. ClearControl runs both resets in one call.
' GetAllowSkin turns skinning on only at run time.
Partial Public Class CSP53
    Inherits DevExpress.XtraEditors.XtraForm

#Region "นำข้อมูลออกหลังจากเลือกเป็นสีทอง"
    Private Sub ClearMC()
        ' Dates are cleared as empty text. Weight fields get the Integer 0, while price, amount
        ' and deduction fields get the Double 0.0, so the boxed EditValue type differs between
        ' these groups after a reset.
        TbxMCDateFrom.Text = "" : TbxMCDateTo.Text = ""
        TbxMC_CR_WT.EditValue = 0 : TbxMC_EG_WT.EditValue = 0
        TbxMC_GI_WT.EditValue = 0 : TbxMC_HR_WT.EditValue = 0
        TbxMC_OT_WT.EditValue = 0 : TbxMC_CR_OPRC.EditValue = 0.0
        TbxMC_EG_OPRC.EditValue = 0.0 : TbxMC_GI_OPRC.EditValue = 0.0
        TbxMC_HR_OPRC.EditValue = 0.0 : TbxMC_OT_OPRC.EditValue = 0.0
        TbxMC_CR_AMT.EditValue = 0.0 : TbxMC_EG_AMT.EditValue = 0.0
        TbxMC_GI_AMT.EditValue = 0.0 : TbxMC_HR_AMT.EditValue = 0.0
        TbxMC_OT_AMT.EditValue = 0.0
        TbxMC_DEDUCT_PCT1.EditValue = 0.0 : TbxMC_DEDUCT_PCT2.EditValue = 0.0
        TbxMC_DEDUCT_BAHT.EditValue = 0.0
        ' All three MC viewers are emptied, so no report from earlier values stays on screen once
        ' the fields are zero.
        ReportViewMC_Old.ClearReport() : ReportViewMC_New.ClearReport()
        ReportViewMC_Ind.ClearReport()
    End Sub
    ''' <summary>
    ''' Does the same reset as ClearMC for the FG fields, and also zeroes the numbered Tbx3 to Tbx9
    ''' rows.
    ''' </summary>
    Private Sub ClearFG()
        TbxFGDateFrom.Text = "" : TbxFGDateTo.Text = ""
        TbxFG_CR_WT.EditValue = 0 : TbxFG_EG_WT.EditValue = 0
        TbxFG_GI_WT.EditValue = 0 : TbxFG_HR_WT.EditValue = 0
        TbxFG_OT_WT.EditValue = 0 : TbxFG_CR_OPRC.EditValue = 0.0
        TbxFG_EG_OPRC.EditValue = 0.0 : TbxFG_GI_OPRC.EditValue = 0.0
        TbxFG_HR_OPRC.EditValue = 0.0 : TbxFG_OT_OPRC.EditValue = 0.0
        TbxFG_CR_AMT.EditValue = 0.0 : TbxFG_EG_AMT.EditValue = 0.0
        TbxFG_GI_AMT.EditValue = 0.0 : TbxFG_HR_AMT.EditValue = 0.0
        TbxFG_OT_AMT.EditValue = 0.0
        ' Each numbered row has five fields in the same CR, EG, GI, HR, OT order as the weight
        ' fields above.
        Tbx3CR.EditValue = 0.0 : Tbx3EG.EditValue = 0.0
        Tbx3GI.EditValue = 0.0 : Tbx3HR.EditValue = 0.0
        Tbx3OT.EditValue = 0.0
        Tbx4CR.EditValue = 0.0 : Tbx4EG.EditValue = 0.0
        Tbx4GI.EditValue = 0.0 : Tbx4HR.EditValue = 0.0
        Tbx4OT.EditValue = 0.0
        Tbx5CR.EditValue = 0.0 : Tbx5EG.EditValue = 0.0
        Tbx5GI.EditValue = 0.0 : Tbx5HR.EditValue = 0.0
        Tbx5OT.EditValue = 0.0
        Tbx6CR.EditValue = 0.0 : Tbx6EG.EditValue = 0.0
        Tbx6GI.EditValue = 0.0 : Tbx6HR.EditValue = 0.0
        Tbx6OT.EditValue = 0.0
        Tbx7CR.EditValue = 0.0 : Tbx7EG.EditValue = 0.0
        Tbx7GI.EditValue = 0.0 : Tbx7HR.EditValue = 0.0
        Tbx7OT.EditValue = 0.0
        Tbx8CR.EditValue = 0.0 : Tbx8EG.EditValue = 0.0
        Tbx8GI.EditValue = 0.0 : Tbx8HR.EditValue = 0.0
        Tbx8OT.EditValue = 0.0
        Tbx9CR.EditValue = 0.0 : Tbx9EG.EditValue = 0.0
        Tbx9GI.EditValue = 0.0 : Tbx9HR.EditValue = 0.0
        Tbx9OT.EditValue = 0.0
        ReportViewFG_Old.ClearReport() : ReportViewFG_New.ClearReport()
        ReportViewFG_Ind.ClearReport()
    End Sub
    Private Sub ClearControl()
        ' The two resets touch separate controls, so their order does not change the result.
        ClearMC() : ClearFG()
    End Sub
#End Region

    Protected Overrides Function GetAllowSkin() As Boolean
        ' In the designer this returns False, so skinning is applied only when the form runs.
        If Me.DesignMode Then Return False
        Return True
    End Function

End Class
