Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports System.Drawing.Printing
Partial Public Class Job_First_Form
    Inherits System.Windows.Forms.Form
#Region "Load"
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart11()
        Dim DataGridViewCellStyle4 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As DataGridViewCellStyle = New DataGridViewCellStyle()
        Dim resources As ComponentModel.ComponentResourceManager = New ComponentModel.ComponentResourceManager(GetType(Job_First_Form))
        DataGridViewCellStyle4.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = Color.Aqua
        DataGridViewCellStyle4.Font = New Font("Microsoft Sans Serif", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = DataGridViewTriState.True
        De_Stock_DataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle4
        De_Stock_DataGridView.RowHeadersVisible = False
        DataGridViewCellStyle5.BackColor = Color.OldLace
        De_Stock_DataGridView.RowsDefaultCellStyle = DataGridViewCellStyle5
        De_Stock_DataGridView.RowTemplate.Height = 24
        De_Stock_DataGridView.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        De_Stock_DataGridView.Size = New Size(191, 46)
        De_Stock_DataGridView.TabIndex = 120
        Item_Details_ShowDG.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Item_Details_ShowDG.Location = New Point(7, 466)
        Item_Details_ShowDG.Margin = New Padding(4, 5, 4, 5)
        Item_Details_ShowDG.Name = "Item_Details_ShowDG"
        Item_Details_ShowDG.Size = New Size(296, 52)
        Item_Details_ShowDG.TabIndex = 506
        Temp3_DateTimePicker.Font = New Font("Trebuchet MS", 9.75!, FontStyle.Bold, GraphicsUnit.Point, CType(0, Byte))
        Temp3_DateTimePicker.Format = DateTimePickerFormat.[Short]
        Temp3_DateTimePicker.Location = New Point(16, 431)
        Temp3_DateTimePicker.Margin = New Padding(4, 5, 4, 5)
        Temp3_DateTimePicker.Name = "Temp3_DateTimePicker"
        Temp3_DateTimePicker.Size = New Size(161, 23)
        Temp3_DateTimePicker.TabIndex = 507
        Temp3_DateTimePicker.TabStop = False
        Tran_Ref_Help_DataGridView.AllowUserToDeleteRows = False
        Tran_Ref_Help_DataGridView.BackgroundColor = Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Tran_Ref_Help_DataGridView.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle6.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = SystemColors.Window
        DataGridViewCellStyle6.Font = New Font("Microsoft Sans Serif", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = Color.DodgerBlue
        DataGridViewCellStyle6.SelectionForeColor = SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = DataGridViewTriState.[False]
        Tran_Ref_Help_DataGridView.DefaultCellStyle = DataGridViewCellStyle6
        Tran_Ref_Help_DataGridView.Location = New Point(1759, 93)
        Tran_Ref_Help_DataGridView.Margin = New Padding(4)
        Tran_Ref_Help_DataGridView.Name = "Tran_Ref_Help_DataGridView"
        Tran_Ref_Help_DataGridView.ReadOnly = True
        Tran_Ref_Help_DataGridView.RowHeadersVisible = False
        Tran_Ref_Help_DataGridView.SelectionMode = DataGridViewSelectionMode.FullRowSelect
        Tran_Ref_Help_DataGridView.Size = New Size(119, 94)
        Tran_Ref_Help_DataGridView.TabIndex = 508
        While_DataGrid.BackgroundColor = Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        While_DataGrid.ColumnHeadersHeightSizeMode = DataGridViewColumnHeadersHeightSizeMode.AutoSize
        While_DataGrid.Location = New Point(16, 141)
        While_DataGrid.Margin = New Padding(4, 5, 4, 5)
        While_DataGrid.Name = "While_DataGrid"
        While_DataGrid.Size = New Size(137, 52)
        While_DataGrid.TabIndex = 509
        ' Job_First_Form
        AutoScaleDimensions = New SizeF(8F, 16F)
        AutoScaleMode = AutoScaleMode.Font
        ClientSize = New Size(1604, 881)
        Controls.Add(Setting_TabControl)
        Controls.Add(TabControl1)
        Controls.Add(ProductGroupBox2)
        Controls.Add(CustListGroupBox2)
        Controls.Add(Tran_Ref_Help_DataGridView)
        Controls.Add(Temp3_DateTimePicker)
        Controls.Add(Item_Details_ShowDG)
        Controls.Add(Stock_ViewGroupBox1)
        Controls.Add(While_DataGrid)
        Font = New Font("Microsoft Sans Serif", 9.75!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
        Icon = CType(resources.GetObject("$this.Icon"), Icon)
        Margin = New Padding(4)
        Name = "Job_First_Form"
        Text = "Job"
        WindowState = FormWindowState.Maximized
        TabControl1.ResumeLayout(False)
        TabPage1.ResumeLayout(False)
        MFooter_Panel.ResumeLayout(False)
        MenuGroupBox.ResumeLayout(False)
        Total_TabControl.ResumeLayout(False)
        Total_TabPage_Total.ResumeLayout(False)
        CType(Total_Main_DG, ComponentModel.ISupportInitialize).EndInit()
        LoginPanel1.ResumeLayout(False)
        LoginPanel1.PerformLayout()
        Item_TabControl.ResumeLayout(False)
        Item_Main_TabPage.ResumeLayout(False)
        De_Item_Main_Generator_Panel.ResumeLayout(False)
        De_Item_Main_Generator_Panel.PerformLayout()
        CBListBox_Panel.ResumeLayout(False)
        CBListBox_Panel.PerformLayout()
        CType(De_Item_Main_Generator_DG, ComponentModel.ISupportInitialize).EndInit()
        Head_NO_Panel.ResumeLayout(False)
        Head_NO_Panel.PerformLayout()
        HeadCenter_Panel.ResumeLayout(False)
        HeadCenter_Panel.PerformLayout()
        CType(De_Total_DataGridView4, ComponentModel.ISupportInitialize).EndInit()
        TabControl_Name.ResumeLayout(False)
        TabControl_Customer.ResumeLayout(False)
        DE_VC_TabControl2.ResumeLayout(False)
        TabPage16.ResumeLayout(False)
        TabPage16.PerformLayout()
        De_MainGroupBox2.ResumeLayout(False)
        De_MainGroupBox2.PerformLayout()
        CType(De_Main_DataGridView, ComponentModel.ISupportInitialize).EndInit()
        TabPage17.ResumeLayout(False)
        Panel1.ResumeLayout(False)
        Panel1.PerformLayout()
        TabPage18.ResumeLayout(False)
        Panel2.ResumeLayout(False)
        Panel2.PerformLayout()
        DM_Panel1.ResumeLayout(False)
        DM_Panel1.PerformLayout()
        TabPage_CV_Add1.ResumeLayout(False)
        TabPage_CV_Add1.PerformLayout()
        Panel3.ResumeLayout(False)
        Panel3.PerformLayout()
        CustListGroupBox2.ResumeLayout(False)
        CType(Cust_DataGridView_Main, ComponentModel.ISupportInitialize).EndInit()
        CType(Cust_DataGridView, ComponentModel.ISupportInitialize).EndInit()
        ProductGroupBox2.ResumeLayout(False)
        ProductGroupBox2.PerformLayout()
        CType(De_ProductDataGridView, ComponentModel.ISupportInitialize).EndInit()
        Setting_TabControl.ResumeLayout(False)
        ProductPage.ResumeLayout(False)
        DeItem_Set_Panel3.ResumeLayout(False)
        DeItem_Set_Panel3.PerformLayout()
        CType(De_Item_Setting_DataGridView, ComponentModel.ISupportInitialize).EndInit()
        CType(De_Item_Setting_Show_BackDataGridView, ComponentModel.ISupportInitialize).EndInit()
        CType(De_Item_Setting_BackDataGridView, ComponentModel.ISupportInitialize).EndInit()
        MasterItemPage.ResumeLayout(False)
        MasterProductPanel1.ResumeLayout(False)
        MasterProductPanel1.PerformLayout()
        CType(De_MasterItem_Setup_DG, ComponentModel.ISupportInitialize).EndInit()
        CType(De_MasterItem_Setup_Saved_DG, ComponentModel.ISupportInitialize).EndInit()
        OtherMainPage.ResumeLayout(False)
        Setting_TabControl2.ResumeLayout(False)
        Setting_Main_TabPage.ResumeLayout(False)
        Setting_Main_TabPage.PerformLayout()
        Total_Help_GroupBox.ResumeLayout(False)
        Total_Help_GroupBox.PerformLayout()
        CType(De_PaymentSetupDataGridView1, ComponentModel.ISupportInitialize).EndInit()
        CType(AlbumSize_DG, ComponentModel.ISupportInitialize).EndInit()
        De_StockNoDisplay_GB.ResumeLayout(False)
        De_StockNoDisplay_GB.PerformLayout()
        GroupBox7.ResumeLayout(False)
        GroupBox7.PerformLayout()
        GrP_TCS_Setting.ResumeLayout(False)
        GrP_TCS_Setting.PerformLayout()
        AutosetPanel1.ResumeLayout(False)
        AutosetPanel1.PerformLayout()
        GroupBox6.ResumeLayout(False)
        GroupBox6.PerformLayout()
        Select_GroupBox1.ResumeLayout(False)
        Select_GroupBox1.PerformLayout()
        De_PrintDocumentGroupBox1.ResumeLayout(False)
        De_PrintDocumentGroupBox1.PerformLayout()
        CType(Type_DGView, ComponentModel.ISupportInitialize).EndInit()
        Lan_MaGroupBox11.ResumeLayout(False)
        Lan_MaGroupBox11.PerformLayout()
        GroupBox17.ResumeLayout(False)
        GroupBox17.PerformLayout()
        Setting_Add01_TabPage.ResumeLayout(False)
        TaxcSettingGroupBox2.ResumeLayout(False)
        TaxcSettingGroupBox2.PerformLayout()
        CType(DTU_ALL_DataGridView, ComponentModel.ISupportInitialize).EndInit()
        CType(MasterTaxDataGridView1, ComponentModel.ISupportInitialize).EndInit()
        CType(TaxSettingDataGridView, ComponentModel.ISupportInitialize).EndInit()
        CType(TempDataGridView1, ComponentModel.ISupportInitialize).EndInit()
        CType(PPSHOW_DataGridView, ComponentModel.ISupportInitialize).EndInit()
        De_BackGroundColorChg.ResumeLayout(False)
        De_BackGroundColorChg.PerformLayout()
        PrintText_GroupBox.ResumeLayout(False)
        PrintText_GroupBox.PerformLayout()
        CType(PTRT_DG, ComponentModel.ISupportInitialize).EndInit()
        PPInvGroupBox.ResumeLayout(False)
        PPInvGroupBox.PerformLayout()
        CType(TrnPrefixPostDG, ComponentModel.ISupportInitialize).EndInit()
        Setting_Add02_TabPage.ResumeLayout(False)
        GroupBox15.ResumeLayout(False)
        GroupBox15.PerformLayout()
        CType(CB_Show_DG, ComponentModel.ISupportInitialize).EndInit()
        CType(CB_DG, ComponentModel.ISupportInitialize).EndInit()
        CType(OtherMainSetting_DataGridView, ComponentModel.ISupportInitialize).EndInit()
        TaxTabPage.ResumeLayout(False)
        TaxTabPage.PerformLayout()
        CustomerSave_GroupBox.ResumeLayout(False)
        CustomerSave_GroupBox.PerformLayout()
        CType(Cust_Value_DataGridView_Org, ComponentModel.ISupportInitialize).EndInit()
        Setting_GroupBox1.ResumeLayout(False)
        Setting_GroupBox1.PerformLayout()
        CType(Setting_DataGridView, ComponentModel.ISupportInitialize).EndInit()
        CType(Cust_Value_DataGridView, ComponentModel.ISupportInitialize).EndInit()
        CType(VCSettingDataGridView, ComponentModel.ISupportInitialize).EndInit()
        CType(HelpDataGridView, ComponentModel.ISupportInitialize).EndInit()
        ConTotalGroupBox8.ResumeLayout(False)
        CType(GST_Tax_Consol_DataGridView1, ComponentModel.ISupportInitialize).EndInit()
        JOBMaster_Tab.ResumeLayout(False)
        DemmGroupBox2.ResumeLayout(False)
        DemmGroupBox2.PerformLayout()
        CType(Transaction_Main_DG, ComponentModel.ISupportInitialize).EndInit()
        CType(De_Main_BEnd_SettingDG, ComponentModel.ISupportInitialize).EndInit()
        CType(De_Main_BEnd_DataGridView, ComponentModel.ISupportInitialize).EndInit()
        JobPrint_Tab.ResumeLayout(False)
        PrintSetup_GroupBox.ResumeLayout(False)
        PrintSetup_GroupBox.PerformLayout()
        Print_TabControl.ResumeLayout(False)
        Print_TabPage1.ResumeLayout(False)
        CType(De_PrintSetup_Main_DataGridView1, ComponentModel.ISupportInitialize).EndInit()
        Print_TabPage2.ResumeLayout(False)
        CType(De_Itm_Pr_DataGridView, ComponentModel.ISupportInitialize).EndInit()
        Print_TabPage3.ResumeLayout(False)
        CType(De_Pr_VC_DataGridView1, ComponentModel.ISupportInitialize).EndInit()
        CType(PrintSetup_DataGridView_Show, ComponentModel.ISupportInitialize).EndInit()
        CType(PrintSetupFormat_DataGridView_Show, ComponentModel.ISupportInitialize).EndInit()
        Stock_ViewGroupBox1.ResumeLayout(False)
        CType(De_Stock_DataGridView, ComponentModel.ISupportInitialize).EndInit()
        CType(Item_Details_ShowDG, ComponentModel.ISupportInitialize).EndInit()
        CType(Tran_Ref_Help_DataGridView, ComponentModel.ISupportInitialize).EndInit()
        CType(While_DataGrid, ComponentModel.ISupportInitialize).EndInit()
        ResumeLayout(False)

    End Sub
#End Region


End Class
