Partial Class Report
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Sale_Panel = New System.Windows.Forms.Panel()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Re_Copy_Rpt_LB = New System.Windows.Forms.Label()
        Me.Temp4_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Rpt_LoginName_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.RP_Report_Select_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Report_Control_GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.RP_Exp_XLSX_Mail = New System.Windows.Forms.Button()
        Me.RP_Exp_XLSX = New System.Windows.Forms.Button()
        Me.DeleteAllButton5 = New System.Windows.Forms.Button()
        Me.DayRadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.MonthRadioButton1 = New System.Windows.Forms.RadioButton()
        Me.PrintView_Btn = New System.Windows.Forms.Button()
        Me.Print_Btn = New System.Windows.Forms.Button()
        Me.RP_Filter_Button = New System.Windows.Forms.Button()
        Me.RP_CopyButton = New System.Windows.Forms.Button()
        Me.RP_GraphButton = New System.Windows.Forms.Button()
        Me.RP_GridViewButton = New System.Windows.Forms.Button()
        Me.RP_SettingButton = New System.Windows.Forms.Button()
        Me.RP_To_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.To_Label = New System.Windows.Forms.Label()
        Me.RP_From_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.From_Label = New System.Windows.Forms.Label()
        Me.RP_Filter_GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.ThirdFilder_CBx = New System.Windows.Forms.ComboBox()
        Me.Third_Filter = New System.Windows.Forms.TextBox()
        Me.Third_CBx = New System.Windows.Forms.CheckBox()
        Me.RP_ItemCode_TextBox = New System.Windows.Forms.TextBox()
        Me.RP_ItemName_TextBox = New System.Windows.Forms.TextBox()
        Me.RP_CVCode_TextBox = New System.Windows.Forms.TextBox()
        Me.RP_CVName_TextBox = New System.Windows.Forms.TextBox()
        Me.RP_ItemName_CheckBox = New System.Windows.Forms.CheckBox()
        Me.RP_CVName_CheckBox = New System.Windows.Forms.CheckBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ChartPanel = New System.Windows.Forms.Panel()
        Me.ChartTotalLabel = New System.Windows.Forms.Label()
        Me.ChartCloseButton = New System.Windows.Forms.Button()
        Me.MonthListBox = New System.Windows.Forms.ListBox()
        Me.MonthSalesValueListBox = New System.Windows.Forms.ListBox()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.RP_ReportMain_Panel7 = New System.Windows.Forms.Panel()
        Me.SP_RP_DataGridView = New System.Windows.Forms.DataGridView()
        Me.SPD_VCCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SPD_Name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SPD_Dated = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SPD_No = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SPD_VNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SPD_VDated = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SPD_Amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SPD_Pending = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SPD_RptAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SPD_Balance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SPD_Rpt_Detail = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SPD_Rpt_Trans = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SPD_Rpt_TNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SPD_UniqueKe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SPD_Days = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RptPay_ListBox_others = New System.Windows.Forms.ListBox()
        Me.RptPay_ListBox_RecPay = New System.Windows.Forms.ListBox()
        Me.RptPay_ListBox_Op2 = New System.Windows.Forms.ListBox()
        Me.RptPay_Unq_ListBox = New System.Windows.Forms.ListBox()
        Me.RptPay_ListBox = New System.Windows.Forms.ListBox()
        Me.RptPmt_DG_Filter_DG = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RptPmt_DG = New System.Windows.Forms.DataGridView()
        Me.RPD_Date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RPD_No = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RPD_VCcode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RPD_VCName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RPD_Amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RptPmt_DG_Show = New System.Windows.Forms.DataGridView()
        Me.RP_2_ReportMainDataGridView = New System.Windows.Forms.DataGridView()
        Me.RP_ReportMainDataGridView = New System.Windows.Forms.DataGridView()
        Me.RP_ProductList_DataGridView = New System.Windows.Forms.DataGridView()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage16 = New System.Windows.Forms.TabPage()
        Me.ALL_Transaction_ListBox = New System.Windows.Forms.ListBox()
        Me.Return_Sale_CheckedListBox = New System.Windows.Forms.CheckedListBox()
        Me.Return_Pur_CheckedListBox = New System.Windows.Forms.CheckedListBox()
        Me.Ld_2LedgerDatagridView_all = New System.Windows.Forms.DataGridView()
        Me.RPt_Find_LBox = New System.Windows.Forms.ListBox()
        Me.RPt_Find_TextBox = New System.Windows.Forms.TextBox()
        Me.Scopy_Button = New System.Windows.Forms.Button()
        Me.CVListboxMa = New System.Windows.Forms.ListBox()
        Me.Ld_LedgerDatagridView_all = New System.Windows.Forms.DataGridView()
        Me.Set_Return_CheckedListBox = New System.Windows.Forms.CheckedListBox()
        Me.Set_Pur_CheckedListBox = New System.Windows.Forms.CheckedListBox()
        Me.Set_Sale_CheckedListBox = New System.Windows.Forms.CheckedListBox()
        Me.VC_DataGridView = New System.Windows.Forms.DataGridView()
        Me.Sales_CheckedListBox = New System.Windows.Forms.CheckedListBox()
        Me.TabPage17 = New System.Windows.Forms.TabPage()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.Save_GST_Btn = New System.Windows.Forms.Button()
        Me.B2B_Inv_Amt_Round_0_CheckBox = New System.Windows.Forms.CheckBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.JWMfg_GroupBox = New System.Windows.Forms.GroupBox()
        Me.Close_JWMFG_Button = New System.Windows.Forms.Button()
        Me.TabControl_JWMfg = New System.Windows.Forms.TabControl()
        Me.TabPage48 = New System.Windows.Forms.TabPage()
        Me.Mfg_JW_DataGridView = New System.Windows.Forms.DataGridView()
        Me.TabPage49 = New System.Windows.Forms.TabPage()
        Me.JW_Mfg_DataGridView = New System.Windows.Forms.DataGridView()
        Me.TabPage50 = New System.Windows.Forms.TabPage()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.GST_TabControl = New System.Windows.Forms.TabControl()
        Me.GSTR1_TabPage = New System.Windows.Forms.TabPage()
        Me.TabControl_Mfg_JW = New System.Windows.Forms.TabControl()
        Me.RP_3_ReportMainDataGridView = New System.Windows.Forms.TabPage()
        Me.b2b_DataGridView = New System.Windows.Forms.DataGridView()
        Me.Barcode_ListBox = New System.Windows.Forms.ListBox()
        Me.TabPage20 = New System.Windows.Forms.TabPage()
        Me.b2cl_DataGridView = New System.Windows.Forms.DataGridView()
        Me.TabPage22 = New System.Windows.Forms.TabPage()
        Me.b2cs_DataGridView = New System.Windows.Forms.DataGridView()
        Me.B2cs_LBox = New System.Windows.Forms.ListBox()
        Me.TabPage23 = New System.Windows.Forms.TabPage()
        Me.hsn_DataGridView = New System.Windows.Forms.DataGridView()
        Me.hsn_Main_DG = New System.Windows.Forms.DataGridView()
        Me.TabPage24 = New System.Windows.Forms.TabPage()
        Me.TabPage25 = New System.Windows.Forms.TabPage()
        Me.TabPage26 = New System.Windows.Forms.TabPage()
        Me.TabPage27 = New System.Windows.Forms.TabPage()
        Me.TabPage28 = New System.Windows.Forms.TabPage()
        Me.TabPage29 = New System.Windows.Forms.TabPage()
        Me.GSTR_1_ListBox = New System.Windows.Forms.ListBox()
        Me.TabPage37 = New System.Windows.Forms.TabPage()
        Me.GST_SummaryDGView = New System.Windows.Forms.DataGridView()
        Me.Summ_GSTIN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Summ_RecName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Summ_NoofInvoice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Summ_TotalTax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Summ_IGST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Summ_CGST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Summ_SGST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Summ_CESS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GST_SummaryListBox = New System.Windows.Forms.ListBox()
        Me.TabPage_JW_Mfg = New System.Windows.Forms.TabPage()
        Me.GSTR_2_TabPage = New System.Windows.Forms.TabPage()
        Me.Tab_GSTOther = New System.Windows.Forms.TabControl()
        Me.TabPage33 = New System.Windows.Forms.TabPage()
        Me.CSDG_FontName_CoBox = New System.Windows.Forms.ComboBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.CSDG_Font_CoBox = New System.Windows.Forms.ComboBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.ReportSame_Label = New System.Windows.Forms.Label()
        Me.Save_PRS2_Button = New System.Windows.Forms.Button()
        Me.CustomSetting_DG = New System.Windows.Forms.DataGridView()
        Me.CSD_Title = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CSD_Visible = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CSD_C01 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CSD_Join_01 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CSD_C02 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CSD_Join_02 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CSD_C03 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CSD_Width = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CSD_Format = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.CSD_Align = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.CSD_Total = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.CSD_PrtWidth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage34 = New System.Windows.Forms.TabPage()
        Me.CUPR_DG_CustView = New System.Windows.Forms.DataGridView()
        Me.TabPage35 = New System.Windows.Forms.TabPage()
        Me.CUPR_DG_View = New System.Windows.Forms.DataGridView()
        Me.TabPage36 = New System.Windows.Forms.TabPage()
        Me.CUPR_DG_Main = New System.Windows.Forms.DataGridView()
        Me.GSTR2_TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage19 = New System.Windows.Forms.TabPage()
        Me.G2_B2B_DG = New System.Windows.Forms.DataGridView()
        Me.TabPage21 = New System.Windows.Forms.TabPage()
        Me.G2_Summary_DG = New System.Windows.Forms.DataGridView()
        Me.G2Summ_GSTIN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G2Summ_NoofInvoice = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G2Summ_TotalTax = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G2Summ_IGST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G2Summ_CGST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G2Summ_SGST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.G2Summ_CESS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage30 = New System.Windows.Forms.TabPage()
        Me.G2_HSNSUM_DG = New System.Windows.Forms.DataGridView()
        Me.GSTr1_GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.MSCess = New System.Windows.Forms.Label()
        Me.STax2 = New System.Windows.Forms.Label()
        Me.Temp3_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.MCess = New System.Windows.Forms.Label()
        Me.STax1 = New System.Windows.Forms.Label()
        Me.STax3 = New System.Windows.Forms.Label()
        Me.Copy_GSTR1_Button = New System.Windows.Forms.Button()
        Me.MTax2 = New System.Windows.Forms.Label()
        Me.GSTR1_Main_DG = New System.Windows.Forms.DataGridView()
        Me.MTax1 = New System.Windows.Forms.Label()
        Me.MTax3 = New System.Windows.Forms.Label()
        Me.Gst1_Main_DataGridView = New System.Windows.Forms.DataGridView()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.Stock_History_DG = New System.Windows.Forms.DataGridView()
        Me.Stk_PriceDt_DG = New System.Windows.Forms.DataGridView()
        Me.Stk_Dt_ListBox = New System.Windows.Forms.ListBox()
        Me.PVC_RM_ListBox = New System.Windows.Forms.ListBox()
        Me.PVC_ListBox = New System.Windows.Forms.ListBox()
        Me.Consumption_DG = New System.Windows.Forms.DataGridView()
        Me.PR_DG_View = New System.Windows.Forms.DataGridView()
        Me.PR_DG_Main = New System.Windows.Forms.DataGridView()
        Me.PR_DG_View2 = New System.Windows.Forms.DataGridView()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.LoginPanel1 = New System.Windows.Forms.Panel()
        Me.Save_Name_LB = New System.Windows.Forms.Label()
        Me.FormListNo_LB = New System.Windows.Forms.Label()
        Me.Current_Master = New System.Windows.Forms.Label()
        Me.CategoryLB = New System.Windows.Forms.Label()
        Me.SystemNo = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.LoginPersonName = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.LoginTime = New System.Windows.Forms.Label()
        Me.CustListGroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Cust_DataGridView = New System.Windows.Forms.DataGridView()
        Me.CV_ListforAll_Tab = New System.Windows.Forms.ListBox()
        Me.RP_TabControl4 = New System.Windows.Forms.TabControl()
        Me.TabPage31 = New System.Windows.Forms.TabPage()
        Me.RP_MainGroupBox3 = New System.Windows.Forms.GroupBox()
        Me.RP_StarValue_TextBox = New System.Windows.Forms.TextBox()
        Me.Formula_ListBox = New System.Windows.Forms.ListBox()
        Me.Hide_Hero_Priority = New System.Windows.Forms.Button()
        Me.RP_ShowProductList_CB = New System.Windows.Forms.CheckBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.RP_DateSelection_ComboBox = New System.Windows.Forms.ComboBox()
        Me.RP_PreFormula_DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.RP_2_Formula = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RP_2_VisibleName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RP_2_Priority = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RP_2_Total = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RP_2_Width = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RP_2_Align = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.RP_2_Format = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.RP_Pre_DBNameDataGridView = New System.Windows.Forms.DataGridView()
        Me.RP_1_DBName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RP_1_ViewName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RP_1_Priority = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RP_1_Total = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RP_1_Width = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RP_1_Align = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.RP_1_Format = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.RP_DummyPanel7 = New System.Windows.Forms.Panel()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.RP_Vend_RadioButton = New System.Windows.Forms.RadioButton()
        Me.RP_Cust_RadioButton = New System.Windows.Forms.RadioButton()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.RP_PostFix_TB = New System.Windows.Forms.TextBox()
        Me.Itm_MDGV0001_DataGridView = New System.Windows.Forms.DataGridView()
        Me.RP_Prefix_TB = New System.Windows.Forms.TextBox()
        Me.RP_Pre_DBandFormulaDataGridView3 = New System.Windows.Forms.DataGridView()
        Me.RP_3_DBorFormula = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RP_3_Priority = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RP_3_Total = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RP_3_Width = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RP_3_VisibleName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MDGV0001_DataGridView = New System.Windows.Forms.DataGridView()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.RP_SettingSavedDataGridView = New System.Windows.Forms.DataGridView()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.RP_CloseButton_Setting = New System.Windows.Forms.Button()
        Me.RP_SaveButton_Setting = New System.Windows.Forms.Button()
        Me.MMData_ListBox = New System.Windows.Forms.ListBox()
        Me.TabPage32 = New System.Windows.Forms.TabPage()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Tax3_CB = New System.Windows.Forms.ComboBox()
        Me.Tax2_CB = New System.Windows.Forms.ComboBox()
        Me.Tax1_CB = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.SaveGst_Setting_Button = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.B2cl_Cutoff_Amount_CB = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.FromStateComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Gst_Inv_DataGridView = New System.Windows.Forms.DataGridView()
        Me.Gst_Tran_Name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Gst_Prefix = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Gst_Data = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Gst_PostFix = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Querry_TextBox = New System.Windows.Forms.TextBox()
        Me.ItemViewExecute_DG = New System.Windows.Forms.DataGridView()
        Me.IV_Priority = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IV_FieldandViewName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IV_FieldName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemDataMaster_List = New System.Windows.Forms.ListBox()
        Me.ItemDataMaster_Show_DG = New System.Windows.Forms.DataGridView()
        Me.ItemDataMaster_DG = New System.Windows.Forms.DataGridView()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.NRPT_ItemSetting_Formula_DG = New System.Windows.Forms.DataGridView()
        Me.NRF_Formula = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NRF_VisibleName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NRF_Priority = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NRF_TotalYes = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NRF_Width = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NRPT_ItemSetting_Data_DG = New System.Windows.Forms.DataGridView()
        Me.NRD_Data = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NRD_VisibleName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NRD_Priority = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NRD_TotalYes = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NRD_Width = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SaveItemSetting_Button = New System.Windows.Forms.Button()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Set_Any_Det_GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Details_Any_DataGridView = New System.Windows.Forms.DataGridView()
        Me.Set_Any_Det_Name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Set_Any_Det_Header = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Set_Any_Det_Priority = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Set_Any_Det_Total = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Set_Any_Det_Width = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Set_Any_Det_Visible = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Set_Any_Sum_GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Search_NameAnyPart_CB = New System.Windows.Forms.CheckBox()
        Me.Summary_Any_DataGridView = New System.Windows.Forms.DataGridView()
        Me.Set_Any_Sum_Name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Set_Any_Sum_Header = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Set_Any_Sum_Priority = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Set_Any_Sum_Total = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Set_Any_Sum_Width = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Set_Any_Sum_Visible = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SearchProductNameAnyPart_CB = New System.Windows.Forms.CheckBox()
        Me.ListBox_Summary = New System.Windows.Forms.ListBox()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.ListBox_Details = New System.Windows.Forms.ListBox()
        Me.De_Visible_Limit_TextBox = New System.Windows.Forms.TextBox()
        Me.Main_Set_Any_DataGridView = New System.Windows.Forms.DataGridView()
        Me.Sum_of_Items_Qty_Only_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Analysis_Save_Setting = New System.Windows.Forms.Button()
        Me.SumOfItemQtyandWgt_CheckBox = New System.Windows.Forms.CheckBox()
        Me.RP_FreeProductList_CB = New System.Windows.Forms.CheckBox()
        Me.MailPanel = New System.Windows.Forms.Panel()
        Me.Close_MailSet_Button4 = New System.Windows.Forms.Button()
        Me.close_Button = New System.Windows.Forms.Button()
        Me.Mail_Setup_DataGridView = New System.Windows.Forms.DataGridView()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.ViewMailSetup = New System.Windows.Forms.CheckBox()
        Me.AttachmentTextBox = New System.Windows.Forms.TextBox()
        Me.Save_MainSetting_Button = New System.Windows.Forms.Button()
        Me.TestButton = New System.Windows.Forms.Button()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.MessageTextBox = New System.Windows.Forms.TextBox()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.SubTextBox = New System.Windows.Forms.TextBox()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.PortTextBox = New System.Windows.Forms.TextBox()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.SMTPTextBox = New System.Windows.Forms.TextBox()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.MailToTextBox = New System.Windows.Forms.TextBox()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.PasswordTextBox = New System.Windows.Forms.TextBox()
        Me.lll = New System.Windows.Forms.Label()
        Me.MailFromTextbox = New System.Windows.Forms.TextBox()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.GeneralSetupToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PrintingToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PRS_Setting_GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PRS_Hide_Hero_Priority_btn = New System.Windows.Forms.Button()
        Me.Third_Option_Main_TB = New System.Windows.Forms.ComboBox()
        Me.Third_Option_Name_TB = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.HideStockZero_CB = New System.Windows.Forms.CheckBox()
        Me.DisableFromDateControl_CB = New System.Windows.Forms.CheckBox()
        Me.WithoutControlofFY_CB = New System.Windows.Forms.CheckBox()
        Me.Custom_TextBox = New System.Windows.Forms.TextBox()
        Me.PRSetting_Priority_DG = New System.Windows.Forms.DataGridView()
        Me.Pr_Priority = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pr_FieldName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pr_DisplayName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pr_Visible = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pr_Width = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pr_Total = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pr_Filter = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pr_Align = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pr_Type = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pr_Sumof = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pr_Format = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Pr_PrnWidth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WidthHeight_ReportPD_Btn = New System.Windows.Forms.Button()
        Me.OrderBy_TextBox = New System.Windows.Forms.TextBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.SeperatePrintout_ChBox = New System.Windows.Forms.CheckBox()
        Me.PRSetting_DG = New System.Windows.Forms.DataGridView()
        Me.RPS_TableName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RPS_FieldName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RPS_DisplayName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RPS_Priority = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RPS_Visible = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RPS_Width = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RPS_Total = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RPS_Filter = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RPS_Format = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.RPS_Align = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RPS_Type = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RPS_Sumof = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RPS_PrnWidth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RPS_LBoxName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RPS_LBoxNameOption = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FontNameComboBox = New System.Windows.Forms.ComboBox()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.FontSizeComboBox = New System.Windows.Forms.ComboBox()
        Me.De_FontSizeName_LB = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.PRS_Group_CheckedListBox = New System.Windows.Forms.CheckedListBox()
        Me.PRSetting_TranList_CB = New System.Windows.Forms.CheckedListBox()
        Me.Label217 = New System.Windows.Forms.Label()
        Me.Remove_PRS_Btn = New System.Windows.Forms.Button()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.PRSetting_Name_CB = New System.Windows.Forms.ComboBox()
        Me.PRSetting_Dated_CB = New System.Windows.Forms.ComboBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.PRSetting_Vend_RdBtn = New System.Windows.Forms.RadioButton()
        Me.PRSetting_Cust_RdBtn = New System.Windows.Forms.RadioButton()
        Me.Close_PRS_Btn = New System.Windows.Forms.Button()
        Me.Save_PRS_Btn = New System.Windows.Forms.Button()
        Me.PRSetting_LBox = New System.Windows.Forms.ListBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Load_Other_XmlFile_Btn = New System.Windows.Forms.Button()
        Me.SaveOtherXML_CheckBox = New System.Windows.Forms.CheckBox()
        Me.ComboBox_Other_XML_File = New System.Windows.Forms.ComboBox()
        Me.PRSet_Priority_LBName = New System.Windows.Forms.ListBox()
        Me.PRSet_Priority_ListActual = New System.Windows.Forms.ListBox()
        Me.PRSet_Priority_Listsorted = New System.Windows.Forms.ListBox()
        Me.Custom_Conditon_CB = New System.Windows.Forms.CheckBox()
        Me.Setting_GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Setting_Name_CB = New System.Windows.Forms.ComboBox()
        Me.Reset_Button = New System.Windows.Forms.Button()
        Me.DC_In_Trans_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Title_ShotName_TB = New System.Windows.Forms.TextBox()
        Me.De_Prn_BW_CB = New System.Windows.Forms.CheckBox()
        Me.De_PrintingGroupBox1 = New System.Windows.Forms.GroupBox()
        Me.De_ShowPrintDocumentCopy_CheckBox = New System.Windows.Forms.CheckBox()
        Me.De_DotMat_PageWdt_TB = New System.Windows.Forms.TextBox()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.De_DotMat_PageHgt_TB = New System.Windows.Forms.TextBox()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.De_DotMatrix_CheckBox = New System.Windows.Forms.CheckBox()
        Me.De_ConSol_GST_CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.De_HeaderGST_Sort_CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.De_PrintMultiple_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.De_CustomizedFile = New System.Windows.Forms.TextBox()
        Me.De_CustomisedPrint_CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.De_ChangPrintFormat_CB = New System.Windows.Forms.ComboBox()
        Me.De_DefaultPrinter_LB = New System.Windows.Forms.Label()
        Me.De_WaitPrintSelect_CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.De_Orientation_CB = New System.Windows.Forms.ComboBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.cboPrinter = New System.Windows.Forms.ComboBox()
        Me.Production_Filter_NameTextBox = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.TitleDefaulSet_LB = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Title_Setting_TB = New System.Windows.Forms.TextBox()
        Me.RM_PoDateField_CB = New System.Windows.Forms.ComboBox()
        Me.Label247 = New System.Windows.Forms.Label()
        Me.RM_PoNoField_CB = New System.Windows.Forms.ComboBox()
        Me.Label246 = New System.Windows.Forms.Label()
        Me.RM_Set_MonthView = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Out_Trans_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Production_Trans_ComboBox = New System.Windows.Forms.ComboBox()
        Me.RM_Setting_Close_LB = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.DC_Out_Trans_ComboBox = New System.Windows.Forms.ComboBox()
        Me.RM_Setting_DG = New System.Windows.Forms.DataGridView()
        Me.RM_SettingSave_Button = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Temp_ALL_DG = New System.Windows.Forms.DataGridView()
        Me.ALL_Item_Code_List = New System.Windows.Forms.ListBox()
        Me.InternalFilter_GroupBox = New System.Windows.Forms.GroupBox()
        Me.InFilter_3_DBName_LB = New System.Windows.Forms.Label()
        Me.InFilter_2_DBName_LB = New System.Windows.Forms.Label()
        Me.InFilter_1_DBName_LB = New System.Windows.Forms.Label()
        Me.InFilter_3_Cobox = New System.Windows.Forms.ComboBox()
        Me.InFilter_2_Cobox = New System.Windows.Forms.ComboBox()
        Me.InFilter_1_Cobox = New System.Windows.Forms.ComboBox()
        Me.InFilter_3_FieldName_LB = New System.Windows.Forms.Label()
        Me.InFilter_2_FieldName_LB = New System.Windows.Forms.Label()
        Me.InFilter_1_FieldName_LB = New System.Windows.Forms.Label()
        Me.InFilter_3_CheckBox = New System.Windows.Forms.CheckBox()
        Me.InFilter_2_CheckBox = New System.Windows.Forms.CheckBox()
        Me.InFilter_1_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Temp_Text_All_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.NewDataGridView2 = New System.Windows.Forms.DataGridView()
        Me.ToolTip_ALL = New System.Windows.Forms.ToolTip(Me.components)
        Me.Other_AC_View_DG = New System.Windows.Forms.DataGridView()
        Me.OAV_Code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OAV_Name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GoTo_Button = New System.Windows.Forms.Button()
        Me.Goto_ListBox = New System.Windows.Forms.ListBox()
        Me.Sale_Panel.SuspendLayout()
        Me.Report_Control_GroupBox2.SuspendLayout()
        Me.RP_Filter_GroupBox9.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.ChartPanel.SuspendLayout()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RP_ReportMain_Panel7.SuspendLayout()
        CType(Me.SP_RP_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RptPmt_DG_Filter_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RptPmt_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RptPmt_DG_Show, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RP_2_ReportMainDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RP_ReportMainDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RP_ProductList_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        CType(Me.Ld_2LedgerDatagridView_all, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ld_LedgerDatagridView_all, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VC_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage17.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.JWMfg_GroupBox.SuspendLayout()
        Me.TabControl_JWMfg.SuspendLayout()
        Me.TabPage48.SuspendLayout()
        CType(Me.Mfg_JW_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage49.SuspendLayout()
        CType(Me.JW_Mfg_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GST_TabControl.SuspendLayout()
        Me.GSTR1_TabPage.SuspendLayout()
        Me.TabControl_Mfg_JW.SuspendLayout()
        Me.RP_3_ReportMainDataGridView.SuspendLayout()
        CType(Me.b2b_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage20.SuspendLayout()
        CType(Me.b2cl_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage22.SuspendLayout()
        CType(Me.b2cs_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage23.SuspendLayout()
        CType(Me.hsn_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.hsn_Main_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage29.SuspendLayout()
        Me.TabPage37.SuspendLayout()
        CType(Me.GST_SummaryDGView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GSTR_2_TabPage.SuspendLayout()
        Me.Tab_GSTOther.SuspendLayout()
        Me.TabPage33.SuspendLayout()
        CType(Me.CustomSetting_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage34.SuspendLayout()
        CType(Me.CUPR_DG_CustView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage35.SuspendLayout()
        CType(Me.CUPR_DG_View, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage36.SuspendLayout()
        CType(Me.CUPR_DG_Main, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GSTR2_TabControl.SuspendLayout()
        Me.TabPage19.SuspendLayout()
        CType(Me.G2_B2B_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage21.SuspendLayout()
        CType(Me.G2_Summary_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage30.SuspendLayout()
        CType(Me.G2_HSNSUM_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GSTr1_GroupBox8.SuspendLayout()
        CType(Me.GSTR1_Main_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Gst1_Main_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        CType(Me.Stock_History_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Stk_PriceDt_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Consumption_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PR_DG_View, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PR_DG_Main, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PR_DG_View2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LoginPanel1.SuspendLayout()
        Me.CustListGroupBox2.SuspendLayout()
        CType(Me.Cust_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RP_TabControl4.SuspendLayout()
        Me.TabPage31.SuspendLayout()
        Me.RP_MainGroupBox3.SuspendLayout()
        CType(Me.RP_PreFormula_DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RP_Pre_DBNameDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RP_DummyPanel7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.Itm_MDGV0001_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RP_Pre_DBandFormulaDataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MDGV0001_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RP_SettingSavedDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage32.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.Gst_Inv_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        CType(Me.ItemViewExecute_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemDataMaster_Show_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ItemDataMaster_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NRPT_ItemSetting_Formula_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NRPT_ItemSetting_Data_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Set_Any_Det_GroupBox11.SuspendLayout()
        CType(Me.Details_Any_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Set_Any_Sum_GroupBox11.SuspendLayout()
        CType(Me.Summary_Any_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Main_Set_Any_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MailPanel.SuspendLayout()
        CType(Me.Mail_Setup_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.PRS_Setting_GroupBox2.SuspendLayout()
        CType(Me.PRSetting_Priority_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PRSetting_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Setting_GroupBox2.SuspendLayout()
        Me.De_PrintingGroupBox1.SuspendLayout()
        CType(Me.RM_Setting_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Temp_ALL_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.InternalFilter_GroupBox.SuspendLayout()
        CType(Me.NewDataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Other_AC_View_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Sale_Panel
        '
        Me.Sale_Panel.Controls.Add(Me.ProgressBar1)
        Me.Sale_Panel.Controls.Add(Me.Re_Copy_Rpt_LB)
        Me.Sale_Panel.Controls.Add(Me.Temp4_DateTimePicker)
        Me.Sale_Panel.Controls.Add(Me.Rpt_LoginName_ComboBox)
        Me.Sale_Panel.Controls.Add(Me.Label179)
        Me.Sale_Panel.Controls.Add(Me.RP_Report_Select_ComboBox)
        Me.Sale_Panel.Controls.Add(Me.Report_Control_GroupBox2)
        Me.Sale_Panel.Controls.Add(Me.RP_To_DateTimePicker)
        Me.Sale_Panel.Controls.Add(Me.To_Label)
        Me.Sale_Panel.Controls.Add(Me.RP_From_DateTimePicker)
        Me.Sale_Panel.Controls.Add(Me.From_Label)
        Me.Sale_Panel.Location = New System.Drawing.Point(0, 1)
        Me.Sale_Panel.Name = "Sale_Panel"
        Me.Sale_Panel.Size = New System.Drawing.Size(1263, 55)
        Me.Sale_Panel.TabIndex = 2
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(586, 7)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(161, ROW_HGT)
        Me.ProgressBar1.TabIndex = 481
        Me.ProgressBar1.Visible = False
        '
        'Re_Copy_Rpt_LB
        '
        Me.Re_Copy_Rpt_LB.AutoSize = True
        Me.Re_Copy_Rpt_LB.Font = New System.Drawing.Font("Arial Narrow", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Re_Copy_Rpt_LB.Location = New System.Drawing.Point(0, 40)
        Me.Re_Copy_Rpt_LB.Name = "Re_Copy_Rpt_LB"
        Me.Re_Copy_Rpt_LB.Size = New System.Drawing.Size(11, 13)
        Me.Re_Copy_Rpt_LB.TabIndex = 343
        Me.Re_Copy_Rpt_LB.Text = "1"
        '
        'Temp4_DateTimePicker
        '
        Me.Temp4_DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Temp4_DateTimePicker.Location = New System.Drawing.Point(871, 7)
        Me.Temp4_DateTimePicker.Name = "Temp4_DateTimePicker"
        Me.Temp4_DateTimePicker.Size = New System.Drawing.Size(18, ROW_HGT)
        Me.Temp4_DateTimePicker.TabIndex = 319
        '
        'Rpt_LoginName_ComboBox
        '
        Me.Rpt_LoginName_ComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rpt_LoginName_ComboBox.FormattingEnabled = True
        Me.Rpt_LoginName_ComboBox.Items.AddRange(New Object() {"****"})
        Me.Rpt_LoginName_ComboBox.Location = New System.Drawing.Point(753, 7)
        Me.Rpt_LoginName_ComboBox.Name = "Rpt_LoginName_ComboBox"
        Me.Rpt_LoginName_ComboBox.Size = New System.Drawing.Size(107, 22)
        Me.Rpt_LoginName_ComboBox.TabIndex = 323
        Me.Rpt_LoginName_ComboBox.Text = "**ALL**"
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.Location = New System.Drawing.Point(589, 12)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(58, 15)
        Me.Label179.TabIndex = 322
        Me.Label179.Text = "Selection"
        '
        'RP_Report_Select_ComboBox
        '
        Me.RP_Report_Select_ComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RP_Report_Select_ComboBox.FormattingEnabled = True
        Me.RP_Report_Select_ComboBox.Items.AddRange(New Object() {"General"})
        Me.RP_Report_Select_ComboBox.Location = New System.Drawing.Point(592, 31)
        Me.RP_Report_Select_ComboBox.Name = "RP_Report_Select_ComboBox"
        Me.RP_Report_Select_ComboBox.Size = New System.Drawing.Size(295, 24)
        Me.RP_Report_Select_ComboBox.Sorted = True
        Me.RP_Report_Select_ComboBox.TabIndex = 321
        Me.RP_Report_Select_ComboBox.Text = "General"
        '
        'Report_Control_GroupBox2
        '
        Me.Report_Control_GroupBox2.Controls.Add(Me.RP_Exp_XLSX_Mail)
        Me.Report_Control_GroupBox2.Controls.Add(Me.RP_Exp_XLSX)
        Me.Report_Control_GroupBox2.Controls.Add(Me.DeleteAllButton5)
        Me.Report_Control_GroupBox2.Controls.Add(Me.DayRadioButton2)
        Me.Report_Control_GroupBox2.Controls.Add(Me.Button1)
        Me.Report_Control_GroupBox2.Controls.Add(Me.MonthRadioButton1)
        Me.Report_Control_GroupBox2.Controls.Add(Me.PrintView_Btn)
        Me.Report_Control_GroupBox2.Controls.Add(Me.Print_Btn)
        Me.Report_Control_GroupBox2.Controls.Add(Me.RP_Filter_Button)
        Me.Report_Control_GroupBox2.Controls.Add(Me.RP_CopyButton)
        Me.Report_Control_GroupBox2.Controls.Add(Me.RP_GraphButton)
        Me.Report_Control_GroupBox2.Controls.Add(Me.RP_GridViewButton)
        Me.Report_Control_GroupBox2.Controls.Add(Me.RP_SettingButton)
        Me.Report_Control_GroupBox2.Location = New System.Drawing.Point(160, 3)
        Me.Report_Control_GroupBox2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Report_Control_GroupBox2.Name = "Report_Control_GroupBox2"
        Me.Report_Control_GroupBox2.Padding = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Report_Control_GroupBox2.Size = New System.Drawing.Size(421, 53)
        Me.Report_Control_GroupBox2.TabIndex = 318
        Me.Report_Control_GroupBox2.TabStop = False
        Me.Report_Control_GroupBox2.Text = "Control"
        '
        'RP_Exp_XLSX_Mail
        '
        Me.RP_Exp_XLSX_Mail.Enabled = False
        Me.RP_Exp_XLSX_Mail.Font = New System.Drawing.Font("Arial Narrow", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RP_Exp_XLSX_Mail.Location = New System.Drawing.Point(193, 15)
        Me.RP_Exp_XLSX_Mail.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RP_Exp_XLSX_Mail.Name = "RP_Exp_XLSX_Mail"
        Me.RP_Exp_XLSX_Mail.Size = New System.Drawing.Size(35, 35)
        Me.RP_Exp_XLSX_Mail.TabIndex = 5
        Me.RP_Exp_XLSX_Mail.Text = "Mail xlsx"
        Me.RP_Exp_XLSX_Mail.UseVisualStyleBackColor = True
        '
        'RP_Exp_XLSX
        '
        Me.RP_Exp_XLSX.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RP_Exp_XLSX.Location = New System.Drawing.Point(156, 15)
        Me.RP_Exp_XLSX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RP_Exp_XLSX.Name = "RP_Exp_XLSX"
        Me.RP_Exp_XLSX.Size = New System.Drawing.Size(35, 35)
        Me.RP_Exp_XLSX.TabIndex = 4
        Me.RP_Exp_XLSX.Text = "xlsx"
        Me.RP_Exp_XLSX.UseVisualStyleBackColor = True
        '
        'DeleteAllButton5
        '
        Me.DeleteAllButton5.Enabled = False
        Me.DeleteAllButton5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteAllButton5.Location = New System.Drawing.Point(461, 79)
        Me.DeleteAllButton5.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.DeleteAllButton5.Name = "DeleteAllButton5"
        Me.DeleteAllButton5.Size = New System.Drawing.Size(35, 35)
        Me.DeleteAllButton5.TabIndex = 307
        Me.DeleteAllButton5.Text = "Delete All"
        Me.DeleteAllButton5.UseVisualStyleBackColor = True
        Me.DeleteAllButton5.Visible = False
        '
        'DayRadioButton2
        '
        Me.DayRadioButton2.AutoSize = True
        Me.DayRadioButton2.Enabled = False
        Me.DayRadioButton2.Location = New System.Drawing.Point(236, 29)
        Me.DayRadioButton2.Margin = New System.Windows.Forms.Padding(2)
        Me.DayRadioButton2.Name = "DayRadioButton2"
        Me.DayRadioButton2.Size = New System.Drawing.Size(76, 17)
        Me.DayRadioButton2.TabIndex = 6
        Me.DayRadioButton2.Text = "Day Graph"
        Me.DayRadioButton2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(524, 74)
        Me.Button1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(35, 35)
        Me.Button1.TabIndex = 9
        Me.Button1.Tag = "New"
        Me.Button1.Text = "Report"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'MonthRadioButton1
        '
        Me.MonthRadioButton1.AutoSize = True
        Me.MonthRadioButton1.Checked = True
        Me.MonthRadioButton1.Enabled = False
        Me.MonthRadioButton1.Location = New System.Drawing.Point(236, 10)
        Me.MonthRadioButton1.Margin = New System.Windows.Forms.Padding(2)
        Me.MonthRadioButton1.Name = "MonthRadioButton1"
        Me.MonthRadioButton1.Size = New System.Drawing.Size(87, 17)
        Me.MonthRadioButton1.TabIndex = 7
        Me.MonthRadioButton1.TabStop = True
        Me.MonthRadioButton1.Text = "Month Graph"
        Me.MonthRadioButton1.UseVisualStyleBackColor = True
        '
        'PrintView_Btn
        '
        Me.PrintView_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintView_Btn.ForeColor = System.Drawing.Color.DarkOrchid
        Me.PrintView_Btn.Location = New System.Drawing.Point(339, 13)
        Me.PrintView_Btn.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PrintView_Btn.Name = "PrintView_Btn"
        Me.PrintView_Btn.Size = New System.Drawing.Size(35, 35)
        Me.PrintView_Btn.TabIndex = 39
        Me.PrintView_Btn.Text = "Print View"
        Me.PrintView_Btn.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.PrintView_Btn.UseVisualStyleBackColor = True
        Me.PrintView_Btn.Visible = False
        '
        'Print_Btn
        '
        Me.Print_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print_Btn.Location = New System.Drawing.Point(379, 14)
        Me.Print_Btn.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Print_Btn.Name = "Print_Btn"
        Me.Print_Btn.Size = New System.Drawing.Size(35, 35)
        Me.Print_Btn.TabIndex = 4
        Me.Print_Btn.Text = "Print"
        Me.Print_Btn.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Print_Btn.UseVisualStyleBackColor = True
        '
        'RP_Filter_Button
        '
        Me.RP_Filter_Button.Font = New System.Drawing.Font("Arial Narrow", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RP_Filter_Button.Location = New System.Drawing.Point(440, 79)
        Me.RP_Filter_Button.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RP_Filter_Button.Name = "RP_Filter_Button"
        Me.RP_Filter_Button.Size = New System.Drawing.Size(35, 35)
        Me.RP_Filter_Button.TabIndex = 3
        Me.RP_Filter_Button.Text = "Filter"
        Me.RP_Filter_Button.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RP_Filter_Button.UseVisualStyleBackColor = True
        '
        'RP_CopyButton
        '
        Me.RP_CopyButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RP_CopyButton.Location = New System.Drawing.Point(42, 14)
        Me.RP_CopyButton.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RP_CopyButton.Name = "RP_CopyButton"
        Me.RP_CopyButton.Size = New System.Drawing.Size(35, 35)
        Me.RP_CopyButton.TabIndex = 1
        Me.RP_CopyButton.Text = "Copy"
        Me.RP_CopyButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RP_CopyButton.UseVisualStyleBackColor = True
        '
        'RP_GraphButton
        '
        Me.RP_GraphButton.Enabled = False
        Me.RP_GraphButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RP_GraphButton.Location = New System.Drawing.Point(119, 15)
        Me.RP_GraphButton.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RP_GraphButton.Name = "RP_GraphButton"
        Me.RP_GraphButton.Size = New System.Drawing.Size(35, 35)
        Me.RP_GraphButton.TabIndex = 3
        Me.RP_GraphButton.Text = "Graph"
        Me.RP_GraphButton.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RP_GraphButton.UseVisualStyleBackColor = True
        '
        'RP_GridViewButton
        '
        Me.RP_GridViewButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RP_GridViewButton.Location = New System.Drawing.Point(4, 14)
        Me.RP_GridViewButton.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RP_GridViewButton.Name = "RP_GridViewButton"
        Me.RP_GridViewButton.Size = New System.Drawing.Size(35, 35)
        Me.RP_GridViewButton.TabIndex = 0
        Me.RP_GridViewButton.Tag = "Grid"
        Me.RP_GridViewButton.Text = "Grid"
        Me.RP_GridViewButton.UseVisualStyleBackColor = True
        '
        'RP_SettingButton
        '
        Me.RP_SettingButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RP_SettingButton.Location = New System.Drawing.Point(80, 14)
        Me.RP_SettingButton.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RP_SettingButton.Name = "RP_SettingButton"
        Me.RP_SettingButton.Size = New System.Drawing.Size(35, 35)
        Me.RP_SettingButton.TabIndex = 2
        Me.RP_SettingButton.Tag = "New"
        Me.RP_SettingButton.Text = "Setting"
        Me.RP_SettingButton.UseVisualStyleBackColor = True
        '
        'RP_To_DateTimePicker
        '
        Me.RP_To_DateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RP_To_DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.RP_To_DateTimePicker.Location = New System.Drawing.Point(52, 30)
        Me.RP_To_DateTimePicker.Name = "RP_To_DateTimePicker"
        Me.RP_To_DateTimePicker.Size = New System.Drawing.Size(104, 22)
        Me.RP_To_DateTimePicker.TabIndex = 317
        '
        'To_Label
        '
        Me.To_Label.AutoSize = True
        Me.To_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.To_Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.To_Label.Location = New System.Drawing.Point(23, 34)
        Me.To_Label.Name = "To_Label"
        Me.To_Label.Size = New System.Drawing.Size(26, 16)
        Me.To_Label.TabIndex = 320
        Me.To_Label.Text = "To"
        '
        'RP_From_DateTimePicker
        '
        Me.RP_From_DateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RP_From_DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.RP_From_DateTimePicker.Location = New System.Drawing.Point(53, 6)
        Me.RP_From_DateTimePicker.Name = "RP_From_DateTimePicker"
        Me.RP_From_DateTimePicker.Size = New System.Drawing.Size(103, 22)
        Me.RP_From_DateTimePicker.TabIndex = 316
        '
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
