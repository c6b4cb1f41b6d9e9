Partial Class ProductVsCustomer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProductVsCustomer))
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.Clone_GroupBox = New System.Windows.Forms.GroupBox()
        Me.Clone_GroupBox_Close_Btn = New System.Windows.Forms.Button()
        Me.Clone_Closing_Btn = New System.Windows.Forms.Button()
        Me.Clone_Format_Btn = New System.Windows.Forms.Button()
        Me.YearMonth_ComboBox = New System.Windows.Forms.ComboBox()
        Me.pv_monthyear_dtp = New System.Windows.Forms.DateTimePicker()
        Me.MonthStkControl_CBx = New System.Windows.Forms.CheckBox()
        Me.PV_Panel = New System.Windows.Forms.Panel()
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
        Me.Label51 = New System.Windows.Forms.Label()
        Me.De_Name_TB = New System.Windows.Forms.TextBox()
        Me.Cust_ID = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Refresh_PVS = New System.Windows.Forms.Button()
        Me.Clone_Pvs = New System.Windows.Forms.Button()
        Me.pvShow_Button = New System.Windows.Forms.Button()
        Me.Save_PVS = New System.Windows.Forms.Button()
        Me.Cancel_RMSS = New System.Windows.Forms.Button()
        Me.New_RMSS = New System.Windows.Forms.Button()
        Me.RM_Setting_View = New System.Windows.Forms.Button()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.Sale_Panel = New System.Windows.Forms.Panel()
        Me.Report_Control_GroupBox2 = New System.Windows.Forms.Panel()
        Me.RP_Exp_XLSX_Mail = New System.Windows.Forms.Button()
        Me.RP_GridViewButton = New System.Windows.Forms.Button()
        Me.MonthRadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RP_Exp_XLSX = New System.Windows.Forms.Button()
        Me.RP_SettingButton = New System.Windows.Forms.Button()
        Me.RP_GraphButton = New System.Windows.Forms.Button()
        Me.DayRadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RP_CopyButton = New System.Windows.Forms.Button()
        Me.Print_Btn = New System.Windows.Forms.Button()
        Me.PrintView_Btn = New System.Windows.Forms.Button()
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
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.Re_Copy_Rpt_LB = New System.Windows.Forms.Label()
        Me.Temp4_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Rpt_LoginName_ComboBox = New System.Windows.Forms.ComboBox()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.RP_Report_Select_ComboBox = New System.Windows.Forms.ComboBox()
        Me.RP_To_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.To_Label = New System.Windows.Forms.Label()
        Me.RP_From_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.From_Label = New System.Windows.Forms.Label()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.Report_01_TabPage = New System.Windows.Forms.TabPage()
        Me.InOut_DG = New System.Windows.Forms.DataGridView()
        Me.IO_IN_Date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IO_IN_No = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IO_IN_Remark = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IO_IN_Qty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IO_OUT_Date = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IO_OUT_No = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IO_OUT_Remark = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IO_OUT_Qty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Report_02_TabPage = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.TabPage8 = New System.Windows.Forms.TabPage()
        Me.TabPage9 = New System.Windows.Forms.TabPage()
        Me.TabPage10 = New System.Windows.Forms.TabPage()
        Me.TabPage11 = New System.Windows.Forms.TabPage()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.TabPage13 = New System.Windows.Forms.TabPage()
        Me.TabPage14 = New System.Windows.Forms.TabPage()
        Me.TabPage15 = New System.Windows.Forms.TabPage()
        Me.Setting_DC_GroupBox = New System.Windows.Forms.GroupBox()
        Me.Equal_Item_Qty_Cbx = New System.Windows.Forms.CheckBox()
        Me.SearchProductNameAnyPart_CB = New System.Windows.Forms.CheckBox()
        Me.OtherSet_Panel = New System.Windows.Forms.Panel()
        Me.Search_CVNameAnyPart_CB = New System.Windows.Forms.CheckBox()
        Me.De_RD_Customer = New System.Windows.Forms.CheckBox()
        Me.Set_Main_LB = New System.Windows.Forms.Label()
        Me.De_RD_Vendor = New System.Windows.Forms.CheckBox()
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
        Me.ToolTip_ALL = New System.Windows.Forms.ToolTip(Me.components)
        Me.All_ProductGroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CloseProdutView_Btn = New System.Windows.Forms.Button()
        Me.ALL_ProductDataGridView = New System.Windows.Forms.DataGridView()
        Me.ALL_Search_Text = New System.Windows.Forms.TextBox()
        Me.CustListGroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CustomerList_Close_Button = New System.Windows.Forms.Button()
        Me.HelpCVDataGridView = New System.Windows.Forms.DataGridView()
        Me.Cust_DataGridView_Main = New System.Windows.Forms.DataGridView()
        Me.Cust_DataGridView = New System.Windows.Forms.DataGridView()
        Me.NewDataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Setting_Report_GroupBox = New System.Windows.Forms.GroupBox()
        Me.Close_PRS_Btn = New System.Windows.Forms.Button()
        Me.SettingTabControl = New System.Windows.Forms.TabControl()
        Me.Set_Report01TabPage = New System.Windows.Forms.TabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.PRSetting_Vend_RdBtn = New System.Windows.Forms.RadioButton()
        Me.Set_Outward_CheckedListBox = New System.Windows.Forms.CheckedListBox()
        Me.PRSetting_Cust_RdBtn = New System.Windows.Forms.RadioButton()
        Me.PRSetting_Name_CB = New System.Windows.Forms.ComboBox()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Load_Other_XmlFile_Btn = New System.Windows.Forms.Button()
        Me.SaveOtherXML_CheckBox = New System.Windows.Forms.CheckBox()
        Me.ComboBox_Other_XML_File = New System.Windows.Forms.ComboBox()
        Me.Set_Inward_CheckedListBox = New System.Windows.Forms.CheckedListBox()
        Me.Save_PRS_Btn = New System.Windows.Forms.Button()
        Me.Remove_PRS_Btn = New System.Windows.Forms.Button()
        Me.Set_Report02TabPage = New System.Windows.Forms.TabPage()
        Me.Help_Pv_Btn = New System.Windows.Forms.Button()
        Me.Help_RichTextBox = New System.Windows.Forms.RichTextBox()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.Clone_GroupBox.SuspendLayout()
        Me.PV_Panel.SuspendLayout()
        CType(Me.Pvc_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.Sale_Panel.SuspendLayout()
        Me.Report_Control_GroupBox2.SuspendLayout()
        Me.RP_Filter_GroupBox9.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.Report_01_TabPage.SuspendLayout()
        CType(Me.InOut_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Setting_DC_GroupBox.SuspendLayout()
        Me.OtherSet_Panel.SuspendLayout()
        Me.LoginPanel1.SuspendLayout()
        Me.All_ProductGroupBox2.SuspendLayout()
        CType(Me.ALL_ProductDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustListGroupBox2.SuspendLayout()
        CType(Me.HelpCVDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cust_DataGridView_Main, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cust_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NewDataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Setting_Report_GroupBox.SuspendLayout()
        Me.SettingTabControl.SuspendLayout()
        Me.Set_Report01TabPage.SuspendLayout()
        Me.Panel2.SuspendLayout()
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
        Me.TabControl1.Location = New System.Drawing.Point(176, 27)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1261, 468)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Clone_GroupBox)
        Me.TabPage1.Controls.Add(Me.pv_monthyear_dtp)
        Me.TabPage1.Controls.Add(Me.MonthStkControl_CBx)
        Me.TabPage1.Controls.Add(Me.PV_Panel)
        Me.TabPage1.Controls.Add(Me.Label51)
        Me.TabPage1.Controls.Add(Me.De_Name_TB)
        Me.TabPage1.Controls.Add(Me.Cust_ID)
        Me.TabPage1.Controls.Add(Me.Panel1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1253, 442)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Product Vs Customer"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Clone_GroupBox
        '
        Me.Clone_GroupBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Clone_GroupBox.Controls.Add(Me.Clone_GroupBox_Close_Btn)
        Me.Clone_GroupBox.Controls.Add(Me.Clone_Closing_Btn)
        Me.Clone_GroupBox.Controls.Add(Me.Clone_Format_Btn)
        Me.Clone_GroupBox.Controls.Add(Me.YearMonth_ComboBox)
        Me.Clone_GroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clone_GroupBox.Location = New System.Drawing.Point(942, 110)
        Me.Clone_GroupBox.Name = "Clone_GroupBox"
        Me.Clone_GroupBox.Size = New System.Drawing.Size(165, 156)
        Me.Clone_GroupBox.TabIndex = 532
        Me.Clone_GroupBox.TabStop = False
        Me.Clone_GroupBox.Text = "Clone"
        Me.Clone_GroupBox.Visible = False
        '
        'Clone_GroupBox_Close_Btn
        '
        Me.Clone_GroupBox_Close_Btn.BackColor = System.Drawing.Color.Red
        Me.Clone_GroupBox_Close_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clone_GroupBox_Close_Btn.ForeColor = System.Drawing.Color.White
        Me.Clone_GroupBox_Close_Btn.Location = New System.Drawing.Point(141, 4)
        Me.Clone_GroupBox_Close_Btn.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Clone_GroupBox_Close_Btn.Name = "Clone_GroupBox_Close_Btn"
        Me.Clone_GroupBox_Close_Btn.Size = New System.Drawing.Size(25, 25)
        Me.Clone_GroupBox_Close_Btn.TabIndex = 409
        Me.Clone_GroupBox_Close_Btn.Tag = "New"
        Me.Clone_GroupBox_Close_Btn.Text = "X"
        Me.Clone_GroupBox_Close_Btn.UseVisualStyleBackColor = False
        '
        'Clone_Closing_Btn
        '
        Me.Clone_Closing_Btn.Location = New System.Drawing.Point(11, 104)
        Me.Clone_Closing_Btn.Name = "Clone_Closing_Btn"
        Me.Clone_Closing_Btn.Size = New System.Drawing.Size(136, 29)
        Me.Clone_Closing_Btn.TabIndex = 2
        Me.Clone_Closing_Btn.Text = "With Closing"
        Me.Clone_Closing_Btn.UseVisualStyleBackColor = True
        '
        'Clone_Format_Btn
        '
        Me.Clone_Format_Btn.Location = New System.Drawing.Point(11, 69)
        Me.Clone_Format_Btn.Name = "Clone_Format_Btn"
        Me.Clone_Format_Btn.Size = New System.Drawing.Size(133, 29)
        Me.Clone_Format_Btn.TabIndex = 1
        Me.Clone_Format_Btn.Text = "Format"
        Me.Clone_Format_Btn.UseVisualStyleBackColor = True
        '
        'YearMonth_ComboBox
        '
        Me.YearMonth_ComboBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.YearMonth_ComboBox.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.YearMonth_ComboBox.FormattingEnabled = True
        Me.YearMonth_ComboBox.Location = New System.Drawing.Point(10, 34)
        Me.YearMonth_ComboBox.Name = "YearMonth_ComboBox"
        Me.YearMonth_ComboBox.Size = New System.Drawing.Size(134, 28)
        Me.YearMonth_ComboBox.TabIndex = 0
        '
        'pv_monthyear_dtp
        '
        Me.pv_monthyear_dtp.CustomFormat = "yyyy.MM"
        Me.pv_monthyear_dtp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pv_monthyear_dtp.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.pv_monthyear_dtp.Location = New System.Drawing.Point(592, 66)
        Me.pv_monthyear_dtp.Name = "pv_monthyear_dtp"
        Me.pv_monthyear_dtp.Size = New System.Drawing.Size(97, 21)
        Me.pv_monthyear_dtp.TabIndex = 531
        '
        'MonthStkControl_CBx
        '
        Me.MonthStkControl_CBx.AutoSize = True
        Me.MonthStkControl_CBx.Location = New System.Drawing.Point(716, 70)
        Me.MonthStkControl_CBx.Name = "MonthStkControl_CBx"
        Me.MonthStkControl_CBx.Size = New System.Drawing.Size(123, 17)
        Me.MonthStkControl_CBx.TabIndex = 530
        Me.MonthStkControl_CBx.Text = "Month Stock Control"
        Me.MonthStkControl_CBx.UseVisualStyleBackColor = True
        '
        'PV_Panel
        '
        Me.PV_Panel.Controls.Add(Me.ListboxM)
        Me.PV_Panel.Controls.Add(Me.Pvc_DG)
        Me.PV_Panel.Location = New System.Drawing.Point(3, 101)
        Me.PV_Panel.Name = "PV_Panel"
        Me.PV_Panel.Size = New System.Drawing.Size(952, 300)
        Me.PV_Panel.TabIndex = 529
        '
        'ListboxM
        '
        Me.ListboxM.FormattingEnabled = True
        Me.ListboxM.Location = New System.Drawing.Point(713, 182)
        Me.ListboxM.Name = "ListboxM"
        Me.ListboxM.Size = New System.Drawing.Size(120, 95)
        Me.ListboxM.TabIndex = 1
        Me.ListboxM.Visible = False
        '
        'Pvc_DG
        '
        Me.Pvc_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Pvc_DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.pv_priority, Me.pv_product_code, Me.pv_Description, Me.pv_description2, Me.pv_mmyyyy, Me.pv_stockcontrol, Me.pv_stockcontrolNo, Me.pv_opening, Me.pv_inward, Me.pv_outward, Me.pv_closing, Me.pv_view})
        Me.Pvc_DG.Location = New System.Drawing.Point(3, 3)
        Me.Pvc_DG.Name = "Pvc_DG"
        Me.Pvc_DG.Size = New System.Drawing.Size(930, 145)
        Me.Pvc_DG.TabIndex = 0
        '
        'pv_priority
        '
        Me.pv_priority.HeaderText = "Priority"
        Me.pv_priority.Name = "pv_priority"
        Me.pv_priority.Width = 70
        '
        'pv_product_code
        '
        Me.pv_product_code.HeaderText = "Code"
        Me.pv_product_code.Name = "pv_product_code"
        Me.pv_product_code.ReadOnly = True
        '
        'pv_Description
        '
        Me.pv_Description.HeaderText = "Description"
        Me.pv_Description.Name = "pv_Description"
        Me.pv_Description.ReadOnly = True
        Me.pv_Description.Width = 200
        '
        'pv_description2
        '
        Me.pv_description2.HeaderText = "Descrition 2"
        Me.pv_description2.Name = "pv_description2"
        Me.pv_description2.ReadOnly = True
        Me.pv_description2.Width = 200
        '
        'pv_mmyyyy
        '
        Me.pv_mmyyyy.HeaderText = "Month Year"
        Me.pv_mmyyyy.Name = "pv_mmyyyy"
        Me.pv_mmyyyy.ReadOnly = True
        Me.pv_mmyyyy.Visible = False
        '
        'pv_stockcontrol
        '
        Me.pv_stockcontrol.HeaderText = "Stock Control"
        Me.pv_stockcontrol.Name = "pv_stockcontrol"
        Me.pv_stockcontrol.Width = 80
        '
        'pv_stockcontrolNo
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.pv_stockcontrolNo.DefaultCellStyle = DataGridViewCellStyle1
        Me.pv_stockcontrolNo.HeaderText = "Month Cutoff  Qty"
        Me.pv_stockcontrolNo.Name = "pv_stockcontrolNo"
        Me.pv_stockcontrolNo.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.pv_stockcontrolNo.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'pv_opening
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.pv_opening.DefaultCellStyle = DataGridViewCellStyle2
        Me.pv_opening.HeaderText = "Opening"
        Me.pv_opening.Name = "pv_opening"
        '
        'pv_inward
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.pv_inward.DefaultCellStyle = DataGridViewCellStyle3
        Me.pv_inward.HeaderText = "Inward"
        Me.pv_inward.Name = "pv_inward"
        Me.pv_inward.ReadOnly = True
        '
        'pv_outward
        '
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.pv_outward.DefaultCellStyle = DataGridViewCellStyle4
        Me.pv_outward.HeaderText = "Out ward"
        Me.pv_outward.Name = "pv_outward"
        Me.pv_outward.ReadOnly = True
        '
        'pv_closing
        '
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.pv_closing.DefaultCellStyle = DataGridViewCellStyle5
        Me.pv_closing.HeaderText = "Closing"
        Me.pv_closing.Name = "pv_closing"
        Me.pv_closing.ReadOnly = True
        '
        'pv_view
        '
        Me.pv_view.HeaderText = "View "
        Me.pv_view.Name = "pv_view"
        Me.pv_view.Text = "Show"
        Me.pv_view.UseColumnTextForButtonValue = True
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(11, 70)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(72, 16)
        Me.Label51.TabIndex = 527
        Me.Label51.Text = "Name && ID"
        '
        'De_Name_TB
        '
        Me.De_Name_TB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.De_Name_TB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_Name_TB.Location = New System.Drawing.Point(101, 66)
        Me.De_Name_TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.De_Name_TB.Name = "De_Name_TB"
        Me.De_Name_TB.Size = New System.Drawing.Size(370, 22)
        Me.De_Name_TB.TabIndex = 526
        '
        'Cust_ID
        '
        Me.Cust_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cust_ID.Location = New System.Drawing.Point(477, 64)
        Me.Cust_ID.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Cust_ID.Name = "Cust_ID"
        Me.Cust_ID.ReadOnly = True
        Me.Cust_ID.Size = New System.Drawing.Size(76, 22)
        Me.Cust_ID.TabIndex = 528
        Me.Cust_ID.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DarkGray
        Me.Panel1.Controls.Add(Me.Help_Pv_Btn)
        Me.Panel1.Controls.Add(Me.Refresh_PVS)
        Me.Panel1.Controls.Add(Me.Clone_Pvs)
        Me.Panel1.Controls.Add(Me.pvShow_Button)
        Me.Panel1.Controls.Add(Me.Save_PVS)
        Me.Panel1.Controls.Add(Me.Cancel_RMSS)
        Me.Panel1.Controls.Add(Me.New_RMSS)
        Me.Panel1.Controls.Add(Me.RM_Setting_View)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(3, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1247, 55)
        Me.Panel1.TabIndex = 445
        '
        'Refresh_PVS
        '
        Me.Refresh_PVS.Font = New System.Drawing.Font("Microsoft Tai Le", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Refresh_PVS.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Refresh_PVS.Location = New System.Drawing.Point(246, 1)
        Me.Refresh_PVS.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Refresh_PVS.Name = "Refresh_PVS"
        Me.Refresh_PVS.Size = New System.Drawing.Size(50, 50)
        Me.Refresh_PVS.TabIndex = 378
        Me.Refresh_PVS.Tag = "Grid"
        Me.Refresh_PVS.Text = "Refresh"
        Me.Refresh_PVS.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Refresh_PVS.UseVisualStyleBackColor = True
        '
        'Clone_Pvs
        '
        Me.Clone_Pvs.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clone_Pvs.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Clone_Pvs.Location = New System.Drawing.Point(128, 1)
        Me.Clone_Pvs.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Clone_Pvs.Name = "Clone_Pvs"
        Me.Clone_Pvs.Size = New System.Drawing.Size(50, 50)
        Me.Clone_Pvs.TabIndex = 377
        Me.Clone_Pvs.Tag = "Grid"
        Me.Clone_Pvs.Text = "Clone"
        Me.Clone_Pvs.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Clone_Pvs.UseVisualStyleBackColor = True
        '
        'pvShow_Button
        '
        Me.pvShow_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pvShow_Button.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.pvShow_Button.Location = New System.Drawing.Point(507, 3)
        Me.pvShow_Button.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.pvShow_Button.Name = "pvShow_Button"
        Me.pvShow_Button.Size = New System.Drawing.Size(50, 50)
        Me.pvShow_Button.TabIndex = 376
        Me.pvShow_Button.Tag = "Grid"
        Me.pvShow_Button.Text = "Show"
        Me.pvShow_Button.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.pvShow_Button.UseVisualStyleBackColor = True
        Me.pvShow_Button.Visible = False
        '
        'Save_PVS
        '
        Me.Save_PVS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save_PVS.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Save_PVS.Location = New System.Drawing.Point(68, 1)
        Me.Save_PVS.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Save_PVS.Name = "Save_PVS"
        Me.Save_PVS.Size = New System.Drawing.Size(50, 50)
        Me.Save_PVS.TabIndex = 365
        Me.Save_PVS.Tag = "Grid"
        Me.Save_PVS.Text = "Save"
        Me.Save_PVS.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Save_PVS.UseVisualStyleBackColor = True
        '
        'Cancel_RMSS
        '
        Me.Cancel_RMSS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cancel_RMSS.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Cancel_RMSS.Location = New System.Drawing.Point(600, 2)
        Me.Cancel_RMSS.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Cancel_RMSS.Name = "Cancel_RMSS"
        Me.Cancel_RMSS.Size = New System.Drawing.Size(50, 50)
        Me.Cancel_RMSS.TabIndex = 365
        Me.Cancel_RMSS.Tag = "Grid"
        Me.Cancel_RMSS.Text = "Cancel"
        Me.Cancel_RMSS.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Cancel_RMSS.UseVisualStyleBackColor = True
        Me.Cancel_RMSS.Visible = False
        '
        'New_RMSS
        '
        Me.New_RMSS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.New_RMSS.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.New_RMSS.Location = New System.Drawing.Point(12, 1)
        Me.New_RMSS.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.New_RMSS.Name = "New_RMSS"
        Me.New_RMSS.Size = New System.Drawing.Size(50, 50)
        Me.New_RMSS.TabIndex = 373
        Me.New_RMSS.Tag = "Grid"
        Me.New_RMSS.Text = "New"
        Me.New_RMSS.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.New_RMSS.UseVisualStyleBackColor = True
        '
        'RM_Setting_View
        '
        Me.RM_Setting_View.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RM_Setting_View.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RM_Setting_View.Location = New System.Drawing.Point(189, 1)
        Me.RM_Setting_View.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RM_Setting_View.Name = "RM_Setting_View"
        Me.RM_Setting_View.Size = New System.Drawing.Size(50, 50)
        Me.RM_Setting_View.TabIndex = 375
        Me.RM_Setting_View.Tag = "Grid"
        Me.RM_Setting_View.Text = "Setting"
        Me.RM_Setting_View.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RM_Setting_View.UseVisualStyleBackColor = True
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Sale_Panel)
        Me.TabPage2.Controls.Add(Me.TabControl2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1253, 442)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Report"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Sale_Panel
        '
        Me.Sale_Panel.Controls.Add(Me.Report_Control_GroupBox2)
        Me.Sale_Panel.Controls.Add(Me.RP_Filter_GroupBox9)
        Me.Sale_Panel.Controls.Add(Me.ProgressBar1)
        Me.Sale_Panel.Controls.Add(Me.Re_Copy_Rpt_LB)
        Me.Sale_Panel.Controls.Add(Me.Temp4_DateTimePicker)
        Me.Sale_Panel.Controls.Add(Me.Rpt_LoginName_ComboBox)
        Me.Sale_Panel.Controls.Add(Me.Label179)
        Me.Sale_Panel.Controls.Add(Me.RP_Report_Select_ComboBox)
        Me.Sale_Panel.Controls.Add(Me.RP_To_DateTimePicker)
        Me.Sale_Panel.Controls.Add(Me.To_Label)
        Me.Sale_Panel.Controls.Add(Me.RP_From_DateTimePicker)
        Me.Sale_Panel.Controls.Add(Me.From_Label)
        Me.Sale_Panel.Location = New System.Drawing.Point(6, 3)
        Me.Sale_Panel.Name = "Sale_Panel"
        Me.Sale_Panel.Size = New System.Drawing.Size(1263, 60)
        Me.Sale_Panel.TabIndex = 3
        '
        'Report_Control_GroupBox2
        '
        Me.Report_Control_GroupBox2.Controls.Add(Me.RP_Exp_XLSX_Mail)
        Me.Report_Control_GroupBox2.Controls.Add(Me.RP_GridViewButton)
        Me.Report_Control_GroupBox2.Controls.Add(Me.MonthRadioButton1)
        Me.Report_Control_GroupBox2.Controls.Add(Me.RP_Exp_XLSX)
        Me.Report_Control_GroupBox2.Controls.Add(Me.RP_SettingButton)
        Me.Report_Control_GroupBox2.Controls.Add(Me.RP_GraphButton)
        Me.Report_Control_GroupBox2.Controls.Add(Me.DayRadioButton2)
        Me.Report_Control_GroupBox2.Controls.Add(Me.RP_CopyButton)
        Me.Report_Control_GroupBox2.Controls.Add(Me.Print_Btn)
        Me.Report_Control_GroupBox2.Controls.Add(Me.PrintView_Btn)
        Me.Report_Control_GroupBox2.Location = New System.Drawing.Point(161, 2)
        Me.Report_Control_GroupBox2.Name = "Report_Control_GroupBox2"
        Me.Report_Control_GroupBox2.Size = New System.Drawing.Size(287, 55)
        Me.Report_Control_GroupBox2.TabIndex = 319
        '
        'RP_Exp_XLSX_Mail
        '
        Me.RP_Exp_XLSX_Mail.Enabled = False
        Me.RP_Exp_XLSX_Mail.Font = New System.Drawing.Font("Arial Narrow", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RP_Exp_XLSX_Mail.Location = New System.Drawing.Point(349, 12)
        Me.RP_Exp_XLSX_Mail.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RP_Exp_XLSX_Mail.Name = "RP_Exp_XLSX_Mail"
        Me.RP_Exp_XLSX_Mail.Size = New System.Drawing.Size(35, 35)
        Me.RP_Exp_XLSX_Mail.TabIndex = 5
        Me.RP_Exp_XLSX_Mail.Text = "Mail xlsx"
        Me.RP_Exp_XLSX_Mail.UseVisualStyleBackColor = True
        Me.RP_Exp_XLSX_Mail.Visible = False
        '
        'RP_GridViewButton
        '
        Me.RP_GridViewButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RP_GridViewButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RP_GridViewButton.Location = New System.Drawing.Point(5, 3)
        Me.RP_GridViewButton.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RP_GridViewButton.Name = "RP_GridViewButton"
        Me.RP_GridViewButton.Size = New System.Drawing.Size(50, 50)
        Me.RP_GridViewButton.TabIndex = 0
        Me.RP_GridViewButton.Tag = "Grid"
        Me.RP_GridViewButton.Text = "Grid"
        Me.RP_GridViewButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RP_GridViewButton.UseVisualStyleBackColor = True
        '
        'MonthRadioButton1
        '
        Me.MonthRadioButton1.AutoSize = True
        Me.MonthRadioButton1.Checked = True
        Me.MonthRadioButton1.Enabled = False
        Me.MonthRadioButton1.Location = New System.Drawing.Point(282, 6)
        Me.MonthRadioButton1.Margin = New System.Windows.Forms.Padding(2)
        Me.MonthRadioButton1.Name = "MonthRadioButton1"
        Me.MonthRadioButton1.Size = New System.Drawing.Size(87, 17)
        Me.MonthRadioButton1.TabIndex = 7
        Me.MonthRadioButton1.TabStop = True
        Me.MonthRadioButton1.Text = "Month Graph"
        Me.MonthRadioButton1.UseVisualStyleBackColor = True
        Me.MonthRadioButton1.Visible = False
        '
        'RP_Exp_XLSX
        '
        Me.RP_Exp_XLSX.Font = New System.Drawing.Font("Arial Narrow", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RP_Exp_XLSX.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RP_Exp_XLSX.Location = New System.Drawing.Point(111, 3)
        Me.RP_Exp_XLSX.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RP_Exp_XLSX.Name = "RP_Exp_XLSX"
        Me.RP_Exp_XLSX.Size = New System.Drawing.Size(50, 50)
        Me.RP_Exp_XLSX.TabIndex = 4
        Me.RP_Exp_XLSX.Text = "xlsx"
        Me.RP_Exp_XLSX.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RP_Exp_XLSX.UseVisualStyleBackColor = True
        '
        'RP_SettingButton
        '
        Me.RP_SettingButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RP_SettingButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RP_SettingButton.Location = New System.Drawing.Point(220, 3)
        Me.RP_SettingButton.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RP_SettingButton.Name = "RP_SettingButton"
        Me.RP_SettingButton.Size = New System.Drawing.Size(50, 50)
        Me.RP_SettingButton.TabIndex = 2
        Me.RP_SettingButton.Tag = "New"
        Me.RP_SettingButton.Text = "Setting"
        Me.RP_SettingButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RP_SettingButton.UseVisualStyleBackColor = True
        '
        'RP_GraphButton
        '
        Me.RP_GraphButton.Enabled = False
        Me.RP_GraphButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RP_GraphButton.Location = New System.Drawing.Point(340, 11)
        Me.RP_GraphButton.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RP_GraphButton.Name = "RP_GraphButton"
        Me.RP_GraphButton.Size = New System.Drawing.Size(35, 35)
        Me.RP_GraphButton.TabIndex = 3
        Me.RP_GraphButton.Text = "Graph"
        Me.RP_GraphButton.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RP_GraphButton.UseVisualStyleBackColor = True
        Me.RP_GraphButton.Visible = False
        '
        'DayRadioButton2
        '
        Me.DayRadioButton2.AutoSize = True
        Me.DayRadioButton2.Enabled = False
        Me.DayRadioButton2.Location = New System.Drawing.Point(297, 20)
        Me.DayRadioButton2.Margin = New System.Windows.Forms.Padding(2)
        Me.DayRadioButton2.Name = "DayRadioButton2"
        Me.DayRadioButton2.Size = New System.Drawing.Size(76, 17)
        Me.DayRadioButton2.TabIndex = 6
        Me.DayRadioButton2.Text = "Day Graph"
        Me.DayRadioButton2.UseVisualStyleBackColor = True
        Me.DayRadioButton2.Visible = False
        '
        'RP_CopyButton
        '
        Me.RP_CopyButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RP_CopyButton.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.RP_CopyButton.Location = New System.Drawing.Point(57, 3)
        Me.RP_CopyButton.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RP_CopyButton.Name = "RP_CopyButton"
        Me.RP_CopyButton.Size = New System.Drawing.Size(50, 50)
        Me.RP_CopyButton.TabIndex = 1
        Me.RP_CopyButton.Text = "Copy"
        Me.RP_CopyButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RP_CopyButton.UseVisualStyleBackColor = True
        '
        'Print_Btn
        '
        Me.Print_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Print_Btn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Print_Btn.Location = New System.Drawing.Point(165, 3)
        Me.Print_Btn.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Print_Btn.Name = "Print_Btn"
        Me.Print_Btn.Size = New System.Drawing.Size(50, 50)
        Me.Print_Btn.TabIndex = 4
        Me.Print_Btn.Text = "Print"
        Me.Print_Btn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Print_Btn.UseVisualStyleBackColor = True
        '
        'PrintView_Btn
        '
        Me.PrintView_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrintView_Btn.ForeColor = System.Drawing.Color.DarkOrchid
        Me.PrintView_Btn.Location = New System.Drawing.Point(400, 4)
        Me.PrintView_Btn.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.PrintView_Btn.Name = "PrintView_Btn"
        Me.PrintView_Btn.Size = New System.Drawing.Size(35, 35)
        Me.PrintView_Btn.TabIndex = 39
        Me.PrintView_Btn.Text = "Print View"
        Me.PrintView_Btn.TextAlign = System.Drawing.ContentAlignment.TopRight
        Me.PrintView_Btn.UseVisualStyleBackColor = True
        Me.PrintView_Btn.Visible = False
        '
        'RP_Filter_GroupBox9
        '
        Me.RP_Filter_GroupBox9.BackColor = System.Drawing.SystemColors.Control
        Me.RP_Filter_GroupBox9.Controls.Add(Me.ThirdFilder_CBx)
        Me.RP_Filter_GroupBox9.Controls.Add(Me.Third_Filter)
        Me.RP_Filter_GroupBox9.Controls.Add(Me.Third_CBx)
        Me.RP_Filter_GroupBox9.Controls.Add(Me.RP_ItemCode_TextBox)
        Me.RP_Filter_GroupBox9.Controls.Add(Me.RP_ItemName_TextBox)
        Me.RP_Filter_GroupBox9.Controls.Add(Me.RP_CVCode_TextBox)
        Me.RP_Filter_GroupBox9.Controls.Add(Me.RP_CVName_TextBox)
        Me.RP_Filter_GroupBox9.Controls.Add(Me.RP_ItemName_CheckBox)
        Me.RP_Filter_GroupBox9.Controls.Add(Me.RP_CVName_CheckBox)
        Me.RP_Filter_GroupBox9.Location = New System.Drawing.Point(774, -1)
        Me.RP_Filter_GroupBox9.Name = "RP_Filter_GroupBox9"
        Me.RP_Filter_GroupBox9.Size = New System.Drawing.Size(403, 97)
        Me.RP_Filter_GroupBox9.TabIndex = 482
        Me.RP_Filter_GroupBox9.TabStop = False
        Me.RP_Filter_GroupBox9.Text = "Filter"
        '
        'ThirdFilder_CBx
        '
        Me.ThirdFilder_CBx.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdFilder_CBx.FormattingEnabled = True
        Me.ThirdFilder_CBx.Location = New System.Drawing.Point(90, 65)
        Me.ThirdFilder_CBx.Name = "ThirdFilder_CBx"
        Me.ThirdFilder_CBx.Size = New System.Drawing.Size(244, 21)
        Me.ThirdFilder_CBx.TabIndex = 344
        '
        'Third_Filter
        '
        Me.Third_Filter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Third_Filter.Location = New System.Drawing.Point(278, 63)
        Me.Third_Filter.Name = "Third_Filter"
        Me.Third_Filter.ReadOnly = True
        Me.Third_Filter.Size = New System.Drawing.Size(58, 20)
        Me.Third_Filter.TabIndex = 343
        Me.Third_Filter.TabStop = False
        '
        'Third_CBx
        '
        Me.Third_CBx.AutoSize = True
        Me.Third_CBx.Location = New System.Drawing.Point(6, 67)
        Me.Third_CBx.Name = "Third_CBx"
        Me.Third_CBx.Size = New System.Drawing.Size(77, 17)
        Me.Third_CBx.TabIndex = 341
        Me.Third_CBx.Text = "Third OPtn"
        Me.Third_CBx.UseVisualStyleBackColor = True
        '
        'RP_ItemCode_TextBox
        '
        Me.RP_ItemCode_TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RP_ItemCode_TextBox.Location = New System.Drawing.Point(326, 36)
        Me.RP_ItemCode_TextBox.Name = "RP_ItemCode_TextBox"
        Me.RP_ItemCode_TextBox.ReadOnly = True
        Me.RP_ItemCode_TextBox.Size = New System.Drawing.Size(58, 20)
        Me.RP_ItemCode_TextBox.TabIndex = 340
        Me.RP_ItemCode_TextBox.TabStop = False
        '
        'RP_ItemName_TextBox
        '
        Me.RP_ItemName_TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RP_ItemName_TextBox.Location = New System.Drawing.Point(88, 36)
        Me.RP_ItemName_TextBox.Name = "RP_ItemName_TextBox"
        Me.RP_ItemName_TextBox.Size = New System.Drawing.Size(232, 20)
        Me.RP_ItemName_TextBox.TabIndex = 3
        '
        'RP_CVCode_TextBox
        '
        Me.RP_CVCode_TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RP_CVCode_TextBox.Location = New System.Drawing.Point(326, 14)
        Me.RP_CVCode_TextBox.Name = "RP_CVCode_TextBox"
        Me.RP_CVCode_TextBox.ReadOnly = True
        Me.RP_CVCode_TextBox.Size = New System.Drawing.Size(58, 20)
        Me.RP_CVCode_TextBox.TabIndex = 339
        Me.RP_CVCode_TextBox.TabStop = False
        '
        'RP_CVName_TextBox
        '
        Me.RP_CVName_TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RP_CVName_TextBox.Location = New System.Drawing.Point(88, 14)
        Me.RP_CVName_TextBox.Name = "RP_CVName_TextBox"
        Me.RP_CVName_TextBox.Size = New System.Drawing.Size(232, 20)
        Me.RP_CVName_TextBox.TabIndex = 1
        '
        'RP_ItemName_CheckBox
        '
        Me.RP_ItemName_CheckBox.AutoSize = True
        Me.RP_ItemName_CheckBox.Location = New System.Drawing.Point(6, 37)
        Me.RP_ItemName_CheckBox.Name = "RP_ItemName_CheckBox"
        Me.RP_ItemName_CheckBox.Size = New System.Drawing.Size(63, 17)
        Me.RP_ItemName_CheckBox.TabIndex = 2
        Me.RP_ItemName_CheckBox.Text = "Product"
        Me.RP_ItemName_CheckBox.UseVisualStyleBackColor = True
        '
        'RP_CVName_CheckBox
        '
        Me.RP_CVName_CheckBox.AutoSize = True
        Me.RP_CVName_CheckBox.Location = New System.Drawing.Point(6, 16)
        Me.RP_CVName_CheckBox.Name = "RP_CVName_CheckBox"
        Me.RP_CVName_CheckBox.Size = New System.Drawing.Size(70, 17)
        Me.RP_CVName_CheckBox.TabIndex = 0
        Me.RP_CVName_CheckBox.Text = "Customer"
        Me.RP_CVName_CheckBox.UseVisualStyleBackColor = True
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Location = New System.Drawing.Point(579, 7)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(161, 20)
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
        Me.Temp4_DateTimePicker.Location = New System.Drawing.Point(746, 7)
        Me.Temp4_DateTimePicker.Name = "Temp4_DateTimePicker"
        Me.Temp4_DateTimePicker.Size = New System.Drawing.Size(18, 20)
        Me.Temp4_DateTimePicker.TabIndex = 319
        Me.Temp4_DateTimePicker.Visible = False
        '
        'Rpt_LoginName_ComboBox
        '
        Me.Rpt_LoginName_ComboBox.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rpt_LoginName_ComboBox.FormattingEnabled = True
        Me.Rpt_LoginName_ComboBox.Items.AddRange(New Object() {"****"})
        Me.Rpt_LoginName_ComboBox.Location = New System.Drawing.Point(628, 7)
        Me.Rpt_LoginName_ComboBox.Name = "Rpt_LoginName_ComboBox"
        Me.Rpt_LoginName_ComboBox.Size = New System.Drawing.Size(107, 22)
        Me.Rpt_LoginName_ComboBox.TabIndex = 323
        Me.Rpt_LoginName_ComboBox.Text = "**ALL**"
        Me.Rpt_LoginName_ComboBox.Visible = False
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label179.Location = New System.Drawing.Point(460, 11)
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
        Me.RP_Report_Select_ComboBox.Location = New System.Drawing.Point(458, 30)
        Me.RP_Report_Select_ComboBox.Name = "RP_Report_Select_ComboBox"
        Me.RP_Report_Select_ComboBox.Size = New System.Drawing.Size(310, 24)
        Me.RP_Report_Select_ComboBox.TabIndex = 321
        Me.RP_Report_Select_ComboBox.Text = "General"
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
        'From_Label
        '
        Me.From_Label.AutoSize = True
        Me.From_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.From_Label.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.From_Label.Location = New System.Drawing.Point(9, 10)
        Me.From_Label.Name = "From_Label"
        Me.From_Label.Size = New System.Drawing.Size(42, 16)
        Me.From_Label.TabIndex = 319
        Me.From_Label.Text = "From"
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.Report_01_TabPage)
        Me.TabControl2.Controls.Add(Me.Report_02_TabPage)
        Me.TabControl2.Location = New System.Drawing.Point(13, 65)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(1002, 365)
        Me.TabControl2.TabIndex = 0
        '
        'Report_01_TabPage
        '
        Me.Report_01_TabPage.Controls.Add(Me.InOut_DG)
        Me.Report_01_TabPage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Report_01_TabPage.Location = New System.Drawing.Point(4, 22)
        Me.Report_01_TabPage.Name = "Report_01_TabPage"
        Me.Report_01_TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.Report_01_TabPage.Size = New System.Drawing.Size(994, 339)
        Me.Report_01_TabPage.TabIndex = 0
        Me.Report_01_TabPage.Text = "Report_01"
        Me.Report_01_TabPage.UseVisualStyleBackColor = True
        '
        'InOut_DG
        '
        Me.InOut_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.InOut_DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IO_IN_Date, Me.IO_IN_No, Me.IO_IN_Remark, Me.IO_IN_Qty, Me.IO_OUT_Date, Me.IO_OUT_No, Me.IO_OUT_Remark, Me.IO_OUT_Qty})
        Me.InOut_DG.Location = New System.Drawing.Point(15, 18)
        Me.InOut_DG.Name = "InOut_DG"
        Me.InOut_DG.ReadOnly = True
        Me.InOut_DG.Size = New System.Drawing.Size(899, 277)
        Me.InOut_DG.TabIndex = 0
        '
        'IO_IN_Date
        '
        DataGridViewCellStyle6.Format = "d"
        DataGridViewCellStyle6.NullValue = Nothing
        Me.IO_IN_Date.DefaultCellStyle = DataGridViewCellStyle6
        Me.IO_IN_Date.HeaderText = "Date"
        Me.IO_IN_Date.Name = "IO_IN_Date"
        Me.IO_IN_Date.ReadOnly = True
        Me.IO_IN_Date.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'IO_IN_No
        '
        Me.IO_IN_No.HeaderText = "Inward No"
        Me.IO_IN_No.Name = "IO_IN_No"
        Me.IO_IN_No.ReadOnly = True
        Me.IO_IN_No.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.IO_IN_No.Width = 120
        '
        'IO_IN_Remark
        '
        Me.IO_IN_Remark.HeaderText = "Remarks"
        Me.IO_IN_Remark.Name = "IO_IN_Remark"
        Me.IO_IN_Remark.ReadOnly = True
        Me.IO_IN_Remark.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'IO_IN_Qty
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.IO_IN_Qty.DefaultCellStyle = DataGridViewCellStyle7
        Me.IO_IN_Qty.HeaderText = "Qty - IN"
        Me.IO_IN_Qty.Name = "IO_IN_Qty"
        Me.IO_IN_Qty.ReadOnly = True
        Me.IO_IN_Qty.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'IO_OUT_Date
        '
        DataGridViewCellStyle8.Format = "d"
        DataGridViewCellStyle8.NullValue = Nothing
        Me.IO_OUT_Date.DefaultCellStyle = DataGridViewCellStyle8
        Me.IO_OUT_Date.HeaderText = "Date"
        Me.IO_OUT_Date.Name = "IO_OUT_Date"
        Me.IO_OUT_Date.ReadOnly = True
        Me.IO_OUT_Date.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'IO_OUT_No
        '
        Me.IO_OUT_No.HeaderText = "Outward No"
        Me.IO_OUT_No.Name = "IO_OUT_No"
        Me.IO_OUT_No.ReadOnly = True
        Me.IO_OUT_No.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.IO_OUT_No.Width = 120
        '
        'IO_OUT_Remark
        '
        Me.IO_OUT_Remark.HeaderText = "Remarks"
        Me.IO_OUT_Remark.Name = "IO_OUT_Remark"
        Me.IO_OUT_Remark.ReadOnly = True
        Me.IO_OUT_Remark.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'IO_OUT_Qty
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.IO_OUT_Qty.DefaultCellStyle = DataGridViewCellStyle9
        Me.IO_OUT_Qty.HeaderText = "Qty - Out"
        Me.IO_OUT_Qty.Name = "IO_OUT_Qty"
        Me.IO_OUT_Qty.ReadOnly = True
        Me.IO_OUT_Qty.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Report_02_TabPage
        '
        Me.Report_02_TabPage.Location = New System.Drawing.Point(4, 22)
        Me.Report_02_TabPage.Name = "Report_02_TabPage"
        Me.Report_02_TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.Report_02_TabPage.Size = New System.Drawing.Size(994, 339)
        Me.Report_02_TabPage.TabIndex = 1
        Me.Report_02_TabPage.Text = "Report_02"
        Me.Report_02_TabPage.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1253, 442)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1253, 442)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(1253, 442)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "TabPage5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(1253, 442)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "TabPage6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(1253, 442)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "TabPage7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(1253, 442)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "TabPage8"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(1253, 442)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "TabPage9"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(1253, 442)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "TabPage10"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'TabPage11
        '
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(1253, 442)
        Me.TabPage11.TabIndex = 10
        Me.TabPage11.Text = "TabPage11"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'TabPage12
        '
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(1253, 442)
        Me.TabPage12.TabIndex = 11
        Me.TabPage12.Text = "TabPage12"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'TabPage13
        '
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(1253, 442)
        Me.TabPage13.TabIndex = 12
        Me.TabPage13.Text = "TabPage13"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'TabPage14
        '
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage14.Size = New System.Drawing.Size(1253, 442)
        Me.TabPage14.TabIndex = 13
        Me.TabPage14.Text = "TabPage14"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'TabPage15
        '
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(1253, 442)
        Me.TabPage15.TabIndex = 14
        Me.TabPage15.Text = "TabPage15"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'Setting_DC_GroupBox
        '
        Me.Setting_DC_GroupBox.Controls.Add(Me.Equal_Item_Qty_Cbx)
        Me.Setting_DC_GroupBox.Controls.Add(Me.SearchProductNameAnyPart_CB)
        Me.Setting_DC_GroupBox.Location = New System.Drawing.Point(347, 395)
        Me.Setting_DC_GroupBox.Name = "Setting_DC_GroupBox"
        Me.Setting_DC_GroupBox.Size = New System.Drawing.Size(218, 90)
        Me.Setting_DC_GroupBox.TabIndex = 532
        Me.Setting_DC_GroupBox.TabStop = False
        Me.Setting_DC_GroupBox.Text = "Setting"
        Me.Setting_DC_GroupBox.Visible = False
        '
        'Equal_Item_Qty_Cbx
        '
        Me.Equal_Item_Qty_Cbx.AutoSize = True
        Me.Equal_Item_Qty_Cbx.Checked = True
        Me.Equal_Item_Qty_Cbx.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Equal_Item_Qty_Cbx.Location = New System.Drawing.Point(6, 42)
        Me.Equal_Item_Qty_Cbx.Name = "Equal_Item_Qty_Cbx"
        Me.Equal_Item_Qty_Cbx.Size = New System.Drawing.Size(165, 17)
        Me.Equal_Item_Qty_Cbx.TabIndex = 513
        Me.Equal_Item_Qty_Cbx.Text = "Equal Quantiy and Item name"
        Me.Equal_Item_Qty_Cbx.UseVisualStyleBackColor = True
        '
        'SearchProductNameAnyPart_CB
        '
        Me.SearchProductNameAnyPart_CB.AutoSize = True
        Me.SearchProductNameAnyPart_CB.Checked = True
        Me.SearchProductNameAnyPart_CB.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SearchProductNameAnyPart_CB.Location = New System.Drawing.Point(6, 19)
        Me.SearchProductNameAnyPart_CB.Name = "SearchProductNameAnyPart_CB"
        Me.SearchProductNameAnyPart_CB.Size = New System.Drawing.Size(182, 17)
        Me.SearchProductNameAnyPart_CB.TabIndex = 512
        Me.SearchProductNameAnyPart_CB.Text = "SearchProductNameAnyPart_CB"
        Me.SearchProductNameAnyPart_CB.UseVisualStyleBackColor = True
        '
        'OtherSet_Panel
        '
        Me.OtherSet_Panel.Controls.Add(Me.Search_CVNameAnyPart_CB)
        Me.OtherSet_Panel.Controls.Add(Me.De_RD_Customer)
        Me.OtherSet_Panel.Controls.Add(Me.Set_Main_LB)
        Me.OtherSet_Panel.Controls.Add(Me.De_RD_Vendor)
        Me.OtherSet_Panel.Location = New System.Drawing.Point(347, 454)
        Me.OtherSet_Panel.Name = "OtherSet_Panel"
        Me.OtherSet_Panel.Size = New System.Drawing.Size(278, 119)
        Me.OtherSet_Panel.TabIndex = 531
        Me.OtherSet_Panel.Visible = False
        '
        'Search_CVNameAnyPart_CB
        '
        Me.Search_CVNameAnyPart_CB.AutoSize = True
        Me.Search_CVNameAnyPart_CB.Checked = True
        Me.Search_CVNameAnyPart_CB.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Search_CVNameAnyPart_CB.Location = New System.Drawing.Point(35, 37)
        Me.Search_CVNameAnyPart_CB.Name = "Search_CVNameAnyPart_CB"
        Me.Search_CVNameAnyPart_CB.Size = New System.Drawing.Size(165, 17)
        Me.Search_CVNameAnyPart_CB.TabIndex = 525
        Me.Search_CVNameAnyPart_CB.Text = "Search_CVNameAnyPart_CB"
        Me.Search_CVNameAnyPart_CB.UseVisualStyleBackColor = True
        '
        'De_RD_Customer
        '
        Me.De_RD_Customer.AutoSize = True
        Me.De_RD_Customer.Checked = True
        Me.De_RD_Customer.CheckState = System.Windows.Forms.CheckState.Checked
        Me.De_RD_Customer.Location = New System.Drawing.Point(32, 59)
        Me.De_RD_Customer.Name = "De_RD_Customer"
        Me.De_RD_Customer.Size = New System.Drawing.Size(112, 17)
        Me.De_RD_Customer.TabIndex = 524
        Me.De_RD_Customer.Text = "De_RD_Customer"
        Me.De_RD_Customer.UseVisualStyleBackColor = True
        '
        'Set_Main_LB
        '
        Me.Set_Main_LB.AutoSize = True
        Me.Set_Main_LB.Location = New System.Drawing.Point(32, 119)
        Me.Set_Main_LB.Name = "Set_Main_LB"
        Me.Set_Main_LB.Size = New System.Drawing.Size(71, 13)
        Me.Set_Main_LB.TabIndex = 523
        Me.Set_Main_LB.Text = "Set_Main_LB"
        '
        'De_RD_Vendor
        '
        Me.De_RD_Vendor.AutoSize = True
        Me.De_RD_Vendor.Location = New System.Drawing.Point(32, 85)
        Me.De_RD_Vendor.Name = "De_RD_Vendor"
        Me.De_RD_Vendor.Size = New System.Drawing.Size(102, 17)
        Me.De_RD_Vendor.TabIndex = 522
        Me.De_RD_Vendor.Text = "De_RD_Vendor"
        Me.De_RD_Vendor.UseVisualStyleBackColor = True
        '
        'LoginPanel1
        '
        Me.LoginPanel1.BackColor = System.Drawing.Color.Transparent
        Me.LoginPanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LoginPanel1.Controls.Add(Me.Current_Master)
        Me.LoginPanel1.Controls.Add(Me.CategoryLB)
        Me.LoginPanel1.Controls.Add(Me.SystemNo)
        Me.LoginPanel1.Controls.Add(Me.Label22)
        Me.LoginPanel1.Controls.Add(Me.Label11)
        Me.LoginPanel1.Controls.Add(Me.Label17)
        Me.LoginPanel1.Controls.Add(Me.LoginPersonName)
        Me.LoginPanel1.Controls.Add(Me.Label41)
        Me.LoginPanel1.Controls.Add(Me.LoginTime)
        Me.LoginPanel1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoginPanel1.Location = New System.Drawing.Point(1022, 27)
        Me.LoginPanel1.Name = "LoginPanel1"
        Me.LoginPanel1.Size = New System.Drawing.Size(242, 62)
        Me.LoginPanel1.TabIndex = 480
        '
        'Current_Master
        '
        Me.Current_Master.AutoSize = True
        Me.Current_Master.Font = New System.Drawing.Font("Modern No. 20", 8.249999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Current_Master.ForeColor = System.Drawing.Color.Black
        Me.Current_Master.Location = New System.Drawing.Point(117, 21)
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
        Me.CategoryLB.Location = New System.Drawing.Point(144, 37)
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
        Me.SystemNo.Location = New System.Drawing.Point(69, 37)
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
        Me.Label22.Location = New System.Drawing.Point(92, 37)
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
        Me.Label11.Location = New System.Drawing.Point(0, 2)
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
        Me.Label17.Location = New System.Drawing.Point(0, 21)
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
        Me.LoginPersonName.Location = New System.Drawing.Point(68, 2)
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
        Me.Label41.Location = New System.Drawing.Point(0, 37)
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
        Me.LoginTime.Location = New System.Drawing.Point(68, 22)
        Me.LoginTime.Name = "LoginTime"
        Me.LoginTime.Size = New System.Drawing.Size(36, 14)
        Me.LoginTime.TabIndex = 3
        Me.LoginTime.Text = "Time :"
        '
        'ToolTip_ALL
        '
        Me.ToolTip_ALL.AutoPopDelay = 5000000
        Me.ToolTip_ALL.InitialDelay = 0
        Me.ToolTip_ALL.IsBalloon = True
        Me.ToolTip_ALL.OwnerDraw = True
        Me.ToolTip_ALL.ReshowDelay = 100
        Me.ToolTip_ALL.ShowAlways = True
        Me.ToolTip_ALL.UseAnimation = False
        '
        'All_ProductGroupBox2
        '
        Me.All_ProductGroupBox2.BackColor = System.Drawing.Color.Cyan
        Me.All_ProductGroupBox2.Controls.Add(Me.CloseProdutView_Btn)
        Me.All_ProductGroupBox2.Controls.Add(Me.ALL_ProductDataGridView)
        Me.All_ProductGroupBox2.Controls.Add(Me.ALL_Search_Text)
        Me.All_ProductGroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.All_ProductGroupBox2.Location = New System.Drawing.Point(135, 154)
        Me.All_ProductGroupBox2.Name = "All_ProductGroupBox2"
        Me.All_ProductGroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.All_ProductGroupBox2.Size = New System.Drawing.Size(214, 222)
        Me.All_ProductGroupBox2.TabIndex = 519
        Me.All_ProductGroupBox2.TabStop = False
        Me.All_ProductGroupBox2.Text = "      <<<>>> Product List"
        Me.All_ProductGroupBox2.Visible = False
        '
        'CloseProdutView_Btn
        '
        Me.CloseProdutView_Btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CloseProdutView_Btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CloseProdutView_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseProdutView_Btn.ForeColor = System.Drawing.Color.White
        Me.CloseProdutView_Btn.Location = New System.Drawing.Point(0, 0)
        Me.CloseProdutView_Btn.Name = "CloseProdutView_Btn"
        Me.CloseProdutView_Btn.Size = New System.Drawing.Size(25, 25)
        Me.CloseProdutView_Btn.TabIndex = 329
        Me.CloseProdutView_Btn.Text = "X"
        Me.CloseProdutView_Btn.UseVisualStyleBackColor = False
        '
        'ALL_ProductDataGridView
        '
        Me.ALL_ProductDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ALL_ProductDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle10.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle10.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle10.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle10.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ALL_ProductDataGridView.DefaultCellStyle = DataGridViewCellStyle10
        Me.ALL_ProductDataGridView.Location = New System.Drawing.Point(5, 58)
        Me.ALL_ProductDataGridView.Name = "ALL_ProductDataGridView"
        Me.ALL_ProductDataGridView.ReadOnly = True
        Me.ALL_ProductDataGridView.RowHeadersVisible = False
        Me.ALL_ProductDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ALL_ProductDataGridView.Size = New System.Drawing.Size(219, 89)
        Me.ALL_ProductDataGridView.TabIndex = 220
        '
        'ALL_Search_Text
        '
        Me.ALL_Search_Text.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ALL_Search_Text.Location = New System.Drawing.Point(3, 37)
        Me.ALL_Search_Text.Name = "ALL_Search_Text"
        Me.ALL_Search_Text.Size = New System.Drawing.Size(259, 18)
        Me.ALL_Search_Text.TabIndex = 325
        '
        'CustListGroupBox2
        '
        Me.CustListGroupBox2.BackColor = System.Drawing.Color.White
        Me.CustListGroupBox2.Controls.Add(Me.CustomerList_Close_Button)
        Me.CustListGroupBox2.Controls.Add(Me.HelpCVDataGridView)
        Me.CustListGroupBox2.Controls.Add(Me.Cust_DataGridView_Main)
        Me.CustListGroupBox2.Controls.Add(Me.Cust_DataGridView)
        Me.CustListGroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustListGroupBox2.Location = New System.Drawing.Point(32, 263)
        Me.CustListGroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.CustListGroupBox2.Name = "CustListGroupBox2"
        Me.CustListGroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.CustListGroupBox2.Size = New System.Drawing.Size(287, 364)
        Me.CustListGroupBox2.TabIndex = 520
        Me.CustListGroupBox2.TabStop = False
        Me.CustListGroupBox2.Text = "       >>>CV  List"
        Me.CustListGroupBox2.Visible = False
        '
        'CustomerList_Close_Button
        '
        Me.CustomerList_Close_Button.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.CustomerList_Close_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CustomerList_Close_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomerList_Close_Button.ForeColor = System.Drawing.Color.White
        Me.CustomerList_Close_Button.Location = New System.Drawing.Point(1, 1)
        Me.CustomerList_Close_Button.Name = "CustomerList_Close_Button"
        Me.CustomerList_Close_Button.Size = New System.Drawing.Size(25, 25)
        Me.CustomerList_Close_Button.TabIndex = 328
        Me.CustomerList_Close_Button.Text = "X"
        Me.CustomerList_Close_Button.UseVisualStyleBackColor = False
        '
        'HelpCVDataGridView
        '
        Me.HelpCVDataGridView.AllowUserToDeleteRows = False
        Me.HelpCVDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpCVDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.Color.DodgerBlue
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.HelpCVDataGridView.DefaultCellStyle = DataGridViewCellStyle11
        Me.HelpCVDataGridView.Location = New System.Drawing.Point(272, 41)
        Me.HelpCVDataGridView.Margin = New System.Windows.Forms.Padding(4)
        Me.HelpCVDataGridView.Name = "HelpCVDataGridView"
        Me.HelpCVDataGridView.ReadOnly = True
        Me.HelpCVDataGridView.RowHeadersVisible = False
        Me.HelpCVDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.HelpCVDataGridView.Size = New System.Drawing.Size(316, 148)
        Me.HelpCVDataGridView.TabIndex = 520
        '
        'Cust_DataGridView_Main
        '
        Me.Cust_DataGridView_Main.AllowUserToDeleteRows = False
        Me.Cust_DataGridView_Main.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Cust_DataGridView_Main.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.DodgerBlue
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Cust_DataGridView_Main.DefaultCellStyle = DataGridViewCellStyle12
        Me.Cust_DataGridView_Main.Location = New System.Drawing.Point(24, 38)
        Me.Cust_DataGridView_Main.Margin = New System.Windows.Forms.Padding(4)
        Me.Cust_DataGridView_Main.Name = "Cust_DataGridView_Main"
        Me.Cust_DataGridView_Main.ReadOnly = True
        Me.Cust_DataGridView_Main.RowHeadersVisible = False
        Me.Cust_DataGridView_Main.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Cust_DataGridView_Main.Size = New System.Drawing.Size(656, 287)
        Me.Cust_DataGridView_Main.TabIndex = 221
        '
        'Cust_DataGridView
        '
        Me.Cust_DataGridView.AllowUserToDeleteRows = False
        Me.Cust_DataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Cust_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.DodgerBlue
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Cust_DataGridView.DefaultCellStyle = DataGridViewCellStyle13
        Me.Cust_DataGridView.Location = New System.Drawing.Point(0, 29)
        Me.Cust_DataGridView.Margin = New System.Windows.Forms.Padding(4)
        Me.Cust_DataGridView.Name = "Cust_DataGridView"
        Me.Cust_DataGridView.ReadOnly = True
        Me.Cust_DataGridView.RowHeadersVisible = False
        Me.Cust_DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Cust_DataGridView.Size = New System.Drawing.Size(356, 148)
        Me.Cust_DataGridView.TabIndex = 220
        '
        'NewDataGridView2
        '
        Me.NewDataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.NewDataGridView2.Location = New System.Drawing.Point(32, 12)
        Me.NewDataGridView2.Name = "NewDataGridView2"
        Me.NewDataGridView2.ReadOnly = True
        Me.NewDataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.NewDataGridView2.Size = New System.Drawing.Size(87, 136)
        Me.NewDataGridView2.TabIndex = 518
        '
        'Setting_Report_GroupBox
        '
        Me.Setting_Report_GroupBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Setting_Report_GroupBox.Controls.Add(Me.Close_PRS_Btn)
        Me.Setting_Report_GroupBox.Controls.Add(Me.SettingTabControl)
        Me.Setting_Report_GroupBox.Location = New System.Drawing.Point(148, 121)
        Me.Setting_Report_GroupBox.Name = "Setting_Report_GroupBox"
        Me.Setting_Report_GroupBox.Size = New System.Drawing.Size(739, 377)
        Me.Setting_Report_GroupBox.TabIndex = 1
        Me.Setting_Report_GroupBox.TabStop = False
        Me.Setting_Report_GroupBox.Text = "Setting_Report"
        '
        'Close_PRS_Btn
        '
        Me.Close_PRS_Btn.BackColor = System.Drawing.Color.Red
        Me.Close_PRS_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Close_PRS_Btn.ForeColor = System.Drawing.Color.White
        Me.Close_PRS_Btn.Location = New System.Drawing.Point(709, 2)
        Me.Close_PRS_Btn.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Close_PRS_Btn.Name = "Close_PRS_Btn"
        Me.Close_PRS_Btn.Size = New System.Drawing.Size(25, 25)
        Me.Close_PRS_Btn.TabIndex = 408
        Me.Close_PRS_Btn.Tag = "New"
        Me.Close_PRS_Btn.Text = "X"
        Me.Close_PRS_Btn.UseVisualStyleBackColor = False
        '
        'SettingTabControl
        '
        Me.SettingTabControl.Controls.Add(Me.Set_Report01TabPage)
        Me.SettingTabControl.Controls.Add(Me.Set_Report02TabPage)
        Me.SettingTabControl.Location = New System.Drawing.Point(9, 27)
        Me.SettingTabControl.Name = "SettingTabControl"
        Me.SettingTabControl.SelectedIndex = 0
        Me.SettingTabControl.Size = New System.Drawing.Size(712, 344)
        Me.SettingTabControl.TabIndex = 6
        '
        'Set_Report01TabPage
        '
        Me.Set_Report01TabPage.Controls.Add(Me.Label2)
        Me.Set_Report01TabPage.Controls.Add(Me.Label1)
        Me.Set_Report01TabPage.Controls.Add(Me.Label34)
        Me.Set_Report01TabPage.Controls.Add(Me.PRSetting_Vend_RdBtn)
        Me.Set_Report01TabPage.Controls.Add(Me.Set_Outward_CheckedListBox)
        Me.Set_Report01TabPage.Controls.Add(Me.PRSetting_Cust_RdBtn)
        Me.Set_Report01TabPage.Controls.Add(Me.PRSetting_Name_CB)
        Me.Set_Report01TabPage.Controls.Add(Me.Panel2)
        Me.Set_Report01TabPage.Controls.Add(Me.Set_Inward_CheckedListBox)
        Me.Set_Report01TabPage.Controls.Add(Me.Save_PRS_Btn)
        Me.Set_Report01TabPage.Controls.Add(Me.Remove_PRS_Btn)
        Me.Set_Report01TabPage.Location = New System.Drawing.Point(4, 22)
        Me.Set_Report01TabPage.Name = "Set_Report01TabPage"
        Me.Set_Report01TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.Set_Report01TabPage.Size = New System.Drawing.Size(704, 318)
        Me.Set_Report01TabPage.TabIndex = 0
        Me.Set_Report01TabPage.Text = "Seting 01"
        Me.Set_Report01TabPage.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(236, 37)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 16)
        Me.Label2.TabIndex = 529
        Me.Label2.Text = "Outward"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(15, 37)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 16)
        Me.Label1.TabIndex = 528
        Me.Label1.Text = "Inward"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(152, 10)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(48, 16)
        Me.Label34.TabIndex = 411
        Me.Label34.Tag = "0"
        Me.Label34.Text = "Report"
        '
        'PRSetting_Vend_RdBtn
        '
        Me.PRSetting_Vend_RdBtn.AutoSize = True
        Me.PRSetting_Vend_RdBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRSetting_Vend_RdBtn.Location = New System.Drawing.Point(571, 43)
        Me.PRSetting_Vend_RdBtn.Name = "PRSetting_Vend_RdBtn"
        Me.PRSetting_Vend_RdBtn.Size = New System.Drawing.Size(59, 17)
        Me.PRSetting_Vend_RdBtn.TabIndex = 409
        Me.PRSetting_Vend_RdBtn.Text = "Vendor"
        Me.PRSetting_Vend_RdBtn.UseVisualStyleBackColor = True
        Me.PRSetting_Vend_RdBtn.Visible = False
        '
        'Set_Outward_CheckedListBox
        '
        Me.Set_Outward_CheckedListBox.FormattingEnabled = True
        Me.Set_Outward_CheckedListBox.Location = New System.Drawing.Point(239, 54)
        Me.Set_Outward_CheckedListBox.Name = "Set_Outward_CheckedListBox"
        Me.Set_Outward_CheckedListBox.Size = New System.Drawing.Size(234, 199)
        Me.Set_Outward_CheckedListBox.TabIndex = 5
        '
        'PRSetting_Cust_RdBtn
        '
        Me.PRSetting_Cust_RdBtn.AutoSize = True
        Me.PRSetting_Cust_RdBtn.Checked = True
        Me.PRSetting_Cust_RdBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRSetting_Cust_RdBtn.Location = New System.Drawing.Point(501, 43)
        Me.PRSetting_Cust_RdBtn.Name = "PRSetting_Cust_RdBtn"
        Me.PRSetting_Cust_RdBtn.Size = New System.Drawing.Size(69, 17)
        Me.PRSetting_Cust_RdBtn.TabIndex = 406
        Me.PRSetting_Cust_RdBtn.TabStop = True
        Me.PRSetting_Cust_RdBtn.Text = "Customer"
        Me.PRSetting_Cust_RdBtn.UseVisualStyleBackColor = True
        Me.PRSetting_Cust_RdBtn.Visible = False
        '
        'PRSetting_Name_CB
        '
        Me.PRSetting_Name_CB.Enabled = False
        Me.PRSetting_Name_CB.FormattingEnabled = True
        Me.PRSetting_Name_CB.Items.AddRange(New Object() {"Dated", "Otdate_1", "Otdate_2", "Otdate_3", "Otdate_4", "Otdate_5"})
        Me.PRSetting_Name_CB.Location = New System.Drawing.Point(204, 6)
        Me.PRSetting_Name_CB.MaxLength = 40
        Me.PRSetting_Name_CB.Name = "PRSetting_Name_CB"
        Me.PRSetting_Name_CB.Size = New System.Drawing.Size(377, 21)
        Me.PRSetting_Name_CB.TabIndex = 410
        Me.PRSetting_Name_CB.Text = "Customer Inward and Outward"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel2.Controls.Add(Me.Load_Other_XmlFile_Btn)
        Me.Panel2.Controls.Add(Me.SaveOtherXML_CheckBox)
        Me.Panel2.Controls.Add(Me.ComboBox_Other_XML_File)
        Me.Panel2.Location = New System.Drawing.Point(511, 90)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(374, 49)
        Me.Panel2.TabIndex = 413
        Me.Panel2.Visible = False
        '
        'Load_Other_XmlFile_Btn
        '
        Me.Load_Other_XmlFile_Btn.Location = New System.Drawing.Point(249, 1)
        Me.Load_Other_XmlFile_Btn.Name = "Load_Other_XmlFile_Btn"
        Me.Load_Other_XmlFile_Btn.Size = New System.Drawing.Size(75, 23)
        Me.Load_Other_XmlFile_Btn.TabIndex = 403
        Me.Load_Other_XmlFile_Btn.Text = "Load"
        Me.Load_Other_XmlFile_Btn.UseVisualStyleBackColor = True
        '
        'SaveOtherXML_CheckBox
        '
        Me.SaveOtherXML_CheckBox.AutoSize = True
        Me.SaveOtherXML_CheckBox.Location = New System.Drawing.Point(8, 2)
        Me.SaveOtherXML_CheckBox.Name = "SaveOtherXML_CheckBox"
        Me.SaveOtherXML_CheckBox.Size = New System.Drawing.Size(105, 17)
        Me.SaveOtherXML_CheckBox.TabIndex = 402
        Me.SaveOtherXML_CheckBox.Text = "Save Other XML"
        Me.SaveOtherXML_CheckBox.UseVisualStyleBackColor = True
        '
        'ComboBox_Other_XML_File
        '
        Me.ComboBox_Other_XML_File.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboBox_Other_XML_File.FormattingEnabled = True
        Me.ComboBox_Other_XML_File.Location = New System.Drawing.Point(10, 24)
        Me.ComboBox_Other_XML_File.Name = "ComboBox_Other_XML_File"
        Me.ComboBox_Other_XML_File.Size = New System.Drawing.Size(358, 21)
        Me.ComboBox_Other_XML_File.TabIndex = 402
        '
        'Set_Inward_CheckedListBox
        '
        Me.Set_Inward_CheckedListBox.FormattingEnabled = True
        Me.Set_Inward_CheckedListBox.Location = New System.Drawing.Point(15, 54)
        Me.Set_Inward_CheckedListBox.Name = "Set_Inward_CheckedListBox"
        Me.Set_Inward_CheckedListBox.Size = New System.Drawing.Size(205, 199)
        Me.Set_Inward_CheckedListBox.TabIndex = 4
        Me.Set_Inward_CheckedListBox.ThreeDCheckBoxes = True
        '
        'Save_PRS_Btn
        '
        Me.Save_PRS_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save_PRS_Btn.Location = New System.Drawing.Point(5, 6)
        Me.Save_PRS_Btn.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Save_PRS_Btn.Name = "Save_PRS_Btn"
        Me.Save_PRS_Btn.Size = New System.Drawing.Size(59, 23)
        Me.Save_PRS_Btn.TabIndex = 407
        Me.Save_PRS_Btn.Tag = "New"
        Me.Save_PRS_Btn.Text = "Save"
        Me.Save_PRS_Btn.UseVisualStyleBackColor = True
        '
        'Remove_PRS_Btn
        '
        Me.Remove_PRS_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Remove_PRS_Btn.Location = New System.Drawing.Point(78, 6)
        Me.Remove_PRS_Btn.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Remove_PRS_Btn.Name = "Remove_PRS_Btn"
        Me.Remove_PRS_Btn.Size = New System.Drawing.Size(63, 22)
        Me.Remove_PRS_Btn.TabIndex = 412
        Me.Remove_PRS_Btn.Tag = "New"
        Me.Remove_PRS_Btn.Text = "Remove"
        Me.Remove_PRS_Btn.UseVisualStyleBackColor = True
        Me.Remove_PRS_Btn.Visible = False
        '
        'Set_Report02TabPage
        '
        Me.Set_Report02TabPage.Location = New System.Drawing.Point(4, 22)
        Me.Set_Report02TabPage.Name = "Set_Report02TabPage"
        Me.Set_Report02TabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.Set_Report02TabPage.Size = New System.Drawing.Size(704, 318)
        Me.Set_Report02TabPage.TabIndex = 1
        Me.Set_Report02TabPage.Text = "Setting 02"
        Me.Set_Report02TabPage.UseVisualStyleBackColor = True
        '
        'Help_Pv_Btn
        '
        Me.Help_Pv_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Help_Pv_Btn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Help_Pv_Btn.Location = New System.Drawing.Point(302, 1)
        Me.Help_Pv_Btn.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Help_Pv_Btn.Name = "Help_Pv_Btn"
        Me.Help_Pv_Btn.Size = New System.Drawing.Size(50, 50)
        Me.Help_Pv_Btn.TabIndex = 379
        Me.Help_Pv_Btn.Tag = "Grid"
        Me.Help_Pv_Btn.Text = "Help"
        Me.Help_Pv_Btn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Help_Pv_Btn.UseVisualStyleBackColor = True
        '
        'Help_RichTextBox
        '
        Me.Help_RichTextBox.Location = New System.Drawing.Point(71, 191)
        Me.Help_RichTextBox.Name = "Help_RichTextBox"
        Me.Help_RichTextBox.Size = New System.Drawing.Size(521, 147)
        Me.Help_RichTextBox.TabIndex = 533
        Me.Help_RichTextBox.Text = resources.GetString("Help_RichTextBox.Text")
        Me.Help_RichTextBox.Visible = False
        '
        'ProductVsCustomer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1487, 631)
        Me.Controls.Add(Me.Help_RichTextBox)
        Me.Controls.Add(Me.Setting_Report_GroupBox)
        Me.Controls.Add(Me.All_ProductGroupBox2)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Setting_DC_GroupBox)
        Me.Controls.Add(Me.CustListGroupBox2)
        Me.Controls.Add(Me.OtherSet_Panel)
        Me.Controls.Add(Me.NewDataGridView2)
        Me.Controls.Add(Me.LoginPanel1)
        Me.Name = "ProductVsCustomer"
        Me.Text = "Product Vs Customer"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.Clone_GroupBox.ResumeLayout(False)
        Me.PV_Panel.ResumeLayout(False)
        CType(Me.Pvc_DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.Sale_Panel.ResumeLayout(False)
        Me.Sale_Panel.PerformLayout()
        Me.Report_Control_GroupBox2.ResumeLayout(False)
        Me.Report_Control_GroupBox2.PerformLayout()
        Me.RP_Filter_GroupBox9.ResumeLayout(False)
        Me.RP_Filter_GroupBox9.PerformLayout()
        Me.TabControl2.ResumeLayout(False)
        Me.Report_01_TabPage.ResumeLayout(False)
        CType(Me.InOut_DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Setting_DC_GroupBox.ResumeLayout(False)
        Me.Setting_DC_GroupBox.PerformLayout()
        Me.OtherSet_Panel.ResumeLayout(False)
        Me.OtherSet_Panel.PerformLayout()
        Me.LoginPanel1.ResumeLayout(False)
        Me.LoginPanel1.PerformLayout()
        Me.All_ProductGroupBox2.ResumeLayout(False)
        Me.All_ProductGroupBox2.PerformLayout()
        CType(Me.ALL_ProductDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CustListGroupBox2.ResumeLayout(False)
        CType(Me.HelpCVDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cust_DataGridView_Main, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cust_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NewDataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Setting_Report_GroupBox.ResumeLayout(False)
        Me.SettingTabControl.ResumeLayout(False)
        Me.Set_Report01TabPage.ResumeLayout(False)
        Me.Set_Report01TabPage.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
