Partial Class Book_Accounts
    Inherits System.Windows.Forms.Form

    Friend WithEvents LedgerName_LB As System.Windows.Forms.Label
    Friend WithEvents Trans_or_Journal_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents LD_Unique_TextBox As System.Windows.Forms.TextBox
    Friend WithEvents vvvvPanel2 As System.Windows.Forms.Panel
    Friend WithEvents LD_Copy_LB As System.Windows.Forms.Label
    Friend WithEvents LD_FY_Start As System.Windows.Forms.Label
    Friend WithEvents Ld_ViewAccountNo_2_TB As System.Windows.Forms.TextBox
    Friend WithEvents LD_FY_End As System.Windows.Forms.Label
    Friend WithEvents Temp_LD_SV_DateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents Next_Button As System.Windows.Forms.Button
    Friend WithEvents Previous_Button As System.Windows.Forms.Button
    Friend WithEvents DrLock_LB As System.Windows.Forms.Label
    Friend WithEvents CrLock_LB As System.Windows.Forms.Label

    Friend WithEvents Jr_JournalPanel2 As System.Windows.Forms.Panel
    Friend WithEvents Jr_JustTotal_LB As System.Windows.Forms.Label
    Friend WithEvents Jr_CreditTotal_LB As System.Windows.Forms.Label
    Friend WithEvents Jr_DebitTotal_LB As System.Windows.Forms.Label
    Friend WithEvents CellMa As System.Windows.Forms.TextBox
    Friend WithEvents Jr_Journal_DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents Jr_DGMain_DrCr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Jr_AmtCrDr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Jr_DGMain_ACName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Jr_DGMain_Narration As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Jr_DGMain_ACNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Jr_DGMain_ACNo2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Jr_DGMain_DebitAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Jr_DGMain_CreditAmount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Jr_DGMain_Amount As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NewNoLB As System.Windows.Forms.Label
    Friend WithEvents Vr_Print_Setup_Btn As System.Windows.Forms.Button
    Friend WithEvents De_ReportButton As System.Windows.Forms.Button
    Friend WithEvents NewDocumentButton As System.Windows.Forms.Button
    Friend WithEvents PrintButton As System.Windows.Forms.Button
    Friend WithEvents PrintPreviewButton As System.Windows.Forms.Button
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents ModifyButton As System.Windows.Forms.Button
    Friend WithEvents NewButton As System.Windows.Forms.Button
    Friend WithEvents De_CancelButton As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Jr_TypeComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents JournalNo As System.Windows.Forms.TextBox
    Friend WithEvents Jr_DateTimePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label

    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents LASTYEAR_GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Save_LastYear_Close_Button10 As System.Windows.Forms.Button
    Friend WithEvents Close_Last_YrLabel25 As System.Windows.Forms.Label
    Friend WithEvents Closing_Bal_DataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents COB_MDG_AccountName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COB_MDG_AcNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COB_MDG_AcNo2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COB_MDG_AmountDr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents COB_MDG_AmountCr As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
