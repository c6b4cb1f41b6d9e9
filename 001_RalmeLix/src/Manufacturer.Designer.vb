Partial Class Manufacturer
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle54 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle55 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle56 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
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
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.RawMateralSet_GroupBox = New System.Windows.Forms.GroupBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Save_RMSS = New System.Windows.Forms.Button()
        Me.Cancel_RMSS = New System.Windows.Forms.Button()
        Me.New_RMSS = New System.Windows.Forms.Button()
        Me.RM_Setting_View = New System.Windows.Forms.Button()
        Me.RMFM_DG = New System.Windows.Forms.DataGridView()
        Me.MethodAvil_Label = New System.Windows.Forms.Label()
        Me.FM_DG = New System.Windows.Forms.DataGridView()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.RM_RM_UOM_TB = New System.Windows.Forms.TextBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.RM_RM_WasteQty_TB = New System.Windows.Forms.TextBox()
        Me.RM_Method_TB = New System.Windows.Forms.ComboBox()
        Me.RM_RMName02_TB = New System.Windows.Forms.TextBox()
        Me.EditRow_RMSS = New System.Windows.Forms.Button()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.RM_RMName2_LB = New System.Windows.Forms.Label()
        Me.RM_CompStkName2_LB = New System.Windows.Forms.Label()
        Me.RM_Comp_Qty_TB = New System.Windows.Forms.TextBox()
        Me.RM_RM_Qty_TB = New System.Windows.Forms.TextBox()
        Me.RawMulti_CheckBox = New System.Windows.Forms.CheckBox()
        Me.Add_RMSS = New System.Windows.Forms.Button()
        Me.RM_RMCode_TB = New System.Windows.Forms.TextBox()
        Me.RM_RMName_TB = New System.Windows.Forms.TextBox()
        Me.RM_CompStkCode_TB = New System.Windows.Forms.TextBox()
        Me.RM_RawMat_DG = New System.Windows.Forms.DataGridView()
        Me.RMSS_Code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RMSS_ItemName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RMSS_ItemNameLocalLanguage = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RMSS_Qty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RMSS_UOM = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RMSS_WasteQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.RM_CompStkName_TB = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.DCPanel1 = New System.Windows.Forms.Panel()
        Me.FinancialYear_LB = New System.Windows.Forms.Label()
        Me.VC_Main_Panel = New System.Windows.Forms.Panel()
        Me.SJ_Check_Convert_2_Btn = New System.Windows.Forms.Button()
        Me.Process_ToFrom_Ven_Cbx = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Process_At_Ven_Cbx = New System.Windows.Forms.ComboBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.CB_MultiHSN = New System.Windows.Forms.ComboBox()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.VC_Mat_Manipulate_CB = New System.Windows.Forms.ComboBox()
        Me.CV_Panel = New System.Windows.Forms.Panel()
        Me.CountryTB = New System.Windows.Forms.ComboBox()
        Me.J_Mail_ID = New System.Windows.Forms.TextBox()
        Me.InterStateorLocal_TB = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.De_Name_TB = New System.Windows.Forms.TextBox()
        Me.J_MobileNo = New System.Windows.Forms.TextBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Cust_Update_Button = New System.Windows.Forms.Button()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Cust_ID = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.CityTB = New System.Windows.Forms.ComboBox()
        Me.J_GSTNo = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.J_Address = New System.Windows.Forms.TextBox()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.ZipTB = New System.Windows.Forms.TextBox()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.StateTB = New System.Windows.Forms.ComboBox()
        Me.State_Code = New System.Windows.Forms.ComboBox()
        Me.Machine_Panel2 = New System.Windows.Forms.Panel()
        Me.OtherSet_Panel = New System.Windows.Forms.Panel()
        Me.Search_CVNameAnyPart_CB = New System.Windows.Forms.CheckBox()
        Me.De_RD_Customer = New System.Windows.Forms.CheckBox()
        Me.Set_Main_LB = New System.Windows.Forms.Label()
        Me.De_RD_Vendor = New System.Windows.Forms.CheckBox()
        Me.Process_ToFrom_Cbx = New System.Windows.Forms.ComboBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Process_At_Cbx = New System.Windows.Forms.ComboBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Mat_Man_Label = New System.Windows.Forms.Label()
        Me.Mat_Manipulate_CB = New System.Windows.Forms.ComboBox()
        Me.NewNoLB = New System.Windows.Forms.Label()
        Me.SJ_Check_Convert_Btn = New System.Windows.Forms.Button()
        Me.SJ_Shift_Cobx = New System.Windows.Forms.ComboBox()
        Me.SJ_EmpName_CoBx = New System.Windows.Forms.ComboBox()
        Me.SJ_EmpNo_CoBx = New System.Windows.Forms.ComboBox()
        Me.SJ_MachineName_CoBx = New System.Windows.Forms.ComboBox()
        Me.SJ_MachineNo_CoBx = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.SJ_To_DTP = New System.Windows.Forms.DateTimePicker()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.SJ_From_DTP = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DC_Panel_Save = New System.Windows.Forms.Panel()
        Me.Cancel_DC_Btn = New System.Windows.Forms.Button()
        Me.Mat_Status_Btn = New System.Windows.Forms.Button()
        Me.Transfer_Btn = New System.Windows.Forms.Button()
        Me.Setting_DC_Btn = New System.Windows.Forms.Button()
        Me.Process_DC_btn = New System.Windows.Forms.Button()
        Me.Save_DC_Btn = New System.Windows.Forms.Button()
        Me.New_DC_Btn = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Conversion_Cobx = New System.Windows.Forms.ComboBox()
        Me.BG_DG = New System.Windows.Forms.DataGridView()
        Me.SelectMinusPlus_Cbx = New System.Windows.Forms.ComboBox()
        Me.SJ_No_LB = New System.Windows.Forms.Label()
        Me.SJ_No_Next_Btn = New System.Windows.Forms.Button()
        Me.SJ_No_Prevs_Btn = New System.Windows.Forms.Button()
        Me.SJ_DG_Selected_LB = New System.Windows.Forms.Label()
        Me.SerialNo_Label = New System.Windows.Forms.Label()
        Me.SJ_No = New System.Windows.Forms.TextBox()
        Me.SJ_DateTimePicker = New System.Windows.Forms.DateTimePicker()
        Me.Label197 = New System.Windows.Forms.Label()
        Me.Report_Status_Btn = New System.Windows.Forms.Panel()
        Me.CellMa2 = New System.Windows.Forms.TextBox()
        Me.SJ_Minus_GroupBox = New System.Windows.Forms.GroupBox()
        Me.CopyToPlus = New System.Windows.Forms.Button()
        Me.SJ_Minus_Panel = New System.Windows.Forms.Panel()
        Me.ChkM_List = New System.Windows.Forms.ListBox()
        Me.ChkM_DG = New System.Windows.Forms.DataGridView()
        Me.ChkM_Code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ChkM_Process = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ChkM_MinusQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ChkM_PlusQty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CellMa_Minus = New System.Windows.Forms.TextBox()
        Me.SJ_Minus_DG = New System.Windows.Forms.DataGridView()
        Me.SJ_Plus_GroupBox = New System.Windows.Forms.GroupBox()
        Me.CopyToMinus = New System.Windows.Forms.Button()
        Me.SJ_Plus_Panel = New System.Windows.Forms.Panel()
        Me.CellMa_Plus = New System.Windows.Forms.TextBox()
        Me.SJ_Plus_DG = New System.Windows.Forms.DataGridView()
        Me.SJ_Report_Button = New System.Windows.Forms.Button()
        Me.SJ_Save_Button = New System.Windows.Forms.Button()
        Me.SJ_Modify_Button = New System.Windows.Forms.Button()
        Me.SJ_New_Button = New System.Windows.Forms.Button()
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
        Me.MaxMin_Btn = New System.Windows.Forms.Button()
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
        Me.Temp_Date = New System.Windows.Forms.DateTimePicker()
        Me.NewDataGridView2 = New System.Windows.Forms.DataGridView()
        Me.All_ProductGroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ALL_ProductDataGridView = New System.Windows.Forms.DataGridView()
        Me.ALL_Search_Text = New System.Windows.Forms.TextBox()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.SearchProductNameAnyPart_CB = New System.Windows.Forms.CheckBox()
        Me.ALL_Stk_Timer = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip_ALL = New System.Windows.Forms.ToolTip(Me.components)
        Me.Show_Material_Status_Btn = New System.Windows.Forms.Button()
        Me.Temp_DG = New System.Windows.Forms.DataGridView()
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.ChangeTimer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Process_GroupBox = New System.Windows.Forms.GroupBox()
        Me.Process_Name_Listbox = New System.Windows.Forms.ListBox()
        Me.Process_Create_Panel = New System.Windows.Forms.Panel()
        Me.Process_Model_DG = New System.Windows.Forms.DataGridView()
        Me.Process_No_ListBox = New System.Windows.Forms.ListBox()
        Me.Process_Main_DG = New System.Windows.Forms.DataGridView()
        Me.Process_DG_Panel = New System.Windows.Forms.Panel()
        Me.Process_Itean_Name2_LB = New System.Windows.Forms.Label()
        Me.Unit_LB = New System.Windows.Forms.Label()
        Me.HSN_LB = New System.Windows.Forms.Label()
        Me.Tax01Percent = New System.Windows.Forms.Label()
        Me.Fill_Process_Stock_DG = New System.Windows.Forms.DataGridView()
        Me.Process_DG = New System.Windows.Forms.DataGridView()
        Me.PRC_Process_No = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRC_Process_Name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRC_Process_Qty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRC_VCProcess_Qty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRC_TotalProcess_Qty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRC_SelVCProcess_Qty = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRC_Elapse = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PRC_Wgt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Process_Itean_Name_LB = New System.Windows.Forms.Label()
        Me.Tax03Percent = New System.Windows.Forms.Label()
        Me.Process_Itean_Code_LB = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Tax02Percent = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Process_Method = New System.Windows.Forms.Label()
        Me.Save_Process_Create_Btn = New System.Windows.Forms.Button()
        Me.Delete_Process_Create_Btn = New System.Windows.Forms.Button()
        Me.Select_Other_Model_Template = New System.Windows.Forms.Button()
        Me.Process_GroupBox_Close_Button = New System.Windows.Forms.Button()
        Me.Setting_DC_GroupBox = New System.Windows.Forms.GroupBox()
        Me.Equal_Item_Qty_Cbx = New System.Windows.Forms.CheckBox()
        Me.CustListGroupBox2 = New System.Windows.Forms.GroupBox()
        Me.HelpCVDataGridView = New System.Windows.Forms.DataGridView()
        Me.CustomerList_Close_Button = New System.Windows.Forms.Button()
        Me.Cust_DataGridView_Main = New System.Windows.Forms.DataGridView()
        Me.Cust_DataGridView = New System.Windows.Forms.DataGridView()
        Me.NPM_GROUPBOX = New System.Windows.Forms.GroupBox()
        Me.NPM_TB_ID = New System.Windows.Forms.ComboBox()
        Me.NPM_Btn_Show = New System.Windows.Forms.Button()
        Me.NPM_Btn_Remove = New System.Windows.Forms.Button()
        Me.NPM_Btn_Save = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.NPM_TB_RatePerHr = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.NPM_CB_MachineName = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Employee_GroupBox = New System.Windows.Forms.GroupBox()
        Me.Emp_New_Btn = New System.Windows.Forms.Button()
        Me.EMP_ID_Cbx = New System.Windows.Forms.ComboBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Emp_Remove_Btn = New System.Windows.Forms.Button()
        Me.Emp_Save_Btn = New System.Windows.Forms.Button()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Emp_Mobile_No_TB = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Emp_Name_Cbx = New System.Windows.Forms.ComboBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Pending_Mat_GroupBox = New System.Windows.Forms.GroupBox()
        Me.Pending_Material_DG = New System.Windows.Forms.DataGridView()
        Me.Recd_Process_No_LB = New System.Windows.Forms.Label()
        Me.MLS_ItemCode_LB = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.MLS_Item_Name2_TB = New System.Windows.Forms.TextBox()
        Me.MLS_Item_Name_TB = New System.Windows.Forms.TextBox()
        Me.Material_Location_Status_DG = New System.Windows.Forms.DataGridView()
        Me.Recd_Process_LB = New System.Windows.Forms.Label()
        Me.Close_pendng_GB_Btn = New System.Windows.Forms.Button()
        Me.Temp_DG_2 = New System.Windows.Forms.DataGridView()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.RawMateralSet_GroupBox.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.RMFM_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FM_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RM_RawMat_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.DCPanel1.SuspendLayout()
        Me.VC_Main_Panel.SuspendLayout()
        Me.CV_Panel.SuspendLayout()
        Me.Machine_Panel2.SuspendLayout()
        Me.OtherSet_Panel.SuspendLayout()
        Me.DC_Panel_Save.SuspendLayout()
        CType(Me.BG_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Report_Status_Btn.SuspendLayout()
        Me.SJ_Minus_GroupBox.SuspendLayout()
        Me.SJ_Minus_Panel.SuspendLayout()
        CType(Me.ChkM_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SJ_Minus_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SJ_Plus_GroupBox.SuspendLayout()
        Me.SJ_Plus_Panel.SuspendLayout()
        CType(Me.SJ_Plus_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LoginPanel1.SuspendLayout()
        CType(Me.NewDataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.All_ProductGroupBox2.SuspendLayout()
        CType(Me.ALL_ProductDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Temp_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Process_GroupBox.SuspendLayout()
        Me.Process_Create_Panel.SuspendLayout()
        CType(Me.Process_Model_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Process_Main_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Process_DG_Panel.SuspendLayout()
        CType(Me.Fill_Process_Stock_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Process_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Setting_DC_GroupBox.SuspendLayout()
        Me.CustListGroupBox2.SuspendLayout()
        CType(Me.HelpCVDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cust_DataGridView_Main, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Cust_DataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.NPM_GROUPBOX.SuspendLayout()
        Me.Employee_GroupBox.SuspendLayout()
        Me.Pending_Mat_GroupBox.SuspendLayout()
        CType(Me.Pending_Material_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Material_Location_Status_DG, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Temp_DG_2, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TabControl1.Location = New System.Drawing.Point(181, 72)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(1469, 741)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.RawMateralSet_GroupBox)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1461, 715)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Material Norms"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'RawMateralSet_GroupBox
        '
        Me.RawMateralSet_GroupBox.Controls.Add(Me.Panel1)
        Me.RawMateralSet_GroupBox.Controls.Add(Me.RMFM_DG)
        Me.RawMateralSet_GroupBox.Controls.Add(Me.MethodAvil_Label)
        Me.RawMateralSet_GroupBox.Controls.Add(Me.FM_DG)
        Me.RawMateralSet_GroupBox.Controls.Add(Me.Label12)
        Me.RawMateralSet_GroupBox.Controls.Add(Me.RM_RM_UOM_TB)
        Me.RawMateralSet_GroupBox.Controls.Add(Me.Label32)
        Me.RawMateralSet_GroupBox.Controls.Add(Me.RM_RM_WasteQty_TB)
        Me.RawMateralSet_GroupBox.Controls.Add(Me.RM_Method_TB)
        Me.RawMateralSet_GroupBox.Controls.Add(Me.RM_RMName02_TB)
        Me.RawMateralSet_GroupBox.Controls.Add(Me.EditRow_RMSS)
        Me.RawMateralSet_GroupBox.Controls.Add(Me.Label28)
        Me.RawMateralSet_GroupBox.Controls.Add(Me.RM_RMName2_LB)
        Me.RawMateralSet_GroupBox.Controls.Add(Me.RM_CompStkName2_LB)
        Me.RawMateralSet_GroupBox.Controls.Add(Me.RM_Comp_Qty_TB)
        Me.RawMateralSet_GroupBox.Controls.Add(Me.RM_RM_Qty_TB)
        Me.RawMateralSet_GroupBox.Controls.Add(Me.RawMulti_CheckBox)
        Me.RawMateralSet_GroupBox.Controls.Add(Me.Add_RMSS)
        Me.RawMateralSet_GroupBox.Controls.Add(Me.RM_RMCode_TB)
        Me.RawMateralSet_GroupBox.Controls.Add(Me.RM_RMName_TB)
        Me.RawMateralSet_GroupBox.Controls.Add(Me.RM_CompStkCode_TB)
        Me.RawMateralSet_GroupBox.Controls.Add(Me.RM_RawMat_DG)
        Me.RawMateralSet_GroupBox.Controls.Add(Me.Label10)
        Me.RawMateralSet_GroupBox.Controls.Add(Me.RM_CompStkName_TB)
        Me.RawMateralSet_GroupBox.Controls.Add(Me.Label2)
        Me.RawMateralSet_GroupBox.Controls.Add(Me.Label1)
        Me.RawMateralSet_GroupBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RawMateralSet_GroupBox.Location = New System.Drawing.Point(24, 46)
        Me.RawMateralSet_GroupBox.Name = "RawMateralSet_GroupBox"
        Me.RawMateralSet_GroupBox.Size = New System.Drawing.Size(1371, 540)
        Me.RawMateralSet_GroupBox.TabIndex = 2
        Me.RawMateralSet_GroupBox.TabStop = False
        Me.RawMateralSet_GroupBox.Text = "One Finished Components Vs Raw Material Setup"
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.DarkGray
        Me.Panel1.Controls.Add(Me.Save_RMSS)
        Me.Panel1.Controls.Add(Me.Cancel_RMSS)
        Me.Panel1.Controls.Add(Me.New_RMSS)
        Me.Panel1.Controls.Add(Me.RM_Setting_View)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(3, 18)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1365, 55)
        Me.Panel1.TabIndex = 444
        '
        'Save_RMSS
        '
        Me.Save_RMSS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save_RMSS.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Save_RMSS.Location = New System.Drawing.Point(8, 1)
        Me.Save_RMSS.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Save_RMSS.Name = "Save_RMSS"
        Me.Save_RMSS.Size = New System.Drawing.Size(50, 50)
        Me.Save_RMSS.TabIndex = 365
        Me.Save_RMSS.Tag = "Grid"
        Me.Save_RMSS.Text = "Save"
        Me.Save_RMSS.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Save_RMSS.UseVisualStyleBackColor = True
        '
        'Cancel_RMSS
        '
        Me.Cancel_RMSS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cancel_RMSS.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Cancel_RMSS.Location = New System.Drawing.Point(132, 0)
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
        Me.New_RMSS.Location = New System.Drawing.Point(62, 1)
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
        Me.RM_Setting_View.Location = New System.Drawing.Point(172, 0)
        Me.RM_Setting_View.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RM_Setting_View.Name = "RM_Setting_View"
        Me.RM_Setting_View.Size = New System.Drawing.Size(50, 50)
        Me.RM_Setting_View.TabIndex = 375
        Me.RM_Setting_View.Tag = "Grid"
        Me.RM_Setting_View.Text = "Setting"
        Me.RM_Setting_View.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.RM_Setting_View.UseVisualStyleBackColor = True
        Me.RM_Setting_View.Visible = False
        '
        'RMFM_DG
        '
        Me.RMFM_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RMFM_DG.Location = New System.Drawing.Point(1143, 278)
        Me.RMFM_DG.Name = "RMFM_DG"
        Me.RMFM_DG.ReadOnly = True
        Me.RMFM_DG.RowHeadersVisible = False
        Me.RMFM_DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.RMFM_DG.Size = New System.Drawing.Size(207, 307)
        Me.RMFM_DG.TabIndex = 443
        Me.RMFM_DG.Visible = False
        '
        'MethodAvil_Label
        '
        Me.MethodAvil_Label.AutoSize = True
        Me.MethodAvil_Label.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MethodAvil_Label.Location = New System.Drawing.Point(938, 239)
        Me.MethodAvil_Label.Name = "MethodAvil_Label"
        Me.MethodAvil_Label.Size = New System.Drawing.Size(115, 20)
        Me.MethodAvil_Label.TabIndex = 442
        Me.MethodAvil_Label.Text = "Method Available"
        Me.MethodAvil_Label.Visible = False
        '
        'FM_DG
        '
        Me.FM_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.FM_DG.Location = New System.Drawing.Point(942, 278)
        Me.FM_DG.Name = "FM_DG"
        Me.FM_DG.ReadOnly = True
        Me.FM_DG.RowHeadersVisible = False
        Me.FM_DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.FM_DG.Size = New System.Drawing.Size(195, 307)
        Me.FM_DG.TabIndex = 441
        Me.FM_DG.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(659, 166)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(39, 20)
        Me.Label12.TabIndex = 440
        Me.Label12.Text = "UOM"
        '
        'RM_RM_UOM_TB
        '
        Me.RM_RM_UOM_TB.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RM_RM_UOM_TB.Location = New System.Drawing.Point(659, 188)
        Me.RM_RM_UOM_TB.Name = "RM_RM_UOM_TB"
        Me.RM_RM_UOM_TB.Size = New System.Drawing.Size(67, 25)
        Me.RM_RM_UOM_TB.TabIndex = 439
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(723, 166)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(45, 20)
        Me.Label32.TabIndex = 438
        Me.Label32.Text = "Waste"
        Me.Label32.Visible = False
        '
        'RM_RM_WasteQty_TB
        '
        Me.RM_RM_WasteQty_TB.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RM_RM_WasteQty_TB.Location = New System.Drawing.Point(723, 188)
        Me.RM_RM_WasteQty_TB.Name = "RM_RM_WasteQty_TB"
        Me.RM_RM_WasteQty_TB.Size = New System.Drawing.Size(67, 25)
        Me.RM_RM_WasteQty_TB.TabIndex = 437
        Me.RM_RM_WasteQty_TB.Visible = False
        '
        'RM_Method_TB
        '
        Me.RM_Method_TB.FormattingEnabled = True
        Me.RM_Method_TB.Items.AddRange(New Object() {"M01", "M02", "M03", "M04", "M05", "M06", "M07", "M08", "M09"})
        Me.RM_Method_TB.Location = New System.Drawing.Point(116, 81)
        Me.RM_Method_TB.Name = "RM_Method_TB"
        Me.RM_Method_TB.Size = New System.Drawing.Size(80, 24)
        Me.RM_Method_TB.TabIndex = 436
        Me.RM_Method_TB.Text = "M01"
        '
        'RM_RMName02_TB
        '
        Me.RM_RMName02_TB.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RM_RMName02_TB.Location = New System.Drawing.Point(273, 227)
        Me.RM_RMName02_TB.Name = "RM_RMName02_TB"
        Me.RM_RMName02_TB.Size = New System.Drawing.Size(340, 25)
        Me.RM_RMName02_TB.TabIndex = 435
        '
        'EditRow_RMSS
        '
        Me.EditRow_RMSS.Location = New System.Drawing.Point(131, 225)
        Me.EditRow_RMSS.Name = "EditRow_RMSS"
        Me.EditRow_RMSS.Size = New System.Drawing.Size(113, 29)
        Me.EditRow_RMSS.TabIndex = 434
        Me.EditRow_RMSS.Text = "Edit Row Selected"
        Me.EditRow_RMSS.UseVisualStyleBackColor = True
        Me.EditRow_RMSS.Visible = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(562, 165)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(91, 20)
        Me.Label28.TabIndex = 431
        Me.Label28.Text = "Consume Qty"
        '
        'RM_RMName2_LB
        '
        Me.RM_RMName2_LB.AutoSize = True
        Me.RM_RMName2_LB.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RM_RMName2_LB.Location = New System.Drawing.Point(631, 238)
        Me.RM_RMName2_LB.Name = "RM_RMName2_LB"
        Me.RM_RMName2_LB.Size = New System.Drawing.Size(121, 20)
        Me.RM_RMName2_LB.TabIndex = 379
        Me.RM_RMName2_LB.Text = "RM_RMName2_LB"
        Me.RM_RMName2_LB.Visible = False
        '
        'RM_CompStkName2_LB
        '
        Me.RM_CompStkName2_LB.AutoSize = True
        Me.RM_CompStkName2_LB.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RM_CompStkName2_LB.Location = New System.Drawing.Point(621, 136)
        Me.RM_CompStkName2_LB.Name = "RM_CompStkName2_LB"
        Me.RM_CompStkName2_LB.Size = New System.Drawing.Size(156, 20)
        Me.RM_CompStkName2_LB.TabIndex = 378
        Me.RM_CompStkName2_LB.Text = "RM_CompStkName2_LB"
        '
        'RM_Comp_Qty_TB
        '
        Me.RM_Comp_Qty_TB.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RM_Comp_Qty_TB.Location = New System.Drawing.Point(447, 133)
        Me.RM_Comp_Qty_TB.Name = "RM_Comp_Qty_TB"
        Me.RM_Comp_Qty_TB.Size = New System.Drawing.Size(46, 25)
        Me.RM_Comp_Qty_TB.TabIndex = 371
        Me.RM_Comp_Qty_TB.Text = "1"
        '
        'RM_RM_Qty_TB
        '
        Me.RM_RM_Qty_TB.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RM_RM_Qty_TB.Location = New System.Drawing.Point(563, 189)
        Me.RM_RM_Qty_TB.Name = "RM_RM_Qty_TB"
        Me.RM_RM_Qty_TB.Size = New System.Drawing.Size(67, 25)
        Me.RM_RM_Qty_TB.TabIndex = 370
        '
        'RawMulti_CheckBox
        '
        Me.RawMulti_CheckBox.AutoSize = True
        Me.RawMulti_CheckBox.Location = New System.Drawing.Point(771, 239)
        Me.RawMulti_CheckBox.Name = "RawMulti_CheckBox"
        Me.RawMulti_CheckBox.Size = New System.Drawing.Size(134, 20)
        Me.RawMulti_CheckBox.TabIndex = 369
        Me.RawMulti_CheckBox.Text = "Multi Raw Material"
        Me.RawMulti_CheckBox.UseVisualStyleBackColor = True
        Me.RawMulti_CheckBox.Visible = False
        '
        'Add_RMSS
        '
        Me.Add_RMSS.Location = New System.Drawing.Point(8, 224)
        Me.Add_RMSS.Name = "Add_RMSS"
        Me.Add_RMSS.Size = New System.Drawing.Size(88, 34)
        Me.Add_RMSS.TabIndex = 368
        Me.Add_RMSS.Text = "Add"
        Me.Add_RMSS.UseVisualStyleBackColor = True
        '
        'RM_RMCode_TB
        '
        Me.RM_RMCode_TB.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RM_RMCode_TB.Location = New System.Drawing.Point(447, 190)
        Me.RM_RMCode_TB.Name = "RM_RMCode_TB"
        Me.RM_RMCode_TB.Size = New System.Drawing.Size(92, 25)
        Me.RM_RMCode_TB.TabIndex = 367
        '
        'RM_RMName_TB
        '
        Me.RM_RMName_TB.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RM_RMName_TB.Location = New System.Drawing.Point(8, 191)
        Me.RM_RMName_TB.Name = "RM_RMName_TB"
        Me.RM_RMName_TB.Size = New System.Drawing.Size(421, 25)
        Me.RM_RMName_TB.TabIndex = 366
        '
        'RM_CompStkCode_TB
        '
        Me.RM_CompStkCode_TB.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RM_CompStkCode_TB.Location = New System.Drawing.Point(512, 133)
        Me.RM_CompStkCode_TB.Name = "RM_CompStkCode_TB"
        Me.RM_CompStkCode_TB.Size = New System.Drawing.Size(101, 25)
        Me.RM_CompStkCode_TB.TabIndex = 362
        '
        'RM_RawMat_DG
        '
        Me.RM_RawMat_DG.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle54.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle54.BackColor = System.Drawing.Color.MistyRose
        DataGridViewCellStyle54.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle54.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle54.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle54.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle54.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.RM_RawMat_DG.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle54
        Me.RM_RawMat_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RM_RawMat_DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.RMSS_Code, Me.RMSS_ItemName, Me.RMSS_ItemNameLocalLanguage, Me.RMSS_Qty, Me.RMSS_UOM, Me.RMSS_WasteQty})
        Me.RM_RawMat_DG.EnableHeadersVisualStyles = False
        Me.RM_RawMat_DG.GridColor = System.Drawing.Color.Red
        Me.RM_RawMat_DG.Location = New System.Drawing.Point(8, 278)
        Me.RM_RawMat_DG.Name = "RM_RawMat_DG"
        Me.RM_RawMat_DG.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        DataGridViewCellStyle55.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle55.BackColor = System.Drawing.Color.MistyRose
        DataGridViewCellStyle55.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle55.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle55.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle55.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle55.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.RM_RawMat_DG.RowHeadersDefaultCellStyle = DataGridViewCellStyle55
        Me.RM_RawMat_DG.RowHeadersWidth = 25
        Me.RM_RawMat_DG.Size = New System.Drawing.Size(921, 307)
        Me.RM_RawMat_DG.TabIndex = 361
        '
        'RMSS_Code
        '
        Me.RMSS_Code.HeaderText = "Code"
        Me.RMSS_Code.Name = "RMSS_Code"
        Me.RMSS_Code.ReadOnly = True
        Me.RMSS_Code.Width = 80
        '
        'RMSS_ItemName
        '
        Me.RMSS_ItemName.HeaderText = "Item Name"
        Me.RMSS_ItemName.Name = "RMSS_ItemName"
        Me.RMSS_ItemName.ReadOnly = True
        Me.RMSS_ItemName.Width = 350
        '
        'RMSS_ItemNameLocalLanguage
        '
        Me.RMSS_ItemNameLocalLanguage.HeaderText = "ItemName_2"
        Me.RMSS_ItemNameLocalLanguage.Name = "RMSS_ItemNameLocalLanguage"
        Me.RMSS_ItemNameLocalLanguage.Width = 200
        '
        'RMSS_Qty
        '
        Me.RMSS_Qty.HeaderText = "Qty"
        Me.RMSS_Qty.Name = "RMSS_Qty"
        '
        'RMSS_UOM
        '
        Me.RMSS_UOM.HeaderText = "UOM"
        Me.RMSS_UOM.Name = "RMSS_UOM"
        '
        'RMSS_WasteQty
        '
        Me.RMSS_WasteQty.HeaderText = "Waste"
        Me.RMSS_WasteQty.Name = "RMSS_WasteQty"
        Me.RMSS_WasteQty.Visible = False
        Me.RMSS_WasteQty.Width = 50
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(8, 168)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(86, 20)
        Me.Label10.TabIndex = 350
        Me.Label10.Text = "Raw Material"
        '
        'RM_CompStkName_TB
        '
        Me.RM_CompStkName_TB.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RM_CompStkName_TB.Location = New System.Drawing.Point(8, 132)
        Me.RM_CompStkName_TB.Name = "RM_CompStkName_TB"
        Me.RM_CompStkName_TB.Size = New System.Drawing.Size(420, 25)
        Me.RM_CompStkName_TB.TabIndex = 345
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial Narrow", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(8, 107)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(209, 40)
        Me.Label2.TabIndex = 346
        Me.Label2.Text = "Finished Component Name"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 84)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(113, 24)
        Me.Label1.TabIndex = 344
        Me.Label1.Text = "Method No"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.DCPanel1)
        Me.TabPage2.Controls.Add(Me.SJ_Report_Button)
        Me.TabPage2.Controls.Add(Me.SJ_Save_Button)
        Me.TabPage2.Controls.Add(Me.SJ_Modify_Button)
        Me.TabPage2.Controls.Add(Me.SJ_New_Button)
        Me.TabPage2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1461, 715)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Direct Conversion"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'DCPanel1
        '
        Me.DCPanel1.Controls.Add(Me.FinancialYear_LB)
        Me.DCPanel1.Controls.Add(Me.VC_Main_Panel)
        Me.DCPanel1.Controls.Add(Me.Machine_Panel2)
        Me.DCPanel1.Controls.Add(Me.DC_Panel_Save)
        Me.DCPanel1.Controls.Add(Me.Label13)
        Me.DCPanel1.Controls.Add(Me.Conversion_Cobx)
        Me.DCPanel1.Controls.Add(Me.BG_DG)
        Me.DCPanel1.Controls.Add(Me.SelectMinusPlus_Cbx)
        Me.DCPanel1.Controls.Add(Me.SJ_No_LB)
        Me.DCPanel1.Controls.Add(Me.SJ_No_Next_Btn)
        Me.DCPanel1.Controls.Add(Me.SJ_No_Prevs_Btn)
        Me.DCPanel1.Controls.Add(Me.SJ_DG_Selected_LB)
        Me.DCPanel1.Controls.Add(Me.SerialNo_Label)
        Me.DCPanel1.Controls.Add(Me.SJ_No)
        Me.DCPanel1.Controls.Add(Me.SJ_DateTimePicker)
        Me.DCPanel1.Controls.Add(Me.Label197)
        Me.DCPanel1.Controls.Add(Me.Report_Status_Btn)
        Me.DCPanel1.Location = New System.Drawing.Point(17, 16)
        Me.DCPanel1.Name = "DCPanel1"
        Me.DCPanel1.Size = New System.Drawing.Size(1351, 744)
        Me.DCPanel1.TabIndex = 512
        '
        'FinancialYear_LB
        '
        Me.FinancialYear_LB.AutoSize = True
        Me.FinancialYear_LB.Location = New System.Drawing.Point(466, 68)
        Me.FinancialYear_LB.Name = "FinancialYear_LB"
        Me.FinancialYear_LB.Size = New System.Drawing.Size(113, 16)
        Me.FinancialYear_LB.TabIndex = 524
        Me.FinancialYear_LB.Text = "FinancialYear_LB"
        '
        'VC_Main_Panel
        '
        Me.VC_Main_Panel.Controls.Add(Me.SJ_Check_Convert_2_Btn)
        Me.VC_Main_Panel.Controls.Add(Me.Process_ToFrom_Ven_Cbx)
        Me.VC_Main_Panel.Controls.Add(Me.Label31)
        Me.VC_Main_Panel.Controls.Add(Me.Process_At_Ven_Cbx)
        Me.VC_Main_Panel.Controls.Add(Me.Label29)
        Me.VC_Main_Panel.Controls.Add(Me.CB_MultiHSN)
        Me.VC_Main_Panel.Controls.Add(Me.Label87)
        Me.VC_Main_Panel.Controls.Add(Me.Label16)
        Me.VC_Main_Panel.Controls.Add(Me.VC_Mat_Manipulate_CB)
        Me.VC_Main_Panel.Controls.Add(Me.CV_Panel)
        Me.VC_Main_Panel.Location = New System.Drawing.Point(694, 98)
        Me.VC_Main_Panel.Name = "VC_Main_Panel"
        Me.VC_Main_Panel.Size = New System.Drawing.Size(586, 329)
        Me.VC_Main_Panel.TabIndex = 522
        Me.VC_Main_Panel.Visible = False
        '
        'SJ_Check_Convert_2_Btn
        '
        Me.SJ_Check_Convert_2_Btn.Location = New System.Drawing.Point(462, 287)
        Me.SJ_Check_Convert_2_Btn.Name = "SJ_Check_Convert_2_Btn"
        Me.SJ_Check_Convert_2_Btn.Size = New System.Drawing.Size(124, 31)
        Me.SJ_Check_Convert_2_Btn.TabIndex = 532
        Me.SJ_Check_Convert_2_Btn.Text = "Check Convert"
        Me.SJ_Check_Convert_2_Btn.UseVisualStyleBackColor = True
        '
        'Process_ToFrom_Ven_Cbx
        '
        Me.Process_ToFrom_Ven_Cbx.Enabled = False
        Me.Process_ToFrom_Ven_Cbx.FormattingEnabled = True
        Me.Process_ToFrom_Ven_Cbx.Items.AddRange(New Object() {"Plant-Main", "Vendor"})
        Me.Process_ToFrom_Ven_Cbx.Location = New System.Drawing.Point(140, 297)
        Me.Process_ToFrom_Ven_Cbx.MaxLength = 50
        Me.Process_ToFrom_Ven_Cbx.Name = "Process_ToFrom_Ven_Cbx"
        Me.Process_ToFrom_Ven_Cbx.Size = New System.Drawing.Size(231, 24)
        Me.Process_ToFrom_Ven_Cbx.TabIndex = 531
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(15, 303)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(115, 16)
        Me.Label31.TabIndex = 530
        Me.Label31.Text = "Process To/ From"
        '
        'Process_At_Ven_Cbx
        '
        Me.Process_At_Ven_Cbx.Enabled = False
        Me.Process_At_Ven_Cbx.FormattingEnabled = True
        Me.Process_At_Ven_Cbx.Items.AddRange(New Object() {"Plant-Main", "Vendor"})
        Me.Process_At_Ven_Cbx.Location = New System.Drawing.Point(139, 262)
        Me.Process_At_Ven_Cbx.MaxLength = 50
        Me.Process_At_Ven_Cbx.Name = "Process_At_Ven_Cbx"
        Me.Process_At_Ven_Cbx.Size = New System.Drawing.Size(230, 24)
        Me.Process_At_Ven_Cbx.TabIndex = 529
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(14, 268)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(72, 16)
        Me.Label29.TabIndex = 528
        Me.Label29.Text = "Process At"
        '
        'CB_MultiHSN
        '
        Me.CB_MultiHSN.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.CB_MultiHSN.Enabled = False
        Me.CB_MultiHSN.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CB_MultiHSN.FormattingEnabled = True
        Me.CB_MultiHSN.Items.AddRange(New Object() {"Default", "2nd"})
        Me.CB_MultiHSN.Location = New System.Drawing.Point(782, 12)
        Me.CB_MultiHSN.Name = "CB_MultiHSN"
        Me.CB_MultiHSN.Size = New System.Drawing.Size(82, 24)
        Me.CB_MultiHSN.TabIndex = 525
        Me.CB_MultiHSN.Text = "Default"
        Me.ToolTip_ALL.SetToolTip(Me.CB_MultiHSN, "Print text Change at Run Time")
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Times New Roman", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.Color.Blue
        Me.Label87.Location = New System.Drawing.Point(708, 15)
        Me.Label87.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(41, 19)
        Me.Label87.TabIndex = 524
        Me.Label87.Text = "HSN"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(14, 233)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(124, 16)
        Me.Label16.TabIndex = 523
        Me.Label16.Text = "Material Manipulate"
        '
        'VC_Mat_Manipulate_CB
        '
        Me.VC_Mat_Manipulate_CB.FormattingEnabled = True
        Me.VC_Mat_Manipulate_CB.Items.AddRange(New Object() {"RM TO PROCESS", "PROCESS TO PROCESS", "PROCESS TO RM", "PROCESS TO FG", "FG TO PROCESS"})
        Me.VC_Mat_Manipulate_CB.Location = New System.Drawing.Point(138, 230)
        Me.VC_Mat_Manipulate_CB.Name = "VC_Mat_Manipulate_CB"
        Me.VC_Mat_Manipulate_CB.Size = New System.Drawing.Size(231, 24)
        Me.VC_Mat_Manipulate_CB.TabIndex = 522
        Me.VC_Mat_Manipulate_CB.Text = "PROCESS TO PROCESS"
        '
        'CV_Panel
        '
        Me.CV_Panel.Controls.Add(Me.CountryTB)
        Me.CV_Panel.Controls.Add(Me.J_Mail_ID)
        Me.CV_Panel.Controls.Add(Me.InterStateorLocal_TB)
        Me.CV_Panel.Controls.Add(Me.Label18)
        Me.CV_Panel.Controls.Add(Me.Label51)
        Me.CV_Panel.Controls.Add(Me.De_Name_TB)
        Me.CV_Panel.Controls.Add(Me.J_MobileNo)
        Me.CV_Panel.Controls.Add(Me.Label52)
        Me.CV_Panel.Controls.Add(Me.Cust_Update_Button)
        Me.CV_Panel.Controls.Add(Me.Label127)
        Me.CV_Panel.Controls.Add(Me.Cust_ID)
        Me.CV_Panel.Controls.Add(Me.Label60)
        Me.CV_Panel.Controls.Add(Me.CityTB)
        Me.CV_Panel.Controls.Add(Me.J_GSTNo)
        Me.CV_Panel.Controls.Add(Me.Label26)
        Me.CV_Panel.Controls.Add(Me.Label113)
        Me.CV_Panel.Controls.Add(Me.J_Address)
        Me.CV_Panel.Controls.Add(Me.Label125)
        Me.CV_Panel.Controls.Add(Me.ZipTB)
        Me.CV_Panel.Controls.Add(Me.Label124)
        Me.CV_Panel.Controls.Add(Me.StateTB)
        Me.CV_Panel.Controls.Add(Me.State_Code)
        Me.CV_Panel.Location = New System.Drawing.Point(7, 7)
        Me.CV_Panel.Name = "CV_Panel"
        Me.CV_Panel.Size = New System.Drawing.Size(676, 218)
        Me.CV_Panel.TabIndex = 0
        '
        'CountryTB
        '
        Me.CountryTB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CountryTB.FormattingEnabled = True
        Me.CountryTB.Location = New System.Drawing.Point(371, 57)
        Me.CountryTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CountryTB.Name = "CountryTB"
        Me.CountryTB.Size = New System.Drawing.Size(209, 24)
        Me.CountryTB.TabIndex = 532
        Me.CountryTB.TabStop = False
        Me.CountryTB.Text = "INDIA"
        '
        'J_Mail_ID
        '
        Me.J_Mail_ID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.J_Mail_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J_Mail_ID.Location = New System.Drawing.Point(369, 187)
        Me.J_Mail_ID.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.J_Mail_ID.MaxLength = 32767
        Me.J_Mail_ID.Name = "J_Mail_ID"
        Me.J_Mail_ID.Size = New System.Drawing.Size(213, 22)
        Me.J_Mail_ID.TabIndex = 530
        '
        'InterStateorLocal_TB
        '
        Me.InterStateorLocal_TB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InterStateorLocal_TB.ForeColor = System.Drawing.Color.Black
        Me.InterStateorLocal_TB.Location = New System.Drawing.Point(383, 31)
        Me.InterStateorLocal_TB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.InterStateorLocal_TB.Name = "InterStateorLocal_TB"
        Me.InterStateorLocal_TB.Size = New System.Drawing.Size(134, 26)
        Me.InterStateorLocal_TB.TabIndex = 529
        Me.InterStateorLocal_TB.Text = "Intra State Code"
        Me.InterStateorLocal_TB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(307, 189)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(48, 16)
        Me.Label18.TabIndex = 531
        Me.Label18.Text = "Mail ID"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.Location = New System.Drawing.Point(6, 11)
        Me.Label51.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(72, 16)
        Me.Label51.TabIndex = 517
        Me.Label51.Text = "Name && ID"
        '
        'De_Name_TB
        '
        Me.De_Name_TB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.De_Name_TB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_Name_TB.Location = New System.Drawing.Point(130, 7)
        Me.De_Name_TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.De_Name_TB.Name = "De_Name_TB"
        Me.De_Name_TB.Size = New System.Drawing.Size(370, 22)
        Me.De_Name_TB.TabIndex = 509
        '
        'J_MobileNo
        '
        Me.J_MobileNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.J_MobileNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J_MobileNo.Location = New System.Drawing.Point(131, 187)
        Me.J_MobileNo.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.J_MobileNo.MaxLength = 10
        Me.J_MobileNo.Name = "J_MobileNo"
        Me.J_MobileNo.Size = New System.Drawing.Size(158, 22)
        Me.J_MobileNo.TabIndex = 510
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.Location = New System.Drawing.Point(7, 189)
        Me.Label52.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(69, 16)
        Me.Label52.TabIndex = 516
        Me.Label52.Text = "Mobile No"
        '
        'Cust_Update_Button
        '
        Me.Cust_Update_Button.BackColor = System.Drawing.Color.Black
        Me.Cust_Update_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cust_Update_Button.ForeColor = System.Drawing.SystemColors.ButtonHighlight
        Me.Cust_Update_Button.Location = New System.Drawing.Point(5, 109)
        Me.Cust_Update_Button.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Cust_Update_Button.Name = "Cust_Update_Button"
        Me.Cust_Update_Button.Size = New System.Drawing.Size(83, 32)
        Me.Cust_Update_Button.TabIndex = 526
        Me.Cust_Update_Button.TabStop = False
        Me.Cust_Update_Button.Text = "Update"
        Me.Cust_Update_Button.UseVisualStyleBackColor = False
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label127.Location = New System.Drawing.Point(56, 9)
        Me.Label127.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(20, 16)
        Me.Label127.TabIndex = 524
        Me.Label127.Text = "ID"
        '
        'Cust_ID
        '
        Me.Cust_ID.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cust_ID.Location = New System.Drawing.Point(506, 5)
        Me.Cust_ID.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.Cust_ID.Name = "Cust_ID"
        Me.Cust_ID.ReadOnly = True
        Me.Cust_ID.Size = New System.Drawing.Size(76, 22)
        Me.Cust_ID.TabIndex = 525
        Me.Cust_ID.TabStop = False
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(6, 83)
        Me.Label60.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(58, 16)
        Me.Label60.TabIndex = 518
        Me.Label60.Text = "Address"
        '
        'CityTB
        '
        Me.CityTB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CityTB.FormattingEnabled = True
        Me.CityTB.Location = New System.Drawing.Point(129, 154)
        Me.CityTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.CityTB.Name = "CityTB"
        Me.CityTB.Size = New System.Drawing.Size(230, 24)
        Me.CityTB.TabIndex = 512
        '
        'J_GSTNo
        '
        Me.J_GSTNo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.J_GSTNo.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J_GSTNo.Location = New System.Drawing.Point(129, 32)
        Me.J_GSTNo.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.J_GSTNo.MaxLength = 15
        Me.J_GSTNo.Name = "J_GSTNo"
        Me.J_GSTNo.Size = New System.Drawing.Size(230, 22)
        Me.J_GSTNo.TabIndex = 515
        Me.J_GSTNo.TabStop = False
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(5, 34)
        Me.Label26.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(56, 16)
        Me.Label26.TabIndex = 519
        Me.Label26.Text = "GST No"
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label113.Location = New System.Drawing.Point(6, 64)
        Me.Label113.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(38, 16)
        Me.Label113.TabIndex = 523
        Me.Label113.Text = "State"
        '
        'J_Address
        '
        Me.J_Address.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.J_Address.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.J_Address.Location = New System.Drawing.Point(130, 85)
        Me.J_Address.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.J_Address.MaxLength = 199
        Me.J_Address.Multiline = True
        Me.J_Address.Name = "J_Address"
        Me.J_Address.Size = New System.Drawing.Size(450, 63)
        Me.J_Address.TabIndex = 511
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(363, 157)
        Me.Label125.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(62, 16)
        Me.Label125.TabIndex = 522
        Me.Label125.Text = "Zip Code"
        '
        'ZipTB
        '
        Me.ZipTB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ZipTB.Location = New System.Drawing.Point(444, 153)
        Me.ZipTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.ZipTB.Name = "ZipTB"
        Me.ZipTB.Size = New System.Drawing.Size(138, 22)
        Me.ZipTB.TabIndex = 513
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.Location = New System.Drawing.Point(6, 160)
        Me.Label124.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(73, 16)
        Me.Label124.TabIndex = 521
        Me.Label124.Text = "City/District"
        '
        'StateTB
        '
        Me.StateTB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StateTB.FormattingEnabled = True
        Me.StateTB.Items.AddRange(New Object() {"Andhra Pradesh", "Andhra Pradesh (New)", "Andaman and Nicobar Islands", "Arunachal Pradesh", "Assam", "Bihar", "Chandigarh", "Chhattisgarh", "Dadar and Nagar Haveli", "Daman and Diu", "Delhi", "Goa", "Gujarat", "Haryana", "Himachal Pradesh", "Jammu and Kashmir", "Jharkhand", "Karnataka", "Kerala", "Lakshadweep", "Madhya Pradesh", "Maharashtra", "Manipur", "Meghalaya", "Mizoram", "Nagaland", "Odisha", "Pondicherry", "Punjab", "Rajasthan", "Sikkim", "Tamil Nadu", "Telangana", "Tripura", "Uttar Pradesh", "Uttarakhand", "West Bangal"})
        Me.StateTB.Location = New System.Drawing.Point(129, 57)
        Me.StateTB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.StateTB.Name = "StateTB"
        Me.StateTB.Size = New System.Drawing.Size(230, 24)
        Me.StateTB.TabIndex = 514
        Me.StateTB.TabStop = False
        Me.StateTB.Text = "Tamil Nadu"
        '
        'State_Code
        '
        Me.State_Code.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.State_Code.FormattingEnabled = True
        Me.State_Code.Items.AddRange(New Object() {"28", "37", "35", "12", "18", "10", "04", "22", "26", "25", "07", "30", "24", "06", "02", "01", "20", "29", "32", "31", "23", "27", "14", "17", "15", "13", "21", "34", "03", "08", "11", "33", "36", "16", "09", "05", "19"})
        Me.State_Code.Location = New System.Drawing.Point(521, 31)
        Me.State_Code.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.State_Code.Name = "State_Code"
        Me.State_Code.Size = New System.Drawing.Size(58, 24)
        Me.State_Code.TabIndex = 520
        Me.State_Code.TabStop = False
        Me.State_Code.Text = "33"
        '
        'Machine_Panel2
        '
        Me.Machine_Panel2.BackColor = System.Drawing.Color.Gainsboro
        Me.Machine_Panel2.Controls.Add(Me.OtherSet_Panel)
        Me.Machine_Panel2.Controls.Add(Me.Process_ToFrom_Cbx)
        Me.Machine_Panel2.Controls.Add(Me.Label30)
        Me.Machine_Panel2.Controls.Add(Me.Process_At_Cbx)
        Me.Machine_Panel2.Controls.Add(Me.Label27)
        Me.Machine_Panel2.Controls.Add(Me.Mat_Man_Label)
        Me.Machine_Panel2.Controls.Add(Me.Mat_Manipulate_CB)
        Me.Machine_Panel2.Controls.Add(Me.NewNoLB)
        Me.Machine_Panel2.Controls.Add(Me.SJ_Check_Convert_Btn)
        Me.Machine_Panel2.Controls.Add(Me.SJ_Shift_Cobx)
        Me.Machine_Panel2.Controls.Add(Me.SJ_EmpName_CoBx)
        Me.Machine_Panel2.Controls.Add(Me.SJ_EmpNo_CoBx)
        Me.Machine_Panel2.Controls.Add(Me.SJ_MachineName_CoBx)
        Me.Machine_Panel2.Controls.Add(Me.SJ_MachineNo_CoBx)
        Me.Machine_Panel2.Controls.Add(Me.Label9)
        Me.Machine_Panel2.Controls.Add(Me.Label7)
        Me.Machine_Panel2.Controls.Add(Me.Label8)
        Me.Machine_Panel2.Controls.Add(Me.SJ_To_DTP)
        Me.Machine_Panel2.Controls.Add(Me.Label6)
        Me.Machine_Panel2.Controls.Add(Me.SJ_From_DTP)
        Me.Machine_Panel2.Controls.Add(Me.Label5)
        Me.Machine_Panel2.Controls.Add(Me.Label4)
        Me.Machine_Panel2.Controls.Add(Me.Label3)
        Me.Machine_Panel2.Location = New System.Drawing.Point(4, 105)
        Me.Machine_Panel2.Name = "Machine_Panel2"
        Me.Machine_Panel2.Size = New System.Drawing.Size(1113, 330)
        Me.Machine_Panel2.TabIndex = 523
        '
        'OtherSet_Panel
        '
        Me.OtherSet_Panel.Controls.Add(Me.Search_CVNameAnyPart_CB)
        Me.OtherSet_Panel.Controls.Add(Me.De_RD_Customer)
        Me.OtherSet_Panel.Controls.Add(Me.Set_Main_LB)
        Me.OtherSet_Panel.Controls.Add(Me.De_RD_Vendor)
        Me.OtherSet_Panel.Location = New System.Drawing.Point(758, 45)
        Me.OtherSet_Panel.Name = "OtherSet_Panel"
        Me.OtherSet_Panel.Size = New System.Drawing.Size(278, 189)
        Me.OtherSet_Panel.TabIndex = 530
        Me.OtherSet_Panel.Visible = False
        '
        'Search_CVNameAnyPart_CB
        '
        Me.Search_CVNameAnyPart_CB.AutoSize = True
        Me.Search_CVNameAnyPart_CB.Checked = True
        Me.Search_CVNameAnyPart_CB.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Search_CVNameAnyPart_CB.Location = New System.Drawing.Point(35, 37)
        Me.Search_CVNameAnyPart_CB.Name = "Search_CVNameAnyPart_CB"
        Me.Search_CVNameAnyPart_CB.Size = New System.Drawing.Size(203, 20)
        Me.Search_CVNameAnyPart_CB.TabIndex = 525
        Me.Search_CVNameAnyPart_CB.Text = "Search_CVNameAnyPart_CB"
        Me.Search_CVNameAnyPart_CB.UseVisualStyleBackColor = True
        '
        'De_RD_Customer
        '
        Me.De_RD_Customer.AutoSize = True
        Me.De_RD_Customer.Location = New System.Drawing.Point(32, 59)
        Me.De_RD_Customer.Name = "De_RD_Customer"
        Me.De_RD_Customer.Size = New System.Drawing.Size(135, 20)
        Me.De_RD_Customer.TabIndex = 524
        Me.De_RD_Customer.Text = "De_RD_Customer"
        Me.De_RD_Customer.UseVisualStyleBackColor = True
        '
        'Set_Main_LB
        '
        Me.Set_Main_LB.AutoSize = True
        Me.Set_Main_LB.Location = New System.Drawing.Point(32, 119)
        Me.Set_Main_LB.Name = "Set_Main_LB"
        Me.Set_Main_LB.Size = New System.Drawing.Size(86, 16)
        Me.Set_Main_LB.TabIndex = 523
        Me.Set_Main_LB.Text = "Set_Main_LB"
        '
        'De_RD_Vendor
        '
        Me.De_RD_Vendor.AutoSize = True
        Me.De_RD_Vendor.Checked = True
        Me.De_RD_Vendor.CheckState = System.Windows.Forms.CheckState.Checked
        Me.De_RD_Vendor.Location = New System.Drawing.Point(32, 85)
        Me.De_RD_Vendor.Name = "De_RD_Vendor"
        Me.De_RD_Vendor.Size = New System.Drawing.Size(122, 20)
        Me.De_RD_Vendor.TabIndex = 522
        Me.De_RD_Vendor.Text = "De_RD_Vendor"
        Me.De_RD_Vendor.UseVisualStyleBackColor = True
        '
        'Process_ToFrom_Cbx
        '
        Me.Process_ToFrom_Cbx.Enabled = False
        Me.Process_ToFrom_Cbx.FormattingEnabled = True
        Me.Process_ToFrom_Cbx.Items.AddRange(New Object() {"Plant-Main", "Vendor"})
        Me.Process_ToFrom_Cbx.Location = New System.Drawing.Point(129, 202)
        Me.Process_ToFrom_Cbx.MaxLength = 50
        Me.Process_ToFrom_Cbx.Name = "Process_ToFrom_Cbx"
        Me.Process_ToFrom_Cbx.Size = New System.Drawing.Size(231, 24)
        Me.Process_ToFrom_Cbx.TabIndex = 529
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(4, 208)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(115, 16)
        Me.Label30.TabIndex = 528
        Me.Label30.Text = "Process To/ From"
        '
        'Process_At_Cbx
        '
        Me.Process_At_Cbx.Enabled = False
        Me.Process_At_Cbx.FormattingEnabled = True
        Me.Process_At_Cbx.Items.AddRange(New Object() {"Plant-Main", "Vendor"})
        Me.Process_At_Cbx.Location = New System.Drawing.Point(129, 168)
        Me.Process_At_Cbx.MaxLength = 50
        Me.Process_At_Cbx.Name = "Process_At_Cbx"
        Me.Process_At_Cbx.Size = New System.Drawing.Size(231, 24)
        Me.Process_At_Cbx.TabIndex = 527
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(4, 174)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(72, 16)
        Me.Label27.TabIndex = 526
        Me.Label27.Text = "Process At"
        '
        'Mat_Man_Label
        '
        Me.Mat_Man_Label.AutoSize = True
        Me.Mat_Man_Label.Location = New System.Drawing.Point(4, 137)
        Me.Mat_Man_Label.Name = "Mat_Man_Label"
        Me.Mat_Man_Label.Size = New System.Drawing.Size(124, 16)
        Me.Mat_Man_Label.TabIndex = 521
        Me.Mat_Man_Label.Text = "Material Manipulate"
        '
        'Mat_Manipulate_CB
        '
        Me.Mat_Manipulate_CB.Enabled = False
        Me.Mat_Manipulate_CB.FormattingEnabled = True
        Me.Mat_Manipulate_CB.Items.AddRange(New Object() {"RM TO PROCESS", "PROCESS TO PROCESS", "PROCESS TO RM", "PROCESS TO FG", "FG TO PROCESS"})
        Me.Mat_Manipulate_CB.Location = New System.Drawing.Point(129, 133)
        Me.Mat_Manipulate_CB.Name = "Mat_Manipulate_CB"
        Me.Mat_Manipulate_CB.Size = New System.Drawing.Size(231, 24)
        Me.Mat_Manipulate_CB.TabIndex = 520
        Me.Mat_Manipulate_CB.Text = "PROCESS TO PROCESS"
        '
        'NewNoLB
        '
        Me.NewNoLB.AutoSize = True
        Me.NewNoLB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewNoLB.Location = New System.Drawing.Point(4, 1)
        Me.NewNoLB.Name = "NewNoLB"
        Me.NewNoLB.Size = New System.Drawing.Size(56, 13)
        Me.NewNoLB.TabIndex = 514
        Me.NewNoLB.Text = "NewNoLB"
        '
        'SJ_Check_Convert_Btn
        '
        Me.SJ_Check_Convert_Btn.Location = New System.Drawing.Point(4, 233)
        Me.SJ_Check_Convert_Btn.Name = "SJ_Check_Convert_Btn"
        Me.SJ_Check_Convert_Btn.Size = New System.Drawing.Size(124, 31)
        Me.SJ_Check_Convert_Btn.TabIndex = 518
        Me.SJ_Check_Convert_Btn.Text = "Check Convert"
        Me.SJ_Check_Convert_Btn.UseVisualStyleBackColor = True
        '
        'SJ_Shift_Cobx
        '
        Me.SJ_Shift_Cobx.FormattingEnabled = True
        Me.SJ_Shift_Cobx.Items.AddRange(New Object() {"DAY", "NIGHT"})
        Me.SJ_Shift_Cobx.Location = New System.Drawing.Point(419, 70)
        Me.SJ_Shift_Cobx.Name = "SJ_Shift_Cobx"
        Me.SJ_Shift_Cobx.Size = New System.Drawing.Size(96, 24)
        Me.SJ_Shift_Cobx.TabIndex = 517
        '
        'SJ_EmpName_CoBx
        '
        Me.SJ_EmpName_CoBx.FormattingEnabled = True
        Me.SJ_EmpName_CoBx.Location = New System.Drawing.Point(129, 102)
        Me.SJ_EmpName_CoBx.Name = "SJ_EmpName_CoBx"
        Me.SJ_EmpName_CoBx.Size = New System.Drawing.Size(230, 24)
        Me.SJ_EmpName_CoBx.TabIndex = 511
        '
        'SJ_EmpNo_CoBx
        '
        Me.SJ_EmpNo_CoBx.FormattingEnabled = True
        Me.SJ_EmpNo_CoBx.Location = New System.Drawing.Point(129, 70)
        Me.SJ_EmpNo_CoBx.Name = "SJ_EmpNo_CoBx"
        Me.SJ_EmpNo_CoBx.Size = New System.Drawing.Size(230, 24)
        Me.SJ_EmpNo_CoBx.TabIndex = 510
        '
        'SJ_MachineName_CoBx
        '
        Me.SJ_MachineName_CoBx.FormattingEnabled = True
        Me.SJ_MachineName_CoBx.Location = New System.Drawing.Point(129, 40)
        Me.SJ_MachineName_CoBx.MaxLength = 20
        Me.SJ_MachineName_CoBx.Name = "SJ_MachineName_CoBx"
        Me.SJ_MachineName_CoBx.Size = New System.Drawing.Size(230, 24)
        Me.SJ_MachineName_CoBx.TabIndex = 509
        '
        'SJ_MachineNo_CoBx
        '
        Me.SJ_MachineNo_CoBx.FormattingEnabled = True
        Me.SJ_MachineNo_CoBx.Location = New System.Drawing.Point(129, 8)
        Me.SJ_MachineNo_CoBx.MaxLength = 50
        Me.SJ_MachineNo_CoBx.Name = "SJ_MachineNo_CoBx"
        Me.SJ_MachineNo_CoBx.Size = New System.Drawing.Size(230, 24)
        Me.SJ_MachineNo_CoBx.TabIndex = 508
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(370, 75)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(46, 16)
        Me.Label9.TabIndex = 507
        Me.Label9.Text = "SHIFT"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(4, 104)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(76, 16)
        Me.Label7.TabIndex = 506
        Me.Label7.Text = "EMP Name"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(4, 74)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(93, 16)
        Me.Label8.TabIndex = 505
        Me.Label8.Text = "EMP Code No"
        '
        'SJ_To_DTP
        '
        Me.SJ_To_DTP.CustomFormat = "dd/MM/yyyy  HH:mm tt"
        Me.SJ_To_DTP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SJ_To_DTP.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.SJ_To_DTP.Location = New System.Drawing.Point(419, 40)
        Me.SJ_To_DTP.Name = "SJ_To_DTP"
        Me.SJ_To_DTP.Size = New System.Drawing.Size(188, 22)
        Me.SJ_To_DTP.TabIndex = 503
        Me.SJ_To_DTP.TabStop = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(379, 44)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(24, 16)
        Me.Label6.TabIndex = 504
        Me.Label6.Text = "To"
        '
        'SJ_From_DTP
        '
        Me.SJ_From_DTP.CustomFormat = "dd/MM/yyyy  HH:mm tt"
        Me.SJ_From_DTP.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SJ_From_DTP.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.SJ_From_DTP.Location = New System.Drawing.Point(419, 8)
        Me.SJ_From_DTP.Name = "SJ_From_DTP"
        Me.SJ_From_DTP.Size = New System.Drawing.Size(188, 22)
        Me.SJ_From_DTP.TabIndex = 501
        Me.SJ_From_DTP.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(373, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(38, 16)
        Me.Label5.TabIndex = 502
        Me.Label5.Text = "From"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(4, 44)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(98, 16)
        Me.Label4.TabIndex = 500
        Me.Label4.Text = "Machine Name"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(4, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(79, 16)
        Me.Label3.TabIndex = 499
        Me.Label3.Text = "Machine No"
        '
        'DC_Panel_Save
        '
        Me.DC_Panel_Save.BackColor = System.Drawing.Color.DarkGray
        Me.DC_Panel_Save.Controls.Add(Me.Cancel_DC_Btn)
        Me.DC_Panel_Save.Controls.Add(Me.Mat_Status_Btn)
        Me.DC_Panel_Save.Controls.Add(Me.Transfer_Btn)
        Me.DC_Panel_Save.Controls.Add(Me.Setting_DC_Btn)
        Me.DC_Panel_Save.Controls.Add(Me.Process_DC_btn)
        Me.DC_Panel_Save.Controls.Add(Me.Save_DC_Btn)
        Me.DC_Panel_Save.Controls.Add(Me.New_DC_Btn)
        Me.DC_Panel_Save.Dock = System.Windows.Forms.DockStyle.Top
        Me.DC_Panel_Save.Location = New System.Drawing.Point(0, 0)
        Me.DC_Panel_Save.Name = "DC_Panel_Save"
        Me.DC_Panel_Save.Size = New System.Drawing.Size(1351, 57)
        Me.DC_Panel_Save.TabIndex = 519
        '
        'Cancel_DC_Btn
        '
        Me.Cancel_DC_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cancel_DC_Btn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Cancel_DC_Btn.Location = New System.Drawing.Point(335, 3)
        Me.Cancel_DC_Btn.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Cancel_DC_Btn.Name = "Cancel_DC_Btn"
        Me.Cancel_DC_Btn.Size = New System.Drawing.Size(50, 50)
        Me.Cancel_DC_Btn.TabIndex = 518
        Me.Cancel_DC_Btn.Tag = "Grid"
        Me.Cancel_DC_Btn.Text = "Cancel"
        Me.Cancel_DC_Btn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Cancel_DC_Btn.UseVisualStyleBackColor = True
        Me.Cancel_DC_Btn.Visible = False
        '
        'Mat_Status_Btn
        '
        Me.Mat_Status_Btn.Enabled = False
        Me.Mat_Status_Btn.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mat_Status_Btn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Mat_Status_Btn.Location = New System.Drawing.Point(280, 3)
        Me.Mat_Status_Btn.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Mat_Status_Btn.Name = "Mat_Status_Btn"
        Me.Mat_Status_Btn.Size = New System.Drawing.Size(50, 50)
        Me.Mat_Status_Btn.TabIndex = 517
        Me.Mat_Status_Btn.Tag = "Grid"
        Me.Mat_Status_Btn.Text = "Material Status"
        Me.Mat_Status_Btn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip_ALL.SetToolTip(Me.Mat_Status_Btn, "Setting")
        Me.Mat_Status_Btn.UseVisualStyleBackColor = True
        Me.Mat_Status_Btn.Visible = False
        '
        'Transfer_Btn
        '
        Me.Transfer_Btn.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Transfer_Btn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Transfer_Btn.Location = New System.Drawing.Point(225, 3)
        Me.Transfer_Btn.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Transfer_Btn.Name = "Transfer_Btn"
        Me.Transfer_Btn.Size = New System.Drawing.Size(50, 50)
        Me.Transfer_Btn.TabIndex = 516
        Me.Transfer_Btn.Tag = "Grid"
        Me.Transfer_Btn.Text = "Print Transfer"
        Me.Transfer_Btn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip_ALL.SetToolTip(Me.Transfer_Btn, "Setting")
        Me.Transfer_Btn.UseVisualStyleBackColor = True
        Me.Transfer_Btn.Visible = False
        '
        'Setting_DC_Btn
        '
        Me.Setting_DC_Btn.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Setting_DC_Btn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Setting_DC_Btn.Location = New System.Drawing.Point(170, 3)
        Me.Setting_DC_Btn.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Setting_DC_Btn.Name = "Setting_DC_Btn"
        Me.Setting_DC_Btn.Size = New System.Drawing.Size(50, 50)
        Me.Setting_DC_Btn.TabIndex = 515
        Me.Setting_DC_Btn.Tag = "Grid"
        Me.Setting_DC_Btn.Text = "Setting"
        Me.Setting_DC_Btn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip_ALL.SetToolTip(Me.Setting_DC_Btn, "Setting")
        Me.Setting_DC_Btn.UseVisualStyleBackColor = True
        Me.Setting_DC_Btn.Visible = False
        '
        'Process_DC_btn
        '
        Me.Process_DC_btn.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_DC_btn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Process_DC_btn.Location = New System.Drawing.Point(115, 3)
        Me.Process_DC_btn.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Process_DC_btn.Name = "Process_DC_btn"
        Me.Process_DC_btn.Size = New System.Drawing.Size(50, 50)
        Me.Process_DC_btn.TabIndex = 514
        Me.Process_DC_btn.Tag = "Grid"
        Me.Process_DC_btn.Text = "Process"
        Me.Process_DC_btn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Process_DC_btn.UseVisualStyleBackColor = True
        Me.Process_DC_btn.Visible = False
        '
        'Save_DC_Btn
        '
        Me.Save_DC_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save_DC_Btn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Save_DC_Btn.Location = New System.Drawing.Point(60, 3)
        Me.Save_DC_Btn.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Save_DC_Btn.Name = "Save_DC_Btn"
        Me.Save_DC_Btn.Size = New System.Drawing.Size(50, 50)
        Me.Save_DC_Btn.TabIndex = 512
        Me.Save_DC_Btn.Tag = "Grid"
        Me.Save_DC_Btn.Text = "Save"
        Me.Save_DC_Btn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Save_DC_Btn.UseVisualStyleBackColor = True
        '
        'New_DC_Btn
        '
        Me.New_DC_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.New_DC_Btn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.New_DC_Btn.Location = New System.Drawing.Point(5, 3)
        Me.New_DC_Btn.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.New_DC_Btn.Name = "New_DC_Btn"
        Me.New_DC_Btn.Size = New System.Drawing.Size(50, 50)
        Me.New_DC_Btn.TabIndex = 513
        Me.New_DC_Btn.Tag = "Grid"
        Me.New_DC_Btn.Text = "New"
        Me.New_DC_Btn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.New_DC_Btn.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(666, 71)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(52, 16)
        Me.Label13.TabIndex = 516
        Me.Label13.Text = "Method"
        '
        'Conversion_Cobx
        '
        Me.Conversion_Cobx.Enabled = False
        Me.Conversion_Cobx.FormattingEnabled = True
        Me.Conversion_Cobx.Items.AddRange(New Object() {"MANUAL", "NORMS-AUTOMATIC "})
        Me.Conversion_Cobx.Location = New System.Drawing.Point(723, 67)
        Me.Conversion_Cobx.Name = "Conversion_Cobx"
        Me.Conversion_Cobx.Size = New System.Drawing.Size(173, 24)
        Me.Conversion_Cobx.Sorted = True
        Me.Conversion_Cobx.TabIndex = 515
        Me.Conversion_Cobx.Text = "NORMS-AUTOMATIC "
        '
        'BG_DG
        '
        Me.BG_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BG_DG.Location = New System.Drawing.Point(1201, 87)
        Me.BG_DG.Name = "BG_DG"
        Me.BG_DG.ReadOnly = True
        Me.BG_DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.BG_DG.Size = New System.Drawing.Size(131, 84)
        Me.BG_DG.TabIndex = 514
        Me.BG_DG.Visible = False
        '
        'SelectMinusPlus_Cbx
        '
        Me.SelectMinusPlus_Cbx.FormattingEnabled = True
        Me.SelectMinusPlus_Cbx.Items.AddRange(New Object() {"QUANTITY PLUS", "QUANTITY MINUS", "BOTH"})
        Me.SelectMinusPlus_Cbx.Location = New System.Drawing.Point(913, 66)
        Me.SelectMinusPlus_Cbx.Name = "SelectMinusPlus_Cbx"
        Me.SelectMinusPlus_Cbx.Size = New System.Drawing.Size(165, 24)
        Me.SelectMinusPlus_Cbx.TabIndex = 498
        Me.SelectMinusPlus_Cbx.Text = "QUANTITY PLUS"
        '
        'SJ_No_LB
        '
        Me.SJ_No_LB.AutoSize = True
        Me.SJ_No_LB.Location = New System.Drawing.Point(1201, 68)
        Me.SJ_No_LB.Name = "SJ_No_LB"
        Me.SJ_No_LB.Size = New System.Drawing.Size(62, 16)
        Me.SJ_No_LB.TabIndex = 497
        Me.SJ_No_LB.Text = "Label490"
        '
        'SJ_No_Next_Btn
        '
        Me.SJ_No_Next_Btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SJ_No_Next_Btn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SJ_No_Next_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SJ_No_Next_Btn.ForeColor = System.Drawing.Color.White
        Me.SJ_No_Next_Btn.Location = New System.Drawing.Point(290, 69)
        Me.SJ_No_Next_Btn.Name = "SJ_No_Next_Btn"
        Me.SJ_No_Next_Btn.Size = New System.Drawing.Size(18, 23)
        Me.SJ_No_Next_Btn.TabIndex = 496
        Me.SJ_No_Next_Btn.Text = ">"
        Me.SJ_No_Next_Btn.UseVisualStyleBackColor = False
        '
        'SJ_No_Prevs_Btn
        '
        Me.SJ_No_Prevs_Btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.SJ_No_Prevs_Btn.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SJ_No_Prevs_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SJ_No_Prevs_Btn.ForeColor = System.Drawing.Color.White
        Me.SJ_No_Prevs_Btn.Location = New System.Drawing.Point(113, 69)
        Me.SJ_No_Prevs_Btn.Name = "SJ_No_Prevs_Btn"
        Me.SJ_No_Prevs_Btn.Size = New System.Drawing.Size(18, 23)
        Me.SJ_No_Prevs_Btn.TabIndex = 495
        Me.SJ_No_Prevs_Btn.Text = "<"
        Me.SJ_No_Prevs_Btn.UseVisualStyleBackColor = False
        '
        'SJ_DG_Selected_LB
        '
        Me.SJ_DG_Selected_LB.AutoSize = True
        Me.SJ_DG_Selected_LB.Location = New System.Drawing.Point(1078, 68)
        Me.SJ_DG_Selected_LB.Name = "SJ_DG_Selected_LB"
        Me.SJ_DG_Selected_LB.Size = New System.Drawing.Size(134, 16)
        Me.SJ_DG_Selected_LB.TabIndex = 494
        Me.SJ_DG_Selected_LB.Text = "SJ_DG_Selected_LB"
        '
        'SerialNo_Label
        '
        Me.SerialNo_Label.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SerialNo_Label.Location = New System.Drawing.Point(8, 65)
        Me.SerialNo_Label.Name = "SerialNo_Label"
        Me.SerialNo_Label.Size = New System.Drawing.Size(115, 30)
        Me.SerialNo_Label.TabIndex = 486
        Me.SerialNo_Label.Text = "Direct Conversion No"
        Me.SerialNo_Label.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SJ_No
        '
        Me.SJ_No.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SJ_No.Location = New System.Drawing.Point(133, 69)
        Me.SJ_No.Name = "SJ_No"
        Me.SJ_No.Size = New System.Drawing.Size(158, 24)
        Me.SJ_No.TabIndex = 487
        Me.SJ_No.TabStop = False
        Me.SJ_No.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SJ_DateTimePicker
        '
        Me.SJ_DateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SJ_DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.SJ_DateTimePicker.Location = New System.Drawing.Point(331, 67)
        Me.SJ_DateTimePicker.Name = "SJ_DateTimePicker"
        Me.SJ_DateTimePicker.Size = New System.Drawing.Size(107, 22)
        Me.SJ_DateTimePicker.TabIndex = 488
        Me.SJ_DateTimePicker.TabStop = False
        '
        'Label197
        '
        Me.Label197.AutoSize = True
        Me.Label197.Location = New System.Drawing.Point(309, 71)
        Me.Label197.Name = "Label197"
        Me.Label197.Size = New System.Drawing.Size(20, 16)
        Me.Label197.TabIndex = 489
        Me.Label197.Text = "Dt"
        '
        'Report_Status_Btn
        '
        Me.Report_Status_Btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Report_Status_Btn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Report_Status_Btn.Controls.Add(Me.CellMa2)
        Me.Report_Status_Btn.Controls.Add(Me.SJ_Minus_GroupBox)
        Me.Report_Status_Btn.Controls.Add(Me.SJ_Plus_GroupBox)
        Me.Report_Status_Btn.Location = New System.Drawing.Point(3, 439)
        Me.Report_Status_Btn.Name = "Report_Status_Btn"
        Me.Report_Status_Btn.Size = New System.Drawing.Size(1183, 226)
        Me.Report_Status_Btn.TabIndex = 485
        '
        'CellMa2
        '
        Me.CellMa2.BackColor = System.Drawing.Color.Black
        Me.CellMa2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CellMa2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellMa2.ForeColor = System.Drawing.Color.White
        Me.CellMa2.Location = New System.Drawing.Point(411, 330)
        Me.CellMa2.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CellMa2.Name = "CellMa2"
        Me.CellMa2.Size = New System.Drawing.Size(94, 15)
        Me.CellMa2.TabIndex = 318
        Me.CellMa2.Visible = False
        '
        'SJ_Minus_GroupBox
        '
        Me.SJ_Minus_GroupBox.BackColor = System.Drawing.Color.LightPink
        Me.SJ_Minus_GroupBox.Controls.Add(Me.CopyToPlus)
        Me.SJ_Minus_GroupBox.Controls.Add(Me.SJ_Minus_Panel)
        Me.SJ_Minus_GroupBox.Location = New System.Drawing.Point(35, 11)
        Me.SJ_Minus_GroupBox.Name = "SJ_Minus_GroupBox"
        Me.SJ_Minus_GroupBox.Size = New System.Drawing.Size(396, 225)
        Me.SJ_Minus_GroupBox.TabIndex = 316
        Me.SJ_Minus_GroupBox.TabStop = False
        Me.SJ_Minus_GroupBox.Text = "QUANTITY MINUS - Focus - Press F5"
        '
        'CopyToPlus
        '
        Me.CopyToPlus.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CopyToPlus.Location = New System.Drawing.Point(283, 44)
        Me.CopyToPlus.Name = "CopyToPlus"
        Me.CopyToPlus.Size = New System.Drawing.Size(95, 23)
        Me.CopyToPlus.TabIndex = 305
        Me.CopyToPlus.Text = "Copy To Plus  >>"
        Me.CopyToPlus.UseVisualStyleBackColor = True
        Me.CopyToPlus.Visible = False
        '
        'SJ_Minus_Panel
        '
        Me.SJ_Minus_Panel.Controls.Add(Me.ChkM_List)
        Me.SJ_Minus_Panel.Controls.Add(Me.ChkM_DG)
        Me.SJ_Minus_Panel.Controls.Add(Me.CellMa_Minus)
        Me.SJ_Minus_Panel.Controls.Add(Me.SJ_Minus_DG)
        Me.SJ_Minus_Panel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SJ_Minus_Panel.Location = New System.Drawing.Point(3, 20)
        Me.SJ_Minus_Panel.Name = "SJ_Minus_Panel"
        Me.SJ_Minus_Panel.Size = New System.Drawing.Size(351, 199)
        Me.SJ_Minus_Panel.TabIndex = 304
        '
        'ChkM_List
        '
        Me.ChkM_List.FormattingEnabled = True
        Me.ChkM_List.ItemHeight = 18
        Me.ChkM_List.Location = New System.Drawing.Point(109, 175)
        Me.ChkM_List.Name = "ChkM_List"
        Me.ChkM_List.Size = New System.Drawing.Size(120, 94)
        Me.ChkM_List.TabIndex = 307
        Me.ChkM_List.Visible = False
        '
        'ChkM_DG
        '
        Me.ChkM_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ChkM_DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ChkM_Code, Me.ChkM_Process, Me.ChkM_MinusQty, Me.ChkM_PlusQty})
        Me.ChkM_DG.Location = New System.Drawing.Point(23, 95)
        Me.ChkM_DG.Name = "ChkM_DG"
        Me.ChkM_DG.Size = New System.Drawing.Size(434, 128)
        Me.ChkM_DG.TabIndex = 306
        Me.ChkM_DG.Visible = False
        '
        'ChkM_Code
        '
        Me.ChkM_Code.HeaderText = "Code"
        Me.ChkM_Code.Name = "ChkM_Code"
        '
        'ChkM_Process
        '
        Me.ChkM_Process.HeaderText = "Process"
        Me.ChkM_Process.Name = "ChkM_Process"
        '
        'ChkM_MinusQty
        '
        Me.ChkM_MinusQty.HeaderText = "Minus Qty"
        Me.ChkM_MinusQty.Name = "ChkM_MinusQty"
        '
        'ChkM_PlusQty
        '
        Me.ChkM_PlusQty.HeaderText = "Plus Qty"
        Me.ChkM_PlusQty.Name = "ChkM_PlusQty"
        '
        'CellMa_Minus
        '
        Me.CellMa_Minus.BackColor = System.Drawing.Color.Black
        Me.CellMa_Minus.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CellMa_Minus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellMa_Minus.ForeColor = System.Drawing.Color.White
        Me.CellMa_Minus.Location = New System.Drawing.Point(228, 60)
        Me.CellMa_Minus.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CellMa_Minus.Name = "CellMa_Minus"
        Me.CellMa_Minus.Size = New System.Drawing.Size(94, 15)
        Me.CellMa_Minus.TabIndex = 305
        Me.CellMa_Minus.Visible = False
        '
        'SJ_Minus_DG
        '
        DataGridViewCellStyle56.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle56.BackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle56.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle56.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle56.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle56.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle56.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SJ_Minus_DG.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle56
        Me.SJ_Minus_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SJ_Minus_DG.DefaultCellStyle = DataGridViewCellStyle1
        Me.SJ_Minus_DG.Location = New System.Drawing.Point(9, 24)
        Me.SJ_Minus_DG.Name = "SJ_Minus_DG"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SJ_Minus_DG.RowHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.SJ_Minus_DG.RowTemplate.Height = 24
        Me.SJ_Minus_DG.Size = New System.Drawing.Size(293, 100)
        Me.SJ_Minus_DG.TabIndex = 303
        Me.SJ_Minus_DG.TabStop = False
        '
        'SJ_Plus_GroupBox
        '
        Me.SJ_Plus_GroupBox.BackColor = System.Drawing.Color.PaleGreen
        Me.SJ_Plus_GroupBox.Controls.Add(Me.CopyToMinus)
        Me.SJ_Plus_GroupBox.Controls.Add(Me.SJ_Plus_Panel)
        Me.SJ_Plus_GroupBox.Location = New System.Drawing.Point(513, 15)
        Me.SJ_Plus_GroupBox.Name = "SJ_Plus_GroupBox"
        Me.SJ_Plus_GroupBox.Size = New System.Drawing.Size(424, 168)
        Me.SJ_Plus_GroupBox.TabIndex = 317
        Me.SJ_Plus_GroupBox.TabStop = False
        Me.SJ_Plus_GroupBox.Text = "QUANTITY PLUS - Focus - Press F8"
        '
        'CopyToMinus
        '
        Me.CopyToMinus.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CopyToMinus.Location = New System.Drawing.Point(0, 139)
        Me.CopyToMinus.Name = "CopyToMinus"
        Me.CopyToMinus.Size = New System.Drawing.Size(95, 23)
        Me.CopyToMinus.TabIndex = 306
        Me.CopyToMinus.Text = "<< Copy to Minus"
        Me.CopyToMinus.UseVisualStyleBackColor = True
        Me.CopyToMinus.Visible = False
        '
        'SJ_Plus_Panel
        '
        Me.SJ_Plus_Panel.Controls.Add(Me.CellMa_Plus)
        Me.SJ_Plus_Panel.Controls.Add(Me.SJ_Plus_DG)
        Me.SJ_Plus_Panel.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SJ_Plus_Panel.Location = New System.Drawing.Point(3, 20)
        Me.SJ_Plus_Panel.Name = "SJ_Plus_Panel"
        Me.SJ_Plus_Panel.Size = New System.Drawing.Size(356, 100)
        Me.SJ_Plus_Panel.TabIndex = 304
        '
        'CellMa_Plus
        '
        Me.CellMa_Plus.BackColor = System.Drawing.Color.Black
        Me.CellMa_Plus.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CellMa_Plus.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CellMa_Plus.ForeColor = System.Drawing.Color.White
        Me.CellMa_Plus.Location = New System.Drawing.Point(19, 80)
        Me.CellMa_Plus.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.CellMa_Plus.Name = "CellMa_Plus"
        Me.CellMa_Plus.Size = New System.Drawing.Size(94, 15)
        Me.CellMa_Plus.TabIndex = 305
        Me.CellMa_Plus.Visible = False
        '
        'SJ_Plus_DG
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SJ_Plus_DG.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.SJ_Plus_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.SJ_Plus_DG.DefaultCellStyle = DataGridViewCellStyle4
        Me.SJ_Plus_DG.EnableHeadersVisualStyles = False
        Me.SJ_Plus_DG.Location = New System.Drawing.Point(13, 3)
        Me.SJ_Plus_DG.Name = "SJ_Plus_DG"
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.SJ_Plus_DG.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.SJ_Plus_DG.RowTemplate.Height = 24
        Me.SJ_Plus_DG.Size = New System.Drawing.Size(307, 83)
        Me.SJ_Plus_DG.TabIndex = 303
        Me.SJ_Plus_DG.TabStop = False
        '
        'SJ_Report_Button
        '
        Me.SJ_Report_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SJ_Report_Button.Location = New System.Drawing.Point(691, 14)
        Me.SJ_Report_Button.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.SJ_Report_Button.Name = "SJ_Report_Button"
        Me.SJ_Report_Button.Size = New System.Drawing.Size(35, 35)
        Me.SJ_Report_Button.TabIndex = 493
        Me.SJ_Report_Button.Tag = "New"
        Me.SJ_Report_Button.Text = "Report"
        Me.SJ_Report_Button.UseVisualStyleBackColor = True
        '
        'SJ_Save_Button
        '
        Me.SJ_Save_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SJ_Save_Button.Location = New System.Drawing.Point(647, 15)
        Me.SJ_Save_Button.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.SJ_Save_Button.Name = "SJ_Save_Button"
        Me.SJ_Save_Button.Size = New System.Drawing.Size(35, 35)
        Me.SJ_Save_Button.TabIndex = 492
        Me.SJ_Save_Button.Text = "Save"
        Me.SJ_Save_Button.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.SJ_Save_Button.UseVisualStyleBackColor = True
        '
        'SJ_Modify_Button
        '
        Me.SJ_Modify_Button.Enabled = False
        Me.SJ_Modify_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SJ_Modify_Button.Location = New System.Drawing.Point(606, 15)
        Me.SJ_Modify_Button.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.SJ_Modify_Button.Name = "SJ_Modify_Button"
        Me.SJ_Modify_Button.Size = New System.Drawing.Size(35, 35)
        Me.SJ_Modify_Button.TabIndex = 491
        Me.SJ_Modify_Button.Text = "Modify"
        Me.SJ_Modify_Button.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.SJ_Modify_Button.UseVisualStyleBackColor = True
        '
        'SJ_New_Button
        '
        Me.SJ_New_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SJ_New_Button.Location = New System.Drawing.Point(565, 15)
        Me.SJ_New_Button.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.SJ_New_Button.Name = "SJ_New_Button"
        Me.SJ_New_Button.Size = New System.Drawing.Size(35, 35)
        Me.SJ_New_Button.TabIndex = 490
        Me.SJ_New_Button.Tag = "New"
        Me.SJ_New_Button.Text = "New"
        Me.SJ_New_Button.UseVisualStyleBackColor = True
        '
        'TabPage3
        '
        Me.TabPage3.Location = New System.Drawing.Point(4, 22)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(1461, 715)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "TabPage3"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'TabPage4
        '
        Me.TabPage4.Location = New System.Drawing.Point(4, 22)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(1461, 715)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "TabPage4"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'TabPage5
        '
        Me.TabPage5.Location = New System.Drawing.Point(4, 22)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(1461, 715)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "TabPage5"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'TabPage6
        '
        Me.TabPage6.Location = New System.Drawing.Point(4, 22)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(1461, 715)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "TabPage6"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'TabPage7
        '
        Me.TabPage7.Location = New System.Drawing.Point(4, 22)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(1461, 715)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "TabPage7"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'TabPage8
        '
        Me.TabPage8.Location = New System.Drawing.Point(4, 22)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(1461, 715)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "TabPage8"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'TabPage9
        '
        Me.TabPage9.Location = New System.Drawing.Point(4, 22)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(1461, 715)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "TabPage9"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'TabPage10
        '
        Me.TabPage10.Location = New System.Drawing.Point(4, 22)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(1461, 715)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "TabPage10"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'TabPage11
        '
        Me.TabPage11.Location = New System.Drawing.Point(4, 22)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(1461, 715)
        Me.TabPage11.TabIndex = 10
        Me.TabPage11.Text = "TabPage11"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'TabPage12
        '
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(1461, 715)
        Me.TabPage12.TabIndex = 11
        Me.TabPage12.Text = "TabPage12"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'TabPage13
        '
        Me.TabPage13.Location = New System.Drawing.Point(4, 22)
        Me.TabPage13.Name = "TabPage13"
        Me.TabPage13.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage13.Size = New System.Drawing.Size(1461, 715)
        Me.TabPage13.TabIndex = 12
        Me.TabPage13.Text = "TabPage13"
        Me.TabPage13.UseVisualStyleBackColor = True
        '
        'TabPage14
        '
        Me.TabPage14.Location = New System.Drawing.Point(4, 22)
        Me.TabPage14.Name = "TabPage14"
        Me.TabPage14.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage14.Size = New System.Drawing.Size(1461, 715)
        Me.TabPage14.TabIndex = 13
        Me.TabPage14.Text = "TabPage14"
        Me.TabPage14.UseVisualStyleBackColor = True
        '
        'TabPage15
        '
        Me.TabPage15.Location = New System.Drawing.Point(4, 22)
        Me.TabPage15.Name = "TabPage15"
        Me.TabPage15.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage15.Size = New System.Drawing.Size(1461, 715)
        Me.TabPage15.TabIndex = 14
        Me.TabPage15.Text = "TabPage15"
        Me.TabPage15.UseVisualStyleBackColor = True
        '
        'MaxMin_Btn
        '
        Me.MaxMin_Btn.Font = New System.Drawing.Font("Arial Narrow", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxMin_Btn.Location = New System.Drawing.Point(8, 46)
        Me.MaxMin_Btn.Name = "MaxMin_Btn"
        Me.MaxMin_Btn.Size = New System.Drawing.Size(125, 26)
        Me.MaxMin_Btn.TabIndex = 433
        Me.MaxMin_Btn.Text = "Close Item View"
        Me.MaxMin_Btn.UseVisualStyleBackColor = True
        Me.MaxMin_Btn.Visible = False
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
        Me.LoginPanel1.Location = New System.Drawing.Point(1384, 6)
        Me.LoginPanel1.Name = "LoginPanel1"
        Me.LoginPanel1.Size = New System.Drawing.Size(242, 62)
        Me.LoginPanel1.TabIndex = 479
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
        'Temp_Date
        '
        Me.Temp_Date.Location = New System.Drawing.Point(8, 444)
        Me.Temp_Date.Name = "Temp_Date"
        Me.Temp_Date.Size = New System.Drawing.Size(70, 20)
        Me.Temp_Date.TabIndex = 441
        Me.Temp_Date.Visible = False
        '
        'NewDataGridView2
        '
        Me.NewDataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.NewDataGridView2.Location = New System.Drawing.Point(8, 72)
        Me.NewDataGridView2.Name = "NewDataGridView2"
        Me.NewDataGridView2.ReadOnly = True
        Me.NewDataGridView2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.NewDataGridView2.Size = New System.Drawing.Size(87, 136)
        Me.NewDataGridView2.TabIndex = 480
        '
        'All_ProductGroupBox2
        '
        Me.All_ProductGroupBox2.BackColor = System.Drawing.Color.Cyan
        Me.All_ProductGroupBox2.Controls.Add(Me.ALL_ProductDataGridView)
        Me.All_ProductGroupBox2.Controls.Add(Me.ALL_Search_Text)
        Me.All_ProductGroupBox2.Controls.Add(Me.Label131)
        Me.All_ProductGroupBox2.Controls.Add(Me.Label132)
        Me.All_ProductGroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.All_ProductGroupBox2.Location = New System.Drawing.Point(32, 155)
        Me.All_ProductGroupBox2.Name = "All_ProductGroupBox2"
        Me.All_ProductGroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.All_ProductGroupBox2.Size = New System.Drawing.Size(211, 190)
        Me.All_ProductGroupBox2.TabIndex = 481
        Me.All_ProductGroupBox2.TabStop = False
        Me.All_ProductGroupBox2.Text = "Click here to Close  <<<>>> Product List"
        Me.All_ProductGroupBox2.Visible = False
        '
        'ALL_ProductDataGridView
        '
        Me.ALL_ProductDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ALL_ProductDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.Color.White
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ALL_ProductDataGridView.DefaultCellStyle = DataGridViewCellStyle6
        Me.ALL_ProductDataGridView.Location = New System.Drawing.Point(5, 22)
        Me.ALL_ProductDataGridView.Name = "ALL_ProductDataGridView"
        Me.ALL_ProductDataGridView.ReadOnly = True
        Me.ALL_ProductDataGridView.RowHeadersVisible = False
        Me.ALL_ProductDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ALL_ProductDataGridView.Size = New System.Drawing.Size(126, 89)
        Me.ALL_ProductDataGridView.TabIndex = 220
        '
        'ALL_Search_Text
        '
        Me.ALL_Search_Text.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ALL_Search_Text.Location = New System.Drawing.Point(301, 8)
        Me.ALL_Search_Text.Name = "ALL_Search_Text"
        Me.ALL_Search_Text.Size = New System.Drawing.Size(103, 18)
        Me.ALL_Search_Text.TabIndex = 325
        '
        'Label131
        '
        Me.Label131.BackColor = System.Drawing.Color.Cyan
        Me.Label131.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label131.Location = New System.Drawing.Point(521, 9)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(25, 16)
        Me.Label131.TabIndex = 324
        Me.Label131.Text = "+"
        Me.Label131.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label132
        '
        Me.Label132.BackColor = System.Drawing.Color.Cyan
        Me.Label132.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label132.Location = New System.Drawing.Point(489, 9)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(25, 16)
        Me.Label132.TabIndex = 323
        Me.Label132.Text = "-"
        Me.Label132.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SearchProductNameAnyPart_CB
        '
        Me.SearchProductNameAnyPart_CB.AutoSize = True
        Me.SearchProductNameAnyPart_CB.Checked = True
        Me.SearchProductNameAnyPart_CB.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SearchProductNameAnyPart_CB.Location = New System.Drawing.Point(19, 63)
        Me.SearchProductNameAnyPart_CB.Name = "SearchProductNameAnyPart_CB"
        Me.SearchProductNameAnyPart_CB.Size = New System.Drawing.Size(182, 17)
        Me.SearchProductNameAnyPart_CB.TabIndex = 512
        Me.SearchProductNameAnyPart_CB.Text = "SearchProductNameAnyPart_CB"
        Me.SearchProductNameAnyPart_CB.UseVisualStyleBackColor = True
        '
        'ALL_Stk_Timer
        '
        Me.ALL_Stk_Timer.Interval = 500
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
        'Show_Material_Status_Btn
        '
        Me.Show_Material_Status_Btn.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Show_Material_Status_Btn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Show_Material_Status_Btn.Location = New System.Drawing.Point(547, 21)
        Me.Show_Material_Status_Btn.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Show_Material_Status_Btn.Name = "Show_Material_Status_Btn"
        Me.Show_Material_Status_Btn.Size = New System.Drawing.Size(50, 50)
        Me.Show_Material_Status_Btn.TabIndex = 539
        Me.Show_Material_Status_Btn.Tag = "Grid"
        Me.Show_Material_Status_Btn.Text = "Show"
        Me.Show_Material_Status_Btn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ToolTip_ALL.SetToolTip(Me.Show_Material_Status_Btn, "Setting")
        Me.Show_Material_Status_Btn.UseVisualStyleBackColor = True
        Me.Show_Material_Status_Btn.Visible = False
        '
        'Temp_DG
        '
        Me.Temp_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Temp_DG.Location = New System.Drawing.Point(16, 472)
        Me.Temp_DG.Name = "Temp_DG"
        Me.Temp_DG.ReadOnly = True
        Me.Temp_DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Temp_DG.Size = New System.Drawing.Size(90, 65)
        Me.Temp_DG.TabIndex = 513
        '
        'ChangeTimer1
        '
        Me.ChangeTimer1.Interval = 2500
        '
        'Process_GroupBox
        '
        Me.Process_GroupBox.BackColor = System.Drawing.Color.White
        Me.Process_GroupBox.Controls.Add(Me.Process_Name_Listbox)
        Me.Process_GroupBox.Controls.Add(Me.Process_Create_Panel)
        Me.Process_GroupBox.Controls.Add(Me.Process_GroupBox_Close_Button)
        Me.Process_GroupBox.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_GroupBox.Location = New System.Drawing.Point(618, 0)
        Me.Process_GroupBox.Name = "Process_GroupBox"
        Me.Process_GroupBox.Size = New System.Drawing.Size(836, 434)
        Me.Process_GroupBox.TabIndex = 514
        Me.Process_GroupBox.TabStop = False
        Me.Process_GroupBox.Text = "Process Name Creation"
        Me.Process_GroupBox.Visible = False
        '
        'Process_Name_Listbox
        '
        Me.Process_Name_Listbox.FormattingEnabled = True
        Me.Process_Name_Listbox.ItemHeight = 15
        Me.Process_Name_Listbox.Location = New System.Drawing.Point(661, 24)
        Me.Process_Name_Listbox.Name = "Process_Name_Listbox"
        Me.Process_Name_Listbox.Size = New System.Drawing.Size(146, 34)
        Me.Process_Name_Listbox.Sorted = True
        Me.Process_Name_Listbox.TabIndex = 526
        '
        'Process_Create_Panel
        '
        Me.Process_Create_Panel.BackColor = System.Drawing.Color.LightGray
        Me.Process_Create_Panel.Controls.Add(Me.Process_Model_DG)
        Me.Process_Create_Panel.Controls.Add(Me.Process_No_ListBox)
        Me.Process_Create_Panel.Controls.Add(Me.Process_Main_DG)
        Me.Process_Create_Panel.Controls.Add(Me.Process_DG_Panel)
        Me.Process_Create_Panel.Controls.Add(Me.Process_Method)
        Me.Process_Create_Panel.Controls.Add(Me.Save_Process_Create_Btn)
        Me.Process_Create_Panel.Controls.Add(Me.Delete_Process_Create_Btn)
        Me.Process_Create_Panel.Controls.Add(Me.Select_Other_Model_Template)
        Me.Process_Create_Panel.Location = New System.Drawing.Point(17, 19)
        Me.Process_Create_Panel.Name = "Process_Create_Panel"
        Me.Process_Create_Panel.Size = New System.Drawing.Size(761, 483)
        Me.Process_Create_Panel.TabIndex = 0
        '
        'Process_Model_DG
        '
        Me.Process_Model_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Process_Model_DG.Location = New System.Drawing.Point(201, 15)
        Me.Process_Model_DG.Name = "Process_Model_DG"
        Me.Process_Model_DG.ReadOnly = True
        Me.Process_Model_DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Process_Model_DG.Size = New System.Drawing.Size(72, 34)
        Me.Process_Model_DG.TabIndex = 525
        Me.Process_Model_DG.Visible = False
        '
        'Process_No_ListBox
        '
        Me.Process_No_ListBox.FormattingEnabled = True
        Me.Process_No_ListBox.ItemHeight = 15
        Me.Process_No_ListBox.Location = New System.Drawing.Point(363, 12)
        Me.Process_No_ListBox.Name = "Process_No_ListBox"
        Me.Process_No_ListBox.Size = New System.Drawing.Size(81, 94)
        Me.Process_No_ListBox.TabIndex = 522
        Me.Process_No_ListBox.Visible = False
        '
        'Process_Main_DG
        '
        Me.Process_Main_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Process_Main_DG.Location = New System.Drawing.Point(617, 21)
        Me.Process_Main_DG.Name = "Process_Main_DG"
        Me.Process_Main_DG.ReadOnly = True
        Me.Process_Main_DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Process_Main_DG.Size = New System.Drawing.Size(87, 66)
        Me.Process_Main_DG.TabIndex = 520
        Me.Process_Main_DG.Visible = False
        '
        'Process_DG_Panel
        '
        Me.Process_DG_Panel.Controls.Add(Me.Process_Itean_Name2_LB)
        Me.Process_DG_Panel.Controls.Add(Me.Unit_LB)
        Me.Process_DG_Panel.Controls.Add(Me.HSN_LB)
        Me.Process_DG_Panel.Controls.Add(Me.Tax01Percent)
        Me.Process_DG_Panel.Controls.Add(Me.Fill_Process_Stock_DG)
        Me.Process_DG_Panel.Controls.Add(Me.Process_DG)
        Me.Process_DG_Panel.Controls.Add(Me.Process_Itean_Name_LB)
        Me.Process_DG_Panel.Controls.Add(Me.Tax03Percent)
        Me.Process_DG_Panel.Controls.Add(Me.Process_Itean_Code_LB)
        Me.Process_DG_Panel.Controls.Add(Me.Label15)
        Me.Process_DG_Panel.Controls.Add(Me.Tax02Percent)
        Me.Process_DG_Panel.Controls.Add(Me.Label14)
        Me.Process_DG_Panel.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_DG_Panel.Location = New System.Drawing.Point(6, 64)
        Me.Process_DG_Panel.Name = "Process_DG_Panel"
        Me.Process_DG_Panel.Size = New System.Drawing.Size(752, 358)
        Me.Process_DG_Panel.TabIndex = 519
        '
        'Process_Itean_Name2_LB
        '
        Me.Process_Itean_Name2_LB.AutoSize = True
        Me.Process_Itean_Name2_LB.Location = New System.Drawing.Point(286, 26)
        Me.Process_Itean_Name2_LB.Name = "Process_Itean_Name2_LB"
        Me.Process_Itean_Name2_LB.Size = New System.Drawing.Size(65, 15)
        Me.Process_Itean_Name2_LB.TabIndex = 523
        Me.Process_Itean_Name2_LB.Text = "Item Name"
        '
        'Unit_LB
        '
        Me.Unit_LB.AutoSize = True
        Me.Unit_LB.Location = New System.Drawing.Point(406, 30)
        Me.Unit_LB.Name = "Unit_LB"
        Me.Unit_LB.Size = New System.Drawing.Size(54, 15)
        Me.Unit_LB.TabIndex = 522
        Me.Unit_LB.Text = "Unit_LB"
        '
        'HSN_LB
        '
        Me.HSN_LB.AutoSize = True
        Me.HSN_LB.Location = New System.Drawing.Point(177, 3)
        Me.HSN_LB.Name = "HSN_LB"
        Me.HSN_LB.Size = New System.Drawing.Size(57, 15)
        Me.HSN_LB.TabIndex = 521
        Me.HSN_LB.Text = "HSN_LB"
        '
        'Tax01Percent
        '
        Me.Tax01Percent.AutoSize = True
        Me.Tax01Percent.Location = New System.Drawing.Point(252, 3)
        Me.Tax01Percent.Name = "Tax01Percent"
        Me.Tax01Percent.Size = New System.Drawing.Size(83, 15)
        Me.Tax01Percent.TabIndex = 520
        Me.Tax01Percent.Text = "Tax01Percent"
        '
        'Fill_Process_Stock_DG
        '
        Me.Fill_Process_Stock_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Fill_Process_Stock_DG.Location = New System.Drawing.Point(169, 135)
        Me.Fill_Process_Stock_DG.Name = "Fill_Process_Stock_DG"
        Me.Fill_Process_Stock_DG.ReadOnly = True
        Me.Fill_Process_Stock_DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Fill_Process_Stock_DG.Size = New System.Drawing.Size(271, 178)
        Me.Fill_Process_Stock_DG.TabIndex = 521
        Me.Fill_Process_Stock_DG.Visible = False
        '
        'Process_DG
        '
        Me.Process_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Process_DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PRC_Process_No, Me.PRC_Process_Name, Me.PRC_Process_Qty, Me.PRC_VCProcess_Qty, Me.PRC_TotalProcess_Qty, Me.PRC_SelVCProcess_Qty, Me.PRC_Elapse, Me.PRC_Wgt})
        Me.Process_DG.Location = New System.Drawing.Point(3, 48)
        Me.Process_DG.Name = "Process_DG"
        Me.Process_DG.Size = New System.Drawing.Size(752, 293)
        Me.Process_DG.TabIndex = 517
        '
        'PRC_Process_No
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PRC_Process_No.DefaultCellStyle = DataGridViewCellStyle7
        Me.PRC_Process_No.HeaderText = "Pros #"
        Me.PRC_Process_No.Name = "PRC_Process_No"
        Me.PRC_Process_No.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PRC_Process_No.Width = 70
        '
        'PRC_Process_Name
        '
        Me.PRC_Process_Name.HeaderText = "Process Name"
        Me.PRC_Process_Name.Name = "PRC_Process_Name"
        Me.PRC_Process_Name.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PRC_Process_Name.Width = 150
        '
        'PRC_Process_Qty
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PRC_Process_Qty.DefaultCellStyle = DataGridViewCellStyle8
        Me.PRC_Process_Qty.HeaderText = "Plant  Qty"
        Me.PRC_Process_Qty.Name = "PRC_Process_Qty"
        Me.PRC_Process_Qty.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PRC_Process_Qty.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PRC_Process_Qty.Width = 90
        '
        'PRC_VCProcess_Qty
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PRC_VCProcess_Qty.DefaultCellStyle = DataGridViewCellStyle9
        Me.PRC_VCProcess_Qty.HeaderText = "Vendor Qty"
        Me.PRC_VCProcess_Qty.Name = "PRC_VCProcess_Qty"
        Me.PRC_VCProcess_Qty.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PRC_VCProcess_Qty.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PRC_VCProcess_Qty.Width = 95
        '
        'PRC_TotalProcess_Qty
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PRC_TotalProcess_Qty.DefaultCellStyle = DataGridViewCellStyle10
        Me.PRC_TotalProcess_Qty.HeaderText = "Total Qty"
        Me.PRC_TotalProcess_Qty.Name = "PRC_TotalProcess_Qty"
        Me.PRC_TotalProcess_Qty.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PRC_SelVCProcess_Qty
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.PRC_SelVCProcess_Qty.DefaultCellStyle = DataGridViewCellStyle11
        Me.PRC_SelVCProcess_Qty.HeaderText = "Vendor-N.A"
        Me.PRC_SelVCProcess_Qty.Name = "PRC_SelVCProcess_Qty"
        Me.PRC_SelVCProcess_Qty.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'PRC_Elapse
        '
        Me.PRC_Elapse.HeaderText = "Elapse Minutes"
        Me.PRC_Elapse.Name = "PRC_Elapse"
        Me.PRC_Elapse.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.PRC_Elapse.Width = 120
        '
        'PRC_Wgt
        '
        Me.PRC_Wgt.HeaderText = "Wgt Kgs"
        Me.PRC_Wgt.Name = "PRC_Wgt"
        Me.PRC_Wgt.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        '
        'Process_Itean_Name_LB
        '
        Me.Process_Itean_Name_LB.AutoSize = True
        Me.Process_Itean_Name_LB.Location = New System.Drawing.Point(89, 26)
        Me.Process_Itean_Name_LB.Name = "Process_Itean_Name_LB"
        Me.Process_Itean_Name_LB.Size = New System.Drawing.Size(65, 15)
        Me.Process_Itean_Name_LB.TabIndex = 516
        Me.Process_Itean_Name_LB.Text = "Item Name"
        '
        'Tax03Percent
        '
        Me.Tax03Percent.AutoSize = True
        Me.Tax03Percent.Location = New System.Drawing.Point(434, 3)
        Me.Tax03Percent.Name = "Tax03Percent"
        Me.Tax03Percent.Size = New System.Drawing.Size(83, 15)
        Me.Tax03Percent.TabIndex = 519
        Me.Tax03Percent.Text = "Tax03Percent"
        '
        'Process_Itean_Code_LB
        '
        Me.Process_Itean_Code_LB.AutoSize = True
        Me.Process_Itean_Code_LB.Location = New System.Drawing.Point(89, 3)
        Me.Process_Itean_Code_LB.Name = "Process_Itean_Code_LB"
        Me.Process_Itean_Code_LB.Size = New System.Drawing.Size(61, 15)
        Me.Process_Itean_Code_LB.TabIndex = 515
        Me.Process_Itean_Code_LB.Text = "Item Code"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(17, 26)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(65, 15)
        Me.Label15.TabIndex = 514
        Me.Label15.Text = "Item Name"
        '
        'Tax02Percent
        '
        Me.Tax02Percent.AutoSize = True
        Me.Tax02Percent.Location = New System.Drawing.Point(346, 3)
        Me.Tax02Percent.Name = "Tax02Percent"
        Me.Tax02Percent.Size = New System.Drawing.Size(83, 15)
        Me.Tax02Percent.TabIndex = 518
        Me.Tax02Percent.Text = "Tax02Percent"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(17, 3)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(61, 15)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Item Code"
        '
        'Process_Method
        '
        Me.Process_Method.AutoSize = True
        Me.Process_Method.Location = New System.Drawing.Point(491, 38)
        Me.Process_Method.Name = "Process_Method"
        Me.Process_Method.Size = New System.Drawing.Size(38, 15)
        Me.Process_Method.TabIndex = 518
        Me.Process_Method.Text = "PM01"
        '
        'Save_Process_Create_Btn
        '
        Me.Save_Process_Create_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save_Process_Create_Btn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Save_Process_Create_Btn.Location = New System.Drawing.Point(15, 5)
        Me.Save_Process_Create_Btn.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Save_Process_Create_Btn.Name = "Save_Process_Create_Btn"
        Me.Save_Process_Create_Btn.Size = New System.Drawing.Size(50, 50)
        Me.Save_Process_Create_Btn.TabIndex = 513
        Me.Save_Process_Create_Btn.Tag = "Grid"
        Me.Save_Process_Create_Btn.Text = "Save"
        Me.Save_Process_Create_Btn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Save_Process_Create_Btn.UseVisualStyleBackColor = True
        '
        'Delete_Process_Create_Btn
        '
        Me.Delete_Process_Create_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Delete_Process_Create_Btn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Delete_Process_Create_Btn.Location = New System.Drawing.Point(72, 5)
        Me.Delete_Process_Create_Btn.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Delete_Process_Create_Btn.Name = "Delete_Process_Create_Btn"
        Me.Delete_Process_Create_Btn.Size = New System.Drawing.Size(50, 50)
        Me.Delete_Process_Create_Btn.TabIndex = 523
        Me.Delete_Process_Create_Btn.Tag = "Grid"
        Me.Delete_Process_Create_Btn.Text = "Delete"
        Me.Delete_Process_Create_Btn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Delete_Process_Create_Btn.UseVisualStyleBackColor = True
        '
        'Select_Other_Model_Template
        '
        Me.Select_Other_Model_Template.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Select_Other_Model_Template.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Select_Other_Model_Template.Location = New System.Drawing.Point(129, 5)
        Me.Select_Other_Model_Template.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Select_Other_Model_Template.Name = "Select_Other_Model_Template"
        Me.Select_Other_Model_Template.Size = New System.Drawing.Size(50, 50)
        Me.Select_Other_Model_Template.TabIndex = 524
        Me.Select_Other_Model_Template.Tag = "Grid"
        Me.Select_Other_Model_Template.Text = " Model "
        Me.Select_Other_Model_Template.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Select_Other_Model_Template.UseVisualStyleBackColor = True
        '
        'Process_GroupBox_Close_Button
        '
        Me.Process_GroupBox_Close_Button.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Process_GroupBox_Close_Button.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Process_GroupBox_Close_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Process_GroupBox_Close_Button.ForeColor = System.Drawing.Color.White
        Me.Process_GroupBox_Close_Button.Location = New System.Drawing.Point(889, 11)
        Me.Process_GroupBox_Close_Button.Name = "Process_GroupBox_Close_Button"
        Me.Process_GroupBox_Close_Button.Size = New System.Drawing.Size(25, 25)
        Me.Process_GroupBox_Close_Button.TabIndex = 521
        Me.Process_GroupBox_Close_Button.Text = "X"
        Me.Process_GroupBox_Close_Button.UseVisualStyleBackColor = False
        '
        'Setting_DC_GroupBox
        '
        Me.Setting_DC_GroupBox.Controls.Add(Me.Equal_Item_Qty_Cbx)
        Me.Setting_DC_GroupBox.Controls.Add(Me.SearchProductNameAnyPart_CB)
        Me.Setting_DC_GroupBox.Location = New System.Drawing.Point(20, 386)
        Me.Setting_DC_GroupBox.Name = "Setting_DC_GroupBox"
        Me.Setting_DC_GroupBox.Size = New System.Drawing.Size(339, 143)
        Me.Setting_DC_GroupBox.TabIndex = 516
        Me.Setting_DC_GroupBox.TabStop = False
        Me.Setting_DC_GroupBox.Text = "Setting"
        '
        'Equal_Item_Qty_Cbx
        '
        Me.Equal_Item_Qty_Cbx.AutoSize = True
        Me.Equal_Item_Qty_Cbx.Checked = True
        Me.Equal_Item_Qty_Cbx.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Equal_Item_Qty_Cbx.Location = New System.Drawing.Point(19, 86)
        Me.Equal_Item_Qty_Cbx.Name = "Equal_Item_Qty_Cbx"
        Me.Equal_Item_Qty_Cbx.Size = New System.Drawing.Size(165, 17)
        Me.Equal_Item_Qty_Cbx.TabIndex = 513
        Me.Equal_Item_Qty_Cbx.Text = "Equal Quantiy and Item name"
        Me.Equal_Item_Qty_Cbx.UseVisualStyleBackColor = True
        '
        'CustListGroupBox2
        '
        Me.CustListGroupBox2.BackColor = System.Drawing.Color.White
        Me.CustListGroupBox2.Controls.Add(Me.HelpCVDataGridView)
        Me.CustListGroupBox2.Controls.Add(Me.CustomerList_Close_Button)
        Me.CustListGroupBox2.Controls.Add(Me.Cust_DataGridView_Main)
        Me.CustListGroupBox2.Controls.Add(Me.Cust_DataGridView)
        Me.CustListGroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustListGroupBox2.Location = New System.Drawing.Point(13, 576)
        Me.CustListGroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.CustListGroupBox2.Name = "CustListGroupBox2"
        Me.CustListGroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.CustListGroupBox2.Size = New System.Drawing.Size(588, 115)
        Me.CustListGroupBox2.TabIndex = 517
        Me.CustListGroupBox2.TabStop = False
        Me.CustListGroupBox2.Text = "       >>>CV  List"
        Me.CustListGroupBox2.Visible = False
        '
        'HelpCVDataGridView
        '
        Me.HelpCVDataGridView.AllowUserToDeleteRows = False
        Me.HelpCVDataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.HelpCVDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.Color.DodgerBlue
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.HelpCVDataGridView.DefaultCellStyle = DataGridViewCellStyle12
        Me.HelpCVDataGridView.Location = New System.Drawing.Point(272, 41)
        Me.HelpCVDataGridView.Margin = New System.Windows.Forms.Padding(4)
        Me.HelpCVDataGridView.Name = "HelpCVDataGridView"
        Me.HelpCVDataGridView.ReadOnly = True
        Me.HelpCVDataGridView.RowHeadersVisible = False
        Me.HelpCVDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.HelpCVDataGridView.Size = New System.Drawing.Size(316, 148)
        Me.HelpCVDataGridView.TabIndex = 520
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
        'Cust_DataGridView_Main
        '
        Me.Cust_DataGridView_Main.AllowUserToDeleteRows = False
        Me.Cust_DataGridView_Main.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Cust_DataGridView_Main.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle13.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle13.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle13.SelectionBackColor = System.Drawing.Color.DodgerBlue
        DataGridViewCellStyle13.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle13.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Cust_DataGridView_Main.DefaultCellStyle = DataGridViewCellStyle13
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
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle14.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle14.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle14.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle14.SelectionBackColor = System.Drawing.Color.DodgerBlue
        DataGridViewCellStyle14.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle14.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Cust_DataGridView.DefaultCellStyle = DataGridViewCellStyle14
        Me.Cust_DataGridView.Location = New System.Drawing.Point(0, 23)
        Me.Cust_DataGridView.Margin = New System.Windows.Forms.Padding(4)
        Me.Cust_DataGridView.Name = "Cust_DataGridView"
        Me.Cust_DataGridView.ReadOnly = True
        Me.Cust_DataGridView.RowHeadersVisible = False
        Me.Cust_DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Cust_DataGridView.Size = New System.Drawing.Size(356, 148)
        Me.Cust_DataGridView.TabIndex = 220
        '
        'NPM_GROUPBOX
        '
        Me.NPM_GROUPBOX.Controls.Add(Me.NPM_TB_ID)
        Me.NPM_GROUPBOX.Controls.Add(Me.NPM_Btn_Show)
        Me.NPM_GROUPBOX.Controls.Add(Me.NPM_Btn_Remove)
        Me.NPM_GROUPBOX.Controls.Add(Me.NPM_Btn_Save)
        Me.NPM_GROUPBOX.Controls.Add(Me.Label19)
        Me.NPM_GROUPBOX.Controls.Add(Me.NPM_TB_RatePerHr)
        Me.NPM_GROUPBOX.Controls.Add(Me.Label20)
        Me.NPM_GROUPBOX.Controls.Add(Me.NPM_CB_MachineName)
        Me.NPM_GROUPBOX.Controls.Add(Me.Label21)
        Me.NPM_GROUPBOX.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NPM_GROUPBOX.Location = New System.Drawing.Point(30, 301)
        Me.NPM_GROUPBOX.Name = "NPM_GROUPBOX"
        Me.NPM_GROUPBOX.Size = New System.Drawing.Size(162, 71)
        Me.NPM_GROUPBOX.TabIndex = 265
        Me.NPM_GROUPBOX.TabStop = False
        Me.NPM_GROUPBOX.Text = "Machine Creation"
        Me.NPM_GROUPBOX.Visible = False
        '
        'NPM_TB_ID
        '
        Me.NPM_TB_ID.FormattingEnabled = True
        Me.NPM_TB_ID.Location = New System.Drawing.Point(132, 81)
        Me.NPM_TB_ID.MaxLength = 20
        Me.NPM_TB_ID.Name = "NPM_TB_ID"
        Me.NPM_TB_ID.Size = New System.Drawing.Size(224, 23)
        Me.NPM_TB_ID.TabIndex = 268
        '
        'NPM_Btn_Show
        '
        Me.NPM_Btn_Show.Location = New System.Drawing.Point(387, 169)
        Me.NPM_Btn_Show.Name = "NPM_Btn_Show"
        Me.NPM_Btn_Show.Size = New System.Drawing.Size(99, 28)
        Me.NPM_Btn_Show.TabIndex = 267
        Me.NPM_Btn_Show.Text = "SHOW"
        Me.NPM_Btn_Show.UseVisualStyleBackColor = True
        Me.NPM_Btn_Show.Visible = False
        '
        'NPM_Btn_Remove
        '
        Me.NPM_Btn_Remove.Location = New System.Drawing.Point(246, 169)
        Me.NPM_Btn_Remove.Name = "NPM_Btn_Remove"
        Me.NPM_Btn_Remove.Size = New System.Drawing.Size(99, 28)
        Me.NPM_Btn_Remove.TabIndex = 265
        Me.NPM_Btn_Remove.Text = "REMOVE"
        Me.NPM_Btn_Remove.UseVisualStyleBackColor = True
        '
        'NPM_Btn_Save
        '
        Me.NPM_Btn_Save.Location = New System.Drawing.Point(127, 169)
        Me.NPM_Btn_Save.Name = "NPM_Btn_Save"
        Me.NPM_Btn_Save.Size = New System.Drawing.Size(99, 28)
        Me.NPM_Btn_Save.TabIndex = 264
        Me.NPM_Btn_Save.Text = "SAVE"
        Me.NPM_Btn_Save.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(21, 125)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(71, 15)
        Me.Label19.TabIndex = 38
        Me.Label19.Text = "Rate Per HR"
        '
        'NPM_TB_RatePerHr
        '
        Me.NPM_TB_RatePerHr.Location = New System.Drawing.Point(132, 121)
        Me.NPM_TB_RatePerHr.MaxLength = 10
        Me.NPM_TB_RatePerHr.Name = "NPM_TB_RatePerHr"
        Me.NPM_TB_RatePerHr.Size = New System.Drawing.Size(150, 22)
        Me.NPM_TB_RatePerHr.TabIndex = 37
        Me.NPM_TB_RatePerHr.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(21, 84)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(70, 15)
        Me.Label20.TabIndex = 36
        Me.Label20.Text = "Machine ID"
        '
        'NPM_CB_MachineName
        '
        Me.NPM_CB_MachineName.FormattingEnabled = True
        Me.NPM_CB_MachineName.Location = New System.Drawing.Point(132, 39)
        Me.NPM_CB_MachineName.MaxLength = 50
        Me.NPM_CB_MachineName.Name = "NPM_CB_MachineName"
        Me.NPM_CB_MachineName.Size = New System.Drawing.Size(383, 23)
        Me.NPM_CB_MachineName.TabIndex = 16
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(20, 44)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(87, 15)
        Me.Label21.TabIndex = 15
        Me.Label21.Text = "Machine Name"
        '
        'Employee_GroupBox
        '
        Me.Employee_GroupBox.Controls.Add(Me.Emp_New_Btn)
        Me.Employee_GroupBox.Controls.Add(Me.EMP_ID_Cbx)
        Me.Employee_GroupBox.Controls.Add(Me.Button1)
        Me.Employee_GroupBox.Controls.Add(Me.Emp_Remove_Btn)
        Me.Employee_GroupBox.Controls.Add(Me.Emp_Save_Btn)
        Me.Employee_GroupBox.Controls.Add(Me.Label23)
        Me.Employee_GroupBox.Controls.Add(Me.Emp_Mobile_No_TB)
        Me.Employee_GroupBox.Controls.Add(Me.Label24)
        Me.Employee_GroupBox.Controls.Add(Me.Emp_Name_Cbx)
        Me.Employee_GroupBox.Controls.Add(Me.Label25)
        Me.Employee_GroupBox.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Employee_GroupBox.Location = New System.Drawing.Point(9, 187)
        Me.Employee_GroupBox.Name = "Employee_GroupBox"
        Me.Employee_GroupBox.Size = New System.Drawing.Size(553, 176)
        Me.Employee_GroupBox.TabIndex = 518
        Me.Employee_GroupBox.TabStop = False
        Me.Employee_GroupBox.Text = "Employee Creation"
        Me.Employee_GroupBox.Visible = False
        '
        'Emp_New_Btn
        '
        Me.Emp_New_Btn.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Emp_New_Btn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Emp_New_Btn.Location = New System.Drawing.Point(17, 21)
        Me.Emp_New_Btn.Name = "Emp_New_Btn"
        Me.Emp_New_Btn.Size = New System.Drawing.Size(55, 55)
        Me.Emp_New_Btn.TabIndex = 269
        Me.Emp_New_Btn.Text = "New"
        Me.Emp_New_Btn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Emp_New_Btn.UseVisualStyleBackColor = True
        '
        'EMP_ID_Cbx
        '
        Me.EMP_ID_Cbx.FormattingEnabled = True
        Me.EMP_ID_Cbx.Location = New System.Drawing.Point(132, 129)
        Me.EMP_ID_Cbx.MaxLength = 20
        Me.EMP_ID_Cbx.Name = "EMP_ID_Cbx"
        Me.EMP_ID_Cbx.Size = New System.Drawing.Size(224, 23)
        Me.EMP_ID_Cbx.TabIndex = 268
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Button1.Location = New System.Drawing.Point(277, 21)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(55, 55)
        Me.Button1.TabIndex = 267
        Me.Button1.Text = "SHOW"
        Me.Button1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Emp_Remove_Btn
        '
        Me.Emp_Remove_Btn.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Emp_Remove_Btn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Emp_Remove_Btn.Location = New System.Drawing.Point(149, 21)
        Me.Emp_Remove_Btn.Name = "Emp_Remove_Btn"
        Me.Emp_Remove_Btn.Size = New System.Drawing.Size(55, 55)
        Me.Emp_Remove_Btn.TabIndex = 265
        Me.Emp_Remove_Btn.Text = "REMOVE"
        Me.Emp_Remove_Btn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Emp_Remove_Btn.UseVisualStyleBackColor = True
        '
        'Emp_Save_Btn
        '
        Me.Emp_Save_Btn.Font = New System.Drawing.Font("Arial Narrow", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Emp_Save_Btn.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Emp_Save_Btn.Location = New System.Drawing.Point(78, 21)
        Me.Emp_Save_Btn.Name = "Emp_Save_Btn"
        Me.Emp_Save_Btn.Size = New System.Drawing.Size(55, 55)
        Me.Emp_Save_Btn.TabIndex = 264
        Me.Emp_Save_Btn.Text = "SAVE"
        Me.Emp_Save_Btn.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.Emp_Save_Btn.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(21, 173)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(64, 15)
        Me.Label23.TabIndex = 38
        Me.Label23.Text = "Mobile No"
        '
        'Emp_Mobile_No_TB
        '
        Me.Emp_Mobile_No_TB.Location = New System.Drawing.Point(132, 169)
        Me.Emp_Mobile_No_TB.MaxLength = 10
        Me.Emp_Mobile_No_TB.Name = "Emp_Mobile_No_TB"
        Me.Emp_Mobile_No_TB.Size = New System.Drawing.Size(150, 22)
        Me.Emp_Mobile_No_TB.TabIndex = 37
        Me.Emp_Mobile_No_TB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(21, 132)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(79, 15)
        Me.Label24.TabIndex = 36
        Me.Label24.Text = "Em[ployee ID"
        '
        'Emp_Name_Cbx
        '
        Me.Emp_Name_Cbx.FormattingEnabled = True
        Me.Emp_Name_Cbx.Location = New System.Drawing.Point(132, 87)
        Me.Emp_Name_Cbx.MaxLength = 50
        Me.Emp_Name_Cbx.Name = "Emp_Name_Cbx"
        Me.Emp_Name_Cbx.Size = New System.Drawing.Size(383, 23)
        Me.Emp_Name_Cbx.TabIndex = 16
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(20, 92)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(92, 15)
        Me.Label25.TabIndex = 15
        Me.Label25.Text = "Employee Name"
        '
        'Pending_Mat_GroupBox
        '
        Me.Pending_Mat_GroupBox.Controls.Add(Me.Pending_Material_DG)
        Me.Pending_Mat_GroupBox.Controls.Add(Me.Recd_Process_No_LB)
        Me.Pending_Mat_GroupBox.Controls.Add(Me.Show_Material_Status_Btn)
        Me.Pending_Mat_GroupBox.Controls.Add(Me.MLS_ItemCode_LB)
        Me.Pending_Mat_GroupBox.Controls.Add(Me.Label35)
        Me.Pending_Mat_GroupBox.Controls.Add(Me.Label34)
        Me.Pending_Mat_GroupBox.Controls.Add(Me.Label33)
        Me.Pending_Mat_GroupBox.Controls.Add(Me.MLS_Item_Name2_TB)
        Me.Pending_Mat_GroupBox.Controls.Add(Me.MLS_Item_Name_TB)
        Me.Pending_Mat_GroupBox.Controls.Add(Me.Material_Location_Status_DG)
        Me.Pending_Mat_GroupBox.Controls.Add(Me.Recd_Process_LB)
        Me.Pending_Mat_GroupBox.Controls.Add(Me.Close_pendng_GB_Btn)
        Me.Pending_Mat_GroupBox.Font = New System.Drawing.Font("Times New Roman", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Pending_Mat_GroupBox.Location = New System.Drawing.Point(16, 225)
        Me.Pending_Mat_GroupBox.Name = "Pending_Mat_GroupBox"
        Me.Pending_Mat_GroupBox.Size = New System.Drawing.Size(252, 54)
        Me.Pending_Mat_GroupBox.TabIndex = 519
        Me.Pending_Mat_GroupBox.TabStop = False
        Me.Pending_Mat_GroupBox.Text = "Material  Location Status"
        Me.Pending_Mat_GroupBox.Visible = False
        '
        'Pending_Material_DG
        '
        Me.Pending_Material_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Pending_Material_DG.Location = New System.Drawing.Point(6, 107)
        Me.Pending_Material_DG.Name = "Pending_Material_DG"
        Me.Pending_Material_DG.ReadOnly = True
        Me.Pending_Material_DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Pending_Material_DG.Size = New System.Drawing.Size(839, 367)
        Me.Pending_Material_DG.TabIndex = 481
        '
        'Recd_Process_No_LB
        '
        Me.Recd_Process_No_LB.AutoSize = True
        Me.Recd_Process_No_LB.Location = New System.Drawing.Point(228, 19)
        Me.Recd_Process_No_LB.Name = "Recd_Process_No_LB"
        Me.Recd_Process_No_LB.Size = New System.Drawing.Size(128, 15)
        Me.Recd_Process_No_LB.TabIndex = 540
        Me.Recd_Process_No_LB.Text = "Recd_Process_No_LB"
        '
        'MLS_ItemCode_LB
        '
        Me.MLS_ItemCode_LB.AutoSize = True
        Me.MLS_ItemCode_LB.Location = New System.Drawing.Point(115, 19)
        Me.MLS_ItemCode_LB.Name = "MLS_ItemCode_LB"
        Me.MLS_ItemCode_LB.Size = New System.Drawing.Size(82, 15)
        Me.MLS_ItemCode_LB.TabIndex = 538
        Me.MLS_ItemCode_LB.Text = "Product Name"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(25, 18)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(80, 15)
        Me.Label35.TabIndex = 537
        Me.Label35.Text = "Product Code"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(25, 68)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(91, 15)
        Me.Label34.TabIndex = 536
        Me.Label34.Text = "Product Name 2"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(25, 42)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(82, 15)
        Me.Label33.TabIndex = 535
        Me.Label33.Text = "Product Name"
        '
        'MLS_Item_Name2_TB
        '
        Me.MLS_Item_Name2_TB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MLS_Item_Name2_TB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MLS_Item_Name2_TB.Location = New System.Drawing.Point(116, 65)
        Me.MLS_Item_Name2_TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MLS_Item_Name2_TB.Name = "MLS_Item_Name2_TB"
        Me.MLS_Item_Name2_TB.ReadOnly = True
        Me.MLS_Item_Name2_TB.Size = New System.Drawing.Size(338, 22)
        Me.MLS_Item_Name2_TB.TabIndex = 534
        '
        'MLS_Item_Name_TB
        '
        Me.MLS_Item_Name_TB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MLS_Item_Name_TB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MLS_Item_Name_TB.Location = New System.Drawing.Point(116, 39)
        Me.MLS_Item_Name_TB.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.MLS_Item_Name_TB.Name = "MLS_Item_Name_TB"
        Me.MLS_Item_Name_TB.ReadOnly = True
        Me.MLS_Item_Name_TB.Size = New System.Drawing.Size(338, 22)
        Me.MLS_Item_Name_TB.TabIndex = 533
        '
        'Material_Location_Status_DG
        '
        Me.Material_Location_Status_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Material_Location_Status_DG.Location = New System.Drawing.Point(488, 83)
        Me.Material_Location_Status_DG.Name = "Material_Location_Status_DG"
        Me.Material_Location_Status_DG.ReadOnly = True
        Me.Material_Location_Status_DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Material_Location_Status_DG.Size = New System.Drawing.Size(94, 337)
        Me.Material_Location_Status_DG.TabIndex = 532
        Me.Material_Location_Status_DG.Visible = False
        '
        'Recd_Process_LB
        '
        Me.Recd_Process_LB.AutoSize = True
        Me.Recd_Process_LB.Location = New System.Drawing.Point(362, 18)
        Me.Recd_Process_LB.Name = "Recd_Process_LB"
        Me.Recd_Process_LB.Size = New System.Drawing.Size(105, 15)
        Me.Recd_Process_LB.TabIndex = 531
        Me.Recd_Process_LB.Text = "Recd_Process_LB"
        '
        'Close_pendng_GB_Btn
        '
        Me.Close_pendng_GB_Btn.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Close_pendng_GB_Btn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Close_pendng_GB_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Close_pendng_GB_Btn.ForeColor = System.Drawing.Color.White
        Me.Close_pendng_GB_Btn.Location = New System.Drawing.Point(820, 13)
        Me.Close_pendng_GB_Btn.Name = "Close_pendng_GB_Btn"
        Me.Close_pendng_GB_Btn.Size = New System.Drawing.Size(25, 25)
        Me.Close_pendng_GB_Btn.TabIndex = 482
        Me.Close_pendng_GB_Btn.Text = "X"
        Me.Close_pendng_GB_Btn.UseVisualStyleBackColor = False
        '
        'Temp_DG_2
        '
        Me.Temp_DG_2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Temp_DG_2.Location = New System.Drawing.Point(29, 495)
        Me.Temp_DG_2.Name = "Temp_DG_2"
        Me.Temp_DG_2.ReadOnly = True
        Me.Temp_DG_2.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.Temp_DG_2.Size = New System.Drawing.Size(90, 65)
        Me.Temp_DG_2.TabIndex = 520
        '
        'Manufacturer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1563, 806)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Process_GroupBox)
        Me.Controls.Add(Me.Temp_DG_2)
        Me.Controls.Add(Me.All_ProductGroupBox2)
        Me.Controls.Add(Me.Employee_GroupBox)
        Me.Controls.Add(Me.Pending_Mat_GroupBox)
        Me.Controls.Add(Me.NPM_GROUPBOX)
        Me.Controls.Add(Me.CustListGroupBox2)
        Me.Controls.Add(Me.Setting_DC_GroupBox)
        Me.Controls.Add(Me.Temp_DG)
        Me.Controls.Add(Me.NewDataGridView2)
        Me.Controls.Add(Me.Temp_Date)
        Me.Controls.Add(Me.LoginPanel1)
        Me.Controls.Add(Me.MaxMin_Btn)
        Me.Name = "Manufacturer"
        Me.Text = "Form2"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.RawMateralSet_GroupBox.ResumeLayout(False)
        Me.RawMateralSet_GroupBox.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        CType(Me.RMFM_DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FM_DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RM_RawMat_DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.DCPanel1.ResumeLayout(False)
        Me.DCPanel1.PerformLayout()
        Me.VC_Main_Panel.ResumeLayout(False)
        Me.VC_Main_Panel.PerformLayout()
        Me.CV_Panel.ResumeLayout(False)
        Me.CV_Panel.PerformLayout()
        Me.Machine_Panel2.ResumeLayout(False)
        Me.Machine_Panel2.PerformLayout()
        Me.OtherSet_Panel.ResumeLayout(False)
        Me.OtherSet_Panel.PerformLayout()
        Me.DC_Panel_Save.ResumeLayout(False)
        CType(Me.BG_DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Report_Status_Btn.ResumeLayout(False)
        Me.Report_Status_Btn.PerformLayout()
        Me.SJ_Minus_GroupBox.ResumeLayout(False)
        Me.SJ_Minus_Panel.ResumeLayout(False)
        Me.SJ_Minus_Panel.PerformLayout()
        CType(Me.ChkM_DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SJ_Minus_DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SJ_Plus_GroupBox.ResumeLayout(False)
        Me.SJ_Plus_Panel.ResumeLayout(False)
        Me.SJ_Plus_Panel.PerformLayout()
        CType(Me.SJ_Plus_DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LoginPanel1.ResumeLayout(False)
        Me.LoginPanel1.PerformLayout()
        CType(Me.NewDataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.All_ProductGroupBox2.ResumeLayout(False)
        Me.All_ProductGroupBox2.PerformLayout()
        CType(Me.ALL_ProductDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Temp_DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Process_GroupBox.ResumeLayout(False)
        Me.Process_Create_Panel.ResumeLayout(False)
        Me.Process_Create_Panel.PerformLayout()
        CType(Me.Process_Model_DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Process_Main_DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Process_DG_Panel.ResumeLayout(False)
        Me.Process_DG_Panel.PerformLayout()
        CType(Me.Fill_Process_Stock_DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Process_DG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Setting_DC_GroupBox.ResumeLayout(False)
        Me.Setting_DC_GroupBox.PerformLayout()
        Me.CustListGroupBox2.ResumeLayout(False)
        CType(Me.HelpCVDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cust_DataGridView_Main, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Cust_DataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.NPM_GROUPBOX.ResumeLayout(False)
        Me.NPM_GROUPBOX.PerformLayout()
        Me.Employee_GroupBox.ResumeLayout(False)
        Me.Employee_GroupBox.PerformLayout()
        Me.Pending_Mat_GroupBox.ResumeLayout(False)
        Me.Pending_Mat_GroupBox.PerformLayout()
        CType(Me.Pending_Material_DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Material_Location_Status_DG, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Temp_DG_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
