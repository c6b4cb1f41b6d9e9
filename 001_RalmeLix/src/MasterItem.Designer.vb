Partial Class MasterItem
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle57 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle58 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle59 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle60 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.HSN2nd_TB = New System.Windows.Forms.ComboBox()
        Me.Lang_for_Font_Copy = New System.Windows.Forms.TextBox()
        Me.HSN_DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.HSN_Code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HSN_Tax1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HSN_Tax2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HSN_Tax3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HSN_Tax4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HSN_Tax5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HSN_RefNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Field_2_TB = New System.Windows.Forms.ComboBox()
        Me.Save_Panel = New System.Windows.Forms.Panel()
        Me.Clone_Btn = New System.Windows.Forms.Button()
        Me.Delete_Btn = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ShowTax_LB = New System.Windows.Forms.Label()
        Me.Setting_Button = New System.Windows.Forms.Button()
        Me.Tax_Button = New System.Windows.Forms.Button()
        Me.HSN_Smart_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Multi_GroupBox = New System.Windows.Forms.GroupBox()
        Me.ItemMultiField_DG = New System.Windows.Forms.DataGridView()
        Me.Mul_ItemCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mul_ItemName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mul_ItemNameLocalLanguage = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mul_ItemNameLocalLangEng = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mul_ItemBarcodeNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mul_Field1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mul_Field2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mul_MSP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mul_MRP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mul_SPrice01 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mul_SPrice02 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mul_SPrice03 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mul_MultiCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mul_StockRemind = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mul_Warranty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mul_UniqueKey = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mul_UniqueBarCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mul_No = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Mul_ClientID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MultiProduct_Button = New System.Windows.Forms.Button()
        Me.ProductMulti_CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.HSN_Find_Button8 = New System.Windows.Forms.Button()
        Me.UQC_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Field_3_TB = New System.Windows.Forms.ComboBox()
        Me.TariffNo = New System.Windows.Forms.ComboBox()
        Me.F1_TabStopCheckBox1 = New System.Windows.Forms.CheckBox()
        Me.OpenStock_TB = New System.Windows.Forms.TextBox()
        Me.NewDataGridView2 = New System.Windows.Forms.DataGridView()
        Me.ClearCB_SRemind = New System.Windows.Forms.CheckBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.StockRemind_TB = New System.Windows.Forms.TextBox()
        Me.ClearCB_Wrt = New System.Windows.Forms.CheckBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Warranty_TB = New System.Windows.Forms.TextBox()
        Me.ClearCB_F2 = New System.Windows.Forms.CheckBox()
        Me.ClearCB_F1 = New System.Windows.Forms.CheckBox()
        Me.EOFComboBox = New System.Windows.Forms.ComboBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.BCodeAdd_TB = New System.Windows.Forms.TextBox()
        Me.ClearCB_SP3 = New System.Windows.Forms.CheckBox()
        Me.ClearCB_SP2 = New System.Windows.Forms.CheckBox()
        Me.ClearCB_SP1 = New System.Windows.Forms.CheckBox()
        Me.SP3_TB = New System.Windows.Forms.TextBox()
        Me.SP1_TB = New System.Windows.Forms.TextBox()
        Me.SP2_TB = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Field_1_TB = New System.Windows.Forms.TextBox()
        Me.UpDateOpenStockCheckBox = New System.Windows.Forms.CheckBox()
        Me.AutoNewCheckBox1 = New System.Windows.Forms.CheckBox()
        Me.TamilButton = New System.Windows.Forms.Button()
        Me.ClearCB_Tariff = New System.Windows.Forms.CheckBox()
        Me.ClearCB_MRP = New System.Windows.Forms.CheckBox()
        Me.ClearCB_MSP = New System.Windows.Forms.CheckBox()
        Me.ClearCB_LE = New System.Windows.Forms.CheckBox()
        Me.ClearCB_LL = New System.Windows.Forms.CheckBox()
        Me.ClearCB_Name = New System.Windows.Forms.CheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Column24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column31 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.LangOffCheckBox = New System.Windows.Forms.CheckBox()
        Me.OFFLangAutoCheckBox = New System.Windows.Forms.CheckBox()
        Me.ClearCB_F3 = New System.Windows.Forms.CheckBox()
        Me.HSN_RefNo_TB = New System.Windows.Forms.TextBox()
        Me.HsnRef_Label = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label_2ndHsn = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.PCC_SV_Panel = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.BP_S_Panel4 = New System.Windows.Forms.Panel()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.AdminGroup = New System.Windows.Forms.GroupBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Show_Old_Data_Button7 = New System.Windows.Forms.Button()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Access_Data_CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Edge_DownLoadButton7 = New System.Windows.Forms.Button()
        Me.EdgeOld_Data_DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Temp_ClientID_TextBox = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.IteamManipulationPanel1 = New System.Windows.Forms.Panel()
        Me.Refresh_Button = New System.Windows.Forms.Button()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.SearchFieldComboBox = New System.Windows.Forms.ComboBox()
        Me.Search_TextBox = New System.Windows.Forms.TextBox()
        Me.ItemManipulation_DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.OldCol_LB = New System.Windows.Forms.Label()
        Me.OldRow_LB = New System.Windows.Forms.Label()
        Me.EditedData_LB = New System.Windows.Forms.Label()
        Me.OldData_LB = New System.Windows.Forms.Label()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.Show_Pur_Data_BTn = New System.Windows.Forms.Button()
        Me.PurchaseCheckBox = New System.Windows.Forms.CheckBox()
        Me.BarcodeSetting_TabControl = New System.Windows.Forms.TabControl()
        Me.Bar_AddL_TabPage = New System.Windows.Forms.TabPage()
        Me.PurTran_CB = New System.Windows.Forms.ComboBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Add_DG = New System.Windows.Forms.DataGridView()
        Me.AD_No = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AD_Text = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AD_Check = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Bar_Setting_TabPage = New System.Windows.Forms.TabPage()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Save_XML_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Load_XML_File_Btn = New System.Windows.Forms.Button()
        Me.Saved_XML_File_CB = New System.Windows.Forms.ComboBox()
        Me.GroupBox_BarcodAutoSize = New System.Windows.Forms.GroupBox()
        Me.BarcodeAutoSize_CheckBox = New System.Windows.Forms.CheckBox()
        Me.SetFont_LB = New System.Windows.Forms.Label()
        Me.BarCode_LB = New System.Windows.Forms.Label()
        Me.BardcodeLBWidth_LB = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Def_FontSize_LB = New System.Windows.Forms.Label()
        Me.BarcodeLabelWidth_TB = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.bAR_tEXT_aLIGN_ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.OTHERMETHOD_RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Image_Method_RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Text_Method_Print_CheckBox = New System.Windows.Forms.RadioButton()
        Me.bAR_GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Bar_P_Height_MM = New System.Windows.Forms.TextBox()
        Me.Bar_P_Width_MM = New System.Windows.Forms.TextBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Bar_P_Height_Inch = New System.Windows.Forms.TextBox()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Bar_P_Width_Inch = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Bar_Prt_No_Copy_Per_Row = New System.Windows.Forms.TextBox()
        Me.Bar_Prt_Row_Adjust = New System.Windows.Forms.TextBox()
        Me.Bar_Prt_Col_Start = New System.Windows.Forms.TextBox()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.BarcodeCreator = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Bar_Prt_Col_Adjust = New System.Windows.Forms.TextBox()
        Me.BarcodeFileNameCreate = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Barcode_PictureBox = New System.Windows.Forms.PictureBox()
        Me.Bar_PrintView_Button8 = New System.Windows.Forms.Button()
        Me.BAR_PRINTButton = New System.Windows.Forms.Button()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.NoofCopies = New System.Windows.Forms.TextBox()
        Me.Save_Barcode_Setting = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.txtInput = New System.Windows.Forms.TextBox()
        Me.SP3RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.picBarcode = New System.Windows.Forms.PictureBox()
        Me.cboLength = New System.Windows.Forms.TextBox()
        Me.SP2RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.cboSize = New System.Windows.Forms.TextBox()
        Me.SP1RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.MSPorMRP = New System.Windows.Forms.TextBox()
        Me.TestMa = New System.Windows.Forms.Button()
        Me.MRPRadioButton = New System.Windows.Forms.RadioButton()
        Me.MSPRadioButton = New System.Windows.Forms.RadioButton()
        Me.txtDataToEncode = New System.Windows.Forms.TextBox()
        Me.ItemBarcodeRadioButton = New System.Windows.Forms.RadioButton()
        Me.ItemCodeRadioButton = New System.Windows.Forms.RadioButton()
        Me.TxtBarcode = New System.Windows.Forms.TextBox()
        Me.ImagePrintCB = New System.Windows.Forms.CheckBox()
        Me.comboPaperSize = New System.Windows.Forms.ComboBox()
        Me.cboPrinter = New System.Windows.Forms.ComboBox()
        Me.NoofPagePrintLabel = New System.Windows.Forms.Label()
        Me.PrintSetup_DataGridView_Show = New System.Windows.Forms.DataGridView()
        Me.De_PrintSetup_Main_DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.De_Print_M_DG_Type = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.De_Print_M_DG_TextName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.De_Print_M_DG_Name = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.De_Print_M_DG_RsW_Data = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.De_Print_M_DG_All_Page_LastPage = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.De_Print_M_DG_PostFix = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.De_Print_M_DG_X = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.De_Print_M_DG_Y = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.De_Print_M_DG_Width = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.De_Print_M_DG_Height = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.De_Print_M_DG_Height_img = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.De_Print_M_DG_WidthImg = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.De_Print_M_DG_FontSize = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.De_Print_M_DG_Font = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.De_Print_M_DG_FontStyle = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.De_Print_M_DG_FontColor = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.De_Print_M_DG_BG_Color = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.De_Print_M_DG_Alignment = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.De_Print_M_DG_RowAdj = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.De_Print_M_DG_SL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.De_Print_M_DG_FileLocation = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Viw_Button = New System.Windows.Forms.Button()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.HSN_HelpGroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.MM_Name = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.MM_Cess = New System.Windows.Forms.TextBox()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.MM_A_Cess = New System.Windows.Forms.TextBox()
        Me.HSNSAC_Cbx = New System.Windows.Forms.ComboBox()
        Me.HSNorSAC_LB = New System.Windows.Forms.Label()
        Me.HSNT_Original_DataGridView = New System.Windows.Forms.DataGridView()
        Me.HSNT_DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.MM_SaveHSN = New System.Windows.Forms.Button()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.MM_IGST = New System.Windows.Forms.TextBox()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.MM_SGST = New System.Windows.Forms.TextBox()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.MM_CGST = New System.Windows.Forms.TextBox()
        Me.CloseHsnButton8 = New System.Windows.Forms.Button()
        Me.HSN_LB = New System.Windows.Forms.Label()
        Me.Help_HSNText = New System.Windows.Forms.TextBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Help_Hsn_SerName = New System.Windows.Forms.TextBox()
        Me.HsnSac_DataGridView = New System.Windows.Forms.DataGridView()
        Me.KHSNorSAC = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KDesc = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KCGST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KSGST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KIGST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KOther = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KCESS = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KConditon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HSN_Help_DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Setting_GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ListBox4 = New System.Windows.Forms.ListBox()
        Me.BarCode_ListBox = New System.Windows.Forms.ListBox()
        Me.Item_TabControl = New System.Windows.Forms.TabControl()
        Me.ItemColTabPage = New System.Windows.Forms.TabPage()
        Me.Setting_DataGridView = New System.Windows.Forms.DataGridView()
        Me.ST_DBName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ST_DisplayName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ST_Priority = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ST_HVisible = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ST_FVisible = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ST_Width = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ItemOtherTabPage = New System.Windows.Forms.TabPage()
        Me.Restrict_Modification_CB = New System.Windows.Forms.CheckBox()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Default2ndHsn_tb = New System.Windows.Forms.TextBox()
        Me.Delete_Button_Enable = New System.Windows.Forms.CheckBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.DefaultHsn_Ref = New System.Windows.Forms.TextBox()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.DefaultHSN_TB = New System.Windows.Forms.TextBox()
        Me.Add_TxtFile_Button = New System.Windows.Forms.Button()
        Me.Rack_DG = New System.Windows.Forms.DataGridView()
        Me.RackNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RackName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Rack_Enable_CheckBox = New System.Windows.Forms.CheckBox()
        Me.SearchProductNameAnyPart_CB = New System.Windows.Forms.CheckBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TextBox_AutoDigitBarcode = New System.Windows.Forms.TextBox()
        Me.CheckBox_AutoDigitBarcode = New System.Windows.Forms.CheckBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Set_Category_Select_TB = New System.Windows.Forms.TextBox()
        Me.Set_Brand_Select_TB = New System.Windows.Forms.TextBox()
        Me.Login_CheckBox = New System.Windows.Forms.CheckBox()
        Me.CloseSettingButton = New System.Windows.Forms.Button()
        Me.SaveSettingButton = New System.Windows.Forms.Button()
        Me.Set_Sub_LB = New System.Windows.Forms.Label()
        Me.Set_Main_LB = New System.Windows.Forms.Label()
        Me.HelpListBox_01 = New System.Windows.Forms.ListBox()
        Me.HelpDataGridView = New System.Windows.Forms.DataGridView()
        Me.PurGroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Setting_Pur_Prod_TB = New System.Windows.Forms.TextBox()
        Me.Setting_Pur_Prod_ListBox = New System.Windows.Forms.ListBox()
        Me.Setting_Pur_Prod_DG = New System.Windows.Forms.DataGridView()
        Me.BPP_ColName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BPP_DiplayName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BPP_Hide = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BPP_Width = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.De_ControlButton = New System.Windows.Forms.Button()
        Me.PrintButton = New System.Windows.Forms.Button()
        Me.PrintPreviewButton = New System.Windows.Forms.Button()
        Me.Tick_pur_Button = New System.Windows.Forms.Button()
        Me.Close_Pur_Data_Btn = New System.Windows.Forms.Button()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.PurNo_TB = New System.Windows.Forms.TextBox()
        Me.Pur_Main_DG = New System.Windows.Forms.DataGridView()
        Me.Pur_Manipulat_DG = New System.Windows.Forms.DataGridView()
        Me.Purd_Copy = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Purd_Chcek = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Purd_internal = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Purd_Product = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Purd_Code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Purd_Barcode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Purd_Qty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Purd_MSP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Purd_MRP = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Purd_SPrice01 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Purd_SPrice02 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Purd_SPrice03 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Purd_Exp_Date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Purd_Date_Extra_1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Purd_Date_Extra_2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Purd_Field1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Purd_Field2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Purd_Field3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Purd_ItemNameLocalLangEng = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Purd_SerialNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Purd_Warranty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Purd_Other1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Purd_Other2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Purd_Other3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Temp_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.QrCode_ListBox = New System.Windows.Forms.ListBox()
        Me.CY_Label = New System.Windows.Forms.Label()
        Me.ALL_Help_GroupBox = New System.Windows.Forms.GroupBox()
        Me.ALL_Help_TB = New System.Windows.Forms.Label()
        Me.ALLHelp_Close_Button = New System.Windows.Forms.Button()
        Me.HSN_DataGridViewPP = New System.Windows.Forms.DataGridView()
        Me.OStk_DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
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
        Me.Lang_Eng_ListBox5 = New System.Windows.Forms.ListBox()
        Me.Lang_ListBox4 = New System.Windows.Forms.ListBox()
        Me.myPictureBox = New System.Windows.Forms.PictureBox()
        Me.ListBox3 = New System.Windows.Forms.ListBox()
        Me.ChangeTimer1 = New System.Windows.Forms.Timer(Me.components)
        Me.PrintCorporateNonFormatInvoice = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.ToolTip_ALL = New System.Windows.Forms.ToolTip(Me.components)
        Me.List_ItemCode = New System.Windows.Forms.ListBox()
        Me.GoTo_Button = New System.Windows.Forms.Button()
        Me.Goto_ListBox = New System.Windows.Forms.ListBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.HSN_DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Save_Panel.SuspendLayout()
        Me.Multi_GroupBox.SuspendLayout()
        CType(Me.ItemMultiField_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NewDataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.PCC_SV_Panel.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.BP_S_Panel4.SuspendLayout()
        Me.AdminGroup.SuspendLayout()
        CType(Me.EdgeOld_Data_DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.IteamManipulationPanel1.SuspendLayout()
        CType(Me.ItemManipulation_DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.BarcodeSetting_TabControl.SuspendLayout()
        Me.Bar_AddL_TabPage.SuspendLayout()
        CType(Me.Add_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bar_Setting_TabPage.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox_BarcodAutoSize.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.bAR_GroupBox1.SuspendLayout()
        CType(Me.Barcode_PictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.picBarcode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintSetup_DataGridView_Show, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.De_PrintSetup_Main_DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HSN_HelpGroupBox1.SuspendLayout()
        CType(Me.HSNT_Original_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HSNT_DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HsnSac_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HSN_Help_DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Setting_GroupBox1.SuspendLayout()
        Me.Item_TabControl.SuspendLayout()
        Me.ItemColTabPage.SuspendLayout()
        CType(Me.Setting_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ItemOtherTabPage.SuspendLayout()
        CType(Me.Rack_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HelpDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PurGroupBox1.SuspendLayout()
        CType(Me.Setting_Pur_Prod_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pur_Main_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pur_Manipulat_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ALL_Help_GroupBox.SuspendLayout()
        CType(Me.HSN_DataGridViewPP, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LoginPanel1.SuspendLayout()
        CType(Me.myPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Controls.Add(Me.TabPage10)
        Me.TabControl1.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(118, 99)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1112, 771)
        Me.TabControl1.TabIndex = 300
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.MistyRose
        Me.TabPage1.Controls.Add(Me.HSN2nd_TB)
        Me.TabPage1.Controls.Add(Me.Lang_for_Font_Copy)
        Me.TabPage1.Controls.Add(Me.HSN_DataGridView1)
        Me.TabPage1.Controls.Add(Me.Field_2_TB)
        Me.TabPage1.Controls.Add(Me.Save_Panel)
        Me.TabPage1.Controls.Add(Me.HSN_Smart_CheckBox)
        Me.TabPage1.Controls.Add(Me.Multi_GroupBox)
        Me.TabPage1.Controls.Add(Me.MultiProduct_Button)
        Me.TabPage1.Controls.Add(Me.ProductMulti_CheckBox1)
        Me.TabPage1.Controls.Add(Me.TextBox5)
        Me.TabPage1.Controls.Add(Me.HSN_Find_Button8)
        Me.TabPage1.Controls.Add(Me.UQC_ComboBox)
        Me.TabPage1.Controls.Add(Me.Field_3_TB)
        Me.TabPage1.Controls.Add(Me.TariffNo)
        Me.TabPage1.Controls.Add(Me.F1_TabStopCheckBox1)
        Me.TabPage1.Controls.Add(Me.OpenStock_TB)
        Me.TabPage1.Controls.Add(Me.NewDataGridView2)
        Me.TabPage1.Controls.Add(Me.ClearCB_SRemind)
        Me.TabPage1.Controls.Add(Me.Label31)
        Me.TabPage1.Controls.Add(Me.StockRemind_TB)
        Me.TabPage1.Controls.Add(Me.ClearCB_Wrt)
        Me.TabPage1.Controls.Add(Me.Label30)
        Me.TabPage1.Controls.Add(Me.Warranty_TB)
        Me.TabPage1.Controls.Add(Me.ClearCB_F2)
        Me.TabPage1.Controls.Add(Me.ClearCB_F1)
        Me.TabPage1.Controls.Add(Me.EOFComboBox)
        Me.TabPage1.Controls.Add(Me.Label29)
        Me.TabPage1.Controls.Add(Me.Label28)
        Me.TabPage1.Controls.Add(Me.BCodeAdd_TB)
        Me.TabPage1.Controls.Add(Me.ClearCB_SP3)
        Me.TabPage1.Controls.Add(Me.ClearCB_SP2)
        Me.TabPage1.Controls.Add(Me.ClearCB_SP1)
        Me.TabPage1.Controls.Add(Me.SP3_TB)
        Me.TabPage1.Controls.Add(Me.SP1_TB)
        Me.TabPage1.Controls.Add(Me.SP2_TB)
        Me.TabPage1.Controls.Add(Me.Label24)
        Me.TabPage1.Controls.Add(Me.Label21)
        Me.TabPage1.Controls.Add(Me.Label23)
        Me.TabPage1.Controls.Add(Me.Field_1_TB)
        Me.TabPage1.Controls.Add(Me.UpDateOpenStockCheckBox)
        Me.TabPage1.Controls.Add(Me.AutoNewCheckBox1)
        Me.TabPage1.Controls.Add(Me.TamilButton)
        Me.TabPage1.Controls.Add(Me.ClearCB_Tariff)
        Me.TabPage1.Controls.Add(Me.ClearCB_MRP)
        Me.TabPage1.Controls.Add(Me.ClearCB_MSP)
        Me.TabPage1.Controls.Add(Me.ClearCB_LE)
        Me.TabPage1.Controls.Add(Me.ClearCB_LL)
        Me.TabPage1.Controls.Add(Me.ClearCB_Name)
        Me.TabPage1.Controls.Add(Me.Label18)
        Me.TabPage1.Controls.Add(Me.DataGridView2)
        Me.TabPage1.Controls.Add(Me.TextBox13)
        Me.TabPage1.Controls.Add(Me.TextBox12)
        Me.TabPage1.Controls.Add(Me.TextBox11)
        Me.TabPage1.Controls.Add(Me.TextBox7)
        Me.TabPage1.Controls.Add(Me.TextBox10)
        Me.TabPage1.Controls.Add(Me.TextBox9)
        Me.TabPage1.Controls.Add(Me.ComboBox3)
        Me.TabPage1.Controls.Add(Me.ComboBox2)
        Me.TabPage1.Controls.Add(Me.TextBox8)
        Me.TabPage1.Controls.Add(Me.TextBox6)
        Me.TabPage1.Controls.Add(Me.LangOffCheckBox)
        Me.TabPage1.Controls.Add(Me.OFFLangAutoCheckBox)
        Me.TabPage1.Controls.Add(Me.ClearCB_F3)
        Me.TabPage1.Controls.Add(Me.HSN_RefNo_TB)
        Me.TabPage1.Controls.Add(Me.HsnRef_Label)
        Me.TabPage1.Controls.Add(Me.Label27)
        Me.TabPage1.Controls.Add(Me.Label16)
        Me.TabPage1.Controls.Add(Me.Label12)
        Me.TabPage1.Controls.Add(Me.Label26)
        Me.TabPage1.Controls.Add(Me.Label5)
        Me.TabPage1.Controls.Add(Me.Label8)
        Me.TabPage1.Controls.Add(Me.Label13)
        Me.TabPage1.Controls.Add(Me.Label19)
        Me.TabPage1.Controls.Add(Me.Label20)
        Me.TabPage1.Controls.Add(Me.Label7)
        Me.TabPage1.Controls.Add(Me.Label14)
        Me.TabPage1.Controls.Add(Me.Label15)
        Me.TabPage1.Controls.Add(Me.Label_2ndHsn)
        Me.TabPage1.Controls.Add(Me.Label25)
        Me.TabPage1.Controls.Add(Me.Label6)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1104, 742)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Product Name Creation"
        '
        'HSN2nd_TB
        '
        Me.HSN2nd_TB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HSN2nd_TB.FormattingEnabled = True
        Me.HSN2nd_TB.Items.AddRange(New Object() {"NO", "YES"})
        Me.HSN2nd_TB.Location = New System.Drawing.Point(472, 227)
        Me.HSN2nd_TB.MaxLength = 8
        Me.HSN2nd_TB.Name = "HSN2nd_TB"
        Me.HSN2nd_TB.Size = New System.Drawing.Size(110, 21)
        Me.HSN2nd_TB.Sorted = True
        Me.HSN2nd_TB.TabIndex = 323
        '
        'Lang_for_Font_Copy
        '
        Me.Lang_for_Font_Copy.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Lang_for_Font_Copy.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lang_for_Font_Copy.Location = New System.Drawing.Point(29, 336)
        Me.Lang_for_Font_Copy.Name = "Lang_for_Font_Copy"
        Me.Lang_for_Font_Copy.Size = New System.Drawing.Size(58, 26)
        Me.Lang_for_Font_Copy.TabIndex = 322
        Me.Lang_for_Font_Copy.Visible = False
        '
        'HSN_DataGridView1
        '
        Me.HSN_DataGridView1.BackgroundColor = System.Drawing.Color.DarkOrange
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle56.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        DataGridViewCellStyle56.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle56.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle56.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle56.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle56.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.HSN_DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle56
        Me.HSN_DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HSN_DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.HSN_Code, Me.HSN_Tax1, Me.HSN_Tax2, Me.HSN_Tax3, Me.HSN_Tax4, Me.HSN_Tax5, Me.HSN_RefNo})
        Me.HSN_DataGridView1.EnableHeadersVisualStyles = False
        Me.HSN_DataGridView1.Location = New System.Drawing.Point(544, 311)
        Me.HSN_DataGridView1.Name = "HSN_DataGridView1"
        Me.HSN_DataGridView1.ReadOnly = True
        DataGridViewCellStyle57.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle57.BackColor = System.Drawing.Color.Lime
        DataGridViewCellStyle57.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle57.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle57.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle57.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle57.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.HSN_DataGridView1.RowHeadersDefaultCellStyle = DataGridViewCellStyle57
        Me.HSN_DataGridView1.RowHeadersVisible = False
        DataGridViewCellStyle58.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle58.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle58.SelectionBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer))
        DataGridViewCellStyle58.SelectionForeColor = System.Drawing.Color.Black
        Me.HSN_DataGridView1.RowsDefaultCellStyle = DataGridViewCellStyle58
        Me.HSN_DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.HSN_DataGridView1.Size = New System.Drawing.Size(360, 61)
        Me.HSN_DataGridView1.TabIndex = 320
        Me.HSN_DataGridView1.Visible = False
        '
        'HSN_Code
        '
        Me.HSN_Code.HeaderText = "HSN"
        Me.HSN_Code.Name = "HSN_Code"
        Me.HSN_Code.ReadOnly = True
        Me.HSN_Code.Width = 82
        '
        'HSN_Tax1
        '
        Me.HSN_Tax1.HeaderText = "CGST"
        Me.HSN_Tax1.Name = "HSN_Tax1"
        Me.HSN_Tax1.ReadOnly = True
        Me.HSN_Tax1.Width = 40
        '
        'HSN_Tax2
        '
        Me.HSN_Tax2.HeaderText = "SGST"
        Me.HSN_Tax2.Name = "HSN_Tax2"
        Me.HSN_Tax2.ReadOnly = True
        Me.HSN_Tax2.Width = 40
        '
        'HSN_Tax3
        '
        Me.HSN_Tax3.HeaderText = "IGST"
        Me.HSN_Tax3.Name = "HSN_Tax3"
        Me.HSN_Tax3.ReadOnly = True
        Me.HSN_Tax3.Width = 40
        '
        'HSN_Tax4
        '
        Me.HSN_Tax4.HeaderText = "A_Cess"
        Me.HSN_Tax4.Name = "HSN_Tax4"
        Me.HSN_Tax4.ReadOnly = True
        Me.HSN_Tax4.Width = 45
        '
        'HSN_Tax5
        '
        Me.HSN_Tax5.HeaderText = "Cess"
        Me.HSN_Tax5.Name = "HSN_Tax5"
        Me.HSN_Tax5.ReadOnly = True
        Me.HSN_Tax5.Width = 40
        '
        'HSN_RefNo
        '
        Me.HSN_RefNo.HeaderText = "RefNo"
        Me.HSN_RefNo.Name = "HSN_RefNo"
        Me.HSN_RefNo.ReadOnly = True
        Me.HSN_RefNo.Width = 40
        '
        'Field_2_TB
        '
        Me.Field_2_TB.BackColor = System.Drawing.Color.White
        Me.Field_2_TB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Field_2_TB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Field_2_TB.ForeColor = System.Drawing.Color.Black
        Me.Field_2_TB.FormattingEnabled = True
        Me.Field_2_TB.Location = New System.Drawing.Point(636, 153)
        Me.Field_2_TB.Name = "Field_2_TB"
        Me.Field_2_TB.Size = New System.Drawing.Size(221, 21)
        Me.Field_2_TB.TabIndex = 318
        '
        'Save_Panel
        '
        Me.Save_Panel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Save_Panel.Controls.Add(Me.Clone_Btn)
        Me.Save_Panel.Controls.Add(Me.Delete_Btn)
        Me.Save_Panel.Controls.Add(Me.Button2)
        Me.Save_Panel.Controls.Add(Me.Button1)
        Me.Save_Panel.Controls.Add(Me.ShowTax_LB)
        Me.Save_Panel.Controls.Add(Me.Setting_Button)
        Me.Save_Panel.Controls.Add(Me.Tax_Button)
        Me.Save_Panel.Dock = System.Windows.Forms.DockStyle.Top
        Me.Save_Panel.Location = New System.Drawing.Point(3, 3)
        Me.Save_Panel.Name = "Save_Panel"
        Me.Save_Panel.Size = New System.Drawing.Size(1098, 53)
        Me.Save_Panel.TabIndex = 317
        '
        'Clone_Btn
        '
        Me.Clone_Btn.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clone_Btn.ForeColor = System.Drawing.Color.Black
        Me.Clone_Btn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Clone_Btn.Location = New System.Drawing.Point(222, 2)
        Me.Clone_Btn.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Clone_Btn.Name = "Clone_Btn"
        Me.Clone_Btn.Size = New System.Drawing.Size(50, 50)
        Me.Clone_Btn.TabIndex = 313
        Me.Clone_Btn.TabStop = False
        Me.Clone_Btn.Text = "Clone"
        Me.Clone_Btn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip_ALL.SetToolTip(Me.Clone_Btn, " Copy same data  to new")
        Me.Clone_Btn.UseVisualStyleBackColor = True
        '
        'Delete_Btn
        '
        Me.Delete_Btn.BackColor = System.Drawing.Color.Red
        Me.Delete_Btn.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Delete_Btn.ForeColor = System.Drawing.Color.Black
        Me.Delete_Btn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Delete_Btn.Location = New System.Drawing.Point(272, 1)
        Me.Delete_Btn.Name = "Delete_Btn"
        Me.Delete_Btn.Size = New System.Drawing.Size(50, 50)
        Me.Delete_Btn.TabIndex = 312
        Me.Delete_Btn.TabStop = False
        Me.Delete_Btn.Text = "Cancel"
        Me.Delete_Btn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Delete_Btn.UseVisualStyleBackColor = False
        Me.Delete_Btn.Visible = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button2.Location = New System.Drawing.Point(22, 1)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(50, 50)
        Me.Button2.TabIndex = 240
        Me.Button2.TabStop = False
        Me.Button2.Text = "New"
        Me.Button2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(72, 1)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(50, 50)
        Me.Button1.TabIndex = 239
        Me.Button1.TabStop = False
        Me.Button1.Text = "Save"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = False
        '
        'ShowTax_LB
        '
        Me.ShowTax_LB.AutoSize = True
        Me.ShowTax_LB.BackColor = System.Drawing.Color.Chartreuse
        Me.ShowTax_LB.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShowTax_LB.Location = New System.Drawing.Point(497, 11)
        Me.ShowTax_LB.Name = "ShowTax_LB"
        Me.ShowTax_LB.Size = New System.Drawing.Size(88, 20)
        Me.ShowTax_LB.TabIndex = 493
        Me.ShowTax_LB.Text = "ShowTax_LB"
        '
        'Setting_Button
        '
        Me.Setting_Button.BackColor = System.Drawing.Color.White
        Me.Setting_Button.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Setting_Button.ForeColor = System.Drawing.Color.Black
        Me.Setting_Button.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Setting_Button.Location = New System.Drawing.Point(122, 1)
        Me.Setting_Button.Name = "Setting_Button"
        Me.Setting_Button.Size = New System.Drawing.Size(50, 50)
        Me.Setting_Button.TabIndex = 294
        Me.Setting_Button.TabStop = False
        Me.Setting_Button.Text = "Setting"
        Me.Setting_Button.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Setting_Button.UseVisualStyleBackColor = False
        '
        'Tax_Button
        '
        Me.Tax_Button.BackColor = System.Drawing.Color.White
        Me.Tax_Button.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tax_Button.ForeColor = System.Drawing.Color.Black
        Me.Tax_Button.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Tax_Button.Location = New System.Drawing.Point(172, 1)
        Me.Tax_Button.Name = "Tax_Button"
        Me.Tax_Button.Size = New System.Drawing.Size(50, 50)
        Me.Tax_Button.TabIndex = 311
        Me.Tax_Button.TabStop = False
        Me.Tax_Button.Text = "Tax"
        Me.Tax_Button.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Tax_Button.UseVisualStyleBackColor = False
        '
        'HSN_Smart_CheckBox
        '
        Me.HSN_Smart_CheckBox.AutoSize = True
        Me.HSN_Smart_CheckBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HSN_Smart_CheckBox.Location = New System.Drawing.Point(396, 105)
        Me.HSN_Smart_CheckBox.Name = "HSN_Smart_CheckBox"
        Me.HSN_Smart_CheckBox.Size = New System.Drawing.Size(97, 19)
        Me.HSN_Smart_CheckBox.TabIndex = 316
        Me.HSN_Smart_CheckBox.TabStop = False
        Me.HSN_Smart_CheckBox.Text = "HSN Smart"
        Me.HSN_Smart_CheckBox.UseVisualStyleBackColor = True
        '
        'Multi_GroupBox
        '
        Me.Multi_GroupBox.BackColor = System.Drawing.Color.Crimson
        Me.Multi_GroupBox.Controls.Add(Me.ItemMultiField_DG)
        Me.Multi_GroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Multi_GroupBox.Location = New System.Drawing.Point(85, 380)
        Me.Multi_GroupBox.Name = "Multi_GroupBox"
        Me.Multi_GroupBox.Size = New System.Drawing.Size(422, 118)
        Me.Multi_GroupBox.TabIndex = 315
        Me.Multi_GroupBox.TabStop = False
        Me.Multi_GroupBox.Text = "Input Multi Item Name "
        Me.Multi_GroupBox.Visible = False
        '
        'ItemMultiField_DG
        '
        Me.ItemMultiField_DG.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle59.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle59.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle59.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle59.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle59.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle59.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle59.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ItemMultiField_DG.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle59
        Me.ItemMultiField_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ItemMultiField_DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Mul_ItemCode, Me.Mul_ItemName, Me.Mul_ItemNameLocalLanguage, Me.Mul_ItemNameLocalLangEng, Me.Mul_ItemBarcodeNo, Me.Mul_Field1, Me.Mul_Field2, Me.Mul_MSP, Me.Mul_MRP, Me.Mul_SPrice01, Me.Mul_SPrice02, Me.Mul_SPrice03, Me.Mul_MultiCode, Me.Mul_StockRemind, Me.Mul_Warranty, Me.Mul_UniqueKey, Me.Mul_UniqueBarCode, Me.Mul_No, Me.Mul_ClientID})
        Me.ItemMultiField_DG.EnableHeadersVisualStyles = False
        Me.ItemMultiField_DG.GridColor = System.Drawing.Color.ForestGreen
        Me.ItemMultiField_DG.Location = New System.Drawing.Point(4, 17)
        Me.ItemMultiField_DG.Name = "ItemMultiField_DG"
        DataGridViewCellStyle60.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle60.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        DataGridViewCellStyle60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle60.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle60.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle60.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle60.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ItemMultiField_DG.RowHeadersDefaultCellStyle = DataGridViewCellStyle60
        Me.ItemMultiField_DG.Size = New System.Drawing.Size(318, 161)
        Me.ItemMultiField_DG.TabIndex = 313
        Me.ItemMultiField_DG.Visible = False
        '
        'Mul_ItemCode
        '
        Me.Mul_ItemCode.HeaderText = "Code"
        Me.Mul_ItemCode.Name = "Mul_ItemCode"
        Me.Mul_ItemCode.ReadOnly = True
        '
        'Mul_ItemName
        '
        Me.Mul_ItemName.HeaderText = "Name"
        Me.Mul_ItemName.Name = "Mul_ItemName"
        Me.Mul_ItemName.Width = 300
        '
        'Mul_ItemNameLocalLanguage
        '
        Me.Mul_ItemNameLocalLanguage.HeaderText = "LocalLang"
        Me.Mul_ItemNameLocalLanguage.Name = "Mul_ItemNameLocalLanguage"
        '
        'Mul_ItemNameLocalLangEng
        '
        Me.Mul_ItemNameLocalLangEng.HeaderText = "LocLangEng"
        Me.Mul_ItemNameLocalLangEng.Name = "Mul_ItemNameLocalLangEng"
        '
        'Mul_ItemBarcodeNo
        '
        Me.Mul_ItemBarcodeNo.HeaderText = "Barcode"
        Me.Mul_ItemBarcodeNo.Name = "Mul_ItemBarcodeNo"
        '
        'Mul_Field1
        '
        Me.Mul_Field1.HeaderText = "Field1"
        Me.Mul_Field1.Name = "Mul_Field1"
        '
        'Mul_Field2
        '
        Me.Mul_Field2.HeaderText = "Field2"
        Me.Mul_Field2.Name = "Mul_Field2"
        '
        'Mul_MSP
        '
        Me.Mul_MSP.HeaderText = "MSP"
        Me.Mul_MSP.Name = "Mul_MSP"
        '
        'Mul_MRP
        '
        Me.Mul_MRP.HeaderText = "MRP"
        Me.Mul_MRP.Name = "Mul_MRP"
        '
        'Mul_SPrice01
        '
        Me.Mul_SPrice01.HeaderText = "Price01"
        Me.Mul_SPrice01.Name = "Mul_SPrice01"
        '
        'Mul_SPrice02
        '
        Me.Mul_SPrice02.HeaderText = "Price02"
        Me.Mul_SPrice02.Name = "Mul_SPrice02"
        '
        'Mul_SPrice03
        '
        Me.Mul_SPrice03.HeaderText = "SPrice03"
        Me.Mul_SPrice03.Name = "Mul_SPrice03"
        '
        'Mul_MultiCode
        '
        Me.Mul_MultiCode.HeaderText = "MultiCode"
        Me.Mul_MultiCode.Name = "Mul_MultiCode"
        '
        'Mul_StockRemind
        '
        Me.Mul_StockRemind.HeaderText = "StockRemind"
        Me.Mul_StockRemind.Name = "Mul_StockRemind"
        '
        'Mul_Warranty
        '
        Me.Mul_Warranty.HeaderText = "Warranty"
        Me.Mul_Warranty.Name = "Mul_Warranty"
        '
        'Mul_UniqueKey
        '
        Me.Mul_UniqueKey.HeaderText = "UniqueKey"
        Me.Mul_UniqueKey.Name = "Mul_UniqueKey"
        Me.Mul_UniqueKey.ReadOnly = True
        '
        'Mul_UniqueBarCode
        '
        Me.Mul_UniqueBarCode.HeaderText = "UniqueBarCode"
        Me.Mul_UniqueBarCode.Name = "Mul_UniqueBarCode"
        Me.Mul_UniqueBarCode.ReadOnly = True
        '
        'Mul_No
        '
        Me.Mul_No.HeaderText = "No"
        Me.Mul_No.Name = "Mul_No"
        Me.Mul_No.ReadOnly = True
        '
        'Mul_ClientID
        '
        Me.Mul_ClientID.HeaderText = "ClientID"
        Me.Mul_ClientID.Name = "Mul_ClientID"
        Me.Mul_ClientID.ReadOnly = True
        '
        'MultiProduct_Button
        '
        Me.MultiProduct_Button.BackColor = System.Drawing.Color.Yellow
        Me.MultiProduct_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MultiProduct_Button.Location = New System.Drawing.Point(609, 64)
        Me.MultiProduct_Button.Name = "MultiProduct_Button"
        Me.MultiProduct_Button.Size = New System.Drawing.Size(63, 26)
        Me.MultiProduct_Button.TabIndex = 314
        Me.MultiProduct_Button.TabStop = False
        Me.MultiProduct_Button.Text = "Show " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Multi Name"
        Me.MultiProduct_Button.UseVisualStyleBackColor = False
        Me.MultiProduct_Button.Visible = False
        '
        'ProductMulti_CheckBox1
        '
        Me.ProductMulti_CheckBox1.AutoSize = True
        Me.ProductMulti_CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProductMulti_CheckBox1.Location = New System.Drawing.Point(397, 86)
        Me.ProductMulti_CheckBox1.Name = "ProductMulti_CheckBox1"
        Me.ProductMulti_CheckBox1.Size = New System.Drawing.Size(181, 19)
        Me.ProductMulti_CheckBox1.TabIndex = 312
        Me.ProductMulti_CheckBox1.TabStop = False
        Me.ProductMulti_CheckBox1.Text = "Product Name MultiLine"
        Me.ProductMulti_CheckBox1.UseVisualStyleBackColor = True
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
    End Sub

End Class
