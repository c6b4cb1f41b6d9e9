Partial Class Job_First_Form
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        CType(Me.De_Item_Setting_BackDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MasterItemPage.SuspendLayout()
        Me.MasterProductPanel1.SuspendLayout()
        CType(Me.De_MasterItem_Setup_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.De_MasterItem_Setup_Saved_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OtherMainPage.SuspendLayout()
        Me.Setting_TabControl2.SuspendLayout()
        Me.Setting_Main_TabPage.SuspendLayout()
        Me.Total_Help_GroupBox.SuspendLayout()
        CType(Me.De_PaymentSetupDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlbumSize_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.De_StockNoDisplay_GB.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GrP_TCS_Setting.SuspendLayout()
        Me.AutosetPanel1.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.Select_GroupBox1.SuspendLayout()
        Me.De_PrintDocumentGroupBox1.SuspendLayout()
        CType(Me.Type_DGView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Lan_MaGroupBox11.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.Setting_Add01_TabPage.SuspendLayout()
        Me.TaxcSettingGroupBox2.SuspendLayout()
        CType(Me.DTU_ALL_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MasterTaxDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TaxSettingDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TempDataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PPSHOW_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.De_BackGroundColorChg.SuspendLayout()
        Me.PrintText_GroupBox.SuspendLayout()
        CType(Me.PTRT_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PPInvGroupBox.SuspendLayout()
        CType(Me.TrnPrefixPostDG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Setting_Add02_TabPage.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.CB_Show_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CB_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OtherMainSetting_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TaxTabPage.SuspendLayout()
        Me.CustomerSave_GroupBox.SuspendLayout()
        CType(Me.Cust_Value_DataGridView_Org, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Setting_GroupBox1.SuspendLayout()
        CType(Me.Setting_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cust_Value_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VCSettingDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HelpDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ConTotalGroupBox8.SuspendLayout()
        CType(Me.GST_Tax_Consol_DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JOBMaster_Tab.SuspendLayout()
        Me.DemmGroupBox2.SuspendLayout()
        CType(Me.Transaction_Main_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.De_Main_BEnd_SettingDG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.De_Main_BEnd_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.JobPrint_Tab.SuspendLayout()
        Me.PrintSetup_GroupBox.SuspendLayout()
        Me.Print_TabControl.SuspendLayout()
        Me.Print_TabPage1.SuspendLayout()
        CType(Me.De_PrintSetup_Main_DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Print_TabPage2.SuspendLayout()
        CType(Me.De_Itm_Pr_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Print_TabPage3.SuspendLayout()
        CType(Me.De_Pr_VC_DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintSetup_DataGridView_Show, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintSetupFormat_DataGridView_Show, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Stock_ViewGroupBox1.SuspendLayout()
        CType(Me.De_Stock_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Item_Details_ShowDG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tran_Ref_Help_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.While_DataGrid, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TabControl1.Controls.Add(Me.TabPage11)
        Me.TabControl1.Controls.Add(Me.TabPage12)
        Me.TabControl1.Controls.Add(Me.TabPage13)
        Me.TabControl1.Controls.Add(Me.TabPage14)
        Me.TabControl1.Controls.Add(Me.TabPage15)
        Me.TabControl1.Location = New System.Drawing.Point(278, 13)
        Me.TabControl1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1622, 998)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.MFooter_Panel)
        Me.TabPage1.Controls.Add(Me.Total_TabControl)
        Me.TabPage1.Controls.Add(Me.LoginPanel1)
        Me.TabPage1.Controls.Add(Me.Item_TabControl)
        Me.TabPage1.Controls.Add(Me.Head_NO_Panel)
        Me.TabPage1.Controls.Add(Me.HeadCenter_Panel)
        Me.TabPage1.Controls.Add(Me.De_Total_DataGridView4)
        Me.TabPage1.Controls.Add(Me.TabControl_Name)
        Me.TabPage1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Margin = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(4)
        Me.TabPage1.Size = New System.Drawing.Size(1614, 969)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Total"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'MFooter_Panel
        '
        Me.MFooter_Panel.BackColor = System.Drawing.Color.Green
        Me.MFooter_Panel.Controls.Add(Me.MenuGroupBox)
        Me.MFooter_Panel.Location = New System.Drawing.Point(61, 686)
        Me.MFooter_Panel.Name = "MFooter_Panel"
        Me.MFooter_Panel.Size = New System.Drawing.Size(893, 50)
        Me.MFooter_Panel.TabIndex = 505
        '
        'MenuGroupBox
        '
        Me.MenuGroupBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.MenuGroupBox.Controls.Add(Me.MakeNew_Btn)
        Me.MenuGroupBox.Controls.Add(Me.NewButton)
        Me.MenuGroupBox.Controls.Add(Me.ItemFullPage_BTN)
        Me.MenuGroupBox.Controls.Add(Me.De_ControlButton)
        Me.MenuGroupBox.Controls.Add(Me.De_ReportButton)
        Me.MenuGroupBox.Controls.Add(Me.ModifyButton)
        Me.MenuGroupBox.Controls.Add(Me.De_Invoice_Type)
        Me.MenuGroupBox.Controls.Add(Me.SaveButton)
        Me.MenuGroupBox.Controls.Add(Me.PrintButton)
        Me.MenuGroupBox.Controls.Add(Me.PrintPreviewButton)
        Me.MenuGroupBox.Location = New System.Drawing.Point(25, 1)
        Me.MenuGroupBox.Name = "MenuGroupBox"
        Me.MenuGroupBox.Size = New System.Drawing.Size(518, 48)
        Me.MenuGroupBox.TabIndex = 506
        '
        'MakeNew_Btn
        '
        Me.MakeNew_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MakeNew_Btn.Location = New System.Drawing.Point(413, 2)
        Me.MakeNew_Btn.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.MakeNew_Btn.Name = "MakeNew_Btn"
        Me.MakeNew_Btn.Size = New System.Drawing.Size(40, 40)
        Me.MakeNew_Btn.TabIndex = 308
        Me.MakeNew_Btn.Tag = "Full Page"
        Me.MakeNew_Btn.Text = "Make New"
        Me.MakeNew_Btn.UseVisualStyleBackColor = True
        '
        'NewButton
        '
        Me.NewButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewButton.Location = New System.Drawing.Point(13, 2)
        Me.NewButton.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.NewButton.Name = "NewButton"
        Me.NewButton.Size = New System.Drawing.Size(40, 40)
        Me.NewButton.TabIndex = 0
        Me.NewButton.Tag = "New"
        Me.NewButton.Text = "New"
        Me.NewButton.UseVisualStyleBackColor = True
        '
        'ItemFullPage_BTN
        '
        Me.ItemFullPage_BTN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemFullPage_BTN.Location = New System.Drawing.Point(463, 2)
        Me.ItemFullPage_BTN.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ItemFullPage_BTN.Name = "ItemFullPage_BTN"
        Me.ItemFullPage_BTN.Size = New System.Drawing.Size(40, 40)
        Me.ItemFullPage_BTN.TabIndex = 307
        Me.ItemFullPage_BTN.Tag = "Full Page"
        Me.ItemFullPage_BTN.Text = "Full Page"
        Me.ItemFullPage_BTN.UseVisualStyleBackColor = True
        '
        'De_ControlButton
        '
        Me.De_ControlButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_ControlButton.Location = New System.Drawing.Point(313, 2)
        Me.De_ControlButton.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.De_ControlButton.Name = "De_ControlButton"
        Me.De_ControlButton.Size = New System.Drawing.Size(40, 40)
        Me.De_ControlButton.TabIndex = 305
        Me.De_ControlButton.Tag = "New"
        Me.De_ControlButton.Text = "Control"
        Me.De_ControlButton.UseVisualStyleBackColor = True
        '
        'De_ReportButton
        '
        Me.De_ReportButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_ReportButton.Location = New System.Drawing.Point(363, 2)
        Me.De_ReportButton.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.De_ReportButton.Name = "De_ReportButton"
        Me.De_ReportButton.Size = New System.Drawing.Size(40, 40)
        Me.De_ReportButton.TabIndex = 306
        Me.De_ReportButton.Tag = "New"
        Me.De_ReportButton.Text = "Report"
        Me.De_ReportButton.UseVisualStyleBackColor = True
        '
        'ModifyButton
        '
        Me.ModifyButton.Enabled = False
        Me.ModifyButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ModifyButton.Location = New System.Drawing.Point(63, 2)
        Me.ModifyButton.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.ModifyButton.Name = "ModifyButton"
        Me.ModifyButton.Size = New System.Drawing.Size(40, 40)
        Me.ModifyButton.TabIndex = 1
        Me.ModifyButton.Text = "Modify"
        Me.ModifyButton.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.ModifyButton.UseVisualStyleBackColor = True
        '
        'De_Invoice_Type
        '
        Me.De_Invoice_Type.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_Invoice_Type.ForeColor = System.Drawing.Color.DarkOrchid
        Me.De_Invoice_Type.Location = New System.Drawing.Point(263, 2)
        Me.De_Invoice_Type.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.De_Invoice_Type.Name = "De_Invoice_Type"
        Me.De_Invoice_Type.Size = New System.Drawing.Size(40, 40)
        Me.De_Invoice_Type.TabIndex = 39
        Me.De_Invoice_Type.Text = "Doc New"
        Me.De_Invoice_Type.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.De_Invoice_Type.UseVisualStyleBackColor = True
        '
        'SaveButton
        '
        Me.SaveButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveButton.Location = New System.Drawing.Point(113, 2)
        Me.SaveButton.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(40, 40)
        Me.SaveButton.TabIndex = 2
        Me.SaveButton.Text = "Save"
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'PrintButton
        '
        Me.PrintButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintButton.Location = New System.Drawing.Point(213, 2)
        Me.PrintButton.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.PrintButton.Name = "PrintButton"
        Me.PrintButton.Size = New System.Drawing.Size(40, 40)
        Me.PrintButton.TabIndex = 4
        Me.PrintButton.Text = "Print"
        Me.PrintButton.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PrintButton.UseVisualStyleBackColor = True
        '
        'PrintPreviewButton
        '
        Me.PrintPreviewButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintPreviewButton.Location = New System.Drawing.Point(163, 2)
        Me.PrintPreviewButton.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.PrintPreviewButton.Name = "PrintPreviewButton"
        Me.PrintPreviewButton.Size = New System.Drawing.Size(40, 40)
        Me.PrintPreviewButton.TabIndex = 3
        Me.PrintPreviewButton.Text = "Preview"
        Me.PrintPreviewButton.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.PrintPreviewButton.UseVisualStyleBackColor = True
        '
        'Total_TabControl
        '
        Me.Total_TabControl.Controls.Add(Me.Total_TabPage_Total)
        Me.Total_TabControl.Controls.Add(Me.Total_TabPage_Other)
        Me.Total_TabControl.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total_TabControl.Location = New System.Drawing.Point(171, 672)
        Me.Total_TabControl.Name = "Total_TabControl"
        Me.Total_TabControl.SelectedIndex = 0
        Me.Total_TabControl.Size = New System.Drawing.Size(406, 255)
        Me.Total_TabControl.TabIndex = 506
        '
        'Total_TabPage_Total
        '
        Me.Total_TabPage_Total.Controls.Add(Me.Total_Main_DG)
        Me.Total_TabPage_Total.Font = New System.Drawing.Font("Times New Roman", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Total_TabPage_Total.Location = New System.Drawing.Point(4, 28)
        Me.Total_TabPage_Total.Name = "Total_TabPage_Total"
        Me.Total_TabPage_Total.Padding = New System.Windows.Forms.Padding(3)
        Me.Total_TabPage_Total.Size = New System.Drawing.Size(398, 223)
        Me.Total_TabPage_Total.TabIndex = 0
        Me.Total_TabPage_Total.Text = "Total"
        Me.Total_TabPage_Total.UseVisualStyleBackColor = True
        '
        'Total_Main_DG
        '
        Me.Total_Main_DG.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Total_Main_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Total_Main_DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.TG_Name, Me.TG_PerName, Me.TG_TotalAmt, Me.TG_ADName})
        Me.Total_Main_DG.Location = New System.Drawing.Point(0, 3)
        Me.Total_Main_DG.Name = "Total_Main_DG"
        Me.Total_Main_DG.RowHeadersVisible = False
        Me.Total_Main_DG.Size = New System.Drawing.Size(395, 211)
        Me.Total_Main_DG.TabIndex = 0
        '
        'TG_Name
        '
        Me.TG_Name.HeaderText = "Name"
        Me.TG_Name.Name = "TG_Name"
        Me.TG_Name.Width = 200
        '
        'TG_PerName
        '
        Me.TG_PerName.HeaderText = "Per/ Name"
        Me.TG_PerName.Name = "TG_PerName"
        Me.TG_PerName.Width = 50
        '
        'TG_TotalAmt
        '
        Me.TG_TotalAmt.HeaderText = "Total"
        Me.TG_TotalAmt.Name = "TG_TotalAmt"
        Me.TG_TotalAmt.Width = 120
        '
        'TG_ADName
        '
        Me.TG_ADName.HeaderText = "Ad Name"
        Me.TG_ADName.Name = "TG_ADName"
        '
        'Total_TabPage_Other
        '
        Me.Total_TabPage_Other.Location = New System.Drawing.Point(4, 28)
        Me.Total_TabPage_Other.Name = "Total_TabPage_Other"
        Me.Total_TabPage_Other.Padding = New System.Windows.Forms.Padding(3)
        Me.Total_TabPage_Other.Size = New System.Drawing.Size(398, 223)
        Me.Total_TabPage_Other.TabIndex = 1
        Me.Total_TabPage_Other.Text = "Other"
        Me.Total_TabPage_Other.UseVisualStyleBackColor = True
        '
        'LoginPanel1
        '
        Me.LoginPanel1.BackColor = System.Drawing.Color.Transparent
        Me.LoginPanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LoginPanel1.Controls.Add(Me.FormListNo_LB)
        Me.LoginPanel1.Controls.Add(Me.Current_Master)
        Me.LoginPanel1.Controls.Add(Me.CategoryLB)
        Me.LoginPanel1.Controls.Add(Me.SystemNo)
        Me.LoginPanel1.Controls.Add(Me.Label22)
        Me.LoginPanel1.Controls.Add(Me.Label11)
        Me.LoginPanel1.Controls.Add(Me.Label17)
        Me.LoginPanel1.Controls.Add(Me.LoginPersonName)
        Me.LoginPanel1.Controls.Add(Me.Label41)
        Me.LoginPanel1.Controls.Add(Me.LoginTime)
        Me.LoginPanel1.Font = New System.Drawing.Font("Maiandra GD", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoginPanel1.ForeColor = System.Drawing.Color.Black
        Me.LoginPanel1.Location = New System.Drawing.Point(731, 790)
        Me.LoginPanel1.Margin = New System.Windows.Forms.Padding(4)
        Me.LoginPanel1.Name = "LoginPanel1"
        Me.LoginPanel1.Size = New System.Drawing.Size(349, 45)
        Me.LoginPanel1.TabIndex = 497
        Me.LoginPanel1.Visible = False
        '
        'FormListNo_LB
        '
        Me.FormListNo_LB.AutoSize = True
        Me.FormListNo_LB.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormListNo_LB.ForeColor = System.Drawing.Color.Black
        Me.FormListNo_LB.Location = New System.Drawing.Point(267, 29)
        Me.FormListNo_LB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.FormListNo_LB.Name = "FormListNo_LB"
        Me.FormListNo_LB.Size = New System.Drawing.Size(74, 14)
        Me.FormListNo_LB.TabIndex = 240
        Me.FormListNo_LB.Text = "FormListIndex"
        '
        'Current_Master
        '
        Me.Current_Master.AutoSize = True
        Me.Current_Master.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Current_Master.ForeColor = System.Drawing.Color.Black
        Me.Current_Master.Location = New System.Drawing.Point(176, 14)
        Me.Current_Master.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Current_Master.Name = "Current_Master"
        Me.Current_Master.Size = New System.Drawing.Size(77, 14)
        Me.Current_Master.TabIndex = 237
        Me.Current_Master.Text = "Current_Master"
        '
        'CategoryLB
        '
        Me.CategoryLB.AutoSize = True
        Me.CategoryLB.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CategoryLB.ForeColor = System.Drawing.Color.Black
        Me.CategoryLB.Location = New System.Drawing.Point(191, 29)
        Me.CategoryLB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CategoryLB.Name = "CategoryLB"
        Me.CategoryLB.Size = New System.Drawing.Size(59, 14)
        Me.CategoryLB.TabIndex = 7
        Me.CategoryLB.Text = "CategoryLB"
        '
        'SystemNo
        '
        Me.SystemNo.AutoSize = True
        Me.SystemNo.BackColor = System.Drawing.Color.Transparent
        Me.SystemNo.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SystemNo.ForeColor = System.Drawing.Color.Black
        Me.SystemNo.Location = New System.Drawing.Point(96, 28)
        Me.SystemNo.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.SystemNo.Name = "SystemNo"
        Me.SystemNo.Size = New System.Drawing.Size(12, 14)
        Me.SystemNo.TabIndex = 233
        Me.SystemNo.Text = "1"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(120, 28)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(55, 14)
        Me.Label22.TabIndex = 6
        Me.Label22.Text = "Cagtegory.:"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(3, -2)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(68, 14)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Login Name :"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(4, 14)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(69, 14)
        Me.Label17.TabIndex = 1
        Me.Label17.Text = "Login Time  :"
        '
        'LoginPersonName
        '
        Me.LoginPersonName.AutoSize = True
        Me.LoginPersonName.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoginPersonName.ForeColor = System.Drawing.Color.Black
        Me.LoginPersonName.Location = New System.Drawing.Point(95, -1)
        Me.LoginPersonName.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LoginPersonName.Name = "LoginPersonName"
        Me.LoginPersonName.Size = New System.Drawing.Size(68, 14)
        Me.LoginPersonName.TabIndex = 2
        Me.LoginPersonName.Text = "Login Name :"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(4, 28)
        Me.Label41.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(68, 14)
        Me.Label41.TabIndex = 4
        Me.Label41.Text = "System No.   :"
        '
        'LoginTime
        '
        Me.LoginTime.AutoSize = True
        Me.LoginTime.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoginTime.ForeColor = System.Drawing.Color.Black
        Me.LoginTime.Location = New System.Drawing.Point(95, 15)
        Me.LoginTime.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LoginTime.Name = "LoginTime"
        Me.LoginTime.Size = New System.Drawing.Size(36, 14)
        Me.LoginTime.TabIndex = 3
        Me.LoginTime.Text = "Time :"
        '
        'Item_TabControl
        '
        Me.Item_TabControl.Alignment = System.Windows.Forms.TabAlignment.Left
        Me.Item_TabControl.Controls.Add(Me.Item_Main_TabPage)
        Me.Item_TabControl.Controls.Add(Me.Item_Addl_TabPage)
        Me.Item_TabControl.Location = New System.Drawing.Point(0, 444)
        Me.Item_TabControl.Multiline = True
        Me.Item_TabControl.Name = "Item_TabControl"
        Me.Item_TabControl.SelectedIndex = 0
        Me.Item_TabControl.Size = New System.Drawing.Size(819, 224)
        Me.Item_TabControl.TabIndex = 504
        '
        'Item_Main_TabPage
        '
        Me.Item_Main_TabPage.Controls.Add(Me.De_Item_Main_Generator_Panel)
        Me.Item_Main_TabPage.Location = New System.Drawing.Point(25, 4)
        Me.Item_Main_TabPage.Name = "Item_Main_TabPage"
        Me.Item_Main_TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.Item_Main_TabPage.Size = New System.Drawing.Size(790, 216)
        Me.Item_Main_TabPage.TabIndex = 0
        Me.Item_Main_TabPage.Text = "Product"
        Me.Item_Main_TabPage.UseVisualStyleBackColor = True
        '
        'De_Item_Main_Generator_Panel
        '
        Me.De_Item_Main_Generator_Panel.Controls.Add(Me.CBListBox_Panel)
        Me.De_Item_Main_Generator_Panel.Controls.Add(Me.CellMa)
        Me.De_Item_Main_Generator_Panel.Controls.Add(Me.De_Item_Main_Generator_DG)
        Me.De_Item_Main_Generator_Panel.Controls.Add(Me.De_Item_Main_Generat_ListBox_DataType)
        Me.De_Item_Main_Generator_Panel.Controls.Add(Me.De_Item_Main_Generat_ListBox)
        Me.De_Item_Main_Generator_Panel.Location = New System.Drawing.Point(4, 7)
        Me.De_Item_Main_Generator_Panel.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.De_Item_Main_Generator_Panel.Name = "De_Item_Main_Generator_Panel"
        Me.De_Item_Main_Generator_Panel.Size = New System.Drawing.Size(750, 202)
        Me.De_Item_Main_Generator_Panel.TabIndex = 500
        '
        'CBListBox_Panel
        '
        Me.CBListBox_Panel.BackColor = System.Drawing.Color.Maroon
        Me.CBListBox_Panel.Controls.Add(Me.CBListBox_Close_Lbl)
        Me.CBListBox_Panel.Controls.Add(Me.CBListBox_LBox)
        Me.CBListBox_Panel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBListBox_Panel.Location = New System.Drawing.Point(780, 52)
        Me.CBListBox_Panel.Margin = New System.Windows.Forms.Padding(4)
        Me.CBListBox_Panel.Name = "CBListBox_Panel"
        Me.CBListBox_Panel.Size = New System.Drawing.Size(132, 111)
        Me.CBListBox_Panel.TabIndex = 478
        Me.CBListBox_Panel.Visible = False
        '
        'CBListBox_Close_Lbl
        '
        Me.CBListBox_Close_Lbl.AutoSize = True
        Me.CBListBox_Close_Lbl.BackColor = System.Drawing.Color.White
        Me.CBListBox_Close_Lbl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CBListBox_Close_Lbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CBListBox_Close_Lbl.ForeColor = System.Drawing.Color.Red
        Me.CBListBox_Close_Lbl.Location = New System.Drawing.Point(109, 0)
        Me.CBListBox_Close_Lbl.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.CBListBox_Close_Lbl.Name = "CBListBox_Close_Lbl"
        Me.CBListBox_Close_Lbl.Size = New System.Drawing.Size(17, 17)
        Me.CBListBox_Close_Lbl.TabIndex = 469
        Me.CBListBox_Close_Lbl.Text = "X"
        '
        'CBListBox_LBox
        '
        Me.CBListBox_LBox.FormattingEnabled = True
        Me.CBListBox_LBox.ItemHeight = 15
        Me.CBListBox_LBox.Location = New System.Drawing.Point(13, 14)
        Me.CBListBox_LBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CBListBox_LBox.Name = "CBListBox_LBox"
        Me.CBListBox_LBox.Size = New System.Drawing.Size(95, 64)
        Me.CBListBox_LBox.TabIndex = 0
        '
        'CellMa
        '
        Me.CellMa.BackColor = System.Drawing.Color.Black
        Me.CellMa.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CellMa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellMa.ForeColor = System.Drawing.Color.White
        Me.CellMa.Location = New System.Drawing.Point(273, 175)
        Me.CellMa.Margin = New System.Windows.Forms.Padding(3, 5, 3, 5)
        Me.CellMa.Name = "CellMa"
        Me.CellMa.Size = New System.Drawing.Size(147, 15)
        Me.CellMa.TabIndex = 21
        Me.CellMa.Visible = False
        '
        'De_Item_Main_Generator_DG
        '
        Me.De_Item_Main_Generator_DG.BackgroundColor = System.Drawing.Color.Black
        Me.De_Item_Main_Generator_DG.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.Color.DarkTurquoise
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_Item_Main_Generator_DG.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.De_Item_Main_Generator_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.De_Item_Main_Generator_DG.DefaultCellStyle = DataGridViewCellStyle13
        Me.De_Item_Main_Generator_DG.EnableHeadersVisualStyles = False
        Me.De_Item_Main_Generator_DG.GridColor = System.Drawing.Color.DeepSkyBlue
        Me.De_Item_Main_Generator_DG.Location = New System.Drawing.Point(0, 0)
        Me.De_Item_Main_Generator_DG.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.De_Item_Main_Generator_DG.Name = "De_Item_Main_Generator_DG"
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.Color.DarkTurquoise
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_Item_Main_Generator_DG.RowHeadersDefaultCellStyle = DataGridViewCellStyle14
        Me.De_Item_Main_Generator_DG.RowHeadersWidth = 51
        Me.De_Item_Main_Generator_DG.Size = New System.Drawing.Size(699, 156)
        Me.De_Item_Main_Generator_DG.TabIndex = 0
        '
        'De_Item_Main_Generat_ListBox_DataType
        '
        Me.De_Item_Main_Generat_ListBox_DataType.BackColor = System.Drawing.Color.LightSeaGreen
        Me.De_Item_Main_Generat_ListBox_DataType.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_Item_Main_Generat_ListBox_DataType.FormattingEnabled = True
        Me.De_Item_Main_Generat_ListBox_DataType.ItemHeight = 16
        Me.De_Item_Main_Generat_ListBox_DataType.Location = New System.Drawing.Point(409, 46)
        Me.De_Item_Main_Generat_ListBox_DataType.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.De_Item_Main_Generat_ListBox_DataType.Name = "De_Item_Main_Generat_ListBox_DataType"
        Me.De_Item_Main_Generat_ListBox_DataType.Size = New System.Drawing.Size(221, 148)
        Me.De_Item_Main_Generat_ListBox_DataType.TabIndex = 266
        '
        'De_Item_Main_Generat_ListBox
        '
        Me.De_Item_Main_Generat_ListBox.BackColor = System.Drawing.Color.LightSeaGreen
        Me.De_Item_Main_Generat_ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_Item_Main_Generat_ListBox.FormattingEnabled = True
        Me.De_Item_Main_Generat_ListBox.ItemHeight = 16
        Me.De_Item_Main_Generat_ListBox.Location = New System.Drawing.Point(32, 80)
        Me.De_Item_Main_Generat_ListBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.De_Item_Main_Generat_ListBox.Name = "De_Item_Main_Generat_ListBox"
        Me.De_Item_Main_Generat_ListBox.Size = New System.Drawing.Size(251, 148)
        Me.De_Item_Main_Generat_ListBox.TabIndex = 268
        '
        'Item_Addl_TabPage
        '
        Me.Item_Addl_TabPage.Location = New System.Drawing.Point(25, 4)
        Me.Item_Addl_TabPage.Name = "Item_Addl_TabPage"
        Me.Item_Addl_TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.Item_Addl_TabPage.Size = New System.Drawing.Size(790, 216)
        Me.Item_Addl_TabPage.TabIndex = 1
        Me.Item_Addl_TabPage.Text = "Add/Less"
        Me.Item_Addl_TabPage.UseVisualStyleBackColor = True
        '
        'Head_NO_Panel
        '
        Me.Head_NO_Panel.AutoScroll = True
        Me.Head_NO_Panel.Controls.Add(Me.TranNo_Next_Btn)
        Me.Head_NO_Panel.Controls.Add(Me.TranNo_Previous_Btn)
        Me.Head_NO_Panel.Controls.Add(Me.CurserRestTextBox)
        Me.Head_NO_Panel.Controls.Add(Me.De_No)
        Me.Head_NO_Panel.Controls.Add(Me.De_Dated)
        Me.Head_NO_Panel.Controls.Add(Me.Label7)
        Me.Head_NO_Panel.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Head_NO_Panel.Location = New System.Drawing.Point(4, 7)
        Me.Head_NO_Panel.Name = "Head_NO_Panel"
        Me.Head_NO_Panel.Size = New System.Drawing.Size(395, 48)
        Me.Head_NO_Panel.TabIndex = 503
        '
        'TranNo_Next_Btn
        '
        Me.TranNo_Next_Btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TranNo_Next_Btn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.TranNo_Next_Btn.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TranNo_Next_Btn.ForeColor = System.Drawing.Color.White
        Me.TranNo_Next_Btn.Location = New System.Drawing.Point(199, 9)
        Me.TranNo_Next_Btn.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TranNo_Next_Btn.Name = "TranNo_Next_Btn"
        Me.TranNo_Next_Btn.Size = New System.Drawing.Size(26, 26)
        Me.TranNo_Next_Btn.TabIndex = 494
        Me.TranNo_Next_Btn.Text = ">"
        Me.TranNo_Next_Btn.UseVisualStyleBackColor = False
        '
        'TranNo_Previous_Btn
        '
        Me.TranNo_Previous_Btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TranNo_Previous_Btn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.TranNo_Previous_Btn.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TranNo_Previous_Btn.ForeColor = System.Drawing.Color.White
        Me.TranNo_Previous_Btn.Location = New System.Drawing.Point(44, 10)
        Me.TranNo_Previous_Btn.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TranNo_Previous_Btn.Name = "TranNo_Previous_Btn"
        Me.TranNo_Previous_Btn.Size = New System.Drawing.Size(26, 26)
        Me.TranNo_Previous_Btn.TabIndex = 493
        Me.TranNo_Previous_Btn.Text = "<"
        Me.TranNo_Previous_Btn.UseVisualStyleBackColor = False
        '
        'CurserRestTextBox
        '
        Me.CurserRestTextBox.BackColor = System.Drawing.Color.OrangeRed
        Me.CurserRestTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CurserRestTextBox.Cursor = System.Windows.Forms.Cursors.NoMoveVert
        Me.CurserRestTextBox.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CurserRestTextBox.ForeColor = System.Drawing.Color.White
        Me.CurserRestTextBox.Location = New System.Drawing.Point(4, 10)
        Me.CurserRestTextBox.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CurserRestTextBox.Name = "CurserRestTextBox"
        Me.CurserRestTextBox.ReadOnly = True
        Me.CurserRestTextBox.Size = New System.Drawing.Size(38, 26)
        Me.CurserRestTextBox.TabIndex = 490
        Me.CurserRestTextBox.Text = "No. :"
        '
        'De_No
        '
        Me.De_No.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.De_No.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.De_No.Font = New System.Drawing.Font("Times New Roman", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_No.ForeColor = System.Drawing.Color.Black
        Me.De_No.Location = New System.Drawing.Point(76, 6)
        Me.De_No.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.De_No.Name = "De_No"
        Me.De_No.Size = New System.Drawing.Size(117, 32)
        Me.De_No.TabIndex = 489
        Me.De_No.TabStop = False
        Me.De_No.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'De_Dated
        '
        Me.De_Dated.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_Dated.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.De_Dated.Location = New System.Drawing.Point(264, 10)
        Me.De_Dated.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.De_Dated.Name = "De_Dated"
        Me.De_Dated.Size = New System.Drawing.Size(119, 26)
        Me.De_Dated.TabIndex = 491
        Me.De_Dated.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label7.Location = New System.Drawing.Point(238, 13)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(24, 19)
        Me.Label7.TabIndex = 492
        Me.Label7.Text = "Dt"
        '
        'HeadCenter_Panel
        '
        Me.HeadCenter_Panel.Controls.Add(Me.DocumentType_CB)
        Me.HeadCenter_Panel.Controls.Add(Me.Label43)
        Me.HeadCenter_Panel.Controls.Add(Me.InterStateorLocal_TB)
        Me.HeadCenter_Panel.Controls.Add(Me.Label6)
        Me.HeadCenter_Panel.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HeadCenter_Panel.Location = New System.Drawing.Point(404, 3)
        Me.HeadCenter_Panel.Name = "HeadCenter_Panel"
        Me.HeadCenter_Panel.Size = New System.Drawing.Size(489, 53)
        Me.HeadCenter_Panel.TabIndex = 502
        '
        'DocumentType_CB
        '
        Me.DocumentType_CB.FormattingEnabled = True
        Me.DocumentType_CB.Items.AddRange(New Object() {"INVOICE", "CREDIT NOTE", "DEBIT NOTE"})
        Me.DocumentType_CB.Location = New System.Drawing.Point(215, 4)
        Me.DocumentType_CB.Name = "DocumentType_CB"
        Me.DocumentType_CB.Size = New System.Drawing.Size(121, 23)
        Me.DocumentType_CB.TabIndex = 503
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(117, 7)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(92, 15)
        Me.Label43.TabIndex = 502
        Me.Label43.Text = "Document Type"
        '
        'InterStateorLocal_TB
        '
        Me.InterStateorLocal_TB.AutoSize = True
        Me.InterStateorLocal_TB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterStateorLocal_TB.ForeColor = System.Drawing.Color.Black
        Me.InterStateorLocal_TB.Location = New System.Drawing.Point(4, 3)
        Me.InterStateorLocal_TB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.InterStateorLocal_TB.Name = "InterStateorLocal_TB"
        Me.InterStateorLocal_TB.Size = New System.Drawing.Size(73, 15)
        Me.InterStateorLocal_TB.TabIndex = 501
        Me.InterStateorLocal_TB.Text = "Intra State"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.DarkBlue
        Me.Label6.Location = New System.Drawing.Point(371, 3)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 19)
        Me.Label6.TabIndex = 488
        Me.Label6.Text = "No. :"
        '
        'De_Total_DataGridView4
        '
        Me.De_Total_DataGridView4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.De_Total_DataGridView4.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.Raised
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle15.BackColor = System.Drawing.Color.Black
        DataGridViewCellStyle15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle15.ForeColor = System.Drawing.Color.White
        DataGridViewCellStyle15.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle15.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle15.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_Total_DataGridView4.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle15
        Me.De_Total_DataGridView4.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.De_Total_DataGridView4.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.De_Tot_Gross_Total, Me.De_Tot_Qty, Me.De_Tot_Basic, Me.De_Tot_Disc_1, Me.De_Tot_Disc_2, Me.De_Tot_Disc_3, Me.De_Tot_Adjust, Me.De_Tot_Disc, Me.De_Tot_Total_Amount, Me.De_Tot_Tax1, Me.De_Tot_Tax2, Me.De_Tot_Tax3, Me.De_Tot_Tax4, Me.De_Tot_Tax5, Me.De_Tot_Total_Tax, Me.De_Tot_Recover_Amt, Me.De_Tot_Rounded, Me.De_Tot_MRP, Me.De_Tot_GA_Add, Me.De_Tot_Save, Me.De_Tot_Paid, Me.De_Tot_Bal, Me.De_Tot_GA_Round, Me.De_Tot_Int_Extra_1, Me.De_Tot_Int_Extra_2, Me.De_Tot_Kgs, Me.De_Tot_Products, Me.De_Tot_TCS_Percent, Me.De_Tot_TCS, Me.De_Tot_GrossWithoutTCS, Me.De_Tot_Dec_Gross_Total, Me.De_Tot_SumTax1_2_3, Me.De_Tot_SumTax_4_5, Me.De_Tot_Bil_Profit})
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle16.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle16.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle16.SelectionBackColor = System.Drawing.Color.Aqua
        DataGridViewCellStyle16.SelectionForeColor = System.Drawing.Color.Red
        DataGridViewCellStyle16.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.De_Total_DataGridView4.DefaultCellStyle = DataGridViewCellStyle16
        Me.De_Total_DataGridView4.EnableHeadersVisualStyles = False
        Me.De_Total_DataGridView4.GridColor = System.Drawing.Color.Black
        Me.De_Total_DataGridView4.Location = New System.Drawing.Point(936, 2)
        Me.De_Total_DataGridView4.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Total_DataGridView4.Name = "De_Total_DataGridView4"
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle17.BackColor = System.Drawing.Color.Aquamarine
        DataGridViewCellStyle17.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle17.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle17.SelectionBackColor = System.Drawing.Color.Aqua
        DataGridViewCellStyle17.SelectionForeColor = System.Drawing.Color.DarkRed
        DataGridViewCellStyle17.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.De_Total_DataGridView4.RowHeadersDefaultCellStyle = DataGridViewCellStyle17
        Me.De_Total_DataGridView4.RowHeadersVisible = False
        Me.De_Total_DataGridView4.RowTemplate.Height = 24
        Me.De_Total_DataGridView4.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.De_Total_DataGridView4.Size = New System.Drawing.Size(412, 60)
        Me.De_Total_DataGridView4.TabIndex = 493
        Me.De_Total_DataGridView4.TabStop = False
        '
        'De_Tot_Gross_Total
        '
        Me.De_Tot_Gross_Total.HeaderText = "Gross Amount"
        Me.De_Tot_Gross_Total.Name = "De_Tot_Gross_Total"
        Me.De_Tot_Gross_Total.Width = 85
        '
        'De_Tot_Qty
        '
        Me.De_Tot_Qty.HeaderText = "Qty"
        Me.De_Tot_Qty.Name = "De_Tot_Qty"
        Me.De_Tot_Qty.Width = 70
        '
        'De_Tot_Basic
        '
        Me.De_Tot_Basic.HeaderText = "Basic"
        Me.De_Tot_Basic.Name = "De_Tot_Basic"
        Me.De_Tot_Basic.Width = 80
        '
        'De_Tot_Disc_1
        '
        Me.De_Tot_Disc_1.HeaderText = "Disc_1"
        Me.De_Tot_Disc_1.Name = "De_Tot_Disc_1"
        Me.De_Tot_Disc_1.Width = 70
        '
        'De_Tot_Disc_2
        '
        Me.De_Tot_Disc_2.HeaderText = "Disc_2"
        Me.De_Tot_Disc_2.Name = "De_Tot_Disc_2"
        Me.De_Tot_Disc_2.Width = 70
        '
        'De_Tot_Disc_3
        '
        Me.De_Tot_Disc_3.HeaderText = "Disc_3"
        Me.De_Tot_Disc_3.Name = "De_Tot_Disc_3"
        Me.De_Tot_Disc_3.Width = 70
        '
        'De_Tot_Adjust
        '
        Me.De_Tot_Adjust.HeaderText = "Adjust"
        Me.De_Tot_Adjust.Name = "De_Tot_Adjust"
        Me.De_Tot_Adjust.Width = 70
        '
        'De_Tot_Disc
        '
        Me.De_Tot_Disc.HeaderText = "Discount"
        Me.De_Tot_Disc.Name = "De_Tot_Disc"
        Me.De_Tot_Disc.Width = 70
        '
        'De_Tot_Total_Amount
        '
        Me.De_Tot_Total_Amount.HeaderText = "Total Amount"
        Me.De_Tot_Total_Amount.Name = "De_Tot_Total_Amount"
        Me.De_Tot_Total_Amount.Width = 80
        '
        'De_Tot_Tax1
        '
        Me.De_Tot_Tax1.HeaderText = "Tax1"
        Me.De_Tot_Tax1.Name = "De_Tot_Tax1"
        Me.De_Tot_Tax1.Width = 70
        '
        'De_Tot_Tax2
        '
        Me.De_Tot_Tax2.HeaderText = "Tax2"
        Me.De_Tot_Tax2.Name = "De_Tot_Tax2"
        Me.De_Tot_Tax2.Width = 70
        '
        'De_Tot_Tax3
        '
        Me.De_Tot_Tax3.HeaderText = "Tax3"
        Me.De_Tot_Tax3.Name = "De_Tot_Tax3"
        Me.De_Tot_Tax3.Width = 70
        '
        'De_Tot_Tax4
        '
        Me.De_Tot_Tax4.HeaderText = "Tax4"
        Me.De_Tot_Tax4.Name = "De_Tot_Tax4"
        Me.De_Tot_Tax4.Width = 70
        '
        'De_Tot_Tax5
        '
        Me.De_Tot_Tax5.HeaderText = "Tax5"
        Me.De_Tot_Tax5.Name = "De_Tot_Tax5"
        Me.De_Tot_Tax5.Width = 70
        '
        'De_Tot_Total_Tax
        '
        Me.De_Tot_Total_Tax.HeaderText = "Total Tax"
        Me.De_Tot_Total_Tax.Name = "De_Tot_Total_Tax"
        Me.De_Tot_Total_Tax.ReadOnly = True
        Me.De_Tot_Total_Tax.Width = 80
        '
        'De_Tot_Recover_Amt
        '
        Me.De_Tot_Recover_Amt.HeaderText = "Recover Amt"
        Me.De_Tot_Recover_Amt.Name = "De_Tot_Recover_Amt"
        Me.De_Tot_Recover_Amt.ReadOnly = True
        Me.De_Tot_Recover_Amt.Width = 80
        '
        'De_Tot_Rounded
        '
        Me.De_Tot_Rounded.HeaderText = "Round"
        Me.De_Tot_Rounded.Name = "De_Tot_Rounded"
        Me.De_Tot_Rounded.Width = 70
        '
        'De_Tot_MRP
        '
        Me.De_Tot_MRP.HeaderText = "MRP"
        Me.De_Tot_MRP.Name = "De_Tot_MRP"
        Me.De_Tot_MRP.Width = 50
        '
        'De_Tot_GA_Add
        '
        Me.De_Tot_GA_Add.HeaderText = "GA-Add"
        Me.De_Tot_GA_Add.Name = "De_Tot_GA_Add"
        Me.De_Tot_GA_Add.Width = 50
        '
        'De_Tot_Save
        '
        Me.De_Tot_Save.HeaderText = "Save"
        Me.De_Tot_Save.Name = "De_Tot_Save"
        Me.De_Tot_Save.Width = 50
        '
        'De_Tot_Paid
        '
        Me.De_Tot_Paid.HeaderText = "Paid"
        Me.De_Tot_Paid.Name = "De_Tot_Paid"
        Me.De_Tot_Paid.Width = 50
        '
        'De_Tot_Bal
        '
        Me.De_Tot_Bal.HeaderText = "Bal"
        Me.De_Tot_Bal.Name = "De_Tot_Bal"
        Me.De_Tot_Bal.Width = 50
        '
        'De_Tot_GA_Round
        '
        Me.De_Tot_GA_Round.HeaderText = "GA-Round"
        Me.De_Tot_GA_Round.Name = "De_Tot_GA_Round"
        Me.De_Tot_GA_Round.Width = 85
        '
        'De_Tot_Int_Extra_1
        '
        Me.De_Tot_Int_Extra_1.HeaderText = "Int_Extra_1"
        Me.De_Tot_Int_Extra_1.Name = "De_Tot_Int_Extra_1"
        Me.De_Tot_Int_Extra_1.Width = 70
        '
        'De_Tot_Int_Extra_2
        '
        Me.De_Tot_Int_Extra_2.HeaderText = "Int_Extra_2"
        Me.De_Tot_Int_Extra_2.Name = "De_Tot_Int_Extra_2"
        Me.De_Tot_Int_Extra_2.Width = 70
        '
        'De_Tot_Kgs
        '
        Me.De_Tot_Kgs.HeaderText = "Total Kgs"
        Me.De_Tot_Kgs.Name = "De_Tot_Kgs"
        Me.De_Tot_Kgs.Width = 70
        '
        'De_Tot_Products
        '
        Me.De_Tot_Products.HeaderText = "Total Products"
        Me.De_Tot_Products.Name = "De_Tot_Products"
        Me.De_Tot_Products.Width = 70
        '
        'De_Tot_TCS_Percent
        '
        Me.De_Tot_TCS_Percent.HeaderText = "TCS %"
        Me.De_Tot_TCS_Percent.Name = "De_Tot_TCS_Percent"
        '
        'De_Tot_TCS
        '
        Me.De_Tot_TCS.HeaderText = "TCS"
        Me.De_Tot_TCS.Name = "De_Tot_TCS"
        '
        'De_Tot_GrossWithoutTCS
        '
        Me.De_Tot_GrossWithoutTCS.HeaderText = "Gross -TCS"
        Me.De_Tot_GrossWithoutTCS.Name = "De_Tot_GrossWithoutTCS"
        '
        'De_Tot_Dec_Gross_Total
        '
        Me.De_Tot_Dec_Gross_Total.HeaderText = "D_Gross"
        Me.De_Tot_Dec_Gross_Total.Name = "De_Tot_Dec_Gross_Total"
        '
        'De_Tot_SumTax1_2_3
        '
        Me.De_Tot_SumTax1_2_3.HeaderText = "SumTax 1 2 3"
        Me.De_Tot_SumTax1_2_3.Name = "De_Tot_SumTax1_2_3"
        '
        'De_Tot_SumTax_4_5
        '
        Me.De_Tot_SumTax_4_5.HeaderText = "SumTax_4_5"
        Me.De_Tot_SumTax_4_5.Name = "De_Tot_SumTax_4_5"
        '
        'De_Tot_Bil_Profit
        '
        Me.De_Tot_Bil_Profit.HeaderText = "Bill Profit"
        Me.De_Tot_Bil_Profit.Name = "De_Tot_Bil_Profit"
        '
        'TabControl_Name
        '
        Me.TabControl_Name.Alignment = System.Windows.Forms.TabAlignment.Left
        Me.TabControl_Name.Controls.Add(Me.TabControl_Customer)
        Me.TabControl_Name.Controls.Add(Me.TabPage_CV_Add1)
        Me.TabControl_Name.Location = New System.Drawing.Point(0, 56)
        Me.TabControl_Name.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TabControl_Name.Multiline = True
        Me.TabControl_Name.Name = "TabControl_Name"
        Me.TabControl_Name.SelectedIndex = 0
        Me.TabControl_Name.Size = New System.Drawing.Size(1498, 304)
        Me.TabControl_Name.TabIndex = 496
        '
        'TabControl_Customer
        '
        Me.TabControl_Customer.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.TabControl_Customer.Controls.Add(Me.DE_VC_TabControl2)
        Me.TabControl_Customer.Controls.Add(Me.DM_Panel1)
        Me.TabControl_Customer.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl_Customer.Location = New System.Drawing.Point(25, 4)
        Me.TabControl_Customer.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TabControl_Customer.Name = "TabControl_Customer"
        Me.TabControl_Customer.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TabControl_Customer.Size = New System.Drawing.Size(1469, 296)
        Me.TabControl_Customer.TabIndex = 0
        Me.TabControl_Customer.Text = "Address Tab"
        '
        'DE_VC_TabControl2
        '
        Me.DE_VC_TabControl2.Controls.Add(Me.TabPage16)
        Me.DE_VC_TabControl2.Controls.Add(Me.TabPage17)
        Me.DE_VC_TabControl2.Controls.Add(Me.TabPage18)
        Me.DE_VC_TabControl2.Location = New System.Drawing.Point(0, 0)
        Me.DE_VC_TabControl2.Name = "DE_VC_TabControl2"
        Me.DE_VC_TabControl2.SelectedIndex = 0
        Me.DE_VC_TabControl2.Size = New System.Drawing.Size(1242, 377)
        Me.DE_VC_TabControl2.TabIndex = 508
        '
        'TabPage16
        '
        Me.TabPage16.BackColor = System.Drawing.Color.Gainsboro
        Me.TabPage16.Controls.Add(Me.CountryTB)
        Me.TabPage16.Controls.Add(Me.TextBox5)
        Me.TabPage16.Controls.Add(Me.Label16)
        Me.TabPage16.Controls.Add(Me.Ref_Help_ListBox)
        Me.TabPage16.Controls.Add(Me.Label51)
        Me.TabPage16.Controls.Add(Me.Bal_TextBox)
        Me.TabPage16.Controls.Add(Me.De_MainGroupBox2)
        Me.TabPage16.Controls.Add(Me.De_Name_TB)
        Me.TabPage16.Controls.Add(Me.Label147)
        Me.TabPage16.Controls.Add(Me.J_MobileNo)
        Me.TabPage16.Controls.Add(Me.Label52)
        Me.TabPage16.Controls.Add(Me.Cust_Update_Button)
        Me.TabPage16.Controls.Add(Me.Label127)
        Me.TabPage16.Controls.Add(Me.Cust_ID)
        Me.TabPage16.Controls.Add(Me.Label60)
        Me.TabPage16.Controls.Add(Me.CityTB)
        Me.TabPage16.Controls.Add(Me.J_GSTNo)
        Me.TabPage16.Controls.Add(Me.Label114)
        Me.TabPage16.Controls.Add(Me.Label26)
        Me.TabPage16.Controls.Add(Me.Label113)
        Me.TabPage16.Controls.Add(Me.J_Address)
        Me.TabPage16.Controls.Add(Me.Label125)
        Me.TabPage16.Controls.Add(Me.ZipTB)
        Me.TabPage16.Controls.Add(Me.Label124)
        Me.TabPage16.Controls.Add(Me.StateTB)
    End Sub

End Class
