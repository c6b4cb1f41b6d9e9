Partial Class ALLView
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Plainest working form: the hidden holder of the grids, lists and texts the program shares.
    'Bound grids keep AllowUserToAddRows (the loops stop at Rows.Count - 2); list boxes stay
    'unsorted, as their index is a grid row.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Cust_DataGridView = New System.Windows.Forms.DataGridView()
        Me.Vend_DataGridView = New System.Windows.Forms.DataGridView()
        Me.Item_DataGridView = New System.Windows.Forms.DataGridView()
        Me.Cust_Code_ListBox = New System.Windows.Forms.ListBox()
        Me.Cust_DB_ListBox = New System.Windows.Forms.ListBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.HSN_DataGridViewPP = New System.Windows.Forms.DataGridView()
        Me.HSNDataGridView = New System.Windows.Forms.DataGridView()
        Me.De_Main_BEnd_DataG_Type = New System.Windows.Forms.DataGridView()
        Me.ALLDG_01 = New System.Windows.Forms.DataGridView()
        Me.ALL_DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ALL_DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ALL_DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Cust_FType = New System.Windows.Forms.DataGridView()
        Me.Vend_FType = New System.Windows.Forms.DataGridView()
        Me.Vend_DB_ListBox = New System.Windows.Forms.ListBox()
        Me.Vend_Code_ListBox = New System.Windows.Forms.ListBox()
        Me.ListItemCode = New System.Windows.Forms.ListBox()
        Me.HSN_ListBox = New System.Windows.Forms.ListBox()
        Me.Coloums_DG = New System.Windows.Forms.DataGridView()
        Me.Tran_Item_Col_DG = New System.Windows.Forms.DataGridView()
        Me.Tran_Main_Col_DG = New System.Windows.Forms.DataGridView()
        Me.TaxcSettingGroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ComboBox17 = New System.Windows.Forms.ComboBox()
        Me.ComboBox18 = New System.Windows.Forms.ComboBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.ComboBox19 = New System.Windows.Forms.ComboBox()
        Me.ComboBox20 = New System.Windows.Forms.ComboBox()
        Me.ComboBox13 = New System.Windows.Forms.ComboBox()
        Me.ComboBox14 = New System.Windows.Forms.ComboBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.ComboBox15 = New System.Windows.Forms.ComboBox()
        Me.ComboBox16 = New System.Windows.Forms.ComboBox()
        Me.ComboBox9 = New System.Windows.Forms.ComboBox()
        Me.ComboBox10 = New System.Windows.Forms.ComboBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.ComboBox11 = New System.Windows.Forms.ComboBox()
        Me.ComboBox12 = New System.Windows.Forms.ComboBox()
        Me.ComboBox5 = New System.Windows.Forms.ComboBox()
        Me.ComboBox6 = New System.Windows.Forms.ComboBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.ComboBox7 = New System.Windows.Forms.ComboBox()
        Me.ComboBox8 = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ComboBox3 = New System.Windows.Forms.ComboBox()
        Me.ComboBox4 = New System.Windows.Forms.ComboBox()
        Me.Qty_Tax_CheckBox = New System.Windows.Forms.CheckBox()
        Me.TextCommPer5 = New System.Windows.Forms.TextBox()
        Me.TextCommPer4 = New System.Windows.Forms.TextBox()
        Me.TextCommPer3 = New System.Windows.Forms.TextBox()
        Me.TextCommPer2 = New System.Windows.Forms.TextBox()
        Me.TextCommPer1 = New System.Windows.Forms.TextBox()
        Me.ST_GST_Variable_RB = New System.Windows.Forms.RadioButton()
        Me.ST_GST_Fixed_RB = New System.Windows.Forms.RadioButton()
        Me.Help_TaxSetting_Button5 = New System.Windows.Forms.Button()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Tax5_Priority = New System.Windows.Forms.ComboBox()
        Me.Tax4_Priority = New System.Windows.Forms.ComboBox()
        Me.Tax3_Priority = New System.Windows.Forms.ComboBox()
        Me.Tax2_Priority = New System.Windows.Forms.ComboBox()
        Me.Tax1_Priority = New System.Windows.Forms.ComboBox()
        Me.DTU_ALL_DataGridView = New System.Windows.Forms.DataGridView()
        Me.MasterTaxDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Tax5CB = New System.Windows.Forms.ComboBox()
        Me.Tax4CB = New System.Windows.Forms.ComboBox()
        Me.Tax3CB = New System.Windows.Forms.ComboBox()
        Me.Tax2CB = New System.Windows.Forms.ComboBox()
        Me.Tax1CB = New System.Windows.Forms.ComboBox()
        Me.TaxSettingDataGridView = New System.Windows.Forms.DataGridView()
        Me.CloseButton_TaxSetting = New System.Windows.Forms.Button()
        Me.Save_Button_TaxSetting = New System.Windows.Forms.Button()
        Me.Tax3_Variable = New System.Windows.Forms.TextBox()
        Me.TempDataGridView1 = New System.Windows.Forms.DataGridView()
        Me.AColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Tax5_Variable = New System.Windows.Forms.TextBox()
        Me.Tax5Percent = New System.Windows.Forms.ComboBox()
        Me.Tax5ComboBox = New System.Windows.Forms.ComboBox()
        Me.Tax4_Variable = New System.Windows.Forms.TextBox()
        Me.Tax4Percent = New System.Windows.Forms.ComboBox()
        Me.Tax4ComboBox = New System.Windows.Forms.ComboBox()
        Me.Tax3Percent = New System.Windows.Forms.ComboBox()
        Me.Tax3ComboBox = New System.Windows.Forms.ComboBox()
        Me.Tax2_Variable = New System.Windows.Forms.TextBox()
        Me.Tax2Percent = New System.Windows.Forms.ComboBox()
        Me.Tax2ComboBox = New System.Windows.Forms.ComboBox()
        Me.Tax1_Variable = New System.Windows.Forms.TextBox()
        Me.Tax1Percent = New System.Windows.Forms.ComboBox()
        Me.Tax1ComboBox = New System.Windows.Forms.ComboBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.CompanyInfo_DG = New System.Windows.Forms.DataGridView()
        Me.HSN_DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.HSN_Code = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HSN_SAC = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.HSN_RefNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HSN_GeneralName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HSN_Tax1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HSN_Tax2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HSN_Tax3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HSN_Tax4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HSN_Tax5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HSN_StateCessNonAdvol_Option = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.HSN_StateCessNonAdvol_Amt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HSN_CessNonAdvol_Option = New System.Windows.Forms.DataGridViewComboBoxColumn()
        Me.HSN_CessNonAdvol_Amt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.St_TypeListBox = New System.Windows.Forms.ListBox()
        Me.State_Code_ListBox = New System.Windows.Forms.ListBox()
        Me.St_Initial_ListBox = New System.Windows.Forms.ListBox()
        Me.State_Name_ListBox = New System.Windows.Forms.ListBox()
        Me.Production_API_RT = New System.Windows.Forms.RichTextBox()
        Me.SANDBOX_API_RT = New System.Windows.Forms.RichTextBox()
        Me.Document_Usage_Lbx = New System.Windows.Forms.ListBox()
        Me.Transaction_Menu_Lbx = New System.Windows.Forms.ListBox()
        Me.BG_ALLDG_01 = New System.Windows.Forms.DataGridView()
        Me.PubBackgroundWorker1 = New System.ComponentModel.BackgroundWorker()
        Me.BG_DG = New System.Windows.Forms.DataGridView()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Ld_LedgerName_ListBox = New System.Windows.Forms.ListBox()
        Me.Ld_Ledger2_ListBox = New System.Windows.Forms.ListBox()
        Me.Ld_Ledger_ListBox = New System.Windows.Forms.ListBox()
        Me.ListAccount_DG = New System.Windows.Forms.DataGridView()
        Me.Ld_AccountNo = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ld_AccountNo_2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ld_Name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Ld_Ledger = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Master_Access_Token_RTB = New System.Windows.Forms.RichTextBox()
        Me.StockControl_RTB = New System.Windows.Forms.RichTextBox()
        Me.StockControl_List = New System.Windows.Forms.ListBox()
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox()
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox()
        Me.DataBase_ListBox = New System.Windows.Forms.ListBox()
        Me.CountryCode = New System.Windows.Forms.ListBox()
        Me.Master_Production_Static_ = New System.Windows.Forms.RichTextBox()
        Me.Menu_ListBox = New System.Windows.Forms.ListBox()
        Me.TabPage7 = New System.Windows.Forms.TabPage()
        Me.Machine_DG = New System.Windows.Forms.DataGridView()
        Me.Machine_ListBox = New System.Windows.Forms.ListBox()
        Me.Employee_ListBox = New System.Windows.Forms.ListBox()
        Me.Employee_DG = New System.Windows.Forms.DataGridView()
        Me.ALLDG_02 = New System.Windows.Forms.DataGridView()
        Me.StockControl_DG = New System.Windows.Forms.DataGridView()
        Me.EmployeeName_ListBox = New System.Windows.Forms.ListBox()
        Me.OtherBranch_DG = New System.Windows.Forms.DataGridView()
        Me.SuspendLayout()
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Controls.AddRange(New System.Windows.Forms.Control() {Me.TabPage1, Me.TabPage2, Me.TabPage3, Me.TabPage4, Me.TabPage5, Me.TabPage6, Me.TabPage7})
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Text = "Data"
        Me.TabPage1.AutoScroll = True
        Me.TabPage1.Controls.Add(Me.ALLDG_01)
        Me.ALLDG_01.Name = "ALLDG_01"
        Me.ALLDG_01.Location = New System.Drawing.Point(5, 5)
        Me.ALLDG_01.Size = New System.Drawing.Size(330, 160)
        Me.TabPage1.Controls.Add(Me.ALLDG_02)
        Me.ALLDG_02.Name = "ALLDG_02"
        Me.ALLDG_02.Location = New System.Drawing.Point(345, 5)
        Me.ALLDG_02.Size = New System.Drawing.Size(330, 160)
        Me.TabPage1.Controls.Add(Me.BG_ALLDG_01)
        Me.BG_ALLDG_01.Name = "BG_ALLDG_01"
        Me.BG_ALLDG_01.Location = New System.Drawing.Point(5, 175)
        Me.BG_ALLDG_01.Size = New System.Drawing.Size(330, 160)
        Me.TabPage1.Controls.Add(Me.BG_DG)
        Me.BG_DG.Name = "BG_DG"
        Me.BG_DG.Location = New System.Drawing.Point(345, 175)
        Me.BG_DG.Size = New System.Drawing.Size(330, 160)
        Me.TabPage1.Controls.Add(Me.Cust_DataGridView)
        Me.Cust_DataGridView.Name = "Cust_DataGridView"
        Me.Cust_DataGridView.Location = New System.Drawing.Point(5, 345)
        Me.Cust_DataGridView.Size = New System.Drawing.Size(330, 160)
        Me.TabPage1.Controls.Add(Me.Vend_DataGridView)
        Me.Vend_DataGridView.Name = "Vend_DataGridView"
        Me.Vend_DataGridView.Location = New System.Drawing.Point(345, 345)
        Me.Vend_DataGridView.Size = New System.Drawing.Size(330, 160)
        Me.TabPage1.Controls.Add(Me.Item_DataGridView)
        Me.Item_DataGridView.Name = "Item_DataGridView"
        Me.Item_DataGridView.Location = New System.Drawing.Point(5, 515)
        Me.Item_DataGridView.Size = New System.Drawing.Size(330, 160)
        Me.TabPage1.Controls.Add(Me.Cust_FType)
        Me.Cust_FType.Name = "Cust_FType"
        Me.Cust_FType.Location = New System.Drawing.Point(345, 515)
        Me.Cust_FType.Size = New System.Drawing.Size(330, 160)
        Me.TabPage1.Controls.Add(Me.Vend_FType)
        Me.Vend_FType.Name = "Vend_FType"
        Me.Vend_FType.Location = New System.Drawing.Point(5, 685)
        Me.Vend_FType.Size = New System.Drawing.Size(330, 160)
        Me.TabPage1.Controls.Add(Me.Coloums_DG)
        Me.Coloums_DG.Name = "Coloums_DG"
        Me.Coloums_DG.Location = New System.Drawing.Point(345, 685)
        Me.Coloums_DG.Size = New System.Drawing.Size(330, 160)
        Me.TabPage1.Controls.Add(Me.Tran_Main_Col_DG)
        Me.Tran_Main_Col_DG.Name = "Tran_Main_Col_DG"
        Me.Tran_Main_Col_DG.Location = New System.Drawing.Point(5, 855)
        Me.Tran_Main_Col_DG.Size = New System.Drawing.Size(330, 160)
        Me.TabPage1.Controls.Add(Me.Tran_Item_Col_DG)
        Me.Tran_Item_Col_DG.Name = "Tran_Item_Col_DG"
        Me.Tran_Item_Col_DG.Location = New System.Drawing.Point(345, 855)
        Me.Tran_Item_Col_DG.Size = New System.Drawing.Size(330, 160)
        Me.TabPage1.Controls.Add(Me.De_Main_BEnd_DataG_Type)
        Me.De_Main_BEnd_DataG_Type.Name = "De_Main_BEnd_DataG_Type"
        Me.De_Main_BEnd_DataG_Type.Location = New System.Drawing.Point(5, 1025)
        Me.De_Main_BEnd_DataG_Type.Size = New System.Drawing.Size(330, 160)
        Me.TabPage1.Controls.Add(Me.CompanyInfo_DG)
        Me.CompanyInfo_DG.Name = "CompanyInfo_DG"
        Me.CompanyInfo_DG.Location = New System.Drawing.Point(345, 1025)
        Me.CompanyInfo_DG.Size = New System.Drawing.Size(330, 160)
        Me.TabPage1.Controls.Add(Me.OtherBranch_DG)
        Me.OtherBranch_DG.Name = "OtherBranch_DG"
        Me.OtherBranch_DG.Location = New System.Drawing.Point(5, 1195)
        Me.OtherBranch_DG.Size = New System.Drawing.Size(330, 160)
        Me.TabPage1.Controls.Add(Me.StockControl_DG)
        Me.StockControl_DG.Name = "StockControl_DG"
        Me.StockControl_DG.Location = New System.Drawing.Point(345, 1195)
        Me.StockControl_DG.Size = New System.Drawing.Size(330, 160)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Text = "HSN"
        Me.TabPage2.AutoScroll = True
        Me.TabPage2.Controls.Add(Me.HSN_DataGridView1)
        Me.HSN_DataGridView1.Name = "HSN_DataGridView1"
        Me.HSN_DataGridView1.Location = New System.Drawing.Point(5, 5)
        Me.HSN_DataGridView1.Size = New System.Drawing.Size(330, 160)
        Me.TabPage2.Controls.Add(Me.HSN_DataGridViewPP)
        Me.HSN_DataGridViewPP.Name = "HSN_DataGridViewPP"
        Me.HSN_DataGridViewPP.Location = New System.Drawing.Point(345, 5)
        Me.HSN_DataGridViewPP.Size = New System.Drawing.Size(330, 160)
        Me.TabPage2.Controls.Add(Me.HSNDataGridView)
        Me.HSNDataGridView.Name = "HSNDataGridView"
        Me.HSNDataGridView.Location = New System.Drawing.Point(5, 175)
        Me.HSNDataGridView.Size = New System.Drawing.Size(330, 160)
        Me.TabPage2.Controls.Add(Me.HSN_ListBox)
        Me.HSN_ListBox.Name = "HSN_ListBox"
        Me.HSN_ListBox.Location = New System.Drawing.Point(345, 175)
        Me.HSN_ListBox.Size = New System.Drawing.Size(160, 160)
        Me.TabPage2.Controls.Add(Me.GroupBox4)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Location = New System.Drawing.Point(515, 175)
        Me.GroupBox4.Size = New System.Drawing.Size(330, 160)
        Me.TabPage2.Controls.Add(Me.ALL_DataGridView1)
        Me.ALL_DataGridView1.Name = "ALL_DataGridView1"
        Me.ALL_DataGridView1.Location = New System.Drawing.Point(5, 345)
        Me.ALL_DataGridView1.Size = New System.Drawing.Size(330, 160)
        Me.TabPage2.Controls.Add(Me.ALL_DataGridView2)
        Me.ALL_DataGridView2.Name = "ALL_DataGridView2"
        Me.ALL_DataGridView2.Location = New System.Drawing.Point(345, 345)
        Me.ALL_DataGridView2.Size = New System.Drawing.Size(330, 160)
        Me.TabPage2.Controls.Add(Me.ALL_DataGridView3)
        Me.ALL_DataGridView3.Name = "ALL_DataGridView3"
        Me.ALL_DataGridView3.Location = New System.Drawing.Point(5, 515)
        Me.ALL_DataGridView3.Size = New System.Drawing.Size(330, 160)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Text = "Lists"
        Me.TabPage3.AutoScroll = True
        Me.TabPage3.Controls.Add(Me.ListItemCode)
        Me.ListItemCode.Name = "ListItemCode"
        Me.ListItemCode.Location = New System.Drawing.Point(5, 5)
        Me.ListItemCode.Size = New System.Drawing.Size(160, 160)
        Me.TabPage3.Controls.Add(Me.Cust_Code_ListBox)
        Me.Cust_Code_ListBox.Name = "Cust_Code_ListBox"
        Me.Cust_Code_ListBox.Location = New System.Drawing.Point(175, 5)
        Me.Cust_Code_ListBox.Size = New System.Drawing.Size(160, 160)
        Me.TabPage3.Controls.Add(Me.Cust_DB_ListBox)
        Me.Cust_DB_ListBox.Name = "Cust_DB_ListBox"
        Me.Cust_DB_ListBox.Location = New System.Drawing.Point(345, 5)
        Me.Cust_DB_ListBox.Size = New System.Drawing.Size(160, 160)
        Me.TabPage3.Controls.Add(Me.Vend_Code_ListBox)
        Me.Vend_Code_ListBox.Name = "Vend_Code_ListBox"
        Me.Vend_Code_ListBox.Location = New System.Drawing.Point(515, 5)
        Me.Vend_Code_ListBox.Size = New System.Drawing.Size(160, 160)
        Me.TabPage3.Controls.Add(Me.Vend_DB_ListBox)
        Me.Vend_DB_ListBox.Name = "Vend_DB_ListBox"
        Me.Vend_DB_ListBox.Location = New System.Drawing.Point(685, 5)
        Me.Vend_DB_ListBox.Size = New System.Drawing.Size(160, 160)
        Me.TabPage3.Controls.Add(Me.Transaction_Menu_Lbx)
        Me.Transaction_Menu_Lbx.Name = "Transaction_Menu_Lbx"
        Me.Transaction_Menu_Lbx.Location = New System.Drawing.Point(5, 175)
        Me.Transaction_Menu_Lbx.Size = New System.Drawing.Size(160, 160)
        Me.TabPage3.Controls.Add(Me.Document_Usage_Lbx)
        Me.Document_Usage_Lbx.Name = "Document_Usage_Lbx"
        Me.Document_Usage_Lbx.Location = New System.Drawing.Point(175, 175)
        Me.Document_Usage_Lbx.Size = New System.Drawing.Size(160, 160)
        Me.TabPage3.Controls.Add(Me.DataBase_ListBox)
        Me.DataBase_ListBox.Name = "DataBase_ListBox"
        Me.DataBase_ListBox.Location = New System.Drawing.Point(345, 175)
        Me.DataBase_ListBox.Size = New System.Drawing.Size(160, 160)
        Me.TabPage3.Controls.Add(Me.Menu_ListBox)
        Me.Menu_ListBox.Name = "Menu_ListBox"
        Me.Menu_ListBox.Location = New System.Drawing.Point(515, 175)
        Me.Menu_ListBox.Size = New System.Drawing.Size(160, 160)
        Me.TabPage3.Controls.Add(Me.StockControl_List)
        Me.StockControl_List.Name = "StockControl_List"
        Me.StockControl_List.Location = New System.Drawing.Point(685, 175)
        Me.StockControl_List.Size = New System.Drawing.Size(160, 160)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Text = "States"
        Me.TabPage4.AutoScroll = True
        Me.TabPage4.Controls.Add(Me.State_Name_ListBox)
        Me.State_Name_ListBox.Name = "State_Name_ListBox"
        Me.State_Name_ListBox.Location = New System.Drawing.Point(5, 5)
        Me.State_Name_ListBox.Size = New System.Drawing.Size(160, 160)
        Me.TabPage4.Controls.Add(Me.State_Code_ListBox)
        Me.State_Code_ListBox.Name = "State_Code_ListBox"
        Me.State_Code_ListBox.Location = New System.Drawing.Point(175, 5)
        Me.State_Code_ListBox.Size = New System.Drawing.Size(160, 160)
        Me.TabPage4.Controls.Add(Me.St_Initial_ListBox)
        Me.St_Initial_ListBox.Name = "St_Initial_ListBox"
        Me.St_Initial_ListBox.Location = New System.Drawing.Point(345, 5)
        Me.St_Initial_ListBox.Size = New System.Drawing.Size(160, 160)
        Me.TabPage4.Controls.Add(Me.St_TypeListBox)
        Me.St_TypeListBox.Name = "St_TypeListBox"
        Me.St_TypeListBox.Location = New System.Drawing.Point(515, 5)
        Me.St_TypeListBox.Size = New System.Drawing.Size(160, 160)
        Me.TabPage4.Controls.Add(Me.CountryCode)
        Me.CountryCode.Name = "CountryCode"
        Me.CountryCode.Location = New System.Drawing.Point(685, 5)
        Me.CountryCode.Size = New System.Drawing.Size(160, 160)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Text = "Text"
        Me.TabPage5.AutoScroll = True
        Me.TabPage5.Controls.Add(Me.Production_API_RT)
        Me.Production_API_RT.Name = "Production_API_RT"
        Me.Production_API_RT.Location = New System.Drawing.Point(5, 5)
        Me.Production_API_RT.Size = New System.Drawing.Size(330, 160)
        Me.TabPage5.Controls.Add(Me.SANDBOX_API_RT)
        Me.SANDBOX_API_RT.Name = "SANDBOX_API_RT"
        Me.SANDBOX_API_RT.Location = New System.Drawing.Point(345, 5)
        Me.SANDBOX_API_RT.Size = New System.Drawing.Size(330, 160)
        Me.TabPage5.Controls.Add(Me.Master_Production_Static_)
        Me.Master_Production_Static_.Name = "Master_Production_Static_"
        Me.Master_Production_Static_.Location = New System.Drawing.Point(5, 175)
        Me.Master_Production_Static_.Size = New System.Drawing.Size(330, 160)
        Me.TabPage5.Controls.Add(Me.Master_Access_Token_RTB)
        Me.Master_Access_Token_RTB.Name = "Master_Access_Token_RTB"
        Me.Master_Access_Token_RTB.Location = New System.Drawing.Point(345, 175)
        Me.Master_Access_Token_RTB.Size = New System.Drawing.Size(330, 160)
        Me.TabPage5.Controls.Add(Me.StockControl_RTB)
        Me.StockControl_RTB.Name = "StockControl_RTB"
        Me.StockControl_RTB.Location = New System.Drawing.Point(5, 345)
        Me.StockControl_RTB.Size = New System.Drawing.Size(330, 160)
        Me.TabPage5.Controls.Add(Me.RichTextBox1)
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.Location = New System.Drawing.Point(345, 345)
        Me.RichTextBox1.Size = New System.Drawing.Size(330, 160)
        Me.TabPage5.Controls.Add(Me.RichTextBox2)
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.Location = New System.Drawing.Point(5, 515)
        Me.RichTextBox2.Size = New System.Drawing.Size(330, 160)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Text = "Ledger"
        Me.TabPage6.AutoScroll = True
        Me.TabPage6.Controls.Add(Me.ListAccount_DG)
        Me.ListAccount_DG.Name = "ListAccount_DG"
        Me.ListAccount_DG.Location = New System.Drawing.Point(5, 5)
        Me.ListAccount_DG.Size = New System.Drawing.Size(330, 160)
        Me.TabPage6.Controls.Add(Me.Ld_Ledger_ListBox)
        Me.Ld_Ledger_ListBox.Name = "Ld_Ledger_ListBox"
        Me.Ld_Ledger_ListBox.Location = New System.Drawing.Point(345, 5)
        Me.Ld_Ledger_ListBox.Size = New System.Drawing.Size(160, 160)
        Me.TabPage6.Controls.Add(Me.Ld_Ledger2_ListBox)
        Me.Ld_Ledger2_ListBox.Name = "Ld_Ledger2_ListBox"
        Me.Ld_Ledger2_ListBox.Location = New System.Drawing.Point(515, 5)
        Me.Ld_Ledger2_ListBox.Size = New System.Drawing.Size(160, 160)
        Me.TabPage6.Controls.Add(Me.Ld_LedgerName_ListBox)
        Me.Ld_LedgerName_ListBox.Name = "Ld_LedgerName_ListBox"
        Me.Ld_LedgerName_ListBox.Location = New System.Drawing.Point(685, 5)
        Me.Ld_LedgerName_ListBox.Size = New System.Drawing.Size(160, 160)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Text = "Machine / Employee / Tax"
        Me.TabPage7.AutoScroll = True
        Me.TabPage7.Controls.Add(Me.Machine_DG)
        Me.Machine_DG.Name = "Machine_DG"
        Me.Machine_DG.Location = New System.Drawing.Point(5, 5)
        Me.Machine_DG.Size = New System.Drawing.Size(330, 160)
        Me.TabPage7.Controls.Add(Me.Machine_ListBox)
        Me.Machine_ListBox.Name = "Machine_ListBox"
        Me.Machine_ListBox.Location = New System.Drawing.Point(345, 5)
        Me.Machine_ListBox.Size = New System.Drawing.Size(160, 160)
        Me.TabPage7.Controls.Add(Me.Employee_DG)
        Me.Employee_DG.Name = "Employee_DG"
        Me.Employee_DG.Location = New System.Drawing.Point(515, 5)
        Me.Employee_DG.Size = New System.Drawing.Size(330, 160)
        Me.TabPage7.Controls.Add(Me.Employee_ListBox)
        Me.Employee_ListBox.Name = "Employee_ListBox"
        Me.Employee_ListBox.Location = New System.Drawing.Point(5, 175)
        Me.Employee_ListBox.Size = New System.Drawing.Size(160, 160)
        Me.TabPage7.Controls.Add(Me.EmployeeName_ListBox)
        Me.EmployeeName_ListBox.Name = "EmployeeName_ListBox"
        Me.EmployeeName_ListBox.Location = New System.Drawing.Point(175, 175)
        Me.EmployeeName_ListBox.Size = New System.Drawing.Size(160, 160)
        Me.TabPage7.Controls.Add(Me.TaxcSettingGroupBox2)
        Me.TaxcSettingGroupBox2.Name = "TaxcSettingGroupBox2"
        Me.TaxcSettingGroupBox2.Location = New System.Drawing.Point(5, 345)
        Me.TaxcSettingGroupBox2.Size = New System.Drawing.Size(900, 600)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.ComboBox1)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Location = New System.Drawing.Point(10, 20)
        Me.ComboBox1.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.ComboBox2)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Location = New System.Drawing.Point(155, 20)
        Me.ComboBox2.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.TextBox1)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Location = New System.Drawing.Point(300, 20)
        Me.TextBox1.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.ComboBox3)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Location = New System.Drawing.Point(445, 20)
        Me.ComboBox3.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.ComboBox4)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Location = New System.Drawing.Point(590, 20)
        Me.ComboBox4.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.ComboBox5)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Location = New System.Drawing.Point(735, 20)
        Me.ComboBox5.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.ComboBox6)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Location = New System.Drawing.Point(10, 48)
        Me.ComboBox6.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.TextBox2)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Location = New System.Drawing.Point(155, 48)
        Me.TextBox2.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.ComboBox7)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Location = New System.Drawing.Point(300, 48)
        Me.ComboBox7.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.ComboBox8)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Location = New System.Drawing.Point(445, 48)
        Me.ComboBox8.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.ComboBox9)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Location = New System.Drawing.Point(590, 48)
        Me.ComboBox9.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.ComboBox10)
        Me.ComboBox10.Name = "ComboBox10"
        Me.ComboBox10.Location = New System.Drawing.Point(735, 48)
        Me.ComboBox10.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.TextBox3)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Location = New System.Drawing.Point(10, 76)
        Me.TextBox3.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.ComboBox11)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Location = New System.Drawing.Point(155, 76)
        Me.ComboBox11.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.ComboBox12)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Location = New System.Drawing.Point(300, 76)
        Me.ComboBox12.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.ComboBox13)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Location = New System.Drawing.Point(445, 76)
        Me.ComboBox13.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.ComboBox14)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Location = New System.Drawing.Point(590, 76)
        Me.ComboBox14.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.TextBox4)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Location = New System.Drawing.Point(735, 76)
        Me.TextBox4.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.ComboBox15)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Location = New System.Drawing.Point(10, 104)
        Me.ComboBox15.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.ComboBox16)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Location = New System.Drawing.Point(155, 104)
        Me.ComboBox16.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.ComboBox17)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Location = New System.Drawing.Point(300, 104)
        Me.ComboBox17.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.ComboBox18)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Location = New System.Drawing.Point(445, 104)
        Me.ComboBox18.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.TextBox5)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Location = New System.Drawing.Point(590, 104)
        Me.TextBox5.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.ComboBox19)
        Me.ComboBox19.Name = "ComboBox19"
        Me.ComboBox19.Location = New System.Drawing.Point(735, 104)
        Me.ComboBox19.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.ComboBox20)
        Me.ComboBox20.Name = "ComboBox20"
        Me.ComboBox20.Location = New System.Drawing.Point(10, 132)
        Me.ComboBox20.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Qty_Tax_CheckBox)
        Me.Qty_Tax_CheckBox.Name = "Qty_Tax_CheckBox"
        Me.Qty_Tax_CheckBox.Location = New System.Drawing.Point(155, 132)
        Me.Qty_Tax_CheckBox.Size = New System.Drawing.Size(140, 24)
        Me.Qty_Tax_CheckBox.Text = "Tax on Quantity"
        Me.TaxcSettingGroupBox2.Controls.Add(Me.TextCommPer1)
        Me.TextCommPer1.Name = "TextCommPer1"
        Me.TextCommPer1.Location = New System.Drawing.Point(300, 132)
        Me.TextCommPer1.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.TextCommPer2)
        Me.TextCommPer2.Name = "TextCommPer2"
        Me.TextCommPer2.Location = New System.Drawing.Point(445, 132)
        Me.TextCommPer2.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.TextCommPer3)
        Me.TextCommPer3.Name = "TextCommPer3"
        Me.TextCommPer3.Location = New System.Drawing.Point(590, 132)
        Me.TextCommPer3.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.TextCommPer4)
        Me.TextCommPer4.Name = "TextCommPer4"
        Me.TextCommPer4.Location = New System.Drawing.Point(735, 132)
        Me.TextCommPer4.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.TextCommPer5)
        Me.TextCommPer5.Name = "TextCommPer5"
        Me.TextCommPer5.Location = New System.Drawing.Point(10, 160)
        Me.TextCommPer5.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.ST_GST_Variable_RB)
        Me.ST_GST_Variable_RB.Name = "ST_GST_Variable_RB"
        Me.ST_GST_Variable_RB.Location = New System.Drawing.Point(155, 160)
        Me.ST_GST_Variable_RB.Size = New System.Drawing.Size(140, 24)
        Me.ST_GST_Variable_RB.Text = "Variable"
        Me.TaxcSettingGroupBox2.Controls.Add(Me.ST_GST_Fixed_RB)
        Me.ST_GST_Fixed_RB.Name = "ST_GST_Fixed_RB"
        Me.ST_GST_Fixed_RB.Location = New System.Drawing.Point(300, 160)
        Me.ST_GST_Fixed_RB.Size = New System.Drawing.Size(140, 24)
        Me.ST_GST_Fixed_RB.Text = "Fixed"
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Help_TaxSetting_Button5)
        Me.Help_TaxSetting_Button5.Name = "Help_TaxSetting_Button5"
        Me.Help_TaxSetting_Button5.Location = New System.Drawing.Point(445, 160)
        Me.Help_TaxSetting_Button5.Size = New System.Drawing.Size(140, 24)
        Me.Help_TaxSetting_Button5.Text = "Help"
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Label56)
        Me.Label56.Name = "Label56"
        Me.Label56.Location = New System.Drawing.Point(590, 160)
        Me.Label56.Size = New System.Drawing.Size(140, 24)
        Me.Label56.Text = "Tax Setting"
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax1_Priority)
        Me.Tax1_Priority.Name = "Tax1_Priority"
        Me.Tax1_Priority.Location = New System.Drawing.Point(735, 160)
        Me.Tax1_Priority.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax2_Priority)
        Me.Tax2_Priority.Name = "Tax2_Priority"
        Me.Tax2_Priority.Location = New System.Drawing.Point(10, 188)
        Me.Tax2_Priority.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax3_Priority)
        Me.Tax3_Priority.Name = "Tax3_Priority"
        Me.Tax3_Priority.Location = New System.Drawing.Point(155, 188)
        Me.Tax3_Priority.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax4_Priority)
        Me.Tax4_Priority.Name = "Tax4_Priority"
        Me.Tax4_Priority.Location = New System.Drawing.Point(300, 188)
        Me.Tax4_Priority.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax5_Priority)
        Me.Tax5_Priority.Name = "Tax5_Priority"
        Me.Tax5_Priority.Location = New System.Drawing.Point(445, 188)
        Me.Tax5_Priority.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax1CB)
        Me.Tax1CB.Name = "Tax1CB"
        Me.Tax1CB.Location = New System.Drawing.Point(590, 188)
        Me.Tax1CB.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax2CB)
        Me.Tax2CB.Name = "Tax2CB"
        Me.Tax2CB.Location = New System.Drawing.Point(735, 188)
        Me.Tax2CB.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax3CB)
        Me.Tax3CB.Name = "Tax3CB"
        Me.Tax3CB.Location = New System.Drawing.Point(10, 216)
        Me.Tax3CB.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax4CB)
        Me.Tax4CB.Name = "Tax4CB"
        Me.Tax4CB.Location = New System.Drawing.Point(155, 216)
        Me.Tax4CB.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax5CB)
        Me.Tax5CB.Name = "Tax5CB"
        Me.Tax5CB.Location = New System.Drawing.Point(300, 216)
        Me.Tax5CB.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax1ComboBox)
        Me.Tax1ComboBox.Name = "Tax1ComboBox"
        Me.Tax1ComboBox.Location = New System.Drawing.Point(445, 216)
        Me.Tax1ComboBox.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax1Percent)
        Me.Tax1Percent.Name = "Tax1Percent"
        Me.Tax1Percent.Location = New System.Drawing.Point(590, 216)
        Me.Tax1Percent.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax1_Variable)
        Me.Tax1_Variable.Name = "Tax1_Variable"
        Me.Tax1_Variable.Location = New System.Drawing.Point(735, 216)
        Me.Tax1_Variable.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax2ComboBox)
        Me.Tax2ComboBox.Name = "Tax2ComboBox"
        Me.Tax2ComboBox.Location = New System.Drawing.Point(10, 244)
        Me.Tax2ComboBox.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax2Percent)
        Me.Tax2Percent.Name = "Tax2Percent"
        Me.Tax2Percent.Location = New System.Drawing.Point(155, 244)
        Me.Tax2Percent.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax2_Variable)
        Me.Tax2_Variable.Name = "Tax2_Variable"
        Me.Tax2_Variable.Location = New System.Drawing.Point(300, 244)
        Me.Tax2_Variable.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax3ComboBox)
        Me.Tax3ComboBox.Name = "Tax3ComboBox"
        Me.Tax3ComboBox.Location = New System.Drawing.Point(445, 244)
        Me.Tax3ComboBox.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax3Percent)
        Me.Tax3Percent.Name = "Tax3Percent"
        Me.Tax3Percent.Location = New System.Drawing.Point(590, 244)
        Me.Tax3Percent.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax3_Variable)
        Me.Tax3_Variable.Name = "Tax3_Variable"
        Me.Tax3_Variable.Location = New System.Drawing.Point(735, 244)
        Me.Tax3_Variable.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax4ComboBox)
        Me.Tax4ComboBox.Name = "Tax4ComboBox"
        Me.Tax4ComboBox.Location = New System.Drawing.Point(10, 272)
        Me.Tax4ComboBox.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax4Percent)
        Me.Tax4Percent.Name = "Tax4Percent"
        Me.Tax4Percent.Location = New System.Drawing.Point(155, 272)
        Me.Tax4Percent.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax4_Variable)
        Me.Tax4_Variable.Name = "Tax4_Variable"
        Me.Tax4_Variable.Location = New System.Drawing.Point(300, 272)
        Me.Tax4_Variable.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax5ComboBox)
        Me.Tax5ComboBox.Name = "Tax5ComboBox"
        Me.Tax5ComboBox.Location = New System.Drawing.Point(445, 272)
        Me.Tax5ComboBox.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax5Percent)
        Me.Tax5Percent.Name = "Tax5Percent"
        Me.Tax5Percent.Location = New System.Drawing.Point(590, 272)
        Me.Tax5Percent.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax5_Variable)
        Me.Tax5_Variable.Name = "Tax5_Variable"
        Me.Tax5_Variable.Location = New System.Drawing.Point(735, 272)
        Me.Tax5_Variable.Size = New System.Drawing.Size(140, 24)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.CloseButton_TaxSetting)
        Me.CloseButton_TaxSetting.Name = "CloseButton_TaxSetting"
        Me.CloseButton_TaxSetting.Location = New System.Drawing.Point(10, 300)
        Me.CloseButton_TaxSetting.Size = New System.Drawing.Size(140, 24)
        Me.CloseButton_TaxSetting.Text = "Close"
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Save_Button_TaxSetting)
        Me.Save_Button_TaxSetting.Name = "Save_Button_TaxSetting"
        Me.Save_Button_TaxSetting.Location = New System.Drawing.Point(155, 300)
        Me.Save_Button_TaxSetting.Size = New System.Drawing.Size(140, 24)
        Me.Save_Button_TaxSetting.Text = "Save"
        Me.TaxcSettingGroupBox2.Controls.Add(Me.DTU_ALL_DataGridView)
        Me.DTU_ALL_DataGridView.Name = "DTU_ALL_DataGridView"
        Me.DTU_ALL_DataGridView.Location = New System.Drawing.Point(10, 350)
        Me.DTU_ALL_DataGridView.Size = New System.Drawing.Size(280, 150)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.MasterTaxDataGridView1)
        Me.MasterTaxDataGridView1.Name = "MasterTaxDataGridView1"
        Me.MasterTaxDataGridView1.Location = New System.Drawing.Point(300, 350)
        Me.MasterTaxDataGridView1.Size = New System.Drawing.Size(280, 150)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.TaxSettingDataGridView)
        Me.TaxSettingDataGridView.Name = "TaxSettingDataGridView"
        Me.TaxSettingDataGridView.Location = New System.Drawing.Point(590, 350)
        Me.TaxSettingDataGridView.Size = New System.Drawing.Size(280, 150)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.TempDataGridView1)
        Me.TempDataGridView1.Name = "TempDataGridView1"
        Me.TempDataGridView1.Location = New System.Drawing.Point(10, 510)
        Me.TempDataGridView1.Size = New System.Drawing.Size(280, 150)
        Me.TaxcSettingGroupBox2.Text = "Tax Setting"
        Me.GroupBox4.Text = "HSN"
        Me.HSN_DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.HSN_Code, Me.HSN_SAC, Me.HSN_RefNo, Me.HSN_GeneralName, Me.HSN_Tax1, Me.HSN_Tax2, Me.HSN_Tax3, Me.HSN_Tax4, Me.HSN_Tax5, Me.HSN_StateCessNonAdvol_Option, Me.HSN_StateCessNonAdvol_Amt, Me.HSN_CessNonAdvol_Option, Me.HSN_CessNonAdvol_Amt})
        Me.HSN_Code.Name = "HSN_Code"
        Me.HSN_Code.HeaderText = "HSN Code"
        Me.HSN_SAC.Name = "HSN_SAC"
        Me.HSN_SAC.HeaderText = "HSN / SAC"
        Me.HSN_RefNo.Name = "HSN_RefNo"
        Me.HSN_RefNo.HeaderText = "Ref No"
        Me.HSN_GeneralName.Name = "HSN_GeneralName"
        Me.HSN_GeneralName.HeaderText = "General Name"
        Me.HSN_Tax1.Name = "HSN_Tax1"
        Me.HSN_Tax1.HeaderText = "Tax 1"
        Me.HSN_Tax2.Name = "HSN_Tax2"
        Me.HSN_Tax2.HeaderText = "Tax 2"
        Me.HSN_Tax3.Name = "HSN_Tax3"
        Me.HSN_Tax3.HeaderText = "Tax 3"
        Me.HSN_Tax4.Name = "HSN_Tax4"
        Me.HSN_Tax4.HeaderText = "Tax 4"
        Me.HSN_Tax5.Name = "HSN_Tax5"
        Me.HSN_Tax5.HeaderText = "Tax 5"
        Me.HSN_StateCessNonAdvol_Option.Name = "HSN_StateCessNonAdvol_Option"
        Me.HSN_StateCessNonAdvol_Option.HeaderText = "State Cess Non-Advol"
        Me.HSN_StateCessNonAdvol_Amt.Name = "HSN_StateCessNonAdvol_Amt"
        Me.HSN_StateCessNonAdvol_Amt.HeaderText = "State Cess Amt"
        Me.HSN_CessNonAdvol_Option.Name = "HSN_CessNonAdvol_Option"
        Me.HSN_CessNonAdvol_Option.HeaderText = "Cess Non-Advol"
        Me.HSN_CessNonAdvol_Amt.Name = "HSN_CessNonAdvol_Amt"
        Me.HSN_CessNonAdvol_Amt.HeaderText = "Cess Amt"
        Me.ListAccount_DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Ld_AccountNo, Me.Ld_AccountNo_2, Me.Ld_Name, Me.Ld_Ledger})
        Me.Ld_AccountNo.Name = "Ld_AccountNo"
        Me.Ld_AccountNo.HeaderText = "Account No"
        Me.Ld_AccountNo_2.Name = "Ld_AccountNo_2"
        Me.Ld_AccountNo_2.HeaderText = "Account No 2"
        Me.Ld_Name.Name = "Ld_Name"
        Me.Ld_Name.HeaderText = "Name"
        Me.Ld_Ledger.Name = "Ld_Ledger"
        Me.Ld_Ledger.HeaderText = "Ledger"
        Me.ALL_DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2})
        Me.Column1.Name = "Column1"
        Me.Column1.HeaderText = "Column1"
        Me.Column2.Name = "Column2"
        Me.Column2.HeaderText = "Column2"
        Me.ALL_DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2})
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.HeaderText = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.HeaderText = "DataGridViewTextBoxColumn2"
        Me.ALL_DataGridView3.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4})
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.HeaderText = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.HeaderText = "DataGridViewTextBoxColumn4"
        Me.TempDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AColumn1, Me.BColumn1})
        Me.AColumn1.Name = "AColumn1"
        Me.AColumn1.HeaderText = "AColumn1"
        Me.BColumn1.Name = "BColumn1"
        Me.BColumn1.HeaderText = "BColumn1"
        Me.HSN_SAC.Items.AddRange(New Object() {"HSN", "SAC"})
        Me.HSN_StateCessNonAdvol_Option.Items.AddRange(New Object() {"No", "Yes"})
        Me.HSN_CessNonAdvol_Option.Items.AddRange(New Object() {"No", "Yes"})
        ' GST state codes 01-38: name, code, initials and kind, each list in the same order.
        Me.State_Name_ListBox.Items.AddRange(New Object() {"Jammu and Kashmir", "Himachal Pradesh", "Punjab", "Chandigarh", "Uttarakhand", "Haryana", "Delhi", "Rajasthan", "Uttar Pradesh", "Bihar", "Sikkim", "Arunachal Pradesh", "Nagaland", "Manipur", "Mizoram", "Tripura", "Meghalaya", "Assam", "West Bengal", "Jharkhand", "Odisha", "Chhattisgarh", "Madhya Pradesh", "Gujarat", "Daman and Diu", "Dadra and Nagar Haveli and Daman and Diu", "Maharashtra", "Andhra Pradesh (Before Division)", "Karnataka", "Goa", "Lakshadweep", "Kerala", "Tamil Nadu", "Puducherry", "Andaman and Nicobar Islands", "Telangana", "Andhra Pradesh", "Ladakh"})
        Me.State_Code_ListBox.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38"})
        Me.St_Initial_ListBox.Items.AddRange(New Object() {"JK", "HP", "PB", "CH", "UK", "HR", "DL", "RJ", "UP", "BR", "SK", "AR", "NL", "MN", "MZ", "TR", "ML", "AS", "WB", "JH", "OD", "CG", "MP", "GJ", "DD", "DN", "MH", "AD", "KA", "GA", "LD", "KL", "TN", "PY", "AN", "TS", "AD", "LA"})
        Me.St_TypeListBox.Items.AddRange(New Object() {"UT", "State", "State", "UT", "State", "State", "UT", "State", "State", "State", "State", "State", "State", "State", "State", "State", "State", "State", "State", "State", "State", "State", "State", "State", "UT", "UT", "State", "State", "State", "State", "UT", "State", "State", "UT", "UT", "State", "State", "UT"})
        ' Country codes (ISO 3166-1 alpha-2), as the e-invoice export details take them.
        Me.CountryCode.Items.AddRange(New Object() {"AD", "AE", "AF", "AG", "AI", "AL", "AM", "AO", "AQ", "AR", "AS", "AT", "AU", "AW", "AX", "AZ", "BA", "BB", "BD", "BE", "BF", "BG", "BH", "BI", "BJ", "BL", "BM", "BN", "BO", "BQ", "BR", "BS", "BT", "BV", "BW", "BY", "BZ", "CA", "CC", "CD", "CF", "CG", "CH", "CI", "CK", "CL", "CM", "CN", "CO", "CR", "CU", "CV", "CW", "CX", "CY", "CZ", "DE", "DJ", "DK", "DM", "DO", "DZ", "EC", "EE", "EG", "EH", "ER", "ES", "ET", "FI", "FJ", "FK", "FM", "FO", "FR", "GA", "GB", "GD", "GE", "GF", "GG", "GH", "GI", "GL", "GM", "GN", "GP", "GQ", "GR", "GS", "GT", "GU", "GW", "GY", "HK", "HM", "HN", "HR", "HT", "HU", "ID", "IE", "IL", "IM", "IN", "IO", "IQ", "IR", "IS", "IT", "JE", "JM", "JO", "JP", "KE", "KG", "KH", "KI", "KM", "KN", "KP", "KR", "KW", "KY", "KZ", "LA", "LB", "LC", "LI", "LK", "LR", "LS", "LT", "LU", "LV", "LY", "MA", "MC", "MD", "ME", "MF", "MG", "MH", "MK", "ML", "MM", "MN", "MO", "MP", "MQ", "MR", "MS", "MT", "MU", "MV", "MW", "MX", "MY", "MZ", "NA", "NC", "NE", "NF", "NG", "NI", "NL", "NO", "NP", "NR", "NU", "NZ", "OM", "PA", "PE", "PF", "PG", "PH", "PK", "PL", "PM", "PN", "PR", "PS", "PT", "PW", "PY", "QA", "RE", "RO", "RS", "RU", "RW", "SA", "SB", "SC", "SD", "SE", "SG", "SH", "SI", "SJ", "SK", "SL", "SM", "SN", "SO", "SR", "SS", "ST", "SV", "SX", "SY", "SZ", "TC", "TD", "TF", "TG", "TH", "TJ", "TK", "TL", "TM", "TN", "TO", "TR", "TT", "TV", "TW", "TZ", "UA", "UG", "UM", "US", "UY", "UZ", "VA", "VC", "VE", "VG", "VI", "VN", "VU", "WF", "WS", "YE", "YT", "ZA", "ZM", "ZW"})
        Me.PubBackgroundWorker1.WorkerReportsProgress = True
        Me.PubBackgroundWorker1.WorkerSupportsCancellation = True
        Me.ClientSize = New System.Drawing.Size(1100, 700)
        Me.Controls.Add(Me.TabControl1)
        Me.Name = "ALLView"
        Me.Text = "ALLView"
        Me.ShowInTaskbar = False
        Me.ResumeLayout(False)
    End Sub
End Class
