Partial Class Report
    Inherits System.Windows.Forms.Form

    Friend WithEvents RptPmt_DG_Filter_DG As DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents RptPmt_DG As DataGridView
    Friend WithEvents RPD_Date As DataGridViewTextBoxColumn
    Friend WithEvents RPD_No As DataGridViewTextBoxColumn
    Friend WithEvents RPD_VCcode As DataGridViewTextBoxColumn
    Friend WithEvents RPD_VCName As DataGridViewTextBoxColumn
    Friend WithEvents RPD_Amount As DataGridViewTextBoxColumn
    Friend WithEvents RptPay_ListBox_others As ListBox
    Friend WithEvents RptPay_ListBox_RecPay As ListBox
    Friend WithEvents RptPay_ListBox_Op2 As ListBox
    Friend WithEvents RptPay_Unq_ListBox As ListBox
    Friend WithEvents RptPay_ListBox As ListBox
    Friend WithEvents Other_AC_View_DG As DataGridView
    Friend WithEvents OAV_Code As DataGridViewTextBoxColumn
    Friend WithEvents OAV_Name As DataGridViewTextBoxColumn
    Friend WithEvents SP_RP_DataGridView As DataGridView
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents SPD_VCCode As DataGridViewTextBoxColumn
    Friend WithEvents SPD_Name As DataGridViewTextBoxColumn
    Friend WithEvents SPD_Dated As DataGridViewTextBoxColumn
    Friend WithEvents SPD_No As DataGridViewTextBoxColumn
    Friend WithEvents SPD_VNo As DataGridViewTextBoxColumn
    Friend WithEvents SPD_VDated As DataGridViewTextBoxColumn
    Friend WithEvents SPD_Amount As DataGridViewTextBoxColumn
    Friend WithEvents SPD_Pending As DataGridViewTextBoxColumn
    Friend WithEvents SPD_RptAmt As DataGridViewTextBoxColumn
    Friend WithEvents SPD_Balance As DataGridViewTextBoxColumn
    Friend WithEvents SPD_Rpt_Detail As DataGridViewTextBoxColumn
    Friend WithEvents SPD_Rpt_Trans As DataGridViewTextBoxColumn
    Friend WithEvents SPD_Rpt_TNo As DataGridViewTextBoxColumn
    Friend WithEvents SPD_UniqueKe As DataGridViewTextBoxColumn
    Friend WithEvents SPD_Days As DataGridViewTextBoxColumn
    Friend WithEvents Stk_Dt_ListBox As ListBox
    Friend WithEvents Stk_PriceDt_DG As DataGridView
    Friend WithEvents PR_DG_View2 As DataGridView
    Friend WithEvents Stock_History_DG As DataGridView
    Friend WithEvents GoTo_Button As Button
    Friend WithEvents Goto_ListBox As ListBox
End Class
