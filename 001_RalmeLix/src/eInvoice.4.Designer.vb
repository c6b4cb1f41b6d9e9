Partial Class eInvoice
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        '
        'Cust_Trans_CB
        '
        Me.Cust_Trans_CB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Cust_Trans_CB.FormattingEnabled = True
        Me.Cust_Trans_CB.Items.AddRange(New Object() {"A", "B", "C", "D", "E", "F", "G", "H", "I", "J", "K", "L", "M", "N", "O", "P", "Q", "R", "S", "T", "U", "V", "W", "X", "Y", "Z"})
        Me.Cust_Trans_CB.Location = New System.Drawing.Point(24, 28)
        Me.Cust_Trans_CB.Margin = New System.Windows.Forms.Padding(4)
        Me.Cust_Trans_CB.Name = "Cust_Trans_CB"
        Me.Cust_Trans_CB.Size = New System.Drawing.Size(68, 23)
        Me.Cust_Trans_CB.TabIndex = 373
        Me.Cust_Trans_CB.TabStop = False
        Me.Cust_Trans_CB.Text = "Main"
        '
        'Cust_Value_DataGridView_Org
        '
        Me.Cust_Value_DataGridView_Org.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Cust_Value_DataGridView_Org.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.VC_DB_Name, Me.VC_Name, Me.VC_Value})
        Me.Cust_Value_DataGridView_Org.Location = New System.Drawing.Point(23, 64)
        Me.Cust_Value_DataGridView_Org.Margin = New System.Windows.Forms.Padding(4)
        Me.Cust_Value_DataGridView_Org.Name = "Cust_Value_DataGridView_Org"
        Me.Cust_Value_DataGridView_Org.RowHeadersVisible = False
        Me.Cust_Value_DataGridView_Org.Size = New System.Drawing.Size(563, 223)
        Me.Cust_Value_DataGridView_Org.TabIndex = 372
        Me.Cust_Value_DataGridView_Org.TabStop = False
        '
        'VC_DB_Name
        '
        Me.VC_DB_Name.HeaderText = "DB_Name"
        Me.VC_DB_Name.Name = "VC_DB_Name"
        Me.VC_DB_Name.ReadOnly = True
        Me.VC_DB_Name.Width = 175
        '
        'VC_Name
        '
        Me.VC_Name.HeaderText = "Name"
        Me.VC_Name.Name = "VC_Name"
        Me.VC_Name.ReadOnly = True
        Me.VC_Name.Width = 175
        '
        'VC_Value
        '
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.VC_Value.DefaultCellStyle = DataGridViewCellStyle1
        Me.VC_Value.HeaderText = "Value"
        Me.VC_Value.Name = "VC_Value"
        Me.VC_Value.Width = 175
        '
        'Setting_GroupBox1
        '
        Me.Setting_GroupBox1.BackColor = System.Drawing.Color.LightGoldenrodYellow
        Me.Setting_GroupBox1.Controls.Add(Me.Setting_DataGridView)
        Me.Setting_GroupBox1.Controls.Add(Me.Cust_Value_DataGridView)
        Me.Setting_GroupBox1.Controls.Add(Me.VCSettingListBox)
        Me.Setting_GroupBox1.Controls.Add(Me.VCSettingDataGridView)
        Me.Setting_GroupBox1.Controls.Add(Me.CloseSettingButton)
        Me.Setting_GroupBox1.Controls.Add(Me.SaveSettingButton)
        Me.Setting_GroupBox1.Controls.Add(Me.Set_Sub_LB)
        Me.Setting_GroupBox1.Controls.Add(Me.Set_Main_LB)
        Me.Setting_GroupBox1.Controls.Add(Me.HelpListBox_01)
        Me.Setting_GroupBox1.Controls.Add(Me.HelpDataGridView)
        Me.Setting_GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Setting_GroupBox1.Location = New System.Drawing.Point(27, 16)
        Me.Setting_GroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.Setting_GroupBox1.Name = "Setting_GroupBox1"
        Me.Setting_GroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.Setting_GroupBox1.Size = New System.Drawing.Size(1003, 370)
        Me.Setting_GroupBox1.TabIndex = 474
        Me.Setting_GroupBox1.TabStop = False
        Me.Setting_GroupBox1.Text = "Customer/Vendor Priority Setting"
        '
        'Setting_DataGridView
        '
        Me.Setting_DataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Setting_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Setting_DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ST_DBName, Me.ST_DisplayName, Me.ST_Priority, Me.ST_HVisible, Me.ST_FVisible, Me.ST_Width})
        Me.Setting_DataGridView.Location = New System.Drawing.Point(286, 207)
        Me.Setting_DataGridView.Margin = New System.Windows.Forms.Padding(4)
        Me.Setting_DataGridView.Name = "Setting_DataGridView"
        Me.Setting_DataGridView.RowHeadersVisible = False
        Me.Setting_DataGridView.RowTemplate.Height = 24
        Me.Setting_DataGridView.Size = New System.Drawing.Size(700, 99)
        Me.Setting_DataGridView.TabIndex = 220
        '
        'ST_DBName
        '
        Me.ST_DBName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ST_DBName.HeaderText = "DBName"
        Me.ST_DBName.Name = "ST_DBName"
        Me.ST_DBName.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ST_DBName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'ST_DisplayName
        '
        Me.ST_DisplayName.HeaderText = "DisplayName"
        Me.ST_DisplayName.Name = "ST_DisplayName"
        Me.ST_DisplayName.ReadOnly = True
        '
        'ST_Priority
        '
        Me.ST_Priority.HeaderText = "Priority"
        Me.ST_Priority.Name = "ST_Priority"
        Me.ST_Priority.Visible = False
        '
        'ST_HVisible
        '
        Me.ST_HVisible.HeaderText = "H_Visible"
        Me.ST_HVisible.Name = "ST_HVisible"
        '
        'ST_FVisible
        '
        Me.ST_FVisible.HeaderText = "F_Visble"
        Me.ST_FVisible.Name = "ST_FVisible"
        Me.ST_FVisible.Visible = False
        '
        'ST_Width
        '
        Me.ST_Width.HeaderText = "Width"
        Me.ST_Width.Name = "ST_Width"
        Me.ST_Width.ReadOnly = True
        '
        'Cust_Value_DataGridView
        '
        Me.Cust_Value_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Cust_Value_DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CDB_Name, Me.CTran_Name, Me.CValue, Me.CDB_FType, Me.CPriority})
        Me.Cust_Value_DataGridView.Location = New System.Drawing.Point(5, 52)
        Me.Cust_Value_DataGridView.Margin = New System.Windows.Forms.Padding(4)
        Me.Cust_Value_DataGridView.Name = "Cust_Value_DataGridView"
        Me.Cust_Value_DataGridView.RowHeadersVisible = False
        Me.Cust_Value_DataGridView.RowTemplate.Height = 24
        Me.Cust_Value_DataGridView.Size = New System.Drawing.Size(889, 122)
        Me.Cust_Value_DataGridView.TabIndex = 1
        '
        'CDB_Name
        '
        Me.CDB_Name.HeaderText = "DB_Name"
        Me.CDB_Name.Name = "CDB_Name"
        Me.CDB_Name.ReadOnly = True
        Me.CDB_Name.Width = 175
        '
        'CTran_Name
        '
        Me.CTran_Name.HeaderText = "Name"
        Me.CTran_Name.Name = "CTran_Name"
        Me.CTran_Name.ReadOnly = True
        Me.CTran_Name.Width = 200
        '
        'CValue
        '
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CValue.DefaultCellStyle = DataGridViewCellStyle2
        Me.CValue.HeaderText = "Value"
        Me.CValue.Name = "CValue"
        Me.CValue.ReadOnly = True
        '
        'CDB_FType
        '
        Me.CDB_FType.HeaderText = "Type"
        Me.CDB_FType.Name = "CDB_FType"
        '
        'CPriority
        '
        Me.CPriority.HeaderText = "Priority"
        Me.CPriority.Name = "CPriority"
        '
        'VCSettingDataGridView
        '
        Me.VCSettingDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VCSettingDataGridView.Location = New System.Drawing.Point(282, 200)
        Me.VCSettingDataGridView.Margin = New System.Windows.Forms.Padding(4)
        Me.VCSettingDataGridView.Name = "VCSettingDataGridView"
        Me.VCSettingDataGridView.Size = New System.Drawing.Size(311, 121)
        Me.VCSettingDataGridView.TabIndex = 265
        '
        'CloseSettingButton
        '
        Me.CloseSettingButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseSettingButton.Location = New System.Drawing.Point(97, 18)
        Me.CloseSettingButton.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CloseSettingButton.Name = "CloseSettingButton"
        Me.CloseSettingButton.Size = New System.Drawing.Size(84, 28)
        Me.CloseSettingButton.TabIndex = 262
        Me.CloseSettingButton.Tag = "New"
        Me.CloseSettingButton.Text = "Close"
        Me.CloseSettingButton.UseVisualStyleBackColor = True
        '
        'SaveSettingButton
        '
        Me.SaveSettingButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveSettingButton.Location = New System.Drawing.Point(8, 18)
        Me.SaveSettingButton.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SaveSettingButton.Name = "SaveSettingButton"
        Me.SaveSettingButton.Size = New System.Drawing.Size(84, 28)
        Me.SaveSettingButton.TabIndex = 261
        Me.SaveSettingButton.Tag = "New"
        Me.SaveSettingButton.Text = "Save"
        Me.SaveSettingButton.UseVisualStyleBackColor = True
        '
        'Set_Sub_LB
        '
        Me.Set_Sub_LB.AutoSize = True
        Me.Set_Sub_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Set_Sub_LB.ForeColor = System.Drawing.Color.Black
        Me.Set_Sub_LB.Location = New System.Drawing.Point(259, 185)
        Me.Set_Sub_LB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Set_Sub_LB.Name = "Set_Sub_LB"
        Me.Set_Sub_LB.Size = New System.Drawing.Size(91, 16)
        Me.Set_Sub_LB.TabIndex = 235
        Me.Set_Sub_LB.Text = "Set_Sub_LB"
        '
        'Set_Main_LB
        '
        Me.Set_Main_LB.AutoSize = True
        Me.Set_Main_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Set_Main_LB.ForeColor = System.Drawing.Color.Black
        Me.Set_Main_LB.Location = New System.Drawing.Point(94, 177)
        Me.Set_Main_LB.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Set_Main_LB.Name = "Set_Main_LB"
        Me.Set_Main_LB.Size = New System.Drawing.Size(97, 16)
        Me.Set_Main_LB.TabIndex = 234
        Me.Set_Main_LB.Text = "Set_Main_LB"
        '
        'HelpListBox_01
        '
        Me.HelpListBox_01.BackColor = System.Drawing.Color.LightSeaGreen
        Me.HelpListBox_01.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpListBox_01.FormattingEnabled = True
        Me.HelpListBox_01.ItemHeight = 16
        Me.HelpListBox_01.Location = New System.Drawing.Point(359, 179)
        Me.HelpListBox_01.Margin = New System.Windows.Forms.Padding(4)
        Me.HelpListBox_01.Name = "HelpListBox_01"
        Me.HelpListBox_01.Size = New System.Drawing.Size(184, 20)
        Me.HelpListBox_01.TabIndex = 256
        '
        'HelpDataGridView
        '
        Me.HelpDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HelpDataGridView.Location = New System.Drawing.Point(2, 202)
        Me.HelpDataGridView.Margin = New System.Windows.Forms.Padding(4)
        Me.HelpDataGridView.Name = "HelpDataGridView"
        Me.HelpDataGridView.Size = New System.Drawing.Size(264, 146)
        Me.HelpDataGridView.TabIndex = 263
        '
        'De_Auto_NextNo_CheckBox
        '
        Me.De_Auto_NextNo_CheckBox.AutoSize = True
        Me.De_Auto_NextNo_CheckBox.Location = New System.Drawing.Point(5, 32)
        Me.De_Auto_NextNo_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Auto_NextNo_CheckBox.Name = "De_Auto_NextNo_CheckBox"
        Me.De_Auto_NextNo_CheckBox.Size = New System.Drawing.Size(137, 20)
        Me.De_Auto_NextNo_CheckBox.TabIndex = 316
        Me.De_Auto_NextNo_CheckBox.Text = "Auto Next No After Print"
        Me.De_Auto_NextNo_CheckBox.UseVisualStyleBackColor = True
        '
        'Setting_Add02_TabPage
        '
        Me.Setting_Add02_TabPage.Controls.Add(Me.GroupBox15)
        Me.Setting_Add02_TabPage.Location = New System.Drawing.Point(4, 25)
        Me.Setting_Add02_TabPage.Margin = New System.Windows.Forms.Padding(4)
        Me.Setting_Add02_TabPage.Name = "Setting_Add02_TabPage"
        Me.Setting_Add02_TabPage.Padding = New System.Windows.Forms.Padding(4)
        Me.Setting_Add02_TabPage.Size = New System.Drawing.Size(1496, 807)
        Me.Setting_Add02_TabPage.TabIndex = 2
        Me.Setting_Add02_TabPage.Text = "Additonal 02"
        Me.Setting_Add02_TabPage.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.BackColor = System.Drawing.Color.Cyan
        Me.GroupBox15.Controls.Add(Me.CB_Show_DG)
        Me.GroupBox15.Controls.Add(Me.CB_DG)
        Me.GroupBox15.Controls.Add(Me.SaveItemComboButton)
        Me.GroupBox15.Controls.Add(Me.EnableTrans_CB)
        Me.GroupBox15.Location = New System.Drawing.Point(12, 17)
        Me.GroupBox15.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox15.Size = New System.Drawing.Size(964, 244)
        Me.GroupBox15.TabIndex = 493
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "LIst Box Item Name"
        '
        'CB_Show_DG
        '
        Me.CB_Show_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CB_Show_DG.Location = New System.Drawing.Point(1017, 33)
        Me.CB_Show_DG.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_Show_DG.Name = "CB_Show_DG"
        Me.CB_Show_DG.Size = New System.Drawing.Size(241, 165)
        Me.CB_Show_DG.TabIndex = 491
        Me.CB_Show_DG.Visible = False
        '
        'CB_DG
        '
        Me.CB_DG.BackgroundColor = System.Drawing.Color.Green
        Me.CB_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.CB_DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CB_Name_Fldname, Me.CB_Name_ReadWrite, Me.CB_Name_TransOrCommon, Me.CB_Name_Trams})
        Me.CB_DG.Location = New System.Drawing.Point(3, 57)
        Me.CB_DG.Margin = New System.Windows.Forms.Padding(4)
        Me.CB_DG.Name = "CB_DG"
        Me.CB_DG.Size = New System.Drawing.Size(947, 185)
        Me.CB_DG.TabIndex = 490
        '
        'CB_Name_Fldname
        '
        Me.CB_Name_Fldname.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CB_Name_Fldname.HeaderText = "Fld Name"
        Me.CB_Name_Fldname.Name = "CB_Name_Fldname"
        Me.CB_Name_Fldname.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CB_Name_Fldname.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.CB_Name_Fldname.Width = 200
        '
        'CB_Name_ReadWrite
        '
        Me.CB_Name_ReadWrite.HeaderText = "Read/Write"
        Me.CB_Name_ReadWrite.Items.AddRange(New Object() {"", "Read", "Write"})
        Me.CB_Name_ReadWrite.Name = "CB_Name_ReadWrite"
        Me.CB_Name_ReadWrite.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CB_Name_ReadWrite.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'CB_Name_TransOrCommon
        '
        Me.CB_Name_TransOrCommon.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CB_Name_TransOrCommon.HeaderText = "Trans / Common"
        Me.CB_Name_TransOrCommon.Items.AddRange(New Object() {"None", "Transaction Name", "Common"})
        Me.CB_Name_TransOrCommon.Name = "CB_Name_TransOrCommon"
        Me.CB_Name_TransOrCommon.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CB_Name_TransOrCommon.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.CB_Name_TransOrCommon.Width = 150
        '
        'CB_Name_Trams
        '
        Me.CB_Name_Trams.HeaderText = "Transction Name"
        Me.CB_Name_Trams.Name = "CB_Name_Trams"
        Me.CB_Name_Trams.Width = 250
        '
        'SaveItemComboButton
        '
        Me.SaveItemComboButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SaveItemComboButton.Location = New System.Drawing.Point(268, 21)
        Me.SaveItemComboButton.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.SaveItemComboButton.Name = "SaveItemComboButton"
        Me.SaveItemComboButton.Size = New System.Drawing.Size(95, 28)
        Me.SaveItemComboButton.TabIndex = 487
        Me.SaveItemComboButton.Tag = "New"
        Me.SaveItemComboButton.Text = "Save"
        Me.SaveItemComboButton.UseVisualStyleBackColor = True
        '
        'EnableTrans_CB
        '
        Me.EnableTrans_CB.AutoSize = True
        Me.EnableTrans_CB.Location = New System.Drawing.Point(9, 23)
        Me.EnableTrans_CB.Margin = New System.Windows.Forms.Padding(4)
        Me.EnableTrans_CB.Name = "EnableTrans_CB"
        Me.EnableTrans_CB.Size = New System.Drawing.Size(132, 20)
        Me.EnableTrans_CB.TabIndex = 486
        Me.EnableTrans_CB.Text = "Enable for Transaction"
        Me.EnableTrans_CB.UseVisualStyleBackColor = True
        '
        'TaxTabPage
        '
        Me.TaxTabPage.Controls.Add(Me.OtherPrint_Group)
        Me.TaxTabPage.Controls.Add(Me.CustomerSave_GroupBox)
        Me.TaxTabPage.Controls.Add(Me.Setting_GroupBox1)
        Me.TaxTabPage.Controls.Add(Me.ConTotalGroupBox8)
        Me.TaxTabPage.Controls.Add(Me.Label190)
        Me.TaxTabPage.Controls.Add(Me.De_Address)
        Me.TaxTabPage.Location = New System.Drawing.Point(23, 4)
        Me.TaxTabPage.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TaxTabPage.Name = "TaxTabPage"
        Me.TaxTabPage.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TaxTabPage.Size = New System.Drawing.Size(1264, 630)
        Me.TaxTabPage.TabIndex = 3
        Me.TaxTabPage.Text = "Customer"
        Me.TaxTabPage.UseVisualStyleBackColor = True
        '
        'OtherPrint_Group
        '
        Me.OtherPrint_Group.Controls.Add(Me.V_Head_Column_Name_TB)
        Me.OtherPrint_Group.Controls.Add(Me.HideNullCol_CB)
        Me.OtherPrint_Group.Controls.Add(Me.Transaction_Item_Get_DG)
        Me.OtherPrint_Group.Controls.Add(Me.Transaction_Main_DG)
        Me.OtherPrint_Group.Controls.Add(Me.Transaction_Main_Get_DG)
        Me.OtherPrint_Group.Location = New System.Drawing.Point(29, 386)
        Me.OtherPrint_Group.Name = "OtherPrint_Group"
        Me.OtherPrint_Group.Size = New System.Drawing.Size(1047, 385)
        Me.OtherPrint_Group.TabIndex = 347
        Me.OtherPrint_Group.TabStop = False
        Me.OtherPrint_Group.Text = "OtherPrint_Group"
        '
        'V_Head_Column_Name_TB
        '
        Me.V_Head_Column_Name_TB.Location = New System.Drawing.Point(147, 19)
        Me.V_Head_Column_Name_TB.Multiline = True
        Me.V_Head_Column_Name_TB.Name = "V_Head_Column_Name_TB"
        Me.V_Head_Column_Name_TB.Size = New System.Drawing.Size(484, 31)
        Me.V_Head_Column_Name_TB.TabIndex = 346
        '
        'HideNullCol_CB
        '
        Me.HideNullCol_CB.AutoSize = True
        Me.HideNullCol_CB.Location = New System.Drawing.Point(14, 29)
        Me.HideNullCol_CB.Name = "HideNullCol_CB"
        Me.HideNullCol_CB.Size = New System.Drawing.Size(112, 17)
        Me.HideNullCol_CB.TabIndex = 345
        Me.HideNullCol_CB.Text = "Hide Null Columns"
        Me.HideNullCol_CB.UseVisualStyleBackColor = True
        '
        'Transaction_Item_Get_DG
        '
        Me.Transaction_Item_Get_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Transaction_Item_Get_DG.Location = New System.Drawing.Point(21, 260)
        Me.Transaction_Item_Get_DG.Margin = New System.Windows.Forms.Padding(4)
        Me.Transaction_Item_Get_DG.Name = "Transaction_Item_Get_DG"
        Me.Transaction_Item_Get_DG.Size = New System.Drawing.Size(1004, 112)
        Me.Transaction_Item_Get_DG.TabIndex = 344
        '
        'Transaction_Main_DG
        '
        Me.Transaction_Main_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Transaction_Main_DG.Location = New System.Drawing.Point(21, 55)
        Me.Transaction_Main_DG.Margin = New System.Windows.Forms.Padding(4)
        Me.Transaction_Main_DG.Name = "Transaction_Main_DG"
        Me.Transaction_Main_DG.ReadOnly = True
        Me.Transaction_Main_DG.Size = New System.Drawing.Size(1007, 83)
        Me.Transaction_Main_DG.TabIndex = 342
        '
        'Transaction_Main_Get_DG
        '
        Me.Transaction_Main_Get_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Transaction_Main_Get_DG.Location = New System.Drawing.Point(21, 141)
        Me.Transaction_Main_Get_DG.Margin = New System.Windows.Forms.Padding(4)
        Me.Transaction_Main_Get_DG.Name = "Transaction_Main_Get_DG"
        Me.Transaction_Main_Get_DG.Size = New System.Drawing.Size(1004, 112)
        Me.Transaction_Main_Get_DG.TabIndex = 343
        '
        'ConTotalGroupBox8
        '
        Me.ConTotalGroupBox8.Controls.Add(Me.GST_Tax_Consol_ListBox)
        Me.ConTotalGroupBox8.Controls.Add(Me.GSTTaxCon_Close_Button5)
        Me.ConTotalGroupBox8.Controls.Add(Me.GST_Tax_Consol_DataGridView1)
        Me.ConTotalGroupBox8.Location = New System.Drawing.Point(1090, 412)
        Me.ConTotalGroupBox8.Margin = New System.Windows.Forms.Padding(4)
        Me.ConTotalGroupBox8.Name = "ConTotalGroupBox8"
        Me.ConTotalGroupBox8.Padding = New System.Windows.Forms.Padding(4)
        Me.ConTotalGroupBox8.Size = New System.Drawing.Size(131, 270)
        Me.ConTotalGroupBox8.TabIndex = 473
        Me.ConTotalGroupBox8.TabStop = False
        Me.ConTotalGroupBox8.Text = "GST_Tax Consolidate"
        Me.ConTotalGroupBox8.Visible = False
        '
        'GST_Tax_Consol_ListBox
        '
        Me.GST_Tax_Consol_ListBox.BackColor = System.Drawing.Color.LightSeaGreen
        Me.GST_Tax_Consol_ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GST_Tax_Consol_ListBox.FormattingEnabled = True
        Me.GST_Tax_Consol_ListBox.ItemHeight = 16
        Me.GST_Tax_Consol_ListBox.Location = New System.Drawing.Point(345, 190)
        Me.GST_Tax_Consol_ListBox.Margin = New System.Windows.Forms.Padding(4)
        Me.GST_Tax_Consol_ListBox.Name = "GST_Tax_Consol_ListBox"
        Me.GST_Tax_Consol_ListBox.Size = New System.Drawing.Size(216, 68)
        Me.GST_Tax_Consol_ListBox.TabIndex = 305
        '
        'GSTTaxCon_Close_Button5
        '
        Me.GSTTaxCon_Close_Button5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GSTTaxCon_Close_Button5.Location = New System.Drawing.Point(7, 21)
        Me.GSTTaxCon_Close_Button5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.GSTTaxCon_Close_Button5.Name = "GSTTaxCon_Close_Button5"
        Me.GSTTaxCon_Close_Button5.Size = New System.Drawing.Size(84, 28)
        Me.GSTTaxCon_Close_Button5.TabIndex = 304
        Me.GSTTaxCon_Close_Button5.Tag = "New"
        Me.GSTTaxCon_Close_Button5.Text = "Close"
        Me.GSTTaxCon_Close_Button5.UseVisualStyleBackColor = True
        '
        'GST_Tax_Consol_DataGridView1
        '
        Me.GST_Tax_Consol_DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.GST_Tax_Consol_DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Con_CGST_P, Me.Con_CGST_Amt, Me.Con_SGST_P, Me.Con_SGST_Amt, Me.Con_IGST_P, Me.Con_IGST_Amt, Me.Con_Cess_P, Me.Con_Cess_Amt, Me.Con_Taxable_Amt, Me.Con_Gross_Amt, Me.Con_TotalTax_Amt, Me.Con_HSN, Me.Con_Addl_Cess})
        Me.GST_Tax_Consol_DataGridView1.Location = New System.Drawing.Point(8, 52)
        Me.GST_Tax_Consol_DataGridView1.Margin = New System.Windows.Forms.Padding(4)
        Me.GST_Tax_Consol_DataGridView1.Name = "GST_Tax_Consol_DataGridView1"
        Me.GST_Tax_Consol_DataGridView1.RowTemplate.Height = 24
        Me.GST_Tax_Consol_DataGridView1.Size = New System.Drawing.Size(692, 255)
        Me.GST_Tax_Consol_DataGridView1.TabIndex = 0
        '
        'Con_CGST_P
        '
        Me.Con_CGST_P.HeaderText = "CGST %"
        Me.Con_CGST_P.Name = "Con_CGST_P"
        '
        'Con_CGST_Amt
        '
        Me.Con_CGST_Amt.HeaderText = "CGST"
        Me.Con_CGST_Amt.Name = "Con_CGST_Amt"
        '
        'Con_SGST_P
        '
        Me.Con_SGST_P.HeaderText = "SGST %"
        Me.Con_SGST_P.Name = "Con_SGST_P"
        '
        'Con_SGST_Amt
        '
        Me.Con_SGST_Amt.HeaderText = "SGST"
        Me.Con_SGST_Amt.Name = "Con_SGST_Amt"
        '
        'Con_IGST_P
        '
        Me.Con_IGST_P.HeaderText = "IGST %"
        Me.Con_IGST_P.Name = "Con_IGST_P"
        '
        'Con_IGST_Amt
        '
        Me.Con_IGST_Amt.HeaderText = "IGST"
        Me.Con_IGST_Amt.Name = "Con_IGST_Amt"
        '
        'Con_Cess_P
        '
        Me.Con_Cess_P.HeaderText = "CESS %"
        Me.Con_Cess_P.Name = "Con_Cess_P"
        '
        'Con_Cess_Amt
        '
        Me.Con_Cess_Amt.HeaderText = "Cess"
        Me.Con_Cess_Amt.Name = "Con_Cess_Amt"
        '
        'Con_Taxable_Amt
        '
        Me.Con_Taxable_Amt.HeaderText = "Taxable"
        Me.Con_Taxable_Amt.Name = "Con_Taxable_Amt"
        '
        'Con_Gross_Amt
        '
        Me.Con_Gross_Amt.HeaderText = "G Total"
        Me.Con_Gross_Amt.Name = "Con_Gross_Amt"
        '
        'Con_TotalTax_Amt
        '
        Me.Con_TotalTax_Amt.HeaderText = "Total Tax"
        Me.Con_TotalTax_Amt.Name = "Con_TotalTax_Amt"
        '
        'Con_HSN
        '
        Me.Con_HSN.HeaderText = "HSN"
        Me.Con_HSN.Name = "Con_HSN"
        '
        'Con_Addl_Cess
        '
        Me.Con_Addl_Cess.HeaderText = "A Cess Amt"
        Me.Con_Addl_Cess.Name = "Con_Addl_Cess"
        '
        'Label190
        '
        Me.Label190.AutoSize = True
        Me.Label190.Location = New System.Drawing.Point(420, 1051)
        Me.Label190.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label190.Name = "Label190"
        Me.Label190.Size = New System.Drawing.Size(45, 13)
        Me.Label190.TabIndex = 471
        Me.Label190.Text = "Address"
        '
        'De_Address
        '
        Me.De_Address.Location = New System.Drawing.Point(523, 1054)
        Me.De_Address.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.De_Address.Multiline = True
        Me.De_Address.Name = "De_Address"
        Me.De_Address.Size = New System.Drawing.Size(565, 128)
        Me.De_Address.TabIndex = 470
        '
        'OtherMainSetting_DataGridView
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.OtherMainSetting_DataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.OtherMainSetting_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle4.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.OtherMainSetting_DataGridView.DefaultCellStyle = DataGridViewCellStyle4
        Me.OtherMainSetting_DataGridView.EnableHeadersVisualStyles = False
        Me.OtherMainSetting_DataGridView.Location = New System.Drawing.Point(884, 31)
        Me.OtherMainSetting_DataGridView.Margin = New System.Windows.Forms.Padding(4)
        Me.OtherMainSetting_DataGridView.Name = "OtherMainSetting_DataGridView"
        Me.OtherMainSetting_DataGridView.ReadOnly = True
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.OtherMainSetting_DataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle5
        Me.OtherMainSetting_DataGridView.RowHeadersVisible = False
        Me.OtherMainSetting_DataGridView.RowTemplate.Height = 24
        Me.OtherMainSetting_DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.OtherMainSetting_DataGridView.Size = New System.Drawing.Size(73, 71)
        Me.OtherMainSetting_DataGridView.TabIndex = 454
        Me.OtherMainSetting_DataGridView.TabStop = False
        '
        'UnitComboBox
        '
        Me.UnitComboBox.FormattingEnabled = True
        Me.UnitComboBox.Items.AddRange(New Object() {"BAG", "BGS", "BKL", "BOU", "BOX", "BTL", "BUN", "CBM", "CCM", "CIN", "CMS", "CQM", "CTN", "DOZ", "DRM", "FTS", "GGR", "GMS", "GRS", "GYD", "HKS", "INC", "KGS", "KLR", "KME", "LBS", "LOT", "LTR", "MGS", "MTR", "MTS", "NOS", "ODD", "OTH", "PAC", "PCS", "PRS", "QTL", "ROL", "SDM", "SET", "SHT", "SQF", "SQI", "SQM", "SQY", "TBS", "THD", "TOL", "TON", "TUB", "UGS", "UNT", "VLS", "YDS"})
        Me.UnitComboBox.Location = New System.Drawing.Point(103, 158)
        Me.UnitComboBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.UnitComboBox.Name = "UnitComboBox"
        Me.UnitComboBox.Size = New System.Drawing.Size(76, 24)
        Me.UnitComboBox.Sorted = True
        Me.UnitComboBox.TabIndex = 463
        Me.UnitComboBox.Text = "NOS"
        '
        'Default_HSN2nd
        '
        Me.Default_HSN2nd.AutoSize = True
        Me.Default_HSN2nd.Location = New System.Drawing.Point(226, 66)
        Me.Default_HSN2nd.Margin = New System.Windows.Forms.Padding(4)
        Me.Default_HSN2nd.Name = "Default_HSN2nd"
        Me.Default_HSN2nd.Size = New System.Drawing.Size(117, 20)
        Me.Default_HSN2nd.TabIndex = 440
        Me.Default_HSN2nd.Text = "Defalult 2ndHsn"
        Me.Default_HSN2nd.UseVisualStyleBackColor = True
        '
        'De_RD_Department
        '
        Me.De_RD_Department.AutoSize = True
        Me.De_RD_Department.Location = New System.Drawing.Point(8, 92)
        Me.De_RD_Department.Margin = New System.Windows.Forms.Padding(4)
        Me.De_RD_Department.Name = "De_RD_Department"
        Me.De_RD_Department.Size = New System.Drawing.Size(79, 20)
        Me.De_RD_Department.TabIndex = 247
        Me.De_RD_Department.Text = "Department"
        Me.De_RD_Department.UseVisualStyleBackColor = True
        '
        'Save_Button_OtherMainSetting
        '
        Me.Save_Button_OtherMainSetting.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save_Button_OtherMainSetting.Location = New System.Drawing.Point(7, 7)
        Me.Save_Button_OtherMainSetting.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Save_Button_OtherMainSetting.Name = "Save_Button_OtherMainSetting"
        Me.Save_Button_OtherMainSetting.Size = New System.Drawing.Size(84, 27)
        Me.Save_Button_OtherMainSetting.TabIndex = 451
        Me.Save_Button_OtherMainSetting.Tag = "New"
        Me.Save_Button_OtherMainSetting.Text = "Save"
        Me.Save_Button_OtherMainSetting.UseVisualStyleBackColor = True
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(103, 15)
        Me.Label65.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(80, 15)
        Me.Label65.TabIndex = 457
        Me.Label65.Text = "Select Printer"
        Me.Label65.Visible = False
        '
        'cboPrinter
        '
        Me.cboPrinter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPrinter.FormattingEnabled = True
        Me.cboPrinter.Location = New System.Drawing.Point(218, 14)
        Me.cboPrinter.Margin = New System.Windows.Forms.Padding(4)
        Me.cboPrinter.Name = "cboPrinter"
        Me.cboPrinter.Size = New System.Drawing.Size(98, 24)
        Me.cboPrinter.TabIndex = 456
        Me.cboPrinter.Visible = False
        '
        'De_PrintDocumentGroupBox1
        '
        Me.De_PrintDocumentGroupBox1.BackColor = System.Drawing.Color.Lavender
        Me.De_PrintDocumentGroupBox1.Controls.Add(Me.De_Prn_BW_CB)
        Me.De_PrintDocumentGroupBox1.Controls.Add(Me.De_Prn_BW_EXT_CB)
        Me.De_PrintDocumentGroupBox1.Controls.Add(Me.De_Prn_BW_DUPE_CB)
        Me.De_PrintDocumentGroupBox1.Controls.Add(Me.De_Prn_BW_TRI_CB)
        Me.De_PrintDocumentGroupBox1.Controls.Add(Me.De_Prn_BW_DUP_CB)
        Me.De_PrintDocumentGroupBox1.Controls.Add(Me.De_Prn_BW_ORI_CB)
        Me.De_PrintDocumentGroupBox1.Controls.Add(Me.Label152)
        Me.De_PrintDocumentGroupBox1.Controls.Add(Me.De_Prn_Extra_TextBox)
        Me.De_PrintDocumentGroupBox1.Controls.Add(Me.De_Prn_Transporter_TextBox)
        Me.De_PrintDocumentGroupBox1.Controls.Add(Me.De_Prn_Triplicate_TextBox)
        Me.De_PrintDocumentGroupBox1.Controls.Add(Me.De_Prn_Duplicate_TextBox)
        Me.De_PrintDocumentGroupBox1.Controls.Add(Me.De_Prn_Original_TextBox)
        Me.De_PrintDocumentGroupBox1.Controls.Add(Me.De_Prn_Extra)
        Me.De_PrintDocumentGroupBox1.Controls.Add(Me.De_Prn_Transporter)
        Me.De_PrintDocumentGroupBox1.Controls.Add(Me.De_Prn_Triplicate)
        Me.De_PrintDocumentGroupBox1.Controls.Add(Me.De_Prn_Duplicate)
        Me.De_PrintDocumentGroupBox1.Controls.Add(Me.De_Prn_Original)
        Me.De_PrintDocumentGroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_PrintDocumentGroupBox1.Location = New System.Drawing.Point(459, 7)
        Me.De_PrintDocumentGroupBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.De_PrintDocumentGroupBox1.Name = "De_PrintDocumentGroupBox1"
        Me.De_PrintDocumentGroupBox1.Padding = New System.Windows.Forms.Padding(4)
        Me.De_PrintDocumentGroupBox1.Size = New System.Drawing.Size(209, 164)
        Me.De_PrintDocumentGroupBox1.TabIndex = 487
        Me.De_PrintDocumentGroupBox1.TabStop = False
        Me.De_PrintDocumentGroupBox1.Text = "Print Document"
        '
        'De_Prn_BW_CB
        '
        Me.De_Prn_BW_CB.AutoSize = True
        Me.De_Prn_BW_CB.Enabled = False
        Me.De_Prn_BW_CB.Location = New System.Drawing.Point(221, 180)
        Me.De_Prn_BW_CB.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Prn_BW_CB.Name = "De_Prn_BW_CB"
        Me.De_Prn_BW_CB.Size = New System.Drawing.Size(33, 17)
        Me.De_Prn_BW_CB.TabIndex = 332
        Me.De_Prn_BW_CB.Text = "C"
        Me.De_Prn_BW_CB.UseVisualStyleBackColor = True
        '
        'De_Prn_BW_EXT_CB
        '
        Me.De_Prn_BW_EXT_CB.AutoSize = True
        Me.De_Prn_BW_EXT_CB.Location = New System.Drawing.Point(190, 137)
        Me.De_Prn_BW_EXT_CB.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Prn_BW_EXT_CB.Name = "De_Prn_BW_EXT_CB"
        Me.De_Prn_BW_EXT_CB.Size = New System.Drawing.Size(15, 14)
        Me.De_Prn_BW_EXT_CB.TabIndex = 331
        Me.De_Prn_BW_EXT_CB.UseVisualStyleBackColor = True
        '
        'De_Prn_BW_DUPE_CB
        '
        Me.De_Prn_BW_DUPE_CB.AutoSize = True
        Me.De_Prn_BW_DUPE_CB.Location = New System.Drawing.Point(190, 108)
        Me.De_Prn_BW_DUPE_CB.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Prn_BW_DUPE_CB.Name = "De_Prn_BW_DUPE_CB"
        Me.De_Prn_BW_DUPE_CB.Size = New System.Drawing.Size(15, 14)
        Me.De_Prn_BW_DUPE_CB.TabIndex = 330
        Me.De_Prn_BW_DUPE_CB.UseVisualStyleBackColor = True
        '
        'De_Prn_BW_TRI_CB
        '
        Me.De_Prn_BW_TRI_CB.AutoSize = True
        Me.De_Prn_BW_TRI_CB.Location = New System.Drawing.Point(190, 80)
        Me.De_Prn_BW_TRI_CB.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Prn_BW_TRI_CB.Name = "De_Prn_BW_TRI_CB"
        Me.De_Prn_BW_TRI_CB.Size = New System.Drawing.Size(15, 14)
        Me.De_Prn_BW_TRI_CB.TabIndex = 329
        Me.De_Prn_BW_TRI_CB.UseVisualStyleBackColor = True
        '
        'De_Prn_BW_DUP_CB
        '
        Me.De_Prn_BW_DUP_CB.AutoSize = True
        Me.De_Prn_BW_DUP_CB.Location = New System.Drawing.Point(190, 50)
        Me.De_Prn_BW_DUP_CB.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Prn_BW_DUP_CB.Name = "De_Prn_BW_DUP_CB"
        Me.De_Prn_BW_DUP_CB.Size = New System.Drawing.Size(15, 14)
        Me.De_Prn_BW_DUP_CB.TabIndex = 328
        Me.De_Prn_BW_DUP_CB.UseVisualStyleBackColor = True
        '
        'De_Prn_BW_ORI_CB
        '
        Me.De_Prn_BW_ORI_CB.AutoSize = True
        Me.De_Prn_BW_ORI_CB.Location = New System.Drawing.Point(190, 25)
        Me.De_Prn_BW_ORI_CB.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Prn_BW_ORI_CB.Name = "De_Prn_BW_ORI_CB"
        Me.De_Prn_BW_ORI_CB.Size = New System.Drawing.Size(15, 14)
        Me.De_Prn_BW_ORI_CB.TabIndex = 327
        Me.De_Prn_BW_ORI_CB.UseVisualStyleBackColor = True
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(179, 5)
        Me.Label152.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(30, 13)
        Me.Label152.TabIndex = 326
        Me.Label152.Text = "B/W"
        '
        'De_Prn_Extra_TextBox
        '
        Me.De_Prn_Extra_TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_Prn_Extra_TextBox.Location = New System.Drawing.Point(28, 134)
        Me.De_Prn_Extra_TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Prn_Extra_TextBox.Name = "De_Prn_Extra_TextBox"
        Me.De_Prn_Extra_TextBox.Size = New System.Drawing.Size(146, 20)
        Me.De_Prn_Extra_TextBox.TabIndex = 325
        Me.De_Prn_Extra_TextBox.Text = "Extra Copy"
        '
        'De_Prn_Transporter_TextBox
        '
        Me.De_Prn_Transporter_TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_Prn_Transporter_TextBox.Location = New System.Drawing.Point(28, 107)
        Me.De_Prn_Transporter_TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Prn_Transporter_TextBox.Name = "De_Prn_Transporter_TextBox"
        Me.De_Prn_Transporter_TextBox.Size = New System.Drawing.Size(146, 20)
        Me.De_Prn_Transporter_TextBox.TabIndex = 324
        Me.De_Prn_Transporter_TextBox.Text = "Duplicate Copy"
        '
        'De_Prn_Triplicate_TextBox
        '
        Me.De_Prn_Triplicate_TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_Prn_Triplicate_TextBox.Location = New System.Drawing.Point(29, 78)
        Me.De_Prn_Triplicate_TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Prn_Triplicate_TextBox.Name = "De_Prn_Triplicate_TextBox"
        Me.De_Prn_Triplicate_TextBox.Size = New System.Drawing.Size(141, 20)
        Me.De_Prn_Triplicate_TextBox.TabIndex = 323
        Me.De_Prn_Triplicate_TextBox.Text = "Triplicate for Supplier"
        '
        'De_Prn_Duplicate_TextBox
        '
        Me.De_Prn_Duplicate_TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_Prn_Duplicate_TextBox.Location = New System.Drawing.Point(30, 49)
        Me.De_Prn_Duplicate_TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Prn_Duplicate_TextBox.Name = "De_Prn_Duplicate_TextBox"
        Me.De_Prn_Duplicate_TextBox.Size = New System.Drawing.Size(140, 20)
        Me.De_Prn_Duplicate_TextBox.TabIndex = 322
        Me.De_Prn_Duplicate_TextBox.Text = "Duplicate for Transporter"
        '
        'De_Prn_Original_TextBox
        '
        Me.De_Prn_Original_TextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_Prn_Original_TextBox.Location = New System.Drawing.Point(31, 21)
        Me.De_Prn_Original_TextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Prn_Original_TextBox.Name = "De_Prn_Original_TextBox"
        Me.De_Prn_Original_TextBox.Size = New System.Drawing.Size(138, 20)
        Me.De_Prn_Original_TextBox.TabIndex = 321
        Me.De_Prn_Original_TextBox.Text = "Original  for Recipient"
        '
        'De_Prn_Extra
        '
        Me.De_Prn_Extra.AutoSize = True
        Me.De_Prn_Extra.Location = New System.Drawing.Point(12, 137)
        Me.De_Prn_Extra.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Prn_Extra.Name = "De_Prn_Extra"
        Me.De_Prn_Extra.Size = New System.Drawing.Size(77, 17)
        Me.De_Prn_Extra.TabIndex = 320
        Me.De_Prn_Extra.Text = "Extra Copy"
        Me.De_Prn_Extra.UseVisualStyleBackColor = True
        '
        'De_Prn_Transporter
        '
        Me.De_Prn_Transporter.AutoSize = True
        Me.De_Prn_Transporter.Location = New System.Drawing.Point(12, 107)
        Me.De_Prn_Transporter.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Prn_Transporter.Name = "De_Prn_Transporter"
        Me.De_Prn_Transporter.Size = New System.Drawing.Size(98, 17)
        Me.De_Prn_Transporter.TabIndex = 319
        Me.De_Prn_Transporter.Text = "Duplicate Copy"
        Me.De_Prn_Transporter.UseVisualStyleBackColor = True
        '
        'De_Prn_Triplicate
        '
        Me.De_Prn_Triplicate.AutoSize = True
        Me.De_Prn_Triplicate.Location = New System.Drawing.Point(12, 79)
        Me.De_Prn_Triplicate.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Prn_Triplicate.Name = "De_Prn_Triplicate"
        Me.De_Prn_Triplicate.Size = New System.Drawing.Size(125, 17)
        Me.De_Prn_Triplicate.TabIndex = 318
        Me.De_Prn_Triplicate.Text = "Triplicate for Supplier"
        Me.De_Prn_Triplicate.UseVisualStyleBackColor = True
        '
        'De_Prn_Duplicate
        '
        Me.De_Prn_Duplicate.AutoSize = True
        Me.De_Prn_Duplicate.Location = New System.Drawing.Point(12, 50)
        Me.De_Prn_Duplicate.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Prn_Duplicate.Name = "De_Prn_Duplicate"
        Me.De_Prn_Duplicate.Size = New System.Drawing.Size(143, 17)
        Me.De_Prn_Duplicate.TabIndex = 317
        Me.De_Prn_Duplicate.Text = "Duplicate for Transporter"
        Me.De_Prn_Duplicate.UseVisualStyleBackColor = True
        '
        'De_Prn_Original
        '
        Me.De_Prn_Original.AutoSize = True
        Me.De_Prn_Original.Checked = True
        Me.De_Prn_Original.CheckState = System.Windows.Forms.CheckState.Checked
        Me.De_Prn_Original.Location = New System.Drawing.Point(12, 22)
        Me.De_Prn_Original.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Prn_Original.Name = "De_Prn_Original"
        Me.De_Prn_Original.Size = New System.Drawing.Size(127, 17)
        Me.De_Prn_Original.TabIndex = 316
        Me.De_Prn_Original.Text = "Original  for Recipient"
        Me.De_Prn_Original.UseVisualStyleBackColor = True
        '
        'HSNBaseNotBarcode_CheckBox
        '
        Me.HSNBaseNotBarcode_CheckBox.AutoSize = True
        Me.HSNBaseNotBarcode_CheckBox.Location = New System.Drawing.Point(12, 233)
        Me.HSNBaseNotBarcode_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.HSNBaseNotBarcode_CheckBox.Name = "HSNBaseNotBarcode_CheckBox"
        Me.HSNBaseNotBarcode_CheckBox.Size = New System.Drawing.Size(163, 20)
        Me.HSNBaseNotBarcode_CheckBox.TabIndex = 462
        Me.HSNBaseNotBarcode_CheckBox.Text = "HSN Base Not Barcode"
        Me.HSNBaseNotBarcode_CheckBox.UseVisualStyleBackColor = True
        '
        'Multi_HSN_CB
        '
        Me.Multi_HSN_CB.AutoSize = True
        Me.Multi_HSN_CB.Location = New System.Drawing.Point(131, 66)
        Me.Multi_HSN_CB.Margin = New System.Windows.Forms.Padding(4)
        Me.Multi_HSN_CB.Name = "Multi_HSN_CB"
        Me.Multi_HSN_CB.Size = New System.Drawing.Size(85, 20)
        Me.Multi_HSN_CB.TabIndex = 439
        Me.Multi_HSN_CB.Text = "Multi-HSN"
        Me.Multi_HSN_CB.UseVisualStyleBackColor = True
        '
        'De_Auto_NextNo_Save_CB
        '
        Me.De_Auto_NextNo_Save_CB.AutoSize = True
        Me.De_Auto_NextNo_Save_CB.Location = New System.Drawing.Point(6, 56)
        Me.De_Auto_NextNo_Save_CB.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Auto_NextNo_Save_CB.Name = "De_Auto_NextNo_Save_CB"
        Me.De_Auto_NextNo_Save_CB.Size = New System.Drawing.Size(155, 20)
        Me.De_Auto_NextNo_Save_CB.TabIndex = 318
        Me.De_Auto_NextNo_Save_CB.Text = "Auto Next No Save Vendor"
        Me.De_Auto_NextNo_Save_CB.UseVisualStyleBackColor = True
        '
        'De_Auto_Unit_CheckBox
        '
        Me.De_Auto_Unit_CheckBox.AutoSize = True
        Me.De_Auto_Unit_CheckBox.Checked = True
        Me.De_Auto_Unit_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.De_Auto_Unit_CheckBox.Location = New System.Drawing.Point(9, 127)
        Me.De_Auto_Unit_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Auto_Unit_CheckBox.Name = "De_Auto_Unit_CheckBox"
        Me.De_Auto_Unit_CheckBox.Size = New System.Drawing.Size(80, 20)
        Me.De_Auto_Unit_CheckBox.TabIndex = 315
        Me.De_Auto_Unit_CheckBox.Text = "Auto Unit"
        Me.De_Auto_Unit_CheckBox.UseVisualStyleBackColor = True
        '
        'De_Auto_Tax_CheckBox
        '
        Me.De_Auto_Tax_CheckBox.AutoSize = True
        Me.De_Auto_Tax_CheckBox.Checked = True
        Me.De_Auto_Tax_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.De_Auto_Tax_CheckBox.Location = New System.Drawing.Point(5, 151)
        Me.De_Auto_Tax_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Auto_Tax_CheckBox.Name = "De_Auto_Tax_CheckBox"
        Me.De_Auto_Tax_CheckBox.Size = New System.Drawing.Size(141, 20)
        Me.De_Auto_Tax_CheckBox.TabIndex = 314
        Me.De_Auto_Tax_CheckBox.Text = "Auto Tax [Multi Tax]"
        Me.De_Auto_Tax_CheckBox.UseVisualStyleBackColor = True
        '
        'De_Auto_Discount_CheckBox
        '
        Me.De_Auto_Discount_CheckBox.AutoSize = True
        Me.De_Auto_Discount_CheckBox.Checked = True
        Me.De_Auto_Discount_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.De_Auto_Discount_CheckBox.Location = New System.Drawing.Point(8, 107)
        Me.De_Auto_Discount_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Auto_Discount_CheckBox.Name = "De_Auto_Discount_CheckBox"
        Me.De_Auto_Discount_CheckBox.Size = New System.Drawing.Size(108, 20)
        Me.De_Auto_Discount_CheckBox.TabIndex = 313
        Me.De_Auto_Discount_CheckBox.Text = "Auto Discount"
        Me.De_Auto_Discount_CheckBox.UseVisualStyleBackColor = True
        '
        'De_Auto_SLNo_CheckBox
        '
        Me.De_Auto_SLNo_CheckBox.AutoSize = True
        Me.De_Auto_SLNo_CheckBox.Location = New System.Drawing.Point(6, 9)
        Me.De_Auto_SLNo_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Auto_SLNo_CheckBox.Name = "De_Auto_SLNo_CheckBox"
        Me.De_Auto_SLNo_CheckBox.Size = New System.Drawing.Size(80, 20)
        Me.De_Auto_SLNo_CheckBox.TabIndex = 317
        Me.De_Auto_SLNo_CheckBox.Text = "Auto SL No"
        Me.De_Auto_SLNo_CheckBox.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.BackColor = System.Drawing.Color.Tan
        Me.GroupBox6.Controls.Add(Me.Enable_Tray_X_Qty_Calucalte_Cbx)
        Me.GroupBox6.Controls.Add(Me.FontNameComboBox)
        Me.GroupBox6.Controls.Add(Me.Label117)
        Me.GroupBox6.Controls.Add(Me.FontSizeComboBox)
        Me.GroupBox6.Controls.Add(Me.De_FontSizeName_LB)
        Me.GroupBox6.Controls.Add(Me.RowHeightTextBox)
        Me.GroupBox6.Controls.Add(Me.SetRowHeightButton)
        Me.GroupBox6.Location = New System.Drawing.Point(208, 269)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox6.Size = New System.Drawing.Size(239, 153)
        Me.GroupBox6.TabIndex = 500
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Product Entry Setting"
        '
        'Enable_Tray_X_Qty_Calucalte_Cbx
        '
        Me.Enable_Tray_X_Qty_Calucalte_Cbx.AutoSize = True
        Me.Enable_Tray_X_Qty_Calucalte_Cbx.Location = New System.Drawing.Point(8, 119)
        Me.Enable_Tray_X_Qty_Calucalte_Cbx.Margin = New System.Windows.Forms.Padding(4)
        Me.Enable_Tray_X_Qty_Calucalte_Cbx.Name = "Enable_Tray_X_Qty_Calucalte_Cbx"
        Me.Enable_Tray_X_Qty_Calucalte_Cbx.Size = New System.Drawing.Size(160, 20)
        Me.Enable_Tray_X_Qty_Calucalte_Cbx.TabIndex = 415
        Me.Enable_Tray_X_Qty_Calucalte_Cbx.Text = "Enable Tray X Qty Calculate"
        Me.Enable_Tray_X_Qty_Calucalte_Cbx.UseVisualStyleBackColor = True
        '
        'FontNameComboBox
        '
        Me.FontNameComboBox.BackColor = System.Drawing.Color.LightCyan
        Me.FontNameComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FontNameComboBox.FormattingEnabled = True
        Me.FontNameComboBox.Items.AddRange(New Object() {"Arial", "Arial Black", "Comic Sans MS", "Consolas", "Courier New", "Georgia", "Helvetica", "Impact", "Microsoft Sans Serif", "Tahoma", "Times New Roman", "Verdana"})
        Me.FontNameComboBox.Location = New System.Drawing.Point(75, 47)
        Me.FontNameComboBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.FontNameComboBox.Name = "FontNameComboBox"
        Me.FontNameComboBox.Size = New System.Drawing.Size(156, 21)
        Me.FontNameComboBox.Sorted = True
        Me.FontNameComboBox.TabIndex = 323
        Me.FontNameComboBox.Text = "Consolas"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(5, 53)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(44, 13)
        Me.Label117.TabIndex = 322
        Me.Label117.Text = "F Name"
        '
        'FontSizeComboBox
        '
        Me.FontSizeComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FontSizeComboBox.FormattingEnabled = True
        Me.FontSizeComboBox.Items.AddRange(New Object() {"10", "11", "12", "13", "14", "15"})
        Me.FontSizeComboBox.Location = New System.Drawing.Point(75, 18)
        Me.FontSizeComboBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.FontSizeComboBox.Name = "FontSizeComboBox"
        Me.FontSizeComboBox.Size = New System.Drawing.Size(72, 21)
        Me.FontSizeComboBox.TabIndex = 320
        Me.FontSizeComboBox.Text = "10"
        '
        'De_FontSizeName_LB
        '
        Me.De_FontSizeName_LB.AutoSize = True
        Me.De_FontSizeName_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_FontSizeName_LB.Location = New System.Drawing.Point(4, 23)
        Me.De_FontSizeName_LB.Name = "De_FontSizeName_LB"
        Me.De_FontSizeName_LB.Size = New System.Drawing.Size(51, 13)
        Me.De_FontSizeName_LB.TabIndex = 321
        Me.De_FontSizeName_LB.Text = "Font Size"
        '
        'RowHeightTextBox
        '
        Me.RowHeightTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RowHeightTextBox.Location = New System.Drawing.Point(153, 79)
        Me.RowHeightTextBox.Margin = New System.Windows.Forms.Padding(4)
        Me.RowHeightTextBox.Name = "RowHeightTextBox"
        Me.RowHeightTextBox.Size = New System.Drawing.Size(68, 20)
        Me.RowHeightTextBox.TabIndex = 413
        Me.RowHeightTextBox.Text = "24"
        '
        'SetRowHeightButton
        '
        Me.SetRowHeightButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SetRowHeightButton.Location = New System.Drawing.Point(8, 79)
        Me.SetRowHeightButton.Margin = New System.Windows.Forms.Padding(4)
        Me.SetRowHeightButton.Name = "SetRowHeightButton"
        Me.SetRowHeightButton.Size = New System.Drawing.Size(129, 25)
        Me.SetRowHeightButton.TabIndex = 414
        Me.SetRowHeightButton.Text = "Set Row Height"
        Me.SetRowHeightButton.UseVisualStyleBackColor = True
        '
        'GrP_TCS_Setting
        '
        Me.GrP_TCS_Setting.Controls.Add(Me.TCS_Percent_2_TB)
        Me.GrP_TCS_Setting.Controls.Add(Me.Label229)
        Me.GrP_TCS_Setting.Controls.Add(Me.De_Auto_Tax_CheckBox)
        Me.GrP_TCS_Setting.Controls.Add(Me.De_Auto_Unit_CheckBox)
        Me.GrP_TCS_Setting.Controls.Add(Me.CustomerImageFileName_CB)
        Me.GrP_TCS_Setting.Controls.Add(Me.TCS_Aadr_Link)
        Me.GrP_TCS_Setting.Controls.Add(Me.DefaultSignImage_CB)
        Me.GrP_TCS_Setting.Controls.Add(Me.Label228)
        Me.GrP_TCS_Setting.Controls.Add(Me.De_Auto_Discount_CheckBox)
        Me.GrP_TCS_Setting.Controls.Add(Me.TCS_PAN_Link)
        Me.GrP_TCS_Setting.Controls.Add(Me.Label227)
        Me.GrP_TCS_Setting.Controls.Add(Me.TCS_Percent_TB)
        Me.GrP_TCS_Setting.Controls.Add(Me.Label226)
        Me.GrP_TCS_Setting.Controls.Add(Me.TCS_AC_Head)
        Me.GrP_TCS_Setting.Controls.Add(Me.Label225)
        Me.GrP_TCS_Setting.Controls.Add(Me.TCS_CheckBox)
        Me.GrP_TCS_Setting.Location = New System.Drawing.Point(349, 59)
        Me.GrP_TCS_Setting.Margin = New System.Windows.Forms.Padding(4)
        Me.GrP_TCS_Setting.Name = "GrP_TCS_Setting"
        Me.GrP_TCS_Setting.Padding = New System.Windows.Forms.Padding(4)
        Me.GrP_TCS_Setting.Size = New System.Drawing.Size(272, 186)
        Me.GrP_TCS_Setting.TabIndex = 438
        Me.GrP_TCS_Setting.TabStop = False
        Me.GrP_TCS_Setting.Text = "TCS"
        Me.GrP_TCS_Setting.Visible = False
        '
        'TCS_Percent_2_TB
        '
        Me.TCS_Percent_2_TB.Location = New System.Drawing.Point(179, 17)
        Me.TCS_Percent_2_TB.Margin = New System.Windows.Forms.Padding(4)
        Me.TCS_Percent_2_TB.Name = "TCS_Percent_2_TB"
        Me.TCS_Percent_2_TB.Size = New System.Drawing.Size(48, 22)
        Me.TCS_Percent_2_TB.TabIndex = 472
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label229.ForeColor = System.Drawing.Color.Black
        Me.Label229.Location = New System.Drawing.Point(152, 20)
        Me.Label229.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(18, 15)
        Me.Label229.TabIndex = 471
        Me.Label229.Text = "or"
        '
        'CustomerImageFileName_CB
        '
        Me.CustomerImageFileName_CB.AutoSize = True
        Me.CustomerImageFileName_CB.Location = New System.Drawing.Point(160, 135)
        Me.CustomerImageFileName_CB.Name = "CustomerImageFileName_CB"
        Me.CustomerImageFileName_CB.Size = New System.Drawing.Size(157, 20)
        Me.CustomerImageFileName_CB.TabIndex = 522
        Me.CustomerImageFileName_CB.TabStop = False
        Me.CustomerImageFileName_CB.Tag = ""
        Me.CustomerImageFileName_CB.Text = "Enable VC Sign Image"
        Me.ToolTip_ALL.SetToolTip(Me.CustomerImageFileName_CB, "Enable Customer Master Field 11 as Image File Name")
        Me.CustomerImageFileName_CB.UseVisualStyleBackColor = True
        '
        'TCS_Aadr_Link
        '
        Me.TCS_Aadr_Link.Location = New System.Drawing.Point(157, 74)
        Me.TCS_Aadr_Link.Margin = New System.Windows.Forms.Padding(4)
        Me.TCS_Aadr_Link.Name = "TCS_Aadr_Link"
        Me.TCS_Aadr_Link.ReadOnly = True
        Me.TCS_Aadr_Link.Size = New System.Drawing.Size(71, 22)
        Me.TCS_Aadr_Link.TabIndex = 470
        Me.TCS_Aadr_Link.Text = "Tax5_No"
        '
        'DefaultSignImage_CB
        '
        Me.DefaultSignImage_CB.AutoSize = True
        Me.DefaultSignImage_CB.Location = New System.Drawing.Point(160, 116)
        Me.DefaultSignImage_CB.Name = "DefaultSignImage_CB"
        Me.DefaultSignImage_CB.Size = New System.Drawing.Size(135, 20)
        Me.DefaultSignImage_CB.TabIndex = 521
        Me.DefaultSignImage_CB.TabStop = False
        Me.DefaultSignImage_CB.Tag = ""
        Me.DefaultSignImage_CB.Text = "Enable Sign Image"
    End Sub

End Class
