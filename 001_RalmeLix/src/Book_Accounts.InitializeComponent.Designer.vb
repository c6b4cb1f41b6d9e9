' Plain designer code for Book_Accounts: it creates every declared control, parents the ones the
' code uses, and gives the grids the columns the code reads, in the order it reads them.
Partial Class Book_Accounts

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.cboPrinter = New System.Windows.Forms.ComboBox()
        Me.ChequeDefaultSetting_Button = New System.Windows.Forms.Button()
        Me.SaveSettingButton = New System.Windows.Forms.Button()
        Me.BankNameLabelSave = New System.Windows.Forms.Label()
        Me.BankNameLabelPrint = New System.Windows.Forms.Label()
        Me.ClosePanel2Button = New System.Windows.Forms.Button()
        Me.BB_Prt_Setting = New System.Windows.Forms.Button()
        Me.BB_Print_Button = New System.Windows.Forms.Button()
        Me.BB_Panel2 = New System.Windows.Forms.Panel()
        Me.Item_Count_LBox = New System.Windows.Forms.ListBox()
        Me.UniqueKey_Item_ListBox = New System.Windows.Forms.ListBox()
        Me.Item_DG = New System.Windows.Forms.DataGridView()
        Me.BB_DataGridView = New System.Windows.Forms.DataGridView()
        Me.BB_CV_ListBox = New System.Windows.Forms.ListBox()
        Me.Unikey_ListBox = New System.Windows.Forms.ListBox()
        Me.BB_Out_ListBox = New System.Windows.Forms.ListBox()
        Me.De_ControlButton = New System.Windows.Forms.Button()
        Me.DD_Temp_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.BB_Setting_GB = New System.Windows.Forms.GroupBox()
        Me.FontNameComboBox = New System.Windows.Forms.ComboBox()
        Me.FontSizeComboBox = New System.Windows.Forms.ComboBox()
        Me.De_FontSizeName_LB = New System.Windows.Forms.Label()
        Me.Help_Button01 = New System.Windows.Forms.Button()
        Me.ToolTip_ALL = New System.Windows.Forms.ToolTip(Me.components)
        Me.BB_RowHeight_TB = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.FormatedTranNo_CB = New System.Windows.Forms.CheckBox()
        Me.BB_ResetButton = New System.Windows.Forms.Button()
        Me.BB_Vendor_Pur_ListBox = New System.Windows.Forms.ListBox()
        Me.BB_Vendor_DataGridView = New System.Windows.Forms.DataGridView()
        Me.Colse_Button_BB_Setting = New System.Windows.Forms.Button()
        Me.Save_Button_BB_Setting = New System.Windows.Forms.Button()
        Me.BB_Setting_LB = New System.Windows.Forms.Label()
        Me.BB_Setting_DataGridView = New System.Windows.Forms.DataGridView()
        Me.B_Col_Name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.B_Col_DisplayName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.B_DayValue = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.B_ColWidth = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.B_Visiable = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BB_Setting_Show_DataGridView = New System.Windows.Forms.DataGridView()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.BB_PrintView = New System.Windows.Forms.Button()
        Me.BPBR_ViewALL_Button = New System.Windows.Forms.Button()
        Me.BB_VCName_TextBox = New System.Windows.Forms.TextBox()
        Me.RP_To_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.RP_From_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.RP_2_ReportMainDataGridView = New System.Windows.Forms.DataGridView()
        Me.Jr_RP_Filter_LB = New System.Windows.Forms.ListBox()
        Me.JrR_DG_CrAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JrR_DG_DrAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JrR_DG_AcNo2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JrR_DG_AcNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JrR_DG_Narration = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JrR_DG_AcName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JrR_DG_Entry = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JrR_DG_Type = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JrR_DG_No = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.BPBR_ViewSingle_Button = New System.Windows.Forms.Button()
        Me.BB_VC_Code_TextBox = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.BB_CV_CodeListBox = New System.Windows.Forms.ListBox()
        Me.JrR_DG_Dated = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RP_Jr_XLSButton = New System.Windows.Forms.Button()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.RP_Filter_ACNo_LB = New System.Windows.Forms.Label()
        Me.Jr_RP_Filter_CB = New System.Windows.Forms.ComboBox()
        Me.RP_Filter_LB = New System.Windows.Forms.Label()
        Me.RP_Jr_ViewButton5 = New System.Windows.Forms.Button()
        Me.RP_Jr_CopyButton = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Jr_RP_TypeComboBox1 = New System.Windows.Forms.ComboBox()
        Me.RP_ReportMain_Panel7 = New System.Windows.Forms.Panel()
        Me.RP_ReportMainDataGridView = New System.Windows.Forms.DataGridView()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.OB_SaveButton = New System.Windows.Forms.Button()
        Me.ListVisible_LB = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.De_PageEndRow_TB = New System.Windows.Forms.TextBox()
        Me.Color_ListBox1 = New System.Windows.Forms.ListBox()
        Me.De_Area = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.De_Print_M_DG_SL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.View_Name_Label = New System.Windows.Forms.Label()
        Me.AutoAdjustHeight_LB = New System.Windows.Forms.Label()
        Me.Row_ListBox = New System.Windows.Forms.ListBox()
        Me.PrintPageNo_LB = New System.Windows.Forms.Label()
        Me.PrintCopy_LB = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Save_XML_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Load_XML_File_Btn = New System.Windows.Forms.Button()
        Me.Saved_XML_File_CB = New System.Windows.Forms.ComboBox()
        Me.PrintSetup_DataGridView_Show = New System.Windows.Forms.DataGridView()
        Me.De_Print_M_DG_Name = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.De_ItemPrint_IGap = New System.Windows.Forms.TextBox()
        Me.De_Print_M_DG_RsW_Data = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.De_Print_M_DG_All_Page_LastPage = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.De_Addl = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.De_Print_M_DG_Alignment = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.De_Print_M_DG_X = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ListAccount_DG_Test = New System.Windows.Forms.DataGridView()
        Me.De_Print_M_DG_Y = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.De_Print_M_DG_Width = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.De_Print_M_DG_Height = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ALL_Help_GroupBox = New System.Windows.Forms.GroupBox()
        Me.ALL_Help_TB = New System.Windows.Forms.Label()
        Me.ALLHelp_Close_Button = New System.Windows.Forms.Button()
        Me.De_Print_M_DG_FontSize = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.De_Print_M_DG_Font = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.De_Print_M_DG_FontStyle = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.De_Print_M_DG_FontColor = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.De_Print_M_DG_BG_Color = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Balance_DataGridView = New System.Windows.Forms.DataGridView()
        Me.De_Print_M_DG_RowAdj = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.De_Add_Gap_LB = New System.Windows.Forms.Label()
        Me.Cust_DataGridView = New System.Windows.Forms.DataGridView()
        Me.CY_Label = New System.Windows.Forms.Label()
        Me.ListAccount_DG = New System.Windows.Forms.DataGridView()
        Me.Ld_AccountNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ld_AccountNo_2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ld_Name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ld_Ledger = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jr_OustandingDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Jr_TranAmt_DataGridView = New System.Windows.Forms.DataGridView()
        Me.Ld_LedgerDatagridView = New System.Windows.Forms.DataGridView()
        Me.De_Print_M_DG_PostFix = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.De_ItemPrint_Gap = New System.Windows.Forms.TextBox()
        Me.Prn_Header1_TB = New System.Windows.Forms.TextBox()
        Me.Label222 = New System.Windows.Forms.Label()
        Me.Prn_Header2_TB = New System.Windows.Forms.TextBox()
        Me.Label223 = New System.Windows.Forms.Label()
        Me.Prn_Middle1_TB = New System.Windows.Forms.TextBox()
        Me.Label220 = New System.Windows.Forms.Label()
        Me.Prn_Middle2_TB = New System.Windows.Forms.TextBox()
        Me.Label221 = New System.Windows.Forms.Label()
        Me.Prn_Footer1_TB = New System.Windows.Forms.TextBox()
        Me.Label219 = New System.Windows.Forms.Label()
        Me.Prn_Footer2_TB = New System.Windows.Forms.TextBox()
        Me.Label218 = New System.Windows.Forms.Label()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.De_Corp_PageCutoffRow = New System.Windows.Forms.TextBox()
        Me.ColorListView_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Close_Button_PrintSetup = New System.Windows.Forms.Button()
        Me.Label175 = New System.Windows.Forms.Label()
        Me.De_Footer_Start_TB = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.De_PrintSetup_Top = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.De_PrintSetup_Left = New System.Windows.Forms.TextBox()
        Me.De_AdjBG_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.PrintLandScape_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Balance_Show_GB = New System.Windows.Forms.GroupBox()
        Me.LedgerView_ListBox = New System.Windows.Forms.ListBox()
        Me.Ld_2LedgerDatagridView = New System.Windows.Forms.DataGridView()
        Me.Ld_LedgerDatagridView_all = New System.Windows.Forms.DataGridView()
        Me.JrNo_Recd_ListBox = New System.Windows.Forms.ListBox()
        Me.JJR_Details_DataGridView = New System.Windows.Forms.DataGridView()
        Me.Jr_ListBox = New System.Windows.Forms.ListBox()
        Me.All_Ledger_Ac_No_ListBox = New System.Windows.Forms.ListBox()
        Me.All_Ledger_Ac_End_ListBox = New System.Windows.Forms.ListBox()
        Me.All_Ledger_Ac_Start_ListBox = New System.Windows.Forms.ListBox()
        Me.Add_ListAccount_DG = New System.Windows.Forms.DataGridView()
        Me.ALd_AccountNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ALd_AccountNo_2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ALd_Name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ALd_Ledger = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bal_Dr_ListBox = New System.Windows.Forms.ListBox()
        Me.Bal_Cr_DataGridView = New System.Windows.Forms.DataGridView()
        Me.Bal_Dr_DataGridView = New System.Windows.Forms.DataGridView()
        Me.B_AccountName_LB = New System.Windows.Forms.Label()
        Me.B_AccountNo_LB = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Save_Button_PrintSetup = New System.Windows.Forms.Button()
        Me.De_ItemPrintStart_TB = New System.Windows.Forms.TextBox()
        Me.GroupBox_Rpt_Setup = New System.Windows.Forms.GroupBox()
        Me.Printing_DView = New System.Windows.Forms.DataGridView()
        Me.De_PrintSetup_Main_DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.De_Print_M_DG_Type = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.De_Print_M_DG_TextName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.De_Print_M_DG_FDDataText = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ChangeTimer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Period_xls_Btn = New System.Windows.Forms.Button()
        Me.Led_Stmt_PrtSetup_Btn = New System.Windows.Forms.Button()
        Me.Led_Stmt_Print_Btn = New System.Windows.Forms.Button()
        Me.Led_Stmt_PV_Btn = New System.Windows.Forms.Button()
        Me.Ledger_Print_Setup_Btn = New System.Windows.Forms.Button()
        Me.Ledge_Print_Btn = New System.Windows.Forms.Button()
        Me.Ledger_Preview_Btn = New System.Windows.Forms.Button()
        Me.Ld_XlsxButton2 = New System.Windows.Forms.Button()
        Me.PrintReportView = New System.Windows.Forms.Button()
        Me.Option_ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Ld_CopyButton2 = New System.Windows.Forms.Button()
        Me.CellMa_Text = New System.Windows.Forms.TextBox()
        Me.Ld_ViewButton1 = New System.Windows.Forms.Button()
        Me.Jr_Pay_Panel5 = New System.Windows.Forms.Panel()
        Me.Jr_Pay_Save_DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Jr_Pay_S_No = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jr_Pay_S_DatedShort = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jr_Pay_S_Transaction = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jr_Pay_S_Dated = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jr_Pay_S_PayAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jr_Pay_S_Details = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jr_Pay_Main_DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Where_Querry_TextBox = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.PayAmt_LB = New System.Windows.Forms.Label()
        Me.VC_N0_LB = New System.Windows.Forms.Label()
        Me.VC_ADDRESS_GST_LB = New System.Windows.Forms.Label()
        Me.VC_NAME_LB = New System.Windows.Forms.Label()
        Me.Total_Pending_LB = New System.Windows.Forms.Label()
        Me.Total_Ledger_LB = New System.Windows.Forms.Label()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Remove_Selected_Button = New System.Windows.Forms.Button()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Jr_BaseValueTOT_LB = New System.Windows.Forms.Label()
        Me.Jr_BalValueBAL_LB = New System.Windows.Forms.Label()
        Me.Cheque_GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBox_Ms = New System.Windows.Forms.CheckBox()
        Me.CheckBox_AccontPayee = New System.Windows.Forms.CheckBox()
        Me.CheqPrint_Button = New System.Windows.Forms.Button()
        Me.ChequePrintSetupButton = New System.Windows.Forms.Button()
        Me.ChequePrintPreview_Button = New System.Windows.Forms.Button()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Jr_BalValue_LB = New System.Windows.Forms.Label()
        Me.Jr_BaseValue_LB = New System.Windows.Forms.Label()
        Me.Jr_PaymentCloseButton = New System.Windows.Forms.Button()
        Me.Jr_VC_Code_LB = New System.Windows.Forms.Label()
        Me.Chq_DateTimePicker2 = New System.Windows.Forms.DateTimePicker()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Jr_DetailsComboBox3 = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Jr_ChqNo_TB = New System.Windows.Forms.TextBox()
        Me.Free_Select_CkBox = New System.Windows.Forms.CheckBox()
        Me.ChqDateSameofVoucher_CB = New System.Windows.Forms.CheckBox()
        Me.Jr_All_OutStanding_Button = New System.Windows.Forms.Button()
        Me.Jr_Show_Payment_button = New System.Windows.Forms.Button()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.PrintCorporateNonFormatInvoice = New System.Drawing.Printing.PrintDocument()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.LD_FY_End_To_1 = New System.Windows.Forms.Label()
        Me.AH_Save_AccountHead_Button = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.AH_MainHead_No_TB = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.AH_MainHead_Name_TB = New System.Windows.Forms.TextBox()
        Me.AH_AccountHead_No_TB = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.AH_AccountHead_Name_TB = New System.Windows.Forms.TextBox()
        Me.AH_Save_SubAccount_Button = New System.Windows.Forms.Button()
        Me.AH_SubAccount_No_TB = New System.Windows.Forms.TextBox()
        Me.AH_SubAccountHead_No_TB = New System.Windows.Forms.TextBox()
        Me.AH_SubAccount_Name_TB = New System.Windows.Forms.TextBox()
        Me.AH_SubAccountHead_Name_TB = New System.Windows.Forms.TextBox()
        Me.HeadList2_DG2 = New System.Windows.Forms.DataGridView()
        Me.HeadList_DG = New System.Windows.Forms.DataGridView()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.AH_DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Check_ListViewAC = New System.Windows.Forms.ListBox()
        Me.Verndor_Details_DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Ref_ListBox4 = New System.Windows.Forms.ListBox()
        Me.Unique_ListBox3 = New System.Windows.Forms.ListBox()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.VerticleorHorizontal = New System.Windows.Forms.CheckBox()
        Me.Ld_Ledger_ListBox = New System.Windows.Forms.ListBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.FA_GLSUM_ALL_DataGridView = New System.Windows.Forms.DataGridView()
        Me.StView_Panel = New System.Windows.Forms.Panel()
        Me.Ld_CopyStatementButton = New System.Windows.Forms.Button()
        Me.LD_FullStatement_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Ld_ViewDate_From = New System.Windows.Forms.DateTimePicker()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Ld_ViewDate_To = New System.Windows.Forms.DateTimePicker()
        Me.Ld_ViewStatementButton = New System.Windows.Forms.Button()
        Me.Check_Prev_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Check_Current_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Ld_Diff_Fd_StdDt_LD = New System.Windows.Forms.Label()
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.FA_BS_DataGridView = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn17 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn18 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn19 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn20 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FA_PL_DataGridView = New System.Windows.Forms.DataGridView()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.FA_TB_DataGridView = New System.Windows.Forms.DataGridView()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.FA_Xlsx_Button = New System.Windows.Forms.Button()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Ason_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Prt_Setup_FA_Btn = New System.Windows.Forms.Button()
        Me.PrintView_FA_Btn = New System.Windows.Forms.Button()
        Me.Print_FA_Btn = New System.Windows.Forms.Button()
        Me.Copy_FN_Button10 = New System.Windows.Forms.Button()
        Me.TabControl3 = New System.Windows.Forms.TabControl()
        Me.TabPage16 = New System.Windows.Forms.TabPage()
        Me.Error_ListBox = New System.Windows.Forms.ListBox()
        Me.ErrorFind_Button5 = New System.Windows.Forms.Button()
        Me.Error_Credit_DataGridView = New System.Windows.Forms.DataGridView()
        Me.Error_Debit_DataGridView = New System.Windows.Forms.DataGridView()
        Me.Error_ListBox3 = New System.Windows.Forms.ListBox()
        Me.Current_Tab_Text_Label = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.SL_Col_Cr_Amt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CloseGet_OTButton = New System.Windows.Forms.Button()
        Me.Ld_Item_DataGridView = New System.Windows.Forms.DataGridView()
        Me.DG_PaymentAgainst = New System.Windows.Forms.DataGridView()
        Me.Payview_TextBox = New System.Windows.Forms.TextBox()
        Me.Ld_Statement_DG_D = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn21 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn22 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ld_Statement_DG = New System.Windows.Forms.DataGridView()
        Me.SL_Col_Date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SL_Col_Partiuclar = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SL_Col_Details = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SL_Col_Dr_Amt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateInt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SL_Col_Bal_Amt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ld_Item_Panel = New System.Windows.Forms.GroupBox()
        Me.LD_FY_Start_From_1 = New System.Windows.Forms.Label()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Comm_Statement_DG = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn32 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ld_MainDataGridView = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ledger_TabControl = New System.Windows.Forms.TabControl()
        Me.TabPage_LedgerView = New System.Windows.Forms.TabPage()
        Me.LD_Tran_Particular_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Ld_AccountNo_2_TB = New System.Windows.Forms.TextBox()
        Me.LProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Ld_AccountNo_TB = New System.Windows.Forms.TextBox()
        Me.TabPage_Ledger_Details = New System.Windows.Forms.TabPage()
        Me.LedgerName_LB = New System.Windows.Forms.Label()
        Me.Trans_or_Journal_TextBox = New System.Windows.Forms.TextBox()
        Me.LD_Unique_TextBox = New System.Windows.Forms.TextBox()
        Me.vvvvPanel2 = New System.Windows.Forms.Panel()
        Me.LD_Copy_LB = New System.Windows.Forms.Label()
        Me.LD_FY_Start = New System.Windows.Forms.Label()
        Me.Ld_ViewAccountNo_2_TB = New System.Windows.Forms.TextBox()
        Me.LD_FY_End = New System.Windows.Forms.Label()
        Me.Temp_LD_SV_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.Next_Button = New System.Windows.Forms.Button()
        Me.Previous_Button = New System.Windows.Forms.Button()
        Me.DrLock_LB = New System.Windows.Forms.Label()
        Me.CrLock_LB = New System.Windows.Forms.Label()
        Me.Jr_JournalPanel2 = New System.Windows.Forms.Panel()
        Me.Jr_JustTotal_LB = New System.Windows.Forms.Label()
        Me.Jr_CreditTotal_LB = New System.Windows.Forms.Label()
        Me.Jr_DebitTotal_LB = New System.Windows.Forms.Label()
        Me.CellMa = New System.Windows.Forms.TextBox()
        Me.Jr_Journal_DataGridView = New System.Windows.Forms.DataGridView()
        Me.Jr_DGMain_DrCr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jr_AmtCrDr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jr_DGMain_ACName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jr_DGMain_Narration = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jr_DGMain_ACNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jr_DGMain_ACNo2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jr_DGMain_DebitAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jr_DGMain_CreditAmount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jr_DGMain_Amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NewNoLB = New System.Windows.Forms.Label()
        Me.Vr_Print_Setup_Btn = New System.Windows.Forms.Button()
        Me.De_ReportButton = New System.Windows.Forms.Button()
        Me.NewDocumentButton = New System.Windows.Forms.Button()
        Me.PrintButton = New System.Windows.Forms.Button()
        Me.PrintPreviewButton = New System.Windows.Forms.Button()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.ModifyButton = New System.Windows.Forms.Button()
        Me.NewButton = New System.Windows.Forms.Button()
        Me.De_CancelButton = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Jr_TypeComboBox = New System.Windows.Forms.ComboBox()
        Me.JournalNo = New System.Windows.Forms.TextBox()
        Me.Jr_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.LASTYEAR_GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Save_LastYear_Close_Button10 = New System.Windows.Forms.Button()
        Me.Close_Last_YrLabel25 = New System.Windows.Forms.Label()
        Me.Closing_Bal_DataGridView = New System.Windows.Forms.DataGridView()
        Me.COB_MDG_AccountName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COB_MDG_AcNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COB_MDG_AcNo2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COB_MDG_AmountDr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.COB_MDG_AmountCr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LastYearClosing = New System.Windows.Forms.Button()
        Me.OB_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.OB_MPanel2 = New System.Windows.Forms.Panel()
        Me.OB_Tot_Panel2 = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.OB_OpenDiff_Cr_LB = New System.Windows.Forms.Label()
        Me.OB_TotalDr_LB = New System.Windows.Forms.Label()
        Me.OB_OpenDiff_Dr_LB = New System.Windows.Forms.Label()
        Me.OB_TotalCr_LB = New System.Windows.Forms.Label()
        Me.OB_Total_LB = New System.Windows.Forms.Label()
        Me.CellMa2 = New System.Windows.Forms.TextBox()
        Me.OB_MainDataGridView = New System.Windows.Forms.DataGridView()
        Me.OB_MDG_AccountName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OB_MDG_AcNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OB_MDG_AcNo2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OB_MDG_AmountDr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OB_MDG_AmountCr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Dg_Print_Doc = New System.Drawing.Printing.PrintDocument()
        Me.FA_ACName_DG = New System.Windows.Forms.DataGridView()
        Me.OpeningBal_DG = New System.Windows.Forms.DataGridView()
        Me.Back_GroupBox = New System.Windows.Forms.GroupBox()
        Me.Temp_DG = New System.Windows.Forms.DataGridView()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.AH_NewSubAccount_Button = New System.Windows.Forms.Button()
        Me.ListSave_Cbx = New System.Windows.Forms.CheckBox()
        Me.ListSave_RTBx = New System.Windows.Forms.RichTextBox()
        Me.CurrentAC_Name = New System.Windows.Forms.Label()
        Me.DrillMain_GB = New System.Windows.Forms.GroupBox()
        Me.DrillMain_GB_Close_Btn = New System.Windows.Forms.Button()
        Me.Month_Drill_TabControl = New System.Windows.Forms.TabControl()
        Me.DrillMain_Page = New System.Windows.Forms.TabPage()
        Me.DH_Xls_Btn = New System.Windows.Forms.Button()
        Me.DH_Copy_Data_Btn = New System.Windows.Forms.Button()
        Me.Month_DG = New System.Windows.Forms.DataGridView()
        Me.MDG_Month = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MDG_Dr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MDG_Cr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MDG_Balance = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MDG_CD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MDG_Start_Date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DrillGraph_Page = New System.Windows.Forms.TabPage()
        Me.DH_Copy_Graph_Btn = New System.Windows.Forms.Button()
        Me.Chart1 = New System.Windows.Forms.DataVisualization.Charting.Chart()
        Me.KKPanel4 = New System.Windows.Forms.Panel()
        Me.FN_End_DTP = New System.Windows.Forms.DateTimePicker()
        Me.Drill_ACName_LB = New System.Windows.Forms.Label()
        Me.Drill_ACNo_LB = New System.Windows.Forms.Label()
        Me.MDrill_List = New System.Windows.Forms.ListBox()
        Me.Dril_Dr_DG = New System.Windows.Forms.DataGridView()
        Me.FN_Temp_DTP = New System.Windows.Forms.DateTimePicker()
        Me.Drill2_GB = New System.Windows.Forms.GroupBox()
        Me.Drill2_GB_Close_Btn = New System.Windows.Forms.Button()
        Me.CDe_Print_M_DG_FontSize = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CDe_Print_M_DG_FontStyle = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.CDe_Print_M_DG_FontColor = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.CDe_Print_M_DG_BG_Color = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.CDe_Print_M_DG_Alignment = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.CDe_Print_M_DG_RowAdj = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CDe_Print_M_DG_SL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CDe_Print_M_DG_Font = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Col_Comp = New System.Windows.Forms.TextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Row_Comp = New System.Windows.Forms.TextBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Col_Date = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Row_Date = New System.Windows.Forms.TextBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Col_RWord = New System.Windows.Forms.TextBox()
        Me.Height_RWord = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Width_RWord = New System.Windows.Forms.TextBox()
        Me.Row_RWord = New System.Windows.Forms.TextBox()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Col_Amount = New System.Windows.Forms.TextBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Row_Amount = New System.Windows.Forms.TextBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Col_Payee = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Row_Payee = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.RP_Exp_XLSX = New System.Windows.Forms.Button()
        Me.ItemList_CheckBox = New System.Windows.Forms.CheckBox()
        Me.BB_Copy_Button = New System.Windows.Forms.Button()
        Me.CDe_Print_M_DG_Height = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.CheqSet_Panel2 = New System.Windows.Forms.Panel()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Pay_Top = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Pay_Left = New System.Windows.Forms.TextBox()
        Me.COA_DG = New System.Windows.Forms.DataGridView()
        Me.CDe_Print_M_DG_Type = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.CDe_Print_M_DG_TextName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CDe_Print_M_DG_Name = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.CDe_Print_M_DG_RsW_Data = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.CDe_Print_M_DG_All_Page_LastPage = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.CDe_Print_M_DG_PostFix = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CDe_Print_M_DG_X = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CDe_Print_M_DG_Y = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CDe_Print_M_DG_Width = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Chq_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.ChePrint_PaperOrient_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Cheq_Main_DataGridView = New System.Windows.Forms.DataGridView()
        Me.J_COA = New System.Windows.Forms.TextBox()
        Me.AcPayee_IF_Text = New System.Windows.Forms.TextBox()
        Me.Pay_with_Ms_TextBox = New System.Windows.Forms.TextBox()
        Me.Chq_Amount = New System.Windows.Forms.TextBox()
        Me.RsWord_TextBox = New System.Windows.Forms.TextBox()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.ChequeNo_Text = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Pay_TextBox = New System.Windows.Forms.TextBox()
        Me.Drill2_DG = New System.Windows.Forms.DataGridView()
        Me.Drill2_Xls_Btn = New System.Windows.Forms.Button()
        Me.Drill2_Copy_Btn = New System.Windows.Forms.Button()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TB_Acno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Drill_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.MenuGroupBox = New System.Windows.Forms.Panel()
        Me.LoginPanel1 = New System.Windows.Forms.Panel()
        Me.Current_Master = New System.Windows.Forms.Label()
        Me.CategoryLB = New System.Windows.Forms.Label()
        Me.SystemNo = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.LoginPersonName = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.LoginTime = New System.Windows.Forms.Label()
        Me.Balance_GroupBox = New System.Windows.Forms.Panel()
        Me.Bottom_Panel = New System.Windows.Forms.Panel()
        Me.BPBR_Setup_TAB_Control = New System.Windows.Forms.TabControl()
        Me.Payment_Tabpage = New System.Windows.Forms.TabPage()
        Me.TabPage18 = New System.Windows.Forms.TabPage()
        Me.JBB_DataGridView = New System.Windows.Forms.DataGridView()
        Me.JBB_Account_No = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JBB_Account_Name = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.FA_Salaction_LB = New System.Windows.Forms.Label()
        Me.OB_2DecimalChange_Button = New System.Windows.Forms.Button()
        Me.Jr_Pay_M_SLNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jr_Pay_M_Transaction = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jr_Pay_M_No = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jr_Pay_M_Dated = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jr_Pay_M_Amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jr_Pay_M_BalAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jr_Pay_M_Select = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Jr_Pay_M_PayAmt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jr_Pay_M_F_Year = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jr_Pay_M_Date_y_m_d = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Jr_Pay_Details = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ShowPaymentDetails_Btn = New System.Windows.Forms.Button()
        Me.Bal_Account_Name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bal_Amount = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bal_Amount_Actual = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bal_Account_1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bal_Account_2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.De_VideoButton = New System.Windows.Forms.Button()
        Me.GoTo_Button = New System.Windows.Forms.Button()
        Me.Goto_ListBox = New System.Windows.Forms.ListBox()
        Me.Column1.Name = "Column1" : Me.Column1.HeaderText = "Particulars"
        Me.Column2.Name = "Column2" : Me.Column2.HeaderText = "Voucher"
        Me.Column3.Name = "Column3" : Me.Column3.HeaderText = "Date"
        Me.Column4.Name = "Column4" : Me.Column4.HeaderText = "Debit"
        Me.Column5.Name = "Column5" : Me.Column5.HeaderText = "Credit"
        Me.Column6.Name = "Column6" : Me.Column6.HeaderText = "Voucher No"
        Me.Column7.Name = "Column7" : Me.Column7.HeaderText = "Narration"
        Me.Column8.Name = "Column8" : Me.Column8.HeaderText = "Balance"
        Me.Ld_MainDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6, Me.Column7, Me.Column8})
        Me.Ld_AccountNo.Name = "Ld_AccountNo" : Me.Ld_AccountNo.HeaderText = "Ac No"
        Me.Ld_AccountNo_2.Name = "Ld_AccountNo_2" : Me.Ld_AccountNo_2.HeaderText = "Ac No 2"
        Me.Ld_Name.Name = "Ld_Name" : Me.Ld_Name.HeaderText = "Account Name"
        Me.Ld_Ledger.Name = "Ld_Ledger" : Me.Ld_Ledger.HeaderText = "Ledger"
        Me.ListAccount_DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Ld_AccountNo, Me.Ld_AccountNo_2, Me.Ld_Name, Me.Ld_Ledger})
        Me.ALd_AccountNo.Name = "ALd_AccountNo" : Me.ALd_AccountNo.HeaderText = "Ac No"
        Me.ALd_AccountNo_2.Name = "ALd_AccountNo_2" : Me.ALd_AccountNo_2.HeaderText = "Ac No 2"
        Me.ALd_Name.Name = "ALd_Name" : Me.ALd_Name.HeaderText = "Account Name"
        Me.ALd_Ledger.Name = "ALd_Ledger" : Me.ALd_Ledger.HeaderText = "Ledger"
        Me.Add_ListAccount_DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ALd_AccountNo, Me.ALd_AccountNo_2, Me.ALd_Name, Me.ALd_Ledger})
        Me.Jr_DGMain_DrCr.Name = "Jr_DGMain_DrCr" : Me.Jr_DGMain_DrCr.HeaderText = "Dr/Cr"
        Me.Jr_AmtCrDr.Name = "Jr_AmtCrDr" : Me.Jr_AmtCrDr.HeaderText = "Amount"
        Me.Jr_DGMain_ACName.Name = "Jr_DGMain_ACName" : Me.Jr_DGMain_ACName.HeaderText = "Account Name"
        Me.Jr_DGMain_Narration.Name = "Jr_DGMain_Narration" : Me.Jr_DGMain_Narration.HeaderText = "Narration"
        Me.Jr_DGMain_ACNo.Name = "Jr_DGMain_ACNo" : Me.Jr_DGMain_ACNo.HeaderText = "Ac No"
        Me.Jr_DGMain_ACNo2.Name = "Jr_DGMain_ACNo2" : Me.Jr_DGMain_ACNo2.HeaderText = "Ac No 2"
        Me.Jr_DGMain_DebitAmount.Name = "Jr_DGMain_DebitAmount" : Me.Jr_DGMain_DebitAmount.HeaderText = "Debit"
        Me.Jr_DGMain_CreditAmount.Name = "Jr_DGMain_CreditAmount" : Me.Jr_DGMain_CreditAmount.HeaderText = "Credit"
        Me.Jr_DGMain_Amount.Name = "Jr_DGMain_Amount" : Me.Jr_DGMain_Amount.HeaderText = "Total"
        Me.Jr_Journal_DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Jr_DGMain_DrCr, Me.Jr_AmtCrDr, Me.Jr_DGMain_ACName, Me.Jr_DGMain_Narration, Me.Jr_DGMain_ACNo, Me.Jr_DGMain_ACNo2, Me.Jr_DGMain_DebitAmount, Me.Jr_DGMain_CreditAmount, Me.Jr_DGMain_Amount})
        Me.Bal_Account_Name.Name = "Bal_Account_Name" : Me.Bal_Account_Name.HeaderText = "Account"
        Me.Bal_Amount.Name = "Bal_Amount" : Me.Bal_Amount.HeaderText = "Balance"
        Me.Bal_Amount_Actual.Name = "Bal_Amount_Actual" : Me.Bal_Amount_Actual.HeaderText = "Actual"
        Me.Bal_Account_1.Name = "Bal_Account_1" : Me.Bal_Account_1.HeaderText = "Ac No"
        Me.Bal_Account_2.Name = "Bal_Account_2" : Me.Bal_Account_2.HeaderText = "Ac No 2"
        Me.Balance_DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Bal_Account_Name, Me.Bal_Amount, Me.Bal_Amount_Actual, Me.Bal_Account_1, Me.Bal_Account_2})
        Me.Jr_Pay_M_SLNo.Name = "Jr_Pay_M_SLNo" : Me.Jr_Pay_M_SLNo.HeaderText = "SL"
        Me.Jr_Pay_M_Transaction.Name = "Jr_Pay_M_Transaction" : Me.Jr_Pay_M_Transaction.HeaderText = "Transaction"
        Me.Jr_Pay_M_No.Name = "Jr_Pay_M_No" : Me.Jr_Pay_M_No.HeaderText = "No"
        Me.Jr_Pay_M_Dated.Name = "Jr_Pay_M_Dated" : Me.Jr_Pay_M_Dated.HeaderText = "Dated"
        Me.Jr_Pay_M_Amount.Name = "Jr_Pay_M_Amount" : Me.Jr_Pay_M_Amount.HeaderText = "Bill Amount"
        Me.Jr_Pay_M_BalAmt.Name = "Jr_Pay_M_BalAmt" : Me.Jr_Pay_M_BalAmt.HeaderText = "Balance"
        Me.Jr_Pay_M_Select.Name = "Jr_Pay_M_Select" : Me.Jr_Pay_M_Select.HeaderText = "Select"
        Me.Jr_Pay_M_PayAmt.Name = "Jr_Pay_M_PayAmt" : Me.Jr_Pay_M_PayAmt.HeaderText = "Pay"
        Me.Jr_Pay_M_F_Year.Name = "Jr_Pay_M_F_Year" : Me.Jr_Pay_M_F_Year.HeaderText = "F.Year"
        Me.Jr_Pay_M_Date_y_m_d.Name = "Jr_Pay_M_Date_y_m_d" : Me.Jr_Pay_M_Date_y_m_d.HeaderText = "Date"
        Me.Jr_Pay_Details.Name = "Jr_Pay_Details" : Me.Jr_Pay_Details.HeaderText = "Details"
        Me.Jr_Pay_Main_DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Jr_Pay_M_SLNo, Me.Jr_Pay_M_Transaction, Me.Jr_Pay_M_No, Me.Jr_Pay_M_Dated, Me.Jr_Pay_M_Amount, Me.Jr_Pay_M_BalAmt, Me.Jr_Pay_M_Select, Me.Jr_Pay_M_PayAmt, Me.Jr_Pay_M_F_Year, Me.Jr_Pay_M_Date_y_m_d, Me.Jr_Pay_Details})
        Me.Jr_Pay_S_No.Name = "Jr_Pay_S_No" : Me.Jr_Pay_S_No.HeaderText = "No"
        Me.Jr_Pay_S_DatedShort.Name = "Jr_Pay_S_DatedShort" : Me.Jr_Pay_S_DatedShort.HeaderText = "Dated"
        Me.Jr_Pay_S_Transaction.Name = "Jr_Pay_S_Transaction" : Me.Jr_Pay_S_Transaction.HeaderText = "Transaction"
        Me.Jr_Pay_S_Dated.Name = "Jr_Pay_S_Dated" : Me.Jr_Pay_S_Dated.HeaderText = "Date"
        Me.Jr_Pay_S_PayAmount.Name = "Jr_Pay_S_PayAmount" : Me.Jr_Pay_S_PayAmount.HeaderText = "Paid"
        Me.Jr_Pay_S_Details.Name = "Jr_Pay_S_Details" : Me.Jr_Pay_S_Details.HeaderText = "Details"
        Me.Jr_Pay_Save_DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Jr_Pay_S_No, Me.Jr_Pay_S_DatedShort, Me.Jr_Pay_S_Transaction, Me.Jr_Pay_S_Dated, Me.Jr_Pay_S_PayAmount, Me.Jr_Pay_S_Details})
        Me.JBB_Account_No.Name = "JBB_Account_No" : Me.JBB_Account_No.HeaderText = "Ac No"
        Me.JBB_Account_Name.Name = "JBB_Account_Name" : Me.JBB_Account_Name.HeaderText = "Bank / Cash Account"
        Me.JBB_DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.JBB_Account_No, Me.JBB_Account_Name})
        Me.OB_MDG_AccountName.Name = "OB_MDG_AccountName" : Me.OB_MDG_AccountName.HeaderText = "Account Name"
        Me.OB_MDG_AcNo.Name = "OB_MDG_AcNo" : Me.OB_MDG_AcNo.HeaderText = "Ac No"
        Me.OB_MDG_AcNo2.Name = "OB_MDG_AcNo2" : Me.OB_MDG_AcNo2.HeaderText = "Ac No 2"
        Me.OB_MDG_AmountDr.Name = "OB_MDG_AmountDr" : Me.OB_MDG_AmountDr.HeaderText = "Dr"
        Me.OB_MDG_AmountCr.Name = "OB_MDG_AmountCr" : Me.OB_MDG_AmountCr.HeaderText = "Cr"
        Me.OB_MainDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.OB_MDG_AccountName, Me.OB_MDG_AcNo, Me.OB_MDG_AcNo2, Me.OB_MDG_AmountDr, Me.OB_MDG_AmountCr})
        Me.COB_MDG_AccountName.Name = "COB_MDG_AccountName" : Me.COB_MDG_AccountName.HeaderText = "Account Name"
        Me.COB_MDG_AcNo.Name = "COB_MDG_AcNo" : Me.COB_MDG_AcNo.HeaderText = "Ac No"
        Me.COB_MDG_AcNo2.Name = "COB_MDG_AcNo2" : Me.COB_MDG_AcNo2.HeaderText = "Ac No 2"
        Me.COB_MDG_AmountDr.Name = "COB_MDG_AmountDr" : Me.COB_MDG_AmountDr.HeaderText = "Dr"
        Me.COB_MDG_AmountCr.Name = "COB_MDG_AmountCr" : Me.COB_MDG_AmountCr.HeaderText = "Cr"
        Me.Closing_Bal_DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.COB_MDG_AccountName, Me.COB_MDG_AcNo, Me.COB_MDG_AcNo2, Me.COB_MDG_AmountDr, Me.COB_MDG_AmountCr})
        Me.MDG_Month.Name = "MDG_Month" : Me.MDG_Month.HeaderText = "Month"
        Me.MDG_Dr.Name = "MDG_Dr" : Me.MDG_Dr.HeaderText = "Dr"
        Me.MDG_Cr.Name = "MDG_Cr" : Me.MDG_Cr.HeaderText = "Cr"
        Me.MDG_Balance.Name = "MDG_Balance" : Me.MDG_Balance.HeaderText = "Balance"
        Me.MDG_CD.Name = "MDG_CD" : Me.MDG_CD.HeaderText = "Dr/Cr"
        Me.MDG_Start_Date.Name = "MDG_Start_Date" : Me.MDG_Start_Date.HeaderText = "Start Date"
        Me.Month_DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MDG_Month, Me.MDG_Dr, Me.MDG_Cr, Me.MDG_Balance, Me.MDG_CD, Me.MDG_Start_Date})
        Me.B_Col_Name.Name = "B_Col_Name" : Me.B_Col_Name.HeaderText = "Column"
        Me.B_Col_DisplayName.Name = "B_Col_DisplayName" : Me.B_Col_DisplayName.HeaderText = "Display Name"
        Me.B_DayValue.Name = "B_DayValue" : Me.B_DayValue.HeaderText = "Days"
        Me.B_ColWidth.Name = "B_ColWidth" : Me.B_ColWidth.HeaderText = "Width"
        Me.B_Visiable.Name = "B_Visiable" : Me.B_Visiable.HeaderText = "Visible"
        Me.BB_Setting_DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.B_Col_Name, Me.B_Col_DisplayName, Me.B_DayValue, Me.B_ColWidth, Me.B_Visiable})
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1" : Me.DataGridViewTextBoxColumn1.HeaderText = "Account Name"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2" : Me.DataGridViewTextBoxColumn2.HeaderText = "Debit"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3" : Me.DataGridViewTextBoxColumn3.HeaderText = "Credit"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4" : Me.DataGridViewTextBoxColumn4.HeaderText = "Ledger"
        Me.TB_Acno.Name = "TB_Acno" : Me.TB_Acno.HeaderText = "Ac No"
        Me.FA_TB_DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.TB_Acno})
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5" : Me.DataGridViewTextBoxColumn5.HeaderText = "Dr Particulars"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6" : Me.DataGridViewTextBoxColumn6.HeaderText = "Ac No"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7" : Me.DataGridViewTextBoxColumn7.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn8.Name = "DataGridViewTextBoxColumn8" : Me.DataGridViewTextBoxColumn8.HeaderText = "Total"
        Me.DataGridViewTextBoxColumn9.Name = "DataGridViewTextBoxColumn9" : Me.DataGridViewTextBoxColumn9.HeaderText = "Cr Particulars"
        Me.DataGridViewTextBoxColumn10.Name = "DataGridViewTextBoxColumn10" : Me.DataGridViewTextBoxColumn10.HeaderText = "Ac No"
        Me.DataGridViewTextBoxColumn11.Name = "DataGridViewTextBoxColumn11" : Me.DataGridViewTextBoxColumn11.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn12.Name = "DataGridViewTextBoxColumn12" : Me.DataGridViewTextBoxColumn12.HeaderText = "Total"
        Me.FA_PL_DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6, Me.DataGridViewTextBoxColumn7, Me.DataGridViewTextBoxColumn8, Me.DataGridViewTextBoxColumn9, Me.DataGridViewTextBoxColumn10, Me.DataGridViewTextBoxColumn11, Me.DataGridViewTextBoxColumn12})
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13" : Me.DataGridViewTextBoxColumn13.HeaderText = "Liabilities"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14" : Me.DataGridViewTextBoxColumn14.HeaderText = "Ac No"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15" : Me.DataGridViewTextBoxColumn15.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16" : Me.DataGridViewTextBoxColumn16.HeaderText = "Total"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17" : Me.DataGridViewTextBoxColumn17.HeaderText = "Assets"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18" : Me.DataGridViewTextBoxColumn18.HeaderText = "Ac No"
        Me.DataGridViewTextBoxColumn19.Name = "DataGridViewTextBoxColumn19" : Me.DataGridViewTextBoxColumn19.HeaderText = "Amount"
        Me.DataGridViewTextBoxColumn20.Name = "DataGridViewTextBoxColumn20" : Me.DataGridViewTextBoxColumn20.HeaderText = "Total"
        Me.FA_BS_DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18, Me.DataGridViewTextBoxColumn19, Me.DataGridViewTextBoxColumn20})
        Me.SL_Col_Date.Name = "SL_Col_Date" : Me.SL_Col_Date.HeaderText = "Date"
        Me.SL_Col_Partiuclar.Name = "SL_Col_Partiuclar" : Me.SL_Col_Partiuclar.HeaderText = "Particular"
        Me.SL_Col_Details.Name = "SL_Col_Details" : Me.SL_Col_Details.HeaderText = "Details"
        Me.SL_Col_Dr_Amt.Name = "SL_Col_Dr_Amt" : Me.SL_Col_Dr_Amt.HeaderText = "Dr"
        Me.SL_Col_Cr_Amt.Name = "SL_Col_Cr_Amt" : Me.SL_Col_Cr_Amt.HeaderText = "Cr"
        Me.SL_Col_Bal_Amt.Name = "SL_Col_Bal_Amt" : Me.SL_Col_Bal_Amt.HeaderText = "Balance"
        Me.DateInt.Name = "DateInt" : Me.DateInt.HeaderText = "DateInt"
        Me.Ld_Statement_DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SL_Col_Date, Me.SL_Col_Partiuclar, Me.SL_Col_Details, Me.SL_Col_Dr_Amt, Me.SL_Col_Cr_Amt, Me.SL_Col_Bal_Amt, Me.DateInt})
        Me.DataGridViewTextBoxColumn21.Name = "DataGridViewTextBoxColumn21" : Me.DataGridViewTextBoxColumn21.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn22.Name = "DataGridViewTextBoxColumn22" : Me.DataGridViewTextBoxColumn22.HeaderText = "Particular"
        Me.DataGridViewTextBoxColumn23.Name = "DataGridViewTextBoxColumn23" : Me.DataGridViewTextBoxColumn23.HeaderText = "Dr"
        Me.DataGridViewTextBoxColumn24.Name = "DataGridViewTextBoxColumn24" : Me.DataGridViewTextBoxColumn24.HeaderText = "Cr"
        Me.DataGridViewTextBoxColumn25.Name = "DataGridViewTextBoxColumn25" : Me.DataGridViewTextBoxColumn25.HeaderText = "Balance"
        Me.Ld_Statement_DG_D.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn21, Me.DataGridViewTextBoxColumn22, Me.DataGridViewTextBoxColumn23, Me.DataGridViewTextBoxColumn24, Me.DataGridViewTextBoxColumn25})
        Me.DataGridViewTextBoxColumn26.Name = "DataGridViewTextBoxColumn26" : Me.DataGridViewTextBoxColumn26.HeaderText = "Date"
        Me.DataGridViewTextBoxColumn27.Name = "DataGridViewTextBoxColumn27" : Me.DataGridViewTextBoxColumn27.HeaderText = "Particular"
        Me.DataGridViewTextBoxColumn28.Name = "DataGridViewTextBoxColumn28" : Me.DataGridViewTextBoxColumn28.HeaderText = "Details"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29" : Me.DataGridViewTextBoxColumn29.HeaderText = "Dr"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30" : Me.DataGridViewTextBoxColumn30.HeaderText = "Cr"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31" : Me.DataGridViewTextBoxColumn31.HeaderText = "Balance"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32" : Me.DataGridViewTextBoxColumn32.HeaderText = "DateInt"
        Me.Comm_Statement_DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn26, Me.DataGridViewTextBoxColumn27, Me.DataGridViewTextBoxColumn28, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32})
        Me.JrR_DG_Dated.Name = "JrR_DG_Dated" : Me.JrR_DG_Dated.HeaderText = "Dated"
        Me.JrR_DG_No.Name = "JrR_DG_No" : Me.JrR_DG_No.HeaderText = "No"
        Me.JrR_DG_Type.Name = "JrR_DG_Type" : Me.JrR_DG_Type.HeaderText = "Type"
        Me.JrR_DG_Entry.Name = "JrR_DG_Entry" : Me.JrR_DG_Entry.HeaderText = "Entry"
        Me.JrR_DG_AcName.Name = "JrR_DG_AcName" : Me.JrR_DG_AcName.HeaderText = "Account"
        Me.JrR_DG_Narration.Name = "JrR_DG_Narration" : Me.JrR_DG_Narration.HeaderText = "Narration"
        Me.JrR_DG_AcNo.Name = "JrR_DG_AcNo" : Me.JrR_DG_AcNo.HeaderText = "Ac No"
        Me.JrR_DG_AcNo2.Name = "JrR_DG_AcNo2" : Me.JrR_DG_AcNo2.HeaderText = "Ac No 2"
        Me.JrR_DG_DrAmt.Name = "JrR_DG_DrAmt" : Me.JrR_DG_DrAmt.HeaderText = "Dr"
        Me.JrR_DG_CrAmt.Name = "JrR_DG_CrAmt" : Me.JrR_DG_CrAmt.HeaderText = "Cr"
        Me.RP_2_ReportMainDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.JrR_DG_Dated, Me.JrR_DG_No, Me.JrR_DG_Type, Me.JrR_DG_Entry, Me.JrR_DG_AcName, Me.JrR_DG_Narration, Me.JrR_DG_AcNo, Me.JrR_DG_AcNo2, Me.JrR_DG_DrAmt, Me.JrR_DG_CrAmt})
        Me.De_Print_M_DG_SL.Name = "De_Print_M_DG_SL" : Me.De_Print_M_DG_SL.HeaderText = "SL"
        Me.De_Print_M_DG_Type.Name = "De_Print_M_DG_Type" : Me.De_Print_M_DG_Type.HeaderText = "Type"
        Me.De_Print_M_DG_TextName.Name = "De_Print_M_DG_TextName" : Me.De_Print_M_DG_TextName.HeaderText = "Text"
        Me.De_Print_M_DG_FDDataText.Name = "De_Print_M_DG_FDDataText" : Me.De_Print_M_DG_FDDataText.HeaderText = "Data"
        Me.De_Print_M_DG_Name.Name = "De_Print_M_DG_Name" : Me.De_Print_M_DG_Name.HeaderText = "Name"
        Me.De_Print_M_DG_X.Name = "De_Print_M_DG_X" : Me.De_Print_M_DG_X.HeaderText = "X"
        Me.De_Print_M_DG_Y.Name = "De_Print_M_DG_Y" : Me.De_Print_M_DG_Y.HeaderText = "Y"
        Me.De_Print_M_DG_Width.Name = "De_Print_M_DG_Width" : Me.De_Print_M_DG_Width.HeaderText = "Width"
        Me.De_Print_M_DG_Height.Name = "De_Print_M_DG_Height" : Me.De_Print_M_DG_Height.HeaderText = "Height"
        Me.De_Print_M_DG_Font.Name = "De_Print_M_DG_Font" : Me.De_Print_M_DG_Font.HeaderText = "Font"
        Me.De_Print_M_DG_FontSize.Name = "De_Print_M_DG_FontSize" : Me.De_Print_M_DG_FontSize.HeaderText = "Size"
        Me.De_Print_M_DG_FontStyle.Name = "De_Print_M_DG_FontStyle" : Me.De_Print_M_DG_FontStyle.HeaderText = "Style"
        Me.De_Print_M_DG_FontColor.Name = "De_Print_M_DG_FontColor" : Me.De_Print_M_DG_FontColor.HeaderText = "Color"
        Me.De_Print_M_DG_BG_Color.Name = "De_Print_M_DG_BG_Color" : Me.De_Print_M_DG_BG_Color.HeaderText = "Back"
        Me.De_Print_M_DG_Alignment.Name = "De_Print_M_DG_Alignment" : Me.De_Print_M_DG_Alignment.HeaderText = "Align"
        Me.De_Print_M_DG_RsW_Data.Name = "De_Print_M_DG_RsW_Data" : Me.De_Print_M_DG_RsW_Data.HeaderText = "Rs Word"
        Me.De_Print_M_DG_All_Page_LastPage.Name = "De_Print_M_DG_All_Page_LastPage" : Me.De_Print_M_DG_All_Page_LastPage.HeaderText = "Page"
        Me.De_Print_M_DG_PostFix.Name = "De_Print_M_DG_PostFix" : Me.De_Print_M_DG_PostFix.HeaderText = "PostFix"
        Me.De_Print_M_DG_RowAdj.Name = "De_Print_M_DG_RowAdj" : Me.De_Print_M_DG_RowAdj.HeaderText = "Row Adj"
        Me.De_Area.Name = "De_Area" : Me.De_Area.HeaderText = "Area"
        Me.De_Addl.Name = "De_Addl" : Me.De_Addl.HeaderText = "Addl"
        Me.De_PrintSetup_Main_DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.De_Print_M_DG_SL, Me.De_Print_M_DG_Type, Me.De_Print_M_DG_TextName, Me.De_Print_M_DG_FDDataText, Me.De_Print_M_DG_Name, Me.De_Print_M_DG_X, Me.De_Print_M_DG_Y, Me.De_Print_M_DG_Width, Me.De_Print_M_DG_Height, Me.De_Print_M_DG_Font, Me.De_Print_M_DG_FontSize, Me.De_Print_M_DG_FontStyle, Me.De_Print_M_DG_FontColor, Me.De_Print_M_DG_BG_Color, Me.De_Print_M_DG_Alignment, Me.De_Print_M_DG_RsW_Data, Me.De_Print_M_DG_All_Page_LastPage, Me.De_Print_M_DG_PostFix, Me.De_Print_M_DG_RowAdj, Me.De_Area, Me.De_Addl})
        Me.CDe_Print_M_DG_SL.Name = "CDe_Print_M_DG_SL" : Me.CDe_Print_M_DG_SL.HeaderText = "SL"
        Me.CDe_Print_M_DG_Type.Name = "CDe_Print_M_DG_Type" : Me.CDe_Print_M_DG_Type.HeaderText = "Type"
        Me.CDe_Print_M_DG_TextName.Name = "CDe_Print_M_DG_TextName" : Me.CDe_Print_M_DG_TextName.HeaderText = "Text"
        Me.CDe_Print_M_DG_Name.Name = "CDe_Print_M_DG_Name" : Me.CDe_Print_M_DG_Name.HeaderText = "Name"
        Me.CDe_Print_M_DG_X.Name = "CDe_Print_M_DG_X" : Me.CDe_Print_M_DG_X.HeaderText = "X"
        Me.CDe_Print_M_DG_Y.Name = "CDe_Print_M_DG_Y" : Me.CDe_Print_M_DG_Y.HeaderText = "Y"
        Me.CDe_Print_M_DG_Width.Name = "CDe_Print_M_DG_Width" : Me.CDe_Print_M_DG_Width.HeaderText = "Width"
        Me.CDe_Print_M_DG_Height.Name = "CDe_Print_M_DG_Height" : Me.CDe_Print_M_DG_Height.HeaderText = "Height"
        Me.CDe_Print_M_DG_Font.Name = "CDe_Print_M_DG_Font" : Me.CDe_Print_M_DG_Font.HeaderText = "Font"
        Me.CDe_Print_M_DG_FontSize.Name = "CDe_Print_M_DG_FontSize" : Me.CDe_Print_M_DG_FontSize.HeaderText = "Size"
        Me.CDe_Print_M_DG_FontStyle.Name = "CDe_Print_M_DG_FontStyle" : Me.CDe_Print_M_DG_FontStyle.HeaderText = "Style"
        Me.CDe_Print_M_DG_FontColor.Name = "CDe_Print_M_DG_FontColor" : Me.CDe_Print_M_DG_FontColor.HeaderText = "Color"
        Me.CDe_Print_M_DG_BG_Color.Name = "CDe_Print_M_DG_BG_Color" : Me.CDe_Print_M_DG_BG_Color.HeaderText = "Back"
        Me.CDe_Print_M_DG_Alignment.Name = "CDe_Print_M_DG_Alignment" : Me.CDe_Print_M_DG_Alignment.HeaderText = "Align"
        Me.CDe_Print_M_DG_RsW_Data.Name = "CDe_Print_M_DG_RsW_Data" : Me.CDe_Print_M_DG_RsW_Data.HeaderText = "Rs Word"
        Me.CDe_Print_M_DG_All_Page_LastPage.Name = "CDe_Print_M_DG_All_Page_LastPage" : Me.CDe_Print_M_DG_All_Page_LastPage.HeaderText = "Page"
        Me.CDe_Print_M_DG_PostFix.Name = "CDe_Print_M_DG_PostFix" : Me.CDe_Print_M_DG_PostFix.HeaderText = "PostFix"
        Me.CDe_Print_M_DG_RowAdj.Name = "CDe_Print_M_DG_RowAdj" : Me.CDe_Print_M_DG_RowAdj.HeaderText = "Row Adj"
        Me.Cheq_Main_DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CDe_Print_M_DG_SL, Me.CDe_Print_M_DG_Type, Me.CDe_Print_M_DG_TextName, Me.CDe_Print_M_DG_Name, Me.CDe_Print_M_DG_X, Me.CDe_Print_M_DG_Y, Me.CDe_Print_M_DG_Width, Me.CDe_Print_M_DG_Height, Me.CDe_Print_M_DG_Font, Me.CDe_Print_M_DG_FontSize, Me.CDe_Print_M_DG_FontStyle, Me.CDe_Print_M_DG_FontColor, Me.CDe_Print_M_DG_BG_Color, Me.CDe_Print_M_DG_Alignment, Me.CDe_Print_M_DG_RsW_Data, Me.CDe_Print_M_DG_All_Page_LastPage, Me.CDe_Print_M_DG_PostFix, Me.CDe_Print_M_DG_RowAdj})
        Place(Me, Me.TabControl1, "TabControl1", "", 0, 0, 1280, 700)
        Place(Me, Me.LoginPanel1, "LoginPanel1", "", 0, 700, 1280, 30)
        Place(Me, Me.ListAccount_DG, "ListAccount_DG", "", 300, 120, 520, 300)
        Me.ListAccount_DG.Visible = False
        Place(Me, Me.ALL_Help_GroupBox, "ALL_Help_GroupBox", "Help", 300, 100, 600, 300)
        Me.ALL_Help_GroupBox.Visible = False
        Place(Me, Me.Temp_DG, "Temp_DG", "", 0, 0, 10, 10)
        Me.Temp_DG.Visible = False
        Place(Me, Me.Bal_Dr_DataGridView, "Bal_Dr_DataGridView", "", 0, 0, 10, 10)
        Me.Bal_Dr_DataGridView.Visible = False
        Place(Me, Me.Bal_Cr_DataGridView, "Bal_Cr_DataGridView", "", 0, 0, 10, 10)
        Me.Bal_Cr_DataGridView.Visible = False
        Place(Me, Me.Bal_Dr_ListBox, "Bal_Dr_ListBox", "", 0, 0, 10, 10)
        Me.Bal_Dr_ListBox.Visible = False
        Place(Me, Me.Ld_Ledger_ListBox, "Ld_Ledger_ListBox", "", 0, 0, 10, 10)
        Me.Ld_Ledger_ListBox.Visible = False
        Place(Me, Me.FA_GLSUM_ALL_DataGridView, "FA_GLSUM_ALL_DataGridView", "", 0, 0, 10, 10)
        Me.FA_GLSUM_ALL_DataGridView.Visible = False
        Place(Me, Me.FA_ACName_DG, "FA_ACName_DG", "", 0, 0, 10, 10)
        Me.FA_ACName_DG.Visible = False
        Place(Me, Me.ListAccount_DG_Test, "ListAccount_DG_Test", "", 0, 0, 10, 10)
        Me.ListAccount_DG_Test.Visible = False
        Place(Me, Me.Cust_DataGridView, "Cust_DataGridView", "", 0, 0, 10, 10)
        Me.Cust_DataGridView.Visible = False
        Place(Me, Me.Ref_ListBox4, "Ref_ListBox4", "", 0, 0, 10, 10)
        Me.Ref_ListBox4.Visible = False
        Place(Me.LoginPanel1, Me.Current_Master, "Current_Master", "Current_Master", 5, 5, 220, 20)
        Place(Me.LoginPanel1, Me.LoginPersonName, "LoginPersonName", "", 230, 5, 150, 20)
        Place(Me.LoginPanel1, Me.LoginTime, "LoginTime", "", 390, 5, 150, 20)
        Place(Me.LoginPanel1, Me.SystemNo, "SystemNo", "", 550, 5, 120, 20)
        Place(Me.LoginPanel1, Me.CategoryLB, "CategoryLB", "", 680, 5, 120, 20)
        Place(Me.ALL_Help_GroupBox, Me.ALL_Help_TB, "ALL_Help_TB", "", 10, 20, 560, 260)
        Place(Me.ALL_Help_GroupBox, Me.ALLHelp_Close_Button, "ALLHelp_Close_Button", "X", 570, 10, 25, 23)
        Place(Me.TabControl1, Me.TabPage1, "TabPage1", "Ledger", 0, 0, 0, 0)
        Place(Me.TabControl1, Me.TabPage2, "TabPage2", "Account Head", 0, 0, 0, 0)
        Place(Me.TabControl1, Me.TabPage3, "TabPage3", "Final Accounts", 0, 0, 0, 0)
        Place(Me.TabControl1, Me.TabPage4, "TabPage4", "Journal", 0, 0, 0, 0)
        Place(Me.TabControl1, Me.TabPage5, "TabPage5", "Opening Balance", 0, 0, 0, 0)
        Place(Me.TabControl1, Me.TabPage6, "TabPage6", "Journal Report", 0, 0, 0, 0)
        Place(Me.TabControl1, Me.TabPage7, "TabPage7", "Bill Register", 0, 0, 0, 0)
        Place(Me.TabControl1, Me.TabPage8, "TabPage8", "Print Setup", 0, 0, 0, 0)
        Place(Me.TabControl1, Me.TabPage9, "TabPage9", "Cheque Setup", 0, 0, 0, 0)
        Place(Me.TabControl1, Me.TabPage10, "TabPage10", "Chart of Accounts", 0, 0, 0, 0)
        Place(Me.TabPage1, Me.Option_ComboBox1, "Option_ComboBox1", "", 5, 5, 110, 23)
        Place(Me.TabPage1, Me.CellMa_Text, "CellMa_Text", "", 120, 5, 260, 23)
        Place(Me.TabPage1, Me.Ld_AccountNo_2_TB, "Ld_AccountNo_2_TB", "", 385, 5, 80, 23)
        Place(Me.TabPage1, Me.Ld_ViewDate_From, "Ld_ViewDate_From", "", 470, 5, 110, 23)
        Place(Me.TabPage1, Me.Ld_ViewDate_To, "Ld_ViewDate_To", "", 585, 5, 110, 23)
        Place(Me.TabPage1, Me.Ld_ViewButton1, "Ld_ViewButton1", "View", 700, 3, 40, 28)
        Place(Me.TabPage1, Me.Ld_CopyButton2, "Ld_CopyButton2", "Copy", 745, 3, 40, 28)
        Place(Me.TabPage1, Me.Ld_XlsxButton2, "Ld_XlsxButton2", "Xlsx", 790, 3, 40, 28)
        Place(Me.TabPage1, Me.PrintReportView, "PrintReportView", "Print", 835, 3, 40, 28)
        Place(Me.TabPage1, Me.Ledger_Preview_Btn, "Ledger_Preview_Btn", "Preview", 880, 3, 40, 28)
        Place(Me.TabPage1, Me.Ledge_Print_Btn, "Ledge_Print_Btn", "Print", 925, 3, 40, 28)
        Place(Me.TabPage1, Me.Ledger_Print_Setup_Btn, "Ledger_Print_Setup_Btn", "Setup", 970, 3, 40, 28)
        Place(Me.TabPage1, Me.Led_Stmt_PV_Btn, "Led_Stmt_PV_Btn", "Preview", 1015, 3, 40, 28)
        Place(Me.TabPage1, Me.Led_Stmt_Print_Btn, "Led_Stmt_Print_Btn", "Print", 1060, 3, 40, 28)
        Place(Me.TabPage1, Me.Led_Stmt_PrtSetup_Btn, "Led_Stmt_PrtSetup_Btn", "Setup", 1105, 3, 40, 28)
        Place(Me.TabPage1, Me.LedgerName_LB, "LedgerName_LB", "", 5, 32, 375, 20)
        Place(Me.TabPage1, Me.LD_FY_Start, "LD_FY_Start", "", 470, 32, 100, 20)
        Place(Me.TabPage1, Me.LD_FY_End, "LD_FY_End", "", 585, 32, 100, 20)
        Place(Me.TabPage1, Me.LD_FY_Start_From_1, "LD_FY_Start_From_1", "", 700, 32, 100, 20)
        Me.LD_FY_Start_From_1.Visible = False
        Place(Me.TabPage1, Me.LD_FY_End_To_1, "LD_FY_End_To_1", "", 805, 32, 100, 20)
        Me.LD_FY_End_To_1.Visible = False
        Place(Me.TabPage1, Me.Ld_Diff_Fd_StdDt_LD, "Ld_Diff_Fd_StdDt_LD", "", 910, 32, 60, 20)
        Me.Ld_Diff_Fd_StdDt_LD.Visible = False
        Place(Me.TabPage1, Me.LProgressBar1, "LProgressBar1", "", 980, 32, 160, 18)
        Place(Me.TabPage1, Me.ListSave_Cbx, "ListSave_Cbx", "Keep Text", 1150, 32, 100, 20)
        Place(Me.TabPage1, Me.ListSave_RTBx, "ListSave_RTBx", "", 600, 100, 640, 400)
        Me.ListSave_RTBx.Visible = False
        Place(Me.TabPage1, Me.Ledger_TabControl, "Ledger_TabControl", "", 5, 55, 1250, 600)
        Place(Me.TabPage1, Me.Ld_Item_Panel, "Ld_Item_Panel", "Details", 300, 150, 600, 320)
        Me.Ld_Item_Panel.Visible = False
        Place(Me.Ledger_TabControl, Me.TabPage_LedgerView, "TabPage_LedgerView", "Ledger", 0, 0, 0, 0)
        Place(Me.Ledger_TabControl, Me.TabPage_Ledger_Details, "TabPage_Ledger_Details", "Statement", 0, 0, 0, 0)
        Place(Me.TabPage_LedgerView, Me.Ld_MainDataGridView, "Ld_MainDataGridView", "", 0, 0, 1240, 570)
        Place(Me.TabPage_Ledger_Details, Me.Ld_Statement_DG, "Ld_Statement_DG", "", 0, 0, 600, 560)
        Place(Me.TabPage_Ledger_Details, Me.Ld_Statement_DG_D, "Ld_Statement_DG_D", "", 605, 0, 300, 560)
        Place(Me.TabPage_Ledger_Details, Me.Comm_Statement_DG, "Comm_Statement_DG", "", 910, 0, 320, 560)
        Place(Me.Ld_Item_Panel, Me.CloseGet_OTButton, "CloseGet_OTButton", "X", 560, 10, 30, 23)
        Place(Me.Ld_Item_Panel, Me.Ld_Item_DataGridView, "Ld_Item_DataGridView", "", 5, 35, 590, 180)
        Place(Me.Ld_Item_Panel, Me.DG_PaymentAgainst, "DG_PaymentAgainst", "", 5, 220, 590, 90)
        Place(Me.TabPage2, Me.TabControl2, "TabControl2", "", 5, 5, 1250, 640)
        Place(Me.TabControl2, Me.TabPage11, "TabPage11", "Account Head", 0, 0, 0, 0)
        Place(Me.TabControl2, Me.TabPage12, "TabPage12", "Sub Account", 0, 0, 0, 0)
        Place(Me.TabPage11, Me.Label5, "Label5", "Main Head", 10, 10, 120, 20)
        Place(Me.TabPage11, Me.AH_MainHead_No_TB, "AH_MainHead_No_TB", "", 130, 10, 80, 23)
        Me.AH_MainHead_No_TB.ReadOnly = True
        Place(Me.TabPage11, Me.AH_MainHead_Name_TB, "AH_MainHead_Name_TB", "", 215, 10, 250, 23)
        Place(Me.TabPage11, Me.Label7, "Label7", "Account Head", 10, 40, 120, 20)
        Place(Me.TabPage11, Me.AH_AccountHead_No_TB, "AH_AccountHead_No_TB", "", 130, 40, 80, 23)
        Place(Me.TabPage11, Me.AH_AccountHead_Name_TB, "AH_AccountHead_Name_TB", "", 215, 40, 250, 23)
        Place(Me.TabPage11, Me.AH_Save_AccountHead_Button, "AH_Save_AccountHead_Button", "Save", 470, 38, 80, 27)
        Place(Me.TabPage11, Me.Label3, "Label3", "New", 555, 10, 100, 20)
        Place(Me.TabPage11, Me.Label6, "Label6", "New", 555, 40, 100, 20)
        Place(Me.TabPage11, Me.HeadList2_DG2, "HeadList2_DG2", "", 215, 65, 400, 250)
        Me.HeadList2_DG2.Visible = False
        Place(Me.TabPage11, Me.AH_DataGridView1, "AH_DataGridView1", "", 10, 330, 600, 280)
        Place(Me.TabPage11, Me.HeadList_DG, "HeadList_DG", "", 660, 10, 450, 600)
        Place(Me.TabPage12, Me.Label4, "Label4", "Account Head", 10, 10, 120, 20)
        Place(Me.TabPage12, Me.AH_SubAccountHead_No_TB, "AH_SubAccountHead_No_TB", "", 130, 10, 80, 23)
        Me.AH_SubAccountHead_No_TB.ReadOnly = True
        Place(Me.TabPage12, Me.AH_SubAccountHead_Name_TB, "AH_SubAccountHead_Name_TB", "", 215, 10, 250, 23)
        Place(Me.TabPage12, Me.Label2, "Label2", "Sub Account", 10, 40, 120, 20)
        Place(Me.TabPage12, Me.AH_SubAccount_No_TB, "AH_SubAccount_No_TB", "", 130, 40, 80, 23)
        Place(Me.TabPage12, Me.AH_SubAccount_Name_TB, "AH_SubAccount_Name_TB", "", 215, 40, 250, 23)
        Place(Me.TabPage12, Me.AH_Save_SubAccount_Button, "AH_Save_SubAccount_Button", "Save", 470, 38, 80, 27)
        Place(Me.TabPage12, Me.AH_NewSubAccount_Button, "AH_NewSubAccount_Button", "New", 555, 38, 80, 27)
        Place(Me.TabPage3, Me.Label65, "Label65", "As on", 5, 8, 50, 20)
        Place(Me.TabPage3, Me.Ason_DateTimePicker, "Ason_DateTimePicker", "", 60, 5, 110, 23)
        Place(Me.TabPage3, Me.Copy_FN_Button10, "Copy_FN_Button10", "Copy", 180, 3, 40, 28)
        Place(Me.TabPage3, Me.FA_Xlsx_Button, "FA_Xlsx_Button", "Xlsx", 225, 3, 40, 28)
        Place(Me.TabPage3, Me.PrintView_FA_Btn, "PrintView_FA_Btn", "Preview", 270, 3, 40, 28)
        Place(Me.TabPage3, Me.Print_FA_Btn, "Print_FA_Btn", "Print", 315, 3, 40, 28)
        Place(Me.TabPage3, Me.Prt_Setup_FA_Btn, "Prt_Setup_FA_Btn", "Setup", 360, 3, 40, 28)
        Place(Me.TabPage3, Me.FA_Salaction_LB, "FA_Salaction_LB", "0", 410, 8, 40, 20)
        Place(Me.TabPage3, Me.TabControl3, "TabControl3", "", 5, 35, 1250, 610)
        Place(Me.TabPage3, Me.DrillMain_GB, "DrillMain_GB", "Month", 240, 100, 560, 420)
        Me.DrillMain_GB.Visible = False
        Place(Me.TabPage3, Me.Drill2_GB, "Drill2_GB", "Transactions", 240, 20, 700, 500)
        Me.Drill2_GB.Visible = False
        Place(Me.TabControl3, Me.TabPage13, "TabPage13", "Trial Balance", 0, 0, 0, 0)
        Place(Me.TabControl3, Me.TabPage14, "TabPage14", "Profit and Loss", 0, 0, 0, 0)
        Place(Me.TabControl3, Me.TabPage15, "TabPage15", "Balance Sheet", 0, 0, 0, 0)
        Place(Me.TabControl3, Me.TabPage16, "TabPage16", "Errors", 0, 0, 0, 0)
        Place(Me.TabPage13, Me.FA_TB_DataGridView, "FA_TB_DataGridView", "", 0, 0, 1240, 580)
        Place(Me.TabPage14, Me.FA_PL_DataGridView, "FA_PL_DataGridView", "", 0, 0, 1240, 580)
        Place(Me.TabPage15, Me.FA_BS_DataGridView, "FA_BS_DataGridView", "", 0, 0, 1240, 580)
        Place(Me.TabPage16, Me.ErrorFind_Button5, "ErrorFind_Button5", "Find", 5, 5, 80, 25)
        Place(Me.TabPage16, Me.Error_Debit_DataGridView, "Error_Debit_DataGridView", "", 5, 35, 600, 500)
        Place(Me.TabPage16, Me.Error_Credit_DataGridView, "Error_Credit_DataGridView", "", 610, 35, 600, 500)
        Place(Me.DrillMain_GB, Me.Drill_ACName_LB, "Drill_ACName_LB", "", 10, 15, 300, 20)
        Place(Me.DrillMain_GB, Me.Drill_ACNo_LB, "Drill_ACNo_LB", "", 320, 15, 100, 20)
        Place(Me.DrillMain_GB, Me.DrillMain_GB_Close_Btn, "DrillMain_GB_Close_Btn", "X", 520, 10, 30, 23)
        Place(Me.DrillMain_GB, Me.Month_Drill_TabControl, "Month_Drill_TabControl", "", 5, 40, 545, 370)
        Place(Me.Month_Drill_TabControl, Me.DrillMain_Page, "DrillMain_Page", "Month", 0, 0, 0, 0)
        Place(Me.Month_Drill_TabControl, Me.DrillGraph_Page, "DrillGraph_Page", "Graph", 0, 0, 0, 0)
        Place(Me.DrillMain_Page, Me.DH_Copy_Data_Btn, "DH_Copy_Data_Btn", "Copy", 5, 3, 60, 25)
        Place(Me.DrillMain_Page, Me.DH_Xls_Btn, "DH_Xls_Btn", "Xlsx", 70, 3, 60, 25)
        Place(Me.DrillMain_Page, Me.Month_DG, "Month_DG", "", 0, 32, 530, 310)
        Place(Me.DrillGraph_Page, Me.DH_Copy_Graph_Btn, "DH_Copy_Graph_Btn", "Copy", 5, 3, 60, 25)
        Place(Me.DrillGraph_Page, Me.Chart1, "Chart1", "", 0, 32, 520, 300)
        Place(Me.Drill2_GB, Me.Drill2_Copy_Btn, "Drill2_Copy_Btn", "Copy", 10, 15, 60, 25)
        Place(Me.Drill2_GB, Me.Drill2_Xls_Btn, "Drill2_Xls_Btn", "Xlsx", 75, 15, 60, 25)
        Place(Me.Drill2_GB, Me.Drill2_GB_Close_Btn, "Drill2_GB_Close_Btn", "X", 660, 10, 30, 23)
        Place(Me.Drill2_GB, Me.Drill2_DG, "Drill2_DG", "", 5, 45, 690, 445)
        Place(Me.TabPage4, Me.MenuGroupBox, "MenuGroupBox", "", 0, 0, 1260, 60)
        Place(Me.TabPage4, Me.Label8, "Label8", "Type", 10, 68, 60, 20)
        Place(Me.TabPage4, Me.Jr_TypeComboBox, "Jr_TypeComboBox", "", 70, 65, 220, 23)
        Place(Me.TabPage4, Me.Label10, "Label10", "No", 300, 68, 30, 20)
        Place(Me.TabPage4, Me.JournalNo, "JournalNo", "", 330, 65, 70, 23)
        Place(Me.TabPage4, Me.NewNoLB, "NewNoLB", "", 405, 68, 40, 20)
        Place(Me.TabPage4, Me.Label9, "Label9", "", 450, 68, 60, 20)
        Place(Me.TabPage4, Me.Jr_DateTimePicker, "Jr_DateTimePicker", "", 515, 65, 120, 23)
        Place(Me.TabPage4, Me.Label12, "Label12", "Chq No", 645, 68, 50, 20)
        Place(Me.TabPage4, Me.Jr_ChqNo_TB, "Jr_ChqNo_TB", "", 700, 65, 120, 23)
        Place(Me.TabPage4, Me.Chq_DateTimePicker2, "Chq_DateTimePicker2", "", 825, 65, 120, 23)
        Place(Me.TabPage4, Me.ChqDateSameofVoucher_CB, "ChqDateSameofVoucher_CB", "Same Date", 950, 65, 100, 23)
        Place(Me.TabPage4, Me.Label14, "Label14", "Details", 10, 98, 60, 20)
        Place(Me.TabPage4, Me.Jr_DetailsComboBox3, "Jr_DetailsComboBox3", "", 70, 95, 320, 23)
        Place(Me.TabPage4, Me.Jr_Show_Payment_button, "Jr_Show_Payment_button", "Bills", 400, 93, 60, 27)
        Place(Me.TabPage4, Me.Jr_All_OutStanding_Button, "Jr_All_OutStanding_Button", "All Bills", 465, 93, 80, 27)
        Place(Me.TabPage4, Me.Jr_VC_Code_LB, "Jr_VC_Code_LB", "", 550, 98, 100, 20)
        Place(Me.TabPage4, Me.Jr_JournalPanel2, "Jr_JournalPanel2", "", 10, 125, 1000, 420)
        Place(Me.TabPage4, Me.Balance_DataGridView, "Balance_DataGridView", "", 10, 550, 600, 90)
        Place(Me.TabPage4, Me.Jr_Pay_Panel5, "Jr_Pay_Panel5", "", 150, 150, 900, 400)
        Me.Jr_Pay_Panel5.Visible = False
        Place(Me.TabPage4, Me.BPBR_Setup_TAB_Control, "BPBR_Setup_TAB_Control", "", 200, 100, 700, 400)
        Me.BPBR_Setup_TAB_Control.Visible = False
        Place(Me.MenuGroupBox, Me.NewButton, "NewButton", "New", 5, 5, 60, 50)
        Place(Me.MenuGroupBox, Me.ModifyButton, "ModifyButton", "Modify", 70, 5, 60, 50)
        Place(Me.MenuGroupBox, Me.SaveButton, "SaveButton", "Save", 135, 5, 60, 50)
        Place(Me.MenuGroupBox, Me.PrintPreviewButton, "PrintPreviewButton", "Preview", 200, 5, 60, 50)
        Place(Me.MenuGroupBox, Me.PrintButton, "PrintButton", "Print", 265, 5, 60, 50)
        Place(Me.MenuGroupBox, Me.NewDocumentButton, "NewDocumentButton", "New Doc", 330, 5, 60, 50)
        Place(Me.MenuGroupBox, Me.De_CancelButton, "De_CancelButton", "Cancel", 395, 5, 60, 50)
        Me.De_CancelButton.Visible = False
        Place(Me.MenuGroupBox, Me.De_ReportButton, "De_ReportButton", "Report", 460, 5, 60, 50)
        Place(Me.MenuGroupBox, Me.Vr_Print_Setup_Btn, "Vr_Print_Setup_Btn", "Setup", 525, 5, 60, 50)
        Place(Me.MenuGroupBox, Me.De_VideoButton, "De_VideoButton", "Video", 590, 5, 60, 50)
        Place(Me.MenuGroupBox, Me.Previous_Button, "Previous_Button", "<", 660, 15, 40, 30)
        Place(Me.MenuGroupBox, Me.Next_Button, "Next_Button", ">", 705, 15, 40, 30)
        Place(Me.MenuGroupBox, Me.GoTo_Button, "GoTo_Button", "Go To", 760, 15, 60, 30)
        Place(Me.MenuGroupBox, Me.Goto_ListBox, "Goto_ListBox", "", 760, 0, 250, 200)
        Me.Goto_ListBox.Visible = False
        Place(Me.Jr_JournalPanel2, Me.Jr_Journal_DataGridView, "Jr_Journal_DataGridView", "", 0, 0, 1000, 380)
        Place(Me.Jr_JournalPanel2, Me.CellMa, "CellMa", "", 0, 0, 100, 20)
        Me.CellMa.Visible = False
        Place(Me.Jr_JournalPanel2, Me.Jr_DebitTotal_LB, "Jr_DebitTotal_LB", "0", 560, 385, 120, 22)
        Place(Me.Jr_JournalPanel2, Me.Jr_CreditTotal_LB, "Jr_CreditTotal_LB", "0", 690, 385, 120, 22)
        Place(Me.Jr_JournalPanel2, Me.Jr_JustTotal_LB, "Jr_JustTotal_LB", "Total", 820, 385, 120, 22)
        Me.Jr_JustTotal_LB.ForeColor = System.Drawing.Color.White
        Place(Me.Jr_Pay_Panel5, Me.Label15, "Label15", "Amount", 10, 10, 60, 20)
        Place(Me.Jr_Pay_Panel5, Me.Jr_BaseValue_LB, "Jr_BaseValue_LB", "0", 75, 10, 100, 20)
        Place(Me.Jr_Pay_Panel5, Me.Label16, "Label16", "Balance", 185, 10, 60, 20)
        Place(Me.Jr_Pay_Panel5, Me.Jr_BalValue_LB, "Jr_BalValue_LB", "0", 250, 10, 100, 20)
        Place(Me.Jr_Pay_Panel5, Me.Free_Select_CkBox, "Free_Select_CkBox", "Free Select", 360, 8, 110, 23)
        Place(Me.Jr_Pay_Panel5, Me.Remove_Selected_Button, "Remove_Selected_Button", "Remove Selected", 475, 5, 130, 27)
        Place(Me.Jr_Pay_Panel5, Me.ShowPaymentDetails_Btn, "ShowPaymentDetails_Btn", "Pending Bills", 610, 5, 120, 27)
        Place(Me.Jr_Pay_Panel5, Me.Jr_PaymentCloseButton, "Jr_PaymentCloseButton", "X", 860, 5, 30, 25)
        Place(Me.Jr_Pay_Panel5, Me.VC_NAME_LB, "VC_NAME_LB", "", 735, 10, 120, 20)
        Place(Me.Jr_Pay_Panel5, Me.Jr_Pay_Main_DataGridView2, "Jr_Pay_Main_DataGridView2", "", 5, 40, 890, 350)
        Place(Me.Jr_Pay_Panel5, Me.Jr_Pay_Save_DataGridView2, "Jr_Pay_Save_DataGridView2", "", 5, 40, 890, 350)
        Place(Me.BPBR_Setup_TAB_Control, Me.Payment_Tabpage, "Payment_Tabpage", "Setting", 0, 0, 0, 0)
        Place(Me.BPBR_Setup_TAB_Control, Me.TabPage18, "TabPage18", "Cheque", 0, 0, 0, 0)
        Place(Me.Payment_Tabpage, Me.cboPrinter, "cboPrinter", "", 5, 5, 250, 23)
        Place(Me.Payment_Tabpage, Me.SaveSettingButton, "SaveSettingButton", "Save", 260, 3, 40, 28)
        Place(Me.Payment_Tabpage, Me.JBB_DataGridView, "JBB_DataGridView", "", 5, 40, 680, 320)
        Place(Me.TabPage18, Me.ChequePrintPreview_Button, "ChequePrintPreview_Button", "Preview", 5, 5, 40, 28)
        Place(Me.TabPage18, Me.CheqPrint_Button, "CheqPrint_Button", "Print", 50, 5, 40, 28)
        Place(Me.TabPage18, Me.ClosePanel2Button, "ClosePanel2Button", "Close", 95, 5, 40, 28)
        Place(Me.TabPage18, Me.Pay_TextBox, "Pay_TextBox", "", 5, 40, 300, 23)
        Place(Me.TabPage18, Me.BankNameLabelPrint, "BankNameLabelPrint", "", 310, 40, 300, 20)
        Place(Me.TabPage5, Me.OB_MPanel2, "OB_MPanel2", "", 0, 0, 1260, 45)
        Place(Me.TabPage5, Me.OB_MainDataGridView, "OB_MainDataGridView", "", 5, 50, 900, 500)
        Place(Me.TabPage5, Me.CellMa2, "CellMa2", "", 0, 0, 100, 20)
        Me.CellMa2.Visible = False
        Place(Me.TabPage5, Me.OB_Tot_Panel2, "OB_Tot_Panel2", "", 5, 555, 900, 60)
        Place(Me.TabPage5, Me.LASTYEAR_GroupBox2, "LASTYEAR_GroupBox2", "Last Year Closing", 150, 80, 700, 450)
        Me.LASTYEAR_GroupBox2.Visible = False
        Place(Me.OB_MPanel2, Me.Label19, "Label19", "Opening Date", 5, 12, 90, 20)
        Place(Me.OB_MPanel2, Me.OB_DateTimePicker, "OB_DateTimePicker", "", 100, 10, 120, 23)
        Place(Me.OB_MPanel2, Me.OB_SaveButton, "OB_SaveButton", "Save", 230, 3, 60, 40)
        Place(Me.OB_MPanel2, Me.OB_2DecimalChange_Button, "OB_2DecimalChange_Button", "Round 2", 295, 8, 80, 28)
        Place(Me.OB_MPanel2, Me.LastYearClosing, "LastYearClosing", "Last Year Closing", 380, 8, 140, 28)
        Place(Me.OB_Tot_Panel2, Me.Label18, "Label18", "Total", 5, 5, 80, 20)
        Place(Me.OB_Tot_Panel2, Me.OB_TotalDr_LB, "OB_TotalDr_LB", "0", 520, 5, 120, 20)
        Place(Me.OB_Tot_Panel2, Me.OB_TotalCr_LB, "OB_TotalCr_LB", "0", 650, 5, 120, 20)
        Place(Me.OB_Tot_Panel2, Me.OB_Total_LB, "OB_Total_LB", "Difference", 5, 30, 80, 20)
        Place(Me.OB_Tot_Panel2, Me.OB_OpenDiff_Dr_LB, "OB_OpenDiff_Dr_LB", "0", 520, 30, 120, 20)
        Place(Me.OB_Tot_Panel2, Me.OB_OpenDiff_Cr_LB, "OB_OpenDiff_Cr_LB", "0", 650, 30, 120, 20)
        Place(Me.LASTYEAR_GroupBox2, Me.Save_LastYear_Close_Button10, "Save_LastYear_Close_Button10", "Move Selected", 10, 20, 130, 27)
        Place(Me.LASTYEAR_GroupBox2, Me.Close_Last_YrLabel25, "Close_Last_YrLabel25", "X", 660, 20, 30, 20)
        Place(Me.LASTYEAR_GroupBox2, Me.Closing_Bal_DataGridView, "Closing_Bal_DataGridView", "", 5, 55, 690, 385)
        Place(Me.TabPage6, Me.Jr_RP_TypeComboBox1, "Jr_RP_TypeComboBox1", "", 5, 5, 200, 23)
        Place(Me.TabPage6, Me.RP_Jr_ViewButton5, "RP_Jr_ViewButton5", "View", 210, 3, 40, 28)
        Place(Me.TabPage6, Me.RP_2_ReportMainDataGridView, "RP_2_ReportMainDataGridView", "", 5, 40, 1240, 600)
        Place(Me.TabPage7, Me.BB_VCName_TextBox, "BB_VCName_TextBox", "", 5, 5, 250, 23)
        Place(Me.TabPage7, Me.BB_CV_ListBox, "BB_CV_ListBox", "", 5, 30, 250, 200)
        Me.BB_CV_ListBox.Visible = False
        Place(Me.TabPage7, Me.RP_From_DateTimePicker, "RP_From_DateTimePicker", "", 260, 5, 110, 23)
        Place(Me.TabPage7, Me.RP_To_DateTimePicker, "RP_To_DateTimePicker", "", 375, 5, 110, 23)
        Place(Me.TabPage7, Me.BPBR_ViewSingle_Button, "BPBR_ViewSingle_Button", "View", 490, 3, 60, 28)
        Place(Me.TabPage7, Me.BPBR_ViewALL_Button, "BPBR_ViewALL_Button", "View All", 555, 3, 70, 28)
        Place(Me.TabPage7, Me.BB_Copy_Button, "BB_Copy_Button", "Copy", 630, 3, 40, 28)
        Place(Me.TabPage7, Me.BB_VC_Code_TextBox, "BB_VC_Code_TextBox", "", 900, 5, 80, 23)
        Me.BB_VC_Code_TextBox.ReadOnly = True
        Place(Me.TabPage7, Me.BB_CV_CodeListBox, "BB_CV_CodeListBox", "", 0, 0, 10, 10)
        Me.BB_CV_CodeListBox.Visible = False
        Place(Me.TabPage7, Me.RP_Exp_XLSX, "RP_Exp_XLSX", "Xlsx", 675, 3, 40, 28)
        Place(Me.TabPage7, Me.BB_PrintView, "BB_PrintView", "Preview", 720, 3, 40, 28)
        Place(Me.TabPage7, Me.BB_Prt_Setting, "BB_Prt_Setting", "Setup", 765, 3, 40, 28)
        Place(Me.TabPage7, Me.BB_Print_Button, "BB_Print_Button", "Print", 810, 3, 40, 28)
        Place(Me.TabPage7, Me.De_ControlButton, "De_ControlButton", "Setting", 855, 3, 40, 28)
        Place(Me.TabPage7, Me.BB_DataGridView, "BB_DataGridView", "", 5, 40, 1240, 600)
        Place(Me.TabPage7, Me.BB_Setting_GB, "BB_Setting_GB", "Register Setting", 200, 60, 650, 450)
        Me.BB_Setting_GB.Visible = False
        Place(Me.BB_Setting_GB, Me.FontNameComboBox, "FontNameComboBox", "", 10, 20, 200, 23)
        Place(Me.BB_Setting_GB, Me.FontSizeComboBox, "FontSizeComboBox", "", 215, 20, 60, 23)
        Place(Me.BB_Setting_GB, Me.De_FontSizeName_LB, "De_FontSizeName_LB", "", 280, 22, 150, 20)
        Place(Me.BB_Setting_GB, Me.BB_RowHeight_TB, "BB_RowHeight_TB", "", 280, 0, 40, 20)
        Place(Me.BB_Setting_GB, Me.BB_Setting_LB, "BB_Setting_LB", "", 330, 0, 100, 18)
        Place(Me.BB_Setting_GB, Me.Save_Button_BB_Setting, "Save_Button_BB_Setting", "Save", 440, 18, 60, 27)
        Place(Me.BB_Setting_GB, Me.BB_ResetButton, "BB_ResetButton", "Reset", 505, 18, 60, 27)
        Place(Me.BB_Setting_GB, Me.Colse_Button_BB_Setting, "Colse_Button_BB_Setting", "X", 610, 15, 30, 25)
        Place(Me.BB_Setting_GB, Me.BB_Setting_DataGridView, "BB_Setting_DataGridView", "", 5, 50, 640, 390)
        Place(Me.TabPage8, Me.De_PrintSetup_Main_DataGridView1, "De_PrintSetup_Main_DataGridView1", "", 5, 5, 1240, 600)
        Place(Me.TabPage9, Me.Cheq_Main_DataGridView, "Cheq_Main_DataGridView", "", 5, 5, 1240, 600)
        Place(Me.TabPage10, Me.COA_DG, "COA_DG", "", 5, 5, 1240, 600)
        Me.Label46.Name = "Label46"
        Me.Label27.Name = "Label27"
        Me.ChequeDefaultSetting_Button.Name = "ChequeDefaultSetting_Button"
        Me.BankNameLabelSave.Name = "BankNameLabelSave"
        Me.BB_Panel2.Name = "BB_Panel2"
        Me.Item_Count_LBox.Name = "Item_Count_LBox"
        Me.UniqueKey_Item_ListBox.Name = "UniqueKey_Item_ListBox"
        Me.Item_DG.Name = "Item_DG"
        Me.Unikey_ListBox.Name = "Unikey_ListBox"
        Me.BB_Out_ListBox.Name = "BB_Out_ListBox"
        Me.DD_Temp_DateTimePicker.Name = "DD_Temp_DateTimePicker"
        Me.Help_Button01.Name = "Help_Button01"
        Me.Label62.Name = "Label62"
        Me.FormatedTranNo_CB.Name = "FormatedTranNo_CB"
        Me.BB_Vendor_Pur_ListBox.Name = "BB_Vendor_Pur_ListBox"
        Me.BB_Vendor_DataGridView.Name = "BB_Vendor_DataGridView"
        Me.BB_Setting_Show_DataGridView.Name = "BB_Setting_Show_DataGridView"
        Me.Label117.Name = "Label117"
        Me.Label36.Name = "Label36"
        Me.Jr_RP_Filter_LB.Name = "Jr_RP_Filter_LB"
        Me.Label24.Name = "Label24"
        Me.Label23.Name = "Label23"
        Me.RP_Jr_XLSButton.Name = "RP_Jr_XLSButton"
        Me.Label69.Name = "Label69"
        Me.RP_Filter_ACNo_LB.Name = "RP_Filter_ACNo_LB"
        Me.Jr_RP_Filter_CB.Name = "Jr_RP_Filter_CB"
        Me.RP_Filter_LB.Name = "RP_Filter_LB"
        Me.RP_Jr_CopyButton.Name = "RP_Jr_CopyButton"
        Me.Label20.Name = "Label20"
        Me.RP_ReportMain_Panel7.Name = "RP_ReportMain_Panel7"
        Me.RP_ReportMainDataGridView.Name = "RP_ReportMainDataGridView"
        Me.Button1.Name = "Button1"
        Me.Button2.Name = "Button2"
        Me.Button3.Name = "Button3"
        Me.ListVisible_LB.Name = "ListVisible_LB"
        Me.Label58.Name = "Label58"
        Me.De_PageEndRow_TB.Name = "De_PageEndRow_TB"
        Me.Color_ListBox1.Name = "Color_ListBox1"
        Me.View_Name_Label.Name = "View_Name_Label"
        Me.AutoAdjustHeight_LB.Name = "AutoAdjustHeight_LB"
        Me.Row_ListBox.Name = "Row_ListBox"
        Me.PrintPageNo_LB.Name = "PrintPageNo_LB"
        Me.PrintCopy_LB.Name = "PrintCopy_LB"
        Me.Panel3.Name = "Panel3"
        Me.Save_XML_CheckBox.Name = "Save_XML_CheckBox"
        Me.Load_XML_File_Btn.Name = "Load_XML_File_Btn"
        Me.Saved_XML_File_CB.Name = "Saved_XML_File_CB"
        Me.PrintSetup_DataGridView_Show.Name = "PrintSetup_DataGridView_Show"
        Me.De_ItemPrint_IGap.Name = "De_ItemPrint_IGap"
        Me.De_Add_Gap_LB.Name = "De_Add_Gap_LB"
        Me.CY_Label.Name = "CY_Label"
        Me.Jr_OustandingDataGridView1.Name = "Jr_OustandingDataGridView1"
        Me.Jr_TranAmt_DataGridView.Name = "Jr_TranAmt_DataGridView"
        Me.Ld_LedgerDatagridView.Name = "Ld_LedgerDatagridView"
        Me.De_ItemPrint_Gap.Name = "De_ItemPrint_Gap"
        Me.Prn_Header1_TB.Name = "Prn_Header1_TB"
        Me.Label222.Name = "Label222"
        Me.Prn_Header2_TB.Name = "Prn_Header2_TB"
        Me.Label223.Name = "Label223"
        Me.Prn_Middle1_TB.Name = "Prn_Middle1_TB"
        Me.Label220.Name = "Label220"
        Me.Prn_Middle2_TB.Name = "Prn_Middle2_TB"
        Me.Label221.Name = "Label221"
        Me.Prn_Footer1_TB.Name = "Prn_Footer1_TB"
        Me.Label219.Name = "Label219"
        Me.Prn_Footer2_TB.Name = "Prn_Footer2_TB"
        Me.Label218.Name = "Label218"
        Me.Label60.Name = "Label60"
        Me.De_Corp_PageCutoffRow.Name = "De_Corp_PageCutoffRow"
        Me.ColorListView_CheckBox.Name = "ColorListView_CheckBox"
        Me.Close_Button_PrintSetup.Name = "Close_Button_PrintSetup"
        Me.Label175.Name = "Label175"
        Me.De_Footer_Start_TB.Name = "De_Footer_Start_TB"
        Me.Label61.Name = "Label61"
        Me.Label64.Name = "Label64"
        Me.De_PrintSetup_Top.Name = "De_PrintSetup_Top"
        Me.Label63.Name = "Label63"
        Me.De_PrintSetup_Left.Name = "De_PrintSetup_Left"
        Me.De_AdjBG_CheckBox.Name = "De_AdjBG_CheckBox"
        Me.Label59.Name = "Label59"
        Me.PrintLandScape_CheckBox.Name = "PrintLandScape_CheckBox"
        Me.Balance_Show_GB.Name = "Balance_Show_GB"
        Me.LedgerView_ListBox.Name = "LedgerView_ListBox"
        Me.Ld_2LedgerDatagridView.Name = "Ld_2LedgerDatagridView"
        Me.Ld_LedgerDatagridView_all.Name = "Ld_LedgerDatagridView_all"
        Me.JrNo_Recd_ListBox.Name = "JrNo_Recd_ListBox"
        Me.JJR_Details_DataGridView.Name = "JJR_Details_DataGridView"
        Me.Jr_ListBox.Name = "Jr_ListBox"
        Me.All_Ledger_Ac_No_ListBox.Name = "All_Ledger_Ac_No_ListBox"
        Me.All_Ledger_Ac_End_ListBox.Name = "All_Ledger_Ac_End_ListBox"
        Me.All_Ledger_Ac_Start_ListBox.Name = "All_Ledger_Ac_Start_ListBox"
        Me.Add_ListAccount_DG.Name = "Add_ListAccount_DG"
        Me.B_AccountName_LB.Name = "B_AccountName_LB"
        Me.B_AccountNo_LB.Name = "B_AccountNo_LB"
        Me.Label25.Name = "Label25"
        Me.Save_Button_PrintSetup.Name = "Save_Button_PrintSetup"
        Me.De_ItemPrintStart_TB.Name = "De_ItemPrintStart_TB"
        Me.GroupBox_Rpt_Setup.Name = "GroupBox_Rpt_Setup"
        Me.Printing_DView.Name = "Printing_DView"
        Me.Button4.Name = "Button4"
        Me.Period_xls_Btn.Name = "Period_xls_Btn"
        Me.Where_Querry_TextBox.Name = "Where_Querry_TextBox"
        Me.Label67.Name = "Label67"
        Me.PayAmt_LB.Name = "PayAmt_LB"
        Me.VC_N0_LB.Name = "VC_N0_LB"
        Me.VC_ADDRESS_GST_LB.Name = "VC_ADDRESS_GST_LB"
        Me.Total_Pending_LB.Name = "Total_Pending_LB"
        Me.Total_Ledger_LB.Name = "Total_Ledger_LB"
        Me.Label57.Name = "Label57"
        Me.Label56.Name = "Label56"
        Me.Label55.Name = "Label55"
        Me.Label54.Name = "Label54"
        Me.Jr_BaseValueTOT_LB.Name = "Jr_BaseValueTOT_LB"
        Me.Jr_BalValueBAL_LB.Name = "Jr_BalValueBAL_LB"
        Me.Cheque_GroupBox2.Name = "Cheque_GroupBox2"
        Me.CheckBox_Ms.Name = "CheckBox_Ms"
        Me.CheckBox_AccontPayee.Name = "CheckBox_AccontPayee"
        Me.ChequePrintSetupButton.Name = "ChequePrintSetupButton"
        Me.Label21.Name = "Label21"
        Me.Label13.Name = "Label13"
        Me.Button6.Name = "Button6"
        Me.Check_ListViewAC.Name = "Check_ListViewAC"
        Me.Verndor_Details_DataGridView1.Name = "Verndor_Details_DataGridView1"
        Me.Unique_ListBox3.Name = "Unique_ListBox3"
        Me.CheckBox1.Name = "CheckBox1"
        Me.VerticleorHorizontal.Name = "VerticleorHorizontal"
        Me.Panel1.Name = "Panel1"
        Me.StView_Panel.Name = "StView_Panel"
        Me.Ld_CopyStatementButton.Name = "Ld_CopyStatementButton"
        Me.LD_FullStatement_CheckBox.Name = "LD_FullStatement_CheckBox"
        Me.Label35.Name = "Label35"
        Me.Label26.Name = "Label26"
        Me.Ld_ViewStatementButton.Name = "Ld_ViewStatementButton"
        Me.Check_Prev_DateTimePicker.Name = "Check_Prev_DateTimePicker"
        Me.Check_Current_DateTimePicker.Name = "Check_Current_DateTimePicker"
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox2.Name = "ListBox2"
        Me.Error_ListBox.Name = "Error_ListBox"
        Me.Error_ListBox3.Name = "Error_ListBox3"
        Me.Current_Tab_Text_Label.Name = "Current_Tab_Text_Label"
        Me.Payview_TextBox.Name = "Payview_TextBox"
        Me.LD_Tran_Particular_CheckBox.Name = "LD_Tran_Particular_CheckBox"
        Me.Label1.Name = "Label1"
        Me.Ld_AccountNo_TB.Name = "Ld_AccountNo_TB"
        Me.Trans_or_Journal_TextBox.Name = "Trans_or_Journal_TextBox"
        Me.LD_Unique_TextBox.Name = "LD_Unique_TextBox"
        Me.vvvvPanel2.Name = "vvvvPanel2"
        Me.LD_Copy_LB.Name = "LD_Copy_LB"
        Me.Ld_ViewAccountNo_2_TB.Name = "Ld_ViewAccountNo_2_TB"
        Me.Temp_LD_SV_DateTimePicker.Name = "Temp_LD_SV_DateTimePicker"
        Me.DrLock_LB.Name = "DrLock_LB"
        Me.CrLock_LB.Name = "CrLock_LB"
        Me.GroupBox1.Name = "GroupBox1"
        Me.Button7.Name = "Button7"
        Me.Button8.Name = "Button8"
        Me.OpeningBal_DG.Name = "OpeningBal_DG"
        Me.Back_GroupBox.Name = "Back_GroupBox"
        Me.Label71.Name = "Label71"
        Me.Label70.Name = "Label70"
        Me.CurrentAC_Name.Name = "CurrentAC_Name"
        Me.KKPanel4.Name = "KKPanel4"
        Me.FN_End_DTP.Name = "FN_End_DTP"
        Me.MDrill_List.Name = "MDrill_List"
        Me.Dril_Dr_DG.Name = "Dril_Dr_DG"
        Me.FN_Temp_DTP.Name = "FN_Temp_DTP"
        Me.Panel2.Name = "Panel2"
        Me.Label45.Name = "Label45"
        Me.Col_Comp.Name = "Col_Comp"
        Me.Label44.Name = "Label44"
        Me.Row_Comp.Name = "Row_Comp"
        Me.Label43.Name = "Label43"
        Me.Col_Date.Name = "Col_Date"
        Me.Label42.Name = "Label42"
        Me.Label40.Name = "Label40"
        Me.Row_Date.Name = "Row_Date"
        Me.Label39.Name = "Label39"
        Me.Label50.Name = "Label50"
        Me.Col_RWord.Name = "Col_RWord"
        Me.Height_RWord.Name = "Height_RWord"
        Me.Label38.Name = "Label38"
        Me.Label51.Name = "Label51"
        Me.Label37.Name = "Label37"
        Me.Width_RWord.Name = "Width_RWord"
        Me.Row_RWord.Name = "Row_RWord"
        Me.Label34.Name = "Label34"
        Me.Col_Amount.Name = "Col_Amount"
        Me.Label33.Name = "Label33"
        Me.Label32.Name = "Label32"
        Me.Row_Amount.Name = "Row_Amount"
        Me.Label31.Name = "Label31"
        Me.Col_Payee.Name = "Col_Payee"
        Me.Label30.Name = "Label30"
        Me.Label29.Name = "Label29"
        Me.Row_Payee.Name = "Row_Payee"
        Me.Label28.Name = "Label28"
        Me.ItemList_CheckBox.Name = "ItemList_CheckBox"
        Me.CheqSet_Panel2.Name = "CheqSet_Panel2"
        Me.Label66.Name = "Label66"
        Me.Pay_Top.Name = "Pay_Top"
        Me.Label68.Name = "Label68"
        Me.Pay_Left.Name = "Pay_Left"
        Me.Chq_DateTimePicker.Name = "Chq_DateTimePicker"
        Me.Label53.Name = "Label53"
        Me.Label52.Name = "Label52"
        Me.ChePrint_PaperOrient_ComboBox.Name = "ChePrint_PaperOrient_ComboBox"
        Me.J_COA.Name = "J_COA"
        Me.AcPayee_IF_Text.Name = "AcPayee_IF_Text"
        Me.Pay_with_Ms_TextBox.Name = "Pay_with_Ms_TextBox"
        Me.Chq_Amount.Name = "Chq_Amount"
        Me.RsWord_TextBox.Name = "RsWord_TextBox"
        Me.Label47.Name = "Label47"
        Me.ChequeNo_Text.Name = "ChequeNo_Text"
        Me.Label48.Name = "Label48"
        Me.Label49.Name = "Label49"
        Me.Label22.Name = "Label22"
        Me.Label11.Name = "Label11"
        Me.Label17.Name = "Label17"
        Me.Label41.Name = "Label41"
        Me.Balance_GroupBox.Name = "Balance_GroupBox"
        Me.Bottom_Panel.Name = "Bottom_Panel"
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LoginPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Jr_Pay_Main_DataGridView2.Columns(Me.Jr_Pay_M_Select.Name).DefaultCellStyle.NullValue = "Select"
        Me.Option_ComboBox1.Items.AddRange(New Object() {"INDIVIDUAL", "ALL"})
        Me.FontSizeComboBox.Items.AddRange(New Object() {"8", "9", "10", "11", "12", "14"})
        Me.ListAccount_DG.AllowUserToAddRows = False
        Me.ListAccount_DG.ReadOnly = True
        Me.ListAccount_DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ListAccount_DG.Columns(Me.Ld_Name.Name).Width = 260
        For Each G As System.Windows.Forms.DataGridView In New System.Windows.Forms.DataGridView() {Me.FA_TB_DataGridView, Me.FA_PL_DataGridView, Me.FA_BS_DataGridView, Me.Ld_MainDataGridView}
            For Each C As System.Windows.Forms.DataGridViewColumn In G.Columns
                C.ReadOnly = True
            Next
        Next
        For Each G As System.Windows.Forms.DataGridView In New System.Windows.Forms.DataGridView() {Me.AH_DataGridView1, Me.HeadList_DG, Me.HeadList2_DG2, Me.Drill2_DG, Me.BB_DataGridView, Me.Jr_Pay_Save_DataGridView2}
            G.ReadOnly = True
        Next
        Me.HeadList2_DG2.AllowUserToAddRows = False
        Me.Month_DG.ReadOnly = True
        For Each C As System.Windows.Forms.DataGridViewColumn In Me.Jr_Journal_DataGridView.Columns
            C.ReadOnly = Not (C Is Me.Jr_AmtCrDr Or C Is Me.Jr_DGMain_Narration)
        Next
        Me.Chart1.ChartAreas.Add(New System.Windows.Forms.DataVisualization.Charting.ChartArea("ChartArea1"))
        Me.Chart1.Series.Add(New System.Windows.Forms.DataVisualization.Charting.Series("Dr"))
        Me.Chart1.Series.Add(New System.Windows.Forms.DataVisualization.Charting.Series("Cr"))
        Me.Chart1.Titles.Add(New System.Windows.Forms.DataVisualization.Charting.Title("", System.Windows.Forms.DataVisualization.Charting.Docking.Top) With {.Name = "Title1"})
        Me.Drill_Timer.Interval = 1000
        Me.KeyPreview = True
        Me.ClientSize = New System.Drawing.Size(1280, 730)
        Me.Name = "Book_Accounts"
        Me.Text = "Book_Accounts"
        Me.LoginPanel1.BringToFront()
    End Sub

    ''' <summary>
    ''' Gives a designer control its parent, Name, Text and bounds in one line. A page (TabPage)
    ''' takes no bounds, as its tab control sizes it.
    ''' </summary>
    Private Sub Place(ByVal Parent As System.Windows.Forms.Control, ByVal Ctl As System.Windows.Forms.Control, ByVal CtlName As String, ByVal TextValue As String, ByVal X As Integer, ByVal Y As Integer, ByVal W As Integer, ByVal H As Integer)
        Ctl.Name = CtlName
        Parent.Controls.Add(Ctl)
        If Len(TextValue) > 0 Then Ctl.Text = TextValue
        If W > 0 Then Ctl.SetBounds(X, Y, W, H)
    End Sub
End Class
