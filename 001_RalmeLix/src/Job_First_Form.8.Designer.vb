Partial Class Job_First_Form
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart8()
        Dim DataGridViewCellStyle141 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle142 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle143 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle144 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle145 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PPInvGroupBox.Location = New System.Drawing.Point(8, 7)
        Me.PPInvGroupBox.Margin = New System.Windows.Forms.Padding(4)
        Me.PPInvGroupBox.Name = "PPInvGroupBox"
        Me.PPInvGroupBox.Padding = New System.Windows.Forms.Padding(4)
        Me.PPInvGroupBox.Size = New System.Drawing.Size(997, 209)
        Me.PPInvGroupBox.TabIndex = 490
        Me.PPInvGroupBox.TabStop = False
        Me.PPInvGroupBox.Text = "Prefix and PostFix"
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
        Me.HelpInvFormat_TextBox.Text = "Format" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "/#STARTFY@yyyy#-#ENDFY@yy#" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "#DIGIT@4#" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) &
    "#DATE@M d HH:mm yy#"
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
        Me.PPTrn_TextBox.Name = "PPTrn_TextBox"
        Me.PPTrn_TextBox.ReadOnly = True
        Me.PPTrn_TextBox.Size = New System.Drawing.Size(280, 22)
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
        'Setting_Add02_TabPage
        '
        Me.Setting_Add02_TabPage.Controls.Add(Me.GroupBox15)
        Me.Setting_Add02_TabPage.Location = New System.Drawing.Point(4, 25)
        Me.Setting_Add02_TabPage.Margin = New System.Windows.Forms.Padding(4)
        Me.Setting_Add02_TabPage.Name = "Setting_Add02_TabPage"
        Me.Setting_Add02_TabPage.Padding = New System.Windows.Forms.Padding(4)
        Me.Setting_Add02_TabPage.Size = New System.Drawing.Size(1693, 804)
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
        'OtherMainSetting_DataGridView
        '
        DataGridViewCellStyle141.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle141.BackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle141.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle141.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle141.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle141.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle141.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.OtherMainSetting_DataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle141
        Me.OtherMainSetting_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle142.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle142.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle142.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle142.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle142.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle142.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle142.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.OtherMainSetting_DataGridView.DefaultCellStyle = DataGridViewCellStyle142
        Me.OtherMainSetting_DataGridView.EnableHeadersVisualStyles = False
        Me.OtherMainSetting_DataGridView.Location = New System.Drawing.Point(884, 31)
        Me.OtherMainSetting_DataGridView.Margin = New System.Windows.Forms.Padding(4)
        Me.OtherMainSetting_DataGridView.Name = "OtherMainSetting_DataGridView"
        Me.OtherMainSetting_DataGridView.ReadOnly = True
        DataGridViewCellStyle143.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle143.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle143.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle143.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle143.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle143.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle143.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.OtherMainSetting_DataGridView.RowHeadersDefaultCellStyle = DataGridViewCellStyle143
        Me.OtherMainSetting_DataGridView.RowHeadersVisible = False
        Me.OtherMainSetting_DataGridView.RowTemplate.Height = 24
        Me.OtherMainSetting_DataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.OtherMainSetting_DataGridView.Size = New System.Drawing.Size(73, 71)
        Me.OtherMainSetting_DataGridView.TabIndex = 454
        Me.OtherMainSetting_DataGridView.TabStop = False
        '
        'TaxTabPage
        '
        Me.TaxTabPage.Controls.Add(Me.CustomerSave_GroupBox)
        Me.TaxTabPage.Controls.Add(Me.Setting_GroupBox1)
        Me.TaxTabPage.Controls.Add(Me.ConTotalGroupBox8)
        Me.TaxTabPage.Controls.Add(Me.Label190)
        Me.TaxTabPage.Controls.Add(Me.De_Address)
        Me.TaxTabPage.Location = New System.Drawing.Point(25, 4)
        Me.TaxTabPage.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TaxTabPage.Name = "TaxTabPage"
        Me.TaxTabPage.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.TaxTabPage.Size = New System.Drawing.Size(1482, 747)
        Me.TaxTabPage.TabIndex = 3
        Me.TaxTabPage.Text = "Customer"
        Me.TaxTabPage.UseVisualStyleBackColor = True
        '
        'CustomerSave_GroupBox
        '
        Me.CustomerSave_GroupBox.Controls.Add(Me.Cust_IDNO)
        Me.CustomerSave_GroupBox.Controls.Add(Me.Cust_Trans_CB)
        Me.CustomerSave_GroupBox.Controls.Add(Me.Cust_Value_DataGridView_Org)
        Me.CustomerSave_GroupBox.Location = New System.Drawing.Point(720, 176)
        Me.CustomerSave_GroupBox.Margin = New System.Windows.Forms.Padding(4)
        Me.CustomerSave_GroupBox.Name = "CustomerSave_GroupBox"
        Me.CustomerSave_GroupBox.Padding = New System.Windows.Forms.Padding(4)
        Me.CustomerSave_GroupBox.Size = New System.Drawing.Size(780, 217)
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
        Me.Cust_Value_DataGridView_Org.Size = New System.Drawing.Size(807, 223)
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
        DataGridViewCellStyle144.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.VC_Value.DefaultCellStyle = DataGridViewCellStyle144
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
        Me.Setting_GroupBox1.Size = New System.Drawing.Size(1003, 447)
        Me.Setting_GroupBox1.TabIndex = 474
        Me.Setting_GroupBox1.TabStop = False
        Me.Setting_GroupBox1.Text = "Customer/Vendor Priority Setting"
        '
        'Setting_DataGridView
        '
        Me.Setting_DataGridView.BackgroundColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Setting_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Setting_DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ST_DBName, Me.ST_DisplayName, Me.ST_Priority, Me.ST_HVisible, Me.ST_FVisible, Me.ST_Width})
        Me.Setting_DataGridView.Location = New System.Drawing.Point(295, 272)
        Me.Setting_DataGridView.Margin = New System.Windows.Forms.Padding(4)
        Me.Setting_DataGridView.Name = "Setting_DataGridView"
        Me.Setting_DataGridView.RowHeadersVisible = False
        Me.Setting_DataGridView.RowTemplate.Height = 24
        Me.Setting_DataGridView.Size = New System.Drawing.Size(700, 158)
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
        Me.Cust_Value_DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CDB_Name, Me.CTran_Name, Me.CValue, Me.CPriority})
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
        DataGridViewCellStyle145.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.CValue.DefaultCellStyle = DataGridViewCellStyle145
        Me.CValue.HeaderText = "Value"
        Me.CValue.Name = "CValue"
        Me.CValue.ReadOnly = True
        '
        'CPriority
        '
        Me.CPriority.HeaderText = "Priority"
        Me.CPriority.Name = "CPriority"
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
        'VCSettingDataGridView
        '
        Me.VCSettingDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.VCSettingDataGridView.Location = New System.Drawing.Point(284, 272)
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
        Me.Set_Main_LB.Location = New System.Drawing.Point(93, 185)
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
        Me.HelpListBox_01.Location = New System.Drawing.Point(333, 222)
        Me.HelpListBox_01.Margin = New System.Windows.Forms.Padding(4)
        Me.HelpListBox_01.Name = "HelpListBox_01"
        Me.HelpListBox_01.Size = New System.Drawing.Size(184, 20)
        Me.HelpListBox_01.TabIndex = 256
        '
        'HelpDataGridView
        '
        Me.HelpDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.HelpDataGridView.Location = New System.Drawing.Point(8, 222)
        Me.HelpDataGridView.Margin = New System.Windows.Forms.Padding(4)
        Me.HelpDataGridView.Name = "HelpDataGridView"
        Me.HelpDataGridView.Size = New System.Drawing.Size(264, 146)
        Me.HelpDataGridView.TabIndex = 263
        '
        'ConTotalGroupBox8
        '
        Me.ConTotalGroupBox8.Controls.Add(Me.GST_Tax_Consol_ListBox)
        Me.ConTotalGroupBox8.Controls.Add(Me.GSTTaxCon_Close_Button5)
        Me.ConTotalGroupBox8.Controls.Add(Me.GST_Tax_Consol_DataGridView1)
        Me.ConTotalGroupBox8.Location = New System.Drawing.Point(239, 490)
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
        Me.Label190.Size = New System.Drawing.Size(58, 16)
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
        'JOBMaster_Tab
        '
        Me.JOBMaster_Tab.Controls.Add(Me.DemmGroupBox2)
        Me.JOBMaster_Tab.Location = New System.Drawing.Point(25, 4)
        Me.JOBMaster_Tab.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.JOBMaster_Tab.Name = "JOBMaster_Tab"
        Me.JOBMaster_Tab.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.JOBMaster_Tab.Size = New System.Drawing.Size(1482, 747)
        Me.JOBMaster_Tab.TabIndex = 4
        Me.JOBMaster_Tab.Text = "Master Main "
        Me.JOBMaster_Tab.UseVisualStyleBackColor = True
        '
        'DemmGroupBox2
        '
        Me.DemmGroupBox2.BackColor = System.Drawing.Color.MediumAquamarine
        Me.DemmGroupBox2.Controls.Add(Me.Transaction_Main_DG)
        Me.DemmGroupBox2.Controls.Add(Me.MPF_MainField)
        Me.DemmGroupBox2.Controls.Add(Me.IMM_Main_01)
        Me.DemmGroupBox2.Controls.Add(Me.Label272)
        Me.DemmGroupBox2.Controls.Add(Me.DefaultVal_CB)
        Me.DemmGroupBox2.Controls.Add(Me.Main_Color_ListBox1)
        Me.DemmGroupBox2.Controls.Add(Me.De_Main_BEnd_ListBox)
        Me.DemmGroupBox2.Controls.Add(Me.De_Main_BEnd_SettingDG)
        Me.DemmGroupBox2.Controls.Add(Me.Close_Button_De_Main_BEnd)
        Me.DemmGroupBox2.Controls.Add(Me.Save_Button_De_Main_BEnd)
        Me.DemmGroupBox2.Controls.Add(Me.De_Main_BEnd_DataGridView)
        Me.DemmGroupBox2.Location = New System.Drawing.Point(27, 4)
        Me.DemmGroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.DemmGroupBox2.Name = "DemmGroupBox2"
        Me.DemmGroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.DemmGroupBox2.Size = New System.Drawing.Size(1272, 767)
        Me.DemmGroupBox2.TabIndex = 264
        Me.DemmGroupBox2.TabStop = False
        Me.DemmGroupBox2.Text = "Main Head Fields"
        '
        'Transaction_Main_DG
        '
        Me.Transaction_Main_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Transaction_Main_DG.Location = New System.Drawing.Point(8, 384)
        Me.Transaction_Main_DG.Margin = New System.Windows.Forms.Padding(4)
        Me.Transaction_Main_DG.Name = "Transaction_Main_DG"
        Me.Transaction_Main_DG.ReadOnly = True
        Me.Transaction_Main_DG.Size = New System.Drawing.Size(1237, 83)
        Me.Transaction_Main_DG.TabIndex = 342
        '
        'MPF_MainField
        '
        Me.MPF_MainField.FormattingEnabled = True
        Me.MPF_MainField.ItemHeight = 16
        Me.MPF_MainField.Location = New System.Drawing.Point(915, 265)
        Me.MPF_MainField.Margin = New System.Windows.Forms.Padding(4)
        Me.MPF_MainField.Name = "MPF_MainField"
        Me.MPF_MainField.Size = New System.Drawing.Size(159, 100)
        Me.MPF_MainField.TabIndex = 341
        '
        'IMM_Main_01
        '
        Me.IMM_Main_01.FormattingEnabled = True
        Me.IMM_Main_01.ItemHeight = 16
        Me.IMM_Main_01.Location = New System.Drawing.Point(1073, 269)
        Me.IMM_Main_01.Margin = New System.Windows.Forms.Padding(4)
        Me.IMM_Main_01.Name = "IMM_Main_01"
        Me.IMM_Main_01.Size = New System.Drawing.Size(159, 100)
        Me.IMM_Main_01.TabIndex = 340
        '
        'Label272
        '
        Me.Label272.AutoSize = True
        Me.Label272.Location = New System.Drawing.Point(471, 20)
        Me.Label272.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(75, 16)
        Me.Label272.TabIndex = 339
        Me.Label272.Text = "Default Val:"
        '
        'DefaultVal_CB
        '
        Me.DefaultVal_CB.FormattingEnabled = True
        Me.DefaultVal_CB.Items.AddRange(New Object() {"%MULTILINE%", "%Today%"})
        Me.DefaultVal_CB.Location = New System.Drawing.Point(563, 12)
        Me.DefaultVal_CB.Margin = New System.Windows.Forms.Padding(4)
        Me.DefaultVal_CB.Name = "DefaultVal_CB"
        Me.DefaultVal_CB.Size = New System.Drawing.Size(213, 24)
        Me.DefaultVal_CB.TabIndex = 338
        '
        'Main_Color_ListBox1
        '
        Me.Main_Color_ListBox1.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawVariable
        Me.Main_Color_ListBox1.FormattingEnabled = True
        Me.Main_Color_ListBox1.ItemHeight = 15
        Me.Main_Color_ListBox1.Items.AddRange(New Object() {"#B0171F", "#DC143C", "#FFB6C1", "#FFAEB9", "#EEA2AD", "#CD8C95", "#8B5F65", "#FFC0CB", "#FFB5C5", "#EEA9B8", "#CD919E", "#8B636C", "#DB7093", "#FF82AB", "#EE799F", "#CD6889", "#8B475D", "#FFF0F5", "#EEE0E5", "#CDC1C5", "#8B8386", "#FF3E96", "#EE3A8C", "#CD3278", "#8B2252", "#FF69B4", "#FF6EB4", "#EE6AA7", "#CD6090", "#8B3A62", "#872657", "#FF1493", "#EE1289", "#CD1076", "#8B0A50", "#FF34B3", "#EE30A7", "#CD2990", "#8B1C62", "#C71585", "#D02090", "#DA70D6", "#FF83FA", "#EE7AE9", "#CD69C9", "#8B4789", "#D8BFD8", "#FFE1FF", "#EED2EE", "#CDB5CD", "#8B7B8B", "#FFBBFF", "#EEAEEE", "#CD96CD", "#8B668B", "#DDA0DD", "#EE82EE", "#FF00FF", "#EE00EE", "#CD00CD", "#8B008B", "#800080", "#BA55D3", "#E066FF", "#D15FEE", "#B452CD", "#7A378B", "#9400D3", "#9932CC", "#BF3EFF", "#B23AEE", "#9A32CD", "#68228B", "#4B0082", "#8A2BE2", "#9B30FF", "#912CEE", "#7D26CD", "#551A8B", "#9370DB", "#AB82FF", "#9F79EE", "#8968CD", "#5D478B", "#483D8B", "#8470FF", "#7B68EE", "#6A5ACD", "#836FFF", "#7A67EE", "#6959CD", "#473C8B", "#F8F8FF", "#E6E6FA", "#0000FF", "#0000EE", "#0000CD", "#00008B", "#000080", "#191970", "#3D59AB", "#4169E1", "#4876FF", "#436EEE", "#3A5FCD", "#27408B", "#6495ED", "#B0C4DE", "#CAE1FF", "#BCD2EE", "#A2B5CD", "#6E7B8B", "#778899", "#708090", "#C6E2FF", "#B9D3EE", "#9FB6CD", "#6C7B8B", "#1E90FF", "#1C86EE", "#1874CD", "#104E8B", "#F0F8FF", "#4682B4", "#63B8FF", "#5CACEE", "#4F94CD", "#36648B", "#87CEFA", "#B0E2FF", "#A4D3EE", "#8DB6CD", "#607B8B", "#87CEFF", "#7EC0EE", "#6CA6CD", "#4A708B", "#87CEEB", "#00BFFF", "#00B2EE", "#009ACD", "#00688B", "#33A1C9", "#ADD8E6", "#BFEFFF", "#B2DFEE", "#9AC0CD", "#68838B", "#B0E0E6", "#98F5FF", "#8EE5EE", "#7AC5CD", "#53868B", "#00F5FF", "#00E5EE", "#00C5CD", "#00868B", "#5F9EA0", "#00CED1", "#F0FFFF", "#E0EEEE", "#C1CDCD", "#838B8B", "#E0FFFF", "#D1EEEE", "#B4CDCD", "#7A8B8B", "#BBFFFF", "#AEEEEE", "#96CDCD", "#668B8B", "#2F4F4F", "#97FFFF", "#8DEEEE", "#79CDCD", "#528B8B", "#00FFFF", "#00EEEE", "#00CDCD", "#008B8B", "#008080", "#48D1CC", "#20B2AA", "#03A89E", "#40E0D0", "#808A87", "#00C78C", "#7FFFD4", "#76EEC6", "#66CDAA", "#458B74", "#00FA9A", "#F5FFFA", "#00FF7F", "#00EE76", "#00CD66", "#008B45", "#3CB371", "#54FF9F", "#4EEE94", "#43CD80", "#2E8B57", "#00C957", "#BDFCC9", "#3D9140", "#F0FFF0", "#E0EEE0", "#C1CDC1", "#838B83", "#8FBC8F", "#C1FFC1", "#B4EEB4", "#9BCD9B", "#698B69", "#98FB98", "#9AFF9A", "#90EE90", "#7CCD7C", "#548B54", "#32CD32", "#228B22", "#00FF00", "#00EE00", "#00CD00", "#008B00", "#008000", "#006400", "#308014", "#7CFC00", "#7FFF00", "#76EE00", "#66CD00", "#458B00", "#ADFF2F", "#CAFF70", "#BCEE68", "#A2CD5A", "#6E8B3D", "#556B2F", "#6B8E23", "#C0FF3E", "#B3EE3A", "#9ACD32", "#698B22", "#FFFFF0", "#EEEEE0", "#CDCDC1", "#8B8B83", "#F5F5DC", "#FFFFE0", "#EEEED1", "#CDCDB4", "#8B8B7A", "#FAFAD2", "#FFFF00", "#EEEE00", "#CDCD00", "#8B8B00", "#808069", "#808000", "#BDB76B", "#FFF68F", "#EEE685", "#CDC673", "#8B864E", "#F0E68C", "#EEE8AA", "#FFFACD", "#EEE9BF", "#CDC9A5", "#8B8970", "#FFEC8B", "#EEDC82", "#CDBE70", "#8B814C", "#E3CF57", "#FFD700", "#EEC900", "#CDAD00", "#8B7500", "#FFF8DC", "#EEE8CD", "#CDC8B1", "#8B8878", "#DAA520", "#FFC125", "#EEB422", "#CD9B1D", "#8B6914", "#B8860B", "#FFB90F", "#EEAD0E", "#CD950C", "#8B6508", "#FFA500", "#EE9A00", "#CD8500", "#8B5A00", "#FFFAF0", "#FDF5E6", "#F5DEB3", "#FFE7BA", "#EED8AE", "#CDBA96", "#8B7E66", "#FFE4B5", "#FFEFD5", "#FFEBCD", "#FFDEAD", "#EECFA1", "#CDB38B", "#8B795E", "#FCE6C9", "#D2B48C", "#9C661F", "#FF9912", "#FAEBD7", "#FFEFDB", "#EEDFCC", "#CDC0B0", "#8B8378", "#DEB887", "#FFD39B", "#EEC591", "#CDAA7D", "#8B7355", "#FFE4C4", "#EED5B7", "#CDB79E", "#8B7D6B", "#E3A869", "#ED9121", "#FF8C00", "#FF7F00", "#EE7600", "#CD6600", "#8B4500", "#FF8000", "#FFA54F", "#EE9A49", "#CD853F", "#8B5A2B", "#FAF0E6", "#FFDAB9", "#EECBAD", "#CDAF95", "#8B7765", "#FFF5EE", "#EEE5DE", "#CDC5BF", "#8B8682", "#F4A460", "#C76114", "#D2691E", "#FF7F24", "#EE7621", "#CD661D", "#8B4513", "#292421", "#FF7D40", "#FF6103", "#8A360F", "#A0522D", "#FF8247", "#EE7942", "#CD6839", "#8B4726", "#FFA07A", "#EE9572", "#CD8162", "#8B5742", "#FF7F50", "#FF4500", "#EE4000", "#CD3700", "#8B2500", "#5E2612", "#E9967A", "#FF8C69", "#EE8262", "#CD7054", "#8B4C39", "#FF7256", "#EE6A50", "#CD5B45", "#8B3E2F", "#8A3324", "#FF6347", "#EE5C42", "#CD4F39", "#8B3626", "#FA8072", "#FFE4E1", "#EED5D2", "#CDB7B5", "#8B7D7B", "#FFFAFA", "#EEE9E9", "#CDC9C9", "#8B8989", "#BC8F8F", "#FFC1C1", "#EEB4B4", "#CD9B9B", "#8B6969", "#F08080", "#CD5C5C", "#FF6A6A", "#EE6363", "#8B3A3A", "#CD5555", "#A52A2A", "#FF4040", "#EE3B3B", "#CD3333", "#8B2323", "#B22222", "#FF3030", "#EE2C2C", "#CD2626", "#8B1A1A", "#FF0000", "#EE0000", "#CD0000", "#8B0000", "#800000", "#8E388E", "#7171C6", "#7D9EC0", "#388E8E", "#71C671", "#8E8E38", "#C5C1AA", "#C67171", "#555555", "#1E1E1E", "#282828", "#515151", "#5B5B5B", "#848484", "#8E8E8E", "#AAAAAA", "#B7B7B7", "#C1C1C1", "#EAEAEA", "#F4F4F4", "#FFFFFF", "#F5F5F5", "#DCDCDC", "#D3D3D3", "#C0C0C0", "#A9A9A9", "#808080", "#696969", "#000000", "#FCFCFC", "#FAFAFA", "#F7F7F7", "#F5F5F5", "#F2F2F2", "#F0F0F0", "#EDEDED", "#EBEBEB", "#E8E8E8", "#E5E5E5", "#E3E3E3", "#E0E0E0", "#DEDEDE", "#DBDBDB", "#D9D9D9", "#D6D6D6", "#D4D4D4", "#D1D1D1", "#CFCFCF", "#CCCCCC", "#C9C9C9", "#C7C7C7", "#C4C4C4", "#C2C2C2", "#BFBFBF", "#BDBDBD", "#BABABA", "#B8B8B8", "#B5B5B5", "#B3B3B3", "#B0B0B0", "#ADADAD", "#ABABAB", "#A8A8A8", "#A6A6A6", "#A3A3A3", "#A1A1A1", "#9E9E9E", "#9C9C9C", "#999999", "#969696", "#949494", "#919191", "#8F8F8F", "#8C8C8C", "#8A8A8A", "#878787", "#858585", "#828282", "#7F7F7F", "#7D7D7D", "#7A7A7A", "#787878", "#757575", "#737373", "#707070", "#6E6E6E", "#6B6B6B", "#696969", "#666666", "#636363", "#616161", "#5E5E5E", "#5C5C5C", "#595959", "#575757", "#545454", "#525252", "#4F4F4F", "#4D4D4D", "#4A4A4A", "#474747", "#454545", "#424242", "#404040", "#3D3D3D", "#3B3B3B", "#383838", "#363636", "#333333", "#303030", "#2E2E2E", "#2B2B2B", "#292929", "#262626", "#242424", "#212121", "#1F1F1F", "#1C1C1C", "#1A1A1A", "#171717", "#141414", "#121212", "#0F0F0F", "#0D0D0D", "#0A0A0A", "#080808", "#050505", "#030303"})
        Me.Main_Color_ListBox1.Location = New System.Drawing.Point(268, 17)
        Me.Main_Color_ListBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.Main_Color_ListBox1.Name = "Main_Color_ListBox1"
        Me.Main_Color_ListBox1.Size = New System.Drawing.Size(163, 22)
        Me.Main_Color_ListBox1.TabIndex = 336
        Me.Main_Color_ListBox1.Visible = False
        '
        'De_Main_BEnd_ListBox
        '
        Me.De_Main_BEnd_ListBox.BackColor = System.Drawing.Color.LightSeaGreen
        Me.De_Main_BEnd_ListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_Main_BEnd_ListBox.FormattingEnabled = True
        Me.De_Main_BEnd_ListBox.ItemHeight = 16
        Me.De_Main_BEnd_ListBox.Location = New System.Drawing.Point(1016, 66)
        Me.De_Main_BEnd_ListBox.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Main_BEnd_ListBox.Name = "De_Main_BEnd_ListBox"
        Me.De_Main_BEnd_ListBox.Size = New System.Drawing.Size(191, 196)
        Me.De_Main_BEnd_ListBox.TabIndex = 266
        '
        'De_Main_BEnd_SettingDG
        '
        Me.De_Main_BEnd_SettingDG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.De_Main_BEnd_SettingDG.Location = New System.Drawing.Point(736, 44)
        Me.De_Main_BEnd_SettingDG.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Main_BEnd_SettingDG.Name = "De_Main_BEnd_SettingDG"
        Me.De_Main_BEnd_SettingDG.Size = New System.Drawing.Size(228, 165)
        Me.De_Main_BEnd_SettingDG.TabIndex = 268
        '
        'Close_Button_De_Main_BEnd
        '
        Me.Close_Button_De_Main_BEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Close_Button_De_Main_BEnd.Location = New System.Drawing.Point(107, 17)
        Me.Close_Button_De_Main_BEnd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Close_Button_De_Main_BEnd.Name = "Close_Button_De_Main_BEnd"
        Me.Close_Button_De_Main_BEnd.Size = New System.Drawing.Size(84, 28)
        Me.Close_Button_De_Main_BEnd.TabIndex = 267
        Me.Close_Button_De_Main_BEnd.Tag = "New"
        Me.Close_Button_De_Main_BEnd.Text = "Close"
        Me.Close_Button_De_Main_BEnd.UseVisualStyleBackColor = True
        '
        'Save_Button_De_Main_BEnd
        '
        Me.Save_Button_De_Main_BEnd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save_Button_De_Main_BEnd.Location = New System.Drawing.Point(8, 17)
        Me.Save_Button_De_Main_BEnd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Save_Button_De_Main_BEnd.Name = "Save_Button_De_Main_BEnd"
        Me.Save_Button_De_Main_BEnd.Size = New System.Drawing.Size(84, 28)
        Me.Save_Button_De_Main_BEnd.TabIndex = 265
        Me.Save_Button_De_Main_BEnd.Tag = "New"
        Me.Save_Button_De_Main_BEnd.Text = "Save"
        Me.Save_Button_De_Main_BEnd.UseVisualStyleBackColor = True
        '
        'De_Main_BEnd_DataGridView
        '
        Me.De_Main_BEnd_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.De_Main_BEnd_DataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DeM_MDbName, Me.DeM_MDisp_Value, Me.DeM_MValue, Me.DeM_MPriority, Me.DeM_MVisible, Me.DeM_MType, Me.DeM_MDefault, Me.DeM_HelpCell, Me.DeM_Color})
        Me.De_Main_BEnd_DataGridView.Location = New System.Drawing.Point(5, 64)
        Me.De_Main_BEnd_DataGridView.Margin = New System.Windows.Forms.Padding(4)
        Me.De_Main_BEnd_DataGridView.Name = "De_Main_BEnd_DataGridView"
        Me.De_Main_BEnd_DataGridView.RowTemplate.Height = 24
        Me.De_Main_BEnd_DataGridView.Size = New System.Drawing.Size(1003, 305)
        Me.De_Main_BEnd_DataGridView.TabIndex = 15
        '
        'DeM_MDbName
        '
        Me.DeM_MDbName.HeaderText = "DBName"
        Me.DeM_MDbName.Name = "DeM_MDbName"
        Me.DeM_MDbName.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DeM_MDbName.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        '
        'DeM_MDisp_Value
        '
        Me.DeM_MDisp_Value.HeaderText = "Display"
        Me.DeM_MDisp_Value.Name = "DeM_MDisp_Value"
        '
        'DeM_MValue
        '
        Me.DeM_MValue.HeaderText = "Value"
        Me.DeM_MValue.Name = "DeM_MValue"
        Me.DeM_MValue.ReadOnly = True
        Me.DeM_MValue.Visible = False
        '
        'DeM_MPriority
        '
        Me.DeM_MPriority.HeaderText = "Priority"
        Me.DeM_MPriority.Name = "DeM_MPriority"
        Me.DeM_MPriority.Width = 50
        '
        'DeM_MVisible
        '
        Me.DeM_MVisible.HeaderText = "Visible"
        Me.DeM_MVisible.Name = "DeM_MVisible"
        Me.DeM_MVisible.Width = 50
        '
        'DeM_MType
        '
        Me.DeM_MType.HeaderText = "Type"
        Me.DeM_MType.Name = "DeM_MType"
        Me.DeM_MType.Visible = False
        Me.DeM_MType.Width = 50
        '
        'DeM_MDefault
        '
        Me.DeM_MDefault.HeaderText = "Default Value"
        Me.DeM_MDefault.Name = "DeM_MDefault"
        Me.DeM_MDefault.Width = 200
        '
        'DeM_HelpCell
        '
        Me.DeM_HelpCell.HeaderText = "Help Cell (ALL/UNQ/V/BDt)"
        Me.DeM_HelpCell.Name = "DeM_HelpCell"
        Me.DeM_HelpCell.ReadOnly = True
        Me.DeM_HelpCell.Width = 80
        '
        'DeM_Color
        '
        Me.DeM_Color.HeaderText = "Row Color"
        Me.DeM_Color.Name = "DeM_Color"
        '
        'JobPrint_Tab
        '
        Me.JobPrint_Tab.Controls.Add(Me.PrintSetup_GroupBox)
        Me.JobPrint_Tab.Location = New System.Drawing.Point(25, 4)
        Me.JobPrint_Tab.Margin = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.JobPrint_Tab.Name = "JobPrint_Tab"
        Me.JobPrint_Tab.Padding = New System.Windows.Forms.Padding(4, 5, 4, 5)
        Me.JobPrint_Tab.Size = New System.Drawing.Size(1482, 747)
        Me.JobPrint_Tab.TabIndex = 5
        Me.JobPrint_Tab.Text = "Print Setup"
        Me.JobPrint_Tab.UseVisualStyleBackColor = True
        '
        'PrintSetup_GroupBox
        '
        Me.PrintSetup_GroupBox.BackColor = System.Drawing.Color.PaleTurquoise
        Me.PrintSetup_GroupBox.Controls.Add(Me.LandScape2_CheckBox)
        Me.PrintSetup_GroupBox.Controls.Add(Me.RowLine_CB)
        Me.PrintSetup_GroupBox.Controls.Add(Me.RowLineX_Start_tb)
        Me.PrintSetup_GroupBox.Controls.Add(Me.RowLineX_End_tb)
        Me.PrintSetup_GroupBox.Controls.Add(Me.LastPageSeperate_CheckBox)
        Me.PrintSetup_GroupBox.Controls.Add(Me.SecondPageStarton_TB)
        Me.PrintSetup_GroupBox.Controls.Add(Me.SecondPageItemStart_CheckBox)
        Me.PrintSetup_GroupBox.Controls.Add(Me.ItemWithRectangle_CheckBox)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Show_XML_Button)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Saved_XML_File_CB)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Prn_Header1_TB)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Label222)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Prn_Header2_TB)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Label223)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Prn_Middle1_TB)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Label220)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Prn_Middle2_TB)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Label221)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Prn_Footer1_TB)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Label219)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Print_TabControl)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Prn_Footer2_TB)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Label218)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Label175)
        Me.PrintSetup_GroupBox.Controls.Add(Me.De_Footer_Start_TB)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Show_Print_Format_Button)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Label64)
        Me.PrintSetup_GroupBox.Controls.Add(Me.De_PrintSetup_Top)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Label63)
        Me.PrintSetup_GroupBox.Controls.Add(Me.De_PrintSetup_Left)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Help_Print_Button5)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Insert_Button5)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Refresh_Button)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Label46)
        Me.PrintSetup_GroupBox.Controls.Add(Me.De_PrintFormat)
        Me.PrintSetup_GroupBox.Controls.Add(Me.PrintSetup_SaveStart)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Copy_PrintFormatLocal_Button)
        Me.PrintSetup_GroupBox.Controls.Add(Me.De_OnlineSetup_ComboBox1)
        Me.PrintSetup_GroupBox.Controls.Add(Me.DownloadButton5)
        Me.PrintSetup_GroupBox.Controls.Add(Me.SaveOnlineButton5)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Label45)
        Me.PrintSetup_GroupBox.Controls.Add(Me.De_Pr_StartRow)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Label29)
        Me.PrintSetup_GroupBox.Controls.Add(Me.De_ItemPrint_IGap)
        Me.PrintSetup_GroupBox.Controls.Add(Me.ColorListView_CheckBox)
        Me.PrintSetup_GroupBox.Controls.Add(Me.ListVisible_LB)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Color_ListBox1)
        Me.PrintSetup_GroupBox.Controls.Add(Me.De_PrintSetup_RetailCheckBox)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Label1)
        Me.PrintSetup_GroupBox.Controls.Add(Me.De_PrintSetup_Total_Row_TB)
        Me.PrintSetup_GroupBox.Controls.Add(Me.De_PrintSetup_DG_Selected_LB)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Max_Button1_PrintSetup)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Label27)
        Me.PrintSetup_GroupBox.Controls.Add(Me.De_Corp_PageCutoffRow)
        Me.PrintSetup_GroupBox.Controls.Add(Me.De_Add_Gap_LB)
        Me.PrintSetup_GroupBox.Controls.Add(Me.De_ItemPrint_Gap)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Label20)
        Me.PrintSetup_GroupBox.Controls.Add(Me.De_ItemPrintStart_TB)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Label25)
        Me.PrintSetup_GroupBox.Controls.Add(Me.De_Pr_Space01)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Close_Button_PrintSetup)
        Me.PrintSetup_GroupBox.Controls.Add(Me.Save_Button_PrintSetup)
        Me.PrintSetup_GroupBox.Controls.Add(Me.PrintSetup_DataGridView_Show)
        Me.PrintSetup_GroupBox.Controls.Add(Me.PrintPageNo_LB)
        Me.PrintSetup_GroupBox.Controls.Add(Me.PrintCopy_LB)
        Me.PrintSetup_GroupBox.Controls.Add(Me.De_AdjBG_CheckBox)
        Me.PrintSetup_GroupBox.Controls.Add(Me.PrintSetupFormat_DataGridView_Show)
        Me.PrintSetup_GroupBox.Location = New System.Drawing.Point(8, 9)
        Me.PrintSetup_GroupBox.Margin = New System.Windows.Forms.Padding(4)
        Me.PrintSetup_GroupBox.Name = "PrintSetup_GroupBox"
        Me.PrintSetup_GroupBox.Padding = New System.Windows.Forms.Padding(4)
        Me.PrintSetup_GroupBox.Size = New System.Drawing.Size(1583, 585)
        Me.PrintSetup_GroupBox.TabIndex = 315
        Me.PrintSetup_GroupBox.TabStop = False
        Me.PrintSetup_GroupBox.Text = "Print Setup"
        '
        'LandScape2_CheckBox
        '
        Me.LandScape2_CheckBox.AutoSize = True
        Me.LandScape2_CheckBox.ForeColor = System.Drawing.Color.DeepPink
        Me.LandScape2_CheckBox.Location = New System.Drawing.Point(740, 96)
        Me.LandScape2_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.LandScape2_CheckBox.Name = "LandScape2_CheckBox"
        Me.LandScape2_CheckBox.Size = New System.Drawing.Size(94, 20)
        Me.LandScape2_CheckBox.TabIndex = 448
        Me.LandScape2_CheckBox.Text = "Landscape"
        Me.LandScape2_CheckBox.UseVisualStyleBackColor = True
        '
        'RowLine_CB
        '
        Me.RowLine_CB.AutoSize = True
        Me.RowLine_CB.Location = New System.Drawing.Point(1431, 21)
        Me.RowLine_CB.Margin = New System.Windows.Forms.Padding(4)
        Me.RowLine_CB.Name = "RowLine_CB"
        Me.RowLine_CB.Size = New System.Drawing.Size(81, 20)
        Me.RowLine_CB.TabIndex = 385
        Me.RowLine_CB.Text = "Row Line"
        Me.RowLine_CB.UseVisualStyleBackColor = True
        '
        'RowLineX_Start_tb
        '
        Me.RowLineX_Start_tb.Location = New System.Drawing.Point(1539, 20)
        Me.RowLineX_Start_tb.Margin = New System.Windows.Forms.Padding(4)
        Me.RowLineX_Start_tb.Name = "RowLineX_Start_tb"
        Me.RowLineX_Start_tb.Size = New System.Drawing.Size(43, 22)
        Me.RowLineX_Start_tb.TabIndex = 384
        Me.RowLineX_Start_tb.Text = "20"
        '
        'RowLineX_End_tb
        '
        Me.RowLineX_End_tb.Location = New System.Drawing.Point(1588, 20)
        Me.RowLineX_End_tb.Margin = New System.Windows.Forms.Padding(4)
        Me.RowLineX_End_tb.Name = "RowLineX_End_tb"
        Me.RowLineX_End_tb.Size = New System.Drawing.Size(43, 22)
        Me.RowLineX_End_tb.TabIndex = 383
        Me.RowLineX_End_tb.Text = "20"
        '
        'LastPageSeperate_CheckBox
        '
        Me.LastPageSeperate_CheckBox.AutoSize = True
    End Sub

End Class
