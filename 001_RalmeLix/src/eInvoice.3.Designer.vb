Partial Class eInvoice
    Inherits System.Windows.Forms.Form


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle45 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle46 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle47 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle48 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PL_InDC_Cbx = New System.Windows.Forms.CheckBox()
        Me.PL_OutDC_Cbx = New System.Windows.Forms.CheckBox()
        Me.PL_POC_Cbx = New System.Windows.Forms.CheckBox()
        Me.Drill_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.MainReport_ContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Main_Reprt_ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ProductReportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GoTo_Button = New System.Windows.Forms.Button()
        Me.ProductVsCustomer_GB = New System.Windows.Forms.GroupBox()
        Me.Close_Pv_Btn = New System.Windows.Forms.Button()
        Me.PV_Panel = New System.Windows.Forms.Panel()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Set_Outward_CheckedListBox = New System.Windows.Forms.CheckedListBox()
        Me.PRSetting_Name_CB = New System.Windows.Forms.ComboBox()
        Me.Set_Inward_CheckedListBox = New System.Windows.Forms.CheckedListBox()
        Me.ListboxM = New System.Windows.Forms.ListBox()
        Me.Pvc_DG = New System.Windows.Forms.DataGridView()
        Me.pv_priority = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pv_product_code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pv_Description = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pv_description2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pv_mmyyyy = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pv_stockcontrol = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.pv_stockcontrolNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pv_opening = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pv_inward = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pv_outward = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pv_closing = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.pv_view = New System.Windows.Forms.DataGridViewButtonColumn()
        Me.Previous_Line_Data_DG = New System.Windows.Forms.DataGridView()
        Me.Previous_Line_Data_Group = New System.Windows.Forms.GroupBox()
        Me.Previous_Line_FieldData_List = New System.Windows.Forms.ListBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.irnEwcancel_Label = New System.Windows.Forms.Label()
        Me.Irn_EwayBill_Cancel = New System.Windows.Forms.TextBox()
        Me.AppLocation_Cbx = New System.Windows.Forms.CheckBox()
        Me.PPInvGroupBox.SuspendLayout()
        CType(Me.TrnPrefixPostDG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PTRT_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PrintText_GroupBox.SuspendLayout()
        CType(Me.PPSHOW_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.De_BackGroundColorChg.SuspendLayout()
        Me.Setting_Add01_TabPage.SuspendLayout()
        Me.CustomerSave_GroupBox.SuspendLayout()
        CType(Me.Cust_Value_DataGridView_Org, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Setting_GroupBox1.SuspendLayout()
        CType(Me.Setting_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cust_Value_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VCSettingDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HelpDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Setting_Add02_TabPage.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.CB_Show_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CB_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TaxTabPage.SuspendLayout()
        Me.OtherPrint_Group.SuspendLayout()
        CType(Me.Transaction_Item_Get_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Transaction_Main_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Transaction_Main_Get_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ConTotalGroupBox8.SuspendLayout()
        CType(Me.GST_Tax_Consol_DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OtherMainSetting_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.De_PrintDocumentGroupBox1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GrP_TCS_Setting.SuspendLayout()
        Me.Select_GroupBox1.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.Lan_MaGroupBox11.SuspendLayout()
        Me.Print_TabPage3.SuspendLayout()
        CType(Me.De_Pr_VC_DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Item_Details_ShowDG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.While_DataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.De_Stock_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Stock_ViewGroupBox1.SuspendLayout()
        CType(Me.PrintSetup_DataGridView_Show, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintSetupFormat_DataGridView_Show, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PrintSetup_GroupBox.SuspendLayout()
        Me.Print_TabControl.SuspendLayout()
        Me.Print_TabPage1.SuspendLayout()
        CType(Me.De_PrintSetup_Main_DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Print_TabPage2.SuspendLayout()
        CType(Me.De_Itm_Pr_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.De_Main_BEnd_SettingDG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DemmGroupBox2.SuspendLayout()
        CType(Me.De_Main_BEnd_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JOBMaster_Tab.SuspendLayout()
        Me.JobPrint_Tab.SuspendLayout()
        Me.TabPage17.SuspendLayout()
        Me.Ship_Panel1.SuspendLayout()
        Me.TabControl_Name.SuspendLayout()
        Me.TabControl_Customer.SuspendLayout()
        Me.DE_VC_TabControl2.SuspendLayout()
        Me.SODC_TabControl.SuspendLayout()
        CType(Me.GST_QrCode_Picture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.De_MainGroupBox2.SuspendLayout()
        CType(Me.De_Main_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tran_Ref_Help_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage18.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Export_Details_GroupBox.SuspendLayout()
        Me.DM_Panel1.SuspendLayout()
        Me.TabPage_CV_Add1.SuspendLayout()
        Me.Item_TabControl.SuspendLayout()
        Me.Item_Main_TabPage.SuspendLayout()
        Me.De_Item_Main_Generator_Panel.SuspendLayout()
        Me.Prev_Inv_List_GroupBox1.SuspendLayout()
        CType(Me.Previous_Inv_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CBListBox_Panel.SuspendLayout()
        CType(Me.De_Item_Main_Generator_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.HeadCenter_Panel.SuspendLayout()
        Me.Head_NO_Panel.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.MenuGroupBox.SuspendLayout()
        Me.PrintPage_OuterView.SuspendLayout()
        Me.MultiPrint_GroupBox11.SuspendLayout()
        Me.Total_TabControl.SuspendLayout()
        Me.Total_TabPage_Total.SuspendLayout()
        CType(Me.Total_Main_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Total_TabPage_Other.SuspendLayout()
        Me.De_SplitTax_GroupBox2.SuspendLayout()
        CType(Me.De_SplitTax__DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MFooter_Panel.SuspendLayout()
        CType(Me.De_Total_DataGridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LoginPanel1.SuspendLayout()
        Me.Total_Help_GroupBox.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.De_MasterItem_Setup_Saved_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OtherMainPage.SuspendLayout()
        Me.Setting_TabControl2.SuspendLayout()
        Me.Setting_Main_TabPage.SuspendLayout()
        CType(Me.All_Set_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Main_02_Tabpage.SuspendLayout()
        Me.Main_Inner_Tabpage.SuspendLayout()
        Me.MAIN_01_PANEL.SuspendLayout()
        Me.Other_GroupBox1.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.CurrencyAPI.SuspendLayout()
        Me.Setting_Tax_GroupBox.SuspendLayout()
        Me.AutosetPanel1.SuspendLayout()
        Me.Total_Help_TabPage.SuspendLayout()
        Me.TabPage16.SuspendLayout()
        Me.De_StockNoDisplay_GB.SuspendLayout()
        Me.TabPage19.SuspendLayout()
        Me.B2C_QR_Details.SuspendLayout()
        CType(Me.QrCode_B2cs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_GST_Inv.SuspendLayout()
        Me.Setting_Tax_TabPage.SuspendLayout()
        Me.TaxcSettingGroupBox2.SuspendLayout()
        CType(Me.TempDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DTU_ALL_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MasterTaxDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxSettingDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustListGroupBox2.SuspendLayout()
        CType(Me.HelpCVDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cust_DataGridView_Main, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cust_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ProductGroupBox2.SuspendLayout()
        CType(Me.De_ProductDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Setting_TabControl.SuspendLayout()
        Me.ProductPage.SuspendLayout()
        Me.DeItem_Set_Panel3.SuspendLayout()
        CType(Me.De_Item_Setting_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.De_Item_Setting_Show_BackDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.De_Item_Setting_BackDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MasterItemPage.SuspendLayout()
        Me.MasterProductPanel1.SuspendLayout()
        CType(Me.De_MasterItem_Setup_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Bottom_Total_TabPage_.SuspendLayout()
        Me.DeTotal_SetupPanel1.SuspendLayout()
        CType(Me.DeTotal_SetupDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DeTotal_SetupShowDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DSC_TabPage.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.TabPage21.SuspendLayout()
        Me.TabPage22.SuspendLayout()
        Me.SetPanel1.SuspendLayout()
        CType(Me.DSC_Setting_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.PrintView_Panel.SuspendLayout()
        Me.Other_Details_TabControl.SuspendLayout()
        Me.TabPage20.SuspendLayout()
        Me.EWayBILL_TabControl.SuspendLayout()
        Me.TabPage52.SuspendLayout()
        Me.Einv_Irn_Group.SuspendLayout()
        Me.EEEPanel3.SuspendLayout()
        Me.HHPanel.SuspendLayout()
        Me.Cancel_Panel.SuspendLayout()
        Me.TabPage53.SuspendLayout()
        Me.Ewb_Inv_Group.SuspendLayout()
        Me.TabPage54.SuspendLayout()
        Me.Transaction_TabPage.SuspendLayout()
        Me.Buyer_Details_GroupBox.SuspendLayout()
        Me.Seller_Details_GroupBox.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.TabPage43.SuspendLayout()
        Me.Despatch_GroupBox.SuspendLayout()
        Me.Ship_Details_GroupBox.SuspendLayout()
        Me.TabPage33.SuspendLayout()
        Me.Document_Period_Details_GroupBox.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.Payment_Details_GroupBox.SuspendLayout()
        Me.TabPage44.SuspendLayout()
        Me.Additional_Document_GroupBox.SuspendLayout()
        Me.Contract_Details_GroupBox.SuspendLayout()
        Me.Preceding_Document_GroupBox.SuspendLayout()
        Me.TabPage45.SuspendLayout()
        Me.RRRPanel.SuspendLayout()
        Me.TabPage46.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.TabPage51.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        Me.EwayInvoice_Panel.SuspendLayout()
        Me.DCEway_TabControl.SuspendLayout()
        Me.GenerteEway_Tabpage.SuspendLayout()
        Me.DC_Eway_01_Panel.SuspendLayout()
        Me.DC_EwayBill_Show_Panel.SuspendLayout()
        CType(Me.Eway_Traqnsporter_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EwayBill_Setup_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Eway_Consignee_Panel.SuspendLayout()
        Me.Eway_Consignor_Panel.SuspendLayout()
        CType(Me.EwayBill_Main_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Cancel_E_Way_TabPage.SuspendLayout()
        Me.Eway_Panel19.SuspendLayout()
        CType(Me.Eway_VehicleNo_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TM_GroupBox.SuspendLayout()
        CType(Me.TM_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TM_Saved_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Other_Reference_GBx.SuspendLayout()
        Me.SO_TabControl.SuspendLayout()
        Me.OR_01TabPage.SuspendLayout()
        CType(Me.PL_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PL_MainDG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OR_02TabPage.SuspendLayout()
        Me.PLS_Save_Setting_CB.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.PL_Panel1.SuspendLayout()
        Me.MainReport_ContextMenuStrip.SuspendLayout()
        Me.ProductVsCustomer_GB.SuspendLayout()
        Me.PV_Panel.SuspendLayout()
        CType(Me.Pvc_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Previous_Line_Data_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Previous_Line_Data_Group.SuspendLayout()
        Me.SuspendLayout()
        '
        'PPInvGroupBox
        '
        Me.PPInvGroupBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PPInvGroupBox.Controls.Add(Me.Label83)
        Me.PPInvGroupBox.Controls.Add(Me.HelpInvFormat_ComboBox)
        Me.PPInvGroupBox.Controls.Add(Me.HelpInvFormat_TextBox)
        Me.PPInvGroupBox.Controls.Add(Me.PPSave)
        Me.PPInvGroupBox.Controls.Add(Me.PPTrn_TextBox)
        Me.PPInvGroupBox.Controls.Add(Me.TrnPrefixPostDG)
        Me.PPInvGroupBox.Location = New System.Drawing.Point(8, 7)
        Me.PPInvGroupBox.Margin = New System.Windows.Forms.Padding(4)
        Me.PPInvGroupBox.Name = "PPInvGroupBox"
        Me.PPInvGroupBox.Padding = New System.Windows.Forms.Padding(4)
        Me.PPInvGroupBox.Size = New System.Drawing.Size(997, 209)
        Me.PPInvGroupBox.TabIndex = 490
        Me.PPInvGroupBox.TabStop = False
        Me.PPInvGroupBox.Text = "Prefix and PostFix"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(200, 20)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(74, 16)
        Me.Label83.TabIndex = 427
        Me.Label83.Text = "Max - 16 char"
        '
        'HelpInvFormat_ComboBox
        '
        Me.HelpInvFormat_ComboBox.FormattingEnabled = True
        Me.HelpInvFormat_ComboBox.Items.AddRange(New Object() {"/#STARTFY@yyyy#-#ENDFY@yy#", "#DIGIT@4#", "#DATE@M d HH:mm yy#", "#BOOK#"})
        Me.HelpInvFormat_ComboBox.Location = New System.Drawing.Point(500, 15)
        Me.HelpInvFormat_ComboBox.Margin = New System.Windows.Forms.Padding(4)
        Me.HelpInvFormat_ComboBox.Name = "HelpInvFormat_ComboBox"
        Me.HelpInvFormat_ComboBox.Size = New System.Drawing.Size(463, 24)
        Me.HelpInvFormat_ComboBox.TabIndex = 426
        '
        'HelpInvFormat_TextBox
        '
        Me.HelpInvFormat_TextBox.Location = New System.Drawing.Point(392, 16)
        Me.HelpInvFormat_TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.HelpInvFormat_TextBox.Multiline = True
        Me.HelpInvFormat_TextBox.Name = "HelpInvFormat_TextBox"
        Me.HelpInvFormat_TextBox.Size = New System.Drawing.Size(95, 24)
        Me.HelpInvFormat_TextBox.TabIndex = 425
        Me.HelpInvFormat_TextBox.Text = "Format" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/#STARTFY@yyyy#-#ENDFY@yy#" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "#DIGIT@4#" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "#DATE@M " &
    "d HH:mm yy#"
        '
        'PPSave
        '
        Me.PPSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PPSave.Location = New System.Drawing.Point(291, 15)
        Me.PPSave.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PPSave.Name = "PPSave"
        Me.PPSave.Size = New System.Drawing.Size(95, 28)
        Me.PPSave.TabIndex = 423
        Me.PPSave.Tag = "New"
        Me.PPSave.Text = "Save"
        Me.PPSave.UseVisualStyleBackColor = True
        '
        'PPTrn_TextBox
        '
        Me.PPTrn_TextBox.Location = New System.Drawing.Point(5, 17)
        Me.PPTrn_TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.PPTrn_TextBox.MaxLength = 16
        Me.PPTrn_TextBox.Name = "PPTrn_TextBox"
        Me.PPTrn_TextBox.ReadOnly = True
        Me.PPTrn_TextBox.Size = New System.Drawing.Size(188, 22)
        Me.PPTrn_TextBox.TabIndex = 422
        '
        'TrnPrefixPostDG
        '
        Me.TrnPrefixPostDG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TrnPrefixPostDG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PP_StartDate, Me.PP_PTxt, Me.PP_Formula, Me.PP_PostTxt, Me.PP_PostFormula})
        Me.TrnPrefixPostDG.Location = New System.Drawing.Point(4, 44)
        Me.TrnPrefixPostDG.Margin = New System.Windows.Forms.Padding(4)
        Me.TrnPrefixPostDG.Name = "TrnPrefixPostDG"
        Me.TrnPrefixPostDG.RowHeadersWidth = 20
        Me.TrnPrefixPostDG.RowTemplate.Height = 24
        Me.TrnPrefixPostDG.Size = New System.Drawing.Size(985, 159)
        Me.TrnPrefixPostDG.TabIndex = 0
        '
        'PP_StartDate
        '
        Me.PP_StartDate.HeaderText = "StartDate"
        Me.PP_StartDate.Name = "PP_StartDate"
        Me.PP_StartDate.Width = 80
        '
        'PP_PTxt
        '
        Me.PP_PTxt.HeaderText = "Pre_Text"
        Me.PP_PTxt.Name = "PP_PTxt"
        Me.PP_PTxt.Width = 250
        '
        'PP_Formula
        '
        Me.PP_Formula.HeaderText = "Pre_Formula"
        Me.PP_Formula.Name = "PP_Formula"
        Me.PP_Formula.Width = 10
        '
        'PP_PostTxt
        '
        Me.PP_PostTxt.HeaderText = "PostText"
        Me.PP_PostTxt.Name = "PP_PostTxt"
        Me.PP_PostTxt.Width = 300
        '
        'PP_PostFormula
        '
        Me.PP_PostFormula.HeaderText = "PostFormula"
        Me.PP_PostFormula.Name = "PP_PostFormula"
        Me.PP_PostFormula.Width = 10
        '
        'PTRT_TextBox
        '
        Me.PTRT_TextBox.Location = New System.Drawing.Point(12, 159)
        Me.PTRT_TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.PTRT_TextBox.Multiline = True
        Me.PTRT_TextBox.Name = "PTRT_TextBox"
        Me.PTRT_TextBox.Size = New System.Drawing.Size(544, 62)
        Me.PTRT_TextBox.TabIndex = 488
        '
        'PTRT_Details
        '
        DataGridViewCellStyle45.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PTRT_Details.DefaultCellStyle = DataGridViewCellStyle45
        Me.PTRT_Details.HeaderText = "Details to Print"
        Me.PTRT_Details.Name = "PTRT_Details"
        Me.PTRT_Details.Width = 550
        '
        'PTRT_Name
        '
        Me.PTRT_Name.HeaderText = "NametoPrint"
        Me.PTRT_Name.Name = "PTRT_Name"
        '
        'PTRT_Enable_CB
        '
        Me.PTRT_Enable_CB.AutoSize = True
        Me.PTRT_Enable_CB.Location = New System.Drawing.Point(417, 21)
        Me.PTRT_Enable_CB.Margin = New System.Windows.Forms.Padding(4)
        Me.PTRT_Enable_CB.Name = "PTRT_Enable_CB"
        Me.PTRT_Enable_CB.Size = New System.Drawing.Size(91, 20)
        Me.PTRT_Enable_CB.TabIndex = 487
        Me.PTRT_Enable_CB.Text = "Enable PTRT"
        Me.PTRT_Enable_CB.UseVisualStyleBackColor = True
        '
        'PTRT_Help_TextBox
        '
        Me.PTRT_Help_TextBox.BackColor = System.Drawing.Color.OrangeRed
        Me.PTRT_Help_TextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PTRT_Help_TextBox.Cursor = System.Windows.Forms.Cursors.Help
        Me.PTRT_Help_TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PTRT_Help_TextBox.Location = New System.Drawing.Point(872, 14)
        Me.PTRT_Help_TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.PTRT_Help_TextBox.Name = "PTRT_Help_TextBox"
        Me.PTRT_Help_TextBox.ReadOnly = True
        Me.PTRT_Help_TextBox.Size = New System.Drawing.Size(18, 22)
        Me.PTRT_Help_TextBox.TabIndex = 477
        Me.PTRT_Help_TextBox.Text = "?"
        '
        'PTRT_Save
        '
        Me.PTRT_Save.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PTRT_Save.Location = New System.Drawing.Point(5, 14)
        Me.PTRT_Save.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PTRT_Save.Name = "PTRT_Save"
        Me.PTRT_Save.Size = New System.Drawing.Size(95, 28)
        Me.PTRT_Save.TabIndex = 476
        Me.PTRT_Save.Tag = "New"
        Me.PTRT_Save.Text = "Save"
        Me.PTRT_Save.UseVisualStyleBackColor = True
        '
        'PTRT_DG
        '
        DataGridViewCellStyle46.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle46.BackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle46.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle46.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle46.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle46.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle46.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PTRT_DG.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle46
        Me.PTRT_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PTRT_DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PTRT_Name, Me.PTRT_Details})
        DataGridViewCellStyle47.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle47.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle47.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle47.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle47.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle47.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle47.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PTRT_DG.DefaultCellStyle = DataGridViewCellStyle47
        Me.PTRT_DG.EnableHeadersVisualStyles = False
        Me.PTRT_DG.Location = New System.Drawing.Point(8, 42)
        Me.PTRT_DG.Margin = New System.Windows.Forms.Padding(4)
        Me.PTRT_DG.Name = "PTRT_DG"
        DataGridViewCellStyle48.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle48.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle48.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle48.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle48.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle48.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle48.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PTRT_DG.RowHeadersDefaultCellStyle = DataGridViewCellStyle48
        Me.PTRT_DG.RowHeadersVisible = False
        Me.PTRT_DG.RowTemplate.Height = 24
        Me.PTRT_DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PTRT_DG.Size = New System.Drawing.Size(899, 180)
        Me.PTRT_DG.TabIndex = 475
        Me.PTRT_DG.TabStop = False
        '
        'PrintText_GroupBox
        '
        Me.PrintText_GroupBox.BackColor = System.Drawing.Color.DodgerBlue
        Me.PrintText_GroupBox.Controls.Add(Me.PTRT_Enable_CB)
        Me.PrintText_GroupBox.Controls.Add(Me.PTRT_Help_TextBox)
        Me.PrintText_GroupBox.Controls.Add(Me.PTRT_Save)
        Me.PrintText_GroupBox.Controls.Add(Me.PTRT_DG)
        Me.PrintText_GroupBox.Controls.Add(Me.PTRT_TextBox)
        Me.PrintText_GroupBox.Location = New System.Drawing.Point(13, 221)
        Me.PrintText_GroupBox.Margin = New System.Windows.Forms.Padding(4)
        Me.PrintText_GroupBox.Name = "PrintText_GroupBox"
        Me.PrintText_GroupBox.Padding = New System.Windows.Forms.Padding(4)
        Me.PrintText_GroupBox.Size = New System.Drawing.Size(924, 233)
        Me.PrintText_GroupBox.TabIndex = 489
        Me.PrintText_GroupBox.TabStop = False
        Me.PrintText_GroupBox.Text = "Print Text at Run Time"
        '
        'De_SaveBG_Button
        '
        Me.De_SaveBG_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_SaveBG_Button.Location = New System.Drawing.Point(18, 224)
        Me.De_SaveBG_Button.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.De_SaveBG_Button.Name = "De_SaveBG_Button"
        Me.De_SaveBG_Button.Size = New System.Drawing.Size(66, 28)
        Me.De_SaveBG_Button.TabIndex = 421
        Me.De_SaveBG_Button.Tag = "New"
        Me.De_SaveBG_Button.Text = "Save"
        Me.De_SaveBG_Button.UseVisualStyleBackColor = True
        '
        'De_User_WaitPrintSelect_CheckBox1
        '
        Me.De_User_WaitPrintSelect_CheckBox1.AutoSize = True
        Me.De_User_WaitPrintSelect_CheckBox1.Checked = True
        Me.De_User_WaitPrintSelect_CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.De_User_WaitPrintSelect_CheckBox1.Location = New System.Drawing.Point(16, 141)
        Me.De_User_WaitPrintSelect_CheckBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.De_User_WaitPrintSelect_CheckBox1.Name = "De_User_WaitPrintSelect_CheckBox1"
        Me.De_User_WaitPrintSelect_CheckBox1.Size = New System.Drawing.Size(161, 20)
        Me.De_User_WaitPrintSelect_CheckBox1.TabIndex = 447
        Me.De_User_WaitPrintSelect_CheckBox1.Text = "Wait and Show Printer Select"
        Me.De_User_WaitPrintSelect_CheckBox1.UseVisualStyleBackColor = True
        '
        'PPSHOW_DataGridView
        '
        Me.PPSHOW_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PPSHOW_DataGridView.Location = New System.Drawing.Point(1043, 7)
        Me.PPSHOW_DataGridView.Margin = New System.Windows.Forms.Padding(4)
        Me.PPSHOW_DataGridView.Name = "PPSHOW_DataGridView"
        Me.PPSHOW_DataGridView.Size = New System.Drawing.Size(88, 84)
        Me.PPSHOW_DataGridView.TabIndex = 492
        Me.PPSHOW_DataGridView.Visible = False
        '
        'De_BackGroundColorChg
        '
        Me.De_BackGroundColorChg.BackColor = System.Drawing.Color.Violet
        Me.De_BackGroundColorChg.Controls.Add(Me.FontBGColorComboBox)
        Me.De_BackGroundColorChg.Controls.Add(Me.De_SaveBG_Button)
        Me.De_BackGroundColorChg.Controls.Add(Me.De_User_WaitPrintSelect_CheckBox1)
        Me.De_BackGroundColorChg.Controls.Add(Me.De_User_Printer_CheckBox)
        Me.De_BackGroundColorChg.Controls.Add(Me.De_Orientation_CB_User)
        Me.De_BackGroundColorChg.Controls.Add(Me.Label77)
        Me.De_BackGroundColorChg.Controls.Add(Me.Label69)
        Me.De_BackGroundColorChg.Controls.Add(Me.Label78)
        Me.De_BackGroundColorChg.Controls.Add(Me.cboPrinter_User)
        Me.De_BackGroundColorChg.Controls.Add(Me.De_ItemGrid_ComboBox)
        Me.De_BackGroundColorChg.Controls.Add(Me.Label68)
        Me.De_BackGroundColorChg.Controls.Add(Me.De_TranMain_BG_ComboBox)
        Me.De_BackGroundColorChg.Controls.Add(Me.Sep_Save_Setting_CheckBox)
        Me.De_BackGroundColorChg.Location = New System.Drawing.Point(1, 382)
        Me.De_BackGroundColorChg.Margin = New System.Windows.Forms.Padding(4)
        Me.De_BackGroundColorChg.Name = "De_BackGroundColorChg"
        Me.De_BackGroundColorChg.Padding = New System.Windows.Forms.Padding(4)
        Me.De_BackGroundColorChg.Size = New System.Drawing.Size(199, 86)
        Me.De_BackGroundColorChg.TabIndex = 488
        Me.De_BackGroundColorChg.TabStop = False
        Me.De_BackGroundColorChg.Text = "BackGround Color Change -"
        '
        'FontBGColorComboBox
        '
        Me.FontBGColorComboBox.BackColor = System.Drawing.Color.LightCyan
        Me.FontBGColorComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.FontBGColorComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FontBGColorComboBox.FormattingEnabled = True
        Me.FontBGColorComboBox.Items.AddRange(New Object() {"#000000", "#000080", "#00008B", "#0000CD", "#0000EE", "#0000FF", "#006400", "#00688B", "#008000", "#008080", "#00868B", "#008B00", "#008B45", "#008B8B", "#009ACD", "#00B2EE", "#00BFFF", "#00C5CD", "#00C78C", "#00C957", "#00CD00", "#00CD66", "#00CDCD", "#00CED1", "#00E5EE", "#00EE00", "#00EE76", "#00EEEE", "#00F5FF", "#00FA9A", "#00FF00", "#00FF7F", "#00FFFF", "#030303", "#03A89E", "#050505", "#080808", "#0A0A0A", "#0D0D0D", "#0F0F0F", "#104E8B", "#" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "2", "#141414", "#171717", "#1874CD", "#191970", "#1A1A1A", "#1C1C1C", "#1C86EE", "#1E1E1E", "#1E90FF", "#1F1F1F", "#20B2AA", "#212121", "#228B22", "#242424", "#262626", "#27408B", "#282828", "#292421", "#292929", "#2B2B2B", "#2E2E2E", "#2E8B57", "#2F4F4F", "#303030", "#308014", "#32CD32", "#333333", "#33A1C9", "#363636", "#36648B", "#383838", "#388E8E", "#3A5FCD", "#3B3B3B", "#3CB371", "#3D3D3D", "#3D59AB", "#3D9140", "#404040", "#40E0D0", "#4169E1", "#424242", "#436EEE", "#43CD80", "#454545", "#458B00", "#458B74", "#4682B4", "#473C8B", "#474747", "#483D8B", "#4876FF", "#48D1CC", "#4A4A4A", "#4A708B", "#4B0082", "#4D4D4D", "#4EEE94", "#4F4F4F", "#4F94CD", "#515151", "#525252", "#528B8B", "#53868B", "#545454", "#548B54", "#54FF9F", "#551A8B", "#555555", "#556B2F", "#575757", "#595959", "#5B5B5B", "#5C5C5C", "#5CACEE", "#5D478B", "#5E2612", "#5E5E5E", "#5F9EA0", "#607B8B", "#616161", "#636363", "#63B8FF", "#6495ED", "#666666", "#668B8B", "#66CD00", "#66CDAA", "#68228B", "#68838B", "#6959CD", "#696969", "#696969", "#698B22", "#698B69", "#6A5ACD", "#6B6B6B", "#6B8E23", "#6C7B8B", "#6CA6CD", "#6E6E6E", "#6E7B8B", "#6E8B3D", "#707070", "#708090", "#7171C6", "#71C671", "#737373", "#757575", "#76EE00", "#76EEC6", "#778899", "#787878", "#79CDCD", "#7A378B", "#7A67EE", "#7A7A7A", "#7A8B8B", "#7AC5CD", "#7B68EE", "#7CCD7C", "#7CFC00", "#7D26CD", "#7D7D7D", "#7D9EC0", "#7EC0EE", "#7F7F7F", "#7FFF00", "#7FFFD4", "#800000", "#800080", "#808000", "#808069", "#808080", "#808A87", "#828282", "#836FFF", "#838B83", "#838B8B", "#8470FF", "#848484", "#858585", "#872657", "#878787", "#87CEEB", "#87CEFA", "#87CEFF", "#8968CD", "#8A2BE2", "#8A3324", "#8A360F", "#8A8A8A", "#8B0000", "#8B008B", "#8B0A50", "#8B1A1A", "#8B1C62", "#8B2252", "#8B2323", "#8B2500", "#8B3626", "#8B3A3A", "#8B3A62", "#8B3E2F", "#8B4500", "#8B4513", "#8B4726", "#8B475D", "#8B4789", "#8B4C39", "#8B5742", "#8B5A00", "#8B5A2B", "#8B5F65", "#8B636C", "#8B6508", "#8B668B", "#8B6914", "#8B6969", "#8B7355", "#8B7500", "#8B7765", "#8B795E", "#8B7B8B", "#8B7D6B", "#8B7D7B", "#8B7E66", "#8B814C", "#8B8378", "#8B8386", "#8B864E", "#8B8682", "#8B8878", "#8B8970", "#8B8989", "#8B8B00", "#8B8B7A", "#8B8B83", "#8C8C8C", "#8DB6CD", "#8DEEEE", "#8E388E", "#8E8E38", "#8E8E8E", "#8EE5EE", "#8F8F8F", "#8FBC8F", "#90EE90", "#912CEE", "#919191", "#9370DB", "#9400D3", "#949494", "#969696", "#96CDCD", "#97FFFF", "#98F5FF", "#98FB98", "#9932CC", "#999999", "#9A32CD", "#9AC0CD", "#9ACD32", "#9AFF9A", "#9B30FF", "#9BCD9B", "#9C661F", "#9C9C9C", "#9E9E9E", "#9F79EE", "#9FB6CD", "#A0522D", "#A1A1A1", "#A2B5CD", "#A2CD5A", "#A3A3A3", "#A4D3EE", "#A52A2A", "#A6A6A6", "#A8A8A8", "#A9A9A9", "#AAAAAA", "#AB82FF", "#ABABAB", "#ADADAD", "#ADD8E6", "#ADFF2F", "#AEEEEE", "#B0171F", "#B0B0B0", "#B0C4DE", "#B0E0E6", "#B0E2FF", "#B22222", "#B23AEE", "#B2DFEE", "#B3B3B3", "#B3EE3A", "#B452CD", "#B4CDCD", "#B4EEB4", "#B5B5B5", "#B7B7B7", "#B8860B", "#B8B8B8", "#B9D3EE", "#BA55D3", "#BABABA", "#BBFFFF", "#BC8F8F", "#BCD2EE", "#BCEE68", "#BDB76B", "#BDBDBD", "#BDFCC9", "#BF3EFF", "#BFBFBF", "#BFEFFF", "#C0C0C0", "#C0FF3E", "#C1C1C1", "#C1CDC1", "#C1CDCD", "#C1FFC1", "#C2C2C2", "#C4C4C4", "#C5C1AA", "#C67171", "#C6E2FF", "#C71585", "#C76114", "#C7C7C7", "#C9C9C9", "#CAE1FF", "#CAFF70", "#CCCCCC", "#CD0000", "#CD00CD", "#CD1076", "#CD2626", "#CD2990", "#CD3278", "#CD3333", "#CD3700", "#CD4F39", "#CD5555", "#CD5B45", "#CD5C5C", "#CD6090", "#CD6600", "#CD661D", "#CD6839", "#CD6889", "#CD69C9", "#CD7054", "#CD8162", "#CD8500", "#CD853F", "#CD8C95", "#CD919E", "#CD950C", "#CD96CD", "#CD9B1D", "#CD9B9B", "#CDAA7D", "#CDAD00", "#CDAF95", "#CDB38B", "#CDB5CD", "#CDB79E", "#CDB7B5", "#CDBA96", "#CDBE70", "#CDC0B0", "#CDC1C5", "#CDC5BF", "#CDC673", "#CDC8B1", "#CDC9A5", "#CDC9C9", "#CDCD00", "#CDCDB4", "#CDCDC1", "#CFCFCF", "#D02090", "#D15FEE", "#D1D1D1", "#D1EEEE", "#D2691E", "#D2B48C", "#D3D3D3", "#D4D4D4", "#D6D6D6", "#D8BFD8", "#D9D9D9", "#DA70D6", "#DAA520", "#DB7093", "#DBDBDB", "#DC143C", "#DCDCDC", "#DDA0DD", "#DEB887", "#DEDEDE", "#E066FF", "#E0E0E0", "#E0EEE0", "#E0EEEE", "#E0FFFF", "#E3A869", "#E3CF57", "#E3E3E3", "#E5E5E5", "#E6E6FA", "#E8E8E8", "#E9967A", "#EAEAEA", "#EBEBEB", "#ED9121", "#EDEDED", "#EE0000", "#EE00EE", "#EE1289", "#EE2C2C", "#EE30A7", "#EE3A8C", "#EE3B3B", "#EE4000", "#EE5C42", "#EE6363", "#EE6A50", "#EE6AA7", "#EE7600", "#EE7621", "#EE7942", "#EE799F", "#EE7AE9", "#EE8262", "#EE82EE", "#EE9572", "#EE9A00", "#EE9A49", "#EEA2AD", "#EEA9B8", "#EEAD0E", "#EEAEEE", "#EEB422", "#EEB4B4", "#EEC591", "#EEC900", "#EECBAD", "#EECFA1", "#EED2EE", "#EED5B7", "#EED5D2", "#EED8AE", "#EEDC82", "#EEDFCC", "#EEE0E5", "#EEE5DE", "#EEE685", "#EEE8AA", "#EEE8CD", "#EEE9BF", "#EEE9E9", "#EEEE00", "#EEEED1", "#EEEEE0", "#F08080", "#F0E68C", "#F0F0F0", "#F0F8FF", "#F0FFF0", "#F0FFFF", "#F2F2F2", "#F4A460", "#F4F4F4", "#F5DEB3", "#F5F5DC", "#F5F5F5", "#F5F5F5", "#F5FFFA", "#F7F7F7", "#F8F8FF", "#FA8072", "#FAEBD7", "#FAF0E6", "#FAFAD2", "#FAFAFA", "#FCE6C9", "#FCFCFC", "#FDF5E6", "#FF0000", "#FF00FF", "#FF1493", "#FF3030", "#FF34B3", "#FF3E96", "#FF4040", "#FF4500", "#FF6103", "#FF6347", "#FF69B4", "#FF6A6A", "#FF6EB4", "#FF7256", "#FF7D40", "#FF7F00", "#FF7F24", "#FF7F50", "#FF8000", "#FF8247", "#FF82AB", "#FF83FA", "#FF8C00", "#FF8C69", "#FF9912", "#FFA07A", "#FFA500", "#FFA54F", "#FFAEB9", "#FFB5C5", "#FFB6C1", "#FFB90F", "#FFBBFF", "#FFC0CB", "#FFC125", "#FFC1C1", "#FFD39B", "#FFD700", "#FFDAB9", "#FFDEAD", "#FFE1FF", "#FFE4B5", "#FFE4C4", "#FFE4E1", "#FFE7BA", "#FFEBCD", "#FFEC8B", "#FFEFD5", "#FFEFDB", "#FFF0F5", "#FFF5EE", "#FFF68F", "#FFF8DC", "#FFFACD", "#FFFAF0", "#FFFAFA", "#FFFF00", "#FFFFE0", "#FFFFF0", "#FFFFFF"})
        Me.FontBGColorComboBox.Location = New System.Drawing.Point(103, 225)
        Me.FontBGColorComboBox.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.FontBGColorComboBox.Name = "FontBGColorComboBox"
        Me.FontBGColorComboBox.Size = New System.Drawing.Size(118, 21)
        Me.FontBGColorComboBox.TabIndex = 449
        Me.FontBGColorComboBox.Text = "BackColor"
        '
        'De_User_Printer_CheckBox
        '
        Me.De_User_Printer_CheckBox.AutoSize = True
        Me.De_User_Printer_CheckBox.Location = New System.Drawing.Point(16, 119)
        Me.De_User_Printer_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.De_User_Printer_CheckBox.Name = "De_User_Printer_CheckBox"
        Me.De_User_Printer_CheckBox.Size = New System.Drawing.Size(114, 20)
        Me.De_User_Printer_CheckBox.TabIndex = 445
        Me.De_User_Printer_CheckBox.Text = "Printer User Select"
        Me.De_User_Printer_CheckBox.UseVisualStyleBackColor = True
        '
        'De_Orientation_CB_User
        '
        Me.De_Orientation_CB_User.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.De_Orientation_CB_User.FormattingEnabled = True
        Me.De_Orientation_CB_User.Items.AddRange(New Object() {"Portrait", "Landscape"})
        Me.De_Orientation_CB_User.Location = New System.Drawing.Point(127, 195)
        Me.De_Orientation_CB_User.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Orientation_CB_User.Name = "De_Orientation_CB_User"
        Me.De_Orientation_CB_User.Size = New System.Drawing.Size(164, 24)
        Me.De_Orientation_CB_User.TabIndex = 443
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.Black
        Me.Label77.Location = New System.Drawing.Point(15, 199)
        Me.Label77.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(67, 15)
        Me.Label77.TabIndex = 444
        Me.Label77.Text = "Orientation"
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(7, 27)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(73, 13)
        Me.Label69.TabIndex = 419
        Me.Label69.Text = "TranMain_BG"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.Color.Black
        Me.Label78.Location = New System.Drawing.Point(12, 168)
        Me.Label78.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(80, 15)
        Me.Label78.TabIndex = 442
        Me.Label78.Text = "Select Printer"
        '
        'cboPrinter_User
        '
        Me.cboPrinter_User.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPrinter_User.FormattingEnabled = True
        Me.cboPrinter_User.Location = New System.Drawing.Point(128, 168)
        Me.cboPrinter_User.Margin = New System.Windows.Forms.Padding(4)
        Me.cboPrinter_User.Name = "cboPrinter_User"
        Me.cboPrinter_User.Size = New System.Drawing.Size(401, 24)
        Me.cboPrinter_User.TabIndex = 441
        '
        'De_ItemGrid_ComboBox
        '
        Me.De_ItemGrid_ComboBox.BackColor = System.Drawing.Color.LightCyan
        Me.De_ItemGrid_ComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.De_ItemGrid_ComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_ItemGrid_ComboBox.FormattingEnabled = True
        Me.De_ItemGrid_ComboBox.Items.AddRange(New Object() {"#000000", "#000080", "#00008B", "#0000CD", "#0000EE", "#0000FF", "#006400", "#00688B", "#008000", "#008080", "#00868B", "#008B00", "#008B45", "#008B8B", "#009ACD", "#00B2EE", "#00BFFF", "#00C5CD", "#00C78C", "#00C957", "#00CD00", "#00CD66", "#00CDCD", "#00CED1", "#00E5EE", "#00EE00", "#00EE76", "#00EEEE", "#00F5FF", "#00FA9A", "#00FF00", "#00FF7F", "#00FFFF", "#030303", "#03A89E", "#050505", "#080808", "#0A0A0A", "#0D0D0D", "#0F0F0F", "#104E8B", "#121212", "#141414", "#171717", "#1874CD", "#191970", "#1A1A1A", "#1C1C1C", "#1C86EE", "#1E1E1E", "#1E90FF", "#1F1F1F", "#20B2AA", "#212121", "#228B22", "#242424", "#262626", "#27408B", "#282828", "#292421", "#292929", "#2B2B2B", "#2E2E2E", "#2E8B57", "#2F4F4F", "#303030", "#308014", "#32CD32", "#333333", "#33A1C9", "#363636", "#36648B", "#383838", "#388E8E", "#3A5FCD", "#3B3B3B", "#3CB371", "#3D3D3D", "#3D59AB", "#3D9140", "#404040", "#40E0D0", "#4169E1", "#424242", "#436EEE", "#43CD80", "#454545", "#458B00", "#458B74", "#4682B4", "#473C8B", "#474747", "#483D8B", "#4876FF", "#48D1CC", "#4A4A4A", "#4A708B", "#4B0082", "#4D4D4D", "#4EEE94", "#4F4F4F", "#4F94CD", "#515151", "#525252", "#528B8B", "#53868B", "#545454", "#548B54", "#54FF9F", "#551A8B", "#555555", "#556B2F", "#575757", "#595959", "#5B5B5B", "#5C5C5C", "#5CACEE", "#5D478B", "#5E2612", "#5E5E5E", "#5F9EA0", "#607B8B", "#616161", "#636363", "#63B8FF", "#6495ED", "#666666", "#668B8B", "#66CD00", "#66CDAA", "#68228B", "#68838B", "#6959CD", "#696969", "#696969", "#698B22", "#698B69", "#6A5ACD", "#6B6B6B", "#6B8E23", "#6C7B8B", "#6CA6CD", "#6E6E6E", "#6E7B8B", "#6E8B3D", "#707070", "#708090", "#7171C6", "#71C671", "#737373", "#757575", "#76EE00", "#76EEC6", "#778899", "#787878", "#79CDCD", "#7A378B", "#7A67EE", "#7A7A7A", "#7A8B8B", "#7AC5CD", "#7B68EE", "#7CCD7C", "#7CFC00", "#7D26CD", "#7D7D7D", "#7D9EC0", "#7EC0EE", "#7F7F7F", "#7FFF00", "#7FFFD4", "#800000", "#800080", "#808000", "#808069", "#808080", "#808A87", "#828282", "#836FFF", "#838B83", "#838B8B", "#8470FF", "#848484", "#858585", "#872657", "#878787", "#87CEEB", "#87CEFA", "#87CEFF", "#8968CD", "#8A2BE2", "#8A3324", "#8A360F", "#8A8A8A", "#8B0000", "#8B008B", "#8B0A50", "#8B1A1A", "#8B1C62", "#8B2252", "#8B2323", "#8B2500", "#8B3626", "#8B3A3A", "#8B3A62", "#8B3E2F", "#8B4500", "#8B4513", "#8B4726", "#8B475D", "#8B4789", "#8B4C39", "#8B5742", "#8B5A00", "#8B5A2B", "#8B5F65", "#8B636C", "#8B6508", "#8B668B", "#8B6914", "#8B6969", "#8B7355", "#8B7500", "#8B7765", "#8B795E", "#8B7B8B", "#8B7D6B", "#8B7D7B", "#8B7E66", "#8B814C", "#8B8378", "#8B8386", "#8B864E", "#8B8682", "#8B8878", "#8B8970", "#8B8989", "#8B8B00", "#8B8B7A", "#8B8B83", "#8C8C8C", "#8DB6CD", "#8DEEEE", "#8E388E", "#8E8E38", "#8E8E8E", "#8EE5EE", "#8F8F8F", "#8FBC8F", "#90EE90", "#912CEE", "#919191", "#9370DB", "#9400D3", "#949494", "#969696", "#96CDCD", "#97FFFF", "#98F5FF", "#98FB98", "#9932CC", "#999999", "#9A32CD", "#9AC0CD", "#9ACD32", "#9AFF9A", "#9B30FF", "#9BCD9B", "#9C661F", "#9C9C9C", "#9E9E9E", "#9F79EE", "#9FB6CD", "#A0522D", "#A1A1A1", "#A2B5CD", "#A2CD5A", "#A3A3A3", "#A4D3EE", "#A52A2A", "#A6A6A6", "#A8A8A8", "#A9A9A9", "#AAAAAA", "#AB82FF", "#ABABAB", "#ADADAD", "#ADD8E6", "#ADFF2F", "#AEEEEE", "#B0171F", "#B0B0B0", "#B0C4DE", "#B0E0E6", "#B0E2FF", "#B22222", "#B23AEE", "#B2DFEE", "#B3B3B3", "#B3EE3A", "#B452CD", "#B4CDCD", "#B4EEB4", "#B5B5B5", "#B7B7B7", "#B8860B", "#B8B8B8", "#B9D3EE", "#BA55D3", "#BABABA", "#BBFFFF", "#BC8F8F", "#BCD2EE", "#BCEE68", "#BDB76B", "#BDBDBD", "#BDFCC9", "#BF3EFF", "#BFBFBF", "#BFEFFF", "#C0C0C0", "#C0FF3E", "#C1C1C1", "#C1CDC1", "#C1CDCD", "#C1FFC1", "#C2C2C2", "#C4C4C4", "#C5C1AA", "#C67171", "#C6E2FF", "#C71585", "#C76114", "#C7C7C7", "#C9C9C9", "#CAE1FF", "#CAFF70", "#CCCCCC", "#CD0000", "#CD00CD", "#CD1076", "#CD2626", "#CD2990", "#CD3278", "#CD3333", "#CD3700", "#CD4F39", "#CD5555", "#CD5B45", "#CD5C5C", "#CD6090", "#CD6600", "#CD661D", "#CD6839", "#CD6889", "#CD69C9", "#CD7054", "#CD8162", "#CD8500", "#CD853F", "#CD8C95", "#CD919E", "#CD950C", "#CD96CD", "#CD9B1D", "#CD9B9B", "#CDAA7D", "#CDAD00", "#CDAF95", "#CDB38B", "#CDB5CD", "#CDB79E", "#CDB7B5", "#CDBA96", "#CDBE70", "#CDC0B0", "#CDC1C5", "#CDC5BF", "#CDC673", "#CDC8B1", "#CDC9A5", "#CDC9C9", "#CDCD00", "#CDCDB4", "#CDCDC1", "#CFCFCF", "#D02090", "#D15FEE", "#D1D1D1", "#D1EEEE", "#D2691E", "#D2B48C", "#D3D3D3", "#D4D4D4", "#D6D6D6", "#D8BFD8", "#D9D9D9", "#DA70D6", "#DAA520", "#DB7093", "#DBDBDB", "#DC143C", "#DCDCDC", "#DDA0DD", "#DEB887", "#DEDEDE", "#E066FF", "#E0E0E0", "#E0EEE0", "#E0EEEE", "#E0FFFF", "#E3A869", "#E3CF57", "#E3E3E3", "#E5E5E5", "#E6E6FA", "#E8E8E8", "#E9967A", "#EAEAEA", "#EBEBEB", "#ED9121", "#EDEDED", "#EE0000", "#EE00EE", "#EE1289", "#EE2C2C", "#EE30A7", "#EE3A8C", "#EE3B3B", "#EE4000", "#EE5C42", "#EE6363", "#EE6A50", "#EE6AA7", "#EE7600", "#EE7621", "#EE7942", "#EE799F", "#EE7AE9", "#EE8262", "#EE82EE", "#EE9572", "#EE9A00", "#EE9A49", "#EEA2AD", "#EEA9B8", "#EEAD0E", "#EEAEEE", "#EEB422", "#EEB4B4", "#EEC591", "#EEC900", "#EECBAD", "#EECFA1", "#EED2EE", "#EED5B7", "#EED5D2", "#EED8AE", "#EEDC82", "#EEDFCC", "#EEE0E5", "#EEE5DE", "#EEE685", "#EEE8AA", "#EEE8CD", "#EEE9BF", "#EEE9E9", "#EEEE00", "#EEEED1", "#EEEEE0", "#F08080", "#F0E68C", "#F0F0F0", "#F0F8FF", "#F0FFF0", "#F0FFFF", "#F2F2F2", "#F4A460", "#F4F4F4", "#F5DEB3", "#F5F5DC", "#F5F5F5", "#F5F5F5", "#F5FFFA", "#F7F7F7", "#F8F8FF", "#FA8072", "#FAEBD7", "#FAF0E6", "#FAFAD2", "#FAFAFA", "#FCE6C9", "#FCFCFC", "#FDF5E6", "#FF0000", "#FF00FF", "#FF1493", "#FF3030", "#FF34B3", "#FF3E96", "#FF4040", "#FF4500", "#FF6103", "#FF6347", "#FF69B4", "#FF6A6A", "#FF6EB4", "#FF7256", "#FF7D40", "#FF7F00", "#FF7F24", "#FF7F50", "#FF8000", "#FF8247", "#FF82AB", "#FF83FA", "#FF8C00", "#FF8C69", "#FF9912", "#FFA07A", "#FFA500", "#FFA54F", "#FFAEB9", "#FFB5C5", "#FFB6C1", "#FFB90F", "#FFBBFF", "#FFC0CB", "#FFC125", "#FFC1C1", "#FFD39B", "#FFD700", "#FFDAB9", "#FFDEAD", "#FFE1FF", "#FFE4B5", "#FFE4C4", "#FFE4E1", "#FFE7BA", "#FFEBCD", "#FFEC8B", "#FFEFD5", "#FFEFDB", "#FFF0F5", "#FFF5EE", "#FFF68F", "#FFF8DC", "#FFFACD", "#FFFAF0", "#FFFAFA", "#FFFF00", "#FFFFE0", "#FFFFF0", "#FFFFFF"})
        Me.De_ItemGrid_ComboBox.Location = New System.Drawing.Point(86, 48)
        Me.De_ItemGrid_ComboBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.De_ItemGrid_ComboBox.Name = "De_ItemGrid_ComboBox"
        Me.De_ItemGrid_ComboBox.Size = New System.Drawing.Size(105, 21)
        Me.De_ItemGrid_ComboBox.TabIndex = 418
        Me.De_ItemGrid_ComboBox.Text = "BackColor"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(10, 54)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(52, 13)
        Me.Label68.TabIndex = 417
        Me.Label68.Text = "IteamGrid"
        '
        'De_TranMain_BG_ComboBox
        '
        Me.De_TranMain_BG_ComboBox.BackColor = System.Drawing.Color.LightCyan
        Me.De_TranMain_BG_ComboBox.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.De_TranMain_BG_ComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_TranMain_BG_ComboBox.FormattingEnabled = True
        Me.De_TranMain_BG_ComboBox.Items.AddRange(New Object() {"#000000", "#000080", "#00008B", "#0000CD", "#0000EE", "#0000FF", "#006400", "#00688B", "#008000", "#008080", "#00868B", "#008B00", "#008B45", "#008B8B", "#009ACD", "#00B2EE", "#00BFFF", "#00C5CD", "#00C78C", "#00C957", "#00CD00", "#00CD66", "#00CDCD", "#00CED1", "#00E5EE", "#00EE00", "#00EE76", "#00EEEE", "#00F5FF", "#00FA9A", "#00FF00", "#00FF7F", "#00FFFF", "#030303", "#03A89E", "#050505", "#080808", "#0A0A0A", "#0D0D0D", "#0F0F0F", "#104E8B", "#121212", "#141414", "#171717", "#1874CD", "#191970", "#1A1A1A", "#1C1C1C", "#1C86EE", "#1E1E1E", "#1E90FF", "#1F1F1F", "#20B2AA", "#212121", "#228B22", "#242424", "#262626", "#27408B", "#282828", "#292421", "#292929", "#2B2B2B", "#2E2E2E", "#2E8B57", "#2F4F4F", "#303030", "#308014", "#32CD32", "#333333", "#33A1C9", "#363636", "#36648B", "#383838", "#388E8E", "#3A5FCD", "#3B3B3B", "#3CB371", "#3D3D3D", "#3D59AB", "#3D9140", "#404040", "#40E0D0", "#4169E1", "#424242", "#436EEE", "#43CD80", "#454545", "#458B00", "#458B74", "#4682B4", "#473C8B", "#474747", "#483D8B", "#4876FF", "#48D1CC", "#4A4A4A", "#4A708B", "#4B0082", "#4D4D4D", "#4EEE94", "#4F4F4F", "#4F94CD", "#515151", "#525252", "#528B8B", "#53868B", "#545454", "#548B54", "#54FF9F", "#551A8B", "#555555", "#556B2F", "#575757", "#595959", "#5B5B5B", "#5C5C5C", "#5CACEE", "#5D478B", "#5E2612", "#5E5E5E", "#5F9EA0", "#607B8B", "#616161", "#636363", "#63B8FF", "#6495ED", "#666666", "#668B8B", "#66CD00", "#66CDAA", "#68228B", "#68838B", "#6959CD", "#696969", "#696969", "#698B22", "#698B69", "#6A5ACD", "#6B6B6B", "#6B8E23", "#6C7B8B", "#6CA6CD", "#6E6E6E", "#6E7B8B", "#6E8B3D", "#707070", "#708090", "#7171C6", "#71C671", "#737373", "#757575", "#76EE00", "#76EEC6", "#778899", "#787878", "#79CDCD", "#7A378B", "#7A67EE", "#7A7A7A", "#7A8B8B", "#7AC5CD", "#7B68EE", "#7CCD7C", "#7CFC00", "#7D26CD", "#7D7D7D", "#7D9EC0", "#7EC0EE", "#7F7F7F", "#7FFF00", "#7FFFD4", "#800000", "#800080", "#808000", "#808069", "#808080", "#808A87", "#828282", "#836FFF", "#838B83", "#838B8B", "#8470FF", "#848484", "#858585", "#872657", "#878787", "#87CEEB", "#87CEFA", "#87CEFF", "#8968CD", "#8A2BE2", "#8A3324", "#8A360F", "#8A8A8A", "#8B0000", "#8B008B", "#8B0A50", "#8B1A1A", "#8B1C62", "#8B2252", "#8B2323", "#8B2500", "#8B3626", "#8B3A3A", "#8B3A62", "#8B3E2F", "#8B4500", "#8B4513", "#8B4726", "#8B475D", "#8B4789", "#8B4C39", "#8B5742", "#8B5A00", "#8B5A2B", "#8B5F65", "#8B636C", "#8B6508", "#8B668B", "#8B6914", "#8B6969", "#8B7355", "#8B7500", "#8B7765", "#8B795E", "#8B7B8B", "#8B7D6B", "#8B7D7B", "#8B7E66", "#8B814C", "#8B8378", "#8B8386", "#8B864E", "#8B8682", "#8B8878", "#8B8970", "#8B8989", "#8B8B00", "#8B8B7A", "#8B8B83", "#8C8C8C", "#8DB6CD", "#8DEEEE", "#8E388E", "#8E8E38", "#8E8E8E", "#8EE5EE", "#8F8F8F", "#8FBC8F", "#90EE90", "#912CEE", "#919191", "#9370DB", "#9400D3", "#949494", "#969696", "#96CDCD", "#97FFFF", "#98F5FF", "#98FB98", "#9932CC", "#999999", "#9A32CD", "#9AC0CD", "#9ACD32", "#9AFF9A", "#9B30FF", "#9BCD9B", "#9C661F", "#9C9C9C", "#9E9E9E", "#9F79EE", "#9FB6CD", "#A0522D", "#A1A1A1", "#A2B5CD", "#A2CD5A", "#A3A3A3", "#A4D3EE", "#A52A2A", "#A6A6A6", "#A8A8A8", "#A9A9A9", "#AAAAAA", "#AB82FF", "#ABABAB", "#ADADAD", "#ADD8E6", "#ADFF2F", "#AEEEEE", "#B0171F", "#B0B0B0", "#B0C4DE", "#B0E0E6", "#B0E2FF", "#B22222", "#B23AEE", "#B2DFEE", "#B3B3B3", "#B3EE3A", "#B452CD", "#B4CDCD", "#B4EEB4", "#B5B5B5", "#B7B7B7", "#B8860B", "#B8B8B8", "#B9D3EE", "#BA55D3", "#BABABA", "#BBFFFF", "#BC8F8F", "#BCD2EE", "#BCEE68", "#BDB76B", "#BDBDBD", "#BDFCC9", "#BF3EFF", "#BFBFBF", "#BFEFFF", "#C0C0C0", "#C0FF3E", "#C1C1C1", "#C1CDC1", "#C1CDCD", "#C1FFC1", "#C2C2C2", "#C4C4C4", "#C5C1AA", "#C67171", "#C6E2FF", "#C71585", "#C76114", "#C7C7C7", "#C9C9C9", "#CAE1FF", "#CAFF70", "#CCCCCC", "#CD0000", "#CD00CD", "#CD1076", "#CD2626", "#CD2990", "#CD3278", "#CD3333", "#CD3700", "#CD4F39", "#CD5555", "#CD5B45", "#CD5C5C", "#CD6090", "#CD6600", "#CD661D", "#CD6839", "#CD6889", "#CD69C9", "#CD7054", "#CD8162", "#CD8500", "#CD853F", "#CD8C95", "#CD919E", "#CD950C", "#CD96CD", "#CD9B1D", "#CD9B9B", "#CDAA7D", "#CDAD00", "#CDAF95", "#CDB38B", "#CDB5CD", "#CDB79E", "#CDB7B5", "#CDBA96", "#CDBE70", "#CDC0B0", "#CDC1C5", "#CDC5BF", "#CDC673", "#CDC8B1", "#CDC9A5", "#CDC9C9", "#CDCD00", "#CDCDB4", "#CDCDC1", "#CFCFCF", "#D02090", "#D15FEE", "#D1D1D1", "#D1EEEE", "#D2691E", "#D2B48C", "#D3D3D3", "#D4D4D4", "#D6D6D6", "#D8BFD8", "#D9D9D9", "#DA70D6", "#DAA520", "#DB7093", "#DBDBDB", "#DC143C", "#DCDCDC", "#DDA0DD", "#DEB887", "#DEDEDE", "#E066FF", "#E0E0E0", "#E0EEE0", "#E0EEEE", "#E0FFFF", "#E3A869", "#E3CF57", "#E3E3E3", "#E5E5E5", "#E6E6FA", "#E8E8E8", "#E9967A", "#EAEAEA", "#EBEBEB", "#ED9121", "#EDEDED", "#EE0000", "#EE00EE", "#EE1289", "#EE2C2C", "#EE30A7", "#EE3A8C", "#EE3B3B", "#EE4000", "#EE5C42", "#EE6363", "#EE6A50", "#EE6AA7", "#EE7600", "#EE7621", "#EE7942", "#EE799F", "#EE7AE9", "#EE8262", "#EE82EE", "#EE9572", "#EE9A00", "#EE9A49", "#EEA2AD", "#EEA9B8", "#EEAD0E", "#EEAEEE", "#EEB422", "#EEB4B4", "#EEC591", "#EEC900", "#EECBAD", "#EECFA1", "#EED2EE", "#EED5B7", "#EED5D2", "#EED8AE", "#EEDC82", "#EEDFCC", "#EEE0E5", "#EEE5DE", "#EEE685", "#EEE8AA", "#EEE8CD", "#EEE9BF", "#EEE9E9", "#EEEE00", "#EEEED1", "#EEEEE0", "#F08080", "#F0E68C", "#F0F0F0", "#F0F8FF", "#F0FFF0", "#F0FFFF", "#F2F2F2", "#F4A460", "#F4F4F4", "#F5DEB3", "#F5F5DC", "#F5F5F5", "#F5F5F5", "#F5FFFA", "#F7F7F7", "#F8F8FF", "#FA8072", "#FAEBD7", "#FAF0E6", "#FAFAD2", "#FAFAFA", "#FCE6C9", "#FCFCFC", "#FDF5E6", "#FF0000", "#FF00FF", "#FF1493", "#FF3030", "#FF34B3", "#FF3E96", "#FF4040", "#FF4500", "#FF6103", "#FF6347", "#FF69B4", "#FF6A6A", "#FF6EB4", "#FF7256", "#FF7D40", "#FF7F00", "#FF7F24", "#FF7F50", "#FF8000", "#FF8247", "#FF82AB", "#FF83FA", "#FF8C00", "#FF8C69", "#FF9912", "#FFA07A", "#FFA500", "#FFA54F", "#FFAEB9", "#FFB5C5", "#FFB6C1", "#FFB90F", "#FFBBFF", "#FFC0CB", "#FFC125", "#FFC1C1", "#FFD39B", "#FFD700", "#FFDAB9", "#FFDEAD", "#FFE1FF", "#FFE4B5", "#FFE4C4", "#FFE4E1", "#FFE7BA", "#FFEBCD", "#FFEC8B", "#FFEFD5", "#FFEFDB", "#FFF0F5", "#FFF5EE", "#FFF68F", "#FFF8DC", "#FFFACD", "#FFFAF0", "#FFFAFA", "#FFFF00", "#FFFFE0", "#FFFFF0", "#FFFFFF"})
        Me.De_TranMain_BG_ComboBox.Location = New System.Drawing.Point(86, 25)
        Me.De_TranMain_BG_ComboBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.De_TranMain_BG_ComboBox.Name = "De_TranMain_BG_ComboBox"
        Me.De_TranMain_BG_ComboBox.Size = New System.Drawing.Size(105, 21)
        Me.De_TranMain_BG_ComboBox.TabIndex = 416
        Me.De_TranMain_BG_ComboBox.Text = "BackColor"
        '
        'Sep_Save_Setting_CheckBox
        '
        Me.Sep_Save_Setting_CheckBox.AutoSize = True
        Me.Sep_Save_Setting_CheckBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.Sep_Save_Setting_CheckBox.Location = New System.Drawing.Point(224, 137)
        Me.Sep_Save_Setting_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Sep_Save_Setting_CheckBox.Name = "Sep_Save_Setting_CheckBox"
        Me.Sep_Save_Setting_CheckBox.Size = New System.Drawing.Size(199, 20)
        Me.Sep_Save_Setting_CheckBox.TabIndex = 448
        Me.Sep_Save_Setting_CheckBox.Text = "Seperate Client && Company ID Save"
        Me.Sep_Save_Setting_CheckBox.UseVisualStyleBackColor = True
        '
        'Setting_Add01_TabPage
        '
        Me.Setting_Add01_TabPage.Controls.Add(Me.PPSHOW_DataGridView)
        Me.Setting_Add01_TabPage.Controls.Add(Me.PrintText_GroupBox)
        Me.Setting_Add01_TabPage.Controls.Add(Me.PPInvGroupBox)
        Me.Setting_Add01_TabPage.Location = New System.Drawing.Point(4, 25)
        Me.Setting_Add01_TabPage.Margin = New System.Windows.Forms.Padding(4)
        Me.Setting_Add01_TabPage.Name = "Setting_Add01_TabPage"
        Me.Setting_Add01_TabPage.Padding = New System.Windows.Forms.Padding(4)
        Me.Setting_Add01_TabPage.Size = New System.Drawing.Size(1496, 807)
        Me.Setting_Add01_TabPage.TabIndex = 1
        Me.Setting_Add01_TabPage.Text = "Additional 01"
        Me.Setting_Add01_TabPage.UseVisualStyleBackColor = True
        '
        'VCSettingListBox
        '
        Me.VCSettingListBox.BackColor = System.Drawing.Color.LightSeaGreen
        Me.VCSettingListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VCSettingListBox.FormattingEnabled = True
        Me.VCSettingListBox.ItemHeight = 16
        Me.VCSettingListBox.Location = New System.Drawing.Point(508, 43)
        Me.VCSettingListBox.Margin = New System.Windows.Forms.Padding(4)
        Me.VCSettingListBox.Name = "VCSettingListBox"
        Me.VCSettingListBox.Size = New System.Drawing.Size(184, 132)
        Me.VCSettingListBox.TabIndex = 264
        '
        'CustomerSave_GroupBox
        '
        Me.CustomerSave_GroupBox.Controls.Add(Me.Cust_IDNO)
        Me.CustomerSave_GroupBox.Controls.Add(Me.Cust_Trans_CB)
        Me.CustomerSave_GroupBox.Controls.Add(Me.Cust_Value_DataGridView_Org)
        Me.CustomerSave_GroupBox.Location = New System.Drawing.Point(411, 176)
        Me.CustomerSave_GroupBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CustomerSave_GroupBox.Name = "CustomerSave_GroupBox"
        Me.CustomerSave_GroupBox.Padding = New System.Windows.Forms.Padding(4)
        Me.CustomerSave_GroupBox.Size = New System.Drawing.Size(1089, 197)
        Me.CustomerSave_GroupBox.TabIndex = 475
        Me.CustomerSave_GroupBox.TabStop = False
        Me.CustomerSave_GroupBox.Text = "CustomerSave"
        Me.CustomerSave_GroupBox.Visible = False
        '
        'Cust_IDNO
        '
        Me.Cust_IDNO.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cust_IDNO.Location = New System.Drawing.Point(168, 30)
        Me.Cust_IDNO.Margin = New System.Windows.Forms.Padding(4)
        Me.Cust_IDNO.Name = "Cust_IDNO"
        Me.Cust_IDNO.ReadOnly = True
        Me.Cust_IDNO.Size = New System.Drawing.Size(72, 22)
        Me.Cust_IDNO.TabIndex = 374
        Me.Cust_IDNO.TabStop = False
        '
        'Cust_Trans_CB
        '
        Me.Cust_Trans_CB.Enabled = False
    End Sub
End Class
