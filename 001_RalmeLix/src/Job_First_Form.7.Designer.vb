Partial Class Job_First_Form
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart7()
        Dim datagridviewcellstyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim datagridviewcellstyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim datagridviewcellstyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim datagridviewcellstyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.De_HeaderGST_Sort_CheckBox3.TabIndex = 483
        Me.De_HeaderGST_Sort_CheckBox3.Text = "Header and Sort-GST Rate on Retail -Print"
        Me.De_HeaderGST_Sort_CheckBox3.UseVisualStyleBackColor = True
        '
        'De_PrintMultiple_CheckBox
        '
        Me.De_PrintMultiple_CheckBox.AutoSize = True
        Me.De_PrintMultiple_CheckBox.Location = New System.Drawing.Point(665, 374)
        Me.De_PrintMultiple_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.De_PrintMultiple_CheckBox.Name = "De_PrintMultiple_CheckBox"
        Me.De_PrintMultiple_CheckBox.Size = New System.Drawing.Size(246, 20)
        Me.De_PrintMultiple_CheckBox.TabIndex = 482
        Me.De_PrintMultiple_CheckBox.Text = "Print Same Item with Same Price to be Merged "
        Me.De_PrintMultiple_CheckBox.UseVisualStyleBackColor = True
        '
        'De_ConSol_GST_CheckBox4
        '
        Me.De_ConSol_GST_CheckBox4.AutoSize = True
        Me.De_ConSol_GST_CheckBox4.Location = New System.Drawing.Point(665, 447)
        Me.De_ConSol_GST_CheckBox4.Margin = New System.Windows.Forms.Padding(4)
        Me.De_ConSol_GST_CheckBox4.Name = "De_ConSol_GST_CheckBox4"
        Me.De_ConSol_GST_CheckBox4.Size = New System.Drawing.Size(175, 20)
        Me.De_ConSol_GST_CheckBox4.TabIndex = 484
        Me.De_ConSol_GST_CheckBox4.Text = "Consolidate GST Rate and Amt "
        Me.De_ConSol_GST_CheckBox4.UseVisualStyleBackColor = True
        '
        'Search_NameAnyPart_CB
        '
        Me.Search_NameAnyPart_CB.AutoSize = True
        Me.Search_NameAnyPart_CB.Checked = True
        Me.Search_NameAnyPart_CB.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Search_NameAnyPart_CB.Location = New System.Drawing.Point(669, 166)
        Me.Search_NameAnyPart_CB.Margin = New System.Windows.Forms.Padding(4)
        Me.Search_NameAnyPart_CB.Name = "Search_NameAnyPart_CB"
        Me.Search_NameAnyPart_CB.Size = New System.Drawing.Size(153, 20)
        Me.Search_NameAnyPart_CB.TabIndex = 449
        Me.Search_NameAnyPart_CB.Text = "CV Search Name Any Part"
        Me.Search_NameAnyPart_CB.UseVisualStyleBackColor = True
        '
        'Setting_Add01_TabPage
        '
        Me.Setting_Add01_TabPage.Controls.Add(Me.TaxcSettingGroupBox2)
        Me.Setting_Add01_TabPage.Controls.Add(Me.PPSHOW_DataGridView)
        Me.Setting_Add01_TabPage.Controls.Add(Me.De_BackGroundColorChg)
        Me.Setting_Add01_TabPage.Controls.Add(Me.PrintText_GroupBox)
        Me.Setting_Add01_TabPage.Controls.Add(Me.PPInvGroupBox)
        Me.Setting_Add01_TabPage.Location = New System.Drawing.Point(4, 25)
        Me.Setting_Add01_TabPage.Margin = New System.Windows.Forms.Padding(4)
        Me.Setting_Add01_TabPage.Name = "Setting_Add01_TabPage"
        Me.Setting_Add01_TabPage.Padding = New System.Windows.Forms.Padding(4)
        Me.Setting_Add01_TabPage.Size = New System.Drawing.Size(1693, 804)
        Me.Setting_Add01_TabPage.TabIndex = 1
        Me.Setting_Add01_TabPage.Text = "Additional 01"
        Me.Setting_Add01_TabPage.UseVisualStyleBackColor = True
        '
        'TaxcSettingGroupBox2
        '
        Me.TaxcSettingGroupBox2.BackColor = System.Drawing.Color.MistyRose
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Qty_Tax_CheckBox)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.TextCommPer5)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.TextCommPer4)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.TextCommPer3)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.TextCommPer2)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.TextCommPer1)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.ST_GST_Variable_RB)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.ST_GST_Fixed_RB)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Help_TaxSetting_Button5)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Label56)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax5_Priority)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax4_Priority)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax3_Priority)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax2_Priority)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax1_Priority)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.DTU_ALL_DataGridView)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.MasterTaxDataGridView1)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax5CB)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax4CB)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax3CB)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax2CB)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax1CB)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.TaxSettingDataGridView)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.CloseButton_TaxSetting)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Save_Button_TaxSetting)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax3_Variable)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.TempDataGridView1)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax5_Variable)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax5Percent)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax5ComboBox)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax4_Variable)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax4Percent)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax4ComboBox)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax3Percent)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax3ComboBox)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax2_Variable)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax2Percent)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax2ComboBox)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax1_Variable)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax1Percent)
        Me.TaxcSettingGroupBox2.Controls.Add(Me.Tax1ComboBox)
        Me.TaxcSettingGroupBox2.Location = New System.Drawing.Point(583, 404)
        Me.TaxcSettingGroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.TaxcSettingGroupBox2.Name = "TaxcSettingGroupBox2"
        Me.TaxcSettingGroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.TaxcSettingGroupBox2.Size = New System.Drawing.Size(947, 364)
        Me.TaxcSettingGroupBox2.TabIndex = 491
        Me.TaxcSettingGroupBox2.TabStop = False
        Me.TaxcSettingGroupBox2.Text = "Tax Setting"
        '
        'Qty_Tax_CheckBox
        '
        Me.Qty_Tax_CheckBox.AutoSize = True
        Me.Qty_Tax_CheckBox.Checked = True
        Me.Qty_Tax_CheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Qty_Tax_CheckBox.Location = New System.Drawing.Point(852, 156)
        Me.Qty_Tax_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Qty_Tax_CheckBox.Name = "Qty_Tax_CheckBox"
        Me.Qty_Tax_CheckBox.Size = New System.Drawing.Size(44, 20)
        Me.Qty_Tax_CheckBox.TabIndex = 360
        Me.Qty_Tax_CheckBox.Text = "uan"
        Me.Qty_Tax_CheckBox.UseVisualStyleBackColor = True
        '
        'TextCommPer5
        '
        Me.TextCommPer5.Location = New System.Drawing.Point(948, 188)
        Me.TextCommPer5.Margin = New System.Windows.Forms.Padding(4)
        Me.TextCommPer5.Name = "TextCommPer5"
        Me.TextCommPer5.Size = New System.Drawing.Size(59, 22)
        Me.TextCommPer5.TabIndex = 359
        '
        'TextCommPer4
        '
        Me.TextCommPer4.Location = New System.Drawing.Point(948, 149)
        Me.TextCommPer4.Margin = New System.Windows.Forms.Padding(4)
        Me.TextCommPer4.Name = "TextCommPer4"
        Me.TextCommPer4.Size = New System.Drawing.Size(59, 22)
        Me.TextCommPer4.TabIndex = 358
        '
        'TextCommPer3
        '
        Me.TextCommPer3.Location = New System.Drawing.Point(948, 121)
        Me.TextCommPer3.Margin = New System.Windows.Forms.Padding(4)
        Me.TextCommPer3.Name = "TextCommPer3"
        Me.TextCommPer3.Size = New System.Drawing.Size(59, 22)
        Me.TextCommPer3.TabIndex = 357
        '
        'TextCommPer2
        '
        Me.TextCommPer2.Location = New System.Drawing.Point(948, 89)
        Me.TextCommPer2.Margin = New System.Windows.Forms.Padding(4)
        Me.TextCommPer2.Name = "TextCommPer2"
        Me.TextCommPer2.Size = New System.Drawing.Size(59, 22)
        Me.TextCommPer2.TabIndex = 356
        '
        'TextCommPer1
        '
        Me.TextCommPer1.Location = New System.Drawing.Point(948, 48)
        Me.TextCommPer1.Margin = New System.Windows.Forms.Padding(4)
        Me.TextCommPer1.Name = "TextCommPer1"
        Me.TextCommPer1.Size = New System.Drawing.Size(59, 22)
        Me.TextCommPer1.TabIndex = 355
        '
        'ST_GST_Variable_RB
        '
        Me.ST_GST_Variable_RB.AutoSize = True
        Me.ST_GST_Variable_RB.Checked = True
        Me.ST_GST_Variable_RB.Location = New System.Drawing.Point(445, 18)
        Me.ST_GST_Variable_RB.Margin = New System.Windows.Forms.Padding(4)
        Me.ST_GST_Variable_RB.Name = "ST_GST_Variable_RB"
        Me.ST_GST_Variable_RB.Size = New System.Drawing.Size(64, 20)
        Me.ST_GST_Variable_RB.TabIndex = 354
        Me.ST_GST_Variable_RB.TabStop = True
        Me.ST_GST_Variable_RB.Text = "Variable"
        Me.ST_GST_Variable_RB.UseVisualStyleBackColor = True
        '
        'ST_GST_Fixed_RB
        '
        Me.ST_GST_Fixed_RB.AutoSize = True
        Me.ST_GST_Fixed_RB.Location = New System.Drawing.Point(364, 18)
        Me.ST_GST_Fixed_RB.Margin = New System.Windows.Forms.Padding(4)
        Me.ST_GST_Fixed_RB.Name = "ST_GST_Fixed_RB"
        Me.ST_GST_Fixed_RB.Size = New System.Drawing.Size(52, 20)
        Me.ST_GST_Fixed_RB.TabIndex = 353
        Me.ST_GST_Fixed_RB.Text = "Fixed"
        Me.ST_GST_Fixed_RB.UseVisualStyleBackColor = True
        '
        'Help_TaxSetting_Button5
        '
        Me.Help_TaxSetting_Button5.Location = New System.Drawing.Point(744, 14)
        Me.Help_TaxSetting_Button5.Margin = New System.Windows.Forms.Padding(4)
        Me.Help_TaxSetting_Button5.Name = "Help_TaxSetting_Button5"
        Me.Help_TaxSetting_Button5.Size = New System.Drawing.Size(28, 33)
        Me.Help_TaxSetting_Button5.TabIndex = 352
        Me.Help_TaxSetting_Button5.Text = "H"
        Me.Help_TaxSetting_Button5.UseVisualStyleBackColor = True
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(772, 22)
        Me.Label56.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(79, 16)
        Me.Label56.TabIndex = 318
        Me.Label56.Text = "Priority/Activate"
        '
        'Tax5_Priority
        '
        Me.Tax5_Priority.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Tax5_Priority.FormattingEnabled = True
        Me.Tax5_Priority.Items.AddRange(New Object() {"VAT", "CST"})
        Me.Tax5_Priority.Location = New System.Drawing.Point(795, 190)
        Me.Tax5_Priority.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Tax5_Priority.Name = "Tax5_Priority"
        Me.Tax5_Priority.Size = New System.Drawing.Size(57, 29)
        Me.Tax5_Priority.TabIndex = 317
        Me.Tax5_Priority.Text = "0"
        '
        'Tax4_Priority
        '
        Me.Tax4_Priority.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Tax4_Priority.FormattingEnabled = True
        Me.Tax4_Priority.Items.AddRange(New Object() {"VAT", "CST"})
        Me.Tax4_Priority.Location = New System.Drawing.Point(795, 153)
        Me.Tax4_Priority.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Tax4_Priority.Name = "Tax4_Priority"
        Me.Tax4_Priority.Size = New System.Drawing.Size(57, 29)
        Me.Tax4_Priority.TabIndex = 316
        Me.Tax4_Priority.Text = "0"
        '
        'Tax3_Priority
        '
        Me.Tax3_Priority.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Tax3_Priority.FormattingEnabled = True
        Me.Tax3_Priority.Items.AddRange(New Object() {"VAT", "CST"})
        Me.Tax3_Priority.Location = New System.Drawing.Point(795, 116)
        Me.Tax3_Priority.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Tax3_Priority.Name = "Tax3_Priority"
        Me.Tax3_Priority.Size = New System.Drawing.Size(57, 29)
        Me.Tax3_Priority.TabIndex = 315
        Me.Tax3_Priority.Text = "0"
        '
        'Tax2_Priority
        '
        Me.Tax2_Priority.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Tax2_Priority.FormattingEnabled = True
        Me.Tax2_Priority.Items.AddRange(New Object() {"VAT", "CST"})
        Me.Tax2_Priority.Location = New System.Drawing.Point(795, 84)
        Me.Tax2_Priority.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Tax2_Priority.Name = "Tax2_Priority"
        Me.Tax2_Priority.Size = New System.Drawing.Size(57, 29)
        Me.Tax2_Priority.TabIndex = 314
        Me.Tax2_Priority.Text = "0"
        '
        'Tax1_Priority
        '
        Me.Tax1_Priority.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Tax1_Priority.FormattingEnabled = True
        Me.Tax1_Priority.Items.AddRange(New Object() {"VAT", "CST"})
        Me.Tax1_Priority.Location = New System.Drawing.Point(795, 48)
        Me.Tax1_Priority.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Tax1_Priority.Name = "Tax1_Priority"
        Me.Tax1_Priority.Size = New System.Drawing.Size(57, 29)
        Me.Tax1_Priority.TabIndex = 313
        Me.Tax1_Priority.Text = "0"
        '
        'DTU_ALL_DataGridView
        '
        Me.DTU_ALL_DataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DTU_ALL_DataGridView.Location = New System.Drawing.Point(169, 241)
        Me.DTU_ALL_DataGridView.Margin = New System.Windows.Forms.Padding(4)
        Me.DTU_ALL_DataGridView.Name = "DTU_ALL_DataGridView"
        Me.DTU_ALL_DataGridView.Size = New System.Drawing.Size(580, 153)
        Me.DTU_ALL_DataGridView.TabIndex = 312
        '
        'MasterTaxDataGridView1
        '
        Me.MasterTaxDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MasterTaxDataGridView1.Location = New System.Drawing.Point(31, 300)
        Me.MasterTaxDataGridView1.Margin = New System.Windows.Forms.Padding(4)
        Me.MasterTaxDataGridView1.Name = "MasterTaxDataGridView1"
        Me.MasterTaxDataGridView1.Size = New System.Drawing.Size(56, 33)
        Me.MasterTaxDataGridView1.TabIndex = 311
        '
        'Tax5CB
        '
        Me.Tax5CB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Tax5CB.Enabled = False
        Me.Tax5CB.FormattingEnabled = True
        Me.Tax5CB.Items.AddRange(New Object() {"VAT", "CST"})
        Me.Tax5CB.Location = New System.Drawing.Point(13, 190)
        Me.Tax5CB.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Tax5CB.Name = "Tax5CB"
        Me.Tax5CB.Size = New System.Drawing.Size(88, 29)
        Me.Tax5CB.TabIndex = 310
        Me.Tax5CB.Text = "VAT @5%"
        '
        'Tax4CB
        '
        Me.Tax4CB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Tax4CB.Enabled = False
        Me.Tax4CB.FormattingEnabled = True
        Me.Tax4CB.Items.AddRange(New Object() {"VAT", "CST"})
        Me.Tax4CB.Location = New System.Drawing.Point(13, 153)
        Me.Tax4CB.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Tax4CB.Name = "Tax4CB"
        Me.Tax4CB.Size = New System.Drawing.Size(88, 29)
        Me.Tax4CB.TabIndex = 309
        Me.Tax4CB.Text = "VAT @5%"
        '
        'Tax3CB
        '
        Me.Tax3CB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Tax3CB.Enabled = False
        Me.Tax3CB.FormattingEnabled = True
        Me.Tax3CB.Items.AddRange(New Object() {"VAT", "CST"})
        Me.Tax3CB.Location = New System.Drawing.Point(13, 117)
        Me.Tax3CB.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Tax3CB.Name = "Tax3CB"
        Me.Tax3CB.Size = New System.Drawing.Size(88, 29)
        Me.Tax3CB.TabIndex = 308
        Me.Tax3CB.Text = "VAT @5%"
        '
        'Tax2CB
        '
        Me.Tax2CB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Tax2CB.Enabled = False
        Me.Tax2CB.FormattingEnabled = True
        Me.Tax2CB.Items.AddRange(New Object() {"VAT", "CST"})
        Me.Tax2CB.Location = New System.Drawing.Point(13, 85)
        Me.Tax2CB.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Tax2CB.Name = "Tax2CB"
        Me.Tax2CB.Size = New System.Drawing.Size(88, 29)
        Me.Tax2CB.TabIndex = 307
        Me.Tax2CB.Text = "VAT @5%"
        '
        'Tax1CB
        '
        Me.Tax1CB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Tax1CB.Enabled = False
        Me.Tax1CB.FormattingEnabled = True
        Me.Tax1CB.Items.AddRange(New Object() {"VAT", "CST"})
        Me.Tax1CB.Location = New System.Drawing.Point(13, 48)
        Me.Tax1CB.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Tax1CB.Name = "Tax1CB"
        Me.Tax1CB.Size = New System.Drawing.Size(88, 29)
        Me.Tax1CB.TabIndex = 306
        Me.Tax1CB.Text = "VAT @5%"
        '
        'TaxSettingDataGridView
        '
        Me.TaxSettingDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TaxSettingDataGridView.Location = New System.Drawing.Point(1007, 14)
        Me.TaxSettingDataGridView.Margin = New System.Windows.Forms.Padding(4)
        Me.TaxSettingDataGridView.Name = "TaxSettingDataGridView"
        Me.TaxSettingDataGridView.Size = New System.Drawing.Size(84, 53)
        Me.TaxSettingDataGridView.TabIndex = 304
        '
        'CloseButton_TaxSetting
        '
        Me.CloseButton_TaxSetting.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CloseButton_TaxSetting.Location = New System.Drawing.Point(213, 12)
        Me.CloseButton_TaxSetting.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.CloseButton_TaxSetting.Name = "CloseButton_TaxSetting"
        Me.CloseButton_TaxSetting.Size = New System.Drawing.Size(84, 28)
        Me.CloseButton_TaxSetting.TabIndex = 303
        Me.CloseButton_TaxSetting.Tag = "New"
        Me.CloseButton_TaxSetting.Text = "Close"
        Me.CloseButton_TaxSetting.UseVisualStyleBackColor = True
        '
        'Save_Button_TaxSetting
        '
        Me.Save_Button_TaxSetting.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save_Button_TaxSetting.Location = New System.Drawing.Point(124, 14)
        Me.Save_Button_TaxSetting.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Save_Button_TaxSetting.Name = "Save_Button_TaxSetting"
        Me.Save_Button_TaxSetting.Size = New System.Drawing.Size(84, 28)
        Me.Save_Button_TaxSetting.TabIndex = 302
        Me.Save_Button_TaxSetting.Tag = "New"
        Me.Save_Button_TaxSetting.Text = "Save"
        Me.Save_Button_TaxSetting.UseVisualStyleBackColor = True
        '
        'Tax3_Variable
        '
        Me.Tax3_Variable.Location = New System.Drawing.Point(365, 116)
        Me.Tax3_Variable.Margin = New System.Windows.Forms.Padding(4)
        Me.Tax3_Variable.Name = "Tax3_Variable"
        Me.Tax3_Variable.Size = New System.Drawing.Size(419, 22)
        Me.Tax3_Variable.TabIndex = 28
        Me.Tax3_Variable.Text = "Total_Amount"
        '
        'TempDataGridView1
        '
        Me.TempDataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.TempDataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AColumn1, Me.BColumn1})
        Me.TempDataGridView1.Location = New System.Drawing.Point(1027, 97)
        Me.TempDataGridView1.Margin = New System.Windows.Forms.Padding(4)
        Me.TempDataGridView1.Name = "TempDataGridView1"
        Me.TempDataGridView1.RowTemplate.Height = 24
        Me.TempDataGridView1.Size = New System.Drawing.Size(161, 95)
        Me.TempDataGridView1.TabIndex = 37
        '
        'AColumn1
        '
        Me.AColumn1.HeaderText = "Column1"
        Me.AColumn1.Name = "AColumn1"
        '
        'BColumn1
        '
        Me.BColumn1.HeaderText = "Column1"
        Me.BColumn1.Name = "BColumn1"
        '
        'Tax5_Variable
        '
        Me.Tax5_Variable.Location = New System.Drawing.Point(365, 190)
        Me.Tax5_Variable.Margin = New System.Windows.Forms.Padding(4)
        Me.Tax5_Variable.Name = "Tax5_Variable"
        Me.Tax5_Variable.Size = New System.Drawing.Size(419, 22)
        Me.Tax5_Variable.TabIndex = 36
        Me.Tax5_Variable.Text = "Total_Amount"
        '
        'Tax5Percent
        '
        Me.Tax5Percent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Tax5Percent.FormattingEnabled = True
        Me.Tax5Percent.Items.AddRange(New Object() {"VAT", "CST"})
        Me.Tax5Percent.Location = New System.Drawing.Point(299, 188)
        Me.Tax5Percent.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Tax5Percent.Name = "Tax5Percent"
        Me.Tax5Percent.Size = New System.Drawing.Size(57, 29)
        Me.Tax5Percent.TabIndex = 34
        Me.Tax5Percent.Text = "5"
        '
        'Tax5ComboBox
        '
        Me.Tax5ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Tax5ComboBox.FormattingEnabled = True
        Me.Tax5ComboBox.Items.AddRange(New Object() {"VAT", "CST"})
        Me.Tax5ComboBox.Location = New System.Drawing.Point(111, 190)
        Me.Tax5ComboBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Tax5ComboBox.Name = "Tax5ComboBox"
        Me.Tax5ComboBox.Size = New System.Drawing.Size(181, 24)
        Me.Tax5ComboBox.TabIndex = 33
        '
        'Tax4_Variable
        '
        Me.Tax4_Variable.Location = New System.Drawing.Point(365, 153)
        Me.Tax4_Variable.Margin = New System.Windows.Forms.Padding(4)
        Me.Tax4_Variable.Name = "Tax4_Variable"
        Me.Tax4_Variable.Size = New System.Drawing.Size(419, 22)
        Me.Tax4_Variable.TabIndex = 32
        Me.Tax4_Variable.Text = "Total_Amount"
        '
        'Tax4Percent
        '
        Me.Tax4Percent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Tax4Percent.FormattingEnabled = True
        Me.Tax4Percent.Items.AddRange(New Object() {"VAT", "CST"})
        Me.Tax4Percent.Location = New System.Drawing.Point(299, 153)
        Me.Tax4Percent.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Tax4Percent.Name = "Tax4Percent"
        Me.Tax4Percent.Size = New System.Drawing.Size(57, 29)
        Me.Tax4Percent.TabIndex = 30
        Me.Tax4Percent.Text = "5"
        '
        'Tax4ComboBox
        '
        Me.Tax4ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Tax4ComboBox.FormattingEnabled = True
        Me.Tax4ComboBox.Items.AddRange(New Object() {"VAT", "CST"})
        Me.Tax4ComboBox.Location = New System.Drawing.Point(111, 153)
        Me.Tax4ComboBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Tax4ComboBox.Name = "Tax4ComboBox"
        Me.Tax4ComboBox.Size = New System.Drawing.Size(181, 24)
        Me.Tax4ComboBox.TabIndex = 29
        '
        'Tax3Percent
        '
        Me.Tax3Percent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Tax3Percent.FormattingEnabled = True
        Me.Tax3Percent.Items.AddRange(New Object() {"VAT", "CST"})
        Me.Tax3Percent.Location = New System.Drawing.Point(299, 114)
        Me.Tax3Percent.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Tax3Percent.Name = "Tax3Percent"
        Me.Tax3Percent.Size = New System.Drawing.Size(57, 29)
        Me.Tax3Percent.TabIndex = 26
        Me.Tax3Percent.Text = "5"
        '
        'Tax3ComboBox
        '
        Me.Tax3ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Tax3ComboBox.FormattingEnabled = True
        Me.Tax3ComboBox.Items.AddRange(New Object() {"VAT", "CST"})
        Me.Tax3ComboBox.Location = New System.Drawing.Point(111, 116)
        Me.Tax3ComboBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Tax3ComboBox.Name = "Tax3ComboBox"
        Me.Tax3ComboBox.Size = New System.Drawing.Size(181, 24)
        Me.Tax3ComboBox.TabIndex = 25
        '
        'Tax2_Variable
        '
        Me.Tax2_Variable.Location = New System.Drawing.Point(365, 84)
        Me.Tax2_Variable.Margin = New System.Windows.Forms.Padding(4)
        Me.Tax2_Variable.Name = "Tax2_Variable"
        Me.Tax2_Variable.Size = New System.Drawing.Size(419, 22)
        Me.Tax2_Variable.TabIndex = 24
        Me.Tax2_Variable.Text = "Total_Amount"
        '
        'Tax2Percent
        '
        Me.Tax2Percent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Tax2Percent.FormattingEnabled = True
        Me.Tax2Percent.Items.AddRange(New Object() {"VAT", "CST"})
        Me.Tax2Percent.Location = New System.Drawing.Point(299, 82)
        Me.Tax2Percent.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Tax2Percent.Name = "Tax2Percent"
        Me.Tax2Percent.Size = New System.Drawing.Size(57, 29)
        Me.Tax2Percent.TabIndex = 22
        Me.Tax2Percent.Text = "5"
        '
        'Tax2ComboBox
        '
        Me.Tax2ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Tax2ComboBox.FormattingEnabled = True
        Me.Tax2ComboBox.Items.AddRange(New Object() {"VAT", "CST"})
        Me.Tax2ComboBox.Location = New System.Drawing.Point(111, 84)
        Me.Tax2ComboBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Tax2ComboBox.Name = "Tax2ComboBox"
        Me.Tax2ComboBox.Size = New System.Drawing.Size(181, 24)
        Me.Tax2ComboBox.TabIndex = 21
        '
        'Tax1_Variable
        '
        Me.Tax1_Variable.Location = New System.Drawing.Point(365, 48)
        Me.Tax1_Variable.Margin = New System.Windows.Forms.Padding(4)
        Me.Tax1_Variable.Name = "Tax1_Variable"
        Me.Tax1_Variable.Size = New System.Drawing.Size(419, 22)
        Me.Tax1_Variable.TabIndex = 20
        Me.Tax1_Variable.Text = "Total_Amount"
        '
        'Tax1Percent
        '
        Me.Tax1Percent.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Tax1Percent.FormattingEnabled = True
        Me.Tax1Percent.Items.AddRange(New Object() {"VAT", "CST"})
        Me.Tax1Percent.Location = New System.Drawing.Point(299, 47)
        Me.Tax1Percent.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Tax1Percent.Name = "Tax1Percent"
        Me.Tax1Percent.Size = New System.Drawing.Size(57, 29)
        Me.Tax1Percent.TabIndex = 18
        Me.Tax1Percent.Text = "5"
        '
        'Tax1ComboBox
        '
        Me.Tax1ComboBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.Tax1ComboBox.FormattingEnabled = True
        Me.Tax1ComboBox.Items.AddRange(New Object() {"VAT", "CST"})
        Me.Tax1ComboBox.Location = New System.Drawing.Point(111, 48)
        Me.Tax1ComboBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Tax1ComboBox.Name = "Tax1ComboBox"
        Me.Tax1ComboBox.Size = New System.Drawing.Size(181, 24)
        Me.Tax1ComboBox.TabIndex = 17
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
        Me.De_BackGroundColorChg.Location = New System.Drawing.Point(21, 481)
        Me.De_BackGroundColorChg.Margin = New System.Windows.Forms.Padding(4)
        Me.De_BackGroundColorChg.Name = "De_BackGroundColorChg"
        Me.De_BackGroundColorChg.Padding = New System.Windows.Forms.Padding(4)
        Me.De_BackGroundColorChg.Size = New System.Drawing.Size(532, 159)
        Me.De_BackGroundColorChg.TabIndex = 488
        Me.De_BackGroundColorChg.TabStop = False
        Me.De_BackGroundColorChg.Text = "BackGround Color Change - for User Name"
        '
        'De_SaveBG_Button
        '
        Me.De_SaveBG_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_SaveBG_Button.Location = New System.Drawing.Point(23, 17)
        Me.De_SaveBG_Button.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.De_SaveBG_Button.Name = "De_SaveBG_Button"
        Me.De_SaveBG_Button.Size = New System.Drawing.Size(95, 28)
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
        Me.De_User_WaitPrintSelect_CheckBox1.Location = New System.Drawing.Point(13, 74)
        Me.De_User_WaitPrintSelect_CheckBox1.Margin = New System.Windows.Forms.Padding(4)
        Me.De_User_WaitPrintSelect_CheckBox1.Name = "De_User_WaitPrintSelect_CheckBox1"
        Me.De_User_WaitPrintSelect_CheckBox1.Size = New System.Drawing.Size(161, 20)
        Me.De_User_WaitPrintSelect_CheckBox1.TabIndex = 447
        Me.De_User_WaitPrintSelect_CheckBox1.Text = "Wait and Show Printer Select"
        Me.De_User_WaitPrintSelect_CheckBox1.UseVisualStyleBackColor = True
        '
        'De_User_Printer_CheckBox
        '
        Me.De_User_Printer_CheckBox.AutoSize = True
        Me.De_User_Printer_CheckBox.Location = New System.Drawing.Point(13, 52)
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
        Me.De_Orientation_CB_User.Location = New System.Drawing.Point(124, 128)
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
        Me.Label77.Location = New System.Drawing.Point(12, 132)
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
        Me.Label69.Location = New System.Drawing.Point(233, 26)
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
        Me.Label78.Location = New System.Drawing.Point(9, 101)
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
        Me.cboPrinter_User.Location = New System.Drawing.Point(125, 101)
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
        Me.De_ItemGrid_ComboBox.Location = New System.Drawing.Point(364, 50)
        Me.De_ItemGrid_ComboBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.De_ItemGrid_ComboBox.Name = "De_ItemGrid_ComboBox"
        Me.De_ItemGrid_ComboBox.Size = New System.Drawing.Size(156, 21)
        Me.De_ItemGrid_ComboBox.TabIndex = 418
        Me.De_ItemGrid_ComboBox.Text = "BackColor"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(236, 53)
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
        Me.De_TranMain_BG_ComboBox.Location = New System.Drawing.Point(363, 22)
        Me.De_TranMain_BG_ComboBox.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.De_TranMain_BG_ComboBox.Name = "De_TranMain_BG_ComboBox"
        Me.De_TranMain_BG_ComboBox.Size = New System.Drawing.Size(156, 21)
        Me.De_TranMain_BG_ComboBox.TabIndex = 416
        Me.De_TranMain_BG_ComboBox.Text = "BackColor"
        '
        'Sep_Save_Setting_CheckBox
        '
        Me.Sep_Save_Setting_CheckBox.AutoSize = True
        Me.Sep_Save_Setting_CheckBox.ForeColor = System.Drawing.Color.DarkBlue
        Me.Sep_Save_Setting_CheckBox.Location = New System.Drawing.Point(249, 79)
        Me.Sep_Save_Setting_CheckBox.Margin = New System.Windows.Forms.Padding(4)
        Me.Sep_Save_Setting_CheckBox.Name = "Sep_Save_Setting_CheckBox"
        Me.Sep_Save_Setting_CheckBox.Size = New System.Drawing.Size(199, 20)
        Me.Sep_Save_Setting_CheckBox.TabIndex = 448
        Me.Sep_Save_Setting_CheckBox.Text = "Seperate Client && Company ID Save"
        Me.Sep_Save_Setting_CheckBox.UseVisualStyleBackColor = True
        '
        'PrintText_GroupBox
        '
        Me.PrintText_GroupBox.BackColor = System.Drawing.Color.DodgerBlue
        Me.PrintText_GroupBox.Controls.Add(Me.PTRT_Enable_CB)
        Me.PrintText_GroupBox.Controls.Add(Me.PTRT_Help_TextBox)
        Me.PrintText_GroupBox.Controls.Add(Me.PTRT_Save)
        Me.PrintText_GroupBox.Controls.Add(Me.PTRT_DG)
        Me.PrintText_GroupBox.Controls.Add(Me.PTRT_TextBox)
        Me.PrintText_GroupBox.Location = New System.Drawing.Point(13, 235)
        Me.PrintText_GroupBox.Margin = New System.Windows.Forms.Padding(4)
        Me.PrintText_GroupBox.Name = "PrintText_GroupBox"
        Me.PrintText_GroupBox.Padding = New System.Windows.Forms.Padding(4)
        Me.PrintText_GroupBox.Size = New System.Drawing.Size(924, 233)
        Me.PrintText_GroupBox.TabIndex = 489
        Me.PrintText_GroupBox.TabStop = False
        Me.PrintText_GroupBox.Text = "Print Text at Run Time"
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
        datagridviewcellstyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        datagridviewcellstyle1.BackColor = System.Drawing.Color.Turquoise
        datagridviewcellstyle1.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        datagridviewcellstyle1.ForeColor = System.Drawing.SystemColors.WindowText
        datagridviewcellstyle1.SelectionBackColor = System.Drawing.Color.Black
        datagridviewcellstyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        datagridviewcellstyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PTRT_DG.ColumnHeadersDefaultCellStyle = datagridviewcellstyle1
        Me.PTRT_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.PTRT_DG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.PTRT_Name, Me.PTRT_Details})
        datagridviewcellstyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        datagridviewcellstyle2.BackColor = System.Drawing.SystemColors.Window
        datagridviewcellstyle2.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        datagridviewcellstyle2.ForeColor = System.Drawing.SystemColors.ControlText
        datagridviewcellstyle2.SelectionBackColor = System.Drawing.Color.Black
        datagridviewcellstyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        datagridviewcellstyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.PTRT_DG.DefaultCellStyle = datagridviewcellstyle2
        Me.PTRT_DG.EnableHeadersVisualStyles = False
        Me.PTRT_DG.Location = New System.Drawing.Point(8, 42)
        Me.PTRT_DG.Margin = New System.Windows.Forms.Padding(4)
        Me.PTRT_DG.Name = "PTRT_DG"
        datagridviewcellstyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        datagridviewcellstyle3.BackColor = System.Drawing.SystemColors.Control
        datagridviewcellstyle3.Font = New System.Drawing.Font("Arial Narrow", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        datagridviewcellstyle3.ForeColor = System.Drawing.SystemColors.WindowText
        datagridviewcellstyle3.SelectionBackColor = System.Drawing.Color.Black
        datagridviewcellstyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        datagridviewcellstyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PTRT_DG.RowHeadersDefaultCellStyle = datagridviewcellstyle3
        Me.PTRT_DG.RowHeadersVisible = False
        Me.PTRT_DG.RowTemplate.Height = 24
        Me.PTRT_DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PTRT_DG.Size = New System.Drawing.Size(899, 180)
        Me.PTRT_DG.TabIndex = 475
        Me.PTRT_DG.TabStop = False
        '
        'PTRT_Name
        '
        Me.PTRT_Name.HeaderText = "NametoPrint"
        Me.PTRT_Name.Name = "PTRT_Name"
        '
        'PTRT_Details
        '
        datagridviewcellstyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PTRT_Details.DefaultCellStyle = datagridviewcellstyle4
        Me.PTRT_Details.HeaderText = "Details to Print"
        Me.PTRT_Details.Name = "PTRT_Details"
        Me.PTRT_Details.Width = 550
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
        'PPInvGroupBox
        '
        Me.PPInvGroupBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.PPInvGroupBox.Controls.Add(Me.HelpInvFormat_ComboBox)
        Me.PPInvGroupBox.Controls.Add(Me.HelpInvFormat_TextBox)
        Me.PPInvGroupBox.Controls.Add(Me.PPSave)
        Me.PPInvGroupBox.Controls.Add(Me.PPTrn_TextBox)
        Me.PPInvGroupBox.Controls.Add(Me.TrnPrefixPostDG)
    End Sub

End Class
