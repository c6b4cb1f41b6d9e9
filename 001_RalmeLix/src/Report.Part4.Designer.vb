Partial Class Report
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart4()
        '
        'RP_DummyPanel7 (helper grids of the report setting)
        '
        Me.RP_DummyPanel7.Location = New System.Drawing.Point(750, 130)
        Me.RP_DummyPanel7.Name = "RP_DummyPanel7"
        Me.RP_DummyPanel7.Size = New System.Drawing.Size(495, 370)
        Me.RP_DummyPanel7.AutoScroll = True
        Me.RP_DummyPanel7.Controls.Add(Me.ListBox3)
        Me.RP_DummyPanel7.Controls.Add(Me.Label135)
        Me.GroupBox8.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(190, 45)
        Me.GroupBox8.Text = "Customer / Vendor"
        Me.Label136.Location = New System.Drawing.Point(199, 3)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(110, 20)
        Me.Label136.Text = "Prefix / Postfix"
        Me.RP_Prefix_TB.Location = New System.Drawing.Point(315, 3)
        Me.RP_Prefix_TB.Name = "RP_Prefix_TB"
        Me.RP_Prefix_TB.Size = New System.Drawing.Size(130, 20)
        Me.RP_PostFix_TB.Location = New System.Drawing.Point(3, 54)
        Me.RP_PostFix_TB.Name = "RP_PostFix_TB"
        Me.RP_PostFix_TB.Size = New System.Drawing.Size(130, 20)
        Me.RP_Pre_DBandFormulaDataGridView3.Location = New System.Drawing.Point(3, 80)
        Me.RP_Pre_DBandFormulaDataGridView3.Name = "RP_Pre_DBandFormulaDataGridView3"
        Me.RP_Pre_DBandFormulaDataGridView3.Size = New System.Drawing.Size(470, 120)
        Me.RP_Pre_DBandFormulaDataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RP_3_DBorFormula, Me.RP_3_Priority, Me.RP_3_Total, Me.RP_3_Width, Me.RP_3_VisibleName})
        Me.RP_3_DBorFormula.HeaderText = "DBorFormula"
        Me.RP_3_DBorFormula.Name = "RP_3_DBorFormula"
        Me.RP_3_Priority.HeaderText = "Priority"
        Me.RP_3_Priority.Name = "RP_3_Priority"
        Me.RP_3_Total.HeaderText = "Total"
        Me.RP_3_Total.Name = "RP_3_Total"
        Me.RP_3_Width.HeaderText = "Width"
        Me.RP_3_Width.Name = "RP_3_Width"
        Me.RP_3_VisibleName.HeaderText = "VisibleName"
        Me.RP_3_VisibleName.Name = "RP_3_VisibleName"
        Me.MDGV0001_DataGridView.Location = New System.Drawing.Point(3, 206)
        Me.MDGV0001_DataGridView.Name = "MDGV0001_DataGridView"
        Me.MDGV0001_DataGridView.Size = New System.Drawing.Size(230, 120)
        Me.Itm_MDGV0001_DataGridView.Location = New System.Drawing.Point(239, 206)
        Me.Itm_MDGV0001_DataGridView.Name = "Itm_MDGV0001_DataGridView"
        Me.Itm_MDGV0001_DataGridView.Size = New System.Drawing.Size(230, 120)
        Me.RP_SettingSavedDataGridView.Location = New System.Drawing.Point(3, 332)
        Me.RP_SettingSavedDataGridView.Name = "RP_SettingSavedDataGridView"
        Me.RP_SettingSavedDataGridView.Size = New System.Drawing.Size(230, 120)
        Me.ListBox1.Location = New System.Drawing.Point(239, 332)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(120, 82)
        Me.ListBox2.Location = New System.Drawing.Point(365, 332)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(120, 82)
        Me.Label135.Location = New System.Drawing.Point(3, 458)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(110, 20)
        Me.Label135.Text = "Field List"
        Me.ListBox3.Location = New System.Drawing.Point(119, 458)
        Me.ListBox3.Name = "ListBox3"
        Me.ListBox3.Size = New System.Drawing.Size(120, 82)
        Me.GroupBox8.Controls.Add(Me.RP_Cust_RadioButton)
        Me.RP_Cust_RadioButton.Location = New System.Drawing.Point(6, 18)
        Me.RP_Cust_RadioButton.Name = "RP_Cust_RadioButton"
        Me.RP_Cust_RadioButton.Size = New System.Drawing.Size(85, 20)
        Me.RP_Cust_RadioButton.Text = "Customer"
        Me.GroupBox8.Controls.Add(Me.RP_Vend_RadioButton)
        Me.RP_Vend_RadioButton.Location = New System.Drawing.Point(97, 18)
        Me.RP_Vend_RadioButton.Name = "RP_Vend_RadioButton"
        Me.RP_Vend_RadioButton.Size = New System.Drawing.Size(85, 20)
        Me.RP_Vend_RadioButton.Text = "Vendor"
        Me.RP_Cust_RadioButton.Checked = True
        Me.RP_SaveButton_Setting.Location = New System.Drawing.Point(6, 410)
        Me.RP_SaveButton_Setting.Name = "RP_SaveButton_Setting"
        Me.RP_SaveButton_Setting.Size = New System.Drawing.Size(90, 25)
        Me.RP_SaveButton_Setting.Text = "Save"
        Me.RP_CloseButton_Setting.Location = New System.Drawing.Point(100, 410)
        Me.RP_CloseButton_Setting.Name = "RP_CloseButton_Setting"
        Me.RP_CloseButton_Setting.Size = New System.Drawing.Size(90, 25)
        Me.RP_CloseButton_Setting.Text = "Close"
        Me.MMData_ListBox.Location = New System.Drawing.Point(200, 410)
        Me.MMData_ListBox.Name = "MMData_ListBox"
        Me.MMData_ListBox.Size = New System.Drawing.Size(150, 82)
        '
        'TabPage32 (GST, item report, analysis and mail settings)
        '
        Me.TabPage32.Location = New System.Drawing.Point(4, 22)
        Me.TabPage32.Name = "TabPage32"
        Me.TabPage32.Size = New System.Drawing.Size(1311, 640)
        Me.TabPage32.Text = "Setting 2"
        Me.TabPage32.AutoScroll = True
        Me.TabPage32.Controls.Add(Me.Panel1)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(640, 320)
        Me.Panel1.AutoScroll = True
        Me.Panel1.Controls.Add(Me.Label30)
        Me.Label30.Location = New System.Drawing.Point(3, 3)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(110, 20)
        Me.Label30.Text = "From State"
        Me.Panel1.Controls.Add(Me.FromStateComboBox1)
        Me.FromStateComboBox1.Location = New System.Drawing.Point(119, 3)
        Me.FromStateComboBox1.Name = "FromStateComboBox1"
        Me.FromStateComboBox1.Size = New System.Drawing.Size(130, 21)
        Me.Panel1.Controls.Add(Me.Label31)
        Me.Label31.Location = New System.Drawing.Point(255, 3)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(110, 20)
        Me.Label31.Text = "B2CL Cut-off Amount"
        Me.Panel1.Controls.Add(Me.B2cl_Cutoff_Amount_CB)
        Me.B2cl_Cutoff_Amount_CB.Location = New System.Drawing.Point(371, 3)
        Me.B2cl_Cutoff_Amount_CB.Name = "B2cl_Cutoff_Amount_CB"
        Me.B2cl_Cutoff_Amount_CB.Size = New System.Drawing.Size(130, 21)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Label6.Location = New System.Drawing.Point(507, 3)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(110, 20)
        Me.Label6.Text = "CGST"
        Me.Panel1.Controls.Add(Me.Tax1_CB)
        Me.Tax1_CB.Location = New System.Drawing.Point(3, 30)
        Me.Tax1_CB.Name = "Tax1_CB"
        Me.Tax1_CB.Size = New System.Drawing.Size(130, 21)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Label7.Location = New System.Drawing.Point(139, 30)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(110, 20)
        Me.Label7.Text = "SGST"
        Me.Panel1.Controls.Add(Me.Tax2_CB)
        Me.Tax2_CB.Location = New System.Drawing.Point(255, 30)
        Me.Tax2_CB.Name = "Tax2_CB"
        Me.Tax2_CB.Size = New System.Drawing.Size(130, 21)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Label8.Location = New System.Drawing.Point(391, 30)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(110, 20)
        Me.Label8.Text = "IGST"
        Me.Panel1.Controls.Add(Me.Tax3_CB)
        Me.Tax3_CB.Location = New System.Drawing.Point(3, 57)
        Me.Tax3_CB.Name = "Tax3_CB"
        Me.Tax3_CB.Size = New System.Drawing.Size(130, 21)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Label5.Location = New System.Drawing.Point(139, 57)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(110, 20)
        Me.Label5.Text = "GST Invoice Prefix"
        Me.Panel1.Controls.Add(Me.Gst_Inv_DataGridView)
        Me.Gst_Inv_DataGridView.Location = New System.Drawing.Point(3, 84)
        Me.Gst_Inv_DataGridView.Name = "Gst_Inv_DataGridView"
        Me.Gst_Inv_DataGridView.Size = New System.Drawing.Size(600, 120)
        Me.Gst_Inv_DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Gst_Tran_Name, Me.Gst_Prefix, Me.Gst_Data, Me.Gst_PostFix})
        Me.Gst_Tran_Name.HeaderText = "Tran_Name"
        Me.Gst_Tran_Name.Name = "Gst_Tran_Name"
        Me.Gst_Prefix.HeaderText = "Prefix"
        Me.Gst_Prefix.Name = "Gst_Prefix"
        Me.Gst_Data.HeaderText = "Data"
        Me.Gst_Data.Name = "Gst_Data"
        Me.Gst_PostFix.HeaderText = "PostFix"
        Me.Gst_PostFix.Name = "Gst_PostFix"
        Me.Panel1.Controls.Add(Me.SaveGst_Setting_Button)
        Me.SaveGst_Setting_Button.Location = New System.Drawing.Point(3, 210)
        Me.SaveGst_Setting_Button.Name = "SaveGst_Setting_Button"
        Me.SaveGst_Setting_Button.Size = New System.Drawing.Size(100, 25)
        Me.SaveGst_Setting_Button.Text = "Save GST Setting"
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Button4.Location = New System.Drawing.Point(109, 210)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(100, 25)
        Me.Button4.Text = "Close"
        Me.TabPage32.Controls.Add(Me.Panel3)
        Me.Panel3.Location = New System.Drawing.Point(650, 0)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(640, 320)
        Me.Panel3.AutoScroll = True
        Me.Panel3.Controls.Add(Me.Querry_TextBox)
        Me.Querry_TextBox.Location = New System.Drawing.Point(3, 3)
        Me.Querry_TextBox.Name = "Querry_TextBox"
        Me.Querry_TextBox.Size = New System.Drawing.Size(600, 20)
        Me.Panel3.Controls.Add(Me.ItemViewExecute_DG)
        Me.ItemViewExecute_DG.Location = New System.Drawing.Point(3, 29)
        Me.ItemViewExecute_DG.Name = "ItemViewExecute_DG"
        Me.ItemViewExecute_DG.Size = New System.Drawing.Size(470, 130)
        Me.ItemViewExecute_DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IV_Priority, Me.IV_FieldandViewName, Me.IV_FieldName})
        Me.IV_Priority.HeaderText = "Priority"
        Me.IV_Priority.Name = "IV_Priority"
        Me.IV_FieldandViewName.HeaderText = "FieldandViewName"
        Me.IV_FieldandViewName.Name = "IV_FieldandViewName"
        Me.IV_FieldName.HeaderText = "FieldName"
        Me.IV_FieldName.Name = "IV_FieldName"
        Me.Panel3.Controls.Add(Me.NRPT_ItemSetting_Data_DG)
        Me.NRPT_ItemSetting_Data_DG.Location = New System.Drawing.Point(3, 165)
        Me.NRPT_ItemSetting_Data_DG.Name = "NRPT_ItemSetting_Data_DG"
        Me.NRPT_ItemSetting_Data_DG.Size = New System.Drawing.Size(470, 130)
        Me.NRPT_ItemSetting_Data_DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NRD_Data, Me.NRD_VisibleName, Me.NRD_Priority, Me.NRD_TotalYes, Me.NRD_Width})
        Me.NRD_Data.HeaderText = "Data"
        Me.NRD_Data.Name = "NRD_Data"
        Me.NRD_VisibleName.HeaderText = "VisibleName"
        Me.NRD_VisibleName.Name = "NRD_VisibleName"
        Me.NRD_Priority.HeaderText = "Priority"
        Me.NRD_Priority.Name = "NRD_Priority"
        Me.NRD_TotalYes.HeaderText = "TotalYes"
        Me.NRD_TotalYes.Name = "NRD_TotalYes"
        Me.NRD_Width.HeaderText = "Width"
        Me.NRD_Width.Name = "NRD_Width"
        Me.Panel3.Controls.Add(Me.NRPT_ItemSetting_Formula_DG)
        Me.NRPT_ItemSetting_Formula_DG.Location = New System.Drawing.Point(3, 301)
        Me.NRPT_ItemSetting_Formula_DG.Name = "NRPT_ItemSetting_Formula_DG"
        Me.NRPT_ItemSetting_Formula_DG.Size = New System.Drawing.Size(470, 130)
        Me.NRPT_ItemSetting_Formula_DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NRF_Formula, Me.NRF_VisibleName, Me.NRF_Priority, Me.NRF_TotalYes, Me.NRF_Width})
        Me.NRF_Formula.HeaderText = "Formula"
        Me.NRF_Formula.Name = "NRF_Formula"
        Me.NRF_VisibleName.HeaderText = "VisibleName"
        Me.NRF_VisibleName.Name = "NRF_VisibleName"
        Me.NRF_Priority.HeaderText = "Priority"
        Me.NRF_Priority.Name = "NRF_Priority"
        Me.NRF_TotalYes.HeaderText = "TotalYes"
        Me.NRF_TotalYes.Name = "NRF_TotalYes"
        Me.NRF_Width.HeaderText = "Width"
        Me.NRF_Width.Name = "NRF_Width"
        Me.Panel3.Controls.Add(Me.ItemDataMaster_List)
        Me.ItemDataMaster_List.Location = New System.Drawing.Point(479, 301)
        Me.ItemDataMaster_List.Name = "ItemDataMaster_List"
        Me.ItemDataMaster_List.Size = New System.Drawing.Size(120, 82)
        Me.Panel3.Controls.Add(Me.ItemDataMaster_Show_DG)
        Me.ItemDataMaster_Show_DG.Location = New System.Drawing.Point(3, 437)
        Me.ItemDataMaster_Show_DG.Name = "ItemDataMaster_Show_DG"
        Me.ItemDataMaster_Show_DG.Size = New System.Drawing.Size(470, 130)
        Me.Panel3.Controls.Add(Me.ItemDataMaster_DG)
        Me.ItemDataMaster_DG.Location = New System.Drawing.Point(3, 573)
        Me.ItemDataMaster_DG.Name = "ItemDataMaster_DG"
        Me.ItemDataMaster_DG.Size = New System.Drawing.Size(470, 130)
        Me.Panel3.Controls.Add(Me.SaveItemSetting_Button)
        Me.SaveItemSetting_Button.Location = New System.Drawing.Point(479, 573)
        Me.SaveItemSetting_Button.Name = "SaveItemSetting_Button"
        Me.SaveItemSetting_Button.Size = New System.Drawing.Size(100, 25)
        Me.SaveItemSetting_Button.Text = "Save Item Setting"
        Me.Panel3.Controls.Add(Me.Button5)
        Me.Button5.Location = New System.Drawing.Point(3, 709)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(100, 25)
        Me.Button5.Text = "Close"
        Me.TabPage32.Controls.Add(Me.Panel4)
        Me.Panel4.Location = New System.Drawing.Point(0, 325)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(640, 310)
        Me.Panel4.AutoScroll = True
        Me.Panel4.Controls.Add(Me.Set_Any_Det_GroupBox11)
        Me.Set_Any_Det_GroupBox11.Location = New System.Drawing.Point(3, 3)
        Me.Set_Any_Det_GroupBox11.Name = "Set_Any_Det_GroupBox11"
        Me.Set_Any_Det_GroupBox11.Size = New System.Drawing.Size(300, 170)
        Me.Set_Any_Det_GroupBox11.Text = "Details"
        Me.Panel4.Controls.Add(Me.Set_Any_Sum_GroupBox11)
        Me.Set_Any_Sum_GroupBox11.Location = New System.Drawing.Point(309, 3)
        Me.Set_Any_Sum_GroupBox11.Name = "Set_Any_Sum_GroupBox11"
        Me.Set_Any_Sum_GroupBox11.Size = New System.Drawing.Size(300, 170)
        Me.Set_Any_Sum_GroupBox11.Text = "Summary"
        Me.Panel4.Controls.Add(Me.ListBox_Details)
        Me.ListBox_Details.Location = New System.Drawing.Point(3, 179)
        Me.ListBox_Details.Name = "ListBox_Details"
        Me.ListBox_Details.Size = New System.Drawing.Size(120, 82)
        Me.Panel4.Controls.Add(Me.ListBox_Summary)
        Me.ListBox_Summary.Location = New System.Drawing.Point(129, 179)
        Me.ListBox_Summary.Name = "ListBox_Summary"
        Me.ListBox_Summary.Size = New System.Drawing.Size(120, 82)
        Me.Panel4.Controls.Add(Me.Label151)
        Me.Label151.Location = New System.Drawing.Point(255, 179)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(110, 20)
        Me.Label151.Text = "Visible Limit"
        Me.Panel4.Controls.Add(Me.De_Visible_Limit_TextBox)
        Me.De_Visible_Limit_TextBox.Location = New System.Drawing.Point(371, 179)
        Me.De_Visible_Limit_TextBox.Name = "De_Visible_Limit_TextBox"
        Me.De_Visible_Limit_TextBox.Size = New System.Drawing.Size(130, 20)
        Me.Panel4.Controls.Add(Me.SearchProductNameAnyPart_CB)
        Me.SearchProductNameAnyPart_CB.Location = New System.Drawing.Point(3, 267)
        Me.SearchProductNameAnyPart_CB.Name = "SearchProductNameAnyPart_CB"
        Me.SearchProductNameAnyPart_CB.Size = New System.Drawing.Size(170, 20)
        Me.SearchProductNameAnyPart_CB.Text = "Search Product Name Any Part"
        Me.Panel4.Controls.Add(Me.Sum_of_Items_Qty_Only_CheckBox)
        Me.Sum_of_Items_Qty_Only_CheckBox.Location = New System.Drawing.Point(179, 267)
        Me.Sum_of_Items_Qty_Only_CheckBox.Name = "Sum_of_Items_Qty_Only_CheckBox"
        Me.Sum_of_Items_Qty_Only_CheckBox.Size = New System.Drawing.Size(170, 20)
        Me.Sum_of_Items_Qty_Only_CheckBox.Text = "Sum of Items Qty Only"
        Me.Panel4.Controls.Add(Me.SumOfItemQtyandWgt_CheckBox)
        Me.SumOfItemQtyandWgt_CheckBox.Location = New System.Drawing.Point(355, 267)
        Me.SumOfItemQtyandWgt_CheckBox.Name = "SumOfItemQtyandWgt_CheckBox"
        Me.SumOfItemQtyandWgt_CheckBox.Size = New System.Drawing.Size(170, 20)
        Me.SumOfItemQtyandWgt_CheckBox.Text = "Sum of Item Qty and Wgt"
        Me.Panel4.Controls.Add(Me.RP_FreeProductList_CB)
        Me.RP_FreeProductList_CB.Location = New System.Drawing.Point(3, 293)
        Me.RP_FreeProductList_CB.Name = "RP_FreeProductList_CB"
        Me.RP_FreeProductList_CB.Size = New System.Drawing.Size(170, 20)
        Me.RP_FreeProductList_CB.Text = "Free Product List"
        Me.Panel4.Controls.Add(Me.Main_Set_Any_DataGridView)
        Me.Main_Set_Any_DataGridView.Location = New System.Drawing.Point(3, 319)
        Me.Main_Set_Any_DataGridView.Name = "Main_Set_Any_DataGridView"
        Me.Main_Set_Any_DataGridView.Size = New System.Drawing.Size(470, 130)
        Me.Panel4.Controls.Add(Me.Analysis_Save_Setting)
        Me.Analysis_Save_Setting.Location = New System.Drawing.Point(479, 319)
        Me.Analysis_Save_Setting.Name = "Analysis_Save_Setting"
        Me.Analysis_Save_Setting.Size = New System.Drawing.Size(100, 25)
        Me.Analysis_Save_Setting.Text = "Save"
        Me.TabPage32.Controls.Add(Me.MailPanel)
        Me.MailPanel.Location = New System.Drawing.Point(650, 325)
        Me.MailPanel.Name = "MailPanel"
        Me.MailPanel.Size = New System.Drawing.Size(640, 310)
        Me.MailPanel.AutoScroll = True
        Me.MailPanel.Controls.Add(Me.lll)
        Me.lll.Location = New System.Drawing.Point(3, 3)
        Me.lll.Name = "lll"
        Me.lll.Size = New System.Drawing.Size(110, 20)
        Me.lll.Text = "Mail From"
        Me.MailPanel.Controls.Add(Me.MailFromTextbox)
        Me.MailFromTextbox.Location = New System.Drawing.Point(119, 3)
        Me.MailFromTextbox.Name = "MailFromTextbox"
        Me.MailFromTextbox.Size = New System.Drawing.Size(130, 20)
        Me.MailPanel.Controls.Add(Me.Label143)
        Me.Label143.Location = New System.Drawing.Point(255, 3)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(110, 20)
        Me.Label143.Text = "Password"
        Me.MailPanel.Controls.Add(Me.PasswordTextBox)
        Me.PasswordTextBox.Location = New System.Drawing.Point(371, 3)
        Me.PasswordTextBox.Name = "PasswordTextBox"
        Me.PasswordTextBox.Size = New System.Drawing.Size(130, 20)
        Me.MailPanel.Controls.Add(Me.Label142)
        Me.Label142.Location = New System.Drawing.Point(507, 3)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(110, 20)
        Me.Label142.Text = "Mail To"
        Me.MailPanel.Controls.Add(Me.MailToTextBox)
        Me.MailToTextBox.Location = New System.Drawing.Point(3, 29)
        Me.MailToTextBox.Name = "MailToTextBox"
        Me.MailToTextBox.Size = New System.Drawing.Size(130, 20)
        Me.MailPanel.Controls.Add(Me.Label141)
        Me.Label141.Location = New System.Drawing.Point(139, 29)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(110, 20)
        Me.Label141.Text = "SMTP"
        Me.MailPanel.Controls.Add(Me.SMTPTextBox)
        Me.SMTPTextBox.Location = New System.Drawing.Point(255, 29)
        Me.SMTPTextBox.Name = "SMTPTextBox"
        Me.SMTPTextBox.Size = New System.Drawing.Size(130, 20)
        Me.MailPanel.Controls.Add(Me.Label140)
        Me.Label140.Location = New System.Drawing.Point(391, 29)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(110, 20)
        Me.Label140.Text = "Port"
        Me.MailPanel.Controls.Add(Me.PortTextBox)
        Me.PortTextBox.Location = New System.Drawing.Point(3, 55)
        Me.PortTextBox.Name = "PortTextBox"
        Me.PortTextBox.Size = New System.Drawing.Size(130, 20)
        Me.MailPanel.Controls.Add(Me.Label139)
        Me.Label139.Location = New System.Drawing.Point(139, 55)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(110, 20)
        Me.Label139.Text = "Subject"
        Me.MailPanel.Controls.Add(Me.SubTextBox)
        Me.SubTextBox.Location = New System.Drawing.Point(255, 55)
        Me.SubTextBox.Name = "SubTextBox"
        Me.SubTextBox.Size = New System.Drawing.Size(130, 20)
        Me.MailPanel.Controls.Add(Me.Label137)
        Me.Label137.Location = New System.Drawing.Point(391, 55)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(110, 20)
        Me.Label137.Text = "Attachment"
        Me.MailPanel.Controls.Add(Me.AttachmentTextBox)
        Me.AttachmentTextBox.Location = New System.Drawing.Point(3, 81)
        Me.AttachmentTextBox.Name = "AttachmentTextBox"
        Me.AttachmentTextBox.Size = New System.Drawing.Size(130, 20)
        Me.MailPanel.Controls.Add(Me.Label138)
        Me.Label138.Location = New System.Drawing.Point(139, 81)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(110, 20)
        Me.Label138.Text = "Message"
        Me.MailPanel.Controls.Add(Me.MessageTextBox)
        Me.MessageTextBox.Location = New System.Drawing.Point(255, 81)
        Me.MessageTextBox.Name = "MessageTextBox"
        Me.MessageTextBox.Size = New System.Drawing.Size(300, 60)
        Me.MailPanel.Controls.Add(Me.ViewMailSetup)
        Me.ViewMailSetup.Location = New System.Drawing.Point(3, 147)
        Me.ViewMailSetup.Name = "ViewMailSetup"
        Me.ViewMailSetup.Size = New System.Drawing.Size(170, 20)
        Me.ViewMailSetup.Text = "View Mail Setup"
        Me.MailPanel.Controls.Add(Me.Mail_Setup_DataGridView)
        Me.Mail_Setup_DataGridView.Location = New System.Drawing.Point(3, 173)
        Me.Mail_Setup_DataGridView.Name = "Mail_Setup_DataGridView"
        Me.Mail_Setup_DataGridView.Size = New System.Drawing.Size(600, 100)
        Me.MailPanel.Controls.Add(Me.Save_MainSetting_Button)
        Me.Save_MainSetting_Button.Location = New System.Drawing.Point(3, 279)
        Me.Save_MainSetting_Button.Name = "Save_MainSetting_Button"
        Me.Save_MainSetting_Button.Size = New System.Drawing.Size(100, 25)
        Me.Save_MainSetting_Button.Text = "Save"
        Me.MailPanel.Controls.Add(Me.TestButton)
        Me.TestButton.Location = New System.Drawing.Point(109, 279)
        Me.TestButton.Name = "TestButton"
        Me.TestButton.Size = New System.Drawing.Size(100, 25)
        Me.TestButton.Text = "Test"
        Me.MailPanel.Controls.Add(Me.close_Button)
        Me.close_Button.Location = New System.Drawing.Point(215, 279)
        Me.close_Button.Name = "close_Button"
        Me.close_Button.Size = New System.Drawing.Size(100, 25)
        Me.close_Button.Text = "Close"
        Me.MailPanel.Controls.Add(Me.Close_MailSet_Button4)
        Me.Close_MailSet_Button4.Location = New System.Drawing.Point(321, 279)
        Me.Close_MailSet_Button4.Name = "Close_MailSet_Button4"
        Me.Close_MailSet_Button4.Size = New System.Drawing.Size(100, 25)
        Me.Close_MailSet_Button4.Text = "Close"
        Me.Set_Any_Det_GroupBox11.Controls.Add(Me.Details_Any_DataGridView)
        Me.Details_Any_DataGridView.Location = New System.Drawing.Point(5, 18)
        Me.Details_Any_DataGridView.Name = "Details_Any_DataGridView"
        Me.Details_Any_DataGridView.Size = New System.Drawing.Size(290, 120)
        Me.Details_Any_DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Set_Any_Det_Name, Me.Set_Any_Det_Header, Me.Set_Any_Det_Priority, Me.Set_Any_Det_Total, Me.Set_Any_Det_Width, Me.Set_Any_Det_Visible})
        Me.Set_Any_Det_Name.HeaderText = "Any_Det_Name"
        Me.Set_Any_Det_Name.Name = "Set_Any_Det_Name"
        Me.Set_Any_Det_Header.HeaderText = "Any_Det_Header"
        Me.Set_Any_Det_Header.Name = "Set_Any_Det_Header"
        Me.Set_Any_Det_Priority.HeaderText = "Any_Det_Priority"
        Me.Set_Any_Det_Priority.Name = "Set_Any_Det_Priority"
        Me.Set_Any_Det_Total.HeaderText = "Any_Det_Total"
        Me.Set_Any_Det_Total.Name = "Set_Any_Det_Total"
        Me.Set_Any_Det_Width.HeaderText = "Any_Det_Width"
        Me.Set_Any_Det_Width.Name = "Set_Any_Det_Width"
        Me.Set_Any_Det_Visible.HeaderText = "Any_Det_Visible"
        Me.Set_Any_Det_Visible.Name = "Set_Any_Det_Visible"
        Me.Set_Any_Sum_GroupBox11.Controls.Add(Me.Search_NameAnyPart_CB)
        Me.Search_NameAnyPart_CB.Location = New System.Drawing.Point(5, 18)
        Me.Search_NameAnyPart_CB.Name = "Search_NameAnyPart_CB"
        Me.Search_NameAnyPart_CB.Size = New System.Drawing.Size(170, 20)
        Me.Search_NameAnyPart_CB.Text = "Search Name Any Part"
        Me.Set_Any_Sum_GroupBox11.Controls.Add(Me.Summary_Any_DataGridView)
        Me.Summary_Any_DataGridView.Location = New System.Drawing.Point(5, 44)
        Me.Summary_Any_DataGridView.Name = "Summary_Any_DataGridView"
        Me.Summary_Any_DataGridView.Size = New System.Drawing.Size(290, 120)
        Me.Summary_Any_DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Set_Any_Sum_Name, Me.Set_Any_Sum_Header, Me.Set_Any_Sum_Priority, Me.Set_Any_Sum_Total, Me.Set_Any_Sum_Width, Me.Set_Any_Sum_Visible})
        Me.Set_Any_Sum_Name.HeaderText = "Any_Sum_Name"
        Me.Set_Any_Sum_Name.Name = "Set_Any_Sum_Name"
        Me.Set_Any_Sum_Header.HeaderText = "Any_Sum_Header"
        Me.Set_Any_Sum_Header.Name = "Set_Any_Sum_Header"
        Me.Set_Any_Sum_Priority.HeaderText = "Any_Sum_Priority"
        Me.Set_Any_Sum_Priority.Name = "Set_Any_Sum_Priority"
        Me.Set_Any_Sum_Total.HeaderText = "Any_Sum_Total"
        Me.Set_Any_Sum_Total.Name = "Set_Any_Sum_Total"
        Me.Set_Any_Sum_Width.HeaderText = "Any_Sum_Width"
        Me.Set_Any_Sum_Width.Name = "Set_Any_Sum_Width"
        Me.Set_Any_Sum_Visible.HeaderText = "Any_Sum_Visible"
        Me.Set_Any_Sum_Visible.Name = "Set_Any_Sum_Visible"
        Me.PasswordTextBox.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.MessageTextBox.Multiline = True
        '
        'StatusStrip1, ContextMenuStrip1
        '
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Text = "StatusStrip1"
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GeneralSetupToolStripMenuItem, Me.PrintingToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(150, 48)
        Me.GeneralSetupToolStripMenuItem.Name = "GeneralSetupToolStripMenuItem"
        Me.GeneralSetupToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.GeneralSetupToolStripMenuItem.Text = "General Setup"
        Me.PrintingToolStripMenuItem.Name = "PrintingToolStripMenuItem"
        Me.PrintingToolStripMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.PrintingToolStripMenuItem.Text = "Printing"
        Me.RP_ReportMainDataGridView.ContextMenuStrip = Me.ContextMenuStrip1
        Me.PR_DG_View.ContextMenuStrip = Me.ContextMenuStrip1
        '
        'PRS_Setting_GroupBox2 (report layout setting; the children placed in Part5 are parented here)
        '
        Me.PRS_Setting_GroupBox2.BackColor = System.Drawing.Color.Tan
        Me.PRS_Setting_GroupBox2.Location = New System.Drawing.Point(10, 100)
        Me.PRS_Setting_GroupBox2.Name = "PRS_Setting_GroupBox2"
        Me.PRS_Setting_GroupBox2.Size = New System.Drawing.Size(1260, 620)
        Me.PRS_Setting_GroupBox2.Text = "Report Setting"
        Me.PRS_Setting_GroupBox2.Visible = False
        Me.PRS_Setting_GroupBox2.Controls.Add(Me.Save_PRS_Btn)
        Me.PRS_Setting_GroupBox2.Controls.Add(Me.Close_PRS_Btn)
        Me.PRS_Setting_GroupBox2.Controls.Add(Me.Remove_PRS_Btn)
        Me.PRS_Setting_GroupBox2.Controls.Add(Me.GroupBox2)
        Me.PRS_Setting_GroupBox2.Controls.Add(Me.Label34)
        Me.PRS_Setting_GroupBox2.Controls.Add(Me.PRSetting_Name_CB)
        Me.PRS_Setting_GroupBox2.Controls.Add(Me.Label33)
        Me.PRS_Setting_GroupBox2.Controls.Add(Me.PRSetting_Dated_CB)
        Me.PRS_Setting_GroupBox2.Controls.Add(Me.Panel2)
        Me.PRS_Setting_GroupBox2.Controls.Add(Me.PRSetting_TranList_CB)
        Me.PRS_Setting_GroupBox2.Controls.Add(Me.GroupBox3)
        Me.PRS_Setting_GroupBox2.Controls.Add(Me.Custom_Conditon_CB)
        Me.PRS_Setting_GroupBox2.Controls.Add(Me.De_FontSizeName_LB)
        Me.PRS_Setting_GroupBox2.Controls.Add(Me.FontSizeComboBox)
        Me.PRS_Setting_GroupBox2.Controls.Add(Me.Label117)
        Me.PRS_Setting_GroupBox2.Controls.Add(Me.FontNameComboBox)
        Me.PRS_Setting_GroupBox2.Controls.Add(Me.Label217)
        Me.PRS_Setting_GroupBox2.Controls.Add(Me.PRSetting_LBox)
        Me.PRS_Setting_GroupBox2.Controls.Add(Me.PRSet_Priority_LBName)
        Me.PRS_Setting_GroupBox2.Controls.Add(Me.PRSet_Priority_ListActual)
        Me.PRS_Setting_GroupBox2.Controls.Add(Me.PRSet_Priority_Listsorted)
        Me.PRSetting_LBox.Visible = False
        Me.PRSet_Priority_LBName.Visible = False
        Me.PRSet_Priority_ListActual.Visible = False
        Me.PRSet_Priority_Listsorted.Visible = False
        Me.PRS_Setting_GroupBox2.Controls.Add(Me.PRSetting_DG)
        Me.PRSetting_DG.Location = New System.Drawing.Point(6, 148)
        Me.PRSetting_DG.Name = "PRSetting_DG"
        Me.PRSetting_DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RPS_TableName, Me.RPS_FieldName, Me.RPS_DisplayName, Me.RPS_Priority, Me.RPS_Visible, Me.RPS_Width, Me.RPS_Total, Me.RPS_Filter, Me.RPS_Format, Me.RPS_Align, Me.RPS_Type, Me.RPS_Sumof, Me.RPS_PrnWidth, Me.RPS_LBoxName, Me.RPS_LBoxNameOption})
        Me.PRS_Setting_GroupBox2.Controls.Add(Me.PRSetting_Priority_DG)
        Me.PRSetting_Priority_DG.Location = New System.Drawing.Point(6, 332)
        Me.PRSetting_Priority_DG.Name = "PRSetting_Priority_DG"
        Me.PRSetting_Priority_DG.Size = New System.Drawing.Size(470, 130)
        Me.PRSetting_Priority_DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Pr_Priority, Me.Pr_FieldName, Me.Pr_DisplayName, Me.Pr_Visible, Me.Pr_Width, Me.Pr_Total, Me.Pr_Filter, Me.Pr_Align, Me.Pr_Type, Me.Pr_Sumof, Me.Pr_Format, Me.Pr_PrnWidth})
        Me.Pr_Priority.HeaderText = "Priority"
        Me.Pr_Priority.Name = "Pr_Priority"
        Me.Pr_FieldName.HeaderText = "FieldName"
        Me.Pr_FieldName.Name = "Pr_FieldName"
        Me.Pr_DisplayName.HeaderText = "DisplayName"
        Me.Pr_DisplayName.Name = "Pr_DisplayName"
        Me.Pr_Visible.HeaderText = "Visible"
        Me.Pr_Visible.Name = "Pr_Visible"
        Me.Pr_Width.HeaderText = "Width"
        Me.Pr_Width.Name = "Pr_Width"
        Me.Pr_Total.HeaderText = "Total"
        Me.Pr_Total.Name = "Pr_Total"
        Me.Pr_Filter.HeaderText = "Filter"
        Me.Pr_Filter.Name = "Pr_Filter"
        Me.Pr_Align.HeaderText = "Align"
        Me.Pr_Align.Name = "Pr_Align"
        Me.Pr_Type.HeaderText = "Type"
        Me.Pr_Type.Name = "Pr_Type"
        Me.Pr_Sumof.HeaderText = "Sumof"
        Me.Pr_Sumof.Name = "Pr_Sumof"
        Me.Pr_Format.HeaderText = "Format"
        Me.Pr_Format.Name = "Pr_Format"
        Me.Pr_PrnWidth.HeaderText = "PrnWidth"
        Me.Pr_PrnWidth.Name = "Pr_PrnWidth"
        Me.PRSetting_Priority_DG.Size = New System.Drawing.Size(1241, 110)
        Me.PRS_Setting_GroupBox2.Controls.Add(Me.Label35)
        Me.Label35.Location = New System.Drawing.Point(6, 545)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(110, 20)
        Me.Label35.Text = "Third Option"
        Me.PRS_Setting_GroupBox2.Controls.Add(Me.Third_Option_Main_TB)
        Me.Third_Option_Main_TB.Location = New System.Drawing.Point(122, 545)
        Me.Third_Option_Main_TB.Name = "Third_Option_Main_TB"
        Me.Third_Option_Main_TB.Size = New System.Drawing.Size(130, 21)
        Me.PRS_Setting_GroupBox2.Controls.Add(Me.Third_Option_Name_TB)
        Me.Third_Option_Name_TB.Location = New System.Drawing.Point(258, 545)
        Me.Third_Option_Name_TB.Name = "Third_Option_Name_TB"
        Me.Third_Option_Name_TB.Size = New System.Drawing.Size(130, 20)
        Me.PRS_Setting_GroupBox2.Controls.Add(Me.HideStockZero_CB)
        Me.HideStockZero_CB.Location = New System.Drawing.Point(394, 545)
        Me.HideStockZero_CB.Name = "HideStockZero_CB"
        Me.HideStockZero_CB.Size = New System.Drawing.Size(170, 20)
        Me.HideStockZero_CB.Text = "Hide Stock Zero"
        Me.PRS_Setting_GroupBox2.Controls.Add(Me.DisableFromDateControl_CB)
        Me.DisableFromDateControl_CB.Location = New System.Drawing.Point(570, 545)
        Me.DisableFromDateControl_CB.Name = "DisableFromDateControl_CB"
        Me.DisableFromDateControl_CB.Size = New System.Drawing.Size(170, 20)
        Me.DisableFromDateControl_CB.Text = "Disable From Date"
        Me.PRS_Setting_GroupBox2.Controls.Add(Me.WithoutControlofFY_CB)
        Me.WithoutControlofFY_CB.Location = New System.Drawing.Point(746, 545)
        Me.WithoutControlofFY_CB.Name = "WithoutControlofFY_CB"
        Me.WithoutControlofFY_CB.Size = New System.Drawing.Size(170, 20)
        Me.WithoutControlofFY_CB.Text = "Without Financial Year"
        Me.PRS_Setting_GroupBox2.Controls.Add(Me.SeperatePrintout_ChBox)
        Me.SeperatePrintout_ChBox.Location = New System.Drawing.Point(922, 545)
        Me.SeperatePrintout_ChBox.Name = "SeperatePrintout_ChBox"
        Me.SeperatePrintout_ChBox.Size = New System.Drawing.Size(170, 20)
        Me.SeperatePrintout_ChBox.Text = "Seperate Printout"
        Me.PRS_Setting_GroupBox2.Controls.Add(Me.Label56)
        Me.Label56.Location = New System.Drawing.Point(1098, 545)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(110, 20)
        Me.Label56.Text = "Order By"
        Me.PRS_Setting_GroupBox2.Controls.Add(Me.OrderBy_TextBox)
        Me.OrderBy_TextBox.Location = New System.Drawing.Point(6, 572)
        Me.OrderBy_TextBox.Name = "OrderBy_TextBox"
        Me.OrderBy_TextBox.Size = New System.Drawing.Size(130, 20)
        Me.PRS_Setting_GroupBox2.Controls.Add(Me.Custom_TextBox)
        Me.Custom_TextBox.Location = New System.Drawing.Point(142, 572)
        Me.Custom_TextBox.Name = "Custom_TextBox"
        Me.Custom_TextBox.Size = New System.Drawing.Size(500, 20)
        Me.PRS_Setting_GroupBox2.Controls.Add(Me.PRS_Hide_Hero_Priority_btn)
        Me.PRS_Hide_Hero_Priority_btn.Location = New System.Drawing.Point(648, 572)
        Me.PRS_Hide_Hero_Priority_btn.Name = "PRS_Hide_Hero_Priority_btn"
        Me.PRS_Hide_Hero_Priority_btn.Size = New System.Drawing.Size(100, 25)
        Me.PRS_Hide_Hero_Priority_btn.Text = "Hide Zero Priority"
        Me.PRS_Setting_GroupBox2.Controls.Add(Me.WidthHeight_ReportPD_Btn)
        Me.WidthHeight_ReportPD_Btn.Location = New System.Drawing.Point(754, 572)
        Me.WidthHeight_ReportPD_Btn.Name = "WidthHeight_ReportPD_Btn"
        Me.WidthHeight_ReportPD_Btn.Size = New System.Drawing.Size(100, 25)
        Me.WidthHeight_ReportPD_Btn.Text = "Width / Height"
    End Sub

End Class
