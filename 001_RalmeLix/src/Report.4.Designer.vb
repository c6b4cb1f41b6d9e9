Partial Class Report
    Inherits System.Windows.Forms.Form

    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim DataGridViewCellStyle146 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle147 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle148 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle149 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle150 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        DataGridViewCellStyle146.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle146.BackColor = System.Drawing.Color.LawnGreen
        DataGridViewCellStyle146.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle146.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle146.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle146.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle146.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.PRSetting_DG.RowHeadersDefaultCellStyle = DataGridViewCellStyle146
        Me.PRSetting_DG.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.PRSetting_DG.Size = New System.Drawing.Size(1241, 178)
        Me.PRSetting_DG.TabIndex = 0
        DataGridViewCellStyle147.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.RPS_TableName.DefaultCellStyle = DataGridViewCellStyle147
        Me.RPS_TableName.HeaderText = "Table"
        Me.RPS_TableName.Name = "RPS_TableName"
        Me.RPS_FieldName.HeaderText = "Field Name"
        Me.RPS_FieldName.Name = "RPS_FieldName"
        Me.RPS_DisplayName.HeaderText = "DisplayName"
        Me.RPS_DisplayName.Name = "RPS_DisplayName"
        Me.RPS_Priority.HeaderText = "Priority"
        Me.RPS_Priority.Name = "RPS_Priority"
        Me.RPS_Visible.HeaderText = "Visible"
        Me.RPS_Visible.Name = "RPS_Visible"
        Me.RPS_Width.HeaderText = "Width"
        Me.RPS_Width.Name = "RPS_Width"
        Me.RPS_Total.HeaderText = "Total"
        Me.RPS_Total.Name = "RPS_Total"
        Me.RPS_Total.ReadOnly = True
        Me.RPS_Total.Width = 70
        Me.RPS_Filter.HeaderText = "Filter"
        Me.RPS_Filter.Name = "RPS_Filter"
        Me.RPS_Format.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.RPS_Format.HeaderText = "Format"
        Me.RPS_Format.Items.AddRange(New Object() {"", "dd-MM-yyyy", "Short Date", "IN_#,##0.00", "IN_#,##0", "Rd-#####.##"})
        Me.RPS_Format.Name = "RPS_Format"
        Me.RPS_Format.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.RPS_Format.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Me.RPS_Align.HeaderText = "Align"
        Me.RPS_Align.Name = "RPS_Align"
        Me.RPS_Align.ReadOnly = True
        Me.RPS_Align.Width = 50
        Me.RPS_Type.HeaderText = "Type"
        Me.RPS_Type.Name = "RPS_Type"
        Me.RPS_Sumof.HeaderText = "Sum()"
        Me.RPS_Sumof.Name = "RPS_Sumof"
        Me.RPS_Sumof.ReadOnly = True
        Me.RPS_PrnWidth.HeaderText = "Prn Width"
        Me.RPS_PrnWidth.Name = "RPS_PrnWidth"
        Me.RPS_LBoxName.HeaderText = "LBoxName"
        Me.RPS_LBoxName.Name = "RPS_LBoxName"
        Me.RPS_LBoxNameOption.HeaderText = "Option"
        Me.RPS_LBoxNameOption.Name = "RPS_LBoxNameOption"
        '
        'FontNameComboBox
        '
        Me.FontNameComboBox.BackColor = System.Drawing.Color.LightCyan
        Me.FontNameComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FontNameComboBox.FormattingEnabled = True
        Me.FontNameComboBox.Items.AddRange(New Object() {"Arial", "Arial Black", "Comic Sans MS", "Consolas", "Courier New", "Georgia", "Helvetica", "Impact", "Microsoft Sans Serif", "Tahoma", "Times New Roman", "Verdana"})
        Me.FontNameComboBox.Location = New System.Drawing.Point(514, 118)
        Me.FontNameComboBox.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.FontNameComboBox.Name = "FontNameComboBox"
        Me.FontNameComboBox.Size = New System.Drawing.Size(96, 24)
        Me.FontNameComboBox.Sorted = True
        Me.FontNameComboBox.TabIndex = 409
        Me.FontNameComboBox.Text = "Consolas"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.Location = New System.Drawing.Point(461, 123)
        Me.Label117.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(44, 13)
        Me.Label117.TabIndex = 408
        Me.Label117.Text = "F Name"
        '
        'FontSizeComboBox
        '
        Me.FontSizeComboBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FontSizeComboBox.FormattingEnabled = True
        Me.FontSizeComboBox.Items.AddRange(New Object() {"10", "11", "12", "13", "14", "15"})
        Me.FontSizeComboBox.Location = New System.Drawing.Point(420, 120)
        Me.FontSizeComboBox.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.FontSizeComboBox.Name = "FontSizeComboBox"
        Me.FontSizeComboBox.Size = New System.Drawing.Size(42, 21)
        Me.FontSizeComboBox.TabIndex = 406
        Me.FontSizeComboBox.Text = "10"
        '
        'De_FontSizeName_LB
        '
        Me.De_FontSizeName_LB.AutoSize = True
        Me.De_FontSizeName_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_FontSizeName_LB.Location = New System.Drawing.Point(365, 124)
        Me.De_FontSizeName_LB.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.De_FontSizeName_LB.Name = "De_FontSizeName_LB"
        Me.De_FontSizeName_LB.Size = New System.Drawing.Size(51, 13)
        Me.De_FontSizeName_LB.TabIndex = 407
        Me.De_FontSizeName_LB.Text = "Font Size"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.PRS_Group_CheckedListBox)
        Me.GroupBox3.Location = New System.Drawing.Point(755, 9)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(188, 107)
        Me.GroupBox3.TabIndex = 328
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Grouping"
        '
        'PRS_Group_CheckedListBox
        '
        Me.PRS_Group_CheckedListBox.FormattingEnabled = True
        Me.PRS_Group_CheckedListBox.Items.AddRange(New Object() {"Customer / Vendor", "Products", "GST%", "Quantity", "Stock", "Trans-No-Dt", "SerialNo", "HSN"})
        Me.PRS_Group_CheckedListBox.Location = New System.Drawing.Point(7, 15)
        Me.PRS_Group_CheckedListBox.Name = "PRS_Group_CheckedListBox"
        Me.PRS_Group_CheckedListBox.Size = New System.Drawing.Size(174, 79)
        Me.PRS_Group_CheckedListBox.TabIndex = 0
        '
        'PRSetting_TranList_CB
        '
        Me.PRSetting_TranList_CB.FormattingEnabled = True
        Me.PRSetting_TranList_CB.Location = New System.Drawing.Point(561, ROW_HGT)
        Me.PRSetting_TranList_CB.Name = "PRSetting_TranList_CB"
        Me.PRSetting_TranList_CB.Size = New System.Drawing.Size(194, 79)
        Me.PRSetting_TranList_CB.TabIndex = 4
        Me.PRSetting_TranList_CB.ThreeDCheckBoxes = True
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.Location = New System.Drawing.Point(655, 301)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(68, 13)
        Me.Label217.TabIndex = 428
        Me.Label217.Text = "Months View"
        '
        'Remove_PRS_Btn
        '
        Me.Remove_PRS_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Remove_PRS_Btn.Location = New System.Drawing.Point(111, 51)
        Me.Remove_PRS_Btn.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Remove_PRS_Btn.Name = "Remove_PRS_Btn"
        Me.Remove_PRS_Btn.Size = New System.Drawing.Size(63, 22)
        Me.Remove_PRS_Btn.TabIndex = 324
        Me.Remove_PRS_Btn.Tag = "New"
        Me.Remove_PRS_Btn.Text = "Remove"
        Me.Remove_PRS_Btn.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(128, 18)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(48, 16)
        Me.Label34.TabIndex = 323
        Me.Label34.Tag = "0"
        Me.Label34.Text = "Report"
        '
        'PRSetting_Name_CB
        '
        Me.PRSetting_Name_CB.FormattingEnabled = True
        Me.PRSetting_Name_CB.Items.AddRange(New Object() {"Dated", "Otdate_1", "Otdate_2", "Otdate_3", "Otdate_4", "Otdate_5"})
        Me.PRSetting_Name_CB.Location = New System.Drawing.Point(180, 14)
        Me.PRSetting_Name_CB.MaxLength = 40
        Me.PRSetting_Name_CB.Name = "PRSetting_Name_CB"
        Me.PRSetting_Name_CB.Size = New System.Drawing.Size(377, 21)
        Me.PRSetting_Name_CB.TabIndex = 322
        Me.PRSetting_Name_CB.Text = "General"
        '
        'PRSetting_Dated_CB
        '
        Me.PRSetting_Dated_CB.FormattingEnabled = True
        Me.PRSetting_Dated_CB.Items.AddRange(New Object() {"Dated", "Otdate_1", "Otdate_2", "Otdate_3", "Otdate_4", "Otdate_5"})
        Me.PRSetting_Dated_CB.Location = New System.Drawing.Point(306, 41)
        Me.PRSetting_Dated_CB.Name = "PRSetting_Dated_CB"
        Me.PRSetting_Dated_CB.Size = New System.Drawing.Size(251, 21)
        Me.PRSetting_Dated_CB.TabIndex = 320
        Me.PRSetting_Dated_CB.Text = "Dated"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.PRSetting_Vend_RdBtn)
        Me.GroupBox2.Controls.Add(Me.PRSetting_Cust_RdBtn)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 74)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(155, 33)
        Me.GroupBox2.TabIndex = 318
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Filter"
        '
        'PRSetting_Vend_RdBtn
        '
        Me.PRSetting_Vend_RdBtn.AutoSize = True
        Me.PRSetting_Vend_RdBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRSetting_Vend_RdBtn.Location = New System.Drawing.Point(83, 12)
        Me.PRSetting_Vend_RdBtn.Name = "PRSetting_Vend_RdBtn"
        Me.PRSetting_Vend_RdBtn.Size = New System.Drawing.Size(59, 17)
        Me.PRSetting_Vend_RdBtn.TabIndex = 318
        Me.PRSetting_Vend_RdBtn.Text = "Vendor"
        Me.PRSetting_Vend_RdBtn.UseVisualStyleBackColor = True
        '
        'PRSetting_Cust_RdBtn
        '
        Me.PRSetting_Cust_RdBtn.AutoSize = True
        Me.PRSetting_Cust_RdBtn.Checked = True
        Me.PRSetting_Cust_RdBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRSetting_Cust_RdBtn.Location = New System.Drawing.Point(13, 12)
        Me.PRSetting_Cust_RdBtn.Name = "PRSetting_Cust_RdBtn"
        Me.PRSetting_Cust_RdBtn.Size = New System.Drawing.Size(69, 17)
        Me.PRSetting_Cust_RdBtn.TabIndex = 0
        Me.PRSetting_Cust_RdBtn.TabStop = True
        Me.PRSetting_Cust_RdBtn.Text = "Customer"
        Me.PRSetting_Cust_RdBtn.UseVisualStyleBackColor = True
        '
        'Close_PRS_Btn
        '
        Me.Close_PRS_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Close_PRS_Btn.Location = New System.Drawing.Point(5, 50)
        Me.Close_PRS_Btn.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Close_PRS_Btn.Name = "Close_PRS_Btn"
        Me.Close_PRS_Btn.Size = New System.Drawing.Size(59, 23)
        Me.Close_PRS_Btn.TabIndex = 312
        Me.Close_PRS_Btn.Tag = "New"
        Me.Close_PRS_Btn.Text = "Close"
        Me.Close_PRS_Btn.UseVisualStyleBackColor = True
        '
        'Save_PRS_Btn
        '
        Me.Save_PRS_Btn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save_PRS_Btn.Location = New System.Drawing.Point(5, 19)
        Me.Save_PRS_Btn.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Save_PRS_Btn.Name = "Save_PRS_Btn"
        Me.Save_PRS_Btn.Size = New System.Drawing.Size(59, 23)
        Me.Save_PRS_Btn.TabIndex = 311
        Me.Save_PRS_Btn.Tag = "New"
        Me.Save_PRS_Btn.Text = "Save"
        Me.Save_PRS_Btn.UseVisualStyleBackColor = True
        '
        'PRSetting_LBox
        '
        Me.PRSetting_LBox.FormattingEnabled = True
        Me.PRSetting_LBox.Location = New System.Drawing.Point(28, 287)
        Me.PRSetting_LBox.Name = "PRSetting_LBox"
        Me.PRSetting_LBox.Size = New System.Drawing.Size(120, 82)
        Me.PRSetting_LBox.TabIndex = 319
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.Location = New System.Drawing.Point(204, 42)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(95, 16)
        Me.Label33.TabIndex = 321
        Me.Label33.Text = "Date Selection"
        '
        'Panel2
        '
        Me.Panel2.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel2.Controls.Add(Me.Load_Other_XmlFile_Btn)
        Me.Panel2.Controls.Add(Me.SaveOtherXML_CheckBox)
        Me.Panel2.Controls.Add(Me.ComboBox_Other_XML_File)
        Me.Panel2.Location = New System.Drawing.Point(183, 67)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(374, 49)
        Me.Panel2.TabIndex = 405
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
        'PRSet_Priority_LBName
        '
        Me.PRSet_Priority_LBName.FormattingEnabled = True
        Me.PRSet_Priority_LBName.Location = New System.Drawing.Point(417, 347)
        Me.PRSet_Priority_LBName.Name = "PRSet_Priority_LBName"
        Me.PRSet_Priority_LBName.Size = New System.Drawing.Size(158, 82)
        Me.PRSet_Priority_LBName.TabIndex = 330
        '
        'PRSet_Priority_ListActual
        '
        Me.PRSet_Priority_ListActual.FormattingEnabled = True
        Me.PRSet_Priority_ListActual.Location = New System.Drawing.Point(224, 454)
        Me.PRSet_Priority_ListActual.Name = "PRSet_Priority_ListActual"
        Me.PRSet_Priority_ListActual.Size = New System.Drawing.Size(158, 82)
        Me.PRSet_Priority_ListActual.TabIndex = 326
        '
        'PRSet_Priority_Listsorted
        '
        Me.PRSet_Priority_Listsorted.FormattingEnabled = True
        Me.PRSet_Priority_Listsorted.Location = New System.Drawing.Point(40, 454)
        Me.PRSet_Priority_Listsorted.Name = "PRSet_Priority_Listsorted"
        Me.PRSet_Priority_Listsorted.Size = New System.Drawing.Size(161, 82)
        Me.PRSet_Priority_Listsorted.Sorted = True
        Me.PRSet_Priority_Listsorted.TabIndex = 325
        '
        'Custom_Conditon_CB
        '
        Me.Custom_Conditon_CB.Location = New System.Drawing.Point(1109, 55)
        Me.Custom_Conditon_CB.Name = "Custom_Conditon_CB"
        Me.Custom_Conditon_CB.Size = New System.Drawing.Size(205, 40)
        Me.Custom_Conditon_CB.TabIndex = 431
        Me.Custom_Conditon_CB.Text = "Custom Condition"
        Me.Custom_Conditon_CB.UseVisualStyleBackColor = True
        '
        'Setting_GroupBox2
        '
        Me.Setting_GroupBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Setting_GroupBox2.Controls.Add(Me.Setting_Name_CB)
        Me.Setting_GroupBox2.Controls.Add(Me.Reset_Button)
        Me.Setting_GroupBox2.Controls.Add(Me.DC_In_Trans_ComboBox)
        Me.Setting_GroupBox2.Controls.Add(Me.Title_ShotName_TB)
        Me.Setting_GroupBox2.Controls.Add(Me.De_Prn_BW_CB)
        Me.Setting_GroupBox2.Controls.Add(Me.De_PrintingGroupBox1)
        Me.Setting_GroupBox2.Controls.Add(Me.Production_Filter_NameTextBox)
        Me.Setting_GroupBox2.Controls.Add(Me.Label24)
        Me.Setting_GroupBox2.Controls.Add(Me.TitleDefaulSet_LB)
        Me.Setting_GroupBox2.Controls.Add(Me.Label23)
        Me.Setting_GroupBox2.Controls.Add(Me.Title_Setting_TB)
        Me.Setting_GroupBox2.Controls.Add(Me.RM_PoDateField_CB)
        Me.Setting_GroupBox2.Controls.Add(Me.Label247)
        Me.Setting_GroupBox2.Controls.Add(Me.RM_PoNoField_CB)
        Me.Setting_GroupBox2.Controls.Add(Me.Label246)
        Me.Setting_GroupBox2.Controls.Add(Me.RM_Set_MonthView)
        Me.Setting_GroupBox2.Controls.Add(Me.Label21)
        Me.Setting_GroupBox2.Controls.Add(Me.Out_Trans_ComboBox)
        Me.Setting_GroupBox2.Controls.Add(Me.Label20)
        Me.Setting_GroupBox2.Controls.Add(Me.Production_Trans_ComboBox)
        Me.Setting_GroupBox2.Controls.Add(Me.RM_Setting_Close_LB)
        Me.Setting_GroupBox2.Controls.Add(Me.Label19)
        Me.Setting_GroupBox2.Controls.Add(Me.DC_Out_Trans_ComboBox)
        Me.Setting_GroupBox2.Controls.Add(Me.RM_Setting_DG)
        Me.Setting_GroupBox2.Controls.Add(Me.RM_SettingSave_Button)
        Me.Setting_GroupBox2.Controls.Add(Me.Label18)
        Me.Setting_GroupBox2.Location = New System.Drawing.Point(99, 92)
        Me.Setting_GroupBox2.Name = "Setting_GroupBox2"
        Me.Setting_GroupBox2.Size = New System.Drawing.Size(712, 572)
        Me.Setting_GroupBox2.TabIndex = 486
        Me.Setting_GroupBox2.TabStop = False
        Me.Setting_GroupBox2.Text = "Setting"
        Me.Setting_GroupBox2.Visible = False
        '
        'Setting_Name_CB
        '
        Me.Setting_Name_CB.FormattingEnabled = True
        Me.Setting_Name_CB.Location = New System.Drawing.Point(672, 88)
        Me.Setting_Name_CB.Name = "Setting_Name_CB"
        Me.Setting_Name_CB.Size = New System.Drawing.Size(29, 21)
        Me.Setting_Name_CB.TabIndex = 443
        Me.Setting_Name_CB.Visible = False
        '
        'Reset_Button
        '
        Me.Reset_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Reset_Button.Location = New System.Drawing.Point(553, 437)
        Me.Reset_Button.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.Reset_Button.Name = "Reset_Button"
        Me.Reset_Button.Size = New System.Drawing.Size(70, 35)
        Me.Reset_Button.TabIndex = 442
        Me.Reset_Button.Tag = "Grid"
        Me.Reset_Button.Text = "Reset"
        Me.Reset_Button.UseVisualStyleBackColor = True
        '
        'DC_In_Trans_ComboBox
        '
        Me.DC_In_Trans_ComboBox.FormattingEnabled = True
        Me.DC_In_Trans_ComboBox.Location = New System.Drawing.Point(154, 78)
        Me.DC_In_Trans_ComboBox.Name = "DC_In_Trans_ComboBox"
        Me.DC_In_Trans_ComboBox.Size = New System.Drawing.Size(238, 21)
        Me.DC_In_Trans_ComboBox.TabIndex = 0
        '
        'Title_ShotName_TB
        '
        Me.Title_ShotName_TB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Title_ShotName_TB.Location = New System.Drawing.Point(421, 232)
        Me.Title_ShotName_TB.Multiline = True
        Me.Title_ShotName_TB.Name = "Title_ShotName_TB"
        Me.Title_ShotName_TB.Size = New System.Drawing.Size(182, 104)
        Me.Title_ShotName_TB.TabIndex = 441
        Me.Title_ShotName_TB.Text = "This Month Planned Qty" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cavity" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cycle " & _
    "Timer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Weight" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Per " & _
    "Day" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Effcy 90%"
        '
        'De_Prn_BW_CB
        '
        Me.De_Prn_BW_CB.AutoSize = True
        Me.De_Prn_BW_CB.Location = New System.Drawing.Point(19, 308)
        Me.De_Prn_BW_CB.Name = "De_Prn_BW_CB"
        Me.De_Prn_BW_CB.Size = New System.Drawing.Size(86, 17)
        Me.De_Prn_BW_CB.TabIndex = 440
        Me.De_Prn_BW_CB.Text = "Prn_BW_CB"
        Me.De_Prn_BW_CB.UseVisualStyleBackColor = True
        '
        'De_PrintingGroupBox1
        '
        Me.De_PrintingGroupBox1.BackColor = System.Drawing.Color.Cyan
        Me.De_PrintingGroupBox1.Controls.Add(Me.De_ShowPrintDocumentCopy_CheckBox)
        Me.De_PrintingGroupBox1.Controls.Add(Me.De_DotMat_PageWdt_TB)
        Me.De_PrintingGroupBox1.Controls.Add(Me.Label150)
        Me.De_PrintingGroupBox1.Controls.Add(Me.De_DotMat_PageHgt_TB)
        Me.De_PrintingGroupBox1.Controls.Add(Me.Label149)
        Me.De_PrintingGroupBox1.Controls.Add(Me.De_DotMatrix_CheckBox)
        Me.De_PrintingGroupBox1.Controls.Add(Me.De_ConSol_GST_CheckBox4)
        Me.De_PrintingGroupBox1.Controls.Add(Me.De_HeaderGST_Sort_CheckBox3)
        Me.De_PrintingGroupBox1.Controls.Add(Me.De_PrintMultiple_CheckBox)
        Me.De_PrintingGroupBox1.Controls.Add(Me.Label67)
        Me.De_PrintingGroupBox1.Controls.Add(Me.De_CustomizedFile)
        Me.De_PrintingGroupBox1.Controls.Add(Me.De_CustomisedPrint_CheckBox1)
        Me.De_PrintingGroupBox1.Controls.Add(Me.Label47)
        Me.De_PrintingGroupBox1.Controls.Add(Me.De_ChangPrintFormat_CB)
        Me.De_PrintingGroupBox1.Controls.Add(Me.De_DefaultPrinter_LB)
        Me.De_PrintingGroupBox1.Controls.Add(Me.De_WaitPrintSelect_CheckBox1)
        Me.De_PrintingGroupBox1.Controls.Add(Me.Label66)
        Me.De_PrintingGroupBox1.Controls.Add(Me.De_Orientation_CB)
        Me.De_PrintingGroupBox1.Controls.Add(Me.Label65)
        Me.De_PrintingGroupBox1.Controls.Add(Me.cboPrinter)
        Me.De_PrintingGroupBox1.Location = New System.Drawing.Point(12, 334)
        Me.De_PrintingGroupBox1.Name = "De_PrintingGroupBox1"
        Me.De_PrintingGroupBox1.Size = New System.Drawing.Size(432, 216)
        Me.De_PrintingGroupBox1.TabIndex = 439
        Me.De_PrintingGroupBox1.TabStop = False
        Me.De_PrintingGroupBox1.Text = "Printing"
        '
        'De_ShowPrintDocumentCopy_CheckBox
        '
        Me.De_ShowPrintDocumentCopy_CheckBox.AutoSize = True
        Me.De_ShowPrintDocumentCopy_CheckBox.Location = New System.Drawing.Point(152, 80)
        Me.De_ShowPrintDocumentCopy_CheckBox.Name = "De_ShowPrintDocumentCopy_CheckBox"
        Me.De_ShowPrintDocumentCopy_CheckBox.Size = New System.Drawing.Size(156, 17)
        Me.De_ShowPrintDocumentCopy_CheckBox.TabIndex = 447
        Me.De_ShowPrintDocumentCopy_CheckBox.Text = "Show Print Document Copy"
        Me.De_ShowPrintDocumentCopy_CheckBox.UseVisualStyleBackColor = True
        '
        'De_DotMat_PageWdt_TB
        '
        Me.De_DotMat_PageWdt_TB.Location = New System.Drawing.Point(316, 182)
        Me.De_DotMat_PageWdt_TB.Name = "De_DotMat_PageWdt_TB"
        Me.De_DotMat_PageWdt_TB.Size = New System.Drawing.Size(56, ROW_HGT)
        Me.De_DotMat_PageWdt_TB.TabIndex = 446
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.ForeColor = System.Drawing.Color.Black
        Me.Label150.Location = New System.Drawing.Point(238, 180)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(70, 15)
        Me.Label150.TabIndex = 445
        Me.Label150.Text = "Page Width"
        '
        'De_DotMat_PageHgt_TB
        '
        Me.De_DotMat_PageHgt_TB.Location = New System.Drawing.Point(316, 160)
        Me.De_DotMat_PageHgt_TB.Name = "De_DotMat_PageHgt_TB"
        Me.De_DotMat_PageHgt_TB.Size = New System.Drawing.Size(56, ROW_HGT)
        Me.De_DotMat_PageHgt_TB.TabIndex = 444
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label149.ForeColor = System.Drawing.Color.Black
        Me.Label149.Location = New System.Drawing.Point(236, 163)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(68, 15)
        Me.Label149.TabIndex = 443
        Me.Label149.Text = "Page Hight"
        '
        'De_DotMatrix_CheckBox
        '
        Me.De_DotMatrix_CheckBox.AutoSize = True
        Me.De_DotMatrix_CheckBox.Location = New System.Drawing.Point(238, 146)
        Me.De_DotMatrix_CheckBox.Name = "De_DotMatrix_CheckBox"
        Me.De_DotMatrix_CheckBox.Size = New System.Drawing.Size(74, 17)
        Me.De_DotMatrix_CheckBox.TabIndex = 442
        Me.De_DotMatrix_CheckBox.Text = "Dot Matrix"
        Me.De_DotMatrix_CheckBox.UseVisualStyleBackColor = True
        '
        'De_ConSol_GST_CheckBox4
        '
        Me.De_ConSol_GST_CheckBox4.AutoSize = True
        Me.De_ConSol_GST_CheckBox4.Location = New System.Drawing.Point(152, 125)
        Me.De_ConSol_GST_CheckBox4.Name = "De_ConSol_GST_CheckBox4"
        Me.De_ConSol_GST_CheckBox4.Size = New System.Drawing.Size(231, 17)
        Me.De_ConSol_GST_CheckBox4.TabIndex = 441
        Me.De_ConSol_GST_CheckBox4.Text = "Consolidate GST Rate and Amt Retail -Print"
        Me.De_ConSol_GST_CheckBox4.UseVisualStyleBackColor = True
        '
        'De_HeaderGST_Sort_CheckBox3
        '
        Me.De_HeaderGST_Sort_CheckBox3.AutoSize = True
        Me.De_HeaderGST_Sort_CheckBox3.Location = New System.Drawing.Point(152, 104)
        Me.De_HeaderGST_Sort_CheckBox3.Name = "De_HeaderGST_Sort_CheckBox3"
        Me.De_HeaderGST_Sort_CheckBox3.Size = New System.Drawing.Size(227, 17)
        Me.De_HeaderGST_Sort_CheckBox3.TabIndex = 428
        Me.De_HeaderGST_Sort_CheckBox3.Text = "Header and Sort-GST Rate on Retail -Print"
        Me.De_HeaderGST_Sort_CheckBox3.UseVisualStyleBackColor = True
        '
        'De_PrintMultiple_CheckBox
        '
        Me.De_PrintMultiple_CheckBox.AutoSize = True
        Me.De_PrintMultiple_CheckBox.Location = New System.Drawing.Point(294, 60)
        Me.De_PrintMultiple_CheckBox.Name = "De_PrintMultiple_CheckBox"
        Me.De_PrintMultiple_CheckBox.Size = New System.Drawing.Size(107, 17)
        Me.De_PrintMultiple_CheckBox.TabIndex = 427
        Me.De_PrintMultiple_CheckBox.Text = "Print Multi Format"
        Me.De_PrintMultiple_CheckBox.UseVisualStyleBackColor = True
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Location = New System.Drawing.Point(10, 127)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(132, 15)
        Me.Label67.TabIndex = 422
        Me.Label67.Text = "Customized File Name"
        '
        'De_CustomizedFile
        '
        Me.De_CustomizedFile.Location = New System.Drawing.Point(9, 144)
        Me.De_CustomizedFile.Name = "De_CustomizedFile"
        Me.De_CustomizedFile.Size = New System.Drawing.Size(211, ROW_HGT)
        Me.De_CustomizedFile.TabIndex = 421
        '
        'De_CustomisedPrint_CheckBox1
        '
        Me.De_CustomisedPrint_CheckBox1.AutoSize = True
        Me.De_CustomisedPrint_CheckBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_CustomisedPrint_CheckBox1.Location = New System.Drawing.Point(13, 95)
        Me.De_CustomisedPrint_CheckBox1.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.De_CustomisedPrint_CheckBox1.Name = "De_CustomisedPrint_CheckBox1"
        Me.De_CustomisedPrint_CheckBox1.Size = New System.Drawing.Size(122, 17)
        Me.De_CustomisedPrint_CheckBox1.TabIndex = 420
        Me.De_CustomisedPrint_CheckBox1.Text = "Customized Printout "
        Me.De_CustomisedPrint_CheckBox1.UseVisualStyleBackColor = True
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.ForeColor = System.Drawing.Color.Black
        Me.Label47.Location = New System.Drawing.Point(10, 163)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(120, 15)
        Me.Label47.TabIndex = 418
        Me.Label47.Text = "Change Format Print"
        '
        'De_ChangPrintFormat_CB
        '
        Me.De_ChangPrintFormat_CB.FormattingEnabled = True
        Me.De_ChangPrintFormat_CB.Items.AddRange(New Object() {"Invoice"})
        Me.De_ChangPrintFormat_CB.Location = New System.Drawing.Point(9, 180)
        Me.De_ChangPrintFormat_CB.Name = "De_ChangPrintFormat_CB"
        Me.De_ChangPrintFormat_CB.Size = New System.Drawing.Size(177, 21)
        Me.De_ChangPrintFormat_CB.TabIndex = 417
        '
        'De_DefaultPrinter_LB
        '
        Me.De_DefaultPrinter_LB.AutoSize = True
        Me.De_DefaultPrinter_LB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.De_DefaultPrinter_LB.ForeColor = System.Drawing.Color.Black
        Me.De_DefaultPrinter_LB.Location = New System.Drawing.Point(5, 37)
        Me.De_DefaultPrinter_LB.Name = "De_DefaultPrinter_LB"
        Me.De_DefaultPrinter_LB.Size = New System.Drawing.Size(85, 15)
        Me.De_DefaultPrinter_LB.TabIndex = 318
        Me.De_DefaultPrinter_LB.Text = "Default Printer"
        '
        'De_WaitPrintSelect_CheckBox1
        '
        Me.De_WaitPrintSelect_CheckBox1.AutoSize = True
        Me.De_WaitPrintSelect_CheckBox1.Checked = True
        Me.De_WaitPrintSelect_CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.De_WaitPrintSelect_CheckBox1.Location = New System.Drawing.Point(122, 60)
        Me.De_WaitPrintSelect_CheckBox1.Name = "De_WaitPrintSelect_CheckBox1"
        Me.De_WaitPrintSelect_CheckBox1.Size = New System.Drawing.Size(165, 17)
        Me.De_WaitPrintSelect_CheckBox1.TabIndex = 316
        Me.De_WaitPrintSelect_CheckBox1.Text = "Wait and Show Printer Select"
        Me.De_WaitPrintSelect_CheckBox1.UseVisualStyleBackColor = True
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Location = New System.Drawing.Point(5, 53)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(67, 15)
        Me.Label66.TabIndex = 315
        Me.Label66.Text = "Orientation"
        '
        'De_Orientation_CB
        '
        Me.De_Orientation_CB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.De_Orientation_CB.FormattingEnabled = True
        Me.De_Orientation_CB.Items.AddRange(New Object() {"Portrait", "Landscape"})
        Me.De_Orientation_CB.Location = New System.Drawing.Point(8, 70)
        Me.De_Orientation_CB.Name = "De_Orientation_CB"
        Me.De_Orientation_CB.Size = New System.Drawing.Size(99, 21)
        Me.De_Orientation_CB.TabIndex = 314
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.Color.Black
        Me.Label65.Location = New System.Drawing.Point(4, 14)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(80, 15)
        Me.Label65.TabIndex = 313
        Me.Label65.Text = "Select Printer"
        '
        'cboPrinter
        '
        Me.cboPrinter.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboPrinter.FormattingEnabled = True
        Me.cboPrinter.Location = New System.Drawing.Point(90, 13)
        Me.cboPrinter.Name = "cboPrinter"
        Me.cboPrinter.Size = New System.Drawing.Size(318, 21)
        Me.cboPrinter.TabIndex = 312
        '
        'Production_Filter_NameTextBox
        '
        Me.Production_Filter_NameTextBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Production_Filter_NameTextBox.Location = New System.Drawing.Point(154, 267)
        Me.Production_Filter_NameTextBox.Name = "Production_Filter_NameTextBox"
        Me.Production_Filter_NameTextBox.Size = New System.Drawing.Size(178, ROW_HGT)
        Me.Production_Filter_NameTextBox.TabIndex = 438
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(9, 268)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(114, 13)
        Me.Label24.TabIndex = 437
        Me.Label24.Text = "Production Filter Name"
        '
        'TitleDefaulSet_LB
        '
        Me.TitleDefaulSet_LB.Location = New System.Drawing.Point(550, 54)
        Me.TitleDefaulSet_LB.Name = "TitleDefaulSet_LB"
        Me.TitleDefaulSet_LB.Size = New System.Drawing.Size(116, 43)
        Me.TitleDefaulSet_LB.TabIndex = 436
        Me.TitleDefaulSet_LB.Text = "This Month Planned Qty" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cavity" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cycle " & _
    "Timer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Weight" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Per Da" & _
    "y" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Effcy 90%"
        Me.TitleDefaulSet_LB.Visible = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(418, 88)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(64, 13)
        Me.Label23.TabIndex = 435
        Me.Label23.Text = "Title Default"
        '
        'Title_Setting_TB
        '
        Me.Title_Setting_TB.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Title_Setting_TB.Location = New System.Drawing.Point(421, 108)
        Me.Title_Setting_TB.Multiline = True
        Me.Title_Setting_TB.Name = "Title_Setting_TB"
        Me.Title_Setting_TB.Size = New System.Drawing.Size(182, 122)
        Me.Title_Setting_TB.TabIndex = 434
        Me.Title_Setting_TB.Text = "This Month Planned Qty" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cavity" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Cycle " & _
    "Timer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Weight" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Per " & _
    "Day" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Effcy 90%"
        '
        'RM_PoDateField_CB
        '
        Me.RM_PoDateField_CB.FormattingEnabled = True
        Me.RM_PoDateField_CB.Items.AddRange(New Object() {"Otdate_1", "Otdate_2", "Otdate_3", "Otdate_4", "Otdate_5", "Dated"})
        Me.RM_PoDateField_CB.Location = New System.Drawing.Point(319, 232)
        Me.RM_PoDateField_CB.Name = "RM_PoDateField_CB"
        Me.RM_PoDateField_CB.Size = New System.Drawing.Size(83, 21)
        Me.RM_PoDateField_CB.TabIndex = 433
        Me.RM_PoDateField_CB.Text = "Otdate_1"
        '
        'Label247
        '
        Me.Label247.AutoSize = True
        Me.Label247.Location = New System.Drawing.Point(232, 235)
        Me.Label247.Name = "Label247"
        Me.Label247.Size = New System.Drawing.Size(80, 13)
        Me.Label247.TabIndex = 432
        Me.Label247.Text = "Tran Date Field"
        '
        'RM_PoNoField_CB
        '
        Me.RM_PoNoField_CB.FormattingEnabled = True
        Me.RM_PoNoField_CB.Items.AddRange(New Object() {"OTNo_1", "OTNo_2", "OTNo_3", "OTNo_4", "OTNo_5", "Note01", "Note02", "Note03", "Note04", "Note05", "Note06", "Note07", "Note08", "Note09", "Note10"})
        Me.RM_PoNoField_CB.Location = New System.Drawing.Point(96, 233)
        Me.RM_PoNoField_CB.Name = "RM_PoNoField_CB"
        Me.RM_PoNoField_CB.Size = New System.Drawing.Size(126, 21)
        Me.RM_PoNoField_CB.TabIndex = 431
        Me.RM_PoNoField_CB.Text = "OTNo_1"
        '
        'Label246
        '
        Me.Label246.AutoSize = True
        Me.Label246.Location = New System.Drawing.Point(9, 236)
        Me.Label246.Name = "Label246"
        Me.Label246.Size = New System.Drawing.Size(71, 13)
        Me.Label246.TabIndex = 430
        Me.Label246.Text = "Tran No Field"
        '
        'RM_Set_MonthView
        '
        Me.RM_Set_MonthView.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RM_Set_MonthView.Location = New System.Drawing.Point(152, 210)
        Me.RM_Set_MonthView.Name = "RM_Set_MonthView"
        Me.RM_Set_MonthView.Size = New System.Drawing.Size(52, ROW_HGT)
        Me.RM_Set_MonthView.TabIndex = 429
        Me.RM_Set_MonthView.Text = "6"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(9, 184)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(83, 13)
        Me.Label21.TabIndex = 380
        Me.Label21.Text = "Out Transaction"
        '
        'Out_Trans_ComboBox
        '
        Me.Out_Trans_ComboBox.FormattingEnabled = True
        Me.Out_Trans_ComboBox.Location = New System.Drawing.Point(154, 181)
        Me.Out_Trans_ComboBox.Name = "Out_Trans_ComboBox"
        Me.Out_Trans_ComboBox.Size = New System.Drawing.Size(238, 21)
        Me.Out_Trans_ComboBox.TabIndex = 379
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(8, 147)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(117, 13)
        Me.Label20.TabIndex = 378
        Me.Label20.Text = "Production Transaction"
        '
        'Production_Trans_ComboBox
        '
        Me.Production_Trans_ComboBox.FormattingEnabled = True
        Me.Production_Trans_ComboBox.Location = New System.Drawing.Point(152, 144)
        Me.Production_Trans_ComboBox.Name = "Production_Trans_ComboBox"
        Me.Production_Trans_ComboBox.Size = New System.Drawing.Size(238, 21)
        Me.Production_Trans_ComboBox.TabIndex = 377
        '
        'RM_Setting_Close_LB
        '
        Me.RM_Setting_Close_LB.AutoSize = True
        Me.RM_Setting_Close_LB.BackColor = System.Drawing.Color.White
        Me.RM_Setting_Close_LB.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RM_Setting_Close_LB.ForeColor = System.Drawing.Color.Red
        Me.RM_Setting_Close_LB.Location = New System.Drawing.Point(684, 23)
        Me.RM_Setting_Close_LB.Name = "RM_Setting_Close_LB"
        Me.RM_Setting_Close_LB.Size = New System.Drawing.Size(16, 15)
        Me.RM_Setting_Close_LB.TabIndex = 376
        Me.RM_Setting_Close_LB.Text = "X"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(9, 111)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(99, 13)
        Me.Label19.TabIndex = 369
        Me.Label19.Text = "DC out Transaction"
        '
        'DC_Out_Trans_ComboBox
        '
        Me.DC_Out_Trans_ComboBox.FormattingEnabled = True
        Me.DC_Out_Trans_ComboBox.Location = New System.Drawing.Point(153, 108)
        Me.DC_Out_Trans_ComboBox.Name = "DC_Out_Trans_ComboBox"
        Me.DC_Out_Trans_ComboBox.Size = New System.Drawing.Size(238, 21)
        Me.DC_Out_Trans_ComboBox.TabIndex = 368
        '
        'RM_Setting_DG
        '
        Me.RM_Setting_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.RM_Setting_DG.Location = New System.Drawing.Point(625, 124)
        Me.RM_Setting_DG.Name = "RM_Setting_DG"
        Me.RM_Setting_DG.Size = New System.Drawing.Size(123, 18)
        Me.RM_Setting_DG.TabIndex = 367
        Me.RM_Setting_DG.Visible = False
        '
        'RM_SettingSave_Button
        '
        Me.RM_SettingSave_Button.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RM_SettingSave_Button.Location = New System.Drawing.Point(15, 21)
        Me.RM_SettingSave_Button.Margin = New System.Windows.Forms.Padding(2, 3, 2, 3)
        Me.RM_SettingSave_Button.Name = "RM_SettingSave_Button"
        Me.RM_SettingSave_Button.Size = New System.Drawing.Size(35, 35)
        Me.RM_SettingSave_Button.TabIndex = 366
        Me.RM_SettingSave_Button.Tag = "Grid"
        Me.RM_SettingSave_Button.Text = "Save"
        Me.RM_SettingSave_Button.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(9, 81)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(106, 13)
        Me.Label18.TabIndex = 1
        Me.Label18.Text = "IN DC in Transaction"
        '
        'Temp_ALL_DG
        '
        Me.Temp_ALL_DG.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.Temp_ALL_DG.Location = New System.Drawing.Point(1390, 113)
        Me.Temp_ALL_DG.Name = "Temp_ALL_DG"
        Me.Temp_ALL_DG.Size = New System.Drawing.Size(106, 73)
        Me.Temp_ALL_DG.TabIndex = 487
        Me.Temp_ALL_DG.Visible = False
        '
        'ALL_Item_Code_List
        '
        Me.ALL_Item_Code_List.FormattingEnabled = True
        Me.ALL_Item_Code_List.Location = New System.Drawing.Point(17, 297)
        Me.ALL_Item_Code_List.Name = "ALL_Item_Code_List"
        Me.ALL_Item_Code_List.Size = New System.Drawing.Size(120, 82)
        Me.ALL_Item_Code_List.TabIndex = 489
        Me.ALL_Item_Code_List.Visible = False
        '
        'InternalFilter_GroupBox
        '
        Me.InternalFilter_GroupBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.InternalFilter_GroupBox.Controls.Add(Me.InFilter_3_DBName_LB)
        Me.InternalFilter_GroupBox.Controls.Add(Me.InFilter_2_DBName_LB)
        Me.InternalFilter_GroupBox.Controls.Add(Me.InFilter_1_DBName_LB)
        Me.InternalFilter_GroupBox.Controls.Add(Me.InFilter_3_Cobox)
        Me.InternalFilter_GroupBox.Controls.Add(Me.InFilter_2_Cobox)
        Me.InternalFilter_GroupBox.Controls.Add(Me.InFilter_1_Cobox)
        Me.InternalFilter_GroupBox.Controls.Add(Me.InFilter_3_FieldName_LB)
        Me.InternalFilter_GroupBox.Controls.Add(Me.InFilter_2_FieldName_LB)
        Me.InternalFilter_GroupBox.Controls.Add(Me.InFilter_1_FieldName_LB)
        Me.InternalFilter_GroupBox.Controls.Add(Me.InFilter_3_CheckBox)
        Me.InternalFilter_GroupBox.Controls.Add(Me.InFilter_2_CheckBox)
        Me.InternalFilter_GroupBox.Controls.Add(Me.InFilter_1_CheckBox)
        Me.InternalFilter_GroupBox.Font = New System.Drawing.Font("Modern No. 20", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InternalFilter_GroupBox.Location = New System.Drawing.Point(1278, 4)
        Me.InternalFilter_GroupBox.Name = "InternalFilter_GroupBox"
        Me.InternalFilter_GroupBox.Size = New System.Drawing.Size(332, 90)
        Me.InternalFilter_GroupBox.TabIndex = 490
        Me.InternalFilter_GroupBox.TabStop = False
        Me.InternalFilter_GroupBox.Text = "Internal Filter"
        Me.InternalFilter_GroupBox.Visible = False
        '
        'InFilter_3_DBName_LB
        '
        Me.InFilter_3_DBName_LB.BackColor = System.Drawing.Color.FloralWhite
        Me.InFilter_3_DBName_LB.Font = New System.Drawing.Font("Modern No. 20", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InFilter_3_DBName_LB.Location = New System.Drawing.Point(337, 65)
        Me.InFilter_3_DBName_LB.Name = "InFilter_3_DBName_LB"
        Me.InFilter_3_DBName_LB.Size = New System.Drawing.Size(75, 16)
        Me.InFilter_3_DBName_LB.TabIndex = 332
        Me.InFilter_3_DBName_LB.Text = "Field Name"
        Me.InFilter_3_DBName_LB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'InFilter_2_DBName_LB
        '
        Me.InFilter_2_DBName_LB.BackColor = System.Drawing.Color.FloralWhite
        Me.InFilter_2_DBName_LB.Font = New System.Drawing.Font("Modern No. 20", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InFilter_2_DBName_LB.Location = New System.Drawing.Point(338, 40)
        Me.InFilter_2_DBName_LB.Name = "InFilter_2_DBName_LB"
        Me.InFilter_2_DBName_LB.Size = New System.Drawing.Size(75, 16)
        Me.InFilter_2_DBName_LB.TabIndex = 331
        Me.InFilter_2_DBName_LB.Text = "Field Name"
        Me.InFilter_2_DBName_LB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'InFilter_1_DBName_LB
        '
        Me.InFilter_1_DBName_LB.BackColor = System.Drawing.Color.FloralWhite
        Me.InFilter_1_DBName_LB.Font = New System.Drawing.Font("Modern No. 20", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InFilter_1_DBName_LB.Location = New System.Drawing.Point(338, 15)
        Me.InFilter_1_DBName_LB.Name = "InFilter_1_DBName_LB"
        Me.InFilter_1_DBName_LB.Size = New System.Drawing.Size(75, 17)
        Me.InFilter_1_DBName_LB.TabIndex = 330
        Me.InFilter_1_DBName_LB.Text = "Field Name"
        Me.InFilter_1_DBName_LB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'InFilter_3_Cobox
        '
        Me.InFilter_3_Cobox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InFilter_3_Cobox.FormattingEnabled = True
        Me.InFilter_3_Cobox.Location = New System.Drawing.Point(151, 62)
        Me.InFilter_3_Cobox.Name = "InFilter_3_Cobox"
        Me.InFilter_3_Cobox.Size = New System.Drawing.Size(178, 24)
        Me.InFilter_3_Cobox.TabIndex = 329
        '
        'InFilter_2_Cobox
        '
        Me.InFilter_2_Cobox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InFilter_2_Cobox.FormattingEnabled = True
        Me.InFilter_2_Cobox.Location = New System.Drawing.Point(151, 36)
        Me.InFilter_2_Cobox.Name = "InFilter_2_Cobox"
        Me.InFilter_2_Cobox.Size = New System.Drawing.Size(178, 24)
        Me.InFilter_2_Cobox.TabIndex = 328
        '
        'InFilter_1_Cobox
        '
        Me.InFilter_1_Cobox.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InFilter_1_Cobox.FormattingEnabled = True
        Me.InFilter_1_Cobox.Location = New System.Drawing.Point(151, 11)
        Me.InFilter_1_Cobox.Name = "InFilter_1_Cobox"
        Me.InFilter_1_Cobox.Size = New System.Drawing.Size(178, 24)
        Me.InFilter_1_Cobox.TabIndex = 327
        '
        'InFilter_3_FieldName_LB
        '
        Me.InFilter_3_FieldName_LB.BackColor = System.Drawing.Color.FloralWhite
        Me.InFilter_3_FieldName_LB.Font = New System.Drawing.Font("Modern No. 20", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InFilter_3_FieldName_LB.Location = New System.Drawing.Point(35, 66)
        Me.InFilter_3_FieldName_LB.Name = "InFilter_3_FieldName_LB"
        Me.InFilter_3_FieldName_LB.Size = New System.Drawing.Size(108, 16)
        Me.InFilter_3_FieldName_LB.TabIndex = 326
        Me.InFilter_3_FieldName_LB.Text = "Field Name"
        Me.InFilter_3_FieldName_LB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'InFilter_2_FieldName_LB
        '
        Me.InFilter_2_FieldName_LB.BackColor = System.Drawing.Color.FloralWhite
        Me.InFilter_2_FieldName_LB.Font = New System.Drawing.Font("Modern No. 20", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InFilter_2_FieldName_LB.Location = New System.Drawing.Point(36, 41)
        Me.InFilter_2_FieldName_LB.Name = "InFilter_2_FieldName_LB"
        Me.InFilter_2_FieldName_LB.Size = New System.Drawing.Size(108, 16)
        Me.InFilter_2_FieldName_LB.TabIndex = 325
        Me.InFilter_2_FieldName_LB.Text = "Field Name"
        Me.InFilter_2_FieldName_LB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'InFilter_1_FieldName_LB
        '
        Me.InFilter_1_FieldName_LB.BackColor = System.Drawing.Color.FloralWhite
        Me.InFilter_1_FieldName_LB.Font = New System.Drawing.Font("Modern No. 20", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InFilter_1_FieldName_LB.Location = New System.Drawing.Point(36, 15)
        Me.InFilter_1_FieldName_LB.Name = "InFilter_1_FieldName_LB"
        Me.InFilter_1_FieldName_LB.Size = New System.Drawing.Size(108, 17)
        Me.InFilter_1_FieldName_LB.TabIndex = 324
        Me.InFilter_1_FieldName_LB.Text = "Field Name"
        Me.InFilter_1_FieldName_LB.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'InFilter_3_CheckBox
        '
        Me.InFilter_3_CheckBox.AutoSize = True
        Me.InFilter_3_CheckBox.Font = New System.Drawing.Font("Modern No. 20", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InFilter_3_CheckBox.Location = New System.Drawing.Point(6, 65)
        Me.InFilter_3_CheckBox.Name = "InFilter_3_CheckBox"
        Me.InFilter_3_CheckBox.Size = New System.Drawing.Size(31, 19)
        Me.InFilter_3_CheckBox.TabIndex = 5
        Me.InFilter_3_CheckBox.Text = "3"
        Me.InFilter_3_CheckBox.UseVisualStyleBackColor = True
        '
        'InFilter_2_CheckBox
        '
        Me.InFilter_2_CheckBox.AutoSize = True
        Me.InFilter_2_CheckBox.Font = New System.Drawing.Font("Modern No. 20", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InFilter_2_CheckBox.Location = New System.Drawing.Point(6, 40)
        Me.InFilter_2_CheckBox.Name = "InFilter_2_CheckBox"
        Me.InFilter_2_CheckBox.Size = New System.Drawing.Size(31, 19)
        Me.InFilter_2_CheckBox.TabIndex = 4
        Me.InFilter_2_CheckBox.Text = "2"
        Me.InFilter_2_CheckBox.UseVisualStyleBackColor = True
        '
        'InFilter_1_CheckBox
        '
        Me.InFilter_1_CheckBox.AutoSize = True
        Me.InFilter_1_CheckBox.Font = New System.Drawing.Font("Modern No. 20", 8.999999!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InFilter_1_CheckBox.Location = New System.Drawing.Point(5, 16)
        Me.InFilter_1_CheckBox.Name = "InFilter_1_CheckBox"
        Me.InFilter_1_CheckBox.Size = New System.Drawing.Size(31, 19)
        Me.InFilter_1_CheckBox.TabIndex = 3
        Me.InFilter_1_CheckBox.Text = "1"
        Me.InFilter_1_CheckBox.UseVisualStyleBackColor = True
        '
        'Temp_Text_All_DateTimePicker
        '
        Me.Temp_Text_All_DateTimePicker.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temp_Text_All_DateTimePicker.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.Temp_Text_All_DateTimePicker.Location = New System.Drawing.Point(18, 103)
        Me.Temp_Text_All_DateTimePicker.Name = "Temp_Text_All_DateTimePicker"
        Me.Temp_Text_All_DateTimePicker.Size = New System.Drawing.Size(40, 22)
        Me.Temp_Text_All_DateTimePicker.TabIndex = 491
        '
        'NewDataGridView2
        '
        DataGridViewCellStyle148.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle148.BackColor = System.Drawing.Color.Turquoise
        DataGridViewCellStyle148.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle148.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle148.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle148.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle148.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.NewDataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle148
        Me.NewDataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle149.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle149.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle149.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle149.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle149.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle149.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle149.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.NewDataGridView2.DefaultCellStyle = DataGridViewCellStyle149
        Me.NewDataGridView2.EnableHeadersVisualStyles = False
        Me.NewDataGridView2.Location = New System.Drawing.Point(26, 69)
        Me.NewDataGridView2.Name = "NewDataGridView2"
        Me.NewDataGridView2.ReadOnly = True
        DataGridViewCellStyle150.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle150.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle150.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle150.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle150.SelectionBackColor = System.Drawing.Color.Black
        DataGridViewCellStyle150.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle150.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.NewDataGridView2.RowHeadersDefaultCellStyle = DataGridViewCellStyle150
        Me.NewDataGridView2.RowHeadersVisible = False

    End Sub

End Class
